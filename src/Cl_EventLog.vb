Public Class Cl_EventLog

    ''' <summary>
    ''' LogType values for EventLogWrite; callers that pass a plain 1 mean Err.
    ''' </summary>
    Public Enum enmLogKbn As Integer
        Err = 1
    End Enum

    '****************************
    '　イベントログ書き込み（ダミー）
    '****************************
    Function EventLogWrite(ByVal Msg As String, ByVal LogType As Integer) As Boolean
        ' Writes nothing: every caller gets True whatever Msg and LogType are passed.
        Return True
    End Function

End Class

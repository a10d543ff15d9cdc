Public Class Cl_EventLog

    '****************************
    '　イベントログ書き込み（ダミー）
    '****************************
    Function EventLogWrite(ByVal Msg As String, ByVal LogType As Integer) As Boolean
        ' Writes nothing: every caller gets True whatever Msg and LogType are passed.
        Return True
    End Function

End Class

''' <summary>
''' バイト数計算クラス
''' </summary>
Public Class Cl_ByteStrings

    ''' <summary>
    ''' Length of the text in Shift_JIS bytes: 1 for a half-width character, 2 for a full-width one.
    ''' </summary>
    Public Shared Function GetByteCount(ByVal str As String) As Integer
        Return System.Text.Encoding.GetEncoding(932).GetByteCount(str)
    End Function

End Class

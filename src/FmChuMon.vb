''' <summary>
''' Builds one label as a stream of printer escape commands and appends it to the file or device
''' path held in the application settings. SubLablPrint copies its arguments into the fields, then
''' SubBarCodLabInj rebuilds ETOutBuf from scratch: a start byte and setup commands, then a position
''' command, a size command and the text for each item, and last the control number as barcode data,
''' a cutter command and an end byte. The position, size and text helpers all append to that one
''' shared buffer, so the order of their calls is the order the commands reach the printer.
''' Cl_ComboItem pairs a display name with an integer code for list controls.
''' </summary>
Public Class Cl_BarCod
    ''' <summary>
    ''' Command text for the current label only; SubETOutBufIni replaces it at the start of every
    ''' label, so nothing carries over between calls.
    ''' </summary>
    Private ETOutBuf As String
    Dim RgName As String
    Dim RgCtrlNo As String
    Dim DelivedDay As String
    Dim ExpDate As String
    Dim LotNo As String
    Dim CutterFlg As Integer

    Public Sub New()
    End Sub

    Public Sub SubLablPrint(ByVal RqRgName As String, ByVal RqRgCtrlNo As String, ByVal RqDelivedDay As String, _
                            ByVal RqExpDate As String, ByVal RqLotNo As String, ByVal RqCutterFlg As Integer)
        ' The fields must be set before SubBarCodLabInj runs, because it reads them all and also
        ' rewrites RgCtrlNo in place.
        RgName = RqRgName : RgCtrlNo = RqRgCtrlNo : DelivedDay = RqDelivedDay
        ExpDate = RqExpDate : LotNo = RqLotNo : CutterFlg = RqCutterFlg
        SubBarCodLabInj()
        ' The printer is the device or file the setting names; each label is appended as Shift_JIS bytes.
        IO.File.AppendAllText(My.Settings.LabelPrinter, ETOutBuf, System.Text.Encoding.GetEncoding("Shift_JIS"))
    End Sub

    Private Sub SubBarCodLabInj()
        Dim A101 As Integer
        Dim A102 As String

        SubETOutBufIni()

        'Ｃ．２行目
        SubET印字位置Set(2, 2)
        SubETMojTypeSet(122)
        ' Forces at least 18 characters so the three Substring calls below cannot fail. A
        ' 16-character number gets "01" and becomes exactly 18. Any other length except 18 gets
        ' eighteen zeros, so 10 characters become 28. The padded value is also the one printed as
        ' the barcode.
        If RgCtrlNo.Length = 16 Then
            RgCtrlNo = RgCtrlNo & "01"
        ElseIf RgCtrlNo.Length <> 18 Then
            RgCtrlNo = RgCtrlNo & StrDup(18, "0")
        End If

        ' For an 18-character number, characters 9 to 14, 15 to 16 and 17 to 18 fill the three
        ' fields of the second line.
        SubETMojInj(RgCtrlNo.Substring(8, 6) & "　包装" & RgCtrlNo.Substring(14, 2) & _
                    "　使用" & RgCtrlNo.Substring(16, 2))

        'Ｄ．三行目
        A101 = Cl_ByteStrings.GetByteCount(RgName)
        ' Names under 20 bytes print on one line at row 6. Longer names split: fStrCut takes the
        ' first 20 bytes for row 6, and row 9 gets the name with that piece, trailing spaces
        ' trimmed, removed.
        If A101 < 20 Then
            SubET印字位置Set(6, 2)
            SubETMojTypeSet(122)
            SubETMojInj(RgName)
        Else
            A102 = fStrCut(RgName, 20)
            SubET印字位置Set(6, 2)
            SubETMojTypeSet(122)
            SubETMojInj(A102)
            SubET印字位置Set(9, 2)
            SubETMojTypeSet(122)
            SubETMojInj(RgName.Replace(A102.TrimEnd(" "c), ""))
        End If

        SubET印字位置Set(13, 5)
        SubETMojTypeSet(122)
        SubETMojInj("入庫日")

        SubET印字位置Set(13, 21)
        SubETMojTypeSet(122)
        ' Inserting at index 6 first leaves index 4 unchanged, so "12345678" becomes "1234/56/78".
        SubETMojInj(DelivedDay.Insert(6, "/").Insert(4, "/"))


        SubET印字位置Set(17, 5)
        SubETMojTypeSet(122)
        SubETMojInj("使用期限")

        SubET印字位置Set(17, 21)
        SubETMojTypeSet(122)
        SubETMojInj(ExpDate.Insert(6, "/").Insert(4, "/"))

        SubET印字位置Set(21, 5)
        SubETMojTypeSet(122)
        SubETMojInj("Ｌｏｔ")

        SubET印字位置Set(21, 21)
        SubETMojTypeSet(122)
        SubETMojInj(LotNo)

        ' The barcode starts at row 27, column 9 and takes the padded RgCtrlNo as its data.
        SubET印字位置Set(27, 9)

        ETOutBuf &= Chr(&H1B) & "B201050"
        ETOutBuf &= RgCtrlNo

        ' Zero sends "~0000" and any other value sends "~0001".
        If CutterFlg = 0 Then
            ETOutBuf &= Chr(&H1B) & "~0000"
        Else
            ETOutBuf &= Chr(&H1B) & "~0001"
        End If

        ' ESC Z and then ETX (0x03) end the block that SubETOutBufIni began with STX (0x02).
        ETOutBuf &= Chr(&H1B) & "Z"
        ETOutBuf &= Chr(&H3)

    End Sub

    ''' <summary>
    ''' Assigns rather than appends, which resets the buffer before each label.
    ''' </summary>
    Private Sub SubETOutBufIni()

        '	４－２－１． ＥＴソフト表示データ作成　OutBuf初期化　
        '		１） データ開始　０２H
        ETOutBuf = Chr(&H2)

        '			　１Bh ４１H(A)
        ETOutBuf &= Chr(&H1B) & "A"

        ' 初期設定データ
        ETOutBuf &= Chr(&H1B) & "A102720344"

        '			　IDコード設定
        ETOutBuf &= Chr(&H1B) & "#E1E"
        '------ ４－２－３ ２） 		外字使用宣言	    	
        ETOutBuf &= Chr(&H1B) & "CS2"


        '	４－５． 定型文字　定型文字フォーマット登録　
        ETOutBuf &= Chr(&H1B) & "A3V-0001H+0008"
        ETOutBuf &= Chr(&H1B) & "KC1"

    End Sub

    Private Sub SubETMojInj(ByVal MojDat As String)

        ' Empty or whitespace-only text is skipped, but the position and size commands already
        ' appended for it stay in the buffer.
        If Trim(MojDat) <> String.Empty Then
            ETOutBuf &= MojDat
        End If

    End Sub

    ''' <summary>
    ''' Maps a size code to a command suffix: 0 to 2 give "X20," to "X22,". The tens digit picks the
    ''' last letter: 11 to 15 and 21 to 25 end in E, while 111 to 115 and 121 to 125 end in C.
    ''' Within each group, 1 to 5 give 1 to 5 and 21 to 25 give 8, 9, A, B and D. This class only
    ''' passes 122, which gives "K9C". Any unlisted code appends ESC alone.
    ''' </summary>
    Private Sub SubETMojTypeSet(ByVal MojType As Integer)

        Dim PrnType(0) As String
        '  4-3-4-a 3. 文字データ	
        '		定型文字	□Ｘ２０，dsn〈CR〉
        '				dsn：　0≦dsn≦99990
        If MojType = 0 Then
            PrnType(0) = "X20,"
        End If

        If MojType = 1 Then
            PrnType(0) = "X21,"
        End If

        If MojType = 2 Then
            PrnType(0) = "X22,"
        End If


        '	2.	倍率			1≦n≦9	　□Knb
        '				n：　横倍率	 8文字　24文字　32文字


        If MojType = 11 Then
            PrnType(0) = "K1E"
        End If

        If MojType = 12 Then
            PrnType(0) = "K2E"
        End If

        If MojType = 13 Then
            PrnType(0) = "K3E"
        End If

        If MojType = 14 Then
            PrnType(0) = "K4E"
        End If
        If MojType = 15 Then
            PrnType(0) = "K5E"
        End If



        If MojType = 21 Then
            PrnType(0) = "K8E"
        End If


        If MojType = 22 Then
            PrnType(0) = "K9E"
        End If

        If MojType = 23 Then
            PrnType(0) = "KAE"
        End If

        If MojType = 24 Then
            PrnType(0) = "KBE"
        End If

        If MojType = 25 Then
            PrnType(0) = "KDE"
        End If

        If MojType = 111 Then
            PrnType(0) = "K1C"
        End If

        If MojType = 112 Then
            PrnType(0) = "K2C"
        End If

        If MojType = 113 Then
            PrnType(0) = "K3C"
        End If

        If MojType = 114 Then
            PrnType(0) = "K4C"
        End If
        If MojType = 115 Then
            PrnType(0) = "K5C"
        End If



        If MojType = 121 Then
            PrnType(0) = "K8C"
        End If


        If MojType = 122 Then
            PrnType(0) = "K9C"
        End If

        If MojType = 123 Then
            PrnType(0) = "KAC"
        End If

        If MojType = 124 Then
            PrnType(0) = "KBC"
        End If

        If MojType = 125 Then
            PrnType(0) = "KDC"
        End If

        ETOutBuf &= Chr(&H1B) & PrnType(0)

    End Sub

    Private Sub SubET印字位置Set(ByVal YIchi As Integer, ByVal XIchi As Integer)

        '	４－３－７－１	文字の垂直位置設定　Ｖnnnn+ 〈CR〉			０≦nnnn≦dsn - 1	（　dsn：データバッファーサイズ）
        '	４－３－７－２	文字の水平位置設定　Ｈnnnn+ 〈CR〉

        Dim Ver As String
        Dim Hol As String
        ' Row and column are scaled by 8 and zero-padded to four digits, so (13, 21) gives V0104
        ' and H0168. PadLeft never truncates, so scaled values above 9999 come out longer than
        ' four digits.
        Ver = CStr(YIchi * 8)
        Ver = Ver.PadLeft(4, "0")
        Hol = CStr(XIchi * 8)
        Hol = Hol.PadLeft(4, "0")
        ETOutBuf &= Chr(&H1B) & "V" & Ver
        ETOutBuf &= Chr(&H1B) & "H" & Hol

    End Sub

    Private Function fStrCut(ByVal Mystring As String, _
                            ByVal nLen As Integer) As String

        Dim objCode As System.Text.Encoding = _
            System.Text.Encoding.GetEncoding("Shift_JIS")
        Dim nByteSize As Integer


        nByteSize = objCode.GetByteCount(Mystring)

        '~~~ 例外処理 ~~~~~~~~
        If (nLen < 1 Or Mystring.Length < 1) Then
            Return (Mystring)
        ElseIf (nByteSize <= nLen) Then
            ' Pads a short string so that its Shift_JIS byte count equals nLen. Three characters
            ' taking 5 bytes with nLen 20 are padded to 20 - (5 - 3) = 18 characters, which is 20
            ' bytes.
            Return (Mystring.PadRight(nLen - (nByteSize - Mystring.Length), " "))
        End If

        '~~~ 文字列のバイト配列を取得 ~~~~~~~~
        Dim strBuf As String
        Dim aryBuf As Byte() = objCode.GetBytes(Mystring)

        '~~~ nLen分を取得 ~~~~~~~~
        strBuf = objCode.GetString(aryBuf, 0, nLen)

        '~~~ 末尾がNullなら一字削る ~~~~~~~~
        If (strBuf.EndsWith(vbNullChar) Or strBuf.EndsWith("・")) Then
            ' When the decoded cut ends in a null char or "・", one byte is dropped and a space
            ' takes its place, keeping the result at nLen bytes.
            strBuf = objCode.GetString(aryBuf, 0, nLen - 1) & " "
        End If

        Return strBuf

    End Function

End Class

''' <summary>
''' ToString returns the name, so a list control that displays the object shows the name, while
''' ItemCode carries the value.
''' </summary>
Public Class Cl_ComboItem
    ' データソースへのデータの追加に使うオブジェクト
    Dim NameValue As String
    Dim CodeValue As Integer


    Public Sub New(ByVal name As String, ByVal code As Integer)
        Me.NameValue = name
        Me.CodeValue = code
    End Sub

    Public Property ItemName() As String
        Get
            Return NameValue
        End Get
        Set(ByVal value As String)
            NameValue = value
        End Set
    End Property
    Public Property ItemCode() As Integer
        Get
            Return CodeValue
        End Get
        Set(ByVal value As Integer)
            CodeValue = value
        End Set
    End Property
    Public Overrides Function ToString() As String
        'Overrides the ToString method to return the item name.
        Return NameValue
    End Function 'ToString
End Class

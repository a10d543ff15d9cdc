''' <summary>
''' 元号出力クラス
''' </summary>
Public Class Cl_GenGou
    ''' <summary>
    ''' 元号データ定義
    ''' </summary>
    Private _eraTable As DataTable

    ''' <summary>
    ''' Rows are added newest era first, and GetEraRow depends on this descending StartDate order
    ''' because it returns the first row that starts on or before the date.
    ''' </summary>
    Sub New()
        ' DataTable 初期化
        Me._eraTable = New DataTable()
        ' カラム定義
        _eraTable.Columns.Add("StartDate", GetType(Date))
        _eraTable.Columns.Add("Name", GetType(String))
        _eraTable.Columns.Add("EnglishName", GetType(String))
        ' レコード追加
        _eraTable.Rows.Add(New Date(2019, 5, 1), "令和", "Reiwa")
        _eraTable.Rows.Add(New Date(1989, 1, 8), "平成", "Heisei")
        _eraTable.Rows.Add(New Date(1926, 12, 25), "昭和", "Showa")
        _eraTable.Rows.Add(New Date(1912, 7, 30), "大正", "Taisho")
        _eraTable.Rows.Add(New Date(1868, 1, 25), "明治", "Meiji")
    End Sub

    ''' <summary>
    ''' 日付から該当元号を取得する
    ''' </summary>
    ''' <param name="theDate">該当日付（datetime型）</param>
    ''' <returns>該当元号行(DataRow)</returns>
    Private Function GetEraRow(ByVal theDate As Date) As DataRow
        ' 元号データを1レコードずつ参照
        For tableIndex = 0 To _eraTable.Rows.Count - 1
            Dim era As DataRow = _eraTable.Rows(tableIndex)
            ' 引数.theDate が該当元号のStartDate以降ならば該当あり
            If CType(era("StartDate"), Date) <= theDate Then
                ' For 1989-01-07 the Reiwa and Heisei rows start later, so the Showa row
                ' (1926-12-25) is the first match and is returned.
                Return era
            End If
        Next
        ' Reached only for dates before the last row's start, 1868-01-25; the lookups built on
        ' this method pass the exception on.
        Throw New ArgumentOutOfRangeException()
    End Function
    ''' <summary>
    '''   日付から該当元号を取得する
    ''' </summary>
    ''' <param name="theDate">該当日付（datetime型）</param>
    ''' <returns>該当元号（略漢字）</returns>
    Public Function GetName(ByVal theDate As Date) As String
        ' 該当元号行を取得する
        Dim eraRow As DataRow = GetEraRow(theDate)
        Return CType(eraRow("Name"), String)
    End Function

    ''' <summary>
    '''   日付から該当元号を取得する
    ''' </summary>
    ''' <param name="theDate">該当日付（datetime型）</param>
    ''' <returns>該当元号（略漢字）の１文字目</returns>
    Public Function GetFirstLetter(ByVal theDate As Date) As String
        ' Takes the first character of the kanji name, e.g. 平 for any Heisei date.
        Return GetName(theDate).Substring(0, 1)
    End Function

    ''' <summary>
    '''  日付から該当英語元号を取得する
    ''' </summary>
    ''' <param name="theDate">該当日付（datetime型）</param>
    ''' <returns>該当元号（英語)</returns>
    Public Function GetEnglishName(ByVal theDate As Date) As String
        ' 該当元号行を取得する
        Dim eraRow As DataRow = GetEraRow(theDate)
        Return CType(eraRow("EnglishName"), String)
    End Function

    ''' <summary>
    '''   日付から該当英語元号を取得する
    ''' </summary>
    ''' <param name="theDate">該当日付（datetime型）</param>
    ''' <returns>該当元号（英語)の頭文字</returns>
    Public Function GetEnglishFirstLetter(ByVal theDate As Date) As String
        ' 該当英語元号を取得する
        Return GetEnglishName(theDate).Substring(0, 1)
    End Function

    ''' <summary>
    '''  日付から該当年を取得する
    ''' </summary>
    ''' <param name="theDate">該当日付（datetime型）</param>
    ''' <returns>該当年</returns>
    ''' <remarks>元年を1年とする</remarks>
    Public Function GetEraYear(ByVal theDate As Date) As Integer
        Dim eraRow As DataRow = GetEraRow(theDate)
        ' Counts calendar years, not elapsed years: the era's start year is year 1 and the count
        ' rises each January 1, so 1989-01-08 gives 1989 - 1989 + 1 = 1 and 1977-02-28 gives 1977
        ' - 1926 + 1 = 52.
        Dim startDate As Date = CType(eraRow("StartDate"), Date)
        ' 元年を1年とする
        Return theDate.Year - startDate.Year + 1
    End Function

    ''' <summary>
    '''  日付から該当元号日付（ex.S52/02/28）に変換する
    ''' </summary>
    ''' <param name="SeiSei">該当日付（文字列）</param>
    ''' <returns>該当元号日付（ex.S52/02/28）</returns>
    Public Function SeiSeiChgGenSei(ByVal SeiSei As String) As String
        '正規化日付変数
        Dim DtSeiSei As Date
        Dim ResDate As String = String.Empty
        ' Input that is not a date returns an empty string instead of throwing; otherwise the
        ' string is converted to Date by Visual Basic's implicit conversion.
        If IsDate(SeiSei) = False Then Return ResDate
        DtSeiSei = SeiSei
        '英字１文字
        Dim Gj1 As String = GetEnglishFirstLetter(DtSeiSei)
        '元号内での年
        Dim Ngj As Integer = GetEraYear(DtSeiSei)
        '元号年月日
        ResDate = Gj1 & Ngj.ToString.PadLeft(2, "0") & Convert.ToDateTime(DtSeiSei).ToString("yyyy/MM/dd").Substring(4, 6)
        ' For 1977-02-28 the result is S, then 52 padded to two digits, then the six characters
        ' from index 4 of 1977/02/28, i.e. /02/28, giving S52/02/28.
        Return ResDate
    End Function

    ''' <summary>
    '''  日付から該当元号日付日漢字 に変換する
    ''' </summary>
    ''' <param name="SeiSei">該当日付（文字列）</param>
    ''' <returns>該当元号日付日漢字</returns>
    Public Function SeiSeiChgGenSei2(ByVal SeiSei As String) As String
        '年月日が未入力でデータベースがnullの場合、Newで一応明治１年１月１日が入り不正なので
        Dim DtSeiSei As Date
        Dim ResDate As String = String.Empty
        '日付変換
        If IsDate(SeiSei) = False Then Return ResDate
        DtSeiSei = SeiSei
        '漢字１文字
        Dim Gj1 As String = GetName(DtSeiSei)
        '元号内での年
        Dim Ngj As Integer = GetEraYear(DtSeiSei)
        '元号年月日
        ResDate = Gj1 & Ngj.ToString.PadLeft(2, "0") & Convert.ToDateTime(DtSeiSei).ToString("yyyy年MM月dd日").Substring(4, 7)
        ' For 1977-02-28 the result is 昭和, then 52, then the seven characters from index 4 of
        ' 1977年02月28日, i.e. 年02月28日, giving 昭和52年02月28日; the full era name is used, not one
        ' character.
        Return ResDate
    End Function

    ''' <summary>
    '''  元号日付から西暦日付に変換する
    ''' </summary>
    ''' <param name="GenSei">該当元号日付（S52/02/28）</param>
    ''' <returns>該当西暦日付(1977/02/28)</returns>
    Public Function GenSeiChgSeisei(ByVal GenSei As String) As String
        Dim Gj1 As String '元号一文字
        Dim Year As Integer '元号内での年数
        Dim ResStrg As String = String.Empty
        Dim SeirekiNen As Integer
        Dim Strgtmp() As String

        Gj1 = GenSei.Substring(0, 1).ToUpper
        Year = 0
        Strgtmp = GenSei.Split("/")
        ' Fewer than three slash-separated parts, e.g. S52/02, yields an empty string; parts after
        ' the third are ignored.
        If Strgtmp.Length < 3 Then Return ResStrg
        ' The first part, after trimming, must be the letter plus a one- or two-digit era year,
        ' such as S5 or S52; any other length yields an empty string.
        If Strgtmp(0).Trim.Length = 2 Then
            Year = Strgtmp(0).Substring(1, 1)
        ElseIf Strgtmp(0).Trim.Length = 3 Then
            Year = Strgtmp(0).Substring(1, 2)
        Else
            Return ResStrg
        End If

        SeirekiNen = 0
        ' Each offset is the era's first Gregorian year minus 1, so era year 1 maps to the start
        ' year: S52 gives 52 + 1925 = 1977 and R1 gives 1 + 2018 = 2019; an unknown letter yields
        ' an empty string.
        Select Case Gj1
            Case "M"
                SeirekiNen = Year + 1867
            Case "T"
                SeirekiNen = Year + 1911
            Case "S"
                SeirekiNen = Year + 1925
            Case "H"
                SeirekiNen = Year + 1988
            Case "R"
                SeirekiNen = Year + 2018
            Case Else
                Return ResStrg
        End Select

        ' Month and day are zero-padded to two digits, so S52/2/8 becomes 1977/02/08.
        ResStrg = SeirekiNen.ToString & "/" & _
            Strgtmp(1).PadLeft(2, "0") & "/" & _
            Strgtmp(2).PadLeft(2, "0")

        ' The assembled string must parse as a real date, so a result such as 1977/02/30 or a
        ' non-numeric month becomes an empty string.
        If IsDate(ResStrg) = False Then ResStrg = String.Empty

        Return ResStrg
    End Function

End Class

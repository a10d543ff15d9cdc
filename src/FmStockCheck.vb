' Shows a reagent stock list for a date range in a grid and narrows it by three combo boxes, a
' scanned code or a typed name; it can also print the shown rows as an A4 list. Load fills the
' combos and the reagent master, and each filter event then calls SubStockRead, which queries
' Cl_RgZaiko, copies the result into a string table and binds a filtered DataView to the grid.
' FormShow stays 0 until the form is shown, so combo and date events raised during setup do not
' reload. For printing, SubPrint issues one PrintDocument job per page, and the PrintPage handler
' draws the frame, the headings and up to 40 grid rows, using page counters kept in fields.
Imports System.Drawing.Printing

Public Class FmStockCheck
    Const TableName As String = "RgDaReagent"
    ''' <summary>
    ''' Reagent master rows from Cl_RgMs.RgMsMaterRead, loaded once in Load; TxRgText_Leave looks
    ''' scanned codes up here by 試薬管理ID, by 商品コード or by the BarCodTyp code ranges.
    ''' </summary>
    Dim RgMsDt As New DataTable
    ''' <summary>
    ''' Detached copy of the rows the grid shows after the latest filter; every SubStockRead
    ''' replaces it.
    ''' </summary>
    Dim dtCopy As New DataTable

    ''' <summary>
    ''' Substring matched against installed printer names in SubPirnterSet; it stays Nothing when
    ''' the system code table has no PR row, and then the printer already set on Pd1 is kept.
    ''' </summary>
    Dim PrinterName As String

    ''' <summary>
    ''' Shared by SubPrint and Sub件数Edt: StaPoi is the first grid row of the page being printed,
    ''' EndPoi the last grid row, CurPoi the line on the current page (0 to 39) and DatNo the next
    ''' grid row still to be printed.
    ''' </summary>
    Dim StaPoi As Integer = 0     'Print開始データテーブルposition
    Dim EndPoi As Integer = 0     'Print終了データテーブルposition
    Dim CurPoi As Integer = 0     'Print中のデータテーブルposition
    Dim DatNo As Integer = 0      ' DataGridView posyion
    ''' <summary>
    ''' Page number printed in the footer; SubPrint sets it to 1 and adds one after each page.
    ''' </summary>
    Dim PageCnt As Integer = 1    'Printページカウント
    ''' <summary>
    ''' Both offsets are millimetres, because every drawing routine sets PageUnit to Millimeter
    ''' before using them.
    ''' </summary>
    Dim XoffSet As Single = 13    'PrintオブジェクトのX座標offsetを指定（左マージン）
    Dim YoffSet As Single = 13    'PrintオブジェクトのY座標offsetを指定（上マージン）

    ''' <summary>
    ''' Running totals of the 購入額 and 在庫額 columns; SubPrint zeroes them and Sub件数Edt adds each
    ''' printed row, so they keep growing across the pages of one run.
    ''' </summary>
    Dim NyuKoSum As Integer = 0
    Dim ZaiKoSum As Integer = 0

    ''' <summary>
    ''' 0 until the Shown event, and set to 0 briefly by the name search; while it is 0 the combo,
    ''' date and name handlers return without reloading.
    ''' </summary>
    Dim FormShow As Integer = 0
    ''' <summary>
    ''' Created on the first grid setup and reused afterwards, because SubDGV1Setup runs on every
    ''' SubStockRead.
    ''' </summary>
    Dim SmallFont As Font

    Private Sub FmStockCheck_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The start date defaults to one month before today; setting it here raises ValueChanged,
        ' but FormShow is still 0, so nothing reloads.
        DateTimePicker1.Value = DateAdd(DateInterval.Month, -1, Today)

        ' The printer name is KanRiDat1 of the first system code row of kind PR, trimmed.
        Me.RgMsSysCodTableAdapter.FillBySysShuCod(Me.RgCtrlDBDataSet.RgMsSysCod, "PR")
        If Me.RgCtrlDBDataSet.RgMsSysCod.Rows.Count > 0 Then
            PrinterName = Me.RgCtrlDBDataSet.RgMsSysCod.Rows(0).Item("KanRiDat1").ToString.Trim()
        End If

        ' The three master tables must be filled before the combo loops below, which copy their
        ' rows.
        Me.RgMsDeviceTableAdapter.Fill(Me.RgCtrlDBDataSet.RgMsDevice)
        Me.RgMsGroupTableAdapter.FillByGrpNo(Me.RgCtrlDBDataSet.RgMsGroup)
        Me.RgMsDealerTableAdapter.Fill(Me.RgCtrlDBDataSet.RgMsDealer)

        Dim Cl_RgMs As New Cl_RgMs

        RgMsDt = Cl_RgMs.RgMsMaterRead

        ' Each combo item pairs display text with an integer code: dealer and device use column 1
        ' as text, group uses column 2, and all three use column 0 as the code. The code feeds the
        ' stock query and the filter-highlight test.
        For i As Integer = 0 To Me.RgCtrlDBDataSet.RgMsDealer.Rows.Count - 1
            ComboBox1.Items.Add(New Cl_ComboItem(Convert.ToString(Me.RgCtrlDBDataSet.RgMsDealer.Rows(i).Item(1)), Convert.ToInt32(Me.RgCtrlDBDataSet.RgMsDealer.Rows(i).Item(0))))
        Next

        ' Selecting index 0 throws if the table had no rows. The SelectedIndexChanged it raises is
        ' ignored because FormShow is 0; the single SubStockRead at the end does the first load.
        ComboBox1.SelectedIndex = 0

        For i As Integer = 0 To Me.RgCtrlDBDataSet.RgMsGroup.Rows.Count - 1
            ComboBox2.Items.Add(New Cl_ComboItem(Convert.ToString(Me.RgCtrlDBDataSet.RgMsGroup.Rows(i).Item(2)), Convert.ToInt32(Me.RgCtrlDBDataSet.RgMsGroup.Rows(i).Item(0))))
        Next
        ComboBox2.SelectedIndex = 0

        For i As Integer = 0 To Me.RgCtrlDBDataSet.RgMsDevice.Rows.Count - 1
            ComboBox3.Items.Add(New Cl_ComboItem(Convert.ToString(Me.RgCtrlDBDataSet.RgMsDevice.Rows(i).Item(1)), Convert.ToInt32(Me.RgCtrlDBDataSet.RgMsDevice.Rows(i).Item(0))))
        Next
        ComboBox3.SelectedIndex = 0
        SubStockRead()
    End Sub

    Private Sub FmStockCheck_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' From here on, combo, date and name events reload the grid.
        FormShow = 1
        TxRgText.Focus()
    End Sub

    Private Sub FmStockCheck_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        ' Function keys reuse the button handlers: Escape closes the form, and F1, F10, F11 and
        ' F12 show the same messages as their buttons.
        Select Case e.KeyCode
            Case Keys.Escape
                Me.BtModri_Click(Me, e)
            Case Keys.F1
                Me.BtLst_Click(Me, e)
            Case Keys.F10
                Me.BtGrpPrt_Click(Me, e)
            Case Keys.F11
                Me.BtGyoSha_Click(Me, e)
            Case Keys.F12
                Me.BtHaChu_Click(Me, e)
            Case Keys.Enter
                Try
                    ' Enter moves focus only from controls whose IME is off or not controlled, so
                    ' Enter in a control that takes Japanese input is left to that control. When
                    ' Enter moves focus out of TxRgText, its Leave handler processes the entered
                    ' code. The Try ignores failures such as there being no active control.
                    If Me.ActiveControl.ImeMode = ImeMode.Off Or Me.ActiveControl.ImeMode = ImeMode.NoControl Then
                        Me.ProcessTabKey(Not e.Shift)
                    End If
                Catch ex As Exception

                End Try
            Case Keys.Down
                Me.ProcessTabKey(Not e.Shift)
            Case Keys.Up
                ' ProcessTabKey(e.Shift) moves backward for a plain Up and forward for Shift+Up,
                ' the reverse of Down.
                Me.ProcessTabKey(e.Shift)
            ' Delete and End both clear the whole text of an editable text box; read-only boxes
            ' keep their text.
            Case Keys.Delete
                If TypeOf Me.ActiveControl Is TextBox Then
                    If DirectCast(Me.ActiveControl, TextBox).ReadOnly = False Then
                        Me.ActiveControl.Text = String.Empty
                    End If
                End If
            Case Keys.End
                If TypeOf Me.ActiveControl Is TextBox Then
                    If DirectCast(Me.ActiveControl, TextBox).ReadOnly = False Then
                        Me.ActiveControl.Text = String.Empty
                    End If
                End If
        End Select
        ' Every key is marked handled, including keys not listed above.
        e.Handled = True

    End Sub

    Private Sub BtModri_Click(sender As Object, e As EventArgs) Handles BtModri.Click

        Me.Close()
    End Sub

    ''' <summary>
    ''' Shared by all three combos. Any change clears the scan and name boxes, so the new selection
    ''' is shown without a text filter. Clearing the name box raises its TextChanged, which returns
    ''' because the text is empty.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged, ComboBox2.SelectedIndexChanged, ComboBox3.SelectedIndexChanged
        If FormShow = 0 Then
            Return
        End If
        TxRgText.Text = String.Empty
        TxRgNameSearch.Text = String.Empty
        SubStockRead()
    End Sub
    ''' <summary>
    ''' Shared by both pickers. CloseUp and ValueChanged can both fire for a single pick from the
    ''' drop-down, so one date choice may reload twice.
    ''' </summary>
    Private Sub DateTimePicker1_CloseUp(sender As Object, e As EventArgs) Handles DateTimePicker1.CloseUp, DateTimePicker1.ValueChanged, DateTimePicker2.CloseUp, DateTimePicker2.ValueChanged
        If FormShow = 0 Then
            Return
        End If
        TxRgText.Text = String.Empty
        TxRgNameSearch.Text = String.Empty
        SubStockRead()
    End Sub
    ''' <summary>
    ''' Rebuilds the grid from a fresh stock query. The combo codes and dates go to
    ''' Cl_RgZaiko.RgReagentStock, and its rows are copied into a table of string columns. RgSysNo
    ''' (exact 管理ID) or RgName (partial 試薬名称) then narrows them through a DataView, with RgSysNo
    ''' taking priority when both are given. JyoKyo is passed to the query unchanged; every call in
    ''' this form leaves it at 0.
    ''' </summary>
    Private Sub SubStockRead(Optional RgSysNo As String = "", Optional RgName As String = "", Optional JyoKyo As Integer = 0)
        Dim JyoKyoCod As Integer = 0
        Dim GrpCod As Integer = 0
        Dim DevCod As Integer = 0

        Dim ComboItem1 As Cl_ComboItem
        Dim ComboItem2 As Cl_ComboItem
        Dim ComboItem3 As Cl_ComboItem

        ComboItem1 = CType(ComboBox1.SelectedItem, Cl_ComboItem)
        ComboItem2 = CType(ComboBox2.SelectedItem, Cl_ComboItem)
        ComboItem3 = CType(ComboBox3.SelectedItem, Cl_ComboItem)

        JyoKyoCod = ComboItem1.ItemCode
        GrpCod = ComboItem2.ItemCode
        DevCod = ComboItem3.ItemCode

        ' Dates go to the query as yyyyMMdd text, so no time part is sent.
        Dim StaDat As String = Convert.ToString(Format(DateTimePicker1.Value, "yyyyMMdd"))
        Dim EndDat As String = Convert.ToString(Format(DateTimePicker2.Value, "yyyyMMdd"))

        Dim Cl_RgZaiko As New Cl_RgZaiko
        Dim StockChk As DataTable = Cl_RgZaiko.RgReagentStock(StaDat, EndDat, JyoKyoCod, GrpCod, DevCod, JyoKyo)

        Dim c As System.Data.DataColumn
        Dim r As System.Data.DataRow

        ' The columns are cleared so that binding the new view regenerates them from dtDetail.
        ' SubDGV1Setup and the print code look them up by these names, so renaming a column means
        ' changing it in all three places.
        DataGridView1.Columns.Clear()

        Dim dtDetail As New DataTable

        ' Every column is String, so the grid shows values exactly as formatted below, including
        ' the grouping commas on amounts.
        c = New DataColumn("管理ID", GetType(String)) : dtDetail.Columns.Add(c)
        c = New DataColumn("SEQ", GetType(String)) : dtDetail.Columns.Add(c)
        c = New DataColumn("試薬名称", GetType(String)) : dtDetail.Columns.Add(c)
        c = New DataColumn("規格容量", GetType(String)) : dtDetail.Columns.Add(c)
        c = New DataColumn("品番", GetType(String)) : dtDetail.Columns.Add(c)
        c = New DataColumn("元在庫", GetType(String)) : dtDetail.Columns.Add(c)
        c = New DataColumn("入庫数", GetType(String)) : dtDetail.Columns.Add(c)
        c = New DataColumn("出庫数", GetType(String)) : dtDetail.Columns.Add(c)
        c = New DataColumn("現在庫", GetType(String)) : dtDetail.Columns.Add(c)
        c = New DataColumn("業者", GetType(String)) : dtDetail.Columns.Add(c)
        c = New DataColumn("分類", GetType(String)) : dtDetail.Columns.Add(c)
        c = New DataColumn("使用機器", GetType(String)) : dtDetail.Columns.Add(c)
        c = New DataColumn("試薬略称", GetType(String)) : dtDetail.Columns.Add(c)
        c = New DataColumn("購入額", GetType(String)) : dtDetail.Columns.Add(c)
        c = New DataColumn("在庫額", GetType(String)) : dtDetail.Columns.Add(c)


        For i As Integer = 0 To StockChk.Rows.Count - 1
            r = dtDetail.NewRow()

            r("管理ID") = StockChk.Rows(i).Item("管理ID").ToString.Trim
            ' SEQ is converted with CInt and stored as its text, so a DBNull or non-numeric SEQ
            ' throws here.
            r("SEQ") = CInt(StockChk.Rows(i).Item("SEQ"))
            r("試薬名称") = StockChk.Rows(i).Item("試薬名称").ToString.Trim
            r("規格容量") = StockChk.Rows(i).Item("規格容量").ToString.Trim
            r("品番") = StockChk.Rows(i).Item("品番").ToString.Trim
            r("元在庫") = StockChk.Rows(i).Item("元在庫").ToString.Trim
            r("入庫数") = StockChk.Rows(i).Item("入庫数").ToString.Trim
            r("出庫数") = StockChk.Rows(i).Item("出庫数").ToString.Trim
            r("現在庫") = StockChk.Rows(i).Item("現在庫").ToString.Trim
            r("業者") = StockChk.Rows(i).Item("業者").ToString.Trim
            r("分類") = StockChk.Rows(i).Item("分類").ToString.Trim
            r("使用機器") = StockChk.Rows(i).Item("使用機器").ToString.Trim
            r("試薬略称") = StockChk.Rows(i).Item("試薬略称").ToString.Trim
            ' Amounts are rounded to integers by CInt and formatted with thousands separators; for
            ' example, 1234567 becomes "1,234,567". The print code parses this text back when it
            ' adds the totals.
            r("購入額") = String.Format("{0:#,0}", CInt(StockChk.Rows(i).Item("購入額")))
            r("在庫額") = String.Format("{0:#,0}", CInt(StockChk.Rows(i).Item("在庫額")))

            dtDetail.Rows.Add(r)
        Next


        Dim dView As DataView = New DataView(dtDetail)

        ' The ID filter is an exact match. Single quotes are doubled so the value cannot end the
        ' filter literal; for example, O'X becomes 'O''X'.
        If Not String.IsNullOrWhiteSpace(RgSysNo) Then
            dView.RowFilter = "管理ID ='" & RgSysNo.Trim.Replace("'", "''") & "'"
        ElseIf Not String.IsNullOrWhiteSpace(RgName) Then
            ' In a LIKE filter, [, ], * and % are wildcard syntax, so each one is wrapped in
            ' brackets to match literally; for example, "50%" becomes "50[%]". Quotes are then
            ' doubled, and the pattern '%text%' matches the name anywhere.
            dView.RowFilter = "試薬名称 Like '%" & System.Text.RegularExpressions.Regex.Replace(RgName, "[\[\]*%]", "[$0]").Replace("'", "''") & "%'"
        Else
            dView.RowFilter = String.Empty
        End If

        DataGridView1.DataSource = dView

        ' ToTable copies only the rows that pass the filter.
        dtCopy = dView.ToTable
        SubDGV1Setup()
        ' No row is preselected after a reload.
        DataGridView1.CurrentCell = Nothing
        DataGridView1.ClearSelection()

        ' A combo code above zero or any text filter counts as an active condition, and the reset
        ' button turns pink to show it; otherwise the button goes back to silver.
        If JyoKyoCod > 0 Or GrpCod > 0 Or DevCod > 0 Or Not String.IsNullOrWhiteSpace(RgSysNo) Or Not String.IsNullOrWhiteSpace(RgName) Then
            BtReSet.ForeColor = Color.Black
            BtReSet.BackColor = Color.LightPink
        Else
            BtReSet.ForeColor = Color.White
            BtReSet.BackColor = Color.Silver
        End If

        ' Focus returns to the scan box so the next barcode can be read straight away, unless a
        ' name is being typed.
        If Not TxRgNameSearch.Focused Then TxRgText.Focus()


    End Sub
    Private Sub SubDGV1Setup()
        For Each c As DataGridViewColumn In Me.DataGridView1.Columns
            c.SortMode = DataGridViewColumnSortMode.NotSortable
            c.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            c.Width = 100
            c.ReadOnly = True
        Next
        Me.DataGridView1.Columns("使用機器").Visible = False
        Me.DataGridView1.Columns("試薬略称").Visible = False
        Me.DataGridView1.Columns("管理ID").Width = 70
        Me.DataGridView1.Columns("SEQ").Width = 40
        Me.DataGridView1.Columns("試薬名称").Width = 280

        Me.DataGridView1.Columns("元在庫").Width = 65
        Me.DataGridView1.Columns("入庫数").Width = 65
        Me.DataGridView1.Columns("出庫数").Width = 65
        Me.DataGridView1.Columns("現在庫").Width = 65

        Me.DataGridView1.Columns("業者").Width = 100

        Me.DataGridView1.Columns("購入額").Width = 70
        Me.DataGridView1.Columns("在庫額").Width = 70

        ' Built only once, from the grid's current font family at 10 points, and shared by two
        ' columns and the header.
        If SmallFont Is Nothing Then SmallFont = New Font(DataGridView1.DefaultCellStyle.Font.FontFamily, 10, FontStyle.Regular)
        Me.DataGridView1.Columns("業者").DefaultCellStyle.Font = SmallFont
        Me.DataGridView1.Columns("分類").DefaultCellStyle.Font = SmallFont

        Me.DataGridView1.Columns("SEQ").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        Me.DataGridView1.Columns("元在庫").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DataGridView1.Columns("入庫数").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DataGridView1.Columns("出庫数").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DataGridView1.Columns("現在庫").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DataGridView1.Columns("購入額").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DataGridView1.Columns("在庫額").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        Me.DataGridView1.ColumnHeadersDefaultCellStyle.Font = SmallFont
        Me.DataGridView1.DefaultCellStyle.ForeColor = Color.Black

    End Sub

    Private Sub BtHaChu_Click(sender As Object, e As EventArgs) Handles BtHaChu.Click

        MessageBox.Show("印刷処理は扱えません。", "機能制限")

    End Sub

    Private Sub BtGyoSha_Click(sender As Object, e As EventArgs) Handles BtGyoSha.Click

        MessageBox.Show("印刷処理は扱えません。", "機能制限")

    End Sub
    Private Sub BtGrpPrt_Click(sender As Object, e As EventArgs) Handles BtGrpPrt.Click

        MessageBox.Show("印刷処理は扱えません。", "機能制限")
    End Sub

    ''' <summary>
    ''' Prints the grid rows as A4 pages. Each Pd1.Print call starts a separate job holding one
    ''' page, because pd_PrintPage always ends the page; the GoTo loop repeats until every row up to
    ''' EndPoi is printed. Trace for 85 rows: EndPoi is 84, and pages start at rows 0, 40 and 80.
    ''' After the third page DatNo is 85, StaPoi becomes 85 and the loop stops.
    ''' </summary>
    Private Sub SubPrint()
        Me.Cursor = Cursors.WaitCursor  '待機中カーソル（砂時計）

        ' Selects the configured printer, A4 portrait and the first paper source before any page
        ' is drawn.
        SubPirnterSet("A4", PrinterName)

        ' Counters and totals are reset for each run; they carry over between the pages of a run
        ' but not between runs.
        StaPoi = 0
        CurPoi = 0
        DatNo = 0
        PageCnt = 1
        NyuKoSum = 0
        ZaiKoSum = 0

        ' With no rows, a single page is printed with only the frame and headings, because
        ' pd_PrintPage skips the detail step on an empty grid.
        If DataGridView1.Rows.Count > 0 Then
            EndPoi = DataGridView1.Rows.Count - 1
        Else
            Pd1.Print()
            GoTo PrtEnd
        End If

Prt:    Pd1.Print()   'このPrint発行でPage-pdprint-pdpagevent と移っていく。
        ' The next page starts at the first row the previous page did not print.
        StaPoi = DatNo
        CurPoi = 0
        PageCnt = PageCnt + 1

        If StaPoi <= EndPoi Then
            GoTo Prt
        End If

PrtEnd:
        Me.Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' Handles one page: the frame, the fixed text and headings, then the detail rows from StaPoi
    ''' when the grid has any.
    ''' </summary>
    Private Sub pd_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles Pd1.PrintPage

        Call Sub枠Edt(Me, e)
        Call Sub固定部Edt(Me, e)
        If DataGridView1.Rows.Count > 0 Then
            Call Sub件数Edt(Me, e)
        End If

        e.HasMorePages = False  'この一行がないと無限ループになる

    End Sub
    Private Sub Sub枠Edt(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs)
        Dim Width As Single = 180   '項目の横幅
        Dim Height As Single = 246   '項目の高さ
        Dim ColLine(0 To 10) As Single

        '[ポイント] PageUnit=Millimeterを設定する。
        e.Graphics.PageUnit = GraphicsUnit.Millimeter

        '罫線・塗り潰しの設定
        Dim KeiSenKoku As New Pen(Brushes.Black, 0.2)
        Dim KeiSenHoso As New Pen(Brushes.Black, 0.1)

        Dim x1, x2 As Single
        Dim y1, y2 As Single

        x1 = XoffSet : y1 = YoffSet + 10    '開始座標を指定
        x2 = Width : y2 = Height    '描画するサイズを指定
        e.Graphics.DrawRectangle(KeiSenKoku, x1, y1, x2, y2)    '枠を描画

        x2 = (x1 + Width) : y2 = YoffSet + 10 + 6
        e.Graphics.DrawLine(KeiSenKoku, x1, y2, x2, y2)

        ' Column widths in mm, with lines drawn at the running sums 12, 60, 75, 90, 100, 110, 120,
        ' 130, 150, 165 and 180; the last equals Width and falls on the box edge. Sub固定部Edt and
        ' Sub件数Edt use the same widths shifted by one index, so headings and values start 1 mm
        ' right of these lines.
        ColLine(0) = 12
        ColLine(1) = 48
        ColLine(2) = 15
        ColLine(3) = 15
        ColLine(4) = 10
        ColLine(5) = 10
        ColLine(6) = 10
        ColLine(7) = 10
        ColLine(8) = 20
        ColLine(9) = 15
        ColLine(10) = 15

        x1 = XoffSet + 0 : y1 = YoffSet + 10 : y2 = YoffSet + 10 + Height
        For i As Integer = 0 To ColLine.Count - 1
            x1 = x1 + ColLine(i)
            e.Graphics.DrawLine(KeiSenHoso, x1, y1, x1, y2)
        Next

        x1 = XoffSet + 0 : x2 = XoffSet + Width
        ' The row lines at YoffSet+16 through YoffSet+250, together with the box bottom at
        ' YoffSet+256, give 40 rows of 6 mm for the 40 lines Sub件数Edt prints per page.
        For i As Integer = 0 To 39
            y1 = YoffSet + 10 + 6 + i * 6
            e.Graphics.DrawLine(KeiSenHoso, x1, y1, x2, y1)
        Next
        KeiSenKoku.Dispose()
        KeiSenHoso.Dispose()


    End Sub

    ''' <summary>
    ''' Writes the text shared by every page of a run: title, creation date, the currently selected
    ''' conditions, the period, the page number and the column headings.
    ''' </summary>
    Private Sub Sub固定部Edt(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs)
        Dim Edtstr As String = String.Empty
        Dim xPoint, yPoint As Single

        '[ポイント] PageUnit=Millimeterを設定する。
        e.Graphics.PageUnit = GraphicsUnit.Millimeter

        '明細部フォントを設定する。
        Dim FntTitle As New Font("ＭＳ Ｐゴシック", 13, FontStyle.Regular)
        Dim FntBase As New Font("ＭＳ Ｐゴシック", 11, FontStyle.Regular)
        Dim FntSmall As New Font("ＭＳ Ｐゴシック", 9, FontStyle.Regular)
        Dim FntVSmall As New Font("ＭＳ Ｐゴシック", 8, FontStyle.Regular)

        '固定部を出力
        xPoint = XoffSet + 80 : yPoint = YoffSet
        e.Graphics.DrawString("棚卸一覧", FntTitle, Brushes.Black, xPoint, yPoint)    '帳票タイトル

        Dim TodayCAL As String
        Dim dtToday As Date

        dtToday = Today

        ' Today's date in ja-JP format, after an ideographic space.
        TodayCAL = "作成日" & ChrW(&H3000) & dtToday.ToString("yyyy年 MM月 dd日", New System.Globalization.CultureInfo("ja-JP"))

        xPoint = XoffSet + 130 : yPoint = YoffSet
        e.Graphics.DrawString(TodayCAL, FntSmall, Brushes.Black, xPoint, yPoint)      '作成日

        Dim JyoKyoCod As Integer = 0
        Dim GrpCod As Integer = 0
        Dim DevCod As Integer = 0

        Dim ComboItem1 As Cl_ComboItem
        Dim ComboItem2 As Cl_ComboItem
        Dim ComboItem3 As Cl_ComboItem

        ComboItem1 = CType(ComboBox1.SelectedItem, Cl_ComboItem)
        ComboItem2 = CType(ComboBox2.SelectedItem, Cl_ComboItem)
        ComboItem3 = CType(ComboBox3.SelectedItem, Cl_ComboItem)

        JyoKyoCod = ComboItem1.ItemCode
        GrpCod = ComboItem2.ItemCode
        DevCod = ComboItem3.ItemCode

        Dim Cdt As String = String.Empty

        ' Names are added only for combos whose code is above zero, and the two text boxes are
        ' read as they are now. The line is drawn only if something was added after the prefix.
        Cdt = "抽出条件:" & ChrW(&H3000)
        If JyoKyoCod > 0 Then Cdt = Cdt & ComboItem1.ItemName & "  "
        If GrpCod > 0 Then Cdt = Cdt & ComboItem2.ItemName & "  "
        If DevCod > 0 Then Cdt = Cdt & ComboItem3.ItemName & "  "

        If Not String.IsNullOrWhiteSpace(TxRgText.Text) Then
            Cdt = Cdt & TxRgText.Text.Trim & "  "
        End If
        If Not String.IsNullOrWhiteSpace(TxRgNameSearch.Text) Then
            Cdt = Cdt & TxRgNameSearch.Text.Trim
        End If


        If Cdt <> "抽出条件:" & ChrW(&H3000) Then
            xPoint = XoffSet + 1 : yPoint = YoffSet + 6
            e.Graphics.DrawString(Cdt.Trim, FntSmall, Brushes.Black, xPoint, yPoint)
        End If

        ' The period is shown as yyyy/MM/dd here, unlike the yyyyMMdd sent to the query.
        Dim StaDat As String = Convert.ToString(Format(DateTimePicker1.Value, "yyyy/MM/dd"))
        Dim EndDat As String = Convert.ToString(Format(DateTimePicker2.Value, "yyyy/MM/dd"))

        Cdt = "期間  " & StaDat & " ～ " & EndDat
        xPoint = XoffSet + 1 : yPoint = YoffSet
        e.Graphics.DrawString(Cdt, FntSmall, Brushes.Black, xPoint, yPoint)       '期間

        Cdt = "Page  " & PageCnt.ToString
        ' The page number sits 270 mm below YoffSet, under the frame, which ends at YoffSet+256.
        xPoint = XoffSet + 80 : yPoint = YoffSet + 270
        e.Graphics.DrawString(Cdt, FntSmall, Brushes.Black, xPoint, yPoint)    'ページ番号

        '項目名出力
        Dim ColLine(10) As Single

        ' These are offsets from the previous heading, not widths: heading i starts at XoffSet+1
        ' plus the sum of entries 0 to i, so 規格容量 starts at XoffSet+61.
        ColLine(0) = 0   '管理ID
        ColLine(1) = 12   '試薬名称
        ColLine(2) = 48   '規格容量
        ColLine(3) = 15   '品番
        ColLine(4) = 15   '元在庫
        ColLine(5) = 10   '入庫数
        ColLine(6) = 10   '出庫数
        ColLine(7) = 10   '現在庫
        ColLine(8) = 10   '業者
        ColLine(9) = 20   '購入額
        ColLine(10) = 15   '在庫額

        Dim Caption(10) As String
        Caption(0) = "管理ID"
        ' The printed heading is 試薬名, while the values under it come from the grid's 試薬略称 column.
        Caption(1) = "試薬名"
        Caption(2) = "規格容量"
        Caption(3) = "品番"
        Caption(4) = "元在庫"
        Caption(5) = "入庫数"
        Caption(6) = "出庫数"
        Caption(7) = "現在庫"
        Caption(8) = "業者"
        Caption(9) = "購入額"
        Caption(10) = "在庫額"

        xPoint = XoffSet + 1
        For i As Integer = 0 To ColLine.Count - 1
            xPoint = xPoint + ColLine(i)
            yPoint = YoffSet + 10 + 1
            Edtstr = Caption(i)
            e.Graphics.DrawString(Edtstr, FntVSmall, Brushes.Black, xPoint, yPoint)    '項目名
        Next
        FntTitle.Dispose()
        FntBase.Dispose()
        FntSmall.Dispose()
        FntVSmall.Dispose()

    End Sub
    ''' <summary>
    ''' Prints up to 40 grid rows from StaPoi, one 6 mm line each, and updates CurPoi, DatNo and the
    ''' running totals that SubPrint reads to start the next page.
    ''' </summary>
    Private Sub Sub件数Edt(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs)
        Dim Edtstr As String = String.Empty
        Dim xPoint, yPoint As Single
        Dim PadStr As Single = 0
        Dim EditLen As Single        '印字項目長
        Dim sz As SizeF

        '[ポイント] PageUnit=Millimeterを設定する。
        e.Graphics.PageUnit = GraphicsUnit.Millimeter

        ' Twelve entries, because each column reads the next entry as its width: column k starts
        ' at the sum of entries 0 to k and may be ColLine(k + 1) mm wide. For k = 2 (規格容量) that is
        ' XoffSet+61 with 15 mm; the final entry serves only as the width for k = 10.
        Dim ColLine(11) As Single

        ColLine(0) = 0   '管理ID
        ColLine(1) = 12   '試薬名称
        ColLine(2) = 48   '規格容量
        ColLine(3) = 15   '品番 
        ColLine(4) = 15   '元在庫
        ColLine(5) = 10   '入庫数
        ColLine(6) = 10   '出庫数
        ColLine(7) = 10   '現在庫
        ColLine(8) = 10   '業者
        ColLine(9) = 20   '購入額
        ColLine(10) = 15   '在庫額
        ColLine(11) = 15   '備考

        '明細部フォントを設定する。
        Dim FntTitle As Font = New Font("ＭＳ Ｐゴシック", 9, FontStyle.Regular)
        Dim Fnt8 As New Font("ＭＳ Ｐゴシック", 8, FontStyle.Regular)

        xPoint = XoffSet : yPoint = YoffSet

        For i As Integer = StaPoi To EndPoi
            xPoint = XoffSet + 1

            For k As Integer = 0 To 10
                '明細行を出力
                If k = 0 Then      '管理ID
                    Edtstr = DataGridView1.Rows(i).Cells("管理ID").Value.ToString.Trim

                ElseIf k = 1 Then      '試薬名称
                    ' The printed name comes from the hidden 試薬略称 cell.
                    Edtstr = DataGridView1.Rows(i).Cells("試薬略称").Value.ToString.Trim
                ElseIf k = 2 Then      '規格容量
                    Edtstr = DataGridView1.Rows(i).Cells("規格容量").Value.ToString.Trim
                ElseIf k = 3 Then      '品番 
                    Edtstr = DataGridView1.Rows(i).Cells("品番").Value.ToString.Trim
                ElseIf k = 4 Then      '元在庫
                    Edtstr = DataGridView1.Rows(i).Cells("元在庫").Value.ToString.Trim
                ElseIf k = 5 Then      '入庫数
                    Edtstr = DataGridView1.Rows(i).Cells("入庫数").Value.ToString.Trim
                ElseIf k = 6 Then      '出庫数
                    Edtstr = DataGridView1.Rows(i).Cells("出庫数").Value.ToString.Trim
                ElseIf k = 7 Then     '現在庫

                    Edtstr = DataGridView1.Rows(i).Cells("現在庫").Value.ToString.Trim

                ElseIf k = 8 Then     '業者
                    Edtstr = DataGridView1.Rows(i).Cells("業者").Value.ToString.Trim
                ElseIf k = 9 Then     '購入額

                    ' Adds the displayed amount to the run total. The cell holds text with
                    ' grouping commas; under a culture that groups with commas, IsNumeric accepts
                    ' "1,234" and CInt returns 1234. Blank or non-numeric text is skipped.
                    Edtstr = DataGridView1.Rows(i).Cells("購入額").Value.ToString.Trim
                    '小計
                    If Not String.IsNullOrWhiteSpace(Edtstr) Then
                        If IsNumeric(Edtstr) Then
                            NyuKoSum = NyuKoSum + CInt(Edtstr)
                        End If
                    End If

                ElseIf k = 10 Then     '在庫額

                    Edtstr = DataGridView1.Rows(i).Cells("在庫額").Value.ToString.Trim
                    '小計
                    If Not String.IsNullOrWhiteSpace(Edtstr) Then
                        If IsNumeric(Edtstr) Then
                            ZaiKoSum = ZaiKoSum + CInt(Edtstr)
                        End If
                    End If

                Else
                    Edtstr = String.Empty
                End If

                xPoint = xPoint + ColLine(k)    '固定値

                yPoint = YoffSet + 10 + 6 + 1 + (CurPoi * 6)

                EditLen = ColLine(k + 1)

                Dim CharStr As String = ""
                Dim oneChar As String

                ' Copies characters until a line feed, or until the width measured in Fnt8 exceeds
                ' EditLen, and drops the character that crossed the limit. Text after a line feed
                ' is not printed. Widths are in mm because PageUnit is Millimeter.
                For n As Integer = 0 To Edtstr.Length - 1
                    oneChar = Edtstr.Chars(n)
                    If oneChar = ControlChars.Lf Then
                        ' 改行の場合
                        n = n + 1
                        Exit For
                    Else
                        ' 改行以外の場合
                        CharStr += oneChar
                        sz = e.Graphics.MeasureString(CharStr, Fnt8)
                        If sz.Width > EditLen Then
                            '指定幅を超えた時点で、最後の1文字を除く。
                            CharStr = CharStr.Substring(0, CharStr.Length - 1)
                            Exit For
                        End If
                    End If
                Next n

                ' Count columns (k 4 to 7) are right-aligned to 7 mm, and amount columns (k 9 and
                ' 10) to 13 mm, by shifting the start by the unused width; a 5 mm wide amount
                ' starts 8 mm in. Text wider than the pad gets a negative shift.
                If k >= 4 And k <= 7 Then
                    Dim PadLen As Single = 7    '固定値
                    sz = e.Graphics.MeasureString(CharStr, Fnt8)
                    PadStr = PadLen - sz.Width
                ElseIf k = 9 Or k = 10 Then
                    Dim PadLen As Single = 13    '固定値
                    sz = e.Graphics.MeasureString(CharStr, Fnt8)
                    PadStr = PadLen - sz.Width
                Else
                    PadStr = 0
                End If

                e.Graphics.DrawString(CharStr, Fnt8, Brushes.Black, xPoint + PadStr, yPoint)
                Edtstr = String.Empty


            Next

            ' After 40 lines (CurPoi 0 to 39) the page is full. DatNo has already moved past this
            ' row, so SubPrint continues from there.
            CurPoi = CurPoi + 1
            DatNo = DatNo + 1
            If CurPoi > 39 Then
                Exit For
            End If
        Next

        '計
        If EndPoi <= DatNo Then
            ' Totals are drawn whenever DatNo, the next unprinted row, is at least EndPoi; in the
            ' 85-row run that happens only on the third page, where DatNo reaches 85. They are
            ' right-aligned at XoffSet+165 and XoffSet+180, the right edges of the 購入額 and 在庫額
            ' columns in the frame.
            yPoint = YoffSet + 260    '高さは固定 PageUnit=Milllimeter
            xPoint = XoffSet + 140

            e.Graphics.DrawString("総 計", FntTitle, Brushes.Black, xPoint, yPoint)

            Edtstr = String.Format("{0:#,0}", NyuKoSum)
            xPoint = XoffSet + 150 + 15       '固定値
            '右詰め
            sz = e.Graphics.MeasureString(Edtstr, FntTitle)
            xPoint = xPoint - sz.Width
            yPoint = YoffSet + 260    '固定値
            e.Graphics.DrawString(Edtstr, FntTitle, Brushes.Black, xPoint, yPoint)

            Edtstr = String.Format("{0:#,0}", ZaiKoSum)
            xPoint = XoffSet + 165 + 15       '固定値
            '右詰め
            sz = e.Graphics.MeasureString(Edtstr, FntTitle)
            xPoint = xPoint - sz.Width
            yPoint = YoffSet + 260    '固定値
            e.Graphics.DrawString(Edtstr, FntTitle, Brushes.Black, xPoint, yPoint)

        End If
        FntTitle.Dispose()
        Fnt8.Dispose()
    End Sub

    ''' <summary>
    ''' Configures Pd1 before printing. The printer is the first installed one whose name contains
    ''' Printer; with no match, or with an empty or Nothing Printer, Pd1 keeps its current printer.
    ''' PaperSize is matched by substring in the order B4, B5, A4, A5, and anything else gives A4.
    ''' </summary>
    Private Sub SubPirnterSet(PaperSize As String, Optional Printer As String = "xxx", Optional Lndscp As Boolean = False, Optional PaperCase As Integer = 0)
        Dim PntSaveName As String = Pd1.PrinterSettings.PrinterName
        Dim PrinterName As String
        For Each PrinterName In PrinterSettings.InstalledPrinters
            If Not String.IsNullOrEmpty(Printer) AndAlso PrinterName.Contains(Printer) Then
                PntSaveName = PrinterName
                Exit For
            End If
        Next
        Pd1.PrinterSettings.PrinterName = PntSaveName

        Dim kind As PaperKind

        Select Case True
            Case PaperSize.Contains("B4")
                kind = PaperKind.B4
            Case PaperSize.Contains("B5")
                kind = PaperKind.B5
            Case PaperSize.Contains("A4")
                kind = PaperKind.A4
            Case PaperSize.Contains("A5")
                kind = PaperKind.A5
            Case Else
                kind = PaperKind.A4
        End Select

        Dim pkSt As Boolean = False
        ' Every paper size of the chosen kind is applied in turn, so the last one the driver lists
        ' stays set; if none matches, the default paper size is left unchanged.
        For Each ps As PaperSize In Pd1.PrinterSettings.PaperSizes
            If ps.Kind = kind Then
                Pd1.DefaultPageSettings.PaperSize = ps
                pkSt = True  '適用用紙の存在チェック
            End If
        Next

        ' PaperCase 0 takes the first paper source; any other index is tried, and the first source
        ' is used instead when that index is out of range.
        If PaperCase = 0 Then
            Pd1.DefaultPageSettings.PaperSource = Pd1.PrinterSettings.PaperSources(0)
        Else
            If Pd1.PrinterSettings.PrinterName = PntSaveName Then
                Try
                    Pd1.DefaultPageSettings.PaperSource = Pd1.PrinterSettings.PaperSources(PaperCase)
                Catch ex As Exception
                    Pd1.DefaultPageSettings.PaperSource = Pd1.PrinterSettings.PaperSources(0)
                End Try
            Else
                Pd1.DefaultPageSettings.PaperSource = Pd1.PrinterSettings.PaperSources(0)
            End If
        End If

        Pd1.DefaultPageSettings.Landscape = Lndscp
    End Sub

    Private Sub BtLst_Click(sender As Object, e As EventArgs) Handles BtLst.Click

        MessageBox.Show("ファイル出力は扱えません。", "機能制限")
    End Sub

    ''' <summary>
    ''' Turns the text in the scan box into a 試薬管理ID when focus leaves it, then reloads the grid
    ''' filtered to that ID. The first matching format decides: a six-digit ID, a long code starting
    ''' with 0, a 13-character code starting with 4, any 18-character code, a 16-character code
    ''' starting with 01, and otherwise the code ranges stored on master rows. When a code or ID is
    ''' not in RgMsDt, a dialog is shown and the text stays in the box.
    ''' </summary>
    Private Sub TxRgText_Leave(sender As Object, e As EventArgs) Handles TxRgText.Leave
        Dim RgKey As String = TxRgText.Text.Trim
        If String.IsNullOrWhiteSpace(RgKey) Then
            Return
        End If

        Dim ShoCod As String = String.Empty
        Dim MngId As String = String.Empty

        ' 管理ID入力部分　部分長6の固定 2014/07/17の段階 
        ' ※@?????(管理ID)  A0100000007883(商品コード)  4902508055890(バーコード)
        If RgKey.Length = 6 And IsNumeric(RgKey) Then
            Dim Row() As DataRow = RgMsDt.Select("試薬管理ID = '" & RgKey & "'")
            If Row.Length > 0 Then
                MngId = RgKey
            Else
                Using msgresult As New MessegeOKDialog("未登録", "試薬管理ID: " & RgKey & " は登録されていません。")
                    Dim ret As DialogResult
                    ret = msgresult.ShowDialog
                End Using
                Return
            End If

        ElseIf RgKey.Length >= 25 AndAlso RgKey.Substring(0, 1) = "0" Then     ' GS1-128ソース入力

            ' Skips the first two characters and takes the next 14 as 商品コード; the first master row
            ' with that code supplies the ID.
            ShoCod = RgKey.Substring(2, 14)
            Dim Row() As DataRow = RgMsDt.Select("商品コード = '" & ShoCod & "'")

            If Row.Length > 0 Then
                MngId = Row(0).Item("試薬管理ID").ToString()
            Else
                Using msgresult As New MessegeOKDialog("未登録", "商品コード: " & ShoCod & " は登録されていません。")
                    Dim ret As DialogResult
                    ret = msgresult.ShowDialog
                End Using
                Return
            End If

        ElseIf RgKey.Length = 13 AndAlso RgKey.Substring(0, 1) = "4" Then     ' 4XXXXXXXXXXXX バーコード入力

            ' The whole 13-character key is the product code.
            ShoCod = RgKey
            Dim Row() As DataRow = RgMsDt.Select("商品コード = '" & ShoCod & "'")

            If Row.Length > 0 Then
                MngId = Row(0).Item("試薬管理ID").ToString()
            Else
                Using msgresult As New MessegeOKDialog("未登録", "商品コード: " & ShoCod & " は登録されていません。")
                    Dim ret As DialogResult
                    ret = msgresult.ShowDialog
                End Using
                Return
            End If

        ElseIf RgKey.Length = 18 Then      ' Abbott BarCode 18桁
            ' Characters 9 to 14 are taken as the ID without checking RgMsDt, so an unknown ID
            ' simply leaves the grid empty.
            MngId = RgKey.Substring(8, 6)

        ElseIf RgKey.Length = 16 AndAlso RgKey.Substring(0, 2) = "01" Then     ' GS1-128ソース入力

            ' Same extraction as the long form: characters 3 to 16, everything after 01, become
            ' 商品コード.
            ShoCod = RgKey.Substring(2, 14)
            Dim Row() As DataRow = RgMsDt.Select("商品コード = '" & ShoCod & "'")

            If Row.Length > 0 Then
                MngId = Row(0).Item("試薬管理ID").ToString()
            Else
                Using msgresult As New MessegeOKDialog("未登録", "商品コード: " & ShoCod & " は登録されていません。")
                    Dim ret As DialogResult
                    ret = msgresult.ShowDialog
                End Using
                Return
            End If

        Else   ' BarCodTyp 0,1 ままのコードの商品は登録されていること

            ' Master rows with BarCodTyp 2 or 3 supply CodSta and CodEnd, the 1-based inclusive
            ' positions of their 商品コード inside a scanned code. For CodSta 3 and CodEnd 10, the
            ' eight characters from index 2 are compared.
            Dim DtrRow As DataRow() = RgMsDt.Select("BarCodTyp = 2 or BarCodTyp = 3")

            If DtrRow.Length > 0 Then
                Dim i As Integer = 0
                Dim stPoi As Integer = 0
                Dim enPoi As Integer = 0
                Dim ComCod As String = String.Empty
                For i = 0 To DtrRow.Length - 1
                    stPoi = CInt(DtrRow(i).Item("CodSta"))
                    enPoi = CInt(DtrRow(i).Item("CodEnd"))
                    ComCod = DtrRow(i).Item("商品コード").ToString.Trim
                    ' A range beyond the key's length makes Substring throw; the Try skips that
                    ' row and the loop goes on. The first row that matches wins.
                    Try
                        If RgKey.Substring(stPoi - 1, enPoi - stPoi + 1) = ComCod Then
                            MngId = DtrRow(i).Item("試薬管理ID").ToString.Trim
                            GoTo StockRead
                        End If
                    Catch ex As Exception
                    End Try
                Next
            End If
            ' Reached when no range matched or no master row has BarCodTyp 2 or 3; the key stays
            ' in the box.
            Using msgresult As New MessegeOKDialog("処理不能", RgKey & " は処理できません。")
                Dim ret As DialogResult
                ret = msgresult.ShowDialog
            End Using
            Return
        End If

StockRead:
        ' Any combo that is not already at index 0 fires its handler here. That handler clears
        ' TxRgText and TxRgNameSearch and reloads unfiltered. The ID-filtered call below must come
        ' last so its result is the one left in the grid. The code is cleared in any case, so the
        ' next scan does not add to it.
        TxRgText.Text = String.Empty
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0
        ComboBox3.SelectedIndex = 0
        SubStockRead(MngId)
    End Sub

    ''' <summary>
    ''' Reloads on every change to the name box, matching the trimmed text anywhere in 試薬名称 and
    ''' clearing the combo filters. A blank box returns at once, so the grid keeps its last result
    ''' until another event reloads it.
    ''' </summary>
    Private Sub TxRgNameSearch_TextChanged(sender As Object, e As EventArgs) Handles TxRgNameSearch.TextChanged
        If FormShow = 0 Then
            Return
        End If
        Dim SerchName As String = TxRgNameSearch.Text.Trim
        If String.IsNullOrWhiteSpace(SerchName) Then
            Return
        End If

        FormShow = 0 ' the combo handler would clear the name being searched
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0
        ComboBox3.SelectedIndex = 0
        FormShow = 1
        ' The ID argument is empty, so only the name filter applies even if the scan box still
        ' holds text.
        SubStockRead(String.Empty, TxRgNameSearch.Text.Trim)
    End Sub

    ''' <summary>
    ''' Clears every filter and reloads. Each combo not already at index 0 raises its handler, which
    ''' reloads once more; the final SubStockRead leaves the same unfiltered list.
    ''' </summary>
    Private Sub BtReSet_Click(sender As Object, e As EventArgs) Handles BtReSet.Click
        TxRgText.Text = String.Empty
        TxRgNameSearch.Text = String.Empty
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0
        ComboBox3.SelectedIndex = 0

        SubStockRead()

        BtReSet.ForeColor = Color.White
        BtReSet.BackColor = Color.Silver

        TxRgText.Focus()
    End Sub

End Class

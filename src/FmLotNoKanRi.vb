' Shows reagent lot records for a date range in a grid, narrowed by three master-data combo boxes,
' a scanned code or a name fragment, and holds an A4 layout for printing the listed rows. Load
' fills the combos and a master table, then SubLotNoRead queries the lots, copies them into a
' string table, applies a row filter and restyles the grid. Every filter change (combo, date,
' scan, name, reset) leads back into that same method. The FormShow flag keeps the change handlers
' idle until the form is shown and can mute them while the combos are reset. Printing walks the
' grid rows in pages of 30, keeping position counters in fields across PrintPage calls.
Imports System.Globalization

Public Class FmLotNoKanRi
#Region "定数・変数定義"
    Const TableName As String = "RgDaReagent"

    '全データ（マスターもマージ済み）コピー用
    Private RgMsDt As New DataTable
    ''' <summary>
    ''' Snapshot of the rows left after the current filter, replaced on each reload.
    ''' </summary>
    Private dtCopy As New DataTable

    ''' <summary>
    ''' Printer name fragment taken from system code type PR; if no such row exists it stays
    ''' Nothing, and the printer setup then keeps the current printer.
    ''' </summary>
    Private PrinterName As String

    ''' <summary>
    ''' Print pagination state: StaPoi is the first grid row of the next page and EndPoi the last
    ''' grid row. CurPoi is the row slot on the current page (0 to 29), DatNo the count of rows
    ''' printed so far, and PageCnt the page number drawn in the footer.
    ''' </summary>
    Private StaPoi As Integer = 0
    Private EndPoi As Integer = 0
    Private CurPoi As Integer = 0
    Private DatNo As Integer = 0
    Private PageCnt As Integer = 1

    ''' <summary>
    ''' Left and top page margins in millimetres, since each drawing routine switches the page unit
    ''' to millimetres.
    ''' </summary>
    Private XoffSet As Single = 13
    Private YoffSet As Single = 13

    ''' <summary>
    ''' Set to 0 while loading, and briefly during the name-search reset, so the change handlers
    ''' return at once; set to 1 in Shown.
    ''' </summary>
    Private FormShow As Integer = 0
    ''' <summary>
    ''' Grid font created on the first setup and reused, because SubLotNoRead rebuilds the columns
    ''' on every reload.
    ''' </summary>
    Private SmallFont As Font
#End Region

    ''' <summary>
    ''' Order matters: the date and the combos are set while FormShow is still 0, so neither their
    ''' change events nor the date picker trigger a query. The single SubLotNoRead at the end loads
    ''' the grid once. The start date defaults to one month before today.
    ''' </summary>
    Private Sub FmLotNoKanRi_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim DateTimeNow As DateTime

        DateTimeNow = Today
        DateTimePicker1.Value = DateAdd(DateInterval.Month, -1, DateTimeNow)

        'プリンターの設定
        Me.RgMsSysCodTableAdapter.FillBySysShuCod(Me.RgCtrlDBDataSet.RgMsSysCod, "PR")

        If Me.RgCtrlDBDataSet.RgMsSysCod.Rows.Count > 0 Then
            ' Only the first PR row is used; its KanRiDat1 value is later matched as a substring
            ' of installed printer names.
            PrinterName = Me.RgCtrlDBDataSet.RgMsSysCod.Rows(0).Item("KanRiDat1").ToString.Trim
        End If

        Me.RgMsDeviceTableAdapter.Fill(Me.RgCtrlDBDataSet.RgMsDevice)

        'コンボボックス[ComboBox1)]を設定 ================
        '試薬分類のコンボ内容設定
        Me.RgMsGroupTableAdapter.FillByGrpNo(Me.RgCtrlDBDataSet.RgMsGroup)
        '試薬 業者 のコンボ内容設定
        Me.RgMsDealerTableAdapter.Fill(Me.RgCtrlDBDataSet.RgMsDealer)

        '全データ（マスターもマージ済み）コピー
        Dim RgMaDtSet As New Cl_RgMs
        'データの読込（ｸﾞﾘｯﾄﾞに一覧表示用）
        RgMsDt = RgMaDtSet.RgMsMaterRead()

        'コンボボックス　

        Dim i As Integer = 0
        ' Each item pairs display text with an integer code from the dealer row (name in column 1,
        ' code in column 0). SubLotNoRead passes the code to the query and treats a code above 0
        ' as an active filter.
        For i = 0 To Me.RgCtrlDBDataSet.RgMsDealer.Rows.Count - 1
            'マスターの内容をコンボボックスに設定
            ComboBox1.Items.Add(New Cl_ComboItem(Convert.ToString(Me.RgCtrlDBDataSet.RgMsDealer.Rows(i).Item(1)), Convert.ToInt32(Me.RgCtrlDBDataSet.RgMsDealer.Rows(i).Item(0))))
        Next
        '０番目を表示
        ComboBox1.SelectedIndex = 0

        ' Group rows take their display text from column 2, unlike the other two masters.
        For i = 0 To Me.RgCtrlDBDataSet.RgMsGroup.Rows.Count - 1
            'マスターの内容をコンボボックスに設定
            ComboBox2.Items.Add(New Cl_ComboItem(Convert.ToString(Me.RgCtrlDBDataSet.RgMsGroup.Rows(i).Item(2)), Convert.ToInt32(Me.RgCtrlDBDataSet.RgMsGroup.Rows(i).Item(0))))
        Next
        '０番目を表示
        ComboBox2.SelectedIndex = 0

        For i = 0 To Me.RgCtrlDBDataSet.RgMsDevice.Rows.Count - 1
            'マスターの内容をコンボボックスに設定
            ComboBox3.Items.Add(New Cl_ComboItem(Convert.ToString(Me.RgCtrlDBDataSet.RgMsDevice.Rows(i).Item(1)), Convert.ToInt32(Me.RgCtrlDBDataSet.RgMsDevice.Rows(i).Item(0))))
        Next
        '０番目を表示
        ComboBox3.SelectedIndex = 0

        'グリッド　ヘッダー部作成と　データ抽出数セット
        SubLotNoRead()
    End Sub

    ''' <summary>
    ''' Enables the change handlers only once the form is shown, so values set during Load cause no
    ''' extra queries.
    ''' </summary>
    Private Sub FmLotNoKanRi_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        FormShow = 1
        TxRgText.Focus()
    End Sub

    ''' <summary>
    ''' Keyboard shortcuts: Escape closes the form, and F1 and F12 run the file-output and print
    ''' buttons, which show a restriction notice.
    ''' </summary>
    Private Sub FmLotNoKanRi_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        Select Case e.KeyCode
            Case Keys.Escape
                ' ESCキーが押された時の処理
                BtModri_Click(Me, e)
            Case Keys.F1
                BtLst_Click(Me, e)
            Case Keys.F12
                BtHaChu_Click(Me, e)
            Case Keys.Enter
                Try
                    ' Enter moves focus only when the IME is off or uncontrolled, so an Enter that
                    ' confirms a Japanese conversion stays in the box. The Try swallows any
                    ' failure reading the active control.
                    If Me.ActiveControl.ImeMode = ImeMode.Off Or Me.ActiveControl.ImeMode = ImeMode.NoControl Then
                        Me.ProcessTabKey(Not e.Shift)
                    End If
                Catch ex As Exception

                End Try
            ' Down moves focus forward and Up moves it backward; holding Shift reverses each.
            Case Keys.Down
                Me.ProcessTabKey(Not e.Shift)
            Case Keys.Up
                Me.ProcessTabKey(e.Shift)
            ' Delete and End both clear an editable text box; read-only boxes keep their text.
            Case Keys.Delete
                If TypeOf Me.ActiveControl Is TextBox Then
                    If Not DirectCast(Me.ActiveControl, TextBox).ReadOnly Then
                        Me.ActiveControl.Text = String.Empty
                    End If
                End If
            Case Keys.End
                If TypeOf Me.ActiveControl Is TextBox Then
                    If Not DirectCast(Me.ActiveControl, TextBox).ReadOnly Then
                        Me.ActiveControl.Text = String.Empty
                    End If
                End If
        End Select

        ' Every key is marked handled, including ones not listed above.
        e.Handled = True
    End Sub

    '■戻るボタンクリックイベント
    Private Sub BtModri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtModri.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shared by all three combos. Both text boxes are cleared so a scan or name filter does not
    ''' survive a category change. Clearing the name box fires its TextChanged, which returns early
    ''' on blank text.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged, ComboBox3.SelectedIndexChanged, ComboBox1.SelectedIndexChanged
        If FormShow = 0 Then Exit Sub

        'グリッド　ヘッダー部作成と　データ抽出数セット

        TxRgText.Text = String.Empty
        TxRgNameSearch.Text = String.Empty

        SubLotNoRead()

    End Sub

    '日付変更時
    Private Sub DateTimePicker1_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.CloseUp, DateTimePicker1.ValueChanged, DateTimePicker2.CloseUp, DateTimePicker2.ValueChanged
        ' Handles both CloseUp and ValueChanged of both pickers, so one pick through the dropdown
        ' can reload more than once.
        If FormShow = 0 Then Exit Sub

        'グリッド　ヘッダー部作成と　データ抽出数セット

        TxRgText.Text = String.Empty
        TxRgNameSearch.Text = String.Empty

        SubLotNoRead()
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from the database. It reads the three combo codes and the date range,
    ''' fetches the lot rows, and copies them into a fresh table of strings, where only Seq stays
    ''' Int32. It filters by RgSysNo if given, otherwise by RgName, then rebinds and restyles.
    ''' RgSysNo wins when both are passed.
    ''' </summary>
    Private Sub SubLotNoRead(Optional RgSysNo As String = "", Optional RgName As String = "")
        '試薬のLotNo抽出（及び分類別）　DB読込み

        Dim SelAry As Integer = 0
        Dim SelKat As Integer = 0
        Dim SelMak As Integer = 0

        'データの読込（ｸﾞﾘｯﾄﾞに一覧表示用）

        'コンボボックスからアイテムを取得 ================
        Dim ColAry As Cl_ComboItem = ComboBox1.SelectedItem
        Dim ColKat As Cl_ComboItem = ComboBox2.SelectedItem
        Dim ColMak As Cl_ComboItem = ComboBox3.SelectedItem

        ' Each combo must have a selected Cl_ComboItem here; Load sets index 0 before the first
        ' call.
        SelAry = ColAry.ItemCode
        SelKat = ColKat.ItemCode
        SelMak = ColMak.ItemCode
        '----------------------------------------------------

        Dim RgDt As DataTable

        ' Dates go to the query as yyyyMMdd strings; the time part of each picker is dropped.
        Dim StaTime As String = Convert.ToString(Format(DateTimePicker1.Value, "yyyyMMdd"))
        Dim EndTime As String = Convert.ToString(Format(DateTimePicker2.Value, "yyyyMMdd"))

        ' The mode argument passed to the query is always 0 from this form.
        Dim SelMd As Integer = 0

        Dim RgSet As New Cl_RgZaiko
        RgDt = RgSet.RgReagentLotNo(StaTime, EndTime, SelAry, SelKat, SelMak, SelMd)

        DataGridView1.Columns.Clear()

        Dim dt As New DataTable
        Dim column As DataColumn
        Dim row As DataRow

        Dim i As Integer

        column = New DataColumn("管理ID", Type.GetType("System.String"))
        dt.Columns.Add(column)

        column = New DataColumn("試薬名称", Type.GetType("System.String"))
        dt.Columns.Add(column)

        column = New DataColumn("入庫日", Type.GetType("System.String"))
        dt.Columns.Add(column)

        column = New DataColumn("使用期限", Type.GetType("System.String"))
        dt.Columns.Add(column)

        column = New DataColumn("LotNo", Type.GetType("System.String"))
        dt.Columns.Add(column)

        column = New DataColumn("入庫数", Type.GetType("System.String"))
        dt.Columns.Add(column)

        column = New DataColumn("出庫数", Type.GetType("System.String"))
        dt.Columns.Add(column)

        column = New DataColumn("在庫数", Type.GetType("System.String"))
        dt.Columns.Add(column)

        column = New DataColumn("内訳", Type.GetType("System.String"))
        dt.Columns.Add(column)

        column = New DataColumn("業者", Type.GetType("System.String"))
        dt.Columns.Add(column)

        column = New DataColumn("分類", Type.GetType("System.String"))
        dt.Columns.Add(column)

        column = New DataColumn("使用機器", Type.GetType("System.String"))
        dt.Columns.Add(column)

        column = New DataColumn("Seq", Type.GetType("System.Int32"))
        dt.Columns.Add(column)

        column = New DataColumn("試薬略称", Type.GetType("System.String"))
        dt.Columns.Add(column)

        column = New DataColumn("規格容量", Type.GetType("System.String"))
        dt.Columns.Add(column)

        column = New DataColumn("品番", Type.GetType("System.String"))
        dt.Columns.Add(column)

        ' Every source value is trimmed and stored as text; a DBNull field becomes an empty string
        ' through ToString.
        For i = 0 To RgDt.Rows.Count - 1
            row = dt.NewRow()
            row("管理ID") = RgDt.Rows(i).Item("管理ID").ToString().Trim()
            row("試薬名称") = RgDt.Rows(i).Item("試薬名称").ToString().Trim()
            ' Dates arrive as yyyyMMdd digits. Inserting at 6 first leaves position 4 unchanged,
            ' so eight digits ABCDEFGH become ABCD/EF/GH. A value shorter than six characters
            ' makes Insert throw.
            row("入庫日") = RgDt.Rows(i).Item("入庫日").ToString().Trim.Insert(6, "/").Insert(4, "/")
            row("使用期限") = RgDt.Rows(i).Item("使用期限").ToString().Trim.Insert(6, "/").Insert(4, "/")
            row("LotNo") = RgDt.Rows(i).Item("LotNo").ToString().Trim()
            row("入庫数") = RgDt.Rows(i).Item("入庫数").ToString().Trim()
            row("出庫数") = RgDt.Rows(i).Item("出庫数").ToString().Trim()
            row("在庫数") = RgDt.Rows(i).Item("在庫数").ToString().Trim()
            row("内訳") = RgDt.Rows(i).Item("内訳").ToString().Trim()
            row("業者") = RgDt.Rows(i).Item("業者").ToString().Trim()
            row("分類") = RgDt.Rows(i).Item("分類").ToString().Trim()
            row("使用機器") = RgDt.Rows(i).Item("使用機器").ToString().Trim()
            row("Seq") = CType(RgDt.Rows(i).Item("Seq"), Integer)
            row("試薬略称") = RgDt.Rows(i).Item("試薬略称").ToString().Trim()
            row("規格容量") = RgDt.Rows(i).Item("規格容量").ToString().Trim()
            row("品番") = RgDt.Rows(i).Item("品番").ToString().Trim()

            dt.Rows.Add(row)
        Next

        '表示データフィルター　All
        Dim view As DataView = New DataView(dt)

        '試薬ID指定　コードスキャン
        If Not String.IsNullOrWhiteSpace(RgSysNo) Then
            ' A scanned ID filter is an exact match; single quotes are doubled so the value stays
            ' inside the filter literal.
            view.RowFilter = "管理ID ='" + RgSysNo.Trim.Replace("'", "''") + "'"
        Else
            '試薬名称指定
            If Not String.IsNullOrWhiteSpace(RgName) Then
                ' The name filter is a contains match. Each [, ], * and % is wrapped in brackets
                ' so it matches literally, then quotes are doubled. For example, 50% becomes Like
                ' '%50[%]%'.
                view.RowFilter = "試薬名称 Like '%" + System.Text.RegularExpressions.Regex.Replace(RgName, "[\[\]*%]", "[$0]").Replace("'", "''") + "%'"
            Else
                view.RowFilter = String.Empty
            End If
        End If

        'データソース（コレクション）をセット
        DataGridView1.DataSource = view

        '印刷用バックアップ
        dtCopy = view.ToTable

        'グリッドビュー１の設定
        SubDGV1Setup()

        '空行選択でEDIT ROW表示を防ぐ
        DataGridView1.CurrentCell = Nothing
        ' The grid is bound to the view before SubDGV1Setup runs, because that method styles the
        ' columns the binding generates; the selection is then cleared after styling.
        DataGridView1.ClearSelection()

        '検索条件有
        If (SelAry > 0) Or (SelKat > 0) Or (SelMak > 0) Or (Not String.IsNullOrWhiteSpace(RgSysNo)) Or (Not String.IsNullOrWhiteSpace(RgName)) Then
            ' The reset button turns pink while any combo code is above 0 or a scan or name filter
            ' is applied, and grey otherwise; a changed date range alone does not count.
            BtReSet.ForeColor = Color.Black
            BtReSet.BackColor = Color.LightPink
        Else
            '検索条件無し
            BtReSet.ForeColor = Color.White
            BtReSet.BackColor = Color.Silver
        End If

        ' Focus returns to the scan box unless the user is typing in the name box, so the reload
        ' does not interrupt name typing.
        If Not TxRgNameSearch.Focused Then TxRgText.Focus()

    End Sub
    ''' <summary>
    ''' Every column first gets the base settings (no sorting, left aligned, 100 wide, read-only).
    ''' Helper columns are then hidden, and widths, fonts and right alignment for the four quantity
    ''' columns are overridden. Columns are looked up by name, so these names must match the ones
    ''' SubLotNoRead creates.
    ''' </summary>
    Private Sub SubDGV1Setup()
        'グリッドビュー１の設定

        Dim C1 As DataGridViewColumn

        For Each C1 In DataGridView1.Columns
            '自動ソート禁止
            C1.SortMode = DataGridViewColumnSortMode.NotSortable
            C1.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            C1.Width = 100
            '編集不可
            C1.ReadOnly = True
        Next

        DataGridView1.Columns("業者").Visible = False
        DataGridView1.Columns("分類").Visible = False
        DataGridView1.Columns("使用機器").Visible = False
        DataGridView1.Columns("Seq").Visible = False
        DataGridView1.Columns("試薬略称").Visible = False


        DataGridView1.Columns("管理ID").Width = 80
        DataGridView1.Columns("試薬名称").Width = 300
        DataGridView1.Columns("入庫数").Width = 70
        DataGridView1.Columns("出庫数").Width = 70
        DataGridView1.Columns("在庫数").Width = 70
        DataGridView1.Columns("内訳").Width = 70
        DataGridView1.Columns("規格容量").Width = 120
        DataGridView1.Columns("業者").Width = 140

        If SmallFont Is Nothing Then SmallFont = New Font(DataGridView1.DefaultCellStyle.Font.FontFamily, 10, FontStyle.Regular)
        DataGridView1.Columns("業者").DefaultCellStyle.Font = SmallFont
        DataGridView1.Columns("分類").DefaultCellStyle.Font = SmallFont

        DataGridView1.Columns("入庫数").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView1.Columns("出庫数").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView1.Columns("在庫数").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView1.Columns("内訳").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        ' Headers share the same 10-point font as the dealer and group cells.
        DataGridView1.ColumnHeadersDefaultCellStyle.Font = SmallFont

        DataGridView1.DefaultCellStyle.ForeColor = Color.Black

    End Sub

    '■Print処理
    Private Sub BtHaChu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtHaChu.Click

        ' Only a restriction notice is shown; nothing is printed from here.
        MessageBox.Show("印刷処理は扱えません。", "機能制限")

        Exit Sub

    End Sub
    ''' <summary>
    ''' Prints the grid as one job per page. Each Pd1.Print raises PrintPage once, since it sets
    ''' HasMorePages to False, and that call draws up to 30 rows from StaPoi and advances DatNo. The
    ''' loop then moves StaPoi to DatNo. For 65 rows, the pages hold rows 0–29, 30–59 and 60–64;
    ''' DatNo then reaches 65, past EndPoi 64, and the loop stops.
    ''' </summary>
    Private Sub SubPrint()

        '印刷処理　試薬ID　抽出　ＤＢ読込み
        Cursor = Cursors.WaitCursor

        ' The configured printer, A4 paper and portrait orientation are selected before any page
        ' is drawn.
        SubPirnterSet("A4", PrinterName, False)


        ' The counters are reset so a second print starts again from the first row and page 1.
        StaPoi = 0
        CurPoi = 0
        DatNo = 0
        PageCnt = 1

        ' With no rows, a single page with only the frame and headings is still printed.
        If DataGridView1.Rows.Count > 0 Then
            EndPoi = DataGridView1.Rows.Count - 1

            Do While StaPoi <= EndPoi
                Pd1.Print()

                StaPoi = DatNo
                CurPoi = 0

                PageCnt += 1
            Loop
        Else
            '見出しのみ印刷
            Pd1.Print()
        End If

        Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' Draws one page: frame, fixed heading text, then the rows; the body is skipped when the grid
    ''' is empty.
    ''' </summary>
    Private Sub pd_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles Pd1.PrintPage

        Sub枠Edt(Me, e)

        Sub固定部Edt(Me, e)

        If DataGridView1.Rows.Count > 0 Then

            Sub件数Edt(Me, e)

        End If

        e.HasMorePages = False
    End Sub
    ''' <summary>
    ''' Draws the table frame in millimetres. The value named Height is passed as the rectangle
    ''' width and Width as its height, giving a 180 by 246 mm box at (13, 33). Its 6 mm heading band
    ''' ends at 39 mm.
    ''' </summary>
    Private Sub Sub枠Edt(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        '枠一式
        Dim Height As Single = 180
        Dim Width As Single = 246

        e.Graphics.PageUnit = System.Drawing.GraphicsUnit.Millimeter
        Dim Sen1 As New Pen(Color.Black, 0.2)
        Dim Sen2 As New Pen(Color.Black, 0.1)

        '枠線
        e.Graphics.DrawRectangle(Sen1, XoffSet, YoffSet + 20, Height, Width)

        '見出し枠線
        e.Graphics.DrawLine(Sen1, XoffSet, YoffSet + 20 + 6, XoffSet + Height, YoffSet + 20 + 6)

        '項目　[管理ID / 試薬名 / 入庫日 / 使用期限 / LotNo / 入庫数 / 出庫数 / 在庫数 ]

        Dim Pos() As Single = {15, 45, 20, 20, 20, 15, 15, 15}

        Dim i As Integer
        Dim Curpos As Single

        '列間線
        Curpos = XoffSet
        ' Column dividers sit at the running sum of the widths: 28, 73, 93, 113, 133, 148, 163 and
        ' 178 mm. The strip from 178 mm to the right edge at 193 mm has no heading.
        For i = 0 To Pos.Count - 1
            Curpos += Pos(i)
            e.Graphics.DrawLine(Sen2, Curpos, YoffSet + 20, Curpos, YoffSet + 20 + Width)
        Next

        '行間線
        For i = 0 To 29
            e.Graphics.DrawLine(Sen2, XoffSet, YoffSet + 20 + 6 + i * 8, XoffSet + Height, YoffSet + 20 + 6 + i * 8)
        Next
        Sen1.Dispose()
        Sen2.Dispose()

    End Sub
    ''' <summary>
    ''' Draws the page heading: title, creation date, active combo filters, date range, page number
    ''' and the eight column labels.
    ''' </summary>
    Private Sub Sub固定部Edt(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim Wstr As String = String.Empty
        Dim Dstr As Date

        e.Graphics.PageUnit = System.Drawing.GraphicsUnit.Millimeter

        Dim HeaderFont As New System.Drawing.Font("ＭＳ Ｐゴシック", 13, FontStyle.Regular)
        Dim TextFont As New System.Drawing.Font("ＭＳ Ｐゴシック", 11, FontStyle.Regular)
        ' This local SmallFont hides the grid font field, so the Dispose at the end releases only
        ' the print font.
        Dim SmallFont As New System.Drawing.Font("ＭＳ Ｐゴシック", 9, FontStyle.Regular)

        '表題
        e.Graphics.DrawString("LotNo管理", HeaderFont, System.Drawing.Brushes.Black, XoffSet + 80, YoffSet)

        '作成日時
        Dstr = Today
        ' The ja-JP culture is given explicitly so the date text prints the same regardless of the
        ' machine culture.
        Wstr = "作成日　" & Dstr.ToString("yyyy年 MM月 dd日", New CultureInfo("ja-JP"))
        e.Graphics.DrawString(Wstr, SmallFont, System.Drawing.Brushes.Black, XoffSet + 130, YoffSet + 6)

        '抽出条件　データソース選択
        Dim SelAry As Integer = 0
        Dim SelKat As Integer = 0
        Dim SelMak As Integer = 0

        'コンボボックスからアイテムを取得 ================
        Dim ColAry As Cl_ComboItem = ComboBox1.SelectedItem
        Dim ColKat As Cl_ComboItem = ComboBox2.SelectedItem
        Dim ColMak As Cl_ComboItem = ComboBox3.SelectedItem

        SelAry = ColAry.ItemCode
        SelKat = ColKat.ItemCode
        SelMak = ColMak.ItemCode

        Wstr = "抽出条件:　"
        ' Only combos with a code above 0 are named, and the line is drawn only if at least one of
        ' them applies.
        If SelAry > 0 Then
            Wstr += ColAry.ItemName + "  "
        End If

        If SelKat > 0 Then
            Wstr += ColKat.ItemName + "  "
        End If

        If SelMak > 0 Then
            Wstr += ColMak.ItemName + "  "
        End If

        If (SelAry > 0) Or (SelKat > 0) Or (SelMak > 0) Then
            e.Graphics.DrawString(Wstr, SmallFont, System.Drawing.Brushes.Black, XoffSet + 1, YoffSet + 6)
        End If

        '抽出条件　期間指定：入庫日
        Dim StaTime As String = Convert.ToString(Format(DateTimePicker1.Value, "yyyy/MM/dd"))
        Dim EndTime As String = Convert.ToString(Format(DateTimePicker2.Value, "yyyy/MM/dd"))
        Wstr = "期間  " & StaTime & " ～ " & EndTime
        e.Graphics.DrawString(Wstr, SmallFont, System.Drawing.Brushes.Black, XoffSet + 1, YoffSet)

        'ページ
        Wstr = "Page  " & PageCnt.ToString
        ' The page number comes from PageCnt, which SubPrint advances after each page.
        e.Graphics.DrawString(Wstr, SmallFont, System.Drawing.Brushes.Black, XoffSet + 80, YoffSet + 270)

        '各列の見出し
        '項目　[管理ID / 試薬名 / 入庫日 / 使用期限 / LotNo / 入庫数 / 出庫数 / 在庫数 ]

        Dim Pos() As Single = {0, 15, 45, 20, 20, 20, 15, 15}
        Dim ML() As String = {"管理ID", "試薬名", "入庫日", "使用期限", "LotNo", "入庫数", "出庫数", "在庫数"}

        Dim i As Integer
        Dim Curpos As Single

        Curpos = XoffSet + 1
        For i = 0 To Pos.Count - 1
            Curpos += Pos(i)
            e.Graphics.DrawString(ML(i), SmallFont, System.Drawing.Brushes.Black, Curpos, YoffSet + 20 + 1.5)
        Next
        HeaderFont.Dispose()
        TextFont.Dispose()
        SmallFont.Dispose()
    End Sub
    ''' <summary>
    ''' Writes grid rows from StaPoi through EndPoi, one per 8 mm slot, and stops after 30 rows.
    ''' CurPoi is the slot on this page and DatNo the total rows printed, which SubPrint reads to
    ''' start the next page. The second column prints the short name 試薬略称, not the full name.
    ''' </summary>
    Private Sub Sub件数Edt(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        e.Graphics.PageUnit = System.Drawing.GraphicsUnit.Millimeter

        '見出し開始ポジション 
        Dim XC As Single = XoffSet
        Dim YC As Single = YoffSet
        Dim Wstr As String = String.Empty

        ' Pos(j) is the step to column j's left edge and Pos(j + 1) is its width, hence the
        ' leading 0 and a ninth entry for the last column's width.
        Dim Pos() As Single = {0, 15, 45, 20, 20, 20, 15, 15, 15}

        Dim i As Integer

        Dim SumHeight As Single

        Dim Fon As New Font("ＭＳ Ｐゴシック", 10, FontStyle.Regular)

        Dim c As String
        Dim Cnt As Integer
        Dim SubStr As String
        Dim Wid As Single
        Dim sz As SizeF

        For i = StaPoi To EndPoi

            XC = XoffSet + 1

            For j = 0 To 7
                If (j = 0) Then
                    '管理ID

                    c = DataGridView1.Rows(i).Cells("管理ID").Value.ToString.Trim
                ElseIf (j = 1) Then
                    '試薬名略称

                    c = DataGridView1.Rows(i).Cells("試薬略称").Value.ToString.Trim
                ElseIf (j = 2) Then
                    '入庫日 "入庫日"

                    c = DataGridView1.Rows(i).Cells("入庫日").Value.ToString.Trim
                ElseIf (j = 3) Then
                    '使用期限

                    c = DataGridView1.Rows(i).Cells("使用期限").Value.ToString.Trim

                ElseIf (j = 4) Then
                    'LotNo

                    c = DataGridView1.Rows(i).Cells("LotNo").Value.ToString.Trim

                ElseIf (j = 5) Then
                    '入庫数

                    c = DataGridView1.Rows(i).Cells("入庫数").Value.ToString.Trim

                ElseIf (j = 6) Then
                    '出庫数

                    c = DataGridView1.Rows(i).Cells("出庫数").Value.ToString.Trim

                ElseIf (j = 7) Then
                    '在庫数

                    c = DataGridView1.Rows(i).Cells("在庫数").Value.ToString.Trim
                Else
                    c = String.Empty
                End If

                XC += Pos(j)
                ' A row slot starts 1 mm below its ruling: slot 0 at 40 mm, slot 1 at 48 mm.
                YC = YoffSet + 20 + 6 + 1 + CurPoi * 8

                Wid = Pos(j + 1)

                Cnt = 0

                ' Splits the text into lines that fit the column. Characters are added until the
                ' measured width exceeds Wid; the last one is then dropped and left at Cnt to
                ' begin the next line. A line feed also ends a line and is skipped. Each drawn
                ' line moves YC down by one font height.
                Do While Cnt < c.Length
                    SubStr = ""
                    Do While Cnt < c.Length
                        If c.Chars(Cnt) = vbLf Then
                            Cnt += 1
                            Exit Do
                        End If
                        SubStr &= c.Chars(Cnt)

                        sz = e.Graphics.MeasureString(SubStr, Fon)

                        If sz.Width > Wid Then
                            SubStr = SubStr.Substring(0, SubStr.Length - 1)
                            Exit Do
                        End If
                        Cnt += 1
                    Loop
                    ' Quantity columns (j from 5) are drawn 5 mm right of the column edge.
                    e.Graphics.DrawString(SubStr, Fon, System.Drawing.Brushes.Black, XC + CInt(IIf(j >= 5, 5, 0)), YC)
                    YC += Fon.GetHeight(e.Graphics)
                Loop

            Next
            CurPoi += 1
            DatNo += 1

            ' After slot 29 the loop leaves, so a page holds at most 30 rows.
            If CurPoi > 29 Then Exit For

        Next
        Fon.Dispose()

    End Sub
    ''' <summary>
    ''' Configures Pd1. It picks the first installed printer whose name contains Printer, otherwise
    ''' keeps the current one. Paper kind is the first of B4, B5, A4 or A5 found in PaperSize, with
    ''' A4 if none is found. Paper source and orientation are set last.
    ''' </summary>
    Private Sub SubPirnterSet(ByVal PaperSize As String, Optional ByVal Printer As String = "xxx", Optional ByVal Lndscp As Boolean = False, Optional ByVal PaperCase As Integer = 0)

        '使用するプリンタの選択 
        Dim Pr As String = Pd1.PrinterSettings.PrinterName
        Dim InsPr As String
        For Each InsPr In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            If Not String.IsNullOrEmpty(Printer) AndAlso InsPr.Contains(Printer) Then
                Pr = InsPr
                Exit For
            End If
        Next
        Pd1.PrinterSettings.PrinterName = Pr

        '用紙サイズの選択
        Dim pgSz As Printing.PaperSize
        Dim pik As System.Drawing.Printing.PaperKind

        If (PaperSize.Contains("B4")) Then
            pik = Drawing.Printing.PaperKind.B4
        ElseIf (PaperSize.Contains("B5")) Then
            pik = Drawing.Printing.PaperKind.B5
        ElseIf (PaperSize.Contains("A4")) Then
            pik = Drawing.Printing.PaperKind.A4
        ElseIf (PaperSize.Contains("A5")) Then
            pik = Drawing.Printing.PaperKind.A5
        Else
            pik = Drawing.Printing.PaperKind.A4
        End If

        Dim PgSeted As Boolean = False
        ' The loop does not stop at a match, so the last paper size of that kind wins; if none
        ' matches, the page keeps its previous size.
        For Each pgSz In Pd1.PrinterSettings.PaperSizes
            If pgSz.Kind = pik Then
                Pd1.DefaultPageSettings.PaperSize = pgSz
                PgSeted = True
            End If
        Next

        ' Source 0 is the default, and a requested index the printer lacks falls back to source 0.
        If PaperCase = 0 Then
            Pd1.DefaultPageSettings.PaperSource = Pd1.PrinterSettings.PaperSources(0)
        Else
            If Pd1.PrinterSettings.PrinterName = Pr Then
                Try
                    Pd1.DefaultPageSettings.PaperSource = Pd1.PrinterSettings.PaperSources(PaperCase)
                Catch ex As Exception
                    Pd1.DefaultPageSettings.PaperSource = Pd1.PrinterSettings.PaperSources(0)
                End Try
            Else
                Pd1.DefaultPageSettings.PaperSource = Pd1.PrinterSettings.PaperSources(0)
            End If
        End If

        '縦横指定
        Pd1.DefaultPageSettings.Landscape = Lndscp

    End Sub

    ''' <summary>
    ''' Only a restriction notice is shown; no file is written.
    ''' </summary>
    Private Sub BtLst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtLst.Click

        MessageBox.Show("ファイル出力は扱えません。", "機能制限")

        Exit Sub

    End Sub

    '読取データ　テキストボックスで確定（Leave）
    Private Sub TxRgText_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxRgText.Leave

        ' Resolves the scanned or typed code to a management ID when the box loses focus. It tries
        ' in turn: a 6-digit numeric ID, a long code starting with 0, a 13-character code starting
        ' with 4, an 18-character code, a 16-character code starting with 01, and finally
        ' per-product positions from the master. A failed lookup shows a dialog and leaves the
        ' grid and the text as they were.
        Dim Dr() As DataRow
        Dim SysNo As String
        Dim JanCode As String
        Dim TrgKey As String = TxRgText.Text.Trim
        ' Blank input does nothing, so leaving an empty box keeps the current grid.
        If String.IsNullOrWhiteSpace(TrgKey) Then Exit Sub

        JanCode = String.Empty
        SysNo = String.Empty

        'コードスキャン
        If TrgKey.Length = 6 And IsNumeric(TrgKey) Then
            Dr = RgMsDt.Select("試薬管理ID = '" + TrgKey + "'")
            If Dr.Length > 0 Then
                SysNo = TrgKey
                GoTo LetEnd
            Else
                Using MSOK As New MessegeOKDialog("未登録", "試薬管理ID: " & TrgKey & " は登録されていません。")
                    Dim result = MSOK.ShowDialog()

                    If result = DialogResult.OK Then
                    End If
                End Using

                Exit Sub
            End If

        ElseIf TrgKey.Length >= 25 AndAlso TrgKey.Substring(0, 1) = "0" Then
            '2次元バーコードコード（当面の間は記録）　最大26桁 
            JanCode = TrgKey.Substring(2, 14)
            ' Characters 3 to 16 of the long code (14 characters after skipping two) form the
            ' product code; the first matching master row supplies the ID.
            Dr = RgMsDt.Select("商品コード = '" + JanCode.Replace("'", "''") + "'")
            If Dr.Length > 0 Then
                SysNo = Dr(0).Item("試薬管理ID").ToString
                GoTo LetEnd
            Else
                Using MSOK As New MessegeOKDialog("未登録", "商品コード: " & JanCode & " は登録されていません。")
                    Dim result = MSOK.ShowDialog()

                    If result = DialogResult.OK Then
                    End If
                End Using

                Exit Sub
            End If

        ElseIf TrgKey.Length = 13 AndAlso TrgKey.Substring(0, 1) = "4" Then
            'true janコード cysmex 
            JanCode = TrgKey
            ' A 13-character code starting with 4 is used whole as the product code.
            Dr = RgMsDt.Select("商品コード = '" + JanCode.Replace("'", "''") + "'")
            If Dr.Length > 0 Then
                SysNo = Dr(0).Item("試薬管理ID").ToString
                GoTo LetEnd
            Else
                Using MSOK As New MessegeOKDialog("未登録", "商品コード: " & JanCode & " は登録されていません。")
                    Dim result = MSOK.ShowDialog()

                    If result = DialogResult.OK Then
                    End If
                End Using

                Exit Sub
            End If

        Else

            '4752118751712060301X0789
            '12345678901234
            If TrgKey.Length = 18 Then              'GS1-128
                ' An 18-character code holds the ID at characters 9 to 14. It is not checked
                ' against the master, so an unknown ID just yields an empty grid.
                SysNo = TrgKey.Substring(8, 6)
                GoTo LetEnd

            ElseIf TrgKey.Length = 16 AndAlso TrgKey.Substring(0, 2) = "01" Then
                'GS1 14桁JANコード
                JanCode = TrgKey.Substring(2, 14)
                ' Characters 3 to 16 of a 16-character code starting with 01 form the product
                ' code.
                Dr = RgMsDt.Select("商品コード = '" + JanCode.Replace("'", "''") + "'")
                If Dr.Length > 0 Then
                    SysNo = Dr(0).Item("試薬管理ID").ToString
                    GoTo LetEnd
                Else
                    Using MSOK As New MessegeOKDialog("未登録", "商品コード: " & JanCode & " は登録されていません。")
                        Dim result = MSOK.ShowDialog()

                        If result = DialogResult.OK Then
                        End If
                    End Using

                    Exit Sub
                End If

            Else
                '英数コードスキャン　下段（手入力GS1）（上段2BarCod 下段3BarCod)
                Dr = RgMsDt.Select("BarCodTyp = 2 or BarCodTyp = 3")

                ' Each product with barcode type 2 or 3 gives 1-based inclusive positions CodSta
                ' to CodEnd. For example, 3 and 8 compare characters 3 to 8 (Substring(2, 6)) with
                ' that product's code. A range beyond the scanned text throws and that product is
                ' skipped; the first match wins.
                If Dr.Length > 0 Then
                    Dim CodStar As Integer = 0
                    Dim CodEnd As Integer = 0
                    Dim Tcod As String = String.Empty
                    Dim SubStr As String

                    For i As Integer = 0 To Dr.Length - 1
                        CodStar = CType(Dr(i)("CodSta"), Integer)
                        CodEnd = CType(Dr(i)("CodEnd"), Integer)
                        Tcod = Dr(i)("商品コード").ToString.Trim
                        Try
                            SubStr = TrgKey.Substring(CodStar - 1, (CodEnd - CodStar) + 1)
                            If SubStr = Tcod Then
                                SysNo = Dr(i)("試薬管理ID").ToString.Trim
                                GoTo LetEnd
                            End If
                        Catch ex As Exception

                        End Try
                    Next
                End If


                ' No rule matched, so the code is reported and kept in the box.
                Using MSOK As New MessegeOKDialog("処理不能", TrgKey & " は処理できません。")
                    Dim result = MSOK.ShowDialog()

                    If result = DialogResult.OK Then
                    End If
                End Using

                Exit Sub
            End If

        End If

LetEnd:
        ' Any combo whose index actually changes fires the combo handler, which clears both text
        ' boxes and reloads unfiltered. SysNo was already taken, so the next call still filters by
        ' it. The code is cleared in any case, so the next scan does not add to it.
        TxRgText.Text = String.Empty
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0
        ComboBox3.SelectedIndex = 0
        SubLotNoRead(SysNo)

    End Sub

    ''' <summary>
    ''' Reloads on every keystroke with a contains filter on the full name. Blank text returns
    ''' early, so emptying the box keeps the last result until another filter change.
    ''' </summary>
    Private Sub TxRgNameSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxRgNameSearch.TextChanged
        If FormShow = 0 Then Exit Sub

        Dim TrgKey As String = TxRgNameSearch.Text.Trim
        If String.IsNullOrWhiteSpace(TrgKey) Then Exit Sub

        FormShow = 0 ' the combo handler would clear the name being searched
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0
        ComboBox3.SelectedIndex = 0
        FormShow = 1
        SubLotNoRead(String.Empty, TxRgNameSearch.Text.Trim)

    End Sub

    ''' <summary>
    ''' Clears both filters and resets the combos. Any combo whose index changes already reloads
    ''' through the combo handler, and the final call reloads once more so the grid is fresh even
    ''' when no index changed.
    ''' </summary>
    Private Sub BtReSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtReSet.Click
        TxRgText.Text = String.Empty
        TxRgNameSearch.Text = String.Empty

        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0
        ComboBox3.SelectedIndex = 0

        SubLotNoRead()

        BtReSet.ForeColor = Color.White
        BtReSet.BackColor = Color.Silver

        TxRgText.Focus()
    End Sub
End Class

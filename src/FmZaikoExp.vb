' Lists reagent stock lots whose expiry falls in a chosen date range, with optional dealer, group
' and device filters, a lookup by scanned code or typed ID, and a reagent-name search. Load reads
' the master tables, fills the three combo boxes and calls SubNyuKoRead. SubNyuKoRead fetches
' rows, reshapes them into a string table and binds a filtered DataView to the grid; combo, date,
' scan and name-search handlers all lead back to it. The FormShow flag is 0 until the form is
' shown, so change events raised during Load do not reload. The print routines share the StaPoi,
' EndPoi, CurPoi, DatNo and PageCnt fields to page through the grid rows 30 at a time.
Imports System.Drawing.Printing

''' <summary>
''' 在庫使用期限管理 : 操作選択 
''' </summary>
''' <remarks></remarks>
Public Class FmZaikoExp

    Private Const TableName As String = "RgDaReagent"
    ''' <summary>
    ''' Reagent settings master read once on Load; TxRgText_Leave looks up management IDs and
    ''' product codes in it.
    ''' </summary>
    Dim RgMsDt As New DataTable

    '印刷関連 
    Private dtCopy As New DataTable
    ''' <summary>
    ''' Name fragment from the "PR" system code row; SubPirnterSet picks the first installed printer
    ''' whose name contains it.
    ''' </summary>
    Dim PrinterName As String
    ''' <summary>
    ''' Index of the first grid row on the page being printed; SubPrint advances it to DatNo after
    ''' each page.
    ''' </summary>
    Private StaPoi As Integer = 0
    ''' <summary>
    ''' Index of the last grid row, so the print loop stops once StaPoi passes it.
    ''' </summary>
    Private EndPoi As Integer = 0
    ''' <summary>
    ''' Row slot within the current page (0 to 29), reset for each page and used to compute the
    ''' row's Y position.
    ''' </summary>
    Private CurPoi As Integer = 0
    ''' <summary>
    ''' Absolute index of the next grid row to print, advanced by Sub件数Edt.
    ''' </summary>
    Dim DatNo As Integer = 0
    Dim PageCnt As Integer = 1
    ''' <summary>
    ''' Page margins in millimetres, because every drawing routine sets PageUnit to Millimeter.
    ''' </summary>
    Dim XoffSet As Single = 13
    Dim YoffSet As Single = 13

    ''' <summary>
    ''' Stays 0 during Load and becomes 1 in Shown; the change handlers reload only when it is 1,
    ''' and the name search briefly sets it back to 0.
    ''' </summary>
    Private FormShow As Integer = 0
    ''' <summary>
    ''' Created on first use in SubDGV1Setup and then reused, so repeated reloads do not create new
    ''' fonts.
    ''' </summary>
    Private SmallFont As Font


    ''' <summary>
    ''' FmZaikoExp Form Load
    ''' </summary>
    Private Sub FmZaikoExp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '===初期設定３ : 期間 入荷日
        DateTimePicker1.Value = DateAdd(DateInterval.Year, -1, Today())
        ' With the line above, the range runs from one year before today to one month after.
        ' Setting both pickers fires ValueChanged while FormShow is still 0, so no reload happens
        ' yet.
        DateTimePicker2.Value = DateAdd(DateInterval.Month, 1, Today())

        'PrintDocument1
        Me.RgMsSysCodTableAdapter.FillBySysShuCod(Me.RgCtrlDBDataSet.RgMsSysCod, "PR")
        ' If no "PR" row exists, PrinterName stays Nothing and SubPirnterSet keeps the printer
        ' already set on Pd1.
        If Me.RgCtrlDBDataSet.RgMsSysCod.Rows.Count > 0 Then
            PrinterName = Me.RgCtrlDBDataSet.RgMsSysCod.Rows(0).Item("KanRiDat1").ToString().Trim()
        End If

        '使用機器マスターテーブルを読む
        RgMsDeviceTableAdapter.Fill(RgCtrlDBDataSet.RgMsDevice)
        'グルーッププレフィックスマスターテーブルを読む
        RgMsGroupTableAdapter.FillByGrpNo(RgCtrlDBDataSet.RgMsGroup)
        '業者マスターを読む
        RgMsDealerTableAdapter.Fill(RgCtrlDBDataSet.RgMsDealer)

        ' The master table returned here backs the scan lookups in TxRgText_Leave.
        Dim MsClass As New Cl_RgMs
        '試薬設定マスターを読む
        RgMsDt = MsClass.RgMsMaterRead()

        ' Each item shows column 1 of the dealer row and carries column 0 as its integer code,
        ' which SubNyuKoRead passes to the query.
        For intRow As Integer = 0 To RgCtrlDBDataSet.RgMsDealer.Rows.Count - 1
            ComboBox1.Items.Add(New RgCtrl.Cl_ComboItem(System.Convert.ToString(RgCtrlDBDataSet.RgMsDealer.Rows(intRow)(1)), _
                                                        System.Convert.ToInt32(RgCtrlDBDataSet.RgMsDealer.Rows(intRow)(0))))
        Next
        ' Needs at least one dealer row. The change event fires here but is ignored because
        ' FormShow is 0.
        ComboBox1.SelectedIndex = 0 'Selectでコードを渡す

        '=== 初期値を設定
        For intRow As Integer = 0 To RgCtrlDBDataSet.RgMsGroup.Rows.Count - 1 'プレフィックスコンポの生成
            ' Group items take their text from column 2 rather than column 1.
            ComboBox2.Items.Add(New RgCtrl.Cl_ComboItem(System.Convert.ToString(RgCtrlDBDataSet.RgMsGroup.Rows(intRow)(2)), _
                                                        System.Convert.ToInt32(RgCtrlDBDataSet.RgMsGroup.Rows(intRow)(0))))
        Next
        ComboBox2.SelectedIndex = 0 'Selectでコードを渡す
        '===== 使用機器コンボボックス
        For intRow As Integer = 0 To RgCtrlDBDataSet.RgMsDevice.Rows.Count - 1
            ComboBox3.Items.Add(New RgCtrl.Cl_ComboItem(System.Convert.ToString(RgCtrlDBDataSet.RgMsDevice.Rows(intRow)(1)), _
                                                        System.Convert.ToInt32(RgCtrlDBDataSet.RgMsDevice.Rows(intRow)(0))))
        Next
        ' All three combos must have a selection before SubNyuKoRead runs, because it reads
        ' SelectedItem from each.
        ComboBox3.SelectedIndex = 0 'Selectでコードを渡す

        '===入庫賞味期限読込
        SubNyuKoRead()

    End Sub
    ''' <summary>
    ''' FmZaikoExp Form shown時の処理
    ''' </summary>
    Private Sub FmZaikoExp_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' From here on, combo, picker and name-search changes trigger reloads.
        FormShow = 1
        TxRgText.Focus() 'フォーカスを設定
    End Sub
    ''' <summary>
    '''  FmZaikoExp キー押下時の処理
    ''' </summary>
    Private Sub FmZaikoExp_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' *キーイベント　（注 : KeyPreview = True が必要 ）
        Select Case e.KeyCode
            ' Function keys and Escape call the same handlers as the buttons.
            Case Keys.Escape
                BtModri_Click(Me, e)
            Case Keys.F1
                BtLst_Click(Me, e)
            Case Keys.F12
                BtHaChu_Click(Me, e)
            Case Keys.Enter
                Try
                    ' Enter moves focus only when the IME is off or not controlled, so an Enter
                    ' that confirms IME input stays put. The Try swallows the error when no
                    ' control is active. Moving focus also raises TxRgText.Leave, which is how a
                    ' scanner's trailing Enter starts a lookup.
                    If Me.ActiveControl.ImeMode = ImeMode.Off Or Me.ActiveControl.ImeMode = ImeMode.NoControl Then
                        ProcessTabKey(Not e.Shift)
                    End If
                Catch ex As Exception
                End Try
            Case Keys.Down
                ' Down moves forward and Shift+Down moves back; Up reverses this, so Shift+Up
                ' moves forward.
                ProcessTabKey(Not e.Shift)
            Case Keys.Up
                ProcessTabKey(e.Shift)
            Case Keys.Delete
                ' Delete and End both clear an editable text box; read-only boxes are left as they
                ' are.
                If TypeOf Me.ActiveControl Is TextBox Then
                    If Not CType(Me.ActiveControl, TextBox).ReadOnly = True Then
                        Me.ActiveControl.Text = String.Empty
                    End If
                End If
            Case Keys.End
                If TypeOf Me.ActiveControl Is TextBox Then
                    If Not CType(Me.ActiveControl, TextBox).ReadOnly = True Then
                        Me.ActiveControl.Text = String.Empty
                    End If
                End If
        End Select
        ' Marks every key as handled, including keys that match no case.
        e.Handled = True

    End Sub
    ''' <summary>
    ''' 「戻る・終了」クリック時の処理
    ''' </summary>
    Private Sub BtModri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtModri.Click
        ' *終了処理
        Me.Close()
    End Sub

    ''' <summary>
    ''' 業者コンボの内容が変更された時の処理
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged, ComboBox2.SelectedIndexChanged, ComboBox3.SelectedIndexChanged
        ' *コンボボックス
        If FormShow = 0 Then : Exit Sub 'Form Load に発生
        Else
            ' Clearing the ID and name boxes makes the reload reflect only the combos and dates.
            ' Clearing the name box raises its TextChanged, which exits because the text is empty.
            TxRgText.Text = String.Empty
            TxRgNameSearch.Text = String.Empty
            SubNyuKoRead()
        End If
    End Sub

    ''' <summary>
    ''' 日付指定 
    ''' </summary>
    Private Sub DateTimePicker1_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.CloseUp, DateTimePicker2.CloseUp, DateTimePicker1.ValueChanged, DateTimePicker2.ValueChanged
        ' CloseUp and ValueChanged are both handled, so one picker selection can reload twice.
        If FormShow = 0 Then : Exit Sub 'Form Load に発生
        Else
            TxRgText.Text = String.Empty
            TxRgNameSearch.Text = String.Empty
            SubNyuKoRead()
        End If
    End Sub

#Region "Sub NyuKoRead() 入庫情報を読み込む"
    ''' <summary>
    ''' 入庫情報を読み込む
    ''' </summary>
    Private Sub SubNyuKoRead(Optional ByVal RgSysNo As String = "", Optional ByVal RgName As String = "")
        ' *コンボボックス
        '= 初期値を設定
        Dim ParDealer As Integer = 0
        ' A combo code of 0 means no filter; the button colouring further down treats any code
        ' above 0 as an active filter.
        Dim ParGroup As Integer = 0
        Dim ParDevice As Integer = 0
        Dim ComboItem As Cl_ComboItem
        ComboItem = ComboBox1.SelectedItem
        Dim ComboItem2 As Cl_ComboItem
        ComboItem2 = ComboBox2.SelectedItem
        Dim ComboItem3 As Cl_ComboItem
        ComboItem3 = ComboBox3.SelectedItem
        ' The casts assume every combo item is a Cl_ComboItem and that each combo has a selection.
        ParDealer = ComboItem.ItemCode
        ParGroup = ComboItem2.ItemCode
        ParDevice = ComboItem3.ItemCode

        'Pickerからの取得
        Dim ParDateSta As String = System.Convert.ToString(Format(DateTimePicker1.Value, "yyyyMMdd"))
        ' Dates go to the query as yyyyMMdd strings.
        Dim ParDateEnd As String = System.Convert.ToString(Format(DateTimePicker2.Value, "yyyyMMdd"))

        ' The query always receives 1 for this argument in this form.
        Dim Parkijyun As Integer = 1
        Dim Dt As DataTable
        Dim RgClass As New Cl_RgZaiko
        '使用期限一覧を抽出 使用期限管理者用
        Dt = RgClass.RgReagentExpOut(ParDateSta, ParDateEnd, ParDealer, ParGroup, ParDevice, Parkijyun)

        ' Clearing the columns lets the grid rebuild them from Dt2 on binding, and SubDGV1Setup
        ' then reapplies widths and visibility.
        DataGridView1.Columns.Clear()

        Dim Dr As DataRow
        Dim Dc As DataColumn
        Dim Dt2 As New DataTable
        ' Every display column is a string except Seq, so the grid shows the values exactly as
        ' formatted below.
        Dc = New DataColumn("入庫日", Type.GetType("System.String"))
        Dt2.Columns.Add(Dc)
        Dc = New DataColumn("管理ID", Type.GetType("System.String"))
        Dt2.Columns.Add(Dc)
        Dc = New DataColumn("試薬名称", Type.GetType("System.String"))
        Dt2.Columns.Add(Dc)
        Dc = New DataColumn("使用期限", Type.GetType("System.String"))
        Dt2.Columns.Add(Dc)
        Dc = New DataColumn("状況", Type.GetType("System.String"))
        Dt2.Columns.Add(Dc)
        Dc = New DataColumn("LotNo", Type.GetType("System.String"))
        Dt2.Columns.Add(Dc)
        Dc = New DataColumn("在庫数", Type.GetType("System.String"))
        Dt2.Columns.Add(Dc)
        Dc = New DataColumn("内訳", Type.GetType("System.String"))
        Dt2.Columns.Add(Dc)
        Dc = New DataColumn("業者", Type.GetType("System.String"))
        Dt2.Columns.Add(Dc)
        Dc = New DataColumn("分類", Type.GetType("System.String"))
        Dt2.Columns.Add(Dc)
        Dc = New DataColumn("使用機器", Type.GetType("System.String"))
        Dt2.Columns.Add(Dc)
        Dc = New DataColumn("Seq", Type.GetType("System.Int32"))
        Dt2.Columns.Add(Dc)
        Dc = New DataColumn("試薬略称", Type.GetType("System.String"))
        Dt2.Columns.Add(Dc)
        Dc = New DataColumn("規格容量", Type.GetType("System.String"))
        Dt2.Columns.Add(Dc)
        Dc = New DataColumn("品番", Type.GetType("System.String"))
        Dt2.Columns.Add(Dc)

        '=====　データ追加　データが複数の場合、行を変えて表示
        For i = 0 To Dt.Rows.Count - 1
            ' One output row per query row; the values are trimmed and copied by column name.
            Dr = Dt2.NewRow
            '******日付
            Dr("入庫日") = Dt.Rows(i)("入庫日").ToString().Trim().Insert(6, "/").Insert(4, "/")
            ' Inserting at 6 before 4 keeps the first index valid: "12345678" becomes "123456/78"
            ' and then "1234/56/78". A value shorter than six characters would throw.
            Dr("管理ID") = Dt.Rows(i)("管理ID").ToString().Trim()
            Dr("試薬名称") = Dt.Rows(i)("試薬名称").ToString().Trim()
            Dr("使用期限") = Dt.Rows(i)("使用期限").ToString().Trim().Insert(6, "/").Insert(4, "/")
            Dr("状況") = Dt.Rows(i)("状況").ToString().Trim()
            Dr("LotNo") = Dt.Rows(i)("LotNo").ToString().Trim()
            Dr("在庫数") = Dt.Rows(i)("在庫数").ToString().Trim()
            Dr("内訳") = Dt.Rows(i)("内訳").ToString().Trim()
            Dr("業者") = Dt.Rows(i)("業者").ToString().Trim()
            Dr("分類") = Dt.Rows(i)("分類").ToString().Trim()
            Dr("使用機器") = Dt.Rows(i)("使用機器").ToString().Trim()
            ' CInt needs Seq to hold a number; a DBNull would throw.
            Dr("Seq") = CInt(Dt.Rows(i)("Seq"))
            Dr("試薬略称") = Dt.Rows(i)("試薬略称").ToString().Trim()
            Dr("規格容量") = Dt.Rows(i)("規格容量").ToString().Trim()
            Dr("品番") = Dt.Rows(i)("品番").ToString().Trim()
            Dt2.Rows.Add(Dr)
        Next i

        Dim DV1 As DataView = New DataView(Dt2)
        ' An ID filter takes precedence over a name filter; if neither is given, every row is
        ' shown.
        If Not String.IsNullOrWhiteSpace(RgSysNo) Then
            DV1.RowFilter = "管理ID ='" & RgSysNo.Trim() & "'"
        Else
            If Not String.IsNullOrWhiteSpace(RgName) Then
                ' Wrapping [, ], * and % in brackets makes them match literally inside LIKE, and
                ' doubling the quotes keeps the literal intact, so "a%b" searches for "%a[%]b%".
                DV1.RowFilter = "試薬名称 Like '%" & System.Text.RegularExpressions.Regex.Replace(RgName, "[\[\]*%]", "[$0]").Replace("'", "''") & "%'"
            Else
                DV1.RowFilter = String.Empty
            End If
        End If
        DataGridView1.DataSource = DV1
        ' Only the filtered rows are copied, not the whole query result.
        dtCopy = DV1.ToTable
        SubDGV1Setup()

        ' No current cell and no selection, so the list opens with no row highlighted.
        DataGridView1.CurrentCell = Nothing

        DataGridView1.ClearSelection()

        'フィルター
        If ParDealer > 0 Or ParGroup > 0 Or ParDevice > 0 _
           Or Not String.IsNullOrWhiteSpace(RgSysNo) _
           Or Not String.IsNullOrWhiteSpace(RgName) _
           Then
            ' Pink shows that a combo filter, ID or name narrows the list; BtReSet clears it.
            BtReSet.ForeColor = Color.Black
            BtReSet.BackColor = Color.LightPink
        Else
            BtReSet.ForeColor = Color.White
            BtReSet.BackColor = Color.Silver
        End If

        ' Focus stays in the name box while the user types there; otherwise it returns to the ID
        ' box for the next scan.
        If Not TxRgNameSearch.Focused Then TxRgText.Focus() 'フォーカスを設定

    End Sub
#End Region

#Region "Sub SubDGV1Setup() DGV1 設定"
    ''' <summary>
    ''' DGV1 設定
    ''' </summary>
    Private Sub SubDGV1Setup()

        ' Every column is made read-only and unsortable with width 100; the lines below override
        ' single columns.
        For Each Col As DataGridViewColumn In DataGridView1.Columns
            Col.SortMode = DataGridViewColumnSortMode.NotSortable
            Col.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            Col.Width = 100
            Col.ReadOnly = True 'カラム変更不可
        Next

        ' These columns are hidden but still bound, so Sub件数Edt can read 試薬略称 and 業者 cells when
        ' printing.
        DataGridView1.Columns("使用機器").Visible = False
        DataGridView1.Columns("Seq").Visible = False
        DataGridView1.Columns("試薬略称").Visible = False
        DataGridView1.Columns("業者").Visible = False

        DataGridView1.Columns("管理ID").Width = 80
        DataGridView1.Columns("試薬名称").Width = 300
        DataGridView1.Columns("在庫数").Width = 70
        DataGridView1.Columns("内訳").Width = 70
        DataGridView1.Columns("規格容量").Width = 120
        DataGridView1.Columns("業者").Width = 140
        DataGridView1.Columns("状況").Width = 80

        ' The 10-point font uses the grid's own font family and is built once.
        If SmallFont Is Nothing Then SmallFont = New Font(DataGridView1.DefaultCellStyle.Font.FontFamily, 10, FontStyle.Regular)
        DataGridView1.Columns("業者").DefaultCellStyle.Font = SmallFont
        DataGridView1.Columns("分類").DefaultCellStyle.Font = SmallFont
        DataGridView1.Columns("在庫数").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView1.Columns("内訳").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        DataGridView1.ColumnHeadersDefaultCellStyle.Font = SmallFont
        DataGridView1.DefaultCellStyle.ForeColor = Color.Black

    End Sub
#End Region

    ''' <summary>
    ''' 「印刷処理(F12)」 クリック時の処理
    ''' </summary>
    Private Sub BtHaChu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtHaChu.Click
        ' The print button and F12 only show this notice.
        MessageBox.Show("印刷処理は扱えません。", "機能制限")
    End Sub

#Region "==== 印刷処理1　Sub SubPrint ZZZZ Outputデータ "
    ''' <summary>
    ''' 印刷処理
    ''' </summary>
    Private Sub SubPrint()

        ' Sets up A4 on the configured printer, then sends one print job per page.
        Me.Cursor = Cursors.WaitCursor

        SubPirnterSet("A4", PrinterName)

        '初期化
        StaPoi = 0
        CurPoi = 0
        DatNo = 0
        PageCnt = 1
        ' With an empty grid, a single page is printed with just the frame and headings, because
        ' pd_PrintPage skips the row step when there are no rows.
        If DataGridView1.Rows.Count > 0 Then
            EndPoi = DataGridView1.Rows.Count - 1
        Else
            Pd1.Print()
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' Each Print call is one page, and DatNo tells where the next page starts. With 65 rows
        ' (EndPoi 64), pages cover rows 0–29, 30–59 and 60–64; DatNo then reaches 65 and the loop
        ' ends after PageCnt 1 to 3.
        Do While StaPoi <= EndPoi
            Pd1.Print()
            StaPoi = DatNo
            CurPoi = 0
            PageCnt = PageCnt + 1
        Loop

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Print Page
    ''' </summary>
    Private Sub pd_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles Pd1.PrintPage
        ' Draws in layers: ruled frame, fixed headings and page number, then data rows.
        Sub枠Edt(Me, e)
        Sub固定部Edt(Me, e)

        If DataGridView1.Rows.Count > 0 Then
            Sub件数Edt(Me, e)
        End If

        ' Every job ends after one page; SubPrint's loop handles the paging.
        e.HasMorePages = False

    End Sub
    ''' <summary>
    ''' Print Page 枠
    ''' </summary>
    Private Sub Sub枠Edt(ByVal sender As Object, ByVal e As PrintPageEventArgs)

        ' All coordinates below are millimetres from the page origin.
        e.Graphics.PageUnit = GraphicsUnit.Millimeter

        ' The frame is 180 by 246 mm, starting 20 mm below the top margin, and holds a 6 mm
        ' heading band and 30 row bands.
        Dim Width As Single = 180
        Dim Height As Single = 246
        Dim Pen1 As New Pen(Color.Black, 0.2F) '罫線（太）
        Dim Pen0 As New Pen(Color.Black, 0.1F) '罫線（細）

        '枠
        e.Graphics.DrawRectangle(Pen1, XoffSet, YoffSet + 20, Width, Height)

        Dim X1 As Single
        Dim Y1 As Single

        '項目枠
        X1 = XoffSet + Width
        Y1 = YoffSet + 20 + 6
        ' The line under the 6 mm heading band.
        e.Graphics.DrawLine(Pen1, XoffSet, YoffSet + 20 + 6, X1, Y1)

        '項目間枠
        Dim iColumnX As Single() = New Single(6) {20, 15, 45, 15, 30, 20, 20}
        '行
        X1 = XoffSet
        For i As Integer = 0 To iColumnX.Count - 1

            X1 = X1 + iColumnX(i)
            e.Graphics.DrawLine(Pen0, X1, YoffSet + 20, X1, YoffSet + 20 + Height)

        Next
        '列
        For r As Integer = 0 To 29
            ' Lines start at 26 mm and are 8 mm apart. With the frame bottom at 266 mm this gives
            ' 30 bands, matching the 30 rows Sub件数Edt prints per page.
            Y1 = YoffSet + 20 + 6 + (r * 8)
            e.Graphics.DrawLine(Pen0, XoffSet, Y1, XoffSet + Width, Y1)
        Next
        Pen1.Dispose()
        Pen0.Dispose()

    End Sub
    ''' <summary>
    ''' Print Page 固定部
    ''' </summary>
    Private Sub Sub固定部Edt(ByVal sender As Object, ByVal e As PrintPageEventArgs)

        Dim PrintString As String = String.Empty
        Dim Font As Font
        Dim Font1 As Font
        Dim Font2 As Font

        e.Graphics.PageUnit = GraphicsUnit.Millimeter

        Font1 = New Font("ＭＳ Ｐゴシック", 13, FontStyle.Regular)
        Font = New Font("ＭＳ Ｐゴシック", 11, FontStyle.Regular)
        Font2 = New Font("ＭＳ Ｐゴシック", 9, FontStyle.Regular)
        '固定部

        'タイトル
        e.Graphics.DrawString("使用期限切れ一覧", Font1, Brushes.Black, XoffSet + 80, YoffSet)

        Dim STime As DateTime = Today()

        ' The creation date always uses the ja-JP calendar format, whatever the machine culture
        ' is.
        PrintString = "作成日　" & STime.ToString("yyyy年 MM月 dd日", New System.Globalization.CultureInfo("ja-JP"))
        e.Graphics.DrawString(PrintString, Font2, Brushes.Black, XoffSet + 130, YoffSet + 6)

        ' The combo selections are read again so the filter label matches what is on screen when
        ' printing.
        Dim ParDealer As Integer = 0
        Dim ParGroup As Integer = 0
        Dim ParDevice As Integer = 0
        Dim ComboItem As Cl_ComboItem
        ComboItem = ComboBox1.SelectedItem
        Dim ComboItem2 As Cl_ComboItem
        ComboItem2 = ComboBox2.SelectedItem
        Dim ComboItem3 As Cl_ComboItem
        ComboItem3 = ComboBox3.SelectedItem
        ParDealer = ComboItem.ItemCode
        ParGroup = ComboItem2.ItemCode
        ParDevice = ComboItem3.ItemCode
        PrintString = "抽出条件:　"
        If ParDealer > 0 Then
            PrintString = PrintString & ComboItem.ItemName & "  "
        End If
        If ParGroup > 0 Then
            PrintString = PrintString & ComboItem2.ItemName & "  "
        End If
        If ParDevice > 0 Then
            PrintString = PrintString & ComboItem3.ItemName & "  "
        End If
        ' The filter label is drawn only when at least one combo has a code above 0.
        If ParDealer > 0 Or ParGroup > 0 Or ParDevice > 0 Then
            e.Graphics.DrawString(PrintString, Font2, Brushes.Black, XoffSet + 1, YoffSet + 6)
        End If

        '使用期限範囲 日付 
        Dim strFrom As String = System.Convert.ToString(Format(DateTimePicker1.Value, "yyyy/MM/dd"))
        Dim strTill As String = System.Convert.ToString(Format(DateTimePicker2.Value, "yyyy/MM/dd"))
        PrintString = "期間  " & strFrom & " ～ " & strTill
        e.Graphics.DrawString(PrintString, Font2, Brushes.Black, XoffSet + 1, YoffSet)

        'ページ数
        PrintString = "Page  " & PageCnt.ToString
        ' Page number near the bottom, 270 mm below the top margin, taken from the PageCnt that
        ' SubPrint increments.
        e.Graphics.DrawString(PrintString, Font2, Brushes.Black, XoffSet + 80, YoffSet + 270)

        ' The leading 0 shifts the widths by one, so label i lands at the left edge of column i
        ' (1, 21, 36, 81, 96, 126, 146 mm from the margin), matching the separators drawn in
        ' Sub枠Edt.
        Dim iColumnX As Single() = New Single(6) {0, 20, 15, 45, 15, 30, 20}
        Dim ColMyo As String() = New String(6) {"入庫日", "管理ID", "試薬名", "在庫数", "業者", "使用期限", "LotNo"}
        Dim XPos As Single = XoffSet + 1
        Dim YPos As Single
        For i As Integer = 0 To iColumnX.Count - 1
            XPos = XPos + iColumnX(i)
            YPos = YoffSet + 20 + 1.5
            PrintString = ColMyo(i)
            e.Graphics.DrawString(PrintString, Font2, Brushes.Black, XPos, YPos)
        Next
        Font1.Dispose()
        Font.Dispose()
        Font2.Dispose()

    End Sub

    ''' <summary>
    ''' Prints grid rows from StaPoi into the page's row bands. Each cell wraps within its column,
    ''' and the routine stops after the 30th row, leaving DatNo for SubPrint.
    ''' </summary>
    Private Sub Sub件数Edt(ByVal sender As Object, ByVal e As PrintPageEventArgs)

        e.Graphics.PageUnit = GraphicsUnit.Millimeter
        Dim XPos As Single = XoffSet
        Dim YPos As Single = YoffSet
        Dim String1 As String = String.Empty
        ' iColumnX(n) moves X to the start of column n, and iColumnX(n + 1) is that column's width
        ' for wrapping; the extra eighth entry gives the last column a width.
        Dim iColumnX As Single() = New Single(7) {0, 20, 15, 45, 15, 30, 20, 20}
        Dim Font2 As Font

        Font2 = New Font("ＭＳ Ｐゴシック", 10, FontStyle.Regular)

        For i As Integer = StaPoi To EndPoi

            'データセット
            XPos = XoffSet + 1
            For n = 0 To 6
                ' The short name 試薬略称 is printed instead of the full name, and hidden grid columns
                ' can still be read here.
                If n = 0 Then String1 = DataGridView1.Rows(i).Cells("入庫日").Value.ToString().Trim()
                If n = 1 Then String1 = DataGridView1.Rows(i).Cells("管理ID").Value.ToString().Trim()
                If n = 2 Then String1 = DataGridView1.Rows(i).Cells("試薬略称").Value.ToString().Trim()
                If n = 3 Then String1 = DataGridView1.Rows(i).Cells("在庫数").Value.ToString().Trim()
                If n = 4 Then String1 = DataGridView1.Rows(i).Cells("業者").Value.ToString().Trim()
                If n = 5 Then String1 = DataGridView1.Rows(i).Cells("使用期限").Value.ToString().Trim()
                If n = 6 Then String1 = DataGridView1.Rows(i).Cells("LotNo").Value.ToString().Trim()

                XPos = XPos + iColumnX(n)
                ' One millimetre below the top of band CurPoi, which is 8 mm tall.
                YPos = YoffSet + 20 + 6 + 1 + (CurPoi * 8)

                Dim dblSpace As Single = iColumnX(n + 1)
                Dim strWork As String = ""
                Dim intNow As Integer = 0
                Dim sf As SizeF

                ' Adds one character at a time until the measured width passes the column width.
                ' The last character is then removed and carried to the next line, which is drawn
                ' one font height lower. A line feed ends the current line and is consumed.
                While intNow < String1.Length
                    strWork = ""
                    Do
                        If intNow >= String1.Length OrElse String1(intNow) = vbLf Then
                            intNow += 1
                            Exit Do
                        End If
                        strWork = strWork & String1(intNow)

                        sf = e.Graphics.MeasureString(strWork, Font2)
                        If sf.Width > dblSpace Then
                            strWork = strWork.Substring(0, strWork.Length - 1)
                            Exit Do
                        End If
                        intNow += 1
                    Loop
                    ' The stock-count column (n = 3) is moved 5 mm right.
                    e.Graphics.DrawString(strWork, Font2, Brushes.Black, XPos + CInt(IIf(n = 3, 5, 0)), YPos)
                    YPos = YPos + Font2.GetHeight(e.Graphics)

                End While

            Next

            'インクリメント
            CurPoi = CurPoi + 1
            DatNo = DatNo + 1
            If CurPoi > 29 Then
                Font2.Dispose()
                Exit Sub
            End If
        Next
        Font2.Dispose()

    End Sub
    ''' <summary>
    ''' Chooses the printer, paper kind, tray and orientation on Pd1 before printing.
    ''' </summary>
    Private Sub SubPirnterSet(ByVal PaperSize As String, _
                             Optional ByVal Printer As String = "xxx", _
                             Optional ByVal Lndscp As Boolean = False, _
                             Optional ByVal PaperCase As Integer = 0)
        'プリンタの選択

        Dim DefPrss As String = Pd1.PrinterSettings.PrinterName
        ' Installed printers are checked in order, and the first whose name contains Printer is
        ' used; if none matches, Pd1 keeps its current printer.
        Dim prss As String

        For Each prss In PrinterSettings.InstalledPrinters
            If Not String.IsNullOrEmpty(Printer) AndAlso prss.Contains(Printer) Then
                DefPrss = prss
                Exit For
            End If
        Next
        Pd1.PrinterSettings.PrinterName = DefPrss

        'Paper Size
        Dim Paper As PaperSize
        Dim Pkind As PaperKind
        ' Any text that names none of B4, B5, A4 or A5 falls back to A4.
        If PaperSize.Contains("B4") Then
            Pkind = PaperKind.B4
        ElseIf PaperSize.Contains("B5") Then
            Pkind = PaperKind.B5
        ElseIf PaperSize.Contains("A4") Then
            Pkind = PaperKind.A4
        ElseIf PaperSize.Contains("A5") Then
            Pkind = PaperKind.A5
        Else
            Pkind = PaperKind.A4 '通常使用のA4を初期値
        End If
        ''=************Edit 2015/08/06
        Dim PdSize As Boolean = False
        ' There is no Exit For, so the last matching paper size the printer lists wins; if none
        ' matches, the page keeps its existing paper size.
        For Each Paper In Pd1.PrinterSettings.PaperSizes
            If Paper.Kind = Pkind Then
                Pd1.DefaultPageSettings.PaperSize = Paper
                PdSize = True
            End If
        Next

        'Paper Case　*********Edit 2015/08/06
        If PaperCase = 0 Then
            '自動設定
            Pd1.DefaultPageSettings.PaperSource = Pd1.PrinterSettings.PaperSources(0)
        ElseIf Pd1.PrinterSettings.PrinterName = DefPrss Then
            ' A tray index the printer does not have throws, and the catch falls back to the first
            ' tray.
            Try
                Pd1.DefaultPageSettings.PaperSource = Pd1.PrinterSettings.PaperSources(PaperCase)
            Catch ex As Exception
                Pd1.DefaultPageSettings.PaperSource = Pd1.PrinterSettings.PaperSources(0)
            End Try
        Else
            Pd1.DefaultPageSettings.PaperSource = Pd1.PrinterSettings.PaperSources(0)
        End If

        '縦横
        Pd1.DefaultPageSettings.Landscape = Lndscp

    End Sub
#End Region

#Region "Sub BtLst_Click ZZZZ Outputデータ"
    Private Sub BtLst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtLst.Click
        ' The file output button and F1 only show this notice.
        MessageBox.Show("ファイル出力は扱えません。", "機能制限")
    End Sub
#End Region

#Region "TxRgText_Leave 試薬ID "
    ''' <summary>
    ''' Runs when focus leaves the ID box, for example after the Enter handling in KeyUp. It
    ''' resolves a management ID from the typed or scanned text and reloads the list filtered to
    ''' that ID.
    ''' </summary>
    Private Sub TxRgText_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxRgText.Leave
        Dim WkText As String = TxRgText.Text.Trim()

        If String.IsNullOrWhiteSpace(WkText) Then
            Exit Sub
        End If

        Dim WkRtn As DataRow()
        Dim WkBarCod As String = String.Empty
        Dim WkRgID As String = String.Empty

        ' Six numeric characters are taken as a management ID and must exist in the master.
        If WkText.Length = 6 And IsNumeric(WkText) Then
            WkRtn = RgMsDt.Select("試薬管理ID = '" & WkText & "'")

            If WkRtn.Length > 0 Then
                WkRgID = WkText
            Else
                ' The dialog only informs the user; its result changes nothing and no reload
                ' follows.
                Using expDialog As New MessegeOKDialog("未登録", "試薬管理ID: " & WkText & " は登録されていません。")
                    Dim result1 As DialogResult = expDialog.ShowDialog()
                    If result1 = Windows.Forms.DialogResult.OK Then
                    End If
                End Using
            End If

        ElseIf WkText.Length >= 25 AndAlso WkText.Substring(0, 1) = "0" Then
            ' For texts of 25 or more characters starting with "0", characters 3 to 16
            ' (Substring(2, 14)) are the product code looked up in the master.
            WkBarCod = WkText.Substring(2, 14)
            WkRtn = RgMsDt.Select("商品コード = '" & WkBarCod & "'")

            If WkRtn.Length > 0 Then
                WkRgID = WkRtn(0)("試薬管理ID").ToString()
            Else
                Using expDialog As New MessegeOKDialog("未登録", "商品コード: " & WkBarCod & " は登録されていません。")
                    Dim result1 As DialogResult = expDialog.ShowDialog()
                    If result1 = Windows.Forms.DialogResult.OK Then
                    End If
                End Using
            End If

        ElseIf WkText.Length = 13 AndAlso WkText.Substring(0, 1) = "4" Then
            ' A 13-character code starting with "4" is used as the product code as a whole.
            WkBarCod = WkText
            WkRtn = RgMsDt.Select("商品コード = '" & WkBarCod & "'")

            If WkRtn.Length > 0 Then
                WkRgID = WkRtn(0)("試薬管理ID").ToString()
            Else
                Using expDialog As New MessegeOKDialog("未登録", "商品コード: " & WkBarCod & " は登録されていません。")
                    Dim result1 As DialogResult = expDialog.ShowDialog()
                    If result1 = Windows.Forms.DialogResult.OK Then
                    End If
                End Using
            End If

        ElseIf WkText.Length = 18 Then '医科学用 
            ' An 18-character code carries the management ID in characters 9 to 14, and it is used
            ' without a master check.
            WkRgID = WkText.Substring(8, 6)

        ElseIf WkText.Length = 16 AndAlso WkText.Substring(0, 2) = "01" Then
            ' A 16-character code starting with "01" uses characters 3 to 16 as the product code.
            ' The length test keeps it out of the 25-character branch.
            WkBarCod = WkText.Substring(2, 14)

            WkRtn = RgMsDt.Select("商品コード = '" & WkBarCod & "'")

            If WkRtn.Length > 0 Then
                WkRgID = WkRtn(0)("試薬管理ID").ToString()
            Else
                Using expDialog As New MessegeOKDialog("未登録", "商品コード: " & WkBarCod & " は登録されていません。")
                    Dim result1 As DialogResult = expDialog.ShowDialog()
                    If result1 = Windows.Forms.DialogResult.OK Then
                    End If
                End Using
            End If

        Else 'バーコード入力
            ' For any other text, master rows with BarCodTyp 2 or 3 each give 1-based positions
            ' CodSta to CodEnd. With CodSta 3 and CodEnd 16, Substring(2, 14) is compared with
            ' that row's product code.
            WkRtn = RgMsDt.Select("BarCodTyp = 2 or BarCodTyp = 3")

            If WkRtn.Length > 0 Then
                Dim WkCodSta As Integer = 0
                Dim WkCodEnd As Integer = 0
                Dim WkShoCod As String = String.Empty

                For intRow = 0 To WkRtn.Length - 1
                    WkCodSta = CInt(WkRtn(intRow)("CodSta"))
                    WkCodEnd = CInt(WkRtn(intRow)("CodEnd"))
                    WkShoCod = WkRtn(intRow)("商品コード").ToString().Trim()
                    Try
                        ' The first matching master row wins. A row whose range runs past the end
                        ' of the text throws, and the catch skips that row.
                        If WkText.Substring(WkCodSta - 1, WkCodEnd - WkCodSta + 1) = WkShoCod Then
                            WkRgID = WkRtn(intRow)("試薬管理ID").ToString().Trim()
                            Exit For
                        Else
                            Continue For
                        End If
                    Catch ex As Exception
                    End Try
                Next

            End If

            ' Only this fallback branch shows the "cannot process" message; the branches above
            ' report their own failures.
            If WkRgID = String.Empty Then
                Using expDialog As New MessegeOKDialog("処理不能", WkText & " は処理できません。")
                    Dim result1 As DialogResult = expDialog.ShowDialog()
                    If result1 = Windows.Forms.DialogResult.OK Then
                    End If
                End Using
            End If
        End If

        ' A reload happens only when some branch produced an ID.
        If WkRgID <> String.Empty Then

            ' Changing an index fires ComboBox1_SelectedIndexChanged, which clears both text boxes
            ' and reloads without a filter. The filtered reload below then replaces that result.
            ' The code is cleared in any case, so the next scan does not add to it.
            TxRgText.Text = String.Empty
            ComboBox1.SelectedIndex = 0
            ComboBox2.SelectedIndex = 0
            ComboBox3.SelectedIndex = 0
            '===入庫賞味期限読込
            SubNyuKoRead(WkRgID)
        End If

    End Sub

#End Region

    Private Sub TxRgNameSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxRgNameSearch.TextChanged
        If FormShow = 0 Then
            'Form Load に発生
            Exit Sub
        Else
            'Shown イベント後
            Dim WkPing As String = TxRgNameSearch.Text.Trim()
            If String.IsNullOrWhiteSpace(WkPing) Then
                Exit Sub
            Else
                ' FormShow 0 keeps ComboBox1_SelectedIndexChanged from clearing this box.
                FormShow = 0
                ' With FormShow at 0, these resets neither clear the name box nor reload, so only
                ' the search below runs.
                ComboBox1.SelectedIndex = 0
                ComboBox2.SelectedIndex = 0
                ComboBox3.SelectedIndex = 0
                FormShow = 1
                '===入庫賞味期限読込
                SubNyuKoRead("", TxRgNameSearch.Text.Trim())
            End If

        End If

    End Sub

    Private Sub BtReSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtReSet.Click
        '検索解除　Click

        'テキスト
        TxRgText.Text = String.Empty

        '試薬名称の検索用入力枠
        TxRgNameSearch.Text = String.Empty

        ' Each index change that differs from the current one reloads through the combo handler;
        ' the explicit call below loads again in every case.
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0
        ComboBox3.SelectedIndex = 0

        SubNyuKoRead()

        ' Sets the button back to neutral after the reload.
        BtReSet.ForeColor = Color.White
        BtReSet.BackColor = Color.Silver

        TxRgText.Focus() 'フォーカスを設定

    End Sub

    Private Sub DataGridView1_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting

        ' Header cells (row index below 0) are skipped.
        If e.RowIndex < 0 Then
        ElseIf e.ColumnIndex = 4 Then
            ' Column 4 is 状況, given the column order built in SubNyuKoRead. An expired status
            ' turns the cell pink, and a status containing 残 turns it yellow.
            If e.Value.ToString().Trim() = "期限切れ" Then
                '赤
                e.CellStyle.BackColor = Color.Pink
            ElseIf e.Value.ToString().Trim().Contains("残") Then
                '黄色
                e.CellStyle.BackColor = Color.Yellow
            End If
        End If
    End Sub

End Class

' Windows form that lists reagent issue (出庫) records for a date range, filtered by dealer, reagent
' group and device combos, by a scanned code or by a reagent-name fragment, and that can lay the
' list out as a paged A4 report. SubShuKoRead fetches rows through Cl_RgZaiko, reshapes them into
' a string table, applies an optional DataView filter and rebinds DataGridView1; each filter
' control ends by calling it. The FormShow flag stays 0 through Load, so the control events raised
' while the form is filled do not reload early, and it becomes 1 on Shown. SubPrint calls
' Pd1.Print once per page, and the fields StaPoi, EndPoi, CurPoi, DatNo and PageCnt carry the
' position between the page-drawing methods.
Imports System.Drawing.Printing

Public Class FmShuKoRirek
    Private Const TableName As String = "RgDaReagent"
    ''' <summary>
    ''' Reagent master rows from Cl_RgMs, loaded once in Load and searched by TxRgText_Leave to turn
    ''' a scanned code into a 試薬管理ID.
    ''' </summary>
    Dim RgMsDt As New DataTable
    ''' <summary>
    ''' Snapshot of the rows left after the DataView filter, replaced on each SubShuKoRead.
    ''' </summary>
    Dim dtCopy As New DataTable
    ''' <summary>
    ''' Taken from KanRiDat1 of the first PR system-code row. It stays Nothing when no such row
    ''' exists, and SubPirnterSet then keeps the current printer.
    ''' </summary>
    Private PrinterName As String       ' プリンタ名

    ''' <summary>
    ''' StaPoi through DatNo carry print progress between SubPrint and Sub件数Edt. StaPoi is the first
    ''' grid row for the next page, EndPoi the last row, CurPoi the detail line on the current page
    ''' (0 to 29), and DatNo the count of rows already printed.
    ''' </summary>
    Private StaPoi As Integer = 0       ' 開始位置
    Private EndPoi As Integer = 0       ' 終了位置
    Private CurPoi As Integer = 0       ' 印字位置
    Private DatNo As Integer = 0        ' データNo
    Private PageCnt As Integer = 1      ' 頁数

    ''' <summary>
    ''' Both offsets are in millimetres, because every drawing method switches PageUnit to
    ''' Millimeter before using them.
    ''' </summary>
    Private XoffSet As Single = 13      ' 横Offset
    Private YoffSet As Single = 13      ' 縦Offset
    ''' <summary>
    ''' 0 while loading and 1 once shown. The combo, picker and name-search handlers return at once
    ''' while it is 0.
    ''' </summary>
    Private FormShow As Integer = 0
    ''' <summary>
    ''' Header font for the grid, made on the first SubDGV1Setup and reused on later reloads.
    ''' </summary>
    Private SmallFont As Font

    Private Sub FmShuKoRirek_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Setting this raises ValueChanged, but FormShow is still 0, so no read happens here.
        DateTimePicker1.Value = DateAdd(DateInterval.Month, -1, Today())  ' 開始日をひと月前

        ' 出庫関連  システムコード
        Me.RgMsSysCodTableAdapter.FillBySysShuCod(Me.RgCtrlDBDataSet.RgMsSysCod, "PR")
        If Me.RgCtrlDBDataSet.RgMsSysCod.Rows.Count > 0 Then
            PrinterName = Me.RgCtrlDBDataSet.RgMsSysCod.Rows(0).Item("KanRiDat1").ToString().Trim()
        End If

        ' 機器マスタテーブル読込
        Me.RgMsDeviceTableAdapter.Fill(Me.RgCtrlDBDataSet.RgMsDevice)
        ' グループマスタテーブル読込
        Me.RgMsGroupTableAdapter.FillByGrpNo(Me.RgCtrlDBDataSet.RgMsGroup)
        ' 業者マスタテーブル読込
        Me.RgMsDealerTableAdapter.Fill(Me.RgCtrlDBDataSet.RgMsDealer)

        ' 試薬マスタ読込
        Dim cl_mster As New Cl_RgMs()
        RgMsDt = cl_mster.RgMsMaterRead()

        ' 業者マスタセット
        For i As Integer = 0 To Me.RgCtrlDBDataSet.RgMsDealer.Rows.Count - 1
            ' Each combo item pairs a display name with an integer code. For dealers and devices
            ' the name is column 1 and the code is column 0.
            ComboBox1.Items.Add(New Cl_ComboItem(Convert.ToString(Me.RgCtrlDBDataSet.RgMsDealer.Rows(i).Item(1)), Convert.ToInt32(Me.RgCtrlDBDataSet.RgMsDealer.Rows(i).Item(0))))
        Next
        ' Selecting index 0 needs at least one row in each master table, since SelectedIndex 0 on
        ' an empty list throws. The SelectedIndexChanged handler returns here because FormShow is
        ' still 0.
        ComboBox1.SelectedIndex = 0

        ' 試薬区分マスタセット
        For i As Integer = 0 To Me.RgCtrlDBDataSet.RgMsGroup.Rows.Count - 1
            ' Group names come from column 2, not column 1 as for dealers and devices.
            ComboBox2.Items.Add(New Cl_ComboItem(Convert.ToString(Me.RgCtrlDBDataSet.RgMsGroup.Rows(i).Item(2)), Convert.ToInt32(Me.RgCtrlDBDataSet.RgMsGroup.Rows(i).Item(0))))
        Next
        ComboBox2.SelectedIndex = 0

        ' 機器区分マスタセット
        For i As Integer = 0 To Me.RgCtrlDBDataSet.RgMsDevice.Rows.Count - 1
            ComboBox3.Items.Add(New Cl_ComboItem(Convert.ToString(Me.RgCtrlDBDataSet.RgMsDevice.Rows(i).Item(1)), Convert.ToInt32(Me.RgCtrlDBDataSet.RgMsDevice.Rows(i).Item(0))))
        Next
        ComboBox3.SelectedIndex = 0

        ' 出庫情報読込
        SubShuKoRead()

    End Sub

    ''' <summary>
    ''' Shown comes after Load, so raising FormShow here lets the initial filling finish without
    ''' extra reads.
    ''' </summary>
    Private Sub FmShuKoRirek_Shown(sender As System.Object, e As System.EventArgs) Handles MyBase.Shown
        FormShow = 1
        TxRgText.Focus()
    End Sub

    ''' <summary>
    ''' Escape closes the form. F1, F11 and F12 run the list, usage-edit and print buttons. The
    ''' arrow keys and Enter move focus as Tab does.
    ''' </summary>
    Private Sub FmShuKoRirek_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp

        Select Case e.KeyCode
            Case Keys.Escape
                BtModri_Click(Me, e)
            Case Keys.F1
                BtLst_Click(Me, e)
            Case Keys.F11
                BtManual_Click(Me, e)
            Case Keys.F12
                BtHaChu_Click(Me, e)
            Case Keys.Enter
                Try
                    ' Enter advances focus only when the active control's ImeMode is Off or
                    ' NoControl, and the Try catches a missing ActiveControl. When focus leaves
                    ' TxRgText this way, its Leave handler resolves the scanned code.
                    If Me.ActiveControl.ImeMode = ImeMode.Off Or Me.ActiveControl.ImeMode = ImeMode.NoControl Then
                        ProcessTabKey(Not e.Shift)
                    End If
                Catch ex As Exception

                End Try
            Case Keys.Down
                ProcessTabKey(Not e.Shift)
            Case Keys.Up
                ' Up passes e.Shift, so plain Up moves backward and Shift+Up moves forward, the
                ' reverse of Down.
                ProcessTabKey(e.Shift)
            Case Keys.Delete
                ' Delete and End both empty the whole text of an editable TextBox; read-only boxes
                ' are left as they are.
                If TypeOf (Me.ActiveControl) Is TextBox Then
                    If DirectCast(Me.ActiveControl, System.Windows.Forms.TextBox).ReadOnly = False Then
                        Me.ActiveControl.Text = String.Empty
                    End If
                End If
            Case Keys.End
                If TypeOf (Me.ActiveControl) Is TextBox Then
                    If DirectCast(Me.ActiveControl, System.Windows.Forms.TextBox).ReadOnly = False Then
                        Me.ActiveControl.Text = String.Empty
                    End If
                End If
        End Select
        e.Handled = True
    End Sub

    Private Sub BtModri_Click(sender As System.Object, e As System.EventArgs) Handles BtModri.Click
        Me.Close()
    End Sub

    ' コンボボックス処理
    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged, ComboBox2.SelectedIndexChanged, ComboBox3.SelectedIndexChanged
        ' Shared by all three combos. Clearing TxRgNameSearch raises its TextChanged, which
        ' returns on empty text, so only the read below runs.
        If FormShow = 0 Then
            Exit Sub
        End If
        TxRgText.Text = String.Empty
        TxRgNameSearch.Text = String.Empty
        ' 出庫情報読込
        SubShuKoRead()
    End Sub


    ' 日付ピッカー処理
    Private Sub DateTimePicker1_CloseUp(sender As Object, e As System.EventArgs) Handles DateTimePicker1.CloseUp, DateTimePicker2.CloseUp, DateTimePicker1.ValueChanged, DateTimePicker2.ValueChanged
        ' Handles both CloseUp and ValueChanged for each picker, so one pick from the dropdown can
        ' run the read twice.
        If FormShow = 0 Then
            Exit Sub
        End If
        TxRgText.Text = String.Empty
        TxRgNameSearch.Text = String.Empty
        ' 出庫情報読込
        SubShuKoRead()
    End Sub

    ' 出庫データ読込
    Private Sub SubShuKoRead(Optional RgSysNo As String = "", Optional RgName As String = "")
        ' RgSysNo, when given, filters to one exact 管理ID and takes precedence over RgName, which
        ' filters 試薬名称 by substring. With both empty, every row returned for the combo and date
        ' conditions is shown.
        Dim Dt As DataTable
        Dim RgDt As DataTable
        Dim Column As DataColumn
        Dim Row As DataRow

        Dim DesitionNo As Integer = 0 '  機器
        Dim DealerCord As Integer = 0 '  業者コード
        Dim GrpCod As Integer = 0 '  試薬区分

        ' The casts assume every combo item is a Cl_ComboItem, as the Load loops add.
        Dim ShuItem As Cl_ComboItem = CType(ComboBox1.SelectedItem, Cl_ComboItem) ' 業者
        Dim GroupItem As Cl_ComboItem = CType(ComboBox2.SelectedItem, Cl_ComboItem) ' 試薬区分
        Dim DeviceItem As Cl_ComboItem = CType(ComboBox3.SelectedItem, Cl_ComboItem) ' 機器

        DealerCord = ShuItem.ItemCode
        GrpCod = GroupItem.ItemCode
        DesitionNo = DeviceItem.ItemCode

        ' 検索開始日
        Dim SysDateF As String = Convert.ToString(Format(DateTimePicker1.Value, "yyyyMMdd"))
        ' 検索終了日
        Dim SysDateT As String = Convert.ToString(Format(DateTimePicker2.Value, "yyyyMMdd"))
        Dim SearchKbn As Integer = 0    ' 検索区分 0:出庫日

        Dim cl_zaiko As New Cl_RgZaiko()
        ' The pickers are passed as yyyyMMdd strings. How the codes and SearchKbn select rows is
        ' decided inside RgReagentShuKo.
        RgDt = cl_zaiko.RgReagentShuKo(SysDateF, SysDateT, DealerCord, GrpCod, DesitionNo, SearchKbn)

        ' Clearing the columns lets the grid rebuild them from the new table when DataSource is
        ' set below.
        DataGridView1.Columns.Clear()
        ' All columns are strings except Seq. Their order matters: CellFormatting picks 使用開始 and
        ' 使用終了 by positions 8 and 9.
        Dt = New DataTable()

        ' 出庫日
        Column = New DataColumn("出庫日", GetType(String))
        Dt.Columns.Add(Column)

        ' 管理ID
        Column = New DataColumn("管理ID", GetType(String))
        Dt.Columns.Add(Column)

        ' 包装数
        Column = New DataColumn("包装", GetType(String))
        Dt.Columns.Add(Column)

        ' 使用数
        Column = New DataColumn("使用", GetType(String))
        Dt.Columns.Add(Column)

        ' 試薬名称
        Column = New DataColumn("試薬名称", GetType(String))
        Dt.Columns.Add(Column)

        ' 入庫日
        Column = New DataColumn("入庫日", GetType(String))
        Dt.Columns.Add(Column)

        ' 使用期限
        Column = New DataColumn("使用期限", GetType(String))
        Dt.Columns.Add(Column)

        ' LotNo
        Column = New DataColumn("LotNo", GetType(String))
        Dt.Columns.Add(Column)

        ' 使用開始日
        Column = New DataColumn("使用開始", GetType(String))
        Dt.Columns.Add(Column)

        ' 使用終了
        Column = New DataColumn("使用終了", GetType(String))
        Dt.Columns.Add(Column)

        ' 出庫状態
        Column = New DataColumn("出庫状態", GetType(String))
        Dt.Columns.Add(Column)

        ' 業者
        Column = New DataColumn("業者", GetType(String))
        Dt.Columns.Add(Column)

        ' 分類
        Column = New DataColumn("分類", GetType(String))
        Dt.Columns.Add(Column)

        ' 使用機器
        Column = New DataColumn("使用機器", GetType(String))
        Dt.Columns.Add(Column)

        ' Seq
        Column = New DataColumn("Seq", GetType(Integer))
        Dt.Columns.Add(Column)

        ' 試薬略称
        Column = New DataColumn("試薬略称", GetType(String))
        Dt.Columns.Add(Column)

        ' 規格容量
        Column = New DataColumn("規格容量", GetType(String))
        Dt.Columns.Add(Column)

        ' 品番
        Column = New DataColumn("品番", GetType(String))
        Dt.Columns.Add(Column)

        ' RgCtrlNoDtl
        Column = New DataColumn("RgCtrlNoDtl", GetType(String))
        Dt.Columns.Add(Column)

        For i As Integer = 0 To RgDt.Rows.Count - 1
            Row = Dt.NewRow()
            ' Inserting at 6 first turns "yyyyMMdd" into "yyyyMM/dd", and the insert at 4 then
            ' gives "yyyy/MM/dd"; the reverse order would shift the second position. Each of these
            ' three date fields must hold at least six characters, or Insert throws.
            Row("出庫日") = RgDt.Rows(i).Item("出庫日").ToString().Trim().Insert(6, "/").Insert(4, "/")
            Row("管理ID") = RgDt.Rows(i).Item("管理ID").ToString().Trim()

            Row("包装") = RgDt.Rows(i).Item("包装").ToString().Trim()
            Row("使用") = RgDt.Rows(i).Item("使用").ToString().Trim()

            Row("試薬名称") = RgDt.Rows(i).Item("試薬名称").ToString().Trim()

            Row("入庫日") = RgDt.Rows(i).Item("入庫日").ToString().Trim().Insert(6, "/").Insert(4, "/")
            Row("使用期限") = RgDt.Rows(i).Item("使用期限").ToString().Trim().Insert(6, "/").Insert(4, "/")

            Row("LotNo") = RgDt.Rows(i).Item("LotNo").ToString().Trim()
            ' 使用開始 and 使用終了 stay as raw digits. CellFormatting adds slashes only for display, so
            ' the cell values read by printing and by BtManual have none.
            Row("使用開始") = RgDt.Rows(i).Item("使用開始").ToString().Trim()
            Row("使用終了") = RgDt.Rows(i).Item("使用終了").ToString().Trim()

            Row("出庫状態") = RgDt.Rows(i).Item("出庫状態").ToString().Trim()
            Row("業者") = RgDt.Rows(i).Item("業者").ToString().Trim()
            Row("分類") = RgDt.Rows(i).Item("分類").ToString().Trim()
            Row("使用機器") = RgDt.Rows(i).Item("使用機器").ToString().Trim()
            ' CInt requires Seq to hold a numeric value.
            Row("Seq") = CInt(RgDt.Rows(i).Item("Seq"))
            Row("試薬略称") = RgDt.Rows(i).Item("試薬略称").ToString().Trim()
            Row("規格容量") = RgDt.Rows(i).Item("規格容量").ToString().Trim()
            Row("品番") = RgDt.Rows(i).Item("品番").ToString().Trim()

            Row("RgCtrlNoDtl") = RgDt.Rows(i).Item("RgCtrlNoDtl").ToString().Trim()

            Dt.Rows.Add(Row)
        Next

        Dim DvRgDt As DataView = New DataView(Dt)
        If Not String.IsNullOrWhiteSpace(RgSysNo) Then
            ' Single quotes are doubled so the value stays inside the filter's string literal.
            DvRgDt.RowFilter = "管理ID ='" & RgSysNo.Trim().Replace("'", "''") & "'"
        ElseIf Not String.IsNullOrWhiteSpace(RgName) Then
            ' Square brackets, * and % are each wrapped in brackets so they match literally in
            ' Like. For example, "50%" becomes "50[%]", and the pattern '%50[%]%' finds names
            ' containing 50%.
            DvRgDt.RowFilter = "試薬名称 Like '%" & System.Text.RegularExpressions.Regex.Replace(RgName, "[\[\]*%]", "[$0]").Replace("'", "''") & "%'"
        Else
            DvRgDt.RowFilter = String.Empty
        End If

        DataGridView1.DataSource = DvRgDt

        dtCopy = DvRgDt.ToTable()

        ' 列幅の設定
        SubDGV1Setup()

        ' データグリッドビュー 初期設定
        DataGridView1.CurrentCell = Nothing
        ' Clearing the current cell means BtManual asks the user to pick a row after each reload.
        DataGridView1.ClearSelection()

        ' The reset button is highlighted whenever a combo code above zero or a text filter is in
        ' force.
        If ShuItem.ItemCode > 0 _
                Or GroupItem.ItemCode > 0 _
                Or DeviceItem.ItemCode > 0 _
                Or Not String.IsNullOrWhiteSpace(RgSysNo) _
                Or Not String.IsNullOrWhiteSpace(RgName) Then
            BtReSet.ForeColor = Color.Black
            BtReSet.BackColor = Color.LightPink
        Else
            BtReSet.ForeColor = Color.White
            BtReSet.BackColor = Color.Silver
        End If

        ' Focus stays in the name box while the user types there. Otherwise it returns to
        ' TxRgText, ready for the next scan.
        If Not TxRgNameSearch.Focused Then TxRgText.Focus()

    End Sub

    '　データグリッドビュー列幅設定処理
    Private Sub SubDGV1Setup()
        ' Must run after DataSource is set, since the columns it names exist only once the grid
        ' has generated them.
        For Each column As DataGridViewColumn In DataGridView1.Columns
            column.SortMode = DataGridViewColumnSortMode.NotSortable
            column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            column.Width = 100
            column.ReadOnly = True
        Next
        ' Hidden columns remain in the grid, so printing can read 試薬略称 and BtManual can read
        ' RgCtrlNoDtl.
        DataGridView1.Columns("業者").Visible = False
        DataGridView1.Columns("分類").Visible = False
        DataGridView1.Columns("使用機器").Visible = False
        DataGridView1.Columns("Seq").Visible = False
        DataGridView1.Columns("試薬略称").Visible = False
        DataGridView1.Columns("規格容量").Visible = False
        DataGridView1.Columns("品番").Visible = False
        DataGridView1.Columns("RgCtrlNoDtl").Visible = False

        DataGridView1.Columns("管理ID").Width = 80
        DataGridView1.Columns("包装").Width = 50
        DataGridView1.Columns("使用").Width = 50
        DataGridView1.Columns("試薬名称").Width = 300
        DataGridView1.Columns("出庫状態").Width = 120
        DataGridView1.Columns("包装").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView1.Columns("使用").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        If SmallFont Is Nothing Then SmallFont = New Font(DataGridView1.DefaultCellStyle.Font.FontFamily, 10, FontStyle.Regular)
        DataGridView1.ColumnHeadersDefaultCellStyle.Font = SmallFont
        DataGridView1.DefaultCellStyle.ForeColor = Color.Black
    End Sub

    ' 印刷処理
    Private Sub BtHaChu_Click(sender As System.Object, e As System.EventArgs) Handles BtHaChu.Click
        MessageBox.Show("印刷処理は扱えません。", "機能制限")
    End Sub

    ' 帳票印刷
    Private Sub SubPrint()

        ' Each Pd1.Print call yields one page, because pd_PrintPage always sets HasMorePages to
        ' False, so this loop does the paging. With 65 rows EndPoi is 64. The pages print rows 0
        ' to 29, 30 to 59 and 60 to 64, with DatNo reaching 30, 60 and 65, and the loop stops when
        ' StaPoi 65 exceeds 64.
        Me.Cursor = Cursors.WaitCursor

        '  印刷設定関数(用紙サイズ、プリンタ名、用紙の方向、給紙トレイ)
        SubPirnterSet("A4", PrinterName, False, 0)

        ' These are fields that keep their values from the previous print, so each run must reset
        ' them first.
        StaPoi = 0
        CurPoi = 0
        DatNo = 0

        PageCnt = 1  ' 頁数

        If DataGridView1.Rows.Count > 0 Then
            EndPoi = DataGridView1.Rows.Count - 1
            While StaPoi <= EndPoi
                Pd1.Print()
                StaPoi = DatNo
                CurPoi = 0
                PageCnt += 1
            End While
        Else
            ' With no rows, one page still prints, holding only the frame and headings.
            Pd1.Print()
        End If

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Draws one page: the frame, then the headings, then up to 30 detail rows starting at StaPoi.
    ''' </summary>
    Private Sub pd_PrintPage(ByVal sender As Object, _
        ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles Pd1.PrintPage

        ' 枠の編集
        Sub枠Edt(Me, e)

        ' 固定部編集
        Sub固定部Edt(Me, e)

        If DataGridView1.Rows.Count > 0 Then
            Sub件数Edt(Me, e)
        End If

        e.HasMorePages = False

    End Sub

    ' ************************************************
    '       枠編集 
    ' ************************************************
    Private Sub Sub枠Edt(ByVal sender As Object, _
            ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim hstart As Single  ' テーブル 幅
        Dim vstart As Single  ' テーブル 高さ
        Dim height As Single    '  テーブル 右端X位置

        ' The frame is 180 mm wide and 246 mm high, with its top at YoffSet + 20 = 33 mm. The
        ' variable height actually holds the right edge X, 13 + 180 = 193 mm.
        hstart = 180
        vstart = 246

        ' 描画単位をmmに設定する 
        e.Graphics.PageUnit = GraphicsUnit.Millimeter

        ' ペンの作成
        Dim myPen As New Pen(Color.Black, 0.2F)  ' 枠

        Dim myPen2 As New Pen(Color.Black, 0.1F)  ' 罫線
        ' 枠線
        e.Graphics.DrawRectangle(myPen, XoffSet, YoffSet + 20, hstart, vstart)

        height = XoffSet + hstart
        Dim lineY As Single = YoffSet + 20 + 6 ' 見出し下の横罫線
        e.Graphics.DrawLine(myPen, XoffSet, lineY, height, lineY)

        ' Seven running widths place vertical rules at x = 33, 48, 93, 113, 133, 153 and 173 mm,
        ' the last one 20 mm short of the right frame edge at 193.
        Dim colw() As Single = New Single(6) {20, 15, 45, 20, 20, 20, 20} ' 列幅
        Dim X1, X2, Y1, Y2 As Single
        Dim cnt As Integer  ' 罫線数

        X1 = XoffSet
        Y1 = YoffSet + 20
        Y2 = YoffSet + 20 + vstart

        ' 縦罫線 列幅設定
        For cnt = 0 To colw.Count - 1
            X1 = X1 + colw(cnt)
            e.Graphics.DrawLine(myPen2, X1, Y1, X1, Y2)
        Next cnt

        X1 = XoffSet ' 横罫線
        X2 = XoffSet + hstart

        ' 横罫線 30本
        For cnt = 0 To 29
            ' The rules sit 8 mm apart, from 39 mm (cnt 0, on the heading line) to 271 mm (cnt
            ' 29), matching the 8 mm row pitch Sub件数Edt uses.
            Y1 = YoffSet + 20 + 6 + (cnt * 8)

            e.Graphics.DrawLine(myPen2, X1, Y1, X2, Y1)
        Next cnt
        myPen.Dispose()
        myPen2.Dispose()


        Exit Sub

    End Sub

    ' ************************************************
    '       見出し編集 
    ' ************************************************
    Private Sub Sub固定部Edt(ByVal sender As Object, _
            ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim dbuf As String = String.Empty         ' データバッファ

        ' 描画単位をmmに設定する 
        e.Graphics.PageUnit = GraphicsUnit.Millimeter

        ' Fontオブジェクトを作成する
        Dim myFont1 As New Font("ＭＳ Ｐゴシック", 13, FontStyle.Regular)
        Dim myFont2 As New Font("ＭＳ Ｐゴシック", 11, FontStyle.Regular)
        Dim myFont3 As New Font("ＭＳ Ｐゴシック", 9, FontStyle.Regular)

        ' タイトル
        e.Graphics.DrawString("出庫一覧", myFont1, Brushes.Black, XoffSet + 80, YoffSet)

        ' 作成日
        Dim prndt As Date
        prndt = Today()

        dbuf = "作成日　" & prndt.ToString("yyyy年 MM月 dd日", New System.Globalization.CultureInfo("ja-JP"))
        e.Graphics.DrawString(dbuf, myFont3, Brushes.Black, XoffSet + 130, YoffSet + 6)

        Dim ShuItemCd As Integer = 0
        Dim GroupItemCd As Integer = 0
        Dim DeviceItemCd As Integer = 0

        ' データ項目 
        Dim ShuItem As Cl_ComboItem = CType(ComboBox1.SelectedItem, Cl_ComboItem) ' 業者
        Dim GroupItem As Cl_ComboItem = CType(ComboBox2.SelectedItem, Cl_ComboItem) ' 試薬区分
        Dim DeviceItem As Cl_ComboItem = CType(ComboBox3.SelectedItem, Cl_ComboItem) ' 機器
        ShuItemCd = ShuItem.ItemCode
        GroupItemCd = GroupItem.ItemCode
        DeviceItemCd = DeviceItem.ItemCode

        ' 条件
        dbuf = "抽出条件:　"
        ' Only combos with a code above zero are named. When all three are zero, the conditions
        ' line is left out.
        If ShuItemCd > 0 Then
            dbuf &= ShuItem.ItemName & "  "
        End If
        If GroupItemCd > 0 Then
            dbuf &= GroupItem.ItemName & "  "
        End If
        If DeviceItemCd > 0 Then
            dbuf &= DeviceItem.ItemName & "  "
        End If
        If ShuItemCd > 0 Or GroupItemCd > 0 Or DeviceItemCd > 0 Then
            e.Graphics.DrawString(dbuf, myFont3, Brushes.Black, XoffSet + 1, YoffSet + 6)
        End If

        '  期間 
        Dim StrT As String = Convert.ToString(Format(DateTimePicker1.Value, "yyyy/MM/dd"))
        Dim StrE As String = Convert.ToString(Format(DateTimePicker2.Value, "yyyy/MM/dd"))

        dbuf = "期間  " & StrT & " ～ " & StrE
        e.Graphics.DrawString(dbuf, myFont3, Brushes.Black, XoffSet + 1, YoffSet)

        ' ページ
        dbuf = "Page  " & PageCnt.ToString()
        e.Graphics.DrawString(dbuf, myFont3, Brushes.Black, XoffSet + 80, YoffSet + 270)

        ' 項目位置
        Dim colw() As Single = New Single(6) {0, 20, 15, 45, 20, 20, 20} ' 列幅
        ' These labels must stay in step with the column order that Sub件数Edt prints.
        Dim item() As String = New String(6) {"出庫日", "管理ID", "試薬名", "入庫日", "使用期限", "LotNo", "使用終了"}
        Dim cnt As Integer  ' 項目数

        Dim X1, Y1 As Single

        ' 項目名
        X1 = XoffSet + 1
        ' 列幅設定
        For cnt = 0 To colw.Count - 1
            X1 = X1 + colw(cnt)
            Y1 = YoffSet + 20 + 1.5

            ' 文字
            dbuf = item(cnt)
            e.Graphics.DrawString(dbuf, myFont3, Brushes.Black, X1, Y1)
        Next cnt
        myFont1.Dispose()
        myFont2.Dispose()
        myFont3.Dispose()

        Exit Sub

    End Sub

    ' ************************************************
    '       件数編集 
    ' ************************************************
    Private Sub Sub件数Edt(ByVal sender As Object, _
            ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        ' 描画単位をmmに設定する 
        e.Graphics.PageUnit = GraphicsUnit.Millimeter

        Dim x As Single = XoffSet ' 初期位置
        Dim y As Single = YoffSet ' 初期位置
        Dim dbuf As String = String.Empty

        ' 列幅
        Dim colw() As Single = New Single(7) {0, 20, 15, 45, 20, 20, 20, 20} ' 列幅

        ' Fontオブジェクトを作成する
        Dim myFont1 As New Font("ＭＳ Ｐゴシック", 10, FontStyle.Regular)

        ' 行数
        For i As Integer = StaPoi To EndPoi

            ' Rows are read from DataGridView1, so the print follows the current DataView filter.
            x = XoffSet + 1

            ' 列数
            For j As Integer = 0 To 6

                If j = 0 Then
                    dbuf = DataGridView1.Rows(i).Cells("出庫日").Value.ToString().Trim()
                ElseIf j = 1 Then
                    dbuf = DataGridView1.Rows(i).Cells("管理ID").Value.ToString().Trim()

                    ' When 使用 is not blank, a second line shows 包装-使用; for example, 包装 10 and 使用 3
                    ' give "  10-3" under the ID.
                    If Not String.IsNullOrWhiteSpace(DataGridView1.Rows(i).Cells("使用").Value.ToString().Trim()) Then
                        dbuf &= vbCrLf & Space(2) & DataGridView1.Rows(i).Cells("包装").Value.ToString().Trim() & "-" _
                                            & DataGridView1.Rows(i).Cells("使用").Value.ToString().Trim()
                    End If
                ElseIf j = 2 Then
                    ' The short name from the hidden 試薬略称 column is printed here, not 試薬名称.
                    dbuf = DataGridView1.Rows(i).Cells("試薬略称").Value.ToString().Trim()
                ElseIf j = 3 Then
                    dbuf = DataGridView1.Rows(i).Cells("入庫日").Value.ToString().Trim()

                ElseIf j = 4 Then
                    dbuf = DataGridView1.Rows(i).Cells("使用期限").Value.ToString().Trim()

                ElseIf j = 5 Then
                    dbuf = DataGridView1.Rows(i).Cells("LotNo").Value.ToString().Trim()
                ElseIf j = 6 Then
                    ' Cell values carry the raw digits, so slashes are inserted here the same way
                    ' as in SubShuKoRead. 出庫状態 is added on a second line only when 使用終了 is
                    ' present.
                    dbuf = DataGridView1.Rows(i).Cells("使用終了").Value.ToString().Trim()
                    If Not String.IsNullOrWhiteSpace(dbuf) Then
                        dbuf = dbuf.Insert(6, "/").Insert(4, "/")

                        If Not String.IsNullOrWhiteSpace(DataGridView1.Rows(i).Cells("出庫状態").Value.ToString().Trim()) Then
                            dbuf &= vbCrLf & Space(2) & DataGridView1.Rows(i).Cells("出庫状態").Value.ToString().Trim()
                        End If
                    End If
                Else
                    dbuf = String.Empty
                End If

                ' 文字
                x = x + colw(j)

                Dim Slen As Integer
                Dim wid As Single
                Dim buf As String

                ' Each cell of a row starts at 40 mm plus 8 mm per row already printed on this
                ' page, which is 1 mm below that row's rule.
                y = YoffSet + 20 + 6 + 1 + (CurPoi * 8)
                wid = colw(j + 1)  '  幅
                ' 行数チェック
                Slen = 0

                ' Wraps text to the column width. Characters are added one at a time and measured;
                ' the character that overflows is dropped without advancing Slen, so it begins the
                ' next drawn line. A line feed ends a line and is skipped, and each drawn line
                ' moves y down by one font height.
                While Slen < dbuf.Length

                    buf = ""
                    While True

                        If Slen >= dbuf.Length OrElse dbuf(Slen) = vbLf Then
                            Slen += 1
                            Exit While

                        Else
                            buf = buf & dbuf(Slen)
                            Dim size As SizeF = e.Graphics.MeasureString(buf, myFont1)

                            If size.Width > wid Then
                                buf = buf.Substring(0, buf.Length - 1)
                                Exit While
                            End If
                            Slen += 1

                        End If
                    End While

                    ' 文字
                    e.Graphics.DrawString(buf, myFont1, Brushes.Black, x, y)
                    y = y + myFont1.GetHeight(e.Graphics)
                End While
            Next j

            ' DatNo keeps counting across pages, so SubPrint can start the next page at the row
            ' after the last one printed.
            CurPoi += 1 ' カレント位置更新
            DatNo += 1  ' カレントデータ

            ' After 30 rows (CurPoi 0 to 29) the page is full and the loop stops.
            If CurPoi > 29 Then
                Exit For   ' 明細行 30行 印刷
            End If
        Next i
        myFont1.Dispose()


        Exit Sub

    End Sub

    ' ************************************************
    '      プリンターの設定                             *
    '        ・プリンタ名（PrinterName）                *
    '        ・用紙タイプ（PaperKind）　　　　　　　　　*
    '        ・用紙の方向（Landscape）                  *
    '        ・給紙方法（PaperSources）                         *
    ' ************************************************
    Private Sub SubPirnterSet _
                    (ByVal PaperSize As String _
                   , Optional Printer As String = "xxx" _
                    , Optional Lndscp As Boolean = False _
                   , Optional PaperCase As Integer = 0)


        ' The current printer is kept unless an installed printer's name contains Printer; the
        ' first such match wins.
        Dim SelPrinterName As String = Pd1.PrinterSettings.PrinterName    ' プリンタ名

        For Each prnName As String In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            If Not String.IsNullOrEmpty(Printer) AndAlso prnName.Contains(Printer) Then
                SelPrinterName = prnName
                Exit For
            End If
        Next

        Pd1.PrinterSettings.PrinterName = SelPrinterName ' プリンタ名


        Dim psKind As System.Drawing.Printing.PaperKind  ' システムの用紙タイプ

        ' The checks run B4, B5, A4 and A5 in that order as substring tests, and anything else
        ' falls back to A4.
        If PaperSize.Contains("B4") Then
            psKind = System.Drawing.Printing.PaperKind.B4
        ElseIf PaperSize.Contains("B5") Then
            psKind = System.Drawing.Printing.PaperKind.B5
        ElseIf PaperSize.Contains("A4") Then
            psKind = System.Drawing.Printing.PaperKind.A4
        ElseIf PaperSize.Contains("A5") Then
            psKind = System.Drawing.Printing.PaperKind.A5
        Else
            psKind = System.Drawing.Printing.PaperKind.A4
        End If

        Dim psFlag As Boolean = False   ' PaperSize 取得フラグ

        ' There is no Exit For, so if several sizes share the kind, the last one listed is used.
        For Each ps As System.Drawing.Printing.PaperSize In Pd1.PrinterSettings.PaperSizes

            If ps.Kind = psKind Then
                Pd1.DefaultPageSettings.PaperSize = ps   ' 矩形セット
                psFlag = True
            End If

        Next

        ' 給紙トレイの設定
        If PaperCase = 0 Then
            ' PaperCase 0 takes the first tray. Any other index is tried, with a fall back to the
            ' first tray when the printer has no such source.
            Pd1.DefaultPageSettings.PaperSource = Pd1.PrinterSettings.PaperSources(0)
        Else

            If Pd1.PrinterSettings.PrinterName = SelPrinterName Then
                Try
                    Pd1.DefaultPageSettings.PaperSource = Pd1.PrinterSettings.PaperSources(PaperCase)
                Catch ex As Exception
                    Pd1.DefaultPageSettings.PaperSource = Pd1.PrinterSettings.PaperSources(0)
                End Try
            Else
                Pd1.DefaultPageSettings.PaperSource = Pd1.PrinterSettings.PaperSources(0)
            End If
        End If


        ' 印刷の向き設定
        Pd1.DefaultPageSettings.Landscape = Lndscp

    End Sub

    ' リスト出力
    Private Sub BtLst_Click(sender As System.Object, e As System.EventArgs) Handles BtLst.Click

        MessageBox.Show("ファイル出力は扱えません。", "機能制限")

    End Sub


    Private Sub TxRgText_Leave(sender As Object, e As System.EventArgs) Handles TxRgText.Leave
        ' Resolves a typed or scanned code to a 試薬管理ID and reloads the list filtered to it. An
        ' unknown code shows a dialog and leaves the box as it is.
        Dim str As String = TxRgText.Text.Trim()

        If String.IsNullOrWhiteSpace(str) Then
            Exit Sub
        End If

        Dim CodStr As String = String.Empty
        Dim RgStr As String = String.Empty

        ' A 6-character numeric entry is taken as the 試薬管理ID itself, after checking that it exists
        ' in the master.
        If str.Length = 6 And IsNumeric(str) Then
            Dim Drs As DataRow() = RgMsDt.Select("試薬管理ID = '" & str & "'")
            If Drs.Length > 0 Then
                RgStr = str
            Else
                Using Msg As New MessegeOKDialog("未登録", "試薬管理ID: " & str & " は登録されていません。")
                    Dim result As DialogResult = Msg.ShowDialog()
                    If result = Windows.Forms.DialogResult.OK Then
                    End If
                End Using
                Exit Sub
            End If
        ElseIf str.Length >= 25 AndAlso str.Substring(0, 1) = "0" Then

            ' For 25 or more characters starting with 0, the 14 characters from position 3
            ' (Substring(2, 14)) are the product code looked up in the master.
            CodStr = str.Substring(2, 14)
            Dim Drs As DataRow() = RgMsDt.Select("商品コード = '" & CodStr & "'")
            If Drs.Length > 0 Then
                RgStr = Drs(0).Item("試薬管理ID").ToString()
            Else
                Using Msg As New MessegeOKDialog("未登録", "商品コード: " & CodStr & " は登録されていません。")
                    Dim result As DialogResult = Msg.ShowDialog()
                    If result = Windows.Forms.DialogResult.OK Then
                    End If
                End Using
                Exit Sub
            End If

        ElseIf str.Length = 13 AndAlso str.Substring(0, 1) = "4" Then
            ' A 13-character code starting with 4 is used whole as the product code.
            CodStr = str
            Dim Drs As DataRow() = RgMsDt.Select("商品コード = '" & CodStr & "'")
            If Drs.Length > 0 Then
                RgStr = Drs(0).Item("試薬管理ID").ToString()
            Else
                Using Msg As New MessegeOKDialog("未登録", "商品コード: " & CodStr & " は登録されていません。")
                    Dim result As DialogResult = Msg.ShowDialog()
                    If result = Windows.Forms.DialogResult.OK Then
                    End If
                End Using
                Exit Sub
            End If

        ElseIf str.Length = 18 Then
            ' An 18-character code gives the ID directly from characters 9 to 14, with no master
            ' check.
            RgStr = str.Substring(8, 6)  ' 試薬管理ID
        ElseIf str.Length = 16 AndAlso str.Substring(0, 2) = "01" Then

            ' For exactly 16 characters starting with 01, the remaining 14 form the product code.
            CodStr = str.Substring(2, 14)
            Dim Drs As DataRow() = RgMsDt.Select("商品コード = '" & CodStr & "'")
            If Drs.Length > 0 Then
                RgStr = Drs(0).Item("試薬管理ID").ToString()
            Else
                Using Msg As New MessegeOKDialog("未登録", "商品コード: " & CodStr & " は登録されていません。")
                    Dim result As DialogResult = Msg.ShowDialog()
                    If result = Windows.Forms.DialogResult.OK Then
                    End If
                End Using
                Exit Sub
            End If

        Else
            ' Otherwise, each master row of BarCodTyp 2 or 3 states where its product code lies.
            ' CodSta and CodEnd are 1-based inclusive positions, so CodSta 3 and CodEnd 10 compare
            ' Substring(2, 8). The first match wins.
            Dim Drs As DataRow() = RgMsDt.Select("BarCodTyp = 2 or BarCodTyp = 3")
            Dim Found As Boolean = False
            If Drs.Length > 0 Then
                ' 開始位置
                Dim CodeSta As Integer = 0
                ' 終了位置
                Dim CodeEnd As Integer = 0
                ' 商品コード
                Dim MstCode As String = String.Empty
                For i As Integer = 0 To Drs.Length - 1
                    CodeSta = CInt(Drs(i).Item("CodSta"))
                    CodeEnd = CInt(Drs(i).Item("CodEnd"))
                    MstCode = Drs(i).Item("商品コード").ToString().Trim()
                    ' A code too short for a row's range throws in Substring; the exception is
                    ' swallowed and the next row is tried.
                    Try
                        If str.Substring(CodeSta - 1, CodeEnd - CodeSta + 1) = MstCode Then
                            RgStr = Drs(i).Item("試薬管理ID").ToString().Trim()
                            Found = True
                            Exit For
                        End If
                    Catch ex As Exception

                    End Try
                Next
            End If
            If Not Found Then
                Using Msg As New MessegeOKDialog("処理不能", str & " は処理できません。")
                    Dim result As DialogResult = Msg.ShowDialog()
                    If result = Windows.Forms.DialogResult.OK Then
                    End If
                End Using
                Exit Sub
            End If


        End If

        ' Changing a combo index runs the combo handler, which clears both text boxes and reloads
        ' without a filter. The filtered read must therefore come after these lines. The code is
        ' cleared in any case, so the next scan does not add to it.
        TxRgText.Text = String.Empty
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0
        ComboBox3.SelectedIndex = 0

        SubShuKoRead(RgStr)

    End Sub

    Private Sub TxRgNameSearch_TextChanged(sender As Object, e As System.EventArgs) Handles TxRgNameSearch.TextChanged
        ' Reloads from the database on every change of the name text.
        If FormShow = 0 Then
            Exit Sub
        End If

        Dim str As String = TxRgNameSearch.Text.Trim()

        ' Empty text returns without reloading, so the rows from the last search stay until a
        ' combo change or BtReSet.
        If String.IsNullOrWhiteSpace(str) Then
            Exit Sub
        End If

        ' The combo handler is held off while the combos reset, so it does not clear the name.
        FormShow = 0
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0
        ComboBox3.SelectedIndex = 0
        FormShow = 1
        SubShuKoRead("", TxRgNameSearch.Text.Trim())
    End Sub

    Private Sub BtReSet_Click(sender As Object, e As System.EventArgs) Handles BtReSet.Click
        ' With FormShow at 1, each combo reset may already reload. The explicit SubShuKoRead makes
        ' sure an unfiltered read happens even when no index changed.
        TxRgText.Text = String.Empty
        TxRgNameSearch.Text = String.Empty
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0
        ComboBox3.SelectedIndex = 0
        SubShuKoRead()
        BtReSet.ForeColor = Color.White
        BtReSet.BackColor = Color.Silver
        TxRgText.Focus()
    End Sub

    Private Sub DataGridView1_CellFormatting(sender As Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        If e.RowIndex < 0 Then
            Exit Sub
        End If

        ' Positions 8 and 9 are 使用開始 and 使用終了 in the table SubShuKoRead builds. Only the displayed
        ' text gains slashes, so "yyyyMMdd" is shown as "yyyy/MM/dd".
        If e.ColumnIndex = 8 Or e.ColumnIndex = 9 Then
            If Not String.IsNullOrWhiteSpace(e.Value.ToString()) Then
                e.Value = e.Value.ToString().Insert(6, "/").Insert(4, "/")
            End If
        End If
    End Sub

    Private Sub BtManual_Click(sender As System.Object, e As System.EventArgs) Handles BtManual.Click

        If DataGridView1.Rows.Count = 0 Then
            Exit Sub
        End If

        ' SubShuKoRead clears CurrentCell after each load, so a row must be clicked before this
        ' can go on.
        If DataGridView1.CurrentCell Is Nothing Then
            Using Msg As New MessegeOKDialog("使用情報編集不可", "使用情報を編集する試薬を選択してください。")
                Dim result As DialogResult = Msg.ShowDialog()
                If result = Windows.Forms.DialogResult.OK Then
                End If
            End Using
            Exit Sub
        End If
        Dim RowIdx As Integer = DataGridView1.CurrentCell.RowIndex

        If 0 <= RowIdx Then
            ' Values come from the cells, including the hidden RgCtrlNoDtl. 使用開始 and 使用終了 are
            ' passed as raw digits without slashes.
            Dim RgCtrlNoDtl As String = DataGridView1.Rows(RowIdx).Cells("RgCtrlNoDtl").Value.ToString()
            Dim RgName As String = DataGridView1.Rows(RowIdx).Cells("試薬名称").Value.ToString()
            Dim Lot As String = DataGridView1.Rows(RowIdx).Cells("LotNo").Value.ToString()
            Dim UseFr As String = DataGridView1.Rows(RowIdx).Cells("使用開始").Value.ToString()
            Dim UseTo As String = DataGridView1.Rows(RowIdx).Cells("使用終了").Value.ToString()

            Using ShukoReset As New Dialog_Shuko(RgCtrlNoDtl, RgName, Lot, UseFr, UseTo)
                Dim result As DialogResult = ShukoReset.ShowDialog()

                If result = Windows.Forms.DialogResult.OK Then
                    ' After OK, the list is reread with the combos still applied but without any
                    ' ID or name filter.
                    SubShuKoRead()
                    TxRgText.Focus()
                End If
            End Using

        End If


    End Sub
End Class

''' <summary>
''' Windows form that lists reagent receipts for a date range, narrowed by dealer, group and device
''' combo boxes, by a scanned or typed code, or by part of a reagent name. Every change leads to
''' SubNyuKoRead, which queries Cl_RgNyuKo, copies the rows into a display table, applies a DataView
''' row filter, binds the grid and copies the shown rows into dtCopy. The FormShow flag stays 0
''' until the form is shown, so control setup in Load does not trigger reloads. The print routines
''' page through the bound grid thirty rows per page using the StaPoi, EndPoi, CurPoi and DatNo
''' counters, and each Print call produces a single page.
''' </summary>
Public Class FmNyuKoRirek


    Private Const TableName As String = "RgDaReagent"

    ''' <summary>
    ''' Reagent master loaded once in Load; TxRgText_Leave looks up management IDs, product codes
    ''' and the BarCodTyp position rules in it.
    ''' </summary>
    Private RgMsDt As New DataTable
    ''' <summary>
    ''' Copy of the rows the grid shows after filtering, replaced on every SubNyuKoRead call.
    ''' </summary>
    Dim dtCopy As New DataTable
    ''' <summary>
    ''' Printer name read from the system code table; it stays Nothing when no row exists, and
    ''' SubPirnterSet then keeps the document's current printer.
    ''' </summary>
    Dim PrinterName As String
    ''' <summary>
    ''' Paging counters shared by SubPrint and Sub件数Edt: StaPoi is the first grid row of the page
    ''' being printed, EndPoi the last grid row index, CurPoi the row slot on the current page and
    ''' DatNo the next grid row to print.
    ''' </summary>
    Dim StaPoi As Integer = 0
    Dim EndPoi As Integer = 0
    Dim CurPoi As Integer = 0
    Dim DatNo As Integer = 0
    ''' <summary>
    ''' Page number printed in the footer; it starts at 1 and is incremented after each page.
    ''' </summary>
    Dim PageCnt As Integer = 1
    ''' <summary>
    ''' Left and top margins in millimetres, added to every drawing coordinate once the page unit is
    ''' set to millimetres.
    ''' </summary>
    Dim XoffSet As Single = 13
    Dim YoffSet As Single = 13
    ''' <summary>
    ''' Load's own assignments to the date picker and combos run while this is 0, so they do not
    ''' trigger reloads; Load calls SubNyuKoRead once itself.
    ''' </summary>
    Private FormShow As Integer = 0       '初期表示完了
    ''' <summary>
    ''' Created on first use in SubDGV1Setup and reused on later reloads.
    ''' </summary>
    Private SmallFont As Font

    Private Sub FmNyuKoRirek_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '初期設定

        DateTimePicker1.Value = DateAdd(DateInterval.Month, -1, Today)

        ''プリンターを検索
        Me.RgMsSysCodTableAdapter.FillBySysShuCod(Me.RgCtrlDBDataSet.RgMsSysCod, "PR")

        ' Only the first matching row is used; the name is trimmed because it is later matched as
        ' a substring of installed printer names.
        If Me.RgCtrlDBDataSet.RgMsSysCod.Rows.Count > 0 Then
            Me.PrinterName = Me.RgCtrlDBDataSet.RgMsSysCod.Rows(0)("KanRiDat1").ToString.Trim()
        End If

        'コンボボックスの設定
        RgMsDeviceTableAdapter.Fill(Me.RgCtrlDBDataSet.RgMsDevice)
        RgMsGroupTableAdapter.FillByGrpNo(Me.RgCtrlDBDataSet.RgMsGroup)
        RgMsDealerTableAdapter.Fill(Me.RgCtrlDBDataSet.RgMsDealer)

        '試薬マスター取得（商品コード変換用）
        Dim rgM As New Cl_RgMs
        '一覧用試薬マスター読込
        RgMsDt = rgM.RgMsMaterRead()

        ' Each combo item pairs a display text with an integer code; dealers and devices take the
        ' name from column 1 and the code from column 0, while groups take the name from column 2.
        For i = 0 To Me.RgCtrlDBDataSet.RgMsDealer.Rows.Count - 1
            Me.ComboBox1.Items.Add(New Cl_ComboItem( _
                                   Convert.ToString(Me.RgCtrlDBDataSet.RgMsDealer.Rows(i)(1)), _
                                   Convert.ToInt32(Me.RgCtrlDBDataSet.RgMsDealer.Rows(i)(0))))
        Next
        ' Selecting index 0 needs at least one row in the table, because this assignment throws on
        ' an empty list. The SelectedIndexChanged handler returns early here because FormShow is
        ' still 0.
        Me.ComboBox1.SelectedIndex = 0

        For i = 0 To Me.RgCtrlDBDataSet.RgMsGroup.Rows.Count - 1
            Me.ComboBox2.Items.Add(New Cl_ComboItem( _
                                   Convert.ToString(Me.RgCtrlDBDataSet.RgMsGroup.Rows(i)(2)), _
                                   Convert.ToInt32(Me.RgCtrlDBDataSet.RgMsGroup.Rows(i)(0))))
        Next
        Me.ComboBox2.SelectedIndex = 0

        For i = 0 To Me.RgCtrlDBDataSet.RgMsDevice.Rows.Count - 1
            Me.ComboBox3.Items.Add(New Cl_ComboItem( _
                                   Convert.ToString(Me.RgCtrlDBDataSet.RgMsDevice.Rows(i)(1)), _
                                   Convert.ToInt32(Me.RgCtrlDBDataSet.RgMsDevice.Rows(i)(0))))
        Next
        Me.ComboBox3.SelectedIndex = 0

        ' Initial load with no ID or name filter, using the start date set above and the combos at
        ' index 0.
        Call SubNyuKoRead()


    End Sub

    ''' <summary>
    ''' Runs after Load; from this point on, the change handlers react to combo, date and
    ''' name-search changes.
    ''' </summary>
    Private Sub FmNyuKoRirek_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        'フォーム表示完了標識
        FormShow = 1
        Me.TxRgText.Focus()
    End Sub

    Private Sub FmNyuKoRirek_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        ' Function keys match the buttons: Escape closes the form, F1 runs the list button and F12
        ' runs the print button, and both of these buttons only show a notice.
        Select Case e.KeyCode
            Case Keys.Escape
                Call BtModri_Click(Me, e)
            Case Keys.F1
                Call BtLst_Click(Me, e)
            Case Keys.F12
                Call BtHaChu_Click(Me, e)
            Case Keys.Enter
                Try
                    ' Enter moves focus only when the active control's ImeMode is Off or
                    ' NoControl, and is left to the control otherwise; the Try swallows errors
                    ' such as there being no active control.
                    If Me.ActiveControl.ImeMode = Windows.Forms.ImeMode.Off Or Me.ActiveControl.ImeMode = Windows.Forms.ImeMode.NoControl Then
                        Me.ProcessTabKey(Not e.Shift)
                    End If
                Catch ex As Exception
                    '何もしない
                End Try
            Case Keys.Down
                Me.ProcessTabKey(Not e.Shift)
            Case Keys.Up
                ' Up passes e.Shift as the forward flag, so plain Up moves focus backwards and
                ' Shift+Up moves it forwards, the reverse of Down.
                Me.ProcessTabKey(e.Shift)
            Case Keys.Delete
                ' Delete and End both clear the whole text of an editable text box; read-only
                ' boxes are left unchanged.
                If TypeOf Me.ActiveControl Is TextBox Then
                    If Not CType(Me.ActiveControl, TextBox).ReadOnly Then
                        Me.ActiveControl.Text = String.Empty
                    End If
                End If
            Case Keys.End
                If TypeOf Me.ActiveControl Is TextBox Then
                    If Not CType(Me.ActiveControl, TextBox).ReadOnly Then
                        Me.ActiveControl.Text = String.Empty
                    End If
                End If
        End Select
        ' Marks every key as handled, including keys that no case matched.
        e.Handled = True
    End Sub

    Private Sub BtModri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtModri.Click
        'フォームを閉じる
        Me.Close()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged, ComboBox3.SelectedIndexChanged, ComboBox2.SelectedIndexChanged
        ' One handler serves all three combos; any selection change clears both search boxes and
        ' reloads by combo and date range only.
        If FormShow = 0 Then Exit Sub        '初期表示未完了

        TxRgText.Text = String.Empty
        TxRgNameSearch.Text = String.Empty
        '入庫一覧再表示
        Call SubNyuKoRead()
    End Sub

    Private Sub DateTimePicker1_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.CloseUp, DateTimePicker2.ValueChanged, DateTimePicker2.CloseUp, DateTimePicker1.ValueChanged
        ' Hooked to both CloseUp and ValueChanged of each picker, so one pick from the drop-down
        ' can reload the list more than once.
        If FormShow = 0 Then Exit Sub        '初期表示未完了
        TxRgText.Text = String.Empty
        TxRgNameSearch.Text = String.Empty
        '入庫一覧再表示
        Call SubNyuKoRead()
    End Sub


    ''' <summary>
    ''' Rebuilds the grid. The combo codes and the yyyyMMdd date range go to the query. When RgSysNo
    ''' is not blank, the result is filtered to that one management ID; otherwise a non-blank RgName
    ''' filters by partial reagent name, and with both blank every queried row shows.
    ''' </summary>
    Private Sub SubNyuKoRead(Optional ByVal RgSysNo As String = "", Optional ByVal RgName As String = "")

        Dim i As Integer = 0
        Dim i2 As Integer = 0
        Dim i3 As Integer = 0
        Dim RgNyuKo As Cl_RgNyuKo
        Dim DataView1 As DataView
        Dim StrDat1 As String
        Dim StrDat2 As String
        Dim DtGrid As DataTable
        Dim RgDt As DataTable
        Dim DealerCod As Integer
        Dim GroupCod As Integer
        Dim DeviceCod As Integer
        Dim SeqNo As Integer
        Dim CbItem1 As Cl_ComboItem
        Dim CbItem2 As Cl_ComboItem
        Dim CbItem3 As Cl_ComboItem


        i = 0
        i2 = 0
        i3 = 0
        CbItem1 = CType(Me.ComboBox1.SelectedItem, Cl_ComboItem)
        CbItem2 = CType(Me.ComboBox2.SelectedItem, Cl_ComboItem)
        CbItem3 = CType(Me.ComboBox3.SelectedItem, Cl_ComboItem)
        ' ItemCode of the selected entry; a value above 0 also counts as an active search
        ' condition when the reset button is coloured below.
        i = CbItem1.ItemCode
        i2 = CbItem2.ItemCode
        i3 = CbItem3.ItemCode
        ' Dates are passed as eight-digit yyyyMMdd strings.
        StrDat1 = Convert.ToString(Format(DateTimePicker1.Value, "yyyyMMdd"))
        StrDat2 = Convert.ToString(Format(DateTimePicker2.Value, "yyyyMMdd"))
        SeqNo = 0

        RgNyuKo = New Cl_RgNyuKo()
        ' SeqNo is always 0 in this form.
        RgDt = RgNyuKo.RgReagentNyuKo(StrDat1, StrDat2, i, i2, i3, SeqNo)

        '  DataGrid設定

        '列のセットアップ
        Me.DataGridView1.Columns.Clear()

        '列の設定
        DtGrid = New DataTable
        ' Display table with every column typed as string except Seq; the grid's column order
        ' follows the order of these Add calls.
        Dim column1 As DataColumn
        column1 = New DataColumn("入庫日", GetType(String))
        DtGrid.Columns.Add(column1)
        column1 = New DataColumn("管理ID", GetType(String))
        DtGrid.Columns.Add(column1)
        column1 = New DataColumn("試薬名称", GetType(String))
        DtGrid.Columns.Add(column1)
        column1 = New DataColumn("使用期限", GetType(String))
        DtGrid.Columns.Add(column1)
        column1 = New DataColumn("LotNo", GetType(String))
        DtGrid.Columns.Add(column1)
        column1 = New DataColumn("入庫数", GetType(String))
        DtGrid.Columns.Add(column1)
        column1 = New DataColumn("業者", GetType(String))
        DtGrid.Columns.Add(column1)
        column1 = New DataColumn("分類", GetType(String))
        DtGrid.Columns.Add(column1)
        column1 = New DataColumn("使用機器", GetType(String))
        DtGrid.Columns.Add(column1)
        column1 = New DataColumn("Seq", GetType(Integer))
        DtGrid.Columns.Add(column1)
        column1 = New DataColumn("試薬略称", GetType(String))
        DtGrid.Columns.Add(column1)
        column1 = New DataColumn("規格容量", GetType(String))
        DtGrid.Columns.Add(column1)
        column1 = New DataColumn("品番", GetType(String))
        DtGrid.Columns.Add(column1)


        '画面表示用データに移し替え
        Dim RowD As DataRow
        ' Values are trimmed while copying; the query result must contain every column name read
        ' here.
        For i4 As Integer = 0 To RgDt.Rows.Count - 1
            RowD = DtGrid.NewRow()
            ' An eight-character yyyyMMdd value becomes yyyy/MM/dd. Inserting at index 6 first
            ' keeps index 4 valid for the second insert. Values shorter than six characters make
            ' Insert throw.
            RowD("入庫日") = RgDt.Rows(i4)("入庫日").ToString().Trim().Insert(6, "/").Insert(4, "/")
            RowD("管理ID") = RgDt.Rows(i4)("管理ID").ToString().Trim()
            RowD("試薬名称") = RgDt.Rows(i4)("試薬名称").ToString().Trim()
            RowD("使用期限") = RgDt.Rows(i4)("使用期限").ToString().Trim().Insert(6, "/").Insert(4, "/")
            RowD("LotNo") = RgDt.Rows(i4)("LotNo").ToString().Trim()
            RowD("入庫数") = RgDt.Rows(i4)("入庫数").ToString().Trim()
            RowD("業者") = RgDt.Rows(i4)("業者").ToString().Trim()
            RowD("分類") = RgDt.Rows(i4)("分類").ToString().Trim()
            RowD("使用機器") = RgDt.Rows(i4)("使用機器").ToString().Trim()
            RowD("Seq") = CInt(RgDt.Rows(i4)("Seq"))
            RowD("試薬略称") = RgDt.Rows(i4)("試薬略称").ToString().Trim()
            RowD("規格容量") = RgDt.Rows(i4)("規格容量").ToString().Trim()
            RowD("品番") = RgDt.Rows(i4)("品番").ToString().Trim()

            DtGrid.Rows.Add(RowD)
        Next

        'ＤＧＶにデータセット
        DataView1 = New DataView(DtGrid)

        ''フィルタ適用
        If Not String.IsNullOrWhiteSpace(RgSysNo) Then  '試薬管理ＩＤがあるとき
            ' Exact match on the management ID; single quotes are doubled to suit the filter
            ' expression syntax.
            DataView1.RowFilter = "管理ID ='" & RgSysNo.Trim.Replace("'", "''") & "'"
        ElseIf Not String.IsNullOrWhiteSpace(RgName) Then  '試薬名称検索があるとき
            ' Partial match: the characters [, ], * and % are wrapped in brackets so they match
            ' literally, for example 50% becomes 50[%], and single quotes are doubled.
            DataView1.RowFilter = "試薬名称 Like '%" & System.Text.RegularExpressions.Regex.Replace(RgName, "[\[\]*%]", "[$0]").Replace("'", "''") & "%'"
        Else
            DataView1.RowFilter = String.Empty
        End If

        ' The grid is bound to the view rather than to DtGrid, so it shows only the filtered rows;
        ' the print routine reads these grid rows.
        DataGridView1.DataSource = DataView1

        ''エクセル、リスト出力用
        Me.dtCopy = DataView1.ToTable()

        'dgv幅など調整
        Call SubDGV1Setup()

        ' No cell or row is left selected after the reload.
        DataGridView1.CurrentCell = Nothing
        DataGridView1.ClearSelection()

        ' The reset button turns pink when any combo code is above 0 or an ID or name filter was
        ' passed, and silver otherwise.
        If i > 0 Or i2 > 0 Or i3 > 0 Or Not String.IsNullOrWhiteSpace(RgSysNo) Or Not String.IsNullOrWhiteSpace(RgName) Then
            ''検索条件があるとき
            Me.BtReSet.ForeColor = Color.Black
            Me.BtReSet.BackColor = Color.LightPink
        Else
            Me.BtReSet.ForeColor = Color.White
            Me.BtReSet.BackColor = Color.Silver
        End If
        ' Name search reloads on each keystroke, so focus stays in TxRgNameSearch while it has it;
        ' otherwise focus returns to the code box for the next scan.
        If Not Me.TxRgNameSearch.Focused Then Me.TxRgText.Focus()

    End Sub

    ''' <summary>
    ''' Must run after DataSource is set, because it addresses the generated columns by name. Every
    ''' column is first made non-sortable, left-aligned, read-only and 100 wide, and then individual
    ''' columns are overridden.
    ''' </summary>
    Private Sub SubDGV1Setup()

        'データグリッド(DGV)カラムのセットアップ
        For Each col As DataGridViewColumn In Me.DataGridView1.Columns

            col.SortMode = DataGridViewColumnSortMode.NotSortable

            '全てのテキスト左寄せ
            col.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            '全て列幅設定済
            col.Width = 100

            '全ての読み取り専用
            col.ReadOnly = True
        Next

        '幅、表示、非表示、位置調整
        Me.DataGridView1.Columns("使用機器").Visible = False
        ' Hidden columns stay in the grid rows; the print routine reads 試薬略称 from one of them.
        Me.DataGridView1.Columns("Seq").Visible = False
        Me.DataGridView1.Columns("試薬略称").Visible = False

        Me.DataGridView1.Columns("管理ID").Width = 80
        Me.DataGridView1.Columns("試薬名称").Width = 300
        Me.DataGridView1.Columns("入庫数").Width = 70
        Me.DataGridView1.Columns("規格容量").Width = 120
        Me.DataGridView1.Columns("業者").Width = 140

        '小文字項目
        If SmallFont Is Nothing Then SmallFont = New Font(DataGridView1.DefaultCellStyle.Font.FontFamily, 10, FontStyle.Regular)
        ' Dealer and classification cells share the 10-point font with all column headers.
        Me.DataGridView1.Columns("業者").DefaultCellStyle.Font = SmallFont
        Me.DataGridView1.Columns("分類").DefaultCellStyle.Font = SmallFont

        '数値（右寄せ）
        Me.DataGridView1.Columns("入庫数").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        '全体的に小さめフォント
        DataGridView1.ColumnHeadersDefaultCellStyle.Font = SmallFont

        Me.DataGridView1.DefaultCellStyle.ForeColor = Color.Black

    End Sub

    ''' <summary>
    ''' Shows a notice and returns; no printing happens from this button.
    ''' </summary>
    Private Sub BtHaChu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtHaChu.Click
        MessageBox.Show("印刷処理は扱えません。", "機能制限")
        Exit Sub

    End Sub

    ''' <summary>
    ''' Prints one page per Print call because pd_PrintPage always sets HasMorePages to False.
    ''' Example with 65 grid rows: EndPoi is 64. Page 1 prints rows 0–29 and leaves DatNo at 30,
    ''' page 2 prints rows 30–59 and page 3 prints rows 60–64. StaPoi then becomes 65, which exceeds
    ''' EndPoi, and the loop ends. With no rows, a single page with only the frame and header is
    ''' printed.
    ''' </summary>
    Private Sub SubPrint()
        ''この帳票の印刷処理

        Me.Cursor = Cursors.WaitCursor

        ' Selects A4 portrait on the configured printer, or on the current printer when no
        ' installed name contains PrinterName.
        Call SubPirnterSet("A4", Me.PrinterName)
        StaPoi = 0
        CurPoi = 0
        DatNo = 0
        PageCnt = 1
        If Me.DataGridView1.Rows.Count > 0 Then
            EndPoi = Me.DataGridView1.Rows.Count - 1

            While StaPoi <= EndPoi
                Me.Pd1.Print()
                StaPoi = DatNo
                ' CurPoi restarts at the top slot of each new page, while DatNo keeps counting
                ' across pages.
                CurPoi = 0
                PageCnt += 1
            End While
        Else
            Me.Pd1.Print()
        End If

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Draws the frame, the header and, when the grid has rows, up to 30 data rows starting at
    ''' StaPoi.
    ''' </summary>
    Private Sub pd_PrintPage(ByVal sender As Object, _
        ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles Pd1.PrintPage

        '枠の印刷
        Call Sub枠Edt(Me, e)
        '固定部分の印刷
        Call Sub固定部Edt(Me, e)
        '可変部分の印刷
        If Me.DataGridView1.Rows.Count > 0 Then
            ' Sub件数Edt advances CurPoi and DatNo, and SubPrint uses DatNo to start the next page.
            Call Sub件数Edt(Me, e)
        End If

        'hasMorePagesプロパティにtrueを設定してPrintPageイベントを繰り返す
        e.HasMorePages = False
    End Sub


    ''' <summary>
    ''' Draws the table frame in millimetres: a 180 by 246 box starting 20 mm below the top margin,
    ''' with a 6 mm header row.
    ''' </summary>
    Private Sub Sub枠Edt(ByVal sender As Object, _
     ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        '枠の印刷
        Dim WideLimit As Single = 180         '180mm
        Dim HighLimit As Single = 246         '246mm

        ''単位のセットアップ
        e.Graphics.PageUnit = System.Drawing.GraphicsUnit.Millimeter

        'ペンのセットアップ
        Dim p1 As New System.Drawing.Pen(System.Drawing.Color.Black, 0.2)      '罫線太め
        Dim p2 As New System.Drawing.Pen(System.Drawing.Color.Black, 0.1)      '罫線細め

        '縦線設定
        Dim DrwWide() As Single = {20, 15, 45, 15, 30, 20, 20}
        Dim i1, i2 As Integer


        e.Graphics.DrawRectangle(p1, XoffSet, YoffSet + 20, WideLimit, HighLimit)       '大枠

        e.Graphics.DrawLine(p1, XoffSet, YoffSet + 20 + 6, XoffSet + WideLimit, YoffSet + 20 + 6)   '横線①

        Dim PosiX As Single = XoffSet
        ' Widths 20, 15, 45, 15, 30, 20 and 20 place the inner vertical lines at X offsets 20, 35,
        ' 80, 95, 125, 145 and 165 mm; the last 15 mm up to the box edge has no heading.
        For i1 = 0 To DrwWide.Count - 1
            PosiX += DrwWide(i1)
            e.Graphics.DrawLine(p2, PosiX, YoffSet + 20, PosiX, YoffSet + 20 + HighLimit)
        Next

        For i1 = 0 To 29
            e.Graphics.DrawLine(p2, XoffSet, YoffSet + 20 + 6 + (i1 * 8), XoffSet + WideLimit, YoffSet + 20 + 6 + (i1 * 8))
        Next
        p1.Dispose()
        p2.Dispose()

    End Sub

    ''' <summary>
    ''' Draws the title, creation date, selected combo names, date range, page number and column
    ''' headings; Chr(12288) is the full-width space.
    ''' </summary>
    Private Sub Sub固定部Edt(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        '固定部分の印刷
        ''単位のセットアップ
        e.Graphics.PageUnit = System.Drawing.GraphicsUnit.Millimeter

        Dim fnt1 As New Font("ＭＳ Ｐゴシック", 13)
        Dim fnt2 As New Font("ＭＳ Ｐゴシック", 11)
        Dim fnt3 As New Font("ＭＳ Ｐゴシック", 9)
        Dim StrHed As String = String.Empty

        StrHed = "入庫一覧"
        e.Graphics.DrawString(StrHed, fnt1, Brushes.Black, (XoffSet + 80), YoffSet)
        Dim Datenow As Date = Today
        StrHed = "作成日" & Chr(12288) & Datenow.ToString("yyyy年 MM月 dd日", New System.Globalization.CultureInfo("ja-JP"))
        e.Graphics.DrawString(StrHed, fnt3, Brushes.Black, (XoffSet + 130), YoffSet + 6)

        Dim i1, i2, i3 As Integer
        Dim CbItem1 As Cl_ComboItem
        Dim CbItem2 As Cl_ComboItem
        Dim CbItem3 As Cl_ComboItem
        i1 = 0
        i2 = 0
        i3 = 0
        CbItem1 = CType(Me.ComboBox1.SelectedItem, Cl_ComboItem)
        CbItem2 = CType(Me.ComboBox2.SelectedItem, Cl_ComboItem)
        CbItem3 = CType(Me.ComboBox3.SelectedItem, Cl_ComboItem)
        i1 = CbItem1.ItemCode
        i2 = CbItem2.ItemCode
        i3 = CbItem3.ItemCode
        StrHed = "抽出条件:" & Chr(12288)
        ' Only combos whose code is above 0 are named, and the condition line is drawn only if at
        ' least one of them is.
        If i1 > 0 Then StrHed = StrHed & CbItem1.ItemName & "  "
        If i2 > 0 Then StrHed = StrHed & CbItem2.ItemName & "  "
        If i3 > 0 Then StrHed = StrHed & CbItem3.ItemName & "  "
        If i1 > 0 Or i2 > 0 Or i3 > 0 Then
            e.Graphics.DrawString(StrHed, fnt3, Brushes.Black, (XoffSet + 1), YoffSet + 6)
        End If

        Dim StrDat1 As String = Convert.ToString(Format(Me.DateTimePicker1.Value, "yyyy/MM/dd"))
        Dim StrDat2 As String = Convert.ToString(Format(Me.DateTimePicker2.Value, "yyyy/MM/dd"))
        StrHed = "期間" & "  " & StrDat1 & " ～ " & StrDat2
        e.Graphics.DrawString(StrHed, fnt3, Brushes.Black, (XoffSet + 1), YoffSet)

        ''頁
        StrHed = "Page" & "  " & Me.PageCnt.ToString
        ' The footer sits 270 mm below the top margin, under the frame bottom at 266 mm.
        e.Graphics.DrawString(StrHed, fnt3, Brushes.Black, (XoffSet + 80), YoffSet + 270)

        ''罫線内の文字印刷
        Dim DrwWide() As Single = {0, 20, 15, 45, 15, 30, 20}
        ' Headings are placed at cumulative offsets 0, 20, 35, 80, 95, 125 and 145 mm, 1 mm inside
        ' each column drawn by Sub枠Edt.
        Dim Col() As String = {"入庫日", "管理ID", "試薬名", "入庫数", "業者", "使用期限", "LotNo"}

        Dim PosiX As Single = XoffSet + 1
        For i = 0 To DrwWide.Count - 1
            PosiX += DrwWide(i)
            Dim PosiY = (YoffSet + 20 + 1.5)
            Dim StrCol As String = Col(i)
            e.Graphics.DrawString(StrCol, fnt3, Brushes.Black, PosiX, PosiY)
        Next
        fnt1.Dispose()
        fnt2.Dispose()
        fnt3.Dispose()

    End Sub

    ''' <summary>
    ''' Prints grid rows from StaPoi onward, one 8 mm slot per row, wrapping each cell's text within
    ''' its column width.
    ''' </summary>
    Private Sub Sub件数Edt(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        ''件数印刷
        ''単位のセットアップ
        e.Graphics.PageUnit = System.Drawing.GraphicsUnit.Millimeter

        Dim PosiX As Single = Me.XoffSet
        Dim PosiY As Single = Me.YoffSet
        Dim temp As String = String.Empty
        ' DrwWide(col) gives the step to the column's left edge and DrwWide(col + 1) gives its
        ' width; the leading 0 and the trailing 20 make both lookups valid for columns 0 to 6.
        Dim DrwWide() As Single = {0, 20, 15, 45, 15, 30, 20, 20}
        Dim fontSize As Single = 10.0
        Dim myFont As New Font("ＭＳ Ｐゴシック", fontSize)

        Dim tempStr As String
        Dim wideCellLimitMM As Single
        Dim lenNum As Integer
        Dim fontLen As SizeF


        For i As Integer = StaPoi To EndPoi
            PosiX = XoffSet + 1
            For col As Integer = 0 To 6

                If col = 0 Then
                    temp = Me.DataGridView1.Rows(i).Cells("入庫日").Value.ToString.Trim()
                ElseIf col = 1 Then
                    temp = Me.DataGridView1.Rows(i).Cells("管理ID").Value.ToString.Trim()
                ElseIf col = 2 Then
                    ' The print shows the abbreviated name from the hidden grid column, under the
                    ' reagent-name heading.
                    temp = Me.DataGridView1.Rows(i).Cells("試薬略称").Value.ToString.Trim()
                ElseIf col = 3 Then
                    temp = Me.DataGridView1.Rows(i).Cells("入庫数").Value.ToString.Trim()
                ElseIf col = 4 Then
                    temp = Me.DataGridView1.Rows(i).Cells("業者").Value.ToString.Trim()
                ElseIf col = 5 Then
                    temp = Me.DataGridView1.Rows(i).Cells("使用期限").Value.ToString.Trim()
                ElseIf col = 6 Then
                    temp = Me.DataGridView1.Rows(i).Cells("LotNo").Value.ToString.Trim()
                Else
                    temp = String.Empty
                End If


                ' The receipt quantity (col 3) is drawn 5 mm further right than the other columns.
                PosiX += DrwWide(col)
                ' The first text line sits 1 mm inside the slot: 20 mm title area, plus 6 mm
                ' header, plus 1 mm, plus 8 mm per slot already used.
                PosiY = YoffSet + 20 + 6 + 1 + (Me.CurPoi * 8)

                wideCellLimitMM = DrwWide(col + 1)         ''文字列カット用
                lenNum = 0

                ' The outer loop draws one line per pass. The inner loop appends characters while
                ' MeasureString, which measures in millimetres here, stays within the cell width.
                ' A character that would overflow is dropped from this line and starts the next
                ' one, and a line feed ends the line and is skipped.
                While lenNum < temp.Length

                    tempStr = ""

                    While True
                        '単語が完成してない、項目が最後まで行ってない時。　単語を完成させる
                        If lenNum >= temp.Length OrElse temp(lenNum) = vbLf Then
                            lenNum += 1
                            Exit While
                        End If
                        tempStr += temp(lenNum)
                        fontLen = e.Graphics.MeasureString(tempStr, myFont)

                        '長さチェック
                        If fontLen.Width > wideCellLimitMM Then
                            '単語を完成させるとはみ出すので、ここまで(前回までの分)で完成。
                            tempStr = tempStr.Substring(0, tempStr.Length - 1)
                            Exit While
                        Else
                            '単語を完成させてもはみ出さないので、完成させる
                            lenNum += 1
                        End If
                    End While

                    '結果　　　右寄せ、
                    e.Graphics.DrawString(tempStr, myFont, System.Drawing.Brushes.Black, PosiX + CInt(IIf(col = 3, 5, 0)), PosiY)
                    ' Wrapped lines stack down by the font height, so a long cell can run below
                    ' its 8 mm slot.
                    PosiY = PosiY + myFont.GetHeight(e.Graphics)
                End While
            Next

            Me.CurPoi += 1
            Me.DatNo += 1
            ' Stops after the 30th row of the page; DatNo then holds the next row index for
            ' SubPrint.
            If Me.CurPoi > 29 Then Exit For
        Next
        myFont.Dispose()

    End Sub


    ''' <summary>
    ''' Picks the first installed printer whose name contains Printer; with an empty or unmatched
    ''' name, the document's current printer stays. The paper kind is found by substring, checked in
    ''' the order B4, B5, A4, A5, and anything else falls back to A4.
    ''' </summary>
    Private Sub SubPirnterSet(ByVal PaperSize As String, Optional ByVal Printer As String = "xxx", Optional ByVal Lndscp As Boolean = False, Optional ByVal PaperCase As Integer = 0)

        Dim myPrinterName As String
        ''プリンターの設定
        myPrinterName = Me.Pd1.PrinterSettings.PrinterName
        ' プリンタのインストール一覧を取得する
        For Each installName As String In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            ' プリンタ名を表示する
            If Not String.IsNullOrEmpty(Printer) AndAlso installName.Contains(Printer) Then
                myPrinterName = installName
                Exit For
            End If
        Next

        Me.Pd1.PrinterSettings.PrinterName = myPrinterName
        ''用紙の設定
        Dim myPprKind As Printing.PaperKind
        If PaperSize.Contains("B4") Then
            myPprKind = Printing.PaperKind.B4
        ElseIf PaperSize.Contains("B5") Then
            myPprKind = Printing.PaperKind.B5
        ElseIf PaperSize.Contains("A4") Then
            myPprKind = Printing.PaperKind.A4
        ElseIf PaperSize.Contains("A5") Then
            myPprKind = Printing.PaperKind.A5
        Else
            myPprKind = Printing.PaperKind.A4
        End If


        Dim mypprsize As Printing.PaperSize
        Dim f As Boolean = False
        ' 利用可能な用紙サイズ一覧を取得する
        For Each mypprsize In Me.Pd1.PrinterSettings.PaperSizes
            ' 用紙サイズを表示する
            If mypprsize.Kind = myPprKind Then
                ' Every matching size is assigned, so the last matching entry wins; if none
                ' matches, the page size is left unchanged.
                Me.Pd1.DefaultPageSettings.PaperSize = mypprsize
                f = True
            End If
        Next

        ' PaperCase 0 uses the first paper source; any other index is tried and falls back to the
        ' first source if it fails.
        If PaperCase = 0 Then
            Me.Pd1.DefaultPageSettings.PaperSource = Me.Pd1.PrinterSettings.PaperSources(0)
        Else
            If Me.Pd1.PrinterSettings.PrinterName = myPrinterName Then
                Try
                    Me.Pd1.DefaultPageSettings.PaperSource = Me.Pd1.PrinterSettings.PaperSources(PaperCase)
                Catch ex As Exception
                    Me.Pd1.DefaultPageSettings.PaperSource = Me.Pd1.PrinterSettings.PaperSources(0)
                End Try
            Else
                Me.Pd1.DefaultPageSettings.PaperSource = Me.Pd1.PrinterSettings.PaperSources(0)
            End If
        End If

        ''印刷方向
        Me.Pd1.DefaultPageSettings.Landscape = Lndscp
    End Sub

    ''' <summary>
    ''' Shows a notice and returns without writing a file.
    ''' </summary>
    Private Sub BtLst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtLst.Click
        MessageBox.Show("ファイル出力は扱えません。", "機能制限")
        Exit Sub

    End Sub

    ''' <summary>
    ''' Resolves the typed or scanned text to one management ID and reloads the list filtered to it.
    ''' Unknown codes show a dialog and leave the text in place.
    ''' </summary>
    Private Sub TxRgText_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxRgText.Leave
        '試薬管理ＩＤ、入力チェック、フォーカスアウト時の存在チェック

        Dim str As String = TxRgText.Text.Trim()
        If String.IsNullOrWhiteSpace(str) Then
            Exit Sub
        End If

        Dim itemCode As String = String.Empty
        Dim rgMngID As String = String.Empty

        ' Six numeric characters are treated as a management ID, and it must exist in the master.
        If str.Length = 6 And IsNumeric(str) Then
            ''試薬管理ID
            Dim ErRow As DataRow() = RgMsDt.Select("試薬管理ID = '" & str.Replace("'", "''") & "'")
            If ErRow.Length > 0 Then
                ''存在する場合
                rgMngID = str
            Else
                ''存在しない場合
                Using frm As New MessegeOKDialog("未登録", "試薬管理ID: " & str & " は登録されていません。")
                    Dim result As DialogResult = frm.ShowDialog
                    If result = Windows.Forms.DialogResult.OK Then
                    End If
                End Using
                Exit Sub
            End If

        ElseIf str.Length >= 25 AndAlso str.Substring(0, 1) = "0" Then   '一次元バーコードの処理
            ' This branch is checked before the 13-, 18- and 16-character forms, so any input of
            ' 25 or more characters starting with 0 ends up here.
            itemCode = str.Substring(2, 14)
            Dim ErRow As DataRow() = RgMsDt.Select("商品コード = '" & itemCode.Replace("'", "''") & "'")
            If ErRow.Length > 0 Then
                ''存在する場合
                rgMngID = ErRow(0)("試薬管理ID").ToString
            Else
                ''存在しない場合
                Using frm As New MessegeOKDialog("未登録", "商品コード: " & itemCode & " は登録されていません。")
                    Dim result As DialogResult = frm.ShowDialog
                    If result = Windows.Forms.DialogResult.OK Then
                    End If
                End Using
                Exit Sub
            End If
        ElseIf str.Length = 13 AndAlso str.Substring(0, 1) = "4" Then   ' JANコード
            itemCode = str
            Dim ErRow As DataRow() = RgMsDt.Select("商品コード = '" & itemCode.Replace("'", "''") & "'")
            If ErRow.Length > 0 Then
                ''存在する場合
                rgMngID = ErRow(0)("試薬管理ID").ToString
            Else
                ''存在しない場合
                Using frm As New MessegeOKDialog("未登録", "商品コード: " & itemCode & " は登録されていません。")
                    Dim result As DialogResult = frm.ShowDialog
                    If result = Windows.Forms.DialogResult.OK Then
                    End If
                End Using
                Exit Sub
            End If

        ElseIf str.Length = 18 Then            '２次元バーコードの場合
            ' Characters 9–14 are used as the management ID without a check against the master.
            rgMngID = str.Substring(8, 6)

        ElseIf str.Length = 16 AndAlso str.Substring(0, 2) = "01" Then
            itemCode = str.Substring(2, 14)
            Dim ErRow As DataRow() = RgMsDt.Select("商品コード = '" & itemCode.Replace("'", "''") & "'")
            If ErRow.Length > 0 Then
                ''存在する場合
                rgMngID = ErRow(0)("試薬管理ID").ToString
            Else
                ''存在しない場合
                Using frm As New MessegeOKDialog("未登録", "商品コード: " & itemCode & " は登録されていません。")
                    Dim result As DialogResult = frm.ShowDialog
                    If result = Windows.Forms.DialogResult.OK Then
                    End If
                End Using
                Exit Sub
            End If
        Else
            '特殊１６桁ではない時
            ''試薬マスタのBarCodTyp（2，3)の商品コードへの変換を試みる
            Dim SysRows As DataRow() = RgMsDt.Select("BarCodTyp = 2 or BarCodTyp = 3")
            Dim found As Boolean = False
            If SysRows.Length > 0 Then
                Dim CodSta As Integer = 0
                Dim CodEnd As Integer = 0
                Dim RgNo As String = String.Empty
                For i As Integer = 0 To SysRows.Length - 1
                    CodSta = CType(SysRows(i)("CodSta"), Integer)
                    CodEnd = CType(SysRows(i)("CodEnd"), Integer)
                    RgNo = SysRows(i)("商品コード").ToString().Trim()
                    Try
                        If (str.Substring(CodSta - 1, CodEnd - CodSta + 1) = RgNo) Then
                            rgMngID = SysRows(i)("試薬管理ID").ToString().Trim()
                            found = True
                            Exit For
                        End If
                    Catch ex As Exception
                    End Try

                Next
            End If
            If Not found Then
                '''処理不能？
                Using frm As New MessegeOKDialog("処理不能", str & " は処理できません。")

                    Dim result As DialogResult = frm.ShowDialog
                    If result = Windows.Forms.DialogResult.OK Then
                    End If
                End Using
                Exit Sub
            End If
        End If

        ' Setting an index that actually changes fires the combo handler. That handler clears both
        ' text boxes and reloads the whole range. The filtered load below must come after this, or
        ' it would be overwritten. The code is cleared in any case, so the next scan does not add to it.
        Me.TxRgText.Text = String.Empty
        Me.ComboBox1.SelectedIndex = 0
        Me.ComboBox2.SelectedIndex = 0
        Me.ComboBox3.SelectedIndex = 0

        ' Filters by management ID over the whole date range with all combos at index 0; the ID
        ' takes precedence over any name text.
        Call SubNyuKoRead(rgMngID, "")


    End Sub

    ''' <summary>
    ''' Reloads on every text change with a non-blank trimmed value, clearing the combo filters but
    ''' keeping the date range. Emptying the box does not reload, so the previous name filter stays
    ''' until another reload.
    ''' </summary>
    Private Sub TxRgNameSearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxRgNameSearch.TextChanged
        'フォーム表示完了check
        If FormShow = 0 Then Exit Sub

        Dim str As String = TxRgNameSearch.Text.Trim()
        If String.IsNullOrWhiteSpace(str) Then
            Exit Sub
        End If

        ' FormShow is cleared while the combos are reset, so their handler does not clear
        ' TxRgNameSearch or reload the list.
        FormShow = 0
        Me.ComboBox1.SelectedIndex = 0
        Me.ComboBox2.SelectedIndex = 0
        Me.ComboBox3.SelectedIndex = 0
        FormShow = 1

        '名称だけで検索
        Call SubNyuKoRead("", Me.TxRgNameSearch.Text.Trim())

    End Sub


    ''' <summary>
    ''' Clearing TxRgNameSearch fires its handler, which returns on empty text. Combo changes reload
    ''' through their own handler, and the explicit reload below covers the case where every combo
    ''' was already at 0.
    ''' </summary>
    Private Sub BtReSet_Click(sender As Object, e As EventArgs) Handles BtReSet.Click
        TxRgText.Text = String.Empty
        TxRgNameSearch.Text = String.Empty

        Me.ComboBox1.SelectedIndex = 0
        Me.ComboBox2.SelectedIndex = 0
        Me.ComboBox3.SelectedIndex = 0

        Call SubNyuKoRead()

        Me.BtReSet.ForeColor = Color.White
        Me.BtReSet.BackColor = Color.Silver
        Me.TxRgText.Focus()
    End Sub

End Class

''' <summary>
''' Shows reagent stock in a grid that can be filtered by the dealer, group and device combo boxes,
''' by a scanned or typed management ID, or by part of a reagent name. Load fills the lookup tables
''' and combos, reads the master rows into RgMsDt, and does an unfiltered read. After that, every
''' filter change goes through SubZaikoRead, which rebuilds a display table, applies a DataView
''' filter and restyles the grid through SubDGV1Setup. FormShow stays 0 until the form is shown, so
''' the change handlers do nothing while Load sets up the controls. A print path draws up to 30 grid
''' rows per page in millimetres: SubPirnterSet chooses the printer and paper, SubPrint calls Print
''' once per page, and pd_PrintPage draws the frame, headings and rows, with the row counters kept
''' in fields between calls.
''' </summary>
Public Class FmZaiKoKanRi

    Const TableName As String = "RgDaReagent"    '対象テーブル名
    ''' <summary>
    ''' Master rows are loaded once in Load, and TxRgText_Leave looks up IDs and product codes here,
    ''' so master changes made after the form opens are not seen by those lookups.
    ''' </summary>
    Dim RgMsDt As DataTable = New DataTable  'RgMsMasterデータ項目用↓

    ''' <summary>
    ''' Holds a copy of the rows left after the latest filter; each SubZaikoRead replaces it.
    ''' </summary>
    Private dtCopy As New DataTable

    '印刷処理
    Dim PrinterName As String
    ''' <summary>
    ''' Paging state shared by SubPrint and Sub件数Edt. StaPoi and EndPoi are the first and last grid
    ''' row indexes still to print, CurPoi is the row slot on the page (0 to 29), DatNo counts rows
    ''' printed so far and becomes the next page's StaPoi, and PageCnt is the number printed at the
    ''' foot.
    ''' </summary>
    Dim StaPoi As Integer = 0
    Dim EndPoi As Integer = 0
    Dim CurPoi As Integer = 0
    Dim DatNo As Integer = 0
    Dim PageCnt As Integer = 1

    ''' <summary>
    ''' Left and top margins in millimetres; every print position is measured from them, because
    ''' each print routine sets PageUnit to Millimeter.
    ''' </summary>
    Dim XoffSet As Single = 13
    Dim YoffSet As Single = 13

    ''' <summary>
    ''' Stays 0 until Shown, so the SelectedIndex assignments in Load do not run the combo handler
    ''' or the name search.
    ''' </summary>
    Dim FormShow As Integer = 0
    ''' <summary>
    ''' Created on the first grid setup and reused, because the grid columns are rebuilt on every
    ''' read.
    ''' </summary>
    Dim SmallFont As Font

    ''' <summary>
    ''' Fills the lookup data and the three combos before the first read; the order matters because
    ''' SubZaikoRead reads each combo's selected item.
    ''' </summary>
    Private Sub FmZaiKoKanRi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'システムからプリンタ名を取得
        Me.RgMsSysCodTableAdapter.FillBySysShuCod(Me.RgCtrlDBDataSet.RgMsSysCod, "PR")
        ' Without a "PR" row PrinterName stays Nothing, and SubPirnterSet then keeps the printer
        ' already set on Pd1.
        If Me.RgCtrlDBDataSet.RgMsSysCod.Rows.Count > 0 Then
            PrinterName = Me.RgCtrlDBDataSet.RgMsSysCod.Rows(0)("KanRiDat1").ToString.Trim
        End If
        Me.RgMsDeviceTableAdapter.Fill(Me.RgCtrlDBDataSet.RgMsDevice)
        Me.RgMsGroupTableAdapter.FillByGrpNo(Me.RgCtrlDBDataSet.RgMsGroup)
        Me.RgMsDealerTableAdapter.Fill(Me.RgCtrlDBDataSet.RgMsDealer)


        'RgMsMaster読込 
        Dim RgMs_cls As New Cl_RgMs
        RgMsDt = RgMs_cls.RgMsMaterRead

        'コンボボックス
        Dim i As Integer : Dim r As Integer

        ' i is 0 here, so the loop covers every dealer row; each item pairs column 1 as display
        ' text with column 0 as its integer code.
        For r = i To Me.RgCtrlDBDataSet.RgMsDealer.Rows.Count - 1
            Me.ComboBox1.Items.Add(New Cl_ComboItem(Convert.ToString(Me.RgCtrlDBDataSet.RgMsDealer.Rows(r)(1)), Convert.ToInt32(Me.RgCtrlDBDataSet.RgMsDealer.Rows(r)(0))))
        Next
        ' Raises SelectedIndexChanged, which exits because FormShow is still 0; with an empty
        ' table there is no item 0 and this assignment throws.
        Me.ComboBox1.SelectedIndex = 0

        i = 0 : r = 0
        For r = i To Me.RgCtrlDBDataSet.RgMsGroup.Rows.Count - 1
            ' Group items take their text from column 2, while the dealer and device items use
            ' column 1.
            Me.ComboBox2.Items.Add(New Cl_ComboItem(Convert.ToString(Me.RgCtrlDBDataSet.RgMsGroup.Rows(r)(2)), Convert.ToInt32(Me.RgCtrlDBDataSet.RgMsGroup.Rows(r)(0))))
        Next
        Me.ComboBox2.SelectedIndex = 0

        i = 0 : r = 0
        For r = i To Me.RgCtrlDBDataSet.RgMsDevice.Rows.Count - 1
            Me.ComboBox3.Items.Add(New Cl_ComboItem(Convert.ToString(Me.RgCtrlDBDataSet.RgMsDevice.Rows(r)(1)), Convert.ToInt32(Me.RgCtrlDBDataSet.RgMsDevice.Rows(r)(0))))
        Next
        Me.ComboBox3.SelectedIndex = 0

        SubZaikoRead()
    End Sub

    Private Sub FmZaiKoKanRi_Shown(sender As System.Object, e As System.EventArgs) _
            Handles MyBase.Shown
        ' From here on, the combo and name-search handlers react to changes.
        FormShow = 1
        Me.TxRgText.Focus()

    End Sub

    ''' <summary>
    ''' Keys are handled on the form's KeyUp, so they act whichever control has focus. Escape closes
    ''' the form, and F1 and F12 run the same handlers as their buttons.
    ''' </summary>
    Private Sub FmZaiKoKanRi_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp

        Select Case e.KeyCode
            Case Keys.Escape
                Me.BtModri_Click(Me, e)
            Case Keys.F1
                Me.BtLst_Click(Me, e)
            Case Keys.F12
                Me.BtHaChu_Click(Me, e)
            Case Keys.Return
                ' Return moves focus only when the active control's ImeMode is Off or NoControl,
                ' and leaves controls in other IME modes alone; any exception, such as when no
                ' control is active, is swallowed.
                Try
                    '未対応アクティブコントロール回避（コンボ、コレンダ）

                    If (Me.ActiveControl.ImeMode = Windows.Forms.ImeMode.Off) _
                        Or (Me.ActiveControl.ImeMode = Windows.Forms.ImeMode.NoControl) Then
                        Me.ProcessTabKey(Not e.Shift)
                    End If
                Catch ex As Exception

                End Try
                '
            Case Keys.Down
                ' Down moves forward in tab order, or backward with Shift; Up does the reverse.
                Me.ProcessTabKey(Not e.Shift)
            Case Keys.Up
                Me.ProcessTabKey(e.Shift)
            Case Keys.Delete
                ' Delete and End both clear an editable text box in one keystroke; read-only boxes
                ' and other controls are left alone.
                If TypeOf (Me.ActiveControl) Is TextBox Then
                    If DirectCast(Me.ActiveControl, TextBox).ReadOnly = False Then
                        Me.ActiveControl.Text = String.Empty
                    End If
                End If
            Case Keys.End
                If TypeOf (Me.ActiveControl) Is TextBox Then
                    If DirectCast(Me.ActiveControl, TextBox).ReadOnly = False Then
                        Me.ActiveControl.Text = String.Empty
                    End If
                End If
            Case Else
        End Select
        e.Handled = True

    End Sub


    Private Sub BtModri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtModri.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' One handler serves all three combos. Clearing TxRgNameSearch raises its TextChanged handler,
    ''' which returns at once on empty text, so only the read below runs.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged, ComboBox2.SelectedIndexChanged, ComboBox3.SelectedIndexChanged

        '抽出処理   
        If FormShow = 0 Then Exit Sub

        '属性クリア
        Me.TxRgText.Text = String.Empty
        Me.TxRgNameSearch.Text = String.Empty
        '画面クリア
        SubZaikoRead()


    End Sub

    ''' <summary>
    ''' Does the same steps as the combo handler when a date picker closes.
    ''' </summary>
    Private Sub DateTimePicker1_CloseUp(sender As System.Object, e As System.EventArgs)

        '抽出処理
        If FormShow = 0 Then Exit Sub

        '属性クリア
        Me.TxRgText.Text = String.Empty
        Me.TxRgNameSearch.Text = String.Empty
        '画面クリア
        SubZaikoRead()

    End Sub

    ''' <summary>
    ''' Rebuilds the grid from a fresh stock read. RgSysNo filters by exact management ID and takes
    ''' precedence over RgName, which filters by substring; with neither, every row returned for the
    ''' combo codes is shown.
    ''' </summary>
    Private Sub SubZaikoRead(Optional ByVal RgSysNo As String = "", Optional ByVal RgName As String = "")
        Dim Dealer As Integer = 0
        Dim Group As Integer = 0
        Dim Device As Integer = 0

        'コンボボックスアイテム
        Dim Dealer_comboitem As Cl_ComboItem
        Dim Group_comboitem As Cl_ComboItem
        Dim Device_comboitem As Cl_ComboItem


        ' Passed to RgReagentZaiKo together with the combo codes; its value is not read again in
        ' this method.
        Dim iKbn As Integer = 0  '該当データ無しのみ１を返す

        Dim row As DataRow

        Dim Raeagent_cls As Cl_RgZaiko

        '業者　分類 　機器
        Dealer_comboitem = DirectCast(ComboBox1.SelectedItem, Cl_ComboItem)
        Group_comboitem = DirectCast(ComboBox2.SelectedItem, Cl_ComboItem)
        Device_comboitem = DirectCast(ComboBox3.SelectedItem, Cl_ComboItem)

        '選択アイテムからコードを取得し、キー項目をセット
        Dealer = Dealer_comboitem.ItemCode
        Group = Group_comboitem.ItemCode
        Device = Device_comboitem.ItemCode

        'データ項目作成（画面コントロール用）
        Dim ZaikoDt As DataTable       '画面コントロール用
        Dim ZaikoCol As DataColumn

        'データ項目作成（画面コントロール用）
        Raeagent_cls = New Cl_RgZaiko

        ' The stock query is narrowed only by the three combo codes; ID and name filtering happen
        ' later on the DataView.
        ZaikoDt = Raeagent_cls.RgReagentZaiKo(Dealer, Group, Device, iKbn)


        '汎用データグリッドビュークリア
        DataGridView1.Columns.Clear()

        '汎用データテーブルの項目作成
        Dim dtView As New DataTable

        '汎用データテーブルの項目作成データグリッドビューヘッダータイトル
        ZaikoCol = New DataColumn("管理ID", GetType(String))
        ' Column order matters: CellFormatting finds 使用期限 by its index, 3.
        dtView.Columns.Add(ZaikoCol)
        ZaikoCol = New DataColumn("試薬名称", GetType(String))
        dtView.Columns.Add(ZaikoCol)
        ZaikoCol = New DataColumn("入庫日", GetType(String))
        dtView.Columns.Add(ZaikoCol)
        ZaikoCol = New DataColumn("使用期限", GetType(String))
        dtView.Columns.Add(ZaikoCol)
        ZaikoCol = New DataColumn("LotNo", GetType(String))
        dtView.Columns.Add(ZaikoCol)
        ZaikoCol = New DataColumn("入庫数", GetType(String))
        dtView.Columns.Add(ZaikoCol)
        ZaikoCol = New DataColumn("在庫数", GetType(String))
        dtView.Columns.Add(ZaikoCol)
        ZaikoCol = New DataColumn("内訳", GetType(String))
        dtView.Columns.Add(ZaikoCol)
        ZaikoCol = New DataColumn("業者", GetType(String))
        dtView.Columns.Add(ZaikoCol)
        ZaikoCol = New DataColumn("分類", GetType(String))
        dtView.Columns.Add(ZaikoCol)
        ZaikoCol = New DataColumn("使用機器", GetType(String))
        dtView.Columns.Add(ZaikoCol)

        ZaikoCol = New DataColumn("Seq", GetType(Integer))
        dtView.Columns.Add(ZaikoCol)

        ZaikoCol = New DataColumn("試薬略称", GetType(String))
        dtView.Columns.Add(ZaikoCol)
        'CHG ---------------------------------------------------- start 20150604
        ZaikoCol = New DataColumn("規格容量", GetType(String))
        dtView.Columns.Add(ZaikoCol)
        ZaikoCol = New DataColumn("品番", GetType(String))
        dtView.Columns.Add(ZaikoCol)
        'CHG ---------------------------------------------------- end 20150604

        '画面表示用データ迄抽出
        For i As Integer = 0 To ZaikoDt.Rows.Count - 1
            '表示用データテーブル行作成
            row = dtView.NewRow

            '試薬管理ID
            row("管理ID") = ZaikoDt.Rows(i)("管理ID").ToString.Trim

            row("試薬名称") = ZaikoDt.Rows(i)("試薬名称").ToString.Trim
            ' Inserting at 6 before 4 keeps the first position valid: an eight-character value of
            ' the form YYYYMMDD becomes YYYY/MM/DD. Each value needs at least six characters.
            row("入庫日") = ZaikoDt.Rows(i)("入庫日").ToString.Trim.Insert(6, "/").Insert(4, "/")
            row("使用期限") = ZaikoDt.Rows(i)("使用期限").ToString.Trim.Insert(6, "/").Insert(4, "/")
            row("LotNo") = ZaikoDt.Rows(i)("LotNo").ToString.Trim
            row("入庫数") = ZaikoDt.Rows(i)("入庫数").ToString.Trim
            row("在庫数") = ZaikoDt.Rows(i)("在庫数").ToString.Trim
            row("内訳") = ZaikoDt.Rows(i)("内訳").ToString.Trim
            row("業者") = ZaikoDt.Rows(i)("業者").ToString.Trim
            row("分類") = ZaikoDt.Rows(i)("分類").ToString.Trim
            row("使用機器") = ZaikoDt.Rows(i)("使用機器").ToString.Trim

            ' Expects a Seq value that is not null and converts to Integer.
            row("Seq") = CInt(ZaikoDt.Rows(i)("Seq"))

            row("試薬略称") = ZaikoDt.Rows(i)("試薬略称").ToString.Trim
            'CHG ---------------------------------------------------- start 20150604
            row("規格容量") = ZaikoDt.Rows(i)("規格容量").ToString.Trim
            row("品番") = ZaikoDt.Rows(i)("品番").ToString.Trim
            'CHG ---------------------------------------------------- end 20150604

            '汎用データテーブルに追加
            dtView.Rows.Add(row)

        Next

        'バインディング用データビュー作成
        Dim dv As DataView = New DataView(dtView)

        ' Single quotes are doubled so that an ID containing ' does not end the filter literal.
        If Not String.IsNullOrWhiteSpace(RgSysNo) Then
            dv.RowFilter = "管理ID ='" & RgSysNo.Trim.Replace("'", "''") & "'"
        ElseIf Not String.IsNullOrWhiteSpace(RgName) Then
            ' Brackets, * and % are wrapped in brackets so they match themselves in the Like
            ' pattern; for example, the name 50% becomes '%50[%]%'.
            dv.RowFilter = "試薬名称 Like '%" & System.Text.RegularExpressions.Regex.Replace(RgName, "[\[\]*%]", "[$0]").Replace("'", "''") & "%'"
        Else
            dv.RowFilter = String.Empty
        End If

        '画面データグリッドビューバインディング処理
        DataGridView1.DataSource = dv
        ' ToTable copies only the rows that pass the RowFilter, in view order.
        dtCopy = dv.ToTable

        '検索結果を表示
        SubDGV1Setup()

        'セル選択、及び行選択解除を行う
        DataGridView1.CurrentCell = Nothing
        DataGridView1.ClearSelection()

        ' Any combo code above 0, or any ID or name text, counts as an active filter and turns the
        ' reset button pink; otherwise the button is gray.
        If (Dealer > 0) Or (Group > 0) Or (Device > 0) Or _
            (Not String.IsNullOrWhiteSpace(RgSysNo)) Or (Not String.IsNullOrWhiteSpace(RgName)) Then
            BtReSet.ForeColor = Color.Black
            BtReSet.BackColor = Color.LightPink
        Else
            BtReSet.ForeColor = Color.White
            BtReSet.BackColor = Color.Silver
        End If

        ' Focus returns to the ID box after every read so the next barcode scan lands there, unless
        ' a name is being typed.
        If Not Me.TxRgNameSearch.Focused Then Me.TxRgText.Focus()

    End Sub

    ''' <summary>
    ''' Restyles the columns that the binding generated; it must run after every DataSource change,
    ''' because the columns are recreated each time.
    ''' </summary>
    Private Sub SubDGV1Setup()

        Dim dtsResult As DataGridViewColumn
        For Each dtsResult In Me.DataGridView1.Columns
            ' With sorting off, the grid keeps dtView's row order, and that is the order the print
            ' code reads by row index.
            dtsResult.SortMode = DataGridViewColumnSortMode.NotSortable
            dtsResult.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            dtsResult.Width = 100
            dtsResult.ReadOnly = True
        Next

        ' Hidden columns keep their cells, so the print code can still read 試薬略称.
        Me.DataGridView1.Columns("業者").Visible = False

        Me.DataGridView1.Columns("使用機器").Visible = False
        Me.DataGridView1.Columns("Seq").Visible = False
        Me.DataGridView1.Columns("試薬略称").Visible = False

        'ヘッダータイトル
        Me.DataGridView1.Columns("管理ID").Width = 80
        Me.DataGridView1.Columns("試薬名称").Width = 300
        Me.DataGridView1.Columns("入庫数").Width = 70
        Me.DataGridView1.Columns("在庫数").Width = 70
        Me.DataGridView1.Columns("内訳").Width = 70
        'CHG ------------------------------------------------- start 20150604
        Me.DataGridView1.Columns("規格容量").Width = 120
        'CHG ------------------------------------------------- end 20150604

        Me.DataGridView1.Columns("業者").Width = 140
        ' Uses size 10 in the grid font's family; the same font is reused for 業者, 分類 and the
        ' header row.
        If SmallFont Is Nothing Then SmallFont = New Font(DataGridView1.DefaultCellStyle.Font.FontFamily, 10, FontStyle.Regular)
        Me.DataGridView1.Columns("業者").DefaultCellStyle.Font = SmallFont

        '分類　フォントサイズ変更
        Me.DataGridView1.Columns("分類").DefaultCellStyle.Font = SmallFont

        Me.DataGridView1.Columns("入庫数").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DataGridView1.Columns("在庫数").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DataGridView1.Columns("内訳").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        'ヘッダータイトル
        Me.DataGridView1.ColumnHeadersDefaultCellStyle.Font = SmallFont

        'グリットコントロールフォント色
        Me.DataGridView1.DefaultCellStyle.ForeColor = Color.Black

    End Sub

    ''' <summary>
    ''' F12 also reaches this handler; it only shows a notice and starts no printing.
    ''' </summary>
    Private Sub BtHaChu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtHaChu.Click
        MessageBox.Show("印刷処理は扱えません。", "機能制限")
        Exit Sub

    End Sub

    ''' <summary>
    ''' Prints one page per Print call and moves StaPoi forward by the rows the last page used. For
    ''' example, with 65 rows the calls print rows 0 to 29, 30 to 59 and 60 to 64 as pages 1, 2 and
    ''' 3, and the loop ends when StaPoi reaches 65.
    ''' </summary>
    Private Sub SubPrint()

        '状態をビジー（砂時計）にする
        Me.Cursor = Cursors.WaitCursor

        'プリンターの設定
        Call SubPirnterSet("A4", PrinterName)

        ' Resets the counters so each run starts from row 0 on page 1.
        StaPoi = 0 : CurPoi = 0 : DatNo = 0 : PageCnt = 1

        '印刷開始
        If Me.DataGridView1.Rows.Count > 0 Then
            EndPoi = Me.DataGridView1.Rows.Count - 1
        Else
            ' With no rows, a single page with only the frame and headings is printed.
            Pd1.Print()
            GoTo PRINT_EXIT
        End If

        Do While StaPoi <= EndPoi
            Pd1.Print()
            StaPoi = DatNo
            CurPoi = 0
            PageCnt = PageCnt + 1
        Loop
PRINT_EXIT:
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Draws one page. HasMorePages is always False, so paging is driven by SubPrint's loop, not by
    ''' this event.
    ''' </summary>
    Private Sub pd_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles Pd1.PrintPage
        Call Sub枠Edt(Me, e)
        Call Sub固定部Edt(Me, e)

        If Me.DataGridView1.Rows.Count > 0 Then
            Call Sub件数Edt(Me, e)
        End If

        e.HasMorePages = False

    End Sub

    ''' <summary>
    ''' Draws the outer box, 180 by 246 mm from (13, 33), and the heading line at y 39.
    ''' </summary>
    Private Sub Sub枠Edt(ByVal sender As System.Object, _
                            ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim xWIDTH As Single = 180
        Dim yHIGHT As Single = 246

        Dim gg As Graphics
        Dim pn As Pen : Dim pn2 As Pen

        Dim xx As Single
        Dim yy As Single

        Dim shtTop As Single
        Dim shtLft As Single

        Dim wkX As Single() 'カラム位置計算
        gg = e.Graphics
        e.Graphics.PageUnit = GraphicsUnit.Millimeter

        pn = New Pen(Color.Black, 0.2F)
        pn2 = New Pen(Color.Black, 0.1F)

        '全体枠
        xx = XoffSet
        yy = YoffSet + 20
        gg.DrawRectangle(pn, xx, yy, xWIDTH, yHIGHT)
        '見出し枠
        shtTop = XoffSet : shtLft = YoffSet + 20 + 6
        gg.DrawLine(pn, shtTop, shtLft, shtTop + xWIDTH, shtLft)

        'カラム位置設定
        Dim shtCnt As Integer
        ' Column widths in mm; their running sums place vertical lines at x 28, 73, 93, 113, 133,
        ' 148, 163 and 178, the last one 15 mm inside the right edge at 193.
        ReDim wkX(7)
        wkX(0) = 15
        wkX(1) = 45
        wkX(2) = 20
        wkX(3) = 20
        wkX(4) = 20
        wkX(5) = 15
        wkX(6) = 15
        wkX(7) = 15

        '列
        shtTop = XoffSet : shtLft = YoffSet + 20
        For shtCnt = 0 To wkX.Count - 1
            shtTop = shtTop + wkX(shtCnt)
            gg.DrawLine(pn2, shtTop, shtLft, shtTop, shtLft + yHIGHT)
        Next
        '行
        shtTop = XoffSet : xx = XoffSet + xWIDTH
        For shtCnt = 0 To 29
            shtLft = YoffSet + 20 + 6 + (shtCnt * 8) 'タイトル分を除く
            gg.DrawLine(pn2, shtTop, shtLft, xx, shtLft)
        Next
        pn.Dispose()
        pn2.Dispose()

    End Sub

    Private Sub Sub固定部Edt(ByVal sender As System.Object, _
                            ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim shtCnt As Integer

        Dim fnt11 As Font
        Dim fnt13 As Font
        Dim fnt9 As Font

        Dim xx As Single
        Dim yy As Single
        Dim strPrn As String = String.Empty

        Dim wkX As Single() 'カラム位置計算
        Dim wkColmn As String()

        '印字位置原点をページの左上に設定します。
        e.Graphics.PageUnit = GraphicsUnit.Millimeter

        ''フォント生成（プリンタ出力時は無指定エラーの回避）
        fnt13 = New Font("ＭＳ Ｐゴシック", 13, FontStyle.Regular)
        fnt11 = New Font("ＭＳ Ｐゴシック", 11, FontStyle.Regular)
        fnt9 = New Font("ＭＳ Ｐゴシック", 9, FontStyle.Regular)

        ' Places the title at (93, 13), the date at (143, 19), the conditions at (14, 19) and the
        ' page number at (93, 283).
        xx = XoffSet + 80 : yy = YoffSet
        e.Graphics.DrawString("在庫一覧", fnt13, Brushes.Black, xx, yy)   'タイトル

        '作成日出力（項目タイトル）
        Dim dtToDay As Date = Today()
        Dim strDaytitle As String = "作成日　" & dtToDay.ToString("yyyy年 MM月 dd日", _
                                                            New System.Globalization.CultureInfo("ja-JP"))

        xx = XoffSet + 130 : yy = YoffSet + 6
        e.Graphics.DrawString(strDaytitle, fnt9, Brushes.Black, xx, yy)   'タイトル

        'CHG ----------------------------------- start 20141118
        Dim Dealer As Integer = 0
        Dim Group As Integer = 0
        Dim Device As Integer = 0


        ''－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－
        ''
        ''　入力条件を印字する
        ''
        ''－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－
        Dim dealer_cmbitem As Cl_ComboItem
        Dim Device_cmbitem As Cl_ComboItem
        Dim group_cmbitem As Cl_ComboItem

        'ComboBoxに選択されている値を取得
        dealer_cmbitem = CType(ComboBox1.SelectedItem, Cl_ComboItem)
        group_cmbitem = CType(ComboBox2.SelectedItem, Cl_ComboItem)
        Device_cmbitem = CType(ComboBox3.SelectedItem, Cl_ComboItem)
        '選択アイテムからコードを取得し、キー項目をセット
        Dealer = dealer_cmbitem.ItemCode
        Group = group_cmbitem.ItemCode
        Device = Device_cmbitem.ItemCode


        Dim szJyoken As String = String.Empty
        szJyoken = "抽出条件:　"

        ' Only combos with a code above 0 add their item name, each followed by two spaces; if
        ' none does, the condition line is not drawn.
        If Dealer > 0 Then
            szJyoken = szJyoken & dealer_cmbitem.ItemName & Space(2)
        End If
        If Group > 0 Then
            szJyoken = szJyoken & group_cmbitem.ItemName & Space(2)
        End If
        If Device > 0 Then
            szJyoken = szJyoken & Device_cmbitem.ItemName & Space(2)
        End If

        If (Dealer > 0) Or (Group > 0) Or (Device > 0) Then

            xx = XoffSet + 1 : yy = YoffSet + 6
            e.Graphics.DrawString(szJyoken, fnt9, Brushes.Black, xx, yy)
        End If
        'CHG ----------------------------------- end 20141118

        strPrn = "Page" & Space(2) & PageCnt.ToString

        xx = XoffSet + 80 : yy = YoffSet + 270
        e.Graphics.DrawString(strPrn, fnt9, Brushes.Black, xx, yy)

        ' Each offset is added before drawing, so wkX(0) = 0 puts the first heading at x 14 and
        ' the others at 29, 74, 94, 114, 134, 149 and 164, 1 mm right of each frame line; the
        ' widths are shifted one place from the frame's array.
        ReDim wkX(7)
        wkX(0) = 0
        wkX(1) = 15
        wkX(2) = 45
        wkX(3) = 20
        wkX(4) = 20
        wkX(5) = 20
        wkX(6) = 15
        wkX(7) = 15
        wkColmn = {"管理ID", _
                   "試薬名", _
                   "入庫日", _
                   "使用期限", _
                   "LotNo", _
                   "入庫数", _
                   "在庫数", _
                   "内訳"}

        xx = XoffSet + 1
        For shtCnt = 0 To wkX.Count - 1
            xx = xx + wkX(shtCnt) 'タイトル分を除く
            yy = YoffSet + 20 + 1.5
            strPrn = wkColmn(shtCnt)
            e.Graphics.DrawString(strPrn, fnt9, Brushes.Black, xx, yy)
        Next
        fnt13.Dispose()
        fnt11.Dispose()
        fnt9.Dispose()

    End Sub

    ''' <summary>
    ''' Draws up to 30 grid rows starting at StaPoi, and advances CurPoi and DatNo for each row so
    ''' SubPrint knows where the next page starts.
    ''' </summary>
    Private Sub Sub件数Edt(ByVal sender As System.Object, _
                        ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        e.Graphics.PageUnit = GraphicsUnit.Millimeter

        Dim xx As Single = XoffSet
        Dim yy As Single = YoffSet
        Dim szData As String = String.Empty

        Dim SzPrnW As Single

        Dim prnFnt As Font
        Dim rowsCnt As Integer
        Dim stringCnt As Integer
        Dim wkString As String : Dim wklen As Integer
        Dim szsize As SizeF

        Dim wkX As Single()
        ' Uses the same offsets as the headings, plus a ninth entry so that wkX(stringCnt + 1),
        ' the width of the column being drawn, exists for the last column.
        ReDim wkX(8)
        wkX(0) = 0
        wkX(1) = 15
        wkX(2) = 45
        wkX(3) = 20
        wkX(4) = 20
        wkX(5) = 20
        wkX(6) = 15
        wkX(7) = 15
        wkX(8) = 15

        prnFnt = New Font("ＭＳ Ｐゴシック", 10, FontStyle.Regular) '印字に使用するフォント

        For rowsCnt = StaPoi To EndPoi
            xx = XoffSet + 1
            For stringCnt = 0 To 7  '列数
                If stringCnt = 0 Then
                    szData = Me.DataGridView1.Rows(rowsCnt).Cells("管理ID").Value.ToString.Trim
                ElseIf stringCnt = 1 Then
                    ' The printed name comes from the hidden 試薬略称 column, not from the visible
                    ' 試薬名称.
                    szData = Me.DataGridView1.Rows(rowsCnt).Cells("試薬略称").Value.ToString.Trim
                ElseIf stringCnt = 2 Then
                    szData = Me.DataGridView1.Rows(rowsCnt).Cells("入庫日").Value.ToString.Trim
                ElseIf stringCnt = 3 Then
                    szData = Me.DataGridView1.Rows(rowsCnt).Cells("使用期限").Value.ToString.Trim
                ElseIf stringCnt = 4 Then
                    szData = Me.DataGridView1.Rows(rowsCnt).Cells("LotNo").Value.ToString.Trim
                ElseIf stringCnt = 5 Then
                    szData = Me.DataGridView1.Rows(rowsCnt).Cells("入庫数").Value.ToString.Trim
                ElseIf stringCnt = 6 Then
                    szData = Me.DataGridView1.Rows(rowsCnt).Cells("在庫数").Value.ToString.Trim
                ElseIf stringCnt = 7 Then
                    szData = Me.DataGridView1.Rows(rowsCnt).Cells("内訳").Value.ToString.Trim
                Else
                    szData = String.Empty
                End If
                xx = xx + wkX(stringCnt)
                ' Row slot n starts at y 40 + 8n, 1 mm below its frame line; wrapped lines
                ' continue downward by the font height.
                yy = YoffSet + 20 + 6 + 1 + (CurPoi * 8) 'タイトル分を除く
                ' For example, column 1 starts at x 29 and may use 45 mm.
                SzPrnW = wkX(stringCnt + 1)

                ' Characters are added one at a time and measured in millimetres. When the width
                ' passes SzPrnW, the last character is dropped and the line is drawn; wklen was
                ' not advanced, so that character starts the next line. A line feed ends the line
                ' and is skipped.
                wklen = 0
                Do While wklen < szData.Length
                    wkString = ""
                    Do
                        If wklen >= szData.Length OrElse szData(wklen) = vbLf Then
                            '改行または末尾なら次の行へ
                            wklen = wklen + 1
                            Exit Do
                        End If
                        wkString = wkString & szData(wklen)
                        szsize = e.Graphics.MeasureString(wkString, prnFnt)
                        '印字領域を超えたら1文字戻して次の行へ
                        If szsize.Width > SzPrnW Then
                            wkString = wkString.Substring(0, wkString.Length - 1)
                            Exit Do
                        End If
                        wklen = wklen + 1
                    Loop
                    'CHG ---- 印字領域が足りないため数値を小さい場合があるため5mm加えています
                    e.Graphics.DrawString(wkString, prnFnt, Brushes.Black, xx + CInt(IIf(stringCnt >= 5, 5, 0)), yy)
                    yy = yy + prnFnt.GetHeight(e.Graphics) '高さの加算
                Loop

            Next
            CurPoi = CurPoi + 1
            DatNo = DatNo + 1
            ' After 30 rows the page is full; the remaining rows wait for the next Print call.
            If CurPoi > 29 Then Exit For
        Next
        prnFnt.Dispose()

    End Sub

    ''' <summary>
    ''' Selects the first installed printer whose name contains Printer; if none matches, or Printer
    ''' is empty, Pd1's current printer is kept.
    ''' </summary>
    Private Sub SubPirnterSet(ByVal PaperSize As String, Optional ByVal Printer As String = "xxx", Optional ByVal Lndscp As Boolean = False, Optional ByVal PaperCase As Integer = 0)

        Dim DefoPrinter As String = Pd1.PrinterSettings.PrinterName

        'プリンター
        For Each CurPrinter As String In Drawing.Printing.PrinterSettings.InstalledPrinters
            If Not String.IsNullOrEmpty(Printer) AndAlso CurPrinter.Contains(Printer) Then
                DefoPrinter = CurPrinter
                Exit For
            End If
        Next
        Pd1.PrinterSettings.PrinterName = DefoPrinter

        '用紙サイズ
        Dim ps As Printing.PaperSize 'PaperSizeクラスの変数を宣言
        Dim PS_Type As Printing.PaperKind

        ' The checks run in the order B4, B5, A4, A5; any other text falls back to A4.
        If PaperSize.Contains("B4") Then
            PS_Type = Printing.PaperKind.B4
        ElseIf PaperSize.Contains("B5") Then
            PS_Type = Printing.PaperKind.B5
        ElseIf PaperSize.Contains("A4") Then
            PS_Type = Printing.PaperKind.A4
        ElseIf PaperSize.Contains("A5") Then
            PS_Type = Printing.PaperKind.A5
        Else
            PS_Type = Drawing.Printing.PaperKind.A4
        End If

        Dim D_fined As Boolean = False
        'サイズを取得
        For Each ps In Pd1.PrinterSettings.PaperSizes
            If ps.Kind = PS_Type Then
                Pd1.DefaultPageSettings.PaperSize = ps
                D_fined = True
            End If
        Next

        ' PaperCase 0 takes the printer's first paper source; any other index is tried and falls
        ' back to the first source if it throws, for example when the index is out of range.
        If PaperCase = 0 Then
            Pd1.DefaultPageSettings.PaperSource = Pd1.PrinterSettings.PaperSources.Item(0)
        Else
            If Pd1.PrinterSettings.PrinterName = DefoPrinter Then
                Try
                    Pd1.DefaultPageSettings.PaperSource = Pd1.PrinterSettings.PaperSources.Item(PaperCase)
                Catch ex As Exception
                    Pd1.DefaultPageSettings.PaperSource = Pd1.PrinterSettings.PaperSources.Item(0)
                End Try
            Else
                Pd1.DefaultPageSettings.PaperSource = Pd1.PrinterSettings.PaperSources.Item(0)
            End If
        End If

        Pd1.DefaultPageSettings.Landscape = Lndscp  '横向き（設定必要）

    End Sub

    ''' <summary>
    ''' F1 also reaches this handler; it only shows a notice.
    ''' </summary>
    Private Sub BtLst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtLst.Click
        MessageBox.Show("ファイル出力は扱えません。", "機能制限")
        Exit Sub

    End Sub
    '============================================

    Private Sub TxRgText_Leave(sender As Object, e As System.EventArgs) Handles TxRgText.Leave
        '前掲画面起動時の試薬情報読込
        Dim szVal As String = TxRgText.Text.Trim
        ' Turns the value into a management ID when focus leaves the box. The rules are tried in
        ' order and the first whose shape matches decides; a rule that matches but finds nothing
        ' in RgMsDt shows a dialog and ends without trying later rules. Blank input does nothing.
        If String.IsNullOrWhiteSpace(szVal) Then
            Exit Sub
        End If
        'CHG ----------------------------------- start  2019/03/15
        Dim Str_JanCode As String = String.Empty
        Dim Str_Text As String = String.Empty

        '管理ID採用のケースの場合
        If szVal.Length = 6 And IsNumeric(szVal) Then
            'データ抽出
            Dim foundrow_ As DataRow()
            ' A six-character numeric value is looked up as 試薬管理ID and used unchanged when found.
            foundrow_ = RgMsDt.Select("試薬管理ID = '" & szVal & "'")

            If foundrow_.Length > 0 Then
                Str_Text = szVal
                GoTo SEARCH1
            Else
                Using frmError = New MessegeOKDialog("未登録", "試薬管理ID: " & szVal & " は登録されていません。")
                    Dim dresult = frmError.ShowDialog
                    If dresult = Windows.Forms.DialogResult.OK Then

                    Else

                    End If
                End Using   '
                GoTo SEARCHEXIT
            End If
        End If

        ' A value of 25 or more characters that starts with "0" takes the 14 characters from index
        ' 2 as the product code.
        If szVal.Length >= 25 AndAlso szVal.Substring(0, 1) = "0" Then

            'バーコード種類がJanCode(4)の場合なら商品コードを読込
            Str_JanCode = szVal.Substring(2, 14)

            'データ抽出
            Dim foundrow_ As DataRow()
            foundrow_ = RgMsDt.Select("商品コード = '" & Str_JanCode.Replace("'", "''") & "'")

            If foundrow_.Length > 0 Then
                Str_Text = foundrow_(0)("試薬管理ID").ToString
                GoTo SEARCH1
            Else
                Using frmError = New MessegeOKDialog("未登録", "商品コード: " & Str_JanCode & " は登録されていません。")
                    Dim dresult = frmError.ShowDialog
                    If dresult = Windows.Forms.DialogResult.OK Then

                    Else

                    End If
                End Using   '
                GoTo SEARCHEXIT
            End If

        End If
        ''  CHG ----------------------------------- start  2019/03/18
        If szVal.Length = 13 AndAlso szVal.Substring(0, 1) = "4" Then
            Str_JanCode = szVal
            '  CHG ----------------------------------- end  2019/03/18
            'バーコード種類がJanCode(4)の場合なら商品コードを読み込む

            'データ抽出
            Dim foundrow_ As DataRow()
            foundrow_ = RgMsDt.Select("商品コード = '" & Str_JanCode.Replace("'", "''") & "'")

            If foundrow_.Length > 0 Then
                Str_Text = foundrow_(0)("試薬管理ID").ToString
                GoTo SEARCH1
            Else
                Using frmError = New MessegeOKDialog("未登録", "商品コード: " & Str_JanCode & " は登録されていません。")
                    Dim dresult = frmError.ShowDialog
                    If dresult = Windows.Forms.DialogResult.OK Then

                    Else

                    End If
                End Using   '
                GoTo SEARCHEXIT
            End If

        End If

        ' An 18-character value uses the six characters from index 8 as the ID with no master
        ' check, so an unknown ID just leaves the grid empty.
        If szVal.Length = 18 Then
            Str_Text = szVal.Substring(8, 6)
        Else
            Dim foundrow_ As DataRow()
            ' Other values are compared against master rows whose BarCodTyp is 2 or 3. CodSta and
            ' CodEnd are 1-based inclusive positions, so CodSta 3 and CodEnd 8 compare
            ' szVal.Substring(2, 6) with that row's product code.
            foundrow_ = RgMsDt.Select("BarCodTyp = 2 or BarCodTyp = 3")

            If foundrow_.Length > 0 Then
                Dim CodSta As Integer = 0
                Dim CodEnd As Integer = 0
                Dim JanCod As String = String.Empty
                For Idx = 0 To foundrow_.Length - 1

                    CodSta = foundrow_(Idx).Item("CodSta")
                    CodEnd = foundrow_(Idx).Item("CodEnd")
                    JanCod = foundrow_(Idx).Item("商品コード").ToString.Trim
                    ' A range that runs past the end of szVal throws; the exception is ignored and
                    ' the next master row is tried.
                    Try
                        If szVal.Substring(CodSta - 1, CodEnd - CodSta + 1) = JanCod Then
                            Str_Text = foundrow_(Idx).Item("試薬管理ID").ToString.Trim
                            GoTo SEARCH1
                        End If
                    Catch ex As Exception
                    End Try

                Next
            End If

            ' Reached when no master row matched.
            Using frmError = New MessegeOKDialog("処理不能", szVal & " は処理できません。")
                Dim dresult = frmError.ShowDialog
                If dresult = Windows.Forms.DialogResult.OK Then

                Else

                End If
            End Using   '

            GoTo SEARCHEXIT
        End If

SEARCH1:
        ' Setting an index that is not already 0 raises ComboBox1_SelectedIndexChanged. That
        ' handler clears both text boxes and runs its own unfiltered read before the filtered read
        ' below. Str_Text is local, so the ID survives. The code is cleared in any case, so the next
        ' scan does not add to it.
        Me.TxRgText.Text = String.Empty
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0
        ComboBox3.SelectedIndex = 0

        ' The ID passed as RgSysNo narrows the grid to rows with exactly that ID.
        SubZaikoRead(Str_Text)
        '  CHG ----------------------------------- end  2019/03/15
SEARCHEXIT:

    End Sub

    Private Sub TxRgNameSearch_TextChanged(sender As Object, e As System.EventArgs) Handles TxRgNameSearch.TextChanged
        '抽出条件
        If FormShow = 0 Then Exit Sub

        ' Runs on every keystroke and re-reads, filtering by the whole current text; an empty box
        ' returns without a read, so the previous results stay on screen.
        Dim szVal As String = TxRgNameSearch.Text.Trim
        If String.IsNullOrWhiteSpace(szVal) Then
            Exit Sub
        End If

        FormShow = 0 ' the combo handler would clear the name being searched
        Me.ComboBox1.SelectedIndex = 0
        Me.ComboBox2.SelectedIndex = 0
        Me.ComboBox3.SelectedIndex = 0
        FormShow = 1

        ' Passing only the name leaves RgSysNo empty, so the name filter applies.
        SubZaikoRead(, TxRgNameSearch.Text.Trim)

    End Sub
    '============================================

    Private Sub BtReSet_Click(sender As System.Object, e As System.EventArgs) Handles BtReSet.Click

        ' Clearing the name box raises TextChanged, which returns on empty text.
        Me.TxRgText.Text = String.Empty
        Me.TxRgNameSearch.Text = String.Empty

        ' Changing an index runs the combo handler and its own read; the read below also covers
        ' the case where all combos were already at index 0.
        Me.ComboBox1.SelectedIndex = 0
        Me.ComboBox2.SelectedIndex = 0
        Me.ComboBox3.SelectedIndex = 0

        '画面クリア
        SubZaikoRead()

        ' Sets the button colours directly, whatever codes the selected combo items carry.
        BtReSet.ForeColor = Color.White
        BtReSet.BackColor = Color.Silver

        Me.TxRgText.Focus()

    End Sub

    ''' <summary>
    ''' Colours the 使用期限 cell red when its date is before today and black otherwise; header cells
    ''' (row index below 0) and blank values are skipped. Convert.ToDateTime parses the YYYY/MM/DD
    ''' text built in SubZaikoRead.
    ''' </summary>
    Private Sub DataGridView1_CellFormatting(sender As System.Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        If e.RowIndex < 0 Then Exit Sub

        If e.ColumnIndex = 3 AndAlso Not String.IsNullOrWhiteSpace(e.Value.ToString) Then
            If DateDiff(DateInterval.Day, Today, Convert.ToDateTime(e.Value)) < 0 Then
                e.CellStyle.ForeColor = Color.Red
            Else
                e.CellStyle.ForeColor = Color.Black
            End If
        End If

    End Sub


End Class

''' <summary>
''' Shows order history for a date range, filtered by dealer, category and device, and narrowed
''' further by a scanned or typed reagent ID or by part of a reagent name; a click on the
''' delivery-date cell marks an order as delivered or clears that mark. Load fills the master tables
''' and combo boxes, and each later filter change, scan, reset or delivery update ends in
''' SubOrderRead, which rebuilds the grid's table from Cl_RgChuMon.RgOrderRead and applies a
''' DataView row filter. FormShow keeps the change handlers silent until Shown has run, and while
''' the name search resets the combos. The print routines lay out 30 grid rows per page and share
''' StaPoi, EndPoi, CurPoi, DatNo and PageCnt between SubHaChuPrint and the PrintPage handlers,
''' while the print and file buttons only show a restriction message.
''' </summary>
Public Class FmChuMonRirek
    ''' <summary>
    ''' Passed to Cl_RgDalog.DaLogAdd as the table name when a delivery mark is logged in
    ''' DataGridView1_CellClick.
    ''' </summary>
    Const TableName As String = "RgDaOrder"
    ''' <summary>
    ''' Reagent master table loaded once in Load and searched with DataTable.Select in
    ''' TxRgText_Leave to turn a scanned code into a management ID.
    ''' </summary>
    Private RgMsDt As New DataTable
    ''' <summary>
    ''' Snapshot of the rows left after the last row filter, in display order, refreshed on each
    ''' SubOrderRead.
    ''' </summary>
    Private dtCopy As New DataTable
    Private PrinterName As String                                                   'プリンタ名称
    ''' <summary>
    ''' First grid row index of the page being printed; SubHaChuPrint advances it to DatNo after
    ''' each page.
    ''' </summary>
    Private StaPoi As Integer = 0                                                   '行位置
    ''' <summary>
    ''' Last grid row index to print (row count minus one), fixed before the page loop starts.
    ''' </summary>
    Private EndPoi As Integer = 0                                                   '行位置
    ''' <summary>
    ''' Row slot on the current page, 0 to 29; it sets the Y position of a detail line at 8 mm per
    ''' slot and is reset for each page.
    ''' </summary>
    Private CurPoi As Integer = 0                                                   '現在位置
    ''' <summary>
    ''' Count of grid rows printed so far; it becomes the next page's StaPoi.
    ''' </summary>
    Private DatNo As Integer = 0                                                    'データ行番号
    Private PageCnt As Integer = 1                                                  'ページ数
    Private XoffSet As Single = 13                                                  'X方向オフセット
    Private YoffSet As Single = 13                                                  'Y方向オフセット
    ''' <summary>
    ''' Stays 0 during Load so that setting SelectedIndex and the date there does not trigger a
    ''' reload; TxRgNameSearch_TextChanged also drops it to 0 for a moment to mute the combo
    ''' handler.
    ''' </summary>
    Private FormShow As Integer = 0                                                 'フォーム表示完了時点に１をセット
    ''' <summary>
    ''' Created on first grid setup and reused on each rebuild, because SubOrderRead clears and
    ''' regenerates the columns every time.
    ''' </summary>
    Private SmallFont As Font

    Private Sub FmChuMonRirek_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Default range starts one month before today; DateTimePicker2 keeps its designer value as
        ' the end.
        DateTimePicker1.Value = DateAdd(DateInterval.Month, -1, Today)
        RgMsSysCodTableAdapter.FillBySysShuCod(Me.RgCtrlDBDataSet.RgMsSysCod, "PR")         'プリンタデバイス名称
        ' With no "PR" system-code row, PrinterName stays Nothing and SubPirnterSet keeps the
        ' print document's current printer.
        If Me.RgCtrlDBDataSet.RgMsSysCod.Rows.Count > 0 Then
            PrinterName = Me.RgCtrlDBDataSet.RgMsSysCod.Rows(0)("KanRiDat1").ToString.Trim
        End If

        Me.RgMsDeviceTableAdapter.Fill(Me.RgCtrlDBDataSet.RgMsDevice)                   '機器読込
        Me.RgMsGroupTableAdapter.FillByGrpNo(Me.RgCtrlDBDataSet.RgMsGroup)              '分類情報
        Me.RgMsDealerTableAdapter.Fill(Me.RgCtrlDBDataSet.RgMsDealer)                   '業者

        Dim ClRg As New Cl_RgMs
        ' Kept in RgMsDt for barcode and ID lookups; it is not reloaded while the form stays open.
        RgMsDt = ClRg.RgMsMaterRead()                                                   '試薬マスタ読込み台帳

        '業者コンボボックスセット
        For ii As Integer = 0 To Me.RgCtrlDBDataSet.RgMsDealer.Rows.Count - 1                        '業者マスタ件数取得 
            ' Column 1 of each dealer row becomes the display text and column 0 the ItemCode that
            ' SubOrderRead passes on as the dealer filter.
            ComboBox1.Items.Add(New Cl_ComboItem(Convert.ToString(Me.RgCtrlDBDataSet.RgMsDealer.Rows(ii).Item(1)), Convert.ToInt32(Me.RgCtrlDBDataSet.RgMsDealer.Rows(ii).Item(0))))
        Next
        ' Raises SelectedIndexChanged, but FormShow is still 0, so the handler returns without
        ' reloading.
        ComboBox1.SelectedIndex = 0
        '分類コンボボックスセット
        For ii As Integer = 0 To Me.RgCtrlDBDataSet.RgMsGroup.Rows.Count - 1                        '分類マスタ件数取得 
            ' For categories the display text comes from column 2 and the code from column 0.
            ComboBox2.Items.Add(New Cl_ComboItem(Convert.ToString(Me.RgCtrlDBDataSet.RgMsGroup.Rows(ii).Item(2)), Convert.ToInt32(Me.RgCtrlDBDataSet.RgMsGroup.Rows(ii).Item(0))))
        Next
        ComboBox2.SelectedIndex = 0

        '使用機器コンボボックスセット
        For ii As Integer = 0 To Me.RgCtrlDBDataSet.RgMsDevice.Rows.Count - 1                        '機器マスタ件数取得 
            ComboBox3.Items.Add(New Cl_ComboItem(Convert.ToString(Me.RgCtrlDBDataSet.RgMsDevice.Rows(ii).Item(1)), Convert.ToInt32(Me.RgCtrlDBDataSet.RgMsDevice.Rows(ii).Item(0))))
        Next
        ComboBox3.SelectedIndex = 0

        ' The single explicit initial load; the events raised above were muted by FormShow.
        SubOrderRead()                                                                  '注残台帳読込
    End Sub

    Private Sub FmChuMonRirek_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' From here on, combo and date changes reload the grid.
        FormShow = 1
        TxRgText.Focus()
    End Sub

    ''' <summary>
    ''' KeyPreview-style shortcuts: Escape closes, F1 and F12 act like the file and print buttons,
    ''' and Enter, Down and Up move focus between controls.
    ''' </summary>
    Private Sub FmChuMonRirek_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            Case Keys.Escape
                BtModri_Click(Me, e)
            Case Keys.F1
                BtLst_Click(Me, e)
            Case Keys.F12
                BtHaChu_Click(Me, e)
            Case Keys.Enter                                                             'エンターキー
                Try
                    ' Enter moves focus only where the IME is off or not controlled, so Enter can
                    ' still confirm a conversion in Japanese input fields; Shift+Enter moves
                    ' backward.
                    If Me.ActiveControl.ImeMode = Windows.Forms.ImeMode.Off Or Me.ActiveControl.ImeMode = Windows.Forms.ImeMode.NoControl Then
                        ' Any exception while reading ActiveControl here is swallowed, so Enter
                        ' then does nothing.
                        Me.ProcessTabKey(Not (e.Shift))
                    End If
                Catch ex As Exception
                End Try
            Case Keys.Down
                Me.ProcessTabKey(Not (e.Shift))
            Case Keys.Up
                ' ProcessTabKey(False) moves backward, so plain Up goes to the previous control
                ' and Shift+Up goes forward.
                Me.ProcessTabKey(e.Shift)
            Case Keys.Delete
                ' Delete and End both clear the whole text of an editable TextBox; read-only boxes
                ' are left alone.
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
        ' Marks every key as handled, including those not listed above.
        e.Handled = True
    End Sub

    Private Sub BtModri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtModri.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' One handler for all three combos: a filter change drops any ID or name search and reloads
    ''' with only the combo and date filters.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged, ComboBox2.SelectedIndexChanged, ComboBox3.SelectedIndexChanged
        If FormShow = 0 Then
            Return
        End If
        TxRgText.Text = String.Empty
        TxRgNameSearch.Text = String.Empty
        ' Clearing TxRgNameSearch above fires its TextChanged, which returns at once on empty
        ' text, so only this call reloads.
        SubOrderRead()                                                                  '注残台帳読込
    End Sub

    ''' <summary>
    ''' Both CloseUp and ValueChanged are handled, so picking a date from the drop-down can reload
    ''' the grid twice.
    ''' </summary>
    Private Sub DateTimePicker1_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.CloseUp, DateTimePicker1.ValueChanged, DateTimePicker2.CloseUp, DateTimePicker2.ValueChanged
        If FormShow = 0 Then
            Return
        End If
        TxRgText.Text = String.Empty
        TxRgNameSearch.Text = String.Empty
        SubOrderRead()                                                                  '注残台帳読込
    End Sub

    ''' <summary>
    ''' Rebuilds the grid: queries orders for the date range and combo codes, copies them into a
    ''' fixed-column table, then filters on RgSysNo (exact management ID) or, when that is blank, on
    ''' RgName (partial reagent name). An ID takes priority if both are given.
    ''' </summary>
    Private Sub SubOrderRead(Optional ByVal RgSysNo As String = "", Optional ByVal RgName As String = "")
        Dim DtCheck As Integer = 0
        Dim DtCtrl As Integer = 0
        Dim ItmNo As Integer = 0
        Dim Itm1 As Cl_ComboItem
        Dim Itm2 As Cl_ComboItem
        Dim Itm3 As Cl_ComboItem
        Itm1 = DirectCast(Me.ComboBox1.SelectedItem, Cl_ComboItem)
        Itm2 = DirectCast(Me.ComboBox2.SelectedItem, Cl_ComboItem)
        Itm3 = DirectCast(Me.ComboBox3.SelectedItem, Cl_ComboItem)
        ' An ItemCode of 0 counts as "no condition" in the reset-button coloring and in the
        ' printed header.
        DtCheck = Itm1.ItemCode                                                         '業者
        DtCtrl = Itm2.ItemCode                                                          '分類
        ItmNo = Itm3.ItemCode                                                           'システムコード

        ' Dates go to RgOrderRead as 8-character yyyyMMdd strings; the time part of the pickers is
        ' dropped.
        Dim Imd1 As String = Convert.ToString(Format(Me.DateTimePicker1.Value, "yyyyMMdd"))
        Dim Imd2 As String = Convert.ToString(Format(Me.DateTimePicker2.Value, "yyyyMMdd"))

        Dim Syukei1 As Integer = 0
        Dim ClRg As New Cl_RgChuMon                                                     '試薬操作クラス
        ' The last argument is passed as 0 in each shown call.
        Dim ZanDt As DataTable = ClRg.RgOrderRead(Imd1, Imd2, DtCheck, DtCtrl, ItmNo, Syukei1)

        ' フォームの DataGridView を設定する
        Me.DataGridView1.Columns.Clear()
        ' Column order matters: DataGridView1_CellClick and CellFormatting refer to columns by
        ' index (0 order date, 1 No, 3 reagent name, 9 delivery date), so inserting or reordering
        ' columns here would break them.
        Dim dt As New DataTable
        Dim col As DataColumn

        col = New DataColumn("注文日", GetType(String))                                 '文字列型        
        dt.Columns.Add(col)
        col = New DataColumn("No", GetType(Integer))                                    '整数型
        dt.Columns.Add(col)
        col = New DataColumn("管理ID", GetType(String))                                 '文字列型        
        dt.Columns.Add(col)
        col = New DataColumn("試薬名称", GetType(String))                               '文字列型        
        dt.Columns.Add(col)
        col = New DataColumn("業者", GetType(String))                                   '文字列型        
        dt.Columns.Add(col)
        col = New DataColumn("分類", GetType(String))                                   '文字列型        
        dt.Columns.Add(col)
        col = New DataColumn("使用機器", GetType(String))                               '文字列型        
        dt.Columns.Add(col)
        col = New DataColumn("発注数", GetType(Integer))                                '整数型        
        dt.Columns.Add(col)
        col = New DataColumn("発注日", GetType(String))                                 '文字列型        
        dt.Columns.Add(col)
        col = New DataColumn("納品日", GetType(String))                                 '文字列型        
        dt.Columns.Add(col)
        col = New DataColumn("コメント", GetType(String))                               '文字列型        
        dt.Columns.Add(col)
        ' The columns from here on are hidden in the grid but are still read by value; 試薬略称
        ' supplies the name column on the printout.
        col = New DataColumn("商品コード", GetType(String))                             '文字列型        
        dt.Columns.Add(col)
        col = New DataColumn("Seq", GetType(Integer))                                   '数値型                            
        dt.Columns.Add(col)
        col = New DataColumn("試薬略称", GetType(String))                               '文字列型        
        dt.Columns.Add(col)
        col = New DataColumn("メーカー名", GetType(String))                             '文字列型        
        dt.Columns.Add(col)
        col = New DataColumn("品番", GetType(String))                                   '文字列型        
        dt.Columns.Add(col)
        col = New DataColumn("規格容量", GetType(String))                               '文字列型        
        dt.Columns.Add(col)
        col = New DataColumn("注文者", GetType(String))                                 '文字列型        
        dt.Columns.Add(col)

        Dim dr As DataRow
        For ii As Integer = 0 To ZanDt.Rows.Count - 1
            dr = dt.NewRow()
            ' Turns an 8-character date into slash form; inserting at 6 first keeps index 4 valid,
            ' so "ABCDEFGH" becomes "ABCD/EFGH" only after the second insert and ends as
            ' "ABCD/EF/GH". A value shorter than 6 characters throws here.
            dr("注文日") = ZanDt.Rows(ii).Item("注文日").ToString.Trim.Insert(6, "/").Insert(4, "/")
            dr("No") = CInt(ZanDt.Rows(ii).Item("No"))
            dr("管理ID") = ZanDt.Rows(ii).Item("管理ID").ToString.Trim
            dr("試薬名称") = ZanDt.Rows(ii).Item("試薬名称").ToString.Trim
            dr("業者") = ZanDt.Rows(ii).Item("業者").ToString.Trim
            dr("分類") = ZanDt.Rows(ii).Item("分類").ToString.Trim
            dr("使用機器") = ZanDt.Rows(ii).Item("使用機器").ToString.Trim
            ' The order quantity shown is the ordered count plus the correction count, so 10
            ' ordered with a correction of -2 shows 8.
            dr("発注数") = CInt(ZanDt.Rows(ii).Item("注文数")) + CInt(ZanDt.Rows(ii).Item("修正数"))
            dr("発注日") = ZanDt.Rows(ii).Item("Rsv1").ToString.Trim
            ' Stored raw (8 characters, empty or "99999999" as the delivered mark) so CellClick
            ' can compare it; slashes are added only for display in CellFormatting.
            dr("納品日") = ZanDt.Rows(ii).Item("DelivedYmd").ToString.Trim
            dr("コメント") = ZanDt.Rows(ii).Item("コメント").ToString.Trim
            dr("商品コード") = ZanDt.Rows(ii).Item("商品コード").ToString.Trim
            dr("Seq") = CInt(ZanDt.Rows(ii).Item("Seq"))
            dr("試薬略称") = ZanDt.Rows(ii).Item("試薬略称").ToString.Trim
            dr("メーカー名") = ZanDt.Rows(ii).Item("メーカー名").ToString.Trim
            dr("品番") = ZanDt.Rows(ii).Item("品番").ToString.Trim
            dr("規格容量") = ZanDt.Rows(ii).Item("規格容量").ToString.Trim
            dr("注文者") = ZanDt.Rows(ii).Item("注文者").ToString.Trim
            dt.Rows.Add(dr)
        Next
        '検索条件にて抽出
        Dim dv As DataView = New DataView(dt)
        If Not String.IsNullOrWhiteSpace(RgSysNo) Then
            ' Single quotes are doubled so the ID stays one RowFilter string literal.
            dv.RowFilter = "管理ID ='" & RgSysNo.Trim.Replace("'", "''") & "'"         '管理IDで抽出
        ElseIf Not String.IsNullOrWhiteSpace(RgName) Then
            ' Square brackets, * and % are each wrapped in brackets so they match literally inside
            ' the LIKE pattern, for example "50%" becomes "50[%]", and then quotes are doubled;
            ' the outer % signs give a contains search.
            dv.RowFilter = "試薬名称 Like '%" & System.Text.RegularExpressions.Regex.Replace(RgName, "[\[\]*%]", "[$0]").Replace("'", "''") & "%'"
        Else
            dv.RowFilter = String.Empty
        End If
        ' Binding a new DataView makes the grid regenerate its columns, which is why SubDGV1Setup
        ' must run after this line and not before.
        Me.DataGridView1.DataSource = dv
        dtCopy = dv.ToTable                                                             '検索後　データテーブルコピー

        Call SubDGV1Setup()                                                             'DataGridView 列設定

        ' Without clearing the current cell, the grid would select its first row after each
        ' reload.
        Me.DataGridView1.CurrentCell = Nothing                                          '行選択を解除します
        Me.DataGridView1.ClearSelection()
        ' The reset button turns pink while any combo, ID or name filter is active; the date range
        ' alone does not count.
        If ItmNo > 0 Or DtCheck > 0 Or DtCtrl > 0 Or Not String.IsNullOrWhiteSpace(RgSysNo) Or Not String.IsNullOrWhiteSpace(RgName) Then
            BtReSet.ForeColor = Color.Black
            BtReSet.BackColor = Color.LightPink
        Else
            BtReSet.ForeColor = Color.White
            BtReSet.BackColor = Color.Silver
        End If
        ' Focus is not pulled away while the user types in the name box, because each keystroke
        ' there reloads the grid through this method.
        If Not TxRgNameSearch.Focused Then TxRgText.Focus()
    End Sub

    ''' <summary>
    ''' Styles the regenerated columns: all read-only, unsortable and left-aligned at 100 px, then
    ''' hides helper columns and sets individual widths and fonts.
    ''' </summary>
    Private Sub SubDGV1Setup()
        '画面表示　DataGridViewの状態の整備
        For Each c As DataGridViewColumn In Me.DataGridView1.Columns
            ' Sorting is disabled so grid row order stays the same as the query order that the
            ' printout walks by row index.
            c.SortMode = DataGridViewColumnSortMode.NotSortable
            c.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            c.Width = 100
            c.ReadOnly = True
        Next c
        ' Index 3 is the reagent name, so No, management ID and reagent name, together with the
        ' order date, stay in view while scrolling sideways.
        Me.DataGridView1.Columns(3).Frozen = True
        Me.DataGridView1.Columns("商品コード").Visible = False
        Me.DataGridView1.Columns("Seq").Visible = False
        ' Hidden columns keep their values, so Sub件数Edt can still read them.
        Me.DataGridView1.Columns("使用機器").Visible = False
        Me.DataGridView1.Columns("試薬略称").Visible = False
        Me.DataGridView1.Columns("メーカー名").Visible = False
        Me.DataGridView1.Columns("品番").Visible = False
        Me.DataGridView1.Columns("規格容量").Visible = False

        Me.DataGridView1.Columns("No").Width = 50
        Me.DataGridView1.Columns("管理ID").Width = 80
        Me.DataGridView1.Columns("試薬名称").Width = 300
        Me.DataGridView1.Columns("発注数").Width = 70

        Me.DataGridView1.Columns("コメント").Width = 300
        Me.DataGridView1.Columns("注文者").Width = 70

        '業者、分類列のフォント変更
        If SmallFont Is Nothing Then SmallFont = New Font(DataGridView1.DefaultCellStyle.Font.FontFamily, 10, FontStyle.Regular)
        Me.DataGridView1.Columns("業者").DefaultCellStyle.Font = SmallFont
        Me.DataGridView1.Columns("分類").DefaultCellStyle.Font = SmallFont

        Me.DataGridView1.Columns("No").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DataGridView1.Columns("発注数").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        Me.DataGridView1.ColumnHeadersDefaultCellStyle.Font = SmallFont
        Me.DataGridView1.DefaultCellStyle.ForeColor = Color.Black
    End Sub

    Private Sub BtHaChu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtHaChu.Click
        MessageBox.Show("印刷処理は扱えません。", "機能制限")
    End Sub

    ''' <summary>
    ''' Prints the grid with one Pd1.Print call per page of up to 30 rows. With 65 rows, EndPoi is
    ''' 64: page 1 prints rows 0–29 (DatNo 30), page 2 rows 30–59, page 3 rows 60–64 (DatNo 65), and
    ''' the loop stops because StaPoi 65 is greater than 64.
    ''' </summary>
    Private Sub SubHaChuPrint()
        Cursor = Cursors.WaitCursor                                                     'ビジー状態のカーソルにする
        Call SubPirnterSet("A4", PrinterName, False)                                    'プリンタ設定
        StaPoi = 0                                                                      '開始位置
        CurPoi = 0                                                                      'カレント位置
        DatNo = 0                                                                       'データ行位置
        PageCnt = 1                                                                     'ページ数
        ' An empty grid still prints one page with the frame and headings.
        If Me.DataGridView1.Rows.Count > 0 Then
            EndPoi = DataGridView1.Rows.Count - 1                                       '終了位置
        Else
            Pd1.Print()
            Cursor = Cursors.Default                                                    'デフォルトカーソルにする
            Exit Sub
        End If
        Do While StaPoi <= EndPoi
            ' Each call is a separate print job, because pd_PrintPage sets HasMorePages to False
            ' and Sub件数Edt stops after 30 rows.
            Pd1.Print()
            StaPoi = DatNo                                                              '開始位置
            CurPoi = 0                                                                  'カレント位置
            ' PageCnt goes up only after the page is printed, so Sub固定部Edt shows 1 on the first
            ' page.
            PageCnt = PageCnt + 1                                                       'ページ数
        Loop
        Cursor = Cursors.Default                                                        'デフォルトカーソルにする
    End Sub
    '＜印刷処理＞ ------------------------------------------------------------------------
    Private Sub pd_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles Pd1.PrintPage
        Call Sub枠Edt(Me, e)
        Call Sub固定部Edt(Me, e)
        If Me.DataGridView1.Rows.Count > 0 Then
            Call Sub件数Edt(Me, e)
        End If
        e.HasMorePages = False
    End Sub

    ''' <summary>
    ''' Draws the 180 mm wide by 246 mm tall table frame, 20 mm below the top offset, with a heading
    ''' band 6 mm deep, column dividers and 8 mm row lines.
    ''' </summary>
    Private Sub Sub枠Edt(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim PrtHeight As Single = 180                                            '印字可能幅 180mm
        Dim PrtWidth As Single = 246                                             '印字可能高さ 246mm  枠
        e.Graphics.PageUnit = GraphicsUnit.Millimeter

        Dim myPen As System.Drawing.Pen                                          'ラインオブジェクト
        Dim midPen As System.Drawing.Pen                                         'ラインオブジェクト
        myPen = New System.Drawing.Pen(System.Drawing.Color.Black, 0.2F)         '枠線
        midPen = New System.Drawing.Pen(System.Drawing.Color.Black, 0.1F)        '項目枠線

        e.Graphics.DrawRectangle(myPen, XoffSet, YoffSet + 20, PrtHeight, PrtWidth)   '印字可能幅　枠描画     
        e.Graphics.DrawLine(myPen, XoffSet, YoffSet + 20 + 6, XoffSet + PrtHeight, YoffSet + 20 + 6)  'Col Name 下枠 

        '項目枠 間隔指定 mm
        Dim ItmWidth() As Single = {20, 15, 45, 15, 30, 20, 20}

        Dim Gyo1 As Single = XoffSet                                            '開始X方向位置
        Dim Gyo2 As Single = YoffSet + 20                                       '開始Y方向位置
        Dim Gyo3 As Single = YoffSet + 20 + PrtWidth                            '終了Y方向位置

        For ii As Integer = 0 To ItmWidth.Count - 1
            Gyo1 = Gyo1 + ItmWidth(ii)
            e.Graphics.DrawLine(midPen, Gyo1, Gyo2, Gyo1, Gyo3)
        Next

        Gyo1 = XoffSet                                                          '開始X方向位置
        Gyo3 = XoffSet + PrtHeight                                              '終了X方向位置
        '項目間枠
        For iii As Integer = 0 To 29
            Gyo2 = YoffSet + 20 + 6 + (iii * 8)
            e.Graphics.DrawLine(midPen, Gyo1, Gyo2, Gyo3, Gyo2)
        Next
        myPen.Dispose()
        midPen.Dispose()
    End Sub

    ''' <summary>
    ''' Prints the title, creation date, search period, active combo filters, page number and the
    ''' column headings.
    ''' </summary>
    Private Sub Sub固定部Edt(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim Msg As String = String.Empty
        e.Graphics.PageUnit = GraphicsUnit.Millimeter
        Dim ft1 As New Font("ＭＳ Ｐゴシック", 13, FontStyle.Regular)                   '題名
        Dim ft2 As New Font("ＭＳ Ｐゴシック", 11, FontStyle.Regular)
        Dim ft3 As New Font("ＭＳ Ｐゴシック", 9, FontStyle.Regular)

        e.Graphics.DrawString("発注履歴", ft1, System.Drawing.Brushes.Black, XoffSet + 80, YoffSet)
        Dim nowDay As Date = Today
        ' A ja-JP culture is given explicitly so the 年/月/日 pattern and digits do not depend on the
        ' machine culture.
        Dim dayString As String = "作成日　" + nowDay.ToString("yyyy年 MM月 dd日", New System.Globalization.CultureInfo("ja-JP"))
        e.Graphics.DrawString(dayString, ft3, System.Drawing.Brushes.Black, XoffSet + 130, YoffSet + 6)

        '検索条件グループ
        Dim DtCheck As Integer = 0
        Dim DtCtrl As Integer = 0
        Dim ItmNo As Integer = 0
        Dim Itm1 As Cl_ComboItem
        Dim Itm2 As Cl_ComboItem
        Dim Itm3 As Cl_ComboItem
        Itm1 = DirectCast(Me.ComboBox1.SelectedItem, Cl_ComboItem)
        Itm2 = DirectCast(Me.ComboBox2.SelectedItem, Cl_ComboItem)
        Itm3 = DirectCast(Me.ComboBox3.SelectedItem, Cl_ComboItem)
        DtCheck = Itm1.ItemCode         '業者
        DtCtrl = Itm2.ItemCode          '分類
        ItmNo = Itm3.ItemCode           'システムコード

        Msg = "抽出条件:　"
        If DtCheck > 0 Then
            Msg = Msg & Itm1.ItemName & "  "
        End If
        If DtCtrl > 0 Then
            Msg = Msg & Itm2.ItemName & "  "
        End If
        If ItmNo > 0 Then
            Msg = Msg & Itm3.ItemName & "  "
        End If
        ' The condition line appears only when at least one combo has a non-zero code; it shares
        ' the left side of the 6 mm line below the period.
        If DtCheck > 0 Or DtCtrl > 0 Or ItmNo > 0 Then
            e.Graphics.DrawString(Msg, ft3, System.Drawing.Brushes.Black, XoffSet + 1, YoffSet + 6)
        End If

        Dim dt1 As String = Convert.ToString(Format(Me.DateTimePicker1.Value, "yyyy/MM/dd"))
        Dim dt2 As String = Convert.ToString(Format(Me.DateTimePicker2.Value, "yyyy/MM/dd"))
        Msg = "期間  " & dt1 & " ～ " & dt2
        e.Graphics.DrawString(Msg, ft3, System.Drawing.Brushes.Black, XoffSet + 1, YoffSet)

        Msg = "Page  " & PageCnt.ToString
        ' The page number sits at 270 mm, below the table frame that ends at 266 mm.
        e.Graphics.DrawString(Msg, ft3, System.Drawing.Brushes.Black, XoffSet + 80, YoffSet + 270)

        '項目枠 間隔指定 mm
        Dim ItmWidth() As Single = {0, 20, 15, 45, 15, 30, 20}
        Dim ItmName() As String = {"注文日", "管理ID", "試薬名", "発注数", "業者", "発注日", "納品日"}

        Dim Gyo1 As Single = XoffSet + 1                                            '開始X方向位置
        Dim Gyo2 As Single                                                          '開始Y方向位置

        For ii As Integer = 0 To ItmWidth.Count - 1
            Gyo1 = Gyo1 + ItmWidth(ii)
            Gyo2 = YoffSet + 20 + 1.5                                                '項目名 Y方向位置
            Msg = ItmName(ii)
            e.Graphics.DrawString(Msg, ft3, System.Drawing.Brushes.Black, Gyo1, Gyo2)
        Next
        ft1.Dispose()
        ft2.Dispose()
        ft3.Dispose()
    End Sub

    ''' <summary>
    ''' Prints grid rows StaPoi to EndPoi, seven columns each, into 8 mm slots; it advances CurPoi
    ''' and DatNo per row and stops after the 30th slot so SubHaChuPrint can start a new page.
    ''' </summary>
    Private Sub Sub件数Edt(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim Gyo2 As Single                                                          '開始Y方向位置
        e.Graphics.PageUnit = GraphicsUnit.Millimeter

        Dim X As Single = XoffSet
        Dim Y As Single = YoffSet
        Dim Msg As String = String.Empty

        ' Index jj adds the width of the previous column to X, and index jj+1 is the width of
        ' column jj itself, so the eighth entry only serves as the limit of the last column.
        Dim ItmWidth() As Single = {0, 20, 15, 45, 15, 30, 20, 20}            '項目枠 間隔指定 mm
        Dim ft1 As New Font("ＭＳ Ｐゴシック", 10, FontStyle.Regular)          '明細

        For ii As Integer = StaPoi To EndPoi
            X = XoffSet + 1
            For jj As Integer = 0 To 6
                If jj = 0 Then Msg = Me.DataGridView1.Rows(ii).Cells("注文日").Value.ToString.Trim
                If jj = 1 Then Msg = Me.DataGridView1.Rows(ii).Cells("管理ID").Value.ToString.Trim
                ' The short reagent name (試薬略称) is printed under the heading 試薬名, not the full
                ' name shown in the grid.
                If jj = 2 Then Msg = Me.DataGridView1.Rows(ii).Cells("試薬略称").Value.ToString.Trim
                If jj = 3 Then Msg = Me.DataGridView1.Rows(ii).Cells("発注数").Value.ToString.Trim
                If jj = 4 Then Msg = Me.DataGridView1.Rows(ii).Cells("業者").Value.ToString.Trim
                If jj = 5 Then Msg = Me.DataGridView1.Rows(ii).Cells("発注日").Value.ToString.Trim
                If jj = 6 Then Msg = Me.DataGridView1.Rows(ii).Cells("納品日").Value.ToString.Trim
                If jj > 6 Then
                    Msg = String.Empty
                End If

                X = X + ItmWidth(jj)
                ' Each row starts 1 mm below its ruled line: slot 0 at 27 mm and slot 29 at 259 mm
                ' below the top offset.
                Gyo2 = YoffSet + 20 + 6 + 1 + (CurPoi * 8)                               '明細行 Y方向位置

                Dim maxWidth As Single = ItmWidth(jj + 1)
                Dim currentline As String = ""
                Dim currentWidth As Single
                Dim ii2 As Integer = 0
                ' Wraps the text by measuring character by character: when the next character
                ' would make the line wider than the column, it is left for the next line; a line
                ' feed also starts a new line. Each extra line moves down one font height, so long
                ' text can run past the 8 mm slot into the next row.
                While ii2 < Msg.Length
                    currentline = ""
                    Do While True
                        If ii2 >= Msg.Length OrElse Msg(ii2) = vbLf Then                   'vbLf is Line Feed (the new line character)
                            ii2 += 1                                                       'Move past the line feed
                            Exit Do                                                        'Exit the inner loop
                        End If

                        currentline &= Msg(ii2)

                        currentWidth = e.Graphics.MeasureString(currentline, ft1).Width
                        If currentWidth > maxWidth Then
                            currentline = currentline.Substring(0, currentline.Length - 1)
                            Exit Do                                                         'Exit the inner loop
                        End If

                        ii2 += 1
                    Loop
                    ' The quantity column (jj = 3) is shifted 5 mm to the right.
                    e.Graphics.DrawString(currentline, ft1, System.Drawing.Brushes.Black, X + CInt(IIf(jj = 3, 5, 0)), Gyo2)
                    Gyo2 += ft1.GetHeight(e.Graphics)
                End While
            Next
            CurPoi = CurPoi + 1
            DatNo += 1
            ' Thirty rows per page; CurPoi is left at 30 and SubHaChuPrint resets it to 0 before
            ' the next page.
            If CurPoi > 29 Then
                Exit For
            End If
        Next
        ft1.Dispose()
    End Sub

    ''' <summary>
    ''' Chooses the first installed printer whose name contains Printer, otherwise keeps the current
    ''' one, then sets the paper kind, paper source and orientation on Pd1's default page settings.
    ''' </summary>
    Private Sub SubPirnterSet(ByVal PaperSize As String, Optional ByVal Printer As String = "xxx", Optional ByVal Lndscp As Boolean = False, Optional ByVal PaperCase As Integer = 0)
        Dim DeviceName As String = Pd1.PrinterSettings.PrinterName
        Dim Prt As String
        For Each Prt In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            ' A partial match is enough, so a stored name that is part of several printer names
            ' picks whichever comes first in the installed list.
            If Not String.IsNullOrEmpty(Printer) AndAlso Prt.Contains(Printer) Then
                DeviceName = Prt
                Exit For
            End If
        Next
        Pd1.PrinterSettings.PrinterName = DeviceName

        Dim Size4 As System.Drawing.Printing.PaperKind      '用紙サイズ
        ' Checks run in this order, so a string naming more than one size takes the first match;
        ' an unknown size falls back to A4.
        If PaperSize.Contains("B4") Then
            Size4 = System.Drawing.Printing.PaperKind.B4
        ElseIf PaperSize.Contains("B5") Then
            Size4 = System.Drawing.Printing.PaperKind.B5
        ElseIf PaperSize.Contains("A4") Then
            Size4 = System.Drawing.Printing.PaperKind.A4
        ElseIf PaperSize.Contains("A5") Then
            Size4 = System.Drawing.Printing.PaperKind.A5
        Else
            Size4 = System.Drawing.Printing.PaperKind.A4
        End If

        Dim ps As Drawing.Printing.PaperSize
        Dim flg As Boolean = False

        ' The loop does not stop at a match, so when a driver lists the same kind twice the last
        ' entry wins; with no match the printer's default paper size stays.
        For Each ps In Pd1.PrinterSettings.PaperSizes
            '用紙サイズコレクションより該当用紙を選択
            If ps.Kind = Size4 Then
                Pd1.DefaultPageSettings.PaperSize = ps
                flg = True
            End If
        Next
        If PaperCase = 0 Then
            ' PaperCase 0 picks the driver's first paper source.
            Pd1.DefaultPageSettings.PaperSource = Pd1.PrinterSettings.PaperSources(0)
        Else
            If Pd1.PrinterSettings.PrinterName = DeviceName Then
                Try
                    ' A tray index the driver does not have throws, and the first source is used
                    ' instead.
                    Pd1.DefaultPageSettings.PaperSource = Pd1.PrinterSettings.PaperSources(PaperCase)
                Catch ex As Exception
                    Pd1.DefaultPageSettings.PaperSource = Pd1.PrinterSettings.PaperSources(0)
                End Try
            Else
                Pd1.DefaultPageSettings.PaperSource = Pd1.PrinterSettings.PaperSources(0)
            End If
        End If
        '用紙の向きを設定
        Pd1.DefaultPageSettings.Landscape = Lndscp '印刷方向
    End Sub

    ''' <summary>
    ''' F1 in the KeyUp handler also ends here.
    ''' </summary>
    Private Sub BtLst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtLst.Click
        MessageBox.Show("ファイル出力は扱えません。", "機能制限")
    End Sub

    ''' <summary>
    ''' Turns what was typed or scanned into a reagent management ID and filters the grid to that
    ''' ID; recognized formats are tested in order by length and prefix, and an unknown or
    ''' unregistered code shows a dialog and leaves the grid unchanged.
    ''' </summary>
    Private Sub TxRgText_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxRgText.Leave
        '管理ID入力後、フォーカスが離れた場合
        Dim strTemp As String = TxRgText.Text.Trim
        If String.IsNullOrWhiteSpace(strTemp) Then
            Return
        End If
        Dim Strfl As String = String.Empty
        Dim strTehi As String = String.Empty
        ' Six numeric characters are treated as a management ID and must exist in the master
        ' before filtering.
        If strTemp.Length = 6 And IsNumeric(strTemp) Then
            '管理ID 入力の場合
            Dim temps() As DataRow = RgMsDt.Select("試薬管理ID = '" & strTemp & "'")            '試薬商品マスタークエリー
            If temps.Length > 0 Then
                '登録されている管理ID
                strTehi = strTemp
                GoTo CheckName
            Else
                Using msgForm As New MessegeOKDialog("未登録", "試薬管理ID: " & strTemp & " は登録されていません。")
                    Dim ret As DialogResult = msgForm.ShowDialog()
                    If ret = DialogResult.OK Then
                    End If
                End Using
                GoTo ExitDef
            End If
        ElseIf strTemp.Length >= 25 AndAlso strTemp.Substring(0, 1) = "0" Then
            'バーコード
            '商品コード：0で始まる14桁  + 生産終了日：YYMMDD(6桁)  + Lot: Alpha+Num(2～12桁)
            Strfl = strTemp.Substring(2, 14)
            ' Only the first matching master row is used when several share a product code.
            Dim temps() As DataRow = RgMsDt.Select("商品コード = '" & Strfl.Replace("'", "''") & "'")              '試薬商品マスタークエリー
            If temps.Length > 0 Then
                '登録されている管理ID
                strTehi = temps(0)("試薬管理ID").ToString()
                GoTo CheckName
            Else
                Using msgForm As New MessegeOKDialog("未登録", "商品コード: " & Strfl & " は登録されていません。")
                    Dim ret As DialogResult = msgForm.ShowDialog()
                    If ret = DialogResult.OK Then
                    End If
                End Using
                GoTo ExitDef
            End If
        ElseIf strTemp.Length = 13 AndAlso strTemp.Substring(0, 1) = "4" Then
            'バーコードで管理IDがない場合 JAN番号
            Strfl = strTemp
            Dim temps() As DataRow = RgMsDt.Select("商品コード = '" & Strfl.Replace("'", "''") & "'")              '試薬商品マスタークエリー
            If temps.Length > 0 Then
                '登録されている管理ID
                strTehi = temps(0)("試薬管理ID").ToString()
                GoTo CheckName
            Else
                Using msgForm As New MessegeOKDialog("未登録", "商品コード: " & Strfl & " は登録されていません。")
                    Dim ret As DialogResult = msgForm.ShowDialog()
                    If ret = DialogResult.OK Then
                    End If
                End Using
                GoTo ExitDef
            End If
        ElseIf strTemp.Length = 18 Then
            '18桁コード：9桁目から6桁を管理IDとする
            strTehi = strTemp.Substring(8, 6)
        ElseIf strTemp.Length = 16 AndAlso strTemp.Substring(0, 2) = "01" Then
            'AI(2桁)  AI(14桁)
            'GS1-AI 商品コード：01で始まり、続く14桁
            Strfl = strTemp.Substring(2, 14)
            Dim temps() As DataRow = RgMsDt.Select("商品コード = '" & Strfl.Replace("'", "''") & "'")              '試薬商品マスタークエリー
            If temps.Length > 0 Then
                '登録されている管理ID
                strTehi = temps(0)("試薬管理ID").ToString()
                GoTo CheckName
            Else
                Using msgForm As New MessegeOKDialog("未登録", "商品コード: " & Strfl & " は登録されていません。")
                    Dim ret As DialogResult = msgForm.ShowDialog()
                    If ret = DialogResult.OK Then
                    End If
                End Using
                GoTo ExitDef
            End If
        Else
            '上記以外の場合
            'バーコード管理番号指定対象抽出
            Dim temps() As DataRow = RgMsDt.Select("BarCodTyp = 2 or BarCodTyp = 3")
            If temps.Length > 0 Then
                'バーコードの管理名称を探す
                Dim iStar As Integer = 0
                Dim iEnd As Integer = 0
                Dim strCod As String = String.Empty
                For iRow As Integer = 0 To temps.Length - 1
                    iStar = CInt(temps(iRow)("CodSta"))
                    iEnd = CInt(temps(iRow)("CodEnd"))
                    strCod = temps(iRow)("商品コード").ToString().Trim()
                    Try
                        If strTemp.Substring(iStar - 1, iEnd - iStar + 1) = strCod Then
                            strTehi = temps(iRow)("試薬管理ID").ToString().Trim()
                            GoTo CheckName
                        End If
                    Catch ex As Exception

                    End Try

                Next iRow
            End If

            Using msgForm As New MessegeOKDialog("処理不能", strTemp & " は処理できません。")
                Dim ret As DialogResult = msgForm.ShowDialog()
                If ret = DialogResult.OK Then

                End If
            End Using
            GoTo ExitDef
        End If
' Resetting the combos while FormShow is 1 fires their handler, which reloads without a filter for
' each combo whose index actually changes; the SubOrderRead call at the end then applies the ID
' filter last.
CheckName:
        TxRgText.Text = String.Empty   ' so the next scan does not add to this code
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0
        ComboBox3.SelectedIndex = 0
        SubOrderRead(strTehi)
' Jump target for the failure paths, so they skip the combo reset and reload.
ExitDef:
    End Sub

    ''' <summary>
    ''' Reloads on each keystroke with a contains match on the reagent name; clearing the box does
    ''' not reload, so the last filtered list stays until another filter changes.
    ''' </summary>
    Private Sub TxRgNameSearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxRgNameSearch.TextChanged
        If FormShow = 0 Then
            Return
        End If
        Dim strTemp As String = TxRgNameSearch.Text.Trim

        If String.IsNullOrWhiteSpace(strTemp) Then
            Return
        End If
        FormShow = 0 ' the combo handler would clear the name being searched
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0
        ComboBox3.SelectedIndex = 0
        FormShow = 1
        SubOrderRead("", strTemp)      '試薬名称の一部による画面検索
    End Sub

    ''' <summary>
    ''' Clears both search boxes and returns the combos to their first entry; each combo change
    ''' already reloads through its handler, and the final call covers the case where no index
    ''' changed.
    ''' </summary>
    Private Sub BtReSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtReSet.Click
        TxRgText.Text = String.Empty
        TxRgNameSearch.Text = String.Empty
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0
        ComboBox3.SelectedIndex = 0
        SubOrderRead()
        BtReSet.ForeColor = Color.White
        BtReSet.BackColor = Color.Silver
        TxRgText.Focus()
    End Sub
    ''' <summary>
    ''' 注文データの該当注文を納品済みとする操作
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 Then
            Return
        End If
        If e.ColumnIndex <> 9 Then
            Return
        End If
        Dim intRet As Integer = 0
        Dim intketsuFlg As Integer = 0
        Dim strMessege As String = String.Empty
        Dim strReminds As String = String.Empty
        '納品日　クリックイベント
        If String.IsNullOrWhiteSpace(Me.DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString()) Then
            strMessege = "No: " & Me.DataGridView1.Rows(e.RowIndex).Cells(1).Value.ToString() & "　" &
                        Me.DataGridView1.Rows(e.RowIndex).Cells(3).Value.ToString() & vbCrLf & "を納品済みとしてよろしいですか。 "
            ' intketsuFlg 1 means setting the mark; 0 means clearing it, and then an empty string
            ' is written.
            intketsuFlg = 1
        ElseIf Me.DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString().Trim() = "99999999" Then
            strMessege = "No: " & Me.DataGridView1.Rows(e.RowIndex).Cells(1).Value.ToString() & "　" &
                        Me.DataGridView1.Rows(e.RowIndex).Cells(3).Value.ToString() & vbCrLf & "を納品済み指定を解除してよろしいですか。 "
        Else
            '納品日有り　→　納品済みの解除はNG
            strMessege = "No: " & Me.DataGridView1.Rows(e.RowIndex).Cells(1).Value.ToString() & "　" &
                        Me.DataGridView1.Rows(e.RowIndex).Cells(3).Value.ToString() & vbCrLf & "は、入庫処理と連動しています。 " & vbCrLf & "納品済みを解除できません。"
            Using CmForm As New MessegeOKDialog("納品済み解除不可", strMessege)
                Dim ret As DialogResult = CmForm.ShowDialog()
            End Using

            Return
        End If

        Using ctmForm As New MessegeYesNoDialog("納品済み指定", strMessege)
            Dim ret As DialogResult = ctmForm.ShowDialog()
            If ret <> DialogResult.Yes Then
                Return
            End If
        End Using
        '書き換え処理
        strReminds = "RgDaOrder- Ymd:" & Me.DataGridView1.Rows(e.RowIndex).Cells(0).Value.ToString() & "  No:" & Me.DataGridView1.Rows(e.RowIndex).Cells(1).Value.ToString() & " >>納品済み指定 担当:"
        ' Cancelling or leaving the initial prompt empty aborts after the Yes answer, without any
        ' update.
        Dim stTantou As String = FcTantoInput()
        If String.IsNullOrWhiteSpace(stTantou) Then
            Return
        Else
            strReminds = strReminds & stTantou
        End If

        Dim ClCyu As New Cl_RgChuMon
        ' The order date is passed without slashes, back in its 8-character stored form, together
        ' with the order No as a Short.
        intRet = ClCyu.RgOrderDelivedUpd(Me.DataGridView1.Rows(e.RowIndex).Cells("注文日").Value.ToString.Replace("/", ""), CShort(Me.DataGridView1.Rows(e.RowIndex).Cells("No").Value),
                                         IIf(intketsuFlg = 1, "99999999", "").ToString, stTantou)
        If intRet = 1 Then
            Dim ClRgLog As New Cl_RgDalog
            ' Log code "302" records setting the delivered mark and "309" records clearing it.
            Dim dlRet As Boolean = ClRgLog.DaLogAdd(TableName, IIf(intketsuFlg = 1, "302", "309").ToString(), strReminds)
        ElseIf intRet = -1 Then
            MessageBox.Show("納品済み指定に失敗しました。", "納品済み指定失敗", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
        ' Reloads with no ID or name filter, so an active search is dropped after each update
        ' attempt.
        SubOrderRead()                                                                  '注残台帳読込
    End Sub

    ''' <summary>
    ''' Display-only formatting of the delivery date: 8 characters gain slashes, so "99999999" shows
    ''' as "9999/99/99", and an empty value stays empty.
    ''' </summary>
    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        If e.RowIndex < 0 Then
            Return
        End If
        If e.ColumnIndex <> 9 Then
            Return
        End If
        If Not String.IsNullOrWhiteSpace(e.Value.ToString()) Then
            e.Value = e.Value.ToString().Insert(6, "/").Insert(4, "/")
        End If
    End Sub

    ''' <summary>
    ''' Asks for the operator's initials with IME off; InputBox returns an empty string on Cancel,
    ''' which the caller treats as abort. Input longer than 10 characters is cut, so "ABCDEFGHIJKL"
    ''' becomes "ABCDEFGHIJ".
    ''' </summary>
    Public Function FcTantoInput() As String
        Me.ActiveControl.ImeMode = System.Windows.Forms.ImeMode.Off                     'IMEオフで入力受付
        Dim propInit As String = String.Empty
        propInit = InputBox("操作した担当者のイニシャルを入力してください。" & vbCrLf & vbCrLf & "空欄またはキャンセルの場合、処理を中止します。", "操作担当記録")
        If Not String.IsNullOrWhiteSpace(propInit) Then
            Return propInit.Substring(0, Math.Min(10, propInit.Length))
        Else
            Return String.Empty
        End If
    End Function

End Class

' Lists recent reagent order rows for a chosen dealer, group and device. It lets the user stamp
' the unordered rows with an order date and print an order sheet, and lets a stamped date be
' cleared again. Load fills the master tables, the combo boxes and up to seven dealer shortcut
' buttons, then SubOrderRead queries the orders and rebinds DataGridView1; once the form has been
' shown, changing any filter runs it again. Ordering, started by F12, BtHaChu, a dealer button or
' F1 to F7, asks for the operator's initials, updates each row that has a blank order date, logs
' it, prints through Pd1 and refreshes. Printing is paged by the shared StaPoi, EndPoi, CurPoi and
' DatNo fields, which SubHaChuPrint resets and Sub件数Edt advances.
Option Strict Off

Imports System.Drawing.Printing

Public Class FmChuMonLst

    ''' <summary>
    ''' Table name written with every log entry that DaLogAdd makes from this form.
    ''' </summary>
    Const TableName As String = "RgDaOrder"

    ''' <summary>
    ''' Printer name substring, read from the first 'PR' system code row at load; SubPirnterSet
    ''' matches it against the installed printers.
    ''' </summary>
    Dim PrinterName As String
    ''' <summary>
    ''' Paging state for printing: StaPoi is the first grid row of the current page, EndPoi the last
    ''' grid row to print, CurPoi the row slot on the current page (0 to 25) and DatNo the next grid
    ''' row to print.
    ''' </summary>
    Dim StaPoi As Integer = 0
    Dim EndPoi As Integer = 0
    Dim CurPoi As Integer = 0
    Dim DatNo As Integer = 0
    Dim PageCnt As Integer = 1

    ''' <summary>
    ''' Left and top margins in millimetres; every printed coordinate is measured from these.
    ''' </summary>
    Dim XoffSet As Single = 13
    Dim YoffSet As Single = 13
    '
    Dim DealerButtons() As Button
    ''' <summary>
    ''' F key number (1 to 7) when Button1_Click is reached from the keyboard; 0 means a mouse
    ''' click, so the button's name is used instead. Button1_Click resets it to 0 after reading it.
    ''' </summary>
    Dim FKeyNo As Integer = 0
    ''' <summary>
    ''' Grid font at 10 points, created on the first setup and reused on every rebind.
    ''' </summary>
    Dim SmallFont As Font
    Private Sub FmChuMonLst_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '
        Me.RgMsSysCodTableAdapter.FillBySysShuCod(Me.RgCtrlDBDataSet.RgMsSysCod, "PR")
        ' Only the first 'PR' row is used; with no rows PrinterName stays Nothing and
        ' SubPirnterSet keeps the default printer.
        If RgCtrlDBDataSet.RgMsSysCod.Rows.Count > 0 Then
            PrinterName = RgCtrlDBDataSet.RgMsSysCod.Rows(0).Item("KanRiDat1").ToString.Trim()
        End If
        '
        RgMsDeviceTableAdapter.Fill(Me.RgCtrlDBDataSet.RgMsDevice)
        RgMsGroupTableAdapter.FillByGrpNo(Me.RgCtrlDBDataSet.RgMsGroup)
        RgMsDealerTableAdapter.Fill(Me.RgCtrlDBDataSet.RgMsDealer)
        ' This 'US' set is what Sub固定部Edt later searches for the NA, NB, TE and FA rows;
        ' PrinterName is read before this refill.
        RgMsSysCodTableAdapter.FillBySysShuCod(Me.RgCtrlDBDataSet.RgMsSysCod, "US")
        RgMsSysCodTableAdapter1.FillBySysShuCod(Me.RgCtrlDBDataSet1.RgMsSysCod, "FK")

        ' Each combo item pairs a display text with the integer code from column 0 of the row;
        ' SubOrderRead and the print header read the code back through ItemCode. For groups the
        ' text comes from column 2, otherwise from column 1.
        For i = 0 To Me.RgCtrlDBDataSet.RgMsDealer.Rows.Count - 1
            ComboBox1.Items.Add(New Cl_ComboItem(Convert.ToString(Me.RgCtrlDBDataSet.RgMsDealer.Rows(i)(1)), Convert.ToInt32(Me.RgCtrlDBDataSet.RgMsDealer.Rows(i)(0))))
        Next i
        ' Selecting index 0 needs at least one row in each master table. These assignments fire
        ' SelectedIndexChanged, but FormShow is still 0, so no query runs; SubOrderRead is called
        ' once at the end of Load instead.
        ComboBox1.SelectedIndex = 0
        For i = 0 To Me.RgCtrlDBDataSet.RgMsGroup.Rows.Count - 1
            ComboBox2.Items.Add(New Cl_ComboItem(Convert.ToString(Me.RgCtrlDBDataSet.RgMsGroup.Rows(i)(2)), Convert.ToInt32(Me.RgCtrlDBDataSet.RgMsGroup.Rows(i)(0))))
        Next i
        ComboBox2.SelectedIndex = 0
        For i = 0 To Me.RgCtrlDBDataSet.RgMsDevice.Rows.Count - 1
            ComboBox3.Items.Add(New Cl_ComboItem(Convert.ToString(Me.RgCtrlDBDataSet.RgMsDevice.Rows(i)(1)), Convert.ToInt32(Me.RgCtrlDBDataSet.RgMsDevice.Rows(i)(0))))
        Next i
        ComboBox3.SelectedIndex = 0

        Me.DealerButtons = New Button() {Button1, Button2, Button3, Button4, Button5, Button6, Button7}
        '
        Dim i1 As Integer
        ' All seven buttons start hidden and blank, so only dealers that exist get a visible
        ' button.
        For i1 = 0 To DealerButtons.Length - 1
            DealerButtons(i1).Text = String.Empty
            DealerButtons(i1).Visible = False
        Next
        ' Dealer row 0 gets no button; rows 1 to at most 7 map to Button1 to Button7. Example: a
        ' dealer table of 4 rows gives Min(3, 7) = 3, so Button1 to Button3 show rows 1 to 3 and
        ' the rest stay hidden.
        For i2 As Integer = 1 To Math.Min(Me.RgCtrlDBDataSet.RgMsDealer.Rows.Count - 1, DealerButtons.Length)
            DealerButtons(i2 - 1).Visible = True
            ' The label shows the dealer's own DealerNo as its F key. Button1_Click maps button N,
            ' or key FN, to the dealer whose DealerNo is N, not to row N.
            DealerButtons(i2 - 1).Text = Me.RgCtrlDBDataSet.RgMsDealer.Rows(i2).Item("DealerName").ToString.Trim() & " (F" & Me.RgCtrlDBDataSet.RgMsDealer.Rows(i2).Item("DealerNo").ToString.Trim() & ")"
        Next i2

        SubOrderRead()
    End Sub
    Dim FormShow As Integer = 0
    ''' <summary>
    ''' Marks the form as shown; from here on, filter changes in the combos, the date picker and the
    ''' checkbox re-read the orders.
    ''' </summary>
    Private Sub FmChuMonLst_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        FormShow = 1
    End Sub
    '
    Private Sub FmChuMon_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        '
        Select Case e.KeyCode
            Case Keys.Escape
                BtModri_Click(Me, e)
            ' F1 to F7 act only when the matching dealer button is visible. FKeyNo tells
            ' Button1_Click which key was pressed, because the sender here is the form and has no
            ' button name to parse.
            Case Keys.F1
                If Me.Button1.Visible Then
                    FKeyNo = 1
                    Button1_Click(Me, e)
                Else
                    FKeyNo = 0
                End If
            Case Keys.F2
                If Me.Button2.Visible Then
                    FKeyNo = 2
                    Button1_Click(Me, e)
                Else
                    FKeyNo = 0
                End If
            Case Keys.F3
                If Me.Button3.Visible Then
                    FKeyNo = 3
                    Button1_Click(Me, e)
                Else
                    FKeyNo = 0
                End If
            Case Keys.F4
                If Me.Button4.Visible Then
                    FKeyNo = 4
                    Button1_Click(Me, e)
                Else
                    FKeyNo = 0
                End If
            Case Keys.F5
                If Me.Button5.Visible Then
                    FKeyNo = 5
                    Button1_Click(Me, e)
                Else
                    FKeyNo = 0
                End If
            Case Keys.F6
                If Me.Button6.Visible Then
                    FKeyNo = 6
                    Button1_Click(Me, e)
                Else
                    FKeyNo = 0
                End If
            Case Keys.F7
                If Me.Button7.Visible Then
                    FKeyNo = 7
                    Button1_Click(Me, e)
                Else
                    FKeyNo = 0
                End If
            Case Keys.F12
                BtHaChu_Click(Me, e)
            Case Keys.Enter
                '改行コードで移動するようにする
                Try
                    ' Enter moves focus like Tab only when the active control's IME is off or not
                    ' controlled. Any exception, such as having no active control, is swallowed.
                    If Me.ActiveControl.ImeMode = ImeMode.Off Or Me.ActiveControl.ImeMode = ImeMode.NoControl Then
                        Me.ProcessTabKey(Not (e.Shift))
                    End If
                Catch ex As Exception
                End Try
            ' Down and Up step focus forward and back like Tab and Shift+Tab; holding Shift
            ' reverses each direction.
            Case Keys.Down                              'V5.0.5.0
                Me.ProcessTabKey(Not (e.Shift))
            Case Keys.Up                                'V5.0.5.0
                Me.ProcessTabKey(e.Shift)
            ' Delete and End both clear the active TextBox when it is editable; read-only boxes
            ' are left as they are.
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
        ' Every key release is marked handled, including keys that match no case.
        e.Handled = True
    End Sub
    '
    Private Sub BtModri_Click(sender As Object, e As EventArgs) Handles BtModri.Click
        ' The Escape key also reaches this handler, through the KeyUp handler.
        Close()
    End Sub
    ''' <summary>
    ''' One handler serves all three filters. It does nothing before the form is shown, so the index
    ''' changes made in Load start no query.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged, ComboBox2.SelectedIndexChanged, ComboBox3.SelectedIndexChanged
        '
        If FormShow = 0 Then Exit Sub
        SubOrderRead()
    End Sub
    ''' <summary>
    ''' Both CloseUp and ValueChanged re-read, so choosing a date from the drop-down can run the
    ''' query more than once.
    ''' </summary>
    Private Sub DateTimePicker1_CloseUp(sender As Object, e As EventArgs) Handles DateTimePicker1.CloseUp, DateTimePicker1.ValueChanged
        '
        If FormShow = 0 Then Exit Sub
        SubOrderRead()
    End Sub
    ''' <summary>
    ''' Queries orders for the selected dealer, group and device over a window that ends on the
    ''' picker date. It then rebuilds a local DataTable with display-ready columns, binds it to
    ''' DataGridView1 and recolours the dealer buttons. Every handler that changes data calls this
    ''' afterwards to refresh.
    ''' </summary>
    Private Sub SubOrderRead()
        Dim dTab As DataTable
        Dim clDaRead As Cl_RgChuMon = New Cl_RgChuMon()

        Dim SelDealerCode As Integer = 0
        Dim SelGroupCode As Integer = 0
        Dim SelDeviceCode As Integer = 0
        Dim iComboItem As Cl_ComboItem
        '
        iComboItem = CType(ComboBox1.SelectedItem, Cl_ComboItem)
        SelDealerCode = iComboItem.ItemCode
        iComboItem = CType(ComboBox2.SelectedItem, Cl_ComboItem)
        SelGroupCode = iComboItem.ItemCode
        iComboItem = CType(ComboBox3.SelectedItem, Cl_ComboItem)
        SelDeviceCode = iComboItem.ItemCode
        '
        Dim strToday As String = Convert.ToString(Format(DateTimePicker1.Value, "yyyyMMdd"))          ' 注文日　Yyyymmdd
        ' The window starts two months before the picker date, in the same format, so RgOrderRead
        ' receives both ends as yyyyMMdd strings.
        Dim strBftAaMont As String = Convert.ToString(Format(DateAdd(DateInterval.Month, -2, DateTimePicker1.Value), "yyyyMMdd"))
        ' The checkbox chooses between 1 and 2; 0 is never sent from this form.
        Dim fgVeiw As Integer = CInt(IIf(CbHaChu.Checked, 1, 2))                                     '0:全て    1:発注済 2:未発注
        dTab = clDaRead.RgOrderRead(strBftAaMont, strToday, SelDealerCode, SelGroupCode, SelDeviceCode, fgVeiw)
        '
        Me.DataGridView1.Columns.Clear()
        '
        Dim col1 As DataColumn
        Dim dTable1 As DataTable = New DataTable
        Dim dRow1 As DataRow

        ' Column order matters: DataGridView1_CellClick tests column index 8 (発注日) and reads cells
        ' 0, 1 and 3 by position, so inserting or moving a column before these shifts them.
        col1 = New DataColumn("注文日", GetType(String))
        dTable1.Columns.Add(col1)
        col1 = New DataColumn("No", GetType(Integer))
        dTable1.Columns.Add(col1)
        col1 = New DataColumn("管理ID", GetType(String))
        dTable1.Columns.Add(col1)
        col1 = New DataColumn("試薬名称", GetType(String))
        dTable1.Columns.Add(col1)
        col1 = New DataColumn("業者", GetType(String))
        dTable1.Columns.Add(col1)
        col1 = New DataColumn("分類", GetType(String))
        dTable1.Columns.Add(col1)
        col1 = New DataColumn("使用機器", GetType(String))
        dTable1.Columns.Add(col1)
        col1 = New DataColumn("発注数", GetType(Integer))
        dTable1.Columns.Add(col1)
        '
        col1 = New DataColumn("発注日", GetType(String))
        dTable1.Columns.Add(col1)
        '
        col1 = New DataColumn("コメント", GetType(String))
        dTable1.Columns.Add(col1)

        col1 = New DataColumn("商品コード", GetType(String))
        dTable1.Columns.Add(col1)
        col1 = New DataColumn("Seq", GetType(Integer))
        dTable1.Columns.Add(col1)
        col1 = New DataColumn("試薬略称", GetType(String))
        dTable1.Columns.Add(col1)
        col1 = New DataColumn("メーカー名", GetType(String))
        dTable1.Columns.Add(col1)
        col1 = New DataColumn("品番", GetType(String))
        dTable1.Columns.Add(col1)
        col1 = New DataColumn("規格容量", GetType(String))
        dTable1.Columns.Add(col1)
        '
        For i = 0 To dTab.Rows.Count - 1
            dRow1 = dTable1.NewRow()
            ' The stored yyyyMMdd text gets slashes. Inserting at 6 first leaves index 4
            ' unchanged, so an eight-character value becomes yyyy/MM/dd. A value shorter than six
            ' characters makes Insert throw.
            dRow1.Item("注文日") = dTab.Rows(i).Item("注文日").ToString.Trim.Insert(6, "/").Insert(4, "/")
            dRow1.Item("No") = CInt(dTab.Rows(i).Item("No"))
            dRow1.Item("管理ID") = dTab.Rows(i).Item("管理ID").ToString.Trim
            dRow1.Item("試薬名称") = dTab.Rows(i).Item("試薬名称").ToString.Trim
            dRow1.Item("業者") = dTab.Rows(i).Item("業者").ToString.Trim
            dRow1.Item("分類") = dTab.Rows(i).Item("分類").ToString.Trim
            dRow1.Item("使用機器") = dTab.Rows(i).Item("使用機器").ToString.Trim
            ' The shown quantity is the ordered count plus the correction count; both go through
            ' CInt, so a null in either field throws.
            dRow1.Item("発注数") = CInt(dTab.Rows(i).Item("注文数")) + CInt(dTab.Rows(i).Item("修正数"))
            ' Rsv1 holds the order date. A blank value is what marks a row as not yet ordered for
            ' the order loops and for the cancel click.
            dRow1.Item("発注日") = dTab.Rows(i).Item("Rsv1").ToString.Trim
            dRow1.Item("コメント") = dTab.Rows(i).Item("コメント").ToString.Trim
            dRow1.Item("商品コード") = dTab.Rows(i).Item("商品コード").ToString.Trim
            dRow1.Item("Seq") = CInt(dTab.Rows(i).Item("Seq"))
            dRow1.Item("試薬略称") = dTab.Rows(i).Item("試薬略称").ToString.Trim
            dRow1.Item("メーカー名") = dTab.Rows(i).Item("メーカー名").ToString.Trim
            dRow1.Item("品番") = dTab.Rows(i).Item("品番").ToString.Trim
            dRow1.Item("規格容量") = dTab.Rows(i).Item("規格容量").ToString.Trim
            dTable1.Rows.Add(dRow1)
        Next
        '
        Me.DataGridView1.DataSource = dTable1
        SubDGV1Setup()
        ' Clearing the current cell and the selection leaves no row highlighted after each
        ' refresh.
        Me.DataGridView1.CurrentCell = Nothing
        Me.DataGridView1.ClearSelection()
        '
        For i = 1 To Math.Min(Me.RgCtrlDBDataSet.RgMsDealer.Rows.Count - 1, DealerButtons.Length)
            Dim rows() As DataRow = dTable1.Select("業者 Like '%" & Me.RgCtrlDBDataSet.RgMsDealer.Rows(i).Item("DealerName").ToString.Trim.Replace("'", "''") & "%'")
            If rows.Length > 0 Then
                DealerButtons(i - 1).BackColor = Color.HotPink
            Else
                DealerButtons(i - 1).BackColor = Color.Gainsboro
            End If
        Next
    End Sub
    ''' <summary>
    ''' Runs after every bind, because Columns.Clear and the new DataSource regenerate the columns.
    ''' Every column becomes read-only, unsortable, left-aligned and 100 wide, then gets its own
    ''' width, font and alignment, and the first three columns are frozen. The hidden columns still
    ''' hold the maker, short name, part number and size that Sub件数Edt prints.
    ''' </summary>
    Private Sub SubDGV1Setup()
        'DataGridView1の設定
        For Each c As DataGridViewColumn In Me.DataGridView1.Columns
            c.SortMode = DataGridViewColumnSortMode.NotSortable
            c.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            c.Width = 100
            c.ReadOnly = True
        Next
        '2列目(管理ID)を固定する
        Me.DataGridView1.Columns(2).Frozen = True
        '
        Me.DataGridView1.Columns("商品コード").Visible = False
        Me.DataGridView1.Columns("Seq").Visible = False
        Me.DataGridView1.Columns("使用機器").Visible = False
        Me.DataGridView1.Columns("試薬略称").Visible = False
        Me.DataGridView1.Columns("メーカー名").Visible = False
        Me.DataGridView1.Columns("品番").Visible = False
        Me.DataGridView1.Columns("規格容量").Visible = False
        '
        Me.DataGridView1.Columns("No").Width = 50
        Me.DataGridView1.Columns("管理ID").Width = 80
        Me.DataGridView1.Columns("試薬名称").Width = 300
        Me.DataGridView1.Columns("発注数").Width = 70
        Me.DataGridView1.Columns("コメント").Width = 300
        '
        If SmallFont Is Nothing Then SmallFont = New Font(DataGridView1.DefaultCellStyle.Font.FontFamily, 10, FontStyle.Regular)
        Me.DataGridView1.Columns("業者").DefaultCellStyle.Font = SmallFont
        Me.DataGridView1.Columns("分類").DefaultCellStyle.Font = SmallFont
        Me.DataGridView1.Columns("No").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DataGridView1.Columns("発注数").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        '
        Me.DataGridView1.ColumnHeadersDefaultCellStyle.Font = SmallFont
        Me.DataGridView1.DefaultCellStyle.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Clicking a non-empty 発注日 cell (index 8) offers to cancel that row's order. After
    ''' confirmation and initials, RgOrderRsv1Upd writes an empty order date. A result of 1 is
    ''' logged and -1 shows an error; the grid is re-read after the update whatever the result.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Clicks on the header row give -1 and are ignored.
        If e.RowIndex < 0 Then
            Exit Sub
        End If
        If e.ColumnIndex = 8 Then
            If String.IsNullOrWhiteSpace(DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString) = False Then
                Dim strLog As String
                Dim Tanto As String
                Dim clDaOrderUpd As Cl_RgChuMon
                Dim SysKanNen As Integer
                Dim QuesMessageDlg As MessegeYesNoDialog
                Dim DResult As DialogResult

                Dim TmpMessage As String
                ' Cell 1 is No and cell 3 is the reagent name, by their positions in the table
                ' built in SubOrderRead.
                TmpMessage = "No: " & DataGridView1.Rows(e.RowIndex).Cells(1).Value.ToString & "　" &
                    DataGridView1.Rows(e.RowIndex).Cells(3).Value.ToString & vbNewLine & "の発注を取り消してよろしいですか。 "
                QuesMessageDlg = New MessegeYesNoDialog("発注取消し処理", TmpMessage)
                Try
                    DResult = QuesMessageDlg.ShowDialog()
                    ' Only Yes lets the cancel go on.
                    If DResult <> DialogResult.Yes Then Exit Sub
                Finally
                    If QuesMessageDlg IsNot Nothing Then
                        QuesMessageDlg.Dispose()
                    End If
                End Try

                ' The log text is assembled before the initials are asked for; the initials are
                ' appended only if they are given.
                strLog = "RgDaOrder- Ymd:" + DataGridView1.Rows(e.RowIndex).Cells(0).Value.ToString + "  No:" + DataGridView1.Rows(e.RowIndex).Cells(1).Value.ToString & " >>発注取消 担当:"
                '
                Tanto = FcTantoInput()
                ' Blank or cancelled initials stop the cancel even though the user has already
                ' confirmed it; nothing is written.
                If String.IsNullOrWhiteSpace(Tanto) Then
                    Exit Sub
                End If
                strLog = strLog + Tanto
                '
                clDaOrderUpd = New Cl_RgChuMon
                ' The key passed is the order date without slashes plus No as a Short; CShort
                ' throws for a No above 32767.
                SysKanNen = clDaOrderUpd.RgOrderRsv1Upd(DataGridView1.Rows(e.RowIndex).Cells("注文日").Value.ToString.Replace("/", ""), CShort(DataGridView1.Rows(e.RowIndex).Cells("No").Value), "", Tanto)
                If SysKanNen = 1 Then
                    'ログ書き込み  ''//20180615
                    Dim clDaLog As Cl_RgDalog = New Cl_RgDalog()
                    Dim blDaLog As Boolean = clDaLog.DaLogAdd(TableName, "002", strLog)
                ElseIf SysKanNen = -1 Then
                    Call MessageBox.Show("発注取消に失敗しました。", "発注取消失敗", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
                '
                Call SubOrderRead()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stamps every listed row whose 発注日 is blank with the picker date and the operator's initials,
    ''' logs each success, prints the order sheet and refreshes. A dealer must be selected first.
    ''' </summary>
    Private Sub BtHaChu_Click(sender As Object, e As EventArgs) Handles BtHaChu.Click
        If DataGridView1.Rows.Count = 0 Then Exit Sub

        Dim iComboItem = CType(ComboBox1.SelectedItem, Cl_ComboItem)
        Dim Qcheck = iComboItem.ItemCode
        ' Dealer code 0 shows the prompt and stops whatever the dialog result.
        Select Case Qcheck
            Case 0
                Using msgdlg As New MessegeOKDialog("発注処理", "発注処理を行う業者を指定してください。")
                    msgdlg.ShowDialog()
                    Exit Sub
                End Using
        End Select

        Dim strLog As String
        Dim Tanto As String
        Dim clDaOrderUpd As Cl_RgChuMon
        Dim SysKanNen As Integer

        clDaOrderUpd = New Cl_RgChuMon
        SysKanNen = 0
        strLog = String.Empty
        ' The initials are asked for once and used for all rows; blank or cancelled input stops
        ' before any update.
        Tanto = FcTantoInput()
        If String.IsNullOrWhiteSpace(Tanto) Then
            Exit Sub
        End If
        '
        For i = 0 To DataGridView1.Rows.Count - 1
            If String.IsNullOrWhiteSpace(DataGridView1.Rows(i).Cells("発注日").Value.ToString) Then
                ' The picker date is stored as yyyy/MM/dd, the same text that 発注日 shows and that
                ' the cancel click tests for being non-blank. Rows already stamped are skipped.
                SysKanNen = clDaOrderUpd.RgOrderRsv1Upd(DataGridView1.Rows(i).Cells("注文日").Value.ToString.Replace("/", ""), CShort(DataGridView1.Rows(i).Cells("No").Value), Convert.ToString(Format(DateTimePicker1.Value, "yyyy/MM/dd")), Tanto)
                If SysKanNen = 1 Then
                    strLog = "RgDaOrder- Ymd:" + DataGridView1.Rows(i).Cells("注文日").Value.ToString.Replace("/", "")
                    strLog = strLog + "  No:" + DataGridView1.Rows(i).Cells("No").Value.ToString
                    strLog = strLog + " Rsv1:" + Convert.ToString(Format(DateTimePicker1.Value, "yyyy/MM/dd")) + "~" & Tanto
                    'ログ書き込み  ''//20180615
                    Dim clDaLog As Cl_RgDalog = New Cl_RgDalog()
                    Dim blDaLog As Boolean = clDaLog.DaLogAdd(TableName, "002", strLog)
                ElseIf SysKanNen = 0 Then
                    ' Here a failure is reported on 0, while the cancel path reports on -1; other
                    ' results pass silently.
                    Call MessageBox.Show("発注日登録に失敗しました。", "発注日登録失敗", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
            End If
        Next
        ' SubHaChuPrint reads DataGridView1 directly, so it runs before SubOrderRead rebinds the
        ' grid; printing afterwards would show the re-read rows instead of the ones just
        ' processed. The sheet includes every grid row, whether stamped earlier or now.
        Call SubHaChuPrint()
        Call SubOrderRead()

    End Sub
    ''' <summary>
    ''' Asks for the operator's initials with the IME turned off on the active control. Blank or
    ''' whitespace input, or a cancelled box (InputBox then returns an empty string), gives an empty
    ''' result. Longer input is cut to 10 characters, so "ABCDEFGHIJKL" becomes "ABCDEFGHIJ".
    ''' </summary>
    Function FcTantoInput() As String
        Dim rVal As String = String.Empty
        '
        Me.ActiveControl.ImeMode = ImeMode.Off
        rVal = InputBox("操作した担当者のイニシャルを入力してください。" & vbNewLine & vbNewLine & "空欄またはキャンセルの場合、処理を中止します。", "操作担当記録")
        If Not String.IsNullOrWhiteSpace(rVal) Then
            rVal = rVal.Substring(0, Math.Min(10, rVal.Length))
        Else
            rVal = String.Empty
        End If
        FcTantoInput = rVal
    End Function
    ''' <summary>
    ''' Same as FcTantoInput except for the dialog title.
    ''' </summary>
    Function FcTantoInput2() As String
        Dim rVal As String = String.Empty
        '
        Me.ActiveControl.ImeMode = ImeMode.Off
        rVal = InputBox("操作した担当者のイニシャルを入力してください。" & vbNewLine & vbNewLine & "空欄またはキャンセルの場合、処理を中止します。", "操作担当記録  ****発注書印刷停止****")
        If Not String.IsNullOrWhiteSpace(rVal) Then
            rVal = rVal.Substring(0, Math.Min(10, rVal.Length))
        Else
            rVal = String.Empty
        End If
        FcTantoInput2 = rVal
    End Function

    Private Sub CbHaChu_CheckedChanged(sender As Object, e As EventArgs) Handles CbHaChu.CheckedChanged
        ' Toggling between the two view modes re-reads once the form has been shown.
        If FormShow = 0 Then Exit Sub
        Call SubOrderRead()

    End Sub

    ''' <summary>
    ''' Works out which dealer shortcut was used, selects that dealer in ComboBox1 and runs the
    ''' order step. From the keyboard, FKeyNo gives the number; from a mouse click, the digits after
    ''' "Button" in the sender's name give it, so Button5 gives "F5". Anything outside 1 to 7 yields
    ''' no key and the handler ends.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click
        Dim FKey As String = String.Empty
        '
        If FKeyNo >= 1 And FKeyNo <= 7 Then
            FKey = "F" + FKeyNo.ToString.Trim()
        Else
            Dim iNo As Integer = -1
            Try
                iNo = CType(DirectCast(sender, System.Windows.Forms.Button).Name.ToString.Replace("Button", ""), Integer)
            Catch ex As Exception
            End Try

            If Not iNo < 0 Then
                If iNo >= 1 And iNo <= 7 Then
                    FKey = "F" + iNo.ToString.Trim()
                End If
            End If
        End If
        ' Reset so that a later mouse click is not mistaken for the earlier key press.
        FKeyNo = 0
        If String.IsNullOrWhiteSpace(FKey) Then Exit Sub
        '
        Dim OldChkNo As Integer = -1
        Dim OldChkValue As String = String.Empty
        ' Finds the dealer whose DealerNo matches the key number; for example, "F3" matches
        ' DealerNo 3 wherever that row sits in the table.
        For i = 0 To Me.RgCtrlDBDataSet.RgMsDealer.Rows.Count - 1
            If ("F" & Me.RgCtrlDBDataSet.RgMsDealer.Rows(i).Item("DealerNo").ToString.Trim()) = FKey Then
                Try
                    OldChkNo = CType(Me.RgCtrlDBDataSet.RgMsDealer.Rows(i).Item("DealerNo"), Integer)
                Catch ex As Exception
                End Try
                Exit For
            End If
        Next i
        '
        If OldChkNo >= 0 Then
            Try
                ' DealerNo is used directly as the ComboBox1 index, so the intended dealer is
                ' selected only when its list position equals its number; an index out of range is
                ' swallowed. A change of index fires SelectedIndexChanged, so the grid is re-read
                ' for that dealer before the order step runs.
                ComboBox1.SelectedIndex = OldChkNo
            Catch ex As Exception
            End Try
        End If
        '
        If String.IsNullOrWhiteSpace(OldChkValue) Then
            BtHaChu_Click(Me, e)
        Else
            '
            Dim strLog As String
            Dim Tanto As String
            Dim clDaOrderUpd As Cl_RgChuMon
            Dim SysKanNen As Integer

            clDaOrderUpd = New Cl_RgChuMon
            SysKanNen = 0
            strLog = String.Empty
            Tanto = FcTantoInput()
            If String.IsNullOrWhiteSpace(Tanto) Then
                Exit Sub
            End If
            '
            For i = 0 To DataGridView1.Rows.Count - 1
                ' Same stamping loop as in BtHaChu_Click, but followed only by a refresh, without
                ' printing.
                If String.IsNullOrWhiteSpace(DataGridView1.Rows(i).Cells("発注日").Value.ToString) Then
                    SysKanNen = clDaOrderUpd.RgOrderRsv1Upd(DataGridView1.Rows(i).Cells("注文日").Value.ToString.Replace("/", ""), CShort(DataGridView1.Rows(i).Cells("No").Value), Convert.ToString(Format(DateTimePicker1.Value, "yyyy/MM/dd")), Tanto)
                    If SysKanNen = 1 Then
                        strLog = "RgDaOrder- Ymd:" + DataGridView1.Rows(i).Cells("注文日").Value.ToString.Replace("/", "")
                        strLog = strLog + "  No:" + DataGridView1.Rows(i).Cells("No").Value.ToString
                        strLog = strLog + " Rsv1:" + Convert.ToString(Format(DateTimePicker1.Value, "yyyy/MM/dd")) + "~" & Tanto
                        'ログ書き込み  ''//20180615
                        Dim clDaLog As Cl_RgDalog = New Cl_RgDalog()
                        Dim blDaLog As Boolean = clDaLog.DaLogAdd(TableName, "002", strLog)
                    ElseIf SysKanNen = 0 Then
                        Call MessageBox.Show("発注日登録に失敗しました。", "発注日登録失敗", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    End If
                End If
            Next
            Call SubOrderRead()
        End If
    End Sub

    ''' <summary>
    ''' Prints the grid as one print job per page. Each Pd1.Print draws at most 26 rows starting
    ''' from StaPoi, and Sub件数Edt moves DatNo past them. Example: 60 rows give EndPoi 59; the pages
    ''' cover rows 0–25, 26–51 and 52–59, after which StaPoi is 60, which exceeds 59, and the loop
    ''' ends. The printer and A4 portrait paper are set first.
    ''' </summary>
    Private Sub SubHaChuPrint()
        '
        Me.Cursor = Cursors.WaitCursor                  ' マウスカーソルを砂時計にする
        SubPirnterSet("A4", PrinterName, False, 0)
        StaPoi = 0
        CurPoi = 0
        DatNo = 0
        PageCnt = 1
        If Me.DataGridView1.Rows.Count > 0 Then
            EndPoi = Me.DataGridView1.Rows.Count - 1          ' 印刷する最後の明細（全部のとき）
            Do While (StaPoi <= EndPoi)                     ' 印刷明細に達するまでループ
                Pd1.Print()
                StaPoi = DatNo                              ' 続きから
                CurPoi = 0                                  ' 現在位置を0にセット
                PageCnt = PageCnt + 1
            Loop
        Else
            ' With no rows, a single page with only the frame and the headings is printed.
            Pd1.Print()
        End If
        '
        Me.Cursor = Cursors.Default                         ' マウスカーソルを元に戻す
    End Sub
    ''' <summary>
    ''' Draws the frame, the fixed header and, when there are rows, the rows for the current page.
    ''' SubHaChuPrint calls Pd1.Print once per page instead of relying on HasMorePages.
    ''' </summary>
    Private Sub pd_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles Pd1.PrintPage
        'Print用紙　一件目
        Call Sub枠Edt(Me, e)
        Call Sub固定部Edt(Me, e)
        If Me.DataGridView1.Rows.Count > 0 Then
            Call Sub件数Edt(Me, e)
        End If
        '
        ' 印刷は1枚だけなので、すぐ終わる
        e.HasMorePages = False
    End Sub
    ''' <summary>
    ''' Draws the table frame in millimetres: a 180 by 214 rectangle with its top-left corner at
    ''' (13, 53), a heading rule at y 59, five column lines and 26 row lines.
    ''' </summary>
    Sub Sub枠Edt(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        '
        Dim PageWidth As Single = 180                           'ページ幅　mm
        Dim PageHigh As Single = 214                            'ページ高　mm
        Dim l3cm As Pen
        Dim l1mm As Pen
        Dim XPos As Single
        Dim YPos As Single
        Dim PageDx As Single
        Dim PageDy As Single
        Dim clmWidth As Single()
        '
        e.Graphics.PageUnit = GraphicsUnit.Millimeter
        l3cm = New Pen(Color.Black, CType(0.2, Single))                             ' 線の色、太さの指定
        l1mm = New Pen(Color.Black, CType(0.1, Single))                             ' 線の色、太さの指定
        '
        XPos = XoffSet : YPos = YoffSet + 40
        PageDx = PageWidth : PageDy = PageHigh
        e.Graphics.DrawRectangle(l3cm, XPos, YPos, PageDx, PageDy)             ' 矩形の指定（描画対象、開始座標X、開始座標Y、幅、高さ）
        PageDx = XPos + PageWidth : YPos = YoffSet + 40 + 6
        e.Graphics.DrawLine(l3cm, XPos, YPos, PageDx, YPos)
        '
        clmWidth = New Single() {45, 45, 35, 15, 40}
        '
        XPos = XoffSet : YPos = YoffSet + 40
        PageDy = YoffSet + 40 + PageHigh
        ' The column lines are cumulative from the left edge, at 58, 103, 138, 153 and 193 mm; the
        ' last lies on the right border. These widths must match those in Sub件数Edt so that text
        ' stays inside its column.
        For i = 0 To clmWidth.Count - 1
            XPos = XPos + clmWidth(i)
            e.Graphics.DrawLine(l1mm, XPos, YPos, XPos, PageDy)
        Next
        '
        XPos = XoffSet
        PageDx = XoffSet + PageWidth
        ' The rules are 8 mm apart, from y 59 to y 259, one per printed row slot; the first one
        ' repeats the heading rule.
        For i = 0 To 25
            YPos = YoffSet + 40 + 6 + (i * 8)
            e.Graphics.DrawLine(l1mm, XPos, YPos, PageDx, YPos)
        Next
        ' The pens are created on every page and released here.
        l3cm.Dispose()
        l1mm.Dispose()

    End Sub
    ''' <summary>
    ''' Draws the page header: the selected dealer's addressee, contact and fax on the left; the
    ''' title and today's date; then the NA and NB lines, the telephone (TE) and the fax (FA) from
    ''' the 'US' system codes on the right; and the five column headings.
    ''' </summary>
    Sub Sub固定部Edt(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim strVal As String = String.Empty

        e.Graphics.PageUnit = GraphicsUnit.Millimeter
        Dim myFont13 As Font = New Font("ＭＳ Ｐゴシック", 13, FontStyle.Regular)   ' 文字のフォントを指定
        Dim myFont11 As Font = New Font("ＭＳ Ｐゴシック", 11, FontStyle.Regular)   ' 文字のフォントを指定
        Dim myFont09 As Font = New Font("ＭＳ Ｐゴシック", 9, FontStyle.Regular)   ' 文字のフォントを指定
        '
        Dim iComboItem As Cl_ComboItem
        Dim DealerCode As Integer = 0
        '
        iComboItem = CType(ComboBox1.SelectedItem, Cl_ComboItem)
        DealerCode = iComboItem.ItemCode

        ' The dealer code from ComboBox1 looks up its master row; if no row matches, the addressee
        ' block is left out.
        Dim MsTMP As DataRow() = Me.RgCtrlDBDataSet.RgMsDealer.Select("DealerNo =" + DealerCode.ToString)
        If MsTMP.Length > 0 Then
            '宛先
            strVal = IIf(String.IsNullOrWhiteSpace(MsTMP(0).Item("Title").ToString), MsTMP(0).Item("DealerName").ToString.Trim(), MsTMP(0).Item("Title").ToString.Trim()).ToString
            e.Graphics.DrawString(strVal, myFont11, System.Drawing.Brushes.Black, XoffSet, YoffSet + 12)
            ' The contact name gets the honorific 様 only when a name is present.
            strVal = IIf(String.IsNullOrWhiteSpace(MsTMP(0).Item("Tanto").ToString), String.Empty, MsTMP(0).Item("Tanto").ToString.Trim() + "　様").ToString
            e.Graphics.DrawString(strVal, myFont11, System.Drawing.Brushes.Black, XoffSet + 10, YoffSet + 18)
            strVal = IIf(String.IsNullOrWhiteSpace(MsTMP(0).Item("FaxNo").ToString), String.Empty, "FAX: " + MsTMP(0).Item("FaxNo").ToString.Trim()).ToString
            e.Graphics.DrawString(strVal, myFont11, System.Drawing.Brushes.Black, XoffSet, YoffSet + 24)
        End If
        '
        ' 見出し
        e.Graphics.DrawString("発注書", myFont13, System.Drawing.Brushes.Black, XoffSet + 80, YoffSet)          ' 印字する文字列（描画対象、フォント、色、開始座標X、開始座標Y）
        '
        e.Graphics.DrawString("発注日　" + Date.Today.ToString("yyyy年 MM月 dd日", New System.Globalization.CultureInfo("ja-JP")), myFont11, System.Drawing.Brushes.Black, XoffSet + 130, YoffSet + 6)
        '
        'ラボ名
        Dim RsRows As DataRow()
        ' Each of these lines is printed only if its code exists, at x 143 and 6 mm below the
        ' previous line. The date above is today's date, not the picker date that was stored with
        ' the rows.
        RsRows = Me.RgCtrlDBDataSet.RgMsSysCod.Select("SysKanCod = 'NA'")
        If RsRows.Length > 0 Then
            strVal = RsRows(0).Item("KanRiDat1").ToString()
            e.Graphics.DrawString(strVal, myFont11, System.Drawing.Brushes.Black, XoffSet + 130, YoffSet + 12)
        End If
        '
        RsRows = Me.RgCtrlDBDataSet.RgMsSysCod.Select("SysKanCod = 'NB'")
        If RsRows.Length > 0 Then
            strVal = RsRows(0).Item("KanRiDat1").ToString()
            e.Graphics.DrawString(strVal, myFont11, System.Drawing.Brushes.Black, XoffSet + 130, YoffSet + 18)
        End If
        '
        RsRows = Me.RgCtrlDBDataSet.RgMsSysCod.Select("SysKanCod = 'TE'")
        If RsRows.Length > 0 Then
            strVal = "TEL:  " + RsRows(0).Item("KanRiDat1").ToString()
            e.Graphics.DrawString(strVal, myFont11, System.Drawing.Brushes.Black, XoffSet + 130, YoffSet + 24)
        End If
        '
        RsRows = Me.RgCtrlDBDataSet.RgMsSysCod.Select("SysKanCod = 'FA'")
        If RsRows.Length > 0 Then
            strVal = "FAX:  " + RsRows(0).Item("KanRiDat1").ToString()
            e.Graphics.DrawString(strVal, myFont11, System.Drawing.Brushes.Black, XoffSet + 130, YoffSet + 30)
        End If
        '

        Const ClmCnt As Integer = 5
        ' These are heading x offsets from the left margin, placing the headings at 28, 68, 113,
        ' 141 and 163 mm, each inside a column drawn by Sub枠Edt.
        Dim clmWidth As Single() = New Single(ClmCnt - 1) {15, 55, 100, 128, 150}
        Dim clmHead As String() = New String(ClmCnt - 1) {"メーカー", "商品名", "規格", "数量", "備考"}
        '
        For i = 0 To clmWidth.Count - 1
            e.Graphics.DrawString(clmHead(i), myFont09, System.Drawing.Brushes.Black, CSng(XoffSet + clmWidth(i)), CSng(YoffSet + 40 + 1.5))     ' 印字する文字列（描画対象、フォント、色、開始座標X、開始座標Y）
        Next
        myFont13.Dispose()
        myFont11.Dispose()
        myFont09.Dispose()
    End Sub
    ''' <summary>
    ''' Prints grid rows from StaPoi into the 26 row slots of the page, wrapping each of the five
    ''' fields to its column width. CurPoi counts the slots used on this page and DatNo the next
    ''' grid row. When CurPoi reaches 26 the loop stops, so SubHaChuPrint can start the next page.
    ''' </summary>
    Sub Sub件数Edt(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim ptX As Single
        Dim ptY As Single
        Dim clmWidth As Single()
        Dim strVal As String
        Dim myFont10 As Font
        '
        e.Graphics.PageUnit = GraphicsUnit.Millimeter
        '//印字枠X座標0 
        ptX = XoffSet : ptY = YoffSet : strVal = String.Empty

        ' The leading 0 lets ptX add clmWidth(j) before field j is drawn, while clmWidth(j+1)
        ' gives that field's width: the fields start at 14, 59, 104, 139 and 154 mm, with widths
        ' 45, 45, 35, 15 and 40.
        clmWidth = New Single() {0, 45, 45, 35, 15, 40}
        myFont10 = New Font("ＭＳ Ｐゴシック", 10, FontStyle.Regular)   ' 文字のフォントを指定
        For i = StaPoi To EndPoi
            ptX = XoffSet + 1
            For j = 0 To 4
                If j = 0 Then
                    strVal = DataGridView1.Rows(i).Cells("メーカー名").Value.ToString.Trim           ' 文字列
                ElseIf j = 1 Then
                    strVal = DataGridView1.Rows(i).Cells("試薬略称").Value.ToString.Trim           ' 文字列
                ElseIf j = 2 Then
                    ' The part number and the capacity share one column on two lines, split at the
                    ' line feed handled below.
                    strVal = DataGridView1.Rows(i).Cells("品番").Value.ToString.Trim & vbNewLine & DataGridView1.Rows(i).Cells("規格容量").Value.ToString.Trim     ' 文字列
                ElseIf j = 3 Then
                    strVal = DataGridView1.Rows(i).Cells("発注数").Value.ToString.Trim           ' 文字列
                ElseIf j = 4 Then
                    strVal = DataGridView1.Rows(i).Cells("コメント").Value.ToString.Trim           ' 文字列
                Else
                    strVal = String.Empty           ' 文字列
                End If
                ptX = ptX + clmWidth(j)
                ' Each row starts 1 mm below its rule: slot 0 is at y 60, slot 3 at y 84.
                ptY = YoffSet + 40 + 6 + 1 + CurPoi * 8
                '
                Dim cellMaxWidth As Single = clmWidth(j + 1)
                Dim cellString As String
                Dim cellMesure As SizeF
                Dim ix As Integer
                ix = 0
                ' Characters are added until the measured width exceeds the column width; this is
                ' in millimetres, because PageUnit is Millimeter. The last character is then
                ' dropped and starts the next line. A line feed ends a line and is skipped. Each
                ' line is drawn one font height lower than the previous one.
                Do While (ix < strVal.Length)
                    cellString = ""
                    Do
                        If (ix >= strVal.Length) _
                                 OrElse (strVal.Chars(ix) = vbLf) Then
                            ix = ix + 1
                            Exit Do
                        End If
                        cellString = cellString + strVal.Chars(ix)
                        '
                        cellMesure = e.Graphics.MeasureString(cellString, myFont10)
                        If cellMesure.Width > cellMaxWidth Then
                            cellString = cellString.Substring(0, cellString.Length - 1)
                            Exit Do
                        End If
                        ix = ix + 1
                    Loop
                    ' The quantity column is shifted 5 mm to the right.
                    e.Graphics.DrawString(cellString, myFont10, System.Drawing.Brushes.Black, ptX + CInt(IIf(j = 3, 5, 0)), ptY)
                    ptY = ptY + myFont10.GetHeight(e.Graphics)
                Loop
            Next
            CurPoi = CurPoi + 1                 ' 現在位置を進める
            DatNo = DatNo + 1                 ' 次の項目へ
            ' Wrapped lines can run past the 8 mm slot; the slot spacing does not grow with them.
            If CurPoi > 25 Then Exit For  'ページあたりの印字
        Next
        myFont10.Dispose()
    End Sub

    ''' <summary>
    ''' 印字の実行
    ''' </summary>
    ''' <param name="PaperSize">用紙サイズ　A4,A5,B4,B5</param>
    ''' <param name="Printer">プリンタ名（8portなど）</param>
    ''' <param name="Lndscp">横向き印刷（True:横向き　False:縦向き)</param>
    ''' <param name="PaperCase">印刷口(0:本体側    1:本体上部)</param>
    ''' <remarks></remarks>
    Private Sub SubPirnterSet(ByVal PaperSize As String, Optional ByVal Printer As String = "xxx", Optional ByVal Lndscp As Boolean = False, Optional ByVal PaperCase As Integer = 0)

        ' 既定のプリンタを使用する
        Dim prnName As String = Pd1.PrinterSettings.PrinterName
        ' 印刷したいプリンタ名
        Dim PrintName As String
        'プリンター名の一覧を取得し、名前に"XXXXX"が含まれているプリンタを検索
        For Each PrintName In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            ' The first installed printer whose name contains Printer is used. With no match, or
            ' with an empty or Nothing name, the default printer stays selected.
            If Not String.IsNullOrEmpty(Printer) AndAlso PrintName.Contains(Printer) Then
                ' 印刷したいプリンタが存在
                prnName = PrintName
                Exit For
            End If
        Next
        'プリンタ名を設定する
        Pd1.PrinterSettings.PrinterName = prnName

        '用紙サイズ　A4,A5,B4,B5
        Dim PaperKnd As Printing.PaperKind

        ' B4 is tested before B5, A4 and A5; an unrecognised size string falls back to A4.
        If PaperSize.Contains("B4") = True Then
            PaperKnd = Printing.PaperKind.B4
        ElseIf PaperSize.Contains("B5") = True Then
            PaperKnd = Printing.PaperKind.B5
        ElseIf PaperSize.Contains("A4") = True Then
            PaperKnd = Printing.PaperKind.A4
        ElseIf PaperSize.Contains("A5") = True Then
            PaperKnd = Printing.PaperKind.A5
        Else
            PaperKnd = Printing.PaperKind.A4
        End If

        ' 用紙サイズを一覧から検索して設定
        Dim StartePaperSize As Boolean = False
        Dim ps As Printing.PaperSize
        ' Every size whose kind matches is assigned, so the last match in the list wins; with no
        ' match, the default size stays.
        For Each ps In Pd1.PrinterSettings.PaperSizes
            If ps.Kind = PaperKnd Then
                Pd1.DefaultPageSettings.PaperSize = ps
                StartePaperSize = True
            End If
        Next

        ' Source 0 is used unless a non-zero PaperCase is given; an invalid index falls back to
        ' the first source.
        If PaperCase = 0 Then
            ' 最初の印刷口
            Pd1.DefaultPageSettings.PaperSource = Pd1.PrinterSettings.PaperSources(0)
        Else
            If Pd1.PrinterSettings.PrinterName = prnName Then
                '8portの場合
                Try
                    Pd1.DefaultPageSettings.PaperSource = Pd1.PrinterSettings.PaperSources(PaperCase)
                Catch ex As Exception
                    '最初の印刷口
                    Pd1.DefaultPageSettings.PaperSource = Pd1.PrinterSettings.PaperSources(0)
                End Try
            Else
                ' 最初の印刷口
                Pd1.DefaultPageSettings.PaperSource = Pd1.PrinterSettings.PaperSources(0)
            End If
        End If

        ' 横置
        Pd1.DefaultPageSettings.Landscape = Lndscp


    End Sub

End Class

''' <summary>
''' Builds and saves the order list for the date in DateTimePicker1. On load it fills three filter
''' combo boxes and a master grid from the typed dataset and caches the master table in RgMsDt;
''' SubOrderRead then shows that day's orders in DataGridView1 and a stock list in DataGridView2.
''' Every way of adding a row, whether a scan into TxRgText or a click in either master grid, goes
''' through SubChuMonSet, which blocks duplicates, asks before reordering and appends an unsaved row
''' marked "未". BtOrderAdd_Click (also F12) asks once for operator initials, inserts the "未" rows,
''' updates saved rows whose 修正数 or コメント differ from the snapshot in RgDaOrderCopy, logs each
''' success and reloads. FormShow keeps the combo, search and date handlers from reloading until the
''' form has been shown.
''' </summary>
Public Class FmChuMon

    ''' <summary>
    ''' Passed to DaLogAdd as the table key on every log entry this form writes, for adds, updates
    ''' and cancellations alike.
    ''' </summary>
    Private Const TableName As String = "RgDaOrder"
    ''' <summary>
    ''' Read once in Load; every scan decode and every SubChuMonSet lookup selects from this cached
    ''' table, so master changes made after the form opens are not seen until it is reopened.
    ''' </summary>
    Dim RgMsDt As New DataTable
    ''' <summary>
    ''' Snapshot of the last SubOrderRead result; BtOrderAdd_Click compares each saved row's 修正数 and
    ''' コメント against it to decide whether RgOrderUpd is needed.
    ''' </summary>
    Dim RgDaOrderCopy As New DataTable
    ''' <summary>
    ''' Stays 0 until the Shown event; the combo, search-box and date handlers exit while it is 0,
    ''' so setting SelectedIndex during Load does not trigger FcDataload2.
    ''' </summary>
    Dim FormShow As Integer = 0
    ''' <summary>
    ''' Created on first use in SubDGV1Setup and reused on every rebuild, so repeated reloads do not
    ''' allocate a new font each time.
    ''' </summary>
    Dim SmallFont As System.Drawing.Font
    Dim SmallFont2 As System.Drawing.Font

    ''' <summary>
    ''' The dataset tables must be filled before the combo loops read them, and the combos must hold
    ''' a selection before FcDataload2 can run later.
    ''' </summary>
    Private Sub FmChuMon_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.RgMsDeviceTableAdapter.Fill(Me.RgCtrlDBDataSet.RgMsDevice)
        Me.RgMsGroupTableAdapter.FillByGrpNo(Me.RgCtrlDBDataSet.RgMsGroup)
        Me.RgMsMakerTableAdapter.FillByMakerNo(Me.RgCtrlDBDataSet.RgMsMaker)
        Me.RgMsDealerTableAdapter.Fill(Me.RgCtrlDBDataSet.RgMsDealer)

        Dim ObjRgMs As New Cl_RgMs
        RgMsDt = ObjRgMs.RgMsMaterRead

        Dim i As Integer
        ' Each combo gets one item per table row built from two columns of that row; the later
        ' SelectedIndex = 0 assumes the table has at least one row, and with none it throws.
        For i = 0 To Me.RgCtrlDBDataSet.RgMsDealer.Rows.Count - 1
            ComboBox1.Items.Add(New Cl_ComboItem(Me.RgCtrlDBDataSet.RgMsDealer.Rows(i).Item(1), _
                                                     Me.RgCtrlDBDataSet.RgMsDealer.Rows(i).Item(0)))
        Next i
        ' FormShow is still 0 here, so the SelectedIndexChanged raised by this assignment returns
        ' without reloading the master grid.
        ComboBox1.SelectedIndex = 0

        For i = 0 To Me.RgCtrlDBDataSet.RgMsGroup.Rows.Count - 1
            ComboBox2.Items.Add(New Cl_ComboItem(Me.RgCtrlDBDataSet.RgMsGroup.Rows(i).Item(2), _
                                                 Me.RgCtrlDBDataSet.RgMsGroup.Rows(i).Item(0)))
        Next i
        ComboBox2.SelectedIndex = 0

        For i = 0 To Me.RgCtrlDBDataSet.RgMsDevice.Rows.Count - 1
            ComboBox3.Items.Add(New Cl_ComboItem(Me.RgCtrlDBDataSet.RgMsDevice.Rows(i).Item(1), _
                                                 Me.RgCtrlDBDataSet.RgMsDevice.Rows(i).Item(0)))
        Next i
        ComboBox3.SelectedIndex = 0

        RgMsMasterDataGridView.ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font(RgMsMasterDataGridView.DefaultCellStyle.Font.FontFamily, 10, FontStyle.Regular)
        RgMsMasterDataGridView.DefaultCellStyle.ForeColor = Color.Black

        ' Loads the current date's orders and the stock grid before the form is first shown.
        SubOrderRead()

    End Sub

    Private Sub FmChuMon_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Shown
        ' From here on the combo, search-box and date handlers reload data when they fire.
        FormShow = 1
        TxRgText.Focus()
    End Sub

    ''' <summary>
    ''' Keyboard navigation for the whole form: Escape closes, F12 saves, Enter and Down move focus
    ''' forward (backward with Shift), Up moves backward (forward with Shift), and Delete or End
    ''' clears an editable TextBox. Handled is set for every key, listed or not.
    ''' </summary>
    Private Sub FmChuMon_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        Select Case e.KeyCode

            Case Keys.Escape
                ' Closing discards any "未" rows not yet saved, with no prompt.
                BtModri_Click(Me, e)
            Case Keys.F12
                BtOrderAdd.Focus()   ' as a click does, so a grid cell still in edit is committed first
                BtOrderAdd_Click(Me, e)
            Case Keys.Enter
                ' The Try swallows any error, such as ActiveControl being Nothing, so Enter then
                ' does nothing.
                Try
                    ' Focus moves only when the active control's ImeMode is Off; with any other
                    ' IME mode Enter leaves focus where it is.
                    If Me.ActiveControl.ImeMode = Windows.Forms.ImeMode.Off Then
                        Me.ProcessTabKey(Not e.Shift)
                    End If
                Catch ex As Exception
                End Try
            Case Keys.Down
                Me.ProcessTabKey(Not e.Shift)
            Case Keys.Up
                Me.ProcessTabKey(e.Shift)
            Case Keys.Delete
                ' ReadOnly boxes are left untouched, so display fields cannot be cleared from the
                ' keyboard.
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

        e.Handled = True

    End Sub


    Private Sub BtModri_Click(sender As System.Object, e As System.EventArgs) Handles BtModri.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Turns a scanned or typed value into a 試薬管理ID and hands it to SubChuMonSet. The branches are
    ''' tried in order by length and prefix, so a value matching an earlier rule never reaches a
    ''' later one; blank input returns at once without clearing the box.
    ''' </summary>
    Private Sub TxRgText_Leave(sender As System.Object, e As System.EventArgs) Handles TxRgText.Leave

        Dim RgDt() As DataRow

        Dim RgSysNo As String = TxRgText.Text.Trim
        If String.IsNullOrWhiteSpace(RgSysNo) Then
            Exit Sub
        End If
        Dim ChkCode As String = String.Empty
        Dim ScanKikai As String = String.Empty

        ' A 6-character numeric value such as "001234" is looked up directly as the management ID.
        If RgSysNo.Length = 6 And IsNumeric(RgSysNo) = True Then
            RgDt = RgMsDt.Select("試薬管理ID = '" & RgSysNo & "'")
            If RgDt.Length > 0 Then
                ScanKikai = RgSysNo
                SubChuMonSet(ScanKikai)
            Else
                Using messBox = New MessegeOKDialog("未登録", "試薬管理ID: " & RgSysNo & " は登録されていません。")
                    Dim result As DialogResult = messBox.ShowDialog()
                    If result = DialogResult.OK Then
                    End If
                End Using
            End If

        ElseIf RgSysNo.Length >= 25 AndAlso RgSysNo.Substring(0, 1) = "0" Then
            ' A value of 25 or more characters starting with "0" takes 14 characters from index 2,
            ' that is characters 3 to 16, as the 商品コード.
            ChkCode = RgSysNo.Substring(2, 14)
            RgDt = RgMsDt.Select("商品コード = '" & ChkCode & "'")
            If RgDt.Length > 0 Then
                ScanKikai = RgDt(0).Item("試薬管理ID").ToString
                SubChuMonSet(ScanKikai)
            Else
                Using messBox = New MessegeOKDialog("未登録", "商品コード: " & ChkCode & " は登録されていません。")
                    Dim result As DialogResult = messBox.ShowDialog()
                    If result = DialogResult.OK Then
                    End If
                End Using
            End If

        ElseIf RgSysNo.Length = 13 AndAlso RgSysNo.Substring(0, 1) = "4" Then
            ' A 13-character value starting with "4" is used whole as the 商品コード.
            ChkCode = RgSysNo
            RgDt = RgMsDt.Select("商品コード = '" & ChkCode & "'")
            If RgDt.Length > 0 Then
                ScanKikai = RgDt(0).Item("試薬管理ID").ToString
                SubChuMonSet(ScanKikai)
            Else
                Using messBox = New MessegeOKDialog("未登録", "商品コード: " & ChkCode & " は登録されていません。")
                    Dim result As DialogResult = messBox.ShowDialog()
                    If result = DialogResult.OK Then
                    End If
                End Using
            End If

        ElseIf RgSysNo.Length = 18 Then
            ' An 18-character scan takes characters 9 to 14 directly as the management ID.
            ScanKikai = RgSysNo.Substring(8, 6)
            RgDt = RgMsDt.Select("試薬管理ID = '" & ScanKikai & "'")
            If RgDt.Length > 0 Then
                SubChuMonSet(ScanKikai)
            Else
                Using messBox = New MessegeOKDialog("未登録", "試薬管理ID: " & ScanKikai & " は登録されていません。")
                    messBox.ShowDialog()
                End Using
            End If

        ElseIf RgSysNo.Length = 16 AndAlso RgSysNo.Substring(0, 2) = "01" Then
            ' For exactly 16 characters starting with "01", Substring(2, 14) takes everything
            ' after the prefix as the 商品コード.
            ChkCode = RgSysNo.Substring(2, 14)
            RgDt = RgMsDt.Select("商品コード = '" & ChkCode & "'")
            If RgDt.Length > 0 Then
                ScanKikai = RgDt(0).Item("試薬管理ID").ToString
                SubChuMonSet(ScanKikai)
            Else
                Using messBox = New MessegeOKDialog("未登録", "商品コード: " & ChkCode & " は登録されていません。")
                    Dim result As DialogResult = messBox.ShowDialog()
                    If result = DialogResult.OK Then
                    End If
                End Using
            End If

        Else
            ' Fallback: master rows with BarCodTyp 2 or 3 each give a 1-based inclusive range
            ' CodSta..CodEnd in the scan; for example CodSta 3 and CodEnd 8 compare Substring(2,
            ' 6) with that row's trimmed 商品コード. The first matching row in table order wins.
            RgDt = RgMsDt.Select("BarCodTyp = 2 or BarCodTyp = 3")

            Dim Found As Boolean = False
            If RgDt.Length > 0 Then
                Dim CodSta As Integer = 0
                Dim CodEnd As Integer = 0
                Dim CodVal As String = String.Empty
                Dim i As Integer
                For i = 0 To RgDt.Length - 1
                    CodSta = CInt(RgDt(i).Item("CodSta"))
                    CodEnd = CInt(RgDt(i).Item("CodEnd"))
                    CodVal = RgDt(i).Item("商品コード").ToString.Trim
                    ' A scan shorter than a row's range makes Substring throw; the empty Catch
                    ' skips that row and tries the next.
                    Try
                        If RgSysNo.Substring(CodSta - 1, CodEnd - CodSta + 1) = CodVal Then
                            ScanKikai = RgDt(i).Item("試薬管理ID").ToString.Trim
                            Found = True
                            Exit For
                        End If
                    Catch ex As Exception
                    End Try
                Next i
            End If

            If Found Then
                SubChuMonSet(ScanKikai)
            Else
                Using messBox = New MessegeOKDialog("処理不能", RgSysNo & " は処理できません。")
                    Dim result As DialogResult = messBox.ShowDialog()
                    If result = DialogResult.OK Then
                    End If
                End Using
            End If

        End If

        ' Cleared after every non-blank input, found or not, so the next scan starts from an empty
        ' box.
        TxRgText.Text = String.Empty


    End Sub

    ''' <summary>
    ''' Fills RgMsMaster for the dealer, group and device codes chosen in the three combos. Returns
    ''' 1 on success; on failure it writes an event log entry, shows the error and returns 0.
    ''' </summary>
    Function FcDataload2() As Integer

        Dim DealerNoS As Integer = 0
        Dim GroupNoS As Integer = 0
        Dim DeviceNoS As Integer = 0

        ' DirectCast holds because Load adds only Cl_ComboItem objects; with no selection the cast
        ' yields Nothing and reading ItemCode throws.
        Dim SelectD As Cl_ComboItem = DirectCast(ComboBox1.SelectedItem, Cl_ComboItem)
        Dim SelectG As Cl_ComboItem = DirectCast(ComboBox2.SelectedItem, Cl_ComboItem)
        Dim SelectM As Cl_ComboItem = DirectCast(ComboBox3.SelectedItem, Cl_ComboItem)

        DealerNoS = SelectD.ItemCode
        GroupNoS = SelectG.ItemCode
        DeviceNoS = SelectM.ItemCode

        Try
            Me.RgMsMasterTableAdapter.FillBySelectSeq(Me.RgCtrlDBDataSet.RgMsMaster, DealerNoS, GroupNoS, DeviceNoS)
            Return 1
        Catch ex As Exception
            Dim ObjLog As New Cl_EventLog
            Dim Result As Boolean = ObjLog.EventLogWrite("試薬管理マスターの読み込みに失敗しました。", 1)
            MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return 0
        End Try

    End Function

    ''' <summary>
    ''' One handler serves all three combos; any change refills the master grid and clears its
    ''' selection so no row appears picked.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles _
        ComboBox1.SelectedIndexChanged, ComboBox2.SelectedIndexChanged, ComboBox3.SelectedIndexChanged
        If FormShow = 0 Then Exit Sub
        FcDataload2()
        RgMsMasterDataGridView.CurrentCell = Nothing
        RgMsMasterDataGridView.ClearSelection()
    End Sub

    ''' <summary>
    ''' Refills by the combos first, then narrows with a LIKE filter on RgName; single quotes are
    ''' doubled so a name such as O'X becomes '%O''X%' instead of breaking the filter expression.
    ''' </summary>
    Private Sub TxRgNameSearch_TextChanged(sender As System.Object, e As System.EventArgs) Handles TxRgNameSearch.TextChanged
        If FormShow = 0 Then Exit Sub
        FcDataload2()
        If String.IsNullOrWhiteSpace(TxRgNameSearch.Text) Then
            Me.RgMsMasterBindingSource.RemoveFilter()
        Else
            Me.RgMsMasterBindingSource.Filter = "RgName like '%" & TxRgNameSearch.Text.Trim.Replace("'", "''") & "%'"
        End If
        RgMsMasterDataGridView.CurrentCell = Nothing
        RgMsMasterDataGridView.ClearSelection()
    End Sub

    ''' <summary>
    ''' Reloads on every date change, which rebuilds DataGridView1 and discards any unsaved "未"
    ''' rows.
    ''' </summary>
    Private Sub DateTimePicker1_CloseUp(sender As System.Object, e As System.EventArgs) Handles _
        DateTimePicker1.CloseUp, DateTimePicker1.ValueChanged
        If FormShow = 0 Then Exit Sub
        SubOrderRead()
        TxRgText.Focus()
    End Sub

    ''' <summary>
    ''' Rebuilds DataGridView1 from scratch, since clearing its columns also removes all rows, then
    ''' reloads the selected day's orders and refreshes the stock grid.
    ''' </summary>
    Private Sub SubOrderRead()

        SubDGV1Setup()

        Dim RgDaOrderTmp As DataTable
        ' The same yyyyMMdd value is passed as both range ends, so only one day's orders are read.
        Dim YmdS As String = Format(DateTimePicker1.Value, "yyyyMMdd")
        Dim ObjOrder As New Cl_RgChuMon
        RgDaOrderTmp = ObjOrder.RgOrderRead(YmdS, YmdS, 0, 0, 0, 0)
        ' DataTable.Copy gives an independent snapshot holding both schema and rows, kept for the
        ' change check in BtOrderAdd_Click.
        RgDaOrderCopy = RgDaOrderTmp.Copy
        If RgDaOrderTmp.Rows.Count > 0 Then
            For i As Integer = 0 To RgDaOrderTmp.Rows.Count - 1
                ' Argument order must match the fifteen column indexes set in SubDGV1Setup; saved
                ' rows carry their order number in "No", whereas new rows carry "未".
                DataGridView1.Rows.Add(
                    RgDaOrderTmp(i).Item("No").ToString,
                    RgDaOrderTmp(i).Item("管理ID").ToString,
                    RgDaOrderTmp(i).Item("試薬名称").ToString,
                    RgDaOrderTmp(i).Item("業者").ToString,
                    RgDaOrderTmp(i).Item("分類").ToString,
                    RgDaOrderTmp(i).Item("注文数").ToString,
                    RgDaOrderTmp(i).Item("修正数").ToString,
                    RgDaOrderTmp(i).Item("コメント").ToString,
                    RgDaOrderTmp(i).Item("商品コード").ToString,
                    RgDaOrderTmp(i).Item("Seq").ToString,
                    RgDaOrderTmp(i).Item("DelivedFlg").ToString,
                    RgDaOrderTmp(i).Item("DelivedYmd").ToString,
                    RgDaOrderTmp(i).Item("Rsv1").ToString,
                    RgDaOrderTmp(i).Item("AddDate").ToString,
                    RgDaOrderTmp(i).Item("UppDate").ToString)
            Next i
        End If

        DataGridView1.CurrentCell = Nothing
        DataGridView1.ClearSelection()

        RgMsMasterDataGridView.CurrentCell = Nothing
        RgMsMasterDataGridView.ClearSelection()

        ' Refreshed after every order reload so the stock grid reflects the same moment.
        SubNotOrder()

    End Sub

    ''' <summary>
    ''' Binds the RgMsMaterCount(2) result to DataGridView2, hides every column and then shows six
    ''' by name, so those six names must exist in the returned table.
    ''' </summary>
    Private Sub SubNotOrder()

        Dim RgDaZaiRead As New Cl_RgMs
        Dim RgDaZaiDt As DataTable = RgDaZaiRead.RgMsMaterCount(2)

        DataGridView2.DataSource = RgDaZaiDt
        ' With no rows, the styling below is skipped and the grid simply shows the empty table.
        If RgDaZaiDt.Rows.Count = 0 Then
            Exit Sub
        End If

        For Each col As DataGridViewColumn In DataGridView2.Columns
            col.SortMode = DataGridViewColumnSortMode.NotSortable
            col.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            col.Visible = False
        Next col

        ' Freezing index 3 pins it and every column to its left while scrolling horizontally.
        DataGridView2.Columns(3).Frozen = True

        DataGridView2.Columns("管理ID").Visible = True
        DataGridView2.Columns("試薬名称").Visible = True
        DataGridView2.Columns("業者").Visible = True
        DataGridView2.Columns("規格容量").Visible = True
        DataGridView2.Columns("発注目安").Visible = True
        DataGridView2.Columns("在庫数").Visible = True

        DataGridView2.Columns("管理ID").Width = 80
        DataGridView2.Columns("試薬名称").Width = 300
        DataGridView2.Columns("業者").Width = 100
        DataGridView2.Columns("規格容量").Width = 140
        DataGridView2.Columns("発注目安").Width = 80
        DataGridView2.Columns("在庫数").Width = 80

        DataGridView2.Columns("発注目安").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView2.Columns("在庫数").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' Created once and reused for both the 業者 column and the headers.
        If SmallFont2 Is Nothing Then SmallFont2 = New System.Drawing.Font(DataGridView2.DefaultCellStyle.Font.FontFamily, 10, FontStyle.Regular)
        DataGridView2.Columns("業者").DefaultCellStyle.Font = SmallFont2
        DataGridView2.ColumnHeadersDefaultCellStyle.Font = SmallFont2

        DataGridView2.CurrentCell = Nothing
        DataGridView2.ClearSelection()

    End Sub

    ''' <summary>
    ''' Defines DataGridView1's fifteen columns by index and name. Other handlers rely on these
    ''' indexes: CellClick uses 0, 6 and 7, CellFormatting uses 0, 5 and 6, and BtCom_Click scrolls
    ''' to 6 or 3.
    ''' </summary>
    Private Sub SubDGV1Setup()

        DataGridView1.Columns.Clear()
        DataGridView1.ColumnCount = 15
        DataGridView1.Columns(0).Name = "No"
        DataGridView1.Columns(1).Name = "管理ID"
        DataGridView1.Columns(2).Name = "試薬名称"
        DataGridView1.Columns(3).Name = "業者"
        DataGridView1.Columns(4).Name = "分類"
        DataGridView1.Columns(5).Name = "注文数"
        DataGridView1.Columns(6).Name = "修正数"
        DataGridView1.Columns(7).Name = "コメント"
        DataGridView1.Columns(8).Name = "商品コード"
        DataGridView1.Columns(9).Name = "Seq"

        DataGridView1.Columns(10).Name = "DelivedFlg"
        DataGridView1.Columns(11).Name = "DelivedYmd"
        DataGridView1.Columns(12).Name = "Rsv1"
        DataGridView1.Columns(13).Name = "AddDate"
        DataGridView1.Columns(14).Name = "UppDate"

        ' Every column starts read-only and unsortable; only 修正数 and コメント are then reopened for
        ' editing.
        For Each col As DataGridViewColumn In DataGridView1.Columns
            col.SortMode = DataGridViewColumnSortMode.NotSortable
            col.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            col.Width = 100
            col.ReadOnly = True
        Next col
        DataGridView1.Columns("修正数").ReadOnly = False
        DataGridView1.Columns("コメント").ReadOnly = False

        ' Keeps No, 管理ID and 試薬名称 in view while the grid scrolls sideways.
        DataGridView1.Columns(2).Frozen = True
        ' Hidden columns still hold values that saves and checks read: Seq goes to RgOrderAdd, and
        ' a non-blank Rsv1 is what the click and formatting handlers treat as already placed.
        DataGridView1.Columns("商品コード").Visible = False
        DataGridView1.Columns("Seq").Visible = False
        DataGridView1.Columns("DelivedFlg").Visible = False
        DataGridView1.Columns("DelivedYmd").Visible = False
        DataGridView1.Columns("Rsv1").Visible = False
        DataGridView1.Columns("AddDate").Visible = False
        DataGridView1.Columns("UppDate").Visible = False

        DataGridView1.Columns("No").Width = 50
        DataGridView1.Columns("管理ID").Width = 80
        DataGridView1.Columns("試薬名称").Width = 300
        DataGridView1.Columns("注文数").Width = 70
        DataGridView1.Columns("修正数").Width = 70
        DataGridView1.Columns("コメント").Width = 300

        If SmallFont Is Nothing Then SmallFont = New System.Drawing.Font(DataGridView1.DefaultCellStyle.Font.FontFamily, 10, FontStyle.Regular)
        DataGridView1.Columns("業者").DefaultCellStyle.Font = SmallFont
        DataGridView1.Columns("分類").DefaultCellStyle.Font = SmallFont
        DataGridView1.Columns("No").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView1.ColumnHeadersDefaultCellStyle.Font = SmallFont
        DataGridView1.DefaultCellStyle.ForeColor = Color.Black

    End Sub


    ''' <summary>
    ''' A click on any data cell offers that master row for ordering, using its first cell as the
    ''' 試薬管理ID; header clicks (RowIndex -1) are ignored.
    ''' </summary>
    Private Sub RgMsMasterDataGridView_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles RgMsMasterDataGridView.CellClick

        If e.RowIndex < 0 Then
            Exit Sub
        End If
        Dim r As DataGridViewRow = RgMsMasterDataGridView.CurrentRow
        If r Is Nothing Then
            Exit Sub
        End If

        SubChuMonSet(r.Cells(0).Value.ToString)

    End Sub

    ''' <summary>
    ''' Appends one unsaved order row for RgSysNo. RgSysNo must exist in RgMsDt, because RgMsRows(0)
    ''' is read unguarded in the duplicate message and in the row itself. The flow is: reject if the
    ''' ID is already in the grid, ask if an order already exists for it, then add a "未" row.
    ''' </summary>
    Private Sub SubChuMonSet(RgSysNo As String)

        Dim RgMsRows() As DataRow = RgMsDt.Select("試薬管理ID = '" & RgSysNo & "'")

        Dim DupMessegeText As String
        If DataGridView1.Rows.Count > 0 Then
            Dim j As Integer
            For j = 0 To DataGridView1.Rows.Count - 1
                ' Both sides are trimmed, and saved and unsaved rows count alike, so one ID
                ' appears at most once in the grid.
                If DataGridView1.Rows(j).Cells("管理ID").Value.ToString.Trim = RgSysNo.Trim Then
                    DupMessegeText = "管理ID: " & RgSysNo & vbCrLf & "試薬名: " & RgMsRows(0).Item("試薬名称").ToString & vbCrLf & "は、既に注文登録しています。"
                    Using messBox = New MessegeOKDialog("重複発注禁止", DupMessegeText)
                        Dim result As DialogResult = messBox.ShowDialog()
                        If result = DialogResult.OK Then
                        End If
                    End Using
                    TxRgText.Focus()
                    Exit Sub
                End If
            Next j
        End If

        Dim OrderDt As DataTable
        Dim RgDaOrder As New Cl_RgChuMon
        ' This call takes the date as yyyy/MM/dd, unlike the yyyyMMdd strings used by the other
        ' order calls.
        OrderDt = RgDaOrder.RgOrderSel(RgSysNo, Format(DateTimePicker1.Value, "yyyy/MM/dd"))

        If OrderDt.Rows.Count > 0 Then
            ' 注文日 arrives as yyyyMMdd; slashes are inserted at 6 before 4 so the first insert does
            ' not shift the second position, e.g. "12345678" becomes "1234/56/78". The count shown
            ' is 注文数 + 修正数 of the first row, e.g. 3 + (-1) = 2.
            Dim MeiText As String = "管理ID: " & RgSysNo & vbCrLf &
                "試薬名: " & RgMsRows(0).Item("試薬名称").ToString & vbCrLf & _
                "は、注文日: " & OrderDt.Rows(0).Item("注文日").ToString.Insert(6, "/").Insert(4, "/") & " に　" & _
                (CInt(OrderDt.Rows(0).Item("注文数")) + CInt(OrderDt.Rows(0).Item("修正数"))).ToString & " 個、注文しています。" & vbCrLf & "追加注文を行いますか。"
            Using messBox = New MessegeYesNoDialog("追加発注確認", MeiText)
                Dim result As DialogResult = messBox.ShowDialog()
                If result <> DialogResult.Yes Then
                    TxRgText.Focus()
                    Exit Sub
                End If
            End Using
        End If

        ' New rows start with 注文数 from the master's 注文個数, 修正数 "0", DelivedFlg "0" and a blank
        ' Rsv1, so they stay editable and removable until saved.
        DataGridView1.Rows.Add("未",
           RgMsRows(0).Item("試薬管理ID").ToString,
           RgMsRows(0).Item("試薬名称").ToString,
           RgMsRows(0).Item("業者名").ToString,
           RgMsRows(0).Item("分類名").ToString,
           RgMsRows(0).Item("注文個数").ToString,
           "0",
           "",
           RgMsRows(0).Item("商品コード").ToString,
           RgMsRows(0).Item("Seq").ToString,
           "0",
           "",
           "",
           "",
           "")

        ' Setting CurrentCell on the last row scrolls the new row into view; the current cell and
        ' selection are then cleared so nothing stays highlighted.
        If DataGridView1.Rows.Count > 0 Then
            DataGridView1.CurrentCell = DataGridView1(0, DataGridView1.Rows.Count - 1)
        End If

        DataGridView1.CurrentCell = Nothing
        DataGridView1.ClearSelection()

        TxRgText.Focus()

    End Sub

    ''' <summary>
    ''' A click on column 0 removes an unsaved row or cancels a saved order; a click on 修正数 or コメント
    ''' (6, 7) opens the cell for editing unless the order is already placed.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        If e.RowIndex < 0 Then
            Exit Sub
        End If

        If e.ColumnIndex = 0 Then

            If DataGridView1.Rows(e.RowIndex).Cells(0).Value.ToString = "未" Then
                ' An unsaved row exists only in the grid, so removing it needs no database call or
                ' initials.
                DataGridView1.Rows.RemoveAt(DataGridView1.CurrentCell.RowIndex)
            Else

                Dim OrderDelFlg As Byte = 0
                ' Holding Shift during the click selects forced cancellation: it skips the Rsv1
                ' check, adds 【強制削除】 to the dialog title and passes "" instead of "D" to
                ' RgOrderDel.
                If (Control.ModifierKeys And Keys.Shift) = Keys.Shift Then
                    OrderDelFlg = 1
                End If

                If OrderDelFlg = 0 AndAlso Not String.IsNullOrWhiteSpace(DataGridView1.Rows(e.RowIndex).Cells("Rsv1").Value.ToString) Then
                    Using messBox = New MessegeOKDialog("発注済削除不可", "この試薬は発注済みです。削除できません。")
                        Dim result As DialogResult = messBox.ShowDialog()
                        If result = DialogResult.OK Then
                        End If
                    End Using
                Else

                    Dim MeiString As String = "No: " & DataGridView1.Rows(e.RowIndex).Cells(0).Value.ToString & "　" & _
                       DataGridView1.Rows(e.RowIndex).Cells(2).Value.ToString & vbCrLf & _
                       "の注文を取り消してよろしいですか。 "
                    Dim MeishoText As String = "注文取消し処理" & IIf(OrderDelFlg = 1, "【強制削除】", "").ToString
                    Using messBox = New MessegeYesNoDialog(MeishoText, MeiString)
                        Dim result As DialogResult = messBox.ShowDialog()
                        If result = DialogResult.Yes Then

                            Dim LogMemo As String = "RgDaOrder- Ymd:" & Format(DateTimePicker1.Value, "yyyyMMdd") & _
                                "  No:" & DataGridView1.Rows(e.RowIndex).Cells(0).Value.ToString & _
                                IIf(OrderDelFlg = 1, " >>強制取消", " >>取消").ToString & _
                                " 担当:"
                            ' Initials are asked only after the Yes; a blank answer or Cancel
                            ' aborts with nothing cancelled and no reload.
                            Dim StrAns As String = FcTantoInput()
                            If String.IsNullOrWhiteSpace(StrAns) Then
                                Exit Sub
                            End If
                            LogMemo = LogMemo & StrAns

                            Dim ObjOrder As New Cl_RgChuMon
                            Dim Ans1 As Integer = ObjOrder.RgOrderDel(
                                                Format(DateTimePicker1.Value, "yyyyMMdd"),
                                                DataGridView1.Rows(e.RowIndex).Cells(0).Value,
                                                StrAns, IIf(OrderDelFlg = 1, "", "D").ToString)

                            ' Only 1 writes log code "009" and only -1 shows an error; any other
                            ' value does neither, and the grid is reloaded in every case.
                            If Ans1 = 1 Then
                                Dim ObjLog As New Cl_RgDalog
                                Dim ResultBool As Boolean = ObjLog.DaLogAdd(TableName, "009", LogMemo)
                            ElseIf Ans1 = -1 Then
                                MessageBox.Show("注文取消に失敗しました。", "注文取消失敗", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                            End If
                            SubOrderRead()
                        End If
                    End Using
                End If
            End If
            TxRgText.Focus()
            Exit Sub
        End If

        ' Shift again bypasses the placed-order check, so forced edits are allowed on rows whose
        ' Rsv1 is non-blank.
        If e.ColumnIndex = 6 Or e.ColumnIndex = 7 Then

            Dim OrderDelFlg As Integer = 0
            If (Control.ModifierKeys And Keys.Shift) = Keys.Shift Then
                OrderDelFlg = 1
            End If
            If OrderDelFlg = 0 And Not String.IsNullOrWhiteSpace(DataGridView1.Rows(e.RowIndex).Cells("Rsv1").Value.ToString) Then
                Dim MeiString As String = "No: " & DataGridView1.Rows(e.RowIndex).Cells(0).Value.ToString & "　" & _
                   DataGridView1.Rows(e.RowIndex).Cells(2).Value.ToString & vbCrLf & _
                   "は発注済みです。" & vbCrLf & "修正数またはコメントは更新できません。"
                Using messBox = New MessegeOKDialog("更新処理不可", MeiString)
                    Dim result As DialogResult = messBox.ShowDialog()
                    If result = DialogResult.OK Then
                    End If
                End Using
                Exit Sub
            End If
            ' BeginEdit(True) selects the cell's whole text so typing replaces it.
            DataGridView1.BeginEdit(True)

        End If

    End Sub

    ''' <summary>
    ''' Colors cells by state: the No cell is red for unsaved "未" rows, and 注文数 and 修正数 are red on
    ''' placed rows. It also sets the 修正数 cell's ReadOnly while painting, so the Shift state at
    ''' repaint time decides whether that cell can be edited.
    ''' </summary>
    Private Sub DataGridView1_CellFormatting(sender As Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        If e.RowIndex < 0 Then
            Exit Sub
        End If

        If e.ColumnIndex = 0 Then
            If e.Value.ToString = "未" Then
                e.CellStyle.ForeColor = Color.Red
            Else
                e.CellStyle.ForeColor = Color.Black
            End If
        End If

        If e.ColumnIndex = 5 Then
            If Not String.IsNullOrWhiteSpace(DataGridView1.Rows(e.RowIndex).Cells("Rsv1").Value.ToString) Then
                e.CellStyle.ForeColor = Color.Red
            Else
                e.CellStyle.ForeColor = Color.Black
            End If
        End If

        If e.ColumnIndex = 6 Then
            Dim OrderDelFlg As Integer = 0
            If (Control.ModifierKeys And Keys.Shift) = Keys.Shift Then
                OrderDelFlg = 1
            End If
            If OrderDelFlg = 0 And Not String.IsNullOrWhiteSpace(DataGridView1.Rows(e.RowIndex).Cells("Rsv1").Value.ToString) Then
                e.CellStyle.ForeColor = Color.Red
                DataGridView1.Rows(e.RowIndex).Cells(6).ReadOnly = True
            Else
                e.CellStyle.ForeColor = Color.Black
                DataGridView1.Rows(e.RowIndex).Cells(6).ReadOnly = False
            End If
        End If

    End Sub

    ' //--- 編集モードにコントロールが追加された時の処理
    Private Sub DataGridView1_EditingControlShowing(ByVal sender As Object, ByVal e As DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing

        ' The grid reuses one editing TextBox across cells, so the handler is removed every time
        ' and re-added only for 修正数; otherwise handlers would pile up or the digit filter would
        ' also apply to コメント.
        If TypeOf e.Control Is DataGridViewTextBoxEditingControl Then
            Dim dgv As DataGridView = DirectCast(sender, DataGridView)
            Dim txtbox As DataGridViewTextBoxEditingControl = DirectCast(e.Control, DataGridViewTextBoxEditingControl)
            RemoveHandler txtbox.KeyPress, AddressOf dataGridViewTextBox_KeyPress
            If dgv.CurrentCell.OwningColumn.Name = "修正数" Then
                AddHandler txtbox.KeyPress, AddressOf dataGridViewTextBox_KeyPress
            End If
        End If

    End Sub

    ' //--- 数値チェック
    Private Sub dataGridViewTextBox_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        '数字とバックスペースとマイナス以外の時は、イベントをキャンセルする
        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And (CStr(e.KeyChar) <> ControlChars.Back) And e.KeyChar <> "-"c Then
            ' Only typed keys are filtered; pasted text, or a value like "1-2", can still reach
            ' the cell, so CellValidating's IsNumeric check is the final gate.
            e.Handled = True
        End If
    End Sub

    ' //--- 数値チェック
    Private Sub DataGridView1_CellValidating(ByVal sender As Object, ByVal e As DataGridViewCellValidatingEventArgs) Handles DataGridView1.CellValidating
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        If e.RowIndex = dgv.NewRowIndex Then Exit Sub
        ' Mono never sets IsCurrentCellDirty, so an edited cell is told by its edit mode.
        If Not dgv.IsCurrentCellInEditMode Then Exit Sub
        ' Only 修正数 is checked: "-2" passes IsNumeric, while "--" or an empty cell fails and is
        ' reverted.
        If dgv.Columns(e.ColumnIndex).Name = "修正数" Then
            If Not IsNumeric(e.FormattedValue.ToString) Then
                ' A non-numeric 修正数 is reverted to its previous value. The commit is cancelled too,
                ' as Mono's commit would still write the typed text; the cell stays current once.
                dgv.CancelEdit()
                e.Cancel = True
            End If
        End If
    End Sub
    ' //--- TAB Key押下でセルが抜けた時にエラーを解除する
    Private Sub DataGridView1_CellValidated(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellValidated
        ' Mono's EndEdit raises CellValidated again while committing; the flag stops the recursion.
        Static Ending As Boolean
        If Ending Then Exit Sub
        ' Committing after each validated cell means the grid's cell values already hold the typed
        ' 修正数 and コメント when BtOrderAdd_Click reads them.
        Ending = True : DataGridView1.EndEdit() : Ending = False
    End Sub

    ''' <summary>
    ''' Saves the grid in one pass under a single set of initials. New "未" rows are inserted; saved
    ''' rows are updated only if 修正数 or コメント changed since the last read. Each success is logged and
    ''' each zero result is reported, then the grid is reloaded from the database.
    ''' </summary>
    Private Sub BtOrderAdd_Click(sender As System.Object, e As System.EventArgs) Handles BtOrderAdd.Click

        If DataGridView1.Rows.Count = 0 Then
            Exit Sub
        End If
        Dim RecNo As Integer = 0
        Dim RgDaOrder As New Cl_RgChuMon
        Dim ChuMonLogKey As String = String.Empty
        Dim LogMemo As String = String.Empty
        Dim StrAns As String = FcTantoInput()

        If String.IsNullOrWhiteSpace(StrAns) Then
            Exit Sub
        End If

        Dim dg As DataGridView = DataGridView1
        For i As Integer = 0 To dg.Rows.Count - 1
            If DataGridView1.Rows(i).Cells(0).Value.ToString = "未" Then
                ' The comment is cut to 40 Shift_JIS bytes by fStrCut, and the Trim removes the
                ' padding fStrCut adds to short text.
                RecNo = RgDaOrder.RgOrderAdd(Format(DateTimePicker1.Value, "yyyyMMdd"),
                                                             DataGridView1.Rows(i).Cells("管理ID").Value.ToString,
                                                             CType(DataGridView1.Rows(i).Cells("Seq").Value, Short),
                                                             CType(DataGridView1.Rows(i).Cells("注文数").Value, Short),
                                                             CType(DataGridView1.Rows(i).Cells("修正数").Value, Short),
                                                             fStrCut(DataGridView1.Rows(i).Cells("コメント").Value.ToString, 40).Trim,
                                                             StrAns)

                ' A result of 1 or more is the new order number and is used in the log key; 0
                ' shows an error, and a negative result is neither logged nor reported.
                If RecNo >= 1 Then
                    ChuMonLogKey = "RgDaOrder- Ymd:" & Format(DateTimePicker1.Value, "yyyyMMdd") & "  No:" & RecNo.ToString
                    LogMemo = ChuMonLogKey & " |" & DataGridView1.Rows(i).Cells("管理ID").Value.ToString & "~" & DataGridView1.Rows(i).Cells("Seq").Value.ToString
                    LogMemo = LogMemo & "~" & DataGridView1.Rows(i).Cells("注文数").Value.ToString & "~" & DataGridView1.Rows(i).Cells("修正数").Value.ToString
                    LogMemo = LogMemo & "~" & DataGridView1.Rows(i).Cells("コメント").Value.ToString & "~" & StrAns
                    Dim ObjLog As New Cl_RgDalog
                    Dim ResultBool As Boolean = ObjLog.DaLogAdd(TableName, "001", LogMemo)
                ElseIf RecNo = 0 Then
                    MessageBox.Show("注文登録に失敗しました。", "注文登録失敗", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
            Else ' if 注文済
                ' The saved row is found in the snapshot by date and order number; No is numeric,
                ' so it is left unquoted in the filter.
                Dim RgMsRows() As DataRow = RgDaOrderCopy.Select("注文日 = '" & Format(DateTimePicker1.Value, "yyyyMMdd") & "' and No = " & DataGridView1.Rows(i).Cells("No").Value.ToString)
                If RgMsRows.Length > 0 Then
                    Dim ComS As String = String.Empty
                    ' A Nothing or blank comment becomes "", matching how an empty stored コメント
                    ' reads through ToString.
                    If Not DataGridView1.Rows(i).Cells("コメント").Value Is Nothing Then
                        If Not String.IsNullOrWhiteSpace(DataGridView1.Rows(i).Cells("コメント").Value.ToString) Then
                            ComS = DataGridView1.Rows(i).Cells("コメント").Value.ToString
                        End If
                    End If
                    ' The values are compared as text, so a stored "0" against a typed "2"
                    ' triggers an update, and so does "2" against "02".
                    If Not (RgMsRows(0).Item("修正数").ToString = DataGridView1.Rows(i).Cells("修正数").Value.ToString _
                        And RgMsRows(0).Item("コメント").ToString = ComS) Then

                        RecNo = RgDaOrder.RgOrderUpd(Format(DateTimePicker1.Value, "yyyyMMdd"),
                                                                      CType(DataGridView1.Rows(i).Cells("No").Value, Short),
                                                                      CType(DataGridView1.Rows(i).Cells("修正数").Value, Short),
                                                                      ComS,
                                                                      StrAns)

                        If RecNo = 1 Then
                            ChuMonLogKey = "RgDaOrder- Ymd:" & Format(DateTimePicker1.Value, "yyyyMMdd")
                            ChuMonLogKey = ChuMonLogKey & "  No:" & DataGridView1.Rows(i).Cells("No").Value.ToString
                            LogMemo = ChuMonLogKey & " |" & DataGridView1.Rows(i).Cells("管理ID").Value.ToString & "~" & DataGridView1.Rows(i).Cells("Seq").Value.ToString
                            LogMemo = LogMemo & "~" & DataGridView1.Rows(i).Cells("注文数").Value.ToString & "~" & DataGridView1.Rows(i).Cells("修正数").Value.ToString
                            LogMemo = LogMemo & "~" & ComS & "~" & StrAns
                            Dim ObjLog As New Cl_RgDalog
                            Dim ResultBool As Boolean = ObjLog.DaLogAdd(TableName, "002", LogMemo)
                        ElseIf RecNo = 0 Then
                            MessageBox.Show("注文更新に失敗しました。", "注文更新失敗", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        End If
                    End If
                End If
            End If

        Next i

        ' The reload replaces "未" markers with real order numbers; a "未" row whose insert failed
        ' is not in the database, so it disappears from the grid here.
        SubOrderRead()
        TxRgText.Focus()

    End Sub

    ''' <summary>
    ''' Asks for the operator's initials and returns at most the first 10 characters, e.g.
    ''' "ABCDEFGHIJKL" gives "ABCDEFGHIJ". Blank input or Cancel, which makes InputBox return an
    ''' empty string, yields String.Empty, and every caller treats that as an abort.
    ''' </summary>
    Public Function FcTantoInput() As String

        ' Switches the IME off on whatever control has focus before the dialog opens;
        ' ActiveControl must not be Nothing here.
        Me.ActiveControl.ImeMode = Windows.Forms.ImeMode.Off

        Dim StrAns As String = InputBox("操作した担当者のイニシャルを入力してください。" & vbCrLf & vbCrLf & _
                                        "空欄またはキャンセルの場合、処理を中止します。", "操作担当記録")
        If Not String.IsNullOrWhiteSpace(StrAns) Then
            Return StrAns.Substring(0, Math.Min(10, StrAns.Length))
        Else
            Return String.Empty
        End If

    End Function

    ''' <summary>
    ''' Same as the master-grid click: the value of the row's first column, shown or hidden, is
    ''' passed to SubChuMonSet as the 試薬管理ID.
    ''' </summary>
    Private Sub DataGridView2_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellClick

        If e.RowIndex < 0 Then
            Exit Sub
        End If
        Dim r As DataGridViewRow = DataGridView2.CurrentRow
        If r Is Nothing Then
            Exit Sub
        End If

        SubChuMonSet(r.Cells(0).Value.ToString)

    End Sub

    ''' <summary>
    ''' Fits text to exactly nLen Shift_JIS bytes. Short text is padded with spaces: "あ" is 2 bytes
    ''' in 1 character, so for nLen 5 it pads to 5 - (2 - 1) = 4 characters, giving 2 + 3 = 5 bytes.
    ''' Longer text is cut at nLen bytes.
    ''' </summary>
    Private Function fStrCut(ByVal Mystring As String, ByVal nLen As Integer) As String

        Dim Uni As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
        Dim sLen As Integer = Uni.GetByteCount(Mystring)

        ' A non-positive length or empty text is returned unchanged, with no padding.
        If nLen < 1 Or Mystring.Length < 1 Then
            Return Mystring
        ElseIf sLen <= nLen Then
            Return Mystring.PadRight(nLen - (sLen - Mystring.Length), " "c)
        End If

        Dim b As Byte() = Uni.GetBytes(Mystring)
        Dim sTemp As String = Uni.GetString(b, 0, nLen)

        ' When the decoded cut ends in NUL or ・, the last byte is dropped and a space appended,
        ' which keeps the result at nLen bytes.
        If sTemp.EndsWith(vbNullChar) Or sTemp.EndsWith("・") Then
            sTemp = Uni.GetString(b, 0, nLen - 1) & " "
        End If

        Return sTemp

    End Function

    ''' <summary>
    ''' Toggles the view between the comment columns and the normal layout; the button's own text
    ''' records which state is showing.
    ''' </summary>
    Private Sub BtCom_Click(sender As System.Object, e As System.EventArgs) Handles BtCom.Click

        If DataGridView1.RowCount = 0 Then
            Exit Sub
        End If

        If BtCom.Text = "コメント欄表示" Then
            BtCom.Text = "コメント欄閉じる"
            ' Scrolling to index 6 brings 修正数 and コメント next to the frozen columns 0 to 2; index 3
            ' returns to 業者 first.
            DataGridView1.FirstDisplayedScrollingColumnIndex = 6
        Else
            BtCom.Text = "コメント欄表示"
            DataGridView1.FirstDisplayedScrollingColumnIndex = 3
        End If

    End Sub

End Class

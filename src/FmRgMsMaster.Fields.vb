' Backs the field behaviour of the reagent master editing form: per-keystroke input filters,
' checks of typed IDs against loaded lookup tables, three extraction filter toggles, and a barcode
' read test that cuts a scanned string into code, expiry and lot by configured positions. Records
' come from RgCtrlDBDataSet.RgMsMaster through RgMsMasterBindingSource, and SubRgInfDsp refreshes
' the dependent display for a row index. Filter handlers reload through FcDataload2, or FcDataload
' on clear, and then show row 0 only when rows exist. FcDataSave, FcInputErrorChk and FcTantoInput
' return status codes or text for callers to act on.
Partial Public Class FmRgMsMaster
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Poi is a row index into RgCtrlDBDataSet.RgMsMaster. Callers pass 0 after a reload, and only
    ''' when the table has rows, or the matched index from RgSysNoTextBox_Leave.
    ''' </summary>
    Private Sub SubRgInfDsp(ByVal Poi As Integer)
        ' A trimmed DelFlg of "D" marks the row as deleted, so it is shown as read-only by showing
        ' the label and disabling save and delete. Any other value re-enables both buttons.
        If Me.RgCtrlDBDataSet.RgMsMaster.Rows(Poi)("DelFlg").ToString.Trim = "D" Then
            LbDelFlg.Visible = True
            BtSave.Enabled = False
            BtDelete.Enabled = False
        Else
            LbDelFlg.Visible = False
            BtSave.Enabled = True
            BtDelete.Enabled = True
        End If

        Dim RgSysNo As String
        Dim Seq As Int16
        RgSysNo = Me.RgCtrlDBDataSet.RgMsMaster.Rows(Poi)("RgSysNo").ToString.Trim
        Seq = Me.RgCtrlDBDataSet.RgMsMaster.Rows(Poi)("Seq")
        ' The use count comes from the reagent table adapter's count for this exact RgSysNo and
        ' Seq pair, not from the master table.
        TxUseCount.Text = TableAdapterManager.RgDaReagentTableAdapter.RgSysNoSeqCnt(RgSysNo, Seq).ToString

        ' dtRec is rebuilt as an empty clone of the master schema holding one imported copy of the
        ' shown row, so it stays separate from the bound table while the user edits.
        dtRec = Nothing
        dtRec = Me.RgCtrlDBDataSet.RgMsMaster.Clone
        dtRec.ImportRow(Me.RgCtrlDBDataSet.RgMsMaster.Rows(Poi))
        ' The second dataset is refilled with every master row sharing this RgSysNo, so the lower
        ' grid lists all Seq entries of the ID.
        Me.RgMsMasterTableAdapter1.FillByRgSysNo(Me.RgCtrlDBDataSet1.RgMsMaster, RgSysNo)
        Dim col As DataGridViewColumn
        ' Sorting is turned off on each column and column 0 is frozen, which keeps the grid in
        ' fill order with its first column visible during horizontal scrolling.
        For Each col In Me.RgMsMasterDataGridView1.Columns
            col.SortMode = DataGridViewColumnSortMode.NotSortable
        Next
        RgMsMasterDataGridView1.Columns(0).Frozen = True
    End Sub

    ''' <summary>
    ''' Refreshes only the use count for a given ID and Seq, using the same query as SubRgInfDsp,
    ''' without touching buttons or the history grid.
    ''' </summary>
    Private Sub SubRgUseCntDsp(ByVal RgSysNo As String, Seq As Int16)
        TxUseCount.Text = TableAdapterManager.RgDaReagentTableAdapter.RgSysNoSeqCnt(RgSysNo, Seq).ToString
    End Sub

    ''' <summary>
    ''' Returns 1 when at least one row was written, 0 when the update affected nothing, and -1 when
    ''' it threw; on -1 the failure is logged and the exception text is shown before returning.
    ''' </summary>
    Public Function FcDataSave() As Integer
        Try
            ' Update sends every added, modified and deleted row of the table in one call, and its
            ' result is the number of rows affected.
            Dim EvRtn As Integer = Me.RgMsMasterTableAdapter.Update(Me.RgCtrlDBDataSet.RgMsMaster)
            '更新件数が0件の場合、エラー
            If EvRtn > 0 Then
                Return 1
            Else
                Return 0
            End If
        Catch ex As Exception
            Dim LogWrite As New Cl_EventLog
            Dim EvRtn As Boolean = LogWrite.EventLogWrite("RgMsMaster の更新に失敗しました。", 1)
            MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return -1
        End Try
    End Function

    ''' <summary>
    ''' Returns 1 when the entry is acceptable and 0 otherwise. Only the reagent ID is checked here;
    ''' on failure a message is shown and focus moves back to the ID box.
    ''' </summary>
    Public Function FcInputErrorChk() As Integer
        '試薬管理ID未入力
        If String.IsNullOrWhiteSpace(Me.RgSysNoTextBox.Text) Then
            SubChuMsg("試薬管理IDは空欄にすることはできません。")
            Me.RgSysNoTextBox.Focus()
            Return 0
        End If
        Return 1
    End Function

    '操作担当者のイニシャル入力
    Public Function FcTantoInput() As String
        ' IME input is switched off on whichever control has focus before the prompt opens.
        Me.ActiveControl.ImeMode = ImeMode.Off
        Dim EvStr As String = InputBox("操作した担当者のイニシャルを入力してください。" & vbCrLf & vbCrLf & _
                                       "空欄またはキャンセルの場合、処理を中止します。", "操作担当記録", "")
        ' A blank entry or Cancel gives String.Empty so the caller can abort. Otherwise at most
        ' the first 10 characters are kept, e.g. "ABCDEFGHIJKL" becomes "ABCDEFGHIJ", and
        ' whitespace inside is not trimmed.
        If Not String.IsNullOrWhiteSpace(EvStr) Then
            Return EvStr.Substring(0, Math.Min(10, EvStr.Length))
        End If
        Return String.Empty

    End Function

    ''' <summary>
    ''' Shared by six ID boxes: only the digits 0 to 9 and backspace reach the box. Any other key,
    ''' including minus and period, is swallowed by setting Handled.
    ''' </summary>
    Private Sub RgSysNoTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RgSysNoTextBox.KeyPress, SeqTextBox.KeyPress, RgIDTextBox.KeyPress, DealerNoTextBox.KeyPress, GrpSysNoTextBox.KeyPress, KouCodTextBox.KeyPress
        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And Not (e.KeyChar = vbBack) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' On leaving the ID box, a typed ID is padded, then either the matching record is shown or,
    ''' when the current row has no pending changes, a new record is started with that ID.
    ''' </summary>
    Private Sub RgSysNoTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles RgSysNoTextBox.Leave
        If String.IsNullOrWhiteSpace(RgSysNoTextBox.Text) Then
            Exit Sub
        End If
        ' Short IDs are zero-padded to six characters, e.g. "123" becomes "000123". Longer values
        ' are kept as typed.
        If RgSysNoTextBox.Text.Trim.Length < 6 Then
            RgSysNoTextBox.Text = RgSysNoTextBox.Text.Trim.PadLeft(6, "0"c)
        End If
        Dim RowCnt, i As Integer
        ' The padded text is saved here because BtAdd_Click moves the binding to a new row, which
        ' replaces what the box shows.
        Dim InputNo As String = RgSysNoTextBox.Text
        RowCnt = Me.RgCtrlDBDataSet.RgMsMaster.Rows.Count
        Dim CurRow As DataRowView
        ' Linear search; when nothing matches, the loop ends with i equal to RowCnt, which the
        ' test below reads as "not found".
        For i = 0 To RowCnt - 1
            If Me.RgCtrlDBDataSet.RgMsMaster(i).RgSysNo = RgSysNoTextBox.Text.Trim Then
                Exit For
            End If
        Next
        If i < RowCnt Then
            ' Pending edits on the current row are cancelled before moving, so the ID typed into
            ' the bound box is not written into the row being left.
            RgMsMasterBindingSource.CancelEdit()
            RgMsMasterBindingSource.Position = i
            SubRgInfDsp(i)
        Else
            CurRow = CType(RgMsMasterBindingSource.Current, DataRowView)
            ' A new record is added only when the current row is Unchanged, so an added or edited
            ' row in progress is not discarded. Otherwise nothing happens and the typed ID stays
            ' in the current row.
            If CurRow IsNot Nothing AndAlso CurRow.Row.RowState = DataRowState.Unchanged Then
                RgMsMasterBindingSource.CancelEdit()
                BtAdd_Click(Me, e)
                RgSysNoTextBox.Text = InputNo
                RgNameTextBox.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Allows digits, upper and lower case ASCII letters, and backspace. In VB And binds tighter
    ''' than Or, so each range test is evaluated as a pair before the Ors combine them.
    ''' </summary>
    Private Sub MakerSysNoTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MakerSysNoTextBox.KeyPress, RgCodTextBox.KeyPress
        If Not (e.KeyChar >= "0"c And e.KeyChar <= "9"c Or e.KeyChar = vbBack Or e.KeyChar >= "A"c And e.KeyChar <= "Z"c Or e.KeyChar >= "a"c And e.KeyChar <= "z"c) Then
            e.Handled = True
        End If
    End Sub

    Private Sub DealerNoComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DealerNoComboBox.SelectedIndexChanged
        ' SelectedValue is Nothing when the index is -1, e.g. after the text box Leave handler
        ' clears it, so the text box is left alone in that case.
        If DealerNoComboBox.SelectedValue Is Nothing Then
            Exit Sub
        End If
        DealerNoTextBox.Text = DealerNoComboBox.SelectedValue.ToString
    End Sub

    Private Sub MakerSysNoComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MakerSysNoComboBox.SelectedIndexChanged
        If MakerSysNoComboBox.SelectedValue Is Nothing Then
            Exit Sub
        End If
        MakerSysNoTextBox.Text = MakerSysNoComboBox.SelectedValue.ToString
    End Sub

    Private Sub GrpSysNoComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrpSysNoComboBox.SelectedIndexChanged
        If GrpSysNoComboBox.SelectedValue Is Nothing Then
            Exit Sub
        End If
        GrpSysNoTextBox.Text = GrpSysNoComboBox.SelectedValue.ToString
    End Sub

    ''' <summary>
    ''' Matches a typed dealer ID against the first column of RgMsDealer and selects the combo item
    ''' at the same index, which relies on the combo listing the rows in table order.
    ''' </summary>
    Private Sub DealerNoTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DealerNoTextBox.Leave
        ' The combo is cleared first, so non-numeric or unmatched input leaves no dealer selected.
        DealerNoComboBox.SelectedIndex = -1
        If Not String.IsNullOrWhiteSpace(DealerNoTextBox.Text) AndAlso IsNumeric(DealerNoTextBox.Text) Then
            Dim FoundIdx As Integer = -1
            For i As Integer = 0 To Me.RgCtrlDBDataSet.RgMsDealer.Rows.Count - 1
                If Me.RgCtrlDBDataSet.RgMsDealer.Rows(i)(0).ToString.Trim = DealerNoTextBox.Text.Trim Then
                    FoundIdx = i
                    Exit For
                End If
            Next
            If FoundIdx >= 0 Then
                ' Selecting the item raises DealerNoComboBox_SelectedIndexChanged, which writes
                ' the table's value back into the text box.
                DealerNoComboBox.SelectedIndex = FoundIdx
            Else
                SubChuMsg("該当する業者IDが存在しません。")
                ' An unknown ID is reported and cleared, so no dangling dealer number stays in the
                ' field.
                DealerNoTextBox.Text = String.Empty
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same lookup as the dealer box, but without IsNumeric, because maker IDs also accept letters
    ''' through MakerSysNoTextBox_KeyPress.
    ''' </summary>
    Private Sub MakerSysNoTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MakerSysNoTextBox.Leave
        MakerSysNoComboBox.SelectedIndex = -1
        If Not String.IsNullOrWhiteSpace(MakerSysNoTextBox.Text) Then
            Dim FoundIdx As Integer = -1
            For i As Integer = 0 To Me.RgCtrlDBDataSet.RgMsMaker.Rows.Count - 1
                If Me.RgCtrlDBDataSet.RgMsMaker.Rows(i)(0).ToString.Trim = MakerSysNoTextBox.Text.Trim Then
                    FoundIdx = i
                    Exit For
                End If
            Next
            If FoundIdx >= 0 Then
                MakerSysNoComboBox.SelectedIndex = FoundIdx
            Else
                SubChuMsg("該当するメーカーIDが存在しません。")
                MakerSysNoTextBox.Text = String.Empty
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same lookup as the dealer box, against RgMsGroup; non-numeric text is left in place with no
    ''' group selected.
    ''' </summary>
    Private Sub GrpSysNoTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrpSysNoTextBox.Leave
        GrpSysNoComboBox.SelectedIndex = -1
        If Not String.IsNullOrWhiteSpace(GrpSysNoTextBox.Text) AndAlso IsNumeric(GrpSysNoTextBox.Text) Then
            Dim FoundIdx As Integer = -1
            For i As Integer = 0 To Me.RgCtrlDBDataSet.RgMsGroup.Rows.Count - 1
                If Me.RgCtrlDBDataSet.RgMsGroup.Rows(i)(0).ToString.Trim = GrpSysNoTextBox.Text.Trim Then
                    FoundIdx = i
                    Exit For
                End If
            Next
            If FoundIdx >= 0 Then
                GrpSysNoComboBox.SelectedIndex = FoundIdx
            Else
                SubChuMsg("該当する分類IDが存在しません。")
                GrpSysNoTextBox.Text = String.Empty
            End If
        End If
    End Sub

    ''' <summary>
    ''' The button text holds the filter state. Switching off resets ComboBox1 to index 0, which
    ''' raises its change handler after the text is already off, so that handler does not reload as
    ''' well; the data is reloaded once below.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Button1.Text = "抽出Off" Then
            Button1.Text = "抽出ON"
            Button1.BackColor = Color.Pink
        Else
            Button1.Text = "抽出Off"
            Button1.BackColor = Color.LightGray
            ComboBox1.SelectedIndex = 0
        End If
        FcDataload2()
        If Me.RgCtrlDBDataSet.RgMsMaster.Rows.Count > 0 Then
            SubRgInfDsp(0)
        End If
    End Sub

    ''' <summary>
    ''' Same toggle as Button1_Click, for the second filter and ComboBox2.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Button2.Text = "抽出Off" Then
            Button2.Text = "抽出ON"
            Button2.BackColor = Color.Pink
        Else
            Button2.Text = "抽出Off"
            Button2.BackColor = Color.LightGray
            ComboBox2.SelectedIndex = 0
        End If
        FcDataload2()
        If Me.RgCtrlDBDataSet.RgMsMaster.Rows.Count > 0 Then
            SubRgInfDsp(0)
        End If
    End Sub

    ''' <summary>
    ''' Same toggle as Button1_Click, for the third filter and ComboBox3.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        If Button3.Text = "抽出Off" Then
            Button3.Text = "抽出ON"
            Button3.BackColor = Color.Pink
        Else
            Button3.Text = "抽出Off"
            Button3.BackColor = Color.LightGray
            ComboBox3.SelectedIndex = 0
        End If
        FcDataload2()
        If Me.RgCtrlDBDataSet.RgMsMaster.Rows.Count > 0 Then
            SubRgInfDsp(0)
        End If
    End Sub

    ''' <summary>
    ''' Each combo is reset before its button is switched off, so a filter that was on still reloads
    ''' once through FcDataload2 if its index actually changes. The final FcDataload then loads the
    ''' unfiltered set.
    ''' </summary>
    Private Sub BtClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtClear.Click
        ComboBox1.SelectedIndex = 0
        Button1.Text = "抽出Off"
        Button1.BackColor = Color.LightGray
        ComboBox2.SelectedIndex = 0
        Button2.Text = "抽出Off"
        Button2.BackColor = Color.LightGray
        ComboBox3.SelectedIndex = 0
        Button3.Text = "抽出Off"
        Button3.BackColor = Color.LightGray
        FcDataload()
        If Me.RgCtrlDBDataSet.RgMsMaster.Rows.Count > 0 Then
            SubRgInfDsp(0)
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' A new selection reloads only while this filter is on; with the filter off the choice is
        ' just remembered.
        If Button1.Text = "抽出ON" Then
            FcDataload2()
            If Me.RgCtrlDBDataSet.RgMsMaster.Rows.Count > 0 Then
                SubRgInfDsp(0)
            End If
        End If
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If Button2.Text = "抽出ON" Then
            FcDataload2()
            If Me.RgCtrlDBDataSet.RgMsMaster.Rows.Count > 0 Then
                SubRgInfDsp(0)
            End If
        End If
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        If Button3.Text = "抽出ON" Then
            FcDataload2()
            If Me.RgCtrlDBDataSet.RgMsMaster.Rows.Count > 0 Then
                SubRgInfDsp(0)
            End If
        End If
    End Sub

    Private Sub MsKenKouDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MsKenKouDataGridView.CellClick
        ' Clicks on the header row come with RowIndex -1 and are ignored.
        If e.RowIndex < 0 Then
            Exit Sub
        End If
        ' Only the text is set; focus does not move, so KouCodTextBox_Leave and its lookup run
        ' later, when the box loses focus.
        KouCodTextBox.Text = MsKenKouDataGridView.Rows(e.RowIndex).Cells(0).Value.ToString
    End Sub

    Private Sub KouCodTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles KouCodTextBox.Leave
        ' FormShow is a class-level flag; while it is 0 no lookup is done on leaving the box.
        If FormShow = 0 Then
            Exit Sub
        End If
        SubMsKenKouSel()
    End Sub

    ''' <summary>
    ''' Moves MsKenKouBindingSource to the row whose KouCod equals the typed code. Blank text does
    ''' nothing; an unmatched code is reported and replaced with "0".
    ''' </summary>
    Private Sub SubMsKenKouSel()
        If Not String.IsNullOrWhiteSpace(KouCodTextBox.Text) Then
            Dim RowCnt As Integer = Me.KenNetVDataSet.MsKenKou.Rows.Count
            Dim i As Integer
            Dim KouCod As Integer
            Dim Parsed As Boolean = Integer.TryParse(KouCodTextBox.Text, KouCod)
            For i = 0 To RowCnt - 1
                ' Text that is not a valid integer matches no row.
                If Parsed AndAlso Me.KenNetVDataSet.MsKenKou(i).KouCod = KouCod Then
                    Exit For
                End If
            Next
            ' i equals RowCnt only when the loop finished without a match.
            If i < RowCnt Then
                MsKenKouBindingSource.Position = i
            Else
                SubChuMsg("該当する項目コードが存在しません。")
                KouCodTextBox.Text = "0"
            End If
        End If
    End Sub

    ''' <summary>
    ''' GS1 preset. Positions are 1-based and TxReadTest_Leave subtracts 1, so code 3 to 16 is 14
    ''' characters starting at index 2, expiry 19 to 24 is 6 characters, and lot runs from 27 to at
    ''' most 99, capped to the read length.
    ''' </summary>
    Private Sub BtGS1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtGS1.Click
        BarCodTypComboBox.SelectedIndex = 0
        StaSetNumericUpDown.Value = 0
        CodStaNumericUpDown.Value = 3
        CodEndNumericUpDown.Value = 16
        ExpStaNumericUpDown.Value = 19
        ExpEndNumericUpDown.Value = 24
        ExpTypComboBox.SelectedIndex = 0
        LotStaNumericUpDown.Value = 27
        LotEndNumericUpDown.Value = 99
    End Sub

    ''' <summary>
    ''' JAN preset: the code is characters 1 to 13, the whole 13-digit read, and zero expiry and lot
    ''' positions mark those fields as unused.
    ''' </summary>
    Private Sub BtJAN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtJAN.Click
        BarCodTypComboBox.SelectedIndex = 1
        StaSetNumericUpDown.Value = 4
        CodStaNumericUpDown.Value = 1
        CodEndNumericUpDown.Value = 13
        ExpStaNumericUpDown.Value = 0
        ExpEndNumericUpDown.Value = 0
        ExpTypComboBox.SelectedIndex = 0
        LotStaNumericUpDown.Value = 0
        LotEndNumericUpDown.Value = 0
    End Sub

    Private Sub BtTest_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtTest.Click
        ' Clears earlier results and focuses the read box so the next scan goes into it.
        TxReadTest.Text = String.Empty
        TxRgCodTest.Text = String.Empty
        TxExpTest.Text = String.Empty
        TxLotTest.Text = String.Empty
        LbExpFormat.Text = "YYMMDD"
        TxReadTest.Focus()
    End Sub

    ''' <summary>
    ''' Copies the tested product code into the record after checking it is not taken. Any row
    ''' returned by RgCodCheck counts as a conflict, and the first row's first two columns are named
    ''' in the message.
    ''' </summary>
    Private Sub BtRgCodSet_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtRgCodSet.Click
        Dim dtChk As DataTable
        Dim RgMs As New Cl_RgMs
        dtChk = RgMs.RgCodCheck(RgSysNoTextBox.Text.Trim, TxRgCodTest.Text.Trim)
        If dtChk.Rows.Count > 0 Then
            Dim Msg As String
            Msg = "商品コード: " & TxRgCodTest.Text.Trim & " は、" & vbCrLf & "試薬管理ID: " & dtChk.Rows(0)(0).ToString & "  " & dtChk.Rows(0)(1).ToString & vbCrLf & "で使用されています。"
            MessageBox.Show(Msg, "商品コード登録不可", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        RgCodTextBox.Text = TxRgCodTest.Text.Trim
        ' Guesses the expiry layout from a 6-character sample. Last two "00" gives index 1; first
        ' pair of "13" or more gives 0, since that pair cannot be a month; middle pair of "13" or
        ' more gives 2. For example "123125" gives 2. Equal-length digit strings compare in
        ' numeric order.
        If TxExpTest.Text.Length = 6 Then
            If TxExpTest.Text.Substring(4, 2) = "00" Then
                ExpTypComboBox.SelectedIndex = 1
            ElseIf TxExpTest.Text.Substring(0, 2) >= "13" Then
                ExpTypComboBox.SelectedIndex = 0
            ElseIf TxExpTest.Text.Substring(2, 2) >= "13" Then
                ExpTypComboBox.SelectedIndex = 2
            Else
                ExpTypComboBox.SelectedIndex = 0
            End If
        Else
            ExpTypComboBox.SelectedIndex = 0
        End If
        ' For GS1 the lot end is set to the full sample length, so the lot runs to the end of the
        ' read.
        If BarCodTypComboBox.SelectedIndex = 0 Then
            LotEndNumericUpDown.Value = TxReadTest.Text.Trim.Length
        End If
    End Sub

    ''' <summary>
    ''' Splits a test scan into code, expiry and lot using the position settings. The branch depends
    ''' on the read's length and first character, and on BarCodTypComboBox.
    ''' </summary>
    Private Sub TxReadTest_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxReadTest.Leave
        Dim CodEnd, CodSta, ExpEnd, ExpSta, LotEnd, LotSta As Integer
        Dim ReadStr As String = TxReadTest.Text.Trim
        If Not String.IsNullOrWhiteSpace(ReadStr) Then
            ' A read starting with this character is ignored.
            If ReadStr.Length > 0 And ReadStr.Substring(0, 1) = "商" Then
                Exit Sub
            End If
            ' Converts the 1-based settings to 0-based Substring indexes.
            CodSta = CInt(CodStaNumericUpDown.Value) - 1
            CodEnd = CInt(CodEndNumericUpDown.Value) - 1
            ExpSta = CInt(ExpStaNumericUpDown.Value) - 1
            ExpEnd = CInt(ExpEndNumericUpDown.Value) - 1
            LotSta = CInt(LotStaNumericUpDown.Value) - 1
            LotEnd = CInt(LotEndNumericUpDown.Value) - 1
            ' The GS1 branch needs the GS1 type, at least 25 characters and a leading "0".
            ' Otherwise the JAN and 18-character tests below run whatever type is selected.
            If BarCodTypComboBox.SelectedIndex = 0 AndAlso ReadStr.Length >= 25 AndAlso ReadStr.Substring(0, 1) = "0" Then
                Try
                    TxRgCodTest.Text = ReadStr.Substring(CodSta, CodEnd - CodSta + 1)
                    TxExpTest.Text = ReadStr.Substring(ExpSta, ExpEnd - ExpSta + 1)
                    ' The lot length is capped to what remains. For example, with a 40-character
                    ' read, LotSta 26 and LotEnd 98, Min(73, 14) takes 14 characters.
                    TxLotTest.Text = ReadStr.Substring(LotSta, Math.Min(LotEnd - LotSta + 1, ReadStr.Length - LotSta))
                    ' Same format rules as BtRgCodSet_Click, shown here as a label instead of a
                    ' combo index.
                    If TxExpTest.Text.Length = 6 Then
                        If TxExpTest.Text.Substring(4, 2) = "00" Then
                            LbExpFormat.Text = "YYMM00"
                        ElseIf TxExpTest.Text.Substring(0, 2) >= "13" Then
                            LbExpFormat.Text = "YYMMDD"
                        ElseIf TxExpTest.Text.Substring(2, 2) >= "13" Then
                            LbExpFormat.Text = "MMDDYY"
                        Else
                            LbExpFormat.Text = "YYMMDD"
                        End If
                    Else
                        LbExpFormat.Text = "YYMMDD"
                    End If
                Catch ex As Exception
                    MessageBox.Show("GS1-128　読込エラーが発生しました。", "バーコード読込テスト", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            ElseIf ReadStr.Length = 13 AndAlso ReadStr.Substring(0, 1) = "4" Then
                Try
                    TxRgCodTest.Text = ReadStr.Substring(CodSta, CodEnd - CodSta + 1)
                    TxExpTest.Text = String.Empty
                    TxLotTest.Text = String.Empty
                Catch ex As Exception
                    MessageBox.Show("JAN  読込エラーが発生しました。", "バーコード読込テスト", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            ElseIf ReadStr.Length = 18 Then
                TxRgCodTest.Text = "管理用バーコード"
                TxExpTest.Text = String.Empty
                TxLotTest.Text = String.Empty
            ElseIf BarCodTypComboBox.SelectedIndex = 2 Then
                Try
                    TxRgCodTest.Text = ReadStr.Substring(CodSta, CodEnd - CodSta + 1)
                    If ExpSta > 0 And ExpEnd > 0 Then
                        TxExpTest.Text = ReadStr.Substring(ExpSta, ExpEnd - ExpSta + 1)
                    Else
                        TxExpTest.Text = String.Empty
                    End If
                    If LotSta > 0 And LotEnd > 0 Then
                        TxLotTest.Text = ReadStr.Substring(LotSta, LotEnd - LotSta + 1)
                    Else
                        TxLotTest.Text = String.Empty
                    End If
                Catch ex As Exception
                    MessageBox.Show("その他形式  読込エラーが発生しました。", "バーコード読込テスト", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    TxReadTest.Text = String.Empty
                End Try
            ElseIf BarCodTypComboBox.SelectedIndex = 3 Then
                Dim CrPos As Integer = ReadStr.IndexOf(ControlChars.Cr)
                Try
                    If String.IsNullOrWhiteSpace(TxRgCodTest.Text) Then
                        TxRgCodTest.Text = ReadStr.Substring(CodSta, CodEnd - CodSta + 1)
                    Else
                        If ExpSta > 0 And ExpEnd > 0 Then
                            ' Adding CrPos + 2 skips the CR and the character after it. For
                            ' example, CR at 10 and ExpSta 2 start at index 14, the third
                            ' character of the second part.
                            TxExpTest.Text = ReadStr.Substring(ExpSta + CrPos + 2, ExpEnd - ExpSta + 1)
                        Else
                            TxExpTest.Text = String.Empty
                        End If
                        If LotSta > 0 And LotEnd > 0 Then
                            TxLotTest.Text = ReadStr.Substring(LotSta + CrPos + 2, LotEnd - LotSta + 1)
                        Else
                            TxLotTest.Text = String.Empty
                        End If
                    End If
                Catch ex As Exception
                    MessageBox.Show("分割形式  読込エラーが発生しました。", "バーコード読込テスト", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    TxReadTest.Text = String.Empty
                End Try
            End If
            ' Focus returns to the read box so another scan can be tested right away.
            TxReadTest.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Scrolls the master grid to fit the tab: column 5 on tab 1 and column 3 on the others. Tab 2
    ''' clears the item grid's selection, and tab 3 refills the history grid for the ID now typed.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If TabControl1.SelectedIndex <> 1 Then
            RgMsMasterDataGridView.FirstDisplayedScrollingColumnIndex = 3
        End If
        If TabControl1.SelectedIndex = 2 Then
            MsKenKouDataGridView.CurrentCell = Nothing
            MsKenKouDataGridView.ClearSelection()
        ElseIf TabControl1.SelectedIndex = 3 Then
            RgMsMasterTableAdapter1.FillByRgSysNo(Me.RgCtrlDBDataSet1.RgMsMaster, RgSysNoTextBox.Text.Trim)
            RgMsMasterDataGridView1.CurrentCell = Nothing
            RgMsMasterDataGridView1.ClearSelection()
        ElseIf TabControl1.SelectedIndex = 1 Then
            RgMsMasterDataGridView.FirstDisplayedScrollingColumnIndex = 5
        End If
    End Sub

    ''' <summary>
    ''' Same duplicate product code check as BtRgCodSet_Click, run on leaving the box. A code
    ''' already in use is reported and cleared so it cannot be saved.
    ''' </summary>
    Private Sub RgCodTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles RgCodTextBox.Leave
        If String.IsNullOrWhiteSpace(RgCodTextBox.Text) Then
            Exit Sub
        End If
        Dim dtChk As DataTable
        Dim RgMs As New Cl_RgMs
        dtChk = RgMs.RgCodCheck(RgSysNoTextBox.Text.Trim, RgCodTextBox.Text.Trim)
        If dtChk.Rows.Count > 0 Then
            Dim Msg As String
            Msg = "商品コード: " & RgCodTextBox.Text.Trim & " は、" & vbCrLf & "試薬管理ID: " & dtChk.Rows(0)(0).ToString & "  " & dtChk.Rows(0)(1).ToString & vbCrLf & "で使用されています。"
            MessageBox.Show(Msg, "商品コード登録不可", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            RgCodTextBox.Text = String.Empty
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Copies the name into RgRyaTextBox only when that box is blank, so an entered value is never
    ''' overwritten.
    ''' </summary>
    Private Sub RgNameTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles RgNameTextBox.Leave
        If String.IsNullOrWhiteSpace(RgRyaTextBox.Text) Then
            RgRyaTextBox.Text = RgNameTextBox.Text
        End If
    End Sub

End Class

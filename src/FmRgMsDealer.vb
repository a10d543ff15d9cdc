' Runs a WinForms maintenance screen for the RgMsDealer table: a grid and text boxes are bound to
' one BindingSource over a typed DataSet, which a table adapter fills and updates. Add, delete and
' save go through buttons or function keys. Each change that is written to the database first asks
' for the operator's initials, then records a log entry through Cl_RgDalog with code 001 (add),
' 002 (update) or 009 (delete). Unsaved edits are caught when the grid row is left. Closing the
' form can copy the table to a second database.
Option Explicit On
Imports System
Imports System.Data
Imports System.Data.DataTable
Imports System.Windows.Forms
Imports System.Linq

Public Class FmRgMsDealer

    ''' <summary>
    ''' Table name passed to the master copy on close and to every log entry.
    ''' </summary>
    Const TableName As String = "RgMsDealer"

    Private Sub FmRgMsDealer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fills the bound table before the button state is set, so the count check below sees the
        ' loaded rows.
        Call FcDataload()
        ' Delete is disabled when there are no records.
        If RgMsDealerBindingSource.Count = 0 Then BtDelete.Enabled = False
    End Sub

    Private Sub FmRgMsDealer_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Closing by any route, including Escape through BtModRi, copies the master table when the
        ' SecondDB_Use setting is on.
        Call SubMasterCopy(TableName)
    End Sub

    Private Sub FmRgMsDealer_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        ' Clears any shown message before each key is handled, so a message lasts only until the
        ' next key.
        Call SubMsgClr()
        Select Case e.KeyCode
            Case Keys.Escape
                Call BtModRi_Click(Me, e)

            Case Keys.F1
                Call BtLst_Click(Me, e)

            Case Keys.F5
                Call BtAdd_Click(Me, e)

            Case Keys.F9
                If BtDelete.Enabled = True Then Call BtDelete_Click(Me, e)

            Case Keys.F12
                Call BtSave_Click(Me, e)

            Case Keys.Enter
                Try
                    ' Enter moves focus only where IME is off or not controlled, so Enter pressed
                    ' in an IME-enabled box stays with that box; Shift+Enter moves backwards.
                    If ActiveControl.ImeMode = ImeMode.Off Or
                       ActiveControl.ImeMode = ImeMode.NoControl Then
                        Call ProcessTabKey(Not e.Shift)
                    End If
                Catch ex As Exception
                End Try
            Case Keys.Down
                Call ProcessTabKey(Not e.Shift)

            Case Keys.Up
                ' Up moves to the previous control, or forwards with Shift, mirroring Down.
                Call ProcessTabKey(e.Shift)

            Case Keys.Delete
                ' Delete and End both clear a writable text box; read-only boxes and other
                ' controls are left alone.
                If TypeOf ActiveControl Is TextBox Then
                    If CType(ActiveControl, TextBox).ReadOnly Then
                    Else
                        ActiveControl.Text = String.Empty
                    End If
                End If

            Case Keys.End
                If TypeOf ActiveControl Is TextBox Then
                    If CType(ActiveControl, TextBox).ReadOnly Then
                    Else
                        ActiveControl.Text = String.Empty
                    End If
                End If
        End Select
        ' Every key that reaches here is marked handled, whether or not a case matched.
        e.Handled = True
    End Sub

    Private Sub BtModRi_Click(sender As Object, e As EventArgs) Handles BtModRi.Click
        Call Me.Close()
    End Sub

    Private Sub BtLst_Click(sender As Object, e As EventArgs) Handles BtLst.Click
        Call MessageBox.Show("ファイル出力は扱えません。", "機能制限")
    End Sub

    Private Sub BtAdd_Click(sender As Object, e As EventArgs) Handles BtAdd.Click
        Call SubMsgClr()
        ' A Detached current row is a new record from an earlier AddNew that was never saved, so a
        ' second one is refused.
        Dim DrV As DataRowView = RgMsDealerBindingSource.Current
        If DrV IsNot Nothing Then
            If DrV.Row.RowState = DataRowState.Detached Then
                Call SubChuMsg("新規追加レコード編集中は追加できません。")
                Exit Sub
            End If
        End If
        Try
            ' Moves the position to the new row so that the bound text boxes show it.
            RgMsDealerBindingSource.Position = RgMsDealerBindingSource.IndexOf(RgMsDealerBindingSource.AddNew())
            Me.RgCtrlDBDataSet.RgMsDealer.RejectChanges()

        Catch ex As Exception
            Call MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        DrV = RgMsDealerBindingSource.Current

        ' Sets the text columns to empty strings so the new row starts with no Null values in
        ' them; DealerNo is left for the user to type.
        DrV("DealerName") = String.Empty
        DrV("ZipCode") = String.Empty
        DrV("Address1") = String.Empty
        DrV("Address2") = String.Empty
        DrV("TelNo") = String.Empty
        DrV("FaxNo") = String.Empty
        DrV("Email") = String.Empty
        DrV("Tanto") = String.Empty
        DrV("Title") = String.Empty
        DrV("Memo") = String.Empty
        DrV("Rsv1") = String.Empty
        DrV("Rsv2") = String.Empty
        DrV("Rsv3") = String.Empty
        DrV("AddM") = String.Empty
        DrV("UpM") = String.Empty
        ' A new row exists now, so Delete is enabled even if the table was empty on load.
        BtDelete.Enabled = True
        Call DealerNoTextBox.Focus()
    End Sub

    Private Sub BtDelete_Click(sender As Object, e As EventArgs) Handles BtDelete.Click
        Call SubMsgClr()
        Dim DrV As DataRowView = RgMsDealerBindingSource.Current
        If DrV Is Nothing Then Exit Sub
        ' Columns 0 and 1 identify the record in both the confirmation text and the log line.
        Dim LogData As String = DrV(0).ToString & vbNewLine &
                                DrV(1).ToString & vbNewLine
        Dim Dr As DialogResult
        Dim LogStr As String = "RgMsDealer- 0:" & DrV(0).ToString & "  1:" & DrV(1).ToString & " >>削除 担当:"
        Dim TantoCod As String
        Dim TRst As Integer
        Dim LReT As Boolean
        Dim cDalog As Cl_RgDalog
        Dr = MessageBox.Show("次のレコードを削除します。よろしいですか?" & vbNewLine & LogData, "削除確認",
                             MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If Dr = DialogResult.Yes Then
            ' An unsaved new row is discarded without asking for initials, since nothing in the
            ' database changes.
            If DrV.Row.RowState = DataRowState.Detached Then
            Else
                TantoCod = FcTantoInput()
                If String.IsNullOrWhiteSpace(TantoCod) Then
                    Exit Sub
                Else
                    LogStr = LogStr & TantoCod
                End If
            End If
            ' For an Added row, RemoveCurrent leaves it Detached, so the check below exits without
            ' a database call; an existing row becomes Deleted and is saved.
            Call RgMsDealerBindingSource.RemoveCurrent()
            If DrV.Row.RowState = DataRowState.Detached Then
                Exit Sub
            End If
            Me.Validate()
            Try
                Call RgMsDealerBindingSource.EndEdit()

            Catch ex As Exception
                Call MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)

                Exit Sub
            End Try
            ' FcDataSave returns 1 when rows were written, 0 when none were, and -1 after an
            ' exception; only 1 is logged, and only -1 reloads the table.
            TRst = FcDataSave()
            If TRst = 1 Then
                Call SubShoMsg("削除しました。")
                cDalog = New Cl_RgDalog

                LReT = cDalog.DaLogAdd(TableName, "009", LogStr)
            ElseIf TRst = -1 Then
                Call SubChuMsg("削除に失敗しました。(レコードは別の端末で削除されたか、更新されています)")
                Call FcDataload()
            End If
        End If
    End Sub

    Private Sub BtSave_Click(sender As Object, e As EventArgs) Handles BtSave.Click
        Call SubMsgClr()
        ' The key is captured before saving so the same record can be selected again after the
        ' reload.
        Dim SelKey As String = DealerNoTextBox.Text

        If FcInputErrorChk() = 0 Then
            Exit Sub
        Else
        End If
        ' Writing every bound control's value (Mono's Validate and EndEdit do not) and EndEdit push the
        ' text box values into the row, so its RowState is Added or Modified before it is checked below.
        For Each b As Binding In RgMsDealerBindingSource.CurrencyManager.Bindings : b.WriteValue() : Next
        Try
            Call RgMsDealerBindingSource.EndEdit()

        Catch ex As Exception
            Call MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        Dim DChangeTbl As DataTable
        Dim DrV As DataRowView = RgMsDealerBindingSource.Current
        If DrV Is Nothing Then
            Call SubChuMsg("新規追加ボタンを押してから新規レコードを入力してください。")
            Exit Sub
        End If
        ' Rows left behind keep no unsaved writes and no unsaved new rows (Mono writes every control it
        ' validates and raises no RowValidating), so F12 saves this row alone and the log holds its values.
        For Each r As DataRow In Me.RgCtrlDBDataSet.RgMsDealer.Select("", "", DataViewRowState.ModifiedCurrent Or DataViewRowState.Added)
            If r IsNot DrV.Row Then r.RejectChanges()
        Next

        Dim TantoCod As String
        Dim LogStr As String = "RgMsDealer- 0:" & DrV(0).ToString & "  1:" & DrV(1).ToString & " >>"


        Dim LogCod = String.Empty
        ' RowState decides the log code: Added gives 001 and Modified gives 002. For an Unchanged
        ' row, LogCod stays empty, no initials are asked for, and GetChanges below returns
        ' Nothing, so nothing is saved.
        If (DrV.Row.RowState = DataRowState.Added) Then
            LogCod = "001"
            LogStr = LogStr & "追加 担当:"
        ElseIf (DrV.Row.RowState = DataRowState.Modified) Then
            LogCod = "002"
            LogStr = LogStr & "更新 担当:"
        End If
        If String.IsNullOrWhiteSpace(LogCod) Then
        Else
            TantoCod = FcTantoInput()
            If String.IsNullOrWhiteSpace(TantoCod) Then
                Exit Sub
            Else

                ' Both the add and update marker columns get the initials, whether the row is new
                ' or edited.
                DrV("UpM") = TantoCod
                DrV("AddM") = TantoCod
                LogStr = LogStr & TantoCod
            End If
        End If

        DChangeTbl = Me.RgCtrlDBDataSet.RgMsDealer.GetChanges(DataRowState.Added Or DataRowState.Modified)
        If DChangeTbl Is Nothing Then Exit Sub
        If DChangeTbl.Rows.Count > 0 Then
            LogStr = LogStr & " |"
            ' Logs columns 0 through Count-5 joined by "~"; with 20 columns that is columns 0 to
            ' 15, leaving out the last four.
            For Cnt = 0 To DChangeTbl.Columns.Count - 5
                LogStr = LogStr & DChangeTbl.Rows(0)(Cnt).ToString.Trim & "~"

            Next
        End If
        Dim TRst As Integer = FcDataSave()
        If TRst = 1 Then
            Call SubShoMsg("データを保存しました。")
            Dim cDalog As New Cl_RgDalog

            Dim LReT = cDalog.DaLogAdd(TableName, LogCod, LogStr)

        ElseIf TRst = -1 Then
            Call SubChuMsg("データの保存に失敗しました。(レコードは別の端末で更新されたか、削除されています)")
        End If
        ' The reload runs whatever the save result was, discarding anything not written, then the
        ' previous key is selected again.
        Call FcDataload()
        Call SubItemSelect(SelKey)
    End Sub

    ''' <summary>
    ''' Clears and hides both the information label and the caution label.
    ''' </summary>
    Private Sub SubMsgClr()
        'Text Only
        LbShoMsg.Text = String.Empty
        LbShoMsg.Enabled = False
        LbShoMsg.Visible = False
        LbChuMsg.Text = String.Empty
        LbChuMsg.Enabled = False
        LbChuMsg.Visible = False
    End Sub
    Private Sub SubShoMsg(Msg As String)
        'Text Only
        LbShoMsg.Text = Msg
        LbShoMsg.Enabled = True
        LbShoMsg.Visible = True
    End Sub
    Private Sub SubChuMsg(Msg As String)
        'Text Only
        LbChuMsg.Text = Msg
        LbChuMsg.Enabled = True
        LbChuMsg.Visible = True
    End Sub

    Private Sub RgMsDealerDataGridView_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles RgMsDealerDataGridView.CellClick
        Call SubMsgClr()
    End Sub

    Private Sub RgMsDealerDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles RgMsDealerDataGridView.DataError
        ' Shows binding or format errors from the grid instead of letting the grid raise its
        ' default error dialog.
        Call MessageBox.Show(e.Exception.Message)
    End Sub
    Private Sub RgMsDealerDataGridView_RowValidating(sender As Object, e As DataGridViewCellCancelEventArgs) Handles RgMsDealerDataGridView.RowValidating
        Dim DrV As DataRowView = RgMsDealerBindingSource.Current
        ' Leaving a new, unsaved row that has a dealer number only warns; the row is not saved
        ' here.
        If DrV IsNot Nothing AndAlso DrV.Row.RowState = DataRowState.Detached Then
            If Not String.IsNullOrWhiteSpace(DealerNoTextBox.Text) Then
                Call MessageBox.Show("データを保存してください。", "注意", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
        Else
            If DrV Is Nothing Then Exit Sub
            Dim SelKey As String = DrV(0).ToString
            ' An existing record is recognised by a filled AddDate; clearing its dealer number is
            ' rejected by reloading and reselecting it.
            If String.IsNullOrWhiteSpace(DealerNoTextBox.Text) And
               Not String.IsNullOrWhiteSpace(AddDateTextBox.Text) Then
                Call MessageBox.Show("業者IDは空欄にすることはできません。", "注意", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Call FcDataload()
                Call SubItemSelect(SelKey)
                Exit Sub
            End If

            Me.Validate()
            Try
                Call RgMsDealerBindingSource.EndEdit()

            Catch ex As Exception
                Call MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try
            ' Modified after EndEdit means the user changed fields without pressing Save. The user
            ' is asked to save now; answering No reloads the table, which discards the edits.
            If DrV.Row.RowState = DataRowState.Modified Then
                Dim LogStr As String = "RgMsDealer- 0:" & DrV(0).ToString & "  1:" & DrV(1).ToString & " >>更新 担当:"
                Dim TantoCod As String
                Dim NcMsg As String
                Dim Dr As DialogResult
                NcMsg = "編集後、データ保存されていません。更新しますか?"
                Dr = MessageBox.Show(NcMsg, "更新確認",
                      MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If Dr = DialogResult.Yes Then
                    TantoCod = FcTantoInput()
                    If String.IsNullOrWhiteSpace(TantoCod) Then
                        Exit Sub
                    Else
                        DrV("UpM") = TantoCod
                        DrV("AddM") = TantoCod
                        LogStr = LogStr & TantoCod
                        Dim TRst As Integer = FcDataSave()
                        If TRst = 1 Then
                            Call SubShoMsg("更新しました。")

                            Dim cDalog As New Cl_RgDalog

                            Dim LReT = cDalog.DaLogAdd(TableName, "002", LogStr)

                        ElseIf TRst = -1 Then
                            Call SubChuMsg("更新に失敗しました。(レコードは別の端末で更新されたか、削除されています)")
                        End If
                    End If
                Else
                    Call FcDataload()
                    Call SubItemSelect(SelKey)
                End If
            Else
            End If
        End If
    End Sub

    Private Sub SubItemSelect(SelectKey As String)
        Dim AllRec As Integer
        Dim RecCnt As Integer

        ' Scans the bound list in view order. CInt normalises the key, so "007" matches a DealerNo
        ' of 7. If no row matches, the position is left unchanged.
        AllRec = RgMsDealerBindingSource.Count
        For RecCnt = 0 To AllRec - 1
            If CType(RgMsDealerBindingSource(RecCnt), DataRowView)("DealerNo").ToString = CInt(SelectKey).ToString Then
                Exit For
            End If
        Next
        If RecCnt < AllRec Then
            RgMsDealerBindingSource.Position = RecCnt
        End If
        Call DealerNoTextBox.Focus()

    End Sub

    Private Sub SubMasterCopy(ByRef tblname As String)
        If My.Settings.SecondDB_Use Then
            Dim cTblCpy As New Cl_MasterTblCopy
            Dim CopyRst = cTblCpy.FcMasterTblCopy(tblname)
        End If
    End Sub

    ''' <summary>
    ''' Returns 1 on success; on failure it writes an event log entry, shows the error and returns
    ''' 0.
    ''' </summary>
    Function FcDataload() As Integer

        Try
            RgMsDealerTableAdapter.Fill(RgCtrlDBDataSet.RgMsDealer)
            Return 1
        Catch ex As Exception
            Dim cEventLog As New Cl_EventLog

            Dim LRet = cEventLog.EventLogWrite("RgMsDealer の読み込みに失敗しました。", 1)
            MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return 0
        End Try

    End Function
    Function FcDataSave() As Integer
        Try
            ' Update sends the pending inserts, updates and deletes of the whole table, and its
            ' return value is the number of rows affected.
            Dim ReV As Integer = RgMsDealerTableAdapter.Update(RgCtrlDBDataSet.RgMsDealer)
            If ReV > 0 Then
                Return 1
            Else
                Return 0
            End If
        Catch ex As Exception
            Dim cEventLog As New Cl_EventLog

            Dim LRet = cEventLog.EventLogWrite("RgMsDealer の更新に失敗しました。", 1)
            MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Returns 0 when the dealer number is blank and 1 otherwise; BtSave stops on 0.
    ''' </summary>
    Function FcInputErrorChk() As Integer
        If String.IsNullOrWhiteSpace(DealerNoTextBox.Text) Then
            Call SubChuMsg("業者IDは空欄にすることはできません。")
            Call DealerNoTextBox.Focus()
            Return 0
        End If
        Return 1
    End Function

    Function FcTantoInput() As String
        Dim TantoStr As String
        ' IME is switched off so that initials are typed as plain letters.
        ActiveControl.ImeMode = ImeMode.Off
        TantoStr = InputBox("操作した担当者のイニシャルを入力してください。" & vbNewLine & vbNewLine &
                             "空欄またはキャンセルの場合、処理を中止します。", "操作担当記録", "")
        If String.IsNullOrWhiteSpace(TantoStr) Then
            Return String.Empty
        Else
            ' Blank input or Cancel gives an empty string, which callers treat as abort; longer
            ' input is cut to 10 characters, so "ABCDEFGHIJKL" becomes "ABCDEFGHIJ".
            Return TantoStr.Substring(0, Math.Min(10, TantoStr.Length))
        End If
    End Function

    Private Sub DealerNoTextBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DealerNoTextBox.KeyPress
        ' Only digits and backspace reach the dealer number box, so CInt on its text sees digits
        ' only.
        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And (e.KeyChar <> vbBack) Then
            e.Handled = True
        End If
    End Sub
    Private Sub DealerNoTextBox_Leave(sender As Object, e As EventArgs) Handles DealerNoTextBox.Leave
        If String.IsNullOrWhiteSpace(DealerNoTextBox.Text) Then
            Exit Sub
        End If
        Dim AllRec As Integer
        Dim RecCnt As Integer
        Dim SearchVal = DealerNoTextBox.Text
        AllRec = RgCtrlDBDataSet.RgMsDealer.Rows.Count
        For RecCnt = 0 To AllRec - 1
            ' Looks for a typed number that already exists in the table, and uses the matching
            ' table index as the binding position.
            If RgCtrlDBDataSet.RgMsDealer(RecCnt).DealerNo = CInt(DealerNoTextBox.Text) Then
                Exit For
            End If
        Next
        ' A number that exists drops the pending edit and jumps to that record instead of
        ' renumbering the current one.
        If RecCnt < AllRec Then
            RgMsDealerBindingSource.CancelEdit()
            RgMsDealerBindingSource.Position = RecCnt
        Else
            Dim DrV As DataRowView = RgMsDealerBindingSource.Current
            If DrV Is Nothing Then
            Else
                ' An unknown number typed over an unchanged existing record starts a new record.
                ' BtAdd_Click clears the fields, so the typed value is put back afterwards.
                If DrV.Row.RowState = DataRowState.Unchanged Then
                    RgMsDealerBindingSource.CancelEdit()
                    Call BtAdd_Click(Me, e)
                    DealerNoTextBox.Text = SearchVal
                    DealerNoTextBox.Focus()
                End If
            End If
        End If
    End Sub
    Private Sub ZipCodeTextBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ZipCodeTextBox.KeyPress, TelNoTextBox.KeyPress, FaxNoTextBox.KeyPress
        ' Zip, phone and fax boxes accept digits, backspace and hyphen only.
        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And (e.KeyChar <> vbBack) And (e.KeyChar <> "-"c) Then
            e.Handled = True
        End If
    End Sub

End Class

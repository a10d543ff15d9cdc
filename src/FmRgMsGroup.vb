''' <summary>
''' Maintains the RgMsGroup table of RgCtrlDBDataSet through a grid and detail text boxes bound to
''' RgMsGroupBindingSource, with function keys mapped to the buttons. Save and delete stage the
''' change on the current DataRowView, ask for operator initials through FcTantoInput, write through
''' RgMsGroupTableAdapter in FcDataSave and, when any row was written, add a log entry through
''' Cl_RgDalog. FcDataSave's result (1 written, 0 nothing written, -1 failed) picks the message
''' shown. After a save or a declined edit, FcDataload refills the table and SubItemSelect moves
''' back to the row by GrpSysNo. Leaving a grid row offers to save pending edits, and closing passes
''' the table name to Cl_MasterTblCopy when the second database setting is on.
''' </summary>
Public Class FmRgMsGroup

    ''' <summary>
    ''' Passed as the table name to both DaLogAdd and the master copy on close.
    ''' </summary>
    Private Const TableName As String = "RgMsGroup"

    Private Sub FmRgMsGroup_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        FcDataload()

        ' An empty table leaves nothing to delete, so F9 and the delete button stay off until
        ' BtAdd_Click enables them.
        If RgMsGroupBindingSource.Count = 0 Then
            BtDelete.Enabled = False
        End If

    End Sub

    Private Sub FmRgMsGroup_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Runs on every close, whether it comes from the button, Escape or the window itself.
        SubMasterCopy(TableName)
    End Sub

    Private Sub FmRgMsGroup_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp

        SubMsgClr()

        ' Function keys call the button handlers directly, so they follow the same checks as a
        ' click. F9 is also gated on the button being enabled.
        Select Case e.KeyCode
            Case Keys.Escape
                BtModRi_Click(Me, e)
            Case Keys.F1
                BtLst_Click(Me, e)
            Case Keys.F5
                BtAdd_Click(Me, e)
            Case Keys.F9
                If BtDelete.Enabled Then
                    BtDelete_Click(Me, e)
                End If
            Case Keys.F12
                BtSave_Click(Me, e)
            Case Keys.Enter
                Try
                    ' Enter moves focus only when IME input is off or not controlled, so the Enter
                    ' that confirms an IME composition does not also jump fields. An exception,
                    ' such as having no active control, is ignored.
                    If ActiveControl.ImeMode = ImeMode.Off Or ActiveControl.ImeMode = ImeMode.NoControl Then
                        ProcessTabKey(Not e.Shift)
                    End If
                Catch ex As Exception
                    'エラーは無視
                End Try
            Case Keys.Down
                ProcessTabKey(Not e.Shift)
            Case Keys.Up
                ' Shift reverses the direction, so Shift+Up moves forward.
                ProcessTabKey(e.Shift)
            ' Delete and End both clear the whole text of an editable text box, not one character.
            Case Keys.Delete
                If TypeOf ActiveControl Is TextBox Then
                    If Not CType(ActiveControl, TextBox).ReadOnly Then
                        ActiveControl.Text = String.Empty
                    End If
                End If
            Case Keys.End
                If TypeOf ActiveControl Is TextBox Then
                    If Not CType(ActiveControl, TextBox).ReadOnly Then
                        ActiveControl.Text = String.Empty
                    End If
                End If
        End Select

        e.Handled = True
    End Sub

    Private Sub BtModRi_Click(sender As Object, e As EventArgs) Handles BtModRi.Click
        Me.Close()
    End Sub

    Private Sub BtLst_Click(sender As Object, e As EventArgs) Handles BtLst.Click
        MessageBox.Show("ファイル出力は扱えません。", "機能制限")
    End Sub

    Private Sub BtAdd_Click(sender As Object, e As EventArgs) Handles BtAdd.Click

        SubMsgClr()

        ' A Detached current row is a record that was added but not yet saved; only one such row
        ' may be pending at a time.
        Dim rv As DataRowView = CType(RgMsGroupBindingSource.Current, DataRowView)
        If Not rv Is Nothing Then
            If rv.Row.RowState = DataRowState.Detached Then
                SubChuMsg("新規追加レコード編集中は追加できません。")
                Exit Sub
            End If
        End If

        Try
            ' AddNew creates a Detached row and makes it current. RejectChanges then rolls back
            ' unsaved edits on the table's existing rows, leaving the new row as the only pending
            ' change.
            RgMsGroupBindingSource.Position = RgMsGroupBindingSource.IndexOf(RgMsGroupBindingSource.AddNew())
            Me.RgCtrlDBDataSet.RgMsGroup.RejectChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        rv = CType(RgMsGroupBindingSource.Current, DataRowView)
        ' Every string column starts as "00" or empty rather than DBNull. The text box is set as
        ' well so the detail view shows the default immediately.
        rv("GrpNo") = "00"
        rv("GrpName") = String.Empty
        rv("Rsv1") = String.Empty
        rv("Rsv2") = String.Empty
        rv("Rsv3") = String.Empty
        rv("AddM") = String.Empty
        rv("UpM") = String.Empty

        GrpNoTextBox.Text = "00"

        '削除ボタンが押せなければ押せる状態にする
        BtDelete.Enabled = True

        'フォーカス設定 
        GrpSysNoTextBox.Focus()


    End Sub

    Private Sub BtDelete_Click(sender As Object, e As EventArgs) Handles BtDelete.Click

        SubMsgClr()

        Dim rv As DataRowView = CType(RgMsGroupBindingSource.Current, DataRowView)
        If rv Is Nothing Then
            Exit Sub
        End If

        ' The prompt and the log both identify the record by its first two columns.
        Dim sql As String = "次のレコードを削除します。よろしいですか?" + vbCrLf + rv(0).ToString + vbCrLf + rv(1).ToString + vbCrLf
        Dim log As String = "RgMsGroup- 0:" + rv(0).ToString + "  1:" + rv(1).ToString + " >>削除 担当:"

        Dim ret As DialogResult = MessageBox.Show(sql, "削除確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If ret = DialogResult.Yes Then
            ' A Detached row was never saved, so discarding it needs no operator initials and
            ' writes no log.
            If Not rv.Row.RowState = DataRowState.Detached Then
                Dim tanto As String = FcTantoInput()
                If String.IsNullOrWhiteSpace(tanto) Then
                    Exit Sub
                Else
                    log += tanto
                End If
            End If
            RgMsGroupBindingSource.RemoveCurrent()
            ' If removal leaves the row Detached, nothing exists in the database to delete, so no
            ' save is run.
            If rv.Row.RowState = DataRowState.Detached Then
                Exit Sub
            End If
            '変更を反映する
            Me.Validate()

            Try
                RgMsGroupBindingSource.EndEdit()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try

            ' A result of 0 shows no message and writes no log.
            Dim cnt As Integer = FcDataSave()

            If cnt = 1 Then
                SubShoMsg("削除しました。")
                'ログ書込み
                Dim RgDalog As New Cl_RgDalog
                Dim logResult As Boolean = RgDalog.DaLogAdd(TableName, "009", log)
            ElseIf cnt = -1 Then
                SubChuMsg("削除に失敗しました。(レコードは別の端末で削除されたか、更新されています)")
                FcDataload()
            End If
        End If

    End Sub

    Private Sub BtSave_Click(sender As Object, e As EventArgs) Handles BtSave.Click

        SubMsgClr()

        '必須入力チェック
        Dim sNo As String = GrpSysNoTextBox.Text
        ' Only a blank GrpSysNo is rejected here. sNo is captured first so the record can be
        ' reselected after the reload.
        If FcInputErrorChk() = 0 Then Exit Sub

        '変更を反映する
        For Each b As Binding In RgMsGroupBindingSource.CurrencyManager.Bindings : b.WriteValue() : Next

        Try
            ' EndEdit turns a Detached AddNew row into an Added row of the table, which is what
            ' the RowState checks below rely on.
            RgMsGroupBindingSource.EndEdit()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        Dim rv As DataRowView = CType(RgMsGroupBindingSource.Current, DataRowView)
        If rv Is Nothing Then
            SubChuMsg("新規追加ボタンを押してから新規レコードを入力してください。")
            Exit Sub
        End If
        ' Rows left behind keep no unsaved writes and no unsaved new rows (Mono writes every control it
        ' validates and raises no RowValidating), so F12 saves this row alone and the log holds its values.
        For Each r As DataRow In Me.RgCtrlDBDataSet.RgMsGroup.Select("", "", DataViewRowState.ModifiedCurrent Or DataViewRowState.Added)
            ' Pending changes on any other row are rolled back, so only the current row is sent by
            ' the Update below.
            If r IsNot rv.Row Then r.RejectChanges()
        Next

        'ログ判断 値をログに残す(EndEdit後)
        Dim log As String = "RgMsGroup- 0:" + rv(0).ToString + "  1:" + rv(1).ToString + " >>"
        Dim logKbn As String = String.Empty
        ' Added logs as "001" and Modified as "002". An Unchanged row gets no code and skips the
        ' initials prompt.
        If rv.Row.RowState = DataRowState.Added Then
            logKbn = "001"
            log += "追加 担当:"
        ElseIf rv.Row.RowState = DataRowState.Modified Then
            logKbn = "002"
            log += "更新 担当:"
        End If

        If Not String.IsNullOrWhiteSpace(logKbn) Then

            'ログ取得と担当書き込み
            Dim rTanto As String = FcTantoInput()
            If String.IsNullOrWhiteSpace(rTanto) Then
                Exit Sub
            Else
                ' The initials go into both AddM and UpM, whether the row is new or updated.
                rv("UpM") = rTanto
                rv("AddM") = rTanto

                log += rTanto
            End If

        End If

        'データ取得
        Dim row As DataTable = Me.RgCtrlDBDataSet.RgMsGroup.GetChanges(DataRowState.Added Or DataRowState.Modified)

        ' GetChanges returns Nothing when no row was added or modified, so saving an unchanged
        ' record ends quietly.
        If row Is Nothing Then
            Exit Sub
        End If

        If row.Rows.Count > 0 Then
            log += " |"
            ' Every column except the last four is appended, trimmed and followed by "~". For
            ' example, a 10-column table logs indices 0 to 5, which is six values.
            For i As Integer = 0 To row.Columns.Count - 5
                log += row.Rows(0)(i).ToString.Trim + "~"
            Next
        End If

        Dim count As Integer = FcDataSave()

        If count = 1 Then
            SubShoMsg("データを保存しました。")
            'ログ書込み
            Dim RgDalog As New Cl_RgDalog
            Dim logResult As Boolean = RgDalog.DaLogAdd(TableName, logKbn, log)
        ElseIf count = -1 Then
            SubChuMsg("データの保存に失敗しました。(レコードは別の端末で更新されたか、削除されています)")
        End If

        ' The reload always runs, even after a failure, so the grid reflects the database.
        FcDataload()
        SubItemSelect(sNo)

    End Sub

    ''' <summary>
    ''' The two labels are used for success and caution messages respectively; clearing hides both.
    ''' </summary>
    Private Sub SubMsgClr()

        LbShoMsg.Text = String.Empty
        LbShoMsg.Enabled = False
        LbShoMsg.Visible = False

        LbChuMsg.Text = String.Empty
        LbChuMsg.Enabled = False
        LbChuMsg.Visible = False

    End Sub

    Private Sub SubShoMsg(ByVal Msg As String)

        LbShoMsg.Text = Msg
        LbShoMsg.Enabled = True
        LbShoMsg.Visible = True

    End Sub

    Private Sub SubChuMsg(ByVal Msg As String)

        LbChuMsg.Text = Msg
        LbChuMsg.Enabled = True
        LbChuMsg.Visible = True

    End Sub

    Private Sub RgMsGroupDataGridView_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles RgMsGroupDataGridView.CellClick
        SubMsgClr()
    End Sub

    Private Sub RgMsGroupDataGridView_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles RgMsGroupDataGridView.DataError
        MessageBox.Show(e.Exception.Message)
    End Sub

    ''' <summary>
    ''' For a pending new row, the only action is a reminder to save, given when a GrpSysNo has been
    ''' typed.
    ''' </summary>
    Private Sub RgMsGroupDataGridView_RowValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles RgMsGroupDataGridView.RowValidating

        Dim rv As DataRowView = CType(RgMsGroupBindingSource.Current, DataRowView)
        If Not rv Is Nothing Then
            If rv.Row.RowState = DataRowState.Detached Then
                If Not String.IsNullOrWhiteSpace(GrpSysNoTextBox.Text) Then
                    MessageBox.Show("データを保存してください。", "注意", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
                Exit Sub
            End If
        End If

        If rv Is Nothing Then Exit Sub
        Dim sNo As String = rv(0).ToString

        ' A blank key on an existing row (one with an AddDate) is refused, and the reload throws
        ' away the edit before reselecting the original key.
        If String.IsNullOrWhiteSpace(GrpSysNoTextBox.Text) And Not String.IsNullOrWhiteSpace(AddDateTextBox.Text) Then
            MessageBox.Show("分類管理IDは空欄にすることはできません。", "注意", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            FcDataload()
            SubItemSelect(sNo)
            Exit Sub
        End If

        '変更を反映する
        Me.Validate()
        Try
            RgMsGroupBindingSource.EndEdit()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        '編集を行ってカーソル移動させてデテールに移動した場合、rvにREADONLY部分は反映されていないため追加は不可。終了時に「データ保存」ボタンを選択させる

        If Not rv.Row.RowState = DataRowState.Modified Then
            Exit Sub
        End If

        '確認メッセージ
        Dim retmsg As String = "編集後、データ保存されていません。更新しますか?"
        Dim ret As DialogResult = MessageBox.Show(retmsg, "更新確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        Dim log As String = "RgMsGroup- 0:" + rv(0).ToString + "  1:" + rv(1).ToString + " >>更新 担当:"

        If ret = DialogResult.Yes Then

            'ログ取得と担当書き込み
            Dim rTanto As String = FcTantoInput()
            If String.IsNullOrWhiteSpace(rTanto) Then
                Exit Sub
            Else
                rv("UpM") = rTanto
                rv("AddM") = rTanto
            End If
            ' This runs only when initials were given; an empty entry exits above, leaving the
            ' edit pending.
            log += rTanto

            'SAVE
            Dim cnt As Integer = FcDataSave()

            If cnt = 1 Then
                SubShoMsg("更新しました。")
                'ログ書込み
                Dim RgDalog As New Cl_RgDalog
                Dim logResult As Boolean = RgDalog.DaLogAdd(TableName, "002", log)
            ElseIf cnt = -1 Then
                SubChuMsg("更新に失敗しました。(レコードは別の端末で更新されたか、削除されています)")
            End If
        Else
            ' Declining reloads from the database, which discards the edit, then returns to the
            ' same record.
            FcDataload()
            SubItemSelect(sNo)
        End If

    End Sub

    Private Sub SubItemSelect(ByVal SelectKey As String)

        Dim rowCount As Integer = RgMsGroupBindingSource.Count
        Dim i As Integer
        For i = 0 To rowCount - 1

            ' The key is converted through Short so leading zeros don't matter. For example, "007"
            ' becomes "7" and matches a GrpSysNo of 7.
            If CType(RgMsGroupBindingSource(i), DataRowView)("GrpSysNo").ToString = CType(SelectKey, Short).ToString Then
                Exit For
            End If

        Next

        'キーが削除されていない場合
        If i < rowCount Then
            ' The index in the BindingSource view is used as its position.
            RgMsGroupBindingSource.Position = i
        End If

        GrpSysNoTextBox.Focus()

    End Sub

    Private Sub SubMasterCopy(ByRef tblname As String)

        ' The copy runs only when the SecondDB_Use setting is on; its Boolean result is not
        ' checked.
        If My.Settings.SecondDB_Use Then
            Dim master As New Cl_MasterTblCopy
            Dim ret As Boolean = master.FcMasterTblCopy(tblname)
        End If

    End Sub


#Region "DB操作"

    Public Function FcDataload() As Integer

        Try
            ' Fill replaces the table contents with the adapter's query result, discarding unsaved
            ' edits. Returns 1 on success and 0 on failure.
            RgMsGroupTableAdapter.Fill(Me.RgCtrlDBDataSet.RgMsGroup)
            FcDataload = 1
        Catch ex As Exception
            Dim EvTrace As New Cl_EventLog
            Dim EvLog As Boolean = EvTrace.EventLogWrite("RgMsGroup の読み込みに失敗しました。", 1)
            MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
            FcDataload = 0
        End Try

    End Function

    Public Function FcDataSave() As Integer

        Dim DBcount As Integer

        Try
            ' Update sends every Added, Modified and Deleted row in the table. Any positive count
            ' maps to 1, so the caller cannot tell how many rows were written.
            DBcount = RgMsGroupTableAdapter.Update(Me.RgCtrlDBDataSet.RgMsGroup)
            If DBcount > 0 Then
                FcDataSave = 1
            Else
                'DataRowState.Modifiedでない場合1件も保存されない
                FcDataSave = 0
            End If
        Catch ex As Exception
            Dim EvTrace As New Cl_EventLog
            Dim EvLog As Boolean = EvTrace.EventLogWrite("RgMsGroup の更新に失敗しました。", 1)
            MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
            FcDataSave = -1
        End Try

    End Function

#End Region


#Region "機能"

    ''' <summary>
    ''' Returns 1 when valid and 0 when the key is blank. A blank key also shows a caution message
    ''' and focuses the field.
    ''' </summary>
    Public Function FcInputErrorChk() As Integer

        'ValidatingでBLANK以外はすぐにキーチェックしている

        If String.IsNullOrWhiteSpace(GrpSysNoTextBox.Text) Then
            SubChuMsg("分類管理IDは空欄にすることはできません。")
            GrpSysNoTextBox.Focus()
            FcInputErrorChk = 0
            Exit Function
        End If

        FcInputErrorChk = 1

    End Function

    Public Function FcTantoInput() As String

        'inputbox表示時IME OFFにする
        ActiveControl.ImeMode = ImeMode.Off

        ' InputBox returns an empty string on Cancel, so Cancel and a blank entry both give an
        ' empty result, which every caller treats as an abort.
        Dim ans As String = InputBox("操作した担当者のイニシャルを入力してください。" + vbCrLf + vbCrLf + "空欄またはキャンセルの場合、処理を中止します。", "操作担当記録")

        If Not String.IsNullOrWhiteSpace(ans) Then
            ' Input is kept to at most its first 10 characters; "ABCDEFGHIJKL" becomes
            ' "ABCDEFGHIJ".
            Return ans.Substring(0, Math.Min(10, ans.Length))
        End If

        Return String.Empty

    End Function


#End Region


    Private Sub GrpSysNoTextBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles GrpSysNoTextBox.KeyPress, GrpNoTextBox.KeyPress

        ' 0～9、バックスペース以外の時は、イベントをキャンセルする
        If (e.KeyChar < "0"c Or "9"c < e.KeyChar) And
           e.KeyChar <> vbBack Then
            e.Handled = True
        End If

    End Sub


    Private Sub GrpSysNoTextBox_Leave(sender As Object, e As EventArgs) Handles GrpSysNoTextBox.Leave


        If String.IsNullOrWhiteSpace(GrpSysNoTextBox.Text) Then
            Exit Sub
        End If

        Dim sno As String = GrpSysNoTextBox.Text

        Dim rowCount As Integer = RgCtrlDBDataSet.RgMsGroup.Rows.Count
        Dim i As Integer
        For i = 0 To rowCount - 1

            ' The search runs over the table's own rows rather than the BindingSource view, and
            ' the found table index is then used as the position.
            If RgCtrlDBDataSet.RgMsGroup(i).GrpSysNo = CType(GrpSysNoTextBox.Text, Short) Then
                Exit For
            End If

        Next

        'キーが既に存在している場合
        If i < rowCount Then
            ' Typing an existing key cancels the pending edit and jumps to that record, so
            ' duplicate keys are never entered here.
            RgMsGroupBindingSource.CancelEdit()
            RgMsGroupBindingSource.Position = i
        Else
            'トリガーで別フォームから新規追加している場合に発生
            Dim rv As DataRowView = CType(RgMsGroupBindingSource.Current, DataRowView)
            If Not rv Is Nothing Then
                ' An Unchanged current row means a new key was typed over a saved record. The edit
                ' is cancelled to restore that record, a new row is started, and the typed number
                ' is carried into it.
                If rv.Row.RowState = DataRowState.Unchanged Then
                    RgMsGroupBindingSource.CancelEdit()
                    BtAdd_Click(Me, e)
                    GrpSysNoTextBox.Text = sno
                    GrpNoTextBox.Focus()
                End If
            End If
        End If

    End Sub

    Private Sub BtSelCancel_Click(sender As Object, e As EventArgs) Handles BtSelCancel.Click
        Try
            ' Refills the whole table. Unlike FcDataload, errors show a bare message and write no
            ' event log entry.
            RgMsGroupTableAdapter.Fill(Me.RgCtrlDBDataSet.RgMsGroup)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub BtSelect_Click(sender As Object, e As EventArgs) Handles BtSelect.Click
        Try
            ' Refills the table with the adapter's FillByGrpNo query in place of the full list;
            ' BtSelCancel_Click restores the full list.
            RgMsGroupTableAdapter.FillByGrpNo(Me.RgCtrlDBDataSet.RgMsGroup)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class

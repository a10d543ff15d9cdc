''' <summary>
''' Maintains the device master table through a data-bound form whose binding source feeds both the
''' grid and the text boxes. The load handler and every later reload fill the dataset through the
''' table adapter. Add, delete, save and the grid's row-leave check commit pending edits with
''' EndEdit, may ask for operator initials, write through FcDataSave, and on success record a log
''' entry coded "001" (add), "002" (update) or "009" (delete). FcDataSave returns 1, 0 or -1, and
''' callers act only on 1 and -1. Function keys and Enter or arrow keys are routed through KeyUp to
''' the same handlers, and closing the form runs SubMasterCopy.
''' </summary>
Public Class FmRgMsDevice

    ''' <summary>
    ''' Passed to SubMasterCopy and used as the table key of each log entry.
    ''' </summary>
    Const TableName As String = "RgMsDevice"

    Private Sub FmRgMsDevice_Load(sender As Object, e As EventArgs) Handles Me.Load
        FcDataload()
        ' With no rows the delete button starts disabled; BtAdd_Click enables it, and the F9 key
        ' checks Enabled before calling delete.
        If RgMsDeviceBindingSource.Count = 0 Then BtDelete.Enabled = False
    End Sub
    ''' <summary>
    ''' Runs on every close, so Esc and the return button trigger the copy as well.
    ''' </summary>
    Private Sub FmRgMsDevice_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' SQL MasterをDropboxフォルダにコピー（処理に1分近くかかる）
        SubMasterCopy(TableName)
    End Sub

    ''' <summary>
    ''' Every key release first clears both message labels; keys not listed do nothing else.
    ''' </summary>
    Private Sub FmRgMsDevice_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        SubMsgClr()
        Select Case e.KeyCode
            Case Keys.Escape
                'Esc
                BtModRi_Click(Me, e)
                '戻る
            Case Keys.F1
                'F1
                BtLst_Click(Me, e)
                'ファイル出力
            Case Keys.F5
                'F5
                BtAdd_Click(Me, e)
                '新規追加
            Case Keys.F9
                'F9
                If BtDelete.Enabled = True Then BtDelete_Click(Me, e)
                '削除
            Case Keys.F12
                'F12 
                BtSave_Click(Me, e)
                'データ保存
            Case Keys.Enter, Keys.Return
                'Enter
                Try
                    ' ActiveControlのImeModeプロパティによって処理を分ける
                    If (Me.ActiveControl.ImeMode = ImeMode.Off) Or (Me.ActiveControl.ImeMode = ImeMode.NoControl) Then
                        ' もしImeModeプロパティが「半角」「NoControl」なら、即時入力フィールドに移る
                        ProcessTabKey(Not e.Shift)
                    End If
                Catch ex As Exception
                End Try
            ' ProcessTabKey(True) moves forward in tab order, so Down goes forward and Shift+Down
            ' goes back.
            Case Keys.Down
                'Down
                ProcessTabKey(Not e.Shift)
            ' Passing e.Shift reverses Down: plain Up moves back and Shift+Up moves forward.
            Case Keys.Up
                'Up
                ProcessTabKey(e.Shift)
            ' Delete and End both empty the whole text of an editable text box; read-only boxes
            ' are left alone.
            Case Keys.Delete
                'Delete
                If TypeOf Me.ActiveControl Is TextBox Then
                    If CType(Me.ActiveControl, TextBox).ReadOnly = False Then
                        Me.ActiveControl.Text = String.Empty
                    End If
                End If
            Case Keys.End
                'End
                If TypeOf Me.ActiveControl Is TextBox Then
                    If CType(Me.ActiveControl, TextBox).ReadOnly = False Then
                        Me.ActiveControl.Text = String.Empty
                    End If
                End If
        End Select

        ' Set for every key, whether or not it is listed above.
        e.Handled = True
    End Sub

    Private Sub BtModRi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtModRi.Click
        Me.Close()
    End Sub

    Private Sub BtLst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtLst.Click
        ' The list button and F1 show only a notice; nothing is exported.
        MessageBox.Show("ファイル出力は扱えません。", "機能制限")
        Exit Sub
    End Sub

    Private Sub BtAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtAdd.Click
        SubMsgClr()

        ' すでに新規レコードの編集中なら処理を抜ける
        Dim row As DataRowView
        row = CType(RgMsDeviceBindingSource.Current, DataRowView)
        If row IsNot Nothing Then
            ' A Detached current row is the AddNew row, not yet committed to the table, so only
            ' one new row can be pending at a time.
            If row.Row.RowState = DataRowState.Detached Then
                SubChuMsg("新規追加レコード編集中は追加できません。")
                Exit Sub
            End If
        End If

        Try
            ' 新規追加行を追加する
            RgMsDeviceBindingSource.Position = RgMsDeviceBindingSource.IndexOf(RgMsDeviceBindingSource.AddNew())
            ' Reverts unsaved edits to rows already in the table; the pending new row is not yet
            ' in the table, so it stays.
            RgCtrlDBDataSet.RgMsDevice.RejectChanges()
        Catch ex As Exception
            ' On failure the method returns before any column is blanked and before the delete
            ' button is touched.
            MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        ' 新規追加行の文字列項目を空白にする。
        row = CType(RgMsDeviceBindingSource.Current, DataRowView)
        ' The text columns start as empty strings instead of whatever default the columns give.
        row("DeviceName") = String.Empty
        row("Rsv1") = String.Empty
        row("Rsv2") = String.Empty
        row("Rsv3") = String.Empty
        row("AddM") = String.Empty
        row("UpM") = String.Empty

        ' 削除ボタンを使用可能にする
        BtDelete.Enabled = True

        ' 使用機器ID入力項目にフォーカス
        DeviceNoTextBox.Focus()
    End Sub

    Private Sub BtDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtDelete.Click
        SubMsgClr()

        ' 削除するかどうか確認する
        Dim row As DataRowView
        Dim Msg As String
        Dim Log As String
        Dim result As DialogResult
        Dim dlgret As Integer
        Dim tantousya As String

        row = CType(RgMsDeviceBindingSource.Current, DataRowView)
        ' Reads the current row before confirming, and returns when Current is Nothing. Load
        ' disables the button when the list is empty.
        If row Is Nothing Then Exit Sub
        ' The message and log show columns 0 and 1, read before RemoveCurrent changes the row.
        Msg = "次のレコードを削除します。よろしいですか?" + ControlChars.CrLf + row(0).ToString + ControlChars.CrLf + row(1).ToString + ControlChars.CrLf
        Log = "RgMsDevice" + "- 0:" + row(0).ToString + "  " + "1:" + row(1).ToString + " >>" + "削除" + " 担当:"

        result = MessageBox.Show(Msg, "削除確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = DialogResult.Yes Then
            ' 「はい」が選択された時
            If row.Row.RowState <> DataRowState.Detached Then
                ' Initials are asked for only for stored rows; discarding an uncommitted new row
                ' needs no initials and writes no log.
                tantousya = FcTantoInput()
                If String.IsNullOrWhiteSpace(tantousya) Then Exit Sub
                Log = Log + tantousya
            End If

            ' For a stored row this marks it Deleted for the adapter; for the AddNew row it
            ' cancels the add, which leaves it Detached, and the next check returns early.
            RgMsDeviceBindingSource.RemoveCurrent()
            If row.Row.RowState = DataRowState.Detached Then
                ' 新規追加レコードの編集中なら、処理を終了する
                Exit Sub
            End If

            ' Commits any pending edit before the adapter sends the delete.
            Me.Validate()
            Try
                RgMsDeviceBindingSource.EndEdit()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try

            ' A result of 1 logs "009"; -1 reloads so the grid shows what the database now holds;
            ' 0 shows no message and writes no log.
            dlgret = FcDataSave()
            If dlgret = 1 Then
                SubShoMsg("削除しました。")

                Dim cDalog = New Cl_RgDalog
                Dim bDalog = cDalog.DaLogAdd(TableName, "009", Log)
            ElseIf dlgret = -1 Then
                SubChuMsg("削除に失敗しました。(レコードは別の端末で削除されたか、更新されています)")
                FcDataload()
                Exit Sub
            End If
        End If
    End Sub

    Private Sub BtSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtSave.Click
        SubMsgClr()

        Dim row As DataRowView
        Dim tbl As DataTable
        Dim Log As String
        Dim SaveMode As String
        Dim tantousya As String
        Dim i As Integer
        Dim dlgret As Integer

        ' カーソル位置の使用機器IDを記憶しておく
        Dim DeviceNoKey As String = DeviceNoTextBox.Text

        ' データ入力チェック
        If FcInputErrorChk() = 0 Then Exit Sub

        ' Pushes each bound control's text into the row, even if focus never left that control.
        For Each b As Binding In RgMsDeviceBindingSource.CurrencyManager.Bindings : b.WriteValue() : Next
        Try
            RgMsDeviceBindingSource.EndEdit()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        ' After EndEdit a committed new row reports Added; Current is Nothing only when the list
        ' is empty.
        row = CType(RgMsDeviceBindingSource.Current, DataRowView)
        If row Is Nothing Then
            SubChuMsg("新規追加ボタンを押してから新規レコードを入力してください。")
            Exit Sub
        End If
        ' Rows left behind keep no unsaved writes and no unsaved new rows (Mono writes every control it
        ' validates and raises no RowValidating), so F12 saves this row alone and the log holds its values.
        For Each r As DataRow In RgCtrlDBDataSet.RgMsDevice.Select("", "", DataViewRowState.ModifiedCurrent Or DataViewRowState.Added)
            If r IsNot row.Row Then r.RejectChanges()
        Next
        Log = "RgMsDevice" + "- 0:" + row(0).ToString + "  " + "1:" + row(1).ToString + " >>"
        SaveMode = String.Empty

        ' An Unchanged row leaves SaveMode empty, so no initials are asked and the log entry would
        ' get an empty code.
        If row.Row.RowState = DataRowState.Added Then
            'RowState 追加   
            SaveMode = "001"
            Log = Log + "追加" + " 担当:"
        ElseIf row.Row.RowState = DataRowState.Modified Then
            'RowState 変更
            SaveMode = "002"
            Log = Log + "更新" + " 担当:"
        End If

        If Not String.IsNullOrWhiteSpace(SaveMode) Then
            tantousya = FcTantoInput()
            If String.IsNullOrWhiteSpace(tantousya) Then Exit Sub
            ' Both audit columns receive the initials in either mode.
            row("UpM") = tantousya
            row("AddM") = tantousya
            Log = Log + tantousya
        End If

        ' Returns a copy holding only Added and Modified rows, or Nothing when there are none, for
        ' example when the row was Unchanged.
        tbl = RgCtrlDBDataSet.RgMsDevice.GetChanges(DataRowState.Added Or DataRowState.Modified)
        If tbl Is Nothing Then Exit Sub

        If tbl.Rows.Count > 0 Then
            Log = Log + " |"
            ' Appends columns 0 through Count-5 of the first changed row, trimmed, each followed
            ' by "~". With 10 columns that is indices 0 to 5, leaving out the last four.
            For i = 0 To (tbl.Columns.Count - 5)
                Log = Log + tbl.Rows(0)(i).ToString.Trim + "~"
            Next i
        End If

        ' The table is reloaded whatever the result, and because reloading resets the position,
        ' the row is found again by the ID remembered before the save.
        dlgret = FcDataSave()
        If dlgret = 1 Then
            SubShoMsg("データを保存しました。")
            Dim cDalog = New Cl_RgDalog
            Dim bDalog = cDalog.DaLogAdd(TableName, SaveMode, Log)
        ElseIf dlgret = -1 Then
            SubChuMsg("データの保存に失敗しました。(レコードは別の端末で更新されたか、削除されています)")
        End If

        ' 再読込して画面更新
        FcDataload()

        ' カーソル自動移動（機器IDで行をサーチしてカーソル移動）
        SubItemSelect(DeviceNoKey)

    End Sub
    ''' <summary>
    ''' Every action starts here, so only the latest outcome stays visible.
    ''' </summary>
    Private Sub SubMsgClr()
        LbShoMsg.Text = String.Empty
        LbShoMsg.Enabled = False
        LbShoMsg.Visible = False
        LbChuMsg.Text = String.Empty
        LbChuMsg.Enabled = False
        LbChuMsg.Visible = False
    End Sub

    ''' <summary>
    ''' Used after successful saves and deletes.
    ''' </summary>
    Private Sub SubShoMsg(ByVal Msg As String)
        LbShoMsg.Text = Msg
        LbShoMsg.Enabled = True
        LbShoMsg.Visible = True
    End Sub

    ''' <summary>
    ''' Used for input errors and failed saves.
    ''' </summary>
    Private Sub SubChuMsg(ByVal Msg As String)
        LbChuMsg.Text = Msg
        LbChuMsg.Enabled = True
        LbChuMsg.Visible = True
    End Sub

    Private Sub RgMsDeviceDataGridView_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles RgMsDeviceDataGridView.CellClick
        Call SubMsgClr()
    End Sub

    Private Sub RgMsDeviceDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles RgMsDeviceDataGridView.DataError
        ' Shows only the exception's message text.
        MessageBox.Show(e.Exception.Message)
    End Sub

    ''' <summary>
    ''' When focus leaves a grid row, asks whether to save an edited stored row; e.Cancel is never
    ''' set, so the move always goes ahead.
    ''' </summary>
    Private Sub RgMsDeviceDataGridView_RowValidating(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs) Handles RgMsDeviceDataGridView.RowValidating
        Dim row As DataRowView
        row = CType(RgMsDeviceBindingSource.Current, DataRowView)

        ' 新規追加レコードで行を抜けるときは、入力を受け付けず、保存ボタンへ誘導
        If row IsNot Nothing Then
            ' For the pending new row it only warns when an ID was typed, and it never commits the
            ' row here.
            If row.Row.RowState = DataRowState.Detached Then
                If Not String.IsNullOrWhiteSpace(DeviceNoTextBox.Text) Then
                    MessageBox.Show("データを保存してください。", "注意", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
                Exit Sub
            End If
        End If

        If row Is Nothing Then Exit Sub
        ' カーソル位置の使用機器IDを記憶しておく
        Dim DeviceNoKey As String = row(0).ToString

        ' 必須項目が入力されていないなら、入力を受け付けない
        If String.IsNullOrWhiteSpace(DeviceNoTextBox.Text) And Not String.IsNullOrWhiteSpace(AddDateTextBox.Text) Then
            ' A blank ID on a row with an add date reloads the table, which drops the edit, then
            ' reselects the row by its stored ID in row(0).
            MessageBox.Show("使用機器IDは空欄にすることはできません。", "注意", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            ' 再読込して画面更新
            FcDataload()

            ' カーソル自動移動（機器IDで行をサーチしてカーソル移動）
            SubItemSelect(DeviceNoKey)

            Exit Sub
        End If

        ' Commits the bound edits so RowState shows Modified when values changed.
        Me.Validate()
        Try
            RgMsDeviceBindingSource.EndEdit()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        ' Added rows are not asked about here; only changed stored rows are.
        If row.Row.RowState = DataRowState.Modified Then
            ' 編集している時だけ更新処理

            ' データを保存するかどうか確認する
            Dim Msg As String
            Dim Log As String
            Dim result As DialogResult
            Dim dlgret As Integer
            Dim tantousya As String

            Msg = "編集後、データ保存されていません。更新しますか?"
            result = MessageBox.Show(Msg, "更新確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            Log = "RgMsDevice" + "- 0:" + row(0).ToString + "  " + "1:" + row(1).ToString + " >>" + "更新 担当:"

            If result = DialogResult.Yes Then
                tantousya = FcTantoInput()
                If String.IsNullOrWhiteSpace(tantousya) Then Exit Sub
                row("UpM") = tantousya
                row("AddM") = tantousya
                Log = Log + tantousya

                ' Update writes every pending change in the table, not only this row.
                dlgret = FcDataSave()
                If dlgret = 1 Then
                    SubShoMsg("更新しました。")

                    Dim cDalog = New Cl_RgDalog
                    Dim bDalog = cDalog.DaLogAdd(TableName, "002", Log)
                ElseIf dlgret = -1 Then
                    SubChuMsg("更新に失敗しました。(レコードは別の端末で更新されたか、削除されています)")
                    Exit Sub
                End If
            Else
                ' 再読込して画面更新
                FcDataload()

                ' カーソル自動移動（機器IDで行をサーチしてカーソル移動）
                SubItemSelect(DeviceNoKey)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Walks the bound list comparing DeviceNo text with the key converted through Short, so "0012"
    ''' becomes "12" and matches ID 12. When nothing matches, the position is left unchanged.
    ''' </summary>
    Private Sub SubItemSelect(ByVal SelectKey As String)
        Dim rowCount As Integer
        Dim findCount As Integer

        rowCount = RgMsDeviceBindingSource.Count
        Dim i As Integer
        For i = 0 To rowCount - 1
            ' Assumes SelectKey is numeric and fits a Short. The digit-only KeyPress and MaxLength
            ' 4 keep typed IDs within 0 to 9999. The index in the BindingSource view is its
            ' position.
            If CType(RgMsDeviceBindingSource(i), DataRowView)("DeviceNo").ToString = CShort(SelectKey).ToString Then
                Exit For
            End If
        Next i
        ' After Exit For, i is the matching index; when the loop ends without a match, i equals
        ' rowCount.
        findCount = i
        If findCount < rowCount Then
            RgMsDeviceBindingSource.Position = findCount
        End If
        DeviceNoTextBox.Focus()

    End Sub

    ''' <summary>
    ''' Copies only when the SecondDB_Use setting is true; the returned value is not used.
    ''' </summary>
    Private Sub SubMasterCopy(ByRef tblname As String)
        ' SQL MasterをDropboxフォルダにコピー（処理に1分近くかかる）
        If My.Settings.SecondDB_Use Then
            Dim cMasterTblCopy = New Cl_MasterTblCopy
            Dim bMstTblCopy = cMasterTblCopy.FcMasterTblCopy(tblname)
        End If
    End Sub

    ''' <summary>
    ''' Returns 1 after a successful fill, or 0 after writing an event log entry and showing the
    ''' error.
    ''' </summary>
    Public Function FcDataload() As Integer
        Try
            RgMsDeviceTableAdapter.Fill(Me.RgCtrlDBDataSet.RgMsDevice)
            FcDataload = 1
        Catch ex As Exception
            Dim cEventLog = New Cl_EventLog
            Dim bEventLog = cEventLog.EventLogWrite("RgMsDevice の読み込みに失敗しました。", 1)
            MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
            FcDataload = 0
        End Try
    End Function

    ''' <summary>
    ''' Update sends Added, Modified and Deleted rows. The result is 1 when at least one row was
    ''' affected, 0 when none were, and -1 when Update throws, including when a row was changed or
    ''' removed elsewhere.
    ''' </summary>
    Public Function FcDataSave() As Integer
        Dim RowsCount As Integer
        Try
            RowsCount = RgMsDeviceTableAdapter.Update(Me.RgCtrlDBDataSet.RgMsDevice)
            If RowsCount > 0 Then
                FcDataSave = 1
            Else
                FcDataSave = 0
            End If
        Catch ex As Exception
            Dim cEventLog = New Cl_EventLog
            Dim bEventLog = cEventLog.EventLogWrite("RgMsDevice の更新に失敗しました。", 1)
            MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
            FcDataSave = -1
        End Try
    End Function

    ''' <summary>
    ''' Only checks that the ID is not blank; 0 tells the caller to stop, and 1 lets it proceed.
    ''' </summary>
    Public Function FcInputErrorChk() As Integer
        Dim DeviceNoTmp As String

        DeviceNoTmp = Me.DeviceNoTextBox.Text
        If String.IsNullOrWhiteSpace(DeviceNoTmp) Then
            SubChuMsg("使用機器IDは空欄にすることはできません。")
            DeviceNoTextBox.Focus()
            FcInputErrorChk = 0
            Exit Function
        End If

        FcInputErrorChk = 1
    End Function

    ''' <summary>
    ''' Turns the IME off so the initials are typed half-width. InputBox gives an empty string on
    ''' Cancel, and blank or whitespace input returns empty, which callers treat as abort. Longer
    ''' input is cut to 10 characters, so "ABCDEFGHIJKL" becomes "ABCDEFGHIJ".
    ''' </summary>
    Public Function FcTantoInput() As String
        Dim tantousya As String
        ' IMEを無効化する
        Me.ActiveControl.ImeMode = ImeMode.Off

        tantousya = InputBox("操作した担当者のイニシャルを入力してください。" + ControlChars.CrLf + ControlChars.CrLf + "空欄またはキャンセルの場合、処理を中止します。", "操作担当記録", String.Empty, -1, -1)
        If Not String.IsNullOrWhiteSpace(tantousya) Then
            Return tantousya.Substring(0, Math.Min(10, tantousya.Length))
        End If
        Return String.Empty
    End Function

    ''' <summary>
    ''' Limits typed characters to digits and backspace, which keeps the ID convertible by CShort.
    ''' </summary>
    Private Sub DeviceNoTextBox_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles DeviceNoTextBox.KeyPress
        ' '0'から'9'とバックスペース以外の時は、イベントをキャンセルする
        If (e.KeyChar < "0"c Or "9"c < e.KeyChar) And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' If the typed ID already exists, the edit is dropped and the form jumps to that row; if it is
    ''' new and typed over an unchanged stored row, a new row is started with that ID.
    ''' </summary>
    Private Sub DeviceNoTextBox_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles DeviceNoTextBox.Leave
        If String.IsNullOrWhiteSpace(Me.DeviceNoTextBox.Text) Then
            Exit Sub
        End If

        Dim DeviceNoKey As String
        Dim rowCount As Integer
        Dim findCount As Integer

        ' カーソル位置の使用機器IDを記憶しておく
        DeviceNoKey = DeviceNoTextBox.Text

        rowCount = RgCtrlDBDataSet.RgMsDevice.Rows.Count
        Dim i As Integer
        For i = 0 To (rowCount - 1)
            ' Compares as Short, so "007" matches DeviceNo 7.
            If RgCtrlDBDataSet.RgMsDevice(i).DeviceNo = CShort(Me.DeviceNoTextBox.Text) Then
                Exit For
            End If
        Next i
        findCount = i
        If findCount < rowCount Then
            ' 既存データあり==>値を書き換えて再利用しない。カーソル移動のみ。
            ' 新規追加キャンセル （新規追加ボタンの操作を無効にしないため）
            RgMsDeviceBindingSource.CancelEdit()
            ' The table row index found above becomes the binding position.
            RgMsDeviceBindingSource.Position = findCount

            Exit Sub
        End If

        Dim row As DataRowView
        row = CType(RgMsDeviceBindingSource.Current, DataRowView)

        ' 空行で単なるカーソル移動なら、移動を受け入れる
        If row IsNot Nothing Then
            ' Example: row 12 is shown and 30 is typed. CancelEdit puts 12 back on that row,
            ' BtAdd_Click creates a new row, and 30 is copied into it before focus moves to the
            ' name box.
            If row.Row.RowState = DataRowState.Unchanged Then
                ' 新規追加キャンセル （新規追加ボタンの操作を無効にしないため）
                RgMsDeviceBindingSource.CancelEdit()
                BtAdd_Click(Me, e)
                DeviceNoTextBox.Text = DeviceNoKey
                DeviceNameTextBox.Focus()
                Exit Sub
            End If
        End If
        ' Modified or Detached rows keep the typed ID as it is.
        Exit Sub
    End Sub
End Class

''' <summary>
''' Maintains a maker master table on a single form, bound to RgCtrlDBDataSet.RgMsMaker through
''' RgMsMakerBindingSource and filled or saved through RgMsMakerTableAdapter. Add, delete and save
''' share one pattern: push control values into the row, commit with EndEdit, write the whole table
''' with FcDataSave, then record a data log entry on success. Before any stored row is written,
''' FcTantoInput asks for operator initials, and a blank answer cancels the write. KeyUp maps
''' function keys onto the button handlers. Closing the form can copy the table to a second
''' database.
''' </summary>
Public Class FmRgMsMaker
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Key passed to SubMasterCopy and to each DaLogAdd call; the log message text uses its own
    ''' literal prefix instead.
    ''' </summary>
    Const TableName As String = "RgMsMaker"

    ''' <summary>
    ''' FcDataload's result is ignored here, so a failed fill also leaves the count at zero and
    ''' Delete disabled.
    ''' </summary>
    Private Sub FmRgMsMaker_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        'データロード
        FcDataload()

        'レコードがなければ削除/更新操作系ボタン利用不可
        If RgMsMakerBindingSource.Count = 0 Then
            ' Only BtAdd re-enables the button, so it stays off on an empty table until a row is
            ' being added.
            BtDelete.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' Runs on every close, whether it comes from the window, from Escape or from the back button.
    ''' </summary>
    Private Sub FmRgMsMaker_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        SubMasterCopy(TableName)
    End Sub

    ''' <summary>
    ''' Form-level key handler that routes shortcuts to the same handlers as the buttons; it clears
    ''' messages on every key release, whatever the key.
    ''' </summary>
    Private Sub FmRgMsMaker_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        'メッセージ類クリア
        SubMsgClr()

        Select Case e.KeyCode
            Case Keys.Escape            'ESC
                BtModRi_Click(Me, e)    '指定ボタン(戻る)が押された場合を呼び出し

            Case Keys.F1                'F1
                BtLst_Click(Me, e)      '指定ボタン(一覧)が押された場合を呼び出し

            Case Keys.F5                'F5
                BtAdd_Click(Me, e)      '指定ボタン(新規追加)が押された場合を呼び出し

            Case Keys.F9
                ' Checking Enabled keeps F9 from deleting when the button itself could not be
                ' pressed.
                If BtDelete.Enabled Then 'ボタン操作可能ならば
                    BtDelete_Click(Me, e)   '指定ボタン(削除)が押されたときを呼び出し
                End If

            Case Keys.F12               'F12
                BtSave_Click(Me, e)     '指定ボタン(保存)が押された場合を呼び出し

            Case Keys.Enter                     'Enter
                Try
                    ' Enter advances focus only when IME is off or uncontrolled, so an Enter that
                    ' confirms Japanese IME conversion does not jump fields; any exception, such
                    ' as no active control, is swallowed.
                    If Me.ActiveControl.ImeMode = ImeMode.Off Or Me.ActiveControl.ImeMode = ImeMode.NoControl Then
                        ProcessTabKey(Not e.Shift)      '次のコントロールへ
                    End If
                Catch ex As Exception

                End Try

            Case Keys.Down                      'カーソルキー下
                ' Shift reverses direction: Shift+Down moves back, and Up without Shift also moves
                ' back.
                ProcessTabKey(Not e.Shift)          '次のコントロールへ

            Case Keys.Up                        'カーソルキー上
                ProcessTabKey(e.Shift)              '前のコントロールへ

            ' Because this is KeyUp, the key's normal edit has already happened; the whole text is
            ' then cleared, not one character.
            Case Keys.Delete                    'Delete
                If TypeOf Me.ActiveControl Is TextBox Then         'Textbox内でのみ、
                    If Not CType(Me.ActiveControl, TextBox).ReadOnly Then
                        Me.ActiveControl.Text = String.Empty         '内容をクリア
                    End If
                End If

            Case Keys.End                       'End
                If TypeOf Me.ActiveControl Is TextBox Then         'Textbox内でのみ、
                    If Not CType(Me.ActiveControl, TextBox).ReadOnly Then
                        Me.ActiveControl.Text = String.Empty         '内容をクリア
                    End If
                End If

        End Select
        ' Marks every key as handled, including keys not listed above.
        e.Handled = True
    End Sub

    Private Sub BtModRi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtModRi.Click
        Me.Close()
    End Sub

    Private Sub BtLst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtLst.Click
        MessageBox.Show("ファイル出力は扱えません。", "機能制限")
    End Sub

    ''' <summary>
    ''' Starts a new row with defaults, refusing while another uncommitted new row is open.
    ''' </summary>
    Private Sub BtAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtAdd.Click
        SubMsgClr()

        Dim row As DataRowView
        row = RgMsMakerBindingSource.Current   '現在位置を取得

        '新規追加以外をしていた場合は、中段メッセージエリアに警告を表示して処理中止
        '(新規追加直後の編集項目において、新たな新規追加を行った場合)
        If Not (row Is Nothing) AndAlso (row.Row.RowState = DataRowState.Detached) Then
            SubChuMsg("新規追加レコード編集中は追加できません。")
            Exit Sub
        End If

        '新規追加レコード追加
        Try
            ' AddNew returns the new row view; its index in the view becomes the current position.
            RgMsMakerBindingSource.Position = RgMsMakerBindingSource.IndexOf(RgMsMakerBindingSource.AddNew())
            ' Discards every pending change already in the table, so unsaved edits to other rows
            ' are lost; the new row is not yet in the table and survives.
            Me.RgCtrlDBDataSet.RgMsMaker.RejectChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        '初期値セット
        row = RgMsMakerBindingSource.Current   '現在位置をセルの内容行に移動
        ' MakerNo defaults to "00"; the other text columns start empty rather than null.
        row.Item("MakerNo") = "00"
        row.Item("MakerName") = String.Empty
        row.Item("MakerRya") = String.Empty
        row.Item("Rsv1") = String.Empty
        row.Item("Rsv2") = String.Empty
        row.Item("Rsv3") = String.Empty
        row.Item("AddM") = String.Empty
        row.Item("UpM") = String.Empty

        MakerNoTextBox.Text = "00"
        ' Enabled so the new row can be abandoned with Delete even on a table that was empty.
        BtDelete.Enabled = True
        MakerSysNoTextBox.Focus()

    End Sub

    ''' <summary>
    ''' Either abandons an uncommitted new row or deletes the current stored row after confirmation
    ''' and operator initials.
    ''' </summary>
    Private Sub BtDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtDelete.Click
        Dim row As DataRowView
        Dim Input As String
        Dim Msg As String
        Dim LogMsg As String

        SubMsgClr()

        row = RgMsMakerBindingSource.Current
        If row Is Nothing Then
            Exit Sub
        End If

        '削除確認メッセージ作成
        Msg = "次のレコードを削除します。よろしいですか?" + vbCrLf + row.Item(0).ToString + vbCrLf + row.Item(1).ToString + vbCrLf
        'データログメッセージ作成
        LogMsg = "RgMsMaker- 0:" + row.Item(0).ToString + "  1:" + row.Item(1).ToString + " >>削除 担当:"

        'メッセージボックス表示(No Yes)の返り値を入れる
        Select Case MessageBox.Show(Msg, "削除確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            Case Windows.Forms.DialogResult.Yes
            ' Any answer other than Yes ends without changes.
            Case Else
                Exit Sub
        End Select

        '新規追加以外は操作入力担当者を入力
        If Not (row.Row.RowState = DataRowState.Detached) Then
            Input = FcTantoInput()      '操作入力を入力する関数(FcTantoInput())を呼び出す
            If String.IsNullOrWhiteSpace(Input) Then
                Exit Sub        '入力がなかった場合は処理終了
            End If
            LogMsg = LogMsg + Input
        End If

        '選択行削除
        RgMsMakerBindingSource.RemoveCurrent()

        '新規追加直後の編集項目で削除ボタンを押した場合は新規操作を中止して戻る
        If row.Row.RowState = DataRowState.Detached Then
            Exit Sub        '処理終了
        End If

        Dim Result As Integer
        Me.Validate()
        Try
            RgMsMakerBindingSource.EndEdit()        'バインドされているデータソースに内容を反映
        Catch ex As Exception
            MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        ' Update writes every pending change in the table, not only this deletion; a result of 0
        ' shows no message.
        Result = FcDataSave()       'データ保存関数(FcDataSave())を呼び出す
        If Result = 1 Then          '締結に成功(1)の場合以下実行
            SubShoMsg("削除しました。")
            'データログ記録
            Dim RgDalog = New Cl_RgDalog
            ' Deletions are logged under key "009".
            Dim RgDalogResult As Boolean = RgDalog.DaLogAdd(TableName, "009", LogMsg)
        ElseIf Result = -1 Then     '更新に失敗(-1)の場合
            SubChuMsg("削除に失敗しました。(レコードは別の端末で削除されたか、更新されています)")
            ' Reload after a failed delete so the grid shows the current database contents.
            FcDataload()
        End If
    End Sub

    ''' <summary>
    ''' Saves the current row, asking for initials when it is Added or Modified, then reloads and
    ''' returns to the saved key.
    ''' </summary>
    Private Sub BtSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtSave.Click
        Dim row As DataRowView
        Dim Input As String
        Dim LogKey As String
        Dim LogMsg As String
        Dim dt As DataTable
        Dim i As Integer
        Dim SearchKey As String

        'メッセージ類クリア
        SubMsgClr()

        'キー入力項目大文字入力補正
        MakerSysNoTextBox.Text = MakerSysNoTextBox.Text.ToUpper()
        SearchKey = MakerSysNoTextBox.Text

        '入力項目エラーチェック
        If FcInputErrorChk() = 0 Then
            Exit Sub
        End If

        'バインドされているデータソースに内容を反映
        For Each b As Binding In RgMsMakerBindingSource.CurrencyManager.Bindings : b.WriteValue() : Next
        Try
            RgMsMakerBindingSource.EndEdit()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        '変更されたデータセットを取得
        row = RgMsMakerBindingSource.Current  'カレント位置を取得
        If row Is Nothing Then
            SubChuMsg("新規追加ボタンを押してから新規レコードを入力してください。")
            Exit Sub
        End If
        ' Rows left behind keep no unsaved writes and no unsaved new rows (Mono writes every control it
        ' validates and raises no RowValidating), so F12 saves this row alone and the log holds its values.
        For Each r As DataRow In Me.RgCtrlDBDataSet.RgMsMaker.Select("", "", DataViewRowState.ModifiedCurrent Or DataViewRowState.Added)
            If r IsNot row.Row Then r.RejectChanges()
        Next

        'データログメッセージ
        LogMsg = "RgMsMaker- 0:" + row.Item(0).ToString + "  1:" + row.Item(1).ToString + " >>"

        'データログKeyセット
        LogKey = String.Empty
        ' Added logs as "001" and Modified as "002"; an Unchanged row leaves LogKey empty, so no
        ' initials are asked.
        If row.Row.RowState = DataRowState.Added Then
            LogKey = "001"
            LogMsg = LogMsg + "追加 担当:"
        ElseIf row.Row.RowState = DataRowState.Modified Then
            LogKey = "002"
            LogMsg = LogMsg + "更新 担当:"
        End If
        '   Keyがあればログメッセージ追加
        If Not String.IsNullOrWhiteSpace(LogKey) Then
            '操作入力を入力する関数(FcTantoInput())を呼び出す
            Input = FcTantoInput()
            If String.IsNullOrWhiteSpace(Input) Then
                Exit Sub
            End If
            ' The initials go into both AddM and UpM, even for an update.
            row.Item("UpM") = Input         '作成者、更新者に操作入力を入力
            row.Item("AddM") = Input
            LogMsg = LogMsg + Input         'データログメッセージ作成
        End If

        'データセットに変更なしの場合終了
        dt = Me.RgCtrlDBDataSet.RgMsMaker.GetChanges(DataRowState.Modified Or DataRowState.Added)
        If dt Is Nothing Then
            Exit Sub
        End If
        'LogMsg：追加、更新データがあった場合はデータ内容を追加
        If dt.Rows.Count > 0 Then
            LogMsg = LogMsg + " |"
            ' Appends every column except the last four, each trimmed and followed by "~"; with 10
            ' columns, indices 0 to 5 are written. Rows(0) is the current row because the other
            ' changes were rejected above.
            For i = 0 To dt.Columns.Count - 5
                LogMsg = LogMsg + dt.Rows(0)(i).ToString.Trim + "~"
            Next
        End If

        Dim Result As Integer
        Result = FcDataSave()                       'データ保存関数(FcDataSave())を呼び出す
        If Result = 1 Then                          '締結に成功(1)の場合以下実行
            SubShoMsg("データを保存しました。")
            'データログ記録
            Dim RgDalog = New Cl_RgDalog
            Dim RgDalogResult As Boolean = RgDalog.DaLogAdd(TableName, LogKey, LogMsg)
        ElseIf Result = -1 Then                     '更新に失敗(-1)の場合
            SubChuMsg("データの保存に失敗しました。(レコードは別の端末で更新されたか、削除されています)")
        End If

        'データ再取得
        FcDataload()
        'コード検索位置にフォーカスを移す
        SubItemSelect(SearchKey)

    End Sub

    ''表示上部のメッセージをクリア
    Private Sub SubMsgClr()
        ' The Sho label holds completion messages and the Chu label holds interruption warnings;
        ' both are hidden until their setter runs.
        LbShoMsg.Text = String.Empty
        LbShoMsg.Enabled = False
        LbShoMsg.Visible = False

        LbChuMsg.Text = String.Empty
        LbChuMsg.Enabled = False
        LbChuMsg.Visible = False
    End Sub

    ''実行完了メッセージを表示
    Private Sub SubShoMsg(ByVal Msg As String)
        LbShoMsg.Text = Msg
        LbShoMsg.Enabled = True
        LbShoMsg.Visible = True
    End Sub

    ''実行中断メッセージを表示
    Private Sub SubChuMsg(ByVal Msg As String)
        LbChuMsg.Text = Msg
        LbChuMsg.Enabled = True
        LbChuMsg.Visible = True
    End Sub

    Private Sub RgMsMakerDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles RgMsMakerDataGridView.CellClick
        SubMsgClr() 'メッセージクリア
    End Sub

    '数値型データにアルファベットを入力するとエラーとなる点を回避
    Private Sub RgMsMakerDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles RgMsMakerDataGridView.DataError
        ' Showing the message here replaces the grid's default data error dialog.
        MessageBox.Show(e.Exception.Message)
    End Sub

    ''' <summary>
    ''' When the grid leaves a row, it offers to save an edited row and otherwise restores the
    ''' stored values; it never cancels the row change.
    ''' </summary>
    Private Sub RgMsMakerDataGridView_RowValidating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles RgMsMakerDataGridView.RowValidating
        Dim row As DataRowView
        Dim Input As String
        Dim LogKey As String
        Dim LogMsg As String
        Dim CurrentRoeKey As String
        row = RgMsMakerBindingSource.Current

        '新規追加状態が保存されていないデータのままならば処理中止して戻る
        If Not (row Is Nothing) AndAlso (row.Row.RowState = DataRowState.Detached) Then
            ' An uncommitted new row only warns, and only once a key has been typed; the row
            ' change still proceeds.
            If Not String.IsNullOrWhiteSpace(MakerSysNoTextBox.Text) Then
                MessageBox.Show("データを保存してください。", "注意", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
            Exit Sub
        End If
        If row Is Nothing Then
            Exit Sub
        End If
        '操作中のレコードキーを取得
        CurrentRoeKey = row.Item(0).ToString


        '新規追加直後のデータ入力状態であり、キー内容が入力されていない場合
        If (String.IsNullOrWhiteSpace(MakerSysNoTextBox.Text)) And
            Not String.IsNullOrWhiteSpace(AddDateTextBox.Text) Then
            MessageBox.Show("メーカー管理IDは空欄にすることはできません。", "注意", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            FcDataload()            'データ再取得
            SubItemSelect(CurrentRoeKey)
            Exit Sub
        End If

        'バインドされているデータソースに内容を反映
        Me.Validate()
        Try
            RgMsMakerBindingSource.EndEdit()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        '未保存のデータあり
        If row.Row.RowState = DataRowState.Modified Then

            '未保存のデータありメッセージボックス表示 YesNo+
            LogMsg = "編集後、データ保存されていません。更新しますか?"
            Select Case MessageBox.Show(LogMsg, "更新確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                Case Windows.Forms.DialogResult.Yes
                    '更新処理実行確認
                Case Else
                    ' Declining reloads from the database, discarding the edit, and returns to the
                    ' same record.
                    FcDataload()
                    SubItemSelect(CurrentRoeKey)
                    Exit Sub
            End Select

            'データログメッセージセット
            LogMsg = "RgMsMaker- 0:" + row.Item(0).ToString + "  1:" + row.Item(1).ToString + " >>更新 担当:"

            'データログKeySet
            LogKey = "002"

            '操作入力を入力する関数(FcTantoInput())を呼び出す
            Input = FcTantoInput()
            If String.IsNullOrWhiteSpace(Input) Then
                ' Blank initials leave the edit pending in the table without saving it.
                Exit Sub
            End If
            row.Item("UpM") = Input         '作成者、更新者に操作入力項目を入力
            row.Item("AddM") = Input
            LogMsg = LogMsg + Input         'データログメッセージ作成
            'データ保存
            Dim Result As Integer
            ' Saves the whole table; unlike BtSave there is no reload afterwards.
            Result = FcDataSave()           'データ保存関数(FcDataSave())を呼び出す
            If Result = 1 Then              '締結に成功(1)の場合以下実行
                SubShoMsg("更新しました。")
                'データログ記録
                Dim RgDalog = New Cl_RgDalog
                Dim RgDalogResult As Boolean = RgDalog.DaLogAdd(TableName, LogKey, LogMsg)
            ElseIf Result = -1 Then         '更新に失敗(-1)の場合 
                SubChuMsg("更新に失敗しました。(レコードは別の端末で更新されたか、削除されています)")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Linear search of the binding view for an exact MakerSysNo match, then focus on the key box.
    ''' </summary>
    Private Sub SubItemSelect(ByVal SelectKey As String)
        Dim SearchEndNo As Integer
        Dim i As Integer

        SearchEndNo = RgMsMakerBindingSource.Count
        For i = 0 To SearchEndNo - 1
            ' Comparison is exact, so callers pass the key already upper-cased.
            If CType(RgMsMakerBindingSource(i), DataRowView).Item("MakerSysNo").ToString = SelectKey Then
                Exit For
            End If
        Next
        ' i equals SearchEndNo only when nothing matched. In that case the position is unchanged.
        ' The index in the BindingSource view is used as the BindingSource position.
        If i < SearchEndNo Then    '合致キーがあればカレント位置セット
            RgMsMakerBindingSource.Position = i
        End If

        MakerSysNoTextBox.Focus()   'キー項目にフォーカス
    End Sub
    Private Sub SubMasterCopy(ByRef tblname As String)
        ' Copies only when the SecondDB_Use setting is on; the copy result is not checked.
        If My.Settings.SecondDB_Use Then
            Dim CtrlDataMoved = New Cl_MasterTblCopy         'マスターデータコピーオブジェクトを作成
            Dim CtrlDataMovedResult As Boolean = CtrlDataMoved.FcMasterTblCopy(tblname)   'マスターデータコピーメソッド呼び出し
        End If
    End Sub

    ''' <summary>
    ''' Refills the table from the database, replacing what the grid shows; on failure it writes the
    ''' event log with level 1, shows the error and returns 0.
    ''' </summary>
    Function FcDataload() As Integer
        'メーカーマスターデータテーブルへのロードを行う
        'Return 1:成功 0:失敗
        Try
            Me.RgMsMakerTableAdapter.Fill(Me.RgCtrlDBDataSet.RgMsMaker)
            Return 1
        Catch ex As Exception
            Dim RgEvlog = New Cl_EventLog       'イベントログオブジェクトを作成
            Dim RgEvlogResult As Boolean = RgEvlog.EventLogWrite("RgMsMaker の読み込みに失敗しました。", 1)
            MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' 1 means rows were written, 0 means Update found nothing to write, and -1 means an exception
    ''' such as a concurrency conflict, which the callers report as changed or deleted on another
    ''' terminal.
    ''' </summary>
    Function FcDataSave() As Integer
        'メーカーマスターテーブルデータ更新処理
        '返り値:1:成功 0:更新なし -1:失敗
        Dim UpdateCnt As Integer
        Try
            UpdateCnt = Me.RgMsMakerTableAdapter.Update(Me.RgCtrlDBDataSet.RgMsMaker)    'データセットを更新
            If UpdateCnt > 0 Then
                Return 1
            Else
                Return 0
            End If
        Catch ex As Exception
            Dim RgEvlog = New Cl_EventLog       'イベントログオブジェクトを作成
            Dim RgEvlogResult As Boolean = RgEvlog.EventLogWrite("RgMsMaker の更新に失敗しました。", 1)
            MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return -1
        End Try
    End Function
    Function FcInputErrorChk() As Integer
        '入力項目エラーチェック
        '返り値:1:成功 0:エラーあり
        If String.IsNullOrWhiteSpace(MakerSysNoTextBox.Text) Then
            SubChuMsg("メーカー管理IDは空欄にすることはできません。")
            MakerSysNoTextBox.Focus()
            Return 0
        End If
        Return 1
    End Function
    Function FcTantoInput() As String
        '操作入力を入力する関数

        '操作入力を入力するInputboxを表示
        Dim Input As String
        Dim InputString As String

        ' The IME change stays on the active control after this call returns.
        Me.ActiveControl.ImeMode = ImeMode.Off

        ' InputBox returns an empty string on Cancel, so Cancel and a blank answer both give
        ' String.Empty.
        Input = InputBox("操作した担当者のイニシャルを入力してください。" & vbCrLf & vbCrLf & "空欄またはキャンセルの場合、処理を中止します。", "操作担当記録")
        If Not String.IsNullOrWhiteSpace(Input) Then
            '入力文字数制限
            If Input.Length > 10 Then
                InputString = Input.Substring(0, 10)
            Else
                InputString = Input
            End If

            Return InputString
        End If
        '未入力またはキャンセルボタンによる終了の場合
        Return String.Empty
    End Function

    Private Sub MakerSysNoTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MakerSysNoTextBox.KeyPress
        ' Allows digits, ASCII letters of either case and Backspace; any other typed character is
        ' swallowed.
        If (((e.KeyChar < "0"c Or e.KeyChar > "9"c) And Not e.KeyChar = vbBack) And
            (e.KeyChar < "A"c Or e.KeyChar > "Z"c) And
            (e.KeyChar < "a"c Or e.KeyChar > "z"c)) Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Leaving the key box either jumps to the row with that key or turns an unedited row into a
    ''' new record with that key.
    ''' </summary>
    Private Sub MakerSysNoTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MakerSysNoTextBox.Leave
        Dim SearchKey As String
        Dim SearchEndNo As Integer
        Dim i As Integer
        Dim row As DataRowView
        If String.IsNullOrWhiteSpace(MakerSysNoTextBox.Text) Then
            Exit Sub
        End If

        '使用者がテキストボックスに入力した値を大文字に変更する
        MakerSysNoTextBox.Text = MakerSysNoTextBox.Text.ToUpper()
        SearchKey = MakerSysNoTextBox.Text

        ' Searches DataTable rows in table order, and the matching index is used directly as the
        ' binding position.
        SearchEndNo = Me.RgCtrlDBDataSet.RgMsMaker.Rows.Count
        For i = 0 To SearchEndNo - 1
            If Me.RgCtrlDBDataSet.RgMsMaker(i).MakerSysNo = MakerSysNoTextBox.Text.Trim Then
                Exit For
            End If
        Next
        If i < SearchEndNo Then    '合致キーがあればカレント位置セット
            ' CancelEdit drops the typed key from the current row before moving, so the old record
            ' is not renamed.
            RgMsMakerBindingSource.CancelEdit()
            RgMsMakerBindingSource.Position = i
        Else
            row = RgMsMakerBindingSource.Current
            ' Only an Unchanged row is converted; for an edited or new row the typed key simply
            ' stays as an edit.
            If Not (row Is Nothing) AndAlso (row.Row.RowState = DataRowState.Unchanged) Then
                '未変更状態ならば新規追加状態に移行させ、キー項目にキーデータ内容を設定する
                RgMsMakerBindingSource.CancelEdit()
                ' BtAdd resets the key box to the new row's empty value, so the typed key is
                ' written back afterwards.
                BtAdd_Click(Me, e)
                MakerSysNoTextBox.Text = SearchKey
                MakerNoTextBox.Focus()
            End If
        End If
    End Sub

    Private Sub MakerNoTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MakerNoTextBox.KeyPress
        ' Only digits and Backspace are accepted.
        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And
            Not (e.KeyChar = vbBack) Then
            e.Handled = True
        End If
    End Sub

    Private Sub BtSelCancel_Click(sender As Object, e As System.EventArgs) Handles BtSelCancel.Click
        Try
            ' Refills all rows; errors are only shown, not written to the event log.
            Me.RgMsMakerTableAdapter.Fill(Me.RgCtrlDBDataSet.RgMsMaker)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub BtSelect_Click(sender As Object, e As System.EventArgs) Handles BtSelect.Click
        Try
            ' Refills the table through the adapter's FillByMakerNo query, replacing the current
            ' rows.
            Me.RgMsMakerTableAdapter.FillByMakerNo(Me.RgCtrlDBDataSet.RgMsMaker)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
End Class

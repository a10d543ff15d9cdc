Imports System.Text.RegularExpressions

Public Class FmRgMsSysCod

    ''' <summary>
    ''' Used as the table key both in the log entries and in the master copy on close.
    ''' </summary>
    Const TableName As String = "RgMsSysCod"

    '前処理
    Private Sub FmRgMsDealer_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        '最初に種別マスターのデータを格納する
        RgMsSysShuTableAdapter.Fill(RgCtrlDBDataSet.RgMsSysShu)

        'このままでは最後の行を見ているので一行目を選択
        RgMsSysCodBindingSource.MoveFirst()

        '事前に現在選択されている列の一行目データを取得
        Dim drv1 As DataRowView = CType(RgMsSysShuBindingSource.Current, DataRowView)

        ' Requires at least one category row. The codes of the first category are loaded first.
        FcDataload(drv1.Item(0).ToString)

        'データが0件の場合、削除ボタンを使用不可にする
        If RgMsSysCodBindingSource.Count = 0 Then

            BtDelete.Enabled = False

        End If

    End Sub

    '終了時
    Private Sub FmMsSysCod_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        '子フォーム終了前戻し値
        SubMasterCopy(TableName)

    End Sub

    '全フォーム
    Private Sub FmRgMsSysCod_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        'ﾒｯｾｰｼﾞ初期化
        SubMsgClr()

        '終了　ESC
        If e.KeyCode = Keys.Escape Then

            BtModRi_Click(Me, e)

            'ファイル出力　F1
        ElseIf e.KeyCode = Keys.F1 Then

            BtLst_Click(Me, e)

            '新規追加　F5
        ElseIf e.KeyCode = Keys.F5 Then

            BtAdd_Click(Me, e)

            '削除　F9
        ElseIf e.KeyCode = Keys.F9 Then

            'データが0件および新規入力レコード編集中の場合、削除ボタンを使用不可にする
            If BtDelete.Enabled = True Then

                ' The handler is called directly, so the Enabled check is the only guard for F9.
                BtDelete_Click(Me, e)

            End If


            '更新
        ElseIf e.KeyCode = Keys.F12 Then

            BtSave_Click(Me, e)

        ElseIf e.KeyCode = Keys.Enter Then

            Try
                ' Enter moves focus only in fields whose IME is off or not controlled, so Enter
                ' that commits a Japanese conversion stays in the field. The empty catch covers
                ' the case where no control is active.
                If (ActiveControl.ImeMode = ImeMode.Off Or ActiveControl.ImeMode = ImeMode.NoControl) Then

                    ProcessTabKey(Not e.Shift)

                End If
            Catch ex As Exception

            End Try

        ElseIf e.KeyCode = Keys.Down Then

            ProcessTabKey(Not e.Shift)

        ElseIf e.KeyCode = Keys.Up Then

            ProcessTabKey(e.Shift)

        ElseIf e.KeyCode = Keys.Delete Then

            If TypeOf ActiveControl Is TextBox Then
                If Not DirectCast(ActiveControl, TextBox).ReadOnly Then ActiveControl.Text = String.Empty
            End If

        ElseIf e.KeyCode = Keys.[End] Then

            If TypeOf ActiveControl Is TextBox Then
                If Not DirectCast(ActiveControl, TextBox).ReadOnly Then ActiveControl.Text = String.Empty
            End If
        End If

        ' Marks every key as handled, including keys that match no branch.
        e.Handled = True

    End Sub

#Region "Button"

    Private Sub BtModRi_Click(sender As System.Object, e As System.EventArgs) Handles BtModRi.Click

        Me.Close()

    End Sub

    Private Sub BtLst_Click(sender As System.Object, e As System.EventArgs) Handles BtLst.Click

        MessageBox.Show("ファイル出力は扱えません。", "機能制限")


    End Sub

    '新規追加
    Private Sub BtAdd_Click(sender As System.Object, e As System.EventArgs) Handles BtAdd.Click

        'ﾒｯｾｰｼﾞ初期化
        SubMsgClr()
        Dim dvwAdded As DataRowView

        dvwAdded = CType(RgMsSysCodBindingSource.Current, DataRowView)
        If Not dvwAdded Is Nothing Then
            ' A row from AddNew stays Detached until EndEdit, which blocks a second add while one
            ' is being entered.
            If dvwAdded.Row.RowState = DataRowState.Detached Then
                SubChuMsg("新規追加レコード編集中は追加できません。")
                Exit Sub
            End If
        End If

        Try
            RgMsSysCodBindingSource.AddNew()
        Catch ex As Exception
            MessageBox.Show(ex.Message(), "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        Dim drv1 As DataRowView = CType(RgMsSysShuBindingSource.Current, DataRowView)

        ' The category code comes from the first column of the row selected in the category grid.
        SysShuCodTextBox.Text = drv1.Item(0).ToString
        dvwAdded = CType(RgMsSysCodBindingSource.Current, DataRowView)
        dvwAdded.Item("SysShuCod") = drv1.Item(0).ToString

        '初期データ挿入
        dvwAdded.Item("KanRiDat1") = String.Empty
        ' Empty strings are set so the new row holds no DBNull in these fields.
        dvwAdded.Item("KanRiDat2") = String.Empty
        dvwAdded.Item("Rsv1") = String.Empty
        dvwAdded.Item("Rsv2") = String.Empty
        dvwAdded.Item("Rsv3") = String.Empty
        dvwAdded.Item("AddM") = String.Empty
        dvwAdded.Item("UpM") = String.Empty
        ' Enabled so that an unsaved new row can be discarded.
        BtDelete.Enabled = True
        SysKanCodTextBox.Focus()

    End Sub

    '削除
    Private Sub BtDelete_Click(sender As System.Object, e As System.EventArgs) Handles BtDelete.Click

        'ﾒｯｾｰｼﾞ初期化
        SubMsgClr()

        Dim dvwDel As DataRowView = CType(RgMsSysCodBindingSource.Current, DataRowView)
        If dvwDel Is Nothing Then Exit Sub

        Dim Tntno As String
        Dim msgbox As DialogResult
        ' Item(1) and Item(2) are column positions, so the message and the log follow the table's
        ' column order.
        Dim msg As String = "次のレコードを削除します。よろしいですか?" & vbCrLf & dvwDel.Item(1).ToString & vbCrLf & dvwDel.Item(2).ToString & vbCrLf
        Dim log As String = "RgMsSysCod- 1:" & dvwDel.Item(1).ToString & "  2:" & dvwDel.Item(2).ToString & " >>削除 担当:"

        msgbox = MessageBox.Show(msg, "削除確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If msgbox = DialogResult.Yes Then

            '削除時、新規追加データでの削除をキャッチしなくてはならない場合
            If dvwDel.Row.RowState <> DataRowState.Detached Then
                Tntno = FcTantoInput()
                'もし担当者記入がなければ削除を中止
                If String.IsNullOrWhiteSpace(Tntno) Then Exit Sub

                log = log & Tntno
            End If

            ' An attached row becomes Deleted here. A row that is Added but not yet saved becomes
            ' Detached, so the check below skips the save and the log for it.
            RgMsSysCodBindingSource.RemoveCurrent()

            '削除時、新規追加データでの削除にはデータベース側への操作も含めない
            If dvwDel.Row.RowState <> DataRowState.Detached Then

                Me.Validate()

                Try
                    RgMsSysCodBindingSource.EndEdit()
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End Try

                Dim SaveCnt As Integer = FcDataSave()

                ' The log is written only when the save reports 1.
                If SaveCnt = 1 Then

                    SubShoMsg("削除しました。")
                    Dim RgLog As Cl_RgDalog
                    RgLog = New Cl_RgDalog
                    ' "009" marks a delete in the log. The save uses "001" for add and "002" for
                    ' update.
                    Dim LogAdd As Boolean = RgLog.DaLogAdd(TableName, "009", log)

                ElseIf SaveCnt = -1 Then

                    SubChuMsg("削除に失敗しました。(レコードは別の端末で削除されたか、更新されています)")
                    If dvwDel.Row.RowState = DataRowState.Deleted Then dvwDel.Row.RejectChanges()

                End If

            End If

        End If

    End Sub

    Private Sub BtSave_Click(sender As System.Object, e As System.EventArgs) Handles BtSave.Click

        'ﾒｯｾｰｼﾞ初期化
        SubMsgClr()

        ' Kept before the save because the reload below replaces the rows, and the code is needed
        ' to select the same record again.
        Dim InputBuffer As String = SysKanCodTextBox.Text

        '入力エラーチェックメソッドコール
        If (FcInputErrorChk() = 0) Then
            Exit Sub
        End If

        Dim dvw As DataRowView

        Me.Validate()

        Try
            RgMsSysCodBindingSource.EndEdit()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        dvw = CType(RgMsSysCodBindingSource.Current, DataRowView)
        If dvw Is Nothing Then
            SubChuMsg("新規追加ボタンを押してから新規レコードを入力してください。")
            Exit Sub
        End If
        ' Rows left behind keep no unsaved writes and no unsaved new rows (Mono writes every control it
        ' validates and raises no RowValidating), so F12 saves this row alone and the log holds its values.
        For Each r As DataRow In RgCtrlDBDataSet.RgMsSysCod.Select("", "", DataViewRowState.ModifiedCurrent Or DataViewRowState.Added)
            If r IsNot dvw.Row Then r.RejectChanges()
        Next

        'ログのデータ
        Dim log As String = "RgMsSysCod- 1:" & dvw.Item(1).ToString & "  2:" & dvw.Item(2).ToString & " >>"
        Dim Kbn As String = String.Empty
        ' A current row that is neither Added nor Modified has nothing to save.
        If dvw.Row.RowState = DataRowState.Added Then
            '新規追加
            Kbn = "001"
            log = log & "追加 担当:"
        ElseIf dvw.Row.RowState = DataRowState.Modified Then
            'データ更新
            Kbn = "002"
            log = log & "更新 担当:"
        Else
            Exit Sub
        End If

        '担当者入力
        Dim TantoNm As String = FcTantoInput()
        If String.IsNullOrWhiteSpace(TantoNm) Then
            Exit Sub
        End If
        ' Both UpM and AddM get the same initials, on updates as well as on adds.
        dvw.Item("UpM") = TantoNm
        dvw.Item("AddM") = TantoNm
        log = log & TantoNm


        ' Nothing comes back when no row is Added or Modified, and then the method returns without
        ' saving, after the initials were already asked for.
        Dim dt As DataTable = RgCtrlDBDataSet.RgMsSysCod.GetChanges(DataRowState.Added Or DataRowState.Modified)

        If dt Is Nothing Then
            Exit Sub
        End If

        Dim i As Integer
        If dt.Rows.Count > 0 Then
            log = log & " |"
            ' Appends every column except the last four, from the first changed row only. With 12
            ' columns, indexes 0 to 7 are written, each trimmed and followed by "~".
            For i = 0 To dt.Columns.Count - 5
                log = log & dt.Rows(0).Item(i).ToString.Trim & "~"
            Next
        End If

        Dim SaveCnt As Integer = FcDataSave()

        If SaveCnt = 1 Then

            SubShoMsg("データを保存しました。")
            Dim RgLog As Cl_RgDalog
            RgLog = New Cl_RgDalog
            Dim LogAdd As Boolean = RgLog.DaLogAdd(TableName, Kbn, log)

        ElseIf SaveCnt = -1 Then

            SubChuMsg("データの保存に失敗しました。(レコードは別の端末で更新されたか、削除されています)")

        End If

        '更新したレコードを再表示
        FcDataload(SysShuCodTextBox.Text)

        SubItemSelect(InputBuffer)

    End Sub

#End Region

#Region "Sub"

    'メッセージクリア
    Private Sub SubMsgClr()
        LbShoMsg.Text = String.Empty
        LbShoMsg.Enabled = False
        LbShoMsg.Visible = False
        LbChuMsg.Text = String.Empty
        LbChuMsg.Enabled = False
        LbChuMsg.Visible = False
    End Sub

    'メッセージ設定
    Private Sub SubShoMsg(ByVal Msg As String)
        LbShoMsg.Text = Msg
        LbShoMsg.Enabled = True
        LbShoMsg.Visible = True
    End Sub

    'メッセージ設定
    Private Sub SubChuMsg(ByVal Msg As String)
        LbChuMsg.Text = Msg
        LbChuMsg.Enabled = True
        LbChuMsg.Visible = True
    End Sub

    Private Sub MsSysCodDataGridView_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles RgMsSysCodDataGridView.CellClick
        'ﾒｯｾｰｼﾞ初期化
        SubMsgClr()
    End Sub

    '表示エラーハンドリング
    Private Sub MsSysCodDataGridView_DataError(sender As System.Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles RgMsSysCodDataGridView.DataError

        MessageBox.Show(e.Exception.Message)

    End Sub

    '編集終了時の確認
    Private Sub MsSysCodDataGridView_RowValidating(sender As System.Object, e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles RgMsSysCodDataGridView.RowValidating

        Dim dvw As DataRowView = CType(RgMsSysCodBindingSource.Current, DataRowView)

        Dim log As String
        Dim msg As String
        Dim msgbox As DialogResult

        'アップデートをかける前にコマンドにフォーカスが移動し
        '編集した後に別のレコードがロックされるのを回避する

        '新規追加入力中かどうか確認する
        If Not dvw Is Nothing AndAlso dvw.Row.RowState = DataRowState.Detached Then
            '新規追加入力中の場合

            If Not String.IsNullOrWhiteSpace(SysKanCodTextBox.Text) Then
                MessageBox.Show("データを保存してください。", _
                    "注意", MessageBoxButtons.OK, _
                    MessageBoxIcon.Warning)
                Exit Sub
            End If
        Else

            If dvw Is Nothing Then Exit Sub
            'アップデート前での選択レコードをバックアップする
            Dim Select1 As String = dvw.Item(1).ToString

            '新規追加入力中で無い場合
            If String.IsNullOrWhiteSpace(SysKanCodTextBox.Text) _
                And Not String.IsNullOrWhiteSpace(AddDateTextBox.Text) Then
                '空欄かどうかの判定

                MessageBox.Show("システム管理コードは空欄にすることはできません。", _
                "注意", MessageBoxButtons.OK, MessageBoxIcon.Warning)

                '再表示
                FcDataload(SysShuCodTextBox.Text)

                '元の選択位置に移動
                SubItemSelect(Select1)
                Exit Sub
            End If

            '編集前データの場合

            Me.Validate()

            Try
                RgMsSysCodBindingSource.EndEdit()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try

            '編集レコードであるかの確認
            If dvw.Row.RowState = DataRowState.Modified Then
                '編集されている場合

                msg = "編集後、データ保存されていません。更新しますか?"
                ' After EndEdit the row is Modified only if a bound value changed. Answering No
                ' reloads the category and drops the edit.
                msgbox = MessageBox.Show(msg, "更新確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                ' The log text is built before the answer but is written only when the save
                ' returns 1.
                log = "RgMsSysCod- 1:" & dvw.Item(1).ToString & "  2:" & dvw.Item(2).ToString & " >>更新 担当:"

                If msgbox = DialogResult.Yes Then
                    'データを更新する場合

                    '担当者入力
                    Dim TantoNm As String = FcTantoInput()
                    If String.IsNullOrWhiteSpace(TantoNm) Then
                        Exit Sub
                    End If
                    dvw.Item("UpM") = TantoNm
                    dvw.Item("AddM") = TantoNm
                    log = log & TantoNm

                    Dim SaveCnt As Integer = FcDataSave()

                    If SaveCnt = 1 Then

                        SubShoMsg("更新しました。")
                        Dim RgLog As Cl_RgDalog
                        RgLog = New Cl_RgDalog
                        Dim LogAdd As Boolean = RgLog.DaLogAdd(TableName, "002", log)

                    ElseIf SaveCnt = -1 Then

                        SubChuMsg("更新に失敗しました。(レコードは別の端末で更新されたか、削除されています)")

                    End If

                Else
                    'データを更新しない場合

                    '一度再表示
                    FcDataload(SysShuCodTextBox.Text)

                    '元の選択位置に移動
                    SubItemSelect(Select1)

                End If
            End If
        End If

    End Sub

    '選択位置の指定
    Private Sub SubItemSelect(ByVal SelectKey As String)

        Dim cnt As Integer
        Dim i As Integer

        cnt = RgMsSysCodBindingSource.Count

        For i = 0 To cnt - 1
            '対象レコードの抽出

            If CType(RgMsSysCodBindingSource(i), DataRowView)("SysKanCod").ToString = SelectKey Then '==SelectKeyの場合

                Exit For

            End If

        Next

        ' When no match is found, the For loop leaves i equal to cnt. Position is the index in the
        ' BindingSource view.
        If i < cnt Then '対象レコードが発見された場合可視部に表示・選択する

            RgMsSysCodBindingSource.Position = i

        End If

        SysKanCodTextBox.Focus()

    End Sub


    Private Sub SubMasterCopy(ByRef tblname As String)

        ' Copies the master table to the second database only when this setting is on.
        If My.Settings.SecondDB_Use = True Then

            Dim MsTblCo As Cl_MasterTblCopy

            MsTblCo = New Cl_MasterTblCopy

            Dim copy As Boolean = MsTblCo.FcMasterTblCopy(tblname)

        End If

    End Sub

#End Region

#Region "Function"

    'データ読込
    Public Function FcDataload(ByVal key As String) As Integer

        Try
            ' ClearBeforeFill is True, so this replaces every loaded row of the table and drops
            ' unsaved edits.
            RgMsSysCodTableAdapter.FillBySysShuCod(Me.RgCtrlDBDataSet.RgMsSysCod, key)
            Return 1
        Catch ex As Exception
            Dim RgEvntLog As Cl_EventLog
            Dim EvntLogWrite As Boolean

            RgEvntLog = New Cl_EventLog
            EvntLogWrite = RgEvntLog.EventLogWrite("RgMsSysCod の読み込みに失敗しました。", 1)
            MessageBox.Show(ex.Message(), "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return 0
        End Try

    End Function


    'データ保存
    Public Function FcDataSave() As Integer

        Try
            ' Update returns the number of rows written. Any positive count becomes 1, nothing to
            ' write becomes 0, and an exception, including a concurrency failure, becomes -1.
            ' Callers show no message for 0.
            Dim dbcnt As Integer = RgMsSysCodTableAdapter.Update(Me.RgCtrlDBDataSet.RgMsSysCod)

            If dbcnt > 0 Then
                Return 1
            Else
                Return 0
            End If

        Catch ex As Exception

            Dim RgEvntLog As Cl_EventLog
            Dim EvntLogWrite As Boolean

            RgEvntLog = New Cl_EventLog
            EvntLogWrite = RgEvntLog.EventLogWrite("RgMsSysCod の更新に失敗しました。", 1)
            MessageBox.Show(ex.Message(), "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return -1
        End Try

        'データベースのロックがかかっていた場合でもすでに別システムによりその行が
        '削除されている場合があるため、必ずしもエラーではない
        '（SQLのロックについてはランク設定レコードにおいて起きに難いうえ結果的に失敗するためエラー取得しない）

    End Function

    '入力エラーチェック
    Public Function FcInputErrorChk() As Integer

        If String.IsNullOrWhiteSpace(SysKanCodTextBox.Text) Then

            SubChuMsg("システム管理コードは空欄にすることはできません。")
            SysKanCodTextBox.Focus()
            Return 0
        End If

        Return 1

        'データベースエラーが発生すればエラーとなるため不要

    End Function


    'スタッフ入力
    Public Function FcTantoInput() As String

        '半角英数入力モード
        ActiveControl.ImeMode = Windows.Forms.ImeMode.Off

        Dim buffer As String = InputBox("操作した担当者のイニシャルを入力してください。" & vbCrLf & vbCrLf _
               & "空欄またはキャンセルの場合、処理を中止します。", _
               "操作担当記録", String.Empty)

        If Not String.IsNullOrWhiteSpace(buffer) Then

            ' Initials longer than 10 characters are cut, for example "ABCDEFGHIJKL" becomes
            ' "ABCDEFGHIJ". Blank or cancelled input returns an empty string, which every caller
            ' treats as abort.
            Return buffer.Substring(0, Math.Min(10, buffer.Length))

        Else

            Return String.Empty

        End If

    End Function


    'システム管理コードタイプチェック
    Private Sub SysKanCodTextBox_Leave(sender As Object, e As System.EventArgs) Handles SysKanCodTextBox.Leave

        If String.IsNullOrWhiteSpace(SysKanCodTextBox.Text) Then
            '空欄の場合は処理をさせない
            Exit Sub
        End If

        ' Lowercase letters, full-width characters and symbols fail. Blank input never reaches
        ' this check.
        If Not Regex.IsMatch(SysKanCodTextBox.Text, "^[A-Z0-9]+$", _
                         RegexOptions.ECMAScript) Then

            SubChuMsg("システム管理コードは半角の英字大文字[A-Z]と数字[0-9]しか利用できません。")

            '再度入力待ち表示
            SysKanCodTextBox.Focus()

            Exit Sub

        End If

        '今のコードを保持する
        Dim InputBuffer As String

        InputBuffer = SysKanCodTextBox.Text

        '同じ管理コードがあった場合にそこに変更する

        Dim cnt As Integer
        Dim i As Integer

        cnt = Me.RgCtrlDBDataSet.RgMsSysCod.Rows.Count

        For i = 0 To cnt - 1
            '対象レコードの抽出

            If RgCtrlDBDataSet.RgMsSysCod(i).SysKanCod = SysKanCodTextBox.Text Then '==SysKanCodTextBox.Textの場合

                Exit For

            End If

        Next

        ' The code already exists in the loaded category, so pending edits are cancelled and the
        ' existing row is selected instead of creating a duplicate.
        If i < cnt Then '対象レコードが発見された場合可視部に表示・選択する

            'ついでに編集してしまったレコードを取り消し
            RgMsSysCodBindingSource.CancelEdit()
            RgMsSysCodBindingSource.Position = i


        Else '対象レコードが発見できてない場合

            Dim drv1 As DataRowView = CType(RgMsSysCodBindingSource.Current, DataRowView)
            If Not drv1 Is Nothing Then
                ' The typed code turns into a new record only when the current row is Unchanged.
                ' CancelEdit restores the old row before BtAdd_Click creates the new one. Modified
                ' or new rows are left as they are.
                If drv1.Row.RowState = DataRowState.Unchanged Then '新規入力でない場合

                    '新規追加ボタンをクリック
                    RgMsSysCodBindingSource.CancelEdit()
                    BtAdd_Click(Me, e)
                    '追加ボタンで行う前データの継承(システム管理コード)
                    SysKanCodTextBox.Text = InputBuffer
                    '次入力への移行
                    KanRiDat1TextBox.Focus()

                End If
            End If
        End If


    End Sub


    ''' <summary>
    ''' Click fires even when the selection does not change, and each click reloads the codes. The
    ''' category text box is set so that later reloads use this category.
    ''' </summary>
    Private Sub DataGridView1_Click(sender As System.Object, e As System.EventArgs) Handles RgMsSysShuDataGridView.Click

        SubMsgClr()

        '管理コード再取得
        Dim drv1 As DataRowView = CType(RgMsSysShuBindingSource.Current, DataRowView)

        FcDataload(drv1.Item(0).ToString)

        SysShuCodTextBox.Text = drv1.Item(0).ToString

    End Sub

#End Region

End Class

' Code-behind for a reagent master maintenance form, with the keyboard shortcuts, add, delete,
' save and grid handlers that edit the RgMsMaster table through RgMsMasterBindingSource. Add,
' delete, save and grid row change all follow the same path: push the box values into the current
' DataRowView, commit with EndEdit, ask for a staff code, call FcDataSave, write an operation log
' entry, then reload the table and reselect the row by its RgSysNo. The visibility of LbSelectDsp
' records which loader filled the grid, so a save reloads with the same filter. Messages at the
' bottom are cleared by SubMsgClr before each action, and success and failure text go to separate
' labels.
Imports RgCtrl.Cl_Validation
Imports RgCtrl.Cl_SysInfo
Imports RgCtrl.Cl_Tanto
Imports RgCtrl.Cl_EventLog
Imports RgCtrl.Cl_ComboItem
Imports RgCtrl.Cl_PrgInfo

Partial Public Class FmRgMsMaster
    Inherits System.Windows.Forms.Form

#Region "FmRgMsMaster_KeyUp - キーアップイベント(ファンクションキーの読み込み)"
    ''' <summary>
    ''' Maps function and navigation keys to the form's buttons and to focus movement, and marks
    ''' every key as handled, including keys that no Case matches.
    ''' </summary>
    Private Sub FmRgMsMaster_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        ' Escape closes through BtModRi_Click, F1, F5 and F12 call their buttons directly, and F9
        ' runs only while BtDelete is enabled, so the key cannot bypass the button state.
        Select Case e.KeyCode
            Case Keys.Escape
                '終了処理 ≪Esc≫

                Me.BtModRi_Click(Me, e)

            Case Keys.F1
                'リスト出力 ≪F1≫

                Me.BtLst_Click(Me, e)

            Case Keys.F5
                '新規追加 ≪F5≫
                Me.BtAdd_Click(Me, e)

            Case Keys.F9
                '削除 ≪F9≫
                If Me.BtDelete.Enabled = True Then
                    Me.BtDelete_Click(Me, e)
                End If

            Case Keys.F12
                '登録 ≪F12≫

                Me.BtSave_Click(Me, e)

            ' Enter moves focus only in boxes whose IME mode is Off or NoControl; in boxes with an
            ' active input method, Enter is left to the IME. Any exception, such as when there is
            ' no active control, is ignored.
            Case Keys.Enter

                Try
                    If Me.ActiveControl.ImeMode = Windows.Forms.ImeMode.Off Or _
                        Me.ActiveControl.ImeMode = Windows.Forms.ImeMode.NoControl Then

                        Me.ProcessTabKey(Not e.Shift)
                    End If
                Catch ex As Exception
                End Try


            ' Down moves focus forward, or backward with Shift. Up does the reverse, so Shift+Up
            ' moves forward.
            Case Keys.Down
                ' ↓
                Me.ProcessTabKey(Not e.Shift)

            Case Keys.Up
                ' ↑
                Me.ProcessTabKey(e.Shift)

            ' Delete and End both clear the whole text of a writable TextBox rather than acting on
            ' the caret position. Read-only boxes are left as they are.
            Case Keys.Delete
                'Delete

                If TypeOf Me.ActiveControl Is TextBox Then
                    If Not CType(Me.ActiveControl, TextBox).ReadOnly Then
                        '読み取り専用ではない場合
                        ' Text プロパティに空の文字列("")を設定します
                        Me.ActiveControl.Text = String.Empty
                    End If
                End If

            Case Keys.End
                ' End

                If TypeOf Me.ActiveControl Is TextBox Then
                    If Not CType(Me.ActiveControl, TextBox).ReadOnly Then
                        '読み取り専用ではない場合
                        ' Text プロパティに空の文字列("")を設定します
                        Me.ActiveControl.Text = String.Empty
                    End If
                End If

        End Select

        e.Handled = True

    End Sub
#End Region

#Region "BtModRi_Click - 終了処理"
    Private Sub BtModRi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtModRi.Click

        '終了時処理
        Me.Close()

    End Sub
#End Region

#Region "BtLst_Click - リスト出力"
    ''' <summary>
    ''' The list output key and button only show a notice that file output is not available.
    ''' </summary>
    Private Sub BtLst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtLst.Click

        MessageBox.Show("ファイル出力は扱えません。", "機能制限")

    End Sub
#End Region

#Region "BtAdd_Click - 新規追加処理"
    ''' <summary>
    ''' Starts a new record with fixed default values and moves the form onto it. The drv checks
    ''' below keep at most one unsaved new row at a time.
    ''' </summary>
    Private Sub BtAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtAdd.Click

        Dim drv As DataRowView

        'メッセージクリア
        Call SubMsgClr()

        '新規行追加時に、編集中新規レコードがある場合は、新規追加はできないようにする。
        drv = CType(Me.RgMsMasterBindingSource.Current, DataRowView)
        ' A row made by AddNew stays Detached until EndEdit adds it to the table, so a Detached
        ' current row means a new record is still being edited.
        If Not (drv Is Nothing) Then
            If drv.Row.RowState = DataRowState.Detached Then
                Call SubChuMsg("新規追加レコード編集中は追加できません。")
                Exit Sub
            End If
        End If

        Try
            drv = CType(Me.RgMsMasterBindingSource.AddNew(), DataRowView)
            ' Rows left behind keep no unsaved writes (Mono writes every control it validates and raises
            ' no RowValidating), so F12 saves the new row alone.
            Me.RgCtrlDBDataSet.RgMsMaster.RejectChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        ' Fixed defaults for every column a new record needs. DelFlg "A" is the value that the
        ' use-stop path in BtDelete_Click replaces with "D".
        drv("Seq") = "0"
        drv("RgID") = "1000"
        drv("RgName") = String.Empty
        drv("RgRya") = String.Empty
        drv("DealerNo") = 0
        drv("MakerSysNo") = "0000000"
        drv("GrpSysNo") = 0
        drv("ItemNo") = String.Empty
        drv("StdVol") = String.Empty
        drv("Price") = 0
        drv("OrderCnt") = 1
        drv("OrderSet") = 0
        drv("BarCodOut") = 0
        drv("BarCodTyp") = 0
        drv("StaSet") = 0
        drv("CodSta") = 3
        drv("CodEnd") = 16
        drv("ExpSta") = 19
        drv("ExpEnd") = 24
        drv("ExpTyp") = 0
        drv("LotSta") = 27
        drv("LotEnd") = 99
        drv("RgCod") = String.Empty
        drv("DeviceFlg") = 0
        drv("DeviceNo") = 0
        drv("KouCod") = 0
        drv("Rsv1") = String.Empty
        drv("Rsv2") = String.Empty
        drv("Rsv3") = String.Empty
        drv("AddM") = String.Empty
        drv("UpM") = String.Empty
        drv("DelFlg") = "A"
        ' Position is set from IndexOf so the boxes and the grid follow the new row and not the
        ' row that was current before.
        Me.RgMsMasterBindingSource.Position = Me.RgMsMasterBindingSource.IndexOf(drv)
        ' The boxes show the new row's defaults (Mono pushes none on a list that was empty).
        For Each b As Binding In Me.RgMsMasterBindingSource.CurrencyManager.Bindings : b.ReadValue() : Next
        ' さらにコントロールの初期値を設定する

        SeqTextBox.Text = "0"
        ' The use count is cleared so that delete and save see no usage history for the new row
        ' and never take the use-stop or move path.
        TxUseCount.Text = String.Empty

        ' Delete is enabled so that F9 can discard the unsaved new row.
        BtDelete.Enabled = True

        RgSysNoTextBox.Focus()

    End Sub
#End Region

#Region "BtDelete_Click - 削除処理の実行"
    ''' <summary>
    ''' Deletes the current record, or marks it as stopped when it has usage history. Holding Shift
    ''' while clicking forces a real delete even when history exists.
    ''' </summary>
    Private Sub BtDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtDelete.Click

        Dim drv As DataRowView
        Dim strMsg As String
        Dim strDaLog As String
        Dim result As DialogResult
        Dim result2 As DialogResult
        Dim drv2 As DataRowView
        Dim str_Tanto As String
        Dim strDaLog2 As String
        Dim str_RgSysNoBuf As String
        Dim i4_Ret As Integer
        Dim ex As Exception
        Dim bl_DaLog As Boolean
        Dim iWkShift As Byte

        'メッセージクリア
        Call SubMsgClr()

        iWkShift = 0

        ' The Shift state is read at the moment of the click, so F9 with Shift held also takes the
        ' real delete path.
        If (Control.ModifierKeys And Keys.Shift) = Keys.Shift Then
            '削除→中止指定に変更
            iWkShift = 1
        End If

        ' With Shift not held, a use count above zero switches to use stop. For example, a count
        ' of 3 gives the stop prompt, while a count of 0 or a blank box goes to the delete prompt.
        ' Cancel at the stop prompt does nothing.
        If iWkShift = 0 AndAlso Not String.IsNullOrWhiteSpace(TxUseCount.Text) AndAlso CInt(TxUseCount.Text) > 0 Then
            '実績アリの場合は、使用中止としています。
            result2 = MessageBox.Show("この試薬は使用履歴があります。削除することが出来ません。" & vbCrLf & "代わりに「使用中止」とします。よろしいですか。", _
                                     "使用中止設定", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)
            If result2 = Windows.Forms.DialogResult.OK Then
                '使用中止処理に入る
                str_RgSysNoBuf = RgSysNoTextBox.Text

                ' Validate and EndEdit commit pending box edits to the row first, so the stop flag
                ' is saved together with them.
                Me.Validate()

                Try
                    Me.RgMsMasterBindingSource.EndEdit()
                Catch e2 As Exception
                    MessageBox.Show(e2.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End Try

                drv2 = CType(Me.RgMsMasterBindingSource.Current, DataRowView)
                strDaLog2 = "RgMsMaster- 0:" & drv2(0).ToString & _
                                          "  1:" & drv2(1).ToString & " >>中止 担当:"

                'スタッフコードを入力
                str_Tanto = FcTantoInput()

                ' A blank staff code cancels the stop before DelFlg is changed.
                If String.IsNullOrWhiteSpace(str_Tanto) Then
                    Exit Sub
                End If

                'Update
                drv2("DelFlg") = "D"
                drv2("UpM") = str_Tanto

                strDaLog2 = strDaLog2 & str_Tanto

                'データ保存
                i4_Ret = FcDataSave()
                ' FcDataSave returns 1 on success and -1 when the row was changed or removed
                ' elsewhere. Only success shows the stop label, locks save and delete, and writes
                ' log code "002".
                If i4_Ret = 1 Then
                    '保存成功.

                    Call SubShoMsg("指定レコードを使用中止としました。")

                    Me.LbDelFlg.Visible = True

                    Me.BtSave.Enabled = False
                    Me.BtDelete.Enabled = False

                    ',ビジネスロジック パラメータ設定 
                    Dim objRgDalog As New Cl_RgDalog

                    'ビジネスロジック処理呼び出し 
                    bl_DaLog = objRgDalog.DaLogAdd(Me.TableName, "002", strDaLog2)

                ElseIf i4_Ret = -1 Then
                    Call SubChuMsg("データの保存に失敗しました。(レコードは別の端末で更新されたか、削除されています)")
                End If

                ' The table is reloaded whatever the save result, and the RgSysNo read before
                ' saving is reselected.
                Call FcDataload()

                Call SubItemSelect(str_RgSysNoBuf)

                Exit Sub
            End If
        Else

            ' The log text is built before RemoveCurrent, while the row's values can still be
            ' read.
            drv = CType(Me.RgMsMasterBindingSource.Current, DataRowView)
            If drv Is Nothing Then Exit Sub
            strMsg = "次のレコードを削除します。よろしいですか?" & vbCrLf & _
                                    drv(0).ToString & " - " & drv(1).ToString & vbCrLf & drv(3).ToString
            strDaLog = "RgMsMaster- 0:" & drv(0).ToString & _
                                      "  1:" & drv(1).ToString & " >>削除 担当:"

            result = MessageBox.Show(strMsg, _
                                     "削除確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            '何が選択されたか調べる
            If result = Windows.Forms.DialogResult.Yes Then

                '「はい」が選択された時
                'PK値(DataKey)を取得
                If drv.Row.RowState <> DataRowState.Detached Then

                    'スタッフコードを入力
                    str_Tanto = FcTantoInput()

                    If String.IsNullOrWhiteSpace(str_Tanto) Then
                        Exit Sub
                    End If

                    strDaLog = strDaLog & str_Tanto
                End If

                '該当レコードを削除
                Me.RgMsMasterBindingSource.RemoveCurrent()

                ' After RemoveCurrent a stored row is Deleted, not Detached, so only stored rows
                ' reach the save. A discarded new row stays Detached and ends here.
                If drv.Row.RowState <> DataRowState.Detached Then

                    Me.Validate()

                    Try
                        Me.RgMsMasterBindingSource.EndEdit()
                    Catch ex2 As Exception
                        MessageBox.Show(ex2.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End Try

                    'データ保存
                    i4_Ret = FcDataSave()
                    ' Success writes log code "009". On -1 the table is reloaded so the grid shows
                    ' the row as it is now stored.
                    If i4_Ret = 1 Then
                        '保存成功.

                        Call SubShoMsg("削除しました。")

                        'ビジネスロジック パラメータ設定 
                        Dim objRgDalog As New Cl_RgDalog

                        'ビジネスロジック処理呼び出し 
                        bl_DaLog = objRgDalog.DaLogAdd(Me.TableName, "009", strDaLog)

                    ElseIf i4_Ret = -1 Then
                        Call SubChuMsg("削除に失敗しました。(レコードは別の端末で削除されたか、更新されています)")
                        Call FcDataload()
                    End If

                End If
            End If
        End If

    End Sub
#End Region

#Region "BtSave_Click - 保存処理の実行"
    ''' <summary>
    ''' Saves the current record as an insert or update, logs it, and when a used reagent's
    ''' identifying fields change, bumps Seq and passes the stored values to RgMasterAdd.
    ''' </summary>
    Private Sub BtSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtSave.Click

        Dim i4_Ret As Integer
        Dim strDaLog As String
        Dim strOpeCode As String
        Dim strRgSysNo As String
        Dim ex As Exception
        Dim dtChg As System.Data.DataTable
        Dim i As Integer
        Dim bl_DaLog As Boolean
        Dim shSeq As Short
        Dim str_Tanto As String
        Dim drv As DataRowView
        Dim drvRec As DataRow
        Dim iIdo As Integer
        Dim str_SelectKey As String
        Dim i4_FrstIdx As Integer

        ' The limit is checked against the number of rows loaded, before any other step.
        If Me.RgCtrlDBDataSet.RgMsMaster.Count > 100 Then
            MessageBox.Show("100件以上の試薬は登録できません。", "機能制限")
            Exit Sub
        End If

        'メッセージクリア
        Call SubMsgClr()

        'RgSysNoの6桁変換
        '0009の場合、000009とする(ゼロフィル)
        If RgSysNoTextBox.Text.Trim.Length < 6 Then
            ' Short keys are left-padded with zeros after trimming. For example, " 9" becomes
            ' "000009", while keys of six or more characters stay unchanged.
            RgSysNoTextBox.Text = RgSysNoTextBox.Text.Trim.PadLeft(6, "0"c)
        End If

        ' The key is kept before validation and the reload so the same record can be reselected at
        ' the end.
        str_SelectKey = RgSysNoTextBox.Text

        '入力チェック
        If FcInputErrorChk() = 0 Then
            Exit Sub
        End If

        ' Each binding writes its control value into the row explicitly, so the row holds what the
        ' boxes show before EndEdit commits it.
        For Each b As Binding In Me.RgMsMasterBindingSource.CurrencyManager.Bindings : b.WriteValue() : Next

        Try
            ' EndEdit also turns a new Detached row into an Added one, which decides the operation
            ' code below.
            Me.RgMsMasterBindingSource.EndEdit()
        Catch ex2 As Exception
            MessageBox.Show(ex2.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        drv = CType(Me.RgMsMasterBindingSource.Current, DataRowView)

        ' With no current row there is nothing to save, so the user is told to press Add first.
        If drv Is Nothing Then

            Call SubChuMsg("新規追加ボタンを押してから新規レコードを入力してください。")
            Exit Sub
        End If
        ' Rows left behind keep no unsaved writes and no unsaved new rows (Mono writes every control it
        ' validates and raises no RowValidating), so F12 saves this row alone and the log holds its values.
        For Each r As DataRow In Me.RgCtrlDBDataSet.RgMsMaster.Select("", "", DataViewRowState.ModifiedCurrent Or DataViewRowState.Added)
            If r IsNot drv.Row Then r.RejectChanges()
        Next

        ' The log text starts with the first two column values and later gets the operation, the
        ' staff code and the row values.
        strDaLog = "RgMsMaster- 0:" & drv(0).ToString & _
                                  "  1:" & drv(1).ToString & " >>"

        iIdo = 0

        ' A use count above zero means usage history exists. dtRec's first row holds the stored
        ' values to compare against.
        If Not String.IsNullOrWhiteSpace(TxUseCount.Text) Then
            If CInt(TxUseCount.Text) > 0 Then
                drvRec = dtRec.Rows(0)
                ' Any difference in dealer, maker, group, item number, standard volume or price
                ' sets the move flag. Values are compared as strings, so 0 and "0" count as equal.
                If Not (drvRec("DealerNo").ToString = drv("DealerNo").ToString And _
                        drvRec("MakerSysNo").ToString = drv("MakerSysNo").ToString And _
                        drvRec("GrpSysNo").ToString = drv("GrpSysNo").ToString And _
                        drvRec("ItemNo").ToString = drv("ItemNo").ToString And _
                        drvRec("StdVol").ToString = drv("StdVol").ToString And _
                        drvRec("Price").ToString = drv("Price").ToString) Then

                    '移動フラグ
                    iIdo = 1

                    ' The new Seq is one more than the stored one. For example, stored Seq 2 gives
                    ' "3". Rsv3 gets the current time as text.
                    drv("Seq") = (CInt(drvRec("Seq")) + 1).ToString

                    drv("Rsv3") = DateTime.Now.ToString("yyyy/MM/dd HH:mm:ss")

                End If
            End If
        End If

        strOpeCode = String.Empty

        ' An Added row logs as insert "001" and a Modified row as update "002". An Unchanged row
        ' leaves the code empty, skips the staff prompt, and then stops at the GetChanges check.
        If drv.Row.RowState = DataRowState.Added Then

            'Insert
            strOpeCode = "001"
            strDaLog = strDaLog & "追加 担当:"
        ElseIf drv.Row.RowState = DataRowState.Modified Then

            'Update
            strOpeCode = "002"
            strDaLog = strDaLog & "更新 担当:"
        End If

        If Not String.IsNullOrWhiteSpace(strOpeCode) Then
            'スタッフコードを入力
            str_Tanto = FcTantoInput()

            If String.IsNullOrWhiteSpace(str_Tanto) Then
                Exit Sub
            End If

            ' The staff code is written to both AddM and UpM, whichever operation it is.
            drv("UpM") = str_Tanto
            drv("AddM") = str_Tanto

            strDaLog = strDaLog & str_Tanto
        End If

        ' 変更のあったデータのみを取得する
        dtChg = Me.RgCtrlDBDataSet.RgMsMaster.GetChanges(DataRowState.Added Or DataRowState.Modified)

        ' 変更データがない場合（dtChgがNothingの場合）は、後処理不要なので処理を終える
        If dtChg Is Nothing Then Exit Sub

        ' Only the first changed row is logged, and the last four columns are left out. For
        ' example, with 40 columns the loop logs indices 0 to 35, each trimmed and followed by
        ' "~".
        If dtChg.Rows.Count > 0 Then
            strDaLog = strDaLog & " |"
            'ログカラム
            For i = 0 To dtChg.Columns.Count - 5
                strDaLog = strDaLog & dtChg.Rows(0).Item(i).ToString.Trim & "~"
            Next
        End If

        ' RgSysNo and Seq are read before the save and the reload, because the reload replaces the
        ' row that drv points to.
        strRgSysNo = drv("RgSysNo").ToString
        shSeq = CShort(drv("Seq"))

        'データ保存
        i4_Ret = FcDataSave()
        If i4_Ret = 1 Then
            '保存成功.
            Call SubShoMsg("データを保存しました。")

            'ビジネスロジック パラメータ設定 
            Dim objRgDalog As New Cl_RgDalog

            'ビジネスロジック処理呼び出し 
            bl_DaLog = objRgDalog.DaLogAdd(Me.TableName, strOpeCode, strDaLog)

        ElseIf i4_Ret = -1 Then
            Call SubChuMsg("データの保存に失敗しました。(レコードは別の端末で更新されたか、削除されています)")
        End If

        ' The stored values from dtRec go to RgMasterAdd only after a successful save of a moved
        ' record.
        If iIdo = 1 AndAlso i4_Ret = 1 Then
            '履歴を生成
            '移動フラグがTrueの時、

            Dim Cls_RgMs As New Cl_RgMs

            iIdo = Cls_RgMs.RgMasterAdd(drvRec("RgSysNo").ToString, CShort(drvRec("Seq")), _
                                        drvRec("RgID"), drvRec("RgName"), drvRec("RgRya"), drvRec("DealerNo"), _
                                 drvRec("MakerSysNo"), drvRec("GrpSysNo"), drvRec("ItemNo"), drvRec("StdVol"), _
                                 drvRec("Price"), drvRec("OrderCnt"), _
                                 drvRec("OrderSet"), drvRec("BarCodOut"), drvRec("BarCodTyp"), drvRec("StaSet"), _
                                 drvRec("CodSta"), drvRec("CodEnd"), drvRec("ExpSta"), drvRec("ExpEnd"), _
                                 drvRec("ExpTyp"), drvRec("LotSta"), drvRec("LotEnd"), drvRec("RgCod"), drvRec("DeviceFlg"), _
                                 drvRec("DeviceNo"), drvRec("KouCod"), drvRec("Rsv1"), drvRec("Rsv2"), drvRec("Rsv3"), _
                                 drvRec("AddDate"), drvRec("AddM"), drvRec("UppDate"), drvRec("UpM"), drvRec("DelFlg"))
        End If

        ' The first visible grid row is remembered before the reload and restored afterwards, so
        ' the grid does not jump back to the top.
        i4_FrstIdx = RgMsMasterDataGridView.FirstDisplayedScrollingRowIndex

        ' A visible filter label means the grid was filled by FcDataload2, so that loader is used
        ' again to keep the same filter.
        If LbSelectDsp.Visible = False Then
            Call FcDataload()
        Else
            Call FcDataload2()
        End If

        Call SubRgUseCntDsp(strRgSysNo, shSeq)

        If i4_FrstIdx > 0 Then
            RgMsMasterDataGridView.FirstDisplayedScrollingRowIndex = i4_FrstIdx
        End If

        Call SubItemSelect(str_SelectKey)

    End Sub
#End Region

#Region "SubMsgClr - 画面下部のメッセージをクリアする"
    ''' <summary>
    ''' Hides and empties both message labels and resets the barcode test boxes to their instruction
    ''' text.
    ''' </summary>
    Private Sub SubMsgClr()

        Me.LbShoMsg.Text = String.Empty
        Me.LbShoMsg.Enabled = False
        Me.LbShoMsg.Visible = False

        Me.LbChuMsg.Text = String.Empty
        Me.LbChuMsg.Enabled = False
        Me.LbChuMsg.Visible = False

        Me.TxReadTest.Text = "商品コード登録用バーコード読込欄" & vbCrLf & "[クリア]ボタンをクリックしてからバーコードを読み込ませてください。"

        Me.TxRgCodTest.Text = String.Empty

        Me.TxExpTest.Text = String.Empty

        Me.TxLotTest.Text = String.Empty

    End Sub
#End Region

#Region "SubShoMsg - 画面下部のメッセージ表示処理(処理成功)"
    ''' <summary>
    ''' Shows a success message. The warning label is not touched, so callers clear with SubMsgClr
    ''' first.
    ''' </summary>
    Private Sub SubShoMsg(ByVal Msg As String)

        LbShoMsg.Text = Msg
        LbShoMsg.Enabled = True
        LbShoMsg.Visible = True


    End Sub
#End Region

#Region "SubChuMsg - 画面下部のメッセージ表示処理(処理失敗)"
    ''' <summary>
    ''' Shows a warning or failure message on its own label, separate from success messages.
    ''' </summary>
    Private Sub SubChuMsg(ByVal Msg As String)

        LbChuMsg.Text = Msg
        LbChuMsg.Enabled = True
        LbChuMsg.Visible = True

    End Sub
#End Region

#Region "RgMsMasterDataGridView_CellClick - グリッド内セルクリックイベント"
    ''' <summary>
    ''' Shows the clicked record's details. A header click has RowIndex -1 and is skipped.
    ''' </summary>
    Private Sub RgMsMasterDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles RgMsMasterDataGridView.CellClick

        'メッセージクリア
        Call SubMsgClr()

        'クリック位置の行インデックス
        If e.RowIndex >= 0 Then

            Call SubRgInfDsp(e.RowIndex)
        End If

    End Sub
#End Region

#Region "RgMsMasterDataGridView_DataError - 例外が発生した場合の処理"
    ''' <summary>
    ''' Handling this event replaces the grid's default error dialog with a plain box showing the
    ''' exception text.
    ''' </summary>
    Private Sub RgMsMasterDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles RgMsMasterDataGridView.DataError

        MessageBox.Show(e.Exception.Message)

    End Sub
#End Region

#Region "RgMsMasterDataGridView_RowValidating - 行のフォーカス喪失前のイベント"
    ''' <summary>行が検証される場合に発生します。</summary>
    Private Sub RgMsMasterDataGridView_RowValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles RgMsMasterDataGridView.RowValidating

        Dim drv As DataRowView
        Dim strMsg As String
        Dim strDaLog As String
        Dim result As DialogResult
        Dim i4_Ret As Integer
        Dim ex As Exception
        Dim strRgSysNoChk As String
        Dim str_SelectKey As String
        Dim drvRec As DataRow
        Dim iIdo As Integer
        Dim shSeq As Short

        ' An unsaved new row with a key entered only gets a warning. A new row with a blank key
        ' passes silently.
        drv = CType(Me.RgMsMasterBindingSource.Current, DataRowView)

        '新規追加の編集中
        If Not (drv Is Nothing) AndAlso drv.Row.RowState = DataRowState.Detached Then
            If Not String.IsNullOrWhiteSpace(RgSysNoTextBox.Text) Then
                MessageBox.Show("データを保存してください。", "注意", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

        Else

            If drv Is Nothing Then Exit Sub
            str_SelectKey = drv(0).ToString

            ' A stored row whose key box was cleared, which is known when AddDate is filled, is
            ' reloaded from the table and reselected by the key read before the edit.
            If String.IsNullOrWhiteSpace(RgSysNoTextBox.Text) And Not String.IsNullOrWhiteSpace(AddDateTextBox.Text) Then
                MessageBox.Show("試薬管理IDは空欄にすることはできません。", "注意", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Call FcDataload()
                Call SubItemSelect(str_SelectKey)
                Exit Sub
            End If

            Me.Validate()

            Try
                Me.RgMsMasterBindingSource.EndEdit()
            Catch ex2 As Exception
                MessageBox.Show(ex2.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try

            '未更新の編集行検出した場合、確認メッセージ表示
            If drv.Row.RowState = DataRowState.Modified Then

                iIdo = 0

                ' The move check matches the one in BtSave_Click, but Seq is bumped before the
                ' prompt and Rsv3 is not stamped.
                If Not String.IsNullOrWhiteSpace(TxUseCount.Text) Then
                    If CInt(TxUseCount.Text) > 0 Then
                        drvRec = dtRec.Rows(0)
                        If Not (drvRec("DealerNo").ToString = drv("DealerNo").ToString And _
                                drvRec("MakerSysNo").ToString = drv("MakerSysNo").ToString And _
                                drvRec("GrpSysNo").ToString = drv("GrpSysNo").ToString And _
                                drvRec("ItemNo").ToString = drv("ItemNo").ToString And _
                                drvRec("StdVol").ToString = drv("StdVol").ToString And _
                                drvRec("Price").ToString = drv("Price").ToString) Then

                            '移動フラグ
                            iIdo = 1

                            drv("Seq") = (CInt(drvRec("Seq")) + 1).ToString

                        End If
                    End If
                End If

                strMsg = "編集後、データ保存されていません。更新しますか?"

                ' The log text is built whether or not the user chooses to save.
                result = MessageBox.Show(strMsg, _
                                         "更新確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                strDaLog = "RgMsMaster- 0:" & drv(0).ToString & _
                                      "  1:" & drv(1).ToString & " >>更新 担当:"

                '何が選択されたか調べる
                If result = Windows.Forms.DialogResult.Yes Then
                    '「はい」が選択された時

                    Dim str_Tanto As String

                    'スタッフコードを入力
                    str_Tanto = FcTantoInput()

                    ' A blank staff code ends the handler without reloading, so the edits stay in
                    ' the row.
                    If String.IsNullOrWhiteSpace(str_Tanto) Then
                        Exit Sub
                    End If

                    drv("UpM") = str_Tanto
                    drv("AddM") = str_Tanto

                    strDaLog = strDaLog & str_Tanto

                    'データ保存
                    i4_Ret = FcDataSave()
                    ' Success writes log code "002". On -1 a warning is shown and the code goes on
                    ' to the reload.
                    If i4_Ret = 1 Then
                        '保存成功.

                        Call SubShoMsg("更新しました。")

                        ',ビジネスロジック パラメータ設定 
                        Dim objRgDalog As New Cl_RgDalog

                        'ビジネスロジック処理呼び出し 
                        Dim bl_DaLog As Boolean = objRgDalog.DaLogAdd(Me.TableName, "002", strDaLog)

                    ElseIf i4_Ret = -1 Then
                        Call SubChuMsg("更新に失敗しました。(レコードは別の端末で更新されたか、削除されています)")
                    End If

                    'マスタ更新をした場合の処理
                    If iIdo = 1 AndAlso i4_Ret = 1 Then

                        Dim Cls_RgMs As New Cl_RgMs
                        Dim str_Rc As String

                        str_Rc = Cls_RgMs.RgMasterAdd(drvRec("RgSysNo").ToString, CShort(drvRec("Seq")), _
                                            drvRec("RgID"), drvRec("RgName"), drvRec("RgRya"), drvRec("DealerNo"), _
                                     drvRec("MakerSysNo"), drvRec("GrpSysNo"), Convert.ToString(drvRec("ItemNo")), Convert.ToString(drvRec("StdVol")), _
                                     CInt(drvRec("Price")), CByte(drvRec("OrderCnt")), _
                                     CByte(drvRec("OrderSet")), CByte(drvRec("BarCodOut")), CByte(drvRec("BarCodTyp")), CByte(drvRec("StaSet")), _
                                     CByte(drvRec("CodSta")), CByte(drvRec("CodEnd")), CByte(drvRec("ExpSta")), CByte(drvRec("ExpEnd")), _
                                     CByte(drvRec("ExpTyp")), CByte(drvRec("LotSta")), CByte(drvRec("LotEnd")), drvRec("RgCod"), CByte(drvRec("DeviceFlg")), _
                                     CInt(drvRec("DeviceNo")), CInt(drvRec("KouCod")), drvRec("Rsv1"), drvRec("Rsv2"), drvRec("Rsv3"), _
                                     CDate(drvRec("AddDate")), drvRec("AddM"), drvRec("UppDate"), drvRec("UpM"), drvRec("DelFlg"))

                    End If

                End If

                ' Yes and No both end with a reload and a reselect by the key read at the start.
                Call FcDataload()

                Call SubItemSelect(str_SelectKey)

            End If

        End If

    End Sub
#End Region

#Region "SubItemSelect - データグリッドの位置補正"
    ''' <summary>
    ''' Moves the binding position to the first table row whose RgSysNo equals the key, then focuses
    ''' the key box.
    ''' </summary>
    Private Sub SubItemSelect(ByVal SelectKey As String)

        Dim i4_Tb1Cnt As Integer
        Dim i As Integer

        i4_Tb1Cnt = Me.RgCtrlDBDataSet.RgMsMaster.Rows.Count

        ' If nothing matches, the loop ends with i equal to the row count. For example, 3 rows and
        ' no match leave i at 3, so the position stays unchanged.
        For i = 0 To i4_Tb1Cnt - 1

            If Me.RgCtrlDBDataSet.RgMsMaster.Item(i).RgSysNo = SelectKey Then
                Exit For
            End If
        Next

        If i < i4_Tb1Cnt Then
            '該当するレコードが見つかった場合
            RgMsMasterBindingSource.Position = i
        End If

        RgSysNoTextBox.Focus()

    End Sub
#End Region

#Region "SubMasterCopy - 別DBにコピーする処理"
    ''' <summary>
    ''' Copies a master table to a second database only when the SecondDB_Use setting is on. The
    ''' result of the copy is not used.
    ''' </summary>
    Private Sub SubMasterCopy(ByRef tblname As String)
        If My.Settings.SecondDB_Use = True Then
            '別DBに正常に更新されたレコードを更新する

            'インスタンス化
            Dim del_CopyClass As New Cl_MasterTblCopy

            'メソッドに投げる カラムのインデックスに注意
            Dim res As Boolean = del_CopyClass.FcMasterTblCopy(tblname)
        End If
    End Sub
#End Region

#Region "FcDataload - データーグリッドにデータを取り込む"
    ''' <summary>
    ''' Refills the whole table ordered through FillBySeq and hides the filter label, which tells
    ''' BtSave_Click to use this loader. It returns 1 on success; on failure it writes an event log
    ''' entry, shows the error and returns 0.
    ''' </summary>
    Public Function FcDataload() As Integer

        Try
            Me.RgMsMasterTableAdapter.FillBySeq(Me.RgCtrlDBDataSet.RgMsMaster)
            Me.LbSelectDsp.Text = String.Empty
            Me.LbSelectDsp.Visible = False
            Return 1

        Catch gex As Exception

            Dim EvLog As New Cl_EventLog
            Dim bl_R As Boolean = EvLog.EventLogWrite("RgMsMaster の読み込みに失敗しました。", _
                                                        enmLogKbn.Err)

            MessageBox.Show(gex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return 0

        End Try

    End Function
#End Region

#Region "FcDataload2 - 担当者選択によってデーターグリッドの再更新"
    ''' <summary>
    ''' Refills the table filtered by the item codes of the three selected combo items and shows the
    ''' active conditions in LbSelectDsp. Making the label visible tells BtSave_Click to reload
    ''' through this function.
    ''' </summary>
    Public Function FcDataload2() As Integer
        Dim i4_Month As Integer
        Dim i4_Gappi As Integer
        Dim i4_Hour As Integer
        Dim clItem_Month As Cl_ComboItem
        Dim clItem_Gappi As Cl_ComboItem
        Dim clItem_Hour As Cl_ComboItem

        i4_Month = 0
        i4_Gappi = 0
        i4_Hour = 0

        ' The item codes are read before the Try, so an exception here is not caught by the
        ' handler below.
        clItem_Month = CType(ComboBox1.SelectedItem, Cl_ComboItem)
        clItem_Gappi = CType(ComboBox2.SelectedItem, Cl_ComboItem)
        clItem_Hour = CType(ComboBox3.SelectedItem, Cl_ComboItem)

        i4_Month = clItem_Month.ItemCode
        i4_Gappi = clItem_Gappi.ItemCode
        i4_Hour = clItem_Hour.ItemCode

        Try
            Me.RgMsMasterTableAdapter.FillBySelectSeq(Me.RgCtrlDBDataSet.RgMsMaster, i4_Month, i4_Gappi, i4_Hour)

            Dim strW As String

            strW = "抽出条件:　"
            ' Only conditions with a code above 0 are named in the label. For example, codes 0, 3
            ' and 0 list only the second combo's item name, followed by two spaces.
            If i4_Month > 0 Then
                strW = strW & clItem_Month.ItemName & "  "
            End If
            If i4_Gappi > 0 Then
                strW = strW & clItem_Gappi.ItemName & "  "
            End If
            If i4_Hour > 0 Then
                strW = strW & clItem_Hour.ItemName & "  "
            End If

            Me.LbSelectDsp.Text = strW
            Me.LbSelectDsp.Visible = True

            Return 1

        Catch gex As Exception

            ' A failed load writes the same event log text as FcDataload, shows the error and
            ' returns 0, leaving the filter label as it was.
            Dim EvLog As New Cl_EventLog
            Dim bl_R As Boolean = EvLog.EventLogWrite("RgMsMaster の読み込みに失敗しました。", _
                                                        enmLogKbn.Err)

            MessageBox.Show(gex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return 0

        End Try

    End Function
#End Region


End Class

' A maintenance menu form: most buttons open a master-data or log form as a modal dialog and
' dispose it once it closes, while the rest run whole-database work on SQL Server. Backup and
' restore reuse the configured connection string with its catalog switched to master, then send
' BACKUP or RESTORE with the file chosen in a dialog as the @path parameter. Restore asks for a
' Yes, a file and operator initials from FcTantoInput before connecting. It then calls Kill_User
' on the same open connection to end sessions on RgCtrlDB, runs the RESTORE and writes an event
' log entry. Index rebuild and the sample clear work on the application database itself.
Imports System.Data.SqlClient


Public Class FmMasMent

#Region "プロパティ"
#End Region
#Region "イベント定義"
    '■クリックイベント
    Private Sub FmMasMent_DoubleClick(sender As Object, e As EventArgs) Handles Me.DoubleClick


    End Sub
    ''' <summary>
    ''' Escape is routed to the close button's handler, so pressing Esc closes the form exactly as
    ''' clicking that button does.
    ''' </summary>
    Private Sub FmMasMent_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            Case Keys.Escape
                BtModri_Click(Me, e)
        End Select

    End Sub
    Private Sub BtModri_Click(sender As Object, e As EventArgs) Handles BtModri.Click
        Me.Close()
    End Sub
    Private Sub BtRgMsMaster_Click(sender As Object, e As EventArgs) Handles BtRgMsMaster.Click
        ' 試薬マスター
        Using Form As New FmRgMsMaster
            ' ShowDialog blocks until the child form closes, and the Using block then disposes it,
            ' so each click builds a fresh instance.
            Form.ShowDialog()
        End Using
    End Sub
    Private Sub BtRgMsDealer_Click(sender As Object, e As EventArgs) Handles BtRgMsDealer.Click
        ' 卸業者
        Using Form As New FmRgMsDealer
            Form.ShowDialog()
        End Using
    End Sub
    Private Sub BtRgMsMaker_Click(sender As Object, e As EventArgs) Handles BtRgMsMaker.Click
        ' 製造元
        Using Form As New FmRgMsMaker
            Form.ShowDialog()
        End Using

    End Sub
    Private Sub BtRgMsGroup_Click(sender As Object, e As EventArgs) Handles BtRgMsGroup.Click
        ' 試薬分類
        Using Form As New FmRgMsGroup
            Form.ShowDialog()
        End Using

    End Sub

    Private Sub BtRgMsDevice_Click(sender As Object, e As EventArgs) Handles BtRgMsDevice.Click
        ' 使用機器
        Using Form As New FmRgMsDevice
            Form.ShowDialog()
        End Using

    End Sub
    Private Sub BtRgMsSysCod_Click(sender As Object, e As EventArgs) Handles BtRgMsSysCod.Click
        ' 管理コード
        Using Form As New FmRgMsSysCod
            Form.ShowDialog()
        End Using

    End Sub
    Private Sub BtRgDaLogDsp_Click(sender As Object, e As EventArgs) Handles BtRgDaLogDsp.Click
        ' 操作ログ照会
        Using Form As New FmRgLogDsp
            Form.ShowDialog()
        End Using

    End Sub
    ''' <summary>
    ''' Proposes a file name stamped with the current time, then runs BACKUP DATABASE on a
    ''' connection whose catalog is forced to master. WITH FORMAT starts a new media set in the
    ''' chosen file, replacing any backup sets already in it. If Open or Fill throws, Finally still
    ''' disposes the objects and resets the cursor, and the completion message is not shown.
    ''' </summary>
    Private Sub BtBackup_Click(sender As Object, e As EventArgs) Handles BtBackup.Click
        '***************************************************************
        ' * 機能       ：DBバックアップ処理
        ' * 機能説明   ：アプリケーション全体で取り扱うDatabaseのバックアップ
        ' *              を行う
        ' * 備考       ：
        ' ***************************************************************
        ' ファイル名の初期設定
        SaveFileDialog1.FileName = "試薬管理バックアップ_" & Format(Date.Now, "yyyMMdd-HHmmss") & ".bak"
        ' SAVEファイル表示
        Dim DlgRtn As DialogResult
        ' Only Cancel stops here. The chosen path goes to the server as @path, so the SQL Server
        ' service writes the file, not this process.
        DlgRtn = SaveFileDialog1.ShowDialog()
        ' キャンセルクリックならば終了
        If DlgRtn = Windows.Forms.DialogResult.Cancel Then
            MessageBox.Show("バックアップ処理を中止しました。", "データベースバックアップ", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' 処理待ちカーソル
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        ' 接続オブジェクトの作成
        Dim cn As New SqlConnection
        ' 接続文字列の設定
        cn.ConnectionString = New SqlConnectionStringBuilder(My.Settings.RgCtrlDBConnectionString) With {.InitialCatalog = "master"}.ConnectionString

        ' 接続する
        Dim cmdSql As SqlCommand = Nothing
        Dim da As SqlDataAdapter = Nothing
        Try
            cn.Open()

            ' SQL文の生成
            Dim BackupSQL As String = "BACKUP DATABASE RgCtrlDB" _
                            & " TO DISK = @path" _
                            & " WITH FORMAT,NAME = 'RgCtrlDB';"

            ' アダプタとテーブルの作成
            cmdSql = New SqlCommand(BackupSQL, cn)
            ' Passing the path as a parameter keeps it a value, so quotes or spaces in the file
            ' name do not change the statement text.
            cmdSql.Parameters.AddWithValue("@path", SaveFileDialog1.FileName)
            da = New SqlDataAdapter(cmdSql)
            ' Fill only serves to execute the statement; BACKUP returns no rows and dtResult is
            ' never read.
            Dim dtResult As New DataTable

            ' クエリの実行
            da.Fill(dtResult)

        Finally
            '後処理
            If da IsNot Nothing Then da.Dispose()
            ' Cleanup runs adapter, command, then connection; cn needs no Nothing check because it
            ' is created before the Try.
            If cmdSql IsNot Nothing Then cmdSql.Dispose()
            cn.Dispose()

            ' This reset runs on both success and failure, so the wait cursor never stays after
            ' the handler ends.
            Me.cursor = System.Windows.Forms.Cursors.default
        End Try

        '完了メッセージ
        MessageBox.Show("バックアップ処理が完了しました。", "試薬管理バックアップ", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    ''' <summary>
    ''' Three gates come before any connection is made: the Yes/No confirmation, the file dialog and
    ''' the initials prompt. Failing any of them exits early.
    ''' </summary>
    Private Sub BtRestore_Click(sender As Object, e As EventArgs) Handles BtRestore.Click
        '***************************************************************
        ' * 機能       ：DBリストア処理
        ' * 機能説明   ：アプリケーション全体で取り扱うDatabaseのリストア
        ' *              を行う
        ' * 備考       ：必ずバックアップを取得すること
        ' ***************************************************************
        Dim msg As String = "データベースを復元します。" & vbCrLf _
            & "現在の内容は消去されます。" & vbCrLf _
            & "よろしいですか?"
        Dim btn As DialogResult

        ' データ削除確認メッセージを表示する
        btn = MessageBox.Show(msg, "リストア処理確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If btn = DialogResult.No Then
            Exit Sub
        End If
        ' Clearing FileName makes the dialog open empty instead of showing the file picked on an
        ' earlier restore.
        OpenFileDialog1.FileName = String.Empty

        ' LOADファイル表示
        Dim DlgRtn As DialogResult
        DlgRtn = OpenFileDialog1.ShowDialog

        ' キャンセルクリックならば終了
        If DlgRtn = Windows.Forms.DialogResult.Cancel Then
            MessageBox.Show("リストア処理を中止しました。", "データベースリストア", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' 担当者の入力受付
        Dim sTanto As String = FcTantoInput()
        ' FcTantoInput returns an empty string for Cancel or blank input, so the restore stops
        ' here without a message.
        If String.IsNullOrWhiteSpace(sTanto) Then
            Exit Sub
        End If

        ' 処理待ちカーソル
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        ' 接続オブジェクトの作成
        Dim cn As New SqlConnection
        ' 接続文字列の設定
        cn.ConnectionString = New SqlConnectionStringBuilder(My.Settings.RgCtrlDBConnectionString) With {.InitialCatalog = "master"}.ConnectionString

        ' 接続する
        Dim cmdSql As SqlCommand = Nothing
        Dim da As SqlDataAdapter = Nothing
        Try
            ' The session runs in master, so its own spid is not among those Kill_User finds for
            ' RgCtrlDB and it survives the KILL loop. RESTORE can then replace the database with
            ' no other connections using it.
            cn.Open()

            ' SQL文の生成
            Dim RestoreSQL As String = "RESTORE DATABASE RgCtrlDB" _
                            & " FROM DISK = @path" _
                            & ";"

            ' アダプタとテーブルの作成
            cmdSql = New SqlCommand(RestoreSQL, cn)
            cmdSql.Parameters.AddWithValue("@path", OpenFileDialog1.FileName)
            da = New SqlDataAdapter(cmdSql)


            ' 他のユーザーの使用中かをチェックする
            Kill_User(cn)

            ' As with the backup, Fill just executes the RESTORE and the table stays unused.
            Dim dtResult As New DataTable

            ' クエリの実行
            da.Fill(dtResult)

        Catch ex As Exception
            ' Errors from Open, Kill_User or the RESTORE end up here. Return still passes through
            ' Finally, so the event log entry and the completion message happen only after a
            ' successful restore.
            MessageBox.Show("リストア処理に失敗しました。" & vbCrLf & ex.Message, "試薬管理リストア", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        Finally
            '後処理
            If da IsNot Nothing Then da.Dispose()
            If cmdSql IsNot Nothing Then cmdSql.Dispose()
            cn.Dispose()
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End Try

        ' イベントログ記録
        Dim Ev As New Cl_EventLog
        ' The entry carries the initials, already cut to at most 10 characters. RtnCd is not
        ' checked, so the completion message appears whatever the logging returns.
        Dim RtnCd As Boolean = Ev.EventLogWrite("試薬管理DBリストア 担当:" & sTanto, 1)

        Me.cursor = System.Windows.Forms.Cursors.default

        '復元完了メッセージ
        MessageBox.Show("リストア処理が完了しました。", "試薬管理リストア", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    ''' <summary>
    ''' Joins sysprocesses to sysdatabases on dbid to list every spid whose database is named
    ''' RgCtrlDB, then sends one KILL per spid over the caller's connection. For example, spids 53
    ''' and 57 would produce KILL 53 and then KILL 57. Any error from a KILL propagates to the
    ''' caller's Catch.
    ''' </summary>
    Private Sub Kill_User(_con As SqlConnection)
        ' リストア時に他のユーザーが処理を実行していると
        ' リストアできないので、そういったプロセスを探し、
        ' 切断を行う

        Dim da As SqlDataAdapter

        '対象データ候補を読み込む
        Dim ProcessCheck As String = "SELECT spid FROM master..sysprocesses," _
                    & "master..sysdatabases WHERE master..sysprocesses.dbid" _
                    & " = master..sysdatabases.dbid AND name = 'RgCtrlDB';"

        ' アダプタとテーブルの作成
        Dim cmd As New SqlCommand(ProcessCheck, _con)
        Dim da1 As New SqlDataAdapter(cmd)
        Dim dt1 As New DataTable

        ' The spid list is read completely into dt1 before any KILL, so the adapter and command
        ' can be disposed right after this call.
        da1.Fill(dt1)

        da1.Dispose()
        cmd.Dispose()
        'KILLコマンド発行
        For i As Integer = 0 To dt1.Rows.Count - 1

            ' SQL文の生成
            Dim sql_kill As String = "KILL " & dt1.Rows(i).Item(0).ToString

            ' アダプタとテーブルの作成
            Dim cmdSql As New SqlCommand(sql_kill, _con)
            ' KILL returns no result set; the adapter and the empty table only execute it.
            da = New SqlDataAdapter(cmdSql)
            Dim dt As New DataTable

            ' クエリの実行
            da.Fill(dt)

            '後処理
            da.Dispose()
            cmdSql.Dispose()
        Next
    End Sub
    ''' <summary>
    ''' Turns IME off on the active control so initials are typed as plain half-width characters,
    ''' then prompts with an InputBox. Cancel and blank or whitespace-only input both yield an empty
    ''' string, which callers treat as "abort". The IME setting stays on that control after the
    ''' call.
    ''' </summary>
    Public Function FcTantoInput() As String
        '***************************************************************
        ' * 機能       ：担当者記録入力処理
        ' * 機能説明   ：登録・削除・修正時担当者記録を入力する処理
        ' * 返り値     ：入力された担当者記録
        ' * 備考       ：
        ' ***************************************************************
        'ImeModeをオフにする
        Me.ActiveControl.ImeMode = System.Windows.Forms.ImeMode.Off
        ' 担当者の入力
        Dim sTanto As String = InputBox("操作した担当者のイニシャルを入力してください。" & vbCrLf _
                             & vbCrLf _
                             & "空欄またはキャンセルの場合、処理を中止します。", "操作担当記録")
        If Not String.IsNullOrWhiteSpace(sTanto) Then
            ' Math.Min keeps Substring in range: "ABCDEFGHIJKL" becomes "ABCDEFGHIJ", while "AB"
            ' gives Substring(0, 2), the whole input.
            Return sTanto.Substring(0, Math.Min(10, sTanto.Length))
        End If
        Return String.Empty
    End Function

    Private Sub BtRgMasterAll_Click(sender As Object, e As EventArgs) Handles BtRgMasterAll.Click
        ' 試薬マスター
        Using Form As New FmRgMasterAll
            Form.ShowDialog()
        End Using

    End Sub
    ''' <summary>
    ''' Unlike backup and restore, this connects to the catalog in the configured string. It sends
    ''' five ALTER INDEX ... REBUILD statements as one batch through ExecuteNonQuery, covering every
    ''' index on each listed table.
    ''' </summary>
    Private Sub BtREBUILD_Click(sender As Object, e As EventArgs) Handles BtREBUILD.Click
        '***************************************************************
        ' * 機能       ：DBインデックス再構築処理
        ' * 機能説明   ：アプリケーション全体で取り扱うデータのインデックスを
        ' *              再構築する
        ' * 備考       ：
        ' ***************************************************************
        Dim msg As String = "データベースのインデックスを再構築します。" & vbCrLf _
            & "よろしいですか?"
        Dim btn As DialogResult

        ' 確認メッセージを表示する
        btn = MessageBox.Show(msg, "インデックス再構築確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If btn = DialogResult.No Then
            Exit Sub
        End If
        ' 処理待ちカーソル
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        ' 接続オブジェクトの作成
        Dim cn As New SqlConnection(My.Settings.RgCtrlDBConnectionString)
        Dim sCom As New SqlCommand
        With sCom
            .CommandText = "ALTER INDEX ALL ON dbo.RgDaDetail REBUILD;" & _
                "ALTER INDEX ALL ON dbo.RgDaLog REBUILD;" & _
                "ALTER INDEX ALL ON dbo.RgDaOrder REBUILD;" & _
                "ALTER INDEX ALL ON dbo.RgDaReagent REBUILD;" & _
                "ALTER INDEX ALL ON dbo.RgDaUsed REBUILD;"
            .CommandType = CommandType.Text
        End With
        ' 処理を実行する
        sCom.Connection = cn
        Try
            cn.Open()
            ' クエリの実行
            sCom.ExecuteNonQuery()

        Catch ex As Exception
            Dim Ev As New Cl_EventLog
            ' A failure is recorded in the event log, the cursor is reset and an error message is
            ' shown instead of the completion message below.
            Dim RtnCd As Boolean = Ev.EventLogWrite("インデックス再構築確認に失敗しました。試薬管理システム", 1)
            Me.Cursor = System.Windows.Forms.Cursors.Default
            MessageBox.Show("インデックス再構築に失敗しました。", "試薬管理リストア", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        Finally
            ' Close runs after the Catch's Return as well, so the connection is released whether
            ' the rebuild succeeds or fails.
            cn.Close()
        End Try
        ' 処理待ちカーソル解除
        Me.Cursor = System.Windows.Forms.Cursors.Default
        ' メッセージ
        MessageBox.Show("インデックス再構築が完了しました。", "試薬管理リストア", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' After confirmation, passes five table names in a fixed order to
    ''' Cl_MasterTblCopy.FcTableClaer, including the reagent master RgMsMaster. Each return value
    ''' overwrites iRtn and none is examined, so the completion message appears whatever the calls
    ''' report.
    ''' </summary>
    Private Sub BtSampleClaer_Click(sender As Object, e As EventArgs) Handles BtSampleClaer.Click
        ' データ初期化処理
        Dim msg As String = "サンプルデータ、試薬マスターを全て初期化します。" & vbCrLf _
            & "よろしいですか?"
        Dim btn As DialogResult

        ' データ削除確認メッセージを表示する
        btn = MessageBox.Show(msg, "サンプル削除確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If btn = DialogResult.No Then
            Exit Sub
        End If
        ' 処理待ちカーソル
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        Dim iRtn As Integer = 0
        ' クラスに渡して実行(試薬マスター以外)

        Dim Cp As New Cl_MasterTblCopy
        iRtn = Cp.FcTableClaer("RgDaLog")
        iRtn = Cp.FcTableClaer("RgDaOrder")
        iRtn = Cp.FcTableClaer("RgDaReagent")
        iRtn = Cp.FcTableClaer("RgDaUsed")
        iRtn = Cp.FcTableClaer("RgMsMaster")

        ' 処理待ちカーソル解除
        Me.Cursor = System.Windows.Forms.Cursors.Default

        ' メッセージ
        MessageBox.Show("サンプルデータ、試薬マスターを全て初期化しました。", "サンプル削除確認", MessageBoxButtons.OK, MessageBoxIcon.Information)


    End Sub
#End Region
End Class

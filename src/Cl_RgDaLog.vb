Public Class Cl_RgDalog

    ''' <summary>
    ''' ログの追加
    ''' </summary>
    ''' <returns>追加成功 True 追加失敗 False </returns>
    Function DaLogAdd(ByVal TblName As String, ByVal Kbn As String, _
                          ByVal LogDat As String) As Boolean

        ' Writes one log row to the primary database only; it is never mirrored. Returns True
        ' when the procedure ran and False otherwise.
        Dim dbCmd As SqlClient.SqlCommand           ''コマンドオブジェクト

        ''接続オブジェクのインスタンス生成（コネクション文字列はWEBオプションファイル）
        Dim dbCon As New SqlClient.SqlConnection(My.Settings.RgCtrlDBConnectionString)

        ''コマンドオブジェクトのインスタンス生成
        dbCmd = New SqlClient.SqlCommand

        ''コマンドに関連付けるプロシージャの設定
        With dbCmd
            .CommandText = "Rg_DaLogAdd"
            .CommandType = CommandType.StoredProcedure

            ''戻り値の設定（ストアドの戻り値用）
            .Parameters.Add(New SqlClient.SqlParameter("@RETURN_VALUE", 0)).Direction = _
                ParameterDirection.ReturnValue

            ''パラメータの設定
            .Parameters.Add("@TblName", SqlDbType.VarChar, 20).Value = TblName
            .Parameters.Add("@Kbn", SqlDbType.VarChar, 3).Value = Kbn
            ' The host name is that of the machine running this code. For example, a LogDat of
            ' "del 3" is stored as "del 3 端末:" followed by that name.
            .Parameters.Add("@LogDatWk", SqlDbType.Text).Value = LogDat & " 端末:" & System.Net.Dns.GetHostName

        End With

        ''データの更新
        dbCmd.Connection = dbCon
        Try
            dbCon.Open()
            dbCmd.ExecuteNonQuery()
        Catch ex As Exception
            ''イベントログ書き込み
            Dim Cl_EventLog As New Cl_EventLog
            ' The failure is only reported to the event log and nothing is thrown, so callers
            ' must check the result.
            Dim LogWR As Boolean = Cl_EventLog.EventLogWrite("試薬ログへエラー情報の書き込みに失敗しました。試薬管理システム", 1)
            Return False
        Finally
            ''接続クローズ
            dbCon.Close()
        End Try

        Return True

    End Function
    ''' <summary>
    ''' ログの削除
    ''' </summary>
    Public Function DalogDel() As Integer

        ' ret never changes after this line, so the method returns 1 on success and 0 when the
        ' primary fails. Which rows are purged is decided entirely by the procedure, since no
        ' parameters are sent.
        Dim ret As Integer = 1
        Dim dbConA As New SqlClient.SqlConnection(My.Settings.RgCtrlDBConnectionString)
        Dim dbConB As New SqlClient.SqlConnection(My.Settings.RgCtrlDB2ConnectionString)
        Dim dbCmd As SqlClient.SqlCommand           ''コマンドオブジェクト

        ''コマンドオブジェクトのインスタンス生成
        dbCmd = New SqlClient.SqlCommand

        ''コマンドに関連付けるプロシージャの設定
        With dbCmd
            .CommandText = "Rg_DaLogDel"
            .Connection = dbConA
            .CommandType = CommandType.StoredProcedure

        End With

        ''データの削除
        dbCmd.Connection = dbConA
        Try
            dbConA.Open()
            dbCmd.ExecuteNonQuery()
        Catch ex As Exception
            ''イベントログ書き込み
            Dim Cl_EventLog As New Cl_EventLog
            Dim LogWR As Boolean = Cl_EventLog.EventLogWrite("ログ削除に失敗しました。試薬管理システム", 1)
            ' Returning here skips the second database, so the mirror is only purged after the
            ' primary succeeded.
            Return 0
        Finally
            ''接続クローズ
            dbConA.Close()
        End Try

        ''2系統DB運用
        If My.Settings.SecondDB_Use = True Then

            ''DB_2.データの更新
            dbCmd.Connection = dbConB
            Try
                dbConB.Open()
                dbCmd.ExecuteNonQuery()
            Catch ex As Exception
                ''イベントログ書き込み
                Dim Cl_EventLog As New Cl_EventLog
                Dim LogWR As Boolean = Cl_EventLog.EventLogWrite("ログ削除に失敗しました。試薬管理システム2ndDB", 1)
                ' The primary purge has already run, so the two databases may now differ.
                Return ret
            Finally
                ''接続クローズ
                dbConB.Close()
            End Try
        End If

        Return ret

    End Function

End Class

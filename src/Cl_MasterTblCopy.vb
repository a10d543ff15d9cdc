' Copies a whole table from the main database to the second database, and separately empties a
' table in the main database. Both methods build their commands first, open connections inside Try
' and close them in Finally, so connections are closed on success and failure alike.
' FcMasterTblCopy signals failure with False and FcTableClaer with 0 after showing the exception
' message in a message box.
Imports System.Data.SqlClient
Imports System.Windows.Forms.MessageBox
Imports System.Windows.Forms.MessageBoxButtons
Imports System.Windows.Forms.MessageBoxIcon

Public Class Cl_MasterTblCopy

    '****************************************************************
    'Function   :   FcMasterTblCopy      マスタテーブルコピー
    '                  [in] strTbleName    コピー先テーブル名
    '****************************************************************
    Function FcMasterTblCopy(ByVal TblName As String) As Boolean

        Dim SqlConnectM As New SqlConnection(My.Settings.RgCtrlDBConnectionString)
        Dim SqlConnectD As New SqlConnection(My.Settings.RgCtrlDB2ConnectionString)
        Dim sql_cmd_Insert As New SqlCommand
        Dim sql_cmd_Delete As New SqlCommand
        Dim objEventLog As New Cl_EventLog
        Dim bMSGtmp As Boolean

        'SQLコマンド
        With sql_cmd_Delete
            .CommandText = "Rg_TRUNCATE_Tbl"
            'CommandTypeにStoredProcedureを設定
            .CommandType = CommandType.StoredProcedure
            'テーブル名を引数として渡す
            .Parameters.Add("@Tbl", SqlDbType.VarChar, 30).Value = TblName
        End With
        sql_cmd_Delete.Connection = SqlConnectD

        With sql_cmd_Insert
            ' The insert runs on the main connection but names the target with a four-part name
            ' built from the second connection's server and database, so the main server must
            ' resolve that server name; closing brackets in the table name are doubled to keep it
            ' inside the bracket quoting.
            .CommandText = "INSERT INTO [" & SqlConnectD.DataSource & "].[" & SqlConnectD.Database & "].dbo.[" & Replace(TblName, "]", "]]") & "]" & _
            " SELECT * FROM [" & SqlConnectM.Database & "].dbo.[" & Replace(TblName, "]", "]]") & "]"
        End With
        sql_cmd_Insert.Connection = SqlConnectM

        Try

            SqlConnectM.Open()
            SqlConnectD.Open()
            ' Truncation runs before the insert so the target ends up holding only the copied
            ' rows; the two commands share no transaction, so a failed insert leaves the target
            ' emptied.
            sql_cmd_Delete.ExecuteNonQuery()
            sql_cmd_Insert.ExecuteNonQuery()
            'DB操作完了ログを書き込む
            bMSGtmp = objEventLog.EventLogWrite("テーブル " & TblName & " を メインDB から サブDB へコピーしました。", 4) '4=情報
        Catch exp As Exception
            bMSGtmp = objEventLog.EventLogWrite("テーブル " & TblName & " のコピーに失敗しました。", 1) '1=エラー
            Show(exp.Message, "システム障害", OK, Hand)
            Return False
        Finally
            SqlConnectM.Close()
            SqlConnectD.Close()
        End Try

        Return True

    End Function
    '****************************************************************
    'Function   :   TableClaer
    '                  [in] strTbleName    クリア対象テーブル名
    '****************************************************************
    Function FcTableClaer(ByVal TblName As String) As Integer

        Dim SqlConnectM As New SqlConnection(My.Settings.RgCtrlDBConnectionString)
        Dim sql_cmd_Delete As New SqlCommand

        'SQLコマンド
        With sql_cmd_Delete
            .CommandText = "Rg_TRUNCATE_Tbl"
            'CommandTypeにStoredProcedureを設定
            .CommandType = CommandType.StoredProcedure
            'テーブル名を引数として渡す
            .Parameters.Add("@Tbl", SqlDbType.VarChar, 30).Value = TblName
        End With
        sql_cmd_Delete.Connection = SqlConnectM

        Try

            SqlConnectM.Open()
            sql_cmd_Delete.ExecuteNonQuery()

        Catch exp As Exception
            Show(exp.Message, "システム障害", OK, Hand)
            Return 0
        Finally
            SqlConnectM.Close()
        End Try

        Return 1

    End Function
End Class

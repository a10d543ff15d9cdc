' Calls stored procedures for reagent dispatch and usage records. One method reads usage data into
' a DataTable. Each of the others runs one update procedure on the first database and reads its
' return value. When the SecondDB_Use setting is on, it then reruns the same SqlCommand, with the
' same parameter values, against the second connection string. No transaction spans the two
' writes, so the first database can change while the second does not. Exceptions from opening or
' executing are caught, written through Cl_EventLog, and turned into return values instead of
' being rethrown.
Imports System.Data.SqlClient

''' <summary>
''' Has no fields, so each method builds and closes its own connections and commands, and the
''' methods can be called in any order.
''' </summary>
Public Class Cl_RgShuKo

    '------------------------------------------
    '機能：試薬出庫管理使用データ照会 Rg_DaUsedSel
    '引数：RgSysNo ：システム№
    '      StateFlg：オープンフラグ
    '返値：DataTable
    '備考：
    '------------------------------------------
    Public Function RgUsedSel(RgSysNo As String, StateFlg As Byte) As DataTable

        Dim RgTanADP As SqlClient.SqlDataAdapter
        Dim RgTanDS As DataSet
        ' Starts as an empty table so that a failed query returns an empty table rather than
        ' Nothing.
        Dim RgTanTbl As New DataTable

        ' Not opened here: SqlDataAdapter.Fill opens a closed connection itself and closes it
        ' again, so the Close in Finally only matters if it was left open.
        Dim sqlCon As New SqlClient.SqlConnection(My.Settings.RgCtrlDBConnectionString)
        Dim sqlCmd As New SqlClient.SqlCommand

        With sqlCmd
            .CommandText = "Rg_DaUsedSel"
            .Connection = sqlCon
            .CommandType = CommandType.StoredProcedure

            ' A value longer than the declared size of 6 is cut to 6 characters when sent, so a
            ' longer system number would match on its first six characters.
            .Parameters.Add("@RgSysNo", SqlDbType.VarChar, 6).Value = RgSysNo
            .Parameters.Add("@StateFlg", SqlDbType.TinyInt).Value = StateFlg

        End With

        RgTanADP = New SqlClient.SqlDataAdapter(sqlCmd)
        RgTanDS = New DataSet

        Try
            RgTanADP.Fill(RgTanDS)
        Catch ex As Exception
            Dim EveLog As New RgCtrl.Cl_EventLog
            Dim EveLogRtn As Boolean = EveLog.EventLogWrite("使用データ照会に失敗しました。試薬管理システム", 1)
            ' Callers cannot tell this failure from a query that found no rows, because both give
            ' a table with no rows; only the event log records the difference.
            Return RgTanTbl
        Finally
            sqlCon.Close()
        End Try

        ' Only the first result set is returned; any further result sets the procedure yields are
        ' dropped.
        RgTanTbl = RgTanDS.Tables(0)
        Return RgTanTbl

    End Function

    '------------------------------------------
    '機能：出庫コントロールＮＯ明細データ書き込み
    '引数：RgCtrlNoDtl ：管理NO明細
    '          ShipYmd ：出庫日
    '          ShipCom ：出庫会社
    '          ShipFlg ：出庫済みフラグ
    '             UpM  ：更新者
    '返値：
    '備考：
    '------------------------------------------
    Public Function RgShuKoCtrlNoDtl(RgCtrlNoDtl As String, ShipYmd As String, ShipCom As String, ShipFlg As String, UpM As String) As Integer
        ' ret holds only the first database's procedure return value. A caught exception in the
        ' first database makes the method return 0; a failure of the second is only logged. A
        ' SQL Server procedure that ends without a RETURN statement also yields 0, so 0 alone
        ' does not prove a failure.
        Dim ret As Integer = -1

        Dim RgCtrlCon As New SqlClient.SqlConnection(My.Settings.RgCtrlDBConnectionString)
        ' Both connections are built up front, but creating a SqlConnection does not open it, so
        ' the second costs nothing when SecondDB_Use is off.
        Dim RgCtrlCon2 As New SqlClient.SqlConnection(My.Settings.RgCtrlDB2ConnectionString)
        Dim sqlCmd As New SqlClient.SqlCommand

        With sqlCmd
            .CommandText = "Rg_ShuKoCtrlNoDtl"
            .Connection = RgCtrlCon
            .CommandType = CommandType.StoredProcedure
            ' The return-value parameter is filled by SQL Server when the procedure finishes and
            ' is read back into ret after execution.
            .Parameters.Add(New SqlClient.SqlParameter("@RETURN_VALUE", 0)).Direction = ParameterDirection.ReturnValue

            ' The detail number allows 18 characters, while the management number in
            ' RgReagentShipComUpd allows 16; longer values are truncated to these sizes when sent.
            .Parameters.Add("@RgCtrlNoDtl", SqlDbType.VarChar, 18).Value = RgCtrlNoDtl
            .Parameters.Add("@ShipYmd", SqlDbType.VarChar, 8).Value = ShipYmd
            .Parameters.Add("@ShipCom", SqlDbType.VarChar, 40).Value = ShipCom
            .Parameters.Add("@ShipFlg", SqlDbType.VarChar, 1).Value = ShipFlg
            .Parameters.Add("@UpM", SqlDbType.VarChar, 10).Value = UpM

        End With

        sqlCmd.Connection = RgCtrlCon
        Try
            RgCtrlCon.Open()
            sqlCmd.ExecuteNonQuery()
            ' Converts the procedure's return code, for example 1, into ret; a return value of
            ' DBNull would make Convert.ToInt32 throw and land in the Catch, giving 0.
            ret = Convert.ToInt32(sqlCmd.Parameters("@RETURN_VALUE").Value)
        Catch ex As Exception
            Dim EveLog As New RgCtrl.Cl_EventLog
            Dim EveLogRtn As Boolean = EveLog.EventLogWrite("出庫データの書き込みに失敗しました。試薬管理システム", 1)
            ' Returning here skips the second database entirely, so a failed first write is never
            ' mirrored.
            Return 0
        Finally
            RgCtrlCon.Close()
        End Try
        '試薬管理システム2(オーダーアサインシステムDB)
        If My.Settings.SecondDB_Use Then
            ' Reuses the same command with its parameter values already set; this works because
            ' the first connection was closed in Finally, so the command is idle.
            sqlCmd.Connection = RgCtrlCon2
            Try
                RgCtrlCon2.Open()
                ' This run overwrites the @RETURN_VALUE parameter, but ret is not read again, so
                ' the second database's return code is never seen by the caller.
                sqlCmd.ExecuteNonQuery()
            Catch ex As Exception
                Dim EveLog As New RgCtrl.Cl_EventLog
                Dim EveLogRtn As Boolean = EveLog.EventLogWrite("出庫データの書き込みに失敗しました。試薬管理システム2ndDB", 1)
                ' Gives the same result as falling through to the final Return, so a caller sees
                ' success from the first database even when the mirror failed.
                Return ret
            Finally
                RgCtrlCon2.Close()
            End Try
        End If

        Return ret

    End Function

    '------------------------------------------
    '機能：出庫コントロールＮＯ明細データ削除
    '引数：RgCtrlNoDtl ：管理NO明細
    '          ShipYmd ：出庫日
    '             UpM  ：更新者
    '返値：
    '備考：解除の場合実績を戻し使用状況区分と終了エラーコードをクリアする
    '------------------------------------------
    Public Function RgShuKoDelCtrlNoDtl(RgCtrlNoDtl As String, ShipYmd As String, UpM As String) As Integer
        ' Uses the same return and mirroring rules as RgShuKoCtrlNoDtl. A failed mirror still
        ' returns the first database's value, as that has already undone the dispatch.
        Dim ret As Integer = -1

        Dim RgCtrlCon As New SqlClient.SqlConnection(My.Settings.RgCtrlDBConnectionString)
        Dim RgCtrlCon2 As New SqlClient.SqlConnection(My.Settings.RgCtrlDB2ConnectionString)
        Dim sqlCmd As New SqlClient.SqlCommand

        With sqlCmd
            .CommandText = "Rg_ShuKoDelCtrlNoDtl"
            .Connection = RgCtrlCon
            .CommandType = CommandType.StoredProcedure
            .Parameters.Add(New SqlClient.SqlParameter("@RETURN_VALUE", 0)).Direction = ParameterDirection.ReturnValue

            .Parameters.Add("@RgCtrlNoDtl", SqlDbType.VarChar, 18).Value = RgCtrlNoDtl
            .Parameters.Add("@ShipYmd", SqlDbType.VarChar, 8).Value = ShipYmd
            .Parameters.Add("@UpM", SqlDbType.VarChar, 10).Value = UpM
        End With

        sqlCmd.Connection = RgCtrlCon
        Try
            RgCtrlCon.Open()
            sqlCmd.ExecuteNonQuery()
            ret = Convert.ToInt32(sqlCmd.Parameters("@RETURN_VALUE").Value)
        Catch ex As Exception
            Dim EveLog As New RgCtrl.Cl_EventLog
            Dim EveLogRtn As Boolean = EveLog.EventLogWrite("出庫取消に失敗しました。試薬管理システム", 1)
            ' As in the write method, a failure on the first database returns 0 before the second
            ' database is tried, so the two cannot disagree in that direction.
            Return 0
        Finally
            RgCtrlCon.Close()
        End Try
        '試薬管理システム2(オーダーアサインシステムDB)
        If My.Settings.SecondDB_Use Then
            ' Sends the same detail number, date and updater to the second database, so both
            ' copies undo the same record.
            sqlCmd.Connection = RgCtrlCon2
            Try
                RgCtrlCon2.Open()
                sqlCmd.ExecuteNonQuery()
            Catch ex As Exception
                Dim EveLog As New RgCtrl.Cl_EventLog
                Dim EveLogRtn As Boolean = EveLog.EventLogWrite("出庫取消に失敗しました。試薬管理システム2ndDB", 1)
                Return ret
            Finally
                RgCtrlCon2.Close()
            End Try
        End If

        Return ret

    End Function

    '------------------------------------------
    '機能：試薬データ出庫コメント更新
    '引数：RgCtrlNo  ：管理NO
    '      ShipCom   ：出庫コメント
    '      UpM       ：更新者
    '返値：
    '備考：
    '------------------------------------------
    Public Function RgReagentShipComUpd(RgCtrlNo As String, ShipCom As String, UpM As String) As Integer
        ' Follows the same pattern as the dispatch write, but keys on the management number rather
        ' than the detail number, so it updates the reagent record instead of one dispatch detail.
        Dim ret As Integer = -1

        Dim RgCtrlCon As New SqlClient.SqlConnection(My.Settings.RgCtrlDBConnectionString)
        Dim RgCtrlCon2 As New SqlClient.SqlConnection(My.Settings.RgCtrlDB2ConnectionString)
        Dim sqlCmd As New SqlClient.SqlCommand

        With sqlCmd
            .CommandText = "Rg_DaReagentShipComUpd"
            .Connection = RgCtrlCon
            .CommandType = CommandType.StoredProcedure
            .Parameters.Add(New SqlClient.SqlParameter("@RETURN_VALUE", 0)).Direction = ParameterDirection.ReturnValue

            ' VarChar size 16 here, against 18 for detail numbers elsewhere in this class.
            .Parameters.Add("@RgCtrlNo", SqlDbType.VarChar, 16).Value = RgCtrlNo
            .Parameters.Add("@ShipCom", SqlDbType.VarChar, 40).Value = ShipCom
            .Parameters.Add("@UpM", SqlDbType.VarChar, 10).Value = UpM

        End With

        sqlCmd.Connection = RgCtrlCon
        Try
            RgCtrlCon.Open()
            sqlCmd.ExecuteNonQuery()
            ret = Convert.ToInt32(sqlCmd.Parameters("@RETURN_VALUE").Value)
        Catch ex As Exception
            Dim EveLog As New RgCtrl.Cl_EventLog
            Dim EveLogRtn As Boolean = EveLog.EventLogWrite("試薬データ出庫コメントの更新に失敗しました。試薬管理システム", 1)
            ' 0 means the first update threw; the comment change then exists in neither database.
            Return 0
        Finally
            RgCtrlCon.Close()
        End Try
        '試薬管理システム2(オーダーアサインシステムDB)
        If My.Settings.SecondDB_Use Then
            sqlCmd.Connection = RgCtrlCon2
            Try
                RgCtrlCon2.Open()
                sqlCmd.ExecuteNonQuery()
            Catch ex As Exception
                Dim EveLog As New RgCtrl.Cl_EventLog
                Dim EveLogRtn As Boolean = EveLog.EventLogWrite("試薬データ出庫コメントの更新に失敗しました。試薬管理システム2ndDB", 1)
                ' The comment may now differ between the two databases; only the event log records
                ' that.
                Return ret
            Finally
                RgCtrlCon2.Close()
            End Try
        End If

        Return ret

    End Function

    '------------------------------------------
    '機能：使用データ更新
    '引数：
    '返値：
    '備考：
    '------------------------------------------
    Public Function RgUsedUpd(RgCtrlNoDtl As String, UpdTyp As Byte, StateFlg As Byte, _
                              Optional UseSta As String = "", Optional UseEnd As String = "", Optional EndState As Byte = 0, _
                              Optional ErrComCod As String = "", Optional UpM As String = "") As Integer
        ' The optional arguments default to empty strings and 0. These are sent as real values,
        ' not NULL, so the procedure receives '' or 0 for any field the caller leaves out.
        Dim ret As Integer = -1

        Dim RgCtrlCon As New SqlClient.SqlConnection(My.Settings.RgCtrlDBConnectionString)
        Dim RgCtrlCon2 As New SqlClient.SqlConnection(My.Settings.RgCtrlDB2ConnectionString)
        Dim sqlCmd As New SqlClient.SqlCommand

        With sqlCmd
            .CommandText = "Rg_DaUsedUpd"
            .Connection = RgCtrlCon
            .CommandType = CommandType.StoredProcedure
            .Parameters.Add(New SqlClient.SqlParameter("@RETURN_VALUE", 0)).Direction = ParameterDirection.ReturnValue

            .Parameters.Add("@RgCtrlNoDtl", SqlDbType.VarChar, 18).Value = RgCtrlNoDtl
            ' Byte maps directly to TinyInt, so UpdTyp, StateFlg and EndState stay within 0 to 255
            ' with no conversion.
            .Parameters.Add("@UpdTyp", SqlDbType.TinyInt).Value = UpdTyp
            .Parameters.Add("@StateFlg", SqlDbType.TinyInt).Value = StateFlg
            ' UseSta and UseEnd are limited to 8 characters, the same size as ShipYmd, and longer
            ' strings are truncated when sent.
            .Parameters.Add("@UseSta", SqlDbType.VarChar, 8).Value = UseSta
            .Parameters.Add("@UseEnd", SqlDbType.VarChar, 8).Value = UseEnd
            .Parameters.Add("@EndState", SqlDbType.TinyInt).Value = EndState
            .Parameters.Add("@ErrComCod", SqlDbType.VarChar, 10).Value = ErrComCod
            .Parameters.Add("@UpM", SqlDbType.VarChar, 10).Value = UpM

        End With

        sqlCmd.Connection = RgCtrlCon
        Try
            RgCtrlCon.Open()
            sqlCmd.ExecuteNonQuery()
            ' ret reflects only how the first database's procedure handled the chosen UpdTyp; the
            ' mirror's result is ignored.
            ret = Convert.ToInt32(sqlCmd.Parameters("@RETURN_VALUE").Value)
        Catch ex As Exception
            Dim EveLog As New RgCtrl.Cl_EventLog
            Dim EveLogRtn As Boolean = EveLog.EventLogWrite("使用データの更新に失敗しました。試薬管理システム", 1)
            Return 0
        Finally
            RgCtrlCon.Close()
        End Try
        '試薬管理システム2(オーダーアサインシステムDB)
        If My.Settings.SecondDB_Use Then
            sqlCmd.Connection = RgCtrlCon2
            Try
                RgCtrlCon2.Open()
                sqlCmd.ExecuteNonQuery()
            Catch ex As Exception
                Dim EveLog As New RgCtrl.Cl_EventLog
                Dim EveLogRtn As Boolean = EveLog.EventLogWrite("使用データの更新に失敗しました。試薬管理システム2ndDB", 1)
                ' A mirror failure still returns the first database's result, so the usage state
                ' can differ between the two databases after this call.
                Return ret
            Finally
                RgCtrlCon2.Close()
            End Try
        End If


        Return ret

    End Function

    '------------------------------------------
    '機能：出庫コントロールＮＯ明細データ書き込み(出庫＋使用終了)
    '引数：RgCtrlNoDtl ：管理NO明細
    '          ShipYmd ：出庫日
    '             UpM  ：更新者
    '返値：
    '備考：
    '------------------------------------------
    Public Function RgShuKoCtrlNoDtlEnd(RgCtrlNoDtl As String, ShipYmd As String, UpM As String) As Integer
        ' Records the dispatch and the end of use in a single procedure call on each database, so
        ' there is no step between them where only one has been applied.
        Dim ret As Integer = -1

        Dim RgCtrlCon As New SqlClient.SqlConnection(My.Settings.RgCtrlDBConnectionString)
        Dim RgCtrlCon2 As New SqlClient.SqlConnection(My.Settings.RgCtrlDB2ConnectionString)
        Dim sqlCmd As New SqlClient.SqlCommand

        With sqlCmd
            .CommandText = "Rg_ShuKoCtrlNoDtlEnd"
            .Connection = RgCtrlCon
            .CommandType = CommandType.StoredProcedure
            .Parameters.Add(New SqlClient.SqlParameter("@RETURN_VALUE", 0)).Direction = ParameterDirection.ReturnValue

            .Parameters.Add("@RgCtrlNoDtl", SqlDbType.VarChar, 18).Value = RgCtrlNoDtl
            ' ShipYmd is passed through as given, limited to 8 characters.
            .Parameters.Add("@ShipYmd", SqlDbType.VarChar, 8).Value = ShipYmd
            .Parameters.Add("@UpM", SqlDbType.VarChar, 10).Value = UpM

        End With

        sqlCmd.Connection = RgCtrlCon
        Try
            RgCtrlCon.Open()
            sqlCmd.ExecuteNonQuery()
            ret = Convert.ToInt32(sqlCmd.Parameters("@RETURN_VALUE").Value)
        Catch ex As Exception
            Dim EveLog As New RgCtrl.Cl_EventLog
            Dim EveLogRtn As Boolean = EveLog.EventLogWrite("出庫・使用済みデータの書き込みに失敗しました。試薬管理システム", 1)
            ' 0 here means neither the dispatch nor the end of use was recorded in the first
            ' database, and the second was not attempted.
            Return 0
        Finally
            RgCtrlCon.Close()
        End Try
        '試薬管理システム2(オーダーアサインシステムDB)
        If My.Settings.SecondDB_Use Then
            sqlCmd.Connection = RgCtrlCon2
            Try
                RgCtrlCon2.Open()
                sqlCmd.ExecuteNonQuery()
            Catch ex As Exception
                Dim EveLog As New RgCtrl.Cl_EventLog
                Dim EveLogRtn As Boolean = EveLog.EventLogWrite("出庫・使用済みデータの書き込みに失敗しました。試薬管理システム2ndDB", 1)
                ' Same outcome as the final Return: the caller gets the first database's code even
                ' though the second database was left without this record.
                Return ret
            Finally
                RgCtrlCon2.Close()
            End Try
        End If

        Return ret

    End Function

End Class

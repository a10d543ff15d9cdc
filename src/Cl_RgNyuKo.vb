' Reads and changes reagent stock entries in RgDaReagent, always through stored procedures on the
' main database from RgCtrlDBConnectionString. Each write method runs its procedure on the main
' database first. Only if that succeeds and the SecondDB_Use setting is on does it run the very
' same command again against the database from RgCtrlDB2ConnectionString, so both databases
' receive identical parameter values. Writes return the main procedure's return value, or 0 when
' the main write fails. Reads return the first result table of a procedure, or a column-less empty
' table if the read fails.
Option Explicit On


Imports System.Data.SqlClient

''' <summary>
''' Has no fields; every method opens and closes its own connections, so calls do not affect one
''' another.
''' </summary>
Public Class Cl_RgNyuKo

    ''' <summary>
    ''' RgDaReagentデータ読み出し
    ''' </summary>
    Public Function RgReagentRead(ByVal StaOrderYmd As String, _
                                  ByVal EndOrderYmd As String, _
                                  ByVal DealerNo As Integer, _
                                  ByVal GrpSysNo As Integer, _
                                  ByVal DeviceNo As Integer, _
                                  Optional ByVal JyoKyoFlg As Integer = 0) As DataTable

        Dim dtRgNyuKo As New DataTable

        Dim cnSQL As New SqlClient.SqlConnection(My.Settings.RgCtrlDBConnectionString)
        Dim SqlCmd As New SqlClient.SqlCommand
        With SqlCmd
            .CommandText = "Rg_DaReagentRead"
            .Connection = cnSQL
            .CommandType = CommandType.StoredProcedure
            .Parameters.Add("@StaOrderYmd", SqlDbType.VarChar, 8).Value = StaOrderYmd
            .Parameters.Add("@EndOrderYmd", SqlDbType.VarChar, 8).Value = EndOrderYmd
            .Parameters.Add("@DealerNo", SqlDbType.Int).Value = DealerNo
            .Parameters.Add("@GrpSysNo", SqlDbType.Int).Value = GrpSysNo
            .Parameters.Add("@DeviceNo", SqlDbType.Int).Value = DeviceNo
            ' JyoKyoFlg is 0 when the caller omits it; the procedure decides what each value
            ' selects.
            .Parameters.Add("@JyoKyoFlg", SqlDbType.Int).Value = JyoKyoFlg
        End With

        Dim sdAd As New SqlClient.SqlDataAdapter(SqlCmd)
        Dim dsI As New DataSet

        Try
            sdAd.Fill(dsI)
        Catch ex As Exception
            Dim objEventLogCtl As New Cl_EventLog
            Dim ret As Boolean = objEventLogCtl.EventLogWrite("RgDaReagentの読出しに失敗しました。試薬管理システム", 1)
            Return dtRgNyuKo
        Finally
            cnSQL.Close()
        End Try

        ' Unlike the RgMsMaster reads, the result is returned even with zero rows, so on success
        ' callers always get the procedure's columns. Only a failed read yields the column-less
        ' table.
        dtRgNyuKo = dsI.Tables(0)
        Return dtRgNyuKo
    End Function

    ''' <summary>
    ''' RgDaReagaentにデータ追加(入庫)
    ''' </summary>
    Public Function RgReagentAdd(ByVal DelivedDay As String, _
                                  ByVal RgSysNo As String, _
                                  ByVal Seq As Short, _
                                  ByVal ExpYmd As String, _
                                  ByVal LotNo As String, _
                                  ByVal StockedCom As String, _
                                  ByVal AddM As String) As Integer
        ' Returns the procedure's return value from the main database, or 0 if its write fails.
        Dim iI As Integer = -1

        Dim cnSQL As New SqlClient.SqlConnection(My.Settings.RgCtrlDBConnectionString)
        ' Both connections are built up front, but the second one is opened only when SecondDB_Use
        ' is on.
        Dim cnSQL2end As New SqlClient.SqlConnection(My.Settings.RgCtrlDB2ConnectionString)

        Dim SqlCmd As New SqlClient.SqlCommand
        With SqlCmd
            .CommandText = "Rg_DaReagentAdd"
            .Connection = cnSQL
            .CommandType = CommandType.StoredProcedure
            ' This parameter picks up the integer the procedure returns. A mirror run reuses the
            ' command and overwrites it, which is why the main result is copied into iI straight
            ' after the first execution.
            .Parameters.Add(New SqlClient.SqlParameter("@RETURN_VALUE", 0)).Direction = ParameterDirection.ReturnValue
            .Parameters.Add("@DelivedDay", SqlDbType.VarChar, 8).Value = DelivedDay
            .Parameters.Add("@RgSysNo", SqlDbType.VarChar, 6).Value = RgSysNo
            .Parameters.Add("@Seq", SqlDbType.SmallInt).Value = Seq
            .Parameters.Add("@ExpYmd", SqlDbType.VarChar, 8).Value = ExpYmd
            .Parameters.Add("@LotNo", SqlDbType.VarChar, 20).Value = LotNo
            .Parameters.Add("@StockedCom", SqlDbType.VarChar, 40).Value = StockedCom
            .Parameters.Add("@AddM", SqlDbType.VarChar, 10).Value = AddM
        End With

        '在庫データの書込
        SqlCmd.Connection = cnSQL
        Try
            cnSQL.Open()
            SqlCmd.ExecuteNonQuery()
            ' Convert.ToInt32 sits inside the Try, so a return value that cannot be converted is
            ' treated like a failed write and yields 0.
            iI = Convert.ToInt32(SqlCmd.Parameters("@RETURN_VALUE").Value)
        Catch ex As Exception
            Dim objEventLogCtl As New Cl_EventLog
            Dim ret As Boolean = objEventLogCtl.EventLogWrite("試薬データの書き込みに失敗しました。試薬管理システム", 1)
            ' Returning here skips the second database, so the second database gets the call only
            ' after the main write went through.
            Return 0
        Finally
            cnSQL.Close()
        End Try

        '★★★ガジェットへの入庫データをセットする場合★★★
        If My.Settings.SecondDB_Use = True Then
            'Gadget用在庫データの書込 20141027追加
            SqlCmd.Connection = cnSQL2end
            ' The mirror runs only after the main write succeeded. If it fails, the main
            ' database's return value is still returned, as it holds the new entry.
            Try
                ' The command keeps its parameters and values from the main run; only the
                ' connection was swapped, so the second database receives an identical
                ' Rg_DaReagentAdd call.
                cnSQL2end.Open()
                SqlCmd.ExecuteNonQuery()
            Catch ex As Exception
                Dim objEventLogCtl As New Cl_EventLog
                Dim ret As Boolean = objEventLogCtl.EventLogWrite("試薬データの書き込みに失敗しました。試薬管理システム2ndDB", 1)
                Return iI
            Finally
                cnSQL2end.Close()
            End Try
        End If
        '★★★ガジェットへの入庫データをセットする場合★★★

        Return iI

    End Function

    ''' <summary>
    ''' RgDaReagentにデータの削除
    ''' </summary>
    Public Function RgReagentDel(ByVal RgCtrlNo As String, ByVal UpM As String, ByVal DelFlg As String) As Integer
        ' Holds -1 only until the main procedure returns; every exit either replaces it with that
        ' return value or returns 0.
        Dim iI As Integer = -1

        Dim cnSQL As New SqlClient.SqlConnection(My.Settings.RgCtrlDBConnectionString)
        Dim cnSQL2end As New SqlClient.SqlConnection(My.Settings.RgCtrlDB2ConnectionString)
        Dim SqlCmd As New SqlClient.SqlCommand
        With SqlCmd
            .CommandText = "Rg_DaReagentDel"
            .Connection = cnSQL
            .CommandType = CommandType.StoredProcedure
            .Parameters.Add(New SqlClient.SqlParameter("@RETURN_VALUE", 0)).Direction = ParameterDirection.ReturnValue
            ' RgCtrlNo picks the entry, up to 16 characters; DelFlg is a single character whose
            ' meaning is set by Rg_DaReagentDel.
            .Parameters.Add("@RgCtrlNo", SqlDbType.VarChar, 16).Value = RgCtrlNo
            .Parameters.Add("@UpM", SqlDbType.VarChar, 10).Value = UpM
            .Parameters.Add("@DelFlg", SqlDbType.VarChar, 1).Value = DelFlg
        End With

        '在庫データの書込
        SqlCmd.Connection = cnSQL
        Try
            cnSQL.Open()
            SqlCmd.ExecuteNonQuery()
            iI = Convert.ToInt32(SqlCmd.Parameters("@RETURN_VALUE").Value)
        Catch ex As Exception
            Dim objEventLogCtl As New Cl_EventLog
            Dim ret As Boolean = objEventLogCtl.EventLogWrite("試薬データの削除に失敗しました。試薬管理システム", 1)
            ' As in RgReagentAdd, this exit skips the mirror, so the second database is not
            ' touched when the main delete fails.
            Return 0
        Finally
            cnSQL.Close()
        End Try

        '★★★ガジェットで使用する場合追加 20141027追加
        If My.Settings.SecondDB_Use = True Then
            ' The same command object is reused, so RgCtrlNo, UpM and DelFlg reach the second
            ' database unchanged. Its fresh return value is not read.
            SqlCmd.Connection = cnSQL2end
            '在庫データの書込
            Try
                cnSQL2end.Open()
                SqlCmd.ExecuteNonQuery()
            Catch ex As Exception
                Dim objEventLogCtl As New Cl_EventLog
                Dim ret As Boolean = objEventLogCtl.EventLogWrite("試薬データの削除に失敗しました。試薬管理システム2ndDB", 1)
                ' Reached only after the main delete went through, so the two databases can now
                ' differ.
                Return iI
            Finally
                cnSQL2end.Close()
            End Try
        End If
        '★★★ガジェットで使用する場合追加 20141027追加

        Return iI

    End Function

    ''' <summary>
    ''' RgDaReagentデータの更新
    ''' </summary>
    Public Function RgReagentUpd(ByVal RgCtrlNo As String, _
                                    ByVal StockedCom As String, _
                                    ByVal UpM As String) As Integer
        Dim iI As Integer = -1

        Dim cnSQL As New SqlClient.SqlConnection(My.Settings.RgCtrlDBConnectionString)
        Dim cnSQL2end As New SqlClient.SqlConnection(My.Settings.RgCtrlDB2ConnectionString)
        Dim SqlCmd As New SqlClient.SqlCommand
        With SqlCmd
            .CommandText = "Rg_DaReagentUpd"
            .Connection = cnSQL
            .CommandType = CommandType.StoredProcedure
            .Parameters.Add(New SqlClient.SqlParameter("@RETURN_VALUE", 0)).Direction = ParameterDirection.ReturnValue
            .Parameters.Add("@RgCtrlNo", SqlDbType.VarChar, 16).Value = RgCtrlNo
            .Parameters.Add("@StockedCom", SqlDbType.VarChar, 40).Value = StockedCom
            .Parameters.Add("@UpM", SqlDbType.VarChar, 10).Value = UpM
        End With
        '在庫データの書込
        SqlCmd.Connection = cnSQL
        Try
            cnSQL.Open()
            SqlCmd.ExecuteNonQuery()
            ' Captured before any mirror run can overwrite the return parameter, so the caller
            ' always sees the main database's result.
            iI = Convert.ToInt32(SqlCmd.Parameters("@RETURN_VALUE").Value)
        Catch ex As Exception
            Dim objEventLogCtl As New Cl_EventLog
            Dim ret As Boolean = objEventLogCtl.EventLogWrite("試薬データの更新に失敗しました。試薬管理システム", 1)
            Return 0
        Finally
            cnSQL.Close()
        End Try

        '★★★ガジェットで使用する場合追加 20141027追加
        If My.Settings.SecondDB_Use = True Then
            ' Only RgCtrlNo, StockedCom and UpM are sent again. A second database without a
            ' matching Rg_DaReagentUpd ends up in the Catch below, while the main update stays in
            ' place.
            SqlCmd.Connection = cnSQL2end
            '在庫データの書込
            Try
                cnSQL2end.Open()
                SqlCmd.ExecuteNonQuery()
            Catch ex As Exception
                Dim objEventLogCtl As New Cl_EventLog
                Dim ret As Boolean = objEventLogCtl.EventLogWrite("試薬データの更新に失敗しました。試薬管理システム2ndDB", 1)
                ' Reached only after the main update went through, so the two databases can now
                ' differ.
                Return iI
            Finally
                cnSQL2end.Close()
            End Try
        End If
        '★★★ガジェットで使用する場合追加 20141027追加

        Return iI

    End Function

    ''' <summary>
    ''' RgDaReagentから1件読み出し
    ''' </summary>
    Public Function RgReagentSel(ByVal RgCtrlNo As String) As DataTable

        Dim dtRgNyuKo As New DataTable

        Dim cnSQL As New SqlClient.SqlConnection(My.Settings.RgCtrlDBConnectionString)
        Dim SqlCmd As New SqlClient.SqlCommand
        With SqlCmd
            .CommandText = "Rg_DaReagentSel"

            .Connection = cnSQL
            .CommandType = CommandType.StoredProcedure

            ' Looks up by the control number alone; the returned table holds whatever rows
            ' Rg_DaReagentSel selects for it.
            .Parameters.Add("@RgCtrlNo", SqlDbType.VarChar, 16).Value = RgCtrlNo
        End With

        Dim sdAd As New SqlClient.SqlDataAdapter(SqlCmd)
        Dim dsI As New DataSet

        Try
            sdAd.Fill(dsI)
        Catch ex As Exception
            Dim objEventLogCtl As New Cl_EventLog
            Dim ret As Boolean = objEventLogCtl.EventLogWrite("注文中照会に失敗しました。試薬管理システム", 1)
            Return dtRgNyuKo
        Finally
            cnSQL.Close()
        End Try

        ' Same return rule as RgReagentRead: zero rows still give the procedure's columns, and
        ' only a failed read gives the column-less table.
        dtRgNyuKo = dsI.Tables(0)
        Return dtRgNyuKo
    End Function

    ''' <summary>
    ''' RgDaReagen入庫数読み込み
    ''' </summary>
    Public Function RgReagentNyuKo(ByVal StaOrderYmd As String, _
                              ByVal EndOrderYmd As String, _
                                      ByVal DealerNo As Integer, _
                                      ByVal GrpSysNo As Integer, _
                                      ByVal DeviceNo As Integer, _
                                      Optional ByVal JyoKyoFlg As Integer = 0) As DataTable

        Dim dtRgNyuKo As New DataTable

        Dim cnSQL As New SqlClient.SqlConnection(My.Settings.RgCtrlDBConnectionString)
        Dim SqlCmd As New SqlClient.SqlCommand
        With SqlCmd
            ' Takes the same filters and defaults as RgReagentRead; the two methods differ only in
            ' which procedure builds the result.
            .CommandText = "Rg_DaReagentNyuKo"

            .Connection = cnSQL
            .CommandType = CommandType.StoredProcedure

            .Parameters.Add("@StaOrderYmd", SqlDbType.VarChar, 8).Value = StaOrderYmd
            .Parameters.Add("@EndOrderYmd", SqlDbType.VarChar, 8).Value = EndOrderYmd
            .Parameters.Add("@DealerNo", SqlDbType.Int).Value = DealerNo
            .Parameters.Add("@GrpSysNo", SqlDbType.Int).Value = GrpSysNo
            .Parameters.Add("@DeviceNo", SqlDbType.Int).Value = DeviceNo
            .Parameters.Add("@JyoKyoFlg", SqlDbType.Int).Value = JyoKyoFlg
        End With

        Dim sdAd As New SqlClient.SqlDataAdapter(SqlCmd)
        Dim dsI As New DataSet

        Try
            sdAd.Fill(dsI)
        Catch ex As Exception
            Dim objEventLogCtl As New Cl_EventLog
            Dim ret As Boolean = objEventLogCtl.EventLogWrite("RgDaReagent入庫データの読出しに失敗しました。試薬管理システム", 1)
            Return dtRgNyuKo
        Finally
            cnSQL.Close()
        End Try

        ' Only the first result set is returned; any further result sets the procedure produces
        ' stay in dsI and are dropped.
        dtRgNyuKo = dsI.Tables(0)
        Return dtRgNyuKo
    End Function

End Class

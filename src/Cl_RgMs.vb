''' <summary>
''' Reads and writes the RgMsMaster table in the database named by the RgCtrlDBConnectionString
''' setting, using a new connection on each call. Inserts use a parameterized text INSERT, and the
''' duplicate check runs a text SELECT. The list and count reads call stored procedures through a
''' SqlDataAdapter. No state is kept between calls, so the methods can be called in any order.
''' Failures are written to the event log through Cl_EventLog; the insert also shows a message box
''' and returns 0, while the reads hand back an empty DataTable with no columns.
''' </summary>
Public Class Cl_RgMs

    ''' <summary>
    ''' RgMsMasterへのデータの書き込み
    ''' </summary>
    Public Function RgMasterAdd(ByVal RgSysNo As String, _
                                    ByVal Seq As Short, _
                                    ByVal RgID As String, _
                                    ByVal RgName As String, _
                                    ByVal RgRya As String, _
                                    ByVal DealerNo As Integer, _
                                    ByVal MakerSysNo As String, _
                                    ByVal GrpSysNo As Integer, _
                                    ByVal ItemNo As String, _
                                    ByVal StdVol As String, _
                                    ByVal Price As Integer, _
                                    ByVal OrderCnt As Byte, _
                                    ByVal OrderSet As Byte, _
                                    ByVal BarCodOut As Byte, _
                                    ByVal BarCodTyp As Byte, _
                                    ByVal StaSet As Byte, _
                                    ByVal CodSta As Byte, _
                                    ByVal CodEnd As Byte, _
                                    ByVal ExpSta As Byte, _
                                    ByVal ExpEnd As Byte, _
                                    ByVal ExpTyp As Byte, _
                                    ByVal LotSta As Byte, _
                                    ByVal LotEnd As Byte, _
                                    ByVal RgCod As String, _
                                    ByVal DeviceFlg As Byte, _
                                    ByVal DeviceNo As Integer, _
                                    ByVal KouCod As Integer, _
                                    ByVal Rsv1 As String, _
                                    ByVal Rsv2 As String, _
                                    ByVal Rsv3 As String, _
                                    ByVal AddDate As Date, _
                                    ByVal AddM As String, _
                                    ByVal UppDate As String, _
                                    ByVal UpM As String, _
                                    ByVal DelFlg As String) As Integer

        ' Each call makes its own connection and closes it in the Finally below, so nothing stays
        ' open after the method returns, whether it succeeds or fails.
        Dim cnSQL As New SqlClient.SqlConnection(My.Settings.RgCtrlDBConnectionString)

        Dim SqlCmd As New SqlClient.SqlCommand
        With SqlCmd
            ' The column list and the VALUES list must keep the same order and count (35 each),
            ' matching the 35 parameters added below. A new column has to go into both strings and
            ' also get its own parameter.
            .CommandText = "INSERT INTO RgMsMaster " _
                            & "(RgSysNo,Seq,RgID,RgName,RgRya,DealerNo " _
                            & ",MakerSysNo,GrpSysNo,ItemNo,StdVol,Price,OrderCnt,OrderSet,BarCodOut " _
                            & ",BarCodTyp,StaSet,CodSta,CodEnd,ExpSta,ExpEnd,ExpTyp,LotSta,LotEnd,RgCod,DeviceFlg,DeviceNo,KouCod,Rsv1,Rsv2,Rsv3,AddDate,AddM,UppDate,UpM,DelFlg)" _
                            & "VALUES(@RgSysNo,@Seq,@RgID,@RgName,@RgRya,@DealerNo,@MakerSysNo,@GrpSysNo,@ItemNo,@StdVol,@Price,@OrderCnt,@OrderSet,@BarCodOut," _
                            & "@BarCodTyp,@StaSet,@CodSta,@CodEnd,@ExpSta,@ExpEnd,@ExpTyp,@LotSta,@LotEnd,@RgCod,@DeviceFlg,@DeviceNo,@KouCod,@Rsv1,@Rsv2,@Rsv3,@AddDate,@AddM,@UppDate,@UpM,@DelFlg)"


            .CommandType = CommandType.Text
            ' Byte arguments map to TinyInt and the Short maps to SmallInt, and these ranges match
            ' the VB types, so these values fit their columns as passed. For each VarChar
            ' parameter, the declared size caps how much of the string is sent.
            .Parameters.Add("@RgSysNo", SqlDbType.VarChar, 6).Value = RgSysNo
            .Parameters.Add("@Seq", SqlDbType.SmallInt).Value = Seq
            .Parameters.Add("@RgID", SqlDbType.VarChar, 4).Value = RgID
            .Parameters.Add("@RgName", SqlDbType.VarChar, 200).Value = RgName
            .Parameters.Add("@RgRya", SqlDbType.VarChar, 200).Value = RgRya
            .Parameters.Add("@DealerNo", SqlDbType.Int).Value = DealerNo
            .Parameters.Add("@MakerSysNo", SqlDbType.VarChar, 7).Value = MakerSysNo
            .Parameters.Add("@GrpSysNo", SqlDbType.Int).Value = GrpSysNo
            .Parameters.Add("@ItemNo", SqlDbType.VarChar, 100).Value = ItemNo
            .Parameters.Add("@StdVol", SqlDbType.VarChar, 100).Value = StdVol
            .Parameters.Add("@Price", SqlDbType.Int).Value = Price
            .Parameters.Add("@OrderCnt", SqlDbType.TinyInt).Value = OrderCnt
            .Parameters.Add("@OrderSet", SqlDbType.TinyInt).Value = OrderSet
            .Parameters.Add("@BarCodOut", SqlDbType.TinyInt).Value = BarCodOut
            .Parameters.Add("@BarCodTyp", SqlDbType.TinyInt).Value = BarCodTyp
            .Parameters.Add("@StaSet", SqlDbType.TinyInt).Value = StaSet
            .Parameters.Add("@CodSta", SqlDbType.TinyInt).Value = CodSta
            .Parameters.Add("@CodEnd", SqlDbType.TinyInt).Value = CodEnd
            .Parameters.Add("@ExpSta", SqlDbType.TinyInt).Value = ExpSta
            .Parameters.Add("@ExpEnd", SqlDbType.TinyInt).Value = ExpEnd
            .Parameters.Add("@ExpTyp", SqlDbType.TinyInt).Value = ExpTyp
            .Parameters.Add("@LotSta", SqlDbType.TinyInt).Value = LotSta
            .Parameters.Add("@LotEnd", SqlDbType.TinyInt).Value = LotEnd
            .Parameters.Add("@RgCod", SqlDbType.VarChar, 20).Value = RgCod
            .Parameters.Add("@DeviceFlg", SqlDbType.TinyInt).Value = DeviceFlg
            .Parameters.Add("@DeviceNo", SqlDbType.Int).Value = DeviceNo
            .Parameters.Add("@KouCod", SqlDbType.Int).Value = KouCod
            .Parameters.Add("@Rsv1", SqlDbType.VarChar, 20).Value = Rsv1
            .Parameters.Add("@Rsv2", SqlDbType.VarChar, 20).Value = Rsv2
            .Parameters.Add("@Rsv3", SqlDbType.VarChar, 20).Value = Rsv3
            ' SmallDateTime stores time only to the minute, so any seconds in the passed Date are
            ' rounded away. UppDate, by contrast, is sent as a plain string of up to 23
            ' characters.
            .Parameters.Add("@AddDate", SqlDbType.SmallDateTime).Value = AddDate
            .Parameters.Add("@AddM", SqlDbType.VarChar, 10).Value = AddM
            .Parameters.Add("@UppDate", SqlDbType.VarChar, 23).Value = UppDate
            .Parameters.Add("@UpM", SqlDbType.VarChar, 10).Value = "SeqUp"
            .Parameters.Add("@DelFlg", SqlDbType.VarChar, 1).Value = DelFlg
        End With

        SqlCmd.Connection = cnSQL

        '在庫データの書込
        Try
            ' Open and execute share one Try, so a failed open and a rejected insert take the same
            ' path: an event-log entry, a message box showing the exception text, and a return of
            ' 0.
            cnSQL.Open()
            SqlCmd.ExecuteNonQuery()
        Catch ex As Exception
            Dim objEventLogCtl As New Cl_EventLog
            Dim ret As Boolean = objEventLogCtl.EventLogWrite("試薬マスターの書き込みに失敗しました。試薬管理システム", 1)
            MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return 0
        Finally
            ' Also runs when Open itself failed; Close on a connection that is not open has no
            ' effect.
            cnSQL.Close()
        End Try

        ' Reached only when ExecuteNonQuery returned without throwing. The affected-row count is
        ' not checked, so callers get 1 for success and 0 for any failure.
        Return 1
    End Function

    ''' <summary>
    ''' RgCod重複チェック
    ''' </summary>
    Public Function RgCodCheck(ByVal RgSysNo As String, ByVal RgCod As String) As DataTable
        ' This table is returned as-is both when the query fails and when no row matches. In
        ' either case callers get a table with no columns, so they must test Rows.Count rather
        ' than look up RgSysNo or RgName.
        Dim dtScheck As New DataTable

        Dim cnSQL As New SqlClient.SqlConnection(My.Settings.RgCtrlDBConnectionString)
        Dim SqlCmd As New SqlClient.SqlCommand
        With SqlCmd
            ' Finds other reagents that already use this RgCod. The NOT EXISTS clause keeps, for
            ' each RgSysNo, only its row with the highest Seq, and the RgSysNo test drops every
            ' row of the passed reagent. Example: R1 has Seq 1 with RgCod X and Seq 2 with RgCod
            ' Y. Checking X for R2 then returns nothing, because only R1's Seq 2 counts.
            .CommandText = "SELECT RgSysNo,RgName FROM RgMsMaster as A WHERE RgCod = @RgCod and (Not RgSysNo = @RgSysNo) and NOT EXISTS (SELECT RgSysNo, Seq FROM RgMsMaster WHERE (RgSysNo = A.RgSysNo) AND (Seq > A.Seq));"

            .Connection = cnSQL
            .CommandType = CommandType.Text
            .Parameters.Add("@RgSysNo", SqlDbType.VarChar, 6).Value = RgSysNo
            .Parameters.Add("@RgCod", SqlDbType.VarChar, 20).Value = RgCod
        End With

        Dim sdAd As New SqlClient.SqlDataAdapter(SqlCmd)
        Dim dsI As New DataSet

        Try
            ' When handed a closed connection, Fill opens and closes it itself, so in the normal
            ' case the Close in Finally finds it already closed.
            sdAd.Fill(dsI)
        Catch ex As Exception
            Dim objEventLogCtl As New Cl_EventLog
            Dim ret As Boolean = objEventLogCtl.EventLogWrite("RgCodの読出しに失敗しました。試薬管理システム", 1)
            Return dtScheck
        Finally
            cnSQL.Close()
        End Try

        ' With zero rows, the schema Fill built is dropped and the column-less table is returned
        ' instead.
        If dsI.Tables(0).Rows.Count = 0 Then
            Return dtScheck
        End If

        dtScheck = dsI.Tables(0)
        Return dtScheck
    End Function

    ''' <summary>
    ''' RgMsMasterを読み出し
    ''' </summary>
    Public Function RgMsMaterRead() As DataTable
        Dim dtRgMaterLst As New DataTable

        Dim cnSQL As New SqlClient.SqlConnection(My.Settings.RgCtrlDBConnectionString)
        Dim SqlCmd As New SqlClient.SqlCommand
        With SqlCmd
            ' Rg_MasterLst takes no parameters; the columns and row order of the result come
            ' straight from the procedure.
            .CommandText = "Rg_MasterLst"

            .Connection = cnSQL
            .CommandType = CommandType.StoredProcedure
        End With

        Dim sdAd As New SqlClient.SqlDataAdapter(SqlCmd)
        Dim dsI As New DataSet

        Try
            sdAd.Fill(dsI)
        Catch ex As Exception
            Dim objEventLogCtl As New Cl_EventLog
            Dim ret As Boolean = objEventLogCtl.EventLogWrite("RgMsMasterリストの読出しに失敗しました。試薬管理システム", 1)
            Return dtRgMaterLst
        Finally
            cnSQL.Close()
        End Try

        ' As in RgCodCheck, an empty result and a failed read both return the same column-less
        ' table.
        If dsI.Tables(0).Rows.Count = 0 Then
            Return dtRgMaterLst
        End If

        dtRgMaterLst = dsI.Tables(0)
        Return dtRgMaterLst
    End Function

    ''' <summary>
    ''' RgMsMasterのデータ件数
    ''' </summary>
    Public Function RgMsMaterCount(ByVal CntSel As Integer) As DataTable
        Dim dtRgNyuKo As New DataTable

        Dim cnSQL As New SqlClient.SqlConnection(My.Settings.RgCtrlDBConnectionString)
        Dim SqlCmd As New SqlClient.SqlCommand
        With SqlCmd
            .CommandText = "Rg_MasterCount"

            .Connection = cnSQL
            .CommandType = CommandType.StoredProcedure

            ' CntSel is passed through unchanged; what it selects and the shape of the result are
            ' decided by Rg_MasterCount.
            .Parameters.Add("@CntSel", SqlDbType.Int).Value = CntSel
        End With

        Dim sdAd As New SqlClient.SqlDataAdapter(SqlCmd)
        Dim dsI As New DataSet

        Try
            sdAd.Fill(dsI)
        Catch ex As Exception
            Dim objEventLogCtl As New Cl_EventLog
            Dim ret As Boolean = objEventLogCtl.EventLogWrite("RgMsMaster在庫リストの読出しに失敗しました。試薬管理システム", 1)
            Return dtRgNyuKo
        Finally
            cnSQL.Close()
        End Try

        If dsI.Tables(0).Rows.Count = 0 Then
            Return dtRgNyuKo
        End If

        dtRgNyuKo = dsI.Tables(0)
        Return dtRgNyuKo
    End Function

End Class

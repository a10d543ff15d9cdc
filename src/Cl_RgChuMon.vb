''' <summary>
''' Reads and writes order records through SQL Server stored procedures. The two read methods fill a
''' DataSet on the primary connection through a SqlDataAdapter and return its first table, or an
''' empty table after logging a failure. The write methods run their procedure on the primary first
''' and take its return value. Only after that, and only when SecondDB_Use is set, do they run the
''' same command object against the second connection. Each call builds its own connections and
''' command, so no state is shared between calls, and errors go to the event log through Cl_EventLog
''' instead of being thrown to the caller.
''' </summary>
Public Class Cl_RgChuMon

    ''' <summary>
    ''' 注文情報１日分を読み込む
    ''' </summary>
    Function RgOrderRead(ByVal StaOrderYmd As String, ByVal EndOrderYmd As String, ByVal DealerNo As Integer, _
                         ByVal GrpSysNo As Integer, ByVal DeviceNo As Integer, Optional ByVal HaChu As Integer = 0) As DataTable
        ' Every argument is handed to Rg_DaOrderRead unchanged. The range and filter logic live in
        ' the procedure, and this method only packages the rows it returns.
        Dim dbCmd As SqlClient.SqlCommand           ''コマンドオブジェクト
        Dim sdAdapt As System.Data.SqlClient.SqlDataAdapter ''データアダプタ
        Dim dSet As System.Data.DataSet                     ''データセットオブジェクト
        ' Created empty up front so the failure path can return a table with no rows rather than
        ' Nothing, and callers can test Rows.Count in both cases.
        Dim dTable As New DataTable                         ''戻りデータテーブル

        ''接続オブジェクのインスタンス生成（コネクション文字列はWEBオプションファイル）
        Dim dbCon As New SqlClient.SqlConnection(My.Settings.RgCtrlDBConnectionString)

        ''コマンドオブジェクトのインスタンス生成
        dbCmd = New SqlClient.SqlCommand

        ''コマンドに関連付けるプロシージャの設定
        With dbCmd
            .CommandText = "Rg_DaOrderRead"
            .Connection = dbCon
            ' StoredProcedure makes SqlClient call the procedure by name with named parameters, so
            ' the parameter names below must match the procedure's own.
            .CommandType = CommandType.StoredProcedure

            ''パラメータの設定
            .Parameters.Add("@StaOrderYmd", SqlDbType.VarChar, 8).Value = StaOrderYmd
            ' Both dates are declared as eight-character VarChar and are passed through as given,
            ' so the caller must format them the way the procedure expects. No conversion happens
            ' here.
            .Parameters.Add("@EndOrderYmd", SqlDbType.VarChar, 8).Value = EndOrderYmd
            .Parameters.Add("@DealerNo", SqlDbType.Int).Value = DealerNo
            .Parameters.Add("@GrpSysNo", SqlDbType.Int).Value = GrpSysNo
            .Parameters.Add("@DeviceNo", SqlDbType.Int).Value = DeviceNo
            ' When the caller omits HaChu, 0 is still sent as a value, so the procedure always
            ' receives all six parameters.
            .Parameters.Add("@HaChu", SqlDbType.Int).Value = HaChu
        End With

        ''SqlClient.SqlDataAdapterオブジェクトのインスタンス生成
        sdAdapt = New SqlClient.SqlDataAdapter(dbCmd)

        ''データセットオブジェクトのインスタンス生成
        dSet = New System.Data.DataSet

        ''データセットオブジェクトの作成
        Try
            ' Fill opens the closed connection itself and closes it again when done, which is why
            ' no Open call appears here. The Close in Finally covers the path where Fill throws.
            sdAdapt.Fill(dSet)
        Catch ex As Exception
            ''イベントログ書き込み
            Dim Cl_EventLog As New Cl_EventLog
            ' The exception's own message is discarded. Only this fixed text reaches the event
            ' log, and the result of the log write is not checked.
            Dim LogWR As Boolean = Cl_EventLog.EventLogWrite("RgDaOrderの読出しに失敗しました。試薬管理システム", 1)
            ' Returning from inside Catch still runs the Finally block, so the connection is
            ' closed before the empty table goes back.
            Return dTable
        Finally
            ''接続クローズ
            dbCon.Close()
        End Try

        ''戻りデータテーブル生成
        dTable = dSet.Tables(0)

        ' Only the first result set is returned, and any further tables that Fill added to the
        ' DataSet are dropped.
        Return dTable
    End Function
    ''' <summary>
    ''' 注文中データを読み込む
    ''' </summary>
    Function RgOrderSel(ByVal RgSysNo As String, ByVal StaYmd As String) As DataTable
        ' Follows the same read pattern as RgOrderRead, but Rg_DaOrderSel is keyed by a system
        ' number and a start date.
        Dim dbCmd As SqlClient.SqlCommand           ''コマンドオブジェクト
        Dim sdAdapt As System.Data.SqlClient.SqlDataAdapter ''データアダプタ
        Dim dSet As System.Data.DataSet                     ''データセットオブジェクト
        Dim dTable As New DataTable                         ''戻りデータテーブル

        ''接続オブジェクのインスタンス生成（コネクション文字列はWEBオプションファイル）
        Dim dbCon As New SqlClient.SqlConnection(My.Settings.RgCtrlDBConnectionString)

        ''コマンドオブジェクトのインスタンス生成
        dbCmd = New SqlClient.SqlCommand

        ''コマンドに関連付けるプロシージャの設定
        With dbCmd
            .CommandText = "Rg_DaOrderSel"
            .Connection = dbCon
            .CommandType = CommandType.StoredProcedure

            ''パラメータの設定
            .Parameters.Add("@RgSysNo", SqlDbType.VarChar, 6).Value = RgSysNo
            ' StaYmd allows ten characters, two more than the date parameters of RgOrderRead.
            .Parameters.Add("@StaYmd", SqlDbType.VarChar, 10).Value = StaYmd
        End With

        ''SqlClient.SqlDataAdapterオブジェクトのインスタンス生成
        sdAdapt = New SqlClient.SqlDataAdapter(dbCmd)

        ''データセットオブジェクトのインスタンス生成
        dSet = New System.Data.DataSet

        ''データセットオブジェクトの作成
        Try
            sdAdapt.Fill(dSet)
        Catch ex As Exception
            ''イベントログ書き込み
            Dim Cl_EventLog As New Cl_EventLog
            Dim LogWR As Boolean = Cl_EventLog.EventLogWrite("注文中照会に失敗しました。試薬管理システム", 1)
            ' As in RgOrderRead, Finally closes the connection before this empty table is returned
            ' to the caller.
            Return dTable
        Finally
            ''接続クローズ
            dbCon.Close()
        End Try

        ''戻りデータテーブル生成
        dTable = dSet.Tables(0)

        Return dTable
    End Function
    ''' <summary>
    ''' 注文情報の追加
    ''' </summary>
    Public Function RgOrderAdd(ByVal OrderYmd As String, ByVal RgSysNo As String, _
                                  ByVal Seq As Short, ByVal OrderCnt As Short, _
                                  ByVal OrderAdj As Short, ByVal OrderCom As String, _
                                  ByVal AddM As String) As Integer

        ' Returns the procedure's return value from the primary database, or 0 if it fails. A
        ' failure of the second database is only logged. When SecondDB_Use is set, the same
        ' command with the same parameter values is then run on the second database.
        Dim ret As Integer = -1
        ' Both connections are constructed on every call, but constructing a SqlConnection does
        ' not open it. The second one is opened only inside the SecondDB_Use branch.
        Dim dbConA As New SqlClient.SqlConnection(My.Settings.RgCtrlDBConnectionString)
        Dim dbConB As New SqlClient.SqlConnection(My.Settings.RgCtrlDB2ConnectionString)
        Dim dbCmd As SqlClient.SqlCommand           ''コマンドオブジェクト

        ''コマンドオブジェクトのインスタンス生成
        dbCmd = New SqlClient.SqlCommand

        ''コマンドに関連付けるプロシージャの設定
        With dbCmd
            ' This command object is built once and later pointed at dbConB, so its procedure name
            ' and parameters serve both databases.
            .CommandText = "Rg_DaOrderAdd"
            .Connection = dbConA
            .CommandType = CommandType.StoredProcedure

            ''戻り値の設定（ストアドの戻り値用）
            .Parameters.Add(New SqlClient.SqlParameter("@RETURN_VALUE", 0)).Direction = _
                ParameterDirection.ReturnValue

            ''パラメータの設定
            .Parameters.Add("@OrderYmd", SqlDbType.VarChar, 8).Value = OrderYmd
            .Parameters.Add("@RgSysNo", SqlDbType.VarChar, 6).Value = RgSysNo
            ' Seq and the two counts are Short, so they already fit SmallInt's range of -32768 to
            ' 32767 before they are sent.
            .Parameters.Add("@Seq", SqlDbType.SmallInt).Value = Seq
            .Parameters.Add("@OrderCnt", SqlDbType.SmallInt).Value = OrderCnt
            .Parameters.Add("@OrderAdj", SqlDbType.SmallInt).Value = OrderAdj
            .Parameters.Add("@OrderCom", SqlDbType.VarChar, 40).Value = OrderCom
            ' A string longer than a parameter's declared size, for example an AddM of twelve
            ' characters against ten, is cut to that size when sent rather than rejected.
            .Parameters.Add("@AddM", SqlDbType.VarChar, 10).Value = AddM
        End With

        ''データの追加
        dbCmd.Connection = dbConA
        Try
            dbConA.Open()
            ' ExecuteNonQuery's row count is ignored. The outcome comes only from the procedure's
            ' return value, read on the next line.
            dbCmd.ExecuteNonQuery()
            ' The ReturnValue parameter is filled once the procedure finishes, and Convert.ToInt32
            ' turns it into ret, replacing the initial -1.
            ret = Convert.ToInt32(dbCmd.Parameters("@RETURN_VALUE").Value)
        Catch ex As Exception
            ''イベントログ書き込み
            Dim Cl_EventLog As New Cl_EventLog
            Dim LogWR As Boolean = Cl_EventLog.EventLogWrite("注文情報の書き込みに失敗しました。試薬管理システム", 1)
            ' Leaving here skips the mirror block entirely, so the second database is never
            ' touched when the primary write fails.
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
                ' The same command runs again with its parameter values from the primary run. ret
                ' is not read again afterwards, so the second database's return value never
                ' reaches the caller.
                dbCmd.ExecuteNonQuery()
            Catch ex As Exception
                ''イベントログ書き込み
                Dim Cl_EventLog As New Cl_EventLog
                ' The 2ndDB suffix is the only thing that tells this log entry apart from the
                ' primary failure message.
                Dim LogWR As Boolean = Cl_EventLog.EventLogWrite("注文情報の書き込みに失敗しました。試薬管理システム2ndDB", 1)
                ' The primary insert has already been applied and is not undone, so the two
                ' databases may now differ.
                Return ret
            Finally
                ''接続クローズ
                dbConB.Close()
            End Try
        End If

        ' Reached when the primary succeeded and either mirroring is off or the mirror also
        ' succeeded.
        Return ret
    End Function
    ''' <summary>
    ''' オーダー情報の削除
    ''' </summary>
    Public Function RgOrderDel(ByVal OrderYmd As String, ByVal OrderSeq As Short, _
                                  ByVal UpM As String, ByVal DelFlg As String) As Integer

        ' Same flow as RgOrderAdd: returns the primary's return value, or 0 when the primary
        ' fails. The mirror runs only after the primary succeeded.
        Dim ret As Integer = -1
        Dim dbConA As New SqlClient.SqlConnection(My.Settings.RgCtrlDBConnectionString)
        Dim dbConB As New SqlClient.SqlConnection(My.Settings.RgCtrlDB2ConnectionString)
        Dim dbCmd As SqlClient.SqlCommand           ''コマンドオブジェクト

        ''コマンドオブジェクトのインスタンス生成
        dbCmd = New SqlClient.SqlCommand

        ''コマンドに関連付けるプロシージャの設定
        With dbCmd
            .CommandText = "Rg_DaOrderDel"
            .Connection = dbConA
            .CommandType = CommandType.StoredProcedure

            ''戻り値の設定（ストアドの戻り値用）
            .Parameters.Add(New SqlClient.SqlParameter("@RETURN_VALUE", 0)).Direction = _
                ParameterDirection.ReturnValue

            ''パラメータの設定
            .Parameters.Add("@OrderYmd", SqlDbType.VarChar, 8).Value = OrderYmd
            ' The row is identified to the procedure by OrderYmd and OrderSeq, whereas RgOrderAdd
            ' sends RgSysNo and Seq instead.
            .Parameters.Add("@OrderSeq", SqlDbType.SmallInt).Value = OrderSeq
            .Parameters.Add("@UpM", SqlDbType.VarChar, 10).Value = UpM
            ' DelFlg is a single character. Anything longer is cut to its first character when
            ' sent.
            .Parameters.Add("@DelFlg", SqlDbType.VarChar, 1).Value = DelFlg
        End With

        ''データの削除
        dbCmd.Connection = dbConA
        Try
            dbConA.Open()
            dbCmd.ExecuteNonQuery()
            ' As in RgOrderAdd, the procedure's return value alone decides ret, and the count of
            ' affected rows is ignored.
            ret = Convert.ToInt32(dbCmd.Parameters("@RETURN_VALUE").Value)
        Catch ex As Exception
            ''イベントログ書き込み
            Dim Cl_EventLog As New Cl_EventLog
            Dim LogWR As Boolean = Cl_EventLog.EventLogWrite("注文情報の削除に失敗しました。試薬管理システム", 1)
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
                ' The second database receives the parameter values still held on dbCmd from the
                ' primary run.
                dbCmd.ExecuteNonQuery()
            Catch ex As Exception
                ''イベントログ書き込み
                Dim Cl_EventLog As New Cl_EventLog
                Dim LogWR As Boolean = Cl_EventLog.EventLogWrite("注文情報の削除に失敗しました。試薬管理システム2ndDB", 1)
                ' The primary delete has already been applied, so the databases may now differ.
                Return ret
            Finally
                ''接続クローズ
                dbConB.Close()
            End Try
        End If

        Return ret
    End Function
    ''' <summary>
    ''' オーダー情報の更新
    ''' </summary>
    Public Function RgOrderUpd(ByVal OrderYmd As String, ByVal OrderSeq As Short, _
                                  ByVal OrderAdj As Short, ByVal OrderCom As String, _
                                  ByVal UpM As String) As Integer

        ' Same flow as RgOrderAdd: returns the primary's return value, or 0 when the primary
        ' fails. The mirror runs only after the primary succeeded.
        Dim ret As Integer = -1
        Dim dbConA As New SqlClient.SqlConnection(My.Settings.RgCtrlDBConnectionString)
        Dim dbConB As New SqlClient.SqlConnection(My.Settings.RgCtrlDB2ConnectionString)
        Dim dbCmd As SqlClient.SqlCommand           ''コマンドオブジェクト

        ''コマンドオブジェクトのインスタンス生成
        dbCmd = New SqlClient.SqlCommand

        ''コマンドに関連付けるプロシージャの設定
        With dbCmd
            .CommandText = "Rg_DaOrderUpd"
            .Connection = dbConA
            .CommandType = CommandType.StoredProcedure

            ''戻り値の設定（ストアドの戻り値用）
            .Parameters.Add(New SqlClient.SqlParameter("@RETURN_VALUE", 0)).Direction = _
                ParameterDirection.ReturnValue

            ''パラメータの設定
            .Parameters.Add("@OrderYmd", SqlDbType.VarChar, 8).Value = OrderYmd
            .Parameters.Add("@OrderSeq", SqlDbType.SmallInt).Value = OrderSeq
            ' Only OrderAdj and OrderCom are sent as new values. OrderCnt is passed only by
            ' RgOrderAdd, so this method cannot change it.
            .Parameters.Add("@OrderAdj", SqlDbType.SmallInt).Value = OrderAdj
            .Parameters.Add("@OrderCom", SqlDbType.VarChar, 40).Value = OrderCom
            .Parameters.Add("@UpM", SqlDbType.VarChar, 10).Value = UpM
        End With

        ''データの更新
        dbCmd.Connection = dbConA
        Try
            dbConA.Open()
            dbCmd.ExecuteNonQuery()
            ret = Convert.ToInt32(dbCmd.Parameters("@RETURN_VALUE").Value)
        Catch ex As Exception
            ''イベントログ書き込み
            Dim Cl_EventLog As New Cl_EventLog
            Dim LogWR As Boolean = Cl_EventLog.EventLogWrite("注文情報の更新に失敗しました。試薬管理システム", 1)
            ' Same early exit as RgOrderAdd, so no mirror attempt follows a primary failure.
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
                Dim LogWR As Boolean = Cl_EventLog.EventLogWrite("注文情報の更新に失敗しました。試薬管理システム2ndDB", 1)
                ' The primary update has already been applied, so the databases may now differ.
                Return ret
            Finally
                ''接続クローズ
                dbConB.Close()
            End Try
        End If

        Return ret
    End Function
    ''' <summary>
    ''' 納品状態更新
    ''' </summary>
    Public Function RgOrderDelivedUpd(ByVal OrderYmd As String, ByVal OrderSeq As Short, _
                                          ByVal Delived As String, ByVal UpM As String) As Integer

        ' Same flow as RgOrderAdd: returns the primary's return value, or 0 when the primary
        ' fails. The mirror runs only after the primary succeeded.
        Dim ret As Integer = -1
        Dim dbConA As New SqlClient.SqlConnection(My.Settings.RgCtrlDBConnectionString)
        Dim dbConB As New SqlClient.SqlConnection(My.Settings.RgCtrlDB2ConnectionString)
        Dim dbCmd As SqlClient.SqlCommand           ''コマンドオブジェクト

        ''コマンドオブジェクトのインスタンス生成
        dbCmd = New SqlClient.SqlCommand

        ''コマンドに関連付けるプロシージャの設定
        With dbCmd
            ' Rg_DaOrderDelivedUpd receives one state string for the row identified by OrderYmd
            ' and OrderSeq.
            .CommandText = "Rg_DaOrderDelivedUpd"
            .Connection = dbConA
            .CommandType = CommandType.StoredProcedure

            ''戻り値の設定（ストアドの戻り値用）
            .Parameters.Add(New SqlClient.SqlParameter("@RETURN_VALUE", 0)).Direction = _
                ParameterDirection.ReturnValue

            ''パラメータの設定
            .Parameters.Add("@OrderYmd", SqlDbType.VarChar, 8).Value = OrderYmd
            .Parameters.Add("@OrderSeq", SqlDbType.SmallInt).Value = OrderSeq
            ' Delived has the same eight-character width as OrderYmd.
            .Parameters.Add("@Delived", SqlDbType.VarChar, 8).Value = Delived
            .Parameters.Add("@UpM", SqlDbType.VarChar, 10).Value = UpM
        End With

        ''データの更新
        dbCmd.Connection = dbConA
        Try
            dbConA.Open()
            dbCmd.ExecuteNonQuery()
            ret = Convert.ToInt32(dbCmd.Parameters("@RETURN_VALUE").Value)
        Catch ex As Exception
            ''イベントログ書き込み
            Dim Cl_EventLog As New Cl_EventLog
            ' The message names Delived so that entries from this method can be told apart from
            ' those of RgOrderUpd in the event log.
            Dim LogWR As Boolean = Cl_EventLog.EventLogWrite("注文情報Delivedの更新に失敗しました。試薬管理システム", 1)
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
                Dim LogWR As Boolean = Cl_EventLog.EventLogWrite("注文情報Delivedの更新に失敗しました。試薬管理システム2ndDB", 1)
                ' The primary update has already been applied, so the databases may now differ.
                Return ret
            Finally
                ''接続クローズ
                dbConB.Close()
            End Try
        End If

        Return ret
    End Function
    ''' <summary>
    ''' その他状態更新
    ''' </summary>
    Public Function RgOrderRsv1Upd(ByVal OrderYmd As String, ByVal OrderSeq As Short, _
                                    ByVal Rsv1 As String, ByVal UpM As String) As Integer

        ' Same flow as RgOrderAdd: returns the primary's return value, or 0 when the primary
        ' fails. The mirror runs only after the primary succeeded.
        Dim ret As Integer = -1
        Dim dbConA As New SqlClient.SqlConnection(My.Settings.RgCtrlDBConnectionString)
        Dim dbConB As New SqlClient.SqlConnection(My.Settings.RgCtrlDB2ConnectionString)
        Dim dbCmd As SqlClient.SqlCommand           ''コマンドオブジェクト

        ''コマンドオブジェクトのインスタンス生成
        dbCmd = New SqlClient.SqlCommand

        ''コマンドに関連付けるプロシージャの設定
        With dbCmd
            .CommandText = "Rg_DaOrderRsv1Upd"
            .Connection = dbConA
            .CommandType = CommandType.StoredProcedure

            ''戻り値の設定（ストアドの戻り値用）
            .Parameters.Add(New SqlClient.SqlParameter("@RETURN_VALUE", 0)).Direction = _
                ParameterDirection.ReturnValue

            ''パラメータの設定
            .Parameters.Add("@OrderYmd", SqlDbType.VarChar, 8).Value = OrderYmd
            .Parameters.Add("@OrderSeq", SqlDbType.SmallInt).Value = OrderSeq
            ' Rsv1 is sent as up to twenty characters, and besides UpM it is the only value this
            ' method changes.
            .Parameters.Add("@Rsv1", SqlDbType.VarChar, 20).Value = Rsv1
            .Parameters.Add("@UpM", SqlDbType.VarChar, 10).Value = UpM
        End With

        ''データの更新
        dbCmd.Connection = dbConA
        Try
            dbConA.Open()
            dbCmd.ExecuteNonQuery()
            ret = Convert.ToInt32(dbCmd.Parameters("@RETURN_VALUE").Value)
        Catch ex As Exception
            ''イベントログ書き込み
            Dim Cl_EventLog As New Cl_EventLog
            Dim LogWR As Boolean = Cl_EventLog.EventLogWrite("注文情報Rsv1の更新に失敗しました。試薬管理システム", 1)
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
                ' The 2ndDB suffix again marks a mirror failure that came after a completed
                ' primary update.
                Dim LogWR As Boolean = Cl_EventLog.EventLogWrite("注文情報Rsv1の更新に失敗しました。試薬管理システム2ndDB", 1)
                ' The primary update has already been applied, so the databases may now differ.
                Return ret
            Finally
                ''接続クローズ
                dbConB.Close()
            End Try
        End If

        ' Carries the primary's return value whether or not mirroring ran.
        Return ret
    End Function
End Class

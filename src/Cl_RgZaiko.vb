''' <summary>
''' Reads reagent stock-control reports from the RgCtrlDB database, each public function wrapping
''' one stored procedure and handing back its first result set as a DataTable. Every function
''' follows the same path: build a stored-procedure command on a fresh connection, bind the filter
''' values as typed parameters, let a SqlDataAdapter fill a DataSet, and return table zero. The
''' functions share no fields, so they can be called in any order and on any instance. On a database
''' failure each one writes a fixed message to the event log through Cl_EventLog and returns a new
''' empty DataTable instead of throwing, so callers see failure only as a table with no columns and
''' no rows.
''' </summary>
Public Class Cl_RgZaiko

    ''' <summary>
    ''' Returns the stocktaking rows for the date range and the dealer, group-system and device
    ''' filters; JyoKyoFlg defaults to 0 when omitted and is passed to the procedure unchanged.
    ''' </summary>
    Public Function RgReagentStock(ByVal StaOrderYmd As String, ByVal EndOrderYmd As String, ByVal DealerNo As Integer, ByVal GrpSysNo As Integer, ByVal DeviceNo As Integer, Optional JyoKyoFlg As Integer = 0) As DataTable

        ' The function's return variable starts as an empty table so the Catch branch has
        ' something to return; it is replaced only after Fill succeeds.
        RgReagentStock = New DataTable
        ' A new connection is made on every call; SqlDataAdapter.Fill opens it if it is closed and
        ' closes it again afterwards, so no explicit Open is needed.
        Dim Con As New SqlClient.SqlConnection(My.Settings.RgCtrlDBConnectionString)
        Dim cmd As New SqlClient.SqlCommand

        With cmd
            .CommandText = "Rg_DaReagenStock"
            .Connection = Con
            .CommandType = CommandType.StoredProcedure

            ' Both date strings are bound as VarChar of size 8, so a longer value is cut to its
            ' first 8 characters before it reaches the procedure.
            .Parameters.Add("@StaOrderYmd", SqlDbType.VarChar, 8).Value = StaOrderYmd
            .Parameters.Add("@EndOrderYmd", SqlDbType.VarChar, 8).Value = EndOrderYmd

            .Parameters.Add("@DealerNo", SqlDbType.Int).Value = DealerNo
            .Parameters.Add("@GrpSysNo", SqlDbType.Int).Value = GrpSysNo
            .Parameters.Add("@DeviceNo", SqlDbType.Int).Value = DeviceNo
            ' Parameters are matched to the procedure by name and type, so any change here must
            ' stay in step with the declaration of Rg_DaReagenStock.
            .Parameters.Add("@JyoKyoFlg", SqlDbType.Int).Value = JyoKyoFlg

        End With

        'Adapter生成（取得したデータの格納場所）
        Dim dap As New SqlClient.SqlDataAdapter(cmd)
        'データセット生成
        Dim ds As New DataSet

        'データの取得・格納
        Try
            ' Fill loads every result set the procedure returns into ds; only the first one is
            ' used below.
            dap.Fill(ds)

        Catch ex As Exception
            Dim Event_log As New Cl_EventLog
            Dim Ret As Boolean
            ' Only this fixed message and the value 1 reach Cl_EventLog, not the exception itself,
            ' so the log tells which report failed but not why.
            Ret = Event_log.EventLogWrite("棚卸しデータの読出しに失敗しました。試薬管理システム", 1)
            ' Returning from inside Catch still runs the Finally block, so the connection is
            ' closed on this path too.
            Return RgReagentStock

        Finally
            'コネクションクローズ
            Con.Close()
        End Try

        ' This line is reached only when Fill did not throw; the caller receives the DataSet's
        ' first table object itself.
        RgReagentStock = ds.Tables(0)

    End Function
    ''' <summary>
    ''' Follows the same steps and takes the same filters as RgReagentStock, but calls
    ''' Rg_DaReagentShuKoDay and logs a same-day issue failure message.
    ''' </summary>
    Public Function RgReagentShuKoDay(ByVal StaOrderYmd As String, ByVal EndOrderYmd As String, ByVal DealerNo As Integer, ByVal GrpSysNo As Integer, ByVal DeviceNo As Integer, Optional JyoKyoFlg As Integer = 0) As DataTable

        RgReagentShuKoDay = New DataTable
        Dim Con As New SqlClient.SqlConnection(My.Settings.RgCtrlDBConnectionString)
        Dim cmd As New SqlClient.SqlCommand

        With cmd
            .CommandText = "Rg_DaReagentShuKoDay"
            .Connection = Con
            .CommandType = CommandType.StoredProcedure

            .Parameters.Add("@StaOrderYmd", SqlDbType.VarChar, 8).Value = StaOrderYmd
            .Parameters.Add("@EndOrderYmd", SqlDbType.VarChar, 8).Value = EndOrderYmd

            .Parameters.Add("@DealerNo", SqlDbType.Int).Value = DealerNo
            .Parameters.Add("@GrpSysNo", SqlDbType.Int).Value = GrpSysNo
            .Parameters.Add("@DeviceNo", SqlDbType.Int).Value = DeviceNo
            .Parameters.Add("@JyoKyoFlg", SqlDbType.Int).Value = JyoKyoFlg


        End With

        'Adapter生成（取得したデータの格納場所）
        Dim dap As New SqlClient.SqlDataAdapter(cmd)
        'データセット生成
        Dim ds As New DataSet

        'データの取得・格納
        Try
            dap.Fill(ds)

        Catch ex As Exception
            Dim Event_log As New Cl_EventLog
            Dim Ret As Boolean
            Ret = Event_log.EventLogWrite("当日出庫データの読出しに失敗しました。試薬管理システム", 1)
            Return RgReagentShuKoDay

        Finally
            'コネクションクローズ
            Con.Close()
        End Try

        ' Success path only; the first result set of Rg_DaReagentShuKoDay becomes the return
        ' value.
        RgReagentShuKoDay = ds.Tables(0)

    End Function


    ''' <summary>
    ''' Takes the same inputs again and differs from RgReagentShuKoDay only in calling
    ''' Rg_DaReagentShuKo and in its log text for issue data.
    ''' </summary>
    Public Function RgReagentShuKo(ByVal StaOrderYmd As String, ByVal EndOrderYmd As String, ByVal DealerNo As Integer, ByVal GrpSysNo As Integer, ByVal DeviceNo As Integer, Optional JyoKyoFlg As Integer = 0) As DataTable

        RgReagentShuKo = New DataTable
        Dim Con As New SqlClient.SqlConnection(My.Settings.RgCtrlDBConnectionString)
        Dim cmd As New SqlClient.SqlCommand

        With cmd
            .CommandText = "Rg_DaReagentShuKo"
            .Connection = Con
            .CommandType = CommandType.StoredProcedure

            .Parameters.Add("@StaOrderYmd", SqlDbType.VarChar, 8).Value = StaOrderYmd
            .Parameters.Add("@EndOrderYmd", SqlDbType.VarChar, 8).Value = EndOrderYmd

            .Parameters.Add("@DealerNo", SqlDbType.Int).Value = DealerNo
            .Parameters.Add("@GrpSysNo", SqlDbType.Int).Value = GrpSysNo
            .Parameters.Add("@DeviceNo", SqlDbType.Int).Value = DeviceNo
            .Parameters.Add("@JyoKyoFlg", SqlDbType.Int).Value = JyoKyoFlg

        End With

        'Adapter生成（取得したデータの格納場所）
        Dim dap As New SqlClient.SqlDataAdapter(cmd)
        'データセット生成
        Dim ds As New DataSet

        'データの取得・格納
        Try
            dap.Fill(ds)

        Catch ex As Exception
            Dim Event_log As New Cl_EventLog
            Dim Ret As Boolean
            Ret = Event_log.EventLogWrite("出庫データの読出しに失敗しました。試薬管理システム", 1)
            Return RgReagentShuKo

        Finally
            'コネクションクローズ
            Con.Close()
        End Try

        ' Success path only; the first result set becomes the return value.
        RgReagentShuKo = ds.Tables(0)

    End Function

    ''' <summary>
    ''' The current-stock query has no date range: only the dealer, group-system and device filters
    ''' and JyoKyoFlg are sent to Rg_DaReagentZaiko.
    ''' </summary>
    Public Function RgReagentZaiKo(ByVal DealerNo As Integer, ByVal GrpSysNo As Integer, ByVal DeviceNo As Integer, Optional JyoKyoFlg As Integer = 0) As DataTable

        RgReagentZaiKo = New DataTable
        Dim Con As New SqlClient.SqlConnection(My.Settings.RgCtrlDBConnectionString)
        Dim cmd As New SqlClient.SqlCommand

        With cmd
            .CommandText = "Rg_DaReagentZaiko"
            .Connection = Con
            .CommandType = CommandType.StoredProcedure

            .Parameters.Add("@DealerNo", SqlDbType.Int).Value = DealerNo
            .Parameters.Add("@GrpSysNo", SqlDbType.Int).Value = GrpSysNo
            .Parameters.Add("@DeviceNo", SqlDbType.Int).Value = DeviceNo
            .Parameters.Add("@JyoKyoFlg", SqlDbType.Int).Value = JyoKyoFlg


        End With

        'Adapter生成（取得したデータの格納場所）
        Dim dap As New SqlClient.SqlDataAdapter(cmd)
        'データセット生成
        Dim ds As New DataSet

        'データの取得・格納
        Try
            dap.Fill(ds)

        Catch ex As Exception
            Dim Event_log As New Cl_EventLog
            Dim Ret As Boolean
            Ret = Event_log.EventLogWrite("在庫データの読出しに失敗しました。試薬管理システム", 1)
            Return RgReagentZaiKo

        Finally
            'コネクションクローズ
            Con.Close()
        End Try

        ' Success path only; the first result set becomes the return value.
        RgReagentZaiKo = ds.Tables(0)

    End Function

    ''' <summary>
    ''' Lot-number report over the date range with the same dealer, group-system, device and
    ''' JyoKyoFlg filters as the other dated functions.
    ''' </summary>
    Public Function RgReagentLotNo(ByVal StaOrderYmd As String, ByVal EndOrderYmd As String, ByVal DealerNo As Integer, ByVal GrpSysNo As Integer, ByVal DeviceNo As Integer, Optional JyoKyoFlg As Integer = 0) As DataTable

        ' This local shares its name with the RgReagentZaiKo function but is only a local empty
        ' table used as the failure result; RgReagentLotNo's own return variable is set only on
        ' success.
        Dim RgReagentZaiKo As New DataTable
        Dim Con As New SqlClient.SqlConnection(My.Settings.RgCtrlDBConnectionString)
        Dim cmd As New SqlClient.SqlCommand

        With cmd
            .CommandText = "Rg_DaReagentLotNo"
            .Connection = Con
            .CommandType = CommandType.StoredProcedure

            .Parameters.Add("@StaOrderYmd", SqlDbType.VarChar, 8).Value = StaOrderYmd
            .Parameters.Add("@EndOrderYmd", SqlDbType.VarChar, 8).Value = EndOrderYmd

            .Parameters.Add("@DealerNo", SqlDbType.Int).Value = DealerNo
            .Parameters.Add("@GrpSysNo", SqlDbType.Int).Value = GrpSysNo
            .Parameters.Add("@DeviceNo", SqlDbType.Int).Value = DeviceNo
            .Parameters.Add("@JyoKyoFlg", SqlDbType.Int).Value = JyoKyoFlg

        End With

        'Adapter生成（取得したデータの格納場所）
        Dim dap As New SqlClient.SqlDataAdapter(cmd)
        'データセット生成
        Dim ds As New DataSet

        'データの取得・格納
        Try
            dap.Fill(ds)

        Catch ex As Exception
            Dim Event_log As New Cl_EventLog
            Dim Ret As Boolean
            Ret = Event_log.EventLogWrite("LotNoデータの読出しに失敗しました。試薬管理システム", 1)
            ' Hands back the empty local table, so callers get the same empty result on failure as
            ' from the other functions.
            Return RgReagentZaiKo

        Finally
            'コネクションクローズ
            Con.Close()
        End Try

        ' On success the function name is assigned the first table, and the local RgReagentZaiKo
        ' is left untouched.
        RgReagentLotNo = ds.Tables(0)

    End Function

    ''' <summary>
    ''' Expired-item report, judging by its log text, over the date range with the same filters as
    ''' RgReagentLotNo.
    ''' </summary>
    Public Function RgReagentExpOut(ByVal StaOrderYmd As String, ByVal EndOrderYmd As String, ByVal DealerNo As Integer, ByVal GrpSysNo As Integer, ByVal DeviceNo As Integer, Optional JyoKyoFlg As Integer = 0) As DataTable

        ' As in RgReagentLotNo, this local is the empty table returned by the Catch branch.
        Dim RgReagentZaiKo As New DataTable
        Dim Con As New SqlClient.SqlConnection(My.Settings.RgCtrlDBConnectionString)
        Dim cmd As New SqlClient.SqlCommand

        With cmd
            .CommandText = "Rg_DaReagentExpOut"
            .Connection = Con
            .CommandType = CommandType.StoredProcedure

            .Parameters.Add("@StaOrderYmd", SqlDbType.VarChar, 8).Value = StaOrderYmd
            .Parameters.Add("@EndOrderYmd", SqlDbType.VarChar, 8).Value = EndOrderYmd

            .Parameters.Add("@DealerNo", SqlDbType.Int).Value = DealerNo
            .Parameters.Add("@GrpSysNo", SqlDbType.Int).Value = GrpSysNo
            .Parameters.Add("@DeviceNo", SqlDbType.Int).Value = DeviceNo
            .Parameters.Add("@JyoKyoFlg", SqlDbType.Int).Value = JyoKyoFlg

        End With

        'Adapter生成（取得したデータの格納場所）
        Dim dap As New SqlClient.SqlDataAdapter(cmd)
        'データセット生成
        Dim ds As New DataSet

        'データの取得・格納
        Try
            dap.Fill(ds)

        Catch ex As Exception
            Dim Event_log As New Cl_EventLog
            Dim Ret As Boolean
            Ret = Event_log.EventLogWrite("使用期限切れデータの読出しに失敗しました。試薬管理システム", 1)
            Return RgReagentZaiKo

        Finally
            'コネクションクローズ
            Con.Close()
        End Try

        ' Success path only; the result is ds's first table.
        RgReagentExpOut = ds.Tables(0)

    End Function
End Class

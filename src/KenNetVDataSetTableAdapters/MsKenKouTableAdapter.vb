' Reads and writes the MsKenKou table of the database named by the KenNetVConnectionString
' setting, through a typed table from KenNetVDataSet. InitConnection builds the connection, and
' InitCommandCollection builds two SELECT commands on it. Each fill or get method first points the
' shared Adapter's SelectCommand at one of those commands and then runs the adapter. The Update
' overloads hand changed rows back to that same Adapter. Because SelectCommand is shared state,
' whichever query ran last is the one left in place.
Imports System.Data.SqlClient

Namespace KenNetVDataSetTableAdapters

    Partial Public Class MsKenKouTableAdapter
        Inherits Global.System.ComponentModel.Component

#Region "Designer GeneratedCode Area"
        ''' <summary>
        ''' Built by InitConnection and handed to both SELECT commands through the Connection
        ''' property, so every command in the collection uses the same connection.
        ''' </summary>
        Private _connection As SqlConnection
        Private _commandCollection() As SqlCommand
#End Region

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitConnection()
            ' The connection string is read from application settings on each call, so a changed
            ' setting only applies to a connection built after the change.
            Me._connection = New SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.KenNetVConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitCommandCollection()
            ' In VB the bound in (1) is the upper index, so this array has two slots: 0 and 1.
            Me._commandCollection = New SqlCommand(1) {}
            Me._commandCollection(0) = New SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Command 0 returns every listed column of dbo.MsKenKou, unfiltered and unordered. It
            ' is the query behind both Fill and GetData.
            Me._commandCollection(0).CommandText = "SELECT KouIdx, KouNum, Seq, KouCod, OyaKoKan, KouMei, RyaSho, TanMei, DatShuCod, ShoIka, HouKbn, KenSakFlg, BunCod, KikCod, GaiChuFlg, KinKyuFlg, OyaFlg, SetFlg, CalFlg, IraSeiCod, KekSeiFlg, NyuLow, NYuHi, PanLow, PanHi, ZenKaiFlg, HenDo, ZenSaLow, ZenSaHi, ZenHiLow, ZenHiHi, SaiKenSa, SaiKenHi, SaiKenRsv1, SaiKenRsv2, BunSekCod1, BunSekCod2, BunSekCod3, BunSekCod4, BunSekCod5, BunSekCod6, BunSekCod7, BunSekCod8, BunSekCod9, BunSekCod10, BunSekCod11, BunSekCod12, BunSekCod13, BunSekCod14, BunSekCod15, BunSekCod16, BunSekCod17, BunSekCod18, BunSekCod19, BunSekCod20, BunSekRsv1, BunSekRsv2, YokiZaiCod, KenTaiRyo, OderCod1, OderCod2, OderCod3, OderCod4, OderCod5, MedisCod, MedisMei, MeidisMeth, MedisTen, MedisKbn, TenGrp, JiHiGak, Rsv1, Rsv2, Rsv3, Rsv4, Rsv5, KaiShiBi, ShuRyoBi, KouShiKbn, AddDate, AddM, UppDate, UpM FROM dbo.MsKenKou"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' Command 1 returns only rows with SetFlg = 0, sorted by KouIdx. Its list leaves out
            ' NyuLow through SaiKenRsv2 (range, previous-value and retest columns), so rows it
            ' loads carry nothing from the database in those columns.
            Me._commandCollection(1).CommandText = "SELECT            KouIdx, KouNum, Seq, KouCod, OyaKoKan, KouMei, RyaSho, TanMei, DatShuCod, ShoIka, HouKbn, KenSakFlg, BunCod, KikCod, GaiChuFlg, KinKyuFlg, OyaFlg, SetFlg, CalFlg, " & vbCrLf & _
                "                        IraSeiCod, KekSeiFlg, BunSekCod1, BunSekCod2, BunSekCod3, BunSekCod4, BunSekCod5, BunSekCod6, BunSekCod7, BunSekCod8, BunSekCod9, BunSekCod10, BunSekCod11, " & vbCrLf & _
                "                        BunSekCod12, BunSekCod13, BunSekCod14, BunSekCod15, BunSekCod16, BunSekCod17, BunSekCod18, BunSekCod19, BunSekCod20, BunSekRsv1, BunSekRsv2, YokiZaiCod, " & vbCrLf & _
                "                        KenTaiRyo, OderCod1, OderCod2, OderCod3, OderCod4, OderCod5, MedisCod, MedisMei, MeidisMeth, MedisTen, MedisKbn, TenGrp, JiHiGak, Rsv1, Rsv2, Rsv3, Rsv4, Rsv5, " & vbCrLf & _
                "                        KaiShiBi, ShuRyoBi, KouShiKbn, AddDate, AddM, UppDate, UpM" & vbCrLf & _
                "FROM              MsKenKou" & vbCrLf & _
                "WHERE             (SetFlg = 0)" & vbCrLf & _
                "ORDER BY       KouIdx"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overridable Function Fill(ByVal dataTable As KenNetVDataSet.MsKenKouDataTable) As Integer
            ' SelectCommand is reassigned on every call because FillByKouCod may have left command
            ' 1 in place on the same adapter.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' When ClearBeforeFill is off, existing rows stay in the table. Adapter.Fill then
            ' appends new rows or refreshes those whose primary key matches.
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            ' DataAdapter.Fill returns the number of rows it added or refreshed. An empty result
            ' returns 0 and leaves the table as it was after the optional clear.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
        Public Overridable Function GetData() As KenNetVDataSet.MsKenKouDataTable
            ' Unlike Fill, this builds a new table on each call, so no clearing step is needed.
            ' Callers get a separate table every time.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As KenNetVDataSet.MsKenKouDataTable = New KenNetVDataSet.MsKenKouDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)> _
        Public Overridable Function FillByKouCod(ByVal dataTable As KenNetVDataSet.MsKenKouDataTable) As Integer
            ' This uses command 1, so the result is limited by SetFlg = 0 and ordered by KouIdx.
            ' The method's parameter does not filter anything.
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Overloads Function Update(ByVal dataTable As KenNetVDataSet.MsKenKouDataTable) As Integer
            ' DataAdapter.Update sends each added, changed or deleted row through the adapter's
            ' insert, update or delete command and returns how many rows were affected.
            Return Me.Adapter.Update(dataTable)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Overloads Function Update(ByVal dataSet As KenNetVDataSet) As Integer
            ' The "MsKenKou" argument selects the table within the dataset by its source-table
            ' name. Other tables in the dataset are not sent.
            Return Me.Adapter.Update(dataSet, "MsKenKou")
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Wraps the single row in a one-element array so the array overload of
            ' DataAdapter.Update can process it. A row that has no pending change affects 0 rows.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Rows are processed in array order. An empty array sends nothing and returns 0.
            Return Me.Adapter.Update(dataRows)
        End Function

    End Class

End Namespace

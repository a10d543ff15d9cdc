Imports System.Reflection

''' <summary>
''' Drives the master screens through their private handlers and checks the database; dialogs are
''' answered by a pool-thread timer matching them by title, so each answer must be queued before the
''' call that opens its dialog.
''' </summary>
Public Class MasterTests
    ''' <summary>
    ''' Covers public and non-public instance members so designer controls and private handlers are
    ''' reachable.
    ''' </summary>
    Const BF As BindingFlags = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance
    ''' <summary>
    ''' Each entry is {title, button, input}; the test thread adds and the timer thread removes,
    ''' both under SyncLock on the queue.
    ''' </summary>
    Private Shared Answers As New Queue(Of String())
    ''' <summary>
    ''' A System.Threading timer polls every 100 ms on a pool thread from when the shared fields are
    ''' set up, apart from the UI message loop, so it keeps polling while the test thread is blocked
    ''' in a modal dialog.
    ''' </summary>
    Private Shared Poll As New Threading.Timer(AddressOf Tick, Nothing, 100, 100)

    ' Queues an answer to the next modal box titled title: its text box gets input, then the button is clicked.
    Private Shared Sub Answer(ByVal title As String, ByVal button As String, Optional ByVal input As String = Nothing)
        SyncLock Answers : Answers.Enqueue(New String() {title, button, input}) : End SyncLock
    End Sub

    Private Shared Sub Tick(ByVal state As Object)
        SyncLock Answers
            ' Only the head of the queue is tried, so answers are used strictly in order; an
            ' answer whose box never appears holds back all later ones and goes to a later box of
            ' the same title.
            If Answers.Count = 0 Then Return
            Dim a As String() = Answers.Peek()
            For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                ' Titles must match exactly; a form without a handle cannot take BeginInvoke.
                If f.Text <> a(0) OrElse Not f.IsHandleCreated Then Continue For
                Answers.Dequeue()
                ' Controls may be touched only on the UI thread, so filling and clicking are
                ' posted to the form.
                f.BeginInvoke(Sub()
                                  For Each c As Control In All(f)
                                      ' Every text box in the box gets the input; Nothing leaves
                                      ' them as they are, "" empties them.
                                      If a(2) IsNot Nothing AndAlso TypeOf c Is TextBox Then c.Text = a(2)
                                  Next
                                  For Each c As Control In All(f)
                                      If TypeOf c Is Button AndAlso c.Text = a(1) Then CType(c, Button).PerformClick()
                                  Next
                              End Sub)
                ' One box per tick; the next answer waits for a later tick.
                Return
            Next
        End SyncLock
    End Sub

    Private Shared Function All(ByVal c As Control) As List(Of Control)
        Dim l As New List(Of Control)
        ' Depth-first: each control is followed by all of its descendants.
        For Each x As Control In c.Controls : l.Add(x) : l.AddRange(All(x)) : Next
        Return l
    End Function

    Private Shared Function Ctl(ByVal f As Object, ByVal name As String) As Object
        ' In VB, controls declared WithEvents are properties, so the property is tried first and
        ' other members fall back to the field; a name that is neither throws.
        Dim p As PropertyInfo = f.GetType().GetProperty(name, BF)
        If p IsNot Nothing Then Return p.GetValue(f, Nothing)
        Return f.GetType().GetField(name, BF).GetValue(f)
    End Function

    Private Shared Function Run(ByVal f As Object, ByVal name As String, ParamArray args As Object()) As Object
        ' Looked up by name alone, so the method must not be overloaded and args must match its
        ' parameters.
        Return f.GetType().GetMethod(name, BF).Invoke(f, args)
    End Function

    Private Shared Function Scalar(ByVal sql As String) As Object
        Using cn As New SqlClient.SqlConnection(ConnStr("RgCtrlDB")), cmd As New SqlClient.SqlCommand(sql, cn)
            ' ExecuteScalar returns the first column of the first row, or Nothing when no row
            ' comes back, which the tests use to prove a row is gone.
            cn.Open() : Return cmd.ExecuteScalar()
        End Using
    End Function

    ' Types text into a bound box as the user does (the box has focus), initials answered, then F12's handler.
    Private Shared Sub Save(ByVal f As Form, ByVal box As String, ByVal text As String, Optional ByVal initials As String = "T1")
        Dim tb As TextBox = Ctl(f, box)
        ' Focus goes to the box before the text changes, so the edit happens where a user's typing
        ' would.
        f.ActiveControl = tb : tb.Text = text
        ' Queued before the click because the initials prompt opens inside BtSave_Click; initials
        ' "" leave the prompt's box empty.
        Answer("操作担当記録", "OK", initials)
        Run(f, "BtSave_Click", f, EventArgs.Empty)
    End Sub

    ' A click on the row of key in the list of table's screen: the focused box is left, the row becomes current.
    Private Shared Sub ClickRow(ByVal f As Form, ByVal table As String, ByVal keyCol As String, ByVal key As String)
        Dim g As DataGridView = Ctl(f, table & "DataGridView")
        ' Moving focus to the grid first makes the box that had focus lose it, as a mouse click
        ' would.
        f.ActiveControl = g
        ' The row is matched through its bound DataRowView, not its displayed cells; First throws
        ' when the key is not listed.
        g.CurrentCell = g.Rows.Cast(Of DataGridViewRow).First(Function(r) CType(r.DataBoundItem, DataRowView)(keyCol).ToString = key).Cells(0)
        Run(f, table & "DataGridView_CellClick", g, New DataGridViewCellEventArgs(0, g.CurrentCell.RowIndex))
    End Sub

    ' One master screen: add (F5) and save, a new row left at blank initials, edit and save (after a look at another row, which keeps its UppDate;
    ' the row left is not saved with it), the blank-key message, delete (F9); each save logged.
    Private Shared Sub AddEditDelete(ByVal f As Form, ByVal keyBox As String, ByVal nameBox As String, ByVal key As String,
                                     ByVal blankMsg As String, ByVal table As String, ByVal keyCol As String, ByVal nameCol As String)
        f.Show() : Application.DoEvents()
        ' For the dealer screen with key "750": SELECT DealerName FROM RgMsDealer WHERE DealerNo =
        ' '750'.
        Dim q As String = String.Format("SELECT {0} FROM {1} WHERE {2} = '{3}'", nameCol, table, keyCol, key)
        ' Log rows for this table before the test, compared with three more at the end.
        Dim logs As Integer = Scalar("SELECT COUNT(*) FROM RgDaLog WHERE TblName = '" & table & "'")
        Run(f, "BtAdd_Click", f, EventArgs.Empty)
        CType(Ctl(f, keyBox), TextBox).Text = key
        Save(f, nameBox, "N1")
        AreEqual("N1", Scalar(q), table & " added")
        ' q with AddM in place of the name column reads the initials stored on add.
        AreEqual("T1", Scalar(q.Replace(nameCol, "AddM")), table & " initials")
        ' A key other than the new one from the screen's binding source; the table must already
        ' hold another row.
        Dim other As String = CType(Ctl(f, table & "BindingSource"), BindingSource).Cast(Of DataRowView).Select(Function(v) v(keyCol).ToString).First(Function(k) k <> key)
        Dim qo As String = String.Format("SELECT UppDate FROM {0} WHERE {1} = '{2}'", table, keyCol, other), up As Object = Scalar(qo)
        Run(f, "BtAdd_Click", f, EventArgs.Empty)
        CType(Ctl(f, keyBox), TextBox).Text = key & "1"
        Save(f, nameBox, "N1", "")
        ' Visit the other row, put focus back on the name box, then return to the key row before
        ' editing.
        ClickRow(f, table, keyCol, other) : f.ActiveControl = Ctl(f, nameBox) : ClickRow(f, table, keyCol, key)
        Save(f, nameBox, "N2")
        ' Replacing "'750'" by "'7501'" turns q into the lookup of the second new row.
        Check(Scalar(q.Replace("'" & key & "'", "'" & key & "1'")) Is Nothing, table & " new row left at blank initials not saved")
        AreEqual("N2", Scalar(q), table & " edited")
        AreEqual(up, Scalar(qo), table & " row looked at untouched")
        Run(f, "BtAdd_Click", f, EventArgs.Empty)
        ' Saving a new row with a blank key only shows blankMsg in LbChuMsg, so no answer is
        ' queued.
        Run(f, "BtSave_Click", f, EventArgs.Empty)
        AreEqual(blankMsg, CType(Ctl(f, "LbChuMsg"), Label).Text, table & " blank key")
        Answer("削除確認", "Yes")
        Run(f, "BtDelete_Click", f, EventArgs.Empty) ' the unsaved new row goes without initials
        ' Selects the saved row by key before the second delete.
        Run(f, "SubItemSelect", key)
        Answer("削除確認", "Yes") : Answer("操作担当記録", "OK", "T1")
        Run(f, "BtDelete_Click", f, EventArgs.Empty)
        Check(Scalar(q) Is Nothing, table & " deleted")
        ' Add, edit and delete log one row each; the blank-initials save and the unsaved row's
        ' delete log none.
        AreEqual(logs + 3, Scalar("SELECT COUNT(*) FROM RgDaLog WHERE TblName = '" & table & "'"), table & " log rows (add, update, delete)")
        f.Close()
    End Sub

    Public Shared Sub TestDealerScreen()
        AddEditDelete(New RgCtrl.FmRgMsDealer, "DealerNoTextBox", "DealerNameTextBox", "750", "業者IDは空欄にすることはできません。", "RgMsDealer", "DealerNo", "DealerName")
    End Sub

    Public Shared Sub TestMakerScreenAndMakerIdFilter()
        Dim t As New RgCtrl.RgCtrlDBDataSet.RgMsMakerDataTable
        Dim ta As New RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsMakerTableAdapter
        ' Values follow the table's column order; M751 has a blank second value, M752 "10", M753
        ' "9".
        t.Rows.Add("M751", "", "hidden", "", "", "", "", Now, "T", "", "", "") : t.Rows.Add("M752", "10", "tenth", "", "", "", "", Now, "T", "", "", "")
        t.Rows.Add("M753", "9", "ninth", "", "", "", "", Now, "T", "", "", "") : ta.Update(t)
        AddEditDelete(New RgCtrl.FmRgMsMaker, "MakerSysNoTextBox", "MakerNameTextBox", "M750", "メーカー管理IDは空欄にすることはできません。", "RgMsMaker", "MakerSysNo", "MakerName")
        ta.FillByMakerNo(t)
        Check(t.Rows.Find("M751") Is Nothing, "blank MakerNo left out")
        ' "9" listed before "10" proves numeric order, since text order would put "10" first.
        Check(t.Rows.IndexOf(t.Rows.Find("M753")) < t.Rows.IndexOf(t.Rows.Find("M752")), "MakerNo ordered as a number")
    End Sub

    Public Shared Sub TestGroupScreenAndGroupIdFilter()
        AddEditDelete(New RgCtrl.FmRgMsGroup, "GrpSysNoTextBox", "GrpNameTextBox", "750", "分類管理IDは空欄にすることはできません。", "RgMsGroup", "GrpSysNo", "GrpName")
        Dim t As New RgCtrl.RgCtrlDBDataSet.RgMsGroupDataTable
        Dim ta As New RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsGroupTableAdapter
        t.AddRgMsGroupRow(751, "", "hidden", "", "", "", Now, "T", "", "", "") : ta.Update(t)
        ta.FillByGrpNo(t)
        ' The blank-number group must be left out while group 0 stays listed.
        Check(t.FindByGrpSysNo(751) Is Nothing AndAlso t.FindByGrpSysNo(0) IsNot Nothing, "blank GrpNo left out")
    End Sub

    Public Shared Sub TestDeviceScreen()
        AddEditDelete(New RgCtrl.FmRgMsDevice, "DeviceNoTextBox", "DeviceNameTextBox", "750", "使用機器IDは空欄にすることはできません。", "RgMsDevice", "DeviceNo", "DeviceName")
    End Sub

    ' After サンプルデータ初期化 the master is empty; the first reagent is added through the reagent master screen.
    Public Shared Sub TestSampleClearThenFirstReagent()
        ' The program's connection setting points at the second database for this test; Finally
        ' restores it even when an assertion fails.
        SetSetting("RgCtrlDBConnectionString", ConnStr("RgCtrlDB2"))
        Try
            AddReagent("750100", "to be cleared")
            Dim m As New RgCtrl.FmMasMent
            ' Two answers for boxes of the same title: Yes to the question, then OK to the box
            ' after it.
            Answer("サンプル削除確認", "Yes") : Answer("サンプル削除確認", "OK")
            Run(m, "BtSampleClaer_Click", m, EventArgs.Empty)
            For Each t As String In {"RgDaLog", "RgDaOrder", "RgDaReagent", "RgDaUsed", "RgMsMaster"}
                ' Counted in the second database directly, whatever the setting says.
                AreEqual(0, Scalar2("SELECT COUNT(*) FROM " & t), t & " cleared")
            Next
            Dim f As New RgCtrl.FmRgMsMaster
            f.Show() : Application.DoEvents()
            Run(f, "BtAdd_Click", f, EventArgs.Empty)
            CType(Ctl(f, "RgSysNoTextBox"), TextBox).Text = "750101"
            Save(f, "RgNameTextBox", "First reagent")
            ' The first reagent after the clear is stored with Seq 0.
            AreEqual("First reagent", Scalar2("SELECT RgName FROM RgMsMaster WHERE RgSysNo = '750101' AND Seq = 0"), "first reagent saved")
            f.Close()
        Finally
            SetSetting("RgCtrlDBConnectionString", ConnStr("RgCtrlDB"))
        End Try
    End Sub

    ''' <summary>
    ''' Like Scalar but always against RgCtrlDB2.
    ''' </summary>
    Private Shared Function Scalar2(ByVal sql As String) As Object
        Using cn As New SqlClient.SqlConnection(ConnStr("RgCtrlDB2")), cmd As New SqlClient.SqlCommand(sql, cn)
            cn.Open() : Return cmd.ExecuteScalar()
        End Using
    End Function

    ' A used reagent whose price changes gets a new Seq, the old one stays as history (Cl_RgMs.RgMasterAdd);
    ' deleting a used reagent sets 使用中止 instead.
    Public Shared Sub TestUsedReagentHistoryAndStop()
        AddReagent("750200", "used reagent")
        Dim nk As New RgCtrl.Cl_RgNyuKo
        ' The receipt makes the reagent count as used, shown as TxUseCount 1 below.
        Check(nk.RgReagentAdd(Now.ToString("yyyyMMdd"), "750200", 1, "20301231", "L1", "", "T") > 0, "receipt")
        Dim f As New RgCtrl.FmRgMsMaster
        f.Show() : Application.DoEvents()
        Dim Pick = Sub() ClickRow(f, "RgMsMaster", "RgSysNo", "750200")
        Pick()
        AreEqual("1", CType(Ctl(f, "TxUseCount"), TextBox).Text, "usage count")
        ' A new price on a used reagent leaves Seq 1 with 1000 and UpM "SeqUp" and writes 1500 as
        ' Seq 2.
        Save(f, "PriceTextBox", "1500")
        AreEqual(1000, Scalar("SELECT Price FROM RgMsMaster WHERE RgSysNo = '750200' AND Seq = 1"), "history row keeps the old price")
        AreEqual("SeqUp", Scalar("SELECT UpM FROM RgMsMaster WHERE RgSysNo = '750200' AND Seq = 1"), "history row mark")
        AreEqual(1500, Scalar("SELECT Price FROM RgMsMaster WHERE RgSysNo = '750200' AND Seq = 2"), "current row")
        ' Reselecting reloads the history tab, which then holds both Seq rows.
        Pick()
        AreEqual(2, CType(Ctl(f, "RgCtrlDBDataSet1"), RgCtrl.RgCtrlDBDataSet1).RgMsMaster.Count, "history tab rows")
        Check(nk.RgReagentAdd(Now.ToString("yyyyMMdd"), "750200", 2, "20301231", "L2", "", "T") > 0, "receipt on Seq 2")
        Pick()
        ' Deleting a used reagent asks 使用中止設定, not 削除確認, and sets DelFlg "D" on the current Seq.
        Answer("使用中止設定", "OK") : Answer("操作担当記録", "OK", "T1")
        Run(f, "BtDelete_Click", f, EventArgs.Empty)
        AreEqual("D", Scalar("SELECT DelFlg FROM RgMsMaster WHERE RgSysNo = '750200' AND Seq = 2"), "使用中止")
        f.Close()
    End Sub

    ' F5 beside a shown reagent the user tabbed through: a spin box's arrow and the JAN button reach the new row, the shown
    ' one keeps its UppDate; then that reagent, clicked in the list and edited with the barcode tab open, keeps its barcode
    ' type, the new one keeps its UppDate and the log holds the edited one.
    Public Shared Sub TestReagentSpinAndJanSavedNeighbourUntouched()
        AddReagent("750400", "neighbour")
        Dim up As Object = Scalar("SELECT UppDate FROM RgMsMaster WHERE RgSysNo = '750400'")
        Dim f As New RgCtrl.FmRgMsMaster
        f.Show() : Application.DoEvents()
        ClickRow(f, "RgMsMaster", "RgSysNo", "750400")
        ' Opens the second tab and moves focus through two boxes of the shown reagent before F5.
        CType(Ctl(f, "TabControl1"), TabControl).SelectedIndex = 1 : Application.DoEvents()
        f.ActiveControl = Ctl(f, "RgNameTextBox") : f.ActiveControl = Ctl(f, "RgRyaTextBox")
        Run(f, "BtAdd_Click", f, EventArgs.Empty)
        CType(Ctl(f, "RgSysNoTextBox"), TextBox).Text = "750401"
        ' UpButton raises the count by one step, stored as 2 after the save.
        CType(Ctl(f, "OrderCntNumericUpDown"), NumericUpDown).UpButton()
        Run(f, "BtJAN_Click", f, EventArgs.Empty)
        Save(f, "RgNameTextBox", "spun")
        ' Packs four columns into one number, one digit each for the last three: "2114" is
        ' OrderCnt 2, BarCodTyp 1, CodSta 1, StaSet 4; "1100" is OrderCnt 1, BarCodTyp 1, CodSta
        ' 0, StaSet 0.
        Dim q As String = "SELECT OrderCnt * 1000 + BarCodTyp * 100 + CodSta * 10 + StaSet FROM RgMsMaster WHERE RgSysNo = '{0}'"
        ' Convert.ToString keeps the comparison apart from the sum's SQL type.
        AreEqual("2114", Convert.ToString(Scalar(String.Format(q, "750401"))), "OrderCnt 2 by the arrow; JAN: BarCodTyp 1, CodSta 1, StaSet 4")
        AreEqual(up, Scalar("SELECT UppDate FROM RgMsMaster WHERE RgSysNo = '750400'"), "shown reagent untouched")
        ' No log text matches the pattern for 750400, so saving the new reagent left no log naming
        ' the shown one.
        AreEqual(0, Scalar("SELECT COUNT(*) FROM RgDaLog WHERE LogDat LIKE '%|750400~%'"), "log describes the new reagent")
        up = Scalar("SELECT UppDate FROM RgMsMaster WHERE RgSysNo = '750401'")
        ClickRow(f, "RgMsMaster", "RgSysNo", "750400")
        Save(f, "RgNameTextBox", "edited")
        AreEqual("1100", Convert.ToString(Scalar(String.Format(q, "750400"))), "edited reagent keeps its barcode type")
        AreEqual(up, Scalar("SELECT UppDate FROM RgMsMaster WHERE RgSysNo = '750401'"), "reagent saved before untouched")
        ' Exactly one log row names 750400 with the new name "edited".
        AreEqual(1, Scalar("SELECT COUNT(*) FROM RgDaLog WHERE LogDat LIKE '%0:750400 %|750400~%~edited~%'"), "log holds the edited reagent")
        f.Close()
    End Sub

    Public Shared Sub TestProductCodeCheck()
        AddReagent("750300", "coded", RgCod:="4987000750300")
        Dim ms As New RgCtrl.Cl_RgMs
        ' RgCodCheck returns other reagents already using the code; asked for its owner it returns
        ' no rows.
        AreEqual("750300", ms.RgCodCheck("750301", "4987000750300").Rows(0)(0), "code in use by another reagent")
        AreEqual(0, ms.RgCodCheck("750300", "4987000750300").Rows.Count, "own code")
    End Sub

    ' 項目コード found in KenNetV's MsKenKou (row added through the program's adapter) when KenNetDB_Use is on.
    Public Shared Sub TestItemCodeLookupInKenNetV()
        Dim kds As New RgCtrl.KenNetVDataSet
        Dim r = kds.MsKenKou.NewMsKenKouRow()
        r.KouIdx = "00000007500" : r.KouCod = 7500 : r.KouMei = "AST" : r.SetFlg = 0
        kds.MsKenKou.AddMsKenKouRow(r)
        ' Update returns the number of rows written.
        AreEqual(1, New RgCtrl.KenNetVDataSetTableAdapters.MsKenKouTableAdapter().Update(kds.MsKenKou), "MsKenKou row")
        ' The lookup uses KenNetV only while this setting is on; Finally turns it off again.
        SetSetting("KenNetDB_Use", True)
        Try
            Dim f As New RgCtrl.FmRgMsMaster
            f.Show() : Application.DoEvents()
            Dim tb As TextBox = Ctl(f, "KouCodTextBox")
            tb.Text = "7500" : Run(f, "SubMsKenKouSel")
            AreEqual(7500, CType(CType(Ctl(f, "MsKenKouBindingSource"), BindingSource).Current, DataRowView)("KouCod"), "item code found")
            tb.Text = "7499" : Run(f, "SubMsKenKouSel")
            AreEqual("該当する項目コードが存在しません。", CType(Ctl(f, "LbChuMsg"), Label).Text, "unknown item code")
            ' An unknown code shows the message and resets the box to "0".
            AreEqual("0", tb.Text, "unknown code reset")
            f.Close()
        Finally
            SetSetting("KenNetDB_Use", False)
        End Try
    End Sub
End Class

Imports System.Reflection

''' <summary>Issuing (issue 9): 出庫処理 (FmShuKo), 出庫一覧 (FmShuKoRirek) and 使用情報編集 (Dialog_Shuko).</summary>
Public Class IssuingTests
    Private Shared ReadOnly Day As String = Format(Today, "yyyyMMdd")

    ''' <summary>Receives one package as FmNyuKo does and returns its first bottle's label (RgCtrlNoDtl).</summary>
    Private Shared Function Receive(ByVal RgSysNo As String, ByVal ExpYmd As String) As String
        Dim no As Integer = New RgCtrl.Cl_RgNyuKo().RgReagentAdd(Day, RgSysNo, 1, ExpYmd, "L" & ExpYmd, "", "T")
        Check(no >= 1, "received " & RgSysNo)
        Return Day & RgSysNo & no.ToString("00") & "01"
    End Function

    Private Shared Function Bottle(ByVal Label As String) As DataRow
        Return New RgCtrl.Cl_RgShuKo().RgUsedSel(Label.Substring(8, 6), 9).Select("RgCtrlNoDtl = '" & Label & "'")(0)
    End Function

    ''' <summary>Packages in stock as the master count (在庫一覧, 発注目安) reads them.</summary>
    Private Shared Function Stock(ByVal RgSysNo As String) As Integer
        Return CInt(New RgCtrl.Cl_RgMs().RgMsMaterCount(0).Select("管理ID = '" & RgSysNo & "'")(0)("在庫数"))
    End Function

    ''' <summary>Runs act while answering each modal dialog it opens (OK/Yes, initials "T"); returns the dialogs' texts.</summary>
    Private Shared Function Answering(ByVal act As Action, Optional ByVal prepare As Action(Of Form) = Nothing) As List(Of String)
        Dim seen As New List(Of String), done As New HashSet(Of Form)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   If Not f.Modal OrElse f.AcceptButton Is Nothing OrElse Not f.Visible OrElse Not done.Add(f) Then Continue For
                                   Dim txt As New Text.StringBuilder
                                   Dim walk As Action(Of Control) = Sub(c)
                                                                        If TypeOf c Is TextBox AndAlso c.Text = "" Then c.Text = "T" Else txt.Append(c.Text).Append(" ")
                                                                        For Each k As Control In c.Controls : walk(k) : Next
                                                                    End Sub
                                   walk(f)
                                   If prepare IsNot Nothing Then prepare(f)
                                   seen.Add(txt.ToString())
                                   Dim ok As IButtonControl = f.AcceptButton
                                   f.BeginInvoke(New Action(AddressOf ok.PerformClick))
                               Next
                           End Sub
        t.Start()
        Try
            act()
        Finally
            t.Stop()
        End Try
        Return seen
    End Function

    Private Shared Function Ctl(Of T As Control)(ByVal f As Form, ByVal name As String) As T
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    Private Shared Sub Handler(ByVal f As Form, ByVal name As String, ByVal e As EventArgs)
        f.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f, e})
    End Sub

    ''' <summary>A scan as a scanner sends it: the code into the box, then the box is left.</summary>
    Private Shared Function Scan(ByVal f As Form, ByVal code As String) As List(Of String)
        Ctl(Of TextBox)(f, "TxRgText").Text = code
        Return Answering(Sub() Handler(f, "TxRgText_Leave", EventArgs.Empty))
    End Function

    Private Shared Function Grid(ByVal f As Form) As DataGridView
        Return Ctl(Of DataGridView)(f, "DataGridView1")
    End Function

    ''' <summary>出庫処理: scans by JAN code and by label, the no-stock message, F12 with a comment, then the label scan that ends a bottle in use.</summary>
    Public Shared Sub TestIssueByScanInShuKo()
        AddReagent("730011", "Issue A", RgCod:="4900000730011")
        AddReagent("730012", "Issue B")
        AddReagent("730013", "Issue none")
        Receive("730011", "20301231")
        Dim a As String = Receive("730011", "20300131")
        Dim b As String = Receive("730012", "20300630")
        AreEqual(2, Stock("730011"), "A in stock")
        Using f As New RgCtrl.FmShuKo
            f.Show() : Application.DoEvents()
            AreEqual(0, Scan(f, "4900000730011").Count, "JAN scan messages")
            AreEqual(0, Scan(f, b).Count, "label scan messages")
            Dim msg As List(Of String) = Scan(f, "730013")
            Check(msg.Count = 1 AndAlso msg(0).Contains("在庫がありません"), "no-stock message: " & String.Join("|", msg))
            Check(Scan(f, "730011")(0).Contains("既に出庫登録"), "same reagent twice")
            AreEqual(2, Grid(f).Rows.Count, "pending rows")
            AreEqual("未", Grid(f).Rows(0).Cells(0).Value, "pending mark")
            AreEqual(a, Grid(f).Rows(0).Cells("RgCtrlNoDtl").Value, "earliest expiry bottle first")
            Grid(f).Rows(0).Cells("コメント").Value = "for run 1"
            Answering(Sub() Ctl(Of Button)(f, "BtReagentAdd").PerformClick())
            AreEqual(1, CInt(Bottle(a)("StateFlg")), "A issued")
            AreEqual(1, CInt(Bottle(b)("StateFlg")), "B issued")
            AreEqual("for run 1", Bottle(a)("コメント").ToString, "comment stored")
            AreEqual(Day, Grid(f).Rows(0).Cells(0).Value, "issued rows read back")
            AreEqual(1, Stock("730011"), "A stock after issue")
            Grid(f).Rows(1).Cells("コメント").Value = "late note"
            Answering(Sub() Ctl(Of Button)(f, "BtReagentAdd").PerformClick())
            AreEqual("late note", Bottle(b)("コメント").ToString, "comment of an issued row edited")
            AreEqual(0, Stock("730012"), "B stock after issue")
            Ctl(Of CheckBox)(f, "CbShuKo").Checked = False
            msg = Scan(f, a)
            Check(msg.Count = 2 AndAlso msg(0).Contains("使用中です"), "end-of-use question: " & String.Join("|", msg))
            AreEqual(9, CInt(Bottle(a)("StateFlg")), "A ended")
            AreEqual(Day, Bottle(a)("使用終了").ToString, "A end date")
        End Using
    End Sub

    ''' <summary>出庫一覧: 使用情報編集 (F11) ends a bottle as expired through Dialog_Shuko and the list follows.</summary>
    Public Shared Sub TestUseEditInShuKoRirek()
        AddReagent("730021", "Edit reagent")
        Dim a As String = Receive("730021", "20300131")
        AreEqual(1, New RgCtrl.Cl_RgShuKo().RgShuKoCtrlNoDtl(a, Day, "", "0", "T"), "issued")
        Using f As New RgCtrl.FmShuKoRirek
            f.Show() : Application.DoEvents()
            Dim row As Func(Of DataGridViewRow) = Function() Grid(f).Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells("RgCtrlNoDtl").Value.ToString = a)
            AreEqual("使用中", row().Cells("出庫状態").Value, "state before")
            Grid(f).CurrentCell = row().Cells("管理ID")
            Dim msg As List(Of String) = Answering(Sub() Ctl(Of Button)(f, "BtManual").PerformClick(),
                                                   Sub(d)
                                                       If TypeOf d Is RgCtrl.Dialog_Shuko Then
                                                           Ctl(Of CheckBox)(d, "ChEnd").Checked = False
                                                           Ctl(Of RadioButton)(d, "RbExpOut").Checked = True
                                                       End If
                                                   End Sub)
            AreEqual(2, msg.Count, "dialog and initials")
            AreEqual("期限切れ", row().Cells("出庫状態").Value, "state after")
            AreEqual(Day, row().Cells("使用終了").Value, "end date after")
        End Using
        AreEqual(9, CInt(Bottle(a)("StateFlg")), "bottle ended")
    End Sub

    ''' <summary>出庫一覧: typing a name resets the filter combos without clearing the name being searched.</summary>
    Public Shared Sub TestShuKoRirekNameFilter()
        Dim ds As New RgCtrl.RgCtrlDBDataSet
        Dim ta As New RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsDealerTableAdapter
        ds.RgMsDealer.AddRgMsDealerRow(7301, "Issue dealer", "", "", "", "", "", "", "", "", "", "", "", "", Now, "T", "", "", "")
        ta.Update(ds.RgMsDealer)
        AddReagent("730031", "Filter reagent")
        Dim a As String = Receive("730031", "20300131")
        AreEqual(1, New RgCtrl.Cl_RgShuKo().RgShuKoCtrlNoDtl(a, Day, "", "0", "T"), "issued")
        Using f As New RgCtrl.FmShuKoRirek
            f.Show() : Application.DoEvents()
            Ctl(Of ComboBox)(f, "ComboBox1").SelectedIndex = Ctl(Of ComboBox)(f, "ComboBox1").Items.Count - 1
            AreEqual(0, Grid(f).Rows.Count, "nothing issued for the dealer")
            Ctl(Of TextBox)(f, "TxRgNameSearch").Text = "Filter rea"
            AreEqual("Filter rea", Ctl(Of TextBox)(f, "TxRgNameSearch").Text, "name kept")
            AreEqual(0, Ctl(Of ComboBox)(f, "ComboBox1").SelectedIndex, "combo reset")
            AreEqual(1, Grid(f).Rows.Count, "rows by name")
        End Using
    End Sub

    ''' <summary>Issue rules: a 替 issue ends the reagent's bottle in use; a bottle not in stock is not issued.</summary>
    Public Shared Sub TestSwapIssueEndsBottleInUse()
        AddReagent("730041", "Swap reagent")
        Dim a As String = Receive("730041", "20300131"), b As String = Receive("730041", "20300228")
        Dim cl As New RgCtrl.Cl_RgShuKo
        AreEqual(1, cl.RgShuKoCtrlNoDtl(a, Day, "", "0", "T"), "first issued")
        AreEqual(-1, cl.RgShuKoCtrlNoDtl(a, Day, "", "0", "T"), "issued twice")
        AreEqual(1, cl.RgShuKoCtrlNoDtl(b, Day, "", "1", "T"), "swap issued")
        AreEqual(9, CInt(Bottle(a)("StateFlg")), "first ended by the swap")
        AreEqual(Day, Bottle(a)("使用終了").ToString, "first end date")
        AreEqual(1, CInt(Bottle(b)("StateFlg")), "second in use")
        AreEqual(-1, cl.RgUsedUpd(a, 0, 9, "", Day, 0, "", "T"), "ending a bottle not in use")
    End Sub

    ''' <summary>出庫取消: the bottle goes back to stock; a bottle not in use is not cancelled.</summary>
    Public Shared Sub TestCancelIssue()
        AddReagent("730001", "Cancel reagent")
        Dim b As String = Receive("730001", "20300101")
        Dim cl As New RgCtrl.Cl_RgShuKo
        AreEqual(1, cl.RgShuKoCtrlNoDtl(b, Day, "", "0", "T"), "issued")
        AreEqual(0, Stock("730001"), "stock after issue")
        AreEqual(1, cl.RgShuKoDelCtrlNoDtl(b, Day, "T"), "cancelled")
        AreEqual(1, Stock("730001"), "stock after cancel")
        AreEqual("", Bottle(b)("使用開始").ToString, "use start cleared")
        AreEqual(-1, cl.RgShuKoDelCtrlNoDtl(b, Day, "T"), "cancelled twice")
    End Sub
End Class

Imports System.Reflection

''' <summary>Issuing: 出庫処理 (FmShuKo), 出庫一覧 (FmShuKoRirek) and 使用情報編集 (Dialog_Shuko).</summary>
Public Class IssuingTests
    ''' <summary>
    ''' Computed once when the class is first used, so every test here shares one date string: the
    ''' receipt date, the first eight characters of each label and the date expected in the 出庫 and
    ''' 使用終了 columns.
    ''' </summary>
    Private Shared ReadOnly Day As String = Format(Today, "yyyyMMdd")

    ''' <summary>Receives one package as FmNyuKo does and returns its first bottle's label (RgCtrlNoDtl).</summary>
    Private Shared Function Receive(ByVal RgSysNo As String, ByVal ExpYmd As String) As String
        ' One package with lot "L" & ExpYmd and initials "T"; the returned number must be at least
        ' 1 and is used as the package number of the label.
        Dim no As Integer = New RgCtrl.Cl_RgNyuKo().RgReagentAdd(Day, RgSysNo, 1, ExpYmd, "L" & ExpYmd, "", "T")
        Check(no >= 1, "received " & RgSysNo)
        ' Label layout is the 8-character date, the 6-character RgSysNo, the package number padded
        ' to two digits, then bottle "01"; for "730011" and package 3 that is Day & "7300110301",
        ' 18 characters.
        Return Day & RgSysNo & no.ToString("00") & "01"
    End Function

    Private Shared Function Bottle(ByVal Label As String) As DataRow
        ' Characters 8 to 13 of a label built by Receive are the RgSysNo, so that reagent's bottle
        ' list is read and filtered to the label; (0) throws when the label has no row.
        Return New RgCtrl.Cl_RgShuKo().RgUsedSel(Label.Substring(8, 6), 9).Select("RgCtrlNoDtl = '" & Label & "'")(0)
    End Function

    ''' <summary>Packages in stock as the master count (在庫一覧, 発注目安) reads them.</summary>
    Private Shared Function Stock(ByVal RgSysNo As String) As Integer
        ' Reads 在庫数 from the reagent's row of the master count; (0) throws if the reagent is not
        ' listed.
        Return CInt(New RgCtrl.Cl_RgMs().RgMsMaterCount(0).Select("管理ID = '" & RgSysNo & "'")(0)("在庫数"))
    End Function

    ''' <summary>Today's 出庫 log rows (区分 and 処理内容) naming the label, read as the log screen reads them (Rg_DaLogDsp, 'TN' 03).</summary>
    Private Shared Function LogOf(ByVal Label As String) As List(Of String)
        Dim t As New DataTable
        ' Only the command is disposed by the Using; Fill opens and closes the connection itself.
        Using c As New SqlClient.SqlCommand("Rg_DaLogDsp", New SqlClient.SqlConnection(ConnStr("RgCtrlDB"))) With {.CommandType = CommandType.StoredProcedure}
            c.Parameters.AddWithValue("@StaDateWk", Format(Today, "yyyy-MM-dd"))
            ' Both bounds are today; the end bound carries the " 99" suffix the log screen passes.
            c.Parameters.AddWithValue("@EndDateWk", Format(Today, "yyyy-MM-dd") & " 99")
            c.Parameters.AddWithValue("@TblNo", "03")
            Call New SqlClient.SqlDataAdapter(c).Fill(t)
        End Using
        ' Keeps rows whose 処理内容 contains the label and joins 区分 first, so callers can test the 区分
        ' with StartsWith, as with "402" and "409" below.
        Return t.Rows.Cast(Of DataRow)().Where(Function(r) r("処理内容").ToString.Contains(Label)).Select(Function(r) r("区分").ToString & " " & r("処理内容").ToString).ToList()
    End Function

    ''' <summary>Runs act while answering each modal dialog it opens (OK/Yes, initials "T"); returns the dialogs' texts.</summary>
    Private Shared Function Answering(ByVal act As Action, Optional ByVal prepare As Action(Of Form) = Nothing) As List(Of String)
        ' seen gets one text per answered dialog, in answer order; done keeps a dialog still open
        ' on a later tick from being answered twice.
        Dim seen As New List(Of String), done As New HashSet(Of Form)
        ' A WinForms timer ticks on the UI thread only while messages are pumped, which the modal
        ' loop of a dialog opened by act does, so ticks run while act is blocked in that dialog.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   ' Skips forms that are not modal, have no accept button or are
                                   ' hidden; HashSet.Add returns False for a form already handled.
                                   If Not f.Modal OrElse f.AcceptButton Is Nothing OrElse Not f.Visible OrElse Not done.Add(f) Then Continue For
                                   Dim txt As New Text.StringBuilder
                                   Dim walk As Action(Of Control) = Sub(c)
                                                                        ' Single-line If: an empty text box gets "T" (the
                                                                        ' initials) and adds no text, while every other
                                                                        ' control, filled text boxes included, adds its
                                                                        ' text, so a message box's text ends up in seen.
                                                                        If TypeOf c Is TextBox AndAlso c.Text = "" Then c.Text = "T" Else txt.Append(c.Text).Append(" ")
                                                                        For Each k As Control In c.Controls : walk(k) : Next
                                                                    End Sub
                                   walk(f)
                                   ' prepare runs after blank boxes are filled and before the
                                   ' click, so it can override what the dialog submits.
                                   If prepare IsNot Nothing Then prepare(f)
                                   seen.Add(txt.ToString())
                                   Dim ok As IButtonControl = f.AcceptButton
                                   ' The click is posted so it runs after this tick returns, since
                                   ' it may close the dialog and end its modal loop.
                                   f.BeginInvoke(New Action(AddressOf ok.PerformClick))
                               Next
                           End Sub
        t.Start()
        Try
            act()
        Finally
            ' Stopped in Finally so a failing act leaves no timer answering later forms.
            t.Stop()
        End Try
        Return seen
    End Function

    Private Shared Function Ctl(Of T As Control)(ByVal f As Form, ByVal name As String) As T
        ' Searches the whole control tree and takes the first match; throws when no control has
        ' the name.
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    Private Shared Sub Handler(ByVal f As Form, ByVal name As String, ByVal e As EventArgs)
        ' Calls a non-public instance handler by name with the form as sender; an unknown name
        ' makes GetMethod return Nothing and the call throw.
        f.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f, e})
    End Sub

    ''' <summary>A scan as a scanner sends it: the code into the box, then the box is left.</summary>
    Private Shared Function Scan(ByVal f As Form, ByVal code As String) As List(Of String)
        Ctl(Of TextBox)(f, "TxRgText").Text = code
        ' The returned list holds the text of each dialog the scan opened, and is empty when it
        ' opened none.
        Return Answering(Sub() Handler(f, "TxRgText_Leave", EventArgs.Empty))
    End Function

    Private Shared Function Grid(ByVal f As Form) As DataGridView
        Return Ctl(Of DataGridView)(f, "DataGridView1")
    End Function

    ''' <summary>出庫処理: scans in the code forms, the no-stock message, F12 with comments, a 替 issue, the label scan that
    ''' ends a bottle in use, cancelling (and refusing to cancel a used bottle), the 出庫処理済み表示 check and the date picker.</summary>
    Public Shared Sub TestIssueByScanInShuKo()
        ' A has a 13-digit code, G a 14-digit code with a leading 0, B none, and 730013 is never
        ' received.
        AddReagent("730011", "Issue A", RgCod:="4900000730011")
        AddReagent("730012", "Issue B")
        AddReagent("730013", "Issue none")
        AddReagent("730014", "Issue G", RgCod:="04900000730014")
        Dim a2 As String = Receive("730011", "20301231"), a As String = Receive("730011", "20300131")
        Dim b As String = Receive("730012", "20300630"), g As String = Receive("730014", "20300630")
        AreEqual(2, Stock("730011"), "A in stock")
        Using f As New RgCtrl.FmShuKo
            ' Show and DoEvents let Load fill the grid before the scans.
            f.Show() : Application.DoEvents()
            AreEqual(0, Scan(f, "4900000730011").Count, "JAN scan messages")
            AreEqual(0, Scan(f, b).Count, "label scan messages")
            ' "01" followed by G's 14-digit code resolves to G.
            AreEqual(0, Scan(f, "0104900000730014").Count, "GS1 (01 + GTIN) scan messages")
            ' The same GTIN followed by the GS1 expiry (17) and lot (10) elements; G is already
            ' queued, so a dialog opens, and its text naming Issue G shows the long code found the
            ' same reagent.
            Check(Scan(f, "010490000073001417301231" & "10LOT")(0).Contains("Issue G"), "GS1-128 scan reads the same reagent")
            Check(Scan(f, "730011")(0).Contains("既に出庫登録"), "same reagent twice")
            Dim msg As List(Of String) = Scan(f, "730013")
            Check(msg.Count = 1 AndAlso msg(0).Contains("在庫がありません"), "no-stock message: " & String.Join("|", msg))
            ' A, B and G are queued; the repeated scans and the reagent without stock add no row.
            AreEqual(3, Grid(f).Rows.Count, "pending rows")
            AreEqual("未", Grid(f).Rows(0).Cells(0).Value, "pending mark")
            AreEqual(a, Grid(f).Rows(0).Cells("RgCtrlNoDtl").Value, "earliest expiry bottle first")
            ' A comment typed into a pending row before the button is saved with the issue.
            Grid(f).Rows(0).Cells("コメント").Value = "for run 1"
            Answering(Sub() Ctl(Of Button)(f, "BtReagentAdd").PerformClick())
            For Each x In {a, b, g} : AreEqual(1, CInt(Bottle(x)("StateFlg")), "issued " & x) : Next
            AreEqual("for run 1", Bottle(a)("コメント").ToString, "comment stored")
            ' The logged text ends with the comment, "~" and the initials "T" that Answering
            ' typed.
            Check(LogOf(a).Any(Function(l) l.StartsWith("402") AndAlso l.Contains("for run 1~T")), "issue logged: " & String.Join("|", LogOf(a)))
            ' After saving, column 0 shows the issue date in place of 未.
            AreEqual(Day, Grid(f).Rows(0).Cells(0).Value, "issued rows read back")
            ' A drops from 2 to 1 and B from 1 to 0, one package per issued bottle.
            AreEqual(1, Stock("730011"), "A stock after issue")
            AreEqual(0, Stock("730012"), "B stock after issue")
            ' Row 1 is b because rows keep the order a, b, g; pressing the button again updates a
            ' row already issued.
            Grid(f).Rows(1).Cells("コメント").Value = "late note"
            Answering(Sub() Ctl(Of Button)(f, "BtReagentAdd").PerformClick())
            AreEqual("late note", Bottle(b)("コメント").ToString, "comment of an issued row edited")
            Ctl(Of CheckBox)(f, "CbShuKo").Checked = False
            ' a is in use, so scanning A asks whether to end it; Answering accepts and the row is
            ' marked 替.
            Check(Scan(f, "730011")(0).Contains("使用中分を使用終了"), "替 question")
            AreEqual("替", Grid(f).Rows(0).Cells(0).Value, "替 mark")
            ' a2 is the only A bottle left in stock.
            AreEqual(a2, Grid(f).Rows(0).Cells("RgCtrlNoDtl").Value, "bottle in stock before the one in use")
            Answering(Sub() TypeThenPress(Grid(f), "コメント", 0, "for run 5", Keys.F12))
            AreEqual("for run 5", Bottle(a2)("コメント").ToString, "comment typed before F12 stored")
            ' Issuing a2 as 替 ends a (StateFlg 9), so A has no stock left.
            AreEqual(9, CInt(Bottle(a)("StateFlg")), "A ended by the 替 issue")
            AreEqual(0, Stock("730011"), "A stock after 替")
            Ctl(Of CheckBox)(f, "CbShuKo").Checked = False
            ' Scanning the label of a bottle in use opens two dialogs, the end-of-use question
            ' first.
            msg = Scan(f, a2)
            Check(msg.Count = 2 AndAlso msg(0).Contains("使用中です"), "end-of-use question: " & String.Join("|", msg))
            AreEqual(9, CInt(Bottle(a2)("StateFlg")), "A2 ended")
            AreEqual(Day, Bottle(a2)("使用終了").ToString, "A2 end date")
            Ctl(Of CheckBox)(f, "CbShuKo").Checked = True
            ' a, b, g and a2 were all issued today.
            AreEqual(4, Grid(f).Rows.Count, "issued today")
            ' Finds a row's index by label at call time, since cancelling changes the rows.
            Dim rowOf As Func(Of String, Integer) = Function(x) Grid(f).Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells("RgCtrlNoDtl").Value.ToString = x).Index
            ' Column 0 of a used bottle only reports 使用済み; a stays ended.
            Check(Answering(Sub() Handler(f, "DataGridView1_CellClick", New DataGridViewCellEventArgs(0, rowOf(a))))(0).Contains("使用済み"), "used bottle not cancelled")
            ' Cancelling b opens two dialogs, returns it to StateFlg 0, logs 区分 409 and drops it
            ' from today's list.
            AreEqual(2, Answering(Sub() Handler(f, "DataGridView1_CellClick", New DataGridViewCellEventArgs(0, rowOf(b)))).Count, "cancel question and initials")
            AreEqual(0, CInt(Bottle(b)("StateFlg")), "B back in stock")
            Check(LogOf(b).Any(Function(l) l.StartsWith("409")), "cancel logged")
            AreEqual(1, Stock("730012"), "B stock after cancel")
            AreEqual(3, Grid(f).Rows.Count, "issued today after cancel")
            ' Everything here was issued today, so the previous day's list is empty.
            Ctl(Of DateTimePicker)(f, "DateTimePicker1").Value = Today.AddDays(-1)
            AreEqual(0, Grid(f).Rows.Count, "issued yesterday")
        End Using
    End Sub

    ''' <summary>出庫処理: a bottle's own label queues and issues that bottle, not the first in stock.</summary>
    Public Shared Sub TestLabelScanIssuesThatBottle()
        AddReagent("730041", "Label reagent")
        ' first expires before later; scanning later's own label must queue later rather than the
        ' earliest bottle.
        Dim first As String = Receive("730041", "20300131"), later As String = Receive("730041", "20300331")
        Using f As New RgCtrl.FmShuKo
            f.Show() : Application.DoEvents()
            AreEqual(0, Scan(f, later).Count, "label scan messages")
            AreEqual(later, Grid(f).Rows(Grid(f).Rows.Count - 1).Cells("RgCtrlNoDtl").Value, "scanned bottle queued")
            Answering(Sub() Ctl(Of Button)(f, "BtReagentAdd").PerformClick())
        End Using
        AreEqual(1, CInt(Bottle(later)("StateFlg")), "scanned bottle issued")
        AreEqual(0, CInt(Bottle(first)("StateFlg")), "first bottle still in stock")
    End Sub

    ''' <summary>出庫一覧: 使用情報編集 (F11) ends a bottle as expired through Dialog_Shuko and the list follows.</summary>
    Public Shared Sub TestUseEditInShuKoRirek()
        AddReagent("730021", "Edit reagent")
        Dim a As String = Receive("730021", "20300131")
        ' Issues the bottle through the class with initials "T", without the screen.
        AreEqual(1, New RgCtrl.Cl_RgShuKo().RgShuKoCtrlNoDtl(a, Day, "", "0", "T"), "issued")
        Using f As New RgCtrl.FmShuKoRirek
            f.Show() : Application.DoEvents()
            ' A function, not a stored row, so each call finds the row in the grid as it stands
            ' after the dialog.
            Dim row As Func(Of DataGridViewRow) = Function() Grid(f).Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells("RgCtrlNoDtl").Value.ToString = a)
            AreEqual("使用中", row().Cells("出庫状態").Value, "state before")
            ' The current cell decides which bottle BtManual edits.
            Grid(f).CurrentCell = row().Cells("管理ID")
            Dim msg As List(Of String) = Answering(Sub() Ctl(Of Button)(f, "BtManual").PerformClick(),
                                                   Sub(d)
                                                       ' Only Dialog_Shuko is altered, ChEnd cleared and
                                                       ' RbExpOut chosen; the other dialog is answered as
                                                       ' Answering fills it.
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
        ' A label with package number 99 under this reagent, for which no bottle row is expected.
        Using d As New RgCtrl.Dialog_Shuko(Day & "73002199" & "01", "Edit reagent", "", Day, "")
            d.Show() : Application.DoEvents()
            Dim msg As List(Of String) = Answering(Sub() Ctl(Of Button)(d, "OK_Button").PerformClick())
            ' The dialog is shown non-modally, so Answering answers only the modal boxes its OK
            ' opens; the dialog itself stays visible after the failed update.
            Check(d.Visible AndAlso msg.Count = 2, "an unknown bottle's update fails with a message and keeps the dialog open")
        End Using
    End Sub

    ''' <summary>出庫一覧: typing a name resets the filter combos without clearing the name being searched.</summary>
    Public Shared Sub TestShuKoRirekNameFilter()
        Dim ds As New RgCtrl.RgCtrlDBDataSet
        Dim ta As New RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsDealerTableAdapter
        ' Dealer 7301 is written through the typed adapter before the screen loads its dealer
        ' list.
        ds.RgMsDealer.AddRgMsDealerRow(7301, "Issue dealer", "", "", "", "", "", "", "", "", "", "", "", "", Now, "T", "", "", "")
        ta.Update(ds.RgMsDealer)
        AddReagent("730031", "Filter reagent")
        Dim a As String = Receive("730031", "20300131")
        AreEqual(1, New RgCtrl.Cl_RgShuKo().RgShuKoCtrlNoDtl(a, Day, "", "0", "T"), "issued")
        Using f As New RgCtrl.FmShuKoRirek
            f.Show() : Application.DoEvents()
            ' Selects the combo's last item; no issued bottle is expected under it.
            Ctl(Of ComboBox)(f, "ComboBox1").SelectedIndex = Ctl(Of ComboBox)(f, "ComboBox1").Items.Count - 1
            AreEqual(0, Grid(f).Rows.Count, "nothing issued for the dealer")
            ' Setting Text runs the search; the name must survive while the combo returns to index
            ' 0.
            Ctl(Of TextBox)(f, "TxRgNameSearch").Text = "Filter rea"
            AreEqual("Filter rea", Ctl(Of TextBox)(f, "TxRgNameSearch").Text, "name kept")
            AreEqual(0, Ctl(Of ComboBox)(f, "ComboBox1").SelectedIndex, "combo reset")
            AreEqual(1, Grid(f).Rows.Count, "rows by name")
            Scan(f, "730031")
            AreEqual("", Ctl(Of TextBox)(f, "TxRgText").Text, "scanned code cleared")
        End Using
    End Sub

    ''' <summary>A bottle is issued, cancelled (Rg_ShuKoDelCtrlNoDtl) or ended only from the right state.</summary>
    Public Shared Sub TestIssueStateRules()
        AddReagent("730001", "Cancel reagent")
        Dim b As String = Receive("730001", "20300101")
        Dim cl As New RgCtrl.Cl_RgShuKo
        ' Each call returns 1 on success and -1 from the wrong state: end and cancel from stock,
        ' issue twice, end, then cancel after the end.
        AreEqual(-1, cl.RgUsedUpd(b, 0, 9, "", Day, 0, "", "T"), "ending a bottle in stock")
        AreEqual(-1, cl.RgShuKoDelCtrlNoDtl(b, Day, "T"), "cancelling a bottle in stock")
        AreEqual(1, cl.RgShuKoCtrlNoDtl(b, Day, "", "0", "T"), "issued")
        AreEqual(-1, cl.RgShuKoCtrlNoDtl(b, Day, "", "0", "T"), "issuing a bottle in use")
        AreEqual(1, cl.RgUsedUpd(b, 0, 9, "", Day, 0, "", "T"), "ended")
        AreEqual(-1, cl.RgShuKoDelCtrlNoDtl(b, Day, "T"), "cancelling a used bottle")
        AreEqual(9, CInt(Bottle(b)("StateFlg")), "still used")
    End Sub
End Class

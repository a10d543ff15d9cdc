Imports System.Reflection
Imports RgCtrl

''' <summary>
''' Orders: 注文登録 (FmChuMon), 発注処理 with the 発注書 (FmChuMonLst) and 注文履歴 (FmChuMonRirek),
''' driven through the forms' own handlers under Xvfb; dialogs and the initials prompt are answered by a timer.
''' </summary>
Public Class OrdersTests
    ''' <summary>
    ''' Dealer number of every reagent added here and of the dealer filters.
    ''' </summary>
    Const Dealer As Integer = 7
    ''' <summary>
    ''' One answer is used per dialog; Seen collects dialog titles in answer order. The test and the
    ''' WinForms timer both run on the UI thread.
    ''' </summary>
    Private Shared ReadOnly Answers As New Queue(Of String)
    Private Shared ReadOnly Seen As New List(Of String)
    ''' <summary>
    ''' With WithEvents, the Handles clause wires Clock_Tick whenever a timer is assigned.
    ''' </summary>
    Private Shared WithEvents Clock As Timer

    ''' <summary>Answers the next modal dialogs in turn: InputBox text, "No" for a Yes/No dialog, "Close" closes a message
    ''' box unanswered, anything else Yes/OK.</summary>
    Private Shared Sub Answer(ParamArray a() As String)
        ' Clearing Seen makes it hold only the dialogs since this call; Answer() with no arguments
        ' answers every dialog with "".
        Answers.Clear() : Seen.Clear()
        For Each s In a : Answers.Enqueue(s) : Next
        ' Created on first use and restarted by each call; each test stops it at its end.
        If Clock Is Nothing Then Clock = New Timer With {.Interval = 50}
        Clock.Start()
    End Sub

    Private Shared Sub Clock_Tick(sender As Object, e As EventArgs) Handles Clock.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Modal OrElse Not f.Visible Then Continue For
            ' Example: after Answer("Yes", "TT") a Yes/No question gets Yes, the next dialog with
            ' a text box gets "TT" and OK, and any later one "".
            Dim a As String = If(Answers.Count > 0, Answers.Dequeue(), "")
            Seen.Add(f.Text)
            ' Only a text box placed directly on the form counts; nested ones are not searched.
            Dim tb = f.Controls.OfType(Of TextBox)().FirstOrDefault()
            ' "Close" closes a box that has no text box without setting a result; with a text box
            ' it reaches the input branch.
            If a = "Close" AndAlso tb Is Nothing Then
                f.Close()
            ElseIf TypeOf f Is MessegeYesNoDialog Then
                ' Only "No" gives No here; any other answer, "" included, gives Yes.
                f.DialogResult = If(a = "No", DialogResult.No, DialogResult.Yes)
            ElseIf tb IsNot Nothing Then
                ' Setting DialogResult on a modal form closes it and ends its ShowDialog with that
                ' result.
                tb.Text = a : f.DialogResult = DialogResult.OK
            Else
                f.DialogResult = DialogResult.OK
            End If
            ' One dialog per tick, so nested dialogs are answered in the order they appear.
            Exit For
        Next
    End Sub

    Private Shared Sub Run(f As Form, name As String, ParamArray args() As Object)
        f.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(f, args)
        ' DoEvents lets posted messages and repaints run before the test reads the form.
        Application.DoEvents()
    End Sub

    ''' <summary>A click on a grid cell: the cell becomes current, then CellClick runs.</summary>
    Private Shared Sub Click(f As Form, g As DataGridView, col As Integer, row As Integer)
        g.CurrentCell = g(col, row)
        Run(f, "DataGridView1_CellClick", g, New DataGridViewCellEventArgs(col, row))
    End Sub

    Private Shared Function Row(g As DataGridView, id As String) As Integer
        ' IDs are compared after Trim; First throws when the ID is not listed.
        Return g.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells("管理ID").Value.ToString.Trim = id).Index
    End Function

    Private Shared Function Ctl(Of T As Control)(f As Form, name As String) As T
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    Private Shared Function Open(f As Form) As Form
        f.Show() : Application.DoEvents()
        Return f
    End Function

    ''' <summary>Types a code into the reagent box and leaves it, as a scan ending in Enter does.</summary>
    Private Shared Sub Scan(f As Form, code As String)
        Ctl(Of TextBox)(f, "TxRgText").Text = code
        Run(f, "TxRgText_Leave", f, EventArgs.Empty)
    End Sub

    ''' <summary>The listed IDs of one test's range (tests share the database and the day).</summary>
    Private Shared Function Ids(g As DataGridView, range As String) As String
        ' Example: Ids(g, "71001") over rows 710011, 710012 and 999999 gives "710011,710012", in
        ' grid order.
        Return String.Join(",", g.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("管理ID").Value.ToString.Trim).Where(Function(x) x.StartsWith(range)))
    End Function

    Private Shared ReadOnly Today8 As String = Format(Today, "yyyyMMdd")

    Private Shared Function Order(id As String) As DataRow
        ' Reads orders over the widest period passed and keeps the last row returned for the ID,
        ' or Nothing when it has none; tests use that for unsaved or cancelled orders.
        Return New Cl_RgChuMon().RgOrderRead("20000101", "29991231", 0, 0, 0, 0).Select("管理ID = '" & id & "'").LastOrDefault()
    End Function

    ''' <summary>Dealer 7 and reagents of it, through the typed adapter and Cl_RgMs as the master screens do.</summary>
    Private Shared Sub Reagent(id As String, name As String, Optional cod As String = "", Optional typ As Byte = 1, Optional sta As Byte = 0, Optional en As Byte = 0)
        ' Dealer 7 is added only when missing, so repeated calls share one row.
        Dim ds As New RgCtrlDBDataSet, ta As New RgCtrlDBDataSetTableAdapters.RgMsDealerTableAdapter
        ta.Fill(ds.RgMsDealer)
        If ds.RgMsDealer.FindByDealerNo(Dealer) Is Nothing Then
            ds.RgMsDealer.AddRgMsDealerRow(Dealer, "試験商事", "", "", "", "", "03-0000-0007", "", "担当", "試験商事 御中", "", "", "", "", Now, "T", "", "", "")
            ta.Update(ds.RgMsDealer)
        End If
        AreEqual(1, New Cl_RgMs().RgMasterAdd(id, 1, id.Substring(2), name, name, Dealer, "", 0, "P-" & id, "10mL", 500, 3, 1, 1,
                                              typ, 0, sta, en, 0, 0, 0, 0, 0, cod, 0, 0, 0, "", "", "", Now, "T", "", "T", ""), "master " & id)
    End Sub

    Public Shared Sub TestOrderEntryFindsSavesAndEdits()
        Reagent("710011", "注文試薬A", "4987000000011")
        Reagent("710012", "注文試薬B", "04987000000012")
        Reagent("710013", "注文試薬C", "ABC123", 2, 3, 8)
        Reagent("710014", "注文試薬D")
        Reagent("710015", "注文試薬E")
        Reagent("710016", "注文試薬F")
        Using f = Open(New FmChuMon)
            Dim g = Ctl(Of DataGridView)(f, "DataGridView1")
            Scan(f, "710011")                          ' management ID
            ' "01" + "04987000000012" equals B's 14-digit code.
            Scan(f, "0104987000000012")                ' GS1 "01" + 14
            ' Characters 3 to 8 of "zzABC123zz" are "ABC123", C's code.
            Scan(f, "zzABC123zz")                      ' master-defined positions 3 to 8
            Scan(f, "LABEL-00710014XXXX")              ' 18-character label, ID at 9 to 14
            Dim cb = Ctl(Of ComboBox)(f, "ComboBox1"), m = Ctl(Of DataGridView)(f, "RgMsMasterDataGridView")
            cb.SelectedItem = cb.Items.Cast(Of Cl_ComboItem)().First(Function(c) c.ItemCode = Dealer)
            ' Dealer 7 plus the name narrows the search grid to E, and the click adds E.
            Ctl(Of TextBox)(f, "TxRgNameSearch").Text = "注文試薬E"
            AreEqual(1, m.Rows.Count, "search grid by dealer and name")
            m.CurrentCell = m(0, 0) : Run(f, "RgMsMasterDataGridView_CellClick", m, New DataGridViewCellEventArgs(0, 0))
            ' F is added from the second grid.
            Dim n = Ctl(Of DataGridView)(f, "DataGridView2"), k = Row(n, "710016")
            n.CurrentCell = n("管理ID", k) : Run(f, "DataGridView2_CellClick", n, New DataGridViewCellEventArgs(0, k))
            AreEqual("710011,710012,710013,710014,710015,710016", Ids(g, "71001"), "rows found")
            Answer()
            Scan(f, "4987000000011")                   ' JAN of a reagent already on the list
            ' B's GTIN after "01" with more digits after it still finds B.
            Scan(f, "01049870000000122612311234")      ' long "0" code of another listed one
            AreEqual("重複発注禁止,重複発注禁止", String.Join(",", Seen), "repeat on one day")
            ' Blank initials refuse the save.
            Answer("")
            Run(f, "BtOrderAdd_Click", f, EventArgs.Empty)
            Check(Order("710011") Is Nothing, "empty initials stop the save")
            Answer("TT")
            Run(f, "BtOrderAdd_Click", f, EventArgs.Empty)
            Dim a = Order("710011")
            ' 注文数 3, no correction, ordered by "TT" today.
            AreEqual("3|0|TT|" & Today8, a("注文数").ToString & "|" & a("修正数").ToString & "|" & a("注文者").ToString & "|" & a("注文日").ToString, "saved row")
            Check(Order("710016") IsNot Nothing, "all six saved")
            Check(g.Rows.Cast(Of DataGridViewRow)().All(Function(r) r.Cells("No").Value.ToString <> "未"), "numbers after save")
            Dim r0 = g.Rows(Row(g, "710011"))
            ' A correction of -1 and a comment, both saved by F12 after TypeThenPress types the
            ' comment.
            r0.Cells("修正数").Value = "-1"
            Answer("TT")
            TypeThenPress(g, "コメント", r0.Index, "至急", Keys.F12)
            a = Order("710011")
            AreEqual("-1|至急", a("修正数").ToString & "|" & a("コメント").ToString.Trim, "changed row")
        End Using
        Clock.Stop()
    End Sub

    Public Shared Sub TestOrderEntryRules()
        Reagent("710041", "規則試薬A")
        Reagent("710042", "規則試薬B")
        Dim co As New Cl_RgChuMon
        ' 710041 was ordered three days ago, so scanning it today asks 追加発注確認.
        AreEqual(1, co.RgOrderAdd(Format(Today.AddDays(-3), "yyyyMMdd"), "710041", 1, 2, 0, "", "T"), "earlier order")
        Using f = Open(New FmChuMon)
            Dim g = Ctl(Of DataGridView)(f, "DataGridView1")
            Answer("No")
            Scan(f, "710041")
            ' "No" adds nothing: the joined string ends in "|" with no ID after it.
            AreEqual("追加発注確認|", String.Join(",", Seen) & "|" & Ids(g, "71004"), "repeat order refused")
            Answer("Yes")
            Scan(f, "710041")
            Scan(f, "710042")
            AreEqual("710041,710042", Ids(g, "71004"), "repeat order accepted")
            ' Three dialogs, each closed by OK with "".
            Answer("", "", "")
            Scan(f, "719999")
            Scan(f, "XYZ")
            Scan(f, "LABEL-00719999XXXX")
            ' An unknown ID, an unreadable code and an 18-character label whose ID is unknown.
            AreEqual("未登録,処理不能,未登録", String.Join(",", Seen), "unknown and unreadable codes")
            ' Column 0 of an unsaved row removes it.
            Click(f, g, 0, Row(g, "710042"))
            AreEqual("710041", Ids(g, "71004"), "unsaved row dropped")
            Scan(f, "710042")
            Answer("TT")
            Run(f, "BtOrderAdd_Click", f, EventArgs.Empty)
            ' On a saved row column 0 asks a Yes/No question and then for initials before
            ' cancelling.
            Answer("Yes", "TT")
            Click(f, g, 0, Row(g, "710042"))
            AreEqual("710041", Ids(g, "71004"), "saved row cancelled")
            Check(Order("710042") Is Nothing, "cancelled order not read")
            ' Stamps Rsv1 on 710041's order, which the reopened screen treats as already ordered
            ' (発注済).
            co.RgOrderRsv1Upd(Today8, CShort(Order("710041")("No")), "2026/01/01", "T")
            f.Close()
        End Using
        Using f = Open(New FmChuMon)
            Dim g = Ctl(Of DataGridView)(f, "DataGridView1")
            Answer("", "")
            ' Column 6 and column 0 on the ordered row are each refused with a message, and the
            ' row stays.
            Click(f, g, 6, Row(g, "710041"))
            Click(f, g, 0, Row(g, "710041"))
            AreEqual("更新処理不可,発注済削除不可", String.Join(",", Seen), "ordered row kept")
            AreEqual("710041", Ids(g, "71004"), "ordered row still listed")
        End Using
        Clock.Stop()
    End Sub

    ''' <summary>注文登録: every reagent of the 要発注 grid ordered at F12 empties it; a non-number typed into 修正数
    ''' goes back when the cell is left, and F12 then saves the other rows.</summary>
    Public Shared Sub TestOrderEntryNeededListAndBadCorrection()
        Reagent("710051", "要発注試薬A")
        Reagent("710052", "要発注試薬B")
        Using f = Open(New FmChuMon)
            Dim g = Ctl(Of DataGridView)(f, "DataGridView1"), n = Ctl(Of DataGridView)(f, "DataGridView2")
            Check(Ids(n, "71005") = "710051,710052", "needed before")
            ' The bound is read once; each click queues one listed reagent, any dialog answered
            ' "".
            For i As Integer = 0 To n.Rows.Count - 1
                Answer()
                n.CurrentCell = n("管理ID", i) : Run(f, "DataGridView2_CellClick", n, New DataGridViewCellEventArgs(0, i))
            Next
            Answer("TT")
            Run(f, "BtOrderAdd_Click", f, EventArgs.Empty)
            ' Saving orders every queued reagent, so the list empties.
            AreEqual(0, n.Rows.Count, "needed after all is ordered")
            Dim a = Row(g, "710051"), b = Row(g, "710052")
            ' BeginEdit(True) opens the cell editor; its text changes as typing would, and moving
            ' to コメント ends the edit.
            g.CurrentCell = g("修正数", a) : g.BeginEdit(True)
            g.EditingControl.Text = "1-2"
            g.CurrentCell = g("コメント", a)
            ' "1-2" is not a number, so the cell goes back to "0".
            AreEqual("0", g("修正数", a).Value.ToString, "non-number turned back")
            g("コメント", b).Value = "箱"
            Answer("TT")
            ' The same bad value typed just before F12 does not stop the save: 710051 keeps 0 and
            ' 710052 gets its comment.
            TypeThenPress(g, "修正数", a, "1-2", Keys.F12)
            AreEqual("0|箱", Order("710051")("修正数").ToString & "|" & Order("710052")("コメント").ToString.Trim, "saved after the bad entry")
        End Using
        Clock.Stop()
    End Sub

    Public Shared Sub TestOrderOutPrintsAndCancels()
        Reagent("710021", "発注試薬A")
        Reagent("710022", "発注試薬B")
        Dim co As New Cl_RgChuMon
        ' 710021 is 2 with correction 1; 710022 is 1 with comment 箱.
        co.RgOrderAdd(Today8, "710021", 1, 2, 1, "", "T")
        co.RgOrderAdd(Today8, "710022", 1, 1, 0, "箱", "T")
        Dim ds As New RgCtrlDBDataSet, ta As New RgCtrlDBDataSetTableAdapters.RgMsDealerTableAdapter
        ta.Fill(ds.RgMsDealer)
        ' Dealers 711 to 718 are added when missing, so the dealer list holds more than this
        ' test's dealer.
        For d As Integer = 711 To 718
            If ds.RgMsDealer.FindByDealerNo(d) Is Nothing Then ds.RgMsDealer.AddRgMsDealerRow(d, "業者" & d, "", "", "", "", "", "", "", "", "", "", "", "", Now, "T", "", "", "")
        Next
        ta.Update(ds.RgMsDealer)
        Using f = Open(New FmChuMonLst)
            Dim g = Ctl(Of DataGridView)(f, "DataGridView1")
            ' All dealers: the prompt to pick one, closed unanswered, orders nothing.
            Answer("Close", "TT")
            Run(f, "BtHaChu_Click", f, EventArgs.Empty)
            AreEqual("", Order("710021")("Rsv1").ToString, "not ordered without a dealer")
            Dim cb = Ctl(Of ComboBox)(f, "ComboBox1")
            cb.SelectedItem = cb.Items.Cast(Of Cl_ComboItem)().First(Function(c) c.ItemCode = Dealer)
            Application.DoEvents()
            AreEqual("710021,710022", Ids(g, "71002"), "un-ordered orders of the dealer")
            ' 2 ordered plus correction 1 gives 発注数 3.
            AreEqual("3", g.Rows(Row(g, "710021")).Cells("発注数").Value.ToString, "count with correction")
            Dim pages As Integer
            ' Pd1 is a non-public property holding the PrintDocument; every PrintPage raised is
            ' counted.
            Dim pd = CType(f.GetType().GetProperty("Pd1", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f, Nothing), Drawing.Printing.PrintDocument)
            AddHandler pd.PrintPage, Sub(s, e) pages += 1
            Answer("TT")
            Run(f, "BtHaChu_Click", f, EventArgs.Empty)
            AreEqual(1, pages, "発注書 pages")
            ' Ordering stamps Rsv1 with today as yyyy/MM/dd, and the list then shows nothing of
            ' this range.
            AreEqual(Format(Today, "yyyy/MM/dd"), Order("710022")("Rsv1").ToString, "order date stamped")
            AreEqual("", Ids(g, "71002"), "nothing left to order")
            ' Clearing CbHaChu lists ordered orders too, so 710021 can be clicked.
            Ctl(Of CheckBox)(f, "CbHaChu").Checked = False
            Application.DoEvents()
            Dim i = Row(g, "710021")
            Answer("Close", "TT")
            ' Column 8 asks whether to cancel; closing that prompt keeps the date.
            Click(f, g, 8, i)
            AreEqual(Format(Today, "yyyy/MM/dd"), Order("710021")("Rsv1").ToString, "cancel prompt closed unanswered")
            ' Yes and initials clear Rsv1 of 710021 only.
            Answer("Yes", "TT")
            Click(f, g, 8, i)
            AreEqual("", Order("710021")("Rsv1").ToString, "order cancelled")
            AreEqual(Format(Today, "yyyy/MM/dd"), Order("710022")("Rsv1").ToString, "other order kept")
        End Using
        Clock.Stop()
    End Sub

    Public Shared Sub TestHistoryFiltersAndDelivers()
        Reagent("710031", "履歴試薬X")
        Reagent("710032", "履歴試薬Y")
        Dim co As New Cl_RgChuMon
        co.RgOrderAdd(Today8, "710031", 1, 1, 0, "", "T")
        co.RgOrderAdd(Today8, "710032", 1, 1, 0, "", "T")
        Using f = Open(New FmChuMonRirek)
            Dim g = Ctl(Of DataGridView)(f, "DataGridView1")
            AreEqual("710031,710032", Ids(g, "71003"), "period lists both")
            Dim cb = Ctl(Of ComboBox)(f, "ComboBox1")
            cb.SelectedItem = cb.Items.Cast(Of Cl_ComboItem)().First(Function(c) c.ItemCode = Dealer)
            Application.DoEvents()
            ' After the dealer filter, the name leaves only Y, and the box keeps its text.
            Ctl(Of TextBox)(f, "TxRgNameSearch").Text = "履歴試薬Y"
            Application.DoEvents()
            AreEqual("710032", Ids(g, "71003"), "name filter")
            AreEqual("履歴試薬Y", Ctl(Of TextBox)(f, "TxRgNameSearch").Text, "name kept")
            ' Scanning an ID replaces the name filter and clears TxRgText.
            Scan(f, "710031")
            AreEqual("710031", Ids(g, "71003"), "ID filter")
            AreEqual("", Ctl(Of TextBox)(f, "TxRgText").Text, "scanned code cleared")
            Answer("Yes", "TT")
            ' Column 9 of row 0, 710031, with Yes and initials sets DelivedFlg 1 and DelivedYmd
            ' "99999999".
            Click(f, g, 9, 0)
            AreEqual("1|99999999", Order("710031")("DelivedFlg").ToString & "|" & Order("710031")("DelivedYmd").ToString, "marked delivered")
            ' Scanned again so row 0 is 710031; the same click then undoes the delivery.
            Scan(f, "710031")
            Answer("Yes", "TT")
            Click(f, g, 9, 0)
            AreEqual("0|", Order("710031")("DelivedFlg").ToString & "|" & Order("710031")("DelivedYmd").ToString, "delivery undone")
        End Using
        Clock.Stop()
    End Sub
End Class

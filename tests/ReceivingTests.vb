Imports System.Reflection
Imports RgCtrl

''' <summary>Receiving: 入庫処理 (FmNyuKo, Dialog_NyuKo, Dialog_IkaTu, labels), entry cancel and comments, 入庫一覧 (FmNyuKoRirek).</summary>
Public Class ReceivingTests
    ''' <summary>
    ''' Instance members of any visibility, so Ctl and Run can reach the Friend controls and private
    ''' handlers of the forms under test as well as public ones.
    ''' </summary>
    Private Const NP As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
    ''' <summary>
    ''' Shared ReadOnly, so the day is fixed once for the class. The yyyyMMdd form is the one the
    ''' receipt, issue and list calls take and return.
    ''' </summary>
    Private Shared ReadOnly Today8 As String = Format(Today, "yyyyMMdd")

    ''' <summary>A Friend control or a private field of a form.</summary>
    Private Shared Function Ctl(o As Object, name As String) As Object
        ' The property is tried first because VB exposes controls declared WithEvents as
        ' properties. Plain fields are read directly. A name that is neither ends in a
        ' NullReferenceException from GetValue on Nothing.
        Dim p = o.GetType().GetProperty(name, NP)
        Return If(p IsNot Nothing, p.GetValue(o, Nothing), o.GetType().GetField(name, NP).GetValue(o))
    End Function

    ''' <summary>
    ''' Calls a method by name with the given arguments, usually an event handler of a form. Any
    ''' exception it raises comes back wrapped in a TargetInvocationException.
    ''' </summary>
    Private Shared Sub Run(o As Object, name As String, ParamArray args() As Object)
        o.GetType().GetMethod(name, NP).Invoke(o, args)
    End Sub

    ' Answers the modal dialogs the code under test opens: message texts are kept in Said and answered
    ' OK/Yes (closed unanswered while CloseMsg); Dialog_NyuKo gets Lot and Exp (Cancel when Lot is Nothing), Dialog_IkaTu gets Count (Cancel when 0),
    ' an InputBox gets the next of Typed, else the initials "TK".
    Private Shared Said As New List(Of String)
    ''' <summary>
    ''' Answers for the next dialogs. Each test sets these before the code under test opens a modal
    ''' form, because the timer reads them while that form is up.
    ''' </summary>
    Private Shared Lot As String, Exp As Date, Count As Integer, CloseMsg As Boolean
    ''' <summary>
    ''' Done keeps every modal form already answered, so a dialog still visible on a later tick is
    ''' not handled twice. HashSet.Add returns False for a form seen before.
    ''' </summary>
    Private Shared Done As New HashSet(Of Form), Typed As New Queue(Of String)
    ''' <summary>
    ''' A WinForms timer ticks on the UI thread's message loop, which a modal ShowDialog keeps
    ''' pumping. That lets the tick answer dialogs opened synchronously by the code being tested.
    ''' </summary>
    Private Shared WithEvents Tm As New Timer With {.Interval = 50}

    ''' <summary>
    ''' Each tick handles every newly shown modal form once. Message boxes have their text kept and
    ''' are answered. The two entry dialogs are filled from Lot, Exp and Count. Any other modal form
    ''' is taken as an input box.
    ''' </summary>
    Private Shared Sub Tm_Tick(sender As Object, e As EventArgs) Handles Tm.Tick
        ' A snapshot list is used, because pressing a button closes forms and changes OpenForms
        ' while it is being walked.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Visible OrElse Not f.Modal OrElse Not Done.Add(f) Then Continue For
            If TypeOf f Is MessegeOKDialog OrElse TypeOf f Is MessegeYesNoDialog Then
                ' The label text is recorded before answering, so a test can compare the messages
                ' in the order they appeared.
                Said.Add(CType(Ctl(f, "Label1"), Label).Text)
                ' With CloseMsg set, the message is dismissed by Close instead of a button. A test
                ' can then check the caller when no answer is given.
                If CloseMsg Then f.Close() : Continue For
                CType(Ctl(f, If(TypeOf f Is MessegeOKDialog, "OK_Button", "Yes_Button")), Button).PerformClick()
            ElseIf TypeOf f Is Dialog_NyuKo Then
                ' A Nothing Lot means Cancel, which is how a test says "no receipt for this scan".
                If Lot Is Nothing Then CType(Ctl(f, "Cancel_Button"), Button).PerformClick() : Continue For
                CType(Ctl(f, "TxLotNo"), TextBox).Text = Lot
                CType(Ctl(f, "ExpDate"), DateTimePicker).Value = Exp
                CType(Ctl(f, "OK_Button"), Button).PerformClick()
            ElseIf TypeOf f Is Dialog_IkaTu Then
                ' The count is written only when positive. A Count of 0 leaves the box alone and
                ' presses Cancel on the next line.
                If Count > 0 Then CType(Ctl(f, "NuCnt"), NumericUpDown).Value = Count
                CType(Ctl(f, If(Count > 0, "OK_Button", "Cancel_Button")), Button).PerformClick()
            Else
                ' Any other modal form is taken as an input box. The first TextBox in the
                ' depth-first walk gets the text, and the button captioned "OK" is pressed. First
                ' throws if either is missing.
                Dim all = Descendants(f)
                ' Queued texts are used in order, one per box. With the queue empty, the initials
                ' "TK" are typed.
                all.OfType(Of TextBox)().First().Text = If(Typed.Count > 0, Typed.Dequeue(), "TK")
                all.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Depth-first, pre-order: each control is followed at once by all of its children, so First
    ''' picks the topmost earliest control.
    ''' </summary>
    Private Shared Function Descendants(c As Control) As List(Of Control)
        Dim l As New List(Of Control)
        For Each x As Control In c.Controls : l.Add(x) : l.AddRange(Descendants(x)) : Next
        Return l
    End Function

    ''' <summary>
    ''' Shows the form non-modally and pumps messages once, so its Load and Shown handlers have
    ''' filled the grids before the test reads them.
    ''' </summary>
    Private Shared Function Shown(Of T As {Form, New})() As T
        Dim f As New T
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>A master row read from GS1 scans: type 0 (AI 17 expiry at 19-24, lot at 27-32) or type 3 (code at 3-16 of the
    ''' first half; expiry at 3-8 and lot at 11-16 of the second half).</summary>
    Private Shared Sub AddGs1Reagent(sysNo As String, name As String, gtin As String, Optional typ As Byte = 0)
        ' Six positions for RgMasterAdd: code start and end, expiry start and end, lot start and
        ' end. In the type 0 scan "01"+"04912345720101"+"17"+"281231"+"10"+"LOTA01", characters
        ' 19-24 are "281231" and 27-32 are "LOTA01". In type 3, 3-16 of "0104912345720103" is the
        ' GTIN, and the second half "17281130"+"10LOTG03" gives "281130" and "LOTG03".
        Dim p() As Byte = If(typ = 3, New Byte() {3, 16, 3, 8, 11, 16}, New Byte() {0, 0, 19, 24, 27, 32})
        ' Substring(2) drops the first two digits, so "720101" gives "0101". RgMasterAdd must
        ' report one row written.
        AreEqual(1, New Cl_RgMs().RgMasterAdd(sysNo, 1, sysNo.Substring(2), name, name, 0, "", 0, "ITEM" & sysNo, "100mL", 1000, 1, 1, 1,
            typ, 0, p(0), p(1), p(2), p(3), 0, p(4), p(5), gtin, 0, 0, 0, "", "", "", Now, "T", "", "T", ""), "master row " & sysNo)
    End Sub

    ''' <summary>F2 as a user does it: a GS1 scan (AI 17 expiry, lot), a split GS1 scan (BarCodTyp 3, second half asked) and a 管理ID scan through Dialog_NyuKo whose
    ''' open order of 3 offers the bulk entry (Dialog_IkaTu, 3 bottles); 入庫登録 writes them and prints their labels, and again
    ''' with nothing changed says nothing.</summary>
    Public Shared Sub TestReceiveScanBulkAndLabels()
        AddGs1Reagent("720101", "受入試薬A", "04912345720101")
        AddReagent("720102", "受入試薬B", BarCodOut:=2)
        AddGs1Reagent("720103", "受入試薬G", "04912345720103", 3)
        ' An open order dated yesterday, for the quantity of 3 that the 720102 scan later offers
        ' as a bulk entry.
        Check(New Cl_RgChuMon().RgOrderAdd(Format(Today.AddDays(-1), "yyyyMMdd"), "720102", 1, 3, 0, "", "T") >= 1, "order")
        AddReagent("720104", "受入試薬H")
        ' The control number is the day, the 管理ID, the two-digit entry number returned by
        ' RgReagentAdd and a two-digit item suffix. For entry 1 that is Today8 & "720104" & "01" &
        ' "01".
        Dim issued = Today8 & "720104" & New Cl_RgNyuKo().RgReagentAdd(Today8, "720104", 1, "20300101", "L1", "", "T").ToString("00") & "01"
        ' This entry is issued today, so the save at the end must pass over it without a message.
        AreEqual(1, New Cl_RgShuKo().RgShuKoCtrlNoDtl(issued, Today8, "", "0", "T"), "an entry of today issued")
        ' The label printer setting names a file, so the printed stream can be read back and
        ' counted below.
        Dim prn = IO.Path.Combine(DataDir, "labels.prn")
        SetSetting("LabelPrinter", prn)
        ' Answers for this test: Dialog_NyuKo gets LOTB02 and an expiry 90 days ahead, and the
        ' bulk dialog gets 3 bottles.
        Lot = "LOTB02" : Exp = Today.AddDays(90) : Count = 3 : Said.Clear() : Tm.Start()
        Try
            Using f = Shown(Of FmNyuKo)()
                Dim tx = CType(Ctl(f, "TxRgText"), TextBox), grid = CType(Ctl(f, "DataGridView1"), DataGridView)
                ' A full type 0 GS1 scan of 32 characters. The Leave handler is where a scan is
                ' processed, so it is called directly after each text.
                tx.Text = "0104912345720101" & "17281231" & "10LOTA01" : Run(f, "TxRgText_Leave", tx, EventArgs.Empty)
                tx.Text = "720102" : Run(f, "TxRgText_Leave", tx, EventArgs.Empty)
                ' The split type 3 scan asks for its second half through an input box. The text is
                ' queued before the scan so the timer types it.
                Typed.Enqueue("17281130" & "10LOTG03")
                tx.Text = "0104912345720103" : Run(f, "TxRgText_Leave", tx, EventArgs.Empty)
                ' Five pending rows: 1 for A, 3 for B from the bulk entry, and 1 for G.
                AreEqual(5, grid.Rows.Cast(Of DataGridViewRow).Count(Function(r) r.Cells(0).Value.ToString = "未"), "pending rows")
                Check(Said.Any(Function(s) s.Contains("3 個、注文しています")), "bulk entry offered")
                ' Types "box1" into the コメント cell of row 0, then presses F12. Entry A must keep
                ' that comment.
                TypeThenPress(grid, "コメント", 0, "box1", Keys.F12)
                ' Cleared so the next check sees only the messages raised by the save itself. An
                ' empty join means no prompt at all.
                Said.Clear()
                Run(f, "BtReagentAdd_Click", f, EventArgs.Empty)
                AreEqual("", String.Join("|", Said), "no message for today's entries left as read, the issued one among them")
            End Using
        Finally
            ' Stopped in Finally so a later test is not answered with this test's values, and its
            ' labels are not written to this file.
            Tm.Stop() : SetSetting("LabelPrinter", "")
        End Try
        Dim dt = New Cl_RgNyuKo().RgReagentRead(Today8, Today8, 0, 0, 0, 0)
        AreEqual(1, dt.Select("管理ID = '720101' AND 使用期限 = '20281231' AND LotNo = 'LOTA01' AND コメント = 'box1'").Length, "entry A with the comment typed before F12")
        ' One row per bottle of the bulk entry, all with the dialog's lot and expiry.
        AreEqual(3, dt.Select("管理ID = '720102' AND 使用期限 = '" & Format(Exp, "yyyyMMdd") & "' AND LotNo = 'LOTB02'").Length, "entries B")
        AreEqual(0, New Cl_RgChuMon().RgOrderSel("720102", Format(Today, "yyyy/MM/dd")).Rows.Count, "order delivered")
        ' The label stream is written in Shift_JIS, so it is read back in that encoding for the
        ' Japanese texts to compare.
        Dim labels = IO.File.ReadAllText(prn, Text.Encoding.GetEncoding("Shift_JIS"))
        AreEqual(1, dt.Select("管理ID = '720103' AND 使用期限 = '20281130' AND LotNo = 'LOTG03'").Length, "entry G (split barcode)")
        ' Chr(2) opens each label: 1 for A, 3 × 2 for B and 1 for G make 8.
        AreEqual(8, labels.Count(Function(c) c = Chr(2)), "labels (1 + 3 x 2 + 1)")
        For Each s In {"受入試薬A", "720101　包装01　使用01", Today8 & "72010101", "2028/12/31", "LOTA01", Format(Today, "yyyy/MM/dd"),
                       "受入試薬B", "720102　包装03　使用02", Format(Exp, "yyyy/MM/dd"), "LOTB02", "受入試薬G", "LOTG03"}
            Check(labels.Contains(s), "label stream holds " & s)
        Next
    End Sub

    ''' <summary>Dialog_NyuKo refuses a missing LotNo and a past expiry with their messages; a Cancel after a
    ''' scan and a cancelled bulk entry add no row; 試薬選択 (F11) from the 発注済・未入庫 tab adds the bulk entry.</summary>
    Public Shared Sub TestDialogChecksAndCancels()
        AddReagent("720201", "受入試薬C")
        ' The returned order number, narrowed to Short, is what RgOrderRsv1Upd takes to set the
        ' order's 発注日.
        Dim no = New Cl_RgChuMon().RgOrderAdd(Today8, "720201", 1, 2, 0, "", "T")
        AreEqual(1, New Cl_RgChuMon().RgOrderRsv1Upd(Today8, CShort(no), Format(Today, "yyyy/MM/dd"), "T"), "ordered (発注日)")
        Said.Clear() : Tm.Start()
        Try
            ' Shown non-modally, so the timer leaves the dialog itself alone and only answers the
            ' modal messages it raises.
            Using d As New Dialog_NyuKo("720201", "")
                d.Show() : Application.DoEvents()
                ' The first OK has an empty LotNo. The second has a lot but an expiry 30 days
                ' past, giving the two messages checked below.
                CType(Ctl(d, "OK_Button"), Button).PerformClick()
                CType(Ctl(d, "TxLotNo"), TextBox).Text = "L1"
                CType(Ctl(d, "ExpDate"), DateTimePicker).Value = Today.AddDays(-30)
                CType(Ctl(d, "OK_Button"), Button).PerformClick()
                AreEqual("LotNo を入力してください。|使用期限が過去となっています。", String.Join("|", Said), "messages")
                Check(d.Visible AndAlso d.DialogResult <> DialogResult.OK, "dialog stays open")
                CloseMsg = True
                CType(Ctl(d, "TxLotNo"), TextBox).Text = ""
                CType(Ctl(d, "OK_Button"), Button).PerformClick()
                CloseMsg = False
                Check(d.Visible AndAlso d.DialogResult <> DialogResult.OK, "dialog stays open when the message is closed")
            End Using
            Using f = Shown(Of FmNyuKo)()
                Dim tx = CType(Ctl(f, "TxRgText"), TextBox), grid = CType(Ctl(f, "DataGridView1"), DataGridView)
                ' A Nothing Lot makes the timer press Cancel in Dialog_NyuKo, so the scan must add
                ' no row.
                Lot = Nothing
                tx.Text = "720201" : Run(f, "TxRgText_Leave", tx, EventArgs.Empty)
                AreEqual(0, grid.Rows.Count, "rows after Cancel")
                ' 試薬選択 (F11) from the 発注済・未入庫 tab's row: bulk entry cancelled, then 2 bottles.
                Dim orders = CType(Ctl(f, "DataGridView2"), DataGridView)
                ' Single throws unless exactly one order row has this 管理ID.
                Dim r = orders.Rows.Cast(Of DataGridViewRow).Single(Function(x) x.Cells("管理ID").Value.ToString = "720201")
                orders.CurrentCell = r.Cells(0)
                ' A Count of 0 makes the timer cancel the bulk dialog, which must leave the grid
                ' empty.
                Lot = "L1" : Exp = Today.AddDays(30) : Count = 0
                Run(f, "BtManual_Click", f, EventArgs.Empty)
                AreEqual(0, grid.Rows.Count, "rows after bulk Cancel")
                ' The row is selected again before the second F11, this time answering 2 bottles.
                orders.CurrentCell = r.Cells(0) : Count = 2
                Run(f, "BtManual_Click", f, EventArgs.Empty)
                AreEqual("720201 L1 " & Format(Exp, "yyyyMMdd") & "|720201 L1 " & Format(Exp, "yyyyMMdd"), String.Join("|", grid.Rows.Cast(Of DataGridViewRow).
                    Select(Function(x) x.Cells("管理ID").Value.ToString & " " & x.Cells("LotNo").Value.ToString & " " & x.Cells("使用期限").Value.ToString)), "rows after F11")
            End Using
        Finally
            Tm.Stop()
        End Try
    End Sub

    ''' <summary>Entry cancel and comment update (Cl_RgNyuKo), and the 輸血製剤 end of use of the first bottle.</summary>
    Public Shared Sub TestCommentCancelAndEndOfUse()
        AddReagent("720301", "受入試薬D", BarCodOut:=2)
        Check(New Cl_RgChuMon().RgOrderAdd(Today8, "720301", 1, 1, 0, "", "T") >= 1, "order")
        Dim nk As New Cl_RgNyuKo
        ' RgReagentAdd returns the entry number of the day for the reagent: 1 here, then 2.
        AreEqual(1, nk.RgReagentAdd(Today8, "720301", 1, "20300101", "L1", "", "TK"), "entry 1")
        AreEqual(2, nk.RgReagentAdd(Today8, "720301", 1, "20300101", "L1", "", "TK"), "entry 2")
        ' The day plus the 管理ID plus the two-digit entry number. Adding "01" below names one item
        ' of the entry.
        Dim ctl1 = Today8 & "72030101", ctl2 = Today8 & "72030102"
        AreEqual(1, nk.RgReagentUpd(ctl1, "開封済", "TK"), "comment update")
        AreEqual("開封済", nk.RgReagentSel(ctl1).Rows(0).Item("コメント").ToString, "comment saved")
        AreEqual(1, New Cl_RgShuKo().RgShuKoCtrlNoDtlEnd(ctl1 & "01", Today8, "TK"), "end of use")
        AreEqual(Today8, nk.RgReagentSel(ctl1).Rows(0).Item("出庫日").ToString, "issued day")
        ' A second end of use of the same item returns -1.
        AreEqual(-1, New Cl_RgShuKo().RgShuKoCtrlNoDtlEnd(ctl1 & "01", Today8, "TK"), "second end of use")
        AreEqual(1, nk.RgReagentDel(ctl2, "TK", "D"), "cancel entry 2")
        AreEqual(1, nk.RgReagentDel(ctl1, "TK", "D"), "cancel entry 1")
        ' Cancelling an entry already cancelled returns -1.
        AreEqual(-1, nk.RgReagentDel(ctl1, "TK", "D"), "cancel again")
        AreEqual(0, nk.RgReagentRead(Today8, Today8, 0, 0, 0, 0).Select("管理ID = '720301'").Length, "entries listed")
        ' With both receipts cancelled, the order for 720301 is listed as open again.
        AreEqual(1, New Cl_RgChuMon().RgOrderSel("720301", Format(Today, "yyyy/MM/dd")).Rows.Count, "order open again")
    End Sub

    ''' <summary>入庫一覧 (F6): the period's entries grouped by reagent, expiry and lot, then the ID and name filters.</summary>
    Public Shared Sub TestNyuKoListAndFilters()
        AddReagent("720401", "一覧試薬E")
        AddReagent("720402", "一覧試薬F")
        Dim nk As New Cl_RgNyuKo
        ' Each item is "管理ID|LotNo". Two receipts of L1 for 720401 must be grouped into one row of
        ' 2.
        For Each a In {"720401|L1", "720401|L1", "720401|L2", "720402|L9"}
            Check(nk.RgReagentAdd(Today8, a.Split("|"c)(0), 1, "20300101", a.Split("|"c)(1), "", "TK") >= 1, "entry " & a)
        Next
        Using f = Shown(Of FmNyuKoRirek)()
            Dim grid = CType(Ctl(f, "DataGridView1"), DataGridView)
            ' A lambda, so each call rereads the grid after a filter. The 7204 prefix keeps rows
            ' from other tests' data out of the comparison.
            Dim rows = Function() grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) r.Cells("管理ID").Value.ToString.StartsWith("7204")).
                Select(Function(r) r.Cells("管理ID").Value.ToString & " " & r.Cells("LotNo").Value.ToString & " " & r.Cells("入庫数").Value.ToString).ToList()
            AreEqual("720401 L1 2|720401 L2 1|720402 L9 1", String.Join("|", rows()), "period list")
            Dim tx = CType(Ctl(f, "TxRgText"), TextBox)
            ' A scan of 720402 narrows the list to its single row, and the box is then cleared for
            ' the next scan.
            tx.Text = "720402" : Run(f, "TxRgText_Leave", tx, EventArgs.Empty)
            AreEqual(1, grid.Rows.Count, "ID filter")
            AreEqual("", tx.Text, "scanned code cleared")
            ' Setting Text runs the form's name filter; the substring 試薬E matches only 一覧試薬E.
            CType(Ctl(f, "TxRgNameSearch"), TextBox).Text = "試薬E"
            AreEqual("720401 L1 2|720401 L2 1", String.Join("|", rows()), "name filter")
            AreEqual(2, grid.Rows.Count, "name filter rows")
        End Using
    End Sub
End Class

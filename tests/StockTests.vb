Imports RgCtrl.RgCtrlDBDataSetTableAdapters

''' <summary>
''' Stock views: 棚卸 (Rg_DaReagenStock), 在庫 (Rg_DaReagentZaiko), 使用期限 (Rg_DaReagentExpOut) and
''' LotNo (Rg_DaReagentLotNo) through Cl_RgZaiko, after receipts through Cl_RgNyuKo and issues through Cl_RgShuKo
''' as FmNyuKo/FmShuKo call them. Counts are packages (入庫数, 在庫数...), 内訳 is bottles in stock.
''' </summary>
Public Class StockTests
    ''' <summary>
    ''' Set by the first Seed. The stock tests share one data set and their expected numbers assume
    ''' all of it.
    ''' </summary>
    Private Shared Seeded As Boolean

    ''' <summary>
    ''' A day relative to today in yyyyMMdd, e.g. Ymd(-40) is forty days ago.
    ''' </summary>
    Public Shared Function Ymd(ByVal days As Integer) As String
        Return Format(Today.AddDays(days), "yyyyMMdd")
    End Function

    ''' <summary>
    ''' 740001 (3 bottles a package, 1000, dealer/group/device 7401) and 740002 (1 bottle, 500, all 0):
    ''' A1 (day -40, expired -5, LA1) 2 of 3 bottles issued; A2 (-10, +20, LA2) 2 of 3 issued; A3 (-10, +200, LA3) whole;
    ''' B1 (-40, +100, LB1) issued -35; B2, B3 (-3, +100, LB1) B2 issued -1.
    ''' </summary>
    Public Shared Sub Seed()
        If Seeded Then Return
        Seeded = True
        Dim ds As New RgCtrl.RgCtrlDBDataSet
        ' The dealer, group and device rows numbered 7401 are written first, so the 740001 master
        ' and the filters below can refer to them.
        ds.RgMsDealer.AddRgMsDealerRow(7401, "在庫業者", "", "", "", "", "", "", "", "", "", "", "", "", Now, "T", "", "", "")
        ds.RgMsGroup.AddRgMsGroupRow(7401, "7401", "在庫分類", "", "", "", Now, "T", "", "", "")
        ds.RgMsDevice.AddRgMsDeviceRow(7401, "在庫機器", "", "", "", Now, "T", "", "", "")
        Call New RgMsDealerTableAdapter().Update(ds.RgMsDealer)
        Call New RgMsGroupTableAdapter().Update(ds.RgMsGroup)
        Call New RgMsDeviceTableAdapter().Update(ds.RgMsDevice)
        AreEqual(1, New RgCtrl.Cl_RgMs().RgMasterAdd("740001", 1, "0001", "在庫試薬A", "在庫A", 7401, "", 7401, "ITEM-A", "100mL", 1000, 1, 1, 3,
                                   1, 0, 0, 0, 0, 0, 0, 0, 0, "", 1, 7401, 0, "", "", "", Now, "T", "", "T", ""), "master 740001")
        AddReagent("740002", "在庫試薬B", 1, 1, 500)
        Dim ny As New RgCtrl.Cl_RgNyuKo
        ' Each item is "管理ID|receipt day|expiry day|LotNo", with days as offsets from today.
        For Each r In {"740001|-40|-5|LA1", "740001|-10|20|LA2", "740001|-10|200|LA3", "740002|-40|100|LB1", "740002|-3|100|LB1", "740002|-3|100|LB1"}
            Dim f = r.Split("|"c)
            Check(ny.RgReagentAdd(Ymd(f(1)), f(0), 1, Ymd(f(2)), f(3), "", "T") >= 1, "receipt " & r)
        Next
        Dim sh As New RgCtrl.Cl_RgShuKo
        ' First entry of the day per reagent. LA2 is received before LA3 on day -10, so a2 is the
        ' LA2 entry.
        Dim a1 = Ymd(-40) & "74000101", a2 = Ymd(-10) & "74000101", b1 = Ymd(-40) & "74000201", b2 = Ymd(-3) & "74000201"
        ' Each item is "control number with item suffix|issue day|last field". The last field is
        ' passed as the fourth argument of RgShuKoCtrlNoDtl.
        For Each r In {a1 & "01|-20|0", a1 & "02|-12|1", a2 & "01|-5|0", a2 & "02|-4|1", b1 & "01|-35|0", b2 & "01|-1|0"}
            Dim f = r.Split("|"c)
            AreEqual(1, sh.RgShuKoCtrlNoDtl(f(0), Ymd(f(1)), "", f(2), "T"), "issue " & r)
        Next
    End Sub

    ''' <summary>
    ''' Only this class's two reagents, ordered by 管理ID, so rows(0) is 740001 and rows(1) is 740002.
    ''' </summary>
    Private Shared Function Mine(ByVal dt As DataTable) As DataRow()
        Return dt.Select("管理ID IN ('740001','740002')", "管理ID")
    End Function

    ''' <summary>
    ''' Trimmed cell texts joined by "|", e.g. "740001|1|2|0|3|2000|3000".
    ''' </summary>
    Private Shared Function Cols(ByVal r As DataRow, ByVal names As String) As String
        Return String.Join("|", names.Split(","c).Select(Function(n) r(n).ToString.Trim))
    End Function

    Public Shared Sub TestStockCheckCountsPackagesOverThePeriod()
        Seed()
        Dim z As New RgCtrl.Cl_RgZaiko
        Dim c = "管理ID,元在庫,入庫数,出庫数,現在庫,購入額,在庫額"
        Dim rows = Mine(z.RgReagentStock(Ymd(-30), Ymd(0), 0, 0, 0))
        AreEqual(2, rows.Length, "rows over the last month")
        ' Days -30 to 0: A1 from day -40 is 元在庫 1, and A2 and A3 bring 入庫数 2. That gives 現在庫 3,
        ' 購入額 2 × 1000 and 在庫額 3 × 1000.
        AreEqual("740001|1|2|0|3|2000|3000", Cols(rows(0), c), "740001 last month")
        ' B1 was issued at day -35, so 元在庫 is 0. B2 and B3 give 入庫数 2, and B2 issued at day -1
        ' gives 出庫数 1. That leaves 1 package at 500.
        AreEqual("740002|0|2|1|1|1000|500", Cols(rows(1), c), "740002 last month")
        ' a period that ended before the later receipts: stock at its end, not today's
        rows = Mine(z.RgReagentStock(Ymd(-60), Ymd(-20), 0, 0, 0))
        AreEqual("740001|0|1|0|1|1000|1000", Cols(rows(0), c), "740001 to day -20")
        AreEqual("740002|0|1|1|0|500|0", Cols(rows(1), c), "740002 to day -20")
        ' Only 740001 carries the 7401 dealer, group and device, so each filter keeps one row.
        AreEqual(1, Mine(z.RgReagentStock(Ymd(-30), Ymd(0), 7401, 0, 0)).Length, "dealer filter")
        AreEqual(1, Mine(z.RgReagentStock(Ymd(-30), Ymd(0), 0, 7401, 0)).Length, "group filter")
        AreEqual(1, Mine(z.RgReagentStock(Ymd(-30), Ymd(0), 0, 0, 7401)).Length, "device filter")
    End Sub

    Public Shared Sub TestZaikoShowsPackagesAndBottlesInStock()
        Seed()
        Dim z As New RgCtrl.Cl_RgZaiko
        Dim c = "管理ID,入庫日,使用期限,LotNo,入庫数,在庫数,内訳"
        Dim rows = Mine(z.RgReagentZaiKo(0, 0, 0))
        ' B1 has no bottle left. B2 and B3 share day, expiry and lot, so they make one group.
        AreEqual(4, rows.Length, "groups in stock (B1 all issued)")
        ' A1 had 2 of its 3 bottles issued, leaving 内訳 1.
        AreEqual("740001|" & Ymd(-40) & "|" & Ymd(-5) & "|LA1|1|1|1", Cols(rows(0), c), "expired lot first")
        AreEqual("740001|" & Ymd(-10) & "|" & Ymd(20) & "|LA2|1|1|1", Cols(rows(1), c), "LA2")
        AreEqual("740001|" & Ymd(-10) & "|" & Ymd(200) & "|LA3|1|1|3", Cols(rows(2), c), "LA3 whole")
        ' Two packages of one bottle each. B2 is issued, so 在庫数 and 内訳 are both 1.
        AreEqual("740002|" & Ymd(-3) & "|" & Ymd(100) & "|LB1|2|1|1", Cols(rows(3), c), "two packages, one left")
        AreEqual(3, Mine(z.RgReagentZaiKo(7401, 7401, 7401)).Length, "filters")
    End Sub

    Public Shared Sub TestExpOutMarksExpiredAndLastMonth()
        Seed()
        Dim z As New RgCtrl.Cl_RgZaiko
        Dim c = "管理ID,使用期限,状況,LotNo,在庫数,内訳"
        ' as FmZaikoExp asks: expiry from a year ago to a month ahead
        Dim rows = Mine(z.RgReagentExpOut(Format(Today.AddYears(-1), "yyyyMMdd"), Format(Today.AddMonths(1), "yyyyMMdd"), 0, 0, 0, 1))
        AreEqual(2, rows.Length, "lots in stock expiring in the range")
        AreEqual("740001|" & Ymd(-5) & "|期限切れ|LA1|1|1", Cols(rows(0), c), "expired")
        AreEqual("740001|" & Ymd(20) & "|残1ヶ月|LA2|1|1", Cols(rows(1), c), "within a month")
        ' No row has device 7400, so nothing is listed.
        AreEqual(0, Mine(z.RgReagentExpOut(Ymd(-365), Ymd(30), 0, 0, 7400, 1)).Length, "unknown device")
        AreEqual(2, Mine(z.RgReagentExpOut(Ymd(-365), Ymd(30), 7401, 7401, 7401, 1)).Length, "filters")
    End Sub

    Public Shared Sub TestLotNoCountsReceiptsByLot()
        Seed()
        Dim z As New RgCtrl.Cl_RgZaiko
        Dim c = "管理ID,入庫日,LotNo,入庫数,出庫数,在庫数,内訳"
        Dim rows = Mine(z.RgReagentLotNo(Ymd(-60), Ymd(0), 0, 0, 0))
        ' A1, A2, A3, B1, and B2 with B3 as one lot of the same day make 5.
        AreEqual(5, rows.Length, "lots received in 60 days")
        Dim s = String.Join(",", rows.Select(Function(r) Cols(r, c)))
        For Each x In {"740001|" & Ymd(-40) & "|LA1|1|0|1|1", "740001|" & Ymd(-10) & "|LA3|1|0|1|3", "740002|" & Ymd(-40) & "|LB1|1|1|0|0", "740002|" & Ymd(-3) & "|LB1|2|1|1|1"}
            Check(s.Contains(x), x & " in " & s)
        Next
        ' Days -30 to 0 keep A2, A3 and the day -3 LB1 receipt. A1 and B1 from day -40 fall
        ' outside.
        AreEqual(3, Mine(z.RgReagentLotNo(Ymd(-30), Ymd(0), 0, 0, 0)).Length, "receipts of the last month")
        ' Of those three receipts, only A2 and A3 belong to dealer 7401.
        AreEqual(2, Mine(z.RgReagentLotNo(Ymd(-30), Ymd(0), 7401, 0, 0)).Length, "dealer filter")
    End Sub

    ''' <summary>Each view under Xvfb: a dealer picked, then a name typed: the name stays and narrows the list; [ is no pattern;
''' a scan then leaves an empty box for the next one.</summary>
    Public Shared Sub TestViewsNameSearchAfterDealerFilter()
        Seed()
        ' Each of the four views is built, shown and disposed in turn. All of them must answer the
        ' same controls by name.
        For Each f As Form In {New RgCtrl.FmStockCheck, New RgCtrl.FmZaiKoKanRi, New RgCtrl.FmZaikoExp, New RgCtrl.FmLotNoKanRi}
            Using f
                f.Show() : Application.DoEvents()
                Dim dealer = CType(f.Controls.Find("ComboBox1", True)(0), ComboBox)
                ' Picks the last dealer in the list before typing the name, to check that the name
                ' search works on top of a dealer filter.
                dealer.SelectedIndex = dealer.Items.Count - 1
                Dim grid = CType(f.Controls.Find("DataGridView1", True)(0), DataGridView)
                Dim name = f.Controls.Find("TxRgNameSearch", True)(0)
                name.Text = "在庫試薬A"
                AreEqual("在庫試薬A", name.Text, f.Name & " name kept")
                Check(grid.Rows.Count > 0, f.Name & " rows for the name")
                For Each r As DataGridViewRow In grid.Rows
                    AreEqual("740001", r.Cells("管理ID").Value, f.Name & " only the named reagent")
                Next
                ' "[" opens a character set in a DataView RowFilter LIKE pattern. Here it must be
                ' matched as typed, so no name matches.
                name.Text = "[在庫"
                AreEqual(0, grid.Rows.Count, f.Name & " a name with [ is searched as typed")
                Dim code = f.Controls.Find("TxRgText", True)(0)
                code.Text = "740001"
                ' The Leave handler is where a scanned code is handled, so it is invoked directly
                ' after setting the text.
                f.GetType().GetMethod("TxRgText_Leave", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {code, EventArgs.Empty})
                Check(grid.Rows.Count > 0 AndAlso code.Text = "", f.Name & " a scan lists the reagent and clears its code")
            End Using
        Next
    End Sub
End Class

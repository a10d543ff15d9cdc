Imports RgCtrl.RgCtrlDBDataSetTableAdapters

''' <summary>Typed DataSet and TableAdapters against the stand-in (issue 3).</summary>
Public Class DataSetTests
    Public Shared Sub TestDealerAdapterFillAndUpdate()
        Dim ds As New RgCtrl.RgCtrlDBDataSet
        Dim ta As New RgMsDealerTableAdapter
        ta.Fill(ds.RgMsDealer)
        Dim before As Integer = ds.RgMsDealer.Count
        ds.RgMsDealer.AddRgMsDealerRow(901, "Test dealer", "", "", "", "", "", "", "", "", "", "", "", "", Now, "T", "", "", "")
        AreEqual(1, ta.Update(ds.RgMsDealer), "rows inserted")
        ds.RgMsDealer.FindByDealerNo(901).DealerName = "Renamed"
        AreEqual(1, ta.Update(ds.RgMsDealer), "rows updated")
        ta.Fill(ds.RgMsDealer)
        AreEqual(before + 1, ds.RgMsDealer.Count, "dealer count")
        AreEqual("Renamed", ds.RgMsDealer.FindByDealerNo(901).DealerName, "saved name")
    End Sub
End Class

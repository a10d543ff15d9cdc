Partial Class RgCtrlDBDataSet1
End Class

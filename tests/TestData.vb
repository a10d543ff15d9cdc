''' <summary>Master rows the job tests start from, added through the program's own Cl_RgMs.</summary>
Public Module TestData
    ''' <summary>Adds reagent RgSysNo (6 digits) to the master with dealer/maker/group/device 0.</summary>
    Public Sub AddReagent(ByVal RgSysNo As String, ByVal RgName As String, Optional ByVal BarCodOut As Byte = 1,
                          Optional ByVal OrderSet As Byte = 1, Optional ByVal Price As Integer = 1000, Optional ByVal RgCod As String = "")
        Dim ms As New RgCtrl.Cl_RgMs
        AreEqual(1, ms.RgMasterAdd(RgSysNo, 1, RgSysNo.Substring(2), RgName, RgName, 0, "", 0, "ITEM" & RgSysNo, "100mL", Price, 1, OrderSet, BarCodOut,
                                   1, 0, 0, 0, 0, 0, 0, 0, 0, RgCod, 0, 0, 0, "", "", "", Now, "T", "", "T", ""), "master row " & RgSysNo)
    End Sub
End Module

''' <summary>Master rows the job tests start from, added through the program's own Cl_RgMs.</summary>
Public Module TestData
    ''' <summary>Adds reagent RgSysNo (6 digits) to the master with dealer/maker/group/device 0.</summary>
    Public Sub AddReagent(ByVal RgSysNo As String, ByVal RgName As String, Optional ByVal BarCodOut As Byte = 1,
                          Optional ByVal OrderSet As Byte = 1, Optional ByVal Price As Integer = 1000, Optional ByVal RgCod As String = "")
        Dim ms As New RgCtrl.Cl_RgMs
        AreEqual(1, ms.RgMasterAdd(RgSysNo, 1, RgSysNo.Substring(2), RgName, RgName, 0, "", 0, "ITEM" & RgSysNo, "100mL", Price, 1, OrderSet, BarCodOut,
                                   1, 0, 0, 0, 0, 0, 0, 0, 0, RgCod, 0, 0, 0, "", "", "", Now, "T", "", "T", ""), "master row " & RgSysNo)
    End Sub

    ''' <summary>Types text into a grid cell and presses key with the cell still in edit: the key goes through the editing
    ''' control's own key handling, which hands it on to the form (KeyPreview), as a user's key does.</summary>
    Public Sub TypeThenPress(ByVal g As DataGridView, ByVal col As String, ByVal row As Integer, ByVal text As String, ByVal key As Keys)
        g.Focus() : g.CurrentCell = g(col, row) : g.BeginEdit(True)
        g.EditingControl.Text = text
        Dim ec As Control = g.EditingControl
        For Each msg As Integer In {&H100, &H101}   ' WM_KEYDOWN, WM_KEYUP
            ec.GetType().GetMethod("ProcessKeyMessage", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(ec, {Message.Create(ec.Handle, msg, New IntPtr(key), IntPtr.Zero)})
        Next
        Application.DoEvents()
    End Sub
End Module

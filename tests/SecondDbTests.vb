Imports System.Data.SqlClient

''' <summary>The second database: with SecondDB_Use on, every write is repeated on RgCtrlDB2.</summary>
Public Class SecondDbTests
    Public Shared Sub TestSecondDbMirrorsWrites()
        AddReagent("760001", "Mirror reagent")
        AddReagent("760002", "Unmirrored reagent")
        SetSetting("SecondDB_Use", True)
        Try
            ' Closing a master screen copies the whole table; then an order, a receipt and an issue.
            Check(New RgCtrl.Cl_MasterTblCopy().FcMasterTblCopy("RgMsMaster"), "master copy")
            Check(New RgCtrl.Cl_RgChuMon().RgOrderAdd("20250706", "760001", 1, 2, 0, "mirror", "T") > 0, "order")
            AreEqual(1, New RgCtrl.Cl_RgNyuKo().RgReagentAdd("20261215", "760001", 1, "20271231", "LOT1", "in", "T"), "receipt")
            AreEqual(1, New RgCtrl.Cl_RgShuKo().RgShuKoCtrlNoDtl("202612157600010101", "20261215", "out", "0", "T"), "issue")
            For Each q In {"SELECT * FROM RgMsMaster WHERE RgSysNo LIKE '76000_' ORDER BY RgSysNo",
                           "SELECT * FROM RgDaOrder WHERE RgSysNo = '760001'",
                           "SELECT * FROM RgDaReagent WHERE RgSysNo = '760001'",
                           "SELECT * FROM RgDaUsed WHERE RgCtrlNo = '2026121576000101'"}
                Dim main As String = Rows("RgCtrlDB", q)
                Check(main.Contains("760001"), "row in RgCtrlDB: " & q)
                AreEqual(main, Rows("RgCtrlDB2", q), q)
            Next

            ' A failing second database: the main write stays and its No is returned.
            SetSetting("RgCtrlDB2ConnectionString", ConnStr("NoSuchDB"))
            Check(New RgCtrl.Cl_RgChuMon().RgOrderAdd("20261214", "760002", 1, 1, 0, "", "T") > 0, "order, mirror down")
            Check(Rows("RgCtrlDB", "SELECT RgSysNo FROM RgDaOrder WHERE OrderYmd = '20261214'").Contains("760002"), "main written")
            SetSetting("RgCtrlDB2ConnectionString", ConnStr("RgCtrlDB2"))
        Finally
            SetSetting("RgCtrlDB2ConnectionString", ConnStr("RgCtrlDB2"))
            SetSetting("SecondDB_Use", False)
        End Try
        ' Off: the main database alone.
        Check(New RgCtrl.Cl_RgChuMon().RgOrderAdd("20261215", "760002", 1, 1, 0, "", "T") > 0, "order, mirror off")
        AreEqual("", Rows("RgCtrlDB2", "SELECT * FROM RgDaOrder WHERE RgSysNo = '760002'"), "RgCtrlDB2 untouched")
    End Sub

    ''' <summary>The rows as text, without the *Date columns (GETDATE differs between the two runs).</summary>
    Private Shared Function Rows(ByVal db As String, ByVal sql As String) As String
        Dim sb As New Text.StringBuilder
        Using cn As New SqlConnection(ConnStr(db)), cmd As New SqlCommand(sql, cn)
            cn.Open()
            Using r As SqlDataReader = cmd.ExecuteReader()
                While r.Read()
                    For i As Integer = 0 To r.FieldCount - 1
                        If Not r.GetName(i).EndsWith("Date") Then sb.Append(r(i)).Append("|")
                    Next
                    sb.AppendLine()
                End While
            End Using
        End Using
        Return sb.ToString()
    End Function
End Class

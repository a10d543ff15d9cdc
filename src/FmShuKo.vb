' Records reagent issues for one day. The master table is read once on load, and the grid lists
' the issue rows stored for the date in DateTimePicker1. A scan read into TxRgText is resolved to
' a 試薬管理ID and, if it passes SubReagentSet's checks, is added as a pending row marked "未" or "替"
' in column 0. New issues and comment edits are written only when BtReagentAdd_Click (or F12)
' walks the grid under an operator name from FcTantoInput and then reloads the grid from the
' database. Ending a bottle's use and cancelling a stored issue from column 0 are written at once.
' RgDaCopy keeps the last loaded rows so that comment edits can be detected.
Imports System.Text

Public Class FmShuKo

    ''' <summary>
    ''' Table name written to the change log for saved issues and cancellations; comment updates are
    ''' logged under "RgDaReagent" instead.
    ''' </summary>
    Private Const TableName As String = "RgDaUsed"

    ''' <summary>
    ''' Reagent master rows, read once in Load. Every scan lookup and SubReagentSet's registration
    ''' check filter this table, so master changes made while the form is open are not seen.
    ''' </summary>
    Private RgMsDt As New DataTable
    ''' <summary>
    ''' Copy of the rows last loaded by SubShuKoRead; BtReagentAdd_Click compares grid comments
    ''' against it to find which ones were edited.
    ''' </summary>
    Private RgDaCopy As New DataTable
    ''' <summary>
    ''' Stays 0 until Shown. The picker, checkbox and tab handlers exit while it is 0, so events
    ''' raised during loading neither reload the grid nor move focus.
    ''' </summary>
    Private FormShow As Integer = 0
    ''' <summary>
    ''' Header font, created on the first SubDGV1Setup call and reused on every rebuild.
    ''' </summary>
    Private SmallFont As Font

    Private Sub FmShuKo_Load(sender As Object, e As EventArgs) Handles Me.Load


        Dim Cl As New Cl_RgMs
        RgMsDt = Cl.RgMsMaterRead()

        ' The first listing passes -1 whatever the state of CbShuKo; -1 is the same value the
        ' checkbox handlers pass when it is unchecked.
        SubShuKoRead(-1)

    End Sub

    Private Sub FmShuKo_Shown(sender As Object, e As EventArgs) Handles Me.Shown


        FormShow = 1
        TxRgText.Focus()

    End Sub

#Region "KeyEvent"
    Private Sub FmShuKo_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        ' Every key released on the form is routed here, and e.Handled is set for all of them at
        ' the end.
        Select Case e.KeyCode

            Case Keys.Escape
                ' Escape closes the form the same way the close button does.
                BtModri_Click(Me, e)

            Case Keys.F12
                BtReagentAdd.Focus()   ' as a click does, so a grid cell still in edit is committed first
                BtReagentAdd_Click(Me, e)

            Case Keys.Enter

                Try
                    ' Enter acts as Tab only when the focused control's IME is off or
                    ' uncontrolled, so an Enter that confirms an IME conversion does not move
                    ' focus. Any exception, such as having no active control, is swallowed. Moving
                    ' focus out of TxRgText raises its Leave event, which processes the scan.
                    If Me.ActiveControl.ImeMode = ImeMode.Off Or Me.ActiveControl.ImeMode = ImeMode.NoControl Then

                        Me.ProcessTabKey(Not e.Shift)
                    End If

                Catch ex As Exception
                End Try

            Case Keys.Down
                ' Down moves forward, or backward with Shift.
                Me.ProcessTabKey(Not e.Shift)


            Case Keys.Up
                ' Up mirrors Down: it moves backward by default and forward with Shift.
                Me.ProcessTabKey(e.Shift)

            Case Keys.Delete


                ' Delete and End both clear the focused TextBox unless it is read-only; other
                ' controls are left untouched.
                If TypeOf Me.ActiveControl Is TextBox Then

                    If (Not DirectCast(Me.ActiveControl, TextBox).ReadOnly) Then

                        Me.ActiveControl.Text = String.Empty
                    End If
                End If

            Case Keys.End

                If (TypeOf Me.ActiveControl Is TextBox) Then

                    If ((Not DirectCast(Me.ActiveControl, TextBox).ReadOnly)) Then
                        Me.ActiveControl.Text = String.Empty
                    End If

                End If
        End Select

        e.Handled = True

    End Sub

#End Region

    Private Sub BtModri_Click(sender As Object, e As EventArgs) Handles BtModri.Click

        ' Closing discards any pending "未"/"替" rows that were not saved with BtReagentAdd_Click.
        Me.Close()

    End Sub

#Region "Barcord Scan"
    ''' <summary>
    ''' Resolves the scanned text to a 試薬管理ID and hands it to SubReagentSet. Fixed formats are tried
    ''' in order by length and prefix, then the master's BarCodTyp 2 and 3 position rules. Every
    ''' path that gets past the blank check ends at Step05, which clears the box.
    ''' </summary>
    Private Sub TxRgText_Leave(sender As Object, e As EventArgs) Handles TxRgText.Leave


        Dim InputText As String = TxRgText.Text.Trim
        ' Blank input, such as tabbing through an empty box, returns at once.
        If String.IsNullOrWhiteSpace(InputText) Then Exit Sub

        Dim SyonCod As String = String.Empty
        Dim RgSysNo As String = String.Empty
        Dim RgCtrlNoDtl As String = String.Empty


#Region "InputCheck"

        ' A six-digit number is taken as the 試薬管理ID itself. If the master does not hold it, the
        ' scan ends here with a message and the BarCodTyp rules are not tried.
        If InputText.Length = 6 And IsNumeric(InputText) Then

            Dim rows() As DataRow
            rows = RgMsDt.Select("試薬管理ID = '" & InputText & "'")

            If rows.Length > 0 Then
                RgSysNo = InputText
                GoTo Step03
            Else
                Using FmMsgbox As New MessegeOKDialog("処理不能", "試薬管理ID: " & InputText & " は登録されていません。")
                    Dim rtn As DialogResult = FmMsgbox.ShowDialog()
                    If rtn = Windows.Forms.DialogResult.OK Then
                    End If
                End Using
            End If

            GoTo Step05

        ElseIf InputText.Length >= 25 AndAlso InputText.Substring(0, 1) = "0" Then

            ' This branch takes input of 25 or more characters that starts with "0". For a
            ' 30-character input, the 14 characters at zero-based positions 2 through 15 become
            ' the product code and the rest is ignored.
            SyonCod = InputText.Substring(2, 14) '固定長:FDA商品コード 02-15
            Dim rows() As DataRow
            rows = RgMsDt.Select("商品コード = '" & SyonCod & "'")
            If rows.Length > 0 Then
                ' Several master rows may share a product code; the first one returned is used.
                RgSysNo = rows(0)("試薬管理ID").ToString()
                GoTo Step03
            Else
                Using FmMsgbox As New MessegeOKDialog("未登録", "商品コード: " & SyonCod & " は登録されていません。")
                    Dim rtn As DialogResult = FmMsgbox.ShowDialog()
                    If rtn = Windows.Forms.DialogResult.OK Then
                    End If
                End Using

            End If

            GoTo Step05

        ElseIf InputText.Length = 13 AndAlso InputText.Substring(0, 1) = "4" Then 'JAN code

            ' A 13-character code starting with "4" is matched whole against 商品コード.
            SyonCod = InputText
            Dim rows() As DataRow
            rows = RgMsDt.Select("商品コード = '" & SyonCod & "'")
            If rows.Length > 0 Then
                RgSysNo = rows(0)("試薬管理ID").ToString()
                GoTo Step03
            Else
                Using FmMsgbox As New MessegeOKDialog("未登録", "商品コード: " & SyonCod & " は登録されていません。")
                    Dim rtn As DialogResult = FmMsgbox.ShowDialog()
                    If rtn = Windows.Forms.DialogResult.OK Then
                    End If
                End Using

            End If

            GoTo Step05

        ElseIf InputText.Length = 18 Then


            ' An 18-character label carries the 試薬管理ID at zero-based positions 8 to 13. The whole
            ' label is kept as RgCtrlNoDtl so that SubReagentSet can pick that exact bottle, and
            ' the master check for this branch happens there.
            RgSysNo = InputText.Substring(8, 6)
            RgCtrlNoDtl = InputText
            GoTo Step03

        ElseIf InputText.Length = 16 AndAlso InputText.Substring(0, 2) = "01" Then
            ' For a 16-character input starting "01", Substring(2, 14) is simply its last 14
            ' characters.
            SyonCod = InputText.Substring(2, 14) '固定長:JAN商品コード

            Dim rows() As DataRow
            rows = RgMsDt.Select("商品コード = '" & SyonCod & "'")
            If rows.Length > 0 Then
                RgSysNo = rows(0)("試薬管理ID").ToString()
                GoTo Step03
            Else
                Using FmMsgbox As New MessegeOKDialog("未登録", "商品コード: " & SyonCod & " は登録されていません。")
                    Dim rtn As DialogResult = FmMsgbox.ShowDialog()
                    If rtn = Windows.Forms.DialogResult.OK Then
                    End If
                End Using

            End If

            GoTo Step05

        End If


        'マスタテーブルより、BarCodTyp = 2,3 を取出し、各々チェック
        Dim rwsChk() As DataRow = RgMsDt.Select("BarCodTyp = 2 or BarCodTyp = 3")
        ' When no fixed format matched, each master row of BarCodTyp 2 or 3 gives a 1-based
        ' inclusive span CodSta..CodEnd to compare with its 商品コード. For example, CodSta 3 and
        ' CodEnd 10 compare Substring(2, 8).
        If rwsChk.Length > 0 Then

            Dim CodSta As Integer = 0
            Dim CodEnd As Integer = 0
            Dim SyonChk As String = String.Empty

            For i = 0 To rwsChk.Length - 1

                CodSta = CInt(rwsChk(i)("CodSta"))
                CodEnd = CInt(rwsChk(i)("CodEnd"))
                SyonChk = rwsChk(i)("商品コード").ToString.Trim
                ' A span running past the end of the input throws, and the exception only skips
                ' that master row; the first row that matches wins.
                Try
                    If InputText.Substring(CodSta - 1, CodEnd - CodSta + 1) = SyonChk Then
                        RgSysNo = rwsChk(i)("試薬管理ID").ToString().Trim
                        GoTo Step03

                    End If

                Catch ex As Exception

                End Try

            Next

        End If

        Using FmMsg As New MessegeOKDialog("処理不能", InputText & " は処理できません。")
            Dim rtn2 As DialogResult = FmMsg.ShowDialog()
            If rtn2 = Windows.Forms.DialogResult.OK Then
            End If
        End Using
        GoTo Step05

#End Region


Step03:
        ' Reached only with RgSysNo set; RgCtrlNoDtl is non-empty only from the 18-character label
        ' branch.
        SubReagentSet(RgSysNo, RgCtrlNoDtl)


Step05:
        ' Because the box is cleared, leaving it again after a scan does nothing, since blank
        ' input exits at the top.
        TxRgText.Text = String.Empty


    End Sub
#End Region

    ''' <summary>
    ''' Closing the dropdown and changing the value both reload the list for the chosen day, with
    ''' flag 1 when CbShuKo is checked and -1 otherwise.
    ''' </summary>
    Private Sub DateTimePicker1_CloseUp(sender As Object, e As EventArgs) Handles DateTimePicker1.CloseUp, DateTimePicker1.ValueChanged

        If FormShow = 0 Then Exit Sub

        Dim JyoKyoFlg As Integer = CInt(IIf(CbShuKo.Checked, 1, -1))


        SubShuKoRead(JyoKyoFlg)

        TxRgText.Focus()


    End Sub

    ''' <summary>
    ''' Rebuilds the grid from the database for the single day in DateTimePicker1. The flag is
    ''' passed through to RgReagentShuKoDay, and 0 is used when none is given. Pending rows not yet
    ''' saved are lost because the grid is rebuilt.
    ''' </summary>
    Private Sub SubShuKoRead(Optional ByVal JyoKyoFlg As Integer = 0)


        ' Clearing the columns in SubDGV1Setup also drops every row, so the grid starts empty each
        ' time.
        SubDGV1Setup()

        ' Start and end come from the same picker value, so the query covers exactly one day in
        ' yyyyMMdd form.
        Dim WebCrDtSta As String = Convert.ToString(Format(DateTimePicker1.Value, "yyyyMMdd"))
        Dim WebCrDtEnd As String = Convert.ToString(Format(DateTimePicker1.Value, "yyyyMMdd"))

        Dim Cl As New Cl_RgZaiko
        Dim RgDaDt As DataTable = Cl.RgReagentShuKoDay(WebCrDtSta, WebCrDtEnd, 0, 0, 0, JyoKyoFlg)

        ' The snapshot is taken before the grid is filled and is the baseline for the comment
        ' comparison in BtReagentAdd_Click.
        RgDaCopy = RgDaDt.Copy

        If RgDaDt.Rows.Count > 0 Then
            For i As Integer = 0 To RgDaDt.Rows.Count() - 1
                ' Values are passed by position and must stay in the column order set in
                ' SubDGV1Setup. Loaded rows put the 出庫日 date in column 0, where pending rows put a
                ' marker.
                DataGridView1.Rows.Add(RgDaDt(i)("出庫日").ToString, RgDaDt(i)("管理ID").ToString, RgDaDt(i)("包装").ToString, _
                                       RgDaDt(i)("使用").ToString, RgDaDt(i)("試薬名称").ToString, RgDaDt(i)("入庫日").ToString, _
                                       RgDaDt(i)("使用期限").ToString, RgDaDt(i)("LotNo").ToString, RgDaDt(i)("使用開始").ToString, _
                                       RgDaDt(i)("使用終了").ToString, RgDaDt(i)("残在庫").ToString, RgDaDt(i)("コメント").ToString, _
                                       RgDaDt(i)("RgCtrlNoDtl").ToString, RgDaDt(i)("OrderSet").ToString)


            Next

        End If

        If DataGridView1.Rows.Count > 0 Then
            ' Making the last row current scrolls it into view; clearing the current cell and the
            ' selection afterwards leaves nothing highlighted.
            DataGridView1.CurrentCell = Me.DataGridView1(0, DataGridView1.Rows.Count - 1)
        End If

        DataGridView1.CurrentCell = Nothing
        DataGridView1.ClearSelection()

    End Sub


    ''' <summary>
    ''' Defines the 14 columns whose indexes the other handlers rely on: 0 for status or date, 1 for
    ''' 管理ID, 5, 6, 8 and 9 for dates, 10 for remaining stock, 11 for the comment, and 12 and 13 as
    ''' hidden values.
    ''' </summary>
    Private Sub SubDGV1Setup()

#Region "DGV Setup"

        DataGridView1.Columns.Clear()
        DataGridView1.ColumnCount = 14

        DataGridView1.Columns(0).Name = "出庫日"
        DataGridView1.Columns(1).Name = "管理ID"
        DataGridView1.Columns(2).Name = "包装"
        DataGridView1.Columns(3).Name = "使用"
        DataGridView1.Columns(4).Name = "試薬名称"
        DataGridView1.Columns(5).Name = "入庫日"
        DataGridView1.Columns(6).Name = "使用期限"
        DataGridView1.Columns(7).Name = "LotNo"
        DataGridView1.Columns(8).Name = "使用開始"
        DataGridView1.Columns(9).Name = "使用終了"
        DataGridView1.Columns(10).Name = "残在庫"
        DataGridView1.Columns(11).Name = "コメント"
        DataGridView1.Columns(12).Name = "RgCtrlNoDtl"
        DataGridView1.Columns(13).Name = "OrderSet"


        ' Every column starts read-only and unsortable; only コメント is reopened for editing below.
        For Each col As DataGridViewColumn In DataGridView1.Columns
            col.SortMode = DataGridViewColumnSortMode.NotSortable
            col.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            col.Width = 100
            col.ReadOnly = True

        Next

        ' The hidden columns still carry the bottle key used for saving and cancelling, and the
        ' OrderSet value used for stock colouring.
        DataGridView1.Columns("RgCtrlNoDtl").Visible = False
        DataGridView1.Columns("OrderSet").Visible = False

        ' Freezing column 7 also freezes every column to its left, so 出庫日 through LotNo stay in
        ' place while BtCom_Click scrolls the rest.
        DataGridView1.Columns(7).Frozen = True
        DataGridView1.Columns("コメント").ReadOnly = False


        DataGridView1.Columns("管理ID").Width = 80
        DataGridView1.Columns("包装").Width = 50
        DataGridView1.Columns("使用").Width = 50
        DataGridView1.Columns("試薬名称").Width = 300
        DataGridView1.Columns("残在庫").Width = 80
        DataGridView1.Columns("コメント").Width = 300

        DataGridView1.Columns("包装").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView1.Columns("使用").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView1.Columns("残在庫").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        ' Built only once, so repeated rebuilds do not create a new Font each time.
        If SmallFont Is Nothing Then SmallFont = New Font(DataGridView1.DefaultCellStyle.Font.FontFamily, 10, FontStyle.Regular)
        DataGridView1.ColumnHeadersDefaultCellStyle.Font = SmallFont
        DataGridView1.DefaultCellStyle.ForeColor = Color.Black

#End Region

    End Sub

    ''' <summary>
    ''' Adds one pending row for RgSysNo after checking, in order, that it is registered, not
    ''' already in the grid and has stock. When RgCtrlNoDtl names a bottle, that bottle is used
    ''' instead of the first stock row. Every exit goes through Step05, which returns focus to the
    ''' scan box.
    ''' </summary>
    Private Sub SubReagentSet(ByVal RgSysNo As String, ByVal RgCtrlNoDtl As String)

#Region "Define"

        ' Number of rows the loop below adds per scan.
        Dim AddCnt As Integer = 1 '追加デフォルト数

        Dim RgDaDt As DataTable

        ' Set to 1 when the user agrees to end the in-use bottle, which makes the new row "替"
        ' instead of "未".
        Dim DataEndFlg As Integer = 0

        Dim rowsMs() As DataRow
        ' Checked here because the 18-character label branch passes a 試薬管理ID straight from the
        ' scan text without looking it up.
        rowsMs = RgMsDt.Select("試薬管理ID = '" & RgSysNo & "'")
        If rowsMs.Length = 0 Then
            Using FmMsgbox As New MessegeOKDialog("処理不能", "試薬管理ID: " & RgSysNo & " は登録されていません。")
                FmMsgbox.ShowDialog()
            End Using
            GoTo Step05
        End If
        Dim RgName As String = rowsMs(0)("試薬名称").ToString.Trim
#End Region

#Region "Duplicate RgSysNo"

        ' Any row with the same 管理ID blocks the scan, whether it is pending or already stored for
        ' the shown day.
        If DataGridView1.Rows.Count > 0 Then

            For i As Integer = 0 To DataGridView1.Rows.Count - 1

                If DataGridView1.Rows(i).Cells("管理ID").Value.ToString.Trim = RgSysNo.Trim Then


                    Dim MsgDtl As String = "試薬名: " & RgName & vbNewLine & _
                         "は、既に出庫登録しています。" & vbNewLine & _
                         "同一試薬の複数出庫は個々に処理してください。"

                    Using FmMsgbox2 As New MessegeOKDialog("重複出庫禁止", MsgDtl)
                        Dim rtn2 As DialogResult = FmMsgbox2.ShowDialog()
                        If rtn2 = Windows.Forms.DialogResult.OK Then

                        End If
                    End Using

                    GoTo Step05

                End If
            Next

        End If
#End Region

        Dim ClRgShuKo As New Cl_RgShuKo
        ' Candidate bottles for this reagent; rows with StateFlg 0 and 1 are counted separately
        ' below.
        RgDaDt = ClRgShuKo.RgUsedSel(RgSysNo, 1)

        ' No candidate rows at all means the reagent has no stock.
        If RgDaDt.Rows.Count() = 0 Then

            Using FmMsgbox2 As New MessegeOKDialog("出庫処理不可", "試薬名: " & RgName & vbNewLine & "は、在庫がありません。")
                Dim rtn2 As DialogResult = FmMsgbox2.ShowDialog()
                If rtn2 = Windows.Forms.DialogResult.OK Then

                End If
            End Using

            GoTo Step05

        End If

        ' A JAN, GS1 or ID scan takes the first stock bottle; a label scan takes its own bottle.
        Dim RgDaRow As DataRow = RgDaDt(0)

        '完全一致
        If Not String.IsNullOrWhiteSpace(RgCtrlNoDtl) Then

            Dim rowsDt() As DataRow
            ' The label must match one candidate row exactly; a match on 試薬管理ID alone is not
            ' enough.
            rowsDt = RgDaDt.Select("RgCtrlNoDtl = '" & RgCtrlNoDtl.Trim & "'")
            'RgCtrlNoDtl 在庫チェック
            If rowsDt.Length = 0 Then

                Dim MsgDtl As String = "バーコード " & RgCtrlNoDtl.Trim & vbNewLine & _
                                   "試薬名: " & RgName & vbNewLine & _
                                   "は、該当する試薬がありません。"

                Using FmMsg As New MessegeOKDialog("出庫処理不可", MsgDtl)
                    Dim rtn2 As DialogResult = FmMsg.ShowDialog()
                    If rtn2 = Windows.Forms.DialogResult.OK Then
                    End If
                End Using

                GoTo Step05
            End If

            ' Scanning a bottle whose StateFlg is 1 offers to end its use instead of issuing it.
            ' Either answer stops the scan without adding a row.
            If rowsDt(0)("StateFlg").ToString.Trim = "1" Then
                'StateFlg = 1 使用中

                Dim MsgDtl As String = "バーコード " & RgCtrlNoDtl.Trim & vbNewLine & _
                                       "試薬名: " & RgName & vbNewLine & _
                                       "は、使用中です。" & vbNewLine & _
                                       "使用終了としますか。"

                Using FmMsgbox2 As New MessegeYesNoDialog("使用終了処理確認", MsgDtl)
                    Dim rtn2 As DialogResult = FmMsgbox2.ShowDialog()

                    If rtn2 = Windows.Forms.DialogResult.Yes Then

                        Dim FcName As String = FcTantoInput()
                        ' An operator name is required; blank or cancelled input abandons the
                        ' update.
                        If String.IsNullOrWhiteSpace(FcName) Then GoTo Step05

                        Dim ClDelCtrlNoDtl As New Cl_RgShuKo
                        ' The end-of-use record is dated with the picker's day, and exactly one
                        ' updated row counts as success.
                        Dim UpdCons As Integer = ClDelCtrlNoDtl.RgUsedUpd(RgCtrlNoDtl, 0, 9, "", _
                                                                         Convert.ToString(Format(DateTimePicker1.Value, "yyyyMMdd")), _
                                                                         0, "", FcName)
                        If UpdCons <> 1 Then MessageBox.Show("使用データの更新に失敗しました。", "使用データ更新失敗", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        GoTo Step05
                    End If
                End Using

                GoTo Step05

            End If
            ' An available label row replaces the default first row, so its lot, dates and key go
            ' into the grid.
            RgDaRow = rowsDt(0)

        End If
        Dim rowsZaiko() As DataRow
        rowsZaiko = RgDaDt.Select("StateFlg = 0")

        '次の登録作業が可能かチェック

        Dim RowsUserd() As DataRow
        RowsUserd = RgDaDt.Select("StateFlg = 1") ' 使用中

        ' The counts cover all candidate rows, not just the chosen one. When stock and an in-use
        ' bottle both exist, the user chooses: Yes marks the row "替" and No still adds it as "未".
        If rowsZaiko.Length > 0 And RowsUserd.Length > 0 Then
            '在庫と使用中両方がある時
            Using FmDialog As New MessegeYesNoDialog("出庫処理(継続)", "試薬名: " & RgName & vbNewLine & _
                                                   "使用中分を使用終了として次の試薬を出庫しますか。")

                Dim rtn3 As DialogResult = FmDialog.ShowDialog()
                If rtn3 = Windows.Forms.DialogResult.Yes Then
                    DataEndFlg = 1

                End If
            End Using

        ElseIf rowsZaiko.Length = 0 And RowsUserd.Length > 0 Then

            ' Only in-use bottles remain, so nothing can be issued. Any other mix of states falls
            ' through and is added.
            Using FmMsgbox2 As New MessegeOKDialog("出庫処理不可", "試薬名: " & RgName & vbNewLine & _
                                                 "は、使用中の試薬以外ありません。")

                Dim rtn2 As DialogResult = FmMsgbox2.ShowDialog()
                If rtn2 = Windows.Forms.DialogResult.OK Then
                End If
            End Using

            GoTo Step05

        End If

        '在庫数分繰り返し=追加数の“数”

        For count = 1 To AddCnt
            ' Column 0 holds the pending marker instead of a date. 残在庫 and OrderSet are left
            ' blank, so no stock colouring applies, and RgCtrlNoDtl is the bottle key later sent
            ' to RgShuKoCtrlNoDtl.
            DataGridView1.Rows.Add(IIf(DataEndFlg = 0, "未", "替").ToString, RgSysNo,
                               RgDaRow("包装").ToString, RgDaRow("使用").ToString,
                               RgDaRow("試薬名称").ToString(), RgDaRow("入庫日").ToString,
                               RgDaRow("使用期限").ToString(), RgDaRow("LotNo").ToString,
                               RgDaRow("使用開始").ToString(), RgDaRow("使用終了").ToString,
                               "", RgDaRow("コメント").ToString(),
                               RgDaRow("RgCtrlNoDtl").ToString(), "")
        Next

        If DataGridView1.Rows.Count > 0 Then
            ' This is the same scroll-then-deselect step as in SubShuKoRead, so the new row is
            ' visible.
            DataGridView1.CurrentCell = Me.DataGridView1(0, DataGridView1.Rows.Count - 1)
        End If

        DataGridView1.CurrentCell = Nothing
        DataGridView1.ClearSelection()

Step05:

        TxRgText.Focus()


    End Sub

    ''' <summary>
    ''' A click in column 0 removes or cancels an issue, a click in column 11 opens the comment for
    ''' editing, and header clicks (row -1) are ignored.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        If e.RowIndex < 0 Then Exit Sub

#Region "delete new data"
        If e.ColumnIndex = 0 Then
            Dim rtnStr As String = DataGridView1.Rows(e.RowIndex).Cells(0).Value.ToString


            ' Pending rows exist only in the grid, so removing one needs no database call and no
            ' confirmation.
            If rtnStr = "未" Or rtnStr = "替" Then

                DataGridView1.Rows.RemoveAt(DataGridView1.CurrentCell.RowIndex)

            ElseIf Not String.IsNullOrWhiteSpace(DataGridView1.Rows(e.RowIndex).Cells("使用終了").Value.ToString) Then

                ' Reached when 使用終了 is filled in; such an issue cannot be cancelled.
                Using FmMsgbox2 As New MessegeOKDialog("出庫取消不可", "この試薬は使用済みです。出庫取消はできません。")
                    Dim rtn2 As DialogResult = FmMsgbox2.ShowDialog()
                    If rtn2 = Windows.Forms.DialogResult.OK Then
                    End If
                End Using

            Else

                ' Confirmation text; the 使用 part is added only when that cell is not blank.
                Dim rtnStrA As String = "管理ID: " & DataGridView1.Rows(e.RowIndex).Cells(1).Value.ToString & _
                           "　包装:" & DataGridView1.Rows(e.RowIndex).Cells(2).Value.ToString & _
                           IIf(String.IsNullOrWhiteSpace(DataGridView1.Rows(e.RowIndex).Cells(3).Value.ToString), _
                           "", " - 使用:" & DataGridView1.Rows(e.RowIndex).Cells(3).Value.ToString).ToString & _
                           vbNewLine & "試薬名: " & DataGridView1.Rows(e.RowIndex).Cells(4).Value.ToString & vbNewLine & _
                          "を出庫を取り消してよろしいですか。 "

                Dim MsgTitle As String = "出庫取消し処理"
                Using FmMsgbox2 As New MessegeYesNoDialog(MsgTitle, rtnStrA)
                    Dim rtn2 As DialogResult = FmMsgbox2.ShowDialog()
                    If rtn2 = Windows.Forms.DialogResult.Yes Then

                        ' The log text is built before the operator is asked for, and the name is
                        ' appended afterwards.
                        Dim DaLogStr As String = "RgDaUsed- RgCtrlNoDt:" & _
                                                DataGridView1.Rows(e.RowIndex).Cells("RgCtrlNoDtl").Value.ToString & _
                                                " |SateFlg:0~UseSta:Null" & _
                                                "  >>出庫取消 担当:"

                        Dim FcName As String = FcTantoInput()
                        ' A blank or cancelled operator name ends the handler without cancelling
                        ' and without returning focus to the scan box.
                        If String.IsNullOrWhiteSpace(FcName) Then Exit Sub
                        DaLogStr = DaLogStr & FcName

                        Dim ClDelCtrlNoDtl As New Cl_RgShuKo

                        ' Cancels by bottle key and 使用開始. A count of 1 or more is success and is
                        ' logged under "409".
                        Dim DelCons As Integer = ClDelCtrlNoDtl.RgShuKoDelCtrlNoDtl(DataGridView1.Rows(e.RowIndex).Cells("RgCtrlNoDtl").Value.ToString, _
                                                                         DataGridView1.Rows(e.RowIndex).Cells("使用開始").Value.ToString, _
                                                                                    FcName)
                        If DelCons >= 1 Then

                            Dim Cl As New Cl_RgDalog
                            Dim Jisso As Boolean = Cl.DaLogAdd(TableName, "409", DaLogStr)

                        Else
                            MessageBox.Show("出庫取消に失敗しました。", "出庫取消失敗", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        End If


                        ' Reloads with flag 1 after success and failure alike, which also discards
                        ' any pending rows not yet saved.
                        SubShuKoRead(1)

                    End If
                End Using

            End If


            TxRgText.Focus()
            Exit Sub
        End If

#End Region

        If e.ColumnIndex = 11 Then

            ' Column 11 is the only writable column, so editing starts on a single click.
            DataGridView1.BeginEdit(True)


            Exit Sub
        End If


    End Sub

    ''' <summary>
    ''' Changes only what is drawn; the cell values stay as stored, with dates as yyyyMMdd text.
    ''' </summary>
    Private Sub DataGridView1_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting

        If e.RowIndex < 0 Then Exit Sub

#Region "Color Set"
        If e.ColumnIndex = 0 Then
            ' Pending markers are drawn red; any other non-blank value in column 0 is treated as a
            ' date.
            If e.Value.ToString = "未" Or e.Value.ToString = "替" Then
                e.CellStyle.ForeColor = Color.Red
            ElseIf Not String.IsNullOrWhiteSpace(e.Value.ToString) Then
                e.CellStyle.ForeColor = Color.Black
                ' Inserting at 6 before 4 keeps the second index valid: "12345678" becomes
                ' "123456/78" and then "1234/56/78".
                e.Value = e.Value.ToString.Insert(6, "/").Insert(4, "/")

            End If
        End If


        ' The same slash formatting is applied to 入庫日, 使用期限, 使用開始 and 使用終了 when they are not
        ' blank.
        If e.ColumnIndex = 5 Or e.ColumnIndex = 6 Or e.ColumnIndex = 8 Or e.ColumnIndex = 9 Then
            If Not String.IsNullOrWhiteSpace(e.Value.ToString) Then
                e.Value = e.Value.ToString.Insert(6, "/").Insert(4, "/")
            End If
        End If

        '残数背景色設定
        If e.ColumnIndex = 10 Then
            If Not String.IsNullOrWhiteSpace(e.Value.ToString) Then

                ' Remaining stock of exactly "0" is drawn pink. Otherwise it turns yellow when the
                ' hidden OrderSet is a positive number above it, so OrderSet 5 with 3 left is
                ' yellow while OrderSet 3 with 3 left stays uncoloured.
                If e.Value.ToString.Trim = "0" Then
                    e.CellStyle.BackColor = Color.HotPink

                Else 'OrderSet
                    Dim OrderSet As String = DataGridView1.Rows(e.RowIndex).Cells("OrderSet").Value.ToString
                    If IsNumeric(OrderSet) AndAlso CInt(OrderSet) > 0 Then


                        If CInt(OrderSet) > CInt(e.Value) Then
                            e.CellStyle.BackColor = Color.Yellow
                        End If
                    End If

                End If
            End If
        End If

#End Region

    End Sub

#Region "Shuko_Process"

    ''' <summary>
    ''' Saves the whole grid in one pass under one operator name. Pending rows become stored issues,
    ''' and stored rows have changed comments written back; the grid is then reloaded from the
    ''' database.
    ''' </summary>
    Private Sub BtReagentAdd_Click(sender As Object, e As EventArgs) Handles BtReagentAdd.Click


        ' An empty grid returns before any operator name is asked for.
        If DataGridView1.Rows.Count = 0 Then Exit Sub


        Dim ClShuKo As New Cl_RgShuKo
        Dim Jisso As Integer = 0 '実行結果
        Dim DaLogStr As String = String.Empty

        Dim FcName As String = FcTantoInput()
        If String.IsNullOrWhiteSpace(FcName) Then Exit Sub


        For i As Integer = 0 To DataGridView1.Rows.Count - 1

            Dim Status As String = DataGridView1.Rows(i).Cells(0).Value.ToString


            If Status = "未" Or Status = "替" Then
                ' Sends the bottle key, the picker's day, the comment cut to 40 Shift_JIS bytes
                ' and trimmed, "1" for a "替" row or "0" for "未", and the operator.
                Jisso = ClShuKo.RgShuKoCtrlNoDtl(DataGridView1.Rows(i).Cells("RgCtrlNoDtl").Value.ToString(),
                                                Convert.ToString(Format(DateTimePicker1.Value, "yyyyMMdd")),
                                                fStrCut(DataGridView1.Rows(i).Cells("コメント").Value.ToString(), 40).Trim(),
                                                IIf(Status = "替", "1", "0").ToString(), FcName)

                ' A result of 1 or more counts as saved and is logged under "402", and 0 shows a
                ' failure message. A negative result is passed over silently, and the loop goes on
                ' to the next row in every case.
                If Jisso >= 1 Then
                    DaLogStr = "RgDaUsed- RgCtrlNoDt:" & DataGridView1.Rows(i).Cells("RgCtrlNoDtl").Value.ToString
                    DaLogStr = DaLogStr & " |UseSta:" & Convert.ToString(Format(DateTimePicker1.Value, "yyyyMMdd"))
                    ' The log records the comment as typed, not the 40-byte cut that was saved.
                    DaLogStr = DaLogStr & "~" & DataGridView1.Rows(i).Cells("コメント").Value.ToString & "~" & FcName

                    Dim ClDalog As New Cl_RgDalog
                    Dim Jisso2 As Boolean = ClDalog.DaLogAdd(TableName, "402", DaLogStr)

                ElseIf Jisso = 0 Then
                    MessageBox.Show("試薬データ登録に失敗しました。", "試薬データ登録失敗", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                End If

            Else

                'コメント更新

                Dim rows() As DataRow
                ' Stored rows are matched to the snapshot by RgCtrlNoDtl, and rows missing from it
                ' are skipped.
                rows = RgDaCopy.Select("RgCtrlNoDtl = '" & DataGridView1.Rows(i).Cells("RgCtrlNoDtl").Value.ToString & "'")
                If rows.Length > 0 Then

                    Dim ComOld As String = String.Empty
                    ' A cell holding Nothing or blank text counts as an empty comment for the
                    ' comparison.
                    If Not DataGridView1.Rows(i).Cells("コメント").Value Is Nothing Then
                        If Not String.IsNullOrWhiteSpace(DataGridView1.Rows(i).Cells("コメント").Value.ToString) Then _
                        ComOld = DataGridView1.Rows(i).Cells("コメント").Value.ToString()

                    End If


                    If rows(0)("コメント").ToString() <> ComOld Then

                        ' The comment is written against the first 16 characters of the bottle
                        ' key. Only a result of exactly 1 is logged, and a failure message appears
                        ' only for 0.
                        Dim RgCtrlNo As String = DataGridView1.Rows(i).Cells("RgCtrlNoDtl").Value.ToString.Trim.Substring(0, 16)
                        Jisso = ClShuKo.RgReagentShipComUpd(RgCtrlNo, ComOld, FcName)

                        If Jisso = 1 Then

                            DaLogStr = "RgDaReagent- RgCtrlNo:" & RgCtrlNo
                            DaLogStr = DaLogStr & "|ShipCom:" & ComOld & "~" & FcName
                            Dim Cl As New Cl_RgDalog
                            Dim DaLog As Boolean

                            DaLog = Cl.DaLogAdd("RgDaReagent", "002", DaLogStr)
                        Else
                            If Jisso = 0 Then
                                MessageBox.Show("出庫コメントの更新に失敗しました。", "試薬データ更新失敗", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                            End If
                        End If

                    End If

                End If

            End If


        Next


        ' Checking the box raises CbShuKo_CheckedChanged, which reloads with flag 1 when the box
        ' was unchecked; the explicit reload that follows runs in either case.
        CbShuKo.Checked = True

        SubShuKoRead(1)
        TxRgText.Focus()



    End Sub


    ''' <summary>
    ''' Asks for the operator's initials and returns an empty string for blank or cancelled input,
    ''' since InputBox gives "" on Cancel. Otherwise it returns at most the first 10 characters, so
    ''' "ABCDEFGHIJKL" gives "ABCDEFGHIJ". Every save, cancel and end-of-use path stops when the
    ''' result is empty.
    ''' </summary>
    Public Function FcTantoInput() As String

        ' The focused control keeps this IME mode after the prompt closes.
        Me.ActiveControl.ImeMode = ImeMode.Off

        Dim FcName As String = InputBox("操作した担当者のイニシャルを入力してください。" & vbNewLine & _
                                        vbNewLine & _
                                        "空欄またはキャンセルの場合、処理を中止します。", _
                                        "操作担当記録", "")


        If String.IsNullOrWhiteSpace(FcName) Then
            Return String.Empty
        Else
            Return FcName.Substring(0, Math.Min(10, FcName.Length))

        End If

    End Function


    ''' <summary>
    ''' Fits text to nLen bytes in Shift_JIS: shorter text is padded with spaces to exactly nLen
    ''' bytes, and longer text is cut at byte nLen. Empty text, or an nLen below 1, is returned
    ''' unchanged.
    ''' </summary>
    Private Function fStrCut(ByVal Mystring As String, nLen As Integer) As String

        Dim cc As Encoding = Encoding.GetEncoding("Shift_JIS")
        Dim nByte As Integer = cc.GetByteCount(Mystring)

        If nLen < 1 Or Mystring.Length < 1 Then
            Return Mystring
        End If

        If nByte <= nLen Then
            ' Double-byte characters need fewer pad characters: "試薬" is 4 bytes in 2 characters,
            ' so with nLen 40 it is padded to 38 characters, which is 40 bytes.
            Return Mystring.PadRight(nLen - (nByte - Mystring.Length), " "c)
        End If

        Dim buf() As Byte
        Dim strBuf As String

        buf = cc.GetBytes(Mystring)
        ' Cutting after nLen bytes can split a double-byte character. When the decoded text ends
        ' in a null char or "・", it is decoded from nLen - 1 bytes instead and a space is
        ' appended.
        strBuf = cc.GetString(buf, 0, nLen)

        If strBuf.EndsWith(vbNullChar) Or strBuf.EndsWith("・") Then
            strBuf = cc.GetString(buf, 0, nLen - 1) & " "
        End If

        Return strBuf

    End Function
#End Region

#Region "CheckBox"

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged

        ' Only returns focus to the scan box after a tab change, once the form has been shown.
        If FormShow = 0 Then Exit Sub

        TxRgText.Focus()

    End Sub

    ''' <summary>
    ''' Reloads with flag 1 when checked and -1 when unchecked; this also runs when
    ''' BtReagentAdd_Click checks the box.
    ''' </summary>
    Private Sub CbShuKo_CheckedChanged(sender As Object, e As EventArgs) Handles CbShuKo.CheckedChanged

        If FormShow = 0 Then Exit Sub

        Dim JyoKyoFlg As Integer = CInt(IIf(CbShuKo.Checked, 1, -1))


        SubShuKoRead(JyoKyoFlg)

        TxRgText.Focus()

    End Sub
#End Region

    ''' <summary>
    ''' The button caption doubles as the toggle state. "コメント欄表示" scrolls so that コメント (column 11)
    ''' is the first scrolling column, otherwise column 8 is, and an empty grid is ignored.
    ''' </summary>
    Private Sub BtCom_Click(sender As Object, e As EventArgs) Handles BtCom.Click

        If DataGridView1.RowCount = 0 Then Exit Sub

        If BtCom.Text = "コメント欄表示" Then
            BtCom.Text = "コメント欄閉じる"
            DataGridView1.FirstDisplayedScrollingColumnIndex = 11
        Else
            BtCom.Text = "コメント欄表示"
            DataGridView1.FirstDisplayedScrollingColumnIndex = 8
        End If


    End Sub


End Class

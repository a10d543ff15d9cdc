''' <summary>
''' Registers incoming reagent stock for the date in DateTimePicker1. A code scanned or typed into
''' TxRgText is matched against the reagent master in RgMsDt, turned into a reagent ID, an expiry
''' and a lot, and appended to DataGridView1 as an unsaved row marked "未". BtReagentAdd_Click then
''' inserts every "未" row through Cl_RgNyuKo and saves comment edits on saved rows by comparing them
''' with the RgDaCopy snapshot; each success is logged through Cl_RgDalog, and labels are printed
''' when a label printer is set. SubNyoKoRead rebuilds DataGridView1 from the database whenever the
''' date, the CbNyuKo filter or a save changes, and this discards unsaved rows. DataGridView2 lists
''' orders from the last two months and prefills the manual entry dialog, and handlers guarded by
''' FormShow do nothing until the form has been shown.
''' </summary>
Public Class FmNyuKo
    ''' <summary>
    ''' Table name passed to every DaLogAdd call in this form, so each log entry is attributed to
    ''' this table.
    ''' </summary>
    Private Const TableName As String = "RgDaReagent"

    ''' <summary>
    ''' Reagent master, loaded once in Load. Every barcode lookup and the row values in
    ''' SubReagentSet are filtered from it, so master changes are not seen until the form is loaded
    ''' again.
    ''' </summary>
    Dim RgMsDt As New DataTable
    ''' <summary>
    ''' Snapshot of the last SubNyoKoRead result. BtReagentAdd_Click finds each saved row here by
    ''' 管理番号 to tell whether its comment was edited.
    ''' </summary>
    Dim RgDaCopy As New DataTable
    ''' <summary>
    ''' Stays 0 until the Shown event sets it to 1. The date, checkbox and tab handlers exit while
    ''' it is 0, so they neither reload nor move focus during start-up.
    ''' </summary>
    Dim FormShow As Integer = 0
    ''' <summary>
    ''' Created by the first SubDGV1Setup call and reused on every later rebuild instead of making a
    ''' new Font each time.
    ''' </summary>
    Dim SmallFont As Font

    ''' <summary>
    ''' The master is read before SubNyoKoRead and SubOrderRead run because barcode handling and row
    ''' building depend on RgMsDt. The label button is hidden when no label printer is configured,
    ''' which matches the F10 check in KeyUp.
    ''' </summary>
    Private Sub FmNyuKo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'マスタデーブルの読込
        Dim RgMsFc As Cl_RgMs = New Cl_RgMs
        RgMsDt = RgMsFc.RgMsMaterRead

        ' -1 is the same flag the date and checkbox handlers pass when CbNyuKo is unchecked.
        Call SubNyoKoRead(-1)
        ' The order list is read only here, so picking another date later does not refresh
        ' DataGridView2.
        Call SubOrderRead()

        If String.IsNullOrWhiteSpace(My.Settings.LabelPrinter) Then
            BtLabel.Visible = False
        End If
    End Sub
    Private Sub FmNyuKo_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        FormShow = 1
        TxRgText.Focus()
    End Sub
    ''' <summary>
    ''' Maps the function keys to buttons and turns Enter, Down and Up into focus moves. e.Handled
    ''' is set for every key, including keys that are not listed.
    ''' </summary>
    Private Sub FmNyuKo_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        Select Case e.KeyCode
            Case Keys.Escape
                Call BtModri_Click(Me, e)

            Case Keys.F10
                If Not String.IsNullOrWhiteSpace(My.Settings.LabelPrinter) Then
                    Call BtLabel_Click(Me, e)
                End If
            Case Keys.F11
                Call BtManual_Click(Me, e)

            Case Keys.F12
                BtReagentAdd.Focus()   ' as a click does, so a grid cell still in edit is committed first
                Call BtReagentAdd_Click(Me, e)

            Case Keys.Enter
                Try
                    ' Enter moves focus only when the active control's ImeMode is Off or
                    ' NoControl; controls with any other ImeMode keep Enter and no focus move
                    ' happens. Moving out of TxRgText raises its Leave handler, which processes
                    ' the entered code. Any exception here, such as one from a missing
                    ' ActiveControl, is swallowed.
                    If Me.ActiveControl.ImeMode = Windows.Forms.ImeMode.Off Or Me.ActiveControl.ImeMode = Windows.Forms.ImeMode.NoControl Then
                        Call Me.ProcessTabKey(Not e.Shift)
                    End If
                Catch ex As Exception

                End Try


            ' Down tabs forward and Up tabs backward; holding Shift reverses each.
            Case Keys.Down
                Call Me.ProcessTabKey(Not e.Shift)
            Case Keys.Up
                Call Me.ProcessTabKey(e.Shift)

            ' Delete and End both clear the whole text of an editable TextBox. Read-only boxes and
            ' other controls are left untouched.
            Case Keys.Delete
                If TypeOf Me.ActiveControl Is TextBox Then
                    If Not DirectCast(Me.ActiveControl, TextBox).ReadOnly Then
                        Me.ActiveControl.Text = String.Empty
                    End If
                End If
            Case Keys.End
                If TypeOf Me.ActiveControl Is TextBox Then
                    If Not DirectCast(Me.ActiveControl, TextBox).ReadOnly Then
                        Me.ActiveControl.Text = String.Empty
                    End If
                End If
        End Select
        e.Handled = True
    End Sub
    Private Sub BtModri_Click(sender As Object, e As EventArgs) Handles BtModri.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Turns the text in TxRgText into a reagent entry. The recognised layouts are tried in this
    ''' order: a 6-digit ID, a long code starting with "0", a 13-character code starting with "4",
    ''' any 18-character string, and a 16-character string starting with "01". Anything else, and
    ''' "01" codes whose master row has BarCodTyp 3, fall to CodeChk. Every path ends at DlgSet, at
    ''' a direct SubReagentSet or at an error dialog, and then at Rend, which empties the box. Blank
    ''' input returns before Rend.
    ''' </summary>
    Private Sub TxRgText_Leave(sender As Object, e As EventArgs) Handles TxRgText.Leave


        Dim RgStr As String = TxRgText.Text.Trim
        If String.IsNullOrWhiteSpace(RgStr) Then
            Exit Sub
        End If

        Dim CodData As String = String.Empty
        Dim RgSysNo As String = String.Empty
        Dim LotNo As String = String.Empty

        ' A 6-character numeric string is taken as 試薬管理ID itself. It must exist in RgMsDt,
        ' otherwise an error dialog is shown and nothing is added.
        If RgStr.Length = 6 And IsNumeric(RgStr) Then

            '試薬管理ID
            Dim rowRg As DataRow()
            rowRg = RgMsDt.Select("試薬管理ID = '" & RgStr & "'")
            If rowRg.Length > 0 Then

                RgSysNo = RgStr
                GoTo DlgSet

            Else

                'ダイヤログ処理
                Using frmmsg = New MessegeOKDialog("未登録", "試薬管理ID: " & RgStr & " は登録されていません。")
                    Dim btn As DialogResult = frmmsg.ShowDialog()
                    If btn = Windows.Forms.DialogResult.OK Then

                    Else

                    End If
                End Using
                GoTo Rend
            End If

        ElseIf RgStr.Length >= 25 AndAlso RgStr.Substring(0, 1) = "0" AndAlso RgStr.Substring(16, 2) = "17" Then

            '先頭1から14桁 14桁 商品コード
            CodData = RgStr.Substring(2, 14)

            ' This branch handles strings of 25 or more characters that start with "0" and have
            ' "17" at characters 17-18. They carry 商品コード in characters 3-16, and the expiry and
            ' lot sit at positions stored on the matching master row.
            Dim rowRg As DataRow()
            rowRg = RgMsDt.Select("商品コード = '" & CodData & "'")
            If rowRg.Length > 0 Then
                RgSysNo = rowRg(0).Item("試薬管理ID").ToString

                ' ExpSta/ExpEnd and LotSta/LotEnd are 1-based inclusive positions in the scan, and
                ' 0 in either disables that field. For example, ExpSta 19 with ExpEnd 24 reads
                ' Substring(18, 6), six characters.
                Dim ExpSta As Byte = CByte(rowRg(0).Item("ExpSta"))
                Dim ExpEnd As Byte = CByte(rowRg(0).Item("ExpEnd"))
                Dim ExpTyp As Byte = CByte(rowRg(0).Item("ExpTyp"))

                'バーコード中に示された使用期限である為 2099 は最大
                Dim ExpDate As String = String.Empty
                Dim ExDateHikaku As String = String.Empty
                If ExpSta > 0 And ExpEnd > 0 Then
                    Try
                        ' A position past the end of the scan throws; the exception is swallowed
                        ' and leaves ExDateHikaku empty, so the entry falls back to the dialog.
                        ExDateHikaku = RgStr.Substring(ExpSta - 1, ExpEnd - ExpSta + 1)
                    Catch ex As Exception
                    End Try

                    ' Expiry is decoded only from exactly six characters. ExpTyp 0 treats them as
                    ' YYMMDD and prefixes "20". ExpTyp 1 takes the first four as YYMM, builds
                    ' "20YY/MM/01", adds a month and subtracts a day to get that month's last day,
                    ' so "2402.." ends as "20240229". ExpTyp 2 reads MMDDYY and moves the last two
                    ' characters to the front. Any other ExpTyp leaves ExpDate empty.
                    If Not String.IsNullOrWhiteSpace(ExDateHikaku) AndAlso ExDateHikaku.Length = 6 Then

                        If ExpTyp = 0 Then
                            ExpDate = "20" & ExDateHikaku

                        ElseIf ExpTyp = 1 Then
                            '1 年月で示されている為　月末を設定
                            ExpDate = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, Convert.ToDateTime(("20" & ExDateHikaku.Substring(0, 4) & "01").Insert(6, "/").Insert(4, "/")))).ToString("yyyyMMdd")
                        ElseIf ExpTyp = 2 Then
                            '  2 月年で示されている為　月末を編集
                            ExpDate = "20" & ExDateHikaku.Substring(4, 2) & ExDateHikaku.Substring(0, 4)
                        End If
                    End If
                End If

                Dim LotSta As Byte = CByte(rowRg(0).Item("LotSta"))
                Dim LotEnd As Byte = CByte(rowRg(0).Item("LotEnd"))
                Dim LotHikaku As String = String.Empty

                ' The lot is sliced with the same 1-based rule, and a slice out of range leaves it
                ' empty.
                If LotSta > 0 And LotEnd > 0 Then
                    Try
                        LotHikaku = RgStr.Substring(LotSta - 1, LotEnd - LotSta + 1)

                    Catch ex As Exception

                    End Try
                End If

                ' Both expiry and lot must be found for the row to be added at once. If either is
                ' missing, the dialog opens with the ID only, because LotNo is still empty in this
                ' branch.
                If String.IsNullOrWhiteSpace(ExpDate) OrElse String.IsNullOrWhiteSpace(LotHikaku) Then
                    GoTo DlgSet
                Else
                    'データクリアされている情報をセット
                    Call SubReagentSet(RgSysNo, ExpDate, LotHikaku)
                    GoTo Rend
                End If

            Else

                'ダイヤログ処理
                Using frmmsg = New MessegeOKDialog("未登録", "商品コード: " & CodData & " は登録されていません。")
                    Dim btn As DialogResult = frmmsg.ShowDialog()
                    If btn = Windows.Forms.DialogResult.OK Then

                    Else

                    End If
                End Using
                GoTo Rend
            End If

        ElseIf RgStr.Length = 13 AndAlso RgStr.Substring(0, 1) = "4" Then

            '先頭1 14桁 商品コード
            CodData = RgStr

            ' A 13-character code starting with "4" is looked up whole as 商品コード. It carries no
            ' expiry or lot, so a match always goes to the dialog.
            Dim rowRg As DataRow()
            rowRg = RgMsDt.Select("商品コード = '" & CodData & "'")
            If rowRg.Length > 0 Then
                RgSysNo = rowRg(0).Item("試薬管理ID").ToString
                GoTo DlgSet
            Else

                'ダイヤログ処理
                Using frmmsg = New MessegeOKDialog("未登録", "商品コード: " & CodData & " は登録されていません。")
                    Dim btn As DialogResult = frmmsg.ShowDialog()
                    If btn = Windows.Forms.DialogResult.OK Then

                    Else

                    End If
                End Using
                GoTo Rend
            End If

        ElseIf RgStr.Length = 18 Then

            '先頭9桁 6桁目まで  管理ID
            RgSysNo = RgStr.Substring(8, 6)
            ' Any 18-character string takes characters 9-14 as the ID without a master check, and
            ' Dialog_NyuKo receives that ID as is.
            GoTo DlgSet
        ElseIf (RgStr.Length = 16 AndAlso RgStr.Substring(0, 2) = "01") Then

            '先頭2 14桁 商品コード  GS1-128 20170215
            '厚労省様式の試薬ラベル　バーコード
            '商品コードを用いる為、マスタ定義にて、プレフィックスA＋商品コードの定義法とする
            CodData = RgStr.Substring(2, 14)

            ' For 16 characters starting with "01", the remaining 14 characters are 商品コード.
            Dim rowRg As DataRow()
            rowRg = RgMsDt.Select("商品コード = '" & CodData & "'")
            ' A master row with BarCodTyp "3" for this code sends the scan to CodeChk, where that
            ' row's CodSta/CodEnd positions are used instead of this fixed layout.
            If rowRg.Length > 0 AndAlso rowRg(0).Item("BarCodTyp").ToString.Trim = "3" Then

                'バーコードが分離型（GS1の先頭2+商品コード部）とは異なる商品コードである
                GoTo CodeChk
            End If

            If rowRg.Length > 0 Then
                RgSysNo = rowRg(0).Item("試薬管理ID").ToString
                GoTo DlgSet

            Else

                'ダイヤログ処理
                Using frmmsg = New MessegeOKDialog("未登録", "商品コード: " & CodData & " は登録されていません。")
                    Dim btn As DialogResult = frmmsg.ShowDialog()
                    If btn = Windows.Forms.DialogResult.OK Then

                    Else

                    End If
                End Using
                GoTo Rend
            End If
        End If

' Reached by every string that no fixed layout matched, and by the BarCodTyp 3 case above. Here
' the master rows drive the match: each row of BarCodTyp 2 or 3 states where its 商品コード sits in a
' scan.
CodeChk:


        '上記定型以外は 商品コードマスタにより判断

        Dim rowCod As DataRow()
        ' If there are no such rows, or none of them matches, RgSysNo stays empty and the "処理不能"
        ' dialog is shown.
        rowCod = RgMsDt.Select("BarCodTyp = 2 or BarCodTyp = 3")
        If rowCod.Length > 0 Then

            Dim BarTyp As Byte = 0
            Dim CodSta As Integer = 0
            Dim CodEnd As Integer = 0
            Dim ExpSta As Byte = 0
            Dim ExpEnd As Byte = 0
            Dim ExpTyp As Byte = 0
            Dim LotSta As Byte = 0
            Dim LotEnd As Byte = 0
            Dim CodCom As String = String.Empty

            ' The first master row whose slice equals its 商品コード wins. Exit For leaves BarTyp and
            ' the expiry and lot positions set from that row.
            For iNo As Integer = 0 To rowCod.Length - 1
                BarTyp = CByte(rowCod(iNo).Item("BarCodTyp"))
                CodSta = CInt(rowCod(iNo).Item("CodSta"))
                CodEnd = CInt(rowCod(iNo).Item("CodEnd"))
                CodCom = rowCod(iNo).Item("商品コード").ToString.Trim

                ExpSta = CByte(rowCod(iNo).Item("ExpSta"))
                ExpEnd = CByte(rowCod(iNo).Item("ExpEnd"))
                ExpTyp = CByte(rowCod(iNo).Item("ExpTyp"))

                LotSta = CByte(rowCod(iNo).Item("LotSta"))
                LotEnd = CByte(rowCod(iNo).Item("LotEnd"))

                Try
                    ' CodSta/CodEnd are 1-based inclusive: CodSta 3 with CodEnd 16 compares
                    ' Substring(2, 14). On a short scan the slice throws; the exception is
                    ' swallowed and that master row is skipped.
                    If RgStr.Substring(CodSta - 1, CodEnd - CodSta + 1) = CodCom Then

                        '試薬管理IDを特定
                        RgSysNo = rowCod(iNo).Item("試薬管理ID").ToString.Trim

                        Exit For

                    End If

                Catch ex As Exception

                End Try

            Next

            ' For a BarCodTyp 3 match, the first scan only identifies the reagent. RgStr is then
            ' replaced by a second code entered in an InputBox, and the expiry and lot are sliced
            ' from that second code. Cancelling gives an empty string, so both fields stay empty
            ' and the dialog opens.
            If Not String.IsNullOrWhiteSpace(RgSysNo) Then
                'GS1-128形式は期限ロット前.後半の２つに分割して取得する

                If BarTyp = 3 Then
                    'マスタ上で設定された判定条件に当て嵌る場合、後半のバーコードをダイアログ表示で取得

                    RgStr = InputBox("後半のバーコードを読み込ませてください。", "分割バーコード読み取り")
                End If

                Dim ExpDate As String = String.Empty
                Dim ExDateHikaku As String = String.Empty
                If ExpSta > 0 And ExpEnd > 0 Then
                    Try
                        ExDateHikaku = RgStr.Substring(ExpSta - 1, ExpEnd - ExpSta + 1)

                    Catch ex As Exception

                    End Try

                    ' Same six-character expiry decoding as in the 25-character branch.
                    If Not String.IsNullOrWhiteSpace(ExDateHikaku) AndAlso ExDateHikaku.Length = 6 Then

                        If ExpTyp = 0 Then
                            ExpDate = "20" & ExDateHikaku

                        ElseIf ExpTyp = 1 Then
                            '年月で示されている為　月末を設定
                            ExpDate = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, Convert.ToDateTime(("20" & ExDateHikaku.Substring(0, 4) & "01").Insert(6, "/").Insert(4, "/")))).ToString("yyyyMMdd")
                        ElseIf ExpTyp = 2 Then
                            '月年で示されている為　月末を編集
                            ExpDate = "20" & ExDateHikaku.Substring(4, 2) & ExDateHikaku.Substring(0, 4)
                        End If
                    End If
                End If

                Dim LotHikaku As String = String.Empty
                If LotSta > 0 And LotEnd > 0 Then
                    Try
                        LotHikaku = RgStr.Substring(LotSta - 1, LotEnd - LotSta + 1)

                        ' LotNo is filled only on this path, so the dialog can be prefilled with
                        ' the lot even when the expiry is missing.
                        LotNo = LotHikaku

                    Catch ex As Exception

                    End Try
                End If

                ' With both fields present the row is added directly. Otherwise DlgSet opens with
                ' the ID and whatever lot was found.
                If String.IsNullOrWhiteSpace(ExpDate) OrElse String.IsNullOrWhiteSpace(LotHikaku) Then
                    GoTo DlgSet
                Else
                    'データクリアされている情報をセット
                    Call SubReagentSet(RgSysNo, ExpDate, LotHikaku)
                    GoTo Rend

                End If
            End If
        End If

        'ダイヤログ処理
        Using frmmsg = New MessegeOKDialog("処理不能", RgStr & " は処理できません。")
            ' Reached when CodeChk finds no matching master row. By this point RgStr may already
            ' hold the second scan.
            Dim btn As DialogResult = frmmsg.ShowDialog()
            If btn = Windows.Forms.DialogResult.OK Then

            Else

            End If
        End Using
        GoTo Rend

' Dialog_NyuKo completes or corrects the ID, expiry and lot. Only an OK result adds rows, and it
' adds them with the dialog's values, not the scanned ones.
DlgSet:

        Dim DlgSysNo As String = String.Empty
        Dim DlgExp As String = String.Empty
        Dim DlgLot As String = String.Empty
        Using frmNyuKo = New Dialog_NyuKo(RgSysNo, LotNo)
            Dim btn As DialogResult = frmNyuKo.ShowDialog()
            DlgSysNo = frmNyuKo.GetRgSysNo
            DlgExp = frmNyuKo.GetEXP
            DlgLot = frmNyuKo.GetLot
            If btn = Windows.Forms.DialogResult.OK Then Call SubReagentSet(DlgSysNo, DlgExp, DlgLot)
        End Using

' Every handled path, including the error dialogs, ends here, which leaves TxRgText empty for the
' next scan.
Rend:

        TxRgText.Text = String.Empty

    End Sub
    ''' <summary>
    ''' Handles both ValueChanged and CloseUp. Each call rebuilds DataGridView1 from the database
    ''' for the chosen date, so rows still marked "未" are discarded. CbNyuKo checked passes 0 and
    ''' unchecked passes -1.
    ''' </summary>
    Private Sub DateTimePicker1_CloseUp(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged, DateTimePicker1.CloseUp

        If FormShow = 0 Then Exit Sub

        '入庫済みの読込
        '2017/04/25 CheckBox未チェック時は出庫済未入庫データは表示しない
        Dim InJterm As Integer = IIf(CbNyuKo.Checked = True, 0, -1)
        Call SubNyoKoRead(InJterm)

        TxRgText.Focus()

    End Sub
    ''' <summary>
    ''' Rebuilds DataGridView1 for the picker's date. SubDGV1Setup recreates the columns, which
    ''' drops every row, including unsaved "未" rows. The saved rows are then read back with
    ''' JyoKyoFlg passed through; the default 0 is what callers pass when CbNyuKo is checked.
    ''' </summary>
    Private Sub SubNyoKoRead(Optional JyoKyoFlg As Integer = 0)

        Call SubDGV1Setup()

        Dim dtIn As DataTable

        Dim Dtm As String = Convert.ToString(Format(DateTimePicker1.Value, "yyyyMMdd"))

        Dim RgNyuKoFc As Cl_RgNyuKo = New Cl_RgNyuKo
        ' The same date is passed as both start and end, so only that day's receipts are listed.
        ' The copy kept in RgDaCopy becomes the baseline for comment changes.
        dtIn = RgNyuKoFc.RgReagentRead(Dtm, Dtm, 0, 0, 0, JyoKyoFlg)
        '入庫登録処理のデータをセットした場合の比較元DataTable
        RgDaCopy = dtIn.Copy

        If dtIn.Rows.Count > 0 Then
            '表示用データのセット

            For i = 0 To dtIn.Rows.Count - 1
                With Me.DataGridView1.Rows
                    ' Values are added by position, so their order must match the column indexes
                    ' set in SubDGV1Setup. 入庫番号 lands in "No" and LabelFlg in "ラベル".
                    .Add(dtIn(i).Item("入庫番号").ToString,
                         dtIn(i).Item("管理ID").ToString,
                         dtIn(i).Item("試薬名称").ToString,
                         dtIn(i).Item("使用期限").ToString,
                         dtIn(i).Item("LotNo").ToString,
                         dtIn(i).Item("規格容量").ToString,
                         dtIn(i).Item("業者").ToString,
                         dtIn(i).Item("コメント").ToString,
                         dtIn(i).Item("LabelFlg").ToString,
                         dtIn(i).Item("管理番号").ToString,
                         dtIn(i).Item("入庫日").ToString,
                         dtIn(i).Item("Seq").ToString,
                         dtIn(i).Item("分類").ToString,
                         dtIn(i).Item("出庫日").ToString,
                         dtIn(i).Item("UppDate").ToString,
                         dtIn(i).Item("ラベル枚数").ToString)
                End With
            Next
        End If
        ' Making the last row current scrolls it into view. Clearing CurrentCell afterwards leaves
        ' the newest rows visible with no cell selected.
        If DataGridView1.Rows.Count > 0 Then

            DataGridView1.CurrentCell = DataGridView1(0, DataGridView1.Rows.Count - 1)
        End If
        DataGridView1.CurrentCell = Nothing
        DataGridView1.ClearSelection()

    End Sub
    ''' <summary>
    ''' Defines the 16 columns of DataGridView1. Other methods rely on the indexes: 0 is "No", 2 the
    ''' name, 3 the expiry, 7 the comment and 12 分類. Only コメント is editable, and the hidden columns
    ''' carry the keys and values needed for saving, cancelling and labels.
    ''' </summary>
    Private Sub SubDGV1Setup()
        Me.DataGridView1.Columns.Clear()
        Me.DataGridView1.ColumnCount = 16
        Me.DataGridView1.Columns(0).Name = "No"
        Me.DataGridView1.Columns(1).Name = "管理ID"
        Me.DataGridView1.Columns(2).Name = "試薬名称"
        Me.DataGridView1.Columns(3).Name = "使用期限"
        Me.DataGridView1.Columns(4).Name = "LotNo"
        Me.DataGridView1.Columns(5).Name = "規格容量"
        Me.DataGridView1.Columns(6).Name = "業者"
        Me.DataGridView1.Columns(7).Name = "コメント"
        Me.DataGridView1.Columns(8).Name = "ラベル"
        Me.DataGridView1.Columns(9).Name = "管理番号"
        Me.DataGridView1.Columns(10).Name = "入庫日"
        Me.DataGridView1.Columns(11).Name = "Seq"
        Me.DataGridView1.Columns(12).Name = "分類"
        Me.DataGridView1.Columns(13).Name = "出庫日"
        Me.DataGridView1.Columns(14).Name = "UppDate"
        Me.DataGridView1.Columns(15).Name = "ラベル枚数"

        For Each gCol As DataGridViewColumn In Me.DataGridView1.Columns
            gCol.SortMode = DataGridViewColumnSortMode.NotSortable
            gCol.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            gCol.Width = 100
            gCol.ReadOnly = True
        Next
        Me.DataGridView1.Columns("コメント").ReadOnly = False
        '試薬名称固定
        Me.DataGridView1.Columns(2).Frozen = True

        Me.DataGridView1.Columns("ラベル").Visible = False
        Me.DataGridView1.Columns("管理番号").Visible = False
        Me.DataGridView1.Columns("入庫日").Visible = False
        Me.DataGridView1.Columns("Seq").Visible = False
        Me.DataGridView1.Columns("分類").Visible = False
        Me.DataGridView1.Columns("出庫日").Visible = False
        Me.DataGridView1.Columns("UppDate").Visible = False
        Me.DataGridView1.Columns("ラベル枚数").Visible = False

        Me.DataGridView1.Columns("No").Width = 50
        Me.DataGridView1.Columns("管理ID").Width = 80
        Me.DataGridView1.Columns("試薬名称").Width = 300

        Me.DataGridView1.Columns("規格容量").Width = 140
        Me.DataGridView1.Columns("業者").Width = 140
        Me.DataGridView1.Columns("コメント").Width = 300
        If SmallFont Is Nothing Then SmallFont = New Font(Me.DataGridView1.DefaultCellStyle.Font.FontFamily, 10, FontStyle.Regular)
        Me.DataGridView1.Columns("業者").DefaultCellStyle.Font = SmallFont
        Me.DataGridView1.Columns("No").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DataGridView1.ColumnHeadersDefaultCellStyle.Font = SmallFont
        Me.DataGridView1.DefaultCellStyle.ForeColor = Color.Black
    End Sub
    ''' <summary>
    ''' Appends unsaved "未" rows for one reagent, using master values from RgMsDt together with the
    ''' given expiry and lot. Normally one row is added. When the order for this ID on the picker's
    ''' date totals more than one unit, the user can add several identical rows at once.
    ''' </summary>
    Private Sub SubReagentSet(RgSysNo As String, ExpDate As String, LotNo As String)
        'フォームに読み込んだデータを表示
        Dim LbCnt As Integer = 1

        Dim rowRg As DataRow()
        ' RgSysNo must exist in RgMsDt, because rowRg(0) is read without a length check both for
        ' the order message and for each added row.
        rowRg = RgMsDt.Select("試薬管理ID = '" & RgSysNo & "'")

        Dim dtOr As DataTable
        Dim RgOrFc As Cl_RgChuMon = New Cl_RgChuMon


        '入庫日での発注情報
        dtOr = RgOrFc.RgOrderSel(RgSysNo, Convert.ToString(Format(DateTimePicker1.Value, "yyyy/MM/dd")))
        ' RgOrderSel receives the date as yyyy/MM/dd, unlike the yyyyMMdd used for the grid and
        ' for saving. Only the first returned order row is considered.
        If dtOr.Rows.Count > 0 Then
            If IsNumeric(dtOr.Rows(0).Item("注文数").ToString) AndAlso IsNumeric(dtOr.Rows(0).Item("修正数").ToString) Then
                ' The total is 注文数 plus 修正数. For example, 3 ordered with a correction of -1 gives
                ' 2, which is more than 1 and brings up the bulk prompt. A total of 1, or a
                ' non-numeric value, adds a single row.
                If (CInt(dtOr.Rows(0).Item("注文数")) + CInt(dtOr.Rows(0).Item("修正数"))) > 1 Then
                    Dim msg As String = "管理ID: " & RgSysNo & vbCrLf & "試薬名: " & rowRg(0).Item("試薬名称").ToString &
                        vbCrLf & "は、注文日: " & dtOr.Rows(0).Item("注文日").ToString.Insert(6, "/").Insert(4, "/") & " に　" & vbCrLf & (CInt(dtOr.Rows(0).Item("注文数")) + CInt(dtOr.Rows(0).Item("修正数"))).ToString & " 個、注文しています。" & vbCrLf & "同一Lotの一括登録を行いますか。"

                    'ダイヤログ処理
                    Using frmmsg = New MessegeYesNoDialog("一括登録", msg)
                        Dim btn As DialogResult = frmmsg.ShowDialog()
                        If btn <> Windows.Forms.DialogResult.Yes Then
                            ' Anything but Yes skips the whole add loop through NoNext, so declining
                            ' the bulk prompt adds no row at all, not a single row.
                            GoTo NoNext
                        End If
                    End Using

                    '一括入庫ダイアログ
                    Using frmOrder = New Dialog_IkaTu(RgSysNo, ExpDate, LotNo)
                        Dim btn As DialogResult = frmOrder.ShowDialog()
                        ' The row count comes from GetNyoKoCnt. A count of 0 or less makes the
                        ' loop below add nothing.
                        LbCnt = frmOrder.GetNyoKoCnt
                    End Using
                End If
            End If
        End If

        For i = 1 To LbCnt
            With Me.DataGridView1.Rows
                ' Columns follow the SubDGV1Setup order. "未" marks the row as unsaved and LabelFlg
                ' is "0". 管理番号, 出庫日 and UppDate stay empty until the row is saved, and 入庫日 is the
                ' picker date as yyyyMMdd.
                .Add("未", RgSysNo, rowRg(0).Item("試薬名称").ToString, ExpDate, LotNo, rowRg(0).Item("規格容量").ToString, rowRg(0).Item("業者名").ToString, "", "0", "", Convert.ToString(Format(DateTimePicker1.Value, "yyyyMMdd")),
                     rowRg(0).Item("Seq").ToString, rowRg(0).Item("分類名").ToString, "", "", rowRg(0).Item("ラベル枚数").ToString)
            End With
        Next

        If DataGridView1.Rows.Count > 0 Then
            DataGridView1.CurrentCell = DataGridView1(0, DataGridView1.Rows.Count - 1)
        End If
        DataGridView1.CurrentCell = Nothing
        DataGridView1.ClearSelection()
NoNext:

        TxRgText.Focus()
    End Sub
    ''' <summary>
    ''' Acts on three columns. Column 0 removes an unsaved row or cancels a saved receipt, column 7
    ''' starts comment editing, and column 2 ends use of rows whose 分類 is "輸血製剤". Header clicks are
    ''' ignored.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 Then Exit Sub

        If e.ColumnIndex = 0 Then
            ' An unsaved "未" row exists only in the grid, so it is simply removed, with no
            ' database call or log.
            If DataGridView1.Rows(e.RowIndex).Cells(0).Value.ToString = "未" Then

                DataGridView1.Rows.RemoveAt(DataGridView1.CurrentCell.RowIndex)

            Else

                ' Holding Shift while clicking sets ji to 1. That allows cancelling a row that
                ' already has 出庫日 and marks both the dialog title and the log entry as forced.
                Dim ji As Byte = 0
                If (Control.ModifierKeys And Keys.Shift) = Keys.Shift Then
                    ji = 1
                End If

                '出庫日の存在なしでないと取消処理不能
                If ji = 0 AndAlso Not String.IsNullOrWhiteSpace(DataGridView1.Rows(e.RowIndex).Cells("出庫日").Value.ToString) Then
                    Using frmmsg = New MessegeOKDialog("出庫済削除不可", "この試薬は出庫済みです。削除できません。")
                        Dim btn As DialogResult = frmmsg.ShowDialog()
                        If btn = Windows.Forms.DialogResult.OK Then

                        Else

                        End If
                    End Using
                Else

                    Dim Mess As String = "No: " & DataGridView1.Rows(e.RowIndex).Cells(0).Value.ToString & "　" & DataGridView1.Rows(e.RowIndex).Cells(2).Value.ToString & vbCrLf & "を削除してよろしいですか。 "
                    Dim Titles As String = "入庫取消し処理" & IIf(ji = 1, "【強制削除】", "").ToString

                    '削除処理実行
                    'ダイヤログ処理
                    Using frmmsg = New MessegeYesNoDialog(Titles, Mess)
                        Dim btn As DialogResult = frmmsg.ShowDialog()
                        If btn = Windows.Forms.DialogResult.Yes Then

                            'LogFile書き込み
                            Dim RStr As String = "RgDaReagent- RgCtrlNo:" & DataGridView1.Rows(e.RowIndex).Cells("管理番号").Value.ToString & IIf(ji = 1, " >>強制取消", " >>取消").ToString & " 担当:"

                            '担当者処理
                            Dim moji As String = FcTantoInput()
                            ' Blank or cancelled initials stop the cancel before any database
                            ' call; the Using block still disposes the dialog.
                            If String.IsNullOrWhiteSpace(moji) Then
                                Exit Sub
                            End If

                            RStr &= moji

                            Dim RagFc As Cl_RgNyuKo = New Cl_RgNyuKo
                            ' The third argument is "D" for a normal cancel and empty for a forced
                            ' one. A result of 1 is logged, -1 shows a warning, and any other
                            ' value is followed only by the reload.
                            Dim iSts As Integer = RagFc.RgReagentDel(DataGridView1.Rows(e.RowIndex).Cells("管理番号").Value.ToString, moji, IIf(ji = 1, "", "D").ToString)
                            If iSts = 1 Then

                                'DaLog登録
                                Dim DaLogFc As Cl_RgDalog = New Cl_RgDalog
                                Dim blnLog As Boolean = DaLogFc.DaLogAdd(TableName, "009", RStr)

                            ElseIf iSts = -1 Then
                                MessageBox.Show("入庫取消に失敗しました。", "入庫取消失敗", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            End If

                            '入庫済の読込
                            Dim InJterm As Integer = IIf(CbNyuKo.Checked = True, 0, -1)

                            ' The grid is rebuilt whatever RgReagentDel returned, so any unsaved
                            ' "未" rows still in it are lost.
                            Call Me.SubNyoKoRead(InJterm)

                        End If
                    End Using
                End If
            End If

            TxRgText.Focus()

        ElseIf e.ColumnIndex = 7 Then
            'コメント欄の更新処理
            If Not String.IsNullOrWhiteSpace(DataGridView1.Rows(e.RowIndex).Cells("出庫日").Value.ToString) Then
                Dim msg As String = "No: " & DataGridView1.Rows(e.RowIndex).Cells(0).Value.ToString & "　" & DataGridView1.Rows(e.RowIndex).Cells(2).Value.ToString & vbCrLf & "は出庫済みです。" & vbCrLf & "コメントは更新できません。"

                'ダイヤログ処理
                Using frmmsg = New MessegeOKDialog("更新処理不可", msg)
                    Dim btn As DialogResult = frmmsg.ShowDialog()
                    If btn = Windows.Forms.DialogResult.OK Then

                    Else

                    End If
                End Using
            Else
                ' Comment edits on rows that are not yet issued are saved only later, by
                ' BtReagentAdd_Click, which compares each cell with RgDaCopy.
                DataGridView1.BeginEdit(True)
            End If

        ElseIf e.ColumnIndex = 2 Then

            '試薬名称は出庫処理 且つ 輸血製剤の場合に出庫終了処理
            If DataGridView1.Rows(e.RowIndex).Cells(12).Value.ToString.Trim = "輸血製剤" Then
                ' The decision uses column 12 (分類), trimmed; clicks on the name of any other row
                ' do nothing.
                Dim Mess As String = "No: " & DataGridView1.Rows(e.RowIndex).Cells(0).Value.ToString & "　" & DataGridView1.Rows(e.RowIndex).Cells(2).Value.ToString & vbCrLf & "を出庫・使用終了してよろしいですか。 "
                Dim Titles As String = "出庫・使用終了処理"

                'ダイヤログ処理
                Using frmmsg = New MessegeYesNoDialog(Titles, Mess)
                    Dim btn As DialogResult = frmmsg.ShowDialog()
                    If btn = Windows.Forms.DialogResult.Yes Then

                        'LogFile書き込み
                        Dim RStr As String = "RgDaReagent- RgCtrlNo:" & DataGridView1.Rows(e.RowIndex).Cells("管理番号").Value.ToString & " >>出庫・使用終了　 担当:"

                        Dim moji As String = FcTantoInput()
                        If String.IsNullOrWhiteSpace(moji) Then
                            Exit Sub
                        End If

                        RStr &= moji

                        Dim FcShyuko As Cl_RgShuKo = New Cl_RgShuKo
                        ' The detail number is 管理番号 followed by "01", and the picker date is
                        ' passed as yyyyMMdd. The grid is not reloaded afterwards.
                        Dim iSts As Integer = FcShyuko.RgShuKoCtrlNoDtlEnd(DataGridView1.Rows(e.RowIndex).Cells("管理番号").Value.ToString & "01", Convert.ToString(Format(DateTimePicker1.Value, "yyyyMMdd")), moji)
                        If iSts = 1 Then
                            'DaLog登録
                            Dim DaLogFc As Cl_RgDalog = New Cl_RgDalog
                            Dim blnLog As Boolean = DaLogFc.DaLogAdd(TableName, "422", RStr)

                        ElseIf iSts = -1 Then
                            MessageBox.Show("出庫・使用終了に失敗しました。", "出庫・使用終了失敗", MessageBoxButtons.OK, MessageBoxIcon.Warning)

                        End If
                    End If
                End Using
            End If
        End If


    End Sub
    ''' <summary>
    ''' Formatting changes only what is painted. e.Value is replaced for display while the cell
    ''' keeps its stored yyyyMMdd value, and that stored value is what BtReagentAdd_Click saves.
    ''' </summary>
    Private Sub DataGridView1_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        '日付のフォーマット処理
        If e.RowIndex < 0 Then Exit Sub

        ' Unsaved rows show "未" in red, which sets them apart from the receipt numbers of saved
        ' rows.
        If e.ColumnIndex = 0 Then
            '入庫登録の判別
            If e.Value.ToString = "未" Then
                e.CellStyle.ForeColor = Color.Red
            Else
                e.CellStyle.ForeColor = Color.Black
            End If
        End If

        If e.ColumnIndex = 3 Then
            '使用期限の判別
            If Not String.IsNullOrWhiteSpace(e.Value.ToString) Then
                ' Expects an eight-character yyyyMMdd value. Inserting at 6 and then at 4 gives
                ' yyyy/MM/dd, which Convert.ToDateTime then parses.
                e.Value = e.Value.ToString.Insert(6, "/").Insert(4, "/")

                ' Expiries before today turn red; an expiry of today gives 0 days and stays black.
                If DateDiff(DateInterval.Day, Today, Convert.ToDateTime(e.Value)) < 0 Then
                    e.CellStyle.ForeColor = Color.Red
                Else
                    e.CellStyle.ForeColor = Color.Black
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Saves the whole grid in one pass under one set of initials. New "未" rows are inserted, saved
    ''' rows get their comment updated if it changed, each success is logged, and labels are printed
    ''' when a label printer is set. Afterwards the grid is reloaded with CbNyuKo checked.
    ''' </summary>
    Private Sub BtReagentAdd_Click(sender As Object, e As EventArgs) Handles BtReagentAdd.Click
        If DataGridView1.Rows.Count = 0 Then Exit Sub

        Dim RagFc As Cl_RgNyuKo = New Cl_RgNyuKo
        Dim iSts As Integer = 0

        Dim RStr As String = String.Empty
        '担当者処理
        Dim moji As String = FcTantoInput()
        ' Blank initials stop the whole save before any row is written.
        If String.IsNullOrWhiteSpace(moji) Then
            Exit Sub
        End If

        For i = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(i).Cells(0).Value.ToString = "未" Then

                ' fStrCut cuts the comment to 40 Shift_JIS bytes and the following Trim removes
                ' the padding it may add. The log entry below still records the uncut comment.
                iSts = RagFc.RgReagentAdd(
                            Convert.ToString(Format(DateTimePicker1.Value, "yyyyMMdd")),
                            DataGridView1.Rows(i).Cells("管理ID").Value.ToString,
                            CShort(DataGridView1.Rows(i).Cells("Seq").Value),
                            DataGridView1.Rows(i).Cells("使用期限").Value.ToString,
                            DataGridView1.Rows(i).Cells("LotNo").Value.ToString,
                            fStrCut(DataGridView1.Rows(i).Cells("コメント").Value.ToString, 40).Trim, moji)

                ' A result of 1 or more is taken as the receipt number within the day. A result of
                ' 0 shows a warning, and negative values are neither logged nor reported.
                If iSts >= 1 Then
                    RStr = "RgDaReagent- Ymd:" & Convert.ToString(Format(DateTimePicker1.Value, "yyyyMMdd")) & "  No:" & iSts.ToString

                    RStr &= " |" & DataGridView1.Rows(i).Cells("管理ID").Value.ToString & "~" & DataGridView1.Rows(i).Cells("Seq").Value.ToString
                    RStr &= "~" & DataGridView1.Rows(i).Cells("使用期限").Value.ToString & "~" & DataGridView1.Rows(i).Cells("LotNo").Value.ToString
                    RStr &= "~" & DataGridView1.Rows(i).Cells("コメント").Value.ToString & "~" & moji

                    'DaLog書き込み
                    Dim DaLogFc As Cl_RgDalog = New Cl_RgDalog
                    Dim blnLog As Boolean = DaLogFc.DaLogAdd(TableName, "001", RStr)

                    'プリンター処理
                    If Not String.IsNullOrWhiteSpace(My.Settings.LabelPrinter) Then
                        '設定プリンター処理
                        Dim CtlNoSerch As String = Convert.ToString(Format(DateTimePicker1.Value, "yyyyMMdd")) & DataGridView1.Rows(i).Cells("管理ID").Value.ToString & iSts.ToString.PadLeft(2, "0"c)

                        ' The control number is the picker date, the reagent ID and the receipt
                        ' number padded to two digits, for example "yyyyMMdd" + "123456" + "03".
                        ' The label data is read back from the database, not from the grid.
                        Dim dtLabel As DataTable = RagFc.RgReagentSel(CtlNoSerch)

                        If dtLabel.Rows.Count > 0 Then

                            ' ラベル枚数 from the saved row sets how many labels print; a count of 0
                            ' prints none and writes no label log.
                            Dim LabelCnt As Integer = CInt(dtLabel.Rows(0).Item("ラベル枚数"))

                            If LabelCnt > 0 Then
                                Dim FcBarCod As Cl_BarCod = New Cl_BarCod()

                                ' Each label gets 管理番号 plus a two-digit sequence starting at "01",
                                ' and the last argument is 1 only on the final label. With 3
                                ' labels, the suffixes are 01, 02, 03 and the flags are 0, 0, 1.
                                For cnt = 0 To LabelCnt - 1
                                    '最終番号の設定
                                    FcBarCod.SubLablPrint(
                                        dtLabel.Rows(0).Item("試薬名称").ToString,
                                        dtLabel.Rows(0).Item("管理番号").ToString.Trim & (cnt + 1).ToString.PadLeft(2, "0"c),
                                        dtLabel.Rows(0).Item("入庫日").ToString,
                                        dtLabel.Rows(0).Item("使用期限").ToString,
                                            dtLabel.Rows(0).Item("LotNo").ToString, CInt(IIf(cnt = LabelCnt - 1, 1, 0)))
                                Next

                                '印刷後に最終番号の設定
                                Dim LabelStr As String = "RgDaReagent- RgCtrlNo:" & CtlNoSerch & "  LablePrint  Cnt:" & LabelCnt.ToString

                                'DaLog書き込み
                                Dim LabelLogFc As Cl_RgDalog = New Cl_RgDalog
                                Dim blnLabelLog As Boolean = LabelLogFc.DaLogAdd(TableName, "201", LabelStr)
                            End If
                        End If
                    End If

                ElseIf iSts = 0 Then
                    MessageBox.Show("試薬データ登録に失敗しました。", "試薬データ登録失敗", MessageBoxButtons.OK, MessageBoxIcon.Warning)

                End If
            Else

                ' Shown for an issued row whose comment differs from the one read.
                If Not String.IsNullOrWhiteSpace(DataGridView1.Rows(i).Cells("出庫日").Value.ToString) Then
                    ' The row is found in RgDaCopy by 管理番号. Both comments are trimmed before
                    ' comparing, and Convert.ToString turns an empty cell into an empty string.
                    Dim rowIss As DataRow() = RgDaCopy.Select("管理番号 = '" & DataGridView1.Rows(i).Cells("管理番号").Value.ToString & "'")
                    If rowIss.Length > 0 AndAlso rowIss(0).Item("コメント").ToString.Trim = Convert.ToString(DataGridView1.Rows(i).Cells("コメント").Value).Trim Then Continue For
                    Dim msg As String = "No: " & DataGridView1.Rows(i).Cells(0).Value.ToString & "　" & DataGridView1.Rows(i).Cells(2).Value.ToString & vbCrLf & "は出庫済みです。" & vbCrLf & "コメントは更新できません。"

                    'ダイヤログ処理
                    Using frmmsg = New MessegeOKDialog("更新処理不可", msg)
                        Dim btn As DialogResult = frmmsg.ShowDialog()
                        If btn = Windows.Forms.DialogResult.OK Then

                        Else

                        End If
                    End Using

                Else
                    ' Rows that are not issued are updated only when their comment differs from
                    ' the snapshot; a row missing from the snapshot is skipped.
                    Dim rowRg As DataRow() = RgDaCopy.Select("管理番号 = '" & DataGridView1.Rows(i).Cells("管理番号").Value.ToString & "'")
                    If rowRg.Length > 0 Then
                        Dim comStr As String = String.Empty
                        ' A cell that is Nothing or holds only whitespace counts as an empty
                        ' comment, so clearing a comment saves an empty string.
                        If Not DataGridView1.Rows(i).Cells("コメント").Value Is Nothing AndAlso Not String.IsNullOrWhiteSpace(DataGridView1.Rows(i).Cells("コメント").Value.ToString) Then
                            comStr = DataGridView1.Rows(i).Cells("コメント").Value.ToString
                        End If
                        If rowRg(0).Item("コメント").ToString <> comStr Then

                            ' RgReagentUpd returns 1 on success, which is logged; a return of 0
                            ' shows a warning.
                            iSts = RagFc.RgReagentUpd(
                                DataGridView1.Rows(i).Cells("管理番号").Value.ToString,
                                comStr,
                                moji)

                            If iSts = 1 Then
                                RStr = "RgDaReagent- RgCtrlNo:" & DataGridView1.Rows(i).Cells("管理番号").Value.ToString
                                RStr &= "|" & comStr & "~" & moji

                                'DaLog書き込み
                                Dim DaLogFc As Cl_RgDalog = New Cl_RgDalog
                                Dim blnLog As Boolean = DaLogFc.DaLogAdd(TableName, "002", RStr)

                            ElseIf iSts = 0 Then
                                MessageBox.Show("試薬データ更新に失敗しました。", "試薬データ更新失敗", MessageBoxButtons.OK, MessageBoxIcon.Warning)

                            End If
                        End If
                    End If
                End If

            End If
        Next

        '入庫済の読込
        CbNyuKo.Checked = True
        ' Setting Checked raises CheckedChanged when the box was unchecked, and that handler
        ' already reloads. The explicit call covers the case where the box was already checked,
        ' and flag 0 matches the checked state.
        Call Me.SubNyoKoRead(0)

        TxRgText.Focus()

    End Sub
    ''' <summary>
    ''' Asks for the operator's initials, which are used by save, cancel and end-of-use. Returns at
    ''' most 10 characters, so "ABCDEFGHIJKL" becomes "ABCDEFGHIJ". A blank or cancelled box returns
    ''' an empty string, and callers treat that as abort.
    ''' </summary>
    Public Function FcTantoInput() As String

        ' Reads ActiveControl, so some control must have focus when this is called.
        Me.ActiveControl.ImeMode = Windows.Forms.ImeMode.Off

        Dim moji As String = InputBox("操作した担当者のイニシャルを入力してください。" & vbCrLf & vbCrLf & "空欄またはキャンセルの場合、処理を中止します。", "操作担当記録")

        If Not String.IsNullOrWhiteSpace(moji) Then
            Return moji.Substring(0, System.Math.Min(10, moji.Length))
        Else
            Return String.Empty
        End If

    End Function
    ''' <summary>
    ''' Opens Dialog_NyuKo for manual entry, prefilled with the 管理ID of the order selected in
    ''' DataGridView2 if one is selected. On OK it adds the rows through SubReagentSet and switches
    ''' back to the first tab.
    ''' </summary>
    Private Sub BtManual_Click(sender As Object, e As EventArgs) Handles BtManual.Click
        '試薬選択ダイヤログ表示


        Dim KeyStr As String = String.Empty
        If Me.DataGridView2.Rows.Count > 0 Then
            If Not Me.DataGridView2.CurrentCell Is Nothing AndAlso
                Me.DataGridView2.CurrentCell.RowIndex >= 0 Then
                ' Cell 2 of DataGridView2 is 管理ID, the third column built in SubOrderRead.
                KeyStr = Me.DataGridView2.Rows(Me.DataGridView2.CurrentCell.RowIndex).Cells(2).Value.ToString
            End If
        End If
        Dim RgSysNo As String = String.Empty
        Dim ExpDate As String = String.Empty
        Dim LotNo As String = String.Empty
        Using frmOrder = New Dialog_NyuKo(KeyStr, "")
            Dim btn As DialogResult = frmOrder.ShowDialog()
            If btn = Windows.Forms.DialogResult.OK Then
                'データクリアされている情報をセット
                RgSysNo = frmOrder.GetRgSysNo
                ExpDate = frmOrder.GetEXP
                LotNo = frmOrder.GetLot
                Call SubReagentSet(RgSysNo, ExpDate, LotNo)
                Me.TabControl1.SelectedIndex = 0

            End If

        End Using

    End Sub

    ''' <summary>
    ''' Builds DataGridView2 from orders dated from two months before the picker date up to that
    ''' date. A typed DataTable is filled from the order rows and bound to the grid. The grid's
    ''' columns come from this binding, so SubDGV2Setup must run after it.
    ''' </summary>
    Private Sub SubOrderRead()

        Dim Dtm As String = Convert.ToString(Format(DateTimePicker1.Value, "yyyyMMdd"))

        ' DateAdd by months clamps to the last day of a shorter month, so a picker date on the
        ' 31st starts two months earlier on that month's last day.
        Dim StDt As String = Convert.ToString(Format(DateAdd(DateInterval.Month, -2, DateTimePicker1.Value), "yyyyMMdd"))
        Dim RgChuFc As Cl_RgChuMon = New Cl_RgChuMon
        Dim dtOrder As DataTable = RgChuFc.RgOrderRead(StDt, Dtm, 0, 0, 0, 4)

        Me.DataGridView2.Columns.Clear()

        Dim dt As New DataTable
        Dim column As DataColumn
        Dim dr As DataRow

        '表示用データテーブル作成
        column = New DataColumn("注文日", GetType(String))
        dt.Columns.Add(column)
        column = New DataColumn("No", GetType(Integer))
        dt.Columns.Add(column)
        column = New DataColumn("管理ID", GetType(String))
        dt.Columns.Add(column)
        column = New DataColumn("試薬名称", GetType(String))
        dt.Columns.Add(column)
        column = New DataColumn("業者", GetType(String))
        dt.Columns.Add(column)
        column = New DataColumn("分類", GetType(String))
        dt.Columns.Add(column)
        column = New DataColumn("使用機器", GetType(String))
        dt.Columns.Add(column)
        column = New DataColumn("発注数", GetType(Integer))
        dt.Columns.Add(column)
        column = New DataColumn("発注日", GetType(String))
        dt.Columns.Add(column)
        column = New DataColumn("コメント", GetType(String))
        dt.Columns.Add(column)
        column = New DataColumn("商品コード", GetType(String))
        dt.Columns.Add(column)
        column = New DataColumn("Seq", GetType(Integer))
        dt.Columns.Add(column)
        column = New DataColumn("試薬略称", GetType(String))
        dt.Columns.Add(column)
        column = New DataColumn("メーカー名", GetType(String))
        dt.Columns.Add(column)
        column = New DataColumn("品番", GetType(String))
        dt.Columns.Add(column)
        column = New DataColumn("規格容量", GetType(String))
        dt.Columns.Add(column)

        For i = 0 To dtOrder.Rows.Count - 1
            dr = dt.NewRow
            ' 注文日 arrives as yyyyMMdd and is shown as yyyy/MM/dd.
            dr("注文日") = dtOrder.Rows(i).Item("注文日").ToString.Trim.Insert(6, "/").Insert(4, "/")
            dr("No") = CInt(dtOrder.Rows(i).Item("No"))
            dr("管理ID") = dtOrder.Rows(i).Item("管理ID").ToString.Trim
            dr("試薬名称") = dtOrder.Rows(i).Item("試薬名称").ToString.Trim
            dr("業者") = dtOrder.Rows(i).Item("業者").ToString.Trim
            dr("分類") = dtOrder.Rows(i).Item("分類").ToString.Trim
            dr("使用機器") = dtOrder.Rows(i).Item("使用機器").ToString.Trim
            ' 発注数 is the same 注文数 plus 修正数 total that SubReagentSet tests; 発注日 comes from Rsv1.
            dr("発注数") = CInt(dtOrder.Rows(i).Item("注文数")) + CInt(dtOrder.Rows(i).Item("修正数"))
            dr("発注日") = dtOrder.Rows(i).Item("Rsv1").ToString.Trim
            dr("コメント") = dtOrder.Rows(i).Item("コメント").ToString.Trim
            dr("商品コード") = dtOrder.Rows(i).Item("商品コード").ToString.Trim
            dr("Seq") = CInt(dtOrder.Rows(i).Item("Seq"))
            dr("試薬略称") = dtOrder.Rows(i).Item("試薬略称").ToString.Trim
            dr("メーカー名") = dtOrder.Rows(i).Item("メーカー名").ToString.Trim
            dr("品番") = dtOrder.Rows(i).Item("品番").ToString.Trim
            dr("規格容量") = dtOrder.Rows(i).Item("規格容量").ToString.Trim
            dt.Rows.Add(dr)
        Next
        Me.DataGridView2.DataSource = dt

        Call SubDGV2Setup()

        DataGridView2.CurrentCell = Nothing
        DataGridView2.ClearSelection()

    End Sub
    ''' <summary>
    ''' Styles the bound columns of DataGridView2, making each one read-only and unsortable.
    ''' Freezing index 2 pins 注文日, No and 管理ID when the grid scrolls sideways. The hidden columns
    ''' keep master values such as 商品コード.
    ''' </summary>
    Private Sub SubDGV2Setup()
        For Each gCol As DataGridViewColumn In Me.DataGridView2.Columns
            gCol.SortMode = DataGridViewColumnSortMode.NotSortable
            gCol.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            gCol.Width = 100
            gCol.ReadOnly = True
        Next
        '試薬名称固定
        Me.DataGridView2.Columns(2).Frozen = True

        Me.DataGridView2.Columns("商品コード").Visible = False
        Me.DataGridView2.Columns("Seq").Visible = False
        Me.DataGridView2.Columns("使用機器").Visible = False
        Me.DataGridView2.Columns("試薬略称").Visible = False
        Me.DataGridView2.Columns("メーカー名").Visible = False
        Me.DataGridView2.Columns("品番").Visible = False
        Me.DataGridView2.Columns("規格容量").Visible = False

        Me.DataGridView2.Columns("No").Width = 50
        Me.DataGridView2.Columns("管理ID").Width = 80
        Me.DataGridView2.Columns("試薬名称").Width = 300
        Me.DataGridView2.Columns("発注数").Width = 70
        Me.DataGridView2.Columns("コメント").Width = 300
        Me.DataGridView2.Columns("業者").DefaultCellStyle.Font = New Font(Me.DataGridView2.DefaultCellStyle.Font.FontFamily, 10, FontStyle.Regular)
        Me.DataGridView2.Columns("分類").DefaultCellStyle.Font = New Font(Me.DataGridView2.DefaultCellStyle.Font.FontFamily, 10, FontStyle.Regular)
        Me.DataGridView2.Columns("No").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DataGridView2.Columns("発注数").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DataGridView2.ColumnHeadersDefaultCellStyle.Font = New Font(Me.DataGridView2.DefaultCellStyle.Font.FontFamily, 10, FontStyle.Regular)
        Me.DataGridView2.DefaultCellStyle.ForeColor = Color.Black
    End Sub
    ''' <summary>
    ''' Fits Mystring to nLen bytes in Shift_JIS, where full-width characters take two bytes.
    ''' Shorter text is padded with spaces and longer text is cut at the byte limit. Empty input, or
    ''' nLen below 1, returns the input unchanged.
    ''' </summary>
    Private Function fStrCut(Mystring As String, nLen As Integer) As String
        Dim g_EncJs As Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")

        Dim iLen As Integer = g_EncJs.GetByteCount(Mystring)

        '曖昧文字の差分補正
        If nLen < 1 Or Mystring.Length < 1 Then Return Mystring

        ' Padding counts bytes. "AB" plus one full-width character is 3 characters and 4 bytes, so
        ' with nLen 40 it is padded to 40 - (4 - 3) = 39 characters, which is 40 bytes.
        If iLen <= nLen Then
            '差し込む前
            Return Mystring.PadRight(nLen - (iLen - Mystring.Length), " "c)

        Else
            '抜き出し
            Dim bt() As Byte = g_EncJs.GetBytes(Mystring)
            ' Decodes only the first nLen bytes, and that cut can split a two-byte character at
            ' the end.
            Dim myStr As String = g_EncJs.GetString(bt, 0, nLen)
            ' When the cut text ends in a null character or "・", it is decoded again from nLen - 1
            ' bytes and one space is appended.
            If myStr.EndsWith(vbNullChar) Or myStr.EndsWith("・") Then
                myStr = g_EncJs.GetString(bt, 0, nLen - 1) & " "
            End If

            Return myStr
        End If

    End Function

    ''' <summary>
    ''' Clears any selection in DataGridView2 when the tab changes and returns focus to TxRgText for
    ''' the next scan.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        If FormShow = 0 Then Exit Sub

        DataGridView2.CurrentCell = Nothing
        DataGridView2.ClearSelection()

        TxRgText.Focus()
    End Sub

    ''' <summary>
    ''' Reloads DataGridView1 with 0 when checked and -1 when unchecked, the same mapping the date
    ''' handler uses; unsaved "未" rows are lost in the reload.
    ''' </summary>
    Private Sub CbNyuKo_CheckedChanged(sender As Object, e As EventArgs) Handles CbNyuKo.CheckedChanged

        If FormShow = 0 Then Exit Sub

        '入庫済みの読込
        Dim InJterm As Integer = IIf(CbNyuKo.Checked = True, 0, -1)
        Call SubNyoKoRead(InJterm)

        TxRgText.Focus()

    End Sub

    ''' <summary>
    ''' Only shows a message. F10 reaches it only when a label printer is set, and labels are
    ''' printed during BtReagentAdd_Click instead.
    ''' </summary>
    Private Sub BtLabel_Click(sender As Object, e As EventArgs) Handles BtLabel.Click

        MessageBox.Show("ラベル印刷は扱えません。", "機能制限")

    End Sub


End Class

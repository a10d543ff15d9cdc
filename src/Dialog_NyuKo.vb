' A modal dialog for choosing a reagent master record and entering its lot number and expiry date.
' On load it fills dealer, group and device lookup tables and turns them into three filter combo
' boxes. It also reads a separate reagent master table, which is used to copy the name, item
' number and standard volume into display boxes. Changing a combo or the name search text reloads
' the grid through FcDataload2, but only after Shown has set FormShow. The caller reads the
' results through GetRgSysNo, GetEXP and GetLot after OK, and OK requires a lot number and an
' expiry date that is not in the past.
Imports rcomC
Imports rcomC.TextProc

Public Class Dialog_NyuKo

    '試薬管理マスター・試薬を使用するデータテーブル
    Private RgMsDt As New DataTable

    '初期呼出時選択項目セット用の作業項目
    Private RgSysNoWk As String = String.Empty
    ''' <summary>
    ''' Both stay empty unless the constructor received non-blank values, and Load acts on each only
    ''' when it is non-blank.
    ''' </summary>
    Private LotNoWk As String = String.Empty

    'フォームがShownを完了したかの確認用
    Private FormShow As Integer = 0

    ''' <summary>
    ''' 初期呼び出し時の項目を取得します。
    ''' </summary>
    ''' <param name="RqRgSysNo"></param>
    ''' <param name="RqLotNo"></param>
    ''' <remarks></remarks>
    Public Sub New(Optional ByVal RqRgSysNo As String = "", Optional ByVal RqLotNo As String = "")
        InitializeComponent()
        ' Whitespace-only arguments count as absent, so the work value stays empty.
        If Not String.IsNullOrWhiteSpace(RqRgSysNo) Then RgSysNoWk = RqRgSysNo.Trim
        If Not String.IsNullOrWhiteSpace(RqLotNo) Then LotNoWk = RqLotNo.Trim
    End Sub

    ''' <summary>フォーム初期表示</summary>
    Private Sub Dialog_NyuKo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.RgMsDeviceTableAdapter.Fill(Me.RgCtrlDBDataSet.RgMsDevice)
        Me.RgMsGroupTableAdapter.FillByGrpNo(Me.RgCtrlDBDataSet.RgMsGroup)
        Me.RgMsMakerTableAdapter.FillByMakerNo(Me.RgCtrlDBDataSet.RgMsMaker)
        Me.RgMsDealerTableAdapter.Fill(Me.RgCtrlDBDataSet.RgMsDealer)

        ' Must be read before SubRgSysSet runs at the end of Load, because that lookup depends on
        ' RgMsDt.
        Dim MyClRgMs As New Cl_RgMs
        Me.RgMsDt = MyClRgMs.RgMsMaterRead

        'コンボボックスデータセット（業者）
        Dim i, j, k As Integer

        '全業者
        For i = 0 To Me.RgCtrlDBDataSet.RgMsDealer.Rows.Count - 1
            Me.ComboBox1.Items.Add(New Cl_ComboItem(Convert.ToString(Me.RgCtrlDBDataSet.RgMsDealer.Rows(i).Item(1)), _
                                                   Convert.ToInt32(Me.RgCtrlDBDataSet.RgMsDealer.Rows(i).Item(0))))
        Next
        ' Setting the index raises SelectedIndexChanged, but FormShow is still 0, so no reload
        ' happens here; this line assumes the dealer table has at least one row.
        Me.ComboBox1.SelectedIndex = 0


        'コンボボックスデータセット（分類）
        For j = 0 To Me.RgCtrlDBDataSet.RgMsGroup.Rows.Count - 1
            ' Group text comes from column 2, unlike the dealer and device combos, which use
            ' column 1.
            Me.ComboBox2.Items.Add(New Cl_ComboItem(Convert.ToString(Me.RgCtrlDBDataSet.RgMsGroup.Rows(j).Item(2)), _
                                                   Convert.ToInt32(Me.RgCtrlDBDataSet.RgMsGroup.Rows(j).Item(0))))
        Next
        Me.ComboBox2.SelectedIndex = 0

        'コンボボックスデータセット（機器）
        For k = 0 To Me.RgCtrlDBDataSet.RgMsDevice.Rows.Count - 1
            Me.ComboBox3.Items.Add(New Cl_ComboItem(Convert.ToString(Me.RgCtrlDBDataSet.RgMsDevice.Rows(k).Item(1)), _
                                                   Convert.ToInt32(Me.RgCtrlDBDataSet.RgMsDevice.Rows(k).Item(0))))
        Next
        Me.ComboBox3.SelectedIndex = 0


        'Gridカラム
        RgMsMasterDataGridView.ColumnHeadersDefaultCellStyle.Font = New Font(RgMsMasterDataGridView.DefaultCellStyle.Font.FontFamily, 10, FontStyle.Regular)
        RgMsMasterDataGridView.DefaultCellStyle.ForeColor = Color.Black


        '初期表示時の選択項目がある場合

        If Not String.IsNullOrWhiteSpace(Me.RgSysNoWk) Then

            ' Loads the grid with the first item of each combo as the filter, because the combos
            ' were just reset to index 0.
            FcDataload2()

            'Gridの抽出条件を変更
            Me.RgMsMasterBindingSource.Filter = "RgSysNo = '" & RgSysNoWk.Replace("'", "''") & "'"

            '試薬管理IDをセット
            SubRgSysSet(RgSysNoWk)
        End If

        ' The lot number is prefilled independently of whether a reagent number was given.
        If Not String.IsNullOrWhiteSpace(Me.LotNoWk) Then
            Me.TxLotNo.Text = LotNoWk.Trim
        End If

    End Sub

    ''' <summary>Shownイベント</summary>
    Private Sub Dialog_NyuKo_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Me.FormShow = 1
    End Sub

    '************************************************
    '　　自動データセット　返却用関数群
    '************************************************
    Public Function GetRgSysNo() As String
        Return Me.TxRgSysNo.Text.Trim
    End Function
    Public Function GetEXP() As String
        ' Returns an eight-digit year-month-day string from the picker value.
        Return Format(Me.ExpDate.Value, "yyyyMMdd")
    End Function
    Public Function GetLot() As String
        Return Me.TxLotNo.Text.Trim

    End Function

    'DialogResult.OK　(試薬選択ボタンクリック)
    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click

        'LotNo未入力の場合 

        If String.IsNullOrWhiteSpace(Me.TxLotNo.Text) Then
            Dim MessegeStr1 As String = "LotNo を入力してください。"
            Using MesgForm As New MessegeOKDialog("試薬選択処理", MessegeStr1)
                MesgForm.ShowDialog()
            End Using
            Exit Sub
        End If

        '使用期限が過去となっている場合
        If DateDiff("D", Me.ExpDate.Value, DateAndTime.Today) > 0 Then
            Dim MessegeStr1 As String = "使用期限が過去となっています。"
            Using MesgForm As New MessegeOKDialog("試薬選択処理", MessegeStr1)
                MesgForm.ShowDialog()
            End Using
            Exit Sub
        End If


        ' Setting DialogResult on a modal dialog ends ShowDialog, after which the caller reads the
        ' Get functions.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    '　DialogResult.Cancelイベント
    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click

        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub


    ''' <summary>
    ''' Enter moves focus forward (Shift+Enter backward) only when the IME is off or uncontrolled,
    ''' so Enter used for IME conversion is not taken as navigation; Down moves forward and Up moves
    ''' backward, with Shift reversing each.
    ''' </summary>
    Private Sub Dialog_NyuKo_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            Case Keys.Enter
                Try
                    ' Any exception here, for example when there is no active control, is silently
                    ' ignored.
                    If Me.ActiveControl.ImeMode = ImeMode.Off Or _
                       Me.ActiveControl.ImeMode = ImeMode.NoControl Then
                        ProcessTabKey(Not e.Shift)
                    End If
                Catch ex As Exception

                End Try

            Case Keys.Down
                ProcessTabKey(Not e.Shift)

            Case Keys.Up
                ProcessTabKey(e.Shift)

            ' Delete and End both clear the whole text of an editable text box rather than acting
            ' at the caret.
            Case Keys.Delete
                If TypeOf (Me.ActiveControl) Is TextBox Then
                    If CType(Me.ActiveControl, TextBox).ReadOnly = False Then
                        Me.ActiveControl.Text = String.Empty
                    End If
                End If
            Case Keys.End
                'テキストボックスであれば、文字削除
                If TypeOf (Me.ActiveControl) Is TextBox Then
                    If CType(Me.ActiveControl, TextBox).ReadOnly = False Then
                        Me.ActiveControl.Text = String.Empty
                    End If

                End If
        End Select
        ' Marked handled for every key, including keys with no case above.
        e.Handled = True
    End Sub

    '試薬マスターデータ検索
    Public Function FcDataload2() As Integer
        Dim retBln As Integer
        Dim intDealer As Integer = 0
        Dim intGroup As Integer = 0
        Dim intDevice As Integer = 0

        'コンボボックス項目（業者、分類、機器）
        Dim ListSelect1 As Cl_ComboItem = CType(Me.ComboBox1.SelectedItem, Cl_ComboItem)
        Dim ListSelect2 As Cl_ComboItem = CType(Me.ComboBox2.SelectedItem, Cl_ComboItem)
        Dim ListSelect3 As Cl_ComboItem = CType(Me.ComboBox3.SelectedItem, Cl_ComboItem)

        '選択コンボボックス項目セット（業者、分類、機器）
        intDealer = ListSelect1.ItemCode
        intGroup = ListSelect2.ItemCode
        intDevice = ListSelect3.ItemCode

        Try

            Me.RgMsMasterTableAdapter.FillBySelectSeq(Me.RgCtrlDBDataSet.RgMsMaster, _
                                                       intDealer, _
                                                       intGroup, _
                                                       intDevice)
            retBln = 1

        Catch ex As Exception
            Dim cllog As New Cl_EventLog
            Dim blget As Boolean = cllog.EventLogWrite("試薬管理マスターの読み込みに失敗しました。", 1)
            MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
            retBln = 0
        End Try

        Return retBln

    End Function

    '業者・分類・機器検索コンボボックス選択時
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged, _
                                                                                         ComboBox2.SelectedIndexChanged, _
                                                                                         ComboBox3.SelectedIndexChanged

        'フォームのロード時はComboBoxが操作された後に初期化されるため、初期処理を通す為追加
        If Me.FormShow = 0 Then
            Exit Sub
        End If
        '抽出条件を削除
        Me.RgMsMasterBindingSource.RemoveFilter()

        FcDataload2()

        'データグリッドビューのセルのフォーカス解除
        Me.RgMsMasterDataGridView.CurrentCell = Nothing

        Me.RgMsMasterDataGridView.ClearSelection()

    End Sub


    '名称検索条件をセット
    Private Sub TxRgNameSearch_TextChanged(sender As Object, e As EventArgs) Handles TxRgNameSearch.TextChanged
        'フォームのロード時はComboBoxが操作された後に初期化されるため、初期処理を通す為追加
        If Me.FormShow = 0 Then
            Exit Sub
        End If

        '抽出条件を削除
        Me.RgMsMasterBindingSource.RemoveFilter()

        ' Reloads the grid by the combo conditions first, so the name filter below applies on top
        ' of them.
        FcDataload2()

        If String.IsNullOrWhiteSpace(Me.TxRgNameSearch.Text) Then
            Me.RgMsMasterBindingSource.RemoveFilter()
        Else
            ' Matches the name anywhere in RgName; for example, entering A*B produces RgName like
            ' '%A[*]B%'.
            Me.RgMsMasterBindingSource.Filter = "RgName like '%" & EscapeLikeValue(Me.TxRgNameSearch.Text.Trim) & "%'"
        End If

        'データグリッドビューのセルのフォーカス解除
        Me.RgMsMasterDataGridView.CurrentCell = Nothing

        Me.RgMsMasterDataGridView.ClearSelection()
    End Sub

    'LIKE条件用に特殊文字をエスケープ
    Private Function EscapeLikeValue(ByVal value As String) As String
        ' Wraps each wildcard or bracket character in brackets so the DataView LIKE treats it
        ' literally, and doubles single quotes to keep the string literal closed.
        Dim sb As New System.Text.StringBuilder
        For Each ch As Char In value
            Select Case ch
                Case "*"c, "%"c, "["c, "]"c
                    sb.Append("[").Append(ch).Append("]")
                Case "'"c
                    sb.Append("''")
                Case Else
                    sb.Append(ch)
            End Select
        Next
        Return sb.ToString
    End Function

    '表示用項目にセット
    ''' <summary>
    ''' データグリッドビューの選択行からTextBoxへデータセット
    ''' </summary>
    ''' <param name="RgSysNo"></param>
    ''' <remarks></remarks>
    Private Sub SubRgSysSet(ByVal RgSysNo As String)

        If String.IsNullOrWhiteSpace(RgSysNo) Then Exit Sub

        ' Only the first matching row is used; if nothing matches, the text boxes keep their
        ' previous values.
        Dim dr() As DataRow = Me.RgMsDt.Select("試薬管理ID = '" & RgSysNo.Replace("'", "''") & "'")

        If dr.Length > 0 Then

            Me.TxRgSysNo.Text = RgSysNo
            Me.TxRgName.Text = dr(0).Item("試薬名称").ToString.Trim
            Me.TxItemNo.Text = dr(0).Item("品番").ToString.Trim
            Me.TxStdVol.Text = dr(0).Item("規格容量").ToString.Trim
        End If
    End Sub

    '数字とアルファベット以外の入力を無効
    Private Sub TxLotNo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxLotNo.KeyPress
        ' And binds tighter than Or, so each range check stays paired; only ASCII letters, digits
        ' and Backspace are accepted, and everything else is discarded.
        If e.KeyChar >= "0" And e.KeyChar <= "9" Or
            e.KeyChar = vbBack Or
            e.KeyChar >= "A" And e.KeyChar <= "Z" Or
            e.KeyChar >= "a" And e.KeyChar <= "z" Then
        Else
            e.Handled = True
        End If

    End Sub

    '**********************************************************
    '　　Gridカーソル処理
    '**********************************************************
    Private Sub RgMsMasterDataGridView_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles RgMsMasterDataGridView.CellClick
        ' A header click gives a row index of -1 and is ignored.
        If e.RowIndex < 0 Then Exit Sub

        'グリッドの現在行のオブジェクトを獲得
        Dim MyRow As DataGridViewRow = RgMsMasterDataGridView.CurrentRow

        If MyRow Is Nothing Then Exit Sub

        ' The first grid column is taken as the reagent system number and is used as the lookup
        ' key into RgMsDt.
        SubRgSysSet(MyRow.Cells(0).Value.ToString)

    End Sub

End Class

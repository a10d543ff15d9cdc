' Sets up a master-data maintenance form and loads everything it needs before the user sees it.
' The constructor makes two byte-valued combo bindings display as text. Load fills the lookup
' tables through their table adapters and runs FcDataload. It then freezes the grid's third column
' and disables delete when the binding source is empty. It shows the first record and fills three
' combo boxes with display text and integer keys from the dealer, group and device tables. Shown
' marks the form as displayed and hides the reagent-code controls when that database is off, and
' closing hands TableName to SubMasterCopy.
Partial Public Class FmRgMsMaster
    Inherits System.Windows.Forms.Form

    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        ' The codes are text in RgMsSysCod and Mono's combo finds a value only of the same type, so the
        ' byte BarCodTyp and ExpTyp are shown as text; otherwise F12 would write the blank combo back.
        AddHandler BarCodTypComboBox.DataBindings("SelectedValue").Format, Sub(o, ev) ev.Value = ev.Value.ToString()
        AddHandler ExpTypComboBox.DataBindings("SelectedValue").Format, Sub(o, ev) ev.Value = ev.Value.ToString()
    End Sub

    Property FormShow As Integer = 0
    Private Sub FmRgMsMaster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.RgMsDeviceTableAdapter.Fill(Me.RgCtrlDBDataSet.RgMsDevice)
        Me.RgMsGroupTableAdapter.FillByGrpNo(Me.RgCtrlDBDataSet.RgMsGroup)
        Me.RgMsMakerTableAdapter.FillByMakerNo(Me.RgCtrlDBDataSet.RgMsMaker)
        Me.RgMsDealerTableAdapter.Fill(Me.RgCtrlDBDataSet.RgMsDealer)
        ' One table is filled twice with different category keys into separate datasets, so the
        ' two code lists stay independent.
        Me.RgMsSysCodTableAdapter.FillBySysShuCod(Me.RgCtrlDBDataSet.RgMsSysCod, "BC")
        Me.RgMsSysCodTableAdapter1.FillBySysShuCod(Me.RgCtrlDBDataSet1.RgMsSysCod, "EX")

        'コードテーブルの読み込み
        FcDataload()

        '項目名リストボックスの設定
        RgMsMasterDataGridView.Columns(2).Frozen = True

        'レコードが１もない場合
        If RgMsMasterBindingSource.Count = 0 Then
            BtDelete.Enabled = False
        End If
        If Me.RgCtrlDBDataSet.RgMsMaster.Rows.Count > 0 Then
            ' Index 0 is the first row, so this runs only when at least one exists.
            SubRgInfDsp(0)
        End If

        'ディーラーコード　コンボボックス セット:GETMS用
        For i As Integer = 0 To Me.RgCtrlDBDataSet.RgMsDealer.Rows.Count - 1
            ' Column 1 becomes the shown text and column 0 the integer key.
            ComboBox1.Items.Add(New Cl_ComboItem(System.Convert.ToString(Me.RgCtrlDBDataSet.RgMsDealer.Rows(i).Item(1)), System.Convert.ToInt32(Me.RgCtrlDBDataSet.RgMsDealer.Rows(i).Item(0))))
        Next
        ' Setting index 0 requires the dealer table to hold at least one row.
        ComboBox1.SelectedIndex = 0
        'グループコード　コンボボックス セット:GETMS用
        For i As Integer = 0 To Me.RgCtrlDBDataSet.RgMsGroup.Rows.Count - 1
            ComboBox2.Items.Add(New Cl_ComboItem(System.Convert.ToString(Me.RgCtrlDBDataSet.RgMsGroup.Rows(i).Item(2)), System.Convert.ToInt32(Me.RgCtrlDBDataSet.RgMsGroup.Rows(i).Item(0))))
        Next
        ComboBox2.SelectedIndex = 0
        'デバイスコード　コンボボックス セット:GETMS用
        For i As Integer = 0 To Me.RgCtrlDBDataSet.RgMsDevice.Rows.Count - 1
            ComboBox3.Items.Add(New Cl_ComboItem(System.Convert.ToString(Me.RgCtrlDBDataSet.RgMsDevice.Rows(i).Item(1)), System.Convert.ToInt32(Me.RgCtrlDBDataSet.RgMsDevice.Rows(i).Item(0))))
        Next
        ComboBox3.SelectedIndex = 0

        '試薬コードの読み込み
        If (Not String.IsNullOrWhiteSpace(My.Settings.KenNetVConnectionString)) AndAlso (My.Settings.KenNetDB_Use = True) Then
            Try

                ' Any failure is swallowed, so the form still opens without reagent codes.
                Me.MsKenKouTableAdapter.FillByKouCod(Me.KenNetVDataSet.MsKenKou)

            Catch ex As Exception
            End Try
        End If

    End Sub
    Private Sub FmRgMsMaster_Shown(sender As System.Object, e As System.EventArgs) Handles MyBase.Shown
        ' FormShow stays 0 through Load and becomes 1 only once the form is displayed.
        FormShow = 1
        If My.Settings.KenNetDB_Use = False Then
            KouCodTextBox.Visible = False
            MsKenKouDataGridView.Visible = False
            Label4.Visible = False
        End If
    End Sub

    Private Sub FmRgMsMaster_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Call SubMasterCopy(TableName)
    End Sub

End Class

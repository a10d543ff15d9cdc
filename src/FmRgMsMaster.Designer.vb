Partial Class FmRgMsMaster
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FmRgMsMaster))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BtModRi = New System.Windows.Forms.Button()
        Me.BtAdd = New System.Windows.Forms.Button()
        Me.BtDelete = New System.Windows.Forms.Button()
        Me.BtSave = New System.Windows.Forms.Button()
        Me.BtLst = New System.Windows.Forms.Button()
        Me.LbShoMsg = New System.Windows.Forms.Label()
        Me.LbChuMsg = New System.Windows.Forms.Label()
        Me.RgCtrlDBDataSet = New RgCtrl.RgCtrlDBDataSet()
        Me.RgMsMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RgMsMasterTableAdapter = New RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsMasterTableAdapter()
        Me.TableAdapterManager = New RgCtrl.RgCtrlDBDataSetTableAdapters.TableAdapterManager()
        Me.RgDaReagentTableAdapter = New RgCtrl.RgCtrlDBDataSetTableAdapters.RgDaReagentTableAdapter()
        Me.RgMsMasterBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.RgMsMasterDataGridView = New System.Windows.Forms.DataGridView()
        Me.RgSysNoTextBox = New System.Windows.Forms.TextBox()
        Me.SeqTextBox = New System.Windows.Forms.TextBox()
        Me.RgIDTextBox = New System.Windows.Forms.TextBox()
        Me.RgNameTextBox = New System.Windows.Forms.TextBox()
        Me.RgRyaTextBox = New System.Windows.Forms.TextBox()
        Me.DealerNoTextBox = New System.Windows.Forms.TextBox()
        Me.MakerSysNoTextBox = New System.Windows.Forms.TextBox()
        Me.GrpSysNoTextBox = New System.Windows.Forms.TextBox()
        Me.ItemNoTextBox = New System.Windows.Forms.TextBox()
        Me.StdVolTextBox = New System.Windows.Forms.TextBox()
        Me.RgCodTextBox = New System.Windows.Forms.TextBox()
        Me.KouCodTextBox = New System.Windows.Forms.TextBox()
        Me.OrderCntNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.OrderSetNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.BarCodOutNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.StaSetNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.CodStaNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.CodEndNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.ExpStaNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.ExpEndNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.LotStaNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.LotEndNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PriceTextBox = New System.Windows.Forms.TextBox()
        Me.GrpSysNoComboBox = New System.Windows.Forms.ComboBox()
        Me.RgMsGroupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MakerSysNoComboBox = New System.Windows.Forms.ComboBox()
        Me.RgMsMakerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DealerNoComboBox = New System.Windows.Forms.ComboBox()
        Me.RgMsDealerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LbExpFormat = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.BtRgCodSet = New System.Windows.Forms.Button()
        Me.BtTest = New System.Windows.Forms.Button()
        Me.TxLotTest = New System.Windows.Forms.TextBox()
        Me.TxExpTest = New System.Windows.Forms.TextBox()
        Me.TxRgCodTest = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxReadTest = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.BtGS1 = New System.Windows.Forms.Button()
        Me.BtJAN = New System.Windows.Forms.Button()
        Me.ExpTypComboBox = New System.Windows.Forms.ComboBox()
        Me.RgMsSysCodBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.RgCtrlDBDataSet1 = New RgCtrl.RgCtrlDBDataSet1()
        Me.BarCodTypComboBox = New System.Windows.Forms.ComboBox()
        Me.RgMsSysCodBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.MsKenKouDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MsKenKouBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KenNetVDataSet = New RgCtrl.KenNetVDataSet()
        Me.DeviceNoComboBox = New System.Windows.Forms.ComboBox()
        Me.RgMsDeviceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DeviceFlgCheckBox = New System.Windows.Forms.CheckBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.RgMsMasterDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rsv3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RgMsMasterBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxUseCount = New System.Windows.Forms.TextBox()
        Me.Rsv1TextBox = New System.Windows.Forms.TextBox()
        Me.DelFlgTextBox = New System.Windows.Forms.TextBox()
        Me.UpMTextBox = New System.Windows.Forms.TextBox()
        Me.UppDateTextBox = New System.Windows.Forms.TextBox()
        Me.AddMTextBox = New System.Windows.Forms.TextBox()
        Me.Rsv3TextBox = New System.Windows.Forms.TextBox()
        Me.Rsv2TextBox = New System.Windows.Forms.TextBox()
        Me.AddDateTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.BtClear = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.RgMsDealerTableAdapter = New RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsDealerTableAdapter()
        Me.RgMsMakerTableAdapter = New RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsMakerTableAdapter()
        Me.RgMsGroupTableAdapter = New RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsGroupTableAdapter()
        Me.RgMsSysCodTableAdapter = New RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsSysCodTableAdapter()
        Me.RgMsSysCodTableAdapter1 = New RgCtrl.RgCtrlDBDataSet1TableAdapters.RgMsSysCodTableAdapter()
        Me.TableAdapterManager1 = New RgCtrl.RgCtrlDBDataSet1TableAdapters.TableAdapterManager()
        Me.RgMsDeviceTableAdapter = New RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsDeviceTableAdapter()
        Me.MsKenKouTableAdapter = New RgCtrl.KenNetVDataSetTableAdapters.MsKenKouTableAdapter()
        Me.TableAdapterManager2 = New RgCtrl.KenNetVDataSetTableAdapters.TableAdapterManager()
        Me.LbSelectDsp = New System.Windows.Forms.Label()
        Me.LbDelFlg = New System.Windows.Forms.Label()
        Me.RgMsMasterTableAdapter1 = New RgCtrl.RgCtrlDBDataSet1TableAdapters.RgMsMasterTableAdapter()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StdVol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BarCodTyp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RgCod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RgID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Dim RgSysNoLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim SeqLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim RgIDLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim RgNameLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim RgRyaLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim DealerNoLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim MakerSysNoLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim GrpSysNoLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim ItemNoLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim StdVolLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim PriceLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim OrderCntLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim OrderSetLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim BarCodOutLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim BarCodTypLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim StaSetLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim CodStaLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim CodEndLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim ExpStaLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim ExpEndLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim ExpTypLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim LotStaLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim LotEndLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim RgCodLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim DeviceFlgLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim DeviceNoLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim KouCodLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label3 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label1 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label2 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim DelFlgLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim UpMLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim UppDateLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim AddMLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim AddDateLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Rsv3Label As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Rsv2Label As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Rsv1Label As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        CType(Me.RgCtrlDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgMsMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgMsMasterBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RgMsMasterBindingNavigator.SuspendLayout()
        CType(Me.RgMsMasterDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderCntNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderSetNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarCodOutNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaSetNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodStaNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodEndNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpStaNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpEndNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LotStaNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LotEndNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.RgMsGroupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgMsMakerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgMsDealerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.RgMsSysCodBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgCtrlDBDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgMsSysCodBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.MsKenKouDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MsKenKouBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KenNetVDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgMsDeviceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.RgMsMasterDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgMsMasterBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.SuspendLayout()
        '
        'RgSysNoLabel
        '
        RgSysNoLabel.AutoSize = True
        RgSysNoLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        RgSysNoLabel.Location = New System.Drawing.Point(29, 42)
        RgSysNoLabel.Name = "RgSysNoLabel"
        RgSysNoLabel.Size = New System.Drawing.Size(54, 16)
        RgSysNoLabel.TabIndex = 9
        RgSysNoLabel.Text = "管理ID"
        '
        'SeqLabel
        '
        SeqLabel.AutoSize = True
        SeqLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        SeqLabel.Location = New System.Drawing.Point(167, 42)
        SeqLabel.Name = "SeqLabel"
        SeqLabel.Size = New System.Drawing.Size(38, 16)
        SeqLabel.TabIndex = 11
        SeqLabel.Text = "SEQ"
        '
        'RgIDLabel
        '
        RgIDLabel.AutoSize = True
        RgIDLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        RgIDLabel.Location = New System.Drawing.Point(258, 42)
        RgIDLabel.Name = "RgIDLabel"
        RgIDLabel.Size = New System.Drawing.Size(53, 16)
        RgIDLabel.TabIndex = 13
        RgIDLabel.Text = "並び順"
        '
        'RgNameLabel
        '
        RgNameLabel.AutoSize = True
        RgNameLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        RgNameLabel.Location = New System.Drawing.Point(29, 79)
        RgNameLabel.Name = "RgNameLabel"
        RgNameLabel.Size = New System.Drawing.Size(72, 16)
        RgNameLabel.TabIndex = 15
        RgNameLabel.Text = "試薬名称"
        '
        'RgRyaLabel
        '
        RgRyaLabel.AutoSize = True
        RgRyaLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        RgRyaLabel.Location = New System.Drawing.Point(29, 116)
        RgRyaLabel.Name = "RgRyaLabel"
        RgRyaLabel.Size = New System.Drawing.Size(72, 16)
        RgRyaLabel.TabIndex = 17
        RgRyaLabel.Text = "試薬略称"
        '
        'DealerNoLabel
        '
        DealerNoLabel.AutoSize = True
        DealerNoLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DealerNoLabel.Location = New System.Drawing.Point(27, 26)
        DealerNoLabel.Name = "DealerNoLabel"
        DealerNoLabel.Size = New System.Drawing.Size(54, 16)
        DealerNoLabel.TabIndex = 19
        DealerNoLabel.Text = "業者ID"
        '
        'MakerSysNoLabel
        '
        MakerSysNoLabel.AutoSize = True
        MakerSysNoLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        MakerSysNoLabel.Location = New System.Drawing.Point(27, 67)
        MakerSysNoLabel.Name = "MakerSysNoLabel"
        MakerSysNoLabel.Size = New System.Drawing.Size(70, 16)
        MakerSysNoLabel.TabIndex = 21
        MakerSysNoLabel.Text = "メーカーID"
        '
        'GrpSysNoLabel
        '
        GrpSysNoLabel.AutoSize = True
        GrpSysNoLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        GrpSysNoLabel.Location = New System.Drawing.Point(27, 108)
        GrpSysNoLabel.Name = "GrpSysNoLabel"
        GrpSysNoLabel.Size = New System.Drawing.Size(54, 16)
        GrpSysNoLabel.TabIndex = 23
        GrpSysNoLabel.Text = "分類ID"
        '
        'ItemNoLabel
        '
        ItemNoLabel.AutoSize = True
        ItemNoLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        ItemNoLabel.Location = New System.Drawing.Point(27, 149)
        ItemNoLabel.Name = "ItemNoLabel"
        ItemNoLabel.Size = New System.Drawing.Size(40, 16)
        ItemNoLabel.TabIndex = 25
        ItemNoLabel.Text = "品番"
        '
        'StdVolLabel
        '
        StdVolLabel.AutoSize = True
        StdVolLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        StdVolLabel.Location = New System.Drawing.Point(27, 190)
        StdVolLabel.Name = "StdVolLabel"
        StdVolLabel.Size = New System.Drawing.Size(72, 16)
        StdVolLabel.TabIndex = 27
        StdVolLabel.Text = "規格容量"
        '
        'PriceLabel
        '
        PriceLabel.AutoSize = True
        PriceLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        PriceLabel.Location = New System.Drawing.Point(27, 231)
        PriceLabel.Name = "PriceLabel"
        PriceLabel.Size = New System.Drawing.Size(72, 16)
        PriceLabel.TabIndex = 29
        PriceLabel.Text = "納入価格"
        '
        'OrderCntLabel
        '
        OrderCntLabel.AutoSize = True
        OrderCntLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        OrderCntLabel.Location = New System.Drawing.Point(16, 31)
        OrderCntLabel.Name = "OrderCntLabel"
        OrderCntLabel.Size = New System.Drawing.Size(104, 16)
        OrderCntLabel.TabIndex = 31
        OrderCntLabel.Text = "注文単位個数"
        '
        'OrderSetLabel
        '
        OrderSetLabel.AutoSize = True
        OrderSetLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        OrderSetLabel.Location = New System.Drawing.Point(16, 64)
        OrderSetLabel.Name = "OrderSetLabel"
        OrderSetLabel.Size = New System.Drawing.Size(120, 16)
        OrderSetLabel.TabIndex = 33
        OrderSetLabel.Text = "注文目安在庫数"
        '
        'BarCodOutLabel
        '
        BarCodOutLabel.AutoSize = True
        BarCodOutLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        BarCodOutLabel.Location = New System.Drawing.Point(27, 400)
        BarCodOutLabel.Name = "BarCodOutLabel"
        BarCodOutLabel.Size = New System.Drawing.Size(109, 16)
        BarCodOutLabel.TabIndex = 35
        BarCodOutLabel.Text = "ラベル発行枚数"
        '
        'BarCodTypLabel
        '
        BarCodTypLabel.AutoSize = True
        BarCodTypLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        BarCodTypLabel.Location = New System.Drawing.Point(19, 46)
        BarCodTypLabel.Name = "BarCodTypLabel"
        BarCodTypLabel.Size = New System.Drawing.Size(103, 16)
        BarCodTypLabel.TabIndex = 37
        BarCodTypLabel.Text = "バーコード規格"
        '
        'StaSetLabel
        '
        StaSetLabel.AutoSize = True
        StaSetLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        StaSetLabel.Location = New System.Drawing.Point(19, 80)
        StaSetLabel.Name = "StaSetLabel"
        StaSetLabel.Size = New System.Drawing.Size(96, 16)
        StaSetLabel.TabIndex = 39
        StaSetLabel.Text = "先頭1文字目"
        '
        'CodStaLabel
        '
        CodStaLabel.AutoSize = True
        CodStaLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CodStaLabel.Location = New System.Drawing.Point(19, 114)
        CodStaLabel.Name = "CodStaLabel"
        CodStaLabel.Size = New System.Drawing.Size(140, 16)
        CodStaLabel.TabIndex = 41
        CodStaLabel.Text = "商品コード開始位置"
        '
        'CodEndLabel
        '
        CodEndLabel.AutoSize = True
        CodEndLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CodEndLabel.Location = New System.Drawing.Point(19, 148)
        CodEndLabel.Name = "CodEndLabel"
        CodEndLabel.Size = New System.Drawing.Size(140, 16)
        CodEndLabel.TabIndex = 43
        CodEndLabel.Text = "商品コード終了位置"
        '
        'ExpStaLabel
        '
        ExpStaLabel.AutoSize = True
        ExpStaLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        ExpStaLabel.Location = New System.Drawing.Point(19, 182)
        ExpStaLabel.Name = "ExpStaLabel"
        ExpStaLabel.Size = New System.Drawing.Size(136, 16)
        ExpStaLabel.TabIndex = 45
        ExpStaLabel.Text = "使用期限開始位置"
        '
        'ExpEndLabel
        '
        ExpEndLabel.AutoSize = True
        ExpEndLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        ExpEndLabel.Location = New System.Drawing.Point(19, 216)
        ExpEndLabel.Name = "ExpEndLabel"
        ExpEndLabel.Size = New System.Drawing.Size(136, 16)
        ExpEndLabel.TabIndex = 47
        ExpEndLabel.Text = "使用期限終了位置"
        '
        'ExpTypLabel
        '
        ExpTypLabel.AutoSize = True
        ExpTypLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        ExpTypLabel.Location = New System.Drawing.Point(19, 250)
        ExpTypLabel.Name = "ExpTypLabel"
        ExpTypLabel.Size = New System.Drawing.Size(104, 16)
        ExpTypLabel.TabIndex = 49
        ExpTypLabel.Text = "使用期限書式"
        '
        'LotStaLabel
        '
        LotStaLabel.AutoSize = True
        LotStaLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        LotStaLabel.Location = New System.Drawing.Point(19, 284)
        LotStaLabel.Name = "LotStaLabel"
        LotStaLabel.Size = New System.Drawing.Size(95, 16)
        LotStaLabel.TabIndex = 51
        LotStaLabel.Text = "Lot開始位置"
        '
        'LotEndLabel
        '
        LotEndLabel.AutoSize = True
        LotEndLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        LotEndLabel.Location = New System.Drawing.Point(19, 318)
        LotEndLabel.Name = "LotEndLabel"
        LotEndLabel.Size = New System.Drawing.Size(95, 16)
        LotEndLabel.TabIndex = 53
        LotEndLabel.Text = "Lot終了位置"
        '
        'RgCodLabel
        '
        RgCodLabel.AutoSize = True
        RgCodLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        RgCodLabel.Location = New System.Drawing.Point(19, 352)
        RgCodLabel.Name = "RgCodLabel"
        RgCodLabel.Size = New System.Drawing.Size(76, 16)
        RgCodLabel.TabIndex = 55
        RgCodLabel.Text = "商品コード"
        '
        'DeviceFlgLabel
        '
        DeviceFlgLabel.AutoSize = True
        DeviceFlgLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DeviceFlgLabel.Location = New System.Drawing.Point(23, 58)
        DeviceFlgLabel.Name = "DeviceFlgLabel"
        DeviceFlgLabel.Size = New System.Drawing.Size(72, 16)
        DeviceFlgLabel.TabIndex = 57
        DeviceFlgLabel.Text = "項目指定"
        '
        'DeviceNoLabel
        '
        DeviceNoLabel.AutoSize = True
        DeviceNoLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DeviceNoLabel.Location = New System.Drawing.Point(23, 24)
        DeviceNoLabel.Name = "DeviceNoLabel"
        DeviceNoLabel.Size = New System.Drawing.Size(76, 16)
        DeviceNoLabel.TabIndex = 59
        DeviceNoLabel.Text = "機器コード"
        '
        'KouCodLabel
        '
        KouCodLabel.AutoSize = True
        KouCodLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        KouCodLabel.Location = New System.Drawing.Point(23, 92)
        KouCodLabel.Name = "KouCodLabel"
        KouCodLabel.Size = New System.Drawing.Size(76, 16)
        KouCodLabel.TabIndex = 61
        KouCodLabel.Text = "項目コード"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label3.Location = New System.Drawing.Point(34, 135)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(40, 16)
        Label3.TabIndex = 98
        Label3.Text = "機器"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label1.Location = New System.Drawing.Point(34, 88)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(40, 16)
        Label1.TabIndex = 97
        Label1.Text = "分類"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label2.Location = New System.Drawing.Point(34, 41)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(40, 16)
        Label2.TabIndex = 96
        Label2.Text = "業者"
        '
        'DelFlgLabel
        '
        DelFlgLabel.AutoSize = True
        DelFlgLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DelFlgLabel.Location = New System.Drawing.Point(21, 400)
        DelFlgLabel.Name = "DelFlgLabel"
        DelFlgLabel.Size = New System.Drawing.Size(74, 16)
        DelFlgLabel.TabIndex = 126
        DelFlgLabel.Text = "削除フラグ"
        '
        'UpMLabel
        '
        UpMLabel.AutoSize = True
        UpMLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        UpMLabel.Location = New System.Drawing.Point(21, 367)
        UpMLabel.Name = "UpMLabel"
        UpMLabel.Size = New System.Drawing.Size(56, 16)
        UpMLabel.TabIndex = 124
        UpMLabel.Text = "更新者"
        '
        'UppDateLabel
        '
        UppDateLabel.AutoSize = True
        UppDateLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        UppDateLabel.Location = New System.Drawing.Point(21, 334)
        UppDateLabel.Name = "UppDateLabel"
        UppDateLabel.Size = New System.Drawing.Size(104, 16)
        UppDateLabel.TabIndex = 122
        UppDateLabel.Text = "最終更新日時"
        '
        'AddMLabel
        '
        AddMLabel.AutoSize = True
        AddMLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        AddMLabel.Location = New System.Drawing.Point(21, 301)
        AddMLabel.Name = "AddMLabel"
        AddMLabel.Size = New System.Drawing.Size(56, 16)
        AddMLabel.TabIndex = 120
        AddMLabel.Text = "作成者"
        '
        'AddDateLabel
        '
        AddDateLabel.AutoSize = True
        AddDateLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        AddDateLabel.Location = New System.Drawing.Point(21, 268)
        AddDateLabel.Name = "AddDateLabel"
        AddDateLabel.Size = New System.Drawing.Size(72, 16)
        AddDateLabel.TabIndex = 119
        AddDateLabel.Text = "作成日時"
        '
        'Rsv3Label
        '
        Rsv3Label.AutoSize = True
        Rsv3Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Rsv3Label.Location = New System.Drawing.Point(365, 400)
        Rsv3Label.Name = "Rsv3Label"
        Rsv3Label.Size = New System.Drawing.Size(44, 16)
        Rsv3Label.TabIndex = 117
        Rsv3Label.Text = "Rsv3:"
        Rsv3Label.Visible = False
        '
        'Rsv2Label
        '
        Rsv2Label.AutoSize = True
        Rsv2Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Rsv2Label.Location = New System.Drawing.Point(365, 367)
        Rsv2Label.Name = "Rsv2Label"
        Rsv2Label.Size = New System.Drawing.Size(44, 16)
        Rsv2Label.TabIndex = 115
        Rsv2Label.Text = "Rsv2:"
        Rsv2Label.Visible = False
        '
        'Rsv1Label
        '
        Rsv1Label.AutoSize = True
        Rsv1Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Rsv1Label.Location = New System.Drawing.Point(365, 334)
        Rsv1Label.Name = "Rsv1Label"
        Rsv1Label.Size = New System.Drawing.Size(44, 16)
        Rsv1Label.TabIndex = 113
        Rsv1Label.Text = "Rsv1:"
        Rsv1Label.Visible = False
        '
        'BtModRi
        '
        Me.BtModRi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtModRi.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtModRi.BackgroundImage = My.Resources.Resources.Button150_50
        Me.BtModRi.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtModRi.Location = New System.Drawing.Point(32, 664)
        Me.BtModRi.Name = "BtModRi"
        Me.BtModRi.Size = New System.Drawing.Size(150, 50)
        Me.BtModRi.TabIndex = 0
        Me.BtModRi.TabStop = False
        Me.BtModRi.Text = "戻 る (ESC)"
        Me.BtModRi.UseVisualStyleBackColor = False
        '
        'BtAdd
        '
        Me.BtAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtAdd.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtAdd.BackgroundImage = My.Resources.Resources.Button150_50
        Me.BtAdd.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtAdd.Location = New System.Drawing.Point(763, 664)
        Me.BtAdd.Name = "BtAdd"
        Me.BtAdd.Size = New System.Drawing.Size(150, 50)
        Me.BtAdd.TabIndex = 0
        Me.BtAdd.TabStop = False
        Me.BtAdd.Text = "新規追加 (F5)"
        Me.BtAdd.UseVisualStyleBackColor = False
        '
        'BtDelete
        '
        Me.BtDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtDelete.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtDelete.BackgroundImage = My.Resources.Resources.Button150_50
        Me.BtDelete.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtDelete.Location = New System.Drawing.Point(919, 664)
        Me.BtDelete.Name = "BtDelete"
        Me.BtDelete.Size = New System.Drawing.Size(150, 50)
        Me.BtDelete.TabIndex = 0
        Me.BtDelete.TabStop = False
        Me.BtDelete.Text = "削　除 (F9)"
        Me.BtDelete.UseVisualStyleBackColor = False
        '
        'BtSave
        '
        Me.BtSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtSave.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtSave.BackgroundImage = My.Resources.Resources.Button150_50
        Me.BtSave.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtSave.Location = New System.Drawing.Point(1075, 664)
        Me.BtSave.Name = "BtSave"
        Me.BtSave.Size = New System.Drawing.Size(150, 50)
        Me.BtSave.TabIndex = 0
        Me.BtSave.TabStop = False
        Me.BtSave.Text = "データ保存 (F12)"
        Me.BtSave.UseVisualStyleBackColor = False
        '
        'BtLst
        '
        Me.BtLst.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtLst.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtLst.BackgroundImage = My.Resources.Resources.Button150_50
        Me.BtLst.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtLst.Location = New System.Drawing.Point(607, 664)
        Me.BtLst.Name = "BtLst"
        Me.BtLst.Size = New System.Drawing.Size(150, 50)
        Me.BtLst.TabIndex = 0
        Me.BtLst.TabStop = False
        Me.BtLst.Text = "ファイル出力 (F1)"
        Me.BtLst.UseVisualStyleBackColor = False
        '
        'LbShoMsg
        '
        Me.LbShoMsg.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LbShoMsg.AutoEllipsis = True
        Me.LbShoMsg.BackColor = System.Drawing.Color.PaleTurquoise
        Me.LbShoMsg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LbShoMsg.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LbShoMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbShoMsg.Location = New System.Drawing.Point(607, 635)
        Me.LbShoMsg.Name = "LbShoMsg"
        Me.LbShoMsg.Padding = New System.Windows.Forms.Padding(3)
        Me.LbShoMsg.Size = New System.Drawing.Size(618, 26)
        Me.LbShoMsg.TabIndex = 1
        Me.LbShoMsg.Text = "Label1"
        Me.LbShoMsg.Visible = False
        '
        'LbChuMsg
        '
        Me.LbChuMsg.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LbChuMsg.AutoEllipsis = True
        Me.LbChuMsg.BackColor = System.Drawing.Color.Violet
        Me.LbChuMsg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LbChuMsg.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LbChuMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbChuMsg.Location = New System.Drawing.Point(607, 633)
        Me.LbChuMsg.Name = "LbChuMsg"
        Me.LbChuMsg.Padding = New System.Windows.Forms.Padding(3)
        Me.LbChuMsg.Size = New System.Drawing.Size(618, 28)
        Me.LbChuMsg.TabIndex = 1
        Me.LbChuMsg.Text = "Label1"
        Me.LbChuMsg.Visible = False
        '
        'RgCtrlDBDataSet
        '
        Me.RgCtrlDBDataSet.DataSetName = "RgCtrlDBDataSet"
        Me.RgCtrlDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RgMsMasterBindingSource
        '
        Me.RgMsMasterBindingSource.DataMember = TableName
        Me.RgMsMasterBindingSource.DataSource = Me.RgCtrlDBDataSet
        '
        'RgMsMasterTableAdapter
        '
        Me.RgMsMasterTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.RgDaDetailTableAdapter = Nothing
        Me.TableAdapterManager.RgDaLogTableAdapter = Nothing
        Me.TableAdapterManager.RgDaOrderTableAdapter = Nothing
        Me.TableAdapterManager.RgDaReagentTableAdapter = Me.RgDaReagentTableAdapter
        Me.TableAdapterManager.RgDaUsedTableAdapter = Nothing
        Me.TableAdapterManager.RgMsDealerTableAdapter = Nothing
        Me.TableAdapterManager.RgMsDeviceTableAdapter = Nothing
        Me.TableAdapterManager.RgMsGroupTableAdapter = Nothing
        Me.TableAdapterManager.RgMsMakerTableAdapter = Nothing
        Me.TableAdapterManager.RgMsMasterTableAdapter = Me.RgMsMasterTableAdapter
        Me.TableAdapterManager.RgMsSysCodTableAdapter = Nothing
        Me.TableAdapterManager.RgMsSysShuTableAdapter = Nothing
        Me.TableAdapterManager.RgSampleTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = RgCtrl.RgCtrlDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'RgDaReagentTableAdapter
        '
        Me.RgDaReagentTableAdapter.ClearBeforeFill = True
        '
        'RgMsMasterBindingNavigator
        '
        Me.RgMsMasterBindingNavigator.AddNewItem = Nothing
        Me.RgMsMasterBindingNavigator.BindingSource = Me.RgMsMasterBindingSource
        Me.RgMsMasterBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.RgMsMasterBindingNavigator.DeleteItem = Nothing
        Me.RgMsMasterBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.RgMsMasterBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.RgMsMasterBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.RgMsMasterBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.RgMsMasterBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.RgMsMasterBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.RgMsMasterBindingNavigator.Name = "RgMsMasterBindingNavigator"
        Me.RgMsMasterBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.RgMsMasterBindingNavigator.Size = New System.Drawing.Size(1254, 25)
        Me.RgMsMasterBindingNavigator.TabIndex = 2
        Me.RgMsMasterBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(27, 22)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "項目の総数"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "最初に移動"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "前に戻る"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 25)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "現在の場所"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "次に移動"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "最後に移動"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'RgMsMasterDataGridView
        '
        Me.RgMsMasterDataGridView.AllowUserToAddRows = False
        Me.RgMsMasterDataGridView.AllowUserToDeleteRows = False
        Me.RgMsMasterDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightCyan
        Me.RgMsMasterDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.RgMsMasterDataGridView.AutoGenerateColumns = False
        Me.RgMsMasterDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.RgMsMasterDataGridView.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RgMsMasterDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.RgMsMasterDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RgMsMasterDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.ItemNo, Me.StdVol, Me.BarCodTyp, Me.RgCod, Me.RgID})
        Me.RgMsMasterDataGridView.DataSource = Me.RgMsMasterBindingSource
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.Padding = New System.Windows.Forms.Padding(3)
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.RgMsMasterDataGridView.DefaultCellStyle = DataGridViewCellStyle11
        Me.RgMsMasterDataGridView.Location = New System.Drawing.Point(603, 42)
        Me.RgMsMasterDataGridView.MultiSelect = False
        Me.RgMsMasterDataGridView.Name = "RgMsMasterDataGridView"
        Me.RgMsMasterDataGridView.ReadOnly = True
        Me.RgMsMasterDataGridView.RowHeadersVisible = False
        Me.RgMsMasterDataGridView.RowTemplate.Height = 36
        Me.RgMsMasterDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.RgMsMasterDataGridView.Size = New System.Drawing.Size(622, 587)
        Me.RgMsMasterDataGridView.TabIndex = 8
        Me.RgMsMasterDataGridView.TabStop = False
        '
        'RgSysNoTextBox
        '
        Me.RgSysNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsMasterBindingSource, "RgSysNo", True))
        Me.RgSysNoTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RgSysNoTextBox.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.RgSysNoTextBox.Location = New System.Drawing.Point(82, 39)
        Me.RgSysNoTextBox.MaxLength = 6
        Me.RgSysNoTextBox.Name = "RgSysNoTextBox"
        Me.RgSysNoTextBox.Size = New System.Drawing.Size(76, 23)
        Me.RgSysNoTextBox.TabIndex = 10
        Me.RgSysNoTextBox.Text = "123456"
        '
        'SeqTextBox
        '
        Me.SeqTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsMasterBindingSource, "Seq", True))
        Me.SeqTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SeqTextBox.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.SeqTextBox.Location = New System.Drawing.Point(211, 39)
        Me.SeqTextBox.MaxLength = 3
        Me.SeqTextBox.Name = "SeqTextBox"
        Me.SeqTextBox.ReadOnly = True
        Me.SeqTextBox.Size = New System.Drawing.Size(30, 23)
        Me.SeqTextBox.TabIndex = 12
        Me.SeqTextBox.TabStop = False
        Me.SeqTextBox.Text = "123"
        Me.SeqTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RgIDTextBox
        '
        Me.RgIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsMasterBindingSource, "RgID", True))
        Me.RgIDTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RgIDTextBox.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.RgIDTextBox.Location = New System.Drawing.Point(318, 39)
        Me.RgIDTextBox.MaxLength = 4
        Me.RgIDTextBox.Name = "RgIDTextBox"
        Me.RgIDTextBox.Size = New System.Drawing.Size(48, 23)
        Me.RgIDTextBox.TabIndex = 14
        Me.RgIDTextBox.TabStop = False
        '
        'RgNameTextBox
        '
        Me.RgNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsMasterBindingSource, "RgName", True))
        Me.RgNameTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RgNameTextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.RgNameTextBox.Location = New System.Drawing.Point(107, 76)
        Me.RgNameTextBox.MaxLength = 100
        Me.RgNameTextBox.Name = "RgNameTextBox"
        Me.RgNameTextBox.Size = New System.Drawing.Size(470, 23)
        Me.RgNameTextBox.TabIndex = 16
        '
        'RgRyaTextBox
        '
        Me.RgRyaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsMasterBindingSource, "RgRya", True))
        Me.RgRyaTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RgRyaTextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.RgRyaTextBox.Location = New System.Drawing.Point(107, 113)
        Me.RgRyaTextBox.MaxLength = 100
        Me.RgRyaTextBox.Name = "RgRyaTextBox"
        Me.RgRyaTextBox.Size = New System.Drawing.Size(470, 23)
        Me.RgRyaTextBox.TabIndex = 18
        '
        'DealerNoTextBox
        '
        Me.DealerNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsMasterBindingSource, "DealerNo", True))
        Me.DealerNoTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DealerNoTextBox.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.DealerNoTextBox.Location = New System.Drawing.Point(116, 23)
        Me.DealerNoTextBox.MaxLength = 4
        Me.DealerNoTextBox.Name = "DealerNoTextBox"
        Me.DealerNoTextBox.Size = New System.Drawing.Size(69, 23)
        Me.DealerNoTextBox.TabIndex = 20
        '
        'MakerSysNoTextBox
        '
        Me.MakerSysNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsMasterBindingSource, "MakerSysNo", True))
        Me.MakerSysNoTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MakerSysNoTextBox.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.MakerSysNoTextBox.Location = New System.Drawing.Point(116, 64)
        Me.MakerSysNoTextBox.MaxLength = 7
        Me.MakerSysNoTextBox.Name = "MakerSysNoTextBox"
        Me.MakerSysNoTextBox.Size = New System.Drawing.Size(69, 23)
        Me.MakerSysNoTextBox.TabIndex = 22
        '
        'GrpSysNoTextBox
        '
        Me.GrpSysNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsMasterBindingSource, "GrpSysNo", True))
        Me.GrpSysNoTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GrpSysNoTextBox.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.GrpSysNoTextBox.Location = New System.Drawing.Point(116, 105)
        Me.GrpSysNoTextBox.MaxLength = 4
        Me.GrpSysNoTextBox.Name = "GrpSysNoTextBox"
        Me.GrpSysNoTextBox.Size = New System.Drawing.Size(69, 23)
        Me.GrpSysNoTextBox.TabIndex = 24
        '
        'ItemNoTextBox
        '
        Me.ItemNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsMasterBindingSource, "ItemNo", True))
        Me.ItemNoTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNoTextBox.Location = New System.Drawing.Point(116, 146)
        Me.ItemNoTextBox.MaxLength = 50
        Me.ItemNoTextBox.Name = "ItemNoTextBox"
        Me.ItemNoTextBox.Size = New System.Drawing.Size(368, 23)
        Me.ItemNoTextBox.TabIndex = 26
        '
        'StdVolTextBox
        '
        Me.StdVolTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsMasterBindingSource, "StdVol", True))
        Me.StdVolTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.StdVolTextBox.Location = New System.Drawing.Point(116, 187)
        Me.StdVolTextBox.MaxLength = 50
        Me.StdVolTextBox.Name = "StdVolTextBox"
        Me.StdVolTextBox.Size = New System.Drawing.Size(368, 23)
        Me.StdVolTextBox.TabIndex = 28
        '
        'RgCodTextBox
        '
        Me.RgCodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsMasterBindingSource, "RgCod", True))
        Me.RgCodTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RgCodTextBox.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.RgCodTextBox.Location = New System.Drawing.Point(170, 349)
        Me.RgCodTextBox.MaxLength = 20
        Me.RgCodTextBox.Name = "RgCodTextBox"
        Me.RgCodTextBox.Size = New System.Drawing.Size(160, 23)
        Me.RgCodTextBox.TabIndex = 56
        Me.RgCodTextBox.TabStop = False
        '
        'KouCodTextBox
        '
        Me.KouCodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsMasterBindingSource, "KouCod", True))
        Me.KouCodTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KouCodTextBox.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.KouCodTextBox.Location = New System.Drawing.Point(116, 89)
        Me.KouCodTextBox.MaxLength = 6
        Me.KouCodTextBox.Name = "KouCodTextBox"
        Me.KouCodTextBox.Size = New System.Drawing.Size(63, 23)
        Me.KouCodTextBox.TabIndex = 62
        Me.KouCodTextBox.TabStop = False
        '
        'OrderCntNumericUpDown
        '
        Me.OrderCntNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RgMsMasterBindingSource, "OrderCnt", True))
        Me.OrderCntNumericUpDown.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OrderCntNumericUpDown.Location = New System.Drawing.Point(145, 24)
        Me.OrderCntNumericUpDown.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.OrderCntNumericUpDown.Name = "OrderCntNumericUpDown"
        Me.OrderCntNumericUpDown.Size = New System.Drawing.Size(50, 23)
        Me.OrderCntNumericUpDown.TabIndex = 81
        Me.OrderCntNumericUpDown.TabStop = False
        Me.OrderCntNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OrderSetNumericUpDown
        '
        Me.OrderSetNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RgMsMasterBindingSource, "OrderSet", True))
        Me.OrderSetNumericUpDown.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OrderSetNumericUpDown.Location = New System.Drawing.Point(145, 62)
        Me.OrderSetNumericUpDown.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.OrderSetNumericUpDown.Name = "OrderSetNumericUpDown"
        Me.OrderSetNumericUpDown.Size = New System.Drawing.Size(50, 23)
        Me.OrderSetNumericUpDown.TabIndex = 82
        Me.OrderSetNumericUpDown.TabStop = False
        Me.OrderSetNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BarCodOutNumericUpDown
        '
        Me.BarCodOutNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RgMsMasterBindingSource, "BarCodOut", True))
        Me.BarCodOutNumericUpDown.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BarCodOutNumericUpDown.Location = New System.Drawing.Point(175, 398)
        Me.BarCodOutNumericUpDown.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.BarCodOutNumericUpDown.Name = "BarCodOutNumericUpDown"
        Me.BarCodOutNumericUpDown.Size = New System.Drawing.Size(50, 23)
        Me.BarCodOutNumericUpDown.TabIndex = 83
        Me.BarCodOutNumericUpDown.TabStop = False
        Me.BarCodOutNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'StaSetNumericUpDown
        '
        Me.StaSetNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RgMsMasterBindingSource, "StaSet", True))
        Me.StaSetNumericUpDown.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.StaSetNumericUpDown.Location = New System.Drawing.Point(170, 78)
        Me.StaSetNumericUpDown.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.StaSetNumericUpDown.Name = "StaSetNumericUpDown"
        Me.StaSetNumericUpDown.Size = New System.Drawing.Size(50, 23)
        Me.StaSetNumericUpDown.TabIndex = 85
        Me.StaSetNumericUpDown.TabStop = False
        Me.StaSetNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CodStaNumericUpDown
        '
        Me.CodStaNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RgMsMasterBindingSource, "CodSta", True))
        Me.CodStaNumericUpDown.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CodStaNumericUpDown.Location = New System.Drawing.Point(170, 112)
        Me.CodStaNumericUpDown.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.CodStaNumericUpDown.Name = "CodStaNumericUpDown"
        Me.CodStaNumericUpDown.Size = New System.Drawing.Size(50, 23)
        Me.CodStaNumericUpDown.TabIndex = 86
        Me.CodStaNumericUpDown.TabStop = False
        Me.CodStaNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CodEndNumericUpDown
        '
        Me.CodEndNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RgMsMasterBindingSource, "CodEnd", True))
        Me.CodEndNumericUpDown.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CodEndNumericUpDown.Location = New System.Drawing.Point(170, 146)
        Me.CodEndNumericUpDown.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.CodEndNumericUpDown.Name = "CodEndNumericUpDown"
        Me.CodEndNumericUpDown.Size = New System.Drawing.Size(50, 23)
        Me.CodEndNumericUpDown.TabIndex = 87
        Me.CodEndNumericUpDown.TabStop = False
        Me.CodEndNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ExpStaNumericUpDown
        '
        Me.ExpStaNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RgMsMasterBindingSource, "ExpSta", True))
        Me.ExpStaNumericUpDown.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ExpStaNumericUpDown.Location = New System.Drawing.Point(170, 180)
        Me.ExpStaNumericUpDown.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.ExpStaNumericUpDown.Name = "ExpStaNumericUpDown"
        Me.ExpStaNumericUpDown.Size = New System.Drawing.Size(50, 23)
        Me.ExpStaNumericUpDown.TabIndex = 88
        Me.ExpStaNumericUpDown.TabStop = False
        Me.ExpStaNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ExpEndNumericUpDown
        '
        Me.ExpEndNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RgMsMasterBindingSource, "ExpEnd", True))
        Me.ExpEndNumericUpDown.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ExpEndNumericUpDown.Location = New System.Drawing.Point(170, 214)
        Me.ExpEndNumericUpDown.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.ExpEndNumericUpDown.Name = "ExpEndNumericUpDown"
        Me.ExpEndNumericUpDown.Size = New System.Drawing.Size(50, 23)
        Me.ExpEndNumericUpDown.TabIndex = 89
        Me.ExpEndNumericUpDown.TabStop = False
        Me.ExpEndNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LotStaNumericUpDown
        '
        Me.LotStaNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RgMsMasterBindingSource, "LotSta", True))
        Me.LotStaNumericUpDown.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LotStaNumericUpDown.Location = New System.Drawing.Point(170, 282)
        Me.LotStaNumericUpDown.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.LotStaNumericUpDown.Name = "LotStaNumericUpDown"
        Me.LotStaNumericUpDown.Size = New System.Drawing.Size(50, 23)
        Me.LotStaNumericUpDown.TabIndex = 91
        Me.LotStaNumericUpDown.TabStop = False
        Me.LotStaNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LotEndNumericUpDown
        '
        Me.LotEndNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RgMsMasterBindingSource, "LotEnd", True))
        Me.LotEndNumericUpDown.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LotEndNumericUpDown.Location = New System.Drawing.Point(170, 316)
        Me.LotEndNumericUpDown.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.LotEndNumericUpDown.Name = "LotEndNumericUpDown"
        Me.LotEndNumericUpDown.Size = New System.Drawing.Size(50, 23)
        Me.LotEndNumericUpDown.TabIndex = 92
        Me.LotEndNumericUpDown.TabStop = False
        Me.LotEndNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabControl1.ItemSize = New System.Drawing.Size(116, 22)
        Me.TabControl1.Location = New System.Drawing.Point(32, 157)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(531, 472)
        Me.TabControl1.TabIndex = 93
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.PowderBlue
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.PriceTextBox)
        Me.TabPage1.Controls.Add(Me.GrpSysNoComboBox)
        Me.TabPage1.Controls.Add(Me.MakerSysNoComboBox)
        Me.TabPage1.Controls.Add(Me.DealerNoComboBox)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.DealerNoTextBox)
        Me.TabPage1.Controls.Add(Me.BarCodOutNumericUpDown)
        Me.TabPage1.Controls.Add(BarCodOutLabel)
        Me.TabPage1.Controls.Add(PriceLabel)
        Me.TabPage1.Controls.Add(Me.StdVolTextBox)
        Me.TabPage1.Controls.Add(StdVolLabel)
        Me.TabPage1.Controls.Add(Me.ItemNoTextBox)
        Me.TabPage1.Controls.Add(ItemNoLabel)
        Me.TabPage1.Controls.Add(Me.GrpSysNoTextBox)
        Me.TabPage1.Controls.Add(GrpSysNoLabel)
        Me.TabPage1.Controls.Add(Me.MakerSysNoTextBox)
        Me.TabPage1.Controls.Add(MakerSysNoLabel)
        Me.TabPage1.Controls.Add(DealerNoLabel)
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(523, 442)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "商品・注文情報"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.Location = New System.Drawing.Point(245, 392)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(215, 39)
        Me.Label12.TabIndex = 90
        Me.Label12.Text = "0:ラベル不要" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1:包装単位で管理" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ">1:内訳(テスト、カートリッジ)単位で管理"
        '
        'PriceTextBox
        '
        Me.PriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsMasterBindingSource, "Price", True))
        Me.PriceTextBox.Location = New System.Drawing.Point(116, 228)
        Me.PriceTextBox.Name = "PriceTextBox"
        Me.PriceTextBox.Size = New System.Drawing.Size(69, 23)
        Me.PriceTextBox.TabIndex = 89
        '
        'GrpSysNoComboBox
        '
        Me.GrpSysNoComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.RgMsMasterBindingSource, "GrpSysNo", True))
        Me.GrpSysNoComboBox.DataSource = Me.RgMsGroupBindingSource
        Me.GrpSysNoComboBox.DisplayMember = "GrpName"
        Me.GrpSysNoComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GrpSysNoComboBox.FormattingEnabled = True
        Me.GrpSysNoComboBox.Location = New System.Drawing.Point(191, 105)
        Me.GrpSysNoComboBox.Name = "GrpSysNoComboBox"
        Me.GrpSysNoComboBox.Size = New System.Drawing.Size(293, 24)
        Me.GrpSysNoComboBox.TabIndex = 87
        Me.GrpSysNoComboBox.TabStop = False
        Me.GrpSysNoComboBox.ValueMember = "GrpSysNo"
        '
        'RgMsGroupBindingSource
        '
        Me.RgMsGroupBindingSource.DataMember = "RgMsGroup"
        Me.RgMsGroupBindingSource.DataSource = Me.RgCtrlDBDataSet
        '
        'MakerSysNoComboBox
        '
        Me.MakerSysNoComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.RgMsMasterBindingSource, "MakerSysNo", True))
        Me.MakerSysNoComboBox.DataSource = Me.RgMsMakerBindingSource
        Me.MakerSysNoComboBox.DisplayMember = "MakerName"
        Me.MakerSysNoComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MakerSysNoComboBox.FormattingEnabled = True
        Me.MakerSysNoComboBox.Location = New System.Drawing.Point(191, 64)
        Me.MakerSysNoComboBox.Name = "MakerSysNoComboBox"
        Me.MakerSysNoComboBox.Size = New System.Drawing.Size(293, 24)
        Me.MakerSysNoComboBox.TabIndex = 86
        Me.MakerSysNoComboBox.TabStop = False
        Me.MakerSysNoComboBox.ValueMember = "MakerSysNo"
        '
        'RgMsMakerBindingSource
        '
        Me.RgMsMakerBindingSource.DataMember = "RgMsMaker"
        Me.RgMsMakerBindingSource.DataSource = Me.RgCtrlDBDataSet
        '
        'DealerNoComboBox
        '
        Me.DealerNoComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.RgMsMasterBindingSource, "DealerNo", True))
        Me.DealerNoComboBox.DataSource = Me.RgMsDealerBindingSource
        Me.DealerNoComboBox.DisplayMember = "DealerName"
        Me.DealerNoComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DealerNoComboBox.FormattingEnabled = True
        Me.DealerNoComboBox.Location = New System.Drawing.Point(191, 23)
        Me.DealerNoComboBox.Name = "DealerNoComboBox"
        Me.DealerNoComboBox.Size = New System.Drawing.Size(293, 24)
        Me.DealerNoComboBox.TabIndex = 85
        Me.DealerNoComboBox.TabStop = False
        Me.DealerNoComboBox.ValueMember = "DealerNo"
        '
        'RgMsDealerBindingSource
        '
        Me.RgMsDealerBindingSource.DataMember = "RgMsDealer"
        Me.RgMsDealerBindingSource.DataSource = Me.RgCtrlDBDataSet
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.OrderSetNumericUpDown)
        Me.GroupBox1.Controls.Add(OrderCntLabel)
        Me.GroupBox1.Controls.Add(Me.OrderCntNumericUpDown)
        Me.GroupBox1.Controls.Add(OrderSetLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(30, 271)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(454, 102)
        Me.GroupBox1.TabIndex = 84
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "注文管理"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.DimGray
        Me.Label14.Location = New System.Drawing.Point(215, 67)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(201, 13)
        Me.Label14.TabIndex = 90
        Me.Label14.Text = "(指定個数未満となったら注文対象に)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.Location = New System.Drawing.Point(215, 29)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(118, 13)
        Me.Label13.TabIndex = 90
        Me.Label13.Text = "(1度に注文する個数)"
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.BackColor = System.Drawing.Color.PeachPuff
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.TxReadTest)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.ExpTypComboBox)
        Me.TabPage2.Controls.Add(Me.BarCodTypComboBox)
        Me.TabPage2.Controls.Add(BarCodTypLabel)
        Me.TabPage2.Controls.Add(Me.LotEndNumericUpDown)
        Me.TabPage2.Controls.Add(LotEndLabel)
        Me.TabPage2.Controls.Add(Me.LotStaNumericUpDown)
        Me.TabPage2.Controls.Add(LotStaLabel)
        Me.TabPage2.Controls.Add(ExpTypLabel)
        Me.TabPage2.Controls.Add(Me.ExpEndNumericUpDown)
        Me.TabPage2.Controls.Add(ExpEndLabel)
        Me.TabPage2.Controls.Add(Me.ExpStaNumericUpDown)
        Me.TabPage2.Controls.Add(ExpStaLabel)
        Me.TabPage2.Controls.Add(Me.CodEndNumericUpDown)
        Me.TabPage2.Controls.Add(CodEndLabel)
        Me.TabPage2.Controls.Add(Me.CodStaNumericUpDown)
        Me.TabPage2.Controls.Add(CodStaLabel)
        Me.TabPage2.Controls.Add(Me.StaSetNumericUpDown)
        Me.TabPage2.Controls.Add(StaSetLabel)
        Me.TabPage2.Controls.Add(Me.RgCodTextBox)
        Me.TabPage2.Controls.Add(RgCodLabel)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(523, 442)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "バーコード管理"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LbExpFormat)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.BtRgCodSet)
        Me.GroupBox3.Controls.Add(Me.BtTest)
        Me.GroupBox3.Controls.Add(Me.TxLotTest)
        Me.GroupBox3.Controls.Add(Me.TxExpTest)
        Me.GroupBox3.Controls.Add(Me.TxRgCodTest)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Location = New System.Drawing.Point(282, 91)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(210, 243)
        Me.GroupBox3.TabIndex = 99
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "テスト読込結果"
        '
        'LbExpFormat
        '
        Me.LbExpFormat.AutoSize = True
        Me.LbExpFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbExpFormat.Location = New System.Drawing.Point(117, 110)
        Me.LbExpFormat.Name = "LbExpFormat"
        Me.LbExpFormat.Size = New System.Drawing.Size(72, 18)
        Me.LbExpFormat.TabIndex = 5
        Me.LbExpFormat.Text = "YYMMDD"
        Me.LbExpFormat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(117, 83)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 16)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "書式"
        '
        'BtRgCodSet
        '
        Me.BtRgCodSet.Location = New System.Drawing.Point(78, 207)
        Me.BtRgCodSet.Name = "BtRgCodSet"
        Me.BtRgCodSet.Size = New System.Drawing.Size(126, 30)
        Me.BtRgCodSet.TabIndex = 4
        Me.BtRgCodSet.Text = "商品コード設定"
        Me.BtRgCodSet.UseVisualStyleBackColor = True
        '
        'BtTest
        '
        Me.BtTest.Location = New System.Drawing.Point(11, 207)
        Me.BtTest.Name = "BtTest"
        Me.BtTest.Size = New System.Drawing.Size(61, 30)
        Me.BtTest.TabIndex = 4
        Me.BtTest.Text = "クリア"
        Me.BtTest.UseVisualStyleBackColor = True
        '
        'TxLotTest
        '
        Me.TxLotTest.Location = New System.Drawing.Point(11, 162)
        Me.TxLotTest.Name = "TxLotTest"
        Me.TxLotTest.ReadOnly = True
        Me.TxLotTest.Size = New System.Drawing.Size(182, 23)
        Me.TxLotTest.TabIndex = 3
        '
        'TxExpTest
        '
        Me.TxExpTest.Location = New System.Drawing.Point(11, 107)
        Me.TxExpTest.Name = "TxExpTest"
        Me.TxExpTest.ReadOnly = True
        Me.TxExpTest.Size = New System.Drawing.Size(91, 23)
        Me.TxExpTest.TabIndex = 3
        '
        'TxRgCodTest
        '
        Me.TxRgCodTest.Location = New System.Drawing.Point(11, 52)
        Me.TxRgCodTest.Name = "TxRgCodTest"
        Me.TxRgCodTest.ReadOnly = True
        Me.TxRgCodTest.Size = New System.Drawing.Size(182, 23)
        Me.TxRgCodTest.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(11, 138)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(49, 16)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "LotNo"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(11, 83)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 16)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "使用期限"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(11, 28)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 16)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "商品コード"
        '
        'TxReadTest
        '
        Me.TxReadTest.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxReadTest.ForeColor = System.Drawing.Color.DimGray
        Me.TxReadTest.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxReadTest.Location = New System.Drawing.Point(22, 382)
        Me.TxReadTest.MaxLength = 99
        Me.TxReadTest.Multiline = True
        Me.TxReadTest.Name = "TxReadTest"
        Me.TxReadTest.Size = New System.Drawing.Size(480, 54)
        Me.TxReadTest.TabIndex = 98
        Me.TxReadTest.Text = "商品コード登録用バーコード読込欄" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[クリア]ボタンをクリッ" &
    "クしてからバーコードを読み込ませてください。"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.BtGS1)
        Me.GroupBox2.Controls.Add(Me.BtJAN)
        Me.GroupBox2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(282, 19)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(210, 49)
        Me.GroupBox2.TabIndex = 97
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "初期値設定"
        '
        'BtGS1
        '
        Me.BtGS1.Location = New System.Drawing.Point(14, 22)
        Me.BtGS1.Name = "BtGS1"
        Me.BtGS1.Size = New System.Drawing.Size(88, 23)
        Me.BtGS1.TabIndex = 95
        Me.BtGS1.Text = "GS1-128"
        Me.BtGS1.UseVisualStyleBackColor = True
        '
        'BtJAN
        '
        Me.BtJAN.Location = New System.Drawing.Point(108, 22)
        Me.BtJAN.Name = "BtJAN"
        Me.BtJAN.Size = New System.Drawing.Size(88, 23)
        Me.BtJAN.TabIndex = 95
        Me.BtJAN.Text = "JAN"
        Me.BtJAN.UseVisualStyleBackColor = True
        '
        'ExpTypComboBox
        '
        Me.ExpTypComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.RgMsMasterBindingSource, "ExpTyp", True))
        Me.ExpTypComboBox.DataSource = Me.RgMsSysCodBindingSource1
        Me.ExpTypComboBox.DisplayMember = "KanRiDat1"
        Me.ExpTypComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ExpTypComboBox.FormattingEnabled = True
        Me.ExpTypComboBox.Location = New System.Drawing.Point(170, 247)
        Me.ExpTypComboBox.Name = "ExpTypComboBox"
        Me.ExpTypComboBox.Size = New System.Drawing.Size(89, 24)
        Me.ExpTypComboBox.TabIndex = 94
        Me.ExpTypComboBox.TabStop = False
        Me.ExpTypComboBox.ValueMember = "SysKanCod"
        '
        'RgMsSysCodBindingSource1
        '
        Me.RgMsSysCodBindingSource1.DataMember = "RgMsSysCod"
        Me.RgMsSysCodBindingSource1.DataSource = Me.RgCtrlDBDataSet1
        '
        'RgCtrlDBDataSet1
        '
        Me.RgCtrlDBDataSet1.DataSetName = "RgCtrlDBDataSet1"
        Me.RgCtrlDBDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BarCodTypComboBox
        '
        Me.BarCodTypComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.RgMsMasterBindingSource, "BarCodTyp", True))
        Me.BarCodTypComboBox.DataSource = Me.RgMsSysCodBindingSource
        Me.BarCodTypComboBox.DisplayMember = "KanRiDat1"
        Me.BarCodTypComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BarCodTypComboBox.FormattingEnabled = True
        Me.BarCodTypComboBox.Location = New System.Drawing.Point(170, 43)
        Me.BarCodTypComboBox.Name = "BarCodTypComboBox"
        Me.BarCodTypComboBox.Size = New System.Drawing.Size(89, 24)
        Me.BarCodTypComboBox.TabIndex = 93
        Me.BarCodTypComboBox.TabStop = False
        Me.BarCodTypComboBox.ValueMember = "SysKanCod"
        '
        'RgMsSysCodBindingSource
        '
        Me.RgMsSysCodBindingSource.DataMember = "RgMsSysCod"
        Me.RgMsSysCodBindingSource.DataSource = Me.RgCtrlDBDataSet
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.BackColor = System.Drawing.Color.Silver
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.MsKenKouDataGridView)
        Me.TabPage3.Controls.Add(Me.DeviceNoComboBox)
        Me.TabPage3.Controls.Add(Me.DeviceFlgCheckBox)
        Me.TabPage3.Controls.Add(Me.KouCodTextBox)
        Me.TabPage3.Controls.Add(KouCodLabel)
        Me.TabPage3.Controls.Add(DeviceNoLabel)
        Me.TabPage3.Controls.Add(DeviceFlgLabel)
        Me.TabPage3.Location = New System.Drawing.Point(4, 26)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(523, 442)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "機器項目指定"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(144, 58)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(223, 16)
        Me.Label5.TabIndex = 83
        Me.Label5.Text = "(検査システム連携時のみ利用可)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(108, 125)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 16)
        Me.Label4.TabIndex = 83
        Me.Label4.Text = "(初期値: 0)"
        '
        'MsKenKouDataGridView
        '
        Me.MsKenKouDataGridView.AllowUserToAddRows = False
        Me.MsKenKouDataGridView.AllowUserToDeleteRows = False
        Me.MsKenKouDataGridView.AllowUserToResizeColumns = False
        Me.MsKenKouDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.LightCyan
        Me.MsKenKouDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle12
        Me.MsKenKouDataGridView.AutoGenerateColumns = False
        Me.MsKenKouDataGridView.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MsKenKouDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.MsKenKouDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MsKenKouDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn9})
        Me.MsKenKouDataGridView.DataSource = Me.MsKenKouBindingSource
        Me.MsKenKouDataGridView.Location = New System.Drawing.Point(196, 89)
        Me.MsKenKouDataGridView.MultiSelect = False
        Me.MsKenKouDataGridView.Name = "MsKenKouDataGridView"
        Me.MsKenKouDataGridView.ReadOnly = True
        Me.MsKenKouDataGridView.RowHeadersVisible = False
        Me.MsKenKouDataGridView.RowTemplate.Height = 36
        Me.MsKenKouDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MsKenKouDataGridView.Size = New System.Drawing.Size(289, 338)
        Me.MsKenKouDataGridView.TabIndex = 82
        Me.MsKenKouDataGridView.TabStop = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "KouCod"
        Me.DataGridViewTextBoxColumn7.HeaderText = "項目コード"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "KouMei"
        Me.DataGridViewTextBoxColumn9.HeaderText = "項目名"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 160
        '
        'MsKenKouBindingSource
        '
        Me.MsKenKouBindingSource.DataMember = "MsKenKou"
        Me.MsKenKouBindingSource.DataSource = Me.KenNetVDataSet
        '
        'KenNetVDataSet
        '
        Me.KenNetVDataSet.DataSetName = "KenNetVDataSet"
        Me.KenNetVDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DeviceNoComboBox
        '
        Me.DeviceNoComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.RgMsMasterBindingSource, "DeviceNo", True))
        Me.DeviceNoComboBox.DataSource = Me.RgMsDeviceBindingSource
        Me.DeviceNoComboBox.DisplayMember = "DeviceName"
        Me.DeviceNoComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DeviceNoComboBox.FormattingEnabled = True
        Me.DeviceNoComboBox.Location = New System.Drawing.Point(116, 21)
        Me.DeviceNoComboBox.Name = "DeviceNoComboBox"
        Me.DeviceNoComboBox.Size = New System.Drawing.Size(200, 24)
        Me.DeviceNoComboBox.TabIndex = 82
        Me.DeviceNoComboBox.TabStop = False
        Me.DeviceNoComboBox.ValueMember = "DeviceNo"
        '
        'RgMsDeviceBindingSource
        '
        Me.RgMsDeviceBindingSource.DataMember = "RgMsDevice"
        Me.RgMsDeviceBindingSource.DataSource = Me.RgCtrlDBDataSet
        '
        'DeviceFlgCheckBox
        '
        Me.DeviceFlgCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.RgMsMasterBindingSource, "DeviceFlg", True))
        Me.DeviceFlgCheckBox.Location = New System.Drawing.Point(116, 55)
        Me.DeviceFlgCheckBox.Name = "DeviceFlgCheckBox"
        Me.DeviceFlgCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.DeviceFlgCheckBox.TabIndex = 81
        Me.DeviceFlgCheckBox.TabStop = False
        Me.DeviceFlgCheckBox.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Silver
        Me.TabPage4.Controls.Add(Me.RgMsMasterDataGridView1)
        Me.TabPage4.Controls.Add(Me.Label10)
        Me.TabPage4.Controls.Add(Me.TxUseCount)
        Me.TabPage4.Controls.Add(Me.Rsv1TextBox)
        Me.TabPage4.Controls.Add(Me.DelFlgTextBox)
        Me.TabPage4.Controls.Add(DelFlgLabel)
        Me.TabPage4.Controls.Add(Me.UpMTextBox)
        Me.TabPage4.Controls.Add(UpMLabel)
        Me.TabPage4.Controls.Add(Me.UppDateTextBox)
        Me.TabPage4.Controls.Add(UppDateLabel)
        Me.TabPage4.Controls.Add(Me.AddMTextBox)
        Me.TabPage4.Controls.Add(AddMLabel)
        Me.TabPage4.Controls.Add(AddDateLabel)
        Me.TabPage4.Controls.Add(Me.Rsv3TextBox)
        Me.TabPage4.Controls.Add(Rsv3Label)
        Me.TabPage4.Controls.Add(Me.Rsv2TextBox)
        Me.TabPage4.Controls.Add(Me.AddDateTextBox)
        Me.TabPage4.Controls.Add(Rsv2Label)
        Me.TabPage4.Controls.Add(Rsv1Label)
        Me.TabPage4.Location = New System.Drawing.Point(4, 26)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(523, 442)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "登録情報"
        '
        'RgMsMasterDataGridView1
        '
        Me.RgMsMasterDataGridView1.AllowUserToAddRows = False
        Me.RgMsMasterDataGridView1.AllowUserToDeleteRows = False
        Me.RgMsMasterDataGridView1.AllowUserToResizeColumns = False
        Me.RgMsMasterDataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.LightCyan
        Me.RgMsMasterDataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.RgMsMasterDataGridView1.AutoGenerateColumns = False
        Me.RgMsMasterDataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.RgMsMasterDataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.RgMsMasterDataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.RgMsMasterDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RgMsMasterDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.Rsv3})
        Me.RgMsMasterDataGridView1.DataSource = Me.RgMsMasterBindingSource1
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(2)
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.RgMsMasterDataGridView1.DefaultCellStyle = DataGridViewCellStyle5
        Me.RgMsMasterDataGridView1.Location = New System.Drawing.Point(24, 22)
        Me.RgMsMasterDataGridView1.MultiSelect = False
        Me.RgMsMasterDataGridView1.Name = "RgMsMasterDataGridView1"
        Me.RgMsMasterDataGridView1.ReadOnly = True
        Me.RgMsMasterDataGridView1.RowHeadersVisible = False
        Me.RgMsMasterDataGridView1.RowTemplate.Height = 36
        Me.RgMsMasterDataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.RgMsMasterDataGridView1.Size = New System.Drawing.Size(481, 185)
        Me.RgMsMasterDataGridView1.TabIndex = 130
        Me.RgMsMasterDataGridView1.TabStop = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Seq"
        Me.DataGridViewTextBoxColumn5.HeaderText = "SEQ"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 67
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "DealerNo"
        Me.DataGridViewTextBoxColumn11.HeaderText = "業者ID"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 83
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "MakerSysNo"
        Me.DataGridViewTextBoxColumn12.HeaderText = "メーカーID"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 99
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "GrpSysNo"
        Me.DataGridViewTextBoxColumn13.HeaderText = "分類ID"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 83
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "ItemNo"
        Me.DataGridViewTextBoxColumn14.HeaderText = "品番"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 69
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "StdVol"
        Me.DataGridViewTextBoxColumn15.HeaderText = "規格容量"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 101
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Price"
        Me.DataGridViewTextBoxColumn16.HeaderText = "納入価格"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 101
        '
        'Rsv3
        '
        Me.Rsv3.DataPropertyName = "Rsv3"
        Me.Rsv3.HeaderText = "更新日時"
        Me.Rsv3.Name = "Rsv3"
        Me.Rsv3.ReadOnly = True
        Me.Rsv3.Width = 101
        '
        'RgMsMasterBindingSource1
        '
        Me.RgMsMasterBindingSource1.DataMember = TableName
        Me.RgMsMasterBindingSource1.DataSource = Me.RgCtrlDBDataSet1
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(21, 234)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 16)
        Me.Label10.TabIndex = 130
        Me.Label10.Text = "使用件数"
        '
        'TxUseCount
        '
        Me.TxUseCount.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxUseCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxUseCount.Location = New System.Drawing.Point(151, 232)
        Me.TxUseCount.Name = "TxUseCount"
        Me.TxUseCount.ReadOnly = True
        Me.TxUseCount.Size = New System.Drawing.Size(64, 23)
        Me.TxUseCount.TabIndex = 129
        Me.TxUseCount.TabStop = False
        Me.TxUseCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Rsv1TextBox
        '
        Me.Rsv1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsMasterBindingSource, "Rsv1", True))
        Me.Rsv1TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rsv1TextBox.Location = New System.Drawing.Point(415, 327)
        Me.Rsv1TextBox.Name = "Rsv1TextBox"
        Me.Rsv1TextBox.Size = New System.Drawing.Size(69, 23)
        Me.Rsv1TextBox.TabIndex = 114
        Me.Rsv1TextBox.Visible = False
        '
        'DelFlgTextBox
        '
        Me.DelFlgTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.DelFlgTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DelFlgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsMasterBindingSource, "DelFlg", True))
        Me.DelFlgTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DelFlgTextBox.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.DelFlgTextBox.Location = New System.Drawing.Point(151, 397)
        Me.DelFlgTextBox.Name = "DelFlgTextBox"
        Me.DelFlgTextBox.ReadOnly = True
        Me.DelFlgTextBox.Size = New System.Drawing.Size(52, 23)
        Me.DelFlgTextBox.TabIndex = 127
        Me.DelFlgTextBox.TabStop = False
        '
        'UpMTextBox
        '
        Me.UpMTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UpMTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UpMTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsMasterBindingSource, "UpM", True))
        Me.UpMTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UpMTextBox.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UpMTextBox.Location = New System.Drawing.Point(151, 364)
        Me.UpMTextBox.Name = "UpMTextBox"
        Me.UpMTextBox.ReadOnly = True
        Me.UpMTextBox.Size = New System.Drawing.Size(143, 23)
        Me.UpMTextBox.TabIndex = 125
        Me.UpMTextBox.TabStop = False
        '
        'UppDateTextBox
        '
        Me.UppDateTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UppDateTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UppDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsMasterBindingSource, "UppDate", True))
        Me.UppDateTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UppDateTextBox.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UppDateTextBox.Location = New System.Drawing.Point(151, 331)
        Me.UppDateTextBox.Name = "UppDateTextBox"
        Me.UppDateTextBox.ReadOnly = True
        Me.UppDateTextBox.Size = New System.Drawing.Size(143, 23)
        Me.UppDateTextBox.TabIndex = 123
        Me.UppDateTextBox.TabStop = False
        '
        'AddMTextBox
        '
        Me.AddMTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AddMTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddMTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsMasterBindingSource, "AddM", True))
        Me.AddMTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AddMTextBox.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.AddMTextBox.Location = New System.Drawing.Point(151, 298)
        Me.AddMTextBox.Name = "AddMTextBox"
        Me.AddMTextBox.ReadOnly = True
        Me.AddMTextBox.Size = New System.Drawing.Size(143, 23)
        Me.AddMTextBox.TabIndex = 121
        Me.AddMTextBox.TabStop = False
        '
        'Rsv3TextBox
        '
        Me.Rsv3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsMasterBindingSource, "Rsv3", True))
        Me.Rsv3TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rsv3TextBox.Location = New System.Drawing.Point(415, 393)
        Me.Rsv3TextBox.Name = "Rsv3TextBox"
        Me.Rsv3TextBox.Size = New System.Drawing.Size(69, 23)
        Me.Rsv3TextBox.TabIndex = 118
        Me.Rsv3TextBox.Visible = False
        '
        'Rsv2TextBox
        '
        Me.Rsv2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsMasterBindingSource, "Rsv2", True))
        Me.Rsv2TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rsv2TextBox.Location = New System.Drawing.Point(415, 360)
        Me.Rsv2TextBox.Name = "Rsv2TextBox"
        Me.Rsv2TextBox.Size = New System.Drawing.Size(69, 23)
        Me.Rsv2TextBox.TabIndex = 116
        Me.Rsv2TextBox.Visible = False
        '
        'AddDateTextBox
        '
        Me.AddDateTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AddDateTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsMasterBindingSource, "AddDate", True))
        Me.AddDateTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AddDateTextBox.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.AddDateTextBox.Location = New System.Drawing.Point(151, 265)
        Me.AddDateTextBox.Name = "AddDateTextBox"
        Me.AddDateTextBox.ReadOnly = True
        Me.AddDateTextBox.Size = New System.Drawing.Size(143, 23)
        Me.AddDateTextBox.TabIndex = 128
        Me.AddDateTextBox.TabStop = False
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.Silver
        Me.TabPage5.Controls.Add(Me.BtClear)
        Me.TabPage5.Controls.Add(Me.Button3)
        Me.TabPage5.Controls.Add(Me.Button2)
        Me.TabPage5.Controls.Add(Me.Button1)
        Me.TabPage5.Controls.Add(Me.ComboBox3)
        Me.TabPage5.Controls.Add(Me.ComboBox2)
        Me.TabPage5.Controls.Add(Me.ComboBox1)
        Me.TabPage5.Controls.Add(Label3)
        Me.TabPage5.Controls.Add(Label1)
        Me.TabPage5.Controls.Add(Label2)
        Me.TabPage5.Location = New System.Drawing.Point(4, 26)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(523, 442)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "抽出処理"
        '
        'BtClear
        '
        Me.BtClear.Location = New System.Drawing.Point(331, 184)
        Me.BtClear.Name = "BtClear"
        Me.BtClear.Size = New System.Drawing.Size(128, 23)
        Me.BtClear.TabIndex = 105
        Me.BtClear.TabStop = False
        Me.BtClear.Text = "抽出条件消去"
        Me.BtClear.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.LightGray
        Me.Button3.Location = New System.Drawing.Point(331, 131)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 24)
        Me.Button3.TabIndex = 102
        Me.Button3.TabStop = False
        Me.Button3.Text = "抽出Off"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.LightGray
        Me.Button2.Location = New System.Drawing.Point(331, 84)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 24)
        Me.Button2.TabIndex = 103
        Me.Button2.TabStop = False
        Me.Button2.Text = "抽出Off"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightGray
        Me.Button1.Location = New System.Drawing.Point(331, 38)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 24)
        Me.Button1.TabIndex = 104
        Me.Button1.TabStop = False
        Me.Button1.Text = "抽出Off"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(93, 132)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(213, 24)
        Me.ComboBox3.TabIndex = 101
        Me.ComboBox3.TabStop = False
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(93, 85)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(213, 24)
        Me.ComboBox2.TabIndex = 99
        Me.ComboBox2.TabStop = False
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(93, 38)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(213, 24)
        Me.ComboBox1.TabIndex = 100
        Me.ComboBox1.TabStop = False
        '
        'RgMsDealerTableAdapter
        '
        Me.RgMsDealerTableAdapter.ClearBeforeFill = True
        '
        'RgMsMakerTableAdapter
        '
        Me.RgMsMakerTableAdapter.ClearBeforeFill = True
        '
        'RgMsGroupTableAdapter
        '
        Me.RgMsGroupTableAdapter.ClearBeforeFill = True
        '
        'RgMsSysCodTableAdapter
        '
        Me.RgMsSysCodTableAdapter.ClearBeforeFill = True
        '
        'RgMsSysCodTableAdapter1
        '
        Me.RgMsSysCodTableAdapter1.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.RgMsMasterTableAdapter = Nothing
        Me.TableAdapterManager1.RgMsSysCodTableAdapter = Me.RgMsSysCodTableAdapter1
        Me.TableAdapterManager1.UpdateOrder = RgCtrl.RgCtrlDBDataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'RgMsDeviceTableAdapter
        '
        Me.RgMsDeviceTableAdapter.ClearBeforeFill = True
        '
        'MsKenKouTableAdapter
        '
        Me.MsKenKouTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager2
        '
        Me.TableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager2.MsKenKouTableAdapter = Me.MsKenKouTableAdapter
        Me.TableAdapterManager2.UpdateOrder = RgCtrl.KenNetVDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'LbSelectDsp
        '
        Me.LbSelectDsp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LbSelectDsp.AutoEllipsis = True
        Me.LbSelectDsp.BackColor = System.Drawing.Color.PaleTurquoise
        Me.LbSelectDsp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LbSelectDsp.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LbSelectDsp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbSelectDsp.Location = New System.Drawing.Point(36, 635)
        Me.LbSelectDsp.Name = "LbSelectDsp"
        Me.LbSelectDsp.Padding = New System.Windows.Forms.Padding(3)
        Me.LbSelectDsp.Size = New System.Drawing.Size(527, 26)
        Me.LbSelectDsp.TabIndex = 1
        Me.LbSelectDsp.Text = "Label1"
        Me.LbSelectDsp.Visible = False
        '
        'LbDelFlg
        '
        Me.LbDelFlg.AutoSize = True
        Me.LbDelFlg.BackColor = System.Drawing.Color.White
        Me.LbDelFlg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbDelFlg.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LbDelFlg.ForeColor = System.Drawing.Color.Red
        Me.LbDelFlg.Location = New System.Drawing.Point(392, 39)
        Me.LbDelFlg.Name = "LbDelFlg"
        Me.LbDelFlg.Padding = New System.Windows.Forms.Padding(3)
        Me.LbDelFlg.Size = New System.Drawing.Size(84, 24)
        Me.LbDelFlg.TabIndex = 94
        Me.LbDelFlg.Text = "使用不可"
        Me.LbDelFlg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbDelFlg.Visible = False
        '
        'RgMsMasterTableAdapter1
        '
        Me.RgMsMasterTableAdapter1.ClearBeforeFill = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(39, 135)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(49, 12)
        Me.Label11.TabIndex = 95
        Me.Label11.Text = "(印刷用)"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "RgSysNo"
        Me.DataGridViewTextBoxColumn1.HeaderText = "管理ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Seq"
        Me.DataGridViewTextBoxColumn2.HeaderText = "SEQ"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 50
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "RgName"
        Me.DataGridViewTextBoxColumn4.HeaderText = "試薬名称"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 200
        '
        'ItemNo
        '
        Me.ItemNo.DataPropertyName = "ItemNo"
        Me.ItemNo.HeaderText = "品番"
        Me.ItemNo.Name = "ItemNo"
        Me.ItemNo.ReadOnly = True
        Me.ItemNo.Width = 160
        '
        'StdVol
        '
        Me.StdVol.DataPropertyName = "StdVol"
        Me.StdVol.HeaderText = "規格容量"
        Me.StdVol.Name = "StdVol"
        Me.StdVol.ReadOnly = True
        Me.StdVol.Width = 160
        '
        'BarCodTyp
        '
        Me.BarCodTyp.DataPropertyName = "BarCodTyp"
        Me.BarCodTyp.HeaderText = "BC"
        Me.BarCodTyp.Name = "BarCodTyp"
        Me.BarCodTyp.ReadOnly = True
        Me.BarCodTyp.Width = 50
        '
        'RgCod
        '
        Me.RgCod.DataPropertyName = "RgCod"
        Me.RgCod.HeaderText = "バーコード"
        Me.RgCod.Name = "RgCod"
        Me.RgCod.ReadOnly = True
        Me.RgCod.Width = 160
        '
        'RgID
        '
        Me.RgID.DataPropertyName = "RgID"
        Me.RgID.HeaderText = "並び順"
        Me.RgID.Name = "RgID"
        Me.RgID.ReadOnly = True
        '
        'FmRgMsMaster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1254, 720)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.LbDelFlg)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(RgSysNoLabel)
        Me.Controls.Add(Me.RgSysNoTextBox)
        Me.Controls.Add(SeqLabel)
        Me.Controls.Add(Me.SeqTextBox)
        Me.Controls.Add(RgIDLabel)
        Me.Controls.Add(Me.RgIDTextBox)
        Me.Controls.Add(RgNameLabel)
        Me.Controls.Add(Me.RgNameTextBox)
        Me.Controls.Add(RgRyaLabel)
        Me.Controls.Add(Me.RgRyaTextBox)
        Me.Controls.Add(Me.RgMsMasterDataGridView)
        Me.Controls.Add(Me.RgMsMasterBindingNavigator)
        Me.Controls.Add(Me.LbChuMsg)
        Me.Controls.Add(Me.LbSelectDsp)
        Me.Controls.Add(Me.LbShoMsg)
        Me.Controls.Add(Me.BtSave)
        Me.Controls.Add(Me.BtDelete)
        Me.Controls.Add(Me.BtLst)
        Me.Controls.Add(Me.BtAdd)
        Me.Controls.Add(Me.BtModRi)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FmRgMsMaster"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "試薬マスター"
        CType(Me.RgCtrlDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsMasterBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RgMsMasterBindingNavigator.ResumeLayout(False)
        Me.RgMsMasterBindingNavigator.PerformLayout()
        CType(Me.RgMsMasterDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderCntNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderSetNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarCodOutNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaSetNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodStaNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodEndNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpStaNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpEndNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LotStaNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LotEndNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.RgMsGroupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsMakerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsDealerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.RgMsSysCodBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgCtrlDBDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsSysCodBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.MsKenKouDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MsKenKouBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KenNetVDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsDeviceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.RgMsMasterDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsMasterBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

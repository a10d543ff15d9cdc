<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog_NyuKo
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog_NyuKo))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RgMsMasterDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StdVol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RgMsMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RgCtrlDBDataSet = New RgCtrl.RgCtrlDBDataSet()
        Me.TxRgNameSearch = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.RgMsMasterTableAdapter = New RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsMasterTableAdapter()
        Me.TableAdapterManager = New RgCtrl.RgCtrlDBDataSetTableAdapters.TableAdapterManager()
        Me.RgDaReagentTableAdapter = New RgCtrl.RgCtrlDBDataSetTableAdapters.RgDaReagentTableAdapter()
        Me.RgMsDealerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RgMsDealerTableAdapter = New RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsDealerTableAdapter()
        Me.RgMsMakerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RgMsMakerTableAdapter = New RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsMakerTableAdapter()
        Me.RgMsGroupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RgMsGroupTableAdapter = New RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsGroupTableAdapter()
        Me.RgMsDeviceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RgMsDeviceTableAdapter = New RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsDeviceTableAdapter()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ExpDate = New System.Windows.Forms.DateTimePicker()
        Me.TxRgSysNo = New System.Windows.Forms.TextBox()
        Me.TxRgName = New System.Windows.Forms.TextBox()
        Me.TxItemNo = New System.Windows.Forms.TextBox()
        Me.TxStdVol = New System.Windows.Forms.TextBox()
        Me.TxLotNo = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.RgMsMasterDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgMsMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgCtrlDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgMsDealerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgMsMakerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgMsGroupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgMsDeviceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label2.ForeColor = System.Drawing.Color.Black
        Label2.Location = New System.Drawing.Point(32, 56)
        Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(67, 15)
        Label2.TabIndex = 106
        Label2.Text = "業者指定"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label3.ForeColor = System.Drawing.Color.Black
        Label3.Location = New System.Drawing.Point(32, 120)
        Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(67, 15)
        Label3.TabIndex = 108
        Label3.Text = "機器指定"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label1.ForeColor = System.Drawing.Color.Black
        Label1.Location = New System.Drawing.Point(32, 88)
        Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(67, 15)
        Label1.TabIndex = 107
        Label1.Text = "分類指定"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(13, 333)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(339, 64)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.BackgroundImage = CType(resources.GetObject("Cancel_Button.BackgroundImage"), System.Drawing.Image)
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(9, 7)
        Me.Cancel_Button.Margin = New System.Windows.Forms.Padding(4)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(150, 50)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "キャンセル"
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.BackgroundImage = CType(resources.GetObject("OK_Button.BackgroundImage"), System.Drawing.Image)
        Me.OK_Button.Location = New System.Drawing.Point(179, 7)
        Me.OK_Button.Margin = New System.Windows.Forms.Padding(4)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(150, 50)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "試薬選択"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RgMsMasterDataGridView)
        Me.GroupBox1.Controls.Add(Me.TxRgNameSearch)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Label2)
        Me.GroupBox1.Controls.Add(Me.ComboBox3)
        Me.GroupBox1.Controls.Add(Label3)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(380, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(388, 387)
        Me.GroupBox1.TabIndex = 121
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "試薬検索"
        '
        'RgMsMasterDataGridView
        '
        Me.RgMsMasterDataGridView.AllowUserToAddRows = False
        Me.RgMsMasterDataGridView.AllowUserToDeleteRows = False
        Me.RgMsMasterDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.LightCyan
        Me.RgMsMasterDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.RgMsMasterDataGridView.AutoGenerateColumns = False
        Me.RgMsMasterDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.RgMsMasterDataGridView.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RgMsMasterDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.RgMsMasterDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RgMsMasterDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn4, Me.StdVol, Me.ItemNo})
        Me.RgMsMasterDataGridView.DataSource = Me.RgMsMasterBindingSource
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle15.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.Padding = New System.Windows.Forms.Padding(3)
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.RgMsMasterDataGridView.DefaultCellStyle = DataGridViewCellStyle15
        Me.RgMsMasterDataGridView.Location = New System.Drawing.Point(6, 148)
        Me.RgMsMasterDataGridView.MultiSelect = False
        Me.RgMsMasterDataGridView.Name = "RgMsMasterDataGridView"
        Me.RgMsMasterDataGridView.ReadOnly = True
        Me.RgMsMasterDataGridView.RowHeadersVisible = False
        Me.RgMsMasterDataGridView.RowTemplate.Height = 36
        Me.RgMsMasterDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.RgMsMasterDataGridView.Size = New System.Drawing.Size(372, 233)
        Me.RgMsMasterDataGridView.TabIndex = 119
        Me.RgMsMasterDataGridView.TabStop = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "RgSysNo"
        Me.DataGridViewTextBoxColumn1.Frozen = True
        Me.DataGridViewTextBoxColumn1.HeaderText = "管理ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 80
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "RgName"
        Me.DataGridViewTextBoxColumn4.HeaderText = "試薬名称"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 300
        '
        'StdVol
        '
        Me.StdVol.DataPropertyName = "StdVol"
        Me.StdVol.HeaderText = "規格容量"
        Me.StdVol.Name = "StdVol"
        Me.StdVol.ReadOnly = True
        Me.StdVol.Width = 160
        '
        'ItemNo
        '
        Me.ItemNo.DataPropertyName = "ItemNo"
        Me.ItemNo.HeaderText = "品番"
        Me.ItemNo.Name = "ItemNo"
        Me.ItemNo.ReadOnly = True
        Me.ItemNo.Width = 160
        '
        'RgMsMasterBindingSource
        '
        Me.RgMsMasterBindingSource.DataMember = "RgMsMaster"
        Me.RgMsMasterBindingSource.DataSource = Me.RgCtrlDBDataSet
        '
        'RgCtrlDBDataSet
        '
        Me.RgCtrlDBDataSet.DataSetName = "RgCtrlDBDataSet"
        Me.RgCtrlDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TxRgNameSearch
        '
        Me.TxRgNameSearch.ForeColor = System.Drawing.Color.Black
        Me.TxRgNameSearch.Location = New System.Drawing.Point(110, 23)
        Me.TxRgNameSearch.Name = "TxRgNameSearch"
        Me.TxRgNameSearch.Size = New System.Drawing.Size(180, 23)
        Me.TxRgNameSearch.TabIndex = 117
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(32, 26)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 15)
        Me.Label7.TabIndex = 118
        Me.Label7.Text = "名称検索"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.ForeColor = System.Drawing.Color.Black
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(110, 53)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(180, 24)
        Me.ComboBox1.TabIndex = 110
        Me.ComboBox1.TabStop = False
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.ForeColor = System.Drawing.Color.Black
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(110, 117)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(180, 24)
        Me.ComboBox3.TabIndex = 111
        Me.ComboBox3.TabStop = False
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.ForeColor = System.Drawing.Color.Black
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(110, 85)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(180, 24)
        Me.ComboBox2.TabIndex = 109
        Me.ComboBox2.TabStop = False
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
        'RgMsDealerBindingSource
        '
        Me.RgMsDealerBindingSource.DataMember = "RgMsDealer"
        Me.RgMsDealerBindingSource.DataSource = Me.RgCtrlDBDataSet
        '
        'RgMsDealerTableAdapter
        '
        Me.RgMsDealerTableAdapter.ClearBeforeFill = True
        '
        'RgMsMakerBindingSource
        '
        Me.RgMsMakerBindingSource.DataMember = "RgMsMaker"
        Me.RgMsMakerBindingSource.DataSource = Me.RgCtrlDBDataSet
        '
        'RgMsMakerTableAdapter
        '
        Me.RgMsMakerTableAdapter.ClearBeforeFill = True
        '
        'RgMsGroupBindingSource
        '
        Me.RgMsGroupBindingSource.DataMember = "RgMsGroup"
        Me.RgMsGroupBindingSource.DataSource = Me.RgCtrlDBDataSet
        '
        'RgMsGroupTableAdapter
        '
        Me.RgMsGroupTableAdapter.ClearBeforeFill = True
        '
        'RgMsDeviceBindingSource
        '
        Me.RgMsDeviceBindingSource.DataMember = "RgMsDevice"
        Me.RgMsDeviceBindingSource.DataSource = Me.RgCtrlDBDataSet
        '
        'RgMsDeviceTableAdapter
        '
        Me.RgMsDeviceTableAdapter.ClearBeforeFill = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 75.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label5, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label6, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label8, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label9, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label10, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.ExpDate, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.TxRgSysNo, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TxRgName, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TxItemNo, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.TxStdVol, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.TxLotNo, 1, 5)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(10, 26)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 6
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(342, 206)
        Me.TableLayoutPanel2.TabIndex = 122
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 3)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 16)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "管理ID"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 37)
        Me.Label5.Margin = New System.Windows.Forms.Padding(3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 16)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "試薬名"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(3, 71)
        Me.Label6.Margin = New System.Windows.Forms.Padding(3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 16)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "品番"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(3, 105)
        Me.Label8.Margin = New System.Windows.Forms.Padding(3)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 16)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "規格容量"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(3, 139)
        Me.Label9.Margin = New System.Windows.Forms.Padding(3)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 16)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "使用期限"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(3, 173)
        Me.Label10.Margin = New System.Windows.Forms.Padding(3)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(49, 16)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "LotNo"
        '
        'ExpDate
        '
        Me.ExpDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ExpDate.Location = New System.Drawing.Point(88, 139)
        Me.ExpDate.Name = "ExpDate"
        Me.ExpDate.Size = New System.Drawing.Size(128, 23)
        Me.ExpDate.TabIndex = 1
        '
        'TxRgSysNo
        '
        Me.TxRgSysNo.BackColor = System.Drawing.Color.White
        Me.TxRgSysNo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxRgSysNo.Location = New System.Drawing.Point(88, 3)
        Me.TxRgSysNo.Name = "TxRgSysNo"
        Me.TxRgSysNo.ReadOnly = True
        Me.TxRgSysNo.Size = New System.Drawing.Size(251, 23)
        Me.TxRgSysNo.TabIndex = 2
        Me.TxRgSysNo.TabStop = False
        '
        'TxRgName
        '
        Me.TxRgName.BackColor = System.Drawing.Color.White
        Me.TxRgName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxRgName.Location = New System.Drawing.Point(88, 37)
        Me.TxRgName.Name = "TxRgName"
        Me.TxRgName.ReadOnly = True
        Me.TxRgName.Size = New System.Drawing.Size(251, 23)
        Me.TxRgName.TabIndex = 2
        Me.TxRgName.TabStop = False
        '
        'TxItemNo
        '
        Me.TxItemNo.BackColor = System.Drawing.Color.White
        Me.TxItemNo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxItemNo.Location = New System.Drawing.Point(88, 71)
        Me.TxItemNo.Name = "TxItemNo"
        Me.TxItemNo.ReadOnly = True
        Me.TxItemNo.Size = New System.Drawing.Size(251, 23)
        Me.TxItemNo.TabIndex = 2
        Me.TxItemNo.TabStop = False
        '
        'TxStdVol
        '
        Me.TxStdVol.BackColor = System.Drawing.Color.White
        Me.TxStdVol.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxStdVol.Location = New System.Drawing.Point(88, 105)
        Me.TxStdVol.Name = "TxStdVol"
        Me.TxStdVol.ReadOnly = True
        Me.TxStdVol.Size = New System.Drawing.Size(251, 23)
        Me.TxStdVol.TabIndex = 2
        Me.TxStdVol.TabStop = False
        '
        'TxLotNo
        '
        Me.TxLotNo.BackColor = System.Drawing.Color.White
        Me.TxLotNo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxLotNo.Location = New System.Drawing.Point(88, 173)
        Me.TxLotNo.Name = "TxLotNo"
        Me.TxLotNo.Size = New System.Drawing.Size(251, 23)
        Me.TxLotNo.TabIndex = 2
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TableLayoutPanel2)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(358, 255)
        Me.GroupBox2.TabIndex = 123
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "試薬情報"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.HotPink
        Me.Label11.Location = New System.Drawing.Point(62, 280)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(241, 32)
        Me.Label11.TabIndex = 124
        Me.Label11.Text = "使用期限とLotNoを入力して" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "試薬選択ボタンをクリックしてください。"
        '
        'Dialog_NyuKo
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(780, 410)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog_NyuKo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "選択入庫"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.RgMsMasterDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgCtrlDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsDealerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsMakerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsGroupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsDeviceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TxRgNameSearch As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents RgCtrlDBDataSet As RgCtrl.RgCtrlDBDataSet
    Friend WithEvents RgMsMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RgMsMasterTableAdapter As RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsMasterTableAdapter
    Friend WithEvents TableAdapterManager As RgCtrl.RgCtrlDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents RgDaReagentTableAdapter As RgCtrl.RgCtrlDBDataSetTableAdapters.RgDaReagentTableAdapter
    Friend WithEvents RgMsDealerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RgMsDealerTableAdapter As RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsDealerTableAdapter
    Friend WithEvents RgMsMakerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RgMsMakerTableAdapter As RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsMakerTableAdapter
    Friend WithEvents RgMsGroupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RgMsGroupTableAdapter As RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsGroupTableAdapter
    Friend WithEvents RgMsDeviceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RgMsDeviceTableAdapter As RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsDeviceTableAdapter
    Friend WithEvents RgMsMasterDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StdVol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ExpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents TxRgSysNo As System.Windows.Forms.TextBox
    Friend WithEvents TxRgName As System.Windows.Forms.TextBox
    Friend WithEvents TxItemNo As System.Windows.Forms.TextBox
    Friend WithEvents TxStdVol As System.Windows.Forms.TextBox
    Friend WithEvents TxLotNo As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label

End Class

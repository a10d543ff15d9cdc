<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmChuMonLst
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BtModri = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.RgCtrlDBDataSet = New RgCtrl.RgCtrlDBDataSet()
        Me.RgMsMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RgMsMasterTableAdapter = New RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsMasterTableAdapter()
        Me.TableAdapterManager = New RgCtrl.RgCtrlDBDataSetTableAdapters.TableAdapterManager()
        Me.RgDaReagentTableAdapter = New RgCtrl.RgCtrlDBDataSetTableAdapters.RgDaReagentTableAdapter()
        Me.RgMsDealerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RgMsDealerTableAdapter = New RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsDealerTableAdapter()
        Me.RgMsGroupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RgMsGroupTableAdapter = New RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsGroupTableAdapter()
        Me.RgMsDeviceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RgMsDeviceTableAdapter = New RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsDeviceTableAdapter()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CbHaChu = New System.Windows.Forms.CheckBox()
        Me.BtHaChu = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Pd1 = New System.Drawing.Printing.PrintDocument()
        Me.RgMsSysCodTableAdapter = New RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsSysCodTableAdapter()
        Me.RgMsSysCodBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.RgCtrlDBDataSet1 = New RgCtrl.RgCtrlDBDataSet1()
        Me.RgMsSysCodBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.RgMsSysCodTableAdapter1 = New RgCtrl.RgCtrlDBDataSet1TableAdapters.RgMsSysCodTableAdapter()
        Dim Label3 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgCtrlDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgMsMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgMsDealerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgMsGroupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgMsDeviceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.RgMsSysCodBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgCtrlDBDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgMsSysCodBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label3.ForeColor = System.Drawing.Color.White
        Label3.Location = New System.Drawing.Point(511, 26)
        Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(40, 16)
        Label3.TabIndex = 108
        Label3.Text = "機器"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label1.ForeColor = System.Drawing.Color.White
        Label1.Location = New System.Drawing.Point(261, 26)
        Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(40, 16)
        Label1.TabIndex = 107
        Label1.Text = "分類"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label2.ForeColor = System.Drawing.Color.White
        Label2.Location = New System.Drawing.Point(13, 26)
        Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(40, 16)
        Label2.TabIndex = 106
        Label2.Text = "業者"
        '
        'BtModri
        '
        Me.BtModri.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtModri.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtModri.BackgroundImage = My.Resources.Resources.Button150_50
        Me.BtModri.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtModri.Location = New System.Drawing.Point(19, 657)
        Me.BtModri.Margin = New System.Windows.Forms.Padding(4)
        Me.BtModri.Name = "BtModri"
        Me.BtModri.Size = New System.Drawing.Size(150, 50)
        Me.BtModri.TabIndex = 0
        Me.BtModri.Text = "戻 る (ESC)"
        Me.BtModri.UseVisualStyleBackColor = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightCyan
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.Padding = New System.Windows.Forms.Padding(3)
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.Location = New System.Drawing.Point(20, 77)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowTemplate.Height = 36
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView1.Size = New System.Drawing.Size(1211, 552)
        Me.DataGridView1.TabIndex = 2
        '
        'RgCtrlDBDataSet
        '
        Me.RgCtrlDBDataSet.DataSetName = "RgCtrlDBDataSet"
        Me.RgCtrlDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RgMsMasterBindingSource
        '
        Me.RgMsMasterBindingSource.DataMember = "RgMsMaster"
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
        'RgMsDealerBindingSource
        '
        Me.RgMsDealerBindingSource.DataMember = "RgMsDealer"
        Me.RgMsDealerBindingSource.DataSource = Me.RgCtrlDBDataSet
        '
        'RgMsDealerTableAdapter
        '
        Me.RgMsDealerTableAdapter.ClearBeforeFill = True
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
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(559, 23)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(180, 24)
        Me.ComboBox3.TabIndex = 111
        Me.ComboBox3.TabStop = False
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(309, 23)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(180, 24)
        Me.ComboBox2.TabIndex = 109
        Me.ComboBox2.TabStop = False
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(61, 23)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(180, 24)
        Me.ComboBox1.TabIndex = 110
        Me.ComboBox1.TabStop = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = " yyyy年M月d日 (ddd)"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(90, 33)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(184, 23)
        Me.DateTimePicker1.TabIndex = 117
        Me.DateTimePicker1.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(28, 38)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 16)
        Me.Label4.TabIndex = 118
        Me.Label4.Text = "発注日"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CbHaChu)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Label2)
        Me.GroupBox1.Controls.Add(Me.ComboBox3)
        Me.GroupBox1.Controls.Add(Label3)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(324, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(897, 58)
        Me.GroupBox1.TabIndex = 120
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "表示条件"
        '
        'CbHaChu
        '
        Me.CbHaChu.AutoSize = True
        Me.CbHaChu.Checked = True
        Me.CbHaChu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbHaChu.Location = New System.Drawing.Point(769, 25)
        Me.CbHaChu.Name = "CbHaChu"
        Me.CbHaChu.Size = New System.Drawing.Size(118, 20)
        Me.CbHaChu.TabIndex = 112
        Me.CbHaChu.Text = "未発注分のみ"
        Me.CbHaChu.UseVisualStyleBackColor = True
        '
        'BtHaChu
        '
        Me.BtHaChu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtHaChu.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtHaChu.BackgroundImage = My.Resources.Resources.Button150_50
        Me.BtHaChu.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtHaChu.Location = New System.Drawing.Point(1081, 657)
        Me.BtHaChu.Margin = New System.Windows.Forms.Padding(4)
        Me.BtHaChu.Name = "BtHaChu"
        Me.BtHaChu.Size = New System.Drawing.Size(150, 50)
        Me.BtHaChu.TabIndex = 123
        Me.BtHaChu.Text = "発注処理(F12)"
        Me.BtHaChu.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Pink
        Me.Label10.Location = New System.Drawing.Point(780, 637)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(451, 16)
        Me.Label10.TabIndex = 124
        Me.Label10.Text = "※発注取消は、「未発注分のみ」表示状態を解除し、発注日をクリック"
        '
        'Pd1
        '
        '
        'RgMsSysCodTableAdapter
        '
        Me.RgMsSysCodTableAdapter.ClearBeforeFill = True
        '
        'RgMsSysCodBindingSource
        '
        Me.RgMsSysCodBindingSource.DataMember = "RgMsSysCod"
        Me.RgMsSysCodBindingSource.DataSource = Me.RgCtrlDBDataSet
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.Color.Gainsboro
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(177, 657)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 50)
        Me.Button1.TabIndex = 0
        Me.Button1.TabStop = False
        Me.Button1.Text = "業者発注"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.Color.Gainsboro
        Me.Button2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2.Location = New System.Drawing.Point(305, 657)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(120, 50)
        Me.Button2.TabIndex = 0
        Me.Button2.TabStop = False
        Me.Button2.Text = "業者発注"
        Me.Button2.UseVisualStyleBackColor = False
        Me.Button2.Visible = False
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.Color.Gainsboro
        Me.Button3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3.Location = New System.Drawing.Point(433, 657)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(120, 50)
        Me.Button3.TabIndex = 0
        Me.Button3.TabStop = False
        Me.Button3.Text = "業者発注"
        Me.Button3.UseVisualStyleBackColor = False
        Me.Button3.Visible = False
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button4.BackColor = System.Drawing.Color.Gainsboro
        Me.Button4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button4.Location = New System.Drawing.Point(561, 657)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(120, 50)
        Me.Button4.TabIndex = 0
        Me.Button4.TabStop = False
        Me.Button4.Text = "業者発注"
        Me.Button4.UseVisualStyleBackColor = False
        Me.Button4.Visible = False
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button5.BackColor = System.Drawing.Color.Gainsboro
        Me.Button5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button5.Location = New System.Drawing.Point(689, 657)
        Me.Button5.Margin = New System.Windows.Forms.Padding(4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(120, 50)
        Me.Button5.TabIndex = 0
        Me.Button5.TabStop = False
        Me.Button5.Text = "業者発注"
        Me.Button5.UseVisualStyleBackColor = False
        Me.Button5.Visible = False
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button6.BackColor = System.Drawing.Color.Gainsboro
        Me.Button6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button6.Location = New System.Drawing.Point(817, 657)
        Me.Button6.Margin = New System.Windows.Forms.Padding(4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(120, 50)
        Me.Button6.TabIndex = 0
        Me.Button6.TabStop = False
        Me.Button6.Text = "業者発注"
        Me.Button6.UseVisualStyleBackColor = False
        Me.Button6.Visible = False
        '
        'Button7
        '
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button7.BackColor = System.Drawing.Color.Gainsboro
        Me.Button7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button7.Location = New System.Drawing.Point(943, 657)
        Me.Button7.Margin = New System.Windows.Forms.Padding(4)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(120, 50)
        Me.Button7.TabIndex = 0
        Me.Button7.TabStop = False
        Me.Button7.Text = "業者発注"
        Me.Button7.UseVisualStyleBackColor = False
        Me.Button7.Visible = False
        '
        'RgCtrlDBDataSet1
        '
        Me.RgCtrlDBDataSet1.DataSetName = "RgCtrlDBDataSet1"
        Me.RgCtrlDBDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RgMsSysCodBindingSource1
        '
        Me.RgMsSysCodBindingSource1.DataMember = "RgMsSysCod"
        Me.RgMsSysCodBindingSource1.DataSource = Me.RgCtrlDBDataSet1
        '
        'RgMsSysCodTableAdapter1
        '
        Me.RgMsSysCodTableAdapter1.ClearBeforeFill = True
        '
        'FmChuMonLst
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(1254, 720)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.BtHaChu)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.BtModri)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FmChuMonLst"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "発注処理"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgCtrlDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsDealerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsGroupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsDeviceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.RgMsSysCodBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgCtrlDBDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsSysCodBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtModri As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents RgCtrlDBDataSet As RgCtrl.RgCtrlDBDataSet
    Friend WithEvents RgMsMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RgMsMasterTableAdapter As RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsMasterTableAdapter
    Friend WithEvents TableAdapterManager As RgCtrl.RgCtrlDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents RgDaReagentTableAdapter As RgCtrl.RgCtrlDBDataSetTableAdapters.RgDaReagentTableAdapter
    Friend WithEvents RgMsDealerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RgMsDealerTableAdapter As RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsDealerTableAdapter
    Friend WithEvents RgMsGroupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RgMsGroupTableAdapter As RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsGroupTableAdapter
    Friend WithEvents RgMsDeviceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RgMsDeviceTableAdapter As RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsDeviceTableAdapter
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents BtHaChu As System.Windows.Forms.Button
    Friend WithEvents CbHaChu As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Pd1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents RgMsSysCodTableAdapter As RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsSysCodTableAdapter
    Friend WithEvents RgMsSysCodBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents RgCtrlDBDataSet1 As RgCtrl.RgCtrlDBDataSet1
    Friend WithEvents RgMsSysCodBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents RgMsSysCodTableAdapter1 As RgCtrl.RgCtrlDBDataSet1TableAdapters.RgMsSysCodTableAdapter
End Class

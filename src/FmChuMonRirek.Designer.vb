<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmChuMonRirek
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
        Dim Label3 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Me.BtReSet = New System.Windows.Forms.Button()
        Me.TxRgNameSearch = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxRgText = New System.Windows.Forms.TextBox()
        Me.BtHaChu = New System.Windows.Forms.Button()
        Me.Pd1 = New System.Drawing.Printing.PrintDocument()
        Me.RgMsSysCodTableAdapter = New RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsSysCodTableAdapter()
        Me.RgMsSysCodBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.BtLst = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LbKikan = New System.Windows.Forms.Label()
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
        Me.SuspendLayout()
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label3.ForeColor = System.Drawing.Color.White
        Label3.Location = New System.Drawing.Point(513, 67)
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
        Label1.Location = New System.Drawing.Point(263, 67)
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
        Label2.Location = New System.Drawing.Point(15, 67)
        Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(40, 16)
        Label2.TabIndex = 106
        Label2.Text = "業者"
        '
        'BtModri
        '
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
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.LightCyan
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.Padding = New System.Windows.Forms.Padding(3)
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView1.Location = New System.Drawing.Point(20, 118)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowTemplate.Height = 36
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView1.Size = New System.Drawing.Size(1211, 531)
        Me.DataGridView1.TabIndex = 2
        Me.DataGridView1.TabStop = False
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
        Me.ComboBox3.Location = New System.Drawing.Point(561, 64)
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
        Me.ComboBox2.Location = New System.Drawing.Point(311, 64)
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
        Me.ComboBox1.Location = New System.Drawing.Point(63, 64)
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
        Me.DateTimePicker1.Location = New System.Drawing.Point(106, 33)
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
        Me.Label4.Size = New System.Drawing.Size(72, 16)
        Me.Label4.TabIndex = 118
        Me.Label4.Text = "検索開始"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.BtReSet)
        Me.GroupBox1.Controls.Add(Me.TxRgNameSearch)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.TxRgText)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Label2)
        Me.GroupBox1.Controls.Add(Me.ComboBox3)
        Me.GroupBox1.Controls.Add(Label3)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(324, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(897, 99)
        Me.GroupBox1.TabIndex = 120
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "検索条件"
        '
        'BtReSet
        '
        Me.BtReSet.BackColor = System.Drawing.Color.Silver
        Me.BtReSet.Location = New System.Drawing.Point(774, 23)
        Me.BtReSet.Name = "BtReSet"
        Me.BtReSet.Size = New System.Drawing.Size(101, 57)
        Me.BtReSet.TabIndex = 125
        Me.BtReSet.Text = "検索解除"
        Me.BtReSet.UseVisualStyleBackColor = False
        '
        'TxRgNameSearch
        '
        Me.TxRgNameSearch.Location = New System.Drawing.Point(561, 21)
        Me.TxRgNameSearch.Name = "TxRgNameSearch"
        Me.TxRgNameSearch.Size = New System.Drawing.Size(180, 23)
        Me.TxRgNameSearch.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(513, 26)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 16)
        Me.Label8.TabIndex = 124
        Me.Label8.Text = "名称"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(353, 29)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(138, 13)
        Me.Label6.TabIndex = 122
        Me.Label6.Text = "(管理ID、バーコード読込)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(15, 28)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 16)
        Me.Label7.TabIndex = 121
        Me.Label7.Text = "試薬"
        '
        'TxRgText
        '
        Me.TxRgText.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxRgText.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxRgText.Location = New System.Drawing.Point(63, 23)
        Me.TxRgText.Margin = New System.Windows.Forms.Padding(4)
        Me.TxRgText.Name = "TxRgText"
        Me.TxRgText.Size = New System.Drawing.Size(283, 23)
        Me.TxRgText.TabIndex = 1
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
        Me.BtHaChu.TabStop = False
        Me.BtHaChu.Text = "印刷処理(F12)"
        Me.BtHaChu.UseVisualStyleBackColor = False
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
        'DateTimePicker2
        '
        Me.DateTimePicker2.CustomFormat = " yyyy年M月d日 (ddd)"
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker2.Location = New System.Drawing.Point(106, 71)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(184, 23)
        Me.DateTimePicker2.TabIndex = 117
        Me.DateTimePicker2.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(28, 76)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 16)
        Me.Label5.TabIndex = 118
        Me.Label5.Text = "検索終了"
        '
        'BtLst
        '
        Me.BtLst.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtLst.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtLst.BackgroundImage = My.Resources.Resources.Button150_50
        Me.BtLst.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtLst.Location = New System.Drawing.Point(176, 656)
        Me.BtLst.Name = "BtLst"
        Me.BtLst.Size = New System.Drawing.Size(150, 50)
        Me.BtLst.TabIndex = 124
        Me.BtLst.TabStop = False
        Me.BtLst.Text = "リスト出力 (F1)"
        Me.BtLst.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Pink
        Me.Label10.Location = New System.Drawing.Point(716, 662)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(358, 16)
        Me.Label10.TabIndex = 125
        Me.Label10.Text = "※「納品済み」とする場合、該当試薬の納品日をクリック"
        '
        'LbKikan
        '
        Me.LbKikan.AutoSize = True
        Me.LbKikan.ForeColor = System.Drawing.Color.Yellow
        Me.LbKikan.Location = New System.Drawing.Point(28, 9)
        Me.LbKikan.Name = "LbKikan"
        Me.LbKikan.Size = New System.Drawing.Size(133, 16)
        Me.LbKikan.TabIndex = 126
        Me.LbKikan.Text = "期間指定： 注文日"
        '
        'FmChuMonRirek
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(1254, 720)
        Me.Controls.Add(Me.LbKikan)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.BtLst)
        Me.Controls.Add(Me.BtHaChu)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.BtModri)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FmChuMonRirek"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "注文履歴"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgCtrlDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsDealerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsGroupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsDeviceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.RgMsSysCodBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents Pd1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents RgMsSysCodTableAdapter As RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsSysCodTableAdapter
    Friend WithEvents RgMsSysCodBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxRgText As System.Windows.Forms.TextBox
    Friend WithEvents TxRgNameSearch As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents BtLst As System.Windows.Forms.Button
    Friend WithEvents BtReSet As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LbKikan As System.Windows.Forms.Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmRgMsDevice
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
        Dim DeviceNoLabel As System.Windows.Forms.Label
        Dim DeviceNameLabel As System.Windows.Forms.Label
        Dim Rsv1Label As System.Windows.Forms.Label
        Dim Rsv2Label As System.Windows.Forms.Label
        Dim Rsv3Label As System.Windows.Forms.Label
        Dim AddDateLabel As System.Windows.Forms.Label
        Dim AddMLabel As System.Windows.Forms.Label
        Dim UppDateLabel As System.Windows.Forms.Label
        Dim UpMLabel As System.Windows.Forms.Label
        Dim DelFlgLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FmRgMsDevice))
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BtModRi = New System.Windows.Forms.Button()
        Me.BtAdd = New System.Windows.Forms.Button()
        Me.BtDelete = New System.Windows.Forms.Button()
        Me.BtSave = New System.Windows.Forms.Button()
        Me.BtLst = New System.Windows.Forms.Button()
        Me.LbShoMsg = New System.Windows.Forms.Label()
        Me.LbChuMsg = New System.Windows.Forms.Label()
        Me.RgCtrlDBDataSet = New RgCtrl.RgCtrlDBDataSet()
        Me.RgMsDeviceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RgMsDeviceTableAdapter = New RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsDeviceTableAdapter()
        Me.TableAdapterManager = New RgCtrl.RgCtrlDBDataSetTableAdapters.TableAdapterManager()
        Me.RgMsDeviceBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.DeviceNoTextBox = New System.Windows.Forms.TextBox()
        Me.DeviceNameTextBox = New System.Windows.Forms.TextBox()
        Me.Rsv1TextBox = New System.Windows.Forms.TextBox()
        Me.Rsv2TextBox = New System.Windows.Forms.TextBox()
        Me.Rsv3TextBox = New System.Windows.Forms.TextBox()
        Me.AddDateTextBox = New System.Windows.Forms.TextBox()
        Me.AddMTextBox = New System.Windows.Forms.TextBox()
        Me.UppDateTextBox = New System.Windows.Forms.TextBox()
        Me.UpMTextBox = New System.Windows.Forms.TextBox()
        Me.DelFlgTextBox = New System.Windows.Forms.TextBox()
        Me.RgMsDeviceDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        DeviceNoLabel = New System.Windows.Forms.Label()
        DeviceNameLabel = New System.Windows.Forms.Label()
        Rsv1Label = New System.Windows.Forms.Label()
        Rsv2Label = New System.Windows.Forms.Label()
        Rsv3Label = New System.Windows.Forms.Label()
        AddDateLabel = New System.Windows.Forms.Label()
        AddMLabel = New System.Windows.Forms.Label()
        UppDateLabel = New System.Windows.Forms.Label()
        UpMLabel = New System.Windows.Forms.Label()
        DelFlgLabel = New System.Windows.Forms.Label()
        CType(Me.RgCtrlDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgMsDeviceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgMsDeviceBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RgMsDeviceBindingNavigator.SuspendLayout()
        CType(Me.RgMsDeviceDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DeviceNoLabel
        '
        DeviceNoLabel.AutoSize = True
        DeviceNoLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DeviceNoLabel.Location = New System.Drawing.Point(29, 54)
        DeviceNoLabel.Name = "DeviceNoLabel"
        DeviceNoLabel.Size = New System.Drawing.Size(86, 16)
        DeviceNoLabel.TabIndex = 8
        DeviceNoLabel.Text = "使用機器ID"
        '
        'DeviceNameLabel
        '
        DeviceNameLabel.AutoSize = True
        DeviceNameLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DeviceNameLabel.Location = New System.Drawing.Point(29, 95)
        DeviceNameLabel.Name = "DeviceNameLabel"
        DeviceNameLabel.Size = New System.Drawing.Size(56, 16)
        DeviceNameLabel.TabIndex = 10
        DeviceNameLabel.Text = "機器名"
        '
        'Rsv1Label
        '
        Rsv1Label.AutoSize = True
        Rsv1Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Rsv1Label.Location = New System.Drawing.Point(29, 136)
        Rsv1Label.Name = "Rsv1Label"
        Rsv1Label.Size = New System.Drawing.Size(48, 16)
        Rsv1Label.TabIndex = 12
        Rsv1Label.Text = "予備1"
        '
        'Rsv2Label
        '
        Rsv2Label.AutoSize = True
        Rsv2Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Rsv2Label.Location = New System.Drawing.Point(29, 185)
        Rsv2Label.Name = "Rsv2Label"
        Rsv2Label.Size = New System.Drawing.Size(44, 16)
        Rsv2Label.TabIndex = 14
        Rsv2Label.Text = "Rsv2:"
        Rsv2Label.Visible = False
        '
        'Rsv3Label
        '
        Rsv3Label.AutoSize = True
        Rsv3Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Rsv3Label.Location = New System.Drawing.Point(29, 226)
        Rsv3Label.Name = "Rsv3Label"
        Rsv3Label.Size = New System.Drawing.Size(44, 16)
        Rsv3Label.TabIndex = 16
        Rsv3Label.Text = "Rsv3:"
        Rsv3Label.Visible = False
        '
        'AddDateLabel
        '
        AddDateLabel.AutoSize = True
        AddDateLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        AddDateLabel.Location = New System.Drawing.Point(29, 267)
        AddDateLabel.Name = "AddDateLabel"
        AddDateLabel.Size = New System.Drawing.Size(72, 16)
        AddDateLabel.TabIndex = 18
        AddDateLabel.Text = "作成日時"
        '
        'AddMLabel
        '
        AddMLabel.AutoSize = True
        AddMLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        AddMLabel.Location = New System.Drawing.Point(29, 308)
        AddMLabel.Name = "AddMLabel"
        AddMLabel.Size = New System.Drawing.Size(56, 16)
        AddMLabel.TabIndex = 20
        AddMLabel.Text = "作成者"
        '
        'UppDateLabel
        '
        UppDateLabel.AutoSize = True
        UppDateLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        UppDateLabel.Location = New System.Drawing.Point(29, 349)
        UppDateLabel.Name = "UppDateLabel"
        UppDateLabel.Size = New System.Drawing.Size(104, 16)
        UppDateLabel.TabIndex = 22
        UppDateLabel.Text = "最終更新日時"
        '
        'UpMLabel
        '
        UpMLabel.AutoSize = True
        UpMLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        UpMLabel.Location = New System.Drawing.Point(29, 390)
        UpMLabel.Name = "UpMLabel"
        UpMLabel.Size = New System.Drawing.Size(56, 16)
        UpMLabel.TabIndex = 24
        UpMLabel.Text = "更新者"
        '
        'DelFlgLabel
        '
        DelFlgLabel.AutoSize = True
        DelFlgLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DelFlgLabel.Location = New System.Drawing.Point(29, 431)
        DelFlgLabel.Name = "DelFlgLabel"
        DelFlgLabel.Size = New System.Drawing.Size(56, 16)
        DelFlgLabel.TabIndex = 26
        DelFlgLabel.Text = "Del Flg:"
        DelFlgLabel.Visible = False
        '
        'BtModRi
        '
        Me.BtModRi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtModRi.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtModRi.BackgroundImage = My.Resources.Resources.Button150_50
        Me.BtModRi.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtModRi.Location = New System.Drawing.Point(32, 647)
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
        Me.BtAdd.Location = New System.Drawing.Point(727, 647)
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
        Me.BtDelete.Location = New System.Drawing.Point(883, 647)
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
        Me.BtSave.Location = New System.Drawing.Point(1039, 647)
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
        Me.BtLst.Location = New System.Drawing.Point(571, 647)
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
        Me.LbShoMsg.Location = New System.Drawing.Point(571, 601)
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
        Me.LbChuMsg.Location = New System.Drawing.Point(571, 601)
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
        'RgMsDeviceBindingSource
        '
        Me.RgMsDeviceBindingSource.DataMember = "RgMsDevice"
        Me.RgMsDeviceBindingSource.DataSource = Me.RgCtrlDBDataSet
        '
        'RgMsDeviceTableAdapter
        '
        Me.RgMsDeviceTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.RgDaDetailTableAdapter = Nothing
        Me.TableAdapterManager.RgDaLogTableAdapter = Nothing
        Me.TableAdapterManager.RgDaOrderTableAdapter = Nothing
        Me.TableAdapterManager.RgDaReagentTableAdapter = Nothing
        Me.TableAdapterManager.RgDaUsedTableAdapter = Nothing
        Me.TableAdapterManager.RgMsDealerTableAdapter = Nothing
        Me.TableAdapterManager.RgMsDeviceTableAdapter = Me.RgMsDeviceTableAdapter
        Me.TableAdapterManager.RgMsGroupTableAdapter = Nothing
        Me.TableAdapterManager.RgMsMakerTableAdapter = Nothing
        Me.TableAdapterManager.RgMsMasterTableAdapter = Nothing
        Me.TableAdapterManager.RgMsSysCodTableAdapter = Nothing
        Me.TableAdapterManager.RgMsSysShuTableAdapter = Nothing
        Me.TableAdapterManager.RgSampleTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = RgCtrl.RgCtrlDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'RgMsDeviceBindingNavigator
        '
        Me.RgMsDeviceBindingNavigator.AddNewItem = Nothing
        Me.RgMsDeviceBindingNavigator.BindingSource = Me.RgMsDeviceBindingSource
        Me.RgMsDeviceBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.RgMsDeviceBindingNavigator.DeleteItem = Nothing
        Me.RgMsDeviceBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.RgMsDeviceBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.RgMsDeviceBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.RgMsDeviceBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.RgMsDeviceBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.RgMsDeviceBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.RgMsDeviceBindingNavigator.Name = "RgMsDeviceBindingNavigator"
        Me.RgMsDeviceBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.RgMsDeviceBindingNavigator.Size = New System.Drawing.Size(1254, 25)
        Me.RgMsDeviceBindingNavigator.TabIndex = 2
        Me.RgMsDeviceBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(38, 22)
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
        'DeviceNoTextBox
        '
        Me.DeviceNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsDeviceBindingSource, "DeviceNo", True))
        Me.DeviceNoTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DeviceNoTextBox.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.DeviceNoTextBox.Location = New System.Drawing.Point(147, 51)
        Me.DeviceNoTextBox.MaxLength = 4
        Me.DeviceNoTextBox.Name = "DeviceNoTextBox"
        Me.DeviceNoTextBox.Size = New System.Drawing.Size(100, 23)
        Me.DeviceNoTextBox.TabIndex = 1
        '
        'DeviceNameTextBox
        '
        Me.DeviceNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsDeviceBindingSource, "DeviceName", True))
        Me.DeviceNameTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DeviceNameTextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.DeviceNameTextBox.Location = New System.Drawing.Point(147, 92)
        Me.DeviceNameTextBox.MaxLength = 10
        Me.DeviceNameTextBox.Name = "DeviceNameTextBox"
        Me.DeviceNameTextBox.Size = New System.Drawing.Size(143, 23)
        Me.DeviceNameTextBox.TabIndex = 2
        '
        'Rsv1TextBox
        '
        Me.Rsv1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsDeviceBindingSource, "Rsv1", True))
        Me.Rsv1TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rsv1TextBox.Location = New System.Drawing.Point(147, 133)
        Me.Rsv1TextBox.MaxLength = 10
        Me.Rsv1TextBox.Name = "Rsv1TextBox"
        Me.Rsv1TextBox.Size = New System.Drawing.Size(143, 23)
        Me.Rsv1TextBox.TabIndex = 3
        '
        'Rsv2TextBox
        '
        Me.Rsv2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsDeviceBindingSource, "Rsv2", True))
        Me.Rsv2TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rsv2TextBox.Location = New System.Drawing.Point(147, 182)
        Me.Rsv2TextBox.Name = "Rsv2TextBox"
        Me.Rsv2TextBox.Size = New System.Drawing.Size(100, 23)
        Me.Rsv2TextBox.TabIndex = 15
        Me.Rsv2TextBox.Visible = False
        '
        'Rsv3TextBox
        '
        Me.Rsv3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsDeviceBindingSource, "Rsv3", True))
        Me.Rsv3TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rsv3TextBox.Location = New System.Drawing.Point(147, 223)
        Me.Rsv3TextBox.Name = "Rsv3TextBox"
        Me.Rsv3TextBox.Size = New System.Drawing.Size(100, 23)
        Me.Rsv3TextBox.TabIndex = 17
        Me.Rsv3TextBox.Visible = False
        '
        'AddDateTextBox
        '
        Me.AddDateTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AddDateTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsDeviceBindingSource, "AddDate", True))
        Me.AddDateTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AddDateTextBox.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.AddDateTextBox.Location = New System.Drawing.Point(147, 265)
        Me.AddDateTextBox.Name = "AddDateTextBox"
        Me.AddDateTextBox.ReadOnly = True
        Me.AddDateTextBox.Size = New System.Drawing.Size(143, 23)
        Me.AddDateTextBox.TabIndex = 19
        Me.AddDateTextBox.TabStop = False
        '
        'AddMTextBox
        '
        Me.AddMTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AddMTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddMTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsDeviceBindingSource, "AddM", True))
        Me.AddMTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AddMTextBox.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.AddMTextBox.Location = New System.Drawing.Point(147, 306)
        Me.AddMTextBox.Name = "AddMTextBox"
        Me.AddMTextBox.ReadOnly = True
        Me.AddMTextBox.Size = New System.Drawing.Size(143, 23)
        Me.AddMTextBox.TabIndex = 21
        Me.AddMTextBox.TabStop = False
        '
        'UppDateTextBox
        '
        Me.UppDateTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UppDateTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UppDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsDeviceBindingSource, "UppDate", True))
        Me.UppDateTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UppDateTextBox.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UppDateTextBox.Location = New System.Drawing.Point(147, 347)
        Me.UppDateTextBox.Name = "UppDateTextBox"
        Me.UppDateTextBox.ReadOnly = True
        Me.UppDateTextBox.Size = New System.Drawing.Size(143, 23)
        Me.UppDateTextBox.TabIndex = 23
        Me.UppDateTextBox.TabStop = False
        '
        'UpMTextBox
        '
        Me.UpMTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UpMTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UpMTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsDeviceBindingSource, "UpM", True))
        Me.UpMTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UpMTextBox.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UpMTextBox.Location = New System.Drawing.Point(147, 388)
        Me.UpMTextBox.Name = "UpMTextBox"
        Me.UpMTextBox.ReadOnly = True
        Me.UpMTextBox.Size = New System.Drawing.Size(143, 23)
        Me.UpMTextBox.TabIndex = 25
        Me.UpMTextBox.TabStop = False
        '
        'DelFlgTextBox
        '
        Me.DelFlgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsDeviceBindingSource, "DelFlg", True))
        Me.DelFlgTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DelFlgTextBox.Location = New System.Drawing.Point(147, 428)
        Me.DelFlgTextBox.Name = "DelFlgTextBox"
        Me.DelFlgTextBox.Size = New System.Drawing.Size(100, 23)
        Me.DelFlgTextBox.TabIndex = 27
        Me.DelFlgTextBox.Visible = False
        '
        'RgMsDeviceDataGridView
        '
        Me.RgMsDeviceDataGridView.AllowUserToAddRows = False
        Me.RgMsDeviceDataGridView.AllowUserToDeleteRows = False
        Me.RgMsDeviceDataGridView.AllowUserToResizeColumns = False
        Me.RgMsDeviceDataGridView.AllowUserToResizeRows = False
        Me.RgMsDeviceDataGridView.AutoGenerateColumns = False
        Me.RgMsDeviceDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.RgMsDeviceDataGridView.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RgMsDeviceDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.RgMsDeviceDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RgMsDeviceDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.RgMsDeviceDataGridView.DataSource = Me.RgMsDeviceBindingSource
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.Padding = New System.Windows.Forms.Padding(3)
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.RgMsDeviceDataGridView.DefaultCellStyle = DataGridViewCellStyle8
        Me.RgMsDeviceDataGridView.Location = New System.Drawing.Point(411, 51)
        Me.RgMsDeviceDataGridView.MultiSelect = False
        Me.RgMsDeviceDataGridView.Name = "RgMsDeviceDataGridView"
        Me.RgMsDeviceDataGridView.ReadOnly = True
        Me.RgMsDeviceDataGridView.RowHeadersVisible = False
        Me.RgMsDeviceDataGridView.RowTemplate.Height = 36
        Me.RgMsDeviceDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.RgMsDeviceDataGridView.Size = New System.Drawing.Size(287, 533)
        Me.RgMsDeviceDataGridView.TabIndex = 28
        Me.RgMsDeviceDataGridView.TabStop = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "DeviceNo"
        Me.DataGridViewTextBoxColumn1.HeaderText = "機器ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "DeviceName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "機器名"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 160
        '
        'FmRgMsDevice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1254, 720)
        Me.Controls.Add(Me.RgMsDeviceDataGridView)
        Me.Controls.Add(DeviceNoLabel)
        Me.Controls.Add(Me.DeviceNoTextBox)
        Me.Controls.Add(DeviceNameLabel)
        Me.Controls.Add(Me.DeviceNameTextBox)
        Me.Controls.Add(Rsv1Label)
        Me.Controls.Add(Me.Rsv1TextBox)
        Me.Controls.Add(Rsv2Label)
        Me.Controls.Add(Me.Rsv2TextBox)
        Me.Controls.Add(Rsv3Label)
        Me.Controls.Add(Me.Rsv3TextBox)
        Me.Controls.Add(AddDateLabel)
        Me.Controls.Add(Me.AddDateTextBox)
        Me.Controls.Add(AddMLabel)
        Me.Controls.Add(Me.AddMTextBox)
        Me.Controls.Add(UppDateLabel)
        Me.Controls.Add(Me.UppDateTextBox)
        Me.Controls.Add(UpMLabel)
        Me.Controls.Add(Me.UpMTextBox)
        Me.Controls.Add(DelFlgLabel)
        Me.Controls.Add(Me.DelFlgTextBox)
        Me.Controls.Add(Me.RgMsDeviceBindingNavigator)
        Me.Controls.Add(Me.LbChuMsg)
        Me.Controls.Add(Me.LbShoMsg)
        Me.Controls.Add(Me.BtSave)
        Me.Controls.Add(Me.BtDelete)
        Me.Controls.Add(Me.BtLst)
        Me.Controls.Add(Me.BtAdd)
        Me.Controls.Add(Me.BtModRi)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FmRgMsDevice"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "使用機器マスター"
        CType(Me.RgCtrlDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsDeviceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsDeviceBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RgMsDeviceBindingNavigator.ResumeLayout(False)
        Me.RgMsDeviceBindingNavigator.PerformLayout()
        CType(Me.RgMsDeviceDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtModRi As System.Windows.Forms.Button
    Friend WithEvents BtAdd As System.Windows.Forms.Button
    Friend WithEvents BtDelete As System.Windows.Forms.Button
    Friend WithEvents BtSave As System.Windows.Forms.Button
    Friend WithEvents BtLst As System.Windows.Forms.Button
    Friend WithEvents LbShoMsg As System.Windows.Forms.Label
    Friend WithEvents LbChuMsg As System.Windows.Forms.Label
    Friend WithEvents RgCtrlDBDataSet As RgCtrl.RgCtrlDBDataSet
    Friend WithEvents RgMsDeviceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RgMsDeviceTableAdapter As RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsDeviceTableAdapter
    Friend WithEvents TableAdapterManager As RgCtrl.RgCtrlDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents RgMsDeviceBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DeviceNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DeviceNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rsv1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rsv2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rsv3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UppDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UpMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DelFlgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RgMsDeviceDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class

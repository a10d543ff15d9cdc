<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmRgMsSysCod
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
        Dim SysShuCodLabel As System.Windows.Forms.Label
        Dim SysKanCodLabel As System.Windows.Forms.Label
        Dim KanRiDat1Label As System.Windows.Forms.Label
        Dim KanRiDat2Label As System.Windows.Forms.Label
        Dim Rsv1Label As System.Windows.Forms.Label
        Dim Rsv2Label As System.Windows.Forms.Label
        Dim Rsv3Label As System.Windows.Forms.Label
        Dim AddDateLabel As System.Windows.Forms.Label
        Dim AddMLabel As System.Windows.Forms.Label
        Dim UppDateLabel As System.Windows.Forms.Label
        Dim UpMLabel As System.Windows.Forms.Label
        Dim DelFlgLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FmRgMsSysCod))
        Me.BtModRi = New System.Windows.Forms.Button()
        Me.BtAdd = New System.Windows.Forms.Button()
        Me.BtDelete = New System.Windows.Forms.Button()
        Me.BtSave = New System.Windows.Forms.Button()
        Me.BtLst = New System.Windows.Forms.Button()
        Me.LbShoMsg = New System.Windows.Forms.Label()
        Me.LbChuMsg = New System.Windows.Forms.Label()
        Me.RgCtrlDBDataSet = New RgCtrl.RgCtrlDBDataSet()
        Me.RgMsSysCodBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RgMsSysCodTableAdapter = New RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsSysCodTableAdapter()
        Me.TableAdapterManager = New RgCtrl.RgCtrlDBDataSetTableAdapters.TableAdapterManager()
        Me.RgMsSysShuTableAdapter = New RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsSysShuTableAdapter()
        Me.RgMsSysCodBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.SysShuCodTextBox = New System.Windows.Forms.TextBox()
        Me.SysKanCodTextBox = New System.Windows.Forms.TextBox()
        Me.KanRiDat1TextBox = New System.Windows.Forms.TextBox()
        Me.KanRiDat2TextBox = New System.Windows.Forms.TextBox()
        Me.Rsv1TextBox = New System.Windows.Forms.TextBox()
        Me.Rsv2TextBox = New System.Windows.Forms.TextBox()
        Me.Rsv3TextBox = New System.Windows.Forms.TextBox()
        Me.AddDateTextBox = New System.Windows.Forms.TextBox()
        Me.AddMTextBox = New System.Windows.Forms.TextBox()
        Me.UppDateTextBox = New System.Windows.Forms.TextBox()
        Me.UpMTextBox = New System.Windows.Forms.TextBox()
        Me.DelFlgTextBox = New System.Windows.Forms.TextBox()
        Me.RgMsSysCodDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RgMsSysShuBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RgMsSysShuDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        SysShuCodLabel = New System.Windows.Forms.Label()
        SysKanCodLabel = New System.Windows.Forms.Label()
        KanRiDat1Label = New System.Windows.Forms.Label()
        KanRiDat2Label = New System.Windows.Forms.Label()
        Rsv1Label = New System.Windows.Forms.Label()
        Rsv2Label = New System.Windows.Forms.Label()
        Rsv3Label = New System.Windows.Forms.Label()
        AddDateLabel = New System.Windows.Forms.Label()
        AddMLabel = New System.Windows.Forms.Label()
        UppDateLabel = New System.Windows.Forms.Label()
        UpMLabel = New System.Windows.Forms.Label()
        DelFlgLabel = New System.Windows.Forms.Label()
        CType(Me.RgCtrlDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgMsSysCodBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgMsSysCodBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RgMsSysCodBindingNavigator.SuspendLayout()
        CType(Me.RgMsSysCodDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgMsSysShuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgMsSysShuDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SysShuCodLabel
        '
        SysShuCodLabel.AutoSize = True
        SysShuCodLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        SysShuCodLabel.Location = New System.Drawing.Point(29, 251)
        SysShuCodLabel.Name = "SysShuCodLabel"
        SysShuCodLabel.Size = New System.Drawing.Size(76, 16)
        SysShuCodLabel.TabIndex = 8
        SysShuCodLabel.Text = "種別コード"
        '
        'SysKanCodLabel
        '
        SysKanCodLabel.AutoSize = True
        SysKanCodLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        SysKanCodLabel.Location = New System.Drawing.Point(29, 292)
        SysKanCodLabel.Name = "SysKanCodLabel"
        SysKanCodLabel.Size = New System.Drawing.Size(76, 16)
        SysKanCodLabel.TabIndex = 10
        SysKanCodLabel.Text = "管理コード"
        '
        'KanRiDat1Label
        '
        KanRiDat1Label.AutoSize = True
        KanRiDat1Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        KanRiDat1Label.Location = New System.Drawing.Point(29, 333)
        KanRiDat1Label.Name = "KanRiDat1Label"
        KanRiDat1Label.Size = New System.Drawing.Size(85, 16)
        KanRiDat1Label.TabIndex = 12
        KanRiDat1Label.Text = "管理データ1"
        '
        'KanRiDat2Label
        '
        KanRiDat2Label.AutoSize = True
        KanRiDat2Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        KanRiDat2Label.Location = New System.Drawing.Point(29, 374)
        KanRiDat2Label.Name = "KanRiDat2Label"
        KanRiDat2Label.Size = New System.Drawing.Size(85, 16)
        KanRiDat2Label.TabIndex = 14
        KanRiDat2Label.Text = "管理データ2"
        '
        'Rsv1Label
        '
        Rsv1Label.AutoSize = True
        Rsv1Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Rsv1Label.Location = New System.Drawing.Point(29, 415)
        Rsv1Label.Name = "Rsv1Label"
        Rsv1Label.Size = New System.Drawing.Size(44, 16)
        Rsv1Label.TabIndex = 16
        Rsv1Label.Text = "Rsv1:"
        '
        'Rsv2Label
        '
        Rsv2Label.AutoSize = True
        Rsv2Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Rsv2Label.Location = New System.Drawing.Point(380, 361)
        Rsv2Label.Name = "Rsv2Label"
        Rsv2Label.Size = New System.Drawing.Size(44, 16)
        Rsv2Label.TabIndex = 18
        Rsv2Label.Text = "Rsv2:"
        Rsv2Label.Visible = False
        '
        'Rsv3Label
        '
        Rsv3Label.AutoSize = True
        Rsv3Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Rsv3Label.Location = New System.Drawing.Point(380, 402)
        Rsv3Label.Name = "Rsv3Label"
        Rsv3Label.Size = New System.Drawing.Size(44, 16)
        Rsv3Label.TabIndex = 20
        Rsv3Label.Text = "Rsv3:"
        Rsv3Label.Visible = False
        '
        'AddDateLabel
        '
        AddDateLabel.AutoSize = True
        AddDateLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        AddDateLabel.Location = New System.Drawing.Point(29, 472)
        AddDateLabel.Name = "AddDateLabel"
        AddDateLabel.Size = New System.Drawing.Size(72, 16)
        AddDateLabel.TabIndex = 22
        AddDateLabel.Text = "作成日時"
        '
        'AddMLabel
        '
        AddMLabel.AutoSize = True
        AddMLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        AddMLabel.Location = New System.Drawing.Point(29, 513)
        AddMLabel.Name = "AddMLabel"
        AddMLabel.Size = New System.Drawing.Size(56, 16)
        AddMLabel.TabIndex = 24
        AddMLabel.Text = "作成者"
        '
        'UppDateLabel
        '
        UppDateLabel.AutoSize = True
        UppDateLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        UppDateLabel.Location = New System.Drawing.Point(29, 554)
        UppDateLabel.Name = "UppDateLabel"
        UppDateLabel.Size = New System.Drawing.Size(104, 16)
        UppDateLabel.TabIndex = 26
        UppDateLabel.Text = "最終更新日時"
        '
        'UpMLabel
        '
        UpMLabel.AutoSize = True
        UpMLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        UpMLabel.Location = New System.Drawing.Point(29, 595)
        UpMLabel.Name = "UpMLabel"
        UpMLabel.Size = New System.Drawing.Size(56, 16)
        UpMLabel.TabIndex = 28
        UpMLabel.Text = "更新者"
        '
        'DelFlgLabel
        '
        DelFlgLabel.AutoSize = True
        DelFlgLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DelFlgLabel.Location = New System.Drawing.Point(380, 443)
        DelFlgLabel.Name = "DelFlgLabel"
        DelFlgLabel.Size = New System.Drawing.Size(56, 16)
        DelFlgLabel.TabIndex = 30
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
        'RgMsSysCodBindingSource
        '
        Me.RgMsSysCodBindingSource.DataMember = "RgMsSysCod"
        Me.RgMsSysCodBindingSource.DataSource = Me.RgCtrlDBDataSet
        '
        'RgMsSysCodTableAdapter
        '
        Me.RgMsSysCodTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.RgMsDeviceTableAdapter = Nothing
        Me.TableAdapterManager.RgMsGroupTableAdapter = Nothing
        Me.TableAdapterManager.RgMsMakerTableAdapter = Nothing
        Me.TableAdapterManager.RgMsMasterTableAdapter = Nothing
        Me.TableAdapterManager.RgMsSysCodTableAdapter = Me.RgMsSysCodTableAdapter
        Me.TableAdapterManager.RgMsSysShuTableAdapter = Me.RgMsSysShuTableAdapter
        Me.TableAdapterManager.RgSampleTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = RgCtrl.RgCtrlDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'RgMsSysShuTableAdapter
        '
        Me.RgMsSysShuTableAdapter.ClearBeforeFill = True
        '
        'RgMsSysCodBindingNavigator
        '
        Me.RgMsSysCodBindingNavigator.AddNewItem = Nothing
        Me.RgMsSysCodBindingNavigator.BindingSource = Me.RgMsSysCodBindingSource
        Me.RgMsSysCodBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.RgMsSysCodBindingNavigator.DeleteItem = Nothing
        Me.RgMsSysCodBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.RgMsSysCodBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.RgMsSysCodBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.RgMsSysCodBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.RgMsSysCodBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.RgMsSysCodBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.RgMsSysCodBindingNavigator.Name = "RgMsSysCodBindingNavigator"
        Me.RgMsSysCodBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.RgMsSysCodBindingNavigator.Size = New System.Drawing.Size(1254, 25)
        Me.RgMsSysCodBindingNavigator.TabIndex = 2
        Me.RgMsSysCodBindingNavigator.Text = "BindingNavigator1"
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
        'SysShuCodTextBox
        '
        Me.SysShuCodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsSysCodBindingSource, "SysShuCod", True))
        Me.SysShuCodTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SysShuCodTextBox.Location = New System.Drawing.Point(140, 251)
        Me.SysShuCodTextBox.Name = "SysShuCodTextBox"
        Me.SysShuCodTextBox.ReadOnly = True
        Me.SysShuCodTextBox.Size = New System.Drawing.Size(100, 23)
        Me.SysShuCodTextBox.TabIndex = 1
        Me.SysShuCodTextBox.TabStop = False
        '
        'SysKanCodTextBox
        '
        Me.SysKanCodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsSysCodBindingSource, "SysKanCod", True))
        Me.SysKanCodTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SysKanCodTextBox.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.SysKanCodTextBox.Location = New System.Drawing.Point(140, 292)
        Me.SysKanCodTextBox.MaxLength = 10
        Me.SysKanCodTextBox.Name = "SysKanCodTextBox"
        Me.SysKanCodTextBox.Size = New System.Drawing.Size(100, 23)
        Me.SysKanCodTextBox.TabIndex = 2
        '
        'KanRiDat1TextBox
        '
        Me.KanRiDat1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsSysCodBindingSource, "KanRiDat1", True))
        Me.KanRiDat1TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KanRiDat1TextBox.Location = New System.Drawing.Point(140, 333)
        Me.KanRiDat1TextBox.MaxLength = 20
        Me.KanRiDat1TextBox.Name = "KanRiDat1TextBox"
        Me.KanRiDat1TextBox.Size = New System.Drawing.Size(171, 23)
        Me.KanRiDat1TextBox.TabIndex = 3
        '
        'KanRiDat2TextBox
        '
        Me.KanRiDat2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsSysCodBindingSource, "KanRiDat2", True))
        Me.KanRiDat2TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KanRiDat2TextBox.Location = New System.Drawing.Point(140, 374)
        Me.KanRiDat2TextBox.MaxLength = 20
        Me.KanRiDat2TextBox.Name = "KanRiDat2TextBox"
        Me.KanRiDat2TextBox.Size = New System.Drawing.Size(171, 23)
        Me.KanRiDat2TextBox.TabIndex = 4
        '
        'Rsv1TextBox
        '
        Me.Rsv1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsSysCodBindingSource, "Rsv1", True))
        Me.Rsv1TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rsv1TextBox.Location = New System.Drawing.Point(140, 415)
        Me.Rsv1TextBox.MaxLength = 10
        Me.Rsv1TextBox.Name = "Rsv1TextBox"
        Me.Rsv1TextBox.Size = New System.Drawing.Size(100, 23)
        Me.Rsv1TextBox.TabIndex = 5
        '
        'Rsv2TextBox
        '
        Me.Rsv2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsSysCodBindingSource, "Rsv2", True))
        Me.Rsv2TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rsv2TextBox.Location = New System.Drawing.Point(440, 358)
        Me.Rsv2TextBox.MaxLength = 10
        Me.Rsv2TextBox.Name = "Rsv2TextBox"
        Me.Rsv2TextBox.Size = New System.Drawing.Size(100, 23)
        Me.Rsv2TextBox.TabIndex = 6
        Me.Rsv2TextBox.Visible = False
        '
        'Rsv3TextBox
        '
        Me.Rsv3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsSysCodBindingSource, "Rsv3", True))
        Me.Rsv3TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rsv3TextBox.Location = New System.Drawing.Point(440, 399)
        Me.Rsv3TextBox.MaxLength = 10
        Me.Rsv3TextBox.Name = "Rsv3TextBox"
        Me.Rsv3TextBox.Size = New System.Drawing.Size(100, 23)
        Me.Rsv3TextBox.TabIndex = 7
        Me.Rsv3TextBox.Visible = False
        '
        'AddDateTextBox
        '
        Me.AddDateTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AddDateTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsSysCodBindingSource, "AddDate", True))
        Me.AddDateTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AddDateTextBox.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.AddDateTextBox.Location = New System.Drawing.Point(140, 472)
        Me.AddDateTextBox.Name = "AddDateTextBox"
        Me.AddDateTextBox.ReadOnly = True
        Me.AddDateTextBox.Size = New System.Drawing.Size(143, 23)
        Me.AddDateTextBox.TabIndex = 23
        Me.AddDateTextBox.TabStop = False
        '
        'AddMTextBox
        '
        Me.AddMTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AddMTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddMTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsSysCodBindingSource, "AddM", True))
        Me.AddMTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AddMTextBox.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.AddMTextBox.Location = New System.Drawing.Point(140, 513)
        Me.AddMTextBox.Name = "AddMTextBox"
        Me.AddMTextBox.ReadOnly = True
        Me.AddMTextBox.Size = New System.Drawing.Size(143, 23)
        Me.AddMTextBox.TabIndex = 25
        Me.AddMTextBox.TabStop = False
        '
        'UppDateTextBox
        '
        Me.UppDateTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UppDateTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UppDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsSysCodBindingSource, "UppDate", True))
        Me.UppDateTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UppDateTextBox.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UppDateTextBox.Location = New System.Drawing.Point(140, 554)
        Me.UppDateTextBox.Name = "UppDateTextBox"
        Me.UppDateTextBox.ReadOnly = True
        Me.UppDateTextBox.Size = New System.Drawing.Size(143, 23)
        Me.UppDateTextBox.TabIndex = 27
        Me.UppDateTextBox.TabStop = False
        '
        'UpMTextBox
        '
        Me.UpMTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UpMTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UpMTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsSysCodBindingSource, "UpM", True))
        Me.UpMTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UpMTextBox.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UpMTextBox.Location = New System.Drawing.Point(140, 595)
        Me.UpMTextBox.Name = "UpMTextBox"
        Me.UpMTextBox.ReadOnly = True
        Me.UpMTextBox.Size = New System.Drawing.Size(143, 23)
        Me.UpMTextBox.TabIndex = 29
        Me.UpMTextBox.TabStop = False
        '
        'DelFlgTextBox
        '
        Me.DelFlgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsSysCodBindingSource, "DelFlg", True))
        Me.DelFlgTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DelFlgTextBox.Location = New System.Drawing.Point(440, 440)
        Me.DelFlgTextBox.Name = "DelFlgTextBox"
        Me.DelFlgTextBox.Size = New System.Drawing.Size(100, 23)
        Me.DelFlgTextBox.TabIndex = 31
        Me.DelFlgTextBox.Visible = False
        '
        'RgMsSysCodDataGridView
        '
        Me.RgMsSysCodDataGridView.AllowUserToAddRows = False
        Me.RgMsSysCodDataGridView.AllowUserToDeleteRows = False
        Me.RgMsSysCodDataGridView.AllowUserToResizeColumns = False
        Me.RgMsSysCodDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightCyan
        Me.RgMsSysCodDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.RgMsSysCodDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RgMsSysCodDataGridView.AutoGenerateColumns = False
        Me.RgMsSysCodDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.RgMsSysCodDataGridView.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RgMsSysCodDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.RgMsSysCodDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RgMsSysCodDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.RgMsSysCodDataGridView.DataSource = Me.RgMsSysCodBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.Padding = New System.Windows.Forms.Padding(3)
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.RgMsSysCodDataGridView.DefaultCellStyle = DataGridViewCellStyle3
        Me.RgMsSysCodDataGridView.Location = New System.Drawing.Point(571, 45)
        Me.RgMsSysCodDataGridView.MultiSelect = False
        Me.RgMsSysCodDataGridView.Name = "RgMsSysCodDataGridView"
        Me.RgMsSysCodDataGridView.ReadOnly = True
        Me.RgMsSysCodDataGridView.RowHeadersVisible = False
        Me.RgMsSysCodDataGridView.RowTemplate.Height = 36
        Me.RgMsSysCodDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.RgMsSysCodDataGridView.Size = New System.Drawing.Size(525, 540)
        Me.RgMsSysCodDataGridView.TabIndex = 32
        Me.RgMsSysCodDataGridView.TabStop = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "SysKanCod"
        Me.DataGridViewTextBoxColumn2.HeaderText = "管理コード"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "KanRiDat1"
        Me.DataGridViewTextBoxColumn3.HeaderText = "管理データ1"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 200
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "KanRiDat2"
        Me.DataGridViewTextBoxColumn4.HeaderText = "管理データ2"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 200
        '
        'RgMsSysShuBindingSource
        '
        Me.RgMsSysShuBindingSource.DataMember = "RgMsSysShu"
        Me.RgMsSysShuBindingSource.DataSource = Me.RgCtrlDBDataSet
        '
        'RgMsSysShuDataGridView
        '
        Me.RgMsSysShuDataGridView.AllowUserToAddRows = False
        Me.RgMsSysShuDataGridView.AllowUserToDeleteRows = False
        Me.RgMsSysShuDataGridView.AllowUserToResizeColumns = False
        Me.RgMsSysShuDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.LightCyan
        Me.RgMsSysShuDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.RgMsSysShuDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RgMsSysShuDataGridView.AutoGenerateColumns = False
        Me.RgMsSysShuDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.RgMsSysShuDataGridView.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RgMsSysShuDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.RgMsSysShuDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RgMsSysShuDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.RgMsSysShuDataGridView.DataSource = Me.RgMsSysShuBindingSource
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.Padding = New System.Windows.Forms.Padding(3)
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.RgMsSysShuDataGridView.DefaultCellStyle = DataGridViewCellStyle6
        Me.RgMsSysShuDataGridView.Location = New System.Drawing.Point(32, 45)
        Me.RgMsSysShuDataGridView.MultiSelect = False
        Me.RgMsSysShuDataGridView.Name = "RgMsSysShuDataGridView"
        Me.RgMsSysShuDataGridView.ReadOnly = True
        Me.RgMsSysShuDataGridView.RowHeadersVisible = False
        Me.RgMsSysShuDataGridView.RowTemplate.Height = 36
        Me.RgMsSysShuDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.RgMsSysShuDataGridView.Size = New System.Drawing.Size(326, 181)
        Me.RgMsSysShuDataGridView.TabIndex = 33
        Me.RgMsSysShuDataGridView.TabStop = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "SysShuCod"
        Me.DataGridViewTextBoxColumn5.HeaderText = "種別コード"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "SysShuMei"
        Me.DataGridViewTextBoxColumn6.HeaderText = "種別名"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 200
        '
        'FmRgMsSysCod
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1254, 720)
        Me.Controls.Add(Me.RgMsSysShuDataGridView)
        Me.Controls.Add(Me.RgMsSysCodDataGridView)
        Me.Controls.Add(SysShuCodLabel)
        Me.Controls.Add(Me.SysShuCodTextBox)
        Me.Controls.Add(SysKanCodLabel)
        Me.Controls.Add(Me.SysKanCodTextBox)
        Me.Controls.Add(KanRiDat1Label)
        Me.Controls.Add(Me.KanRiDat1TextBox)
        Me.Controls.Add(KanRiDat2Label)
        Me.Controls.Add(Me.KanRiDat2TextBox)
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
        Me.Controls.Add(Me.RgMsSysCodBindingNavigator)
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
        Me.Name = "FmRgMsSysCod"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "管理コードマスター"
        CType(Me.RgCtrlDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsSysCodBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsSysCodBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RgMsSysCodBindingNavigator.ResumeLayout(False)
        Me.RgMsSysCodBindingNavigator.PerformLayout()
        CType(Me.RgMsSysCodDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsSysShuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsSysShuDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents RgMsSysCodBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RgMsSysCodTableAdapter As RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsSysCodTableAdapter
    Friend WithEvents TableAdapterManager As RgCtrl.RgCtrlDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents RgMsSysCodBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RgMsSysShuTableAdapter As RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsSysShuTableAdapter
    Friend WithEvents SysShuCodTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SysKanCodTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KanRiDat1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents KanRiDat2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rsv1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rsv2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rsv3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UppDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UpMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DelFlgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RgMsSysCodDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents RgMsSysShuBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RgMsSysShuDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class

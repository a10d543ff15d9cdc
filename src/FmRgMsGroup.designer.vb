<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmRgMsGroup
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
        Dim GrpSysNoLabel As System.Windows.Forms.Label
        Dim GrpNoLabel As System.Windows.Forms.Label
        Dim GrpNameLabel As System.Windows.Forms.Label
        Dim Rsv1Label As System.Windows.Forms.Label
        Dim Rsv2Label As System.Windows.Forms.Label
        Dim Rsv3Label As System.Windows.Forms.Label
        Dim AddDateLabel As System.Windows.Forms.Label
        Dim AddMLabel As System.Windows.Forms.Label
        Dim UppDateLabel As System.Windows.Forms.Label
        Dim UpMLabel As System.Windows.Forms.Label
        Dim DelFlgLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FmRgMsGroup))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BtModRi = New System.Windows.Forms.Button()
        Me.BtAdd = New System.Windows.Forms.Button()
        Me.BtDelete = New System.Windows.Forms.Button()
        Me.BtSave = New System.Windows.Forms.Button()
        Me.BtLst = New System.Windows.Forms.Button()
        Me.LbShoMsg = New System.Windows.Forms.Label()
        Me.LbChuMsg = New System.Windows.Forms.Label()
        Me.RgCtrlDBDataSet = New RgCtrl.RgCtrlDBDataSet()
        Me.RgMsGroupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RgMsGroupTableAdapter = New RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsGroupTableAdapter()
        Me.TableAdapterManager = New RgCtrl.RgCtrlDBDataSetTableAdapters.TableAdapterManager()
        Me.RgMsGroupBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.GrpSysNoTextBox = New System.Windows.Forms.TextBox()
        Me.GrpNoTextBox = New System.Windows.Forms.TextBox()
        Me.GrpNameTextBox = New System.Windows.Forms.TextBox()
        Me.Rsv1TextBox = New System.Windows.Forms.TextBox()
        Me.Rsv2TextBox = New System.Windows.Forms.TextBox()
        Me.Rsv3TextBox = New System.Windows.Forms.TextBox()
        Me.AddDateTextBox = New System.Windows.Forms.TextBox()
        Me.AddMTextBox = New System.Windows.Forms.TextBox()
        Me.UppDateTextBox = New System.Windows.Forms.TextBox()
        Me.UpMTextBox = New System.Windows.Forms.TextBox()
        Me.DelFlgTextBox = New System.Windows.Forms.TextBox()
        Me.RgMsGroupDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtSelCancel = New System.Windows.Forms.Button()
        Me.BtSelect = New System.Windows.Forms.Button()
        GrpSysNoLabel = New System.Windows.Forms.Label()
        GrpNoLabel = New System.Windows.Forms.Label()
        GrpNameLabel = New System.Windows.Forms.Label()
        Rsv1Label = New System.Windows.Forms.Label()
        Rsv2Label = New System.Windows.Forms.Label()
        Rsv3Label = New System.Windows.Forms.Label()
        AddDateLabel = New System.Windows.Forms.Label()
        AddMLabel = New System.Windows.Forms.Label()
        UppDateLabel = New System.Windows.Forms.Label()
        UpMLabel = New System.Windows.Forms.Label()
        DelFlgLabel = New System.Windows.Forms.Label()
        CType(Me.RgCtrlDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgMsGroupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgMsGroupBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RgMsGroupBindingNavigator.SuspendLayout()
        CType(Me.RgMsGroupDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GrpSysNoLabel
        '
        GrpSysNoLabel.AutoSize = True
        GrpSysNoLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        GrpSysNoLabel.Location = New System.Drawing.Point(29, 60)
        GrpSysNoLabel.Name = "GrpSysNoLabel"
        GrpSysNoLabel.Size = New System.Drawing.Size(86, 16)
        GrpSysNoLabel.TabIndex = 8
        GrpSysNoLabel.Text = "分類管理ID"
        '
        'GrpNoLabel
        '
        GrpNoLabel.AutoSize = True
        GrpNoLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        GrpNoLabel.Location = New System.Drawing.Point(29, 101)
        GrpNoLabel.Name = "GrpNoLabel"
        GrpNoLabel.Size = New System.Drawing.Size(54, 16)
        GrpNoLabel.TabIndex = 10
        GrpNoLabel.Text = "分類ID"
        '
        'GrpNameLabel
        '
        GrpNameLabel.AutoSize = True
        GrpNameLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        GrpNameLabel.Location = New System.Drawing.Point(29, 142)
        GrpNameLabel.Name = "GrpNameLabel"
        GrpNameLabel.Size = New System.Drawing.Size(56, 16)
        GrpNameLabel.TabIndex = 12
        GrpNameLabel.Text = "分類名"
        '
        'Rsv1Label
        '
        Rsv1Label.AutoSize = True
        Rsv1Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Rsv1Label.Location = New System.Drawing.Point(29, 183)
        Rsv1Label.Name = "Rsv1Label"
        Rsv1Label.Size = New System.Drawing.Size(48, 16)
        Rsv1Label.TabIndex = 14
        Rsv1Label.Text = "予備1"
        '
        'Rsv2Label
        '
        Rsv2Label.AutoSize = True
        Rsv2Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Rsv2Label.Location = New System.Drawing.Point(29, 224)
        Rsv2Label.Name = "Rsv2Label"
        Rsv2Label.Size = New System.Drawing.Size(44, 16)
        Rsv2Label.TabIndex = 16
        Rsv2Label.Text = "Rsv2:"
        Rsv2Label.Visible = False
        '
        'Rsv3Label
        '
        Rsv3Label.AutoSize = True
        Rsv3Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Rsv3Label.Location = New System.Drawing.Point(29, 265)
        Rsv3Label.Name = "Rsv3Label"
        Rsv3Label.Size = New System.Drawing.Size(44, 16)
        Rsv3Label.TabIndex = 18
        Rsv3Label.Text = "Rsv3:"
        Rsv3Label.Visible = False
        '
        'AddDateLabel
        '
        AddDateLabel.AutoSize = True
        AddDateLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        AddDateLabel.Location = New System.Drawing.Point(29, 306)
        AddDateLabel.Name = "AddDateLabel"
        AddDateLabel.Size = New System.Drawing.Size(72, 16)
        AddDateLabel.TabIndex = 20
        AddDateLabel.Text = "作成日時"
        '
        'AddMLabel
        '
        AddMLabel.AutoSize = True
        AddMLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        AddMLabel.Location = New System.Drawing.Point(29, 347)
        AddMLabel.Name = "AddMLabel"
        AddMLabel.Size = New System.Drawing.Size(56, 16)
        AddMLabel.TabIndex = 22
        AddMLabel.Text = "作成者"
        '
        'UppDateLabel
        '
        UppDateLabel.AutoSize = True
        UppDateLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        UppDateLabel.Location = New System.Drawing.Point(29, 388)
        UppDateLabel.Name = "UppDateLabel"
        UppDateLabel.Size = New System.Drawing.Size(104, 16)
        UppDateLabel.TabIndex = 24
        UppDateLabel.Text = "最終更新日時"
        '
        'UpMLabel
        '
        UpMLabel.AutoSize = True
        UpMLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        UpMLabel.Location = New System.Drawing.Point(29, 429)
        UpMLabel.Name = "UpMLabel"
        UpMLabel.Size = New System.Drawing.Size(56, 16)
        UpMLabel.TabIndex = 26
        UpMLabel.Text = "更新者"
        '
        'DelFlgLabel
        '
        DelFlgLabel.AutoSize = True
        DelFlgLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DelFlgLabel.Location = New System.Drawing.Point(29, 470)
        DelFlgLabel.Name = "DelFlgLabel"
        DelFlgLabel.Size = New System.Drawing.Size(56, 16)
        DelFlgLabel.TabIndex = 28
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
        'RgMsGroupBindingSource
        '
        Me.RgMsGroupBindingSource.DataMember = "RgMsGroup"
        Me.RgMsGroupBindingSource.DataSource = Me.RgCtrlDBDataSet
        '
        'RgMsGroupTableAdapter
        '
        Me.RgMsGroupTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.RgMsGroupTableAdapter = Me.RgMsGroupTableAdapter
        Me.TableAdapterManager.RgMsMakerTableAdapter = Nothing
        Me.TableAdapterManager.RgMsMasterTableAdapter = Nothing
        Me.TableAdapterManager.RgMsSysCodTableAdapter = Nothing
        Me.TableAdapterManager.RgMsSysShuTableAdapter = Nothing
        Me.TableAdapterManager.RgSampleTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = RgCtrl.RgCtrlDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'RgMsGroupBindingNavigator
        '
        Me.RgMsGroupBindingNavigator.AddNewItem = Nothing
        Me.RgMsGroupBindingNavigator.BindingSource = Me.RgMsGroupBindingSource
        Me.RgMsGroupBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.RgMsGroupBindingNavigator.DeleteItem = Nothing
        Me.RgMsGroupBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.RgMsGroupBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.RgMsGroupBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.RgMsGroupBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.RgMsGroupBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.RgMsGroupBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.RgMsGroupBindingNavigator.Name = "RgMsGroupBindingNavigator"
        Me.RgMsGroupBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.RgMsGroupBindingNavigator.Size = New System.Drawing.Size(1254, 25)
        Me.RgMsGroupBindingNavigator.TabIndex = 2
        Me.RgMsGroupBindingNavigator.Text = "BindingNavigator1"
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
        'GrpSysNoTextBox
        '
        Me.GrpSysNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsGroupBindingSource, "GrpSysNo", True))
        Me.GrpSysNoTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GrpSysNoTextBox.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.GrpSysNoTextBox.Location = New System.Drawing.Point(138, 57)
        Me.GrpSysNoTextBox.MaxLength = 4
        Me.GrpSysNoTextBox.Name = "GrpSysNoTextBox"
        Me.GrpSysNoTextBox.Size = New System.Drawing.Size(100, 23)
        Me.GrpSysNoTextBox.TabIndex = 1
        '
        'GrpNoTextBox
        '
        Me.GrpNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsGroupBindingSource, "GrpNo", True))
        Me.GrpNoTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GrpNoTextBox.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.GrpNoTextBox.Location = New System.Drawing.Point(138, 98)
        Me.GrpNoTextBox.MaxLength = 4
        Me.GrpNoTextBox.Name = "GrpNoTextBox"
        Me.GrpNoTextBox.Size = New System.Drawing.Size(100, 23)
        Me.GrpNoTextBox.TabIndex = 2
        '
        'GrpNameTextBox
        '
        Me.GrpNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsGroupBindingSource, "GrpName", True))
        Me.GrpNameTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GrpNameTextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.GrpNameTextBox.Location = New System.Drawing.Point(138, 139)
        Me.GrpNameTextBox.MaxLength = 10
        Me.GrpNameTextBox.Name = "GrpNameTextBox"
        Me.GrpNameTextBox.Size = New System.Drawing.Size(143, 23)
        Me.GrpNameTextBox.TabIndex = 3
        '
        'Rsv1TextBox
        '
        Me.Rsv1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsGroupBindingSource, "Rsv1", True))
        Me.Rsv1TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rsv1TextBox.Location = New System.Drawing.Point(138, 180)
        Me.Rsv1TextBox.Name = "Rsv1TextBox"
        Me.Rsv1TextBox.Size = New System.Drawing.Size(143, 23)
        Me.Rsv1TextBox.TabIndex = 4
        '
        'Rsv2TextBox
        '
        Me.Rsv2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsGroupBindingSource, "Rsv2", True))
        Me.Rsv2TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rsv2TextBox.Location = New System.Drawing.Point(138, 221)
        Me.Rsv2TextBox.Name = "Rsv2TextBox"
        Me.Rsv2TextBox.Size = New System.Drawing.Size(100, 23)
        Me.Rsv2TextBox.TabIndex = 17
        Me.Rsv2TextBox.Visible = False
        '
        'Rsv3TextBox
        '
        Me.Rsv3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsGroupBindingSource, "Rsv3", True))
        Me.Rsv3TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rsv3TextBox.Location = New System.Drawing.Point(138, 262)
        Me.Rsv3TextBox.Name = "Rsv3TextBox"
        Me.Rsv3TextBox.Size = New System.Drawing.Size(100, 23)
        Me.Rsv3TextBox.TabIndex = 19
        Me.Rsv3TextBox.Visible = False
        '
        'AddDateTextBox
        '
        Me.AddDateTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AddDateTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsGroupBindingSource, "AddDate", True))
        Me.AddDateTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AddDateTextBox.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.AddDateTextBox.Location = New System.Drawing.Point(138, 303)
        Me.AddDateTextBox.Name = "AddDateTextBox"
        Me.AddDateTextBox.ReadOnly = True
        Me.AddDateTextBox.Size = New System.Drawing.Size(143, 23)
        Me.AddDateTextBox.TabIndex = 21
        Me.AddDateTextBox.TabStop = False
        '
        'AddMTextBox
        '
        Me.AddMTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AddMTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddMTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsGroupBindingSource, "AddM", True))
        Me.AddMTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AddMTextBox.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.AddMTextBox.Location = New System.Drawing.Point(138, 344)
        Me.AddMTextBox.Name = "AddMTextBox"
        Me.AddMTextBox.ReadOnly = True
        Me.AddMTextBox.Size = New System.Drawing.Size(143, 23)
        Me.AddMTextBox.TabIndex = 23
        Me.AddMTextBox.TabStop = False
        '
        'UppDateTextBox
        '
        Me.UppDateTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UppDateTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UppDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsGroupBindingSource, "UppDate", True))
        Me.UppDateTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UppDateTextBox.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UppDateTextBox.Location = New System.Drawing.Point(138, 385)
        Me.UppDateTextBox.Name = "UppDateTextBox"
        Me.UppDateTextBox.ReadOnly = True
        Me.UppDateTextBox.Size = New System.Drawing.Size(143, 23)
        Me.UppDateTextBox.TabIndex = 25
        Me.UppDateTextBox.TabStop = False
        '
        'UpMTextBox
        '
        Me.UpMTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UpMTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UpMTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsGroupBindingSource, "UpM", True))
        Me.UpMTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UpMTextBox.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UpMTextBox.Location = New System.Drawing.Point(138, 426)
        Me.UpMTextBox.Name = "UpMTextBox"
        Me.UpMTextBox.ReadOnly = True
        Me.UpMTextBox.Size = New System.Drawing.Size(143, 23)
        Me.UpMTextBox.TabIndex = 27
        Me.UpMTextBox.TabStop = False
        '
        'DelFlgTextBox
        '
        Me.DelFlgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsGroupBindingSource, "DelFlg", True))
        Me.DelFlgTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DelFlgTextBox.Location = New System.Drawing.Point(138, 467)
        Me.DelFlgTextBox.Name = "DelFlgTextBox"
        Me.DelFlgTextBox.Size = New System.Drawing.Size(100, 23)
        Me.DelFlgTextBox.TabIndex = 29
        Me.DelFlgTextBox.Visible = False
        '
        'RgMsGroupDataGridView
        '
        Me.RgMsGroupDataGridView.AllowUserToAddRows = False
        Me.RgMsGroupDataGridView.AllowUserToDeleteRows = False
        Me.RgMsGroupDataGridView.AllowUserToResizeColumns = False
        Me.RgMsGroupDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightCyan
        Me.RgMsGroupDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.RgMsGroupDataGridView.AutoGenerateColumns = False
        Me.RgMsGroupDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.RgMsGroupDataGridView.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RgMsGroupDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.RgMsGroupDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RgMsGroupDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.RgMsGroupDataGridView.DataSource = Me.RgMsGroupBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.Padding = New System.Windows.Forms.Padding(3)
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.RgMsGroupDataGridView.DefaultCellStyle = DataGridViewCellStyle3
        Me.RgMsGroupDataGridView.Location = New System.Drawing.Point(540, 57)
        Me.RgMsGroupDataGridView.MultiSelect = False
        Me.RgMsGroupDataGridView.Name = "RgMsGroupDataGridView"
        Me.RgMsGroupDataGridView.ReadOnly = True
        Me.RgMsGroupDataGridView.RowHeadersVisible = False
        Me.RgMsGroupDataGridView.RowTemplate.Height = 36
        Me.RgMsGroupDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.RgMsGroupDataGridView.Size = New System.Drawing.Size(394, 520)
        Me.RgMsGroupDataGridView.TabIndex = 30
        Me.RgMsGroupDataGridView.TabStop = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "GrpSysNo"
        Me.DataGridViewTextBoxColumn1.HeaderText = "管理ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "GrpNo"
        Me.DataGridViewTextBoxColumn2.HeaderText = "分類ID"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "GrpName"
        Me.DataGridViewTextBoxColumn3.HeaderText = "分類名"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 160
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(253, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(281, 13)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "(数値のみ、表示順番指定、空欄:参照リスト非表示)"
        '
        'BtSelCancel
        '
        Me.BtSelCancel.BackColor = System.Drawing.Color.LightBlue
        Me.BtSelCancel.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtSelCancel.Location = New System.Drawing.Point(256, 57)
        Me.BtSelCancel.Name = "BtSelCancel"
        Me.BtSelCancel.Size = New System.Drawing.Size(70, 30)
        Me.BtSelCancel.TabIndex = 54
        Me.BtSelCancel.TabStop = False
        Me.BtSelCancel.Text = "解除"
        Me.BtSelCancel.UseVisualStyleBackColor = False
        '
        'BtSelect
        '
        Me.BtSelect.BackColor = System.Drawing.Color.LightBlue
        Me.BtSelect.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtSelect.Location = New System.Drawing.Point(332, 57)
        Me.BtSelect.Name = "BtSelect"
        Me.BtSelect.Size = New System.Drawing.Size(113, 30)
        Me.BtSelect.TabIndex = 55
        Me.BtSelect.TabStop = False
        Me.BtSelect.Text = "分類ID限定"
        Me.BtSelect.UseVisualStyleBackColor = False
        '
        'FmRgMsGroup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1254, 720)
        Me.Controls.Add(Me.BtSelCancel)
        Me.Controls.Add(Me.BtSelect)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RgMsGroupDataGridView)
        Me.Controls.Add(GrpSysNoLabel)
        Me.Controls.Add(Me.GrpSysNoTextBox)
        Me.Controls.Add(GrpNoLabel)
        Me.Controls.Add(Me.GrpNoTextBox)
        Me.Controls.Add(GrpNameLabel)
        Me.Controls.Add(Me.GrpNameTextBox)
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
        Me.Controls.Add(Me.RgMsGroupBindingNavigator)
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
        Me.Name = "FmRgMsGroup"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "試薬分類マスター"
        CType(Me.RgCtrlDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsGroupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsGroupBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RgMsGroupBindingNavigator.ResumeLayout(False)
        Me.RgMsGroupBindingNavigator.PerformLayout()
        CType(Me.RgMsGroupDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents RgMsGroupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RgMsGroupTableAdapter As RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsGroupTableAdapter
    Friend WithEvents TableAdapterManager As RgCtrl.RgCtrlDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents RgMsGroupBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GrpSysNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GrpNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GrpNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rsv1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rsv2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rsv3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UppDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UpMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DelFlgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RgMsGroupDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtSelCancel As System.Windows.Forms.Button
    Friend WithEvents BtSelect As System.Windows.Forms.Button

End Class

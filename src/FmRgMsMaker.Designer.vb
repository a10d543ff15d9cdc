<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmRgMsMaker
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FmRgMsMaker))
        Dim MakerSysNoLabel As System.Windows.Forms.Label
        Dim MakerNoLabel As System.Windows.Forms.Label
        Dim MakerNameLabel As System.Windows.Forms.Label
        Dim MakerRyaLabel As System.Windows.Forms.Label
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
        Me.BtModRi = New System.Windows.Forms.Button()
        Me.BtAdd = New System.Windows.Forms.Button()
        Me.BtDelete = New System.Windows.Forms.Button()
        Me.BtSave = New System.Windows.Forms.Button()
        Me.BtLst = New System.Windows.Forms.Button()
        Me.LbShoMsg = New System.Windows.Forms.Label()
        Me.LbChuMsg = New System.Windows.Forms.Label()
        Me.RgCtrlDBDataSet = New RgCtrl.RgCtrlDBDataSet()
        Me.RgMsMakerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RgMsMakerTableAdapter = New RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsMakerTableAdapter()
        Me.TableAdapterManager = New RgCtrl.RgCtrlDBDataSetTableAdapters.TableAdapterManager()
        Me.RgMsMakerBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MakerSysNoTextBox = New System.Windows.Forms.TextBox()
        Me.MakerNoTextBox = New System.Windows.Forms.TextBox()
        Me.MakerNameTextBox = New System.Windows.Forms.TextBox()
        Me.MakerRyaTextBox = New System.Windows.Forms.TextBox()
        Me.Rsv1TextBox = New System.Windows.Forms.TextBox()
        Me.Rsv2TextBox = New System.Windows.Forms.TextBox()
        Me.Rsv3TextBox = New System.Windows.Forms.TextBox()
        Me.AddDateTextBox = New System.Windows.Forms.TextBox()
        Me.AddMTextBox = New System.Windows.Forms.TextBox()
        Me.UppDateTextBox = New System.Windows.Forms.TextBox()
        Me.UpMTextBox = New System.Windows.Forms.TextBox()
        Me.DelFlgTextBox = New System.Windows.Forms.TextBox()
        Me.RgMsMakerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtSelCancel = New System.Windows.Forms.Button()
        Me.BtSelect = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        MakerSysNoLabel = New System.Windows.Forms.Label()
        MakerNoLabel = New System.Windows.Forms.Label()
        MakerNameLabel = New System.Windows.Forms.Label()
        MakerRyaLabel = New System.Windows.Forms.Label()
        Rsv1Label = New System.Windows.Forms.Label()
        Rsv2Label = New System.Windows.Forms.Label()
        Rsv3Label = New System.Windows.Forms.Label()
        AddDateLabel = New System.Windows.Forms.Label()
        AddMLabel = New System.Windows.Forms.Label()
        UppDateLabel = New System.Windows.Forms.Label()
        UpMLabel = New System.Windows.Forms.Label()
        DelFlgLabel = New System.Windows.Forms.Label()
        CType(Me.RgCtrlDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgMsMakerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgMsMakerBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RgMsMakerBindingNavigator.SuspendLayout()
        CType(Me.RgMsMakerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MakerSysNoLabel
        '
        MakerSysNoLabel.AutoSize = True
        MakerSysNoLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        MakerSysNoLabel.Location = New System.Drawing.Point(29, 55)
        MakerSysNoLabel.Name = "MakerSysNoLabel"
        MakerSysNoLabel.Size = New System.Drawing.Size(102, 16)
        MakerSysNoLabel.TabIndex = 8
        MakerSysNoLabel.Text = "メーカー管理ID"
        '
        'MakerNoLabel
        '
        MakerNoLabel.AutoSize = True
        MakerNoLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        MakerNoLabel.Location = New System.Drawing.Point(29, 96)
        MakerNoLabel.Name = "MakerNoLabel"
        MakerNoLabel.Size = New System.Drawing.Size(70, 16)
        MakerNoLabel.TabIndex = 10
        MakerNoLabel.Text = "メーカーID"
        '
        'MakerNameLabel
        '
        MakerNameLabel.AutoSize = True
        MakerNameLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        MakerNameLabel.Location = New System.Drawing.Point(29, 137)
        MakerNameLabel.Name = "MakerNameLabel"
        MakerNameLabel.Size = New System.Drawing.Size(72, 16)
        MakerNameLabel.TabIndex = 12
        MakerNameLabel.Text = "メーカー名"
        '
        'MakerRyaLabel
        '
        MakerRyaLabel.AutoSize = True
        MakerRyaLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        MakerRyaLabel.Location = New System.Drawing.Point(29, 178)
        MakerRyaLabel.Name = "MakerRyaLabel"
        MakerRyaLabel.Size = New System.Drawing.Size(88, 16)
        MakerRyaLabel.TabIndex = 14
        MakerRyaLabel.Text = "メーカー略称"
        '
        'Rsv1Label
        '
        Rsv1Label.AutoSize = True
        Rsv1Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Rsv1Label.Location = New System.Drawing.Point(29, 219)
        Rsv1Label.Name = "Rsv1Label"
        Rsv1Label.Size = New System.Drawing.Size(48, 16)
        Rsv1Label.TabIndex = 16
        Rsv1Label.Text = "予備1"
        '
        'Rsv2Label
        '
        Rsv2Label.AutoSize = True
        Rsv2Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Rsv2Label.Location = New System.Drawing.Point(29, 260)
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
        Rsv3Label.Location = New System.Drawing.Point(29, 301)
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
        AddDateLabel.Location = New System.Drawing.Point(29, 342)
        AddDateLabel.Name = "AddDateLabel"
        AddDateLabel.Size = New System.Drawing.Size(72, 16)
        AddDateLabel.TabIndex = 22
        AddDateLabel.Text = "作成日時"
        '
        'AddMLabel
        '
        AddMLabel.AutoSize = True
        AddMLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        AddMLabel.Location = New System.Drawing.Point(29, 383)
        AddMLabel.Name = "AddMLabel"
        AddMLabel.Size = New System.Drawing.Size(56, 16)
        AddMLabel.TabIndex = 24
        AddMLabel.Text = "作成者"
        '
        'UppDateLabel
        '
        UppDateLabel.AutoSize = True
        UppDateLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        UppDateLabel.Location = New System.Drawing.Point(29, 424)
        UppDateLabel.Name = "UppDateLabel"
        UppDateLabel.Size = New System.Drawing.Size(104, 16)
        UppDateLabel.TabIndex = 26
        UppDateLabel.Text = "最終更新日時"
        '
        'UpMLabel
        '
        UpMLabel.AutoSize = True
        UpMLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        UpMLabel.Location = New System.Drawing.Point(29, 465)
        UpMLabel.Name = "UpMLabel"
        UpMLabel.Size = New System.Drawing.Size(56, 16)
        UpMLabel.TabIndex = 28
        UpMLabel.Text = "更新者"
        '
        'DelFlgLabel
        '
        DelFlgLabel.AutoSize = True
        DelFlgLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DelFlgLabel.Location = New System.Drawing.Point(29, 506)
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
        'RgMsMakerBindingSource
        '
        Me.RgMsMakerBindingSource.DataMember = "RgMsMaker"
        Me.RgMsMakerBindingSource.DataSource = Me.RgCtrlDBDataSet
        '
        'RgMsMakerTableAdapter
        '
        Me.RgMsMakerTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.RgMsMakerTableAdapter = Me.RgMsMakerTableAdapter
        Me.TableAdapterManager.RgMsMasterTableAdapter = Nothing
        Me.TableAdapterManager.RgMsSysCodTableAdapter = Nothing
        Me.TableAdapterManager.RgMsSysShuTableAdapter = Nothing
        Me.TableAdapterManager.RgSampleTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = RgCtrl.RgCtrlDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'RgMsMakerBindingNavigator
        '
        Me.RgMsMakerBindingNavigator.AddNewItem = Nothing
        Me.RgMsMakerBindingNavigator.BindingSource = Me.RgMsMakerBindingSource
        Me.RgMsMakerBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.RgMsMakerBindingNavigator.DeleteItem = Nothing
        Me.RgMsMakerBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.RgMsMakerBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.RgMsMakerBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.RgMsMakerBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.RgMsMakerBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.RgMsMakerBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.RgMsMakerBindingNavigator.Name = "RgMsMakerBindingNavigator"
        Me.RgMsMakerBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.RgMsMakerBindingNavigator.Size = New System.Drawing.Size(1254, 25)
        Me.RgMsMakerBindingNavigator.TabIndex = 2
        Me.RgMsMakerBindingNavigator.Text = "BindingNavigator1"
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
        'MakerSysNoTextBox
        '
        Me.MakerSysNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsMakerBindingSource, "MakerSysNo", True))
        Me.MakerSysNoTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MakerSysNoTextBox.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.MakerSysNoTextBox.Location = New System.Drawing.Point(140, 52)
        Me.MakerSysNoTextBox.MaxLength = 7
        Me.MakerSysNoTextBox.Name = "MakerSysNoTextBox"
        Me.MakerSysNoTextBox.Size = New System.Drawing.Size(100, 23)
        Me.MakerSysNoTextBox.TabIndex = 1
        '
        'MakerNoTextBox
        '
        Me.MakerNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsMakerBindingSource, "MakerNo", True))
        Me.MakerNoTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MakerNoTextBox.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.MakerNoTextBox.Location = New System.Drawing.Point(140, 93)
        Me.MakerNoTextBox.MaxLength = 4
        Me.MakerNoTextBox.Name = "MakerNoTextBox"
        Me.MakerNoTextBox.Size = New System.Drawing.Size(100, 23)
        Me.MakerNoTextBox.TabIndex = 2
        '
        'MakerNameTextBox
        '
        Me.MakerNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsMakerBindingSource, "MakerName", True))
        Me.MakerNameTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MakerNameTextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.MakerNameTextBox.Location = New System.Drawing.Point(140, 134)
        Me.MakerNameTextBox.MaxLength = 50
        Me.MakerNameTextBox.Name = "MakerNameTextBox"
        Me.MakerNameTextBox.Size = New System.Drawing.Size(338, 23)
        Me.MakerNameTextBox.TabIndex = 3
        '
        'MakerRyaTextBox
        '
        Me.MakerRyaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsMakerBindingSource, "MakerRya", True))
        Me.MakerRyaTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MakerRyaTextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.MakerRyaTextBox.Location = New System.Drawing.Point(140, 175)
        Me.MakerRyaTextBox.MaxLength = 50
        Me.MakerRyaTextBox.Name = "MakerRyaTextBox"
        Me.MakerRyaTextBox.Size = New System.Drawing.Size(338, 23)
        Me.MakerRyaTextBox.TabIndex = 4
        '
        'Rsv1TextBox
        '
        Me.Rsv1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsMakerBindingSource, "Rsv1", True))
        Me.Rsv1TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rsv1TextBox.Location = New System.Drawing.Point(140, 216)
        Me.Rsv1TextBox.MaxLength = 20
        Me.Rsv1TextBox.Name = "Rsv1TextBox"
        Me.Rsv1TextBox.Size = New System.Drawing.Size(143, 23)
        Me.Rsv1TextBox.TabIndex = 5
        '
        'Rsv2TextBox
        '
        Me.Rsv2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsMakerBindingSource, "Rsv2", True))
        Me.Rsv2TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rsv2TextBox.Location = New System.Drawing.Point(140, 257)
        Me.Rsv2TextBox.Name = "Rsv2TextBox"
        Me.Rsv2TextBox.Size = New System.Drawing.Size(143, 23)
        Me.Rsv2TextBox.TabIndex = 19
        Me.Rsv2TextBox.Visible = False
        '
        'Rsv3TextBox
        '
        Me.Rsv3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsMakerBindingSource, "Rsv3", True))
        Me.Rsv3TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rsv3TextBox.Location = New System.Drawing.Point(140, 298)
        Me.Rsv3TextBox.Name = "Rsv3TextBox"
        Me.Rsv3TextBox.Size = New System.Drawing.Size(143, 23)
        Me.Rsv3TextBox.TabIndex = 21
        Me.Rsv3TextBox.Visible = False
        '
        'AddDateTextBox
        '
        Me.AddDateTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AddDateTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsMakerBindingSource, "AddDate", True))
        Me.AddDateTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AddDateTextBox.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.AddDateTextBox.Location = New System.Drawing.Point(140, 339)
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
        Me.AddMTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsMakerBindingSource, "AddM", True))
        Me.AddMTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AddMTextBox.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.AddMTextBox.Location = New System.Drawing.Point(140, 380)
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
        Me.UppDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsMakerBindingSource, "UppDate", True))
        Me.UppDateTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UppDateTextBox.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UppDateTextBox.Location = New System.Drawing.Point(140, 421)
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
        Me.UpMTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsMakerBindingSource, "UpM", True))
        Me.UpMTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UpMTextBox.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UpMTextBox.Location = New System.Drawing.Point(140, 462)
        Me.UpMTextBox.Name = "UpMTextBox"
        Me.UpMTextBox.ReadOnly = True
        Me.UpMTextBox.Size = New System.Drawing.Size(143, 23)
        Me.UpMTextBox.TabIndex = 29
        Me.UpMTextBox.TabStop = False
        '
        'DelFlgTextBox
        '
        Me.DelFlgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsMakerBindingSource, "DelFlg", True))
        Me.DelFlgTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DelFlgTextBox.Location = New System.Drawing.Point(140, 503)
        Me.DelFlgTextBox.Name = "DelFlgTextBox"
        Me.DelFlgTextBox.Size = New System.Drawing.Size(100, 23)
        Me.DelFlgTextBox.TabIndex = 31
        Me.DelFlgTextBox.Visible = False
        '
        'RgMsMakerDataGridView
        '
        Me.RgMsMakerDataGridView.AllowUserToAddRows = False
        Me.RgMsMakerDataGridView.AllowUserToDeleteRows = False
        Me.RgMsMakerDataGridView.AllowUserToResizeColumns = False
        Me.RgMsMakerDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightCyan
        Me.RgMsMakerDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.RgMsMakerDataGridView.AutoGenerateColumns = False
        Me.RgMsMakerDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.RgMsMakerDataGridView.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RgMsMakerDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.RgMsMakerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RgMsMakerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.RgMsMakerDataGridView.DataSource = Me.RgMsMakerBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.Padding = New System.Windows.Forms.Padding(3)
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.RgMsMakerDataGridView.DefaultCellStyle = DataGridViewCellStyle3
        Me.RgMsMakerDataGridView.Location = New System.Drawing.Point(571, 52)
        Me.RgMsMakerDataGridView.MultiSelect = False
        Me.RgMsMakerDataGridView.Name = "RgMsMakerDataGridView"
        Me.RgMsMakerDataGridView.ReadOnly = True
        Me.RgMsMakerDataGridView.RowHeadersVisible = False
        Me.RgMsMakerDataGridView.RowTemplate.Height = 36
        Me.RgMsMakerDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.RgMsMakerDataGridView.Size = New System.Drawing.Size(625, 532)
        Me.RgMsMakerDataGridView.TabIndex = 32
        Me.RgMsMakerDataGridView.TabStop = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "MakerSysNo"
        Me.DataGridViewTextBoxColumn1.HeaderText = "管理ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "MakerNo"
        Me.DataGridViewTextBoxColumn2.HeaderText = "メーカーID"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "MakerName"
        Me.DataGridViewTextBoxColumn3.HeaderText = "メーカー名"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 400
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(246, 99)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(281, 13)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "(数値のみ、表示順番指定、空欄:参照リスト非表示)"
        '
        'BtSelCancel
        '
        Me.BtSelCancel.BackColor = System.Drawing.Color.LightBlue
        Me.BtSelCancel.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtSelCancel.Location = New System.Drawing.Point(267, 47)
        Me.BtSelCancel.Name = "BtSelCancel"
        Me.BtSelCancel.Size = New System.Drawing.Size(70, 30)
        Me.BtSelCancel.TabIndex = 52
        Me.BtSelCancel.TabStop = False
        Me.BtSelCancel.Text = "解除"
        Me.BtSelCancel.UseVisualStyleBackColor = False
        '
        'BtSelect
        '
        Me.BtSelect.BackColor = System.Drawing.Color.LightBlue
        Me.BtSelect.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtSelect.Location = New System.Drawing.Point(343, 47)
        Me.BtSelect.Name = "BtSelect"
        Me.BtSelect.Size = New System.Drawing.Size(142, 30)
        Me.BtSelect.TabIndex = 53
        Me.BtSelect.TabStop = False
        Me.BtSelect.Text = "メーカーID限定"
        Me.BtSelect.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(45, 194)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 13)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "(印刷用)"
        '
        'FmRgMsMaker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1254, 720)
        Me.Controls.Add(Me.BtSelCancel)
        Me.Controls.Add(Me.BtSelect)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RgMsMakerDataGridView)
        Me.Controls.Add(MakerSysNoLabel)
        Me.Controls.Add(Me.MakerSysNoTextBox)
        Me.Controls.Add(MakerNoLabel)
        Me.Controls.Add(Me.MakerNoTextBox)
        Me.Controls.Add(MakerNameLabel)
        Me.Controls.Add(Me.MakerNameTextBox)
        Me.Controls.Add(MakerRyaLabel)
        Me.Controls.Add(Me.MakerRyaTextBox)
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
        Me.Controls.Add(Me.RgMsMakerBindingNavigator)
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
        Me.Name = "FmRgMsMaker"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "製造元マスター"
        CType(Me.RgCtrlDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsMakerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsMakerBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RgMsMakerBindingNavigator.ResumeLayout(False)
        Me.RgMsMakerBindingNavigator.PerformLayout()
        CType(Me.RgMsMakerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents RgMsMakerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RgMsMakerTableAdapter As RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsMakerTableAdapter
    Friend WithEvents TableAdapterManager As RgCtrl.RgCtrlDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents RgMsMakerBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MakerSysNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MakerNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MakerNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MakerRyaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rsv1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rsv2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rsv3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UppDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UpMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DelFlgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RgMsMakerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtSelCancel As System.Windows.Forms.Button
    Friend WithEvents BtSelect As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class

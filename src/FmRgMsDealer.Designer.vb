<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmRgMsDealer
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
        Dim DealerNoLabel As System.Windows.Forms.Label
        Dim DealerNameLabel As System.Windows.Forms.Label
        Dim ZipCodeLabel As System.Windows.Forms.Label
        Dim Address1Label As System.Windows.Forms.Label
        Dim Address2Label As System.Windows.Forms.Label
        Dim TelNoLabel As System.Windows.Forms.Label
        Dim FaxNoLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim TantoLabel As System.Windows.Forms.Label
        Dim TitleLabel As System.Windows.Forms.Label
        Dim MemoLabel As System.Windows.Forms.Label
        Dim Rsv1Label As System.Windows.Forms.Label
        Dim Rsv2Label As System.Windows.Forms.Label
        Dim Rsv3Label As System.Windows.Forms.Label
        Dim AddDateLabel As System.Windows.Forms.Label
        Dim AddMLabel As System.Windows.Forms.Label
        Dim UppDateLabel As System.Windows.Forms.Label
        Dim UpMLabel As System.Windows.Forms.Label
        Dim DelFlgLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FmRgMsDealer))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BtModRi = New System.Windows.Forms.Button()
        Me.BtAdd = New System.Windows.Forms.Button()
        Me.BtDelete = New System.Windows.Forms.Button()
        Me.BtSave = New System.Windows.Forms.Button()
        Me.BtLst = New System.Windows.Forms.Button()
        Me.LbShoMsg = New System.Windows.Forms.Label()
        Me.LbChuMsg = New System.Windows.Forms.Label()
        Me.RgCtrlDBDataSet = New RgCtrl.RgCtrlDBDataSet()
        Me.RgMsDealerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RgMsDealerTableAdapter = New RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsDealerTableAdapter()
        Me.TableAdapterManager = New RgCtrl.RgCtrlDBDataSetTableAdapters.TableAdapterManager()
        Me.RgMsDealerBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.DealerNoTextBox = New System.Windows.Forms.TextBox()
        Me.DealerNameTextBox = New System.Windows.Forms.TextBox()
        Me.ZipCodeTextBox = New System.Windows.Forms.TextBox()
        Me.Address1TextBox = New System.Windows.Forms.TextBox()
        Me.Address2TextBox = New System.Windows.Forms.TextBox()
        Me.TelNoTextBox = New System.Windows.Forms.TextBox()
        Me.FaxNoTextBox = New System.Windows.Forms.TextBox()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.TantoTextBox = New System.Windows.Forms.TextBox()
        Me.TitleTextBox = New System.Windows.Forms.TextBox()
        Me.MemoTextBox = New System.Windows.Forms.TextBox()
        Me.Rsv1TextBox = New System.Windows.Forms.TextBox()
        Me.Rsv2TextBox = New System.Windows.Forms.TextBox()
        Me.Rsv3TextBox = New System.Windows.Forms.TextBox()
        Me.AddDateTextBox = New System.Windows.Forms.TextBox()
        Me.AddMTextBox = New System.Windows.Forms.TextBox()
        Me.UppDateTextBox = New System.Windows.Forms.TextBox()
        Me.UpMTextBox = New System.Windows.Forms.TextBox()
        Me.DelFlgTextBox = New System.Windows.Forms.TextBox()
        Me.RgMsDealerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        DealerNoLabel = New System.Windows.Forms.Label()
        DealerNameLabel = New System.Windows.Forms.Label()
        ZipCodeLabel = New System.Windows.Forms.Label()
        Address1Label = New System.Windows.Forms.Label()
        Address2Label = New System.Windows.Forms.Label()
        TelNoLabel = New System.Windows.Forms.Label()
        FaxNoLabel = New System.Windows.Forms.Label()
        EmailLabel = New System.Windows.Forms.Label()
        TantoLabel = New System.Windows.Forms.Label()
        TitleLabel = New System.Windows.Forms.Label()
        MemoLabel = New System.Windows.Forms.Label()
        Rsv1Label = New System.Windows.Forms.Label()
        Rsv2Label = New System.Windows.Forms.Label()
        Rsv3Label = New System.Windows.Forms.Label()
        AddDateLabel = New System.Windows.Forms.Label()
        AddMLabel = New System.Windows.Forms.Label()
        UppDateLabel = New System.Windows.Forms.Label()
        UpMLabel = New System.Windows.Forms.Label()
        DelFlgLabel = New System.Windows.Forms.Label()
        CType(Me.RgCtrlDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgMsDealerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgMsDealerBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RgMsDealerBindingNavigator.SuspendLayout()
        CType(Me.RgMsDealerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DealerNoLabel
        '
        DealerNoLabel.AutoSize = True
        DealerNoLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DealerNoLabel.Location = New System.Drawing.Point(36, 53)
        DealerNoLabel.Name = "DealerNoLabel"
        DealerNoLabel.Size = New System.Drawing.Size(54, 16)
        DealerNoLabel.TabIndex = 8
        DealerNoLabel.Text = "業者ID"
        '
        'DealerNameLabel
        '
        DealerNameLabel.AutoSize = True
        DealerNameLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DealerNameLabel.Location = New System.Drawing.Point(36, 94)
        DealerNameLabel.Name = "DealerNameLabel"
        DealerNameLabel.Size = New System.Drawing.Size(56, 16)
        DealerNameLabel.TabIndex = 10
        DealerNameLabel.Text = "業者名"
        '
        'ZipCodeLabel
        '
        ZipCodeLabel.AutoSize = True
        ZipCodeLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        ZipCodeLabel.Location = New System.Drawing.Point(36, 135)
        ZipCodeLabel.Name = "ZipCodeLabel"
        ZipCodeLabel.Size = New System.Drawing.Size(72, 16)
        ZipCodeLabel.TabIndex = 12
        ZipCodeLabel.Text = "郵便番号"
        '
        'Address1Label
        '
        Address1Label.AutoSize = True
        Address1Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Address1Label.Location = New System.Drawing.Point(36, 176)
        Address1Label.Name = "Address1Label"
        Address1Label.Size = New System.Drawing.Size(48, 16)
        Address1Label.TabIndex = 14
        Address1Label.Text = "住所1"
        '
        'Address2Label
        '
        Address2Label.AutoSize = True
        Address2Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Address2Label.Location = New System.Drawing.Point(36, 217)
        Address2Label.Name = "Address2Label"
        Address2Label.Size = New System.Drawing.Size(48, 16)
        Address2Label.TabIndex = 16
        Address2Label.Text = "住所2"
        '
        'TelNoLabel
        '
        TelNoLabel.AutoSize = True
        TelNoLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        TelNoLabel.Location = New System.Drawing.Point(36, 258)
        TelNoLabel.Name = "TelNoLabel"
        TelNoLabel.Size = New System.Drawing.Size(72, 16)
        TelNoLabel.TabIndex = 18
        TelNoLabel.Text = "電話番号"
        '
        'FaxNoLabel
        '
        FaxNoLabel.AutoSize = True
        FaxNoLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        FaxNoLabel.Location = New System.Drawing.Point(36, 299)
        FaxNoLabel.Name = "FaxNoLabel"
        FaxNoLabel.Size = New System.Drawing.Size(55, 16)
        FaxNoLabel.TabIndex = 20
        FaxNoLabel.Text = "Fax No"
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        EmailLabel.Location = New System.Drawing.Point(36, 340)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(51, 16)
        EmailLabel.TabIndex = 22
        EmailLabel.Text = "E-mail"
        '
        'TantoLabel
        '
        TantoLabel.AutoSize = True
        TantoLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        TantoLabel.Location = New System.Drawing.Point(36, 381)
        TantoLabel.Name = "TantoLabel"
        TantoLabel.Size = New System.Drawing.Size(72, 16)
        TantoLabel.TabIndex = 24
        TantoLabel.Text = "担当者名"
        '
        'TitleLabel
        '
        TitleLabel.AutoSize = True
        TitleLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        TitleLabel.Location = New System.Drawing.Point(36, 422)
        TitleLabel.Name = "TitleLabel"
        TitleLabel.Size = New System.Drawing.Size(88, 16)
        TitleLabel.TabIndex = 26
        TitleLabel.Text = "注文書表題"
        '
        'MemoLabel
        '
        MemoLabel.AutoSize = True
        MemoLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        MemoLabel.Location = New System.Drawing.Point(36, 463)
        MemoLabel.Name = "MemoLabel"
        MemoLabel.Size = New System.Drawing.Size(88, 16)
        MemoLabel.TabIndex = 28
        MemoLabel.Text = "注文書本文"
        '
        'Rsv1Label
        '
        Rsv1Label.AutoSize = True
        Rsv1Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Rsv1Label.Location = New System.Drawing.Point(331, 510)
        Rsv1Label.Name = "Rsv1Label"
        Rsv1Label.Size = New System.Drawing.Size(44, 16)
        Rsv1Label.TabIndex = 30
        Rsv1Label.Text = "Rsv1:"
        Rsv1Label.Visible = False
        '
        'Rsv2Label
        '
        Rsv2Label.AutoSize = True
        Rsv2Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Rsv2Label.Location = New System.Drawing.Point(331, 535)
        Rsv2Label.Name = "Rsv2Label"
        Rsv2Label.Size = New System.Drawing.Size(44, 16)
        Rsv2Label.TabIndex = 32
        Rsv2Label.Text = "Rsv2:"
        Rsv2Label.Visible = False
        '
        'Rsv3Label
        '
        Rsv3Label.AutoSize = True
        Rsv3Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Rsv3Label.Location = New System.Drawing.Point(331, 560)
        Rsv3Label.Name = "Rsv3Label"
        Rsv3Label.Size = New System.Drawing.Size(44, 16)
        Rsv3Label.TabIndex = 34
        Rsv3Label.Text = "Rsv3:"
        Rsv3Label.Visible = False
        '
        'AddDateLabel
        '
        AddDateLabel.AutoSize = True
        AddDateLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        AddDateLabel.Location = New System.Drawing.Point(36, 510)
        AddDateLabel.Name = "AddDateLabel"
        AddDateLabel.Size = New System.Drawing.Size(72, 16)
        AddDateLabel.TabIndex = 36
        AddDateLabel.Text = "作成日時"
        '
        'AddMLabel
        '
        AddMLabel.AutoSize = True
        AddMLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        AddMLabel.Location = New System.Drawing.Point(36, 542)
        AddMLabel.Name = "AddMLabel"
        AddMLabel.Size = New System.Drawing.Size(56, 16)
        AddMLabel.TabIndex = 38
        AddMLabel.Text = "作成者"
        '
        'UppDateLabel
        '
        UppDateLabel.AutoSize = True
        UppDateLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        UppDateLabel.Location = New System.Drawing.Point(36, 574)
        UppDateLabel.Name = "UppDateLabel"
        UppDateLabel.Size = New System.Drawing.Size(104, 16)
        UppDateLabel.TabIndex = 40
        UppDateLabel.Text = "最終更新日時"
        '
        'UpMLabel
        '
        UpMLabel.AutoSize = True
        UpMLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        UpMLabel.Location = New System.Drawing.Point(36, 606)
        UpMLabel.Name = "UpMLabel"
        UpMLabel.Size = New System.Drawing.Size(56, 16)
        UpMLabel.TabIndex = 42
        UpMLabel.Text = "更新者"
        '
        'DelFlgLabel
        '
        DelFlgLabel.AutoSize = True
        DelFlgLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DelFlgLabel.Location = New System.Drawing.Point(331, 585)
        DelFlgLabel.Name = "DelFlgLabel"
        DelFlgLabel.Size = New System.Drawing.Size(56, 16)
        DelFlgLabel.TabIndex = 44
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
        Me.LbShoMsg.Location = New System.Drawing.Point(571, 599)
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
        Me.LbChuMsg.Location = New System.Drawing.Point(571, 599)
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
        'RgMsDealerBindingSource
        '
        Me.RgMsDealerBindingSource.DataMember = "RgMsDealer"
        Me.RgMsDealerBindingSource.DataSource = Me.RgCtrlDBDataSet
        '
        'RgMsDealerTableAdapter
        '
        Me.RgMsDealerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.RgDaDetailTableAdapter = Nothing
        Me.TableAdapterManager.RgDaLogTableAdapter = Nothing
        Me.TableAdapterManager.RgDaOrderTableAdapter = Nothing
        Me.TableAdapterManager.RgDaReagentTableAdapter = Nothing
        Me.TableAdapterManager.RgDaUsedTableAdapter = Nothing
        Me.TableAdapterManager.RgMsDealerTableAdapter = Me.RgMsDealerTableAdapter
        Me.TableAdapterManager.RgMsDeviceTableAdapter = Nothing
        Me.TableAdapterManager.RgMsGroupTableAdapter = Nothing
        Me.TableAdapterManager.RgMsMakerTableAdapter = Nothing
        Me.TableAdapterManager.RgMsMasterTableAdapter = Nothing
        Me.TableAdapterManager.RgMsSysCodTableAdapter = Nothing
        Me.TableAdapterManager.RgMsSysShuTableAdapter = Nothing
        Me.TableAdapterManager.RgSampleTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = RgCtrl.RgCtrlDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'RgMsDealerBindingNavigator
        '
        Me.RgMsDealerBindingNavigator.AddNewItem = Nothing
        Me.RgMsDealerBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.RgMsDealerBindingNavigator.DeleteItem = Nothing
        Me.RgMsDealerBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.RgMsDealerBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.RgMsDealerBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.RgMsDealerBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.RgMsDealerBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.RgMsDealerBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.RgMsDealerBindingNavigator.Name = "RgMsDealerBindingNavigator"
        Me.RgMsDealerBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.RgMsDealerBindingNavigator.Size = New System.Drawing.Size(1254, 25)
        Me.RgMsDealerBindingNavigator.TabIndex = 0
        Me.RgMsDealerBindingNavigator.Text = "BindingNavigator1"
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
        'DealerNoTextBox
        '
        Me.DealerNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsDealerBindingSource, "DealerNo", True))
        Me.DealerNoTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DealerNoTextBox.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.DealerNoTextBox.Location = New System.Drawing.Point(156, 50)
        Me.DealerNoTextBox.MaxLength = 4
        Me.DealerNoTextBox.Name = "DealerNoTextBox"
        Me.DealerNoTextBox.Size = New System.Drawing.Size(100, 23)
        Me.DealerNoTextBox.TabIndex = 1
        '
        'DealerNameTextBox
        '
        Me.DealerNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsDealerBindingSource, "DealerName", True))
        Me.DealerNameTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DealerNameTextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.DealerNameTextBox.Location = New System.Drawing.Point(156, 91)
        Me.DealerNameTextBox.MaxLength = 25
        Me.DealerNameTextBox.Name = "DealerNameTextBox"
        Me.DealerNameTextBox.Size = New System.Drawing.Size(231, 23)
        Me.DealerNameTextBox.TabIndex = 2
        '
        'ZipCodeTextBox
        '
        Me.ZipCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsDealerBindingSource, "ZipCode", True))
        Me.ZipCodeTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZipCodeTextBox.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ZipCodeTextBox.Location = New System.Drawing.Point(156, 132)
        Me.ZipCodeTextBox.MaxLength = 8
        Me.ZipCodeTextBox.Name = "ZipCodeTextBox"
        Me.ZipCodeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ZipCodeTextBox.TabIndex = 3
        '
        'Address1TextBox
        '
        Me.Address1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsDealerBindingSource, "Address1", True))
        Me.Address1TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Address1TextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Address1TextBox.Location = New System.Drawing.Point(156, 173)
        Me.Address1TextBox.MaxLength = 30
        Me.Address1TextBox.Name = "Address1TextBox"
        Me.Address1TextBox.Size = New System.Drawing.Size(309, 23)
        Me.Address1TextBox.TabIndex = 4
        '
        'Address2TextBox
        '
        Me.Address2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsDealerBindingSource, "Address2", True))
        Me.Address2TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Address2TextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Address2TextBox.Location = New System.Drawing.Point(156, 214)
        Me.Address2TextBox.MaxLength = 30
        Me.Address2TextBox.Name = "Address2TextBox"
        Me.Address2TextBox.Size = New System.Drawing.Size(309, 23)
        Me.Address2TextBox.TabIndex = 5
        '
        'TelNoTextBox
        '
        Me.TelNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsDealerBindingSource, "TelNo", True))
        Me.TelNoTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TelNoTextBox.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TelNoTextBox.Location = New System.Drawing.Point(156, 255)
        Me.TelNoTextBox.MaxLength = 15
        Me.TelNoTextBox.Name = "TelNoTextBox"
        Me.TelNoTextBox.Size = New System.Drawing.Size(143, 23)
        Me.TelNoTextBox.TabIndex = 6
        '
        'FaxNoTextBox
        '
        Me.FaxNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsDealerBindingSource, "FaxNo", True))
        Me.FaxNoTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FaxNoTextBox.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.FaxNoTextBox.Location = New System.Drawing.Point(156, 296)
        Me.FaxNoTextBox.MaxLength = 15
        Me.FaxNoTextBox.Name = "FaxNoTextBox"
        Me.FaxNoTextBox.Size = New System.Drawing.Size(143, 23)
        Me.FaxNoTextBox.TabIndex = 7
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsDealerBindingSource, "Email", True))
        Me.EmailTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.EmailTextBox.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.EmailTextBox.Location = New System.Drawing.Point(156, 337)
        Me.EmailTextBox.MaxLength = 40
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(231, 23)
        Me.EmailTextBox.TabIndex = 8
        '
        'TantoTextBox
        '
        Me.TantoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsDealerBindingSource, "Tanto", True))
        Me.TantoTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TantoTextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TantoTextBox.Location = New System.Drawing.Point(156, 378)
        Me.TantoTextBox.MaxLength = 10
        Me.TantoTextBox.Name = "TantoTextBox"
        Me.TantoTextBox.Size = New System.Drawing.Size(100, 23)
        Me.TantoTextBox.TabIndex = 9
        '
        'TitleTextBox
        '
        Me.TitleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsDealerBindingSource, "Title", True))
        Me.TitleTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TitleTextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TitleTextBox.Location = New System.Drawing.Point(156, 419)
        Me.TitleTextBox.MaxLength = 20
        Me.TitleTextBox.Name = "TitleTextBox"
        Me.TitleTextBox.Size = New System.Drawing.Size(309, 23)
        Me.TitleTextBox.TabIndex = 10
        '
        'MemoTextBox
        '
        Me.MemoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsDealerBindingSource, "Memo", True))
        Me.MemoTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MemoTextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.MemoTextBox.Location = New System.Drawing.Point(156, 460)
        Me.MemoTextBox.MaxLength = 20
        Me.MemoTextBox.Name = "MemoTextBox"
        Me.MemoTextBox.Size = New System.Drawing.Size(309, 23)
        Me.MemoTextBox.TabIndex = 11
        '
        'Rsv1TextBox
        '
        Me.Rsv1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsDealerBindingSource, "Rsv1", True))
        Me.Rsv1TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rsv1TextBox.Location = New System.Drawing.Point(433, 507)
        Me.Rsv1TextBox.Name = "Rsv1TextBox"
        Me.Rsv1TextBox.Size = New System.Drawing.Size(100, 23)
        Me.Rsv1TextBox.TabIndex = 31
        Me.Rsv1TextBox.Visible = False
        '
        'Rsv2TextBox
        '
        Me.Rsv2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsDealerBindingSource, "Rsv2", True))
        Me.Rsv2TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rsv2TextBox.Location = New System.Drawing.Point(433, 532)
        Me.Rsv2TextBox.Name = "Rsv2TextBox"
        Me.Rsv2TextBox.Size = New System.Drawing.Size(100, 23)
        Me.Rsv2TextBox.TabIndex = 33
        Me.Rsv2TextBox.Visible = False
        '
        'Rsv3TextBox
        '
        Me.Rsv3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsDealerBindingSource, "Rsv3", True))
        Me.Rsv3TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rsv3TextBox.Location = New System.Drawing.Point(433, 557)
        Me.Rsv3TextBox.Name = "Rsv3TextBox"
        Me.Rsv3TextBox.Size = New System.Drawing.Size(100, 23)
        Me.Rsv3TextBox.TabIndex = 35
        Me.Rsv3TextBox.Visible = False
        '
        'AddDateTextBox
        '
        Me.AddDateTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AddDateTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsDealerBindingSource, "AddDate", True))
        Me.AddDateTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AddDateTextBox.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.AddDateTextBox.Location = New System.Drawing.Point(156, 508)
        Me.AddDateTextBox.Name = "AddDateTextBox"
        Me.AddDateTextBox.ReadOnly = True
        Me.AddDateTextBox.Size = New System.Drawing.Size(143, 23)
        Me.AddDateTextBox.TabIndex = 37
        Me.AddDateTextBox.TabStop = False
        '
        'AddMTextBox
        '
        Me.AddMTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AddMTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddMTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsDealerBindingSource, "AddM", True))
        Me.AddMTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AddMTextBox.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.AddMTextBox.Location = New System.Drawing.Point(156, 540)
        Me.AddMTextBox.Name = "AddMTextBox"
        Me.AddMTextBox.ReadOnly = True
        Me.AddMTextBox.Size = New System.Drawing.Size(143, 23)
        Me.AddMTextBox.TabIndex = 39
        Me.AddMTextBox.TabStop = False
        '
        'UppDateTextBox
        '
        Me.UppDateTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UppDateTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UppDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsDealerBindingSource, "UppDate", True))
        Me.UppDateTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UppDateTextBox.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UppDateTextBox.Location = New System.Drawing.Point(156, 572)
        Me.UppDateTextBox.Name = "UppDateTextBox"
        Me.UppDateTextBox.ReadOnly = True
        Me.UppDateTextBox.Size = New System.Drawing.Size(143, 23)
        Me.UppDateTextBox.TabIndex = 41
        Me.UppDateTextBox.TabStop = False
        '
        'UpMTextBox
        '
        Me.UpMTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UpMTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UpMTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsDealerBindingSource, "UpM", True))
        Me.UpMTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UpMTextBox.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UpMTextBox.Location = New System.Drawing.Point(156, 604)
        Me.UpMTextBox.Name = "UpMTextBox"
        Me.UpMTextBox.ReadOnly = True
        Me.UpMTextBox.Size = New System.Drawing.Size(143, 23)
        Me.UpMTextBox.TabIndex = 43
        Me.UpMTextBox.TabStop = False
        '
        'DelFlgTextBox
        '
        Me.DelFlgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RgMsDealerBindingSource, "DelFlg", True))
        Me.DelFlgTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DelFlgTextBox.Location = New System.Drawing.Point(433, 582)
        Me.DelFlgTextBox.Name = "DelFlgTextBox"
        Me.DelFlgTextBox.Size = New System.Drawing.Size(100, 23)
        Me.DelFlgTextBox.TabIndex = 45
        Me.DelFlgTextBox.Visible = False
        '
        'RgMsDealerDataGridView
        '
        Me.RgMsDealerDataGridView.AllowUserToAddRows = False
        Me.RgMsDealerDataGridView.AllowUserToDeleteRows = False
        Me.RgMsDealerDataGridView.AllowUserToResizeColumns = False
        Me.RgMsDealerDataGridView.AllowUserToResizeRows = False
        Me.RgMsDealerDataGridView.AutoGenerateColumns = False
        Me.RgMsDealerDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.RgMsDealerDataGridView.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RgMsDealerDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.RgMsDealerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RgMsDealerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn9})
        Me.RgMsDealerDataGridView.DataSource = Me.RgMsDealerBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.Padding = New System.Windows.Forms.Padding(3)
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.RgMsDealerDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.RgMsDealerDataGridView.Location = New System.Drawing.Point(571, 50)
        Me.RgMsDealerDataGridView.MultiSelect = False
        Me.RgMsDealerDataGridView.Name = "RgMsDealerDataGridView"
        Me.RgMsDealerDataGridView.ReadOnly = True
        Me.RgMsDealerDataGridView.RowHeadersVisible = False
        Me.RgMsDealerDataGridView.RowTemplate.Height = 36
        Me.RgMsDealerDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.RgMsDealerDataGridView.Size = New System.Drawing.Size(582, 540)
        Me.RgMsDealerDataGridView.TabIndex = 46
        Me.RgMsDealerDataGridView.TabStop = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "DealerNo"
        Me.DataGridViewTextBoxColumn1.HeaderText = "業者ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "DealerName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "業者名"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 200
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "TelNo"
        Me.DataGridViewTextBoxColumn6.HeaderText = "電話番号"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 160
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Tanto"
        Me.DataGridViewTextBoxColumn9.HeaderText = "担当者名"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'FmRgMsDealer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1254, 720)
        Me.Controls.Add(Me.RgMsDealerDataGridView)
        Me.Controls.Add(DealerNoLabel)
        Me.Controls.Add(Me.DealerNoTextBox)
        Me.Controls.Add(DealerNameLabel)
        Me.Controls.Add(Me.DealerNameTextBox)
        Me.Controls.Add(ZipCodeLabel)
        Me.Controls.Add(Me.ZipCodeTextBox)
        Me.Controls.Add(Address1Label)
        Me.Controls.Add(Me.Address1TextBox)
        Me.Controls.Add(Address2Label)
        Me.Controls.Add(Me.Address2TextBox)
        Me.Controls.Add(TelNoLabel)
        Me.Controls.Add(Me.TelNoTextBox)
        Me.Controls.Add(FaxNoLabel)
        Me.Controls.Add(Me.FaxNoTextBox)
        Me.Controls.Add(EmailLabel)
        Me.Controls.Add(Me.EmailTextBox)
        Me.Controls.Add(TantoLabel)
        Me.Controls.Add(Me.TantoTextBox)
        Me.Controls.Add(TitleLabel)
        Me.Controls.Add(Me.TitleTextBox)
        Me.Controls.Add(MemoLabel)
        Me.Controls.Add(Me.MemoTextBox)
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
        Me.Controls.Add(Me.RgMsDealerBindingNavigator)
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
        Me.Name = "FmRgMsDealer"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "卸業者マスター"
        CType(Me.RgCtrlDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsDealerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsDealerBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RgMsDealerBindingNavigator.ResumeLayout(False)
        Me.RgMsDealerBindingNavigator.PerformLayout()
        CType(Me.RgMsDealerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents RgMsDealerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RgMsDealerTableAdapter As RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsDealerTableAdapter
    Friend WithEvents TableAdapterManager As RgCtrl.RgCtrlDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents RgMsDealerBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DealerNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DealerNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZipCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FaxNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TantoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TitleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MemoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rsv1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rsv2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rsv3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UppDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UpMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DelFlgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RgMsDealerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class

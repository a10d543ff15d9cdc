<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmMasMent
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.BtRgMsMaster = New System.Windows.Forms.Button()
        Me.BtRgMsDevice = New System.Windows.Forms.Button()
        Me.BtREBUILD = New System.Windows.Forms.Button()
        Me.BtRgMsDealer = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.BtRgMasterAll = New System.Windows.Forms.Button()
        Me.BtRgMsMaker = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.BtBackup = New System.Windows.Forms.Button()
        Me.BtRgMsGroup = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.BtSampleClaer = New System.Windows.Forms.Button()
        Me.BtRestore = New System.Windows.Forms.Button()
        Me.BtRgMsSysCod = New System.Windows.Forms.Button()
        Me.BtRgDaLogDsp = New System.Windows.Forms.Button()
        Me.BtModri = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.BtRgMsMaster, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BtRgMsDevice, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BtREBUILD, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.BtRgMsDealer, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button6, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.BtRgMasterAll, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.BtRgMsMaker, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Button10, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Button11, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.BtBackup, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.BtRgMsGroup, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Button14, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.BtSampleClaer, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.BtRestore, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.BtRgMsSysCod, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BtRgDaLogDsp, 3, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(42, 33)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1177, 519)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'BtRgMsMaster
        '
        Me.BtRgMsMaster.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtRgMsMaster.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtRgMsMaster.BackgroundImage = My.Resources.Resources.Button250_70
        Me.BtRgMsMaster.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtRgMsMaster.Location = New System.Drawing.Point(22, 29)
        Me.BtRgMsMaster.Name = "BtRgMsMaster"
        Me.BtRgMsMaster.Size = New System.Drawing.Size(250, 70)
        Me.BtRgMsMaster.TabIndex = 0
        Me.BtRgMsMaster.Text = "試薬マスター"
        Me.BtRgMsMaster.UseVisualStyleBackColor = False
        '
        'BtRgMsDevice
        '
        Me.BtRgMsDevice.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtRgMsDevice.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtRgMsDevice.BackgroundImage = My.Resources.Resources.Button250_70
        Me.BtRgMsDevice.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtRgMsDevice.Location = New System.Drawing.Point(316, 29)
        Me.BtRgMsDevice.Name = "BtRgMsDevice"
        Me.BtRgMsDevice.Size = New System.Drawing.Size(250, 70)
        Me.BtRgMsDevice.TabIndex = 0
        Me.BtRgMsDevice.Text = "使用機器マスター"
        Me.BtRgMsDevice.UseVisualStyleBackColor = False
        '
        'BtREBUILD
        '
        Me.BtREBUILD.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtREBUILD.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtREBUILD.BackgroundImage = My.Resources.Resources.Button250_70
        Me.BtREBUILD.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtREBUILD.Location = New System.Drawing.Point(904, 158)
        Me.BtREBUILD.Name = "BtREBUILD"
        Me.BtREBUILD.Size = New System.Drawing.Size(250, 70)
        Me.BtREBUILD.TabIndex = 0
        Me.BtREBUILD.Text = "DBインデックス再構築"
        Me.BtREBUILD.UseVisualStyleBackColor = False
        Me.BtREBUILD.Visible = False
        '
        'BtRgMsDealer
        '
        Me.BtRgMsDealer.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtRgMsDealer.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtRgMsDealer.BackgroundImage = My.Resources.Resources.Button250_70
        Me.BtRgMsDealer.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtRgMsDealer.Location = New System.Drawing.Point(22, 158)
        Me.BtRgMsDealer.Name = "BtRgMsDealer"
        Me.BtRgMsDealer.Size = New System.Drawing.Size(250, 70)
        Me.BtRgMsDealer.TabIndex = 0
        Me.BtRgMsDealer.Text = "卸業者マスター"
        Me.BtRgMsDealer.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button6.BackgroundImage = My.Resources.Resources.Button250_70
        Me.Button6.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button6.Location = New System.Drawing.Point(316, 158)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(250, 70)
        Me.Button6.TabIndex = 0
        Me.Button6.Text = "Button1"
        Me.Button6.UseVisualStyleBackColor = False
        Me.Button6.Visible = False
        '
        'BtRgMasterAll
        '
        Me.BtRgMasterAll.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtRgMasterAll.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtRgMasterAll.BackgroundImage = My.Resources.Resources.Button250_70
        Me.BtRgMasterAll.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtRgMasterAll.Location = New System.Drawing.Point(610, 158)
        Me.BtRgMasterAll.Name = "BtRgMasterAll"
        Me.BtRgMasterAll.Size = New System.Drawing.Size(250, 70)
        Me.BtRgMasterAll.TabIndex = 0
        Me.BtRgMasterAll.Text = "試薬マスター全履歴"
        Me.BtRgMasterAll.UseVisualStyleBackColor = False
        Me.BtRgMasterAll.Visible = False
        '
        'BtRgMsMaker
        '
        Me.BtRgMsMaker.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtRgMsMaker.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtRgMsMaker.BackgroundImage = My.Resources.Resources.Button250_70
        Me.BtRgMsMaker.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtRgMsMaker.Location = New System.Drawing.Point(22, 287)
        Me.BtRgMsMaker.Name = "BtRgMsMaker"
        Me.BtRgMsMaker.Size = New System.Drawing.Size(250, 70)
        Me.BtRgMsMaker.TabIndex = 0
        Me.BtRgMsMaker.Text = "製造元マスター"
        Me.BtRgMsMaker.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button10.BackgroundImage = My.Resources.Resources.Button250_70
        Me.Button10.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button10.Location = New System.Drawing.Point(316, 287)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(250, 70)
        Me.Button10.TabIndex = 0
        Me.Button10.Text = "Button1"
        Me.Button10.UseVisualStyleBackColor = False
        Me.Button10.Visible = False
        '
        'Button11
        '
        Me.Button11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button11.BackgroundImage = My.Resources.Resources.Button250_70
        Me.Button11.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button11.Location = New System.Drawing.Point(610, 287)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(250, 70)
        Me.Button11.TabIndex = 0
        Me.Button11.Text = "Button1"
        Me.Button11.UseVisualStyleBackColor = False
        Me.Button11.Visible = False
        '
        'BtBackup
        '
        Me.BtBackup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtBackup.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtBackup.BackgroundImage = My.Resources.Resources.Button250_70
        Me.BtBackup.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtBackup.Location = New System.Drawing.Point(904, 287)
        Me.BtBackup.Name = "BtBackup"
        Me.BtBackup.Size = New System.Drawing.Size(250, 70)
        Me.BtBackup.TabIndex = 0
        Me.BtBackup.Text = "DBバックアップ"
        Me.BtBackup.UseVisualStyleBackColor = False
        Me.BtBackup.Visible = False
        '
        'BtRgMsGroup
        '
        Me.BtRgMsGroup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtRgMsGroup.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtRgMsGroup.BackgroundImage = My.Resources.Resources.Button250_70
        Me.BtRgMsGroup.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtRgMsGroup.Location = New System.Drawing.Point(22, 418)
        Me.BtRgMsGroup.Name = "BtRgMsGroup"
        Me.BtRgMsGroup.Size = New System.Drawing.Size(250, 70)
        Me.BtRgMsGroup.TabIndex = 0
        Me.BtRgMsGroup.Text = "試薬分類マスター"
        Me.BtRgMsGroup.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button14.BackgroundImage = My.Resources.Resources.Button250_70
        Me.Button14.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button14.Location = New System.Drawing.Point(316, 418)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(250, 70)
        Me.Button14.TabIndex = 0
        Me.Button14.Text = "Button1"
        Me.Button14.UseVisualStyleBackColor = False
        Me.Button14.Visible = False
        '
        'BtSampleClaer
        '
        Me.BtSampleClaer.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtSampleClaer.BackColor = System.Drawing.Color.Pink
        Me.BtSampleClaer.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtSampleClaer.Location = New System.Drawing.Point(610, 418)
        Me.BtSampleClaer.Name = "BtSampleClaer"
        Me.BtSampleClaer.Size = New System.Drawing.Size(250, 70)
        Me.BtSampleClaer.TabIndex = 0
        Me.BtSampleClaer.Text = "サンプルデータ初期化"
        Me.BtSampleClaer.UseVisualStyleBackColor = False
        '
        'BtRestore
        '
        Me.BtRestore.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtRestore.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtRestore.BackgroundImage = My.Resources.Resources.Button250_70
        Me.BtRestore.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtRestore.Location = New System.Drawing.Point(904, 418)
        Me.BtRestore.Name = "BtRestore"
        Me.BtRestore.Size = New System.Drawing.Size(250, 70)
        Me.BtRestore.TabIndex = 0
        Me.BtRestore.Text = "DBリストア"
        Me.BtRestore.UseVisualStyleBackColor = False
        Me.BtRestore.Visible = False
        '
        'BtRgMsSysCod
        '
        Me.BtRgMsSysCod.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtRgMsSysCod.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtRgMsSysCod.BackgroundImage = My.Resources.Resources.Button250_70
        Me.BtRgMsSysCod.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtRgMsSysCod.Location = New System.Drawing.Point(610, 29)
        Me.BtRgMsSysCod.Name = "BtRgMsSysCod"
        Me.BtRgMsSysCod.Size = New System.Drawing.Size(250, 70)
        Me.BtRgMsSysCod.TabIndex = 0
        Me.BtRgMsSysCod.Text = "管理コードマスター"
        Me.BtRgMsSysCod.UseVisualStyleBackColor = False
        Me.BtRgMsSysCod.Visible = False
        '
        'BtRgDaLogDsp
        '
        Me.BtRgDaLogDsp.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtRgDaLogDsp.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtRgDaLogDsp.BackgroundImage = My.Resources.Resources.Button250_70
        Me.BtRgDaLogDsp.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtRgDaLogDsp.Location = New System.Drawing.Point(904, 29)
        Me.BtRgDaLogDsp.Name = "BtRgDaLogDsp"
        Me.BtRgDaLogDsp.Size = New System.Drawing.Size(250, 70)
        Me.BtRgDaLogDsp.TabIndex = 0
        Me.BtRgDaLogDsp.Text = "操作ログ照会"
        Me.BtRgDaLogDsp.UseVisualStyleBackColor = False
        Me.BtRgDaLogDsp.Visible = False
        '
        'BtModri
        '
        Me.BtModri.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtModri.BackgroundImage = My.Resources.Resources.Button250_70
        Me.BtModri.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtModri.Location = New System.Drawing.Point(64, 590)
        Me.BtModri.Name = "BtModri"
        Me.BtModri.Size = New System.Drawing.Size(250, 70)
        Me.BtModri.TabIndex = 0
        Me.BtModri.Text = "戻 る (ESC)"
        Me.BtModri.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'FmMasMent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(1254, 720)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.BtModri)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FmMasMent"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "マスター管理"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtModri As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents BtRgMsMaster As System.Windows.Forms.Button
    Friend WithEvents BtRgMsDevice As System.Windows.Forms.Button
    Friend WithEvents BtREBUILD As System.Windows.Forms.Button
    Friend WithEvents BtRgMsSysCod As System.Windows.Forms.Button
    Friend WithEvents BtRgMsDealer As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents BtRgMasterAll As System.Windows.Forms.Button
    Friend WithEvents BtRgDaLogDsp As System.Windows.Forms.Button
    Friend WithEvents BtRgMsMaker As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents BtBackup As System.Windows.Forms.Button
    Friend WithEvents BtRgMsGroup As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents BtSampleClaer As System.Windows.Forms.Button
    Friend WithEvents BtRestore As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmRgCtrl
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.BtChuMon = New System.Windows.Forms.Button()
        Me.BtModri = New System.Windows.Forms.Button()
        Me.BtNyuKo = New System.Windows.Forms.Button()
        Me.BtShuKo = New System.Windows.Forms.Button()
        Me.BtChuMonLst = New System.Windows.Forms.Button()
        Me.BtNyuKoLst = New System.Windows.Forms.Button()
        Me.BtShuKoLst = New System.Windows.Forms.Button()
        Me.BtChuMonRiRek = New System.Windows.Forms.Button()
        Me.BtTanaOroShi = New System.Windows.Forms.Button()
        Me.BtKiGen = New System.Windows.Forms.Button()
        Me.BtZaikoLst = New System.Windows.Forms.Button()
        Me.BtLot = New System.Windows.Forms.Button()
        Me.BtMasMent = New System.Windows.Forms.Button()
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
        Me.TableLayoutPanel1.Controls.Add(Me.BtChuMon, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BtModri, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.BtNyuKo, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BtShuKo, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BtChuMonLst, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.BtNyuKoLst, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.BtShuKoLst, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.BtChuMonRiRek, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.BtTanaOroShi, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BtKiGen, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.BtZaikoLst, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.BtLot, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.BtMasMent, 3, 2)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(42, 40)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1177, 640)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'BtChuMon
        '
        Me.BtChuMon.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtChuMon.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtChuMon.BackgroundImage = My.Resources.Resources.Button250_70
        Me.BtChuMon.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtChuMon.Location = New System.Drawing.Point(22, 45)
        Me.BtChuMon.Name = "BtChuMon"
        Me.BtChuMon.Size = New System.Drawing.Size(250, 70)
        Me.BtChuMon.TabIndex = 0
        Me.BtChuMon.Text = "注 文 登 録  (F1)"
        Me.BtChuMon.UseVisualStyleBackColor = False
        '
        'BtModri
        '
        Me.BtModri.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtModri.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtModri.BackgroundImage = My.Resources.Resources.Button250_70
        Me.BtModri.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtModri.Location = New System.Drawing.Point(22, 525)
        Me.BtModri.Name = "BtModri"
        Me.BtModri.Size = New System.Drawing.Size(250, 70)
        Me.BtModri.TabIndex = 0
        Me.BtModri.Text = "終　了 "
        Me.BtModri.UseVisualStyleBackColor = False
        '
        'BtNyuKo
        '
        Me.BtNyuKo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtNyuKo.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtNyuKo.BackgroundImage = My.Resources.Resources.Button250_70
        Me.BtNyuKo.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtNyuKo.Location = New System.Drawing.Point(316, 45)
        Me.BtNyuKo.Name = "BtNyuKo"
        Me.BtNyuKo.Size = New System.Drawing.Size(250, 70)
        Me.BtNyuKo.TabIndex = 0
        Me.BtNyuKo.Text = "入 庫 処 理  (F2)"
        Me.BtNyuKo.UseVisualStyleBackColor = False
        '
        'BtShuKo
        '
        Me.BtShuKo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtShuKo.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtShuKo.BackgroundImage = My.Resources.Resources.Button250_70
        Me.BtShuKo.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtShuKo.Location = New System.Drawing.Point(610, 45)
        Me.BtShuKo.Name = "BtShuKo"
        Me.BtShuKo.Size = New System.Drawing.Size(250, 70)
        Me.BtShuKo.TabIndex = 0
        Me.BtShuKo.Text = "出 庫 処 理  (F3)"
        Me.BtShuKo.UseVisualStyleBackColor = False
        '
        'BtChuMonLst
        '
        Me.BtChuMonLst.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtChuMonLst.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtChuMonLst.BackgroundImage = My.Resources.Resources.Button250_70
        Me.BtChuMonLst.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtChuMonLst.Location = New System.Drawing.Point(22, 205)
        Me.BtChuMonLst.Name = "BtChuMonLst"
        Me.BtChuMonLst.Size = New System.Drawing.Size(250, 70)
        Me.BtChuMonLst.TabIndex = 0
        Me.BtChuMonLst.Text = "発 注 処 理  (F5)"
        Me.BtChuMonLst.UseVisualStyleBackColor = False
        '
        'BtNyuKoLst
        '
        Me.BtNyuKoLst.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtNyuKoLst.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtNyuKoLst.BackgroundImage = My.Resources.Resources.Button250_70
        Me.BtNyuKoLst.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtNyuKoLst.Location = New System.Drawing.Point(316, 205)
        Me.BtNyuKoLst.Name = "BtNyuKoLst"
        Me.BtNyuKoLst.Size = New System.Drawing.Size(250, 70)
        Me.BtNyuKoLst.TabIndex = 0
        Me.BtNyuKoLst.Text = "入 庫 一 覧  (F6)"
        Me.BtNyuKoLst.UseVisualStyleBackColor = False
        '
        'BtShuKoLst
        '
        Me.BtShuKoLst.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtShuKoLst.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtShuKoLst.BackgroundImage = My.Resources.Resources.Button250_70
        Me.BtShuKoLst.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtShuKoLst.Location = New System.Drawing.Point(610, 205)
        Me.BtShuKoLst.Name = "BtShuKoLst"
        Me.BtShuKoLst.Size = New System.Drawing.Size(250, 70)
        Me.BtShuKoLst.TabIndex = 0
        Me.BtShuKoLst.Text = "出 庫 一 覧  (F7)"
        Me.BtShuKoLst.UseVisualStyleBackColor = False
        '
        'BtChuMonRiRek
        '
        Me.BtChuMonRiRek.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtChuMonRiRek.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtChuMonRiRek.BackgroundImage = My.Resources.Resources.Button250_70
        Me.BtChuMonRiRek.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtChuMonRiRek.Location = New System.Drawing.Point(22, 365)
        Me.BtChuMonRiRek.Name = "BtChuMonRiRek"
        Me.BtChuMonRiRek.Size = New System.Drawing.Size(250, 70)
        Me.BtChuMonRiRek.TabIndex = 0
        Me.BtChuMonRiRek.Text = "注 文 履 歴  (F9)"
        Me.BtChuMonRiRek.UseVisualStyleBackColor = False
        '
        'BtTanaOroShi
        '
        Me.BtTanaOroShi.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtTanaOroShi.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtTanaOroShi.BackgroundImage = My.Resources.Resources.Button250_70
        Me.BtTanaOroShi.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtTanaOroShi.Location = New System.Drawing.Point(904, 45)
        Me.BtTanaOroShi.Name = "BtTanaOroShi"
        Me.BtTanaOroShi.Size = New System.Drawing.Size(250, 70)
        Me.BtTanaOroShi.TabIndex = 0
        Me.BtTanaOroShi.Text = "棚 卸 処 理  (F4)"
        Me.BtTanaOroShi.UseVisualStyleBackColor = False
        '
        'BtKiGen
        '
        Me.BtKiGen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtKiGen.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtKiGen.BackgroundImage = My.Resources.Resources.Button250_70
        Me.BtKiGen.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtKiGen.Location = New System.Drawing.Point(316, 365)
        Me.BtKiGen.Name = "BtKiGen"
        Me.BtKiGen.Size = New System.Drawing.Size(250, 70)
        Me.BtKiGen.TabIndex = 0
        Me.BtKiGen.Text = "使用期限管理 (F10)"
        Me.BtKiGen.UseVisualStyleBackColor = False
        '
        'BtZaikoLst
        '
        Me.BtZaikoLst.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtZaikoLst.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtZaikoLst.BackgroundImage = My.Resources.Resources.Button250_70
        Me.BtZaikoLst.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtZaikoLst.Location = New System.Drawing.Point(904, 205)
        Me.BtZaikoLst.Name = "BtZaikoLst"
        Me.BtZaikoLst.Size = New System.Drawing.Size(250, 70)
        Me.BtZaikoLst.TabIndex = 0
        Me.BtZaikoLst.Text = "在 庫 一 覧  (F8)"
        Me.BtZaikoLst.UseVisualStyleBackColor = False
        '
        'BtLot
        '
        Me.BtLot.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtLot.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtLot.BackgroundImage = My.Resources.Resources.Button250_70
        Me.BtLot.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtLot.Location = New System.Drawing.Point(610, 365)
        Me.BtLot.Name = "BtLot"
        Me.BtLot.Size = New System.Drawing.Size(250, 70)
        Me.BtLot.TabIndex = 0
        Me.BtLot.Text = "LotNo 管理 (F11)"
        Me.BtLot.UseVisualStyleBackColor = False
        '
        'BtMasMent
        '
        Me.BtMasMent.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtMasMent.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtMasMent.BackgroundImage = My.Resources.Resources.Button250_70
        Me.BtMasMent.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtMasMent.Location = New System.Drawing.Point(904, 365)
        Me.BtMasMent.Name = "BtMasMent"
        Me.BtMasMent.Size = New System.Drawing.Size(250, 70)
        Me.BtMasMent.TabIndex = 0
        Me.BtMasMent.Text = "マスター管理 (&M)"
        Me.BtMasMent.UseVisualStyleBackColor = False
        '
        'FmRgCtrl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(1254, 720)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.KeyPreview = True
        Me.Name = "FmRgCtrl"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "試薬管理システム (機能制限版)"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtModri As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents BtChuMon As System.Windows.Forms.Button
    Friend WithEvents BtNyuKo As System.Windows.Forms.Button
    Friend WithEvents BtShuKo As System.Windows.Forms.Button
    Friend WithEvents BtZaikoLst As System.Windows.Forms.Button
    Friend WithEvents BtChuMonLst As System.Windows.Forms.Button
    Friend WithEvents BtNyuKoLst As System.Windows.Forms.Button
    Friend WithEvents BtShuKoLst As System.Windows.Forms.Button
    Friend WithEvents BtKiGen As System.Windows.Forms.Button
    Friend WithEvents BtChuMonRiRek As System.Windows.Forms.Button
    Friend WithEvents BtTanaOroShi As System.Windows.Forms.Button
    Friend WithEvents BtLot As System.Windows.Forms.Button
    Friend WithEvents BtMasMent As System.Windows.Forms.Button

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.BtModRi = New System.Windows.Forms.Button()
        Me.BtAdd = New System.Windows.Forms.Button()
        Me.BtDelete = New System.Windows.Forms.Button()
        Me.BtSave = New System.Windows.Forms.Button()
        Me.BtLst = New System.Windows.Forms.Button()
        Me.LbShoMsg = New System.Windows.Forms.Label()
        Me.LbChuMsg = New System.Windows.Forms.Label()
        Me.SuspendLayout()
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
        Me.LbShoMsg.Location = New System.Drawing.Point(325, 601)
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
        Me.LbChuMsg.Location = New System.Drawing.Point(325, 599)
        Me.LbChuMsg.Name = "LbChuMsg"
        Me.LbChuMsg.Padding = New System.Windows.Forms.Padding(3)
        Me.LbChuMsg.Size = New System.Drawing.Size(618, 28)
        Me.LbChuMsg.TabIndex = 1
        Me.LbChuMsg.Text = "Label1"
        Me.LbChuMsg.Visible = False
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1254, 720)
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
        Me.Name = "Form2"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Form2"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtModRi As System.Windows.Forms.Button
    Friend WithEvents BtAdd As System.Windows.Forms.Button
    Friend WithEvents BtDelete As System.Windows.Forms.Button
    Friend WithEvents BtSave As System.Windows.Forms.Button
    Friend WithEvents BtLst As System.Windows.Forms.Button
    Friend WithEvents LbShoMsg As System.Windows.Forms.Label
    Friend WithEvents LbChuMsg As System.Windows.Forms.Label
End Class

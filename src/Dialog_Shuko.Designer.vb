<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog_Shuko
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog_Shuko))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.RgMsMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RgCtrlDBDataSet = New RgCtrl.RgCtrlDBDataSet()
        Me.RgMsMasterTableAdapter = New RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsMasterTableAdapter()
        Me.TableAdapterManager = New RgCtrl.RgCtrlDBDataSetTableAdapters.TableAdapterManager()
        Me.RgDaReagentTableAdapter = New RgCtrl.RgCtrlDBDataSetTableAdapters.RgDaReagentTableAdapter()
        Me.RgMsDealerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RgMsDealerTableAdapter = New RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsDealerTableAdapter()
        Me.RgMsMakerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RgMsMakerTableAdapter = New RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsMakerTableAdapter()
        Me.RgMsGroupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RgMsGroupTableAdapter = New RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsGroupTableAdapter()
        Me.RgMsDeviceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RgMsDeviceTableAdapter = New RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsDeviceTableAdapter()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GrpUse = New System.Windows.Forms.GroupBox()
        Me.RbBreak = New System.Windows.Forms.RadioButton()
        Me.RbDown = New System.Windows.Forms.RadioButton()
        Me.RbExpOut = New System.Windows.Forms.RadioButton()
        Me.RbOk = New System.Windows.Forms.RadioButton()
        Me.DtUseSta = New System.Windows.Forms.DateTimePicker()
        Me.TxLotNo = New System.Windows.Forms.TextBox()
        Me.TxRgName = New System.Windows.Forms.TextBox()
        Me.TxRgCtrlNoDtl = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DtUseEnd = New System.Windows.Forms.DateTimePicker()
        Me.ChSta = New System.Windows.Forms.CheckBox()
        Me.ChEnd = New System.Windows.Forms.CheckBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.RgMsMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgCtrlDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgMsDealerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgMsMakerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgMsGroupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgMsDeviceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpUse.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(22, 409)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(339, 64)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.BackgroundImage = CType(resources.GetObject("Cancel_Button.BackgroundImage"), System.Drawing.Image)
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(9, 7)
        Me.Cancel_Button.Margin = New System.Windows.Forms.Padding(4)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(150, 50)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "キャンセル"
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.BackgroundImage = CType(resources.GetObject("OK_Button.BackgroundImage"), System.Drawing.Image)
        Me.OK_Button.Location = New System.Drawing.Point(179, 7)
        Me.OK_Button.Margin = New System.Windows.Forms.Padding(4)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(150, 50)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "編集完了"
        '
        'RgMsMasterBindingSource
        '
        Me.RgMsMasterBindingSource.DataMember = "RgMsMaster"
        Me.RgMsMasterBindingSource.DataSource = Me.RgCtrlDBDataSet
        '
        'RgCtrlDBDataSet
        '
        Me.RgCtrlDBDataSet.DataSetName = "RgCtrlDBDataSet"
        Me.RgCtrlDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'RgMsMakerBindingSource
        '
        Me.RgMsMakerBindingSource.DataMember = "RgMsMaker"
        Me.RgMsMakerBindingSource.DataSource = Me.RgCtrlDBDataSet
        '
        'RgMsMakerTableAdapter
        '
        Me.RgMsMakerTableAdapter.ClearBeforeFill = True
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
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(19, 25)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 16)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "管理番号"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(19, 64)
        Me.Label5.Margin = New System.Windows.Forms.Padding(3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 16)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "試薬名"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(19, 142)
        Me.Label9.Margin = New System.Windows.Forms.Padding(3)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 16)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "使用開始"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(19, 103)
        Me.Label10.Margin = New System.Windows.Forms.Padding(3)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(49, 16)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "LotNo"
        '
        'GrpUse
        '
        Me.GrpUse.Controls.Add(Me.RbBreak)
        Me.GrpUse.Controls.Add(Me.RbDown)
        Me.GrpUse.Controls.Add(Me.RbExpOut)
        Me.GrpUse.Controls.Add(Me.RbOk)
        Me.GrpUse.Location = New System.Drawing.Point(22, 220)
        Me.GrpUse.Name = "GrpUse"
        Me.GrpUse.Size = New System.Drawing.Size(360, 108)
        Me.GrpUse.TabIndex = 123
        Me.GrpUse.TabStop = False
        Me.GrpUse.Text = "使用状況"
        '
        'RbBreak
        '
        Me.RbBreak.AutoSize = True
        Me.RbBreak.Location = New System.Drawing.Point(206, 74)
        Me.RbBreak.Name = "RbBreak"
        Me.RbBreak.Size = New System.Drawing.Size(58, 20)
        Me.RbBreak.TabIndex = 123
        Me.RbBreak.Text = "破損"
        Me.RbBreak.UseVisualStyleBackColor = True
        '
        'RbDown
        '
        Me.RbDown.AutoSize = True
        Me.RbDown.Location = New System.Drawing.Point(206, 48)
        Me.RbDown.Name = "RbDown"
        Me.RbDown.Size = New System.Drawing.Size(58, 20)
        Me.RbDown.TabIndex = 123
        Me.RbDown.Text = "劣化"
        Me.RbDown.UseVisualStyleBackColor = True
        '
        'RbExpOut
        '
        Me.RbExpOut.AutoSize = True
        Me.RbExpOut.Location = New System.Drawing.Point(206, 22)
        Me.RbExpOut.Name = "RbExpOut"
        Me.RbExpOut.Size = New System.Drawing.Size(88, 20)
        Me.RbExpOut.TabIndex = 123
        Me.RbExpOut.Text = "期限切れ"
        Me.RbExpOut.UseVisualStyleBackColor = True
        '
        'RbOk
        '
        Me.RbOk.AutoSize = True
        Me.RbOk.Checked = True
        Me.RbOk.Location = New System.Drawing.Point(89, 22)
        Me.RbOk.Name = "RbOk"
        Me.RbOk.Size = New System.Drawing.Size(90, 20)
        Me.RbOk.TabIndex = 123
        Me.RbOk.TabStop = True
        Me.RbOk.Text = "正常終了"
        Me.RbOk.UseVisualStyleBackColor = True
        '
        'DtUseSta
        '
        Me.DtUseSta.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DtUseSta.Location = New System.Drawing.Point(97, 142)
        Me.DtUseSta.Name = "DtUseSta"
        Me.DtUseSta.Size = New System.Drawing.Size(128, 23)
        Me.DtUseSta.TabIndex = 1
        '
        'TxLotNo
        '
        Me.TxLotNo.BackColor = System.Drawing.Color.White
        Me.TxLotNo.Location = New System.Drawing.Point(97, 100)
        Me.TxLotNo.Name = "TxLotNo"
        Me.TxLotNo.ReadOnly = True
        Me.TxLotNo.Size = New System.Drawing.Size(128, 23)
        Me.TxLotNo.TabIndex = 2
        '
        'TxRgName
        '
        Me.TxRgName.BackColor = System.Drawing.Color.White
        Me.TxRgName.Location = New System.Drawing.Point(97, 61)
        Me.TxRgName.Name = "TxRgName"
        Me.TxRgName.ReadOnly = True
        Me.TxRgName.Size = New System.Drawing.Size(285, 23)
        Me.TxRgName.TabIndex = 2
        Me.TxRgName.TabStop = False
        '
        'TxRgCtrlNoDtl
        '
        Me.TxRgCtrlNoDtl.BackColor = System.Drawing.Color.White
        Me.TxRgCtrlNoDtl.Location = New System.Drawing.Point(97, 22)
        Me.TxRgCtrlNoDtl.Name = "TxRgCtrlNoDtl"
        Me.TxRgCtrlNoDtl.ReadOnly = True
        Me.TxRgCtrlNoDtl.Size = New System.Drawing.Size(285, 23)
        Me.TxRgCtrlNoDtl.TabIndex = 2
        Me.TxRgCtrlNoDtl.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(19, 181)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "使用終了"
        '
        'DtUseEnd
        '
        Me.DtUseEnd.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DtUseEnd.Location = New System.Drawing.Point(97, 181)
        Me.DtUseEnd.Name = "DtUseEnd"
        Me.DtUseEnd.Size = New System.Drawing.Size(128, 23)
        Me.DtUseEnd.TabIndex = 1
        '
        'ChSta
        '
        Me.ChSta.AutoSize = True
        Me.ChSta.Location = New System.Drawing.Point(231, 144)
        Me.ChSta.Name = "ChSta"
        Me.ChSta.Size = New System.Drawing.Size(59, 20)
        Me.ChSta.TabIndex = 124
        Me.ChSta.Text = "削除"
        Me.ChSta.UseVisualStyleBackColor = True
        Me.ChSta.Visible = False
        '
        'ChEnd
        '
        Me.ChEnd.AutoSize = True
        Me.ChEnd.Location = New System.Drawing.Point(231, 183)
        Me.ChEnd.Name = "ChEnd"
        Me.ChEnd.Size = New System.Drawing.Size(59, 20)
        Me.ChEnd.TabIndex = 124
        Me.ChEnd.Text = "削除"
        Me.ChEnd.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(97, 142)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(128, 23)
        Me.TextBox1.TabIndex = 125
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.Location = New System.Drawing.Point(97, 181)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(128, 23)
        Me.TextBox2.TabIndex = 125
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DeepPink
        Me.Label2.Location = New System.Drawing.Point(19, 340)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(371, 52)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "使用開始、使用終了、使用状況を編集します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「使用開始」は日付の変更だけ可能です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & _
    "「使用終了」を削除する場合は「削除」にチェックを入れます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「使用状況」は「使用終了」が設定されていた場合のみ編集可能です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Dialog_Shuko
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(407, 486)
        Me.Controls.Add(Me.ChEnd)
        Me.Controls.Add(Me.ChSta)
        Me.Controls.Add(Me.TxRgCtrlNoDtl)
        Me.Controls.Add(Me.TxRgName)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxLotNo)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.GrpUse)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.DtUseEnd)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DtUseSta)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog_Shuko"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "出庫情報編集"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.RgMsMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgCtrlDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsDealerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsMakerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsGroupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgMsDeviceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpUse.ResumeLayout(False)
        Me.GrpUse.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents RgCtrlDBDataSet As RgCtrl.RgCtrlDBDataSet
    Friend WithEvents RgMsMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RgMsMasterTableAdapter As RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsMasterTableAdapter
    Friend WithEvents TableAdapterManager As RgCtrl.RgCtrlDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents RgDaReagentTableAdapter As RgCtrl.RgCtrlDBDataSetTableAdapters.RgDaReagentTableAdapter
    Friend WithEvents RgMsDealerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RgMsDealerTableAdapter As RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsDealerTableAdapter
    Friend WithEvents RgMsMakerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RgMsMakerTableAdapter As RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsMakerTableAdapter
    Friend WithEvents RgMsGroupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RgMsGroupTableAdapter As RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsGroupTableAdapter
    Friend WithEvents RgMsDeviceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RgMsDeviceTableAdapter As RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsDeviceTableAdapter
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GrpUse As System.Windows.Forms.GroupBox
    Friend WithEvents RbBreak As System.Windows.Forms.RadioButton
    Friend WithEvents RbDown As System.Windows.Forms.RadioButton
    Friend WithEvents RbExpOut As System.Windows.Forms.RadioButton
    Friend WithEvents RbOk As System.Windows.Forms.RadioButton
    Friend WithEvents DtUseSta As System.Windows.Forms.DateTimePicker
    Friend WithEvents TxLotNo As System.Windows.Forms.TextBox
    Friend WithEvents TxRgName As System.Windows.Forms.TextBox
    Friend WithEvents TxRgCtrlNoDtl As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DtUseEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents ChSta As System.Windows.Forms.CheckBox
    Friend WithEvents ChEnd As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class

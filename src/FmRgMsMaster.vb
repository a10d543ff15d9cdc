' Holds the designer-managed half of a Windows Forms form: the typed datasets, table adapters,
' binding sources, grids, text boxes, buttons, combo boxes and labels that the rest of the partial
' class works with. Every control and data component field is declared WithEvents, so handler
' methods elsewhere in the class can attach to them through Handles clauses without wiring events
' by hand. The table adapters come from three separate typed dataset namespaces, so data moves
' through more than one dataset rather than a single shared one. Dispose releases the designer's
' components container before handing off to the base Form. The class also keeps a table name
' constant and a DataTable field as state shared by its other members.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FmRgMsMaster
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose call (disposing True), and only
            ' if the designer created the container, since a form with no non-visual components
            ' leaves it Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base Form still releases its window handle and child
            ' controls even if disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend plus WithEvents lets other forms in the same assembly reach these fields, and
    ''' reassigning one moves any Handles-clause event hookups to the new instance.
    ''' </summary>
    Friend WithEvents RgMsDeviceTableAdapter As RgCtrl.RgCtrlDBDataSetTableAdapters.RgMsDeviceTableAdapter
    Friend WithEvents KenNetVDataSet As RgCtrl.KenNetVDataSet
    Friend WithEvents MsKenKouBindingSource As BindingSource
    Friend WithEvents MsKenKouTableAdapter As RgCtrl.KenNetVDataSetTableAdapters.MsKenKouTableAdapter
    Friend WithEvents TableAdapterManager2 As RgCtrl.KenNetVDataSetTableAdapters.TableAdapterManager
    Friend WithEvents MsKenKouDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents Rsv1TextBox As TextBox
    Friend WithEvents DelFlgTextBox As TextBox
    Friend WithEvents UpMTextBox As TextBox
    Friend WithEvents UppDateTextBox As TextBox
    Friend WithEvents AddMTextBox As TextBox
    Friend WithEvents Rsv3TextBox As TextBox
    Friend WithEvents Rsv2TextBox As TextBox
    Friend WithEvents AddDateTextBox As TextBox
    Friend WithEvents BtClear As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents LbSelectDsp As Label
    Friend WithEvents BtJAN As Button
    Friend WithEvents BtGS1 As Button
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents BtRgCodSet As Button
    Friend WithEvents BtTest As Button
    Friend WithEvents TxLotTest As TextBox
    Friend WithEvents TxExpTest As TextBox
    Friend WithEvents TxRgCodTest As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents TxReadTest As TextBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents LbExpFormat As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents LbDelFlg As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents TxUseCount As TextBox
    Friend WithEvents RgDaReagentTableAdapter As RgCtrl.RgCtrlDBDataSetTableAdapters.RgDaReagentTableAdapter
    Friend WithEvents RgMsMasterBindingSource1 As BindingSource
    Friend WithEvents RgMsMasterTableAdapter1 As RgCtrl.RgCtrlDBDataSet1TableAdapters.RgMsMasterTableAdapter
    Friend WithEvents RgMsMasterDataGridView1 As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents Rsv3 As DataGridViewTextBoxColumn
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents ItemNo As DataGridViewTextBoxColumn
    Friend WithEvents StdVol As DataGridViewTextBoxColumn
    Friend WithEvents BarCodTyp As DataGridViewTextBoxColumn
    Friend WithEvents RgCod As DataGridViewTextBoxColumn
    Friend WithEvents RgID As DataGridViewTextBoxColumn

    ''' <summary>
    ''' Shared name constant, so members that refer to the table all use the same string.
    ''' </summary>
    Const TableName = "RgMsMaster"
    ''' <summary>
    ''' Class-level Dim is Private and starts as Nothing, so members that read it must run after one
    ''' that assigns a table to it.
    ''' </summary>
    Dim dtRec As DataTable

End Class

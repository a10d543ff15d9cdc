Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("RgCtrlDBDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class RgCtrlDBDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableRgDaDetail As RgDaDetailDataTable
    
    Private tableRgDaLog As RgDaLogDataTable
    
    Private tableRgDaOrder As RgDaOrderDataTable
    
    Private tableRgDaReagent As RgDaReagentDataTable
    
    Private tableRgDaUsed As RgDaUsedDataTable
    
    Private tableRgMsDealer As RgMsDealerDataTable
    
    Private tableRgMsDevice As RgMsDeviceDataTable
    
    Private tableRgMsGroup As RgMsGroupDataTable
    
    Private tableRgMsMaker As RgMsMakerDataTable
    
    Private tableRgMsMaster As RgMsMasterDataTable
    
    Private tableRgMsSysCod As RgMsSysCodDataTable
    
    Private tableRgSample As RgSampleDataTable
    
    Private tableRgMsSysShu As RgMsSysShuDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("RgDaDetail")) Is Nothing) Then
                MyBase.Tables.Add(New RgDaDetailDataTable(ds.Tables("RgDaDetail")))
            End If
            If (Not (ds.Tables("RgDaLog")) Is Nothing) Then
                MyBase.Tables.Add(New RgDaLogDataTable(ds.Tables("RgDaLog")))
            End If
            If (Not (ds.Tables("RgDaOrder")) Is Nothing) Then
                MyBase.Tables.Add(New RgDaOrderDataTable(ds.Tables("RgDaOrder")))
            End If
            If (Not (ds.Tables("RgDaReagent")) Is Nothing) Then
                MyBase.Tables.Add(New RgDaReagentDataTable(ds.Tables("RgDaReagent")))
            End If
            If (Not (ds.Tables("RgDaUsed")) Is Nothing) Then
                MyBase.Tables.Add(New RgDaUsedDataTable(ds.Tables("RgDaUsed")))
            End If
            If (Not (ds.Tables("RgMsDealer")) Is Nothing) Then
                MyBase.Tables.Add(New RgMsDealerDataTable(ds.Tables("RgMsDealer")))
            End If
            If (Not (ds.Tables("RgMsDevice")) Is Nothing) Then
                MyBase.Tables.Add(New RgMsDeviceDataTable(ds.Tables("RgMsDevice")))
            End If
            If (Not (ds.Tables("RgMsGroup")) Is Nothing) Then
                MyBase.Tables.Add(New RgMsGroupDataTable(ds.Tables("RgMsGroup")))
            End If
            If (Not (ds.Tables("RgMsMaker")) Is Nothing) Then
                MyBase.Tables.Add(New RgMsMakerDataTable(ds.Tables("RgMsMaker")))
            End If
            If (Not (ds.Tables("RgMsMaster")) Is Nothing) Then
                MyBase.Tables.Add(New RgMsMasterDataTable(ds.Tables("RgMsMaster")))
            End If
            If (Not (ds.Tables("RgMsSysCod")) Is Nothing) Then
                MyBase.Tables.Add(New RgMsSysCodDataTable(ds.Tables("RgMsSysCod")))
            End If
            If (Not (ds.Tables("RgSample")) Is Nothing) Then
                MyBase.Tables.Add(New RgSampleDataTable(ds.Tables("RgSample")))
            End If
            If (Not (ds.Tables("RgMsSysShu")) Is Nothing) Then
                MyBase.Tables.Add(New RgMsSysShuDataTable(ds.Tables("RgMsSysShu")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RgDaDetail() As RgDaDetailDataTable
        Get
            Return Me.tableRgDaDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RgDaLog() As RgDaLogDataTable
        Get
            Return Me.tableRgDaLog
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RgDaOrder() As RgDaOrderDataTable
        Get
            Return Me.tableRgDaOrder
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RgDaReagent() As RgDaReagentDataTable
        Get
            Return Me.tableRgDaReagent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RgDaUsed() As RgDaUsedDataTable
        Get
            Return Me.tableRgDaUsed
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RgMsDealer() As RgMsDealerDataTable
        Get
            Return Me.tableRgMsDealer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RgMsDevice() As RgMsDeviceDataTable
        Get
            Return Me.tableRgMsDevice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RgMsGroup() As RgMsGroupDataTable
        Get
            Return Me.tableRgMsGroup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RgMsMaker() As RgMsMakerDataTable
        Get
            Return Me.tableRgMsMaker
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RgMsMaster() As RgMsMasterDataTable
        Get
            Return Me.tableRgMsMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RgMsSysCod() As RgMsSysCodDataTable
        Get
            Return Me.tableRgMsSysCod
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RgSample() As RgSampleDataTable
        Get
            Return Me.tableRgSample
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RgMsSysShu() As RgMsSysShuDataTable
        Get
            Return Me.tableRgMsSysShu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As RgCtrlDBDataSet = CType(MyBase.Clone,RgCtrlDBDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("RgDaDetail")) Is Nothing) Then
                MyBase.Tables.Add(New RgDaDetailDataTable(ds.Tables("RgDaDetail")))
            End If
            If (Not (ds.Tables("RgDaLog")) Is Nothing) Then
                MyBase.Tables.Add(New RgDaLogDataTable(ds.Tables("RgDaLog")))
            End If
            If (Not (ds.Tables("RgDaOrder")) Is Nothing) Then
                MyBase.Tables.Add(New RgDaOrderDataTable(ds.Tables("RgDaOrder")))
            End If
            If (Not (ds.Tables("RgDaReagent")) Is Nothing) Then
                MyBase.Tables.Add(New RgDaReagentDataTable(ds.Tables("RgDaReagent")))
            End If
            If (Not (ds.Tables("RgDaUsed")) Is Nothing) Then
                MyBase.Tables.Add(New RgDaUsedDataTable(ds.Tables("RgDaUsed")))
            End If
            If (Not (ds.Tables("RgMsDealer")) Is Nothing) Then
                MyBase.Tables.Add(New RgMsDealerDataTable(ds.Tables("RgMsDealer")))
            End If
            If (Not (ds.Tables("RgMsDevice")) Is Nothing) Then
                MyBase.Tables.Add(New RgMsDeviceDataTable(ds.Tables("RgMsDevice")))
            End If
            If (Not (ds.Tables("RgMsGroup")) Is Nothing) Then
                MyBase.Tables.Add(New RgMsGroupDataTable(ds.Tables("RgMsGroup")))
            End If
            If (Not (ds.Tables("RgMsMaker")) Is Nothing) Then
                MyBase.Tables.Add(New RgMsMakerDataTable(ds.Tables("RgMsMaker")))
            End If
            If (Not (ds.Tables("RgMsMaster")) Is Nothing) Then
                MyBase.Tables.Add(New RgMsMasterDataTable(ds.Tables("RgMsMaster")))
            End If
            If (Not (ds.Tables("RgMsSysCod")) Is Nothing) Then
                MyBase.Tables.Add(New RgMsSysCodDataTable(ds.Tables("RgMsSysCod")))
            End If
            If (Not (ds.Tables("RgSample")) Is Nothing) Then
                MyBase.Tables.Add(New RgSampleDataTable(ds.Tables("RgSample")))
            End If
            If (Not (ds.Tables("RgMsSysShu")) Is Nothing) Then
                MyBase.Tables.Add(New RgMsSysShuDataTable(ds.Tables("RgMsSysShu")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableRgDaDetail = CType(MyBase.Tables("RgDaDetail"),RgDaDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRgDaDetail) Is Nothing) Then
                Me.tableRgDaDetail.InitVars
            End If
        End If
        Me.tableRgDaLog = CType(MyBase.Tables("RgDaLog"),RgDaLogDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRgDaLog) Is Nothing) Then
                Me.tableRgDaLog.InitVars
            End If
        End If
        Me.tableRgDaOrder = CType(MyBase.Tables("RgDaOrder"),RgDaOrderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRgDaOrder) Is Nothing) Then
                Me.tableRgDaOrder.InitVars
            End If
        End If
        Me.tableRgDaReagent = CType(MyBase.Tables("RgDaReagent"),RgDaReagentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRgDaReagent) Is Nothing) Then
                Me.tableRgDaReagent.InitVars
            End If
        End If
        Me.tableRgDaUsed = CType(MyBase.Tables("RgDaUsed"),RgDaUsedDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRgDaUsed) Is Nothing) Then
                Me.tableRgDaUsed.InitVars
            End If
        End If
        Me.tableRgMsDealer = CType(MyBase.Tables("RgMsDealer"),RgMsDealerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRgMsDealer) Is Nothing) Then
                Me.tableRgMsDealer.InitVars
            End If
        End If
        Me.tableRgMsDevice = CType(MyBase.Tables("RgMsDevice"),RgMsDeviceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRgMsDevice) Is Nothing) Then
                Me.tableRgMsDevice.InitVars
            End If
        End If
        Me.tableRgMsGroup = CType(MyBase.Tables("RgMsGroup"),RgMsGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRgMsGroup) Is Nothing) Then
                Me.tableRgMsGroup.InitVars
            End If
        End If
        Me.tableRgMsMaker = CType(MyBase.Tables("RgMsMaker"),RgMsMakerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRgMsMaker) Is Nothing) Then
                Me.tableRgMsMaker.InitVars
            End If
        End If
        Me.tableRgMsMaster = CType(MyBase.Tables("RgMsMaster"),RgMsMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRgMsMaster) Is Nothing) Then
                Me.tableRgMsMaster.InitVars
            End If
        End If
        Me.tableRgMsSysCod = CType(MyBase.Tables("RgMsSysCod"),RgMsSysCodDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRgMsSysCod) Is Nothing) Then
                Me.tableRgMsSysCod.InitVars
            End If
        End If
        Me.tableRgSample = CType(MyBase.Tables("RgSample"),RgSampleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRgSample) Is Nothing) Then
                Me.tableRgSample.InitVars
            End If
        End If
        Me.tableRgMsSysShu = CType(MyBase.Tables("RgMsSysShu"),RgMsSysShuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRgMsSysShu) Is Nothing) Then
                Me.tableRgMsSysShu.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "RgCtrlDBDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/RgCtrlDBDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableRgDaDetail = New RgDaDetailDataTable()
        MyBase.Tables.Add(Me.tableRgDaDetail)
        Me.tableRgDaLog = New RgDaLogDataTable()
        MyBase.Tables.Add(Me.tableRgDaLog)
        Me.tableRgDaOrder = New RgDaOrderDataTable()
        MyBase.Tables.Add(Me.tableRgDaOrder)
        Me.tableRgDaReagent = New RgDaReagentDataTable()
        MyBase.Tables.Add(Me.tableRgDaReagent)
        Me.tableRgDaUsed = New RgDaUsedDataTable()
        MyBase.Tables.Add(Me.tableRgDaUsed)
        Me.tableRgMsDealer = New RgMsDealerDataTable()
        MyBase.Tables.Add(Me.tableRgMsDealer)
        Me.tableRgMsDevice = New RgMsDeviceDataTable()
        MyBase.Tables.Add(Me.tableRgMsDevice)
        Me.tableRgMsGroup = New RgMsGroupDataTable()
        MyBase.Tables.Add(Me.tableRgMsGroup)
        Me.tableRgMsMaker = New RgMsMakerDataTable()
        MyBase.Tables.Add(Me.tableRgMsMaker)
        Me.tableRgMsMaster = New RgMsMasterDataTable()
        MyBase.Tables.Add(Me.tableRgMsMaster)
        Me.tableRgMsSysCod = New RgMsSysCodDataTable()
        MyBase.Tables.Add(Me.tableRgMsSysCod)
        Me.tableRgSample = New RgSampleDataTable()
        MyBase.Tables.Add(Me.tableRgSample)
        Me.tableRgMsSysShu = New RgMsSysShuDataTable()
        MyBase.Tables.Add(Me.tableRgMsSysShu)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRgDaDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRgDaLog() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRgDaOrder() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRgDaReagent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRgDaUsed() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRgMsDealer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRgMsDevice() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRgMsGroup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRgMsMaker() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRgMsMaster() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRgMsSysCod() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRgSample() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRgMsSysShu() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class

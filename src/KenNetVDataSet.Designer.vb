'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("KenNetVDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class KenNetVDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableMsKenKou As MsKenKouDataTable
    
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
            If (Not (ds.Tables("MsKenKou")) Is Nothing) Then
                MyBase.Tables.Add(New MsKenKouDataTable(ds.Tables("MsKenKou")))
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
    Public ReadOnly Property MsKenKou() As MsKenKouDataTable
        Get
            Return Me.tableMsKenKou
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
        Dim cln As KenNetVDataSet = CType(MyBase.Clone,KenNetVDataSet)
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
            If (Not (ds.Tables("MsKenKou")) Is Nothing) Then
                MyBase.Tables.Add(New MsKenKouDataTable(ds.Tables("MsKenKou")))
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
        Me.tableMsKenKou = CType(MyBase.Tables("MsKenKou"),MsKenKouDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMsKenKou) Is Nothing) Then
                Me.tableMsKenKou.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "KenNetVDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/KenNetVDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMsKenKou = New MsKenKouDataTable()
        MyBase.Tables.Add(Me.tableMsKenKou)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As KenNetVDataSet = New KenNetVDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MsKenKouRowChangeEventHandler(ByVal sender As Object, ByVal e As MsKenKouRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MsKenKouDataTable
        Inherits Global.System.Data.TypedTableBase(Of MsKenKouRow)
        
        Private columnKouIdx As Global.System.Data.DataColumn
        
        Private columnKouNum As Global.System.Data.DataColumn
        
        Private columnSeq As Global.System.Data.DataColumn
        
        Private columnKouCod As Global.System.Data.DataColumn
        
        Private columnOyaKoKan As Global.System.Data.DataColumn
        
        Private columnKouMei As Global.System.Data.DataColumn
        
        Private columnRyaSho As Global.System.Data.DataColumn
        
        Private columnTanMei As Global.System.Data.DataColumn
        
        Private columnDatShuCod As Global.System.Data.DataColumn
        
        Private columnShoIka As Global.System.Data.DataColumn
        
        Private columnHouKbn As Global.System.Data.DataColumn
        
        Private columnKenSakFlg As Global.System.Data.DataColumn
        
        Private columnBunCod As Global.System.Data.DataColumn
        
        Private columnKikCod As Global.System.Data.DataColumn
        
        Private columnGaiChuFlg As Global.System.Data.DataColumn
        
        Private columnKinKyuFlg As Global.System.Data.DataColumn
        
        Private columnOyaFlg As Global.System.Data.DataColumn
        
        Private columnSetFlg As Global.System.Data.DataColumn
        
        Private columnCalFlg As Global.System.Data.DataColumn
        
        Private columnIraSeiCod As Global.System.Data.DataColumn
        
        Private columnKekSeiFlg As Global.System.Data.DataColumn
        
        Private columnNyuLow As Global.System.Data.DataColumn
        
        Private columnNYuHi As Global.System.Data.DataColumn
        
        Private columnPanLow As Global.System.Data.DataColumn
        
        Private columnPanHi As Global.System.Data.DataColumn
        
        Private columnZenKaiFlg As Global.System.Data.DataColumn
        
        Private columnHenDo As Global.System.Data.DataColumn
        
        Private columnZenSaLow As Global.System.Data.DataColumn
        
        Private columnZenSaHi As Global.System.Data.DataColumn
        
        Private columnZenHiLow As Global.System.Data.DataColumn
        
        Private columnZenHiHi As Global.System.Data.DataColumn
        
        Private columnSaiKenSa As Global.System.Data.DataColumn
        
        Private columnSaiKenHi As Global.System.Data.DataColumn
        
        Private columnSaiKenRsv1 As Global.System.Data.DataColumn
        
        Private columnSaiKenRsv2 As Global.System.Data.DataColumn
        
        Private columnBunSekCod1 As Global.System.Data.DataColumn
        
        Private columnBunSekCod2 As Global.System.Data.DataColumn
        
        Private columnBunSekCod3 As Global.System.Data.DataColumn
        
        Private columnBunSekCod4 As Global.System.Data.DataColumn
        
        Private columnBunSekCod5 As Global.System.Data.DataColumn
        
        Private columnBunSekCod6 As Global.System.Data.DataColumn
        
        Private columnBunSekCod7 As Global.System.Data.DataColumn
        
        Private columnBunSekCod8 As Global.System.Data.DataColumn
        
        Private columnBunSekCod9 As Global.System.Data.DataColumn
        
        Private columnBunSekCod10 As Global.System.Data.DataColumn
        
        Private columnBunSekCod11 As Global.System.Data.DataColumn
        
        Private columnBunSekCod12 As Global.System.Data.DataColumn
        
        Private columnBunSekCod13 As Global.System.Data.DataColumn
        
        Private columnBunSekCod14 As Global.System.Data.DataColumn
        
        Private columnBunSekCod15 As Global.System.Data.DataColumn
        
        Private columnBunSekCod16 As Global.System.Data.DataColumn
        
        Private columnBunSekCod17 As Global.System.Data.DataColumn
        
        Private columnBunSekCod18 As Global.System.Data.DataColumn
        
        Private columnBunSekCod19 As Global.System.Data.DataColumn
        
        Private columnBunSekCod20 As Global.System.Data.DataColumn
        
        Private columnBunSekRsv1 As Global.System.Data.DataColumn
        
        Private columnBunSekRsv2 As Global.System.Data.DataColumn
        
        Private columnYokiZaiCod As Global.System.Data.DataColumn
        
        Private columnKenTaiRyo As Global.System.Data.DataColumn
        
        Private columnOderCod1 As Global.System.Data.DataColumn
        
        Private columnOderCod2 As Global.System.Data.DataColumn
        
        Private columnOderCod3 As Global.System.Data.DataColumn
        
        Private columnOderCod4 As Global.System.Data.DataColumn
        
        Private columnOderCod5 As Global.System.Data.DataColumn
        
        Private columnMedisCod As Global.System.Data.DataColumn
        
        Private columnMedisMei As Global.System.Data.DataColumn
        
        Private columnMeidisMeth As Global.System.Data.DataColumn
        
        Private columnMedisTen As Global.System.Data.DataColumn
        
        Private columnMedisKbn As Global.System.Data.DataColumn
        
        Private columnTenGrp As Global.System.Data.DataColumn
        
        Private columnJiHiGak As Global.System.Data.DataColumn
        
        Private columnRsv1 As Global.System.Data.DataColumn
        
        Private columnRsv2 As Global.System.Data.DataColumn
        
        Private columnRsv3 As Global.System.Data.DataColumn
        
        Private columnRsv4 As Global.System.Data.DataColumn
        
        Private columnRsv5 As Global.System.Data.DataColumn
        
        Private columnKaiShiBi As Global.System.Data.DataColumn
        
        Private columnShuRyoBi As Global.System.Data.DataColumn
        
        Private columnKouShiKbn As Global.System.Data.DataColumn
        
        Private columnAddDate As Global.System.Data.DataColumn
        
        Private columnAddM As Global.System.Data.DataColumn
        
        Private columnUppDate As Global.System.Data.DataColumn
        
        Private columnUpM As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MsKenKou"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KouIdxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKouIdx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KouNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKouNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KouCodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKouCod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OyaKoKanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOyaKoKan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KouMeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKouMei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RyaShoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRyaSho
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TanMeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTanMei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatShuCodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatShuCod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShoIkaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShoIka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HouKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHouKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KenSakFlgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKenSakFlg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BunCodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunCod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KikCodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKikCod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GaiChuFlgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGaiChuFlg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinKyuFlgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinKyuFlg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OyaFlgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOyaFlg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SetFlgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetFlg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CalFlgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalFlg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IraSeiCodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIraSeiCod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KekSeiFlgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKekSeiFlg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NyuLowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNyuLow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NYuHiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNYuHi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PanLowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPanLow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PanHiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPanHi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenKaiFlgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenKaiFlg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HenDoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHenDo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenSaLowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenSaLow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenSaHiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenSaHi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenHiLowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenHiLow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenHiHiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenHiHi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaiKenSaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaiKenSa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaiKenHiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaiKenHi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaiKenRsv1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaiKenRsv1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaiKenRsv2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaiKenRsv2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BunSekCod1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunSekCod1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BunSekCod2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunSekCod2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BunSekCod3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunSekCod3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BunSekCod4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunSekCod4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BunSekCod5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunSekCod5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BunSekCod6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunSekCod6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BunSekCod7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunSekCod7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BunSekCod8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunSekCod8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BunSekCod9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunSekCod9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BunSekCod10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunSekCod10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BunSekCod11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunSekCod11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BunSekCod12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunSekCod12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BunSekCod13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunSekCod13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BunSekCod14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunSekCod14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BunSekCod15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunSekCod15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BunSekCod16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunSekCod16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BunSekCod17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunSekCod17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BunSekCod18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunSekCod18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BunSekCod19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunSekCod19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BunSekCod20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunSekCod20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BunSekRsv1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunSekRsv1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BunSekRsv2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunSekRsv2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YokiZaiCodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokiZaiCod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KenTaiRyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKenTaiRyo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OderCod1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOderCod1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OderCod2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOderCod2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OderCod3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOderCod3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OderCod4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOderCod4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OderCod5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOderCod5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MedisCodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedisCod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MedisMeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedisMei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MeidisMethColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeidisMeth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MedisTenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedisTen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MedisKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedisKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TenGrpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenGrp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JiHiGakColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJiHiGak
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rsv1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRsv1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rsv2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRsv2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rsv3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRsv3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rsv4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRsv4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rsv5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRsv5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KaiShiBiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaiShiBi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShuRyoBiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShuRyoBi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KouShiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKouShiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AddDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AddMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UppDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUppDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UpMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MsKenKouRow
            Get
                Return CType(Me.Rows(index),MsKenKouRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MsKenKouRowChanging As MsKenKouRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MsKenKouRowChanged As MsKenKouRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MsKenKouRowDeleting As MsKenKouRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MsKenKouRowDeleted As MsKenKouRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddMsKenKouRow(ByVal row As MsKenKouRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMsKenKouRow( _
                    ByVal KouIdx As String,  _
                    ByVal KouNum As String,  _
                    ByVal Seq As Short,  _
                    ByVal KouCod As Integer,  _
                    ByVal OyaKoKan As Byte,  _
                    ByVal KouMei As String,  _
                    ByVal RyaSho As String,  _
                    ByVal TanMei As String,  _
                    ByVal DatShuCod As Short,  _
                    ByVal ShoIka As Byte,  _
                    ByVal HouKbn As Byte,  _
                    ByVal KenSakFlg As Byte,  _
                    ByVal BunCod As Short,  _
                    ByVal KikCod As String,  _
                    ByVal GaiChuFlg As Byte,  _
                    ByVal KinKyuFlg As Byte,  _
                    ByVal OyaFlg As Byte,  _
                    ByVal SetFlg As Byte,  _
                    ByVal CalFlg As Byte,  _
                    ByVal IraSeiCod As String,  _
                    ByVal KekSeiFlg As Byte,  _
                    ByVal NyuLow As Double,  _
                    ByVal NYuHi As Double,  _
                    ByVal PanLow As Double,  _
                    ByVal PanHi As Double,  _
                    ByVal ZenKaiFlg As Byte,  _
                    ByVal HenDo As Double,  _
                    ByVal ZenSaLow As Double,  _
                    ByVal ZenSaHi As Double,  _
                    ByVal ZenHiLow As Double,  _
                    ByVal ZenHiHi As Double,  _
                    ByVal SaiKenSa As Double,  _
                    ByVal SaiKenHi As Double,  _
                    ByVal SaiKenRsv1 As Double,  _
                    ByVal SaiKenRsv2 As Double,  _
                    ByVal BunSekCod1 As String,  _
                    ByVal BunSekCod2 As String,  _
                    ByVal BunSekCod3 As String,  _
                    ByVal BunSekCod4 As String,  _
                    ByVal BunSekCod5 As String,  _
                    ByVal BunSekCod6 As String,  _
                    ByVal BunSekCod7 As String,  _
                    ByVal BunSekCod8 As String,  _
                    ByVal BunSekCod9 As String,  _
                    ByVal BunSekCod10 As String,  _
                    ByVal BunSekCod11 As String,  _
                    ByVal BunSekCod12 As String,  _
                    ByVal BunSekCod13 As String,  _
                    ByVal BunSekCod14 As String,  _
                    ByVal BunSekCod15 As String,  _
                    ByVal BunSekCod16 As String,  _
                    ByVal BunSekCod17 As String,  _
                    ByVal BunSekCod18 As String,  _
                    ByVal BunSekCod19 As String,  _
                    ByVal BunSekCod20 As String,  _
                    ByVal BunSekRsv1 As String,  _
                    ByVal BunSekRsv2 As String,  _
                    ByVal YokiZaiCod As String,  _
                    ByVal KenTaiRyo As Double,  _
                    ByVal OderCod1 As String,  _
                    ByVal OderCod2 As String,  _
                    ByVal OderCod3 As String,  _
                    ByVal OderCod4 As String,  _
                    ByVal OderCod5 As String,  _
                    ByVal MedisCod As String,  _
                    ByVal MedisMei As String,  _
                    ByVal MeidisMeth As String,  _
                    ByVal MedisTen As Double,  _
                    ByVal MedisKbn As String,  _
                    ByVal TenGrp As String,  _
                    ByVal JiHiGak As Double,  _
                    ByVal Rsv1 As String,  _
                    ByVal Rsv2 As String,  _
                    ByVal Rsv3 As String,  _
                    ByVal Rsv4 As String,  _
                    ByVal Rsv5 As String,  _
                    ByVal KaiShiBi As Date,  _
                    ByVal ShuRyoBi As Date,  _
                    ByVal KouShiKbn As String,  _
                    ByVal AddDate As Date,  _
                    ByVal AddM As String,  _
                    ByVal UppDate As String,  _
                    ByVal UpM As String) As MsKenKouRow
            Dim rowMsKenKouRow As MsKenKouRow = CType(Me.NewRow,MsKenKouRow)
            Dim columnValuesArray() As Object = New Object() {KouIdx, KouNum, Seq, KouCod, OyaKoKan, KouMei, RyaSho, TanMei, DatShuCod, ShoIka, HouKbn, KenSakFlg, BunCod, KikCod, GaiChuFlg, KinKyuFlg, OyaFlg, SetFlg, CalFlg, IraSeiCod, KekSeiFlg, NyuLow, NYuHi, PanLow, PanHi, ZenKaiFlg, HenDo, ZenSaLow, ZenSaHi, ZenHiLow, ZenHiHi, SaiKenSa, SaiKenHi, SaiKenRsv1, SaiKenRsv2, BunSekCod1, BunSekCod2, BunSekCod3, BunSekCod4, BunSekCod5, BunSekCod6, BunSekCod7, BunSekCod8, BunSekCod9, BunSekCod10, BunSekCod11, BunSekCod12, BunSekCod13, BunSekCod14, BunSekCod15, BunSekCod16, BunSekCod17, BunSekCod18, BunSekCod19, BunSekCod20, BunSekRsv1, BunSekRsv2, YokiZaiCod, KenTaiRyo, OderCod1, OderCod2, OderCod3, OderCod4, OderCod5, MedisCod, MedisMei, MeidisMeth, MedisTen, MedisKbn, TenGrp, JiHiGak, Rsv1, Rsv2, Rsv3, Rsv4, Rsv5, KaiShiBi, ShuRyoBi, KouShiKbn, AddDate, AddM, UppDate, UpM}
            rowMsKenKouRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMsKenKouRow)
            Return rowMsKenKouRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByKouIdx(ByVal KouIdx As String) As MsKenKouRow
            Return CType(Me.Rows.Find(New Object() {KouIdx}),MsKenKouRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MsKenKouDataTable = CType(MyBase.Clone,MsKenKouDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MsKenKouDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKouIdx = MyBase.Columns("KouIdx")
            Me.columnKouNum = MyBase.Columns("KouNum")
            Me.columnSeq = MyBase.Columns("Seq")
            Me.columnKouCod = MyBase.Columns("KouCod")
            Me.columnOyaKoKan = MyBase.Columns("OyaKoKan")
            Me.columnKouMei = MyBase.Columns("KouMei")
            Me.columnRyaSho = MyBase.Columns("RyaSho")
            Me.columnTanMei = MyBase.Columns("TanMei")
            Me.columnDatShuCod = MyBase.Columns("DatShuCod")
            Me.columnShoIka = MyBase.Columns("ShoIka")
            Me.columnHouKbn = MyBase.Columns("HouKbn")
            Me.columnKenSakFlg = MyBase.Columns("KenSakFlg")
            Me.columnBunCod = MyBase.Columns("BunCod")
            Me.columnKikCod = MyBase.Columns("KikCod")
            Me.columnGaiChuFlg = MyBase.Columns("GaiChuFlg")
            Me.columnKinKyuFlg = MyBase.Columns("KinKyuFlg")
            Me.columnOyaFlg = MyBase.Columns("OyaFlg")
            Me.columnSetFlg = MyBase.Columns("SetFlg")
            Me.columnCalFlg = MyBase.Columns("CalFlg")
            Me.columnIraSeiCod = MyBase.Columns("IraSeiCod")
            Me.columnKekSeiFlg = MyBase.Columns("KekSeiFlg")
            Me.columnNyuLow = MyBase.Columns("NyuLow")
            Me.columnNYuHi = MyBase.Columns("NYuHi")
            Me.columnPanLow = MyBase.Columns("PanLow")
            Me.columnPanHi = MyBase.Columns("PanHi")
            Me.columnZenKaiFlg = MyBase.Columns("ZenKaiFlg")
            Me.columnHenDo = MyBase.Columns("HenDo")
            Me.columnZenSaLow = MyBase.Columns("ZenSaLow")
            Me.columnZenSaHi = MyBase.Columns("ZenSaHi")
            Me.columnZenHiLow = MyBase.Columns("ZenHiLow")
            Me.columnZenHiHi = MyBase.Columns("ZenHiHi")
            Me.columnSaiKenSa = MyBase.Columns("SaiKenSa")
            Me.columnSaiKenHi = MyBase.Columns("SaiKenHi")
            Me.columnSaiKenRsv1 = MyBase.Columns("SaiKenRsv1")
            Me.columnSaiKenRsv2 = MyBase.Columns("SaiKenRsv2")
            Me.columnBunSekCod1 = MyBase.Columns("BunSekCod1")
            Me.columnBunSekCod2 = MyBase.Columns("BunSekCod2")
            Me.columnBunSekCod3 = MyBase.Columns("BunSekCod3")
            Me.columnBunSekCod4 = MyBase.Columns("BunSekCod4")
            Me.columnBunSekCod5 = MyBase.Columns("BunSekCod5")
            Me.columnBunSekCod6 = MyBase.Columns("BunSekCod6")
            Me.columnBunSekCod7 = MyBase.Columns("BunSekCod7")
            Me.columnBunSekCod8 = MyBase.Columns("BunSekCod8")
            Me.columnBunSekCod9 = MyBase.Columns("BunSekCod9")
            Me.columnBunSekCod10 = MyBase.Columns("BunSekCod10")
            Me.columnBunSekCod11 = MyBase.Columns("BunSekCod11")
            Me.columnBunSekCod12 = MyBase.Columns("BunSekCod12")
            Me.columnBunSekCod13 = MyBase.Columns("BunSekCod13")
            Me.columnBunSekCod14 = MyBase.Columns("BunSekCod14")
            Me.columnBunSekCod15 = MyBase.Columns("BunSekCod15")
            Me.columnBunSekCod16 = MyBase.Columns("BunSekCod16")
            Me.columnBunSekCod17 = MyBase.Columns("BunSekCod17")
            Me.columnBunSekCod18 = MyBase.Columns("BunSekCod18")
            Me.columnBunSekCod19 = MyBase.Columns("BunSekCod19")
            Me.columnBunSekCod20 = MyBase.Columns("BunSekCod20")
            Me.columnBunSekRsv1 = MyBase.Columns("BunSekRsv1")
            Me.columnBunSekRsv2 = MyBase.Columns("BunSekRsv2")
            Me.columnYokiZaiCod = MyBase.Columns("YokiZaiCod")
            Me.columnKenTaiRyo = MyBase.Columns("KenTaiRyo")
            Me.columnOderCod1 = MyBase.Columns("OderCod1")
            Me.columnOderCod2 = MyBase.Columns("OderCod2")
            Me.columnOderCod3 = MyBase.Columns("OderCod3")
            Me.columnOderCod4 = MyBase.Columns("OderCod4")
            Me.columnOderCod5 = MyBase.Columns("OderCod5")
            Me.columnMedisCod = MyBase.Columns("MedisCod")
            Me.columnMedisMei = MyBase.Columns("MedisMei")
            Me.columnMeidisMeth = MyBase.Columns("MeidisMeth")
            Me.columnMedisTen = MyBase.Columns("MedisTen")
            Me.columnMedisKbn = MyBase.Columns("MedisKbn")
            Me.columnTenGrp = MyBase.Columns("TenGrp")
            Me.columnJiHiGak = MyBase.Columns("JiHiGak")
            Me.columnRsv1 = MyBase.Columns("Rsv1")
            Me.columnRsv2 = MyBase.Columns("Rsv2")
            Me.columnRsv3 = MyBase.Columns("Rsv3")
            Me.columnRsv4 = MyBase.Columns("Rsv4")
            Me.columnRsv5 = MyBase.Columns("Rsv5")
            Me.columnKaiShiBi = MyBase.Columns("KaiShiBi")
            Me.columnShuRyoBi = MyBase.Columns("ShuRyoBi")
            Me.columnKouShiKbn = MyBase.Columns("KouShiKbn")
            Me.columnAddDate = MyBase.Columns("AddDate")
            Me.columnAddM = MyBase.Columns("AddM")
            Me.columnUppDate = MyBase.Columns("UppDate")
            Me.columnUpM = MyBase.Columns("UpM")
        End Sub
        
    End Class
    
End Class

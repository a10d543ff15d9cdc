Partial Public Class KenNetVDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MsKenKouDataTable
        Inherits Global.System.Data.TypedTableBase(Of MsKenKouRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKouIdx = New Global.System.Data.DataColumn("KouIdx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKouIdx)
            Me.columnKouNum = New Global.System.Data.DataColumn("KouNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKouNum)
            Me.columnSeq = New Global.System.Data.DataColumn("Seq", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeq)
            Me.columnKouCod = New Global.System.Data.DataColumn("KouCod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKouCod)
            Me.columnOyaKoKan = New Global.System.Data.DataColumn("OyaKoKan", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOyaKoKan)
            Me.columnKouMei = New Global.System.Data.DataColumn("KouMei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKouMei)
            Me.columnRyaSho = New Global.System.Data.DataColumn("RyaSho", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRyaSho)
            Me.columnTanMei = New Global.System.Data.DataColumn("TanMei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTanMei)
            Me.columnDatShuCod = New Global.System.Data.DataColumn("DatShuCod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatShuCod)
            Me.columnShoIka = New Global.System.Data.DataColumn("ShoIka", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoIka)
            Me.columnHouKbn = New Global.System.Data.DataColumn("HouKbn", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHouKbn)
            Me.columnKenSakFlg = New Global.System.Data.DataColumn("KenSakFlg", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKenSakFlg)
            Me.columnBunCod = New Global.System.Data.DataColumn("BunCod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunCod)
            Me.columnKikCod = New Global.System.Data.DataColumn("KikCod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKikCod)
            Me.columnGaiChuFlg = New Global.System.Data.DataColumn("GaiChuFlg", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGaiChuFlg)
            Me.columnKinKyuFlg = New Global.System.Data.DataColumn("KinKyuFlg", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinKyuFlg)
            Me.columnOyaFlg = New Global.System.Data.DataColumn("OyaFlg", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOyaFlg)
            Me.columnSetFlg = New Global.System.Data.DataColumn("SetFlg", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetFlg)
            Me.columnCalFlg = New Global.System.Data.DataColumn("CalFlg", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalFlg)
            Me.columnIraSeiCod = New Global.System.Data.DataColumn("IraSeiCod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIraSeiCod)
            Me.columnKekSeiFlg = New Global.System.Data.DataColumn("KekSeiFlg", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKekSeiFlg)
            Me.columnNyuLow = New Global.System.Data.DataColumn("NyuLow", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNyuLow)
            Me.columnNYuHi = New Global.System.Data.DataColumn("NYuHi", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNYuHi)
            Me.columnPanLow = New Global.System.Data.DataColumn("PanLow", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPanLow)
            Me.columnPanHi = New Global.System.Data.DataColumn("PanHi", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPanHi)
            Me.columnZenKaiFlg = New Global.System.Data.DataColumn("ZenKaiFlg", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenKaiFlg)
            Me.columnHenDo = New Global.System.Data.DataColumn("HenDo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHenDo)
            Me.columnZenSaLow = New Global.System.Data.DataColumn("ZenSaLow", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenSaLow)
            Me.columnZenSaHi = New Global.System.Data.DataColumn("ZenSaHi", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenSaHi)
            Me.columnZenHiLow = New Global.System.Data.DataColumn("ZenHiLow", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenHiLow)
            Me.columnZenHiHi = New Global.System.Data.DataColumn("ZenHiHi", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenHiHi)
            Me.columnSaiKenSa = New Global.System.Data.DataColumn("SaiKenSa", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaiKenSa)
            Me.columnSaiKenHi = New Global.System.Data.DataColumn("SaiKenHi", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaiKenHi)
            Me.columnSaiKenRsv1 = New Global.System.Data.DataColumn("SaiKenRsv1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaiKenRsv1)
            Me.columnSaiKenRsv2 = New Global.System.Data.DataColumn("SaiKenRsv2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaiKenRsv2)
            Me.columnBunSekCod1 = New Global.System.Data.DataColumn("BunSekCod1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunSekCod1)
            Me.columnBunSekCod2 = New Global.System.Data.DataColumn("BunSekCod2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunSekCod2)
            Me.columnBunSekCod3 = New Global.System.Data.DataColumn("BunSekCod3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunSekCod3)
            Me.columnBunSekCod4 = New Global.System.Data.DataColumn("BunSekCod4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunSekCod4)
            Me.columnBunSekCod5 = New Global.System.Data.DataColumn("BunSekCod5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunSekCod5)
            Me.columnBunSekCod6 = New Global.System.Data.DataColumn("BunSekCod6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunSekCod6)
            Me.columnBunSekCod7 = New Global.System.Data.DataColumn("BunSekCod7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunSekCod7)
            Me.columnBunSekCod8 = New Global.System.Data.DataColumn("BunSekCod8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunSekCod8)
            Me.columnBunSekCod9 = New Global.System.Data.DataColumn("BunSekCod9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunSekCod9)
            Me.columnBunSekCod10 = New Global.System.Data.DataColumn("BunSekCod10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunSekCod10)
            Me.columnBunSekCod11 = New Global.System.Data.DataColumn("BunSekCod11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunSekCod11)
            Me.columnBunSekCod12 = New Global.System.Data.DataColumn("BunSekCod12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunSekCod12)
            Me.columnBunSekCod13 = New Global.System.Data.DataColumn("BunSekCod13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunSekCod13)
            Me.columnBunSekCod14 = New Global.System.Data.DataColumn("BunSekCod14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunSekCod14)
            Me.columnBunSekCod15 = New Global.System.Data.DataColumn("BunSekCod15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunSekCod15)
            Me.columnBunSekCod16 = New Global.System.Data.DataColumn("BunSekCod16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunSekCod16)
            Me.columnBunSekCod17 = New Global.System.Data.DataColumn("BunSekCod17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunSekCod17)
            Me.columnBunSekCod18 = New Global.System.Data.DataColumn("BunSekCod18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunSekCod18)
            Me.columnBunSekCod19 = New Global.System.Data.DataColumn("BunSekCod19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunSekCod19)
            Me.columnBunSekCod20 = New Global.System.Data.DataColumn("BunSekCod20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunSekCod20)
            Me.columnBunSekRsv1 = New Global.System.Data.DataColumn("BunSekRsv1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunSekRsv1)
            Me.columnBunSekRsv2 = New Global.System.Data.DataColumn("BunSekRsv2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunSekRsv2)
            Me.columnYokiZaiCod = New Global.System.Data.DataColumn("YokiZaiCod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokiZaiCod)
            Me.columnKenTaiRyo = New Global.System.Data.DataColumn("KenTaiRyo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKenTaiRyo)
            Me.columnOderCod1 = New Global.System.Data.DataColumn("OderCod1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOderCod1)
            Me.columnOderCod2 = New Global.System.Data.DataColumn("OderCod2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOderCod2)
            Me.columnOderCod3 = New Global.System.Data.DataColumn("OderCod3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOderCod3)
            Me.columnOderCod4 = New Global.System.Data.DataColumn("OderCod4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOderCod4)
            Me.columnOderCod5 = New Global.System.Data.DataColumn("OderCod5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOderCod5)
            Me.columnMedisCod = New Global.System.Data.DataColumn("MedisCod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedisCod)
            Me.columnMedisMei = New Global.System.Data.DataColumn("MedisMei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedisMei)
            Me.columnMeidisMeth = New Global.System.Data.DataColumn("MeidisMeth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeidisMeth)
            Me.columnMedisTen = New Global.System.Data.DataColumn("MedisTen", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedisTen)
            Me.columnMedisKbn = New Global.System.Data.DataColumn("MedisKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedisKbn)
            Me.columnTenGrp = New Global.System.Data.DataColumn("TenGrp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenGrp)
            Me.columnJiHiGak = New Global.System.Data.DataColumn("JiHiGak", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiHiGak)
            Me.columnRsv1 = New Global.System.Data.DataColumn("Rsv1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRsv1)
            Me.columnRsv2 = New Global.System.Data.DataColumn("Rsv2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRsv2)
            Me.columnRsv3 = New Global.System.Data.DataColumn("Rsv3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRsv3)
            Me.columnRsv4 = New Global.System.Data.DataColumn("Rsv4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRsv4)
            Me.columnRsv5 = New Global.System.Data.DataColumn("Rsv5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRsv5)
            Me.columnKaiShiBi = New Global.System.Data.DataColumn("KaiShiBi", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaiShiBi)
            Me.columnShuRyoBi = New Global.System.Data.DataColumn("ShuRyoBi", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShuRyoBi)
            Me.columnKouShiKbn = New Global.System.Data.DataColumn("KouShiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKouShiKbn)
            Me.columnAddDate = New Global.System.Data.DataColumn("AddDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddDate)
            Me.columnAddM = New Global.System.Data.DataColumn("AddM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddM)
            Me.columnUppDate = New Global.System.Data.DataColumn("UppDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUppDate)
            Me.columnUpM = New Global.System.Data.DataColumn("UpM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpM)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKouIdx}, true))
            Me.columnKouIdx.AllowDBNull = false
            Me.columnKouIdx.Unique = true
            Me.columnKouIdx.MaxLength = 11
            Me.columnKouNum.MaxLength = 8
            Me.columnKouMei.MaxLength = 60
            Me.columnRyaSho.MaxLength = 32
            Me.columnTanMei.MaxLength = 24
            Me.columnKikCod.MaxLength = 10
            Me.columnIraSeiCod.MaxLength = 10
            Me.columnBunSekCod1.MaxLength = 10
            Me.columnBunSekCod2.MaxLength = 10
            Me.columnBunSekCod3.MaxLength = 10
            Me.columnBunSekCod4.MaxLength = 10
            Me.columnBunSekCod5.MaxLength = 10
            Me.columnBunSekCod6.MaxLength = 10
            Me.columnBunSekCod7.MaxLength = 10
            Me.columnBunSekCod8.MaxLength = 10
            Me.columnBunSekCod9.MaxLength = 10
            Me.columnBunSekCod10.MaxLength = 10
            Me.columnBunSekCod11.MaxLength = 10
            Me.columnBunSekCod12.MaxLength = 10
            Me.columnBunSekCod13.MaxLength = 10
            Me.columnBunSekCod14.MaxLength = 10
            Me.columnBunSekCod15.MaxLength = 10
            Me.columnBunSekCod16.MaxLength = 10
            Me.columnBunSekCod17.MaxLength = 10
            Me.columnBunSekCod18.MaxLength = 10
            Me.columnBunSekCod19.MaxLength = 10
            Me.columnBunSekCod20.MaxLength = 10
            Me.columnBunSekRsv1.MaxLength = 20
            Me.columnBunSekRsv2.MaxLength = 20
            Me.columnYokiZaiCod.MaxLength = 3
            Me.columnOderCod1.MaxLength = 16
            Me.columnOderCod2.MaxLength = 16
            Me.columnOderCod3.MaxLength = 16
            Me.columnOderCod4.MaxLength = 16
            Me.columnOderCod5.MaxLength = 16
            Me.columnMedisCod.MaxLength = 20
            Me.columnMedisMei.MaxLength = 60
            Me.columnMeidisMeth.MaxLength = 40
            Me.columnMedisKbn.MaxLength = 10
            Me.columnTenGrp.MaxLength = 10
            Me.columnRsv1.MaxLength = 20
            Me.columnRsv2.MaxLength = 20
            Me.columnRsv3.MaxLength = 20
            Me.columnRsv4.MaxLength = 20
            Me.columnRsv5.MaxLength = 20
            Me.columnKouShiKbn.MaxLength = 1
            Me.columnAddM.MaxLength = 10
            Me.columnUppDate.MaxLength = 23
            Me.columnUpM.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewMsKenKouRow() As MsKenKouRow
            Return CType(Me.NewRow,MsKenKouRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MsKenKouRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MsKenKouRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MsKenKouRowChangedEvent) Is Nothing) Then
                RaiseEvent MsKenKouRowChanged(Me, New MsKenKouRowChangeEvent(CType(e.Row,MsKenKouRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MsKenKouRowChangingEvent) Is Nothing) Then
                RaiseEvent MsKenKouRowChanging(Me, New MsKenKouRowChangeEvent(CType(e.Row,MsKenKouRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MsKenKouRowDeletedEvent) Is Nothing) Then
                RaiseEvent MsKenKouRowDeleted(Me, New MsKenKouRowChangeEvent(CType(e.Row,MsKenKouRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MsKenKouRowDeletingEvent) Is Nothing) Then
                RaiseEvent MsKenKouRowDeleting(Me, New MsKenKouRowChangeEvent(CType(e.Row,MsKenKouRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveMsKenKouRow(ByVal row As MsKenKouRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As KenNetVDataSet = New KenNetVDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MsKenKouDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MsKenKouRow
        Inherits Global.System.Data.DataRow
        
        Private tableMsKenKou As MsKenKouDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMsKenKou = CType(Me.Table,MsKenKouDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KouIdx() As String
            Get
                Return CType(Me(Me.tableMsKenKou.KouIdxColumn),String)
            End Get
            Set
                Me(Me.tableMsKenKou.KouIdxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KouNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.KouNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'KouNum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.KouNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Seq() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.SeqColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'Seq' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.SeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KouCod() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.KouCodColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'KouCod' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.KouCodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OyaKoKan() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.OyaKoKanColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'OyaKoKan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.OyaKoKanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KouMei() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.KouMeiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'KouMei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.KouMeiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RyaSho() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.RyaShoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'RyaSho' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.RyaShoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

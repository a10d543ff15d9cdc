' Inserts one row through a typed table adapter's insert command. It copies 83 arguments, in
' declaration order, onto the command's parameters at indexes 0 through 82 and then executes the
' command. The first argument is mandatory and is rejected with ArgumentNullException when it is
' Nothing. Every other string that is Nothing, and every Nullable argument without a value, is
' sent as DBNull. The connection is opened only if it isn't already open, and the affected-row
' count is returned. A connection this method opened itself is closed again in a Finally block,
' while one the caller had open is left open.
Namespace KenNetVDataSetTableAdapters
Partial Public Class MsKenKouTableAdapter
    Inherits Global.System.ComponentModel.Component
    
    ''' <summary>
    ''' The attributes mark this as the default Insert method for design-time data-source binding
    ''' (DataObjectMethodType.Insert with isDefault true) and tell the debugger to step over it.
    ''' Because the method is Overridable, a derived adapter can replace the whole insert path; any
    ''' override must then keep the same positional mapping from argument to parameter index.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Overloads Overridable Function Insert( _
                ByVal KouIdx As String,  _
                ByVal KouNum As String,  _
                ByVal Seq As Global.System.Nullable(Of Short),  _
                ByVal KouCod As Global.System.Nullable(Of Integer),  _
                ByVal OyaKoKan As Global.System.Nullable(Of Byte),  _
                ByVal KouMei As String,  _
                ByVal RyaSho As String,  _
                ByVal TanMei As String,  _
                ByVal DatShuCod As Global.System.Nullable(Of Short),  _
                ByVal ShoIka As Global.System.Nullable(Of Byte),  _
                ByVal HouKbn As Global.System.Nullable(Of Byte),  _
                ByVal KenSakFlg As Global.System.Nullable(Of Byte),  _
                ByVal BunCod As Global.System.Nullable(Of Short),  _
                ByVal KikCod As String,  _
                ByVal GaiChuFlg As Global.System.Nullable(Of Byte),  _
                ByVal KinKyuFlg As Global.System.Nullable(Of Byte),  _
                ByVal OyaFlg As Global.System.Nullable(Of Byte),  _
                ByVal SetFlg As Global.System.Nullable(Of Byte),  _
                ByVal CalFlg As Global.System.Nullable(Of Byte),  _
                ByVal IraSeiCod As String,  _
                ByVal KekSeiFlg As Global.System.Nullable(Of Byte),  _
                ByVal NyuLow As Global.System.Nullable(Of Double),  _
                ByVal NYuHi As Global.System.Nullable(Of Double),  _
                ByVal PanLow As Global.System.Nullable(Of Double),  _
                ByVal PanHi As Global.System.Nullable(Of Double),  _
                ByVal ZenKaiFlg As Global.System.Nullable(Of Byte),  _
                ByVal HenDo As Global.System.Nullable(Of Double),  _
                ByVal ZenSaLow As Global.System.Nullable(Of Double),  _
                ByVal ZenSaHi As Global.System.Nullable(Of Double),  _
                ByVal ZenHiLow As Global.System.Nullable(Of Double),  _
                ByVal ZenHiHi As Global.System.Nullable(Of Double),  _
                ByVal SaiKenSa As Global.System.Nullable(Of Double),  _
                ByVal SaiKenHi As Global.System.Nullable(Of Double),  _
                ByVal SaiKenRsv1 As Global.System.Nullable(Of Double),  _
                ByVal SaiKenRsv2 As Global.System.Nullable(Of Double),  _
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
                ByVal KenTaiRyo As Global.System.Nullable(Of Double),  _
                ByVal OderCod1 As String,  _
                ByVal OderCod2 As String,  _
                ByVal OderCod3 As String,  _
                ByVal OderCod4 As String,  _
                ByVal OderCod5 As String,  _
                ByVal MedisCod As String,  _
                ByVal MedisMei As String,  _
                ByVal MeidisMeth As String,  _
                ByVal MedisTen As Global.System.Nullable(Of Double),  _
                ByVal MedisKbn As String,  _
                ByVal TenGrp As String,  _
                ByVal JiHiGak As Global.System.Nullable(Of Double),  _
                ByVal Rsv1 As String,  _
                ByVal Rsv2 As String,  _
                ByVal Rsv3 As String,  _
                ByVal Rsv4 As String,  _
                ByVal Rsv5 As String,  _
                ByVal KaiShiBi As Global.System.Nullable(Of Date),  _
                ByVal ShuRyoBi As Global.System.Nullable(Of Date),  _
                ByVal KouShiKbn As String,  _
                ByVal AddDate As Global.System.Nullable(Of Date),  _
                ByVal AddM As String,  _
                ByVal UppDate As String,  _
                ByVal UpM As String) As Integer
        ' This check runs before any parameter is written and before any connection is opened, so
        ' a Nothing first argument fails immediately and leaves the command and its connection
        ' exactly as they were.
        If (KouIdx Is Nothing) Then
            ' The exception names the argument that was missing. This is the only argument the
            ' method refuses; every other argument accepts Nothing or an empty Nullable.
            Throw New Global.System.ArgumentNullException("KouIdx")
        Else
            ' Index 0 takes the first argument, and each later argument goes to the index one
            ' above the previous one. The command's parameter collection must therefore be ordered
            ' exactly like the argument list. If it has fewer than 83 entries, the indexer throws
            ' partway through, after the earlier parameters have already been overwritten.
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(KouIdx,String)
        End If
        ' String arguments all follow this pattern. Nothing becomes DBNull.Value so that the
        ' column receives SQL NULL, and any other string reference is stored unchanged.
        If (KouNum Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(KouNum,String)
        End If
        ' Nullable arguments follow the matching pattern keyed on HasValue. For example, Seq = 5
        ' stores the Short 5 at index 2, while an empty Seq stores DBNull.Value there. Both
        ' branches assign the slot, so no value left from an earlier call survives into this one.
        If (Seq.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Seq.Value,Short)
        Else
            Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        ' KouCod is the only Integer-typed argument. The CType converts the value to its own type,
        ' so it only makes the boxed type explicit and changes nothing.
        If (KouCod.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(KouCod.Value,Integer)
        Else
            Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        ' Byte-typed arguments sit at indexes 4, 9 to 11, 14 to 18, 20 and 25, and each is boxed
        ' as Byte. Nothing narrower than the 0 to 255 range of the Byte type is enforced here, so
        ' any byte value the caller supplies is written as given.
        If (OyaKoKan.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(OyaKoKan.Value,Byte)
        Else
            Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (KouMei Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(KouMei,String)
        End If
        If (RyaSho Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(RyaSho,String)
        End If
        If (TanMei Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(TanMei,String)
        End If
        ' Short-typed arguments sit at indexes 2, 8 and 12. As with every other slot, the
        ' parameter's position, not its type, decides where the value goes.
        If (DatShuCod.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(DatShuCod.Value,Short)
        Else
            Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
        End If
        If (ShoIka.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(ShoIka.Value,Byte)
        Else
            Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
        End If
        If (HouKbn.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(HouKbn.Value,Byte)
        Else
            Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
        End If
        If (KenSakFlg.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(KenSakFlg.Value,Byte)
        Else
            Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
        End If
        If (BunCod.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(BunCod.Value,Short)
        Else
            Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
        End If
        ' KikCod is a string placed between Short and Byte slots. The index sequence runs straight
        ' through the type changes, so the position of each argument in the signature is what
        ' binds it to a parameter.
        If (KikCod Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(KikCod,String)
        End If
        If (GaiChuFlg.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(GaiChuFlg.Value,Byte)
        Else
            Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
        End If
        If (KinKyuFlg.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(KinKyuFlg.Value,Byte)
        Else
            Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
        End If
        If (OyaFlg.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(OyaFlg.Value,Byte)
        Else
            Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
        End If
        If (SetFlg.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(SetFlg.Value,Byte)
        Else
            Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
        End If
        If (CalFlg.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(CalFlg.Value,Byte)
        Else
            Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
        End If
        If (IraSeiCod Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(IraSeiCod,String)
        End If
        If (KekSeiFlg.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(KekSeiFlg.Value,Byte)
        Else
            Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
        End If
        ' Indexes 21 through 24 receive two Low/Hi pairs of Double values. Each value is mapped on
        ' its own and the method never compares a Low with its Hi. For example, NyuLow = 1.5 with
        ' an empty NYuHi stores 1.5 at index 21 and DBNull at index 22.
        If (NyuLow.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(NyuLow.Value,Double)
        Else
            Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
        End If
        If (NYuHi.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(NYuHi.Value,Double)
        Else
            Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
        End If
        If (PanLow.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(PanLow.Value,Double)
        Else
            Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
        End If
        If (PanHi.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(PanHi.Value,Double)
        Else
            Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
        End If
        If (ZenKaiFlg.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(ZenKaiFlg.Value,Byte)
        Else
            Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
        End If
        ' HenDo is a single Double at index 26, between the Byte at 25 and the next pairs. It is
        ' stored as given, or as DBNull when empty.
        If (HenDo.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(HenDo.Value,Double)
        Else
            Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
        End If
        ' Indexes 27 to 30 hold two more Low/Hi pairs of Doubles. They are treated the same
        ' independent way: any combination of present and empty values is accepted and written
        ' slot by slot.
        If (ZenSaLow.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(ZenSaLow.Value,Double)
        Else
            Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
        End If
        If (ZenSaHi.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(ZenSaHi.Value,Double)
        Else
            Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
        End If
        If (ZenHiLow.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(ZenHiLow.Value,Double)
        Else
            Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
        End If
        If (ZenHiHi.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(ZenHiHi.Value,Double)
        Else
            Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
        End If
        ' Indexes 31 to 34 are four further Double slots. An empty Nullable in any of them still
        ' writes DBNull, so the parameter never keeps a stale value.
        If (SaiKenSa.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(SaiKenSa.Value,Double)
        Else
            Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
        End If
        If (SaiKenHi.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(SaiKenHi.Value,Double)
        Else
            Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
        End If
        If (SaiKenRsv1.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(SaiKenRsv1.Value,Double)
        Else
            Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
        End If
        If (SaiKenRsv2.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(SaiKenRsv2.Value,Double)
        Else
            Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
        End If
        ' The twenty BunSekCod strings occupy one contiguous block, with argument BunSekCodN
        ' landing at index 34 + N. BunSekCod1 therefore goes to 35 and BunSekCod20 to 54. Adding
        ' or removing a slot inside this block would shift every index after it.
        If (BunSekCod1 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(BunSekCod1,String)
        End If
        If (BunSekCod2 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(BunSekCod2,String)
        End If
        If (BunSekCod3 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(BunSekCod3,String)
        End If
        If (BunSekCod4 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(BunSekCod4,String)
        End If
        If (BunSekCod5 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(BunSekCod5,String)
        End If
        If (BunSekCod6 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(BunSekCod6,String)
        End If
        If (BunSekCod7 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(BunSekCod7,String)
        End If
        If (BunSekCod8 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(BunSekCod8,String)
        End If
        If (BunSekCod9 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(BunSekCod9,String)
        End If
        If (BunSekCod10 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(BunSekCod10,String)
        End If
        If (BunSekCod11 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(BunSekCod11,String)
        End If
        If (BunSekCod12 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(BunSekCod12,String)
        End If
        If (BunSekCod13 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(BunSekCod13,String)
        End If
        If (BunSekCod14 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(BunSekCod14,String)
        End If
        If (BunSekCod15 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(BunSekCod15,String)
        End If
        If (BunSekCod16 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(BunSekCod16,String)
        End If
        If (BunSekCod17 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(BunSekCod17,String)
        End If
        If (BunSekCod18 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(52).Value = CType(BunSekCod18,String)
        End If
        If (BunSekCod19 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(BunSekCod19,String)
        End If
        If (BunSekCod20 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(54).Value = CType(BunSekCod20,String)
        End If
        ' BunSekRsv1 and BunSekRsv2 follow straight after the BunSekCod block, at indexes 55 and
        ' 56.
        If (BunSekRsv1 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(BunSekRsv1,String)
        End If
        If (BunSekRsv2 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(56).Value = CType(BunSekRsv2,String)
        End If
        ' YokiZaiCod is a string at 57. It is followed at 58 by KenTaiRyo, the only Double between
        ' here and index 66.
        If (YokiZaiCod Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(57).Value = CType(YokiZaiCod,String)
        End If
        ' KenTaiRyo is passed as a Double when present and as DBNull otherwise, with no range
        ' check.
        If (KenTaiRyo.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(58).Value = CType(KenTaiRyo.Value,Double)
        Else
            Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
        End If
        ' The five OderCod strings map OderCodN to index 58 + N, giving indexes 59 through 63.
        If (OderCod1 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(59).Value = CType(OderCod1,String)
        End If
        If (OderCod2 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(60).Value = CType(OderCod2,String)
        End If
        If (OderCod3 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(61).Value = CType(OderCod3,String)
        End If
        If (OderCod4 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(62).Value = CType(OderCod4,String)
        End If
        If (OderCod5 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(63).Value = CType(OderCod5,String)
        End If
        ' Indexes 64 to 69 form a mixed run: strings at 64, 65, 66, 68 and 69, and the Double
        ' MedisTen at 67.
        If (MedisCod Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(64).Value = CType(MedisCod,String)
        End If
        If (MedisMei Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(65).Value = CType(MedisMei,String)
        End If
        ' MeidisMeth keeps its own spelling. It still binds purely by position, to index 66.
        If (MeidisMeth Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(66).Value = CType(MeidisMeth,String)
        End If
        If (MedisTen.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(67).Value = CType(MedisTen.Value,Double)
        Else
            Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
        End If
        If (MedisKbn Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(68).Value = CType(MedisKbn,String)
        End If
        If (TenGrp Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(69).Value = CType(TenGrp,String)
        End If
        ' JiHiGak is a Double at index 70, the last numeric slot before the Rsv strings.
        If (JiHiGak.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(70).Value = CType(JiHiGak.Value,Double)
        Else
            Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
        End If
        ' The five Rsv strings map RsvN to index 70 + N, giving indexes 71 through 75.
        If (Rsv1 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(71).Value = CType(Rsv1,String)
        End If
        If (Rsv2 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(72).Value = CType(Rsv2,String)
        End If
        If (Rsv3 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(73).Value = CType(Rsv3,String)
        End If
        If (Rsv4 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(74).Value = CType(Rsv4,String)
        End If
        If (Rsv5 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(75).Value = CType(Rsv5,String)
        End If
        ' The Date arguments at indexes 76, 77 and 79 are boxed as Date. The whole value, time of
        ' day included, is passed without trimming.
        If (KaiShiBi.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(76).Value = CType(KaiShiBi.Value,Date)
        Else
            Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
        End If
        If (ShuRyoBi.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(77).Value = CType(ShuRyoBi.Value,Date)
        Else
            Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
        End If
        If (KouShiKbn Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(78).Value = CType(KouShiKbn,String)
        End If
        ' AddDate at index 79 is a Date, while UppDate at index 81 is typed as String. A caller
        ' must therefore supply that second value as text already formatted, because this method
        ' converts neither one into the other.
        If (AddDate.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(79).Value = CType(AddDate.Value,Date)
        Else
            Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
        End If
        If (AddM Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(80).Value = CType(AddM,String)
        End If
        ' UppDate follows the ordinary string pattern: Nothing becomes DBNull and any other string
        ' is passed through unchanged.
        If (UppDate Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(81).Value = CType(UppDate,String)
        End If
        ' UpM fills index 82, the last slot. Once this branch runs, all 83 parameters hold values
        ' from this call.
        If (UpM Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(82).Value = CType(UpM,String)
        End If
        ' The state is captured before any Open, so the Finally block can tell whether this method
        ' or its caller is responsible for closing the connection.
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
        ' ConnectionState is a flags enumeration, so the test masks the Open bit instead of
        ' comparing for equality. A connection reporting Open together with Executing or Fetching
        ' still counts as open and is not reopened. For example, Closed is 0, and 0 And Open gives
        ' 0, which differs from Open, so Open is called.
        If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            ' Open is called before the Try. If Open itself throws, the Finally never runs and no
            ' Close is attempted on a connection that never opened.
            Me.Adapter.InsertCommand.Connection.Open
        End If
        ' Everything from execution onward is inside the Try, so the close decision below runs
        ' whether the command succeeds or throws.
        Try 
            ' ExecuteNonQuery returns the number of rows the statement reports as affected. The
            ' count is passed back unchanged, with no check against an expected value, and any
            ' database error propagates to the caller as an exception.
            Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
            ' Returning from inside the Try still runs the Finally block before control leaves the
            ' method, so the connection cleanup below happens on the success path too.
            Return returnValue
        Finally
            ' Only a connection that was Closed before the call is closed here. If the caller had
            ' opened it, it stays open, so several adapter calls can share one connection the
            ' caller manages.
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                ' Close runs after both a successful and a failed execution, so a connection this
                ' method opened is not left open when the insert throws.
                Me.Adapter.InsertCommand.Connection.Close
            End If
        End Try
    End Function
End Class
End Namespace

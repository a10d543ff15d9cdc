Option Strict Off
Option Explicit On

Partial Public Class KenNetVDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MsKenKouRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TanMei() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.TanMeiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'TanMei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.TanMeiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatShuCod() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.DatShuCodColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'DatShuCod' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.DatShuCodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShoIka() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.ShoIkaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'ShoIka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.ShoIkaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HouKbn() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.HouKbnColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'HouKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.HouKbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KenSakFlg() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.KenSakFlgColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'KenSakFlg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.KenSakFlgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunCod() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.BunCodColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'BunCod' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.BunCodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KikCod() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.KikCodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'KikCod' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.KikCodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GaiChuFlg() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.GaiChuFlgColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'GaiChuFlg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.GaiChuFlgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinKyuFlg() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.KinKyuFlgColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'KinKyuFlg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.KinKyuFlgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OyaFlg() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.OyaFlgColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'OyaFlg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.OyaFlgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SetFlg() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.SetFlgColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'SetFlg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.SetFlgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CalFlg() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.CalFlgColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'CalFlg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.CalFlgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IraSeiCod() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.IraSeiCodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'IraSeiCod' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.IraSeiCodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KekSeiFlg() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.KekSeiFlgColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'KekSeiFlg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.KekSeiFlgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NyuLow() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.NyuLowColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'NyuLow' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.NyuLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYuHi() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.NYuHiColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'NYuHi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.NYuHiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PanLow() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.PanLowColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'PanLow' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.PanLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PanHi() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.PanHiColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'PanHi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.PanHiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZenKaiFlg() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.ZenKaiFlgColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'ZenKaiFlg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.ZenKaiFlgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HenDo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.HenDoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'HenDo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.HenDoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZenSaLow() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.ZenSaLowColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'ZenSaLow' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.ZenSaLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZenSaHi() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.ZenSaHiColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'ZenSaHi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.ZenSaHiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZenHiLow() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.ZenHiLowColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'ZenHiLow' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.ZenHiLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZenHiHi() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.ZenHiHiColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'ZenHiHi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.ZenHiHiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SaiKenSa() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.SaiKenSaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'SaiKenSa' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.SaiKenSaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SaiKenHi() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.SaiKenHiColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'SaiKenHi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.SaiKenHiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SaiKenRsv1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.SaiKenRsv1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'SaiKenRsv1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.SaiKenRsv1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SaiKenRsv2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.SaiKenRsv2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'SaiKenRsv2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.SaiKenRsv2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunSekCod1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.BunSekCod1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'BunSekCod1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.BunSekCod1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunSekCod2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.BunSekCod2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'BunSekCod2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.BunSekCod2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunSekCod3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.BunSekCod3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'BunSekCod3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.BunSekCod3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunSekCod4() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.BunSekCod4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'BunSekCod4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.BunSekCod4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunSekCod5() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.BunSekCod5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'BunSekCod5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.BunSekCod5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunSekCod6() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.BunSekCod6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'BunSekCod6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.BunSekCod6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunSekCod7() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.BunSekCod7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'BunSekCod7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.BunSekCod7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunSekCod8() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.BunSekCod8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'BunSekCod8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.BunSekCod8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunSekCod9() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.BunSekCod9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'BunSekCod9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.BunSekCod9Column) = value
            End Set
        End Property
        
    End Class
    
End Class

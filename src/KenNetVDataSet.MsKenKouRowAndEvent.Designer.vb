Option Strict Off
Option Explicit On

Partial Public Class KenNetVDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MsKenKouRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunSekCod10() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.BunSekCod10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'BunSekCod10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.BunSekCod10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunSekCod11() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.BunSekCod11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'BunSekCod11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.BunSekCod11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunSekCod12() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.BunSekCod12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'BunSekCod12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.BunSekCod12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunSekCod13() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.BunSekCod13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'BunSekCod13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.BunSekCod13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunSekCod14() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.BunSekCod14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'BunSekCod14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.BunSekCod14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunSekCod15() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.BunSekCod15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'BunSekCod15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.BunSekCod15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunSekCod16() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.BunSekCod16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'BunSekCod16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.BunSekCod16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunSekCod17() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.BunSekCod17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'BunSekCod17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.BunSekCod17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunSekCod18() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.BunSekCod18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'BunSekCod18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.BunSekCod18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunSekCod19() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.BunSekCod19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'BunSekCod19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.BunSekCod19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunSekCod20() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.BunSekCod20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'BunSekCod20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.BunSekCod20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunSekRsv1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.BunSekRsv1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'BunSekRsv1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.BunSekRsv1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunSekRsv2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.BunSekRsv2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'BunSekRsv2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.BunSekRsv2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YokiZaiCod() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.YokiZaiCodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'YokiZaiCod' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.YokiZaiCodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KenTaiRyo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.KenTaiRyoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'KenTaiRyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.KenTaiRyoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OderCod1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.OderCod1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'OderCod1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.OderCod1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OderCod2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.OderCod2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'OderCod2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.OderCod2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OderCod3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.OderCod3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'OderCod3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.OderCod3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OderCod4() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.OderCod4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'OderCod4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.OderCod4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OderCod5() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.OderCod5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'OderCod5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.OderCod5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedisCod() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.MedisCodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'MedisCod' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.MedisCodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedisMei() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.MedisMeiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'MedisMei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.MedisMeiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MeidisMeth() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.MeidisMethColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'MeidisMeth' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.MeidisMethColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedisTen() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.MedisTenColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'MedisTen' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.MedisTenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedisKbn() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.MedisKbnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'MedisKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.MedisKbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TenGrp() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.TenGrpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'TenGrp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.TenGrpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JiHiGak() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.JiHiGakColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'JiHiGak' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.JiHiGakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rsv1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.Rsv1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'Rsv1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.Rsv1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rsv2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.Rsv2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'Rsv2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.Rsv2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rsv3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.Rsv3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'Rsv3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.Rsv3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rsv4() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.Rsv4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'Rsv4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.Rsv4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rsv5() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.Rsv5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'Rsv5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.Rsv5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KaiShiBi() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.KaiShiBiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'KaiShiBi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.KaiShiBiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShuRyoBi() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.ShuRyoBiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'ShuRyoBi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.ShuRyoBiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KouShiKbn() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.KouShiKbnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'KouShiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.KouShiKbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AddDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.AddDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'AddDate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.AddDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AddM() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.AddMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'AddM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.AddMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UppDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsKenKou.UppDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsKenKou' にある列 'UppDate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsKenKou.UppDateColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class MsKenKouRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MsKenKouRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As MsKenKouRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
End Class

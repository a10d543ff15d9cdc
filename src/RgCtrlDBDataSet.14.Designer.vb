Option Strict Off
Option Explicit On

Partial Public Class RgCtrlDBDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RgSampleRowChangeEventHandler(ByVal sender As Object, ByVal e As RgSampleRowChangeEvent)
    
End Class

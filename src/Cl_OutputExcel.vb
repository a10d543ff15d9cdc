''' <summary>
''' Excel export is disabled: CreateExcelFromDataTable only shows a message box and returns False,
''' ignoring its arguments.
''' </summary>
Public Class Cl_OutputExcel
    '基本セル位置
    Const ROW_OFFSET As Integer = 2
    Const COLUMN_OFFSET As Integer = 1

    Public Shared Function CreateExcelFromDataTable(ByVal dt As DataTable, ByVal filePath As String, ByVal sheetName As String, Optional DataType As Integer = 0) As Boolean
        MessageBox.Show("ファイル出力は扱えません。", "機能制限")
        Return False
    End Function


    Private Shared Sub ReleaseComObject(ByRef target As Object)
    End Sub

End Class

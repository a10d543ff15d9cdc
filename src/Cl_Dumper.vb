''' <summary>
''' Writes a DataTable to the console for inspection: a start line with the table name and row
''' count, one comma-separated line per row from BuildRowDump, then an end line and a blank line.
''' Null and empty values print as distinct placeholders, and each row line ends with its RowState.
''' </summary>
Public Class Cl_Dumper

    Public Sub Dump(ByVal dataTable As DataTable)
        Console.WriteLine("DataTable:{0}:{1:###,##0} records Start", dataTable.TableName, dataTable.Rows.Count)
        For Each row As DataRow In dataTable.Rows
            Console.WriteLine(BuildRowDump(row))
        Next
        Console.WriteLine("DataTable:{0}:{1:###,##0} records End", dataTable.TableName, dataTable.Rows.Count)
        Console.WriteLine()
    End Sub

    Private Function BuildRowDump(ByVal dataRow As DataRow) As String
        Dim strTemp = String.Empty
        ' Checked first because reading column values of a Deleted row throws; the marker is
        ' returned without the RowState suffix.
        If dataRow.RowState = DataRowState.Deleted Then
            strTemp = "*** Delete ***"
            Return strTemp
        End If

        For columnIndex = 0 To dataRow.Table.Columns.Count - 1
            If dataRow.IsNull(columnIndex) Then
                strTemp += "," & "<NULL>"
            ElseIf Convert.ToString(dataRow(columnIndex)).Equals(String.Empty) Then
                strTemp += "," & "<EMPTY>"
            Else
                strTemp &= "," & dataRow(columnIndex)
            End If
        Next

        ' 先頭に入るカンマを削除
        strTemp = strTemp.Substring(1, strTemp.Length - 1)
        strTemp += " //RowState " & dataRow.RowState
        Return strTemp
    End Function

End Class

Public Class CsvConnector

    Public Property SourceDt As DataTable

    Public Sub New(FileName As String, Delimiter As String)
        SourceDt = New DataTable

        ' The first line gives the column names, each following line one row.
        Using Parser As New FileIO.TextFieldParser(FileName)
            Parser.SetDelimiters(Delimiter)
            For Each ColumnName As String In Parser.ReadFields()
                SourceDt.Columns.Add(ColumnName)
            Next
            While Not Parser.EndOfData
                SourceDt.Rows.Add(Parser.ReadFields())
            End While
        End Using
    End Sub

End Class

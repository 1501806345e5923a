Public Module FormMethods

    ' Fills the form once for each row of SourceData, setting each field named like a column,
    ' and saves it as <Destination>/<BaseFilename>_<N>.pdf, N counting the rows from 1.
    Public Sub GeneratePdfs(BaseFilename As String, FormPath As String, Destination As String,
                            Connector As CsvConnector, SourceData As DataTable)
        Dim RowNumber As Integer = 0

        For Each Row As DataRow In SourceData.Rows
            RowNumber += 1
            Dim Reader As New PdfReader(FormPath)
            Using Output As New FileStream(Path.Combine(Destination, BaseFilename & "_" & RowNumber & ".pdf"), FileMode.Create)
                Dim Stamper As New PdfStamper(Reader, Output)
                For Each Column As DataColumn In SourceData.Columns
                    Stamper.AcroFields.SetField(Column.ColumnName, Row(Column).ToString)
                Next
                Stamper.Close()
            End Using
            Reader.Close()
        Next
    End Sub

End Module

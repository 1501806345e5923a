''' <summary>
''' NUnit tests for the CSV loading, the PDF form filling and the main window's layout. SetUp gives
''' each test its own fresh temp folder and TearDown deletes it, so the fixed names data.csv,
''' form.pdf and out never clash between tests. WriteCsv and MakeForm place their inputs in that
''' folder. The GeneratePdfs test reads each output back with PdfReader to check the field values.
''' </summary>
Public Class JobTests

    Dim WorkDir As String

    <SetUp>
    Public Sub MakeWorkDir()
        WorkDir = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(WorkDir)
    End Sub

    <TearDown>
    Public Sub RemoveWorkDir()
        ' Deleting recursively also removes the out folder and every generated PDF.
        Directory.Delete(WorkDir, True)
    End Sub

    Private Function WriteCsv(Text As String) As String
        Dim CsvPath As String = Path.Combine(WorkDir, "data.csv")
        File.WriteAllText(CsvPath, Text)
        Return CsvPath
    End Function

    ' A fillable form with one text field for each name.
    Private Function MakeForm(ParamArray FieldNames As String()) As String
        Dim FormPath As String = Path.Combine(WorkDir, "form.pdf")
        Dim Doc As New Document()
        Using Output As New FileStream(FormPath, FileMode.Create)
            Dim Writer As PdfWriter = PdfWriter.GetInstance(Doc, Output)
            Doc.Open()
            Doc.Add(New Paragraph("Form"))
            For i As Integer = 0 To FieldNames.Length - 1
                ' Each field is 20 points tall, and each next field sits 40 points lower (i=0
                ' spans 700–720, i=1 spans 660–680), so the fields never overlap.
                Dim Field As New TextField(Writer, New Rectangle(50, 700 - 40 * i, 300, 720 - 40 * i), FieldNames(i))
                Writer.AddAnnotation(Field.GetTextField())
            Next
            Doc.Close()
        End Using
        Return FormPath
    End Function

    <Test>
    Public Sub Start_OpensMainWindowAndPreviewShowsEveryCsvRow()
        ' Each line ends in vbLf, including the last one, and the test still expects exactly two
        ' data rows.
        Dim Connector As New CsvConnector(WriteCsv("Name;City" & vbLf & "Anna;Oslo" & vbLf & "Ben;Rome" & vbLf), ";")
        Using Main As New ApplicationMain()
            Main.Show()
            Assert.That(Main.Text, [Is].EqualTo("Vb Pdf Forms Tool"))
            Dim FileMenu As ToolStripMenuItem = CType(Main.Controls.Find("MenuStrip1", True)(0), MenuStrip).Items(0)
            Assert.That(FileMenu.Text & ">" & FileMenu.DropDownItems(0).Text, [Is].EqualTo("File>About"))
            Dim Grid As DataGridView = Main.Controls.Find("GvPreviewData", True)(0)
            Assert.That(Grid.Parent.Text, [Is].EqualTo("Preview Data"))

            Grid.DataSource = Connector.SourceDt

            ' A count of exactly 2 also requires the grid to show no extra new-row line for adding
            ' data.
            Assert.That(Grid.Rows.Count, [Is].EqualTo(2))
            ' Row 1, cell 1 is Ben's City value.
            Assert.That(Grid.Rows(1).Cells(1).Value, [Is].EqualTo("Rome"))
        End Using
    End Sub

    <Test>
    Public Sub OpenCsv_ReadsHeaderRowsAndQuotedDelimiter()
        ' The doubled quotes become literal quotes, so the semicolon in "Oslo; Norway" stays
        ' inside one quoted field.
        Dim Connector As New CsvConnector(WriteCsv("Name;City" & vbLf & "Anna;""Oslo; Norway""" & vbLf & "Ben;Rome" & vbLf), ";")

        Assert.That(Connector.SourceDt.Columns(1).ColumnName, [Is].EqualTo("City"))
        Assert.That(Connector.SourceDt.Rows.Count, [Is].EqualTo(2))
        Assert.That(Connector.SourceDt.Rows(0)("City"), [Is].EqualTo("Oslo; Norway"))
        Assert.That(Connector.SourceDt.Rows(1)("Name"), [Is].EqualTo("Ben"))
    End Sub

    <Test>
    Public Sub GeneratePdfs_FillsOneFormPerRowAndSkipsColumnsWithoutField()
        Dim FormPath As String = MakeForm("Name", "City")
        ' The Extra column has no matching field in the form.
        Dim Connector As New CsvConnector(WriteCsv("Name,City,Extra" & vbLf & "Anna,Oslo,x" & vbLf & "Ben,Rome,y" & vbLf), ",")
        Dim Destination As String = Directory.CreateDirectory(Path.Combine(WorkDir, "out")).FullName

        FormMethods.GeneratePdfs("export", FormPath, Destination, Connector, Connector.SourceDt)

        Assert.That(Directory.GetFiles(Destination).Length, [Is].EqualTo(2))
        Dim Expected As String()() = {New String() {"Anna", "Oslo"}, New String() {"Ben", "Rome"}}
        For N As Integer = 1 To 2
            Dim Reader As New PdfReader(Path.Combine(Destination, "export_" & N & ".pdf"))
            Assert.That(Reader.AcroFields.GetField("Name"), [Is].EqualTo(Expected(N - 1)(0)))
            Assert.That(Reader.AcroFields.GetField("City"), [Is].EqualTo(Expected(N - 1)(1)))
            ' A count of two shows that the Extra column added no field to the output.
            Assert.That(Reader.AcroFields.Fields.Count, [Is].EqualTo(2))
            Reader.Close()
        Next
    End Sub

End Class

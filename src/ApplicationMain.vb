''' <summary>
''' Windows Forms screen that loads a delimited file into a preview grid, takes a form template path
''' and an output folder, and passes them all to FormMethods.GeneratePdfs. Opening a file builds a
''' CsvConnector held in a field and binds its SourceDt table to the grid. Generation passes both
''' that connector and the grid's current DataSource, so a file should be opened before generating.
''' </summary>
Public Class ApplicationMain

    Dim MyCsvConnector As CsvConnector
    Dim MyPdfFormTemplate As PdfTemplateInfo

    Private Sub btnOpenCsv_Click(sender As Object, e As EventArgs) Handles btnOpenCsv.Click

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If Not String.IsNullOrEmpty(OpenFileDialog1.FileName.Trim) Then
                txtSource.Text = OpenFileDialog1.FileName.Trim

                ' Semicolon is the default, and any non-blank trimmed text in txtDelimiter is
                ' passed instead.
                Dim OpenDelimiter As String = ";"
                If Not String.IsNullOrEmpty(txtDelimiter.Text.Trim) Then
                    OpenDelimiter = txtDelimiter.Text.Trim
                End If

                ' Each successful open replaces the previous connector, so generation always uses
                ' the latest file.
                MyCsvConnector = New CsvConnector(OpenFileDialog1.FileName.Trim, OpenDelimiter)

                ' Unbinding first drops the previous file's columns before the new table is bound.
                GvPreviewData.DataSource = Nothing
                GvPreviewData.DataSource = MyCsvConnector.SourceDt

            End If
        End If


    End Sub

    Private Sub btnGenerate_Click(sender As Object, e As EventArgs) Handles btnGenerate.Click

        GeneratePdfFiles()

        ' This is reached only after GeneratePdfFiles returns, so an exception during generation
        ' skips the message.
        MsgBox("Pdf generation is now complete", MsgBoxStyle.Information, "Done")

    End Sub

    Private Sub GeneratePdfFiles()
        Dim BaseFilename As String

        ' A blank or whitespace-only entry falls back to "form_export".
        If Not String.IsNullOrEmpty(txtBaseFileName.Text.Trim) Then
            BaseFilename = txtBaseFileName.Text.Trim
        Else
            BaseFilename = "form_export"
        End If

        ' Unlike the base filename, the form path and destination are passed untrimmed, and
        ' MyCsvConnector is still Nothing if no file was opened.
        FormMethods.GeneratePdfs(BaseFilename,
                                 txtFormPath.Text,
                                 txtDestination.Text,
                                 MyCsvConnector,
                                 GvPreviewData.DataSource)
    End Sub

    Private Sub btnSelectForm_Click(sender As Object, e As EventArgs) Handles btnSelectForm.Click

        If OpenFileDialog2.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If Not String.IsNullOrEmpty(OpenFileDialog2.FileName.Trim) Then
                txtFormPath.Text = OpenFileDialog2.FileName.Trim
            End If
        End If

    End Sub

    Private Sub btnBrowseDestination_Click(sender As Object, e As EventArgs) Handles btnBrowseDestination.Click

        ' On cancel or an empty selection, the previous destination text is kept.
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If Not String.IsNullOrEmpty(FolderBrowserDialog1.SelectedPath) Then
                txtDestination.Text = FolderBrowserDialog1.SelectedPath
            End If

        End If

    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        MsgBox("Created by Jane Doe http://www.janedoe.example" & Environment.NewLine & "Distributed under the GPL v3", MsgBoxStyle.Information, "About")
    End Sub
End Class

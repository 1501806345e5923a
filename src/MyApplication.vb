Namespace My
    Partial Friend Class MyApplication
        ''' <summary>
        ''' Makes the ApplicationMain form the window shown when the application starts.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.vbPdfTool.ApplicationMain
        End Sub
    End Class
End Namespace

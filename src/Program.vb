''' <summary>
''' the start: shows the settings dialog modally, so that OK and Cancel close it.
''' </summary>
Module Program
    <STAThread()> _
    Sub Main()
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)
        Using form As New SettingsForm()
            form.ShowDialog()
        End Using
    End Sub
End Module

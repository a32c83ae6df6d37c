Public Class SettingsForm
    Private Sub SettingsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadSettings()
    End Sub
    ''' <summary>
    ''' avoid changing enable of sound files.
    ''' for now I cannot change these settings from bindtarget
    ''' </summary>
    ''' <param name="sender">radio button that raised this event</param>
    ''' <param name="e">ignored</param>
    Private Sub SoundRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SoundPresetRadioButton.CheckedChanged, SoundFileRadioButton.CheckedChanged
        SoundFilePathTextBox.Enabled = SoundFileRadioButton.Checked
        SoundFileBrowseButton.Enabled = SoundFileRadioButton.Checked
    End Sub

    Private Sub CommitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommitButton.Click
        ' On a failed check the dialog stays open, since CommitButton has no DialogResult of its
        ' own.
        If HasValidationError() Then
            '何もしない
            Return
        End If
        SaveSettings()
        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub NotsetButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotsetButton.Click
        ' The bindings write each edit straight into My.Settings, so reloading from the config
        ' file throws those edits away. Esc also comes here, as this is the form's CancelButton.
        My.Settings.Reload()
    End Sub

    ''' <summary>
    ''' check the form has validation error or not.
    ''' </summary>
    ''' <returns>True if the form has a validation error</returns>
    Private Function HasValidationError() As Boolean
        ' The path is checked only when the file option is chosen; an empty path also fails
        ' File.Exists.
        If SoundFileRadioButton.Checked AndAlso Not IO.File.Exists(SoundFilePathTextBox.Text) Then
            SettingsErrorProvider.SetError(SoundFilePathTextBox, "ファイルパスが無効です。")
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' save settings to config file.
    ''' </summary>
    Private Sub SaveSettings()
        ' The radio buttons are not bound, so their state is copied here before saving.
        My.Settings.UsePresetSound = SoundPresetRadioButton.Checked
        My.Settings.UseSoundFile = SoundFileRadioButton.Checked
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' sync form states with client settings
    ''' </summary>
    Private Sub LoadSettings()
        ' Setting Checked raises CheckedChanged, which enables or disables the path box and browse
        ' button.
        SoundPresetRadioButton.Checked = My.Settings.UsePresetSound
        SoundFileRadioButton.Checked = My.Settings.UseSoundFile
    End Sub

    Private Sub SoundFileBrowseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SoundFileBrowseButton.Click

        If (SoundOpenFileDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
            SoundFilePathTextBox.Text = SoundOpenFileDialog.FileName
        End If

    End Sub
End Class

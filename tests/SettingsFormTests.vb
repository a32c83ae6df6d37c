''' <summary>
''' the jobs of the settings dialog, each through the form as the program shows it.
''' </summary>
Public Class SettingsFormTests

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test starts from the
    ''' default settings.
    ''' </summary>
    Public Sub New()
        ' Mono's Reset acts only on settings read since the process started, so read them first.
        Dim unused = My.MySettings.Default.UseSoundFile
        My.MySettings.Default.Reset()
    End Sub

    ''' <summary>
    ''' show the form, so that its Load loads the saved settings.
    ''' </summary>
    Private Shared Function Open() As SettingsForm
        ' Show returns at once, unlike ShowDialog, so the test can drive the controls itself. The
        ' caller owns the form and disposes it through Using.
        Dim form As New SettingsForm()
        form.Show()
        Return form
    End Function

    <Fact()> _
    Public Sub Open_LoadsSavedSoundSource()
        My.Settings.UsePresetSound = False
        My.Settings.UseSoundFile = True
        My.Settings.SoundFilePath = "/saved/cuckoo.wav"
        ' Save writes the values to the store, because Load reads the saved settings and not
        ' values only held in memory.
        My.Settings.Save()
        Using form = Open()
            Assert.True(form.SoundFileRadioButton.Checked)
            Assert.Equal("/saved/cuckoo.wav", form.SoundFilePathTextBox.Text)
            Assert.True(form.SoundFilePathTextBox.Enabled)
            Assert.True(form.SoundFileBrowseButton.Enabled)
        End Using
        ' After Reset, the second form must show the defaults: the preset sound, with the path box
        ' and browse button disabled.
        My.MySettings.Default.Reset()
        Using form = Open()
            Assert.True(form.SoundPresetRadioButton.Checked)
            Assert.False(form.SoundFilePathTextBox.Enabled)
            Assert.False(form.SoundFileBrowseButton.Enabled)
        End Using
    End Sub

    <Fact()> _
    Public Sub ChoosingSoundSource_EnablesPathOnlyForFile()
        Using form = Open()
            ' PerformClick checks the radio button as a user's click would, so the form's handlers
            ' run and switch the path controls on or off.
            form.SoundFileRadioButton.PerformClick()
            Assert.True(form.SoundFilePathTextBox.Enabled)
            Assert.True(form.SoundFileBrowseButton.Enabled)
            form.SoundPresetRadioButton.PerformClick()
            Assert.False(form.SoundFilePathTextBox.Enabled)
            Assert.False(form.SoundFileBrowseButton.Enabled)
        End Using
    End Sub

    <Fact()> _
    Public Sub Ok_SavesQuietHoursAndCounting()
        Using form = Open()
            form.StopStartNumericUpDown.Value = 22
            form.StopEndNumericUpDown.Value = 6
            ' After this, CommitButton saves 22 as the start and 6 as the end, although the start
            ' is later than the end.
            form.AcumrateCheckBox.Checked = True
            form.CommitButton.PerformClick()
        End Using
        ' Reload reads the store again, so the asserts check what was saved and not only what the
        ' form set in memory.
        My.Settings.Reload()
        Assert.Equal(22D, My.Settings.StopStart)
        Assert.Equal(6D, My.Settings.StopEnd)
        Assert.True(My.Settings.EnableAcumlate)
    End Sub

    <Fact()> _
    Public Sub Ok_WithExistingWavFile_SavesFileChoice()
        ' A new Guid gives each run its own file name, and a one-byte file is enough for the form
        ' to accept the path.
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".wav")
        IO.File.WriteAllBytes(path, New Byte() {0})
        Try
            Using form = Open()
                form.SoundFileRadioButton.PerformClick()
                form.SoundFilePathTextBox.Text = path
                form.CommitButton.PerformClick()
                Assert.Equal(DialogResult.OK, form.DialogResult)
            End Using
            My.Settings.Reload()
            Assert.True(My.Settings.UseSoundFile)
            Assert.False(My.Settings.UsePresetSound)
            Assert.Equal(path, My.Settings.SoundFilePath)
        Finally
            ' Finally removes the temp file even when an assert fails.
            IO.File.Delete(path)
        End Try
    End Sub

    <Fact()> _
    Public Sub Cancel_ThrowsEditsAway()
        Using form = Open()
            form.StopStartNumericUpDown.Value = 5
            form.AcumrateCheckBox.Checked = True
            form.SoundFilePathTextBox.Text = "/edited.wav"
            form.NotsetButton.PerformClick()
            Assert.Equal(DialogResult.Cancel, form.DialogResult)
        End Using
        ' These are read from memory without Reload, so they show that Cancel left the settings
        ' object itself at its defaults.
        Assert.Equal(0D, My.MySettings.Default.StopStart)
        Assert.False(My.MySettings.Default.EnableAcumlate)
        Assert.Equal("", My.MySettings.Default.SoundFilePath)
    End Sub

    ''' <summary>
    ''' Both a path to a missing file and an empty path must be rejected.
    ''' </summary>
    <Theory()> _
    <InlineData("/no/such/cuckoo.wav")> _
    <InlineData("")> _
    Public Sub Ok_WithFileOptionAndInvalidPath_ShowsErrorAndStaysOpen(ByVal path As String)
        Using form = Open()
            form.SoundFileRadioButton.PerformClick()
            form.SoundFilePathTextBox.Text = path
            form.CommitButton.PerformClick()
            Assert.Equal("ファイルパスが無効です。", form.SettingsErrorProvider.GetError(form.SoundFilePathTextBox))
            ' DialogResult None keeps the dialog open so the user can correct the path.
            Assert.Equal(DialogResult.None, form.DialogResult)
        End Using
        My.Settings.Reload()
        Assert.False(My.Settings.UseSoundFile)
        Assert.Equal("", My.Settings.SoundFilePath)
    End Sub

    <Fact()> _
    Public Sub Ok_WithPresetOption_IgnoresInvalidPath()
        Using form = Open()
            ' The preset stays chosen from the defaults, so the path is not checked but is still
            ' saved as typed.
            form.SoundFilePathTextBox.Text = "/no/such/cuckoo.wav"
            form.CommitButton.PerformClick()
            Assert.Equal("", form.SettingsErrorProvider.GetError(form.SoundFilePathTextBox))
            Assert.Equal(DialogResult.OK, form.DialogResult)
        End Using
        My.Settings.Reload()
        Assert.True(My.Settings.UsePresetSound)
        Assert.Equal("/no/such/cuckoo.wav", My.Settings.SoundFilePath)
    End Sub
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SettingsForm
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SettingsForm))
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SoundFileBrowseButton = New System.Windows.Forms.Button()
        Me.SoundFileRadioButton = New System.Windows.Forms.RadioButton()
        Me.SoundPresetRadioButton = New System.Windows.Forms.RadioButton()
        Me.CommitButton = New System.Windows.Forms.Button()
        Me.NotsetButton = New System.Windows.Forms.Button()
        Me.NoSoundGroupBox = New System.Windows.Forms.GroupBox()
        Me.SettingsErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.SoundOpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.StopStartNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.StopEndNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SoundFilePathTextBox = New System.Windows.Forms.TextBox()
        Me.AcumrateCheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox1.SuspendLayout()
        Me.NoSoundGroupBox.SuspendLayout()
        CType(Me.SettingsErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StopStartNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StopEndNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(59, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 12)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "時00分 ～"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.SoundFileBrowseButton)
        Me.GroupBox1.Controls.Add(Me.SoundFilePathTextBox)
        Me.GroupBox1.Controls.Add(Me.SoundFileRadioButton)
        Me.GroupBox1.Controls.Add(Me.SoundPresetRadioButton)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 73)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(305, 100)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "鳴らす音声"
        '
        'SoundFileBrowseButton
        '
        Me.SoundFileBrowseButton.Location = New System.Drawing.Point(271, 63)
        Me.SoundFileBrowseButton.Name = "SoundFileBrowseButton"
        Me.SoundFileBrowseButton.Size = New System.Drawing.Size(28, 23)
        Me.SoundFileBrowseButton.TabIndex = 3
        Me.SoundFileBrowseButton.Text = "..."
        Me.SoundFileBrowseButton.UseVisualStyleBackColor = True
        '
        'SoundFileRadioButton
        '
        Me.SoundFileRadioButton.AutoSize = True
        Me.SoundFileRadioButton.Location = New System.Drawing.Point(16, 40)
        Me.SoundFileRadioButton.Name = "SoundFileRadioButton"
        Me.SoundFileRadioButton.Size = New System.Drawing.Size(72, 16)
        Me.SoundFileRadioButton.TabIndex = 1
        Me.SoundFileRadioButton.Text = "ファイル(&F)"
        Me.SoundFileRadioButton.UseVisualStyleBackColor = True
        '
        'SoundPresetRadioButton
        '
        Me.SoundPresetRadioButton.AutoSize = True
        Me.SoundPresetRadioButton.Checked = True
        Me.SoundPresetRadioButton.Location = New System.Drawing.Point(16, 18)
        Me.SoundPresetRadioButton.Name = "SoundPresetRadioButton"
        Me.SoundPresetRadioButton.Size = New System.Drawing.Size(149, 16)
        Me.SoundPresetRadioButton.TabIndex = 0
        Me.SoundPresetRadioButton.TabStop = True
        Me.SoundPresetRadioButton.Text = "プリセット音声（カッコウ）(&C)"
        Me.SoundPresetRadioButton.UseVisualStyleBackColor = True
        '
        'CommitButton
        '
        Me.CommitButton.Location = New System.Drawing.Point(145, 206)
        Me.CommitButton.Name = "CommitButton"
        Me.CommitButton.Size = New System.Drawing.Size(75, 23)
        Me.CommitButton.TabIndex = 9
        Me.CommitButton.Text = "&OK"
        Me.CommitButton.UseVisualStyleBackColor = True
        '
        'NotsetButton
        '
        Me.NotsetButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.NotsetButton.Location = New System.Drawing.Point(229, 206)
        Me.NotsetButton.Name = "NotsetButton"
        Me.NotsetButton.Size = New System.Drawing.Size(88, 23)
        Me.NotsetButton.TabIndex = 10
        Me.NotsetButton.Text = "キャンセル(&C)"
        Me.NotsetButton.UseVisualStyleBackColor = True
        '
        'NoSoundGroupBox
        '
        Me.NoSoundGroupBox.Controls.Add(Me.Label1)
        Me.NoSoundGroupBox.Controls.Add(Me.StopEndNumericUpDown)
        Me.NoSoundGroupBox.Controls.Add(Me.StopStartNumericUpDown)
        Me.NoSoundGroupBox.Controls.Add(Me.Label6)
        Me.NoSoundGroupBox.Location = New System.Drawing.Point(12, 12)
        Me.NoSoundGroupBox.Name = "NoSoundGroupBox"
        Me.NoSoundGroupBox.Size = New System.Drawing.Size(305, 55)
        Me.NoSoundGroupBox.TabIndex = 12
        Me.NoSoundGroupBox.TabStop = False
        Me.NoSoundGroupBox.Text = "夜中などの鳴らさない時間帯"
        '
        'SettingsErrorProvider
        '
        Me.SettingsErrorProvider.ContainerControl = Me
        '
        'SoundOpenFileDialog
        '
        Me.SoundOpenFileDialog.Filter = "サウンドファイル(*.wav)|*.wav"
        Me.SoundOpenFileDialog.RestoreDirectory = True
        '
        'StopStartNumericUpDown
        '
        Me.StopStartNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "StopStart", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.StopStartNumericUpDown.Location = New System.Drawing.Point(16, 22)
        Me.StopStartNumericUpDown.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.StopStartNumericUpDown.Name = "StopStartNumericUpDown"
        Me.StopStartNumericUpDown.Size = New System.Drawing.Size(37, 19)
        Me.StopStartNumericUpDown.TabIndex = 8
        Me.StopStartNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.StopStartNumericUpDown.Value = My.MySettings.Default.StopStart
        '
        'StopEndNumericUpDown
        '
        Me.StopEndNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "StopEnd", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.StopEndNumericUpDown.Location = New System.Drawing.Point(120, 22)
        Me.StopEndNumericUpDown.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.StopEndNumericUpDown.Name = "StopEndNumericUpDown"
        Me.StopEndNumericUpDown.Size = New System.Drawing.Size(37, 19)
        Me.StopEndNumericUpDown.TabIndex = 8
        Me.StopEndNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.StopEndNumericUpDown.Value = My.MySettings.Default.StopEnd
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(163, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "時59分"
        '
        'SoundFilePathTextBox
        '
        Me.SoundFilePathTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "SoundFilePath", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SettingsErrorProvider.SetIconAlignment(Me.SoundFilePathTextBox, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.SoundFilePathTextBox.Location = New System.Drawing.Point(31, 63)
        Me.SoundFilePathTextBox.Name = "SoundFilePathTextBox"
        Me.SoundFilePathTextBox.Size = New System.Drawing.Size(234, 19)
        Me.SoundFilePathTextBox.TabIndex = 2
        Me.SoundFilePathTextBox.Text = My.MySettings.Default.SoundFilePath
        '
        'AcumrateCheckBox
        '
        Me.AcumrateCheckBox.AutoSize = True
        Me.AcumrateCheckBox.Checked = My.MySettings.Default.EnableAcumlate
        Me.AcumrateCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "EnableAcumlate", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AcumrateCheckBox.Location = New System.Drawing.Point(12, 179)
        Me.AcumrateCheckBox.Name = "AcumrateCheckBox"
        Me.AcumrateCheckBox.Size = New System.Drawing.Size(133, 16)
        Me.AcumrateCheckBox.TabIndex = 3
        Me.AcumrateCheckBox.Text = "数取りを有効にする(&A)"
        Me.AcumrateCheckBox.UseVisualStyleBackColor = True
        '
        'SettingsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.NotsetButton
        Me.ClientSize = New System.Drawing.Size(335, 243)
        Me.Controls.Add(Me.NoSoundGroupBox)
        Me.Controls.Add(Me.NotsetButton)
        Me.Controls.Add(Me.CommitButton)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.AcumrateCheckBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "SettingsForm"
        Me.Text = "設定画面"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.NoSoundGroupBox.ResumeLayout(False)
        Me.NoSoundGroupBox.PerformLayout()
        CType(Me.SettingsErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StopStartNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StopEndNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents AcumrateCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents SoundFileBrowseButton As System.Windows.Forms.Button
    Friend WithEvents SoundFilePathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SoundFileRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents SoundPresetRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents CommitButton As System.Windows.Forms.Button
    Friend WithEvents NotsetButton As System.Windows.Forms.Button
    Friend WithEvents NoSoundGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents SettingsErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents SoundOpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents StopEndNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents StopStartNumericUpDown As System.Windows.Forms.NumericUpDown
End Class

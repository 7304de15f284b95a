''' <summary>
''' Checks the sound device lists. The form reads the file named by WINMM_PCM_FILE and lists its
''' playback lines under output and its capture lines under input, each after a default entry. It
''' then selects the saved device.
''' </summary>
Public Class AudioDeviceTests

    Private Shared Function Values(ByVal box As ComboBox) As String()
        ' Items are data rows, so the listed values come from their VALUE column, not from the
        ' shown text.
        Return box.Items.Cast(Of Data.DataRowView).Select(Function(row) CStr(row("VALUE"))).ToArray()
    End Function

    <Fact>
    Public Sub TheDevicesOfTheMachineAreListedAndTheSavedOneSelected()
        Dim devices As String = Path.GetTempFileName()
        File.WriteAllLines(devices, {
            "00-00: Front : Front Speakers : playback 1",
            "00-01: Realtek : Realtek High Definition Audio Speakers : playback 1",
            "01-00: USB : USB Microphone : capture 1"})
        Environment.SetEnvironmentVariable("WINMM_PCM_FILE", devices)
        Dim env As EnvConfig = Defaults()
        ' Saved under its whole name, which the device list gives cut to 31 characters.
        env.ConfigVoIP.sounddevice_out = "Realtek High Definition Audio Speakers"
        env.ConfigVoIP.sounddevice_in = "USB Microphone"
        Try
            Using form As Settings = Open(Xml(env))
                Assert.Equal({"default", "Front Speakers", "Realtek High Definition Audio S"}, Values(form.OutputComboBox))
                Assert.Equal({"default", "USB Microphone"}, Values(form.InputComboBox))
                ' The saved whole name still selects its cut entry at index 2.
                Assert.Equal(2, form.OutputComboBox.SelectedIndex)
                Assert.Equal(1, form.InputComboBox.SelectedIndex)
            End Using

            ' With no devices, each list holds only default, and a saved device that is not listed
            ' falls back to it.
            File.WriteAllText(devices, "")
            Using form As Settings = Open(Xml(env))
                Assert.Equal({"default"}, Values(form.OutputComboBox))
                Assert.Equal({"default"}, Values(form.InputComboBox))
                Assert.Equal("default", form.OutputComboBox.SelectedValue)
            End Using
        Finally
            ' The variable is cleared in Finally so later tests in the process don't read this
            ' file.
            Environment.SetEnvironmentVariable("WINMM_PCM_FILE", Nothing)
        End Try
    End Sub

End Class

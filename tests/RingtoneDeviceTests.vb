''' <summary>
''' Checks that the ringtone lists depend on the USB device choice, and that each device remembers
''' its own internal and external selections across switches.
''' </summary>
Public Class RingtoneDeviceTests

    <Fact>
    Public Sub EachDeviceListsItsOwnChoicesAndKeepsThem()
        Using form As Settings = Open(Nothing)
            Assert.Equal(14, form.InternalRingtoneComboBox.Items.Count)
            Assert.Equal("RINGER_1", form.InternalRingtoneComboBox.SelectedValue)
            form.InternalRingtoneComboBox.SelectedValue = "RINGER_6"
            form.ExternalRingtoneComboBox.SelectedValue = "NONE"

            form.RingtoneUsbComboBox.SelectedIndex = 1
            ' Switching to device 1 replaces both item lists. The external value 2 seen later is
            ' that device's starting value, since this test never sets it.
            Assert.Equal(6, form.ExternalRingtoneComboBox.Items.Count)
            Assert.Equal("2", form.InternalRingtoneComboBox.SelectedValue)
            form.InternalRingtoneComboBox.SelectedValue = "4"

            form.RingtoneUsbComboBox.SelectedIndex = 0
            Assert.Equal({"RINGER_6", "NONE"}, {form.InternalRingtoneComboBox.SelectedValue, form.ExternalRingtoneComboBox.SelectedValue})
            form.RingtoneUsbComboBox.SelectedIndex = 1
            Assert.Equal({"4", "2"}, {form.InternalRingtoneComboBox.SelectedValue, form.ExternalRingtoneComboBox.SelectedValue})
        End Using
    End Sub

End Class

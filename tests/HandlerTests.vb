''' <summary>
''' Checks that each connection, popup and CTI choice, and the line device choice, enable exactly
''' the controls they govern. This includes the popup switch forcing CTI off.
''' </summary>
Public Class HandlerTests

    <Fact>
    Public Sub ConnectionPopupCtiAndLineDeviceChoicesEnableWhatTheyGovern()
        Using form As Settings = Open(Nothing)
            form.DomainManualRadioButton.Checked = True
            Assert.Equal({False, True, True}, {form.ServerIpAddrBox.Enabled, form.DomainBox.Enabled, form.PopupGroup.Enabled})
            form.IPAddressPopupRadioButton.Checked = True
            Assert.Equal({False, False, False}, {form.ServerIpAddrBox.Enabled, form.DomainBox.Enabled, form.PopupGroup.Enabled})
            form.IPAddressManualRadioButton.Checked = True
            Assert.Equal({True, False, True}, {form.ServerIpAddrBox.Enabled, form.DomainBox.Enabled, form.PopupGroup.Enabled})

            form.CTIOnRadioButton.Checked = True
            Assert.True(form.URLTextBox.Enabled)
            ' Turning popup on also checks CTI off, which is why the URL box stays disabled after
            ' popup is turned off again.
            form.PopUpOnRadioButton.Checked = True
            Assert.Equal({True, False, False, True}, {form.PopUpSettingsGroupBox.Enabled, form.CTIGroupBox.Enabled, form.CloudGroupBox.Enabled, form.CTIOffRadioButton.Checked})
            form.PopUpOffRadioButton.Checked = True
            Assert.Equal({False, True, True, False}, {form.PopUpSettingsGroupBox.Enabled, form.CTIGroupBox.Enabled, form.CloudGroupBox.Enabled, form.URLTextBox.Enabled})
            form.CTIOnRadioButton.Checked = True
            Assert.True(form.URLTextBox.Enabled)
            form.CTIOffRadioButton.Checked = True
            Assert.False(form.URLTextBox.Enabled)

            ' Find searches nested containers, and (0) throws if any line's combo box is absent,
            ' so all 60 must exist. The query is lazy and runs again at each Assert.All.
            Dim rings = Enumerable.Range(1, 60).Select(Function(line) form.Controls.Find("LineRingComboBox" & line, True)(0))
            form.LineDeviceComboBox.SelectedIndex = 1
            Assert.All(rings, Sub(ring) Assert.False(ring.Enabled))
            form.LineDeviceComboBox.SelectedIndex = 0
            Assert.All(rings, Sub(ring) Assert.True(ring.Enabled))
        End Using
    End Sub

End Class

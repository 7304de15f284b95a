''' <summary>
''' Checks that the form fills its fields from the settings file in the current folder. It falls
''' back to defaults when the file is missing or cannot be read, and copes with empty or non-numeric
''' stored addresses.
''' </summary>
Public Class SettingsFileTests

    <Fact>
    Public Sub OpensWithTheValuesOfTheSettingsFile()
        Dim env As EnvConfig = Defaults()
        env.ConfigVoIP.username = "alice"
        ' The file holds the address as its signed number, which the form turns back into dotted
        ' text.
        env.ConfigSip.connection_ipaddr = CStr(Util.IPToLong("10.20.30.40"))
        env.ConfigVoIP.outsidenumber5 = "0312345678"
        env.ConfigVoIP.outsidename5 = "本社"
        env.ConfigVoIP.outsidecall5 = "RINGER_3"

        Using form As Settings = Open(Xml(env))
            Assert.Equal("alice", form.UserNameTextBox.Text)
            Assert.Equal("10.20.30.40", form.ServerIpAddrBox.Text)
            Assert.Equal("0312345678", form.LineTextBox5.Text)
            Assert.Equal("本社", form.LineNameTextBox5.Text)
            Assert.Equal("RINGER_3", form.LineRingComboBox5.SelectedValue)
        End Using
    End Sub

    <Theory>
    <InlineData(Nothing)>
    <InlineData("<EnvConfig><ConfigSip>")>
    Public Sub MissingOrUnreadableFileOpensWithTheDefaults(ByVal content As String)
        Using form As Settings = Open(content)
            Assert.Equal("301", form.UserNameTextBox.Text)
            Assert.Equal("192.168.1.200", form.ServerIpAddrBox.Text)
            Assert.Equal("50000", form.RTPPortTextBox1.Text)
            Assert.Equal("USB_OLD", form.RingtoneUsbComboBox.SelectedValue)
        End Using
    End Sub

    <Fact>
    Public Sub EmptyOrNonNumericStoredAddressesLeaveNoBoxUnfilled()
        Dim env As EnvConfig = Defaults()
        env.ConfigSip.connection_ipaddr = ""
        env.ConfigSip.popup_ipaddr = "abc"
        env.ConfigSub.sub_connection_ipaddr = ""
        env.ConfigVoIP.outsidenumber1 = "0312345678"

        Using form As Settings = Open(Xml(env))
            ' Other fields still load despite the bad addresses.
            Assert.Equal("5080", form.ServerPortTextBox.Text)
            Assert.Equal("0312345678", form.LineTextBox1.Text)
            form.ServerIpAddrBox.Text = "10.0.0.1"
            form.AccountComboBox.SelectedIndex = 1
            Assert.Equal("0.0.0.0", form.ServerIpAddrBox.Text)
        End Using
    End Sub

End Class

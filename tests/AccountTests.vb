''' <summary>
''' Checks that the account selector keeps two separate sets of connection fields. Switching
''' accounts stores the shown values into the account being left and loads the other account's
''' values. OK then writes account 0 to ConfigVoIP and ConfigSip, and account 1 to the sub_ fields
''' of ConfigSub.
''' </summary>
Public Class AccountTests

    <Fact>
    Public Sub EachAccountKeepsItsOwnValuesAcrossSwitchesAndBothAreSaved()
        Using form As Settings = Open(Nothing)
            form.AccountComboBox.SelectedIndex = 1
            Assert.Equal("", form.UserNameTextBox.Text)
            form.UserNameTextBox.Text = "bob"
            form.PhoneNumberTextBox.Text = "402"
            form.DomainManualRadioButton.Checked = True
            form.DomainBox.Text = "sub.example.jp"

            form.AccountComboBox.SelectedIndex = 0
            Assert.Equal("301", form.UserNameTextBox.Text)
            Assert.Equal("301", form.PhoneNumberTextBox.Text)
            Assert.True(form.IPAddressPopupRadioButton.Checked)
            form.UserNameTextBox.Text = "alice"

            form.AccountComboBox.SelectedIndex = 1
            Assert.Equal("bob", form.UserNameTextBox.Text)
            Assert.Equal("402", form.PhoneNumberTextBox.Text)
            Assert.True(form.DomainManualRadioButton.Checked)
            Assert.Equal("sub.example.jp", form.DomainBox.Text)

            form.AccountComboBox.SelectedIndex = 0
            ' OK is pressed with account 0 shown, yet account 1's edits are saved too. The one box
            ' that appears, the restart question, is answered No.
            Answer(Sub() form.OKButton.PerformClick(), DialogResult.No)
        End Using

        Dim env As EnvConfig = Saved()
        Assert.Equal("alice", env.ConfigVoIP.username)
        Assert.Equal("bob", env.ConfigSub.sub_username)
        Assert.Equal("402", env.ConfigSub.sub_phonenumber)
        ' The connection choice is stored as a code: domain manual gave 2 for account 1, and IP
        ' popup gave 0 for account 0.
        Assert.Equal("2", env.ConfigSub.sub_connection_isdefault)
        Assert.Equal("0", env.ConfigSip.connection_isdefault)
    End Sub

End Class

''' <summary>
''' Checks what OK and Cancel do. On a mistake, OK shows it, selects its tab and saves nothing;
''' otherwise it asks the restart question, writes the settings file and posts messages to the
''' phone. Cancel saves nothing and posts one message. Posted reads those messages from the log that
''' Open places in each test's own folder, so each test sees only its own posts.
''' </summary>
Public Class OkCancelTests

    Private Shared Function Text(ByVal name As String) As String
        ' Looks up a resource string by name, so the expected texts follow the resources.
        Return Global.FenveVex.My.Resources.ResourceManager.GetString(name)
    End Function

    Private Shared Function Posted() As String()
        Dim log As String = Environment.GetEnvironmentVariable("USER32_POST_LOG")
        If Not File.Exists(log) Then
            Return New String() {}
        End If
        ' The third space-separated field of each log line is the message part compared here; with
        ' no log, nothing was posted.
        Return File.ReadAllLines(log).Select(Function(line) line.Split(" "c)(2)).ToArray()
    End Function

    <Theory>
    <InlineData(DialogResult.No, "msg=0x8191")>
    <InlineData(DialogResult.Yes, "msg=0x8190 msg=0x8191")>
    Public Sub OkSavesTheSettingsAndTellsThePhone(ByVal restart As DialogResult, ByVal messages As String)
        Using form As Settings = Open(Nothing)
            form.LineTextBox3.Text = "0311112222"
            form.LineRingComboBox3.SelectedValue = "RINGER_4"
            form.PopUpOnRadioButton.Checked = True
            form.UserNameTextBox.Text = "carol"

            ' OK shows only the restart box, and the answer decides whether msg=0x8190 is posted
            ' before msg=0x8191.
            Assert.Equal({Text("ID_RESTART_MSG")}, Answer(Sub() form.OKButton.PerformClick(), restart))
            Assert.True(form.IsDisposed)
        End Using

        Dim env As EnvConfig = Saved()
        Assert.Equal("0311112222", env.ConfigVoIP.outsidenumber3)
        Assert.Equal("RINGER_4", env.ConfigVoIP.outsidecall3)
        Assert.Equal("1", env.ConfigSip.popup_enable)
        Assert.Equal("carol", env.ConfigVoIP.username)
        Assert.Equal(messages.Split(" "c), Posted())

        ' The current folder is still this test's folder, so a new form reads the file just saved.
        Using again As New Settings
            again.Show()
            Assert.Equal("RINGER_4", again.LineRingComboBox3.SelectedValue)
            Assert.Equal("carol", again.UserNameTextBox.Text)
            Assert.True(again.CalledDialPanelDisplayOnRadioButton.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub CancelSavesNothingAndTellsThePhone()
        Using form As Settings = Open(Nothing)
            form.UserNameTextBox.Text = "carol"
            form.ExitButton.PerformClick()
            Assert.True(form.IsDisposed)
        End Using
        ' Open wrote no file for Nothing, so no file after Cancel means nothing was saved.
        Assert.False(File.Exists(Util.CONFIG_FILE))
        Assert.Equal({"msg=0x8191"}, Posted())
    End Sub

    <Fact>
    Public Sub AMistakeShowsItsMessageSelectsItsTabAndSavesNothing()
        Dim content As String = Xml(Defaults())
        Using form As Settings = Open(content)
            form.RTPPortTextBox1.Text = "abc"

            Assert.Equal({Text("ID_CLIENTRTP_1")}, Answer(Sub() form.OKButton.PerformClick(), DialogResult.OK))
            Assert.False(form.IsDisposed)
            Assert.Same(form.AccountTab, form.SettingsTabControl.SelectedTab)
            Assert.True(form.RTPPortTextBox1.Focused)
        End Using
        ' Comparing the whole text shows the file was not rewritten.
        Assert.Equal(content, File.ReadAllText(Util.CONFIG_FILE))
        Assert.Empty(Posted())
    End Sub

    ''' <summary>
    ''' message lists the parts of the first message that OK shows: resource names and plain text.
    ''' </summary>
    <Theory>
    <InlineData("ServerIpAddrBox", "256.0.0.1", "ID_SERVERIPADD")>
    <InlineData("ServerIpAddrBox", "10.0.0.1", "ID_RESTART_MSG")>
    <InlineData("LineTextBox7", "*2191a", "ID_LINENUM_1,7,ID_LINENUM_2")>
    <InlineData("LineTextBox7", "*2191301", "ID_RESTART_MSG")>
    <InlineData("VoiceMailTextBox", "9#2", "ID_VOICEMAILNUM")>
    <InlineData("TennantCodeTextBox", "ab_1", "ID_TENNANTCODE")>
    <InlineData("RegisterExpiresTextBox", "59", "ID_REGISTEREXPIRES_2")>
    <InlineData("RTPPortTextBox2", "50000", "ID_CLIENTRTP_4")>
    <InlineData("DomainBox", " ", "ID_SERVERDOMAIN")>
    <InlineData("PopUpKeepaliveTextBox", "", "ID_KEEPALIVE_1")>
    Public Sub OkChecksTheRuleOfEachField(ByVal field As String, ByVal value As String, ByVal message As String)
        Using form As Settings = Open(Nothing)
            If field = "DomainBox" Then
                form.DomainManualRadioButton.Checked = True
            Else
                form.IPAddressManualRadioButton.Checked = True
            End If
            ' The radio choices put the field under test in use: domain manual for DomainBox, IP
            ' manual otherwise, and popup on for the keepalive.
            form.PopUpOnRadioButton.Checked = True
            form.Controls.Find(field, True)(0).Text = value

            ' Parts starting ID_ are resources and the others are literal, joined without
            ' separators, so ID_LINENUM_1,7,ID_LINENUM_2 gives the first text, then 7, then the
            ' second.
            Dim expected As String = String.Concat(message.Split(","c).Select(Function(part) If(part.StartsWith("ID_"), Text(part), part)))
            ' Only the first box's text is compared; a valid value reaches the restart box, which
            ' is answered No.
            Assert.Equal(expected, Answer(Sub() form.OKButton.PerformClick(), DialogResult.No).First())
        End Using
    End Sub

End Class

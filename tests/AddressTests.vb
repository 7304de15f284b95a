''' <summary>
''' Tests the four-part address box by typing into it with real keystrokes. Also tests the
''' conversion between dotted addresses and the signed number that the settings file stores.
''' </summary>
Public Class AddressTests

    ''' <summary>
    ''' Runs each step from a timer inside a message loop, as the running program handles keys.
    ''' </summary>
    Private Shared Sub RunSteps(ParamArray steps() As Action)
        Dim context As New ApplicationContext
        Dim queue As New Queue(Of Action)(steps)
        ' One step runs per 50 ms tick, so keys sent by one step are handled before the next step
        ' runs; the tick after the last step ends the loop and Application.Run returns.
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    If queue.Count = 0 Then
                        context.ExitThread()
                    Else
                        queue.Dequeue()()
                    End If
                End Sub
            timer.Start()
            Application.Run(context)
        End Using
    End Sub

    <Fact>
    Public Sub TheAddressBoxTakesDigitsAndMovesOnAtADotOrEnter()
        Using form As Settings = Open(Nothing)
            Dim box As IPAddrBox = form.ServerIpAddrBox
            form.SettingsTabControl.SelectedTab = form.AccountTab
            form.IPAddressManualRadioButton.Checked = True
            ' SendKeys goes to the active window, so the form must be active before any keys are
            ' sent.
            form.Activate()
            box.Text = "..."
            Assert.Equal("", box.Text)

            ' The letters a and x are dropped, and a dot or Enter moves focus to the next octet,
            ' so 1a0. fills octet 1 with 10 and moves on.
            RunSteps(Sub() box.Octet1.Focus(), Sub() SendKeys.Send("1a0."), Sub() SendKeys.Send("0{ENTER}"),
                     Sub() SendKeys.Send("1x."), Sub() SendKeys.Send("2"))
            Assert.Equal("10.0.1.2", box.Text)
            Assert.True(box.Octet4.Focused)

            box.Text = "172.16.5.9"
            Assert.Equal({"172", "16", "5", "9"}, {box.Octet1.Text, box.Octet2.Text, box.Octet3.Text, box.Octet4.Text})
        End Using
    End Sub

    <Theory>
    <InlineData("10.0.0.1", 167772161L)>
    <InlineData("192.168.1.1", -1062731519L)>
    <InlineData("255.255.255.255", -1L)>
    Public Sub AddressesRoundTripThroughTheSignedNumber(ByVal address As String, ByVal number As Long)
        Assert.Equal(number, Util.IPToLong(address))
        Assert.Equal(address, Util.LongToIP(number))
    End Sub

    <Theory>
    <InlineData(4294967296L)>
    <InlineData(-4294967297L)>
    Public Sub ANumberOutOfRangeGivesNoAddress(ByVal number As Long)
        Assert.Equal("", Util.LongToIP(number))
    End Sub

End Class

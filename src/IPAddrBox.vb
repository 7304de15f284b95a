Public Class IPAddrBox
    'Control to hold user input for an IP address.

#Region "Eventhandlers"

    ''' <summary>
    ''' The frame fills the control behind the octets; focus landing on it goes to Octet1.
    ''' </summary>
    Private Sub FrameTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles FrameTextBox.Enter
        'Redirect all focus to octet1
        Me.Octet1.Focus()

    End Sub

    Private Sub FrameTextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FrameTextBox.Click
        'Redirect all focus to octet1
        Me.Octet1.Focus()

    End Sub

    Private Sub Dot1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Dot1.Enter
        'Redirect all focus to octet2
        Me.Octet2.Focus()
    End Sub

    Private Sub Dot1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Dot1.Click
        'Redirect all focus to octet2
        Me.Octet2.Focus()
    End Sub

    Private Sub Dot2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Dot2.Enter
        'Redirect all focus to octet3
        Me.Octet3.Focus()
    End Sub

    Private Sub Dot2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Dot2.Click
        'Redirect all focus to octet3
        Me.Octet3.Focus()
    End Sub

    Private Sub Dot3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Dot3.Enter
        'Redirect all focus to octet4
        Me.Octet4.Focus()
    End Sub

    Private Sub Dot3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Dot3.Click
        'Redirect all focus to octet4
        Me.Octet4.Focus()
    End Sub

    Public Overrides Property Text() As String
        Get
            Dim retval As String = Octet1.Text + "." + Octet2.Text + _
                                        "." + Octet3.Text + "." + Octet4.Text
            ' Only four empty fields give "...", which is returned as ""; a partial address such
            ' as "10..." is returned as is.
            If retval = "..." Then
                Return ""
            End If
            Return retval
        End Get
        Set(ByVal Value As String)
            ' An empty value leaves all fields unchanged. "10.0.1" sets Octet1 to Octet3 and keeps
            ' Octet4's old text; parts past the fourth are dropped.
            If Value <> "" Then
                Dim ChkIP As String() = Value.Split("."c)
                If ChkIP.Count > 3 Then Octet4.Text = ChkIP(3)
                If ChkIP.Count > 2 Then Octet3.Text = ChkIP(2)
                If ChkIP.Count > 1 Then Octet2.Text = ChkIP(1)
                If ChkIP.Count > 0 Then Octet1.Text = ChkIP(0)
            End If
        End Set
    End Property

    Private Sub Octet_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Octet1.KeyDown, Octet2.KeyDown, Octet3.KeyDown, Octet4.KeyDown
        'Used to handle KeyDown events

        If e.KeyCode = Keys.Enter Then
            'Enter moves on to the next field
            SendKeys.Send(vbTab)
            ' Enter leaves before being marked handled; the tab follows the octets' TabIndex
            ' order, leaving the box from Octet4.
            Exit Sub
        End If

        If e.KeyCode <> Keys.Left And e.KeyCode <> Keys.Right And e.KeyCode <> Keys.Delete Then
            'This lets us traverse the text without gagging on the input.
            e.Handled = True
        End If

    End Sub

    Private Sub Octet_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Octet1.KeyPress, Octet2.KeyPress, Octet3.KeyPress, Octet4.KeyPress
        'Used to handle KeyPress events

        If e.KeyChar = "."c Then
            'Dot found. complete the input
            SendKeys.Send(vbTab)
            ' The dot is swallowed so it never lands in a field; Backspace passes so digits can be
            ' erased.
            e.Handled = True
        ElseIf (e.KeyChar < "0"c Or e.KeyChar > "9"c) And Not e.KeyChar = ControlChars.Back Then
            'We only want Numbers, really
            e.Handled = True
        End If

    End Sub

#End Region

End Class

' Backs a settings form and a shared helper module. Handlers keep dependent controls in step:
' choosing a USB device rebinds the two ringtone lists and restores the picks remembered for that
' device. Choosing an account saves the boxes into the previous account's fields in Util.Env
' before loading the next. Choosing a line function fills that line's number and name boxes, after
' a confirmation when they already hold something. OK runs CheckValues, then GetValues, then
' SaveConfig, and may send WM_RESTART before closing; every close sends WM_SETUPEND. Util holds
' the one EnvConfig the form reads and writes, and converts IPv4 text to and from a signed 32-bit
' number for storage.
Imports System.Runtime.InteropServices

Partial Public Class Settings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Put before the user's own phone number when a line function is set to index 1; index 2 uses
    ''' VoiceMailEnd on its own.
    ''' </summary>
    Private Const VoiceMailStart As String = "*2191"
    Private Const VoiceMailEnd As String = "*21"
    ''' <summary>
    ''' Number of line-button rows. Controls are looked up by name with suffixes 1 to LINE_COUNT, so
    ''' this must match the number of LineFuncComboBox, LineTextBox and LineNameTextBox controls.
    ''' </summary>
    Private Const LINE_COUNT As Integer = 60

    ''' <summary>
    ''' Pairs a caption with a hidden value; ToString returns Text, so a ComboBox holding these
    ''' items shows the caption.
    ''' </summary>
    Private Structure ComboItem
        Public Text As String
        Public Data As String
        Public Overrides Function ToString() As String
            Return Text
        End Function
        ''' <summary>
        ''' The constructor takes the data first and the text second, the reverse of the field
        ''' order.
        ''' </summary>
        Public Sub New(ByVal da As String, ByVal tx As String)
            Text = tx
            Data = da
        End Sub
    End Structure

    ''' <summary>
    ''' Remembered selected indexes of the internal and external ringtone lists for one entry of
    ''' RingtoneUsbComboBox; UsbIndexSelected is indexed by that box's SelectedIndex.
    ''' </summary>
    Private Structure IndexSelected
        Public [Internal] As Integer
        Public External As Integer
    End Structure

    ''' <summary>
    ''' Field order and sizes mirror the native WAVEINCAPS record that waveInGetDevCaps fills, so
    ''' reordering or resizing a field would shift every field after it. szPname is an inline
    ''' fixed-length string of MAXPNAMELEN characters.
    ''' </summary>
    Private Structure WAVEINCAPS
        Public wMid As Short
        Public wPid As Short
        Public vDriverVersion As Integer
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=MAXPNAMELEN)> Public szPname As String
        Public dwFormats As Integer
        Public wChannels As Short
        Public wReserved1 As Short
    End Structure

    ''' <summary>
    ''' Same layout as WAVEINCAPS plus the trailing dwSupport field, matching the native WAVEOUTCAPS
    ''' that waveOutGetDevCaps fills.
    ''' </summary>
    Private Structure WAVEOUTCAPS
        Public wMid As Short
        Public wPid As Short
        Public vDriverVersion As Integer
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=MAXPNAMELEN)> Public szPname As String
        Public dwFormats As Integer
        Public wChannels As Short
        Public wReserved1 As Short
        Public dwSupport As Integer
    End Structure

    ''' <summary>
    ''' Rebinds both ringtone lists for device type USB_OLD (ringtone table) or USB_NEW (ring level
    ''' table), then restores that device's saved selections. Any other type rebinds nothing but
    ''' still restores. UsbIndexSelected must hold at least two entries. Any exception is swallowed.
    ''' </summary>
    Private Sub SetRingtoneListType(ByVal type As Integer)
        Try
            ' Rebinding a list can raise SelectedIndexChanged, and the ringtone handlers below
            ' write the new index into UsbIndexSelected for the current device. Every entry is
            ' therefore copied first and put back afterwards.
            Dim CurrentSelected(USB_MAX) As IndexSelected
            For index As Integer = 0 To USB_MAX
                CurrentSelected(index) = UsbIndexSelected(index)
            Next

            ' The caller passes RingtoneUsbComboBox.SelectedIndex, so USB_OLD and USB_NEW act as
            ' positions in that box.
            Select Case type
                Case USB_OLD
                    ' Each list gets its own copy of the table, so the internal and external boxes
                    ' keep independent current rows instead of sharing one binding position.
                    SetComboBoxTable(True, RingtoneTable, InternalRingtoneComboBox)
                    SetComboBoxTable(True, RingtoneTable, ExternalRingtoneComboBox)
                Case USB_NEW
                    SetComboBoxTable(True, RingLevelTable, InternalRingtoneComboBox)
                    SetComboBoxTable(True, RingLevelTable, ExternalRingtoneComboBox)
            End Select

            For index As Integer = 0 To USB_MAX
                UsbIndexSelected(index) = CurrentSelected(index)
            Next

            ' The restore uses the USB box's current index, not type; the two are the same when
            ' called from RingtoneUsbComboBox_SelectedIndexChanged. If a stored index is out of
            ' range for the new list, the exception is caught and the lines after it are skipped.
            InternalRingtoneComboBox.SelectedIndex = UsbIndexSelected(RingtoneUsbComboBox.SelectedIndex).Internal
            ExternalRingtoneComboBox.SelectedIndex = UsbIndexSelected(RingtoneUsbComboBox.SelectedIndex).External

        Catch ex As Exception
        End Try
    End Sub


    Private Sub RingtoneUsbComboBox_SelectedIndexChanged(sender As Object, e As EventArgs)
        Try
            ' Skips work when the index has not moved, so a repeat event for the same device does
            ' not rebind and reset the lists.
            If SavedRingtoneComboBoxIndex = RingtoneUsbComboBox.SelectedIndex Then
                Exit Sub
            End If

            SavedRingtoneComboBoxIndex = RingtoneUsbComboBox.SelectedIndex

            ' -1 means no device is selected, and the lists are then left as they are.
            If Not -1 = RingtoneUsbComboBox.SelectedIndex Then
                SetRingtoneListType(RingtoneUsbComboBox.SelectedIndex)
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub InternalRingtoneComboBox_SelectedIndexChanged(sender As Object, e As EventArgs)
        Try
            ' Records the pick under the device now shown, so switching devices and back restores
            ' it through SetRingtoneListType.
            If Not -1 = RingtoneUsbComboBox.SelectedIndex Then
                UsbIndexSelected(RingtoneUsbComboBox.SelectedIndex).Internal = InternalRingtoneComboBox.SelectedIndex
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ExternalRingtoneComboBox_SelectedIndexChanged(sender As Object, e As EventArgs)
        Try
            ' Same as the internal handler, for the External field.
            If Not -1 = RingtoneUsbComboBox.SelectedIndex Then
                UsbIndexSelected(RingtoneUsbComboBox.SelectedIndex).External = ExternalRingtoneComboBox.SelectedIndex
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Lists the names of the output and input sound devices in device id order. A device whose
    ''' capabilities can't be read is left out; the counts are the numbers of devices.
    ''' </summary>
    Private Sub GetAudioDevice(ByRef ispk() As String, ByRef imic() As String, ByRef speaker_max As Integer, ByRef mic_max As Integer)
        Dim outCaps As New WAVEOUTCAPS
        Dim inCaps As New WAVEINCAPS
        Dim names As New List(Of String)

        speaker_max = waveOutGetNumDevs()
        For id As Integer = 0 To speaker_max - 1
            ' Ids run from 0 to the count minus 1, and a return of 0 means success. On any other
            ' result the device is skipped, so after a skip ispk is shorter than speaker_max and
            ' array positions no longer equal device ids.
            If waveOutGetDevCaps(id, outCaps, Marshal.SizeOf(outCaps)) = 0 Then
                names.Add(outCaps.szPname)
            End If
        Next
        ' ToArray makes a new array, so clearing names next does not empty ispk.
        ispk = names.ToArray()

        names.Clear()
        ' The list is reused for input devices with the same skip rule, so imic can likewise be
        ' shorter than mic_max.
        mic_max = waveInGetNumDevs()
        For id As Integer = 0 To mic_max - 1
            If waveInGetDevCaps(id, inCaps, Marshal.SizeOf(inCaps)) = 0 Then
                names.Add(inCaps.szPname)
            End If
        Next
        imic = names.ToArray()
    End Sub

    ''' <summary>
    ''' Keeps what the account boxes hold for the account shown before and shows the chosen one.
    ''' </summary>
    Private Sub AccountComboBox_SelectedIndexChanged(sender As Object, e As EventArgs)
        Try
            If SavedAccountComboBoxIndex = AccountComboBox.SelectedIndex Then
                Exit Sub
            End If

            ' Order matters: the boxes still show the old account when StoreAccount runs. Saving
            ' after the index update would write them into the newly chosen account.
            StoreAccount(SavedAccountComboBoxIndex)
            SavedAccountComboBoxIndex = AccountComboBox.SelectedIndex
            ShowAccount(SavedAccountComboBoxIndex)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Writes the account boxes into the fields of account 0 (ConfigVoIP and ConfigSip) or of
    ''' the second account (ConfigSub).
    ''' </summary>
    Private Sub StoreAccount(ByVal index As Integer)
        ' Radio state maps to stored text: "1" for manual IP, "2" for manual domain, "0"
        ' otherwise. ShowAccount reads the same codes back.
        Dim isdefault As String = "0"
        If IPAddressManualRadioButton.Checked Then
            isdefault = "1"
        ElseIf DomainManualRadioButton.Checked Then
            isdefault = "2"
        End If

        ' Any index other than 0 goes to the ConfigSub fields, so only two accounts are kept here.
        If index = 0 Then
            ' For account 0, tenant code and user name go to ConfigVoIP while the rest goes to
            ' ConfigSip.
            Util.Env.ConfigVoIP.tennantcode = TennantCodeTextBox.Text
            Util.Env.ConfigVoIP.username = UserNameTextBox.Text
            Util.Env.ConfigSip.phonenumber = PhoneNumberTextBox.Text
            Util.Env.ConfigSip.authID = AuthIDTextBox.Text
            Util.Env.ConfigSip.password = PasswordTextBox.Text
            Util.Env.ConfigSip.regexpire = RegisterExpiresTextBox.Text
            Util.Env.ConfigSip.parknumber = ParkedCallsTextBox.Text
            Util.Env.ConfigSip.voicemailnumber = VoiceMailTextBox.Text
            Util.Env.ConfigSip.sipproxyport = ServerPortTextBox.Text
            Util.Env.ConfigSip.connection_isdefault = isdefault
            Util.Env.ConfigSip.connection_domain = DomainBox.Text
            Util.Env.ConfigSip.connection_ipaddr = CStr(Util.IPToLong(ServerIpAddrBox.Text))
        Else
            Util.Env.ConfigSub.sub_tennantcode = TennantCodeTextBox.Text
            Util.Env.ConfigSub.sub_username = UserNameTextBox.Text
            Util.Env.ConfigSub.sub_phonenumber = PhoneNumberTextBox.Text
            Util.Env.ConfigSub.sub_authid = AuthIDTextBox.Text
            Util.Env.ConfigSub.sub_password = PasswordTextBox.Text
            Util.Env.ConfigSub.sub_regexpire = RegisterExpiresTextBox.Text
            Util.Env.ConfigSub.sub_parknumber = ParkedCallsTextBox.Text
            Util.Env.ConfigSub.sub_voicemailnumber = VoiceMailTextBox.Text
            Util.Env.ConfigSub.sub_sipproxyport = ServerPortTextBox.Text
            Util.Env.ConfigSub.sub_connection_isdefault = isdefault
            Util.Env.ConfigSub.sub_connection_domain = DomainBox.Text
            Util.Env.ConfigSub.sub_connection_ipaddr = CStr(Util.IPToLong(ServerIpAddrBox.Text))
        End If
    End Sub

    ''' <summary>
    ''' Fills the account boxes from account 0 or from the second account, the reverse of
    ''' StoreAccount.
    ''' </summary>
    Private Sub ShowAccount(ByVal index As Integer)
        Dim isdefault As String
        Dim ipaddr As String

        If index = 0 Then
            TennantCodeTextBox.Text = Util.Env.ConfigVoIP.tennantcode
            UserNameTextBox.Text = Util.Env.ConfigVoIP.username
            PhoneNumberTextBox.Text = Util.Env.ConfigSip.phonenumber
            AuthIDTextBox.Text = Util.Env.ConfigSip.authID
            PasswordTextBox.Text = Util.Env.ConfigSip.password
            RegisterExpiresTextBox.Text = Util.Env.ConfigSip.regexpire
            ParkedCallsTextBox.Text = Util.Env.ConfigSip.parknumber
            VoiceMailTextBox.Text = Util.Env.ConfigSip.voicemailnumber
            ServerPortTextBox.Text = Util.Env.ConfigSip.sipproxyport
            DomainBox.Text = Util.Env.ConfigSip.connection_domain
            isdefault = Util.Env.ConfigSip.connection_isdefault
            ipaddr = Util.Env.ConfigSip.connection_ipaddr
        Else
            TennantCodeTextBox.Text = Util.Env.ConfigSub.sub_tennantcode
            UserNameTextBox.Text = Util.Env.ConfigSub.sub_username
            PhoneNumberTextBox.Text = Util.Env.ConfigSub.sub_phonenumber
            AuthIDTextBox.Text = Util.Env.ConfigSub.sub_authid
            PasswordTextBox.Text = Util.Env.ConfigSub.sub_password
            RegisterExpiresTextBox.Text = Util.Env.ConfigSub.sub_regexpire
            ParkedCallsTextBox.Text = Util.Env.ConfigSub.sub_parknumber
            VoiceMailTextBox.Text = Util.Env.ConfigSub.sub_voicemailnumber
            ServerPortTextBox.Text = Util.Env.ConfigSub.sub_sipproxyport
            DomainBox.Text = Util.Env.ConfigSub.sub_connection_domain
            isdefault = Util.Env.ConfigSub.sub_connection_isdefault
            ipaddr = Util.Env.ConfigSub.sub_connection_ipaddr
        End If

        ' Checking a radio raises its CheckedChanged handler, which enables or disables the IP
        ' box, domain box and popup group to fit the stored mode. Any code other than "1" or "2"
        ' selects the popup mode.
        If isdefault = "1" Then
            IPAddressManualRadioButton.Checked = True
        ElseIf isdefault = "2" Then
            DomainManualRadioButton.Checked = True
        Else
            IPAddressPopupRadioButton.Checked = True
        End If
        ' Val turns the stored decimal text back into a number, and LongToIP rebuilds the dotted
        ' address, reversing the conversion in StoreAccount.
        ServerIpAddrBox.Text = Util.LongToIP(Val(ipaddr))
    End Sub

    ''' <summary>
    ''' Manual domain turns the domain box and popup group on and the IP box off. These three
    ''' handlers run on both check and uncheck and do not read Checked, so the visible state is
    ''' whatever the last-run handler set.
    ''' </summary>
    Private Sub DomainManualRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles DomainManualRadioButton.CheckedChanged
        ServerIpAddrBox.Enabled = False
        DomainBox.Enabled = True
        PopupGroup.Enabled = True
    End Sub

    ''' <summary>
    ''' Popup mode disables the IP box, the domain box and the popup group.
    ''' </summary>
    Private Sub IPAddressPopupRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles IPAddressPopupRadioButton.CheckedChanged
        ServerIpAddrBox.Enabled = False
        PopupGroup.Enabled = False
        DomainBox.Enabled = False
    End Sub

    ''' <summary>
    ''' Manual IP turns the IP box and popup group on and the domain box off.
    ''' </summary>
    Private Sub IPAddressManualRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles IPAddressManualRadioButton.CheckedChanged
        ServerIpAddrBox.Enabled = True
        PopupGroup.Enabled = True
        DomainBox.Enabled = False
    End Sub

    Private Sub LineDeviceComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LineDeviceComboBox.SelectedIndexChanged
        ' Only the first device entry (index 0) enables the per-line ring boxes. Any other choice,
        ' including no selection (-1), disables all of them.
        Dim value As Boolean = True
        If Not LineDeviceComboBox.SelectedIndex = 0 Then
            value = False
        End If

        LineRingComboBox1.Enabled = value
        LineRingComboBox2.Enabled = value
        LineRingComboBox3.Enabled = value
        LineRingComboBox4.Enabled = value
        LineRingComboBox5.Enabled = value
        LineRingComboBox6.Enabled = value
        LineRingComboBox7.Enabled = value
        LineRingComboBox8.Enabled = value
        LineRingComboBox9.Enabled = value
        LineRingComboBox10.Enabled = value
        LineRingComboBox11.Enabled = value
        LineRingComboBox12.Enabled = value
        LineRingComboBox13.Enabled = value
        LineRingComboBox14.Enabled = value
        LineRingComboBox15.Enabled = value
        LineRingComboBox16.Enabled = value
        LineRingComboBox17.Enabled = value
        LineRingComboBox18.Enabled = value
        LineRingComboBox19.Enabled = value
        LineRingComboBox20.Enabled = value
        LineRingComboBox21.Enabled = value
        LineRingComboBox22.Enabled = value
        LineRingComboBox23.Enabled = value
        LineRingComboBox24.Enabled = value
        LineRingComboBox25.Enabled = value
        LineRingComboBox26.Enabled = value
        LineRingComboBox27.Enabled = value
        LineRingComboBox28.Enabled = value
        LineRingComboBox29.Enabled = value
        LineRingComboBox30.Enabled = value
        LineRingComboBox31.Enabled = value
        LineRingComboBox32.Enabled = value
        LineRingComboBox33.Enabled = value
        LineRingComboBox34.Enabled = value
        LineRingComboBox35.Enabled = value
        LineRingComboBox36.Enabled = value
        LineRingComboBox37.Enabled = value
        LineRingComboBox38.Enabled = value
        LineRingComboBox39.Enabled = value
        LineRingComboBox40.Enabled = value
        LineRingComboBox41.Enabled = value
        LineRingComboBox42.Enabled = value
        LineRingComboBox43.Enabled = value
        LineRingComboBox44.Enabled = value
        LineRingComboBox45.Enabled = value
        LineRingComboBox46.Enabled = value
        LineRingComboBox47.Enabled = value
        LineRingComboBox48.Enabled = value
        LineRingComboBox49.Enabled = value
        LineRingComboBox50.Enabled = value
        LineRingComboBox51.Enabled = value
        LineRingComboBox52.Enabled = value
        LineRingComboBox53.Enabled = value
        LineRingComboBox54.Enabled = value
        LineRingComboBox55.Enabled = value
        LineRingComboBox56.Enabled = value
        LineRingComboBox57.Enabled = value
        LineRingComboBox58.Enabled = value
        LineRingComboBox59.Enabled = value
        LineRingComboBox60.Enabled = value
    End Sub

    ''' <summary>
    ''' The table must have ITEM and VALUE columns, used as the shown text and the value. With copy
    ''' True the box gets its own DataTable copy, so boxes filled from one table don't share a
    ''' binding position, and changes to one copy don't reach the others.
    ''' </summary>
    Private Sub SetComboBoxTable(ByVal copy As Boolean, ByVal table As DataTable, ByRef refComboBox As ComboBox)
        If copy Then
            refComboBox.DataSource = table.Copy()
        Else
            refComboBox.DataSource = table
        End If

        refComboBox.DisplayMember = "ITEM"
        refComboBox.ValueMember = "VALUE"
    End Sub

    Private Sub SetLineButtonComboBoxDef(ByVal table As DataTable)
        Dim comboBox As ComboBox = Nothing
        ' Only the first six line boxes get the table here; SetLineButtonComboBox fills all
        ' LINE_COUNT of them. Find with True searches child controls at every depth.
        For index As Integer = 1 To 6
            comboBox = DirectCast(Me.Controls.Find("LineFuncComboBox" & index, True)(0), ComboBox)
            If Not comboBox Is Nothing Then
                SetComboBoxTable(True, table, comboBox)
            End If
        Next
    End Sub

    Private Sub SetLineButtonComboBox(ByVal table As DataTable)
        Dim comboBox As ComboBox = Nothing
        For index As Integer = 1 To LINE_COUNT
            ' Find returns an array, and taking element 0 needs a control with that name to exist
            ' for every line number.
            comboBox = DirectCast(Me.Controls.Find("LineFuncComboBox" & index, True)(0), ComboBox)
            If Not comboBox Is Nothing Then
                SetComboBoxTable(True, table, comboBox)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Maps a stored value onto a list index: "6" to "10" become "4", "5" becomes "6", and anything
    ''' else comes back unchanged, e.g. "8" returns "4". The String is compared with Integer cases
    ''' through implicit conversion, and the result is returned as Object.
    ''' </summary>
    Private Function CheckLineButtonValue(ByVal value As String)
        Select Case value
            Case 6, 7, 8, 9, 10
                value = 4
            Case 5
                value = 6
        End Select
        Return value
    End Function

    ''' <summary>
    ''' Maps one value the other way: "6" becomes "5" and the rest pass through. So index 6 stored
    ''' through here comes back as 6 after CheckLineButtonValue ("5" to "6"), and 4 stays 4.
    ''' </summary>
    Private Function SetLineButtonValue(ByVal value As String)
        Select Case value
            Case 6
                value = 5
        End Select
        Return value
    End Function

    Private Sub LineFuncComboBox_SelectedIndexChanged(sender As Object, e As EventArgs)
        Dim prefix As String = String.Empty
        Dim phoneNumber As String = String.Empty
        Dim message As String = String.Empty
        Dim lineFuncComboBox As ComboBox = DirectCast(sender, ComboBox)
        Dim comboBox As ComboBox = Nothing
        Dim textBox As TextBox = Nothing
        Dim nameTextBox As TextBox = Nothing
        Dim line As Integer = 0
        ' Finds which line the sender belongs to by comparing names for suffixes 1 to LINE_COUNT;
        ' line ends as the matching suffix. If nothing matches, textBox stays Nothing and the
        ' method does nothing more.
        While Not line >= LINE_COUNT And textBox Is Nothing
            line = line + 1
            comboBox = DirectCast(Me.Controls.Find("LineFuncComboBox" & line, True)(0), ComboBox)
            If comboBox.Name = lineFuncComboBox.Name Then
                textBox = DirectCast(Me.Controls.Find("LineTextBox" & line, True)(0), TextBox)
                nameTextBox = DirectCast(Me.Controls.Find("LineNameTextBox" & line, True)(0), TextBox)
                Exit While
            End If
        End While

        If Not textBox Is Nothing And Not SavedLineFuncIndex(line - 1) = lineFuncComboBox.SelectedIndex Then
            SavedLineFuncIndex(line - 1) = lineFuncComboBox.SelectedIndex

            ' Indexes 1 to 3 set only a number, 5 sets only a name, and 6 to 10 set a name and a
            ' fixed number. Index 0, 4 and any other index set neither and change only the saved
            ' index.
            Select Case lineFuncComboBox.SelectedIndex
                Case 1
                    ' E.g. with own number 201, the line's number box gets "*2191201".
                    phoneNumber = VoiceMailStart & PhoneNumberTextBox.Text
                Case 2
                    phoneNumber = VoiceMailEnd
                Case 3
                    phoneNumber = PhoneNumberTextBox.Text
                Case 5
                    prefix = My.Resources.ID_LINE_FUNC_10
                Case 6
                    prefix = My.Resources.ID_LINE_FUNC_5
                    phoneNumber = "989901001"
                Case 7
                    prefix = My.Resources.ID_LINE_FUNC_6
                    phoneNumber = "989901002"
                Case 8
                    prefix = My.Resources.ID_LINE_FUNC_7
                    phoneNumber = "989901003"
                Case 9
                    prefix = My.Resources.ID_LINE_FUNC_8
                    phoneNumber = "989901004"
                Case 10
                    prefix = My.Resources.ID_LINE_FUNC_9
                    phoneNumber = "989901005"
            End Select

            If Not String.IsNullOrEmpty(prefix) Then
                Dim result As DialogResult = Windows.Forms.DialogResult.Yes
                ' Asks only when the number box already holds text that differs from the prefix;
                ' an empty box is filled without a question. The message asks whether line N
                ' should change to the new value.
                If Not String.IsNullOrEmpty(textBox.Text) And Not prefix.CompareTo(textBox.Text) = 0 Then
                    message = "[ライン番号" & line & "]を[" & prefix & "]に変更しますか。"
                    result = MessageBox.Show(message, Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
                End If

                If result = Windows.Forms.DialogResult.Yes Then
                    If Not String.IsNullOrEmpty(phoneNumber) Then
                        textBox.Text = phoneNumber
                    Else
                        ' Index 5 has no number, so the number box is emptied.
                        textBox.Text = ""
                    End If

                    nameTextBox.Text = prefix
                    ' Tag keeps the last accepted index, which the No branch goes back to.
                    lineFuncComboBox.Tag = lineFuncComboBox.SelectedIndex
                ElseIf result = Windows.Forms.DialogResult.No Then
                    ' The handler is detached while the old index is put back, so setting
                    ' SelectedIndex does not re-enter this method and ask again. The saved index
                    ' is brought in line before the handler is reattached.
                    RemoveHandler lineFuncComboBox.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
                    lineFuncComboBox.SelectedIndex = lineFuncComboBox.Tag
                    SavedLineFuncIndex(line - 1) = lineFuncComboBox.SelectedIndex
                    AddHandler lineFuncComboBox.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
                End If
            Else
                If Not String.IsNullOrEmpty(phoneNumber) Then
                    Dim result As DialogResult = Windows.Forms.DialogResult.Yes
                    ' Same prompt rule for number-only functions: an empty box, or one already
                    ' holding the same number, is set without asking.
                    If Not String.IsNullOrEmpty(textBox.Text) And Not phoneNumber.CompareTo(textBox.Text) = 0 Then
                        message = "[ライン番号" & line & "]を[" & phoneNumber & "]に変更しますか。"
                        result = MessageBox.Show(message, Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
                    End If

                    If result = Windows.Forms.DialogResult.Yes Then
                        textBox.Text = phoneNumber
                        lineFuncComboBox.Tag = lineFuncComboBox.SelectedIndex
                    ElseIf result = Windows.Forms.DialogResult.No Then
                        RemoveHandler lineFuncComboBox.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
                        lineFuncComboBox.SelectedIndex = lineFuncComboBox.Tag
                        SavedLineFuncIndex(line - 1) = lineFuncComboBox.SelectedIndex
                        AddHandler lineFuncComboBox.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub PopUpOnRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles PopUpOnRadioButton.CheckedChanged
        ' Turning popup on locks out the CTI and cloud settings and forces CTI off, which through
        ' CTIOffRadioButton_CheckedChanged also disables the URL box.
        PopUpSettingsGroupBox.Enabled = True
        CTIGroupBox.Enabled = False
        CTIOffRadioButton.Checked = True
        CloudGroupBox.Enabled = False
    End Sub

    Private Sub PopUpOffRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles PopUpOffRadioButton.CheckedChanged
        ' Turning popup off re-enables CTI and cloud but leaves the CTI choice as it was.
        PopUpSettingsGroupBox.Enabled = False
        CTIGroupBox.Enabled = True
        CloudGroupBox.Enabled = True
    End Sub

    Private Sub CTIOnRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles CTIOnRadioButton.CheckedChanged
        ' The URL box is editable only with CTI on; CTIOffRadioButton_CheckedChanged disables it
        ' again.
        URLTextBox.Enabled = True
    End Sub

    Private Sub CTIOffRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles CTIOffRadioButton.CheckedChanged
        URLTextBox.Enabled = False
    End Sub

    ''' <summary>
    ''' Checks the fields, writes the settings file and, if the user wants, tells the phone to
    ''' restart. A failed check or write keeps the form open.
    ''' </summary>
    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        ' Nothing is read or saved until all checks pass. A failed check has already shown its
        ' message and moved focus to the field.
        If Not CheckValues() Then
            Exit Sub
        End If

        GetValues()
        If Not SaveConfig() Then
            MessageBox.Show(My.Resources.ID_FAILSAVE_SETTING, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' The restart message is sent only on Yes. Closing afterwards raises Settings_FormClosed,
        ' so WM_SETUPEND follows in both cases.
        If MessageBox.Show(My.Resources.ID_RESTART_MSG, Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            SendMsg(WINNAME_GUI, WM_RESTART, 0, 0)
        End If
        Me.Close()
    End Sub

    Private Sub ExitButton_Click(sender As Object, e As EventArgs) Handles ExitButton.Click
        ' Closes without checking or saving; Settings_FormClosed still sends WM_SETUPEND.
        Me.Close()
    End Sub

    Private Sub Settings_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Runs on every way the form closes, OK, Exit or the window frame, so the GUI window is
        ' told each time that setup has ended.
        SendMsg(WINNAME_GUI, WM_SETUPEND, 0, 0)
    End Sub

    ''' <summary>
    ''' Checks each field that a message names, tab by tab, and stops at the first failure.
    ''' </summary>
    Private Function CheckValues() As Boolean
        ' AndAlso stops each chain at the first false check, so only one message appears and the
        ' MatchNumeric check runs before InRange. Caller ring must be filled, numeric and from 1
        ' to 99; off time must be numeric and from 1 to 99.
        If Not (CheckField(CallerRingTextBox.Text <> "", My.Resources.ID_OUTWAITTIME_1, CallerRingTextBox) AndAlso
                CheckField(Regex.IsMatch(CallerRingTextBox.Text, MatchNumeric), My.Resources.ID_OUTWAITTIME_2, CallerRingTextBox) AndAlso
                CheckField(InRange(CallerRingTextBox.Text, 1, 99), My.Resources.ID_OUTWAITTIME_3, CallerRingTextBox) AndAlso
                CheckField(Regex.IsMatch(OffTimeTextBox.Text, MatchNumeric), My.Resources.ID_OFFTIME_1, OffTimeTextBox) AndAlso
                CheckField(InRange(OffTimeTextBox.Text, 1, 99), My.Resources.ID_OFFTIME_2, OffTimeTextBox)) Then
            Return False
        End If

        For line As Integer = 1 To LINE_COUNT
            Dim textBox As TextBox = DirectCast(Me.Controls.Find("LineTextBox" & line, True)(0), TextBox)
            ' An empty line number is allowed, but a filled one must match MatchNumericAsterisk.
            ' The message puts the line number between two resource strings.
            If textBox.Text <> "" AndAlso Not CheckField(Regex.IsMatch(textBox.Text, MatchNumericAsterisk), My.Resources.ID_LINENUM_1 & line & My.Resources.ID_LINENUM_2, textBox) Then
                Return False
            End If
        Next

        ' Tenant code may be empty; the server IP is checked only in manual IP mode and the domain
        ' only in manual domain mode. Both RTP ports must lie from 1 to 65535 with the first below
        ' the second; the CLng comparison is reached only after both passed, so it cannot fail on
        ' bad text. Popup address, port and keepalive are checked only when popup is on.
        Return (TennantCodeTextBox.Text = "" OrElse CheckField(Regex.IsMatch(TennantCodeTextBox.Text, MatchAlphanumeric), My.Resources.ID_TENNANTCODE, TennantCodeTextBox)) AndAlso
            CheckField(UserNameTextBox.Text.Trim() <> "", My.Resources.ID_USERNAME, UserNameTextBox) AndAlso
            CheckField(Regex.IsMatch(PhoneNumberTextBox.Text, MatchNumeric), My.Resources.ID_PHONENUMBER, PhoneNumberTextBox) AndAlso
            CheckField(Regex.IsMatch(AuthIDTextBox.Text, MatchAlphanumeric), My.Resources.ID_AUTHID, AuthIDTextBox) AndAlso
            CheckField(Regex.IsMatch(PasswordTextBox.Text, MatchAlphanumeric), My.Resources.ID_PASSWORD, PasswordTextBox) AndAlso
            CheckField(Regex.IsMatch(RegisterExpiresTextBox.Text, MatchNumeric), My.Resources.ID_REGISTEREXPIRES_1, RegisterExpiresTextBox) AndAlso
            CheckField(InRange(RegisterExpiresTextBox.Text, 60, 3600), My.Resources.ID_REGISTEREXPIRES_2, RegisterExpiresTextBox) AndAlso
            CheckField(Regex.IsMatch(ParkedCallsTextBox.Text, MatchNumericAsterisk), My.Resources.ID_PARKCALLNUM, ParkedCallsTextBox) AndAlso
            CheckField(Regex.IsMatch(VoiceMailTextBox.Text, MatchNumericAsterisk), My.Resources.ID_VOICEMAILNUM, VoiceMailTextBox) AndAlso
            CheckField(Not IPAddressManualRadioButton.Checked OrElse Regex.IsMatch(ServerIpAddrBox.Text, MatchIPv4), My.Resources.ID_SERVERIPADD, ServerIpAddrBox) AndAlso
            CheckField(Not DomainManualRadioButton.Checked OrElse DomainBox.Text.Trim() <> "", My.Resources.ID_SERVERDOMAIN, DomainBox) AndAlso
            CheckField(Regex.IsMatch(ServerPortTextBox.Text, MatchNumeric), My.Resources.ID_SERVERSIP_1, ServerPortTextBox) AndAlso
            CheckField(InRange(ServerPortTextBox.Text, 1, 65535), My.Resources.ID_SERVERSIP_2, ServerPortTextBox) AndAlso
            CheckField(Regex.IsMatch(ClientPortTextBox.Text, MatchNumeric), My.Resources.ID_CLIENTSIP_1, ClientPortTextBox) AndAlso
            CheckField(InRange(ClientPortTextBox.Text, 1, 65535), My.Resources.ID_CLIENTSIP_2, ClientPortTextBox) AndAlso
            CheckField(Regex.IsMatch(RTPPortTextBox1.Text, MatchNumeric), My.Resources.ID_CLIENTRTP_1, RTPPortTextBox1) AndAlso
            CheckField(Regex.IsMatch(RTPPortTextBox2.Text, MatchNumeric), My.Resources.ID_CLIENTRTP_2, RTPPortTextBox2) AndAlso
            CheckField(InRange(RTPPortTextBox1.Text, 1, 65535) AndAlso InRange(RTPPortTextBox2.Text, 1, 65535), My.Resources.ID_CLIENTRTP_3, RTPPortTextBox1) AndAlso
            CheckField(CLng(RTPPortTextBox1.Text) < CLng(RTPPortTextBox2.Text), My.Resources.ID_CLIENTRTP_4, RTPPortTextBox1) AndAlso
            (Not PopUpOnRadioButton.Checked OrElse
                (CheckField(PopUpIpAddrBox.Text <> "", My.Resources.ID_POPUPADD_1, PopUpIpAddrBox) AndAlso
                 CheckField(Regex.IsMatch(PopUpIpAddrBox.Text, MatchIPv4), My.Resources.ID_POPUPADD_2, PopUpIpAddrBox) AndAlso
                 CheckField(Regex.IsMatch(PopUpPortTextBox.Text, MatchNumeric), My.Resources.ID_POPUPADD_3, PopUpPortTextBox) AndAlso
                 CheckField(InRange(PopUpPortTextBox.Text, 1, 65535), My.Resources.ID_POPUPADD_4, PopUpPortTextBox) AndAlso
                 CheckField(PopUpKeepaliveTextBox.Text <> "", My.Resources.ID_KEEPALIVE_1, PopUpKeepaliveTextBox) AndAlso
                 CheckField(Regex.IsMatch(PopUpKeepaliveTextBox.Text, MatchNumeric), My.Resources.ID_KEEPALIVE_2, PopUpKeepaliveTextBox) AndAlso
                 CheckField(InRange(PopUpKeepaliveTextBox.Text, 1, 3600), My.Resources.ID_KEEPALIVE_3, PopUpKeepaliveTextBox)))
    End Function

    ''' <summary>
    ''' On a failed check shows the message, selects the tab that holds the field and focuses it.
    ''' </summary>
    Private Function CheckField(ByVal ok As Boolean, ByVal message As String, ByVal field As Control) As Boolean
        If Not ok Then
            MessageBox.Show(message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' The field must lie inside a TabPage, and the loop climbs parents until it reaches
            ' one. That page is selected so the focused field is visible.
            Dim page As Control = field.Parent
            While Not TypeOf page Is TabPage
                page = page.Parent
            End While
            SettingsTabControl.SelectedTab = page
            field.Focus()
        End If
        Return ok
    End Function

    ''' <summary>
    ''' True for a text of digits whose value lies from min to max.
    ''' </summary>
    Private Function InRange(ByVal text As String, ByVal min As Long, ByVal max As Long) As Boolean
        Dim value As Long
        ' TryParse rejects text that is not a number or does not fit a Long, without throwing.
        ' E.g. "65536" with 1 to 65535 gives False, and "0" with 1 to 99 gives False.
        Return Long.TryParse(text, value) AndAlso min <= value AndAlso value <= max
    End Function

    Private Sub ServerGroup_Enter(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label18_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub PopUpLabel3_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label16_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub LineButtonPanel_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label52_Click(sender As Object, e As EventArgs)

    End Sub
End Class

Module Util
    Public Const CONFIG_FILE As String = "GarreNia.xml"
    ''' <summary>
    ''' Culture names for the supported interface languages.
    ''' </summary>
    Public Const LANGUAGE_JP As String = "ja-JP"
    Public Const LANGUAGE_EN As String = "en-US"
    Public Const LANGUAGE_KO As String = "ko-KR"
    Public Const LANGUAGE_TW As String = "zh-TW"

    ''' <summary>
    ''' The single EnvConfig for the program; StoreAccount and ShowAccount read and write its
    ''' ConfigVoIP, ConfigSip and ConfigSub parts.
    ''' </summary>
    Public Env As New EnvConfig

    Public Function CheckDefParam(ByVal checkValue As String, ByVal defValue As String) As String
        ' Whitespace-only input counts as empty and gets defValue; otherwise the trimmed text is
        ' returned, e.g. "  5060 " gives "5060". checkValue must not be Nothing, since Trim is
        ' called on it.
        Dim value As String = checkValue.Trim()

        Return IIf(value.Length = 0, defValue, value)
    End Function

    Public Function IPToLong(ByVal ipAddress As String) As Integer
        Try
            Dim Ip As System.Net.IPAddress = System.Net.IPAddress.Parse(ipAddress)
            Dim num As Long = (CLng(Ip.GetAddressBytes(0)) << 24) Or (CInt(Ip.GetAddressBytes(1)) << 16) Or (CInt(Ip.GetAddressBytes(2)) << 8) Or (Ip.GetAddressBytes(3))

            If num > Integer.MaxValue Then
                Return CInt(num - 4294967296)
            Else
                Return CInt(num)
            End If

        Catch ex As Exception
            ' Text that fails to parse returns 0, the same number as 0.0.0.0.
            Return 0
        End Try

    End Function

    Public Function LongToIP(ByVal ipAddress As Long) As String
        Try
            Dim num As Long

            ' Undoes IPToLong's shift: −1062731510 + 4294967296 = 3232235786.
            If ipAddress < 0 Then
                num = (4294967296 + ipAddress)
            Else
                num = ipAddress
            End If

            Dim Ip As New System.Net.IPAddress(num)
            Dim bytes() As Byte = Ip.GetAddressBytes()
            Array.Reverse(bytes)

            Dim Addr As Long = BitConverter.ToUInt32(bytes, 0)
            Return New System.Net.IPAddress(Addr).ToString()
        Catch ex As Exception
            ' Any failure returns an empty string.
            Return ""
        End Try
    End Function

End Module

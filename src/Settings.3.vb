Partial Public Class Settings
    Inherits Form

#Region " Set Values "
    '...................................................................................................
    ' Name : SetValues
    ' Type : Sub
    '...................................................................................................
    Private Sub SetValues()

        ' Fills every control from Util.Env.ConfigVoIP and Util.Env.ConfigSip. The
        ' SelectedIndexChanged handlers for the account, the three ringtone combos and the sixty
        ' line-function combos are detached first, because each SelectedValue or SelectedIndex
        ' assignment below raises that event. Finally attaches them again, even after an
        ' exception. Events of other controls are not touched here.
        Try
            ' RemoveHandler on a handler that is not attached does nothing and raises no error, so
            ' the first call behaves the same as later ones. Each call removes one subscription
            ' and Finally adds one back. Repeated calls therefore leave one subscription per
            ' combo, as long as at most one existed before.
            RemoveHandler AccountComboBox.SelectedIndexChanged, AddressOf AccountComboBox_SelectedIndexChanged
            RemoveHandler RingtoneUsbComboBox.SelectedIndexChanged, AddressOf RingtoneUsbComboBox_SelectedIndexChanged
            ' InternalRingtoneComboBox and ExternalRingtoneComboBox each have their own handler
            ' method, unlike the line-function combos. Each RemoveHandler must therefore name that
            ' exact method. Naming a different method would remove nothing and raise no error, so
            ' the mistake would go unnoticed and the handler would fire during loading.
            RemoveHandler InternalRingtoneComboBox.SelectedIndexChanged, AddressOf InternalRingtoneComboBox_SelectedIndexChanged
            RemoveHandler ExternalRingtoneComboBox.SelectedIndexChanged, AddressOf ExternalRingtoneComboBox_SelectedIndexChanged
            ' One method serves all sixty line-function combos. Removing it from LineFuncComboBox1
            ' leaves the subscriptions on the other fifty-nine in place. That is why every combo
            ' has its own RemoveHandler line and why this list must match the AddHandler list in
            ' Finally one to one.
            RemoveHandler LineFuncComboBox1.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox2.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox3.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox4.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox5.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox6.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox7.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox8.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox9.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox10.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox11.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox12.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox13.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox14.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox15.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox16.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox17.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox18.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox19.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox20.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox21.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox22.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox23.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox24.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox25.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox26.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox27.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox28.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox29.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox30.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox31.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox32.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox33.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox34.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox35.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox36.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox37.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox38.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox39.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox40.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox41.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox42.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox43.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox44.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox45.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox46.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox47.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox48.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox49.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox50.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox51.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox52.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox53.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox54.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox55.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox56.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox57.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox58.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            RemoveHandler LineFuncComboBox59.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            ' LineFuncComboBox60 is the last of the sixty. A new line-function combo needs the
            ' same number in this block, in the SelectedValue, Tag and SavedLineFuncIndex blocks
            ' below, in the AddHandler block in Finally, and in the linefunc block of GetValues.
            ' SavedLineFuncIndex must also have room for its zero-based slot.
            RemoveHandler LineFuncComboBox60.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged

            'Common
            If Util.Env.ConfigVoIP.callpriority = "1" Then
                ' The VB string "=" treats Nothing as an empty string. A missing value in this
                ' check and the flag checks below never throws and takes the Else branch.
                CallerRingInRadioButton.Checked = True
            Else
                ' Only one button of each pair is set. When both buttons share a container and
                ' AutoCheck is on, WinForms clears the other button, so each pair ends with one
                ' button checked. Every two-way If/Else in this method follows this pattern.
                CallerRingOutRadioButton.Checked = True
            End If

            ' The stored text is shown as is, with no range or number check here.
            CallerRingTextBox.Text = Util.Env.ConfigVoIP.callwaittime

            ' Each flag is tested only for "1", and GetValues writes back "1" or "0" from the
            ' button checked here. Stored values are therefore normalised by a load and save.
            ' Example: a stored btpriority of "yes" takes the Else branch, checks
            ' TerminationOffRadioButton, and GetValues then writes "0".
            If Util.Env.ConfigVoIP.btpriority = "1" Then
                TerminationOnRadioButton.Checked = True
            Else
                TerminationOffRadioButton.Checked = True
            End If

            ' OffTimeTextBox receives btwaittime as raw text, like CallerRingTextBox. GetValues
            ' copies the box's text back unchanged, so whatever is typed, digits or not, is what
            ' gets stored in btwaittime.
            OffTimeTextBox.Text = Util.Env.ConfigVoIP.btwaittime

            ' A stored "1" checks the Off button here, so this flag and the button names run in
            ' opposite directions. Keep that pairing when changing either side.
            If Util.Env.ConfigVoIP.callindisp = "1" Then
                ShowWindowOffRadioButton.Checked = True
            Else
                ShowWindowOnRadioButton.Checked = True
            End If

            ' This flag comes from ConfigSip, unlike the ConfigVoIP flags around it.
            If Util.Env.ConfigSip.autoupdate = "1" Then
                ' GetValues tests AutoUpdateOnRadioButton when it writes autoupdate back into
                ' ConfigSip, so this pair round-trips. A stored "1" checks it here, and a checked
                ' On button writes "1" there. Any other stored value comes back as "0".
                AutoUpdateOnRadioButton.Checked = True
            Else
                AutoUpdateOffRadioButton.Checked = True
            End If

            ' Each SelectedValue below must equal an item's value exactly. An unmatched value
            ' leaves that combo with no selection. Only the two sound devices get a further
            ' fallback.
            SkinComboBox.SelectedValue = Util.Env.ConfigVoIP.clitheme
            ' DebugModeComboBox and LanguageComboBox have no fallback. A stored value outside
            ' their lists leaves them blank. GetValues then keeps the stored loglevel or language
            ' through SelectedOr instead of writing a new one, so an unknown value such as
            ' loglevel "9" survives a load and save unchanged.
            DebugModeComboBox.SelectedValue = Util.Env.ConfigVoIP.loglevel
            LanguageComboBox.SelectedValue = Util.Env.ConfigVoIP.language
            ' Output and input must be assigned before the SelectedIndex tests below, because
            ' those tests read the outcome of these two assignments. Moved later, the tests would
            ' see whatever selection the combos held from an earlier call, and the prefix search
            ' and "default" fallback could be skipped or run wrongly.
            OutputComboBox.SelectedValue = Util.Env.ConfigVoIP.sounddevice_out
            InputComboBox.SelectedValue = Util.Env.ConfigVoIP.sounddevice_in

            ' A data-bound combo box whose SelectedValue matches no item is left at index -1. The
            ' prefix search below uses that as its signal.
            If InputComboBox.SelectedIndex = -1 Then

                ' Select() with no filter expression returns every row of MicTable. For an empty
                ' table the array has length zero, so GetUpperBound(0) is -1 and the For loop runs
                ' no passes.
                Dim micrec() As DataRow = MicTable.Select()
                ' These locals are declared once, outside the loop. IdxLen is reset from the saved
                ' name's length at the top of every pass, so the shorter length taken for one row
                ' never carries into the next row's comparison.
                Dim IdxLen As Integer
                Dim TValue As String
                Dim TDevName As String

                ' This runs only when the saved input name matched no item exactly, and compares
                ' prefixes instead. Row position i is used directly as the combo index, so the
                ' combo must list MicTable's rows in the order Select() returns them. The loop
                ' does not stop at a match, so the last matching row wins. An empty table skips
                ' the loop.
                For i As Integer = 0 To micrec.GetUpperBound(0)
                    ' If sounddevice_in is Nothing, Length throws here. The Catch then ends the
                    ' load.
                    IdxLen = Util.Env.ConfigVoIP.sounddevice_in.Length
                    ' ToString on a DBNull item returns an empty string. A row whose VALUE is null
                    ' therefore reaches the zero-length test below with length 0 and is skipped
                    ' instead of throwing. A table without a VALUE column makes Item throw, which
                    ' ends the load in the Catch.
                    TValue = micrec(i).Item("VALUE").ToString
                    ' IdxLen becomes the shorter of the two lengths, so neither Substring call
                    ' below can run past the end of its string. Example: a saved name of 12
                    ' characters against a row value of 8 gives IdxLen 8, and against a row value
                    ' of 30 it stays 12.
                    If (TValue.Length < IdxLen) Then
                        IdxLen = TValue.Length
                    End If

                    ' A zero length on either side, from an empty saved name or an empty row
                    ' value, skips the row. Without this check Substring would be asked for a
                    ' length of -1 and throw.
                    If (IdxLen <> 0) Then
                        ' Both sides are cut to one character less than the shorter string, then
                        ' compared. Example: a saved "Microphone (USB Audio)" (22 chars) against a
                        ' row value "Microphone (USB Audio Device)" (29 chars) gives IdxLen 22.
                        ' Both first 21 characters read "Microphone (USB Audio", so the row
                        ' matches. If either string is one character long, both are cut to empty
                        ' strings, which compare equal, so such a row always matches.
                        TDevName = Util.Env.ConfigVoIP.sounddevice_in.Substring(0, (IdxLen - 1))
                        ' TValue is reused and now holds only the cut prefix. This is harmless
                        ' because the next pass reloads it from the next row before any use.
                        TValue = TValue.Substring(0, (IdxLen - 1))
                        ' StrComp without a compare argument follows the file's Option Compare
                        ' setting, so that setting decides whether case matters.
                        If StrComp(TDevName, TValue) = 0 Then
                            ' A later matching row overwrites this index. Once any row matches,
                            ' SelectedIndex is no longer -1, which keeps the "default" fallback
                            ' further down from replacing the prefix match. A row position beyond
                            ' the combo's item count makes this assignment throw, ending the load
                            ' in the Catch.
                            InputComboBox.SelectedIndex = i
                        End If
                    End If
                Next
            End If

            ' This test does not depend on the input block, so one device can be resolved by its
            ' exact name, another by prefix, and either may fall through to "default" on its own.
            If OutputComboBox.SelectedIndex = -1 Then
                Dim spkrec() As DataRow = SpeakerTable.Select()
                ' These locals exist only inside this If block. Reusing the names from the input
                ' block is legal and shares no value with it.
                Dim IdxLen As Integer
                Dim TValue As String
                Dim TDevName As String

                ' This is the same prefix fallback, against SpeakerTable for the output device.
                ' The same row-order, last-match, empty and one-character rules apply.
                For i As Integer = 0 To spkrec.GetUpperBound(0)
                    ' If sounddevice_out is Nothing, Length throws here. The Catch then ends the
                    ' load.
                    IdxLen = Util.Env.ConfigVoIP.sounddevice_out.Length
                    ' The row value is read fresh on each pass, as in the input loop. A DBNull
                    ' VALUE becomes an empty string through ToString, and a missing VALUE column
                    ' throws into the Catch.
                    TValue = spkrec(i).Item("VALUE").ToString
                    If (TValue.Length < IdxLen) Then
                        IdxLen = TValue.Length
                    End If

                    ' Example: a saved name "Speakers" (8 characters) against an empty row value
                    ' gives IdxLen 0, so that row is passed over and the loop goes on to the next
                    ' one.
                    If (IdxLen <> 0) Then
                        ' Example: a saved "Speakers" (8 characters) against a row value "Speak"
                        ' (5 characters) gives IdxLen 5. Both sides are cut to 4 characters,
                        ' "Spea" and "Spea", StrComp returns 0, and that row's position is
                        ' selected.
                        TDevName = Util.Env.ConfigVoIP.sounddevice_out.Substring(0, (IdxLen - 1))
                        TValue = TValue.Substring(0, (IdxLen - 1))
                        If StrComp(TDevName, TValue) = 0 Then
                            ' Because the loop goes on after a match, the last matching row is the
                            ' one selected. Example: saved "Speakers X" against rows "Speakers A"
                            ' and "Speakers B" gives IdxLen 10. The first 9 characters, "Speakers
                            ' ", match in both rows, so index 1 ("Speakers B") remains selected.
                            OutputComboBox.SelectedIndex = i
                        End If
                    End If
                Next
            End If

            ' This runs after the prefix search, so "default" is picked only when neither the
            ' exact nor the prefix match found an item. If no item has the value "default", the
            ' index stays at -1.
            If InputComboBox.SelectedIndex = -1 Then
                ' If InputComboBox has no item whose value is "default" either, the combo stays
                ' blank. GetValues then writes the stored sounddevice_in back unchanged through
                ' SelectedOr, so the saved name is kept rather than lost.
                InputComboBox.SelectedValue = "default"
            End If

            If OutputComboBox.SelectedIndex = -1 Then
                ' Whichever item is selected here is what GetValues later saves. Example: a saved
                ' output "Headset X" with no exact or prefix match, and a "default" item present,
                ' is saved back as "default" instead of "Headset X".
                OutputComboBox.SelectedValue = "default"
            End If

            'USB-Extension
            RingtoneUsbComboBox.SelectedValue = Util.Env.ConfigVoIP.lastringtone_usb
            ' An unknown saved USB ringtone falls back to the first item. The combo must hold at
            ' least one item, or this assignment throws.
            If RingtoneUsbComboBox.SelectedIndex = -1 Then
                ' After this fallback the combo always shows an item. GetValues' SelectedOr on it
                ' therefore reads item 0's value, so an unknown saved USB ringtone is replaced on
                ' save rather than kept, unlike the combos that have no fallback.
                RingtoneUsbComboBox.SelectedIndex = 0
            End If
            ' This is captured after the fallback, so it holds a real item index rather than -1.
            SavedRingtoneComboBoxIndex = RingtoneUsbComboBox.SelectedIndex

            ' Matching positions in RingtoneTable go to slot USB_OLD of UsbIndexSelected. If
            ' several rows match, the last one wins. If none match, the slot keeps whatever it held
            ' before this call.
            Dim rintrec() As DataRow = RingtoneTable.Select()
            ' Both comparisons run on every row, independently of each other. The internal and
            ' external slots can therefore land on the same row, and a row matching neither leaves
            ' both slots untouched.
            For i As Integer = 0 To rintrec.GetUpperBound(0)
                ' Item returns an Object, so this comparison with a String is late-bound and
                ' relies on Option Strict Off.
                If rintrec(i).Item("VALUE") = Util.Env.ConfigVoIP.extensioncall Then
                    ' The slot receives a row position, not a value. GetValues turns it back into
                    ' a value through RingtoneTable.Rows(position). The rows that Select() returns
                    ' and the table's Rows collection must list the rows in the same order, or the
                    ' round trip would save a different ringtone than the one loaded.
                    UsbIndexSelected(USB_OLD).Internal = i
                End If
                If rintrec(i).Item("VALUE") = Util.Env.ConfigVoIP.outsidecall Then
                    ' The external choice uses the same table and the same position rule as the
                    ' internal one. Whatever position ends up here is read back as
                    ' RingtoneTable.Rows(position) when GetValues writes outsidecall.
                    UsbIndexSelected(USB_OLD).External = i
                End If
            Next

            ' This is the same search against RingLevelTable, using the _new values, and it fills
            ' slot USB_NEW.
            Dim rinlrec() As DataRow = RingLevelTable.Select()
            ' This loop has the same structure as the RingtoneTable loop. Both loops run every
            ' time, whichever USB option the combo shows, so both slots are ready when the user
            ' switches RingtoneUsbComboBox later.
            For i As Integer = 0 To rinlrec.GetUpperBound(0)
                ' The _new values are matched against RingLevelTable, while the plain values use
                ' RingtoneTable. GetValues reads each slot back from the same table it was filled
                ' from. Moving a slot to another table therefore means changing both methods
                ' together.
                If rinlrec(i).Item("VALUE") = Util.Env.ConfigVoIP.extensioncall_new Then
                    UsbIndexSelected(USB_NEW).Internal = i
                End If
                If rinlrec(i).Item("VALUE") = Util.Env.ConfigVoIP.outsidecall_new Then
                    ' A stored outsidecall_new that matches no RingLevelTable row leaves this slot
                    ' at its earlier value. GetValues then saves the value of that earlier row,
                    ' not the unmatched string.
                    UsbIndexSelected(USB_NEW).External = i
                End If
            Next

            ' RingtoneUsbComboBox.SelectedIndex is at least 0 here because of the fallback above.
            ' It picks the slot: USB_OLD holds RingtoneTable positions and USB_NEW holds
            ' RingLevelTable positions. Only those two slots are filled in this method. The stored
            ' row position becomes the combo index directly, so the internal and external combos
            ' must list that table's rows in Select() order. Their change handlers are detached, so these
            ' assignments run none of their logic.
            InternalRingtoneComboBox.SelectedIndex = UsbIndexSelected(RingtoneUsbComboBox.SelectedIndex).Internal
            ' Only the slot of the option shown is pushed into the two combos. The other slot
            ' stays in UsbIndexSelected, and GetValues writes all four ringtone values from both
            ' slots. A stored position at or beyond a combo's item count throws here and ends the
            ' load in the Catch, after which Finally still reattaches the handlers.
            ExternalRingtoneComboBox.SelectedIndex = UsbIndexSelected(RingtoneUsbComboBox.SelectedIndex).External

            If Util.Env.ConfigVoIP.defaultdev_ringing = "1" Then
                ' UsePCOnRadioButton is the button GetValues tests for defaultdev_ringing, so "1"
                ' round-trips and any other stored value is saved back as "0".
                UsePCOnRadioButton.Checked = True
            Else
                UsePCOffRadioButton.Checked = True
            End If
            If Util.Env.ConfigVoIP.usb_ringing = "1" Then
                ' defaultdev_ringing and usb_ringing are separate flags, each with its own button
                ' pair. Both can be on or both off, because nothing in this method makes them
                ' exclusive.
                UseUSBPhoneOnRadioButton.Checked = True
            Else
                UseUSBPhoneOffRadioButton.Checked = True
            End If

            'Account
            AccountComboBox.SelectedIndex = 0
            ' This saved index is 0 whenever this line runs. The line before it selects index 0,
            ' and on an empty AccountComboBox that assignment throws first. Its handler is
            ' detached, so selecting index 0 runs none of the account-switching logic.
            SavedAccountComboBoxIndex = AccountComboBox.SelectedIndex
            ' tennantcode and username come from ConfigVoIP, while the account fields that follow
            ' come from ConfigSip. A maintainer moving a field between the two objects must check
            ' each line separately.
            TennantCodeTextBox.Text = Util.Env.ConfigVoIP.tennantcode

            ' These account fields, together with tennantcode and the connection settings below up
            ' to ServerPortTextBox, are filled here, but no line of GetValues assigns them
            ' directly. The only account step there is StoreAccount with AccountComboBox's index.
            UserNameTextBox.Text = Util.Env.ConfigVoIP.username
            PhoneNumberTextBox.Text = Util.Env.ConfigSip.phonenumber
            AuthIDTextBox.Text = Util.Env.ConfigSip.authID
            PasswordTextBox.Text = Util.Env.ConfigSip.password
            RegisterExpiresTextBox.Text = Util.Env.ConfigSip.regexpire
            ParkedCallsTextBox.Text = Util.Env.ConfigSip.parknumber
            VoiceMailTextBox.Text = Util.Env.ConfigSip.voicemailnumber

            ' Only "1" and "2" select the manual modes. Any other value, empty included, selects
            ' the pop-up IP option.
            If Util.Env.ConfigSip.connection_isdefault = "1" Then
                IPAddressManualRadioButton.Checked = True
            ElseIf Util.Env.ConfigSip.connection_isdefault = "2" Then
                ' The second test runs only when the first fails, so each stored value selects
                ' exactly one of the three connection buttons. GetValues assigns no value to
                ' connection_isdefault, so this choice is not written back by that method.
                DomainManualRadioButton.Checked = True
            Else
                IPAddressPopupRadioButton.Checked = True
            End If

            ' DomainBox and the server address box are both filled whichever connection mode is
            ' selected. Switching the mode in the form later shows values that were already
            ' loaded, not empty boxes.
            DomainBox.Text = Util.Env.ConfigSip.connection_domain
            ' Val reads an empty or non-numeric stored address as 0, as IPToLong writes an address
            ' it can't parse, so the box shows 0.0.0.0 and the load goes on.
            ServerIpAddrBox.Text = Util.LongToIP(Val(Util.Env.ConfigSip.connection_ipaddr))
            ' The server port is copied as raw text. No range or number check is made here, so a
            ' non-numeric stored port is shown as it is.
            ServerPortTextBox.Text = Util.Env.ConfigSip.sipproxyport

            ' The client port and RTP range are copied as text. GetValues writes them back the
            ' same way, so neither direction checks that they are numbers or that the minimum is
            ' below the maximum. Example: min "20000" and max "10000" are stored just as entered.
            ClientPortTextBox.Text = Util.Env.ConfigSip.siplocalport
            RTPPortTextBox1.Text = Util.Env.ConfigSip.rtpportmin
            ' RTPPortTextBox2 holds the upper end of the range. It pairs with rtpportmax both here
            ' and in GetValues.
            RTPPortTextBox2.Text = Util.Env.ConfigSip.rtpportmax

            ' Pop-up on disables the CTI and Cloud groups and pop-up off enables them. After this
            ' method, those groups are editable only while the pop-up option is off.
            If Util.Env.ConfigSip.popup_enable = "1" Then
                PopUpOnRadioButton.Checked = True

                ' Disabling a GroupBox makes all its child controls unusable, whatever their own
                ' Enabled value. A child enabled later in this method, such as a box inside
                ' CTIGroupBox, therefore stays inert while its group is off.
                CTIGroupBox.Enabled = False
                CloudGroupBox.Enabled = False
            Else
                PopUpOffRadioButton.Checked = True

                ' Pop-up off enables both groups. Within them, the CTI flag below still decides
                ' separately whether URLTextBox accepts input.
                CTIGroupBox.Enabled = True
                CloudGroupBox.Enabled = True
            End If

            If Util.Env.ConfigSip.cti_enable = "1" Then
                CTIOnRadioButton.Checked = True

                ' The URL box is enabled only when CTI is on. Its text is filled further down
                ' either way, so a disabled box still shows the stored URL.
                URLTextBox.Enabled = True
            Else
                CTIOffRadioButton.Checked = True

                URLTextBox.Enabled = False
            End If

            If Util.Env.ConfigSip.cti_connected = "1" Then
                ' CTI_ConRadioButton is the button GetValues tests for cti_connected, so "1"
                ' round-trips and any other value is saved back as "0".
                CTI_ConRadioButton.Checked = True
            Else
                CTI_IncomRadioButton.Checked = True
            End If

            If Util.Env.ConfigSip.popup_nat = "1" Then
                ' The check box state follows the flag directly. GetValues reverses it with the
                ' same "1" test, so any stored value other than "1" is written back as "0" after a
                ' save.
                PopUpNatCheckBox.Checked = True
            Else
                PopUpNatCheckBox.Checked = False
            End If

            ' The URL text is set after the Enabled state has been decided, and whatever CTI is
            ' set to. GetValues saves the box's text either way.
            URLTextBox.Text = Util.Env.ConfigSip.cti_url

            ' The cloud user, password and customer fields are copied as raw text. GetValues
            ' writes each back unchanged, so these three round-trip exactly.
            CloudUserIdTextBox.Text = Util.Env.ConfigSip.cloud_id
            CloudPasswordTextBox.Text = Util.Env.ConfigSip.cloud_pw
            CustomerIdTextBox.Text = Util.Env.ConfigSip.cloud_customer

            ' Val reads an empty or non-numeric address as 0, the same way as the server address.
            PopUpIpAddrBox.Text = Util.LongToIP(Val(Util.Env.ConfigSip.popup_ipaddr))
            ' The pop-up port and keepalive are raw text with no numeric check, both here and in
            ' GetValues.
            PopUpPortTextBox.Text = Util.Env.ConfigSip.popup_port
            PopUpKeepaliveTextBox.Text = Util.Env.ConfigSip.popup_keepalive

            'LineRings1
            LineTextBox1.Text = Util.Env.ConfigVoIP.outsidenumber1
            ' Field outsidenumberN goes to LineTextBoxN with the same N for all sixty lines, and
            ' GetValues copies them back in the same pairing. Renumbering either side must be
            ' mirrored on the other, or numbers would move between lines on save.
            LineTextBox2.Text = Util.Env.ConfigVoIP.outsidenumber2
            LineTextBox3.Text = Util.Env.ConfigVoIP.outsidenumber3
            LineTextBox4.Text = Util.Env.ConfigVoIP.outsidenumber4
            LineTextBox5.Text = Util.Env.ConfigVoIP.outsidenumber5
            LineTextBox6.Text = Util.Env.ConfigVoIP.outsidenumber6
            LineTextBox7.Text = Util.Env.ConfigVoIP.outsidenumber7
            LineTextBox8.Text = Util.Env.ConfigVoIP.outsidenumber8
            LineTextBox9.Text = Util.Env.ConfigVoIP.outsidenumber9
            LineTextBox10.Text = Util.Env.ConfigVoIP.outsidenumber10
            LineTextBox11.Text = Util.Env.ConfigVoIP.outsidenumber11
            LineTextBox12.Text = Util.Env.ConfigVoIP.outsidenumber12
            LineTextBox13.Text = Util.Env.ConfigVoIP.outsidenumber13
            LineTextBox14.Text = Util.Env.ConfigVoIP.outsidenumber14
            LineTextBox15.Text = Util.Env.ConfigVoIP.outsidenumber15
            LineTextBox16.Text = Util.Env.ConfigVoIP.outsidenumber16
            LineTextBox17.Text = Util.Env.ConfigVoIP.outsidenumber17
            LineTextBox18.Text = Util.Env.ConfigVoIP.outsidenumber18
            LineTextBox19.Text = Util.Env.ConfigVoIP.outsidenumber19
            LineTextBox20.Text = Util.Env.ConfigVoIP.outsidenumber20
            LineTextBox21.Text = Util.Env.ConfigVoIP.outsidenumber21
            LineTextBox22.Text = Util.Env.ConfigVoIP.outsidenumber22
            LineTextBox23.Text = Util.Env.ConfigVoIP.outsidenumber23
            LineTextBox24.Text = Util.Env.ConfigVoIP.outsidenumber24
            LineTextBox25.Text = Util.Env.ConfigVoIP.outsidenumber25
            LineTextBox26.Text = Util.Env.ConfigVoIP.outsidenumber26
            LineTextBox27.Text = Util.Env.ConfigVoIP.outsidenumber27
            LineTextBox28.Text = Util.Env.ConfigVoIP.outsidenumber28
            LineTextBox29.Text = Util.Env.ConfigVoIP.outsidenumber29
            LineTextBox30.Text = Util.Env.ConfigVoIP.outsidenumber30
            LineTextBox31.Text = Util.Env.ConfigVoIP.outsidenumber31
            LineTextBox32.Text = Util.Env.ConfigVoIP.outsidenumber32
            LineTextBox33.Text = Util.Env.ConfigVoIP.outsidenumber33
            LineTextBox34.Text = Util.Env.ConfigVoIP.outsidenumber34
            LineTextBox35.Text = Util.Env.ConfigVoIP.outsidenumber35
            LineTextBox36.Text = Util.Env.ConfigVoIP.outsidenumber36
            LineTextBox37.Text = Util.Env.ConfigVoIP.outsidenumber37
            LineTextBox38.Text = Util.Env.ConfigVoIP.outsidenumber38
            LineTextBox39.Text = Util.Env.ConfigVoIP.outsidenumber39
            LineTextBox40.Text = Util.Env.ConfigVoIP.outsidenumber40
            LineTextBox41.Text = Util.Env.ConfigVoIP.outsidenumber41
            LineTextBox42.Text = Util.Env.ConfigVoIP.outsidenumber42
            LineTextBox43.Text = Util.Env.ConfigVoIP.outsidenumber43
            LineTextBox44.Text = Util.Env.ConfigVoIP.outsidenumber44
            LineTextBox45.Text = Util.Env.ConfigVoIP.outsidenumber45
            LineTextBox46.Text = Util.Env.ConfigVoIP.outsidenumber46
            LineTextBox47.Text = Util.Env.ConfigVoIP.outsidenumber47
            LineTextBox48.Text = Util.Env.ConfigVoIP.outsidenumber48
            LineTextBox49.Text = Util.Env.ConfigVoIP.outsidenumber49
            LineTextBox50.Text = Util.Env.ConfigVoIP.outsidenumber50
            LineTextBox51.Text = Util.Env.ConfigVoIP.outsidenumber51
            LineTextBox52.Text = Util.Env.ConfigVoIP.outsidenumber52
            LineTextBox53.Text = Util.Env.ConfigVoIP.outsidenumber53
            LineTextBox54.Text = Util.Env.ConfigVoIP.outsidenumber54
            LineTextBox55.Text = Util.Env.ConfigVoIP.outsidenumber55
            LineTextBox56.Text = Util.Env.ConfigVoIP.outsidenumber56
            LineTextBox57.Text = Util.Env.ConfigVoIP.outsidenumber57
            LineTextBox58.Text = Util.Env.ConfigVoIP.outsidenumber58
            LineTextBox59.Text = Util.Env.ConfigVoIP.outsidenumber59
            LineTextBox60.Text = Util.Env.ConfigVoIP.outsidenumber60

            ' There is no fallback here. A ring value not in a combo's list leaves that combo
            ' without a selection.
            LineRingComboBox1.SelectedValue = Util.Env.ConfigVoIP.outsidecall1
            ' These combos have no index fallback. GetValues keeps the stored value for any combo
            ' left blank, so an unknown ring value survives a load and save unchanged. Example: an
            ' outsidecall2 missing from the list leaves LineRingComboBox2 blank, and the same
            ' string is written back.
            LineRingComboBox2.SelectedValue = Util.Env.ConfigVoIP.outsidecall2
            LineRingComboBox3.SelectedValue = Util.Env.ConfigVoIP.outsidecall3
            LineRingComboBox4.SelectedValue = Util.Env.ConfigVoIP.outsidecall4
            LineRingComboBox5.SelectedValue = Util.Env.ConfigVoIP.outsidecall5
            LineRingComboBox6.SelectedValue = Util.Env.ConfigVoIP.outsidecall6
            LineRingComboBox7.SelectedValue = Util.Env.ConfigVoIP.outsidecall7
            LineRingComboBox8.SelectedValue = Util.Env.ConfigVoIP.outsidecall8
            LineRingComboBox9.SelectedValue = Util.Env.ConfigVoIP.outsidecall9
            LineRingComboBox10.SelectedValue = Util.Env.ConfigVoIP.outsidecall10
            LineRingComboBox11.SelectedValue = Util.Env.ConfigVoIP.outsidecall11
            LineRingComboBox12.SelectedValue = Util.Env.ConfigVoIP.outsidecall12
            LineRingComboBox13.SelectedValue = Util.Env.ConfigVoIP.outsidecall13
            LineRingComboBox14.SelectedValue = Util.Env.ConfigVoIP.outsidecall14
            LineRingComboBox15.SelectedValue = Util.Env.ConfigVoIP.outsidecall15
            LineRingComboBox16.SelectedValue = Util.Env.ConfigVoIP.outsidecall16
            LineRingComboBox17.SelectedValue = Util.Env.ConfigVoIP.outsidecall17
            LineRingComboBox18.SelectedValue = Util.Env.ConfigVoIP.outsidecall18
            LineRingComboBox19.SelectedValue = Util.Env.ConfigVoIP.outsidecall19
            LineRingComboBox20.SelectedValue = Util.Env.ConfigVoIP.outsidecall20
            LineRingComboBox21.SelectedValue = Util.Env.ConfigVoIP.outsidecall21
            LineRingComboBox22.SelectedValue = Util.Env.ConfigVoIP.outsidecall22
            LineRingComboBox23.SelectedValue = Util.Env.ConfigVoIP.outsidecall23
            LineRingComboBox24.SelectedValue = Util.Env.ConfigVoIP.outsidecall24
            LineRingComboBox25.SelectedValue = Util.Env.ConfigVoIP.outsidecall25
            LineRingComboBox26.SelectedValue = Util.Env.ConfigVoIP.outsidecall26
            LineRingComboBox27.SelectedValue = Util.Env.ConfigVoIP.outsidecall27
            LineRingComboBox28.SelectedValue = Util.Env.ConfigVoIP.outsidecall28
            LineRingComboBox29.SelectedValue = Util.Env.ConfigVoIP.outsidecall29
            LineRingComboBox30.SelectedValue = Util.Env.ConfigVoIP.outsidecall30
            LineRingComboBox31.SelectedValue = Util.Env.ConfigVoIP.outsidecall31
            LineRingComboBox32.SelectedValue = Util.Env.ConfigVoIP.outsidecall32
            LineRingComboBox33.SelectedValue = Util.Env.ConfigVoIP.outsidecall33
            LineRingComboBox34.SelectedValue = Util.Env.ConfigVoIP.outsidecall34
            LineRingComboBox35.SelectedValue = Util.Env.ConfigVoIP.outsidecall35
            LineRingComboBox36.SelectedValue = Util.Env.ConfigVoIP.outsidecall36
            LineRingComboBox37.SelectedValue = Util.Env.ConfigVoIP.outsidecall37
            LineRingComboBox38.SelectedValue = Util.Env.ConfigVoIP.outsidecall38
            LineRingComboBox39.SelectedValue = Util.Env.ConfigVoIP.outsidecall39
            LineRingComboBox40.SelectedValue = Util.Env.ConfigVoIP.outsidecall40
            LineRingComboBox41.SelectedValue = Util.Env.ConfigVoIP.outsidecall41
            LineRingComboBox42.SelectedValue = Util.Env.ConfigVoIP.outsidecall42
            LineRingComboBox43.SelectedValue = Util.Env.ConfigVoIP.outsidecall43
            LineRingComboBox44.SelectedValue = Util.Env.ConfigVoIP.outsidecall44
            LineRingComboBox45.SelectedValue = Util.Env.ConfigVoIP.outsidecall45
            LineRingComboBox46.SelectedValue = Util.Env.ConfigVoIP.outsidecall46
            LineRingComboBox47.SelectedValue = Util.Env.ConfigVoIP.outsidecall47
            LineRingComboBox48.SelectedValue = Util.Env.ConfigVoIP.outsidecall48
            LineRingComboBox49.SelectedValue = Util.Env.ConfigVoIP.outsidecall49
            LineRingComboBox50.SelectedValue = Util.Env.ConfigVoIP.outsidecall50
            LineRingComboBox51.SelectedValue = Util.Env.ConfigVoIP.outsidecall51
            LineRingComboBox52.SelectedValue = Util.Env.ConfigVoIP.outsidecall52
            LineRingComboBox53.SelectedValue = Util.Env.ConfigVoIP.outsidecall53
            LineRingComboBox54.SelectedValue = Util.Env.ConfigVoIP.outsidecall54
            LineRingComboBox55.SelectedValue = Util.Env.ConfigVoIP.outsidecall55
            LineRingComboBox56.SelectedValue = Util.Env.ConfigVoIP.outsidecall56
            LineRingComboBox57.SelectedValue = Util.Env.ConfigVoIP.outsidecall57
            LineRingComboBox58.SelectedValue = Util.Env.ConfigVoIP.outsidecall58
            LineRingComboBox59.SelectedValue = Util.Env.ConfigVoIP.outsidecall59
            LineRingComboBox60.SelectedValue = Util.Env.ConfigVoIP.outsidecall60

            'LineRings2
            LineNameTextBox1.Text = Util.Env.ConfigVoIP.outsidename1
            ' outsidenameN pairs with LineNameTextBoxN for all sixty lines, and GetValues writes
            ' the text back with the same numbering.
            LineNameTextBox2.Text = Util.Env.ConfigVoIP.outsidename2
            LineNameTextBox3.Text = Util.Env.ConfigVoIP.outsidename3
            LineNameTextBox4.Text = Util.Env.ConfigVoIP.outsidename4
            LineNameTextBox5.Text = Util.Env.ConfigVoIP.outsidename5
            LineNameTextBox6.Text = Util.Env.ConfigVoIP.outsidename6
            LineNameTextBox7.Text = Util.Env.ConfigVoIP.outsidename7
            LineNameTextBox8.Text = Util.Env.ConfigVoIP.outsidename8
            LineNameTextBox9.Text = Util.Env.ConfigVoIP.outsidename9
            LineNameTextBox10.Text = Util.Env.ConfigVoIP.outsidename10
            LineNameTextBox11.Text = Util.Env.ConfigVoIP.outsidename11
            LineNameTextBox12.Text = Util.Env.ConfigVoIP.outsidename12
            LineNameTextBox13.Text = Util.Env.ConfigVoIP.outsidename13
            LineNameTextBox14.Text = Util.Env.ConfigVoIP.outsidename14
            LineNameTextBox15.Text = Util.Env.ConfigVoIP.outsidename15
            LineNameTextBox16.Text = Util.Env.ConfigVoIP.outsidename16
            LineNameTextBox17.Text = Util.Env.ConfigVoIP.outsidename17
            LineNameTextBox18.Text = Util.Env.ConfigVoIP.outsidename18
            LineNameTextBox19.Text = Util.Env.ConfigVoIP.outsidename19
            LineNameTextBox20.Text = Util.Env.ConfigVoIP.outsidename20
            LineNameTextBox21.Text = Util.Env.ConfigVoIP.outsidename21
            LineNameTextBox22.Text = Util.Env.ConfigVoIP.outsidename22
            LineNameTextBox23.Text = Util.Env.ConfigVoIP.outsidename23
            LineNameTextBox24.Text = Util.Env.ConfigVoIP.outsidename24
            LineNameTextBox25.Text = Util.Env.ConfigVoIP.outsidename25
            LineNameTextBox26.Text = Util.Env.ConfigVoIP.outsidename26
            LineNameTextBox27.Text = Util.Env.ConfigVoIP.outsidename27
            LineNameTextBox28.Text = Util.Env.ConfigVoIP.outsidename28
            LineNameTextBox29.Text = Util.Env.ConfigVoIP.outsidename29
            LineNameTextBox30.Text = Util.Env.ConfigVoIP.outsidename30
            LineNameTextBox31.Text = Util.Env.ConfigVoIP.outsidename31
            LineNameTextBox32.Text = Util.Env.ConfigVoIP.outsidename32
            LineNameTextBox33.Text = Util.Env.ConfigVoIP.outsidename33
            LineNameTextBox34.Text = Util.Env.ConfigVoIP.outsidename34
            LineNameTextBox35.Text = Util.Env.ConfigVoIP.outsidename35
            LineNameTextBox36.Text = Util.Env.ConfigVoIP.outsidename36
            LineNameTextBox37.Text = Util.Env.ConfigVoIP.outsidename37
            LineNameTextBox38.Text = Util.Env.ConfigVoIP.outsidename38
            LineNameTextBox39.Text = Util.Env.ConfigVoIP.outsidename39
            LineNameTextBox40.Text = Util.Env.ConfigVoIP.outsidename40
            LineNameTextBox41.Text = Util.Env.ConfigVoIP.outsidename41
            LineNameTextBox42.Text = Util.Env.ConfigVoIP.outsidename42
            LineNameTextBox43.Text = Util.Env.ConfigVoIP.outsidename43
            LineNameTextBox44.Text = Util.Env.ConfigVoIP.outsidename44
            LineNameTextBox45.Text = Util.Env.ConfigVoIP.outsidename45
            LineNameTextBox46.Text = Util.Env.ConfigVoIP.outsidename46
            LineNameTextBox47.Text = Util.Env.ConfigVoIP.outsidename47
            LineNameTextBox48.Text = Util.Env.ConfigVoIP.outsidename48
            LineNameTextBox49.Text = Util.Env.ConfigVoIP.outsidename49
            LineNameTextBox50.Text = Util.Env.ConfigVoIP.outsidename50
            LineNameTextBox51.Text = Util.Env.ConfigVoIP.outsidename51
            LineNameTextBox52.Text = Util.Env.ConfigVoIP.outsidename52
            LineNameTextBox53.Text = Util.Env.ConfigVoIP.outsidename53
            LineNameTextBox54.Text = Util.Env.ConfigVoIP.outsidename54
            LineNameTextBox55.Text = Util.Env.ConfigVoIP.outsidename55
            LineNameTextBox56.Text = Util.Env.ConfigVoIP.outsidename56
            LineNameTextBox57.Text = Util.Env.ConfigVoIP.outsidename57
            LineNameTextBox58.Text = Util.Env.ConfigVoIP.outsidename58
            LineNameTextBox59.Text = Util.Env.ConfigVoIP.outsidename59
            LineNameTextBox60.Text = Util.Env.ConfigVoIP.outsidename60

            ' SetLineButtonValue turns each stored linefunc entry into the combo's value. The
            ' handler for these combos is detached, so no assignment here runs it.
            LineFuncComboBox1.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc1)
            ' SetLineButtonValue is called twice for each line, here and again for Tag. It must
            ' return the same value for the same input, or a combo's selection and its Tag would
            ' disagree.
            LineFuncComboBox2.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc2)
            LineFuncComboBox3.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc3)
            LineFuncComboBox4.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc4)
            LineFuncComboBox5.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc5)
            LineFuncComboBox6.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc6)
            LineFuncComboBox7.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc7)
            LineFuncComboBox8.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc8)
            LineFuncComboBox9.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc9)
            LineFuncComboBox10.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc10)
            LineFuncComboBox11.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc11)
            LineFuncComboBox12.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc12)
            LineFuncComboBox13.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc13)
            LineFuncComboBox14.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc14)
            LineFuncComboBox15.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc15)
            LineFuncComboBox16.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc16)
            LineFuncComboBox17.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc17)
            LineFuncComboBox18.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc18)
            LineFuncComboBox19.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc19)
            LineFuncComboBox20.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc20)
            LineFuncComboBox21.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc21)
            LineFuncComboBox22.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc22)
            LineFuncComboBox23.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc23)
            LineFuncComboBox24.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc24)
            LineFuncComboBox25.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc25)
            LineFuncComboBox26.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc26)
            LineFuncComboBox27.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc27)
            LineFuncComboBox28.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc28)
            LineFuncComboBox29.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc29)
            LineFuncComboBox30.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc30)
            LineFuncComboBox31.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc31)
            LineFuncComboBox32.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc32)
            LineFuncComboBox33.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc33)
            LineFuncComboBox34.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc34)
            LineFuncComboBox35.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc35)
            LineFuncComboBox36.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc36)
            LineFuncComboBox37.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc37)
            LineFuncComboBox38.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc38)
            LineFuncComboBox39.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc39)
            LineFuncComboBox40.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc40)
            LineFuncComboBox41.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc41)
            LineFuncComboBox42.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc42)
            LineFuncComboBox43.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc43)
            LineFuncComboBox44.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc44)
            LineFuncComboBox45.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc45)
            LineFuncComboBox46.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc46)
            LineFuncComboBox47.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc47)
            LineFuncComboBox48.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc48)
            LineFuncComboBox49.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc49)
            LineFuncComboBox50.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc50)
            LineFuncComboBox51.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc51)
            LineFuncComboBox52.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc52)
            LineFuncComboBox53.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc53)
            LineFuncComboBox54.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc54)
            LineFuncComboBox55.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc55)
            LineFuncComboBox56.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc56)
            LineFuncComboBox57.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc57)
            LineFuncComboBox58.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc58)
            LineFuncComboBox59.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc59)
            LineFuncComboBox60.SelectedValue = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc60)

            ' Tag keeps the same mapped value, even when it matched no item and the combo shows no
            ' selection.
            LineFuncComboBox1.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc1)
            ' Tag is an Object property, so whatever SetLineButtonValue returns is stored without
            ' conversion. Its handler is still detached, and setting Tag raises no
            ' SelectedIndexChanged in any case.
            LineFuncComboBox2.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc2)
            LineFuncComboBox3.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc3)
            LineFuncComboBox4.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc4)
            LineFuncComboBox5.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc5)
            LineFuncComboBox6.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc6)
            LineFuncComboBox7.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc7)
            LineFuncComboBox8.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc8)
            LineFuncComboBox9.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc9)
            LineFuncComboBox10.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc10)
            LineFuncComboBox11.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc11)
            LineFuncComboBox12.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc12)
            LineFuncComboBox13.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc13)
            LineFuncComboBox14.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc14)
            LineFuncComboBox15.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc15)
            LineFuncComboBox16.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc16)
            LineFuncComboBox17.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc17)
            LineFuncComboBox18.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc18)
            LineFuncComboBox19.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc19)
            LineFuncComboBox20.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc20)
            LineFuncComboBox21.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc21)
            LineFuncComboBox22.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc22)
            LineFuncComboBox23.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc23)
            LineFuncComboBox24.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc24)
            LineFuncComboBox25.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc25)
            LineFuncComboBox26.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc26)
            LineFuncComboBox27.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc27)
            LineFuncComboBox28.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc28)
            LineFuncComboBox29.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc29)
            LineFuncComboBox30.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc30)
            LineFuncComboBox31.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc31)
            LineFuncComboBox32.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc32)
            LineFuncComboBox33.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc33)
            LineFuncComboBox34.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc34)
            LineFuncComboBox35.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc35)
            LineFuncComboBox36.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc36)
            LineFuncComboBox37.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc37)
            LineFuncComboBox38.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc38)
            LineFuncComboBox39.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc39)
            LineFuncComboBox40.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc40)
            LineFuncComboBox41.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc41)
            LineFuncComboBox42.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc42)
            LineFuncComboBox43.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc43)
            LineFuncComboBox44.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc44)
            LineFuncComboBox45.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc45)
            LineFuncComboBox46.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc46)
            LineFuncComboBox47.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc47)
            LineFuncComboBox48.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc48)
            LineFuncComboBox49.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc49)
            LineFuncComboBox50.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc50)
            LineFuncComboBox51.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc51)
            LineFuncComboBox52.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc52)
            LineFuncComboBox53.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc53)
            LineFuncComboBox54.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc54)
            LineFuncComboBox55.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc55)
            LineFuncComboBox56.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc56)
            LineFuncComboBox57.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc57)
            LineFuncComboBox58.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc58)
            LineFuncComboBox59.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc59)
            LineFuncComboBox60.Tag = SetLineButtonValue(Util.Env.ConfigVoIP.linefunc60)

            ' The slots are zero-based: LineFuncComboBox1 goes to slot 0 and LineFuncComboBox60 to
            ' slot 59, so the array needs at least 60 elements. A combo whose value matched no
            ' item stores -1. The indexes are taken while the handler is detached, so they record
            ' the loaded state.
            SavedLineFuncIndex(0) = LineFuncComboBox1.SelectedIndex
            ' These indexes are read after every SelectedValue assignment above. An entry of -1
            ' means that line's mapped value matched no item in its combo.
            SavedLineFuncIndex(1) = LineFuncComboBox2.SelectedIndex
            SavedLineFuncIndex(2) = LineFuncComboBox3.SelectedIndex
            SavedLineFuncIndex(3) = LineFuncComboBox4.SelectedIndex
            SavedLineFuncIndex(4) = LineFuncComboBox5.SelectedIndex
            SavedLineFuncIndex(5) = LineFuncComboBox6.SelectedIndex
            SavedLineFuncIndex(6) = LineFuncComboBox7.SelectedIndex
            SavedLineFuncIndex(7) = LineFuncComboBox8.SelectedIndex
            SavedLineFuncIndex(8) = LineFuncComboBox9.SelectedIndex
            SavedLineFuncIndex(9) = LineFuncComboBox10.SelectedIndex
            SavedLineFuncIndex(10) = LineFuncComboBox11.SelectedIndex
            SavedLineFuncIndex(11) = LineFuncComboBox12.SelectedIndex
            SavedLineFuncIndex(12) = LineFuncComboBox13.SelectedIndex
            SavedLineFuncIndex(13) = LineFuncComboBox14.SelectedIndex
            SavedLineFuncIndex(14) = LineFuncComboBox15.SelectedIndex
            SavedLineFuncIndex(15) = LineFuncComboBox16.SelectedIndex
            SavedLineFuncIndex(16) = LineFuncComboBox17.SelectedIndex
            SavedLineFuncIndex(17) = LineFuncComboBox18.SelectedIndex
            SavedLineFuncIndex(18) = LineFuncComboBox19.SelectedIndex
            SavedLineFuncIndex(19) = LineFuncComboBox20.SelectedIndex
            SavedLineFuncIndex(20) = LineFuncComboBox21.SelectedIndex
            SavedLineFuncIndex(21) = LineFuncComboBox22.SelectedIndex
            SavedLineFuncIndex(22) = LineFuncComboBox23.SelectedIndex
            SavedLineFuncIndex(23) = LineFuncComboBox24.SelectedIndex
            SavedLineFuncIndex(24) = LineFuncComboBox25.SelectedIndex
            SavedLineFuncIndex(25) = LineFuncComboBox26.SelectedIndex
            SavedLineFuncIndex(26) = LineFuncComboBox27.SelectedIndex
            SavedLineFuncIndex(27) = LineFuncComboBox28.SelectedIndex
            SavedLineFuncIndex(28) = LineFuncComboBox29.SelectedIndex
            SavedLineFuncIndex(29) = LineFuncComboBox30.SelectedIndex
            SavedLineFuncIndex(30) = LineFuncComboBox31.SelectedIndex
            SavedLineFuncIndex(31) = LineFuncComboBox32.SelectedIndex
            SavedLineFuncIndex(32) = LineFuncComboBox33.SelectedIndex
            SavedLineFuncIndex(33) = LineFuncComboBox34.SelectedIndex
            SavedLineFuncIndex(34) = LineFuncComboBox35.SelectedIndex
            SavedLineFuncIndex(35) = LineFuncComboBox36.SelectedIndex
            SavedLineFuncIndex(36) = LineFuncComboBox37.SelectedIndex
            SavedLineFuncIndex(37) = LineFuncComboBox38.SelectedIndex
            SavedLineFuncIndex(38) = LineFuncComboBox39.SelectedIndex
            SavedLineFuncIndex(39) = LineFuncComboBox40.SelectedIndex
            SavedLineFuncIndex(40) = LineFuncComboBox41.SelectedIndex
            SavedLineFuncIndex(41) = LineFuncComboBox42.SelectedIndex
            SavedLineFuncIndex(42) = LineFuncComboBox43.SelectedIndex
            SavedLineFuncIndex(43) = LineFuncComboBox44.SelectedIndex
            SavedLineFuncIndex(44) = LineFuncComboBox45.SelectedIndex
            SavedLineFuncIndex(45) = LineFuncComboBox46.SelectedIndex
            SavedLineFuncIndex(46) = LineFuncComboBox47.SelectedIndex
            SavedLineFuncIndex(47) = LineFuncComboBox48.SelectedIndex
            SavedLineFuncIndex(48) = LineFuncComboBox49.SelectedIndex
            SavedLineFuncIndex(49) = LineFuncComboBox50.SelectedIndex
            SavedLineFuncIndex(50) = LineFuncComboBox51.SelectedIndex
            SavedLineFuncIndex(51) = LineFuncComboBox52.SelectedIndex
            SavedLineFuncIndex(52) = LineFuncComboBox53.SelectedIndex
            SavedLineFuncIndex(53) = LineFuncComboBox54.SelectedIndex
            SavedLineFuncIndex(54) = LineFuncComboBox55.SelectedIndex
            SavedLineFuncIndex(55) = LineFuncComboBox56.SelectedIndex
            SavedLineFuncIndex(56) = LineFuncComboBox57.SelectedIndex
            SavedLineFuncIndex(57) = LineFuncComboBox58.SelectedIndex
            SavedLineFuncIndex(58) = LineFuncComboBox59.SelectedIndex
            SavedLineFuncIndex(59) = LineFuncComboBox60.SelectedIndex

            If Util.Env.ConfigVoIP.linepanel_dispinit = "1" Then
                ' LastDialPanelDisplaySaveOnRadioButton is the button GetValues tests for
                ' linepanel_dispinit, so "1" round-trips and other values come back as "0".
                LastDialPanelDisplaySaveOnRadioButton.Checked = True
            Else
                LastDialPanelDisplaySaveOffRadioButton.Checked = True
            End If

            If Util.Env.ConfigVoIP.linepanel_dispcalled = "1" Then
                ' CalledDialPanelDisplayOnRadioButton pairs with linepanel_dispcalled in the same
                ' way, in both methods.
                CalledDialPanelDisplayOnRadioButton.Checked = True
            Else
                CalledDialPanelDisplayOffRadioButton.Checked = True
            End If

        Catch ex As Exception
            ' The exception is only written to the console. The method returns normally, and
            ' controls after the failing line keep their old content.
            Console.WriteLine(ex.ToString)
        Finally
            ' Handlers are reattached only after every value and saved index is set, so none of
            ' the loading assignments reaches them. AddressOf Me.X and AddressOf X name the same
            ' method, so these lines pair with the RemoveHandler lines at the top.
            AddHandler AccountComboBox.SelectedIndexChanged, AddressOf Me.AccountComboBox_SelectedIndexChanged
            ' These four lines name the same methods as the four RemoveHandler lines at the top.
            ' Finally runs them even when the Catch has handled an exception, so the combos react
            ' to user changes again after a failed load.
            AddHandler RingtoneUsbComboBox.SelectedIndexChanged, AddressOf Me.RingtoneUsbComboBox_SelectedIndexChanged
            AddHandler InternalRingtoneComboBox.SelectedIndexChanged, AddressOf Me.InternalRingtoneComboBox_SelectedIndexChanged
            AddHandler ExternalRingtoneComboBox.SelectedIndexChanged, AddressOf Me.ExternalRingtoneComboBox_SelectedIndexChanged

            ' All sixty line-function combos share one handler. Every combo detached at the top
            ' must be added back here, or it stops reacting to user changes.
            AddHandler LineFuncComboBox1.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            ' The order of these AddHandler lines does not matter, because each combo has only one
            ' subscription. Their count must match the RemoveHandler lines, or a combo would end
            ' up with none or with two subscriptions.
            AddHandler LineFuncComboBox2.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox3.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox4.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox5.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox6.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox7.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox8.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox9.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox10.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox11.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox12.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox13.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox14.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox15.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox16.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox17.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox18.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox19.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox20.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox21.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox22.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox23.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox24.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox25.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox26.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox27.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox28.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox29.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox30.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox31.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox32.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox33.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox34.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox35.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox36.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox37.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox38.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox39.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox40.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox41.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox42.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox43.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox44.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox45.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox46.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox47.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox48.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox49.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox50.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox51.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox52.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox53.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox54.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox55.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox56.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox57.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox58.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox59.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged
            AddHandler LineFuncComboBox60.SelectedIndexChanged, AddressOf LineFuncComboBox_SelectedIndexChanged

        End Try

    End Sub
    '...................................................................................................

#End Region

#Region " Get Values "
    '...................................................................................................
    ' Name : GetValues
    ' Type : Sub
    '...................................................................................................
    ''' <summary>
    ''' Writes every control back into Util.Env, the reverse of SetValues field by field.
    ''' </summary>
    Private Sub GetValues()
        'Common
        Util.Env.ConfigVoIP.callpriority = IIf(CallerRingInRadioButton.Checked, "1", "0")
        ' callwaittime receives the box's text as typed, with no check. This is the reverse of the
        ' plain copy in SetValues.
        Util.Env.ConfigVoIP.callwaittime = CallerRingTextBox.Text
        ' IIf returns Object, so storing its result in the field relies on Option Strict Off, the
        ' same setting the late-bound row comparisons in SetValues need. Only the On button is
        ' tested. Any state where it is unchecked, including neither button checked, writes "0".
        Util.Env.ConfigVoIP.btpriority = IIf(TerminationOnRadioButton.Checked, "1", "0")
        Util.Env.ConfigVoIP.btwaittime = OffTimeTextBox.Text
        ' A checked ShowWindowOffRadioButton writes "1". This matches SetValues, where a stored
        ' "1" checks the Off button, so the inverted pairing round-trips.
        Util.Env.ConfigVoIP.callindisp = IIf(ShowWindowOffRadioButton.Checked, "1", "0")
        Util.Env.ConfigSip.autoupdate = IIf(AutoUpdateOnRadioButton.Checked, "1", "0")
        ' SelectedOr keeps the stored theme when SkinComboBox shows no item. A clitheme that
        ' matched nothing at load time is therefore saved back unchanged.
        Util.Env.ConfigVoIP.clitheme = SelectedOr(SkinComboBox, Util.Env.ConfigVoIP.clitheme)
        Util.Env.ConfigVoIP.loglevel = SelectedOr(DebugModeComboBox, Util.Env.ConfigVoIP.loglevel)
        Util.Env.ConfigVoIP.language = SelectedOr(LanguageComboBox, Util.Env.ConfigVoIP.language)
        ' What is saved is the selected item's value, not the name first loaded. Example: a saved
        ' "Microphone (USB Audio)" that matched the row "Microphone (USB Audio Device)" by prefix
        ' is saved as the longer row value. A device that fell back to "default" is saved as
        ' "default".
        Util.Env.ConfigVoIP.sounddevice_out = SelectedOr(OutputComboBox, Util.Env.ConfigVoIP.sounddevice_out)
        ' The input device follows the same rule. Only a combo left blank after the "default"
        ' fallback keeps the old sounddevice_in.
        Util.Env.ConfigVoIP.sounddevice_in = SelectedOr(InputComboBox, Util.Env.ConfigVoIP.sounddevice_in)

        'USB-Extension
        Util.Env.ConfigVoIP.lastringtone_usb = SelectedOr(RingtoneUsbComboBox, Util.Env.ConfigVoIP.lastringtone_usb)
        ' The slot must hold a valid position in RingtoneTable.Rows, or Rows throws. GetValues has
        ' no Try, so the exception reaches the caller. The fields assigned on earlier lines keep
        ' their new values, leaving Util.Env partly updated.
        Util.Env.ConfigVoIP.extensioncall = RingtoneTable.Rows(UsbIndexSelected(USB_OLD).Internal).Item("VALUE")
        Util.Env.ConfigVoIP.outsidecall = RingtoneTable.Rows(UsbIndexSelected(USB_OLD).External).Item("VALUE")
        ' The _new values are read from RingLevelTable by the positions SetValues stored in slot
        ' USB_NEW. These two lines must use the same table as that loop.
        Util.Env.ConfigVoIP.extensioncall_new = RingLevelTable.Rows(UsbIndexSelected(USB_NEW).Internal).Item("VALUE")
        Util.Env.ConfigVoIP.outsidecall_new = RingLevelTable.Rows(UsbIndexSelected(USB_NEW).External).Item("VALUE")
        Util.Env.ConfigVoIP.defaultdev_ringing = IIf(UsePCOnRadioButton.Checked, "1", "0")
        ' Both ringing flags are written from their own On buttons, independently of each other
        ' and of the USB ringtone choice.
        Util.Env.ConfigVoIP.usb_ringing = IIf(UseUSBPhoneOnRadioButton.Checked, "1", "0")

        'Account
        StoreAccount(AccountComboBox.SelectedIndex)
        ' After StoreAccount, only the client port, the RTP range and the pop-up, CTI and cloud
        ' settings are written directly. The other account and connection fields that SetValues
        ' loads have no assignment in this method.
        Util.Env.ConfigSip.siplocalport = ClientPortTextBox.Text
        Util.Env.ConfigSip.rtpportmin = RTPPortTextBox1.Text
        Util.Env.ConfigSip.rtpportmax = RTPPortTextBox2.Text
        ' popup_enable is written from the button alone. The Enabled state of CTIGroupBox and
        ' CloudGroupBox is not consulted, so settings inside a disabled group are still saved.
        Util.Env.ConfigSip.popup_enable = IIf(PopUpOnRadioButton.Checked, "1", "0")
        Util.Env.ConfigSip.cti_enable = IIf(CTIOnRadioButton.Checked, "1", "0")
        Util.Env.ConfigSip.cti_connected = IIf(CTI_ConRadioButton.Checked, "1", "0")
        Util.Env.ConfigSip.popup_nat = IIf(PopUpNatCheckBox.Checked, "1", "0")
        ' The URL is saved whether CTI is on or off, so text entered while CTI was on is kept
        ' after CTI is turned off.
        Util.Env.ConfigSip.cti_url = URLTextBox.Text
        Util.Env.ConfigSip.cloud_id = CloudUserIdTextBox.Text
        Util.Env.ConfigSip.cloud_pw = CloudPasswordTextBox.Text
        Util.Env.ConfigSip.cloud_customer = CustomerIdTextBox.Text
        ' CStr writes IPToLong's number as decimal text. SetValues reads that text back through
        ' Val and LongToIP, so the pop-up address round-trips through this numeric form rather
        ' than as dotted text.
        Util.Env.ConfigSip.popup_ipaddr = CStr(Util.IPToLong(PopUpIpAddrBox.Text))
        ' The pop-up port and keepalive are stored exactly as typed, matching the raw copy in
        ' SetValues.
        Util.Env.ConfigSip.popup_port = PopUpPortTextBox.Text
        Util.Env.ConfigSip.popup_keepalive = PopUpKeepaliveTextBox.Text

        'LineRings1
        Util.Env.ConfigVoIP.outsidenumber1 = LineTextBox1.Text
        ' Each outsidenumberN is taken from LineTextBoxN with the same N, mirroring the load
        ' order, so a number stays on its line across a save.
        Util.Env.ConfigVoIP.outsidenumber2 = LineTextBox2.Text
        Util.Env.ConfigVoIP.outsidenumber3 = LineTextBox3.Text
        Util.Env.ConfigVoIP.outsidenumber4 = LineTextBox4.Text
        Util.Env.ConfigVoIP.outsidenumber5 = LineTextBox5.Text
        Util.Env.ConfigVoIP.outsidenumber6 = LineTextBox6.Text
        Util.Env.ConfigVoIP.outsidenumber7 = LineTextBox7.Text
        Util.Env.ConfigVoIP.outsidenumber8 = LineTextBox8.Text
        Util.Env.ConfigVoIP.outsidenumber9 = LineTextBox9.Text
        Util.Env.ConfigVoIP.outsidenumber10 = LineTextBox10.Text
        Util.Env.ConfigVoIP.outsidenumber11 = LineTextBox11.Text
        Util.Env.ConfigVoIP.outsidenumber12 = LineTextBox12.Text
        Util.Env.ConfigVoIP.outsidenumber13 = LineTextBox13.Text
        Util.Env.ConfigVoIP.outsidenumber14 = LineTextBox14.Text
        Util.Env.ConfigVoIP.outsidenumber15 = LineTextBox15.Text
        Util.Env.ConfigVoIP.outsidenumber16 = LineTextBox16.Text
        Util.Env.ConfigVoIP.outsidenumber17 = LineTextBox17.Text
        Util.Env.ConfigVoIP.outsidenumber18 = LineTextBox18.Text
        Util.Env.ConfigVoIP.outsidenumber19 = LineTextBox19.Text
        Util.Env.ConfigVoIP.outsidenumber20 = LineTextBox20.Text
        Util.Env.ConfigVoIP.outsidenumber21 = LineTextBox21.Text
        Util.Env.ConfigVoIP.outsidenumber22 = LineTextBox22.Text
        Util.Env.ConfigVoIP.outsidenumber23 = LineTextBox23.Text
        Util.Env.ConfigVoIP.outsidenumber24 = LineTextBox24.Text
        Util.Env.ConfigVoIP.outsidenumber25 = LineTextBox25.Text
        Util.Env.ConfigVoIP.outsidenumber26 = LineTextBox26.Text
        Util.Env.ConfigVoIP.outsidenumber27 = LineTextBox27.Text
        Util.Env.ConfigVoIP.outsidenumber28 = LineTextBox28.Text
        Util.Env.ConfigVoIP.outsidenumber29 = LineTextBox29.Text
        Util.Env.ConfigVoIP.outsidenumber30 = LineTextBox30.Text
        Util.Env.ConfigVoIP.outsidenumber31 = LineTextBox31.Text
        Util.Env.ConfigVoIP.outsidenumber32 = LineTextBox32.Text
        Util.Env.ConfigVoIP.outsidenumber33 = LineTextBox33.Text
        Util.Env.ConfigVoIP.outsidenumber34 = LineTextBox34.Text
        Util.Env.ConfigVoIP.outsidenumber35 = LineTextBox35.Text
        Util.Env.ConfigVoIP.outsidenumber36 = LineTextBox36.Text
        Util.Env.ConfigVoIP.outsidenumber37 = LineTextBox37.Text
        Util.Env.ConfigVoIP.outsidenumber38 = LineTextBox38.Text
        Util.Env.ConfigVoIP.outsidenumber39 = LineTextBox39.Text
        Util.Env.ConfigVoIP.outsidenumber40 = LineTextBox40.Text
        Util.Env.ConfigVoIP.outsidenumber41 = LineTextBox41.Text
        Util.Env.ConfigVoIP.outsidenumber42 = LineTextBox42.Text
        Util.Env.ConfigVoIP.outsidenumber43 = LineTextBox43.Text
        Util.Env.ConfigVoIP.outsidenumber44 = LineTextBox44.Text
        Util.Env.ConfigVoIP.outsidenumber45 = LineTextBox45.Text
        Util.Env.ConfigVoIP.outsidenumber46 = LineTextBox46.Text
        Util.Env.ConfigVoIP.outsidenumber47 = LineTextBox47.Text
        Util.Env.ConfigVoIP.outsidenumber48 = LineTextBox48.Text
        Util.Env.ConfigVoIP.outsidenumber49 = LineTextBox49.Text
        Util.Env.ConfigVoIP.outsidenumber50 = LineTextBox50.Text
        Util.Env.ConfigVoIP.outsidenumber51 = LineTextBox51.Text
        Util.Env.ConfigVoIP.outsidenumber52 = LineTextBox52.Text
        Util.Env.ConfigVoIP.outsidenumber53 = LineTextBox53.Text
        Util.Env.ConfigVoIP.outsidenumber54 = LineTextBox54.Text
        Util.Env.ConfigVoIP.outsidenumber55 = LineTextBox55.Text
        Util.Env.ConfigVoIP.outsidenumber56 = LineTextBox56.Text
        Util.Env.ConfigVoIP.outsidenumber57 = LineTextBox57.Text
        Util.Env.ConfigVoIP.outsidenumber58 = LineTextBox58.Text
        Util.Env.ConfigVoIP.outsidenumber59 = LineTextBox59.Text
        Util.Env.ConfigVoIP.outsidenumber60 = LineTextBox60.Text

        ' Line names are written back as plain text with the same numbering as in SetValues.
        Util.Env.ConfigVoIP.outsidename1 = LineNameTextBox1.Text
        Util.Env.ConfigVoIP.outsidename2 = LineNameTextBox2.Text
        Util.Env.ConfigVoIP.outsidename3 = LineNameTextBox3.Text
        Util.Env.ConfigVoIP.outsidename4 = LineNameTextBox4.Text
        Util.Env.ConfigVoIP.outsidename5 = LineNameTextBox5.Text
        Util.Env.ConfigVoIP.outsidename6 = LineNameTextBox6.Text
        Util.Env.ConfigVoIP.outsidename7 = LineNameTextBox7.Text
        Util.Env.ConfigVoIP.outsidename8 = LineNameTextBox8.Text
        Util.Env.ConfigVoIP.outsidename9 = LineNameTextBox9.Text
        Util.Env.ConfigVoIP.outsidename10 = LineNameTextBox10.Text
        Util.Env.ConfigVoIP.outsidename11 = LineNameTextBox11.Text
        Util.Env.ConfigVoIP.outsidename12 = LineNameTextBox12.Text
        Util.Env.ConfigVoIP.outsidename13 = LineNameTextBox13.Text
        Util.Env.ConfigVoIP.outsidename14 = LineNameTextBox14.Text
        Util.Env.ConfigVoIP.outsidename15 = LineNameTextBox15.Text
        Util.Env.ConfigVoIP.outsidename16 = LineNameTextBox16.Text
        Util.Env.ConfigVoIP.outsidename17 = LineNameTextBox17.Text
        Util.Env.ConfigVoIP.outsidename18 = LineNameTextBox18.Text
        Util.Env.ConfigVoIP.outsidename19 = LineNameTextBox19.Text
        Util.Env.ConfigVoIP.outsidename20 = LineNameTextBox20.Text
        Util.Env.ConfigVoIP.outsidename21 = LineNameTextBox21.Text
        Util.Env.ConfigVoIP.outsidename22 = LineNameTextBox22.Text
        Util.Env.ConfigVoIP.outsidename23 = LineNameTextBox23.Text
        Util.Env.ConfigVoIP.outsidename24 = LineNameTextBox24.Text
        Util.Env.ConfigVoIP.outsidename25 = LineNameTextBox25.Text
        Util.Env.ConfigVoIP.outsidename26 = LineNameTextBox26.Text
        Util.Env.ConfigVoIP.outsidename27 = LineNameTextBox27.Text
        Util.Env.ConfigVoIP.outsidename28 = LineNameTextBox28.Text
        Util.Env.ConfigVoIP.outsidename29 = LineNameTextBox29.Text
        Util.Env.ConfigVoIP.outsidename30 = LineNameTextBox30.Text
        Util.Env.ConfigVoIP.outsidename31 = LineNameTextBox31.Text
        Util.Env.ConfigVoIP.outsidename32 = LineNameTextBox32.Text
        Util.Env.ConfigVoIP.outsidename33 = LineNameTextBox33.Text
        Util.Env.ConfigVoIP.outsidename34 = LineNameTextBox34.Text
        Util.Env.ConfigVoIP.outsidename35 = LineNameTextBox35.Text
        Util.Env.ConfigVoIP.outsidename36 = LineNameTextBox36.Text
        Util.Env.ConfigVoIP.outsidename37 = LineNameTextBox37.Text
        Util.Env.ConfigVoIP.outsidename38 = LineNameTextBox38.Text
        Util.Env.ConfigVoIP.outsidename39 = LineNameTextBox39.Text
        Util.Env.ConfigVoIP.outsidename40 = LineNameTextBox40.Text
        Util.Env.ConfigVoIP.outsidename41 = LineNameTextBox41.Text
        Util.Env.ConfigVoIP.outsidename42 = LineNameTextBox42.Text
        Util.Env.ConfigVoIP.outsidename43 = LineNameTextBox43.Text
        Util.Env.ConfigVoIP.outsidename44 = LineNameTextBox44.Text
        Util.Env.ConfigVoIP.outsidename45 = LineNameTextBox45.Text
        Util.Env.ConfigVoIP.outsidename46 = LineNameTextBox46.Text
        Util.Env.ConfigVoIP.outsidename47 = LineNameTextBox47.Text
        Util.Env.ConfigVoIP.outsidename48 = LineNameTextBox48.Text
        Util.Env.ConfigVoIP.outsidename49 = LineNameTextBox49.Text
        Util.Env.ConfigVoIP.outsidename50 = LineNameTextBox50.Text
        Util.Env.ConfigVoIP.outsidename51 = LineNameTextBox51.Text
        Util.Env.ConfigVoIP.outsidename52 = LineNameTextBox52.Text
        Util.Env.ConfigVoIP.outsidename53 = LineNameTextBox53.Text
        Util.Env.ConfigVoIP.outsidename54 = LineNameTextBox54.Text
        Util.Env.ConfigVoIP.outsidename55 = LineNameTextBox55.Text
        Util.Env.ConfigVoIP.outsidename56 = LineNameTextBox56.Text
        Util.Env.ConfigVoIP.outsidename57 = LineNameTextBox57.Text
        Util.Env.ConfigVoIP.outsidename58 = LineNameTextBox58.Text
        Util.Env.ConfigVoIP.outsidename59 = LineNameTextBox59.Text
        Util.Env.ConfigVoIP.outsidename60 = LineNameTextBox60.Text

        ' Each ring value is kept unchanged when its combo shows no item. Only a combo the user
        ' has set, or one that matched at load time, changes the stored outsidecallN.
        Util.Env.ConfigVoIP.outsidecall1 = SelectedOr(LineRingComboBox1, Util.Env.ConfigVoIP.outsidecall1)
        Util.Env.ConfigVoIP.outsidecall2 = SelectedOr(LineRingComboBox2, Util.Env.ConfigVoIP.outsidecall2)
        Util.Env.ConfigVoIP.outsidecall3 = SelectedOr(LineRingComboBox3, Util.Env.ConfigVoIP.outsidecall3)
        Util.Env.ConfigVoIP.outsidecall4 = SelectedOr(LineRingComboBox4, Util.Env.ConfigVoIP.outsidecall4)
        Util.Env.ConfigVoIP.outsidecall5 = SelectedOr(LineRingComboBox5, Util.Env.ConfigVoIP.outsidecall5)
        Util.Env.ConfigVoIP.outsidecall6 = SelectedOr(LineRingComboBox6, Util.Env.ConfigVoIP.outsidecall6)
        Util.Env.ConfigVoIP.outsidecall7 = SelectedOr(LineRingComboBox7, Util.Env.ConfigVoIP.outsidecall7)
        Util.Env.ConfigVoIP.outsidecall8 = SelectedOr(LineRingComboBox8, Util.Env.ConfigVoIP.outsidecall8)
        Util.Env.ConfigVoIP.outsidecall9 = SelectedOr(LineRingComboBox9, Util.Env.ConfigVoIP.outsidecall9)
        Util.Env.ConfigVoIP.outsidecall10 = SelectedOr(LineRingComboBox10, Util.Env.ConfigVoIP.outsidecall10)
        Util.Env.ConfigVoIP.outsidecall11 = SelectedOr(LineRingComboBox11, Util.Env.ConfigVoIP.outsidecall11)
        Util.Env.ConfigVoIP.outsidecall12 = SelectedOr(LineRingComboBox12, Util.Env.ConfigVoIP.outsidecall12)
        Util.Env.ConfigVoIP.outsidecall13 = SelectedOr(LineRingComboBox13, Util.Env.ConfigVoIP.outsidecall13)
        Util.Env.ConfigVoIP.outsidecall14 = SelectedOr(LineRingComboBox14, Util.Env.ConfigVoIP.outsidecall14)
        Util.Env.ConfigVoIP.outsidecall15 = SelectedOr(LineRingComboBox15, Util.Env.ConfigVoIP.outsidecall15)
        Util.Env.ConfigVoIP.outsidecall16 = SelectedOr(LineRingComboBox16, Util.Env.ConfigVoIP.outsidecall16)
        Util.Env.ConfigVoIP.outsidecall17 = SelectedOr(LineRingComboBox17, Util.Env.ConfigVoIP.outsidecall17)
        Util.Env.ConfigVoIP.outsidecall18 = SelectedOr(LineRingComboBox18, Util.Env.ConfigVoIP.outsidecall18)
        Util.Env.ConfigVoIP.outsidecall19 = SelectedOr(LineRingComboBox19, Util.Env.ConfigVoIP.outsidecall19)
        Util.Env.ConfigVoIP.outsidecall20 = SelectedOr(LineRingComboBox20, Util.Env.ConfigVoIP.outsidecall20)
        Util.Env.ConfigVoIP.outsidecall21 = SelectedOr(LineRingComboBox21, Util.Env.ConfigVoIP.outsidecall21)
        Util.Env.ConfigVoIP.outsidecall22 = SelectedOr(LineRingComboBox22, Util.Env.ConfigVoIP.outsidecall22)
        Util.Env.ConfigVoIP.outsidecall23 = SelectedOr(LineRingComboBox23, Util.Env.ConfigVoIP.outsidecall23)
        Util.Env.ConfigVoIP.outsidecall24 = SelectedOr(LineRingComboBox24, Util.Env.ConfigVoIP.outsidecall24)
        Util.Env.ConfigVoIP.outsidecall25 = SelectedOr(LineRingComboBox25, Util.Env.ConfigVoIP.outsidecall25)
        Util.Env.ConfigVoIP.outsidecall26 = SelectedOr(LineRingComboBox26, Util.Env.ConfigVoIP.outsidecall26)
        Util.Env.ConfigVoIP.outsidecall27 = SelectedOr(LineRingComboBox27, Util.Env.ConfigVoIP.outsidecall27)
        Util.Env.ConfigVoIP.outsidecall28 = SelectedOr(LineRingComboBox28, Util.Env.ConfigVoIP.outsidecall28)
        Util.Env.ConfigVoIP.outsidecall29 = SelectedOr(LineRingComboBox29, Util.Env.ConfigVoIP.outsidecall29)
        Util.Env.ConfigVoIP.outsidecall30 = SelectedOr(LineRingComboBox30, Util.Env.ConfigVoIP.outsidecall30)
        Util.Env.ConfigVoIP.outsidecall31 = SelectedOr(LineRingComboBox31, Util.Env.ConfigVoIP.outsidecall31)
        Util.Env.ConfigVoIP.outsidecall32 = SelectedOr(LineRingComboBox32, Util.Env.ConfigVoIP.outsidecall32)
        Util.Env.ConfigVoIP.outsidecall33 = SelectedOr(LineRingComboBox33, Util.Env.ConfigVoIP.outsidecall33)
        Util.Env.ConfigVoIP.outsidecall34 = SelectedOr(LineRingComboBox34, Util.Env.ConfigVoIP.outsidecall34)
        Util.Env.ConfigVoIP.outsidecall35 = SelectedOr(LineRingComboBox35, Util.Env.ConfigVoIP.outsidecall35)
        Util.Env.ConfigVoIP.outsidecall36 = SelectedOr(LineRingComboBox36, Util.Env.ConfigVoIP.outsidecall36)
        Util.Env.ConfigVoIP.outsidecall37 = SelectedOr(LineRingComboBox37, Util.Env.ConfigVoIP.outsidecall37)
        Util.Env.ConfigVoIP.outsidecall38 = SelectedOr(LineRingComboBox38, Util.Env.ConfigVoIP.outsidecall38)
        Util.Env.ConfigVoIP.outsidecall39 = SelectedOr(LineRingComboBox39, Util.Env.ConfigVoIP.outsidecall39)
        Util.Env.ConfigVoIP.outsidecall40 = SelectedOr(LineRingComboBox40, Util.Env.ConfigVoIP.outsidecall40)
        Util.Env.ConfigVoIP.outsidecall41 = SelectedOr(LineRingComboBox41, Util.Env.ConfigVoIP.outsidecall41)
        Util.Env.ConfigVoIP.outsidecall42 = SelectedOr(LineRingComboBox42, Util.Env.ConfigVoIP.outsidecall42)
        Util.Env.ConfigVoIP.outsidecall43 = SelectedOr(LineRingComboBox43, Util.Env.ConfigVoIP.outsidecall43)
        Util.Env.ConfigVoIP.outsidecall44 = SelectedOr(LineRingComboBox44, Util.Env.ConfigVoIP.outsidecall44)
        Util.Env.ConfigVoIP.outsidecall45 = SelectedOr(LineRingComboBox45, Util.Env.ConfigVoIP.outsidecall45)
        Util.Env.ConfigVoIP.outsidecall46 = SelectedOr(LineRingComboBox46, Util.Env.ConfigVoIP.outsidecall46)
        Util.Env.ConfigVoIP.outsidecall47 = SelectedOr(LineRingComboBox47, Util.Env.ConfigVoIP.outsidecall47)
        Util.Env.ConfigVoIP.outsidecall48 = SelectedOr(LineRingComboBox48, Util.Env.ConfigVoIP.outsidecall48)
        Util.Env.ConfigVoIP.outsidecall49 = SelectedOr(LineRingComboBox49, Util.Env.ConfigVoIP.outsidecall49)
        Util.Env.ConfigVoIP.outsidecall50 = SelectedOr(LineRingComboBox50, Util.Env.ConfigVoIP.outsidecall50)
        Util.Env.ConfigVoIP.outsidecall51 = SelectedOr(LineRingComboBox51, Util.Env.ConfigVoIP.outsidecall51)
        Util.Env.ConfigVoIP.outsidecall52 = SelectedOr(LineRingComboBox52, Util.Env.ConfigVoIP.outsidecall52)
        Util.Env.ConfigVoIP.outsidecall53 = SelectedOr(LineRingComboBox53, Util.Env.ConfigVoIP.outsidecall53)
        Util.Env.ConfigVoIP.outsidecall54 = SelectedOr(LineRingComboBox54, Util.Env.ConfigVoIP.outsidecall54)
        Util.Env.ConfigVoIP.outsidecall55 = SelectedOr(LineRingComboBox55, Util.Env.ConfigVoIP.outsidecall55)
        Util.Env.ConfigVoIP.outsidecall56 = SelectedOr(LineRingComboBox56, Util.Env.ConfigVoIP.outsidecall56)
        Util.Env.ConfigVoIP.outsidecall57 = SelectedOr(LineRingComboBox57, Util.Env.ConfigVoIP.outsidecall57)
        Util.Env.ConfigVoIP.outsidecall58 = SelectedOr(LineRingComboBox58, Util.Env.ConfigVoIP.outsidecall58)
        Util.Env.ConfigVoIP.outsidecall59 = SelectedOr(LineRingComboBox59, Util.Env.ConfigVoIP.outsidecall59)
        Util.Env.ConfigVoIP.outsidecall60 = SelectedOr(LineRingComboBox60, Util.Env.ConfigVoIP.outsidecall60)

        'LineRings2
        Util.Env.ConfigVoIP.linefunc1 = CheckLineButtonValue(SelectedOr(LineFuncComboBox1, Util.Env.ConfigVoIP.linefunc1))
        ' When the combo shows no item, the fallback is the raw stored linefuncN, not the value
        ' SetLineButtonValue produced. In that case CheckLineButtonValue receives the unmapped
        ' entry, and otherwise it receives the combo's value.
        Util.Env.ConfigVoIP.linefunc2 = CheckLineButtonValue(SelectedOr(LineFuncComboBox2, Util.Env.ConfigVoIP.linefunc2))
        Util.Env.ConfigVoIP.linefunc3 = CheckLineButtonValue(SelectedOr(LineFuncComboBox3, Util.Env.ConfigVoIP.linefunc3))
        Util.Env.ConfigVoIP.linefunc4 = CheckLineButtonValue(SelectedOr(LineFuncComboBox4, Util.Env.ConfigVoIP.linefunc4))
        Util.Env.ConfigVoIP.linefunc5 = CheckLineButtonValue(SelectedOr(LineFuncComboBox5, Util.Env.ConfigVoIP.linefunc5))
        Util.Env.ConfigVoIP.linefunc6 = CheckLineButtonValue(SelectedOr(LineFuncComboBox6, Util.Env.ConfigVoIP.linefunc6))
        Util.Env.ConfigVoIP.linefunc7 = CheckLineButtonValue(SelectedOr(LineFuncComboBox7, Util.Env.ConfigVoIP.linefunc7))
        Util.Env.ConfigVoIP.linefunc8 = CheckLineButtonValue(SelectedOr(LineFuncComboBox8, Util.Env.ConfigVoIP.linefunc8))
        Util.Env.ConfigVoIP.linefunc9 = CheckLineButtonValue(SelectedOr(LineFuncComboBox9, Util.Env.ConfigVoIP.linefunc9))
        Util.Env.ConfigVoIP.linefunc10 = CheckLineButtonValue(SelectedOr(LineFuncComboBox10, Util.Env.ConfigVoIP.linefunc10))
        Util.Env.ConfigVoIP.linefunc11 = CheckLineButtonValue(SelectedOr(LineFuncComboBox11, Util.Env.ConfigVoIP.linefunc11))
        Util.Env.ConfigVoIP.linefunc12 = CheckLineButtonValue(SelectedOr(LineFuncComboBox12, Util.Env.ConfigVoIP.linefunc12))
        Util.Env.ConfigVoIP.linefunc13 = CheckLineButtonValue(SelectedOr(LineFuncComboBox13, Util.Env.ConfigVoIP.linefunc13))
        Util.Env.ConfigVoIP.linefunc14 = CheckLineButtonValue(SelectedOr(LineFuncComboBox14, Util.Env.ConfigVoIP.linefunc14))
        Util.Env.ConfigVoIP.linefunc15 = CheckLineButtonValue(SelectedOr(LineFuncComboBox15, Util.Env.ConfigVoIP.linefunc15))
        Util.Env.ConfigVoIP.linefunc16 = CheckLineButtonValue(SelectedOr(LineFuncComboBox16, Util.Env.ConfigVoIP.linefunc16))
        Util.Env.ConfigVoIP.linefunc17 = CheckLineButtonValue(SelectedOr(LineFuncComboBox17, Util.Env.ConfigVoIP.linefunc17))
        Util.Env.ConfigVoIP.linefunc18 = CheckLineButtonValue(SelectedOr(LineFuncComboBox18, Util.Env.ConfigVoIP.linefunc18))
        Util.Env.ConfigVoIP.linefunc19 = CheckLineButtonValue(SelectedOr(LineFuncComboBox19, Util.Env.ConfigVoIP.linefunc19))
        Util.Env.ConfigVoIP.linefunc20 = CheckLineButtonValue(SelectedOr(LineFuncComboBox20, Util.Env.ConfigVoIP.linefunc20))
        Util.Env.ConfigVoIP.linefunc21 = CheckLineButtonValue(SelectedOr(LineFuncComboBox21, Util.Env.ConfigVoIP.linefunc21))
        Util.Env.ConfigVoIP.linefunc22 = CheckLineButtonValue(SelectedOr(LineFuncComboBox22, Util.Env.ConfigVoIP.linefunc22))
        Util.Env.ConfigVoIP.linefunc23 = CheckLineButtonValue(SelectedOr(LineFuncComboBox23, Util.Env.ConfigVoIP.linefunc23))
        Util.Env.ConfigVoIP.linefunc24 = CheckLineButtonValue(SelectedOr(LineFuncComboBox24, Util.Env.ConfigVoIP.linefunc24))
        Util.Env.ConfigVoIP.linefunc25 = CheckLineButtonValue(SelectedOr(LineFuncComboBox25, Util.Env.ConfigVoIP.linefunc25))
        Util.Env.ConfigVoIP.linefunc26 = CheckLineButtonValue(SelectedOr(LineFuncComboBox26, Util.Env.ConfigVoIP.linefunc26))
        Util.Env.ConfigVoIP.linefunc27 = CheckLineButtonValue(SelectedOr(LineFuncComboBox27, Util.Env.ConfigVoIP.linefunc27))
        Util.Env.ConfigVoIP.linefunc28 = CheckLineButtonValue(SelectedOr(LineFuncComboBox28, Util.Env.ConfigVoIP.linefunc28))
        Util.Env.ConfigVoIP.linefunc29 = CheckLineButtonValue(SelectedOr(LineFuncComboBox29, Util.Env.ConfigVoIP.linefunc29))
        Util.Env.ConfigVoIP.linefunc30 = CheckLineButtonValue(SelectedOr(LineFuncComboBox30, Util.Env.ConfigVoIP.linefunc30))
        Util.Env.ConfigVoIP.linefunc31 = CheckLineButtonValue(SelectedOr(LineFuncComboBox31, Util.Env.ConfigVoIP.linefunc31))
        Util.Env.ConfigVoIP.linefunc32 = CheckLineButtonValue(SelectedOr(LineFuncComboBox32, Util.Env.ConfigVoIP.linefunc32))
        Util.Env.ConfigVoIP.linefunc33 = CheckLineButtonValue(SelectedOr(LineFuncComboBox33, Util.Env.ConfigVoIP.linefunc33))
        Util.Env.ConfigVoIP.linefunc34 = CheckLineButtonValue(SelectedOr(LineFuncComboBox34, Util.Env.ConfigVoIP.linefunc34))
        Util.Env.ConfigVoIP.linefunc35 = CheckLineButtonValue(SelectedOr(LineFuncComboBox35, Util.Env.ConfigVoIP.linefunc35))
        Util.Env.ConfigVoIP.linefunc36 = CheckLineButtonValue(SelectedOr(LineFuncComboBox36, Util.Env.ConfigVoIP.linefunc36))
        Util.Env.ConfigVoIP.linefunc37 = CheckLineButtonValue(SelectedOr(LineFuncComboBox37, Util.Env.ConfigVoIP.linefunc37))
        Util.Env.ConfigVoIP.linefunc38 = CheckLineButtonValue(SelectedOr(LineFuncComboBox38, Util.Env.ConfigVoIP.linefunc38))
        Util.Env.ConfigVoIP.linefunc39 = CheckLineButtonValue(SelectedOr(LineFuncComboBox39, Util.Env.ConfigVoIP.linefunc39))
        Util.Env.ConfigVoIP.linefunc40 = CheckLineButtonValue(SelectedOr(LineFuncComboBox40, Util.Env.ConfigVoIP.linefunc40))
        Util.Env.ConfigVoIP.linefunc41 = CheckLineButtonValue(SelectedOr(LineFuncComboBox41, Util.Env.ConfigVoIP.linefunc41))
        Util.Env.ConfigVoIP.linefunc42 = CheckLineButtonValue(SelectedOr(LineFuncComboBox42, Util.Env.ConfigVoIP.linefunc42))
        Util.Env.ConfigVoIP.linefunc43 = CheckLineButtonValue(SelectedOr(LineFuncComboBox43, Util.Env.ConfigVoIP.linefunc43))
        Util.Env.ConfigVoIP.linefunc44 = CheckLineButtonValue(SelectedOr(LineFuncComboBox44, Util.Env.ConfigVoIP.linefunc44))
        Util.Env.ConfigVoIP.linefunc45 = CheckLineButtonValue(SelectedOr(LineFuncComboBox45, Util.Env.ConfigVoIP.linefunc45))
        Util.Env.ConfigVoIP.linefunc46 = CheckLineButtonValue(SelectedOr(LineFuncComboBox46, Util.Env.ConfigVoIP.linefunc46))
        Util.Env.ConfigVoIP.linefunc47 = CheckLineButtonValue(SelectedOr(LineFuncComboBox47, Util.Env.ConfigVoIP.linefunc47))
        Util.Env.ConfigVoIP.linefunc48 = CheckLineButtonValue(SelectedOr(LineFuncComboBox48, Util.Env.ConfigVoIP.linefunc48))
        Util.Env.ConfigVoIP.linefunc49 = CheckLineButtonValue(SelectedOr(LineFuncComboBox49, Util.Env.ConfigVoIP.linefunc49))
        Util.Env.ConfigVoIP.linefunc50 = CheckLineButtonValue(SelectedOr(LineFuncComboBox50, Util.Env.ConfigVoIP.linefunc50))
        Util.Env.ConfigVoIP.linefunc51 = CheckLineButtonValue(SelectedOr(LineFuncComboBox51, Util.Env.ConfigVoIP.linefunc51))
        Util.Env.ConfigVoIP.linefunc52 = CheckLineButtonValue(SelectedOr(LineFuncComboBox52, Util.Env.ConfigVoIP.linefunc52))
        Util.Env.ConfigVoIP.linefunc53 = CheckLineButtonValue(SelectedOr(LineFuncComboBox53, Util.Env.ConfigVoIP.linefunc53))
        Util.Env.ConfigVoIP.linefunc54 = CheckLineButtonValue(SelectedOr(LineFuncComboBox54, Util.Env.ConfigVoIP.linefunc54))
        Util.Env.ConfigVoIP.linefunc55 = CheckLineButtonValue(SelectedOr(LineFuncComboBox55, Util.Env.ConfigVoIP.linefunc55))
        Util.Env.ConfigVoIP.linefunc56 = CheckLineButtonValue(SelectedOr(LineFuncComboBox56, Util.Env.ConfigVoIP.linefunc56))
        Util.Env.ConfigVoIP.linefunc57 = CheckLineButtonValue(SelectedOr(LineFuncComboBox57, Util.Env.ConfigVoIP.linefunc57))
        Util.Env.ConfigVoIP.linefunc58 = CheckLineButtonValue(SelectedOr(LineFuncComboBox58, Util.Env.ConfigVoIP.linefunc58))
        Util.Env.ConfigVoIP.linefunc59 = CheckLineButtonValue(SelectedOr(LineFuncComboBox59, Util.Env.ConfigVoIP.linefunc59))
        Util.Env.ConfigVoIP.linefunc60 = CheckLineButtonValue(SelectedOr(LineFuncComboBox60, Util.Env.ConfigVoIP.linefunc60))

        ' The two panel flags are written last. Like the other flags, each is "1" only when its On
        ' button is checked.
        Util.Env.ConfigVoIP.linepanel_dispinit = IIf(LastDialPanelDisplaySaveOnRadioButton.Checked, "1", "0")
        Util.Env.ConfigVoIP.linepanel_dispcalled = IIf(CalledDialPanelDisplayOnRadioButton.Checked, "1", "0")
    End Sub

    ''' <summary>
    ''' The value of the item that the list shows, or the saved value where it shows none.
    ''' </summary>
    Private Function SelectedOr(ByVal list As ComboBox, ByVal saved As String) As String
        ' SelectedValue is Nothing when the combo shows no item, and this is the only case in
        ' which the saved string is returned. An empty string is not Nothing, so a selected item
        ' whose value is "" is returned as "".
        If list.SelectedValue Is Nothing Then
            Return saved
        End If
        ' SelectedValue is an Object, and returning it as String relies on Option Strict Off. An
        ' Integer value of 3 becomes "3". A DBNull value is not Nothing, so it passes the test
        ' above, and the conversion throws InvalidCastException.
        Return list.SelectedValue
    End Function
    '...................................................................................................

#End Region

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Settings
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because the controls are WithEvents fields, assigning another control to one of them moves
    ''' its Handles-bound event handlers to the new control. The old control no longer raises them
    ''' into this form.
    ''' </summary>
    Friend WithEvents OKButton As Button
    Friend WithEvents ExitButton As Button
    Friend WithEvents FormSplitContainer As SplitContainer
    Friend WithEvents SettingsTabControl As TabControl
    Friend WithEvents AppTab As TabPage
    Friend WithEvents AutoUpdateGroup As GroupBox
    ''' <summary>
    ''' When a RadioButton with AutoCheck on is checked, WinForms clears the other radio buttons
    ''' that have the same parent control. An Off/On pair like this one therefore stays exclusive
    ''' only while both buttons sit in a container that holds no other radio buttons.
    ''' </summary>
    Friend WithEvents AutoUpdateOffRadioButton As RadioButton
    Friend WithEvents AutoUpdateOnRadioButton As RadioButton
    Friend WithEvents RingtoneOutputGroup As GroupBox
    ''' <summary>
    ''' Radio exclusivity follows the parent control. If the UseUSBPhone buttons sit in this Panel
    ''' and the UsePC buttons sit in PCSpeakerPanel, each pair keeps its own checked button. Moving
    ''' one of these buttons to another parent makes it join whatever radio group that parent holds.
    ''' </summary>
    Friend WithEvents USBPhonePanel As Panel
    Friend WithEvents UseUSBPhoneOffRadioButton As RadioButton
    Friend WithEvents UseUSBPhoneOnRadioButton As RadioButton
    Friend WithEvents PCSpeakerPanel As Panel
    Friend WithEvents UsePCOffRadioButton As RadioButton
    Friend WithEvents UsePCOnRadioButton As RadioButton
    Friend WithEvents DefaultRingtoneGroup As GroupBox
    Friend WithEvents ExternalRingtoneComboBox As ComboBox
    Friend WithEvents InternalRingtoneComboBox As ComboBox
    Friend WithEvents ExternalRingtoneLabel As Label
    Friend WithEvents InternalRingtoneLabel As Label
    Friend WithEvents DebugModeGroupBox As GroupBox
    Friend WithEvents DebugModeComboBox As ComboBox
    Friend WithEvents ShowWindowGroup As GroupBox
    Friend WithEvents ShowWindowOffRadioButton As RadioButton
    Friend WithEvents ShowWindowOnRadioButton As RadioButton
    Friend WithEvents AutomaticTerminationGroup As GroupBox
    Friend WithEvents TerminationOffRadioButton As RadioButton
    Friend WithEvents TerminationOnRadioButton As RadioButton
    ''' <summary>
    ''' Text holds whatever was typed, as a string. Integer.Parse throws FormatException on letters
    ''' and OverflowException on digit runs above 2147483647. MatchNumeric screens out letters but
    ''' accepts a value such as 3000000000, so a pattern match alone does not make a value safe to
    ''' parse as an Integer.
    ''' </summary>
    Friend WithEvents OffTimeTextBox As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents SkinThemeGroup As GroupBox
    Friend WithEvents SkinComboBox As ComboBox
    Friend WithEvents AudioDeviceGroup As GroupBox
    Friend WithEvents InputComboBox As ComboBox
    Friend WithEvents OutputComboBox As ComboBox
    Friend WithEvents AudioInputLabel As Label
    Friend WithEvents AudioOutputLabel As Label
    Friend WithEvents CallerRingPriorityGroup As GroupBox
    Friend WithEvents CallerRingInRadioButton As RadioButton
    Friend WithEvents CallerRingOutRadioButton As RadioButton
    Friend WithEvents CallerRingTextBox As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents AccountTab As TabPage
    Friend WithEvents LocalPortGroup As GroupBox
    Friend WithEvents RTPHyphenLabel As Label
    ''' <summary>
    ''' With RTPHyphenLabel between them, RTPPortTextBox1 and RTPPortTextBox2 read as a start port
    ''' and an end port. MatchNumeric checks only the form of the text: "0", "007" and "70000" all
    ''' pass it. Limits such as the 65535 top of a UDP port, or a start no higher than the end, are
    ''' outside what that pattern checks.
    ''' </summary>
    Friend WithEvents RTPPortTextBox2 As TextBox
    Friend WithEvents RTPPortTextBox1 As TextBox
    Friend WithEvents ServerLabel4 As Label
    Friend WithEvents ClientPortTextBox As TextBox
    Friend WithEvents ServerLabel3 As Label
    Friend WithEvents AccountGroup As GroupBox
    Friend WithEvents ServerGroup As GroupBox
    Friend WithEvents SelectedAccountLabel As Label
    Friend WithEvents AccountComboBox As ComboBox
    Friend WithEvents ClientGroup As GroupBox
    Friend WithEvents ParkedCallsTextBox As TextBox
    Friend WithEvents ClientLabel6 As Label
    Friend WithEvents RegisterExpiresTextBox As TextBox
    Friend WithEvents ClientLabel5 As Label
    ''' <summary>
    ''' PasswordChar and UseSystemPasswordChar change only what is drawn, and Text still returns the
    ''' characters as typed. If MatchAlphanumeric is applied here, symbols such as "!" or "#" make
    ''' the whole value fail.
    ''' </summary>
    Friend WithEvents PasswordTextBox As TextBox
    Friend WithEvents ClientLabel4 As Label
    Friend WithEvents AuthIDTextBox As TextBox
    Friend WithEvents ClientLabel3 As Label
    ''' <summary>
    ''' MatchNumeric and MatchNumericAsterisk both reject "+", "-", spaces and parentheses, so a
    ''' number typed as 012-345 fails either pattern. Only digits get through the first pattern, and
    ''' only digits and asterisks get through the second.
    ''' </summary>
    Friend WithEvents PhoneNumberTextBox As TextBox
    Friend WithEvents ClientLabel2 As Label
    Friend WithEvents UserNameTextBox As TextBox
    Friend WithEvents ClientLabel1 As Label
    Friend WithEvents LineTab As TabPage
    Friend WithEvents RingtoneUsbComboBox As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents CalledDialPanelDisplayGroupBox As GroupBox
    Friend WithEvents CalledDialPanelDisplayOffRadioButton As RadioButton
    Friend WithEvents CalledDialPanelDisplayOnRadioButton As RadioButton
    Friend WithEvents LastDialPanelDisplaySaveGroupBox As GroupBox
    Friend WithEvents LastDialPanelDisplaySaveOffRadioButton As RadioButton
    Friend WithEvents LastDialPanelDisplaySaveOnRadioButton As RadioButton
    Friend WithEvents ServerPortTextBox As TextBox
    Friend WithEvents ServerLabel2 As Label
    Friend WithEvents GroupBox1 As GroupBox
    ''' <summary>
    ''' ServerIpAddrBox and PopUpIpAddrBox are the address inputs that the dotted-quad check
    ''' MatchIPv4 below applies to. MatchIPv4 has no way to accept host names.
    ''' </summary>
    Friend WithEvents ServerIpAddrBox As IPAddrBox
    Friend WithEvents IPAddressManualRadioButton As RadioButton
    Friend WithEvents IPAddressPopupRadioButton As RadioButton
    Friend WithEvents VoiceMailTextBox As TextBox
    Friend WithEvents ClientLabel7 As Label
    Friend WithEvents PopupGroup As GroupBox
    Friend WithEvents PopUpOffRadioButton As RadioButton
    Friend WithEvents PopUpOnRadioButton As RadioButton
    Friend WithEvents PopUpSettingsGroupBox As GroupBox
    Friend WithEvents PopUpLabel3 As Label
    Friend WithEvents PopUpLabel2 As Label
    Friend WithEvents PopUpKeepaliveTextBox As TextBox
    Friend WithEvents PopUpPortTextBox As TextBox
    Friend WithEvents PopUpLabel1 As Label
    Friend WithEvents PopUpIpAddrBox As IPAddrBox
    Friend WithEvents PopUpLabel4 As Label
    ''' <summary>
    ''' CheckBox.Checked is True for both the Checked and the Indeterminate states. Code that has to
    ''' tell those two apart must read CheckState instead.
    ''' </summary>
    Friend WithEvents PopUpNatCheckBox As CheckBox
    Friend WithEvents PopUpLabel0 As Label
    Friend WithEvents LineButtonGroup As GroupBox
    Friend WithEvents LineButtonPanel As Panel
    ''' <summary>
    ''' Line rows are numbered 1 to 60. Each number appears exactly once as a LineTextBox, a
    ''' LineNameTextBox, a LineFuncComboBox and a LineRingComboBox, which makes 240 row controls.
    ''' They are separate fields rather than an array, so code that touches every row needs one
    ''' statement per control or a lookup by control Name. A lookup by Name works only while each
    ''' control's Name matches its row number.
    ''' </summary>
    Friend WithEvents LineFuncComboBox24 As ComboBox
    Friend WithEvents LineFuncComboBox23 As ComboBox
    Friend WithEvents LineFuncComboBox22 As ComboBox
    Friend WithEvents LineFuncComboBox21 As ComboBox
    Friend WithEvents LineFuncComboBox20 As ComboBox
    Friend WithEvents LineFuncComboBox19 As ComboBox
    Friend WithEvents LineFuncComboBox18 As ComboBox
    Friend WithEvents LineFuncComboBox17 As ComboBox
    Friend WithEvents LineFuncComboBox16 As ComboBox
    Friend WithEvents LineFuncComboBox15 As ComboBox
    Friend WithEvents LineFuncComboBox14 As ComboBox
    Friend WithEvents LineFuncComboBox13 As ComboBox
    Friend WithEvents LineNameTextBox24 As TextBox
    Friend WithEvents LineNameTextBox23 As TextBox
    Friend WithEvents LineNameTextBox22 As TextBox
    Friend WithEvents LineNameTextBox21 As TextBox
    Friend WithEvents LineNameTextBox20 As TextBox
    Friend WithEvents LineNameTextBox19 As TextBox
    Friend WithEvents LineNameTextBox18 As TextBox
    Friend WithEvents LineNameTextBox17 As TextBox
    Friend WithEvents LineNameTextBox16 As TextBox
    Friend WithEvents LineNameTextBox15 As TextBox
    Friend WithEvents LineNameTextBox14 As TextBox
    Friend WithEvents LineNameTextBox13 As TextBox
    ''' <summary>
    ''' Each of rows 24 down to 14 is declared beside a generic label, from Label3 to Label13:
    ''' LineTextBox24 with Label3 and LineTextBox14 with Label13. Row 13 takes Label15, because
    ''' Label14 sits with CallerRingTextBox. A label number therefore does not give its row by any
    ''' fixed offset in this block.
    ''' </summary>
    Friend WithEvents LineTextBox24 As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents LineTextBox23 As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents LineTextBox22 As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents LineTextBox21 As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents LineTextBox20 As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents LineTextBox19 As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents LineTextBox18 As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents LineTextBox17 As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents LineTextBox16 As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents LineTextBox15 As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents LineTextBox14 As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents LineTextBox13 As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents GroupBox2 As GroupBox
    ''' <summary>
    ''' Combo boxes that take the same DataTable directly as DataSource share one CurrencyManager
    ''' from the form's BindingContext. If the LineRing boxes are bound to one shared table,
    ''' choosing an item in one box moves all the others with it. To select independently, each box
    ''' would need its own BindingSource or its own copy of the table.
    ''' </summary>
    Friend WithEvents LineRingComboBox1 As ComboBox
    Friend WithEvents LineRingComboBox2 As ComboBox
    Friend WithEvents LineRingComboBox3 As ComboBox
    Friend WithEvents LineRingComboBox4 As ComboBox
    Friend WithEvents LineRingComboBox5 As ComboBox
    Friend WithEvents LineRingComboBox6 As ComboBox
    Friend WithEvents LineRingComboBox7 As ComboBox
    Friend WithEvents LineRingComboBox8 As ComboBox
    Friend WithEvents LineRingComboBox9 As ComboBox
    Friend WithEvents LineRingComboBox10 As ComboBox
    ''' <summary>
    ''' The order in which these fields are declared has no effect on layout, tab order or event
    ''' wiring. Location, TabIndex and the order in which controls are added to their parent decide
    ''' those, so LineRingComboBox12 being declared before LineRingComboBox11 changes nothing on
    ''' screen.
    ''' </summary>
    Friend WithEvents LineRingComboBox12 As ComboBox
    Friend WithEvents LineRingComboBox11 As ComboBox
    Friend WithEvents LineRingComboBox13 As ComboBox
    Friend WithEvents LineRingComboBox14 As ComboBox
    Friend WithEvents LineRingComboBox15 As ComboBox
    Friend WithEvents LineRingComboBox16 As ComboBox
    Friend WithEvents LineRingComboBox17 As ComboBox
    Friend WithEvents LineRingComboBox18 As ComboBox
    Friend WithEvents LineRingComboBox19 As ComboBox
    Friend WithEvents LineRingComboBox20 As ComboBox
    Friend WithEvents LineRingComboBox21 As ComboBox
    Friend WithEvents LineRingComboBox22 As ComboBox
    Friend WithEvents LineRingComboBox23 As ComboBox
    Friend WithEvents LineRingComboBox24 As ComboBox
    Friend WithEvents LineDeviceComboBox As ComboBox
    Friend WithEvents TitleLineDeviceLabel As Label
    Friend WithEvents TitleLineFuncLabel As Label
    Friend WithEvents LineFuncComboBox12 As ComboBox
    Friend WithEvents LineFuncComboBox11 As ComboBox
    Friend WithEvents LineFuncComboBox10 As ComboBox
    Friend WithEvents LineFuncComboBox9 As ComboBox
    Friend WithEvents LineFuncComboBox8 As ComboBox
    Friend WithEvents LineFuncComboBox7 As ComboBox
    Friend WithEvents LineFuncComboBox6 As ComboBox
    Friend WithEvents LineFuncComboBox5 As ComboBox
    Friend WithEvents LineFuncComboBox4 As ComboBox
    Friend WithEvents LineFuncComboBox3 As ComboBox
    Friend WithEvents LineFuncComboBox2 As ComboBox
    Friend WithEvents LineFuncComboBox1 As ComboBox
    Friend WithEvents LineNameTextBox12 As TextBox
    Friend WithEvents LineNameTextBox11 As TextBox
    Friend WithEvents LineNameTextBox10 As TextBox
    Friend WithEvents LineNameTextBox9 As TextBox
    Friend WithEvents LineNameTextBox8 As TextBox
    Friend WithEvents LineNameTextBox7 As TextBox
    Friend WithEvents LineNameTextBox6 As TextBox
    Friend WithEvents LineNameTextBox5 As TextBox
    Friend WithEvents LineNameTextBox4 As TextBox
    Friend WithEvents LineNameTextBox3 As TextBox
    Friend WithEvents LineNameTextBox2 As TextBox
    Friend WithEvents LineNameTextBox1 As TextBox
    Friend WithEvents TitleLineNameLabel As Label
    Friend WithEvents TitleNumberLabel As Label
    ''' <summary>
    ''' Rows 1 to 12 pair each LineTextBoxN with the LineLabelN of the same number. The higher rows
    ''' use generic LabelN names whose numbers are shifted.
    ''' </summary>
    Friend WithEvents LineTextBox12 As TextBox
    Friend WithEvents LineLabel12 As Label
    Friend WithEvents LineTextBox11 As TextBox
    Friend WithEvents LineLabel11 As Label
    Friend WithEvents LineTextBox10 As TextBox
    Friend WithEvents LineLabel10 As Label
    Friend WithEvents LineTextBox9 As TextBox
    Friend WithEvents LineLabel9 As Label
    Friend WithEvents LineTextBox8 As TextBox
    Friend WithEvents LineLabel8 As Label
    Friend WithEvents LineTextBox7 As TextBox
    Friend WithEvents LineLabel7 As Label
    Friend WithEvents LineTextBox6 As TextBox
    Friend WithEvents LineLabel6 As Label
    Friend WithEvents LineTextBox5 As TextBox
    Friend WithEvents LineLabel5 As Label
    Friend WithEvents LineTextBox4 As TextBox
    Friend WithEvents LineLabel4 As Label
    Friend WithEvents LineTextBox3 As TextBox
    Friend WithEvents LineLabel3 As Label
    Friend WithEvents LineTextBox2 As TextBox
    Friend WithEvents LineLabel2 As Label
    Friend WithEvents LineTextBox1 As TextBox
    Friend WithEvents LineLabel1 As Label
    Friend WithEvents LanguageGroupBox As GroupBox
    Friend WithEvents LanguageComboBox As ComboBox
    Friend WithEvents TennantCodeTextBox As TextBox
    Friend WithEvents ClientLabel8 As Label
    ''' <summary>
    ''' A RadioButton with AutoCheck cannot be cleared by clicking it again. It is unchecked only
    ''' when another radio button in the same parent is checked, or when code sets Checked to False.
    ''' This matters if it shares a container with IPAddressManualRadioButton or
    ''' IPAddressPopupRadioButton.
    ''' </summary>
    Friend WithEvents DomainManualRadioButton As RadioButton
    Friend WithEvents DomainBox As TextBox
    Friend WithEvents CTIGroupBox As GroupBox
    Friend WithEvents CtiTimingGroupBox As GroupBox
    ''' <summary>
    ''' Disabling a container grays every control inside it but leaves each RadioButton's Checked
    ''' value as it was. If CtiTimingGroupBox holds these two buttons and is disabled along with
    ''' turning CTI off, the previously chosen timing comes back unchanged when the group is enabled
    ''' again.
    ''' </summary>
    Friend WithEvents CTI_IncomRadioButton As RadioButton
    Friend WithEvents CTI_ConRadioButton As RadioButton
    Friend WithEvents CTIOffRadioButton As RadioButton
    Friend WithEvents CTIOnRadioButton As RadioButton
    Friend WithEvents URLTextBox As TextBox
    Friend WithEvents CTILabel1 As Label
    Friend WithEvents URLLabel As Label
    Friend WithEvents CTILabel3 As Label
    Friend WithEvents CTILabel2 As Label
    Friend WithEvents CloudGroupBox As GroupBox
    Friend WithEvents CloudPasswordTextBox As TextBox
    Friend WithEvents CloudPasswordLabel As Label
    Friend WithEvents CloudUserIdTextBox As TextBox
    Friend WithEvents CloudUserIdLabel As Label
    Friend WithEvents CustomerIdTextBox As TextBox
    Friend WithEvents CustomerIdLabel As Label
    Friend WithEvents LineFuncComboBox36 As ComboBox
    Friend WithEvents LineNameTextBox36 As TextBox
    Friend WithEvents LineTextBox36 As TextBox
    ''' <summary>
    ''' Rows 25 to 60 are declared in groups of four, in the order Func, Name, Text and then a Label
    ''' numbered nine below the row. For example, row 36 has Label27 and row 25 has Label16. The
    ''' groups run downward from 36 to 25 and then upward from 37 to 60, where row 60 has Label51.
    ''' </summary>
    Friend WithEvents Label27 As Label
    Friend WithEvents LineFuncComboBox35 As ComboBox
    Friend WithEvents LineNameTextBox35 As TextBox
    Friend WithEvents LineTextBox35 As TextBox
    Friend WithEvents Label26 As Label
    Friend WithEvents LineFuncComboBox34 As ComboBox
    Friend WithEvents LineNameTextBox34 As TextBox
    Friend WithEvents LineTextBox34 As TextBox
    Friend WithEvents Label25 As Label
    Friend WithEvents LineFuncComboBox33 As ComboBox
    Friend WithEvents LineNameTextBox33 As TextBox
    Friend WithEvents LineTextBox33 As TextBox
    Friend WithEvents Label24 As Label
    Friend WithEvents LineFuncComboBox32 As ComboBox
    Friend WithEvents LineNameTextBox32 As TextBox
    Friend WithEvents LineTextBox32 As TextBox
    Friend WithEvents Label23 As Label
    Friend WithEvents LineFuncComboBox31 As ComboBox
    Friend WithEvents LineNameTextBox31 As TextBox
    Friend WithEvents LineTextBox31 As TextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents LineFuncComboBox30 As ComboBox
    Friend WithEvents LineNameTextBox30 As TextBox
    Friend WithEvents LineTextBox30 As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents LineFuncComboBox29 As ComboBox
    Friend WithEvents LineNameTextBox29 As TextBox
    Friend WithEvents LineTextBox29 As TextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents LineFuncComboBox28 As ComboBox
    Friend WithEvents LineNameTextBox28 As TextBox
    Friend WithEvents LineTextBox28 As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents LineFuncComboBox27 As ComboBox
    Friend WithEvents LineNameTextBox27 As TextBox
    Friend WithEvents LineTextBox27 As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents LineFuncComboBox26 As ComboBox
    Friend WithEvents LineNameTextBox26 As TextBox
    Friend WithEvents LineTextBox26 As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents LineFuncComboBox25 As ComboBox
    Friend WithEvents LineNameTextBox25 As TextBox
    Friend WithEvents LineTextBox25 As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents LineFuncComboBox37 As ComboBox
    Friend WithEvents LineNameTextBox37 As TextBox
    Friend WithEvents LineTextBox37 As TextBox
    Friend WithEvents Label28 As Label
    Friend WithEvents LineFuncComboBox38 As ComboBox
    Friend WithEvents LineNameTextBox38 As TextBox
    Friend WithEvents LineTextBox38 As TextBox
    Friend WithEvents Label29 As Label
    Friend WithEvents LineFuncComboBox39 As ComboBox
    Friend WithEvents LineNameTextBox39 As TextBox
    Friend WithEvents LineTextBox39 As TextBox
    Friend WithEvents Label30 As Label
    Friend WithEvents LineFuncComboBox40 As ComboBox
    Friend WithEvents LineNameTextBox40 As TextBox
    Friend WithEvents LineTextBox40 As TextBox
    Friend WithEvents Label31 As Label
    Friend WithEvents LineFuncComboBox41 As ComboBox
    Friend WithEvents LineNameTextBox41 As TextBox
    Friend WithEvents LineTextBox41 As TextBox
    Friend WithEvents Label32 As Label
    Friend WithEvents LineFuncComboBox42 As ComboBox
    Friend WithEvents LineNameTextBox42 As TextBox
    Friend WithEvents LineTextBox42 As TextBox
    Friend WithEvents Label33 As Label
    Friend WithEvents LineFuncComboBox43 As ComboBox
    Friend WithEvents LineNameTextBox43 As TextBox
    Friend WithEvents LineTextBox43 As TextBox
    Friend WithEvents Label34 As Label
    Friend WithEvents LineFuncComboBox44 As ComboBox
    Friend WithEvents LineNameTextBox44 As TextBox
    Friend WithEvents LineTextBox44 As TextBox
    Friend WithEvents Label35 As Label
    Friend WithEvents LineFuncComboBox45 As ComboBox
    Friend WithEvents LineNameTextBox45 As TextBox
    Friend WithEvents LineTextBox45 As TextBox
    Friend WithEvents Label36 As Label
    Friend WithEvents LineFuncComboBox46 As ComboBox
    Friend WithEvents LineNameTextBox46 As TextBox
    Friend WithEvents LineTextBox46 As TextBox
    Friend WithEvents Label37 As Label
    Friend WithEvents LineFuncComboBox47 As ComboBox
    Friend WithEvents LineNameTextBox47 As TextBox
    Friend WithEvents LineTextBox47 As TextBox
    Friend WithEvents Label38 As Label
    Friend WithEvents LineFuncComboBox48 As ComboBox
    Friend WithEvents LineNameTextBox48 As TextBox
    Friend WithEvents LineTextBox48 As TextBox
    Friend WithEvents Label39 As Label
    Friend WithEvents LineFuncComboBox49 As ComboBox
    Friend WithEvents LineNameTextBox49 As TextBox
    Friend WithEvents LineTextBox49 As TextBox
    Friend WithEvents Label40 As Label
    Friend WithEvents LineFuncComboBox50 As ComboBox
    Friend WithEvents LineNameTextBox50 As TextBox
    Friend WithEvents LineTextBox50 As TextBox
    Friend WithEvents Label41 As Label
    Friend WithEvents LineFuncComboBox51 As ComboBox
    Friend WithEvents LineNameTextBox51 As TextBox
    Friend WithEvents LineTextBox51 As TextBox
    Friend WithEvents Label42 As Label
    Friend WithEvents LineFuncComboBox52 As ComboBox
    Friend WithEvents LineNameTextBox52 As TextBox
    Friend WithEvents LineTextBox52 As TextBox
    Friend WithEvents Label43 As Label
    Friend WithEvents LineFuncComboBox53 As ComboBox
    Friend WithEvents LineNameTextBox53 As TextBox
    Friend WithEvents LineTextBox53 As TextBox
    Friend WithEvents Label44 As Label
    Friend WithEvents LineFuncComboBox54 As ComboBox
    Friend WithEvents LineNameTextBox54 As TextBox
    Friend WithEvents LineTextBox54 As TextBox
    Friend WithEvents Label45 As Label
    Friend WithEvents LineFuncComboBox55 As ComboBox
    Friend WithEvents LineNameTextBox55 As TextBox
    Friend WithEvents LineTextBox55 As TextBox
    Friend WithEvents Label46 As Label
    Friend WithEvents LineFuncComboBox56 As ComboBox
    Friend WithEvents LineNameTextBox56 As TextBox
    Friend WithEvents LineTextBox56 As TextBox
    Friend WithEvents Label47 As Label
    Friend WithEvents LineFuncComboBox57 As ComboBox
    Friend WithEvents LineNameTextBox57 As TextBox
    Friend WithEvents LineTextBox57 As TextBox
    Friend WithEvents Label48 As Label
    Friend WithEvents LineFuncComboBox58 As ComboBox
    Friend WithEvents LineNameTextBox58 As TextBox
    Friend WithEvents LineTextBox58 As TextBox
    Friend WithEvents Label49 As Label
    Friend WithEvents LineFuncComboBox59 As ComboBox
    Friend WithEvents LineNameTextBox59 As TextBox
    Friend WithEvents LineTextBox59 As TextBox
    Friend WithEvents Label50 As Label
    Friend WithEvents LineFuncComboBox60 As ComboBox
    Friend WithEvents LineNameTextBox60 As TextBox
    Friend WithEvents LineTextBox60 As TextBox
    Friend WithEvents Label51 As Label
    Friend WithEvents LineRingComboBox34 As ComboBox
    Friend WithEvents LineRingComboBox35 As ComboBox
    Friend WithEvents LineRingComboBox36 As ComboBox
    Friend WithEvents LineRingComboBox33 As ComboBox
    Friend WithEvents LineRingComboBox30 As ComboBox
    Friend WithEvents LineRingComboBox31 As ComboBox
    Friend WithEvents LineRingComboBox32 As ComboBox
    Friend WithEvents LineRingComboBox28 As ComboBox
    Friend WithEvents LineRingComboBox29 As ComboBox
    Friend WithEvents LineRingComboBox25 As ComboBox
    Friend WithEvents LineRingComboBox26 As ComboBox
    Friend WithEvents LineRingComboBox27 As ComboBox
    Friend WithEvents LineRingComboBox37 As ComboBox
    Friend WithEvents LineRingComboBox38 As ComboBox
    Friend WithEvents LineRingComboBox39 As ComboBox
    Friend WithEvents LineRingComboBox40 As ComboBox
    Friend WithEvents LineRingComboBox41 As ComboBox
    Friend WithEvents LineRingComboBox42 As ComboBox
    Friend WithEvents LineRingComboBox43 As ComboBox
    Friend WithEvents LineRingComboBox44 As ComboBox
    Friend WithEvents LineRingComboBox45 As ComboBox
    Friend WithEvents LineRingComboBox46 As ComboBox
    Friend WithEvents LineRingComboBox47 As ComboBox
    Friend WithEvents LineRingComboBox48 As ComboBox
    Friend WithEvents LineRingComboBox49 As ComboBox
    Friend WithEvents LineRingComboBox50 As ComboBox
    Friend WithEvents LineRingComboBox51 As ComboBox
    Friend WithEvents LineRingComboBox52 As ComboBox
    Friend WithEvents LineRingComboBox53 As ComboBox
    Friend WithEvents LineRingComboBox54 As ComboBox
    Friend WithEvents LineRingComboBox55 As ComboBox
    Friend WithEvents LineRingComboBox56 As ComboBox
    Friend WithEvents LineRingComboBox57 As ComboBox
    Friend WithEvents LineRingComboBox58 As ComboBox
    Friend WithEvents LineRingComboBox59 As ComboBox
    Friend WithEvents LineRingComboBox60 As ComboBox

    Const MatchIPv4 = "^(0|25[0-5]|((2[0-4]|1[0-9])[0-9])|[1-9][0-9]{0,1})\." & _
                     "((0|25[0-5]|((2[0-4]|1[0-9])[0-9])|[1-9][0-9]{0,1})\.){2}" & _
                     "(0|25[0-5]|((2[0-4]|1[0-9])[0-9])|[1-9][0-9]{0,1})$"

    ''' <summary>
    ''' Allows one or more ASCII digits only. An empty string fails because of the "+". Unlike "\d",
    ''' this class also rejects non-ASCII digits such as full-width ones.
    ''' </summary>
    Const MatchNumeric As String = "^[0-9]+$"
    ''' <summary>
    ''' Allows ASCII letters and digits only, with at least one character. Underscores, spaces,
    ''' hyphens and full-width characters all fail.
    ''' </summary>
    Const MatchAlphanumeric As String = "^[0-9a-zA-Z]+$"
    ''' <summary>
    ''' Like MatchNumeric but also lets "*" through, so star codes such as "*21" pass. It does not
    ''' check where the asterisk sits, so "1*2*" and "*" alone pass as well.
    ''' </summary>
    Const MatchNumericAsterisk As String = "^[0-9*]+$" '★ Add Ver2.7.6

    ''' <summary>
    ''' Declared with no access modifier, this and the other Const and Dim members here are Private
    ''' to Settings. Because it is a Const, its value is copied into each place that uses it when
    ''' the code is compiled.
    ''' </summary>
    Const WINNAME_GUI = "CloudPhoneBiz"

    ''' <summary>
    ''' RingtoneTable, RingLevelTable, UsbSelectTable, SpeakerTable, MicTable and the two line
    ''' function tables are Nothing until assigned. Binding a combo box to one before then leaves
    ''' the box without items.
    ''' </summary>
    Dim RingtoneTable As DataTable

    ''' <summary>
    ''' USB_OLD and USB_NEW are plain Integer codes. In VB, ReDim a(USB_MAX) makes USB_MAX + 1
    ''' elements, here 2, so USB_OLD and USB_NEW each index exactly one slot.
    ''' </summary>
    Const USB_OLD As Integer = 0
    Const USB_NEW As Integer = 1

    ''' <summary>
    ''' USB_MAX equals the highest USB kind value, so a loop from 0 To USB_MAX visits both USB_OLD
    ''' and USB_NEW. A new kind must keep the values contiguous and raise this bound.
    ''' </summary>
    Const USB_MAX As Integer = 1

    ''' <summary>
    ''' Matches the Win32 MAXPNAMELEN. The device name field in WAVEINCAPS and WAVEOUTCAPS holds 32
    ''' characters including the terminating null, so a longer device name arrives cut to 31
    ''' characters.
    ''' </summary>
    Const MAXPNAMELEN As Integer = 32


    ''' <summary>
    ''' Returns how many devices exist. Valid device IDs run from 0 to the count minus 1. A count of
    ''' 0 means there is no device, so a loop over IDs must then run zero times.
    ''' </summary>
    Private Declare Function waveInGetNumDevs Lib "winmm.dll" () As Integer
    ''' <summary>
    ''' Output devices are counted separately from input devices, and the two counts can differ. For
    ''' example, 2 inputs and 3 outputs give input IDs 0 to 1 and output IDs 0 to 2, so each list
    ''' has to loop over its own count.
    ''' </summary>
    Private Declare Function waveOutGetNumDevs Lib "winmm.dll" () As Integer

    ''' <summary>
    ''' The ANSI entry point returns the device name in the system code page, so characters outside
    ''' that code page do not survive. uSize must be the marshalled byte size of the structure. A
    ''' return of 0 (MMSYSERR_NOERROR) is the only success value, and on any other value the
    ''' structure contents are not meaningful.
    ''' </summary>
    Private Declare Function waveInGetDevCaps Lib "winmm.dll" _
      Alias "waveInGetDevCapsA" (ByVal uDeviceID As Integer, _
      ByRef lpCaps As WAVEINCAPS, ByVal uSize As Integer) As Integer
    ''' <summary>
    ''' Same size and return rules as waveInGetDevCaps. Output device IDs are numbered separately
    ''' from input device IDs, so an index from one list cannot be used with the other call.
    ''' </summary>
    Private Declare Function waveOutGetDevCaps Lib "winmm.dll" _
      Alias "waveOutGetDevCapsA" (ByVal uDeviceID As Integer, _
      ByRef lpCaps As WAVEOUTCAPS, ByVal uSize As Integer) As Integer

    Dim RingLevelTable As DataTable
    Dim UsbSelectTable As DataTable

    ''' <summary>
    ''' When a DataTable is used as a DataSource, the items keep the table's row order, so row 0
    ''' becomes SelectedIndex 0. If rows are added in winmm device-ID order starting at 0, the index
    ''' equals the device ID. Putting an extra row, such as a default entry, in front shifts every
    ''' device by one, so index 1 would then mean device 0.
    ''' </summary>
    Dim SpeakerTable As DataTable
    Dim MicTable As DataTable

    ''' <summary>
    ''' Class-level Integer fields start at 0, so before anything is saved these indexes point at
    ''' the first item rather than at "no selection".
    ''' </summary>
    Dim SavedAccountComboBoxIndex As Integer
    ''' <summary>
    ''' A saved index stays meaningful only while the combo box's item list keeps the same order and
    ''' length. If the list shrinks, for example from 5 items to 3, a saved index of 4 is past the
    ''' end. Setting SelectedIndex to it throws ArgumentOutOfRangeException, because only -1 through
    ''' Count - 1 are accepted.
    ''' </summary>
    Dim SavedRingtoneComboBoxIndex As Integer

    ''' <summary>
    ''' An index saved against one of these two tables names the same entry in the other table only
    ''' if both tables have the same rows in the same order.
    ''' </summary>
    Dim LineFuncDefaultTable As DataTable
    Dim LineFuncSelectTable As DataTable

    ''' <summary>
    ''' This array and UsbIndexSelected are Nothing until ReDim gives them a size. Indexing either
    ''' one before that throws a NullReferenceException.
    ''' </summary>
    Dim SavedLineFuncIndex() As Integer

    ''' <summary>
    ''' ReDim without Preserve throws away any earlier contents. ReDim UsbIndexSelected(USB_MAX)
    ''' gives indexes 0 through 1. If IndexSelected is a structure, each element starts at its
    ''' default field values; if it is a class, each element is Nothing until one is assigned.
    ''' </summary>
    Dim UsbIndexSelected() As IndexSelected


End Class

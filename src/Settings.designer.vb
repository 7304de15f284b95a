Partial Class Settings
    Inherits System.Windows.Forms.Form

    'メモリ: NOTE: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'メモリ: 変更するには、Windows フォーム デザイナを使用してください。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Settings))
        Me.FormSplitContainer = New System.Windows.Forms.SplitContainer()
        Me.SettingsTabControl = New System.Windows.Forms.TabControl()
        Me.AppTab = New System.Windows.Forms.TabPage()
        Me.LanguageGroupBox = New System.Windows.Forms.GroupBox()
        Me.LanguageComboBox = New System.Windows.Forms.ComboBox()
        Me.AutoUpdateGroup = New System.Windows.Forms.GroupBox()
        Me.AutoUpdateOffRadioButton = New System.Windows.Forms.RadioButton()
        Me.AutoUpdateOnRadioButton = New System.Windows.Forms.RadioButton()
        Me.RingtoneOutputGroup = New System.Windows.Forms.GroupBox()
        Me.USBPhonePanel = New System.Windows.Forms.Panel()
        Me.UseUSBPhoneOffRadioButton = New System.Windows.Forms.RadioButton()
        Me.UseUSBPhoneOnRadioButton = New System.Windows.Forms.RadioButton()
        Me.PCSpeakerPanel = New System.Windows.Forms.Panel()
        Me.UsePCOffRadioButton = New System.Windows.Forms.RadioButton()
        Me.UsePCOnRadioButton = New System.Windows.Forms.RadioButton()
        Me.DefaultRingtoneGroup = New System.Windows.Forms.GroupBox()
        Me.RingtoneUsbComboBox = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ExternalRingtoneComboBox = New System.Windows.Forms.ComboBox()
        Me.InternalRingtoneComboBox = New System.Windows.Forms.ComboBox()
        Me.ExternalRingtoneLabel = New System.Windows.Forms.Label()
        Me.InternalRingtoneLabel = New System.Windows.Forms.Label()
        Me.DebugModeGroupBox = New System.Windows.Forms.GroupBox()
        Me.DebugModeComboBox = New System.Windows.Forms.ComboBox()
        Me.ShowWindowGroup = New System.Windows.Forms.GroupBox()
        Me.ShowWindowOffRadioButton = New System.Windows.Forms.RadioButton()
        Me.ShowWindowOnRadioButton = New System.Windows.Forms.RadioButton()
        Me.AutomaticTerminationGroup = New System.Windows.Forms.GroupBox()
        Me.TerminationOffRadioButton = New System.Windows.Forms.RadioButton()
        Me.TerminationOnRadioButton = New System.Windows.Forms.RadioButton()
        Me.OffTimeTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SkinThemeGroup = New System.Windows.Forms.GroupBox()
        Me.SkinComboBox = New System.Windows.Forms.ComboBox()
        Me.AudioDeviceGroup = New System.Windows.Forms.GroupBox()
        Me.InputComboBox = New System.Windows.Forms.ComboBox()
        Me.OutputComboBox = New System.Windows.Forms.ComboBox()
        Me.AudioInputLabel = New System.Windows.Forms.Label()
        Me.AudioOutputLabel = New System.Windows.Forms.Label()
        Me.CallerRingPriorityGroup = New System.Windows.Forms.GroupBox()
        Me.CallerRingInRadioButton = New System.Windows.Forms.RadioButton()
        Me.CallerRingOutRadioButton = New System.Windows.Forms.RadioButton()
        Me.CallerRingTextBox = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LineTab = New System.Windows.Forms.TabPage()
        Me.LineButtonGroup = New System.Windows.Forms.GroupBox()
        Me.LineButtonPanel = New System.Windows.Forms.Panel()
        Me.LineFuncComboBox60 = New System.Windows.Forms.ComboBox()
        Me.LineNameTextBox60 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.LineNameTextBox59 = New System.Windows.Forms.TextBox()
        Me.LineTextBox60 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.LineFuncComboBox58 = New System.Windows.Forms.ComboBox()
        Me.LineFuncComboBox57 = New System.Windows.Forms.ComboBox()
        Me.LineNameTextBox58 = New System.Windows.Forms.TextBox()
        Me.LineFuncComboBox59 = New System.Windows.Forms.ComboBox()
        Me.LineTextBox58 = New System.Windows.Forms.TextBox()
        Me.LineTextBox59 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.LineNameTextBox57 = New System.Windows.Forms.TextBox()
        Me.LineTextBox57 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.LineFuncComboBox56 = New System.Windows.Forms.ComboBox()
        Me.LineNameTextBox56 = New System.Windows.Forms.TextBox()
        Me.LineTextBox56 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.LineFuncComboBox55 = New System.Windows.Forms.ComboBox()
        Me.LineNameTextBox55 = New System.Windows.Forms.TextBox()
        Me.LineTextBox55 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.LineFuncComboBox54 = New System.Windows.Forms.ComboBox()
        Me.LineNameTextBox54 = New System.Windows.Forms.TextBox()
        Me.LineTextBox54 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.LineFuncComboBox53 = New System.Windows.Forms.ComboBox()
        Me.LineNameTextBox53 = New System.Windows.Forms.TextBox()
        Me.LineTextBox53 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.LineFuncComboBox52 = New System.Windows.Forms.ComboBox()
        Me.LineNameTextBox52 = New System.Windows.Forms.TextBox()
        Me.LineTextBox52 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.LineFuncComboBox51 = New System.Windows.Forms.ComboBox()
        Me.LineNameTextBox51 = New System.Windows.Forms.TextBox()
        Me.LineTextBox51 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.LineFuncComboBox50 = New System.Windows.Forms.ComboBox()
        Me.LineNameTextBox50 = New System.Windows.Forms.TextBox()
        Me.LineTextBox50 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.LineFuncComboBox49 = New System.Windows.Forms.ComboBox()
        Me.LineNameTextBox49 = New System.Windows.Forms.TextBox()
        Me.LineTextBox49 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.LineFuncComboBox48 = New System.Windows.Forms.ComboBox()
        Me.LineNameTextBox48 = New System.Windows.Forms.TextBox()
        Me.LineTextBox48 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.LineFuncComboBox47 = New System.Windows.Forms.ComboBox()
        Me.LineNameTextBox47 = New System.Windows.Forms.TextBox()
        Me.LineTextBox47 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.LineFuncComboBox46 = New System.Windows.Forms.ComboBox()
        Me.LineNameTextBox46 = New System.Windows.Forms.TextBox()
        Me.LineTextBox46 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.LineFuncComboBox45 = New System.Windows.Forms.ComboBox()
        Me.LineNameTextBox45 = New System.Windows.Forms.TextBox()
        Me.LineTextBox45 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.LineFuncComboBox44 = New System.Windows.Forms.ComboBox()
        Me.LineNameTextBox44 = New System.Windows.Forms.TextBox()
        Me.LineTextBox44 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.LineFuncComboBox43 = New System.Windows.Forms.ComboBox()
        Me.LineNameTextBox43 = New System.Windows.Forms.TextBox()
        Me.LineTextBox43 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.LineFuncComboBox42 = New System.Windows.Forms.ComboBox()
        Me.LineNameTextBox42 = New System.Windows.Forms.TextBox()
        Me.LineTextBox42 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.LineFuncComboBox41 = New System.Windows.Forms.ComboBox()
        Me.LineNameTextBox41 = New System.Windows.Forms.TextBox()
        Me.LineTextBox41 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.LineFuncComboBox40 = New System.Windows.Forms.ComboBox()
        Me.LineNameTextBox40 = New System.Windows.Forms.TextBox()
        Me.LineTextBox40 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.LineFuncComboBox39 = New System.Windows.Forms.ComboBox()
        Me.LineNameTextBox39 = New System.Windows.Forms.TextBox()
        Me.LineTextBox39 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.LineFuncComboBox38 = New System.Windows.Forms.ComboBox()
        Me.LineNameTextBox38 = New System.Windows.Forms.TextBox()
        Me.LineTextBox38 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.LineFuncComboBox37 = New System.Windows.Forms.ComboBox()
        Me.LineNameTextBox37 = New System.Windows.Forms.TextBox()
        Me.LineTextBox37 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.LineFuncComboBox36 = New System.Windows.Forms.ComboBox()
        Me.LineNameTextBox36 = New System.Windows.Forms.TextBox()
        Me.LineTextBox36 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.LineFuncComboBox35 = New System.Windows.Forms.ComboBox()
        Me.LineNameTextBox35 = New System.Windows.Forms.TextBox()
        Me.LineTextBox35 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.LineFuncComboBox34 = New System.Windows.Forms.ComboBox()
        Me.LineNameTextBox34 = New System.Windows.Forms.TextBox()
        Me.LineTextBox34 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.LineFuncComboBox33 = New System.Windows.Forms.ComboBox()
        Me.LineNameTextBox33 = New System.Windows.Forms.TextBox()
        Me.LineTextBox33 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.LineFuncComboBox32 = New System.Windows.Forms.ComboBox()
        Me.LineNameTextBox32 = New System.Windows.Forms.TextBox()
        Me.LineTextBox32 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.LineFuncComboBox31 = New System.Windows.Forms.ComboBox()
        Me.LineNameTextBox31 = New System.Windows.Forms.TextBox()
        Me.LineTextBox31 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.LineFuncComboBox30 = New System.Windows.Forms.ComboBox()
        Me.LineNameTextBox30 = New System.Windows.Forms.TextBox()
        Me.LineTextBox30 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.LineFuncComboBox29 = New System.Windows.Forms.ComboBox()
        Me.LineNameTextBox29 = New System.Windows.Forms.TextBox()
        Me.LineTextBox29 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.LineFuncComboBox28 = New System.Windows.Forms.ComboBox()
        Me.LineNameTextBox28 = New System.Windows.Forms.TextBox()
        Me.LineTextBox28 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.LineFuncComboBox27 = New System.Windows.Forms.ComboBox()
        Me.LineNameTextBox27 = New System.Windows.Forms.TextBox()
        Me.LineTextBox27 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.LineFuncComboBox26 = New System.Windows.Forms.ComboBox()
        Me.LineNameTextBox26 = New System.Windows.Forms.TextBox()
        Me.LineTextBox26 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.LineFuncComboBox25 = New System.Windows.Forms.ComboBox()
        Me.LineNameTextBox25 = New System.Windows.Forms.TextBox()
        Me.LineTextBox25 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.LineFuncComboBox24 = New System.Windows.Forms.ComboBox()
        Me.LineFuncComboBox23 = New System.Windows.Forms.ComboBox()
        Me.LineFuncComboBox22 = New System.Windows.Forms.ComboBox()
        Me.LineFuncComboBox21 = New System.Windows.Forms.ComboBox()
        Me.LineFuncComboBox20 = New System.Windows.Forms.ComboBox()
        Me.LineFuncComboBox19 = New System.Windows.Forms.ComboBox()
        Me.LineFuncComboBox18 = New System.Windows.Forms.ComboBox()
        Me.LineFuncComboBox17 = New System.Windows.Forms.ComboBox()
        Me.LineFuncComboBox16 = New System.Windows.Forms.ComboBox()
        Me.LineFuncComboBox15 = New System.Windows.Forms.ComboBox()
        Me.LineFuncComboBox14 = New System.Windows.Forms.ComboBox()
        Me.LineFuncComboBox13 = New System.Windows.Forms.ComboBox()
        Me.LineNameTextBox24 = New System.Windows.Forms.TextBox()
        Me.LineNameTextBox23 = New System.Windows.Forms.TextBox()
        Me.LineNameTextBox22 = New System.Windows.Forms.TextBox()
        Me.LineNameTextBox21 = New System.Windows.Forms.TextBox()
        Me.LineNameTextBox20 = New System.Windows.Forms.TextBox()
        Me.LineNameTextBox19 = New System.Windows.Forms.TextBox()
        Me.LineNameTextBox18 = New System.Windows.Forms.TextBox()
        Me.LineNameTextBox17 = New System.Windows.Forms.TextBox()
        Me.LineNameTextBox16 = New System.Windows.Forms.TextBox()
        Me.LineNameTextBox15 = New System.Windows.Forms.TextBox()
        Me.LineNameTextBox14 = New System.Windows.Forms.TextBox()
        Me.LineNameTextBox13 = New System.Windows.Forms.TextBox()
        Me.LineTextBox24 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LineTextBox23 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LineTextBox22 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LineTextBox21 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LineTextBox20 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LineTextBox19 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LineTextBox18 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LineTextBox17 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LineTextBox16 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.LineTextBox15 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.LineTextBox14 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.LineTextBox13 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LineRingComboBox60 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox59 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox58 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox57 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox56 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox55 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox54 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox53 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox52 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox51 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox50 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox49 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox48 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox47 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox46 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox45 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox44 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox43 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox42 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox41 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox40 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox39 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox38 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox37 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox34 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox35 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox36 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox33 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox30 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox31 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox32 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox28 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox29 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox25 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox26 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox27 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox1 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox2 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox3 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox4 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox5 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox6 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox7 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox8 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox9 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox10 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox12 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox11 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox13 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox14 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox15 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox16 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox17 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox18 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox19 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox20 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox21 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox22 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox23 = New System.Windows.Forms.ComboBox()
        Me.LineRingComboBox24 = New System.Windows.Forms.ComboBox()
        Me.LineDeviceComboBox = New System.Windows.Forms.ComboBox()
        Me.TitleLineDeviceLabel = New System.Windows.Forms.Label()
        Me.TitleLineFuncLabel = New System.Windows.Forms.Label()
        Me.LineFuncComboBox12 = New System.Windows.Forms.ComboBox()
        Me.LineFuncComboBox11 = New System.Windows.Forms.ComboBox()
        Me.LineFuncComboBox10 = New System.Windows.Forms.ComboBox()
        Me.LineFuncComboBox9 = New System.Windows.Forms.ComboBox()
        Me.LineFuncComboBox8 = New System.Windows.Forms.ComboBox()
        Me.LineFuncComboBox7 = New System.Windows.Forms.ComboBox()
        Me.LineFuncComboBox6 = New System.Windows.Forms.ComboBox()
        Me.LineFuncComboBox5 = New System.Windows.Forms.ComboBox()
        Me.LineFuncComboBox4 = New System.Windows.Forms.ComboBox()
        Me.LineFuncComboBox3 = New System.Windows.Forms.ComboBox()
        Me.LineFuncComboBox2 = New System.Windows.Forms.ComboBox()
        Me.LineFuncComboBox1 = New System.Windows.Forms.ComboBox()
        Me.LineNameTextBox12 = New System.Windows.Forms.TextBox()
        Me.LineNameTextBox11 = New System.Windows.Forms.TextBox()
        Me.LineNameTextBox10 = New System.Windows.Forms.TextBox()
        Me.LineNameTextBox9 = New System.Windows.Forms.TextBox()
        Me.LineNameTextBox8 = New System.Windows.Forms.TextBox()
        Me.LineNameTextBox7 = New System.Windows.Forms.TextBox()
        Me.LineNameTextBox6 = New System.Windows.Forms.TextBox()
        Me.LineNameTextBox5 = New System.Windows.Forms.TextBox()
        Me.LineNameTextBox4 = New System.Windows.Forms.TextBox()
        Me.LineNameTextBox3 = New System.Windows.Forms.TextBox()
        Me.LineNameTextBox2 = New System.Windows.Forms.TextBox()
        Me.LineNameTextBox1 = New System.Windows.Forms.TextBox()
        Me.TitleLineNameLabel = New System.Windows.Forms.Label()
        Me.TitleNumberLabel = New System.Windows.Forms.Label()
        Me.LineTextBox12 = New System.Windows.Forms.TextBox()
        Me.LineLabel12 = New System.Windows.Forms.Label()
        Me.LineTextBox11 = New System.Windows.Forms.TextBox()
        Me.LineLabel11 = New System.Windows.Forms.Label()
        Me.LineTextBox10 = New System.Windows.Forms.TextBox()
        Me.LineLabel10 = New System.Windows.Forms.Label()
        Me.LineTextBox9 = New System.Windows.Forms.TextBox()
        Me.LineLabel9 = New System.Windows.Forms.Label()
        Me.LineTextBox8 = New System.Windows.Forms.TextBox()
        Me.LineLabel8 = New System.Windows.Forms.Label()
        Me.LineTextBox7 = New System.Windows.Forms.TextBox()
        Me.LineLabel7 = New System.Windows.Forms.Label()
        Me.LineTextBox6 = New System.Windows.Forms.TextBox()
        Me.LineLabel6 = New System.Windows.Forms.Label()
        Me.LineTextBox5 = New System.Windows.Forms.TextBox()
        Me.LineLabel5 = New System.Windows.Forms.Label()
        Me.LineTextBox4 = New System.Windows.Forms.TextBox()
        Me.LineLabel4 = New System.Windows.Forms.Label()
        Me.LineTextBox3 = New System.Windows.Forms.TextBox()
        Me.LineLabel3 = New System.Windows.Forms.Label()
        Me.LineTextBox2 = New System.Windows.Forms.TextBox()
        Me.LineLabel2 = New System.Windows.Forms.Label()
        Me.LineTextBox1 = New System.Windows.Forms.TextBox()
        Me.LineLabel1 = New System.Windows.Forms.Label()
        Me.LastDialPanelDisplaySaveGroupBox = New System.Windows.Forms.GroupBox()
        Me.LastDialPanelDisplaySaveOffRadioButton = New System.Windows.Forms.RadioButton()
        Me.LastDialPanelDisplaySaveOnRadioButton = New System.Windows.Forms.RadioButton()
        Me.CalledDialPanelDisplayGroupBox = New System.Windows.Forms.GroupBox()
        Me.CalledDialPanelDisplayOffRadioButton = New System.Windows.Forms.RadioButton()
        Me.CalledDialPanelDisplayOnRadioButton = New System.Windows.Forms.RadioButton()
        Me.AccountTab = New System.Windows.Forms.TabPage()
        Me.CloudGroupBox = New System.Windows.Forms.GroupBox()
        Me.CloudPasswordTextBox = New System.Windows.Forms.TextBox()
        Me.CloudPasswordLabel = New System.Windows.Forms.Label()
        Me.CloudUserIdTextBox = New System.Windows.Forms.TextBox()
        Me.CloudUserIdLabel = New System.Windows.Forms.Label()
        Me.CustomerIdTextBox = New System.Windows.Forms.TextBox()
        Me.CustomerIdLabel = New System.Windows.Forms.Label()
        Me.CTIGroupBox = New System.Windows.Forms.GroupBox()
        Me.CTILabel3 = New System.Windows.Forms.Label()
        Me.CTILabel2 = New System.Windows.Forms.Label()
        Me.CTILabel1 = New System.Windows.Forms.Label()
        Me.URLLabel = New System.Windows.Forms.Label()
        Me.CtiTimingGroupBox = New System.Windows.Forms.GroupBox()
        Me.CTI_IncomRadioButton = New System.Windows.Forms.RadioButton()
        Me.CTI_ConRadioButton = New System.Windows.Forms.RadioButton()
        Me.CTIOffRadioButton = New System.Windows.Forms.RadioButton()
        Me.CTIOnRadioButton = New System.Windows.Forms.RadioButton()
        Me.URLTextBox = New System.Windows.Forms.TextBox()
        Me.PopupGroup = New System.Windows.Forms.GroupBox()
        Me.PopUpOffRadioButton = New System.Windows.Forms.RadioButton()
        Me.PopUpOnRadioButton = New System.Windows.Forms.RadioButton()
        Me.PopUpSettingsGroupBox = New System.Windows.Forms.GroupBox()
        Me.PopUpLabel4 = New System.Windows.Forms.Label()
        Me.PopUpLabel3 = New System.Windows.Forms.Label()
        Me.PopUpLabel2 = New System.Windows.Forms.Label()
        Me.PopUpKeepaliveTextBox = New System.Windows.Forms.TextBox()
        Me.PopUpPortTextBox = New System.Windows.Forms.TextBox()
        Me.PopUpLabel1 = New System.Windows.Forms.Label()
        Me.PopUpIpAddrBox = New FenveVex.IPAddrBox()
        Me.LocalPortGroup = New System.Windows.Forms.GroupBox()
        Me.RTPHyphenLabel = New System.Windows.Forms.Label()
        Me.RTPPortTextBox2 = New System.Windows.Forms.TextBox()
        Me.RTPPortTextBox1 = New System.Windows.Forms.TextBox()
        Me.ServerLabel4 = New System.Windows.Forms.Label()
        Me.ClientPortTextBox = New System.Windows.Forms.TextBox()
        Me.ServerLabel3 = New System.Windows.Forms.Label()
        Me.AccountGroup = New System.Windows.Forms.GroupBox()
        Me.ServerGroup = New System.Windows.Forms.GroupBox()
        Me.PopUpNatCheckBox = New System.Windows.Forms.CheckBox()
        Me.ServerPortTextBox = New System.Windows.Forms.TextBox()
        Me.ServerIpAddrBox = New FenveVex.IPAddrBox()
        Me.PopUpLabel0 = New System.Windows.Forms.Label()
        Me.ServerLabel2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DomainBox = New System.Windows.Forms.TextBox()
        Me.DomainManualRadioButton = New System.Windows.Forms.RadioButton()
        Me.IPAddressManualRadioButton = New System.Windows.Forms.RadioButton()
        Me.IPAddressPopupRadioButton = New System.Windows.Forms.RadioButton()
        Me.SelectedAccountLabel = New System.Windows.Forms.Label()
        Me.AccountComboBox = New System.Windows.Forms.ComboBox()
        Me.ClientGroup = New System.Windows.Forms.GroupBox()
        Me.TennantCodeTextBox = New System.Windows.Forms.TextBox()
        Me.ClientLabel8 = New System.Windows.Forms.Label()
        Me.VoiceMailTextBox = New System.Windows.Forms.TextBox()
        Me.ClientLabel7 = New System.Windows.Forms.Label()
        Me.ParkedCallsTextBox = New System.Windows.Forms.TextBox()
        Me.ClientLabel6 = New System.Windows.Forms.Label()
        Me.RegisterExpiresTextBox = New System.Windows.Forms.TextBox()
        Me.ClientLabel5 = New System.Windows.Forms.Label()
        Me.PasswordTextBox = New System.Windows.Forms.TextBox()
        Me.ClientLabel4 = New System.Windows.Forms.Label()
        Me.AuthIDTextBox = New System.Windows.Forms.TextBox()
        Me.ClientLabel3 = New System.Windows.Forms.Label()
        Me.PhoneNumberTextBox = New System.Windows.Forms.TextBox()
        Me.ClientLabel2 = New System.Windows.Forms.Label()
        Me.UserNameTextBox = New System.Windows.Forms.TextBox()
        Me.ClientLabel1 = New System.Windows.Forms.Label()
        Me.OKButton = New System.Windows.Forms.Button()
        Me.ExitButton = New System.Windows.Forms.Button()
        CType(Me.FormSplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FormSplitContainer.Panel1.SuspendLayout()
        Me.FormSplitContainer.Panel2.SuspendLayout()
        Me.FormSplitContainer.SuspendLayout()
        Me.SettingsTabControl.SuspendLayout()
        Me.AppTab.SuspendLayout()
        Me.LanguageGroupBox.SuspendLayout()
        Me.AutoUpdateGroup.SuspendLayout()
        Me.RingtoneOutputGroup.SuspendLayout()
        Me.USBPhonePanel.SuspendLayout()
        Me.PCSpeakerPanel.SuspendLayout()
        Me.DefaultRingtoneGroup.SuspendLayout()
        Me.DebugModeGroupBox.SuspendLayout()
        Me.ShowWindowGroup.SuspendLayout()
        Me.AutomaticTerminationGroup.SuspendLayout()
        Me.SkinThemeGroup.SuspendLayout()
        Me.AudioDeviceGroup.SuspendLayout()
        Me.CallerRingPriorityGroup.SuspendLayout()
        Me.LineTab.SuspendLayout()
        Me.LineButtonGroup.SuspendLayout()
        Me.LineButtonPanel.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.LastDialPanelDisplaySaveGroupBox.SuspendLayout()
        Me.CalledDialPanelDisplayGroupBox.SuspendLayout()
        Me.AccountTab.SuspendLayout()
        Me.CloudGroupBox.SuspendLayout()
        Me.CTIGroupBox.SuspendLayout()
        Me.CtiTimingGroupBox.SuspendLayout()
        Me.PopupGroup.SuspendLayout()
        Me.PopUpSettingsGroupBox.SuspendLayout()
        Me.LocalPortGroup.SuspendLayout()
        Me.AccountGroup.SuspendLayout()
        Me.ServerGroup.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.ClientGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'FormSplitContainer
        '
        resources.ApplyResources(Me.FormSplitContainer, "FormSplitContainer")
        Me.FormSplitContainer.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.FormSplitContainer.Name = "FormSplitContainer"
        '
        'FormSplitContainer.Panel1
        '
        Me.FormSplitContainer.Panel1.Controls.Add(Me.SettingsTabControl)
        '
        'FormSplitContainer.Panel2
        '
        Me.FormSplitContainer.Panel2.Controls.Add(Me.OKButton)
        Me.FormSplitContainer.Panel2.Controls.Add(Me.ExitButton)
        Me.FormSplitContainer.TabStop = False
        '
        'SettingsTabControl
        '
        Me.SettingsTabControl.Controls.Add(Me.AppTab)
        Me.SettingsTabControl.Controls.Add(Me.LineTab)
        Me.SettingsTabControl.Controls.Add(Me.AccountTab)
        Me.SettingsTabControl.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.SettingsTabControl, "SettingsTabControl")
        Me.SettingsTabControl.Name = "SettingsTabControl"
        Me.SettingsTabControl.SelectedIndex = 0
        '
        'AppTab
        '
        Me.AppTab.BackColor = System.Drawing.Color.Transparent
        Me.AppTab.Controls.Add(Me.LanguageGroupBox)
        Me.AppTab.Controls.Add(Me.AutoUpdateGroup)
        Me.AppTab.Controls.Add(Me.RingtoneOutputGroup)
        Me.AppTab.Controls.Add(Me.DefaultRingtoneGroup)
        Me.AppTab.Controls.Add(Me.DebugModeGroupBox)
        Me.AppTab.Controls.Add(Me.ShowWindowGroup)
        Me.AppTab.Controls.Add(Me.AutomaticTerminationGroup)
        Me.AppTab.Controls.Add(Me.SkinThemeGroup)
        Me.AppTab.Controls.Add(Me.AudioDeviceGroup)
        Me.AppTab.Controls.Add(Me.CallerRingPriorityGroup)
        resources.ApplyResources(Me.AppTab, "AppTab")
        Me.AppTab.Name = "AppTab"
        Me.AppTab.UseVisualStyleBackColor = True
        '
        'LanguageGroupBox
        '
        Me.LanguageGroupBox.Controls.Add(Me.LanguageComboBox)
        resources.ApplyResources(Me.LanguageGroupBox, "LanguageGroupBox")
        Me.LanguageGroupBox.Name = "LanguageGroupBox"
        Me.LanguageGroupBox.TabStop = False
        '
        'LanguageComboBox
        '
        Me.LanguageComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LanguageComboBox, "LanguageComboBox")
        Me.LanguageComboBox.Name = "LanguageComboBox"
        '
        'AutoUpdateGroup
        '
        Me.AutoUpdateGroup.Controls.Add(Me.AutoUpdateOffRadioButton)
        Me.AutoUpdateGroup.Controls.Add(Me.AutoUpdateOnRadioButton)
        resources.ApplyResources(Me.AutoUpdateGroup, "AutoUpdateGroup")
        Me.AutoUpdateGroup.Name = "AutoUpdateGroup"
        Me.AutoUpdateGroup.TabStop = False
        '
        'AutoUpdateOffRadioButton
        '
        resources.ApplyResources(Me.AutoUpdateOffRadioButton, "AutoUpdateOffRadioButton")
        Me.AutoUpdateOffRadioButton.Name = "AutoUpdateOffRadioButton"
        Me.AutoUpdateOffRadioButton.TabStop = True
        Me.AutoUpdateOffRadioButton.UseVisualStyleBackColor = True
        '
        'AutoUpdateOnRadioButton
        '
        resources.ApplyResources(Me.AutoUpdateOnRadioButton, "AutoUpdateOnRadioButton")
        Me.AutoUpdateOnRadioButton.Name = "AutoUpdateOnRadioButton"
        Me.AutoUpdateOnRadioButton.TabStop = True
        Me.AutoUpdateOnRadioButton.UseVisualStyleBackColor = True
        '
        'RingtoneOutputGroup
        '
        Me.RingtoneOutputGroup.Controls.Add(Me.USBPhonePanel)
        Me.RingtoneOutputGroup.Controls.Add(Me.PCSpeakerPanel)
        resources.ApplyResources(Me.RingtoneOutputGroup, "RingtoneOutputGroup")
        Me.RingtoneOutputGroup.Name = "RingtoneOutputGroup"
        Me.RingtoneOutputGroup.TabStop = False
        '
        'USBPhonePanel
        '
        Me.USBPhonePanel.Controls.Add(Me.UseUSBPhoneOffRadioButton)
        Me.USBPhonePanel.Controls.Add(Me.UseUSBPhoneOnRadioButton)
        resources.ApplyResources(Me.USBPhonePanel, "USBPhonePanel")
        Me.USBPhonePanel.Name = "USBPhonePanel"
        '
        'UseUSBPhoneOffRadioButton
        '
        resources.ApplyResources(Me.UseUSBPhoneOffRadioButton, "UseUSBPhoneOffRadioButton")
        Me.UseUSBPhoneOffRadioButton.Name = "UseUSBPhoneOffRadioButton"
        Me.UseUSBPhoneOffRadioButton.TabStop = True
        Me.UseUSBPhoneOffRadioButton.UseVisualStyleBackColor = True
        '
        'UseUSBPhoneOnRadioButton
        '
        resources.ApplyResources(Me.UseUSBPhoneOnRadioButton, "UseUSBPhoneOnRadioButton")
        Me.UseUSBPhoneOnRadioButton.Name = "UseUSBPhoneOnRadioButton"
        Me.UseUSBPhoneOnRadioButton.TabStop = True
        Me.UseUSBPhoneOnRadioButton.UseVisualStyleBackColor = True
        '
        'PCSpeakerPanel
        '
        Me.PCSpeakerPanel.Controls.Add(Me.UsePCOffRadioButton)
        Me.PCSpeakerPanel.Controls.Add(Me.UsePCOnRadioButton)
        resources.ApplyResources(Me.PCSpeakerPanel, "PCSpeakerPanel")
        Me.PCSpeakerPanel.Name = "PCSpeakerPanel"
        '
        'UsePCOffRadioButton
        '
        resources.ApplyResources(Me.UsePCOffRadioButton, "UsePCOffRadioButton")
        Me.UsePCOffRadioButton.Name = "UsePCOffRadioButton"
        Me.UsePCOffRadioButton.TabStop = True
        Me.UsePCOffRadioButton.UseVisualStyleBackColor = True
        '
        'UsePCOnRadioButton
        '
        resources.ApplyResources(Me.UsePCOnRadioButton, "UsePCOnRadioButton")
        Me.UsePCOnRadioButton.Name = "UsePCOnRadioButton"
        Me.UsePCOnRadioButton.TabStop = True
        Me.UsePCOnRadioButton.UseVisualStyleBackColor = True
        '
        'DefaultRingtoneGroup
        '
        Me.DefaultRingtoneGroup.Controls.Add(Me.RingtoneUsbComboBox)
        Me.DefaultRingtoneGroup.Controls.Add(Me.Label2)
        Me.DefaultRingtoneGroup.Controls.Add(Me.ExternalRingtoneComboBox)
        Me.DefaultRingtoneGroup.Controls.Add(Me.InternalRingtoneComboBox)
        Me.DefaultRingtoneGroup.Controls.Add(Me.ExternalRingtoneLabel)
        Me.DefaultRingtoneGroup.Controls.Add(Me.InternalRingtoneLabel)
        resources.ApplyResources(Me.DefaultRingtoneGroup, "DefaultRingtoneGroup")
        Me.DefaultRingtoneGroup.Name = "DefaultRingtoneGroup"
        Me.DefaultRingtoneGroup.TabStop = False
        '
        'RingtoneUsbComboBox
        '
        Me.RingtoneUsbComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.RingtoneUsbComboBox, "RingtoneUsbComboBox")
        Me.RingtoneUsbComboBox.Name = "RingtoneUsbComboBox"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'ExternalRingtoneComboBox
        '
        Me.ExternalRingtoneComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ExternalRingtoneComboBox, "ExternalRingtoneComboBox")
        Me.ExternalRingtoneComboBox.Name = "ExternalRingtoneComboBox"
        '
        'InternalRingtoneComboBox
        '
        Me.InternalRingtoneComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.InternalRingtoneComboBox, "InternalRingtoneComboBox")
        Me.InternalRingtoneComboBox.Name = "InternalRingtoneComboBox"
        '
        'ExternalRingtoneLabel
        '
        resources.ApplyResources(Me.ExternalRingtoneLabel, "ExternalRingtoneLabel")
        Me.ExternalRingtoneLabel.Name = "ExternalRingtoneLabel"
        '
        'InternalRingtoneLabel
        '
        resources.ApplyResources(Me.InternalRingtoneLabel, "InternalRingtoneLabel")
        Me.InternalRingtoneLabel.Name = "InternalRingtoneLabel"
        '
        'DebugModeGroupBox
        '
        Me.DebugModeGroupBox.Controls.Add(Me.DebugModeComboBox)
        resources.ApplyResources(Me.DebugModeGroupBox, "DebugModeGroupBox")
        Me.DebugModeGroupBox.Name = "DebugModeGroupBox"
        Me.DebugModeGroupBox.TabStop = False
        '
        'DebugModeComboBox
        '
        Me.DebugModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.DebugModeComboBox, "DebugModeComboBox")
        Me.DebugModeComboBox.Name = "DebugModeComboBox"
        '
        'ShowWindowGroup
        '
        Me.ShowWindowGroup.Controls.Add(Me.ShowWindowOffRadioButton)
        Me.ShowWindowGroup.Controls.Add(Me.ShowWindowOnRadioButton)
        resources.ApplyResources(Me.ShowWindowGroup, "ShowWindowGroup")
        Me.ShowWindowGroup.Name = "ShowWindowGroup"
        Me.ShowWindowGroup.TabStop = False
        '
        'ShowWindowOffRadioButton
        '
        resources.ApplyResources(Me.ShowWindowOffRadioButton, "ShowWindowOffRadioButton")
        Me.ShowWindowOffRadioButton.Name = "ShowWindowOffRadioButton"
        Me.ShowWindowOffRadioButton.TabStop = True
        Me.ShowWindowOffRadioButton.UseVisualStyleBackColor = True
        '
        'ShowWindowOnRadioButton
        '
        resources.ApplyResources(Me.ShowWindowOnRadioButton, "ShowWindowOnRadioButton")
        Me.ShowWindowOnRadioButton.Name = "ShowWindowOnRadioButton"
        Me.ShowWindowOnRadioButton.TabStop = True
        Me.ShowWindowOnRadioButton.UseVisualStyleBackColor = True
        '
        'AutomaticTerminationGroup
        '
        Me.AutomaticTerminationGroup.Controls.Add(Me.TerminationOffRadioButton)
        Me.AutomaticTerminationGroup.Controls.Add(Me.TerminationOnRadioButton)
        Me.AutomaticTerminationGroup.Controls.Add(Me.OffTimeTextBox)
        Me.AutomaticTerminationGroup.Controls.Add(Me.Label1)
        resources.ApplyResources(Me.AutomaticTerminationGroup, "AutomaticTerminationGroup")
        Me.AutomaticTerminationGroup.Name = "AutomaticTerminationGroup"
        Me.AutomaticTerminationGroup.TabStop = False
        '
        'TerminationOffRadioButton
        '
        resources.ApplyResources(Me.TerminationOffRadioButton, "TerminationOffRadioButton")
        Me.TerminationOffRadioButton.Name = "TerminationOffRadioButton"
        Me.TerminationOffRadioButton.TabStop = True
        Me.TerminationOffRadioButton.UseVisualStyleBackColor = True
        '
        'TerminationOnRadioButton
        '
        resources.ApplyResources(Me.TerminationOnRadioButton, "TerminationOnRadioButton")
        Me.TerminationOnRadioButton.Name = "TerminationOnRadioButton"
        Me.TerminationOnRadioButton.TabStop = True
        Me.TerminationOnRadioButton.UseVisualStyleBackColor = True
        '
        'OffTimeTextBox
        '
        Me.OffTimeTextBox.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.OffTimeTextBox, "OffTimeTextBox")
        Me.OffTimeTextBox.Name = "OffTimeTextBox"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'SkinThemeGroup
        '
        Me.SkinThemeGroup.Controls.Add(Me.SkinComboBox)
        resources.ApplyResources(Me.SkinThemeGroup, "SkinThemeGroup")
        Me.SkinThemeGroup.Name = "SkinThemeGroup"
        Me.SkinThemeGroup.TabStop = False
        '
        'SkinComboBox
        '
        Me.SkinComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.SkinComboBox, "SkinComboBox")
        Me.SkinComboBox.Name = "SkinComboBox"
        '
        'AudioDeviceGroup
        '
        Me.AudioDeviceGroup.Controls.Add(Me.InputComboBox)
        Me.AudioDeviceGroup.Controls.Add(Me.OutputComboBox)
        Me.AudioDeviceGroup.Controls.Add(Me.AudioInputLabel)
        Me.AudioDeviceGroup.Controls.Add(Me.AudioOutputLabel)
        resources.ApplyResources(Me.AudioDeviceGroup, "AudioDeviceGroup")
        Me.AudioDeviceGroup.Name = "AudioDeviceGroup"
        Me.AudioDeviceGroup.TabStop = False
        '
        'InputComboBox
        '
        Me.InputComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.InputComboBox, "InputComboBox")
        Me.InputComboBox.Name = "InputComboBox"
        '
        'OutputComboBox
        '
        Me.OutputComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.OutputComboBox, "OutputComboBox")
        Me.OutputComboBox.Name = "OutputComboBox"
        '
        'AudioInputLabel
        '
        resources.ApplyResources(Me.AudioInputLabel, "AudioInputLabel")
        Me.AudioInputLabel.Name = "AudioInputLabel"
        '
        'AudioOutputLabel
        '
        resources.ApplyResources(Me.AudioOutputLabel, "AudioOutputLabel")
        Me.AudioOutputLabel.Name = "AudioOutputLabel"
        '
        'CallerRingPriorityGroup
        '
        Me.CallerRingPriorityGroup.Controls.Add(Me.CallerRingInRadioButton)
        Me.CallerRingPriorityGroup.Controls.Add(Me.CallerRingOutRadioButton)
        Me.CallerRingPriorityGroup.Controls.Add(Me.CallerRingTextBox)
        Me.CallerRingPriorityGroup.Controls.Add(Me.Label14)
        resources.ApplyResources(Me.CallerRingPriorityGroup, "CallerRingPriorityGroup")
        Me.CallerRingPriorityGroup.Name = "CallerRingPriorityGroup"
        Me.CallerRingPriorityGroup.TabStop = False
        '
        'CallerRingInRadioButton
        '
        resources.ApplyResources(Me.CallerRingInRadioButton, "CallerRingInRadioButton")
        Me.CallerRingInRadioButton.Name = "CallerRingInRadioButton"
        Me.CallerRingInRadioButton.TabStop = True
        Me.CallerRingInRadioButton.UseVisualStyleBackColor = True
        '
        'CallerRingOutRadioButton
        '
        resources.ApplyResources(Me.CallerRingOutRadioButton, "CallerRingOutRadioButton")
        Me.CallerRingOutRadioButton.Name = "CallerRingOutRadioButton"
        Me.CallerRingOutRadioButton.TabStop = True
        Me.CallerRingOutRadioButton.UseVisualStyleBackColor = True
        '
        'CallerRingTextBox
        '
        Me.CallerRingTextBox.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.CallerRingTextBox, "CallerRingTextBox")
        Me.CallerRingTextBox.Name = "CallerRingTextBox"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'LineTab
        '
        Me.LineTab.Controls.Add(Me.LineButtonGroup)
        Me.LineTab.Controls.Add(Me.LastDialPanelDisplaySaveGroupBox)
        Me.LineTab.Controls.Add(Me.CalledDialPanelDisplayGroupBox)
        resources.ApplyResources(Me.LineTab, "LineTab")
        Me.LineTab.Name = "LineTab"
        Me.LineTab.UseVisualStyleBackColor = True
        '
        'LineButtonGroup
        '
        Me.LineButtonGroup.Controls.Add(Me.LineButtonPanel)
        resources.ApplyResources(Me.LineButtonGroup, "LineButtonGroup")
        Me.LineButtonGroup.Name = "LineButtonGroup"
        Me.LineButtonGroup.TabStop = False
        '
        'LineButtonPanel
        '
        resources.ApplyResources(Me.LineButtonPanel, "LineButtonPanel")
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox60)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox60)
        Me.LineButtonPanel.Controls.Add(Me.Label51)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox59)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox60)
        Me.LineButtonPanel.Controls.Add(Me.Label50)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox58)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox57)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox58)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox59)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox58)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox59)
        Me.LineButtonPanel.Controls.Add(Me.Label49)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox57)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox57)
        Me.LineButtonPanel.Controls.Add(Me.Label48)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox56)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox56)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox56)
        Me.LineButtonPanel.Controls.Add(Me.Label47)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox55)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox55)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox55)
        Me.LineButtonPanel.Controls.Add(Me.Label46)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox54)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox54)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox54)
        Me.LineButtonPanel.Controls.Add(Me.Label45)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox53)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox53)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox53)
        Me.LineButtonPanel.Controls.Add(Me.Label44)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox52)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox52)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox52)
        Me.LineButtonPanel.Controls.Add(Me.Label43)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox51)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox51)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox51)
        Me.LineButtonPanel.Controls.Add(Me.Label42)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox50)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox50)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox50)
        Me.LineButtonPanel.Controls.Add(Me.Label41)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox49)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox49)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox49)
        Me.LineButtonPanel.Controls.Add(Me.Label40)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox48)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox48)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox48)
        Me.LineButtonPanel.Controls.Add(Me.Label39)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox47)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox47)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox47)
        Me.LineButtonPanel.Controls.Add(Me.Label38)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox46)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox46)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox46)
        Me.LineButtonPanel.Controls.Add(Me.Label37)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox45)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox45)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox45)
        Me.LineButtonPanel.Controls.Add(Me.Label36)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox44)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox44)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox44)
        Me.LineButtonPanel.Controls.Add(Me.Label35)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox43)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox43)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox43)
        Me.LineButtonPanel.Controls.Add(Me.Label34)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox42)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox42)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox42)
        Me.LineButtonPanel.Controls.Add(Me.Label33)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox41)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox41)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox41)
        Me.LineButtonPanel.Controls.Add(Me.Label32)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox40)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox40)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox40)
        Me.LineButtonPanel.Controls.Add(Me.Label31)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox39)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox39)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox39)
        Me.LineButtonPanel.Controls.Add(Me.Label30)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox38)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox38)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox38)
        Me.LineButtonPanel.Controls.Add(Me.Label29)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox37)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox37)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox37)
        Me.LineButtonPanel.Controls.Add(Me.Label28)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox36)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox36)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox36)
        Me.LineButtonPanel.Controls.Add(Me.Label27)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox35)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox35)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox35)
        Me.LineButtonPanel.Controls.Add(Me.Label26)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox34)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox34)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox34)
        Me.LineButtonPanel.Controls.Add(Me.Label25)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox33)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox33)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox33)
        Me.LineButtonPanel.Controls.Add(Me.Label24)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox32)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox32)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox32)
        Me.LineButtonPanel.Controls.Add(Me.Label23)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox31)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox31)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox31)
        Me.LineButtonPanel.Controls.Add(Me.Label22)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox30)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox30)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox30)
        Me.LineButtonPanel.Controls.Add(Me.Label21)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox29)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox29)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox29)
        Me.LineButtonPanel.Controls.Add(Me.Label20)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox28)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox28)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox28)
        Me.LineButtonPanel.Controls.Add(Me.Label19)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox27)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox27)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox27)
        Me.LineButtonPanel.Controls.Add(Me.Label18)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox26)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox26)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox26)
        Me.LineButtonPanel.Controls.Add(Me.Label17)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox25)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox25)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox25)
        Me.LineButtonPanel.Controls.Add(Me.Label16)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox24)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox23)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox22)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox21)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox20)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox19)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox18)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox17)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox16)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox15)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox14)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox13)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox24)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox23)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox22)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox21)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox20)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox19)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox18)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox17)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox16)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox15)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox14)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox13)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox24)
        Me.LineButtonPanel.Controls.Add(Me.Label3)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox23)
        Me.LineButtonPanel.Controls.Add(Me.Label4)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox22)
        Me.LineButtonPanel.Controls.Add(Me.Label5)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox21)
        Me.LineButtonPanel.Controls.Add(Me.Label6)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox20)
        Me.LineButtonPanel.Controls.Add(Me.Label7)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox19)
        Me.LineButtonPanel.Controls.Add(Me.Label8)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox18)
        Me.LineButtonPanel.Controls.Add(Me.Label9)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox17)
        Me.LineButtonPanel.Controls.Add(Me.Label10)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox16)
        Me.LineButtonPanel.Controls.Add(Me.Label11)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox15)
        Me.LineButtonPanel.Controls.Add(Me.Label12)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox14)
        Me.LineButtonPanel.Controls.Add(Me.Label13)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox13)
        Me.LineButtonPanel.Controls.Add(Me.Label15)
        Me.LineButtonPanel.Controls.Add(Me.GroupBox2)
        Me.LineButtonPanel.Controls.Add(Me.TitleLineFuncLabel)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox12)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox11)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox10)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox9)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox8)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox7)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox6)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox5)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox4)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox3)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox2)
        Me.LineButtonPanel.Controls.Add(Me.LineFuncComboBox1)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox12)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox11)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox10)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox9)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox8)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox7)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox6)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox5)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox4)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox3)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox2)
        Me.LineButtonPanel.Controls.Add(Me.LineNameTextBox1)
        Me.LineButtonPanel.Controls.Add(Me.TitleLineNameLabel)
        Me.LineButtonPanel.Controls.Add(Me.TitleNumberLabel)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox12)
        Me.LineButtonPanel.Controls.Add(Me.LineLabel12)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox11)
        Me.LineButtonPanel.Controls.Add(Me.LineLabel11)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox10)
        Me.LineButtonPanel.Controls.Add(Me.LineLabel10)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox9)
        Me.LineButtonPanel.Controls.Add(Me.LineLabel9)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox8)
        Me.LineButtonPanel.Controls.Add(Me.LineLabel8)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox7)
        Me.LineButtonPanel.Controls.Add(Me.LineLabel7)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox6)
        Me.LineButtonPanel.Controls.Add(Me.LineLabel6)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox5)
        Me.LineButtonPanel.Controls.Add(Me.LineLabel5)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox4)
        Me.LineButtonPanel.Controls.Add(Me.LineLabel4)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox3)
        Me.LineButtonPanel.Controls.Add(Me.LineLabel3)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox2)
        Me.LineButtonPanel.Controls.Add(Me.LineLabel2)
        Me.LineButtonPanel.Controls.Add(Me.LineTextBox1)
        Me.LineButtonPanel.Controls.Add(Me.LineLabel1)
        Me.LineButtonPanel.Name = "LineButtonPanel"
        '
        'LineFuncComboBox60
        '
        Me.LineFuncComboBox60.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox60, "LineFuncComboBox60")
        Me.LineFuncComboBox60.Name = "LineFuncComboBox60"
        '
        'LineNameTextBox60
        '
        Me.LineNameTextBox60.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox60, "LineNameTextBox60")
        Me.LineNameTextBox60.Name = "LineNameTextBox60"
        '
        'Label51
        '
        resources.ApplyResources(Me.Label51, "Label51")
        Me.Label51.Name = "Label51"
        '
        'LineNameTextBox59
        '
        Me.LineNameTextBox59.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox59, "LineNameTextBox59")
        Me.LineNameTextBox59.Name = "LineNameTextBox59"
        '
        'LineTextBox60
        '
        resources.ApplyResources(Me.LineTextBox60, "LineTextBox60")
        Me.LineTextBox60.Name = "LineTextBox60"
        '
        'Label50
        '
        resources.ApplyResources(Me.Label50, "Label50")
        Me.Label50.Name = "Label50"
        '
        'LineFuncComboBox58
        '
        Me.LineFuncComboBox58.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox58, "LineFuncComboBox58")
        Me.LineFuncComboBox58.Name = "LineFuncComboBox58"
        '
        'LineFuncComboBox57
        '
        Me.LineFuncComboBox57.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox57, "LineFuncComboBox57")
        Me.LineFuncComboBox57.Name = "LineFuncComboBox57"
        '
        'LineNameTextBox58
        '
        Me.LineNameTextBox58.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox58, "LineNameTextBox58")
        Me.LineNameTextBox58.Name = "LineNameTextBox58"
        '
        'LineFuncComboBox59
        '
        Me.LineFuncComboBox59.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox59, "LineFuncComboBox59")
        Me.LineFuncComboBox59.Name = "LineFuncComboBox59"
        '
        'LineTextBox58
        '
        resources.ApplyResources(Me.LineTextBox58, "LineTextBox58")
        Me.LineTextBox58.Name = "LineTextBox58"
        '
        'LineTextBox59
        '
        resources.ApplyResources(Me.LineTextBox59, "LineTextBox59")
        Me.LineTextBox59.Name = "LineTextBox59"
        '
        'Label49
        '
        resources.ApplyResources(Me.Label49, "Label49")
        Me.Label49.Name = "Label49"
        '
        'LineNameTextBox57
        '
        Me.LineNameTextBox57.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox57, "LineNameTextBox57")
        Me.LineNameTextBox57.Name = "LineNameTextBox57"
        '
        'LineTextBox57
        '
        resources.ApplyResources(Me.LineTextBox57, "LineTextBox57")
        Me.LineTextBox57.Name = "LineTextBox57"
        '
        'Label48
        '
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.Name = "Label48"
        '
        'LineFuncComboBox56
        '
        Me.LineFuncComboBox56.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox56, "LineFuncComboBox56")
        Me.LineFuncComboBox56.Name = "LineFuncComboBox56"
        '
        'LineNameTextBox56
        '
        Me.LineNameTextBox56.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox56, "LineNameTextBox56")
        Me.LineNameTextBox56.Name = "LineNameTextBox56"
        '
        'LineTextBox56
        '
        resources.ApplyResources(Me.LineTextBox56, "LineTextBox56")
        Me.LineTextBox56.Name = "LineTextBox56"
        '
        'Label47
        '
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.Name = "Label47"
        '
        'LineFuncComboBox55
        '
        Me.LineFuncComboBox55.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox55, "LineFuncComboBox55")
        Me.LineFuncComboBox55.Name = "LineFuncComboBox55"
        '
        'LineNameTextBox55
        '
        Me.LineNameTextBox55.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox55, "LineNameTextBox55")
        Me.LineNameTextBox55.Name = "LineNameTextBox55"
        '
        'LineTextBox55
        '
        resources.ApplyResources(Me.LineTextBox55, "LineTextBox55")
        Me.LineTextBox55.Name = "LineTextBox55"
        '
        'Label46
        '
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.Name = "Label46"
        '
        'LineFuncComboBox54
        '
        Me.LineFuncComboBox54.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox54, "LineFuncComboBox54")
        Me.LineFuncComboBox54.Name = "LineFuncComboBox54"
        '
        'LineNameTextBox54
        '
        Me.LineNameTextBox54.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox54, "LineNameTextBox54")
        Me.LineNameTextBox54.Name = "LineNameTextBox54"
        '
        'LineTextBox54
        '
        resources.ApplyResources(Me.LineTextBox54, "LineTextBox54")
        Me.LineTextBox54.Name = "LineTextBox54"
        '
        'Label45
        '
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.Name = "Label45"
        '
        'LineFuncComboBox53
        '
        Me.LineFuncComboBox53.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox53, "LineFuncComboBox53")
        Me.LineFuncComboBox53.Name = "LineFuncComboBox53"
        '
        'LineNameTextBox53
        '
        Me.LineNameTextBox53.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox53, "LineNameTextBox53")
        Me.LineNameTextBox53.Name = "LineNameTextBox53"
        '
        'LineTextBox53
        '
        resources.ApplyResources(Me.LineTextBox53, "LineTextBox53")
        Me.LineTextBox53.Name = "LineTextBox53"
        '
        'Label44
        '
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.Name = "Label44"
        '
        'LineFuncComboBox52
        '
        Me.LineFuncComboBox52.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox52, "LineFuncComboBox52")
        Me.LineFuncComboBox52.Name = "LineFuncComboBox52"
        '
        'LineNameTextBox52
        '
        Me.LineNameTextBox52.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox52, "LineNameTextBox52")
        Me.LineNameTextBox52.Name = "LineNameTextBox52"
        '
        'LineTextBox52
        '
        resources.ApplyResources(Me.LineTextBox52, "LineTextBox52")
        Me.LineTextBox52.Name = "LineTextBox52"
        '
        'Label43
        '
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.Name = "Label43"
        '
        'LineFuncComboBox51
        '
        Me.LineFuncComboBox51.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox51, "LineFuncComboBox51")
        Me.LineFuncComboBox51.Name = "LineFuncComboBox51"
        '
        'LineNameTextBox51
        '
        Me.LineNameTextBox51.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox51, "LineNameTextBox51")
        Me.LineNameTextBox51.Name = "LineNameTextBox51"
        '
        'LineTextBox51
        '
        resources.ApplyResources(Me.LineTextBox51, "LineTextBox51")
        Me.LineTextBox51.Name = "LineTextBox51"
        '
        'Label42
        '
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.Name = "Label42"
        '
        'LineFuncComboBox50
        '
        Me.LineFuncComboBox50.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox50, "LineFuncComboBox50")
        Me.LineFuncComboBox50.Name = "LineFuncComboBox50"
        '
        'LineNameTextBox50
        '
        Me.LineNameTextBox50.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox50, "LineNameTextBox50")
        Me.LineNameTextBox50.Name = "LineNameTextBox50"
        '
        'LineTextBox50
        '
        resources.ApplyResources(Me.LineTextBox50, "LineTextBox50")
        Me.LineTextBox50.Name = "LineTextBox50"
        '
        'Label41
        '
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.Name = "Label41"
        '
        'LineFuncComboBox49
        '
        Me.LineFuncComboBox49.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox49, "LineFuncComboBox49")
        Me.LineFuncComboBox49.Name = "LineFuncComboBox49"
        '
        'LineNameTextBox49
        '
        Me.LineNameTextBox49.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox49, "LineNameTextBox49")
        Me.LineNameTextBox49.Name = "LineNameTextBox49"
        '
        'LineTextBox49
        '
        resources.ApplyResources(Me.LineTextBox49, "LineTextBox49")
        Me.LineTextBox49.Name = "LineTextBox49"
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.Name = "Label40"
        '
        'LineFuncComboBox48
        '
        Me.LineFuncComboBox48.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox48, "LineFuncComboBox48")
        Me.LineFuncComboBox48.Name = "LineFuncComboBox48"
        '
        'LineNameTextBox48
        '
        Me.LineNameTextBox48.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox48, "LineNameTextBox48")
        Me.LineNameTextBox48.Name = "LineNameTextBox48"
        '
        'LineTextBox48
        '
        resources.ApplyResources(Me.LineTextBox48, "LineTextBox48")
        Me.LineTextBox48.Name = "LineTextBox48"
        '
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.Name = "Label39"
        '
        'LineFuncComboBox47
        '
        Me.LineFuncComboBox47.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox47, "LineFuncComboBox47")
        Me.LineFuncComboBox47.Name = "LineFuncComboBox47"
        '
        'LineNameTextBox47
        '
        Me.LineNameTextBox47.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox47, "LineNameTextBox47")
        Me.LineNameTextBox47.Name = "LineNameTextBox47"
        '
        'LineTextBox47
        '
        resources.ApplyResources(Me.LineTextBox47, "LineTextBox47")
        Me.LineTextBox47.Name = "LineTextBox47"
        '
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.Name = "Label38"
        '
        'LineFuncComboBox46
        '
        Me.LineFuncComboBox46.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox46, "LineFuncComboBox46")
        Me.LineFuncComboBox46.Name = "LineFuncComboBox46"
        '
        'LineNameTextBox46
        '
        Me.LineNameTextBox46.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox46, "LineNameTextBox46")
        Me.LineNameTextBox46.Name = "LineNameTextBox46"
        '
        'LineTextBox46
        '
        resources.ApplyResources(Me.LineTextBox46, "LineTextBox46")
        Me.LineTextBox46.Name = "LineTextBox46"
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.Name = "Label37"
        '
        'LineFuncComboBox45
        '
        Me.LineFuncComboBox45.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox45, "LineFuncComboBox45")
        Me.LineFuncComboBox45.Name = "LineFuncComboBox45"
        '
        'LineNameTextBox45
        '
        Me.LineNameTextBox45.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox45, "LineNameTextBox45")
        Me.LineNameTextBox45.Name = "LineNameTextBox45"
        '
        'LineTextBox45
        '
        resources.ApplyResources(Me.LineTextBox45, "LineTextBox45")
        Me.LineTextBox45.Name = "LineTextBox45"
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.Name = "Label36"
        '
        'LineFuncComboBox44
        '
        Me.LineFuncComboBox44.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox44, "LineFuncComboBox44")
        Me.LineFuncComboBox44.Name = "LineFuncComboBox44"
        '
        'LineNameTextBox44
        '
        Me.LineNameTextBox44.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox44, "LineNameTextBox44")
        Me.LineNameTextBox44.Name = "LineNameTextBox44"
        '
        'LineTextBox44
        '
        resources.ApplyResources(Me.LineTextBox44, "LineTextBox44")
        Me.LineTextBox44.Name = "LineTextBox44"
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.Name = "Label35"
        '
        'LineFuncComboBox43
        '
        Me.LineFuncComboBox43.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox43, "LineFuncComboBox43")
        Me.LineFuncComboBox43.Name = "LineFuncComboBox43"
        '
        'LineNameTextBox43
        '
        Me.LineNameTextBox43.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox43, "LineNameTextBox43")
        Me.LineNameTextBox43.Name = "LineNameTextBox43"
        '
        'LineTextBox43
        '
        resources.ApplyResources(Me.LineTextBox43, "LineTextBox43")
        Me.LineTextBox43.Name = "LineTextBox43"
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.Name = "Label34"
        '
        'LineFuncComboBox42
        '
        Me.LineFuncComboBox42.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox42, "LineFuncComboBox42")
        Me.LineFuncComboBox42.Name = "LineFuncComboBox42"
        '
        'LineNameTextBox42
        '
        Me.LineNameTextBox42.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox42, "LineNameTextBox42")
        Me.LineNameTextBox42.Name = "LineNameTextBox42"
        '
        'LineTextBox42
        '
        resources.ApplyResources(Me.LineTextBox42, "LineTextBox42")
        Me.LineTextBox42.Name = "LineTextBox42"
        '
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.Name = "Label33"
        '
        'LineFuncComboBox41
        '
        Me.LineFuncComboBox41.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox41, "LineFuncComboBox41")
        Me.LineFuncComboBox41.Name = "LineFuncComboBox41"
        '
        'LineNameTextBox41
        '
        Me.LineNameTextBox41.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox41, "LineNameTextBox41")
        Me.LineNameTextBox41.Name = "LineNameTextBox41"
        '
        'LineTextBox41
        '
        resources.ApplyResources(Me.LineTextBox41, "LineTextBox41")
        Me.LineTextBox41.Name = "LineTextBox41"
        '
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.Name = "Label32"
        '
        'LineFuncComboBox40
        '
        Me.LineFuncComboBox40.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox40, "LineFuncComboBox40")
        Me.LineFuncComboBox40.Name = "LineFuncComboBox40"
        '
        'LineNameTextBox40
        '
        Me.LineNameTextBox40.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox40, "LineNameTextBox40")
        Me.LineNameTextBox40.Name = "LineNameTextBox40"
        '
        'LineTextBox40
        '
        resources.ApplyResources(Me.LineTextBox40, "LineTextBox40")
        Me.LineTextBox40.Name = "LineTextBox40"
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.Name = "Label31"
        '
        'LineFuncComboBox39
        '
        Me.LineFuncComboBox39.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox39, "LineFuncComboBox39")
        Me.LineFuncComboBox39.Name = "LineFuncComboBox39"
        '
        'LineNameTextBox39
        '
        Me.LineNameTextBox39.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox39, "LineNameTextBox39")
        Me.LineNameTextBox39.Name = "LineNameTextBox39"
        '
        'LineTextBox39
        '
        resources.ApplyResources(Me.LineTextBox39, "LineTextBox39")
        Me.LineTextBox39.Name = "LineTextBox39"
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.Name = "Label30"
        '
        'LineFuncComboBox38
        '
        Me.LineFuncComboBox38.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox38, "LineFuncComboBox38")
        Me.LineFuncComboBox38.Name = "LineFuncComboBox38"
        '
        'LineNameTextBox38
        '
        Me.LineNameTextBox38.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox38, "LineNameTextBox38")
        Me.LineNameTextBox38.Name = "LineNameTextBox38"
        '
        'LineTextBox38
        '
        resources.ApplyResources(Me.LineTextBox38, "LineTextBox38")
        Me.LineTextBox38.Name = "LineTextBox38"
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.Name = "Label29"
        '
        'LineFuncComboBox37
        '
        Me.LineFuncComboBox37.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox37, "LineFuncComboBox37")
        Me.LineFuncComboBox37.Name = "LineFuncComboBox37"
        '
        'LineNameTextBox37
        '
        Me.LineNameTextBox37.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox37, "LineNameTextBox37")
        Me.LineNameTextBox37.Name = "LineNameTextBox37"
        '
        'LineTextBox37
        '
        resources.ApplyResources(Me.LineTextBox37, "LineTextBox37")
        Me.LineTextBox37.Name = "LineTextBox37"
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.Name = "Label28"
        '
        'LineFuncComboBox36
        '
        Me.LineFuncComboBox36.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox36, "LineFuncComboBox36")
        Me.LineFuncComboBox36.Name = "LineFuncComboBox36"
        '
        'LineNameTextBox36
        '
        Me.LineNameTextBox36.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox36, "LineNameTextBox36")
        Me.LineNameTextBox36.Name = "LineNameTextBox36"
        '
        'LineTextBox36
        '
        resources.ApplyResources(Me.LineTextBox36, "LineTextBox36")
        Me.LineTextBox36.Name = "LineTextBox36"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.Name = "Label27"
        '
        'LineFuncComboBox35
        '
        Me.LineFuncComboBox35.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox35, "LineFuncComboBox35")
        Me.LineFuncComboBox35.Name = "LineFuncComboBox35"
        '
        'LineNameTextBox35
        '
        Me.LineNameTextBox35.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox35, "LineNameTextBox35")
        Me.LineNameTextBox35.Name = "LineNameTextBox35"
        '
        'LineTextBox35
        '
        resources.ApplyResources(Me.LineTextBox35, "LineTextBox35")
        Me.LineTextBox35.Name = "LineTextBox35"
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.Name = "Label26"
        '
        'LineFuncComboBox34
        '
        Me.LineFuncComboBox34.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox34, "LineFuncComboBox34")
        Me.LineFuncComboBox34.Name = "LineFuncComboBox34"
        '
        'LineNameTextBox34
        '
        Me.LineNameTextBox34.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox34, "LineNameTextBox34")
        Me.LineNameTextBox34.Name = "LineNameTextBox34"
        '
        'LineTextBox34
        '
        resources.ApplyResources(Me.LineTextBox34, "LineTextBox34")
        Me.LineTextBox34.Name = "LineTextBox34"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Name = "Label25"
        '
        'LineFuncComboBox33
        '
        Me.LineFuncComboBox33.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox33, "LineFuncComboBox33")
        Me.LineFuncComboBox33.Name = "LineFuncComboBox33"
        '
        'LineNameTextBox33
        '
        Me.LineNameTextBox33.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox33, "LineNameTextBox33")
        Me.LineNameTextBox33.Name = "LineNameTextBox33"
        '
        'LineTextBox33
        '
        resources.ApplyResources(Me.LineTextBox33, "LineTextBox33")
        Me.LineTextBox33.Name = "LineTextBox33"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        '
        'LineFuncComboBox32
        '
        Me.LineFuncComboBox32.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox32, "LineFuncComboBox32")
        Me.LineFuncComboBox32.Name = "LineFuncComboBox32"
        '
        'LineNameTextBox32
        '
        Me.LineNameTextBox32.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox32, "LineNameTextBox32")
        Me.LineNameTextBox32.Name = "LineNameTextBox32"
        '
        'LineTextBox32
        '
        resources.ApplyResources(Me.LineTextBox32, "LineTextBox32")
        Me.LineTextBox32.Name = "LineTextBox32"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        '
        'LineFuncComboBox31
        '
        Me.LineFuncComboBox31.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox31, "LineFuncComboBox31")
        Me.LineFuncComboBox31.Name = "LineFuncComboBox31"
        '
        'LineNameTextBox31
        '
        Me.LineNameTextBox31.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox31, "LineNameTextBox31")
        Me.LineNameTextBox31.Name = "LineNameTextBox31"
        '
        'LineTextBox31
        '
        resources.ApplyResources(Me.LineTextBox31, "LineTextBox31")
        Me.LineTextBox31.Name = "LineTextBox31"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        '
        'LineFuncComboBox30
        '
        Me.LineFuncComboBox30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox30, "LineFuncComboBox30")
        Me.LineFuncComboBox30.Name = "LineFuncComboBox30"
        '
        'LineNameTextBox30
        '
        Me.LineNameTextBox30.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox30, "LineNameTextBox30")
        Me.LineNameTextBox30.Name = "LineNameTextBox30"
        '
        'LineTextBox30
        '
        resources.ApplyResources(Me.LineTextBox30, "LineTextBox30")
        Me.LineTextBox30.Name = "LineTextBox30"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        '
        'LineFuncComboBox29
        '
        Me.LineFuncComboBox29.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox29, "LineFuncComboBox29")
        Me.LineFuncComboBox29.Name = "LineFuncComboBox29"
        '
        'LineNameTextBox29
        '
        Me.LineNameTextBox29.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox29, "LineNameTextBox29")
        Me.LineNameTextBox29.Name = "LineNameTextBox29"
        '
        'LineTextBox29
        '
        resources.ApplyResources(Me.LineTextBox29, "LineTextBox29")
        Me.LineTextBox29.Name = "LineTextBox29"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        '
        'LineFuncComboBox28
        '
        Me.LineFuncComboBox28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox28, "LineFuncComboBox28")
        Me.LineFuncComboBox28.Name = "LineFuncComboBox28"
        '
        'LineNameTextBox28
        '
        Me.LineNameTextBox28.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox28, "LineNameTextBox28")
        Me.LineNameTextBox28.Name = "LineNameTextBox28"
        '
        'LineTextBox28
        '
        resources.ApplyResources(Me.LineTextBox28, "LineTextBox28")
        Me.LineTextBox28.Name = "LineTextBox28"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'LineFuncComboBox27
        '
        Me.LineFuncComboBox27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox27, "LineFuncComboBox27")
        Me.LineFuncComboBox27.Name = "LineFuncComboBox27"
        '
        'LineNameTextBox27
        '
        Me.LineNameTextBox27.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox27, "LineNameTextBox27")
        Me.LineNameTextBox27.Name = "LineNameTextBox27"
        '
        'LineTextBox27
        '
        resources.ApplyResources(Me.LineTextBox27, "LineTextBox27")
        Me.LineTextBox27.Name = "LineTextBox27"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'LineFuncComboBox26
        '
        Me.LineFuncComboBox26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox26, "LineFuncComboBox26")
        Me.LineFuncComboBox26.Name = "LineFuncComboBox26"
        '
        'LineNameTextBox26
        '
        Me.LineNameTextBox26.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox26, "LineNameTextBox26")
        Me.LineNameTextBox26.Name = "LineNameTextBox26"
        '
        'LineTextBox26
        '
        resources.ApplyResources(Me.LineTextBox26, "LineTextBox26")
        Me.LineTextBox26.Name = "LineTextBox26"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'LineFuncComboBox25
        '
        Me.LineFuncComboBox25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox25, "LineFuncComboBox25")
        Me.LineFuncComboBox25.Name = "LineFuncComboBox25"
        '
        'LineNameTextBox25
        '
        Me.LineNameTextBox25.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox25, "LineNameTextBox25")
        Me.LineNameTextBox25.Name = "LineNameTextBox25"
        '
        'LineTextBox25
        '
        resources.ApplyResources(Me.LineTextBox25, "LineTextBox25")
        Me.LineTextBox25.Name = "LineTextBox25"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'LineFuncComboBox24
        '
        Me.LineFuncComboBox24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox24, "LineFuncComboBox24")
        Me.LineFuncComboBox24.Name = "LineFuncComboBox24"
        '
        'LineFuncComboBox23
        '
        Me.LineFuncComboBox23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox23, "LineFuncComboBox23")
        Me.LineFuncComboBox23.Name = "LineFuncComboBox23"
        '
        'LineFuncComboBox22
        '
        Me.LineFuncComboBox22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox22, "LineFuncComboBox22")
        Me.LineFuncComboBox22.Name = "LineFuncComboBox22"
        '
        'LineFuncComboBox21
        '
        Me.LineFuncComboBox21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox21, "LineFuncComboBox21")
        Me.LineFuncComboBox21.Name = "LineFuncComboBox21"
        '
        'LineFuncComboBox20
        '
        Me.LineFuncComboBox20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox20, "LineFuncComboBox20")
        Me.LineFuncComboBox20.Name = "LineFuncComboBox20"
        '
        'LineFuncComboBox19
        '
        Me.LineFuncComboBox19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox19, "LineFuncComboBox19")
        Me.LineFuncComboBox19.Name = "LineFuncComboBox19"
        '
        'LineFuncComboBox18
        '
        Me.LineFuncComboBox18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox18, "LineFuncComboBox18")
        Me.LineFuncComboBox18.Name = "LineFuncComboBox18"
        '
        'LineFuncComboBox17
        '
        Me.LineFuncComboBox17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox17, "LineFuncComboBox17")
        Me.LineFuncComboBox17.Name = "LineFuncComboBox17"
        '
        'LineFuncComboBox16
        '
        Me.LineFuncComboBox16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox16, "LineFuncComboBox16")
        Me.LineFuncComboBox16.Name = "LineFuncComboBox16"
        '
        'LineFuncComboBox15
        '
        Me.LineFuncComboBox15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox15, "LineFuncComboBox15")
        Me.LineFuncComboBox15.Name = "LineFuncComboBox15"
        '
        'LineFuncComboBox14
        '
        Me.LineFuncComboBox14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox14, "LineFuncComboBox14")
        Me.LineFuncComboBox14.Name = "LineFuncComboBox14"
        '
        'LineFuncComboBox13
        '
        Me.LineFuncComboBox13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox13, "LineFuncComboBox13")
        Me.LineFuncComboBox13.Name = "LineFuncComboBox13"
        '
        'LineNameTextBox24
        '
        Me.LineNameTextBox24.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox24, "LineNameTextBox24")
        Me.LineNameTextBox24.Name = "LineNameTextBox24"
        '
        'LineNameTextBox23
        '
        Me.LineNameTextBox23.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox23, "LineNameTextBox23")
        Me.LineNameTextBox23.Name = "LineNameTextBox23"
        '
        'LineNameTextBox22
        '
        Me.LineNameTextBox22.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox22, "LineNameTextBox22")
        Me.LineNameTextBox22.Name = "LineNameTextBox22"
        '
        'LineNameTextBox21
        '
        Me.LineNameTextBox21.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox21, "LineNameTextBox21")
        Me.LineNameTextBox21.Name = "LineNameTextBox21"
        '
        'LineNameTextBox20
        '
        Me.LineNameTextBox20.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox20, "LineNameTextBox20")
        Me.LineNameTextBox20.Name = "LineNameTextBox20"
        '
        'LineNameTextBox19
        '
        Me.LineNameTextBox19.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox19, "LineNameTextBox19")
        Me.LineNameTextBox19.Name = "LineNameTextBox19"
        '
        'LineNameTextBox18
        '
        Me.LineNameTextBox18.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox18, "LineNameTextBox18")
        Me.LineNameTextBox18.Name = "LineNameTextBox18"
        '
        'LineNameTextBox17
        '
        Me.LineNameTextBox17.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox17, "LineNameTextBox17")
        Me.LineNameTextBox17.Name = "LineNameTextBox17"
        '
        'LineNameTextBox16
        '
        Me.LineNameTextBox16.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox16, "LineNameTextBox16")
        Me.LineNameTextBox16.Name = "LineNameTextBox16"
        '
        'LineNameTextBox15
        '
        Me.LineNameTextBox15.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox15, "LineNameTextBox15")
        Me.LineNameTextBox15.Name = "LineNameTextBox15"
        '
        'LineNameTextBox14
        '
        Me.LineNameTextBox14.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox14, "LineNameTextBox14")
        Me.LineNameTextBox14.Name = "LineNameTextBox14"
        '
        'LineNameTextBox13
        '
        Me.LineNameTextBox13.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox13, "LineNameTextBox13")
        Me.LineNameTextBox13.Name = "LineNameTextBox13"
        '
        'LineTextBox24
        '
        resources.ApplyResources(Me.LineTextBox24, "LineTextBox24")
        Me.LineTextBox24.Name = "LineTextBox24"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'LineTextBox23
        '
        resources.ApplyResources(Me.LineTextBox23, "LineTextBox23")
        Me.LineTextBox23.Name = "LineTextBox23"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'LineTextBox22
        '
        resources.ApplyResources(Me.LineTextBox22, "LineTextBox22")
        Me.LineTextBox22.Name = "LineTextBox22"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'LineTextBox21
        '
        resources.ApplyResources(Me.LineTextBox21, "LineTextBox21")
        Me.LineTextBox21.Name = "LineTextBox21"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'LineTextBox20
        '
        resources.ApplyResources(Me.LineTextBox20, "LineTextBox20")
        Me.LineTextBox20.Name = "LineTextBox20"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'LineTextBox19
        '
        resources.ApplyResources(Me.LineTextBox19, "LineTextBox19")
        Me.LineTextBox19.Name = "LineTextBox19"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'LineTextBox18
        '
        resources.ApplyResources(Me.LineTextBox18, "LineTextBox18")
        Me.LineTextBox18.Name = "LineTextBox18"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'LineTextBox17
        '
        resources.ApplyResources(Me.LineTextBox17, "LineTextBox17")
        Me.LineTextBox17.Name = "LineTextBox17"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'LineTextBox16
        '
        resources.ApplyResources(Me.LineTextBox16, "LineTextBox16")
        Me.LineTextBox16.Name = "LineTextBox16"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'LineTextBox15
        '
        resources.ApplyResources(Me.LineTextBox15, "LineTextBox15")
        Me.LineTextBox15.Name = "LineTextBox15"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'LineTextBox14
        '
        resources.ApplyResources(Me.LineTextBox14, "LineTextBox14")
        Me.LineTextBox14.Name = "LineTextBox14"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'LineTextBox13
        '
        Me.LineTextBox13.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineTextBox13, "LineTextBox13")
        Me.LineTextBox13.Name = "LineTextBox13"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox60)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox59)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox58)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox57)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox56)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox55)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox54)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox53)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox52)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox51)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox50)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox49)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox48)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox47)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox46)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox45)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox44)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox43)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox42)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox41)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox40)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox39)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox38)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox37)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox34)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox35)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox36)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox33)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox30)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox31)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox32)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox28)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox29)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox25)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox26)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox27)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox1)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox2)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox3)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox4)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox5)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox6)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox7)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox8)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox9)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox10)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox12)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox11)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox13)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox14)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox15)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox16)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox17)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox18)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox19)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox20)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox21)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox22)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox23)
        Me.GroupBox2.Controls.Add(Me.LineRingComboBox24)
        Me.GroupBox2.Controls.Add(Me.LineDeviceComboBox)
        Me.GroupBox2.Controls.Add(Me.TitleLineDeviceLabel)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'LineRingComboBox60
        '
        Me.LineRingComboBox60.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox60, "LineRingComboBox60")
        Me.LineRingComboBox60.Name = "LineRingComboBox60"
        '
        'LineRingComboBox59
        '
        Me.LineRingComboBox59.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox59, "LineRingComboBox59")
        Me.LineRingComboBox59.Name = "LineRingComboBox59"
        '
        'LineRingComboBox58
        '
        Me.LineRingComboBox58.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox58, "LineRingComboBox58")
        Me.LineRingComboBox58.Name = "LineRingComboBox58"
        '
        'LineRingComboBox57
        '
        Me.LineRingComboBox57.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox57, "LineRingComboBox57")
        Me.LineRingComboBox57.Name = "LineRingComboBox57"
        '
        'LineRingComboBox56
        '
        Me.LineRingComboBox56.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox56, "LineRingComboBox56")
        Me.LineRingComboBox56.Name = "LineRingComboBox56"
        '
        'LineRingComboBox55
        '
        Me.LineRingComboBox55.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox55, "LineRingComboBox55")
        Me.LineRingComboBox55.Name = "LineRingComboBox55"
        '
        'LineRingComboBox54
        '
        Me.LineRingComboBox54.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox54, "LineRingComboBox54")
        Me.LineRingComboBox54.Name = "LineRingComboBox54"
        '
        'LineRingComboBox53
        '
        Me.LineRingComboBox53.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox53, "LineRingComboBox53")
        Me.LineRingComboBox53.Name = "LineRingComboBox53"
        '
        'LineRingComboBox52
        '
        Me.LineRingComboBox52.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox52, "LineRingComboBox52")
        Me.LineRingComboBox52.Name = "LineRingComboBox52"
        '
        'LineRingComboBox51
        '
        Me.LineRingComboBox51.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox51, "LineRingComboBox51")
        Me.LineRingComboBox51.Name = "LineRingComboBox51"
        '
        'LineRingComboBox50
        '
        Me.LineRingComboBox50.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox50, "LineRingComboBox50")
        Me.LineRingComboBox50.Name = "LineRingComboBox50"
        '
        'LineRingComboBox49
        '
        Me.LineRingComboBox49.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox49, "LineRingComboBox49")
        Me.LineRingComboBox49.Name = "LineRingComboBox49"
        '
        'LineRingComboBox48
        '
        Me.LineRingComboBox48.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox48, "LineRingComboBox48")
        Me.LineRingComboBox48.Name = "LineRingComboBox48"
        '
        'LineRingComboBox47
        '
        Me.LineRingComboBox47.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox47, "LineRingComboBox47")
        Me.LineRingComboBox47.Name = "LineRingComboBox47"
        '
        'LineRingComboBox46
        '
        Me.LineRingComboBox46.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox46, "LineRingComboBox46")
        Me.LineRingComboBox46.Name = "LineRingComboBox46"
        '
        'LineRingComboBox45
        '
        Me.LineRingComboBox45.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox45, "LineRingComboBox45")
        Me.LineRingComboBox45.Name = "LineRingComboBox45"
        '
        'LineRingComboBox44
        '
        Me.LineRingComboBox44.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox44, "LineRingComboBox44")
        Me.LineRingComboBox44.Name = "LineRingComboBox44"
        '
        'LineRingComboBox43
        '
        Me.LineRingComboBox43.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox43, "LineRingComboBox43")
        Me.LineRingComboBox43.Name = "LineRingComboBox43"
        '
        'LineRingComboBox42
        '
        Me.LineRingComboBox42.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox42, "LineRingComboBox42")
        Me.LineRingComboBox42.Name = "LineRingComboBox42"
        '
        'LineRingComboBox41
        '
        Me.LineRingComboBox41.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox41, "LineRingComboBox41")
        Me.LineRingComboBox41.Name = "LineRingComboBox41"
        '
        'LineRingComboBox40
        '
        Me.LineRingComboBox40.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox40, "LineRingComboBox40")
        Me.LineRingComboBox40.Name = "LineRingComboBox40"
        '
        'LineRingComboBox39
        '
        Me.LineRingComboBox39.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox39, "LineRingComboBox39")
        Me.LineRingComboBox39.Name = "LineRingComboBox39"
        '
        'LineRingComboBox38
        '
        Me.LineRingComboBox38.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox38, "LineRingComboBox38")
        Me.LineRingComboBox38.Name = "LineRingComboBox38"
        '
        'LineRingComboBox37
        '
        Me.LineRingComboBox37.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox37, "LineRingComboBox37")
        Me.LineRingComboBox37.Name = "LineRingComboBox37"
        '
        'LineRingComboBox34
        '
        Me.LineRingComboBox34.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox34, "LineRingComboBox34")
        Me.LineRingComboBox34.Name = "LineRingComboBox34"
        '
        'LineRingComboBox35
        '
        Me.LineRingComboBox35.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox35, "LineRingComboBox35")
        Me.LineRingComboBox35.Name = "LineRingComboBox35"
        '
        'LineRingComboBox36
        '
        Me.LineRingComboBox36.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox36, "LineRingComboBox36")
        Me.LineRingComboBox36.Name = "LineRingComboBox36"
        '
        'LineRingComboBox33
        '
        Me.LineRingComboBox33.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox33, "LineRingComboBox33")
        Me.LineRingComboBox33.Name = "LineRingComboBox33"
        '
        'LineRingComboBox30
        '
        Me.LineRingComboBox30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox30, "LineRingComboBox30")
        Me.LineRingComboBox30.Name = "LineRingComboBox30"
        '
        'LineRingComboBox31
        '
        Me.LineRingComboBox31.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox31, "LineRingComboBox31")
        Me.LineRingComboBox31.Name = "LineRingComboBox31"
        '
        'LineRingComboBox32
        '
        Me.LineRingComboBox32.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox32, "LineRingComboBox32")
        Me.LineRingComboBox32.Name = "LineRingComboBox32"
        '
        'LineRingComboBox28
        '
        Me.LineRingComboBox28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox28, "LineRingComboBox28")
        Me.LineRingComboBox28.Name = "LineRingComboBox28"
        '
        'LineRingComboBox29
        '
        Me.LineRingComboBox29.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox29, "LineRingComboBox29")
        Me.LineRingComboBox29.Name = "LineRingComboBox29"
        '
        'LineRingComboBox25
        '
        Me.LineRingComboBox25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox25, "LineRingComboBox25")
        Me.LineRingComboBox25.Name = "LineRingComboBox25"
        '
        'LineRingComboBox26
        '
        Me.LineRingComboBox26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox26, "LineRingComboBox26")
        Me.LineRingComboBox26.Name = "LineRingComboBox26"
        '
        'LineRingComboBox27
        '
        Me.LineRingComboBox27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox27, "LineRingComboBox27")
        Me.LineRingComboBox27.Name = "LineRingComboBox27"
        '
        'LineRingComboBox1
        '
        Me.LineRingComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox1, "LineRingComboBox1")
        Me.LineRingComboBox1.Name = "LineRingComboBox1"
        '
        'LineRingComboBox2
        '
        Me.LineRingComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox2, "LineRingComboBox2")
        Me.LineRingComboBox2.Name = "LineRingComboBox2"
        '
        'LineRingComboBox3
        '
        Me.LineRingComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox3, "LineRingComboBox3")
        Me.LineRingComboBox3.Name = "LineRingComboBox3"
        '
        'LineRingComboBox4
        '
        Me.LineRingComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox4, "LineRingComboBox4")
        Me.LineRingComboBox4.Name = "LineRingComboBox4"
        '
        'LineRingComboBox5
        '
        Me.LineRingComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox5, "LineRingComboBox5")
        Me.LineRingComboBox5.Name = "LineRingComboBox5"
        '
        'LineRingComboBox6
        '
        Me.LineRingComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox6, "LineRingComboBox6")
        Me.LineRingComboBox6.Name = "LineRingComboBox6"
        '
        'LineRingComboBox7
        '
        Me.LineRingComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox7, "LineRingComboBox7")
        Me.LineRingComboBox7.Name = "LineRingComboBox7"
        '
        'LineRingComboBox8
        '
        Me.LineRingComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox8, "LineRingComboBox8")
        Me.LineRingComboBox8.Name = "LineRingComboBox8"
        '
        'LineRingComboBox9
        '
        Me.LineRingComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox9, "LineRingComboBox9")
        Me.LineRingComboBox9.Name = "LineRingComboBox9"
        '
        'LineRingComboBox10
        '
        Me.LineRingComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox10, "LineRingComboBox10")
        Me.LineRingComboBox10.Name = "LineRingComboBox10"
        '
        'LineRingComboBox12
        '
        Me.LineRingComboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox12, "LineRingComboBox12")
        Me.LineRingComboBox12.Name = "LineRingComboBox12"
        '
        'LineRingComboBox11
        '
        Me.LineRingComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox11, "LineRingComboBox11")
        Me.LineRingComboBox11.Name = "LineRingComboBox11"
        '
        'LineRingComboBox13
        '
        Me.LineRingComboBox13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox13, "LineRingComboBox13")
        Me.LineRingComboBox13.Name = "LineRingComboBox13"
        '
        'LineRingComboBox14
        '
        Me.LineRingComboBox14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox14, "LineRingComboBox14")
        Me.LineRingComboBox14.Name = "LineRingComboBox14"
        '
        'LineRingComboBox15
        '
        Me.LineRingComboBox15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox15, "LineRingComboBox15")
        Me.LineRingComboBox15.Name = "LineRingComboBox15"
        '
        'LineRingComboBox16
        '
        Me.LineRingComboBox16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox16, "LineRingComboBox16")
        Me.LineRingComboBox16.Name = "LineRingComboBox16"
        '
        'LineRingComboBox17
        '
        Me.LineRingComboBox17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox17, "LineRingComboBox17")
        Me.LineRingComboBox17.Name = "LineRingComboBox17"
        '
        'LineRingComboBox18
        '
        Me.LineRingComboBox18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox18, "LineRingComboBox18")
        Me.LineRingComboBox18.Name = "LineRingComboBox18"
        '
        'LineRingComboBox19
        '
        Me.LineRingComboBox19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox19, "LineRingComboBox19")
        Me.LineRingComboBox19.Name = "LineRingComboBox19"
        '
        'LineRingComboBox20
        '
        Me.LineRingComboBox20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox20, "LineRingComboBox20")
        Me.LineRingComboBox20.Name = "LineRingComboBox20"
        '
        'LineRingComboBox21
        '
        Me.LineRingComboBox21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox21, "LineRingComboBox21")
        Me.LineRingComboBox21.Name = "LineRingComboBox21"
        '
        'LineRingComboBox22
        '
        Me.LineRingComboBox22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox22, "LineRingComboBox22")
        Me.LineRingComboBox22.Name = "LineRingComboBox22"
        '
        'LineRingComboBox23
        '
        Me.LineRingComboBox23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox23, "LineRingComboBox23")
        Me.LineRingComboBox23.Name = "LineRingComboBox23"
        '
        'LineRingComboBox24
        '
        Me.LineRingComboBox24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineRingComboBox24, "LineRingComboBox24")
        Me.LineRingComboBox24.Name = "LineRingComboBox24"
        '
        'LineDeviceComboBox
        '
        Me.LineDeviceComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineDeviceComboBox, "LineDeviceComboBox")
        Me.LineDeviceComboBox.Name = "LineDeviceComboBox"
        '
        'TitleLineDeviceLabel
        '
        resources.ApplyResources(Me.TitleLineDeviceLabel, "TitleLineDeviceLabel")
        Me.TitleLineDeviceLabel.Name = "TitleLineDeviceLabel"
        '
        'TitleLineFuncLabel
        '
        resources.ApplyResources(Me.TitleLineFuncLabel, "TitleLineFuncLabel")
        Me.TitleLineFuncLabel.Name = "TitleLineFuncLabel"
        '
        'LineFuncComboBox12
        '
        Me.LineFuncComboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox12, "LineFuncComboBox12")
        Me.LineFuncComboBox12.Name = "LineFuncComboBox12"
        '
        'LineFuncComboBox11
        '
        Me.LineFuncComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox11, "LineFuncComboBox11")
        Me.LineFuncComboBox11.Name = "LineFuncComboBox11"
        '
        'LineFuncComboBox10
        '
        Me.LineFuncComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox10, "LineFuncComboBox10")
        Me.LineFuncComboBox10.Name = "LineFuncComboBox10"
        '
        'LineFuncComboBox9
        '
        Me.LineFuncComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox9, "LineFuncComboBox9")
        Me.LineFuncComboBox9.Name = "LineFuncComboBox9"
        '
        'LineFuncComboBox8
        '
        Me.LineFuncComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox8, "LineFuncComboBox8")
        Me.LineFuncComboBox8.Name = "LineFuncComboBox8"
        '
        'LineFuncComboBox7
        '
        Me.LineFuncComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox7, "LineFuncComboBox7")
        Me.LineFuncComboBox7.Name = "LineFuncComboBox7"
        '
        'LineFuncComboBox6
        '
        Me.LineFuncComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox6, "LineFuncComboBox6")
        Me.LineFuncComboBox6.Name = "LineFuncComboBox6"
        '
        'LineFuncComboBox5
        '
        Me.LineFuncComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox5, "LineFuncComboBox5")
        Me.LineFuncComboBox5.Name = "LineFuncComboBox5"
        '
        'LineFuncComboBox4
        '
        Me.LineFuncComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox4, "LineFuncComboBox4")
        Me.LineFuncComboBox4.Name = "LineFuncComboBox4"
        '
        'LineFuncComboBox3
        '
        Me.LineFuncComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox3, "LineFuncComboBox3")
        Me.LineFuncComboBox3.Name = "LineFuncComboBox3"
        '
        'LineFuncComboBox2
        '
        Me.LineFuncComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox2, "LineFuncComboBox2")
        Me.LineFuncComboBox2.Name = "LineFuncComboBox2"
        '
        'LineFuncComboBox1
        '
        Me.LineFuncComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LineFuncComboBox1, "LineFuncComboBox1")
        Me.LineFuncComboBox1.Name = "LineFuncComboBox1"
        '
        'LineNameTextBox12
        '
        Me.LineNameTextBox12.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox12, "LineNameTextBox12")
        Me.LineNameTextBox12.Name = "LineNameTextBox12"
        '
        'LineNameTextBox11
        '
        Me.LineNameTextBox11.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox11, "LineNameTextBox11")
        Me.LineNameTextBox11.Name = "LineNameTextBox11"
        '
        'LineNameTextBox10
        '
        Me.LineNameTextBox10.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox10, "LineNameTextBox10")
        Me.LineNameTextBox10.Name = "LineNameTextBox10"
        '
        'LineNameTextBox9
        '
        Me.LineNameTextBox9.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox9, "LineNameTextBox9")
        Me.LineNameTextBox9.Name = "LineNameTextBox9"
        '
        'LineNameTextBox8
        '
        Me.LineNameTextBox8.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox8, "LineNameTextBox8")
        Me.LineNameTextBox8.Name = "LineNameTextBox8"
        '
        'LineNameTextBox7
        '
        Me.LineNameTextBox7.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox7, "LineNameTextBox7")
        Me.LineNameTextBox7.Name = "LineNameTextBox7"
        '
        'LineNameTextBox6
        '
        Me.LineNameTextBox6.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox6, "LineNameTextBox6")
        Me.LineNameTextBox6.Name = "LineNameTextBox6"
        '
        'LineNameTextBox5
        '
        Me.LineNameTextBox5.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox5, "LineNameTextBox5")
        Me.LineNameTextBox5.Name = "LineNameTextBox5"
        '
        'LineNameTextBox4
        '
        Me.LineNameTextBox4.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox4, "LineNameTextBox4")
        Me.LineNameTextBox4.Name = "LineNameTextBox4"
        '
        'LineNameTextBox3
        '
        Me.LineNameTextBox3.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox3, "LineNameTextBox3")
        Me.LineNameTextBox3.Name = "LineNameTextBox3"
        '
        'LineNameTextBox2
        '
        Me.LineNameTextBox2.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox2, "LineNameTextBox2")
        Me.LineNameTextBox2.Name = "LineNameTextBox2"
        '
        'LineNameTextBox1
        '
        Me.LineNameTextBox1.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineNameTextBox1, "LineNameTextBox1")
        Me.LineNameTextBox1.Name = "LineNameTextBox1"
        '
        'TitleLineNameLabel
        '
        resources.ApplyResources(Me.TitleLineNameLabel, "TitleLineNameLabel")
        Me.TitleLineNameLabel.Name = "TitleLineNameLabel"
        '
        'TitleNumberLabel
        '
        resources.ApplyResources(Me.TitleNumberLabel, "TitleNumberLabel")
        Me.TitleNumberLabel.Name = "TitleNumberLabel"
        '
        'LineTextBox12
        '
        resources.ApplyResources(Me.LineTextBox12, "LineTextBox12")
        Me.LineTextBox12.Name = "LineTextBox12"
        '
        'LineLabel12
        '
        resources.ApplyResources(Me.LineLabel12, "LineLabel12")
        Me.LineLabel12.Name = "LineLabel12"
        '
        'LineTextBox11
        '
        resources.ApplyResources(Me.LineTextBox11, "LineTextBox11")
        Me.LineTextBox11.Name = "LineTextBox11"
        '
        'LineLabel11
        '
        resources.ApplyResources(Me.LineLabel11, "LineLabel11")
        Me.LineLabel11.Name = "LineLabel11"
        '
        'LineTextBox10
        '
        resources.ApplyResources(Me.LineTextBox10, "LineTextBox10")
        Me.LineTextBox10.Name = "LineTextBox10"
        '
        'LineLabel10
        '
        resources.ApplyResources(Me.LineLabel10, "LineLabel10")
        Me.LineLabel10.Name = "LineLabel10"
        '
        'LineTextBox9
        '
        resources.ApplyResources(Me.LineTextBox9, "LineTextBox9")
        Me.LineTextBox9.Name = "LineTextBox9"
        '
        'LineLabel9
        '
        resources.ApplyResources(Me.LineLabel9, "LineLabel9")
        Me.LineLabel9.Name = "LineLabel9"
        '
        'LineTextBox8
        '
        resources.ApplyResources(Me.LineTextBox8, "LineTextBox8")
        Me.LineTextBox8.Name = "LineTextBox8"
        '
        'LineLabel8
        '
        resources.ApplyResources(Me.LineLabel8, "LineLabel8")
        Me.LineLabel8.Name = "LineLabel8"
        '
        'LineTextBox7
        '
        resources.ApplyResources(Me.LineTextBox7, "LineTextBox7")
        Me.LineTextBox7.Name = "LineTextBox7"
        '
        'LineLabel7
        '
        resources.ApplyResources(Me.LineLabel7, "LineLabel7")
        Me.LineLabel7.Name = "LineLabel7"
        '
        'LineTextBox6
        '
        resources.ApplyResources(Me.LineTextBox6, "LineTextBox6")
        Me.LineTextBox6.Name = "LineTextBox6"
        '
        'LineLabel6
        '
        resources.ApplyResources(Me.LineLabel6, "LineLabel6")
        Me.LineLabel6.Name = "LineLabel6"
        '
        'LineTextBox5
        '
        resources.ApplyResources(Me.LineTextBox5, "LineTextBox5")
        Me.LineTextBox5.Name = "LineTextBox5"
        '
        'LineLabel5
        '
        resources.ApplyResources(Me.LineLabel5, "LineLabel5")
        Me.LineLabel5.Name = "LineLabel5"
        '
        'LineTextBox4
        '
        resources.ApplyResources(Me.LineTextBox4, "LineTextBox4")
        Me.LineTextBox4.Name = "LineTextBox4"
        '
        'LineLabel4
        '
        resources.ApplyResources(Me.LineLabel4, "LineLabel4")
        Me.LineLabel4.Name = "LineLabel4"
        '
        'LineTextBox3
        '
        resources.ApplyResources(Me.LineTextBox3, "LineTextBox3")
        Me.LineTextBox3.Name = "LineTextBox3"
        '
        'LineLabel3
        '
        resources.ApplyResources(Me.LineLabel3, "LineLabel3")
        Me.LineLabel3.Name = "LineLabel3"
        '
        'LineTextBox2
        '
        resources.ApplyResources(Me.LineTextBox2, "LineTextBox2")
        Me.LineTextBox2.Name = "LineTextBox2"
        '
        'LineLabel2
        '
        resources.ApplyResources(Me.LineLabel2, "LineLabel2")
        Me.LineLabel2.Name = "LineLabel2"
        '
        'LineTextBox1
        '
        Me.LineTextBox1.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.LineTextBox1, "LineTextBox1")
        Me.LineTextBox1.Name = "LineTextBox1"
        '
        'LineLabel1
        '
        resources.ApplyResources(Me.LineLabel1, "LineLabel1")
        Me.LineLabel1.Name = "LineLabel1"
        '
        'LastDialPanelDisplaySaveGroupBox
        '
        Me.LastDialPanelDisplaySaveGroupBox.Controls.Add(Me.LastDialPanelDisplaySaveOffRadioButton)
        Me.LastDialPanelDisplaySaveGroupBox.Controls.Add(Me.LastDialPanelDisplaySaveOnRadioButton)
        resources.ApplyResources(Me.LastDialPanelDisplaySaveGroupBox, "LastDialPanelDisplaySaveGroupBox")
        Me.LastDialPanelDisplaySaveGroupBox.Name = "LastDialPanelDisplaySaveGroupBox"
        Me.LastDialPanelDisplaySaveGroupBox.TabStop = False
        '
        'LastDialPanelDisplaySaveOffRadioButton
        '
        resources.ApplyResources(Me.LastDialPanelDisplaySaveOffRadioButton, "LastDialPanelDisplaySaveOffRadioButton")
        Me.LastDialPanelDisplaySaveOffRadioButton.Name = "LastDialPanelDisplaySaveOffRadioButton"
        Me.LastDialPanelDisplaySaveOffRadioButton.TabStop = True
        Me.LastDialPanelDisplaySaveOffRadioButton.UseVisualStyleBackColor = True
        '
        'LastDialPanelDisplaySaveOnRadioButton
        '
        resources.ApplyResources(Me.LastDialPanelDisplaySaveOnRadioButton, "LastDialPanelDisplaySaveOnRadioButton")
        Me.LastDialPanelDisplaySaveOnRadioButton.Name = "LastDialPanelDisplaySaveOnRadioButton"
        Me.LastDialPanelDisplaySaveOnRadioButton.TabStop = True
        Me.LastDialPanelDisplaySaveOnRadioButton.UseVisualStyleBackColor = True
        '
        'CalledDialPanelDisplayGroupBox
        '
        Me.CalledDialPanelDisplayGroupBox.Controls.Add(Me.CalledDialPanelDisplayOffRadioButton)
        Me.CalledDialPanelDisplayGroupBox.Controls.Add(Me.CalledDialPanelDisplayOnRadioButton)
        resources.ApplyResources(Me.CalledDialPanelDisplayGroupBox, "CalledDialPanelDisplayGroupBox")
        Me.CalledDialPanelDisplayGroupBox.Name = "CalledDialPanelDisplayGroupBox"
        Me.CalledDialPanelDisplayGroupBox.TabStop = False
        '
        'CalledDialPanelDisplayOffRadioButton
        '
        resources.ApplyResources(Me.CalledDialPanelDisplayOffRadioButton, "CalledDialPanelDisplayOffRadioButton")
        Me.CalledDialPanelDisplayOffRadioButton.Name = "CalledDialPanelDisplayOffRadioButton"
        Me.CalledDialPanelDisplayOffRadioButton.TabStop = True
        Me.CalledDialPanelDisplayOffRadioButton.UseVisualStyleBackColor = True
        '
        'CalledDialPanelDisplayOnRadioButton
        '
        resources.ApplyResources(Me.CalledDialPanelDisplayOnRadioButton, "CalledDialPanelDisplayOnRadioButton")
        Me.CalledDialPanelDisplayOnRadioButton.Name = "CalledDialPanelDisplayOnRadioButton"
        Me.CalledDialPanelDisplayOnRadioButton.TabStop = True
        Me.CalledDialPanelDisplayOnRadioButton.UseVisualStyleBackColor = True
        '
        'AccountTab
        '
        Me.AccountTab.BackColor = System.Drawing.Color.Transparent
        Me.AccountTab.Controls.Add(Me.CloudGroupBox)
        Me.AccountTab.Controls.Add(Me.CTIGroupBox)
        Me.AccountTab.Controls.Add(Me.PopupGroup)
        Me.AccountTab.Controls.Add(Me.LocalPortGroup)
        Me.AccountTab.Controls.Add(Me.AccountGroup)
        resources.ApplyResources(Me.AccountTab, "AccountTab")
        Me.AccountTab.Name = "AccountTab"
        Me.AccountTab.UseVisualStyleBackColor = True
        '
        'CloudGroupBox
        '
        Me.CloudGroupBox.Controls.Add(Me.CloudPasswordTextBox)
        Me.CloudGroupBox.Controls.Add(Me.CloudPasswordLabel)
        Me.CloudGroupBox.Controls.Add(Me.CloudUserIdTextBox)
        Me.CloudGroupBox.Controls.Add(Me.CloudUserIdLabel)
        Me.CloudGroupBox.Controls.Add(Me.CustomerIdTextBox)
        Me.CloudGroupBox.Controls.Add(Me.CustomerIdLabel)
        resources.ApplyResources(Me.CloudGroupBox, "CloudGroupBox")
        Me.CloudGroupBox.Name = "CloudGroupBox"
        Me.CloudGroupBox.TabStop = False
        '
        'CloudPasswordTextBox
        '
        resources.ApplyResources(Me.CloudPasswordTextBox, "CloudPasswordTextBox")
        Me.CloudPasswordTextBox.Name = "CloudPasswordTextBox"
        '
        'CloudPasswordLabel
        '
        resources.ApplyResources(Me.CloudPasswordLabel, "CloudPasswordLabel")
        Me.CloudPasswordLabel.Name = "CloudPasswordLabel"
        '
        'CloudUserIdTextBox
        '
        resources.ApplyResources(Me.CloudUserIdTextBox, "CloudUserIdTextBox")
        Me.CloudUserIdTextBox.Name = "CloudUserIdTextBox"
        '
        'CloudUserIdLabel
        '
        resources.ApplyResources(Me.CloudUserIdLabel, "CloudUserIdLabel")
        Me.CloudUserIdLabel.Name = "CloudUserIdLabel"
        '
        'CustomerIdTextBox
        '
        resources.ApplyResources(Me.CustomerIdTextBox, "CustomerIdTextBox")
        Me.CustomerIdTextBox.Name = "CustomerIdTextBox"
        '
        'CustomerIdLabel
        '
        resources.ApplyResources(Me.CustomerIdLabel, "CustomerIdLabel")
        Me.CustomerIdLabel.Name = "CustomerIdLabel"
        '
        'CTIGroupBox
        '
        Me.CTIGroupBox.Controls.Add(Me.CTILabel3)
        Me.CTIGroupBox.Controls.Add(Me.CTILabel2)
        Me.CTIGroupBox.Controls.Add(Me.CTILabel1)
        Me.CTIGroupBox.Controls.Add(Me.URLLabel)
        Me.CTIGroupBox.Controls.Add(Me.CtiTimingGroupBox)
        Me.CTIGroupBox.Controls.Add(Me.CTIOffRadioButton)
        Me.CTIGroupBox.Controls.Add(Me.CTIOnRadioButton)
        Me.CTIGroupBox.Controls.Add(Me.URLTextBox)
        resources.ApplyResources(Me.CTIGroupBox, "CTIGroupBox")
        Me.CTIGroupBox.Name = "CTIGroupBox"
        Me.CTIGroupBox.TabStop = False
        '
        'CTILabel3
        '
        resources.ApplyResources(Me.CTILabel3, "CTILabel3")
        Me.CTILabel3.Name = "CTILabel3"
        '
        'CTILabel2
        '
        resources.ApplyResources(Me.CTILabel2, "CTILabel2")
        Me.CTILabel2.Name = "CTILabel2"
        '
        'CTILabel1
        '
        resources.ApplyResources(Me.CTILabel1, "CTILabel1")
        Me.CTILabel1.Name = "CTILabel1"
        '
        'URLLabel
        '
        resources.ApplyResources(Me.URLLabel, "URLLabel")
        Me.URLLabel.Name = "URLLabel"
        '
        'CtiTimingGroupBox
        '
        Me.CtiTimingGroupBox.Controls.Add(Me.CTI_IncomRadioButton)
        Me.CtiTimingGroupBox.Controls.Add(Me.CTI_ConRadioButton)
        resources.ApplyResources(Me.CtiTimingGroupBox, "CtiTimingGroupBox")
        Me.CtiTimingGroupBox.Name = "CtiTimingGroupBox"
        Me.CtiTimingGroupBox.TabStop = False
        '
        'CTI_IncomRadioButton
        '
        resources.ApplyResources(Me.CTI_IncomRadioButton, "CTI_IncomRadioButton")
        Me.CTI_IncomRadioButton.Name = "CTI_IncomRadioButton"
        Me.CTI_IncomRadioButton.TabStop = True
        Me.CTI_IncomRadioButton.UseVisualStyleBackColor = True
        '
        'CTI_ConRadioButton
        '
        resources.ApplyResources(Me.CTI_ConRadioButton, "CTI_ConRadioButton")
        Me.CTI_ConRadioButton.Name = "CTI_ConRadioButton"
        Me.CTI_ConRadioButton.TabStop = True
        Me.CTI_ConRadioButton.UseVisualStyleBackColor = True
        '
        'CTIOffRadioButton
        '
        resources.ApplyResources(Me.CTIOffRadioButton, "CTIOffRadioButton")
        Me.CTIOffRadioButton.Name = "CTIOffRadioButton"
        Me.CTIOffRadioButton.TabStop = True
        Me.CTIOffRadioButton.UseVisualStyleBackColor = True
        '
        'CTIOnRadioButton
        '
        resources.ApplyResources(Me.CTIOnRadioButton, "CTIOnRadioButton")
        Me.CTIOnRadioButton.Name = "CTIOnRadioButton"
        Me.CTIOnRadioButton.TabStop = True
        Me.CTIOnRadioButton.UseVisualStyleBackColor = True
        '
        'URLTextBox
        '
        resources.ApplyResources(Me.URLTextBox, "URLTextBox")
        Me.URLTextBox.Name = "URLTextBox"
        '
        'PopupGroup
        '
        Me.PopupGroup.Controls.Add(Me.PopUpOffRadioButton)
        Me.PopupGroup.Controls.Add(Me.PopUpOnRadioButton)
        Me.PopupGroup.Controls.Add(Me.PopUpSettingsGroupBox)
        resources.ApplyResources(Me.PopupGroup, "PopupGroup")
        Me.PopupGroup.Name = "PopupGroup"
        Me.PopupGroup.TabStop = False
        '
        'PopUpOffRadioButton
        '
        resources.ApplyResources(Me.PopUpOffRadioButton, "PopUpOffRadioButton")
        Me.PopUpOffRadioButton.Name = "PopUpOffRadioButton"
        Me.PopUpOffRadioButton.TabStop = True
        Me.PopUpOffRadioButton.UseVisualStyleBackColor = True
        '
        'PopUpOnRadioButton
        '
        resources.ApplyResources(Me.PopUpOnRadioButton, "PopUpOnRadioButton")
        Me.PopUpOnRadioButton.Name = "PopUpOnRadioButton"
        Me.PopUpOnRadioButton.TabStop = True
        Me.PopUpOnRadioButton.UseVisualStyleBackColor = True
        '
        'PopUpSettingsGroupBox
        '
        Me.PopUpSettingsGroupBox.Controls.Add(Me.PopUpLabel4)
        Me.PopUpSettingsGroupBox.Controls.Add(Me.PopUpLabel3)
        Me.PopUpSettingsGroupBox.Controls.Add(Me.PopUpLabel2)
        Me.PopUpSettingsGroupBox.Controls.Add(Me.PopUpKeepaliveTextBox)
        Me.PopUpSettingsGroupBox.Controls.Add(Me.PopUpPortTextBox)
        Me.PopUpSettingsGroupBox.Controls.Add(Me.PopUpLabel1)
        Me.PopUpSettingsGroupBox.Controls.Add(Me.PopUpIpAddrBox)
        resources.ApplyResources(Me.PopUpSettingsGroupBox, "PopUpSettingsGroupBox")
        Me.PopUpSettingsGroupBox.Name = "PopUpSettingsGroupBox"
        Me.PopUpSettingsGroupBox.TabStop = False
        '
        'PopUpLabel4
        '
        resources.ApplyResources(Me.PopUpLabel4, "PopUpLabel4")
        Me.PopUpLabel4.Name = "PopUpLabel4"
        '
        'PopUpLabel3
        '
        resources.ApplyResources(Me.PopUpLabel3, "PopUpLabel3")
        Me.PopUpLabel3.Name = "PopUpLabel3"
        '
        'PopUpLabel2
        '
        resources.ApplyResources(Me.PopUpLabel2, "PopUpLabel2")
        Me.PopUpLabel2.Name = "PopUpLabel2"
        '
        'PopUpKeepaliveTextBox
        '
        resources.ApplyResources(Me.PopUpKeepaliveTextBox, "PopUpKeepaliveTextBox")
        Me.PopUpKeepaliveTextBox.Name = "PopUpKeepaliveTextBox"
        '
        'PopUpPortTextBox
        '
        resources.ApplyResources(Me.PopUpPortTextBox, "PopUpPortTextBox")
        Me.PopUpPortTextBox.Name = "PopUpPortTextBox"
        '
        'PopUpLabel1
        '
        resources.ApplyResources(Me.PopUpLabel1, "PopUpLabel1")
        Me.PopUpLabel1.Name = "PopUpLabel1"
        '
        'PopUpIpAddrBox
        '
        resources.ApplyResources(Me.PopUpIpAddrBox, "PopUpIpAddrBox")
        Me.PopUpIpAddrBox.Name = "PopUpIpAddrBox"
        '
        'LocalPortGroup
        '
        Me.LocalPortGroup.Controls.Add(Me.RTPHyphenLabel)
        Me.LocalPortGroup.Controls.Add(Me.RTPPortTextBox2)
        Me.LocalPortGroup.Controls.Add(Me.RTPPortTextBox1)
        Me.LocalPortGroup.Controls.Add(Me.ServerLabel4)
        Me.LocalPortGroup.Controls.Add(Me.ClientPortTextBox)
        Me.LocalPortGroup.Controls.Add(Me.ServerLabel3)
        resources.ApplyResources(Me.LocalPortGroup, "LocalPortGroup")
        Me.LocalPortGroup.Name = "LocalPortGroup"
        Me.LocalPortGroup.TabStop = False
        '
        'RTPHyphenLabel
        '
        resources.ApplyResources(Me.RTPHyphenLabel, "RTPHyphenLabel")
        Me.RTPHyphenLabel.Name = "RTPHyphenLabel"
        '
        'RTPPortTextBox2
        '
        resources.ApplyResources(Me.RTPPortTextBox2, "RTPPortTextBox2")
        Me.RTPPortTextBox2.Name = "RTPPortTextBox2"
        '
        'RTPPortTextBox1
        '
        resources.ApplyResources(Me.RTPPortTextBox1, "RTPPortTextBox1")
        Me.RTPPortTextBox1.Name = "RTPPortTextBox1"
        '
        'ServerLabel4
        '
        resources.ApplyResources(Me.ServerLabel4, "ServerLabel4")
        Me.ServerLabel4.Name = "ServerLabel4"
        '
        'ClientPortTextBox
        '
        resources.ApplyResources(Me.ClientPortTextBox, "ClientPortTextBox")
        Me.ClientPortTextBox.Name = "ClientPortTextBox"
        '
        'ServerLabel3
        '
        resources.ApplyResources(Me.ServerLabel3, "ServerLabel3")
        Me.ServerLabel3.Name = "ServerLabel3"
        '
        'AccountGroup
        '
        Me.AccountGroup.Controls.Add(Me.ServerGroup)
        Me.AccountGroup.Controls.Add(Me.SelectedAccountLabel)
        Me.AccountGroup.Controls.Add(Me.AccountComboBox)
        Me.AccountGroup.Controls.Add(Me.ClientGroup)
        resources.ApplyResources(Me.AccountGroup, "AccountGroup")
        Me.AccountGroup.Name = "AccountGroup"
        Me.AccountGroup.TabStop = False
        '
        'ServerGroup
        '
        Me.ServerGroup.Controls.Add(Me.PopUpNatCheckBox)
        Me.ServerGroup.Controls.Add(Me.ServerPortTextBox)
        Me.ServerGroup.Controls.Add(Me.PopUpLabel0)
        Me.ServerGroup.Controls.Add(Me.ServerLabel2)
        Me.ServerGroup.Controls.Add(Me.GroupBox1)
        resources.ApplyResources(Me.ServerGroup, "ServerGroup")
        Me.ServerGroup.Name = "ServerGroup"
        Me.ServerGroup.TabStop = False
        '
        'PopUpNatCheckBox
        '
        resources.ApplyResources(Me.PopUpNatCheckBox, "PopUpNatCheckBox")
        Me.PopUpNatCheckBox.Name = "PopUpNatCheckBox"
        Me.PopUpNatCheckBox.UseVisualStyleBackColor = True
        '
        'ServerPortTextBox
        '
        resources.ApplyResources(Me.ServerPortTextBox, "ServerPortTextBox")
        Me.ServerPortTextBox.Name = "ServerPortTextBox"
        '
        'PopUpLabel0
        '
        resources.ApplyResources(Me.PopUpLabel0, "PopUpLabel0")
        Me.PopUpLabel0.Name = "PopUpLabel0"
        '
        'ServerLabel2
        '
        resources.ApplyResources(Me.ServerLabel2, "ServerLabel2")
        Me.ServerLabel2.Name = "ServerLabel2"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DomainBox)
        Me.GroupBox1.Controls.Add(Me.DomainManualRadioButton)
        Me.GroupBox1.Controls.Add(Me.ServerIpAddrBox)
        Me.GroupBox1.Controls.Add(Me.IPAddressManualRadioButton)
        Me.GroupBox1.Controls.Add(Me.IPAddressPopupRadioButton)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'DomainBox
        '
        Me.DomainBox.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.DomainBox, "DomainBox")
        Me.DomainBox.Name = "DomainBox"
        '
        'DomainManualRadioButton
        '
        resources.ApplyResources(Me.DomainManualRadioButton, "DomainManualRadioButton")
        Me.DomainManualRadioButton.Name = "DomainManualRadioButton"
        Me.DomainManualRadioButton.TabStop = True
        Me.DomainManualRadioButton.UseVisualStyleBackColor = True
        '
        'ServerIpAddrBox
        '
        resources.ApplyResources(Me.ServerIpAddrBox, "ServerIpAddrBox")
        Me.ServerIpAddrBox.Name = "ServerIpAddrBox"
        '
        'IPAddressManualRadioButton
        '
        resources.ApplyResources(Me.IPAddressManualRadioButton, "IPAddressManualRadioButton")
        Me.IPAddressManualRadioButton.Name = "IPAddressManualRadioButton"
        Me.IPAddressManualRadioButton.TabStop = True
        Me.IPAddressManualRadioButton.UseVisualStyleBackColor = True
        '
        'IPAddressPopupRadioButton
        '
        resources.ApplyResources(Me.IPAddressPopupRadioButton, "IPAddressPopupRadioButton")
        Me.IPAddressPopupRadioButton.Name = "IPAddressPopupRadioButton"
        Me.IPAddressPopupRadioButton.TabStop = True
        Me.IPAddressPopupRadioButton.UseVisualStyleBackColor = True
        '
        'SelectedAccountLabel
        '
        resources.ApplyResources(Me.SelectedAccountLabel, "SelectedAccountLabel")
        Me.SelectedAccountLabel.Name = "SelectedAccountLabel"
        '
        'AccountComboBox
        '
        Me.AccountComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.AccountComboBox, "AccountComboBox")
        Me.AccountComboBox.Name = "AccountComboBox"
        '
        'ClientGroup
        '
        Me.ClientGroup.Controls.Add(Me.TennantCodeTextBox)
        Me.ClientGroup.Controls.Add(Me.ClientLabel8)
        Me.ClientGroup.Controls.Add(Me.VoiceMailTextBox)
        Me.ClientGroup.Controls.Add(Me.ClientLabel7)
        Me.ClientGroup.Controls.Add(Me.ParkedCallsTextBox)
        Me.ClientGroup.Controls.Add(Me.ClientLabel6)
        Me.ClientGroup.Controls.Add(Me.RegisterExpiresTextBox)
        Me.ClientGroup.Controls.Add(Me.ClientLabel5)
        Me.ClientGroup.Controls.Add(Me.PasswordTextBox)
        Me.ClientGroup.Controls.Add(Me.ClientLabel4)
        Me.ClientGroup.Controls.Add(Me.AuthIDTextBox)
        Me.ClientGroup.Controls.Add(Me.ClientLabel3)
        Me.ClientGroup.Controls.Add(Me.PhoneNumberTextBox)
        Me.ClientGroup.Controls.Add(Me.ClientLabel2)
        Me.ClientGroup.Controls.Add(Me.UserNameTextBox)
        Me.ClientGroup.Controls.Add(Me.ClientLabel1)
        resources.ApplyResources(Me.ClientGroup, "ClientGroup")
        Me.ClientGroup.Name = "ClientGroup"
        Me.ClientGroup.TabStop = False
        '
        'TennantCodeTextBox
        '
        Me.TennantCodeTextBox.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.TennantCodeTextBox, "TennantCodeTextBox")
        Me.TennantCodeTextBox.Name = "TennantCodeTextBox"
        '
        'ClientLabel8
        '
        resources.ApplyResources(Me.ClientLabel8, "ClientLabel8")
        Me.ClientLabel8.Name = "ClientLabel8"
        '
        'VoiceMailTextBox
        '
        resources.ApplyResources(Me.VoiceMailTextBox, "VoiceMailTextBox")
        Me.VoiceMailTextBox.Name = "VoiceMailTextBox"
        '
        'ClientLabel7
        '
        resources.ApplyResources(Me.ClientLabel7, "ClientLabel7")
        Me.ClientLabel7.Name = "ClientLabel7"
        '
        'ParkedCallsTextBox
        '
        resources.ApplyResources(Me.ParkedCallsTextBox, "ParkedCallsTextBox")
        Me.ParkedCallsTextBox.Name = "ParkedCallsTextBox"
        '
        'ClientLabel6
        '
        resources.ApplyResources(Me.ClientLabel6, "ClientLabel6")
        Me.ClientLabel6.Name = "ClientLabel6"
        '
        'RegisterExpiresTextBox
        '
        resources.ApplyResources(Me.RegisterExpiresTextBox, "RegisterExpiresTextBox")
        Me.RegisterExpiresTextBox.Name = "RegisterExpiresTextBox"
        '
        'ClientLabel5
        '
        resources.ApplyResources(Me.ClientLabel5, "ClientLabel5")
        Me.ClientLabel5.Name = "ClientLabel5"
        '
        'PasswordTextBox
        '
        resources.ApplyResources(Me.PasswordTextBox, "PasswordTextBox")
        Me.PasswordTextBox.Name = "PasswordTextBox"
        '
        'ClientLabel4
        '
        resources.ApplyResources(Me.ClientLabel4, "ClientLabel4")
        Me.ClientLabel4.Name = "ClientLabel4"
        '
        'AuthIDTextBox
        '
        resources.ApplyResources(Me.AuthIDTextBox, "AuthIDTextBox")
        Me.AuthIDTextBox.Name = "AuthIDTextBox"
        '
        'ClientLabel3
        '
        resources.ApplyResources(Me.ClientLabel3, "ClientLabel3")
        Me.ClientLabel3.Name = "ClientLabel3"
        '
        'PhoneNumberTextBox
        '
        resources.ApplyResources(Me.PhoneNumberTextBox, "PhoneNumberTextBox")
        Me.PhoneNumberTextBox.Name = "PhoneNumberTextBox"
        '
        'ClientLabel2
        '
        resources.ApplyResources(Me.ClientLabel2, "ClientLabel2")
        Me.ClientLabel2.Name = "ClientLabel2"
        '
        'UserNameTextBox
        '
        Me.UserNameTextBox.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.UserNameTextBox, "UserNameTextBox")
        Me.UserNameTextBox.Name = "UserNameTextBox"
        '
        'ClientLabel1
        '
        resources.ApplyResources(Me.ClientLabel1, "ClientLabel1")
        Me.ClientLabel1.Name = "ClientLabel1"
        '
        'OKButton
        '
        resources.ApplyResources(Me.OKButton, "OKButton")
        Me.OKButton.Name = "OKButton"
        Me.OKButton.UseVisualStyleBackColor = True
        '
        'ExitButton
        '
        resources.ApplyResources(Me.ExitButton, "ExitButton")
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.UseVisualStyleBackColor = True
        '
        'Settings
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.FormSplitContainer)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "Settings"
        Me.FormSplitContainer.Panel1.ResumeLayout(False)
        Me.FormSplitContainer.Panel2.ResumeLayout(False)
        CType(Me.FormSplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FormSplitContainer.ResumeLayout(False)
        Me.SettingsTabControl.ResumeLayout(False)
        Me.AppTab.ResumeLayout(False)
        Me.LanguageGroupBox.ResumeLayout(False)
        Me.AutoUpdateGroup.ResumeLayout(False)
        Me.AutoUpdateGroup.PerformLayout()
        Me.RingtoneOutputGroup.ResumeLayout(False)
        Me.USBPhonePanel.ResumeLayout(False)
        Me.USBPhonePanel.PerformLayout()
        Me.PCSpeakerPanel.ResumeLayout(False)
        Me.PCSpeakerPanel.PerformLayout()
        Me.DefaultRingtoneGroup.ResumeLayout(False)
        Me.DebugModeGroupBox.ResumeLayout(False)
        Me.ShowWindowGroup.ResumeLayout(False)
        Me.ShowWindowGroup.PerformLayout()
        Me.AutomaticTerminationGroup.ResumeLayout(False)
        Me.AutomaticTerminationGroup.PerformLayout()
        Me.SkinThemeGroup.ResumeLayout(False)
        Me.AudioDeviceGroup.ResumeLayout(False)
        Me.CallerRingPriorityGroup.ResumeLayout(False)
        Me.CallerRingPriorityGroup.PerformLayout()
        Me.LineTab.ResumeLayout(False)
        Me.LineButtonGroup.ResumeLayout(False)
        Me.LineButtonGroup.PerformLayout()
        Me.LineButtonPanel.ResumeLayout(False)
        Me.LineButtonPanel.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.LastDialPanelDisplaySaveGroupBox.ResumeLayout(False)
        Me.LastDialPanelDisplaySaveGroupBox.PerformLayout()
        Me.CalledDialPanelDisplayGroupBox.ResumeLayout(False)
        Me.CalledDialPanelDisplayGroupBox.PerformLayout()
        Me.AccountTab.ResumeLayout(False)
        Me.CloudGroupBox.ResumeLayout(False)
        Me.CloudGroupBox.PerformLayout()
        Me.CTIGroupBox.ResumeLayout(False)
        Me.CTIGroupBox.PerformLayout()
        Me.CtiTimingGroupBox.ResumeLayout(False)
        Me.CtiTimingGroupBox.PerformLayout()
        Me.PopupGroup.ResumeLayout(False)
        Me.PopupGroup.PerformLayout()
        Me.PopUpSettingsGroupBox.ResumeLayout(False)
        Me.PopUpSettingsGroupBox.PerformLayout()
        Me.LocalPortGroup.ResumeLayout(False)
        Me.LocalPortGroup.PerformLayout()
        Me.AccountGroup.ResumeLayout(False)
        Me.ServerGroup.ResumeLayout(False)
        Me.ServerGroup.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ClientGroup.ResumeLayout(False)
        Me.ClientGroup.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class

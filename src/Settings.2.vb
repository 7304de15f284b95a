' Builds the option lists of the settings form and moves settings between Util.Env and the XML
' settings file. On load, the form sizes its index arrays and reads the file into Util.Env.
' CreateList then turns fixed option sets and the detected audio devices into two-column
' DataTables, each row a VALUE code and an ITEM label, and binds them to the combo boxes.
' SetValues runs last. LoadConfig and SaveConfig build the same XmlSerializer over EnvConfig, so a
' saved file reads back into the same shape. Several tables are fields, so other methods of the
' class can still read them after CreateList.
Imports System.Xml.Serialization

Partial Public Class Settings
    Inherits System.Windows.Forms.Form

    Private Sub CreateList()
        ' Every step runs inside one Try whose Catch is empty, so an exception at any step
        ' silently stops all later steps, and the combos after that point are left unbound.
        Try
            Dim SkinTable As DataTable = New DataTable
            Dim DebugTable As DataTable = New DataTable
            Dim LanguageTable As DataTable = New DataTable
            ' SpeakerTable, MicTable and the other non-Dim tables are fields re-created on each
            ' call, replacing any earlier table. SkinTable, DebugTable and LanguageTable are
            ' locals that live on only through their combo bindings.
            SpeakerTable = New DataTable
            MicTable = New DataTable
            ' The device arrays start empty and speaker_max and mic_max start at zero, so when
            ' GetAudioDevice finds nothing, only the "default" rows are added.
            Dim ispk() As String = New String() {}
            Dim imic() As String = New String() {}
            Dim r As DataRow
            Dim speaker_max As Integer
            Dim mic_max As Integer
            'CID 21484 修正 20141112
            AccountComboBox.Items.Add(My.Resources.ID_ACCOUNT_TABLE_1 + "[" + Util.Env.ConfigVoIP.username + "]")
            ' Items are appended, not replaced, so index 0 is the main account and index 1 the sub
            ' account. Each entry is a resource label followed by the user name in brackets: a
            ' label "Account" with user 1001 gives "Account[1001]".
            AccountComboBox.Items.Add(My.Resources.ID_ACCOUNT_TABLE_2 + "[" + Util.Env.ConfigSub.sub_username + "]")

            ' リングトーン
            RingtoneTable = New DataTable
            ' The table has fourteen rows in a fixed order: RINGER_1 to RINGER_12, then NONE, then
            ' PBX. NONE and PBX take labels ID_RING_TONE_13 and ID_RING_TONE_14, so code that maps
            ' tones must go by VALUE, not by the resource number.
            RingtoneTable.Columns.Add("VALUE", GetType(String))
            RingtoneTable.Columns.Add("ITEM", GetType(String))
            r = RingtoneTable.NewRow()
            r("VALUE") = "RINGER_1"
            r("ITEM") = My.Resources.ID_RING_TONE_1
            RingtoneTable.Rows.Add(r)
            r = RingtoneTable.NewRow()
            r("VALUE") = "RINGER_2"
            r("ITEM") = My.Resources.ID_RING_TONE_2
            RingtoneTable.Rows.Add(r)
            r = RingtoneTable.NewRow()
            r("VALUE") = "RINGER_3"
            r("ITEM") = My.Resources.ID_RING_TONE_3
            RingtoneTable.Rows.Add(r)
            r = RingtoneTable.NewRow()
            r("VALUE") = "RINGER_4"
            r("ITEM") = My.Resources.ID_RING_TONE_4
            RingtoneTable.Rows.Add(r)
            r = RingtoneTable.NewRow()
            r("VALUE") = "RINGER_5"
            r("ITEM") = My.Resources.ID_RING_TONE_5
            RingtoneTable.Rows.Add(r)
            r = RingtoneTable.NewRow()
            r("VALUE") = "RINGER_6"
            r("ITEM") = My.Resources.ID_RING_TONE_6
            RingtoneTable.Rows.Add(r)
            r = RingtoneTable.NewRow()
            r("VALUE") = "RINGER_7"
            r("ITEM") = My.Resources.ID_RING_TONE_7
            RingtoneTable.Rows.Add(r)
            r = RingtoneTable.NewRow()
            r("VALUE") = "RINGER_8"
            r("ITEM") = My.Resources.ID_RING_TONE_8
            RingtoneTable.Rows.Add(r)
            r = RingtoneTable.NewRow()
            r("VALUE") = "RINGER_9"
            r("ITEM") = My.Resources.ID_RING_TONE_9
            RingtoneTable.Rows.Add(r)
            r = RingtoneTable.NewRow()
            r("VALUE") = "RINGER_10"
            r("ITEM") = My.Resources.ID_RING_TONE_10
            RingtoneTable.Rows.Add(r)
            r = RingtoneTable.NewRow()
            r("VALUE") = "RINGER_11"
            r("ITEM") = My.Resources.ID_RING_TONE_11
            RingtoneTable.Rows.Add(r)
            r = RingtoneTable.NewRow()
            r("VALUE") = "RINGER_12"
            r("ITEM") = My.Resources.ID_RING_TONE_12
            RingtoneTable.Rows.Add(r)
            r = RingtoneTable.NewRow()
            r("VALUE") = "NONE"
            r("ITEM") = My.Resources.ID_RING_TONE_13
            RingtoneTable.Rows.Add(r)
            'START <2015.09.29 GarreNia内線>
            r = RingtoneTable.NewRow()
            r("VALUE") = "PBX"
            r("ITEM") = My.Resources.ID_RING_TONE_14
            RingtoneTable.Rows.Add(r)
            'END <2015.09.29 GarreNia内線>
            RingtoneTable.AcceptChanges()

            ' The "9" row comes first, ahead of 0 to 4, so row position and value differ: row 0 is
            ' "9", row 1 is "0", row 3 is "2". The table is not bound in this method, so it serves
            ' as a field for other code.
            RingLevelTable = New DataTable
            RingLevelTable.Columns.Add("VALUE", GetType(String))
            RingLevelTable.Columns.Add("ITEM", GetType(String))
            r = RingLevelTable.NewRow()
            r("VALUE") = "9"
            r("ITEM") = "鳴動なし"
            RingLevelTable.Rows.Add(r)
            r = RingLevelTable.NewRow()
            r("VALUE") = "0"
            r("ITEM") = "自動音量"
            RingLevelTable.Rows.Add(r)
            r = RingLevelTable.NewRow()
            r("VALUE") = "1"
            r("ITEM") = "鳴動音量1"
            RingLevelTable.Rows.Add(r)
            r = RingLevelTable.NewRow()
            r("VALUE") = "2"
            r("ITEM") = "鳴動音量2"
            RingLevelTable.Rows.Add(r)
            r = RingLevelTable.NewRow()
            r("VALUE") = "3"
            r("ITEM") = "鳴動音量3"
            RingLevelTable.Rows.Add(r)
            r = RingLevelTable.NewRow()
            r("VALUE") = "4"
            r("ITEM") = "鳴動音量4"
            RingLevelTable.Rows.Add(r)
            ' AcceptChanges turns each added row to Unchanged, so the tables carry no pending row
            ' changes when they are bound.
            RingLevelTable.AcceptChanges()
            ' This loop relies on Settings_Load having sized UsbIndexSelected before CreateList
            ' runs. It zeroes Internal and External in every element, from 0 up to USB_MAX.
            For index As Integer = 0 To UsbIndexSelected.Length - 1 Step 1
                UsbIndexSelected(index).Internal = 0
                UsbIndexSelected(index).External = 0
            Next
            'START <2015/08/17 Added.>
            UsbSelectTable = New DataTable
            ' The two rows USB_OLD and USB_NEW are bound to both RingtoneUsbComboBox and
            ' LineDeviceComboBox, so both offer the same two codes.
            UsbSelectTable.Columns.Add("VALUE", GetType(String))
            UsbSelectTable.Columns.Add("ITEM", GetType(String))
            r = UsbSelectTable.NewRow()
            r("VALUE") = "USB_OLD"
            r("ITEM") = My.Resources.ID_SOUND_DEVICE_1
            UsbSelectTable.Rows.Add(r)
            r = UsbSelectTable.NewRow()
            r("VALUE") = "USB_NEW"
            r("ITEM") = My.Resources.ID_SOUND_DEVICE_2
            UsbSelectTable.Rows.Add(r)
            UsbSelectTable.AcceptChanges()
            SetComboBoxTable(False, UsbSelectTable, RingtoneUsbComboBox)
            SetComboBoxTable(False, UsbSelectTable, LineDeviceComboBox)
            ' The loop looks for the row whose VALUE equals the saved lastringtone_usb. "USB_NEW"
            ' gives 1. Any value matching no row leaves -1, which falls back to 0 (USB_OLD).
            ' SetRingtoneListType receives the row index, not the code.
            Dim idx As Integer = -1
            Dim usbselect() As DataRow = UsbSelectTable.Select()
            For usbi As Integer = 0 To usbselect.GetUpperBound(0) Step 1
                If usbselect(usbi)("VALUE") = Util.Env.ConfigVoIP.lastringtone_usb Then
                    idx = usbi
                End If
            Next
            If -1 = idx Then
                idx = 0
            End If
            SetRingtoneListType(idx)
            'END   <2015/08/17 Added.>
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox1)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox2)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox3)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox4)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox5)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox6)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox7)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox8)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox9)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox10)

            SetComboBoxTable(True, RingtoneTable, LineRingComboBox11)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox12)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox13)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox14)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox15)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox16)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox17)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox18)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox19)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox20)

            SetComboBoxTable(True, RingtoneTable, LineRingComboBox21)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox22)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox23)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox24)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox25)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox26)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox27)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox28)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox29)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox30)

            SetComboBoxTable(True, RingtoneTable, LineRingComboBox31)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox32)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox33)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox34)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox35)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox36)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox37)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox38)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox39)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox40)

            SetComboBoxTable(True, RingtoneTable, LineRingComboBox41)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox42)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox43)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox44)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox45)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox46)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox47)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox48)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox49)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox50)

            SetComboBoxTable(True, RingtoneTable, LineRingComboBox51)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox52)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox53)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox54)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox55)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox56)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox57)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox58)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox59)
            SetComboBoxTable(True, RingtoneTable, LineRingComboBox60)

            ' This table has a single row with VALUE "0" and the same label as the first row of
            ' LineFuncSelectTable. It is not bound in this method.
            LineFuncDefaultTable = New DataTable
            LineFuncDefaultTable.Columns.Add("VALUE", GetType(String))
            LineFuncDefaultTable.Columns.Add("ITEM", GetType(String))
            r = LineFuncDefaultTable.NewRow
            r("VALUE") = "0"
            r("ITEM") = My.Resources.ID_LINE_FUNC_DEFAULT
            LineFuncDefaultTable.Rows.Add(r)
            LineFuncDefaultTable.AcceptChanges()

            ' VALUE runs from "0" to "5", but "5" takes ID_LINE_FUNC_10, so VALUE is not the
            ' resource suffix. The table goes to SetLineButtonComboBox rather than
            ' SetComboBoxTable.
            LineFuncSelectTable = New DataTable
            LineFuncSelectTable.Columns.Add("VALUE", GetType(String))
            LineFuncSelectTable.Columns.Add("ITEM", GetType(String))
            r = LineFuncSelectTable.NewRow
            r("VALUE") = "0"
            r("ITEM") = My.Resources.ID_LINE_FUNC_DEFAULT
            LineFuncSelectTable.Rows.Add(r)

            r = LineFuncSelectTable.NewRow
            r("VALUE") = "1"
            r("ITEM") = My.Resources.ID_LINE_FUNC_1
            LineFuncSelectTable.Rows.Add(r)
            r = LineFuncSelectTable.NewRow
            r("VALUE") = "2"
            r("ITEM") = My.Resources.ID_LINE_FUNC_2
            LineFuncSelectTable.Rows.Add(r)
            r = LineFuncSelectTable.NewRow
            r("VALUE") = "3"
            r("ITEM") = My.Resources.ID_LINE_FUNC_3
            LineFuncSelectTable.Rows.Add(r)
            r = LineFuncSelectTable.NewRow
            r("VALUE") = "4"
            r("ITEM") = My.Resources.ID_LINE_FUNC_4
            LineFuncSelectTable.Rows.Add(r)
            r = LineFuncSelectTable.NewRow
            r("VALUE") = "5"
            r("ITEM") = My.Resources.ID_LINE_FUNC_10
            LineFuncSelectTable.Rows.Add(r)
            LineFuncSelectTable.AcceptChanges()
            SetLineButtonComboBox(LineFuncSelectTable)

            ' VALUE "0" to "3" follow row order, so a row index here equals its numeric value.
            DebugTable.Columns.Add("VALUE", GetType(String))
            DebugTable.Columns.Add("ITEM", GetType(String))
            r = DebugTable.NewRow()
            r("VALUE") = "0"
            r("ITEM") = My.Resources.ID_DEBUG_TABLE_1
            DebugTable.Rows.Add(r)
            r = DebugTable.NewRow()
            r("VALUE") = "1"
            r("ITEM") = My.Resources.ID_DEBUG_TABLE_2
            DebugTable.Rows.Add(r)
            r = DebugTable.NewRow()
            r("VALUE") = "2"
            r("ITEM") = My.Resources.ID_DEBUG_TABLE_3
            DebugTable.Rows.Add(r)
            r = DebugTable.NewRow()
            r("VALUE") = "3"
            r("ITEM") = My.Resources.ID_DEBUG_TABLE_4
            DebugTable.Rows.Add(r)
            DebugTable.AcceptChanges()

            SetComboBoxTable(False, DebugTable, DebugModeComboBox)

            LanguageTable.Columns.Add("VALUE", GetType(String))
            LanguageTable.Columns.Add("ITEM", GetType(String))
            r = LanguageTable.NewRow()
            ' 1041 is the Windows locale identifier for Japanese, matching the ID_LANGUAGE_JA
            ' label. It is the only entry.
            r("VALUE") = "1041"
            r("ITEM") = My.Resources.ID_LANGUAGE_JA
            LanguageTable.Rows.Add(r)
            LanguageTable.AcceptChanges()
            SetComboBoxTable(False, LanguageTable, LanguageComboBox)

            SkinTable.Columns.Add("VALUE", GetType(String))
            SkinTable.Columns.Add("ITEM", GetType(String))
            r = SkinTable.NewRow()
            ' The sole row has VALUE "2" but sits at row 0, so the skin value cannot be taken as a
            ' row index.
            r("VALUE") = "2"
            r("ITEM") = My.Resources.ID_THEME_3
            SkinTable.Rows.Add(r)
            SkinTable.AcceptChanges()
            SetComboBoxTable(False, SkinTable, SkinComboBox)

            speaker_max = 0
            mic_max = 0
            ' The empty arrays and zero counts are handed to GetAudioDevice. Below, the counts
            ' serve only as a gate, and the loops then walk the whole arrays.
            GetAudioDevice(ispk, imic, speaker_max, mic_max)

            SpeakerTable.Columns.Add("VALUE", GetType(String))
            SpeakerTable.Columns.Add("ITEM", GetType(String))
            ' The "default" row is always first, so the list is never empty and index 0 stands for
            ' the default device. Device names fill both VALUE and ITEM, so the code kept for a
            ' device is its name.
            r = SpeakerTable.NewRow()
            r("VALUE") = "default"
            r("ITEM") = My.Resources.ID_SPEAKER_TABLE
            SpeakerTable.Rows.Add(r)
            ' With speaker_max 2 and ispk {"A", "B"}, the rows are default, A, B. A device name
            ' repeated in the array gives a repeated row.
            If 0 < speaker_max Then
                For i As Integer = 0 To ispk.Count - 1
                    r = SpeakerTable.NewRow()
                    r("VALUE") = ispk(i)
                    r("ITEM") = ispk(i)
                    SpeakerTable.Rows.Add(r)
                Next
            End If
            SpeakerTable.AcceptChanges()
            SetComboBoxTable(False, SpeakerTable, OutputComboBox)

            MicTable.Columns.Add("VALUE", GetType(String))
            MicTable.Columns.Add("ITEM", GetType(String))
            ' The layout matches the speaker list: a "default" row first, then one row per name in
            ' imic when mic_max is positive.
            r = MicTable.NewRow()
            r("VALUE") = "default"
            r("ITEM") = My.Resources.ID_MIC_TABLE
            MicTable.Rows.Add(r)
            If 0 < mic_max Then
                For i As Integer = 0 To imic.Count - 1
                    r = MicTable.NewRow()
                    r("VALUE") = imic(i)
                    r("ITEM") = imic(i)
                    MicTable.Rows.Add(r)
                Next
            End If
            MicTable.AcceptChanges()
            SetComboBoxTable(False, MicTable, InputComboBox)

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sizes the two index arrays, reads the settings file and fills the form.
    ''' </summary>
    Private Sub Settings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ReDim without Preserve drops earlier contents. SavedLineFuncIndex gets LINE_COUNT
        ' elements, while UsbIndexSelected(USB_MAX) gets USB_MAX + 1 because Visual Basic takes
        ' the upper index: USB_MAX 2 gives indices 0 to 2.
        ReDim SavedLineFuncIndex(LINE_COUNT - 1)
        ReDim UsbIndexSelected(USB_MAX)
        ' LoadConfig must come first because CreateList reads Util.Env for the account names and
        ' lastringtone_usb. SetValues comes after, once every list is bound.
        LoadConfig()
        CreateList()
        SetValues()
    End Sub

    ''' <summary>
    ''' Reads Util.Env from Util.CONFIG_FILE. A missing or unreadable file gives ClearConfig's
    ''' defaults.
    ''' </summary>
    Private Sub LoadConfig()
        Try
            ' FileMode.Open throws when the file is absent. That, or a failure inside Deserialize,
            ' lands in the Catch below.
            Using stream As New IO.FileStream(Util.CONFIG_FILE, IO.FileMode.Open, IO.FileAccess.Read)
                Util.Env = CType(New XmlSerializer(GetType(EnvConfig)).Deserialize(stream), EnvConfig)
            End Using
        Catch ex As Exception
            ' Util.Env is replaced wholesale on both paths. Defaults come from ClearConfig, called
            ' on the new instance, rather than from the constructor alone.
            Util.Env = New EnvConfig
            Util.Env.ClearConfig()
        End Try
    End Sub

    ''' <summary>
    ''' Writes Util.Env to Util.CONFIG_FILE with the serializer that LoadConfig reads it with.
    ''' Returns False when the file could not be written.
    ''' </summary>
    Private Function SaveConfig() As Boolean
        Try
            ' FileMode.Create creates the file or truncates an existing one, so shorter output
            ' leaves no tail of an older, longer file.
            Using stream As New IO.FileStream(Util.CONFIG_FILE, IO.FileMode.Create, IO.FileAccess.Write)
                Call New XmlSerializer(GetType(EnvConfig)).Serialize(stream, Util.Env)
            End Using
            ' Return True sits after End Using, so the stream is already closed and flushed. An
            ' error raised while closing still ends in the Catch and returns False.
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

End Class

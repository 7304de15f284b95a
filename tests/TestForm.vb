Imports System.Xml.Serialization

''' <summary>
''' Opens the Settings form as the program does, in a folder of its own, and answers its message
''' boxes from a timer.
''' </summary>
Friend Module TestForm

    ''' <summary>
    ''' ClearConfig's defaults, for a test to change before it writes them.
    ''' </summary>
    Function Defaults() As EnvConfig
        Dim env As New EnvConfig
        env.ClearConfig()
        Return env
    End Function

    ''' <summary>
    ''' The settings file's text for env, as the form writes it.
    ''' </summary>
    Function Xml(ByVal env As EnvConfig) As String
        Using stream As New MemoryStream
            Call New XmlSerializer(GetType(EnvConfig)).Serialize(stream, env)
            Return Text.Encoding.UTF8.GetString(stream.ToArray()).TrimStart(ChrW(&HFEFF))
        End Using
    End Function

    ''' <summary>
    ''' Makes a new empty folder the current one, writes the settings file there (none for
    ''' Nothing) and shows the form. What the form posts to the phone goes to posts.log there.
    ''' </summary>
    Function Open(ByVal content As String) As Settings
        Dim folder As String = Path.Combine(Path.GetTempPath(), "FenveVex.Tests." & Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Directory.SetCurrentDirectory(folder)
        Environment.SetEnvironmentVariable("USER32_POST_LOG", Path.Combine(folder, "posts.log"))
        If content IsNot Nothing Then
            File.WriteAllText(Util.CONFIG_FILE, content)
        End If
        Dim form As New Settings
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' The settings file of the current folder.
    ''' </summary>
    Function Saved() As EnvConfig
        Using stream As New FileStream(Util.CONFIG_FILE, FileMode.Open)
            Return CType(New XmlSerializer(GetType(EnvConfig)).Deserialize(stream), EnvConfig)
        End Using
    End Function

    ''' <summary>
    ''' Answers each message box that the action shows with the next of the answers, and returns
    ''' their texts in order.
    ''' </summary>
    Function Answer(ByVal action As Action, ParamArray answers() As DialogResult) As List(Of String)
        Dim texts As New List(Of String)
        Dim timer As New Timer With {.Interval = 20}
        AddHandler timer.Tick,
            Sub()
                Dim box As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal)
                If box IsNot Nothing AndAlso texts.Count < answers.Length Then
                    texts.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                    box.DialogResult = answers(texts.Count - 1)
                End If
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return texts
    End Function

End Module

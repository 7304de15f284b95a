Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Public Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("FenveVex.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Public ReadOnly Property ID_LINE_FUNC_1() As String
            Get
                Return ResourceManager.GetString("ID_LINE_FUNC_1", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_LINE_FUNC_2() As String
            Get
                Return ResourceManager.GetString("ID_LINE_FUNC_2", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_LINE_FUNC_3() As String
            Get
                Return ResourceManager.GetString("ID_LINE_FUNC_3", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_LINE_FUNC_4() As String
            Get
                Return ResourceManager.GetString("ID_LINE_FUNC_4", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_LINE_FUNC_5() As String
            Get
                Return ResourceManager.GetString("ID_LINE_FUNC_5", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_LINE_FUNC_6() As String
            Get
                Return ResourceManager.GetString("ID_LINE_FUNC_6", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_LINE_FUNC_7() As String
            Get
                Return ResourceManager.GetString("ID_LINE_FUNC_7", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_LINE_FUNC_8() As String
            Get
                Return ResourceManager.GetString("ID_LINE_FUNC_8", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_LINE_FUNC_9() As String
            Get
                Return ResourceManager.GetString("ID_LINE_FUNC_9", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_LINE_FUNC_10() As String
            Get
                Return ResourceManager.GetString("ID_LINE_FUNC_10", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_LINE_FUNC_DEFAULT() As String
            Get
                Return ResourceManager.GetString("ID_LINE_FUNC_DEFAULT", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_SOUND_DEVICE_1() As String
            Get
                Return ResourceManager.GetString("ID_SOUND_DEVICE_1", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_SOUND_DEVICE_2() As String
            Get
                Return ResourceManager.GetString("ID_SOUND_DEVICE_2", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_AA() As String
            Get
                Return ResourceManager.GetString("ID_AA", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_RING_TONE_1() As String
            Get
                Return ResourceManager.GetString("ID_RING_TONE_1", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_RING_TONE_2() As String
            Get
                Return ResourceManager.GetString("ID_RING_TONE_2", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_RING_TONE_3() As String
            Get
                Return ResourceManager.GetString("ID_RING_TONE_3", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_RING_TONE_4() As String
            Get
                Return ResourceManager.GetString("ID_RING_TONE_4", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_RING_TONE_5() As String
            Get
                Return ResourceManager.GetString("ID_RING_TONE_5", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_RING_TONE_6() As String
            Get
                Return ResourceManager.GetString("ID_RING_TONE_6", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_RING_TONE_7() As String
            Get
                Return ResourceManager.GetString("ID_RING_TONE_7", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_RING_TONE_8() As String
            Get
                Return ResourceManager.GetString("ID_RING_TONE_8", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_RING_TONE_9() As String
            Get
                Return ResourceManager.GetString("ID_RING_TONE_9", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_RING_TONE_10() As String
            Get
                Return ResourceManager.GetString("ID_RING_TONE_10", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_RING_TONE_11() As String
            Get
                Return ResourceManager.GetString("ID_RING_TONE_11", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_RING_TONE_12() As String
            Get
                Return ResourceManager.GetString("ID_RING_TONE_12", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_RING_TONE_13() As String
            Get
                Return ResourceManager.GetString("ID_RING_TONE_13", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_RING_TONE_14() As String
            Get
                Return ResourceManager.GetString("ID_RING_TONE_14", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_TENNANTCODE() As String
            Get
                Return ResourceManager.GetString("ID_TENNANTCODE", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_THEME_1() As String
            Get
                Return ResourceManager.GetString("ID_THEME_1", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_THEME_2() As String
            Get
                Return ResourceManager.GetString("ID_THEME_2", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_THEME_3() As String
            Get
                Return ResourceManager.GetString("ID_THEME_3", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_THEME_4() As String
            Get
                Return ResourceManager.GetString("ID_THEME_4", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_THEME_5() As String
            Get
                Return ResourceManager.GetString("ID_THEME_5", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_DEBUG_TABLE_1() As String
            Get
                Return ResourceManager.GetString("ID_DEBUG_TABLE_1", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_DEBUG_TABLE_2() As String
            Get
                Return ResourceManager.GetString("ID_DEBUG_TABLE_2", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_DEBUG_TABLE_3() As String
            Get
                Return ResourceManager.GetString("ID_DEBUG_TABLE_3", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_DEBUG_TABLE_4() As String
            Get
                Return ResourceManager.GetString("ID_DEBUG_TABLE_4", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_SPEAKER_TABLE() As String
            Get
                Return ResourceManager.GetString("ID_SPEAKER_TABLE", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_MIC_TABLE() As String
            Get
                Return ResourceManager.GetString("ID_MIC_TABLE", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_ACCOUNT_TABLE_1() As String
            Get
                Return ResourceManager.GetString("ID_ACCOUNT_TABLE_1", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_ACCOUNT_TABLE_2() As String
            Get
                Return ResourceManager.GetString("ID_ACCOUNT_TABLE_2", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_LANGUAGE_JA() As String
            Get
                Return ResourceManager.GetString("ID_LANGUAGE_JA", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_RESTART_MSG() As String
            Get
                Return ResourceManager.GetString("ID_RESTART_MSG", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_FAILSAVE_SETTING() As String
            Get
                Return ResourceManager.GetString("ID_FAILSAVE_SETTING", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_OUTWAITTIME_1() As String
            Get
                Return ResourceManager.GetString("ID_OUTWAITTIME_1", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_OUTWAITTIME_2() As String
            Get
                Return ResourceManager.GetString("ID_OUTWAITTIME_2", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_OUTWAITTIME_3() As String
            Get
                Return ResourceManager.GetString("ID_OUTWAITTIME_3", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_OFFTIME_1() As String
            Get
                Return ResourceManager.GetString("ID_OFFTIME_1", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_OFFTIME_2() As String
            Get
                Return ResourceManager.GetString("ID_OFFTIME_2", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_USERNAME() As String
            Get
                Return ResourceManager.GetString("ID_USERNAME", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_PHONENUMBER() As String
            Get
                Return ResourceManager.GetString("ID_PHONENUMBER", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_AUTHID() As String
            Get
                Return ResourceManager.GetString("ID_AUTHID", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_PASSWORD() As String
            Get
                Return ResourceManager.GetString("ID_PASSWORD", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_REGISTEREXPIRES_1() As String
            Get
                Return ResourceManager.GetString("ID_REGISTEREXPIRES_1", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_REGISTEREXPIRES_2() As String
            Get
                Return ResourceManager.GetString("ID_REGISTEREXPIRES_2", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_PARKCALLNUM() As String
            Get
                Return ResourceManager.GetString("ID_PARKCALLNUM", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_VOICEMAILNUM() As String
            Get
                Return ResourceManager.GetString("ID_VOICEMAILNUM", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_SERVERIPADD() As String
            Get
                Return ResourceManager.GetString("ID_SERVERIPADD", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_SERVERDOMAIN() As String
            Get
                Return ResourceManager.GetString("ID_SERVERDOMAIN", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_SERVERSIP_1() As String
            Get
                Return ResourceManager.GetString("ID_SERVERSIP_1", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_SERVERSIP_2() As String
            Get
                Return ResourceManager.GetString("ID_SERVERSIP_2", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_CLIENTSIP_1() As String
            Get
                Return ResourceManager.GetString("ID_CLIENTSIP_1", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_CLIENTSIP_2() As String
            Get
                Return ResourceManager.GetString("ID_CLIENTSIP_2", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_CLIENTRTP_1() As String
            Get
                Return ResourceManager.GetString("ID_CLIENTRTP_1", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_CLIENTRTP_2() As String
            Get
                Return ResourceManager.GetString("ID_CLIENTRTP_2", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_CLIENTRTP_3() As String
            Get
                Return ResourceManager.GetString("ID_CLIENTRTP_3", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_CLIENTRTP_4() As String
            Get
                Return ResourceManager.GetString("ID_CLIENTRTP_4", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_POPUPADD_1() As String
            Get
                Return ResourceManager.GetString("ID_POPUPADD_1", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_POPUPADD_2() As String
            Get
                Return ResourceManager.GetString("ID_POPUPADD_2", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_POPUPADD_3() As String
            Get
                Return ResourceManager.GetString("ID_POPUPADD_3", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_POPUPADD_4() As String
            Get
                Return ResourceManager.GetString("ID_POPUPADD_4", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_KEEPALIVE_1() As String
            Get
                Return ResourceManager.GetString("ID_KEEPALIVE_1", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_KEEPALIVE_2() As String
            Get
                Return ResourceManager.GetString("ID_KEEPALIVE_2", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_KEEPALIVE_3() As String
            Get
                Return ResourceManager.GetString("ID_KEEPALIVE_3", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_LINENUM_1() As String
            Get
                Return ResourceManager.GetString("ID_LINENUM_1", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property ID_LINENUM_2() As String
            Get
                Return ResourceManager.GetString("ID_LINENUM_2", resourceCulture)
            End Get
        End Property
    End Module
End Namespace

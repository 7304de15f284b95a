' Declares four nested value types that group settings as flat sets of public String fields: main
' account SIP and media settings, a second account, call-handling and per-line settings, and four
' edge values. There are no methods, so the structures only carry data, and any parsing of their
' text into numbers or on/off flags is left to whoever reads them. Because they are structures,
' assigning one to another variable copies every field, so changing the copy leaves the original
' as it was.
Partial Public Class EnvConfig


    ''' <summary>
    ''' Groups the main account's registration, port, codec, connection, CTI, popup and cloud
    ''' settings. Every member is a String, so ports, expiry times and switches are kept as text and
    ''' must be parsed before arithmetic, for example turning "5060" into the number 5060. A new
    ''' SipConfig has every field set to Nothing until it is assigned, so any code that calls string
    ''' methods on a field must handle that case.
    ''' </summary>
    Public Structure SipConfig
        Public tennantcode As String
        Public phonenumber As String
        Public authID As String
        Public password As String
        Public regexpire As String
        ''' <summary>
        ''' siplocalport and rtplocalport are single values. The two min/max pairs that follow hold
        ''' their lower and upper bounds as independent text, and the structure keeps no ordering
        ''' between a min and its max.
        ''' </summary>
        Public siplocalport As String
        Public rtplocalport As String
        Public rtplocalmin As String
        Public rtplocalmax As String
        ''' <summary>
        ''' rtpportmin and rtpportmax form a second pair, separate from rtplocalmin and rtplocalmax,
        ''' and the structure gives no link between the two ranges.
        ''' </summary>
        Public rtpportmin As String
        Public rtpportmax As String
        ''' <summary>
        ''' The proxy port is also text. SubAccConfig carries its own sub_sipproxyport, so each
        ''' account can hold a different value.
        ''' </summary>
        Public sipproxyport As String
        ''' <summary>
        ''' codecdefault sits apart from the six numbered slots codec1 to codec6. There is no array,
        ''' so code that touches every slot must name each field, and a seventh slot would need a
        ''' new field here.
        ''' </summary>
        Public codecdefault As String
        Public codec1 As String
        Public codec2 As String
        Public codec3 As String
        Public codec4 As String
        Public codec5 As String
        Public codec6 As String
        Public parknumber As String
        Public voicemailnumber As String
        ''' <summary>
        ''' The connection fields come in the order isdefault, ipaddr, domain, while SubAccConfig
        ''' declares domain before ipaddr. Code that copies between the two should match the fields
        ''' by name, not by position.
        ''' </summary>
        Public connection_isdefault As String
        Public connection_ipaddr As String
        Public connection_domain As String
        Public autoupdate As String
        Public account As String
        ''' <summary>
        ''' cti_enable and cti_connected are both text, so whatever value means on or off is decided
        ''' by the code that reads them, not by this type.
        ''' </summary>
        Public cti_enable As String
        Public cti_connected As String
        Public cti_url As String
        ''' <summary>
        ''' popup_port and popup_keepalive hold numbers as text, in the same way as the port fields
        ''' above.
        ''' </summary>
        Public popup_enable As String
        Public popup_nat As String
        Public popup_ipaddr As String
        Public popup_port As String
        Public popup_keepalive As String
        ''' <summary>
        ''' The three cloud fields hold a customer value, an ID and a password as text, and copying
        ''' the structure copies them along with the rest.
        ''' </summary>
        Public cloud_customer As String
        Public cloud_id As String
        Public cloud_pw As String
    End Structure

    ''' <summary>
    ''' Holds a second account's settings under a sub_ prefix. It repeats part of SipConfig: tenant
    ''' code, phone number, auth ID, password, expiry, park and voicemail numbers, proxy port and
    ''' the connection fields. It adds sub_username and has no port ranges, codecs, CTI, popup or
    ''' cloud fields.
    ''' </summary>
    Public Structure SubAccConfig
        Public sub_tennantcode As String
        ''' <summary>
        ''' sub_username has no counterpart in SipConfig. The nearest field by name is
        ''' VoipConfig.username.
        ''' </summary>
        Public sub_username As String
        Public sub_phonenumber As String
        Public sub_authid As String
        Public sub_password As String
        Public sub_regexpire As String
        Public sub_parknumber As String
        Public sub_voicemailnumber As String
        Public sub_sipproxyport As String
        Public sub_connection_isdefault As String
        Public sub_connection_domain As String
        Public sub_connection_ipaddr As String
    End Structure


    ''' <summary>
    ''' Collects call-handling, ringing, per-line and device settings, and repeats tennantcode from
    ''' SipConfig alongside username. Four numbered series of sixty fields each are written as
    ''' separate members rather than arrays. An index n from 1 to 60 therefore reaches its field
    ''' only by spelling out the name, for example outsidenumber7 or linefunc7.
    ''' </summary>
    Public Structure VoipConfig
        Public tennantcode As String
        Public username As String
        ''' <summary>
        ''' The tone fields are held as text. extensioncall_new and outsidecall_new are separate
        ''' members beside extensioncall and outsidecall, not replacements for them.
        ''' </summary>
        Public ringback As String
        Public ending As String
        Public callin As String
        Public holding As String
        Public extensioncall As String
        Public outsidecall As String
        Public extensioncall_new As String
        Public outsidecall_new As String
        Public lastringtone_usb As String
        ''' <summary>
        ''' outsidenumber1 to outsidenumber60 open the first series. The outsidecall, outsidename
        ''' and linefunc series use the same 1 to 60 numbering, so slot 12 lines up with
        ''' outsidecall12, outsidename12 and linefunc12 only by suffix, and no type links them.
        ''' Widening to 61 slots means adding one field to each of the four series.
        ''' </summary>
        Public outsidenumber1 As String
        Public outsidenumber2 As String
        Public outsidenumber3 As String
        Public outsidenumber4 As String
        Public outsidenumber5 As String
        Public outsidenumber6 As String
        Public outsidenumber7 As String
        Public outsidenumber8 As String
        Public outsidenumber9 As String
        Public outsidenumber10 As String
        Public outsidenumber11 As String
        Public outsidenumber12 As String
        Public outsidenumber13 As String
        Public outsidenumber14 As String
        Public outsidenumber15 As String
        Public outsidenumber16 As String
        Public outsidenumber17 As String
        Public outsidenumber18 As String
        Public outsidenumber19 As String
        Public outsidenumber20 As String
        Public outsidenumber21 As String
        Public outsidenumber22 As String
        Public outsidenumber23 As String
        Public outsidenumber24 As String
        Public outsidenumber25 As String
        Public outsidenumber26 As String
        Public outsidenumber27 As String
        Public outsidenumber28 As String
        Public outsidenumber29 As String
        Public outsidenumber30 As String
        Public outsidenumber31 As String
        Public outsidenumber32 As String
        Public outsidenumber33 As String
        Public outsidenumber34 As String
        Public outsidenumber35 As String
        Public outsidenumber36 As String
        Public outsidenumber37 As String
        Public outsidenumber38 As String
        Public outsidenumber39 As String
        Public outsidenumber40 As String
        Public outsidenumber41 As String
        Public outsidenumber42 As String
        Public outsidenumber43 As String
        Public outsidenumber44 As String
        Public outsidenumber45 As String
        Public outsidenumber46 As String
        Public outsidenumber47 As String
        Public outsidenumber48 As String
        Public outsidenumber49 As String
        Public outsidenumber50 As String
        Public outsidenumber51 As String
        Public outsidenumber52 As String
        Public outsidenumber53 As String
        Public outsidenumber54 As String
        Public outsidenumber55 As String
        Public outsidenumber56 As String
        Public outsidenumber57 As String
        Public outsidenumber58 As String
        Public outsidenumber59 As String
        Public outsidenumber60 As String
        ''' <summary>
        ''' The second series, outsidecall1 to outsidecall60, follows the same suffix numbering as
        ''' outsidenumber.
        ''' </summary>
        Public outsidecall1 As String
        Public outsidecall2 As String
        Public outsidecall3 As String
        Public outsidecall4 As String
        Public outsidecall5 As String
        Public outsidecall6 As String
        Public outsidecall7 As String
        Public outsidecall8 As String
        Public outsidecall9 As String
        Public outsidecall10 As String
        Public outsidecall11 As String
        Public outsidecall12 As String
        Public outsidecall13 As String
        Public outsidecall14 As String
        Public outsidecall15 As String
        Public outsidecall16 As String
        Public outsidecall17 As String
        Public outsidecall18 As String
        Public outsidecall19 As String
        Public outsidecall20 As String
        Public outsidecall21 As String
        Public outsidecall22 As String
        Public outsidecall23 As String
        Public outsidecall24 As String
        Public outsidecall25 As String
        Public outsidecall26 As String
        Public outsidecall27 As String
        Public outsidecall28 As String
        Public outsidecall29 As String
        Public outsidecall30 As String
        Public outsidecall31 As String
        Public outsidecall32 As String
        Public outsidecall33 As String
        Public outsidecall34 As String
        Public outsidecall35 As String
        Public outsidecall36 As String
        Public outsidecall37 As String
        Public outsidecall38 As String
        Public outsidecall39 As String
        Public outsidecall40 As String
        Public outsidecall41 As String
        Public outsidecall42 As String
        Public outsidecall43 As String
        Public outsidecall44 As String
        Public outsidecall45 As String
        Public outsidecall46 As String
        Public outsidecall47 As String
        Public outsidecall48 As String
        Public outsidecall49 As String
        Public outsidecall50 As String
        Public outsidecall51 As String
        Public outsidecall52 As String
        Public outsidecall53 As String
        Public outsidecall54 As String
        Public outsidecall55 As String
        Public outsidecall56 As String
        Public outsidecall57 As String
        Public outsidecall58 As String
        Public outsidecall59 As String
        Public outsidecall60 As String
        ''' <summary>
        ''' The third series, outsidename1 to outsidename60, also runs 1 to 60.
        ''' </summary>
        Public outsidename1 As String
        Public outsidename2 As String
        Public outsidename3 As String
        Public outsidename4 As String
        Public outsidename5 As String
        Public outsidename6 As String
        Public outsidename7 As String
        Public outsidename8 As String
        Public outsidename9 As String
        Public outsidename10 As String
        Public outsidename11 As String
        Public outsidename12 As String
        Public outsidename13 As String
        Public outsidename14 As String
        Public outsidename15 As String
        Public outsidename16 As String
        Public outsidename17 As String
        Public outsidename18 As String
        Public outsidename19 As String
        Public outsidename20 As String
        Public outsidename21 As String
        Public outsidename22 As String
        Public outsidename23 As String
        Public outsidename24 As String
        Public outsidename25 As String
        Public outsidename26 As String
        Public outsidename27 As String
        Public outsidename28 As String
        Public outsidename29 As String
        Public outsidename30 As String
        Public outsidename31 As String
        Public outsidename32 As String
        Public outsidename33 As String
        Public outsidename34 As String
        Public outsidename35 As String
        Public outsidename36 As String
        Public outsidename37 As String
        Public outsidename38 As String
        Public outsidename39 As String
        Public outsidename40 As String
        Public outsidename41 As String
        Public outsidename42 As String
        Public outsidename43 As String
        Public outsidename44 As String
        Public outsidename45 As String
        Public outsidename46 As String
        Public outsidename47 As String
        Public outsidename48 As String
        Public outsidename49 As String
        Public outsidename50 As String
        Public outsidename51 As String
        Public outsidename52 As String
        Public outsidename53 As String
        Public outsidename54 As String
        Public outsidename55 As String
        Public outsidename56 As String
        Public outsidename57 As String
        Public outsidename58 As String
        Public outsidename59 As String
        Public outsidename60 As String
        ''' <summary>
        ''' The fourth series, linefunc1 to linefunc60, ends the numbered block. A loop over all
        ''' slots has to handle sixty named fields for each series.
        ''' </summary>
        Public linefunc1 As String
        Public linefunc2 As String
        Public linefunc3 As String
        Public linefunc4 As String
        Public linefunc5 As String
        Public linefunc6 As String
        Public linefunc7 As String
        Public linefunc8 As String
        Public linefunc9 As String
        Public linefunc10 As String
        Public linefunc11 As String
        Public linefunc12 As String
        Public linefunc13 As String
        Public linefunc14 As String
        Public linefunc15 As String
        Public linefunc16 As String
        Public linefunc17 As String
        Public linefunc18 As String
        Public linefunc19 As String
        Public linefunc20 As String
        Public linefunc21 As String
        Public linefunc22 As String
        Public linefunc23 As String
        Public linefunc24 As String
        Public linefunc25 As String
        Public linefunc26 As String
        Public linefunc27 As String
        Public linefunc28 As String
        Public linefunc29 As String
        Public linefunc30 As String
        Public linefunc31 As String
        Public linefunc32 As String
        Public linefunc33 As String
        Public linefunc34 As String
        Public linefunc35 As String
        Public linefunc36 As String
        Public linefunc37 As String
        Public linefunc38 As String
        Public linefunc39 As String
        Public linefunc40 As String
        Public linefunc41 As String
        Public linefunc42 As String
        Public linefunc43 As String
        Public linefunc44 As String
        Public linefunc45 As String
        Public linefunc46 As String
        Public linefunc47 As String
        Public linefunc48 As String
        Public linefunc49 As String
        Public linefunc50 As String
        Public linefunc51 As String
        Public linefunc52 As String
        Public linefunc53 As String
        Public linefunc54 As String
        Public linefunc55 As String
        Public linefunc56 As String
        Public linefunc57 As String
        Public linefunc58 As String
        Public linefunc59 As String
        Public linefunc60 As String
        ''' <summary>
        ''' The three linepanel settings are single text values, not per-slot values, so they apply
        ''' across all sixty numbered lines.
        ''' </summary>
        Public linepanel_dispinit As String
        Public linepanel_dispcalled As String
        Public linepanel_type As String
        Public callindisp As String
        ''' <summary>
        ''' callpriority and callwaittime form a pair, and btpriority and btwaittime below form a
        ''' matching pair. The wait times are text, so they must be parsed before use as numbers.
        ''' </summary>
        Public callpriority As String
        Public callwaittime As String
        Public clitheme As String
        Public btpriority As String
        Public btwaittime As String
        ''' <summary>
        ''' The ringing and sound device fields are text like everything else. Device selection
        ''' therefore depends on how the reader matches these strings.
        ''' </summary>
        Public defaultdev_ringing As String
        Public usb_ringing As String
        Public sounddevice_in As String
        Public sounddevice_out As String
        ''' <summary>
        ''' loglevel and language are stored as text, with no enumeration limiting their values.
        ''' </summary>
        Public loglevel As String
        Public language As String
    End Structure

    ''' <summary>
    ''' Holds four edge values as text, declared in the order top, left, bottom, right. Code that
    ''' copies them to or from a type using another order, such as left, top, right, bottom, must
    ''' map them by name. Like the other structures, its fields start as Nothing.
    ''' </summary>
    Public Structure IndiConfig
        Public indication_top As String
        Public indication_left As String
        Public indication_bottom As String
        Public indication_right As String
    End Structure


End Class

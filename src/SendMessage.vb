Module SendMessage

    Public Const WM_USER As Integer = &H400
    Public Const WM_APP As Integer = &H8000
    ''' <summary>
    ''' Private messages start at WM_APP; WM_RESTART is &amp;H8190 and WM_SETUPEND &amp;H8191, and
    ''' the receiver must use the same numbers.
    ''' </summary>
    Public Const WM_RESTART As Integer = WM_APP + &H190
    Public Const WM_SETUPEND As Integer = WM_RESTART + 1

    Public Declare Function FindWindow Lib "user32.dll" Alias "FindWindowA" _
        (<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal lpClassName As String, ByVal lpWindowName As String) As Integer
    Public Declare Function SendMessage Lib "user32.dll" Alias "SendMessageA" _
        (ByVal hWnd As Integer, ByVal MSG As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    Public Declare Function PostMessage Lib "user32.dll" Alias "PostMessageA" _
        (ByVal hwnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, _
        ByVal lParam As IntPtr) As IntPtr

    ''' <summary>
    ''' ウィンドウへメッセージをポストする
    ''' </summary>
    ''' <param name="lpszWinName">ウィンドウ名</param>
    ''' <param name="Msg">UINT Msg </param>
    ''' <param name="wParam">メッセージについての情報１</param>
    ''' <param name="lParam">メッセージについての情報２</param>
    Public Sub SendMsg(ByVal lpszWinName As String, _
                  ByVal Msg As Integer, _
                  ByVal wParam As Integer, _
                  ByVal lParam As Integer)

        Dim iHWND As Integer

        ' Message zero is never posted.
        If Msg <> 0 Then
            ' Nothing as class name matches by window title only.
            iHWND = FindWindow(Nothing, lpszWinName)
            If iHWND <> 0 Then
                Call PostMessage(iHWND, Msg, wParam, lParam)
            End If
        End If
    End Sub

End Module

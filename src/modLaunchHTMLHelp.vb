' Declares HTML Help command codes and the ANSI HtmlHelp entry point in hhctrl.ocx, which callers
' use to open help with a window handle, file, command and data value.
Option Strict Off
Option Explicit On 
Module modLaunchHTMLHelp

    ''' <summary>
    ''' Codes are passed as uCommand, widening from Short to Integer at the call.
    ''' </summary>
    Public Const HH_DISPLAY_TOPIC As Short = &H0S '0                     
    Public Const HH_DISPLAY_TOC As Short = &H1S '1
    Public Const HH_DISPLAY_INDEX As Short = &H2S '2
    Public Const HH_SET_WIN_TYPE As Short = &H4S '4
    Public Const HH_GET_WIN_TYPE As Short = &H5S '5
    Public Const HH_GET_WIN_HANDLE As Short = &H6S '6
    Public Const HH_DISPLAY_TEXT_POPUP As Short = &HEs
    Public Const HH_HELP_CONTENT As Short = &HFs
    Public Const HH_TP_HELP_CONTEXTMENU As Short = &H10s
    Public Const HH_TP_HELP_WM_HELP As Short = &H11s

    ''' <summary>
    ''' The alias selects the ANSI export, so strings are marshaled as ANSI text.
    ''' </summary>
    Declare Function HtmlHelp Lib "hhctrl.ocx" Alias "HtmlHelpA" (ByVal hwndCaller As Integer, ByRef pszFile As String, ByVal uCommand As Integer, ByVal dwData As Integer) As Integer
End Module

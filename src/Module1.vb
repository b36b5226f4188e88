Option Strict Off
Option Explicit On
Partial Module Module1

    '排序使用
    Public Declare Function CompareStringW Lib "kernel32.dll" (ByVal Locale As Integer, ByVal dwCmdFlags As Integer, ByVal lpString1 As String, ByVal cchCount1 As Integer, ByVal lpString2 As String, ByVal cchCount2 As Integer) As Integer

    Public Declare Function LCMapStringW Lib "kernel32.dll" (ByVal Locale As Int32, ByVal dwMapFlags As Int32, ByVal lpSrcStr As String, ByVal cchSrc As Int32, ByVal lpDestStr As String, ByVal cchDest As Int32) As Int32

    '*************************************************************************
    Public Declare Function Sleep Lib "kernel32" Alias "Sleep" (ByVal dwMilliseconds As Integer) As Integer


    ''' <summary>
    ''' Form1 calls this with the stored WNo handle before each send and then waits 20 ms, so
    ''' keystrokes and pastes land in that window rather than in this form.
    ''' </summary>
    Public Declare Function SetForegroundWindow Lib "user32" (ByVal hWnd As Integer) As Integer
    Public Declare Function GetForegroundWindow Lib "user32" () As Integer


    Public Declare Function EnumChildWindows Lib "user32" (ByVal hWndParent As Integer, ByVal lpEnumFunc As Integer, ByVal lParam As Integer) As Integer
    Public Declare Function GetClassNameA Lib "user32" (ByVal hwnd As Integer, ByVal lpClassName As String, ByVal sCnt As Integer) As Integer
    Public ClassName1 As String
    Public Const KEY_DOWN As Integer = 256
    Public TF As Integer
    Public HomeList2 As Integer
    Public HomeListCount2 As Long
    Public ByeYo2 As Integer
    Public HomeList1 As Integer
    Public ByeYo1 As Integer
    Public Text2Text As String
    Public Text2Text_Cmp As Integer
    Public Text2TextNO As Integer
    Public Text2rows As Integer
    Public FileTwo1 As String
    Public FileTwo As String
    Public StrTemp As String
    Public NewFILE As String
    Public InputFileText As String
    Public Our_Hour As Integer
    Public Our_Min As Integer
    Public TitleFILE As String
    ''' <summary>
    ''' &amp;H192 is the Win32 LB_SETTABSTOPS list box message, which sets the tab stop positions
    ''' used when a list box draws its items.
    ''' </summary>
    Public Const LB_SETTABSTOPS As Integer = &H192
    Public pstops As Integer

End Module

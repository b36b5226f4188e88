' Holds shared state for the rest of the program: counters, Short flags, cached strings and search
' objects, plus a declaration of the Win32 keybd_event function. This part declares no methods of
' its own. Every field is module-level, so it lives for the whole process and is shared by any
' code that reads or writes it.
Imports System.Drawing.Color
Partial Module Module12
    ''' <summary>
    ''' Long is 64-bit in Visual Basic, unlike the 32-bit Integer counters below.
    ''' </summary>
    Public TOP_ARRAYnum_2 As Long
    'For Setup load BIg5 Use
    Public TOP_LoadLine1 As Integer
    ''' <summary>
    ''' Private, so only code inside Module12, including its other partial parts, can use this
    ''' string.
    ''' </summary>
    Private DEBUG_str As String
    Public TOP_CmpNumber1 As Integer
    Public TOP_ChCodecmpCount As Integer
    Public TOP_ChCodeAcmpCount As Integer
    Public TOP_Counter2 As Integer

    'For Find__ List_Array
    Public TOP_FindCh_Char As New Object
    ''' <summary>
    ''' As New Object gives each of these fields its own plain Object instance at startup, so it is
    ''' not Nothing until code assigns it.
    ''' </summary>
    Public TOP_ChX As New Object
    Public TOP_ChCodeX As New Object
    'For Find__ List_Array
    Public TOP_ChX2 As New Object
    'For Find__ List_Array
    Public TOP_ChX3 As New Object
    'For Find__ List_Array
    Public TOP_ChX4 As New Object
    'For Find ChCode CompnentCode Find
    Public TOP_ChCodeX2 As New Object
    'For Find ChCode CompnentCode Find
    Public TOP_ChCode_1Temp1 As String
    Public TOP_ChCode_NextWord As String
    'For Find ChCode CompnentCode Find
    Public TOP_ChCodeX_1 As New Object
    'For Find ChCode CompnentCode Find
    Public TOP_ChCodeX_2 As New Object
    'For Find__  2010 BIG5CODE INievil_ASC_law_Use_
    Public TOP_FindCh_Char2010 As New Object
    'For Find__ List_Array_2010 INievil_ASC_law_Use
    Public TOP_ChX_2010 As New Object
    Public TOP_ChCodeX5_1 As New Object
    Public TOP_ChCodeX5_2 As New Object
    Public TOP_FindList1_3ch_Quick1 As Integer
    Public TOP_FindList1_3ch_Quick2 As Short
    Public TOP_FindList1_4ch_Quick1 As Integer
    Public TOP_FindList1_4ch_Quick2 As Short
    Public TOP_DontOutPut As Short
    Public TOP_Ch3CodecmpCount As Integer
    Public TOP_Ch3Counter1 As Integer
    Public TOP_Ch4CodecmpCount As Integer
    Public TOP_Ch4Counter1 As Integer
    Public FASTch4code_Temp As String
    Public FASTch4code_Temp2 As String
    Public Text_Bak_String As String
    Public Find_Two_Word_2012_v53 As Short

    Public FindCh_One_Record_v54 As String
    Public FindCh_One_Record_v54_2 As String
    Public FindCh_Two_Record_v54 As String
    Public FindCh_Two_Record_v54_2_No2 As String
    Public FindCh_One_Record_v54_cmp As Short
    Public FindCh_One_Record_v55 As String
    Public FindCh_One_Record_v55_2 As String
    Public FindCh_Two_Record_v55 As String
    Public FindCh_Two_Record_v55_2_No2 As String
    Public FindCh_Two_Record_v55_2_No3 As String
    Public FindCh_Two_Record_v55_2_No4 As String
    Public KeyX1_One_Record_v55 As String
    Public KeyX1_One_Record_v55_cmp As Short
    Public SPACE_cmp As Short
    Public Ctrl_Z_Press_Two_cmp As Short
    Public Ctrl_NumPad_Change_cmp As Short

    ''' <summary>
    ''' The five code fields all start as the same non-empty one-character string.
    ''' </summary>
    Public KLDB_Code_01 As String = "ㄅ"
    Public KLDB_Code_02 As String = "ㄅ"
    Public KLDB_Code_03 As String = "ㄅ"
    Public KLDB_Code_04 As String = "ㄅ"
    Public KLDB_Code_05 As String = "ㄅ"
    ''' <summary>
    ''' Left uninitialised, this string starts as Nothing.
    ''' </summary>
    Public KLDB_Code_cmp As String
    Public Press_K_Two_cmp As Short
    Public KLDB_Word As String
    Public KLDB_Code As String
    Public KLDB_Find_OK_cmp As Short
    Public TOP_KeyCode As Short
    ''' <summary>
    ''' Private, so only code in Module12 can send key events through it; bVk is a virtual-key code
    ''' and bScan a hardware scan code.
    ''' </summary>
    Private Declare Sub keybd_event Lib "user32" (ByVal bVk As Byte, ByVal bScan As Byte, ByVal dwFlags As Integer, ByVal dwExtraInfo As Integer)
    Public Find_One_Record_v63 As String
    Public Find_One_Record_v63_2 As String
End Module

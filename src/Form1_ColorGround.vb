' Part of Form1 that rebuilds the word-list boxes from DataSet tables, handles label clicks that
' toggle mode flags, the topmost state and a database reload, pages List1 with the mouse wheel,
' and copies text character by character into shared string fields. Each list builder walks a
' BindingSource from the first record and copies two text boxes into a pair of list boxes, using
' counter fields that are declared elsewhere on the form. Label16_Click must fill the tables
' before it calls the builders, because they read the table counts. The conversion routines read
' from and write to form-level fields instead of using parameters and return values.
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic.Compatibility.VB6

Imports System.Text
Imports System.Data
Imports System.Data.OleDb
Imports System.Drawing.SystemIcons
Imports System.Math
Imports System.Security.Cryptography


Partial Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Mirrors the Win32 version-information layout: five Integer fields followed by a
    ''' 128-character inline buffer.
    ''' </summary>
    Private Structure OSVERSIONINFO

        Public dwOSVersionInfoSize As Integer

        Public dwMajorVersion As Integer

        Public dwMinorVersion As Integer

        Public dwBuildNumber As Integer

        Public dwPlatformId As Integer

        ''' <summary>
        ''' ByValArray with SizeConst 128 marshals the chars inline, so the managed struct keeps the
        ''' native fixed-buffer size; VBFixedString gives the same length for VB file I/O.
        ''' </summary>
        <VBFixedString(128), MarshalAs(UnmanagedType.ByValArray, SizeConst:=128)> _
        Public szCSDVersion() As Char

    End Structure

    '內嵌結構
    Private Structure tInteger
        ''' <summary>
        ''' A 16-bit integer wrapped in a structure so it can be handled as a record type.
        ''' </summary>
        Public aint As System.Int16
    End Structure


    ''' <summary>
    ''' Exits before clearing when the table is empty, so the lists keep their old items. For 5 rows
    ''' the loop adds 5 pairs; for 40000 rows it stops at 30000.
    ''' </summary>
    Public Sub SetList5_4ch()
        DataBase_Count1 = Me.選擇詞句記錄檔DataSet._三_四字詞.Count
        If DataBase_Count1 = 0 Then Exit Sub
        DataBase_Count2 = 0
        List4.Items.Clear()
        List5.Items.Clear()
        Me.三_四字詞BindingSource.MoveFirst()
        Do
            ' Copies Text6 and Text7 at each BindingSource position, so the lists match the
            ' records only if those boxes follow the current item.
            List4.Items.Add(Text6.Text)
            List5.Items.Add(Text7.Text)
            Me.三_四字詞BindingSource.MoveNext()
            DataBase_Count2 = DataBase_Count2 + 1
        Loop Until (DataBase_Count2 = DataBase_Count1) Or (DataBase_Count2 = 30000)
    End Sub

    'setlistbox 用

    Public Sub SetListBox1()
        ' Shares DataBase_02_Count1 and DataBase_02_Count2 with SetListBox3 and SetListBox5, so
        ' none of the three may run inside another.
        DataBase_02_Count1 = Me.狂龍自訂詞庫DataSet.二字詞.Count
        If DataBase_02_Count1 = 0 Then Exit Sub
        DataBase_02_Count2 = 0
        ListBox1.Items.Clear()
        ListBox2.Items.Clear()
        Me.二字詞BindingSource1.MoveFirst()
        Do
            ListBox1.Items.Add(TextBox1.Text)
            ListBox2.Items.Add(TextBox2.Text)
            Me.二字詞BindingSource1.MoveNext()
            DataBase_02_Count2 = DataBase_02_Count2 + 1
        Loop Until (DataBase_02_Count2 = DataBase_02_Count1) Or (DataBase_02_Count2 = 30000)
    End Sub


    Public Sub SetListBox3()
        ' Works like SetListBox1, but for the three/four-character table, with the same
        ' 30000-entry cap.
        DataBase_02_Count1 = Me.狂龍自訂詞庫DataSet.三四字詞.Count
        If DataBase_02_Count1 = 0 Then Exit Sub
        DataBase_02_Count2 = 0
        ListBox3.Items.Clear()
        ListBox4.Items.Clear()
        Me.三四字詞BindingSource1.MoveFirst()
        Do
            ListBox3.Items.Add(TextBox3.Text)
            ListBox4.Items.Add(TextBox4.Text)
            Me.三四字詞BindingSource1.MoveNext()
            DataBase_02_Count2 = DataBase_02_Count2 + 1
        Loop Until (DataBase_02_Count2 = DataBase_02_Count1) Or (DataBase_02_Count2 = 30000)
    End Sub

    Public Sub SetListBox5()
        ' Fills ListBox6 from TextBox6 and ListBox5 from TextBox5, which is the reverse of the
        ' number order used by the other builders.
        DataBase_02_Count1 = Me.狂龍自訂詞庫DataSet.五至九字詞.Count
        If DataBase_02_Count1 = 0 Then Exit Sub
        DataBase_02_Count2 = 0
        ListBox6.Items.Clear()
        ListBox5.Items.Clear()
        Me.五至九字詞BindingSource.MoveFirst()
        Do
            ListBox6.Items.Add(TextBox6.Text)
            ListBox5.Items.Add(TextBox5.Text)
            Me.五至九字詞BindingSource.MoveNext()
            DataBase_02_Count2 = DataBase_02_Count2 + 1
        Loop Until (DataBase_02_Count2 = DataBase_02_Count1) Or (DataBase_02_Count2 = 30000)
    End Sub




    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click
        ' Any value other than 0 or 1 leaves both the flag and the colour unchanged.
        If Ctrl_NumPad_Change_cmp = 0 Then
            Ctrl_NumPad_Change_cmp = 1
            Label17.BackColor = Color.GreenYellow

        ElseIf Ctrl_NumPad_Change_cmp = 1 Then
            Ctrl_NumPad_Change_cmp = 0
            Label17.BackColor = Label12.BackColor

        End If
    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
        ' All five tables are filled before any list is rebuilt, because each builder reads its
        ' table's Count first.
        Me.二字詞TableAdapter.Fill(Me.選擇詞句記錄檔DataSet.二字詞)
        Me.三_四字詞TableAdapter.Fill(Me.選擇詞句記錄檔DataSet._三_四字詞)
        Me.二字詞TableAdapter1.Fill(Me.狂龍自訂詞庫DataSet.二字詞)
        Me.三四字詞TableAdapter.Fill(Me.狂龍自訂詞庫DataSet.三四字詞)
        Me.五至九字詞TableAdapter.Fill(Me.狂龍自訂詞庫DataSet.五至九字詞)



        SetList2()
        SetList5_4ch()
        SetListBox1()
        SetListBox3()
        SetListBox5()

        List1.Items.Clear()
        List1.Items.Add("資料庫")
        List1.Items.Add("載入完成")

    End Sub

    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click
        ' An empty Label11 leaves Text1 alone; otherwise the label text is appended and the caret
        ' is placed after it.
        If Label11.Text = "" Then Exit Sub
        Text1.Text = Text1.Text & Label11.Text

        Text1.Focus()
        Text1.SelectionStart = Len(Text1.Text)
    End Sub


    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click
        If TopMost = False Then
            TopMost = True
        Else
            TopMost = False
        End If

    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        ' Flips the search flag and writes the matching open/close status lines into List1, then
        ' gives focus back to Text1 with the caret at the end.
        If Find_Select_Word_MDB_cmp = 0 Then
            List1.Items.Clear()
            Find_Select_Word_MDB_cmp = 1
            Label13.BackColor = Color.GreenYellow


            List1.Items.Add("開啟搜尋")
            List1.Items.Add("選擇詞句記錄檔")
            List1.Items.Add("三四字詞")

            Text1.Focus()
            Text1.SelectionStart = Len(Text1.Text)


        ElseIf Find_Select_Word_MDB_cmp = 1 Then

            List1.Items.Clear()
            Find_Select_Word_MDB_cmp = 0
            Label13.BackColor = Label12.BackColor

            List1.Items.Add("關閉搜尋")
            List1.Items.Add("選擇詞句記錄檔")
            List1.Items.Add("三四字詞")

            Text1.Focus()
            Text1.SelectionStart = Len(Text1.Text)

        End If
    End Sub


    Private Sub Form1_MouseWheel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseWheel
        '鼠標滾輪 :120 -120

        Select Case e.Delta
            ' Only exact deltas of 120 and -120 are handled, so other delta values do nothing.
            Case -120 '鼠標滾輪向下滾動


                ' Paging happens only when List1 has more than 9 items, and each notch moves 8
                ' rows.
                If List1.Items.Count > 9 Then
                    List1.TopIndex = List1.TopIndex + 8
                End If

            Case 120 '鼠標滾輪向上滾動

                If List1.Items.Count > 9 Then
                    ' Clamps at the top, so a TopIndex of 5 scrolls to 0 instead of -3.
                    If List1.TopIndex < 8 Then
                        List1.TopIndex = 0
                    Else
                        List1.TopIndex = List1.TopIndex - 8
                    End If


                End If


        End Select
    End Sub

    ''' <summary>
    ''' Reads Unicode_Text and rebuilds it into Unicode_str1 one UTF-16 unit at a time. Each unit's
    ''' code becomes two little-endian bytes that decode back to the same unit.
    ''' </summary>
    Public Sub Convert_to_Unicode()
        Dim i As Integer
        Dim Data_Input As String
        Dim Data_Input_Array(1) As Byte
        Unicode_str1 = ""
        For i = 1 To Len(Unicode_Text) Step 1
            ' Above 255, Hex is padded to four digits, so the first two form the high byte.
            ' Encoding.Unicode is little-endian, so the high byte goes in index 1. For example,
            ' U+4E2D gives "4E2D" and the bytes {&H2D, &H4E}, which decode back to the same
            ' character.
            If AscW(Mid(Unicode_Text, i, 1)) > 255 Then '中文字
                Data_Input = Hex(AscW(Mid(Unicode_Text, i, 1))).PadLeft(4, "0"c)
                Data_Input_Array(1) = CInt("&H" + Mid(Data_Input, 1, 2))
                Data_Input_Array(0) = CInt("&H" + Mid(Data_Input, 3, 2))
                Unicode_str1 = Unicode_str1 + System.Text.Encoding.Unicode.GetString(Data_Input_Array)
            Else '英數字
                ' At or below 255, Hex gives one or two digits, so the high byte is 0. For
                ' example, "A" is 65, which gives "41" and the bytes {&H41, 0}, which decode to
                ' "A".
                Data_Input = Hex(AscW(Mid(Unicode_Text, i, 1)))
                Data_Input_Array(1) = 0
                Data_Input_Array(0) = CInt("&H" + Mid(Data_Input, 1, 2))
                Unicode_str1 = Unicode_str1 + System.Text.Encoding.Unicode.GetString(Data_Input_Array)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Builds Big5_str1 from Text1.Text by converting each character to its code with AscW and back
    ''' with ChrW. For example, "中" becomes 20013 and then "中" again.
    ''' </summary>
    Public Sub Convert_to_Big5()
        Dim int_data As Integer
        Dim i As Integer
        Dim Ch As Char
        Dim Data_Input_Array(1) As Byte
        Big5_str1 = ""
        For i = 1 To Len(Text1.Text) Step 1
            int_data = AscW(Mid(Text1.Text, i, 1))
            Ch = ChrW(int_data)
            Big5_str1 = Big5_str1 + Ch
        Next
    End Sub

End Class

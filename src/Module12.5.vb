' Fills Form1's List1 with candidate entries by matching a key character, or the last typed
' character, against the leading characters of entries held in other list boxes and arrays. Each
' routine clears List1 before scanning and appends matches in source order without removing
' duplicates, so an entry found in two sources appears twice. They share module-level counters
' such as TOP_Counter1, which each full run sets back to 0 at its end. The two-word search depends
' on Module13.Find_First_Code, TOP_CmpChCode and TOP_CmpCh5Code being called in the order shown.
Option Strict Off
Option Explicit On
Partial Module Module12

    ''' <summary>
    ''' List2 is read at each List3 index, so List2 holds the key text for the List3 entry at the
    ''' same position and needs at least as many items; List5 pairs with List4 the same way. For
    ''' example, with FAST2010_KeyX1 "k" and List2(0) "kx", List3(0) is added.
    ''' </summary>
    Public Sub TOP_FindCh_One_Record_v55()
        My.Forms.Form1.List1.Items.Clear()
        TOP_Counter1 = 0
        TOP_ListCount1 = 0
        If My.Forms.Form1.List3.Items.Count > 0 Then
            For TOP_Counter1 = 0 To My.Forms.Form1.List3.Items.Count - 1
                FindCh_One_Record_v55 = Module2.FAST2010_KeyX1
                FindCh_One_Record_v55_2 = Mid(My.Forms.Form1.List2.Items(TOP_Counter1), 1, 1)
                ' A match needs FAST2010_KeyX1 to equal one character, so a longer key matches
                ' nothing.
                If FindCh_One_Record_v55 = FindCh_One_Record_v55_2 Then
                    My.Forms.Form1.List1.Items.Add(My.Forms.Form1.List3.Items(TOP_Counter1))
                End If
            Next
        End If
        TOP_Counter1 = 0
        If My.Forms.Form1.List4.Items.Count > 0 Then
            For TOP_Counter1 = 0 To My.Forms.Form1.List4.Items.Count - 1
                FindCh_One_Record_v55 = Module2.FAST2010_KeyX1
                FindCh_One_Record_v55_2 = Mid(My.Forms.Form1.List5.Items(TOP_Counter1), 1, 1)
                If FindCh_One_Record_v55 = FindCh_One_Record_v55_2 Then
                    My.Forms.Form1.List1.Items.Add(My.Forms.Form1.List4.Items(TOP_Counter1))
                End If
            Next
        End If
        TOP_Counter1 = 0
    End Sub

    ''' <summary>
    ''' An entry matches when its first key character equals KeyX1_One_Record_v55 and FAST2010_KeyX1
    ''' equals its second, third or fourth key character.
    ''' </summary>
    Public Sub TOP_FindCh_Two_Record_v55()
        ' With an empty key, the "" left in the third and fourth slots for short entries would
        ' compare equal, and nearly every entry would be listed.
        If Module2.FAST2010_KeyX1 = "" Then
            Exit Sub
        End If
        My.Forms.Form1.List1.Items.Clear()
        TOP_Counter1 = 0
        TOP_ListCount1 = 0
        If My.Forms.Form1.List3.Items.Count > 0 Then
            For TOP_Counter1 = 0 To My.Forms.Form1.List3.Items.Count - 1
                FindCh_Two_Record_v55 = Module2.FAST2010_KeyX1
                FindCh_One_Record_v55_2 = Mid(My.Forms.Form1.List2.Items(TOP_Counter1), 1, 1)
                FindCh_Two_Record_v55_2_No2 = Mid(My.Forms.Form1.List2.Items(TOP_Counter1), 2, 1)
                ' Positions past the end are skipped, so those slots stay "" from the reset below.
                If Len(My.Forms.Form1.List2.Items(TOP_Counter1)) > 2 Then
                    FindCh_Two_Record_v55_2_No3 = Mid(My.Forms.Form1.List2.Items(TOP_Counter1), 3, 1)
                End If
                If Len(My.Forms.Form1.List2.Items(TOP_Counter1)) > 3 Then
                    FindCh_Two_Record_v55_2_No4 = Mid(My.Forms.Form1.List2.Items(TOP_Counter1), 4, 1)
                End If
                ' Example: List2 item "abcd", KeyX1_One_Record_v55 "a", FAST2010_KeyX1 "c" matches
                ' through the third character.
                If KeyX1_One_Record_v55 = FindCh_One_Record_v55_2 AndAlso (FindCh_Two_Record_v55 = FindCh_Two_Record_v55_2_No2 Or FindCh_Two_Record_v55 = FindCh_Two_Record_v55_2_No3 Or FindCh_Two_Record_v55 = FindCh_Two_Record_v55_2_No4) Then
                    My.Forms.Form1.List1.Items.Add(My.Forms.Form1.List3.Items(TOP_Counter1))
                End If
                ' Cleared after each item so a short entry cannot reuse characters left by the
                ' previous, longer one.
                FindCh_Two_Record_v55_2_No2 = ""
                FindCh_Two_Record_v55_2_No3 = ""
                FindCh_Two_Record_v55_2_No4 = ""
            Next
        End If
        TOP_Counter1 = 0
        If My.Forms.Form1.List4.Items.Count > 0 Then
            For TOP_Counter1 = 0 To My.Forms.Form1.List4.Items.Count - 1
                FindCh_Two_Record_v55 = Module2.FAST2010_KeyX1
                ' For List5 keys only the second character is tried, not the third or fourth.
                FindCh_One_Record_v55_2 = Mid(My.Forms.Form1.List5.Items(TOP_Counter1), 1, 1)
                FindCh_Two_Record_v55_2_No2 = Mid(My.Forms.Form1.List5.Items(TOP_Counter1), 2, 1)
                If KeyX1_One_Record_v55 = FindCh_One_Record_v55_2 AndAlso FindCh_Two_Record_v55 = FindCh_Two_Record_v55_2_No2 Then
                    My.Forms.Form1.List1.Items.Add(My.Forms.Form1.List4.Items(TOP_Counter1))
                End If
            Next
        End If
        TOP_Counter1 = 0
        KeyX1_One_Record_v55_cmp = 0
    End Sub

    ''' <summary>
    ''' Compares the last character of Text1 with the first character of the List3 and List4 entries
    ''' themselves, not with a parallel key list.
    ''' </summary>
    Public Sub TOP_Find_One_Record_v63()
        My.Forms.Form1.List1.Items.Clear()
        TOP_Counter1 = 0
        TOP_ListCount1 = 0
        If My.Forms.Form1.List3.Items.Count > 0 Then
            For TOP_Counter1 = 0 To My.Forms.Form1.List3.Items.Count - 1
                ' For Text1 "ab", Len is 2 and Mid gives "b". Text1 must not be empty while either
                ' list has items, because Mid raises an ArgumentException for a start of 0.
                Find_One_Record_v63 = Mid(My.Forms.Form1.Text1.Text, Len(My.Forms.Form1.Text1.Text), 1)
                Find_One_Record_v63_2 = Mid(My.Forms.Form1.List3.Items(TOP_Counter1), 1, 1)
                If Find_One_Record_v63 = Find_One_Record_v63_2 Then
                    My.Forms.Form1.List1.Items.Add(My.Forms.Form1.List3.Items(TOP_Counter1))
                End If
            Next
        End If
        TOP_Counter1 = 0
        If My.Forms.Form1.List4.Items.Count > 0 Then
            For TOP_Counter1 = 0 To My.Forms.Form1.List4.Items.Count - 1
                Find_One_Record_v63 = Mid(My.Forms.Form1.Text1.Text, Len(My.Forms.Form1.Text1.Text), 1)
                Find_One_Record_v63_2 = Mid(My.Forms.Form1.List4.Items(TOP_Counter1), 1, 1)
                If Find_One_Record_v63 = Find_One_Record_v63_2 Then
                    My.Forms.Form1.List1.Items.Add(My.Forms.Form1.List4.Items(TOP_Counter1))
                End If
            Next
        End If
        TOP_Counter1 = 0
    End Sub

    Public Sub TOP_Find_Two_Word_2012_v53()
        If My.Forms.Form1.Text1.Text = "" Then
            Exit Sub
        End If
        My.Forms.Form1.List1.Items.Clear()
        TOP_Counter1 = 0
        TOP_ListCount1 = 0
        ' Set to 2 only while Find_First_Code runs, and back to 0 after it.
        Find_Two_Word_2012_v53 = 2
        Module13.Find_First_Code()
        Find_Two_Word_2012_v53 = 0
        ' For these first codes the routine stops with List1 already cleared and empty.
        If Module2.First_Code = "M" Or Module2.First_Code = "C" Or Module2.First_Code = "A" Or Module2.First_Code = "S" Or Module2.First_Code = "D" Or Module2.First_Code = "Z" Then
            Exit Sub
        End If
        ' One pass runs normally, and two passes run when a second code exists. The upper bound is
        ' read once when the For starts.
        Module2.First_Code_2_Loop = 0
        If Module2.First_Code_2 <> "" Then
            Module2.First_Code_2_Loop = 1
        End If
        For TOP_Loop_Counter1 = 0 To Module2.First_Code_2_Loop
            TOP_CmpChCode()
            ' Pass 0 runs TOP_CmpChCode with the first code, then swaps in the second code for
            ' pass 1. In pass 1 the same step copies the now-empty First_Code_2, so First_Code
            ' ends up "".
            If Module2.First_Code_2_Loop = 1 Then
                Module2.First_Code = Module2.First_Code_2
                Module2.First_Code_2 = ""
            End If
            If TOP_Loop_Counter1 = 0 Then
                TOP_Counter1 = 0
                ' The count comes from ListBox4 but the items come from ListBox3, so ListBox3
                ' needs at least that many entries.
                Module2.DataBase_02_Count1 = My.Forms.Form1.ListBox4.Items.Count
                ' A Do...Loop Until body runs at least once, so without this check a count of 0
                ' would read item 0 and the counter would step past 0 and never stop.
                If Module2.DataBase_02_Count1 > 0 Then
                    Do
                        TOP_FindCh_Char = Mid(My.Forms.Form1.ListBox3.Items(TOP_Counter1), 1, 2)
                        If Module2.FAST2010 = TOP_FindCh_Char Then
                            My.Forms.Form1.List1.Items.Add(My.Forms.Form1.ListBox3.Items(TOP_Counter1))
                        End If
                        TOP_Counter1 = TOP_Counter1 + 1
                    Loop Until TOP_Counter1 = Module2.DataBase_02_Count1
                End If
                TOP_Counter1 = 0
            End If
            ' UBound is inclusive, so every slot from 0 to the last one is scanned.
            TOP_ARRAYnum = UBound(TOP_ChCodeX, 1)
            For TOP_Counter1 = 0 To TOP_ARRAYnum
                TOP_FindCh_Char = Mid(TOP_ChCodeX(TOP_Counter1), 1, 2)
                If Module2.FAST2010 = TOP_FindCh_Char Then
                    My.Forms.Form1.List1.Items.Add(TOP_ChCodeX(TOP_Counter1))
                End If
            Next
            TOP_Counter1 = 0
            TOP_ARRAYnum = UBound(TOP_ChCodeX_1, 1)
            For TOP_Counter1 = 0 To TOP_ARRAYnum
                TOP_FindCh_Char = Mid(TOP_ChCodeX_1(TOP_Counter1), 1, 2)
                If Module2.FAST2010 = TOP_FindCh_Char Then
                    My.Forms.Form1.List1.Items.Add(TOP_ChCodeX_1(TOP_Counter1))
                End If
            Next
            TOP_Counter1 = 0
        Next
        TOP_Counter1 = 0
        Module2.DataBase_02_Count1 = My.Forms.Form1.ListBox6.Items.Count
        If Module2.DataBase_02_Count1 > 0 Then
            Do
                TOP_FindCh_Char = Mid(My.Forms.Form1.ListBox5.Items(TOP_Counter1), 1, 2)
                If Module2.FAST2010 = TOP_FindCh_Char Then
                    My.Forms.Form1.List1.Items.Add(My.Forms.Form1.ListBox5.Items(TOP_Counter1))
                End If
                TOP_Counter1 = TOP_Counter1 + 1
            Loop Until TOP_Counter1 = Module2.DataBase_02_Count1
        End If
        TOP_Counter1 = 0
        ' The counter is 1 to 15 when TOP_CmpCh5Code is called, so it runs 15 times, and
        ' TOP_ChCodeX5_1 is scanned after each call.
        TOP_Ch5CodecmpCount = 1
        Do
            TOP_CmpCh5Code()
            TOP_Ch5CodecmpCount = TOP_Ch5CodecmpCount + 1
            TOP_ARRAYnum = UBound(TOP_ChCodeX5_1, 1)
            For TOP_Counter1 = 0 To TOP_ARRAYnum
                TOP_FindCh_Char = Mid(TOP_ChCodeX5_1(TOP_Counter1), 1, 2)
                If Module2.FAST2010 = TOP_FindCh_Char Then
                    My.Forms.Form1.List1.Items.Add(TOP_ChCodeX5_1(TOP_Counter1))
                End If
            Next
            TOP_Counter1 = 0
        Loop Until TOP_Ch5CodecmpCount = 16
        TOP_Counter1 = 0
        TOP_ListCount1 = 0
        ' A single match clears Text3, returns focus to Text1 and resets FAST2010_3_and_CODE. No
        ' match does the same without that reset, and two or more matches leave everything as it
        ' is.
        If My.Forms.Form1.List1.Items.Count = 1 Then
            My.Forms.Form1.Text3.Text = ""
            My.Forms.Form1.Text1.Focus()
            Module2.FAST2010_3_and_CODE = 0
            Exit Sub
        End If
        If My.Forms.Form1.List1.Items.Count = 0 Then
            My.Forms.Form1.Text3.Text = ""
            My.Forms.Form1.Text1.Focus()
            Exit Sub
        End If
    End Sub
	
End Module

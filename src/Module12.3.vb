' Filters candidate words into Form1.List1 by comparing their leading characters with key values
' held in shared globals. TOP_FindCh needs only the first character to equal FAST.
' TOP_FindCh2010_KeyX1 also needs FAST2010_KeyX1 to equal a later character of a paired code
' entry. Both subs clear List1 first. They then either scan the List3/List4 lists when
' Find_Select_Word_MDB_cmp is 1, or call Find_First_Code and scan the arrays read after TOP_CmpCh,
' TOP_CmpChCode and TOP_CmpCh5Code, running two passes when First_Code_2 holds a second code. The
' public counters are module-wide state that each scan resets to zero, and the final size of List1
' decides whether Text3 is cleared.
Partial Module Module12

    Public TOP_ListCount1 As Long 'ListCount1 變數

    Public TOP_ARRAYnum As Long '陣列變數

    ''' <summary>
    ''' Index shared by every scan in both subs; each scan sets it back to 0 when it finishes.
    ''' </summary>
    Public TOP_Counter1 As Long 'Counter 變數

    Public TOP_ChcmpCount As Integer '整數變數

    Public TOP_Ch5CodecmpCount As Integer '整數變數

    ''' <summary>
    ''' Pass number, 0 or 1, of the First_Code/First_Code_2 loop; in TOP_FindCh2010_KeyX1 only pass
    ''' 0 scans the database list pairs.
    ''' </summary>
    Public TOP_Loop_Counter1 As Short 'Loop 變數

    ''' <summary>
    ''' Set to 0 at the start of both searches and not otherwise read in this module.
    ''' </summary>
    Public Output_All_Word_cmp As Short

    ''' <summary>
    ''' When 1, both searches read only the List3/List4 lists and return before the code path runs.
    ''' </summary>
    Public Find_Select_Word_MDB_cmp As Short

    ''' <summary>
    ''' Holds the third character of the current List2 entry; it is reset to empty after each item,
    ''' so a short entry never reuses the previous item's characters.
    ''' </summary>
    Public FindCh_Two_Record_v54_2_No3 As String

    Public FindCh_Two_Record_v54_2_No4 As String





    ''' <summary>
    ''' Rebuilds List1 with entries whose first character equals FAST; once STOP_List_ch2 is 1 it
    ''' returns at once and leaves List1 as it was.
    ''' </summary>
    Public Sub TOP_FindCh()

        '查詢時, 若是已結束輸入動作, 便離開
        If STOP_List_ch2 = 1 Then
            Exit Sub
        End If

        Form1.List1.Items.Clear()
        TOP_Counter1 = 0 : TOP_ListCount1 = 0 : TOP_ChcmpCount = 1

        Output_All_Word_cmp = 0

        ' In this mode only List4 is searched; an item is copied when its first character equals
        ' FAST, and the code path below is skipped.
        If Find_Select_Word_MDB_cmp = 1 Then

            'List4的資料 -- 找一個字定義的常用詞彙有哪些
            If Form1.List4.Items.Count > 0 Then

                For TOP_Counter1 = 0 To Form1.List4.Items.Count - 1
                    TOP_FindCh_Char = Mid(Form1.List4.Items.Item(TOP_Counter1), 1, 1)

                    If FAST = TOP_FindCh_Char Then
                        Form1.List1.Items.Add(Form1.List4.Items.Item(TOP_Counter1))
                    End If
                Next
            End If

            TOP_Counter1 = 0

            Exit Sub
        End If


        Find_First_Code()
        ' These six first codes end the search after List1 was cleared, so List1 stays empty for
        ' them.
        If First_Code = "M" Or First_Code = "C" Or First_Code = "A" Or First_Code = "S" Or First_Code = "D" Or First_Code = "Z" Then
            Exit Sub
        End If

        First_Code_2_Loop = 0

        ' A non-empty First_Code_2 makes the loop below run two passes, 0 and 1, instead of one.
        If First_Code_2 <> "" Then
            First_Code_2_Loop = 1
        End If


        For TOP_Loop_Counter1 = 0 To First_Code_2_Loop

            ' TOP_CmpCh runs before the swap, so pass 0 works with the original First_Code and
            ' pass 1 with First_Code_2; clearing First_Code_2 stops a later call from looping
            ' twice.
            TOP_CmpCh()

            If First_Code_2_Loop = 1 Then
                First_Code = First_Code_2
                First_Code_2 = ""
            End If


            TOP_ARRAYnum = UBound(TOP_ChX)

            ' For 0 To UBound visits every element including index 0; matches from both passes
            ' collect in List1 without a duplicate check.
            For TOP_Counter1 = 0 To TOP_ARRAYnum

                TOP_FindCh_Char = Mid(TOP_ChX(TOP_Counter1), 1, 1)
                If FAST = TOP_FindCh_Char Then Form1.List1.Items.Add(TOP_ChX(TOP_Counter1))

            Next
            TOP_Counter1 = 0
        Next

        TOP_Counter1 = 0
        TOP_ListCount1 = 0
        ' One match or none clears Text3, while two or more leave Text3 unchanged.
        If Form1.List1.Items.Count = 1 Then
            If Form1.Text1.Text <> "" And FAST <> "" Then
            End If

            If Form1.Text1.Text = "" Or FAST = "" Then

            End If
            Form1.Text3.Text = "" : Exit Sub
        End If

        If Form1.List1.Items.Count = 0 Then
            Form1.Text3.Text = "" : Exit Sub
        End If

    End Sub


    ''' <summary>
    ''' Like TOP_FindCh, but a candidate must also pass a second key: FAST2010_KeyX1 must equal a
    ''' character of its paired code entry. It returns with List1 untouched when Text1 is empty.
    ''' </summary>
    Public Sub TOP_FindCh2010_KeyX1()


        If Form1.Text1.Text = "" Then Exit Sub


        Form1.List1.Items.Clear()
        TOP_Counter1 = 0 : TOP_ListCount1 = 0

        Output_All_Word_cmp = 0


        If Find_Select_Word_MDB_cmp = 1 Then

            '使用List3 , 2搜尋的變數
            If Form1.List3.Items.Count > 0 Then

                ' List2 is read at the same index as List3, so the two are parallel and List2
                ' needs at least as many items.
                For TOP_Counter1 = 0 To Form1.List3.Items.Count - 1
                    TOP_FindCh_Char = Mid(Form1.List3.Items.Item(TOP_Counter1), 1, 1)
                    TOP_FindCh_Char2010 = Mid(Form1.List2.Items.Item(TOP_Counter1), 2, 1)

                    ' Length checks guard the third and fourth characters: for a List2 entry of
                    ' length 4 the key may match its 2nd, 3rd or 4th character, and for length 2
                    ' only the 2nd.
                    If Len(Form1.List2.Items.Item(TOP_Counter1)) > 2 Then
                        FindCh_Two_Record_v54_2_No3 = Mid(Form1.List2.Items.Item(TOP_Counter1), 3, 1)
                    End If


                    If Len(Form1.List2.Items.Item(TOP_Counter1)) > 3 Then
                        FindCh_Two_Record_v54_2_No4 = Mid(Form1.List2.Items.Item(TOP_Counter1), 4, 1)
                    End If

                    If FAST = TOP_FindCh_Char Then

                        If FAST2010_KeyX1 = TOP_FindCh_Char2010 Or FAST2010_KeyX1 = FindCh_Two_Record_v54_2_No3 Or FAST2010_KeyX1 = FindCh_Two_Record_v54_2_No4 Then
                            Form1.List1.Items.Add(Form1.List3.Items.Item(TOP_Counter1))
                        End If

                    End If

                    FindCh_Two_Record_v54_2_No3 = ""
                    FindCh_Two_Record_v54_2_No4 = ""
                Next
            End If


            '使用List4 , 5搜尋的變數

            TOP_Counter1 = 0
            If Form1.List4.Items.Count > 0 Then

                For TOP_Counter1 = 0 To Form1.List4.Items.Count - 1
                    TOP_FindCh_Char = Mid(Form1.List4.Items.Item(TOP_Counter1), 1, 1)
                    ' For List4/List5 pairs only the second character of the List5 entry is
                    ' compared with the key.
                    TOP_FindCh_Char2010 = Mid(Form1.List5.Items.Item(TOP_Counter1), 2, 1)

                    If FAST = TOP_FindCh_Char And FAST2010_KeyX1 = TOP_FindCh_Char2010 Then
                        Form1.List1.Items.Add(Form1.List4.Items.Item(TOP_Counter1))

                    End If
                Next
            End If


            TOP_Counter1 = 0


            Exit Sub
        End If


        Find_First_Code()
        If First_Code = "M" Or First_Code = "C" Or First_Code = "A" Or First_Code = "S" Or First_Code = "D" Or First_Code = "Z" Then
            Exit Sub
        End If

        First_Code_2_Loop = 0


        If First_Code_2 <> "" Then
            First_Code_2_Loop = 1
        End If


        For TOP_Loop_Counter1 = 0 To First_Code_2_Loop

            TOP_CmpChCode()

            If First_Code_2_Loop = 1 Then
                First_Code = First_Code_2
                First_Code_2 = ""
            End If


            ' The ListBox1 and TOP_ChX scans run only while STOP_List_ch2 is 0; the later sources
            ' are scanned either way.
            If STOP_List_ch2 = 0 Then

                '選出第1次查詢的字詞(從資料庫呼叫出來)
                If TOP_Loop_Counter1 = 0 Then
                    TOP_Counter1 = 0
                    ' The count comes from ListBox2 but items are read from ListBox1, so ListBox1
                    ' must hold at least that many. The > 0 guard matters because Loop Until tests
                    ' only after the body, and a count of 0 would never be reached by the counter.
                    DataBase_02_Count1 = Form1.ListBox2.Items.Count
                    If DataBase_02_Count1 > 0 Then

                        Do

                            TOP_FindCh_Char = Mid(Form1.ListBox1.Items.Item(TOP_Counter1), 1, 1)
                            ' For each item, the First_Code_For_DataBase value left after
                            ' Find_First_Code_For_DataBase is compared with FAST2010_KeyX1 in
                            ' place of a character of a paired entry.
                            Find_First_Code_For_DataBase()


                            If FAST2010_and_CODE = TOP_FindCh_Char And FAST2010_KeyX1 = First_Code_For_DataBase Then
                                Form1.List1.Items.Add(Form1.ListBox1.Items.Item(TOP_Counter1))
                            End If


                            TOP_Counter1 = TOP_Counter1 + 1
                        Loop Until TOP_Counter1 = DataBase_02_Count1
                    End If

                    TOP_Counter1 = 0
                End If


                ' TOP_ChX2 is indexed by the same counter as TOP_ChX, so it must be at least as
                ' long. The first character of TOP_ChX is compared with FAST2010_and_CODE here,
                ' not with FAST.
                TOP_ARRAYnum = UBound(TOP_ChX)
                For TOP_Counter1 = 0 To TOP_ARRAYnum

                    TOP_FindCh_Char = Mid(TOP_ChX(TOP_Counter1), 1, 1)
                    TOP_FindCh_Char2010 = Mid(TOP_ChX2(TOP_Counter1), 2, 1)

                    If FAST2010_and_CODE = TOP_FindCh_Char And FAST2010_KeyX1 = TOP_FindCh_Char2010 Then

                        Form1.List1.Items.Add(TOP_ChX(TOP_Counter1))

                    End If
                Next
                TOP_Counter1 = 0
            End If


            '選出第1次查詢的字詞(從資料庫呼叫出來)
            If TOP_Loop_Counter1 = 0 Then
                TOP_Counter1 = 0
                ' ListBox3/ListBox4 pairs are scanned on pass 0 only, whatever STOP_List_ch2 is,
                ' and the count is taken from ListBox4.
                DataBase_02_Count1 = Form1.ListBox4.Items.Count
                If DataBase_02_Count1 > 0 Then

                    Do

                        TOP_FindCh_Char = Mid(Form1.ListBox3.Items.Item(TOP_Counter1), 1, 1)
                        TOP_FindCh_Char2010 = Mid(Form1.ListBox4.Items.Item(TOP_Counter1), 2, 1)

                        If FAST2010_and_CODE = TOP_FindCh_Char And FAST2010_KeyX1 = TOP_FindCh_Char2010 Then
                            Form1.List1.Items.Add(Form1.ListBox3.Items.Item(TOP_Counter1))
                        End If


                        TOP_Counter1 = TOP_Counter1 + 1
                    Loop Until TOP_Counter1 = DataBase_02_Count1
                End If

                TOP_Counter1 = 0
            End If


            ' Both code-array pairs are scanned on every pass, each pairing an element with the
            ' entry at the same index.
            TOP_ARRAYnum = UBound(TOP_ChCodeX)

            For TOP_Counter1 = 0 To TOP_ARRAYnum

                TOP_FindCh_Char = Mid(TOP_ChCodeX(TOP_Counter1), 1, 1)
                TOP_FindCh_Char2010 = Mid(TOP_ChCodeX2(TOP_Counter1), 2, 1)

                If FAST2010_and_CODE = TOP_FindCh_Char And FAST2010_KeyX1 = TOP_FindCh_Char2010 Then
                    Form1.List1.Items.Add(TOP_ChCodeX(TOP_Counter1))
                End If

            Next


            TOP_Counter1 = 0


            TOP_ARRAYnum = UBound(TOP_ChCodeX_1)

            For TOP_Counter1 = 0 To TOP_ARRAYnum

                TOP_FindCh_Char = Mid(TOP_ChCodeX_1(TOP_Counter1), 1, 1)
                TOP_FindCh_Char2010 = Mid(TOP_ChCodeX_2(TOP_Counter1), 2, 1)

                If FAST2010_and_CODE = TOP_FindCh_Char And FAST2010_KeyX1 = TOP_FindCh_Char2010 Then
                    Form1.List1.Items.Add(TOP_ChCodeX_1(TOP_Counter1))
                End If

            Next
            TOP_Counter1 = 0

        Next


        '選出第1次查詢的字詞(從資料庫呼叫出來)

        TOP_Counter1 = 0
        ' ListBox5/ListBox6 are scanned once, after all passes, using the same two-key test.
        DataBase_02_Count1 = Form1.ListBox6.Items.Count
        If DataBase_02_Count1 > 0 Then

            Do

                TOP_FindCh_Char = Mid(Form1.ListBox5.Items.Item(TOP_Counter1), 1, 1)
                TOP_FindCh_Char2010 = Mid(Form1.ListBox6.Items.Item(TOP_Counter1), 2, 1)

                If FAST2010_and_CODE = TOP_FindCh_Char And FAST2010_KeyX1 = TOP_FindCh_Char2010 Then
                    Form1.List1.Items.Add(Form1.ListBox5.Items.Item(TOP_Counter1))
                End If


                TOP_Counter1 = TOP_Counter1 + 1
            Loop Until TOP_Counter1 = DataBase_02_Count1
        End If

        TOP_Counter1 = 0
        ' The counter starts at 1 and is raised after each TOP_CmpCh5Code call, so the call runs
        ' 15 times, with the counter at 1 through 15 when each call starts, and the loop stops at
        ' 16.
        TOP_Ch5CodecmpCount = 1

        Do


            TOP_CmpCh5Code()

            TOP_Ch5CodecmpCount = TOP_Ch5CodecmpCount + 1

            ' The arrays are scanned right after each call, so matches from all 15 rounds collect
            ' in List1.
            TOP_ARRAYnum = UBound(TOP_ChCodeX5_1)

            For TOP_Counter1 = 0 To TOP_ARRAYnum

                TOP_FindCh_Char = Mid(TOP_ChCodeX5_1(TOP_Counter1), 1, 1)
                TOP_FindCh_Char2010 = Mid(TOP_ChCodeX5_2(TOP_Counter1), 2, 1)

                If FAST2010_and_CODE = TOP_FindCh_Char And FAST2010_KeyX1 = TOP_FindCh_Char2010 Then
                    Form1.List1.Items.Add(TOP_ChCodeX5_1(TOP_Counter1))
                End If

            Next
            TOP_Counter1 = 0

        Loop Until TOP_Ch5CodecmpCount = 16

        TOP_Counter1 = 0 : TOP_ListCount1 = 0

        ' One result clears Text3, returns focus to Text1 and resets FAST2010_3_and_CODE to 0; an
        ' empty list does the same except for that reset.
        If Form1.List1.Items.Count = 1 Then

            Form1.Text3.Text = ""

            Form1.Text1.Focus()
            FAST2010_3_and_CODE = 0

            Exit Sub
        End If

        If Form1.List1.Items.Count = 0 Then

            Form1.Text3.Text = ""
            Form1.Text1.Focus()
            Exit Sub
        End If


    End Sub

End Module

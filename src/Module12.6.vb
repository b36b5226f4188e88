' Searches phrase entries held in Form1's list boxes, and in arrays read after calls to the
' TOP_Cmp* routines, and writes the results into Form1.List1. TOP_Find_Three_Word_2012_v53 calls
' Module13.Find_First_Code and then gathers every entry whose first three characters equal
' Module2.FAST2010. The KLDB_Find_Word*_v58 routines report whether KLDB_Word is already present,
' and set KLDB_Find_OK_cmp only when it is not. Each of them scans a list box first, then sets
' Module2.First_Code from the first character of KLDB_Code before calling a TOP_Cmp* routine and
' scanning that routine's array. All routines share module-level counters such as TOP_Counter1 and
' TOP_ARRAYnum, and reset them rather than using locals.
Partial Module Module12
    '=================================================================================
    '=================================================================================
    '=================================================================================
    '=================================================================================
    '=================================================================================
    '=================================================================================

    Public Sub TOP_Find_Three_Word_2012_v53()
        ' Fills List1 with every entry whose first three characters equal Module2.FAST2010,
        ' drawing on ListBox3, ListBox5 and several arrays. With an empty Text1 it returns before
        ' clearing List1, so earlier results stay on screen.
        If Form1.Text1.Text = "" Then
            Exit Sub
        End If
        Form1.List1.Items.Clear()
        TOP_Counter1 = 0
        TOP_ListCount1 = 0
        ' Find_Two_Word_2012_v53 holds 3 only while Module13.Find_First_Code runs, and is set back
        ' to 0 right after the call.
        Find_Two_Word_2012_v53 = 3
        Module13.Find_First_Code()
        Find_Two_Word_2012_v53 = 0
        ' For these six lead codes the routine stops with List1 already cleared, so no candidates
        ' are shown.
        If Module2.First_Code = "M" Or Module2.First_Code = "C" Or Module2.First_Code = "A" Or Module2.First_Code = "S" Or Module2.First_Code = "D" Or Module2.First_Code = "Z" Then
            Exit Sub
        End If
        ' First_Code_2_Loop is the upper bound of the For below. A value of 0 gives one pass, and
        ' 1 gives two passes when a second lead code exists.
        Module2.First_Code_2_Loop = 0
        If Module2.First_Code_2 <> "" Then
            Module2.First_Code_2_Loop = 1
        End If
        For TOP_Loop_Counter1 = 0 To Module2.First_Code_2_Loop
            ' TOP_CmpChCode is called before First_Code is replaced. The first pass's call
            ' therefore sees the original lead code, and the second pass's call sees the old
            ' First_Code_2.
            TOP_CmpChCode()
            If Module2.First_Code_2_Loop = 1 Then
                Module2.First_Code = Module2.First_Code_2
                Module2.First_Code_2 = ""
            End If
            ' The list-box scan runs only on the first pass, so its matches are not added twice
            ' when there are two passes.
            If TOP_Loop_Counter1 = 0 Then
                TOP_Counter1 = 0
                Module2.DataBase_02_Count1 = Form1.ListBox4.Items.Count
                ' The guard matters because Do...Loop Until tests at the bottom. With a count of 0
                ' the body would still run once and index item 0 of an empty list.
                If Module2.DataBase_02_Count1 > 0 Then
                    Do
                        ' The loop count comes from ListBox4, but the items are read from
                        ' ListBox3, so ListBox3 must hold at least as many entries. Mid returns
                        ' the whole string when it is shorter than 3 characters, so an item such
                        ' as "ab" can never equal a three-character FAST2010.
                        TOP_FindCh_Char = Mid(CStr(Form1.ListBox3.Items(CInt(TOP_Counter1))), 1, 3)
                        If Module2.FAST2010 = TOP_FindCh_Char Then
                            Form1.List1.Items.Add(Form1.ListBox3.Items(CInt(TOP_Counter1)))
                        End If
                        TOP_Counter1 = TOP_Counter1 + 1
                    Loop Until TOP_Counter1 = Module2.DataBase_02_Count1
                End If
                TOP_Counter1 = 0
            End If
            ' UBound gives the last index, so the For covers every element. An array with one
            ' element has UBound 0 and is scanned once.
            TOP_ARRAYnum = UBound(TOP_ChCodeX, 1)
            For TOP_Counter1 = 0 To TOP_ARRAYnum
                TOP_FindCh_Char = Mid(CStr(TOP_ChCodeX(TOP_Counter1)), 1, 3)
                If Module2.FAST2010 = TOP_FindCh_Char Then
                    Form1.List1.Items.Add(TOP_ChCodeX(TOP_Counter1))
                End If
            Next
            TOP_Counter1 = 0
            TOP_ARRAYnum = UBound(TOP_ChCodeX_1, 1)
            For TOP_Counter1 = 0 To TOP_ARRAYnum
                TOP_FindCh_Char = Mid(CStr(TOP_ChCodeX_1(TOP_Counter1)), 1, 3)
                If Module2.FAST2010 = TOP_FindCh_Char Then
                    Form1.List1.Items.Add(TOP_ChCodeX_1(TOP_Counter1))
                End If
            Next
            TOP_Counter1 = 0
        Next
        TOP_Counter1 = 0
        ' This follows the same pattern as above: ListBox6's count bounds the scan of ListBox5's
        ' items.
        Module2.DataBase_02_Count1 = Form1.ListBox6.Items.Count
        If Module2.DataBase_02_Count1 > 0 Then
            Do
                TOP_FindCh_Char = Mid(CStr(Form1.ListBox5.Items(CInt(TOP_Counter1))), 1, 3)
                If Module2.FAST2010 = TOP_FindCh_Char Then
                    Form1.List1.Items.Add(Form1.ListBox5.Items(CInt(TOP_Counter1)))
                End If
                TOP_Counter1 = TOP_Counter1 + 1
            Loop Until TOP_Counter1 = Module2.DataBase_02_Count1
        End If
        TOP_Counter1 = 0
        ' The counter starts at 1 and is incremented after each TOP_CmpCh5Code call, so the calls
        ' see values 1 through 15. The loop ends once the counter reaches 16, giving 15 rounds,
        ' and the array is rescanned after every call.
        TOP_Ch5CodecmpCount = 1
        Do
            TOP_CmpCh5Code()
            TOP_Ch5CodecmpCount = TOP_Ch5CodecmpCount + 1
            TOP_ARRAYnum = UBound(TOP_ChCodeX5_1, 1)
            For TOP_Counter1 = 0 To TOP_ARRAYnum
                TOP_FindCh_Char = Mid(CStr(TOP_ChCodeX5_1(TOP_Counter1)), 1, 3)
                If Module2.FAST2010 = TOP_FindCh_Char Then
                    Form1.List1.Items.Add(TOP_ChCodeX5_1(TOP_Counter1))
                End If
            Next
            TOP_Counter1 = 0
        Loop Until TOP_Ch5CodecmpCount = 16
        TOP_Counter1 = 0
        TOP_ListCount1 = 0
        ' A single match clears Text3 and resets FAST2010_3_and_CODE. Zero matches clear Text3
        ' without touching that flag. Two or more matches leave List1 and Text3 as they are.
        If Form1.List1.Items.Count = 1 Then
            Form1.Text3.Text = ""
            Form1.Text1.Focus()
            Module2.FAST2010_3_and_CODE = 0
            Exit Sub
        End If
        If Form1.List1.Items.Count = 0 Then
            Form1.Text3.Text = ""
            Form1.Text1.Focus()
            Exit Sub
        End If
    End Sub

    Public Sub KLDB_Text1_Len_cmp_v58()
        ' Stores Form1.KEYXA_bak in the slot for the current length of Text1, from 1 to 5; for any
        ' other length nothing changes. Lengths 1 and 2 keep the whole code but drop one trailing
        ' tone mark, and lengths 3 to 5 keep only the first character.
        If Len(Form1.Text1.Text) = 1 Then
            KLDB_Code_01 = Form1.KEYXA_bak
            KLDB_Code_cmp = Right(KLDB_Code_01, 1)
            If KLDB_Code_cmp = "˙" Or KLDB_Code_cmp = "ˊ" Or KLDB_Code_cmp = "ˇ" Or KLDB_Code_cmp = "ˋ" Then
                ' Mid with length Len-1 drops only the last character. For example, a
                ' two-character code ending in a tone mark keeps its first character, and a lone
                ' tone mark becomes empty.
                KLDB_Code_01 = Mid(KLDB_Code_01, 1, Len(KLDB_Code_01) - 1)
                Exit Sub
            End If
        ElseIf Len(Form1.Text1.Text) = 2 Then
            KLDB_Code_02 = Form1.KEYXA_bak
            KLDB_Code_cmp = Right(KLDB_Code_02, 1)
            If KLDB_Code_cmp = "˙" Or KLDB_Code_cmp = "ˊ" Or KLDB_Code_cmp = "ˇ" Or KLDB_Code_cmp = "ˋ" Then
                KLDB_Code_02 = Mid(KLDB_Code_02, 1, Len(KLDB_Code_02) - 1)
                Exit Sub
            End If
        ElseIf Len(Form1.Text1.Text) = 3 Then
            KLDB_Code_03 = Form1.KEYXA_bak
            ' Mid(...,1,1) on an empty KEYXA_bak yields an empty string, so the slot is simply
            ' cleared.
            KLDB_Code_03 = Mid(KLDB_Code_03, 1, 1)
            Exit Sub
        ElseIf Len(Form1.Text1.Text) = 4 Then
            KLDB_Code_04 = Form1.KEYXA_bak
            KLDB_Code_04 = Mid(KLDB_Code_04, 1, 1)
            Exit Sub
        ElseIf Len(Form1.Text1.Text) = 5 Then
            KLDB_Code_05 = Form1.KEYXA_bak
            KLDB_Code_05 = Mid(KLDB_Code_05, 1, 1)
            Exit Sub
        End If
    End Sub

    Public Sub KLDB_Find_Word2_v58()
        ' Scans ListBox1 and then the TOP_ChX array. The first exact match writes the word, its
        ' code and an already-present message to List1, then returns. This is a full-string
        ' equality test, not the three-character prefix match used above.
        If Form1.Text1.Text = "" Then
            Exit Sub
        End If
        Form1.List1.Items.Clear()
        TOP_Counter1 = 0
        TOP_ListCount1 = 0
        Module2.DataBase_02_Count1 = Form1.ListBox1.Items.Count
        If Module2.DataBase_02_Count1 > 0 Then
            Do
                TOP_FindCh_Char = Form1.ListBox1.Items(CInt(TOP_Counter1))
                If KLDB_Word = TOP_FindCh_Char Then
                    Form1.List1.Items.Add(KLDB_Word)
                    Form1.List1.Items.Add(KLDB_Code)
                    ' This early return leaves KLDB_Find_OK_cmp untouched, so a 1 left by an
                    ' earlier successful check is not cleared here.
                    Form1.List1.Items.Add("詞庫內已經有的詞句")
                    Exit Sub
                End If
                TOP_Counter1 = TOP_Counter1 + 1
            Loop Until TOP_Counter1 = Module2.DataBase_02_Count1
        End If
        TOP_Counter1 = 0
        ' First_Code is assigned before TOP_CmpChCodeA is called, so that call sees the lead
        ' character of KLDB_Code. An empty KLDB_Code gives an empty First_Code.
        Module2.First_Code = Mid(KLDB_Code, 1, 1)
        TOP_CmpChCodeA()
        TOP_ARRAYnum = UBound(TOP_ChX, 1)
        For TOP_Counter1 = 0 To TOP_ARRAYnum
            TOP_FindCh_Char = TOP_ChX(TOP_Counter1)
            If KLDB_Word = TOP_FindCh_Char Then
                Form1.List1.Items.Add(KLDB_Word)
                Form1.List1.Items.Add(KLDB_Code)
                Form1.List1.Items.Add("詞庫內已經有的詞句")
                Exit Sub
            End If
        Next
        TOP_Counter1 = 0
        ' This point is reached only when neither source matched. List1 gets the word, its code, a
        ' no-duplicate message and instructions to press K again, and KLDB_Find_OK_cmp is set to
        ' 1.
        Form1.List1.Items.Add(KLDB_Word)
        Form1.List1.Items.Add(KLDB_Code)
        Form1.List1.Items.Add("詞庫內沒有重複的詞句")
        Form1.List1.Items.Add(" ")
        Form1.List1.Items.Add("確定 詞句 和 編碼")
        Form1.List1.Items.Add("沒有錯誤之後")
        Form1.List1.Items.Add("再按一次 K 鍵")
        Form1.List1.Items.Add("記錄到狂龍自訂詞庫")
        KLDB_Find_OK_cmp = 1
    End Sub

    Public Sub KLDB_Find_Word3_v58()
        ' This is the same check as KLDB_Find_Word2_v58, but it searches ListBox3 and, after
        ' TOP_CmpCh4Code, the TOP_ChCodeX array.
        If Form1.Text1.Text = "" Then
            Exit Sub
        End If
        Form1.List1.Items.Clear()
        TOP_Counter1 = 0
        TOP_ListCount1 = 0
        Module2.DataBase_02_Count1 = Form1.ListBox3.Items.Count
        If Module2.DataBase_02_Count1 > 0 Then
            Do
                TOP_FindCh_Char = Form1.ListBox3.Items(CInt(TOP_Counter1))
                If KLDB_Word = TOP_FindCh_Char Then
                    Form1.List1.Items.Add(KLDB_Word)
                    Form1.List1.Items.Add(KLDB_Code)
                    Form1.List1.Items.Add("詞庫內已經有的詞句")
                    Exit Sub
                End If
                TOP_Counter1 = TOP_Counter1 + 1
            Loop Until TOP_Counter1 = Module2.DataBase_02_Count1
        End If
        TOP_Counter1 = 0
        Module2.First_Code = Mid(KLDB_Code, 1, 1)
        TOP_CmpCh4Code()
        TOP_ARRAYnum = UBound(TOP_ChCodeX, 1)
        For TOP_Counter1 = 0 To TOP_ARRAYnum
            TOP_FindCh_Char = TOP_ChCodeX(TOP_Counter1)
            If KLDB_Word = TOP_FindCh_Char Then
                Form1.List1.Items.Add(KLDB_Word)
                Form1.List1.Items.Add(KLDB_Code)
                Form1.List1.Items.Add("詞庫內已經有的詞句")
                Exit Sub
            End If
        Next
        TOP_Counter1 = 0
        Form1.List1.Items.Add(KLDB_Word)
        Form1.List1.Items.Add(KLDB_Code)
        Form1.List1.Items.Add("詞庫內沒有重複的詞句")
        Form1.List1.Items.Add(" ")
        Form1.List1.Items.Add("確定 詞句 和 編碼")
        Form1.List1.Items.Add("沒有錯誤之後")
        Form1.List1.Items.Add("再按一次 K 鍵")
        Form1.List1.Items.Add("記錄到狂龍自訂詞庫")
        KLDB_Find_OK_cmp = 1
    End Sub

    Public Sub KLDB_Find_Word4_v58()
        ' This is identical to KLDB_Find_Word3_v58, except that the array scanned after
        ' TOP_CmpCh4Code is TOP_ChCodeX_1.
        If Form1.Text1.Text = "" Then
            Exit Sub
        End If
        Form1.List1.Items.Clear()
        TOP_Counter1 = 0
        TOP_ListCount1 = 0
        Module2.DataBase_02_Count1 = Form1.ListBox3.Items.Count
        If Module2.DataBase_02_Count1 > 0 Then
            Do
                TOP_FindCh_Char = Form1.ListBox3.Items(CInt(TOP_Counter1))
                If KLDB_Word = TOP_FindCh_Char Then
                    Form1.List1.Items.Add(KLDB_Word)
                    Form1.List1.Items.Add(KLDB_Code)
                    Form1.List1.Items.Add("詞庫內已經有的詞句")
                    Exit Sub
                End If
                TOP_Counter1 = TOP_Counter1 + 1
            Loop Until TOP_Counter1 = Module2.DataBase_02_Count1
        End If
        TOP_Counter1 = 0
        Module2.First_Code = Mid(KLDB_Code, 1, 1)
        TOP_CmpCh4Code()
        TOP_ARRAYnum = UBound(TOP_ChCodeX_1, 1)
        For TOP_Counter1 = 0 To TOP_ARRAYnum
            TOP_FindCh_Char = TOP_ChCodeX_1(TOP_Counter1)
            If KLDB_Word = TOP_FindCh_Char Then
                Form1.List1.Items.Add(KLDB_Word)
                Form1.List1.Items.Add(KLDB_Code)
                Form1.List1.Items.Add("詞庫內已經有的詞句")
                Exit Sub
            End If
        Next
        TOP_Counter1 = 0
        Form1.List1.Items.Add(KLDB_Word)
        Form1.List1.Items.Add(KLDB_Code)
        Form1.List1.Items.Add("詞庫內沒有重複的詞句")
        Form1.List1.Items.Add(" ")
        Form1.List1.Items.Add("確定 詞句 和 編碼")
        Form1.List1.Items.Add("沒有錯誤之後")
        Form1.List1.Items.Add("再按一次 K 鍵")
        Form1.List1.Items.Add("記錄到狂龍自訂詞庫")
        KLDB_Find_OK_cmp = 1
    End Sub

    Public Sub KLDB_Find_Word5_v58()
        ' Checks ListBox5 first, then repeats TOP_CmpCh5Code for 15 rounds and scans
        ' TOP_ChCodeX5_1 after each. A match in any round returns at once, so later rounds are
        ' skipped.
        If Form1.Text1.Text = "" Then
            Exit Sub
        End If
        Form1.List1.Items.Clear()
        TOP_Counter1 = 0
        TOP_ListCount1 = 0
        Module2.DataBase_02_Count1 = Form1.ListBox5.Items.Count
        If Module2.DataBase_02_Count1 > 0 Then
            Do
                TOP_FindCh_Char = Form1.ListBox5.Items(CInt(TOP_Counter1))
                If KLDB_Word = TOP_FindCh_Char Then
                    Form1.List1.Items.Add(KLDB_Word)
                    Form1.List1.Items.Add(KLDB_Code)
                    Form1.List1.Items.Add("詞庫內已經有的詞句")
                    Exit Sub
                End If
                TOP_Counter1 = TOP_Counter1 + 1
            Loop Until TOP_Counter1 = Module2.DataBase_02_Count1
        End If
        TOP_Counter1 = 0
        Module2.First_Code = Mid(KLDB_Code, 1, 1)
        ' First_Code is set once before the loop; only TOP_Ch5CodecmpCount changes between rounds.
        TOP_Ch5CodecmpCount = 1
        Do
            TOP_CmpCh5Code()
            TOP_Ch5CodecmpCount = TOP_Ch5CodecmpCount + 1
            TOP_ARRAYnum = UBound(TOP_ChCodeX5_1, 1)
            For TOP_Counter1 = 0 To TOP_ARRAYnum
                TOP_FindCh_Char = TOP_ChCodeX5_1(TOP_Counter1)
                If KLDB_Word = TOP_FindCh_Char Then
                    Form1.List1.Items.Add(KLDB_Word)
                    Form1.List1.Items.Add(KLDB_Code)
                    Form1.List1.Items.Add("詞庫內已經有的詞句")
                    Exit Sub
                End If
            Next
        Loop Until TOP_Ch5CodecmpCount = 16
        ' This point is reached only after all 15 rounds found no match.
        TOP_Counter1 = 0
        Form1.List1.Items.Add(KLDB_Word)
        Form1.List1.Items.Add(KLDB_Code)
        Form1.List1.Items.Add("詞庫內沒有重複的詞句")
        Form1.List1.Items.Add(" ")
        Form1.List1.Items.Add("確定 詞句 和 編碼")
        Form1.List1.Items.Add("沒有錯誤之後")
        Form1.List1.Items.Add("再按一次 K 鍵")
        Form1.List1.Items.Add("記錄到狂龍自訂詞庫")
        KLDB_Find_OK_cmp = 1
    End Sub
End Module

' Looks up candidate words for the code shown in Label11. A single match is written straight into
' Text1, and several are left in List1 for the user to pick from with Text3 focused. Each search
' method clears List1 and then fills it from two sources: pairs of parallel list boxes (a code
' list and a word list read at the same index), and arrays that the TOP_Cmp* routines fill. After
' that it checks the saved two-character or three/four-character phrase tables. State is shared
' with the rest of Module12 through module-level counters and results, so each method resets the
' counters it uses before reading them.
Imports Microsoft.VisualBasic.Compatibility.VB6

Partial Module Module12

    ''' <summary>
    ''' Handles a two-character code. Candidates come from the ListBox2/ListBox1 pair and from
    ''' TOP_ChX after TOP_CmpChCodeA, and then a saved phrase in the two-character table takes
    ''' precedence over all of them.
    ''' </summary>
    Public Sub TOP_FindChCodeA()


        Form1.List1.Items.Clear()
        TOP_Counter1 = 0
        TOP_Counter2 = 0
        TOP_ListCount1 = 0
        TOP_ChCodeAcmpCount = 1
        FASTch2codeAcmp = 0

        TOP_Counter1 = 0

        ' Do...Loop Until runs its body before testing, so the count check is what keeps an empty
        ' ListBox2 from being indexed. ListBox1 must hold at least as many items as ListBox2,
        ' because the same index is read from both.
        DataBase_02_Count1 = Form1.ListBox2.Items.Count

        If DataBase_02_Count1 > 0 Then

            Do

                If Form1.ListBox2.Items(TOP_Counter1) = Form1.Label11.Text Then

                    Form1.List1.Items.Add(Form1.ListBox1.Items(TOP_Counter1))

                End If

                TOP_Counter1 = TOP_Counter1 + 1

            Loop Until DataBase_02_Count1 = TOP_Counter1

        End If

        TOP_Counter1 = 0

        ' TOP_CmpChCodeA runs before the bounds are taken. The loop below reads TOP_ChX3 and
        ' TOP_ChX by the same index and adds an entry when its TOP_ChX3 code equals FASTch2codeA
        ' exactly.
        TOP_CmpChCodeA()

        TOP_ARRAYnum = UBound(TOP_ChX3)
        TOP_ARRAYnum_2 = UBound(TOP_ChX)

        TOP_ARRAYnum_2 = UBound(Ch2_Code1)

        For TOP_Counter1 = 0 To TOP_ARRAYnum
            If FASTch2codeA = TOP_ChX3(TOP_Counter1) Then
                Form1.List1.Items.Add(TOP_ChX(TOP_Counter1))
                TOP_ListCount1 = TOP_ListCount1 + 1
            End If
        Next
        '----------------------------
        TOP_Counter1 = 0

        ' The loop bound is the row count of the two-character table, but codes are read from
        ' List2, so List2 must hold one code per row in the same order.
        DataBase_Count1 = Form1.選擇詞句記錄檔DataSet.二字詞.Count

        If DataBase_Count1 > 0 Then

            Do

                If Form1.List2.Items(TOP_Counter1) = Form1.Label11.Text Then

                    Text_Bak_String = Form1.Text1.Text
                    ' The binding source moves to the matched row before Text4 is read, so any
                    ' control bound to it shows that row when it is appended. Exiting here makes
                    ' the saved phrase win over every candidate already in List1.
                    Form1.二字詞BindingSource.Position = TOP_Counter1
                    Form1.Text1.Text = Form1.Text1.Text & Form1.Text4.Text
                    ' The flag, code and row index record which saved phrase was applied, and
                    ' Text_Bak_String holds Text1 as it was before the append.
                    DataBase_Record = 1
                    DataBase_Record_Code = Form1.List2.Items(TOP_Counter1)
                    DataBase_Record_Count = TOP_Counter1
                    Form1.Label5.Text = " "

                    Form1.Text3.Text = ""
                    Form1.Text1.Focus()
                    Exit Sub

                End If

                TOP_Counter1 = TOP_Counter1 + 1

            Loop Until DataBase_Count1 = TOP_Counter1

        End If

        ' Reaching here means no saved phrase matched, so the flag is cleared before the candidate
        ' count decides the outcome.
        DataBase_Record = 0

        TOP_Counter1 = 0
        TOP_Counter2 = 0
        TOP_ListCount1 = 0

        ' One candidate is appended at once: with Text1 holding "AB" and List1 holding only "X",
        ' Text1 becomes "ABX".
        If Form1.List1.Items.Count = 1 Then

            Text_Bak_String = Form1.Text1.Text

            Form1.Text1.Text = Form1.Text1.Text & GetItemString(Form1.List1, 0)

            Form1.Label5.Text = " "

            Form1.Text3.Text = ""

            Form1.Text1.Focus()

            Exit Sub

        End If

        If Form1.List1.Items.Count = 0 Then

            Form1.Text3.Text = ""

            Form1.Text1.Focus()

            Exit Sub


        End If

        ' With several candidates, form-level key preview is switched off and focus moves to
        ' Text3, so keystrokes reach Text3 directly. Label20 turns pink while the choice is
        ' pending.
        If Form1.List1.Items.Count > 1 Then

            Form1.KeyPreview = False

            Form1.Label20.BackColor = System.Drawing.Color.Pink

            Form1.Text3.Focus()

        Else
            Exit Sub

        End If
    End Sub

    ''' <summary>
    ''' Handles a three- or four-character code. Candidates come from two list-box pairs and from
    ''' the arrays filled by TOP_CmpCh4Code, TOP_CmpChCodeA and TOP_CmpCh5Code, and then the
    ''' three/four-character phrase table is checked the same way TOP_FindChCodeA checks the
    ''' two-character one.
    ''' </summary>
    Public Sub TOP_FindCh4Code()

        Form1.List1.Items.Clear()
        TOP_Ch4Counter1 = 0
        TOP_ListCount1 = 0
        TOP_Ch4CodecmpCount = 1
        FASTch4codecmp = 0
        TOP_Counter1 = 0

        DataBase_02_Count1 = Form1.ListBox4.Items.Count

        If DataBase_02_Count1 > 0 Then

            Do

                If Form1.ListBox4.Items(TOP_Counter1) = Form1.Label11.Text Then

                    Form1.List1.Items.Add(Form1.ListBox3.Items(TOP_Counter1))

                End If

                TOP_Counter1 = TOP_Counter1 + 1

            Loop Until DataBase_02_Count1 = TOP_Counter1

        End If

        TOP_Counter1 = 0

        TOP_Counter1 = 0

        DataBase_02_Count1 = Form1.ListBox6.Items.Count

        If DataBase_02_Count1 > 0 Then

            Do

                ' Only the first four characters of each ListBox6 code are compared, so a code
                ' "abcde" matches a Label11 of "abcd".
                If Mid(Form1.ListBox6.Items(TOP_Counter1), 1, 4) = Form1.Label11.Text Then

                    Form1.List1.Items.Add(Form1.ListBox5.Items(TOP_Counter1))

                End If

                TOP_Counter1 = TOP_Counter1 + 1

            Loop Until DataBase_02_Count1 = TOP_Counter1

        End If

        TOP_Counter1 = 0
        TOP_CmpCh4Code()

        ' The length of FASTch4code chooses the rule. Four characters need an exact match in
        ' TOP_ChCodeX_2, three are compared with the first three characters of each TOP_ChCodeX2
        ' entry, and any other length adds nothing from these arrays.
        Text1Len = Len(FASTch4code)
        If Text1Len = 4 Then

            TOP_ARRAYnum = UBound(TOP_ChCodeX_2)
            For TOP_Ch4Counter1 = 0 To TOP_ARRAYnum
                If FASTch4code = TOP_ChCodeX_2(TOP_Ch4Counter1) Then
                    Form1.List1.Items.Add(TOP_ChCodeX_1(TOP_Ch4Counter1))
                    TOP_ListCount1 = TOP_ListCount1 + 1
                End If
            Next

            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
        End If

        If Text1Len = 3 Then

            TOP_ARRAYnum = UBound(TOP_ChCodeX2)
            For TOP_Ch4Counter1 = 0 To TOP_ARRAYnum

                FASTch4code_Temp = Mid(FASTch4code, 1, 3)
                FASTch4code_Temp2 = Mid(TOP_ChCodeX2(TOP_Ch4Counter1), 1, 3)

                If FASTch4code_Temp = FASTch4code_Temp2 Then
                    Form1.List1.Items.Add(TOP_ChCodeX(TOP_Ch4Counter1))
                    TOP_ListCount1 = TOP_ListCount1 + 1
                End If
            Next

        End If

        ''''''''''''''''''''''''''''''''''' CMP Cht CMP Cht CMP Cht CMP Cht  '''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''''''''''''''''''' CMP Cht CMP Cht CMP Cht CMP Cht  '''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''''''''''''''''''' CMP Cht CMP Cht CMP Cht CMP Cht  '''''''''''''''''''''''''''''''''''''

        TOP_Ch4Counter1 = 0
        TOP_ListCount1 = 0

        ' The two-character arrays are searched again here, this time by prefix.
        ' TOP_ChCodeAcmpCount is 1 when TOP_CmpChCodeA runs and 2 afterwards.
        TOP_Counter1 = 0

        TOP_Counter2 = 0
        TOP_ListCount1 = 0
        TOP_ChCodeAcmpCount = 1
        FASTch2codeAcmp = 0

        TOP_CmpChCodeA()

        TOP_ChCodeAcmpCount = TOP_ChCodeAcmpCount + 1

        TOP_ARRAYnum = UBound(TOP_ChX3)

        For TOP_Counter1 = 0 To TOP_ARRAYnum

            ' Entries shorter than three characters are skipped. The prefix taken is as long as
            ' FASTch4code, so "abc" matches an entry "abcd". If FASTch4code is neither three nor
            ' four characters long, FASTch4code_Temp2 keeps its previous value.
            If Len(TOP_ChX3(TOP_Counter1)) >= 3 Then

                If Len(FASTch4code) = 4 Then
                    FASTch4code_Temp2 = Mid(TOP_ChX3(TOP_Counter1), 1, 4)
                End If

                If Len(FASTch4code) = 3 Then
                    FASTch4code_Temp2 = Mid(TOP_ChX3(TOP_Counter1), 1, 3)
                End If

                If FASTch4code = FASTch4code_Temp2 Then
                    Form1.List1.Items.Add(TOP_ChX(TOP_Counter1))
                    TOP_ListCount1 = TOP_ListCount1 + 1
                End If

            End If

        Next

        TOP_Counter1 = 0

        ''''''''''''''''''''''''''''''''''' CMP Cht CMP Cht CMP Cht CMP Cht  '''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''''''''''''''''''' CMP Cht CMP Cht CMP Cht CMP Cht  '''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''''''''''''''''''' CMP Cht CMP Cht CMP Cht CMP Cht  '''''''''''''''''''''''''''''''''''''

        If Text1Len = 4 Then

            ' TOP_CmpCh5Code is called fifteen times, with the counter at 1 through 15, and the
            ' loop ends once the counter reaches 16. Each pass adds every TOP_ChCodeX5_1 entry
            ' whose TOP_ChCodeX5_2 code starts with FASTch4code.
            TOP_Ch5CodecmpCount = 1

            Do

                TOP_CmpCh5Code()

                TOP_Ch5CodecmpCount = TOP_Ch5CodecmpCount + 1

                TOP_ARRAYnum = UBound(TOP_ChCodeX5_1)

                For TOP_Counter1 = 0 To TOP_ARRAYnum

                    If FASTch4code = Mid(TOP_ChCodeX5_2(TOP_Counter1), 1, 4) Then
                        Form1.List1.Items.Add(TOP_ChCodeX5_1(TOP_Counter1))

                    End If

                Next

                TOP_Counter1 = 0

            Loop Until TOP_Ch5CodecmpCount = 16

        End If

        ''''''''''''''''''''''''''''''''''' CMP二四 CMP二四 CMP二四 CMP二四  '''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''''''''''''''''''' CMP二四 CMP二四 CMP二四 CMP二四  '''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''''''''''''''''''' CMP二四 CMP二四 CMP二四 CMP二四  '''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''''''''''''''''''' CMP二四 CMP二四 CMP二四 CMP二四  '''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''''''''''''''''''' CMP二四 CMP二四 CMP二四 CMP二四  '''''''''''''''''''''''''''''''''''''

        DataBase_Count1 = Form1.選擇詞句記錄檔DataSet._三_四字詞.Count

        ' This loop does not reset TOP_Counter1 itself and relies on the earlier resets to start
        ' it at 0. List5 must hold one code per row of the three/four-character table.
        If DataBase_Count1 > 0 Then

            Do

                If Form1.List5.Items(TOP_Counter1) = Form1.Label11.Text Then

                    Text_Bak_String = Form1.Text1.Text
                    ' As in the two-character case, the binding source moves to the matched row
                    ' before Text6 is appended, and the exit makes the saved phrase take priority
                    ' over the candidates.
                    Form1.三_四字詞BindingSource.Position = TOP_Counter1
                    Form1.Text1.Text = Form1.Text1.Text & Form1.Text6.Text
                    DataBase_Record = 1
                    DataBase_Record_Code = Form1.List5.Items(TOP_Counter1)
                    DataBase_Record_Count = TOP_Counter1
                    Form1.Label5.Text = " "

                    Form1.Text3.Text = ""
                    Form1.Text1.Focus()
                    Exit Sub

                End If

                TOP_Counter1 = TOP_Counter1 + 1

            Loop Until DataBase_Count1 = TOP_Counter1

        End If

        DataBase_Record = 0

        TOP_Counter1 = 0
        TOP_Counter2 = 0
        TOP_ListCount1 = 0

        If Form1.List1.Items.Count = 1 Then

            Text_Bak_String = Form1.Text1.Text

            Form1.Text1.Text = Form1.Text1.Text & GetItemString(Form1.List1, 0)

            Form1.Label5.Text = " "
            ' Placing the caret at the end of Text1 lets typing continue after the appended word.
            Form1.Text1.SelectionStart = Len(Form1.Text1.Text)

            Form1.Text3.Text = ""

            Form1.Text1.Focus()

            Exit Sub

        End If

        If Form1.List1.Items.Count = 0 Then

            Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
            Form1.Text3.Text = ""

            Form1.Text1.Focus()

            Exit Sub


        End If

        If Form1.List1.Items.Count > 1 Then

            Form1.KeyPreview = False

            Form1.Label20.BackColor = System.Drawing.Color.Pink

            Form1.Text3.Focus()

        Else
            Exit Sub

        End If

    End Sub

    ''' <summary>
    ''' Fills List1 with saved phrases from List3 and List4 whose code starts with the same
    ''' character as Label11. The code for each phrase is read at the same index from List2 or
    ''' List5. Text1 and focus are left untouched.
    ''' </summary>
    Public Sub TOP_FindCh_One_Record_v54()

        Form1.List1.Items.Clear()
        TOP_Counter1 = 0
        TOP_ListCount1 = 0


        ''''''''''''''''''''''''''' 2 CHAR

        If Form1.List3.Items.Count > 0 Then

            For TOP_Counter1 = 0 To Form1.List3.Items.Count - 1

                FindCh_One_Record_v54 = Mid(Form1.Label11.Text, 1, 1)
                ' List2 is read by List3's index, so List2 must hold at least as many items as
                ' List3; the same holds for List5 and List4 below.
                FindCh_One_Record_v54_2 = Mid(Form1.List2.Items(TOP_Counter1), 1, 1)

                If FindCh_One_Record_v54 = FindCh_One_Record_v54_2 Then
                    Form1.List1.Items.Add(Form1.List3.Items(TOP_Counter1))
                End If

            Next

        End If

        TOP_Counter1 = 0

        ''''''''''''''''''''''''''' 3 CHAR

        If Form1.List4.Items.Count > 0 Then

            For TOP_Counter1 = 0 To Form1.List4.Items.Count - 1

                FindCh_One_Record_v54 = Mid(Form1.Label11.Text, 1, 1)
                FindCh_One_Record_v54_2 = Mid(Form1.List5.Items(TOP_Counter1), 1, 1)

                If FindCh_One_Record_v54 = FindCh_One_Record_v54_2 Then
                    Form1.List1.Items.Add(Form1.List4.Items(TOP_Counter1))
                End If

            Next

        End If

        TOP_Counter1 = 0

    End Sub

    ''' <summary>
    ''' Works like TOP_FindCh_One_Record_v54 but also matches on Label11's second character.
    ''' </summary>
    Public Sub TOP_FindCh_Two_Record_v54()

        Form1.List1.Items.Clear()
        TOP_Counter1 = 0
        TOP_ListCount1 = 0


        ''''''''''''''''''''''''''' 2 CHAR

        If Form1.List3.Items.Count > 0 Then

            For TOP_Counter1 = 0 To Form1.List3.Items.Count - 1

                FindCh_One_Record_v54 = Mid(Form1.Label11.Text, 1, 1)
                FindCh_Two_Record_v54 = Mid(Form1.Label11.Text, 2, 1)

                FindCh_One_Record_v54_2 = Mid(Form1.List2.Items(TOP_Counter1), 1, 1)

                FindCh_Two_Record_v54_2_No2 = Mid(Form1.List2.Items(TOP_Counter1), 2, 1)

                If Len(Form1.List2.Items(TOP_Counter1)) > 2 Then
                    FindCh_Two_Record_v54_2_No3 = Mid(Form1.List2.Items(TOP_Counter1), 3, 1)
                End If

                If Len(Form1.List2.Items(TOP_Counter1)) > 3 Then
                    FindCh_Two_Record_v54_2_No4 = Mid(Form1.List2.Items(TOP_Counter1), 4, 1)
                End If

                ' The first characters must be equal, and Label11's second character may appear at
                ' position 2, 3 or 4 of the code. For example, "ab" matches "axb" through its
                ' third character.
                If FindCh_One_Record_v54 = FindCh_One_Record_v54_2 _
                    AndAlso (FindCh_Two_Record_v54 = FindCh_Two_Record_v54_2_No2 Or _
                         FindCh_Two_Record_v54 = FindCh_Two_Record_v54_2_No3 Or _
                         FindCh_Two_Record_v54 = FindCh_Two_Record_v54_2_No4) Then

                    Form1.List1.Items.Add(Form1.List3.Items(TOP_Counter1))

                End If
                ' Clearing these after each entry stops a short code from being compared with
                ' characters left over from a longer code read earlier.
                FindCh_Two_Record_v54_2_No2 = ""
                FindCh_Two_Record_v54_2_No3 = ""
                FindCh_Two_Record_v54_2_No4 = ""


            Next

        End If

        TOP_Counter1 = 0

        ''''''''''''''''''''''''''' 3 CHAR

        If Form1.List4.Items.Count > 0 Then

            For TOP_Counter1 = 0 To Form1.List4.Items.Count - 1

                FindCh_One_Record_v54 = Mid(Form1.Label11.Text, 1, 1)
                FindCh_Two_Record_v54 = Mid(Form1.Label11.Text, 2, 1)

                FindCh_One_Record_v54_2 = Mid(Form1.List5.Items(TOP_Counter1), 1, 1)
                FindCh_Two_Record_v54_2_No2 = Mid(Form1.List5.Items(TOP_Counter1), 2, 1)

                ' This table is stricter: both leading characters must match in place, so "ab"
                ' matches "abz" but not "axb".
                If FindCh_One_Record_v54 = FindCh_One_Record_v54_2 _
                    AndAlso FindCh_Two_Record_v54 = FindCh_Two_Record_v54_2_No2 Then

                    Form1.List1.Items.Add(Form1.List4.Items(TOP_Counter1))

                End If
            Next

        End If

        TOP_Counter1 = 0

    End Sub

End Module

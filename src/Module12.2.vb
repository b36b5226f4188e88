' Acts on one key code, read from the shared TOP_KeyCode, against Form1's candidate list List1 and
' its text box Text1. Numpad digits copy a visible candidate into Text1 and, while START_Code or
' START_Code4 is set, insert or update it with the Label11 code in the 二字詞 or 三_四字詞 table. Paging
' and arithmetic keys scroll List1, and top-row digits and F-keys toggle mode flags, reload
' tables, shorten the Label11 code or restore Text_Bak_String. Every handled case ends in Exit
' Sub, so block order sets precedence, and any key left unhandled reaches the NumLock check at the
' end.
Partial Module Module12
    ''' <summary>
    ''' Takes no arguments, so the caller must store the key in TOP_KeyCode before calling. Each key
    ''' has its own If block and is tested in turn. A block whose inner guard fails does not exit,
    ''' so the key falls through the later tests, which cannot match, and reaches the NumLock check
    ''' at the bottom. Most handled branches end the same way: the caret goes to the end of Text1
    ''' and Text1 gets focus back.
    ''' </summary>
    Sub Text3_KeyDown_1()
        ' Escape abandons whatever is in Text3 without touching Text1 or the Label11 code, and
        ' hands input back to Text1.
        If TOP_KeyCode = Keys.Escape Then
            Form1.Text3.Text = ""
            ' FAST2010_3_and_CODE is set back to 0 on every path that leaves Text3, so the next
            ' use starts from a known state.
            FAST2010_3_and_CODE = 0
            Form1.Text1.Focus()
            Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
            ' Label12's BackColor is the neutral colour every branch copies to clear a highlight.
            ' Label20 is set to Yellow when START_Code is switched on by the D1 block, and this
            ' line clears it.
            Form1.Label20.BackColor = Form1.Label12.BackColor
            ' With KeyPreview set back to True, Form1 receives key events before its controls
            ' again, so the form-level key handling is active once focus returns to Text1.
            Form1.KeyPreview = True
            Exit Sub
        End If
        '-----------------------------------------------------------
        If TOP_KeyCode = Keys.NumPad1 Then
            ' NumPad1 picks the first visible candidate, the item at List1.TopIndex. The Count > 0
            ' guard keeps an empty list from being indexed. If it fails, nothing changes and the
            ' key only reaches the NumLock check.
            If Form1.List1.Items.Count > 0 Then
                ' Text1 is saved before it changes. F2 later writes this copy back, giving one
                ' level of undo for the pick.
                Text_Bak_String = Form1.Text1.Text
                ' Whatever the flag was, it ends at 0 here, the same value the Escape, F1 and F2
                ' branches leave behind.
                If FAST2010_3_and_CODE = 1 Then
                    FAST2010_3_and_CODE = 0
                End If
                If FAST2010_3_and_CODE = 0 Then
                End If
                ' The length is taken before Text1 is edited. The replace-last-character path
                ' below depends on this old value.
                Text1Len = Len(Form1.Text1.Text)
                ' Appending happens when Text1 is empty or when either recording mode is on. Only
                ' when Text1 already has text and neither mode is on does the Output_All_Word_cmp
                ' choice below apply.
                If Text1Len = 0 Or START_Code = 1 Or START_Code4 = 1 Then
                    ' In recording mode the chosen candidate is always appended, never
                    ' substituted, because the chosen word is also what gets stored in the table.
                    Form1.Text1.Text = Form1.Text1.Text & Form1.List1.Items(Form1.List1.TopIndex)
                    If START_Code = 1 Then
                        ' DataBase_Record = 0 adds a new row, and DataBase_Record = 1 overwrites
                        ' an existing one. These are two independent Ifs, so any other value
                        ' records nothing while Text1 still gets the word.
                        If DataBase_Record = 0 Then
                            ' The new row's first field is the row count of the loaded 二字詞 table
                            ' plus one; with 40 rows loaded, the new row gets 41. The chosen word
                            ' and the current Label11 code fill the other two fields, so Label11
                            ' must still hold the code at this point, before it is cleared further
                            ' down.
                            Form1.二字詞TableAdapter.Insert(Form1.選擇詞句記錄檔DataSet.二字詞.Count + 1, Form1.List1.Items(Form1.List1.TopIndex), Form1.Label11.Text)
                            ' The table is refilled right after the insert so the DataSet holds
                            ' the new row. The next insert's Count + 1 then moves past it, and
                            ' SetList2 works from current data.
                            Form1.二字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet.二字詞)
                            ' SetList2 rebuilds its list from the refreshed 二字詞 table, so the new
                            ' word can show up at once.
                            Form1.SetList2()
                        End If
                        If DataBase_Record = 1 Then
                            ' DataBase_Record_Count is used directly as the BindingSource
                            ' position, so it must be a zero-based row index within the 二字詞 table.
                            Form1.二字詞BindingSource.Position = DataBase_Record_Count
                            ' The overwrite happens only if Text5, the control showing the row's
                            ' code at that position, equals DataBase_Record_Code. If the position
                            ' landed on a different row, nothing is written.
                            If Form1.Text5.Text = DataBase_Record_Code Then
                                ' The new word goes into Text4, the control bound to the row's
                                ' word field, rather than straight into the DataRow.
                                Form1.Text4.Text = Form1.List1.Items(Form1.List1.TopIndex)
                                ' Moving the BindingSource off the edited row commits the bound
                                ' Text4 value into the DataSet row. Without this step, Update on
                                ' the next line could send the row before the edit is in it.
                                Form1.二字詞BindingSource.MoveNext()
                                ' Update writes the changed DataSet rows back to the database, and
                                ' Fill then reloads the table so SetList2 sees what was stored.
                                Form1.二字詞TableAdapter.Update(Form1.選擇詞句記錄檔DataSet.二字詞)
                                Form1.二字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet.二字詞)
                                Form1.SetList2()
                            End If
                        End If
                    End If
                    ' This is the same insert-or-overwrite logic for the 三_四字詞 table when
                    ' START_Code4 is on. Here Text7 holds the code to check and Text6 takes the
                    ' word. START_Code and START_Code4 are made mutually exclusive by the D1 and
                    ' D3 branches, so normally only one of these blocks records.
                    If START_Code4 = 1 Then
                        If DataBase_Record = 0 Then
                            ' The new row id is the row count of 三_四字詞 plus one. This table is
                            ' reached through the _三_四字詞 property of the DataSet.
                            Form1.三_四字詞TableAdapter.Insert(Form1.選擇詞句記錄檔DataSet._三_四字詞.Count + 1, Form1.List1.Items(Form1.List1.TopIndex), Form1.Label11.Text)
                            Form1.三_四字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet._三_四字詞)
                            Form1.SetList5_4ch()
                        End If
                        If DataBase_Record = 1 Then
                            ' DataBase_Record_Count is shared with the 二字詞 path, so it positions
                            ' whichever table's BindingSource is active.
                            Form1.三_四字詞BindingSource.Position = DataBase_Record_Count
                            If Form1.Text7.Text = DataBase_Record_Code Then
                                Form1.Text6.Text = Form1.List1.Items(Form1.List1.TopIndex)
                                ' MoveNext commits the Text6 edit before Update, as in the 二字詞
                                ' case above.
                                Form1.三_四字詞BindingSource.MoveNext()
                                Form1.三_四字詞TableAdapter.Update(Form1.選擇詞句記錄檔DataSet._三_四字詞)
                                Form1.三_四字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet._三_四字詞)
                                Form1.SetList5_4ch()
                            End If
                        End If
                    End If
                    ' Label5 is blanked with a single space rather than an empty string on every
                    ' pick path.
                    Form1.Label5.Text = " "
                Else
                    ' With Output_All_Word_cmp = 0, the last character of Text1 is replaced by the
                    ' candidate. For example, Text1 "ab" (Text1Len 2) becomes "a" & item. Text1Len
                    ' is at least 1 here, because the empty case took the append branch above.
                    If Output_All_Word_cmp = 0 Then
                        Form1.Text1.Text = Mid(Form1.Text1.Text, 1, Text1Len - 1) & Form1.List1.Items(Form1.List1.TopIndex)
                        Form1.Label5.Text = " "
                    End If
                    ' With Output_All_Word_cmp = 1, the candidate is appended after the existing
                    ' text instead.
                    If Output_All_Word_cmp = 1 Then
                        Form1.Text1.Text = Form1.Text1.Text & Form1.List1.Items(Form1.List1.TopIndex)
                        Form1.Label5.Text = " "
                    End If
                    ' The flag is set to 1 after the first non-recording pick. Later picks
                    ' therefore append rather than replace, until some other code sets it back to
                    ' 0. The D1 and D3 branches also force it to 1.
                    Output_All_Word_cmp = 1
                End If
                ' A one- or two-character code in Label11 is treated as finished and cleared,
                ' together with the FASTch3/4/5 code strings and their cmp counters, so the next
                ' code starts empty. Codes of three or more characters stay for further picks.
                If Len(Form1.Label11.Text) = 1 Or Len(Form1.Label11.Text) = 2 Then
                    Form1.Label11.Text = ""
                    FASTch3code = ""
                    FASTch4code = ""
                    FASTch5code = ""
                    FASTch3codecmp = 0
                    FASTch4codecmp = 0
                    FASTch5codecmp = 0
                End If
                ' The caret moves to the end of Text1, so typing continues after the inserted word
                ' rather than at the old caret position.
                Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                Form1.Text3.Text = ""
                Form1.Text1.Focus()
                Form1.Label20.BackColor = Form1.Label12.BackColor
                ' The pick path ends like Escape does: Text3 is emptied, focus goes back to Text1,
                ' Label20 is reset and KeyPreview is restored.
                Form1.KeyPreview = True
                Exit Sub
            End If
        End If
        '-----------------------------------------------------------
        If TOP_KeyCode = Keys.NumPad2 Then
            ' NumPad2 takes the second visible candidate (TopIndex + 1), guarded by Count > 1.
            ' With TopIndex 8 it takes item 9. The rest of the block mirrors NumPad1.
            If Form1.List1.Items.Count > 1 Then
                Text_Bak_String = Form1.Text1.Text
                If FAST2010_3_and_CODE = 1 Then
                    FAST2010_3_and_CODE = 0
                End If
                If FAST2010_3_and_CODE = 0 Then
                End If
                Text1Len = Len(Form1.Text1.Text)
                If Text1Len = 0 Or START_Code = 1 Or START_Code4 = 1 Then
                    ' Both the text and the recorded word use the same TopIndex + 1 item, so Text1
                    ' and the table always get the same candidate.
                    Form1.Text1.Text = Form1.Text1.Text & Form1.List1.Items(Form1.List1.TopIndex + 1)
                    If START_Code = 1 Then
                        If DataBase_Record = 0 Then
                            Form1.二字詞TableAdapter.Insert(Form1.選擇詞句記錄檔DataSet.二字詞.Count + 1, Form1.List1.Items(Form1.List1.TopIndex + 1), Form1.Label11.Text)
                            Form1.二字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet.二字詞)
                            Form1.SetList2()
                        End If
                        If DataBase_Record = 1 Then
                            Form1.二字詞BindingSource.Position = DataBase_Record_Count
                            If Form1.Text5.Text = DataBase_Record_Code Then
                                Form1.Text4.Text = Form1.List1.Items(Form1.List1.TopIndex + 1)
                                Form1.二字詞BindingSource.MoveNext()
                                Form1.二字詞TableAdapter.Update(Form1.選擇詞句記錄檔DataSet.二字詞)
                                Form1.二字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet.二字詞)
                                Form1.SetList2()
                            End If
                        End If
                    End If
                    If START_Code4 = 1 Then
                        If DataBase_Record = 0 Then
                            Form1.三_四字詞TableAdapter.Insert(Form1.選擇詞句記錄檔DataSet._三_四字詞.Count + 1, Form1.List1.Items(Form1.List1.TopIndex + 1), Form1.Label11.Text)
                            Form1.三_四字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet._三_四字詞)
                            Form1.SetList5_4ch()
                        End If
                        If DataBase_Record = 1 Then
                            Form1.三_四字詞BindingSource.Position = DataBase_Record_Count
                            If Form1.Text7.Text = DataBase_Record_Code Then
                                Form1.Text6.Text = Form1.List1.Items(Form1.List1.TopIndex + 1)
                                Form1.三_四字詞BindingSource.MoveNext()
                                Form1.三_四字詞TableAdapter.Update(Form1.選擇詞句記錄檔DataSet._三_四字詞)
                                Form1.三_四字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet._三_四字詞)
                                Form1.SetList5_4ch()
                            End If
                        End If
                    End If
                    Form1.Label5.Text = " "
                Else
                    If Output_All_Word_cmp = 0 Then
                        ' Replace mode: for Text1 "xyz" (Text1Len 3), Mid keeps "xy" and the
                        ' second visible candidate follows it.
                        Form1.Text1.Text = Mid(Form1.Text1.Text, 1, Text1Len - 1) & Form1.List1.Items(Form1.List1.TopIndex + 1)
                        Form1.Label5.Text = " "
                    End If
                    If Output_All_Word_cmp = 1 Then
                        Form1.Text1.Text = Form1.Text1.Text & Form1.List1.Items(Form1.List1.TopIndex + 1)
                        Form1.Label5.Text = " "
                    End If
                    Output_All_Word_cmp = 1
                End If
                ' As in NumPad1, a one- or two-character code is cleared after the pick, and
                ' longer ones are kept.
                If Len(Form1.Label11.Text) = 1 Or Len(Form1.Label11.Text) = 2 Then
                    Form1.Label11.Text = ""
                    FASTch3code = ""
                    FASTch4code = ""
                    FASTch5code = ""
                    FASTch3codecmp = 0
                    FASTch4codecmp = 0
                    FASTch5codecmp = 0
                End If
                Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                Form1.Text3.Text = ""
                Form1.Text1.Focus()
                Form1.Label20.BackColor = Form1.Label12.BackColor
                Form1.KeyPreview = True
                Exit Sub
            End If
        End If
        '-----------------------------------------------------------
        If TOP_KeyCode = Keys.NumPad3 Then
            ' NumPad3 takes TopIndex + 2, and needs Count > 2. The guard counts list items only,
            ' so it does not look at how far the list is scrolled.
            If Form1.List1.Items.Count > 2 Then
                Text_Bak_String = Form1.Text1.Text
                If FAST2010_3_and_CODE = 1 Then
                    FAST2010_3_and_CODE = 0
                End If
                If FAST2010_3_and_CODE = 0 Then
                End If
                Text1Len = Len(Form1.Text1.Text)
                If Text1Len = 0 Or START_Code = 1 Or START_Code4 = 1 Then
                    Form1.Text1.Text = Form1.Text1.Text & Form1.List1.Items(Form1.List1.TopIndex + 2)
                    If START_Code = 1 Then
                        If DataBase_Record = 0 Then
                            ' The insert uses the same TopIndex + 2 item appended to Text1 above,
                            ' with id equal to the 二字詞 row count plus one.
                            Form1.二字詞TableAdapter.Insert(Form1.選擇詞句記錄檔DataSet.二字詞.Count + 1, Form1.List1.Items(Form1.List1.TopIndex + 2), Form1.Label11.Text)
                            Form1.二字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet.二字詞)
                            Form1.SetList2()
                        End If
                        If DataBase_Record = 1 Then
                            Form1.二字詞BindingSource.Position = DataBase_Record_Count
                            If Form1.Text5.Text = DataBase_Record_Code Then
                                Form1.Text4.Text = Form1.List1.Items(Form1.List1.TopIndex + 2)
                                Form1.二字詞BindingSource.MoveNext()
                                Form1.二字詞TableAdapter.Update(Form1.選擇詞句記錄檔DataSet.二字詞)
                                Form1.二字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet.二字詞)
                                Form1.SetList2()
                            End If
                        End If
                    End If
                    If START_Code4 = 1 Then
                        If DataBase_Record = 0 Then
                            Form1.三_四字詞TableAdapter.Insert(Form1.選擇詞句記錄檔DataSet._三_四字詞.Count + 1, Form1.List1.Items(Form1.List1.TopIndex + 2), Form1.Label11.Text)
                            Form1.三_四字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet._三_四字詞)
                            Form1.SetList5_4ch()
                        End If
                        If DataBase_Record = 1 Then
                            Form1.三_四字詞BindingSource.Position = DataBase_Record_Count
                            If Form1.Text7.Text = DataBase_Record_Code Then
                                Form1.Text6.Text = Form1.List1.Items(Form1.List1.TopIndex + 2)
                                Form1.三_四字詞BindingSource.MoveNext()
                                Form1.三_四字詞TableAdapter.Update(Form1.選擇詞句記錄檔DataSet._三_四字詞)
                                Form1.三_四字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet._三_四字詞)
                                Form1.SetList5_4ch()
                            End If
                        End If
                    End If
                    Form1.Label5.Text = " "
                Else
                    If Output_All_Word_cmp = 0 Then
                        ' Replace mode again drops Text1's last character before the third visible
                        ' candidate is added.
                        Form1.Text1.Text = Mid(Form1.Text1.Text, 1, Text1Len - 1) & Form1.List1.Items(Form1.List1.TopIndex + 2)
                        Form1.Label5.Text = " "
                    End If
                    If Output_All_Word_cmp = 1 Then
                        Form1.Text1.Text = Form1.Text1.Text & Form1.List1.Items(Form1.List1.TopIndex + 2)
                        Form1.Label5.Text = " "
                    End If
                    Output_All_Word_cmp = 1
                End If
                If Len(Form1.Label11.Text) = 1 Or Len(Form1.Label11.Text) = 2 Then
                    Form1.Label11.Text = ""
                    FASTch3code = ""
                    FASTch4code = ""
                    FASTch5code = ""
                    FASTch3codecmp = 0
                    FASTch4codecmp = 0
                    FASTch5codecmp = 0
                End If
                Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                Form1.Text3.Text = ""
                Form1.Text1.Focus()
                Form1.Label20.BackColor = Form1.Label12.BackColor
                Form1.KeyPreview = True
                Exit Sub
            End If
        End If
        '-----------------------------------------------------------
        If TOP_KeyCode = Keys.NumPad4 Then
            ' NumPad4 takes TopIndex + 3, and needs Count > 3.
            If Form1.List1.Items.Count > 3 Then
                Text_Bak_String = Form1.Text1.Text
                If FAST2010_3_and_CODE = 1 Then
                    FAST2010_3_and_CODE = 0
                End If
                If FAST2010_3_and_CODE = 0 Then
                End If
                Text1Len = Len(Form1.Text1.Text)
                If Text1Len = 0 Or START_Code = 1 Or START_Code4 = 1 Then
                    Form1.Text1.Text = Form1.Text1.Text & Form1.List1.Items(Form1.List1.TopIndex + 3)
                    If START_Code = 1 Then
                        If DataBase_Record = 0 Then
                            Form1.二字詞TableAdapter.Insert(Form1.選擇詞句記錄檔DataSet.二字詞.Count + 1, Form1.List1.Items(Form1.List1.TopIndex + 3), Form1.Label11.Text)
                            Form1.二字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet.二字詞)
                            Form1.SetList2()
                        End If
                        If DataBase_Record = 1 Then
                            Form1.二字詞BindingSource.Position = DataBase_Record_Count
                            If Form1.Text5.Text = DataBase_Record_Code Then
                                Form1.Text4.Text = Form1.List1.Items(Form1.List1.TopIndex + 3)
                                Form1.二字詞BindingSource.MoveNext()
                                Form1.二字詞TableAdapter.Update(Form1.選擇詞句記錄檔DataSet.二字詞)
                                Form1.二字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet.二字詞)
                                Form1.SetList2()
                            End If
                        End If
                    End If
                    If START_Code4 = 1 Then
                        If DataBase_Record = 0 Then
                            ' For 三_四字詞 the id is that table's own row count plus one. The 二字詞
                            ' count does not affect it.
                            Form1.三_四字詞TableAdapter.Insert(Form1.選擇詞句記錄檔DataSet._三_四字詞.Count + 1, Form1.List1.Items(Form1.List1.TopIndex + 3), Form1.Label11.Text)
                            Form1.三_四字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet._三_四字詞)
                            Form1.SetList5_4ch()
                        End If
                        If DataBase_Record = 1 Then
                            Form1.三_四字詞BindingSource.Position = DataBase_Record_Count
                            If Form1.Text7.Text = DataBase_Record_Code Then
                                Form1.Text6.Text = Form1.List1.Items(Form1.List1.TopIndex + 3)
                                Form1.三_四字詞BindingSource.MoveNext()
                                Form1.三_四字詞TableAdapter.Update(Form1.選擇詞句記錄檔DataSet._三_四字詞)
                                Form1.三_四字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet._三_四字詞)
                                Form1.SetList5_4ch()
                            End If
                        End If
                    End If
                    Form1.Label5.Text = " "
                Else
                    If Output_All_Word_cmp = 0 Then
                        ' With Text1 "abcd" (Text1Len 4) in replace mode, Text1 becomes "abc" plus
                        ' the fourth visible candidate.
                        Form1.Text1.Text = Mid(Form1.Text1.Text, 1, Text1Len - 1) & Form1.List1.Items(Form1.List1.TopIndex + 3)
                        Form1.Label5.Text = " "
                    End If
                    If Output_All_Word_cmp = 1 Then
                        Form1.Text1.Text = Form1.Text1.Text & Form1.List1.Items(Form1.List1.TopIndex + 3)
                        Form1.Label5.Text = " "
                    End If
                    Output_All_Word_cmp = 1
                End If
                If Len(Form1.Label11.Text) = 1 Or Len(Form1.Label11.Text) = 2 Then
                    Form1.Label11.Text = ""
                    FASTch3code = ""
                    FASTch4code = ""
                    FASTch5code = ""
                    FASTch3codecmp = 0
                    FASTch4codecmp = 0
                    FASTch5codecmp = 0
                End If
                Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                Form1.Text3.Text = ""
                Form1.Text1.Focus()
                Form1.Label20.BackColor = Form1.Label12.BackColor
                Form1.KeyPreview = True
                Exit Sub
            End If
        End If
        '-----------------------------------------------------------
        If TOP_KeyCode = Keys.NumPad5 Then
            ' NumPad5 takes TopIndex + 4, and needs Count > 4.
            If Form1.List1.Items.Count > 4 Then
                Text_Bak_String = Form1.Text1.Text
                If FAST2010_3_and_CODE = 1 Then
                    FAST2010_3_and_CODE = 0
                End If
                If FAST2010_3_and_CODE = 0 Then
                End If
                Text1Len = Len(Form1.Text1.Text)
                If Text1Len = 0 Or START_Code = 1 Or START_Code4 = 1 Then
                    Form1.Text1.Text = Form1.Text1.Text & Form1.List1.Items(Form1.List1.TopIndex + 4)
                    If START_Code = 1 Then
                        If DataBase_Record = 0 Then
                            Form1.二字詞TableAdapter.Insert(Form1.選擇詞句記錄檔DataSet.二字詞.Count + 1, Form1.List1.Items(Form1.List1.TopIndex + 4), Form1.Label11.Text)
                            Form1.二字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet.二字詞)
                            Form1.SetList2()
                        End If
                        If DataBase_Record = 1 Then
                            Form1.二字詞BindingSource.Position = DataBase_Record_Count
                            If Form1.Text5.Text = DataBase_Record_Code Then
                                Form1.Text4.Text = Form1.List1.Items(Form1.List1.TopIndex + 4)
                                Form1.二字詞BindingSource.MoveNext()
                                ' Update follows MoveNext here too, so the Text4 edit is already
                                ' in the DataSet row.
                                Form1.二字詞TableAdapter.Update(Form1.選擇詞句記錄檔DataSet.二字詞)
                                Form1.二字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet.二字詞)
                                Form1.SetList2()
                            End If
                        End If
                    End If
                    If START_Code4 = 1 Then
                        If DataBase_Record = 0 Then
                            Form1.三_四字詞TableAdapter.Insert(Form1.選擇詞句記錄檔DataSet._三_四字詞.Count + 1, Form1.List1.Items(Form1.List1.TopIndex + 4), Form1.Label11.Text)
                            Form1.三_四字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet._三_四字詞)
                            Form1.SetList5_4ch()
                        End If
                        If DataBase_Record = 1 Then
                            Form1.三_四字詞BindingSource.Position = DataBase_Record_Count
                            If Form1.Text7.Text = DataBase_Record_Code Then
                                Form1.Text6.Text = Form1.List1.Items(Form1.List1.TopIndex + 4)
                                Form1.三_四字詞BindingSource.MoveNext()
                                Form1.三_四字詞TableAdapter.Update(Form1.選擇詞句記錄檔DataSet._三_四字詞)
                                Form1.三_四字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet._三_四字詞)
                                Form1.SetList5_4ch()
                            End If
                        End If
                    End If
                    Form1.Label5.Text = " "
                Else
                    If Output_All_Word_cmp = 0 Then
                        ' Replace mode: Mid(Text1, 1, Text1Len - 1) is everything but the last
                        ' character.
                        Form1.Text1.Text = Mid(Form1.Text1.Text, 1, Text1Len - 1) & Form1.List1.Items(Form1.List1.TopIndex + 4)
                        Form1.Label5.Text = " "
                    End If
                    If Output_All_Word_cmp = 1 Then
                        Form1.Text1.Text = Form1.Text1.Text & Form1.List1.Items(Form1.List1.TopIndex + 4)
                        Form1.Label5.Text = " "
                    End If
                    Output_All_Word_cmp = 1
                End If
                If Len(Form1.Label11.Text) = 1 Or Len(Form1.Label11.Text) = 2 Then
                    Form1.Label11.Text = ""
                    FASTch3code = ""
                    FASTch4code = ""
                    FASTch5code = ""
                    FASTch3codecmp = 0
                    FASTch4codecmp = 0
                    FASTch5codecmp = 0
                End If
                Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                Form1.Text3.Text = ""
                Form1.Text1.Focus()
                Form1.Label20.BackColor = Form1.Label12.BackColor
                Form1.KeyPreview = True
                Exit Sub
            End If
        End If
        '-----------------------------------------------------------
        If TOP_KeyCode = Keys.NumPad6 Then
            ' NumPad6 takes TopIndex + 5, and needs Count > 5.
            If Form1.List1.Items.Count > 5 Then
                Text_Bak_String = Form1.Text1.Text
                If FAST2010_3_and_CODE = 1 Then
                    FAST2010_3_and_CODE = 0
                End If
                If FAST2010_3_and_CODE = 0 Then
                End If
                Text1Len = Len(Form1.Text1.Text)
                If Text1Len = 0 Or START_Code = 1 Or START_Code4 = 1 Then
                    Form1.Text1.Text = Form1.Text1.Text & Form1.List1.Items(Form1.List1.TopIndex + 5)
                    If START_Code = 1 Then
                        If DataBase_Record = 0 Then
                            Form1.二字詞TableAdapter.Insert(Form1.選擇詞句記錄檔DataSet.二字詞.Count + 1, Form1.List1.Items(Form1.List1.TopIndex + 5), Form1.Label11.Text)
                            Form1.二字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet.二字詞)
                            Form1.SetList2()
                        End If
                        If DataBase_Record = 1 Then
                            Form1.二字詞BindingSource.Position = DataBase_Record_Count
                            If Form1.Text5.Text = DataBase_Record_Code Then
                                Form1.Text4.Text = Form1.List1.Items(Form1.List1.TopIndex + 5)
                                Form1.二字詞BindingSource.MoveNext()
                                Form1.二字詞TableAdapter.Update(Form1.選擇詞句記錄檔DataSet.二字詞)
                                Form1.二字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet.二字詞)
                                ' SetList2 runs after Fill in both the insert and the overwrite
                                ' paths, so its list never lags the table.
                                Form1.SetList2()
                            End If
                        End If
                    End If
                    If START_Code4 = 1 Then
                        If DataBase_Record = 0 Then
                            Form1.三_四字詞TableAdapter.Insert(Form1.選擇詞句記錄檔DataSet._三_四字詞.Count + 1, Form1.List1.Items(Form1.List1.TopIndex + 5), Form1.Label11.Text)
                            Form1.三_四字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet._三_四字詞)
                            Form1.SetList5_4ch()
                        End If
                        If DataBase_Record = 1 Then
                            Form1.三_四字詞BindingSource.Position = DataBase_Record_Count
                            If Form1.Text7.Text = DataBase_Record_Code Then
                                Form1.Text6.Text = Form1.List1.Items(Form1.List1.TopIndex + 5)
                                Form1.三_四字詞BindingSource.MoveNext()
                                Form1.三_四字詞TableAdapter.Update(Form1.選擇詞句記錄檔DataSet._三_四字詞)
                                Form1.三_四字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet._三_四字詞)
                                Form1.SetList5_4ch()
                            End If
                        End If
                    End If
                    Form1.Label5.Text = " "
                Else
                    If Output_All_Word_cmp = 0 Then
                        ' Only this path uses Text1Len - 1. The append paths ignore Text1Len apart
                        ' from the empty test.
                        Form1.Text1.Text = Mid(Form1.Text1.Text, 1, Text1Len - 1) & Form1.List1.Items(Form1.List1.TopIndex + 5)
                        Form1.Label5.Text = " "
                    End If
                    If Output_All_Word_cmp = 1 Then
                        Form1.Text1.Text = Form1.Text1.Text & Form1.List1.Items(Form1.List1.TopIndex + 5)
                        Form1.Label5.Text = " "
                    End If
                    Output_All_Word_cmp = 1
                End If
                If Len(Form1.Label11.Text) = 1 Or Len(Form1.Label11.Text) = 2 Then
                    Form1.Label11.Text = ""
                    FASTch3code = ""
                    FASTch4code = ""
                    FASTch5code = ""
                    FASTch3codecmp = 0
                    FASTch4codecmp = 0
                    FASTch5codecmp = 0
                End If
                Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                Form1.Text3.Text = ""
                Form1.Text1.Focus()
                Form1.Label20.BackColor = Form1.Label12.BackColor
                Form1.KeyPreview = True
                Exit Sub
            End If
        End If
        '-----------------------------------------------------------
        If TOP_KeyCode = Keys.NumPad7 Then
            ' NumPad7 takes TopIndex + 6, and needs Count > 6.
            If Form1.List1.Items.Count > 6 Then
                Text_Bak_String = Form1.Text1.Text
                If FAST2010_3_and_CODE = 1 Then
                    FAST2010_3_and_CODE = 0
                End If
                If FAST2010_3_and_CODE = 0 Then
                End If
                Text1Len = Len(Form1.Text1.Text)
                If Text1Len = 0 Or START_Code = 1 Or START_Code4 = 1 Then
                    Form1.Text1.Text = Form1.Text1.Text & Form1.List1.Items(Form1.List1.TopIndex + 6)
                    If START_Code = 1 Then
                        If DataBase_Record = 0 Then
                            Form1.二字詞TableAdapter.Insert(Form1.選擇詞句記錄檔DataSet.二字詞.Count + 1, Form1.List1.Items(Form1.List1.TopIndex + 6), Form1.Label11.Text)
                            Form1.二字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet.二字詞)
                            Form1.SetList2()
                        End If
                        If DataBase_Record = 1 Then
                            Form1.二字詞BindingSource.Position = DataBase_Record_Count
                            If Form1.Text5.Text = DataBase_Record_Code Then
                                Form1.Text4.Text = Form1.List1.Items(Form1.List1.TopIndex + 6)
                                Form1.二字詞BindingSource.MoveNext()
                                Form1.二字詞TableAdapter.Update(Form1.選擇詞句記錄檔DataSet.二字詞)
                                Form1.二字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet.二字詞)
                                Form1.SetList2()
                            End If
                        End If
                    End If
                    If START_Code4 = 1 Then
                        If DataBase_Record = 0 Then
                            Form1.三_四字詞TableAdapter.Insert(Form1.選擇詞句記錄檔DataSet._三_四字詞.Count + 1, Form1.List1.Items(Form1.List1.TopIndex + 6), Form1.Label11.Text)
                            Form1.三_四字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet._三_四字詞)
                            ' SetList5_4ch is rebuilt after every 三_四字詞 change, as SetList2 is for
                            ' 二字詞.
                            Form1.SetList5_4ch()
                        End If
                        If DataBase_Record = 1 Then
                            Form1.三_四字詞BindingSource.Position = DataBase_Record_Count
                            If Form1.Text7.Text = DataBase_Record_Code Then
                                Form1.Text6.Text = Form1.List1.Items(Form1.List1.TopIndex + 6)
                                Form1.三_四字詞BindingSource.MoveNext()
                                Form1.三_四字詞TableAdapter.Update(Form1.選擇詞句記錄檔DataSet._三_四字詞)
                                Form1.三_四字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet._三_四字詞)
                                Form1.SetList5_4ch()
                            End If
                        End If
                    End If
                    Form1.Label5.Text = " "
                Else
                    If Output_All_Word_cmp = 0 Then
                        Form1.Text1.Text = Mid(Form1.Text1.Text, 1, Text1Len - 1) & Form1.List1.Items(Form1.List1.TopIndex + 6)
                        Form1.Label5.Text = " "
                    End If
                    If Output_All_Word_cmp = 1 Then
                        Form1.Text1.Text = Form1.Text1.Text & Form1.List1.Items(Form1.List1.TopIndex + 6)
                        Form1.Label5.Text = " "
                    End If
                    ' Output_All_Word_cmp ends at 1 whichever way this pick went, so the next pick
                    ' appends.
                    Output_All_Word_cmp = 1
                End If
                If Len(Form1.Label11.Text) = 1 Or Len(Form1.Label11.Text) = 2 Then
                    Form1.Label11.Text = ""
                    FASTch3code = ""
                    FASTch4code = ""
                    FASTch5code = ""
                    FASTch3codecmp = 0
                    FASTch4codecmp = 0
                    FASTch5codecmp = 0
                End If
                Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                Form1.Text3.Text = ""
                Form1.Text1.Focus()
                Form1.Label20.BackColor = Form1.Label12.BackColor
                Form1.KeyPreview = True
                Exit Sub
            End If
        End If
        '-----------------------------------------------------------
        If TOP_KeyCode = Keys.NumPad8 Then
            ' Unlike NumPad1 to 7, NumPad8 saves Text_Bak_String and resets the flag before
            ' checking the item count. A press with too few items still overwrites the F2 backup
            ' with the current, unchanged text.
            Text_Bak_String = Form1.Text1.Text
            If FAST2010_3_and_CODE = 1 Then
                FAST2010_3_and_CODE = 0
            End If
            If FAST2010_3_and_CODE = 0 Then
            End If
            ' NumPad8 takes TopIndex + 7, and needs Count > 7.
            If Form1.List1.Items.Count > 7 Then
                Text1Len = Len(Form1.Text1.Text)
                If Text1Len = 0 Or START_Code = 1 Or START_Code4 = 1 Then
                    Form1.Text1.Text = Form1.Text1.Text & Form1.List1.Items(Form1.List1.TopIndex + 7)
                    If START_Code = 1 Then
                        If DataBase_Record = 0 Then
                            Form1.二字詞TableAdapter.Insert(Form1.選擇詞句記錄檔DataSet.二字詞.Count + 1, Form1.List1.Items(Form1.List1.TopIndex + 7), Form1.Label11.Text)
                            Form1.二字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet.二字詞)
                            Form1.SetList2()
                        End If
                        If DataBase_Record = 1 Then
                            Form1.二字詞BindingSource.Position = DataBase_Record_Count
                            If Form1.Text5.Text = DataBase_Record_Code Then
                                Form1.Text4.Text = Form1.List1.Items(Form1.List1.TopIndex + 7)
                                Form1.二字詞BindingSource.MoveNext()
                                Form1.二字詞TableAdapter.Update(Form1.選擇詞句記錄檔DataSet.二字詞)
                                Form1.二字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet.二字詞)
                                Form1.SetList2()
                            End If
                        End If
                    End If
                    If START_Code4 = 1 Then
                        If DataBase_Record = 0 Then
                            Form1.三_四字詞TableAdapter.Insert(Form1.選擇詞句記錄檔DataSet._三_四字詞.Count + 1, Form1.List1.Items(Form1.List1.TopIndex + 7), Form1.Label11.Text)
                            Form1.三_四字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet._三_四字詞)
                            Form1.SetList5_4ch()
                        End If
                        If DataBase_Record = 1 Then
                            Form1.三_四字詞BindingSource.Position = DataBase_Record_Count
                            If Form1.Text7.Text = DataBase_Record_Code Then
                                Form1.Text6.Text = Form1.List1.Items(Form1.List1.TopIndex + 7)
                                Form1.三_四字詞BindingSource.MoveNext()
                                Form1.三_四字詞TableAdapter.Update(Form1.選擇詞句記錄檔DataSet._三_四字詞)
                                Form1.三_四字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet._三_四字詞)
                                Form1.SetList5_4ch()
                            End If
                        End If
                    End If
                    Form1.Label5.Text = " "
                Else
                    If Output_All_Word_cmp = 0 Then
                        ' Replace mode with the eighth visible candidate: Text1 "ab" becomes "a" &
                        ' item.
                        Form1.Text1.Text = Mid(Form1.Text1.Text, 1, Text1Len - 1) & Form1.List1.Items(Form1.List1.TopIndex + 7)
                        Form1.Label5.Text = " "
                    End If
                    If Output_All_Word_cmp = 1 Then
                        Form1.Text1.Text = Form1.Text1.Text & Form1.List1.Items(Form1.List1.TopIndex + 7)
                        Form1.Label5.Text = " "
                    End If
                    Output_All_Word_cmp = 1
                End If
                If Len(Form1.Label11.Text) = 1 Or Len(Form1.Label11.Text) = 2 Then
                    Form1.Label11.Text = ""
                    FASTch3code = ""
                    FASTch4code = ""
                    FASTch5code = ""
                    FASTch3codecmp = 0
                    FASTch4codecmp = 0
                    FASTch5codecmp = 0
                End If
                Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                Form1.Text3.Text = ""
                Form1.Text1.Focus()
                Form1.Label20.BackColor = Form1.Label12.BackColor
                Form1.KeyPreview = True
                Exit Sub
            End If
        End If
        '-----------------------------------------------------------
        If TOP_KeyCode = Keys.NumPad9 Then
            ' NumPad9 also updates the backup before its guard, like NumPad8.
            Text_Bak_String = Form1.Text1.Text
            If FAST2010_3_and_CODE = 1 Then
                FAST2010_3_and_CODE = 0
            End If
            If FAST2010_3_and_CODE = 0 Then
            End If
            ' NumPad9 takes TopIndex + 8, the last of the nine numpad slots, and needs Count > 8.
            If Form1.List1.Items.Count > 8 Then
                Text1Len = Len(Form1.Text1.Text)
                If Text1Len = 0 Or START_Code = 1 Or START_Code4 = 1 Then
                    Form1.Text1.Text = Form1.Text1.Text & Form1.List1.Items(Form1.List1.TopIndex + 8)
                    If START_Code = 1 Then
                        If DataBase_Record = 0 Then
                            Form1.二字詞TableAdapter.Insert(Form1.選擇詞句記錄檔DataSet.二字詞.Count + 1, Form1.List1.Items(Form1.List1.TopIndex + 8), Form1.Label11.Text)
                            Form1.二字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet.二字詞)
                            Form1.SetList2()
                        End If
                        If DataBase_Record = 1 Then
                            Form1.二字詞BindingSource.Position = DataBase_Record_Count
                            If Form1.Text5.Text = DataBase_Record_Code Then
                                Form1.Text4.Text = Form1.List1.Items(Form1.List1.TopIndex + 8)
                                Form1.二字詞BindingSource.MoveNext()
                                Form1.二字詞TableAdapter.Update(Form1.選擇詞句記錄檔DataSet.二字詞)
                                Form1.二字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet.二字詞)
                                Form1.SetList2()
                            End If
                        End If
                    End If
                    If START_Code4 = 1 Then
                        If DataBase_Record = 0 Then
                            Form1.三_四字詞TableAdapter.Insert(Form1.選擇詞句記錄檔DataSet._三_四字詞.Count + 1, Form1.List1.Items(Form1.List1.TopIndex + 8), Form1.Label11.Text)
                            Form1.三_四字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet._三_四字詞)
                            Form1.SetList5_4ch()
                        End If
                        If DataBase_Record = 1 Then
                            Form1.三_四字詞BindingSource.Position = DataBase_Record_Count
                            If Form1.Text7.Text = DataBase_Record_Code Then
                                Form1.Text6.Text = Form1.List1.Items(Form1.List1.TopIndex + 8)
                                Form1.三_四字詞BindingSource.MoveNext()
                                Form1.三_四字詞TableAdapter.Update(Form1.選擇詞句記錄檔DataSet._三_四字詞)
                                Form1.三_四字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet._三_四字詞)
                                Form1.SetList5_4ch()
                            End If
                        End If
                    End If
                    Form1.Label5.Text = " "
                Else
                    If Output_All_Word_cmp = 0 Then
                        ' The ninth slot replaces the last character, as the other slots do.
                        Form1.Text1.Text = Mid(Form1.Text1.Text, 1, Text1Len - 1) & Form1.List1.Items(Form1.List1.TopIndex + 8)
                        Form1.Label5.Text = " "
                    End If
                    If Output_All_Word_cmp = 1 Then
                        Form1.Text1.Text = Form1.Text1.Text & Form1.List1.Items(Form1.List1.TopIndex + 8)
                        Form1.Label5.Text = " "
                    End If
                    Output_All_Word_cmp = 1
                End If
                ' The code is cleared only when it is one or two characters long, as for the other
                ' slots.
                If Len(Form1.Label11.Text) = 1 Or Len(Form1.Label11.Text) = 2 Then
                    Form1.Label11.Text = ""
                    FASTch3code = ""
                    FASTch4code = ""
                    FASTch5code = ""
                    FASTch3codecmp = 0
                    FASTch4codecmp = 0
                    FASTch5codecmp = 0
                End If
                Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                Form1.Text3.Text = ""
                Form1.Text1.Focus()
                Form1.Label20.BackColor = Form1.Label12.BackColor
                Form1.KeyPreview = True
                Exit Sub
            End If
        End If
        '-----------------------------------------------------------
        If TOP_KeyCode = Keys.Enter Then
            ' Enter only hands focus back to Text1 when Text3 is empty. With text in Text3,
            ' nothing is done here and the key falls through to the NumLock check.
            If Form1.Text3.Text = "" Then
                Form1.Text1.Focus()
                Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                Form1.Label20.BackColor = Form1.Label12.BackColor
                Form1.KeyPreview = True
                Exit Sub
            End If
        End If
        '-----------------------------------------------------------
        If TOP_KeyCode = Keys.PageDown Then
            ' Paging is allowed only when List1 has more than nine items, which is more than the
            ' nine numpad slots can reach at once.
            If Form1.List1.Items.Count > 9 Then
                ' The step is 8 while the slots cover 9 items, so one item overlaps between pages.
                ' From TopIndex 0, slots cover items 0 to 8; after PageDown, item 8 sits on
                ' NumPad1. There is no upper clamp here.
                Form1.List1.TopIndex = Form1.List1.TopIndex + 8
                Exit Sub
            End If
        End If
        '-----------------------------------------------------------
        If TOP_KeyCode = Keys.PageUp Then
            If Form1.List1.Items.Count > 9 Then
                ' Paging back is clamped at the top. From TopIndex 16 it goes to 8, and from 5 it
                ' goes to 0 instead of -3.
                If Form1.List1.TopIndex >= 8 Then
                    Form1.List1.TopIndex = Form1.List1.TopIndex - 8
                Else
                    Form1.List1.TopIndex = 0
                End If
                Exit Sub
            End If
        End If
        '-----------------------------------------------------------
        If TOP_KeyCode = Keys.Add Then
            ' The numpad Add key pages forward exactly like PageDown.
            If Form1.List1.Items.Count > 9 Then
                Form1.List1.TopIndex = Form1.List1.TopIndex + 8
                Exit Sub
            End If
        End If
        '-----------------------------------------------------------
        If TOP_KeyCode = Keys.Subtract Then
            ' The numpad Subtract key pages back exactly like PageUp, with the same clamp at 0.
            If Form1.List1.Items.Count > 9 Then
                If Form1.List1.TopIndex >= 8 Then
                    Form1.List1.TopIndex = Form1.List1.TopIndex - 8
                Else
                    Form1.List1.TopIndex = 0
                End If
                Exit Sub
            End If
        End If
        '-----------------------------------------------------------
        If TOP_KeyCode = Keys.Divide Then
            ' Divide scrolls List1 so the first candidate of exactly three characters is on top.
            ' An empty list is skipped because the loop would index item 0.
            If Form1.List1.Items.Count <> 0 Then
                Do
                    ' TOP_FindList1_3ch_Quick1 is the scan index. On a match it is left where it
                    ' is, and the loop ends because TOP_FindList1_3ch_Quick2 is set.
                    If Len(Form1.List1.Items(TOP_FindList1_3ch_Quick1)) = 3 Then
                        Form1.List1.TopIndex = TOP_FindList1_3ch_Quick1
                        TOP_FindList1_3ch_Quick2 = 1
                    Else
                        TOP_FindList1_3ch_Quick1 = TOP_FindList1_3ch_Quick1 + 1
                    End If
                    ' The loop ends on a match or once the index reaches Count. For item lengths
                    ' 2, 2, 3, the index goes 0, 1, 2 and TopIndex becomes 2. With no
                    ' three-character item the loop runs to Count and TopIndex is unchanged.
                    If TOP_FindList1_3ch_Quick1 = Form1.List1.Items.Count Or TOP_FindList1_3ch_Quick2 = 1 Then
                        Exit Do
                    End If
                Loop
                ' Both counters are reset after the scan, so the next Divide press searches from
                ' item 0 again rather than continuing past the last match.
                TOP_FindList1_3ch_Quick1 = 0
                TOP_FindList1_3ch_Quick2 = 0
                Exit Sub
            End If
        End If
        '-----------------------------------------------------------
        If TOP_KeyCode = Keys.Multiply Then
            ' Multiply does the same search for the first candidate of exactly four characters,
            ' using its own pair of counters.
            If Form1.List1.Items.Count <> 0 Then
                Do
                    If Len(Form1.List1.Items(TOP_FindList1_4ch_Quick1)) = 4 Then
                        Form1.List1.TopIndex = TOP_FindList1_4ch_Quick1
                        TOP_FindList1_4ch_Quick2 = 1
                    Else
                        TOP_FindList1_4ch_Quick1 = TOP_FindList1_4ch_Quick1 + 1
                    End If
                    If TOP_FindList1_4ch_Quick1 = Form1.List1.Items.Count Or TOP_FindList1_4ch_Quick2 = 1 Then
                        Exit Do
                    End If
                Loop
                ' The scan index and found flag go back to 0, so each Multiply press starts from
                ' the top of the list.
                TOP_FindList1_4ch_Quick1 = 0
                TOP_FindList1_4ch_Quick2 = 0
                Exit Sub
            End If
        End If
        '-----------------------------------------------------------
        If TOP_KeyCode = Keys.D1 Then
            ' D1 toggles START_Code, the mode in which picks are recorded into 二字詞. Switching it
            ' on also turns START_Code4 off, so only one recording mode is active at a time.
            If START_Code = 0 Then
                Form1.List1.Items.Clear()
                START_Code = 1
                START_Code4 = 0
                ' Label20 turns yellow as the on-indicator for this mode, and Label18, the
                ' indicator for the other mode, is reset to neutral.
                Form1.Label20.BackColor = Color.Yellow
                Form1.Label18.BackColor = Form1.Label12.BackColor
                ' Among the Ch*_START flags, only Ch2CodeA_START is left at 1.
                Form1.Ch2CodeA_START = 1
                Form1.Ch4Code_START = 0
                Form1.Ch3Code_START = 0
                Form1.Ch5Code_START = 0
                Form1.Label6.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF80)
                Form1.Label11.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF80)
                ' Output_All_Word_cmp is forced to 1 and START_List to 0 whenever this mode
                ' starts.
                Output_All_Word_cmp = 1
                Form1.START_List = 0
                ' List1 is cleared and refilled with status text only. Numpad picks right after
                ' this would choose these lines as candidates.
                Form1.List1.Items.Add("開啟編碼")
                Form1.List1.Items.Add(" ")
                Form1.List1.Items.Add("二字詞")
                Form1.List1.Items.Add("編碼輸入")
                Form1.Text1.Focus()
                Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                ' All FASTch code strings and cmp counters are cleared, so the recording mode
                ' starts with no partly shortened code left over.
                FASTch2code = ""
                FASTch2codeA = ""
                FASTch3code = ""
                FASTch4code = ""
                FASTch5code = ""
                FASTch2codeAcmp = 0
                FASTch3codecmp = 0
                FASTch4codecmp = 0
                FASTch5codecmp = 0
                Exit Sub
            ElseIf START_Code = 1 Then
                ' Switching START_Code off clears Label20, sets the Ch2, Ch3 and Ch5 flags to 0
                ' and START_List to 1. Ch4Code_START and the FASTch counters are not touched here.
                Form1.List1.Items.Clear()
                START_Code = 0
                Form1.Label20.BackColor = Form1.Label12.BackColor
                Form1.Ch2CodeA_START = 0
                Form1.Ch3Code_START = 0
                Form1.Ch5Code_START = 0
                Form1.Label6.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
                Form1.Label11.BackColor = Form1.Label12.BackColor
                Form1.START_List = 1
                Form1.List1.Items.Add("關閉二字詞")
                Form1.List1.Items.Add("編碼輸入")
                Form1.Text1.Focus()
                Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                Exit Sub
            End If
        End If
        '-----------------------------------------------------------
        If TOP_KeyCode = Keys.D2 Then
            ' D2 toggles STOP_List_ch2, with Label19 turning Gold while it is 1 and neutral while
            ' it is 0. List1 shows only status text afterwards.
            If STOP_List_ch2 = 0 Then
                Form1.List1.Items.Clear()
                STOP_List_ch2 = 1
                Form1.Label19.BackColor = Color.Gold
                Form1.List1.Items.Add("不要搜尋")
                Form1.List1.Items.Add("二字詞")
                Form1.List1.Items.Add("(無編碼)")
                Form1.List1.Items.Add(" ")
                Form1.List1.Items.Add("加快搜尋")
                Form1.List1.Items.Add(" ")
                Form1.List1.Items.Add("只搜尋")
                Form1.List1.Items.Add("三四字詞")
                Form1.Text1.Focus()
                Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                Exit Sub
            ElseIf STOP_List_ch2 = 1 Then
                Form1.List1.Items.Clear()
                STOP_List_ch2 = 0
                Form1.Label19.BackColor = Form1.Label12.BackColor
                Form1.List1.Items.Add("開啟搜尋")
                Form1.List1.Items.Add("二字詞")
                Form1.Text1.Focus()
                Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                Exit Sub
            End If
        End If
        '-----------------------------------------------------------
        If TOP_KeyCode = Keys.D3 Then
            ' D3 toggles START_Code4, the mode in which picks are recorded into 三_四字詞, and turns
            ' START_Code off. It mirrors D1 but lights Label18 and sets Ch4Code_START instead.
            If START_Code4 = 0 Then
                Form1.List1.Items.Clear()
                START_Code4 = 1
                START_Code = 0
                Form1.Label18.BackColor = Color.Yellow
                Form1.Label20.BackColor = Form1.Label12.BackColor
                Form1.Ch4Code_START = 1
                Form1.Ch2CodeA_START = 0
                Form1.Ch3Code_START = 0
                Form1.Ch5Code_START = 0
                ' Label6 gets a different colour here than in D1's on branch, while Label11 gets
                ' the same one.
                Form1.Label6.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
                Form1.Label11.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF80)
                Output_All_Word_cmp = 1
                Form1.START_List = 0
                Form1.List1.Items.Add("開啟編碼")
                Form1.List1.Items.Add(" ")
                Form1.List1.Items.Add("三四字詞")
                Form1.List1.Items.Add("編碼輸入")
                Form1.Text1.Focus()
                Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                ' As in D1, every FASTch code and cmp counter is reset when the mode starts.
                FASTch2code = ""
                FASTch2codeA = ""
                FASTch3code = ""
                FASTch4code = ""
                FASTch5code = ""
                FASTch2codeAcmp = 0
                FASTch3codecmp = 0
                FASTch4codecmp = 0
                FASTch5codecmp = 0
                Exit Sub
            ElseIf START_Code4 = 1 Then
                ' Turning this mode off zeroes both recording flags and all four Ch*_START flags,
                ' and sets START_List back to 1.
                Form1.List1.Items.Clear()
                START_Code4 = 0
                START_Code = 0
                Form1.Label18.BackColor = Form1.Label12.BackColor
                Form1.Ch4Code_START = 0
                Form1.Ch2CodeA_START = 0
                Form1.Ch3Code_START = 0
                Form1.Ch5Code_START = 0
                Form1.Label6.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
                Form1.Label11.BackColor = Form1.Label12.BackColor
                Form1.START_List = 1
                ' FindCh_One_Record_v54_cmp is reset only here, when the 三_四字詞 mode is switched
                ' off.
                FindCh_One_Record_v54_cmp = 0
                Form1.List1.Items.Add("關閉")
                Form1.List1.Items.Add("三四字詞")
                Form1.List1.Items.Add("編碼輸入")
                Form1.Text1.Focus()
                Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                Exit Sub
            End If
        End If
        '-----------------------------------------------------------
        If TOP_KeyCode = Keys.D4 Then
            ' D4 turns off every search and recording mode if any of START_List, START_Code or
            ' START_Code4 is 1. Only when all three are 0 does it set START_List to 1. Pressing D4
            ' in D1's mode therefore leaves START_List at 0, and a second press switches it on.
            If Form1.START_List = 1 Or START_Code = 1 Or START_Code4 = 1 Then
                Form1.List1.Items.Clear()
                Form1.START_List = 0
                START_Code = 0
                START_Code4 = 0
                Form1.Ch2CodeA_START = 0
                Form1.Ch4Code_START = 0
                Form1.Ch3Code_START = 0
                Form1.Ch5Code_START = 0
                ' Only the Ch2A and Ch4 cmp counters are reset here. The Ch3 and Ch5 counters and
                ' the FASTch code strings keep their values.
                FASTch2codeAcmp = 0
                FASTch4codecmp = 0
                Form1.Label6.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
                Form1.Label20.BackColor = Form1.Label12.BackColor
                Form1.Label18.BackColor = Form1.Label12.BackColor
                Form1.List1.Items.Add("關閉")
                Form1.List1.Items.Add("詞庫搜尋")
                Form1.Text1.Focus()
                Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                Exit Sub
            ElseIf Form1.START_List = 0 Then
                Form1.List1.Items.Clear()
                Form1.START_List = 1
                Form1.List1.Items.Add("開啟")
                Form1.List1.Items.Add("詞庫搜尋")
                Form1.Text1.Focus()
                Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                Exit Sub
            End If
        End If
        '-----------------------------------------------------------
        If TOP_KeyCode = Keys.D5 Then
            ' D5 reloads the two 選擇詞句記錄檔 tables and the three 狂龍自訂詞庫 tables from the database. Any
            ' unsaved DataSet edits are replaced by what is stored.
            Form1.二字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet.二字詞)
            Form1.三_四字詞TableAdapter.Fill(Form1.選擇詞句記錄檔DataSet._三_四字詞)
            Form1.二字詞TableAdapter1.Fill(Form1.狂龍自訂詞庫DataSet.二字詞)
            Form1.三四字詞TableAdapter.Fill(Form1.狂龍自訂詞庫DataSet.三四字詞)
            Form1.五至九字詞TableAdapter.Fill(Form1.狂龍自訂詞庫DataSet.五至九字詞)
            ' The five list builders run after all Fill calls, so each is built from freshly
            ' loaded data.
            Form1.SetList2()
            Form1.SetList5_4ch()
            Form1.SetListBox1()
            Form1.SetListBox3()
            Form1.SetListBox5()
            ' List1 then shows only a completion message. The previous candidates are gone until
            ' other code refills the list.
            Form1.List1.Items.Clear()
            Form1.List1.Items.Add("資料庫")
            Form1.List1.Items.Add("載入完成")
            Exit Sub
        End If
        '-----------------------------------------------------------
        If TOP_KeyCode = Keys.D6 Then
            ' D6 appends the current Label11 code itself to Text1. With an empty Label11 the key
            ' falls through to the NumLock check.
            If Form1.Label11.Text <> "" Then
                Form1.Text1.Text = Form1.Text1.Text & Form1.Label11.Text
                Form1.Text1.Focus()
                Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                Exit Sub
            End If
        End If
        '-----------------------------------------------------------
        If TOP_KeyCode = Keys.D7 Then
            ' D7 toggles whether Form1 stays above other windows. Both branches then return focus
            ' to Text1 with the caret at the end.
            If Form1.TopMost = False Then
                Form1.TopMost = True
                Form1.Text1.Focus()
                Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
            Else
                Form1.TopMost = False
                Form1.Text1.Focus()
                Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
            End If
            Exit Sub
        End If
        '-----------------------------------------------------------
        If TOP_KeyCode = Keys.D8 Then
            ' D8 toggles Find_Select_Word_MDB_cmp, with Label13 green-yellow while it is 1. List1
            ' shows only status text afterwards.
            If Find_Select_Word_MDB_cmp = 0 Then
                Form1.List1.Items.Clear()
                Find_Select_Word_MDB_cmp = 1
                Form1.Label13.BackColor = Color.GreenYellow
                Form1.List1.Items.Add("開啟搜尋")
                Form1.List1.Items.Add("選擇詞句記錄檔")
                Form1.List1.Items.Add("三四字詞")
                Form1.Text1.Focus()
                Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                Exit Sub
            ElseIf Find_Select_Word_MDB_cmp = 1 Then
                Form1.List1.Items.Clear()
                Find_Select_Word_MDB_cmp = 0
                Form1.Label13.BackColor = Form1.Label12.BackColor
                Form1.List1.Items.Add("關閉搜尋")
                Form1.List1.Items.Add("選擇詞句記錄檔")
                Form1.List1.Items.Add("三四字詞")
                Form1.Text1.Focus()
                Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                Exit Sub
            End If
        End If
        '-----------------------------------------------------------
        If TOP_KeyCode = Keys.F1 Then
            ' F1 shortens the Label11 code by one character. Each FASTch*codecmp counter tracks
            ' how far its code has been shortened, so repeated presses step down. With
            ' Ch4Code_START = 1 and "abcd", the counter goes 3, 2, 1 and the code goes "abc",
            ' "ab", "a", and a fourth press clears it.
            If Form1.Label11.Text <> "" Then
                ' A one-character code is removed entirely, and every FASTch code string and
                ' counter is reset.
                If Len(Form1.Label11.Text) = 1 Then
                    Form1.Label11.Text = ""
                    FASTch3code = ""
                    FASTch4code = ""
                    FASTch5code = ""
                    FASTch3codecmp = 0
                    FASTch4codecmp = 0
                    FASTch5codecmp = 0
                    Form1.Text3.Text = ""
                    FAST2010_3_and_CODE = 0
                    Form1.Text1.Focus()
                    Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                    Form1.Label20.BackColor = Form1.Label12.BackColor
                    Form1.KeyPreview = True
                    Exit Sub
                ElseIf Len(Form1.Label11.Text) = 2 Then
                    ' For two characters, the first counter that is at 2 wins: 3, then 4, then 5.
                    ' It drops to 1 and the code keeps its first character. If no counter is 2, no
                    ' Exit Sub runs and the key falls through to the NumLock check.
                    If FASTch3codecmp = 2 Then
                        FASTch3codecmp = 1
                        FASTch3code = Mid(Form1.Label11.Text, 1, 1)
                        Form1.Label11.Text = FASTch3code
                        FASTch4codecmp = 0
                        FASTch5codecmp = 0
                        Form1.Text3.Text = ""
                        FAST2010_3_and_CODE = 0
                        Form1.Text1.Focus()
                        Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                        Form1.Label20.BackColor = Form1.Label12.BackColor
                        Form1.KeyPreview = True
                        Exit Sub
                    ElseIf FASTch4codecmp = 2 Then
                        FASTch4codecmp = 1
                        FASTch4code = Mid(Form1.Label11.Text, 1, 1)
                        Form1.Label11.Text = FASTch4code
                        FASTch3codecmp = 0
                        FASTch5codecmp = 0
                        Form1.Text3.Text = ""
                        FAST2010_3_and_CODE = 0
                        Form1.Text1.Focus()
                        Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                        Form1.Label20.BackColor = Form1.Label12.BackColor
                        Form1.KeyPreview = True
                        Exit Sub
                    ElseIf FASTch5codecmp = 2 Then
                        FASTch5codecmp = 1
                        FASTch5code = Mid(Form1.Label11.Text, 1, 1)
                        Form1.Label11.Text = FASTch5code
                        FASTch3codecmp = 0
                        FASTch4codecmp = 0
                        Form1.Text3.Text = ""
                        FAST2010_3_and_CODE = 0
                        Form1.Text1.Focus()
                        Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                        Form1.Label20.BackColor = Form1.Label12.BackColor
                        Form1.KeyPreview = True
                        Exit Sub
                    End If
                ElseIf Len(Form1.Label11.Text) = 3 Then
                    ' For three characters the checks are separate Ifs, not ElseIf. Each match
                    ' sets its counter to 2 and zeroes the other two, so the last matching block
                    ' decides which counter ends at 2. Later matches cut the already shortened
                    ' label to two characters again, which leaves it unchanged.
                    If FASTch3codecmp = 0 And Form1.Ch3Code_START = 1 Then
                        FASTch3codecmp = 2
                        FASTch3code = Mid(Form1.Label11.Text, 1, 2)
                        Form1.Label11.Text = FASTch3code
                        FASTch4codecmp = 0
                        FASTch5codecmp = 0
                    End If
                    ' A Ch4 code at level 0 starts shortening here at level 2. The Ch3 block above
                    ' zeroes FASTch4codecmp, so both can fire in one press when both start flags
                    ' are 1.
                    If FASTch4codecmp = 0 And Form1.Ch4Code_START = 1 Then
                        FASTch4codecmp = 2
                        FASTch4code = Mid(Form1.Label11.Text, 1, 2)
                        Form1.Label11.Text = FASTch4code
                        FASTch3codecmp = 0
                        FASTch5codecmp = 0
                    End If
                    If FASTch5codecmp = 0 And Form1.Ch5Code_START = 1 Then
                        FASTch5codecmp = 2
                        FASTch5code = Mid(Form1.Label11.Text, 1, 2)
                        Form1.Label11.Text = FASTch5code
                        FASTch3codecmp = 0
                        FASTch4codecmp = 0
                    End If
                    ' Level 3 comes from a four-character Ch4 code that was already shortened
                    ' once. It steps down to level 2 with two characters.
                    If FASTch4codecmp = 3 Then
                        FASTch4codecmp = 2
                        FASTch4code = Mid(Form1.Label11.Text, 1, 2)
                        Form1.Label11.Text = FASTch4code
                        FASTch3codecmp = 0
                        FASTch5codecmp = 0
                    End If
                    ' Likewise, a Ch5 code at level 3 steps down to level 2.
                    If FASTch5codecmp = 3 Then
                        FASTch5codecmp = 2
                        FASTch5code = Mid(Form1.Label11.Text, 1, 2)
                        Form1.Label11.Text = FASTch5code
                        FASTch3codecmp = 0
                        FASTch4codecmp = 0
                    End If
                    ' Every three-character outcome, even one where no counter matched, ends with
                    ' Text3 emptied and focus back in Text1.
                    Form1.Text3.Text = ""
                    FAST2010_3_and_CODE = 0
                    Form1.Text1.Focus()
                    Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                    Form1.Label20.BackColor = Form1.Label12.BackColor
                    Form1.KeyPreview = True
                    Exit Sub
                ElseIf Len(Form1.Label11.Text) = 4 Then
                    ' For four characters, a Ch4 or Ch5 code at level 0 goes to level 3, and a Ch5
                    ' code already at level 4 steps down to 3. The label keeps its first three
                    ' characters.
                    If FASTch4codecmp = 0 And Form1.Ch4Code_START = 1 Then
                        FASTch4codecmp = 3
                        FASTch4code = Mid(Form1.Label11.Text, 1, 3)
                        Form1.Label11.Text = FASTch4code
                        FASTch3codecmp = 0
                        FASTch5codecmp = 0
                    End If
                    If FASTch5codecmp = 0 And Form1.Ch5Code_START = 1 Then
                        FASTch5codecmp = 3
                        FASTch5code = Mid(Form1.Label11.Text, 1, 3)
                        Form1.Label11.Text = FASTch5code
                        FASTch3codecmp = 0
                        FASTch4codecmp = 0
                    End If
                    ' For example, "abcde" in Ch5 mode becomes "abcd" at level 4 on the first
                    ' press, and here becomes "abc" at level 3.
                    If FASTch5codecmp = 4 Then
                        FASTch5codecmp = 3
                        FASTch5code = Mid(Form1.Label11.Text, 1, 3)
                        Form1.Label11.Text = FASTch5code
                        FASTch3codecmp = 0
                        FASTch4codecmp = 0
                    End If
                    Form1.Text3.Text = ""
                    FAST2010_3_and_CODE = 0
                    Form1.Text1.Focus()
                    Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                    Form1.Label20.BackColor = Form1.Label12.BackColor
                    Form1.KeyPreview = True
                    Exit Sub
                ElseIf Len(Form1.Label11.Text) = 5 Then
                    ' A five-character code is shortened only in Ch5 mode, from level 0 to level
                    ' 4, keeping four characters. Longer codes are not handled, and F1 then just
                    ' falls through.
                    If FASTch5codecmp = 0 And Form1.Ch5Code_START = 1 Then
                        FASTch5codecmp = 4
                        FASTch5code = Mid(Form1.Label11.Text, 1, 4)
                        Form1.Label11.Text = FASTch5code
                        FASTch3codecmp = 0
                        FASTch4codecmp = 0
                    End If
                    Form1.Text3.Text = ""
                    FAST2010_3_and_CODE = 0
                    Form1.Text1.Focus()
                    Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                    Form1.Label20.BackColor = Form1.Label12.BackColor
                    Form1.KeyPreview = True
                    Exit Sub
                End If
            End If
        End If
        '-----------------------------------------------------------
        If TOP_KeyCode = Keys.F2 Then
            ' F2 puts back the Text1 content saved by the last numpad press, undoing that pick.
            ' NumPad8 and NumPad9 refresh this backup even when they pick nothing.
            Form1.Text1.Text = Text_Bak_String
            Form1.Text3.Text = ""
            FAST2010_3_and_CODE = 0
            Form1.Text1.Focus()
            Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
            Form1.Label20.BackColor = Form1.Label12.BackColor
            Form1.KeyPreview = True
            Exit Sub
        End If
        '-----------------------------------------------------------
        If My.Computer.Keyboard.NumLock = False Then
            ' This is reached only when no branch exited. If NumLock is off, a NumLock press and
            ' then a release are simulated through keybd_event, where flag &H2 marks the key-up,
            ' turning NumLock back on so numpad keys keep sending digit key codes.
            keybd_event(Keys.NumLock, &H45, 1, 0)
            keybd_event(Keys.NumLock, &H45, 1 Or &H2, 0)
        End If
    End Sub
End Module

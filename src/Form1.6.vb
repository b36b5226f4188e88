Partial Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim eventKeyCode As Short = eventArgs.KeyCode
        ' KeyData keeps the modifier flags above the 16-bit key code (Shift &H10000, Control
        ' &H20000, Alt &H40000). Integer division by &H10000 therefore leaves only the modifiers:
        ' 1 Shift, 2 Ctrl, 4 Alt, 6 Ctrl+Alt. For example, Ctrl+Enter is &H2000D \ &H10000 = 2.
        ' Every branch below tests these exact sums. Adding Shift to Ctrl gives 3, which matches
        ' none of the Ctrl tests.
        Dim eventShiftConstant As Short = eventArgs.KeyData \ &H10000
        ' While the form's left edge sits at a negative screen coordinate, every key is ignored.
        If Me.Left < 0 Then Exit Sub
        '*********************************************************************************************
        If eventKeyCode = System.Windows.Forms.Keys.Return Then '13  Enter 
            '輸出下一頁
            CharRepeatCmp = 0 '重複輸入
            ' Ctrl+Enter enters ㄦ only when nothing is composing. Otherwise it falls through to
            ' the Else branch and acts like plain Enter, because the Alt test below fails for 2.
            If eventShiftConstant = 2 Then
                If cmpENTER = "  " Then
                    If CMPTIME = "平常" Then
                        Label10_0.Text = "ㄦ"
                        KeyX1 = "ㄦ"
                        KEYXA = KeyX1
                        CMPTIME = "第二鍵"
                        Exit Sub
                    End If
                End If
            End If
            ' Alt+Enter, like K further down, saves Text1 to the custom dictionary in two presses.
            ' The first press builds the code and runs a lookup. Press_K_Two_cmp is set only when
            ' KLDB_Find_OK_cmp comes back as 1, so the next press stores the word. Without a match
            ' nothing is armed and the next press starts over.
            If eventShiftConstant = 4 Then
                If Press_K_Two_cmp = 0 Then
                    If Len(Text1.Text) = 2 Then
                        KLDB_Word = Text1.Text
                        ' A two-character word keeps both per-character codes whole.
                        KLDB_Code = KLDB_Code_01 & KLDB_Code_02
                        KLDB_Find_Word2_v58()
                        If KLDB_Find_OK_cmp = 1 Then
                            Press_K_Two_cmp = 1
                            KLDB_Find_OK_cmp = 0
                            Exit Sub
                        End If
                    ElseIf Len(Text1.Text) = 3 Then
                        KLDB_Word = Text1.Text
                        ' From three characters on, only the first symbol of the first two codes
                        ' is kept, followed by the later codes whole. For example, codes "ab",
                        ' "cd", "ef" give "a" & "c" & "ef" = "acef".
                        KLDB_Code = Mid(KLDB_Code_01, 1, 1) & Mid(KLDB_Code_02, 1, 1) & KLDB_Code_03
                        KLDB_Find_Word3_v58()
                        If KLDB_Find_OK_cmp = 1 Then
                            Press_K_Two_cmp = 1
                            KLDB_Find_OK_cmp = 0
                            Exit Sub
                        End If
                    ElseIf Len(Text1.Text) = 4 Then
                        KLDB_Word = Text1.Text
                        KLDB_Code = Mid(KLDB_Code_01, 1, 1) & Mid(KLDB_Code_02, 1, 1) & KLDB_Code_03 & KLDB_Code_04
                        KLDB_Find_Word4_v58()
                        If KLDB_Find_OK_cmp = 1 Then
                            Press_K_Two_cmp = 1
                            KLDB_Find_OK_cmp = 0
                            Exit Sub
                        End If
                    ElseIf Len(Text1.Text) >= 5 And Len(Text1.Text) < 10 Then
                        KLDB_Word = Text1.Text
                        ' Five to nine characters use codes 01 to 05 only, so characters after the
                        ' fifth add nothing to the code.
                        KLDB_Code = Mid(KLDB_Code_01, 1, 1) & Mid(KLDB_Code_02, 1, 1) & KLDB_Code_03 & KLDB_Code_04 & KLDB_Code_05
                        KLDB_Find_Word5_v58()
                        If KLDB_Find_OK_cmp = 1 Then
                            Press_K_Two_cmp = 1
                            KLDB_Find_OK_cmp = 0
                            Exit Sub
                        End If
                    ElseIf Len(Text1.Text) >= 9 Then
                        List1.Items.Clear()
                        List1.Items.Add("詞句超過九個字")
                        Exit Sub
                    End If
                ElseIf Press_K_Two_cmp = 1 Then
                    '確定要存入KLDB詞庫
                    If Len(Text1.Text) = 2 And Len(KLDB_Word) = 2 Then
                        ' The flag is cleared before DoEvents. A key event handled inside DoEvents
                        ' therefore starts a new lookup instead of inserting the same row twice.
                        Press_K_Two_cmp = 0
                        List1.Items.Clear()
                        List1.Items.Add("記錄中")
                        ' DoEvents lets 記錄中 paint before the insert and refill block the form.
                        Application.DoEvents()
                        ' The first column gets the loaded row count plus one; with 41 rows it
                        ' gets 42. Fill has to follow the Insert so that the next Count and
                        ' SetListBox1 both see the new row.
                        Me.二字詞TableAdapter1.Insert(狂龍自訂詞庫DataSet.二字詞.Count + 1, KLDB_Word, KLDB_Code)
                        Me.二字詞TableAdapter1.Fill(Me.狂龍自訂詞庫DataSet.二字詞)
                        SetListBox1()
                        List1.Items.Clear()
                        List1.Items.Add(KLDB_Word)
                        List1.Items.Add(KLDB_Code)
                        List1.Items.Add(" ")
                        List1.Items.Add("已經記錄到")
                        List1.Items.Add("狂龍自訂詞庫")
                        Exit Sub
                    ElseIf Len(Text1.Text) = 3 And Len(KLDB_Word) = 3 Then
                        Press_K_Two_cmp = 0
                        List1.Items.Clear()
                        List1.Items.Add("記錄中")
                        Application.DoEvents()
                        ' Three- and four-character words share the 三四字詞 table and the SetListBox3
                        ' refresh.
                        Me.三四字詞TableAdapter.Insert(狂龍自訂詞庫DataSet.三四字詞.Count + 1, KLDB_Word, KLDB_Code)
                        Me.三四字詞TableAdapter.Fill(Me.狂龍自訂詞庫DataSet.三四字詞)
                        SetListBox3()
                        List1.Items.Clear()
                        List1.Items.Add(KLDB_Word)
                        List1.Items.Add(KLDB_Code)
                        List1.Items.Add(" ")
                        List1.Items.Add("已經記錄到")
                        List1.Items.Add("狂龍自訂詞庫")
                        Exit Sub
                    ElseIf Len(Text1.Text) = 4 And Len(KLDB_Word) = 4 Then
                        Press_K_Two_cmp = 0
                        List1.Items.Clear()
                        List1.Items.Add("記錄中")
                        Application.DoEvents()
                        Me.三四字詞TableAdapter.Insert(狂龍自訂詞庫DataSet.三四字詞.Count + 1, KLDB_Word, KLDB_Code)
                        Me.三四字詞TableAdapter.Fill(Me.狂龍自訂詞庫DataSet.三四字詞)
                        SetListBox3()
                        List1.Items.Clear()
                        List1.Items.Add(KLDB_Word)
                        List1.Items.Add(KLDB_Code)
                        List1.Items.Add(" ")
                        List1.Items.Add("已經記錄到")
                        List1.Items.Add("狂龍自訂詞庫")
                        Exit Sub
                        '五字以上使用五至九字詞庫
                    ElseIf Len(Text1.Text) >= 5 And Len(KLDB_Word) >= 5 And Len(Text1.Text) < 10 And Len(KLDB_Word) < 10 Then
                        Press_K_Two_cmp = 0
                        List1.Items.Clear()
                        List1.Items.Add("記錄中")
                        Application.DoEvents()
                        Me.五至九字詞TableAdapter.Insert(狂龍自訂詞庫DataSet.五至九字詞.Count + 1, KLDB_Word, KLDB_Code)
                        Me.五至九字詞TableAdapter.Fill(Me.狂龍自訂詞庫DataSet.五至九字詞)
                        SetListBox5()
                        List1.Items.Clear()
                        List1.Items.Add(KLDB_Word)
                        List1.Items.Add(KLDB_Code)
                        List1.Items.Add(" ")
                        List1.Items.Add("已經記錄到")
                        List1.Items.Add("狂龍自訂詞庫")
                        Exit Sub
                    Else
                        Press_K_Two_cmp = 0 '取消記錄到KLDB
                        Exit Sub
                    End If
                End If
            Else
                ' With two-character code mode on and a code pending in Label11, Enter looks the
                ' code up with no tone mark, then clears every symbol label.
                If START_Code = 1 And Ch2CodeA_START = 1 And Label11.Text <> "" And FASTch2codeAcmp = 1 Then
                    KEYXA = Label11.Text
                    FASTch2codeAcmp = 0
                    Label11.Text = ""
                    FASTch2codeA = ""
                    ManyCall()
                    If ManyCallExit = 0 Then
                        Label2.Text = "無此字"
                    Else
                        Label2.Text = CWORD9
                    End If
                    CMPTIME = "平常"
                    CMPSPACE = 0
                    Label10_0.Text = "  "
                    Label10_1.Text = "  "
                    Label10_2.Text = "  "
                    Label10_3.Text = "  "
                    ManyCallExit = 0
                    Keyin2th = 0
                    ' KEYXA_bak and Switch_KEYXA keep the key just composed. Shift+Up cycles its
                    ' tone from here and Shift+Right restores it.
                    KEYXA_bak = KEYXA
                    Switch_KEYXA = KEYXA_bak
                    Exit Sub
                ElseIf cmpENTER = "換頁" Then
                    ' Each Enter while cmpENTER is 換頁 raises T1 by 9 (0, 9, 18, ...) and reruns
                    ' ManyCall. 無法換頁 and 重新顯示 both put T1 back to 0.
                    T1 = T1 + 9
                    cmpENTER = "  "
                    ManyCall()
                    If ManyCallExit = 0 Then
                        Label2.Text = "無此字"
                        Label10_0.Text = "  "
                        Label10_1.Text = "  "
                        Label10_2.Text = "  "
                    Else
                        Label2.Text = CWORD9
                    End If
                    CMPTIME = "平常"
                    CMPSPACE = 0
                    ManyCallExit = 0
                    Exit Sub
                ElseIf cmpENTER = "無法換頁" Then
                    ' 無法換頁 only clears the flag and T1; the display is left unchanged.
                    cmpENTER = "  "
                    T1 = 0
                    Exit Sub
                ElseIf cmpENTER = "重新顯示" Then
                    cmpENTER = "  "
                    T1 = 0
                    ManyCall()
                    If ManyCallExit = 0 Then
                        Label2.Text = "無此字"
                        Label10_0.Text = "  "
                        Label10_1.Text = "  "
                        Label10_2.Text = "  "
                    Else
                        Label2.Text = CWORD9
                    End If
                    CMPTIME = "平常"
                    CMPSPACE = 0
                    ManyCallExit = 0
                    Exit Sub
                    '輸出  ，不設定變數
                ElseIf cmpENTER = "  " Then '查看Label10.Text狀態
                    ' Plain Enter with nothing composing starts a syllable with ㄦ as its first
                    ' symbol.
                    If CMPTIME = "平常" Then
                        Label10_0.Text = "ㄦ"
                        KeyX1 = "ㄦ"
                        KEYXA = KeyX1
                        CMPTIME = "第二鍵"
                        Exit Sub
                    End If
                End If
                ' CMPTIME records how many symbols are in: 平常 none, 第二鍵 after the first, 第三鍵 after
                ' the second, 第四鍵 after the third. Enter here looks up KEYXA and always returns to
                ' 平常.
                If CMPTIME = "第二鍵" Then
                    ManyCall()
                    If ManyCallExit = 0 Then
                        Label2.Text = "無此字"
                        Label10_0.Text = "  "
                        Label10_1.Text = "  "
                        Label10_2.Text = "  "
                    Else
                        Label2.Text = CWORD9
                    End If
                    CMPTIME = "平常"
                    CMPSPACE = 0
                    ManyCallExit = 0
                    Keyin2th = 0
                    KEYXA_bak = KEYXA
                    Switch_KEYXA = KEYXA_bak
                    Exit Sub
                ElseIf CMPTIME = "第三鍵" Then
                    ManyCall()
                    If ManyCallExit = 0 Then
                        Label2.Text = "無此字"
                        Label10_0.Text = "  "
                        Label10_1.Text = "  "
                        Label10_2.Text = "  "
                    Else
                        Label2.Text = CWORD9
                    End If

                    CMPTIME = "平常"
                    CMPSPACE = 0
                    ManyCallExit = 0
                    Keyin2th = 0
                    KEYXA_bak = KEYXA
                    Switch_KEYXA = KEYXA_bak
                    Exit Sub
                ElseIf CMPTIME = "第四鍵" Then
                    ManyCall()
                    If ManyCallExit = 0 Then
                        Label2.Text = "無此字"
                    Else
                        Label2.Text = CWORD9
                    End If

                    CMPTIME = "平常"
                    CMPSPACE = 0
                    Label10_0.Text = "  "
                    Label10_1.Text = "  "
                    Label10_2.Text = "  "
                    Label10_3.Text = "  "
                    ManyCallExit = 0
                    Keyin2th = 0
                    KEYXA_bak = KEYXA
                    Switch_KEYXA = KEYXA_bak
                    Exit Sub
                Else
                    CMPTIME = "平常"
                    CMPSPACE = 0
                    ManyCallExit = 0
                    Exit Sub
                End If
            End If
        Else
            '*********************************************************************************************
            If eventKeyCode = System.Windows.Forms.Keys.F1 Then

                ' F1 turns KeyPreview off so keys reach Text3 instead of this handler. Label20
                ' turns pink to show it.
                KeyPreview = False

                Label20.BackColor = System.Drawing.Color.Pink
                Text3.Focus()
            ElseIf eventKeyCode = System.Windows.Forms.Keys.F2 Then
                ' Each form opened from here first gets the current WNo copied into its own
                ' WNo_FORMn field.
                WNo_FORM10 = WNo
                Form10.Show()
                ' F2 also closes Form2 and Form2_2.
                Form2.Close()
                Form2_2.Close()
            ElseIf eventKeyCode = System.Windows.Forms.Keys.F3 Then
                ' F3 unlocks Text1 for direct editing and turns KeyPreview off. EDITxx is set to 1
                ' and Label1 turns gold.
                Text1.ReadOnly = False
                Text1.Focus()
                KeyPreview = False
                Label1.BackColor = System.Drawing.Color.Gold
                Label3.BackColor = System.Drawing.Color.White
                EDITxx = 1
            ElseIf eventKeyCode = System.Windows.Forms.Keys.F5 Then
                ' F5 flips DATALESS_cmp between 0 and 1; any other value is left as it is.
                If DATALESS_cmp = 0 Then
                    DATALESS_cmp = 1
                Else
                    If DATALESS_cmp = 1 Then
                        DATALESS_cmp = 0
                    End If
                End If
            Else
                If eventKeyCode = System.Windows.Forms.Keys.F6 Then
                    WNo_FORM6 = WNo
                    Form6.Show()
                    Exit Sub
                ElseIf eventKeyCode = System.Windows.Forms.Keys.F7 Then
                    WNo_FORM13 = WNo
                    Form13.Show()
                    Exit Sub
                ElseIf eventKeyCode = System.Windows.Forms.Keys.F8 Then
                    WNo_FORM9 = WNo
                    Form9.Show()
                    Exit Sub
                ElseIf eventKeyCode = System.Windows.Forms.Keys.F9 Then
                    WNo_FORM11 = WNo
                    Form11.Show()
                    Exit Sub
                ElseIf eventKeyCode = System.Windows.Forms.Keys.F10 Then
                    WNo_FORM12 = WNo
                    Form12.Show()
                    Exit Sub
                ElseIf eventKeyCode = System.Windows.Forms.Keys.F11 Then
                    WNo_FORM2 = WNo
                    Form2.Show()
                    Text1.Focus()
                    Exit Sub
                ElseIf eventKeyCode = System.Windows.Forms.Keys.F12 Then
                    ' F12 steps through six backgrounds: Picture1, 2, 3, 4, 6 and 5, then back to
                    ' 1. Only the Picture6 step paints the labels in Text2's colour; the others
                    ' make them transparent.
                    If SKINcmp = 0 Then
                        Me.BackgroundImageLayout = ImageLayout.None
                        Me.BackgroundImage = Picture1.Image
                        Label10_0.BackColor = System.Drawing.Color.Transparent
                        Label10_1.BackColor = System.Drawing.Color.Transparent
                        Label10_2.BackColor = System.Drawing.Color.Transparent
                        Label10_3.BackColor = System.Drawing.Color.Transparent
                        Label9.BackColor = System.Drawing.Color.Transparent
                        Label11.BackColor = System.Drawing.Color.Transparent
                        Label4.BackColor = System.Drawing.Color.Transparent
                        Label5.BackColor = System.Drawing.Color.Transparent
                        Label2.BackColor = System.Drawing.Color.Transparent
                        SKINcmp = 1
                        Exit Sub
                    ElseIf SKINcmp = 1 Then
                        Me.BackgroundImageLayout = ImageLayout.None
                        Me.BackgroundImage = Picture2.Image
                        Label10_0.BackColor = System.Drawing.Color.Transparent
                        Label10_1.BackColor = System.Drawing.Color.Transparent
                        Label10_2.BackColor = System.Drawing.Color.Transparent
                        Label10_3.BackColor = System.Drawing.Color.Transparent
                        Label9.BackColor = System.Drawing.Color.Transparent
                        Label11.BackColor = System.Drawing.Color.Transparent
                        Label4.BackColor = System.Drawing.Color.Transparent
                        Label5.BackColor = System.Drawing.Color.Transparent
                        Label2.BackColor = System.Drawing.Color.Transparent
                        SKINcmp = 2
                        Exit Sub
                    ElseIf SKINcmp = 2 Then
                        Me.BackgroundImageLayout = ImageLayout.None
                        Me.BackgroundImage = Picture3.Image
                        Label10_0.BackColor = System.Drawing.Color.Transparent
                        Label10_1.BackColor = System.Drawing.Color.Transparent
                        Label10_2.BackColor = System.Drawing.Color.Transparent
                        Label10_3.BackColor = System.Drawing.Color.Transparent
                        Label9.BackColor = System.Drawing.Color.Transparent
                        Label11.BackColor = System.Drawing.Color.Transparent
                        Label4.BackColor = System.Drawing.Color.Transparent
                        Label5.BackColor = System.Drawing.Color.Transparent
                        Label2.BackColor = System.Drawing.Color.Transparent
                        SKINcmp = 3
                        Exit Sub
                    ElseIf SKINcmp = 3 Then
                        Me.BackgroundImageLayout = ImageLayout.None
                        Me.BackgroundImage = Picture4.Image
                        Label10_0.BackColor = System.Drawing.Color.Transparent
                        Label10_1.BackColor = System.Drawing.Color.Transparent
                        Label10_2.BackColor = System.Drawing.Color.Transparent
                        Label10_3.BackColor = System.Drawing.Color.Transparent
                        Label9.BackColor = System.Drawing.Color.Transparent
                        Label11.BackColor = System.Drawing.Color.Transparent
                        Label4.BackColor = System.Drawing.Color.Transparent
                        Label5.BackColor = System.Drawing.Color.Transparent
                        Label2.BackColor = System.Drawing.Color.Transparent
                        SKINcmp = 4
                        Exit Sub

                    ElseIf SKINcmp = 4 Then
                        Me.BackgroundImageLayout = ImageLayout.None
                        Me.BackgroundImage = Picture6.Image
                        Label10_0.BackColor = Text2.BackColor
                        Label10_1.BackColor = Text2.BackColor
                        Label10_2.BackColor = Text2.BackColor
                        Label10_3.BackColor = Text2.BackColor
                        Label9.BackColor = Text2.BackColor
                        Label11.BackColor = Text2.BackColor
                        Label4.BackColor = Text2.BackColor
                        Label5.BackColor = Text2.BackColor
                        Label2.BackColor = Text2.BackColor
                        SKINcmp = 5
                        Exit Sub

                    ElseIf SKINcmp = 5 Then
                        Me.BackgroundImageLayout = ImageLayout.None
                        Me.BackgroundImage = Picture5.Image
                        Label10_0.BackColor = System.Drawing.Color.Transparent
                        Label10_1.BackColor = System.Drawing.Color.Transparent
                        Label10_2.BackColor = System.Drawing.Color.Transparent
                        Label10_3.BackColor = System.Drawing.Color.Transparent
                        Label9.BackColor = System.Drawing.Color.Transparent
                        Label11.BackColor = System.Drawing.Color.Transparent
                        Label4.BackColor = System.Drawing.Color.Transparent
                        Label5.BackColor = System.Drawing.Color.Transparent
                        Label2.BackColor = System.Drawing.Color.Transparent
                        SKINcmp = 0
                        Exit Sub
                    End If
                End If
                '波浪
                If eventKeyCode = System.Windows.Forms.Keys.Oemtilde Then
                    ' The ` key swaps between two-character and 3-4 character code modes. With
                    ' neither mode on, it opens Form7 for the last character of Text1, or for the
                    ' last two characters when FAST2010_2 is on.
                    If START_Code = 1 Then
                        List1.Items.Clear()
                        START_Code = 0
                        START_Code4 = 1
                        Label20.BackColor = Label12.BackColor
                        Label18.BackColor = System.Drawing.Color.Yellow
                        Ch2CodeA_START = 0
                        Ch4Code_START = 1
                        Label6.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
                        Label11.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF80)
                        START_List = 0
                        List1.Items.Add("開啟編碼")
                        List1.Items.Add(" ")
                        List1.Items.Add("三四字詞")
                        List1.Items.Add("編碼輸入")

                        Text1.Focus()
                        Text1.SelectionStart = Len(Text1.Text)
                        Exit Sub
                    ElseIf START_Code4 = 1 Or Ch4Code_START = 1 Then
                        List1.Items.Clear()
                        START_Code = 1
                        START_Code4 = 0
                        Label20.BackColor = System.Drawing.Color.Yellow
                        Label18.BackColor = Label12.BackColor
                        Ch2CodeA_START = 1
                        Ch4Code_START = 0
                        Label6.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF80)
                        START_List = 0
                        List1.Items.Add("開啟編碼")
                        List1.Items.Add(" ")
                        List1.Items.Add("二字詞")
                        List1.Items.Add("編碼輸入")
                        Text1.Focus()
                        Text1.SelectionStart = Len(Text1.Text)
                        Exit Sub
                    Else
                        If FAST2010_2 = 1 Then
                            If Len(Text1.Text) >= 2 Then
                                ' Mid(s, Len - 1, 2) takes the last two characters, so "我們好" gives
                                ' "們好". Texts shorter than two characters skip Form7 entirely.
                                FAST2010 = Mid(Text1.Text, Len(Text1.Text) - 1, 2)
                                FAST = Mid(Text1.Text, Len(Text1.Text), 1)
                                WNo_FORM7 = WNo
                                ' An exception while showing Form7 is discarded, leaving the key
                                ' with no effect.
                                Try
                                    WNo_FORM7 = WNo
                                    Form7.Show()
                                Catch Err As Exception
                                End Try
                            End If
                        Else
                            If Text1.Text <> "" Then
                                FAST = Mid(Text1.Text, Len(Text1.Text), 1)
                            End If
                            WNo_FORM7 = WNo
                            Try
                                WNo_FORM7 = WNo
                                Form7.Show()
                            Catch Err As Exception
                            End Try
                        End If
                    End If
                Else
                    'b
                    If eventKeyCode = System.Windows.Forms.Keys.B Then
                        ' B toggles FAST2010_2 and N toggles FAST2010_2_and_CODE. Label7 and
                        ' Label8 turn light green while the matching flag is on.
                        If FAST2010_2 = 0 Then
                            FAST2010_2 = 1
                            Label7.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF80)
                            Exit Sub
                        ElseIf FAST2010_2 = 1 Then
                            FAST2010_2 = 0
                            Label7.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
                            Exit Sub
                        End If
                        'n
                    ElseIf eventKeyCode = System.Windows.Forms.Keys.N Then
                        If FAST2010_2_and_CODE = 0 Then
                            FAST2010_2_and_CODE = 1
                            Label8.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF80)
                            Exit Sub
                        ElseIf FAST2010_2_and_CODE = 1 Then
                            FAST2010_2_and_CODE = 0
                            Label8.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
                            Exit Sub
                        End If
                        'r 完成簡碼
                    ElseIf eventKeyCode = System.Windows.Forms.Keys.R Then
                        ' R closes a short code in two presses. The first appends KEYXA to
                        ' FASTch2codeA and sets FASTch2codeAcmp. The second appends again and
                        ' opens Form8 with First_Code set to the buffer's first symbol.
                        If FASTch2codeAcmp = 1 Then
                            ' With no key pending, the buffer is appended to itself, so "ㄅ"
                            ' becomes "ㄅㄅ".
                            If KEYXA = "空" Then
                                KEYXA = FASTch2codeA
                            End If
                            FASTch2codeA = FASTch2codeA & KEYXA
                            First_Code = Mid(FASTch2codeA, 1, 1)
                            WNo_FORM8 = WNo
                            Try
                                WNo_FORM8 = WNo
                                Form8.Show()
                            Catch Err As Exception
                            End Try
                            CMPTIME = "平常"
                            Label10_0.Text = "  "
                            Label10_1.Text = "  "
                            Label10_2.Text = "  "
                            Label10_3.Text = "  "
                            Label2.Text = "  "
                            ' This is the full reset used after a code is completed. "空" marks an
                            ' empty KeyX slot or KEYXA, and two spaces mark an empty label. Escape
                            ' repeats the reset and also clears the code buffers.
                            KeyX1 = "空"
                            KeyX2 = "空"
                            KeyX3 = "空"
                            KeyX4 = "空"
                            KEYXA = "空"
                            CWORD9 = "  "
                            T1 = 0
                            cmpENTER = "  "
                            LastKEYcmp = 0
                            ManyCallExit = 0
                            Keyin2th = 0
                            CharRepeatCmp = 0
                            Exit Sub
                        End If

                        FASTch2codeA = FASTch2codeA & KEYXA
                        FASTch2codeAcmp = 1
                        CMPTIME = "平常"
                        Label10_0.Text = "  "
                        Label10_1.Text = "  "
                        Label10_2.Text = "  "
                        Label10_3.Text = "  "
                        Label2.Text = "  "
                        KeyX1 = "空"
                        KeyX2 = "空"
                        KeyX3 = "空"
                        KeyX4 = "空"
                        KEYXA = "空"
                        CWORD9 = "  "
                        T1 = 0
                        cmpENTER = "  "
                        LastKEYcmp = 0
                        ManyCallExit = 0
                        Keyin2th = 0
                        CharRepeatCmp = 0

                        Exit Sub

                    ElseIf eventKeyCode = System.Windows.Forms.Keys.T Then

                        ' T collects the first symbol of three syllables. The first two presses
                        ' append KeyX1 and move FASTch3codecmp to 1 and then 2; the third appends
                        ' and opens Form7. For example, "ㄅ", "ㄆ", "ㄇ" gives "ㄅㄆㄇ" with First_Code
                        ' "ㄅ". Only the second-key state counts, so each syllable must be left at
                        ' its first symbol.
                        If CMPTIME = "第二鍵" Then
                            If FASTch3codecmp = 2 Then
                                FASTch3code = FASTch3code & KeyX1
                                First_Code = Mid(FASTch3code, 1, 1)
                                WNo_FORM7 = WNo
                                Try
                                    WNo_FORM7 = WNo
                                    Form7.Show()
                                Catch Err As Exception
                                End Try
                                CMPTIME = "平常"
                                Label10_0.Text = "  "
                                KEYXA = "  "
                                Keyin2th = 0
                                CharRepeatCmp = 0
                                Exit Sub
                            ElseIf FASTch3codecmp = 1 Then
                                FASTch3code = FASTch3code & KeyX1
                                FASTch3codecmp = 2
                                CMPTIME = "平常"
                                Label10_0.Text = "  "
                                KEYXA = "  "
                                Keyin2th = 0
                                CharRepeatCmp = 0
                                Exit Sub
                            End If
                            FASTch3code = FASTch3code & KeyX1
                            FASTch3codecmp = 1
                            CMPTIME = "平常"
                            Label10_0.Text = "  "
                            KEYXA = "  "
                            Keyin2th = 0
                            CharRepeatCmp = 0
                            Exit Sub
                        End If

                    ElseIf eventKeyCode = System.Windows.Forms.Keys.Y Then

                        ' Y works like T over four syllables: FASTch4codecmp runs 1, 2, 3, and the
                        ' fourth press opens Form7.
                        If CMPTIME = "第二鍵" Then
                            If FASTch4codecmp = 3 Then
                                FASTch4code = FASTch4code & KeyX1
                                First_Code = Mid(FASTch4code, 1, 1)
                                WNo_FORM7 = WNo
                                Try
                                    WNo_FORM7 = WNo
                                    Form7.Show()
                                Catch Err As Exception
                                End Try
                                CMPTIME = "平常"
                                Label10_0.Text = "  "
                                KEYXA = "  "
                                Keyin2th = 0
                                CharRepeatCmp = 0
                                Exit Sub
                            ElseIf FASTch4codecmp = 2 Then
                                FASTch4code = FASTch4code & KeyX1
                                FASTch4codecmp = 3
                                CMPTIME = "平常"
                                Label10_0.Text = "  "
                                KEYXA = "  "
                                Keyin2th = 0
                                CharRepeatCmp = 0
                                Exit Sub
                            ElseIf FASTch4codecmp = 1 Then
                                FASTch4code = FASTch4code & KeyX1
                                FASTch4codecmp = 2
                                CMPTIME = "平常"
                                Label10_0.Text = "  "
                                KEYXA = "  "
                                Keyin2th = 0
                                CharRepeatCmp = 0
                                Exit Sub

                            End If
                            FASTch4code = FASTch4code & KeyX1
                            FASTch4codecmp = 1
                            CMPTIME = "平常"
                            Label10_0.Text = "  "
                            KEYXA = "  "
                            Keyin2th = 0
                            CharRepeatCmp = 0
                            Exit Sub
                        End If
                    ElseIf eventKeyCode = System.Windows.Forms.Keys.F Then
                        ' F, G and H pick the two-, three- or four-symbol code mode. Each clears
                        ' every code buffer and counter so a half-built code from another mode
                        ' cannot carry over.
                        Ch2CodeA_START = 1
                        START_List = 0
                        Ch3Code_START = 0
                        Ch4Code_START = 0
                        Ch5Code_START = 0
                        FASTch2code = ""
                        FASTch2codeA = ""
                        FASTch3code = ""
                        FASTch4code = ""
                        FASTch5code = ""
                        FASTch2codeAcmp = 0
                        FASTch3codecmp = 0
                        FASTch4codecmp = 0
                        FASTch5codecmp = 0
                        ' FromOle reads colours as &HBBGGRR. So &H80FF80 is light green, &H80FF
                        ' orange and &HFF0000 blue; Label6 uses these for the two-, three- and
                        ' four-symbol modes.
                        Label6.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF80)
                        Exit Sub
                    ElseIf eventKeyCode = System.Windows.Forms.Keys.G Then
                        Ch3Code_START = 1
                        START_List = 0
                        Ch2CodeA_START = 0
                        Ch4Code_START = 0
                        Ch5Code_START = 0
                        FASTch2code = ""
                        FASTch2codeA = ""
                        FASTch3code = ""
                        FASTch4code = ""
                        FASTch5code = ""
                        FASTch2codeAcmp = 0
                        FASTch3codecmp = 0
                        FASTch4codecmp = 0
                        FASTch5codecmp = 0
                        Label6.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF)
                        Exit Sub
                    ElseIf eventKeyCode = System.Windows.Forms.Keys.H Then
                        Ch4Code_START = 1
                        START_List = 0
                        Ch2CodeA_START = 0
                        Ch3Code_START = 0
                        Ch5Code_START = 0
                        FASTch2code = ""
                        FASTch2codeA = ""
                        FASTch3code = ""
                        FASTch4code = ""
                        FASTch5code = ""
                        FASTch2codeAcmp = 0
                        FASTch3codecmp = 0
                        FASTch4codecmp = 0
                        FASTch5codecmp = 0
                        Label6.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
                        Exit Sub
                    End If
                    ' V builds a two-symbol code from first symbols. When one symbol is already
                    ' buffered, the next V appends and opens Form8 with FORM8_cmp = 1. Otherwise V
                    ' only appends and blanks First_Code. FASTch2code is not cleared here or by
                    ' Escape, only by a mode change.
                    If eventKeyCode = System.Windows.Forms.Keys.V Then
                        If CMPTIME = "第二鍵" Then
                            If Len(FASTch2code) = 1 Then
                                FASTch2code = FASTch2code & KeyX1
                                First_Code = Mid(FASTch2code, 1, 1)
                                FORM8_cmp = 1
                                WNo_FORM8 = WNo
                                Try
                                    WNo_FORM8 = WNo
                                    Form8.Show()
                                Catch Err As Exception
                                End Try
                                CMPTIME = "平常"
                                Label10_0.Text = "  "
                                KEYXA = "  "
                                Keyin2th = 0
                                CharRepeatCmp = 0
                                Exit Sub
                            Else
                                FASTch2code = FASTch2code & KeyX1
                                First_Code = ""
                                CMPTIME = "平常"
                                Label10_0.Text = "  "
                                KEYXA = "  "
                                Keyin2th = 0
                                CharRepeatCmp = 0
                                Exit Sub
                            End If

                        End If
                    Else
                        'shift
                        If eventKeyCode = System.Windows.Forms.Keys.ShiftKey Then
                            ' In two-character code mode, Shift closes a syllable early. At the
                            ' second-key state it acts only after ㄓ ㄔ ㄕ ㄖ ㄗ ㄘ ㄙ ㄧ ㄨ ㄩ; at the
                            ' third-key state only after ㄧ ㄨ ㄩ as the second symbol. The first
                            ' such Shift stores the syllable and sets FASTch2codeAcmp. The second
                            ' appends and then either opens Form8 (START_Code 0) or runs
                            ' TOP_FindChCodeA and empties the buffer (START_Code 1).
                            If Ch2CodeA_START = 1 Then
                                If CMPTIME = "第二鍵" AndAlso (KeyX1 = "ㄓ" Or KeyX1 = "ㄔ" Or KeyX1 = "ㄕ" Or KeyX1 = "ㄖ" Or KeyX1 = "ㄗ" Or KeyX1 = "ㄘ" Or KeyX1 = "ㄙ" Or KeyX1 = "ㄧ" Or KeyX1 = "ㄨ" Or KeyX1 = "ㄩ") Then
                                    FASTch2codeA = FASTch2codeA & KEYXA
                                    First_Code = Mid(FASTch2codeA, 1, 1)
                                    ' Label11 shows the code built so far. Enter and the arrow
                                    ' keys read it back from here.
                                    Label11.Text = FASTch2codeA
                                    If FASTch2codeAcmp = 1 Then
                                        If START_Code = 0 Then
                                            WNo_FORM8 = WNo
                                            Try
                                                WNo_FORM8 = WNo
                                                Form8.Show()
                                            Catch Err As Exception
                                            End Try
                                        Else
                                            TOP_FindChCodeA()
                                            FASTch2codeA = ""
                                        End If
                                        CMPTIME = "平常"
                                        Label10_0.Text = "  "
                                        Label10_1.Text = "  "
                                        Label10_2.Text = "  "
                                        Label10_3.Text = "  "
                                        Label2.Text = "  "
                                        KeyX1 = "空"
                                        KeyX2 = "空"
                                        KeyX3 = "空"
                                        KeyX4 = "空"
                                        KEYXA = "空"
                                        CWORD9 = "  "
                                        T1 = 0
                                        cmpENTER = "  "
                                        LastKEYcmp = 0
                                        ManyCallExit = 0
                                        Keyin2th = 0
                                        CharRepeatCmp = 0
                                        Exit Sub
                                    ElseIf FASTch2codeAcmp = 0 Then
                                        FASTch2codeAcmp = 1
                                    End If
                                    CMPTIME = "平常"
                                    Label10_0.Text = "  "
                                    Label10_1.Text = "  "
                                    Label10_2.Text = "  "
                                    Label10_3.Text = "  "
                                    Label2.Text = "  "
                                    KeyX1 = "空"
                                    KeyX2 = "空"
                                    KeyX3 = "空"
                                    KeyX4 = "空"
                                    KEYXA = "空"
                                    CWORD9 = "  "
                                    T1 = 0
                                    cmpENTER = "  "
                                    LastKEYcmp = 0
                                    ManyCallExit = 0
                                    Keyin2th = 0
                                    CharRepeatCmp = 0
                                    Exit Sub
                                ElseIf CMPTIME = "第三鍵" AndAlso (KeyX2 = "ㄧ" Or KeyX2 = "ㄨ" Or KeyX2 = "ㄩ") Then
                                    FASTch2codeA = FASTch2codeA & KEYXA
                                    First_Code = Mid(FASTch2codeA, 1, 1)
                                    Label11.Text = FASTch2codeA
                                    If FASTch2codeAcmp = 1 Then

                                        If START_Code = 0 Then
                                            WNo_FORM8 = WNo
                                            Try
                                                WNo_FORM8 = WNo
                                                Form8.Show()
                                            Catch Err As Exception
                                            End Try
                                        Else
                                            TOP_FindChCodeA()
                                            FASTch2codeA = ""
                                        End If

                                        CMPTIME = "平常"
                                        Label10_0.Text = "  "
                                        Label10_1.Text = "  "
                                        Label10_2.Text = "  "
                                        Label10_3.Text = "  "
                                        Label2.Text = "  "
                                        KeyX1 = "空"
                                        KeyX2 = "空"
                                        KeyX3 = "空"
                                        KeyX4 = "空"
                                        KEYXA = "空"
                                        CWORD9 = "  "
                                        T1 = 0
                                        cmpENTER = "  "
                                        LastKEYcmp = 0
                                        ManyCallExit = 0
                                        Keyin2th = 0
                                        CharRepeatCmp = 0
                                        Exit Sub
                                    ElseIf FASTch2codeAcmp = 0 Then
                                        FASTch2codeAcmp = 1
                                    End If
                                    CMPTIME = "平常"
                                    Label10_0.Text = "  "
                                    Label10_1.Text = "  "
                                    Label10_2.Text = "  "
                                    Label10_3.Text = "  "
                                    Label2.Text = "  "
                                    KeyX1 = "空"
                                    KeyX2 = "空"
                                    KeyX3 = "空"
                                    KeyX4 = "空"
                                    KEYXA = "空"
                                    CWORD9 = "  "
                                    T1 = 0
                                    cmpENTER = "  "
                                    LastKEYcmp = 0
                                    ManyCallExit = 0
                                    Keyin2th = 0
                                    CharRepeatCmp = 0
                                    Exit Sub
                                End If
                            End If

                            ' With SHIFT_ch3codecmp set and a three-symbol code in Label11, Shift
                            ' hands FASTch4code to the three-symbol lookup. That is Form7 outside
                            ' 3-4 character code mode and TOP_FindCh4Code inside it. Both paths
                            ' reset the four-symbol buffer.
                            If SHIFT_ch3codecmp = 1 And Len(Label11.Text) = 3 Then
                                FASTch3code = FASTch4code
                                First_Code = Mid(FASTch4code, 1, 1)
                                If START_Code4 = 0 Then

                                    SHIFT_ch3codecmp = 0
                                    FASTch3codecmp = 2
                                    FASTch4codecmp = 0
                                    FASTch4code = ""
                                    WNo_FORM7 = WNo
                                    Try
                                        WNo_FORM7 = WNo
                                        Form7.Show()
                                    Catch Err As Exception
                                    End Try
                                Else
                                    TOP_FindCh4Code()
                                    FASTch4code = ""
                                    SHIFT_ch3codecmp = 0
                                    FASTch4codecmp = 0
                                End If
                                CMPTIME = "平常"
                                Label10_0.Text = "  "
                                Label10_1.Text = "  "
                                Label10_2.Text = "  "
                                Label10_3.Text = "  "
                                Label2.Text = "  "
                                KeyX1 = "空"
                                KeyX2 = "空"
                                KeyX3 = "空"
                                KeyX4 = "空"
                                KEYXA = "空"
                                CWORD9 = "  "
                                T1 = 0
                                cmpENTER = "  "
                                LastKEYcmp = 0
                                ManyCallExit = 0
                                Keyin2th = 0
                                CharRepeatCmp = 0
                                Exit Sub
                            End If
                            ' Any Shift press not used above adds a space to Text1.
                            Text1.Text = Text1.Text & " "
                            Exit Sub
                        ElseIf eventKeyCode = System.Windows.Forms.Keys.ControlKey Then
                            ' A lone Ctrl press has to stop here. Otherwise it would reach the
                            ' catch-all branch further down, which sets CMPTIME back to 平常 and
                            ' drops a half-typed syllable before the Ctrl+NumPad key that follows.
                            Exit Sub
                        ElseIf eventKeyCode = System.Windows.Forms.Keys.Z Then
                            If eventShiftConstant = 2 Then
                                ' Two spaces is the empty value of Label10_0, so Ctrl+Z with no
                                ' symbol entered goes straight to plain Z.
                                If Label10_0.Text = "  " Then
                                ElseIf Len(Text1.Text) >= 1 Then
                                    FAST2010_KeyX1 = Label10_0.Text
                                    ' Ctrl+Z alternates between the one-record and two-record
                                    ' lookups through Ctrl_Z_Press_Two_cmp. KeyX1_One_Record_v55
                                    ' is latched on the first press and not renewed by this
                                    ' handler. Both lookups run only when START_List is 1;
                                    ' otherwise the key drops to plain Z. With Text1 empty, only
                                    ' the two-record lookup runs.
                                    If Ctrl_Z_Press_Two_cmp = 0 Then
                                        If KeyX1_One_Record_v55_cmp = 0 Then
                                            KeyX1_One_Record_v55 = Label10_0.Text
                                            KeyX1_One_Record_v55_cmp = 1
                                        End If
                                        If START_List = 1 Then
                                            TOP_FindCh_One_Record_v55()
                                            Output_All_Word_cmp = 1

                                            CMPTIME = "平常"
                                            KeyX1 = "空"
                                            Keyin2th = 0
                                            Ctrl_Z_Press_Two_cmp = 1
                                            Exit Sub
                                        End If
                                    ElseIf Ctrl_Z_Press_Two_cmp = 1 Then
                                        If KeyX1_One_Record_v55_cmp = 0 Then
                                            KeyX1_One_Record_v55 = Label10_0.Text
                                            KeyX1_One_Record_v55_cmp = 1
                                        End If
                                        If START_List = 1 Then
                                            TOP_FindCh_Two_Record_v55()
                                            Output_All_Word_cmp = 1
                                            CMPTIME = "平常"
                                            KeyX1 = "空"
                                            Keyin2th = 0
                                            Ctrl_Z_Press_Two_cmp = 0
                                            Exit Sub
                                        End If
                                    End If
                                ElseIf Len(Text1.Text) = 0 Then
                                    FAST2010_KeyX1 = Label10_0.Text
                                    If KeyX1_One_Record_v55_cmp = 0 Then
                                        KeyX1_One_Record_v55 = Label10_0.Text
                                        KeyX1_One_Record_v55_cmp = 1
                                    End If
                                    If START_List = 1 Then
                                        TOP_FindCh_Two_Record_v55()
                                        Output_All_Word_cmp = 1
                                        CMPTIME = "平常"
                                        KeyX1 = "空"
                                        Keyin2th = 0
                                        Exit Sub
                                    End If
                                End If
                            End If

                            KEYXA = "Z"
                            Z0()
                            Exit Sub
                        ElseIf eventKeyCode = System.Windows.Forms.Keys.C Then
                            ' Ctrl+C moves Text1 to the clipboard and empties it. With Text1 empty
                            ' it acts as plain C.
                            If eventShiftConstant = 2 Then
                                If Text1.Text <> "" Then
                                    My.Computer.Clipboard.Clear()
                                    My.Computer.Clipboard.SetText(Text1.Text)
                                    Text1.Text = ""
                                    Text1.Focus()
                                    eventArgs.Handled = True
                                    Exit Sub
                                End If
                            End If
                            KEYXA = "C"
                            Y0()
                            Exit Sub
                        ElseIf eventKeyCode = System.Windows.Forms.Keys.M Then

                            KEYXA = "M"
                            Uni()
                            Label2.Text = CWORD9
                            Exit Sub
                        ElseIf eventKeyCode = System.Windows.Forms.Keys.A Then
                            ' Ctrl+A toggles InputFileTextcmp. Turning it on also opens Form3 and
                            ' unlocks Text2.
                            If eventShiftConstant = 2 Then
                                If InputFileTextcmp = 0 Then
                                    InputFileTextcmp = 1
                                    Form3_Unload_cmp = 0
                                    WNo_FORM3 = WNo
                                    Form3.Show()
                                    Text2.ReadOnly = False
                                    Exit Sub
                                ElseIf InputFileTextcmp = 1 Then
                                    InputFileTextcmp = 0
                                    Exit Sub
                                End If
                            End If
                            ' While InputFileTextcmp is on, plain A hands typing to Text2 by
                            ' turning KeyPreview off. This handler then sees no keys until
                            ' KeyPreview is set again.
                            If InputFileTextcmp = 1 Then
                                Text2.Focus()
                                KeyPreview = False '不能上屏
                                Text2.ReadOnly = False
                            Else
                                KEYXA = "A" '注音符号a
                                Y1()
                            End If
                        ElseIf eventKeyCode = System.Windows.Forms.Keys.S Then
                            If eventShiftConstant = 4 Then
                                WNo_FORM11 = WNo
                                Form11.Show()
                            Else
                                KEYXA = "S"
                                ' When Form11 flags it, SET_List1_Word runs and
                                ' Output_All_Word_cmp is set to 1 before Y2.
                                If Form11.SET_List1_Word_cmp = 1 Then
                                    Form11.SET_List1_Word()
                                    Output_All_Word_cmp = 1
                                End If
                                Y2()
                            End If
                            Exit Sub
                        ElseIf eventKeyCode = System.Windows.Forms.Keys.D Then
                            KEYXA = "D"
                            Y3()
                        ElseIf eventKeyCode = System.Windows.Forms.Keys.E Then
                            If Text1.Text = "" Then
                                Exit Sub
                            End If

                            ' The window WNo is brought forward and given 20 ms before anything is
                            ' sent. Activate then takes focus back so the next word can be typed
                            ' here.
                            SetForegroundWindow(WNo)
                            Sleep(20)
                            ' SendWait types Text1 as keystrokes; +, ^, % and ~ go in braces so
                            ' they are not read as Shift, Ctrl, Alt and Enter. Parentheses and
                            ' braces are still commands. The PageUp route pastes through the
                            ' clipboard instead.
                            Try
                                System.Windows.Forms.SendKeys.SendWait(System.Text.RegularExpressions.Regex.Replace(Text1.Text, "[+^%~]", "{$0}"))
                            Catch Err As Exception
                            End Try
                            Activate()
                            TypeWord = TypeWord - 1
                            Text1.Text = ""
                            Output_All_Word_cmp = 1
                            Exit Sub
                        ElseIf eventKeyCode = System.Windows.Forms.Keys.PageUp Then
                            If Text1.Text = "" Then
                                Exit Sub
                            End If
                            ' ListRecord keeps the sent text so Ctrl+X can put it back into Text1.
                            ListRecord = Text1.Text
                            SetForegroundWindow(WNo)
                            Sleep(20)
                            Try
                                ' The clipboard's earlier content is replaced. Any clipboard or
                                ' SendKeys exception is dropped, and the rest of the send still
                                ' runs.
                                My.Computer.Clipboard.Clear()
                                My.Computer.Clipboard.SetText(Text1.Text)
                                SendKeys.SendWait("^v")
                            Catch Err As Exception
                            End Try
                            Activate()
                            TypeWord = TypeWord - 1
                            Text1.Text = ""
                            Output_All_Word_cmp = 1
                            ' Form3_Unload_cmp is set to 0 each time Form3 is opened from this
                            ' form, and the sent text then goes to its list. Otherwise
                            ' HomeListCount1 is reset instead.
                            If Form3_Unload_cmp = 0 Then
                                Form3.List2.Items.Add(ListRecord)
                                Exit Sub

                            End If
                            HomeListCount1 = 0
                            Exit Sub
                            'Esc
                        ElseIf eventKeyCode = System.Windows.Forms.Keys.Escape Then
                            ' Escape drops the syllable, the candidates and every short-code
                            ' buffer except FASTch2code.
                            CMPTIME = "平常"
                            Label10_0.Text = "  "
                            Label10_1.Text = "  "
                            Label10_2.Text = "  "
                            Label10_3.Text = "  "
                            Label2.Text = "  "
                            KeyX1 = "空"
                            KeyX2 = "空"
                            KeyX3 = "空"
                            KeyX4 = "空"
                            KEYXA = "空"
                            CWORD9 = "  "
                            T1 = 0
                            cmpENTER = "  "
                            LastKEYcmp = 0
                            ManyCallExit = 0
                            Keyin2th = 0
                            CharRepeatCmp = 0
                            FASTch2codeA = ""
                            FASTch3code = ""
                            FASTch4code = ""
                            FASTch5code = ""
                            FASTch2codeAcmp = 0
                            FASTch3codecmp = 0
                            FASTch4codecmp = 0
                            FASTch5codecmp = 0
                            Label11.Text = ""
                            CMPSPACE = 0
                            Exit Sub
                        ElseIf eventKeyCode = System.Windows.Forms.Keys.X Then
                            ' Ctrl+X puts the last sent text back, but only when ListRecord is not
                            ' empty. Alt+X hides the form and shows NotifyIcon1 in place of
                            ' NotifyIcon2. Plain X appends FAST again.
                            If eventShiftConstant = 2 Then
                                If ListRecord <> "" Then
                                    Text1.Text = ListRecord
                                    Exit Sub
                                End If
                            ElseIf eventShiftConstant = 4 Then
                                NotifyIcon2.Visible = False
                                NotifyIcon1.Visible = True
                                Me.Visible = False
                                Exit Sub
                            Else
                                Text1.Text = Text1.Text & FAST
                                Exit Sub
                            End If
                        Else
                            If eventKeyCode = 34 Then 'Page Down
                                ' In the idle state PageDown opens Form8 for the last character of
                                ' Text1. When Text1 is empty, FAST keeps whatever value it had
                                ' before.
                                If CMPTIME = "平常" Then
                                    If Text1.Text <> "" Then
                                        FAST = Mid(Text1.Text, Len(Text1.Text), 1)
                                    End If
                                    WNo_FORM8 = WNo
                                    Try
                                        WNo_FORM8 = WNo
                                        Form8.Show()
                                    Catch Err As Exception
                                    End Try
                                    Exit Sub
                                ElseIf CMPTIME = "第二鍵" Then
                                    '用FAST尋找
                                    If FAST2010_2_and_CODE = 1 Then
                                        If KeyX1 <> "" Then
                                            If Len(Text1.Text) >= 1 Then
                                                FAST2010_3_and_CODE = 1
                                                FAST2010_and_CODE = Mid(Text1.Text, Len(Text1.Text), 1)
                                                FAST2010_KeyX1 = KeyX1
                                                FAST = FAST2010_and_CODE
                                                WNo_FORM8 = WNo
                                                Try
                                                    WNo_FORM8 = WNo
                                                    Form8.Show()
                                                Catch Err As Exception
                                                End Try
                                            End If
                                            Exit Sub
                                        End If
                                    End If
                                    ' In the second-key state PageDown drops the single entered
                                    ' symbol and returns to 平常. In the third- and fourth-key
                                    ' states it removes only the last symbol, steps CMPTIME back
                                    ' one state and rebuilds KEYXA from the remaining slots.
                                    CMPTIME = "平常"
                                    Label10_0.Text = "  "
                                    KEYXA = "  "
                                    Keyin2th = 0
                                    CharRepeatCmp = 0
                                    Exit Sub
                                ElseIf CMPTIME = "第三鍵" Then
                                    CMPTIME = "第二鍵"
                                    Label10_1.Text = "  "
                                    KEYXA = KeyX1
                                    Keyin2th = 0
                                    CharRepeatCmp = 0
                                    Exit Sub
                                ElseIf CMPTIME = "第四鍵" Then
                                    CMPTIME = "第三鍵"
                                    Label10_2.Text = "  "
                                    KEYXA = KeyX1 & KeyX2
                                    Keyin2th = 0
                                    CharRepeatCmp = 0
                                    Exit Sub
                                End If

                            ElseIf eventKeyCode = System.Windows.Forms.Keys.Q Then
                                ' Q steps between modes, and the first matching branch wins.
                                ' Two-character code on → all off. 3-4 character code (or
                                ' FindCh_One_Record_v54_cmp) → all off. Any short-code mode → off.
                                ' Idle with codes off → two-character code on. Because code mode
                                ' is tested first, Q in that mode turns it off even mid-syllable.
                                ' Otherwise, mid-syllable, Q removes the last symbol the way
                                ' PageDown does.
                                If START_Code = 1 Then
                                    List1.Items.Clear()
                                    START_Code = 0
                                    START_Code4 = 0
                                    Label20.BackColor = Label12.BackColor
                                    Label18.BackColor = Label12.BackColor
                                    Ch2CodeA_START = 0
                                    Ch3Code_START = 0
                                    Ch4Code_START = 0
                                    Ch5Code_START = 0
                                    FASTch2code = ""
                                    FASTch2codeA = ""
                                    FASTch3code = ""
                                    FASTch4code = ""
                                    FASTch5code = ""
                                    FASTch2codeAcmp = 0
                                    FASTch3codecmp = 0
                                    FASTch4codecmp = 0
                                    FASTch5codecmp = 0
                                    Label6.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
                                    Label11.BackColor = Label12.BackColor
                                    START_List = 1
                                    List1.Items.Add("關閉二字詞")
                                    List1.Items.Add("編碼輸入")
                                    Text1.Focus()
                                    Text1.SelectionStart = Len(Text1.Text)
                                    Exit Sub
                                ElseIf START_Code4 = 1 Or FindCh_One_Record_v54_cmp = 1 Then
                                    List1.Items.Clear()
                                    START_Code4 = 0
                                    START_Code = 0
                                    Label18.BackColor = Label12.BackColor
                                    Label20.BackColor = Label12.BackColor
                                    Ch4Code_START = 0
                                    Ch2CodeA_START = 0
                                    Ch3Code_START = 0
                                    Ch5Code_START = 0
                                    FASTch2code = ""
                                    FASTch2codeA = ""
                                    FASTch3code = ""
                                    FASTch4code = ""
                                    FASTch5code = ""
                                    FASTch2codeAcmp = 0
                                    FASTch3codecmp = 0
                                    FASTch4codecmp = 0
                                    FASTch5codecmp = 0
                                    Label6.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)

                                    Label11.BackColor = Label12.BackColor
                                    START_List = 1
                                    FindCh_One_Record_v54_cmp = 0
                                    List1.Items.Add("關閉")
                                    List1.Items.Add("三四字詞")
                                    List1.Items.Add("編碼輸入")
                                    Text1.Focus()
                                    Text1.SelectionStart = Len(Text1.Text)
                                    Exit Sub
                                ElseIf Ch2CodeA_START = 1 Or Ch3Code_START = 1 Or Ch4Code_START = 1 Or Ch5Code_START = 1 Then
                                    Ch2CodeA_START = 0
                                    Ch3Code_START = 0
                                    Ch4Code_START = 0
                                    Ch5Code_START = 0
                                    FASTch2code = ""
                                    FASTch2codeA = ""
                                    FASTch3code = ""
                                    FASTch4code = ""
                                    FASTch5code = ""
                                    FASTch2codeAcmp = 0
                                    FASTch3codecmp = 0
                                    FASTch4codecmp = 0
                                    FASTch5codecmp = 0
                                    Label6.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
                                    START_List = 1
                                    Exit Sub
                                ElseIf CMPTIME = "平常" And START_Code = 0 Then
                                    List1.Items.Clear()
                                    START_Code = 1
                                    START_Code4 = 0
                                    Label20.BackColor = System.Drawing.Color.Yellow
                                    Label18.BackColor = Label12.BackColor
                                    Ch2CodeA_START = 1
                                    Ch4Code_START = 0
                                    Label6.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF80)
                                    Label11.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF80)
                                    Output_All_Word_cmp = 1
                                    START_List = 0
                                    List1.Items.Add("開啟編碼")
                                    List1.Items.Add(" ")
                                    List1.Items.Add("二字詞")
                                    List1.Items.Add("編碼輸入")

                                    Text1.Focus()
                                    Text1.SelectionStart = Len(Text1.Text)
                                    Ch3Code_START = 0
                                    Ch4Code_START = 0
                                    Ch5Code_START = 0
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
                                ElseIf CMPTIME = "第三鍵" Then
                                    CMPTIME = "第二鍵"
                                    Label10_1.Text = "  "
                                    KEYXA = KeyX1
                                    Keyin2th = 0
                                    CharRepeatCmp = 0
                                    Exit Sub
                                ElseIf CMPTIME = "第四鍵" Then
                                    CMPTIME = "第三鍵"
                                    Label10_2.Text = "  "
                                    KEYXA = KeyX1 & KeyX2
                                    Keyin2th = 0
                                    CharRepeatCmp = 0
                                    Exit Sub

                                End If
                            ElseIf eventKeyCode = 8 Then
                                ' Backspace only raises BackSpace1 here and then runs on to the
                                ' catch-all below. That branch resets CMPTIME and unlocks Text1,
                                ' so the text box deletes the character itself. With Text1 empty
                                ' the flag is cleared at once and nothing else happens.
                                BackSpace1 = 1
                                If Text1.Text = "" Then
                                    BackSpace1 = 0
                                    Exit Sub
                                End If
                            End If
                            ' Alt+W clears Text1. Plain W deletes its last character and marks the
                            ' text as settled.
                            If eventKeyCode = System.Windows.Forms.Keys.W Then
                                If eventShiftConstant = 4 Then
                                    Text1.Text = ""
                                Else
                                    BackSpace1 = 1
                                    If Text1.Text = "" Then
                                        BackSpace1 = 0
                                        Exit Sub
                                    End If
                                    Text1Len = Len(Text1.Text)
                                    If Text1Len = 0 Then
                                        Exit Sub
                                    End If
                                    Text1.Text = Mid(Text1.Text, 1, Text1Len - 1)
                                    Output_All_Word_cmp = 1
                                    Exit Sub
                                End If
                            ElseIf eventKeyCode = 46 Then
                                WNo_FORM5 = WNo
                                Form5.Show()
                                Exit Sub
                            ElseIf eventKeyCode = 35 Then
                                Form3_Unload_cmp = 0
                                WNo_FORM3 = WNo
                                Form3.Show()
                                Exit Sub
                            ElseIf eventKeyCode = 219 Then
                                If Len(Text1.Text) >= 2 Then
                                    FAST2010 = Mid(Text1.Text, Len(Text1.Text) - 1, 2)
                                    TOP_Find_Two_Word_2012_v53()
                                    Output_All_Word_cmp = 1
                                    Exit Sub
                                End If
                            ElseIf eventKeyCode = 221 Then
                                If Len(Text1.Text) >= 3 Then
                                    FAST2010 = Mid(Text1.Text, Len(Text1.Text) - 2, 3)
                                    TOP_Find_Three_Word_2012_v53()
                                    Output_All_Word_cmp = 1
                                    Exit Sub
                                End If
                            ElseIf eventKeyCode = 49 Then
                                If eventShiftConstant = 4 Then
                                    Text1.Text = Text1.Text & "好"
                                    FAST = "好"
                                    X1()
                                    Exit Sub
                                Else
                                    Text1.Text = Text1.Text & "我"
                                    FAST = "我"
                                    X1()
                                    Exit Sub
                                End If
                            ElseIf eventKeyCode = 50 Then
                                If eventShiftConstant = 4 Then
                                    Text1.Text = Text1.Text & "就"
                                    FAST = "就"
                                    X1()
                                    Exit Sub
                                Else
                                    Text1.Text = Text1.Text & "你"
                                    FAST = "你"
                                    X1()
                                    Exit Sub
                                End If
                            ElseIf eventKeyCode = 51 Then
                                If eventShiftConstant = 4 Then
                                    Text1.Text = Text1.Text & "只"
                                    FAST = "只"
                                    X1()
                                    Exit Sub
                                Else
                                    Text1.Text = Text1.Text & "他"
                                    FAST = "他"
                                    X1()
                                    Exit Sub
                                End If
                            ElseIf eventKeyCode = 52 Then
                                If eventShiftConstant = 4 Then
                                    Text1.Text = Text1.Text & "先"
                                    FAST = "先"
                                    X1()
                                    Exit Sub
                                Else
                                    Text1.Text = Text1.Text & "的"
                                    FAST = "的"
                                    X1()
                                    Exit Sub
                                End If
                            ElseIf eventKeyCode = 53 Then
                                If eventShiftConstant = 4 Then
                                    Text1.Text = Text1.Text & "在"
                                    FAST = "在"
                                    X1()
                                    Exit Sub
                                Else
                                    Text1.Text = Text1.Text & "是"
                                    FAST = "是"
                                    X1()
                                    Exit Sub
                                End If
                            ElseIf eventKeyCode = 54 Then
                                If eventShiftConstant = 4 Then
                                    Text1.Text = Text1.Text & "再"
                                    FAST = "再"
                                    X1()
                                    Exit Sub
                                Else
                                    Text1.Text = Text1.Text & "不"
                                    FAST = "不"
                                    X1()
                                    Exit Sub
                                End If
                            ElseIf eventKeyCode = 55 Then
                                If eventShiftConstant = 4 Then
                                    Text1.Text = Text1.Text & "各"
                                    FAST = "各"
                                    X1()
                                    Exit Sub
                                Else
                                    Text1.Text = Text1.Text & "要"
                                    FAST = "要"
                                    X1()
                                    Exit Sub
                                End If
                            ElseIf eventKeyCode = 56 Then
                                If eventShiftConstant = 4 Then
                                    Text1.Text = Text1.Text & "個"
                                    FAST = "個"
                                    X1()
                                    Exit Sub
                                Else
                                    Text1.Text = Text1.Text & "又"
                                    FAST = "又"
                                    X1()
                                    Exit Sub
                                End If
                            ElseIf eventKeyCode = 57 Then
                                If eventShiftConstant = 4 Then
                                    Text1.Text = Text1.Text & "但"
                                    FAST = "但"
                                    X1()
                                    Exit Sub
                                Else
                                    Text1.Text = Text1.Text & "也"
                                    FAST = "也"
                                    X1()
                                    Exit Sub
                                End If
                            ElseIf eventKeyCode = 32 Then
                                ProcSpace()
                                Exit Sub
                            ElseIf eventKeyCode = 103 Then
                                ' In three-, four- or five-symbol code mode, Ctrl+NumPad7 enters ㄆ
                                ' directly as the first symbol and moves to the second-key state.
                                ' The other digits map the same way: 8 ㄈ, 9 ㄊ, 4 ㄌ, 5 ㄎ, 6 ㄐ, 1 ㄒ,
                                ' 2 ㄔ, 3 ㄖ, 0 ㄘ.
                                If Ch3Code_START = 1 And eventShiftConstant = 2 Then
                                    KeyX1 = "ㄆ"
                                    CMPTIME = "第二鍵"
                                    Label10_0.Text = "ㄆ"
                                    Exit Sub
                                ElseIf Ch4Code_START = 1 And eventShiftConstant = 2 Then
                                    KeyX1 = "ㄆ"
                                    CMPTIME = "第二鍵"
                                    Label10_0.Text = "ㄆ"
                                    Exit Sub
                                ElseIf Ch5Code_START = 1 And eventShiftConstant = 2 Then
                                    KeyX1 = "ㄆ"
                                    CMPTIME = "第二鍵"
                                    Label10_0.Text = "ㄆ"
                                    Exit Sub
                                ElseIf Keyin2th = 1 Then
                                    If eventShiftConstant = 2 Then
                                        If CMPTIME = "第三鍵" Then
                                            Label10_1.Text = "ㄚ"
                                            KeyX2 = "ㄚ"
                                            KEYXA = KeyX1 & KeyX2
                                            Exit Sub
                                        ElseIf CMPTIME = "第四鍵" Then
                                            Label10_2.Text = "ㄚ"
                                            KeyX3 = "ㄚ"
                                            KEYXA = KeyX1 & KeyX2 & KeyX3
                                            Exit Sub
                                        End If
                                    ElseIf eventShiftConstant = 0 Then
                                        Exit Sub
                                    End If
                                End If
                                ' Ctrl+NumPad7 appends FASTX7. Alt+NumPad7 appends FASTX16 while
                                ' Ctrl_NumPad_Change_cmp is 0. Each NumPad n pairs FASTXn with
                                ' Ctrl and FASTX(n+9) with Alt, so NumPad1 uses FASTX1 and
                                ' FASTX10.
                                If eventShiftConstant = 2 Then
                                    Text1.Text = Text1.Text & FASTX7
                                    Label5.Text = " "
                                    Output_All_Word_cmp = 1
                                    Exit Sub
                                ElseIf eventShiftConstant = 4 Then
                                    If Ctrl_NumPad_Change_cmp = 0 Then
                                        Text1.Text = Text1.Text & FASTX16
                                        Label5.Text = " "
                                        Output_All_Word_cmp = 1
                                        Exit Sub
                                    ElseIf Ctrl_NumPad_Change_cmp = 1 Then
                                        ' With Ctrl_NumPad_Change_cmp at 1, Alt+NumPad n takes
                                        ' List1 item TopIndex + n - 1, counted from the first
                                        ' visible row. For NumPad7 with TopIndex 10 that is item
                                        ' 16.
                                        If List1.Items.Count >= 7 Then
                                            ' Output_All_Word_cmp = 0 means the last character of
                                            ' Text1 is still open, so the chosen candidate
                                            ' replaces it. A value of 1 means the text is settled
                                            ' and the candidate is appended. With Text1 = "我們" and
                                            ' the flag at 0, picking "門" gives "我門"; with the flag
                                            ' at 1 it gives "我們門". Either way the flag ends at 1.
                                            If Output_All_Word_cmp = 0 Then
                                                If Text1.Text.Length > 0 Then
                                                    Text1.Text = Mid(Text1.Text, 1, Text1.Text.Length - 1) & List1.Items(List1.TopIndex + 6)
                                                    Label5.Text = " "
                                                End If
                                            End If
                                            If Output_All_Word_cmp = 1 Then
                                                Text1.Text = Text1.Text & List1.Items(List1.TopIndex + 6)
                                                Label5.Text = " "
                                            End If
                                            Output_All_Word_cmp = 1
                                            ' After a candidate is taken, a Label11 code of one or
                                            ' two symbols is dropped together with the three-,
                                            ' four- and five-symbol buffers. Codes of three or
                                            ' more symbols are kept for the next pick.
                                            If Len(Label11.Text) = 1 Or Len(Label11.Text) = 2 Then
                                                Label11.Text = ""
                                                FASTch3code = ""
                                                FASTch4code = ""
                                                FASTch5code = ""
                                                FASTch3codecmp = 0
                                                FASTch4codecmp = 0
                                                FASTch5codecmp = 0
                                            End If
                                            Exit Sub
                                        End If
                                    End If
                                End If
                                ' Ctrl+Alt picks the same row whatever Ctrl_NumPad_Change_cmp
                                ' holds. If the list has too few items it falls back to Proc7, as
                                ' if no modifier were held.
                                If eventShiftConstant = 6 Then
                                    If List1.Items.Count >= 7 Then
                                        If Output_All_Word_cmp = 0 Then
                                            If Text1.Text.Length > 0 Then
                                                Text1.Text = Mid(Text1.Text, 1, Text1.Text.Length - 1) & List1.Items(List1.TopIndex + 6)
                                                Label5.Text = " "
                                            End If
                                        End If
                                        If Output_All_Word_cmp = 1 Then
                                            Text1.Text = Text1.Text & List1.Items(List1.TopIndex + 6)
                                            Label5.Text = " "
                                        End If
                                        Output_All_Word_cmp = 1
                                        If Len(Label11.Text) = 1 Or Len(Label11.Text) = 2 Then
                                            Label11.Text = ""
                                            FASTch3code = ""
                                            FASTch4code = ""
                                            FASTch5code = ""
                                            FASTch3codecmp = 0
                                            FASTch4codecmp = 0
                                            FASTch5codecmp = 0
                                            Exit Sub
                                        End If
                                    Else
                                        Proc7()
                                        Exit Sub
                                    End If
                                Else
                                    Proc7()
                                    Exit Sub
                                End If
                                Exit Sub
                            ElseIf eventKeyCode = 104 Then
                                ' NumPad8 follows the NumPad7 pattern: ㄈ as a code's first symbol,
                                ' ㄛ as final, FASTX8/FASTX17, row TopIndex + 7, fallback Proc8.
                                If Ch3Code_START = 1 And eventShiftConstant = 2 Then
                                    KeyX1 = "ㄈ"
                                    CMPTIME = "第二鍵"
                                    Label10_0.Text = "ㄈ"
                                    Exit Sub
                                ElseIf Ch4Code_START = 1 And eventShiftConstant = 2 Then
                                    KeyX1 = "ㄈ"
                                    CMPTIME = "第二鍵"
                                    Label10_0.Text = "ㄈ"
                                    Exit Sub
                                ElseIf Ch5Code_START = 1 And eventShiftConstant = 2 Then
                                    KeyX1 = "ㄈ"
                                    CMPTIME = "第二鍵"
                                    Label10_0.Text = "ㄈ"
                                    Exit Sub
                                ElseIf Keyin2th = 1 Then
                                    If eventShiftConstant = 2 Then
                                        If CMPTIME = "第三鍵" Then
                                            Label10_1.Text = "ㄛ"
                                            KeyX2 = "ㄛ"
                                            KEYXA = KeyX1 & KeyX2
                                            Exit Sub
                                        ElseIf CMPTIME = "第四鍵" Then
                                            Label10_2.Text = "ㄛ"
                                            KeyX3 = "ㄛ"
                                            KEYXA = KeyX1 & KeyX2 & KeyX3
                                            Exit Sub
                                        End If
                                    ElseIf eventShiftConstant = 0 Then
                                        Exit Sub
                                    End If
                                End If
                                If eventShiftConstant = 2 Then
                                    Text1.Text = Text1.Text & FASTX8
                                    Label5.Text = " "
                                    Output_All_Word_cmp = 1
                                    Exit Sub
                                ElseIf eventShiftConstant = 4 Then
                                    If Ctrl_NumPad_Change_cmp = 0 Then
                                        Text1.Text = Text1.Text & FASTX17
                                        Label5.Text = " "
                                        Output_All_Word_cmp = 1
                                        Exit Sub
                                    ElseIf Ctrl_NumPad_Change_cmp = 1 Then
                                        If List1.Items.Count >= 8 Then
                                            If Output_All_Word_cmp = 0 Then
                                                If Text1.Text.Length > 0 Then
                                                    Text1.Text = Mid(Text1.Text, 1, Text1.Text.Length - 1) & List1.Items(List1.TopIndex + 7)
                                                    Label5.Text = " "
                                                End If
                                            End If
                                            If Output_All_Word_cmp = 1 Then
                                                Text1.Text = Text1.Text & List1.Items(List1.TopIndex + 7)
                                                Label5.Text = " "
                                            End If
                                            Output_All_Word_cmp = 1
                                            If Len(Label11.Text) = 1 Or Len(Label11.Text) = 2 Then
                                                Label11.Text = ""
                                                FASTch3code = ""
                                                FASTch4code = ""
                                                FASTch5code = ""
                                                FASTch3codecmp = 0
                                                FASTch4codecmp = 0
                                                FASTch5codecmp = 0
                                                Exit Sub
                                            End If
                                            Exit Sub
                                        End If
                                    End If
                                End If
                                If eventShiftConstant = 6 Then
                                    If List1.Items.Count >= 8 Then
                                        If Output_All_Word_cmp = 0 Then
                                            If Text1.Text.Length > 0 Then
                                                Text1.Text = Mid(Text1.Text, 1, Text1.Text.Length - 1) & List1.Items(List1.TopIndex + 7)
                                                Label5.Text = " "
                                            End If
                                        End If
                                        If Output_All_Word_cmp = 1 Then
                                            Text1.Text = Text1.Text & List1.Items(List1.TopIndex + 7)
                                            Label5.Text = " "
                                        End If
                                        Output_All_Word_cmp = 1
                                        If Len(Label11.Text) = 1 Or Len(Label11.Text) = 2 Then
                                            Label11.Text = ""
                                            FASTch3code = ""
                                            FASTch4code = ""
                                            FASTch5code = ""
                                            FASTch3codecmp = 0
                                            FASTch4codecmp = 0
                                            FASTch5codecmp = 0
                                            Exit Sub
                                        End If
                                    Else
                                        Proc8()
                                        Exit Sub
                                    End If
                                Else
                                    Proc8()
                                    Exit Sub
                                End If
                                Exit Sub
                            ElseIf eventKeyCode = 105 Then
                                ' NumPad9: ㄊ first symbol, ㄜ final, FASTX9/FASTX18, row TopIndex +
                                ' 8, fallback Proc9.
                                If Ch3Code_START = 1 And eventShiftConstant = 2 Then
                                    KeyX1 = "ㄊ"
                                    CMPTIME = "第二鍵"
                                    Label10_0.Text = "ㄊ"
                                    Exit Sub
                                ElseIf Ch4Code_START = 1 And eventShiftConstant = 2 Then
                                    KeyX1 = "ㄊ"
                                    CMPTIME = "第二鍵"
                                    Label10_0.Text = "ㄊ"
                                    Exit Sub
                                ElseIf Ch5Code_START = 1 And eventShiftConstant = 2 Then
                                    KeyX1 = "ㄊ"
                                    CMPTIME = "第二鍵"
                                    Label10_0.Text = "ㄊ"
                                    Exit Sub
                                ElseIf Keyin2th = 1 Then
                                    If eventShiftConstant = 2 Then
                                        If CMPTIME = "第三鍵" Then
                                            Label10_1.Text = "ㄜ"
                                            KeyX2 = "ㄜ"
                                            KEYXA = KeyX1 & KeyX2
                                            Exit Sub
                                        ElseIf CMPTIME = "第四鍵" Then
                                            Label10_2.Text = "ㄜ"
                                            KeyX3 = "ㄜ"
                                            KEYXA = KeyX1 & KeyX2 & KeyX3
                                            Exit Sub
                                        End If
                                    ElseIf eventShiftConstant = 0 Then
                                        Exit Sub
                                    End If
                                End If
                                If eventShiftConstant = 2 Then
                                    Text1.Text = Text1.Text & FASTX9
                                    Label5.Text = " "
                                    Output_All_Word_cmp = 1
                                    Exit Sub
                                ElseIf eventShiftConstant = 4 Then
                                    If Ctrl_NumPad_Change_cmp = 0 Then
                                        Text1.Text = Text1.Text & FASTX18
                                        Label5.Text = " "
                                        Output_All_Word_cmp = 1
                                        Exit Sub
                                    ElseIf Ctrl_NumPad_Change_cmp = 1 Then
                                        If List1.Items.Count >= 9 Then
                                            If Output_All_Word_cmp = 0 Then
                                                If Text1.Text.Length > 0 Then
                                                    Text1.Text = Mid(Text1.Text, 1, Text1.Text.Length - 1) & List1.Items(List1.TopIndex + 8)
                                                    Label5.Text = " "
                                                End If
                                            End If
                                            If Output_All_Word_cmp = 1 Then
                                                Text1.Text = Text1.Text & List1.Items(List1.TopIndex + 8)
                                                Label5.Text = " "
                                            End If
                                            Output_All_Word_cmp = 1
                                            If Len(Label11.Text) = 1 Or Len(Label11.Text) = 2 Then
                                                Label11.Text = ""
                                                FASTch3code = ""
                                                FASTch4code = ""
                                                FASTch5code = ""
                                                FASTch3codecmp = 0
                                                FASTch4codecmp = 0
                                                FASTch5codecmp = 0
                                                Exit Sub
                                            End If
                                            Exit Sub
                                        End If
                                    End If
                                End If
                                If eventShiftConstant = 6 Then
                                    If List1.Items.Count >= 9 Then
                                        If Output_All_Word_cmp = 0 Then
                                            If Text1.Text.Length > 0 Then
                                                Text1.Text = Mid(Text1.Text, 1, Text1.Text.Length - 1) & List1.Items(List1.TopIndex + 8)
                                                Label5.Text = " "
                                            End If
                                        End If
                                        If Output_All_Word_cmp = 1 Then
                                            Text1.Text = Text1.Text & List1.Items(List1.TopIndex + 8)
                                            Label5.Text = " "
                                        End If
                                        Output_All_Word_cmp = 1
                                        If Len(Label11.Text) = 1 Or Len(Label11.Text) = 2 Then
                                            Label11.Text = ""
                                            FASTch3code = ""
                                            FASTch4code = ""
                                            FASTch5code = ""
                                            FASTch3codecmp = 0
                                            FASTch4codecmp = 0
                                            FASTch5codecmp = 0
                                            Exit Sub
                                        End If
                                    Else
                                        Proc9()
                                        Exit Sub
                                    End If
                                Else
                                    Proc9()
                                    Exit Sub
                                End If
                                Exit Sub
                            ElseIf eventKeyCode = 100 Then
                                ' NumPad4: ㄌ first symbol, ㄢ final, FASTX4/FASTX13, row TopIndex +
                                ' 3, fallback Proc4.
                                If Ch3Code_START = 1 And eventShiftConstant = 2 Then
                                    KeyX1 = "ㄌ"
                                    CMPTIME = "第二鍵"
                                    Label10_0.Text = "ㄌ"
                                    Exit Sub
                                ElseIf Ch4Code_START = 1 And eventShiftConstant = 2 Then
                                    KeyX1 = "ㄌ"
                                    CMPTIME = "第二鍵"
                                    Label10_0.Text = "ㄌ"
                                    Exit Sub
                                ElseIf Ch5Code_START = 1 And eventShiftConstant = 2 Then
                                    KeyX1 = "ㄌ"
                                    CMPTIME = "第二鍵"
                                    Label10_0.Text = "ㄌ"
                                    Exit Sub
                                ElseIf Keyin2th = 1 Then
                                    If eventShiftConstant = 2 Then
                                        If CMPTIME = "第三鍵" Then
                                            Label10_1.Text = "ㄢ"
                                            KeyX2 = "ㄢ"
                                            KEYXA = KeyX1 & KeyX2
                                            Exit Sub
                                        ElseIf CMPTIME = "第四鍵" Then
                                            Label10_2.Text = "ㄢ"
                                            KeyX3 = "ㄢ"
                                            KEYXA = KeyX1 & KeyX2 & KeyX3
                                            Exit Sub
                                        End If
                                    ElseIf eventShiftConstant = 0 Then
                                        Exit Sub
                                    End If
                                End If
                                If eventShiftConstant = 2 Then
                                    Text1.Text = Text1.Text & FASTX4
                                    Label5.Text = " "
                                    Output_All_Word_cmp = 1
                                    Exit Sub
                                ElseIf eventShiftConstant = 4 Then
                                    If Ctrl_NumPad_Change_cmp = 0 Then
                                        Text1.Text = Text1.Text & FASTX13
                                        Label5.Text = " "
                                        Output_All_Word_cmp = 1
                                        Exit Sub
                                    ElseIf Ctrl_NumPad_Change_cmp = 1 Then
                                        If List1.Items.Count >= 4 Then
                                            If Output_All_Word_cmp = 0 Then
                                                If Text1.Text.Length > 0 Then
                                                    Text1.Text = Mid(Text1.Text, 1, Text1.Text.Length - 1) & List1.Items(List1.TopIndex + 3)
                                                    Label5.Text = " "
                                                End If
                                            End If
                                            If Output_All_Word_cmp = 1 Then
                                                Text1.Text = Text1.Text & List1.Items(List1.TopIndex + 3)
                                                Label5.Text = " "
                                            End If
                                            Output_All_Word_cmp = 1
                                            If Len(Label11.Text) = 1 Or Len(Label11.Text) = 2 Then
                                                Label11.Text = ""
                                                FASTch3code = ""
                                                FASTch4code = ""
                                                FASTch5code = ""
                                                FASTch3codecmp = 0
                                                FASTch4codecmp = 0
                                                FASTch5codecmp = 0
                                                Exit Sub
                                            End If
                                            Exit Sub
                                        End If
                                    End If
                                End If
                                ' Ctrl+Alt+NumPad4 does nothing. The fourth row is reached with
                                ' Ctrl+Alt+NumPad/ instead.
                                If eventShiftConstant = 6 Then
                                    Exit Sub
                                Else
                                    Proc4()
                                    Exit Sub
                                End If
                                Exit Sub
                            ElseIf eventKeyCode = 101 Then
                                ' NumPad5: ㄎ first symbol, ㄣ final, FASTX5/FASTX14, row TopIndex +
                                ' 4, fallback Proc5.
                                If Ch3Code_START = 1 And eventShiftConstant = 2 Then
                                    KeyX1 = "ㄎ"
                                    CMPTIME = "第二鍵"
                                    Label10_0.Text = "ㄎ"
                                    Exit Sub
                                ElseIf Ch4Code_START = 1 And eventShiftConstant = 2 Then
                                    KeyX1 = "ㄎ"
                                    CMPTIME = "第二鍵"
                                    Label10_0.Text = "ㄎ"
                                    Exit Sub
                                ElseIf Ch5Code_START = 1 And eventShiftConstant = 2 Then
                                    KeyX1 = "ㄎ"
                                    CMPTIME = "第二鍵"
                                    Label10_0.Text = "ㄎ"
                                    Exit Sub
                                ElseIf Keyin2th = 1 Then
                                    If eventShiftConstant = 2 Then
                                        If CMPTIME = "第三鍵" Then
                                            Label10_1.Text = "ㄣ"
                                            KeyX2 = "ㄣ"
                                            KEYXA = KeyX1 & KeyX2
                                            Exit Sub
                                        ElseIf CMPTIME = "第四鍵" Then
                                            Label10_2.Text = "ㄣ"
                                            KeyX3 = "ㄣ"
                                            KEYXA = KeyX1 & KeyX2 & KeyX3
                                            Exit Sub
                                        End If
                                    ElseIf eventShiftConstant = 0 Then
                                        Exit Sub
                                    End If
                                End If
                                If eventShiftConstant = 2 Then
                                    Text1.Text = Text1.Text & FASTX5
                                    Label5.Text = " "
                                    Output_All_Word_cmp = 1
                                    Exit Sub
                                ElseIf eventShiftConstant = 4 Then
                                    If Ctrl_NumPad_Change_cmp = 0 Then
                                        Text1.Text = Text1.Text & FASTX14
                                        Label5.Text = " "
                                        Output_All_Word_cmp = 1
                                        Exit Sub
                                    ElseIf Ctrl_NumPad_Change_cmp = 1 Then
                                        If List1.Items.Count >= 5 Then
                                            If Output_All_Word_cmp = 0 Then
                                                If Text1.Text.Length > 0 Then
                                                    Text1.Text = Mid(Text1.Text, 1, Text1.Text.Length - 1) & List1.Items(List1.TopIndex + 4)
                                                    Label5.Text = " "
                                                End If
                                            End If
                                            If Output_All_Word_cmp = 1 Then
                                                Text1.Text = Text1.Text & List1.Items(List1.TopIndex + 4)
                                                Label5.Text = " "
                                            End If
                                            Output_All_Word_cmp = 1
                                            If Len(Label11.Text) = 1 Or Len(Label11.Text) = 2 Then
                                                Label11.Text = ""
                                                FASTch3code = ""
                                                FASTch4code = ""
                                                FASTch5code = ""
                                                FASTch3codecmp = 0
                                                FASTch4codecmp = 0
                                                FASTch5codecmp = 0
                                                Exit Sub
                                            End If
                                            Exit Sub
                                        End If
                                    End If
                                End If
                                If eventShiftConstant = 6 Then
                                    If List1.Items.Count >= 5 Then
                                        If Output_All_Word_cmp = 0 Then
                                            If Text1.Text.Length > 0 Then
                                                Text1.Text = Mid(Text1.Text, 1, Text1.Text.Length - 1) & List1.Items(List1.TopIndex + 4)
                                                Label5.Text = " "
                                            End If
                                        End If
                                        If Output_All_Word_cmp = 1 Then
                                            Text1.Text = Text1.Text & List1.Items(List1.TopIndex + 4)
                                            Label5.Text = " "
                                        End If
                                        Output_All_Word_cmp = 1
                                        If Len(Label11.Text) = 1 Or Len(Label11.Text) = 2 Then
                                            Label11.Text = ""
                                            FASTch3code = ""
                                            FASTch4code = ""
                                            FASTch5code = ""
                                            FASTch3codecmp = 0
                                            FASTch4codecmp = 0
                                            FASTch5codecmp = 0
                                            Exit Sub
                                        End If
                                    Else
                                        Proc5()
                                        Exit Sub
                                    End If
                                Else
                                    Proc5()
                                    Exit Sub
                                End If
                                Exit Sub
                            ElseIf eventKeyCode = 102 Then
                                ' NumPad6: ㄐ first symbol, ㄥ final, FASTX6/FASTX15, row TopIndex +
                                ' 5, fallback Proc6.
                                If Ch3Code_START = 1 And eventShiftConstant = 2 Then
                                    KeyX1 = "ㄐ"
                                    CMPTIME = "第二鍵"
                                    Label10_0.Text = "ㄐ"
                                    Exit Sub
                                ElseIf Ch4Code_START = 1 And eventShiftConstant = 2 Then
                                    KeyX1 = "ㄐ"
                                    CMPTIME = "第二鍵"
                                    Label10_0.Text = "ㄐ"
                                    Exit Sub
                                ElseIf Ch5Code_START = 1 And eventShiftConstant = 2 Then
                                    KeyX1 = "ㄐ"
                                    CMPTIME = "第二鍵"
                                    Label10_0.Text = "ㄐ"
                                    Exit Sub
                                ElseIf Keyin2th = 1 Then
                                    If eventShiftConstant = 2 Then
                                        If CMPTIME = "第三鍵" Then
                                            Label10_1.Text = "ㄥ"
                                            KeyX2 = "ㄥ"
                                            KEYXA = KeyX1 & KeyX2
                                            Exit Sub
                                        ElseIf CMPTIME = "第四鍵" Then
                                            Label10_2.Text = "ㄥ"
                                            KeyX3 = "ㄥ"
                                            KEYXA = KeyX1 & KeyX2 & KeyX3
                                            Exit Sub
                                        End If
                                    ElseIf eventShiftConstant = 0 Then
                                        Exit Sub
                                    End If
                                End If
                                If eventShiftConstant = 2 Then
                                    Text1.Text = Text1.Text & FASTX6
                                    Label5.Text = " "
                                    Output_All_Word_cmp = 1
                                    Exit Sub
                                ElseIf eventShiftConstant = 4 Then
                                    If Ctrl_NumPad_Change_cmp = 0 Then
                                        Text1.Text = Text1.Text & FASTX15
                                        Label5.Text = " "
                                        Output_All_Word_cmp = 1
                                        Exit Sub
                                    ElseIf Ctrl_NumPad_Change_cmp = 1 Then
                                        If List1.Items.Count >= 6 Then
                                            If Output_All_Word_cmp = 0 Then
                                                If Text1.Text.Length > 0 Then
                                                    Text1.Text = Mid(Text1.Text, 1, Text1.Text.Length - 1) & List1.Items(List1.TopIndex + 5)
                                                    Label5.Text = " "
                                                End If
                                            End If
                                            If Output_All_Word_cmp = 1 Then
                                                Text1.Text = Text1.Text & List1.Items(List1.TopIndex + 5)
                                                Label5.Text = " "
                                            End If
                                            Output_All_Word_cmp = 1
                                            If Len(Label11.Text) = 1 Or Len(Label11.Text) = 2 Then
                                                Label11.Text = ""
                                                FASTch3code = ""
                                                FASTch4code = ""
                                                FASTch5code = ""
                                                FASTch3codecmp = 0
                                                FASTch4codecmp = 0
                                                FASTch5codecmp = 0
                                                Exit Sub
                                            End If
                                            Exit Sub
                                        End If
                                    End If
                                End If
                                ' Ctrl+Alt+NumPad6 does nothing. The sixth row is reached with
                                ' Ctrl+Alt+NumPad* instead.
                                If eventShiftConstant = 6 Then
                                    Exit Sub
                                Else
                                    Proc6()
                                    Exit Sub
                                End If
                                Exit Sub
                            ElseIf eventKeyCode = 97 Then
                                If Ch3Code_START = 1 And eventShiftConstant = 2 Then
                                    KeyX1 = "ㄒ"
                                    CMPTIME = "第二鍵"
                                    Label10_0.Text = "ㄒ"
                                    Exit Sub
                                ElseIf Ch4Code_START = 1 And eventShiftConstant = 2 Then
                                    KeyX1 = "ㄒ"
                                    CMPTIME = "第二鍵"
                                    Label10_0.Text = "ㄒ"
                                    Exit Sub
                                ElseIf Ch5Code_START = 1 And eventShiftConstant = 2 Then
                                    KeyX1 = "ㄒ"
                                    CMPTIME = "第二鍵"
                                    Label10_0.Text = "ㄒ"
                                    Exit Sub
                                ElseIf Keyin2th = 1 Then
                                    ' NumPad1 to NumPad3 add no final. Mid-syllable only the
                                    ' unmodified press is swallowed, and Ctrl and Alt still fall
                                    ' through to the FASTX and pick handling.
                                    If eventShiftConstant = 0 Then
                                        Exit Sub
                                    End If
                                End If
                                If eventShiftConstant = 2 Then
                                    Text1.Text = Text1.Text & FASTX1
                                    Label5.Text = " "
                                    Output_All_Word_cmp = 1
                                    Exit Sub
                                ElseIf eventShiftConstant = 4 Then
                                    If Ctrl_NumPad_Change_cmp = 0 Then
                                        Text1.Text = Text1.Text & FASTX10
                                        Label5.Text = " "
                                        Output_All_Word_cmp = 1
                                        Exit Sub
                                    ElseIf Ctrl_NumPad_Change_cmp = 1 Then
                                        ' NumPad1 picks the first visible row itself, TopIndex +
                                        ' 0.
                                        If List1.Items.Count >= 1 Then
                                            If Output_All_Word_cmp = 0 Then
                                                If Text1.Text.Length > 0 Then
                                                    Text1.Text = Mid(Text1.Text, 1, Text1.Text.Length - 1) & List1.Items(List1.TopIndex)
                                                    Label5.Text = " "
                                                End If
                                            End If
                                            If Output_All_Word_cmp = 1 Then
                                                Text1.Text = Text1.Text & List1.Items(List1.TopIndex)
                                                Label5.Text = " "
                                            End If
                                            Output_All_Word_cmp = 1
                                            If Len(Label11.Text) = 1 Or Len(Label11.Text) = 2 Then
                                                Label11.Text = ""
                                                FASTch3code = ""
                                                FASTch4code = ""
                                                FASTch5code = ""
                                                FASTch3codecmp = 0
                                                FASTch4codecmp = 0
                                                FASTch5codecmp = 0
                                                Exit Sub
                                            End If
                                            Exit Sub
                                        End If
                                    End If
                                End If
                                If eventShiftConstant = 6 Then
                                    If List1.Items.Count >= 1 Then
                                        If Output_All_Word_cmp = 0 Then
                                            If Text1.Text.Length > 0 Then
                                                Text1.Text = Mid(Text1.Text, 1, Text1.Text.Length - 1) & List1.Items(List1.TopIndex)
                                                Label5.Text = " "
                                            End If
                                        End If
                                        If Output_All_Word_cmp = 1 Then
                                            Text1.Text = Text1.Text & List1.Items(List1.TopIndex)
                                            Label5.Text = " "
                                        End If
                                        Output_All_Word_cmp = 1
                                        If Len(Label11.Text) = 1 Or Len(Label11.Text) = 2 Then
                                            Label11.Text = ""
                                            FASTch3code = ""
                                            FASTch4code = ""
                                            FASTch5code = ""
                                            FASTch3codecmp = 0
                                            FASTch4codecmp = 0
                                            FASTch5codecmp = 0
                                            Exit Sub
                                        End If
                                    Else
                                        Proc1()
                                        Exit Sub
                                    End If
                                Else
                                    Proc1()
                                    Exit Sub
                                End If
                                Exit Sub
                            ElseIf eventKeyCode = 98 Then
                                ' NumPad2: ㄔ first symbol, FASTX2/FASTX11, row TopIndex + 1,
                                ' fallback Proc2.
                                If Ch3Code_START = 1 And eventShiftConstant = 2 Then
                                    KeyX1 = "ㄔ"
                                    CMPTIME = "第二鍵"
                                    Label10_0.Text = "ㄔ"
                                    Exit Sub
                                ElseIf Ch4Code_START = 1 And eventShiftConstant = 2 Then
                                    KeyX1 = "ㄔ"
                                    CMPTIME = "第二鍵"
                                    Label10_0.Text = "ㄔ"
                                    Exit Sub
                                ElseIf Ch5Code_START = 1 And eventShiftConstant = 2 Then
                                    KeyX1 = "ㄔ"
                                    CMPTIME = "第二鍵"
                                    Label10_0.Text = "ㄔ"
                                    Exit Sub
                                ElseIf Keyin2th = 1 Then
                                    If eventShiftConstant = 0 Then
                                        Exit Sub
                                    End If
                                End If
                                If eventShiftConstant = 2 Then
                                    Text1.Text = Text1.Text & FASTX2
                                    Label5.Text = " "
                                    Output_All_Word_cmp = 1
                                    Exit Sub
                                ElseIf eventShiftConstant = 4 Then
                                    If Ctrl_NumPad_Change_cmp = 0 Then
                                        Text1.Text = Text1.Text & FASTX11
                                        Label5.Text = " "
                                        Output_All_Word_cmp = 1
                                        Exit Sub
                                    ElseIf Ctrl_NumPad_Change_cmp = 1 Then
                                        If List1.Items.Count >= 2 Then
                                            If Output_All_Word_cmp = 0 Then
                                                If Text1.Text.Length > 0 Then
                                                    Text1.Text = Mid(Text1.Text, 1, Text1.Text.Length - 1) & List1.Items(List1.TopIndex + 1)
                                                    Label5.Text = " "
                                                End If
                                            End If
                                            If Output_All_Word_cmp = 1 Then
                                                Text1.Text = Text1.Text & List1.Items(List1.TopIndex + 1)
                                                Label5.Text = " "
                                            End If
                                            Output_All_Word_cmp = 1
                                            If Len(Label11.Text) = 1 Or Len(Label11.Text) = 2 Then
                                                Label11.Text = ""
                                                FASTch3code = ""
                                                FASTch4code = ""
                                                FASTch5code = ""
                                                FASTch3codecmp = 0
                                                FASTch4codecmp = 0
                                                FASTch5codecmp = 0
                                                Exit Sub
                                            End If
                                            Exit Sub
                                        End If
                                    End If
                                End If
                                If eventShiftConstant = 6 Then
                                    If List1.Items.Count >= 2 Then
                                        If Output_All_Word_cmp = 0 Then
                                            If Text1.Text.Length > 0 Then
                                                Text1.Text = Mid(Text1.Text, 1, Text1.Text.Length - 1) & List1.Items(List1.TopIndex + 1)
                                                Label5.Text = " "
                                            End If
                                        End If
                                        If Output_All_Word_cmp = 1 Then
                                            Text1.Text = Text1.Text & List1.Items(List1.TopIndex + 1)
                                            Label5.Text = " "
                                        End If
                                        Output_All_Word_cmp = 1
                                        If Len(Label11.Text) = 1 Or Len(Label11.Text) = 2 Then
                                            Label11.Text = ""
                                            FASTch3code = ""
                                            FASTch4code = ""
                                            FASTch5code = ""
                                            FASTch3codecmp = 0
                                            FASTch4codecmp = 0
                                            FASTch5codecmp = 0
                                            Exit Sub
                                        End If
                                    Else
                                        Proc2()
                                        Exit Sub
                                    End If
                                Else
                                    Proc2()
                                    Exit Sub
                                End If
                                Exit Sub
                            ElseIf eventKeyCode = 99 Then
                                ' NumPad3: ㄖ first symbol, FASTX3/FASTX12, row TopIndex + 2,
                                ' fallback Proc3.
                                If Ch3Code_START = 1 And eventShiftConstant = 2 Then
                                    KeyX1 = "ㄖ"
                                    CMPTIME = "第二鍵"
                                    Label10_0.Text = "ㄖ"
                                    Exit Sub
                                ElseIf Ch4Code_START = 1 And eventShiftConstant = 2 Then
                                    KeyX1 = "ㄖ"
                                    CMPTIME = "第二鍵"
                                    Label10_0.Text = "ㄖ"
                                    Exit Sub
                                ElseIf Ch5Code_START = 1 And eventShiftConstant = 2 Then
                                    KeyX1 = "ㄖ"
                                    CMPTIME = "第二鍵"
                                    Label10_0.Text = "ㄖ"
                                    Exit Sub
                                ElseIf Keyin2th = 1 Then
                                    If eventShiftConstant = 0 Then
                                        Exit Sub
                                    End If
                                End If
                                If eventShiftConstant = 2 Then
                                    Text1.Text = Text1.Text & FASTX3
                                    Label5.Text = " "
                                    Output_All_Word_cmp = 1
                                    Exit Sub
                                ElseIf eventShiftConstant = 4 Then
                                    If Ctrl_NumPad_Change_cmp = 0 Then
                                        Text1.Text = Text1.Text & FASTX12
                                        Label5.Text = " "
                                        Output_All_Word_cmp = 1
                                        Exit Sub
                                    ElseIf Ctrl_NumPad_Change_cmp = 1 Then
                                        If List1.Items.Count >= 3 Then
                                            If Output_All_Word_cmp = 0 Then
                                                If Text1.Text.Length > 0 Then
                                                    Text1.Text = Mid(Text1.Text, 1, Text1.Text.Length - 1) & List1.Items(List1.TopIndex + 2)
                                                    Label5.Text = " "
                                                End If
                                            End If
                                            If Output_All_Word_cmp = 1 Then
                                                Text1.Text = Text1.Text & List1.Items(List1.TopIndex + 2)
                                                Label5.Text = " "
                                            End If
                                            Output_All_Word_cmp = 1
                                            If Len(Label11.Text) = 1 Or Len(Label11.Text) = 2 Then
                                                Label11.Text = ""
                                                FASTch3code = ""
                                                FASTch4code = ""
                                                FASTch5code = ""
                                                FASTch3codecmp = 0
                                                FASTch4codecmp = 0
                                                FASTch5codecmp = 0
                                                Exit Sub
                                            End If
                                            Exit Sub
                                        End If
                                    End If
                                End If
                                If eventShiftConstant = 6 Then
                                    If List1.Items.Count >= 3 Then
                                        If Output_All_Word_cmp = 0 Then
                                            If Text1.Text.Length > 0 Then
                                                Text1.Text = Mid(Text1.Text, 1, Text1.Text.Length - 1) & List1.Items(List1.TopIndex + 2)
                                                Label5.Text = " "
                                            End If
                                        End If
                                        If Output_All_Word_cmp = 1 Then
                                            Text1.Text = Text1.Text & List1.Items(List1.TopIndex + 2)
                                            Label5.Text = " "
                                        End If
                                        Output_All_Word_cmp = 1
                                        If Len(Label11.Text) = 1 Or Len(Label11.Text) = 2 Then
                                            Label11.Text = ""
                                            FASTch3code = ""
                                            FASTch4code = ""
                                            FASTch5code = ""
                                            FASTch3codecmp = 0
                                            FASTch4codecmp = 0
                                            FASTch5codecmp = 0
                                            Exit Sub
                                        End If
                                    Else
                                        Proc3()
                                        Exit Sub
                                    End If
                                Else
                                    Proc3()
                                    Exit Sub
                                End If
                                Exit Sub
                            ElseIf eventKeyCode = 96 Then
                                If Ch3Code_START = 1 And eventShiftConstant = 2 Then
                                    KeyX1 = "ㄘ"
                                    CMPTIME = "第二鍵"
                                    Label10_0.Text = "ㄘ"
                                    Exit Sub
                                ElseIf Ch4Code_START = 1 And eventShiftConstant = 2 Then
                                    KeyX1 = "ㄘ"
                                    CMPTIME = "第二鍵"
                                    Label10_0.Text = "ㄘ"
                                    Exit Sub
                                ElseIf Ch5Code_START = 1 And eventShiftConstant = 2 Then
                                    KeyX1 = "ㄘ"
                                    CMPTIME = "第二鍵"
                                    Label10_0.Text = "ㄘ"
                                    Exit Sub
                                ElseIf Keyin2th = 1 Then
                                    If eventShiftConstant = 2 Then
                                        If CMPTIME = "第三鍵" Then
                                            Label10_1.Text = "ㄠ"
                                            KeyX2 = "ㄠ"
                                            KEYXA = KeyX1 & KeyX2
                                            Exit Sub
                                        ElseIf CMPTIME = "第四鍵" Then
                                            Label10_2.Text = "ㄠ"
                                            KeyX3 = "ㄠ"
                                            KEYXA = KeyX1 & KeyX2 & KeyX3
                                            Exit Sub
                                        End If
                                        Exit Sub
                                    End If

                                Else
                                    Proc0()
                                    Exit Sub
                                End If
                                Exit Sub
                            ElseIf eventKeyCode = 110 Then
                                If Keyin2th = 1 Then
                                    If eventShiftConstant = 2 Then
                                        If CMPTIME = "第三鍵" Then
                                            Label10_1.Text = "ㄡ"
                                            KeyX2 = "ㄡ"
                                            KEYXA = KeyX1 & KeyX2
                                            Exit Sub
                                        ElseIf CMPTIME = "第四鍵" Then
                                            Label10_2.Text = "ㄡ"
                                            KeyX3 = "ㄡ"
                                            KEYXA = KeyX1 & KeyX2 & KeyX3
                                            Exit Sub
                                        End If
                                        Exit Sub
                                    End If

                                Else
                                    ProcDOT()
                                    Exit Sub
                                End If
                                Exit Sub
                            ElseIf eventKeyCode = 111 Then
                                ' Alt+/ switches to five-symbol code mode and turns both word-code
                                ' modes off.
                                If eventShiftConstant = 4 Then
                                    Ch5Code_START = 1
                                    START_List = 0
                                    START_Code = 0
                                    START_Code4 = 0
                                    Ch2CodeA_START = 0
                                    Ch3Code_START = 0
                                    Ch4Code_START = 0
                                    FASTch2code = ""
                                    FASTch2codeA = ""
                                    FASTch3code = ""
                                    FASTch4code = ""
                                    FASTch5code = ""
                                    FASTch2codeAcmp = 0
                                    FASTch3codecmp = 0
                                    FASTch4codecmp = 0
                                    FASTch5codecmp = 0
                                    Label6.BackColor = System.Drawing.Color.Pink
                                    Exit Sub
                                End If
                                ' Mid-syllable, Ctrl+/ adds ㄝ as a final; an unmodified press is
                                ' swallowed.
                                If Keyin2th = 1 Then
                                    If eventShiftConstant = 2 Then
                                        If CMPTIME = "第三鍵" Then
                                            Label10_1.Text = "ㄝ"
                                            KeyX2 = "ㄝ"
                                            KEYXA = KeyX1 & KeyX2
                                            Exit Sub
                                        ElseIf CMPTIME = "第四鍵" Then
                                            Label10_2.Text = "ㄝ"
                                            KeyX3 = "ㄝ"
                                            KEYXA = KeyX1 & KeyX2 & KeyX3
                                            Exit Sub
                                        End If
                                    ElseIf eventShiftConstant = 0 Then
                                        Exit Sub
                                    End If
                                End If
                                ' Ctrl+Alt+/ takes row TopIndex + 3, the same row that Alt+NumPad4
                                ' takes.
                                If eventShiftConstant = 6 Then

                                    If List1.Items.Count >= 4 Then
                                        If Output_All_Word_cmp = 0 Then
                                            If Text1.Text.Length > 0 Then
                                                Text1.Text = Mid(Text1.Text, 1, Text1.Text.Length - 1) & List1.Items(List1.TopIndex + 3)
                                                Label5.Text = " "
                                            End If
                                        End If
                                        If Output_All_Word_cmp = 1 Then
                                            Text1.Text = Text1.Text & List1.Items(List1.TopIndex + 3)
                                            Label5.Text = " "
                                        End If
                                        Output_All_Word_cmp = 1
                                        If Len(Label11.Text) = 1 Or Len(Label11.Text) = 2 Then
                                            Label11.Text = ""
                                            FASTch3code = ""
                                            FASTch4code = ""
                                            FASTch5code = ""
                                            FASTch3codecmp = 0
                                            FASTch4codecmp = 0
                                            FASTch5codecmp = 0
                                            Exit Sub
                                        End If
                                    Else
                                        ProcDiv()
                                        Exit Sub
                                    End If
                                Else
                                    ProcDiv()
                                    Exit Sub
                                End If
                            ElseIf eventKeyCode = 106 Then
                                ' Alt+* turns two-character code mode on only when it is off. When
                                ' it is already on, the key falls through to the other * handling.
                                If eventShiftConstant = 4 Then
                                    If START_Code = 0 Then
                                        List1.Items.Clear()
                                        START_Code = 1
                                        START_Code4 = 0
                                        Label20.BackColor = System.Drawing.Color.Yellow
                                        Label18.BackColor = Label12.BackColor
                                        Ch2CodeA_START = 1
                                        Ch4Code_START = 0
                                        Label6.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF80)
                                        Label11.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF80)
                                        Output_All_Word_cmp = 1
                                        START_List = 0
                                        List1.Items.Add("開啟編碼")
                                        List1.Items.Add(" ")
                                        List1.Items.Add("二字詞")
                                        List1.Items.Add("編碼輸入")

                                        Text1.Focus()
                                        Text1.SelectionStart = Len(Text1.Text)
                                        Ch3Code_START = 0
                                        Ch4Code_START = 0
                                        Ch5Code_START = 0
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
                                    End If
                                End If
                                If Keyin2th = 1 Then
                                    If eventShiftConstant = 2 Then
                                        If CMPTIME = "第三鍵" Then
                                            Label10_1.Text = "ㄞ"
                                            KeyX2 = "ㄞ"
                                            KEYXA = KeyX1 & KeyX2
                                            Exit Sub
                                        ElseIf CMPTIME = "第四鍵" Then
                                            Label10_2.Text = "ㄞ"
                                            KeyX3 = "ㄞ"
                                            KEYXA = KeyX1 & KeyX2 & KeyX3
                                            Exit Sub
                                        End If
                                    ElseIf eventShiftConstant = 0 Then
                                        Exit Sub
                                    End If
                                End If
                                ' Ctrl+Alt+* takes row TopIndex + 5, the same row that Alt+NumPad6
                                ' takes.
                                If eventShiftConstant = 6 Then
                                    If List1.Items.Count >= 6 Then
                                        If Output_All_Word_cmp = 0 Then
                                            If Text1.Text.Length > 0 Then
                                                Text1.Text = Mid(Text1.Text, 1, Text1.Text.Length - 1) & List1.Items(List1.TopIndex + 5)
                                                Label5.Text = " "
                                            End If
                                        End If
                                        If Output_All_Word_cmp = 1 Then
                                            Text1.Text = Text1.Text & List1.Items(List1.TopIndex + 5)
                                            Label5.Text = " "
                                        End If
                                        Output_All_Word_cmp = 1
                                        If Len(Label11.Text) = 1 Or Len(Label11.Text) = 2 Then
                                            Label11.Text = ""
                                            FASTch3code = ""
                                            FASTch4code = ""
                                            FASTch5code = ""
                                            FASTch3codecmp = 0
                                            FASTch4codecmp = 0
                                            FASTch5codecmp = 0
                                            Exit Sub
                                        End If
                                    Else
                                        ProcMul()
                                        Exit Sub
                                    End If
                                Else
                                    ProcMul()
                                    Exit Sub
                                End If
                            ElseIf eventKeyCode = 109 Then
                                ' Alt+- switches to three-symbol code mode, the same as G.
                                If eventShiftConstant = 4 Then
                                    Ch3Code_START = 1
                                    START_List = 0
                                    Ch2CodeA_START = 0
                                    Ch4Code_START = 0
                                    Ch5Code_START = 0
                                    FASTch2code = ""
                                    FASTch2codeA = ""
                                    FASTch3code = ""
                                    FASTch4code = ""
                                    FASTch5code = ""
                                    FASTch2codeAcmp = 0
                                    FASTch3codecmp = 0
                                    FASTch4codecmp = 0
                                    FASTch5codecmp = 0
                                    Label6.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF)
                                    Exit Sub
                                End If
                                ' Ctrl+Alt+- scrolls List1 up eight rows when it holds more than
                                ' nine items, stopping at 0. TopIndex 12 becomes 4, and TopIndex 5
                                ' becomes 0.
                                If eventShiftConstant = 6 Then
                                    If List1.Items.Count > 9 Then
                                        If List1.TopIndex >= 8 Then
                                            List1.TopIndex = List1.TopIndex - 8
                                            Exit Sub
                                        Else
                                            List1.TopIndex = 0
                                            Exit Sub
                                        End If
                                    End If
                                End If
                                ' Mid-syllable, Ctrl+- is ignored, so a half-built syllable never
                                ' triggers a send.
                                If Keyin2th = 1 Then
                                    If eventShiftConstant = 2 Then
                                        Exit Sub
                                    End If

                                ElseIf eventShiftConstant = 2 Then

                                    ' Ctrl+- sends Text1 by clipboard paste, the same way PageUp
                                    ' does.
                                    If Text1.Text = "" Then
                                        Exit Sub
                                    End If
                                    ListRecord = Text1.Text
                                    SetForegroundWindow(WNo)
                                    Sleep(20)
                                    Try
                                        My.Computer.Clipboard.Clear()
                                        My.Computer.Clipboard.SetText(Text1.Text)
                                        SendKeys.SendWait("^v")
                                    Catch Err As Exception
                                    End Try
                                    Activate()
                                    TypeWord = TypeWord - 1
                                    Text1.Text = ""
                                    Output_All_Word_cmp = 1
                                    If Form3_Unload_cmp = 0 Then
                                        Form3.List2.Items.Add(ListRecord)
                                        Exit Sub
                                    End If
                                    HomeListCount1 = 0
                                    Exit Sub
                                Else
                                    ProcSub()
                                    Exit Sub
                                End If
                            ElseIf eventKeyCode = 107 Then
                                If eventShiftConstant = 4 Then
                                    ' Alt++ turns 3-4 character code mode on only when it is off.
                                    If START_Code4 = 0 Then
                                        List1.Items.Clear()
                                        START_Code4 = 1
                                        START_Code = 0
                                        Label18.BackColor = System.Drawing.Color.Yellow
                                        Label20.BackColor = Label12.BackColor
                                        Ch4Code_START = 1
                                        Ch2CodeA_START = 0
                                        Label6.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
                                        Label11.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF80)
                                        Output_All_Word_cmp = 1
                                        START_List = 0
                                        List1.Items.Add("開啟編碼")
                                        List1.Items.Add(" ")
                                        List1.Items.Add("三四字詞")
                                        List1.Items.Add("編碼輸入")

                                        Text1.Focus()
                                        Text1.SelectionStart = Len(Text1.Text)
                                        Ch2CodeA_START = 0
                                        Ch3Code_START = 0
                                        Ch5Code_START = 0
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
                                    End If
                                End If
                                ' Ctrl+Alt++ scrolls List1 down eight rows when it holds more than
                                ' nine items; TopIndex 4 becomes 12.
                                If eventShiftConstant = 6 Then
                                    If List1.Items.Count > 9 Then
                                        List1.TopIndex = List1.TopIndex + 8
                                        Exit Sub
                                    End If
                                End If
                                If Keyin2th = 1 Then
                                    If eventShiftConstant = 2 Then
                                        Exit Sub
                                    End If

                                ElseIf eventShiftConstant = 2 Then
                                    ' Ctrl++ pastes Text1 followed by vbCrLf, so the target
                                    ' receives the line and then a line break.
                                    ListRecord = Text1.Text
                                    SetForegroundWindow(WNo)
                                    Sleep(20)
                                    My.Computer.Clipboard.Clear()
                                    My.Computer.Clipboard.SetText(Text1.Text & vbCrLf)
                                    SendKeys.SendWait("^v")

                                    Activate()
                                    TypeWord = TypeWord - 1
                                    Text1.Text = ""
                                    Output_All_Word_cmp = 1
                                    If Form3_Unload_cmp = 0 Then
                                        Form3.List2.Items.Add(ListRecord)
                                        Exit Sub
                                    End If
                                    HomeListCount1 = 0
                                    Exit Sub
                                Else
                                    ProcAdd()
                                    Exit Sub
                                End If
                            ElseIf eventKeyCode = System.Windows.Forms.Keys.Left Then
                                ' In two-character code mode with a code pending in Label11, the
                                ' arrow keys close it with a tone mark: Left ˙, Up ˊ, Down ˇ,
                                ' Right ˋ. Enter closes it with no mark. The code is cleared
                                ' before ManyCall, so the next code starts fresh even when the
                                ' lookup fails.
                                If START_Code = 1 And Ch2CodeA_START = 1 And Label11.Text <> "" And FASTch2codeAcmp = 1 Then
                                    KEYXA = Label11.Text & "˙"
                                    FASTch2codeAcmp = 0
                                    Label11.Text = ""
                                    FASTch2codeA = ""
                                    ManyCall()
                                    If ManyCallExit = 0 Then
                                        Label2.Text = "無此字"
                                    Else
                                        Label2.Text = CWORD9
                                    End If
                                    CMPTIME = "平常"
                                    CMPSPACE = 0
                                    Label10_0.Text = "  "
                                    Label10_1.Text = "  "
                                    Label10_2.Text = "  "
                                    Label10_3.Text = "  "
                                    ManyCallExit = 0
                                    Exit Sub
                                Else
                                    ' Otherwise Left goes to ProcLEFT, and the resulting KEYXA is
                                    ' kept for Shift+Up and Shift+Right.
                                    ProcLEFT()
                                    KEYXA_bak = KEYXA
                                    Switch_KEYXA = KEYXA_bak
                                    Exit Sub
                                End If
                            ElseIf eventKeyCode = System.Windows.Forms.Keys.Up Then
                                If START_Code = 1 And Ch2CodeA_START = 1 And Label11.Text <> "" And FASTch2codeAcmp = 1 Then
                                    KEYXA = Label11.Text & "ˊ"
                                    FASTch2codeAcmp = 0
                                    Label11.Text = ""
                                    FASTch2codeA = ""
                                    ManyCall()
                                    If ManyCallExit = 0 Then
                                        Label2.Text = "無此字"
                                    Else
                                        Label2.Text = CWORD9
                                    End If
                                    CMPTIME = "平常"
                                    CMPSPACE = 0
                                    Label10_0.Text = "  "
                                    Label10_1.Text = "  "
                                    Label10_2.Text = "  "
                                    Label10_3.Text = "  "
                                    ManyCallExit = 0
                                    Exit Sub
                                Else
                                    ' Shift+Up cycles the tone mark on the last looked-up
                                    ' syllable: none → ˙ → ˊ → ˇ → ˋ → none. With Switch_KEYXA =
                                    ' "ㄇㄚ", five presses give "ㄇㄚ˙", "ㄇㄚˊ", "ㄇㄚˇ", "ㄇㄚˋ" and "ㄇㄚ".
                                    ' Each step runs ManyCall on the new key and shows CWORD9.
                                    If eventShiftConstant = 2 Then
                                        Switch_KEYXA2 = Mid(Switch_KEYXA, Len(Switch_KEYXA), 1)
                                        If Switch_KEYXA2 = "˙" Then
                                            Switch_KEYXA = Mid(Switch_KEYXA, 1, Len(Switch_KEYXA) - 1)
                                            Switch_KEYXA = Switch_KEYXA & "ˊ"
                                            KEYXA = Switch_KEYXA
                                            ManyCall()
                                            Label2.Text = CWORD9
                                            Exit Sub
                                        ElseIf Switch_KEYXA2 = "ˊ" Then
                                            Switch_KEYXA = Mid(Switch_KEYXA, 1, Len(Switch_KEYXA) - 1)
                                            Switch_KEYXA = Switch_KEYXA & "ˇ"
                                            KEYXA = Switch_KEYXA
                                            ManyCall()
                                            Label2.Text = CWORD9
                                            Exit Sub
                                        ElseIf Switch_KEYXA2 = "ˇ" Then
                                            Switch_KEYXA = Mid(Switch_KEYXA, 1, Len(Switch_KEYXA) - 1)
                                            Switch_KEYXA = Switch_KEYXA & "ˋ"
                                            KEYXA = Switch_KEYXA
                                            ManyCall()
                                            Label2.Text = CWORD9
                                            Exit Sub
                                        ElseIf Switch_KEYXA2 = "ˋ" Then
                                            Switch_KEYXA = Mid(Switch_KEYXA, 1, Len(Switch_KEYXA) - 1)
                                            KEYXA = Switch_KEYXA
                                            ManyCall()
                                            Label2.Text = CWORD9
                                            Exit Sub
                                        ElseIf Switch_KEYXA2 <> "˙" And Switch_KEYXA2 <> "ˊ" And Switch_KEYXA2 <> "ˇ" And Switch_KEYXA2 <> "ˋ" Then
                                            Switch_KEYXA = Switch_KEYXA & "˙"
                                            KEYXA = Switch_KEYXA
                                            ManyCall()
                                            Label2.Text = CWORD9
                                            Exit Sub
                                        End If
                                    Else
                                        ProcUP()
                                        KEYXA_bak = KEYXA
                                        Switch_KEYXA = KEYXA_bak
                                        Exit Sub
                                    End If
                                End If
                            ElseIf eventKeyCode = System.Windows.Forms.Keys.Down Then
                                If START_Code = 1 And Ch2CodeA_START = 1 And Label11.Text <> "" And FASTch2codeAcmp = 1 Then
                                    KEYXA = Label11.Text & "ˇ"
                                    FASTch2codeAcmp = 0
                                    Label11.Text = ""
                                    FASTch2codeA = ""
                                    ManyCall()
                                    If ManyCallExit = 0 Then
                                        Label2.Text = "無此字"
                                    Else
                                        Label2.Text = CWORD9
                                    End If
                                    CMPTIME = "平常"
                                    CMPSPACE = 0
                                    Label10_0.Text = "  "
                                    Label10_1.Text = "  "
                                    Label10_2.Text = "  "
                                    Label10_3.Text = "  "
                                    ManyCallExit = 0
                                    Exit Sub
                                Else
                                    ProcDOWN()
                                    KEYXA_bak = KEYXA
                                    Switch_KEYXA = KEYXA_bak
                                    Exit Sub
                                End If
                            ElseIf eventKeyCode = System.Windows.Forms.Keys.Right Then
                                If START_Code = 1 And Ch2CodeA_START = 1 And Label11.Text <> "" And FASTch2codeAcmp = 1 Then
                                    KEYXA = Label11.Text & "ˋ"
                                    FASTch2codeAcmp = 0
                                    Label11.Text = ""
                                    FASTch2codeA = ""
                                    ManyCall()
                                    If ManyCallExit = 0 Then
                                        Label2.Text = "無此字"
                                    Else
                                        Label2.Text = CWORD9
                                    End If
                                    CMPTIME = "平常"
                                    CMPSPACE = 0
                                    Label10_0.Text = "  "
                                    Label10_1.Text = "  "
                                    Label10_2.Text = "  "
                                    Label10_3.Text = "  "
                                    ManyCallExit = 0
                                    Exit Sub
                                ElseIf eventShiftConstant = 2 Then
                                    ' Shift+Right goes back to KEYXA_bak, the key recorded after
                                    ' the last composition. This undoes any tone changes made with
                                    ' Shift+Up.
                                    KEYXA = KEYXA_bak
                                    ManyCall()
                                    Label2.Text = CWORD9
                                    Exit Sub
                                End If
                                ' Alt+Right runs X1 with the last character of Text1 as FAST. With
                                ' Text1 empty it goes on to ProcRIGHT.
                                If eventShiftConstant = 4 Then
                                    If Text1.Text <> "" Then
                                        FAST = Mid(Text1.Text, Len(Text1.Text), 1)
                                        X1()
                                        Exit Sub
                                    End If
                                End If
                                ProcRIGHT()
                                KEYXA_bak = KEYXA
                                Switch_KEYXA = KEYXA_bak
                                ' When ListRecordCmp is 1, the recorded text goes to Form3's list
                                ' and the flag clears. With Form3 closed, the flag stays set and
                                ' HomeListCount1 is reset.
                                If ListRecordCmp = 1 Then
                                    If Form3_Unload_cmp = 0 Then
                                        Form3.List2.Items.Add(ListRecord)
                                        ListRecordCmp = 0
                                        Exit Sub
                                    End If
                                    HomeListCount1 = 0
                                    Exit Sub
                                End If

                            Else
                                ' Any key not handled above ends the current syllable state. The
                                ' symbols already in the Label10 labels stay on screen.
                                CMPTIME = "平常"
                                If eventKeyCode = 20 Then
                                    'CapsLock
                                    Text1.ReadOnly = True
                                    Exit Sub
                                ElseIf eventKeyCode = 36 Then
                                    'Home
                                    If Form3_Unload_cmp = 0 Then
                                        ' Home copies Text1 into Form3's list without sending or
                                        ' clearing it.
                                        Form3.List2.Items.Add(Text1.Text)
                                        Exit Sub
                                    End If
                                    HomeListCount1 = 0
                                    Exit Sub
                                ElseIf eventKeyCode = 45 Then
                                    'insert
                                    WNo_FORM4 = WNo
                                    Form4.Show()
                                    Exit Sub
                                ElseIf eventKeyCode = System.Windows.Forms.Keys.P Then
                                    If Text1.Text = "" Then
                                        Exit Sub
                                    End If

                                    ' P converts Text1 with Big5_To_GBK and sends Unicode_str1 by
                                    ' typing it with SendWait, after also placing it on the
                                    ' clipboard. The converted text, not Text1, is what goes to
                                    ' Form3.
                                    Big5_To_GBK()
                                    SetForegroundWindow(WNo)
                                    Sleep(20)
                                    My.Computer.Clipboard.Clear()
                                    My.Computer.Clipboard.SetText(Unicode_str1)

                                    Try
                                        System.Windows.Forms.SendKeys.SendWait(System.Text.RegularExpressions.Regex.Replace(Unicode_str1, "[+^%~]", "{$0}"))
                                    Catch Err As Exception
                                    End Try


                                    Activate()

                                    Text1.Text = ""
                                    If Form3_Unload_cmp = 0 Then
                                        Form3.List2.Items.Add(Unicode_str1)
                                        Exit Sub
                                    End If
                                    HomeListCount1 = 0
                                    Exit Sub
                                ElseIf eventKeyCode = System.Windows.Forms.Keys.O Then
                                    If Text1.Text = "" Then
                                        Exit Sub
                                    End If
                                    ' O does the same with Big5_To_GBK2 but logs nothing to Form3.
                                    Big5_To_GBK2()
                                    SetForegroundWindow(WNo)
                                    Sleep(20)
                                    My.Computer.Clipboard.Clear()
                                    My.Computer.Clipboard.SetText(Unicode_str1)
                                    Try
                                        System.Windows.Forms.SendKeys.SendWait(System.Text.RegularExpressions.Regex.Replace(Unicode_str1, "[+^%~]", "{$0}"))
                                    Catch Err As Exception
                                    End Try
                                    Activate()

                                    Text1.Text = ""
                                    Exit Sub
                                    'k
                                ElseIf eventKeyCode = System.Windows.Forms.Keys.K Then
                                    ' This is the same two-press save as Alt+Enter above. The two
                                    ' copies have to stay in step: same code rules, tables and
                                    ' messages.
                                    If Press_K_Two_cmp = 0 Then
                                        If Len(Text1.Text) = 2 Then
                                            KLDB_Word = Text1.Text
                                            KLDB_Code = KLDB_Code_01 & KLDB_Code_02
                                            KLDB_Find_Word2_v58()
                                            If KLDB_Find_OK_cmp = 1 Then
                                                Press_K_Two_cmp = 1
                                                KLDB_Find_OK_cmp = 0
                                                Exit Sub
                                            End If
                                        ElseIf Len(Text1.Text) = 3 Then
                                            KLDB_Word = Text1.Text
                                            KLDB_Code = Mid(KLDB_Code_01, 1, 1) & Mid(KLDB_Code_02, 1, 1) & KLDB_Code_03
                                            KLDB_Find_Word3_v58()
                                            If KLDB_Find_OK_cmp = 1 Then
                                                Press_K_Two_cmp = 1
                                                KLDB_Find_OK_cmp = 0
                                                Exit Sub
                                            End If
                                        ElseIf Len(Text1.Text) = 4 Then
                                            KLDB_Word = Text1.Text
                                            KLDB_Code = Mid(KLDB_Code_01, 1, 1) & Mid(KLDB_Code_02, 1, 1) & KLDB_Code_03 & KLDB_Code_04
                                            KLDB_Find_Word4_v58()
                                            If KLDB_Find_OK_cmp = 1 Then
                                                Press_K_Two_cmp = 1
                                                KLDB_Find_OK_cmp = 0
                                                Exit Sub
                                            End If
                                        ElseIf Len(Text1.Text) >= 5 And Len(Text1.Text) < 10 Then
                                            KLDB_Word = Text1.Text
                                            KLDB_Code = Mid(KLDB_Code_01, 1, 1) & Mid(KLDB_Code_02, 1, 1) & KLDB_Code_03 & KLDB_Code_04 & KLDB_Code_05
                                            KLDB_Find_Word5_v58()
                                            If KLDB_Find_OK_cmp = 1 Then
                                                Press_K_Two_cmp = 1
                                                KLDB_Find_OK_cmp = 0
                                                Exit Sub
                                            End If
                                        ElseIf Len(Text1.Text) >= 9 Then
                                            List1.Items.Clear()
                                            List1.Items.Add("詞句超過九個字")
                                            Exit Sub
                                        End If
                                        ' A lookup that finds nothing ends here, so an unmatched K
                                        ' press never reaches the read-only handling below.
                                        Exit Sub
                                    ElseIf Press_K_Two_cmp = 1 Then
                                        '確定要存入KLDB詞庫
                                        If Len(Text1.Text) = 2 And Len(KLDB_Word) = 2 Then
                                            Press_K_Two_cmp = 0
                                            List1.Items.Clear()
                                            List1.Items.Add("記錄中")
                                            Application.DoEvents()
                                            Me.二字詞TableAdapter1.Insert(狂龍自訂詞庫DataSet.二字詞.Count + 1, KLDB_Word, KLDB_Code)
                                            Me.二字詞TableAdapter1.Fill(Me.狂龍自訂詞庫DataSet.二字詞)
                                            SetListBox1()
                                            List1.Items.Clear()
                                            List1.Items.Add(KLDB_Word)
                                            List1.Items.Add(KLDB_Code)
                                            List1.Items.Add(" ")
                                            List1.Items.Add("已經記錄到")
                                            List1.Items.Add("狂龍自訂詞庫")
                                            Exit Sub
                                        ElseIf Len(Text1.Text) = 3 And Len(KLDB_Word) = 3 Then
                                            Press_K_Two_cmp = 0
                                            List1.Items.Clear()
                                            List1.Items.Add("記錄中")
                                            Application.DoEvents()
                                            Me.三四字詞TableAdapter.Insert(狂龍自訂詞庫DataSet.三四字詞.Count + 1, KLDB_Word, KLDB_Code)
                                            Me.三四字詞TableAdapter.Fill(Me.狂龍自訂詞庫DataSet.三四字詞)
                                            SetListBox3()
                                            List1.Items.Clear()
                                            List1.Items.Add(KLDB_Word)
                                            List1.Items.Add(KLDB_Code)
                                            List1.Items.Add(" ")
                                            List1.Items.Add("已經記錄到")
                                            List1.Items.Add("狂龍自訂詞庫")
                                            Exit Sub
                                        ElseIf Len(Text1.Text) = 4 And Len(KLDB_Word) = 4 Then
                                            Press_K_Two_cmp = 0
                                            List1.Items.Clear()
                                            List1.Items.Add("記錄中")
                                            Application.DoEvents()
                                            Me.三四字詞TableAdapter.Insert(狂龍自訂詞庫DataSet.三四字詞.Count + 1, KLDB_Word, KLDB_Code)
                                            Me.三四字詞TableAdapter.Fill(Me.狂龍自訂詞庫DataSet.三四字詞)
                                            SetListBox3()
                                            List1.Items.Clear()
                                            List1.Items.Add(KLDB_Word)
                                            List1.Items.Add(KLDB_Code)
                                            List1.Items.Add(" ")
                                            List1.Items.Add("已經記錄到")
                                            List1.Items.Add("狂龍自訂詞庫")
                                            Exit Sub
                                            '五字以上使用五至九字詞庫
                                        ElseIf Len(Text1.Text) >= 5 And Len(KLDB_Word) >= 5 And Len(Text1.Text) < 10 And Len(KLDB_Word) < 10 Then
                                            Press_K_Two_cmp = 0
                                            List1.Items.Clear()
                                            List1.Items.Add("記錄中")
                                            Application.DoEvents()
                                            Me.五至九字詞TableAdapter.Insert(狂龍自訂詞庫DataSet.五至九字詞.Count + 1, KLDB_Word, KLDB_Code)
                                            Me.五至九字詞TableAdapter.Fill(Me.狂龍自訂詞庫DataSet.五至九字詞)
                                            SetListBox5()
                                            List1.Items.Clear()
                                            List1.Items.Add(KLDB_Word)
                                            List1.Items.Add(KLDB_Code)
                                            List1.Items.Add(" ")
                                            List1.Items.Add("已經記錄到")
                                            List1.Items.Add("狂龍自訂詞庫")
                                            Exit Sub
                                        Else
                                            Press_K_Two_cmp = 0 '取消記錄到KLDB
                                            Exit Sub
                                        End If
                                    End If
                                End If

                                ' These branches only decide whether Text1 accepts the keystroke.
                                ' Pause, Print Screen, NumLock and any Ctrl or Alt combination
                                ' lock it. Ctrl+Alt leaves it as it is. A plain or Shift key
                                ' unlocks it so the text box takes the character itself.
                                If eventKeyCode = System.Windows.Forms.Keys.Pause Then
                                    Text1.ReadOnly = True
                                    Exit Sub
                                ElseIf eventKeyCode = System.Windows.Forms.Keys.Print Then
                                    Text1.ReadOnly = True
                                    Exit Sub
                                ElseIf eventKeyCode = &H90 Then
                                    'numlock
                                    Text1.ReadOnly = True
                                    Exit Sub
                                ElseIf eventShiftConstant = 4 Then
                                    Text1.ReadOnly = True
                                    Exit Sub
                                ElseIf eventShiftConstant = 2 Then
                                    Text1.ReadOnly = True
                                    Exit Sub
                                ElseIf eventShiftConstant = 6 Then
                                    Exit Sub
                                Else
                                    Text1.ReadOnly = False

                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub
End Class

' Drives a key-by-key phonetic input built from Bopomofo vowel symbols and tone marks, with
' CMPTIME as the shared state: "平常" is idle, then "第二鍵", "第三鍵" and "第四鍵" as slots fill. Each vowel
' procedure writes its symbol into the next slot's label and KeyX variable, rebuilds KEYXA as the
' concatenation so far, and advances CMPTIME. Each tone procedure closes the syllable: it writes
' its mark into the current slot, extends KEYXA, calls ManyCall, and reads ManyCallExit and CWORD9
' to show either the found character or "無此字" in Label2. Vowel presses set CharRepeatCmp and tone
' presses clear it.
Partial Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When idle, ㄝ becomes the first symbol and the state moves to "第二鍵". In "第二鍵" and "第三鍵" it
    ''' fills the next slot only while CharRepeatCmp is 0, so a vowel pressed right after another
    ''' vowel press, which left the flag at 1, is dropped.
    ''' </summary>
    Sub ProcDiv()

        ' From idle, KEYXA starts as the single symbol "ㄝ", and both Keyin2th and CharRepeatCmp
        ' are raised to 1.
        If CMPTIME = "平常" Then
            Label10_0.Text = "ㄝ" : KeyX1 = "ㄝ" : KEYXA = KeyX1 : CMPTIME = "第二鍵" : Keyin2th = 1 : CharRepeatCmp = 1
        ElseIf CMPTIME = "第二鍵" Then
            ' Exiting here leaves CMPTIME, the labels and KEYXA untouched, so the press has no
            ' visible effect.
            If CharRepeatCmp = 1 Then Exit Sub
            Label10_1.Text = "ㄝ" : KeyX2 = "ㄝ" : KEYXA = KeyX1 & KeyX2 : CMPTIME = "第三鍵" : Keyin2th = 1 : CharRepeatCmp = 1
        ElseIf CMPTIME = "第三鍵" Then
            If CharRepeatCmp = 1 Then Exit Sub
            Label10_2.Text = "ㄝ" : KeyX3 = "ㄝ" : KEYXA = KeyX1 & KeyX2 & KeyX3 : CMPTIME = "第四鍵" : Keyin2th = 1 : CharRepeatCmp = 1
        ElseIf CMPTIME = "第四鍵" Then
            ' A vowel press with three slots filled does not add a fourth symbol. It discards the
            ' whole syllable instead: the four labels are blanked, every KeyX and KEYXA is set to
            ' "空", and both flags drop, so the next press starts again from "平常". This branch does
            ' not check CharRepeatCmp.
            CMPTIME = "平常"
            Label10_0.Text = "  " : Label10_1.Text = "  " : Label10_2.Text = "  " : Label10_3.Text = "  "
            KeyX1 = "空" : KeyX2 = "空" : KeyX3 = "空" : KeyX4 = "空" : KEYXA = "空"
            Keyin2th = 0 : CharRepeatCmp = 0
        End If

    End Sub

    ''' <summary>
    ''' Same state steps as ProcDiv, using ㄞ. From idle, KEYXA becomes "ㄞ"; in "第二鍵" with the flag
    ''' clear, it becomes KeyX1 &amp; "ㄞ".
    ''' </summary>
    Sub ProcMul()

        If CMPTIME = "平常" Then
            Label10_0.Text = "ㄞ" : KeyX1 = "ㄞ" : KEYXA = KeyX1 : CMPTIME = "第二鍵" : Keyin2th = 1 : CharRepeatCmp = 1
        ElseIf CMPTIME = "第二鍵" Then
            If CharRepeatCmp = 1 Then Exit Sub
            Label10_1.Text = "ㄞ" : KeyX2 = "ㄞ" : KEYXA = KeyX1 & KeyX2 : CMPTIME = "第三鍵" : Keyin2th = 1 : CharRepeatCmp = 1
        ElseIf CMPTIME = "第三鍵" Then
            If CharRepeatCmp = 1 Then Exit Sub
            Label10_2.Text = "ㄞ" : KeyX3 = "ㄞ" : KEYXA = KeyX1 & KeyX2 & KeyX3 : CMPTIME = "第四鍵" : Keyin2th = 1 : CharRepeatCmp = 1
        ElseIf CMPTIME = "第四鍵" Then
            CMPTIME = "平常"
            Label10_0.Text = "  " : Label10_1.Text = "  " : Label10_2.Text = "  " : Label10_3.Text = "  "
            KeyX1 = "空" : KeyX2 = "空" : KeyX3 = "空" : KeyX4 = "空" : KEYXA = "空"
            Keyin2th = 0 : CharRepeatCmp = 0
        End If

    End Sub

    ''' <summary>
    ''' Same transitions, using ㄟ. The four vowel procedures must change together, or one key would
    ''' fill slots or handle the flag differently from the others.
    ''' </summary>
    Sub ProcSub()

        If CMPTIME = "平常" Then
            Label10_0.Text = "ㄟ" : KeyX1 = "ㄟ" : KEYXA = KeyX1 : CMPTIME = "第二鍵" : Keyin2th = 1 : CharRepeatCmp = 1
        ElseIf CMPTIME = "第二鍵" Then
            If CharRepeatCmp = 1 Then Exit Sub
            Label10_1.Text = "ㄟ" : KeyX2 = "ㄟ" : KEYXA = KeyX1 & KeyX2 : CMPTIME = "第三鍵" : Keyin2th = 1 : CharRepeatCmp = 1
        ElseIf CMPTIME = "第三鍵" Then
            If CharRepeatCmp = 1 Then Exit Sub
            Label10_2.Text = "ㄟ" : KeyX3 = "ㄟ" : KEYXA = KeyX1 & KeyX2 & KeyX3 : CMPTIME = "第四鍵" : Keyin2th = 1 : CharRepeatCmp = 1
        ElseIf CMPTIME = "第四鍵" Then
            CMPTIME = "平常"
            Label10_0.Text = "  " : Label10_1.Text = "  " : Label10_2.Text = "  " : Label10_3.Text = "  "
            KeyX1 = "空" : KeyX2 = "空" : KeyX3 = "空" : KeyX4 = "空" : KEYXA = "空"
            Keyin2th = 0 : CharRepeatCmp = 0
        End If

    End Sub

    ''' <summary>
    ''' ㄤ variant. In "第三鍵", KEYXA becomes KeyX1 &amp; KeyX2 &amp; "ㄤ" and the state reaches "第四鍵",
    ''' where the next press of any of the four vowels resets everything.
    ''' </summary>
    Sub ProcAdd()

        If CMPTIME = "平常" Then
            Label10_0.Text = "ㄤ" : KeyX1 = "ㄤ" : KEYXA = KeyX1 : CMPTIME = "第二鍵" : Keyin2th = 1 : CharRepeatCmp = 1
        ElseIf CMPTIME = "第二鍵" Then
            If CharRepeatCmp = 1 Then Exit Sub
            Label10_1.Text = "ㄤ" : KeyX2 = "ㄤ" : KEYXA = KeyX1 & KeyX2 : CMPTIME = "第三鍵" : Keyin2th = 1 : CharRepeatCmp = 1
        ElseIf CMPTIME = "第三鍵" Then
            If CharRepeatCmp = 1 Then Exit Sub
            Label10_2.Text = "ㄤ" : KeyX3 = "ㄤ" : KEYXA = KeyX1 & KeyX2 & KeyX3 : CMPTIME = "第四鍵" : Keyin2th = 1 : CharRepeatCmp = 1
        ElseIf CMPTIME = "第四鍵" Then
            CMPTIME = "平常"
            Label10_0.Text = "  " : Label10_1.Text = "  " : Label10_2.Text = "  " : Label10_3.Text = "  "
            KeyX1 = "空" : KeyX2 = "空" : KeyX3 = "空" : KeyX4 = "空" : KEYXA = "空"
            Keyin2th = 0 : CharRepeatCmp = 0
        End If

    End Sub

    ''' <summary>
    ''' Adds the neutral-tone mark ˙ as the last symbol and triggers the lookup. From "第二鍵" with
    ''' KeyX1 "ㄞ", KEYXA is "ㄞ˙". In "平常" no branch matches, so only the flag is cleared.
    ''' </summary>
    Sub ProcLEFT()

        ' Clearing CharRepeatCmp first, in every state, re-enables vowel presses that the vowel
        ' procedures would otherwise ignore.
        CharRepeatCmp = 0
        If CMPTIME = "第二鍵" Then
            Keyin2th = 0
            ' CMPTIME returns to "平常" before ManyCall runs, so the next keystroke starts a new
            ' syllable whatever the lookup returns.
            CMPTIME = "平常"
            Label10_1.Text = "˙"
            KeyX2 = "˙" : KEYXA = KeyX1 & KeyX2
            ManyCall()
            ' A ManyCallExit of 0 is treated as no match: Label2 shows "無此字" and slot labels 0–2
            ' are blanked. On any other value, Label2 shows CWORD9 and the slot labels keep the
            ' typed symbols.
            If ManyCallExit = 0 Then
                Label2.Text = "無此字"
                Label10_0.Text = "  " : Label10_1.Text = "  " : Label10_2.Text = "  "
                Exit Sub
            Else : Label2.Text = CWORD9 : Exit Sub
            End If
        ElseIf CMPTIME = "第三鍵" Then
            Keyin2th = 0
            CMPTIME = "平常"
            Label10_2.Text = "˙"
            ' Same as the "第二鍵" branch one slot later: KEYXA is KeyX1 & KeyX2 & "˙", three symbols
            ' long.
            KeyX3 = "˙" : KEYXA = KeyX1 & KeyX2 & KeyX3
            ManyCall()
            If ManyCallExit = 0 Then
                Label2.Text = "無此字"
                Label10_0.Text = "  " : Label10_1.Text = "  " : Label10_2.Text = "  "
                Exit Sub
            Else : Label2.Text = CWORD9 : Exit Sub
            End If
        ElseIf CMPTIME = "第四鍵" Then
            ' From "第四鍵" the key is four symbols long. Unlike the earlier branches, the result is
            ' shown first, and then all four labels are blanked and KeyX1–KeyX4 reset to "空",
            ' whether or not the lookup matched.
            Keyin2th = 0
            Label10_3.Text = "˙"
            KeyX4 = "˙" : KEYXA = KeyX1 & KeyX2 & KeyX3 & KeyX4
            ManyCall()
            If ManyCallExit = 0 Then
                Label2.Text = "無此字"
            Else : Label2.Text = CWORD9
            End If
            ' The reset runs after Label2 is set, so the lookup result stays visible while the
            ' slot labels clear. KEYXA still holds the four-symbol key.
            CMPTIME = "平常"
            Label10_0.Text = "  " : Label10_1.Text = "  " : Label10_2.Text = "  " : Label10_3.Text = "  "
            KeyX1 = "空" : KeyX2 = "空" : KeyX3 = "空" : KeyX4 = "空"
        End If

    End Sub

    ''' <summary>
    ''' Same three branches as ProcLEFT with the rising mark ˊ, so "第二鍵" with KeyX1 "ㄤ" looks up
    ''' "ㄤˊ".
    ''' </summary>
    Sub ProcUP()

        CharRepeatCmp = 0
        If CMPTIME = "第二鍵" Then
            Keyin2th = 0
            CMPTIME = "平常"
            Label10_1.Text = "ˊ"
            KeyX2 = "ˊ" : KEYXA = KeyX1 & KeyX2
            ManyCall()
            If ManyCallExit = 0 Then
                Label2.Text = "無此字"
                Label10_0.Text = "  " : Label10_1.Text = "  " : Label10_2.Text = "  "
                Exit Sub
            Else : Label2.Text = CWORD9 : Exit Sub
            End If
        ElseIf CMPTIME = "第三鍵" Then
            Keyin2th = 0
            CMPTIME = "平常"
            Label10_2.Text = "ˊ"
            KeyX3 = "ˊ" : KEYXA = KeyX1 & KeyX2 & KeyX3
            ManyCall()
            If ManyCallExit = 0 Then
                Label2.Text = "無此字"
                Label10_0.Text = "  " : Label10_1.Text = "  " : Label10_2.Text = "  "
                Exit Sub
            Else : Label2.Text = CWORD9 : Exit Sub
            End If
        ElseIf CMPTIME = "第四鍵" Then
            Keyin2th = 0
            Label10_3.Text = "ˊ"
            KeyX4 = "ˊ" : KEYXA = KeyX1 & KeyX2 & KeyX3 & KeyX4
            ManyCall()
            If ManyCallExit = 0 Then
                Label2.Text = "無此字"
            Else : Label2.Text = CWORD9
            End If
            CMPTIME = "平常"
            Label10_0.Text = "  " : Label10_1.Text = "  " : Label10_2.Text = "  " : Label10_3.Text = "  "
            KeyX1 = "空" : KeyX2 = "空" : KeyX3 = "空" : KeyX4 = "空"
        End If

    End Sub

    ''' <summary>
    ''' ˇ variant. From "第三鍵", KEYXA is KeyX1 &amp; KeyX2 &amp; "ˇ". A miss shows "無此字" and blanks
    ''' slots 0–2 but leaves Label10_3 as it was.
    ''' </summary>
    Sub ProcDOWN()

        CharRepeatCmp = 0
        If CMPTIME = "第二鍵" Then
            Keyin2th = 0
            CMPTIME = "平常"
            Label10_1.Text = "ˇ"
            KeyX2 = "ˇ" : KEYXA = KeyX1 & KeyX2
            ManyCall()
            If ManyCallExit = 0 Then
                Label2.Text = "無此字"
                Label10_0.Text = "  " : Label10_1.Text = "  " : Label10_2.Text = "  "
                Exit Sub
            Else : Label2.Text = CWORD9 : Exit Sub
            End If
        ElseIf CMPTIME = "第三鍵" Then
            Keyin2th = 0
            CMPTIME = "平常"
            Label10_2.Text = "ˇ"
            KeyX3 = "ˇ" : KEYXA = KeyX1 & KeyX2 & KeyX3
            ManyCall()
            If ManyCallExit = 0 Then
                Label2.Text = "無此字"
                Label10_0.Text = "  " : Label10_1.Text = "  " : Label10_2.Text = "  "
                Exit Sub
            Else : Label2.Text = CWORD9 : Exit Sub
            End If
        ElseIf CMPTIME = "第四鍵" Then
            Keyin2th = 0
            Label10_3.Text = "ˇ"
            KeyX4 = "ˇ" : KEYXA = KeyX1 & KeyX2 & KeyX3 & KeyX4
            ManyCall()
            If ManyCallExit = 0 Then
                Label2.Text = "無此字"
            Else : Label2.Text = CWORD9
            End If
            CMPTIME = "平常"
            Label10_0.Text = "  " : Label10_1.Text = "  " : Label10_2.Text = "  " : Label10_3.Text = "  "
            KeyX1 = "空" : KeyX2 = "空" : KeyX3 = "空" : KeyX4 = "空"
        End If

    End Sub

    ''' <summary>
    ''' ˋ variant of the tone steps. All four tone procedures must clear CharRepeatCmp and return
    ''' CMPTIME to "平常" the same way, or the vowel procedures would stay blocked or keep filling
    ''' slots.
    ''' </summary>
    Sub ProcRIGHT()

        CharRepeatCmp = 0
        If CMPTIME = "第二鍵" Then
            Keyin2th = 0
            CMPTIME = "平常"
            Label10_1.Text = "ˋ"
            KeyX2 = "ˋ" : KEYXA = KeyX1 & KeyX2
            ManyCall()
            If ManyCallExit = 0 Then
                Label2.Text = "無此字"
                Label10_0.Text = "  " : Label10_1.Text = "  " : Label10_2.Text = "  "
                Exit Sub
            Else : Label2.Text = CWORD9 : Exit Sub
            End If
        ElseIf CMPTIME = "第三鍵" Then
            Keyin2th = 0
            CMPTIME = "平常"
            Label10_2.Text = "ˋ"
            KeyX3 = "ˋ" : KEYXA = KeyX1 & KeyX2 & KeyX3
            ManyCall()
            If ManyCallExit = 0 Then
                Label2.Text = "無此字"
                Label10_0.Text = "  " : Label10_1.Text = "  " : Label10_2.Text = "  "
                Exit Sub
            Else : Label2.Text = CWORD9 : Exit Sub
            End If
        ElseIf CMPTIME = "第四鍵" Then
            Keyin2th = 0
            Label10_3.Text = "ˋ"
            KeyX4 = "ˋ" : KEYXA = KeyX1 & KeyX2 & KeyX3 & KeyX4
            ' ManyCall runs with KEYXA already built, and the branch then reads ManyCallExit and
            ' CWORD9. Any change to how KEYXA is assembled therefore changes what is looked up.
            ManyCall()
            If ManyCallExit = 0 Then
                Label2.Text = "無此字"
            Else : Label2.Text = CWORD9
            End If
            CMPTIME = "平常"
            Label10_0.Text = "  " : Label10_1.Text = "  " : Label10_2.Text = "  " : Label10_3.Text = "  "
            KeyX1 = "空" : KeyX2 = "空" : KeyX3 = "空" : KeyX4 = "空"
        End If

    End Sub

End Class

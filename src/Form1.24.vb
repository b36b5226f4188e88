' Implements a key-by-key Bopomofo composer in which each ProcN routine handles one input key and
' moves a shared state machine held in CMPTIME, stepping "平常" → "第二鍵" → "第三鍵" → "第四鍵" and back. As
' symbols are entered they go into KeyX1..KeyX3 and the Label10_0..Label10_2 captions, and KEYXA
' holds their concatenation. CMPSPACE, CharRepeatCmp and Keyin2th carry state between calls. When
' LastKEYcmp is 1, the digit routines instead pick the candidate DATAXX(T1 + key − 1), append it
' to Text1, run the follow-up calls and clear the composition. Proc0 and ProcDOT have no
' candidate-selection branch.
Imports Microsoft.VisualBasic.Compatibility
Partial Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Key 9: selects candidate offset 8 when LastKEYcmp is 1; otherwise it composes with ㄉ as the
    ''' first symbol, or ㄜ after CMPSPACE or in later positions.
    ''' </summary>
    Sub Proc9()
        ' Selection mode takes priority over composition, so no symbol is added while LastKEYcmp
        ' is 1.
        If LastKEYcmp = 1 Then
            ' The guard keeps the index within ARRAYnum. For example, with T1 = 10 and ARRAYnum =
            ' 15, index 18 fails, so nothing is appended, but the resets below still run.
            If ARRAYnum >= T1 + 8 Then
                FAST = DATAXX(T1 + 8)
                Text1.Text = Text1.Text & DATAXX(T1 + 8)
                ' FAST and Text1 are both updated before X1 runs, so X1 sees the appended
                ' candidate.
                Call X1()
                ' TOP_FindCh runs only when START_List is 1 and always after X1.
                If START_List = 1 Then
                    Call TOP_FindCh()
                End If
            End If
            ' This call runs whether or not a candidate was appended.
            Call KLDB_Text1_Len_cmp_v58()
            ' Clearing LastKEYcmp returns the next key press to composition. Keyin2th and
            ' CharRepeatCmp are not reset on this path.
            LastKEYcmp = 0
            Label2.Text = "  "
            CMPTIME = "平常"
            Label10_0.Text = "  " : Label10_1.Text = "  " : Label10_2.Text = "  " : Label10_3.Text = "  "
            ' "空" is the placeholder for an unused KeyX slot and for an empty KEYXA, while the
            ' labels use two spaces.
            KeyX1 = "空" : KeyX2 = "空" : KeyX3 = "空" : KeyX4 = "空" : KEYXA = "空"
            Exit Sub
        End If
        ' In the first position, the key's consonant is displayed and recorded, KEYS1 is set to 1
        ' and KEYTEMP holds the companion symbol ㄊ.
        If CMPTIME = "平常" Then
            Label10_0.Text = "ㄉ"
            KeyX1 = "ㄉ"
            KEYS1 = 1
            KEYTEMP = "ㄊ"
            KEYXA = KeyX1
            ' A pending CMPSPACE swaps the consonant for ㄜ, sets KEYS1 to 0 and consumes the flag,
            ' so it affects only one key press.
            If CMPSPACE = 1 Then
                Label10_0.Text = "ㄜ"
                KeyX1 = "ㄜ"
                KEYS1 = 0
                KEYXA = KeyX1
                CMPSPACE = 0
                ' Setting CharRepeatCmp makes the second- and third-position branches of these
                ' routines exit without adding anything.
                Keyin2th = 1 : CharRepeatCmp = 1
            End If
            ' The state advances even when the CMPSPACE swap happened.
            CMPTIME = "第二鍵"
        ElseIf CMPTIME = "第二鍵" Then
            ' With CharRepeatCmp at 1, the key is ignored and CMPTIME stays at "第二鍵".
            If CharRepeatCmp = 1 Then Exit Sub
            Label10_1.Text = "ㄜ"
            KeyX2 = "ㄜ"
            ' KEYXA is rebuilt from the slots rather than appended to. For example, ㄍ followed by
            ' this key gives "ㄍㄜ".
            KEYXA = KeyX1 & KeyX2
            CMPTIME = "第三鍵"
            Keyin2th = 1 : CharRepeatCmp = 1
        ElseIf CMPTIME = "第三鍵" Then
            If CharRepeatCmp = 1 Then Exit Sub
            Label10_2.Text = "ㄜ"
            KeyX3 = "ㄜ"
            KEYXA = KeyX1 & KeyX2 & KeyX3
            CMPTIME = "第四鍵"
            Keyin2th = 1 : CharRepeatCmp = 1
        ElseIf CMPTIME = "第四鍵" Then
            CMPTIME = "平常"
            Label10_0.Text = "  " : Label10_1.Text = "  " : Label10_2.Text = "  " : Label10_3.Text = "  "
            KeyX1 = "空" : KeyX2 = "空" : KeyX3 = "空" : KeyX4 = "空" : KEYXA = "空"
            Keyin2th = 0 : CharRepeatCmp = 0
        End If
    End Sub
    ''' <summary>
    ''' Key 4: selects candidate offset 3, or composes ㄋ first (with ㄌ in KEYTEMP), or ㄢ after
    ''' CMPSPACE or in later positions.
    ''' </summary>
    Sub Proc4()
        If LastKEYcmp = 1 Then
            ' For example, with T1 = 20 the appended candidate is DATAXX(23), provided ARRAYnum is
            ' at least 23.
            If ARRAYnum >= T1 + 3 Then
                FAST = DATAXX(T1 + 3)
                Text1.Text = Text1.Text & DATAXX(T1 + 3)
                Call X1()
                If START_List = 1 Then
                    Call TOP_FindCh()
                End If
            End If
            Call KLDB_Text1_Len_cmp_v58()
            LastKEYcmp = 0
            Label2.Text = "  "
            CMPTIME = "平常"
            Label10_0.Text = "  " : Label10_1.Text = "  " : Label10_2.Text = "  " : Label10_3.Text = "  "
            KeyX1 = "空" : KeyX2 = "空" : KeyX3 = "空" : KeyX4 = "空" : KEYXA = "空"
            Exit Sub
        End If
        If CMPTIME = "平常" Then
            Label10_0.Text = "ㄋ"
            KeyX1 = "ㄋ"
            KEYS1 = 1
            KEYTEMP = "ㄌ"
            KEYXA = KeyX1
            ' With CMPSPACE = 1, the first symbol becomes ㄢ instead of ㄋ, and CharRepeatCmp then
            ' blocks any second symbol from routines that check it.
            If CMPSPACE = 1 Then
                Label10_0.Text = "ㄢ"
                KeyX1 = "ㄢ"
                KEYS1 = 0
                KEYXA = KeyX1
                CMPSPACE = 0
                Keyin2th = 1 : CharRepeatCmp = 1
            End If
            CMPTIME = "第二鍵"
        ElseIf CMPTIME = "第二鍵" Then
            If CharRepeatCmp = 1 Then Exit Sub
            Label10_1.Text = "ㄢ"
            KeyX2 = "ㄢ"
            ' For example, ㄉ then this key gives KEYXA = "ㄉㄢ" and sets CharRepeatCmp, so a third
            ' symbol from these routines is refused.
            KEYXA = KeyX1 & KeyX2
            CMPTIME = "第三鍵"
            Keyin2th = 1 : CharRepeatCmp = 1
        ElseIf CMPTIME = "第三鍵" Then
            If CharRepeatCmp = 1 Then Exit Sub
            Label10_2.Text = "ㄢ"
            KeyX3 = "ㄢ"
            KEYXA = KeyX1 & KeyX2 & KeyX3
            CMPTIME = "第四鍵"
            Keyin2th = 1 : CharRepeatCmp = 1
        ElseIf CMPTIME = "第四鍵" Then
            CMPTIME = "平常"
            Label10_0.Text = "  " : Label10_1.Text = "  " : Label10_2.Text = "  " : Label10_3.Text = "  "
            KeyX1 = "空" : KeyX2 = "空" : KeyX3 = "空" : KeyX4 = "空" : KEYXA = "空"
            Keyin2th = 0 : CharRepeatCmp = 0
        End If
    End Sub
    ''' <summary>
    ''' Key 5: selects candidate offset 4, or composes ㄍ first (with ㄎ in KEYTEMP), or ㄣ after
    ''' CMPSPACE or in later positions.
    ''' </summary>
    Sub Proc5()
        If LastKEYcmp = 1 Then
            If ARRAYnum >= T1 + 4 Then
                FAST = DATAXX(T1 + 4)
                Text1.Text = Text1.Text & DATAXX(T1 + 4)
                Call X1()
                If START_List = 1 Then
                    Call TOP_FindCh()
                End If
            End If
            Call KLDB_Text1_Len_cmp_v58()
            LastKEYcmp = 0
            Label2.Text = "  "
            CMPTIME = "平常"
            Label10_0.Text = "  " : Label10_1.Text = "  " : Label10_2.Text = "  " : Label10_3.Text = "  "
            KeyX1 = "空" : KeyX2 = "空" : KeyX3 = "空" : KeyX4 = "空" : KEYXA = "空"
            Exit Sub
        End If
        If CMPTIME = "平常" Then
            Label10_0.Text = "ㄍ"
            KeyX1 = "ㄍ"
            KEYS1 = 1
            KEYTEMP = "ㄎ"
            KEYXA = KeyX1
            If CMPSPACE = 1 Then
                Label10_0.Text = "ㄣ"
                KeyX1 = "ㄣ"
                KEYS1 = 0
                KEYXA = KeyX1
                CMPSPACE = 0
                Keyin2th = 1 : CharRepeatCmp = 1
            End If
            CMPTIME = "第二鍵"
        ElseIf CMPTIME = "第二鍵" Then
            If CharRepeatCmp = 1 Then Exit Sub
            Label10_1.Text = "ㄣ"
            KeyX2 = "ㄣ"
            KEYXA = KeyX1 & KeyX2
            CMPTIME = "第三鍵"
            Keyin2th = 1 : CharRepeatCmp = 1
        ElseIf CMPTIME = "第三鍵" Then
            If CharRepeatCmp = 1 Then Exit Sub
            Label10_2.Text = "ㄣ"
            KeyX3 = "ㄣ"
            ' For example, ㄍ, ㄨ and then this key gives "ㄍㄨㄣ" and moves to "第四鍵", where the next
            ' key clears everything.
            KEYXA = KeyX1 & KeyX2 & KeyX3
            CMPTIME = "第四鍵"
            Keyin2th = 1 : CharRepeatCmp = 1
        ElseIf CMPTIME = "第四鍵" Then
            CMPTIME = "平常"
            Label10_0.Text = "  " : Label10_1.Text = "  " : Label10_2.Text = "  " : Label10_3.Text = "  "
            KeyX1 = "空" : KeyX2 = "空" : KeyX3 = "空" : KeyX4 = "空" : KEYXA = "空"
            Keyin2th = 0 : CharRepeatCmp = 0
        End If
    End Sub
    ''' <summary>
    ''' Key 6: selects candidate offset 5, or composes ㄏ first (with ㄐ in KEYTEMP), or ㄥ after
    ''' CMPSPACE or in later positions.
    ''' </summary>
    Sub Proc6()
        If LastKEYcmp = 1 Then
            If ARRAYnum >= T1 + 5 Then
                FAST = DATAXX(T1 + 5)
                Text1.Text = Text1.Text & DATAXX(T1 + 5)
                Call X1()
                If START_List = 1 Then
                    Call TOP_FindCh()
                End If
            End If
            Call KLDB_Text1_Len_cmp_v58()
            LastKEYcmp = 0
            Label2.Text = "  "
            CMPTIME = "平常"
            Label10_0.Text = "  " : Label10_1.Text = "  " : Label10_2.Text = "  " : Label10_3.Text = "  "
            KeyX1 = "空" : KeyX2 = "空" : KeyX3 = "空" : KeyX4 = "空" : KEYXA = "空"
            Exit Sub
        End If
        If CMPTIME = "平常" Then
            Label10_0.Text = "ㄏ"
            KeyX1 = "ㄏ"
            KEYS1 = 1
            KEYTEMP = "ㄐ"
            KEYXA = KeyX1
            If CMPSPACE = 1 Then
                Label10_0.Text = "ㄥ"
                KeyX1 = "ㄥ"
                KEYS1 = 0
                KEYXA = KeyX1
                CMPSPACE = 0
                Keyin2th = 1 : CharRepeatCmp = 1
            End If
            CMPTIME = "第二鍵"
        ElseIf CMPTIME = "第二鍵" Then
            ' The CharRepeatCmp check is the only guard in this routine, so ㄥ can follow any first
            ' symbol that did not set the flag.
            If CharRepeatCmp = 1 Then Exit Sub
            Label10_1.Text = "ㄥ"
            KeyX2 = "ㄥ"
            KEYXA = KeyX1 & KeyX2
            CMPTIME = "第三鍵"
            Keyin2th = 1 : CharRepeatCmp = 1
        ElseIf CMPTIME = "第三鍵" Then
            If CharRepeatCmp = 1 Then Exit Sub
            Label10_2.Text = "ㄥ"
            KeyX3 = "ㄥ"
            KEYXA = KeyX1 & KeyX2 & KeyX3
            CMPTIME = "第四鍵"
            Keyin2th = 1 : CharRepeatCmp = 1
        ElseIf CMPTIME = "第四鍵" Then
            CMPTIME = "平常"
            Label10_0.Text = "  " : Label10_1.Text = "  " : Label10_2.Text = "  " : Label10_3.Text = "  "
            KeyX1 = "空" : KeyX2 = "空" : KeyX3 = "空" : KeyX4 = "空" : KEYXA = "空"
            Keyin2th = 0 : CharRepeatCmp = 0
        End If
    End Sub
    ''' <summary>
    ''' Key 1: selects candidate offset 0, meaning DATAXX(T1) itself, or composes ㄑ first (with ㄒ in
    ''' KEYTEMP), or ㄧ after CMPSPACE or in later positions.
    ''' </summary>
    Sub Proc1()
        If LastKEYcmp = 1 Then
            If ARRAYnum >= T1 Then
                FAST = DATAXX(T1)
                Text1.Text = Text1.Text & DATAXX(T1)
                Call X1()
                If START_List = 1 Then
                    Call TOP_FindCh()
                End If
            End If
            Call KLDB_Text1_Len_cmp_v58()
            LastKEYcmp = 0
            Label2.Text = "  "
            CMPTIME = "平常"
            Label10_0.Text = "  " : Label10_1.Text = "  " : Label10_2.Text = "  " : Label10_3.Text = "  "
            KeyX1 = "空" : KeyX2 = "空" : KeyX3 = "空" : KeyX4 = "空" : KEYXA = "空"
            Exit Sub
        End If
        If CMPTIME = "平常" Then
            Label10_0.Text = "ㄑ"
            KeyX1 = "ㄑ"
            KEYS1 = 1
            KEYTEMP = "ㄒ"
            KEYXA = KeyX1
            ' Unlike the ㄜ/ㄢ/ㄣ/ㄥ/ㄠ/ㄡ routines, this branch leaves CharRepeatCmp and Keyin2th
            ' unchanged, so a second symbol can still follow a space-shifted ㄧ, provided the
            ' medial checks below allow it.
            If CMPSPACE = 1 Then
                Label10_0.Text = "ㄧ"
                KeyX1 = "ㄧ"
                KEYS1 = 0
                KEYXA = KeyX1
                CMPSPACE = 0
            End If
            CMPTIME = "第二鍵"
        ElseIf CMPTIME = "第二鍵" Then
            If CharRepeatCmp = 1 Then Exit Sub
            ' A medial (ㄧ, ㄨ or ㄩ) already in the first slot rejects another medial here, so "ㄧㄧ"
            ' or "ㄨㄧ" cannot form.
            If KeyX1 = "ㄧ" Then Exit Sub
            If KeyX1 = "ㄨ" Then Exit Sub
            If KeyX1 = "ㄩ" Then Exit Sub
            Label10_1.Text = "ㄧ"
            KeyX2 = "ㄧ"
            ' CharRepeatCmp is left unset, so a following ㄜ/ㄢ/ㄣ/ㄥ/ㄠ/ㄡ key can still fill the third
            ' slot.
            KEYXA = KeyX1 & KeyX2
            CMPTIME = "第三鍵"
        ElseIf CMPTIME = "第三鍵" Then
            If CharRepeatCmp = 1 Then Exit Sub
            ' The same rule applies one position later: the third slot refuses this medial if the
            ' second slot already holds ㄧ, ㄨ or ㄩ.
            If KeyX2 = "ㄧ" Then Exit Sub
            If KeyX2 = "ㄨ" Then Exit Sub
            If KeyX2 = "ㄩ" Then Exit Sub
            Label10_2.Text = "ㄧ"
            KeyX3 = "ㄧ"
            KEYXA = KeyX1 & KeyX2 & KeyX3
            CMPTIME = "第四鍵"
        ElseIf CMPTIME = "第四鍵" Then
            CMPTIME = "平常"
            Label10_0.Text = "  " : Label10_1.Text = "  " : Label10_2.Text = "  " : Label10_3.Text = "  "
            KeyX1 = "空" : KeyX2 = "空" : KeyX3 = "空" : KeyX4 = "空" : KEYXA = "空"
            Keyin2th = 0 : CharRepeatCmp = 0
        End If
    End Sub
    ''' <summary>
    ''' Key 2: selects candidate offset 1, or composes ㄓ first (with ㄔ in KEYTEMP), or ㄨ after
    ''' CMPSPACE or in later positions.
    ''' </summary>
    Sub Proc2()
        If LastKEYcmp = 1 Then
            If ARRAYnum >= T1 + 1 Then
                FAST = DATAXX(T1 + 1)
                Text1.Text = Text1.Text & DATAXX(T1 + 1)
                Call X1()
                If START_List = 1 Then
                    Call TOP_FindCh()
                End If
            End If
            Call KLDB_Text1_Len_cmp_v58()
            LastKEYcmp = 0
            Label2.Text = "  "
            CMPTIME = "平常"
            Label10_0.Text = "  " : Label10_1.Text = "  " : Label10_2.Text = "  " : Label10_3.Text = "  "
            KeyX1 = "空" : KeyX2 = "空" : KeyX3 = "空" : KeyX4 = "空" : KEYXA = "空"
            Exit Sub
        End If
        If CMPTIME = "平常" Then

            Label10_0.Text = "ㄓ"
            KeyX1 = "ㄓ"
            KEYS1 = 1
            KEYTEMP = "ㄔ"
            KEYXA = KeyX1
            If CMPSPACE = 1 Then
                Label10_0.Text = "ㄨ"
                KeyX1 = "ㄨ"
                KEYS1 = 0
                KEYXA = KeyX1
                CMPSPACE = 0
            End If
            CMPTIME = "第二鍵"
        ElseIf CMPTIME = "第二鍵" Then
            If CharRepeatCmp = 1 Then Exit Sub
            ' For example, ㄍ then this key gives "ㄍㄨ", while ㄧ then this key exits, leaving
            ' CMPTIME at "第二鍵".
            If KeyX1 = "ㄧ" Then Exit Sub
            If KeyX1 = "ㄨ" Then Exit Sub
            If KeyX1 = "ㄩ" Then Exit Sub
            Label10_1.Text = "ㄨ"
            KeyX2 = "ㄨ"
            KEYXA = KeyX1 & KeyX2
            CMPTIME = "第三鍵"
        ElseIf CMPTIME = "第三鍵" Then
            If CharRepeatCmp = 1 Then Exit Sub
            If KeyX2 = "ㄧ" Then Exit Sub
            If KeyX2 = "ㄨ" Then Exit Sub
            If KeyX2 = "ㄩ" Then Exit Sub
            Label10_2.Text = "ㄨ"
            KeyX3 = "ㄨ"
            KEYXA = KeyX1 & KeyX2 & KeyX3
            CMPTIME = "第四鍵"
        ElseIf CMPTIME = "第四鍵" Then
            CMPTIME = "平常"
            Label10_0.Text = "  " : Label10_1.Text = "  " : Label10_2.Text = "  " : Label10_3.Text = "  "
            KeyX1 = "空" : KeyX2 = "空" : KeyX3 = "空" : KeyX4 = "空" : KEYXA = "空"
            Keyin2th = 0 : CharRepeatCmp = 0
        End If
    End Sub
    ''' <summary>
    ''' Key 3: selects candidate offset 2, or composes ㄕ first (with ㄖ in KEYTEMP), or ㄩ after
    ''' CMPSPACE or in later positions.
    ''' </summary>
    Sub Proc3()
        If LastKEYcmp = 1 Then
            If ARRAYnum >= T1 + 2 Then
                FAST = DATAXX(T1 + 2)
                Text1.Text = Text1.Text & DATAXX(T1 + 2)
                Call X1()
                If START_List = 1 Then
                    Call TOP_FindCh()
                End If
            End If
            Call KLDB_Text1_Len_cmp_v58()
            LastKEYcmp = 0
            Label2.Text = "  "
            CMPTIME = "平常"
            Label10_0.Text = "  " : Label10_1.Text = "  " : Label10_2.Text = "  " : Label10_3.Text = "  "
            KeyX1 = "空" : KeyX2 = "空" : KeyX3 = "空" : KeyX4 = "空" : KEYXA = "空"
            Exit Sub
        End If
        If CMPTIME = "平常" Then

            Label10_0.Text = "ㄕ"
            KeyX1 = "ㄕ"
            KEYS1 = 1
            KEYTEMP = "ㄖ"
            KEYXA = KeyX1
            If CMPSPACE = 1 Then
                Label10_0.Text = "ㄩ"
                KeyX1 = "ㄩ"
                KEYS1 = 0
                KEYXA = KeyX1
                CMPSPACE = 0
            End If
            CMPTIME = "第二鍵"
        ElseIf CMPTIME = "第二鍵" Then
            If CharRepeatCmp = 1 Then Exit Sub
            If KeyX1 = "ㄧ" Then Exit Sub
            If KeyX1 = "ㄨ" Then Exit Sub
            If KeyX1 = "ㄩ" Then Exit Sub
            Label10_1.Text = "ㄩ"
            KeyX2 = "ㄩ"
            KEYXA = KeyX1 & KeyX2
            CMPTIME = "第三鍵"
        ElseIf CMPTIME = "第三鍵" Then
            ' Both guards must pass: CharRepeatCmp is not 1 and the second slot holds no medial.
            ' Otherwise, CMPTIME stays at "第三鍵".
            If CharRepeatCmp = 1 Then Exit Sub
            If KeyX2 = "ㄧ" Then Exit Sub
            If KeyX2 = "ㄨ" Then Exit Sub
            If KeyX2 = "ㄩ" Then Exit Sub
            Label10_2.Text = "ㄩ"
            KeyX3 = "ㄩ"
            KEYXA = KeyX1 & KeyX2 & KeyX3
            CMPTIME = "第四鍵"
        ElseIf CMPTIME = "第四鍵" Then
            CMPTIME = "平常"
            Label10_0.Text = "  " : Label10_1.Text = "  " : Label10_2.Text = "  " : Label10_3.Text = "  "
            KeyX1 = "空" : KeyX2 = "空" : KeyX3 = "空" : KeyX4 = "空" : KEYXA = "空"
            Keyin2th = 0 : CharRepeatCmp = 0
        End If
    End Sub
    ''' <summary>
    ''' Key 0 has no candidate-selection branch and only composes: ㄗ first (with ㄘ in KEYTEMP), or ㄠ
    ''' after CMPSPACE or in later positions.
    ''' </summary>
    Sub Proc0()
        If CMPTIME = "平常" Then
            Label10_0.Text = "ㄗ"
            KeyX1 = "ㄗ"
            KEYS1 = 1
            KEYTEMP = "ㄘ"
            KEYXA = KeyX1
            If CMPSPACE = 1 Then
                Label10_0.Text = "ㄠ"
                KeyX1 = "ㄠ"
                KEYS1 = 0
                KEYXA = KeyX1
                CMPSPACE = 0
                Keyin2th = 1 : CharRepeatCmp = 1
            End If
            CMPTIME = "第二鍵"
        ElseIf CMPTIME = "第二鍵" Then
            ' As with the other non-medial routines, ㄠ is refused once CharRepeatCmp is 1, for
            ' example after a CMPSPACE-shifted first symbol.
            If CharRepeatCmp = 1 Then Exit Sub
            Label10_1.Text = "ㄠ"
            KeyX2 = "ㄠ"
            KEYXA = KeyX1 & KeyX2
            CMPTIME = "第三鍵"
            Keyin2th = 1 : CharRepeatCmp = 1
        ElseIf CMPTIME = "第三鍵" Then
            If CharRepeatCmp = 1 Then Exit Sub
            Label10_2.Text = "ㄠ"
            KeyX3 = "ㄠ"
            KEYXA = KeyX1 & KeyX2 & KeyX3
            CMPTIME = "第四鍵"
            Keyin2th = 1 : CharRepeatCmp = 1
        ElseIf CMPTIME = "第四鍵" Then
            CMPTIME = "平常"
            Label10_0.Text = "  " : Label10_1.Text = "  " : Label10_2.Text = "  " : Label10_3.Text = "  "
            KeyX1 = "空" : KeyX2 = "空" : KeyX3 = "空" : KeyX4 = "空" : KEYXA = "空"
            Keyin2th = 0 : CharRepeatCmp = 0
        End If
    End Sub
    ''' <summary>
    ''' The dot key only composes: ㄙ first, or ㄡ after CMPSPACE or in later positions.
    ''' </summary>
    Sub ProcDOT()
        If CMPTIME = "平常" Then
            ' On the plain ㄙ path, KEYS1 and KEYTEMP are not assigned, so they keep whatever
            ' values earlier keys left.
            Label10_0.Text = "ㄙ"
            KeyX1 = "ㄙ"
            KEYXA = KeyX1
            ' With CMPSPACE = 1, the first symbol becomes ㄡ, KEYS1 drops to 0 and CharRepeatCmp
            ' blocks the second and third slots.
            If CMPSPACE = 1 Then
                Label10_0.Text = "ㄡ"
                KeyX1 = "ㄡ"
                KEYS1 = 0
                KEYXA = KeyX1
                CMPSPACE = 0
                Keyin2th = 1 : CharRepeatCmp = 1
            End If
            CMPTIME = "第二鍵"
        ElseIf CMPTIME = "第二鍵" Then
            If CharRepeatCmp = 1 Then Exit Sub
            Label10_1.Text = "ㄡ"
            KeyX2 = "ㄡ"
            KEYXA = KeyX1 & KeyX2
            CMPTIME = "第三鍵"
            Keyin2th = 1 : CharRepeatCmp = 1
        ElseIf CMPTIME = "第三鍵" Then
            If CharRepeatCmp = 1 Then Exit Sub
            Label10_2.Text = "ㄡ"
            KeyX3 = "ㄡ"
            KEYXA = KeyX1 & KeyX2 & KeyX3
            CMPTIME = "第四鍵"
            ' After ㄡ fills the third slot, the state is "第四鍵", so the next routine call clears
            ' the composition.
            Keyin2th = 1 : CharRepeatCmp = 1
        ElseIf CMPTIME = "第四鍵" Then
            CMPTIME = "平常"
            Label10_0.Text = "  " : Label10_1.Text = "  " : Label10_2.Text = "  " : Label10_3.Text = "  "
            KeyX1 = "空" : KeyX2 = "空" : KeyX3 = "空" : KeyX4 = "空" : KEYXA = "空"
            Keyin2th = 0 : CharRepeatCmp = 0
        End If
    End Sub

End Class

' Handles one candidate-selection routine and three key routines for a phonetic input form, all
' sharing form-level state. W01 joins up to nine entries of DATAXX, starting at index T1, into
' CWORD9. It sets cmpENTER to a paging status and raises LastKEYcmp. While LastKEYcmp is 1, Proc7
' and Proc8 pick the 7th or 8th shown entry and reset all state. Otherwise they step CMPTIME
' through "平常", "第二鍵", "第三鍵" and "第四鍵", adding a symbol to KEYXA. ProcSpace changes how the next
' first key is read.
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
	'*********************
	'*********

	Public Sub W01()

		' Set to 1 on every call, before any branch; nothing in this routine resets it.
		ManyCallExit = 1

		' ARRAYnum is the last valid index, and T1 is the first index of the current window.
		' Example: UBound 20 with T1 0 gives 20 > 8, so entries 0..8 are joined and cmpENTER
		' becomes "換頁".
		ARRAYnum = UBound(DATAXX)

		If ARRAYnum > T1 + 8 Then
			CWORD9 = (DATAXX(T1) & DATAXX(T1 + 1) & DATAXX(T1 + 2) & DATAXX(T1 + 3) & DATAXX(T1 + 4) & DATAXX(T1 + 5) & DATAXX(T1 + 6) & DATAXX(T1 + 7) & DATAXX(T1 + 8))

			cmpENTER = "換頁"
			LastKEYcmp = 1

			Exit Sub
		End If

		' Exactly nine entries remain. The status is "重新顯示" only when the array also holds more
		' than ten slots, for example after earlier pages.
		If ARRAYnum = T1 + 8 Then
			CWORD9 = DATAXX(T1) & DATAXX(T1 + 1) & DATAXX(T1 + 2) & DATAXX(T1 + 3) & DATAXX(T1 + 4) & DATAXX(T1 + 5) & DATAXX(T1 + 6) & DATAXX(T1 + 7) & DATAXX(T1 + 8)
			cmpENTER = "無法換頁"
			If ARRAYnum > 9 Then
				cmpENTER = "重新顯示"
			End If
			LastKEYcmp = 1
			Exit Sub
		End If

		' Fewer than nine entries remain, so T1..ARRAYnum are joined. If T1 is past the end,
		' CWORD9, cmpENTER and LastKEYcmp are left as they were.
		If ARRAYnum >= T1 Then

			If ARRAYnum = T1 Then
				CWORD9 = DATAXX(T1)
			End If
			If ARRAYnum = T1 + 1 Then
				CWORD9 = (DATAXX(T1) & DATAXX(T1 + 1))
			End If
			If ARRAYnum = T1 + 2 Then
				CWORD9 = DATAXX(T1) & DATAXX(T1 + 1) & DATAXX(T1 + 2)
			End If
			If ARRAYnum = T1 + 3 Then
				CWORD9 = (DATAXX(T1) & DATAXX(T1 + 1) & DATAXX(T1 + 2) & DATAXX(T1 + 3))
			End If
			If ARRAYnum = T1 + 4 Then
				CWORD9 = DATAXX(T1) & DATAXX(T1 + 1) & DATAXX(T1 + 2) & DATAXX(T1 + 3) & DATAXX(T1 + 4)
			End If

			If ARRAYnum = T1 + 5 Then
				CWORD9 = (DATAXX(T1) & DATAXX(T1 + 1) & DATAXX(T1 + 2) & DATAXX(T1 + 3) & DATAXX(T1 + 4) & DATAXX(T1 + 5))
			End If

			If ARRAYnum = T1 + 6 Then
				CWORD9 = (DATAXX(T1) & DATAXX(T1 + 1) & DATAXX(T1 + 2) & DATAXX(T1 + 3) & DATAXX(T1 + 4) & DATAXX(T1 + 5) & DATAXX(T1 + 6))
			End If

			If ARRAYnum = T1 + 7 Then
				CWORD9 = (DATAXX(T1) & DATAXX(T1 + 1) & DATAXX(T1 + 2) & DATAXX(T1 + 3) & DATAXX(T1 + 4) & DATAXX(T1 + 5) & DATAXX(T1 + 6) & DATAXX(T1 + 7))
			End If
			If ARRAYnum = T1 + 8 Then
				CWORD9 = DATAXX(T1) & DATAXX(T1 + 1) & DATAXX(T1 + 2) & DATAXX(T1 + 3) & DATAXX(T1 + 4) & DATAXX(T1 + 5) & DATAXX(T1 + 6) & DATAXX(T1 + 7) & DATAXX(T1 + 8)
			End If

			cmpENTER = "重新顯示"
			LastKEYcmp = 1
			Exit Sub
		End If
	End Sub

	''' <summary>
	''' CMPSPACE is only raised in the "平常" state. In "第二鍵" with KEYS1 set, the first key is swapped
	''' for its alternative KEYTEMP, and KEYS1 is cleared so the swap happens once.
	''' </summary>
	Public Sub ProcSpace()
		If CMPTIME = "平常" Then
			CMPSPACE = 1
		End If

		If KEYS1 = 1 Then
			If CMPTIME = "第二鍵" Then
				Label10_0.Text = KEYTEMP
				KeyX1 = KEYTEMP
				KEYXA = KeyX1
				KEYS1 = 0
			End If

		End If
	End Sub
	''' <summary>
	''' When a candidate page is shown, this key takes index T1+6. The bound check avoids reading
	''' past a short page, and the reset below runs either way.
	''' </summary>
	Public Sub Proc7()
		If LastKEYcmp = 1 Then
			If ARRAYnum >= T1 + 6 Then
				FAST = DATAXX(T1 + 6)
				Text1.Text = Text1.Text & DATAXX(T1 + 6)
				X1()
				If START_List = 1 Then
					TOP_FindCh()

				End If
			End If
			KLDB_Text1_Len_cmp_v58()

			LastKEYcmp = 0
			Label2.Text = "  "
			CMPTIME = "平常"
			Label10_0.Text = "  "
			Label10_1.Text = "  "
			Label10_2.Text = "  "
			Label10_3.Text = "  "
			KeyX1 = "空"
			KeyX2 = "空"
			KeyX3 = "空"
			KeyX4 = "空"
			KEYXA = "空"
			Exit Sub
		End If
		' A first key normally gives ㄅ with ㄆ as its ProcSpace alternative. After a space it gives
		' ㄚ, and CharRepeatCmp then blocks ㄚ in the next states.
		If CMPTIME = "平常" Then
			Label10_0.Text = "ㄅ"
			KeyX1 = "ㄅ"
			KEYS1 = 1
			KEYTEMP = "ㄆ"
			KEYXA = KeyX1
			If CMPSPACE = 1 Then
				Label10_0.Text = "ㄚ"
				KeyX1 = "ㄚ"
				KEYS1 = 0
				KEYXA = KeyX1
				CMPSPACE = 0
				Keyin2th = 1
				CharRepeatCmp = 1
			End If
			CMPTIME = "第二鍵"
			Exit Sub
		End If
		If CMPTIME = "第二鍵" Then
			' CharRepeatCmp keeps ㄚ from being added twice in a row; only the "第四鍵" branch clears
			' it.
			If CharRepeatCmp = 1 Then
				Exit Sub
			End If
			Label10_1.Text = "ㄚ"
			KeyX2 = "ㄚ"
			KEYXA = KeyX1 & KeyX2
			CMPTIME = "第三鍵"
			Keyin2th = 1
			CharRepeatCmp = 1
			Exit Sub
		End If
		If CMPTIME = "第三鍵" Then
			If CharRepeatCmp = 1 Then
				Exit Sub
			End If
			Label10_2.Text = "ㄚ"
			KeyX3 = "ㄚ"
			KEYXA = KeyX1 & KeyX2 & KeyX3
			CMPTIME = "第四鍵"
			Keyin2th = 1
			CharRepeatCmp = 1
			Exit Sub
		End If
		' A press in "第四鍵" adds nothing; it clears the keys and returns to "平常".
		If CMPTIME = "第四鍵" Then
			CMPTIME = "平常"
			Label10_0.Text = "  "
			Label10_1.Text = "  "
			Label10_2.Text = "  "
			Label10_3.Text = "  "
			KeyX1 = "空"
			KeyX2 = "空"
			KeyX3 = "空"
			KeyX4 = "空"
			KEYXA = "空"
			Keyin2th = 0
			CharRepeatCmp = 0
			Exit Sub
		End If

	End Sub

	''' <summary>
	''' Works like Proc7 but uses index T1+7, with ㄇ (alternative ㄈ) and ㄛ.
	''' </summary>
	Public Sub Proc8()
		If LastKEYcmp = 1 Then
			If ARRAYnum >= T1 + 7 Then
				FAST = DATAXX(T1 + 7)
				Text1.Text = Text1.Text & DATAXX(T1 + 7)
				X1()
				If START_List = 1 Then
					TOP_FindCh()
				End If
			End If
			KLDB_Text1_Len_cmp_v58()

			LastKEYcmp = 0
			Label2.Text = "  "
			CMPTIME = "平常"
			Label10_0.Text = "  "
			Label10_1.Text = "  "
			Label10_2.Text = "  "
			Label10_3.Text = "  "
			KeyX1 = "空"
			KeyX2 = "空"
			KeyX3 = "空"
			KeyX4 = "空"
			KEYXA = "空"
			Exit Sub
		End If
		If CMPTIME = "平常" Then
			Label10_0.Text = "ㄇ"
			KeyX1 = "ㄇ"
			KEYS1 = 1
			KEYTEMP = "ㄈ"
			KEYXA = KeyX1
			If CMPSPACE = 1 Then
				Label10_0.Text = "ㄛ"
				KeyX1 = "ㄛ"
				KEYS1 = 0
				KEYXA = KeyX1
				CMPSPACE = 0
				Keyin2th = 1
				CharRepeatCmp = 1
			End If
			CMPTIME = "第二鍵"
			Exit Sub
		End If
		If CMPTIME = "第二鍵" Then
			If CharRepeatCmp = 1 Then
				Exit Sub
			End If
			Label10_1.Text = "ㄛ"
			KeyX2 = "ㄛ"
			KEYXA = KeyX1 & KeyX2
			CMPTIME = "第三鍵"
			Keyin2th = 1
			CharRepeatCmp = 1
			Exit Sub
		End If
		If CMPTIME = "第三鍵" Then
			If CharRepeatCmp = 1 Then
				Exit Sub
			End If
			Label10_2.Text = "ㄛ"
			KeyX3 = "ㄛ"
			KEYXA = KeyX1 & KeyX2 & KeyX3
			CMPTIME = "第四鍵"
			Keyin2th = 1
			CharRepeatCmp = 1
			Exit Sub
		End If
		If CMPTIME = "第四鍵" Then
			CMPTIME = "平常"
			Label10_0.Text = "  "
			Label10_1.Text = "  "
			Label10_2.Text = "  "
			Label10_3.Text = "  "
			KeyX1 = "空"
			KeyX2 = "空"
			KeyX3 = "空"
			KeyX4 = "空"
			KEYXA = "空"
			Keyin2th = 0
			CharRepeatCmp = 0
			Exit Sub
		End If
	End Sub

End Class

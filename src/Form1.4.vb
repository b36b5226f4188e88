' Handles key releases on the main form to drive a Bopomofo code-entry flow through shared form-
' and module-level state. Tab commits Text1's text to a list and the clipboard, moves the form off
' screen and passes WNo to SetForegroundWindow; D1 moves the form back to ScreenX. When one of the
' Ch2CodeA, Ch3, Ch4 or Ch5 modes is on and CMPTIME marks a pending key, a symbol is appended to
' that mode's buffer and that mode's counter advances by one. Once the counter reaches its limit,
' Form8 or Form7 is shown or a TOP_Find routine runs. Every accepted symbol ends with the same
' reset of the per-keystroke state and an Exit Sub.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Runs on KeyUp for the form itself. Blocks are tested in a fixed order: D1, Tab, then the
	''' Ch2CodeA, Ch3, Ch4 and Ch5 modes, then Num Lock. Every accepted symbol exits the handler, so
	''' one release feeds at most one mode buffer even when several START flags are 1.
	''' </summary>
	Private Sub Form1_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
		Dim KeyCode As Short = eventArgs.KeyCode
		' KeyData keeps the key code in its low 16 bits and the modifier flags above them, so
		' integer division by &H10000 leaves only the modifiers: Shift gives 1, Control gives 2,
		' Alt gives 4, and combinations add, so Ctrl+Shift gives 3. The later Shift = 2 tests
		' therefore match Control with no other modifier.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		If KeyCode = System.Windows.Forms.Keys.D1 Then
			' ScreenX is in twips and is converted to pixels before it is set as Left; this undoes
			' the off-screen move made by Tab.
			Me.Left = VB6.TwipsToPixelsX(ScreenX)
		End If
		
		If KeyCode = System.Windows.Forms.Keys.Tab Then
			' With an empty Text1 the list and clipboard steps are skipped, but the form is still
			' moved off screen and SetForegroundWindow is still called.
			If Text1.Text <> "" Then
				ListRecord = Text1.Text
				' The text goes into Form3.List2 only while Form3_Unload_cmp is 0; otherwise it is
				' not listed and HomeListCount1 is zeroed instead.
				If Form3_Unload_cmp = 0 Then
					Form3.List2.Items.Add(ListRecord)
				Else
					HomeListCount1 = 0
				End If
				
				
				' Any clipboard exception is swallowed. Because Text1 is cleared only after
				' SetText returns, a failure leaves the text in Text1.
				Try 
					My.Computer.Clipboard.Clear()
					My.Computer.Clipboard.SetText(Text1.Text)
					Text1.Text = ""
					
				Catch exceptionThrown As Exception
					' No need to do anything if an exception was thrown.
				End Try
				
				
			End If
			' -8500 twips places the form left of the visible area until D1 brings it back.
			Me.Left = VB6.TwipsToPixelsX(- 8500)
			
			Output_All_Word_cmp = 1
			SetForegroundWindow(WNo)
			' Leaving here keeps Tab out of all the code-entry modes below.
			Exit Sub
		End If
		
		
		
		' In Ch2CodeA mode a code is complete after two accepted entries. The first moves
		' FASTch2codeAcmp from 0 to 1; the second finds 1 and acts. FASTch2codeAcmp is not set
		' back to 0 anywhere in this handler.
		If Ch2CodeA_START = 1 Then
			' On the second key, KeyX1 must be one of the thirteen finals ㄚ to ㄦ; the blocks for
			' the third and fourth key test KeyX2 and KeyX3 the same way.
			If CMPTIME = "第二鍵" AndAlso (KeyX1 = "ㄚ" Or KeyX1 = "ㄛ" Or KeyX1 = "ㄜ" Or KeyX1 = "ㄝ" Or KeyX1 = "ㄞ" Or KeyX1 = "ㄟ" Or KeyX1 = "ㄠ" Or KeyX1 = "ㄡ" Or KeyX1 = "ㄢ" Or KeyX1 = "ㄣ" Or KeyX1 = "ㄤ" Or KeyX1 = "ㄥ" Or KeyX1 = "ㄦ") Then
				' Unlike the other modes, this mode appends KEYXA rather than the tested KeyX
				' slot. First_Code always holds the first character of the buffer.
				FASTch2codeA = FASTch2codeA & KEYXA
				First_Code = Mid(FASTch2codeA, 1, 1)
				Label11.Text = FASTch2codeA
				If FASTch2codeAcmp = 1 Then
					' With START_Code = 0, Form8 is shown after WNo is copied into WNo_FORM8, and
					' the buffer is kept. Otherwise TOP_FindChCodeA runs and the buffer is emptied
					' after it.
					If START_Code = 0 Then
						WNo_FORM8 = WNo
						Try
							WNo_FORM8 = WNo
							Form8.Show()
						Catch exceptionThrown As Exception
							' No need to do anything if an exception was thrown.
						End Try
					Else
						TOP_FindChCodeA()
						FASTch2codeA = ""
					End If
					
					' This reset follows every accepted symbol in every mode. It returns CMPTIME
					' to 平常, blanks the labels with two spaces and sets the KeyX slots and KEYXA
					' to 空, so the next keystroke starts from these idle values.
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
				Else
					' Only the 0 to 1 step happens here; a value of 1 takes the other branch, so
					' this counter stays at 0 or 1.
					If FASTch2codeAcmp = 0 Then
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
			' The same two-entry rule as for the second key, applied on the third key to KeyX2.
			If CMPTIME = "第三鍵" AndAlso (KeyX2 = "ㄚ" Or KeyX2 = "ㄛ" Or KeyX2 = "ㄜ" Or KeyX2 = "ㄝ" Or KeyX2 = "ㄞ" Or KeyX2 = "ㄟ" Or KeyX2 = "ㄠ" Or KeyX2 = "ㄡ" Or KeyX2 = "ㄢ" Or KeyX2 = "ㄣ" Or KeyX2 = "ㄤ" Or KeyX2 = "ㄥ" Or KeyX2 = "ㄦ") Then
				FASTch2codeA = FASTch2codeA & KEYXA
				First_Code = Mid(FASTch2codeA, 1, 1)
				Label11.Text = FASTch2codeA
				If FASTch2codeAcmp = 1 Then
					If START_Code = 0 Then
						WNo_FORM8 = WNo
						Try
							WNo_FORM8 = WNo
							Form8.Show()
						Catch exceptionThrown As Exception
							' No need to do anything if an exception was thrown.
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
				Else
					If FASTch2codeAcmp = 0 Then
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
			' The same two-entry rule again, applied on the fourth key to KeyX3.
			If CMPTIME = "第四鍵" AndAlso (KeyX3 = "ㄚ" Or KeyX3 = "ㄛ" Or KeyX3 = "ㄜ" Or KeyX3 = "ㄝ" Or KeyX3 = "ㄞ" Or KeyX3 = "ㄟ" Or KeyX3 = "ㄠ" Or KeyX3 = "ㄡ" Or KeyX3 = "ㄢ" Or KeyX3 = "ㄣ" Or KeyX3 = "ㄤ" Or KeyX3 = "ㄥ" Or KeyX3 = "ㄦ") Then
				FASTch2codeA = FASTch2codeA & KEYXA
				First_Code = Mid(FASTch2codeA, 1, 1)
				Label11.Text = FASTch2codeA
				If FASTch2codeAcmp = 1 Then
					If START_Code = 0 Then
						WNo_FORM8 = WNo
						Try
							WNo_FORM8 = WNo
							Form8.Show()
						Catch exceptionThrown As Exception
							' No need to do anything if an exception was thrown.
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
				Else
					If FASTch2codeAcmp = 0 Then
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
		End If
		
		' Ch3 mode collects three symbols into FASTch3code, counted by FASTch3codecmp from 0 to 2.
		' The 37 symbols are split into two lists that do not overlap. The ten initials ㄆ ㄈ ㄊ ㄌ ㄎ
		' ㄐ ㄒ ㄔ ㄖ ㄘ are accepted only with Control alone held; the other 27 are accepted with any
		' modifiers.
		If Ch3Code_START = 1 Then
			If CMPTIME = "第二鍵" Then
				If Shift = 2 Then
					
					
					If Ch3Code_START = 1 Then
						
						' With Control held but KeyX1 outside these ten, control falls through to
						' the 27-symbol test below.
						If CMPTIME = "第二鍵" AndAlso (KeyX1 = "ㄆ" Or KeyX1 = "ㄈ" Or KeyX1 = "ㄊ" Or KeyX1 = "ㄌ" Or KeyX1 = "ㄎ" Or KeyX1 = "ㄐ" Or KeyX1 = "ㄒ" Or KeyX1 = "ㄔ" Or KeyX1 = "ㄖ" Or KeyX1 = "ㄘ") Then
							FASTch3code = FASTch3code & KeyX1
							First_Code = Mid(FASTch3code, 1, 1)
							Label11.Text = FASTch3code
							' Trace: the first symbol moves the counter from 0 to 1, the second
							' from 1 to 2, and the third finds 2 and shows Form7 with three
							' symbols in the buffer. Neither the counter nor the buffer is cleared
							' on this path.
							If FASTch3codecmp = 2 Then
								WNo_FORM7 = WNo
								Try
									WNo_FORM7 = WNo
									Form7.Show()
								Catch exceptionThrown As Exception
									' No need to do anything if an exception was thrown.
								End Try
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
							Else
								' Testing 1 before 0 makes each call advance the counter by
								' exactly one. In the other order a 0 would become 1 and then 2 in
								' the same call.
								If FASTch3codecmp = 1 Then
									FASTch3codecmp = 2
								End If
								If FASTch3codecmp = 0 Then
									FASTch3codecmp = 1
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
					End If
				End If
				' This list has no modifier test, so these 27 symbols count whether or not Control
				' is held.
				If KeyX1 = "ㄅ" Or KeyX1 = "ㄇ" Or KeyX1 = "ㄉ" Or KeyX1 = "ㄋ" Or KeyX1 = "ㄍ" Or KeyX1 = "ㄏ" Or KeyX1 = "ㄑ" Or KeyX1 = "ㄓ" Or KeyX1 = "ㄕ" Or KeyX1 = "ㄗ" Or KeyX1 = "ㄙ" Or KeyX1 = "ㄧ" Or KeyX1 = "ㄨ" Or KeyX1 = "ㄩ" Or KeyX1 = "ㄚ" Or KeyX1 = "ㄛ" Or KeyX1 = "ㄜ" Or KeyX1 = "ㄝ" Or KeyX1 = "ㄞ" Or KeyX1 = "ㄟ" Or KeyX1 = "ㄠ" Or KeyX1 = "ㄡ" Or KeyX1 = "ㄢ" Or KeyX1 = "ㄣ" Or KeyX1 = "ㄤ" Or KeyX1 = "ㄥ" Or KeyX1 = "ㄦ" Then
					
					FASTch3code = FASTch3code & KeyX1
					First_Code = Mid(FASTch3code, 1, 1)
					Label11.Text = FASTch3code
					If FASTch3codecmp = 2 Then
						WNo_FORM7 = WNo
						Try
							WNo_FORM7 = WNo
							Form7.Show()
						Catch exceptionThrown As Exception
							' No need to do anything if an exception was thrown.
						End Try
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
					Else
						If FASTch3codecmp = 1 Then
							FASTch3codecmp = 2
						End If
						If FASTch3codecmp = 0 Then
							FASTch3codecmp = 1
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
			End If
		End If
		
		' Ch4 mode collects four symbols into FASTch4code with FASTch4codecmp running from 0 to 3,
		' using the same two symbol lists as Ch3.
		If Ch4Code_START = 1 Then
			If CMPTIME = "第二鍵" Then
				If Shift = 2 Then
					' SHIFT_ch3codecmp is raised when the counter is 2, that is, while the third
					' symbol is entered. The same test is repeated before the 27-symbol list, and
					' nothing in this handler lowers it.
					If FASTch4codecmp = 2 Then
						SHIFT_ch3codecmp = 1
					End If
					If Ch4Code_START = 1 Then
						
						If CMPTIME = "第二鍵" AndAlso (KeyX1 = "ㄆ" Or KeyX1 = "ㄈ" Or KeyX1 = "ㄊ" Or KeyX1 = "ㄌ" Or KeyX1 = "ㄎ" Or KeyX1 = "ㄐ" Or KeyX1 = "ㄒ" Or KeyX1 = "ㄔ" Or KeyX1 = "ㄖ" Or KeyX1 = "ㄘ") Then
							FASTch4code = FASTch4code & KeyX1
							First_Code = Mid(FASTch4code, 1, 1)
							Label11.Text = FASTch4code
							
							' Trace: the first three symbols move the counter 0→1, 1→2 and 2→3;
							' the fourth finds 3 and completes the code.
							If FASTch4codecmp = 3 Then
								' With START_Code4 = 0, Form7 is shown and the buffer is kept.
								' Otherwise TOP_FindCh4Code runs and FASTch4code is emptied after
								' it.
								If START_Code4 = 0 Then
									WNo_FORM7 = WNo
									Try
										WNo_FORM7 = WNo
										Form7.Show()
									Catch exceptionThrown As Exception
										' No need to do anything if an exception was thrown.
									End Try
								Else
									TOP_FindCh4Code()
									FASTch4code = ""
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
							Else
								' The descending chain (2, then 1, then 0) lets each call raise
								' the counter by only one step.
								If FASTch4codecmp = 2 Then
									FASTch4codecmp = 3
								End If
								If FASTch4codecmp = 1 Then
									FASTch4codecmp = 2
								End If
								If FASTch4codecmp = 0 Then
									FASTch4codecmp = 1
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
					End If
				End If
				' Repeats the third-symbol flag for input that did not take the Control branch.
				If FASTch4codecmp = 2 Then
					SHIFT_ch3codecmp = 1
				End If
				'判斷輸入法的一、二、三及四碼輸入值
				If KeyX1 = "ㄅ" Or KeyX1 = "ㄇ" Or KeyX1 = "ㄉ" Or KeyX1 = "ㄋ" Or KeyX1 = "ㄍ" Or KeyX1 = "ㄏ" Or KeyX1 = "ㄑ" Or KeyX1 = "ㄓ" Or KeyX1 = "ㄕ" Or KeyX1 = "ㄗ" Or KeyX1 = "ㄙ" Or KeyX1 = "ㄧ" Or KeyX1 = "ㄨ" Or KeyX1 = "ㄩ" Or KeyX1 = "ㄚ" Or KeyX1 = "ㄛ" Or KeyX1 = "ㄜ" Or KeyX1 = "ㄝ" Or KeyX1 = "ㄞ" Or KeyX1 = "ㄟ" Or KeyX1 = "ㄠ" Or KeyX1 = "ㄡ" Or KeyX1 = "ㄢ" Or KeyX1 = "ㄣ" Or KeyX1 = "ㄤ" Or KeyX1 = "ㄥ" Or KeyX1 = "ㄦ" Then
					
					FASTch4code = FASTch4code & KeyX1
					First_Code = Mid(FASTch4code, 1, 1)
					Label11.Text = FASTch4code
					' Same completion rule as the Control branch: four symbols, with the counter
					' at 3.
					If FASTch4codecmp = 3 Then
						If START_Code4 = 0 Then
							WNo_FORM7 = WNo
							Try
								WNo_FORM7 = WNo
								Form7.Show()
							Catch exceptionThrown As Exception
								' No need to do anything if an exception was thrown.
							End Try
						Else
							TOP_FindCh4Code()
							FASTch4code = ""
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
					Else
						' Same descending chain, so one symbol raises the counter by exactly one.
						If FASTch4codecmp = 2 Then
							FASTch4codecmp = 3
						End If
						If FASTch4codecmp = 1 Then
							FASTch4codecmp = 2
						End If
						If FASTch4codecmp = 0 Then
							FASTch4codecmp = 1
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
				
			End If
		End If
		
		' Ch5 mode collects five symbols into FASTch5code with FASTch5codecmp running from 0 to 4.
		' It always ends in Form7, and unlike Ch3 and Ch4 it never updates First_Code.
		If Ch5Code_START = 1 Then
			If CMPTIME = "第二鍵" Then
				If Shift = 2 Then
					If Ch5Code_START = 1 Then
						
						If CMPTIME = "第二鍵" AndAlso (KeyX1 = "ㄆ" Or KeyX1 = "ㄈ" Or KeyX1 = "ㄊ" Or KeyX1 = "ㄌ" Or KeyX1 = "ㄎ" Or KeyX1 = "ㄐ" Or KeyX1 = "ㄒ" Or KeyX1 = "ㄔ" Or KeyX1 = "ㄖ" Or KeyX1 = "ㄘ") Then
							
							FASTch5code = FASTch5code & KeyX1
							Label11.Text = FASTch5code
							' Trace: four symbols raise the counter 0→1→2→3→4; the fifth finds 4
							' and shows Form7 without clearing the buffer or the counter.
							If FASTch5codecmp = 4 Then
								WNo_FORM7 = WNo
								Try
									WNo_FORM7 = WNo
									Form7.Show()
								Catch exceptionThrown As Exception
									' No need to do anything if an exception was thrown.
								End Try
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
							Else
								' The checks run from 3 down to 0 so that a single symbol advances
								' the counter by exactly one.
								If FASTch5codecmp = 3 Then
									FASTch5codecmp = 4
								End If
								If FASTch5codecmp = 2 Then
									FASTch5codecmp = 3
								End If
								If FASTch5codecmp = 1 Then
									FASTch5codecmp = 2
								End If
								If FASTch5codecmp = 0 Then
									FASTch5codecmp = 1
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
					End If
				End If
				' The 27-symbol path for Ch5, accepted with any modifiers.
				If KeyX1 = "ㄅ" Or KeyX1 = "ㄇ" Or KeyX1 = "ㄉ" Or KeyX1 = "ㄋ" Or KeyX1 = "ㄍ" Or KeyX1 = "ㄏ" Or KeyX1 = "ㄑ" Or KeyX1 = "ㄓ" Or KeyX1 = "ㄕ" Or KeyX1 = "ㄗ" Or KeyX1 = "ㄙ" Or KeyX1 = "ㄧ" Or KeyX1 = "ㄨ" Or KeyX1 = "ㄩ" Or KeyX1 = "ㄚ" Or KeyX1 = "ㄛ" Or KeyX1 = "ㄜ" Or KeyX1 = "ㄝ" Or KeyX1 = "ㄞ" Or KeyX1 = "ㄟ" Or KeyX1 = "ㄠ" Or KeyX1 = "ㄡ" Or KeyX1 = "ㄢ" Or KeyX1 = "ㄣ" Or KeyX1 = "ㄤ" Or KeyX1 = "ㄥ" Or KeyX1 = "ㄦ" Then
					FASTch5code = FASTch5code & KeyX1
					Label11.Text = FASTch5code
					' Reached on the fifth symbol; the buffer and counter are left as they are
					' when Form7 is shown.
					If FASTch5codecmp = 4 Then
						WNo_FORM7 = WNo
						Try
							WNo_FORM7 = WNo
							Form7.Show()
						Catch exceptionThrown As Exception
							' No need to do anything if an exception was thrown.
						End Try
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
					Else
						' Same descending chain as in the Control branch above.
						If FASTch5codecmp = 3 Then
							FASTch5codecmp = 4
						End If
						If FASTch5codecmp = 2 Then
							FASTch5codecmp = 3
						End If
						If FASTch5codecmp = 1 Then
							FASTch5codecmp = 2
						End If
						If FASTch5codecmp = 0 Then
							FASTch5codecmp = 1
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
			End If
		End If
		
		' Releasing Num Lock calls ToggleNumLock(True). The lookup runs only when Text1 has text
		' and START_List is 1.
		If KeyCode = VK_NUMLOCK Then
			ToggleNumLock(True)
			If Len(Text1.Text) > 0 Then
				If START_List = 1 Then
					TOP_Find_One_Record_v63()
				Else
					Exit Sub
					
				End If
			End If
		End If
		
	End Sub
End Class

' Shows a numbered list of candidate entries for the text being typed in Form1 and puts the chosen
' entry into Form1.Text1. On activation, shared values (FAST, FASTch2code, FASTch2codeA,
' FAST2010_3_and_CODE) choose one of four searches. Each search first calls CmpCh, CmpChCode or
' CmpChCodeA to load the candidate table ChX, and where needed a parallel code table, for the
' Bopomofo symbol in First_Code, then fills List1 with the entries that match. When exactly one
' entry matches it is committed at once and an empty result closes the window, except in
' FindChCodeA, which commits or clears but never hides the form. Otherwise the user picks with
' numpad 1–9 when fewer than ten items are listed, or by typing a row number and pressing Enter;
' each commit appends to Form1.Text1 or replaces its last character, then hides this form and sets
' Form1.WNo to Form1.WNo_FORM8.
Partial Friend Class Form8
	Inherits System.Windows.Forms.Form
	
	Dim ListCount1 As Double
    ''' <summary>
    ''' Upper bound of the table being scanned, taken with UBound just before each scan loop.
    ''' </summary>
    Dim ARRAYnum As Double
    Dim Counter1 As Integer
    ''' <summary>
    ''' Holds the first character of the current ChX entry while FindCh and FindCh2010_KeyX1 compare
    ''' it with the search key.
    ''' </summary>
    Dim FindCh_Char As Object = New Object()
	''' <summary>
	''' Snapshot of List1's item count, used as the upper limit for a typed row number or
	''' AutoEnter_Number.
	''' </summary>
	Dim LoadLine1 As Integer
	Dim CmpNumber1 As Integer
	''' <summary>
	''' Candidate table picked by First_Code in the Cmp* routines; a single empty-string array when
	''' no table applies.
	''' </summary>
	Dim ChX As Object = New Object()
	Dim ChcmpCount As Integer
	''' <summary>
	''' Code table picked together with ChX by CmpChCode. Entry i describes ChX entry i, so scans
	''' use one counter for both and ChX must be at least as long as ChX2.
	''' </summary>
	Dim ChX2 As Object = New Object()
	Dim ChCodecmpCount As Integer
	''' <summary>
	''' Code table picked together with ChX by CmpChCodeA; it is indexed in parallel with ChX in the
	''' same way as ChX2.
	''' </summary>
	Dim ChX3 As Object = New Object()
	Dim ChCodeAcmpCount As Integer
	Dim ChX4 As Object = New Object()
	Dim Counter2 As Integer
	Dim ChX_2010 As Object = New Object()
	''' <summary>
	''' Second character of the current ChX2 entry, compared with FAST2010_KeyX1 in
	''' FindCh2010_KeyX1.
	''' </summary>
	Dim FindCh_Char2010 As Object = New Object()
	
	'********************************************************
	Private Sub Form8_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		' Places the form 80 pixels right of Form1 with both bottom edges level: Top = Form1.Top -
		' (Height - Form1.Height). For example, Form1 at top 500 with height 100 and this form 300
		' high gives top 300, so both bottoms sit at 600.
		Me.Left = Form1.Left + 80
		Me.Top = Form1.Top - (Me.Height - Form1.Height)
        Me.BackgroundImage = Form1.Picture5.Image

        List1.ForeColor = System.Drawing.Color.Black
        Text1.ForeColor = System.Drawing.Color.Black

    End Sub
	
	Private Sub Form8_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		
		' Every exit path from this window sets the same WNo value, so closing the form leaves
		' Form1 in the same state as hiding it.
		Form1.WNo = Form1.WNo_FORM8
		
	End Sub
	
	Private Sub Form8_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
		
		' Exit paths set Text1 to ReadOnly, so each activation makes it editable again before the
		' number entry is used.
		Text1.Focus()
		Text1.ReadOnly = False
		
		' Only the first matching mode runs. A two-character FASTch2code does a whole-code lookup
		' against ChX2, and the key and FAST are cleared afterwards so the next activation does
		' not repeat the search.
		If Len(FASTch2code) = 2 Then
			FindChCode()
			List1_Scroll()
			FASTch2code = ""
			FAST = ""
		ElseIf FASTch2codeAcmp = 1 Then 
			' First_Code comes from the first character of FASTch2codeA, while FindChCodeA
			' compares the whole of FASTch2codeA with each ChX3 entry.
			First_Code = Mid(FASTch2codeA, 1, 1)
			FindChCodeA()
			List1_Scroll()
			FASTch2codeA = ""
			FAST = ""
			FASTch2codeAcmp = 0
		ElseIf FAST2010_3_and_CODE = 1 Then 
			FindCh2010_KeyX1()
			List1_Scroll()
		ElseIf FAST <> "" Then 
			FindCh()
			List1_Scroll()
		End If
		
	End Sub
	
	Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged
		
		' These characters come from the numpad +, - and * keys, which page or clear the list in
		' Text1_KeyDown, so they are removed from the entry box.
		If Text1.Text = "+" Then
			Text1.Text = ""
			Exit Sub
		ElseIf Text1.Text = "-" Then 
			Text1.Text = ""
			Exit Sub
		ElseIf Text1.Text = "*" Then 
			Text1.Text = ""
			Exit Sub
		End If
		
		' With fewer than ten items, a numpad digit has already picked an item in Text1_KeyDown,
		' so a single typed digit is thrown away here. Multi-digit entries and "0" are kept.
		If List1.Items.Count < 10 And List1.Items.Count >= 0 Then
			' While in the FAST2010_3_and_CODE mode, the first text change only clears the flag
			' and keeps the typed text.
			If FAST2010_3_and_CODE = 1 Then
				FAST2010_3_and_CODE = 0
				Exit Sub
			End If
			
			If Text1.Text = "1" Or Text1.Text = "2" Or Text1.Text = "3" Or Text1.Text = "4" Or Text1.Text = "5" Or Text1.Text = "6" Or Text1.Text = "7" Or Text1.Text = "8" Or Text1.Text = "9" Then
				Text1.Text = ""
			End If
		End If
		
	End Sub
	
	Private Sub Text1_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text1.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        ' Escape leaves without committing and also resets the FAST2010_3_and_CODE mode.
        If KeyCode = System.Windows.Forms.Keys.Escape Then

            Text1.Text = ""
            FAST2010_3_and_CODE = 0
            Me.Hide()
            Form1.WNo = Form1.WNo_FORM8
            Text1.ReadOnly = True
            Exit Sub
        End If


        ' Direct numpad picks work only when between 1 and 9 items are listed. NumPadN selects
        ' item N-1, and for keys 1–7 the ElseIf condition requires at least N items.
        If List1.Items.Count < 10 And List1.Items.Count > 0 Then
            If KeyCode = System.Windows.Forms.Keys.NumPad1 And List1.Items.Count > 0 Then

                ' In the 2010 mode AutoEnter commits and checks the range itself; otherwise
                ' AutoEnter_Normal commits. Either way the handler exits, so the lines after this
                ' If run only when the flag is neither 0 nor 1.
                If FAST2010_3_and_CODE = 1 Then
                    AutoEnter_Number = 1
                    AutoEnter()
                    FAST2010_3_and_CODE = 0
                    Exit Sub
                ElseIf FAST2010_3_and_CODE = 0 Then 
                    AutoEnter_Number = 1
                    AutoEnter_Normal()
                    Exit Sub
                End If

                Form1.Text1.Text = Form1.Text1.Text & VB6.GetItemString(List1, 0)
                Text1.Text = ""
                Me.Hide()
                Form1.Activate()
                Form1.WNo = Form1.WNo_FORM8
            ElseIf KeyCode = System.Windows.Forms.Keys.NumPad2 And List1.Items.Count > 1 Then 

                If FAST2010_3_and_CODE = 1 Then
                    AutoEnter_Number = 2
                    AutoEnter()
                    FAST2010_3_and_CODE = 0
                    Exit Sub
                ElseIf FAST2010_3_and_CODE = 0 Then 
                    AutoEnter_Number = 2
                    AutoEnter_Normal()
                    Exit Sub
                End If

                Form1.Text1.Text = Form1.Text1.Text & VB6.GetItemString(List1, 1)
                Text1.Text = ""
                Me.Hide()
                Form1.Activate()
                Form1.WNo = Form1.WNo_FORM8
            ElseIf KeyCode = System.Windows.Forms.Keys.NumPad3 And List1.Items.Count > 2 Then 

                If FAST2010_3_and_CODE = 1 Then
                    AutoEnter_Number = 3
                    AutoEnter()
                    FAST2010_3_and_CODE = 0
                    Exit Sub
                ElseIf FAST2010_3_and_CODE = 0 Then 
                    AutoEnter_Number = 3
                    AutoEnter_Normal()
                    Exit Sub
                End If

                Form1.Text1.Text = Form1.Text1.Text & VB6.GetItemString(List1, 2)
                Text1.Text = ""
                Me.Hide()
                Form1.Activate()
                Form1.WNo = Form1.WNo_FORM8
            ElseIf KeyCode = System.Windows.Forms.Keys.NumPad4 And List1.Items.Count > 3 Then 

                If FAST2010_3_and_CODE = 1 Then
                    AutoEnter_Number = 4
                    AutoEnter()
                    FAST2010_3_and_CODE = 0
                    Exit Sub
                ElseIf FAST2010_3_and_CODE = 0 Then 
                    AutoEnter_Number = 4
                    AutoEnter_Normal()
                    Exit Sub
                End If

                Form1.Text1.Text = Form1.Text1.Text & VB6.GetItemString(List1, 3)
                Text1.Text = ""
                Me.Hide()
                Form1.Activate()
                Form1.WNo = Form1.WNo_FORM8
            ElseIf KeyCode = System.Windows.Forms.Keys.NumPad5 And List1.Items.Count > 4 Then 

                If FAST2010_3_and_CODE = 1 Then
                    AutoEnter_Number = 5
                    AutoEnter()
                    FAST2010_3_and_CODE = 0
                    Exit Sub
                ElseIf FAST2010_3_and_CODE = 0 Then 
                    AutoEnter_Number = 5
                    AutoEnter_Normal()
                    Exit Sub
                End If

                Form1.Text1.Text = Form1.Text1.Text & VB6.GetItemString(List1, 4)
                Text1.Text = ""
                Me.Hide()
                Form1.Activate()
                Form1.WNo = Form1.WNo_FORM8
            ElseIf KeyCode = System.Windows.Forms.Keys.NumPad6 And List1.Items.Count > 5 Then 

                If FAST2010_3_and_CODE = 1 Then
                    AutoEnter_Number = 6
                    AutoEnter()
                    FAST2010_3_and_CODE = 0
                    Exit Sub
                ElseIf FAST2010_3_and_CODE = 0 Then 
                    AutoEnter_Number = 6
                    AutoEnter_Normal()
                    Exit Sub
                End If

                Form1.Text1.Text = Form1.Text1.Text & VB6.GetItemString(List1, 5)
                Text1.Text = ""
                Me.Hide()
                Form1.Activate()
                Form1.WNo = Form1.WNo_FORM8
            ElseIf KeyCode = System.Windows.Forms.Keys.NumPad7 And List1.Items.Count > 6 Then 

                If FAST2010_3_and_CODE = 1 Then
                    AutoEnter_Number = 7
                    AutoEnter()
                    FAST2010_3_and_CODE = 0
                    Exit Sub
                ElseIf FAST2010_3_and_CODE = 0 Then 
                    AutoEnter_Number = 7
                    AutoEnter_Normal()
                    Exit Sub
                End If

                Form1.Text1.Text = Form1.Text1.Text & VB6.GetItemString(List1, 6)
                Text1.Text = ""
                Me.Hide()
                Form1.Activate()
                Form1.WNo = Form1.WNo_FORM8
            ElseIf KeyCode = System.Windows.Forms.Keys.NumPad8 Then 

                ' For keys 8 and 9 the item-count check sits inside the branch. In the 2010 mode
                ' AutoEnter is called regardless and applies its own bound, while in normal mode a
                ' short list makes the key do nothing.
                If FAST2010_3_and_CODE = 1 Then
                    AutoEnter_Number = 8
                    AutoEnter()
                    FAST2010_3_and_CODE = 0
                    Exit Sub
                ElseIf FAST2010_3_and_CODE = 0 And List1.Items.Count > 7 Then
                    AutoEnter_Number = 8
                    AutoEnter_Normal()
                    Exit Sub
                End If

                If List1.Items.Count > 7 Then
                    Form1.Text1.Text = Form1.Text1.Text & VB6.GetItemString(List1, 7)
                    Text1.Text = ""
                    Me.Hide()
                    Form1.Activate()
                    Form1.WNo = Form1.WNo_FORM8
                End If
            ElseIf KeyCode = System.Windows.Forms.Keys.NumPad9 Then 

                If FAST2010_3_and_CODE = 1 Then
                    AutoEnter_Number = 9
                    AutoEnter()
                    FAST2010_3_and_CODE = 0
                    Exit Sub
                ElseIf FAST2010_3_and_CODE = 0 And List1.Items.Count > 8 Then
                    AutoEnter_Number = 9
                    AutoEnter_Normal()
                    Exit Sub
                End If

                If List1.Items.Count > 8 Then
                    Form1.Text1.Text = Form1.Text1.Text & VB6.GetItemString(List1, 8)
                    Text1.Text = ""
                    Me.Hide()
                    Form1.Activate()
                    Form1.WNo = Form1.WNo_FORM8
                End If
            End If
        End If

        If KeyCode = System.Windows.Forms.Keys.Enter Then

            If Text1.Text = "" Then
                Exit Sub
            End If
            LoadLine1 = List1.Items.Count
            ' Val reads a leading number: "3" gives 3 and "abc" gives 0, which falls into the
            ' clear-and-exit path below. This path is not limited to short lists, so "15" picks
            ' item 14 of a 20-item list.
            CmpNumber1 = Val(Text1.Text)
            If CmpNumber1 <= 0 Then
                Text1.Text = ""
                Exit Sub
            End If
            ' For example, with 5 items, typing 7 only clears the entry box and the window stays
            ' open.
            If CmpNumber1 <= LoadLine1 Then
                ' When FAST is set, the last character of Form1.Text1 is dropped and replaced by
                ' the candidate. For example, "ab" with candidate "X" becomes "aX". Otherwise the
                ' candidate is appended and FAST is left as it is.
                If Form1.Text1.Text <> "" And FAST <> "" Then
                    Text1Len = Len(Form1.Text1.Text)
                    Form1.Text1.Text = Mid(Form1.Text1.Text, 1, Text1Len - 1) & VB6.GetItemString(List1, CmpNumber1 - 1)
                    FAST = ""
                    Text1.Text = ""
                    Text1.ReadOnly = True
                    Me.Hide()
                    Form1.Activate()
                    Form1.WNo = Form1.WNo_FORM8
                    Exit Sub
                ElseIf Form1.Text1.Text = "" Or FAST = "" Then 
                    Form1.Text1.Text = Form1.Text1.Text & VB6.GetItemString(List1, CmpNumber1 - 1)
                    Text1.Text = ""
                    Text1.ReadOnly = True
                    Me.Hide()
                    Form1.Activate()
                    Form1.WNo = Form1.WNo_FORM8
                End If
            Else
                Text1.Text = ""
                Exit Sub
            End If
        End If


        ' Paging is enabled only when there are more than 11 items, one per row label. Each step
        ' moves 10 rows, so one row from the previous page stays visible.
        If KeyCode = System.Windows.Forms.Keys.PageDown And List1.Items.Count > 11 Then
            List1.TopIndex = List1.TopIndex + 10
            List1_Scroll()
            Exit Sub
        End If

        If KeyCode = System.Windows.Forms.Keys.PageUp And List1.Items.Count > 11 Then
            ' Page up clamps to the top. For example, TopIndex 7 goes to 0 instead of -3.
            If List1.TopIndex >= 10 Then
                List1.TopIndex = List1.TopIndex - 10
                List1_Scroll()
            Else
                List1.TopIndex = 0
                List1_Scroll()
            End If
            Exit Sub
        End If

        ' The numpad + and - keys repeat PageDown and PageUp; Text1_TextChanged removes the
        ' characters they type.
        If KeyCode = System.Windows.Forms.Keys.Add And List1.Items.Count > 11 Then
            List1.TopIndex = List1.TopIndex + 10
            List1_Scroll()
            Exit Sub
        End If

        If KeyCode = System.Windows.Forms.Keys.Subtract And List1.Items.Count > 11 Then
            If List1.TopIndex >= 10 Then
                List1.TopIndex = List1.TopIndex - 10
                List1_Scroll()
            Else
                List1.TopIndex = 0
                List1_Scroll()
            End If
            Exit Sub
        End If

        ' Numpad * only clears the entry box; its character is also removed in Text1_TextChanged.
        If KeyCode = System.Windows.Forms.Keys.Multiply Then
            Text1.Text = ""
            Exit Sub
        End If

    End Sub

    Private Sub Form8_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseWheel
        ' Only a delta of exactly -120 (page down) or 120 (page up) is handled. Other delta
        ' values, such as -240, are ignored.
        Select Case e.Delta
            Case -120
                If List1.Items.Count > 11 Then
                    List1.TopIndex = List1.TopIndex + 10
                    List1_Scroll()
                    Exit Sub
                End If
            Case 120
                If List1.Items.Count > 11 Then
                    If List1.TopIndex >= 10 Then
                        List1.TopIndex = List1.TopIndex - 10
                        List1_Scroll()
                    Else
                        List1.TopIndex = 0
                        List1_Scroll()
                    End If
                    Exit Sub
                End If

        End Select
    End Sub

    '*****************************************************

    Private Sub List1_Scroll()

        ' Labels show 1-based absolute row numbers for the 11 visible rows. For example, TopIndex
        ' 10 gives labels 11 to 21, which are the numbers the Enter path accepts.
        Label1.Text = List1.TopIndex + 1
		Label2.Text = List1.TopIndex + 2
		Label3.Text = List1.TopIndex + 3
		Label4.Text = List1.TopIndex + 4
		Label5.Text = List1.TopIndex + 5
		Label6.Text = List1.TopIndex + 6
		Label7.Text = List1.TopIndex + 7
		Label8.Text = List1.TopIndex + 8
		Label9.Text = List1.TopIndex + 9
		Label10.Text = List1.TopIndex + 10
		Label11.Text = List1.TopIndex + 11
		
	End Sub
	
	''' <summary>
	''' Commit path for the 2010 mode. It checks AutoEnter_Number against the item count itself, and
	''' it chooses between replacing and appending based on FAST2010_and_CODE instead of FAST, which
	''' it leaves unchanged.
	''' </summary>
	Sub AutoEnter()
		LoadLine1 = List1.Items.Count
		If AutoEnter_Number <= LoadLine1 Then
			If Form1.Text1.Text <> "" And FAST2010_and_CODE <> "" Then
				Text1Len = Len(Form1.Text1.Text)
				Form1.Text1.Text = Mid(Form1.Text1.Text, 1, Text1Len - 1) & VB6.GetItemString(List1, AutoEnter_Number - 1)
				Text1.Text = ""
				Text1.ReadOnly = True
				Me.Hide()
				Form1.Activate()
				Form1.WNo = Form1.WNo_FORM8
			ElseIf Form1.Text1.Text = "" Or FAST2010_and_CODE = "" Then 
				Form1.Text1.Text = Form1.Text1.Text & VB6.GetItemString(List1, AutoEnter_Number - 1)
				Text1.Text = ""
				Text1.ReadOnly = True
				Me.Hide()
				Form1.Activate()
				Form1.WNo = Form1.WNo_FORM8
			End If
		Else
			' An out-of-range number clears the entry box and leaves the list open.
			Text1.Text = ""
			Exit Sub
		End If
	End Sub
	
	''' <summary>
	''' Has no range check of its own, so callers must ensure that List1 holds at least
	''' AutoEnter_Number items. Unlike AutoEnter, it clears FAST after a replacing commit.
	''' </summary>
	Sub AutoEnter_Normal()
		If Form1.Text1.Text <> "" And FAST <> "" Then
			Text1Len = Len(Form1.Text1.Text)
			Form1.Text1.Text = Mid(Form1.Text1.Text, 1, Text1Len - 1) & VB6.GetItemString(List1, AutoEnter_Number - 1)
			FAST = ""
			Text1.Text = ""
			Text1.ReadOnly = True
			Me.Hide()
			Form1.Activate()
			Form1.WNo = Form1.WNo_FORM8
		ElseIf Form1.Text1.Text = "" Or FAST = "" Then 
			Form1.Text1.Text = Form1.Text1.Text & VB6.GetItemString(List1, AutoEnter_Number - 1)
			Text1.Text = ""
			Text1.ReadOnly = True
			Me.Hide()
			Form1.Activate()
			Form1.WNo = Form1.WNo_FORM8
		End If
	End Sub
	
	'*****************************************************
	
	Sub FindCh()
		
		' An empty Form1.Text1 leaves the list and the form unchanged.
		If Form1.Text1.Text = "" Then Exit Sub
		
		List1.Items.Clear()
		Counter1 = 0
		ListCount1 = 0
		ChcmpCount = 1
		
		Find_First_Code()
		First_Code_2_Loop = 0
		' A non-empty First_Code_2 after Find_First_Code runs the loop twice. CmpCh loads the
		' table before First_Code is swapped, so pass 0 scans the table for the original
		' First_Code, pass 1 scans the table for First_Code_2, and the matches are added in that
		' order.
		If First_Code_2 <> "" Then First_Code_2_Loop = 1
		
		For TOP_Loop_Counter1 = 0 To First_Code_2_Loop
			Call CmpCh()
			
			If First_Code_2_Loop = 1 Then
				First_Code = First_Code_2
				First_Code_2 = ""
			End If
			
			ARRAYnum = UBound(ChX)
			For Counter1 = 0 To ARRAYnum
				FindCh_Char = Mid(ChX(Counter1), 1, 1)
				If FAST = FindCh_Char Then
					List1.Items.Add((ChX(Counter1)))
					ListCount1 = ListCount1 + 1
				End If
			Next 
			Counter1 = 0
		Next 
		Counter1 = 0
		ListCount1 = 0
		
		' A single match is committed right away. The two Ifs cannot both run, because after a
		' replacement both Form1.Text1 and FAST are still non-empty.
		If List1.Items.Count = 1 Then
			If Form1.Text1.Text <> "" And FAST <> "" Then
				Text1Len = Len(Form1.Text1.Text)
				Form1.Text1.Text = Mid(Form1.Text1.Text, 1, Text1Len - 1) & VB6.GetItemString(List1, 0)
			End If
			If Form1.Text1.Text = "" Or FAST = "" Then
				Form1.Text1.Text = Form1.Text1.Text & VB6.GetItemString(List1, 0)
			End If
			Text1.Text = ""
			Text1.ReadOnly = True
			Me.Hide()
			Form1.Activate()
			Form1.WNo = Form1.WNo_FORM8
		ElseIf List1.Items.Count = 0 Then 
			Text1.Text = ""
			Me.Hide()
			Form1.Activate()
			Form1.WNo = Form1.WNo_FORM8
		End If
		
	End Sub
	
	''' <summary>
	''' Uses First_Code as it was set before the call and clears it afterwards. The match is on the
	''' whole ChX2 entry, but List1 receives the ChX entry at the same index.
	''' </summary>
	Sub FindChCode()
		List1.Items.Clear()
		Counter1 = 0
		ListCount1 = 0
		ChCodecmpCount = 1
		Call CmpChCode()
		First_Code = ""
		ARRAYnum = UBound(ChX2)
		For Counter1 = 0 To ARRAYnum
			If FASTch2code = ChX2(Counter1) Then
				List1.Items.Add((ChX(Counter1)))
				ListCount1 = ListCount1 + 1
			End If
		Next 
		Counter1 = 0
		Counter1 = 0
		ListCount1 = 0
		' A single match is always appended, never replacing a character.
		If List1.Items.Count = 1 Then
			Form1.Text1.Text = Form1.Text1.Text & VB6.GetItemString(List1, 0)
			Text1.Text = ""
			Text1.ReadOnly = True
			Me.Hide()
			Form1.Activate()
			Form1.WNo = Form1.WNo_FORM8
		ElseIf List1.Items.Count = 0 Then 
			Text1.Text = ""
			Me.Hide()
			Form1.Activate()
			Form1.WNo = Form1.WNo_FORM8
		End If
	End Sub
	
	''' <summary>
	''' Same pattern as FindChCode, but it uses ChX3. After a single match or no match, the form
	''' stays shown and active.
	''' </summary>
	Sub FindChCodeA()
		List1.Items.Clear()
		Counter1 = 0
		Counter2 = 0
		ListCount1 = 0
		ChCodeAcmpCount = 1
		Call CmpChCodeA()
		First_Code = ""
		ARRAYnum = UBound(ChX3)
		For Counter1 = 0 To ARRAYnum
			If FASTch2codeA = ChX3(Counter1) Then
				List1.Items.Add((ChX(Counter1)))
				ListCount1 = ListCount1 + 1
			End If
		Next 
		Counter1 = 0
		Counter1 = 0
		Counter2 = 0
		ListCount1 = 0
		If List1.Items.Count = 1 Then
			Form1.Text1.Text = Form1.Text1.Text & List1.Items(0)
			Text1.Text = ""
			Text1.ReadOnly = True
			Exit Sub
		ElseIf List1.Items.Count = 0 Then 
			Text1.Text = ""
			Exit Sub
		End If
	End Sub
	
	''' <summary>
	''' Matches an entry only when both hold: the first character of the ChX entry equals
	''' FAST2010_and_CODE, and the second character of the ChX2 entry at the same index equals
	''' FAST2010_KeyX1. Uses the same two-pass First_Code_2 loop as FindCh.
	''' </summary>
	Sub FindCh2010_KeyX1()
		List1.Items.Clear()
		Counter1 = 0
		ListCount1 = 0
		ChcmpCount = 1
		ChCodecmpCount = 1
		
		Find_First_Code()
		First_Code_2_Loop = 0
		If First_Code_2 <> "" Then First_Code_2_Loop = 1
		
		For TOP_Loop_Counter1 = 0 To First_Code_2_Loop
			CmpChCode()
			If First_Code_2_Loop = 1 Then
				First_Code = First_Code_2
				First_Code_2 = ""
			End If
			
			ARRAYnum = UBound(ChX)
			For Counter1 = 0 To ARRAYnum
				FindCh_Char = Mid(ChX(Counter1), 1, 1)
				FindCh_Char2010 = Mid(ChX2(Counter1), 2, 1)
				If FAST2010_and_CODE = FindCh_Char And FAST2010_KeyX1 = FindCh_Char2010 Then
					List1.Items.Add((ChX(Counter1)))
					ListCount1 = ListCount1 + 1
				End If
			Next 
			Counter1 = 0
		Next 
		First_Code = ""
		Counter1 = 0
		ListCount1 = 0
		' A single match always replaces the last character of Form1.Text1, without the empty-text
		' check used in FindCh.
		If List1.Items.Count = 1 Then
			Text1Len = Len(Form1.Text1.Text)
			
			Form1.Text1.Text = Mid(Form1.Text1.Text, 1, Text1Len - 1) & VB6.GetItemString(List1, 0)
			
			Text1.Text = ""
			Text1.ReadOnly = True
			
			Me.Hide()
			Form1.Activate()
			Form1.WNo = Form1.WNo_FORM8
		ElseIf List1.Items.Count = 0 Then 
			Text1.Text = ""
			Me.Hide()
			Form1.Activate()
			Form1.WNo = Form1.WNo_FORM8
		End If
	End Sub
	
	''' <summary>
	''' Maps each Bopomofo symbol in First_Code to its Ch2_n table. ㄝ, ㄟ, ㄥ and the empty string
	''' give a one-element empty-string array, which produces no match against a non-empty key. Any
	''' other value leaves ChX as the previous search set it.
	''' </summary>
	Sub CmpCh()
		If First_Code = "" Then
			ChX = New Object(){""}
		ElseIf First_Code = "ㄅ" Then 
			ChX = Ch2_1
		ElseIf First_Code = "ㄆ" Then 
			ChX = Ch2_2
		ElseIf First_Code = "ㄇ" Then 
			ChX = Ch2_3
		ElseIf First_Code = "ㄈ" Then 
			ChX = Ch2_4
		ElseIf First_Code = "ㄉ" Then 
			ChX = Ch2_5
		ElseIf First_Code = "ㄊ" Then 
			ChX = Ch2_6
		ElseIf First_Code = "ㄋ" Then 
			ChX = Ch2_7
		ElseIf First_Code = "ㄌ" Then 
			ChX = Ch2_8
		ElseIf First_Code = "ㄍ" Then 
			ChX = Ch2_9
		ElseIf First_Code = "ㄎ" Then 
			ChX = Ch2_10
		ElseIf First_Code = "ㄏ" Then 
			ChX = Ch2_11
		ElseIf First_Code = "ㄐ" Then 
			ChX = Ch2_12
		ElseIf First_Code = "ㄑ" Then 
			ChX = Ch2_13
		ElseIf First_Code = "ㄒ" Then 
			ChX = Ch2_14
		ElseIf First_Code = "ㄓ" Then 
			ChX = Ch2_15
		ElseIf First_Code = "ㄔ" Then 
			ChX = Ch2_16
		ElseIf First_Code = "ㄕ" Then 
			ChX = Ch2_17
		ElseIf First_Code = "ㄖ" Then 
			ChX = Ch2_18
		ElseIf First_Code = "ㄗ" Then 
			ChX = Ch2_19
		ElseIf First_Code = "ㄘ" Then 
			ChX = Ch2_20
		ElseIf First_Code = "ㄙ" Then 
			ChX = Ch2_21
		ElseIf First_Code = "ㄧ" Then 
			ChX = Ch2_22
		ElseIf First_Code = "ㄨ" Then 
			ChX = Ch2_23
		ElseIf First_Code = "ㄩ" Then 
			ChX = Ch2_24
		ElseIf First_Code = "ㄚ" Then 
			ChX = Ch2_25
		ElseIf First_Code = "ㄛ" Then 
			ChX = Ch2_26
		ElseIf First_Code = "ㄜ" Then 
			ChX = Ch2_27
		ElseIf First_Code = "ㄝ" Then 
			ChX = New Object(){""}
		ElseIf First_Code = "ㄞ" Then 
			ChX = Ch2_28
		ElseIf First_Code = "ㄟ" Then 
			ChX = New Object(){""}
		ElseIf First_Code = "ㄠ" Then 
			ChX = Ch2_29
		ElseIf First_Code = "ㄡ" Then 
			ChX = Ch2_30
		ElseIf First_Code = "ㄢ" Then 
			ChX = Ch2_31
		ElseIf First_Code = "ㄣ" Then 
			ChX = Ch2_32
		ElseIf First_Code = "ㄤ" Then 
			ChX = Ch2_33
		ElseIf First_Code = "ㄥ" Then 
			ChX = New Object(){""}
		ElseIf First_Code = "ㄦ" Then 
			ChX = Ch2_34
		End If
	End Sub
	
	''' <summary>
	''' Same symbol-to-table mapping as CmpCh. It also loads Ch2_Coden into ChX2, using the same n
	''' as the Ch2_n table, so that the two tables stay index-aligned.
	''' </summary>
	Sub CmpChCode()
		If First_Code = "" Then
			ChX = New Object(){""}
			ChX2 = New Object(){""}
			
		ElseIf First_Code = "ㄅ" Then 
			ChX = Ch2_1
			ChX2 = Ch2_Code1
			
		ElseIf First_Code = "ㄆ" Then 
			ChX = Ch2_2
			ChX2 = Ch2_Code2
			
		ElseIf First_Code = "ㄇ" Then 
			ChX = Ch2_3
			ChX2 = Ch2_Code3
			
		ElseIf First_Code = "ㄈ" Then 
			ChX = Ch2_4
			ChX2 = Ch2_Code4
			
		ElseIf First_Code = "ㄉ" Then 
			ChX = Ch2_5
			ChX2 = Ch2_Code5
			
		ElseIf First_Code = "ㄊ" Then 
			ChX = Ch2_6
			ChX2 = Ch2_Code6
			
		ElseIf First_Code = "ㄋ" Then 
			ChX = Ch2_7
			ChX2 = Ch2_Code7
			
		ElseIf First_Code = "ㄌ" Then 
			ChX = Ch2_8
			ChX2 = Ch2_Code8
			
		ElseIf First_Code = "ㄍ" Then 
			ChX = Ch2_9
			ChX2 = Ch2_Code9
			
		ElseIf First_Code = "ㄎ" Then 
			ChX = Ch2_10
			ChX2 = Ch2_Code10
			
		ElseIf First_Code = "ㄏ" Then 
			ChX = Ch2_11
			ChX2 = Ch2_Code11
			
		ElseIf First_Code = "ㄐ" Then 
			ChX = Ch2_12
			ChX2 = Ch2_Code12
			
		ElseIf First_Code = "ㄑ" Then 
			ChX = Ch2_13
			ChX2 = Ch2_Code13
			
		ElseIf First_Code = "ㄒ" Then 
			ChX = Ch2_14
			ChX2 = Ch2_Code14
			
		ElseIf First_Code = "ㄓ" Then 
			ChX = Ch2_15
			ChX2 = Ch2_Code15
			
		ElseIf First_Code = "ㄔ" Then 
			ChX = Ch2_16
			ChX2 = Ch2_Code16
			
		ElseIf First_Code = "ㄕ" Then 
			ChX = Ch2_17
			ChX2 = Ch2_Code17
			
		ElseIf First_Code = "ㄖ" Then 
			ChX = Ch2_18
			ChX2 = Ch2_Code18
			
		ElseIf First_Code = "ㄗ" Then 
			ChX = Ch2_19
			ChX2 = Ch2_Code19
			
		ElseIf First_Code = "ㄘ" Then 
			ChX = Ch2_20
			ChX2 = Ch2_Code20
			
		ElseIf First_Code = "ㄙ" Then 
			ChX = Ch2_21
			ChX2 = Ch2_Code21
			
		ElseIf First_Code = "ㄧ" Then 
			ChX = Ch2_22
			ChX2 = Ch2_Code22
			
		ElseIf First_Code = "ㄨ" Then 
			ChX = Ch2_23
			ChX2 = Ch2_Code23
			
		ElseIf First_Code = "ㄩ" Then 
			ChX = Ch2_24
			ChX2 = Ch2_Code24
			
		ElseIf First_Code = "ㄚ" Then 
			ChX = Ch2_25
			ChX2 = Ch2_Code25
			
		ElseIf First_Code = "ㄛ" Then 
			ChX = Ch2_26
			ChX2 = Ch2_Code26
			
		ElseIf First_Code = "ㄜ" Then 
			ChX = Ch2_27
			ChX2 = Ch2_Code27
			
		ElseIf First_Code = "ㄝ" Then 
			ChX = New Object(){""}
			ChX2 = New Object(){""}
			
		ElseIf First_Code = "ㄞ" Then 
			ChX = Ch2_28
			ChX2 = Ch2_Code28
			
		ElseIf First_Code = "ㄟ" Then 
			ChX = New Object(){""}
			ChX2 = New Object(){""}
			
		ElseIf First_Code = "ㄠ" Then 
			ChX = Ch2_29
			ChX2 = Ch2_Code29
			
		ElseIf First_Code = "ㄡ" Then 
			ChX = Ch2_30
			ChX2 = Ch2_Code30
			
		ElseIf First_Code = "ㄢ" Then 
			ChX = Ch2_31
			ChX2 = Ch2_Code31
			
		ElseIf First_Code = "ㄣ" Then 
			ChX = Ch2_32
			ChX2 = Ch2_Code32
			
		ElseIf First_Code = "ㄤ" Then 
			ChX = Ch2_33
			ChX2 = Ch2_Code33
			
		ElseIf First_Code = "ㄥ" Then 
			ChX = New Object(){""}
			ChX2 = New Object(){""}
			
		ElseIf First_Code = "ㄦ" Then 
			ChX = Ch2_34
			ChX2 = Ch2_Code34
		End If
	End Sub
	
	''' <summary>
	''' Same mapping as CmpChCode, but the paired table is Ch2_CodeAn in ChX3, which FindChCodeA
	''' scans in parallel with ChX.
	''' </summary>
	Sub CmpChCodeA()
		If First_Code = "" Then
			ChX = New Object(){""}
			ChX3 = New Object(){""}
			
		ElseIf First_Code = "ㄅ" Then 
			ChX = Ch2_1
			ChX3 = Ch2_CodeA1
			
		ElseIf First_Code = "ㄆ" Then 
			ChX = Ch2_2
			ChX3 = Ch2_CodeA2
			
		ElseIf First_Code = "ㄇ" Then 
			ChX = Ch2_3
			ChX3 = Ch2_CodeA3
			
		ElseIf First_Code = "ㄈ" Then 
			ChX = Ch2_4
			ChX3 = Ch2_CodeA4
			
		ElseIf First_Code = "ㄉ" Then 
			ChX = Ch2_5
			ChX3 = Ch2_CodeA5
			
		ElseIf First_Code = "ㄊ" Then 
			ChX = Ch2_6
			ChX3 = Ch2_CodeA6
			
		ElseIf First_Code = "ㄋ" Then 
			ChX = Ch2_7
			ChX3 = Ch2_CodeA7
			
		ElseIf First_Code = "ㄌ" Then 
			ChX = Ch2_8
			ChX3 = Ch2_CodeA8
			
		ElseIf First_Code = "ㄍ" Then 
			ChX = Ch2_9
			ChX3 = Ch2_CodeA9
			
		ElseIf First_Code = "ㄎ" Then 
			ChX = Ch2_10
			ChX3 = Ch2_CodeA10
			
		ElseIf First_Code = "ㄏ" Then 
			ChX = Ch2_11
			ChX3 = Ch2_CodeA11
			
		ElseIf First_Code = "ㄐ" Then 
			ChX = Ch2_12
			ChX3 = Ch2_CodeA12
			
		ElseIf First_Code = "ㄑ" Then 
			ChX = Ch2_13
			ChX3 = Ch2_CodeA13
			
		ElseIf First_Code = "ㄒ" Then 
			ChX = Ch2_14
			ChX3 = Ch2_CodeA14
			
		ElseIf First_Code = "ㄓ" Then 
			ChX = Ch2_15
			ChX3 = Ch2_CodeA15
			
		ElseIf First_Code = "ㄔ" Then 
			ChX = Ch2_16
			ChX3 = Ch2_CodeA16
			
		ElseIf First_Code = "ㄕ" Then 
			ChX = Ch2_17
			ChX3 = Ch2_CodeA17
			
		ElseIf First_Code = "ㄖ" Then 
			ChX = Ch2_18
			ChX3 = Ch2_CodeA18
			
		ElseIf First_Code = "ㄗ" Then 
			ChX = Ch2_19
			ChX3 = Ch2_CodeA19
			
		ElseIf First_Code = "ㄘ" Then 
			ChX = Ch2_20
			ChX3 = Ch2_CodeA20
			
		ElseIf First_Code = "ㄙ" Then 
			ChX = Ch2_21
			ChX3 = Ch2_CodeA21
			
		ElseIf First_Code = "ㄧ" Then 
			ChX = Ch2_22
			ChX3 = Ch2_CodeA22
			
		ElseIf First_Code = "ㄨ" Then 
			ChX = Ch2_23
			ChX3 = Ch2_CodeA23
			
		ElseIf First_Code = "ㄩ" Then 
			ChX = Ch2_24
			ChX3 = Ch2_CodeA24
			
		ElseIf First_Code = "ㄚ" Then 
			ChX = Ch2_25
			ChX3 = Ch2_CodeA25
			
		ElseIf First_Code = "ㄛ" Then 
			ChX = Ch2_26
			ChX3 = Ch2_CodeA26
			
		ElseIf First_Code = "ㄜ" Then 
			ChX = Ch2_27
			ChX3 = Ch2_CodeA27
			
		ElseIf First_Code = "ㄝ" Then 
			ChX = New Object(){""}
			ChX3 = New Object(){""}
			
		ElseIf First_Code = "ㄞ" Then 
			ChX = Ch2_28
			ChX3 = Ch2_CodeA28
			
		ElseIf First_Code = "ㄟ" Then 
			ChX = New Object(){""}
			ChX3 = New Object(){""}
			
		ElseIf First_Code = "ㄠ" Then 
			ChX = Ch2_29
			ChX3 = Ch2_CodeA29
			
		ElseIf First_Code = "ㄡ" Then 
			ChX = Ch2_30
			ChX3 = Ch2_CodeA30
			
		ElseIf First_Code = "ㄢ" Then 
			ChX = Ch2_31
			ChX3 = Ch2_CodeA31
			
		ElseIf First_Code = "ㄣ" Then 
			ChX = Ch2_32
			ChX3 = Ch2_CodeA32
			
		ElseIf First_Code = "ㄤ" Then 
			ChX = Ch2_33
			ChX3 = Ch2_CodeA33
			
		ElseIf First_Code = "ㄥ" Then 
			ChX = New Object(){""}
			ChX3 = New Object(){""}
			
		ElseIf First_Code = "ㄦ" Then 
			ChX = Ch2_34
			ChX3 = Ch2_CodeA34
		End If
	End Sub
	
End Class

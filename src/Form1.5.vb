' Handles the main input form's keys, timer, tray icons and command labels. F4 makes Text1
' read-only and swaps the Label3/Label1 highlight. Tab clears Text2, makes it read-only and
' returns focus to Text1. Enter in Text2 appends a numbered entry from Form3's List1 to Text1.
' Both of these key paths turn form-level KeyPreview back on. A timer tracks the last foreground
' window other than this form, and the tray icons re-show the form near the screen centre.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
	
	Private Sub Label9_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label9.Click
		Label9.Text = ""
		TypeWord = 0
		BackSpace1 = 0
	End Sub
	
	Private Sub Text1_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text1.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		' Integer division by &H10000 drops the key code and keeps the modifier flags, so Shift
		' gives 1, Control 2 and Alt 4.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		
		If KeyCode = System.Windows.Forms.Keys.F4 Then
			Text1.ReadOnly = True
			Text1.Focus()
			' With KeyPreview on, the form's own key handlers see keys before the focused control
			' does.
			Me.KeyPreview = True
			Label3.BackColor = System.Drawing.Color.Gold
			Label1.BackColor = System.Drawing.Color.White
			EDITxx = 0
		End If
	End Sub
	
	Private Sub Text1_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text1.KeyUp
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		
		
		If KeyCode = System.Windows.Forms.Keys.Tab Then
			Text2.Text = ""
			Text1.Focus()
			Me.KeyPreview = True
			Text2.ReadOnly = True
		End If
	End Sub
	
	Private Sub Text1_PreviewKeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.PreviewKeyDownEventArgs) Handles Text1.PreviewKeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		' Mono takes Alt+arrow in a TextBox for a dialog key and moves the focus; as input keys the
		' arrows reach Form1_KeyDown, where Alt+Right runs X1.
		If KeyCode = System.Windows.Forms.Keys.Left Or KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Right Or KeyCode = System.Windows.Forms.Keys.Down Then
			eventArgs.IsInputKey = True
		End If
	End Sub
	
	Private Sub Text2_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text2.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		
		If KeyCode = System.Windows.Forms.Keys.Enter Then
			If Text2.Text = "" Then
				Text1.Focus()
				Me.KeyPreview = True
				
				Exit Sub
			End If
			
			' Val returns 0 for non-numeric text, and a number past the Integer range is emptied
			' first, so such input is rejected below like zero or negatives.
			If Math.Abs(Val(Text2.Text)) > Integer.MaxValue Then Text2.Text = ""
			InputFileTextList = Val(Text2.Text)
			' Zero, negative, non-numeric and emptied input all end here without touching Text1.
			If InputFileTextList <= 0 Then
				Text2.Text = ""
				Text1.Focus()
				Me.KeyPreview = True
				Exit Sub
			End If
			' The typed number is one-based, so entering 3 fetches the List1 item at index 2.
			InputFileText = VB6.GetItemString(Form3.List1, InputFileTextList - 1)
			Text1.Text = Text1.Text & InputFileText
			' Moving the caret to the end lets further typing continue after the appended entry.
			Text1.SelectionStart = Len(Text1.Text)
			
			Text2.Text = ""
			Text1.Focus()
			Me.KeyPreview = True
			Text2.ReadOnly = True
		End If
	End Sub
	
	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
		WNO2 = GetForegroundWindow()
		' The handle is left unchanged when no window is in front (0), when it is the same window,
		' or when it is this form. WNo therefore keeps the last other window.
		If WNO2 = 0 Or WNO2 = WNo Or WNO2 = Me.Handle.ToInt32 Then Exit Sub
		WNo = WNO2
	End Sub
	
	Private Sub NotifyIcon1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotifyIcon1.Click
		If Form_Load_OK = 1 Then
			Me.Visible = True
			' Switching TopMost off and on again re-applies the topmost state before the form is
			' raised.
			If Me.TopMost Then Me.TopMost = False : Me.TopMost = True
			Me.BringToFront()
			Me.Activate()
			NotifyIcon1.Visible = False
			' The tray icons swap here, while NotifyIcon2's own click leaves both icons as they
			' are.
			NotifyIcon2.Visible = True
			' At 15 twips per pixel, a 1920-pixel screen gives 28800 twips. Half of that minus
			' 2300 is 12100 twips, so the left edge lands about 807 pixels in.
			ScreenX = VB6.PixelsToTwipsX(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) \ 2 - 2300
			Me.Left = VB6.TwipsToPixelsX(ScreenX)
		End If
	End Sub
	
	Private Sub NotifyIcon2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotifyIcon2.Click
		If Form_Load_OK = 1 Then
			Me.Visible = True
			If Me.TopMost Then Me.TopMost = False : Me.TopMost = True
			Me.BringToFront()
			Me.Activate()
			ScreenX = VB6.PixelsToTwipsX(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) \ 2 - 2300
			Me.Left = VB6.TwipsToPixelsX(ScreenX)
		End If
	End Sub
	
	Private Sub CmdLabel1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdLabel1.Click
		Form2.Close()
		Form2_2.Close()
		Form3.Close()
		Form4.Close()
		Form5.Close()
		Form6.Close()
		Form7.Close()
		Form8.Close()
		Form9.Close()
		Form10.Close()
		Form11.Close()
		Form12.Close()
		' The other forms are closed first, so none of them is left open once this form closes.
		Me.Close()
	End Sub
	
	Private Sub CmdLabel6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdLabel6.Click
		Text1.Text = ""
		Text1.Focus()
		Label9.Text = ""
		TypeWord = 0
		BackSpace1 = 0
		Output_All_Word_cmp = 1
	End Sub
End Class

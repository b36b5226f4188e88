' Lets the user pick an entry and append it to the text box on Form1. Choosing a label in List1
' makes CmpT1 point TX at the matching T array, and SetList2 copies that array into List2. The
' user can click a List2 entry or type its 1-based position in Text1 and press Enter. Either way
' the entry is appended to Form1.Text1, this form hides and control returns to Form1 with
' Form1.WNo set to Form1.WNo_FORM6.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class Form6
	Inherits System.Windows.Forms.Form
#Region "Windows Form 設計工具產生的程式碼 "
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents List2 As System.Windows.Forms.ListBox
	Public WithEvents List1 As System.Windows.Forms.ListBox
#End Region
	''' <summary>
	''' Each T field is the item array for one List1 label. TX is the array CmpT1 last chose, which
	''' SetList2 reads.
	''' </summary>
	Dim T1, T2, T3, T4, T5, T6, T7, T8, T9, T10, T11, T12, T13, T14, T15, T16, T17, T18, T19, T20 As Object
	Dim T21, T22, T23, T24, T25, T26, T27, T28, T29, T30, T32, T33, T36, T48, TX As Object
	''' <summary>
	''' LoadLine1 is List2's item count when Enter is pressed. CmpNumber1 is the 1-based position
	''' typed into Text1.
	''' </summary>
	Dim LoadLine1, CmpNumber1 As Integer
	''' <summary>
	''' ARRAYnum is TX's upper bound. ListCount1 is SetList2's index and is back at 0 between fills.
	''' </summary>
	Dim ARRAYnum, ListCount1 As Double


	Private Sub Text1_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text1.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		If KeyCode = 13 Then
			If Text1.Text = "" Then Exit Sub
			' Typed numbers are 1-based, so with 12 items "3" appends List2 item 2 and "13" is
			' cleared.
			LoadLine1 = List2.Items.Count 'kkk
			' Val returns 0 for text that does not start with a number, so such input is cleared
			' by the next branch like any other out-of-range number, as is a number past the
			' Integer range, emptied first.
			If Math.Abs(Val(Text1.Text)) > Integer.MaxValue Then Text1.Text = ""
			CmpNumber1 = Val(Text1.Text)
			If CmpNumber1 <= 0 Then
				Text1.Text = ""
			ElseIf CmpNumber1 <= LoadLine1 Then
				Form1.Text1.Text = Form1.Text1.Text & VB6.GetItemString(List2, CmpNumber1 - 1)
				Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
				Text1.Text = ""
				Call Me.Hide()
				Call Form1.Activate()
				Form1.WNo = Form1.WNo_FORM6
				Text1.ReadOnly = True
			Else
				Text1.Text = ""
			End If
		ElseIf KeyCode = 34 Then 'kkk
			' Page Down scrolls List2 ten rows, but only when it holds more than 11 items.
			If List2.Items.Count > 11 Then 'kkk
				List2.TopIndex = List2.TopIndex + 10
				Call List2_Scroll()
			End If
		ElseIf KeyCode = 33 Then 'kkk
			If List2.Items.Count > 11 Then 'kkk
				If List2.TopIndex >= 10 Then 'kkk
					List2.TopIndex = List2.TopIndex - 10
					Call List2_Scroll()
				Else
					' Near the top, Page Up goes to row 0 instead of a negative index, so TopIndex
					' 7 becomes 0 rather than -3.
					List2.TopIndex = 0
					Call List2_Scroll()
				End If
			End If
		ElseIf KeyCode = 40 Then 'kkk11111111111
			' Down and Up change the List1 selection while focus stays in Text1. That fires
			' List1_SelectedIndexChanged, which refills List2.
			If List1.SelectedIndex < List1.Items.Count - 1 Then List1.SelectedIndex = List1.SelectedIndex + 1 : Exit Sub
		ElseIf KeyCode = 38 Then 'kkk1
			If List1.SelectedIndex >= 1 Then List1.SelectedIndex = List1.SelectedIndex - 1 : Exit Sub
		End If
	End Sub 'up_arrow  without List1.ListIndex = List1.ListIndex -1 will not do function right.

	Private Sub Form6_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		If KeyCode = System.Windows.Forms.Keys.Escape Then
			Call Me.Hide()
			Form1.WNo = Form1.WNo_FORM6
			Call Form1.Activate()
			Text1.ReadOnly = True
		End If
	End Sub

	Private Sub List1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles List1.SelectedIndexChanged
		' SetList2 starts reading TX at ListCount1, so the index must be 0 before each refill.
		ListCount1 = 0
		Call CmpT1()
		' ARRAYnum must be read after CmpT1 has chosen TX, because SetList2 stops at this bound.
		ARRAYnum = UBound(TX)
		Call SetList2()
		Call List2_Scroll()
		Text1.Focus() 'kkk
	End Sub

	Private Sub List2_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles List2.SelectedIndexChanged
		' A click appends the entry's own text, with no typed number needed.
		Form1.Text1.Text = Form1.Text1.Text & List2.Text
		Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
		Call Me.Hide()
		Call Form1.Activate()
		Form1.WNo = Form1.WNo_FORM6
	End Sub

	Public Sub SetList2()
		List2.Items.Clear()

		' The loop adds TX(0) through TX(ARRAYnum), so a bound of 4 gives five items. Being a
		' Do…Loop Until, it adds at least one item.
		Do
			List2.Items.Add(TX(ListCount1))
			ListCount1 = ListCount1 + 1
		Loop Until ListCount1 = ARRAYnum + 1
		ListCount1 = 0
	End Sub

	Public Sub SetList1()
		' CmpT1 compares against these exact strings, leading space included, so labels edited
		' here must be edited there too. The 34 labels skip 31, 34, 35 and 37–47, matching the T
		' fields.
		List1.Items.Add(" 1劃")
		List1.Items.Add(" 2劃")
		List1.Items.Add(" 3劃")
		List1.Items.Add(" 4劃")
		List1.Items.Add(" 5劃")
		List1.Items.Add(" 6劃")
		List1.Items.Add(" 7劃")
		List1.Items.Add(" 8劃")
		List1.Items.Add(" 9劃")
		List1.Items.Add("10劃")
		List1.Items.Add("11劃")
		List1.Items.Add("12劃")
		List1.Items.Add("13劃")
		List1.Items.Add("14劃")
		List1.Items.Add("15劃")
		List1.Items.Add("16劃")
		List1.Items.Add("17劃")
		List1.Items.Add("18劃")
		List1.Items.Add("19劃")
		List1.Items.Add("20劃")
		List1.Items.Add("21劃")
		List1.Items.Add("22劃")
		List1.Items.Add("23劃")
		List1.Items.Add("24劃")
		List1.Items.Add("25劃")
		List1.Items.Add("26劃")
		List1.Items.Add("27劃")
		List1.Items.Add("28劃")
		List1.Items.Add("29劃")
		List1.Items.Add("30劃")
		List1.Items.Add("32劃")
		List1.Items.Add("33劃")
		List1.Items.Add("36劃")
		List1.Items.Add("48劃")


	End Sub

	Public Sub CmpT1()
		' The checks do not stop at the first match, but the labels differ, so at most one
		' assigns. If none matches, TX keeps its previous array.
		If List1.Text = " 1劃" Then TX = T1
		If List1.Text = " 2劃" Then TX = T2
		If List1.Text = " 3劃" Then TX = T3
		If List1.Text = " 4劃" Then TX = T4
		If List1.Text = " 5劃" Then TX = T5
		If List1.Text = " 6劃" Then TX = T6
		If List1.Text = " 7劃" Then TX = T7
		If List1.Text = " 8劃" Then TX = T8
		If List1.Text = " 9劃" Then TX = T9
		If List1.Text = "10劃" Then TX = T10
		If List1.Text = "11劃" Then TX = T11
		If List1.Text = "12劃" Then TX = T12
		If List1.Text = "13劃" Then TX = T13
		If List1.Text = "14劃" Then TX = T14
		If List1.Text = "15劃" Then TX = T15
		If List1.Text = "16劃" Then TX = T16
		If List1.Text = "17劃" Then TX = T17
		If List1.Text = "18劃" Then TX = T18
		If List1.Text = "19劃" Then TX = T19
		If List1.Text = "20劃" Then TX = T20
		If List1.Text = "21劃" Then TX = T21
		If List1.Text = "22劃" Then TX = T22
		If List1.Text = "23劃" Then TX = T23
		If List1.Text = "24劃" Then TX = T24
		If List1.Text = "25劃" Then TX = T25
		If List1.Text = "26劃" Then TX = T26
		If List1.Text = "27劃" Then TX = T27
		If List1.Text = "28劃" Then TX = T28
		If List1.Text = "29劃" Then TX = T29
		If List1.Text = "30劃" Then TX = T30
		If List1.Text = "32劃" Then TX = T32
		If List1.Text = "33劃" Then TX = T33
		If List1.Text = "36劃" Then TX = T36
		If List1.Text = "48劃" Then TX = T48
	End Sub
End Class

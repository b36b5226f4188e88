Option Strict Off
Option Explicit On
''' <summary>
''' The record list. List2 receives the texts that Form1 sends or copies while Form3_Unload_cmp is
''' 0; List1 holds the lines of InputFileText.txt in the program folder, which Form1's Text2 picks
''' by number (1 for the first line).
''' </summary>
Partial Friend Class Form3
	Inherits System.Windows.Forms.Form

	Private Sub Form3_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim FileName1 As String
		Dim FileNumber1 As Integer

		' Without the file, List1 stays empty.
		FileName1 = System.Windows.Forms.Application.StartupPath & "\InputFileText.txt"
		If Dir(FileName1) <> "" Then
			FileNumber1 = FreeFile()
			FileOpen(FileNumber1, FileName1, OpenMode.Input)
			Do While Not EOF(FileNumber1)
				InputFileText = LineInput(FileNumber1)
				List1.Items.Add(InputFileText)
			Loop
			FileClose(FileNumber1)
		End If
	End Sub

	''' <summary>
	''' Once the form is unloaded Form1 stops logging to List2 until it opens the form again.
	''' </summary>
	Private Sub Form3_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		Form3_Unload_cmp = 1
		Form1.WNo = Form1.WNo_FORM3
	End Sub
End Class

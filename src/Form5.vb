Option Strict Off
Option Explicit On
''' <summary>
''' The window that Form1 opens with the Delete key; the code gives it no content.
''' </summary>
Partial Friend Class Form5
	Inherits System.Windows.Forms.Form

	Private Sub Form5_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		Form1.WNo = Form1.WNo_FORM5
	End Sub
End Class

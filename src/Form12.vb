Option Strict Off
Option Explicit On
''' <summary>
''' The window that Form1 opens with F10 and CmdLabel10; the code gives it no content.
''' </summary>
Partial Friend Class Form12
	Inherits System.Windows.Forms.Form

	Private Sub Form12_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		Form1.WNo = Form1.WNo_FORM12
	End Sub
End Class

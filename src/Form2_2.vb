Option Strict Off
Option Explicit On
''' <summary>
''' The help window of Form2's key layout, opened by Form2's 說明 button and F1 and closed with
''' Form2; the code gives it no content and no WNo_FORM field.
''' </summary>
Partial Friend Class Form2_2
	Inherits System.Windows.Forms.Form
End Class

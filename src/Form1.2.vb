' Declares the fields that hold the form's text boxes, labels, list boxes, picture boxes, tooltip
' and timer, so the class's methods can reach each one by name. Every field is Public and
' WithEvents, so any code holding a Form1 reference can read or replace a control, and methods
' marked Handles on these fields receive their events. Each field starts as Nothing, so using one
' before it is assigned throws a NullReferenceException.
Imports Microsoft.Win32
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports System
Imports Microsoft.VisualBasic.Compatibility.VB6

Partial Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because the fields are WithEvents, assigning a new object to one of them detaches any
    ''' Handles-bound handlers from the old object and attaches them to the new one, so replace a
    ''' control by assigning its field.
    ''' </summary>
    Public WithEvents Text1 As System.Windows.Forms.TextBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label10_0 to Label10_3 are four separate fields, not an array, so code that loops over them
    ''' must name each one or build its own collection.
    ''' </summary>
    Public WithEvents Label10_3 As System.Windows.Forms.Label
    Public WithEvents Label10_2 As System.Windows.Forms.Label
    Public WithEvents Label10_1 As System.Windows.Forms.Label
    Public WithEvents Label10_0 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents List1 As System.Windows.Forms.ListBox
    Public WithEvents ListBox3 As System.Windows.Forms.ListBox
    Public WithEvents ListBox1 As System.Windows.Forms.ListBox
    Public WithEvents ListBox6 As System.Windows.Forms.ListBox
    Public WithEvents ListBox5 As System.Windows.Forms.ListBox
    Public WithEvents TextBox5 As System.Windows.Forms.TextBox
    Public WithEvents TextBox4 As System.Windows.Forms.TextBox
    Public WithEvents TextBox3 As System.Windows.Forms.TextBox
    Public WithEvents TextBox2 As System.Windows.Forms.TextBox
    Public WithEvents TextBox1 As System.Windows.Forms.TextBox
    Public WithEvents ListBox4 As System.Windows.Forms.ListBox
    Public WithEvents ListBox2 As System.Windows.Forms.ListBox
    Public WithEvents Text7 As System.Windows.Forms.TextBox
    Public WithEvents Text6 As System.Windows.Forms.TextBox
    Public WithEvents List5 As System.Windows.Forms.ListBox
    Public WithEvents List2 As System.Windows.Forms.ListBox
    Public WithEvents Text5 As System.Windows.Forms.TextBox
    Public WithEvents Text4 As System.Windows.Forms.TextBox
    Public WithEvents Text3 As System.Windows.Forms.TextBox
    Public WithEvents Picture5 As System.Windows.Forms.PictureBox
    Public WithEvents Text2 As System.Windows.Forms.TextBox
    Public WithEvents Picture6 As System.Windows.Forms.PictureBox
    Public WithEvents Picture4 As System.Windows.Forms.PictureBox
    Public WithEvents Picture3 As System.Windows.Forms.PictureBox
    Public WithEvents Picture2 As System.Windows.Forms.PictureBox
    Public WithEvents Picture1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' ToolTip1 and Timer1 are components rather than controls. The Windows Forms timer raises Tick
    ''' on the UI thread, so its handlers can update these controls directly.
    ''' </summary>
    Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents TextBox6 As System.Windows.Forms.TextBox
End Class

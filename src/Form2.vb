' A window that opens flush against the right edge of Form1 and reuses the image in Form1's
' Picture5 as its background. It hands off to Form2_2 through Command1 or F1, and closes both
' windows through Command2 or F2. Whenever it closes, it writes Form1.WNo_FORM2 into Form1.WNo, so
' Form1's state records that this window is gone.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Friend Class Form2
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' InitializeComponent must run before Load so that every label referenced in Form2_Load
	''' exists.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub

    Private Sub Form2_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.BackgroundImage = Form1.Picture5.Image
        ' Left plus Width of Form1 is its right edge in pixels, so the two windows touch without
        ' overlapping.
        Me.Left = Form1.Left + Form1.Width
        ' ScreenY is treated as twips because it goes through TwipsToPixelsY. For example, ScreenY
        ' = 10000 gives 5716 twips, which is about 381 pixels at 96 DPI (15 twips per pixel). If
        ' the difference is zero or negative, Top keeps its designer value, so the window never
        ' moves above the screen.
        If ScreenY - 4284 > 0 Then
            Me.Top = VB6.TwipsToPixelsY(ScreenY - 4284)
        End If

        ' Forces each listed label to black text, whatever colour the designer gave it.
        _Label1_0.ForeColor = System.Drawing.Color.Black
        _Label1_1.ForeColor = System.Drawing.Color.Black
        _Label1_10.ForeColor = System.Drawing.Color.Black
        _Label1_11.ForeColor = System.Drawing.Color.Black
        _Label1_12.ForeColor = System.Drawing.Color.Black
        _Label1_13.ForeColor = System.Drawing.Color.Black
        _Label1_14.ForeColor = System.Drawing.Color.Black
        _Label1_15.ForeColor = System.Drawing.Color.Black
        _Label1_16.ForeColor = System.Drawing.Color.Black
        _Label1_17.ForeColor = System.Drawing.Color.Black
        _Label1_18.ForeColor = System.Drawing.Color.Black
        _Label1_19.ForeColor = System.Drawing.Color.Black
        _Label1_2.ForeColor = System.Drawing.Color.Black
        _Label1_20.ForeColor = System.Drawing.Color.Black
        _Label1_21.ForeColor = System.Drawing.Color.Black
        _Label1_22.ForeColor = System.Drawing.Color.Black
        _Label1_23.ForeColor = System.Drawing.Color.Black
        _Label1_24.ForeColor = System.Drawing.Color.Black
        _Label1_25.ForeColor = System.Drawing.Color.Black
        _Label1_26.ForeColor = System.Drawing.Color.Black
        _Label1_27.ForeColor = System.Drawing.Color.Black
        _Label1_28.ForeColor = System.Drawing.Color.Black
        _Label1_29.ForeColor = System.Drawing.Color.Black
        _Label1_3.ForeColor = System.Drawing.Color.Black
        _Label1_31.ForeColor = System.Drawing.Color.Black
        _Label1_32.ForeColor = System.Drawing.Color.Black
        _Label1_33.ForeColor = System.Drawing.Color.Black
        _Label1_34.ForeColor = System.Drawing.Color.Black
        _Label1_35.ForeColor = System.Drawing.Color.Black
        _Label1_36.ForeColor = System.Drawing.Color.Black
        _Label1_37.ForeColor = System.Drawing.Color.Black
        _Label1_38.ForeColor = System.Drawing.Color.Black
        _Label1_4.ForeColor = System.Drawing.Color.Black
        _Label1_5.ForeColor = System.Drawing.Color.Black
        _Label1_6.ForeColor = System.Drawing.Color.Black
        _Label1_7.ForeColor = System.Drawing.Color.Black
        _Label1_8.ForeColor = System.Drawing.Color.Black
        _Label1_9.ForeColor = System.Drawing.Color.Black
        _Label3_0.ForeColor = System.Drawing.Color.Black
        _Label3_1.ForeColor = System.Drawing.Color.Black
        _Label3_2.ForeColor = System.Drawing.Color.Black
        _Label5_0.ForeColor = System.Drawing.Color.Black
        _Label5_1.ForeColor = System.Drawing.Color.Black
        _Label5_2.ForeColor = System.Drawing.Color.Black
        _Label6_0.ForeColor = System.Drawing.Color.Black
        _Label6_1.ForeColor = System.Drawing.Color.Black
        _Label6_2.ForeColor = System.Drawing.Color.Black
        _Label7_0.ForeColor = System.Drawing.Color.Black
        _Label7_1.ForeColor = System.Drawing.Color.Black
        _Label7_2.ForeColor = System.Drawing.Color.Black
    End Sub
	
    Private Sub Form2_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' This handler runs on every close, including the Close calls in Command2 and F2, so WNo
        ' is set however the window is dismissed.
        Form1.WNo = Form1.WNo_FORM2
    End Sub

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Form2_2.Show()
    End Sub

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        Form1.WNo = Form1.WNo_FORM2
        ' Me.Close raises FormClosed, which sets WNo again, before Form2_2 is closed.
        Me.Close()
        Form2_2.Close()
    End Sub

    Private Sub Form2_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' Keys keeps the modifier flags above bit 16, so integer division by &H10000 moves them
        ' down. Shift gives 1, Control gives 2 and Alt gives 4, which matches the VB6 Shift
        ' values.
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            Form2_2.Show()
        ElseIf KeyCode = System.Windows.Forms.Keys.F2 Then
            Form1.WNo = Form1.WNo_FORM2
            Me.Close()
            Form2_2.Close()
        End If
    End Sub
End Class

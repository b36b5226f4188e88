' Works as a small always-on-top lookup window: the user types one character into Text1 and
' presses Enter or the button, and the matching entry from fourteen paired tables appears in
' Label1. Load fills the tables through SetW1 and SetJu1, and places the window from ScreenX and
' ScreenY, which come from outside this class. Escape hides the window rather than closing it,
' gives focus back to Form1 and writes WNo_FORM4 into Form1.WNo, the same value written when the
' form really closes.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class Form4
	Inherits System.Windows.Forms.Form
#Region "Windows Form 設計工具產生的程式碼 "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'此為 Windows Form 設計工具所需要的呼叫。
		InitializeComponent()
	End Sub
	'Form 覆寫 Dispose 以清除元件清單。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' The Finally block lets the base form release its resources even if disposing the
		' component container throws.
		Try
			If Disposing Then
				If Not components Is Nothing Then
					components.Dispose()
				End If
			End If
		Finally
			MyBase.Dispose(Disposing)
		End Try
	End Sub
	'為 Windows Form 設計工具的必要項
	Private components As System.ComponentModel.IContainer
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	'注意:  以下為 Windows Form 設計工具所需的程序
	'可以使用 Windows Form 設計工具進行修改。
	'請不要使用程式碼編輯器進行修改。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.Command1 = New System.Windows.Forms.Button
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("新細明體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(62, 89)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(49, 25)
        Me.Command1.TabIndex = 5
        Me.Command1.Text = "查詢"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.Font = New System.Drawing.Font("新細明體", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(6, 25)
        Me.Text1.MaxLength = 1
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(49, 46)
        Me.Text1.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("新細明體", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(62, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(145, 73)
        Me.Label1.TabIndex = 4
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(219, 119)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(204, 155)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form4"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "查詢注音"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
	
	''' <summary>
	''' These are parallel pairs: Ju-n at index i is shown when W-n at index i equals the typed
	''' text. Since Option Strict is off, they are indexed late-bound, so they must hold indexable
	''' values before Command1_Click runs.
	''' </summary>
	Dim W1, W2, W3, W4, W5, W6, W7, W8, W9, W10, W11, W12, W13, W14 As New Object
	Dim Ju1, Ju2, Ju3, Ju4, Ju5, Ju6, Ju7, Ju8, Ju9, Ju10, Ju11, Ju12, Ju13, Ju14 As New Object
	''' <summary>
	''' Shared scan index for Command1_Click, reset to 0 before each table. Stepping by 1 keeps the
	''' Double exact, so the equality stop tests are reached.
	''' </summary>
	Dim Counter1 As Double
	
	Private Sub Form4_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		
		' Turns typing back on after Escape in the text box set ReadOnly; 0 converts to False.
		Text1.ReadOnly = 0
	End Sub
	
	Private Sub Form4_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		BackgroundImage = My.Forms.Form1.Picture5.Image
		' ScreenX and ScreenY are in twips. For example, with ScreenY 3000 the top edge goes to
		' 732 twips; with ScreenY 2000 the test fails and the window keeps its designer location.
		Left = VB6.TwipsToPixelsX(ScreenX + 132)
		If ScreenY - 2268 > 0 Then Top = VB6.TwipsToPixelsY(ScreenY - 2268)
		
		' The lookup tables are filled here, so a search only works after the form has loaded.
		Call SetW1()
		Call SetJu1()
		
		Text1.ForeColor = System.Drawing.Color.Black
		
		Label1.ForeColor = System.Drawing.Color.Black
		
	End Sub
	
	Private Sub Form4_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		
		My.Forms.Form1.WNo = My.Forms.Form1.WNo_FORM4
		
	End Sub
	
	''' <summary>
	''' KeyPreview is on, so this handler sees Escape before Text1 does. When Text1 has focus,
	''' Text1_KeyDown runs as well, because the key is not marked handled.
	''' </summary>
	Private Sub Form4_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		
		Select Case KeyCode
			Case 27 'Escape Key
				Me.Hide()
				My.Forms.Form1.Activate()
				My.Forms.Form1.WNo = My.Forms.Form1.WNo_FORM4 '設定現在是在某一視窗
		End Select
	End Sub
	
	Private Sub Text1_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text1.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Select Case KeyCode
			Case 27 'Escape Key
				Me.Hide()
				My.Forms.Form1.Activate()
				My.Forms.Form1.WNo = My.Forms.Form1.WNo_FORM4 '設定現在是在某一視窗
				' Blocks typing while the window is hidden; the Activated handler turns it back
				' on.
				Text1.ReadOnly = 1
			Case 13 'Enter Key
				' Enter runs the same search as clicking the button.
				Command1_Click(Command1, New System.EventArgs())
		End Select
	End Sub
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		
		' The tables are scanned from W1 to W14 and the first equal entry wins, so a character
		' found in two tables shows the earlier table's entry. The first thirteen tables are
		' checked at indices 0 to 999, and W14 only at 0 to 52.
		Label1.Text = ""
		Counter1 = 0
		Do 
			' On a hit, the entry is shown, the input is cleared and refocused for the next
			' character, and the method returns without scanning later tables.
			If Text1.Text = W1(Counter1) Then
				Label1.Text = Ju1(Counter1)
                Text1.Text = ""
				Text1.Focus()
				Exit Sub
			End If
			Counter1 = Counter1 + 1
		Loop Until Counter1 = 1000
		
		Counter1 = 0
		Do 
			If Text1.Text = W2(Counter1) Then
				Label1.Text = Ju2(Counter1)
                Text1.Text = ""
				Text1.Focus()
				Exit Sub
			End If
			Counter1 = Counter1 + 1
		Loop Until Counter1 = 1000
		
		Counter1 = 0
		Do 
			If Text1.Text = W3(Counter1) Then
				Label1.Text = Ju3(Counter1)
                Text1.Text = ""
				Text1.Focus()
				Exit Sub
			End If
			Counter1 = Counter1 + 1
		Loop Until Counter1 = 1000
		
		Counter1 = 0
		Do 
			If Text1.Text = W4(Counter1) Then
				Label1.Text = Ju4(Counter1)
                Text1.Text = ""
				Text1.Focus()
				Exit Sub
			End If
			Counter1 = Counter1 + 1
		Loop Until Counter1 = 1000
		
		Counter1 = 0
		Do 
			If Text1.Text = W5(Counter1) Then
				Label1.Text = Ju5(Counter1)
                Text1.Text = ""
				Text1.Focus()
				Exit Sub
			End If
			Counter1 = Counter1 + 1
		Loop Until Counter1 = 1000
		
		Counter1 = 0
		Do 
			If Text1.Text = W6(Counter1) Then
				Label1.Text = Ju6(Counter1)
                Text1.Text = ""
				Text1.Focus()
				Exit Sub
			End If
			Counter1 = Counter1 + 1
		Loop Until Counter1 = 1000
		
		Counter1 = 0
		Do 
			If Text1.Text = W7(Counter1) Then
				Label1.Text = Ju7(Counter1)
                Text1.Text = ""
				Text1.Focus()
				Exit Sub
			End If
			Counter1 = Counter1 + 1
		Loop Until Counter1 = 1000
		
		Counter1 = 0
		Do 
			If Text1.Text = W8(Counter1) Then
				Label1.Text = Ju8(Counter1)
                Text1.Text = ""
				Text1.Focus()
				Exit Sub
			End If
			Counter1 = Counter1 + 1
		Loop Until Counter1 = 1000
		
		Counter1 = 0
		Do 
			If Text1.Text = W9(Counter1) Then
				Label1.Text = Ju9(Counter1)
                Text1.Text = ""
				Text1.Focus()
				Exit Sub
			End If
			Counter1 = Counter1 + 1
		Loop Until Counter1 = 1000
		
		Counter1 = 0
		Do 
			If Text1.Text = W10(Counter1) Then
				Label1.Text = Ju10(Counter1)
                Text1.Text = ""
				Text1.Focus()
				Exit Sub
			End If
			Counter1 = Counter1 + 1
		Loop Until Counter1 = 1000
		
		Counter1 = 0
		Do 
			If Text1.Text = W11(Counter1) Then
				Label1.Text = Ju11(Counter1)
                Text1.Text = ""
				Text1.Focus()
				Exit Sub
			End If
			Counter1 = Counter1 + 1
		Loop Until Counter1 = 1000
		
		Counter1 = 0
		Do 
			If Text1.Text = W12(Counter1) Then
				Label1.Text = Ju12(Counter1)
                Text1.Text = ""
				Text1.Focus()
				Exit Sub
			End If
			Counter1 = Counter1 + 1
		Loop Until Counter1 = 1000
		
		Counter1 = 0
		Do 
			If Text1.Text = W13(Counter1) Then
				Label1.Text = Ju13(Counter1)
                Text1.Text = ""
				Text1.Focus()
				Exit Sub
			End If
			Counter1 = Counter1 + 1
		Loop Until Counter1 = 1000
		
		Counter1 = 0
		Do 
			If Text1.Text = W14(Counter1) Then
				Label1.Text = Ju14(Counter1)
                Text1.Text = ""
				Text1.Focus()
				Exit Sub
			End If
			Counter1 = Counter1 + 1
		Loop Until Counter1 = 53
        ' When nothing matched, Label1 stays empty from the first step and the input is cleared
        ' for another try.
        Text1.Text = ""
		Text1.Focus()
    End Sub
End Class

Partial Friend Class Form6
    Inherits System.Windows.Forms.Form

    Private Sub Form6_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Places the window 50 pixels right of Form1 with both bottom edges level, as Form7 does.
        Me.Left = Form1.Left + 50
        Me.Top = Form1.Top - (Me.Height - Form1.Height)
        Me.BackgroundImage = Form1.Picture5.Image
        ' SetT1 runs the stroke-table chain through SetT7, so every T table is filled before a
        ' stroke count can be chosen from List1.
        SetT1()
        SetList1()
    End Sub

    Private Sub Form6_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Form1.WNo = Form1.WNo_FORM6
    End Sub

    ''' <summary>
    ''' Renumbers the 11 side labels to match the rows now on screen: label n shows TopIndex + n.
    ''' Enter expects these numbers.
    ''' </summary>
    Private Sub List2_Scroll()
        Label1.Text = CStr(List2.TopIndex + 1)
        Label2.Text = CStr(List2.TopIndex + 2)
        Label3.Text = CStr(List2.TopIndex + 3)
        Label4.Text = CStr(List2.TopIndex + 4)
        Label5.Text = CStr(List2.TopIndex + 5)
        Label6.Text = CStr(List2.TopIndex + 6)
        Label7.Text = CStr(List2.TopIndex + 7)
        Label8.Text = CStr(List2.TopIndex + 8)
        Label9.Text = CStr(List2.TopIndex + 9)
        Label10.Text = CStr(List2.TopIndex + 10)
        Label11.Text = CStr(List2.TopIndex + 11)
    End Sub
End Class

' Handles label-style button clicks on the main form: it hands form and colour switching to shared
' routines, opens Form12 with the current number, hides the window behind a tray icon, and moves
' typed text to the clipboard.
Partial Class Form1
    Inherits System.Windows.Forms.Form


    Private Sub CmdLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdLabel2.Click
        ChangeForm1()
    End Sub

    Public WithEvents List4 As System.Windows.Forms.ListBox
    Public WithEvents List3 As System.Windows.Forms.ListBox

    Private Sub CmdLabel10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdLabel10.Click
        ' The current WNo is stored in WNo_FORM12 before Form12 is shown.
        WNo_FORM12 = WNo
        Form12.Show()
    End Sub

    Private Sub CmdLabel7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdLabel7.Click
        ' The tray icons are swapped before the form hides, so one icon stays visible while the
        ' window is gone.
        NotifyIcon2.Visible = False
        NotifyIcon1.Visible = True

        Me.Visible = False
    End Sub

    Private Sub CmdLabel8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdLabel8.Click

        ' Empty text is skipped, so the clipboard and the flag stay untouched.
        If Text1.Text <> "" Then
            Output_All_Word_cmp = 1
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(Text1.Text)

            ' After copying, the box is cleared and refocused, ready for the next entry.
            Text1.Text = ""
            Text1.Focus()
        End If

    End Sub

    Private Sub CmdLabel9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdLabel9.Click
        ChangeColor()
    End Sub

End Class

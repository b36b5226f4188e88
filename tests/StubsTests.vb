Imports System.Drawing

''' <summary>
''' The jobs that rest on the stand-ins (VB6 compatibility library, user32/kernel32) and on the side
''' windows Form3, Form5, Form12, Form13 and Form2_2, run through Form1's own keys and labels.
''' </summary>
Public Class StubsTests

    Private Shared ReadOnly Property Forms As evtenor.My.MyProject.MyForms
        Get
            Return evtenor.My.MyProject.Forms
        End Get
    End Property

    <Fact>
    Public Sub LayoutSwitchPlacesForm1InTwipsAndResizesItsFonts()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Dim screenY = evtenor.Module2.ScreenY
                   Dim dpiY As Single
                   Using g = Graphics.FromHwnd(IntPtr.Zero)
                       dpiY = g.DpiY
                   End Using
                   Try
                       For i = 1 To 2
                           ' Each layout puts Top 700 or 250 twips above ScreenY: one inch is DpiY pixels.
                           Dim large = evtenor.Module2.Form1Change = 0
                           evtenor.Module2.ScreenY = 1440 + If(large, 700, 250)
                           Dim style = f.Text1.Font.Style
                           Ui.Raise(f.CmdLabel2, "OnClick", EventArgs.Empty)
                           Assert.Equal(CInt(dpiY), f.Top)
                           Assert.Equal(If(large, 18.0F, 14.0F), f.Text1.Font.Size)
                           Assert.Equal(style, f.Text1.Font.Style)
                       Next
                   Finally
                       evtenor.Module2.ScreenY = screenY
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub EachKeyOrLabelOpensItsWindowAndTheExitLabelClosesThem()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Ui.Press(f, Keys.End)
                   Ui.Press(f, Keys.Delete)
                   Ui.Press(f, Keys.F7)
                   Ui.Raise(f.CmdLabel10, "OnClick", EventArgs.Empty)
                   Assert.True(Forms.Form12.Visible)
                   Forms.Form12.Close()
                   Ui.Press(f, Keys.F10)
                   Ui.Press(f, Keys.F11)
                   Ui.Raise(Forms.Form2.Command1, "OnClick", EventArgs.Empty)
                   Dim opened As Form() = {Forms.Form3, Forms.Form5, Forms.Form13, Forms.Form12, Forms.Form2, Forms.Form2_2}
                   Assert.All(opened, Sub(w) Assert.True(w.Visible, w.Name))
                   Try
                       Ui.Raise(f.CmdLabel1, "OnClick", EventArgs.Empty)
                       ' CmdLabel1 leaves Form13 open.
                       Assert.All(opened.Where(Function(w) w IsNot opened(2)), Sub(w) Assert.True(w.IsDisposed, w.Name))
                       Assert.Equal(1S, evtenor.Module2.Form3_Unload_cmp)
                   Finally
                       opened(2).Close()
                       evtenor.Module2.Form3_Unload_cmp = 0
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub SideWindowsGiveBackTheTargetWindowWhenClosed()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Dim windows = {(Keys.Delete, "Form5"), (Keys.F10, "Form12"), (Keys.F7, "Form13"), (Keys.End, "Form3")}
                   Try
                       For Each w In windows
                           f.WNo = 4242
                           Ui.Press(f, w.Item1)
                           Dim side = Application.OpenForms(w.Item2)
                           f.WNo = 1
                           side.Close()
                           Assert.Equal(4242, f.WNo)
                       Next
                   Finally
                       evtenor.Module2.Form3_Unload_cmp = 0
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub SentAndHomeCopiedTextsJoinTheRecordListOnlyWhileItIsOpen()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Ui.Press(f, Keys.End)
                   Dim record = Forms.Form3
                   f.Text1.Text = "測試"
                   Ui.Press(f, Keys.PageUp)
                   Assert.Equal("", f.Text1.Text)
                   f.Text1.Text = "甲"
                   Ui.Press(f, Keys.Home)
                   Assert.Equal("甲", f.Text1.Text)
                   Assert.Equal({"測試", "甲"}, record.List2.Items.Cast(Of String).Skip(record.List2.Items.Count - 2))
                   record.Close()
                   Try
                       Ui.Press(f, Keys.Home)
                       f.Text1.Text = ""
                       Assert.Equal(0, Forms.Form3.List2.Items.Count)
                   Finally
                       ' As at start, so that sends log to a fresh Form3 again.
                       evtenor.Module2.Form3_Unload_cmp = 0
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub NumberTypedInText2AppendsThatEntryOfTheInputList()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Dim list1 = Forms.Form3.List1
                   list1.Items.AddRange({"甲乙", "丙丁"})
                   Try
                       f.Text1.Text = "戊"
                       f.Text2.Text = "2"
                       Ui.Raise(f.Text2, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                       Assert.Equal("戊丙丁", f.Text1.Text)
                       ' A number past the end appends nothing, as VB6's List(n) gives "".
                       f.Text2.Text = "3"
                       Ui.Raise(f.Text2, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                       Assert.Equal("戊丙丁", f.Text1.Text)
                   Finally
                       f.Text1.Text = ""
                       list1.Items.Clear()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub ESendsToTheTargetWindowThatTimer1Tracks()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Ui.Press(f, Keys.Delete)
                   Dim target = Forms.Form5.Handle.ToInt32
                   Try
                       f.WNo = target
                       ' Latin: Mono's SendKeys finds no key code for a Chinese character and throws.
                       f.Text1.Text = "a"
                       Ui.Press(f, Keys.E)
                       Assert.Equal("", f.Text1.Text)
                       Assert.Equal(target, evtenor.Module1.GetForegroundWindow())
                       ' Timer1 takes the focused window as the new target.
                       f.WNo = 0
                       Dim clock = Stopwatch.StartNew()
                       Do While f.WNo = 0 AndAlso clock.ElapsedMilliseconds < 3000
                           Application.DoEvents()
                           Threading.Thread.Sleep(20)
                       Loop
                       Assert.Equal(target, f.WNo)
                   Finally
                       Forms.Form5.Close()
                   End Try
                   ' +, ^ and ~ in Text1 are no Shift, Ctrl or Enter: the letters arrive as typed.
                   Assert.Equal("abcd", Ui.LettersSent(f, "a+b^c~d", Keys.E))
               End Sub)
    End Sub
End Class

Imports System.Drawing

''' <summary>
''' Form1 as the program starts it: the controls its designer part creates, the resources it and
''' the other forms load, and the key and wheel events joined to its handlers.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub LoadRunsToItsEndWithTheControlsInPlace()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   ' Setting List1's colour is Load's last step before its closing flag.
                   Assert.Equal(Color.Black, f.List1.ForeColor)
                   Assert.Same(f, f.Label10_0.Parent)
                   Assert.True(f.Timer1.Enabled)
                   Assert.NotNull(f.NotifyIcon1.Icon)
               End Sub)
    End Sub

    <Fact>
    Public Sub KeypadKeysComposeASyllableAndEnterShowsItsCandidates()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Ui.Press(f, Keys.Escape)
                   Ui.Press(f, Keys.NumPad7)
                   Ui.Press(f, Keys.NumPad7)
                   Assert.Equal("ㄅ", f.Label10_0.Text)
                   Assert.Equal("ㄚ", f.Label10_1.Text)
                   Ui.Press(f, Keys.Enter)
                   Assert.StartsWith("八捌巴", f.Label2.Text)
                   Ui.Press(f, Keys.Escape)
                   ' ㄅㄧㄜ puts a vowel in the third slot. With no candidates listed, Ctrl+Alt+keypad 1
                   ' in the fourth-key state starts again, and the next syllable takes its second key.
                   f.List1.Items.Clear()
                   For Each k In {Keys.NumPad7, Keys.NumPad1, Keys.NumPad9, Keys.NumPad1 Or Keys.Control Or Keys.Alt, Keys.NumPad7, Keys.NumPad7}
                       Ui.Press(f, k)
                   Next
                   Assert.Equal("ㄚ", f.Label10_1.Text)
                   Ui.Press(f, Keys.Escape)
               End Sub)
    End Sub

    <Fact>
    Public Sub WheelScrollsTheCandidateListByEightRows()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   f.List1.Items.Clear()
                   For i = 1 To 30
                       f.List1.Items.Add(i.ToString())
                   Next
                   f.List1.TopIndex = 0
                   Ui.Raise(f, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 0, 0, -120))
                   Assert.Equal(8, f.List1.TopIndex)
                   f.List1.Items.Clear()
               End Sub)
    End Sub

    <Fact>
    Public Sub BoundBoxesCarryEachTablesWordAndCodeIntoTheHiddenLists()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   f.選擇詞句記錄檔DataSet.二字詞.Rows.Add(f.選擇詞句記錄檔DataSet.二字詞.Count + 1, "甲乙", "ㄐㄧ")
                   f.選擇詞句記錄檔DataSet._三_四字詞.Rows.Add(f.選擇詞句記錄檔DataSet._三_四字詞.Count + 1, "甲乙丙", "ㄐㄧㄅ")
                   f.狂龍自訂詞庫DataSet.二字詞.Rows.Add(f.狂龍自訂詞庫DataSet.二字詞.Count + 1, "丁戊", "ㄉㄨ")
                   f.狂龍自訂詞庫DataSet.三四字詞.Rows.Add(f.狂龍自訂詞庫DataSet.三四字詞.Count + 1, "丁戊己", "ㄉㄨㄐ")
                   f.狂龍自訂詞庫DataSet.五至九字詞.Rows.Add(f.狂龍自訂詞庫DataSet.五至九字詞.Count + 1, "庚辛壬癸子", "ㄍㄒㄖㄍㄗ")
                   f.SetList2()
                   f.SetList5_4ch()
                   f.SetListBox1()
                   f.SetListBox3()
                   f.SetListBox5()
                   Try
                       ' The row just added is the last one each copy loop reads.
                       Assert.Equal({"甲乙", "ㄐㄧ"}, {Last(f.List3), Last(f.List2)})
                       Assert.Equal({"甲乙丙", "ㄐㄧㄅ"}, {Last(f.List4), Last(f.List5)})
                       Assert.Equal({"丁戊", "ㄉㄨ"}, {Last(f.ListBox1), Last(f.ListBox2)})
                       Assert.Equal({"丁戊己", "ㄉㄨㄐ"}, {Last(f.ListBox3), Last(f.ListBox4)})
                       Assert.Equal({"庚辛壬癸子", "ㄍㄒㄖㄍㄗ"}, {Last(f.ListBox5), Last(f.ListBox6)})
                   Finally
                       f.選擇詞句記錄檔DataSet.RejectChanges()
                       f.狂龍自訂詞庫DataSet.RejectChanges()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub PageDownOpensTheTwoCharacterWordsOfTheLastCharacter()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Ui.Press(f, Keys.Escape)
                   f.Text1.Text = "木"
                   Ui.Press(f, Keys.PageDown)
                   Dim w = evtenor.My.MyProject.Forms.Form8
                   ' No window manager runs under xvfb to activate the new window.
                   Ui.Raise(w, "OnActivated", EventArgs.Empty)
                   Dim words = w.List1.Items.Cast(Of Object)().Select(Function(x) x.ToString()).ToList()
                   ' Keypad 8 picks nothing from a list of fewer than eight words.
                   w.List1.Items.Clear()
                   w.List1.Items.AddRange({"木瓜", "木材"})
                   Ui.Press(w.Text1, Keys.NumPad8)
                   Assert.Equal("木", f.Text1.Text)
                   w.Hide()
                   f.Text1.Text = ""
                   Assert.Contains(words, Function(x) x.Contains("木瓜"))
               End Sub)
    End Sub

    Private Shared Function Last(list As ListBox) As String
        Return CStr(list.Items(list.Items.Count - 1))
    End Function

    <Fact>
    Public Sub AltXHidesToTheTrayAndEachTrayIconBringsTheWindowBack()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   ' The first activation ends the start; the tray icons answer only after it.
                   Ui.Raise(f, "OnActivated", EventArgs.Empty)
                   Ui.Press(f, Keys.X Or Keys.Alt)
                   Assert.False(f.Visible)
                   Assert.True(f.NotifyIcon1.Visible)
                   ClickIcon(f.NotifyIcon1)
                   Assert.True(f.Visible)
                   Assert.True(f.NotifyIcon2.Visible)
                   ' Tab parks the window left of the screen; NotifyIcon2 centres it again.
                   f.Left = -500
                   ClickIcon(f.NotifyIcon2)
                   Assert.True(f.Left > 0)
               End Sub)
    End Sub

    Private Shared Sub ClickIcon(icon As NotifyIcon)
        GetType(NotifyIcon).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(icon, New Object() {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub TheFirstZPickBeforeAnySyllableAddsItsMark()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Ui.Press(f, Keys.Escape)
                   f.Text1.Text = ""
                   ' No syllable has been composed yet at a fresh start.
                   Dim bak = f.KEYXA_bak
                   f.KEYXA_bak = Nothing
                   Try
                       Ui.Press(f, Keys.Z)
                       Ui.Press(f, Keys.NumPad3)
                       Assert.Equal("。", f.Text1.Text)
                   Finally
                       f.KEYXA_bak = bak
                       f.Text1.Text = ""
                       Ui.Press(f, Keys.Escape)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub TLooksUpItsOwnCodeWhenText1AlreadyHoldsText()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Ui.Press(f, Keys.Escape)
                   f.Text1.Text = "電視機"
                   ' ㄉ T ㄕ T ㄐ T; ㄐ is keypad 6's second symbol, taken with Space.
                   For Each k In {Keys.NumPad9, Keys.T, Keys.NumPad3, Keys.T, Keys.NumPad6, Keys.Space, Keys.T}
                       Ui.Press(f, k)
                   Next
                   Dim w = evtenor.My.MyProject.Forms.Form7
                   ' Under Mono the lookup's Activated comes after the keys; no window manager raises it here.
                   Ui.Raise(w, "OnActivated", EventArgs.Empty)
                   Dim words = w.List2.Items.Cast(Of Object)().Select(Function(x) x.ToString()).ToList()
                   w.Hide()
                   f.Text1.Text = ""
                   Ui.Press(f, Keys.Escape)
                   Assert.Contains("電視機", words)
               End Sub)
    End Sub

    <Fact>
    Public Sub ExitClosesTheSideWindowsBeforeForm1AndLetsGoOfTheTrayIcons()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Try
                       Ui.Press(f, Keys.End)
                       Ui.Press(f, Keys.F11)
                       Ui.Raise(f.CmdLabel1, "OnClick", EventArgs.Empty)
                       ' Form2 and Form3 hand their target back to this Form1 as they close, so no new
                       ' Form1 is made.
                       Assert.Same(f, evtenor.My.MyProject.Forms.m_Form1)
                       Assert.True(f.IsDisposed)
                       ' The tray icons are let go of here, not left to their finalizers.
                       Assert.Null(f.NotifyIcon2.Icon)
                   Finally
                       evtenor.Module2.Form3_Unload_cmp = 0
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub ESendsText1AndStaysWhenSendKeysThrows()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Dim wasVisible = f.Visible
                   Dim target = f.WNo
                   ' With Form1 itself as the target it gets the X focus, and Mono's SendKeys
                   ' then throws on Chinese text, as with any of its windows active.
                   f.Visible = True
                   f.WNo = f.Handle.ToInt32()
                   f.Text1.Text = "我你"
                   Try
                       Ui.Press(f, Keys.E)
                       Assert.Equal("", f.Text1.Text)
                   Finally
                       f.Text1.Text = ""
                       f.WNo = target
                       ' Hiding Form1 hands the X focus back to the pointer root, as before.
                       f.Hide()
                       f.Visible = wasVisible
                   End Try
               End Sub)
    End Sub

End Class

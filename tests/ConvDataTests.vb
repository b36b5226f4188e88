''' <summary>
''' The conversion and data jobs: P and O turn Text1 into simplified Chinese, M pages the Unicode
''' table, Form11 chooses the set the S key offers, and Form10 loads its dictionary chains.
''' </summary>
Public Class ConvDataTests

    <Fact>
    Public Sub PSendsTheSimplifiedFormOfText1AndLogsIt()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   f.Text1.Text = "萬國碼與繁體中文"
                   Ui.Press(f, Keys.P)
                   Assert.Equal("万国码与繁体中文", f.Unicode_str1)
                   Assert.Equal("万国码与繁体中文", Clipboard.GetText())
                   Assert.Equal("", f.Text1.Text)
                   Dim log = evtenor.My.MyProject.Forms.Form3.List2
                   Assert.Equal("万国码与繁体中文", log.Items(log.Items.Count - 1))
                   ' A + in the text is no Shift: the letters arrive as typed.
                   Assert.Equal("ab", Ui.LettersSent(f, "a+b", Keys.P))
               End Sub)
    End Sub

    <Fact>
    Public Sub OKeepsWhatHasNoSimplifiedFormAndLogsNothing()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Dim log = evtenor.My.MyProject.Forms.Form3.List2
                   Dim logged = log.Items.Count
                   ' Tone marks and Greek letters (U+0100 to U+0FFF) come back unchanged too.
                   f.Text1.Text = "說ˊα Ａ1"
                   Ui.Press(f, Keys.O)
                   Assert.Equal("说ˊα Ａ1", f.Unicode_str1)
                   Assert.Equal(logged, log.Items.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub MShowsThePageOfTheUnicodeTable()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Ui.Press(f, Keys.Escape)
                   f.Label2.Text = "x"
                   Ui.Press(f, Keys.M)
                   ' The table holds one empty string, for want of its entries.
                   Assert.Equal("", f.Label2.Text)
                   Ui.Press(f, Keys.Escape)
               End Sub)
    End Sub

    <Fact>
    Public Sub ARowChosenInForm11IsWhatSShows()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Ui.Press(f, Keys.Escape)
                   Ui.Press(f, Keys.F9)
                   Dim chooser = evtenor.My.MyProject.Forms.Form11
                   chooser.ListBox1.SelectedIndex = 3
                   Ui.Press(chooser, Keys.Enter)
                   Ui.Press(f, Keys.S)
                   Assert.Equal("ㄅㄆㄇㄈㄉㄊㄋㄌㄍ", f.Label2.Text)
                   Ui.Press(f, Keys.Escape)
                   ' Closed from its title bar and opened again, row 0 is still the list Form1
                   ' starts with, not the set chosen last.
                   chooser.Close()
                   Ui.Press(f, Keys.F9)
                   chooser = evtenor.My.MyProject.Forms.Form11
                   chooser.ListBox1.SelectedIndex = 0
                   Ui.Press(chooser, Keys.Enter)
                   Ui.Press(f, Keys.S)
                   Assert.Equal("我你他的是不要又也", f.Label2.Text)
                   Ui.Press(f, Keys.Escape)
               End Sub)
    End Sub

    <Fact>
    Public Sub F2OpensForm10WithItsChainsRunToTheirEnds()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Ui.Press(f, Keys.Escape)
                   f.Text1.Text = "電"
                   Ui.Press(f, Keys.F2)
                   Dim dictionary = evtenor.My.MyProject.Forms.Form10
                   ' The last links (EngData_90 and ChnData_90 have 938 entries) ran.
                   Assert.Equal(937, UBound(evtenor.Module15.EngData_90))
                   Assert.Equal(937, UBound(evtenor.Module16.ChnData_90))
                   ' FindChn read all 94 pairs, the empty ones included, and found the word.
                   Assert.NotEqual(0, dictionary.List1.Items.Count)
                   dictionary.Hide()
                   f.Text1.Text = ""
               End Sub)
    End Sub

    <Fact>
    Public Sub JapaneseChainsRunToTheirEnds()
        evtenor.Module17.SetJpnAData_1()
        evtenor.Module18.SetJpnBData_1()
        Assert.Equal(499, UBound(evtenor.Module17.JpnA_Data_109))
        Assert.Equal(499, UBound(evtenor.Module18.JpnB_Data_109))
    End Sub
End Class

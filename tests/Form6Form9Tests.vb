Imports System.Linq

''' <summary>
''' Form6 (characters by stroke count, F6) and Form9 (Japanese kanji and symbols, F8): each opens
''' from Form1's keys with its lists filled, and a pick goes into Form1.Text1.
''' </summary>
Public Class Form6Form9Tests

    Private Shared Function OpenForm6(f As evtenor.Form1) As evtenor.Form6
        Ui.Press(f, Keys.F6)
        Return evtenor.My.MyProject.Forms.Form6
    End Function

    Private Shared Function OpenForm9(f As evtenor.Form1, list As String) As evtenor.Form9
        Ui.Press(f, Keys.F8)
        Dim f9 = evtenor.My.MyProject.Forms.Form9
        f9.Combo1.SelectedIndex = -1
        f9.Combo1.SelectedIndex = f9.Combo1.Items.IndexOf(list)
        Return f9
    End Function

    Private Shared Function JoinedItems(list As ListBox) As String
        Return String.Concat(list.Items.Cast(Of Object)())
    End Function

    <Fact>
    Public Sub F6ListsTheStrokeCountsAndTheCharactersOfTheOneChosen()
        Ui.Run(Sub()
                   Dim f6 = OpenForm6(Ui.Main())
                   Assert.True(f6.Visible)
                   Assert.Equal(34, f6.List1.Items.Count)
                   f6.List1.SelectedIndex = f6.List1.Items.IndexOf("22劃")
                   ' The tables below 23 strokes hold one empty entry, for want of their characters.
                   Assert.Equal(1, f6.List2.Items.Count)
                   Assert.Equal("", JoinedItems(f6.List2))
                   ' Down in the number box steps to the next stroke count.
                   Ui.Press(f6.Text1, Keys.Down)
                   Assert.Equal("23劃", f6.List1.Text)
                   Assert.Equal(155, f6.List2.Items.Count)
                   Assert.Equal("囌", f6.List2.Items(0))
                   f6.List1.SelectedIndex = f6.List1.Items.IndexOf("48劃")
                   Assert.Equal("龘", JoinedItems(f6.List2))
                   Ui.Press(f6, Keys.Escape)
               End Sub)
    End Sub

    <Fact>
    Public Sub ANumberAndEnterInForm6AppendThatCharacterToText1()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   f.Text1.Text = "甲"
                   Dim f6 = OpenForm6(f)
                   f6.List1.SelectedIndex = f6.List1.Items.IndexOf("23劃")
                   ' A number past the end of the list, or past the Integer range, is cleared and
                   ' picks nothing.
                   For Each number In {"156", "99999999999"}
                       f6.Text1.Text = number
                       Ui.Press(f6.Text1, Keys.Enter)
                       Assert.Equal("", f6.Text1.Text)
                   Next
                   Assert.True(f6.Visible)
                   f6.Text1.Text = "2"
                   Ui.Press(f6.Text1, Keys.Enter)
                   Assert.Equal("甲巖", f.Text1.Text)
                   Assert.False(f6.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub AClickInForm6AppendsTheClickedCharacterToText1()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   f.Text1.Text = ""
                   Dim f6 = OpenForm6(f)
                   f6.List1.SelectedIndex = f6.List1.Items.IndexOf("30劃")
                   f6.List2.SelectedIndex = 2
                   Assert.Equal("驫", f.Text1.Text)
                   Assert.False(f6.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub PageKeysInForm6MoveTenRowsAndRenumberTheLabels()
        Ui.Run(Sub()
                   Dim f6 = OpenForm6(Ui.Main())
                   f6.List1.SelectedIndex = f6.List1.Items.IndexOf("23劃")
                   Assert.Equal({"1", "11"}, {f6.Label1.Text, f6.Label11.Text})
                   Ui.Press(f6.Text1, Keys.PageDown)
                   Ui.Press(f6.Text1, Keys.PageDown)
                   Assert.Equal({"21", "31"}, {f6.Label1.Text, f6.Label11.Text})
                   Ui.Press(f6.Text1, Keys.PageUp)
                   Assert.Equal("11", f6.Label1.Text)
                   ' From a top row below 10, Page Up goes to the first row.
                   f6.List2.TopIndex = 5
                   Ui.Press(f6.Text1, Keys.PageUp)
                   Assert.Equal(0, f6.List2.TopIndex)
                   Assert.Equal("1", f6.Label1.Text)
                   Ui.Press(f6, Keys.Escape)
               End Sub)
    End Sub

    <Fact>
    Public Sub LeavingForm6GivesForm1BackItsTargetWindow()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Dim f6 = OpenForm6(f)
                   ' Escape typed in the number box reaches the form's own handler.
                   Assert.True(f6.KeyPreview)
                   f.WNo_FORM6 = 61
                   Ui.Press(f6, Keys.Escape)
                   Assert.False(f6.Visible)
                   Assert.Equal(61, f.WNo)
                   f6 = OpenForm6(f)
                   f.WNo_FORM6 = 62
                   f6.Close()
                   Assert.Equal(62, f.WNo)
               End Sub)
    End Sub

    <Fact>
    Public Sub F8ListsAllKanjiInJisOrder()
        Ui.Run(Sub()
                   Dim f9 = OpenForm9(Ui.Main(), "全部日文漢字")
                   Assert.True(f9.Visible)
                   Assert.Equal(32, f9.Combo1.Items.Count)
                   Assert.Equal(6355, f9.List1.Items.Count)
                   Assert.Equal("亜唖娃阿", String.Concat(f9.List1.Items.Cast(Of Object)().Take(4)))
                   ' Level 2 starts after the 2965 kanji of level 1; row 84 ends the set.
                   Assert.Equal("腕弌", f9.List1.Items(2964) & f9.List1.Items(2965))
                   Assert.Equal("熙", f9.List1.Items(6354))
                   Ui.Press(f9, Keys.Escape)
               End Sub)
    End Sub

    <Fact>
    Public Sub Form9ListsTheKanjiOfAStrokeCountAndTheSymbols()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Dim f9 = OpenForm9(f, " 1 劃")
                   Assert.Equal("一乙丶丿亅", JoinedItems(f9.List1))
                   f9 = OpenForm9(f, " 25劃")
                   Assert.Equal("廳攬纛臠蠻覊躡釁鑰鑵靉顱鬣鹽黌鼈", JoinedItems(f9.List1))
                   f9 = OpenForm9(f, "日文符號")
                   Assert.Equal(270, f9.List1.Items.Count)
                   Assert.StartsWith("゛゜ヽヾゝゞ〃仝々〆〇", JoinedItems(f9.List1))
                   Ui.Press(f9, Keys.Escape)
               End Sub)
    End Sub

    <Fact>
    Public Sub ClickedKanjiGoToTheBufferAndEnterSendsItToText1()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   f.Text1.Text = "甲"
                   Dim f9 = OpenForm9(f, " 1 劃")
                   f9.Text1.Text = ""
                   For Each i In {0, 4}
                       f9.List1.SelectedIndex = i
                       Ui.Raise(f9.List1, "OnClick", EventArgs.Empty)
                   Next
                   Assert.Equal("一亅", f9.Text1.Text)
                   Assert.Equal("2", f9.Label12.Text)
                   Ui.Press(f9, Keys.Enter)
                   Assert.Equal("甲一亅", f.Text1.Text)
                   Assert.Equal("", f9.Text1.Text)
                   Assert.False(f9.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub DivideClearsForm9sBufferAndEscapeDropsItAndGivesBackTheWindow()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   f.Text1.Text = ""
                   Dim f9 = OpenForm9(f, "日文符號")
                   Assert.True(f9.KeyPreview)
                   f9.Text1.Text = "゛゜"
                   Ui.Press(f9, Keys.Divide)
                   Assert.Equal("", f9.Text1.Text)
                   Assert.True(f9.Visible)
                   f9.Text1.Text = "゛"
                   f.WNo_FORM9 = 91
                   Ui.Press(f9, Keys.Escape)
                   Assert.Equal("", f9.Text1.Text)
                   Assert.Equal("", f.Text1.Text)
                   Assert.False(f9.Visible)
                   Assert.Equal(91, f.WNo)
               End Sub)
    End Sub
End Class

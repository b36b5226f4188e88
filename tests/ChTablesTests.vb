Imports System.Reflection

''' <summary>
''' The Chinese phrase tables that SetList (Form1 Load) fills through the chains of Set... links, and
''' the short-code lookups that read them, keyed in on Form1 as a user types them.
''' </summary>
Public Class ChTablesTests

    <Fact>
    Public Sub LoadRunsEveryPhraseTableChainToItsEnd()
        Ui.Run(Sub()
                   Ui.Main()
                   For Each m In {GetType(Module3), GetType(Module5), GetType(Module6), GetType(Module7),
                                  GetType(Module9), GetType(Module11), GetType(Module14)}
                       For Each f In m.GetFields(BindingFlags.Public Or BindingFlags.Static)
                           Assert.True(TypeOf f.GetValue(Nothing) Is Object(), m.Name & "." & f.Name)
                       Next
                   Next
                   ' Each code table is read at the index of its word table.
                   Assert.Equal(UBound(Ch3_Code15), UBound(Ch3_15))
                   Assert.Equal(UBound(Ch4_33), UBound(Ch4_Code33))
                   Assert.Equal(UBound(Ch9_2), UBound(Ch9_Code2))
               End Sub)
    End Sub

    <Fact>
    Public Sub FourInitialsEnterTheirFourCharacterPhrase()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Ui.Press(f, Keys.Escape)
                   f.Text1.Text = ""
                   Ui.Press(f, Keys.H)
                   Try
                       For Each k In {Keys.NumPad2, Keys.NumPad5, Keys.NumPad3, Keys.NumPad7} ' ㄓㄍㄕㄅ
                           Ui.Press(f, k)
                       Next
                       Assert.Equal("中國時報", f.Text1.Text)
                   Finally
                       Ui.Press(f, Keys.Q)
                       f.Text1.Text = ""
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub ThreeInitialsAndShiftEnterTheirThreeCharacterWord()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Ui.Press(f, Keys.Escape)
                   f.Text1.Text = ""
                   Ui.Press(f, Keys.H)
                   Try
                       For Each k In {Keys.NumPad6, Keys.NumPad0, Keys.NumPad3, Keys.ShiftKey} ' ㄏㄗㄕ
                           Ui.Press(f, k)
                       Next
                       Assert.Equal("合作社", f.Text1.Text)
                   Finally
                       Ui.Press(f, Keys.Q)
                       f.Text1.Text = ""
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub TwoSpelledSyllablesEnterTheirTwoCharacterWord()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Ui.Press(f, Keys.Escape)
                   f.Text1.Text = ""
                   Ui.Press(f, Keys.Q)
                   Try
                       For Each k In {Keys.NumPad8, Keys.NumPad7, Keys.NumPad3, Keys.Add} ' ㄇㄚ ㄕㄤ
                           Ui.Press(f, k)
                       Next
                       Assert.Equal("馬上", f.Text1.Text)
                   Finally
                       Ui.Press(f, Keys.Q)
                       f.Text1.Text = ""
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub TheNextInitialListsTheWordsGoingOnFromTheLastCharacter()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Ui.Press(f, Keys.Escape)
                   f.Text1.Text = "木"
                   Try
                       Ui.Press(f, Keys.NumPad5) ' ㄍ
                       Assert.True(f.List1.Items.Contains("木瓜"))
                   Finally
                       Ui.Press(f, Keys.Escape)
                       f.Text1.Text = ""
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub FiveInitialsEnterTheirLongerPhraseThroughForm7()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Dim form7 = evtenor.My.MyProject.Forms.Form7
                   Ui.Press(f, Keys.Escape)
                   f.Text1.Text = ""
                   Ui.Press(f, Keys.Divide Or Keys.Alt)
                   Try
                       ' The code is the initials of the first five characters, the comma having none.
                       For Each k In {Keys.NumPad2, Keys.NumPad5, Keys.NumPad9, Keys.NumPad5, Keys.NumPad2} ' ㄓㄍㄉㄍㄓ
                           Ui.Press(f, k)
                       Next
                       ' The fifth key shows Form7; its activation runs the search.
                       Ui.Raise(form7, "OnActivated", EventArgs.Empty)
                       Assert.Equal("種瓜得瓜，種豆得豆", f.Text1.Text)
                       Assert.False(form7.Visible)
                   Finally
                       form7.Hide()
                       Ui.Press(f, Keys.Q)
                       f.Text1.Text = ""
                   End Try
               End Sub)
    End Sub
End Class

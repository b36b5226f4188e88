Imports System.Reflection

''' <summary>
''' The syllable codes SetCall gives the candidate tables, the first-symbol lookup (Module13) that
''' the phrase searches rest on, and Form4's reading lookup, keyed in on Form1 as a user types them.
''' </summary>
Public Class SetCallTests

    <Fact>
    Public Sub KeypadSyllableAndToneShowItsCandidates()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Ui.Press(f, Keys.Escape)
                   For Each k In {Keys.Space, Keys.NumPad2, Keys.NumPad8, Keys.Down} ' ㄨ ㄛ ˇ
                       Ui.Press(f, k)
                   Next
                   Assert.Contains("我", f.Label2.Text)
                   Ui.Press(f, Keys.Escape)
               End Sub)
    End Sub

    <Fact>
    Public Sub NoTwoTablesShareACode()
        ' ManyCall runs every table whose code matches, so a shared code hides the earlier table.
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Dim seen As New HashSet(Of String)
                   For Each n In Enumerable.Range(1, 1310).Select(Function(i) "DA" & i).Concat({"DAA1", "DAA2", "DAA3"})
                       Dim code = CStr(GetType(evtenor.Form1).GetField(n, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f))
                       Assert.False(String.IsNullOrEmpty(code), n)
                       Assert.True(seen.Add(code), n & " " & code)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub PickedCandidateListsTheWordsOfEachOfItsReadings()
        ' 樂 reads ㄌㄜˋ and ㄩㄝˋ, so both initials' word tables are searched.
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Ui.Press(f, Keys.Escape)
                   f.Text1.Text = ""
                   Try
                       For Each k In {Keys.NumPad4, Keys.Space, Keys.NumPad9, Keys.Right, Keys.NumPad1} ' ㄌ ㄜ ˋ, 1st
                           Ui.Press(f, k)
                       Next
                       Assert.Equal("樂", f.Text1.Text)
                       Dim words = f.List1.Items.Cast(Of Object).Select(Function(o) CStr(o)).ToList()
                       Assert.Contains("樂觀", words)
                       Assert.Contains("樂器", words)
                   Finally
                       f.Text1.Text = ""
                       f.List1.Items.Clear()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub TwoCharacterSearchTakesTheInitialOfItsFirstCharacter()
        ' FAST is the last character; the search picks its table by the first one, 合 (ㄏ).
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Ui.Press(f, Keys.Escape)
                   Try
                       f.Text1.Text = "合作"
                       evtenor.Module2.FAST = "作"
                       Ui.Press(f, Keys.OemOpenBrackets)
                       Assert.Contains("合作社", f.List1.Items.Cast(Of Object).Select(Function(o) CStr(o)))
                   Finally
                       f.Text1.Text = ""
                       f.List1.Items.Clear()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub InsertOpensTheReadingLookup()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Ui.Press(f, Keys.Escape)
                   Ui.Press(f, Keys.Insert)
                   Dim w = evtenor.My.MyProject.Forms.Form4
                   Try
                       Assert.True(w.Visible)
                       w.Text1.Text = "熤" ' the last entry of W10
                       Ui.Raise(w.Command1, "OnClick", EventArgs.Empty)
                       Assert.Equal("ㄧˋ", w.Label1.Text)
                   Finally
                       w.Hide()
                   End Try
               End Sub)
    End Sub
End Class

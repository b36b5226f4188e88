''' <summary>
''' The two typed DataSets as Form1's jobs use them: a word added to the user's list (狂龍自訂詞庫)
''' with K or Alt+Enter, and a phrase picked in Text3 recorded in 選擇詞句記錄檔. Each is looked up
''' again through a new DataSet and adapter, so it is read back from the SQLite file.
''' </summary>
Public Class DataSetTests

    <Fact>
    Public Sub KPressedTwiceStoresTheComposedTwoCharacterWord()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Compose(f, Keys.NumPad1, Keys.NumPad3)
                   Assert.Equal("八巴", f.Text1.Text)
                   Ui.Press(f, Keys.K)
                   Assert.Equal("再按一次 K 鍵", f.List1.Items(6))
                   Ui.Press(f, Keys.K)
                   Assert.Equal("已經記錄到", f.List1.Items(3))
                   Dim ds As New evtenor.狂龍自訂詞庫DataSet
                   Call New evtenor.狂龍自訂詞庫DataSetTableAdapters.二字詞TableAdapter().Fill(ds.二字詞)
                   Assert.Single(ds.二字詞.Select("Word = '八巴' AND Code = 'ㄅㄚㄅㄚ'"))
                   Assert.True(f.ListBox1.Items.Contains("八巴"))
                   f.Text1.Text = ""
               End Sub)
    End Sub

    <Fact>
    Public Sub AltEnterTwiceStoresAThreeCharacterWordInTheThreeFourTable()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Compose(f, Keys.NumPad3, Keys.NumPad1, Keys.NumPad3)
                   Ui.Press(f, Keys.Enter Or Keys.Alt)
                   Ui.Press(f, Keys.Enter Or Keys.Alt)
                   Dim ds As New evtenor.狂龍自訂詞庫DataSet
                   Call New evtenor.狂龍自訂詞庫DataSetTableAdapters.三四字詞TableAdapter().Fill(ds.三四字詞)
                   Call New evtenor.狂龍自訂詞庫DataSetTableAdapters.二字詞TableAdapter().Fill(ds.二字詞)
                   Assert.Single(ds.三四字詞.Select("Word = '巴八巴' AND Code = 'ㄅㄅㄅ'"))
                   Assert.Empty(ds.二字詞.Select("Word = '巴八巴'"))
                   f.Text1.Text = ""
               End Sub)
    End Sub

    <Fact>
    Public Sub APhrasePickedInText3IsRecordedAndAPickForTheSameCodeReplacesIt()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Dim record = evtenor.Module2.DataBase_Record
                   Ui.Press(f, Keys.Escape)
                   f.Text1.Text = ""
                   If evtenor.Module2.START_Code = 0 Then Ui.Raise(f.Label20, "OnClick", EventArgs.Empty)
                   Try
                       ' ㄇㄚㄇㄚ lists 媽媽 罵罵 嬤嬤 and keypad 3 records 嬤嬤, the table's first and only row.
                       CodeMaMa(f)
                       Ui.Press(f.Text3, Keys.NumPad3)
                       Assert.Equal("嬤嬤", f.Text1.Text)
                       Assert.Equal("嬤嬤", RecordedWord("ㄇㄚㄇㄚ"))
                       Assert.True(f.List3.Items.Contains("嬤嬤"))
                       ' The same code puts 嬤嬤 back, and F1 with keypad 1 picks 媽媽 in its place.
                       CodeMaMa(f)
                       Ui.Press(f, Keys.F1)
                       Ui.Press(f.Text3, Keys.NumPad1)
                       Assert.Equal("媽媽", RecordedWord("ㄇㄚㄇㄚ"))
                   Finally
                       Ui.Raise(f.Label20, "OnClick", EventArgs.Empty)
                       evtenor.Module2.DataBase_Record = record
                       f.Text1.Text = ""
                   End Try
               End Sub)
    End Sub

    Private Shared Sub CodeMaMa(f As evtenor.Form1)
        For Each key In {Keys.NumPad8, Keys.NumPad7, Keys.NumPad8, Keys.NumPad7}
            Ui.Press(f, key)
        Next
    End Sub

    ''' <summary>The word recorded for a code in the two-character table, read back from the file.</summary>
    Private Shared Function RecordedWord(code As String) As Object
        Dim ds As New evtenor.選擇詞句記錄檔DataSet
        Call New evtenor.選擇詞句記錄檔DataSetTableAdapters.二字詞TableAdapter().Fill(ds.二字詞)
        Return ds.二字詞.Select("Code = '" & code & "'").Single()("Word")
    End Function

    ''' <summary>Types ㄅㄚ (NumPad7 twice), Enter for the first tone, then picks with each key.</summary>
    Private Shared Sub Compose(f As evtenor.Form1, ParamArray picks As Keys())
        Ui.Press(f, Keys.Escape)
        f.Text1.Text = ""
        For Each pick In picks
            Ui.Press(f, Keys.NumPad7)
            Ui.Press(f, Keys.NumPad7)
            Ui.Press(f, Keys.Enter)
            Ui.Press(f, pick)
        Next
    End Sub
End Class

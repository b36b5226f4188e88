Partial Friend Class Form9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills Uni_JIS_B5 and Uni_JIS_B5_2, 500 slots each (the kanji 4000 to 4999 of the A tables),
    ''' then hands on to Set_Uni_JIS_B_6. Their stroke counts are held nowhere in the program, so
    ''' every slot is an empty string: these kanji show in the full list but under no stroke count,
    ''' and the chain still runs to its end.
    ''' </summary>
    Public Sub Set_Uni_JIS_B_5()
        Dim i As Integer
        Uni_JIS_B5 = New Object(499) {}
        Uni_JIS_B5_2 = New Object(499) {}
        For i = 0 To 499
            Uni_JIS_B5(i) = ""
            Uni_JIS_B5_2(i) = ""
        Next i
        Set_Uni_JIS_B_6()
    End Sub
End Class

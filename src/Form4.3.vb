Partial Friend Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets W1 to W8 to 1000 empty strings each, since their characters are held nowhere, then
    ''' calls SetW5, which fills W9 and W10.
    ''' </summary>
    Public Sub SetW1()
        Dim i As Integer

        W1 = New Object(999) {}
        W2 = New Object(999) {}
        W3 = New Object(999) {}
        W4 = New Object(999) {}
        W5 = New Object(999) {}
        W6 = New Object(999) {}
        W7 = New Object(999) {}
        W8 = New Object(999) {}
        For i = 0 To 999
            W1(i) = "" : W2(i) = "" : W3(i) = "" : W4(i) = ""
            W5(i) = "" : W6(i) = "" : W7(i) = "" : W8(i) = ""
        Next

        SetW5()
    End Sub

    ''' <summary>
    ''' Sets W11 to W13 to 1000 empty strings each and W14 to 53, since their characters are held
    ''' nowhere. It ends the chain.
    ''' </summary>
    Public Sub SetW6()
        Dim i As Integer

        W11 = New Object(999) {}
        W12 = New Object(999) {}
        W13 = New Object(999) {}
        W14 = New Object(52) {}
        For i = 0 To 999
            W11(i) = "" : W12(i) = "" : W13(i) = ""
        Next
        For i = 0 To 52
            W14(i) = ""
        Next
    End Sub
End Class

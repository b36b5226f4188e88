''' <summary>
''' Finds the first Zhuyin symbol of a character from Form1's candidate tables and their syllable
''' codes, for the phrase searches that pick their word tables by it.
''' </summary>
Module Module13

    ''' <summary>
    ''' Puts the first symbol of FAST's reading in First_Code, and the first symbol of a second
    ''' reading that starts differently in First_Code_2 (else ""). While Find_Two_Word_2012_v53 is 2
    ''' or 3 the character is the first one of FAST2010. A character found in no table leaves
    ''' First_Code as it was.
    ''' </summary>
    Public Sub Find_First_Code()
        Dim Find_Char As String = FAST
        Dim Codes As String
        Dim i As Integer

        If Find_Two_Word_2012_v53 = 2 Or Find_Two_Word_2012_v53 = 3 Then
            Find_Char = Mid(FAST2010, 1, 1)
        End If

        First_Code_2 = ""
        Codes = Form1.Call_First_Codes(Find_Char)
        If Codes = "" Then Exit Sub

        First_Code = Mid(Codes, 1, 1)
        For i = 2 To Len(Codes)
            If Mid(Codes, i, 1) <> First_Code Then
                First_Code_2 = Mid(Codes, i, 1)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Puts the first symbol of TOP_FindCh_Char's reading in First_Code_For_DataBase, or "" when
    ''' no table holds the character.
    ''' </summary>
    Public Sub Find_First_Code_For_DataBase()
        First_Code_For_DataBase = Mid(Form1.Call_First_Codes(TOP_FindCh_Char), 1, 1)
    End Sub

End Module

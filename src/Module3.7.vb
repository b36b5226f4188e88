Partial Module Module3

    ''' <summary>
    ''' Fills Ch2_1 (ㄅ) and Ch2_2 (ㄆ), then calls SetCh2_2. The program holds these two word lists
    ''' nowhere, so each is a single blank entry, the same one-entry table the lookups use when no
    ''' symbol is chosen; their code tables Ch2_Code1/2 and Ch2_CodeA1/2 match it.
    ''' </summary>
    Public Sub SetCh2_1()
        Ch2_1 = New Object() {""}
        Ch2_2 = New Object() {""}
        SetCh2_2()
    End Sub

    ''' <summary>
    ''' Fills Ch2_5 (ㄉ) and Ch2_6 (ㄊ), then calls SetCh2_4. The program holds these word lists nowhere,
    ''' so each is a single blank entry, as in SetCh2_1.
    ''' </summary>
    Public Sub SetCh2_3()
        Ch2_5 = New Object() {""}
        Ch2_6 = New Object() {""}
        SetCh2_4()
    End Sub

    ''' <summary>
    ''' Fills Ch2_11 to Ch2_16 (ㄏ ㄐ ㄑ ㄒ ㄓ ㄔ), then calls SetCh2_9, the next link that exists. The
    ''' program holds these word lists nowhere, so each is a single blank entry, as in SetCh2_1.
    ''' </summary>
    Public Sub SetCh2_6()
        Ch2_11 = New Object() {""}
        Ch2_12 = New Object() {""}
        Ch2_13 = New Object() {""}
        Ch2_14 = New Object() {""}
        Ch2_15 = New Object() {""}
        Ch2_16 = New Object() {""}
        SetCh2_9()
    End Sub

End Module

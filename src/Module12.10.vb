Module Module12
    ''' <summary>
    ''' These are declared without a type, so each is Object. TOP_ChCodeX and TOP_ChCodeX2 are
    ''' always set together from Ch3_n and Ch3_Coden with the same n. TOP_ChCodeX_1 and
    ''' TOP_ChCodeX_2 are set the same way from Ch4_n and Ch4_Coden.
    ''' </summary>
    Public TOP_ChCodeX, TOP_ChCodeX2, TOP_ChCodeX_1, TOP_ChCodeX_2
    ''' <summary>
    ''' Only the empty string and the listed symbols are handled. Any other First_Code matches no
    ''' branch, so all four fields keep the values from the previous call.
    ''' </summary>
    Public Sub TOP_CmpCh4Code()
        ' An empty first symbol gets one-element arrays holding "" rather than Nothing, so code
        ' reading these fields still finds an element.
        If First_Code = "" Then
            TOP_ChCodeX = New Object() {""}
            TOP_ChCodeX2 = New Object() {""}
            TOP_ChCodeX_1 = New Object() {""}
            TOP_ChCodeX_2 = New Object() {""}
        ElseIf First_Code = "ㄅ" Then
            ' Ch3_n numbers follow the symbol order from ㄅ to ㄦ and skip symbols that have no
            ' lists, so ㄅ is 1 and ㄦ is 34.
            TOP_ChCodeX = Ch3_1
            TOP_ChCodeX2 = Ch3_Code1
            TOP_ChCodeX_1 = Ch4_1
            TOP_ChCodeX_2 = Ch4_Code1
        ElseIf First_Code = "ㄆ" Then
            TOP_ChCodeX = Ch3_2
            TOP_ChCodeX2 = Ch3_Code2
            TOP_ChCodeX_1 = Ch4_2
            TOP_ChCodeX_2 = Ch4_Code2
        ElseIf First_Code = "ㄇ" Then
            TOP_ChCodeX = Ch3_3
            TOP_ChCodeX2 = Ch3_Code3
            TOP_ChCodeX_1 = Ch4_3
            TOP_ChCodeX_2 = Ch4_Code3
        ElseIf First_Code = "ㄈ" Then
            TOP_ChCodeX = Ch3_4
            TOP_ChCodeX2 = Ch3_Code4
            TOP_ChCodeX_1 = Ch4_4
            TOP_ChCodeX_2 = Ch4_Code4
        ElseIf First_Code = "ㄉ" Then
            TOP_ChCodeX = Ch3_5
            TOP_ChCodeX2 = Ch3_Code5
            TOP_ChCodeX_1 = Ch4_5
            TOP_ChCodeX_2 = Ch4_Code5
        ElseIf First_Code = "ㄊ" Then
            TOP_ChCodeX = Ch3_6
            TOP_ChCodeX2 = Ch3_Code6
            TOP_ChCodeX_1 = Ch4_6
            TOP_ChCodeX_2 = Ch4_Code6
        ElseIf First_Code = "ㄋ" Then
            TOP_ChCodeX = Ch3_7
            TOP_ChCodeX2 = Ch3_Code7
            TOP_ChCodeX_1 = Ch4_7
            TOP_ChCodeX_2 = Ch4_Code7
        ElseIf First_Code = "ㄌ" Then
            TOP_ChCodeX = Ch3_8
            TOP_ChCodeX2 = Ch3_Code8
            TOP_ChCodeX_1 = Ch4_8
            TOP_ChCodeX_2 = Ch4_Code8
        ElseIf First_Code = "ㄍ" Then
            TOP_ChCodeX = Ch3_9
            TOP_ChCodeX2 = Ch3_Code9
            TOP_ChCodeX_1 = Ch4_9
            TOP_ChCodeX_2 = Ch4_Code9
        ElseIf First_Code = "ㄎ" Then
            TOP_ChCodeX = Ch3_10
            TOP_ChCodeX2 = Ch3_Code10
            TOP_ChCodeX_1 = Ch4_10
            TOP_ChCodeX_2 = Ch4_Code10
        ElseIf First_Code = "ㄏ" Then
            TOP_ChCodeX = Ch3_11
            TOP_ChCodeX2 = Ch3_Code11
            TOP_ChCodeX_1 = Ch4_11
            TOP_ChCodeX_2 = Ch4_Code11
        ElseIf First_Code = "ㄐ" Then
            TOP_ChCodeX = Ch3_12
            TOP_ChCodeX2 = Ch3_Code12
            TOP_ChCodeX_1 = Ch4_12
            TOP_ChCodeX_2 = Ch4_Code12
        ElseIf First_Code = "ㄑ" Then
            TOP_ChCodeX = Ch3_13
            TOP_ChCodeX2 = Ch3_Code13
            TOP_ChCodeX_1 = Ch4_13
            TOP_ChCodeX_2 = Ch4_Code13
        ElseIf First_Code = "ㄒ" Then
            TOP_ChCodeX = Ch3_14
            TOP_ChCodeX2 = Ch3_Code14
            TOP_ChCodeX_1 = Ch4_14
            TOP_ChCodeX_2 = Ch4_Code14
        ElseIf First_Code = "ㄓ" Then
            TOP_ChCodeX = Ch3_15
            TOP_ChCodeX2 = Ch3_Code15
            TOP_ChCodeX_1 = Ch4_15
            TOP_ChCodeX_2 = Ch4_Code15
        ElseIf First_Code = "ㄔ" Then
            TOP_ChCodeX = Ch3_16
            TOP_ChCodeX2 = Ch3_Code16
            TOP_ChCodeX_1 = Ch4_16
            TOP_ChCodeX_2 = Ch4_Code16
        ElseIf First_Code = "ㄕ" Then
            TOP_ChCodeX = Ch3_17
            TOP_ChCodeX2 = Ch3_Code17
            TOP_ChCodeX_1 = Ch4_17
            TOP_ChCodeX_2 = Ch4_Code17
        ElseIf First_Code = "ㄖ" Then
            TOP_ChCodeX = Ch3_18
            TOP_ChCodeX2 = Ch3_Code18
            TOP_ChCodeX_1 = Ch4_18
            TOP_ChCodeX_2 = Ch4_Code18
        ElseIf First_Code = "ㄗ" Then
            TOP_ChCodeX = Ch3_19
            TOP_ChCodeX2 = Ch3_Code19
            TOP_ChCodeX_1 = Ch4_19
            TOP_ChCodeX_2 = Ch4_Code19
        ElseIf First_Code = "ㄘ" Then
            TOP_ChCodeX = Ch3_20
            TOP_ChCodeX2 = Ch3_Code20
            TOP_ChCodeX_1 = Ch4_20
            TOP_ChCodeX_2 = Ch4_Code20
        ElseIf First_Code = "ㄙ" Then
            TOP_ChCodeX = Ch3_21
            TOP_ChCodeX2 = Ch3_Code21
            TOP_ChCodeX_1 = Ch4_21
            TOP_ChCodeX_2 = Ch4_Code21
        ElseIf First_Code = "ㄧ" Then
            TOP_ChCodeX = Ch3_22
            TOP_ChCodeX2 = Ch3_Code22
            TOP_ChCodeX_1 = Ch4_22
            TOP_ChCodeX_2 = Ch4_Code22
        ElseIf First_Code = "ㄨ" Then
            TOP_ChCodeX = Ch3_23
            TOP_ChCodeX2 = Ch3_Code23
            TOP_ChCodeX_1 = Ch4_23
            TOP_ChCodeX_2 = Ch4_Code23
        ElseIf First_Code = "ㄩ" Then
            TOP_ChCodeX = Ch3_24
            TOP_ChCodeX2 = Ch3_Code24
            TOP_ChCodeX_1 = Ch4_24
            TOP_ChCodeX_2 = Ch4_Code24
        ElseIf First_Code = "ㄚ" Then
            TOP_ChCodeX = Ch3_25
            TOP_ChCodeX2 = Ch3_Code25
            TOP_ChCodeX_1 = Ch4_25
            TOP_ChCodeX_2 = Ch4_Code25
        ElseIf First_Code = "ㄛ" Then
            TOP_ChCodeX = Ch3_26
            TOP_ChCodeX2 = Ch3_Code26
            ' ㄛ has Ch3 lists but no Ch4 list, so from here the Ch4 numbering runs one behind the
            ' Ch3 numbering. For example, ㄜ uses Ch3_27 with Ch4_26.
            TOP_ChCodeX_1 = New Object() {""}
            TOP_ChCodeX_2 = New Object() {""}
        ElseIf First_Code = "ㄜ" Then
            TOP_ChCodeX = Ch3_27
            TOP_ChCodeX2 = Ch3_Code27
            ' Keep the offset between the two series when adding or moving a symbol. Pairing ㄜ
            ' with Ch4_27 would show the Ch4 candidates of ㄞ.
            TOP_ChCodeX_1 = Ch4_26
            TOP_ChCodeX_2 = Ch4_Code26
        ElseIf First_Code = "ㄝ" Then
            ' ㄝ, ㄟ and ㄥ have no lists and take no number in either series. So ㄞ follows ㄜ as
            ' Ch3_28 and Ch4_27, and ㄦ ends at Ch3_34 and Ch4_33.
            TOP_ChCodeX = New Object() {""}
            TOP_ChCodeX2 = New Object() {""}
            TOP_ChCodeX_1 = New Object() {""}
            TOP_ChCodeX_2 = New Object() {""}
        ElseIf First_Code = "ㄞ" Then
            TOP_ChCodeX = Ch3_28
            TOP_ChCodeX2 = Ch3_Code28
            TOP_ChCodeX_1 = Ch4_27
            TOP_ChCodeX_2 = Ch4_Code27
        ElseIf First_Code = "ㄟ" Then
            TOP_ChCodeX = New Object() {""}
            TOP_ChCodeX2 = New Object() {""}
            TOP_ChCodeX_1 = New Object() {""}
            TOP_ChCodeX_2 = New Object() {""}
        ElseIf First_Code = "ㄠ" Then
            TOP_ChCodeX = Ch3_29
            TOP_ChCodeX2 = Ch3_Code29
            TOP_ChCodeX_1 = Ch4_28
            TOP_ChCodeX_2 = Ch4_Code28
        ElseIf First_Code = "ㄡ" Then
            TOP_ChCodeX = Ch3_30
            TOP_ChCodeX2 = Ch3_Code30
            TOP_ChCodeX_1 = Ch4_29
            TOP_ChCodeX_2 = Ch4_Code29
        ElseIf First_Code = "ㄢ" Then
            TOP_ChCodeX = Ch3_31
            TOP_ChCodeX2 = Ch3_Code31
            TOP_ChCodeX_1 = Ch4_30
            TOP_ChCodeX_2 = Ch4_Code30
        ElseIf First_Code = "ㄣ" Then
            TOP_ChCodeX = Ch3_32
            TOP_ChCodeX2 = Ch3_Code32
            TOP_ChCodeX_1 = Ch4_31
            TOP_ChCodeX_2 = Ch4_Code31
        ElseIf First_Code = "ㄤ" Then
            TOP_ChCodeX = Ch3_33
            TOP_ChCodeX2 = Ch3_Code33
            TOP_ChCodeX_1 = Ch4_32
            TOP_ChCodeX_2 = Ch4_Code32
        ElseIf First_Code = "ㄥ" Then
            TOP_ChCodeX = New Object() {""}
            TOP_ChCodeX2 = New Object() {""}
            TOP_ChCodeX_1 = New Object() {""}
            TOP_ChCodeX_2 = New Object() {""}
        ElseIf First_Code = "ㄦ" Then
            TOP_ChCodeX = Ch3_34
            TOP_ChCodeX2 = Ch3_Code34
            TOP_ChCodeX_1 = Ch4_33
            TOP_ChCodeX_2 = Ch4_Code33
        End If
    End Sub
End Module

' Selects a lookup array according to the single Zhuyin (Bopomofo) symbol held in First_Code and
' stores it in TOP_ChX for later code to read. The choice is made by one chain of string
' comparisons that exits at the first match. Callers must set First_Code before calling and read
' TOP_ChX afterwards, since both are shared module-level state.
Partial Module Module12

    ''' <summary>
    ''' Tests the symbols in the standard Zhuyin order, ㄅ through ㄦ, and maps each one to a Ch2_
    ''' array.
    ''' </summary>
    Public Sub TOP_CmpCh()
        ' Empty input gets a fresh one-element array holding an empty string, so TOP_ChX is never
        ' left pointing at a table from an earlier call.
        If First_Code = "" Then : TOP_ChX = New Object() {""} : Exit Sub : End If
        If First_Code = "ㄅ" Then : TOP_ChX = Ch2_1 : Exit Sub : End If
        If First_Code = "ㄆ" Then : TOP_ChX = Ch2_2 : Exit Sub : End If
        If First_Code = "ㄇ" Then : TOP_ChX = Ch2_3 : Exit Sub : End If
        If First_Code = "ㄈ" Then : TOP_ChX = Ch2_4 : Exit Sub : End If
        If First_Code = "ㄉ" Then : TOP_ChX = Ch2_5 : Exit Sub : End If
        If First_Code = "ㄊ" Then : TOP_ChX = Ch2_6 : Exit Sub : End If
        If First_Code = "ㄋ" Then : TOP_ChX = Ch2_7 : Exit Sub : End If
        If First_Code = "ㄌ" Then : TOP_ChX = Ch2_8 : Exit Sub : End If
        If First_Code = "ㄍ" Then : TOP_ChX = Ch2_9 : Exit Sub : End If
        If First_Code = "ㄎ" Then : TOP_ChX = Ch2_10 : Exit Sub : End If
        If First_Code = "ㄏ" Then : TOP_ChX = Ch2_11 : Exit Sub : End If
        If First_Code = "ㄐ" Then : TOP_ChX = Ch2_12 : Exit Sub : End If
        If First_Code = "ㄑ" Then : TOP_ChX = Ch2_13 : Exit Sub : End If
        If First_Code = "ㄒ" Then : TOP_ChX = Ch2_14 : Exit Sub : End If
        If First_Code = "ㄓ" Then : TOP_ChX = Ch2_15 : Exit Sub : End If
        If First_Code = "ㄔ" Then : TOP_ChX = Ch2_16 : Exit Sub : End If
        If First_Code = "ㄕ" Then : TOP_ChX = Ch2_17 : Exit Sub : End If
        If First_Code = "ㄖ" Then : TOP_ChX = Ch2_18 : Exit Sub : End If
        If First_Code = "ㄗ" Then : TOP_ChX = Ch2_19 : Exit Sub : End If
        If First_Code = "ㄘ" Then : TOP_ChX = Ch2_20 : Exit Sub : End If
        If First_Code = "ㄙ" Then : TOP_ChX = Ch2_21 : Exit Sub : End If
        If First_Code = "ㄧ" Then : TOP_ChX = Ch2_22 : Exit Sub : End If
        If First_Code = "ㄨ" Then : TOP_ChX = Ch2_23 : Exit Sub : End If
        If First_Code = "ㄩ" Then : TOP_ChX = Ch2_24 : Exit Sub : End If
        If First_Code = "ㄚ" Then : TOP_ChX = Ch2_25 : Exit Sub : End If
        If First_Code = "ㄛ" Then : TOP_ChX = Ch2_26 : Exit Sub : End If
        If First_Code = "ㄜ" Then : TOP_ChX = Ch2_27 : Exit Sub : End If
        ' ㄝ, ㄟ and ㄥ have no Ch2_ array, so later numbers fall behind the symbol's position: ㄞ is
        ' the 29th symbol but takes Ch2_28.
        If First_Code = "ㄝ" Then : TOP_ChX = New Object() {""} : Exit Sub : End If
        If First_Code = "ㄞ" Then : TOP_ChX = Ch2_28 : Exit Sub : End If
        If First_Code = "ㄟ" Then : TOP_ChX = New Object() {""} : Exit Sub : End If
        If First_Code = "ㄠ" Then : TOP_ChX = Ch2_29 : Exit Sub : End If
        If First_Code = "ㄡ" Then : TOP_ChX = Ch2_30 : Exit Sub : End If
        If First_Code = "ㄢ" Then : TOP_ChX = Ch2_31 : Exit Sub : End If
        If First_Code = "ㄣ" Then : TOP_ChX = Ch2_32 : Exit Sub : End If
        If First_Code = "ㄤ" Then : TOP_ChX = Ch2_33 : Exit Sub : End If
        If First_Code = "ㄥ" Then : TOP_ChX = New Object() {""} : Exit Sub : End If
        ' Any value not listed here leaves TOP_ChX unchanged from before the call.
        If First_Code = "ㄦ" Then : TOP_ChX = Ch2_34 : Exit Sub : End If
    End Sub

End Module

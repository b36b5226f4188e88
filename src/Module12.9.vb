Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Module Module12
    
    ''' <summary>
    ''' Picks the candidate table (TOP_ChX) and code table (TOP_ChX3) for First_Code. Both are
    ''' always assigned as a pair with the same number, Ch2_n with Ch2_CodeAn. There is no Else
    ''' branch, so a First_Code that matches none of the symbols leaves both values as the previous
    ''' call set them.
    ''' </summary>
    Sub TOP_CmpChCodeA()
        ' Ch_Index is only scratch space for building the one-entry arrays; the branches that pick
        ' a Ch2 table never touch it, so its contents matter only to TOP_ChX and TOP_ChX3 after an
        ' empty-case branch.
        Dim Ch_Index() As Object
        
        ' Empty input, like ㄝ, ㄟ and ㄥ below, gets one-entry arrays holding "" rather than
        ' Nothing, so element 0 always exists.
        If First_Code = "" Then
            ReDim Ch_Index(0)
            Ch_Index(0) = ""
            TOP_ChX = Ch_Index
            ' ReDim without Preserve makes a new array, so TOP_ChX and TOP_ChX3 never share the
            ' same array object.
            ReDim Ch_Index(0)
            Ch_Index(0) = ""
            TOP_ChX3 = Ch_Index
        ElseIf (First_Code = "ㄅ") Then 
            ' Table numbers follow the order of the branches, but they skip the three symbols that
            ' get empty arrays. From ㄞ onward the number trails the symbol's position: ㄞ is the
            ' 29th symbol tested and gets 28, and ㄦ is the 37th and gets 34.
            TOP_ChX = Ch2_1
            TOP_ChX3 = Ch2_CodeA1
        ElseIf (First_Code = "ㄆ") Then 
            TOP_ChX = Ch2_2
            TOP_ChX3 = Ch2_CodeA2
        ElseIf (First_Code = "ㄇ") Then 
            TOP_ChX = Ch2_3
            TOP_ChX3 = Ch2_CodeA3
        ElseIf (First_Code = "ㄈ") Then 
            TOP_ChX = Ch2_4
            TOP_ChX3 = Ch2_CodeA4
        ElseIf (First_Code = "ㄉ") Then 
            TOP_ChX = Ch2_5
            TOP_ChX3 = Ch2_CodeA5
        ElseIf (First_Code = "ㄊ") Then 
            TOP_ChX = Ch2_6
            TOP_ChX3 = Ch2_CodeA6
        ElseIf (First_Code = "ㄋ") Then 
            TOP_ChX = Ch2_7
            TOP_ChX3 = Ch2_CodeA7
        ElseIf (First_Code = "ㄌ") Then 
            TOP_ChX = Ch2_8
            TOP_ChX3 = Ch2_CodeA8
        ElseIf (First_Code = "ㄍ") Then 
            TOP_ChX = Ch2_9
            TOP_ChX3 = Ch2_CodeA9
        ElseIf (First_Code = "ㄎ") Then 
            TOP_ChX = Ch2_10
            TOP_ChX3 = Ch2_CodeA10
        ElseIf (First_Code = "ㄏ") Then 
            TOP_ChX = Ch2_11
            TOP_ChX3 = Ch2_CodeA11
        ElseIf (First_Code = "ㄐ") Then 
            TOP_ChX = Ch2_12
            TOP_ChX3 = Ch2_CodeA12
        ElseIf (First_Code = "ㄑ") Then 
            TOP_ChX = Ch2_13
            TOP_ChX3 = Ch2_CodeA13
        ElseIf (First_Code = "ㄒ") Then 
            TOP_ChX = Ch2_14
            TOP_ChX3 = Ch2_CodeA14
        ElseIf (First_Code = "ㄓ") Then 
            TOP_ChX = Ch2_15
            TOP_ChX3 = Ch2_CodeA15
        ElseIf (First_Code = "ㄔ") Then 
            TOP_ChX = Ch2_16
            TOP_ChX3 = Ch2_CodeA16
        ElseIf (First_Code = "ㄕ") Then 
            TOP_ChX = Ch2_17
            TOP_ChX3 = Ch2_CodeA17
        ElseIf (First_Code = "ㄖ") Then 
            TOP_ChX = Ch2_18
            TOP_ChX3 = Ch2_CodeA18
        ElseIf (First_Code = "ㄗ") Then 
            TOP_ChX = Ch2_19
            TOP_ChX3 = Ch2_CodeA19
        ElseIf (First_Code = "ㄘ") Then 
            TOP_ChX = Ch2_20
            TOP_ChX3 = Ch2_CodeA20
        ElseIf (First_Code = "ㄙ") Then 
            TOP_ChX = Ch2_21
            TOP_ChX3 = Ch2_CodeA21
        ElseIf (First_Code = "ㄧ") Then 
            TOP_ChX = Ch2_22
            TOP_ChX3 = Ch2_CodeA22
        ElseIf (First_Code = "ㄨ") Then 
            TOP_ChX = Ch2_23
            TOP_ChX3 = Ch2_CodeA23
        ElseIf (First_Code = "ㄩ") Then 
            TOP_ChX = Ch2_24
            TOP_ChX3 = Ch2_CodeA24
        ElseIf (First_Code = "ㄚ") Then 
            TOP_ChX = Ch2_25
            TOP_ChX3 = Ch2_CodeA25
        ElseIf (First_Code = "ㄛ") Then 
            TOP_ChX = Ch2_26
            TOP_ChX3 = Ch2_CodeA26
        ElseIf (First_Code = "ㄜ") Then 
            TOP_ChX = Ch2_27
            TOP_ChX3 = Ch2_CodeA27
        ElseIf (First_Code = "ㄝ") Then 
            ' The array is built twice, as in the empty case, so that TOP_ChX and TOP_ChX3 get
            ' separate arrays.
            ReDim Ch_Index(0)
            Ch_Index(0) = ""
            TOP_ChX = Ch_Index
            ReDim Ch_Index(0)
            Ch_Index(0) = ""
            TOP_ChX3 = Ch_Index
        ElseIf (First_Code = "ㄞ") Then 
            ' Numbering goes on at 28, not 29, because ㄝ took no table number. Code that maps
            ' symbols to tables by counting positions must leave out ㄝ, ㄟ and ㄥ.
            TOP_ChX = Ch2_28
            TOP_ChX3 = Ch2_CodeA28
        ElseIf (First_Code = "ㄟ") Then 
            ReDim Ch_Index(0)
            Ch_Index(0) = ""
            TOP_ChX = Ch_Index
            ReDim Ch_Index(0)
            Ch_Index(0) = ""
            TOP_ChX3 = Ch_Index
        ElseIf (First_Code = "ㄠ") Then 
            TOP_ChX = Ch2_29
            TOP_ChX3 = Ch2_CodeA29
        ElseIf (First_Code = "ㄡ") Then 
            TOP_ChX = Ch2_30
            TOP_ChX3 = Ch2_CodeA30
        ElseIf (First_Code = "ㄢ") Then 
            TOP_ChX = Ch2_31
            TOP_ChX3 = Ch2_CodeA31
        ElseIf (First_Code = "ㄣ") Then 
            TOP_ChX = Ch2_32
            TOP_ChX3 = Ch2_CodeA32
        ElseIf (First_Code = "ㄤ") Then 
            TOP_ChX = Ch2_33
            TOP_ChX3 = Ch2_CodeA33
        ElseIf (First_Code = "ㄥ") Then 
            ReDim Ch_Index(0)
            Ch_Index(0) = ""
            TOP_ChX = Ch_Index
            ReDim Ch_Index(0)
            Ch_Index(0) = ""
            TOP_ChX3 = Ch_Index
        ElseIf (First_Code = "ㄦ") Then 
            ' ㄦ is the last symbol tested and uses the highest table number, 34. That makes 34 Ch2
            ' and Ch2_CodeA tables for the 37 symbols tested, plus the empty-string case.
            TOP_ChX = Ch2_34
            TOP_ChX3 = Ch2_CodeA34
        End If
    End Sub
    
End Module

' Declares thirty-four public module-level variables, Ch2_CodeA1 through Ch2_CodeA34, each
' starting as its own new Object instance.
Partial Module Module9
    ''' <summary>
    ''' Each field is created with New, so none starts as Nothing, and since every instance is
    ''' separate, comparing any two with Is gives False until one is assigned to another.
    ''' </summary>
    Public Ch2_CodeA1 As New Object, Ch2_CodeA2 As New Object, Ch2_CodeA3 As New Object, Ch2_CodeA4 As New Object, Ch2_CodeA5 As New Object
    Public Ch2_CodeA6 As New Object, Ch2_CodeA7 As New Object, Ch2_CodeA8 As New Object, Ch2_CodeA9 As New Object, Ch2_CodeA10 As New Object
    Public Ch2_CodeA11 As New Object, Ch2_CodeA12 As New Object, Ch2_CodeA13 As New Object, Ch2_CodeA14 As New Object, Ch2_CodeA15 As New Object
    Public Ch2_CodeA16 As New Object, Ch2_CodeA17 As New Object, Ch2_CodeA18 As New Object, Ch2_CodeA19 As New Object, Ch2_CodeA20 As New Object
    Public Ch2_CodeA21 As New Object, Ch2_CodeA22 As New Object, Ch2_CodeA23 As New Object, Ch2_CodeA24 As New Object, Ch2_CodeA25 As New Object
    Public Ch2_CodeA26 As New Object, Ch2_CodeA27 As New Object, Ch2_CodeA28 As New Object, Ch2_CodeA29 As New Object, Ch2_CodeA30 As New Object
    ''' <summary>
    ''' Because these are typed As Object, code can later replace any of them with a value of any
    ''' type.
    ''' </summary>
    Public Ch2_CodeA31 As New Object, Ch2_CodeA32 As New Object, Ch2_CodeA33 As New Object, Ch2_CodeA34 As New Object
End Module

Partial Module Module14
    ''' <summary>
    ''' Each name in an As New list gets its own distinct Object instance, not one shared object.
    ''' </summary>
    Public Ch5_1, Ch5_2, Ch5_Code1, Ch5_Code2, Ch5_Code3, Ch5_Code4, Ch5_Code5 As New Object
    Public Ch6, Ch6_Code1, Ch6_Code2, Ch6_Code3 As New Object
    Public Ch7, Ch7_Code1, Ch7_Code2, Ch7_Code3 As New Object
    Public Ch8, Ch8_Code1, Ch8_Code2 As New Object
    Public Ch9, Ch9_Code1, Ch9_Code2 As New Object

End Module

' Holds thirty-four public module-level fields, each starting as its own New Object instance, so
' any code in the project can reach them by bare name.
Partial Module Module7
    ''' <summary>
    ''' With no As clause these fields are typed Object, which compiles only under Option Strict
    ''' Off; all the initializers run once, when the module is first used.
    ''' </summary>
    Public Ch2_Code1 = New Object
    Public Ch2_Code2 = New Object
    Public Ch2_Code3 = New Object
    Public Ch2_Code4 = New Object
    Public Ch2_Code5 = New Object
    Public Ch2_Code6 = New Object
    Public Ch2_Code7 = New Object
    Public Ch2_Code8 = New Object
    Public Ch2_Code9 = New Object
    Public Ch2_Code10 = New Object
    Public Ch2_Code11 = New Object
    Public Ch2_Code12 = New Object
    Public Ch2_Code13 = New Object
    Public Ch2_Code14 = New Object
    Public Ch2_Code15 = New Object
    Public Ch2_Code16 = New Object
    Public Ch2_Code17 = New Object
    Public Ch2_Code18 = New Object
    Public Ch2_Code19 = New Object
    Public Ch2_Code20 = New Object
    Public Ch2_Code21 = New Object
    Public Ch2_Code22 = New Object
    Public Ch2_Code23 = New Object
    Public Ch2_Code24 = New Object
    Public Ch2_Code25 = New Object
    Public Ch2_Code26 = New Object
    Public Ch2_Code27 = New Object
    Public Ch2_Code28 = New Object
    Public Ch2_Code29 = New Object
    Public Ch2_Code30 = New Object
    Public Ch2_Code31 = New Object
    Public Ch2_Code32 = New Object
    Public Ch2_Code33 = New Object
    ''' <summary>
    ''' Comparing any two of these fields with Is gives False at start, because each initializer
    ''' creates a separate instance.
    ''' </summary>
    Public Ch2_Code34 = New Object

End Module

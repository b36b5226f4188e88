' Declares 34 public module-level fields, Ch2_1 through Ch2_34, each initialized to its own new
' Object that holds no data, so only its identity distinguishes it.
Partial Module Module3
    ''' <summary>
    ''' With no As clause each field is typed Object, and none is ReadOnly, so any code can replace
    ''' its instance.
    ''' </summary>
    Public Ch2_1 = New Object()
    Public Ch2_2 = New Object()
    Public Ch2_3 = New Object()
    Public Ch2_4 = New Object()
    Public Ch2_5 = New Object()
    Public Ch2_6 = New Object()
    Public Ch2_7 = New Object()
    Public Ch2_8 = New Object()
    Public Ch2_9 = New Object()
    Public Ch2_10 = New Object()
    Public Ch2_11 = New Object()
    Public Ch2_12 = New Object()
    Public Ch2_13 = New Object()
    Public Ch2_14 = New Object()
    Public Ch2_15 = New Object()
    Public Ch2_16 = New Object()
    Public Ch2_17 = New Object()
    Public Ch2_18 = New Object()
    Public Ch2_19 = New Object()
    Public Ch2_20 = New Object()
    Public Ch2_21 = New Object()
    Public Ch2_22 = New Object()
    Public Ch2_23 = New Object()
    Public Ch2_24 = New Object()
    Public Ch2_25 = New Object()
    Public Ch2_26 = New Object()
    Public Ch2_27 = New Object()
    Public Ch2_28 = New Object()
    Public Ch2_29 = New Object()
    Public Ch2_30 = New Object()
    Public Ch2_31 = New Object()
    Public Ch2_32 = New Object()
    Public Ch2_33 = New Object()
    ''' <summary>
    ''' Each instance is distinct, so comparing references with Is tells any two fields apart.
    ''' </summary>
    Public Ch2_34 = New Object()
End Module

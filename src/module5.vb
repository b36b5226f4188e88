' Declares 67 shared, publicly writable fields in two numbered runs, Ch3 from 1 to 34 and Ch4 from
' 1 to 33, each starting as its own new Object. Module members are shared, so all callers see the
' same instances. With no As clause, every field is typed Object, which compiles only with Option
' Strict Off.
Partial Module Module5
    ''' <summary>
    ''' Each initializer allocates a separate object, so Ch3_1 Is Ch3_2 is False unless one field is
    ''' reassigned.
    ''' </summary>
    Public Ch3_1 = New Object
    Public Ch3_2 = New Object
    Public Ch3_3 = New Object
    Public Ch3_4 = New Object
    Public Ch3_5 = New Object
    Public Ch3_6 = New Object
    Public Ch3_7 = New Object
    Public Ch3_8 = New Object
    Public Ch3_9 = New Object
    Public Ch3_10 = New Object
    Public Ch3_11 = New Object
    Public Ch3_12 = New Object
    Public Ch3_13 = New Object
    Public Ch3_14 = New Object
    Public Ch3_15 = New Object
    Public Ch3_16 = New Object
    Public Ch3_17 = New Object
    Public Ch3_18 = New Object
    Public Ch3_19 = New Object
    Public Ch3_20 = New Object
    Public Ch3_21 = New Object
    Public Ch3_22 = New Object
    Public Ch3_23 = New Object
    Public Ch3_24 = New Object
    Public Ch3_25 = New Object
    Public Ch3_26 = New Object
    Public Ch3_27 = New Object
    Public Ch3_28 = New Object
    Public Ch3_29 = New Object
    Public Ch3_30 = New Object
    Public Ch3_31 = New Object
    Public Ch3_32 = New Object
    Public Ch3_33 = New Object
    Public Ch3_34 = New Object
    ''' <summary>
    ''' The Ch4 run restarts at 1 and stops at 33, one short of the Ch3 run, so Ch4_34 does not
    ''' exist.
    ''' </summary>
    Public Ch4_1 = New Object
    Public Ch4_2 = New Object
    Public Ch4_3 = New Object
    Public Ch4_4 = New Object
    Public Ch4_5 = New Object
    Public Ch4_6 = New Object
    Public Ch4_7 = New Object
    Public Ch4_8 = New Object
    Public Ch4_9 = New Object
    Public Ch4_10 = New Object
    Public Ch4_11 = New Object
    Public Ch4_12 = New Object
    Public Ch4_13 = New Object
    Public Ch4_14 = New Object
    Public Ch4_15 = New Object
    Public Ch4_16 = New Object
    Public Ch4_17 = New Object
    Public Ch4_18 = New Object
    Public Ch4_19 = New Object
    Public Ch4_20 = New Object
    Public Ch4_21 = New Object
    Public Ch4_22 = New Object
    Public Ch4_23 = New Object
    Public Ch4_24 = New Object
    Public Ch4_25 = New Object
    Public Ch4_26 = New Object
    Public Ch4_27 = New Object
    Public Ch4_28 = New Object
    Public Ch4_29 = New Object
    Public Ch4_30 = New Object
    Public Ch4_31 = New Object
    Public Ch4_32 = New Object
    ''' <summary>
    ''' Nothing in this module reassigns this field or any other after initialization.
    ''' </summary>
    Public Ch4_33 = New Object
End Module

' Declares ninety-four public, module-level variables that any code in the project can read or
' replace without naming the module. Each is typed As Object and starts as its own new, empty
' Object instance, so none of them is Nothing until code assigns Nothing to it. Because the module
' is Partial, further Module15 members can be declared in other Partial Module15 blocks and merge
' into this one.
Partial Module Module15
    ''' <summary>
    ''' Because the type is Object, any value can be stored here: value types such as Integer are
    ''' boxed on assignment, and calling members on the stored value needs a cast or late binding.
    ''' </summary>
    Public EngData_1 As New Object
    Public EngData_2 As New Object
    Public EngData_3 As New Object
    Public EngData_4 As New Object
    Public EngData_5 As New Object
    Public EngData_6 As New Object
    ''' <summary>
    ''' The _2 suffix marks a separate field declared beside its numbered partner; it has its own
    ''' storage, so writing EngData_6 never changes EngData_6_2.
    ''' </summary>
    Public EngData_6_2 As New Object
    Public EngData_7 As New Object
    Public EngData_8 As New Object
    Public EngData_9 As New Object
    Public EngData_10 As New Object
    Public EngData_11 As New Object
    Public EngData_12 As New Object
    Public EngData_13 As New Object
    Public EngData_14 As New Object
    Public EngData_15 As New Object
    Public EngData_16 As New Object
    Public EngData_17 As New Object
    Public EngData_18 As New Object
    Public EngData_19 As New Object
    Public EngData_20 As New Object
    Public EngData_21 As New Object
    Public EngData_22 As New Object
    Public EngData_23 As New Object
    Public EngData_24 As New Object
    Public EngData_25 As New Object
    Public EngData_26 As New Object
    Public EngData_27 As New Object
    Public EngData_28 As New Object
    Public EngData_29 As New Object
    Public EngData_30 As New Object
    Public EngData_31 As New Object
    Public EngData_32 As New Object
    Public EngData_33 As New Object
    Public EngData_34 As New Object
    Public EngData_35 As New Object
    Public EngData_36 As New Object
    Public EngData_37 As New Object
    Public EngData_38 As New Object
    Public EngData_39 As New Object
    Public EngData_40 As New Object
    Public EngData_41 As New Object
    Public EngData_42 As New Object
    Public EngData_43 As New Object
    ''' <summary>
    ''' Like EngData_6_2, this is independent of EngData_43; assigning one leaves the other
    ''' unchanged.
    ''' </summary>
    Public EngData_43_2 As New Object
    Public EngData_44 As New Object
    Public EngData_45 As New Object
    Public EngData_46 As New Object
    Public EngData_47 As New Object
    Public EngData_48 As New Object
    Public EngData_49 As New Object
    Public EngData_50 As New Object
    Public EngData_51 As New Object
    Public EngData_52 As New Object
    Public EngData_53 As New Object
    Public EngData_54 As New Object
    Public EngData_55 As New Object
    Public EngData_55_2 As New Object
    Public EngData_56 As New Object
    Public EngData_57 As New Object
    Public EngData_58 As New Object
    Public EngData_59 As New Object
    Public EngData_60 As New Object
    Public EngData_61 As New Object
    Public EngData_62 As New Object
    Public EngData_63 As New Object
    Public EngData_64 As New Object
    Public EngData_65 As New Object
    Public EngData_66 As New Object
    Public EngData_67 As New Object
    Public EngData_68 As New Object
    Public EngData_69 As New Object
    Public EngData_70 As New Object
    Public EngData_71 As New Object
    Public EngData_72 As New Object
    Public EngData_72_2 As New Object
    Public EngData_73 As New Object
    Public EngData_74 As New Object
    Public EngData_75 As New Object
    Public EngData_76 As New Object
    Public EngData_77 As New Object
    Public EngData_78 As New Object
    Public EngData_79 As New Object
    Public EngData_80 As New Object
    Public EngData_81 As New Object
    Public EngData_82 As New Object
    Public EngData_83 As New Object
    Public EngData_84 As New Object
    Public EngData_85 As New Object
    Public EngData_86 As New Object
    Public EngData_87 As New Object
    Public EngData_88 As New Object
    Public EngData_89 As New Object
    ''' <summary>
    ''' The initializers run once, in declaration order, before the module is first used. Each New
    ''' Object makes a distinct instance, so EngData_89 Is EngData_90 is False until code assigns
    ''' one to the other.
    ''' </summary>
    Public EngData_90 As New Object

End Module

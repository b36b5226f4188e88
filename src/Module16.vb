' Holds a flat set of public, module-level fields that any code in the project can read or
' replace, since module members are shared and globally visible. Each field starts out holding its
' own separate new Object instance, so no two fields refer to the same object at startup. All
' initializers run together, in declaration order, the first time the module is accessed.
Partial Module Module16
    ''' <summary>
    ''' With no As clause, each field is typed Object, so later assignments can store a value of any
    ''' type in place of the starting instance.
    ''' </summary>
    Public ChnData_1 = New Object
    Public ChnData_2 = New Object
    Public ChnData_3 = New Object
    Public ChnData_4 = New Object
    Public ChnData_5 = New Object
    Public ChnData_6 = New Object
    ''' <summary>
    ''' The _2 suffixed fields, here and at 43, 55 and 72, are independent fields with their own
    ''' instances and do not alias their unsuffixed neighbours.
    ''' </summary>
    Public ChnData_6_2 = New Object
    Public ChnData_7 = New Object
    Public ChnData_8 = New Object
    Public ChnData_9 = New Object
    Public ChnData_10 = New Object
    Public ChnData_11 = New Object
    Public ChnData_12 = New Object
    Public ChnData_13 = New Object
    Public ChnData_14 = New Object
    Public ChnData_15 = New Object
    Public ChnData_16 = New Object
    Public ChnData_17 = New Object
    Public ChnData_18 = New Object
    Public ChnData_19 = New Object
    Public ChnData_20 = New Object
    Public ChnData_21 = New Object
    Public ChnData_22 = New Object
    Public ChnData_23 = New Object
    Public ChnData_24 = New Object
    Public ChnData_25 = New Object
    Public ChnData_26 = New Object
    Public ChnData_27 = New Object
    Public ChnData_28 = New Object
    Public ChnData_29 = New Object
    Public ChnData_30 = New Object
    Public ChnData_31 = New Object
    Public ChnData_32 = New Object
    Public ChnData_33 = New Object
    Public ChnData_34 = New Object
    Public ChnData_35 = New Object
    Public ChnData_36 = New Object
    Public ChnData_37 = New Object
    Public ChnData_38 = New Object
    Public ChnData_39 = New Object
    Public ChnData_40 = New Object
    Public ChnData_41 = New Object
    Public ChnData_42 = New Object
    Public ChnData_43 = New Object
    Public ChnData_43_2 = New Object
    Public ChnData_44 = New Object
    Public ChnData_45 = New Object
    Public ChnData_46 = New Object
    Public ChnData_47 = New Object
    Public ChnData_48 = New Object
    Public ChnData_49 = New Object
    Public ChnData_50 = New Object
    Public ChnData_51 = New Object
    Public ChnData_52 = New Object
    Public ChnData_53 = New Object
    Public ChnData_54 = New Object
    Public ChnData_55 = New Object
    Public ChnData_55_2 = New Object
    Public ChnData_56 = New Object
    Public ChnData_57 = New Object
    Public ChnData_58 = New Object
    Public ChnData_59 = New Object
    Public ChnData_60 = New Object
    Public ChnData_61 = New Object
    Public ChnData_62 = New Object
    Public ChnData_63 = New Object
    Public ChnData_64 = New Object
    Public ChnData_65 = New Object
    Public ChnData_66 = New Object
    Public ChnData_67 = New Object
    Public ChnData_68 = New Object
    Public ChnData_69 = New Object
    Public ChnData_70 = New Object
    Public ChnData_71 = New Object

    ''' <summary>
    ''' The sequence carries on to 90 in the same pattern, and each number appears once apart from
    ''' the suffixed extras.
    ''' </summary>
    Public ChnData_72 = New Object
    Public ChnData_72_2 = New Object
    Public ChnData_73 = New Object
    Public ChnData_74 = New Object
    Public ChnData_75 = New Object
    Public ChnData_76 = New Object
    Public ChnData_77 = New Object
    Public ChnData_78 = New Object
    Public ChnData_79 = New Object
    Public ChnData_80 = New Object
    Public ChnData_81 = New Object
    Public ChnData_82 = New Object
    Public ChnData_83 = New Object
    Public ChnData_84 = New Object
    Public ChnData_85 = New Object
    Public ChnData_86 = New Object
    Public ChnData_87 = New Object
    Public ChnData_88 = New Object
    Public ChnData_89 = New Object
    Public ChnData_90 = New Object
End Module

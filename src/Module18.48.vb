Partial Module Module18
    ''' <summary>
    ''' Fills JpnB_Data_3, JpnB_Data_3_2, JpnB_Data_4, JpnB_Data_4_2, 500 slots each, then hands on to
    ''' SetJpnBData_3. The glosses of these blocks are held nowhere in the program, so every slot is an
    ''' empty string and the chain still runs to its end.
    ''' </summary>
    Public Sub SetJpnBData_2()
        Dim i As Integer
        ReDim JpnB_Data_3(499)
        ReDim JpnB_Data_3_2(499)
        ReDim JpnB_Data_4(499)
        ReDim JpnB_Data_4_2(499)
        For i = 0 To 499
            JpnB_Data_3(i) = ""
            JpnB_Data_3_2(i) = ""
            JpnB_Data_4(i) = ""
            JpnB_Data_4_2(i) = ""
        Next i

        Call SetJpnBData_3()
    End Sub

    ''' <summary>
    ''' Fills JpnB_Data_15, JpnB_Data_15_2, JpnB_Data_16, JpnB_Data_16_2, 500 slots each, then hands on
    ''' to SetJpnBData_9. The glosses of these blocks are held nowhere in the program, so every slot is
    ''' an empty string and the chain still runs to its end.
    ''' </summary>
    Public Sub SetJpnBData_8()
        Dim i As Integer
        ReDim JpnB_Data_15(499)
        ReDim JpnB_Data_15_2(499)
        ReDim JpnB_Data_16(499)
        ReDim JpnB_Data_16_2(499)
        For i = 0 To 499
            JpnB_Data_15(i) = ""
            JpnB_Data_15_2(i) = ""
            JpnB_Data_16(i) = ""
            JpnB_Data_16_2(i) = ""
        Next i

        Call SetJpnBData_9()
    End Sub

    ''' <summary>
    ''' Fills JpnB_Data_31, JpnB_Data_31_2, JpnB_Data_32, JpnB_Data_32_2, 500 slots each, then hands on
    ''' to SetJpnBData_17. The glosses of these blocks are held nowhere in the program, so every slot is
    ''' an empty string and the chain still runs to its end.
    ''' </summary>
    Public Sub SetJpnBData_16()
        Dim i As Integer
        ReDim JpnB_Data_31(499)
        ReDim JpnB_Data_31_2(499)
        ReDim JpnB_Data_32(499)
        ReDim JpnB_Data_32_2(499)
        For i = 0 To 499
            JpnB_Data_31(i) = ""
            JpnB_Data_31_2(i) = ""
            JpnB_Data_32(i) = ""
            JpnB_Data_32_2(i) = ""
        Next i

        Call SetJpnBData_17()
    End Sub

    ''' <summary>
    ''' Fills JpnB_Data_51, JpnB_Data_51_2, JpnB_Data_52, JpnB_Data_52_2, 500 slots each, then hands on
    ''' to SetJpnBData_27. The glosses of these blocks are held nowhere in the program, so every slot is
    ''' an empty string and the chain still runs to its end.
    ''' </summary>
    Public Sub SetJpnBData_26()
        Dim i As Integer
        ReDim JpnB_Data_51(499)
        ReDim JpnB_Data_51_2(499)
        ReDim JpnB_Data_52(499)
        ReDim JpnB_Data_52_2(499)
        For i = 0 To 499
            JpnB_Data_51(i) = ""
            JpnB_Data_51_2(i) = ""
            JpnB_Data_52(i) = ""
            JpnB_Data_52_2(i) = ""
        Next i

        Call SetJpnBData_27()
    End Sub

    ''' <summary>
    ''' Fills JpnB_Data_77, JpnB_Data_77_2, JpnB_Data_78, JpnB_Data_78_2, 500 slots each, then hands on
    ''' to SetJpnBData_40. The glosses of these blocks are held nowhere in the program, so every slot is
    ''' an empty string and the chain still runs to its end.
    ''' </summary>
    Public Sub SetJpnBData_39()
        Dim i As Integer
        ReDim JpnB_Data_77(499)
        ReDim JpnB_Data_77_2(499)
        ReDim JpnB_Data_78(499)
        ReDim JpnB_Data_78_2(499)
        For i = 0 To 499
            JpnB_Data_77(i) = ""
            JpnB_Data_77_2(i) = ""
            JpnB_Data_78(i) = ""
            JpnB_Data_78_2(i) = ""
        Next i

        Call SetJpnBData_40()
    End Sub

    ''' <summary>
    ''' Fills JpnB_Data_83, JpnB_Data_83_2, JpnB_Data_84, JpnB_Data_84_2, 500 slots each, then hands on
    ''' to SetJpnBData_43. The glosses of these blocks are held nowhere in the program, so every slot is
    ''' an empty string and the chain still runs to its end.
    ''' </summary>
    Public Sub SetJpnBData_42()
        Dim i As Integer
        ReDim JpnB_Data_83(499)
        ReDim JpnB_Data_83_2(499)
        ReDim JpnB_Data_84(499)
        ReDim JpnB_Data_84_2(499)
        For i = 0 To 499
            JpnB_Data_83(i) = ""
            JpnB_Data_83_2(i) = ""
            JpnB_Data_84(i) = ""
            JpnB_Data_84_2(i) = ""
        Next i

        Call SetJpnBData_43()
    End Sub

    ''' <summary>
    ''' Fills JpnB_Data_91, JpnB_Data_91_2, JpnB_Data_92, JpnB_Data_92_2, 500 slots each, then hands on
    ''' to SetJpnBData_47. The glosses of these blocks are held nowhere in the program, so every slot is
    ''' an empty string and the chain still runs to its end.
    ''' </summary>
    Public Sub SetJpnBData_46()
        Dim i As Integer
        ReDim JpnB_Data_91(499)
        ReDim JpnB_Data_91_2(499)
        ReDim JpnB_Data_92(499)
        ReDim JpnB_Data_92_2(499)
        For i = 0 To 499
            JpnB_Data_91(i) = ""
            JpnB_Data_91_2(i) = ""
            JpnB_Data_92(i) = ""
            JpnB_Data_92_2(i) = ""
        Next i

        Call SetJpnBData_47()
    End Sub

    ''' <summary>
    ''' Fills JpnB_Data_99, JpnB_Data_99_2, JpnB_Data_100, JpnB_Data_100_2, 500 slots each, then hands
    ''' on to SetJpnBData_51. The glosses of these blocks are held nowhere in the program, so every slot
    ''' is an empty string and the chain still runs to its end.
    ''' </summary>
    Public Sub SetJpnBData_50()
        Dim i As Integer
        ReDim JpnB_Data_99(499)
        ReDim JpnB_Data_99_2(499)
        ReDim JpnB_Data_100(499)
        ReDim JpnB_Data_100_2(499)
        For i = 0 To 499
            JpnB_Data_99(i) = ""
            JpnB_Data_99_2(i) = ""
            JpnB_Data_100(i) = ""
            JpnB_Data_100_2(i) = ""
        Next i

        Call SetJpnBData_51()
    End Sub

    ''' <summary>
    ''' Ends the chain: fills JpnB_Data_109, the last block, with 500 empty strings, because its glosses
    ''' are held nowhere in the program.
    ''' </summary>
    Public Sub SetJpnBData_55()
        Dim i As Integer
        ReDim JpnB_Data_109(499)
        For i = 0 To 499
            JpnB_Data_109(i) = ""
        Next i
    End Sub
End Module

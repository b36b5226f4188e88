Partial Module Module17
    ''' <summary>
    ''' Fills JpnA_Data_13, JpnA_Data_13_2, JpnA_Data_14, JpnA_Data_14_2, 500 slots each, then hands on
    ''' to SetJpnAData_8. The entries of these blocks are held nowhere in the program, so every slot is
    ''' an empty string and the chain still runs to its end.
    ''' </summary>
    Public Sub SetJpnAData_7()
        Dim i As Integer
        ReDim JpnA_Data_13(499)
        ReDim JpnA_Data_13_2(499)
        ReDim JpnA_Data_14(499)
        ReDim JpnA_Data_14_2(499)
        For i = 0 To 499
            JpnA_Data_13(i) = ""
            JpnA_Data_13_2(i) = ""
            JpnA_Data_14(i) = ""
            JpnA_Data_14_2(i) = ""
        Next i

        Call SetJpnAData_8()
    End Sub

    ''' <summary>
    ''' Fills JpnA_Data_59, JpnA_Data_59_2, JpnA_Data_60, JpnA_Data_60_2, 500 slots each, then hands on
    ''' to SetJpnAData_31. The entries of these blocks are held nowhere in the program, so every slot is
    ''' an empty string and the chain still runs to its end.
    ''' </summary>
    Public Sub SetJpnAData_30()
        Dim i As Integer
        ReDim JpnA_Data_59(499)
        ReDim JpnA_Data_59_2(499)
        ReDim JpnA_Data_60(499)
        ReDim JpnA_Data_60_2(499)
        For i = 0 To 499
            JpnA_Data_59(i) = ""
            JpnA_Data_59_2(i) = ""
            JpnA_Data_60(i) = ""
            JpnA_Data_60_2(i) = ""
        Next i

        Call SetJpnAData_31()
    End Sub

    ''' <summary>
    ''' Fills JpnA_Data_63, JpnA_Data_63_2, JpnA_Data_64, JpnA_Data_64_2, 500 slots each, then hands on
    ''' to SetJpnAData_33. The entries of these blocks are held nowhere in the program, so every slot is
    ''' an empty string and the chain still runs to its end.
    ''' </summary>
    Public Sub SetJpnAData_32()
        Dim i As Integer
        ReDim JpnA_Data_63(499)
        ReDim JpnA_Data_63_2(499)
        ReDim JpnA_Data_64(499)
        ReDim JpnA_Data_64_2(499)
        For i = 0 To 499
            JpnA_Data_63(i) = ""
            JpnA_Data_63_2(i) = ""
            JpnA_Data_64(i) = ""
            JpnA_Data_64_2(i) = ""
        Next i

        Call SetJpnAData_33()
    End Sub

    ''' <summary>
    ''' Fills JpnA_Data_83, JpnA_Data_83_2, JpnA_Data_84, JpnA_Data_84_2, 500 slots each, then hands on
    ''' to SetJpnAData_43. The entries of these blocks are held nowhere in the program, so every slot is
    ''' an empty string and the chain still runs to its end.
    ''' </summary>
    Public Sub SetJpnAData_42()
        Dim i As Integer
        ReDim JpnA_Data_83(499)
        ReDim JpnA_Data_83_2(499)
        ReDim JpnA_Data_84(499)
        ReDim JpnA_Data_84_2(499)
        For i = 0 To 499
            JpnA_Data_83(i) = ""
            JpnA_Data_83_2(i) = ""
            JpnA_Data_84(i) = ""
            JpnA_Data_84_2(i) = ""
        Next i

        Call SetJpnAData_43()
    End Sub

    ''' <summary>
    ''' Fills JpnA_Data_87, JpnA_Data_87_2, JpnA_Data_88, JpnA_Data_88_2, JpnA_Data_89, JpnA_Data_89_2,
    ''' JpnA_Data_90, JpnA_Data_90_2, 500 slots each, then hands on to SetJpnAData_46. The entries of
    ''' these blocks are held nowhere in the program, so every slot is an empty string and the chain
    ''' still runs to its end.
    ''' </summary>
    Public Sub SetJpnAData_44()
        Dim i As Integer
        ReDim JpnA_Data_87(499)
        ReDim JpnA_Data_87_2(499)
        ReDim JpnA_Data_88(499)
        ReDim JpnA_Data_88_2(499)
        ReDim JpnA_Data_89(499)
        ReDim JpnA_Data_89_2(499)
        ReDim JpnA_Data_90(499)
        ReDim JpnA_Data_90_2(499)
        For i = 0 To 499
            JpnA_Data_87(i) = ""
            JpnA_Data_87_2(i) = ""
            JpnA_Data_88(i) = ""
            JpnA_Data_88_2(i) = ""
            JpnA_Data_89(i) = ""
            JpnA_Data_89_2(i) = ""
            JpnA_Data_90(i) = ""
            JpnA_Data_90_2(i) = ""
        Next i

        Call SetJpnAData_46()
    End Sub

    ''' <summary>
    ''' Fills JpnA_Data_93, JpnA_Data_93_2, JpnA_Data_94, JpnA_Data_94_2, 500 slots each, then hands on
    ''' to SetJpnAData_48. The entries of these blocks are held nowhere in the program, so every slot is
    ''' an empty string and the chain still runs to its end.
    ''' </summary>
    Public Sub SetJpnAData_47()
        Dim i As Integer
        ReDim JpnA_Data_93(499)
        ReDim JpnA_Data_93_2(499)
        ReDim JpnA_Data_94(499)
        ReDim JpnA_Data_94_2(499)
        For i = 0 To 499
            JpnA_Data_93(i) = ""
            JpnA_Data_93_2(i) = ""
            JpnA_Data_94(i) = ""
            JpnA_Data_94_2(i) = ""
        Next i

        Call SetJpnAData_48()
    End Sub

    ''' <summary>
    ''' Fills JpnA_Data_101, JpnA_Data_101_2, JpnA_Data_102, JpnA_Data_102_2, 500 slots each, then hands
    ''' on to SetJpnAData_52. The entries of these blocks are held nowhere in the program, so every slot
    ''' is an empty string and the chain still runs to its end.
    ''' </summary>
    Public Sub SetJpnAData_51()
        Dim i As Integer
        ReDim JpnA_Data_101(499)
        ReDim JpnA_Data_101_2(499)
        ReDim JpnA_Data_102(499)
        ReDim JpnA_Data_102_2(499)
        For i = 0 To 499
            JpnA_Data_101(i) = ""
            JpnA_Data_101_2(i) = ""
            JpnA_Data_102(i) = ""
            JpnA_Data_102_2(i) = ""
        Next i

        Call SetJpnAData_52()
    End Sub

    ''' <summary>
    ''' Ends the chain: fills JpnA_Data_109, the last block, with 500 empty strings, because its entries
    ''' are held nowhere in the program.
    ''' </summary>
    Public Sub SetJpnAData_55()
        Dim i As Integer
        ReDim JpnA_Data_109(499)
        For i = 0 To 499
            JpnA_Data_109(i) = ""
        Next i
    End Sub
End Module

Partial Module Module16
    ''' <summary>
    ''' Fills ChnData_19 and ChnData_20, 1000 slots each, then hands on to SetChnData_11. The
    ''' glosses of EngData_19 and EngData_20 are held nowhere in the program, so every slot is an
    ''' empty string, index-aligned with its English word, and the chain still runs to its end.
    ''' </summary>
    Sub SetChnData_10()
        Dim i As Integer
        ReDim ChnData_19(999)
        ReDim ChnData_20(999)
        For i = 0 To 999
            ChnData_19(i) = ""
            ChnData_20(i) = ""
        Next i

        Call SetChnData_11()
    End Sub
End Module

Partial Module Module15
    ''' <summary>
    ''' Fills EngData_3 and EngData_4, 1000 slots each, then hands on to SetEngData_3. The words of
    ''' these two blocks (between "aeromedicine" and "amortization") are held nowhere in the
    ''' program, so every slot is an empty string: the readers loop over all 1000 slots and find
    ''' nothing here, and the chain still runs to its end.
    ''' </summary>
    Public Sub SetEngData_2()
        Dim i As Integer
        ReDim EngData_3(999)
        ReDim EngData_4(999)
        For i = 0 To 999
            EngData_3(i) = ""
            EngData_4(i) = ""
        Next i

        Call SetEngData_3()
    End Sub
End Module

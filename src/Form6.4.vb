Partial Friend Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills T1 to T8, then calls SetT2. The characters of 1 to 22 strokes are held nowhere in the
    ''' program, so each of these tables is a single empty entry: SetList2 always reads index 0,
    ''' and the chain still runs on to SetT7, which fills T23 and up.
    ''' </summary>
    Public Sub SetT1()
        T1 = New Object() {""}
        T2 = New Object() {""}
        T3 = New Object() {""}
        T4 = New Object() {""}
        T5 = New Object() {""}
        T6 = New Object() {""}
        T7 = New Object() {""}
        T8 = New Object() {""}
        SetT2()
    End Sub

    ''' <summary>
    ''' Fills T9 and T10 (a single empty entry each, like SetT1's), then calls SetT3.
    ''' </summary>
    Public Sub SetT2()
        T9 = New Object() {""}
        T10 = New Object() {""}
        SetT3()
    End Sub

    ''' <summary>
    ''' Fills T11 and T12 (a single empty entry each, like SetT1's), then calls SetT4.
    ''' </summary>
    Public Sub SetT3()
        T11 = New Object() {""}
        T12 = New Object() {""}
        SetT4()
    End Sub

    ''' <summary>
    ''' Fills T13 and T14 (a single empty entry each, like SetT1's), then calls SetT5.
    ''' </summary>
    Public Sub SetT4()
        T13 = New Object() {""}
        T14 = New Object() {""}
        SetT5()
    End Sub

    ''' <summary>
    ''' Fills T15, T16 and T17 (a single empty entry each, like SetT1's), then calls SetT6.
    ''' </summary>
    Public Sub SetT5()
        T15 = New Object() {""}
        T16 = New Object() {""}
        T17 = New Object() {""}
        SetT6()
    End Sub

    ''' <summary>
    ''' Fills T18 to T22 (a single empty entry each, like SetT1's), then calls SetT7.
    ''' </summary>
    Public Sub SetT6()
        T18 = New Object() {""}
        T19 = New Object() {""}
        T20 = New Object() {""}
        T21 = New Object() {""}
        T22 = New Object() {""}
        SetT7()
    End Sub
End Class

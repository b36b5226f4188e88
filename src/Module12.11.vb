' Maps the counter TOP_Ch5CodecmpCount to one of fifteen fixed pairs and writes that pair into
' TOP_ChCodeX5_1 and TOP_ChCodeX5_2, so callers must set the counter before calling and then read
' both outputs.
Partial Module Module12
    ''' <summary>
    ''' Any counter value outside 1 to 15 matches no branch, so both outputs keep whatever they held
    ''' before.
    ''' </summary>
    Public Sub TOP_CmpCh5Code()
        ' Each branch exits at once after assigning, so only the first matching value is ever
        ' applied.
        If TOP_Ch5CodecmpCount = 1 Then TOP_ChCodeX5_1 = Ch9 : TOP_ChCodeX5_2 = Ch9_Code1 : Exit Sub
        If TOP_Ch5CodecmpCount = 2 Then TOP_ChCodeX5_1 = Ch9_2 : TOP_ChCodeX5_2 = Ch9_Code2 : Exit Sub
        If TOP_Ch5CodecmpCount = 3 Then TOP_ChCodeX5_1 = Ch8 : TOP_ChCodeX5_2 = Ch8_Code1 : Exit Sub
        If TOP_Ch5CodecmpCount = 4 Then TOP_ChCodeX5_1 = Ch8_2 : TOP_ChCodeX5_2 = Ch8_Code2 : Exit Sub
        If TOP_Ch5CodecmpCount = 5 Then TOP_ChCodeX5_1 = Ch7 : TOP_ChCodeX5_2 = Ch7_Code1 : Exit Sub
        If TOP_Ch5CodecmpCount = 6 Then TOP_ChCodeX5_1 = Ch7_2 : TOP_ChCodeX5_2 = Ch7_Code2 : Exit Sub
        If TOP_Ch5CodecmpCount = 7 Then TOP_ChCodeX5_1 = Ch7_3 : TOP_ChCodeX5_2 = Ch7_Code3 : Exit Sub
        ' For example, a counter of 8 yields Ch6 and Ch6_Code1.
        If TOP_Ch5CodecmpCount = 8 Then TOP_ChCodeX5_1 = Ch6 : TOP_ChCodeX5_2 = Ch6_Code1 : Exit Sub
        If TOP_Ch5CodecmpCount = 9 Then TOP_ChCodeX5_1 = Ch6_2 : TOP_ChCodeX5_2 = Ch6_Code2 : Exit Sub
        If TOP_Ch5CodecmpCount = 10 Then TOP_ChCodeX5_1 = Ch6_3 : TOP_ChCodeX5_2 = Ch6_Code3 : Exit Sub
        If TOP_Ch5CodecmpCount = 11 Then TOP_ChCodeX5_1 = Ch5_1 : TOP_ChCodeX5_2 = Ch5_Code1 : Exit Sub
        If TOP_Ch5CodecmpCount = 12 Then TOP_ChCodeX5_1 = Ch5_2 : TOP_ChCodeX5_2 = Ch5_Code2 : Exit Sub
        If TOP_Ch5CodecmpCount = 13 Then TOP_ChCodeX5_1 = Ch5_3 : TOP_ChCodeX5_2 = Ch5_Code3 : Exit Sub
        If TOP_Ch5CodecmpCount = 14 Then TOP_ChCodeX5_1 = Ch5_4 : TOP_ChCodeX5_2 = Ch5_Code4 : Exit Sub
        If TOP_Ch5CodecmpCount = 15 Then TOP_ChCodeX5_1 = Ch5_5 : TOP_ChCodeX5_2 = Ch5_Code5 : Exit Sub
    End Sub
End Module

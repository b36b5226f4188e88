' Chooses which prebuilt tables six shared TOP_ module variables refer to, based on the single
' Zhuyin (Bopomofo) symbol held in First_Code. TOP_CmpChCode runs an If/ElseIf chain over the
' symbols and, on the first match, assigns three pairs: a Ch2 pair to TOP_ChX and TOP_ChX2, a Ch3
' pair to TOP_ChCodeX and TOP_ChCodeX2, and a Ch4 pair to TOP_ChCodeX_1 and TOP_ChCodeX_2. A
' symbol with no data at some level gets one-element arrays holding an empty string for that
' level. First_Code must be set before the call, and the six variables are module state, so their
' values last until the next call.
Partial Module Module12




    ''' <summary>
    ''' At most one branch runs. If First_Code holds none of the listed symbols, such as a Latin
    ''' letter or a two-character string, no branch matches and all six variables keep what the
    ''' previous call left in them. Within every branch, a table and its Code companion share the
    ''' same suffix, so the pairs stay aligned.
    ''' </summary>
    Public Sub TOP_CmpChCode()

        ' An empty First_Code resets all six variables to a one-element array whose only item is
        ' "". Index 0 then still holds a value, and the variables stop referring to the tables of
        ' the previous symbol.
        If First_Code = "" Then
            TOP_ChX = New Object() {""}
            TOP_ChX2 = New Object() {""}
            TOP_ChCodeX = New Object() {""}
            TOP_ChCodeX2 = New Object() {""}

            TOP_ChCodeX_1 = New Object() {""}
            TOP_ChCodeX_2 = New Object() {""}

        ElseIf First_Code = "ㄅ" Then
            ' Each numeric suffix is a running count of the symbols that have data at that level,
            ' not a fixed code per symbol. From ㄅ through ㄩ, the Ch2, Ch3 and Ch4 suffixes all
            ' equal the symbol's position, 1 to 24. Further down they drift apart, so check all
            ' three counts when adding or reordering a branch.
            TOP_ChX = Ch2_1
            TOP_ChX2 = Ch2_Code1
            TOP_ChCodeX = Ch3_1
            TOP_ChCodeX2 = Ch3_Code1

            TOP_ChCodeX_1 = Ch4_1
            TOP_ChCodeX_2 = Ch4_Code1

        ElseIf First_Code = "ㄆ" Then
            TOP_ChX = Ch2_2
            TOP_ChX2 = Ch2_Code2
            TOP_ChCodeX = Ch3_2
            TOP_ChCodeX2 = Ch3_Code2

            TOP_ChCodeX_1 = Ch4_2
            TOP_ChCodeX_2 = Ch4_Code2

        ElseIf First_Code = "ㄇ" Then
            TOP_ChX = Ch2_3
            TOP_ChX2 = Ch2_Code3
            TOP_ChCodeX = Ch3_3
            TOP_ChCodeX2 = Ch3_Code3

            TOP_ChCodeX_1 = Ch4_3
            TOP_ChCodeX_2 = Ch4_Code3

        ElseIf First_Code = "ㄈ" Then
            TOP_ChX = Ch2_4
            TOP_ChX2 = Ch2_Code4
            TOP_ChCodeX = Ch3_4
            TOP_ChCodeX2 = Ch3_Code4

            TOP_ChCodeX_1 = Ch4_4
            TOP_ChCodeX_2 = Ch4_Code4

        ElseIf First_Code = "ㄉ" Then
            TOP_ChX = Ch2_5
            TOP_ChX2 = Ch2_Code5
            TOP_ChCodeX = Ch3_5
            TOP_ChCodeX2 = Ch3_Code5

            TOP_ChCodeX_1 = Ch4_5
            TOP_ChCodeX_2 = Ch4_Code5

        ElseIf First_Code = "ㄊ" Then
            TOP_ChX = Ch2_6
            TOP_ChX2 = Ch2_Code6
            TOP_ChCodeX = Ch3_6
            TOP_ChCodeX2 = Ch3_Code6

            TOP_ChCodeX_1 = Ch4_6
            TOP_ChCodeX_2 = Ch4_Code6

        ElseIf First_Code = "ㄋ" Then
            TOP_ChX = Ch2_7
            TOP_ChX2 = Ch2_Code7
            TOP_ChCodeX = Ch3_7
            TOP_ChCodeX2 = Ch3_Code7

            TOP_ChCodeX_1 = Ch4_7
            TOP_ChCodeX_2 = Ch4_Code7

        ElseIf First_Code = "ㄌ" Then
            TOP_ChX = Ch2_8
            TOP_ChX2 = Ch2_Code8
            TOP_ChCodeX = Ch3_8
            TOP_ChCodeX2 = Ch3_Code8

            TOP_ChCodeX_1 = Ch4_8
            TOP_ChCodeX_2 = Ch4_Code8

        ElseIf First_Code = "ㄍ" Then
            TOP_ChX = Ch2_9
            TOP_ChX2 = Ch2_Code9
            TOP_ChCodeX = Ch3_9
            TOP_ChCodeX2 = Ch3_Code9

            TOP_ChCodeX_1 = Ch4_9
            TOP_ChCodeX_2 = Ch4_Code9

        ElseIf First_Code = "ㄎ" Then
            TOP_ChX = Ch2_10
            TOP_ChX2 = Ch2_Code10
            TOP_ChCodeX = Ch3_10
            TOP_ChCodeX2 = Ch3_Code10

            TOP_ChCodeX_1 = Ch4_10
            TOP_ChCodeX_2 = Ch4_Code10

        ElseIf First_Code = "ㄏ" Then
            TOP_ChX = Ch2_11
            TOP_ChX2 = Ch2_Code11
            TOP_ChCodeX = Ch3_11
            TOP_ChCodeX2 = Ch3_Code11

            TOP_ChCodeX_1 = Ch4_11
            TOP_ChCodeX_2 = Ch4_Code11

        ElseIf First_Code = "ㄐ" Then
            TOP_ChX = Ch2_12
            TOP_ChX2 = Ch2_Code12
            TOP_ChCodeX = Ch3_12
            TOP_ChCodeX2 = Ch3_Code12

            TOP_ChCodeX_1 = Ch4_12
            TOP_ChCodeX_2 = Ch4_Code12

        ElseIf First_Code = "ㄑ" Then
            TOP_ChX = Ch2_13
            TOP_ChX2 = Ch2_Code13
            TOP_ChCodeX = Ch3_13
            TOP_ChCodeX2 = Ch3_Code13

            TOP_ChCodeX_1 = Ch4_13
            TOP_ChCodeX_2 = Ch4_Code13

        ElseIf First_Code = "ㄒ" Then
            TOP_ChX = Ch2_14
            TOP_ChX2 = Ch2_Code14
            TOP_ChCodeX = Ch3_14
            TOP_ChCodeX2 = Ch3_Code14

            TOP_ChCodeX_1 = Ch4_14
            TOP_ChCodeX_2 = Ch4_Code14

        ElseIf First_Code = "ㄓ" Then
            TOP_ChX = Ch2_15
            TOP_ChX2 = Ch2_Code15
            TOP_ChCodeX = Ch3_15
            TOP_ChCodeX2 = Ch3_Code15

            TOP_ChCodeX_1 = Ch4_15
            TOP_ChCodeX_2 = Ch4_Code15

        ElseIf First_Code = "ㄔ" Then
            TOP_ChX = Ch2_16
            TOP_ChX2 = Ch2_Code16
            TOP_ChCodeX = Ch3_16
            TOP_ChCodeX2 = Ch3_Code16

            TOP_ChCodeX_1 = Ch4_16
            TOP_ChCodeX_2 = Ch4_Code16

        ElseIf First_Code = "ㄕ" Then
            TOP_ChX = Ch2_17
            TOP_ChX2 = Ch2_Code17
            TOP_ChCodeX = Ch3_17
            TOP_ChCodeX2 = Ch3_Code17

            TOP_ChCodeX_1 = Ch4_17
            TOP_ChCodeX_2 = Ch4_Code17

        ElseIf First_Code = "ㄖ" Then
            TOP_ChX = Ch2_18
            TOP_ChX2 = Ch2_Code18
            TOP_ChCodeX = Ch3_18
            TOP_ChCodeX2 = Ch3_Code18

            TOP_ChCodeX_1 = Ch4_18
            TOP_ChCodeX_2 = Ch4_Code18

        ElseIf First_Code = "ㄗ" Then
            TOP_ChX = Ch2_19
            TOP_ChX2 = Ch2_Code19
            TOP_ChCodeX = Ch3_19
            TOP_ChCodeX2 = Ch3_Code19

            TOP_ChCodeX_1 = Ch4_19
            TOP_ChCodeX_2 = Ch4_Code19

        ElseIf First_Code = "ㄘ" Then
            TOP_ChX = Ch2_20
            TOP_ChX2 = Ch2_Code20
            TOP_ChCodeX = Ch3_20
            TOP_ChCodeX2 = Ch3_Code20

            TOP_ChCodeX_1 = Ch4_20
            TOP_ChCodeX_2 = Ch4_Code20

        ElseIf First_Code = "ㄙ" Then
            TOP_ChX = Ch2_21
            TOP_ChX2 = Ch2_Code21
            TOP_ChCodeX = Ch3_21
            TOP_ChCodeX2 = Ch3_Code21

            TOP_ChCodeX_1 = Ch4_21
            TOP_ChCodeX_2 = Ch4_Code21

        ElseIf First_Code = "ㄧ" Then
            TOP_ChX = Ch2_22
            TOP_ChX2 = Ch2_Code22
            TOP_ChCodeX = Ch3_22
            TOP_ChCodeX2 = Ch3_Code22

            TOP_ChCodeX_1 = Ch4_22
            TOP_ChCodeX_2 = Ch4_Code22

        ElseIf First_Code = "ㄨ" Then
            TOP_ChX = Ch2_23
            TOP_ChX2 = Ch2_Code23
            TOP_ChCodeX = Ch3_23
            TOP_ChCodeX2 = Ch3_Code23

            TOP_ChCodeX_1 = Ch4_23
            TOP_ChCodeX_2 = Ch4_Code23

        ElseIf First_Code = "ㄩ" Then
            TOP_ChX = Ch2_24
            TOP_ChX2 = Ch2_Code24
            TOP_ChCodeX = Ch3_24
            TOP_ChCodeX2 = Ch3_Code24

            TOP_ChCodeX_1 = Ch4_24
            TOP_ChCodeX_2 = Ch4_Code24

        ElseIf First_Code = "ㄚ" Then
            TOP_ChX = Ch2_25
            TOP_ChX2 = Ch2_Code25
            TOP_ChCodeX = Ch3_25
            TOP_ChCodeX2 = Ch3_Code25

            TOP_ChCodeX_1 = Ch4_25
            TOP_ChCodeX_2 = Ch4_Code25

        ElseIf First_Code = "ㄛ" Then
            TOP_ChX = Ch2_26
            TOP_ChX2 = Ch2_Code26
            TOP_ChCodeX = Ch3_26
            TOP_ChCodeX2 = Ch3_Code26

            ' ㄛ has Ch2 and Ch3 tables but no Ch4 table, so only the last pair is reset to the
            ' empty one-element array. It takes Ch2/Ch3 suffix 26 and uses up no Ch4 number, so
            ' from here on the Ch4 suffix runs one behind the Ch2/Ch3 suffix.
            TOP_ChCodeX_1 = New Object() {""}
            TOP_ChCodeX_2 = New Object() {""}

        ElseIf First_Code = "ㄜ" Then
            ' Worked count: ㄜ is the 27th symbol with Ch2/Ch3 data but only the 26th with Ch4
            ' data, which gives Ch2_27 and Ch3_27 beside Ch4_26.
            TOP_ChX = Ch2_27
            TOP_ChX2 = Ch2_Code27
            TOP_ChCodeX = Ch3_27
            TOP_ChCodeX2 = Ch3_Code27

            TOP_ChCodeX_1 = Ch4_26
            TOP_ChCodeX_2 = Ch4_Code26

        ElseIf First_Code = "ㄝ" Then
            ' ㄝ has no tables at any level, so all six variables are reset and it takes no suffix
            ' at any level. The next symbol with data, ㄞ, therefore continues at Ch2_28 and Ch4_27
            ' rather than 29 and 28.
            TOP_ChX = New Object() {""}
            TOP_ChX2 = New Object() {""}
            TOP_ChCodeX = New Object() {""}
            TOP_ChCodeX2 = New Object() {""}

            TOP_ChCodeX_1 = New Object() {""}
            TOP_ChCodeX_2 = New Object() {""}

        ElseIf First_Code = "ㄞ" Then
            TOP_ChX = Ch2_28
            TOP_ChX2 = Ch2_Code28
            TOP_ChCodeX = Ch3_28
            TOP_ChCodeX2 = Ch3_Code28

            TOP_ChCodeX_1 = Ch4_27
            TOP_ChCodeX_2 = Ch4_Code27

        ElseIf First_Code = "ㄟ" Then
            ' ㄟ is handled like ㄝ: everything is reset and no suffix is taken. ㄠ after it
            ' continues at Ch2_29/Ch3_29 with Ch4_28.
            TOP_ChX = New Object() {""}
            TOP_ChX2 = New Object() {""}
            TOP_ChCodeX = New Object() {""}
            TOP_ChCodeX2 = New Object() {""}

            TOP_ChCodeX_1 = New Object() {""}
            TOP_ChCodeX_2 = New Object() {""}

        ElseIf First_Code = "ㄠ" Then
            TOP_ChX = Ch2_29
            TOP_ChX2 = Ch2_Code29
            TOP_ChCodeX = Ch3_29
            TOP_ChCodeX2 = Ch3_Code29

            TOP_ChCodeX_1 = Ch4_28
            TOP_ChCodeX_2 = Ch4_Code28

        ElseIf First_Code = "ㄡ" Then
            ' From ㄡ through ㄤ the suffixes rise by one per symbol at both levels, keeping the gap
            ' of one: ㄡ 30/29, ㄢ 31/30, ㄣ 32/31, ㄤ 33/32.
            TOP_ChX = Ch2_30
            TOP_ChX2 = Ch2_Code30
            TOP_ChCodeX = Ch3_30
            TOP_ChCodeX2 = Ch3_Code30

            TOP_ChCodeX_1 = Ch4_29
            TOP_ChCodeX_2 = Ch4_Code29

        ElseIf First_Code = "ㄢ" Then
            TOP_ChX = Ch2_31
            TOP_ChX2 = Ch2_Code31
            TOP_ChCodeX = Ch3_31
            TOP_ChCodeX2 = Ch3_Code31

            TOP_ChCodeX_1 = Ch4_30
            TOP_ChCodeX_2 = Ch4_Code30

        ElseIf First_Code = "ㄣ" Then
            TOP_ChX = Ch2_32
            TOP_ChX2 = Ch2_Code32
            TOP_ChCodeX = Ch3_32
            TOP_ChCodeX2 = Ch3_Code32

            TOP_ChCodeX_1 = Ch4_31
            TOP_ChCodeX_2 = Ch4_Code31

        ElseIf First_Code = "ㄤ" Then
            TOP_ChX = Ch2_33
            TOP_ChX2 = Ch2_Code33
            TOP_ChCodeX = Ch3_33
            TOP_ChCodeX2 = Ch3_Code33

            TOP_ChCodeX_1 = Ch4_32
            TOP_ChCodeX_2 = Ch4_Code32

        ElseIf First_Code = "ㄥ" Then
            ' ㄥ is another symbol with no data at any level, so all six variables are reset and no
            ' suffix is taken.
            TOP_ChX = New Object() {""}
            TOP_ChX2 = New Object() {""}
            TOP_ChCodeX = New Object() {""}
            TOP_ChCodeX2 = New Object() {""}

            TOP_ChCodeX_1 = New Object() {""}
            TOP_ChCodeX_2 = New Object() {""}

        ElseIf First_Code = "ㄦ" Then
            ' ㄦ is the last branch and uses the highest suffixes, Ch2_34/Ch3_34 and Ch4_33. The
            ' chain therefore refers to Ch2 and Ch3 tables numbered 1 to 34 and Ch4 tables
            ' numbered 1 to 33. No Else follows this branch.
            TOP_ChX = Ch2_34
            TOP_ChX2 = Ch2_Code34
            TOP_ChCodeX = Ch3_34
            TOP_ChCodeX2 = Ch3_Code34

            TOP_ChCodeX_1 = Ch4_33
            TOP_ChCodeX_2 = Ch4_Code33
        End If
    End Sub


End Module

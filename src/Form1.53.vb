' Puts one of 97 numbered fields into the shared field DATAXX and then calls W01, and every
' routine here follows that order. Z0 always assigns DATAX0 and, after W01 returns, sets Label2's
' text from CWORD9. Z1 through Z96 each choose between two fields with the routine's own number:
' DATAXn when DATALESS_cmp equals 0, and DATALESSn for any other value. The choice depends only on
' DATALESS_cmp at the moment of the call, so changing that flag between two calls changes which
' field of the pair the next call picks. No routine returns a value; their effect goes only
' through DATAXX, W01 and, for Z0, Label2.
Imports Microsoft.Win32
Imports System.Math

Partial Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Unlike Z1 through Z96, Z0 tests no flag: it assigns DATAX0 whatever DATALESS_cmp holds,
    ''' because it has no DATALESS branch.
    ''' </summary>
    Sub Z0()
        DATAXX = DATAX0
        ' DATAXX is set before this call, so if W01 reads DATAXX it works on DATAX0.
        W01()

        ' Label2 is written only after W01 returns, so if W01 also changes Label2.Text, CWORD9 is
        ' the text left showing.
        Label2.Text = CWORD9

    End Sub

    ''' <summary>
    ''' Sets the pattern that Z2 through Z96 repeat: test DATALESS_cmp, assign the field with this
    ''' routine's number from the chosen family to DATAXX, then call W01.
    ''' </summary>
    Sub Z1()
        ' Only an exact 0 takes this branch. For example, 0 picks DATAX1, while 1 or -1 go to the
        ' Else and pick DATALESS1.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX1
        Else
            DATAXX = DATALESS1
        End If

        ' Both branches lead here, so W01 runs exactly once per call, whichever field was chosen.
        W01()

    End Sub

    ''' <summary>
    ''' Trace: DATALESS_cmp = 0 gives DATAXX = DATAX2, and DATALESS_cmp = 3 gives DATAXX =
    ''' DATALESS2.
    ''' </summary>
    Sub Z2()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX2
        Else
            DATAXX = DATALESS2
        End If

        W01()

    End Sub

    Sub Z3()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX3
        Else
            DATAXX = DATALESS3
        End If

        W01()

    End Sub

    ''' <summary>
    ''' Negative flags count as nonzero, so DATALESS_cmp = -2 makes DATAXX take DATALESS4.
    ''' </summary>
    Sub Z4()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX4
        Else
            DATAXX = DATALESS4
        End If

        W01()

    End Sub

    ''' <summary>
    ''' Calling Z5 twice with the flag unchanged makes the same assignment both times, and W01 runs
    ''' twice.
    ''' </summary>
    Sub Z5()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX5
        Else
            DATAXX = DATALESS5
        End If

        W01()

    End Sub

    Sub Z6()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX6
        Else
            DATAXX = DATALESS6
        End If

        W01()

    End Sub

    ''' <summary>
    ''' The numeral in both branches matches the routine's own number, here 7. A renumbered routine
    ''' must keep all three in step.
    ''' </summary>
    Sub Z7()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX7
        Else
            DATAXX = DATALESS7
        End If

        W01()

    End Sub

    Sub Z8()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX8
        Else
            DATAXX = DATALESS8
        End If

        W01()

    End Sub

    ''' <summary>
    ''' With the flag at 0, DATAXX takes DATAX9; with any other value, it takes DATALESS9.
    ''' </summary>
    Sub Z9()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX9
        Else
            DATAXX = DATALESS9
        End If

        W01()

    End Sub

    ''' <summary>
    ''' Z10 follows the same order as Z1, and W01 never runs before DATAXX has been set.
    ''' </summary>
    Sub Z10()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX10
        Else
            DATAXX = DATALESS10
        End If

        W01()

    End Sub

    Sub Z11()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX11
        Else
            DATAXX = DATALESS11
        End If

        W01()

    End Sub

    Sub Z12()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX12
        Else
            DATAXX = DATALESS12
        End If

        W01()

    End Sub

    ''' <summary>
    ''' Flag 0 selects DATAX13, and flag 5 selects DATALESS13, before W01 runs.
    ''' </summary>
    Sub Z13()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX13
        Else
            DATAXX = DATALESS13
        End If

        W01()

    End Sub

    Sub Z14()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX14
        Else
            DATAXX = DATALESS14
        End If

        W01()

    End Sub

    Sub Z15()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX15
        Else
            DATAXX = DATALESS15
        End If

        W01()

    End Sub

    ''' <summary>
    ''' DATALESS_cmp is read once per call, so a later change to it has no effect on an assignment
    ''' already made.
    ''' </summary>
    Sub Z16()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX16
        Else
            DATAXX = DATALESS16
        End If

        W01()

    End Sub

    Sub Z17()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX17
        Else
            DATAXX = DATALESS17
        End If

        W01()

    End Sub

    Sub Z18()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX18
        Else
            DATAXX = DATALESS18
        End If

        W01()

    End Sub

    Sub Z19()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX19
        Else
            DATAXX = DATALESS19
        End If

        W01()

    End Sub

    ''' <summary>
    ''' In Z20, the blank line before the test does not change the behaviour: flag 0 gives DATAX20,
    ''' and otherwise DATALESS20.
    ''' </summary>
    Sub Z20()

        If DATALESS_cmp = 0 Then
            DATAXX = DATAX20
        Else
            DATAXX = DATALESS20
        End If

        W01()

    End Sub

    Sub Z21()

        If DATALESS_cmp = 0 Then
            DATAXX = DATAX21
        Else
            DATAXX = DATALESS21
        End If

        W01()

    End Sub

    ''' <summary>
    ''' Trace: DATALESS_cmp = 1 sends control to the Else, so DATAXX takes DATALESS22 and then W01
    ''' runs.
    ''' </summary>
    Sub Z22()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX22
        Else
            DATAXX = DATALESS22
        End If

        W01()

    End Sub

    Sub Z23()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX23
        Else
            DATAXX = DATALESS23
        End If

        W01()

    End Sub

    Sub Z24()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX24
        Else
            DATAXX = DATALESS24
        End If

        W01()

    End Sub

    Sub Z25()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX25
        Else
            DATAXX = DATALESS25
        End If

        W01()

    End Sub

    ''' <summary>
    ''' For flag 0, DATAX26 is assigned, and for every nonzero flag, DATALESS26 is assigned.
    ''' </summary>
    Sub Z26()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX26
        Else
            DATAXX = DATALESS26
        End If

        W01()

    End Sub

    Sub Z27()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX27
        Else
            DATAXX = DATALESS27
        End If

        W01()

    End Sub

    Sub Z28()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX28
        Else
            DATAXX = DATALESS28
        End If

        W01()

    End Sub

    Sub Z29()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX29
        Else
            DATAXX = DATALESS29
        End If

        W01()

    End Sub

    ''' <summary>
    ''' The Else covers every value other than 0, so the DATALESS family is the default whenever the
    ''' flag is set at all.
    ''' </summary>
    Sub Z30()

        If DATALESS_cmp = 0 Then
            DATAXX = DATAX30
        Else
            DATAXX = DATALESS30
        End If

        W01()

    End Sub

    Sub Z31()

        If DATALESS_cmp = 0 Then
            DATAXX = DATAX31
        Else
            DATAXX = DATALESS31
        End If

        W01()

    End Sub

    Sub Z32()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX32
        Else
            DATAXX = DATALESS32
        End If

        W01()

    End Sub

    Sub Z33()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX33
        Else
            DATAXX = DATALESS33
        End If

        W01()

    End Sub

    ''' <summary>
    ''' With the flag at 0, DATAXX takes DATAX34; at 4, it takes DATALESS34; W01 follows in both
    ''' cases.
    ''' </summary>
    Sub Z34()

        If DATALESS_cmp = 0 Then
            DATAXX = DATAX34
        Else
            DATAXX = DATALESS34
        End If

        W01()

    End Sub

    Sub Z35()

        If DATALESS_cmp = 0 Then
            DATAXX = DATAX35
        Else
            DATAXX = DATALESS35
        End If

        W01()

    End Sub

    Sub Z36()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX36
        Else
            DATAXX = DATALESS36
        End If

        W01()

    End Sub

    Sub Z37()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX37
        Else
            DATAXX = DATALESS37
        End If

        W01()

    End Sub

    ''' <summary>
    ''' The assignment comes first, so a W01 that reads DATAXX sees the entry for 38, not the one
    ''' from the previous call.
    ''' </summary>
    Sub Z38()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX38
        Else
            DATAXX = DATALESS38
        End If

        W01()

    End Sub

    Sub Z39()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX39
        Else
            DATAXX = DATALESS39
        End If

        W01()

    End Sub

    Sub Z40()

        If DATALESS_cmp = 0 Then
            DATAXX = DATAX40
        Else
            DATAXX = DATALESS40
        End If

        W01()

    End Sub

    Sub Z41()

        If DATALESS_cmp = 0 Then
            DATAXX = DATAX41
        Else
            DATAXX = DATALESS41
        End If

        W01()

    End Sub

    ''' <summary>
    ''' Trace: flag 0 gives DATAX42, and flag -1 gives DATALESS42.
    ''' </summary>
    Sub Z42()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX42
        Else
            DATAXX = DATALESS42
        End If

        W01()

    End Sub

    Sub Z43()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX43
        Else
            DATAXX = DATALESS43
        End If

        W01()

    End Sub

    Sub Z44()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX44
        Else
            DATAXX = DATALESS44
        End If

        W01()

    End Sub

    Sub Z45()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX45
        Else
            DATAXX = DATALESS45
        End If

        W01()

    End Sub

    ''' <summary>
    ''' Calling Z46 and then Z47 leaves DATAXX holding the field for 47, since each call replaces
    ''' the previous value.
    ''' </summary>
    Sub Z46()

        If DATALESS_cmp = 0 Then
            DATAXX = DATAX46
        Else
            DATAXX = DATALESS46
        End If

        W01()

    End Sub

    Sub Z47()

        If DATALESS_cmp = 0 Then
            DATAXX = DATAX47
        Else
            DATAXX = DATALESS47
        End If

        W01()

    End Sub

    Sub Z48()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX48
        Else
            DATAXX = DATALESS48
        End If

        W01()

    End Sub

    Sub Z49()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX49
        Else
            DATAXX = DATALESS49
        End If

        W01()

    End Sub

    ''' <summary>
    ''' With DATALESS_cmp = 0, DATAXX takes DATAX50; any other value selects DATALESS50.
    ''' </summary>
    Sub Z50()

        If DATALESS_cmp = 0 Then
            DATAXX = DATAX50
        Else
            DATAXX = DATALESS50
        End If

        W01()

    End Sub

    Sub Z51()

        If DATALESS_cmp = 0 Then
            DATAXX = DATAX51
        Else
            DATAXX = DATALESS51
        End If

        W01()

    End Sub

    Sub Z52()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX52
        Else
            DATAXX = DATALESS52
        End If

        W01()

    End Sub

    Sub Z53()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX53
        Else
            DATAXX = DATALESS53
        End If

        W01()

    End Sub

    ''' <summary>
    ''' The flag test is the same equality check as in Z1, so 0 alone picks DATAX54.
    ''' </summary>
    Sub Z54()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX54
        Else
            DATAXX = DATALESS54
        End If

        W01()

    End Sub

    Sub Z55()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX55
        Else
            DATAXX = DATALESS55
        End If

        W01()

    End Sub

    Sub Z56()

        If DATALESS_cmp = 0 Then
            DATAXX = DATAX56
        Else
            DATAXX = DATALESS56
        End If

        W01()

    End Sub

    Sub Z57()

        If DATALESS_cmp = 0 Then
            DATAXX = DATAX57
        Else
            DATAXX = DATALESS57
        End If

        W01()

    End Sub

    ''' <summary>
    ''' Trace: flag 2 skips the first branch, so DATAXX takes DATALESS58 before W01.
    ''' </summary>
    Sub Z58()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX58
        Else
            DATAXX = DATALESS58
        End If

        W01()

    End Sub

    Sub Z59()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX59
        Else
            DATAXX = DATALESS59
        End If

        W01()

    End Sub

    Sub Z60()

        If DATALESS_cmp = 0 Then
            DATAXX = DATAX60
        Else
            DATAXX = DATALESS60
        End If

        W01()

    End Sub

    Sub Z61()

        If DATALESS_cmp = 0 Then
            DATAXX = DATAX61
        Else
            DATAXX = DATALESS61
        End If

        W01()

    End Sub

    ''' <summary>
    ''' With the flag at 0, DATAXX takes DATAX62; otherwise, it takes DATALESS62.
    ''' </summary>
    Sub Z62()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX62
        Else
            DATAXX = DATALESS62
        End If

        W01()

    End Sub

    Sub Z63()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX63
        Else
            DATAXX = DATALESS63
        End If

        W01()

    End Sub

    Sub Z64()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX64
        Else
            DATAXX = DATALESS64
        End If

        W01()

    End Sub

    Sub Z65()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX65
        Else
            DATAXX = DATALESS65
        End If

        W01()

    End Sub

    ''' <summary>
    ''' Z66 changes only DATAXX before W01; it does not touch DATALESS_cmp, so the next routine sees
    ''' the same flag.
    ''' </summary>
    Sub Z66()

        If DATALESS_cmp = 0 Then
            DATAXX = DATAX66
        Else
            DATAXX = DATALESS66
        End If

        W01()

    End Sub

    Sub Z67()

        If DATALESS_cmp = 0 Then
            DATAXX = DATAX67
        Else
            DATAXX = DATALESS67
        End If

        W01()

    End Sub

    Sub Z68()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX68
        Else
            DATAXX = DATALESS68
        End If

        W01()

    End Sub

    Sub Z69()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX69
        Else
            DATAXX = DATALESS69
        End If

        W01()

    End Sub

    ''' <summary>
    ''' Trace: flag 0 gives DATAX70, and flag 9 gives DATALESS70.
    ''' </summary>
    Sub Z70()

        If DATALESS_cmp = 0 Then
            DATAXX = DATAX70
        Else
            DATAXX = DATALESS70
        End If

        W01()

    End Sub

    Sub Z71()

        If DATALESS_cmp = 0 Then
            DATAXX = DATAX71
        Else
            DATAXX = DATALESS71
        End If

        W01()

    End Sub

    Sub Z72()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX72
        Else
            DATAXX = DATALESS72
        End If

        W01()

    End Sub

    Sub Z73()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX73
        Else
            DATAXX = DATALESS73
        End If

        W01()

    End Sub

    Sub Z74()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX74
        Else
            DATAXX = DATALESS74
        End If

        W01()

    End Sub

    ''' <summary>
    ''' Z75 ends with extra blank lines, but like the others it runs W01 once after the assignment.
    ''' </summary>
    Sub Z75()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX75
        Else
            DATAXX = DATALESS75
        End If

        W01()


    End Sub

    Sub Z76()

        If DATALESS_cmp = 0 Then
            DATAXX = DATAX76
        Else
            DATAXX = DATALESS76
        End If

        W01()

    End Sub

    Sub Z77()

        If DATALESS_cmp = 0 Then
            DATAXX = DATAX77
        Else
            DATAXX = DATALESS77
        End If

        W01()

    End Sub

    Sub Z78()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX78
        Else
            DATAXX = DATALESS78
        End If

        W01()

    End Sub

    ''' <summary>
    ''' Flag 0 selects DATAX79, and any nonzero flag selects DATALESS79.
    ''' </summary>
    Sub Z79()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX79
        Else
            DATAXX = DATALESS79
        End If

        W01()


    End Sub

    Sub Z80()

        If DATALESS_cmp = 0 Then
            DATAXX = DATAX80
        Else
            DATAXX = DATALESS80
        End If

        W01()

    End Sub

    Sub Z81()

        If DATALESS_cmp = 0 Then
            DATAXX = DATAX81
        Else
            DATAXX = DATALESS81
        End If

        W01()

    End Sub

    Sub Z82()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX82
        Else
            DATAXX = DATALESS82
        End If

        W01()

    End Sub

    ''' <summary>
    ''' Trace: with DATALESS_cmp = -3, the Else runs and DATAXX takes DATALESS83.
    ''' </summary>
    Sub Z83()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX83
        Else
            DATAXX = DATALESS83
        End If

        W01()

    End Sub

    Sub Z84()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX84
        Else
            DATAXX = DATALESS84
        End If

        W01()

    End Sub

    Sub Z85()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX85
        Else
            DATAXX = DATALESS85
        End If

        W01()

    End Sub

    Sub Z86()

        If DATALESS_cmp = 0 Then
            DATAXX = DATAX86
        Else
            DATAXX = DATALESS86
        End If

        W01()

    End Sub

    Sub Z87()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX87
        Else
            DATAXX = DATALESS87
        End If

        W01()

    End Sub

    ''' <summary>
    ''' With the flag at 0, DATAXX takes DATAX88; otherwise, it takes DATALESS88.
    ''' </summary>
    Sub Z88()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX88
        Else
            DATAXX = DATALESS88
        End If

        W01()

    End Sub

    Sub Z89()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX89
        Else
            DATAXX = DATALESS89
        End If

        W01()

    End Sub

    Sub Z90()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX90
        Else
            DATAXX = DATALESS90
        End If

        W01()

    End Sub

    Sub Z91()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX91
        Else
            DATAXX = DATALESS91
        End If

        W01()

    End Sub

    ''' <summary>
    ''' Calling Z92 with flag 0 and then with flag 1 makes W01 run twice, first after DATAX92 and
    ''' then after DATALESS92.
    ''' </summary>
    Sub Z92()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX92
        Else
            DATAXX = DATALESS92
        End If

        W01()

    End Sub

    Sub Z93()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX93
        Else
            DATAXX = DATALESS93
        End If

        W01()

    End Sub

    Sub Z94()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX94
        Else
            DATAXX = DATALESS94
        End If

        W01()

    End Sub

    Sub Z95()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX95
        Else
            DATAXX = DATALESS95
        End If

        W01()

    End Sub

    ''' <summary>
    ''' Z96 has the highest number of this group; flag 0 gives DATAX96, and any other value gives
    ''' DATALESS96.
    ''' </summary>
    Sub Z96()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX96
        Else
            DATAXX = DATALESS96
        End If

        ' As in every routine here, W01 is called only after DATAXX has been assigned.
        W01()

    End Sub


End Class

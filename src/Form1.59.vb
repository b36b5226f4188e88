Imports System.Data.SqlClient


Partial Friend Class Form1
    Inherits System.Windows.Forms.Form
#Region "#從418 到 678"


    ''' <summary>
    ''' Every Z routine from here through Z678 follows one pattern. The number in the routine's name
    ''' picks a matching pair of tables: DATAX with that number for the full set, DATALESS with that
    ''' number for the reduced set. When adding or editing a routine, keep all three numbers equal.
    ''' Nothing else ties a table pair to its key combination, so a wrong suffix would quietly
    ''' output another key's candidates.
    ''' </summary>
    Sub Z582()
        '出
        If DATALESS_cmp = 0 Then
            ' Only a DATALESS_cmp of exactly 0 takes the full table. The field is read fresh on
            ' each call, so a mode change takes effect on the next key with no reset here. DATAXX
            ' is replaced outright, not merged, so nothing from the previous selection carries
            ' over.
            DATAXX = DATAX582
        Else
            ' Any mode value other than 0 lands here, negative values included. A third mode would
            ' need its own branch in every one of these routines, because each one makes this
            ' choice on its own.
            DATAXX = DATALESS582
        End If
        ' W01 takes no argument, so it can only see this choice through the shared DATAXX field.
        ' The assignment has to come before the call. If W01 ran first, DATAXX would still hold
        ' whatever table an earlier routine left there. Nothing here checks that the chosen table
        ' is set or holds any entries, so an empty or unset table reaches W01 as it is.
        W01()
    End Sub

    Sub Z583()
        '出
        If DATALESS_cmp = 0 Then
            ' With DATALESS_cmp at 0, a call to Z583 sets DATAXX to DATAX583, and DATAXX keeps
            ' that table after Z583 returns, until the next routine overwrites it.
            DATAXX = DATAX583
        Else
            ' A DATALESS_cmp of 1 and one of -1 both arrive here, so W01 then reads DATALESS583.
            DATAXX = DATALESS583
        End If
        ' Both branches fall through to this one call, so W01 runs exactly once per call to Z583,
        ' whichever table was picked.
        W01()
    End Sub

    ''' <summary>
    ''' Z584 takes no arguments and returns nothing, so a caller sees its effect only through DATAXX
    ''' and whatever W01 does with that field.
    ''' </summary>
    Sub Z584()
        '出
        If DATALESS_cmp = 0 Then
            ' The test only reads DATALESS_cmp, and no routine in this file writes it, so calling
            ' Z584 leaves the mode as it found it.
            DATAXX = DATAX584
        Else
            DATAXX = DATALESS584
        End If
        ' If W01 throws, the exception leaves Z584 with DATAXX already switched to the 584 table,
        ' because the assignment came first and nothing here restores the earlier value.
        W01()
    End Sub

    ''' <summary>
    ''' The routines here do not call one another, so each call to one of them is an independent
    ''' pick-then-run step.
    ''' </summary>
    Sub Z585()
        '出
        If DATALESS_cmp = 0 Then
            ' In this file DATAX585 and DATALESS585 appear only inside Z585, so changing which
            ' tables serve 585 means editing just these two lines.
            DATAXX = DATAX585
        Else
            DATAXX = DATALESS585
        End If
        ' Calling Z585 and then Z586 with the mode left at 0 means W01 reads DATAX585 on the first
        ' run and DATAX586 on the second.
        W01()
    End Sub

    Sub Z586()
        '出
        If DATALESS_cmp = 0 Then
            ' The suffix must match in both branches. Had this line said DATAX687, Z586 would hand
            ' W01 the 687 table in mode 0 but DATALESS586 in every other mode.
            DATAXX = DATAX586
        Else
            DATAXX = DATALESS586
        End If
        W01()
    End Sub

    ''' <summary>
    ''' Z587 keeps no local state. Given the same DATALESS_cmp, it assigns the same table every time
    ''' it is called.
    ''' </summary>
    Sub Z587()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX587
        Else
            DATAXX = DATALESS587
        End If
        ' DATAXX is a single field used by every routine here. If anything reached from W01 called
        ' another Z routine before W01 finished, it would swap the table W01 is reading.
        W01()
    End Sub

    Sub Z588()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX588
        Else
            DATAXX = DATALESS588
        End If
        W01()
    End Sub

    ''' <summary>
    ''' The Else branch takes every non-zero value, so no call leaves DATAXX untouched. After Z589
    ''' it holds either DATAX589 or DATALESS589.
    ''' </summary>
    Sub Z589()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX589
        Else
            DATAXX = DATALESS589
        End If
        W01()
    End Sub

    Sub Z590()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX590
        Else
            ' If the mode is 0 when Z589 runs and 2 when Z590 runs, Z590 lands here, and W01 reads
            ' DATALESS590 after the previous run used DATAX589.
            DATAXX = DATALESS590
        End If
        W01()
    End Sub

    Sub Z591()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX591
        Else
            DATAXX = DATALESS591
        End If
        W01()
    End Sub

    Sub Z592()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX592
        Else
            DATAXX = DATALESS592
        End If
        W01()
    End Sub

    Sub Z593()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX593
        Else
            DATAXX = DATALESS593
        End If
        ' No statement sits between the assignment and this call, so within Z593 DATAXX reaches
        ' W01 exactly as set.
        W01()
    End Sub

    Sub Z594()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX594
        Else
            DATAXX = DATALESS594
        End If
        W01()
    End Sub

    ''' <summary>
    ''' Z595 reads DATALESS_cmp once, in its test, and not again, so the value at that moment alone
    ''' decides the table.
    ''' </summary>
    Sub Z595()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX595
        Else
            DATAXX = DATALESS595
        End If
        W01()
    End Sub

    Sub Z596()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX596
        Else
            DATAXX = DATALESS596
        End If
        W01()
    End Sub

    Sub Z597()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX597
        Else
            DATAXX = DATALESS597
        End If
        W01()
    End Sub

    Sub Z598()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX598
        Else
            DATAXX = DATALESS598
        End If
        W01()
    End Sub

    ''' <summary>
    ''' Z599 is the last of the 5xx routines. Their order in the file has no effect on what any one
    ''' of them does.
    ''' </summary>
    Sub Z599()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX599
        Else
            DATAXX = DATALESS599
        End If
        W01()
    End Sub


    ''' <summary>
    ''' Z600 starts the 6xx routines with the same two-way choice. Only the suffix 600 differs from
    ''' Z599.
    ''' </summary>
    Sub Z600()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX600
        Else
            DATAXX = DATALESS600
        End If
        W01()
    End Sub

    Sub Z601()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX601
        Else
            DATAXX = DATALESS601
        End If
        W01()
    End Sub

    Sub Z602()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX602
        Else
            DATAXX = DATALESS602
        End If
        W01()
    End Sub

    Sub Z603()
        '出
        If DATALESS_cmp = 0 Then
            ' With DATALESS_cmp = 0, Z603 hands W01 DATAX603. With 5, the Else branch below hands
            ' it DATALESS603 instead.
            DATAXX = DATAX603
        Else
            DATAXX = DATALESS603
        End If
        W01()
    End Sub

    Sub Z604()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX604
        Else
            DATAXX = DATALESS604
        End If
        W01()
    End Sub

    Sub Z605()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX605
        Else
            DATAXX = DATALESS605
        End If
        W01()
    End Sub

    Sub Z606()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX606
        Else
            DATAXX = DATALESS606
        End If
        W01()
    End Sub

    Sub Z607()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX607
        Else
            DATAXX = DATALESS607
        End If
        W01()
    End Sub

    Sub Z608()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX608
        Else
            DATAXX = DATALESS608
        End If
        ' W01 is reached whether DATALESS_cmp was 0 or not. The only thing that differs between
        ' the two runs is which 608 table DATAXX holds.
        W01()
    End Sub

    Sub Z609()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX609
        Else
            DATAXX = DATALESS609
        End If
        W01()
    End Sub

    Sub Z610()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX610
        Else
            DATAXX = DATALESS610
        End If
        W01()
    End Sub

    Sub Z611()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX611
        Else
            DATAXX = DATALESS611
        End If
        W01()
    End Sub

    Sub Z612()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX612
        Else
            DATAXX = DATALESS612
        End If
        W01()
    End Sub

    Sub Z613()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX613
        Else
            DATAXX = DATALESS613
        End If
        W01()
    End Sub

    Sub Z614()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX614
        Else
            DATAXX = DATALESS614
        End If
        W01()
    End Sub

    Sub Z615()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX615
        Else
            DATAXX = DATALESS615
        End If
        W01()
    End Sub

    Sub Z616()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX616
        Else
            DATAXX = DATALESS616
        End If
        ' With the mode at 0, calling Z616 right after Z615 moves DATAXX from DATAX615 to DATAX616
        ' before W01 runs a second time.
        W01()
    End Sub

    Sub Z617()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX617
        Else
            DATAXX = DATALESS617
        End If
        W01()
    End Sub

    Sub Z618()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX618
        Else
            DATAXX = DATALESS618
        End If
        W01()
    End Sub

    Sub Z619()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX619
        Else
            DATAXX = DATALESS619
        End If
        W01()
    End Sub

    Sub Z620()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX620
        Else
            DATAXX = DATALESS620
        End If
        W01()
    End Sub

    ''' <summary>
    ''' Z621 is declared with no access modifier, so it is Public. Because it sits on a Friend
    ''' class, it can be called from anywhere in the same assembly.
    ''' </summary>
    Sub Z621()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX621
        Else
            DATAXX = DATALESS621
        End If
        W01()
    End Sub

    Sub Z622()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX622
        Else
            DATAXX = DATALESS622
        End If
        W01()
    End Sub

    Sub Z623()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX623
        Else
            DATAXX = DATALESS623
        End If
        W01()
    End Sub

    Sub Z624()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX624
        Else
            DATAXX = DATALESS624
        End If
        W01()
    End Sub

    Sub Z625()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX625
        Else
            DATAXX = DATALESS625
        End If
        W01()
    End Sub

    Sub Z626()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX626
        Else
            DATAXX = DATALESS626
        End If
        ' After Z626 returns, DATAXX still holds the 626 table. Any code reading DATAXX later sees
        ' that table until another routine here replaces it.
        W01()
    End Sub

    Sub Z627()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX627
        Else
            DATAXX = DATALESS627
        End If
        W01()
    End Sub

    Sub Z628()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX628
        Else
            DATAXX = DATALESS628
        End If
        W01()
    End Sub

    Sub Z629()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX629
        Else
            DATAXX = DATALESS629
        End If
        W01()
    End Sub

    Sub Z630()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX630
        Else
            DATAXX = DATALESS630
        End If
        W01()
    End Sub

    Sub Z631()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX631
        Else
            DATAXX = DATALESS631
        End If
        W01()
    End Sub

    Sub Z632()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX632
        Else
            ' A mode of 7 at the moment Z632 runs ends here, so W01 works from DATALESS632 for
            ' this run.
            DATAXX = DATALESS632
        End If
        W01()
    End Sub

    Sub Z633()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX633
        Else
            DATAXX = DATALESS633
        End If
        W01()
    End Sub

    Sub Z634()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX634
        Else
            DATAXX = DATALESS634
        End If
        W01()
    End Sub

    Sub Z635()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX635
        Else
            DATAXX = DATALESS635
        End If
        W01()
    End Sub

    Sub Z636()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX636
        Else
            DATAXX = DATALESS636
        End If
        W01()
    End Sub

    Sub Z637()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX637
        Else
            DATAXX = DATALESS637
        End If
        W01()
    End Sub

    Sub Z638()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX638
        Else
            DATAXX = DATALESS638
        End If
        ' Two calls to Z638 with the mode changed between them, 0 then 1, make W01 run first on
        ' DATAX638 and then on DATALESS638.
        W01()
    End Sub

    Sub Z639()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX639
        Else
            DATAXX = DATALESS639
        End If
        W01()
    End Sub

    Sub Z640()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX640
        Else
            DATAXX = DATALESS640
        End If
        W01()
    End Sub

    Sub Z641()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX641
        Else
            DATAXX = DATALESS641
        End If
        W01()
    End Sub

    Sub Z642()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX642
        Else
            DATAXX = DATALESS642
        End If
        W01()
    End Sub

    Sub Z643()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX643
        Else
            DATAXX = DATALESS643
        End If
        W01()
    End Sub

    Sub Z644()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX644
        Else
            DATAXX = DATALESS644
        End If
        W01()
    End Sub

    Sub Z645()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX645
        Else
            DATAXX = DATALESS645
        End If
        W01()
    End Sub

    Sub Z646()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX646
        Else
            DATAXX = DATALESS646
        End If
        W01()
    End Sub

    Sub Z647()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX647
        Else
            DATAXX = DATALESS647
        End If
        W01()
    End Sub

    Sub Z648()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX648
        Else
            DATAXX = DATALESS648
        End If
        W01()
    End Sub

    Sub Z649()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX649
        Else
            DATAXX = DATALESS649
        End If
        W01()
    End Sub


    ''' <summary>
    ''' Z650 repeats the shape once more. The blank line above it only spaces the code and changes
    ''' nothing.
    ''' </summary>
    Sub Z650()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX650
        Else
            DATAXX = DATALESS650
        End If
        W01()
    End Sub

    Sub Z651()
        '出
        If DATALESS_cmp = 0 Then
            ' A mode of 0 at the time of the call gives DATAX651 here, so W01 sees the 651 table
            ' from the set that 0 selects.
            DATAXX = DATAX651
        Else
            DATAXX = DATALESS651
        End If
        W01()
    End Sub

    Sub Z652()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX652
        Else
            DATAXX = DATALESS652
        End If
        W01()
    End Sub


    ''' <summary>
    ''' Z653 needs DATALESS_cmp only at its start. Changing the mode after the assignment, while W01
    ''' runs, would not change which 653 table DATAXX holds.
    ''' </summary>
    Sub Z653()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX653
        Else
            DATAXX = DATALESS653
        End If
        W01()
    End Sub

    Sub Z654()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX654
        Else
            DATAXX = DATALESS654
        End If
        W01()
    End Sub

    Sub Z655()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX655
        Else
            DATAXX = DATALESS655
        End If
        W01()
    End Sub

    Sub Z656()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX656
        Else
            DATAXX = DATALESS656
        End If
        W01()
    End Sub

    Sub Z657()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX657
        Else
            ' With DATALESS_cmp = -2, Z657 takes this branch, as it does for any non-zero value,
            ' and DATAXX becomes DATALESS657.
            DATAXX = DATALESS657
        End If
        W01()
    End Sub

    Sub Z658()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX658
        Else
            DATAXX = DATALESS658
        End If
        W01()
    End Sub

    Sub Z659()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX659
        Else
            DATAXX = DATALESS659
        End If
        W01()
    End Sub

    Sub Z660()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX660
        Else
            DATAXX = DATALESS660
        End If
        W01()
    End Sub

    Sub Z661()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX661
        Else
            DATAXX = DATALESS661
        End If
        W01()
    End Sub

    Sub Z662()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX662
        Else
            DATAXX = DATALESS662
        End If
        ' Z662 passes nothing to W01 directly. The only thing it contributes to W01's run is the
        ' 662 table now in DATAXX.
        W01()
    End Sub

    Sub Z663()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX663
        Else
            DATAXX = DATALESS663
        End If
        W01()
    End Sub

    Sub Z664()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX664
        Else
            DATAXX = DATALESS664
        End If
        W01()
    End Sub

    Sub Z665()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX665
        Else
            DATAXX = DATALESS665
        End If
        W01()
    End Sub

    Sub Z666()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX666
        Else
            DATAXX = DATALESS666
        End If
        ' Calling Z666 twice in a row with the mode at 0 selects DATAX666 both times. The second
        ' call just repeats the same assignment and W01 run.
        W01()
    End Sub

    Sub Z667()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX667
        Else
            DATAXX = DATALESS667
        End If
        W01()
    End Sub

    Sub Z668()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX668
        Else
            DATAXX = DATALESS668
        End If
        W01()
    End Sub

    Sub Z669()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX669
        Else
            DATAXX = DATALESS669
        End If
        W01()
    End Sub


    ''' <summary>
    ''' Z670 follows the same two-way choice. As elsewhere, a non-zero mode such as 4 picks
    ''' DATALESS670.
    ''' </summary>
    Sub Z670()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX670
        Else
            DATAXX = DATALESS670
        End If
        W01()
    End Sub

    Sub Z671()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX671
        Else
            DATAXX = DATALESS671
        End If
        W01()
    End Sub

    Sub Z672()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX672
        Else
            DATAXX = DATALESS672
        End If
        W01()
    End Sub


    Sub Z673()
        '出
        If DATALESS_cmp = 0 Then
            ' If a caller runs Z672 and then Z673 in mode 0, DATAX672 stays in DATAXX only until
            ' this assignment replaces it.
            DATAXX = DATAX673
        Else
            DATAXX = DATALESS673
        End If
        W01()
    End Sub

    Sub Z674()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX674
        Else
            DATAXX = DATALESS674
        End If
        W01()
    End Sub


    ''' <summary>
    ''' Z675 and the routines after it differ from Z582 only in their suffix, so any change to the
    ''' pattern has to be made in every copy separately.
    ''' </summary>
    Sub Z675()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX675
        Else
            DATAXX = DATALESS675
        End If
        W01()
    End Sub


    Sub Z676()
        '出
        If DATALESS_cmp = 0 Then
            ' With DATALESS_cmp at 0 this gives W01 DATAX676, and the 676 table from the other set
            ' is left untouched.
            DATAXX = DATAX676
        Else
            DATAXX = DATALESS676
        End If
        W01()
    End Sub

    Sub Z677()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX677
        Else
            DATAXX = DATALESS677
        End If
        W01()
    End Sub

    ''' <summary>
    ''' Z678 is the last routine in the file. Its suffix 678 must appear in both table names below,
    ''' as in every routine above.
    ''' </summary>
    Sub Z678()
        '出
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX678
        Else
            DATAXX = DATALESS678
        End If
        ' As in each routine here, W01 runs with DATAXX already set to one of the two 678 tables,
        ' never a table left over from an earlier call.
        W01()
    End Sub


#End Region

End Class

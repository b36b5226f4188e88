Partial Friend Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Z485 through Z581 all follow one pattern. The number in the sub name picks the table pair
    ''' with the same number: DATAX for the full set and DATALESS for the reduced set. A sub that
    ''' names one number in its title and another in a table would load the wrong candidates with no
    ''' error, so all three numbers in each sub must stay equal.
    ''' </summary>
    Sub Z485()
        ' The setting is read on every call rather than stored, so a change to DATALESS_cmp takes
        ' effect the next time any of these subs runs. Only a value of False selects the full
        ' table; anything else falls to the Else branch and gets the reduced one.
        If DATALESS_cmp = False Then
            ' DATAXX is overwritten on every call and none of these subs restores it, so the last
            ' Z sub called decides which table stays selected.
            DATAXX = DATAX485
        Else
            ' This is the reduced table for the same number. Both branches write the same target,
            ' so every path leaves DATAXX holding exactly one of the two tables for 485.
            DATAXX = DATALESS485
        End If
        ' W01 is called only after DATAXX has been assigned, so it runs with the table just
        ' chosen. If this call moved above the If, W01 would work from whichever table an earlier
        ' Z sub left in DATAXX.
        Call W01()
    End Sub
    ''' <summary>
    ''' This makes the same selection as Z485, for table 486. The number here must match the sub
    ''' name in both branches.
    ''' </summary>
    Sub Z486()
        If DATALESS_cmp = False Then
            DATAXX = DATAX486
        Else
            DATAXX = DATALESS486
        End If
        Call W01()
    End Sub
    Sub Z487()
        If DATALESS_cmp = False Then
            DATAXX = DATAX487
        Else
            DATAXX = DATALESS487
        End If
        Call W01()
    End Sub
    Sub Z488()
        If DATALESS_cmp = False Then
            DATAXX = DATAX488
        Else
            DATAXX = DATALESS488
        End If
        Call W01()
    End Sub
    Sub Z489()
        If DATALESS_cmp = False Then
            DATAXX = DATAX489
        Else
            DATAXX = DATALESS489
        End If
        Call W01()
    End Sub
    Sub Z490()
        If DATALESS_cmp = False Then
            DATAXX = DATAX490
        Else
            DATAXX = DATALESS490
        End If
        Call W01()
    End Sub
    Sub Z491()
        If DATALESS_cmp = False Then
            DATAXX = DATAX491
        Else
            DATAXX = DATALESS491
        End If
        Call W01()
    End Sub
    Sub Z492()
        If DATALESS_cmp = False Then
            DATAXX = DATAX492
        Else
            DATAXX = DATALESS492
        End If
        Call W01()
    End Sub
    Sub Z493()
        If DATALESS_cmp = False Then
            DATAXX = DATAX493
        Else
            DATAXX = DATALESS493
        End If
        Call W01()
    End Sub
    Sub Z494()
        If DATALESS_cmp = False Then
            DATAXX = DATAX494
        Else
            DATAXX = DATALESS494
        End If
        Call W01()
    End Sub
    Sub Z495()
        If DATALESS_cmp = False Then
            DATAXX = DATAX495
        Else
            DATAXX = DATALESS495
        End If
        Call W01()
    End Sub
    Sub Z496()
        If DATALESS_cmp = False Then
            DATAXX = DATAX496
        Else
            DATAXX = DATALESS496
        End If
        Call W01()
    End Sub
    Sub Z497()
        If DATALESS_cmp = False Then
            DATAXX = DATAX497
        Else
            DATAXX = DATALESS497
        End If
        Call W01()
    End Sub
    Sub Z498()
        If DATALESS_cmp = False Then
            DATAXX = DATAX498
        Else
            DATAXX = DATALESS498
        End If
        Call W01()
    End Sub
    Sub Z499()
        If DATALESS_cmp = False Then
            DATAXX = DATAX499
        Else
            DATAXX = DATALESS499
        End If
        Call W01()
    End Sub
    Sub Z500()
        If DATALESS_cmp = False Then
            DATAXX = DATAX500
        Else
            DATAXX = DATALESS500
        End If
        Call W01()
    End Sub
    Sub Z501()
        If DATALESS_cmp = False Then
            DATAXX = DATAX501
        Else
            DATAXX = DATALESS501
        End If
        Call W01()
    End Sub
    Sub Z502()
        If DATALESS_cmp = False Then
            DATAXX = DATAX502
        Else
            DATAXX = DATALESS502
        End If
        Call W01()
    End Sub
    Sub Z503()
        If DATALESS_cmp = False Then
            DATAXX = DATAX503
        Else
            DATAXX = DATALESS503
        End If
        Call W01()
    End Sub
    Sub Z504()
        If DATALESS_cmp = False Then
            DATAXX = DATAX504
        Else
            DATAXX = DATALESS504
        End If
        Call W01()
    End Sub
    Sub Z505()
        If DATALESS_cmp = False Then
            DATAXX = DATAX505
        Else
            DATAXX = DATALESS505
        End If
        Call W01()
    End Sub
    Sub Z506()
        If DATALESS_cmp = False Then
            DATAXX = DATAX506
        Else
            DATAXX = DATALESS506
        End If
        Call W01()
    End Sub
    Sub Z507()
        If DATALESS_cmp = False Then
            DATAXX = DATAX507
        Else
            DATAXX = DATALESS507
        End If
        Call W01()
    End Sub
    Sub Z508()
        If DATALESS_cmp = False Then
            DATAXX = DATAX508
        Else
            DATAXX = DATALESS508
        End If
        Call W01()
    End Sub
    Sub Z509()
        If DATALESS_cmp = False Then
            DATAXX = DATAX509
        Else
            DATAXX = DATALESS509
        End If
        Call W01()
    End Sub
    Sub Z510()
        If DATALESS_cmp = False Then
            DATAXX = DATAX510
        Else
            DATAXX = DATALESS510
        End If
        Call W01()
    End Sub
    Sub Z511()
        If DATALESS_cmp = False Then
            DATAXX = DATAX511
        Else
            DATAXX = DATALESS511
        End If
        Call W01()
    End Sub
    Sub Z512()
        If DATALESS_cmp = False Then
            DATAXX = DATAX512
        Else
            DATAXX = DATALESS512
        End If
        Call W01()
    End Sub
    Sub Z513()
        If DATALESS_cmp = False Then
            DATAXX = DATAX513
        Else
            DATAXX = DATALESS513
        End If
        Call W01()
    End Sub
    Sub Z514()
        If DATALESS_cmp = False Then
            DATAXX = DATAX514
        Else
            DATAXX = DATALESS514
        End If
        Call W01()
    End Sub
    Sub Z515()
        If DATALESS_cmp = False Then
            DATAXX = DATAX515
        Else
            DATAXX = DATALESS515
        End If
        Call W01()
    End Sub
    Sub Z516()
        If DATALESS_cmp = False Then
            DATAXX = DATAX516
        Else
            DATAXX = DATALESS516
        End If
        Call W01()
    End Sub
    Sub Z517()
        If DATALESS_cmp = False Then
            DATAXX = DATAX517
        Else
            DATAXX = DATALESS517
        End If
        Call W01()
    End Sub
    Sub Z518()
        If DATALESS_cmp = False Then
            DATAXX = DATAX518
        Else
            DATAXX = DATALESS518
        End If
        Call W01()
    End Sub
    Sub Z519()
        If DATALESS_cmp = False Then
            DATAXX = DATAX519
        Else
            DATAXX = DATALESS519
        End If
        Call W01()
    End Sub
    Sub Z520()
        If DATALESS_cmp = False Then
            DATAXX = DATAX520
        Else
            DATAXX = DATALESS520
        End If
        Call W01()
    End Sub
    Sub Z521()
        If DATALESS_cmp = False Then
            DATAXX = DATAX521
        Else
            DATAXX = DATALESS521
        End If
        Call W01()
    End Sub
    Sub Z522()
        If DATALESS_cmp = False Then
            DATAXX = DATAX522
        Else
            DATAXX = DATALESS522
        End If
        Call W01()
    End Sub
    Sub Z523()
        If DATALESS_cmp = False Then
            DATAXX = DATAX523
        Else
            DATAXX = DATALESS523
        End If
        Call W01()
    End Sub
    Sub Z524()
        If DATALESS_cmp = False Then
            DATAXX = DATAX524
        Else
            DATAXX = DATALESS524
        End If
        Call W01()
    End Sub
    Sub Z525()
        If DATALESS_cmp = False Then
            DATAXX = DATAX525
        Else
            DATAXX = DATALESS525
        End If
        Call W01()
    End Sub
    Sub Z526()
        If DATALESS_cmp = False Then
            DATAXX = DATAX526
        Else
            DATAXX = DATALESS526
        End If
        Call W01()
    End Sub
    Sub Z527()
        If DATALESS_cmp = False Then
            DATAXX = DATAX527
        Else
            DATAXX = DATALESS527
        End If
        Call W01()
    End Sub
    Sub Z528()
        If DATALESS_cmp = False Then
            DATAXX = DATAX528
        Else
            DATAXX = DATALESS528
        End If
        Call W01()
    End Sub
    Sub Z529()
        If DATALESS_cmp = False Then
            DATAXX = DATAX529
        Else
            DATAXX = DATALESS529
        End If
        Call W01()
    End Sub
    Sub Z530()
        If DATALESS_cmp = False Then
            DATAXX = DATAX530
        Else
            DATAXX = DATALESS530
        End If
        Call W01()
    End Sub
    Sub Z531()
        If DATALESS_cmp = False Then
            DATAXX = DATAX531
        Else
            DATAXX = DATALESS531
        End If
        Call W01()
    End Sub
    Sub Z532()
        If DATALESS_cmp = False Then
            DATAXX = DATAX532
        Else
            DATAXX = DATALESS532
        End If
        Call W01()
    End Sub
    Sub Z533()
        If DATALESS_cmp = False Then
            DATAXX = DATAX533
        Else
            DATAXX = DATALESS533
        End If
        Call W01()
    End Sub
    Sub Z534()
        If DATALESS_cmp = False Then
            DATAXX = DATAX534
        Else
            DATAXX = DATALESS534
        End If
        Call W01()
    End Sub
    Sub Z535()
        If DATALESS_cmp = False Then
            DATAXX = DATAX535
        Else
            DATAXX = DATALESS535
        End If
        Call W01()
    End Sub
    Sub Z536()
        If DATALESS_cmp = False Then
            DATAXX = DATAX536
        Else
            DATAXX = DATALESS536
        End If
        Call W01()
    End Sub
    Sub Z537()
        If DATALESS_cmp = False Then
            DATAXX = DATAX537
        Else
            DATAXX = DATALESS537
        End If
        Call W01()
    End Sub
    Sub Z538()
        If DATALESS_cmp = False Then
            DATAXX = DATAX538
        Else
            DATAXX = DATALESS538
        End If
        Call W01()
    End Sub
    Sub Z539()
        If DATALESS_cmp = False Then
            DATAXX = DATAX539
        Else
            DATAXX = DATALESS539
        End If
        Call W01()
    End Sub
    Sub Z540()
        If DATALESS_cmp = False Then
            DATAXX = DATAX540
        Else
            DATAXX = DATALESS540
        End If
        Call W01()
    End Sub
    Sub Z541()
        If DATALESS_cmp = False Then
            DATAXX = DATAX541
        Else
            DATAXX = DATALESS541
        End If
        Call W01()
    End Sub
    Sub Z542()
        If DATALESS_cmp = False Then
            DATAXX = DATAX542
        Else
            DATAXX = DATALESS542
        End If
        Call W01()
    End Sub
    Sub Z543()
        If DATALESS_cmp = False Then
            DATAXX = DATAX543
        Else
            DATAXX = DATALESS543
        End If
        Call W01()
    End Sub
    Sub Z544()
        If DATALESS_cmp = False Then
            DATAXX = DATAX544
        Else
            DATAXX = DATALESS544
        End If
        Call W01()
    End Sub
    Sub Z545()
        If DATALESS_cmp = False Then
            DATAXX = DATAX545
        Else
            DATAXX = DATALESS545
        End If
        Call W01()
    End Sub
    Sub Z546()
        If DATALESS_cmp = False Then
            DATAXX = DATAX546
        Else
            DATAXX = DATALESS546
        End If
        Call W01()
    End Sub
    Sub Z547()
        If DATALESS_cmp = False Then
            DATAXX = DATAX547
        Else
            DATAXX = DATALESS547
        End If
        Call W01()
    End Sub
    Sub Z548()
        If DATALESS_cmp = False Then
            DATAXX = DATAX548
        Else
            DATAXX = DATALESS548
        End If
        Call W01()
    End Sub
    Sub Z549()
        If DATALESS_cmp = False Then
            DATAXX = DATAX549
        Else
            DATAXX = DATALESS549
        End If
        Call W01()
    End Sub
    Sub Z550()
        If DATALESS_cmp = False Then
            DATAXX = DATAX550
        Else
            DATAXX = DATALESS550
        End If
        Call W01()
    End Sub
    Sub Z551()
        If DATALESS_cmp = False Then
            DATAXX = DATAX551
        Else
            DATAXX = DATALESS551
        End If
        Call W01()
    End Sub
    Sub Z552()
        If DATALESS_cmp = False Then
            DATAXX = DATAX552
        Else
            DATAXX = DATALESS552
        End If
        Call W01()
    End Sub
    Sub Z553()
        If DATALESS_cmp = False Then
            DATAXX = DATAX553
        Else
            DATAXX = DATALESS553
        End If
        Call W01()
    End Sub
    Sub Z554()
        If DATALESS_cmp = False Then
            DATAXX = DATAX554
        Else
            DATAXX = DATALESS554
        End If
        Call W01()
    End Sub
    Sub Z555()
        If DATALESS_cmp = False Then
            DATAXX = DATAX555
        Else
            DATAXX = DATALESS555
        End If
        Call W01()
    End Sub
    Sub Z556()
        If DATALESS_cmp = False Then
            DATAXX = DATAX556
        Else
            DATAXX = DATALESS556
        End If
        Call W01()
    End Sub
    Sub Z557()
        If DATALESS_cmp = False Then
            DATAXX = DATAX557
        Else
            DATAXX = DATALESS557
        End If
        Call W01()
    End Sub
    Sub Z558()
        If DATALESS_cmp = False Then
            DATAXX = DATAX558
        Else
            DATAXX = DATALESS558
        End If
        Call W01()
    End Sub
    Sub Z559()
        If DATALESS_cmp = False Then
            DATAXX = DATAX559
        Else
            DATAXX = DATALESS559
        End If
        Call W01()
    End Sub
    Sub Z560()
        If DATALESS_cmp = False Then
            DATAXX = DATAX560
        Else
            DATAXX = DATALESS560
        End If
        Call W01()
    End Sub
    Sub Z561()
        If DATALESS_cmp = False Then
            DATAXX = DATAX561
        Else
            DATAXX = DATALESS561
        End If
        Call W01()
    End Sub
    Sub Z562()
        If DATALESS_cmp = False Then
            DATAXX = DATAX562
        Else
            DATAXX = DATALESS562
        End If
        Call W01()
    End Sub
    Sub Z563()
        If DATALESS_cmp = False Then
            DATAXX = DATAX563
        Else
            DATAXX = DATALESS563
        End If
        Call W01()
    End Sub
    Sub Z564()
        If DATALESS_cmp = False Then
            DATAXX = DATAX564
        Else
            DATAXX = DATALESS564
        End If
        Call W01()
    End Sub
    Sub Z565()
        If DATALESS_cmp = False Then
            DATAXX = DATAX565
        Else
            DATAXX = DATALESS565
        End If
        Call W01()
    End Sub
    Sub Z566()
        If DATALESS_cmp = False Then
            DATAXX = DATAX566
        Else
            DATAXX = DATALESS566
        End If
        Call W01()
    End Sub
    Sub Z567()
        If DATALESS_cmp = False Then
            DATAXX = DATAX567
        Else
            DATAXX = DATALESS567
        End If
        Call W01()
    End Sub
    Sub Z568()
        If DATALESS_cmp = False Then
            DATAXX = DATAX568
        Else
            DATAXX = DATALESS568
        End If
        Call W01()
    End Sub
    Sub Z569()
        If DATALESS_cmp = False Then
            DATAXX = DATAX569
        Else
            DATAXX = DATALESS569
        End If
        Call W01()
    End Sub
    Sub Z570()
        If DATALESS_cmp = False Then
            DATAXX = DATAX570
        Else
            DATAXX = DATALESS570
        End If
        Call W01()
    End Sub
    Sub Z571()
        If DATALESS_cmp = False Then
            DATAXX = DATAX571
        Else
            DATAXX = DATALESS571
        End If
        Call W01()
    End Sub
    Sub Z572()
        If DATALESS_cmp = False Then
            DATAXX = DATAX572
        Else
            DATAXX = DATALESS572
        End If
        Call W01()
    End Sub
    Sub Z573()
        If DATALESS_cmp = False Then
            DATAXX = DATAX573
        Else
            DATAXX = DATALESS573
        End If
        Call W01()
    End Sub
    Sub Z574()
        If DATALESS_cmp = False Then
            DATAXX = DATAX574
        Else
            DATAXX = DATALESS574
        End If
        Call W01()
    End Sub
    Sub Z575()
        If DATALESS_cmp = False Then
            DATAXX = DATAX575
        Else
            DATAXX = DATALESS575
        End If
        Call W01()
    End Sub
    Sub Z576()
        If DATALESS_cmp = False Then
            DATAXX = DATAX576
        Else
            DATAXX = DATALESS576
        End If
        Call W01()
    End Sub
    Sub Z577()
        If DATALESS_cmp = False Then
            DATAXX = DATAX577
        Else
            DATAXX = DATALESS577
        End If
        Call W01()
    End Sub
    Sub Z578()
        If DATALESS_cmp = False Then
            DATAXX = DATAX578
        Else
            DATAXX = DATALESS578
        End If
        Call W01()
    End Sub
    Sub Z579()
        If DATALESS_cmp = False Then
            DATAXX = DATAX579
        Else
            DATAXX = DATALESS579
        End If
        Call W01()
    End Sub
    Sub Z580()
        If DATALESS_cmp = False Then
            DATAXX = DATAX580
        Else
            DATAXX = DATALESS580
        End If
        Call W01()
    End Sub
    ''' <summary>
    ''' Z581 is the last sub in this run. A new sub added after it needs both a DATAX and a DATALESS
    ''' table with its number, because each branch names its table directly.
    ''' </summary>
    Sub Z581()
        If DATALESS_cmp = False Then
            DATAXX = DATAX581
        Else
            DATAXX = DATALESS581
        End If
        Call W01()
    End Sub
End Class

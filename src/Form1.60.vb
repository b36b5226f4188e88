Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form1
    Inherits System.Windows.Forms.Form
#Region "輸入碼運行"
    ''' <summary>
    ''' Every handler from Z679 to Z775 has this same shape and differs only in its number. That
    ''' number must match in the method name and in both tables it picks. A code shows the right
    ''' candidates in both modes only if DATAXnnn and DATALESSnnn both exist for its number. If one
    ''' branch names a neighbour's table, only that one mode shows the wrong candidates, which is
    ''' easy to overlook.
    ''' </summary>
    Public Sub Z679()
        ' Only an exact 0 selects the full DATAX table. Any other value, negative included,
        ' selects DATALESS. The flag is read again on every call, so changing the mode affects the
        ' next code handled, not a table already placed in DATAXX.
        If DATALESS_cmp = 0 Then
            ' DATAXX is shared by all handlers and is simply overwritten here. No handler keeps or
            ' restores the selection made before it.
            DATAXX = DATAX679
        Else
            ' This branch runs for every nonzero DATALESS_cmp, so any value set on the flag other
            ' than 0 counts as the reduced mode.
            DATAXX = DATALESS679
        End If
        ' W01 is called only after both branches have assigned DATAXX, so at that moment DATAXX
        ' holds this handler's table for the current mode. Calling W01 before the If would leave
        ' DATAXX as the previous handler last set it.
        W01()
    End Sub
    ''' <summary>
    ''' Z680 chooses between DATAX680 and DATALESS680 and then calls W01. The number 680 exists only
    ''' in the literal table names and is never computed at run time, so renaming the method would
    ''' not change which tables it uses.
    ''' </summary>
    Public Sub Z680()
        ' With DATALESS_cmp at 0 this test is true and DATAX680 is chosen. With DATALESS_cmp at 3,
        ' or at -2, the test is false and DATALESS680 is chosen instead.
        If DATALESS_cmp = 0 Then
            ' The assignment finishes before W01 is called, so when W01 runs in this call, DATAXX
            ' already holds DATAX680.
            DATAXX = DATAX680
        Else
            ' With any nonzero DATALESS_cmp, this line places DATALESS680 in DATAXX, replacing
            ' whatever table was there before.
            DATAXX = DATALESS680
        End If
        ' W01 gets no argument from this handler, so DATAXX is the only value the handler sets
        ' before the call.
        W01()
    End Sub
    ''' <summary>
    ''' If Z681 is called right after Z680, DATAXX ends up holding the 681 table for the current
    ''' mode. Nothing of the 680 choice remains, because the assignment replaces it outright.
    ''' </summary>
    Public Sub Z681()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX681
        Else
            DATAXX = DATALESS681
        End If
        ' If W01 raises an error, DATAXX still holds the 681 table chosen above, because the
        ' assignment finished before the call.
        W01()
    End Sub
    Public Sub Z682()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX682
        Else
            DATAXX = DATALESS682
        End If
        W01()
    End Sub
    Public Sub Z683()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX683
        Else
            DATAXX = DATALESS683
        End If
        W01()
    End Sub
    Public Sub Z684()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX684
        Else
            DATAXX = DATALESS684
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Each handler reads DATALESS_cmp again when it runs. For example, Z684 run with the flag at 0
    ''' and then Z685 run with the flag at 1 leaves DATAXX holding DATALESS685 when W01 is called
    ''' the second time.
    ''' </summary>
    Public Sub Z685()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX685
        Else
            DATAXX = DATALESS685
        End If
        W01()
    End Sub
    Public Sub Z686()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX686
        Else
            DATAXX = DATALESS686
        End If
        W01()
    End Sub
    Public Sub Z687()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX687
        Else
            DATAXX = DATALESS687
        End If
        W01()
    End Sub
    Public Sub Z688()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX688
        Else
            DATAXX = DATALESS688
        End If
        W01()
    End Sub
    Public Sub Z689()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX689
        Else
            DATAXX = DATALESS689
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Handlers take no parameters, so the only inputs to this choice are DATALESS_cmp and the two
    ''' 690 tables. Calling the handler twice in the same mode assigns the same table twice.
    ''' </summary>
    Public Sub Z690()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX690
        Else
            DATAXX = DATALESS690
        End If
        W01()
    End Sub
    Public Sub Z691()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX691
        Else
            DATAXX = DATALESS691
        End If
        W01()
    End Sub
    Public Sub Z692()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX692
        Else
            DATAXX = DATALESS692
        End If
        W01()
    End Sub
    Public Sub Z693()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX693
        Else
            DATAXX = DATALESS693
        End If
        W01()
    End Sub
    Public Sub Z694()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX694
        Else
            DATAXX = DATALESS694
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Both branches write DATAXX, so every path through this handler replaces the value an earlier
    ''' call left there.
    ''' </summary>
    Public Sub Z695()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX695
        Else
            DATAXX = DATALESS695
        End If
        W01()
    End Sub
    Public Sub Z696()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX696
        Else
            DATAXX = DATALESS696
        End If
        W01()
    End Sub
    Public Sub Z697()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX697
        Else
            DATAXX = DATALESS697
        End If
        W01()
    End Sub
    Public Sub Z698()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX698
        Else
            DATAXX = DATALESS698
        End If
        W01()
    End Sub
    Public Sub Z699()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX699
        Else
            DATAXX = DATALESS699
        End If
        W01()
    End Sub
    ''' <summary>
    ''' With the flag at 0, Z700 gives DATAX700; with the flag at 1, it gives DATALESS700. A handler
    ''' names only tables with its own number, so DATAX699 or DATALESS701 can never be chosen here.
    ''' </summary>
    Public Sub Z700()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX700
        Else
            ' The Else branch holds the DATALESS table, following the same naming as every other
            ' handler in this run.
            DATAXX = DATALESS700
        End If
        W01()
    End Sub
    Public Sub Z701()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX701
        Else
            DATAXX = DATALESS701
        End If
        W01()
    End Sub
    Public Sub Z702()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX702
        Else
            DATAXX = DATALESS702
        End If
        W01()
    End Sub
    Public Sub Z703()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX703
        Else
            DATAXX = DATALESS703
        End If
        W01()
    End Sub
    Public Sub Z704()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX704
        Else
            DATAXX = DATALESS704
        End If
        W01()
    End Sub
    ''' <summary>
    ''' This handler is Public, so code outside Form1 can call it too, and every caller gets the
    ''' same mode test and the same W01 call.
    ''' </summary>
    Public Sub Z705()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX705
        Else
            DATAXX = DATALESS705
        End If
        W01()
    End Sub
    Public Sub Z706()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX706
        Else
            DATAXX = DATALESS706
        End If
        W01()
    End Sub
    Public Sub Z707()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX707
        Else
            DATAXX = DATALESS707
        End If
        W01()
    End Sub
    Public Sub Z708()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX708
        Else
            DATAXX = DATALESS708
        End If
        W01()
    End Sub
    Public Sub Z709()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX709
        Else
            DATAXX = DATALESS709
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Z710 follows the same three steps in a fixed order: test the flag, assign DATAXX, call W01.
    ''' Changing that order would hand W01 a stale table.
    ''' </summary>
    Public Sub Z710()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX710
        Else
            DATAXX = DATALESS710
        End If
        W01()
    End Sub
    Public Sub Z711()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX711
        Else
            DATAXX = DATALESS711
        End If
        W01()
    End Sub
    Public Sub Z712()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX712
        Else
            DATAXX = DATALESS712
        End If
        W01()
    End Sub
    Public Sub Z713()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX713
        Else
            DATAXX = DATALESS713
        End If
        W01()
    End Sub
    Public Sub Z714()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX714
        Else
            DATAXX = DATALESS714
        End If
        W01()
    End Sub
    ''' <summary>
    ''' The result depends only on DATALESS_cmp at the moment of the If, not on which handler ran
    ''' before.
    ''' </summary>
    Public Sub Z715()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX715
        Else
            DATAXX = DATALESS715
        End If
        W01()
    End Sub
    Public Sub Z716()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX716
        Else
            DATAXX = DATALESS716
        End If
        W01()
    End Sub
    Public Sub Z717()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX717
        Else
            DATAXX = DATALESS717
        End If
        W01()
    End Sub
    Public Sub Z718()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX718
        Else
            DATAXX = DATALESS718
        End If
        W01()
    End Sub
    Public Sub Z719()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX719
        Else
            DATAXX = DATALESS719
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Adding a code next to this run takes a new method with its own DATAX and DATALESS tables,
    ''' both assignments, and the W01 call after the If. Without the call, the method would set
    ''' DATAXX and stop there.
    ''' </summary>
    Public Sub Z720()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX720
        Else
            DATAXX = DATALESS720
        End If
        W01()
    End Sub
    Public Sub Z721()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX721
        Else
            DATAXX = DATALESS721
        End If
        W01()
    End Sub
    Public Sub Z722()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX722
        Else
            DATAXX = DATALESS722
        End If
        W01()
    End Sub
    Public Sub Z723()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX723
        Else
            DATAXX = DATALESS723
        End If
        W01()
    End Sub
    Public Sub Z724()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX724
        Else
            DATAXX = DATALESS724
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Z725 reads no other state, so its effect is fully set by the flag value and its two 725
    ''' tables.
    ''' </summary>
    Public Sub Z725()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX725
        Else
            DATAXX = DATALESS725
        End If
        W01()
    End Sub
    Public Sub Z726()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX726
        Else
            DATAXX = DATALESS726
        End If
        W01()
    End Sub
    Public Sub Z727()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX727
        Else
            DATAXX = DATALESS727
        End If
        W01()
    End Sub
    Public Sub Z728()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX728
        Else
            DATAXX = DATALESS728
        End If
        W01()
    End Sub
    Public Sub Z729()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX729
        Else
            DATAXX = DATALESS729
        End If
        W01()
    End Sub
    ''' <summary>
    ''' DATAXX is filled by a direct field assignment with no lookup by number. A mistyped table
    ''' name in one branch therefore still compiles as long as the named table exists.
    ''' </summary>
    Public Sub Z730()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX730
        Else
            DATAXX = DATALESS730
        End If
        W01()
    End Sub
    Public Sub Z731()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX731
        Else
            DATAXX = DATALESS731
        End If
        W01()
    End Sub
    Public Sub Z732()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX732
        Else
            DATAXX = DATALESS732
        End If
        W01()
    End Sub
    Public Sub Z733()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX733
        Else
            DATAXX = DATALESS733
        End If
        W01()
    End Sub
    Public Sub Z734()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX734
        Else
            DATAXX = DATALESS734
        End If
        W01()
    End Sub
    ''' <summary>
    ''' The run has 775 minus 679 plus 1, or 97, handlers. Each names two tables, so 194 table
    ''' references must match their method names.
    ''' </summary>
    Public Sub Z735()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX735
        Else
            DATAXX = DATALESS735
        End If
        W01()
    End Sub
    Public Sub Z736()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX736
        Else
            DATAXX = DATALESS736
        End If
        W01()
    End Sub
    Public Sub Z737()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX737
        Else
            DATAXX = DATALESS737
        End If
        W01()
    End Sub
    Public Sub Z738()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX738
        Else
            DATAXX = DATALESS738
        End If
        W01()
    End Sub
    Public Sub Z739()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX739
        Else
            DATAXX = DATALESS739
        End If
        W01()
    End Sub
    ''' <summary>
    ''' When DATALESS_cmp is 0, Z740 gives DATAX740. Any other value, for example 1, gives
    ''' DATALESS740 in the same call.
    ''' </summary>
    Public Sub Z740()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX740
        Else
            DATAXX = DATALESS740
        End If
        W01()
    End Sub
    Public Sub Z741()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX741
        Else
            DATAXX = DATALESS741
        End If
        W01()
    End Sub
    Public Sub Z742()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX742
        Else
            DATAXX = DATALESS742
        End If
        W01()
    End Sub
    Public Sub Z743()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX743
        Else
            DATAXX = DATALESS743
        End If
        W01()
    End Sub
    Public Sub Z744()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX744
        Else
            DATAXX = DATALESS744
        End If
        W01()
    End Sub
    ''' <summary>
    ''' The mode test, the assignment and the call all happen within one call. A mode change made
    ''' just before the call therefore decides this handler's table, and a change made afterwards
    ''' does not.
    ''' </summary>
    Public Sub Z745()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX745
        Else
            DATAXX = DATALESS745
        End If
        W01()
    End Sub
    Public Sub Z746()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX746
        Else
            DATAXX = DATALESS746
        End If
        W01()
    End Sub
    Public Sub Z747()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX747
        Else
            DATAXX = DATALESS747
        End If
        W01()
    End Sub
    Public Sub Z748()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX748
        Else
            DATAXX = DATALESS748
        End If
        W01()
    End Sub
    Public Sub Z749()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX749
        Else
            DATAXX = DATALESS749
        End If
        W01()
    End Sub
    ''' <summary>
    ''' The number 750 must appear identically in the method name and in both table names below.
    ''' </summary>
    Public Sub Z750()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX750
        Else
            DATAXX = DATALESS750
        End If
        W01()
    End Sub
    Public Sub Z751()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX751
        Else
            DATAXX = DATALESS751
        End If
        W01()
    End Sub
    Public Sub Z752()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX752
        Else
            DATAXX = DATALESS752
        End If
        W01()
    End Sub
    Public Sub Z753()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX753
        Else
            DATAXX = DATALESS753
        End If
        W01()
    End Sub
    Public Sub Z754()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX754
        Else
            DATAXX = DATALESS754
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Z755 writes DATAXX once and calls W01 once per call, whichever mode is active.
    ''' </summary>
    Public Sub Z755()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX755
        Else
            DATAXX = DATALESS755
        End If
        W01()
    End Sub
    Public Sub Z756()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX756
        Else
            DATAXX = DATALESS756
        End If
        W01()
    End Sub
    Public Sub Z757()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX757
        Else
            DATAXX = DATALESS757
        End If
        W01()
    End Sub
    Public Sub Z758()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX758
        Else
            DATAXX = DATALESS758
        End If
        W01()
    End Sub
    Public Sub Z759()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX759
        Else
            DATAXX = DATALESS759
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Only the exact value 0 leads to DATAX760. A flag of -1 or 2 takes the Else branch, the same
    ''' as 1 does.
    ''' </summary>
    Public Sub Z760()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX760
        Else
            DATAXX = DATALESS760
        End If
        W01()
    End Sub
    Public Sub Z761()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX761
        Else
            DATAXX = DATALESS761
        End If
        W01()
    End Sub
    Public Sub Z762()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX762
        Else
            DATAXX = DATALESS762
        End If
        W01()
    End Sub
    Public Sub Z763()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX763
        Else
            DATAXX = DATALESS763
        End If
        W01()
    End Sub
    Public Sub Z764()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX764
        Else
            DATAXX = DATALESS764
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Replacing DATAXX leaves no record of the previous handler's table, so code that needs the
    ''' earlier table must read it before this handler runs.
    ''' </summary>
    Public Sub Z765()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX765
        Else
            DATAXX = DATALESS765
        End If
        W01()
    End Sub
    Public Sub Z766()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX766
        Else
            DATAXX = DATALESS766
        End If
        W01()
    End Sub
    Public Sub Z767()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX767
        Else
            DATAXX = DATALESS767
        End If
        W01()
    End Sub
    Public Sub Z768()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX768
        Else
            DATAXX = DATALESS768
        End If
        W01()
    End Sub
    Public Sub Z769()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX769
        Else
            DATAXX = DATALESS769
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Z770 takes the same two-table choice as its neighbours. Only the literal 770 in its table
    ''' names sets it apart.
    ''' </summary>
    Public Sub Z770()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX770
        Else
            DATAXX = DATALESS770
        End If
        W01()
    End Sub
    Public Sub Z771()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX771
        Else
            DATAXX = DATALESS771
        End If
        W01()
    End Sub
    Public Sub Z772()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX772
        Else
            DATAXX = DATALESS772
        End If
        W01()
    End Sub
    Public Sub Z773()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX773
        Else
            DATAXX = DATALESS773
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Z774 is the second-to-last handler. Z775 below repeats the same three steps and ends the
    ''' run.
    ''' </summary>
    Public Sub Z774()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX774
        Else
            DATAXX = DATALESS774
        End If
        W01()
    End Sub
    ''' <summary>
    ''' This is the last handler of the run. The numbers go from 679 to 775 with no gaps, one method
    ''' per code, and each method pairs its own DATAX and DATALESS tables.
    ''' </summary>
    Public Sub Z775()
        ' The last test of the run uses the same exact-zero rule: a DATALESS_cmp of 0 gives
        ' DATAX775, and any other value gives DATALESS775.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX775
        Else
            DATAXX = DATALESS775
        End If
        ' As in every other handler, W01 is called after the If, so it runs once per call
        ' whichever 775 table was chosen.
        W01()
    End Sub
#End Region
End Class

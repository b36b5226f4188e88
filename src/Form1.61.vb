Partial Friend Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Each ZNNN method in this file follows one pattern: choose between DATAXNNN and DATALESSNNN
    ''' by the value of DATALESS_cmp, store the choice in DATAXX, then call W01. The number in the
    ''' method name must match the number in both branches. A method that mixes suffixes, such as
    ''' Z776 with DATALESS777, would load another key's list without any error.
    ''' </summary>
    Public Sub Z776()
        ' Only a value of exactly 0 selects the DATAX list. Every other value, including negative
        ' numbers, selects the DATALESS list, so a new setting value will not add a third choice
        ' unless this test changes in every method.
        If DATALESS_cmp = 0 Then
            ' DATAXX is one field shared by all ZNNN methods. Each call replaces whatever the last
            ' call stored, so it holds only the most recent key's choice.
            DATAXX = DATAX776
        Else
            ' This branch also covers any nonzero DATALESS_cmp. Both branches must give DATAXX a
            ' value before W01 is reached.
            DATAXX = DATALESS776
        End If
        ' W01 runs only after DATAXX holds this method's list. Moving this call above the If block
        ' would run W01 with the list left by the previous ZNNN call.
        W01()
    End Sub
    ''' <summary>
    ''' This method keeps the pattern described at Z776, with 777 as the number in both branches.
    ''' </summary>
    Public Sub Z777()
        ' The test in Z777 reads DATALESS_cmp as it stands when the call starts. Nothing earlier
        ' in this method changes it, so the caller's current setting decides which 777 list is
        ' used.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX777
        Else
            ' Any value other than 0, such as 1 or -3, lands here and leaves DATAXX holding
            ' DATALESS777 when W01 starts.
            DATAXX = DATALESS777
        End If
        ' W01 is called with no argument, so this method passes the 777 choice to it only through
        ' DATAXX.
        W01()
    End Sub
    Public Sub Z778()
        ' Z778 takes no parameters and returns nothing. Its visible effects are the assignment to
        ' DATAXX and whatever W01 then does.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX778
        Else
            DATAXX = DATALESS778
        End If
        ' If W01 changes DATALESS_cmp, the 778 choice already made is not revisited. The new value
        ' affects only the next ZNNN call.
        W01()
    End Sub
    Public Sub Z779()
        ' Calling Z778 and then Z779 leaves DATAXX on a 779 list. The 778 list was in place only
        ' during the W01 call inside Z778.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX779
        Else
            DATAXX = DATALESS779
        End If
        ' When this W01 call begins, DATAXX holds DATAX779 or DATALESS779 and nothing else.
        W01()
    End Sub
    Public Sub Z780()
        ' The test is repeated on every call, so two calls to Z780 made before and after a change
        ' to DATALESS_cmp hand W01 different lists.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX780
        Else
            DATAXX = DATALESS780
        End If
        ' If DATALESS_cmp stays the same, repeated calls to Z780 give W01 the same 780 list each
        ' time.
        W01()
    End Sub
    Public Sub Z781()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX781
        Else
            ' The names DATAX781 and DATALESS781 appear only in Z781 within this file, so renaming
            ' either field touches only this method here.
            DATAXX = DATALESS781
        End If
        W01()
    End Sub
    Public Sub Z782()
        ' Z782 runs in a fixed order: one test, exactly one assignment, then W01. Nothing follows
        ' W01, so Z782 returns as soon as W01 returns.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX782
        Else
            DATAXX = DATALESS782
        End If
        W01()
    End Sub
    Public Sub Z783()
        ' Trace for Z783: with DATALESS_cmp = 0 the steps are the test, DATAXX = DATAX783, then
        ' W01. With DATALESS_cmp = 2 they are the test, DATAXX = DATALESS783, then W01.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX783
        Else
            DATAXX = DATALESS783
        End If
        W01()
    End Sub
    Public Sub Z784()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX784
        Else
            DATAXX = DATALESS784
        End If
        ' Whatever DATALESS_cmp holds, DATAXX has already been overwritten with a 784 list by the
        ' time this call starts.
        W01()
    End Sub
    Public Sub Z785()
        ' Both DATAX785 and DATALESS785 must exist with a type that DATAXX accepts. Both branches
        ' name them, even though only one branch runs per call.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX785
        Else
            DATAXX = DATALESS785
        End If
        W01()
    End Sub
    Public Sub Z786()
        ' With DATALESS_cmp at 0, calling Z785, Z786 and Z787 in turn passes DATAX785, DATAX786
        ' and DATAX787 to W01, one per call.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX786
        Else
            DATAXX = DATALESS786
        End If
        W01()
    End Sub
    Public Sub Z787()
        ' Z787 reads DATALESS_cmp but never writes it. Only W01, if it does so, can change the
        ' setting between this call and the next.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX787
        Else
            DATAXX = DATALESS787
        End If
        W01()
    End Sub
    Public Sub Z788()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX788
        Else
            DATAXX = DATALESS788
        End If
        ' The W01 call for key 788 sees only DATAXX. DATALESS_cmp has already done its work by
        ' this point.
        W01()
    End Sub
    Public Sub Z789()
        ' For Z789, a DATALESS_cmp of 0 selects DATAX789, and 1 selects DATALESS789. The choice is
        ' made once per call.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX789
        Else
            DATAXX = DATALESS789
        End If
        W01()
    End Sub
    Public Sub Z790()
        ' Z790 has no default branch apart from Else. A DATALESS_cmp of 7 is treated exactly like
        ' 1, and both give DATALESS790.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX790
        Else
            DATAXX = DATALESS790
        End If
        ' Any code that reads DATAXX after Z790 returns finds a 790 list, until another ZNNN
        ' method runs.
        W01()
    End Sub
    Public Sub Z791()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX791
        Else
            ' Only this branch of Z791 names DATALESS791, so that list reaches W01 only when
            ' DATALESS_cmp is nonzero.
            DATAXX = DATALESS791
        End If
        W01()
    End Sub
    Public Sub Z792()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX792
        Else
            DATAXX = DATALESS792
        End If
        ' W01 is reached on every call to Z792. Neither branch returns early, so no call skips it.
        W01()
    End Sub
    Public Sub Z793()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX793
        Else
            DATAXX = DATALESS793
        End If
        W01()
    End Sub
    Public Sub Z794()
        ' Z794 makes no check of its own before the test. The If decides everything about which
        ' 794 list W01 receives.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX794
        Else
            DATAXX = DATALESS794
        End If
        W01()
    End Sub
    Public Sub Z795()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX795
        Else
            DATAXX = DATALESS795
        End If
        ' After this call, DATAXX still holds the 795 list until the next ZNNN method replaces it.
        W01()
    End Sub
    Public Sub Z796()
        ' Running Z796 with DATALESS_cmp at 0 and then at 1 gives W01 DATAX796 on the first call
        ' and DATALESS796 on the second.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX796
        Else
            DATAXX = DATALESS796
        End If
        W01()
    End Sub
    Public Sub Z797()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX797
        Else
            DATAXX = DATALESS797
        End If
        W01()
    End Sub
    Public Sub Z798()
        ' Z798 and Z799 differ only in the number. Copying one to make another requires changing
        ' all three occurrences of that number.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX798
        Else
            DATAXX = DATALESS798
        End If
        W01()
    End Sub
    Public Sub Z799()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX799
        Else
            DATAXX = DATALESS799
        End If
        ' For key 799, W01 always starts with DATAXX set inside this same call, never with a list
        ' left from before.
        W01()
    End Sub
    Public Sub Z800()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX800
        Else
            DATAXX = DATALESS800
        End If
        ' The last W01 call before the next summary sends an 800 list. Its choice follows the same
        ' single test on DATALESS_cmp.
        W01()
    End Sub
    ''' <summary>
    ''' The pattern is unchanged across the whole range. Any change to the selection rule, such as
    ''' the test on DATALESS_cmp, has to be repeated in every method from Z776 to Z872, or some keys
    ''' will follow a different rule.
    ''' </summary>
    Public Sub Z801()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX801
        Else
            DATAXX = DATALESS801
        End If
        ' Z801 reaches W01 the same way as Z776. Only the list number differs, here 801 in both
        ' branches.
        W01()
    End Sub
    Public Sub Z802()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX802
        Else
            DATAXX = DATALESS802
        End If
        W01()
    End Sub
    Public Sub Z803()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX803
        Else
            DATAXX = DATALESS803
        End If
        W01()
    End Sub
    Public Sub Z804()
        ' Z804 selects DATAX804 only for an exact 0. Any nonzero DATALESS_cmp selects DATALESS804.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX804
        Else
            DATAXX = DATALESS804
        End If
        W01()
    End Sub
    Public Sub Z805()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX805
        Else
            DATAXX = DATALESS805
        End If
        W01()
    End Sub
    Public Sub Z806()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX806
        Else
            DATAXX = DATALESS806
        End If
        ' After the If in Z806, DATAXX holds one of two lists: DATAX806 or DATALESS806.
        W01()
    End Sub
    Public Sub Z807()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX807
        Else
            DATAXX = DATALESS807
        End If
        W01()
    End Sub
    Public Sub Z808()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX808
        Else
            DATAXX = DATALESS808
        End If
        W01()
    End Sub
    Public Sub Z809()
        ' Between two calls such as Z808 and Z809, DATAXX changes from an 808 list to an 809 list,
        ' even if DATALESS_cmp is unchanged.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX809
        Else
            DATAXX = DATALESS809
        End If
        W01()
    End Sub
    Public Sub Z810()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX810
        Else
            DATAXX = DATALESS810
        End If
        W01()
    End Sub
    Public Sub Z811()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX811
        Else
            DATAXX = DATALESS811
        End If
        W01()
    End Sub
    Public Sub Z812()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX812
        Else
            DATAXX = DATALESS812
        End If
        ' W01 sees the 812 list for the duration of this call. Whatever W01 leaves in DATAXX is
        ' what Z812 leaves behind too.
        W01()
    End Sub
    Public Sub Z813()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX813
        Else
            DATAXX = DATALESS813
        End If
        W01()
    End Sub
    Public Sub Z814()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX814
        Else
            DATAXX = DATALESS814
        End If
        W01()
    End Sub
    Public Sub Z815()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX815
        Else
            DATAXX = DATALESS815
        End If
        W01()
    End Sub
    Public Sub Z816()
        ' Z816 reads DATALESS_cmp once. A change made elsewhere after this test does not affect
        ' the list already stored.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX816
        Else
            DATAXX = DATALESS816
        End If
        W01()
    End Sub
    Public Sub Z817()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX817
        Else
            DATAXX = DATALESS817
        End If
        W01()
    End Sub
    Public Sub Z818()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX818
        Else
            DATAXX = DATALESS818
        End If
        W01()
    End Sub
    Public Sub Z819()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX819
        Else
            DATAXX = DATALESS819
        End If
        W01()
    End Sub
    Public Sub Z820()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX820
        Else
            DATAXX = DATALESS820
        End If
        ' W01 is the single shared step after selection, so any behaviour it adds applies to key
        ' 820 as it does to every other key here.
        W01()
    End Sub
    Public Sub Z821()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX821
        Else
            DATAXX = DATALESS821
        End If
        W01()
    End Sub
    Public Sub Z822()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX822
        Else
            DATAXX = DATALESS822
        End If
        W01()
    End Sub
    Public Sub Z823()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX823
        Else
            DATAXX = DATALESS823
        End If
        W01()
    End Sub
    Public Sub Z824()
        ' With DATALESS_cmp = 0, Z824 gives DATAX824. With DATALESS_cmp = -1, it gives
        ' DATALESS824.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX824
        Else
            DATAXX = DATALESS824
        End If
        W01()
    End Sub
    Public Sub Z825()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX825
        Else
            DATAXX = DATALESS825
        End If
        W01()
    End Sub
    Public Sub Z826()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX826
        Else
            DATAXX = DATALESS826
        End If
        W01()
    End Sub
    Public Sub Z827()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX827
        Else
            DATAXX = DATALESS827
        End If
        W01()
    End Sub
    Public Sub Z828()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX828
        Else
            DATAXX = DATALESS828
        End If
        W01()
    End Sub
    Public Sub Z829()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX829
        Else
            DATAXX = DATALESS829
        End If
        ' The 829 choice stays in DATAXX after W01 returns, until the next ZNNN method overwrites
        ' it.
        W01()
    End Sub
    Public Sub Z830()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX830
        Else
            DATAXX = DATALESS830
        End If
        W01()
    End Sub
    Public Sub Z831()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX831
        Else
            DATAXX = DATALESS831
        End If
        W01()
    End Sub
    Public Sub Z832()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX832
        Else
            DATAXX = DATALESS832
        End If
        W01()
    End Sub
    Public Sub Z833()
        ' Z833 keeps the same three parts: test, assignment, call. Reordering any of them changes
        ' which list W01 works with.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX833
        Else
            DATAXX = DATALESS833
        End If
        W01()
    End Sub
    Public Sub Z834()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX834
        Else
            DATAXX = DATALESS834
        End If
        W01()
    End Sub
    Public Sub Z835()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX835
        Else
            DATAXX = DATALESS835
        End If
        W01()
    End Sub
    Public Sub Z836()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX836
        Else
            DATAXX = DATALESS836
        End If
        W01()
    End Sub
    Public Sub Z837()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX837
        Else
            DATAXX = DATALESS837
        End If
        W01()
    End Sub
    Public Sub Z838()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX838
        Else
            DATAXX = DATALESS838
        End If
        ' Both lists for key 838 are named here, but on any one call W01 sees only one of them.
        W01()
    End Sub
    Public Sub Z839()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX839
        Else
            DATAXX = DATALESS839
        End If
        W01()
    End Sub
    Public Sub Z840()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX840
        Else
            DATAXX = DATALESS840
        End If
        W01()
    End Sub
    Public Sub Z841()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX841
        Else
            DATAXX = DATALESS841
        End If
        W01()
    End Sub
    Public Sub Z842()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX842
        Else
            DATAXX = DATALESS842
        End If
        W01()
    End Sub
    Public Sub Z843()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX843
        Else
            DATAXX = DATALESS843
        End If
        W01()
    End Sub
    Public Sub Z844()
        ' Z844 treats every nonzero DATALESS_cmp the same, so 1 and 100 both select DATALESS844.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX844
        Else
            DATAXX = DATALESS844
        End If
        W01()
    End Sub
    Public Sub Z845()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX845
        Else
            DATAXX = DATALESS845
        End If
        W01()
    End Sub
    Public Sub Z846()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX846
        Else
            DATAXX = DATALESS846
        End If
        W01()
    End Sub
    Public Sub Z847()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX847
        Else
            DATAXX = DATALESS847
        End If
        W01()
    End Sub
    Public Sub Z848()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX848
        Else
            DATAXX = DATALESS848
        End If
        W01()
    End Sub
    Public Sub Z849()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX849
        Else
            DATAXX = DATALESS849
        End If
        ' Calling Z849 right after Z848 replaces the 848 list in DATAXX before W01 runs again.
        W01()
    End Sub
    Public Sub Z850()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX850
        Else
            DATAXX = DATALESS850
        End If
        W01()
    End Sub
    Public Sub Z851()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX851
        Else
            DATAXX = DATALESS851
        End If
        W01()
    End Sub
    Public Sub Z852()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX852
        Else
            DATAXX = DATALESS852
        End If
        W01()
    End Sub
    Public Sub Z853()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX853
        Else
            DATAXX = DATALESS853
        End If
        W01()
    End Sub
    Public Sub Z854()
        ' For Z854, the DATAX854 branch needs DATALESS_cmp to compare equal to 0. No other value
        ' reaches it.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX854
        Else
            DATAXX = DATALESS854
        End If
        W01()
    End Sub
    Public Sub Z855()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX855
        Else
            DATAXX = DATALESS855
        End If
        W01()
    End Sub
    Public Sub Z856()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX856
        Else
            DATAXX = DATALESS856
        End If
        W01()
    End Sub
    Public Sub Z857()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX857
        Else
            DATAXX = DATALESS857
        End If
        W01()
    End Sub
    Public Sub Z858()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX858
        Else
            DATAXX = DATALESS858
        End If
        W01()
    End Sub
    Public Sub Z859()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX859
        Else
            DATAXX = DATALESS859
        End If
        ' The W01 call here follows the 859 assignment directly, with no other statement between
        ' them.
        W01()
    End Sub
    Public Sub Z860()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX860
        Else
            DATAXX = DATALESS860
        End If
        W01()
    End Sub
    Public Sub Z861()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX861
        Else
            DATAXX = DATALESS861
        End If
        W01()
    End Sub
    Public Sub Z862()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX862
        Else
            DATAXX = DATALESS862
        End If
        W01()
    End Sub
    Public Sub Z863()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX863
        Else
            DATAXX = DATALESS863
        End If
        W01()
    End Sub
    Public Sub Z864()
        ' Z864 uses the same setting as all its neighbours. Changing DATALESS_cmp once switches
        ' key 864 along with every other key in the range.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX864
        Else
            DATAXX = DATALESS864
        End If
        W01()
    End Sub
    Public Sub Z865()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX865
        Else
            DATAXX = DATALESS865
        End If
        W01()
    End Sub
    Public Sub Z866()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX866
        Else
            DATAXX = DATALESS866
        End If
        W01()
    End Sub
    Public Sub Z867()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX867
        Else
            DATAXX = DATALESS867
        End If
        W01()
    End Sub
    Public Sub Z868()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX868
        Else
            DATAXX = DATALESS868
        End If
        ' DATAXX holds DATAX868 or DATALESS868 when this W01 call begins, chosen in this same
        ' call.
        W01()
    End Sub
    Public Sub Z869()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX869
        Else
            DATAXX = DATALESS869
        End If
        W01()
    End Sub
    Public Sub Z870()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX870
        Else
            DATAXX = DATALESS870
        End If
        W01()
    End Sub
    Public Sub Z871()
        ' Z871 is the last method before Z872 and follows the same four steps with 871 in both
        ' branches.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX871
        Else
            DATAXX = DATALESS871
        End If
        W01()
    End Sub
    ''' <summary>
    ''' This is the last method in the range. A new method added after it must use its own number in
    ''' the name and in both branches, and must assign DATAXX before calling W01.
    ''' </summary>
    Public Sub Z872()
        ' With DATALESS_cmp at 0, Z872 selects DATAX872. With any other value, it selects
        ' DATALESS872.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX872
        Else
            DATAXX = DATALESS872
        End If
        ' When Z872 runs, the final W01 call in the range sees an 872 list in DATAXX and nothing
        ' from earlier calls.
        W01()
    End Sub
End Class

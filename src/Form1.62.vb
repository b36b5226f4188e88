Partial Friend Class Form1
    Inherits Form

#Region "set"
    ''' <summary>
    ''' Each routine uses its own number in both data names: Z873 reads DATAX873 and DATALESS873.
    ''' When adding or editing a routine, both names must carry the routine's number. Otherwise this
    ''' routine would silently select another entry's data, since every entry goes into the same
    ''' DATAXX.
    ''' </summary>
    Public Sub Z873()
        ' Only a value of exactly 0 selects the full DATAX873 set. Any other value, including a
        ' negative one, selects DATALESS873. The mode is read at call time, so a later change to
        ' DATALESS_cmp leaves DATAXX holding the old choice until one of these routines runs
        ' again.
        If DATALESS_cmp = 0 Then DATAXX = DATAX873 Else DATAXX = DATALESS873
        ' DATAXX is assigned before this call, so W01 runs with this entry's data already in place
        ' rather than whatever an earlier routine left there. The call is made in both modes, so
        ' the display is refreshed whether the full or the reduced set was chosen.
        Call W01()
    End Sub
    ''' <summary>
    ''' DATAXX is shared by every routine in this region, so each call replaces the previous
    ''' selection. When W01 runs, only the data from the most recently called routine is held.
    ''' </summary>
    Public Sub Z874()
        ' Same pattern as Z873 with the number 874. When DATALESS_cmp is 0 this picks DATAX874,
        ' and for a value such as 1 or −1 it picks DATALESS874.
        If DATALESS_cmp = 0 Then DATAXX = DATAX874 Else DATAXX = DATALESS874
        ' If W01 raises an error, DATAXX still holds the 874 selection made on the line above,
        ' since nothing here puts back the earlier value.
        Call W01()
    End Sub
    Public Sub Z875()
        ' The single-line If runs exactly one of its two assignments, so DATAXX is written once
        ' per call and the field that was not chosen is not read at all.
        If DATALESS_cmp = 0 Then DATAXX = DATAX875 Else DATAXX = DATALESS875
        ' Call W01() sits on its own line after the If, so the condition does not govern it. The
        ' Call keyword is optional in Visual Basic, and W01() alone would behave the same.
        Call W01()
    End Sub
    Public Sub Z876()
        ' These routines take no parameters, so each data number is fixed in the routine's own
        ' name. Choosing which Z routine to call is the only way to choose which numbered pair is
        ' used.
        If DATALESS_cmp = 0 Then DATAXX = DATAX876 Else DATAXX = DATALESS876
        Call W01()
    End Sub
    Public Sub Z877()
        ' The routine name must match the field numbers as well. A copied routine named Z877 that
        ' still read DATAX876 would compile and run, silently using 876 data under the 877 name.
        If DATALESS_cmp = 0 Then DATAXX = DATAX877 Else DATAXX = DATALESS877
        Call W01()
    End Sub
    Public Sub Z878()
        ' Calling Z878 twice in a row with DATALESS_cmp unchanged assigns the same field again and
        ' runs W01 a second time. No check skips a selection that has not changed.
        If DATALESS_cmp = 0 Then DATAXX = DATAX878 Else DATAXX = DATALESS878
        Call W01()
    End Sub
    Public Sub Z879()
        ' Each call reads DATALESS_cmp afresh. If it is 0 when Z879 runs and is set to 1 before
        ' Z880 runs, Z879 uses DATAX879 while Z880 uses DATALESS880.
        If DATALESS_cmp = 0 Then DATAXX = DATAX879 Else DATAXX = DATALESS879
        Call W01()
    End Sub
    Public Sub Z880()
        If DATALESS_cmp = 0 Then DATAXX = DATAX880 Else DATAXX = DATALESS880
        Call W01()
    End Sub
    Public Sub Z881()
        ' Because Z881 and its neighbours are Public, code outside Form1 can invoke them too, and
        ' every caller goes through the same DATAXX.
        If DATALESS_cmp = 0 Then DATAXX = DATAX881 Else DATAXX = DATALESS881
        Call W01()
    End Sub
    Public Sub Z882()
        If DATALESS_cmp = 0 Then DATAXX = DATAX882 Else DATAXX = DATALESS882
        Call W01()
    End Sub
    Public Sub Z883()
        ' A routine's position in the block follows from its number: Z883 is the 11th routine,
        ' since 883 − 873 + 1 = 11.
        If DATALESS_cmp = 0 Then DATAXX = DATAX883 Else DATAXX = DATALESS883
        Call W01()
    End Sub
    Public Sub Z884()
        If DATALESS_cmp = 0 Then DATAXX = DATAX884 Else DATAXX = DATALESS884
        Call W01()
    End Sub
    Public Sub Z885()
        If DATALESS_cmp = 0 Then DATAXX = DATAX885 Else DATAXX = DATALESS885
        Call W01()
    End Sub
    Public Sub Z886()
        If DATALESS_cmp = 0 Then DATAXX = DATAX886 Else DATAXX = DATALESS886
        Call W01()
    End Sub
    Public Sub Z887()
        If DATALESS_cmp = 0 Then DATAXX = DATAX887 Else DATAXX = DATALESS887
        Call W01()
    End Sub
    Public Sub Z888()
        If DATALESS_cmp = 0 Then DATAXX = DATAX888 Else DATAXX = DATALESS888
        Call W01()
    End Sub
    Public Sub Z889()
        If DATALESS_cmp = 0 Then DATAXX = DATAX889 Else DATAXX = DATALESS889
        Call W01()
    End Sub
    Public Sub Z890()
        If DATALESS_cmp = 0 Then DATAXX = DATAX890 Else DATAXX = DATALESS890
        Call W01()
    End Sub
    Public Sub Z891()
        ' Z891 is the 19th routine (891 − 873 + 1). That order has no effect at run time, because
        ' no routine calls or depends on its neighbours, so they may be called in any order.
        If DATALESS_cmp = 0 Then DATAXX = DATAX891 Else DATAXX = DATALESS891
        Call W01()
    End Sub
    Public Sub Z892()
        If DATALESS_cmp = 0 Then DATAXX = DATAX892 Else DATAXX = DATALESS892
        Call W01()
    End Sub
    Public Sub Z893()
        If DATALESS_cmp = 0 Then DATAXX = DATAX893 Else DATAXX = DATALESS893
        Call W01()
    End Sub
    Public Sub Z894()
        If DATALESS_cmp = 0 Then DATAXX = DATAX894 Else DATAXX = DATALESS894
        Call W01()
    End Sub
    Public Sub Z895()
        If DATALESS_cmp = 0 Then DATAXX = DATAX895 Else DATAXX = DATALESS895
        Call W01()
    End Sub
    Public Sub Z896()
        If DATALESS_cmp = 0 Then DATAXX = DATAX896 Else DATAXX = DATALESS896
        Call W01()
    End Sub
    Public Sub Z897()
        If DATALESS_cmp = 0 Then DATAXX = DATAX897 Else DATAXX = DATALESS897
        Call W01()
    End Sub
    Public Sub Z898()
        If DATALESS_cmp = 0 Then DATAXX = DATAX898 Else DATAXX = DATALESS898
        Call W01()
    End Sub
    Public Sub Z899()
        ' Numbering crosses from Z899 to Z900 without a break, so a routine number is not tied to
        ' a hundreds group. DATAX899 and DATAX900 are simply consecutive entries.
        If DATALESS_cmp = 0 Then DATAXX = DATAX899 Else DATAXX = DATALESS899
        Call W01()
    End Sub
    ''' <summary>
    ''' Like every routine here, Z900 assigns only DATAXX before refreshing. DATALESS_cmp and the
    ''' numbered DATAX and DATALESS fields are only read, never written, by these routines.
    ''' </summary>
    Public Sub Z900()
        If DATALESS_cmp = 0 Then DATAXX = DATAX900 Else DATAXX = DATALESS900
        ' The routines are Subs and return nothing. A caller sees the result only through DATAXX
        ' and whatever W01 leaves behind.
        Call W01()
    End Sub
    Public Sub Z901()
        If DATALESS_cmp = 0 Then DATAXX = DATAX901 Else DATAXX = DATALESS901
        Call W01()
    End Sub
    Public Sub Z902()
        If DATALESS_cmp = 0 Then DATAXX = DATAX902 Else DATAXX = DATALESS902
        Call W01()
    End Sub
    Public Sub Z903()
        If DATALESS_cmp = 0 Then DATAXX = DATAX903 Else DATAXX = DATALESS903
        Call W01()
    End Sub
    Public Sub Z904()
        If DATALESS_cmp = 0 Then DATAXX = DATAX904 Else DATAXX = DATALESS904
        Call W01()
    End Sub
    Public Sub Z905()
        If DATALESS_cmp = 0 Then DATAXX = DATAX905 Else DATAXX = DATALESS905
        Call W01()
    End Sub
    Public Sub Z906()
        ' With DATALESS_cmp = 0, calling Z906 and then Z905 leaves DATAXX holding DATAX905. The
        ' later call's assignment wins, whatever the order of the numbers.
        If DATALESS_cmp = 0 Then DATAXX = DATAX906 Else DATAXX = DATALESS906
        Call W01()
    End Sub
    Public Sub Z907()
        If DATALESS_cmp = 0 Then DATAXX = DATAX907 Else DATAXX = DATALESS907
        Call W01()
    End Sub
    Public Sub Z908()
        If DATALESS_cmp = 0 Then DATAXX = DATAX908 Else DATAXX = DATALESS908
        Call W01()
    End Sub
    Public Sub Z909()
        If DATALESS_cmp = 0 Then DATAXX = DATAX909 Else DATAXX = DATALESS909
        Call W01()
    End Sub
    Public Sub Z910()
        If DATALESS_cmp = 0 Then DATAXX = DATAX910 Else DATAXX = DATALESS910
        Call W01()
    End Sub
    Public Sub Z911()
        If DATALESS_cmp = 0 Then DATAXX = DATAX911 Else DATAXX = DATALESS911
        Call W01()
    End Sub
    Public Sub Z912()
        ' A class cannot hold two routines with the same name and the same empty parameter list,
        ' even when they sit in separate partial files. Adding a second Z912 anywhere in Form1
        ' therefore fails to compile rather than replacing this one.
        If DATALESS_cmp = 0 Then DATAXX = DATAX912 Else DATAXX = DATALESS912
        Call W01()
    End Sub
    Public Sub Z913()
        If DATALESS_cmp = 0 Then DATAXX = DATAX913 Else DATAXX = DATALESS913
        Call W01()
    End Sub
    Public Sub Z914()
        If DATALESS_cmp = 0 Then DATAXX = DATAX914 Else DATAXX = DATALESS914
        Call W01()
    End Sub
    Public Sub Z915()
        If DATALESS_cmp = 0 Then DATAXX = DATAX915 Else DATAXX = DATALESS915
        Call W01()
    End Sub
    Public Sub Z916()
        If DATALESS_cmp = 0 Then DATAXX = DATAX916 Else DATAXX = DATALESS916
        Call W01()
    End Sub
    Public Sub Z917()
        If DATALESS_cmp = 0 Then DATAXX = DATAX917 Else DATAXX = DATALESS917
        Call W01()
    End Sub
    Public Sub Z918()
        If DATALESS_cmp = 0 Then DATAXX = DATAX918 Else DATAXX = DATALESS918
        Call W01()
    End Sub
    Public Sub Z919()
        If DATALESS_cmp = 0 Then DATAXX = DATAX919 Else DATAXX = DATALESS919
        Call W01()
    End Sub
    Public Sub Z920()
        If DATALESS_cmp = 0 Then DATAXX = DATAX920 Else DATAXX = DATALESS920
        Call W01()
    End Sub
    Public Sub Z921()
        ' Z921 is the middle routine of the block. It is number 49 (921 − 873 + 1), with 48
        ' routines before it and 48 after it, up to Z969.
        If DATALESS_cmp = 0 Then DATAXX = DATAX921 Else DATAXX = DATALESS921
        Call W01()
    End Sub
    Public Sub Z922()
        If DATALESS_cmp = 0 Then DATAXX = DATAX922 Else DATAXX = DATALESS922
        Call W01()
    End Sub
    Public Sub Z923()
        If DATALESS_cmp = 0 Then DATAXX = DATAX923 Else DATAXX = DATALESS923
        Call W01()
    End Sub
    Public Sub Z924()
        If DATALESS_cmp = 0 Then DATAXX = DATAX924 Else DATAXX = DATALESS924
        Call W01()
    End Sub
    Public Sub Z925()
        If DATALESS_cmp = 0 Then DATAXX = DATAX925 Else DATAXX = DATALESS925
        Call W01()
    End Sub
    Public Sub Z926()
        If DATALESS_cmp = 0 Then DATAXX = DATAX926 Else DATAXX = DATALESS926
        Call W01()
    End Sub
    Public Sub Z927()
        If DATALESS_cmp = 0 Then DATAXX = DATAX927 Else DATAXX = DATALESS927
        Call W01()
    End Sub
    Public Sub Z928()
        If DATALESS_cmp = 0 Then DATAXX = DATAX928 Else DATAXX = DATALESS928
        Call W01()
    End Sub
    Public Sub Z929()
        If DATALESS_cmp = 0 Then DATAXX = DATAX929 Else DATAXX = DATALESS929
        Call W01()
    End Sub
    Public Sub Z930()
        If DATALESS_cmp = 0 Then DATAXX = DATAX930 Else DATAXX = DATALESS930
        Call W01()
    End Sub
    Public Sub Z931()
        ' The test compares against 0 at the moment this line runs. Which set is chosen depends
        ' only on DATALESS_cmp then, not on which routine ran before.
        If DATALESS_cmp = 0 Then DATAXX = DATAX931 Else DATAXX = DATALESS931
        Call W01()
    End Sub
    Public Sub Z932()
        If DATALESS_cmp = 0 Then DATAXX = DATAX932 Else DATAXX = DATALESS932
        Call W01()
    End Sub
    Public Sub Z933()
        If DATALESS_cmp = 0 Then DATAXX = DATAX933 Else DATAXX = DATALESS933
        Call W01()
    End Sub
    Public Sub Z934()
        If DATALESS_cmp = 0 Then DATAXX = DATAX934 Else DATAXX = DATALESS934
        Call W01()
    End Sub
    Public Sub Z935()
        ' Both fields named here must exist, with a type that can be assigned to DATAXX. A missing
        ' DATALESS935 is a compile error even if the reduced mode is never used at run time.
        If DATALESS_cmp = 0 Then DATAXX = DATAX935 Else DATAXX = DATALESS935
        Call W01()
    End Sub
    Public Sub Z936()
        If DATALESS_cmp = 0 Then DATAXX = DATAX936 Else DATAXX = DATALESS936
        Call W01()
    End Sub
    Public Sub Z937()
        If DATALESS_cmp = 0 Then DATAXX = DATAX937 Else DATAXX = DATALESS937
        Call W01()
    End Sub
    Public Sub Z938()
        If DATALESS_cmp = 0 Then DATAXX = DATAX938 Else DATAXX = DATALESS938
        Call W01()
    End Sub
    Public Sub Z939()
        If DATALESS_cmp = 0 Then DATAXX = DATAX939 Else DATAXX = DATALESS939
        Call W01()
    End Sub
    Public Sub Z940()
        If DATALESS_cmp = 0 Then DATAXX = DATAX940 Else DATAXX = DATALESS940
        Call W01()
    End Sub
    Public Sub Z941()
        ' For DATALESS_cmp = 3 the comparison is false and DATALESS941 is assigned. For 0,
        ' DATAX941 is assigned. In either case the other field is left untouched.
        If DATALESS_cmp = 0 Then DATAXX = DATAX941 Else DATAXX = DATALESS941
        Call W01()
    End Sub
    Public Sub Z942()
        If DATALESS_cmp = 0 Then DATAXX = DATAX942 Else DATAXX = DATALESS942
        Call W01()
    End Sub
    Public Sub Z943()
        If DATALESS_cmp = 0 Then DATAXX = DATAX943 Else DATAXX = DATALESS943
        Call W01()
    End Sub
    Public Sub Z944()
        If DATALESS_cmp = 0 Then DATAXX = DATAX944 Else DATAXX = DATALESS944
        Call W01()
    End Sub
    Public Sub Z945()
        If DATALESS_cmp = 0 Then DATAXX = DATAX945 Else DATAXX = DATALESS945
        Call W01()
    End Sub
    Public Sub Z946()
        If DATALESS_cmp = 0 Then DATAXX = DATAX946 Else DATAXX = DATALESS946
        Call W01()
    End Sub
    Public Sub Z947()
        If DATALESS_cmp = 0 Then DATAXX = DATAX947 Else DATAXX = DATALESS947
        Call W01()
    End Sub
    Public Sub Z948()
        If DATALESS_cmp = 0 Then DATAXX = DATAX948 Else DATAXX = DATALESS948
        Call W01()
    End Sub
    Public Sub Z949()
        If DATALESS_cmp = 0 Then DATAXX = DATAX949 Else DATAXX = DATALESS949
        Call W01()
    End Sub
    Public Sub Z950()
        If DATALESS_cmp = 0 Then DATAXX = DATAX950 Else DATAXX = DATALESS950
        Call W01()
    End Sub
    Public Sub Z951()
        If DATALESS_cmp = 0 Then DATAXX = DATAX951 Else DATAXX = DATALESS951
        Call W01()
    End Sub
    Public Sub Z952()
        If DATALESS_cmp = 0 Then DATAXX = DATAX952 Else DATAXX = DATALESS952
        Call W01()
    End Sub
    Public Sub Z953()
        If DATALESS_cmp = 0 Then DATAXX = DATAX953 Else DATAXX = DATALESS953
        Call W01()
    End Sub
    Public Sub Z954()
        ' A failure inside W01 passes up to whoever called Z954, because no error handling
        ' surrounds the call here.
        If DATALESS_cmp = 0 Then DATAXX = DATAX954 Else DATAXX = DATALESS954
        Call W01()
    End Sub
    Public Sub Z955()
        If DATALESS_cmp = 0 Then DATAXX = DATAX955 Else DATAXX = DATALESS955
        Call W01()
    End Sub
    Public Sub Z956()
        If DATALESS_cmp = 0 Then DATAXX = DATAX956 Else DATAXX = DATALESS956
        Call W01()
    End Sub
    Public Sub Z957()
        If DATALESS_cmp = 0 Then DATAXX = DATAX957 Else DATAXX = DATALESS957
        Call W01()
    End Sub
    Public Sub Z958()
        If DATALESS_cmp = 0 Then DATAXX = DATAX958 Else DATAXX = DATALESS958
        Call W01()
    End Sub
    Public Sub Z959()
        If DATALESS_cmp = 0 Then DATAXX = DATAX959 Else DATAXX = DATALESS959
        Call W01()
    End Sub
    Public Sub Z960()
        If DATALESS_cmp = 0 Then DATAXX = DATAX960 Else DATAXX = DATALESS960
        Call W01()
    End Sub
    Public Sub Z961()
        If DATALESS_cmp = 0 Then DATAXX = DATAX961 Else DATAXX = DATALESS961
        Call W01()
    End Sub
    Public Sub Z962()
        If DATALESS_cmp = 0 Then DATAXX = DATAX962 Else DATAXX = DATALESS962
        Call W01()
    End Sub
    Public Sub Z963()
        If DATALESS_cmp = 0 Then DATAXX = DATAX963 Else DATAXX = DATALESS963
        Call W01()
    End Sub
    Public Sub Z964()
        ' Z964 is the 92nd routine (964 − 873 + 1), so five more follow it, Z965 through Z969.
        If DATALESS_cmp = 0 Then DATAXX = DATAX964 Else DATAXX = DATALESS964
        Call W01()
    End Sub
    Public Sub Z965()
        If DATALESS_cmp = 0 Then DATAXX = DATAX965 Else DATAXX = DATALESS965
        Call W01()
    End Sub
    Public Sub Z966()
        If DATALESS_cmp = 0 Then DATAXX = DATAX966 Else DATAXX = DATALESS966
        Call W01()
    End Sub
    Public Sub Z967()
        If DATALESS_cmp = 0 Then DATAXX = DATAX967 Else DATAXX = DATALESS967
        Call W01()
    End Sub
    Public Sub Z968()
        ' Z968 is the second to last routine. A new number such as 970 would need its own routine
        ' plus DATAX970 and DATALESS970 fields, following this same two-line body.
        If DATALESS_cmp = 0 Then DATAXX = DATAX968 Else DATAXX = DATALESS968
        Call W01()
    End Sub
    ''' <summary>
    ''' This is the last routine of the block, which runs without gaps from Z873 to Z969. That is 97
    ''' routines in all (969 − 873 + 1). A number outside 873 to 969 has no routine in this region.
    ''' </summary>
    Public Sub Z969()
        If DATALESS_cmp = 0 Then DATAXX = DATAX969 Else DATAXX = DATALESS969
        ' Nothing runs after W01 returns, so whatever W01 does with DATAXX is the final effect of
        ' calling Z969.
        Call W01()
    End Sub
#End Region
End Class

Imports System.Media
Imports Microsoft.Win32
Imports System.Data.OleDb
Imports System.ServiceProcess
Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Z194 through Z290 all follow one rule: routine ZN puts DATAXN in DATAXX when DATALESS_cmp is
    ''' 0, or DATALESSN otherwise, then calls W01. Both names must carry the same N as the routine.
    ''' A mismatch still compiles and would quietly show a block from another number.
    ''' </summary>
    Sub Z194()
        ' Only an exact 0 selects the full table. Any other value, positive or negative, selects
        ' the reduced one, so the test is not a plain true or false check.
        If DATALESS_cmp = 0 Then
            ' Neither branch checks the chosen block for empty or missing contents. Whatever
            ' DATAXN or DATALESSN holds at this moment is what DATAXX is given.
            DATAXX = DATAX194
        Else
            ' Every nonzero value of DATALESS_cmp lands here, so 1, 2 and 1000 all leave
            ' DATALESS194 in DATAXX and lead to the same W01 call as each other.
            DATAXX = DATALESS194
        End If
        ' DATAXX is assigned before W01 is called, so W01 never runs while DATAXX still holds the
        ' block left by an earlier Z routine.
        W01()
    End Sub
    ''' <summary>
    ''' Z195 takes no arguments and returns nothing, so the block it chose can be seen afterwards
    ''' only through DATAXX and through whatever W01 did with the state at the time of the call.
    ''' </summary>
    Sub Z195()
        ' DATALESS_cmp is read again on every call. Changing it affects only the next Z routine
        ' called, not the block already sitting in DATAXX.
        If DATALESS_cmp = 0 Then
            ' The test against 0 is written out separately in each of the 97 routines. Changing
            ' which value counts as the full-table case means editing all of them, since there is
            ' no shared check.
            DATAXX = DATAX195
        Else
            ' On this path DATAX195 is not read at all. Only DATALESS195 is touched, so the
            ' contents of the full block for 195 make no difference to DATAXX during this call.
            DATAXX = DATALESS195
        End If
        ' DATAXX is one shared field for every Z routine. Two calls in a row leave only the second
        ' routine's block in it.
        W01()
    End Sub
    ''' <summary>
    ''' Declared without an access modifier, these routines are Public members of a Friend class.
    ''' Any code in the same assembly can call Z196 or its neighbours directly.
    ''' </summary>
    Sub Z196()
        If DATALESS_cmp = 0 Then
            ' With DATALESS_cmp = 0, Z196 stores DATAX196 in DATAXX. With DATALESS_cmp = 5 the
            ' Else branch below stores DATALESS196 instead, and the W01 call that follows is the
            ' same in both cases.
            DATAXX = DATAX196
        Else
            ' If DATALESS_cmp is nonzero, there is no fallback to DATAX196 when the reduced block
            ' lacks a candidate. The full table is consulted only when the flag is exactly 0.
            DATAXX = DATALESS196
        End If
        ' If W01 raises an exception, the assignment above has already run. DATAXX keeps the 196
        ' block even though W01 did not complete, so a caller that catches the error sees that
        ' block rather than the earlier one.
        W01()
    End Sub
    ''' <summary>
    ''' The routines appear in rising numeric order, but that order has no effect on behaviour. Only
    ''' the digits in each routine's own names decide which pair of blocks it reads.
    ''' </summary>
    Sub Z197()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX197
        Else
            DATAXX = DATALESS197
        End If
        W01()
    End Sub
    Sub Z198()
        ' Calling Z198 twice with the flag changed in between gives two different results. The
        ' first call, with DATALESS_cmp = 0, stores DATAX198; after the flag is set to 2, the
        ' second call stores DATALESS198 over it.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX198
        Else
            DATAXX = DATALESS198
        End If
        ' W01 sits outside the If, so it runs on both paths. The full and reduced cases differ
        ' only in which block DATAXX holds while W01 runs.
        W01()
    End Sub
    Sub Z199()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX199
        Else
            DATAXX = DATALESS199
        End If
        W01()
    End Sub
    Sub Z200()
        ' DATALESS_cmp is read directly from the field, not from a local copy or a parameter, so
        ' the branch taken depends on the field's value at the moment Z200 starts.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX200
        Else
            DATAXX = DATALESS200
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Z201 with DATALESS_cmp = 0 sets DATAXX to DATAX201, and with DATALESS_cmp = 3 sets it to
    ''' DATALESS201. The number never shifts between the two sources.
    ''' </summary>
    Sub Z201()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX201
        Else
            DATAXX = DATALESS201
        End If
        W01()
    End Sub
    Sub Z202()
        ' Either block may be stored in the same field, so DATAX202 and DATALESS202 both have to
        ' be assignable to the type of DATAXX. Changing that type affects the assignments in every
        ' routine from Z194 to Z290.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX202
        Else
            DATAXX = DATALESS202
        End If
        W01()
    End Sub
    Sub Z203()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX203
        Else
            DATAXX = DATALESS203
        End If
        W01()
    End Sub
    Sub Z204()
        ' A block can be chosen only by calling the routine that carries its number, because none
        ' of these routines take a number as an argument. Picking 204 at run time means calling
        ' Z204 itself.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX204
        Else
            DATAXX = DATALESS204
        End If
        W01()
    End Sub
    Sub Z205()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX205
        Else
            DATAXX = DATALESS205
        End If
        W01()
    End Sub
    Sub Z206()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX206
        Else
            DATAXX = DATALESS206
        End If
        W01()
    End Sub
    Sub Z207()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX207
        Else
            DATAXX = DATALESS207
        End If
        W01()
    End Sub
    Sub Z208()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX208
        Else
            DATAXX = DATALESS208
        End If
        W01()
    End Sub
    Sub Z209()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX209
        Else
            DATAXX = DATALESS209
        End If
        W01()
    End Sub
    Sub Z210()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX210
        Else
            DATAXX = DATALESS210
        End If
        W01()
    End Sub
    Sub Z211()
        ' Z210 with DATALESS_cmp = 1 followed by Z211 with DATALESS_cmp = 0 leaves DATALESS210 and
        ' then DATAX211 in DATAXX. The flag is applied per call, not fixed across the range.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX211
        Else
            DATAXX = DATALESS211
        End If
        W01()
    End Sub
    Sub Z212()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX212
        Else
            DATAXX = DATALESS212
        End If
        W01()
    End Sub
    Sub Z213()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX213
        Else
            ' The Else branch has no further test, so values such as -20 or 7 reach this
            ' assignment in the same way. No value of the flag skips both branches.
            DATAXX = DATALESS213
        End If
        W01()
    End Sub
    Sub Z214()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX214
        Else
            DATAXX = DATALESS214
        End If
        W01()
    End Sub
    Sub Z215()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX215
        Else
            DATAXX = DATALESS215
        End If
        W01()
    End Sub
    Sub Z216()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX216
        Else
            DATAXX = DATALESS216
        End If
        W01()
    End Sub
    Sub Z217()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX217
        Else
            DATAXX = DATALESS217
        End If
        W01()
    End Sub
    Sub Z218()
        ' Z218 is in the middle of the range, yet it follows exactly the same rule as Z194 and
        ' Z290. No number between the two ends gets special handling.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX218
        Else
            DATAXX = DATALESS218
        End If
        W01()
    End Sub
    Sub Z219()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX219
        Else
            DATAXX = DATALESS219
        End If
        W01()
    End Sub
    Sub Z220()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX220
        Else
            DATAXX = DATALESS220
        End If
        W01()
    End Sub
    Sub Z221()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX221
        Else
            DATAXX = DATALESS221
        End If
        W01()
    End Sub
    Sub Z222()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX222
        Else
            DATAXX = DATALESS222
        End If
        W01()
    End Sub
    Sub Z223()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX223
        Else
            DATAXX = DATALESS223
        End If
        W01()
    End Sub
    Sub Z224()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX224
        Else
            DATAXX = DATALESS224
        End If
        ' The only thing Z224 changes before calling W01 is DATAXX, and W01 is called with no
        ' arguments.
        W01()
    End Sub
    Sub Z225()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX225
        Else
            DATAXX = DATALESS225
        End If
        W01()
    End Sub
    Sub Z226()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX226
        Else
            DATAXX = DATALESS226
        End If
        W01()
    End Sub
    Sub Z227()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX227
        Else
            DATAXX = DATALESS227
        End If
        W01()
    End Sub
    Sub Z228()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX228
        Else
            DATAXX = DATALESS228
        End If
        W01()
    End Sub
    Sub Z229()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX229
        Else
            DATAXX = DATALESS229
        End If
        W01()
    End Sub
    Sub Z230()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX230
        Else
            DATAXX = DATALESS230
        End If
        W01()
    End Sub
    Sub Z231()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX231
        Else
            DATAXX = DATALESS231
        End If
        W01()
    End Sub
    Sub Z232()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX232
        Else
            DATAXX = DATALESS232
        End If
        W01()
    End Sub
    Sub Z233()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX233
        Else
            DATAXX = DATALESS233
        End If
        W01()
    End Sub
    Sub Z234()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX234
        Else
            DATAXX = DATALESS234
        End If
        W01()
    End Sub
    Sub Z235()
        ' Deleting one routine, such as Z235, leaves DATAX235 and DATALESS235 declared but no
        ' longer reached from this file, since no other routine here refers to the 235 names.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX235
        Else
            DATAXX = DATALESS235
        End If
        W01()
    End Sub
    Sub Z236()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX236
        Else
            DATAXX = DATALESS236
        End If
        W01()
    End Sub
    Sub Z237()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX237
        Else
            DATAXX = DATALESS237
        End If
        W01()
    End Sub
    Sub Z238()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX238
        Else
            DATAXX = DATALESS238
        End If
        W01()
    End Sub
    Sub Z239()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX239
        Else
            DATAXX = DATALESS239
        End If
        W01()
    End Sub
    Sub Z240()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX240
        Else
            DATAXX = DATALESS240
        End If
        W01()
    End Sub

    ''' <summary>
    ''' Z241 continues the same pattern as Z240. The blank line above it does not start a different
    ''' rule.
    ''' </summary>
    Sub Z241()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX241
        Else
            ' For example, Z241 with DATALESS_cmp = -1 takes this branch and sets DATAXX to
            ' DATALESS241, because -1 is not 0.
            DATAXX = DATALESS241
        End If
        W01()
    End Sub
    Sub Z242()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX242
        Else
            DATAXX = DATALESS242
        End If
        W01()
    End Sub
    Sub Z243()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX243
        Else
            DATAXX = DATALESS243
        End If
        W01()
    End Sub
    Sub Z244()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX244
        Else
            DATAXX = DATALESS244
        End If
        W01()
    End Sub
    Sub Z245()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX245
        Else
            DATAXX = DATALESS245
        End If
        W01()
    End Sub
    Sub Z246()
        ' In every routine the full source sits under the If and the reduced source under the
        ' Else. Swapping one pair, as in Z246, would invert the meaning of the flag for that
        ' number only.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX246
        Else
            DATAXX = DATALESS246
        End If
        W01()
    End Sub
    Sub Z247()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX247
        Else
            DATAXX = DATALESS247
        End If
        W01()
    End Sub
    Sub Z248()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX248
        Else
            DATAXX = DATALESS248
        End If
        W01()
    End Sub
    Sub Z249()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX249
        Else
            DATAXX = DATALESS249
        End If
        W01()
    End Sub
    Sub Z250()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX250
        Else
            DATAXX = DATALESS250
        End If
        W01()
    End Sub
    Sub Z251()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX251
        Else
            DATAXX = DATALESS251
        End If
        W01()
    End Sub
    Sub Z252()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX252
        Else
            DATAXX = DATALESS252
        End If
        W01()
    End Sub
    Sub Z253()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX253
        Else
            DATAXX = DATALESS253
        End If
        W01()
    End Sub
    Sub Z254()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX254
        Else
            DATAXX = DATALESS254
        End If
        W01()
    End Sub
    Sub Z255()
        If DATALESS_cmp = 0 Then
            ' For Z255, DATALESS_cmp = 0 gives DATAX255 and DATALESS_cmp = 9 gives DATALESS255,
            ' with W01 called once afterwards either way.
            DATAXX = DATAX255
        Else
            DATAXX = DATALESS255
        End If
        W01()
    End Sub
    Sub Z256()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX256
        Else
            DATAXX = DATALESS256
        End If
        W01()
    End Sub
    Sub Z257()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX257
        Else
            DATAXX = DATALESS257
        End If
        W01()
    End Sub
    Sub Z258()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX258
        Else
            DATAXX = DATALESS258
        End If
        W01()
    End Sub
    Sub Z259()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX259
        Else
            DATAXX = DATALESS259
        End If
        W01()
    End Sub
    Sub Z260()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX260
        Else
            DATAXX = DATALESS260
        End If
        W01()
    End Sub
    Sub Z261()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX261
        Else
            DATAXX = DATALESS261
        End If
        W01()
    End Sub
    Sub Z262()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX262
        Else
            DATAXX = DATALESS262
        End If
        W01()
    End Sub
    Sub Z263()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX263
        Else
            DATAXX = DATALESS263
        End If
        W01()
    End Sub
    Sub Z264()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX264
        Else
            DATAXX = DATALESS264
        End If
        ' No Try block surrounds this routine, so an exception from W01 passes straight to whoever
        ' called Z264.
        W01()
    End Sub
    Sub Z265()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX265
        Else
            DATAXX = DATALESS265
        End If
        W01()
    End Sub
    Sub Z266()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX266
        Else
            DATAXX = DATALESS266
        End If
        W01()
    End Sub
    Sub Z267()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX267
        Else
            DATAXX = DATALESS267
        End If
        W01()
    End Sub
    Sub Z268()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX268
        Else
            DATAXX = DATALESS268
        End If
        W01()
    End Sub
    Sub Z269()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX269
        Else
            DATAXX = DATALESS269
        End If
        W01()
    End Sub
    Sub Z270()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX270
        Else
            DATAXX = DATALESS270
        End If
        W01()
    End Sub
    Sub Z271()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX271
        Else
            DATAXX = DATALESS271
        End If
        W01()
    End Sub
    Sub Z272()
        ' Trace for DATALESS_cmp = 0: the test is true, the first assignment stores DATAX272, the
        ' Else is skipped and W01 runs once. DATALESS272 is never read on this path.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX272
        Else
            DATAXX = DATALESS272
        End If
        W01()
    End Sub
    Sub Z273()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX273
        Else
            DATAXX = DATALESS273
        End If
        W01()
    End Sub
    Sub Z274()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX274
        Else
            DATAXX = DATALESS274
        End If
        W01()
    End Sub
    Sub Z275()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX275
        Else
            DATAXX = DATALESS275
        End If
        W01()
    End Sub
    Sub Z276()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX276
        Else
            DATAXX = DATALESS276
        End If
        W01()
    End Sub
    Sub Z277()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX277
        Else
            DATAXX = DATALESS277
        End If
        W01()
    End Sub
    Sub Z278()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX278
        Else
            DATAXX = DATALESS278
        End If
        W01()
    End Sub
    Sub Z279()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX279
        Else
            DATAXX = DATALESS279
        End If
        W01()
    End Sub
    Sub Z280()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX280
        Else
            ' Z280 with DATALESS_cmp = 2 takes this branch. The flag has to be set back to 0
            ' before the next call for Z280 to store DATAX280.
            DATAXX = DATALESS280
        End If
        W01()
    End Sub
    Sub Z281()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX281
        Else
            DATAXX = DATALESS281
        End If
        W01()
    End Sub
    Sub Z282()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX282
        Else
            DATAXX = DATALESS282
        End If
        W01()
    End Sub
    Sub Z283()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX283
        Else
            DATAXX = DATALESS283
        End If
        W01()
    End Sub
    Sub Z284()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX284
        Else
            DATAXX = DATALESS284
        End If
        W01()
    End Sub
    Sub Z285()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX285
        Else
            DATAXX = DATALESS285
        End If
        W01()
    End Sub
    Sub Z286()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX286
        Else
            DATAXX = DATALESS286
        End If
        W01()
    End Sub
    Sub Z287()
        ' Each routine calls W01 exactly once and never loops, so one call to Z287 leads to one
        ' W01 call, whichever block was chosen.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX287
        Else
            DATAXX = DATALESS287
        End If
        W01()
    End Sub
    Sub Z288()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX288
        Else
            DATAXX = DATALESS288
        End If
        W01()
    End Sub
    Sub Z289()
        ' Z289 with the flag at 0 stores DATAX289, and Z290 called right after with the flag at 6
        ' stores DATALESS290. Neighbouring routines each read the flag for themselves.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX289
        Else
            DATAXX = DATALESS289
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Z290 is the highest number here, so Z194 to Z290 cover 97 blocks. Adding Z291 needs both a
    ''' DATAX291 and a DATALESS291 for its two branches to compile.
    ''' </summary>
    Sub Z290()
        ' Z290 ends the range only because no higher routine is declared here. Nothing in its body
        ' depends on it being the last one.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX290
        Else
            DATAXX = DATALESS290
        End If
        ' W01 is the last step in every Z routine, and nothing after it touches DATAXX. The block
        ' chosen above is the one still held when control returns to the caller.
        W01()
    End Sub
End Class

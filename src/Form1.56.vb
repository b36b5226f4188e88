' Ninety-seven near-identical routines, Z291 through Z387, each pick one of two stored values that
' share the routine's numeric suffix, place it in the shared field DATAXX, and then call W01. The
' shared flag DATALESS_cmp decides the source: zero selects the DATAX-numbered value, and any
' other value selects the DATALESS-numbered one. No routine passes an argument to W01, so DATAXX
' is the only channel between them, and the assignment has to come before the call. Each call
' overwrites whatever an earlier routine left in DATAXX.
Partial Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Z291 is the lowest-numbered routine in this range. Its suffix 291 ties it to DATAX291 and
    ''' DATALESS291, and every routine below follows the same suffix rule.
    ''' </summary>
    Sub Z291()
        ' The test is an exact equality with zero, so a flag of 1, -1 or any other nonzero value
        ' falls through to the Else branch.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX291
        Else
            ' For example, with DATALESS_cmp = 5, DATAXX receives DATALESS291 rather than
            ' DATAX291.
            DATAXX = DATALESS291
        End If
        ' W01 runs only after DATAXX is set, so anything it reads from that field reflects the
        ' choice just made. Swapping these two steps would leave it seeing the previous routine's
        ' value.
        W01()
    End Sub
    ''' <summary>
    ''' Z292 repeats the pattern one suffix higher: a zero flag gives DATAX292, otherwise
    ''' DATALESS292.
    ''' </summary>
    Sub Z292()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX292
        Else
            DATAXX = DATALESS292
        End If
        ' Nothing is handed to W01 directly; the selected value reaches it only through DATAXX.
        W01()
    End Sub
    Sub Z293()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX293
        Else
            DATAXX = DATALESS293
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Calling Z293 and then Z294 leaves DATAXX holding the Z294 choice. The earlier choice matters
    ''' only if W01 used it in between.
    ''' </summary>
    Sub Z294()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX294
        Else
            DATAXX = DATALESS294
        End If
        W01()
    End Sub
    Sub Z295()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX295
        Else
            DATAXX = DATALESS295
        End If
        W01()
    End Sub
    ''' <summary>
    ''' The flag is read once per call, at the condition. A change to DATALESS_cmp made afterward,
    ''' including one made during W01, affects only the next routine called.
    ''' </summary>
    Sub Z296()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX296
        Else
            DATAXX = DATALESS296
        End If
        W01()
    End Sub
    Sub Z297()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX297
        Else
            DATAXX = DATALESS297
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Neither source field is written here. Only DATAXX changes, so DATAX298 and DATALESS298 keep
    ''' their values across repeated calls.
    ''' </summary>
    Sub Z298()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX298
        Else
            DATAXX = DATALESS298
        End If
        W01()
    End Sub
    Sub Z299()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX299
        Else
            DATAXX = DATALESS299
        End If
        W01()
    End Sub
    ''' <summary>
    ''' With DATALESS_cmp = 0, Z300 stores DATAX300 and DATALESS300 is not touched. With
    ''' DATALESS_cmp = 2, the reverse holds.
    ''' </summary>
    Sub Z300()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX300
        Else
            DATAXX = DATALESS300
        End If
        ' The value is assigned without any check, so whatever the chosen source holds, even an
        ' unset value, is passed on as is.
        W01()
    End Sub
    Sub Z301()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX301
        Else
            DATAXX = DATALESS301
        End If
        W01()
    End Sub
    Sub Z302()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX302
        Else
            DATAXX = DATALESS302
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Both branches of every routine use the same suffix as the routine name. A mismatch, such as
    ''' Z303 reading DATAX304, would still compile but would send the wrong value, so check both
    ''' branches when editing.
    ''' </summary>
    Sub Z303()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX303
        Else
            DATAXX = DATALESS303
        End If
        W01()
    End Sub
    Sub Z304()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX304
        Else
            DATAXX = DATALESS304
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Z305 gives the same result for any nonzero flag; the routines never tell one nonzero value
    ''' from another.
    ''' </summary>
    Sub Z305()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX305
        Else
            DATAXX = DATALESS305
        End If
        W01()
    End Sub
    Sub Z306()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX306
        Else
            DATAXX = DATALESS306
        End If
        W01()
    End Sub
    Sub Z307()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX307
        Else
            DATAXX = DATALESS307
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Running the same routine twice with an unchanged flag stores the same source twice and calls
    ''' W01 twice; no routine remembers whether it has already run.
    ''' </summary>
    Sub Z308()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX308
        Else
            DATAXX = DATALESS308
        End If
        W01()
    End Sub
    Sub Z309()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX309
        Else
            DATAXX = DATALESS309
        End If
        W01()
    End Sub
    ''' <summary>
    ''' For Z310, a flag of 0 yields DATAX310 and a flag of 7 yields DATALESS310.
    ''' </summary>
    Sub Z310()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX310
        Else
            DATAXX = DATALESS310
        End If
        W01()
    End Sub
    Sub Z311()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX311
        Else
            DATAXX = DATALESS311
        End If
        W01()
    End Sub
    Sub Z312()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX312
        Else
            DATAXX = DATALESS312
        End If
        W01()
    End Sub
    ''' <summary>
    ''' The Else branch is what the nonzero-flag path depends on, so editing it in one routine makes
    ''' that routine diverge from its neighbours.
    ''' </summary>
    Sub Z313()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX313
        Else
            DATAXX = DATALESS313
        End If
        W01()
    End Sub
    Sub Z314()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX314
        Else
            DATAXX = DATALESS314
        End If
        W01()
    End Sub
    Sub Z315()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX315
        Else
            DATAXX = DATALESS315
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Z316 follows the same two-way choice; only the suffix 316 differs.
    ''' </summary>
    Sub Z316()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX316
        Else
            DATAXX = DATALESS316
        End If
        W01()
    End Sub
    Sub Z317()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX317
        Else
            DATAXX = DATALESS317
        End If
        W01()
    End Sub
    Sub Z318()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX318
        Else
            DATAXX = DATALESS318
        End If
        W01()
    End Sub
    Sub Z319()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX319
        Else
            DATAXX = DATALESS319
        End If
        W01()
    End Sub
    ''' <summary>
    ''' For Z320, a flag of 0 leads to DATAX320 and any other value leads to DATALESS320, and W01
    ''' follows either way.
    ''' </summary>
    Sub Z320()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX320
        Else
            DATAXX = DATALESS320
        End If
        W01()
    End Sub
    Sub Z321()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX321
        Else
            DATAXX = DATALESS321
        End If
        W01()
    End Sub
    Sub Z322()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX322
        Else
            DATAXX = DATALESS322
        End If
        W01()
    End Sub
    Sub Z323()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX323
        Else
            DATAXX = DATALESS323
        End If
        W01()
    End Sub
    ''' <summary>
    ''' No early exit exists, so W01 is reached on both branches of every routine.
    ''' </summary>
    Sub Z324()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX324
        Else
            DATAXX = DATALESS324
        End If
        W01()
    End Sub
    Sub Z325()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX325
        Else
            DATAXX = DATALESS325
        End If
        W01()
    End Sub
    Sub Z326()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX326
        Else
            DATAXX = DATALESS326
        End If
        W01()
    End Sub
    Sub Z327()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX327
        Else
            DATAXX = DATALESS327
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Z328 keeps the order select, then call; the flag test always precedes the write to DATAXX.
    ''' </summary>
    Sub Z328()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX328
        Else
            DATAXX = DATALESS328
        End If
        W01()
    End Sub
    Sub Z329()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX329
        Else
            DATAXX = DATALESS329
        End If
        W01()
    End Sub
    Sub Z330()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX330
        Else
            DATAXX = DATALESS330
        End If
        W01()
    End Sub
    Sub Z331()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX331
        Else
            DATAXX = DATALESS331
        End If
        W01()
    End Sub
    Sub Z332()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX332
        Else
            DATAXX = DATALESS332
        End If
        ' Z332 sits in the middle of the range; renumbering nearby routines would require renaming
        ' both of their source fields as well.
        W01()
    End Sub
    ''' <summary>
    ''' Z333 is the midpoint of the 97 routines; 291 plus 48 gives 333, and 48 more reach 387.
    ''' </summary>
    Sub Z333()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX333
        Else
            DATAXX = DATALESS333
        End If
        W01()
    End Sub
    Sub Z334()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX334
        Else
            DATAXX = DATALESS334
        End If
        W01()
    End Sub
    Sub Z335()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX335
        Else
            DATAXX = DATALESS335
        End If
        W01()
    End Sub
    Sub Z336()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX336
        Else
            DATAXX = DATALESS336
        End If
        W01()
    End Sub
    ''' <summary>
    ''' For Z337, DATALESS_cmp = -3 counts as nonzero and selects DATALESS337.
    ''' </summary>
    Sub Z337()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX337
        Else
            DATAXX = DATALESS337
        End If
        W01()
    End Sub
    Sub Z338()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX338
        Else
            DATAXX = DATALESS338
        End If
        W01()
    End Sub
    Sub Z339()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX339
        Else
            DATAXX = DATALESS339
        End If
        W01()
    End Sub
    Sub Z340()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX340
        Else
            DATAXX = DATALESS340
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Z341 shares DATAXX with every other routine, so a call here replaces whatever Z340 or any
    ''' other routine stored.
    ''' </summary>
    Sub Z341()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX341
        Else
            DATAXX = DATALESS341
        End If
        W01()
    End Sub
    Sub Z342()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX342
        Else
            DATAXX = DATALESS342
        End If
        W01()
    End Sub
    Sub Z343()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX343
        Else
            DATAXX = DATALESS343
        End If
        W01()
    End Sub
    Sub Z344()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX344
        Else
            DATAXX = DATALESS344
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Z345 depends on DATALESS_cmp already holding the intended value at call time; these routines
    ''' never set it themselves.
    ''' </summary>
    Sub Z345()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX345
        Else
            DATAXX = DATALESS345
        End If
        W01()
    End Sub
    Sub Z346()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX346
        Else
            DATAXX = DATALESS346
        End If
        W01()
    End Sub
    Sub Z347()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX347
        Else
            DATAXX = DATALESS347
        End If
        W01()
    End Sub
    Sub Z348()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX348
        Else
            DATAXX = DATALESS348
        End If
        W01()
    End Sub
    Sub Z349()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX349
        Else
            DATAXX = DATALESS349
        End If
        W01()
    End Sub
    ''' <summary>
    ''' For Z350, a flag of 0 selects DATAX350, after which W01 runs with DATAXX holding that value.
    ''' </summary>
    Sub Z350()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX350
        Else
            DATAXX = DATALESS350
        End If
        W01()
    End Sub
    Sub Z351()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX351
        Else
            DATAXX = DATALESS351
        End If
        W01()
    End Sub
    Sub Z352()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX352
        Else
            DATAXX = DATALESS352
        End If
        W01()
    End Sub
    Sub Z353()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX353
        Else
            DATAXX = DATALESS353
        End If
        W01()
    End Sub
    Sub Z354()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX354
        Else
            DATAXX = DATALESS354
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Z355 follows the same select-then-call order as the rest and keeps the suffix-matching rule.
    ''' </summary>
    Sub Z355()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX355
        Else
            DATAXX = DATALESS355
        End If
        W01()
    End Sub
    Sub Z356()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX356
        Else
            DATAXX = DATALESS356
        End If
        W01()
    End Sub
    Sub Z357()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX357
        Else
            DATAXX = DATALESS357
        End If
        W01()
    End Sub
    Sub Z358()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX358
        Else
            DATAXX = DATALESS358
        End If
        W01()
    End Sub
    Sub Z359()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX359
        Else
            DATAXX = DATALESS359
        End If
        W01()
    End Sub
    ''' <summary>
    ''' For Z360, a flag of 1 selects DATALESS360; a flag of 0 selects DATAX360.
    ''' </summary>
    Sub Z360()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX360
        Else
            DATAXX = DATALESS360
        End If
        W01()
    End Sub
    Sub Z361()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX361
        Else
            DATAXX = DATALESS361
        End If
        W01()
    End Sub
    Sub Z362()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX362
        Else
            DATAXX = DATALESS362
        End If
        W01()
    End Sub
    Sub Z363()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX363
        Else
            DATAXX = DATALESS363
        End If
        W01()
    End Sub
    Sub Z364()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX364
        Else
            DATAXX = DATALESS364
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Z365 reads only the flag and its two suffix-365 fields before writing DATAXX.
    ''' </summary>
    Sub Z365()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX365
        Else
            DATAXX = DATALESS365
        End If
        W01()
    End Sub
    Sub Z366()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX366
        Else
            DATAXX = DATALESS366
        End If
        W01()
    End Sub
    Sub Z367()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX367
        Else
            DATAXX = DATALESS367
        End If
        W01()
    End Sub
    Sub Z368()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX368
        Else
            DATAXX = DATALESS368
        End If
        W01()
    End Sub
    Sub Z369()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX369
        Else
            DATAXX = DATALESS369
        End If
        W01()
    End Sub
    ''' <summary>
    ''' For Z370, any nonzero flag picks DATALESS370, and DATAXX is overwritten before W01 is
    ''' called.
    ''' </summary>
    Sub Z370()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX370
        Else
            DATAXX = DATALESS370
        End If
        W01()
    End Sub
    Sub Z371()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX371
        Else
            DATAXX = DATALESS371
        End If
        W01()
    End Sub
    Sub Z372()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX372
        Else
            DATAXX = DATALESS372
        End If
        W01()
    End Sub
    Sub Z373()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX373
        Else
            DATAXX = DATALESS373
        End If
        W01()
    End Sub
    Sub Z374()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX374
        Else
            DATAXX = DATALESS374
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Z375 keeps the same contract: one read of the flag, one write of DATAXX, one call to W01.
    ''' </summary>
    Sub Z375()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX375
        Else
            DATAXX = DATALESS375
        End If
        W01()
    End Sub
    Sub Z376()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX376
        Else
            DATAXX = DATALESS376
        End If
        W01()
    End Sub
    Sub Z377()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX377
        Else
            DATAXX = DATALESS377
        End If
        W01()
    End Sub
    Sub Z378()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX378
        Else
            DATAXX = DATALESS378
        End If
        W01()
    End Sub
    Sub Z379()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX379
        Else
            DATAXX = DATALESS379
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Z380 follows the pattern; a zero flag leads to DATAX380.
    ''' </summary>
    Sub Z380()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX380
        Else
            DATAXX = DATALESS380
        End If
        W01()
    End Sub
    Sub Z381()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX381
        Else
            DATAXX = DATALESS381
        End If
        W01()
    End Sub
    Sub Z382()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX382
        Else
            DATAXX = DATALESS382
        End If
        W01()
    End Sub
    Sub Z383()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX383
        Else
            DATAXX = DATALESS383
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Z384 uses the suffix 384 for both branches, like every routine in the range.
    ''' </summary>
    Sub Z384()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX384
        Else
            DATAXX = DATALESS384
        End If
        W01()
    End Sub
    Sub Z385()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX385
        Else
            DATAXX = DATALESS385
        End If
        W01()
    End Sub
    Sub Z386()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX386
        Else
            DATAXX = DATALESS386
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Z387 closes the range. With the flag at zero it yields DATAX387, otherwise DATALESS387, and
    ''' then W01 runs as in every routine above.
    ''' </summary>
    Sub Z387()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX387
        Else
            DATAXX = DATALESS387
        End If
        ' As in each routine, W01 comes last, so DATAXX is already set when it starts.
        W01()
    End Sub
End Class

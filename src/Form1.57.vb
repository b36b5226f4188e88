Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Win32
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Each routine Z### pairs with DATAX### and DATALESS### of the same number. For example, Z388
    ''' uses DATAX388 and DATALESS388, and Z484 uses DATAX484 and DATALESS484. The routines differ
    ''' only in this number, so when one is added or copied, all three numbers must change together.
    ''' A mismatch still compiles and puts another number's table into DATAXX without any error.
    ''' </summary>
    Public Sub Z388()
        ' Only an exact zero in DATALESS_cmp selects the DATAX table. Every other value, including
        ' negative ones, selects the DATALESS table. A new mode value stored in DATALESS_cmp will
        ' therefore get the DATALESS table in every routine from Z388 to Z484, unless this test is
        ' changed in all of them alike.
        If DATALESS_cmp = 0 Then
            ' Option Strict Off allows implicit narrowing conversions. A table whose type only
            ' narrows into the type of DATAXX therefore still compiles here, and any conversion
            ' problem appears at run time when this branch executes.
            DATAXX = DATAX388
        Else
            ' DATALESS_cmp is read on every call rather than once, so a mode change takes effect
            ' on the next routine called. That also means every number needs both a DATAX and a
            ' DATALESS table, because either may be chosen at any time.
            DATAXX = DATALESS388
        End If
        ' W01 is called only after DATAXX has been assigned on both branches, so at that call
        ' DATAXX always holds the table picked here. Moving the call above the If would run W01
        ' while DATAXX still holds whatever the previous assignment left in it.
        W01()
    End Sub

    ''' <summary>
    ''' For Z389, DATALESS_cmp = 0 gives DATAXX = DATAX389, while DATALESS_cmp = 1 or -3 gives
    ''' DATAXX = DATALESS389. W01 then runs exactly once in either case.
    ''' </summary>
    Public Sub Z389()
        ' The caller must set DATALESS_cmp before calling, because this routine only reads it and
        ' never writes it. Several Z routines called in a row therefore all follow the same mode
        ' unless something else changes DATALESS_cmp between them.
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX389
        Else
            DATAXX = DATALESS389
        End If
        ' W01 is called without arguments, so in these routines the chosen table reaches it only
        ' through DATAXX.
        W01()
    End Sub

    ''' <summary>
    ''' Z390 takes no parameters and returns nothing. Its only input here is DATALESS_cmp, and its
    ''' only effects in this code are the new value of DATAXX and the call to W01.
    ''' </summary>
    Public Sub Z390()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX390
        Else
            DATAXX = DATALESS390
        End If
        W01()
    End Sub


    ''' <summary>
    ''' Calling Z390 and then Z391 leaves DATAXX holding a 391 table after both return. Nothing in
    ''' these routines restores the table an earlier routine chose.
    ''' </summary>
    Public Sub Z391()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX391
        Else
            DATAXX = DATALESS391
        End If
        W01()
    End Sub

    ''' <summary>
    ''' Each routine's number is fixed in its name and in both table names. A caller that holds a
    ''' number in a variable needs its own mapping to pick the routine, since no routine here
    ''' accepts the number as an argument.
    ''' </summary>
    Public Sub Z392()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX392
        Else
            DATAXX = DATALESS392
        End If
        W01()
    End Sub

    Public Sub Z393()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX393
        Else
            DATAXX = DATALESS393
        End If
        W01()
    End Sub

    ''' <summary>
    ''' If W01 throws, DATAXX keeps the table chosen by Z394, because nothing here resets it
    ''' afterwards. Later code sees that table until another Z routine or other code assigns DATAXX.
    ''' </summary>
    Public Sub Z394()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX394
        Else
            DATAXX = DATALESS394
        End If
        W01()
    End Sub


    Public Sub Z395()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX395
        Else
            DATAXX = DATALESS395
        End If
        W01()
    End Sub


    ''' <summary>
    ''' If DATALESS_cmp is not a numeric type, Option Strict Off still lets the comparison with 0
    ''' compile, and the value is converted at run time before it is tested.
    ''' </summary>
    Public Sub Z396()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX396
        Else
            DATAXX = DATALESS396
        End If
        W01()
    End Sub

    Public Sub Z397()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX397
        Else
            DATAXX = DATALESS397
        End If
        W01()
    End Sub

    ''' <summary>
    ''' Both branches write the same name, so each call stores exactly one table in DATAXX, the
    ''' DATAX one or the DATALESS one, never both and never a mix of them.
    ''' </summary>
    Public Sub Z398()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX398
        Else
            DATAXX = DATALESS398
        End If
        W01()
    End Sub

    Public Sub Z399()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX399
        Else
            DATAXX = DATALESS399
        End If
        W01()
    End Sub

    ''' <summary>
    ''' When editing a routine such as Z400, searching for its number finds the routine name and
    ''' both table names it uses. All three share that number.
    ''' </summary>
    Public Sub Z400()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX400
        Else
            DATAXX = DATALESS400
        End If
        W01()
    End Sub


    Public Sub Z401()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX401
        Else
            DATAXX = DATALESS401
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Z402 follows the same fixed order as every routine here: test DATALESS_cmp, assign DATAXX,
    ''' then call W01. It returns only after W01 returns.
    ''' </summary>
    Public Sub Z402()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX402
        Else
            DATAXX = DATALESS402
        End If
        W01()
    End Sub

    Public Sub Z403()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX403
        Else
            DATAXX = DATALESS403
        End If
        W01()
    End Sub




    ''' <summary>
    ''' If W01 itself calls another Z routine, DATAXX is replaced with that routine's table before
    ''' this call to W01 has finished. Code that reads DATAXX after such a nested call sees the
    ''' later table, not the 404 one.
    ''' </summary>
    Public Sub Z404()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX404
        Else
            DATAXX = DATALESS404
        End If
        W01()
    End Sub
    Public Sub Z405()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX405
        Else
            DATAXX = DATALESS405
        End If
        W01()
    End Sub
    Public Sub Z406()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX406
        Else
            DATAXX = DATALESS406
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Form1 is Friend and these routines are Public, so other code in the same assembly that holds
    ''' a reference to the form can call them directly, not only the form's own handlers.
    ''' </summary>
    Public Sub Z407()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX407
        Else
            DATAXX = DATALESS407
        End If
        W01()
    End Sub
    Public Sub Z408()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX408
        Else
            DATAXX = DATALESS408
        End If
        W01()
    End Sub


    Public Sub Z409()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX409
        Else
            DATAXX = DATALESS409
        End If
        W01()
    End Sub

    ''' <summary>
    ''' For Z410, DATALESS_cmp = 0 means W01 runs with DATAXX = DATAX410. Setting DATALESS_cmp to 2
    ''' and calling Z410 again makes W01 run with DATALESS410 instead.
    ''' </summary>
    Public Sub Z410()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX410
        Else
            DATAXX = DATALESS410
        End If
        W01()
    End Sub
    Public Sub Z411()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX411
        Else
            DATAXX = DATALESS411
        End If
        W01()
    End Sub
    Public Sub Z412()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX412
        Else
            DATAXX = DATALESS412
        End If
        W01()
    End Sub
    ''' <summary>
    ''' The set is contiguous: each number from 388 to 484 has exactly one Z routine here, 97 in
    ''' all, each with the same If/Else and a single W01 call.
    ''' </summary>
    Public Sub Z413()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX413
        Else
            DATAXX = DATALESS413
        End If
        W01()
    End Sub
    Public Sub Z414()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX414
        Else
            DATAXX = DATALESS414
        End If
        W01()
    End Sub
    Public Sub Z415()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX415
        Else
            DATAXX = DATALESS415
        End If
        W01()
    End Sub
    ''' <summary>
    ''' The test is evaluated once, before the assignment. If W01 changes DATALESS_cmp during this
    ''' call, that does not alter the table already placed in DATAXX for 416.
    ''' </summary>
    Public Sub Z416()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX416
        Else
            DATAXX = DATALESS416
        End If
        W01()
    End Sub
    Public Sub Z417()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX417
        Else
            DATAXX = DATALESS417
        End If
        W01()
    End Sub


    Public Sub Z418()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX418
        Else
            DATAXX = DATALESS418
        End If
        W01()
    End Sub
    ''' <summary>
    ''' No Z routine here calls another Z routine directly. Each result depends only on DATALESS_cmp
    ''' at the moment of the test and on the routine's own number, so this code imposes no order
    ''' between them.
    ''' </summary>
    Public Sub Z419()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX419
        Else
            DATAXX = DATALESS419
        End If
        W01()
    End Sub

    Public Sub Z420()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX420
        Else
            DATAXX = DATALESS420
        End If
        W01()
    End Sub
    Public Sub Z421()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX421
        Else
            DATAXX = DATALESS421
        End If
        W01()
    End Sub
    ''' <summary>
    ''' The routine name is the only thing tying a call to its tables. A caller that invokes Z422
    ''' when it meant Z423 passes the 422 table to W01 with no check catching the difference.
    ''' </summary>
    Public Sub Z422()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX422
        Else
            DATAXX = DATALESS422
        End If
        W01()
    End Sub
    Public Sub Z423()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX423
        Else
            DATAXX = DATALESS423
        End If
        W01()
    End Sub
    Public Sub Z424()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX424
        Else
            DATAXX = DATALESS424
        End If
        W01()
    End Sub
    ''' <summary>
    ''' With DATALESS_cmp held at 0, calling Z425, Z426 and Z427 in turn hands W01 DATAX425, then
    ''' DATAX426, then DATAX427, one table per call.
    ''' </summary>
    Public Sub Z425()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX425
        Else
            DATAXX = DATALESS425
        End If
        W01()
    End Sub
    Public Sub Z426()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX426
        Else
            DATAXX = DATALESS426
        End If
        W01()
    End Sub
    Public Sub Z427()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX427
        Else
            DATAXX = DATALESS427
        End If
        W01()
    End Sub
    ''' <summary>
    ''' For Z428, DATALESS_cmp = -1 takes the Else branch, so W01 sees DATALESS428. Only the single
    ''' value 0 leads to DATAX428.
    ''' </summary>
    Public Sub Z428()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX428
        Else
            DATAXX = DATALESS428
        End If
        W01()
    End Sub
    Public Sub Z429()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX429
        Else
            DATAXX = DATALESS429
        End If
        W01()
    End Sub
    Public Sub Z430()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX430
        Else
            DATAXX = DATALESS430
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Calling Z431 twice with the same DATALESS_cmp stores the same table both times. W01 still
    ''' runs on each call, so repeated calls are not skipped.
    ''' </summary>
    Public Sub Z431()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX431
        Else
            DATAXX = DATALESS431
        End If
        W01()
    End Sub

    Public Sub Z432()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX432
        Else
            DATAXX = DATALESS432
        End If
        W01()
    End Sub
    Public Sub Z433()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX433
        Else
            DATAXX = DATALESS433
        End If
        W01()
    End Sub
    ''' <summary>
    ''' There is no third branch. Every value of DATALESS_cmp lands in either the Then or the Else,
    ''' so DATAXX is always written before W01 runs.
    ''' </summary>
    Public Sub Z434()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX434
        Else
            DATAXX = DATALESS434
        End If
        W01()
    End Sub
    Public Sub Z435()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX435
        Else
            DATAXX = DATALESS435
        End If
        W01()
    End Sub
    Public Sub Z436()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX436
        Else
            DATAXX = DATALESS436
        End If
        W01()
    End Sub
    ''' <summary>
    ''' A mode switch between calls produces a mixed sequence. Z437 with DATALESS_cmp = 0 gives
    ''' DATAX437, and Z438 after DATALESS_cmp is set to 1 gives DATALESS438.
    ''' </summary>
    Public Sub Z437()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX437
        Else
            DATAXX = DATALESS437
        End If
        W01()
    End Sub
    Public Sub Z438()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX438
        Else
            DATAXX = DATALESS438
        End If
        W01()
    End Sub
    Public Sub Z439()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX439
        Else
            DATAXX = DATALESS439
        End If
        W01()
    End Sub
    ''' <summary>
    ''' DATAXX is not local to Z440, so code that reads it after Z440 returns still sees the table
    ''' chosen here.
    ''' </summary>
    Public Sub Z440()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX440
        Else
            DATAXX = DATALESS440
        End If
        W01()
    End Sub


    Public Sub Z441()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX441
        Else
            DATAXX = DATALESS441
        End If
        W01()
    End Sub
    Public Sub Z442()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX442
        Else
            DATAXX = DATALESS442
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Keeping all routines identical apart from the number means a mode change behaves the same
    ''' for every number. Extra logic added to one routine, such as Z443, makes that number behave
    ''' differently from the rest.
    ''' </summary>
    Public Sub Z443()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX443
        Else
            DATAXX = DATALESS443
        End If
        W01()
    End Sub
    Public Sub Z444()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX444
        Else
            DATAXX = DATALESS444
        End If
        W01()
    End Sub
    Public Sub Z445()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX445
        Else
            DATAXX = DATALESS445
        End If
        W01()
    End Sub
    Public Sub Z446()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX446
        Else
            DATAXX = DATALESS446
        End If
        W01()
    End Sub


    ''' <summary>
    ''' For Z447, the table picked depends on DATALESS_cmp at call time. With 0 it is DATAX447, and
    ''' with any other value it is DATALESS447.
    ''' </summary>
    Public Sub Z447()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX447
        Else
            DATAXX = DATALESS447
        End If
        W01()
    End Sub
    Public Sub Z448()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX448
        Else
            DATAXX = DATALESS448
        End If
        W01()
    End Sub

    Public Sub Z449()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX449
        Else
            DATAXX = DATALESS449
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Z450 reads only DATALESS_cmp and its own two table names. It does not look at what DATAXX
    ''' held before, so the previous table has no influence on the result.
    ''' </summary>
    Public Sub Z450()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX450
        Else
            DATAXX = DATALESS450
        End If
        W01()
    End Sub
    Public Sub Z451()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX451
        Else
            DATAXX = DATALESS451
        End If
        W01()
    End Sub
    Public Sub Z452()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX452
        Else
            DATAXX = DATALESS452
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Z453 follows the same order as the rest: the assignment precedes W01, and the routine ends
    ''' right after W01 returns.
    ''' </summary>
    Public Sub Z453()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX453
        Else
            DATAXX = DATALESS453
        End If
        W01()
    End Sub
    Public Sub Z454()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX454
        Else
            DATAXX = DATALESS454
        End If
        W01()
    End Sub
    Public Sub Z455()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX455
        Else
            DATAXX = DATALESS455
        End If
        W01()
    End Sub
    ''' <summary>
    ''' For Z456, DATALESS_cmp = 5 gives DATALESS456, and resetting it to 0 gives DATAX456 on the
    ''' next call.
    ''' </summary>
    Public Sub Z456()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX456
        Else
            DATAXX = DATALESS456
        End If
        W01()
    End Sub
    Public Sub Z457()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX457
        Else
            DATAXX = DATALESS457
        End If
        W01()
    End Sub
    Public Sub Z458()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX458
        Else
            DATAXX = DATALESS458
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Both DATAX459 and DATALESS459 must exist for this routine to compile, because either branch
    ''' can run depending on DATALESS_cmp.
    ''' </summary>
    Public Sub Z459()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX459
        Else
            DATAXX = DATALESS459
        End If
        W01()
    End Sub
    Public Sub Z460()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX460
        Else
            DATAXX = DATALESS460
        End If
        W01()
    End Sub

    Public Sub Z461()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX461
        Else
            DATAXX = DATALESS461
        End If
        W01()
    End Sub
    ''' <summary>
    ''' After Z462 returns, DATAXX stays on a 462 table until the next assignment, even if much
    ''' later code reads it.
    ''' </summary>
    Public Sub Z462()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX462
        Else
            DATAXX = DATALESS462
        End If
        W01()
    End Sub

    Public Sub Z463()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX463
        Else
            DATAXX = DATALESS463
        End If
        W01()
    End Sub
    Public Sub Z464()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX464
        Else
            DATAXX = DATALESS464
        End If
        W01()
    End Sub
    ''' <summary>
    ''' For Z465, the exact-zero test decides the table. W01 receives DATAX465 for 0 and DATALESS465
    ''' for any other value.
    ''' </summary>
    Public Sub Z465()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX465
        Else
            DATAXX = DATALESS465
        End If
        W01()
    End Sub
    Public Sub Z466()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX466
        Else
            DATAXX = DATALESS466
        End If
        W01()
    End Sub


    Public Sub Z467()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX467
        Else
            DATAXX = DATALESS467
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Z468 has no local state. The only names it reads or writes are DATALESS_cmp, DATAXX and its
    ''' two tables, besides calling W01.
    ''' </summary>
    Public Sub Z468()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX468
        Else
            DATAXX = DATALESS468
        End If
        W01()
    End Sub
    Public Sub Z469()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX469
        Else
            DATAXX = DATALESS469
        End If
        W01()
    End Sub
    Public Sub Z470()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX470
        Else
            DATAXX = DATALESS470
        End If
        W01()
    End Sub
    ''' <summary>
    ''' A nested call from W01 into Z471 would replace DATAXX while an outer Z routine is still
    ''' inside its own W01 call.
    ''' </summary>
    Public Sub Z471()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX471
        Else
            DATAXX = DATALESS471
        End If
        W01()
    End Sub


    Public Sub Z472()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX472
        Else
            DATAXX = DATALESS472
        End If
        W01()
    End Sub
    Public Sub Z473()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX473
        Else
            DATAXX = DATALESS473
        End If
        W01()
    End Sub
    ''' <summary>
    ''' For Z474 with DATALESS_cmp = 0, W01 sees DATAX474, while a value of 3 sends DATALESS474.
    ''' </summary>
    Public Sub Z474()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX474
        Else
            DATAXX = DATALESS474
        End If
        W01()
    End Sub
    Public Sub Z475()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX475
        Else
            DATAXX = DATALESS475
        End If
        W01()
    End Sub

    Public Sub Z476()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX476
        Else
            DATAXX = DATALESS476
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Z477 performs one test, one assignment and one call, in that order. No path skips W01.
    ''' </summary>
    Public Sub Z477()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX477
        Else
            DATAXX = DATALESS477
        End If
        W01()
    End Sub
    Public Sub Z478()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX478
        Else
            DATAXX = DATALESS478
        End If
        W01()
    End Sub
    Public Sub Z479()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX479
        Else
            DATAXX = DATALESS479
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Calling Z479 and then Z480 ends with DATAXX on a 480 table, because the last routine called
    ''' wins.
    ''' </summary>
    Public Sub Z480()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX480
        Else
            DATAXX = DATALESS480
        End If
        W01()
    End Sub


    Public Sub Z481()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX481
        Else
            DATAXX = DATALESS481
        End If
        W01()
    End Sub
    Public Sub Z482()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX482
        Else
            DATAXX = DATALESS482
        End If
        W01()
    End Sub
    ''' <summary>
    ''' For Z483, a DATALESS_cmp of 0 selects DATAX483, and every other value selects DATALESS483.
    ''' </summary>
    Public Sub Z483()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX483
        Else
            DATAXX = DATALESS483
        End If
        W01()
    End Sub
    ''' <summary>
    ''' Z484 is the highest number in this set and behaves exactly like the others: it tests,
    ''' assigns and calls W01.
    ''' </summary>
    Public Sub Z484()
        If DATALESS_cmp = 0 Then
            DATAXX = DATAX484
        Else
            DATAXX = DATALESS484
        End If
        ' W01 runs here with DATAXX holding either DATAX484 or DATALESS484, depending on
        ' DATALESS_cmp at the test.
        W01()
    End Sub

End Class

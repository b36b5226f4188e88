' Holds a run of small public routines that pick one of two data values into DATAXX, based on
' DATALESS_cmp, and then call W01. It also holds the form's event handlers for an input box and
' several labels. These handlers read and change shared mode flags (START_List, START_Code,
' START_Code4, the Ch*_START flags and the FAST* buffers), recolour status labels and write short
' status messages into List1. They also call search routines that live elsewhere in the class.
' Focus goes back to Text1 with the caret at its end after each toggle, so typing carries on where
' it left off.
Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb
Imports Microsoft.Win32
Imports System.Security.Permissions
Imports System.Runtime.InteropServices
Imports System.Runtime.CompilerServices

Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
    Public Sub Z1255()
        ' Each Z routine follows the same pattern: DATALESS_cmp of 0 picks the DATAX value with
        ' the matching number, and any other value picks the DATALESS one. W01 then runs on
        ' whatever DATAXX now holds, so the flag must be set before the call.
        If DATALESS_cmp = 0 Then DATAXX = DATAX1255 Else DATAXX = DATALESS1255
        W01()
    End Sub
    Public Sub Z1256()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1256 Else DATAXX = DATALESS1256
        W01()
    End Sub
    Public Sub Z1257()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1257 Else DATAXX = DATALESS1257
        W01()
    End Sub
    Public Sub Z1258()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1258 Else DATAXX = DATALESS1258
        W01()
    End Sub
    Public Sub Z1259()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1259 Else DATAXX = DATALESS1259
        W01()
    End Sub
    Public Sub Z1260()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1260 Else DATAXX = DATALESS1260
        W01()
    End Sub
    Public Sub Z1261()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1261 Else DATAXX = DATALESS1261
        W01()
    End Sub
    Public Sub Z1262()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1262 Else DATAXX = DATALESS1262
        W01()
    End Sub
    Public Sub Z1263()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1263 Else DATAXX = DATALESS1263
        W01()
    End Sub
    Public Sub Z1264()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1264 Else DATAXX = DATALESS1264
        W01()
    End Sub
    Public Sub Z1265()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1265 Else DATAXX = DATALESS1265
        W01()
    End Sub
    Public Sub Z1266()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1266 Else DATAXX = DATALESS1266
        W01()
    End Sub
    Public Sub Z1267()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1267 Else DATAXX = DATALESS1267
        W01()
    End Sub
    Public Sub Z1268()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1268 Else DATAXX = DATALESS1268
        W01()
    End Sub
    Public Sub Z1269()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1269 Else DATAXX = DATALESS1269
        W01()
    End Sub
    '-------------------------
    Public Sub Z1270()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1270 Else DATAXX = DATALESS1270
        W01()
    End Sub
    Public Sub Z1271()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1271 Else DATAXX = DATALESS1271
        W01()
    End Sub
    Public Sub Z1272()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1272 Else DATAXX = DATALESS1272
        W01()
    End Sub
    Public Sub Z1273()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1273 Else DATAXX = DATALESS1273
        W01()
    End Sub
    Public Sub Z1274()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1274 Else DATAXX = DATALESS1274
        W01()
    End Sub
    Public Sub Z1275()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1275 Else DATAXX = DATALESS1275
        W01()
    End Sub
    Public Sub Z1276()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1276 Else DATAXX = DATALESS1276
        W01()
    End Sub
    Public Sub Z1277()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1277 Else DATAXX = DATALESS1277
        W01()
    End Sub
    Public Sub Z1278()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1278 Else DATAXX = DATALESS1278
        W01()
    End Sub
    Public Sub Z1279()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1279 Else DATAXX = DATALESS1279
        W01()
    End Sub
    '-------------------------
    Public Sub Z1280()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1280 Else DATAXX = DATALESS1280
        W01()
    End Sub
    Public Sub Z1281()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1281 Else DATAXX = DATALESS1281
        W01()
    End Sub
    Public Sub Z1282()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1282 Else DATAXX = DATALESS1282
        W01()
    End Sub
    Public Sub Z1283()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1283 Else DATAXX = DATALESS1283
        W01()
    End Sub
    Public Sub Z1284()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1284 Else DATAXX = DATALESS1284
        W01()
    End Sub
    Public Sub Z1285()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1285 Else DATAXX = DATALESS1285
        W01()
    End Sub
    Public Sub Z1286()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1286 Else DATAXX = DATALESS1286
        W01()
    End Sub
    Public Sub Z1287()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1287 Else DATAXX = DATALESS1287
        W01()
    End Sub
    Public Sub Z1288()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1288 Else DATAXX = DATALESS1288
        W01()
    End Sub
    Public Sub Z1289()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1289 Else DATAXX = DATALESS1289
        W01()
    End Sub
    '-------------------------
    Public Sub Z1290()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1290 Else DATAXX = DATALESS1290
        W01()
    End Sub
    Public Sub Z1291()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1291 Else DATAXX = DATALESS1291
        W01()
    End Sub
    Public Sub Z1292()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1292 Else DATAXX = DATALESS1292
        W01()
    End Sub
    Public Sub Z1293()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1293 Else DATAXX = DATALESS1293
        W01()
    End Sub
    Public Sub Z1294()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1294 Else DATAXX = DATALESS1294
        W01()
    End Sub
    Public Sub Z1295()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1295 Else DATAXX = DATALESS1295
        W01()
    End Sub
    Public Sub Z1296()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1296 Else DATAXX = DATALESS1296
        W01()
    End Sub
    Public Sub Z1297()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1297 Else DATAXX = DATALESS1297
        W01()
    End Sub
    Public Sub Z1298()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1298 Else DATAXX = DATALESS1298
        W01()
    End Sub
    Public Sub Z1299()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1299 Else DATAXX = DATALESS1299
        W01()
    End Sub
    '-------------------------
    Public Sub Z1300()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1300 Else DATAXX = DATALESS1300
        W01()
    End Sub
    Public Sub Z1301()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1301 Else DATAXX = DATALESS1301
        W01()
    End Sub
    Public Sub Z1302()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1302 Else DATAXX = DATALESS1302
        W01()
    End Sub
    Public Sub Z1303()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1303 Else DATAXX = DATALESS1303
        W01()
    End Sub
    Public Sub Z1304()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1304 Else DATAXX = DATALESS1304
        W01()
    End Sub
    Public Sub Z1305()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1305 Else DATAXX = DATALESS1305
        W01()
    End Sub
    Public Sub Z1306()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1306 Else DATAXX = DATALESS1306
        W01()
    End Sub
    Public Sub Z1307()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1307 Else DATAXX = DATALESS1307
        W01()
    End Sub
    Public Sub Z1308()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1308 Else DATAXX = DATALESS1308
        W01()
    End Sub
    Public Sub Z1309()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1309 Else DATAXX = DATALESS1309
        W01()
    End Sub
    '-------------------------
    Public Sub Z1310()
        If DATALESS_cmp = 0 Then DATAXX = DATAX1310 Else DATAXX = DATALESS1310
        W01()
    End Sub

    ''' <summary>
    ''' Sends a NumLock key press and then a release through keybd_event (flag 1 marks an extended
    ''' key, 1 Or 2 adds key-up). It does this only when NumLock is off, so a call always leaves
    ''' NumLock on whatever TurnOn holds.
    ''' </summary>
    Public Sub ToggleNumLock(ByRef TurnOn As Boolean)
        If My.Computer.Keyboard.NumLock = False Then
            keybd_event(VK_NUMLOCK, &H45, &H1, 0)
            keybd_event(VK_NUMLOCK, &H45, &H1 Or &H2, 0)
        End If
    End Sub


    '設定清單資料位置
    Public Sub SetList()
        ' Runs the list set-up routines one after another in a fixed order. The first one, as its
        ' note says, covers the old 30000-entry data.
        SetCh2_1() '第2部30000 old database
        SetCh2_Code1()
        SetCh2_CodeA1()
        SetCh6_1()
        SetCh3_Code1()
        SetCh4_Code1()
        SetCh1()

        SetNew_Ch5_1()
        SetNew002_Ch5_1()
        SetCh5_Code1()
    End Sub

    Private Sub Text3_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text3.KeyDown
        ' Keeps the key code in the shared TOP_KeyCode before Text3_KeyDown_1 runs, so that
        ' routine can read which key was pressed.
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        TOP_KeyCode = KeyCode
        Text3_KeyDown_1()
    End Sub

    Private Sub Label10_0_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label10_0.TextChanged
        ' FORM8_cmp swallows two change events in a row: 1 becomes 2 and the handler exits, then 2
        ' becomes 0 and it exits again. Only the third change does real work.
        If FORM8_cmp = 1 Then FORM8_cmp = 2 : Exit Sub
        If FORM8_cmp = 2 Then FORM8_cmp = 0 : Exit Sub
        '檢查鍵盤內是否有這個字
        If Label10_0.Text <> "" Then
            '****************
            If Len(Text1.Text) >= 1 Then
                ' Mid with start Len and length 1 takes the last character of Text1, for example
                ' "好" from "你好". It goes into both FAST2010_and_CODE and FAST.
                FAST2010_and_CODE = Mid(Text1.Text, Len(Text1.Text), 1)
                FAST2010_KeyX1 = Label10_0.Text
                FAST = FAST2010_and_CODE
                '******************
                If START_List = 1 Then Call TOP_FindCh2010_KeyX1() : Exit Sub
            End If
            '***************
            If Len(Text1.Text) = 0 Then
                ' A label holding exactly two spaces is not treated as a key and is ignored.
                If Label10_0.Text <> "  " Then
                    FAST2010_KeyX1 = Label10_0.Text
                    '**********************************************************
                    If SPACE_cmp = 1 Then
                        ' SPACE_cmp was set by the CMPSPACE branch on an earlier event. Clearing
                        ' it here means the deferred search runs once for this event.
                        SPACE_cmp = 0
                        ' KeyX1_One_Record_v55 latches only the first key text. Later events leave
                        ' it alone until something else resets KeyX1_One_Record_v55_cmp to 0.
                        If KeyX1_One_Record_v55_cmp = 0 Then
                            KeyX1_One_Record_v55 = Label10_0.Text
                            KeyX1_One_Record_v55_cmp = 1
                        End If
                        If START_List = 1 Then
                            '加快搜尋注音的速度
                            Call TOP_FindCh_One_Record_v55()
                            Output_All_Word_cmp = 1
                        End If
                        Exit Sub
                    Else
                        ' When CMPSPACE is 1, this event only arms SPACE_cmp and skips the search.
                        ' The search then runs on the next change through the branch above.
                        If CMPSPACE = 1 Then
                            SPACE_cmp = 1
                            Exit Sub
                        End If
                        If KeyX1_One_Record_v55_cmp = 0 Then
                            KeyX1_One_Record_v55 = Label10_0.Text
                            KeyX1_One_Record_v55_cmp = 1
                        End If
                        If START_List = 1 Then
                            '加快搜尋注音的速度
                            Call TOP_FindCh_One_Record_v55()
                            Output_All_Word_cmp = 1
                        End If
                        Exit Sub
                    End If
                End If
            End If
        End If
    End Sub '判斷鍵盤

    Private Sub Label11_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label11.TextChanged
        ' Label11 is looked at only while the three-and-four-character word mode (Ch4Code_START)
        ' is on. The length of its text picks what happens next.
        If Ch4Code_START = 1 Then
            '*******************************************************************
            If Label11.Text <> "" Then
                ' One or two code characters run the matching one- or two-character search.
                ' START_Code4 is set to 0 and FindCh_One_Record_v54_cmp to 1, so Label18_Click can
                ' later tell that a search has run.
                If Len(Label11.Text) = 1 Then
                    START_Code4 = 0
                    FindCh_One_Record_v54_cmp = 1
                    Call TOP_FindCh_One_Record_v54()
                    Exit Sub
                End If
                If Len(Label11.Text) = 2 Then
                    START_Code4 = 0
                    FindCh_One_Record_v54_cmp = 1
                    Call TOP_FindCh_Two_Record_v54()
                    Exit Sub
                End If
                ' A third code character turns START_Code4 back on and empties List1 without
                ' searching. Text longer than three characters does nothing.
                If Len(Label11.Text) = 3 Then
                    START_Code4 = 1
                    List1.Items.Clear()
                    Exit Sub
                End If
            End If
            '**************************************************************************
        End If
    End Sub

    Private Sub Text3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text3.LostFocus
        ' Clearing Text3 and turning KeyPreview on returns key handling to the form and Text1 once
        ' Text3 loses focus.
        Text3.Text = ""
        Text1.Focus()
        Text1.SelectionStart = Len(Text1.Text)
        Label20.BackColor = Label12.BackColor
        KeyPreview = True
    End Sub

    Private Sub List1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles List1.Click
        '設定改變
        If START_List = 1 Or START_Code = 1 Or START_Code4 = 1 Then '關閉
            List1.Items.Clear()
            START_List = 0
            START_Code = 0
            START_Code4 = 0
            Ch2CodeA_START = 0
            Ch4Code_START = 0
            Ch3Code_START = 0
            Ch5Code_START = 0
            FASTch2codeAcmp = 0 '更換字清 18-01-27
            FASTch4codecmp = 0 '更換字清 18-01-27

            ' FromOle reads colours in BGR order, so &HFFFFFF is white here.
            Label6.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
            Label20.BackColor = Label12.BackColor '關閉二字詞
            Label18.BackColor = Label12.BackColor '關閉三四字詞

            List1.Items.Add("關閉")
            List1.Items.Add("詞庫搜尋")

            Text1.Focus()
            Text1.SelectionStart = Len(Text1.Text)

            Exit Sub
        End If
        '
        If START_List = 0 Then
            List1.Items.Clear()
            START_List = 1
            '
            List1.Items.Add("開啟")
            List1.Items.Add("詞庫搜尋")

            Text1.Focus()
            Text1.SelectionStart = Len(Text1.Text)
            Exit Sub
        End If
    End Sub
    Private Sub Label19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label19.Click
        ' STOP_List_ch2 flips between 0 and 1 on each click. Gold marks it as on, and List1
        ' explains what the setting does while it is set.
        If STOP_List_ch2 = 0 Then
            List1.Items.Clear()
            STOP_List_ch2 = 1
            Label19.BackColor = System.Drawing.Color.Gold
            List1.Items.Add("不要搜尋")
            List1.Items.Add("二字詞")
            List1.Items.Add("(無編碼)")
            List1.Items.Add(" ")
            List1.Items.Add("加快搜尋")
            List1.Items.Add(" ")
            List1.Items.Add("只搜尋")
            List1.Items.Add("三四字詞")
            Text1.Focus()
            Text1.SelectionStart = Len(Text1.Text)
            Exit Sub
        End If
        If STOP_List_ch2 = 1 Then
            List1.Items.Clear()
            STOP_List_ch2 = 0
            Label19.BackColor = Label12.BackColor

            List1.Items.Add("開啟搜尋")
            List1.Items.Add("二字詞")
            Text1.Focus()
            Text1.SelectionStart = Len(Text1.Text)
            Exit Sub
        End If
    End Sub
    Private Sub Label20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label20.Click
        ' Turning on two-character code input also switches off the three-and-four-character mode
        ' (START_Code4, Ch4Code_START, Label18 colour). This keeps at most one code mode on at a
        ' time.
        If START_Code = 0 Then
            List1.Items.Clear()
            START_Code = 1
            START_Code4 = 0
            Label20.BackColor = System.Drawing.Color.Yellow
            Label18.BackColor = Label12.BackColor '關閉三四字詞
            Ch2CodeA_START = 1
            Ch4Code_START = 0
            Ch3Code_START = 0
            Ch5Code_START = 0
            ' In BGR order &H80FF80 is a light green. It marks Label6 and Label11 as showing the
            ' active code.
            Label6.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF80)
            Label11.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF80)
            Output_All_Word_cmp = 1
            ' Plain list search is paused while code input is on, and the off branch below sets it
            ' back to 1.
            START_List = 0
            List1.Items.Add("開啟編碼")
            List1.Items.Add(" ")
            List1.Items.Add("二字詞")
            List1.Items.Add("編碼輸入")
            Text1.Focus()
            Text1.SelectionStart = Len(Text1.Text)
            ' All code buffers and their counters are emptied, so code typed under an earlier mode
            ' cannot carry into the new one.
            FASTch2code = ""
            FASTch2codeA = ""
            FASTch3code = ""
            FASTch4code = ""
            FASTch5code = ""
            FASTch2codeAcmp = 0
            FASTch3codecmp = 0
            FASTch4codecmp = 0
            FASTch5codecmp = 0
            Exit Sub
        End If
        If START_Code = 1 Then
            List1.Items.Clear()
            START_Code = 0
            Label20.BackColor = Label12.BackColor '關閉二字詞
            Ch2CodeA_START = 0
            Ch3Code_START = 0
            Ch5Code_START = 0
            ' Switching off restores white on Label6 and the default colour on Label11 and
            ' Label20, taking Label12's colour as the neutral shade.
            Label6.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
            Label11.BackColor = Label12.BackColor '關閉注音編碼
            START_List = 1
            List1.Items.Add("關閉二字詞")
            List1.Items.Add("編碼輸入")
            Text1.Focus()
            Text1.SelectionStart = Len(Text1.Text)
            Exit Sub
        End If
    End Sub

    Private Sub Label18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label18.Click
        ' This mirrors Label20_Click for the three-and-four-character mode. Turning it on switches
        ' off the two-character mode, so the two modes never run together.
        If START_Code4 = 0 Then
            List1.Items.Clear()
            START_Code4 = 1
            START_Code = 0
            Label18.BackColor = System.Drawing.Color.Yellow
            Label20.BackColor = Label12.BackColor '關閉二字詞
            Ch4Code_START = 1
            Ch2CodeA_START = 0
            Ch3Code_START = 0
            Ch5Code_START = 0
            ' As an OLE BGR value, &HFF0000 is blue, not red. That blue sets this mode apart from
            ' the green used by the two-character mode.
            Label6.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
            Label11.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF80)
            Output_All_Word_cmp = 1
            START_List = 0
            List1.Items.Add("開啟編碼")
            List1.Items.Add(" ")
            List1.Items.Add("三四字詞")
            List1.Items.Add("編碼輸入")
            Text1.Focus()
            Text1.SelectionStart = Len(Text1.Text)
            FASTch2code = ""
            FASTch2codeA = ""
            FASTch3code = ""
            FASTch4code = ""
            FASTch5code = ""
            FASTch2codeAcmp = 0
            FASTch3codecmp = 0
            FASTch4codecmp = 0
            FASTch5codecmp = 0
            Exit Sub
        End If
        ' This branch closes the mode. It also clears FindCh_One_Record_v54_cmp, which
        ' Label11_TextChanged sets after a one- or two-character search.
        If START_Code4 = 1 Or FindCh_One_Record_v54_cmp = 1 Then
            List1.Items.Clear()
            START_Code4 = 0
            START_Code = 0
            Label18.BackColor = Label12.BackColor '關閉三四字
            Ch4Code_START = 0
            Ch2CodeA_START = 0
            Ch3Code_START = 0
            Ch5Code_START = 0
            Label6.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
            Label11.BackColor = Label12.BackColor '關閉注音編碼
            START_List = 1
            FindCh_One_Record_v54_cmp = 0
            List1.Items.Add("關閉")
            List1.Items.Add("三四字詞")
            List1.Items.Add("編碼輸入")
            Text1.Focus()
            Text1.SelectionStart = Len(Text1.Text)
            Exit Sub
        End If
    End Sub

    Private Sub Label5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.TextChanged
        '*********************************
        If Label5.Text = " " Then
            If Text1.Text <> "" Then
                FAST = Mid(Text1.Text, Len(Text1.Text), 1)
                X1()
                Exit Sub
            End If
        End If
        '*********************************
    End Sub

    '--------------------------------------
    Public Sub SetList2()
        ' The row count of the 二字詞 table limits the copy loop below. An empty table jumps straight
        ' to the exit, so List2 and List3 keep whatever they held before.
        DataBase_Count1 = Me.選擇詞句記錄檔DataSet.二字詞.Count() 'The number of rows in the table
        If DataBase_Count1 = 0 Then GoTo ERROR2
        DataBase_Count2 = 0
        ' Both lists are cleared together and filled one item at a time, so item n of List2 and
        ' item n of List3 come from the same row.
        List2.Items.Clear()
        List3.Items.Clear()

        二字詞BindingSource.MoveFirst()
        Do

            List2.Items.Add(Text5.Text)
            List3.Items.Add(Text4.Text)

            二字詞BindingSource.MoveNext()
            DataBase_Count2 = DataBase_Count2 + 1
            ' The loop ends when every row has been copied or at 30000 rows, whichever comes
            ' first. For example, 12 rows stop it after 12 items in each list, and 40000 rows stop
            ' it at 30000.
            If (DataBase_Count2 = DataBase_Count1) Or DataBase_Count2 = 30000 Then
                GoTo ERROR2
            End If


        Loop
' GoTo ERROR2 lands on this label because Visual Basic ignores case in label names. It is the
' method's only way out of the loop.
Error2:

    End Sub
End Class

Imports Microsoft.VisualBasic.Compatibility.VB6
Imports System.Runtime.InteropServices
''' <summary>
''' Form10 is a keypad-driven English entry window for Form1's typing area. Keypad keys type letters
''' into the read-only Text1, and each of the first five letters narrows a list of English and
''' Chinese pairs. The pairs are scanned from the 94 table pairs that CmpEng loads one at a time. On
''' activation the window instead lists the pairs whose Chinese meaning starts with Form1's last
''' character. Alt with a keypad digit, or a click, appends a listed word. Tab or Alt+Enter appends
''' the whole box to Form1.Text1 and hides the window. The stage, saved letters and keypad mode are
''' fields shared by the key handlers and the search routines.
''' </summary>
Friend Class Form10
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' EngText1Len holds the length of Text1, read by the Q, W and Backspace branches just before
    ''' they cut off one character; it is rewritten on each of those keys and read nowhere else in
    ''' this form.
    ''' </summary>
    Dim EngText1Len As Integer
    ''' <summary>
    ''' InputNumber is 0 for letters, 1 for digits, and 2 or 3 for the two keypad symbol sets.
    ''' </summary>
    Dim InputNumber As Short
    ''' <summary>
    ''' EngX and ChnX hold the table pair CmpEng last loaded. Entry i of one is paired with entry i
    ''' of the other.
    ''' </summary>
    Dim EngX, ChnX As New Object
    ''' <summary>
    ''' EngcmpCount selects the table pair CmpEng loads and runs from 1 up to 95 in every search
    ''' loop. Counter1 is the index into the loaded pair. ListCount1 counts the rows added during
    ''' one search and is set back to 0 when the search finishes.
    ''' </summary>
    Dim EngcmpCount, Counter1, ListCount1 As Long
    ''' <summary>
    ''' ARRAYnum holds UBound of the table just loaded, so the For loop visits indexes 0 to ARRAYnum
    ''' inclusive. Example: a table with 300 entries gives 299 and 300 passes.
    ''' </summary>
    Dim ARRAYnum As Double
    ''' <summary>
    ''' These hold the first to fifth characters of the entry being tested, cut out with Mid. Mid
    ''' returns an empty string past the end of a word, and an empty string never equals a typed
    ''' letter, so a word shorter than the searched prefix cannot match. FindChn reuses FindEng_Char
    ''' for the first character of a Chinese meaning.
    ''' </summary>
    Dim FindEng_Char, FindEng_Char_Second, FindEng_Char_Third, FindEng_Char_Forth, FindEng_Char_Fifth As String
    ''' <summary>
    ''' FAST_Eng is the capital and FAST_Eng2 the lower-case form of the letter just typed. A key
    ''' branch sets both right before it calls a search routine, and that routine accepts either
    ''' form at the position being searched.
    ''' </summary>
    Dim FAST_Eng, FAST_Eng2 As String
    ''' <summary>
    ''' Each Temp pair keeps one earlier letter in both cases: Eng_Temp/Eng2_Temp the first,
    ''' Eng3/Eng4 the second, Eng5/Eng6 the third and Eng7/Eng8 the fourth. A pair is written only
    ''' when the stage that searched that letter finishes, and every later stage reads it. So the
    ''' later stages depend on the earlier ones having run in order.
    ''' </summary>
    Dim FAST_Eng_Temp, FAST_Eng2_Temp As String
    Dim FAST_Eng3_Temp, FAST_Eng4_Temp As String
    Dim FAST_Eng5_Temp, FAST_Eng6_Temp As String
    Dim FAST_Eng7_Temp, FAST_Eng8_Temp As String
    ''' <summary>
    ''' FAST_OneFive1 to FAST_OneFive5 are the first five characters of Text1 as FindEng_OneFive
    ''' reads them. Positions past the end of the text hold empty strings.
    ''' </summary>
    Dim FAST_OneFive1, FAST_OneFive2, FAST_OneFive3, FAST_OneFive4, FAST_OneFive5 As String
    ''' <summary>
    ''' First_Last_Cmp is the search stage. 0 means the next letter starts a first-letter search. 1
    ''' to 4 mean that many letters have been matched and the next letter narrows the list. 5 means
    ''' searching has stopped. Only an empty box resets it to 0; deleting one letter leaves it
    ''' unchanged.
    ''' </summary>
    Dim First_Last_Cmp As Integer
    Dim NumPadCmp As Integer
    Dim EngWord, EngWord2 As String
    ''' <summary>
    ''' TextLen is the length of Text1 when FindEng_OneFive starts, and it decides how many leading
    ''' characters that routine compares.
    ''' </summary>
    Dim TextLen As Long
    ''' <summary>
    ''' Form1_Text1 holds a single character, the last one in the main window's typing area. FindChn
    ''' compares it with the first character of each Chinese meaning.
    ''' </summary>
    Dim Form1_Text1 As String
    ''' <summary>
    ''' START_List_ENG is 1 while searching is on and 0 after F2 switches it off.
    ''' </summary>
    Dim START_List_ENG As Short
    Dim Form_Load_OK As Integer
    ''' <summary>
    ''' FindString_String holds the list row being picked, and FindString_Integer the zero-based
    ''' position of the full-width separator in it. That position equals the number of characters
    ''' before the separator, so Mid(row, 1, position) is exactly the English word. Example: a row
    ''' starting with apple and then the separator gives 5, and Mid returns apple. The test for a
    ''' value above 0 skips rows without a separator, where IndexOf gives -1, and rows whose word
    ''' would be empty.
    ''' </summary>
    Dim FindString_String As String
    Dim FindString_Integer As Integer
    ''' <summary>
    ''' keybd_event puts a synthetic key event into the system input stream; its arguments are the
    ''' virtual key, the hardware scan code, the flags and extra data. This form uses it only to
    ''' press and release NumLock from Text1_KeyUp.
    ''' </summary>
    Private Declare Sub keybd_event Lib "user32" (ByVal bVk As Byte, ByVal bScan As Byte, ByVal dwFlags As Integer, ByVal dwExtraInfo As Integer)

    ''' <summary>
    ''' ScreenX and ScreenY are in twips, since they are converted with TwipsToPixels. The top is
    ''' moved only when ScreenY exceeds 1050 twips; otherwise the designer position is kept.
    ''' Example: ScreenY 3000 gives a top of 1950 twips, which is 130 pixels at 15 twips per pixel.
    ''' </summary>
    Private Sub Form10_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' The window takes its background from Form1's Picture5 image, so the two windows look
        ' alike.
        Me.BackgroundImage = Form1.Picture5.Image
        ' The left edge goes 40 twips to the right of ScreenX. Example: ScreenX 1460 gives 1500
        ' twips, which is 100 pixels at 15 twips per pixel.
        Me.Left = Support.TwipsToPixelsX(ScreenX + 40)
        If ScreenY - 1050 > 0 Then
            Me.Top = Support.TwipsToPixelsY(ScreenY - 1050)
        End If
        ' These two setup calls run before FindChn, so the first reverse lookup scans whatever
        ' they have prepared.
        SetEngData_1()
        SetChnData_1()
        ' Searching starts switched on for each new instance of the form; after that only F2
        ' changes it.
        START_List_ENG = 1
        ' The text, label and list colours are set to black in code, so they do not depend on
        ' designer settings.
        Text1.ForeColor = System.Drawing.Color.Black
        Label1.ForeColor = System.Drawing.Color.Black
        List1.ForeColor = System.Drawing.Color.Black

        ' If the main typing area is empty, FindChn returns at once and the list keeps whatever it
        ' held before.
        FindChn()
        ' This flag lets Activated search only after Load has finished. Load already runs FindChn
        ' once itself.
        Form_Load_OK = 1
     
    End Sub

    ''' <summary>
    ''' On every activation after Load, the list is rebuilt from the last character of the main
    ''' typing area, replacing any word list on screen, unless F2 has switched searching off.
    ''' </summary>
    Private Sub Form10_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If Form_Load_OK = 1 Then
            ' The F2 off setting blocks the reverse lookup as well as the English search, so while
            ' searching is off the list keeps its last contents across activations.
            If START_List_ENG = 0 Then
                Exit Sub
            End If
            FindChn()
        Else
        End If
    End Sub

    Private Sub Form10_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Every way out of this window sets Form1.WNo to Form1.WNo_FORM10: closing, Escape, Tab
        ' and Alt+Enter.
        Form1.WNo = Form1.WNo_FORM10
    End Sub

    ''' <summary>
    ''' KeyPreview is on, so Escape reaches this handler before Text1_KeyDown, which repeats the
    ''' same reset. The form is hidden rather than closed, so its fields, including the F2 setting,
    ''' keep their values until it is shown again.
    ''' </summary>
    Private Sub Form10_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' KeyData carries the modifier flags above the low 16 bits, so dividing by &H10000 leaves
        ' 1 for Shift, 2 for Ctrl and 4 for Alt. Example: Ctrl+NumPad7 is &H20067, which gives
        ' Shift = 2. Combinations such as Ctrl+Alt give 6 and match none of the modifier cases
        ' below, so the plain branch runs.
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ' Only Escape is handled at form level; every other key goes on to Text1's handlers, which
        ' do all the typing.
        Select Case KeyCode
            Case System.Windows.Forms.Keys.Escape
                ' Clearing the text raises Text1_TextChanged, which already sets the stage to 0;
                ' the next assignment sets it again, so the reset does not depend on that event.
                Text1.Text = ""
                First_Last_Cmp = 0
                InputNumber = 0
                ' Hiding keeps this instance and its fields alive, and activating Form1 returns
                ' keyboard focus to the main window.
                Me.Hide()
                Form1.Activate()
                ' Hide does not raise FormClosed, so WNo is set here directly instead of being
                ' left to Form10_FormClosed.
                Form1.WNo = Form1.WNo_FORM10
        End Select
    End Sub

    ''' <summary>
    ''' This event runs after every append and deletion, including those the key handlers make
    ''' before they test the stage, so the stage those handlers read already reflects the new
    ''' length.
    ''' </summary>
    Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged
        ' Keeps the caret after the last character, since code only ever appends to the text.
        Text1.SelectionStart = Len(Text1.Text)
        If Text1.Text = "" Then
            First_Last_Cmp = 0
            Exit Sub
        End If
        ' More than five characters from any source stops further searching. Example: picking
        ' "apple" and then typing one letter makes the length 6 and the stage 5 before the key
        ' handler checks it.
        If Len(Text1.Text) > 5 Then
            First_Last_Cmp = 5
            Exit Sub
        End If
    End Sub

    Private Sub Text1_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text1.KeyUp
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ' The keypad arrives as NumPad0 to NumPad9 and Decimal only while NumLock is on. With
        ' NumLock off, the same keys arrive as arrows, Home, End and so on, which Text1_KeyDown
        ' reads as q to z. So NumLock is switched back on after every key in Text1. &H90 is the
        ' NumLock virtual key, flag 1 marks an extended key and &H2 a release, so the two calls
        ' make one press and release.
        If My.Computer.Keyboard.NumLock = False Then
            keybd_event(&H90, 69, 1, 0)
            keybd_event(&H90, 69, &H1 Or &H2, 0)
        End If
        ' Tab is the only key handled on release; typing and every other command act on key down.
        Select Case KeyCode
            ' Tab appends this box to the main typing area, clears it and hides the window. It
            ' acts on key release. Alt+Enter does the same from Text1_KeyDown.
            Case System.Windows.Forms.Keys.Tab
                ' The box is appended exactly as it stands, spaces and symbols included, with
                ' nothing added between it and the main text.
                Form1.Text1.Text = Form1.Text1.Text & Text1.Text
                ' Clearing the box raises Text1_TextChanged, which resets the stage to 0, so this
                ' branch resets only InputNumber itself.
                Text1.Text = ""
                InputNumber = 0
                Me.Hide()
                Form1.Activate()
                Form1.WNo = Form1.WNo_FORM10
        End Select
    End Sub

    ''' <summary>
    ''' Text1 is read-only, so nothing typed enters it directly; every character comes from the
    ''' appends below. The keypad keys 7, 8, 9, 4, 5, 6, 1, 2, 3, 0, decimal point, /, *, - and +
    ''' give a to o, and Enter gives p. The arrow, Delete, End, PageDown, Insert, Home and PageUp
    ''' keys give q to z. Ctrl gives the capital. InputNumber 1 to 3 switches the keypad to digits
    ''' or to one of two symbol sets. The keys A, Q, W and Z are commands here, not letters.
    ''' </summary>
    Private Sub Text1_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text1.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ' The letter branches below all follow one pattern: a keypad-mode check, a modifier check,
        ' the lower-case append, then routing by stage. The stage counts searched letters, not
        ' characters in the box, because only plain keypad letters set the saved pairs. Example:
        ' typing a, then a space, then b runs FindEng and then FindEng_Second, which lists words
        ' that begin with ab even though the box holds a space between them.
        Select Case KeyCode
            Case System.Windows.Forms.Keys.F1
                ' The help rows contain no full-width separator, so Alt-picking or clicking them
                ' adds nothing.
                List1.Items.Clear()
                List1.Items.Add("F1鍵：按鍵說明")
                List1.Items.Add("F2鍵：開啟 或 關閉 英文查詢")
                List1.Items.Add(" ")
                List1.Items.Add("CTRL＋右方數字鍵：英文字母大寫")
                List1.Items.Add(" ")
                List1.Items.Add("【英文查詢】：")
                List1.Items.Add("英文字母：輸入英文(可輸入查詢英文單字前五字)")
                List1.Items.Add(" ")
                List1.Items.Add("搜尋中文：主視窗打字區 輸入中文(查詢第一字)")
                List1.Items.Add(" ")
                List1.Items.Add("ALT＋右方數字鍵：選擇 英文查詢 的詞句")
                List1.Items.Add(" ")
                List1.Items.Add("ALT＋ - 鍵：向上捲動 英文查詢詞句")
                List1.Items.Add("ALT＋+ 鍵：向下捲動 英文查詢詞句")
                List1.Items.Add(" ")
                List1.Items.Add("空白鍵：空格")
                List1.Items.Add(" ")
                List1.Items.Add("ALT＋Enter鍵：輸出英文到中文打字區")
                List1.Items.Add(" ")
                List1.Items.Add("TAB鍵：輸出英文到中文打字區")
                List1.Items.Add(" ")
                List1.Items.Add("ESC鍵：關閉英文打字")
                List1.Items.Add(" ")
                List1.Items.Add("A鍵：清除英文打字區")
                List1.Items.Add("Q鍵：清除最後一個字")
                List1.Items.Add("W鍵：清除最後一個字")
                List1.Items.Add(" ")
                List1.Items.Add("1鍵：切換右方輸字鍵變成輸入數字【Enter：切換回輸入英文字】")
                List1.Items.Add("2鍵：切換右方輸字鍵變成輸入符號【Enter：切換回輸入英文字】")
                List1.Items.Add("    【1234567890./*-+ 鍵： ！？：；（）_=,./*-+】")
                List1.Items.Add("3鍵：切換右方輸字鍵變成輸入符號【Enter：切換回輸入英文字】")
                List1.Items.Add("    【1234567890./*-+ 鍵： @#<>\|'^&[]{}`%】")
                List1.Items.Add("Z鍵：驚嘆號 !")
                List1.Items.Add("《`4567890-=\[];',./》鍵： 符號【~$%^&*()_=\[]:,.?】")
                List1.Items.Add("CTRL+《 `-=\[];',./》鍵： 符號【`-+|{};'<>/】")
                ' Focus goes back to Text1 and the caret to its end, so the next key again reaches
                ' Text1_KeyDown and appends after the existing text.
                Text1.Focus()
                Text1.SelectionStart = Len(Text1.Text)
            Case System.Windows.Forms.Keys.F2
                ' The Exit Sub in each branch keeps the second test from switching the setting
                ' straight back. With searching off, letters are still typed but the list is left
                ' alone.
                If START_List_ENG = 1 Then
                    START_List_ENG = 0
                    List1.Items.Clear()
                    List1.Items.Add("關閉 英文查詢")
                    Text1.Focus()
                    Text1.SelectionStart = Len(Text1.Text)
                    Exit Sub
                End If
                If START_List_ENG = 0 Then
                    START_List_ENG = 1
                    List1.Items.Clear()
                    List1.Items.Add("開啟 英文查詢")
                    Text1.Focus()
                    Text1.SelectionStart = Len(Text1.Text)
                    Exit Sub
                End If
            ' The top-row keys 1, 2 and 3 set the keypad mode: 1 gives digits, 2 and 3 give two
            ' symbol sets. The mode stays until Enter, Tab, Escape or Alt+Enter sets InputNumber
            ' back to 0.
            Case System.Windows.Forms.Keys.D1
                ' Each mode key exits before anything is appended, so the top-row 1, 2 and 3 never
                ' type a character themselves. A mode set here stays on across later letters until
                ' something sets InputNumber back to 0.
                InputNumber = 1
                Exit Sub
            Case System.Windows.Forms.Keys.D2
                InputNumber = 2
                Exit Sub
            Case System.Windows.Forms.Keys.D3
                InputNumber = 3
                Exit Sub
            Case System.Windows.Forms.Keys.Escape
                Text1.Text = ""
                First_Last_Cmp = 0
                InputNumber = 0
                Me.Hide()
                Form1.Activate()
                Form1.WNo = Form1.WNo_FORM10
            Case System.Windows.Forms.Keys.Space
                ' A space is appended without a search and the stage is kept, so the next letter
                ' continues the same prefix search.
                Text1.Text = Text1.Text & " "
                Exit Sub
            Case System.Windows.Forms.Keys.Enter
                ' Shift alone gives 1 here, and there is no case for it, so Shift+Enter does
                ' nothing.
                Select Case Shift
                    Case 2
                        ' Ctrl+Enter types P even in digit or symbol mode, because the mode test
                        ' is only inside the plain-Enter case.
                        Text1.Text = Text1.Text & "P"
                        Exit Sub
                    Case 0
                        ' Enter first leaves digit or symbol mode. Only when InputNumber is
                        ' already 0 does it type p.
                        If InputNumber <> 0 Then
                            InputNumber = 0
                            Exit Sub
                        End If
                        Text1.Text = Text1.Text & "p"
                        If START_List_ENG = 0 Then
                            Exit Sub
                        End If
                        ' Stage 5 means five letters have already been searched. Further letters
                        ' are typed without changing the list.
                        If First_Last_Cmp = 5 Then
                            Exit Sub
                        End If
                        ' Both forms of the new letter are set only after the stage checks, so a
                        ' letter that is not searched leaves the last searched pair in place.
                        FAST_Eng = "P"
                        FAST_Eng2 = "p"
                        ' Stages 1 to 3 each narrow the search by one more position, and each
                        ' routine sets the next stage itself. Example: after a and p the stage is
                        ' 2, so a third letter l calls FindEng_Third for words that begin with
                        ' apl.
                        If First_Last_Cmp = 1 Then
                            FindEng_Second()
                            Exit Sub
                        End If
                        If First_Last_Cmp = 2 Then
                            FindEng_Third()
                            Exit Sub
                        End If
                        If First_Last_Cmp = 3 Then
                            FindEng_Forth()
                            Exit Sub
                        End If
                        If First_Last_Cmp = 4 Then
                            FindEng_Fifth()
                            First_Last_Cmp = 5
                            Exit Sub
                        End If
                        ' Only stage 0 gets this far, because stages 1 to 5 all exit above, so
                        ' this starts a fresh first-letter search.
                        FindEng()
                        Exit Sub
                    ' Alt+Enter sends the text like Tab. Clearing Text1 also resets the stage
                    ' through Text1_TextChanged.
                    Case 4
                        Form1.Text1.Text = Form1.Text1.Text & Text1.Text
                        Text1.Text = ""
                        First_Last_Cmp = 0
                        InputNumber = 0
                        Me.Hide()
                        Form1.Activate()
                        Form1.WNo = Form1.WNo_FORM10
                End Select
            Case System.Windows.Forms.Keys.A
                ' The list is not cleared here; it keeps the last results until the next letter
                ' starts a new first-letter search from the stage 0 that TextChanged sets.
                Text1.Text = ""
                Exit Sub
            Case System.Windows.Forms.Keys.Q
                ' Q, W and Backspace remove the last character; an empty box is left alone.
                EngText1Len = Len(Text1.Text)
                If EngText1Len = 0 Then
                    Exit Sub
                End If
                ' Mid from position 1, for one character fewer than the length, drops the final
                ' character. Example: appl has length 4, and Mid(text, 1, 3) gives app. Removing
                ' the only character leaves an empty box, which TextChanged turns into stage 0.
                Text1.Text = Mid(Text1.Text, 1, EngText1Len - 1)
                Exit Sub
            Case System.Windows.Forms.Keys.W
                EngText1Len = Len(Text1.Text)
                If EngText1Len = 0 Then
                    Exit Sub
                End If
                ' W and Backspace repeat the Q branch exactly.
                Text1.Text = Mid(Text1.Text, 1, EngText1Len - 1)
                Exit Sub
            Case System.Windows.Forms.Keys.Back
                EngText1Len = Len(Text1.Text)
                If EngText1Len = 0 Then
                    Exit Sub
                End If
                Text1.Text = Mid(Text1.Text, 1, EngText1Len - 1)
                Exit Sub
            Case System.Windows.Forms.Keys.NumPad7
                ' The three mode tests come before the modifier test, so while a mode is on, Alt
                ' cannot pick a row and Ctrl cannot type a capital from this key. The mode
                ' character is typed instead and no search runs.
                If InputNumber = 1 Then
                    Text1.Text = Text1.Text & "7"
                    Exit Sub
                End If
                If InputNumber = 2 Then
                    Text1.Text = Text1.Text & Chr(&H22)
                    Exit Sub
                End If
                If InputNumber = 3 Then
                    Text1.Text = Text1.Text & Chr(&H27)
                    Exit Sub
                End If
                ' Shift here is 4 for Alt and 2 for Ctrl. Any other value, including 1 for the
                ' Shift key alone, falls through to the lower-case letter and its search.
                Select Case Shift
                    Case 4
                        ' Alt with keypad digit n takes visible row n, the item at TopIndex + n -
                        ' 1, matching the 1 to 9 printed down Label1 beside the list. The guard
                        ' exits when that row does not exist. Example: with TopIndex 10 and 15
                        ' items, Alt+7 needs at least 17 items and does nothing.
                        If List1.Items.Count < List1.TopIndex + 7 Then
                            Exit Sub
                        End If
                        ' TopIndex + 6 is the seventh visible row, counting the row at TopIndex as
                        ' row 1.
                        FindString_String = CStr(List1.Items.Item(List1.TopIndex + 6))
                        FindString_Integer = FindString_String.IndexOf("　：")
                        If FindString_Integer > 0 Then
                            Text1.Text = Text1.Text & Mid(FindString_String, 1, FindString_Integer)
                        End If
                        ' Picking runs no search and leaves the saved letters and the stage as
                        ' they were; only the box text grows.
                        Text1.Focus()
                        Text1.SelectionStart = Len(Text1.Text)
                        Exit Sub
                    ' Ctrl gives the capital letter. As in every keypad letter case, capitals are
                    ' appended without searching and leave the stage unchanged.
                    Case 2
                        Text1.Text = Text1.Text & "A"
                        Exit Sub
                End Select
                Text1.Text = Text1.Text & "a"

                If START_List_ENG = 0 Then
                    Exit Sub
                End If
                If First_Last_Cmp = 5 Then
                    Exit Sub
                End If
                FAST_Eng = "A"
                FAST_Eng2 = "a"
                If First_Last_Cmp = 1 Then
                    FindEng_Second()
                    Exit Sub
                End If
                If First_Last_Cmp = 2 Then
                    FindEng_Third()
                    Exit Sub
                End If
                If First_Last_Cmp = 3 Then
                    FindEng_Forth()
                    Exit Sub
                End If
                ' At stage 4 this key is the fifth searched letter, so FindEng_Fifth compares all
                ' five positions and the branch then ends searching.
                If First_Last_Cmp = 4 Then
                    FindEng_Fifth()
                    First_Last_Cmp = 5
                    Exit Sub
                End If
                FindEng()
                Exit Sub
            Case System.Windows.Forms.Keys.NumPad8
                ' In the three modes this key gives 8, an underscore and a caret; with Alt it
                ' picks the eighth visible row, and with Ctrl it types B.
                If InputNumber = 1 Then
                    Text1.Text = Text1.Text & "8"
                    Exit Sub
                End If
                If InputNumber = 2 Then
                    Text1.Text = Text1.Text & "_"
                    Exit Sub
                End If
                If InputNumber = 3 Then
                    Text1.Text = Text1.Text & "^"
                    Exit Sub
                End If
                Select Case Shift
                    Case 4
                        ' Example: with TopIndex 0, Alt+8 needs at least 8 items and then reads
                        ' item 7.
                        If List1.Items.Count < List1.TopIndex + 8 Then
                            Exit Sub
                        End If
                        FindString_String = CStr(List1.Items.Item(List1.TopIndex + 7))
                        FindString_Integer = FindString_String.IndexOf("　：")
                        If FindString_Integer > 0 Then
                            Text1.Text = Text1.Text & Mid(FindString_String, 1, FindString_Integer)
                        End If
                        Text1.Focus()
                        Text1.SelectionStart = Len(Text1.Text)
                        Exit Sub
                    Case 2
                        Text1.Text = Text1.Text & "B"
                        Exit Sub
                End Select
                Text1.Text = Text1.Text & "b"

                If START_List_ENG = 0 Then
                    Exit Sub
                End If
                If First_Last_Cmp = 5 Then
                    Exit Sub
                End If
                FAST_Eng = "B"
                FAST_Eng2 = "b"
                If First_Last_Cmp = 1 Then
                    FindEng_Second()
                    Exit Sub
                End If
                If First_Last_Cmp = 2 Then
                    FindEng_Third()
                    Exit Sub
                End If
                If First_Last_Cmp = 3 Then
                    FindEng_Forth()
                    Exit Sub
                End If
                If First_Last_Cmp = 4 Then
                    FindEng_Fifth()
                    First_Last_Cmp = 5
                    Exit Sub
                End If
                FindEng()
                Exit Sub
            Case System.Windows.Forms.Keys.NumPad9
                If InputNumber = 1 Then
                    Text1.Text = Text1.Text & "9"
                    Exit Sub
                End If
                If InputNumber = 2 Then
                    Text1.Text = Text1.Text & "="
                    Exit Sub
                End If
                If InputNumber = 3 Then
                    Text1.Text = Text1.Text & "&"
                    Exit Sub
                End If
                Select Case Shift
                    Case 4
                        ' Alt+9 reads TopIndex + 8, the last of the nine visible rows. Example:
                        ' with TopIndex 20 it needs 29 items and reads item 28.
                        If List1.Items.Count < List1.TopIndex + 9 Then
                            Exit Sub
                        End If
                        FindString_String = CStr(List1.Items.Item(List1.TopIndex + 8))
                        FindString_Integer = FindString_String.IndexOf("　：")
                        If FindString_Integer > 0 Then
                            Text1.Text = Text1.Text & Mid(FindString_String, 1, FindString_Integer)
                        End If
                        Text1.Focus()
                        Text1.SelectionStart = Len(Text1.Text)
                        Exit Sub
                    Case 2
                        Text1.Text = Text1.Text & "C"
                        Exit Sub
                End Select
                Text1.Text = Text1.Text & "c"

                If START_List_ENG = 0 Then
                    Exit Sub
                End If
                If First_Last_Cmp = 5 Then
                    Exit Sub
                End If
                FAST_Eng = "C"
                FAST_Eng2 = "c"
                If First_Last_Cmp = 1 Then
                    FindEng_Second()
                    Exit Sub
                End If
                If First_Last_Cmp = 2 Then
                    FindEng_Third()
                    Exit Sub
                End If
                If First_Last_Cmp = 3 Then
                    FindEng_Forth()
                    Exit Sub
                End If
                If First_Last_Cmp = 4 Then
                    FindEng_Fifth()
                    First_Last_Cmp = 5
                    Exit Sub
                End If
                FindEng()
                Exit Sub
            Case System.Windows.Forms.Keys.NumPad4

                If InputNumber = 1 Then
                    Text1.Text = Text1.Text & "4"
                    Exit Sub
                End If
                If InputNumber = 2 Then
                    Text1.Text = Text1.Text & ";"
                    Exit Sub
                End If
                If InputNumber = 3 Then
                    Text1.Text = Text1.Text & ">"
                    Exit Sub
                End If
                Select Case Shift
                    Case 4
                        ' Example: with TopIndex 8, Alt+4 needs 12 items and reads item 11, the
                        ' fourth visible row.
                        If List1.Items.Count < List1.TopIndex + 4 Then
                            Exit Sub
                        End If
                        FindString_String = CStr(List1.Items.Item(List1.TopIndex + 3))
                        FindString_Integer = FindString_String.IndexOf("　：")
                        If FindString_Integer > 0 Then
                            Text1.Text = Text1.Text & Mid(FindString_String, 1, FindString_Integer)
                        End If
                        Text1.Focus()
                        Text1.SelectionStart = Len(Text1.Text)
                        Exit Sub
                    Case 2
                        Text1.Text = Text1.Text & "D"
                        Exit Sub
                End Select
                Text1.Text = Text1.Text & "d"

                If START_List_ENG = 0 Then
                    Exit Sub
                End If
                If First_Last_Cmp = 5 Then
                    Exit Sub
                End If
                FAST_Eng = "D"
                FAST_Eng2 = "d"
                If First_Last_Cmp = 1 Then
                    FindEng_Second()
                    Exit Sub
                End If
                If First_Last_Cmp = 2 Then
                    FindEng_Third()
                    Exit Sub
                End If
                If First_Last_Cmp = 3 Then
                    FindEng_Forth()
                    Exit Sub
                End If
                If First_Last_Cmp = 4 Then
                    FindEng_Fifth()
                    First_Last_Cmp = 5
                    Exit Sub
                End If
                FindEng()
                Exit Sub
            Case System.Windows.Forms.Keys.NumPad5
                If InputNumber = 1 Then
                    Text1.Text = Text1.Text & "5"
                    Exit Sub
                End If
                If InputNumber = 2 Then
                    Text1.Text = Text1.Text & "("
                    Exit Sub
                End If
                If InputNumber = 3 Then
                    Text1.Text = Text1.Text & "\"
                    Exit Sub
                End If
                Select Case Shift
                    Case 4
                        ' Example: with TopIndex 0 and only 3 items, 3 is less than 5, so Alt+5
                        ' does nothing.
                        If List1.Items.Count < List1.TopIndex + 5 Then
                            Exit Sub
                        End If
                        FindString_String = CStr(List1.Items.Item(List1.TopIndex + 4))
                        FindString_Integer = FindString_String.IndexOf("　：")
                        If FindString_Integer > 0 Then
                            Text1.Text = Text1.Text & Mid(FindString_String, 1, FindString_Integer)
                        End If
                        Text1.Focus()
                        Text1.SelectionStart = Len(Text1.Text)
                        Exit Sub
                    Case 2
                        Text1.Text = Text1.Text & "E"

                        Exit Sub
                End Select
                Text1.Text = Text1.Text & "e"

                If START_List_ENG = 0 Then
                    Exit Sub
                End If
                If First_Last_Cmp = 5 Then
                    Exit Sub
                End If
                FAST_Eng = "E"
                FAST_Eng2 = "e"
                If First_Last_Cmp = 1 Then
                    FindEng_Second()
                    Exit Sub
                End If
                If First_Last_Cmp = 2 Then
                    FindEng_Third()
                    Exit Sub
                End If
                If First_Last_Cmp = 3 Then
                    FindEng_Forth()
                    Exit Sub
                End If
                If First_Last_Cmp = 4 Then
                    FindEng_Fifth()
                    First_Last_Cmp = 5
                    Exit Sub
                End If
                FindEng()
                Exit Sub
            Case System.Windows.Forms.Keys.NumPad6
                If InputNumber = 1 Then
                    Text1.Text = Text1.Text & "6"
                    Exit Sub
                End If
                If InputNumber = 2 Then
                    Text1.Text = Text1.Text & ")"
                    Exit Sub
                End If
                If InputNumber = 3 Then
                    Text1.Text = Text1.Text & "|"
                    Exit Sub
                End If
                Select Case Shift
                    Case 4
                        ' Alt+6 reads the sixth visible row. Example: with TopIndex 16, at least
                        ' 22 items are needed, and item 21 is read.
                        If List1.Items.Count < List1.TopIndex + 6 Then
                            Exit Sub
                        End If
                        FindString_String = CStr(List1.Items.Item(List1.TopIndex + 5))
                        FindString_Integer = FindString_String.IndexOf("　：")
                        If FindString_Integer > 0 Then
                            Text1.Text = Text1.Text & Mid(FindString_String, 1, FindString_Integer)
                        End If
                        Text1.Focus()
                        Text1.SelectionStart = Len(Text1.Text)
                        Exit Sub
                    Case 2
                        Text1.Text = Text1.Text & "F"
                        Exit Sub
                End Select
                Text1.Text = Text1.Text & "f"

                If START_List_ENG = 0 Then
                    Exit Sub
                End If
                If First_Last_Cmp = 5 Then
                    Exit Sub
                End If
                FAST_Eng = "F"
                FAST_Eng2 = "f"
                If First_Last_Cmp = 1 Then
                    FindEng_Second()
                    Exit Sub
                End If
                If First_Last_Cmp = 2 Then
                    FindEng_Third()
                    Exit Sub
                End If
                If First_Last_Cmp = 3 Then
                    FindEng_Forth()
                    Exit Sub
                End If
                If First_Last_Cmp = 4 Then
                    FindEng_Fifth()
                    First_Last_Cmp = 5
                    Exit Sub
                End If
                FindEng()
                Exit Sub
            Case System.Windows.Forms.Keys.NumPad1

                If InputNumber = 1 Then
                    Text1.Text = Text1.Text & "1"
                    Exit Sub
                End If
                If InputNumber = 2 Then
                    Text1.Text = Text1.Text & "!"
                    Exit Sub
                End If
                If InputNumber = 3 Then
                    Text1.Text = Text1.Text & "@"
                    Exit Sub
                End If
                Select Case Shift
                    Case 4
                        ' Alt+1 reads the row at TopIndex itself. With TopIndex 0 the guard stops
                        ' it only when the list is empty.
                        If List1.Items.Count < List1.TopIndex + 1 Then
                            Exit Sub
                        End If
                        FindString_String = CStr(List1.Items.Item(List1.TopIndex))
                        FindString_Integer = FindString_String.IndexOf("　：")
                        If FindString_Integer > 0 Then
                            Text1.Text = Text1.Text & Mid(FindString_String, 1, FindString_Integer)
                        End If
                        Text1.Focus()
                        Text1.SelectionStart = Len(Text1.Text)
                        Exit Sub
                    Case 2
                        Text1.Text = Text1.Text & "G"
                        Exit Sub
                End Select
                Text1.Text = Text1.Text & "g"

                If START_List_ENG = 0 Then
                    Exit Sub
                End If
                If First_Last_Cmp = 5 Then
                    Exit Sub
                End If
                FAST_Eng = "G"
                FAST_Eng2 = "g"
                If First_Last_Cmp = 1 Then
                    FindEng_Second()
                    Exit Sub
                End If
                If First_Last_Cmp = 2 Then
                    FindEng_Third()
                    Exit Sub
                End If
                If First_Last_Cmp = 3 Then
                    FindEng_Forth()
                    Exit Sub
                End If
                If First_Last_Cmp = 4 Then
                    FindEng_Fifth()
                    First_Last_Cmp = 5
                    Exit Sub
                End If
                FindEng()
                Exit Sub
            Case System.Windows.Forms.Keys.NumPad2
                If InputNumber = 1 Then
                    Text1.Text = Text1.Text & "2"
                    Exit Sub
                End If
                If InputNumber = 2 Then
                    Text1.Text = Text1.Text & "?"
                    Exit Sub
                End If
                If InputNumber = 3 Then
                    Text1.Text = Text1.Text & "#"
                    Exit Sub
                End If
                Select Case Shift
                    Case 4
                        ' Example: with TopIndex 0 and one item, 1 is less than 2, so Alt+2 does
                        ' nothing.
                        If List1.Items.Count < List1.TopIndex + 2 Then
                            Exit Sub
                        End If
                        FindString_String = CStr(List1.Items.Item(List1.TopIndex + 1))
                        FindString_Integer = FindString_String.IndexOf("　：")
                        If FindString_Integer > 0 Then
                            Text1.Text = Text1.Text & Mid(FindString_String, 1, FindString_Integer)
                        End If
                        Text1.Focus()
                        Text1.SelectionStart = Len(Text1.Text)
                        Exit Sub
                    Case 2
                        Text1.Text = Text1.Text & "H"

                        Exit Sub
                End Select
                Text1.Text = Text1.Text & "h"

                If START_List_ENG = 0 Then
                    Exit Sub
                End If
                If First_Last_Cmp = 5 Then
                    Exit Sub
                End If
                FAST_Eng = "H"
                FAST_Eng2 = "h"
                If First_Last_Cmp = 1 Then
                    FindEng_Second()
                    Exit Sub
                End If
                If First_Last_Cmp = 2 Then
                    FindEng_Third()
                    Exit Sub
                End If
                If First_Last_Cmp = 3 Then
                    FindEng_Forth()
                    Exit Sub
                End If
                If First_Last_Cmp = 4 Then
                    FindEng_Fifth()
                    First_Last_Cmp = 5
                    Exit Sub
                End If
                FindEng()
                Exit Sub
            Case System.Windows.Forms.Keys.NumPad3

                If InputNumber = 1 Then
                    Text1.Text = Text1.Text & "3"
                    Exit Sub
                End If
                If InputNumber = 2 Then
                    Text1.Text = Text1.Text & ":"
                    Exit Sub
                End If
                If InputNumber = 3 Then
                    Text1.Text = Text1.Text & "<"
                    Exit Sub
                End If
                Select Case Shift
                    Case 4
                        ' Alt+3 reads TopIndex + 2. Example: with TopIndex 4, at least 7 items are
                        ' needed.
                        If List1.Items.Count < List1.TopIndex + 3 Then
                            Exit Sub
                        End If
                        FindString_String = CStr(List1.Items.Item(List1.TopIndex + 2))
                        FindString_Integer = FindString_String.IndexOf("　：")
                        If FindString_Integer > 0 Then
                            Text1.Text = Text1.Text & Mid(FindString_String, 1, FindString_Integer)
                        End If
                        Text1.Focus()
                        Text1.SelectionStart = Len(Text1.Text)
                        Exit Sub
                    Case 2
                        Text1.Text = Text1.Text & "I"

                        Exit Sub
                End Select
                Text1.Text = Text1.Text & "i"

                If START_List_ENG = 0 Then
                    Exit Sub
                End If
                If First_Last_Cmp = 5 Then
                    Exit Sub
                End If
                FAST_Eng = "I"
                FAST_Eng2 = "i"
                If First_Last_Cmp = 1 Then
                    FindEng_Second()
                    Exit Sub
                End If
                If First_Last_Cmp = 2 Then
                    FindEng_Third()
                    Exit Sub
                End If
                If First_Last_Cmp = 3 Then
                    FindEng_Forth()
                    Exit Sub
                End If
                If First_Last_Cmp = 4 Then
                    FindEng_Fifth()
                    First_Last_Cmp = 5
                    Exit Sub
                End If
                FindEng()
                Exit Sub
            Case System.Windows.Forms.Keys.NumPad0
                If InputNumber = 1 Then
                    Text1.Text = Text1.Text & "0"
                    Exit Sub
                End If
                If InputNumber = 2 Then
                    Text1.Text = Text1.Text & ","
                    Exit Sub
                End If
                If InputNumber = 3 Then
                    Text1.Text = Text1.Text & "["
                    Exit Sub
                End If
                ' Only Ctrl is tested for this key, so Ctrl+0 types J without a search.
                Select Case Shift
                    Case 2
                        Text1.Text = Text1.Text & "J"
                        Exit Sub
                End Select
                Text1.Text = Text1.Text & "j"

                If START_List_ENG = 0 Then
                    Exit Sub
                End If
                If First_Last_Cmp = 5 Then
                    Exit Sub
                End If
                FAST_Eng = "J"
                FAST_Eng2 = "j"
                If First_Last_Cmp = 1 Then
                    FindEng_Second()
                    Exit Sub
                End If
                If First_Last_Cmp = 2 Then
                    FindEng_Third()
                    Exit Sub
                End If
                If First_Last_Cmp = 3 Then
                    FindEng_Forth()
                    Exit Sub
                End If
                If First_Last_Cmp = 4 Then
                    FindEng_Fifth()
                    First_Last_Cmp = 5
                    Exit Sub
                End If
                FindEng()
                Exit Sub
            Case System.Windows.Forms.Keys.Decimal
                ' Digit mode and the first symbol mode both type a period from this key; only the
                ' second symbol mode differs.
                If InputNumber = 1 Then
                    Text1.Text = Text1.Text & "."
                    Exit Sub
                End If
                If InputNumber = 2 Then
                    Text1.Text = Text1.Text & "."
                    Exit Sub
                End If
                If InputNumber = 3 Then
                    Text1.Text = Text1.Text & "]"
                    Exit Sub
                End If
                Select Case Shift
                    Case 2
                        Text1.Text = Text1.Text & "K"

                        Exit Sub
                End Select
                Text1.Text = Text1.Text & "k"
                If START_List_ENG = 0 Then
                    Exit Sub
                End If
                If First_Last_Cmp = 5 Then
                    Exit Sub
                End If
                FAST_Eng = "K"
                FAST_Eng2 = "k"
                If First_Last_Cmp = 1 Then
                    FindEng_Second()
                    Exit Sub
                End If
                If First_Last_Cmp = 2 Then
                    FindEng_Third()
                    Exit Sub
                End If
                If First_Last_Cmp = 3 Then
                    FindEng_Forth()
                    Exit Sub
                End If
                If First_Last_Cmp = 4 Then
                    FindEng_Fifth()
                    First_Last_Cmp = 5
                    Exit Sub
                End If
                FindEng()
                Exit Sub
            Case System.Windows.Forms.Keys.Divide
                ' Digit mode and the first symbol mode both type a slash here; the second symbol
                ' mode gives an opening brace.
                If InputNumber = 1 Then
                    Text1.Text = Text1.Text & "/"
                    Exit Sub
                End If
                If InputNumber = 2 Then
                    Text1.Text = Text1.Text & "/"
                    Exit Sub
                End If
                If InputNumber = 3 Then
                    Text1.Text = Text1.Text & "{"
                    Exit Sub
                End If
                ' Alt+/ and Alt+* type x and y without searching. The 0 and decimal point keys
                ' have no Alt case and type j and k as usual.
                Select Case Shift
                    Case 4
                        Text1.Text = Text1.Text & "x"
                        Exit Sub
                    Case 2
                        Text1.Text = Text1.Text & "L"
                        Exit Sub
                End Select
                Text1.Text = Text1.Text & "l"
                If START_List_ENG = 0 Then
                    Exit Sub
                End If
                If First_Last_Cmp = 5 Then
                    Exit Sub
                End If
                FAST_Eng = "L"
                FAST_Eng2 = "l"
                If First_Last_Cmp = 1 Then
                    FindEng_Second()
                    Exit Sub
                End If
                If First_Last_Cmp = 2 Then
                    FindEng_Third()
                    Exit Sub
                End If
                If First_Last_Cmp = 3 Then
                    FindEng_Forth()
                    Exit Sub
                End If
                If First_Last_Cmp = 4 Then
                    FindEng_Fifth()
                    First_Last_Cmp = 5
                    Exit Sub
                End If
                FindEng()
                Exit Sub
            Case System.Windows.Forms.Keys.Multiply
                ' As with the slash key, modes 1 and 2 both type an asterisk and mode 3 gives a
                ' closing brace.
                If InputNumber = 1 Then
                    Text1.Text = Text1.Text & "*"
                    Exit Sub
                End If
                If InputNumber = 2 Then
                    Text1.Text = Text1.Text & "*"
                    Exit Sub
                End If
                If InputNumber = 3 Then
                    Text1.Text = Text1.Text & "}"
                    Exit Sub
                End If
                Select Case Shift
                    Case 4
                        Text1.Text = Text1.Text & "y"
                        Exit Sub
                    Case 2
                        Text1.Text = Text1.Text & "M"
                        Exit Sub
                End Select
                Text1.Text = Text1.Text & "m"
                If START_List_ENG = 0 Then
                    Exit Sub
                End If
                If First_Last_Cmp = 5 Then
                    Exit Sub
                End If
                FAST_Eng = "M"
                FAST_Eng2 = "m"
                If First_Last_Cmp = 1 Then
                    FindEng_Second()
                    Exit Sub
                End If
                If First_Last_Cmp = 2 Then
                    FindEng_Third()
                    Exit Sub
                End If
                If First_Last_Cmp = 3 Then
                    FindEng_Forth()
                    Exit Sub
                End If
                If First_Last_Cmp = 4 Then
                    FindEng_Fifth()
                    First_Last_Cmp = 5
                    Exit Sub
                End If
                FindEng()
                Exit Sub
            Case System.Windows.Forms.Keys.Subtract

                ' Modes 1 and 2 type a minus and mode 3 a backquote; in every mode the key types
                ' before the Alt scroll test can run.
                If InputNumber = 1 Then
                    Text1.Text = Text1.Text & "-"
                    Exit Sub
                End If
                If InputNumber = 2 Then
                    Text1.Text = Text1.Text & "-"
                    Exit Sub
                End If
                If InputNumber = 3 Then
                    Text1.Text = Text1.Text & "`"
                    Exit Sub
                End If
                ' Alt+- scrolls the list up eight rows and stops at the top; Alt++ scrolls down
                ' eight. Both do nothing when the list has nine items or fewer.
                Select Case Shift
                    Case 4
                        ' Example: TopIndex 20 becomes 12, and TopIndex 5 becomes 0, because fewer
                        ' than 8 rows are left above.
                        If List1.Items.Count > 9 Then
                            If List1.TopIndex >= 8 Then
                                List1.TopIndex = List1.TopIndex - 8
                                Exit Sub
                            Else
                                List1.TopIndex = 0
                                Exit Sub
                            End If
                        End If
                        Exit Sub
                    Case 2
                        Text1.Text = Text1.Text & "N"
                        Exit Sub
                End Select
                Text1.Text = Text1.Text & "n"
                If START_List_ENG = 0 Then
                    Exit Sub
                End If
                If First_Last_Cmp = 5 Then
                    Exit Sub
                End If
                FAST_Eng = "N"
                FAST_Eng2 = "n"
                If First_Last_Cmp = 1 Then
                    FindEng_Second()
                    Exit Sub
                End If
                If First_Last_Cmp = 2 Then
                    FindEng_Third()
                    Exit Sub
                End If
                If First_Last_Cmp = 3 Then
                    FindEng_Forth()
                    Exit Sub
                End If
                If First_Last_Cmp = 4 Then
                    FindEng_Fifth()
                    First_Last_Cmp = 5
                    Exit Sub
                End If
                FindEng()
                Exit Sub
            Case System.Windows.Forms.Keys.Add

                If InputNumber = 1 Then
                    Text1.Text = Text1.Text & "+"
                    Exit Sub
                End If
                If InputNumber = 2 Then
                    Text1.Text = Text1.Text & "+"

                    Exit Sub
                End If
                If InputNumber = 3 Then
                    Text1.Text = Text1.Text & "%"
                    Exit Sub
                End If
                Select Case Shift
                    Case 4
                        ' Example: TopIndex 12 becomes 20. The same eight-row step is used by the
                        ' wheel.
                        If List1.Items.Count > 9 Then
                            List1.TopIndex = List1.TopIndex + 8
                            Exit Sub
                        End If
                        Exit Sub
                    Case 2
                        Text1.Text = Text1.Text & "O"
                        Exit Sub
                End Select
                Text1.Text = Text1.Text & "o"
                If START_List_ENG = 0 Then
                    Exit Sub
                End If
                If First_Last_Cmp = 5 Then
                    Exit Sub
                End If
                FAST_Eng = "O"
                FAST_Eng2 = "o"
                If First_Last_Cmp = 1 Then
                    FindEng_Second()
                    Exit Sub
                End If
                If First_Last_Cmp = 2 Then
                    FindEng_Third()
                    Exit Sub
                End If
                If First_Last_Cmp = 3 Then
                    FindEng_Forth()
                    Exit Sub
                End If
                If First_Last_Cmp = 4 Then
                    FindEng_Fifth()
                    First_Last_Cmp = 5
                    Exit Sub
                End If
                FindEng()
                Exit Sub
            ' The arrow and navigation keys give q to z in the order Left, Down, Right, Up,
            ' Delete, End, PageDown, Insert, Home, PageUp. None of them tests InputNumber or Alt,
            ' so they type and search letters in every keypad mode.
            Case System.Windows.Forms.Keys.Left
                Select Case Shift
                    Case 2
                        Text1.Text = Text1.Text & "Q"
                        ' TextChanged already moves the caret to the end; this line sets it again
                        ' for the capital Q.
                        Text1.SelectionStart = Len(Text1.Text)
                        Exit Sub
                End Select
                Text1.Text = Text1.Text & "q"
                If START_List_ENG = 0 Then
                    Exit Sub
                End If
                If First_Last_Cmp = 5 Then
                    Exit Sub
                End If
                FAST_Eng = "Q"
                FAST_Eng2 = "q"
                If First_Last_Cmp = 1 Then
                    FindEng_Second()
                    Exit Sub
                End If
                If First_Last_Cmp = 2 Then
                    FindEng_Third()
                    Exit Sub
                End If
                If First_Last_Cmp = 3 Then
                    FindEng_Forth()

                    Exit Sub
                End If
                If First_Last_Cmp = 4 Then
                    FindEng_Fifth()
                    First_Last_Cmp = 5
                    Exit Sub
                End If
                FindEng()
                Exit Sub
            Case System.Windows.Forms.Keys.Down
                ' Only Ctrl is tested, so Alt with this key types the lower-case r and searches
                ' like a plain press.
                Select Case Shift
                    Case 2
                        Text1.Text = Text1.Text & "R"
                        Exit Sub
                End Select
                Text1.Text = Text1.Text & "r"
                If START_List_ENG = 0 Then
                    Exit Sub
                End If
                If First_Last_Cmp = 5 Then
                    Exit Sub
                End If
                FAST_Eng = "R"
                FAST_Eng2 = "r"
                If First_Last_Cmp = 1 Then
                    FindEng_Second()
                    Exit Sub
                End If
                If First_Last_Cmp = 2 Then
                    FindEng_Third()
                    Exit Sub
                End If
                If First_Last_Cmp = 3 Then
                    FindEng_Forth()
                    Exit Sub
                End If
                If First_Last_Cmp = 4 Then
                    FindEng_Fifth()
                    First_Last_Cmp = 5
                    Exit Sub
                End If
                FindEng()
                Exit Sub
            Case System.Windows.Forms.Keys.Right
                Select Case Shift
                    Case 2
                        Text1.Text = Text1.Text & "S"
                        Exit Sub
                End Select
                Text1.Text = Text1.Text & "s"
                If START_List_ENG = 0 Then
                    Exit Sub
                End If
                If First_Last_Cmp = 5 Then
                    Exit Sub
                End If
                FAST_Eng = "S"
                FAST_Eng2 = "s"
                If First_Last_Cmp = 1 Then
                    FindEng_Second()
                    Exit Sub
                End If
                If First_Last_Cmp = 2 Then
                    FindEng_Third()
                    Exit Sub
                End If
                If First_Last_Cmp = 3 Then
                    FindEng_Forth()
                    Exit Sub
                End If
                If First_Last_Cmp = 4 Then
                    FindEng_Fifth()
                    First_Last_Cmp = 5
                    Exit Sub
                End If
                FindEng()
                Exit Sub
            Case System.Windows.Forms.Keys.Up
                Select Case Shift
                    Case 2
                        Text1.Text = Text1.Text & "T"
                        Exit Sub
                End Select
                Text1.Text = Text1.Text & "t"
                If START_List_ENG = 0 Then
                    Exit Sub
                End If
                If First_Last_Cmp = 5 Then
                    Exit Sub
                End If
                FAST_Eng = "T"
                FAST_Eng2 = "t"
                If First_Last_Cmp = 1 Then
                    FindEng_Second()
                    Exit Sub
                End If
                If First_Last_Cmp = 2 Then
                    FindEng_Third()
                    Exit Sub
                End If
                If First_Last_Cmp = 3 Then
                    FindEng_Forth()
                    Exit Sub
                End If
                If First_Last_Cmp = 4 Then
                    FindEng_Fifth()
                    First_Last_Cmp = 5
                    Exit Sub
                End If
                FindEng()
                Exit Sub
            Case System.Windows.Forms.Keys.Delete
                Select Case Shift
                    Case 2
                        Text1.Text = Text1.Text & "U"
                        Exit Sub
                End Select
                Text1.Text = Text1.Text & "u"
                If START_List_ENG = 0 Then
                    Exit Sub
                End If
                If First_Last_Cmp = 5 Then
                    Exit Sub
                End If
                FAST_Eng = "U"
                FAST_Eng2 = "u"
                If First_Last_Cmp = 1 Then
                    FindEng_Second()
                    Exit Sub
                End If
                If First_Last_Cmp = 2 Then
                    FindEng_Third()
                    Exit Sub
                End If
                If First_Last_Cmp = 3 Then
                    FindEng_Forth()
                    Exit Sub
                End If
                If First_Last_Cmp = 4 Then
                    FindEng_Fifth()
                    First_Last_Cmp = 5
                    Exit Sub
                End If
                FindEng()
                Exit Sub
            Case System.Windows.Forms.Keys.End
                Select Case Shift
                    Case 2
                        Text1.Text = Text1.Text & "V"
                        Exit Sub
                End Select
                Text1.Text = Text1.Text & "v"
                If START_List_ENG = 0 Then
                    Exit Sub
                End If
                If First_Last_Cmp = 5 Then
                    Exit Sub
                End If
                FAST_Eng = "V"
                FAST_Eng2 = "v"
                If First_Last_Cmp = 1 Then
                    FindEng_Second()
                    Exit Sub
                End If
                If First_Last_Cmp = 2 Then
                    FindEng_Third()
                    Exit Sub
                End If
                If First_Last_Cmp = 3 Then
                    FindEng_Forth()
                    Exit Sub
                End If
                If First_Last_Cmp = 4 Then
                    FindEng_Fifth()
                    First_Last_Cmp = 5
                    Exit Sub
                End If
                FindEng()
                Exit Sub
            Case System.Windows.Forms.Keys.PageDown
                Select Case Shift
                    Case 2
                        Text1.Text = Text1.Text & "W"
                        Exit Sub
                End Select
                Text1.Text = Text1.Text & "w"
                If START_List_ENG = 0 Then
                    Exit Sub
                End If
                If First_Last_Cmp = 5 Then
                    Exit Sub
                End If
                FAST_Eng = "W"
                FAST_Eng2 = "w"
                If First_Last_Cmp = 1 Then
                    FindEng_Second()
                    Exit Sub
                End If
                If First_Last_Cmp = 2 Then
                    FindEng_Third()
                    Exit Sub
                End If
                If First_Last_Cmp = 3 Then
                    FindEng_Forth()
                    Exit Sub
                End If
                If First_Last_Cmp = 4 Then
                    FindEng_Fifth()
                    First_Last_Cmp = 5
                    Exit Sub
                End If
                FindEng()
                Exit Sub
            Case System.Windows.Forms.Keys.Insert
                Select Case Shift
                    Case 2
                        Text1.Text = Text1.Text & "X"
                        Exit Sub
                End Select
                ' Insert gives x, the same letter that Alt with the keypad slash types, but only
                ' this key runs a search for it.
                Text1.Text = Text1.Text & "x"
                If START_List_ENG = 0 Then
                    Exit Sub
                End If
                If First_Last_Cmp = 5 Then
                    Exit Sub
                End If
                FAST_Eng = "X"
                FAST_Eng2 = "x"
                If First_Last_Cmp = 1 Then
                    FindEng_Second()
                    Exit Sub
                End If
                If First_Last_Cmp = 2 Then
                    FindEng_Third()
                    Exit Sub
                End If
                If First_Last_Cmp = 3 Then
                    FindEng_Forth()
                    Exit Sub
                End If
                If First_Last_Cmp = 4 Then
                    FindEng_Fifth()
                    First_Last_Cmp = 5
                    Exit Sub
                End If
                FindEng()
                Exit Sub
            Case System.Windows.Forms.Keys.Home
                Select Case Shift
                    Case 2
                        Text1.Text = Text1.Text & "Y"
                        Exit Sub
                End Select
                ' Home gives y, which Alt with the keypad asterisk also types without searching.
                Text1.Text = Text1.Text & "y"
                If START_List_ENG = 0 Then
                    Exit Sub
                End If
                If First_Last_Cmp = 5 Then
                    Exit Sub
                End If
                FAST_Eng = "Y"
                FAST_Eng2 = "y"
                If First_Last_Cmp = 1 Then
                    FindEng_Second()
                    Exit Sub
                End If
                If First_Last_Cmp = 2 Then
                    FindEng_Third()
                    Exit Sub
                End If
                If First_Last_Cmp = 3 Then
                    FindEng_Forth()
                    Exit Sub
                End If
                If First_Last_Cmp = 4 Then
                    FindEng_Fifth()
                    First_Last_Cmp = 5
                    Exit Sub
                End If
                FindEng()
                Exit Sub
            Case System.Windows.Forms.Keys.PageUp
                Select Case Shift
                    Case 2
                        Text1.Text = Text1.Text & "Z"
                        Exit Sub
                End Select
                ' PageUp completes the alphabet with z; like every letter branch it appends before
                ' the stage checks.
                Text1.Text = Text1.Text & "z"
                If START_List_ENG = 0 Then
                    Exit Sub
                End If
                If First_Last_Cmp = 5 Then
                    Exit Sub
                End If
                FAST_Eng = "Z"
                FAST_Eng2 = "z"
                If First_Last_Cmp = 1 Then
                    FindEng_Second()
                    Exit Sub
                End If
                If First_Last_Cmp = 2 Then
                    FindEng_Third()
                    Exit Sub
                End If
                If First_Last_Cmp = 3 Then
                    FindEng_Forth()
                    Exit Sub
                End If
                If First_Last_Cmp = 4 Then
                    FindEng_Fifth()
                    First_Last_Cmp = 5
                    Exit Sub
                End If
                FindEng()
                Exit Sub
            ' The top-row symbol keys type their shifted symbol by default and the unshifted one
            ' with Ctrl. Example: OemMinus gives _ and Ctrl+OemMinus gives -. The digits 4 to 0
            ' type only $ % ^ & * ( ), while 1 to 3 switch the keypad mode.
            Case System.Windows.Forms.Keys.Oemtilde
                Select Case Shift
                    Case 2
                        Text1.Text = Text1.Text & "`"
                        Exit Sub
                End Select
                Text1.Text = Text1.Text & "~"
                Exit Sub
            ' The digit keys 4 to 0 ignore modifiers, so Ctrl+4 still types a dollar sign. Like
            ' every symbol key, they run no search and leave the stage unchanged.
            Case System.Windows.Forms.Keys.D4
                Text1.Text = Text1.Text & "$"
                Exit Sub
            Case System.Windows.Forms.Keys.D5
                Text1.Text = Text1.Text & "%"
                Exit Sub
            Case System.Windows.Forms.Keys.D6
                Text1.Text = Text1.Text & "^"
                Exit Sub
            Case System.Windows.Forms.Keys.D7
                Text1.Text = Text1.Text & "&"
                Exit Sub
            Case System.Windows.Forms.Keys.D8
                Text1.Text = Text1.Text & "*"
                Exit Sub
            Case System.Windows.Forms.Keys.D9
                Text1.Text = Text1.Text & "("
                Exit Sub
            Case System.Windows.Forms.Keys.D0
                Text1.Text = Text1.Text & ")"
                Exit Sub
            Case System.Windows.Forms.Keys.OemMinus
                Select Case Shift
                    Case 2
                        Text1.Text = Text1.Text & "-"
                        Exit Sub
                End Select
                Text1.Text = Text1.Text & "_"
                Exit Sub
            ' From this key on, most keys type their plain symbol by default and the other one
            ' with Ctrl: = and +, backslash and bar, [ and {, ] and }, comma and <, period and >.
            ' The semicolon and question keys instead give : and ? by default, and ; and / with
            ' Ctrl.
            Case System.Windows.Forms.Keys.Oemplus
                Select Case Shift
                    Case 2
                        Text1.Text = Text1.Text & "+"
                        Exit Sub
                End Select
                Text1.Text = Text1.Text & "="
                Exit Sub
            Case System.Windows.Forms.Keys.Oem5
                Select Case Shift
                    Case 2
                        Text1.Text = Text1.Text & "|"
                        Exit Sub
                End Select
                Text1.Text = Text1.Text & "\"
                Exit Sub
            Case System.Windows.Forms.Keys.OemOpenBrackets
                Select Case Shift
                    Case 2
                        Text1.Text = Text1.Text & "{"
                        Exit Sub
                End Select
                Text1.Text = Text1.Text & "["
                Exit Sub
            Case System.Windows.Forms.Keys.Oem6
                Select Case Shift
                    Case 2
                        Text1.Text = Text1.Text & "}"
                        Exit Sub
                End Select
                Text1.Text = Text1.Text & "]"
                Exit Sub
            Case System.Windows.Forms.Keys.OemSemicolon
                Select Case Shift
                    Case 2
                        Text1.Text = Text1.Text & ";"
                        Exit Sub
                End Select
                Text1.Text = Text1.Text & ":"
                Exit Sub
            Case System.Windows.Forms.Keys.OemQuotes
                Select Case Shift
                    Case 2
                        Text1.Text = Text1.Text & "'"
                        Exit Sub
                End Select
                Text1.Text = Text1.Text & Chr(&H22)
                Exit Sub
            Case System.Windows.Forms.Keys.Oemcomma
                Select Case Shift
                    Case 2
                        Text1.Text = Text1.Text & "<"
                        Exit Sub
                End Select
                Text1.Text = Text1.Text & ","
                Exit Sub
            Case System.Windows.Forms.Keys.OemPeriod
                Select Case Shift
                    Case 2
                        Text1.Text = Text1.Text & ">"
                        Exit Sub
                End Select
                Text1.Text = Text1.Text & "."
                Exit Sub
            Case System.Windows.Forms.Keys.OemQuestion
                Select Case Shift
                    Case 2
                        Text1.Text = Text1.Text & "/"
                        Exit Sub
                End Select
                Text1.Text = Text1.Text & "?"
                Exit Sub
            ' Modifiers are not read for Z, so Ctrl+Z and Alt+Z also type an exclamation mark.
            ' Letter keys with no case here change nothing, since Text1 accepts no typed input.
            Case System.Windows.Forms.Keys.Z
                Text1.Text = Text1.Text & "!"
                Exit Sub
        End Select
    End Sub

    ''' <summary>
    ''' When fewer than nine rows remain below TopIndex, the list is pulled up one row before the
    ''' selection is read. List1.Text is the selected row. With no selection, IndexOf returns -1 and
    ''' nothing is added.
    ''' </summary>
    Private Sub List1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles List1.Click
        ' Example: with 20 items and TopIndex 15, 20 is less than 24, so TopIndex becomes 14
        ' before the selected row is read.
        If List1.Items.Count < List1.TopIndex + 9 Then
            List1.TopIndex = List1.TopIndex - 1
        End If
        FindString_String = List1.Text
        FindString_Integer = FindString_String.IndexOf("　：")
        If FindString_Integer > 0 Then
            Text1.Text = Text1.Text & Mid(FindString_String, 1, FindString_Integer)
        End If
        ' Clicking the list moves focus to it, so focus returns to Text1 so that the next key
        ' reaches the typing handlers.
        Text1.Focus()
        Text1.SelectionStart = Len(Text1.Text)
    End Sub

    ''' <summary>
    ''' Only a single wheel notch, a Delta of exactly 120 or -120, scrolls; any other delta is
    ''' ignored. Each notch moves eight rows, the same as Alt+- and Alt++.
    ''' </summary>
    Private Sub Form10_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        Select Case e.Delta
            Case -120
                ' A notch down moves the view down eight rows. Example: TopIndex 3 becomes 11.
                If List1.Items.Count > 9 Then
                    List1.TopIndex = List1.TopIndex + 8
                    Exit Sub
                End If
            Case 120
                If List1.Items.Count > 9 Then
                    ' A notch up moves eight rows up but not above the first. Example: TopIndex 20
                    ' becomes 12, and TopIndex 5 becomes 0.
                    If List1.TopIndex >= 8 Then
                        List1.TopIndex = List1.TopIndex - 8
                        Exit Sub
                    Else
                        List1.TopIndex = 0
                        Exit Sub
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' First-letter search. It lists every entry whose English word starts with FAST_Eng or
    ''' FAST_Eng2, the capital and lower-case forms of the typed letter, so the match ignores case.
    ''' It then saves that letter in FAST_Eng_Temp/FAST_Eng2_Temp and sets stage 1, so the next
    ''' letter calls FindEng_Second.
    ''' </summary>
    Sub FindEng()
        ' The list is cleared first, so a letter with no match leaves it empty instead of showing
        ' older rows.
        List1.Items.Clear()
        Counter1 = 0
        ListCount1 = 0
        ' The count starts at 1, the first branch of CmpEng.
        EngcmpCount = 1
        ' Mono lays a ListBox out again on every Add, which takes minutes for thousands of rows;
        ' between BeginUpdate and EndUpdate it does so once.
        List1.BeginUpdate()
' This label and the GoTo below form a loop over table counts, one pass for each table pair.
Eng_Again:
        ' CmpEng loads the pair for the current count into EngX and ChnX. The count goes up
        ' straight after, so the next pass loads the next pair.
        CmpEng()
        EngcmpCount = EngcmpCount + 1
        ' UBound is read again after each load, because each table has its own length.
        ARRAYnum = UBound(EngX)
        For Counter1 = 0 To ARRAYnum
            FindEng_Char = Mid(EngX(Counter1), 1, 1)
            ' Either form of the letter matches at position 1. Example: keypad 7 sets A and a, so
            ' both apple and April are listed. Rows appear in table order and then in index order
            ' within each table.
            If FAST_Eng = FindEng_Char Or FAST_Eng2 = FindEng_Char Then
                ' Each row is the word, a full-width space and a full-width colon, then the
                ' Chinese meaning. The Alt-pick and click handlers find the word by this exact
                ' separator, so every search routine must build rows the same way.
                List1.Items.Add(EngX(Counter1) & "　：" & ChnX(Counter1))
                ListCount1 = ListCount1 + 1
            End If
        Next Counter1
        Counter1 = 0
        ' CmpEng is called with counts 1 to 94. After the 94th pass the count becomes 95 and the
        ' loop ends, so every table is scanned once on each searched key press.
        If EngcmpCount <> 95 Then
            GoTo Eng_Again
        End If
        ' EndUpdate pairs with the BeginUpdate above, and the list is drawn once with all its
        ' rows.
        List1.EndUpdate()
        Counter1 = 0
        ListCount1 = 0
        FAST_Eng_Temp = FAST_Eng
        FAST_Eng2_Temp = FAST_Eng2
        First_Last_Cmp = 1
    End Sub

    ''' <summary>
    ''' Second-letter search. The first letter comes from the pair saved by FindEng and the second
    ''' from the key just pressed. A word shorter than two characters never matches, because Mid
    ''' returns an empty string. It saves the second letter in FAST_Eng3_Temp/FAST_Eng4_Temp and
    ''' sets stage 2.
    ''' </summary>
    Sub FindEng_Second()
        List1.Items.Clear()
        Counter1 = 0
        ListCount1 = 0
        EngcmpCount = 1
        List1.BeginUpdate()
Eng_Again_Second:
        CmpEng()
        EngcmpCount = EngcmpCount + 1
        ARRAYnum = UBound(EngX)
        For Counter1 = 0 To ARRAYnum
            FindEng_Char = Mid(EngX(Counter1), 1, 1)
            FindEng_Char_Second = Mid(EngX(Counter1), 2, 1)
            ' AndAlso skips the second-position test when the first letter already fails. Example:
            ' after a, keypad 8 sets B and b. Able passes, with A matching the saved capital and b
            ' the new lower case; ache fails at position 2.
            If (FAST_Eng_Temp = FindEng_Char Or FAST_Eng2_Temp = FindEng_Char) AndAlso (FAST_Eng = FindEng_Char_Second Or FAST_Eng2 = FindEng_Char_Second) Then
                List1.Items.Add(EngX(Counter1) & "　：" & ChnX(Counter1))
                ListCount1 = ListCount1 + 1
            End If
        Next Counter1
        Counter1 = 0
        If EngcmpCount <> 95 Then
            GoTo Eng_Again_Second
        End If
        List1.EndUpdate()
        Counter1 = 0
        ListCount1 = 0
        FAST_Eng3_Temp = FAST_Eng
        FAST_Eng4_Temp = FAST_Eng2
        First_Last_Cmp = 2
    End Sub
    ''' <summary>
    ''' Third stage. It needs the pairs saved by both earlier stages and saves its own letter in
    ''' FAST_Eng5_Temp/FAST_Eng6_Temp. Example: typing a, p, p lists the words whose first three
    ''' letters are a/A, p/P, p/P.
    ''' </summary>
    Sub FindEng_Third()
        List1.Items.Clear()
        Counter1 = 0
        ListCount1 = 0
        EngcmpCount = 1
        List1.BeginUpdate()
Eng_Again_Third:
        CmpEng()
        EngcmpCount = EngcmpCount + 1
        ARRAYnum = UBound(EngX)
        For Counter1 = 0 To ARRAYnum
            FindEng_Char = Mid(EngX(Counter1), 1, 1)
            FindEng_Char_Second = Mid(EngX(Counter1), 2, 1)
            FindEng_Char_Third = Mid(EngX(Counter1), 3, 1)
            ' Each position is tested against its own pair, so mixed case passes at every
            ' position. Example: APP and app both match a, p, p.
            If (FAST_Eng_Temp = FindEng_Char Or FAST_Eng2_Temp = FindEng_Char) AndAlso (FAST_Eng3_Temp = FindEng_Char_Second Or FAST_Eng4_Temp = FindEng_Char_Second) AndAlso (FAST_Eng = FindEng_Char_Third Or FAST_Eng2 = FindEng_Char_Third) Then
                List1.Items.Add(EngX(Counter1) & "　：" & ChnX(Counter1))
                ListCount1 = ListCount1 + 1
            End If
        Next Counter1
        Counter1 = 0
        If EngcmpCount <> 95 Then
            GoTo Eng_Again_Third
        End If
        List1.EndUpdate()
        Counter1 = 0
        ListCount1 = 0
        FAST_Eng5_Temp = FAST_Eng
        FAST_Eng6_Temp = FAST_Eng2
        First_Last_Cmp = 3
    End Sub

    ''' <summary>
    ''' Fourth stage. It saves its letter in FAST_Eng7_Temp/FAST_Eng8_Temp and sets stage 4.
    ''' </summary>
    Sub FindEng_Forth()
        List1.Items.Clear()
        Counter1 = 0
        ListCount1 = 0
        EngcmpCount = 1
Eng_Again_Forth:
        CmpEng()
        EngcmpCount = EngcmpCount + 1
        ARRAYnum = UBound(EngX)
        For Counter1 = 0 To ARRAYnum
            FindEng_Char = Mid(EngX(Counter1), 1, 1)
            FindEng_Char_Second = Mid(EngX(Counter1), 2, 1)
            FindEng_Char_Third = Mid(EngX(Counter1), 3, 1)
            FindEng_Char_Forth = Mid(EngX(Counter1), 4, 1)
            ' Example: a, p, p and then l give the pairs A/a, P/p, P/p and L/l. Apply and apple
            ' pass, and appear fails at position 4.
            If (FAST_Eng_Temp = FindEng_Char Or FAST_Eng2_Temp = FindEng_Char) AndAlso (FAST_Eng3_Temp = FindEng_Char_Second Or FAST_Eng4_Temp = FindEng_Char_Second) AndAlso (FAST_Eng5_Temp = FindEng_Char_Third Or FAST_Eng6_Temp = FindEng_Char_Third) AndAlso (FAST_Eng = FindEng_Char_Forth Or FAST_Eng2 = FindEng_Char_Forth) Then
                List1.Items.Add(EngX(Counter1) & "　：" & ChnX(Counter1))
                ListCount1 = ListCount1 + 1
            End If
        Next Counter1
        Counter1 = 0
        If EngcmpCount <> 95 Then
            GoTo Eng_Again_Forth
        End If
        Counter1 = 0
        ListCount1 = 0
        FAST_Eng7_Temp = FAST_Eng
        FAST_Eng8_Temp = FAST_Eng2
        ' Stage 4 sends the next letter to FindEng_Fifth.
        First_Last_Cmp = 4
    End Sub
    ''' <summary>
    ''' Fifth stage. It compares all five saved and current letters.
    ''' </summary>
    Sub FindEng_Fifth()
        List1.Items.Clear()
        Counter1 = 0
        ListCount1 = 0
        EngcmpCount = 1
Eng_Again_Fifth:
        CmpEng()
        EngcmpCount = EngcmpCount + 1
        ARRAYnum = UBound(EngX)
        For Counter1 = 0 To ARRAYnum
            FindEng_Char = Mid(EngX(Counter1), 1, 1)
            FindEng_Char_Second = Mid(EngX(Counter1), 2, 1)
            FindEng_Char_Third = Mid(EngX(Counter1), 3, 1)
            FindEng_Char_Forth = Mid(EngX(Counter1), 4, 1)
            FindEng_Char_Fifth = Mid(EngX(Counter1), 5, 1)
            ' Example: a, p, p, l, e lets apple and applet pass, while apply fails at position 5.
            If (FAST_Eng_Temp = FindEng_Char Or FAST_Eng2_Temp = FindEng_Char) AndAlso (FAST_Eng3_Temp = FindEng_Char_Second Or FAST_Eng4_Temp = FindEng_Char_Second) AndAlso (FAST_Eng5_Temp = FindEng_Char_Third Or FAST_Eng6_Temp = FindEng_Char_Third) AndAlso (FAST_Eng7_Temp = FindEng_Char_Forth Or FAST_Eng8_Temp = FindEng_Char_Forth) AndAlso (FAST_Eng = FindEng_Char_Fifth Or FAST_Eng2 = FindEng_Char_Fifth) Then
                List1.Items.Add(EngX(Counter1) & "　：" & ChnX(Counter1))
                ListCount1 = ListCount1 + 1
            End If
        Next Counter1
        Counter1 = 0
        If EngcmpCount <> 95 Then
            GoTo Eng_Again_Fifth
        End If
        Counter1 = 0
        ListCount1 = 0
        ' The stage drops to 0 here, but every caller sets it to 5 straight after, so a sixth
        ' letter does not start a new first-letter search.
        First_Last_Cmp = 0
    End Sub
    ''' <summary>
    ''' Case-sensitive search built from the box contents at once rather than from saved letters.
    ''' With five or more characters, only the first five are compared. An empty box leaves the list
    ''' untouched.
    ''' </summary>
    Sub FindEng_OneFive()
        ' Unlike the letter-by-letter stages, this compares the box text as typed, so case
        ' matters. Example: Ap lists April but not apple.
        If Text1.Text = "" Then
            Exit Sub
        End If
        TextLen = Len(Text1.Text)
        ' Mid past the end of the text gives an empty string, so unused positions are empty and
        ' are never compared.
        FAST_OneFive1 = Mid(Text1.Text, 1, 1)
        FAST_OneFive2 = Mid(Text1.Text, 2, 1)
        FAST_OneFive3 = Mid(Text1.Text, 3, 1)
        FAST_OneFive4 = Mid(Text1.Text, 4, 1)
        FAST_OneFive5 = Mid(Text1.Text, 5, 1)
        List1.Items.Clear()
        Counter1 = 0
        ListCount1 = 0
        EngcmpCount = 1
Eng_Again_OneFive:
        CmpEng()
        EngcmpCount = EngcmpCount + 1
        ARRAYnum = UBound(EngX)
        For Counter1 = 0 To ARRAYnum
            FindEng_Char = Mid(EngX(Counter1), 1, 1)
            FindEng_Char_Second = Mid(EngX(Counter1), 2, 1)
            FindEng_Char_Third = Mid(EngX(Counter1), 3, 1)
            FindEng_Char_Forth = Mid(EngX(Counter1), 4, 1)
            FindEng_Char_Fifth = Mid(EngX(Counter1), 5, 1)
            ' For any non-empty box, exactly one of the five length tests below is true.
            If TextLen = 1 Then
                If FAST_OneFive1 = FindEng_Char Then
                    List1.Items.Add(EngX(Counter1) & "　：" & ChnX(Counter1))
                    ListCount1 = ListCount1 + 1
                End If
            End If
            If TextLen = 2 Then
                If FAST_OneFive1 = FindEng_Char AndAlso FAST_OneFive2 = FindEng_Char_Second Then
                    List1.Items.Add(EngX(Counter1) & "　：" & ChnX(Counter1))
                    ListCount1 = ListCount1 + 1
                End If
            End If
            If TextLen = 3 Then
                If FAST_OneFive1 = FindEng_Char AndAlso FAST_OneFive2 = FindEng_Char_Second AndAlso FAST_OneFive3 = FindEng_Char_Third Then
                    List1.Items.Add(EngX(Counter1) & "　：" & ChnX(Counter1))
                    ListCount1 = ListCount1 + 1
                End If
            End If
            If TextLen = 4 Then
                If FAST_OneFive1 = FindEng_Char AndAlso FAST_OneFive2 = FindEng_Char_Second AndAlso FAST_OneFive3 = FindEng_Char_Third AndAlso FAST_OneFive4 = FindEng_Char_Forth Then
                    List1.Items.Add(EngX(Counter1) & "　：" & ChnX(Counter1))
                    ListCount1 = ListCount1 + 1
                End If
            End If
            ' Example: apples has length 6, so only the first five letters, apple, are compared.
            If TextLen >= 5 Then
                If FAST_OneFive1 = FindEng_Char AndAlso FAST_OneFive2 = FindEng_Char_Second AndAlso FAST_OneFive3 = FindEng_Char_Third AndAlso FAST_OneFive4 = FindEng_Char_Forth AndAlso FAST_OneFive5 = FindEng_Char_Fifth Then
                    List1.Items.Add(EngX(Counter1) & "　：" & ChnX(Counter1))
                    ListCount1 = ListCount1 + 1
                End If
            End If
        Next Counter1
        Counter1 = 0
        If EngcmpCount <> 95 Then
            GoTo Eng_Again_OneFive
        End If
        Counter1 = 0
        ListCount1 = 0
        ' Stage 0 makes the next keypad letter start a new first-letter search.
        First_Last_Cmp = 0
    End Sub

    ''' <summary>
    ''' Reverse lookup. It takes the last character of the main window's typing area and lists every
    ''' entry whose Chinese meaning starts with that character. An empty typing area leaves the list
    ''' as it was.
    ''' </summary>
    Sub FindChn()
        If Form1.Text1.Text = "" Then
            Exit Sub
        End If
        ' Mid at position Len takes the final character. Example: a typing area of length 4 gives
        ' Mid(text, 4, 1).
        Form1_Text1 = Mid(Form1.Text1.Text, Len(Form1.Text1.Text), 1)
        List1.Items.Clear()
        Counter1 = 0
        ListCount1 = 0
        EngcmpCount = 1
Chn_Again:
        CmpEng()
        EngcmpCount = EngcmpCount + 1
        ' Here the loop is bounded by ChnX, and EngX is indexed with the same counter to build
        ' each row.
        ARRAYnum = UBound(ChnX)
        For Counter1 = 0 To ARRAYnum
            FindEng_Char = Mid(ChnX(Counter1), 1, 1)
            ' Only one character is compared, so every meaning that starts with it is listed,
            ' whatever follows.
            If Form1_Text1 = FindEng_Char Then
                List1.Items.Add(EngX(Counter1) & "　：" & ChnX(Counter1))
                ListCount1 = ListCount1 + 1
            End If
        Next Counter1
        Counter1 = 0
        If EngcmpCount <> 95 Then
            GoTo Chn_Again
        End If
        ' FindChn leaves the stage and the saved letters alone, so after an activation the next
        ' keypad letter still narrows the earlier English search, and its result replaces the
        ' Chinese list.
        Counter1 = 0
        ListCount1 = 0
    End Sub

    ''' <summary>
    ''' Maps EngcmpCount 1 to 94 onto the paired EngData/ChnData tables. The extra _2 tables (6_2,
    ''' 43_2, 55_2, 72_2) shift the numbering, so from count 7 on the count no longer equals the
    ''' table suffix: count 8 loads EngData_7 and count 94 loads EngData_90. A count outside 1 to 94
    ''' leaves EngX and ChnX as they were. Adding a table means adding a branch here and raising the
    ''' 95 limit in every search loop. Each pair must have matching lengths, because FindEng-style
    ''' loops are bounded by EngX and FindChn by ChnX, and both index the other array with the same
    ''' counter.
    ''' </summary>
    Public Sub CmpEng()
        ' CmpEng reads only the private EngcmpCount. After any search loop ends the count is 95,
        ' so a call made then matches no branch and the pair for count 94 stays loaded. Counts 1
        ' to 6 load the tables with suffixes 1 to 6.
        If EngcmpCount = 1 Then
            EngX = EngData_1
            ChnX = ChnData_1
        ElseIf EngcmpCount = 2 Then
            EngX = EngData_2
            ChnX = ChnData_2
        ElseIf EngcmpCount = 3 Then
            EngX = EngData_3
            ChnX = ChnData_3
        ElseIf EngcmpCount = 4 Then
            EngX = EngData_4
            ChnX = ChnData_4
        ElseIf EngcmpCount = 5 Then
            EngX = EngData_5
            ChnX = ChnData_5
        ElseIf EngcmpCount = 6 Then
            EngX = EngData_6
            ChnX = ChnData_6
        ElseIf EngcmpCount = 7 Then
            ' Count 7 loads the 6_2 pair. From count 8 to 44 the suffix is the count minus 1.
            EngX = EngData_6_2
            ChnX = ChnData_6_2
        ElseIf EngcmpCount = 8 Then
            EngX = EngData_7
            ChnX = ChnData_7
        ElseIf EngcmpCount = 9 Then
            EngX = EngData_8
            ChnX = ChnData_8
        ElseIf EngcmpCount = 10 Then
            EngX = EngData_9
            ChnX = ChnData_9
        ElseIf EngcmpCount = 11 Then
            EngX = EngData_10
            ChnX = ChnData_10
        ElseIf EngcmpCount = 12 Then
            EngX = EngData_11
            ChnX = ChnData_11
        ElseIf EngcmpCount = 13 Then
            EngX = EngData_12
            ChnX = ChnData_12
        ElseIf EngcmpCount = 14 Then
            EngX = EngData_13
            ChnX = ChnData_13
        ElseIf EngcmpCount = 15 Then
            EngX = EngData_14
            ChnX = ChnData_14
        ElseIf EngcmpCount = 16 Then
            EngX = EngData_15
            ChnX = ChnData_15
        ElseIf EngcmpCount = 17 Then
            EngX = EngData_16
            ChnX = ChnData_16
        ElseIf EngcmpCount = 18 Then
            EngX = EngData_17
            ChnX = ChnData_17
        ElseIf EngcmpCount = 19 Then
            EngX = EngData_18
            ChnX = ChnData_18
        ElseIf EngcmpCount = 20 Then
            ' Example: count 20 loads EngData_19 and ChnData_19.
            EngX = EngData_19
            ChnX = ChnData_19
        ElseIf EngcmpCount = 21 Then
            EngX = EngData_20
            ChnX = ChnData_20
        ElseIf EngcmpCount = 22 Then
            EngX = EngData_21
            ChnX = ChnData_21
        ElseIf EngcmpCount = 23 Then
            EngX = EngData_22
            ChnX = ChnData_22
        ElseIf EngcmpCount = 24 Then
            EngX = EngData_23
            ChnX = ChnData_23
        ElseIf EngcmpCount = 25 Then
            EngX = EngData_24
            ChnX = ChnData_24
        ElseIf EngcmpCount = 26 Then
            EngX = EngData_25
            ChnX = ChnData_25
        ElseIf EngcmpCount = 27 Then
            EngX = EngData_26
            ChnX = ChnData_26
        ElseIf EngcmpCount = 28 Then
            EngX = EngData_27
            ChnX = ChnData_27
        ElseIf EngcmpCount = 29 Then
            EngX = EngData_28
            ChnX = ChnData_28
        ElseIf EngcmpCount = 30 Then
            EngX = EngData_29
            ChnX = ChnData_29
        ElseIf EngcmpCount = 31 Then
            EngX = EngData_30
            ChnX = ChnData_30
        ElseIf EngcmpCount = 32 Then
            EngX = EngData_31
            ChnX = ChnData_31
        ElseIf EngcmpCount = 33 Then
            EngX = EngData_32
            ChnX = ChnData_32
        ElseIf EngcmpCount = 34 Then
            EngX = EngData_33
            ChnX = ChnData_33
        ElseIf EngcmpCount = 35 Then
            EngX = EngData_34
            ChnX = ChnData_34
        ElseIf EngcmpCount = 36 Then
            EngX = EngData_35
            ChnX = ChnData_35
        ElseIf EngcmpCount = 37 Then
            EngX = EngData_36
            ChnX = ChnData_36
        ElseIf EngcmpCount = 38 Then
            EngX = EngData_37
            ChnX = ChnData_37
        ElseIf EngcmpCount = 39 Then
            EngX = EngData_38
            ChnX = ChnData_38
        ElseIf EngcmpCount = 40 Then
            EngX = EngData_39
            ChnX = ChnData_39
        ElseIf EngcmpCount = 41 Then
            EngX = EngData_40
            ChnX = ChnData_40
        ElseIf EngcmpCount = 42 Then
            EngX = EngData_41
            ChnX = ChnData_41
        ElseIf EngcmpCount = 43 Then
            EngX = EngData_42
            ChnX = ChnData_42
        ElseIf EngcmpCount = 44 Then
            EngX = EngData_43
            ChnX = ChnData_43
        ElseIf EngcmpCount = 45 Then
            ' Count 45 loads the 43_2 pair. From count 46 to 57 the suffix is the count minus 2;
            ' for example, count 50 loads EngData_48.
            EngX = EngData_43_2
            ChnX = ChnData_43_2
        ElseIf EngcmpCount = 46 Then
            EngX = EngData_44
            ChnX = ChnData_44
        ElseIf EngcmpCount = 47 Then
            EngX = EngData_45
            ChnX = ChnData_45
        ElseIf EngcmpCount = 48 Then
            EngX = EngData_46
            ChnX = ChnData_46
        ElseIf EngcmpCount = 49 Then
            EngX = EngData_47
            ChnX = ChnData_47
        ElseIf EngcmpCount = 50 Then
            EngX = EngData_48
            ChnX = ChnData_48
        ElseIf EngcmpCount = 51 Then
            EngX = EngData_49
            ChnX = ChnData_49
        ElseIf EngcmpCount = 52 Then
            EngX = EngData_50
            ChnX = ChnData_50
        ElseIf EngcmpCount = 53 Then
            EngX = EngData_51
            ChnX = ChnData_51
        ElseIf EngcmpCount = 54 Then
            EngX = EngData_52
            ChnX = ChnData_52
        ElseIf EngcmpCount = 55 Then
            EngX = EngData_53
            ChnX = ChnData_53
        ElseIf EngcmpCount = 56 Then
            EngX = EngData_54
            ChnX = ChnData_54
        ElseIf EngcmpCount = 57 Then
            EngX = EngData_55
            ChnX = ChnData_55
        ElseIf EngcmpCount = 58 Then
            ' Count 58 loads the 55_2 pair. From count 59 to 75 the suffix is the count minus 3;
            ' for example, count 60 loads EngData_57.
            EngX = EngData_55_2
            ChnX = ChnData_55_2
        ElseIf EngcmpCount = 59 Then
            EngX = EngData_56
            ChnX = ChnData_56
        ElseIf EngcmpCount = 60 Then
            EngX = EngData_57
            ChnX = ChnData_57
        ElseIf EngcmpCount = 61 Then
            EngX = EngData_58
            ChnX = ChnData_58
        ElseIf EngcmpCount = 62 Then
            EngX = EngData_59
            ChnX = ChnData_59
        ElseIf EngcmpCount = 63 Then
            EngX = EngData_60
            ChnX = ChnData_60
        ElseIf EngcmpCount = 64 Then
            EngX = EngData_61
            ChnX = ChnData_61
        ElseIf EngcmpCount = 65 Then
            EngX = EngData_62
            ChnX = ChnData_62
        ElseIf EngcmpCount = 66 Then
            EngX = EngData_63
            ChnX = ChnData_63
        ElseIf EngcmpCount = 67 Then
            EngX = EngData_64
            ChnX = ChnData_64
        ElseIf EngcmpCount = 68 Then
            EngX = EngData_65
            ChnX = ChnData_65
        ElseIf EngcmpCount = 69 Then
            EngX = EngData_66
            ChnX = ChnData_66
        ElseIf EngcmpCount = 70 Then
            EngX = EngData_67
            ChnX = ChnData_67
        ElseIf EngcmpCount = 71 Then
            EngX = EngData_68
            ChnX = ChnData_68
        ElseIf EngcmpCount = 72 Then
            EngX = EngData_69
            ChnX = ChnData_69
        ElseIf EngcmpCount = 73 Then
            EngX = EngData_70
            ChnX = ChnData_70
        ElseIf EngcmpCount = 74 Then
            EngX = EngData_71
            ChnX = ChnData_71
        ElseIf EngcmpCount = 75 Then
            EngX = EngData_72
            ChnX = ChnData_72
        ElseIf EngcmpCount = 76 Then
            ' Count 76 loads the 72_2 pair. From count 77 to 94 the suffix is the count minus 4;
            ' for example, count 80 loads EngData_76.
            EngX = EngData_72_2
            ChnX = ChnData_72_2
        ElseIf EngcmpCount = 77 Then
            EngX = EngData_73
            ChnX = ChnData_73
        ElseIf EngcmpCount = 78 Then
            EngX = EngData_74
            ChnX = ChnData_74
        ElseIf EngcmpCount = 79 Then
            EngX = EngData_75
            ChnX = ChnData_75
        ElseIf EngcmpCount = 80 Then
            EngX = EngData_76
            ChnX = ChnData_76
        ElseIf EngcmpCount = 81 Then
            EngX = EngData_77
            ChnX = ChnData_77
        ElseIf EngcmpCount = 82 Then
            EngX = EngData_78
            ChnX = ChnData_78
        ElseIf EngcmpCount = 83 Then
            EngX = EngData_79
            ChnX = ChnData_79
        ElseIf EngcmpCount = 84 Then
            EngX = EngData_80
            ChnX = ChnData_80
        ElseIf EngcmpCount = 85 Then
            EngX = EngData_81
            ChnX = ChnData_81
        ElseIf EngcmpCount = 86 Then
            EngX = EngData_82
            ChnX = ChnData_82
        ElseIf EngcmpCount = 87 Then
            EngX = EngData_83
            ChnX = ChnData_83
        ElseIf EngcmpCount = 88 Then
            EngX = EngData_84
            ChnX = ChnData_84
        ElseIf EngcmpCount = 89 Then
            EngX = EngData_85
            ChnX = ChnData_85
        ElseIf EngcmpCount = 90 Then
            EngX = EngData_86
            ChnX = ChnData_86
        ElseIf EngcmpCount = 91 Then
            EngX = EngData_87
            ChnX = ChnData_87
        ElseIf EngcmpCount = 92 Then
            EngX = EngData_88
            ChnX = ChnData_88
        ElseIf EngcmpCount = 93 Then
            EngX = EngData_89
            ChnX = ChnData_89
        ElseIf EngcmpCount = 94 Then
            ' This is the last branch; its count is one below the 95 at which every search loop
            ' stops.
            EngX = EngData_90
            ChnX = ChnData_90
        End If
    End Sub

End Class

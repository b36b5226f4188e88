' Lets the user pick a word from a candidate list and inserts it into Form1.Text1. Activated picks
' one search from shared state: the FASTch3codecmp, FASTch4codecmp and FASTch5codecmp counters
' first, then FAST together with FAST2010_2. Each search fills List2 from Form1's custom word
' table and from shared word arrays. It commits at once when there is exactly one match and closes
' when there is none. Otherwise a numpad digit, a typed row number with Enter, or a list selection
' commits a row, either replacing the typed key characters at the end of Form1.Text1 or appending
' to it. The Cmp* subs load ChX, ChCodeX and ChCodeX2, and the Find* subs scan those arrays right
' after each load.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility.VB6
''' <summary>
''' Every commit or close path hides the form instead of closing it, activates Form1 and sets
''' Form1.WNo to Form1.WNo_FORM7, the same value FormClosed sets. Form1 therefore sees the same
''' state however the picker went away. Text1 is emptied on the way out and is often made read-only
''' until the next Activated clears that.
''' </summary>
Friend Class Form7
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Holds the word array most recently chosen by CmpCh_All_Fast, CmpCh_All_Fast_2 or
    ''' CmpCh_All_Fast_3. FindCh and FindCh2010 scan it immediately after each choice, so its
    ''' contents are only meaningful between a selector call and the scan that follows it.
    ''' </summary>
    Dim ChX As Object = New Object()
    ''' <summary>
    ''' Upper bound of whichever array is being scanned, taken with UBound and used as the For loop
    ''' limit. For a 50-element array it is 49, so the loop visits indexes 0 through 49.
    ''' </summary>
    Dim ARRAYnum As Double
    Dim ListCount1 As Double
    ''' <summary>
    ''' Number of rows in List2 at the moment a pick is made. A 1-based row number is accepted only
    ''' when it is at most this value.
    ''' </summary>
    Dim LoadLine1 As Integer
    ''' <summary>
    ''' Row number typed into Text1 before Enter, converted with Val. It is 1-based, so typing 3
    ''' selects List2 index 2; text that Val cannot read becomes 0 and is rejected.
    ''' </summary>
    Dim CmpNumber1 As Integer
    ''' <summary>
    ''' Loop index into ChX, reset to 0 after every pass.
    ''' </summary>
    Dim Counter1 As Integer
    ''' <summary>
    ''' The first one or two characters of a candidate, compared against FAST in single-character
    ''' mode or FAST2010 in two-character mode.
    ''' </summary>
    Dim FindCh_Char As Object = New Object()
    ''' <summary>
    ''' Scan position and found flag for the numpad * quick key. Both are module fields but are
    ''' zeroed after every scan, so no position carries over between presses.
    ''' </summary>
    Dim FindList2_3ch_Quick1 As Integer
    Dim FindList2_3ch_Quick2 As Short
    ''' <summary>
    ''' Same pair as above for the numpad - quick key, which looks for four-character entries.
    ''' </summary>
    Dim FindList2_4ch_Quick1 As Integer
    Dim FindList2_4ch_Quick2 As Short
	''' <summary>
	''' One-shot flag. When it is 1, the next List2 selection change only clears it and does not
	''' insert the word, so the quick keys can move the highlight without committing.
	''' </summary>
	Dim DontOutPut As Short
	''' <summary>
	''' Selects which array the CmpCh_All_Fast selector subs load. FindCh and FindCh2010 start it at
	''' 1 and increment it after each load, so one full pass walks the selector's cases in order.
	''' </summary>
	Dim ChcmpCount As Integer
	Dim Ch3CodecmpCount As Integer
    ''' <summary>
    ''' Word array chosen by the code selectors. The entry at index i belongs to the code stored at
    ''' the same index i in ChCodeX2.
    ''' </summary>
    Dim ChCodeX As Object = New Object()
    ''' <summary>
    ''' Code array parallel to ChCodeX. A search compares the typed code with each element here and,
    ''' on an exact match, lists the ChCodeX word at the same index.
    ''' </summary>
    Dim ChCodeX2 As Object = New Object()
    Dim Ch3Counter1 As Integer
	Dim Ch4CodecmpCount As Integer
    Dim Ch4Counter1 As Integer
	''' <summary>
	''' Drives CmpCh5Code through its fifteen cases. The Ch3 and Ch4 counterparts are set to 1, but
	''' CmpCh3Code and CmpCh4Code choose their arrays by First_Code, not by a counter.
	''' </summary>
	Dim Ch5CodecmpCount As Integer
	Dim Ch5Counter1 As Integer
	''' <summary>
	''' While True, the TextChanged and SelectedIndexChanged handlers return at once, so changes
	''' made to the controls during setup do not trigger picks.
	''' </summary>
	Dim IsInitializing As Boolean

	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub

    ''' <summary>
    ''' Places the picker 50 pixels right of Form1 with its bottom edge level with Form1's bottom
    ''' edge. For example, with Form1 at Top 500 and Height 200 and this form at Height 300, Top
    ''' becomes 500 - (300 - 200) = 400, so both forms end at 700.
    ''' </summary>
    Private Sub Form7_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Text1.Focus() 'FOCUS
        Me.Left = Form1.Left + 50
        Me.Top = Form1.Top - (Me.Height - Form1.Height)
        Me.BackgroundImage = Form1.Picture5.Image
        List2.ForeColor = System.Drawing.Color.Black
        Text1.ForeColor = System.Drawing.Color.Black
        Text1.Focus() 'FOCUS
    End Sub
	
	
    ''' <summary>
    ''' Sets the same window state that every hide path sets, so closing the window and hiding it
    ''' after a pick look alike to Form1.
    ''' </summary>
    Private Sub Form7_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Form1.WNo = Form1.WNo_FORM7
	End Sub
	
	
	
    ''' <summary>
    ''' Runs at most one search per activation, tested in a fixed order: three-symbol code,
    ''' four-symbol code, five-symbol code, then the prefix search. Each branch exits as soon as it
    ''' has run, so a later condition is never reached once an earlier one has matched.
    ''' </summary>
    Private Sub Form7_Activated(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        Text1.Focus()
        Text1.ReadOnly = False
        ' Puts the caret at the end of whatever is already in Text1 so that new digits are typed
        ' after it.
        Text1.SelectionStart = Len(Text1.Text)
        ' The code branches clear their code string, FAST and their counter once the search is
        ' done, so a later activation with unchanged state does not repeat the same search.
        If FASTch3codecmp = 2 Then
            ' CmpCh3Code picks its word and code arrays by this first code symbol alone; the full
            ' code is then matched element by element in FindCh3Code.
            First_Code = Mid(FASTch3code, 1, 1)
            FindCh3Code()
            ' Refreshes the row-number labels so they match the newly filled list, whose top row
            ' is 0.
            List2_Scroll()
            FASTch3code = ""
            FAST = ""
            FASTch3codecmp = 0
            Exit Sub
        End If
        If FASTch4codecmp = 3 Then
            First_Code = Mid(FASTch4code, 1, 1)
            FindCh4Code()
            List2_Scroll()
            FASTch4code = ""
            FAST = ""
            FASTch4codecmp = 0
            Exit Sub
        End If
        ' The five-symbol search does not use First_Code. CmpCh5Code steps through fifteen array
        ' pairs by counter instead, and FindCh5Code also checks Form1.ListBox6 against
        ' Form1.Label11.Text.
        If FASTch5codecmp = 4 Then
            FindCh5Code()
            List2_Scroll()
            FASTch5code = ""
            FAST = ""
            FASTch5codecmp = 0
            Exit Sub
        End If
        ' The prefix branch leaves FAST set because the later pick handlers test it to decide
        ' whether the last character of Form1.Text1 is the typed key and must be replaced. When
        ' FAST2010_2 is 1, the two-character search against FAST2010 runs instead of the
        ' one-character search against FAST.
        If FAST <> "" Then
            If FAST2010_2 = 1 Then
                FindCh2010()
                List2_Scroll()
            Else
                FindCh()
                List2_Scroll()
            End If
            Exit Sub
        End If
    End Sub
	
	
    ''' <summary>
    ''' Filters what reaches Text1. The * and - characters are quick keys handled in KeyDown, so any
    ''' that land in the box are removed.
    ''' </summary>
    Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged
        If _
        IsInitializing _
        Then _
        Exit Sub
        If _
        Text1.Text = "*" _
        Then
            Text1.Text = "" : _
            Exit Sub
        End If
        If _
        Text1.Text = "-" _
        Then
            Text1.Text = "" : _
            Exit Sub
        End If
        ' With one to nine candidates, a single numpad digit is a direct row pick handled in
        ' KeyDown, so a lone digit that reaches the box is cleared. With ten or more candidates,
        ' or in FAST2010_2 mode, digits stay so that a multi-digit row number can be typed and
        ' confirmed with Enter.
        If _
        List2.Items.Count < 10 And _
        List2.Items.Count > 0 _
        Then
            If _
            FAST2010_2 = 1 _
            Then _
            Exit Sub
            If _
            Text1.Text = "1" Or _
            Text1.Text = "2" Or _
            Text1.Text = "3" Or _
            Text1.Text = "4" Or _
            Text1.Text = "5" Or _
            Text1.Text = "6" Or _
            Text1.Text = "7" Or _
            Text1.Text = "8" Or _
            Text1.Text = "9" _
            Then
                Text1.Text = "" : _
                Exit Sub
            End If
        End If
        Exit Sub
    End Sub
	
	
    ''' <summary>
    ''' Handles every key the picker understands: Escape, numpad 1 to 9 as direct picks, Enter to
    ''' confirm a typed row number, PageUp and PageDown, and numpad * and - as quick jumps. Each
    ''' handled case exits, so one key press triggers at most one action.
    ''' </summary>
    Private Sub Text1_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text1.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' Modifier bits are read from the high word of KeyData: dividing by &H10000 moves Shift,
        ' Ctrl and Alt down to the low bits.
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ' Escape leaves without choosing anything. It moves Form1's caret to the end, hides the
        ' picker and locks Text1 until the next Activated.
        If KeyCode = System.Windows.Forms.Keys.Escape Then '跳出取消
            Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
            Text1.Text = ""
            Me.Hide()
            Form1.WNo = Form1.WNo_FORM7
            Text1.ReadOnly = True
            Exit Sub
        End If
        ' Numpad 1 to 9 (key codes 97 to 105) pick rows directly only while the list holds between
        ' one and nine rows. In that range each visible row maps to a single key.
        If List2.Items.Count < 10 And List2.Items.Count > 0 Then
            ' Numpad 1 picks row index 0. In two-character mode, or in single-character mode when
            ' none of Form1.Ch3Code_START, Ch4Code_START and Ch5Code_START is 0-free (all are 0),
            ' the pick goes through AutoEnter_ch3, which may replace the typed key. In every other
            ' case the word is simply appended.
            If KeyCode = 97 AndAlso List2.Items.Count > 0 Then
                If FAST2010_2 = 1 Then
                    AutoEnter_Number = 1
                    AutoEnter_ch3()
                    Exit Sub
                End If
                If _
                FAST2010_2 = 0 And Form1.Ch3Code_START = 0 And Form1.Ch4Code_START = 0 And Form1.Ch5Code_START = 0 _
                Then
                    AutoEnter_Number = 1
                    AutoEnter_ch3()
                    Exit Sub
                End If
                ' Append path: Form1.Text1 keeps all its existing characters, and the word is
                ' added after them.
                Form1.Text1.Text = Form1.Text1.Text & GetItemString(List2, 0)
                Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                Me.Hide()
                Form1.Activate()
                Form1.WNo = Form1.WNo_FORM7
                Text1.Text = "" : _
                Exit Sub
            End If

            ' Numpad 2 picks row index 1, following the same three-way choice as numpad 1. Its
            ' row-count check sits in the outer If, so the key does nothing when the list has only
            ' one row.
            If KeyCode = 98 AndAlso List2.Items.Count > 1 Then
                If FAST2010_2 = 1 Then
                    AutoEnter_Number = 2
                    AutoEnter_ch3()
                    Exit Sub
                End If
                If FAST2010_2 = 0 And Form1.Ch3Code_START = 0 And Form1.Ch4Code_START = 0 And Form1.Ch5Code_START = 0 _
                Then
                    AutoEnter_Number = 2
                    AutoEnter_ch3()
                    Exit Sub
                End If
                Form1.Text1.Text = Form1.Text1.Text & GetItemString(List2, 1)
                Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                Me.Hide()
                Form1.Activate()
                Form1.WNo = Form1.WNo_FORM7
                Text1.Text = "" : _
                Exit Sub
            End If
            ' From numpad 3 onward, the row-count test guards only the append path. In AutoEnter
            ' mode an out-of-range digit still reaches AutoEnter_ch3, which then just empties
            ' Text1 and leaves the list open.
            If KeyCode = 99 Then
                If FAST2010_2 = 1 Then
                    AutoEnter_Number = 3
                    AutoEnter_ch3()
                    Exit Sub
                End If
                If FAST2010_2 = 0 And Form1.Ch3Code_START = 0 And Form1.Ch4Code_START = 0 And Form1.Ch5Code_START = 0 _
                Then
                    AutoEnter_Number = 3
                    AutoEnter_ch3()
                    Exit Sub
                End If
                If List2.Items.Count > 2 Then
                    Form1.Text1.Text = Form1.Text1.Text & GetItemString(List2, 2)
                    Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                    Me.Hide()
                    Form1.Activate()
                    Form1.WNo = Form1.WNo_FORM7
                    Text1.Text = "" : _
                    Exit Sub
                End If
            End If
            ' Numpad 4 picks row index 3 by the same rules as numpad 3.
            If KeyCode = 100 Then
                If FAST2010_2 = 1 Then
                    AutoEnter_Number = 4
                    AutoEnter_ch3()
                    Exit Sub
                End If
                If FAST2010_2 = 0 And Form1.Ch3Code_START = 0 And Form1.Ch4Code_START = 0 And Form1.Ch5Code_START = 0 _
                Then
                    AutoEnter_Number = 4
                    AutoEnter_ch3()
                    Exit Sub
                End If
                If List2.Items.Count > 3 Then
                    Form1.Text1.Text = Form1.Text1.Text & GetItemString(List2, 3)
                    Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                    Me.Hide()
                    Form1.Activate()
                    Form1.WNo = Form1.WNo_FORM7
                    Text1.Text = "" : _
                    Exit Sub
                End If
            End If
            ' Numpad 5 picks row index 4 by the same rules.
            If KeyCode = 101 Then
                If FAST2010_2 = 1 Then
                    AutoEnter_Number = 5
                    AutoEnter_ch3()
                    Exit Sub
                End If
                If FAST2010_2 = 0 And Form1.Ch3Code_START = 0 And Form1.Ch4Code_START = 0 And Form1.Ch5Code_START = 0 _
                Then
                    AutoEnter_Number = 5
                    AutoEnter_ch3()
                    Exit Sub
                End If
                If List2.Items.Count > 4 Then
                    Form1.Text1.Text = Form1.Text1.Text & GetItemString(List2, 4)
                    Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                    Me.Hide()
                    Form1.Activate()
                    Form1.WNo = Form1.WNo_FORM7
                    Text1.Text = "" : _
                    Exit Sub
                End If
            End If
            ' Numpad 6 picks row index 5 by the same rules.
            If KeyCode = 102 Then
                If FAST2010_2 = 1 Then
                    AutoEnter_Number = 6
                    AutoEnter_ch3()
                    Exit Sub
                End If
                If FAST2010_2 = 0 And Form1.Ch3Code_START = 0 And Form1.Ch4Code_START = 0 And Form1.Ch5Code_START = 0 _
                Then
                    AutoEnter_Number = 6
                    AutoEnter_ch3()
                    Exit Sub
                End If
                If List2.Items.Count > 5 Then
                    Form1.Text1.Text = Form1.Text1.Text & GetItemString(List2, 5)
                    Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                    Me.Hide()
                    Form1.Activate()
                    Form1.WNo = Form1.WNo_FORM7
                    Text1.Text = "" : _
                    Exit Sub
                End If
            End If
            ' Numpad 7 picks row index 6 by the same rules.
            If KeyCode = 103 Then
                If FAST2010_2 = 1 Then
                    AutoEnter_Number = 7
                    AutoEnter_ch3()
                    Exit Sub
                End If
                If FAST2010_2 = 0 And Form1.Ch3Code_START = 0 And Form1.Ch4Code_START = 0 And Form1.Ch5Code_START = 0 _
                Then
                    AutoEnter_Number = 7
                    AutoEnter_ch3()
                    Exit Sub
                End If
                If List2.Items.Count > 6 Then
                    Form1.Text1.Text = Form1.Text1.Text & GetItemString(List2, 6)
                    Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                    Me.Hide()
                    Form1.Activate()
                    Form1.WNo = Form1.WNo_FORM7
                    Text1.Text = "" : _
                    Exit Sub
                End If
            End If
            ' Numpad 8 picks row index 7 by the same rules.
            If KeyCode = 104 Then
                If FAST2010_2 = 1 Then
                    AutoEnter_Number = 8
                    AutoEnter_ch3()
                    Exit Sub
                End If
                If FAST2010_2 = 0 And Form1.Ch3Code_START = 0 And Form1.Ch4Code_START = 0 And Form1.Ch5Code_START = 0 _
                Then
                    AutoEnter_Number = 8
                    AutoEnter_ch3()
                    Exit Sub
                End If
                If List2.Items.Count > 7 Then
                    Form1.Text1.Text = Form1.Text1.Text & GetItemString(List2, 7)
                    Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                    Me.Hide()
                    Form1.Activate()
                    Form1.WNo = Form1.WNo_FORM7
                    Text1.Text = "" : _
                    Exit Sub
                End If
            End If
            ' Numpad 9 picks row index 8, the last row reachable by a single digit. This is why
            ' direct picks apply only when the list has fewer than ten rows.
            If KeyCode = 105 Then
                If FAST2010_2 = 1 Then
                    AutoEnter_Number = 9
                    AutoEnter_ch3()
                    Exit Sub
                End If
                If FAST2010_2 = 0 And Form1.Ch3Code_START = 0 And Form1.Ch4Code_START = 0 And Form1.Ch5Code_START = 0 _
                Then
                    AutoEnter_Number = 9
                    AutoEnter_ch3()
                    Exit Sub
                End If
                If List2.Items.Count > 8 Then
                    Form1.Text1.Text = Form1.Text1.Text & GetItemString(List2, 8)
                    Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                    Me.Hide()
                    Form1.Activate()
                    Form1.WNo = Form1.WNo_FORM7
                    Text1.Text = "" : _
                    Exit Sub
                End If
            End If
        End If
		' Enter confirms the row number typed in Text1. Typing 12 selects List2 index 11. A value
		' of 0 or less, including text Val cannot read, empties the box. In both modes a number
		' larger than the row count also empties the box and leaves the list open.
		If KeyCode = 13 Then
            If Text1.Text = "" Then Exit Sub
            LoadLine1 = List2.Items.Count
            CmpNumber1 = Val(Text1.Text)
            If CmpNumber1 <= 0 Then
                Text1.Text = "" : _
                Exit Sub
            End If
            ' Single-character mode. When Form1.Text1 is not empty and FAST is set, the last
            ' character of Form1.Text1 is taken to be the typed key and is replaced: with "ab" and
            ' the word "XY", the result is "aXY". FAST is cleared so that a later pick appends
            ' instead of replacing.
            If FAST2010_2 = 0 Then
                If CmpNumber1 <= LoadLine1 Then
                    If Form1.Text1.Text <> "" And FAST <> "" Then
                        Text1Len = Len(Form1.Text1.Text)
                        Form1.Text1.Text = Mid(Form1.Text1.Text, 1, Text1Len - 1) & GetItemString(List2, CmpNumber1 - 1)
                        Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                        Me.Hide()
                        Form1.Activate()
                        Form1.WNo = Form1.WNo_FORM7
                        FAST = "" : _
                        Text1.Text = "" : _
                        Text1.ReadOnly = True
                        Exit Sub
                    End If
                    ' When Form1.Text1 is empty, or FAST is already cleared, nothing is removed
                    ' and the word is appended.
                    If Form1.Text1.Text = "" Or FAST = "" Then
                        Form1.Text1.Text = Form1.Text1.Text & GetItemString(List2, CmpNumber1 - 1)
                        Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                        Me.Hide()
                        Form1.Activate()
                        Form1.WNo = Form1.WNo_FORM7
                        Text1.Text = "" : _
                        Text1.ReadOnly = True
                        Exit Sub
                    End If
                Else
                    Text1.Text = "" : _
                    Exit Sub
                End If
            End If
            ' Two-character mode removes the last two characters when Form1.Text1 has at least two
            ' and FAST2010 is set: "abc" with the word "XY" becomes "aXY". FAST2010 is left as it
            ' is here.
            If FAST2010_2 = 1 Then
                If CmpNumber1 <= LoadLine1 Then
                    If Len(Form1.Text1.Text) >= 2 And FAST2010 <> "" Then
                        Text1Len = Len(Form1.Text1.Text)
                        Form1.Text1.Text = Mid(Form1.Text1.Text, 1, Text1Len - 2) & GetItemString(List2, CmpNumber1 - 1)
                        Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                        Me.Hide()
                        Form1.Activate()
                        Form1.WNo = Form1.WNo_FORM7
                        Text1.Text = "" : _
                        Text1.ReadOnly = True
                        Exit Sub
                    End If
                    ' This branch appends when Form1.Text1 is empty or FAST2010 is empty. If
                    ' Form1.Text1 holds exactly one character while FAST2010 is set, neither
                    ' branch applies and the form stays open.
                    If Form1.Text1.Text = "" Or FAST2010 = "" Then
                        Text1Len = Len(Form1.Text1.Text)
                        Form1.Text1.Text = Form1.Text1.Text & GetItemString(List2, CmpNumber1 - 1)
                        Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                        Me.Hide()
                        Form1.Activate()
                        Form1.WNo = Form1.WNo_FORM7
                        Text1.Text = "" : _
                        Text1.ReadOnly = True
                        Exit Sub
                    End If
                Else
                    Text1.Text = "" : _
                    Exit Sub
                End If
            End If
        End If
        ' PageDown (key code 34) moves the top row forward by ten. It only does so when there are
        ' more than eleven rows, since eleven rows fit the eleven number labels. The labels are
        ' refreshed to the new top row.
        If KeyCode = 34 Then '(下一頁)
            If _
            List2.Items.Count > 11 _
            Then
                List2.TopIndex = List2.TopIndex + 10 : _
                List2_Scroll() : _
                Exit Sub
            End If
        End If
        ' PageUp (key code 33) moves the top row back by ten. When fewer than ten rows lie above,
        ' it goes to row 0, so TopIndex never goes negative.
        If KeyCode = 33 Then '上一頁
            If _
            List2.Items.Count > 11 _
            Then
                If _
                List2.TopIndex >= 10 _
                Then
                    List2.TopIndex = List2.TopIndex - 10 : _
                    List2_Scroll() : _
                    Exit Sub
                Else
                    List2.TopIndex = 0 : _
                    List2_Scroll() : _
                    Exit Sub
                End If
            End If
        End If
		' The numpad * key scans from the first item for the first entry exactly 3 characters long
		' and selects it. DontOutPut is set first when the selection will change, so that change
		' only scrolls and does not insert the word. The counters are reset afterwards, so every
		' press finds the same first match.
		If KeyCode = 106 Then '快速鍵*鍵 跳轉至3個字詞
            ' An empty list is skipped before the loop. Without this check the loop would read
            ' index 0 of an empty list.
            If List2.Items.Count = 0 Then Exit Sub
            ' The loop also stops when the index reaches the row count. So when no entry has
            ' exactly three characters, nothing is selected and only the labels are refreshed.
            Do
                If _
                Len(GetItemString(List2, FindList2_3ch_Quick1)) = 3 _
                Then
                    ' The flag is raised only when the index will actually change. Assigning the
                    ' current index raises no SelectedIndexChanged, and a flag left set would
                    ' swallow the next real pick.
                    If List2.SelectedIndex <> FindList2_3ch_Quick1 Then DontOutPut = 1
                    List2.SelectedIndex = FindList2_3ch_Quick1
                    FindList2_3ch_Quick2 = 1
                Else
                    FindList2_3ch_Quick1 = FindList2_3ch_Quick1 + 1
                End If
            Loop Until FindList2_3ch_Quick1 = List2.Items.Count Or FindList2_3ch_Quick2 = 1
            FindList2_3ch_Quick1 = 0
            FindList2_3ch_Quick2 = 0
            List2_Scroll()
            Exit Sub
        End If
        ' Numpad - (key code 109) does the same scan as numpad * but stops at the first entry
        ' exactly four characters long.
        If KeyCode = 109 Then '快速鍵-鍵 跳轉至4個字詞
            If List2.Items.Count = 0 Then
                Exit Sub
            End If
            Do
                If _
                Len(GetItemString(List2, FindList2_4ch_Quick1)) = 4 _
                Then
                    ' Raised only on a real change, for the same reason as in the three-character
                    ' scan.
                    If List2.SelectedIndex <> FindList2_4ch_Quick1 Then DontOutPut = 1
                    List2.SelectedIndex = FindList2_4ch_Quick1
                    FindList2_4ch_Quick2 = 1
                Else
                    FindList2_4ch_Quick1 = FindList2_4ch_Quick1 + 1
                End If
            Loop Until FindList2_4ch_Quick1 = List2.Items.Count Or FindList2_4ch_Quick2 = 1
            FindList2_4ch_Quick1 = 0
            FindList2_4ch_Quick2 = 0
            List2_Scroll()
            Exit Sub
        End If
    End Sub
	
	
    ''' <summary>
    ''' Commits the row that became selected, whether by mouse or by keyboard. It uses the same rule
    ''' as Enter in single-character mode, based on FAST: replace the last character while FAST is
    ''' set, otherwise append. This handler has no two-character branch.
    ''' </summary>
    Private Sub List2_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles List2.SelectedIndexChanged
        If _
        IsInitializing _
        Then _
        Exit Sub
        ' Consumes the one-shot flag raised by the quick keys, so a programmatic highlight move
        ' does not insert a word.
        If DontOutPut = 1 Then
            DontOutPut = 0 : _
            Exit Sub
        End If

        ' Replace path. The last character of Form1.Text1 is dropped and List2.Text is added, then
        ' FAST is cleared so that a further selection appends.
        If Form1.Text1.Text <> "" And FAST <> "" Then
            Text1Len = Len(Form1.Text1.Text)
            Form1.Text1.Text = Mid(Form1.Text1.Text, 1, Text1Len - 1) & List2.Text
            Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
            Me.Hide()
            Form1.Activate()
            Form1.WNo = Form1.WNo_FORM7
            FAST = "" : _
            Exit Sub
        End If
        ' Append path, used when Form1.Text1 is empty or FAST was already cleared.
        If Form1.Text1.Text = "" Or FAST = "" Then
            Form1.Text1.Text = Form1.Text1.Text & List2.Text
            Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
            Me.Hide()
            Form1.Activate()
            Form1.WNo = Form1.WNo_FORM7
            Exit Sub
        End If
    End Sub
	
	
    ''' <summary>
    ''' One wheel notch down (delta -120) or up (+120) scrolls ten rows, like PageDown and PageUp.
    ''' Any other delta, such as 240 from a fast spin or a fine-grained wheel, is ignored.
    ''' </summary>
    Private Sub Form7_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        Dim Delta As Integer = e.Delta
        If _
        Delta = -120 _
        Then
            If _
            List2.Items.Count > 11 _
            Then
                List2.TopIndex = List2.TopIndex + 10 : _
                List2_Scroll() : _
                Exit Sub
            End If
        End If
        If _
        Delta = 120 _
        Then
            If _
            List2.Items.Count > 11 _
            Then
                If _
                List2.TopIndex >= 10 _
                Then
                    List2.TopIndex = List2.TopIndex - 10 : _
                    List2_Scroll() : _
                    Exit Sub
                Else
                    List2.TopIndex = 0 : _
                    List2_Scroll() : _
                    Exit Sub
                End If
            End If
        End If
    End Sub
	
	
	''' <summary>
	''' Numbers the eleven visible rows 1-based from the current top row. With TopIndex 10, the
	''' labels read 11 to 21, which is the number the user must type before Enter to pick that row.
	''' </summary>
	Private Sub List2_Scroll()
		Label1.Text = CStr(List2.TopIndex + 1)
		Label2.Text = CStr(List2.TopIndex + 2)
		Label3.Text = CStr(List2.TopIndex + 3)
		Label4.Text = CStr(List2.TopIndex + 4)
		Label5.Text = CStr(List2.TopIndex + 5)
		Label6.Text = CStr(List2.TopIndex + 6)
		Label7.Text = CStr(List2.TopIndex + 7)
		Label8.Text = CStr(List2.TopIndex + 8)
		Label9.Text = CStr(List2.TopIndex + 9)
		Label10.Text = CStr(List2.TopIndex + 10)
		Label11.Text = CStr(List2.TopIndex + 11)
	End Sub
	
	
	Sub FAST2010_No_Press_Enter()
	End Sub
	
	
	
	''' <summary>
	''' Commits the row whose 1-based number is in AutoEnter_Number, using the same
	''' replace-or-append rules as the Enter key. A number larger than the row count only empties
	''' Text1 and keeps the list open.
	''' </summary>
	Sub AutoEnter_ch3()
		LoadLine1 = List2.Items.Count
		' Single-character mode. Replace the last character while FAST is set, otherwise append.
		' For example, AutoEnter_Number 3 takes List2 index 2.
		If FAST2010_2 = 0 Then
                If AutoEnter_Number <= LoadLine1 Then
                    If Form1.Text1.Text <> "" And FAST <> "" Then
                        Text1Len = Len(Form1.Text1.Text)
                        Form1.Text1.Text = Mid(Form1.Text1.Text, 1, Text1Len - 1) & GetItemString(List2, AutoEnter_Number - 1)
                        Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                        Me.Hide()
                        Form1.Activate()
                        Form1.WNo = Form1.WNo_FORM7
                        FAST = "" : _
                        Text1.Text = "" : _
                        Text1.ReadOnly = True
                        Exit Sub
                    End If
                    If Form1.Text1.Text = "" Or FAST = "" Then
                        Form1.Text1.Text = Form1.Text1.Text & GetItemString(List2, AutoEnter_Number - 1)
                        Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                        Me.Hide()
                        Form1.Activate()
                        Form1.WNo = Form1.WNo_FORM7
                        Text1.Text = "" : _
                        Text1.ReadOnly = True
                        Exit Sub
                    End If
                Else
                    Text1.Text = "" : _
                    Exit Sub
                End If
            End If
		' Two-character mode. Replace the last two characters when Form1.Text1 has at least two
		' and FAST2010 is set; append when either is empty. A one-character Form1.Text1 with
		' FAST2010 set matches neither branch.
		If FAST2010_2 = 1 Then
                If AutoEnter_Number <= LoadLine1 Then
                    If Len(Form1.Text1.Text) >= 2 And FAST2010 <> "" Then
                        Text1Len = Len(Form1.Text1.Text)
                        Form1.Text1.Text = Mid(Form1.Text1.Text, 1, Text1Len - 2) & GetItemString(List2, AutoEnter_Number - 1)
                        Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                        Me.Hide()
                        Form1.Activate()
                        Form1.WNo = Form1.WNo_FORM7
                        Text1.Text = "" : _
                        Text1.ReadOnly = True
                        Exit Sub
                    End If
                    If Form1.Text1.Text = "" Or FAST2010 = "" Then
                        Text1Len = Len(Form1.Text1.Text)
                        Form1.Text1.Text = Form1.Text1.Text & GetItemString(List2, AutoEnter_Number - 1)
                        Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
                        Me.Hide()
                        Form1.Activate()
                        Form1.WNo = Form1.WNo_FORM7
                        Text1.Text = "" : _
                        Text1.ReadOnly = True
                        Exit Sub
                    End If
                Else
                    Text1.Text = "" : _
                    Exit Sub
                End If
            End If
	End Sub
	
	
	''' <summary>
	''' Builds the single-character candidate list. Custom table rows come first, then the built-in
	''' arrays in three passes, so the list order follows that source order. One match is committed
	''' at once and zero matches close the picker.
	''' </summary>
	Sub FindCh()
		List2.Items.Clear()
		Counter1 = 0
		ListCount1 = 0
		ChcmpCount = 1
		TOP_Counter1 = 0
		' The row count comes from the table, but each first character is read from Form1.ListBox5
		' at the same index. The scan relies on ListBox5 holding at least that many items in table
		' order.
		DataBase_02_Count1 = Form1.狂龍自訂詞庫DataSet.五至九字詞.Count
		If DataBase_02_Count1 > 0 Then
			Do 
				FindCh_Char = Mid(Form1.ListBox5.Items.Item(TOP_Counter1), 1, 1)
				If FAST = FindCh_Char Then
					' Moving the binding position makes Form1.TextBox5 show that row, so the text
					' read on the next line is the matching row's text rather than the ListBox5
					' item itself.
					Form1.五至九字詞BindingSource.Position = TOP_Counter1
					List2.Items.Add(Form1.TextBox5.Text)
				End If
				TOP_Counter1 = TOP_Counter1 + 1 
			Loop Until TOP_Counter1 = DataBase_02_Count1
		End If
		TOP_Counter1 = 0
		' First pass: CmpCh_All_Fast is called with counts 1 to 15, and the loop ends when the
		' count reaches 16. The selector runs before the increment, so it sees 1 on the first
		' round.
		Do 
            CmpCh_All_Fast()
            ChcmpCount = ChcmpCount + 1
            ' With Option Strict Off, UBound and the indexing of ChX are late-bound on whatever
            ' array the selector assigned.
            ARRAYnum = UBound(ChX)
            For Counter1 = 0 To ARRAYnum
                FindCh_Char = Mid(ChX(Counter1), 1, 1)
                If FAST = FindCh_Char Then
                    List2.Items.Add(ChX(Counter1))
                    ListCount1 = ListCount1 + 1
                End If
            Next Counter1
            Counter1 = 0
        Loop Until ChcmpCount = 16
        ChcmpCount = 1
        ' Second pass: counts 1 to 34 load the 34 Ch3 arrays, and the loop ends at 35.
        Do
            CmpCh_All_Fast_2()
            ChcmpCount = ChcmpCount + 1
            ARRAYnum = UBound(ChX)
            For Counter1 = 0 To ARRAYnum
                FindCh_Char = Mid(ChX(Counter1), 1, 1)
                If FAST = FindCh_Char Then
                    List2.Items.Add(ChX(Counter1))
                    ListCount1 = ListCount1 + 1
                End If
            Next Counter1
            Counter1 = 0
        Loop Until ChcmpCount = 35
        ChcmpCount = 1
        ' Third pass: counts 1 to 33 load the 33 Ch4 arrays, and the loop ends at 34.
        Do
            CmpCh_All_Fast_3()
            ChcmpCount = ChcmpCount + 1
            ARRAYnum = UBound(ChX)
            For Counter1 = 0 To ARRAYnum
                FindCh_Char = Mid(ChX(Counter1), 1, 1)
                If FAST = FindCh_Char Then
                    List2.Items.Add(ChX(Counter1))
                    ListCount1 = ListCount1 + 1
                End If
            Next Counter1
            Counter1 = 0
        Loop Until ChcmpCount = 34
        Counter1 = 0
        ListCount1 = 0
		' A single match is committed without asking. It replaces the last character of
		' Form1.Text1 without testing FAST or the length, so Form1.Text1 must hold at least one
		' character here.
		If List2.Items.Count = 1 Then
			Text1Len = Len(Form1.Text1.Text)
			Form1.Text1.Text = Mid(Form1.Text1.Text, 1, Text1Len - 1) & GetItemString(List2, 0)
			Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
			Me.Hide()
			Form1.Activate()
			Form1.WNo = Form1.WNo_FORM7
			Text1.Text = "" : _
			Exit Sub
		End If
		' With no match, Form1.Text1 is left unchanged and the picker hides.
		If List2.Items.Count = 0 Then
			Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
			Me.Hide()
			Form1.Activate()
			Form1.WNo = Form1.WNo_FORM7
			Text1.Text = "" : _
			Exit Sub
		End If
	End Sub
	
	
	''' <summary>
	''' Same three-source search as FindCh, but it compares the first two characters of each
	''' candidate with FAST2010. For example, FAST2010 "ab" matches "abcd" but not "acbd". A single
	''' match replaces the last two characters of Form1.Text1.
	''' </summary>
	Sub FindCh2010()
		List2.Items.Clear()
		Counter1 = 0
		ListCount1 = 0
		ChcmpCount = 1
		TOP_Counter1 = 0
		DataBase_02_Count1 = Form1.狂龍自訂詞庫DataSet.五至九字詞.Count
		If DataBase_02_Count1 > 0 Then
			Do 
				' Reads a two-character prefix from Form1.ListBox5 at each table index, with the
				' same index pairing between the table and ListBox5 as in FindCh.
				FindCh_Char = Mid(Form1.ListBox5.Items.Item(TOP_Counter1), 1, 2)
				If FAST2010 = FindCh_Char Then
					Form1.五至九字詞BindingSource.Position = TOP_Counter1
					List2.Items.Add(Form1.TextBox5.Text)
				End If
				TOP_Counter1 = TOP_Counter1 + 1 
			Loop Until TOP_Counter1 = DataBase_02_Count1
		End If
		TOP_Counter1 = 0
		' The three passes use the same counter ranges as FindCh: 15, then 34, then 33 arrays.
		Do 
            CmpCh_All_Fast()
            ChcmpCount = ChcmpCount + 1
            ARRAYnum = UBound(ChX)
            For Counter1 = 0 To ARRAYnum
                FindCh_Char = Mid(ChX(Counter1), 1, 2)
                If FAST2010 = FindCh_Char Then
                    List2.Items.Add(ChX(Counter1))
                    ListCount1 = ListCount1 + 1
                End If
            Next Counter1
            Counter1 = 0
        Loop Until ChcmpCount = 16
        ChcmpCount = 1
        Do
            CmpCh_All_Fast_2()
            ChcmpCount = ChcmpCount + 1
            ARRAYnum = UBound(ChX)
            For Counter1 = 0 To ARRAYnum
                FindCh_Char = Mid(ChX(Counter1), 1, 2)
                If FAST2010 = FindCh_Char Then
                    List2.Items.Add(ChX(Counter1))
                    ListCount1 = ListCount1 + 1
                End If
            Next Counter1
            Counter1 = 0
        Loop Until ChcmpCount = 35
        ChcmpCount = 1
        Do
            CmpCh_All_Fast_3()
            ChcmpCount = ChcmpCount + 1
            ARRAYnum = UBound(ChX)
            For Counter1 = 0 To ARRAYnum
                FindCh_Char = Mid(ChX(Counter1), 1, 2)
                If FAST2010 = FindCh_Char Then
                    List2.Items.Add(ChX(Counter1))
                    ListCount1 = ListCount1 + 1
                End If
            Next Counter1
            Counter1 = 0
        Loop Until ChcmpCount = 34
        Counter1 = 0
        ListCount1 = 0
		' Strips two characters before appending the single match, so Form1.Text1 must hold at
		' least two characters when this runs.
		If List2.Items.Count = 1 Then
			Text1Len = Len(Form1.Text1.Text)
			Form1.Text1.Text = Mid(Form1.Text1.Text, 1, Text1Len - 2) & GetItemString(List2, 0)
			Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
			Me.Hide()
			Form1.Activate()
			Form1.WNo = Form1.WNo_FORM7
			Text1.Text = "" : _
			Exit Sub
		End If
		If List2.Items.Count = 0 Then
			Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
			Me.Hide()
			Form1.Activate()
			Form1.WNo = Form1.WNo_FORM7
			Text1.Text = "" : _
			Exit Sub
		End If
	End Sub
	
	
	''' <summary>
	''' Lists every word whose stored code equals FASTch3code exactly, searching only the one array
	''' pair that CmpCh3Code chose from the first code symbol. Unlike the prefix searches, a single
	''' match is appended and nothing is removed from Form1.Text1.
	''' </summary>
	Sub FindCh3Code()
		List2.Items.Clear()
		Ch3Counter1 = 0
		ListCount1 = 0
		Ch3CodecmpCount = 1
		' Must run before the scan: it replaces ChCodeX and ChCodeX2, and the two arrays are
		' indexed together on the next lines.
		CmpCh3Code()
		ARRAYnum = UBound(ChCodeX2)
		For Ch3Counter1 = 0 To ARRAYnum
			' The match is made on the code array, and the word taken from the same index of the
			' word array.
			If FASTch3code = ChCodeX2(Ch3Counter1) Then
				List2.Items.Add(ChCodeX(Ch3Counter1))
				ListCount1 = ListCount1 + 1
			End If
		Next Ch3Counter1
		Ch3Counter1 = 0
		Ch3Counter1 = 0
		ListCount1 = 0
		If List2.Items.Count = 1 Then
			Form1.Text1.Text = Form1.Text1.Text & GetItemString(List2, 0)
			Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
			Me.Hide()
			Form1.Activate()
			Form1.WNo = Form1.WNo_FORM7
			Text1.Text = "" : _
			Exit Sub
		End If
		If List2.Items.Count = 0 Then
			Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
			Me.Hide()
			Form1.Activate()
			Form1.WNo = Form1.WNo_FORM7
			Text1.Text = "" : _
			Exit Sub
		End If
	End Sub
	
	
	''' <summary>
	''' Same exact-code search as FindCh3Code, but it uses FASTch4code and the array pair that
	''' CmpCh4Code chose.
	''' </summary>
	Sub FindCh4Code()
		List2.Items.Clear()
		Ch4Counter1 = 0
		ListCount1 = 0
		Ch4CodecmpCount = 1
		' Loads the pair for First_Code before the scan; the word and code arrays must be replaced
		' together.
		CmpCh4Code()
		ARRAYnum = UBound(ChCodeX2)
		For Ch4Counter1 = 0 To ARRAYnum
			If FASTch4code = ChCodeX2(Ch4Counter1) Then
				List2.Items.Add(ChCodeX(Ch4Counter1))
				ListCount1 = ListCount1 + 1
			End If
		Next Ch4Counter1
		Ch4Counter1 = 0
		Ch4Counter1 = 0
		ListCount1 = 0
		If List2.Items.Count = 1 Then
			Form1.Text1.Text = Form1.Text1.Text & GetItemString(List2, 0)
			Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
			Me.Hide()
			Form1.Activate()
			Form1.WNo = Form1.WNo_FORM7
			Text1.Text = "" : _
			Exit Sub
		End If
		If List2.Items.Count = 0 Then
			Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
			Me.Hide()
			Form1.Activate()
			Form1.WNo = Form1.WNo_FORM7
			Text1.Text = "" : _
			Exit Sub
		End If
	End Sub
	
	
	''' <summary>
	''' Five-symbol code search. It first adds each Form1.ListBox5 item whose Form1.ListBox6 item at
	''' the same index equals Form1.Label11.Text. It then adds words from fifteen array pairs whose
	''' code equals FASTch5code.
	''' </summary>
	Sub FindCh5Code()
		List2.Items.Clear()
		Ch5Counter1 = 0
		ListCount1 = 0
		Ch5CodecmpCount = 1
		TOP_Counter1 = 0
		DataBase_02_Count1 = Form1.ListBox6.Items.Count
		If DataBase_02_Count1 > 0 Then
			Do 
				If Form1.ListBox6.Items.Item(TOP_Counter1) = Form1.Label11.Text Then
					List2.Items.Add(Form1.ListBox5.Items.Item(TOP_Counter1))
					' Ends up holding the index of the last matching row, because each later match
					' overwrites it.
					DataBase_Record_Count = TOP_Counter1
				End If
				TOP_Counter1 = TOP_Counter1 + 1 
			Loop Until TOP_Counter1 = DataBase_02_Count1
		End If
		TOP_Counter1 = 0
		' CmpCh5Code is called with counts 1 to 15, and the loop ends at 16. Each round must load
		' the code and word arrays before scanning them by a shared index.
		Do 
            CmpCh5Code()
            Ch5CodecmpCount = Ch5CodecmpCount + 1
            ARRAYnum = UBound(ChCodeX2)
            For Ch5Counter1 = 0 To ARRAYnum
                If FASTch5code = ChCodeX2(Ch5Counter1) Then
                    List2.Items.Add(ChCodeX(Ch5Counter1))
                    ListCount1 = ListCount1 + 1
                End If
            Next Ch5Counter1
            Ch5Counter1 = 0
        Loop Until Ch5CodecmpCount = 16
		Ch5Counter1 = 0
		ListCount1 = 0
		' A single match is appended without removing anything, like the other code searches.
		If List2.Items.Count = 1 Then
			Form1.Text1.Text = Form1.Text1.Text & GetItemString(List2, 0)
			Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
			Me.Hide()
			Form1.Activate()
			Form1.WNo = Form1.WNo_FORM7
			Text1.Text = "" : _
			Exit Sub
		End If
		If List2.Items.Count = 0 Then
			Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
			Me.Hide()
			Form1.Activate()
			Form1.WNo = Form1.WNo_FORM7
			Text1.Text = "" : _
			Exit Sub
		End If
	End Sub
	
	
	''' <summary>
	''' Maps ChcmpCount 1 to 15 onto the longer-word arrays in a fixed order: Ch9, Ch9_2, Ch8,
	''' Ch8_2, Ch7 to Ch7_3, Ch6 to Ch6_3, then Ch5_1 to Ch5_5. Any other count leaves ChX as it
	''' was.
	''' </summary>
	Sub CmpCh_All_Fast()
        If ChcmpCount = 1 Then
            ChX = Ch9 : _
            Exit Sub
        End If
        If ChcmpCount = 2 Then
            ChX = Ch9_2 : _
            Exit Sub
        End If
        If ChcmpCount = 3 Then
            ChX = Ch8 : _
            Exit Sub
        End If
        If ChcmpCount = 4 Then
            ChX = Ch8_2 : _
            Exit Sub
        End If
        If ChcmpCount = 5 Then
            ChX = Ch7 : _
            Exit Sub
        End If
        If ChcmpCount = 6 Then
            ChX = Ch7_2 : _
            Exit Sub
        End If
        If ChcmpCount = 7 Then
            ChX = Ch7_3 : _
            Exit Sub
        End If
        If ChcmpCount = 8 Then
            ChX = Ch6 : _
            Exit Sub
        End If
        If ChcmpCount = 9 Then
            ChX = Ch6_2 : _
            Exit Sub
        End If
        If ChcmpCount = 10 Then
            ChX = Ch6_3 : _
            Exit Sub
        End If
        If ChcmpCount = 11 Then
            ChX = Ch5_1 : _
            Exit Sub
        End If
        If ChcmpCount = 12 Then
            ChX = Ch5_2 : _
            Exit Sub
        End If
        If ChcmpCount = 13 Then
            ChX = Ch5_3 : _
            Exit Sub
        End If
        If ChcmpCount = 14 Then
            ChX = Ch5_4 : _
            Exit Sub
        End If
        If ChcmpCount = 15 Then
            ChX = Ch5_5 : _
            Exit Sub
        End If
	End Sub
	
	
	''' <summary>
	''' Maps ChcmpCount 1 to 34 onto Ch3_1 to Ch3_34 in numeric order. A count outside that range
	''' leaves ChX unchanged.
	''' </summary>
	Sub CmpCh_All_Fast_2()
		
        If ChcmpCount = 1 Then
            ChX = Ch3_1 : _
            Exit Sub
        End If
        If ChcmpCount = 2 Then
            ChX = Ch3_2 : _
            Exit Sub
        End If
        If ChcmpCount = 3 Then
            ChX = Ch3_3 : _
            Exit Sub
        End If
        If ChcmpCount = 4 Then
            ChX = Ch3_4 : _
            Exit Sub
        End If
        If ChcmpCount = 5 Then
            ChX = Ch3_5 : _
            Exit Sub
        End If
        If ChcmpCount = 6 Then
            ChX = Ch3_6 : _
            Exit Sub
        End If
        If ChcmpCount = 7 Then
            ChX = Ch3_7 : _
            Exit Sub
        End If
        If ChcmpCount = 8 Then
            ChX = Ch3_8 : _
            Exit Sub
        End If
        If ChcmpCount = 9 Then
            ChX = Ch3_9 : _
            Exit Sub
        End If
        If ChcmpCount = 10 Then
            ChX = Ch3_10 : _
            Exit Sub
        End If
        If ChcmpCount = 11 Then
            ChX = Ch3_11 : _
            Exit Sub
        End If
        If ChcmpCount = 12 Then
            ChX = Ch3_12 : _
            Exit Sub
        End If
        If ChcmpCount = 13 Then
            ChX = Ch3_13 : _
            Exit Sub
        End If
        If ChcmpCount = 14 Then
            ChX = Ch3_14 : _
            Exit Sub
        End If
        If ChcmpCount = 15 Then
            ChX = Ch3_15 : _
            Exit Sub
        End If
        If ChcmpCount = 16 Then
            ChX = Ch3_16 : _
            Exit Sub
        End If
        If ChcmpCount = 17 Then
            ChX = Ch3_17 : _
            Exit Sub
        End If
        If ChcmpCount = 18 Then
            ChX = Ch3_18 : _
            Exit Sub
        End If
        If ChcmpCount = 19 Then
            ChX = Ch3_19 : _
            Exit Sub
        End If
        If ChcmpCount = 20 Then
            ChX = Ch3_20 : _
            Exit Sub
        End If
        If ChcmpCount = 21 Then
            ChX = Ch3_21 : _
            Exit Sub
        End If
        If ChcmpCount = 22 Then
            ChX = Ch3_22 : _
            Exit Sub
        End If
        If ChcmpCount = 23 Then
            ChX = Ch3_23 : _
            Exit Sub
        End If
        If ChcmpCount = 24 Then
            ChX = Ch3_24 : _
            Exit Sub
        End If
        If ChcmpCount = 25 Then
            ChX = Ch3_25 : _
            Exit Sub
        End If
        If ChcmpCount = 26 Then
            ChX = Ch3_26 : _
            Exit Sub
        End If
        If ChcmpCount = 27 Then
            ChX = Ch3_27 : _
            Exit Sub
        End If
        If ChcmpCount = 28 Then
            ChX = Ch3_28 : _
            Exit Sub
        End If
        If ChcmpCount = 29 Then
            ChX = Ch3_29 : _
            Exit Sub
        End If
        If ChcmpCount = 30 Then
            ChX = Ch3_30 : _
            Exit Sub
        End If
        If ChcmpCount = 31 Then
            ChX = Ch3_31 : _
            Exit Sub
        End If
        If ChcmpCount = 32 Then
            ChX = Ch3_32 : _
            Exit Sub
        End If
        If ChcmpCount = 33 Then
            ChX = Ch3_33 : _
            Exit Sub
        End If
        If ChcmpCount = 34 Then
            ChX = Ch3_34 : _
            Exit Sub
        End If
		
	End Sub
	
	
	''' <summary>
	''' Maps ChcmpCount 1 to 33 onto Ch4_1 to Ch4_33 in numeric order. Count 34, which ends the
	''' caller's loop, is never passed in.
	''' </summary>
	Sub CmpCh_All_Fast_3()
		
        If ChcmpCount = 1 Then
            ChX = Ch4_1 : _
            Exit Sub
        End If
        If ChcmpCount = 2 Then
            ChX = Ch4_2 : _
            Exit Sub
        End If
        If ChcmpCount = 3 Then
            ChX = Ch4_3 : _
            Exit Sub
        End If
        If ChcmpCount = 4 Then
            ChX = Ch4_4 : _
            Exit Sub
        End If
        If ChcmpCount = 5 Then
            ChX = Ch4_5 : _
            Exit Sub
        End If
        If ChcmpCount = 6 Then
            ChX = Ch4_6 : _
            Exit Sub
        End If
        If ChcmpCount = 7 Then
            ChX = Ch4_7 : _
            Exit Sub
        End If
        If ChcmpCount = 8 Then
            ChX = Ch4_8 : _
            Exit Sub
        End If
        If ChcmpCount = 9 Then
            ChX = Ch4_9 : _
            Exit Sub
        End If
        If ChcmpCount = 10 Then
            ChX = Ch4_10 : _
            Exit Sub
        End If
        If ChcmpCount = 11 Then
            ChX = Ch4_11 : _
            Exit Sub
        End If
        If ChcmpCount = 12 Then
            ChX = Ch4_12 : _
            Exit Sub
        End If
        If ChcmpCount = 13 Then
            ChX = Ch4_13 : _
            Exit Sub
        End If
        If ChcmpCount = 14 Then
            ChX = Ch4_14 : _
            Exit Sub
        End If
        If ChcmpCount = 15 Then
            ChX = Ch4_15 : _
            Exit Sub
        End If
        If ChcmpCount = 16 Then
            ChX = Ch4_16 : _
            Exit Sub
        End If
        If ChcmpCount = 17 Then
            ChX = Ch4_17 : _
            Exit Sub
        End If
        If ChcmpCount = 18 Then
            ChX = Ch4_18 : _
            Exit Sub
        End If
        If ChcmpCount = 19 Then
            ChX = Ch4_19 : _
            Exit Sub
        End If
        If ChcmpCount = 20 Then
            ChX = Ch4_20 : _
            Exit Sub
        End If
        If ChcmpCount = 21 Then
            ChX = Ch4_21 : _
            Exit Sub
        End If
        If ChcmpCount = 22 Then
            ChX = Ch4_22 : _
            Exit Sub
        End If
        If ChcmpCount = 23 Then
            ChX = Ch4_23 : _
            Exit Sub
        End If
        If ChcmpCount = 24 Then
            ChX = Ch4_24 : _
            Exit Sub
        End If
        If ChcmpCount = 25 Then
            ChX = Ch4_25 : _
            Exit Sub
        End If
        If ChcmpCount = 26 Then
            ChX = Ch4_26 : _
            Exit Sub
        End If
        If ChcmpCount = 27 Then
            ChX = Ch4_27 : _
            Exit Sub
        End If
        If ChcmpCount = 28 Then
            ChX = Ch4_28 : _
            Exit Sub
        End If
        If ChcmpCount = 29 Then
            ChX = Ch4_29 : _
            Exit Sub
        End If
        If ChcmpCount = 30 Then
            ChX = Ch4_30 : _
            Exit Sub
        End If
        If ChcmpCount = 31 Then
            ChX = Ch4_31 : _
            Exit Sub
        End If
        If ChcmpCount = 32 Then
            ChX = Ch4_32 : _
            Exit Sub
        End If
        If ChcmpCount = 33 Then
            ChX = Ch4_33 : _
            Exit Sub
        End If
		
	End Sub
	
	
	''' <summary>
	''' Chooses the three-symbol word and code arrays by the first Bopomofo symbol of the code. The
	''' numbering skips the symbols that have no arrays: ㄜ uses 27 and ㄞ uses 28, ending with ㄦ at
	''' 34. A symbol not listed here leaves the previous pair in place.
	''' </summary>
	Sub CmpCh3Code()
		
        ' An empty first symbol gets one-element arrays holding an empty string. The scan then
        ' runs once and adds an entry only if FASTch3code itself is empty.
        If First_Code = "" Then
            ChCodeX = New Object() {""} : _
            ChCodeX2 = New Object() {""} : _
            Exit Sub
        End If
        If First_Code = "ㄅ" Then
            ChCodeX = Ch3_1 : _
            ChCodeX2 = Ch3_Code1 : _
            Exit Sub
        End If
        If First_Code = "ㄆ" Then
            ChCodeX = Ch3_2 : _
            ChCodeX2 = Ch3_Code2 : _
            Exit Sub
        End If
        If First_Code = "ㄇ" Then
            ChCodeX = Ch3_3 : _
            ChCodeX2 = Ch3_Code3 : _
            Exit Sub
        End If
        If First_Code = "ㄈ" Then
            ChCodeX = Ch3_4 : _
            ChCodeX2 = Ch3_Code4 : _
            Exit Sub
        End If
        If First_Code = "ㄉ" Then
            ChCodeX = Ch3_5 : _
            ChCodeX2 = Ch3_Code5 : _
            Exit Sub
        End If
        If First_Code = "ㄊ" Then
            ChCodeX = Ch3_6 : _
            ChCodeX2 = Ch3_Code6 : _
            Exit Sub
        End If
        If First_Code = "ㄋ" Then
            ChCodeX = Ch3_7 : _
            ChCodeX2 = Ch3_Code7 : _
            Exit Sub
        End If
        If First_Code = "ㄌ" Then
            ChCodeX = Ch3_8 : _
            ChCodeX2 = Ch3_Code8 : _
            Exit Sub
        End If
        If First_Code = "ㄍ" Then
            ChCodeX = Ch3_9 : _
            ChCodeX2 = Ch3_Code9 : _
            Exit Sub
        End If
        If First_Code = "ㄎ" Then
            ChCodeX = Ch3_10 : _
            ChCodeX2 = Ch3_Code10 : _
            Exit Sub
        End If
        If First_Code = "ㄏ" Then
            ChCodeX = Ch3_11 : _
            ChCodeX2 = Ch3_Code11 : _
            Exit Sub
        End If
        If First_Code = "ㄐ" Then
            ChCodeX = Ch3_12 : _
            ChCodeX2 = Ch3_Code12 : _
            Exit Sub
        End If
        If First_Code = "ㄑ" Then
            ChCodeX = Ch3_13 : _
            ChCodeX2 = Ch3_Code13 : _
            Exit Sub
        End If
        If First_Code = "ㄒ" Then
            ChCodeX = Ch3_14 : _
            ChCodeX2 = Ch3_Code14 : _
            Exit Sub
        End If
        If First_Code = "ㄓ" Then
            ChCodeX = Ch3_15 : _
            ChCodeX2 = Ch3_Code15 : _
            Exit Sub
        End If
        If First_Code = "ㄔ" Then
            ChCodeX = Ch3_16 : _
            ChCodeX2 = Ch3_Code16 : _
            Exit Sub
        End If
        If First_Code = "ㄕ" Then
            ChCodeX = Ch3_17 : _
            ChCodeX2 = Ch3_Code17 : _
            Exit Sub
        End If
        If First_Code = "ㄖ" Then
            ChCodeX = Ch3_18 : _
            ChCodeX2 = Ch3_Code18 : _
            Exit Sub
        End If
        If First_Code = "ㄗ" Then
            ChCodeX = Ch3_19 : _
            ChCodeX2 = Ch3_Code19 : _
            Exit Sub
        End If
        If First_Code = "ㄘ" Then
            ChCodeX = Ch3_20 : _
            ChCodeX2 = Ch3_Code20 : _
            Exit Sub
        End If
        If First_Code = "ㄙ" Then
            ChCodeX = Ch3_21 : _
            ChCodeX2 = Ch3_Code21 : _
            Exit Sub
        End If
        If First_Code = "ㄧ" Then
            ChCodeX = Ch3_22 : _
            ChCodeX2 = Ch3_Code22 : _
            Exit Sub
        End If
        If First_Code = "ㄨ" Then
            ChCodeX = Ch3_23 : _
            ChCodeX2 = Ch3_Code23 : _
            Exit Sub
        End If
        If First_Code = "ㄩ" Then
            ChCodeX = Ch3_24 : _
            ChCodeX2 = Ch3_Code24 : _
            Exit Sub
        End If
        If First_Code = "ㄚ" Then
            ChCodeX = Ch3_25 : _
            ChCodeX2 = Ch3_Code25 : _
            Exit Sub
        End If
        If First_Code = "ㄛ" Then
            ChCodeX = Ch3_26 : _
            ChCodeX2 = Ch3_Code26 : _
            Exit Sub
        End If
        If First_Code = "ㄜ" Then
            ChCodeX = Ch3_27 : _
            ChCodeX2 = Ch3_Code27 : _
            Exit Sub
        End If
        ' ㄝ has no three-symbol arrays, so it gets the same one-element empty pair as an empty
        ' first symbol.
        If First_Code = "ㄝ" Then
            ChCodeX = New Object() {""} : _
            ChCodeX2 = New Object() {""} : _
            Exit Sub
        End If
        If First_Code = "ㄞ" Then
            ChCodeX = Ch3_28 : _
            ChCodeX2 = Ch3_Code28 : _
            Exit Sub
        End If
        If First_Code = "ㄟ" Then
            ChCodeX = New Object() {""} : _
            ChCodeX2 = New Object() {""} : _
            Exit Sub
        End If
        If First_Code = "ㄠ" Then
            ChCodeX = Ch3_29 : _
            ChCodeX2 = Ch3_Code29 : _
            Exit Sub
        End If
        If First_Code = "ㄡ" Then
            ChCodeX = Ch3_30 : _
            ChCodeX2 = Ch3_Code30 : _
            Exit Sub
        End If
        If First_Code = "ㄢ" Then
            ChCodeX = Ch3_31 : _
            ChCodeX2 = Ch3_Code31 : _
            Exit Sub
        End If
        If First_Code = "ㄣ" Then
            ChCodeX = Ch3_32 : _
            ChCodeX2 = Ch3_Code32 : _
            Exit Sub
        End If
        If First_Code = "ㄤ" Then
            ChCodeX = Ch3_33 : _
            ChCodeX2 = Ch3_Code33 : _
            Exit Sub
        End If
        If First_Code = "ㄥ" Then
            ChCodeX = New Object() {""} : _
            ChCodeX2 = New Object() {""} : _
            Exit Sub
        End If
        If First_Code = "ㄦ" Then
            ChCodeX = Ch3_34 : _
            ChCodeX2 = Ch3_Code34 : _
            Exit Sub
        End If
	End Sub
	
	
	''' <summary>
	''' Chooses the four-symbol word and code arrays by the first Bopomofo symbol. ㄛ, ㄝ, ㄟ and ㄥ get
	''' the one-element empty pair. This shifts the numbering compared with CmpCh3Code: ㄜ uses 26, ㄞ
	''' uses 27 and ㄦ uses 33.
	''' </summary>
	Sub CmpCh4Code()
		
        If First_Code = "" Then
            ChCodeX = New Object() {""} : _
            ChCodeX2 = New Object() {""} : _
            Exit Sub
        End If
        If First_Code = "ㄅ" Then
            ChCodeX = Ch4_1 : _
            ChCodeX2 = Ch4_Code1 : _
            Exit Sub
        End If
        If First_Code = "ㄆ" Then
            ChCodeX = Ch4_2 : _
            ChCodeX2 = Ch4_Code2 : _
            Exit Sub
        End If
        If First_Code = "ㄇ" Then
            ChCodeX = Ch4_3 : _
            ChCodeX2 = Ch4_Code3 : _
            Exit Sub
        End If
        If First_Code = "ㄈ" Then
            ChCodeX = Ch4_4 : _
            ChCodeX2 = Ch4_Code4 : _
            Exit Sub
        End If
        If First_Code = "ㄉ" Then
            ChCodeX = Ch4_5 : _
            ChCodeX2 = Ch4_Code5 : _
            Exit Sub
        End If
        If First_Code = "ㄊ" Then
            ChCodeX = Ch4_6 : _
            ChCodeX2 = Ch4_Code6 : _
            Exit Sub
        End If
        If First_Code = "ㄋ" Then
            ChCodeX = Ch4_7 : _
            ChCodeX2 = Ch4_Code7 : _
            Exit Sub
        End If
        If First_Code = "ㄌ" Then
            ChCodeX = Ch4_8 : _
            ChCodeX2 = Ch4_Code8 : _
            Exit Sub
        End If
        If First_Code = "ㄍ" Then
            ChCodeX = Ch4_9 : _
            ChCodeX2 = Ch4_Code9 : _
            Exit Sub
        End If
        If First_Code = "ㄎ" Then
            ChCodeX = Ch4_10 : _
            ChCodeX2 = Ch4_Code10 : _
            Exit Sub
        End If
        If First_Code = "ㄏ" Then
            ChCodeX = Ch4_11 : _
            ChCodeX2 = Ch4_Code11 : _
            Exit Sub
        End If
        If First_Code = "ㄐ" Then
            ChCodeX = Ch4_12 : _
            ChCodeX2 = Ch4_Code12 : _
            Exit Sub
        End If
        If First_Code = "ㄑ" Then
            ChCodeX = Ch4_13 : _
            ChCodeX2 = Ch4_Code13 : _
            Exit Sub
        End If
        If First_Code = "ㄒ" Then
            ChCodeX = Ch4_14 : _
            ChCodeX2 = Ch4_Code14 : _
            Exit Sub
        End If
        If First_Code = "ㄓ" Then
            ChCodeX = Ch4_15 : _
            ChCodeX2 = Ch4_Code15 : _
            Exit Sub
        End If
        If First_Code = "ㄔ" Then
            ChCodeX = Ch4_16 : _
            ChCodeX2 = Ch4_Code16 : _
            Exit Sub
        End If
        If First_Code = "ㄕ" Then
            ChCodeX = Ch4_17 : _
            ChCodeX2 = Ch4_Code17 : _
            Exit Sub
        End If
        If First_Code = "ㄖ" Then
            ChCodeX = Ch4_18 : _
            ChCodeX2 = Ch4_Code18 : _
            Exit Sub
        End If
        If First_Code = "ㄗ" Then
            ChCodeX = Ch4_19 : _
            ChCodeX2 = Ch4_Code19 : _
            Exit Sub
        End If
        If First_Code = "ㄘ" Then
            ChCodeX = Ch4_20 : _
            ChCodeX2 = Ch4_Code20 : _
            Exit Sub
        End If
        If First_Code = "ㄙ" Then
            ChCodeX = Ch4_21 : _
            ChCodeX2 = Ch4_Code21 : _
            Exit Sub
        End If
        If First_Code = "ㄧ" Then
            ChCodeX = Ch4_22 : _
            ChCodeX2 = Ch4_Code22 : _
            Exit Sub
        End If
        If First_Code = "ㄨ" Then
            ChCodeX = Ch4_23 : _
            ChCodeX2 = Ch4_Code23 : _
            Exit Sub
        End If
        If First_Code = "ㄩ" Then
            ChCodeX = Ch4_24 : _
            ChCodeX2 = Ch4_Code24 : _
            Exit Sub
        End If
        If First_Code = "ㄚ" Then
            ChCodeX = Ch4_25 : _
            ChCodeX2 = Ch4_Code25 : _
            Exit Sub
        End If
        ' ㄛ does have three-symbol arrays but no four-symbol ones, which is why the numbering here
        ' falls one behind CmpCh3Code from this point on.
        If First_Code = "ㄛ" Then
            ChCodeX = New Object() {""} : _
            ChCodeX2 = New Object() {""} : _
            Exit Sub
        End If
        If First_Code = "ㄜ" Then
            ChCodeX = Ch4_26 : _
            ChCodeX2 = Ch4_Code26 : _
            Exit Sub
        End If
        If First_Code = "ㄝ" Then
            ChCodeX = New Object() {""} : _
            ChCodeX2 = New Object() {""} : _
            Exit Sub
        End If
        If First_Code = "ㄞ" Then
            ChCodeX = Ch4_27 : _
            ChCodeX2 = Ch4_Code27 : _
            Exit Sub
        End If
        If First_Code = "ㄟ" Then
            ChCodeX = New Object() {""} : _
            ChCodeX2 = New Object() {""} : _
            Exit Sub
        End If
        If First_Code = "ㄠ" Then
            ChCodeX = Ch4_28 : _
            ChCodeX2 = Ch4_Code28 : _
            Exit Sub
        End If
        If First_Code = "ㄡ" Then
            ChCodeX = Ch4_29 : _
            ChCodeX2 = Ch4_Code29 : _
            Exit Sub
        End If
        If First_Code = "ㄢ" Then
            ChCodeX = Ch4_30 : _
            ChCodeX2 = Ch4_Code30 : _
            Exit Sub
        End If
        If First_Code = "ㄣ" Then
            ChCodeX = Ch4_31 : _
            ChCodeX2 = Ch4_Code31 : _
            Exit Sub
        End If
        If First_Code = "ㄤ" Then
            ChCodeX = Ch4_32 : _
            ChCodeX2 = Ch4_Code32 : _
            Exit Sub
        End If
        If First_Code = "ㄥ" Then
            ChCodeX = New Object() {""} : _
            ChCodeX2 = New Object() {""} : _
            Exit Sub
        End If
        If First_Code = "ㄦ" Then
            ChCodeX = Ch4_33 : _
            ChCodeX2 = Ch4_Code33 : _
            Exit Sub
        End If
		
	End Sub
	
	
	''' <summary>
	''' Maps Ch5CodecmpCount 1 to 15 onto the same word arrays, in the same order, as
	''' CmpCh_All_Fast. Each is paired with its code array, so index i of ChCodeX2 is the code of
	''' index i of ChCodeX.
	''' </summary>
	Sub CmpCh5Code()
		
        If Ch5CodecmpCount = 1 Then
            ChCodeX = Ch9 : _
            ChCodeX2 = Ch9_Code1 : _
            Exit Sub
        End If
        If Ch5CodecmpCount = 2 Then
            ChCodeX = Ch9_2 : _
            ChCodeX2 = Ch9_Code2 : _
            Exit Sub
        End If
        If Ch5CodecmpCount = 3 Then
            ChCodeX = Ch8 : _
            ChCodeX2 = Ch8_Code1 : _
            Exit Sub
        End If
        If Ch5CodecmpCount = 4 Then
            ChCodeX = Ch8_2 : _
            ChCodeX2 = Ch8_Code2 : _
            Exit Sub
        End If
        If Ch5CodecmpCount = 5 Then
            ChCodeX = Ch7 : _
            ChCodeX2 = Ch7_Code1 : _
            Exit Sub
        End If
        If Ch5CodecmpCount = 6 Then
            ChCodeX = Ch7_2 : _
            ChCodeX2 = Ch7_Code2 : _
            Exit Sub
        End If
        If Ch5CodecmpCount = 7 Then
            ChCodeX = Ch7_3 : _
            ChCodeX2 = Ch7_Code3 : _
            Exit Sub
        End If
        If Ch5CodecmpCount = 8 Then
            ChCodeX = Ch6 : _
            ChCodeX2 = Ch6_Code1 : _
            Exit Sub
        End If
        If Ch5CodecmpCount = 9 Then
            ChCodeX = Ch6_2 : _
            ChCodeX2 = Ch6_Code2 : _
            Exit Sub
        End If
        If Ch5CodecmpCount = 10 Then
            ChCodeX = Ch6_3 : _
            ChCodeX2 = Ch6_Code3 : _
            Exit Sub
        End If
        If Ch5CodecmpCount = 11 Then
            ChCodeX = Ch5_1 : _
            ChCodeX2 = Ch5_Code1 : _
            Exit Sub
        End If
        If Ch5CodecmpCount = 12 Then
            ChCodeX = Ch5_2 : _
            ChCodeX2 = Ch5_Code2 : _
            Exit Sub
        End If
        If Ch5CodecmpCount = 13 Then
            ChCodeX = Ch5_3 : _
            ChCodeX2 = Ch5_Code3 : _
            Exit Sub
        End If
        If Ch5CodecmpCount = 14 Then
            ChCodeX = Ch5_4 : _
            ChCodeX2 = Ch5_Code4 : _
            Exit Sub
        End If
        If Ch5CodecmpCount = 15 Then
            ChCodeX = Ch5_5 : _
            ChCodeX2 = Ch5_Code5 : _
            Exit Sub
        End If
		
	End Sub
End Class

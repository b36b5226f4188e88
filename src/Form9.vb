' Builds a character-picker window: Combo1 chooses a set of characters, List1 shows them decoded
' from byte tables two bytes at a time, clicks gather picks in Text1, and Enter appends them to
' Form1.Text1 and copies them to the clipboard. Form9_Load fills the tables, so it must run before
' any list routine indexes them. SetList1 and Find_Number walk 13 table pairs in turn, with
' Cmp_Uni_JIS picking the pair for each pass. Find_Symbol reads a single table. The position
' fields ListCount1, ListCount2 and Counter1 are shared by all three routines, and each routine
' sets them back to zero when it finishes so the next call starts at the first entry.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class Form9
    Inherits System.Windows.Forms.Form
    Public WithEvents Text1 As System.Windows.Forms.TextBox
    Public WithEvents List1 As System.Windows.Forms.ListBox
    Public WithEvents Combo1 As System.Windows.Forms.ComboBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label

    ''' <summary>
    ''' Byte tables read as UTF-16 little-endian text, two bytes per character; the A tables pair
    ''' with B tables of the same suffix.
    ''' </summary>
    Dim Uni_JIS_A1 As Object
    Dim Uni_JIS_A2 As Object
    Dim Uni_JIS_A3 As Object
    Dim Uni_JIS_A4 As Object
    Dim Uni_JIS_A5 As Object
    Dim Uni_JIS_A6 As Object
    Dim Uni_JIS_A7 As Object
    Dim Uni_JIS_A1_2 As Object
    Dim Uni_JIS_A2_2 As Object
    Dim Uni_JIS_A3_2 As Object
    Dim Uni_JIS_A4_2 As Object
    Dim Uni_JIS_A5_2 As Object
    Dim Uni_JIS_A6_2 As Object
    ''' <summary>
    ''' Parallel to the A table of the same suffix, with one entry per character, not per byte;
    ''' Find_Number compares each entry with NumberCmp.
    ''' </summary>
    Dim Uni_JIS_B1 As Object
    Dim Uni_JIS_B2 As Object
    Dim Uni_JIS_B3 As Object
    Dim Uni_JIS_B4 As Object
    Dim Uni_JIS_B5 As Object
    Dim Uni_JIS_B6 As Object
    Dim Uni_JIS_B7 As Object
    Dim Uni_JIS_B1_2 As Object
    Dim Uni_JIS_B2_2 As Object
    Dim Uni_JIS_B3_2 As Object
    Dim Uni_JIS_B4_2 As Object
    Dim Uni_JIS_B5_2 As Object
    Dim Uni_JIS_B6_2 As Object
    ''' <summary>
    ''' Symbol bytes read only by Find_Symbol, which has no parallel table.
    ''' </summary>
    Dim Uni_JIS_Z1 As Object
    ''' <summary>
    ''' The A/B pair chosen by Cmp_Uni_JIS for the current pass.
    ''' </summary>
    Dim Uni_JIS_X As Object
    Dim Uni_JIS_X2 As Object
    ''' <summary>
    ''' Index of the last character in the current table, so the count of characters minus one.
    ''' </summary>
    Dim ARRAYnum As Integer
    ''' <summary>
    ''' ListCount1 indexes the per-character B table and ListCount2 the byte table; for character n
    ''' they are n and 2n.
    ''' </summary>
    Dim ListCount1 As Integer, ListCount2 As Integer, ListCount3 As Integer
    Dim Counter1 As Integer '計數器
    ''' <summary>
    ''' One UTF-16 code unit, low byte first, decoded into one list entry.
    ''' </summary>
    Dim ByteAry(1) As Byte
    Dim str1 As String
    ''' <summary>
    ''' Selects which of the 13 table pairs Cmp_Uni_JIS loads, from 1 to 13.
    ''' </summary>
    Dim Cmp_Uni_JIS_Counter As Short

    ''' <summary>
    ''' Count chosen in Combo1, kept as a string because it is compared with B table entries.
    ''' </summary>
    Dim NumberCmp As String
    ''' <summary>
    ''' Set while the form is being set up, so that selection changes during setup do not refill the
    ''' list.
    ''' </summary>
    Dim IsInitializing As Boolean
    Private Sub Form9_Load(eventSender As System.Object,
                           eventArgs As System.EventArgs
                          ) Handles MyBase.Load

        BackgroundImage = Form1.Picture5.Image '載入背景圖  
        ' 3732 twips is the list height the original comment gives as ten rows.
        List1.Height = VB6.TwipsToPixelsY(3732) '將listbox高度 設成 10項目高度

        ' ScreenX and ScreenY are in twips, so offsets are added before converting to pixels.
        Left = VB6.TwipsToPixelsX(ScreenX + 612)

        ' Top is changed only when the result is positive, which keeps the window from being
        ' placed above the screen; otherwise it keeps its current position.
        If ScreenY - 2916 > 0 Then Top = VB6.TwipsToPixelsY(ScreenY - 2916)

        ' These calls fill the A, B and Z tables that the list routines and Cmp_Uni_JIS read.
        Set_Uni_JIS_A_1()
        Set_Uni_JIS_B_1()
        Set_Uni_JIS_Z_1()

        List1.ForeColor = Color.Black
        Combo1.ForeColor = Color.Black

        Text1.ForeColor = Color.Black
    End Sub
    Private Sub Form9_FormClosed(eventSender As System.Object,
                                 eventArgs As System.Windows.Forms.FormClosedEventArgs
                                ) Handles Me.FormClosed
        ' The same value is stored when Escape or Enter hides the form.
        Form1.WNo = Form1.WNo_FORM9
    End Sub

    Private Sub Form9_KeyDown(eventSender As System.Object,
                              eventArgs As System.Windows.Forms.KeyEventArgs
                             ) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        ' Escape throws away the gathered characters and returns control to Form1 without copying
        ' anything.
        If KeyCode = System.Windows.Forms.Keys.Escape Then
            Text1.Text = ""
            Me.Hide()
            Form1.WNo = Form1.WNo_FORM9
            Form1.Activate()
            Exit Sub
        ElseIf KeyCode = System.Windows.Forms.Keys.Return Then
            ' Enter appends the gathered text to Form1's input and moves its caret to the end.
            Form1.Text1.Text = Form1.Text1.Text & Text1.Text '加入輸入區
            Form1.Text1.SelectionStart = Len(Form1.Text1.Text) '將游標移至最尾
            Text1.Focus() '找回焦點
            ' Select all of Text1 while it has focus so that the Ctrl+C sent below copies exactly
            ' the gathered characters; this must happen before Text1 is cleared.
            Text1.SelectionStart = 0 '將暫存再全選功能加入,且全部加後,再清空暫存
            Text1.SelectionLength = Text1.TextLength
            My.Computer.Clipboard.Clear()
            System.Windows.Forms.SendKeys.SendWait("^c")
            Text1.Text = ""
            Me.Hide()
            Form1.WNo = Form1.WNo_FORM9
            Form1.Activate()
            Exit Sub
        ElseIf KeyCode = System.Windows.Forms.Keys.Divide Then
            Text1.Text = ""
            Exit Sub
        End If

    End Sub

    Private Sub Text1_TextChanged(sender As System.Object,
                                  e As System.EventArgs
                                 ) Handles Text1.TextChanged
        ' Keeps the caret after the last character as List1_Click appends to the text.
        Text1.SelectionStart = Text1.TextLength
        ' Label12 shows the length in UTF-16 code units.
        Label12.Text = Text1.TextLength

    End Sub

    Private Sub Combo1_SelectedIndexChanged(eventSender As System.Object,
                                            eventArgs As System.EventArgs
                                           ) Handles Combo1.SelectedIndexChanged
        If IsInitializing Then Exit Sub
        ' Each stroke item sets NumberCmp to its number without spaces, so " 7 劃" gives "7". Text
        ' that matches no branch leaves the list as it is.
        If Combo1.Text = "全部日文漢字" Then
            SetList1()
        ElseIf Combo1.Text = "日文符號" Then
            Find_Symbol()

        ElseIf Combo1.Text = " 1 劃" Then
            NumberCmp = "1"
            Find_Number()

        ElseIf Combo1.Text = " 2 劃" Then
            NumberCmp = "2"
            Find_Number()

        ElseIf Combo1.Text = " 3 劃" Then
            NumberCmp = "3"
            Find_Number()

        ElseIf Combo1.Text = " 4 劃" Then
            NumberCmp = "4"
            Find_Number()

        ElseIf Combo1.Text = " 5 劃" Then
            NumberCmp = "5"
            Find_Number()

        ElseIf Combo1.Text = " 6 劃" Then
            NumberCmp = "6"
            Find_Number()

        ElseIf Combo1.Text = " 7 劃" Then
            NumberCmp = "7"
            Find_Number()

        ElseIf Combo1.Text = " 8 劃" Then
            NumberCmp = "8"
            Find_Number()

        ElseIf Combo1.Text = " 9 劃" Then
            NumberCmp = "9"
            Find_Number()

        ElseIf Combo1.Text = " 10劃" Then
            NumberCmp = "10"
            Find_Number()

        ElseIf Combo1.Text = " 11劃" Then
            NumberCmp = "11"
            Find_Number()

        ElseIf Combo1.Text = " 12劃" Then
            NumberCmp = "12"
            Find_Number()

        ElseIf Combo1.Text = " 13劃" Then
            NumberCmp = "13"
            Find_Number()

        ElseIf Combo1.Text = " 14劃" Then
            NumberCmp = "14"
            Find_Number()

        ElseIf Combo1.Text = " 15劃" Then
            NumberCmp = "15"
            Find_Number()

        ElseIf Combo1.Text = " 16劃" Then
            NumberCmp = "16"
            Find_Number()

        ElseIf Combo1.Text = " 17劃" Then
            NumberCmp = "17"
            Find_Number()

        ElseIf Combo1.Text = " 18劃" Then
            NumberCmp = "18"
            Find_Number()

        ElseIf Combo1.Text = " 19劃" Then
            NumberCmp = "19"
            Find_Number()

        ElseIf Combo1.Text = " 20劃" Then
            NumberCmp = "20"
            Find_Number()

        ElseIf Combo1.Text = " 21劃" Then
            NumberCmp = "21"
            Find_Number()

        ElseIf Combo1.Text = " 22劃" Then
            NumberCmp = "22"
            Find_Number()

        ElseIf Combo1.Text = " 23劃" Then
            NumberCmp = "23"
            Find_Number()

        ElseIf Combo1.Text = " 24劃" Then
            NumberCmp = "24"
            Find_Number()

        ElseIf Combo1.Text = " 25劃" Then
            NumberCmp = "25"
            Find_Number()

        ElseIf Combo1.Text = " 26劃" Then
            NumberCmp = "26"
            Find_Number()

        ElseIf Combo1.Text = " 27劃" Then
            NumberCmp = "27"
            Find_Number()

        ElseIf Combo1.Text = " 28劃" Then
            NumberCmp = "28"
            Find_Number()

        ElseIf Combo1.Text = " 29劃" Then
            NumberCmp = "29"
            Find_Number()

        ElseIf Combo1.Text = " 30劃" Then
            NumberCmp = "30"
            Find_Number()

        End If
    End Sub

    Private Sub List1_Click(sender As System.Object,
                            e As System.EventArgs
                           ) Handles List1.Click
        ' Eleven labels number the visible rows, counting from one; with TopIndex 20, Label1 shows
        ' 21 and Label11 shows 31.
        Label1.Text = List1.TopIndex + 1
        Label2.Text = List1.TopIndex + 2
        Label3.Text = List1.TopIndex + 3
        Label4.Text = List1.TopIndex + 4
        Label5.Text = List1.TopIndex + 5
        Label6.Text = List1.TopIndex + 6
        Label7.Text = List1.TopIndex + 7
        Label8.Text = List1.TopIndex + 8
        Label9.Text = List1.TopIndex + 9
        Label10.Text = List1.TopIndex + 10
        Label11.Text = List1.TopIndex + 11

        ' List1.Text is the selected item, so each click appends one character to the gathered
        ' text.
        Text1.Text = Text1.Text & List1.Text
        Text1.Focus()
        ' Focus goes back to the list so that keyboard navigation continues there after the click.
        List1.Focus()
    End Sub

    Private Sub List1_MouseMove(sender As System.Object,
                                e As System.Windows.Forms.MouseEventArgs
                               ) Handles List1.MouseMove
        ' Refreshes the row numbers in the same way as List1_Click, so they follow scrolling as
        ' the mouse moves.
        Label1.Text = List1.TopIndex + 1
        Label2.Text = List1.TopIndex + 2
        Label3.Text = List1.TopIndex + 3
        Label4.Text = List1.TopIndex + 4
        Label5.Text = List1.TopIndex + 5
        Label6.Text = List1.TopIndex + 6
        Label7.Text = List1.TopIndex + 7
        Label8.Text = List1.TopIndex + 8
        Label9.Text = List1.TopIndex + 9
        Label10.Text = List1.TopIndex + 10
        Label11.Text = List1.TopIndex + 11

    End Sub


    Public Sub Find_Symbol()

        List1.Items.Clear()
        ListCount3 = 0

        ' Length divided by two gives the character count, and one less gives the last index:
        ' UBound 9 gives 10 bytes, 5 characters and indices 0 to 4. An even byte count is
        ' expected.
        ARRAYnum = UBound(Uni_JIS_Z1)
        ARRAYnum = ARRAYnum + 1 '長度需要加1
        ARRAYnum = ARRAYnum / 2

        ARRAYnum = ARRAYnum - 1 '因為由0算起所以必須減1

        For Counter1 = 0 To ARRAYnum
            ' ListCount2 must be zero on entry, because it is the byte position and is reset only
            ' after the loop.
            ByteAry(0) = Uni_JIS_Z1(ListCount2)
            ListCount2 = ListCount2 + 1
            ByteAry(1) = Uni_JIS_Z1(ListCount2)
            ListCount2 = ListCount2 + 1

            str1 = System.Text.Encoding.Unicode.GetString((ByteAry))

            List1.Items.Add((str1))

            ListCount1 = ListCount1 + 1
        Next
        ' Resets the shared positions so that the next routine starts at the first byte.
        Counter1 = 0
        ListCount1 = 0
        ListCount2 = 0

        List1.Focus()

    End Sub

    Public Sub Find_Number()

        List1.Items.Clear()
        ListCount3 = 0

        Cmp_Uni_JIS_Counter = 1


        ' Cmp_Uni_JIS runs before the counter is raised, so the passes use pairs 1 to 13, and the
        ' loop stops once the counter reaches 14.
        Do
            Call Cmp_Uni_JIS()
            Cmp_Uni_JIS_Counter = Cmp_Uni_JIS_Counter + 1


            ARRAYnum = UBound(Uni_JIS_X)
            ARRAYnum = ARRAYnum + 1 '長度需要加1
            ARRAYnum = ARRAYnum / 2

            ARRAYnum = ARRAYnum - 1 '因為由0算起所以必須減1

            For Counter1 = 0 To ARRAYnum
                ' Character n's count is at Uni_JIS_X2(n) and its bytes are at Uni_JIS_X(2n) and
                ' Uni_JIS_X(2n+1); for n = 3 these are bytes 6 and 7.
                If (NumberCmp = Uni_JIS_X2(ListCount1)) Then

                    ByteAry(0) = Uni_JIS_X(ListCount2)
                    ListCount2 = ListCount2 + 1
                    ByteAry(1) = Uni_JIS_X(ListCount2)
                    ListCount2 = ListCount2 + 1

                    str1 = System.Text.Encoding.Unicode.GetString((ByteAry))

                    List1.Items.Add((str1))

                Else
                    ' A non-matching character still advances two bytes, which keeps ListCount2 at
                    ' twice ListCount1.
                    ListCount2 = ListCount2 + 2
                End If
                ListCount1 = ListCount1 + 1
            Next

            ' Positions reset per table, because each table's indexing starts at zero.
            Counter1 = 0
            ListCount1 = 0
            ListCount2 = 0


        Loop Until (Cmp_Uni_JIS_Counter = 14)

        List1.Focus()

    End Sub


    Public Sub SetList1()
        List1.Items.Clear()
        ListCount3 = 0

        Cmp_Uni_JIS_Counter = 1

        ' Mono lays a ListBox out again on every Add, which takes minutes for all the kanji;
        ' between BeginUpdate and EndUpdate it does so once.
        List1.BeginUpdate()

        ' Same 13 passes as Find_Number, but every character is added with no count check.
        Do
            Call Cmp_Uni_JIS()
            Cmp_Uni_JIS_Counter = Cmp_Uni_JIS_Counter + 1


            ARRAYnum = UBound(Uni_JIS_X)
            ARRAYnum = ARRAYnum + 1 '長度需要加1
            ARRAYnum = ARRAYnum / 2

            ARRAYnum = ARRAYnum - 1 '因為由0算起所以必須減1

            For Counter1 = 0 To ARRAYnum

                ByteAry(0) = Uni_JIS_X(ListCount2)
                ListCount2 = ListCount2 + 1
                ByteAry(1) = Uni_JIS_X(ListCount2)
                ListCount2 = ListCount2 + 1

                str1 = System.Text.Encoding.Unicode.GetString((ByteAry))

                List1.Items.Add((str1))

                ListCount1 = ListCount1 + 1
            Next

            Counter1 = 0
            ' Only the byte position resets per table. ListCount1 only counts here and is reset
            ' once after all passes.
            ListCount2 = 0

        Loop Until (Cmp_Uni_JIS_Counter = 14)
        List1.EndUpdate()
        ListCount1 = 0
        List1.Focus()

    End Sub

    Public Sub Cmp_Uni_JIS()
        ' Passes alternate between each table and its _2 table (A1, A1_2, A2 and so on) and end
        ' with A7, which has no _2 table. A counter outside 1 to 13 leaves the previous pair in
        ' place.
        If Cmp_Uni_JIS_Counter = 1 Then
            Uni_JIS_X = Uni_JIS_A1
            Uni_JIS_X2 = Uni_JIS_B1
        ElseIf Cmp_Uni_JIS_Counter = 2 Then
            Uni_JIS_X = Uni_JIS_A1_2
            Uni_JIS_X2 = Uni_JIS_B1_2
        ElseIf Cmp_Uni_JIS_Counter = 3 Then
            Uni_JIS_X = Uni_JIS_A2
            Uni_JIS_X2 = Uni_JIS_B2
        ElseIf Cmp_Uni_JIS_Counter = 4 Then
            Uni_JIS_X = Uni_JIS_A2_2
            Uni_JIS_X2 = Uni_JIS_B2_2
        ElseIf Cmp_Uni_JIS_Counter = 5 Then
            Uni_JIS_X = Uni_JIS_A3
            Uni_JIS_X2 = Uni_JIS_B3
        ElseIf Cmp_Uni_JIS_Counter = 6 Then
            Uni_JIS_X = Uni_JIS_A3_2
            Uni_JIS_X2 = Uni_JIS_B3_2
        ElseIf Cmp_Uni_JIS_Counter = 7 Then
            Uni_JIS_X = Uni_JIS_A4
            Uni_JIS_X2 = Uni_JIS_B4
        ElseIf Cmp_Uni_JIS_Counter = 8 Then
            Uni_JIS_X = Uni_JIS_A4_2
            Uni_JIS_X2 = Uni_JIS_B4_2
        ElseIf Cmp_Uni_JIS_Counter = 9 Then
            Uni_JIS_X = Uni_JIS_A5
            Uni_JIS_X2 = Uni_JIS_B5
        ElseIf Cmp_Uni_JIS_Counter = 10 Then
            Uni_JIS_X = Uni_JIS_A5_2
            Uni_JIS_X2 = Uni_JIS_B5_2
        ElseIf Cmp_Uni_JIS_Counter = 11 Then
            Uni_JIS_X = Uni_JIS_A6
            Uni_JIS_X2 = Uni_JIS_B6
        ElseIf Cmp_Uni_JIS_Counter = 12 Then
            Uni_JIS_X = Uni_JIS_A6_2
            Uni_JIS_X2 = Uni_JIS_B6_2
        ElseIf Cmp_Uni_JIS_Counter = 13 Then
            Uni_JIS_X = Uni_JIS_A7
            Uni_JIS_X2 = Uni_JIS_B7
        End If
    End Sub
End Class

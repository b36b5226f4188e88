''' <summary>
''' A pick list shown beside Form1 that lets the user choose one of sixteen S_DATA arrays with Enter
''' on the highlighted row or with a numeric keypad key. The chosen array is stored in Form1.DATAY2,
''' and then this form hides, Form1 is activated and Form1.WNo is set to WNo_FORM11. Picks 0 to 7
''' only store the array and set SET_List1_Word_cmp to 0. Picks 8 to 15 also rebuild Form1.List1
''' from the array through SET_List1_Word and set the flag to 1, so Form1 can tell which kind of
''' pick was made last. Escape returns to Form1 and leaves DATAY2 and the flag as they were.
''' </summary>
Public Class Form11
    ''' <summary>
    ''' Upper bound of Form1.DATAY2, read by SET_List1_Word as the end of its copy loop.
    ''' </summary>
    Dim ARRAYnum As Integer
    ''' <summary>
    ''' Loop counter used only by SET_List1_Word; it is reset to 0 after each run.
    ''' </summary>
    Dim Counter1 As Integer
    ''' <summary>
    ''' Public flag for Form1: 1 after a pick from rows 8 to 15 that refilled Form1.List1, and 0
    ''' after a pick from rows 0 to 7; Escape leaves it unchanged.
    ''' </summary>
    Public SET_List1_Word_cmp As Short

    Private Sub Form11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Opens 50 pixels right of Form1, level with its top edge.
        Me.Left = Form1.Left + 50 : Me.Top = Form1.Top
        ' Load fires once per instance, and Hide does not unload the form, so this call runs only
        ' when the form is first shown.
        Call Set_S_DATA()

        ' Assigning Text to a ListBox selects the item whose text matches this string, if the list
        ' holds one.
        ListBox1.Text = "了嗎嘛呀喔嗯啦呢唷"
        ListBox1.ForeColor = Color.Black

    End Sub

    Private Sub Form11_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' Integer division by &H10000 moves the modifier bits of KeyData down: Shift gives 1,
        ' Control gives 2 and Alt gives 4. For example, Ctrl+NumPad1 has KeyData &H20061, which
        ' gives 2, so the test Shift = 2 below means Control alone.
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        If KeyCode = System.Windows.Forms.Keys.Escape Then      '使用 esc 鍵退出
            Me.Hide()
            Form1.Activate()
            Form1.WNo = Form1.WNo_FORM11
            Exit Sub
        End If
        ' Enter takes the highlighted row. With no selection (-1) or an index above 15, no branch
        ' matches, the form stays open and only the flag is cleared.
        If KeyCode = System.Windows.Forms.Keys.Enter Then       '使用 enter 鍵取出
            ' Cleared first so that any branch that does not refill List1 leaves the flag at 0;
            ' branches 8 to 15 set it back to 1 after the refill.
            SET_List1_Word_cmp = 0
            If (ListBox1.SelectedIndex = 0) Then
                Form1.DATAY2 = S_DATA_01
                Me.Hide()
                Form1.Activate()
                Form1.WNo = Form1.WNo_FORM11
            ElseIf (ListBox1.SelectedIndex = 1) Then
                Form1.DATAY2 = S_DATA_02
                Me.Hide()
                Form1.Activate()
                Form1.WNo = Form1.WNo_FORM11
            ElseIf (ListBox1.SelectedIndex = 2) Then
                Form1.DATAY2 = S_DATA_03
                Me.Hide()
                Form1.Activate()
                Form1.WNo = Form1.WNo_FORM11
            ElseIf (ListBox1.SelectedIndex = 3) Then
                Form1.DATAY2 = S_DATA_04
                Me.Hide()
                Form1.Activate()
                Form1.WNo = Form1.WNo_FORM11
            ElseIf (ListBox1.SelectedIndex = 4) Then
                Form1.DATAY2 = S_DATA_05
                Me.Hide()
                Form1.Activate()
                Form1.WNo = Form1.WNo_FORM11
            ElseIf (ListBox1.SelectedIndex = 5) Then
                Form1.DATAY2 = S_DATA_06
                Me.Hide()
                Form1.Activate()
                Form1.WNo = Form1.WNo_FORM11
            ElseIf (ListBox1.SelectedIndex = 6) Then
                Form1.DATAY2 = S_DATA_07
                Me.Hide()
                Form1.Activate()
                Form1.WNo = Form1.WNo_FORM11
            ElseIf (ListBox1.SelectedIndex = 7) Then
                Form1.DATAY2 = S_DATA_08
                Me.Hide()
                Form1.Activate()
                Form1.WNo = Form1.WNo_FORM11
            ElseIf (ListBox1.SelectedIndex = 8) Then
                Form1.DATAY2 = S_DATA_09
                ' Must follow the assignment above, because SET_List1_Word copies whatever
                ' Form1.DATAY2 holds at call time.
                SET_List1_Word()
                SET_List1_Word_cmp = 1
                Me.Hide()
                Form1.Activate()
                Form1.WNo = Form1.WNo_FORM11
            ElseIf (ListBox1.SelectedIndex = 9) Then
                Form1.DATAY2 = S_DATA_10
                SET_List1_Word()
                SET_List1_Word_cmp = 1
                Me.Hide()
                Form1.Activate()
                Form1.WNo = Form1.WNo_FORM11
            ElseIf (ListBox1.SelectedIndex = 10) Then
                Form1.DATAY2 = S_DATA_11
                SET_List1_Word()
                SET_List1_Word_cmp = 1
                Me.Hide()
                Form1.Activate()
                Form1.WNo = Form1.WNo_FORM11
            ElseIf (ListBox1.SelectedIndex = 11) Then
                Form1.DATAY2 = S_DATA_12
                SET_List1_Word()
                SET_List1_Word_cmp = 1
                Me.Hide()
                Form1.Activate()
                Form1.WNo = Form1.WNo_FORM11
            ElseIf (ListBox1.SelectedIndex = 12) Then
                Form1.DATAY2 = S_DATA_13
                SET_List1_Word()
                SET_List1_Word_cmp = 1
                Me.Hide()
                Form1.Activate()
                Form1.WNo = Form1.WNo_FORM11
            ElseIf (ListBox1.SelectedIndex = 13) Then
                Form1.DATAY2 = S_DATA_14
                SET_List1_Word()
                SET_List1_Word_cmp = 1
                Me.Hide()
                Form1.Activate()
                Form1.WNo = Form1.WNo_FORM11
            ElseIf (ListBox1.SelectedIndex = 14) Then
                Form1.DATAY2 = S_DATA_15
                SET_List1_Word()
                SET_List1_Word_cmp = 1
                Me.Hide()
                Form1.Activate()
                Form1.WNo = Form1.WNo_FORM11
            ElseIf (ListBox1.SelectedIndex = 15) Then
                Form1.DATAY2 = S_DATA_16
                SET_List1_Word()
                SET_List1_Word_cmp = 1
                Me.Hide()
                Form1.Activate()
                Form1.WNo = Form1.WNo_FORM11
            End If
        End If
        ' NumPad1 picks row 0, but Ctrl+NumPad1 picks the sixteenth array instead, the same result
        ' as Enter on row 15. In that case the highlighted row is not moved.
        If KeyCode = Keys.NumPad1 Then
            If Shift = 2 Then
                Form1.DATAY2 = S_DATA_16
                SET_List1_Word()
                SET_List1_Word_cmp = 1
                Me.Hide()
                Form1.Activate()
                Form1.WNo = Form1.WNo_FORM11
                Exit Sub
            End If

            SET_List1_Word_cmp = 0
            ' Moving the highlight to the chosen row means a later Enter repeats the same choice.
            ListBox1.SelectedIndex = 0
            Form1.DATAY2 = S_DATA_01
            Me.Hide()
            Form1.Activate()
            Form1.WNo = Form1.WNo_FORM11
            Exit Sub
        End If

        If KeyCode = Keys.NumPad2 Then
            SET_List1_Word_cmp = 0
            ListBox1.SelectedIndex = 1
            Form1.DATAY2 = S_DATA_02
            Me.Hide()
            Form1.Activate()
            Form1.WNo = Form1.WNo_FORM11
            Exit Sub
        End If

        If KeyCode = Keys.NumPad3 Then
            SET_List1_Word_cmp = 0
            ListBox1.SelectedIndex = 2
            Form1.DATAY2 = S_DATA_03
            Me.Hide()
            Form1.Activate()
            Form1.WNo = Form1.WNo_FORM11
            Exit Sub
        End If

        If KeyCode = Keys.NumPad4 Then
            SET_List1_Word_cmp = 0
            ListBox1.SelectedIndex = 3
            Form1.DATAY2 = S_DATA_04
            Me.Hide()
            Form1.Activate()
            Form1.WNo = Form1.WNo_FORM11
            Exit Sub
        End If

        If KeyCode = Keys.NumPad5 Then
            SET_List1_Word_cmp = 0
            ListBox1.SelectedIndex = 4
            Form1.DATAY2 = S_DATA_05
            Me.Hide()
            Form1.Activate()
            Form1.WNo = Form1.WNo_FORM11
            Exit Sub
        End If

        If KeyCode = Keys.NumPad6 Then
            SET_List1_Word_cmp = 0
            ListBox1.SelectedIndex = 5
            Form1.DATAY2 = S_DATA_06
            Me.Hide()
            Form1.Activate()
            Form1.WNo = Form1.WNo_FORM11
            Exit Sub
        End If

        If KeyCode = Keys.NumPad7 Then
            SET_List1_Word_cmp = 0
            ListBox1.SelectedIndex = 6
            Form1.DATAY2 = S_DATA_07
            Me.Hide()
            Form1.Activate()
            Form1.WNo = Form1.WNo_FORM11
            Exit Sub
        End If

        If KeyCode = Keys.NumPad8 Then
            SET_List1_Word_cmp = 0
            ListBox1.SelectedIndex = 7
            Form1.DATAY2 = S_DATA_08
            Me.Hide()
            Form1.Activate()
            Form1.WNo = Form1.WNo_FORM11
            Exit Sub
        End If

        ' NumPad9, NumPad0, Decimal, Divide, Multiply, Subtract and Add map in that order to rows
        ' 8 to 14. These branches skip the reset to 0 because they always end by setting the flag
        ' to 1.
        If KeyCode = Keys.NumPad9 Then
            ListBox1.SelectedIndex = 8
            Form1.DATAY2 = S_DATA_09
            SET_List1_Word()
            SET_List1_Word_cmp = 1
            Me.Hide()
            Form1.Activate()
            Form1.WNo = Form1.WNo_FORM11
            Exit Sub
        End If

        If KeyCode = Keys.NumPad0 Then
            ListBox1.SelectedIndex = 9
            Form1.DATAY2 = S_DATA_10
            SET_List1_Word()
            SET_List1_Word_cmp = 1
            Me.Hide()
            Form1.Activate()
            Form1.WNo = Form1.WNo_FORM11
            Exit Sub
        End If

        If KeyCode = Keys.Decimal Then
            ListBox1.SelectedIndex = 10
            Form1.DATAY2 = S_DATA_11
            SET_List1_Word()
            SET_List1_Word_cmp = 1
            Me.Hide()
            Form1.Activate()
            Form1.WNo = Form1.WNo_FORM11
            Exit Sub
        End If

        If KeyCode = Keys.Divide Then
            ListBox1.SelectedIndex = 11
            Form1.DATAY2 = S_DATA_12
            SET_List1_Word()
            SET_List1_Word_cmp = 1
            Me.Hide()
            Form1.Activate()
            Form1.WNo = Form1.WNo_FORM11
            Exit Sub
        End If

        If KeyCode = Keys.Multiply Then
            ListBox1.SelectedIndex = 12
            Form1.DATAY2 = S_DATA_13
            SET_List1_Word()
            SET_List1_Word_cmp = 1
            Me.Hide()
            Form1.Activate()
            Form1.WNo = Form1.WNo_FORM11
            Exit Sub
        End If

        If KeyCode = Keys.Subtract Then
            ListBox1.SelectedIndex = 13
            Form1.DATAY2 = S_DATA_14
            SET_List1_Word()
            SET_List1_Word_cmp = 1
            Me.Hide()
            Form1.Activate()
            Form1.WNo = Form1.WNo_FORM11
            Exit Sub
        End If

        If KeyCode = Keys.Add Then
            ListBox1.SelectedIndex = 14
            Form1.DATAY2 = S_DATA_15
            SET_List1_Word()
            SET_List1_Word_cmp = 1
            Me.Hide()
            Form1.Activate()
            Form1.WNo = Form1.WNo_FORM11
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Replaces the contents of Form1.List1 with the elements of Form1.DATAY2 in index order, 0
    ''' through UBound. An empty array has UBound -1, so the loop runs zero times and List1 is left
    ''' empty.
    ''' </summary>
    Public Sub SET_List1_Word()
        Form1.List1.Items.Clear()
        Counter1 = 0
        ' The bound is read once, before the loop, so the loop always covers the array exactly as
        ' it was when this method started.
        ARRAYnum = UBound(Form1.DATAY2)
        For Counter1 = 0 To ARRAYnum
            Form1.List1.Items.Add(Form1.DATAY2(Counter1))
        Next Counter1
        ' After the loop the counter holds ARRAYnum + 1 (for example 5 for a five-element array);
        ' setting it back to 0 means the field reads 0 between calls.
        Counter1 = 0
    End Sub
End Class

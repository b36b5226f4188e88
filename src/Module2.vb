' Holds state shared across the program and two routines that restyle the main input window,
' Form1, in place. ChangeForm1 switches Form1 between a larger layout and a compact one by
' rewriting the position, size and font size of its labels, list and text box. ChangeColor steps
' the same controls through six color schemes in a fixed cycle. Each routine reads its own Short
' counter (Form1Change or ColorChange) to choose what to apply, then stores the next value, so
' repeated calls cycle and the counters must persist between calls. Both routines end by giving
' Text1 the focus with the caret after its last character. The other Public fields are not read by
' these two routines.
Imports Microsoft.VisualBasic.Compatibility

Module Module2

    ''' <summary>
    ''' Index of the next scheme ChangeColor applies, from 0 to 5. Its Short default of 0 means the
    ''' first call applies the black background with yellow text. A value outside 0 to 5 matches no
    ''' branch, so ChangeColor then changes nothing and leaves the value as it is.
    ''' </summary>
    Public ColorChange As Short
    ''' <summary>
    ''' Chooses the layout ChangeForm1 applies next: 0 applies the larger layout and 1 the compact
    ''' one, and each call stores the other value. Any other value matches neither branch, so the
    ''' form stays as it is.
    ''' </summary>
    Public Form1Change As Short

    Public FAST As String
    Public FAST2010 As String
    Public FAST2010_2 As Short
    Public FAST2010_3 As Short
    Public FAST2010_and_CODE As String
    Public FAST2010_2_and_CODE As Short
    Public FAST2010_3_and_CODE As Short
    Public FAST2010_KeyX1 As String

    Public AutoEnter_Number As Short 'ZZZ 最長字數 輸入完成單字自動輸出

    Public Text1Len As Integer
    Public TypeWord As Integer
    Public FASTch2code As String
    Public FASTch2codeA As String
    Public FASTch2codeAcmp As Short
    Public FASTch3code As String
    Public FASTch3codecmp As Short
    Public FASTch4code As String
    Public FASTch4codecmp As Short
    Public FASTch5code As String
    Public FASTch5codecmp As Short
    Public ScreenX As Integer
    Public ScreenY As Integer
    Public Form3_Unload_cmp As Short
    Public InputFileTextcmp As Short
    Public STOP_List_ch2 As Short
    Public START_Code As Short
    Public START_Code4 As Short
    Public SHIFT_ch3codecmp As Short
    '1070801
    Public DataBase_Count1 As Long
    Public DataBase_Count2 As Long
    Public DataBase_Record As Long
    Public DataBase_Record_Code As String
    Public DataBase_Record_Count As Long
    Public DataBase_02_Count1 As Long
    Public DataBase_02_Count2 As Long
    Public First_Code As String
    Public First_Code_2 As String
    Public First_Code_2_Loop As Short
    Public First_Code_For_DataBase As String


    Public FORM8_cmp As Short '8號 視窗的用法已經改造過

    ''' <summary>
    ''' Toggles Form1 between two hard-coded layouts. Every coordinate is a literal pixel value tied
    ''' to the controls on Form1. Moving or adding a control on that form means editing both
    ''' branches, or the two layouts drift apart.
    ''' </summary>
    Public Sub ChangeForm1()

        ' ElseIf matters here: the first branch sets Form1Change to 1. Two separate If blocks
        ' would let the second block undo the first in the same call.
        If Form1Change = 0 Then

            ' ScreenY is treated as twips because it goes through TwipsToPixelsY. At 96 DPI (15
            ' twips per pixel), a ScreenY of 12000 gives 11300 / 15 = 753.33, which CInt rounds to
            ' 753. The compact branch subtracts only 250, so this taller form is lifted about 30
            ' pixels higher.
            Form1.Top = CInt(VB6.TwipsToPixelsY(ScreenY - 700))
            Form1.Height = 208
            Form1.Width = 520
            ' The command labels start at x = 238, which is exactly the width given below to
            ' Label2, Label4 and Label5. This keeps the buttons flush against the right edge of
            ' the text labels.
            Form1.CmdLabel1.Left = 238
            Form1.CmdLabel2.Left = 283
            Form1.CmdLabel6.Left = 238
            Form1.CmdLabel7.Left = 238
            Form1.CmdLabel8.Left = 238
            Form1.CmdLabel9.Left = 238
            Form1.CmdLabel10.Left = 283
            Form1.CmdLabel1.Top = 148
            Form1.CmdLabel2.Top = 67
            Form1.CmdLabel6.Top = 65
            Form1.CmdLabel7.Top = 87
            Form1.CmdLabel8.Top = 108
            Form1.CmdLabel9.Top = 128
            Form1.CmdLabel10.Top = 90
            ' Label12 to Label20 form a column at x = 298, ordered upward from Label12, with tops
            ' about 19 pixels apart from 4 down to 157. The column sits 15 pixels left of List1 at
            ' 313, and the compact branch keeps the same 15-pixel gap (245 against 260).
            Form1.Label20.Left = 298
            Form1.Label19.Left = 298
            Form1.Label18.Left = 298
            Form1.Label17.Left = 298
            Form1.Label16.Left = 298
            Form1.Label15.Left = 298
            Form1.Label14.Left = 298
            Form1.Label13.Left = 298
            Form1.Label12.Left = 298
            Form1.Label20.Top = 4
            Form1.Label19.Top = 24
            Form1.Label18.Top = 43
            Form1.Label17.Top = 61
            Form1.Label16.Top = 80
            Form1.Label15.Top = 99
            Form1.Label14.Top = 118
            Form1.Label13.Top = 137
            Form1.Label12.Top = 157
            ' List1 fills the right side of the form: 313 + 201 = 514, inside the form width of
            ' 520.
            Form1.List1.Left = 313
            Form1.List1.Height = 190
            Form1.List1.Width = 201
            ' FontChangeSize returns a font like the current one but at the new size, so the
            ' family and style of each control are kept. Only the point size changes between the
            ' layouts: 18 here for the labels and text box, 14 for the list.
            Form1.List1.Font = VB6.FontChangeSize(Form1.List1.Font, 14)
            Form1.CmdLabel6.Width = 45
            Form1.CmdLabel6.Height = 20
            Form1.CmdLabel7.Width = 46
            Form1.CmdLabel7.Height = 20
            Form1.CmdLabel8.Width = 45
            Form1.CmdLabel8.Height = 20
            Form1.CmdLabel9.Width = 45
            Form1.CmdLabel9.Height = 20
            Form1.CmdLabel1.Width = 45
            Form1.CmdLabel1.Height = 20
            Form1.Label2.Width = 238
            Form1.Label2.Height = 35
            Form1.Label2.Font = VB6.FontChangeSize(Form1.Label2.Font, 18)
            Form1.Label2.Top = 140
            Form1.Label5.Width = 238
            Form1.Label5.Height = 55
            Form1.Label5.Font = VB6.FontChangeSize(Form1.Label5.Font, 18)
            Form1.Label5.Top = 84
            Form1.Label4.Width = 238
            Form1.Label4.Height = 26
            Form1.Label4.Font = VB6.FontChangeSize(Form1.Label4.Font, 18)
            Form1.Label4.Top = 59
            ' Only the width and font of Text1 change; its height and position are left to the
            ' form designer.
            Form1.Text1.Width = 286
            Form1.Text1.Font = VB6.FontChangeSize(Form1.Text1.Font, 18)
            Form1.Label1.Left = 287
            Form1.Label3.Left = 287
            Form1.Label6.Left = 287
            Form1.Label7.Left = 287
            Form1.Label8.Left = 287
            ' Label10_0 to Label10_3 share one row at y = 38, spaced 33 to 34 pixels apart. The
            ' compact branch spaces them 27 apart.
            Form1.Label10_0.Top = 38
            Form1.Label10_1.Top = 38
            Form1.Label10_2.Top = 38
            Form1.Label10_3.Top = 38

            Form1.Label10_0.Left = 34
            Form1.Label10_1.Left = 67
            Form1.Label10_2.Left = 100
            Form1.Label10_3.Left = 134
            ' Label9 and Label11 sit on the same row as the Label10 boxes, to their right.
            Form1.Label9.Top = 38
            Form1.Label9.Left = 251
            Form1.Label9.Height = 20
            Form1.Label11.Top = 38
            Form1.Label11.Left = 170
            Form1.Label11.Height = 20

            ' The flag is flipped before focus is restored, so the next call takes the compact
            ' branch whether or not the focus calls below succeed.
            Form1Change = 1
            ' Restores typing to Text1 after the layout change. Setting SelectionStart to the text
            ' length puts the caret after the last character, so new input appends; on empty text
            ' this is 0.
            Form1.Text1.Focus()
            Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
        ElseIf Form1Change = 1 Then
            ' The compact form is 250 twips above ScreenY, about 17 pixels at 15 twips per pixel.
            Form1.Top = CInt(VB6.TwipsToPixelsY(ScreenY - 250))
            Form1.Height = 173
            Form1.Width = 435
            Form1.CmdLabel1.Left = 184
            Form1.CmdLabel2.Left = 224
            Form1.CmdLabel6.Left = 184
            Form1.CmdLabel7.Left = 184
            Form1.CmdLabel8.Left = 184
            Form1.CmdLabel9.Left = 184
            Form1.CmdLabel10.Left = 231
            Form1.CmdLabel1.Top = 116
            Form1.CmdLabel2.Top = 50
            Form1.CmdLabel6.Top = 48
            Form1.CmdLabel7.Top = 64
            Form1.CmdLabel8.Top = 82
            Form1.CmdLabel9.Top = 99
            Form1.CmdLabel10.Top = 69
            ' The compact column steps 15 pixels per label, from 1 to 122, against about 19 in the
            ' larger layout, so all nine still fit in the 173-pixel form height.
            Form1.Label20.Left = 245
            Form1.Label19.Left = 245
            Form1.Label18.Left = 245
            Form1.Label17.Left = 245
            Form1.Label16.Left = 245
            Form1.Label15.Left = 245
            Form1.Label14.Left = 245
            Form1.Label13.Left = 245
            Form1.Label12.Left = 245
            Form1.Label20.Top = 1
            Form1.Label19.Top = 17
            Form1.Label18.Top = 32
            Form1.Label17.Top = 47
            Form1.Label16.Top = 62
            Form1.Label15.Top = 77
            Form1.Label14.Top = 92
            Form1.Label13.Top = 107
            Form1.Label12.Top = 122
            Form1.List1.Left = 260
            Form1.List1.Height = 139
            Form1.List1.Width = 171
            Form1.List1.Font = VB6.FontChangeSize(Form1.List1.Font, 11)
            Form1.CmdLabel6.Width = 41
            Form1.CmdLabel6.Height = 19
            Form1.CmdLabel7.Width = 46
            Form1.CmdLabel7.Height = 19
            Form1.CmdLabel8.Width = 46
            Form1.CmdLabel8.Height = 19
            Form1.CmdLabel9.Width = 46
            Form1.CmdLabel9.Height = 19
            Form1.CmdLabel1.Width = 46
            Form1.CmdLabel1.Height = 19
            ' At 185 wide, these labels end one pixel past the command labels' left edge at 184,
            ' so the two overlap slightly in this layout.
            Form1.Label2.Width = 185
            Form1.Label2.Height = 30
            Form1.Label2.Font = VB6.FontChangeSize(Form1.Label2.Font, 14)
            Form1.Label2.Top = 112
            Form1.Label5.Width = 185
            Form1.Label5.Height = 43
            Form1.Label5.Font = VB6.FontChangeSize(Form1.Label5.Font, 14)
            Form1.Label5.Top = 69
            Form1.Label4.Width = 185
            Form1.Label4.Height = 20
            Form1.Label4.Font = VB6.FontChangeSize(Form1.Label4.Font, 14)
            Form1.Label4.Top = 50

            Form1.Text1.Font = VB6.FontChangeSize(Form1.Text1.Font, 14)
            Form1.Text1.Width = 231
            Form1.Label1.Left = 232
            Form1.Label3.Left = 232
            Form1.Label6.Left = 232
            Form1.Label7.Left = 232
            Form1.Label8.Left = 232
            Form1.Label10_0.Top = 29
            Form1.Label10_1.Top = 29
            Form1.Label10_2.Top = 29
            Form1.Label10_3.Top = 29
            ' The four boxes start at x = 5 here against 34 in the larger layout, so the row also
            ' shifts left, not just tighter.
            Form1.Label10_0.Left = 5
            Form1.Label10_1.Left = 32
            Form1.Label10_2.Left = 59
            Form1.Label10_3.Left = 86
            Form1.Label9.Top = 31
            Form1.Label9.Left = 196
            Form1.Label9.Height = 16
            Form1.Label11.Top = 31
            Form1.Label11.Left = 113
            Form1.Label11.Height = 16
            ' Resetting to 0 makes the next call apply the larger layout again.
            Form1Change = 0
            Form1.Text1.Focus()
            Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
        End If
    End Sub

    ''' <summary>
    ''' Applies the scheme selected by ColorChange, then advances the counter, giving the cycle 0,
    ''' 1, 2, 3, 4, 5 and back to 0. Each scheme sets the back and fore colors of the same eleven
    ''' controls. FromOle reads each hex literal in OLE order, with the low byte as red, so the
    ''' literals are not RGB hex values.
    ''' </summary>
    Public Sub ChangeColor()

        ' Each block ends with Exit Sub because the next If tests the value just assigned. Without
        ' it, one call would run every later scheme in turn and stop on the last one.
        If ColorChange = 0 Then
            Form1.Label10_0.BackColor = System.Drawing.Color.Black
            Form1.Label10_1.BackColor = System.Drawing.Color.Black
            Form1.Label10_2.BackColor = System.Drawing.Color.Black
            Form1.Label10_3.BackColor = System.Drawing.Color.Black
            Form1.Label10_0.ForeColor = System.Drawing.Color.Yellow
            Form1.Label10_1.ForeColor = System.Drawing.Color.Yellow
            Form1.Label10_2.ForeColor = System.Drawing.Color.Yellow
            Form1.Label10_3.ForeColor = System.Drawing.Color.Yellow
            Form1.Label5.BackColor = System.Drawing.Color.Black
            Form1.Label5.ForeColor = System.Drawing.Color.Yellow
            Form1.Label2.BackColor = System.Drawing.Color.Black
            Form1.Label2.ForeColor = System.Drawing.Color.Yellow
            Form1.Label9.BackColor = System.Drawing.Color.Black
            Form1.Label9.ForeColor = System.Drawing.Color.Yellow
            Form1.Label11.BackColor = System.Drawing.Color.Black
            Form1.Label11.ForeColor = System.Drawing.Color.Yellow
            Form1.Label4.BackColor = System.Drawing.Color.Black
            Form1.Label4.ForeColor = System.Drawing.Color.Yellow
            Form1.List1.BackColor = System.Drawing.Color.Black
            Form1.List1.ForeColor = System.Drawing.Color.Yellow
            Form1.Text1.BackColor = System.Drawing.Color.Black
            Form1.Text1.ForeColor = System.Drawing.Color.Yellow
            ' Advancing before the focus calls means a click always moves the cycle on, even if
            ' Text1 cannot take focus.
            ColorChange = 1
            Form1.Text1.Focus()
            Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
            Exit Sub
        End If
        If ColorChange = 1 Then
            ' The form's own background is set only in this scheme. The later schemes do not touch
            ' it, so it keeps this color through schemes 2 to 5. Scheme 0 also leaves it as it is.
            Form1.BackColor = System.Drawing.ColorTranslator.FromOle(&HD5D5D5)
            Form1.Label10_0.BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
            Form1.Label10_1.BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
            Form1.Label10_2.BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
            Form1.Label10_3.BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
            Form1.Label10_0.ForeColor = System.Drawing.Color.Black
            Form1.Label10_1.ForeColor = System.Drawing.Color.Black
            Form1.Label10_2.ForeColor = System.Drawing.Color.Black
            Form1.Label10_3.ForeColor = System.Drawing.Color.Black
            Form1.Label5.BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
            Form1.Label5.ForeColor = System.Drawing.Color.Black
            Form1.Label2.BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
            Form1.Label2.ForeColor = System.Drawing.Color.Black
            Form1.Label9.BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
            Form1.Label9.ForeColor = System.Drawing.Color.Black
            Form1.Label11.BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
            Form1.Label11.ForeColor = System.Drawing.Color.Black
            Form1.Label4.BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
            Form1.Label4.ForeColor = System.Drawing.Color.Black
            ' In this scheme List1 is the only control given a different background from the rest.
            Form1.List1.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFC0)
            Form1.List1.ForeColor = System.Drawing.Color.Black
            Form1.Text1.BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
            Form1.Text1.ForeColor = System.Drawing.Color.Black
            ColorChange = 2
            Form1.Text1.Focus()
            Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
            Exit Sub
        End If
        If ColorChange = 2 Then

            Form1.Label10_0.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFFF)
            Form1.Label10_1.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFFF)
            Form1.Label10_2.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFFF)
            Form1.Label10_3.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFFF)
            Form1.Label10_0.ForeColor = System.Drawing.Color.Black
            Form1.Label10_1.ForeColor = System.Drawing.Color.Black
            Form1.Label10_2.ForeColor = System.Drawing.Color.Black
            Form1.Label10_3.ForeColor = System.Drawing.Color.Black
            Form1.Label5.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFFF)
            Form1.Label5.ForeColor = System.Drawing.Color.Black
            Form1.Label2.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFFF)
            Form1.Label2.ForeColor = System.Drawing.Color.Black
            Form1.Label9.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFFF)
            Form1.Label9.ForeColor = System.Drawing.Color.Black
            Form1.Label11.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFFF)
            Form1.Label11.ForeColor = System.Drawing.Color.Black
            ' From this scheme on, Label4 always gets the same back color, &HFFFF80. This keeps it
            ' distinct from the other controls, which share one scheme color.
            Form1.Label4.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFF80)
            Form1.Label4.ForeColor = System.Drawing.Color.Black
            Form1.List1.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFFF)
            Form1.List1.ForeColor = System.Drawing.Color.Black
            Form1.Text1.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFFF)
            Form1.Text1.ForeColor = System.Drawing.Color.Black
            ColorChange = 3
            Form1.Text1.Focus()
            Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
            Exit Sub
        End If
        If ColorChange = 3 Then
            Form1.Label10_0.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFC0FF)
            Form1.Label10_1.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFC0FF)
            Form1.Label10_2.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFC0FF)
            Form1.Label10_3.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFC0FF)
            Form1.Label10_0.ForeColor = System.Drawing.Color.Black
            Form1.Label10_1.ForeColor = System.Drawing.Color.Black
            Form1.Label10_2.ForeColor = System.Drawing.Color.Black
            Form1.Label10_3.ForeColor = System.Drawing.Color.Black
            Form1.Label5.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFC0FF)
            Form1.Label5.ForeColor = System.Drawing.Color.Black
            Form1.Label2.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFC0FF)
            Form1.Label2.ForeColor = System.Drawing.Color.Black
            Form1.Label9.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFC0FF)
            Form1.Label9.ForeColor = System.Drawing.Color.Black
            Form1.Label11.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFC0FF)
            Form1.Label11.ForeColor = System.Drawing.Color.Black
            Form1.Label4.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFF80)
            Form1.Label4.ForeColor = System.Drawing.Color.Black
            Form1.List1.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFC0FF)
            Form1.List1.ForeColor = System.Drawing.Color.Black
            Form1.Text1.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFC0FF)
            Form1.Text1.ForeColor = System.Drawing.Color.Black
            ColorChange = 4
            Form1.Text1.Focus()
            Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
            Exit Sub
        End If
        ' &HFF00 sets only the second byte, which FromOle reads as green.
        If ColorChange = 4 Then
            Form1.Label10_0.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF00)
            Form1.Label10_1.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF00)
            Form1.Label10_2.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF00)
            Form1.Label10_3.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF00)
            Form1.Label10_0.ForeColor = System.Drawing.Color.Black
            Form1.Label10_1.ForeColor = System.Drawing.Color.Black
            Form1.Label10_2.ForeColor = System.Drawing.Color.Black
            Form1.Label10_3.ForeColor = System.Drawing.Color.Black
            Form1.Label5.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF00)
            Form1.Label5.ForeColor = System.Drawing.Color.Black
            Form1.Label2.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF00)
            Form1.Label2.ForeColor = System.Drawing.Color.Black
            Form1.Label9.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF00)
            Form1.Label9.ForeColor = System.Drawing.Color.Black
            Form1.Label11.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF00)
            Form1.Label11.ForeColor = System.Drawing.Color.Black
            Form1.Label4.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFF80)
            Form1.Label4.ForeColor = System.Drawing.Color.Black
            Form1.List1.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF00)
            Form1.List1.ForeColor = System.Drawing.Color.Black
            Form1.Text1.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF00)
            Form1.Text1.ForeColor = System.Drawing.Color.Black
            ColorChange = 5
            Form1.Text1.Focus()
            Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
            Exit Sub
        End If
        If ColorChange = 5 Then
            Form1.Label10_0.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFC0)
            Form1.Label10_1.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFC0)
            Form1.Label10_2.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFC0)
            Form1.Label10_3.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFC0)
            Form1.Label10_0.ForeColor = System.Drawing.Color.Black
            Form1.Label10_1.ForeColor = System.Drawing.Color.Black
            Form1.Label10_2.ForeColor = System.Drawing.Color.Black
            Form1.Label10_3.ForeColor = System.Drawing.Color.Black
            Form1.Label5.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFC0)
            Form1.Label5.ForeColor = System.Drawing.Color.Black
            Form1.Label2.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFC0)
            Form1.Label2.ForeColor = System.Drawing.Color.Black
            Form1.Label9.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFC0)
            Form1.Label9.ForeColor = System.Drawing.Color.Black
            Form1.Label11.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFC0)
            Form1.Label11.ForeColor = System.Drawing.Color.Black
            Form1.Label4.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFF80)
            Form1.Label4.ForeColor = System.Drawing.Color.Black
            Form1.List1.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFC0)
            Form1.List1.ForeColor = System.Drawing.Color.Black
            Form1.Text1.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFC0)
            Form1.Text1.ForeColor = System.Drawing.Color.Black
            ' Wrapping back to 0 closes the cycle, so the sixth call from the default returns to
            ' the black and yellow scheme.
            ColorChange = 0
            Form1.Text1.Focus()
            Form1.Text1.SelectionStart = Len(Form1.Text1.Text)
            Exit Sub
        End If

    End Sub

End Module

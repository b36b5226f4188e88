' Shows the contents of the form-level array FASTary on Label5 by copying up to its first eighteen
' elements into the separate form fields FASTX1 through FASTX18 and joining them into the label
' text. Xx0 reads FASTary as shared form state, so that array must be filled before the call. The
' call leaves results in two places: the label text, and FASTnum plus the FASTX fields, which
' other form code can read afterwards. Each branch handles one element count, and the last branch
' caps longer arrays at eighteen.
Imports Microsoft.VisualBasic.ControlChars
Imports Microsoft.VisualBasic.Compatibility
Imports System.Security.Cryptography

Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every branch follows the same pattern: for a count N, it assigns FASTX1 through FASTXN from
    ''' indices 0 through N-1 and joins exactly those N fields. Supporting more elements would mean
    ''' adding a field, a branch and one more term in the join.
    ''' </summary>
    Sub Xx0()
        ' UBound gives the highest index, so adding one turns it into an element count; an array
        ' with indices 0 to 4 gives UBound 4 and FASTnum 5. An empty array gives UBound -1, so
        ' FASTnum becomes 0, no branch matches, and Label5 and the FASTX fields keep their earlier
        ' values. If FASTary is Nothing, UBound raises an exception before any field changes.
        FASTnum = UBound(FASTary) : FASTnum += 1
        ' This branch refreshes only FASTX1. FASTX2 onwards still hold whatever an earlier, longer
        ' call left there, so code reading the fields afterwards should rely only on the first
        ' FASTnum of them.
        If FASTnum = 1 Then '1個字時
            FASTX1 = FASTary(0)
            ' The label shows just the first element, converted to text by the & joins used
            ' throughout this method.
            Label5.Text = FASTX1
        ElseIf FASTnum = 2 Then '2個字時
            FASTX1 = FASTary(0)
            FASTX2 = FASTary(1)
            Label5.Text = FASTX1 & FASTX2
        ElseIf FASTnum = 3 Then '3個字時
            FASTX1 = FASTary(0)
            FASTX2 = FASTary(1)
            FASTX3 = FASTary(2)
            Label5.Text = FASTX1 & FASTX2 & FASTX3
        ElseIf FASTnum = 4 Then '4個字時
            FASTX1 = FASTary(0)
            FASTX2 = FASTary(1)
            FASTX3 = FASTary(2)
            FASTX4 = FASTary(3)
            Label5.Text = FASTX1 & FASTX2 & FASTX3 & FASTX4
        ElseIf FASTnum = 5 Then '5個字時
            FASTX1 = FASTary(0)
            FASTX2 = FASTary(1)
            FASTX3 = FASTary(2)
            FASTX4 = FASTary(3)
            FASTX5 = FASTary(4)
            Label5.Text = FASTX1 & FASTX2 & FASTX3 & FASTX4 & FASTX5
        ElseIf FASTnum = 6 Then '6個字時
            FASTX1 = FASTary(0)
            FASTX2 = FASTary(1)
            FASTX3 = FASTary(2)
            FASTX4 = FASTary(3)
            FASTX5 = FASTary(4)
            FASTX6 = FASTary(5)
            ' As in every branch, the join follows index order, so the label text is the array's
            ' elements read from index 0 upward.
            Label5.Text = FASTX1 & FASTX2 & FASTX3 & FASTX4 & FASTX5 & FASTX6
        ElseIf FASTnum = 7 Then '7個字時
            FASTX1 = FASTary(0)
            FASTX2 = FASTary(1)
            FASTX3 = FASTary(2)
            FASTX4 = FASTary(3)
            FASTX5 = FASTary(4)
            FASTX6 = FASTary(5)
            FASTX7 = FASTary(6)
            Label5.Text = FASTX1 & FASTX2 & FASTX3 & FASTX4 & FASTX5 & FASTX6 & FASTX7
        ElseIf FASTnum = 8 Then '8個字時
            FASTX1 = FASTary(0)
            FASTX2 = FASTary(1)
            FASTX3 = FASTary(2)
            FASTX4 = FASTary(3)
            FASTX5 = FASTary(4)
            FASTX6 = FASTary(5)
            FASTX7 = FASTary(6)
            FASTX8 = FASTary(7)
            Label5.Text = FASTX1 & FASTX2 & FASTX3 & FASTX4 & FASTX5 & FASTX6 & FASTX7 & FASTX8
        ElseIf FASTnum = 9 Then '9個字時
            FASTX1 = FASTary(0)
            FASTX2 = FASTary(1)
            FASTX3 = FASTary(2)
            FASTX4 = FASTary(3)
            FASTX5 = FASTary(4)
            FASTX6 = FASTary(5)
            FASTX7 = FASTary(6)
            FASTX8 = FASTary(7)
            FASTX9 = FASTary(8)
            Label5.Text = FASTX1 & FASTX2 & FASTX3 & FASTX4 & FASTX5 & FASTX6 & FASTX7 & FASTX8 & FASTX9
        ElseIf FASTnum = 10 Then '10個字時
            FASTX1 = FASTary(0)
            FASTX2 = FASTary(1)
            FASTX3 = FASTary(2)
            FASTX4 = FASTary(3)
            FASTX5 = FASTary(4)
            FASTX6 = FASTary(5)
            FASTX7 = FASTary(6)
            FASTX8 = FASTary(7)
            FASTX9 = FASTary(8)
            FASTX10 = FASTary(9)
            ' For ten elements, FASTX10 takes index 9, because the field numbers start at 1 and
            ' the array indices start at 0.
            Label5.Text = FASTX1 & FASTX2 & FASTX3 & FASTX4 & FASTX5 & FASTX6 & FASTX7 & FASTX8 & FASTX9 & FASTX10
        ElseIf FASTnum = 11 Then '11個字時
            FASTX1 = FASTary(0)
            FASTX2 = FASTary(1)
            FASTX3 = FASTary(2)
            FASTX4 = FASTary(3)
            FASTX5 = FASTary(4)
            FASTX6 = FASTary(5)
            FASTX7 = FASTary(6)
            FASTX8 = FASTary(7)
            FASTX9 = FASTary(8)
            FASTX10 = FASTary(9)
            FASTX11 = FASTary(10)
            Label5.Text = FASTX1 & FASTX2 & FASTX3 & FASTX4 & FASTX5 & FASTX6 & FASTX7 & FASTX8 & FASTX9 & FASTX10 & FASTX11
        ElseIf FASTnum = 12 Then '12個字時
            FASTX1 = FASTary(0)
            FASTX2 = FASTary(1)
            FASTX3 = FASTary(2)
            FASTX4 = FASTary(3)
            FASTX5 = FASTary(4)
            FASTX6 = FASTary(5)
            FASTX7 = FASTary(6)
            FASTX8 = FASTary(7)
            FASTX9 = FASTary(8)
            FASTX10 = FASTary(9)
            FASTX11 = FASTary(10)
            FASTX12 = FASTary(11)
            Label5.Text = FASTX1 & FASTX2 & FASTX3 & FASTX4 & FASTX5 & FASTX6 & FASTX7 & FASTX8 & FASTX9 & FASTX10 & FASTX11 & FASTX12
        ElseIf FASTnum = 13 Then '13個字時
            FASTX1 = FASTary(0)
            FASTX2 = FASTary(1)
            FASTX3 = FASTary(2)
            FASTX4 = FASTary(3)
            FASTX5 = FASTary(4)
            FASTX6 = FASTary(5)
            FASTX7 = FASTary(6)
            FASTX8 = FASTary(7)
            FASTX9 = FASTary(8)
            FASTX10 = FASTary(9)
            FASTX11 = FASTary(10)
            FASTX12 = FASTary(11)
            FASTX13 = FASTary(12)
            ' A thirteen-element array fills FASTX1 through FASTX13. FASTX14 through FASTX18 are
            ' left untouched and do not reach the label.
            Label5.Text = FASTX1 & FASTX2 & FASTX3 & FASTX4 & FASTX5 & FASTX6 & FASTX7 & FASTX8 & FASTX9 & FASTX10 & FASTX11 & FASTX12 & FASTX13
        ElseIf FASTnum = 14 Then '14個字時
            FASTX1 = FASTary(0)
            FASTX2 = FASTary(1)
            FASTX3 = FASTary(2)
            FASTX4 = FASTary(3)
            FASTX5 = FASTary(4)
            FASTX6 = FASTary(5)
            FASTX7 = FASTary(6)
            FASTX8 = FASTary(7)
            FASTX9 = FASTary(8)
            FASTX10 = FASTary(9)
            FASTX11 = FASTary(10)
            FASTX12 = FASTary(11)
            FASTX13 = FASTary(12)
            FASTX14 = FASTary(13)
            Label5.Text = FASTX1 & FASTX2 & FASTX3 & FASTX4 & FASTX5 & FASTX6 & FASTX7 & FASTX8 & FASTX9 & FASTX10 & FASTX11 & FASTX12 & FASTX13 & FASTX14
        ElseIf FASTnum = 15 Then '15個字時
            FASTX1 = FASTary(0)
            FASTX2 = FASTary(1)
            FASTX3 = FASTary(2)
            FASTX4 = FASTary(3)
            FASTX5 = FASTary(4)
            FASTX6 = FASTary(5)
            FASTX7 = FASTary(6)
            FASTX8 = FASTary(7)
            FASTX9 = FASTary(8)
            FASTX10 = FASTary(9)
            FASTX11 = FASTary(10)
            FASTX12 = FASTary(11)
            FASTX13 = FASTary(12)
            FASTX14 = FASTary(13)
            FASTX15 = FASTary(14)
            Label5.Text = FASTX1 & FASTX2 & FASTX3 & FASTX4 & FASTX5 & FASTX6 & FASTX7 & FASTX8 & FASTX9 & FASTX10 & FASTX11 & FASTX12 & FASTX13 & FASTX14 & FASTX15
        ElseIf FASTnum = 16 Then '16個字時
            FASTX1 = FASTary(0)
            FASTX2 = FASTary(1)
            FASTX3 = FASTary(2)
            FASTX4 = FASTary(3)
            FASTX5 = FASTary(4)
            FASTX6 = FASTary(5)
            FASTX7 = FASTary(6)
            FASTX8 = FASTary(7)
            FASTX9 = FASTary(8)
            FASTX10 = FASTary(9)
            FASTX11 = FASTary(10)
            FASTX12 = FASTary(11)
            FASTX13 = FASTary(12)
            FASTX14 = FASTary(13)
            FASTX15 = FASTary(14)
            FASTX16 = FASTary(15)
            Label5.Text = FASTX1 & FASTX2 & FASTX3 & FASTX4 & FASTX5 & FASTX6 & FASTX7 & FASTX8 & FASTX9 & FASTX10 & FASTX11 & FASTX12 & FASTX13 & FASTX14 & FASTX15 & FASTX16
        ElseIf FASTnum = 17 Then '17個字時
            FASTX1 = FASTary(0)
            FASTX2 = FASTary(1)
            FASTX3 = FASTary(2)
            FASTX4 = FASTary(3)
            FASTX5 = FASTary(4)
            FASTX6 = FASTary(5)
            FASTX7 = FASTary(6)
            FASTX8 = FASTary(7)
            FASTX9 = FASTary(8)
            FASTX10 = FASTary(9)
            FASTX11 = FASTary(10)
            FASTX12 = FASTary(11)
            FASTX13 = FASTary(12)
            FASTX14 = FASTary(13)
            FASTX15 = FASTary(14)
            FASTX16 = FASTary(15)
            FASTX17 = FASTary(16)
            Label5.Text = FASTX1 & FASTX2 & FASTX3 & FASTX4 & FASTX5 & FASTX6 & FASTX7 & FASTX8 & FASTX9 & FASTX10 & FASTX11 & FASTX12 & FASTX13 & FASTX14 & FASTX15 & FASTX16 & FASTX17
        ElseIf FASTnum >= 18 Then '18個字時
            FASTX1 = FASTary(0)
            FASTX2 = FASTary(1)
            FASTX3 = FASTary(2)
            FASTX4 = FASTary(3)
            FASTX5 = FASTary(4)
            FASTX6 = FASTary(5)
            FASTX7 = FASTary(6)
            FASTX8 = FASTary(7)
            FASTX9 = FASTary(8)
            FASTX10 = FASTary(9)
            FASTX11 = FASTary(10)
            FASTX12 = FASTary(11)
            FASTX13 = FASTary(12)
            FASTX14 = FASTary(13)
            FASTX15 = FASTary(14)
            FASTX16 = FASTary(15)
            FASTX17 = FASTary(16)
            FASTX18 = FASTary(17)
            ' This eighteen-term join is the longest text Xx0 can put on Label5, whatever the
            ' array's length.
            Label5.Text = FASTX1 & FASTX2 & FASTX3 & FASTX4 & FASTX5 & FASTX6 & FASTX7 & FASTX8 & FASTX9 & FASTX10 & FASTX11 & FASTX12 & FASTX13 & FASTX14 & FASTX15 & FASTX16 & FASTX17 & FASTX18
        End If
    End Sub

End Class

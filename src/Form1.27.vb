' Displays the first N entries of FASTary in Label5, where N is the number in each XxN routine
' name. Each routine copies those entries into the fields FASTX1 through FASTXN, sets every higher
' field up to FASTX18 to a single space, then joins only the copied fields into the label text.
' The fields keep their values between calls, so whichever XxN runs last decides what they hold.
' FASTary must already hold at least N entries, counted from index 0.
Partial Friend Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Together with FASTX1, these fields form an 18-slot buffer, and every XxN routine writes
    ''' every slot on each call.
    ''' </summary>
    Dim FASTX2 As String
    Dim FASTX3 As String
    Dim FASTX4 As String
    Dim FASTX5 As String
    Dim FASTX6 As String
    Dim FASTX7 As String
    Dim FASTX8 As String
    Dim FASTX9 As String
    Dim FASTX10 As String
    Dim FASTX11 As String
    Dim FASTX12 As String
    Dim FASTX13 As String
    Dim FASTX14 As String
    Dim FASTX15 As String
    Dim FASTX16 As String
    Dim FASTX17 As String
    Dim FASTX18 As String
    ''' <summary>
    ''' Uses 17 slots. For example, if each of FASTary(0) through FASTary(16) holds one character,
    ''' Label5 shows 17 characters.
    ''' </summary>
    Public Sub Xx17()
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
        ' Only FASTX18 is padded. The padding space never reaches the label, because the join
        ' below stops at FASTX17.
        FASTX18 = " "
        ' Entries are joined with no separator, so each entry's own length sets where the next one
        ' starts in the label.
        Label5.Text = FASTX1 & FASTX2 & FASTX3 & FASTX4 & FASTX5 & FASTX6 & FASTX7 & FASTX8 & FASTX9 & FASTX10 & FASTX11 & FASTX12 & FASTX13 & FASTX14 & FASTX15 & FASTX16 & FASTX17
    End Sub
    ''' <summary>
    ''' Uses 16 slots. Two trailing slots are padded with spaces.
    ''' </summary>
    Public Sub Xx16()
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
        ' Overwrites any FASTX17 value left by Xx17, so only FASTX1 through FASTX16 reflect this
        ' call.
        FASTX17 = " "
        FASTX18 = " "
        Label5.Text = FASTX1 & FASTX2 & FASTX3 & FASTX4 & FASTX5 & FASTX6 & FASTX7 & FASTX8 & FASTX9 & FASTX10 & FASTX11 & FASTX12 & FASTX13 & FASTX14 & FASTX15 & FASTX16
    End Sub
    ''' <summary>
    ''' Uses 15 slots. Three trailing slots are padded with spaces.
    ''' </summary>
    Public Sub Xx15()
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
        FASTX16 = " "
        FASTX17 = " "
        FASTX18 = " "
        Label5.Text = FASTX1 & FASTX2 & FASTX3 & FASTX4 & FASTX5 & FASTX6 & FASTX7 & FASTX8 & FASTX9 & FASTX10 & FASTX11 & FASTX12 & FASTX13 & FASTX14 & FASTX15
    End Sub
    ''' <summary>
    ''' Uses 14 slots. Four trailing slots are padded with spaces.
    ''' </summary>
    Public Sub Xx14()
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
        FASTX15 = " "
        FASTX16 = " "
        FASTX17 = " "
        FASTX18 = " "
        Label5.Text = FASTX1 & FASTX2 & FASTX3 & FASTX4 & FASTX5 & FASTX6 & FASTX7 & FASTX8 & FASTX9 & FASTX10 & FASTX11 & FASTX12 & FASTX13 & FASTX14
    End Sub
    ''' <summary>
    ''' Uses 13 slots. Five trailing slots are padded with spaces.
    ''' </summary>
    Public Sub Xx13()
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
        FASTX14 = " "
        FASTX15 = " "
        FASTX16 = " "
        FASTX17 = " "
        FASTX18 = " "
        Label5.Text = FASTX1 & FASTX2 & FASTX3 & FASTX4 & FASTX5 & FASTX6 & FASTX7 & FASTX8 & FASTX9 & FASTX10 & FASTX11 & FASTX12 & FASTX13
    End Sub
    ''' <summary>
    ''' Uses 12 slots, the fewest of these routines. FASTary(0) through FASTary(11) fill FASTX1
    ''' through FASTX12.
    ''' </summary>
    Public Sub Xx12()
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
        ' Slots 13 through 18 are padded here, so six spaces are set, and none of them is
        ' displayed.
        FASTX13 = " "
        FASTX14 = " "
        FASTX15 = " "
        FASTX16 = " "
        FASTX17 = " "
        FASTX18 = " "
        ' If the entries are "A" through "L", the label reads "ABCDEFGHIJKL".
        Label5.Text = FASTX1 & FASTX2 & FASTX3 & FASTX4 & FASTX5 & FASTX6 & FASTX7 & FASTX8 & FASTX9 & FASTX10 & FASTX11 & FASTX12
    End Sub
End Class

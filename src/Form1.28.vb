' Copies a leading part of the late-bound array FASTary into the slot fields FASTX1 to FASTX18 and
' shows that part joined together in Label5. Each XxN method copies elements 0 to N-1 into FASTX1
' to FASTXN. It then sets every remaining slot up to FASTX18 to a single space, so values from an
' earlier, longer call do not linger. FASTary must be filled before any XxN runs and must hold at
' least N elements. The spaces are kept in the fields but never appear in Label5.Text.
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Declared As Object, so each FASTary(i) lookup is resolved by late binding at run time.
	''' Reading past its end, or reading it while it is still Nothing, fails at run time.
	''' </summary>
	Dim FASTary As Object

	''' <summary>
	''' Eleven-element case: slots 12 to 18 are blanked, and Label5 shows elements 0 to 10 joined
	''' with no separator.
	''' </summary>
	Sub Xx11()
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
		FASTX12 = " "
		FASTX13 = " "
		FASTX14 = " "
		FASTX15 = " "
		FASTX16 = " "
		FASTX17 = " "
		FASTX18 = " "
		Label5.Text = FASTX1 & FASTX2 & FASTX3 & FASTX4 & FASTX5 & FASTX6 & FASTX7 & FASTX8 & FASTX9 & FASTX10 & FASTX11
	End Sub
	Sub Xx10()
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
		FASTX11 = " "
		FASTX12 = " "
		FASTX13 = " "
		FASTX14 = " "
		FASTX15 = " "
		FASTX16 = " "
		FASTX17 = " "
		FASTX18 = " "
		Label5.Text = FASTX1 & FASTX2 & FASTX3 & FASTX4 & FASTX5 & FASTX6 & FASTX7 & FASTX8 & FASTX9 & FASTX10
	End Sub
	Sub Xx9()
		FASTX1 = FASTary(0)
		FASTX2 = FASTary(1)
		FASTX3 = FASTary(2)
		FASTX4 = FASTary(3)
		FASTX5 = FASTary(4)
		FASTX6 = FASTary(5)
		FASTX7 = FASTary(6)
		FASTX8 = FASTary(7)
		FASTX9 = FASTary(8)
		FASTX10 = " "
		FASTX11 = " "
		FASTX12 = " "
		FASTX13 = " "
		FASTX14 = " "
		FASTX15 = " "
		FASTX16 = " "
		FASTX17 = " "
		FASTX18 = " "
		Label5.Text = FASTX1 & FASTX2 & FASTX3 & FASTX4 & FASTX5 & FASTX6 & FASTX7 & FASTX8 & FASTX9
	End Sub
	Sub Xx8()
		FASTX1 = FASTary(0)
		FASTX2 = FASTary(1)
		FASTX3 = FASTary(2)
		FASTX4 = FASTary(3)
		FASTX5 = FASTary(4)
		FASTX6 = FASTary(5)
		FASTX7 = FASTary(6)
		FASTX8 = FASTary(7)
		FASTX9 = " "
		FASTX10 = " "
		FASTX11 = " "
		FASTX12 = " "
		FASTX13 = " "
		FASTX14 = " "
		FASTX15 = " "
		FASTX16 = " "
		FASTX17 = " "
		FASTX18 = " "
		Label5.Text = FASTX1 & FASTX2 & FASTX3 & FASTX4 & FASTX5 & FASTX6 & FASTX7 & FASTX8
	End Sub
	Sub Xx7()
		FASTX1 = FASTary(0)
		FASTX2 = FASTary(1)
		FASTX3 = FASTary(2)
		FASTX4 = FASTary(3)
		FASTX5 = FASTary(4)
		FASTX6 = FASTary(5)
		FASTX7 = FASTary(6)
		FASTX8 = " "
		FASTX9 = " "
		FASTX10 = " "
		FASTX11 = " "
		FASTX12 = " "
		FASTX13 = " "
		FASTX14 = " "
		FASTX15 = " "
		FASTX16 = " "
		FASTX17 = " "
		FASTX18 = " "
		Label5.Text = FASTX1 & FASTX2 & FASTX3 & FASTX4 & FASTX5 & FASTX6 & FASTX7
	End Sub
	''' <summary>
	''' Six-element case. The blanking lines must cover every slot from 7 to 18, or a slot keeps its
	''' earlier value.
	''' </summary>
	Sub Xx6()
		FASTX1 = FASTary(0)
		FASTX2 = FASTary(1)
		FASTX3 = FASTary(2)
		FASTX4 = FASTary(3)
		FASTX5 = FASTary(4)
		FASTX6 = FASTary(5)
		FASTX7 = " "
		FASTX8 = " "
		FASTX9 = " "
		FASTX10 = " "
		FASTX11 = " "
		FASTX12 = " "
		FASTX13 = " "
		FASTX14 = " "
		FASTX15 = " "
		FASTX16 = " "
		FASTX17 = " "
		FASTX18 = " "
		Label5.Text = FASTX1 & FASTX2 & FASTX3 & FASTX4 & FASTX5 & FASTX6
	End Sub
	Sub Xx5()
		FASTX1 = FASTary(0)
		FASTX2 = FASTary(1)
		FASTX3 = FASTary(2)
		FASTX4 = FASTary(3)
		FASTX5 = FASTary(4)
		FASTX6 = " "
		FASTX7 = " "
		FASTX8 = " "
		FASTX9 = " "
		FASTX10 = " "
		FASTX11 = " "
		FASTX12 = " "
		FASTX13 = " "
		FASTX14 = " "
		FASTX15 = " "
		FASTX16 = " "
		FASTX17 = " "
		FASTX18 = " "
		Label5.Text = FASTX1 & FASTX2 & FASTX3 & FASTX4 & FASTX5
	End Sub
	Sub Xx4()
		FASTX1 = FASTary(0)
		FASTX2 = FASTary(1)
		FASTX3 = FASTary(2)
		FASTX4 = FASTary(3)
		FASTX5 = " "
		FASTX6 = " "
		FASTX7 = " "
		FASTX8 = " "
		FASTX9 = " "
		FASTX10 = " "
		FASTX11 = " "
		FASTX12 = " "
		FASTX13 = " "
		FASTX14 = " "
		FASTX15 = " "
		FASTX16 = " "
		FASTX17 = " "
		FASTX18 = " "
		Label5.Text = FASTX1 & FASTX2 & FASTX3 & FASTX4
	End Sub
	''' <summary>
	''' Suppose FASTary holds "A", "B", "C", "D". Xx3 sets FASTX1 to FASTX3 to "A", "B", "C" and
	''' FASTX4 to FASTX18 to spaces, and Label5 reads "ABC"; the fourth element is ignored.
	''' </summary>
	Sub Xx3()
		FASTX1 = FASTary(0)
		FASTX2 = FASTary(1)
		FASTX3 = FASTary(2)
		FASTX4 = " "
		FASTX5 = " "
		FASTX6 = " "
		FASTX7 = " "
		FASTX8 = " "
		FASTX9 = " "
		FASTX10 = " "
		FASTX11 = " "
		FASTX12 = " "
		FASTX13 = " "
		FASTX14 = " "
		FASTX15 = " "
		FASTX16 = " "
		FASTX17 = " "
		FASTX18 = " "
		Label5.Text = FASTX1 & FASTX2 & FASTX3
	End Sub
	Sub Xx2()
		FASTX1 = FASTary(0)
		FASTX2 = FASTary(1)
		FASTX3 = " "
		FASTX4 = " "
		FASTX5 = " "
		FASTX6 = " "
		FASTX7 = " "
		FASTX8 = " "
		FASTX9 = " "
		FASTX10 = " "
		FASTX11 = " "
		FASTX12 = " "
		FASTX13 = " "
		FASTX14 = " "
		FASTX15 = " "
		FASTX16 = " "
		FASTX17 = " "
		FASTX18 = " "
		Label5.Text = FASTX1 & FASTX2
	End Sub
	''' <summary>
	''' Single-element case: only index 0 is read, and every other slot becomes a space.
	''' </summary>
	Sub Xx1()
		FASTX1 = FASTary(0)
		FASTX2 = " "
		FASTX3 = " "
		FASTX4 = " "
		FASTX5 = " "
		FASTX6 = " "
		FASTX7 = " "
		FASTX8 = " "
		FASTX9 = " "
		FASTX10 = " "
		FASTX11 = " "
		FASTX12 = " "
		FASTX13 = " "
		FASTX14 = " "
		FASTX15 = " "
		FASTX16 = " "
		FASTX17 = " "
		FASTX18 = " "
		Label5.Text = FASTX1
	End Sub
End Class

' Sets up and drives the main window of the input form. Load resets the shared key-state
' variables, runs the setup routines, places the window low and centred on the primary screen, and
' fills the word datasets. It then sets LoadStart_Hide so that the first Activated event reads
' KL.ini, applies its switches and hides the window. Every later change to Text1 clears the same
' key state again and updates the character count shown in Label9.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6.Support
Imports System.Runtime.InteropServices.Marshal


Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

#Region "   +++++++++++++++++Api+++++++++++++++++++++++++++++"


#End Region

#Region "   +++++++++++++++++宣告++++++++++++++++++++++++++++"




#End Region

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。

    Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load


        Dim retValue As Integer

        hByte = &H11 '  高字節
        lByte = &H31  '  低字節
        ' CStr(&H31) gives "49", and LSet pads it with spaces to hByte characters: 2 digits plus
        ' 15 spaces makes 17.
        ii = LSet(CStr(lByte), hByte)

        Dim hotKeyValue As Integer = CInt(ii)

        '  改變Ctrl+1熱鍵(CTRL+A)
        retValue = SendMessage(Me.Handle.ToInt32, WM_SETHOTKEY, &H231, 0)
        If retValue <> 1 And retValue <> 2 Then
        End If

        Label3.BackColor = System.Drawing.Color.Gold

        ' Load and Text1_TextChanged set these key-state variables to the same starting values, so
        ' both paths begin from one state.
        KeyX1 = "空"
        KeyX2 = "空"
        KeyX3 = "空"
        KeyX4 = "空"

        KEYXA = "空"

        CMPTIME = "平常"

        T1 = 0
        ManyCallExit = 0
        CWORD9 = "  "
        cmpENTER = "  "

        LastKEYcmp = 0

        Keyin2th = 0

        EDITxx = 0


        ' The SetAtr routines and then the SetAtrLess routines run before the screen position and
        ' the dataset fills.
        Call SetAtr1()
        Call SetAtr2()
        Call SetAtr3()
        Call SetAtr4()
        Call SetAtr5()
        Call SetAtr6()
        Call SetAtr7()
        Call SetCall()
        Call SetAtrLess1()
        Call SetAtrLess2()
        Call SetAtrLess3()
        Call SetAtrLess4()
        Call SetAtrLess5()
        Call SetAtrLess6()
        Call SetAtrLess7()

        ' The window goes 2300 twips left of the screen's centre and 3100 twips above its bottom.
        ' For example, at 15 twips per pixel a 1920×1080 screen gives 28800\2−2300 = 12100 twips
        ' across and 16200−3100 = 13100 twips down, about 806 and 873 pixels after the conversion
        ' below.
        ScreenX = ((VB6.PixelsToTwipsX(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width)) \ 2) - 2300
        ScreenY = (VB6.PixelsToTwipsY(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height)) - 3100

        Me.Top = VB6.TwipsToPixelsY(ScreenY)
        Me.Left = VB6.TwipsToPixelsX(ScreenX)

        Me.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0C0)

        Call ToggleNumLock(True)

        Call SetList()

        START_List = 1

        ' All five TableAdapter fills finish before SetList2, SetList5_4ch and the SetListBox
        ' calls run.
        Me.二字詞TableAdapter.Fill(Me.選擇詞句記錄檔DataSet.二字詞)
        Me.三_四字詞TableAdapter.Fill(Me.選擇詞句記錄檔DataSet._三_四字詞)

        Me.二字詞TableAdapter1.Fill(Me.狂龍自訂詞庫DataSet.二字詞)
        Me.三四字詞TableAdapter.Fill(Me.狂龍自訂詞庫DataSet.三四字詞)
        Me.五至九字詞TableAdapter.Fill(Me.狂龍自訂詞庫DataSet.五至九字詞)

        Call SetList2()
        Call SetList5_4ch()

        Call SetListBox1()
        Call SetListBox3()
        Call SetListBox5()

        Call Set_Big5()

        Text_Bak_String = ""

        ' Pending window messages are processed before the label and list colours are reset.
        Call System.Windows.Forms.Application.DoEvents()

        Me.CmdLabel6.ForeColor = System.Drawing.Color.Black
        Me.CmdLabel7.ForeColor = System.Drawing.Color.Black
        Me.CmdLabel8.ForeColor = System.Drawing.Color.Black
        Me.CmdLabel9.ForeColor = System.Drawing.Color.Black
        Me.CmdLabel1.ForeColor = System.Drawing.Color.Black
        Me.CmdLabel2.ForeColor = System.Drawing.Color.Black
        Me.CmdLabel10.ForeColor = System.Drawing.Color.Black
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Text1.ForeColor = System.Drawing.Color.Black
        Me.Label10_0.ForeColor = System.Drawing.Color.Black
        Me.Label10_1.ForeColor = System.Drawing.Color.Black
        Me.Label10_2.ForeColor = System.Drawing.Color.Black
        Me.Label10_3.ForeColor = System.Drawing.Color.Black
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.List1.ForeColor = System.Drawing.Color.Black

        ' This flag makes the first Activated event do the one-time KL.ini setup and hide the
        ' form, instead of only moving the caret.
        LoadStart_Hide = 1

    End Sub

    Private Sub Form1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        If LoadStart_Hide = 1 Then

            '開啟相關設定
            KL_INI_FileName = System.Windows.Forms.Application.StartupPath & "\KL.ini"
            ' Dir returns an empty string when KL.ini is absent, so the file is skipped and the
            ' values set during Load stay in effect.
            If VB.Dir(KL_INI_FileName) <> "" Then
                KL_INI_FileNumber1 = FreeFile()
                FileOpen(KL_INI_FileNumber1, KL_INI_FileName, OpenMode.Input)


                ' Each line must exactly match one of the strings below, spaces around "="
                ' included. Lines that match nothing are ignored, and a later line for the same
                ' switch overrides an earlier one.
                Do While Not EOF(KL_INI_FileNumber1)
                    KL_INI_LineStr1 = LineInput(KL_INI_FileNumber1)

                    If KL_INI_LineStr1 <> "" Then

                        If KL_INI_LineStr1 = "過濾不常用字 = 開啟" Then
                            DATALESS_cmp = 1
                        End If

                        If KL_INI_LineStr1 = "過濾不常用字 = 關閉" Then
                            DATALESS_cmp = 0
                        End If
                        '-----------------------------------------------------選擇詞庫顯示區
                        If KL_INI_LineStr1 = "選擇詞庫顯示區 = 開啟" Then
                            ' When the switch is on, Label17 is painted GreenYellow. When it is
                            ' off, Label17 takes Label12's colour, so the label shows the switch
                            ' state.
                            Ctrl_NumPad_Change_cmp = 1
                            Me.Label17.BackColor = System.Drawing.Color.GreenYellow
                        End If

                        If KL_INI_LineStr1 = "選擇詞庫顯示區 = 關閉" Then
                            Ctrl_NumPad_Change_cmp = 0
                            Me.Label17.BackColor = Me.Label12.BackColor
                        End If
                        '-----------------------------------------------------搜尋選擇詞
                        If KL_INI_LineStr1 = "搜尋選擇詞句 = 開啟" Then
                            Find_Select_Word_MDB_cmp = 1
                            Me.Label13.BackColor = System.Drawing.Color.GreenYellow
                        End If

                        If KL_INI_LineStr1 = "搜尋選擇詞句 = 關閉" Then
                            Find_Select_Word_MDB_cmp = 0
                            Me.Label13.BackColor = Me.Label12.BackColor
                        End If
                        '-----------------------------------------------------搜尋二字詞
                        If KL_INI_LineStr1 = "搜尋二字詞 = 開啟" Then
                            ' This switch is inverted: "開啟" clears STOP_List_ch2 and "關閉" sets it
                            ' to 1, and Label19 turns Gold only in the off case.
                            STOP_List_ch2 = 0
                            Me.Label19.BackColor = Me.Label12.BackColor
                        End If

                        If KL_INI_LineStr1 = "搜尋二字詞 = 關閉" Then
                            STOP_List_ch2 = 1
                            Me.Label19.BackColor = System.Drawing.Color.Gold
                        End If
                        '------------------------------------------
                        If KL_INI_LineStr1 = "保持在視窗最上層 = 開啟" Then
                            Me.TopMost = True
                        End If

                        If KL_INI_LineStr1 = "保持在視窗最上層 = 關閉" Then
                            Me.TopMost = False
                        End If
                        '------------------------------------------
                    End If


                Loop
                FileClose(KL_INI_FileNumber1)
                '----------------------------------------------------------------------------------
            End If

            ' The flag is cleared before the form is hidden, so a later activation skips the file
            ' and goes straight to the caret move below.
            LoadStart_Hide = 0
            Me.Visible = False
            ' Form_Load_OK is set only here, after the settings are applied and the window is
            ' hidden, not in Load itself.
            Form_Load_OK = 1

            Exit Sub

        End If

        ' On every activation after the first, the caret goes to the end of Text1's text.
        Me.Text1.SelectionStart = Len(Me.Text1.Text)

    End Sub

    Private Sub Text1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.Enter
        ' NumLock is switched on each time Text1 gets focus, as well as once during Load.
        Call ToggleNumLock(True)
    End Sub

    Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged

        ' While EDITxx is 0, every change puts the caret at the end and makes Text1 read-only.
        ' This step is skipped when EDITxx is non-zero.
        If EDITxx = 0 Then
            Me.Text1.SelectionStart = Len(Me.Text1.Text)
            Me.Text1.ReadOnly = True
        End If

        CMPTIME = "平常"
        Me.Label10_0.Text = "  "
        Me.Label10_1.Text = "  "
        Me.Label10_2.Text = "  "
        Me.Label10_3.Text = "  "
        Me.Label2.Text = "  "

        KeyX1 = "空"
        KeyX2 = "空"
        KeyX3 = "空"
        KeyX4 = "空"

        KEYXA = "空"

        CWORD9 = "  "

        T1 = 0

        cmpENTER = "  "

        LastKEYcmp = 0

        ManyCallExit = 0

        Keyin2th = 0

        ' Besides the state cleared in Load, a text change also resets CharRepeatCmp,
        ' Press_K_Two_cmp and KLDB_Find_OK_cmp.
        CharRepeatCmp = 0

        Press_K_Two_cmp = 0

        KLDB_Find_OK_cmp = 0

        ' When BackSpace1 flags the change, the count is lowered by one instead of recounted, and
        ' the flag is consumed. A count that is already 0 becomes 1 rather than going negative.
        If BackSpace1 = 1 Then
            BackSpace1 = 0

            If TypeWord = 0 Then
                TypeWord = 1
                Me.Label9.Text = CStr(TypeWord) & "字"
            Else
                TypeWord = TypeWord - 1
                Me.Label9.Text = CStr(TypeWord) & "字"
            End If

        Else
            ' Otherwise the count is the full text length. For example, three characters in Text1
            ' show "3字".
            TypeWord = Len(Text1.Text)
            Me.Label9.Text = CStr(TypeWord) & "字"
        End If

    End Sub

End Class

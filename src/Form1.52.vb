' Maps a just-typed character held in FAST to a list of follow-up characters or phrase endings.
' That list is stored in FASTary and handed to Xx0. X24 and X25 form a chain: X24 tests its keys
' in order and stops at the first match, otherwise it calls X25. X25 tests one more key and,
' failing that, sets Label5 to a single space. The remaining routines share the DATAXX field: each
' sets it to one data table, calls W01, and then shows CWORD9 in Label2.
Imports Microsoft.VisualBasic.Compatibility

Partial Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each test compares the whole of FAST with one character by string equality, so only an exact
    ''' match hits. An empty or Nothing FAST matches no key, since VB compares Nothing as an empty
    ''' string, and falls through to X25. On a match the literal array replaces FASTary and Xx0 is
    ''' called. Exit Sub then ends the chain, so later keys and X25 are skipped.
    ''' </summary>
    Public Sub X24()
        '造詞按鍵頻率化排列
        If FAST = "籲" Then FASTary = New Object() {"請"} : Xx0() : Exit Sub
        ' Xx0 receives FASTary in the order written here, and the heading comment says candidates
        ' are arranged by frequency. Inserting a candidate therefore means choosing its position,
        ' because that shifts the index of every entry after it.
        If FAST = "伎" Then FASTary = New Object() {"倆"} : Xx0() : Exit Sub
        If FAST = "庄" Then FASTary = New Object() {"子"} : Xx0() : Exit Sub
        If FAST = "扞" Then FASTary = New Object() {"格"} : Xx0() : Exit Sub
        ' A candidate may be several characters long. Here FASTary(0) is a three-character tail
        ' that, after the key, completes a four-character phrase.
        If FAST = "忐" Then FASTary = New Object() {"忑不安"} : Xx0() : Exit Sub
        ' A key can list itself as its candidate, so choosing it yields the same character twice
        ' in a row.
        If FAST = "忡" Then FASTary = New Object() {"忡"} : Xx0() : Exit Sub
        If FAST = "忤" Then FASTary = New Object() {"逆"} : Xx0() : Exit Sub
        If FAST = "芎" Then FASTary = New Object() {"林"} : Xx0() : Exit Sub
        If FAST = "佼" Then FASTary = New Object() {"佼者"} : Xx0() : Exit Sub
        ' For example, FAST = "侄" gives a two-element FASTary, with index 0 "子" and index 1 "女".
        ' Xx0 is then called with that array in place.
        If FAST = "侄" Then FASTary = New Object() {"子", "女"} : Xx0() : Exit Sub
        If FAST = "囹" Then FASTary = New Object() {"圄"} : Xx0() : Exit Sub
        If FAST = "岬" Then FASTary = New Object() {"角"} : Xx0() : Exit Sub
        If FAST = "怦" Then FASTary = New Object() {"然", "怦"} : Xx0() : Exit Sub
        If FAST = "戔" Then FASTary = New Object() {"戔"} : Xx0() : Exit Sub
        If FAST = "戽" Then FASTary = New Object() {"斗"} : Xx0() : Exit Sub
        If FAST = "狒" Then FASTary = New Object() {"狒"} : Xx0() : Exit Sub
        If FAST = "邯" Then FASTary = New Object() {"鄲學步"} : Xx0() : Exit Sub
        If FAST = "厘" Then FASTary = New Object() {"米"} : Xx0() : Exit Sub
        If FAST = "哆" Then FASTary = New Object() {"嗦"} : Xx0() : Exit Sub
        If FAST = "枷" Then FASTary = New Object() {"鎖"} : Xx0() : Exit Sub
        If FAST = "炷" Then FASTary = New Object() {"香"} : Xx0() : Exit Sub
        If FAST = "珂" Then FASTary = New Object() {"羅版"} : Xx0() : Exit Sub
        If FAST = "砒" Then FASTary = New Object() {"霜"} : Xx0() : Exit Sub
        If FAST = "挹" Then FASTary = New Object() {"注"} : Xx0() : Exit Sub
        If FAST = "桉" Then FASTary = New Object() {"樹"} : Xx0() : Exit Sub
        If FAST = "桎" Then FASTary = New Object() {"梏"} : Xx0() : Exit Sub
        If FAST = "浣" Then FASTary = New Object() {"熊"} : Xx0() : Exit Sub
        If FAST = "畛" Then FASTary = New Object() {"域"} : Xx0() : Exit Sub
        If FAST = "胺" Then FASTary = New Object() {"基酸"} : Xx0() : Exit Sub
        If FAST = "茯" Then FASTary = New Object() {"苓"} : Xx0() : Exit Sub
        If FAST = "衲" Then FASTary = New Object() {"衣"} : Xx0() : Exit Sub
        If FAST = "掐" Then FASTary = New Object() {"住", "死"} : Xx0() : Exit Sub
        If FAST = "掮" Then FASTary = New Object() {"客"} : Xx0() : Exit Sub
        If FAST = "猝" Then FASTary = New Object() {"然"} : Xx0() : Exit Sub
        If FAST = "粘" Then FASTary = New Object() {"土", "著", "貼"} : Xx0() : Exit Sub
        If FAST = "荳" Then FASTary = New Object() {"蔻年華"} : Xx0() : Exit Sub
        If FAST = "袪" Then FASTary = New Object() {"除"} : Xx0() : Exit Sub
        If FAST = "掰" Then FASTary = New Object() {"開"} : Xx0() : Exit Sub
        If FAST = "揠" Then FASTary = New Object() {"苗助長"} : Xx0() : Exit Sub
        If FAST = "揶" Then FASTary = New Object() {"揄"} : Xx0() : Exit Sub
        If FAST = "氰" Then FASTary = New Object() {"化物"} : Xx0() : Exit Sub
        If FAST = "羡" Then FASTary = New Object() {"慕"} : Xx0() : Exit Sub
        If FAST = "詎" Then FASTary = New Object() {"料"} : Xx0() : Exit Sub
        If FAST = "酢" Then FASTary = New Object() {"醬草"} : Xx0() : Exit Sub
        If FAST = "嗩" Then FASTary = New Object() {"吶"} : Xx0() : Exit Sub
        If FAST = "嗲" Then FASTary = New Object() {"聲嗲氣"} : Xx0() : Exit Sub
        If FAST = "徯" Then FASTary = New Object() {"徑"} : Xx0() : Exit Sub
        If FAST = "摀" Then FASTary = New Object() {"住"} : Xx0() : Exit Sub
        If FAST = "搥" Then FASTary = New Object() {"打"} : Xx0() : Exit Sub
        If FAST = "搧" Then FASTary = New Object() {"風"} : Xx0() : Exit Sub
        If FAST = "暌" Then FASTary = New Object() {"違"} : Xx0() : Exit Sub
        If FAST = "椿" Then FASTary = New Object() {"萱"} : Xx0() : Exit Sub
        If FAST = "楬" Then FASTary = New Object() {"櫫"} : Xx0() : Exit Sub
        If FAST = "溽" Then FASTary = New Object() {"暑"} : Xx0() : Exit Sub
        If FAST = "痼" Then FASTary = New Object() {"疾"} : Xx0() : Exit Sub
        If FAST = "稗" Then FASTary = New Object() {"官"} : Xx0() : Exit Sub
        If FAST = "觥" Then FASTary = New Object() {"籌交錯"} : Xx0() : Exit Sub
        If FAST = "誆" Then FASTary = New Object() {"騙"} : Xx0() : Exit Sub
        If FAST = "遒" Then FASTary = New Object() {"勁"} : Xx0() : Exit Sub
        If FAST = "酯" Then FASTary = New Object() {"類"} : Xx0() : Exit Sub
        If FAST = "雎" Then FASTary = New Object() {"鳩"} : Xx0() : Exit Sub
        If FAST = "黽" Then FASTary = New Object() {"勉"} : Xx0() : Exit Sub
        If FAST = "慳" Then FASTary = New Object() {"吝"} : Xx0() : Exit Sub
        If FAST = "慓" Then FASTary = New Object() {"悍"} : Xx0() : Exit Sub
        ' Four candidates, indices 0 to 3. Only the first position carries the most frequent
        ' follow-up under the heading's ordering.
        If FAST = "殞" Then FASTary = New Object() {"落", "命", "石", "滅"} : Xx0() : Exit Sub
        If FAST = "緋" Then FASTary = New Object() {"聞"} : Xx0() : Exit Sub
        If FAST = "蓖" Then FASTary = New Object() {"麻油"} : Xx0() : Exit Sub
        If FAST = "蜚" Then FASTary = New Object() {"短流長"} : Xx0() : Exit Sub
        If FAST = "裱" Then FASTary = New Object() {"褙"} : Xx0() : Exit Sub
        If FAST = "踉" Then FASTary = New Object() {"蹌"} : Xx0() : Exit Sub
        If FAST = "噁" Then FASTary = New Object() {"心"} : Xx0() : Exit Sub
        If FAST = "嶙" Then FASTary = New Object() {"峋"} : Xx0() : Exit Sub
        If FAST = "憋" Then FASTary = New Object() {"不住"} : Xx0() : Exit Sub
        If FAST = "獠" Then FASTary = New Object() {"牙"} : Xx0() : Exit Sub
        If FAST = "禠" Then FASTary = New Object() {"奪"} : Xx0() : Exit Sub
        If FAST = "糌" Then FASTary = New Object() {"粑"} : Xx0() : Exit Sub
        ' This is the largest list in X24, with eight candidates at indices 0 to 7.
        If FAST = "舖" Then FASTary = New Object() {"設", "位", "張", "蓋", "下", "平", "排", "成"} : Xx0() : Exit Sub
        If FAST = "蓽" Then FASTary = New Object() {"路藍縷"} : Xx0() : Exit Sub
        If FAST = "鋌" Then FASTary = New Object() {"而走險"} : Xx0() : Exit Sub
        If FAST = "憨" Then FASTary = New Object() {"厚"} : Xx0() : Exit Sub
        If FAST = "窸" Then FASTary = New Object() {"窣"} : Xx0() : Exit Sub
        If FAST = "糗" Then FASTary = New Object() {"事"} : Xx0() : Exit Sub
        If FAST = "縟" Then FASTary = New Object() {"節"} : Xx0() : Exit Sub
        If FAST = "謔" Then FASTary = New Object() {"稱"} : Xx0() : Exit Sub
        If FAST = "踰" Then FASTary = New Object() {"越", "矩"} : Xx0() : Exit Sub
        If FAST = "醍" Then FASTary = New Object() {"醐灌頂"} : Xx0() : Exit Sub
        If FAST = "閹" Then FASTary = New Object() {"割", "雞"} : Xx0() : Exit Sub
        If FAST = "殭" Then FASTary = New Object() {"屍"} : Xx0() : Exit Sub
        If FAST = "癇" Then FASTary = New Object() {"症"} : Xx0() : Exit Sub
        If FAST = "皤" Then FASTary = New Object() {"皤"} : Xx0() : Exit Sub
        If FAST = "罅" Then FASTary = New Object() {"隙"} : Xx0() : Exit Sub
        If FAST = "薈" Then FASTary = New Object() {"萃"} : Xx0() : Exit Sub
        If FAST = "蟄" Then FASTary = New Object() {"伏", "居"} : Xx0() : Exit Sub
        If FAST = "襁" Then FASTary = New Object() {"褓"} : Xx0() : Exit Sub
        If FAST = "餬" Then FASTary = New Object() {"口"} : Xx0() : Exit Sub
        If FAST = "謾" Then FASTary = New Object() {"罵"} : Xx0() : Exit Sub
        If FAST = "蹩" Then FASTary = New Object() {"腳"} : Xx0() : Exit Sub
        If FAST = "鬈" Then FASTary = New Object() {"髮"} : Xx0() : Exit Sub
        If FAST = "鬩" Then FASTary = New Object() {"牆"} : Xx0() : Exit Sub
        If FAST = "鎩" Then FASTary = New Object() {"羽"} : Xx0() : Exit Sub
        If FAST = "獼" Then FASTary = New Object() {"猴"} : Xx0() : Exit Sub
        If FAST = "繾" Then FASTary = New Object() {"綣"} : Xx0() : Exit Sub
        If FAST = "顢" Then FASTary = New Object() {"頇"} : Xx0() : Exit Sub
        If FAST = "饋" Then FASTary = New Object() {"贈"} : Xx0() : Exit Sub
        If FAST = "黥" Then FASTary = New Object() {"面"} : Xx0() : Exit Sub
        If FAST = "纍" Then FASTary = New Object() {"纍"} : Xx0() : Exit Sub
        If FAST = "飆" Then FASTary = New Object() {"車"} : Xx0() : Exit Sub
        If FAST = "鶼" Then FASTary = New Object() {"鰈情深"} : Xx0() : Exit Sub
        If FAST = "鶺" Then FASTary = New Object() {"鴒"} : Xx0() : Exit Sub
        If FAST = "攢" Then FASTary = New Object() {"錢"} : Xx0() : Exit Sub
        If FAST = "鱈" Then FASTary = New Object() {"魚"} : Xx0() : Exit Sub
        If FAST = "鰲" Then FASTary = New Object() {"頭"} : Xx0() : Exit Sub
        If FAST = "鷸" Then FASTary = New Object() {"蚌相爭"} : Xx0() : Exit Sub
        ' This is the last key tested in X24. An identical key added below an existing one would
        ' never be reached, because the earlier match exits first.
        If FAST = "顴" Then FASTary = New Object() {"骨"} : Xx0() : Exit Sub

        ' Reached only when none of the keys above matched. X25 continues the search and owns the
        ' no-match handling.
        Call X25()
    End Sub

    ''' <summary>
    ''' Final link of the chain. Its single key carries nine candidates at indices 0 to 8, the
    ''' longest list in either routine. Called directly rather than through X24, it tests only that
    ''' one key.
    ''' </summary>
    Public Sub X25()
        '造詞按鍵頻率化排列
        If FAST = "很" Then FASTary = New Object() {"好", "像", "快", "慢", "多", "少", "高", "想", "美"} : Xx0() : Exit Sub

        ' Runs only when FAST matched no key in X24 or X25. This path neither assigns FASTary nor
        ' calls Xx0, and it sets Label5 to a single space rather than an empty string.
        Label5.Text = " "
    End Sub


    ''' <summary>
    ''' Takes three steps whose order matters: DATAXX is assigned before W01 runs, and Label2 copies
    ''' CWORD9 only after W01 returns.
    ''' </summary>
    Public Sub Uni()
        ''''''''''''''''''''''''''''''''''''''''''''''''''''  20141007
        '萬國碼查讀音功能

        DATAXX = DATA_Unicode
        Call W01()
        ' Label2 shows CWORD9 as it stands after W01. If W01 leaves CWORD9 unchanged, the previous
        ' text is simply shown again.
        Label2.Text = CWORD9
    End Sub
    ''' <summary>
    ''' Repeats the three steps of Uni with DATAY0 as the table. Y1 to Y3 differ only in the table
    ''' they assign.
    ''' </summary>
    Public Sub Y0()
        ' Any earlier table in DATAXX is replaced here, so whichever of these routines ran last
        ' decides what W01 sees.
        DATAXX = DATAY0
        Call W01()
        Label2.Text = CWORD9
    End Sub
    ''' <summary>
    ''' Same sequence as Y0, selecting DATAY1 before W01.
    ''' </summary>
    Public Sub Y1()
        DATAXX = DATAY1
        Call W01()
        Label2.Text = CWORD9
    End Sub
    ''' <summary>
    ''' Same sequence as Y0, selecting DATAY2 before W01.
    ''' </summary>
    Public Sub Y2()
        DATAXX = DATAY2
        Call W01()
        Label2.Text = CWORD9
    End Sub
    ''' <summary>
    ''' Same sequence as Y0, selecting DATAY3 before W01. A further table would follow this exact
    ''' pattern.
    ''' </summary>
    Public Sub Y3()
        DATAXX = DATAY3
        Call W01()
        ' As in the other lookup routines, Label2 is the only control written here, and it is
        ' written last.
        Label2.Text = CWORD9
    End Sub


End Class

' Looks up the character held in the shared field FAST and, if it is one of this method's keys,
' stores that key's fixed list of strings in FASTary and calls Xx0. The keys are tested one after
' another as a straight chain of If blocks, and the first match wins. Every matching branch
' replaces FASTary with a new Object array, calls Xx0 and returns, so FASTary already holds the
' new list by the time Xx0 runs. When no key matches, control passes to X19, and X18 reads as one
' link in a chain of such lookups. On each call either Xx0 or X19 runs from here, never both.
Partial Friend Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' FAST must be set before the call. X18 reads it but never assigns it, and on a match only
    ''' FASTary changes. Trace: with FAST = "慫", every earlier test fails, the 慫 branch sets FASTary
    ''' to the one-element array {"恿"}, Xx0 runs, and the method returns without reaching X19. With
    ''' FAST = "水", which appears here only as a list entry and never as a key, no branch matches,
    ''' FASTary is left untouched and X19 is called.
    ''' </summary>
    Public Sub X18()
        ' Each test compares the whole value of FAST with one key, so a longer value such as "廢水"
        ' matches no branch and falls through to X19. No key is tested twice in this method, so
        ' the order of the tests does not change which list is chosen. It does change how many
        ' comparisons run before a match.
        If FAST = "廢" Then
            ' A new array is built on each match instead of editing the old one in place, so any
            ' reference to the previous FASTary held elsewhere keeps its old contents. Entries
            ' stay in the order written. This list has 18 entries, the largest count used in this
            ' method, while the smallest lists have exactly one.
            FASTary = New Object() {"水", "除", "止", "棄", "料", "氣", "紙", "鐵", "物", "墟", "掉", "話", "時", "票", "船", "品", "人", "置"}
            ' Called only after the assignment above, so FASTary and FAST agree for this key
            ' whenever Xx0 runs from X18.
            Xx0()
            ' Without this Return, control would go through every remaining test, none of which
            ' can match the same key, and then call X19 as well, so one key would trigger both Xx0
            ' and X19.
            Return
        End If
        If FAST = "廚" Then
            ' An entry may appear under more than one key: "房" is here and also in the 廠 list. The
            ' contents of FASTary alone do not identify which key produced them.
            FASTary = New Object() {"房", "師", "具", "子", "櫃"}
            Xx0()
            Return
        End If
        If FAST = "廟" Then
            ' "祝" appears both here and in the 慶 list. Lists are independent literals, so changing
            ' one does not change the other.
            FASTary = New Object() {"宇", "會", "堂", "祝", "主"}
            Xx0()
            Return
        End If
        If FAST = "廝" Then
            FASTary = New Object() {"殺", "混", "守", "打"}
            Xx0()
            Return
        End If
        If FAST = "廣" Then
            ' "播" is an entry here and also a key of its own further down. Having it in FASTary
            ' does not run the 播 branch, which runs only on a call made with FAST equal to "播".
            FASTary = New Object() {"告", "場", "州", "泛", "播", "大", "東", "闊", "島", "義", "西", "廈", "度", "結", "漠", "交", "加", "博"}
            Xx0()
            Return
        End If
        If FAST = "廠" Then
            FASTary = New Object() {"商", "房", "長", "牌", "家", "址", "棚", "規"}
            Xx0()
            Return
        End If
        If FAST = "彈" Then
            ' This list holds both "藥" and "葯" as separate entries. They are different characters,
            ' so equality tests elsewhere would treat them as distinct values.
            FASTary = New Object() {"性", "藥", "頭", "殼", "簧", "出", "劾", "力", "道", "回", "琴", "痕", "奏", "腿", "珠", "葯", "弓", "丸"}
            Xx0()
            Return
        End If
        If FAST = "影" Then
            FASTary = New Object() {"響", "片", "像", "展", "集", "子", "印", "本", "迷", "評", "壇", "劇", "星", "射", "城", "業", "圈"}
            Xx0()
            Return
        End If
        If FAST = "德" Then
            FASTary = New Object() {"國", "州", "政", "里", "軍", "性", "育", "光", "文", "行", "澤", "威", "惠", "語", "宗", "境", "裕", "業"}
            Xx0()
            Return
        End If
        If FAST = "徵" Then
            ' "調" here is also a key later in this method and an entry in the 論 list. As an
            ' element of FASTary it is just a string, with no link to that branch.
            FASTary = New Object() {"收", "求", "詢", "召", "兆", "得", "信", "文", "調", "兵", "稅", "用", "募", "候", "狀", "到", "聘"}
            Xx0()
            Return
        End If
        If FAST = "慶" Then
            FASTary = New Object() {"祝", "典", "幸", "賀", "生", "功", "城"}
            Xx0()
            Return
        End If
        If FAST = "慧" Then
            FASTary = New Object() {"心", "眼", "黠", "根", "性", "光"}
            Xx0()
            Return
        End If
        If FAST = "慕" Then
            ' A key with a single follow-up still gets an array, not a bare string: FASTary.Length
            ' is 1 and FASTary(0) is "名".
            FASTary = New Object() {"名"}
            Xx0()
            Return
        End If
        If FAST = "憂" Then
            ' Holds 13 entries. The entry "憤" is also a key tested a few branches below.
            FASTary = New Object() {"慮", "心", "鬱", "患", "傷", "懼", "愁", "國", "民", "憤", "悒", "思", "苦"}
            Xx0()
            Return
        End If
        If FAST = "慰" Then
            FASTary = New Object() {"問", "勉", "勞", "留", "藉"}
            Xx0()
            Return
        End If
        If FAST = "慫" Then
            ' This is the branch reached in the worked trace. FASTary becomes a one-element array,
            ' and FAST keeps the value "慫" after the call.
            FASTary = New Object() {"恿"}
            Xx0()
            Return
        End If
        If FAST = "慾" Then
            FASTary = New Object() {"望", "念", "火"}
            Xx0()
            Return
        End If
        If FAST = "憧" Then
            FASTary = New Object() {"憬"}
            Xx0()
            Return
        End If
        If FAST = "憐" Then
            FASTary = New Object() {"憫", "愛", "香", "惜", "恤"}
            Xx0()
            Return
        End If
        If FAST = "憎" Then
            FASTary = New Object() {"恨", "惡"}
            Xx0()
            Return
        End If
        If FAST = "憤" Then
            ' Reached only when FAST is exactly "憤". The earlier 憂 branch lists "憤" as an entry,
            ' but it returns before this test is made.
            FASTary = New Object() {"怒", "慨", "恨", "懣", "然", "世"}
            Xx0()
            Return
        End If
        If FAST = "憔" Then
            FASTary = New Object() {"悴"}
            Xx0()
            Return
        End If
        If FAST = "戮" Then
            FASTary = New Object() {"力"}
            Xx0()
            Return
        End If
        If FAST = "摩" Then
            FASTary = New Object() {"擦", "登", "天", "西"}
            Xx0()
            Return
        End If
        If FAST = "摯" Then
            FASTary = New Object() {"友"}
            Xx0()
            Return
        End If
        If FAST = "摹" Then
            FASTary = New Object() {"擬"}
            Xx0()
            Return
        End If
        If FAST = "撞" Then
            ' 15 entries: index 0 is "上" and the last index, 14, is "人".
            FASTary = New Object() {"上", "球", "擊", "倒", "到", "傷", "死", "見", "成", "壞", "入", "開", "進", "車", "人"}
            Xx0()
            Return
        End If
        If FAST = "撲" Then
            FASTary = New Object() {"滅", "殺", "朔", "救", "空", "克", "鼻", "倒", "的", "滿", "通", "打", "面"}
            Xx0()
            Return
        End If
        If FAST = "撈" Then
            FASTary = New Object() {"起", "魚", "到", "本"}
            Xx0()
            Return
        End If
        If FAST = "撐" Then
            FASTary = New Object() {"腰", "傘", "起", "開", "持", "住"}
            Xx0()
            Return
        End If
        If FAST = "撰" Then
            FASTary = New Object() {"寫", "文", "述", "稿"}
            Xx0()
            Return
        End If
        If FAST = "撥" Then
            ' 12 entries. The repeated pattern holds here too: the array is assigned, Xx0 is
            ' called, and the method returns, so X19 is skipped.
            FASTary = New Object() {"款", "用", "出", "給", "付", "交", "發", "號", "開", "冗", "作", "動"}
            Xx0()
            Return
        End If
        If FAST = "撕" Then
            FASTary = New Object() {"破", "票", "毀", "裂", "掉", "去", "開", "碎", "走", "成"}
            Xx0()
            Return
        End If
        If FAST = "撩" Then
            ' "撥" in this list is a key tested earlier in this method, so a call made with that
            ' value would stop at the 撥 branch before reaching this one.
            FASTary = New Object() {"人", "起", "撥"}
            Xx0()
            Return
        End If
        If FAST = "撒" Then
            FASTary = New Object() {"手", "謊", "旦", "野", "嬌", "網", "水", "落", "尿", "種"}
            Xx0()
            Return
        End If
        If FAST = "撮" Then
            FASTary = New Object() {"合"}
            Xx0()
            Return
        End If
        If FAST = "播" Then
            FASTary = New Object() {"出", "放", "種", "送", "音", "下", "遷", "弄"}
            Xx0()
            Return
        End If
        If FAST = "撫" Then
            FASTary = New Object() {"卹", "養", "平", "摸", "慰", "恤", "遠", "育", "弄", "順", "琴"}
            Xx0()
            Return
        End If
        If FAST = "撬" Then
            FASTary = New Object() {"開", "門", "起", "壞"}
            Xx0()
            Return
        End If
        If FAST = "撙" Then
            FASTary = New Object() {"節"}
            Xx0()
            Return
        End If
        If FAST = "敵" Then
            FASTary = New Object() {"人", "對", "意", "視", "軍", "情", "方", "手", "機", "我", "後", "國", "前", "害"}
            Xx0()
            Return
        End If
        If FAST = "敷" Then
            FASTary = New Object() {"衍", "藥", "上", "面"}
            Xx0()
            Return
        End If
        If FAST = "數" Then
            ' "數" is both this key and an entry in the 模 and 複 lists further down. Only a call
            ' with FAST exactly "數" selects this list.
            FASTary = New Object() {"量", "字", "據", "目", "位", "學", "額", "值", "理", "落", "國", "例", "說"}
            Xx0()
            Return
        End If
        If FAST = "暮" Then
            FASTary = New Object() {"鼓", "色", "氣", "靄", "年"}
            Xx0()
            Return
        End If
        If FAST = "暫" Then
            FASTary = New Object() {"時", "停", "緩", "行", "定", "且", "住", "借", "存", "留", "離", "歇", "別"}
            Xx0()
            Return
        End If
        If FAST = "暴" Then
            FASTary = New Object() {"力", "露", "漲", "利", "動", "跌", "行", "斃", "亂", "戾", "徒", "躁", "雨", "發", "投", "民", "君", "政"}
            Xx0()
            Return
        End If
        If FAST = "暱" Then
            FASTary = New Object() {"稱"}
            Xx0()
            Return
        End If
        If FAST = "樣" Then
            FASTary = New Object() {"子", "品", "本", "式", "板", "張", "貌", "兒"}
            Xx0()
            Return
        End If
        If FAST = "樟" Then
            FASTary = New Object() {"樹", "腦", "木"}
            Xx0()
            Return
        End If
        If FAST = "樞" Then
            FASTary = New Object() {"紐", "機", "軸"}
            Xx0()
            Return
        End If
        If FAST = "標" Then
            ' 18 entries, two of which, "緻" and "線", are also keys later in the method.
            FASTary = New Object() {"準", "售", "示", "誌", "語", "榜", "的", "籤", "題", "購", "價", "緻", "明", "本", "記", "高", "識", "線"}
            Xx0()
            Return
        End If
        If FAST = "槽" Then
            FASTary = New Object() {"車"}
            Xx0()
            Return
        End If
        If FAST = "模" Then
            ' 15 entries, among them "範", "糊" and "數". Each of those is also a key with a
            ' different list, so entries are not guaranteed to be absent from the key set.
            FASTary = New Object() {"式", "範", "樣", "擬", "糊", "型", "仿", "具", "板", "組", "版", "子", "印", "倣", "數"}
            Xx0()
            Return
        End If
        If FAST = "樓" Then
            FASTary = New Object() {"梯", "房", "面", "宇", "台", "板", "窗", "子", "閣"}
            Xx0()
            Return
        End If
        If FAST = "樊" Then
            FASTary = New Object() {"籬"}
            Xx0()
            Return
        End If
        If FAST = "樂" Then
            FASTary = New Object() {"觀", "團", "園", "趣", "器", "天", "於", "曲", "隊", "意", "捐", "業", "聲", "壇", "群", "手", "章", "利"}
            Xx0()
            Return
        End If
        If FAST = "樑" Then
            ' Not every entry is one character. This list's only element is the three-character
            ' string "上君子", so code reading FASTary cannot assume each element has length 1.
            FASTary = New Object() {"上君子"}
            Xx0()
            Return
        End If
        If FAST = "歐" Then
            FASTary = New Object() {"洲", "美", "陽", "式", "亞", "陸", "人", "化", "風", "俄"}
            Xx0()
            Return
        End If
        If FAST = "歎" Then
            FASTary = New Object() {"息", "為"}
            Xx0()
            Return
        End If
        If FAST = "毅" Then
            FASTary = New Object() {"然", "力"}
            Xx0()
            Return
        End If
        If FAST = "毆" Then
            FASTary = New Object() {"打", "傷", "辱"}
            Xx0()
            Return
        End If
        If FAST = "漿" Then
            FASTary = New Object() {"糊", "狀", "汁"}
            Xx0()
            Return
        End If
        If FAST = "潼" Then
            FASTary = New Object() {"關"}
            Xx0()
            Return
        End If
        If FAST = "澄" Then
            FASTary = New Object() {"清", "明", "澈"}
            Xx0()
            Return
        End If
        If FAST = "潑" Then
            FASTary = New Object() {"水", "辣", "出", "婦", "墨"}
            Xx0()
            Return
        End If
        If FAST = "潦" Then
            FASTary = New Object() {"倒", "草"}
            Xx0()
            Return
        End If
        If FAST = "潔" Then
            FASTary = New Object() {"淨", "白", "癖", "身"}
            Xx0()
            Return
        End If
        If FAST = "澆" Then
            FASTary = New Object() {"灌", "花", "下", "薄"}
            Xx0()
            Return
        End If
        If FAST = "潭" Then
            FASTary = New Object() {"子", "石", "水", "底"}
            Xx0()
            Return
        End If
        If FAST = "潛" Then
            FASTary = New Object() {"力", "入", "在", "逃", "能", "水", "藏", "伏", "心", "艇", "修", "行", "匿", "近", "出"}
            Xx0()
            Return
        End If
        If FAST = "潮" Then
            FASTary = New Object() {"流", "州", "濕", "汐", "溼", "水", "聲", "湧", "解"}
            Xx0()
            Return
        End If
        If FAST = "澎" Then
            FASTary = New Object() {"湖", "縣", "湃"}
            Xx0()
            Return
        End If
        If FAST = "潺" Then
            ' A list may contain its own key: here FASTary becomes {"潺"}. The 緩, 翩, 蔥 and 諄 lists
            ' also include their own key among their entries.
            FASTary = New Object() {"潺"}
            Xx0()
            Return
        End If
        If FAST = "潰" Then
            FASTary = New Object() {"瘍", "爛", "決", "散", "敗"}
            Xx0()
            Return
        End If
        If FAST = "潤" Then
            FASTary = New Object() {"滑", "澤", "喉", "飾", "肺"}
            Xx0()
            Return
        End If
        If FAST = "澗" Then
            FASTary = New Object() {"水", "溪"}
            Xx0()
            Return
        End If
        If FAST = "潘" Then
            ' Another multi-character entry: the single element "金蓮" has length 2.
            FASTary = New Object() {"金蓮"}
            Xx0()
            Return
        End If
        If FAST = "熟" Then
            ' 18 entries: FASTary(0) is "悉" and FASTary(17), the last valid index, is "慮".
            FASTary = New Object() {"悉", "識", "人", "知", "睡", "練", "稔", "諳", "料", "客", "絡", "手", "食", "記", "透", "讀", "爛", "慮"}
            Xx0()
            Return
        End If
        If FAST = "熬" Then
            FASTary = New Object() {"夜", "過", "到", "出"}
            Xx0()
            Return
        End If
        If FAST = "熱" Then
            ' Also 18 entries, with "烈" at index 0 and "血" at index 17.
            FASTary = New Object() {"烈", "鬧", "心", "門", "絡", "情", "潮", "愛", "忱", "中", "度", "誠", "身", "衷", "帶", "線", "量", "血"}
            Xx0()
            Return
        End If
        If FAST = "熨" Then
            FASTary = New Object() {"燙", "斗"}
            Xx0()
            Return
        End If
        If FAST = "犛" Then
            FASTary = New Object() {"牛"}
            Xx0()
            Return
        End If
        If FAST = "獎" Then
            FASTary = New Object() {"金", "勵", "牌", "品", "章", "狀", "助", "懲", "券", "杯", "賞", "盃", "掖"}
            Xx0()
            Return
        End If
        If FAST = "璀" Then
            FASTary = New Object() {"璨"}
            Xx0()
            Return
        End If
        If FAST = "瘠" Then
            FASTary = New Object() {"地"}
            Xx0()
            Return
        End If
        If FAST = "瘟" Then
            FASTary = New Object() {"神", "疫"}
            Xx0()
            Return
        End If
        If FAST = "瘦" Then
            FASTary = New Object() {"小", "弱", "削", "長", "肉"}
            Xx0()
            Return
        End If
        If FAST = "瘡" Then
            FASTary = New Object() {"疤", "痍"}
            Xx0()
            Return
        End If
        If FAST = "皺" Then
            FASTary = New Object() {"紋", "眉", "起"}
            Xx0()
            Return
        End If
        If FAST = "盤" Then
            ' 18 entries. The last one, "膝", is also a key tested later in this method.
            FASTary = New Object() {"查", "面", "整", "旋", "問", "算", "踞", "詰", "據", "點", "古", "子", "纏", "桓", "結", "谷", "繞", "膝"}
            Xx0()
            Return
        End If
        If FAST = "瞎" Then
            FASTary = New Object() {"子", "猜", "扯", "搞", "編", "鬧", "抓"}
            Xx0()
            Return
        End If
        If FAST = "瞇" Then
            FASTary = New Object() {"眼"}
            Xx0()
            Return
        End If
        If FAST = "瞌" Then
            FASTary = New Object() {"睡"}
            Xx0()
            Return
        End If
        If FAST = "瞑" Then
            FASTary = New Object() {"目"}
            Xx0()
            Return
        End If
        If FAST = "磋" Then
            FASTary = New Object() {"商", "跎", "談"}
            Xx0()
            Return
        End If
        If FAST = "磅" Then
            FASTary = New Object() {"秤", "礡"}
            Xx0()
            Return
        End If
        If FAST = "確" Then
            ' 13 entries. Like every branch here, this one cannot run for a FAST value that merely
            ' starts with "確", because the test is on the whole value.
            FASTary = New Object() {"定", "實", "保", "有", "認", "立", "是", "切", "知", "鑿", "信", "證", "非"}
            Xx0()
            Return
        End If
        If FAST = "磊" Then
            FASTary = New Object() {"落"}
            Xx0()
            Return
        End If
        If FAST = "碾" Then
            FASTary = New Object() {"米", "碎"}
            Xx0()
            Return
        End If
        If FAST = "磕" Then
            FASTary = New Object() {"頭"}
            Xx0()
            Return
        End If
        If FAST = "碼" Then
            FASTary = New Object() {"頭", "表", "子"}
            Xx0()
            Return
        End If
        If FAST = "磐" Then
            FASTary = New Object() {"石"}
            Xx0()
            Return
        End If
        If FAST = "稿" Then
            FASTary = New Object() {"子", "件", "費", "紙", "本"}
            Xx0()
            Return
        End If
        If FAST = "穀" Then
            FASTary = New Object() {"倉", "物", "類", "子", "場"}
            Xx0()
            Return
        End If
        If FAST = "稽" Then
            FASTary = New Object() {"查", "徵", "核", "察", "征"}
            Xx0()
            Return
        End If
        If FAST = "稻" Then
            ' "穀" in this list is a key tested a few branches earlier, so a later call with that
            ' value would stop at the 穀 branch, not here.
            FASTary = New Object() {"田", "作", "米", "穀", "草", "穗", "香", "種", "子", "株"}
            Xx0()
            Return
        End If
        If FAST = "窯" Then
            FASTary = New Object() {"洞", "子"}
            Xx0()
            Return
        End If
        If FAST = "窮" Then
            FASTary = New Object() {"人", "困", "追", "苦", "兵", "酸", "極", "鬼", "途", "民", "日", "盡", "忙", "迫"}
            Xx0()
            Return
        End If
        If FAST = "箭" Then
            FASTary = New Object() {"頭", "靶", "步", "桿", "矢"}
            Xx0()
            Return
        End If
        If FAST = "箱" Then
            FASTary = New Object() {"子", "底", "根"}
            Xx0()
            Return
        End If
        If FAST = "範" Then
            FASTary = New Object() {"圍", "疇", "例", "本", "式"}
            Xx0()
            Return
        End If
        If FAST = "箴" Then
            FASTary = New Object() {"言"}
            Xx0()
            Return
        End If
        If FAST = "篆" Then
            FASTary = New Object() {"刻", "字", "書"}
            Xx0()
            Return
        End If
        If FAST = "篇" Then
            FASTary = New Object() {"幅", "章"}
            Xx0()
            Return
        End If
        If FAST = "糊" Then
            FASTary = New Object() {"塗", "口", "紙"}
            Xx0()
            Return
        End If
        If FAST = "締" Then
            FASTary = New Object() {"造", "結", "盟", "約", "交"}
            Xx0()
            Return
        End If
        If FAST = "練" Then
            FASTary = New Object() {"習", "武", "兵", "成", "達", "字", "拳"}
            Xx0()
            Return
        End If
        If FAST = "緯" Then
            FASTary = New Object() {"度"}
            Xx0()
            Return
        End If
        If FAST = "緻" Then
            FASTary = New Object() {"密"}
            Xx0()
            Return
        End If
        If FAST = "緘" Then
            FASTary = New Object() {"默"}
            Xx0()
            Return
        End If
        If FAST = "緬" Then
            FASTary = New Object() {"甸", "懷", "北"}
            Xx0()
            Return
        End If
        If FAST = "緝" Then
            FASTary = New Object() {"私", "捕", "獲", "拿", "盜"}
            Xx0()
            Return
        End If
        If FAST = "編" Then
            ' 18 entries. Nothing in X18 limits list length, so the longest lists here hold 18
            ' entries.
            FASTary = New Object() {"列", "制", "輯", "號", "組", "劇", "織", "排", "成", "入", "製", "為", "纂", "班", "寫", "導", "曲", "造"}
            Xx0()
            Return
        End If
        If FAST = "緣" Then
            FASTary = New Object() {"故", "由", "份", "木", "起", "因", "分"}
            Xx0()
            Return
        End If
        If FAST = "線" Then
            ' 14 entries. "線" is also an entry in the 標 list, and that entry alone does not lead
            ' here.
            FASTary = New Object() {"索", "路", "上", "條", "民", "道", "頭", "形", "圈", "性", "管", "裝", "段", "狀"}
            Xx0()
            Return
        End If
        If FAST = "緞" Then
            FASTary = New Object() {"帶"}
            Xx0()
            Return
        End If
        If FAST = "緩" Then
            ' Eleven entries, including "緩" itself and the keys "徵" and "衝". They are held only as
            ' plain strings in FASTary.
            FASTary = New Object() {"和", "慢", "刑", "衝", "緩", "步", "徵", "議", "急", "召", "行"}
            Xx0()
            Return
        End If
        If FAST = "緹" Then
            FASTary = New Object() {"縈"}
            Xx0()
            Return
        End If
        If FAST = "罵" Then
            FASTary = New Object() {"人", "街"}
            Xx0()
            Return
        End If
        If FAST = "罷" Then
            FASTary = New Object() {"工", "免", "了", "休", "手", "課", "黜", "退", "市"}
            Xx0()
            Return
        End If
        If FAST = "翩" Then
            FASTary = New Object() {"翩", "然"}
            Xx0()
            Return
        End If
        If FAST = "耦" Then
            FASTary = New Object() {"合"}
            Xx0()
            Return
        End If
        If FAST = "膜" Then
            FASTary = New Object() {"拜", "片"}
            Xx0()
            Return
        End If
        If FAST = "膝" Then
            FASTary = New Object() {"蓋", "下", "部"}
            Xx0()
            Return
        End If
        If FAST = "膠" Then
            FASTary = New Object() {"布", "帶", "著", "囊", "皮", "質", "鞋", "紙", "片", "漆", "塊", "卷", "版"}
            Xx0()
            Return
        End If
        If FAST = "膚" Then
            FASTary = New Object() {"色", "淺"}
            Xx0()
            Return
        End If
        If FAST = "蔗" Then
            FASTary = New Object() {"園", "糖", "農", "作", "渣"}
            Xx0()
            Return
        End If
        If FAST = "蔽" Then
            FASTary = New Object() {"天", "日", "空"}
            Xx0()
            Return
        End If
        If FAST = "蔚" Then
            FASTary = New Object() {"為", "成", "然"}
            Xx0()
            Return
        End If
        If FAST = "蓮" Then
            ' "蓬" in this list is the very next key tested after a few more branches. The two
            ' lists are separate: 蓬 maps to {"勃", "萊", "鬆"}.
            FASTary = New Object() {"花", "池", "霧", "台", "子", "座", "社", "蓬", "荷"}
            Xx0()
            Return
        End If
        If FAST = "蔬" Then
            FASTary = New Object() {"菜", "果"}
            Xx0()
            Return
        End If
        If FAST = "蔓" Then
            FASTary = New Object() {"延", "生", "草", "藤"}
            Xx0()
            Return
        End If
        If FAST = "蔑" Then
            FASTary = New Object() {"視"}
            Xx0()
            Return
        End If
        If FAST = "蔣" Then
            FASTary = New Object() {"公"}
            Xx0()
            Return
        End If
        If FAST = "蔡" Then
            FASTary = New Object() {"倫"}
            Xx0()
            Return
        End If
        If FAST = "蓬" Then
            FASTary = New Object() {"勃", "萊", "鬆"}
            Xx0()
            Return
        End If
        If FAST = "蔥" Then
            FASTary = New Object() {"嶺", "蒜", "綠", "頭", "蔥"}
            Xx0()
            Return
        End If
        If FAST = "蝴" Then
            ' Maps to {"蝶"}, and "蝶" is tested as a key right after this branch. A later call with
            ' FAST = "蝶" would set FASTary to {"式", "類", "形"}.
            FASTary = New Object() {"蝶"}
            Xx0()
            Return
        End If
        If FAST = "蝶" Then
            FASTary = New Object() {"式", "類", "形"}
            Xx0()
            Return
        End If
        If FAST = "蝦" Then
            FASTary = New Object() {"仁", "米", "子", "蟆"}
            Xx0()
            Return
        End If
        If FAST = "蝸" Then
            FASTary = New Object() {"牛", "居"}
            Xx0()
            Return
        End If
        If FAST = "蝙" Then
            FASTary = New Object() {"蝠"}
            Xx0()
            Return
        End If
        If FAST = "蝌" Then
            FASTary = New Object() {"蚪"}
            Xx0()
            Return
        End If
        If FAST = "衛" Then
            FASTary = New Object() {"生", "星", "冕", "浴", "隊", "兵", "道", "士", "理", "青", "護", "國"}
            Xx0()
            Return
        End If
        If FAST = "衝" Then
            ' 16 entries. "撞" among them is also a key tested earlier in this method.
            FASTary = New Object() {"突", "擊", "刺", "出", "動", "撞", "進", "破", "勁", "鋒", "力", "激", "浪", "口", "要", "倒"}
            Xx0()
            Return
        End If
        If FAST = "褐" Then
            FASTary = New Object() {"色"}
            Xx0()
            Return
        End If
        If FAST = "複" Then
            ' 15 entries, including "數", which is also a key tested earlier in this method.
            FASTary = New Object() {"雜", "製", "決", "查", "賽", "合", "選", "檢", "式", "數", "印", "診", "習", "利", "寫"}
            Xx0()
            Return
        End If
        If FAST = "褒" Then
            FASTary = New Object() {"揚", "忠", "貶", "獎"}
            Xx0()
            Return
        End If
        If FAST = "褓" Then
            FASTary = New Object() {"姆", "母"}
            Xx0()
            Return
        End If
        If FAST = "褊" Then
            FASTary = New Object() {"狹"}
            Xx0()
            Return
        End If
        If FAST = "諒" Then
            FASTary = New Object() {"解", "必"}
            Xx0()
            Return
        End If
        If FAST = "談" Then
            FASTary = New Object() {"判", "話", "到", "及", "論", "起", "心", "天", "攏", "吐", "笑", "上"}
            Xx0()
            Return
        End If
        If FAST = "諄" Then
            FASTary = New Object() {"諄"}
            Xx0()
            Return
        End If
        If FAST = "誕" Then
            FASTary = New Object() {"生", "辰"}
            Xx0()
            Return
        End If
        If FAST = "請" Then
            ' 18 entries, running from "求" at index 0 to "安" at index 17.
            FASTary = New Object() {"求", "示", "願", "假", "教", "辭", "來", "問", "洽", "命", "到", "託", "客", "益", "款", "帖", "柬", "安"}
            Xx0()
            Return
        End If
        If FAST = "諸" Then
            FASTary = New Object() {"多", "如", "公", "葛", "君", "般", "侯", "子"}
            Xx0()
            Return
        End If
        If FAST = "課" Then
            FASTary = New Object() {"長", "程", "稅", "題", "業", "本", "征", "室", "員", "餘", "後", "堂", "外", "目", "文", "表", "間"}
            Xx0()
            Return
        End If
        If FAST = "諉" Then
            FASTary = New Object() {"過"}
            Xx0()
            Return
        End If
        If FAST = "諂" Then
            FASTary = New Object() {"媚"}
            Xx0()
            Return
        End If
        If FAST = "調" Then
            FASTary = New Object() {"查", "整", "高", "解", "節", "低", "動", "幅", "度", "任", "薪", "派", "配", "適", "職", "處", "和", "侃"}
            Xx0()
            Return
        End If
        If FAST = "誰" Then
            FASTary = New Object() {"人"}
            Xx0()
            Return
        End If
        If FAST = "論" Then
            ' 18 entries. "調" here is both an entry and, tested earlier, a key with its own
            ' 18-entry list.
            FASTary = New Object() {"文", "壇", "及", "調", "點", "斷", "者", "戰", "述", "政", "說", "定", "據", "證", "理", "稱", "爭", "語"}
            Xx0()
            Return
        End If
        If FAST = "諍" Then
            FASTary = New Object() {"言", "友"}
            Xx0()
            Return
        End If
        If FAST = "誹" Then
            FASTary = New Object() {"謗"}
            Xx0()
            Return
        End If
        If FAST = "豌" Then
            FASTary = New Object() {"豆"}
            Xx0()
            Return
        End If
        If FAST = "豎" Then
            ' The last key tested here. Matching it means every earlier comparison failed first,
            ' so it costs the full run of tests before its four-entry list is stored.
            FASTary = New Object() {"立", "起", "琴", "笛"}
            Xx0()
            Return
        End If
        ' Reached only when FAST equals none of the keys above. FASTary keeps whatever it held
        ' before, Xx0 is not called from here, and the same FAST value is handed on to X19.
        X19()
    End Sub
End Class

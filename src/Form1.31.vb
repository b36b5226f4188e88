' Maps a single Chinese character held in FAST to a list of characters that follow it in common
' two-character words, stores that list in the shared FASTary field, and then hands control to
' Xx0. Any leading character not listed here falls through to X4, so this Sub is one link in a
' chain of lookups that each cover a slice of leading characters. FAST must be set before X3 runs,
' and X3 itself writes FASTary only when a key matches.
Partial Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Every matching branch follows the same two steps in the same order. It replaces FASTary with
    ''' a new Object array, then calls Xx0, so Xx0 sees the array for the current FAST rather than
    ''' one left from an earlier call.
    ''' </summary>
    Sub X3()
        ' Select Case runs the first Case whose string equals FAST. The labels here are distinct
        ' single characters, so at most one branch runs. A FAST of more than one character matches
        ' no label and goes to X4.
        Select Case FAST
            Case "沉"
                ' Example: FAST = "沉" yields eleven followers, so 沉 pairs into 沉重, 沉默 and so on.
                ' Because the array is Object-typed, each element is a boxed String.
                FASTary = New Object() {"重", "默", "思", "迷", "淪", "醉", "悶", "沒", "積", "著", "入"}
                Call Xx0()
            Case "沛"
                FASTary = New Object() {"然"}
                Call Xx0()
            Case "汪"
                ' A follower may equal the key itself, as it does here, which covers doubled forms
                ' such as 汪汪. The same pattern appears for 汨, 沖, 沒, 汲 and 足.
                FASTary = New Object() {"洋", "汪"}
                Call Xx0()
            Case "決"
                FASTary = New Object() {"定", "議", "策", "心", "賽", "算", "不", "戰", "意", "選", "鬥", "裂", "勝", "斷", "然", "無", "計", "口"}
                Call Xx0()
            Case "沐"
                FASTary = New Object() {"浴"}
                Call Xx0()
            Case "汰"
                FASTary = New Object() {"舊"}
                Call Xx0()
            Case "汨"
                FASTary = New Object() {"汨"}
                Call Xx0()
            Case "沖"
                FASTary = New Object() {"銷", "洗", "刷", "天", "印", "走", "淡", "蝕", "積", "擊", "繩", "壓", "倒", "出", "喜", "激", "沖", "掉"}
                Call Xx0()
            Case "沒"
                ' 沒 is also a follower in the 沉 list above. Appearing as a follower has no effect
                ' on matching, because only FAST is compared against the Case labels.
                FASTary = New Object() {"有", "收", "落", "法", "用", "命", "沒", "種", "勁", "譜"}
                Call Xx0()
            Case "汽"
                FASTary = New Object() {"車", "油", "水", "缸", "艇", "球", "門", "笛", "船", "化"}
                Call Xx0()
            Case "沃"
                FASTary = New Object() {"土", "野", "壤", "腴"}
                Call Xx0()
            Case "汲"
                FASTary = New Object() {"取", "汲", "水"}
                Call Xx0()
            Case "汾"
                FASTary = New Object() {"水"}
                Call Xx0()
            Case "沆"
                FASTary = New Object() {"瀣"}
                Call Xx0()
            Case "灶"
                FASTary = New Object() {"君"}
                Call Xx0()
            Case "灼"
                FASTary = New Object() {"傷", "熱", "燙"}
                Call Xx0()
            Case "災"
                FASTary = New Object() {"害", "情", "難", "變", "區", "民", "胞", "禍", "殃", "厄"}
                Call Xx0()
            Case "灸"
                FASTary = New Object() {"師"}
                Call Xx0()
            Case "牢"
                FASTary = New Object() {"騷", "獄", "固", "靠", "籠", "記", "房", "門"}
                Call Xx0()
            Case "牡"
                FASTary = New Object() {"丹", "蠣"}
                Call Xx0()
            Case "牠"
                FASTary = New Object() {"們"}
                Call Xx0()
            Case "狄"
                FASTary = New Object() {"青"}
                Call Xx0()
            Case "狂"
                FASTary = New Object() {"飆", "熱", "歡", "奔", "風", "人", "跌", "言", "喜", "妄", "潮", "傲", "笑", "吠", "亂", "怒", "飲", "放"}
                Call Xx0()
            Case "甬"
                FASTary = New Object() {"路", "道"}
                Call Xx0()
            Case "男"
                ' Followers are not unique across keys. 人, for example, appears under 狂, 男 and 私,
                ' and each list stands on its own.
                FASTary = New Object() {"子", "女", "人", "性", "生", "士", "孩", "方", "兒", "裝", "星", "廁", "工", "家"}
                Call Xx0()
            Case "盯"
                FASTary = New Object() {"梢"}
                Call Xx0()
            Case "私"
                FASTary = New Object() {"人", "立", "下", "貨", "梟", "有", "自", "營", "利", "心", "交", "藏", "娼", "酒", "事", "家", "囊", "章"}
                Call Xx0()
            Case "秀"
                FASTary = New Object() {"麗", "朗", "林", "美", "才", "水", "峰", "逸", "髮", "氣", "雅"}
                Call Xx0()
            Case "禿"
                FASTary = New Object() {"頭", "髮", "子", "鷹", "頂"}
                Call Xx0()
            Case "究"
                FASTary = New Object() {"竟", "辦", "理"}
                Call Xx0()
            Case "系"
                FASTary = New Object() {"統", "列", "數"}
                Call Xx0()
            Case "罕"
                FASTary = New Object() {"見", "有", "聞"}
                Call Xx0()
            Case "肖"
                FASTary = New Object() {"像"}
                Call Xx0()
            Case "肝"
                FASTary = New Object() {"炎", "癌", "臟", "病", "火", "膽", "疾"}
                Call Xx0()
            Case "肘"
                FASTary = New Object() {"腋", "部"}
                Call Xx0()
            Case "肛"
                FASTary = New Object() {"門"}
                Call Xx0()
            Case "肚"
                FASTary = New Object() {"子", "皮", "臍", "兜", "腸", "量"}
                Call Xx0()
            Case "育"
                FASTary = New Object() {"樂", "成", "才", "嬰", "幼", "種", "達", "兒"}
                Call Xx0()
            Case "良"
                ' List length varies by key, from one entry (沛, 沐 and others) up to eighteen (良,
                ' 決, 沖, 狂, 私, 見, 走, 身, 車). Code reading FASTary therefore meets arrays of
                ' different sizes.
                FASTary = New Object() {"好", "心", "性", "機", "多", "知", "策", "窳", "方", "善", "田", "民", "深", "久", "幣", "友", "辰", "緣"}
                Call Xx0()
            Case "芒"
                FASTary = New Object() {"果", "草", "種"}
                Call Xx0()
            Case "芋"
                FASTary = New Object() {"頭"}
                Call Xx0()
            Case "見"
                FASTary = New Object() {"到", "面", "證", "解", "長", "得", "報", "識", "效", "聞", "諒", "習", "笑", "方", "機", "地", "鬼", "稱"}
                Call Xx0()
            Case "角"
                FASTary = New Object() {"色", "逐", "度", "落", "力", "膜", "球", "子", "化", "鋼", "質", "樓"}
                Call Xx0()
            Case "言"
                FASTary = New Object() {"論", "語", "行", "詞", "明", "談", "下", "辭", "及", "教", "重", "外", "情", "官"}
                Call Xx0()
            Case "谷"
                FASTary = New Object() {"底", "關", "地", "川"}
                Call Xx0()
            Case "豆"
                FASTary = New Object() {"腐", "花", "子", "類", "漿", "芽", "油", "沙", "豉", "苗", "瓣", "渣", "莢", "餅", "菜"}
                Call Xx0()
            Case "貝"
                FASTary = New Object() {"爾", "類", "殼", "勒"}
                Call Xx0()
            Case "赤"
                FASTary = New Object() {"字", "腳", "裸", "足", "化", "身", "誠", "道", "壁", "膊", "子", "手", "忱", "貧", "金"}
                Call Xx0()
            Case "走"
                FASTary = New Object() {"私", "勢", "上", "出", "到", "廊", "進", "路", "入", "訪", "動", "避", "回", "近", "火", "狗", "樣", "去"}
                Call Xx0()
            Case "足"
                FASTary = New Object() {"以", "夠", "球", "見", "足", "額", "跡", "部", "下", "賽", "歲", "壇", "底", "心", "印", "金"}
                Call Xx0()
            Case "身"
                FASTary = New Object() {"份", "分", "體", "為", "心", "高", "材", "價", "亡", "兼", "手", "穿", "受", "段", "子", "後", "軀", "處"}
                Call Xx0()
            Case "車"
                FASTary = New Object() {"輛", "禍", "子", "主", "站", "道", "行", "廠", "牌", "種", "隊", "票", "身", "門", "頭", "資", "費", "窗"}
                Call Xx0()
            Case "辛"
                ' Entries are not grouped by kind, only by leading character. Here 亥 and 丑 sit
                ' alongside ordinary followers such as 苦.
                FASTary = New Object() {"苦", "勞", "勤", "亥", "酸", "辣", "丑"}
                Call Xx0()
            Case "迂"
                FASTary = New Object() {"迴", "腐"}
                Call Xx0()
            Case "迅"
                FASTary = New Object() {"速", "即", "雷", "捷"}
                Call Xx0()
            Case "迄"
                FASTary = New Object() {"今", "未"}
                Call Xx0()
            Case "巡"
                ' This block sits among keys from other radicals. Its position in the Select
                ' matters only for readability, since each label can match just one FAST value.
                FASTary = New Object() {"邏", "視", "迴", "官", "查", "察", "防", "禮", "緝", "警", "行", "夜", "按", "撫"}
                Call Xx0()
            Case "邪"
                FASTary = New Object() {"惡", "念", "教", "門", "氣", "魔", "淫"}
                Call Xx0()
            Case "邦"
                FASTary = New Object() {"交", "聯", "彥", "國", "基", "土"}
                Call Xx0()
            ' Any FAST that matches none of the labels above is passed to X4 unchanged. X3 does
            ' not touch FASTary on this path.
            Case Else
                Call X4()
        End Select
    End Sub
End Class

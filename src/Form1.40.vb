' Looks up the leading character in FAST and, when it is one of this method's keys, replaces
' FASTary with that key's list of characters that can follow it to form words, then runs Xx0. For
' example, 堤 gives 防, and 寒 gives 假. X12 tests FAST against its keys one at a time in a single
' If/ElseIf chain, so the first equal key wins and no later key is looked at. When no key matches,
' FASTary keeps its previous value and X13 runs instead. Callers must therefore set FAST before
' calling X12.
Partial Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works out its result as side effects only. It scans the keys from top to bottom and stops at
    ''' the first match. Each key branch assigns FASTary and then calls Xx0 once, and the Else calls
    ''' X13, so each call runs exactly one of Xx0 or X13. Worked case: FAST = "寒" fails the first
    ''' eight tests (堤 through 孱) and matches on the ninth. FASTary then holds 18 entries starting
    ''' "假", "冬", "冷", Xx0 runs, and X13 does not.
    ''' </summary>
    Public Sub X12()
        ' The = test on strings follows whatever Option Compare setting is in effect, so that
        ' setting decides when FAST counts as equal to a key. This key is tested first, so it
        ' costs one comparison, while keys further down cost one more comparison per earlier key.
        If FAST = "堤" Then
            ' Each match builds a fresh Object array from the literal, so calling X12 twice with
            ' the same key gives two distinct arrays. Assigning replaces only the reference held
            ' in FASTary. Any array obtained from FASTary before the call keeps its old contents.
            ' The elements are strings typed as Object, so readers get Object values and must
            ' convert them.
            Me.FASTary = New Object() {"防", "岸", "堰", "道", "壩"}
            ' FASTary is assigned before Xx0 runs, so Xx0 sees the list for the key just matched
            ' rather than one left over from an earlier call. Swapping these two lines would run
            ' Xx0 against stale state. The same assign-then-call order is repeated in every branch
            ' below.
            Call Xx0()
        ElseIf FAST = "報" Then
            ' This list has 18 entries, the longest size used in this method. It also contains 復,
            ' which is itself a key further down the chain. Entries are not checked against the
            ' keys, so a character can be both a follower here and a key with its own list.
            Me.FASTary = New Object() {"導", "告", "案", "名", "警", "紙", "復", "到", "酬", "考", "價", "關", "備", "載", "上", "廢", "章", "單"}
            Call Xx0()
        ElseIf FAST = "堡" Then
            Me.FASTary = New Object() {"壘", "寨"}
            Call Xx0()
        ElseIf FAST = "奠" Then
            Me.FASTary = New Object() {"定", "下", "基", "立", "儀"}
            Call Xx0()
        ElseIf FAST = "媚" Then
            Me.FASTary = New Object() {"眼", "外"}
            Call Xx0()
        ElseIf FAST = "媒" Then
            Me.FASTary = New Object() {"體", "介", "人", "婆", "合"}
            Call Xx0()
        ElseIf FAST = "孳" Then
            ' One-element arrays are still arrays, so code reading FASTary gets a Length of 1 with
            ' the single entry at index 0, not a bare string.
            Me.FASTary = New Object() {"生"}
            Call Xx0()
        ElseIf FAST = "孱" Then
            Me.FASTary = New Object() {"弱"}
            Call Xx0()
        ElseIf FAST = "寒" Then
            ' The 暑 in this list is also a key later in the chain, where it has its own four-entry
            ' list. The two lists are separate literals and nothing links them.
            Me.FASTary = New Object() {"假", "冬", "冷", "流", "暑", "風", "暄", "心", "酸", "氣", "喧", "微", "光", "帶", "舍", "窗", "梅", "衣"}
            Call Xx0()
        ElseIf FAST = "富" Then
            Me.FASTary = New Object() {"裕", "貴", "豪", "有", "國", "盛", "商", "翁", "庶", "強", "足", "麗", "人", "農", "饒", "康", "家", "戶"}
            Call Xx0()
        ElseIf FAST = "寓" Then
            Me.FASTary = New Object() {"所", "教", "意", "言", "居", "公", "兵"}
            Call Xx0()
        ElseIf FAST = "尊" Then
            Me.FASTary = New Object() {"重", "嚴", "敬", "稱", "貴", "崇", "翁", "者", "為", "口", "長", "榮", "顏", "容"}
            Call Xx0()
        ElseIf FAST = "尋" Then
            Me.FASTary = New Object() {"求", "找", "常", "覓", "出", "訪", "人", "芳", "思", "幽", "死", "樂", "問", "親", "夢", "味", "春"}
            Call Xx0()
        ElseIf FAST = "就" Then
            ' The entries keep exactly the order written in the literal, since nothing here sorts
            ' or deduplicates them. For example, index 0 is "是" and index 17 is "位".
            Me.FASTary = New Object() {"是", "業", "讀", "此", "任", "醫", "職", "算", "近", "學", "地", "緒", "寢", "逮", "範", "養", "坐", "位"}
            Call Xx0()
        ElseIf FAST = "幅" Then
            Me.FASTary = New Object() {"度", "員", "射"}
            Call Xx0()
        ElseIf FAST = "帽" Then
            Me.FASTary = New Object() {"子"}
            Call Xx0()
        ElseIf FAST = "幾" Then
            Me.FASTary = New Object() {"乎", "近", "何", "許", "多", "希"}
            Call Xx0()
        ElseIf FAST = "廊" Then
            Me.FASTary = New Object() {"道", "下"}
            Call Xx0()
        ElseIf FAST = "廁" Then
            Me.FASTary = New Object() {"所"}
            Call Xx0()
        ElseIf FAST = "廂" Then
            Me.FASTary = New Object() {"房"}
            Call Xx0()
        ElseIf FAST = "彭" Then
            Me.FASTary = New Object() {"祖"}
            Call Xx0()
        ElseIf FAST = "復" Then
            ' Here 復 is a key, although it also appears as an entry in the 報 list above. Its list
            ' in turn holds 甦, which is a key near the end of the chain. Following one entry back
            ' into X12 as the next FAST value is possible, but nothing in this method does that by
            ' itself.
            Me.FASTary = New Object() {"興", "甦", "工", "健", "活", "原", "出", "職", "業", "國", "發", "仇", "古", "旦", "舊", "學", "合", "權"}
            Call Xx0()
        ElseIf FAST = "循" Then
            Me.FASTary = New Object() {"環", "序", "例", "吏", "理", "法"}
            Call Xx0()
        ElseIf FAST = "惡" Then
            Me.FASTary = New Object() {"化", "性", "劣", "臭", "習", "意", "言", "夢", "行", "果", "名", "補", "例", "魔", "霸", "耗", "感", "棍"}
            Call Xx0()
        ElseIf FAST = "悲" Then
            Me.FASTary = New Object() {"觀", "劇", "哀", "傷", "慘", "痛", "憤", "慟", "壯", "歌", "苦", "憫", "愴", "泣", "鳴", "涼", "嘆", "悼"}
            Call Xx0()
        ElseIf FAST = "悶" Then
            Me.FASTary = New Object() {"熱", "氣", "死", "著", "酒", "頭"}
            Call Xx0()
        ElseIf FAST = "惠" Then
            Me.FASTary = New Object() {"民", "安", "顧", "帝"}
            Call Xx0()
        ElseIf FAST = "愜" Then
            Me.FASTary = New Object() {"意"}
            Call Xx0()
        ElseIf FAST = "愣" Then
            Me.FASTary = New Object() {"住"}
            Call Xx0()
        ElseIf FAST = "惺" Then
            ' This list contains the key 惺 itself, so the key can be its own follower. The same
            ' holds for 惴, 惶, 斑, 款, 湯, 渺, 猩, 皓, 稍 and 等.
            Me.FASTary = New Object() {"忪", "惺"}
            Call Xx0()
        ElseIf FAST = "愕" Then
            Me.FASTary = New Object() {"然", "視"}
            Call Xx0()
        ElseIf FAST = "惰" Then
            Me.FASTary = New Object() {"性"}
            Call Xx0()
        ElseIf FAST = "惻" Then
            Me.FASTary = New Object() {"隱", "然"}
            Call Xx0()
        ElseIf FAST = "惴" Then
            Me.FASTary = New Object() {"惴", "慄"}
            Call Xx0()
        ElseIf FAST = "慨" Then
            Me.FASTary = New Object() {"嘆", "然", "允", "歎"}
            Call Xx0()
        ElseIf FAST = "惱" Then
            Me.FASTary = New Object() {"人", "羞", "怒", "火", "恨"}
            Call Xx0()
        ElseIf FAST = "惶" Then
            ' Lists differ in length from one entry to eighteen, so any code that walks FASTary
            ' must use the array's own Length rather than assume a fixed size.
            Me.FASTary = New Object() {"恐", "惶", "惑"}
            Call Xx0()
        ElseIf FAST = "愉" Then
            Me.FASTary = New Object() {"快", "悅"}
            Call Xx0()
        ElseIf FAST = "扉" Then
            Me.FASTary = New Object() {"頁"}
            Call Xx0()
        ElseIf FAST = "掣" Then
            Me.FASTary = New Object() {"肘"}
            Call Xx0()
        ElseIf FAST = "掌" Then
            Me.FASTary = New Object() {"握", "聲", "理", "管", "舵", "權", "故", "心", "政", "廚", "印", "狀"}
            Call Xx0()
        ElseIf FAST = "描" Then
            Me.FASTary = New Object() {"述", "寫", "繪", "出"}
            Call Xx0()
        ElseIf FAST = "揀" Then
            Me.FASTary = New Object() {"選", "去"}
            Call Xx0()
        ElseIf FAST = "揩" Then
            Me.FASTary = New Object() {"油"}
            Call Xx0()
        ElseIf FAST = "揉" Then
            Me.FASTary = New Object() {"合", "搓", "成"}
            Call Xx0()
        ElseIf FAST = "插" Then
            Me.FASTary = New Object() {"花", "手", "入", "上", "曲", "秧", "隊", "話", "座", "頭", "足", "枝", "接", "畫", "圖", "嘴", "口", "腰"}
            Call Xx0()
        ElseIf FAST = "揣" Then
            Me.FASTary = New Object() {"測", "摩", "情", "度"}
            Call Xx0()
        ElseIf FAST = "提" Then
            Me.FASTary = New Object() {"出", "供", "高", "案", "名", "昇", "升", "前", "議", "醒", "早", "到", "起", "及", "款", "倡", "交", "示"}
            Call Xx0()
        ElseIf FAST = "握" Then
            Me.FASTary = New Object() {"有", "手", "住", "拳", "緊", "取", "權", "下"}
            Call Xx0()
        ElseIf FAST = "揖" Then
            Me.FASTary = New Object() {"讓"}
            Call Xx0()
        ElseIf FAST = "揭" Then
            Me.FASTary = New Object() {"曉", "開", "幕", "發", "示", "露", "穿", "櫫", "竿", "下", "起", "揚", "榜"}
            Call Xx0()
        ElseIf FAST = "揮" Then
            Me.FASTary = New Object() {"手", "毫", "舞", "軍", "霍", "別", "發", "刀", "動", "汗", "兵", "拳", "劍", "鞭"}
            Call Xx0()
        ElseIf FAST = "援" Then
            Me.FASTary = New Object() {"助", "手", "引", "救", "用", "例", "軍", "兵"}
            Call Xx0()
        ElseIf FAST = "揪" Then
            Me.FASTary = New Object() {"出", "住"}
            Call Xx0()
        ElseIf FAST = "換" Then
            Me.FASTary = New Object() {"取", "手", "成", "新", "來", "算", "上", "人", "氣", "季", "掉", "約", "車", "班", "洗", "心", "行", "毛"}
            Call Xx0()
        ElseIf FAST = "摒" Then
            Me.FASTary = New Object() {"棄", "除"}
            Call Xx0()
        ElseIf FAST = "揚" Then
            Me.FASTary = New Object() {"言", "名", "棄", "起", "威", "琴", "帆", "州", "手", "聲", "鞭"}
            Call Xx0()
        ElseIf FAST = "揹" Then
            Me.FASTary = New Object() {"負", "黑"}
            Call Xx0()
        ElseIf FAST = "敞" Then
            Me.FASTary = New Object() {"開", "篷", "亮"}
            Call Xx0()
        ElseIf FAST = "敦" Then
            Me.FASTary = New Object() {"煌", "促", "親", "睦", "請", "厚", "聘", "倫", "樸", "實", "勉"}
            Call Xx0()
        ElseIf FAST = "敢" Then
            Me.FASTary = New Object() {"於", "言", "為", "作", "情", "問", "當"}
            Call Xx0()
        ElseIf FAST = "散" Then
            Me.FASTary = New Object() {"發", "會", "步", "去", "佈", "裝", "文", "播", "落", "居", "布", "心", "場", "漫", "出", "開", "熱", "沙"}
            Call Xx0()
        ElseIf FAST = "斑" Then
            Me.FASTary = New Object() {"駁", "點", "斑", "剝", "馬", "鳩", "紋", "白", "痕", "斕"}
            Call Xx0()
        ElseIf FAST = "斐" Then
            Me.FASTary = New Object() {"然"}
            Call Xx0()
        ElseIf FAST = "斯" Then
            Me.FASTary = New Object() {"文", "時", "人"}
            Call Xx0()
        ElseIf FAST = "普" Then
            Me.FASTary = New Object() {"遍", "通", "查", "及", "渡", "選", "考", "照", "羅", "度"}
            Call Xx0()
        ElseIf FAST = "晴" Then
            Me.FASTary = New Object() {"朗", "天", "和", "空"}
            Call Xx0()
        ElseIf FAST = "晶" Then
            Me.FASTary = New Object() {"片", "瑩", "體", "亮", "粒"}
            Call Xx0()
        ElseIf FAST = "景" Then
            Me.FASTary = New Object() {"氣", "觀", "象", "況", "色", "美", "致", "物", "德", "仰", "緻", "像", "行", "慕"}
            Call Xx0()
        ElseIf FAST = "暑" Then
            Me.FASTary = New Object() {"假", "期", "氣", "熱"}
            Call Xx0()
        ElseIf FAST = "智" Then
            Me.FASTary = New Object() {"慧", "利", "能", "育", "力", "囊", "商", "者", "識", "光", "性", "謀", "齒", "巧"}
            Call Xx0()
        ElseIf FAST = "晾" Then
            Me.FASTary = New Object() {"乾", "曬"}
            Call Xx0()
        ElseIf FAST = "曾" Then
            Me.FASTary = New Object() {"經", "文", "子", "孫", "祖"}
            Call Xx0()
        ElseIf FAST = "替" Then
            Me.FASTary = New Object() {"代", "補", "人", "身", "換"}
            Call Xx0()
        ElseIf FAST = "期" Then
            Me.FASTary = New Object() {"間", "限", "望", "待", "貨", "盼", "中", "滿", "許", "日", "末", "刊", "約", "票", "收", "數"}
            Call Xx0()
        ElseIf FAST = "朝" Then
            Me.FASTary = New Object() {"野", "向", "陽", "鮮", "夕", "氣", "會", "天", "日", "聖", "代", "山", "拜", "廷", "覲", "上", "露", "政"}
            Call Xx0()
        ElseIf FAST = "棺" Then
            Me.FASTary = New Object() {"木", "材", "槨"}
            Call Xx0()
        ElseIf FAST = "棕" Then
            Me.FASTary = New Object() {"色", "櫚"}
            Call Xx0()
        ElseIf FAST = "棘" Then
            Me.FASTary = New Object() {"手"}
            Call Xx0()
        ElseIf FAST = "棗" Then
            Me.FASTary = New Object() {"子", "泥"}
            Call Xx0()
        ElseIf FAST = "椅" Then
            Me.FASTary = New Object() {"子", "套", "背", "墊"}
            Call Xx0()
        ElseIf FAST = "棟" Then
            Me.FASTary = New Object() {"樑"}
            Call Xx0()
        ElseIf FAST = "森" Then
            Me.FASTary = New Object() {"林", "嚴"}
            Call Xx0()
        ElseIf FAST = "棧" Then
            Me.FASTary = New Object() {"道"}
            Call Xx0()
        ElseIf FAST = "棒" Then
            Me.FASTary = New Object() {"球", "壇", "子", "槌", "打"}
            Call Xx0()
        ElseIf FAST = "棲" Then
            Me.FASTary = New Object() {"身", "息", "所"}
            Call Xx0()
        ElseIf FAST = "棋" Then
            Me.FASTary = New Object() {"盤", "賽", "子", "士", "局", "藝", "聖", "社", "王"}
            Call Xx0()
        ElseIf FAST = "棍" Then
            Me.FASTary = New Object() {"棒", "子", "球"}
            Call Xx0()
        ElseIf FAST = "植" Then
            Me.FASTary = New Object() {"物", "樹"}
            Call Xx0()
        ElseIf FAST = "棉" Then
            Me.FASTary = New Object() {"被", "花", "紙", "紡", "布", "紗", "質", "襖", "絮", "織", "田", "線", "衣", "條"}
            Call Xx0()
        ElseIf FAST = "棚" Then
            Me.FASTary = New Object() {"架", "子"}
            Call Xx0()
        ElseIf FAST = "款" Then
            ' 款 appears both as the key and as an entry in its own list, so the key's text can
            ' turn up inside FASTary as well as in FAST.
            Me.FASTary = New Object() {"項", "式", "額", "待", "款", "曲", "子"}
            Call Xx0()
        ElseIf FAST = "欺" Then
            Me.FASTary = New Object() {"騙", "壓", "負", "侮", "凌", "瞞", "罔", "人", "生", "矇"}
            Call Xx0()
        ElseIf FAST = "欽" Then
            Me.FASTary = New Object() {"賜", "佩", "命", "羡", "慕"}
            Call Xx0()
        ElseIf FAST = "殘" Then
            Me.FASTary = New Object() {"障", "酷", "留", "忍", "暴", "破", "餘", "廢", "害", "局", "疾", "渣", "存", "骸", "缺", "殺", "虐", "生"}
            Call Xx0()
        ElseIf FAST = "殖" Then
            Me.FASTary = New Object() {"民", "產"}
            Call Xx0()
        ElseIf FAST = "殼" Then
            Me.FASTary = New Object() {"子"}
            Call Xx0()
        ElseIf FAST = "毯" Then
            Me.FASTary = New Object() {"子"}
            Call Xx0()
        ElseIf FAST = "氮" Then
            Me.FASTary = New Object() {"肥", "素"}
            Call Xx0()
        ElseIf FAST = "氯" Then
            Me.FASTary = New Object() {"氣", "離", "化"}
            Call Xx0()
        ElseIf FAST = "港" Then
            Me.FASTary = New Object() {"口", "都", "澳", "警", "市", "幣", "務", "埠", "九", "灣", "墘", "子", "海"}
            Call Xx0()
        ElseIf FAST = "游" Then
            Me.FASTary = New Object() {"泳", "資", "擊", "走", "離", "民", "移", "動", "標", "絲", "魂", "盪"}
            Call Xx0()
        ElseIf FAST = "湔" Then
            Me.FASTary = New Object() {"雪"}
            Call Xx0()
        ElseIf FAST = "渡" Then
            Me.FASTary = New Object() {"假", "輪", "過", "海", "船", "口", "河", "江", "頭"}
            Call Xx0()
        ElseIf FAST = "渲" Then
            Me.FASTary = New Object() {"染"}
            Call Xx0()
        ElseIf FAST = "湧" Then
            Me.FASTary = New Object() {"入", "現", "進", "出", "上", "起", "泉"}
            Call Xx0()
        ElseIf FAST = "湊" Then
            Me.FASTary = New Object() {"足", "巧", "成", "出", "齊", "合", "近", "數"}
            Call Xx0()
        ElseIf FAST = "渠" Then
            Me.FASTary = New Object() {"道"}
            Call Xx0()
        ElseIf FAST = "渥" Then
            ' This entry, "太華", is two characters long, so not every FASTary element is a single
            ' character. Code that treats an entry as one character, for example by indexing into
            ' it or comparing its length to 1, has to handle this case. The 湄 entry "公河" further
            ' down is the other such entry here.
            Me.FASTary = New Object() {"太華"}
            Call Xx0()
        ElseIf FAST = "渣" Then
            Me.FASTary = New Object() {"滓"}
            Call Xx0()
        ElseIf FAST = "減" Then
            Me.FASTary = New Object() {"少", "刑", "輕", "低", "肥", "免", "產", "緩", "至", "弱", "速", "退", "價", "半", "薪", "稅", "縮", "收"}
            Call Xx0()
        ElseIf FAST = "湛" Then
            Me.FASTary = New Object() {"藍"}
            Call Xx0()
        ElseIf FAST = "湘" Then
            Me.FASTary = New Object() {"江", "南"}
            Call Xx0()
        ElseIf FAST = "渤" Then
            Me.FASTary = New Object() {"海"}
            Call Xx0()
        ElseIf FAST = "湖" Then
            Me.FASTary = New Object() {"口", "南", "畔", "區", "北", "泊", "濱", "西", "水", "光", "色", "沼", "田"}
            Call Xx0()
        ElseIf FAST = "湮" Then
            Me.FASTary = New Object() {"滅", "沒"}
            Call Xx0()
        ElseIf FAST = "渭" Then
            Me.FASTary = New Object() {"水"}
            Call Xx0()
        ElseIf FAST = "渦" Then
            Me.FASTary = New Object() {"輪"}
            Call Xx0()
        ElseIf FAST = "湯" Then
            Me.FASTary = New Object() {"圓", "匙", "水", "湯"}
            Call Xx0()
        ElseIf FAST = "渴" Then
            Me.FASTary = New Object() {"望", "求", "死"}
            Call Xx0()
        ElseIf FAST = "湍" Then
            Me.FASTary = New Object() {"急"}
            Call Xx0()
        ElseIf FAST = "渺" Then
            Me.FASTary = New Object() {"茫", "小", "渺"}
            Call Xx0()
        ElseIf FAST = "測" Then
            Me.FASTary = New Object() {"試", "驗", "量", "定", "出", "字", "知", "候", "繪", "時", "溫", "深"}
            Call Xx0()
        ElseIf FAST = "渾" Then
            Me.FASTary = New Object() {"然", "身", "水", "厚", "濁", "噩", "沌", "圓", "蛋", "名"}
            Call Xx0()
        ElseIf FAST = "滋" Then
            Me.FASTary = New Object() {"味", "事", "生", "擾", "潤", "補", "養", "長", "育"}
            Call Xx0()
        ElseIf FAST = "渙" Then
            Me.FASTary = New Object() {"散"}
            Call Xx0()
        ElseIf FAST = "湄" Then
            ' This is the second multi-character entry. Apart from its length, it is stored and
            ' passed on the same way as the single characters in the other branches.
            Me.FASTary = New Object() {"公河"}
            Call Xx0()
        ElseIf FAST = "焙" Then
            Me.FASTary = New Object() {"乾"}
            Call Xx0()
        ElseIf FAST = "焚" Then
            Me.FASTary = New Object() {"化", "燒", "燬", "毀", "香", "身", "風"}
            Call Xx0()
        ElseIf FAST = "焦" Then
            Me.FASTary = New Object() {"點", "慮", "急", "黑", "躁", "距", "炭", "土", "黃", "油", "耳", "心", "灼"}
            Call Xx0()
        ElseIf FAST = "焰" Then
            Me.FASTary = New Object() {"火"}
            Call Xx0()
        ElseIf FAST = "無" Then
            ' Like the other 18-entry lists, this one replaces FASTary entirely. Nothing is
            ' appended to or merged with the array held before.
            Me.FASTary = New Object() {"法", "論", "奈", "疑", "關", "意", "罪", "效", "異", "不", "從", "數", "比", "形", "辜", "限", "誤", "線"}
            Call Xx0()
        ElseIf FAST = "然" Then
            Me.FASTary = New Object() {"而", "後", "則", "否"}
            Call Xx0()
        ElseIf FAST = "煮" Then
            Me.FASTary = New Object() {"飯", "沸", "熟", "食", "成", "菜", "水", "爛"}
            Call Xx0()
        ElseIf FAST = "牌" Then
            Me.FASTary = New Object() {"照", "樓", "價", "子", "號", "位", "九", "桌", "局", "坊"}
            Call Xx0()
        ElseIf FAST = "犄" Then
            Me.FASTary = New Object() {"角"}
            Call Xx0()
        ElseIf FAST = "犀" Then
            Me.FASTary = New Object() {"利", "角", "牛"}
            Call Xx0()
        ElseIf FAST = "猶" Then
            Me.FASTary = New Object() {"如", "豫", "太", "他", "疑", "可", "自", "大"}
            Call Xx0()
        ElseIf FAST = "猥" Then
            Me.FASTary = New Object() {"褻", "瑣"}
            Call Xx0()
        ElseIf FAST = "猴" Then
            Me.FASTary = New Object() {"子", "年", "戲", "兒", "急"}
            Call Xx0()
        ElseIf FAST = "猩" Then
            Me.FASTary = New Object() {"猩", "紅"}
            Call Xx0()
        ElseIf FAST = "琺" Then
            ' This key and 琳 on the next test both map to a one-element list holding 瑯. Each
            ' branch still builds its own array, so the two results are equal in content but are
            ' different objects.
            Me.FASTary = New Object() {"瑯"}
            Call Xx0()
        ElseIf FAST = "琳" Then
            Me.FASTary = New Object() {"瑯"}
            Call Xx0()
        ElseIf FAST = "琢" Then
            Me.FASTary = New Object() {"磨"}
            Call Xx0()
        ElseIf FAST = "琥" Then
            Me.FASTary = New Object() {"珀"}
            Call Xx0()
        ElseIf FAST = "琵" Then
            Me.FASTary = New Object() {"琶"}
            Call Xx0()
        ElseIf FAST = "琴" Then
            Me.FASTary = New Object() {"弦", "藝", "酒", "師", "聲", "架", "調", "瑟", "鍵", "音", "技"}
            Call Xx0()
        ElseIf FAST = "甥" Then
            Me.FASTary = New Object() {"女"}
            Call Xx0()
        ElseIf FAST = "甦" Then
            Me.FASTary = New Object() {"醒"}
            Call Xx0()
        ElseIf FAST = "畫" Then
            Me.FASTary = New Object() {"家", "面", "廊", "展", "室", "筆", "像", "出", "報", "眉", "上", "會", "分", "刊", "一", "商", "布", "紙"}
            Call Xx0()
        ElseIf FAST = "番" Then
            Me.FASTary = New Object() {"茄", "薯", "社", "號", "人", "地"}
            Call Xx0()
        ElseIf FAST = "痢" Then
            Me.FASTary = New Object() {"疾"}
            Call Xx0()
        ElseIf FAST = "痛" Then
            Me.FASTary = New Object() {"苦", "心", "恨", "哭", "斥", "楚", "快", "責", "罵", "惜", "擊", "感", "打", "惡", "處", "風", "飲", "覺"}
            Call Xx0()
        ElseIf FAST = "痙" Then
            Me.FASTary = New Object() {"攣"}
            Call Xx0()
        ElseIf FAST = "痘" Then
            Me.FASTary = New Object() {"子"}
            Call Xx0()
        ElseIf FAST = "痠" Then
            Me.FASTary = New Object() {"痛", "軟"}
            Call Xx0()
        ElseIf FAST = "登" Then
            Me.FASTary = New Object() {"記", "山", "場", "上", "陸", "錄", "機", "載", "船", "台", "報", "門", "基", "岸", "樓", "天", "出", "科"}
            Call Xx0()
        ElseIf FAST = "發" Then
            Me.FASTary = New Object() {"生", "展", "現", "行", "揮", "表", "動", "包", "出", "言", "放", "給", "起", "覺", "佈", "射", "布", "電"}
            Call Xx0()
        ElseIf FAST = "皓" Then
            Me.FASTary = New Object() {"皓", "月", "首"}
            Call Xx0()
        ElseIf FAST = "皴" Then
            Me.FASTary = New Object() {"法"}
            Call Xx0()
        ElseIf FAST = "盜" Then
            Me.FASTary = New Object() {"伐", "匪", "領", "版", "賣", "壘", "用", "取", "賊", "印", "竊", "墓", "汗"}
            Call Xx0()
        ElseIf FAST = "短" Then
            Me.FASTary = New Object() {"期", "線", "缺", "暫", "絀", "少", "打", "褲", "髮", "視", "劇", "跑", "路", "波", "小", "促", "文", "裙"}
            Call Xx0()
        ElseIf FAST = "硝" Then
            Me.FASTary = New Object() {"煙", "酸"}
            Call Xx0()
        ElseIf FAST = "硬" Then
            ' This list holds 17 entries, one short of the longest lists. Counts are set by each
            ' literal alone, with no shared limit applied in code.
            Me.FASTary = New Object() {"體", "幣", "性", "度", "式", "化", "仗", "朗", "塊", "撐", "漢", "說", "幹", "水", "木", "逼", "給"}
            Call Xx0()
        ElseIf FAST = "硯" Then
            Me.FASTary = New Object() {"田", "台"}
            Call Xx0()
        ElseIf FAST = "稍" Then
            Me.FASTary = New Object() {"後", "早", "微", "為", "減", "事", "稍", "懈", "可", "候"}
            Call Xx0()
        ElseIf FAST = "程" Then
            Me.FASTary = New Object() {"序", "度", "式"}
            Call Xx0()
        ElseIf FAST = "稅" Then
            Me.FASTary = New Object() {"捐", "率", "收", "額", "務", "法", "款", "金", "負", "制", "則", "課", "目", "單", "吏"}
            Call Xx0()
        ElseIf FAST = "稀" Then
            Me.FASTary = New Object() {"少", "有", "奇", "釋", "飯", "疏", "罕", "爛", "泥", "薄", "鬆", "客", "粥"}
            Call Xx0()
        ElseIf FAST = "窘" Then
            Me.FASTary = New Object() {"態", "困", "迫", "局"}
            Call Xx0()
        ElseIf FAST = "窗" Then
            Me.FASTary = New Object() {"戶", "簾", "框", "子", "帘", "櫺", "檯", "台", "縫", "帷"}
            Call Xx0()
        ElseIf FAST = "童" Then
            Me.FASTary = New Object() {"年", "裝", "話", "謠", "稚", "工", "女", "心", "子", "顏", "貞", "男"}
            Call Xx0()
        ElseIf FAST = "竣" Then
            Me.FASTary = New Object() {"工", "事"}
            Call Xx0()
        ElseIf FAST = "等" Then
            ' The first entry equals the key itself, so FASTary(0) is "等" after this branch runs.
            Me.FASTary = New Object() {"等", "待", "到", "於", "候", "級", "高", "第", "上", "號", "分", "值", "距", "量", "化", "速", "比", "價"}
            Call Xx0()
        ElseIf FAST = "策" Then
            Me.FASTary = New Object() {"略", "劃", "動", "畫", "士", "應", "反", "勵", "論"}
            Call Xx0()
        ElseIf FAST = "筆" Then
            ' This is the last key in the chain. Reaching it means every earlier comparison has
            ' already failed, which makes it the slowest key to match. A FAST value that matches
            ' no key pays for every comparison before it falls to the Else.
            Me.FASTary = New Object() {"錄", "者", "記", "試", "觸", "下", "跡", "意", "法", "直", "墨", "名", "劃", "會", "挺", "畫", "耕", "調"}
            Call Xx0()
        Else
            ' X13 runs instead of Xx0 when FAST matches no key here.
            Call X13()
        End If
    End Sub
End Class

' Looks up the single character held in FAST and, on a match, stores a list of companion strings
' in FASTary and calls Xx0; when no key matches, control passes to X24 instead. FAST and FASTary
' belong to Form1 rather than to this method, so callers must set FAST first, and Xx0 reads the
' list only after it has just been replaced. Each call runs exactly one of Xx0 or X24, once. The
' Imports line lets System.Environment members be used without qualification.
Imports system.Environment


Partial Friend Class Form1
    Inherits Form


    ''' <summary>
    ''' Selects by a linear If/ElseIf chain, so a key near the bottom such as 鬱 is reached only
    ''' after every earlier key has been compared and has failed. The first matching branch wins and
    ''' ends the chain. Each branch has the same two steps, assign then call, so adding a key means
    ''' adding one more ElseIf with its own array literal and Xx0 call, placed anywhere before the
    ''' Else.
    ''' </summary>
    Sub X23()



        ' The comparison is whole-string: every key here is one character, so a FAST holding two
        ' or more characters matches nothing and falls through to X24. A FAST of Nothing compares
        ' as an empty string in Visual Basic, which also matches no key and reaches the Else
        ' branch rather than throwing.
        If FAST = "闡" Then
            '釋
            FASTary = {"述", "釋", "揚", "明", "發"}
            ' The assignment must come before this call, because Xx0 gets its input only through
            ' FASTary. Swapping the two lines would make Xx0 see the list left over from the
            ' previous lookup.
            Xx0()
        ElseIf FAST = "霰" Then
            ' A one-element array is still an array, so Xx0 gets the same shape of input here as
            ' for longer lists. For example, FAST = "霰" gives FASTary of length 1 holding "彈",
            ' then one call to Xx0, and X24 is not called.
            FASTary = {"彈"}
            Xx0()
        ElseIf FAST = "飄" Then
            '搖、逸、落
            FASTary = {"揚", "浮", "散", "飄", "搖", "逸", "落", "渺", "忽", "零", "盪", "蕩", "雪", "泊", "遊", "逝", "流", "動"}
            ' The list contains the key itself ("飄"), so code using FASTary cannot assume an entry
            ' always differs from FAST. 騰, 巍, 轟, 纖 and 鬱 follow the same pattern further down.
            Xx0()

        ElseIf FAST = "饒" Then
            ' Each array literal builds a new String array on every pass through its branch, and
            ' the previous FASTary is simply replaced, not cleared or merged.
            FASTary = {"富", "恕", "河", "舌"}
            Xx0()
        ElseIf FAST = "饑" Then
            '不離良食：餓、荒、渴、饉
            FASTary = {"餓", "荒", "渴", "饉"}
            ' The list order follows the literal exactly, so any code that reads FASTary by index
            ' or takes its first entry depends on this ordering.
            Xx0()
        ElseIf FAST = "馨" Then
            FASTary = {"香"}
            ' 馨 and 麝 both produce {"香"}, so two different keys can lead Xx0 to see the same list.
            ' Only FAST still tells them apart.
            Xx0()
        ElseIf FAST = "騰" Then
            FASTary = {"出", "空", "騰", "達", "雲", "開"}
            ' "騰" appears in its own list, as noted for 飄.
            Xx0()
        ElseIf FAST = "騷" Then
            FASTary = {"擾", "動", "亂"}
            Xx0()
        ElseIf FAST = "鹹" Then
            FASTary = {"魚", "水", "味", "菜", "肉", "蛋"}
            Xx0()
        ElseIf FAST = "麵" Then
            FASTary = {"包", "粉", "食", "條", "糊", "店", "團"}
            Xx0()

        ElseIf FAST = "黨" Then
            ' This is one of the longest lists, with 18 entries, the same count as 護, 權, 歡, 聽 and
            ' 鐵. Code that sizes anything from FASTary.Length must allow at least that many.
            FASTary = {"部", "員", "內", "籍", "團", "政", "派", "務", "費", "工", "外", "魁", "國", "旗", "紀", "鞭", "徒", "章"}
            Xx0()
        ElseIf FAST = "齟" Then
            FASTary = {"齬"}
            Xx0()
        ElseIf FAST = "儷" Then
            FASTary = {"影", "人"}
            Xx0()
        ElseIf FAST = "囂" Then
            FASTary = {"張"}
            Xx0()
        ElseIf FAST = "屬" Then
            FASTary = {"於", "實", "下", "意", "國", "地", "性", "相", "對", "員", "名"}
            Xx0()
        ElseIf FAST = "巍" Then
            FASTary = {"峨", "然", "巍"}
            Xx0()
        ElseIf FAST = "懼" Then
            FASTary = {"怕", "高"}
            Xx0()
        ElseIf FAST = "攝" Then
            FASTary = {"影", "氏", "取", "去"}
            Xx0()
        ElseIf FAST = "攜" Then
            FASTary = {"帶", "手", "槍", "眷", "款", "幼", "伴"}
            Xx0()
        ElseIf FAST = "櫻" Then
            FASTary = {"花", "桃", "唇"}
            Xx0()
        ElseIf FAST = "欄" Then
            FASTary = {"杆", "柵", "位", "架"}
            Xx0()
        ElseIf FAST = "殲" Then
            FASTary = {"滅", "敵"}
            Xx0()
        ElseIf FAST = "灌" Then
            FASTary = {"溉", "救", "輸", "水", "漿", "木", "注", "醉", "腸"}
            Xx0()
        ElseIf FAST = "爛" Then
            FASTary = {"泥", "掉", "醉", "熟", "貨"}
            Xx0()
        ElseIf FAST = "犧" Then
            FASTary = {"牲"}
            Xx0()
        ElseIf FAST = "纏" Then
            FASTary = {"身", "訟", "鬥", "綿", "繞", "住", "足", "結", "擾", "腳"}
            Xx0()
        ElseIf FAST = "續" Then
            FASTary = {"約", "集", "假", "聘", "篇", "弦"}
            Xx0()
        ElseIf FAST = "羼" Then
            FASTary = {"水"}
            Xx0()
        ElseIf FAST = "蘭" Then
            FASTary = {"陽", "嶼", "花", "州", "若", "房"}
            Xx0()
        ElseIf FAST = "蘚" Then
            FASTary = {"苔"}
            Xx0()
        ElseIf FAST = "蠢" Then
            FASTary = {"蠢欲動"}
            ' Unlike most entries, "蠢欲動" is three characters long, so an element of FASTary is not
            ' guaranteed to be a single character. "君子", "手躡腳" and "鼓喧天" below are other
            ' multi-character entries.
            Xx0()
        ElseIf FAST = "蠟" Then
            FASTary = {"燭", "像", "油", "染", "炬"}
            Xx0()
        ElseIf FAST = "襪" Then
            FASTary = {"子", "套"}
            Xx0()
        ElseIf FAST = "覽" Then
            FASTary = {"勝"}
            Xx0()
        ElseIf FAST = "譴" Then
            FASTary = {"責"}
            Xx0()
        ElseIf FAST = "護" Then
            FASTary = {"照", "士", "法", "理", "送", "航", "衛", "短", "專", "牆", "駕", "身", "校", "具", "持", "花", "罩", "套"}
            Xx0()
        ElseIf FAST = "譽" Then
            FASTary = {"為"}
            Xx0()
        ElseIf FAST = "贓" Then
            FASTary = {"物", "款"}
            Xx0()
        ElseIf FAST = "躊" Then
            FASTary = {"躇"}
            Xx0()
        ElseIf FAST = "躍" Then
            FASTary = {"居", "升", "過", "動", "進", "起", "然", "身"}
            Xx0()

        ElseIf FAST = "躋" Then
            FASTary = {"身"}
            Xx0()
        ElseIf FAST = "轟" Then
            FASTary = {"炸", "動", "隆", "擊", "然", "轟"}
            ' "轟" is both the key and a list entry, as with 飄 and 騰.
            Xx0()
        ElseIf FAST = "辯" Then
            FASTary = {"稱", "論", "護", "解", "駁", "白", "證", "才", "正", "難"}
            Xx0()
        ElseIf FAST = "鐮" Then
            FASTary = {"刀"}
            Xx0()
        ElseIf FAST = "鐳" Then
            FASTary = {"射"}
            Xx0()
        ElseIf FAST = "鐵" Then
            FASTary = {"路", "門", "道", "絲", "窗", "腕", "軌", "板", "條", "架", "定", "塔", "線", "工", "棍", "鎚", "器", "皮"}
            ' The 18 entries of this list are checked only after every key above it has failed, so
            ' its place in the chain affects how long the lookup takes but not the result.
            Xx0()
        ElseIf FAST = "鐲" Then
            FASTary = {"子"}
            Xx0()
        ElseIf FAST = "鐫" Then
            FASTary = {"刻", "琢"}
            Xx0()
        ElseIf FAST = "闢" Then
            FASTary = {"建", "為", "地", "謠", "作", "劃"}
            Xx0()
        ElseIf FAST = "霸" Then
            FASTary = {"王", "佔", "道", "權", "主", "氣", "業", "占"}
            Xx0()

        ElseIf FAST = "霹" Then
            FASTary = {"靂"}
            Xx0()
        ElseIf FAST = "露" Then
            FASTary = {"出", "營", "面", "天", "宿", "臉", "骨", "水", "台", "白", "相", "頭", "珠"}
            Xx0()

        ElseIf FAST = "響" Then
            FASTary = {"應", "起", "亮", "聲", "徹", "馬", "度", "板"}
            Xx0()
        ElseIf FAST = "顧" Then
            FASTary = {"問", "客", "及", "慮", "忌", "全", "到", "家", "員", "念", "名", "盼", "惜"}
            Xx0()

        ElseIf FAST = "饗" Then
            FASTary = {"宴"}
            Xx0()
        ElseIf FAST = "驅" Then
            FASTary = {"逐", "動", "車", "散", "使", "趕", "除", "邪", "策", "蟲", "出", "遣", "鬼"}
            Xx0()
        ElseIf FAST = "驃" Then
            FASTary = {"騎"}
            Xx0()
        ElseIf FAST = "驀" Then
            FASTary = {"地", "然"}
            Xx0()
        ElseIf FAST = "魔" Then
            FASTary = {"術", "鬼", "掌", "王", "爪", "頭", "力", "界", "法", "障"}
            Xx0()
        ElseIf FAST = "魑" Then
            FASTary = {"魅"}
            Xx0()

        ElseIf FAST = "鶯" Then
            FASTary = {"歌", "燕"}
            Xx0()

        ElseIf FAST = "鶴" Then
            FASTary = {"髮", "立"}
            Xx0()
        ElseIf FAST = "麝" Then
            FASTary = {"香"}
            Xx0()
        ElseIf FAST = "黯" Then
            FASTary = {"然", "淡"}
            Xx0()

        ElseIf FAST = "儼" Then
            FASTary = {"然", "如"}
            Xx0()

        ElseIf FAST = "囈" Then
            FASTary = {"語"}
            Xx0()

        ElseIf FAST = "囊" Then
            FASTary = {"括", "空", "中"}
            Xx0()

        ElseIf FAST = "囉" Then
            FASTary = {"嗦", "唆", "嘍"}
            Xx0()
        ElseIf FAST = "孿" Then
            FASTary = {"生"}
            Xx0()
        ElseIf FAST = "巔" Then
            FASTary = {"峰"}
            Xx0()
        ElseIf FAST = "彎" Then
            FASTary = {"曲", "腰", "刀", "下", "度", "路", "頭", "成", "腳"}
            Xx0()
        ElseIf FAST = "懿" Then
            FASTary = {"德", "行"}
            Xx0()
        ElseIf FAST = "攤" Then
            FASTary = {"販", "位", "開", "牌", "還", "子", "派"}
            Xx0()
        ElseIf FAST = "權" Then
            FASTary = {"益", "利", "力", "威", "限", "宜", "衡", "勢", "為", "位", "貴", "狀", "術", "能", "柄", "要", "杖", "謀"}
            Xx0()
        ElseIf FAST = "歡" Then
            FASTary = {"迎", "樂", "喜", "度", "送", "唱", "愉", "呼", "心", "欣", "笑", "聚", "宴", "騰", "娛", "悅", "鬧", "顏"}
            Xx0()
        ElseIf FAST = "灑" Then
            FASTary = {"脫", "水", "上", "落", "出", "遍"}
            Xx0()
        ElseIf FAST = "灘" Then
            FASTary = {"頭", "聲", "上"}
            Xx0()
        ElseIf FAST = "疊" Then
            FASTary = {"嶂", "起", "好"}
            Xx0()
        ElseIf FAST = "癮" Then
            FASTary = {"君子"}
            ' A two-character entry. Any length-based handling in Xx0 or later code must cope with
            ' elements longer than one character.
            Xx0()

        ElseIf FAST = "癬" Then
            FASTary = {"疥"}
            Xx0()
        ElseIf FAST = "籠" Then
            FASTary = {"罩", "子", "統", "絡"}
            Xx0()
        ElseIf FAST = "聾" Then
            FASTary = {"啞", "子"}
            Xx0()
        ElseIf FAST = "聽" Then
            FASTary = {"到", "取", "說", "眾", "見", "講", "從", "得", "話", "聞", "完", "來", "力", "覺", "命", "者", "信", "候"}
            Xx0()
        ElseIf FAST = "臟" Then
            FASTary = {"腑"}
            Xx0()
        ElseIf FAST = "襲" Then
            FASTary = {"擊", "取"}
            Xx0()
        ElseIf FAST = "襯" Then
            FASTary = {"衫", "托", "衣", "出", "裡", "墊"}
            Xx0()
        ElseIf FAST = "讀" Then
            FASTary = {"者", "書", "過", "到", "完", "物", "取", "來", "寫", "法", "本", "秒", "畢", "音", "出", "作", "卡"}
            Xx0()
        ElseIf FAST = "贖" Then
            FASTary = {"款", "金", "回", "罪"}
            Xx0()
        ElseIf FAST = "贗" Then
            FASTary = {"品"}
            Xx0()
        ElseIf FAST = "鑄" Then
            FASTary = {"造", "成", "鐵", "下", "工"}
            Xx0()
        ElseIf FAST = "鑑" Then
            FASTary = {"定", "識", "賞", "別"}
            ' 鑑 and 鑒 are separate keys with overlapping lists ("定" and "賞" appear in both). Each
            ' is matched only by its own exact character, so one never stands in for the other.
            Xx0()
        ElseIf FAST = "鑒" Then
            FASTary = {"於", "定", "賞"}
            Xx0()
        ElseIf FAST = "韃" Then
            FASTary = {"靼"}
            Xx0()
        ElseIf FAST = "顫" Then
            FASTary = {"抖", "慄", "動"}
            Xx0()
        ElseIf FAST = "饕" Then
            FASTary = {"餮"}
            Xx0()
        ElseIf FAST = "驕" Then
            FASTary = {"傲", "恣", "縱", "矜", "女", "陽"}
            Xx0()
        ElseIf FAST = "驍" Then
            FASTary = {"勇", "將"}
            Xx0()
        ElseIf FAST = "髒" Then
            FASTary = {"亂", "話", "錢"}
            Xx0()
        ElseIf FAST = "鬚" Then
            FASTary = {"眉", "生"}
            Xx0()
        ElseIf FAST = "鰱" Then
            FASTary = {"魚"}
            ' 鰱, 鰻, 鱔, 鱷 and 鱸 each build their own {"魚"} array. The contents are equal, but a new
            ' array is created per call.
            Xx0()
        ElseIf FAST = "鰻" Then
            FASTary = {"魚"}
            Xx0()
        ElseIf FAST = "鷓" Then
            FASTary = {"鴣"}
            Xx0()
        ElseIf FAST = "鷗" Then
            FASTary = {"鳥"}
            Xx0()
        ElseIf FAST = "巖" Then
            FASTary = {"洞"}
            Xx0()
        ElseIf FAST = "戀" Then
            FASTary = {"愛", "情", "棧", "人", "曲", "歌"}
            Xx0()
        ElseIf FAST = "攫" Then
            FASTary = {"取", "奪"}
            Xx0()

        ElseIf FAST = "攪" Then
            FASTary = {"拌", "局", "亂", "和", "碎", "動"}
            Xx0()
        ElseIf FAST = "曬" Then
            FASTary = {"乾", "場", "黑"}
            Xx0()
        ElseIf FAST = "竊" Then
            FASTary = {"盜", "取", "案", "賊", "嫌", "據", "聽", "犯", "喜", "用", "笑", "名"}
            Xx0()
        ElseIf FAST = "籤" Then
            FASTary = {"詩"}
            Xx0()
        ElseIf FAST = "纖" Then
            FASTary = {"維", "細", "弱", "腰", "纖"}
            ' "纖" is a member of its own list.
            Xx0()
        ElseIf FAST = "蘸" Then
            FASTary = {"上"}
            Xx0()
        ElseIf FAST = "蘿" Then
            FASTary = {"蔔"}
            Xx0()
        ElseIf FAST = "蠱" Then
            FASTary = {"毒", "惑"}
            Xx0()
        ElseIf FAST = "變" Then
            FASTary = {"化", "更", "成", "動", "數", "造", "得", "遷", "相", "革", "賣", "為", "質", "色", "形", "通", "故", "局"}
            ' Another 18-entry list, reached late in the chain; the order of entries is kept as
            ' written.
            Xx0()
        ElseIf FAST = "邏" Then
            FASTary = {"輯"}
            Xx0()
        ElseIf FAST = "鑣" Then
            FASTary = {"客"}
            Xx0()
        ElseIf FAST = "顯" Then
            FASTary = {"示", "然", "得", "著", "見", "現", "出", "明", "露", "靈", "眼", "榮", "赫", "達", "要", "者", "祖", "影"}
            Xx0()
        ElseIf FAST = "驚" Then
            FASTary = {"人", "訝", "嚇", "喜", "動", "慌", "醒", "奇", "險", "魂", "覺", "嘆", "恐", "愕", "惶", "懼", "異", "心"}
            Xx0()
        ElseIf FAST = "驛" Then
            FASTary = {"馬", "站"}
            Xx0()
        ElseIf FAST = "驗" Then
            FASTary = {"收", "屍", "證", "傷", "尿", "血", "光", "看", "方", "明"}
            Xx0()
        ElseIf FAST = "體" Then
            FASTary = {"育", "系", "制", "操", "力", "質", "會", "諒", "驗", "重", "檢", "能", "認", "積", "專", "內", "型", "壇"}
            Xx0()
        ElseIf FAST = "鱔" Then
            FASTary = {"魚"}
            Xx0()
        ElseIf FAST = "鱗" Then
            FASTary = {"次", "莖", "片"}
            Xx0()
        ElseIf FAST = "麟" Then
            FASTary = {"兒", "角"}
            Xx0()
        ElseIf FAST = "黴" Then
            FASTary = {"菌"}
            Xx0()
        ElseIf FAST = "囑" Then
            FASTary = {"咐", "託"}
            Xx0()
        ElseIf FAST = "壩" Then
            FASTary = {"子"}
            Xx0()
        ElseIf FAST = "攬" Then
            FASTary = {"勝", "貨", "權"}
            Xx0()
        ElseIf FAST = "癱" Then
            FASTary = {"瘓", "軟"}
            Xx0()
        ElseIf FAST = "癲" Then
            FASTary = {"癇", "狂"}
            Xx0()
        ElseIf FAST = "矗" Then
            FASTary = {"立"}
            Xx0()
        ElseIf FAST = "罐" Then
            FASTary = {"頭", "裝", "子"}
            Xx0()
        ElseIf FAST = "羈" Then
            FASTary = {"押", "絆", "留", "旅"}
            Xx0()
        ElseIf FAST = "蠶" Then
            FASTary = {"食", "絲", "豆", "桑"}
            Xx0()
        ElseIf FAST = "衢" Then
            FASTary = {"巷"}
            Xx0()
        ElseIf FAST = "讓" Then
            FASTary = {"步", "給", "國", "與", "出", "賢", "渡", "路", "位", "價", "開", "座"}
            Xx0()
        ElseIf FAST = "讒" Then
            FASTary = {"言"}
            Xx0()
        ElseIf FAST = "讖" Then
            FASTary = {"語"}
            Xx0()
        ElseIf FAST = "艷" Then
            FASTary = {"麗", "陽", "舞", "羨", "福", "事", "色"}
            ' 艷 here and 豔 further down are distinct keys with different lists. A FAST holding one
            ' of them never matches the other's branch.
            Xx0()
        ElseIf FAST = "釀" Then
            FASTary = {"成", "造", "酒", "製", "禍"}
            Xx0()
        ElseIf FAST = "靈" Then
            FASTary = {"活", "魂", "感", "光", "敏", "堂", "巧", "芝", "驗", "位", "氣", "車", "性", "柩", "前", "藥", "丹", "動"}
            Xx0()
        ElseIf FAST = "驟" Then
            FASTary = {"然", "雨", "變"}
            Xx0()
        ElseIf FAST = "鬢" Then
            FASTary = {"毛"}
            Xx0()
        ElseIf FAST = "鷹" Then
            FASTary = {"架", "派", "揚", "犬"}
            Xx0()

        ElseIf FAST = "鷺" Then
            FASTary = {"鷥"}
            Xx0()
        ElseIf FAST = "鹼" Then
            FASTary = {"性", "液"}
            Xx0()

        ElseIf FAST = "鹽" Then
            FASTary = {"水", "埔", "寮", "分", "酸", "類", "湖", "場", "田"}
            Xx0()
        ElseIf FAST = "齷" Then
            FASTary = {"齪"}
            Xx0()
        ElseIf FAST = "齲" Then
            FASTary = {"齒"}
            Xx0()
        ElseIf FAST = "廳" Then
            FASTary = {"舍", "長", "堂"}
            Xx0()
        ElseIf FAST = "灣" Then
            FASTary = {"頭", "仔", "流"}
            Xx0()

        ElseIf FAST = "籬" Then
            FASTary = {"笆", "下"}
            Xx0()
        ElseIf FAST = "籮" Then
            FASTary = {"筐"}
            Xx0()
        ElseIf FAST = "蠻" Then
            FASTary = {"橫", "幹", "荒", "族", "行"}
            Xx0()

        ElseIf FAST = "觀" Then
            FASTary = {"光", "念", "察", "眾", "音", "賞", "點", "望", "摩", "看", "禮", "瞻", "測", "感", "台", "戰", "色", "日"}
            Xx0()

        ElseIf FAST = "躡" Then
            FASTary = {"手躡腳"}
            ' "手躡腳" is a three-character entry, like "蠢欲動" above.
            Xx0()
        ElseIf FAST = "鑲" Then
            FASTary = {"嵌", "金", "滿", "住"}
            Xx0()
        ElseIf FAST = "鑰" Then
            FASTary = {"匙"}
            Xx0()
        ElseIf FAST = "顱" Then
            FASTary = {"骨"}
            Xx0()
        ElseIf FAST = "饞" Then
            FASTary = {"嘴"}
            Xx0()
        ElseIf FAST = "黌" Then
            FASTary = {"宮"}
            Xx0()
        ElseIf FAST = "矚" Then
            FASTary = {"目"}
            Xx0()
        ElseIf FAST = "讚" Then
            FASTary = {"揚", "賞", "許", "美", "譽", "嘆", "佩", "頌", "歎"}
            Xx0()

        ElseIf FAST = "纜" Then
            FASTary = {"車", "線", "繩"}
            Xx0()
            '纜車
        ElseIf FAST = "讜" Then
            FASTary = {"論"}
            Xx0()
        ElseIf FAST = "鑽" Then
            FASTary = {"石", "研", "戒", "探", "進", "入", "出", "營", "成", "洞", "頭", "孔", "鑿", "空", "開", "台"}
            Xx0()

        ElseIf FAST = "鑾" Then
            FASTary = {"駕"}
            Xx0()
        ElseIf FAST = "鑼" Then
            FASTary = {"鼓喧天"}
            ' "鼓喧天" is a three-character entry, so elements of FASTary vary in length.
            Xx0()
        ElseIf FAST = "鱷" Then
            FASTary = {"魚"}
            Xx0()
        ElseIf FAST = "鱸" Then
            FASTary = {"魚"}
            Xx0()
        ElseIf FAST = "豔" Then
            FASTary = {"麗", "福", "陽"}
            Xx0()
        ElseIf FAST = "鑿" Then
            FASTary = {"井", "子", "洞", "山"}
            Xx0()
        ElseIf FAST = "鸚" Then
            FASTary = {"鵡"}
            Xx0()
        ElseIf FAST = "驪" Then
            FASTary = {"歌", "珠"}
            Xx0()

        ElseIf FAST = "鬱" Then
            FASTary = {"悶", "鬱", "積", "抑", "結"}
            ' The last key in the chain. Its list includes "鬱" itself, so for FAST = "鬱" the key
            ' also appears in FASTary.
            Xx0()

        Else
            ' On this path FASTary is not assigned, so X24 runs with whatever list the previous
            ' successful lookup left behind, or with FASTary's value before any lookup. Xx0 is not
            ' called. For example, FAST = "A" matches no key and goes straight here, so the chain
            ' costs one full pass of failed comparisons before X24 starts.
            X24()
        End If


    End Sub

End Class

' Looks up a short key held in the form's FAST field against a fixed table of Traditional Chinese
' characters and, on a hit, stores the matching list of follow-on strings in FASTary before
' calling Xx0. Each entry lists strings that can follow the key to make a word or phrase, so "縮"
' yields "短", "小" and so on, giving 縮短 and 縮小. X21 covers only one slice of the table. A key not
' found here is passed on by calling X22, so the lookups form a chain that keeps going until some
' method in it finds the key. FAST must be set before X21 runs, and FASTary is only meaningful
' after a hit.
Imports System.Security
Imports mshtml
Partial Friend Class Form1
    ''' <summary>
    ''' Tests FAST against each key in turn with whole-string equality. The first match wins: it
    ''' replaces FASTary with a new array, calls Xx0 and leaves, so no later test and no X22 call
    ''' runs for that key. Xx0 takes no arguments, so the only data this step passes to it is what
    ''' sits in the form's fields, FASTary above all. If nothing matches, FASTary is left as it was
    ''' and control falls through to X22 at the end.
    ''' </summary>
    Public Sub X21()
        ' Every branch follows the same three steps, and their order matters. FASTary must be
        ' assigned before Xx0 runs so that Xx0 sees this key's list and not an earlier one. Exit
        ' Sub must come last; without it, control would go on to the remaining tests and then to
        ' X22 even though the key was already handled. A FAST value of Nothing compares equal to
        ' an empty string in Visual Basic, so it matches no key here and ends up at X22.
        If FAST = "篷" Then FASTary = {"車"} : Xx0() : Exit Sub
        If FAST = "糜" Then FASTary = {"爛"} : Xx0() : Exit Sub
        ' Lists vary in length. This key has three follow-ons, so a hit on "糞" leaves FASTary with
        ' Length 3, holding "便", "坑" and "土", which make 糞便, 糞坑 and 糞土.
        If FAST = "糞" Then FASTary = {"便", "坑", "土"} : Xx0() : Exit Sub
        If FAST = "糟" Then FASTary = {"糕", "蹋", "塌", "糠"} : Xx0() : Exit Sub
        If FAST = "糙" Then FASTary = {"米"} : Xx0() : Exit Sub
        ' The order of strings inside a list is kept exactly as written, since the array literal
        ' is stored as is. If anything downstream shows or picks by index, the first entry, here
        ' "短", comes first.
        If FAST = "縮" Then FASTary = {"短", "小", "減", "水", "影", "頭", "寫", "回", "到", "成", "進", "緊"} : Xx0() : Exit Sub
        If FAST = "績" Then FASTary = {"效", "分", "學", "業"} : Xx0() : Exit Sub
        If FAST = "縷" Then FASTary = {"述"} : Xx0() : Exit Sub
        If FAST = "繃" Then FASTary = {"緊", "帶"} : Xx0() : Exit Sub
        If FAST = "縫" Then FASTary = {"製", "合", "紉", "隙", "補", "上", "好", "綴"} : Xx0() : Exit Sub
        ' The longest lists in this slice hold eighteen entries, as this one for "總" does. Adding
        ' to a list only means extending its array literal, and no length is declared elsewhere in
        ' this method.
        If FAST = "總" Then FASTary = {"統", "會", "理", "是", "額", "裁", "計", "數", "廠", "部", "共", "務", "算", "值", "局", "之", "署", "體"} : Xx0() : Exit Sub
        If FAST = "縱" Then FASTary = {"火", "使", "然", "容", "橫", "谷", "貫", "身", "向", "令", "隊", "慾"} : Xx0() : Exit Sub
        If FAST = "繁" Then FASTary = {"榮", "殖", "忙", "多", "華", "複", "重", "雜", "瑣", "衍", "密", "盛", "星", "細", "亂", "難", "茂", "鉅"} : Xx0() : Exit Sub
        If FAST = "縹" Then FASTary = {"緲"} : Xx0() : Exit Sub
        If FAST = "聲" Then FASTary = {"明", "音", "援", "稱", "浪", "望", "勢", "寶", "譽", "響", "名", "言", "張", "光", "樂", "色", "討", "威"} : Xx0() : Exit Sub
        If FAST = "聰" Then FASTary = {"明", "敏", "慧", "穎"} : Xx0() : Exit Sub
        If FAST = "聯" Then FASTary = {"合", "盟", "絡", "繫", "邦", "軍", "招", "誼", "手", "考", "隊", "賽", "會", "名", "想", "席", "營", "歡"} : Xx0() : Exit Sub
        If FAST = "聳" Then FASTary = {"立", "肩", "動"} : Xx0() : Exit Sub
        If FAST = "臆" Then FASTary = {"測", "斷"} : Xx0() : Exit Sub
        If FAST = "臃" Then FASTary = {"腫"} : Xx0() : Exit Sub
        If FAST = "膺" Then FASTary = {"選", "任", "品"} : Xx0() : Exit Sub
        If FAST = "臂" Then FASTary = {"力", "膀", "章"} : Xx0() : Exit Sub
        If FAST = "臀" Then FASTary = {"部"} : Xx0() : Exit Sub
        If FAST = "膿" Then FASTary = {"包"} : Xx0() : Exit Sub
        If FAST = "膽" Then FASTary = {"識", "子", "敢", "小", "量", "囊", "怯", "寒", "力"} : Xx0() : Exit Sub
        If FAST = "臉" Then FASTary = {"色", "頰", "孔", "龐", "紅", "型", "譜", "蛋", "盆", "皮", "面"} : Xx0() : Exit Sub
        ' An entry need not be a single character. Here the one follow-on is the three-character
        ' string "炙人口", so a hit gives FASTary(0) = "炙人口" and Length 1. Code that reads FASTary
        ' must not assume each element is one character long.
        If FAST = "膾" Then FASTary = {"炙人口"} : Xx0() : Exit Sub
        If FAST = "臨" Then FASTary = {"時", "檢", "床", "場", "走", "行", "陣", "近", "終", "危", "安", "盆", "別", "摹", "去", "江", "到", "頭"} : Xx0() : Exit Sub
        If FAST = "舉" Then FASTary = {"行", "辦", "動", "例", "發", "凡", "世", "出", "手", "人", "重", "措", "止", "起", "槍", "債", "家", "國"} : Xx0() : Exit Sub
        If FAST = "艱" Then FASTary = {"辛", "困", "難", "苦", "鉅", "巨", "澀", "深", "險"} : Xx0() : Exit Sub
        If FAST = "薪" Then FASTary = {"資", "水", "傳", "津", "俸", "酬", "金", "給", "餉", "柴", "火"} : Xx0() : Exit Sub
        If FAST = "薄" Then FASTary = {"弱", "膜", "紗", "片", "霧", "荷", "懲", "餅", "紙", "倖", "曉", "情", "酒", "田", "暮", "命"} : Xx0() : Exit Sub
        If FAST = "薑" Then FASTary = {"餅", "末", "汁"} : Xx0() : Exit Sub
        If FAST = "薔" Then FASTary = {"薇"} : Xx0() : Exit Sub
        If FAST = "薯" Then FASTary = {"條"} : Xx0() : Exit Sub
        If FAST = "虧" Then FASTary = {"損", "本", "空", "欠", "蝕", "累", "待", "心"} : Xx0() : Exit Sub
        If FAST = "蟑" Then FASTary = {"螂"} : Xx0() : Exit Sub
        ' Different keys may share the same follow-on list. "蟑" on the line above and "螳" here
        ' both produce {"螂"}, and each line still builds its own separate array.
        If FAST = "螳" Then FASTary = {"螂"} : Xx0() : Exit Sub
        If FAST = "蟒" Then FASTary = {"蛇"} : Xx0() : Exit Sub
        If FAST = "螺" Then FASTary = {"絲", "旋", "栓", "紋", "線"} : Xx0() : Exit Sub
        If FAST = "蟋" Then FASTary = {"蟀"} : Xx0() : Exit Sub
        If FAST = "褻" Then FASTary = {"瀆"} : Xx0() : Exit Sub
        If FAST = "襄" Then FASTary = {"理", "助", "陽", "贊", "王"} : Xx0() : Exit Sub
        If FAST = "覬" Then FASTary = {"覦"} : Xx0() : Exit Sub
        If FAST = "謎" Then FASTary = {"題", "底", "語", "團"} : Xx0() : Exit Sub
        If FAST = "謙" Then FASTary = {"虛", "和", "稱", "遜", "讓", "恭", "卑", "詞", "辭"} : Xx0() : Exit Sub
        If FAST = "講" Then FASTary = {"座", "話", "究", "習", "求", "師", "解", "授", "演", "台", "題", "出", "學", "述", "理", "義", "堂", "稿"} : Xx0() : Exit Sub
        If FAST = "謊" Then FASTary = {"報", "言", "話"} : Xx0() : Exit Sub
        If FAST = "謠" Then FASTary = {"言", "傳"} : Xx0() : Exit Sub
        ' A list may contain its own key. "謝" lists "謝" so that 謝謝 can be formed; "隱", "嬸" and "藐"
        ' further down do the same.
        If FAST = "謝" Then FASTary = {"意", "謝", "罪", "絕", "幕", "世", "恩", "忱", "禮", "神", "函", "客", "帖"} : Xx0() : Exit Sub
        If FAST = "謄" Then FASTary = {"本", "寫", "錄"} : Xx0() : Exit Sub
        If FAST = "豁" Then FASTary = {"達", "免", "然"} : Xx0() : Exit Sub
        If FAST = "賺" Then FASTary = {"錢", "取", "到", "頭"} : Xx0() : Exit Sub
        If FAST = "賽" Then FASTary = {"程", "馬", "車", "場", "跑", "會", "球"} : Xx0() : Exit Sub
        If FAST = "購" Then FASTary = {"買", "置", "屋", "得", "物", "入", "料", "用", "貨", "食"} : Xx0() : Exit Sub
        If FAST = "賸" Then FASTary = {"餘", "下"} : Xx0() : Exit Sub
        If FAST = "趨" Then FASTary = {"勢", "於", "向", "近"} : Xx0() : Exit Sub
        If FAST = "蹉" Then FASTary = {"跎"} : Xx0() : Exit Sub
        If FAST = "蹊" Then FASTary = {"蹺", "徑"} : Xx0() : Exit Sub
        If FAST = "轄" Then FASTary = {"區", "境", "地"} : Xx0() : Exit Sub
        If FAST = "輾" Then FASTary = {"轉", "斃", "過", "米", "成", "平"} : Xx0() : Exit Sub
        If FAST = "轅" Then FASTary = {"門"} : Xx0() : Exit Sub
        If FAST = "輿" Then FASTary = {"論", "情"} : Xx0() : Exit Sub
        If FAST = "避" Then FASTary = {"免", "開", "孕", "難", "諱", "邪", "嫌", "風", "稅", "雨", "害", "暑", "禍", "寒", "惡", "債"} : Xx0() : Exit Sub
        If FAST = "遽" Then FASTary = {"下", "然", "聞", "爾"} : Xx0() : Exit Sub
        If FAST = "還" Then FASTary = {"是", "有", "給", "好", "擊", "債", "錢", "款", "清", "原", "手", "本", "願", "鄉", "價", "口", "俗", "魂"} : Xx0() : Exit Sub
        If FAST = "邁" Then FASTary = {"向", "進", "入", "出", "開", "步", "往"} : Xx0() : Exit Sub
        If FAST = "邂" Then FASTary = {"逅"} : Xx0() : Exit Sub
        If FAST = "邀" Then FASTary = {"請", "集", "約", "宴", "功"} : Xx0() : Exit Sub
        If FAST = "醞" Then FASTary = {"釀", "成"} : Xx0() : Exit Sub
        If FAST = "醜" Then FASTary = {"聞", "陋", "化", "惡", "事", "態", "行", "劇", "詆", "名"} : Xx0() : Exit Sub
        If FAST = "鍍" Then FASTary = {"金", "鋅", "銀", "上"} : Xx0() : Exit Sub
        ' "光燈" is a two-character follow-on, so "鎂" becomes 鎂光燈 in one step rather than through a
        ' second lookup.
        If FAST = "鎂" Then FASTary = {"光燈"} : Xx0() : Exit Sub
        If FAST = "鍵" Then FASTary = {"盤", "入", "控"} : Xx0() : Exit Sub
        If FAST = "鍊" Then FASTary = {"子", "條"} : Xx0() : Exit Sub
        If FAST = "鍥" Then FASTary = {"而不捨"} : Xx0() : Exit Sub
        If FAST = "鍋" Then FASTary = {"爐", "蓋", "子"} : Xx0() : Exit Sub
        ' "鍊" is a follow-on here and also a key on its own a few lines up. Matching "錘" only
        ' stores this list and does not look up "鍊" again. Any second lookup would need FAST to be
        ' set to "鍊" and the chain to be entered again.
        If FAST = "錘" Then FASTary = {"鍊", "子"} : Xx0() : Exit Sub
        If FAST = "鍾" Then FASTary = {"馗", "愛", "情", "山"} : Xx0() : Exit Sub
        If FAST = "鍛" Then FASTary = {"鍊", "造", "煉"} : Xx0() : Exit Sub
        If FAST = "闊" Then FASTary = {"別", "綽", "步", "少", "佬", "度", "氣"} : Xx0() : Exit Sub
        If FAST = "闌" Then FASTary = {"珊"} : Xx0() : Exit Sub
        If FAST = "闈" Then FASTary = {"場"} : Xx0() : Exit Sub
        ' Keys are compared only against FAST, never against the follow-on strings, so a character
        ' such as "隱" can be both a key and an entry in its own list without a loop.
        If FAST = "隱" Then FASTary = {"憂", "藏", "瞞", "約", "密", "然", "含", "形", "隱", "情", "匿", "私", "性", "喻", "蔽", "忍", "居", "身"} : Xx0() : Exit Sub
        If FAST = "隸" Then FASTary = {"屬", "書"} : Xx0() : Exit Sub
        If FAST = "雖" Then FASTary = {"然", "說", "則"} : Xx0() : Exit Sub
        If FAST = "霜" Then FASTary = {"雪", "凍", "害", "天"} : Xx0() : Exit Sub
        If FAST = "霞" Then FASTary = {"雲", "光", "彩"} : Xx0() : Exit Sub
        If FAST = "鞠" Then FASTary = {"躬"} : Xx0() : Exit Sub
        If FAST = "韓" Then FASTary = {"國", "戰", "信", "愈", "文"} : Xx0() : Exit Sub
        If FAST = "顆" Then FASTary = {"粒"} : Xx0() : Exit Sub
        If FAST = "颶" Then FASTary = {"風"} : Xx0() : Exit Sub
        If FAST = "餵" Then FASTary = {"食", "養", "給", "奶"} : Xx0() : Exit Sub
        If FAST = "駿" Then FASTary = {"逸", "馬"} : Xx0() : Exit Sub
        If FAST = "鮮" Then FASTary = {"明", "花", "少", "血", "艷", "紅", "有", "麗", "活", "果", "美", "豔", "魚", "嫩", "肉", "味", "亮", "貨"} : Xx0() : Exit Sub
        If FAST = "鮪" Then FASTary = {"魚", "釣"} : Xx0() : Exit Sub
        If FAST = "鮭" Then FASTary = {"魚"} : Xx0() : Exit Sub
        If FAST = "鴻" Then FASTary = {"福", "基", "志", "儒", "業", "溝", "運", "文", "圖", "雁", "恩", "博"} : Xx0() : Exit Sub
        If FAST = "鴿" Then FASTary = {"子"} : Xx0() : Exit Sub
        If FAST = "麋" Then FASTary = {"鹿"} : Xx0() : Exit Sub
        If FAST = "黏" Then FASTary = {"土", "貼", "著", "液", "膜", "稠", "性", "住", "合", "附"} : Xx0() : Exit Sub
        If FAST = "點" Then FASTary = {"燃", "心", "頭", "火", "名", "滴", "子", "上", "鐘", "出", "綴", "數", "睛", "燈", "收", "交", "字", "歌"} : Xx0() : Exit Sub
        If FAST = "黝" Then FASTary = {"黑"} : Xx0() : Exit Sub
        If FAST = "黛" Then FASTary = {"玉"} : Xx0() : Exit Sub
        If FAST = "鼾" Then FASTary = {"聲"} : Xx0() : Exit Sub
        If FAST = "齋" Then FASTary = {"戒", "醮", "堂", "舍", "供", "飯"} : Xx0() : Exit Sub
        If FAST = "叢" Then FASTary = {"生", "林", "書", "聚"} : Xx0() : Exit Sub
        If FAST = "嚮" Then FASTary = {"往", "導"} : Xx0() : Exit Sub
        If FAST = "壘" Then FASTary = {"球"} : Xx0() : Exit Sub
        If FAST = "嬸" Then FASTary = {"婆", "嬸", "母"} : Xx0() : Exit Sub
        If FAST = "戳" Then FASTary = {"記"} : Xx0() : Exit Sub
        If FAST = "擴" Then FASTary = {"大", "建", "充", "張", "展", "散", "音"} : Xx0() : Exit Sub
        If FAST = "擲" Then FASTary = {"骰", "瓶"} : Xx0() : Exit Sub
        If FAST = "擾" Then FASTary = {"亂", "民", "攘", "動"} : Xx0() : Exit Sub
        If FAST = "攆" Then FASTary = {"走"} : Xx0() : Exit Sub
        If FAST = "擺" Then FASTary = {"脫", "設", "平", "出", "放", "明", "佈", "動", "上", "開", "下", "長", "成", "好"} : Xx0() : Exit Sub
        If FAST = "擷" Then FASTary = {"取"} : Xx0() : Exit Sub
        If FAST = "斷" Then FASTary = {"電", "水", "層", "裂", "交", "頭", "絕", "然", "定", "言", "氣", "送", "面", "崖", "續", "路", "炊", "線"} : Xx0() : Exit Sub
        If FAST = "朦" Then FASTary = {"朧"} : Xx0() : Exit Sub
        If FAST = "檳" Then FASTary = {"榔"} : Xx0() : Exit Sub
        If FAST = "櫃" Then FASTary = {"台", "檯", "子"} : Xx0() : Exit Sub
        If FAST = "檸" Then FASTary = {"檬"} : Xx0() : Exit Sub
        ' "檯" is a key here and also appears in the list for "櫃" just above. Which list is
        ' produced depends only on the value of FAST, not on the order of these lines, because no
        ' two keys in this method are the same.
        If FAST = "檯" Then FASTary = {"面", "燈", "子"} : Xx0() : Exit Sub
        If FAST = "歸" Then FASTary = {"仁", "屬", "還", "案", "納", "國", "於", "入", "隊", "功", "類", "宿", "咎", "鄉", "人", "期", "諸", "寧"} : Xx0() : Exit Sub
        If FAST = "殯" Then FASTary = {"葬", "儀"} : Xx0() : Exit Sub
        If FAST = "瀉" Then FASTary = {"藥", "肚", "劑", "地"} : Xx0() : Exit Sub
        If FAST = "瀋" Then FASTary = {"陽"} : Xx0() : Exit Sub
        If FAST = "濾" Then FASTary = {"器", "紙", "液"} : Xx0() : Exit Sub
        If FAST = "瀆" Then FASTary = {"職"} : Xx0() : Exit Sub
        If FAST = "瀑" Then FASTary = {"布"} : Xx0() : Exit Sub
        If FAST = "瀏" Then FASTary = {"覽", "海"} : Xx0() : Exit Sub
        If FAST = "獵" Then FASTary = {"槍", "人", "物", "取", "裝", "鷹", "鳥", "獲", "到"} : Xx0() : Exit Sub
        If FAST = "璧" Then FASTary = {"人", "玉", "合"} : Xx0() : Exit Sub
        ' Another multi-character follow-on: "中捉鱉" joined to the key makes the four-character
        ' phrase 甕中捉鱉.
        If FAST = "甕" Then FASTary = {"中捉鱉"} : Xx0() : Exit Sub
        If FAST = "癖" Then FASTary = {"好", "性"} : Xx0() : Exit Sub
        If FAST = "癒" Then FASTary = {"合"} : Xx0() : Exit Sub
        If FAST = "瞻" Then FASTary = {"仰", "望", "前"} : Xx0() : Exit Sub
        If FAST = "禮" Then FASTary = {"物", "品", "拜", "堂", "服", "貌", "儀", "遇", "讓", "券", "金", "聘", "俗", "節", "讚", "數", "教", "義"} : Xx0() : Exit Sub
        If FAST = "穢" Then FASTary = {"物", "語", "氣", "亂", "土"} : Xx0() : Exit Sub
        If FAST = "穠" Then FASTary = {"纖"} : Xx0() : Exit Sub
        If FAST = "竄" Then FASTary = {"出", "改", "逃", "入", "進"} : Xx0() : Exit Sub
        If FAST = "竅" Then FASTary = {"門"} : Xx0() : Exit Sub
        If FAST = "簧" Then FASTary = {"片"} : Xx0() : Exit Sub
        If FAST = "簪" Then FASTary = {"花"} : Xx0() : Exit Sub
        If FAST = "簡" Then FASTary = {"易", "單", "報", "直", "化", "陋", "章", "便", "介", "明", "短", "稱", "潔", "任", "略", "樸", "要", "訊"} : Xx0() : Exit Sub
        If FAST = "糧" Then FASTary = {"食", "倉", "作", "餉", "草"} : Xx0() : Exit Sub
        If FAST = "織" Then FASTary = {"布", "機", "成", "物", "出", "女", "襪", "花"} : Xx0() : Exit Sub
        If FAST = "繕" Then FASTary = {"寫"} : Xx0() : Exit Sub
        If FAST = "繞" Then FASTary = {"行", "道", "樑", "路", "成"} : Xx0() : Exit Sub
        If FAST = "繚" Then FASTary = {"繞"} : Xx0() : Exit Sub
        If FAST = "繡" Then FASTary = {"花", "球"} : Xx0() : Exit Sub
        If FAST = "翹" Then FASTary = {"楚", "首", "起"} : Xx0() : Exit Sub
        If FAST = "翻" Then FASTary = {"譯", "案", "身", "覆", "閱", "新", "修", "版", "船", "臉", "供", "開", "滾", "本", "轉", "車", "出", "動"} : Xx0() : Exit Sub
        If FAST = "職" Then FASTary = {"務", "業", "員", "權", "責", "位", "校", "工", "掌", "能", "司", "守", "稱", "志", "銜", "事"} : Xx0() : Exit Sub
        If FAST = "臍" Then FASTary = {"帶"} : Xx0() : Exit Sub
        If FAST = "舊" Then FASTary = {"址", "式", "事", "衣", "案", "情", "觀", "曆", "屬", "作", "日", "制", "法", "時", "帳", "稱", "人", "地"} : Xx0() : Exit Sub
        If FAST = "藏" Then FASTary = {"匿", "身", "書", "人", "族", "私", "胞", "拙", "嬌", "鋒", "寶", "語", "文", "青"} : Xx0() : Exit Sub
        If FAST = "薩" Then FASTary = {"克", "伊"} : Xx0() : Exit Sub
        If FAST = "藍" Then FASTary = {"色", "圖", "天", "本", "領", "綠"} : Xx0() : Exit Sub
        ' Putting the key in its own list here lets 藐藐 be offered alongside 藐視.
        If FAST = "藐" Then FASTary = {"視", "藐"} : Xx0() : Exit Sub
        If FAST = "藉" Then FASTary = {"由", "以", "口", "機", "故", "詞"} : Xx0() : Exit Sub
        If FAST = "薰" Then FASTary = {"陶", "染", "心"} : Xx0() : Exit Sub
        If FAST = "薦" Then FASTary = {"任", "舉"} : Xx0() : Exit Sub
        If FAST = "蟬" Then FASTary = {"聯", "翼", "鳴"} : Xx0() : Exit Sub
        If FAST = "蟲" Then FASTary = {"害", "卵", "體", "類", "兒", "子"} : Xx0() : Exit Sub
        If FAST = "蟠" Then FASTary = {"桃", "龍"} : Xx0() : Exit Sub
        If FAST = "覆" Then FASTary = {"蓋", "議", "轍", "核", "文", "沒", "上", "審", "舟", "試", "盆"} : Xx0() : Exit Sub
        If FAST = "覲" Then FASTary = {"見"} : Xx0() : Exit Sub
        If FAST = "謹" Then FASTary = {"慎", "守", "記", "言", "防", "嚴"} : Xx0() : Exit Sub
        If FAST = "謬" Then FASTary = {"誤", "論"} : Xx0() : Exit Sub
        If FAST = "謫" Then FASTary = {"降"} : Xx0() : Exit Sub
        If FAST = "豐" Then FASTary = {"富", "原", "碩", "收", "厚", "盛", "濱", "沛", "年", "滿", "裕", "稔", "實", "饒", "盈", "美", "腴", "潤"} : Xx0() : Exit Sub
        If FAST = "贅" Then FASTary = {"言", "瘤", "述"} : Xx0() : Exit Sub
        If FAST = "蹙" Then FASTary = {"眉"} : Xx0() : Exit Sub
        If FAST = "蹣" Then FASTary = {"跚"} : Xx0() : Exit Sub
        ' This is the last key handled in this slice of the table. A FAST value that reaches past
        ' this line matched none of the tests above.
        If FAST = "蹦" Then FASTary = {"跳", "出"} : Xx0() : Exit Sub

        ' Only reached when no test above matched, so FASTary still holds whatever it held before
        ' X21 was called. The lookup carries on in X22 with FAST unchanged.
        X22()
    End Sub
End Class

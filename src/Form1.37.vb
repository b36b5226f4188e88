' Looks up the single character held in FAST in a fixed table and puts the characters or short
' phrases that can follow it, as written in that table, into FASTary before calling Xx0. X9 is a
' chain of literal equality tests, one per key character, checked from top to bottom. The first
' test that matches assigns the list, calls Xx0 and jumps to the end of the method. When no test
' matches, control falls through to X10, so this method covers one slice of the key set and passes
' every other value on. FAST and FASTary are shared form state, and for any matched key FASTary is
' assigned before Xx0 is called.
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports System.Security.AccessControl
Partial Class Form1
Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads FAST without changing it and writes FASTary only on a match. It returns nothing, so
    ''' its only effects are through FASTary and through the Xx0 or X10 call. Each test compares the
    ''' whole string, so a FAST holding more than one character, such as "秣馬", matches no line here
    ''' and goes on to X10.
    ''' </summary>
    Sub X9()
        ' Every line follows the same three steps: replace FASTary with a new Object array for
        ' this key, call Xx0, then GoTo out. The jump keeps a matched key from reaching the later
        ' tests and the X10 fallback. Without it, the remaining comparisons would still run and
        ' X10 would be called even after a match. Here "秤" yields the one-element list {"錘"}.
        If FAST = "秤" Then FASTary = New Object() {"錘"} : Xx0() : GoTo out
        ' Items are not limited to one character. "秣" maps to the three-character string "馬厲兵",
        ' which together with the key spells a four-character idiom, so anything reading FASTary
        ' cannot assume single-character items.
        If FAST = "秣" Then FASTary = New Object() {"馬厲兵"} : Xx0() : GoTo out
        ' Each item is a String stored in an Object array, so reading an element yields Object,
        ' and it must be converted before String members can be used on it.
        If FAST = "秧" Then FASTary = New Object() {"苗"} : Xx0() : GoTo out
        ' Worked example: with FAST = "租", this is the first test to succeed. FASTary becomes a
        ' 13-element array beginning "金", "用", "賃", Xx0 runs once, and the jump skips every test
        ' below as well as X10.
        If FAST = "租" Then FASTary = New Object() {"金", "用", "賃", "屋", "稅", "約", "戶", "借", "期", "下", "費", "界", "出"} : Xx0() : GoTo out
        If FAST = "秦" Then FASTary = New Object() {"檜", "嶺", "國"} : Xx0() : GoTo out
        If FAST = "秩" Then FASTary = New Object() {"序"} : Xx0() : GoTo out
        If FAST = "秘" Then FASTary = New Object() {"書", "密", "方", "魯", "訣", "笈"} : Xx0() : GoTo out
        If FAST = "窄" Then FASTary = New Object() {"小", "巷", "門", "狹"} : Xx0() : GoTo out
        If FAST = "窈" Then FASTary = New Object() {"窕"} : Xx0() : GoTo out
        ' A new array is created on every match, so the assignment replaces the FASTary reference.
        ' An array that FASTary pointed to before this call is left unmodified.
        If FAST = "站" Then FASTary = New Object() {"穩", "崗", "長", "立", "住", "台", "票", "直", "開", "定"} : Xx0() : GoTo out
        If FAST = "笑" Then FASTary = New Object() {"話", "容", "聲", "臉", "柄", "談", "意", "料", "罵", "語", "靨", "場", "顏", "納", "出"} : Xx0() : GoTo out
        ' List lengths differ between keys, and "粉" carries 18 entries. The initializer keeps the
        ' written order, so index 0 here is "碎" and index 17 is "牆".
        If FAST = "粉" Then FASTary = New Object() {"碎", "末", "紅", "刷", "狀", "飾", "餅", "底", "筆", "刺", "彩", "白", "絲", "色", "面", "撲", "砂", "牆"} : Xx0() : GoTo out
        If FAST = "紡" Then FASTary = New Object() {"織", "紗", "車", "絲", "錘"} : Xx0() : GoTo out
        ' A character can be both a key and a list item: "紗" appears in the "紡" list above and
        ' also has its own list here. This line is reached only when FAST itself equals "紗"; being
        ' an item in another list has no effect on it.
        If FAST = "紗" Then FASTary = New Object() {"布", "廠", "窗", "門", "錠", "線", "帽"} : Xx0() : GoTo out
        If FAST = "紋" Then FASTary = New Object() {"路", "身", "眉"} : Xx0() : GoTo out
        If FAST = "紊" Then FASTary = New Object() {"亂"} : Xx0() : GoTo out
        If FAST = "素" Then FASTary = New Object() {"質", "養", "有", "材", "行", "來", "食", "描", "雅", "菜", "樸", "願", "聞", "餐", "淨", "交"} : Xx0() : GoTo out
        If FAST = "索" Then FASTary = New Object() {"取", "性", "價", "閱", "道", "引", "命", "然"} : Xx0() : GoTo out
        ' Some lists contain the key itself: "純" here, and later "紛", "耿", "脈", "茫", "草", "偷",
        ' "偏", "區", "啞", "唯", "圈" and "堂". An item equal to FAST is therefore part of the data.
        If FAST = "純" Then FASTary = New Object() {"粹", "益", "樸", "正", "熟", "化", "真", "純", "淨", "度", "種", "潔", "金", "利", "然", "棉", "白", "良"} : Xx0() : GoTo out
        If FAST = "紐" Then FASTary = New Object() {"約", "國", "扣"} : Xx0() : GoTo out
        If FAST = "紕" Then FASTary = New Object() {"漏"} : Xx0() : GoTo out
        If FAST = "級" Then FASTary = New Object() {"數", "任", "別", "長", "會"} : Xx0() : GoTo out
        If FAST = "納" Then FASTary = New Object() {"入", "稅", "悶", "粹", "吉", "涼", "妾", "賄", "聘"} : Xx0() : GoTo out
        If FAST = "紙" Then FASTary = New Object() {"業", "條", "張", "漿", "袋", "盒", "錢", "板", "屑", "幣", "牌", "頭", "片", "花", "版", "彈", "鳶", "衣"} : Xx0() : GoTo out
        If FAST = "紛" Then FASTary = New Object() {"紛", "爭", "亂", "擾", "歧", "紜", "飛", "起", "沓", "雜"} : Xx0() : GoTo out
        If FAST = "缺" Then FASTary = New Object() {"乏", "失", "點", "席", "少", "口", "額", "考", "憾", "陷", "德", "損", "料", "勤"} : Xx0() : GoTo out
        If FAST = "羔" Then FASTary = New Object() {"羊"} : Xx0() : GoTo out
        If FAST = "翅" Then FASTary = New Object() {"膀"} : Xx0() : GoTo out
        If FAST = "翁" Then FASTary = New Object() {"姑", "仲"} : Xx0() : GoTo out
        If FAST = "耆" Then FASTary = New Object() {"老", "宿"} : Xx0() : GoTo out
        If FAST = "耕" Then FASTary = New Object() {"作", "地", "耘", "稼", "種", "莘", "讀", "牛", "田", "者", "農"} : Xx0() : GoTo out
        If FAST = "耗" Then FASTary = New Object() {"費", "資", "時", "損", "盡", "用", "掉", "子", "去", "竭", "力"} : Xx0() : GoTo out
        If FAST = "耽" Then FASTary = New Object() {"誤", "心", "擱", "溺"} : Xx0() : GoTo out
        If FAST = "耿" Then FASTary = New Object() {"直", "介", "耿"} : Xx0() : GoTo out
        If FAST = "脂" Then FASTary = New Object() {"肪", "粉"} : Xx0() : GoTo out
        If FAST = "胰" Then FASTary = New Object() {"臟", "島", "液"} : Xx0() : GoTo out
        If FAST = "脅" Then FASTary = New Object() {"迫", "逼"} : Xx0() : GoTo out
        If FAST = "胭" Then FASTary = New Object() {"脂"} : Xx0() : GoTo out
        If FAST = "胴" Then FASTary = New Object() {"體"} : Xx0() : GoTo out
        If FAST = "脆" Then FASTary = New Object() {"弱", "餅", "性"} : Xx0() : GoTo out
        If FAST = "胸" Then FASTary = New Object() {"部", "襟", "懷", "口", "罩", "膛", "腔", "脯", "圍", "針", "骨", "椎", "腹", "衣", "章", "肌"} : Xx0() : GoTo out
        If FAST = "胳" Then FASTary = New Object() {"臂", "肢", "膊"} : Xx0() : GoTo out
        If FAST = "脈" Then FASTary = New Object() {"動", "絡", "波", "搏", "衝", "脈"} : Xx0() : GoTo out
        If FAST = "能" Then FASTary = New Object() {"力", "夠", "否", "源", "量", "耐", "幹", "事", "手", "仁", "人", "士"} : Xx0() : GoTo out
        If FAST = "脊" Then FASTary = New Object() {"椎", "髓", "柱", "背"} : Xx0() : GoTo out
        ' Like "秣", the keys "胼", "胯" and "舐", and later "茲" and "偃", each map to one
        ' multi-character completion rather than a set of single characters. For these keys
        ' FASTary has exactly one element.
        If FAST = "胼" Then FASTary = New Object() {"手胝足"} : Xx0() : GoTo out
        If FAST = "胯" Then FASTary = New Object() {"下之辱"} : Xx0() : GoTo out
        If FAST = "臭" Then FASTary = New Object() {"味", "氣", "氧", "名", "罵", "蟲", "錢"} : Xx0() : GoTo out
        If FAST = "舐" Then FASTary = New Object() {"犢情深"} : Xx0() : GoTo out
        If FAST = "航" Then FASTary = New Object() {"空", "線", "道", "運", "權", "行", "次", "政", "程", "海", "業", "速", "點", "向", "路", "至", "界", "器"} : Xx0() : GoTo out
        If FAST = "舫" Then FASTary = New Object() {"舟"} : Xx0() : GoTo out
        If FAST = "般" Then FASTary = New Object() {"若"} : Xx0() : GoTo out
        If FAST = "芻" Then FASTary = New Object() {"議", "狗"} : Xx0() : GoTo out
        If FAST = "茫" Then FASTary = New Object() {"然", "茫"} : Xx0() : GoTo out
        If FAST = "荒" Then FASTary = New Object() {"謬", "廢", "野", "唐", "蕪", "涼", "地", "草", "誕", "漠", "原", "郊", "塚", "島", "年", "疏", "山", "僻"} : Xx0() : GoTo out
        If FAST = "荔" Then FASTary = New Object() {"枝"} : Xx0() : GoTo out
        If FAST = "荊" Then FASTary = New Object() {"棘", "軻"} : Xx0() : GoTo out
        If FAST = "荐" Then FASTary = New Object() {"任"} : Xx0() : GoTo out
        ' Items may repeat across lists ("地" appears under "草", "荒", "耕" and others). Each list is
        ' built independently, so editing one key's list leaves the others unchanged.
        If FAST = "草" Then FASTary = New Object() {"案", "屯", "率", "擬", "叢", "蝦", "莓", "地", "坪", "原", "約", "草", "皮", "山", "創", "藥", "根", "稿"} : Xx0() : GoTo out
        If FAST = "茴" Then FASTary = New Object() {"香"} : Xx0() : GoTo out
        If FAST = "茲" Then FASTary = New Object() {"事體大"} : Xx0() : GoTo out
        If FAST = "茹" Then FASTary = New Object() {"素", "毛"} : Xx0() : GoTo out
        If FAST = "茶" Then FASTary = New Object() {"葉", "會", "園", "室", "水", "壺", "具", "杯", "點", "匙", "几", "酒", "道", "坊", "莊", "棚", "館", "樓"} : Xx0() : GoTo out
        If FAST = "茗" Then FASTary = New Object() {"茶"} : Xx0() : GoTo out
        If FAST = "荀" Then FASTary = New Object() {"子"} : Xx0() : GoTo out
        If FAST = "虔" Then FASTary = New Object() {"誠", "敬", "信", "心"} : Xx0() : GoTo out
        If FAST = "蚊" Then FASTary = New Object() {"子", "蠅", "香", "蟲", "蚋"} : Xx0() : GoTo out
        If FAST = "蚌" Then FASTary = New Object() {"殼"} : Xx0() : GoTo out
        If FAST = "衰" Then FASTary = New Object() {"退", "竭", "弱", "落", "敗", "老", "微", "亡", "頹", "亂"} : Xx0() : GoTo out
        If FAST = "衷" Then FASTary = New Object() {"心", "曲"} : Xx0() : GoTo out
        If FAST = "袁" Then FASTary = New Object() {"枚"} : Xx0() : GoTo out
        If FAST = "記" Then FASTary = New Object() {"者", "錄", "載", "得", "憶", "過", "下", "帳", "取", "法", "功", "號", "住", "述", "名", "分", "事", "起"} : Xx0() : GoTo out
        If FAST = "討" Then FASTary = New Object() {"論", "好", "債", "厭", "教", "價", "伐", "飯", "索", "錢", "賊", "饒", "取"} : Xx0() : GoTo out
        If FAST = "訕" Then FASTary = New Object() {"笑"} : Xx0() : GoTo out
        If FAST = "訊" Then FASTary = New Object() {"息", "號", "問"} : Xx0() : GoTo out
        If FAST = "託" Then FASTary = New Object() {"付", "夢", "管", "辭", "大", "交", "孤", "福"} : Xx0() : GoTo out
        If FAST = "訓" Then FASTary = New Object() {"練", "導", "誡", "育", "話", "令", "斥", "示", "勉", "詞", "政", "戒", "語", "辭"} : Xx0() : GoTo out
        If FAST = "訖" Then FASTary = New Object() {"站", "點"} : Xx0() : GoTo out
        If FAST = "豈" Then FASTary = New Object() {"不", "能", "可", "非", "是", "止", "只", "敢"} : Xx0() : GoTo out
        If FAST = "豹" Then FASTary = New Object() {"子"} : Xx0() : GoTo out
        If FAST = "財" Then FASTary = New Object() {"政", "務", "產", "源", "物", "團", "經", "力", "富", "權", "稅", "神", "主", "閥", "運", "寶", "氣", "貨"} : Xx0() : GoTo out
        If FAST = "貢" Then FASTary = New Object() {"獻", "寮", "品"} : Xx0() : GoTo out
        If FAST = "起" Then FASTary = New Object() {"訴", "來", "火", "碼", "步", "飛", "初", "見", "伏", "床", "家", "點", "身", "先", "因", "意", "居", "源"} : Xx0() : GoTo out
        If FAST = "躬" Then FASTary = New Object() {"身"} : Xx0() : GoTo out
        If FAST = "軒" Then FASTary = New Object() {"然", "轅", "昂"} : Xx0() : GoTo out
        If FAST = "辱" Then FASTary = New Object() {"罵", "國"} : Xx0() : GoTo out
        If FAST = "送" Then FASTary = New Object() {"醫", "到", "交", "給", "達", "回", "出", "貨", "人", "上", "行", "走", "去", "風", "葬", "神", "錢", "報"} : Xx0() : GoTo out
        If FAST = "逆" Then FASTary = New Object() {"轉", "差", "料", "流", "境", "子", "耳", "黨", "溯", "倫", "風"} : Xx0() : GoTo out
        If FAST = "迷" Then FASTary = New Object() {"你", "信", "人", "惑", "路", "藥", "失", "糊", "途", "宮", "霧", "津", "戀", "魂", "離", "夢", "濛", "航"} : Xx0() : GoTo out
        If FAST = "退" Then FASTary = New Object() {"休", "出", "職", "回", "還", "票", "稅", "役", "伍", "席", "學", "縮", "讓", "潮", "居", "步", "場", "貨"} : Xx0() : GoTo out
        If FAST = "迴" Then FASTary = New Object() {"避", "響", "轉", "旋", "路", "盪", "廊", "繞", "腸", "向", "環"} : Xx0() : GoTo out
        If FAST = "逃" Then FASTary = New Object() {"逸", "避", "亡", "生", "離", "兵", "出", "跑", "犯", "走", "脫", "命", "往", "學", "稅", "竄", "回", "家"} : Xx0() : GoTo out
        If FAST = "追" Then FASTary = New Object() {"查", "求", "究", "加", "蹤", "逐", "撞", "捕", "問", "趕", "殺", "繳", "回", "訴", "溯", "認", "隨", "討"} : Xx0() : GoTo out
        If FAST = "迸" Then FASTary = New Object() {"出", "發", "裂"} : Xx0() : GoTo out
        If FAST = "郡" Then FASTary = New Object() {"王"} : Xx0() : GoTo out
        If FAST = "郝" Then FASTary = New Object() {"柏村"} : Xx0() : GoTo out
        If FAST = "酒" Then FASTary = New Object() {"店", "會", "家", "精", "醉", "吧", "瓶", "類", "意", "量", "杯", "館", "席", "樓", "菜", "鬼", "器", "宴"} : Xx0() : GoTo out
        If FAST = "配" Then FASTary = New Object() {"合", "額", "備", "發", "偶", "置", "給", "件", "售", "上", "角", "方", "戴", "對", "套", "製", "音", "樂"} : Xx0() : GoTo out
        If FAST = "酌" Then FASTary = New Object() {"量", "情", "減"} : Xx0() : GoTo out
        If FAST = "釘" Then FASTary = New Object() {"子", "鞋", "上", "住", "死", "下"} : Xx0() : GoTo out
        If FAST = "針" Then FASTary = New Object() {"對", "筒", "織", "頭", "灸", "線", "砭", "炙", "孔", "鋒", "葉", "尖", "氈", "芒"} : Xx0() : GoTo out
        If FAST = "釜" Then FASTary = New Object() {"底", "山"} : Xx0() : GoTo out
        If FAST = "閃" Then FASTary = New Object() {"避", "爍", "躲", "光", "電", "過", "開", "亮", "著", "失", "耀", "身", "動", "鑠", "現", "出"} : Xx0() : GoTo out
        If FAST = "院" Then FASTary = New Object() {"長", "會", "校", "士", "門", "子", "落"} : Xx0() : GoTo out
        If FAST = "陣" Then FASTary = New Object() {"容", "營", "子", "線", "地", "腳", "勢", "亡", "痛", "前", "雨", "式", "法", "風", "列"} : Xx0() : GoTo out
        If FAST = "陡" Then FASTary = New Object() {"峭", "坡", "然", "峻"} : Xx0() : GoTo out
        If FAST = "陝" Then FASTary = New Object() {"西", "北"} : Xx0() : GoTo out
        If FAST = "除" Then FASTary = New Object() {"了", "權", "非", "夕", "名", "外", "去", "以", "掉", "役", "卻", "草", "塵", "害", "臭", "濕", "籍", "霜"} : Xx0() : GoTo out
        If FAST = "陞" Then FASTary = New Object() {"官"} : Xx0() : GoTo out
        If FAST = "隻" Then FASTary = New Object() {"身", "眼", "字"} : Xx0() : GoTo out
        If FAST = "飢" Then FASTary = New Object() {"餓", "荒", "民", "渴", "寒", "色", "饉"} : Xx0() : GoTo out
        If FAST = "馬" Then FASTary = New Object() {"上", "克", "路", "祖", "公", "達", "力", "賽", "國", "虎", "尾", "術", "桶", "車", "偕", "丁", "場", "鞍"} : Xx0() : GoTo out
        If FAST = "骨" Then FASTary = New Object() {"折", "董", "牌", "頭", "肉", "幹", "骼", "灰", "架", "科", "髓", "氣", "質", "盆", "刺", "盤", "癌", "節"} : Xx0() : GoTo out
        If FAST = "高" Then FASTary = New Object() {"雄", "達", "中", "級", "市", "度", "峰", "層", "興", "速", "價", "漲", "出", "潮", "低", "工", "職", "溫"} : Xx0() : GoTo out
        If FAST = "鬥" Then FASTary = New Object() {"爭", "志", "毆", "雞", "法", "士", "智", "牛", "嘴", "狠", "成", "氣"} : Xx0() : GoTo out
        If FAST = "鬼" Then FASTary = New Object() {"祟", "混", "屋", "話", "神", "魂", "火", "臉", "子", "胎", "才", "節", "怪", "物", "王", "魅"} : Xx0() : GoTo out
        If FAST = "乾" Then FASTary = New Object() {"脆", "淨", "隆", "燥", "旱", "涸", "洗", "杯", "等", "坤", "糧", "枯", "薪", "爹", "粉", "爽", "渴", "股"} : Xx0() : GoTo out
        If FAST = "偽" Then FASTary = New Object() {"造", "裝", "證", "藥", "善"} : Xx0() : GoTo out
        If FAST = "停" Then FASTary = New Object() {"止", "車", "留", "放", "工", "業", "擺", "靠", "職", "泊", "電", "辦", "頓", "滯", "火", "話", "產", "下"} : Xx0() : GoTo out
        If FAST = "假" Then FASTary = New Object() {"期", "日", "如", "釋", "設", "象", "使", "的", "冒", "若", "借", "牙", "名", "裝", "山", "人", "髮", "扮"} : Xx0() : GoTo out
        If FAST = "偃" Then FASTary = New Object() {"旗息鼓"} : Xx0() : GoTo out
        If FAST = "偌" Then FASTary = New Object() {"大"} : Xx0() : GoTo out
        If FAST = "做" Then FASTary = New Object() {"為", "好", "法", "到", "出", "成", "案", "起", "人", "完", "愛", "工", "主", "夢", "假", "官", "戲", "客"} : Xx0() : GoTo out
        If FAST = "偉" Then FASTary = New Object() {"大", "人", "業"} : Xx0() : GoTo out
        If FAST = "健" Then FASTary = New Object() {"康", "全", "行", "身", "美", "將", "壯", "兒", "在", "談", "朗", "忘"} : Xx0() : GoTo out
        If FAST = "偶" Then FASTary = New Object() {"爾", "像", "而", "然", "發", "遇", "數"} : Xx0() : GoTo out
        If FAST = "偕" Then FASTary = New Object() {"同", "行", "老"} : Xx0() : GoTo out
        If FAST = "偵" Then FASTary = New Object() {"辦", "訊", "查", "破", "測", "防", "察", "探", "緝", "騎"} : Xx0() : GoTo out
        If FAST = "側" Then FASTary = New Object() {"面", "目", "門", "重", "耳", "身", "邊", "臥", "室", "睡"} : Xx0() : GoTo out
        If FAST = "偷" Then FASTary = New Object() {"渡", "竊", "偷", "走", "懶", "窺", "襲", "閒", "看", "生", "情", "空", "聽"} : Xx0() : GoTo out
        If FAST = "偏" Then FASTary = New Object() {"低", "遠", "差", "僻", "向", "偏", "重", "好", "愛", "離", "袒", "見", "頗", "執", "方", "激", "食", "蝕"} : Xx0() : GoTo out
        If FAST = "倏" Then FASTary = New Object() {"地", "忽", "然"} : Xx0() : GoTo out
        If FAST = "兜" Then FASTary = New Object() {"售", "風"} : Xx0() : GoTo out
        If FAST = "剪" Then FASTary = New Object() {"綵", "紙", "斷", "刀", "裁", "下", "輯", "報", "接", "貼", "開", "短", "掉", "過", "髮", "成", "影", "去"} : Xx0() : GoTo out
        If FAST = "副" Then FASTary = New Object() {"總", "理", "署", "本", "業", "刊", "手", "食", "官", "座", "機", "審", "將"} : Xx0() : GoTo out
        If FAST = "勒" Then FASTary = New Object() {"索", "贖", "令", "住", "死"} : Xx0() : GoTo out
        If FAST = "務" Then FASTary = New Object() {"必", "實", "農", "本", "求", "須"} : Xx0() : GoTo out
        If FAST = "勘" Then FASTary = New Object() {"查", "察", "驗", "測", "災", "亂"} : Xx0() : GoTo out
        ' Because the first match jumps out, if a key were ever written on two lines, only the
        ' upper line could match. Any key added to this chain must therefore go in just one place.
        If FAST = "動" Then FASTary = New Object() {"作", "員", "工", "物", "用", "態", "機", "手", "輒", "向", "武", "力", "搖", "人", "靜", "能", "亂", "盪"} : Xx0() : GoTo out
        If FAST = "匿" Then FASTary = New Object() {"名", "跡"} : Xx0() : GoTo out
        If FAST = "區" Then FASTary = New Object() {"域", "段", "分", "隔", "劃", "長", "間", "區", "別", "委"} : Xx0() : GoTo out
        If FAST = "匾" Then FASTary = New Object() {"額"} : Xx0() : GoTo out
        If FAST = "參" Then FASTary = New Object() {"加", "與", "選", "觀", "考", "展", "謀", "酌", "院", "事", "照", "政", "戰", "議", "拜", "半", "閱", "禪"} : Xx0() : GoTo out
        If FAST = "曼" Then FASTary = New Object() {"谷", "麗"} : Xx0() : GoTo out
        If FAST = "商" Then FASTary = New Object() {"業", "品", "店", "人", "家", "務", "場", "標", "討", "會", "銀", "港", "榷", "界", "隊", "議", "量", "專"} : Xx0() : GoTo out
        ' "啦" maps to a list whose only item is "啦" itself, the smallest case of a key listed as
        ' its own item.
        If FAST = "啦" Then FASTary = New Object() {"啦"} : Xx0() : GoTo out
        If FAST = "啄" Then FASTary = New Object() {"食", "木"} : Xx0() : GoTo out
        If FAST = "啞" Then FASTary = New Object() {"巴", "口", "吧", "謎", "子", "啞", "然"} : Xx0() : GoTo out
        If FAST = "啃" Then FASTary = New Object() {"蝕", "掉"} : Xx0() : GoTo out
        If FAST = "啊" Then FASTary = New Object() {"呀", "哈"} : Xx0() : GoTo out
        If FAST = "唱" Then FASTary = New Object() {"片", "歌", "盤", "出", "腔", "起", "和", "戲", "名", "詞", "票", "機", "本"} : Xx0() : GoTo out
        If FAST = "問" Then FASTary = New Object() {"題", "卷", "世", "到", "候", "津", "道", "好", "鼎", "話", "答", "起", "號", "出", "訊", "案", "安", "罪"} : Xx0() : GoTo out
        If FAST = "唯" Then FASTary = New Object() {"一", "有", "恐", "獨", "美", "唯", "物", "妙"} : Xx0() : GoTo out
        If FAST = "啤" Then FASTary = New Object() {"酒"} : Xx0() : GoTo out
        If FAST = "唸" Then FASTary = New Object() {"書", "經"} : Xx0() : GoTo out
        If FAST = "售" Then FASTary = New Object() {"價", "出", "罄", "賣", "貨"} : Xx0() : GoTo out
        If FAST = "啜" Then FASTary = New Object() {"泣", "飲"} : Xx0() : GoTo out
        If FAST = "唬" Then FASTary = New Object() {"人", "住"} : Xx0() : GoTo out
        If FAST = "啣" Then FASTary = New Object() {"接"} : Xx0() : GoTo out
        If FAST = "圈" Then FASTary = New Object() {"內", "套", "圈", "子", "外"} : Xx0() : GoTo out
        ' The tests run strictly in written order, so a key near the end costs more comparisons.
        ' "國" is compared against 160 earlier keys and succeeds on the 161st test.
        If FAST = "國" Then FASTary = New Object() {"內", "家", "際", "小", "中", "代", "會", "外", "人", "民", "建", "宅", "防", "產", "立", "華", "軍", "營"} : Xx0() : GoTo out
        If FAST = "域" Then FASTary = New Object() {"外", "中"} : Xx0() : GoTo out
        If FAST = "堅" Then FASTary = New Object() {"持", "決", "定", "強", "稱", "守", "固", "信", "實", "拒", "挺", "硬", "貞", "韌", "忍", "牢", "苦", "厚"} : Xx0() : GoTo out
        If FAST = "堆" Then FASTary = New Object() {"積", "放", "肥", "砌", "成", "疊"} : Xx0() : GoTo out
        If FAST = "埤" Then FASTary = New Object() {"頭"} : Xx0() : GoTo out
        If FAST = "基" Then FASTary = New Object() {"金", "隆", "本", "於", "礎", "層", "地", "準", "督", "數", "因", "石", "座", "點", "調", "線", "業", "輔"} : Xx0() : GoTo out
        If FAST = "堂" Then FASTary = New Object() {"堂", "上", "皇", "奧", "會"} : Xx0() : GoTo out
        If FAST = "堵" Then FASTary = New Object() {"塞", "住", "嘴"} : Xx0() : GoTo out
        If FAST = "執" Then FASTary = New Object() {"行", "照", "政", "法", "意", "業", "著", "導", "一", "掌", "教", "筆", "事", "迷", "拗"} : Xx0() : GoTo out
        If FAST = "培" Then FASTary = New Object() {"養", "訓", "育", "植", "根", "土"} : Xx0() : GoTo out
        If FAST = "夠" Then FASTary = New Object() {"本", "受", "味", "數", "瞧"} : Xx0() : GoTo out
        If FAST = "奢" Then FASTary = New Object() {"侈", "華", "望", "求", "靡"} : Xx0() : GoTo out
        If FAST = "娶" Then FASTary = New Object() {"妻", "親", "媳"} : Xx0() : GoTo out
        If FAST = "婉" Then FASTary = New Object() {"拒", "謝", "轉", "約", "言", "惜", "順"} : Xx0() : GoTo out
        If FAST = "婦" Then FASTary = New Object() {"女", "人", "聯", "孺", "科", "道", "德"} : Xx0() : GoTo out
        ' This is the last key in this method's slice. If it fails, no test here has matched.
        If FAST = "婀" Then FASTary = New Object() {"娜"} : Xx0() : GoTo out
        ' This call is reached only when none of the 176 tests above matched, because every match
        ' jumps past it. On this path FASTary is never assigned, so it still holds the value it
        ' had before X9 was called. For example, FAST = "甲" fails every comparison and arrives
        ' here with FASTary unchanged.
        X10()
' This is the shared exit label for every matched key. Nothing follows it, so a match ends X9 as
' soon as Xx0 returns.
out:
    End Sub

End Class

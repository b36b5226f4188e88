Imports System.Security.Cryptography

Partial Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Looks up the character in FAST in a fixed table of follow-up suggestions. On a hit, FASTary
    ''' gets that character's list and Xx0 is called. On a miss, X12 is called. Each call ends in
    ''' exactly one of Xx0 or X12, and no branch changes anything except FASTary before making that
    ''' call.
    ''' </summary>
    Public Sub X11()
        ' Each test compares the whole string, so FAST must hold exactly this one character to
        ' match. A longer string matches no key and reaches the Else. Branches are tried top to
        ' bottom and only the first match runs, so a key repeated further down would never be
        ' reached. The keys in this chain are all distinct, so reordering them does not change any
        ' result.
        If FAST = "痕" Then
            ' FASTary is replaced with a new array on every hit, never appended to, so no entries
            ' from an earlier lookup remain in it.
            FASTary = New Object() {"跡"}
            ' The assignment comes before the call, so by the time Xx0 runs, FASTary already holds
            ' this character's list. Every branch keeps these two lines in this order.
            Xx0()
        ElseIf FAST = "疵" Then
            ' The list for 疵 has one entry, so FASTary.Length is 1 after this line and index 0 is
            ' its only valid position. Reading FASTary(1) would throw IndexOutOfRangeException, so
            ' loops over it must be bounded by the array's own length.
            FASTary = New Object() {"議"}
            ' Xx0 takes no arguments, so it learns which suggestions apply only through the
            ' FASTary field set just above. The key is still in FAST, which this method reads but
            ' never assigns.
            Xx0()
        ElseIf FAST = "痊" Then
            ' With the default Option Compare Binary, this test succeeds only when FAST holds the
            ' identical UTF-16 code unit. No case or width folding changes the outcome for these
            ' characters.
            FASTary = New Object() {"癒"}
            Xx0()
        ElseIf FAST = "皎" Then
            FASTary = New Object() {"潔"}
            Xx0()
        ElseIf FAST = "盔" Then
            ' FASTary is given an Object array, so each element reads back typed Object even
            ' though every entry written in this method is a String. Treating one as text needs a
            ' conversion such as CStr.
            FASTary = New Object() {"甲"}
            Xx0()
        ElseIf FAST = "盒" Then
            ' The array keeps the written order. For 盒, index 0 is 子 and index 1 is 裝.
            FASTary = New Object() {"子", "裝"}
            Xx0()
        ElseIf FAST = "盛" Then
            ' Lists range from one entry up to 18, and none in this method holds more. Several
            ' lists sit at that maximum of 18, this one for 盛 among them.
            FASTary = New Object() {"行", "會", "傳", "產", "況", "大", "名", "事", "開", "怒", "裝", "情", "宴", "典", "夏", "譽", "舉", "世"}
            ' To reach 盛, the chain first fails against 痕, 疵, 痊, 皎, 盔 and 盒, which is six string
            ' tests before this assignment. Each key placed lower costs one more failed comparison
            ' per earlier branch.
            Xx0()
        ElseIf FAST = "眷" Then
            ' 眷 gets seven entries, so valid indices run from 0 to 6: 村 is at 0 and 念 at 6.
            FASTary = New Object() {"村", "屬", "戀", "顧", "口", "區", "念"}
            Xx0()
        ElseIf FAST = "眾" Then
            ' The arrays hold plain strings and nothing else, so position is the only ordering
            ' they carry. For 眾, 多 sits at index 0 and 議 at index 4.
            FASTary = New Object() {"多", "人", "院", "生", "議"}
            Xx0()
        ElseIf FAST = "眼" Then
            ' Tracing FAST = "眼": every earlier test fails, then FASTary gets 18 entries.
            ' GetUpperBound(0) is 17, and index 17 holds 角.
            FASTary = New Object() {"睛", "光", "鏡", "見", "看", "淚", "神", "科", "紅", "福", "尖", "球", "珠", "眶", "皮", "界", "圈", "角"}
            Xx0()
        ElseIf FAST = "眸" Then
            ' Both 眸 and 盒 list 子, but each New Object() literal builds its own array. Editing one
            ' key's list therefore never alters another, even where entries coincide.
            FASTary = New Object() {"子"}
            Xx0()
        ElseIf FAST = "眺" Then
            FASTary = New Object() {"望"}
            Xx0()
        ElseIf FAST = "硫" Then
            ' 硫 yields four entries at indices 0 to 3, with 酸 first and 礦 last.
            FASTary = New Object() {"酸", "磺", "黃", "礦"}
            Xx0()
        ElseIf FAST = "硃" Then
            FASTary = New Object() {"砂", "筆"}
            Xx0()
        ElseIf FAST = "祥" Then
            ' 光 appears here and also under 眼, 脫, 莒, 透 and 陸. Shared entries are simply repeated
            ' as separate literals in each list.
            FASTary = New Object() {"和", "瑞", "雲", "麟", "光"}
            Xx0()
        ElseIf FAST = "票" Then
            ' 票 gets 14 entries, so the last index is 13, which holds 根.
            FASTary = New Object() {"價", "券", "房", "源", "數", "選", "據", "面", "箱", "傳", "匭", "友", "號", "根"}
            Xx0()
        ElseIf FAST = "祭" Then
            ' 祭 has 17 entries. List sizes differ from key to key, so nothing reading FASTary can
            ' rely on a fixed count.
            FASTary = New Object() {"典", "拜", "祀", "品", "祖", "壇", "神", "文", "禮", "司", "酒", "掃", "悼", "日", "天", "告", "地"}
            Xx0()
        ElseIf FAST = "移" Then
            ' 移 fills all 18 slots, from 送 at index 0 to 山 at index 17.
            FASTary = New Object() {"送", "轉", "民", "植", "動", "交", "到", "作", "居", "入", "出", "位", "向", "開", "靈", "情", "來", "山"}
            Xx0()
        ElseIf FAST = "窒" Then
            FASTary = New Object() {"息", "礙"}
            Xx0()
        ElseIf FAST = "笨" Then
            FASTary = New Object() {"重", "拙", "蛋", "賊", "瓜"}
            Xx0()
        ElseIf FAST = "笛" Then
            FASTary = New Object() {"子", "聲"}
            Xx0()
        ElseIf FAST = "第" Then
            ' 第 has the single entry 一. The same entry also appears under 統 at index 0, 單 at index
            ' 2 and 逐 at index 3.
            FASTary = New Object() {"一"}
            Xx0()
        ElseIf FAST = "符" Then
            FASTary = New Object() {"合", "號", "咒", "節"}
            Xx0()
        ElseIf FAST = "笙" Then
            FASTary = New Object() {"歌"}
            Xx0()
        ElseIf FAST = "粒" Then
            ' A key may appear in its own list to produce a doubled word, so 粒 followed by 粒 gives
            ' 粒粒. The same pattern appears under 累, 統, 習, 莽, 處, 連, 陶, 單 and 喋. For 莘, 莉, 袞, 喃 and
            ' 啾, the repeated character is the only entry.
            FASTary = New Object() {"狀", "子", "粒"}
            ' For 粒, the repeated character is the last entry, at index 2, after 狀 and 子.
            Xx0()
        ElseIf FAST = "粗" Then
            ' 粗's list contains 細, which is itself a key further down. This method fills only 粗's
            ' list and never runs a second lookup for 細, so a single call handles exactly one key.
            FASTary = New Object() {"糙", "略", "獷", "暴", "魯", "俗", "細", "坑", "重", "鄙", "淺", "野", "壯", "大", "話", "心", "率", "陋"}
            Xx0()
        ElseIf FAST = "絆" Then
            FASTary = New Object() {"倒", "住", "腳"}
            Xx0()
        ElseIf FAST = "絃" Then
            FASTary = New Object() {"樂"}
            Xx0()
        ElseIf FAST = "統" Then
            ' In 統's list the self-repeat 統 sits at index 6, between 領 at index 5 and 戰 at index
            ' 7.
            FASTary = New Object() {"一", "計", "治", "籌", "合", "領", "統", "戰", "帥", "稱", "御", "制", "馭", "率", "轄", "共", "購", "攝"}
            Xx0()
        ElseIf FAST = "紮" Then
            FASTary = New Object() {"根", "實", "下", "營", "起", "好", "緊"}
            Xx0()
        ElseIf FAST = "紹" Then
            FASTary = New Object() {"興"}
            Xx0()
        ElseIf FAST = "細" Then
            FASTary = New Object() {"節", "心", "部", "則", "胞", "膩", "菌", "故", "緻", "看", "微", "分", "想", "雨", "目", "密", "述", "嫩"}
            Xx0()
        ElseIf FAST = "紳" Then
            FASTary = New Object() {"士"}
            Xx0()
        ElseIf FAST = "組" Then
            FASTary = New Object() {"織", "成", "長", "合", "頭", "員", "件", "訓", "閣", "曲", "別"}
            Xx0()
        ElseIf FAST = "累" Then
            ' 累 repeats itself at index 2, after 計 and 積. The list holds 14 entries, indices 0 to
            ' 13.
            FASTary = New Object() {"計", "積", "累", "犯", "進", "贅", "月", "壞", "加", "死", "倒", "人", "卵", "代"}
            Xx0()
        ElseIf FAST = "終" Then
            ' 終's list includes 場, which is the very last key tested in this chain.
            FASTary = New Object() {"於", "止", "場", "身", "結", "點", "究", "生", "日", "了", "年", "極", "端", "須", "老", "歸", "始", "局"}
            Xx0()
        ElseIf FAST = "羞" Then
            FASTary = New Object() {"辱", "愧", "恥", "澀", "怯", "赧", "慚", "死", "紅", "憤"}
            Xx0()
        ElseIf FAST = "羚" Then
            FASTary = New Object() {"羊"}
            Xx0()
        ElseIf FAST = "翌" Then
            FASTary = New Object() {"日", "年"}
            Xx0()
        ElseIf FAST = "習" Then
            ' 習 repeats at index 8, between 氣 at index 7 and 非 at index 9, in a ten-entry list.
            FASTary = New Object() {"慣", "俗", "性", "作", "於", "藝", "題", "氣", "習", "非"}
            Xx0()
        ElseIf FAST = "聊" Then
            FASTary = New Object() {"天", "表"}
            Xx0()
        ElseIf FAST = "聆" Then
            FASTary = New Object() {"聽", "賞", "訊"}
            Xx0()
        ElseIf FAST = "脖" Then
            FASTary = New Object() {"子", "頸"}
            Xx0()
        ElseIf FAST = "脫" Then
            ' 脫 holds 18 entries, from 離 at index 0 through 去 at index 17.
            FASTary = New Object() {"離", "逃", "落", "手", "節", "光", "班", "下", "險", "掉", "衣", "水", "罪", "產", "身", "售", "黨", "去"}
            Xx0()
        ElseIf FAST = "舂" Then
            FASTary = New Object() {"米"}
            Xx0()
        ElseIf FAST = "舵" Then
            FASTary = New Object() {"手"}
            Xx0()
        ElseIf FAST = "舶" Then
            FASTary = New Object() {"來"}
            Xx0()
        ElseIf FAST = "船" Then
            ' 船's list contains 舶, which is also the key of the branch directly above. The two
            ' lookups still stay independent.
            FASTary = New Object() {"員", "隻", "長", "舶", "主", "務", "隊", "艦", "身", "運", "艙", "名", "尾", "塢", "工", "頭", "位", "期"}
            Xx0()
        ElseIf FAST = "莎" Then
            FASTary = New Object() {"士", "翁"}
            Xx0()
        ElseIf FAST = "莞" Then
            FASTary = New Object() {"爾"}
            Xx0()
        ElseIf FAST = "莘" Then
            ' For 莘, FASTary ends up with Length 1, and its only element equals the key itself.
            FASTary = New Object() {"莘"}
            Xx0()
        ElseIf FAST = "荸" Then
            FASTary = New Object() {"薺"}
            Xx0()
        ElseIf FAST = "莢" Then
            FASTary = New Object() {"果"}
            Xx0()
        ElseIf FAST = "莖" Then
            FASTary = New Object() {"幹"}
            Xx0()
        ElseIf FAST = "莽" Then
            ' The self-repeat for 莽 is the final entry, at index 3. 莽 is also index 0 of 鹵's list
            ' further down.
            FASTary = New Object() {"撞", "漢", "夫", "莽"}
            Xx0()
        ElseIf FAST = "莫" Then
            FASTary = New Object() {"不", "大", "非", "名", "怪", "逆", "如", "若", "須", "說", "管", "過", "道"}
            Xx0()
        ElseIf FAST = "莒" Then
            FASTary = New Object() {"光"}
            Xx0()
        ElseIf FAST = "莊" Then
            ' 莊 yields eight entries, indices 0 to 7, ending with 上.
            FASTary = New Object() {"嚴", "家", "子", "重", "稼", "主", "園", "上"}
            Xx0()
        ElseIf FAST = "莉" Then
            FASTary = New Object() {"莉"}
            Xx0()
        ElseIf FAST = "莠" Then
            FASTary = New Object() {"民"}
            Xx0()
        ElseIf FAST = "荷" Then
            FASTary = New Object() {"蘭", "包", "花", "葉", "馬", "人"}
            Xx0()
        ElseIf FAST = "荼" Then
            FASTary = New Object() {"毒"}
            Xx0()
        ElseIf FAST = "處" Then
            ' 處 repeats at index 7, after 在 at index 6, in a list of 18.
            FASTary = New Object() {"理", "分", "長", "於", "罰", "置", "在", "處", "所", "境", "事", "方", "女", "世", "決", "死", "斷", "子"}
            Xx0()
        ElseIf FAST = "彪" Then
            ' Keys are not in code-point order; 彪 follows 處, and 竟 follows 章. The chain therefore
            ' cannot be split or halved for searching, and each lookup walks the tests strictly in
            ' written order.
            FASTary = New Object() {"炳", "形"}
            Xx0()
        ElseIf FAST = "蛇" Then
            FASTary = New Object() {"行", "紋", "類", "皮", "膽", "蠍"}
            Xx0()
        ElseIf FAST = "蛀" Then
            FASTary = New Object() {"牙", "蟲"}
            Xx0()
        ElseIf FAST = "蛋" Then
            FASTary = New Object() {"糕", "白", "黃", "殼", "品"}
            Xx0()
        ElseIf FAST = "蚱" Then
            FASTary = New Object() {"蜢"}
            Xx0()
        ElseIf FAST = "蚯" Then
            FASTary = New Object() {"蚓"}
            Xx0()
        ElseIf FAST = "術" Then
            FASTary = New Object() {"科", "士", "語", "數"}
            Xx0()
        ElseIf FAST = "袞" Then
            ' 袞 is handled like 莘: a one-entry array whose element equals the key.
            FASTary = New Object() {"袞"}
            Xx0()
        ElseIf FAST = "袈" Then
            FASTary = New Object() {"裟"}
            Xx0()
        ElseIf FAST = "被" Then
            ' 被's list contains 單, a key tested much further down. Its presence here does not
            ' trigger any lookup of 單.
            FASTary = New Object() {"告", "迫", "動", "俘", "子", "套", "單", "上", "服", "窩", "褥"}
            Xx0()
        ElseIf FAST = "袒" Then
            FASTary = New Object() {"護", "胸"}
            Xx0()
        ElseIf FAST = "袖" Then
            FASTary = New Object() {"口", "珍", "子", "扣", "手"}
            Xx0()
        ElseIf FAST = "袍" Then
            FASTary = New Object() {"澤", "服", "子"}
            Xx0()
        ElseIf FAST = "袋" Then
            FASTary = New Object() {"子", "狀"}
            Xx0()
        ElseIf FAST = "覓" Then
            FASTary = New Object() {"得", "食", "保"}
            Xx0()
        ElseIf FAST = "規" Then
            ' 規 has 16 entries. Both 劃 and 畫 are present, at indices 1 and 5.
            FASTary = New Object() {"定", "劃", "模", "則", "範", "畫", "格", "程", "避", "章", "費", "矩", "律", "勸", "約", "條"}
            Xx0()
        ElseIf FAST = "訪" Then
            FASTary = New Object() {"問", "視", "客", "查", "友", "察", "人", "求", "古", "親"}
            Xx0()
        ElseIf FAST = "訝" Then
            FASTary = New Object() {"異"}
            Xx0()
        ElseIf FAST = "訣" Then
            FASTary = New Object() {"竅", "別", "要"}
            Xx0()
        ElseIf FAST = "許" Then
            FASTary = New Object() {"多", "可", "久", "願", "下", "諾", "是", "配", "慎"}
            Xx0()
        ElseIf FAST = "設" Then
            ' 設's list contains 備 at index 1, and 備 is also a key handled further down.
            FASTary = New Object() {"計", "備", "立", "置", "施", "廠", "法", "有", "定", "限", "想", "若", "宴", "局", "下", "防", "或", "使"}
            Xx0()
        ElseIf FAST = "訟" Then
            FASTary = New Object() {"案", "費", "事"}
            Xx0()
        ElseIf FAST = "訛" Then
            FASTary = New Object() {"詐", "傳", "言"}
            Xx0()
        ElseIf FAST = "販" Then
            FASTary = New Object() {"賣", "毒", "子", "運"}
            Xx0()
        ElseIf FAST = "責" Then
            FASTary = New Object() {"任", "成", "怪", "備", "難", "罵", "罰", "問", "打", "斥", "己"}
            Xx0()
        ElseIf FAST = "貫" Then
            FASTary = New Object() {"徹", "穿", "通", "注"}
            Xx0()
        ElseIf FAST = "貨" Then
            ' 貨 holds 18 entries and includes 船 at index 12 and 單 at index 13, both of which are
            ' keys elsewhere in this chain.
            FASTary = New Object() {"幣", "車", "櫃", "物", "源", "運", "品", "主", "輪", "款", "色", "價", "船", "單", "艙", "樣", "倉", "郎"}
            Xx0()
        ElseIf FAST = "貪" Then
            ' 貪 yields 15 entries, from 污 at index 0 to 求 at index 14.
            FASTary = New Object() {"污", "瀆", "圖", "婪", "小", "心", "戀", "杯", "吃", "玩", "財", "嘴", "贓", "睡", "求"}
            Xx0()
        ElseIf FAST = "貧" Then
            FASTary = New Object() {"窮", "困", "戶", "血", "富", "苦", "乏", "民", "瘠", "寒", "賤", "弱", "道", "農"}
            Xx0()
        ElseIf FAST = "赧" Then
            FASTary = New Object() {"顏"}
            Xx0()
        ElseIf FAST = "赦" Then
            FASTary = New Object() {"免", "罪"}
            Xx0()
        ElseIf FAST = "趾" Then
            FASTary = New Object() {"甲", "高"}
            Xx0()
        ElseIf FAST = "軟" Then
            ' 軟 fills 18 slots, ending with 毛 at index 17.
            FASTary = New Object() {"體", "弱", "化", "式", "片", "性", "糖", "禁", "腳", "硬", "管", "水", "骨", "膏", "語", "梯", "風", "毛"}
            Xx0()
        ElseIf FAST = "這" Then
            ' Both 裡 and 裏 are listed so that either spelling of the same word can be reached. 傢
            ' does the same with 俱 and 具.
            FASTary = New Object() {"樣", "種", "是", "麼", "裡", "就", "般", "兒", "邊", "裏", "廝"}
            Xx0()
        ElseIf FAST = "逍" Then
            FASTary = New Object() {"遙"}
            Xx0()
        ElseIf FAST = "通" Then
            ' 通 holds 18 entries, running from 過 at index 0 to 用 at index 17.
            FASTary = New Object() {"過", "知", "訊", "常", "行", "緝", "車", "信", "盤", "航", "往", "路", "報", "關", "話", "霄", "道", "用"}
            Xx0()
        ElseIf FAST = "逗" Then
            FASTary = New Object() {"留", "趣", "笑", "樂"}
            Xx0()
        ElseIf FAST = "連" Then
            ' 連 repeats itself at index 10, after 同 at index 9, in an 18-entry list.
            FASTary = New Object() {"續", "絡", "線", "任", "署", "繫", "鎖", "接", "帶", "同", "連", "日", "環", "夜", "勝", "結", "成", "袂"}
            Xx0()
        ElseIf FAST = "速" Then
            FASTary = New Object() {"度", "食", "成", "率", "洽", "寫", "讀", "記", "效", "簡"}
            Xx0()
        ElseIf FAST = "逝" Then
            FASTary = New Object() {"世", "去", "者"}
            Xx0()
        ElseIf FAST = "逐" Then
            ' 逐 has 17 entries, and 鹿 at index 8 is another key in this chain.
            FASTary = New Object() {"漸", "步", "年", "一", "條", "出", "日", "次", "鹿", "月", "級", "字", "臭", "利", "退", "走", "客"}
            Xx0()
        ElseIf FAST = "逕" Then
            FASTary = New Object() {"行", "自", "寄", "庭"}
            Xx0()
        ElseIf FAST = "逞" Then
            ' 兇 at index 0 and 凶 at index 3 both appear for 逞. 凶 also appears under 逢.
            FASTary = New Object() {"兇", "強", "威", "凶", "能"}
            Xx0()
        ElseIf FAST = "造" Then
            ' 造 fills all 18 slots, ending with 化 at index 17.
            FASTary = New Object() {"成", "型", "橋", "林", "就", "福", "訪", "船", "價", "紙", "形", "出", "冊", "物", "謠", "反", "詣", "化"}
            Xx0()
        ElseIf FAST = "透" Then
            FASTary = New Object() {"過", "露", "明", "視", "天", "支", "氣", "徹", "頂", "光", "出", "澈", "著", "析", "鏡", "風", "骨", "亮"}
            Xx0()
        ElseIf FAST = "逢" Then
            FASTary = New Object() {"甲", "迎", "凶"}
            Xx0()
        ElseIf FAST = "逛" Then
            FASTary = New Object() {"街"}
            Xx0()
        ElseIf FAST = "途" Then
            FASTary = New Object() {"徑", "中", "經"}
            Xx0()
        ElseIf FAST = "部" Then
            ' 部 lists 分 at index 0 and 份 at index 1 side by side, for 17 entries in total.
            FASTary = New Object() {"分", "份", "門", "隊", "長", "會", "署", "將", "落", "位", "屬", "下", "從", "族", "首", "員", "品"}
            Xx0()
        ElseIf FAST = "郭" Then
            ' Entries are not limited to one character. 子儀 here, 斯年 under 傅, 功甚偉 under 厥 and 拉蚩
            ' under 喀 are multi-character strings, so code reading FASTary cannot assume each
            ' element has length 1.
            FASTary = New Object() {"子儀"}
            Xx0()
        ElseIf FAST = "都" Then
            FASTary = New Object() {"是", "市", "會", "城", "督"}
            Xx0()
        ElseIf FAST = "酗" Then
            FASTary = New Object() {"酒"}
            Xx0()
        ElseIf FAST = "野" Then
            ' 野 holds 18 entries, including 鳥 at index 5, which is also a key.
            FASTary = New Object() {"心", "外", "柳", "戰", "生", "鳥", "蠻", "台", "雞", "草", "獸", "地", "餐", "手", "性", "菜", "營", "豬"}
            Xx0()
        ElseIf FAST = "釣" Then
            FASTary = New Object() {"魚", "具", "船", "餌", "線", "竿", "鉤"}
            Xx0()
        ElseIf FAST = "閉" Then
            FASTary = New Object() {"幕", "會", "口", "門", "塞", "眼", "上", "鎖", "路", "目", "關", "起", "嘴", "合"}
            Xx0()
        ElseIf FAST = "陪" Then
            FASTary = New Object() {"同", "伴", "酒", "客", "侍", "襯", "葬", "審", "笑", "禮", "嫁"}
            Xx0()
        ElseIf FAST = "陵" Then
            FASTary = New Object() {"寢", "墓", "園"}
            Xx0()
        ElseIf FAST = "陳" Then
            FASTary = New Object() {"情", "明", "列", "述", "屍", "年", "設", "舊", "訴", "誠", "腐", "請", "事", "皮", "跡", "酒", "貨"}
            Xx0()
        ElseIf FAST = "陸" Then
            FASTary = New Object() {"續", "軍", "上", "橋", "光", "地", "戰", "路", "運", "官", "居"}
            Xx0()
        ElseIf FAST = "陰" Then
            ' 陰 holds 18 entries, and 部 at index 6 is also a key.
            FASTary = New Object() {"影", "謀", "霾", "暗", "陽", "雨", "部", "道", "核", "冷", "德", "平", "毛", "間", "森", "涼", "極", "濕"}
            Xx0()
        ElseIf FAST = "陶" Then
            ' 陶 repeats at index 7, just before 鑄 at index 8.
            FASTary = New Object() {"瓷", "藝", "醉", "冶", "土", "器", "然", "陶", "鑄"}
            Xx0()
        ElseIf FAST = "陷" Then
            FASTary = New Object() {"入", "於", "阱", "害", "落", "溺", "井"}
            Xx0()
        ElseIf FAST = "雀" Then
            FASTary = New Object() {"躍", "屏"}
            Xx0()
        ElseIf FAST = "雪" Then
            ' 雪 has 18 entries, from 梨 at index 0 to 車 at index 17.
            FASTary = New Object() {"梨", "山", "地", "人", "白", "景", "亮", "糕", "片", "花", "橇", "球", "茄", "天", "冤", "水", "恥", "車"}
            Xx0()
        ElseIf FAST = "章" Then
            ' 章's list ends with 魚 at index 4, which is the key of a later branch.
            FASTary = New Object() {"程", "法", "回", "節", "魚"}
            Xx0()
        ElseIf FAST = "竟" Then
            FASTary = New Object() {"然", "是", "敢", "日", "夜"}
            Xx0()
        ElseIf FAST = "頂" Then
            ' 頂 holds 18 entries, ending with 頭 at index 17.
            FASTary = New Object() {"多", "樓", "尖", "上", "好", "端", "住", "點", "罪", "替", "撞", "峰", "下", "嘴", "部", "棚", "讓", "頭"}
            Xx0()
        ElseIf FAST = "頃" Then
            FASTary = New Object() {"刻"}
            Xx0()
        ElseIf FAST = "魚" Then
            ' 魚's 18 entries include 場, 貫 and 販, each of which is also a key here.
            FASTary = New Object() {"池", "類", "群", "苗", "蝦", "兒", "網", "肉", "場", "子", "貫", "販", "丸", "市", "餌", "翅", "產", "缸"}
            Xx0()
        ElseIf FAST = "鳥" Then
            FASTary = New Object() {"松", "類", "兒", "瞰", "獸", "人", "聲", "籠", "蛋", "鳴", "嘴", "氣"}
            Xx0()
        ElseIf FAST = "鹵" Then
            ' For 鹵, index 0 holds 莽, which is itself a key with a self-repeating list.
            FASTary = New Object() {"莽", "味"}
            Xx0()
        ElseIf FAST = "鹿" Then
            FASTary = New Object() {"港", "谷", "野", "茸", "肉"}
            Xx0()
        ElseIf FAST = "麥" Then
            FASTary = New Object() {"克", "加", "芽", "片", "粉"}
            Xx0()
        ElseIf FAST = "麻" Then
            ' 麻 holds 18 entries, including the keys 雀 at index 4 and 袋 at index 11.
            FASTary = New Object() {"醉", "煩", "豆", "將", "雀", "黃", "疹", "痺", "州", "木", "油", "袋", "藥", "繩", "布", "衣", "省", "子"}
            Xx0()
        ElseIf FAST = "傢" Then
            FASTary = New Object() {"俱", "伙", "具"}
            Xx0()
        ElseIf FAST = "傍" Then
            FASTary = New Object() {"晚"}
            Xx0()
        ElseIf FAST = "傅" Then
            FASTary = New Object() {"斯年"}
            Xx0()
        ElseIf FAST = "備" Then
            FASTary = New Object() {"受", "有", "用", "查", "戰", "案", "取", "胎", "忘", "份", "考", "下", "件"}
            Xx0()
        ElseIf FAST = "傑" Then
            FASTary = New Object() {"出", "克", "作"}
            Xx0()
        ElseIf FAST = "傀" Then
            FASTary = New Object() {"儡"}
            Xx0()
        ElseIf FAST = "傘" Then
            FASTary = New Object() {"兵", "形", "包"}
            Xx0()
        ElseIf FAST = "最" Then
            ' 最's list includes 終 at index 7, which is also a key.
            FASTary = New Object() {"近", "後", "佳", "好", "為", "早", "少", "終", "初", "先", "優"}
            Xx0()
        ElseIf FAST = "凱" Then
            FASTary = New Object() {"旋", "撒", "歌"}
            Xx0()
        ElseIf FAST = "割" Then
            FASTary = New Object() {"捨", "愛", "除", "讓", "據", "草", "斷", "開", "地", "破", "裂"}
            Xx0()
        ElseIf FAST = "剴" Then
            FASTary = New Object() {"切"}
            Xx0()
        ElseIf FAST = "創" Then
            ' 創 has 18 entries, including 造 at index 2 and 設 at index 9, both keys above.
            FASTary = New Object() {"作", "新", "造", "下", "業", "意", "立", "辦", "舉", "設", "建", "傷", "刊", "出", "始", "制", "痛", "見"}
            Xx0()
        ElseIf FAST = "剩" Then
            FASTary = New Object() {"下", "餘", "飯", "菜"}
            Xx0()
        ElseIf FAST = "勞" Then
            ' 勞 holds 18 entries, and 累 at index 7 is also a key.
            FASTary = New Object() {"工", "資", "動", "力", "保", "方", "務", "累", "軍", "作", "駕", "苦", "役", "改", "心", "煩", "神", "形"}
            Xx0()
        ElseIf FAST = "勝" Then
            FASTary = New Object() {"利", "負", "算", "任", "訴", "地", "過", "景", "券"}
            Xx0()
        ElseIf FAST = "勛" Then
            FASTary = New Object() {"章"}
            Xx0()
        ElseIf FAST = "博" Then
            FASTary = New Object() {"士", "愛", "得", "雅", "取", "覽", "學", "大"}
            Xx0()
        ElseIf FAST = "厥" Then
            FASTary = New Object() {"功甚偉"}
            Xx0()
        ElseIf FAST = "喀" Then
            FASTary = New Object() {"拉蚩"}
            Xx0()
        ElseIf FAST = "喧" Then
            ' 喧 lists 嘩 at index 2 and 譁 at index 6.
            FASTary = New Object() {"鬧", "囂", "嘩", "嚷", "天", "擾", "譁"}
            Xx0()
        ElseIf FAST = "啼" Then
            FASTary = New Object() {"聲", "笑", "叫", "哭"}
            Xx0()
        ElseIf FAST = "喊" Then
            FASTary = New Object() {"出", "話", "價", "叫", "冤", "窮", "醒", "住"}
            Xx0()
        ElseIf FAST = "喝" Then
            FASTary = New Object() {"酒", "令", "采", "茶", "完", "水", "醉", "上"}
            Xx0()
        ElseIf FAST = "喘" Then
            FASTary = New Object() {"息", "氣"}
            Xx0()
        ElseIf FAST = "喜" Then
            FASTary = New Object() {"歡", "愛", "好", "劇", "悅", "宴", "氣", "慶", "訊", "事", "樂", "酒", "帖", "筵", "幛", "惡", "色"}
            Xx0()
        ElseIf FAST = "喪" Then
            FASTary = New Object() {"失", "生", "葬", "家", "事", "命", "禮", "膽", "志", "氣", "服", "鐘"}
            Xx0()
        ElseIf FAST = "喇" Then
            FASTary = New Object() {"叭", "嘛"}
            Xx0()
        ElseIf FAST = "喋" Then
            ' For 喋, the self-repeat is at index 1, after 血.
            FASTary = New Object() {"血", "喋"}
            Xx0()
        ElseIf FAST = "喃" Then
            FASTary = New Object() {"喃"}
            Xx0()
        ElseIf FAST = "單" Then
            ' 單 repeats at index 13, between 行 at index 12 and 薄 at index 14.
            FASTary = New Object() {"位", "純", "一", "獨", "價", "元", "項", "身", "打", "月", "日", "調", "行", "單", "薄", "車", "據", "色"}
            Xx0()
        ElseIf FAST = "唾" Then
            FASTary = New Object() {"棄", "液", "手", "罵"}
            Xx0()
        ElseIf FAST = "喚" Then
            FASTary = New Object() {"起", "醒", "回"}
            Xx0()
        ElseIf FAST = "喻" Then
            FASTary = New Object() {"為"}
            Xx0()
        ElseIf FAST = "喬" Then
            FASTary = New Object() {"治", "遷", "裝", "木"}
            Xx0()
        ElseIf FAST = "啾" Then
            FASTary = New Object() {"啾"}
            Xx0()
        ElseIf FAST = "喉" Then
            FASTary = New Object() {"嚨", "舌", "頭", "炎", "科", "管", "結", "音"}
            Xx0()
        ElseIf FAST = "圍" Then
            ' 圍 fills 18 slots, and 場 at index 16 is the next and final key.
            FASTary = New Object() {"捕", "牆", "觀", "堵", "標", "繞", "剿", "住", "棋", "巾", "爐", "攻", "起", "子", "成", "困", "場", "裙"}
            Xx0()
        ElseIf FAST = "堪" Then
            FASTary = New Object() {"虞", "輿", "察", "驗"}
            Xx0()
        ElseIf FAST = "場" Then
            ' 場 is the last key, so a match here, like any miss, runs only after every earlier
            ' test has failed. Its list has 11 entries, indices 0 to 10.
            FASTary = New Object() {"所", "面", "地", "合", "景", "子", "主", "區", "記", "規", "屋"}
            ' Visual Basic's string = treats Nothing as an empty string. A FAST of Nothing or ""
            ' therefore fails every test, this one included, and falls through to X12 instead of
            ' throwing.
            Xx0()
        Else
            ' This path is reached only when FAST matched none of the keys above. FASTary is left
            ' exactly as it was before this call, neither cleared nor replaced. To add a
            ' character, insert a new ElseIf branch above this Else. Any character that matches a
            ' key in this method is never handed to X12.
            X12()
        End If
    End Sub

End Class

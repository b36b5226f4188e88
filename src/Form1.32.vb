Partial Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' X4 checks FAST against a fixed set of leading characters in turn. On the first match it
    ''' loads that character's candidates into FASTary, calls Xx0 and leaves. Only when no branch
    ''' matches does control reach X5 at the bottom. The keys tested here all differ from one
    ''' another, so the order of the If blocks changes nothing within this method. A key also tested
    ''' in X5 would be answered here first, because X5 is never reached after a match.
    ''' </summary>
    Public Sub X4()
        ' Each block follows the same three steps: compare FAST with one character, assign a new
        ' array to FASTary, then call Xx0 and exit. The comparison is an exact string match, so
        ' FAST must hold exactly this one character. An empty FAST, a longer string or any other
        ' character skips the block.
        If FAST = "那" Then
            ' Every branch builds a fresh Object array, so a list set by an earlier call is
            ' replaced rather than extended. The array keeps the entries in the order written
            ' here.
            FASTary = New Object() {"麼", "裡", "兒", "般", "末"}
            ' FASTary is assigned before Xx0 is called in every branch, and Xx0 takes no
            ' arguments; keep that order when adding a key.
            Xx0()
            ' Without this exit, control would run on through the remaining tests to the X5 call
            ' at the end, so a matched character would also be sent to the next lookup table.
            Exit Sub
        End If
        ' 里 is a candidate in the 佳 list and 拉 in this list is itself a key further down. Each
        ' call looks only at the current FAST, so which list FASTary gets never depends on an
        ' earlier call. A FAST of Nothing compares equal to an empty string in Visual Basic, so it
        ' also matches no block and falls through to X5.
        If FAST = "里" Then
            ' The array's element type is Object, although every entry written in this method is a
            ' String literal. This list holds 7 entries, so FASTary.Length is 7 afterwards, with 長
            ' at index 0 and 昂 at index 6.
            FASTary = New Object() {"長", "民", "約", "港", "程", "拉", "昂"}
            ' Nothing in this method reads FASTary back or checks its length before the call. Any
            ' list from one entry upward is handed on in the same way.
            Xx0()
            Exit Sub
        End If
        ' With FAST = "防", the tests for 那 and 里 fail and this block matches. FASTary then gets 18
        ' entries starting with 治, Xx0 runs and the method returns. None of the later tests is
        ' evaluated.
        If FAST = "防" Then
            ' This list has 18 entries, the most any list in this method holds; 乳, 事, 依, 來 and
            ' several others are also at 18.
            FASTary = New Object() {"治", "止", "範", "制", "火", "守", "衛", "彈", "護", "禦", "盜", "空", "洪", "震", "疫", "水", "線", "身"}
            ' The colon puts the call and the exit on one line; this behaves the same as the
            ' two-line form above.
            Xx0() : Exit Sub
        End If
        ' The key 阮 is not among the candidates of the earlier lists, and its only candidate is
        ' not a key in this method. The lookup is a single step from FAST to one list, with no
        ' chaining.
        If FAST = "阮" Then
            ' An entry need not be a single character. Here the only candidate is a
            ' three-character string that completes a four-character phrase with the key, so
            ' entries are strings of any length.
            FASTary = New Object() {"囊羞澀"}
            Xx0() : Exit Sub
        End If
        ' 列 and 排 occur both here and in the 併 list further down. Each list is its own literal, so
        ' editing one list never changes another, and a candidate may appear under any number of
        ' keys.
        If FAST = "並" Then
            FASTary = New Object() {"不", "未", "且", "用", "列", "重", "肩", "行", "進", "存", "出", "立", "排", "蒂", "聯"}
            Xx0() : Exit Sub
        End If
        If FAST = "乖" Then
            ' The key itself can appear as a candidate, as 乖 does here, giving reduplicated words
            ' such as 乖乖. For 侃, 呱, 咚 and 奄 it is the only entry.
            FASTary = New Object() {"乖", "巧", "張", "違", "舛", "戾", "僻"}
            Xx0() : Exit Sub
        End If
        ' 房 in this list is also a key further down. Selecting that key happens only through a
        ' later call with FAST = "房", never from inside this block.
        If FAST = "乳" Then
            FASTary = New Object() {"牛", "豬", "品", "房", "液", "癌", "頭", "酪", "化", "膠", "汁", "白", "酸", "腺", "糖", "類", "狀", "香"}
            Xx0() : Exit Sub
        End If
        If FAST = "事" Then
            ' Variant forms are listed as separate entries, 跡 and 蹟 here and 舖 and 鋪 under 店, so
            ' both spellings are offered.
            FASTary = New Object() {"件", "實", "業", "宜", "務", "情", "先", "項", "故", "態", "物", "權", "端", "例", "事", "跡", "蹟", "變"}
            Xx0() : Exit Sub
        End If
        ' 兒 in this list is also a key. FAST = "兒" is answered by the 兒 block further down, not by
        ' this one, because only FAST decides which block runs.
        If FAST = "些" Then
            FASTary = New Object() {"許", "微", "兒", "少"}
            Xx0() : Exit Sub
        End If
        If FAST = "亞" Then
            FASTary = New Object() {"洲", "運", "太", "軍", "東", "伯", "裔", "當", "盟", "麻", "瑟"}
            Xx0() : Exit Sub
        End If
        If FAST = "享" Then
            FASTary = New Object() {"受", "有", "用", "年", "譽", "樂", "福", "壽"}
            Xx0() : Exit Sub
        End If
        If FAST = "京" Then
            FASTary = New Object() {"華", "都", "劇", "城", "戲", "師", "腔", "畿", "滬", "話"}
            Xx0() : Exit Sub
        End If
        If FAST = "佯" Then
            FASTary = New Object() {"裝", "言"}
            Xx0() : Exit Sub
        End If
        ' The key 依 is repeated inside its own list. 約 here also occurs in the 里, 協, 制 and 和
        ' lists, so a candidate shared by several keys must be edited in each list where it
        ' appears.
        If FAST = "依" Then
            FASTary = New Object() {"法", "據", "照", "然", "賴", "舊", "序", "約", "附", "靠", "循", "次", "歸", "存", "依", "偎", "稀", "樣"}
            Xx0() : Exit Sub
        End If
        If FAST = "侍" Then
            FASTary = New Object() {"衛", "從", "候", "者", "女", "奉"}
            Xx0() : Exit Sub
        End If
        If FAST = "佳" Then
            FASTary = New Object() {"節", "里", "作", "冬", "麗", "餚", "音", "人", "話", "偶", "境", "賓", "期", "句", "釀", "茗"}
            Xx0() : Exit Sub
        End If
        If FAST = "使" Then
            FASTary = New Object() {"用", "得", "出", "然", "命", "館", "者", "喚", "勁", "節", "令", "到", "臣", "女"}
            Xx0() : Exit Sub
        End If
        If FAST = "供" Then
            FASTary = New Object() {"應", "稱", "給", "需", "詞", "水", "出", "奉", "述", "銷", "認", "桌", "求", "品", "售", "養", "住", "佛"}
            Xx0() : Exit Sub
        End If
        If FAST = "例" Then
            FASTary = New Object() {"如", "子", "行", "外", "證", "會", "假", "句", "言", "題"}
            Xx0() : Exit Sub
        End If
        ' 來 is a key here and a candidate in the 到, 往 and 招 lists. Adding 來 as a candidate under
        ' yet another key needs no change to this block.
        If FAST = "來" Then
            FASTary = New Object() {"源", "臨", "訪", "往", "得", "到", "回", "賓", "電", "此", "函", "年", "信", "由", "者", "日", "客", "去"}
            Xx0() : Exit Sub
        End If
        If FAST = "侃" Then
            ' A one-entry list is still built as an array, so FASTary has the same type here as in
            ' the longer branches.
            FASTary = New Object() {"侃"}
            Xx0() : Exit Sub
        End If
        If FAST = "併" Then
            ' 併 and 並 are tested as different keys with different lists, because the comparison
            ' does not treat variant characters as equal. 姐 and 姊 are likewise separate keys.
            FASTary = New Object() {"案", "吞", "科", "發", "為", "列", "排", "合"}
            Xx0() : Exit Sub
        End If
        If FAST = "佩" Then
            FASTary = New Object() {"服", "帶"}
            Xx0() : Exit Sub
        End If
        If FAST = "侏" Then
            ' 侏 has one single-character entry, so FASTary.Length is 1 afterwards, the same length
            ' as the branches whose sole entry is a longer string.
            FASTary = New Object() {"儒"}
            Xx0() : Exit Sub
        End If
        If FAST = "兔" Then
            FASTary = New Object() {"脫", "唇", "子"}
            Xx0() : Exit Sub
        End If
        If FAST = "兒" Then
            FASTary = New Object() {"童", "子", "女", "戲", "媳", "科", "孫", "歌"}
            Xx0() : Exit Sub
        End If
        ' This list holds 16 entries. The lists in this method range from one entry to 18, and
        ' nothing checks a maximum, because each array is sized by its initializer.
        If FAST = "兩" Then
            FASTary = New Object() {"岸", "者", "旁", "極", "性", "難", "棲", "造", "用", "伊", "廣", "全", "翼", "可", "頰", "漢"}
            Xx0() : Exit Sub
        End If
        If FAST = "具" Then
            FASTary = New Object() {"有", "體", "備", "名", "結", "文"}
            Xx0() : Exit Sub
        End If
        If FAST = "其" Then
            FASTary = New Object() {"中", "他", "實", "餘", "次", "間", "後", "一", "二", "時", "內", "外"}
            Xx0() : Exit Sub
        End If
        If FAST = "典" Then
            FASTary = New Object() {"禮", "型", "當", "藏", "範", "雅", "故", "章", "籍", "試", "賣"}
            Xx0() : Exit Sub
        End If
        If FAST = "函" Then
            FASTary = New Object() {"件", "索", "令", "授", "購", "數"}
            Xx0() : Exit Sub
        End If
        If FAST = "刻" Then
            FASTary = New Object() {"意", "板", "苦", "薄", "印", "劃", "成", "鐘", "字", "上", "出", "畫", "即", "痕", "骨"}
            Xx0() : Exit Sub
        End If
        If FAST = "刷" Then
            FASTary = New Object() {"新", "牙", "子", "掉", "洗"}
            Xx0() : Exit Sub
        End If
        If FAST = "刺" Then
            FASTary = New Object() {"激", "殺", "青", "繡", "耳", "鼻", "刀", "眼", "骨", "痛", "客", "破", "探", "針", "蝟", "刺", "穿", "史"}
            Xx0() : Exit Sub
        End If
        ' 到 is a candidate in the 來, 使, 受, 周, 奉 and 怪 lists as well as a key here. With FAST =
        ' "到", the 來 and 使 blocks tested before this one fail, because their keys differ, so this
        ' list is the one used.
        If FAST = "到" Then
            FASTary = New Object() {"底", "案", "場", "處", "達", "期", "來", "家", "時", "任", "手", "齊", "職", "臨"}
            Xx0() : Exit Sub
        End If
        If FAST = "刮" Then
            FASTary = New Object() {"傷", "起", "掉", "風", "破", "痧", "垢", "刀"}
            Xx0() : Exit Sub
        End If
        ' 制 is both this key and a candidate in the 防 and 抵 lists. This block runs only when FAST
        ' holds 制 itself.
        If FAST = "制" Then
            FASTary = New Object() {"度", "定", "裁", "止", "式", "服", "訂", "憲", "伏", "衡", "約", "住", "動", "勝"}
            Xx0() : Exit Sub
        End If
        If FAST = "剁" Then
            FASTary = New Object() {"碎"}
            Xx0() : Exit Sub
        End If
        If FAST = "卒" Then
            FASTary = New Object() {"子"}
            Xx0() : Exit Sub
        End If
        If FAST = "協" Then
            FASTary = New Object() {"調", "助", "會", "商", "議", "定", "理", "辦", "和", "力", "同", "約", "作", "防", "奏"}
            Xx0() : Exit Sub
        End If
        If FAST = "卓" Then
            FASTary = New Object() {"蘭", "越", "著", "溪", "然", "絕"}
            Xx0() : Exit Sub
        End If
        If FAST = "卑" Then
            FASTary = New Object() {"南", "微", "鄙", "劣", "下"}
            Xx0() : Exit Sub
        End If
        If FAST = "卦" Then
            FASTary = New Object() {"象"}
            Xx0() : Exit Sub
        End If
        If FAST = "卷" Then
            FASTary = New Object() {"宗", "子", "髮"}
            Xx0() : Exit Sub
        End If
        If FAST = "卸" Then
            FASTary = New Object() {"任", "下", "貨", "責", "除", "妝"}
            Xx0() : Exit Sub
        End If
        If FAST = "取" Then
            FASTary = New Object() {"締", "得", "消", "代", "出", "材", "款", "回", "勝", "名", "決", "樣", "捨", "信", "用", "自", "道", "暖"}
            Xx0() : Exit Sub
        End If
        ' The key leads its own list here, as with 妹, 姐, 姊 and 往, while 坦 puts itself last. Where
        ' the repeated character sits only changes its index in FASTary.
        If FAST = "叔" Then
            FASTary = New Object() {"叔", "姪", "父", "公", "伯", "祖"}
            Xx0() : Exit Sub
        End If
        If FAST = "受" Then
            FASTary = New Object() {"到", "傷", "理", "刑", "害", "難", "益", "訓", "惠", "騙", "過", "託", "罰", "限", "獎", "雇", "賄", "辱"}
            Xx0() : Exit Sub
        End If
        If FAST = "味" Then
            FASTary = New Object() {"道", "精", "兒", "覺", "素"}
            Xx0() : Exit Sub
        End If
        If FAST = "呵" Then
            FASTary = New Object() {"護", "呵", "欠", "責"}
            Xx0() : Exit Sub
        End If
        ' After this assignment FASTary.Length is 2, with 啡 at index 0 and 哩 at index 1, since the
        ' array initializer is zero-based and keeps the written order.
        If FAST = "咖" Then
            FASTary = New Object() {"啡", "哩"}
            Xx0() : Exit Sub
        End If
        If FAST = "咕" Then
            FASTary = New Object() {"嚕"}
            Xx0() : Exit Sub
        End If
        If FAST = "咀" Then
            FASTary = New Object() {"嚼", "咒"}
            Xx0() : Exit Sub
        End If
        If FAST = "呻" Then
            FASTary = New Object() {"吟"}
            Xx0() : Exit Sub
        End If
        ' The single entry begins with the key again, so key and entry together form four
        ' characters with the key doubled. 姍 and 怏 below follow the same pattern.
        If FAST = "咄" Then
            FASTary = New Object() {"咄逼人"}
            Xx0() : Exit Sub
        End If
        If FAST = "咒" Then
            FASTary = New Object() {"罵", "語"}
            Xx0() : Exit Sub
        End If
        If FAST = "咆" Then
            FASTary = New Object() {"哮", "嘯"}
            Xx0() : Exit Sub
        End If
        If FAST = "呼" Then
            FASTary = New Object() {"籲", "吸", "聲", "叫", "應", "救", "嘯", "呼", "喚", "喊", "號", "出", "氣", "嚕", "吁"}
            Xx0() : Exit Sub
        End If
        If FAST = "呱" Then
            FASTary = New Object() {"呱"}
            Xx0() : Exit Sub
        End If
        If FAST = "和" Then
            FASTary = New Object() {"平", "諧", "解", "美", "尚", "談", "氣", "樂", "緩", "好", "睦", "約", "順", "數", "善", "悅", "協", "藹"}
            Xx0() : Exit Sub
        End If
        If FAST = "咚" Then
            FASTary = New Object() {"咚"}
            Xx0() : Exit Sub
        End If
        If FAST = "呢" Then
            FASTary = New Object() {"喃"}
            Xx0() : Exit Sub
        End If
        If FAST = "周" Then
            FASTary = New Object() {"圍", "年", "刊", "邊", "遭", "全", "旋", "詳", "轉", "知", "章", "密", "到", "瑜", "朝", "公", "遊", "至"}
            Xx0() : Exit Sub
        End If
        If FAST = "咋" Then
            FASTary = New Object() {"舌"}
            Xx0() : Exit Sub
        End If
        If FAST = "命" Then
            FASTary = New Object() {"運", "令", "案", "中", "名", "題", "脈", "相", "苦"}
            Xx0() : Exit Sub
        End If
        ' In this method a candidate longer than one character occurs only as the sole entry of
        ' its list: 阮, 咄, 咎, 姍, 怏 and 帕. Here the entry is three characters long.
        If FAST = "咎" Then
            FASTary = New Object() {"由自取"}
            Xx0() : Exit Sub
        End If
        If FAST = "固" Then
            FASTary = New Object() {"定", "然", "有", "執", "守", "體", "醇", "態", "結"}
            Xx0() : Exit Sub
        End If
        ' A one-entry list gives FASTary.Length = 1, exactly as the multi-character cases do. The
        ' length alone therefore does not tell a one-character candidate from a longer one.
        If FAST = "垃" Then
            FASTary = New Object() {"圾"}
            Xx0() : Exit Sub
        End If
        If FAST = "坪" Then
            FASTary = New Object() {"林"}
            Xx0() : Exit Sub
        End If
        If FAST = "坡" Then
            FASTary = New Object() {"度", "地"}
            Xx0() : Exit Sub
        End If
        If FAST = "坦" Then
            FASTary = New Object() {"承", "克", "然", "誠", "白", "率", "途", "蕩", "坦"}
            Xx0() : Exit Sub
        End If
        If FAST = "坤" Then
            FASTary = New Object() {"輿", "造"}
            Xx0() : Exit Sub
        End If
        If FAST = "夜" Then
            FASTary = New Object() {"間", "市", "晚", "裡", "遊", "班", "色", "空", "行", "校", "半", "貓", "車", "景", "幕", "襲", "深", "曲"}
            Xx0() : Exit Sub
        End If
        ' 奉 is a candidate in the 侍 and 供 lists and a key here. This list ends with 到 and 公, which
        ' also appear in other lists, such as 到 under 來 and 公 under 叔.
        If FAST = "奉" Then
            FASTary = New Object() {"獻", "命", "祀", "勸", "派", "令", "養", "行", "召", "送", "上", "告", "承", "還", "陪", "旨", "到", "公"}
            Xx0() : Exit Sub
        End If
        If FAST = "奇" Then
            FASTary = New Object() {"怪", "異", "特", "蹟", "景", "妙", "想", "觀", "襲", "兵", "功", "遇", "才", "人", "葩", "緣", "趣", "事"}
            Xx0() : Exit Sub
        End If
        If FAST = "奈" Then
            FASTary = New Object() {"何"}
            Xx0() : Exit Sub
        End If
        If FAST = "奄" Then
            FASTary = New Object() {"奄"}
            Xx0() : Exit Sub
        End If
        If FAST = "奔" Then
            FASTary = New Object() {"走", "波", "馳", "喪", "向", "逃", "跑", "騰", "放", "命", "赴", "忙", "流", "竄", "北"}
            Xx0() : Exit Sub
        End If
        If FAST = "妾" Then
            FASTary = New Object() {"身"}
            Xx0() : Exit Sub
        End If
        If FAST = "妻" Then
            FASTary = New Object() {"子", "室", "離"}
            Xx0() : Exit Sub
        End If
        ' 屈 in this list is also a key, tested further down. Because the blocks are checked in
        ' order and each exits on a match, placing 屈's own block after this one has no effect on
        ' which list FAST = "屈" gets.
        If FAST = "委" Then
            FASTary = New Object() {"員", "託", "任", "屈", "辦", "實", "曲", "身", "派", "婉", "蛇", "靡", "棄"}
            Xx0() : Exit Sub
        End If
        If FAST = "妹" Then
            FASTary = New Object() {"妹", "婿", "夫"}
            Xx0() : Exit Sub
        End If
        If FAST = "姑" Then
            FASTary = New Object() {"娘", "且", "媽", "息", "姑", "嫂", "子", "表"}
            Xx0() : Exit Sub
        End If
        If FAST = "姆" Then
            FASTary = New Object() {"指"}
            Xx0() : Exit Sub
        End If
        If FAST = "姐" Then
            FASTary = New Object() {"姐", "妹", "夫", "弟"}
            Xx0() : Exit Sub
        End If
        If FAST = "姍" Then
            FASTary = New Object() {"姍來遲"}
            Xx0() : Exit Sub
        End If
        If FAST = "始" Then
            FASTary = New Object() {"終", "於", "末", "祖", "皇"}
            Xx0() : Exit Sub
        End If
        If FAST = "姓" Then
            FASTary = New Object() {"名", "氏"}
            Xx0() : Exit Sub
        End If
        If FAST = "姊" Then
            FASTary = New Object() {"姊", "妹", "夫"}
            Xx0() : Exit Sub
        End If
        If FAST = "妯" Then
            FASTary = New Object() {"娌"}
            Xx0() : Exit Sub
        End If
        ' 妳 is tested as its own key. A FAST holding 你 matches none of the blocks in this method
        ' and reaches X5.
        If FAST = "妳" Then
            FASTary = New Object() {"們"}
            Xx0() : Exit Sub
        End If
        If FAST = "孟" Then
            FASTary = New Object() {"子", "買", "春", "夏", "秋"}
            Xx0() : Exit Sub
        End If
        If FAST = "孤" Then
            FASTary = New Object() {"立", "獨", "苦", "軍", "兒", "寂", "單", "島", "癖", "僻", "身", "寡", "女", "陋", "本", "子"}
            Xx0() : Exit Sub
        End If
        If FAST = "季" Then
            FASTary = New Object() {"節", "軍", "風", "刊"}
            Xx0() : Exit Sub
        End If
        If FAST = "宗" Then
            FASTary = New Object() {"教", "旨", "親", "藩", "師", "祠", "廟", "族", "聖", "派", "室"}
            Xx0() : Exit Sub
        End If
        ' This list holds 18 entries. 定 is also a candidate in the 協, 制, 固, 底 and 抱 lists, and
        ' those lists stay unchanged whatever is done to this block.
        If FAST = "定" Then
            FASTary = New Object() {"期", "案", "位", "存", "居", "點", "為", "時", "義", "論", "出", "奪", "局", "價", "額", "下", "量", "型"}
            Xx0() : Exit Sub
        End If
        If FAST = "官" Then
            FASTary = New Object() {"員", "方", "司", "兵", "僚", "邸", "場", "田", "能", "署", "校", "舍", "職", "史", "府", "吏", "階", "長"}
            Xx0() : Exit Sub
        End If
        If FAST = "宜" Then
            FASTary = New Object() {"蘭", "縣", "市", "人", "於", "寧", "昌", "安"}
            Xx0() : Exit Sub
        End If
        If FAST = "宙" Then
            FASTary = New Object() {"斯"}
            Xx0() : Exit Sub
        End If
        If FAST = "宛" Then
            FASTary = New Object() {"如", "若", "然", "轉"}
            Xx0() : Exit Sub
        End If
        If FAST = "尚" Then
            FASTary = New Object() {"未", "在", "可", "且", "志", "佳", "書", "好"}
            Xx0() : Exit Sub
        End If
        If FAST = "屈" Then
            FASTary = New Object() {"服", "原", "辱", "就", "膝", "指"}
            Xx0() : Exit Sub
        End If
        ' The list for 居 has 15 entries, in the order written, and is replaced wholesale on each
        ' matching call, like every other branch.
        If FAST = "居" Then
            FASTary = New Object() {"民", "住", "多", "然", "家", "中", "留", "間", "次", "處", "士", "所", "功", "心", "室"}
            Xx0() : Exit Sub
        End If
        If FAST = "屆" Then
            FASTary = New Object() {"時", "滿", "臨", "期"}
            Xx0() : Exit Sub
        End If
        If FAST = "岷" Then
            FASTary = New Object() {"江"}
            Xx0() : Exit Sub
        End If
        If FAST = "岡" Then
            FASTary = New Object() {"山"}
            Xx0() : Exit Sub
        End If
        ' 岸 is also a candidate in the 兩, 岩 and 彼 lists. Its own block gives three entries, 邊, 上
        ' and 頭.
        If FAST = "岸" Then
            FASTary = New Object() {"邊", "上", "頭"}
            Xx0() : Exit Sub
        End If
        If FAST = "岩" Then
            FASTary = New Object() {"石", "層", "壁", "礁", "鹽", "洞", "屑", "岸", "漿"}
            Xx0() : Exit Sub
        End If
        If FAST = "岳" Then
            FASTary = New Object() {"飛", "父", "母", "陽", "家", "丈"}
            Xx0() : Exit Sub
        End If
        If FAST = "帖" Then
            FASTary = New Object() {"子"}
            Xx0() : Exit Sub
        End If
        If FAST = "帕" Then
            ' This is the longest entry in this method: four characters that follow the key.
            FASTary = New Object() {"米爾高原"}
            Xx0() : Exit Sub
        End If
        If FAST = "幸" Then
            FASTary = New Object() {"福", "運", "好", "未", "虧", "而", "甚", "免"}
            Xx0() : Exit Sub
        End If
        If FAST = "店" Then
            FASTary = New Object() {"面", "主", "舖", "員", "家", "東", "長", "名", "鋪"}
            Xx0() : Exit Sub
        End If
        If FAST = "府" Then
            FASTary = New Object() {"第", "中", "上", "外", "庫", "學"}
            Xx0() : Exit Sub
        End If
        ' 定 and 價 in this list are shared with other lists; 定 is also a key. This block holds 18
        ' entries, ending with 蘊 at index 17.
        If FAST = "底" Then
            FASTary = New Object() {"部", "價", "線", "下", "定", "層", "片", "盤", "薪", "限", "座", "子", "細", "牌", "色", "面", "板", "蘊"}
            Xx0() : Exit Sub
        End If
        If FAST = "庖" Then
            FASTary = New Object() {"丁"}
            Xx0() : Exit Sub
        End If
        If FAST = "延" Then
            FASTary = New Object() {"長", "至", "伸", "續", "後", "誤", "宕", "平", "期", "遲", "攬", "緩", "燒", "請", "擱", "滯", "壽", "展"}
            Xx0() : Exit Sub
        End If
        If FAST = "弦" Then
            FASTary = New Object() {"樂", "音", "月"}
            Xx0() : Exit Sub
        End If
        If FAST = "弧" Then
            FASTary = New Object() {"形", "線", "度"}
            Xx0() : Exit Sub
        End If
        ' The list contains 往 itself and also 來, 事 and 例, each of which is a key elsewhere in this
        ' method. With FAST = "往", this block sets 15 entries and exits before any of those keys
        ' is tested again.
        If FAST = "往" Then
            FASTary = New Object() {"往", "來", "年", "後", "返", "上", "下", "昔", "事", "例", "日", "常", "時", "還", "復"}
            Xx0() : Exit Sub
        End If
        If FAST = "征" Then
            FASTary = New Object() {"收", "服", "戰", "伐", "途", "衣", "塵", "求"}
            Xx0() : Exit Sub
        End If
        If FAST = "彼" Then
            FASTary = New Object() {"此", "岸", "等", "得", "時"}
            Xx0() : Exit Sub
        End If
        If FAST = "忠" Then
            FASTary = New Object() {"孝", "義", "實", "誠", "信", "於", "貞", "告", "勇", "厚", "心", "良", "烈", "順", "臣", "恕", "言"}
            Xx0() : Exit Sub
        End If
        If FAST = "忽" Then
            FASTary = New Object() {"視", "略", "然", "而", "地", "明"}
            Xx0() : Exit Sub
        End If
        If FAST = "念" Then
            FASTary = New Object() {"頭", "書", "珠", "著", "舊", "佛", "起", "經"}
            Xx0() : Exit Sub
        End If
        If FAST = "忿" Then
            FASTary = New Object() {"怒", "忿", "恨", "然"}
            Xx0() : Exit Sub
        End If
        If FAST = "怏" Then
            FASTary = New Object() {"怏不樂"}
            Xx0() : Exit Sub
        End If
        If FAST = "怯" Then
            FASTary = New Object() {"懦", "場"}
            Xx0() : Exit Sub
        End If
        If FAST = "怵" Then
            FASTary = New Object() {"目", "然"}
            Xx0() : Exit Sub
        End If
        If FAST = "怪" Then
            FASTary = New Object() {"手", "異", "病", "物", "獸", "事", "石", "誕", "人", "哉", "論", "怨", "談", "到", "癖"}
            Xx0() : Exit Sub
        End If
        If FAST = "怕" Then
            FASTary = New Object() {"人", "死", "事", "熱", "冷", "羞"}
            Xx0() : Exit Sub
        End If
        If FAST = "怡" Then
            FASTary = New Object() {"人", "然", "情"}
            Xx0() : Exit Sub
        End If
        ' This is one of several 18-entry lists. Adding a 19th entry needs only another literal in
        ' the braces, since no size is declared anywhere in the branch.
        If FAST = "性" Then
            FASTary = New Object() {"質", "格", "能", "感", "別", "情", "命", "病", "向", "愛", "慾", "子", "器", "急", "徵", "氣", "善", "靈"}
            Xx0() : Exit Sub
        End If
        If FAST = "或" Then
            FASTary = New Object() {"是", "許", "者"}
            Xx0() : Exit Sub
        End If
        If FAST = "戕" Then
            FASTary = New Object() {"害", "賊"}
            Xx0() : Exit Sub
        End If
        If FAST = "房" Then
            FASTary = New Object() {"屋", "間", "子", "價", "舍", "地", "租", "東", "門", "客", "產", "事", "主", "契", "脊", "角"}
            Xx0() : Exit Sub
        End If
        If FAST = "戾" Then
            FASTary = New Object() {"氣"}
            Xx0() : Exit Sub
        End If
        If FAST = "所" Then
            FASTary = New Object() {"以", "有", "謂", "屬", "得", "在", "幸", "長", "及", "好"}
            Xx0() : Exit Sub
        End If
        If FAST = "承" Then
            FASTary = New Object() {"認", "辦", "諾", "租", "銷", "接", "包", "受", "擔", "攬", "德", "造", "襲", "載", "製", "運", "平", "重"}
            Xx0() : Exit Sub
        End If
        ' 拉 is also a candidate in the 里 list near the top. This 18-entry list is used only when
        ' FAST itself is 拉.
        If FAST = "拉" Then
            FASTary = New Object() {"回", "扯", "開", "高", "攏", "近", "票", "下", "出", "長", "客", "起", "住", "上", "平", "薩", "鍊", "丁"}
            Xx0() : Exit Sub
        End If
        If FAST = "拌" Then
            FASTary = New Object() {"勻"}
            Xx0() : Exit Sub
        End If
        If FAST = "抿" Then
            FASTary = New Object() {"嘴"}
            Xx0() : Exit Sub
        End If
        If FAST = "拂" Then
            FASTary = New Object() {"曉", "袖", "拭", "塵", "逆", "面"}
            Xx0() : Exit Sub
        End If
        If FAST = "抹" Then
            FASTary = New Object() {"煞", "殺", "布", "上", "去", "掉", "乾"}
            Xx0() : Exit Sub
        End If
        If FAST = "拒" Then
            FASTary = New Object() {"絕", "捕", "繳", "付", "斥", "馬"}
            Xx0() : Exit Sub
        End If
        If FAST = "招" Then
            FASTary = New Object() {"標", "生", "待", "牌", "致", "攬", "募", "徠", "考", "呼", "來", "架", "式", "惹", "手", "租", "數", "搖"}
            Xx0() : Exit Sub
        End If
        If FAST = "披" Then
            FASTary = New Object() {"露", "肩", "上", "掛", "風", "頭", "甲", "閱", "襟", "紅"}
            Xx0() : Exit Sub
        End If
        If FAST = "拓" Then
            FASTary = New Object() {"寬", "展", "荒", "印", "地", "殖", "樸"}
            Xx0() : Exit Sub
        End If
        ' 拔 gets 18 entries. 取 appears here and is also a key above, so changing the 取 block does
        ' not touch this list.
        If FAST = "拔" Then
            FASTary = New Object() {"掉", "擢", "出", "河", "除", "腿", "起", "下", "牙", "都", "取", "毛", "去", "營", "身", "山", "劍", "根"}
            Xx0() : Exit Sub
        End If
        If FAST = "拋" Then
            FASTary = New Object() {"棄", "售", "開", "錨", "下", "出", "空", "擲", "向", "除"}
            Xx0() : Exit Sub
        End If
        If FAST = "拈" Then
            FASTary = New Object() {"香", "花"}
            Xx0() : Exit Sub
        End If
        If FAST = "抨" Then
            FASTary = New Object() {"擊"}
            Xx0() : Exit Sub
        End If
        If FAST = "抽" Then
            FASTary = New Object() {"籤", "取", "獎", "查", "出", "頭", "象", "屜", "煙", "空", "樣", "砂", "換", "搐", "筋", "身", "泣", "考"}
            Xx0() : Exit Sub
        End If
        ' 押 is a key here and a candidate in the 抵 and 拘 lists, both tested after this block. That
        ' order has no effect, since only the block whose key equals FAST runs.
        If FAST = "押" Then
            FASTary = New Object() {"解", "匯", "運", "金", "送", "出", "票", "給", "注", "抵", "韻", "租", "款"}
            Xx0() : Exit Sub
        End If
        If FAST = "拐" Then
            FASTary = New Object() {"騙", "杖", "誘", "彎", "子", "帶", "角"}
            Xx0() : Exit Sub
        End If
        If FAST = "拙" Then
            FASTary = New Object() {"劣", "作", "筆"}
            Xx0() : Exit Sub
        End If
        If FAST = "拇" Then
            FASTary = New Object() {"指"}
            Xx0() : Exit Sub
        End If
        If FAST = "拍" Then
            FASTary = New Object() {"賣", "攝", "照", "片", "拍", "出", "成", "手", "打", "案", "子", "發", "掌", "擊", "門"}
            Xx0() : Exit Sub
        End If
        ' This list includes 制 and 押, both keys in this method, and 禦, which also appears under 防.
        ' It has 16 entries.
        If FAST = "抵" Then
            FASTary = New Object() {"達", "制", "抗", "押", "住", "擋", "銷", "消", "觸", "禦", "償", "充", "賴", "死", "扣", "罪"}
            Xx0() : Exit Sub
        End If
        If FAST = "拚" Then
            FASTary = New Object() {"命", "鬥", "死"}
            Xx0() : Exit Sub
        End If
        If FAST = "抱" Then
            FASTary = New Object() {"怨", "持", "歉", "負", "住", "屈", "定", "病", "頭", "緊", "恙", "存"}
            Xx0() : Exit Sub
        End If
        ' This is the last keyed block before the fallback call. A new key can be placed here or
        ' anywhere above. If the same key were written twice, only the first of the two blocks
        ' would ever run and the second would never be reached.
        If FAST = "拘" Then
            FASTary = New Object() {"留", "役", "禁", "提", "捕", "束", "謹", "票", "泥", "押", "限"}
            Xx0() : Exit Sub
        End If
        ' Reached only when FAST matched none of the keys above, including when FAST is empty;
        ' what happens next is decided by the next lookup table.
        X5()
    End Sub

End Class

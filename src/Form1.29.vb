Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    '以下程式碼為聯想換字
    Public Sub X1()
        ' FAST is compared as a whole string against one character per branch, and only the first
        ' equal key runs. No key appears twice in this chain, so branch order does not change the
        ' result. A key added a second time would never be reached, because the earlier copy
        ' always wins.
        If FAST = "一" Then
            ' FASTary receives a new array on every match, so the earlier candidates are replaced
            ' rather than extended. The entries are one-character strings held as Object, and
            ' their written order is their index order, starting at 0.
            FASTary = New Object() {"個", "定", "點", "直", "般", "些", "旦", "下", "切", "天", "半", "樣", "共", "再", "向", "次", "旁", "起"}
            ' Each branch assigns FASTary before it calls its display routine, so the routine runs
            ' only after this character's list has replaced the previous one. Every 18-entry list
            ' in this method is followed by Xx0, and no list here is longer than 18 entries. In
            ' many other branches the digit in the routine name equals the entry count: 七 has 12
            ' entries and calls Xx12, and 山 has 15 and calls Xx15. When a list's length changes,
            ' check which routine follows it.
            Xx0()
        ElseIf FAST = "乙" Then
            ' 乙's six entries occupy indices 0 to 5, so 等 is FASTary(0) and 酸 is FASTary(5). The
            ' digit in the Xx6 call on the next line matches that count.
            FASTary = New Object() {"等", "烯", "炔", "醇", "卯", "酸"}
            Xx6()
        ElseIf FAST = "丁" Then
            ' 丁 keeps three entries at indices 0 to 2. 烷 is also the second entry of 丙 further
            ' down, so one character can be a candidate under more than one key.
            FASTary = New Object() {"烷", "香", "憂"}
            Xx3()
        ElseIf FAST = "七" Then
            ' The list may contain the key itself, so the doubled word is offered as a candidate.
            ' 九, 久, 了, 小, 太, 斤, 匆, 冉, 云, 旦, 牙 and 奶 do the same.
            FASTary = New Object() {"七", "星", "夕", "日", "彩", "色", "嘴", "情", "寸", "天", "言", "魄"}
            Xx12()
        ElseIf FAST = "乃" Then
            ' 乃 has four entries, and Xx4 follows. Because the chain stops at the first equal key,
            ' a FAST of 乃 never touches the lists built for 一, 乙 or 丁.
            FASTary = New Object() {"是", "至", "父", "弟"}
            Xx4()
        ElseIf FAST = "九" Then
            ' 九 has 13 entries. 九 itself is at index 0, and 孔 through 陽 fill indices 1 to 12,
            ' which matches the Xx13 call.
            FASTary = New Object() {"九", "孔", "族", "牛", "州", "泉", "龍", "霄", "五", "官", "死", "重", "陽"}
            Xx13()
        ElseIf FAST = "了" Then
            ' 了 puts itself last, at index 6 of seven entries, while 七 and 九 put themselves at
            ' index 0. Moving an entry changes only which index holds it, not whether it is
            ' offered.
            FASTary = New Object() {"解", "事", "結", "斷", "得", "當", "了"}
            Xx7()
        ElseIf FAST = "二" Then
            ' 二 lists 十, which is also a key further down. As an entry it is only a string in this
            ' array and does not run the 十 branch.
            FASTary = New Object() {"元", "者", "手", "來", "氧", "專", "郎", "意", "心", "十"}
            Xx10()
        ElseIf FAST = "人" Then
            ' 人 fills all 18 slots. 心 and 手 here are also keys later in the chain, each with its
            ' own 18-entry list.
            FASTary = New Object() {"生", "類", "命", "權", "體", "才", "員", "心", "民", "手", "士", "數", "口", "事", "力", "物", "品", "猿"}
            Xx0()
        ElseIf FAST = "入" Then
            ' 入 and 人 are different characters, so these two neighbouring keys never match the
            ' same FAST. Eight entries pair with Xx8.
            FASTary = New Object() {"口", "境", "侵", "獄", "圍", "門", "學", "會"}
            Xx8()
        ElseIf FAST = "八" Then
            ' 八's six entries include 仙, which is also a key below with a 16-entry list.
            FASTary = New Object() {"德", "成", "卦", "仙", "寶", "股"}
            Xx6()
        ElseIf FAST = "刀" Then
            ' 刀 has nine entries from 械 at index 0 to 叉 at index 8, and 叉 is also a key later in
            ' the chain.
            FASTary = New Object() {"械", "槍", "子", "片", "傷", "痕", "柄", "背", "叉"}
            Xx9()
        ElseIf FAST = "刁" Then
            FASTary = New Object() {"難", "鑽", "頑", "民", "滑"}
            Xx5()
        ElseIf FAST = "力" Then
            ' 力 has eight entries, and 士 at index 7 is also a key with six entries of its own.
            FASTary = New Object() {"量", "氣", "求", "爭", "行", "圖", "勸", "士"}
            Xx8()
        ElseIf FAST = "匕" Then
            ' A one-entry list still follows the same steps: a new array and then a display call,
            ' here Xx1.
            FASTary = New Object() {"首"}
            Xx1()
        ElseIf FAST = "十" Then
            FASTary = New Object() {"元", "點", "分", "足", "字", "全"}
            Xx6()
        ElseIf FAST = "卜" Then
            ' 卜 has three entries. 卦 also appears in 八's list, so the same candidate string can be
            ' reached from different keys.
            FASTary = New Object() {"卦", "算", "居"}
            Xx3()
        ElseIf FAST = "又" Then
            ' 又 has five entries. 再 at index 4 is also index 13 of 一's list.
            FASTary = New Object() {"是", "有", "要", "會", "再"}
            Xx5()
        ElseIf FAST = "三" Then
            ' 三 starts the three-stroke keys, which run to 才. Keys before it have one or two
            ' strokes.
            FASTary = New Object() {"八", "點", "重", "峽", "星", "國", "軍", "角"}
            Xx8()
        ElseIf FAST = "下" Then
            ' 下 has nine entries, and 下 is also index 7 of 一's list. Entering 下 as FAST reaches
            ' this branch, not the 一 branch.
            FASTary = New Object() {"午", "跌", "降", "來", "游", "去", "令", "車", "列"}
            Xx9()
        ElseIf FAST = "丈" Then
            FASTary = New Object() {"夫", "人", "母", "量"}
            Xx4()
        ElseIf FAST = "上" Then
            ' 上 has 15 entries, running from 午 at index 0 to 下 at index 14, with 天 at index 13.
            ' The count matches Xx15.
            FASTary = New Object() {"午", "面", "司", "市", "去", "述", "漲", "級", "揚", "班", "海", "升", "帝", "天", "下"}
            Xx15()
        ElseIf FAST = "凡" Then
            FASTary = New Object() {"是", "事", "人", "夫", "心"}
            Xx5()
        ElseIf FAST = "久" Then
            ' 久 lists itself at index 0 among seven entries, so the doubled form is the first
            ' candidate.
            FASTary = New Object() {"久", "遠", "候", "病", "違", "留", "別"}
            Xx7()
        ElseIf FAST = "也" Then
            ' 也 has nine entries. 不 at index 6 is also a key whose own list holds 18 entries.
            FASTary = New Object() {"許", "好", "是", "要", "想", "會", "不", "就", "罷"}
            Xx9()
        ElseIf FAST = "乞" Then
            ' 乞 has six entries. 丐 at index 0 is also a key with a one-entry list.
            FASTary = New Object() {"丐", "討", "食", "求", "兒", "憐"}
            Xx6()
        ElseIf FAST = "亡" Then
            FASTary = New Object() {"者", "羊", "魂", "故", "國", "命", "夫"}
            Xx7()
        ElseIf FAST = "千" Then
            ' 千 counts 13 entries from 萬 to 年, matching the Xx13 call.
            FASTary = New Object() {"萬", "赫", "頭", "瘡", "金", "古", "里", "方", "瓦", "面", "兵", "歲", "年"}
            Xx13()
        ElseIf FAST = "叉" Then
            FASTary = New Object() {"路", "子", "腰", "燒"}
            Xx4()
        ElseIf FAST = "口" Then
            FASTary = New Object() {"號", "角", "頭", "味", "氣", "袋", "吻", "腔", "德"}
            Xx9()
        ElseIf FAST = "土" Then
            FASTary = New Object() {"地", "司", "城", "壤", "木", "庫", "雞", "產"}
            Xx8()
        ElseIf FAST = "士" Then
            ' 士 and 土 are distinct characters, so the string comparison keeps their six and eight
            ' entry lists apart.
            FASTary = New Object() {"林", "氣", "兵", "官", "族", "紳"}
            Xx6()
        ElseIf FAST = "夕" Then
            ' 夕 has two entries, the pair 陽 and 照, and Xx2 follows. 夕 also appears at index 2 of
            ' 七's list.
            FASTary = New Object() {"陽", "照"}
            Xx2()
        ElseIf FAST = "大" Then
            ' 大 is a full-length case: 18 entries followed by Xx0, the same pairing as 一, 人, 不 and
            ' the other 18-entry lists.
            FASTary = New Object() {"陸", "家", "會", "學", "量", "幅", "型", "樓", "眾", "人", "地", "火", "氣", "悲", "義", "震", "國", "水"}
            Xx0()
        ElseIf FAST = "女" Then
            FASTary = New Object() {"子", "性", "兒", "人", "士", "友", "生", "孩", "郎", "愛"}
            Xx10()
        ElseIf FAST = "子" Then
            ' 子 has eight entries. 女 at index 1 is also a key, and 子 in turn is index 0 of 女's
            ' list.
            FASTary = New Object() {"彈", "女", "弟", "孫", "民", "宮", "嗣", "孝"}
            Xx8()
        ElseIf FAST = "寸" Then
            FASTary = New Object() {"步", "斷"}
            Xx2()
        ElseIf FAST = "小" Then
            ' 小 has ten entries with itself at index 7 (時 0, 型 1, 孩 2, 姐 3, 心 4, 學 5, 說 6, 小 7).
            FASTary = New Object() {"時", "型", "孩", "姐", "心", "學", "說", "小", "弟", "人"}
            Xx10()
        ElseIf FAST = "山" Then
            ' 山's list includes 上, 下 and 中, each of which is also a key with its own list.
            FASTary = New Object() {"區", "路", "地", "胞", "坡", "莊", "河", "林", "水", "上", "下", "中", "人", "豬", "神"}
            Xx15()
        ElseIf FAST = "川" Then
            FASTary = New Object() {"流", "菜", "芎"}
            Xx3()
        ElseIf FAST = "工" Then
            FASTary = New Object() {"作", "程", "地", "業", "廠", "會", "具", "商", "人"}
            Xx9()
        ElseIf FAST = "己" Then
            ' 己 and 已 look alike but are different strings, so each matches only its own branch:
            ' two entries here and five for 已.
            FASTary = New Object() {"見", "身"}
            Xx2()
        ElseIf FAST = "已" Then
            FASTary = New Object() {"經", "婚", "往", "是", "有"}
            Xx5()
        ElseIf FAST = "巾" Then
            FASTary = New Object() {"幗"}
            Xx1()
        ElseIf FAST = "干" Then
            ' 干 has nine entries. 戈 at index 6 is also a key with the single entry 壁.
            FASTary = New Object() {"擾", "預", "涉", "政", "係", "支", "戈", "貝", "休"}
            Xx9()
        ElseIf FAST = "弓" Then
            FASTary = New Object() {"箭"}
            Xx1()
        ElseIf FAST = "才" Then
            FASTary = New Object() {"能", "藝", "華", "具", "氣", "子", "智", "情", "識"}
            Xx9()
        ElseIf FAST = "丑" Then
            FASTary = New Object() {"角"}
            Xx1()
        ElseIf FAST = "丐" Then
            FASTary = New Object() {"幫"}
            Xx1()
        ElseIf FAST = "不" Then
            ' 不 fills 18 slots. It is also index 6 of 也's list.
            FASTary = New Object() {"過", "是", "能", "少", "會", "錯", "同", "要", "足", "滿", "行", "可", "配", "合", "給", "悅", "倫", "敬"}
            Xx0()
        ElseIf FAST = "中" Then
            ' 中 has 18 entries, from 心 at index 0 to 途 at index 17.
            FASTary = New Object() {"心", "國", "央", "華", "東", "油", "午", "山", "間", "外", "士", "元", "文", "止", "古", "立", "年", "途"}
            Xx0()
        ElseIf FAST = "丹" Then
            FASTary = New Object() {"麥", "鳳", "青", "桂", "心", "楓", "田", "毒", "竹", "砂"}
            Xx10()
        ElseIf FAST = "之" Then
            ' 之 has eleven entries from 後 to 類, and the call is Xx11.
            FASTary = New Object() {"後", "間", "外", "前", "下", "際", "中", "餘", "上", "內", "類"}
            Xx11()
        ElseIf FAST = "予" Then
            FASTary = New Object() {"以", "取", "求"}
            Xx3()
        ElseIf FAST = "云" Then
            ' 云's only entry is itself, so FASTary(0) equals FAST in this branch.
            FASTary = New Object() {"云"}
            Xx1()
        ElseIf FAST = "井" Then
            FASTary = New Object() {"水", "然", "底", "蛙", "架", "鹽"}
            Xx6()
        ElseIf FAST = "互" Then
            FASTary = New Object() {"相", "動", "助", "惠", "補", "毆", "利", "換"}
            Xx8()
        ElseIf FAST = "五" Then
            ' 五 has ten entries from 點 to 花. 五 is also index 10 of 九's list.
            FASTary = New Object() {"點", "輕", "股", "金", "權", "福", "專", "峰", "堵", "花"}
            Xx10()
        ElseIf FAST = "亢" Then
            FASTary = New Object() {"奮", "旱"}
            Xx2()
        ElseIf FAST = "仁" Then
            FASTary = New Object() {"愛", "德", "武", "義", "兄", "慈", "政"}
            Xx7()
        ElseIf FAST = "什" Then
            FASTary = New Object() {"麼", "錦"}
            Xx2()
        ElseIf FAST = "仇" Then
            FASTary = New Object() {"恨", "家", "視", "人", "敵", "隙", "怨"}
            Xx7()
        ElseIf FAST = "仍" Then
            FASTary = New Object() {"然", "舊", "會"}
            Xx3()
        ElseIf FAST = "今" Then
            FASTary = New Object() {"年", "天", "日", "後", "晚", "夜", "晨", "朝"}
            Xx8()
        ElseIf FAST = "介" Then
            FASTary = New Object() {"入", "紹", "面", "於", "質", "意", "殼"}
            Xx7()
        ElseIf FAST = "元" Then
            ' 元 has eight entries. 旦 at index 3 is also a key with three entries.
            FASTary = New Object() {"月", "旦", "首", "宵", "老", "年", "氣", "素"}
            Xx8()
        ElseIf FAST = "允" Then
            FASTary = New Object() {"許", "諾", "當", "準", "文", "武", "可"}
            Xx7()
        ElseIf FAST = "內" Then
            FASTary = New Object() {"容", "部", "政", "閣", "銷", "湖", "心", "向", "人"}
            Xx9()
        ElseIf FAST = "六" Then
            FASTary = New Object() {"輕", "合", "甲", "龜", "和", "腳", "信", "堵"}
            Xx8()
        ElseIf FAST = "公" Then
            FASTary = New Object() {"司", "尺", "開", "會", "園", "頃", "所", "平", "告", "正", "婆", "證", "元", "子", "民", "立", "共", "道"}
            Xx0()
        ElseIf FAST = "冗" Then
            FASTary = New Object() {"贅", "長", "員"}
            Xx3()
        ElseIf FAST = "凶" Then
            FASTary = New Object() {"器", "手", "猛", "狠", "悍", "殺", "宅", "惡"}
            Xx8()
        ElseIf FAST = "分" Then
            FASTary = New Object() {"局", "別", "析", "鐘", "配", "行", "區", "為", "心", "工"}
            Xx10()
        ElseIf FAST = "切" Then
            ' 切 has nine entries. 切 is also index 8 of 一's list.
            FASTary = New Object() {"實", "結", "入", "斷", "割", "磋", "除", "身", "莫"}
            Xx9()
        ElseIf FAST = "勻" Then
            FASTary = New Object() {"稱", "淨"}
            Xx2()
        ElseIf FAST = "勾" Then
            FASTary = New Object() {"結", "當", "勒", "起", "引", "心", "芡", "出", "踐"}
            Xx9()
        ElseIf FAST = "化" Then
            FASTary = New Object() {"解", "學", "工", "驗", "妝", "為", "成", "石"}
            Xx8()
        ElseIf FAST = "匹" Then
            FASTary = New Object() {"敵", "夫", "配"}
            Xx3()
        ElseIf FAST = "午" Then
            FASTary = New Object() {"餐", "夜", "後", "時", "間", "前", "飯", "休", "睡"}
            Xx9()
        ElseIf FAST = "升" Then
            FASTary = New Object() {"值", "級", "格", "高", "學", "任", "遷", "空", "降"}
            Xx9()
        ElseIf FAST = "厄" Then
            FASTary = New Object() {"運"}
            Xx1()
        ElseIf FAST = "友" Then
            FASTary = New Object() {"人", "誼", "好", "善", "情", "愛", "邦", "朋"}
            Xx8()
        ElseIf FAST = "及" Then
            FASTary = New Object() {"時", "早", "第", "格", "於", "至", "物"}
            Xx7()
        ElseIf FAST = "反" Then
            ' 反 has twelve entries from 對 to 倒, matching Xx12.
            FASTary = New Object() {"對", "省", "覆", "光", "射", "彈", "映", "應", "而", "駁", "轉", "倒"}
            Xx12()
        ElseIf FAST = "天" Then
            ' 天 has 14 entries from 下 to 晴, and the call is Xx14. 天 also appears in 一, 七, 上, 今 and
            ' 半.
            FASTary = New Object() {"下", "氣", "宮", "然", "才", "堂", "生", "王", "使", "父", "文", "體", "象", "晴"}
            Xx14()
        ElseIf FAST = "夫" Then
            FASTary = New Object() {"婦", "人", "妻", "婿", "家", "子", "君"}
            Xx7()
        ElseIf FAST = "太" Then
            ' 太 has 13 entries with itself at index 0, and Xx13 follows.
            FASTary = New Object() {"太", "平", "陽", "空", "少", "子", "保", "極", "早", "晚", "虛", "古", "后"}
            Xx13()
        ElseIf FAST = "夭" Then
            ' 夭 and 天 differ by one stroke but are separate keys. 夭's list holds two entries.
            FASTary = New Object() {"折", "壽"}
            Xx2()
        ElseIf FAST = "孔" Then
            FASTary = New Object() {"雀", "廟", "子", "武", "孟"}
            Xx5()
        ElseIf FAST = "少" Then
            FASTary = New Object() {"年", "數", "女", "有", "棒", "見", "量", "於", "將", "許", "婦", "校", "爺", "林", "男", "壯", "尉", "管"}
            Xx0()
        ElseIf FAST = "尤" Then
            FASTary = New Object() {"其", "甚", "須", "物", "佳"}
            Xx5()
        ElseIf FAST = "尺" Then
            FASTary = New Object() {"寸", "度", "碼"}
            Xx3()
        ElseIf FAST = "屯" Then
            FASTary = New Object() {"墾", "積", "田", "兵"}
            Xx4()
        ElseIf FAST = "巴" Then
            FASTary = New Object() {"黎", "西", "士", "掌", "結"}
            Xx5()
        ElseIf FAST = "幻" Then
            FASTary = New Object() {"想", "覺", "影", "滅", "象", "化", "燈", "境"}
            Xx8()
        ElseIf FAST = "弔" Then
            FASTary = New Object() {"唁", "慰", "喪"}
            Xx3()
        ElseIf FAST = "引" Then
            FASTary = New Object() {"起", "進", "發", "擎", "導", "述", "來", "爆", "用", "人", "燃", "誘", "領", "出", "渡", "火", "證", "言"}
            Xx0()
        ElseIf FAST = "心" Then
            FASTary = New Object() {"理", "態", "情", "裡", "靈", "力", "聲", "臟", "得", "願", "血", "地", "想", "意", "境", "思", "痛", "虛"}
            Xx0()
        ElseIf FAST = "戈" Then
            FASTary = New Object() {"壁"}
            Xx1()
        ElseIf FAST = "戶" Then
            FASTary = New Object() {"籍", "政", "外", "口", "頭", "主", "長", "名"}
            Xx8()
        ElseIf FAST = "手" Then
            FASTary = New Object() {"槍", "續", "段", "法", "術", "冊", "腳", "錶", "臂", "工", "指", "下", "套", "藝", "銬", "提", "勢", "掌"}
            Xx0()
        ElseIf FAST = "扎" Then
            ' 扎 has three entries. 手 at index 2 is also a key with an 18-entry list.
            FASTary = New Object() {"根", "實", "手"}
            Xx3()
        ElseIf FAST = "支" Then
            FASTary = New Object() {"持", "援", "出", "撐", "付", "票", "應", "配", "線", "領", "流", "會", "柱", "用", "局", "離", "吾", "部"}
            Xx0()
        ElseIf FAST = "文" Then
            FASTary = New Object() {"化", "件", "章", "書", "字", "教", "物", "明", "學", "藝", "獻", "山", "昌", "具", "華", "宗", "德", "官"}
            Xx0()
        ElseIf FAST = "斗" Then
            ' 篷 and 蓬 are different strings, so both occupy slots among 斗's ten entries.
            FASTary = New Object() {"六", "南", "笠", "大", "室", "方", "篷", "蓬", "膽", "箕"}
            Xx10()
        ElseIf FAST = "斤" Then
            ' 斤 has two entries, with itself at index 0 and 兩 at index 1.
            FASTary = New Object() {"斤", "兩"}
            Xx2()
        ElseIf FAST = "方" Then
            FASTary = New Object() {"式", "面", "案", "向", "法", "便", "正", "針", "才", "位", "圓", "丈", "塊", "志", "士", "興", "舟", "言"}
            Xx0()
        ElseIf FAST = "日" Then
            FASTary = New Object() {"本", "前", "後", "期", "益", "來", "圓", "子", "報", "月", "商", "夜", "常", "據", "間", "文", "新", "記"}
            Xx0()
        ElseIf FAST = "月" Then
            FASTary = New Object() {"份", "底", "初", "眉", "薪", "分", "刊", "光", "曆", "亮", "台", "餅", "經", "琴", "票", "桂", "圓", "考"}
            Xx0()
        ElseIf FAST = "木" Then
            FASTary = New Object() {"柵", "雕", "材", "板", "棍", "屋", "造", "瓜", "工", "質", "器", "製", "業", "頭", "船", "棒", "刻", "訥"}
            Xx0()
        ElseIf FAST = "欠" Then
            ' 欠 has eleven entries and calls Xx11. 止, two keys later, does the same.
            FASTary = New Object() {"缺", "佳", "稅", "債", "繳", "款", "妥", "資", "當", "安", "身"}
            Xx11()
        ElseIf FAST = "止" Then
            FASTary = New Object() {"於", "跌", "痛", "住", "水", "咳", "息", "血", "步", "渴", "境"}
            Xx11()
        ElseIf FAST = "歹" Then
            FASTary = New Object() {"徒", "路", "命"}
            Xx3()
        ElseIf FAST = "毋" Then
            FASTary = New Object() {"庸", "寧"}
            Xx2()
        ElseIf FAST = "比" Then
            FASTary = New Object() {"賽", "例", "較", "率", "照", "起", "重", "對", "價", "數", "如", "利", "爾", "喻", "擬", "方", "美", "劃"}
            Xx0()
        ElseIf FAST = "毛" Then
            FASTary = New Object() {"豬", "病", "巾", "衣", "利", "額", "蟹", "筆", "毯", "皮", "髮", "豆", "線", "紡", "骨", "料", "手", "腳"}
            Xx0()
        ElseIf FAST = "水" Then
            FASTary = New Object() {"準", "泥", "果", "源", "質", "庫", "利", "管", "里", "溝", "土", "產", "量", "患", "平", "電", "流", "井"}
            Xx0()
        ElseIf FAST = "火" Then
            FASTary = New Object() {"警", "勢", "車", "災", "力", "場", "鍋", "燒", "山", "箭", "速", "藥", "葬", "化", "花", "苗", "腿", "雞"}
            Xx0()
        ElseIf FAST = "爪" Then
            FASTary = New Object() {"子", "牙"}
            Xx2()
        ElseIf FAST = "父" Then
            ' 父 has twelve entries from 親 to 命. 父 is also index 9 of 天's list.
            FASTary = New Object() {"親", "母", "子", "老", "王", "兄", "系", "執", "蔭", "慈", "權", "命"}
            Xx12()
        ElseIf FAST = "片" Then
            ' 片 has 15 entries from 面 to 兒, matching Xx15.
            FASTary = New Object() {"面", "子", "名", "刻", "段", "頭", "酬", "語", "斷", "場", "約", "長", "甲", "狀", "兒"}
            Xx15()
        ElseIf FAST = "牙" Then
            ' 牙 lists itself among its 17 entries, so picking 牙 after 牙 is one of the candidates.
            FASTary = New Object() {"齒", "科", "醫", "刷", "膏", "根", "床", "齦", "籤", "關", "縫", "牙", "蟲", "垢", "痛", "疼", "輪"}
            Xx17()
        ElseIf FAST = "牛" Then
            ' 牛 has 17 entries from 肉 to 乳, and the call is Xx17. 仔 at index 5 is also a key
            ' below.
            FASTary = New Object() {"肉", "奶", "步", "皮", "腩", "仔", "排", "車", "郎", "群", "頭", "津", "耳", "頓", "角", "欄", "乳"}
            Xx17()
        ElseIf FAST = "犬" Then
            FASTary = New Object() {"齒", "牙", "儒"}
            Xx3()
        ElseIf FAST = "王" Then
            FASTary = New Object() {"子", "國", "牌", "朝", "妃", "爺", "室", "座", "政", "維", "水", "公", "母", "儲", "道", "法", "府", "宮"}
            Xx0()
        ElseIf FAST = "丙" Then
            ' 丙 has two entries. Both also appear in other lists: 等 in 乙's list and 烷 in 丁's list.
            FASTary = New Object() {"等", "烷"}
            Xx2()
        ElseIf FAST = "世" Then
            FASTary = New Object() {"界", "紀", "人", "貿", "家", "上", "代", "間", "宗", "外", "俗", "居", "局", "事", "盟", "風", "故"}
            Xx0()
        ElseIf FAST = "丕" Then
            FASTary = New Object() {"變"}
            Xx1()
        ElseIf FAST = "且" Then
            FASTary = New Object() {"說", "看", "慢"}
            Xx3()
        ElseIf FAST = "丘" Then
            FASTary = New Object() {"陵", "壑"}
            Xx2()
        ElseIf FAST = "主" Then
            FASTary = New Object() {"要", "管", "任", "席", "持", "力", "委", "張", "動", "權", "辦", "題", "導", "因", "義", "講", "流", "人"}
            Xx0()
        ElseIf FAST = "乍" Then
            FASTary = New Object() {"現", "然", "看", "雨", "暖"}
            Xx5()
        ElseIf FAST = "乏" Then
            FASTary = New Object() {"人", "力", "善", "味"}
            Xx4()
        ElseIf FAST = "以" Then
            FASTary = New Object() {"上", "及", "來", "免", "後", "下", "前", "為", "往", "致", "便", "外", "此", "防", "內", "北", "南", "至"}
            Xx0()
        ElseIf FAST = "付" Then
            ' 付 has 14 entries from 出 to 賬, matching Xx14.
            FASTary = New Object() {"出", "款", "給", "清", "錢", "託", "予", "梓", "與", "印", "諸", "現", "郵", "賬"}
            Xx14()
        ElseIf FAST = "仔" Then
            FASTary = New Object() {"細"}
            Xx1()
        ElseIf FAST = "仕" Then
            FASTary = New Object() {"女", "途"}
            Xx2()
        ElseIf FAST = "他" Then
            ' 他 has twelve entries from 們 to 物, and Xx12 follows.
            FASTary = New Object() {"們", "殺", "倆", "處", "日", "鄉", "項", "種", "力", "院", "方", "物"}
            Xx12()
        ElseIf FAST = "仗" Then
            FASTary = New Object() {"義", "勢"}
            Xx2()
        ElseIf FAST = "代" Then
            FASTary = New Object() {"表", "理", "價", "為", "替", "辦", "課", "書", "銷", "步", "號", "管", "工", "碼", "言", "謝", "溝", "勞"}
            Xx0()
        ElseIf FAST = "令" Then
            FASTary = New Object() {"人", "正", "箭", "兄", "孫", "節"}
            Xx6()
        ElseIf FAST = "仙" Then
            FASTary = New Object() {"草", "子", "境", "女", "丹", "逝", "鶴", "人", "鄉", "樂", "界", "姑", "侶", "翁", "家", "桃"}
            ' 仙 has 16 entries and calls Xx16.
            Xx16()
        ElseIf FAST = "充" Then
            FASTary = New Object() {"分", "滿", "實", "斥", "裕", "當", "足", "沛", "作", "電", "填", "氣", "公", "數", "任", "塞", "飢", "血"}
            Xx0()
        ElseIf FAST = "兄" Then
            FASTary = New Object() {"弟", "長", "嫂", "妹", "友"}
            Xx5()
        ElseIf FAST = "冉" Then
            FASTary = New Object() {"冉"}
            Xx1()
        ElseIf FAST = "冊" Then
            FASTary = New Object() {"子", "封", "頁", "立"}
            Xx4()
        ElseIf FAST = "冬" Then
            ' 冬 has twelve entries from 季 to 暖, matching Xx12.
            FASTary = New Object() {"季", "天", "令", "至", "瓜", "眠", "筍", "防", "蟲", "藏", "菇", "暖"}
            Xx12()
        ElseIf FAST = "凹" Then
            ' 凹 has seven entries. 凸 at index 1 is also a key three branches later.
            FASTary = New Object() {"陷", "凸", "痕", "面", "槽", "處", "下"}
            Xx7()
        ElseIf FAST = "出" Then
            FASTary = New Object() {"現", "口", "面", "席", "售", "來", "國", "入", "版", "任", "動", "發", "獄", "身", "租", "去", "擊", "生"}
            Xx0()
        ElseIf FAST = "凸" Then
            ' 凸's single entry 出 is also a key with 18 entries. As an entry here it stays a plain
            ' string.
            FASTary = New Object() {"出"}
            Xx1()
        ElseIf FAST = "刊" Then
            FASTary = New Object() {"登", "物", "出", "載", "印", "行", "頭", "在", "本", "布"}
            Xx10()
        ElseIf FAST = "加" Then
            FASTary = New Object() {"強", "上", "以", "入", "工", "速", "油", "州", "重", "班", "緊", "盟", "深", "快", "蓋", "國", "權", "大"}
            Xx0()
        ElseIf FAST = "功" Then
            ' 勳 and 勛 are both kept. They are different strings, so each fills its own slot in the
            ' 17 entries passed with Xx17.
            FASTary = New Object() {"能", "夫", "效", "課", "臣", "力", "勞", "德", "率", "用", "利", "過", "績", "名", "勳", "業", "勛"}
            Xx17()
        ElseIf FAST = "包" Then
            FASTary = New Object() {"括", "裝", "商", "含", "圍", "袱", "裹", "辦", "庇", "容", "廂", "給", "機", "銷", "抄", "子", "紮", "夾"}
            Xx0()
        ElseIf FAST = "匆" Then
            FASTary = New Object() {"匆", "忙", "促"}
            Xx3()
        ElseIf FAST = "北" Then
            FASTary = New Object() {"京", "市", "縣", "港", "韓", "部", "上", "區", "斗", "門", "投", "美", "宜", "方", "約", "平", "大", "歐"}
            Xx0()
        ElseIf FAST = "半" Then
            FASTary = New Object() {"數", "天", "島", "夜", "途", "路", "生", "票", "徑", "價", "身", "百", "死", "山", "空", "圓"}
            Xx0()
        ElseIf FAST = "卡" Then
            FASTary = New Object() {"車", "通", "片", "帶", "住", "門", "式"}
            Xx7()
        ElseIf FAST = "占" Then
            FASTary = New Object() {"有", "用", "地", "領", "據", "卜", "星"}
            Xx7()
        ElseIf FAST = "卯" Then
            ' 卯 has two entries. 卯 is also index 4 of 乙's list.
            FASTary = New Object() {"足", "上"}
            Xx2()
        ElseIf FAST = "去" Then
            ' 去 has 17 entries from 年 to 病, matching Xx17.
            FASTary = New Object() {"年", "世", "處", "除", "向", "函", "勢", "職", "路", "留", "就", "掉", "蕪", "逝", "殼", "夏", "病"}
            Xx17()
        ElseIf FAST = "可" Then
            FASTary = New Object() {"能", "以", "是", "見", "行", "疑", "惜", "謂", "觀", "愛", "靠", "怕", "否", "憐", "就", "貴", "樂"}
            Xx17()
        ElseIf FAST = "古" Then
            ' 古 has 17 entries from 蹟 to 籍, and the call is Xx17.
            FASTary = New Object() {"蹟", "典", "老", "代", "物", "董", "人", "巴", "裝", "道", "今", "怪", "樸", "國", "都", "堡", "籍"}
            Xx17()
        ElseIf FAST = "右" Then
            ' 右 has 13 entries from 手 to 券. 右 is also index 0 of 左's list further down.
            FASTary = New Object() {"手", "側", "派", "邊", "上", "下", "腳", "翼", "腿", "方", "臂", "面", "券"}
            Xx13()
        ElseIf FAST = "召" Then
            FASTary = New Object() {"開", "集", "見", "募", "喚", "回", "請"}
            Xx7()
        ElseIf FAST = "叮" Then
            FASTary = New Object() {"噹", "嚀", "囑"}
            Xx3()
        ElseIf FAST = "叩" Then
            FASTary = New Object() {"頭", "謝", "門", "首"}
            Xx4()
        ElseIf FAST = "司" Then
            FASTary = New Object() {"機", "法", "長", "令", "徒", "馬", "儀", "空", "業", "命"}
            Xx10()
        ElseIf FAST = "叫" Then
            ' 叫 has 17 entries from 好 to 到, matching Xx17.
            FASTary = New Object() {"好", "做", "罵", "醒", "苦", "座", "聲", "賣", "喊", "囂", "屈", "陣", "出", "嚷", "門", "住", "到"}
            Xx17()
        ElseIf FAST = "另" Then
            FASTary = New Object() {"外", "行", "起", "眼", "日"}
            Xx5()
        ElseIf FAST = "只" Then
            FASTary = New Object() {"有", "是", "要", "好", "得", "見", "怕", "管", "消"}
            Xx9()
        ElseIf FAST = "史" Then
            FASTary = New Object() {"料", "實", "家", "蹟", "學", "館", "記", "書", "詩", "官", "冊"}
            Xx11()
        ElseIf FAST = "叱" Then
            FASTary = New Object() {"吒"}
            Xx1()
        ElseIf FAST = "台" Then
            FASTary = New Object() {"灣", "北", "中", "南", "電", "東", "商", "大", "幣", "視", "西", "銀", "上", "下", "階", "省", "地", "子"}
            Xx0()
        ElseIf FAST = "句" Then
            FASTary = New Object() {"點", "子", "法", "號", "讀"}
            Xx5()
        ElseIf FAST = "四" Then
            FASTary = New Object() {"處", "周", "維", "海", "川", "面", "肢", "方", "下", "鄰", "散", "出", "民", "腳", "射", "合", "平", "濺"}
            Xx0()
        ElseIf FAST = "囚" Then
            FASTary = New Object() {"禁", "犯", "房", "牢", "車"}
            Xx5()
        ElseIf FAST = "外" Then
            FASTary = New Object() {"交", "界", "籍", "銷", "國", "匯", "商", "出", "長", "傳", "資", "人", "電", "海", "面", "科", "地", "流"}
            Xx0()
        ElseIf FAST = "央" Then
            FASTary = New Object() {"行", "及", "求", "請"}
            Xx4()
        ElseIf FAST = "失" Then
            FASTary = New Object() {"去", "敗", "竊", "業", "蹤", "望", "職", "誤", "利", "靈", "調", "火", "約", "常", "和", "當", "落", "主"}
            Xx0()
        ElseIf FAST = "奴" Then
            FASTary = New Object() {"隸", "才", "僕", "工", "役", "婢"}
            Xx6()
        ElseIf FAST = "奶" Then
            ' 奶 has nine entries with itself at index 1 and 牛 at index 3. 牛 is a key whose list
            ' has 奶 at index 1.
            FASTary = New Object() {"粉", "奶", "油", "牛", "媽", "瓶", "頭", "房", "娘"}
            Xx9()
        ElseIf FAST = "孕" Then
            FASTary = New Object() {"婦", "育"}
            Xx2()
        ElseIf FAST = "它" Then
            FASTary = New Object() {"們"}
            Xx1()
        ElseIf FAST = "尼" Then
            FASTary = New Object() {"斯", "國", "龍", "姑", "采"}
            Xx5()
        ElseIf FAST = "巨" Then
            FASTary = New Object() {"人", "大", "額", "量", "石", "頭", "星", "型", "幅", "款", "資", "響", "賈", "浪", "匠", "擘", "樹", "蟒"}
            Xx0()
        ElseIf FAST = "巧" Then
            FASTary = New Object() {"合", "妙", "遇", "思", "奪", "婦", "言", "計"}
            Xx8()
        ElseIf FAST = "左" Then
            ' 左 has 18 entries. 右 at index 0 is also a key with 13 entries.
            FASTary = New Object() {"右", "營", "輪", "手", "側", "轉", "邊", "派", "腳", "翼", "方", "傾", "臂", "傳", "面", "舷", "道", "掌"}
            Xx0()
        ElseIf FAST = "市" Then
            FASTary = New Object() {"場", "府", "長", "民", "區", "立", "政", "價", "面", "地", "容", "鎮", "集", "郊", "況", "委", "運", "井"}
            Xx0()
        ElseIf FAST = "布" Then
            ' 布 has 17 entries from 條 to 衫, and Xx17 follows.
            FASTary = New Object() {"條", "袋", "料", "朗", "農", "置", "丁", "鞋", "匹", "景", "店", "局", "疋", "施", "衣", "告", "衫"}
            Xx17()
        ElseIf FAST = "平" Then
            FASTary = New Object() {"均", "衡", "時", "日", "常", "方", "安", "等", "息", "靜", "穩", "地", "和", "原", "劇", "反", "手", "民"}
            Xx0()
        ElseIf FAST = "幼" Then
            ' 幼 has 15 entries from 兒 to 木, matching Xx15.
            FASTary = New Object() {"兒", "童", "獅", "教", "稚", "苗", "小", "年", "子", "時", "蟲", "魚", "芽", "君", "木"}
            Xx15()
        ElseIf FAST = "弘" Then
            FASTary = New Object() {"法", "毅", "揚", "光", "願", "遠", "道"}
            Xx7()
        ElseIf FAST = "必" Then
            FASTary = New Object() {"須", "要", "然", "定", "需", "備", "得", "修", "罰"}
            Xx9()
        ElseIf FAST = "戊" Then
            FASTary = New Object() {"戌"}
            Xx1()
        ElseIf FAST = "打" Then
            FASTary = New Object() {"擊", "算", "開", "破", "出", "球", "通", "架", "入", "氣", "點", "傷", "聽", "扮", "敗", "掃", "死", "成"}
            Xx0()
        ElseIf FAST = "扔" Then
            FASTary = New Object() {"下", "掉", "棄"}
            Xx3()
        ElseIf FAST = "扒" Then
            FASTary = New Object() {"竊", "手"}
            Xx2()
        ElseIf FAST = "斥" Then
            FASTary = New Object() {"資", "責", "喝", "罵", "退"}
            Xx5()
        ElseIf FAST = "旦" Then
            ' 旦 has three entries with itself last, at index 2.
            FASTary = New Object() {"角", "夕", "旦"}
            Xx3()
        ElseIf FAST = "本" Then
            FASTary = New Object() {"報", "身", "人", "案", "來", "省", "市", "國", "土", "地", "質", "部", "業", "著", "票", "文", "錢", "島"}
            Xx0()
        ElseIf FAST = "未" Then
            FASTary = New Object() {"來", "遂", "曾", "必", "滿", "婚", "定", "免", "嘗", "知", "決", "了", "便", "央", "幾", "卜", "亡", "詳"}
            Xx0()
        ElseIf FAST = "末" Then
            ' 末 and 未 are distinct keys. 末 has 15 entries from 代 to 梢 and calls Xx15.
            FASTary = New Object() {"代", "端", "座", "年", "節", "了", "位", "葉", "路", "日", "著", "席", "流", "尾", "梢"}
            Xx15()
        ElseIf FAST = "札" Then
            FASTary = New Object() {"記", "幌"}
            Xx2()
        ElseIf FAST = "正" Then
            FASTary = New Object() {"式", "在", "常", "確", "是", "面", "路", "當", "義", "好", "值", "視", "隆", "反", "規", "軌", "巧", "宗"}
            Xx0()
        ElseIf FAST = "母" Then
            FASTary = New Object() {"親", "子", "女", "校", "系", "鴨", "法", "雞", "狗", "愛", "性", "體", "羊", "國", "后", "教", "機", "儀"}
            Xx0()
        ElseIf FAST = "民" Then
            FASTary = New Object() {"眾", "間", "主", "國", "意", "俗", "營", "族", "生", "政", "宅", "選", "權", "怨", "事", "航", "防", "謠"}
            Xx0()
        ElseIf FAST = "永" Then
            ' 永 has 15 entries from 遠 to 劫, matching Xx15.
            FASTary = New Object() {"遠", "和", "昌", "久", "恆", "生", "嘉", "春", "樂", "別", "曆", "存", "享", "訣", "劫"}
            Xx15()
        ElseIf FAST = "汁" Then
            FASTary = New Object() {"液"}
            Xx1()
        ElseIf FAST = "汀" Then
            FASTary = New Object() {"州", "洲"}
            Xx2()
        ElseIf FAST = "氾" Then
            FASTary = New Object() {"濫"}
            Xx1()
        ElseIf FAST = "犯" Then
            ' 犯 has 16 entries from 罪 to 土. Like 仙, it calls Xx16.
            FASTary = New Object() {"罪", "案", "下", "人", "法", "錯", "規", "意", "紀", "上", "病", "疑", "忌", "禁", "戒", "土"}
            Xx16()
        ElseIf FAST = "玄" Then
            FASTary = New Object() {"機", "關", "學", "鳥", "妙", "奘", "奧", "孫"}
            Xx8()
        ElseIf FAST = "玉" Then
            FASTary = New Object() {"里", "井", "山", "米", "蘭", "樹", "體", "峰", "照", "女", "成", "器", "階", "皇", "石", "佩", "池", "環"}
            Xx0()
        ElseIf FAST = "瓜" Then
            FASTary = New Object() {"子", "分", "果", "葛", "田", "代", "時", "皮", "棚"}
            Xx9()
        ElseIf FAST = "瓦" Then
            FASTary = New Object() {"斯", "解", "特", "片", "礫", "屋", "窯", "罐", "房"}
            Xx9()
        ElseIf FAST = "甘" Then
            FASTary = New Object() {"蔗", "心", "地", "願", "冒", "苦", "藷", "肅", "草", "霖", "藍", "泉", "甜", "於", "露", "美", "脆", "休"}
            Xx0()
        ElseIf FAST = "生" Then
            FASTary = New Object() {"活", "產", "命", "意", "態", "存", "效", "涯", "長", "前", "物", "路", "計", "日", "氣", "機", "理", "死"}
            Xx0()
        ElseIf FAST = "用" Then
            FASTary = New Object() {"地", "戶", "品", "途", "來", "人", "水", "心", "意", "以", "餐", "具", "力", "到", "法", "作", "完", "功"}
            Xx0()
        ElseIf FAST = "甩" Then
            ' 甩 and 用 are different characters. 甩 keeps four entries and calls Xx4.
            FASTary = New Object() {"掉", "開", "脫", "手"}
            Xx4()
        ElseIf FAST = "田" Then
            ' 田 fills all 18 slots, from 徑 at index 0 to 租 at index 17.
            FASTary = New Object() {"徑", "尾", "寮", "園", "地", "野", "賽", "黃", "單", "賦", "產", "埂", "螺", "雞", "莊", "契", "作", "租"}
            ' 田 is the last key in this method. Any character not matched by this point goes to
            ' X2.
            Xx0()
        Else
            ' A FAST value equal to none of the keys above, whether empty or longer than one
            ' character, leaves FASTary untouched in this method and is handed to X2. A matched
            ' key never reaches X2.
            X2()
        End If
    End Sub
End Class

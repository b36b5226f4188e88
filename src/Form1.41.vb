Imports Microsoft.VisualBasic.Compatibility
Imports System.Media
Imports Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Maps one starting character held in FAST to a fixed list of follow-ups, stores that list in
    ''' FASTary and calls Xx0. Any character not handled here is passed on to X14. Each matching
    ''' branch replaces FASTary with a newly built array rather than changing the existing one.
    ''' </summary>
    Sub X13()
        ' Matching is whole-string equality, so FAST must hold exactly that one character for a
        ' branch to fire. A longer value, an empty string or Nothing (which VB compares like an
        ' empty string) matches nothing here and goes to X14. Only the first equal branch runs, so
        ' a key added a second time further down would never be reached.
        If FAST = "筒" Then
            ' Every branch assigns FASTary before calling Xx0, which takes no arguments. Keep the
            ' assignment ahead of the call so the new list is in place when Xx0 runs. The arrays
            ' are typed Object although every element is a string, so code reading FASTary gets
            ' Object values.
            FASTary = New Object() {"子"}
            ' When Xx0 runs from this branch FASTary holds one element, so its upper bound is 0
            ' and a loop from 0 to UBound(FASTary) reads only 子.
            Xx0()
        ElseIf FAST = "答" Then
            ' A key may appear among its own follow-ups, as 答 does here, so the doubled form can
            ' be offered. 絲, 隆, 僅, 嗡, 媽, 嫂 and 微 do the same.
            FASTary = New Object() {"覆", "應", "案", "復", "允", "辯", "謝", "話", "腔", "對", "禮", "答", "問", "出"}
            ' Elements keep the order written in the literal. Here index 0 is 覆, index 13 is 出 and
            ' 答 itself sits at index 11. Reordering the literal changes which position each
            ' follow-up holds when Xx0 runs.
            Xx0()
        ElseIf FAST = "筍" Then
            FASTary = New Object() {"子", "乾", "頭"}
            Xx0()
        ElseIf FAST = "筋" Then
            FASTary = New Object() {"骨", "脈", "肉"}
            ' The If/ElseIf chain tests keys in the order written. A character near the end, such
            ' as 愚, is compared against every earlier key before its branch runs.
            Xx0()
        ElseIf FAST = "粟" Then
            FASTary = New Object() {"米"}
            Xx0()
        ElseIf FAST = "粥" Then
            ' An entry may hold several characters, which completes a fixed phrase in one pick. 萍,
            ' 鈉 and 嗤 also use this, so nothing reading FASTary may assume each entry is a single
            ' character.
            FASTary = New Object() {"少僧多"}
            ' FASTary(0) here is the three-character string 少僧多. Len(FASTary(0)) is 3 while
            ' UBound(FASTary) is 0, so the element count and the character count differ.
            Xx0()
        ElseIf FAST = "絞" Then
            FASTary = New Object() {"盡", "痛", "碎", "盤"}
            Xx0()
        ElseIf FAST = "結" Then
            ' This list has 18 entries, which is the most that any list in this method holds. The
            ' other lists range from 1 to 18 entries.
            FASTary = New Object() {"果", "束", "構", "合", "論", "婚", "算", "識", "盟", "局", "訓", "夥", "業", "帳", "交", "匯", "晶", "伴"}
            ' 結 is itself an entry in 集's list further down, and 匯 at index 15 here has its own
            ' branch. Following entries that are also keys gives a chain 集, 結, 匯 through three
            ' separate branches. No branch reads another's list, so each one can be edited on its
            ' own.
            Xx0()
        ElseIf FAST = "絨" Then
            FASTary = New Object() {"毛", "布"}
            Xx0()
        ElseIf FAST = "絕" Then
            FASTary = New Object() {"對", "不", "食", "非", "無", "望", "跡", "佳", "緣", "種", "口", "地", "版", "倫", "症", "後", "響", "代"}
            ' With 18 entries the upper bound is 17. Here index 0 is 對 and index 17 is 代.
            Xx0()
        ElseIf FAST = "紫" Then
            FASTary = New Object() {"色", "微", "雲", "菜", "薇", "荊", "斑", "金", "紅"}
            ' Three of these nine entries, 微, 雲 and 菜, are keys with their own branches further
            ' down. 紫 itself is not in any of their lists.
            Xx0()
        ElseIf FAST = "絲" Then
            FASTary = New Object() {"毫", "綢", "絨", "竹", "襪", "絲", "瓜", "質", "織", "帶", "布", "絹", "路", "棉", "線", "狀"}
            ' 絲 is at index 5 of its own list. 絨 at index 2 is a key above. 絲 also appears as an
            ' entry in the 菸, 菌 and 蛛 lists.
            Xx0()
        ElseIf FAST = "絡" Then
            FASTary = New Object() {"繹"}
            Xx0()
        ElseIf FAST = "給" Then
            FASTary = New Object() {"予", "水", "與", "以", "足", "糧"}
            Xx0()
        ElseIf FAST = "絢" Then
            FASTary = New Object() {"爛", "麗"}
            Xx0()
        ElseIf FAST = "善" Then
            FASTary = New Object() {"化", "後", "意", "良", "心", "於", "用", "加", "堂", "事", "舉", "惡", "哉", "士", "待", "才", "終", "本"}
            ' An entry can repeat across lists, as 後 does in both 絕 and 善. Each branch builds its
            ' own array, so removing 後 here leaves 絕's list unchanged.
            Xx0()
        ElseIf FAST = "翔" Then
            FASTary = New Object() {"集"}
            Xx0()
        ElseIf FAST = "聒" Then
            FASTary = New Object() {"噪"}
            Xx0()
        ElseIf FAST = "肅" Then
            FASTary = New Object() {"清", "穆", "靜", "殺", "然", "立"}
            ' The six entries occupy indexes 0 to 5, with 清 first and 立 last.
            Xx0()
        ElseIf FAST = "腕" Then
            FASTary = New Object() {"力"}
            Xx0()
        ElseIf FAST = "腔" Then
            ' 腔 has its own branch and is also a follow-up of 答. Keys and follow-ups are kept
            ' separately, so one character can be both.
            FASTary = New Object() {"調"}
            Xx0()
        ElseIf FAST = "腋" Then
            FASTary = New Object() {"下", "毛", "窩"}
            Xx0()
        ElseIf FAST = "腎" Then
            FASTary = New Object() {"臟", "炎", "病", "虛", "虧"}
            Xx0()
        ElseIf FAST = "脹" Then
            FASTary = New Object() {"氣", "大"}
            ' 脹 and 脾 both offer 氣. 脾 and 腎 both offer 臟. These overlaps are written out
            ' separately in each literal.
            Xx0()
        ElseIf FAST = "脾" Then
            FASTary = New Object() {"氣", "胃", "臟"}
            Xx0()
        ElseIf FAST = "舒" Then
            FASTary = New Object() {"適", "服", "暢", "緩", "坦", "展", "張", "心"}
            Xx0()
        ElseIf FAST = "菩" Then
            FASTary = New Object() {"薩", "提"}
            Xx0()
        ElseIf FAST = "菸" Then
            FASTary = New Object() {"酒", "葉", "絲", "草"}
            Xx0()
        ElseIf FAST = "萍" Then
            FASTary = New Object() {"水相逢"}
            ' 水相逢 is one element of three characters, so UBound is 0 and Len(FASTary(0)) is 3.
            Xx0()
        ElseIf FAST = "菠" Then
            FASTary = New Object() {"菜"}
            Xx0()
        ElseIf FAST = "菁" Then
            FASTary = New Object() {"英", "華"}
            Xx0()
        ElseIf FAST = "華" Then
            ' 華 is also a follow-up of 菁 above. Appearing in a list does not create a key, so a
            ' character only gets its own suggestions from a branch like this one.
            FASTary = New Object() {"視", "航", "僑", "人", "府", "裔", "南", "新", "東", "夏", "埠", "文", "中", "沙", "美", "山", "榮", "德"}
            ' Index 0 of this list, 視, has its own branch further down. 菁 leads to 華, and 華 leads
            ' to 視 through three separate tests.
            Xx0()
        ElseIf FAST = "菱" Then
            FASTary = New Object() {"鏡", "形", "角"}
            Xx0()
        ElseIf FAST = "著" Then
            FASTary = New Object() {"手", "名", "作", "重", "眼", "想", "實", "稱", "落", "急", "地", "火", "迷", "色", "陸", "述", "上", "書"}
            ' With 18 entries the upper bound is 17, from 手 at index 0 to 書 at index 17.
            Xx0()
        ElseIf FAST = "萊" Then
            FASTary = New Object() {"茵"}
            Xx0()
        ElseIf FAST = "萌" Then
            FASTary = New Object() {"生", "芽", "起", "發"}
            Xx0()
        ElseIf FAST = "菌" Then
            FASTary = New Object() {"類", "種", "絲"}
            Xx0()
        ElseIf FAST = "菲" Then
            FASTary = New Object() {"律", "國", "薄"}
            Xx0()
        ElseIf FAST = "菊" Then
            FASTary = New Object() {"花"}
            Xx0()
        ElseIf FAST = "萎" Then
            FASTary = New Object() {"縮", "靡", "頓"}
            Xx0()
        ElseIf FAST = "菜" Then
            FASTary = New Object() {"刀", "色", "餚", "園", "單", "圃", "豆", "瓜", "鴨", "場", "種", "館", "花", "籃", "肴", "蔬", "根", "油"}
            ' 園 at index 3 is a key with its own branch. 菜 is reached as an entry from the 紫, 菠
            ' and 飯 lists. The variant pair 餚 and 肴 sits at indexes 2 and 14.
            Xx0()
        ElseIf FAST = "虛" Then
            FASTary = New Object() {"弱", "偽", "報", "設", "驚", "構", "心", "實", "榮", "幻", "無", "名", "假", "浮", "言", "脫", "線", "空"}
            ' 虛 is also index 5 of 趁's list further down. Its own 18 entries here run from 弱 at
            ' index 0 to 空 at index 17.
            Xx0()
        ElseIf FAST = "蛟" Then
            FASTary = New Object() {"龍"}
            Xx0()
        ElseIf FAST = "蛙" Then
            FASTary = New Object() {"鳴", "式", "人", "鞋", "跳"}
            Xx0()
        ElseIf FAST = "蛛" Then
            FASTary = New Object() {"絲", "網"}
            Xx0()
        ElseIf FAST = "蛤" Then
            FASTary = New Object() {"蜊", "蟆"}
            Xx0()
        ElseIf FAST = "街" Then
            FASTary = New Object() {"頭", "道", "坊", "景", "角", "路", "市", "車", "燈"}
            Xx0()
        ElseIf FAST = "裁" Then
            FASTary = New Object() {"定", "判", "決", "員", "撤", "減", "處", "剪", "軍", "併", "縫", "奪", "汰", "製", "紙"}
            ' This list has 15 entries, so the upper bound is 14, from 定 at index 0 to 紙 at index
            ' 14.
            Xx0()
        ElseIf FAST = "裂" Then
            FASTary = New Object() {"痕", "開", "縫", "口", "紋", "隙"}
            Xx0()
        ElseIf FAST = "視" Then
            FASTary = New Object() {"窗", "為", "聽", "察", "覺", "線", "同", "野", "力", "訊", "作", "界", "事", "角"}
            ' The test is plain equality, so moving this branch elsewhere in the chain changes
            ' nothing unless another branch also tests 視. 視 is reached as an entry from 華, 診 and
            ' 傲.
            Xx0()
        ElseIf FAST = "註" Then
            FASTary = New Object() {"冊", "明", "銷", "定", "解", "腳", "釋"}
            Xx0()
        ElseIf FAST = "詠" Then
            FASTary = New Object() {"嘆"}
            Xx0()
        ElseIf FAST = "評" Then
            FASTary = New Object() {"估", "鑑", "審", "價", "論", "定", "議", "分", "斷", "語", "等", "核", "判", "介", "傳", "理"}
            ' 傳 at index 14 of these 16 entries has its own branch further down. 評 is not in 傳's
            ' list, so there is no loop back.
            Xx0()
        ElseIf FAST = "詞" Then
            FASTary = New Object() {"曲", "句", "意", "彙", "令", "典", "選", "藻", "人", "章", "鋒"}
            ' 彙 at index 3 is a key with its own branch near the end of the method. That branch
            ' offers 集, 編 and 報.
            Xx0()
        ElseIf FAST = "証" Then
            FASTary = New Object() {"明"}
            ' 明 is the only follow-up here. It is also index 1 of 註's list, where it is one choice
            ' among seven.
            Xx0()
        ElseIf FAST = "詔" Then
            FASTary = New Object() {"安"}
            Xx0()
        ElseIf FAST = "詛" Then
            FASTary = New Object() {"咒"}
            Xx0()
        ElseIf FAST = "詐" Then
            FASTary = New Object() {"欺", "騙", "財", "稱", "死", "術", "降"}
            Xx0()
        ElseIf FAST = "詆" Then
            FASTary = New Object() {"毀", "譭"}
            Xx0()
        ElseIf FAST = "訴" Then
            FASTary = New Object() {"求", "訟", "願", "諸", "請", "狀", "苦", "說", "冤"}
            Xx0()
        ElseIf FAST = "診" Then
            FASTary = New Object() {"所", "斷", "療", "治", "察", "視", "病"}
            ' 視 at index 5 is a key, so 診 can lead on to 視's fourteen entries.
            Xx0()
        ElseIf FAST = "象" Then
            FASTary = New Object() {"徵", "牙", "棋", "限", "鼻", "形"}
            Xx0()
        ElseIf FAST = "貂" Then
            FASTary = New Object() {"皮", "鼠"}
            Xx0()
        ElseIf FAST = "貯" Then
            FASTary = New Object() {"存", "藏", "蓄", "水"}
            Xx0()
        ElseIf FAST = "貼" Then
            FASTary = New Object() {"上", "身", "補", "紙", "切", "現", "心", "近", "錢", "金", "好"}
            Xx0()
        ElseIf FAST = "貳" Then
            FASTary = New Object() {"心"}
            Xx0()
        ElseIf FAST = "貽" Then
            FASTary = New Object() {"笑", "害", "禍"}
            Xx0()
        ElseIf FAST = "費" Then
            FASTary = New Object() {"用", "時", "城", "解", "力", "盡", "心", "事", "錢", "工", "電", "神", "勁"}
            Xx0()
        ElseIf FAST = "賀" Then
            FASTary = New Object() {"卡", "禮", "歲", "電", "客", "詞", "年", "函", "儀", "帖", "喜"}
            Xx0()
        ElseIf FAST = "貴" Then
            FASTary = New Object() {"賓", "族", "重", "州", "國", "陽", "人", "妃", "顯", "賤", "子", "地", "府", "處", "婦"}
            Xx0()
        ElseIf FAST = "買" Then
            ' Three entries here are keys: 進 at index 1, 超 at index 8 and 給 at index 12. 超's list
            ' in turn holds 越 at index 3, and 越 is also a key.
            FASTary = New Object() {"賣", "進", "主", "到", "回", "單", "下", "來", "超", "方", "入", "春", "給", "價", "辦", "通", "帳", "書"}
            Xx0()
        ElseIf FAST = "貶" Then
            FASTary = New Object() {"值", "低", "抑"}
            Xx0()
        ElseIf FAST = "貿" Then
            FASTary = New Object() {"易", "然"}
            Xx0()
        ElseIf FAST = "貸" Then
            FASTary = New Object() {"款", "放", "給", "出", "借", "方"}
            Xx0()
        ElseIf FAST = "越" Then
            FASTary = New Object() {"南", "戰", "過", "區", "界", "洋", "發", "劇", "級", "權", "共", "軌", "獄", "境", "線", "國", "加", "王"}
            Xx0()
        ElseIf FAST = "超" Then
            FASTary = New Object() {"過", "市", "級", "越", "出", "載", "額", "速", "然", "強", "車", "乎", "人", "收", "群", "支", "脫", "導"}
            ' 越 is at index 3 here, but 越's own list has no 超. A link one way does not imply the
            ' reverse.
            Xx0()
        ElseIf FAST = "趁" Then
            FASTary = New Object() {"機", "勢", "早", "火", "熱", "虛", "便"}
            ' 虛 at index 5 is a key, so 趁 can lead on to 虛's 18 entries.
            Xx0()
        ElseIf FAST = "距" Then
            FASTary = New Object() {"離"}
            Xx0()
        ElseIf FAST = "跋" Then
            FASTary = New Object() {"扈", "涉"}
            Xx0()
        ElseIf FAST = "跑" Then
            FASTary = New Object() {"到", "道", "車", "馬", "出", "步", "路", "來", "去", "腿", "得", "遍", "掉", "壘", "跳", "堂", "程", "開"}
            ' 開 at index 17, the last element, has its own branch further down.
            Xx0()
        ElseIf FAST = "跌" Then
            FASTary = New Object() {"破", "停", "落", "倒", "價", "入", "下", "進", "死", "碎"}
            Xx0()
        ElseIf FAST = "跛" Then
            FASTary = New Object() {"腳", "足"}
            Xx0()
        ElseIf FAST = "軸" Then
            FASTary = New Object() {"線", "心"}
            Xx0()
        ElseIf FAST = "軼" Then
            FASTary = New Object() {"事", "聞"}
            Xx0()
        ElseIf FAST = "辜" Then
            FASTary = New Object() {"負"}
            Xx0()
        ElseIf FAST = "逮" Then
            FASTary = New Object() {"捕", "獲", "到", "住"}
            Xx0()
        ElseIf FAST = "週" Then
            FASTary = New Object() {"年", "六", "一", "二", "五", "三", "四", "日", "末", "轉", "刊", "期", "延", "報", "遭", "全", "到", "圍"}
            ' The entries follow no sort order. 六 sits at index 1 ahead of 一 at index 2, so
            ' anything relying on position sees that order.
            Xx0()
        ElseIf FAST = "逸" Then
            FASTary = New Object() {"民", "仙", "樂", "趣", "興", "事"}
            Xx0()
        ElseIf FAST = "進" Then
            FASTary = New Object() {"行", "口", "入", "度", "而", "出", "步", "場", "展", "修", "軍", "駐", "來", "去", "貨", "攻", "香", "用"}
            Xx0()
        ElseIf FAST = "郵" Then
            FASTary = New Object() {"局", "票", "件", "政", "寄", "資", "包", "購", "差", "戳", "報", "電", "匯", "費", "遞", "務", "筒", "袋"}
            ' 筒 at index 16 is the first key tested in this method, and 匯 at index 12 is also a
            ' key. Both branches are reached only when FAST equals that character exactly.
            Xx0()
        ElseIf FAST = "鄉" Then
            FASTary = New Object() {"鎮", "長", "民", "人", "土", "村", "親", "下", "間", "會", "里", "愿", "野", "愁", "黨", "原", "音", "試"}
            Xx0()
        ElseIf FAST = "酣" Then
            FASTary = New Object() {"睡", "暢", "醉", "戰"}
            Xx0()
        ElseIf FAST = "酥" Then
            FASTary = New Object() {"油", "餅"}
            Xx0()
        ElseIf FAST = "量" Then
            FASTary = New Object() {"產", "地", "表", "出", "度", "力", "變", "入", "子", "器", "角"}
            ' 量 is an entry in the 雅, 微, 雲 and 飯 lists as well as a key here, with 11 entries.
            Xx0()
        ElseIf FAST = "鈔" Then
            FASTary = New Object() {"票"}
            Xx0()
        ElseIf FAST = "鈕" Then
            ' Both variant forms, 扣 and 釦, are listed so either spelling can be picked. 奧 (秘 and
            ' 祕), 詆 (毀 and 譭) and 菜 (餚 and 肴) do the same.
            FASTary = New Object() {"扣", "釦"}
            Xx0()
        ElseIf FAST = "鈣" Then
            FASTary = New Object() {"質", "化"}
            Xx0()
        ElseIf FAST = "鈉" Then
            FASTary = New Object() {"離子"}
            ' 離子 is a single element of two characters. UBound is 0 while Len(FASTary(0)) is 2.
            Xx0()
        ElseIf FAST = "鈞" Then
            FASTary = New Object() {"鑒"}
            Xx0()
        ElseIf FAST = "閏" Then
            FASTary = New Object() {"月"}
            Xx0()
        ElseIf FAST = "開" Then
            FASTary = New Object() {"始", "發", "放", "會", "闢", "辦", "設", "工", "出", "幕", "槍", "山", "拓", "盤", "戰", "庭", "支", "業"}
            Xx0()
        ElseIf FAST = "閑" Then
            ' 閑 and 閒 are separate characters with separate branches and lists. Adding a follow-up
            ' to one does not add it to the other.
            FASTary = New Object() {"暇", "靜"}
            Xx0()
        ElseIf FAST = "間" Then
            FASTary = New Object() {"接", "諜", "斷", "隔", "或", "歇", "隙", "奏", "雜"}
            Xx0()
        ElseIf FAST = "閒" Then
            FASTary = New Object() {"置", "聊", "暇", "逛", "來", "話", "錢", "人", "散", "談", "情", "地", "遊", "時", "蕩", "事", "扯", "常"}
            ' 暇 appears in both this list and 閑's. The two lists share nothing else, and changing
            ' one leaves the other as it is.
            Xx0()
        ElseIf FAST = "隊" Then
            FASTary = New Object() {"長", "員", "伍", "部", "名", "形"}
            Xx0()
        ElseIf FAST = "階" Then
            FASTary = New Object() {"段", "層", "級", "梯", "下"}
            Xx0()
        ElseIf FAST = "陽" Then
            FASTary = New Object() {"光", "台", "明", "春", "具", "性", "極", "傘", "宅", "壽", "間", "痿", "世", "關", "曆"}
            ' This list has 15 entries. 間 at index 10 is a key. 極 at index 6 also closes 隆's list.
            Xx0()
        ElseIf FAST = "隆" Then
            FASTary = New Object() {"盛", "重", "乳", "隆", "興", "田", "冬", "昌", "起", "鼻", "德", "恩", "愛", "極"}
            ' 隆 is at index 3 of its own list. With 14 entries the upper bound is 13.
            Xx0()
        ElseIf FAST = "雅" Then
            FASTary = New Object() {"典", "量", "言", "號", "致", "樂", "集", "座", "人", "觀", "歌"}
            Xx0()
        ElseIf FAST = "雄" Then
            FASTary = New Object() {"厚", "風", "偉", "獅", "心", "壯", "辯", "黃", "兵", "師", "渾", "性", "才", "姿", "健", "略", "鷹", "武"}
            Xx0()
        ElseIf FAST = "集" Then
            FASTary = New Object() {"團", "中", "體", "會", "結", "合", "訓", "資", "貨", "郵", "權", "聚", "成", "散", "錦", "積"}
            ' 結 at index 4 and 郵 at index 9 both have their own branches. The 16 entries give an
            ' upper bound of 15.
            Xx0()
        ElseIf FAST = "雇" Then
            FASTary = New Object() {"用", "主", "員", "工", "車"}
            Xx0()
        ElseIf FAST = "雲" Then
            FASTary = New Object() {"林", "南", "梯", "集", "霧", "門", "霄", "彩", "層", "朵", "霞", "端", "海", "雨", "漢", "量", "霓", "遊"}
            ' 集 at index 3 and 量 at index 15 are keys, so this list links onward into two other
            ' branches.
            Xx0()
        ElseIf FAST = "韌" Then
            FASTary = New Object() {"性", "帶", "度"}
            Xx0()
        ElseIf FAST = "項" Then
            FASTary = New Object() {"目", "鍊", "羽", "圈", "領", "背"}
            Xx0()
        ElseIf FAST = "順" Then
            FASTary = New Object() {"利", "序", "暢", "延", "差", "便", "應", "勢", "手", "水", "位", "風", "遂", "道", "眼", "心", "口", "路"}
            Xx0()
        ElseIf FAST = "須" Then
            FASTary = New Object() {"知", "要", "臾"}
            Xx0()
        ElseIf FAST = "飯" Then
            FASTary = New Object() {"店", "後", "盒", "菜", "碗", "局", "桌", "前", "量", "票", "館", "桶", "食", "粒"}
            ' 菜 at index 3 and 量 at index 8 are keys. The 14 entries run from 店 at index 0 to 粒 at
            ' index 13.
            Xx0()
        ElseIf FAST = "飲" Then
            FASTary = New Object() {"料", "用", "水", "食", "酒", "恨", "茶", "宴", "店", "下", "彈", "泣", "湯"}
            Xx0()
        ElseIf FAST = "飭" Then
            FASTary = New Object() {"令"}
            Xx0()
        ElseIf FAST = "馮" Then
            FASTary = New Object() {"婦"}
            Xx0()
        ElseIf FAST = "黃" Then
            FASTary = New Object() {"金", "牛", "色", "昏", "河", "豆", "石", "埔", "海", "連", "巢", "興", "曆", "鶯", "帝", "蜂", "種", "花"}
            ' 黃 is also index 7 of 雄's list. The 18 entries here run from 金 at index 0 to 花 at
            ' index 17.
            Xx0()
        ElseIf FAST = "黍" Then
            FASTary = New Object() {"米"}
            Xx0()
        ElseIf FAST = "黑" Then
            FASTary = New Object() {"道", "色", "人", "暗", "白", "煙", "箱", "手", "馬", "市", "鍋", "板", "松", "夜", "幕", "洞", "髮", "字"}
            Xx0()
        ElseIf FAST = "亂" Then
            FASTary = New Object() {"丟", "世", "真", "性", "來", "飛", "動", "闖", "流", "寫", "倫", "說", "事", "花", "塗", "數", "子", "行"}
            Xx0()
        ElseIf FAST = "傭" Then
            FASTary = New Object() {"兵", "人", "工", "金"}
            Xx0()
        ElseIf FAST = "債" Then
            FASTary = New Object() {"券", "務", "權", "主"}
            Xx0()
        ElseIf FAST = "傲" Then
            FASTary = New Object() {"慢", "視", "人", "世", "骨", "然", "氣"}
            Xx0()
        ElseIf FAST = "傳" Then
            FASTary = New Object() {"統", "出", "聞", "播", "訊", "言", "真", "遞", "說", "達", "喚", "來", "奇", "單", "染", "承", "輸", "送"}
            Xx0()
        ElseIf FAST = "僅" Then
            FASTary = New Object() {"有", "是", "僅", "存", "只", "及"}
            ' 僅 sits at index 2 of its own six entries.
            Xx0()
        ElseIf FAST = "傾" Then
            FASTary = New Object() {"向", "倒", "銷", "斜", "力", "聽", "軋", "訴", "吐", "瀉", "心", "注", "盆", "覆", "慕", "頹", "家"}
            ' This list has 17 entries, so the upper bound is 16, from 向 at index 0 to 家 at index
            ' 16.
            Xx0()
        ElseIf FAST = "催" Then
            FASTary = New Object() {"促", "討", "告", "化", "眠", "逼"}
            Xx0()
        ElseIf FAST = "傷" Then
            FASTary = New Object() {"害", "亡", "者", "心", "勢", "口", "痕", "人", "患", "殘", "痛", "感", "寒", "財", "神", "處", "風"}
            ' This list also has 17 entries, from 害 at index 0 to 風 at index 16.
            Xx0()
        ElseIf FAST = "傻" Then
            FASTary = New Object() {"瓜", "子", "事", "話", "笑"}
            Xx0()
        ElseIf FAST = "剷" Then
            FASTary = New Object() {"除", "平"}
            Xx0()
        ElseIf FAST = "剽" Then
            FASTary = New Object() {"悍", "竊"}
            Xx0()
        ElseIf FAST = "募" Then
            FASTary = New Object() {"集", "款", "得", "捐"}
            Xx0()
        ElseIf FAST = "勤" Then
            FASTary = New Object() {"務", "奮", "練", "勞", "儉", "快", "學", "勉", "苦", "樸", "懇"}
            Xx0()
        ElseIf FAST = "勢" Then
            FASTary = New Object() {"必", "力", "將", "頭", "利"}
            Xx0()
        ElseIf FAST = "匯" Then
            FASTary = New Object() {"率", "款", "集", "報", "出", "兌", "聚", "流", "票", "成", "合"}
            ' 匯 is reached as an entry from both 結 and 郵, while its own 11 entries are built here.
            Xx0()
        ElseIf FAST = "嗓" Then
            FASTary = New Object() {"音", "子", "門"}
            Xx0()
        ElseIf FAST = "嗎" Then
            FASTary = New Object() {"啡"}
            ' 嗎 is index 11 of 幹's list, so 幹 can lead here to the single entry 啡.
            Xx0()
        ElseIf FAST = "嗜" Then
            FASTary = New Object() {"好", "酒"}
            Xx0()
        ElseIf FAST = "嗤" Then
            FASTary = New Object() {"之以鼻"}
            ' 之以鼻 is one element of three characters, giving UBound 0 and Len(FASTary(0)) of 3.
            Xx0()
        ElseIf FAST = "嗚" Then
            FASTary = New Object() {"呼", "咽"}
            Xx0()
        ElseIf FAST = "嗡" Then
            FASTary = New Object() {"嗡"}
            ' The single entry equals the key itself, so FASTary(0) and FAST hold the same string
            ' here.
            Xx0()
        ElseIf FAST = "嗅" Then
            FASTary = New Object() {"覺", "出", "到"}
            Xx0()
        ElseIf FAST = "嗆" Then
            FASTary = New Object() {"鼻"}
            Xx0()
        ElseIf FAST = "園" Then
            FASTary = New Object() {"區", "地", "藝", "林", "外", "丁", "長", "子", "圃"}
            Xx0()
        ElseIf FAST = "圓" Then
            FASTary = New Object() {"滿", "山", "環", "形", "熟", "融", "筒", "通", "圈", "滑", "桌", "頂", "弧", "潤", "寂", "整", "成", "木"}
            Xx0()
        ElseIf FAST = "塞" Then
            FASTary = New Object() {"入", "滿", "住", "子", "外", "尚"}
            ' 塞 is index 9 of 填's list and has its own six entries here.
            Xx0()
        ElseIf FAST = "塑" Then
            FASTary = New Object() {"膠", "造", "像", "料", "成"}
            Xx0()
        ElseIf FAST = "塗" Then
            FASTary = New Object() {"料", "抹", "改", "鴉", "上", "掉", "潭"}
            Xx0()
        ElseIf FAST = "塔" Then
            FASTary = New Object() {"城"}
            Xx0()
        ElseIf FAST = "填" Then
            FASTary = New Object() {"寫", "補", "充", "表", "平", "滿", "上", "入", "詞", "塞", "鴨"}
            Xx0()
        ElseIf FAST = "塌" Then
            FASTary = New Object() {"陷", "下"}
            Xx0()
        ElseIf FAST = "塊" Then
            FASTary = New Object() {"頭", "莖", "根"}
            Xx0()
        ElseIf FAST = "奧" Then
            FASTary = New Object() {"運", "援", "妙", "秘", "祕", "義"}
            ' 秘 and 祕 sit next to each other at indexes 3 and 4, so both positions must be kept if
            ' either is removed.
            Xx0()
        ElseIf FAST = "嫁" Then
            FASTary = New Object() {"給", "妝", "禍", "娶"}
            Xx0()
        ElseIf FAST = "嫉" Then
            FASTary = New Object() {"妒", "惡"}
            Xx0()
        ElseIf FAST = "嫌" Then
            FASTary = New Object() {"犯", "疑", "隙", "惡", "棄", "憎"}
            Xx0()
        ElseIf FAST = "媽" Then
            FASTary = New Object() {"媽", "祖", "咪"}
            Xx0()
        ElseIf FAST = "媳" Then
            FASTary = New Object() {"婦"}
            Xx0()
        ElseIf FAST = "嫂" Then
            FASTary = New Object() {"嫂", "子"}
            ' 嫂 at index 0 equals the key, the same doubled-form pattern as 媽 just above.
            Xx0()
        ElseIf FAST = "媲" Then
            FASTary = New Object() {"美"}
            Xx0()
        ElseIf FAST = "嵩" Then
            FASTary = New Object() {"山"}
            Xx0()
        ElseIf FAST = "嵯" Then
            FASTary = New Object() {"峨"}
            Xx0()
        ElseIf FAST = "幌" Then
            FASTary = New Object() {"子", "動"}
            Xx0()
        ElseIf FAST = "幹" Then
            FASTary = New Object() {"員", "部", "事", "道", "線", "掉", "練", "勁", "嘛", "才", "活", "嗎", "完"}
            Xx0()
        ElseIf FAST = "廉" Then
            FASTary = New Object() {"價", "潔", "讓"}
            Xx0()
        ElseIf FAST = "廈" Then
            FASTary = New Object() {"門"}
            Xx0()
        ElseIf FAST = "弒" Then
            FASTary = New Object() {"父", "君", "母"}
            Xx0()
        ElseIf FAST = "彙" Then
            FASTary = New Object() {"集", "編", "報"}
            ' 彙 is reached from index 3 of 詞's list, and 集 at index 0 here is itself a key.
            Xx0()
        ElseIf FAST = "徬" Then
            FASTary = New Object() {"徨"}
            Xx0()
        ElseIf FAST = "微" Then
            FASTary = New Object() {"笑", "妙", "波", "弱", "粒", "米", "微", "言", "量", "小", "細", "風", "醺", "縮", "塵", "辭", "光", "型"}
            ' 微 sits at index 6 of its own 18 entries and is reached from 紫's list.
            Xx0()
        ElseIf FAST = "愚" Then
            FASTary = New Object() {"蠢", "昧", "人", "弄", "公", "忠", "民", "笨", "見"}
            ' New branches must go before Else. X14 runs only after every test above has failed,
            ' so each key added ahead of it adds one comparison for unmatched input.
            Xx0()
        Else
            ' A character that no branch above matched is passed on to X14. On this path FASTary
            ' is not assigned before the call, so it still holds whatever it held before this
            ' method ran.
            X14()
        End If
    End Sub
End Class

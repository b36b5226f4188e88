Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Reflection.Assembly
Imports System.Windows.Forms
Imports Microsoft.VisualBasic


Imports System.Data.OleDb


Partial Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Maps the leading character in FAST to the characters that commonly follow it and stores them
    ''' in FASTary as an Object array. Matching is exact string equality, so FAST must hold exactly
    ''' one key character. An empty, longer or variant-form value matches no branch and goes to X3.
    ''' The tests run top to bottom and the first match wins, so if a key were listed twice only its
    ''' earlier list would ever be used.
    ''' </summary>
    Public Sub X2()
        ' Keys are grouped by stroke count. The five-stroke characters run from 由 to 立, the
        ' six-stroke ones from 丟 to 阡, and the seven-stroke ones from 串 to 沈. Placing a new key in
        ' its own group keeps it easy to find.
        If (FAST = "由") Then
            ' This five-entry list is paired with Xx5. The next two branches pair 12 entries with
            ' Xx12 and 13 entries with Xx13, while every other branch calls Xx0 whatever the
            ' length of its list. Changing the length of one of these three lists does not change
            ' which routine its branch calls. Entries keep the order written: for 由, FASTary(0) is
            ' "於" and FASTary(4) is "于". A new array is built on every match, so an array kept
            ' from an earlier call is not altered by this assignment.
            FASTary = New Object() {"於", "此", "來", "衷", "于"}
            ' Only the 由 branch calls Xx5. Because 由 is the first key tested, a FAST of 由 reaches
            ' this call after a single comparison. Every later key must first fail the test
            ' against 由 and against each key above it, so a key's place in the chain sets how many
            ' comparisons it costs before its branch runs.
            Xx5()
        ElseIf (FAST = "甲") Then
            ' There are twelve entries, so FASTary.Length is 12 and the valid indices run from 0
            ' to 11: FASTary(0) is "等" and FASTary(11) is "骨". The array is created as Object(),
            ' so each element is typed Object even though it holds a String. Code that needs a
            ' String from it must convert the element.
            FASTary = New Object() {"等", "板", "子", "仙", "午", "苯", "基", "魚", "烷", "蟲", "兵", "骨"}
            ' Xx12 is called from this branch only. The list for 目 further down also has 12
            ' entries, yet that branch calls Xx0. The routine is therefore chosen by the key, not
            ' by the length of its list.
            Xx12()
        ElseIf (FAST = "申") Then
            ' Thirteen entries, indices 0 to 12, ending with "說" at index 12. The same "說" also
            ' sits in the list for 白, so one entry may belong to several keys' lists. Nothing in
            ' this method keeps entries unique across keys.
            FASTary = New Object() {"請", "報", "訴", "告", "誡", "冤", "辯", "論", "明", "斥", "戒", "述", "說"}
            ' This call is reached only after FAST has failed the tests for 由 and then 甲, in that
            ' order. Xx13 is called from this branch alone.
            Xx13()
        ElseIf (FAST = "白") Then
            ' Every branch sets FASTary before making its call, and a new branch should keep that
            ' order.
            FASTary = New Object() {"色", "宮", "天", "河", "雲", "金", "吃", "費", "髮", "晝", "忙", "說", "紙", "痴", "砂", "雪", "眼", "衣"}
            ' 白 has one of the longest lists, 18 entries with indices 0 to 17. "吃" at index 6 and
            ' "忙" at index 10 are also keys in this same method. Passing either one back in as
            ' FAST selects that key's own list, not this one.
            Xx0()
        ElseIf (FAST = "皮") Then
            FASTary = New Object() {"包", "革", "膚", "球", "夾", "帶", "鞋", "箱", "件", "肉", "衣", "毛", "質", "蛋", "膜", "癢", "疹", "脂"}
            ' Eighteen entries again, so FASTary(17) is "脂". "衣" appears here, in the list for 白,
            ' and as a key further down. These three uses are independent, so changing one of them
            ' does not touch the other two.
            Xx0()
        ElseIf (FAST = "目") Then
            FASTary = New Object() {"前", "標", "的", "睹", "擊", "光", "錄", "瞪", "眩", "送", "力", "眶"}
            ' Twelve entries, the same count as the 甲 list, but this branch calls Xx0 rather than
            ' Xx12. FASTary(0) is "前" and FASTary(11) is "眶". "光" at index 5 is also a key of its
            ' own lower in the chain.
            Xx0()
        ElseIf (FAST = "矛") Then
            FASTary = New Object() {"盾", "頭"}
            ' Two entries: FASTary.Length is 2 and UBound(FASTary) is 1. FASTary(1) is "頭", and
            ' any index of 2 or above is out of range.
            Xx0()
        ElseIf (FAST = "矢") Then
            FASTary = New Object() {"口", "言", "志"}
            ' Three entries, indices 0 to 2, so UBound(FASTary) is 2 after this assignment.
            Xx0()
        ElseIf (FAST = "石") Then
            FASTary = New Object() {"油", "化", "頭", "門", "塊", "雕", "榴", "材", "碇", "碑", "獅", "沈", "礦", "牌", "灰", "子", "壁", "英"}
            ' Index 11 of this list is "沈", which is also the last key tested in this method. If
            ' X2 ran again with FAST set to 沈, this list would be replaced by the 18 entries kept
            ' for 沈.
            Xx0()
            ' Nothing follows the End If, so a branch that ends in Exit Sub and one that runs on
            ' to End If finish the same way. A statement added after End If would run for branches
            ' without Exit Sub and be skipped for branches that have it, such as this one.
            Exit Sub
        ElseIf (FAST = "示") Then
            ' Seven entries, indices 0 to 6, from "範" to "眾".
            FASTary = New Object() {"範", "威", "警", "意", "愛", "弱", "眾"}
            Xx0()
        ElseIf (FAST = "穴") Then
            FASTary = New Object() {"道", "位", "居"}
            Xx0()
        ElseIf (FAST = "立") Then
            ' Seventeen entries, one short of the longest lists. The last valid index is 16, and
            ' FASTary(16) is "竿".
            FASTary = New Object() {"委", "即", "場", "法", "刻", "院", "人", "體", "方", "下", "意", "案", "國", "足", "德", "志", "竿"}
            Xx0()
        ElseIf (FAST = "丟") Then
            ' 丟 is the first key after the five-stroke group. A FAST of 丟 is therefore compared
            ' against every five-stroke key above before this test succeeds.
            FASTary = New Object() {"棄", "掉", "下", "臉", "人", "開", "失"}
            Xx0()
        ElseIf (FAST = "乒") Then
            ' A one-entry list is allowed. The lists here range from 1 entry, like this one, to 18
            ' entries (for example 白 and 石), and none holds more.
            FASTary = New Object() {"乓"}
            ' With one entry, FASTary.Length is 1 and UBound(FASTary) is 0, so "乓" is both the
            ' first and the last element.
            Xx0()
        ElseIf (FAST = "交") Then
            FASTary = New Object() {"通", "易", "流", "換", "給", "付", "代", "往", "接", "保", "叉", "出", "涉", "割", "談", "界", "手", "情"}
            ' Eighteen entries, from "通" at index 0 to "情" at index 17.
            Xx0()
            Exit Sub
        ElseIf (FAST = "亦") Then
            FASTary = New Object() {"或", "步", "趨"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "仿") Then
            ' Six entries, indices 0 to 5, and FASTary(5) is "單".
            FASTary = New Object() {"照", "造", "古", "傚", "佛", "單"}
            Xx0()
        ElseIf (FAST = "伉") Then
            ' This is another one-entry list, so UBound(FASTary) is 0 and FASTary(0) is "儷".
            FASTary = New Object() {"儷"}
            Xx0()
        ElseIf (FAST = "伙") Then
            FASTary = New Object() {"伴", "食", "計"}
            Xx0()
        ElseIf (FAST = "伊") Then
            FASTary = New Object() {"朗", "始", "人", "甸"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "伐") Then
            FASTary = New Object() {"木"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "休") Then
            ' Fourteen entries, indices 0 to 13. "克" at index 5 and "兵" at index 8 are both keys
            ' lower in the chain. Each of those keys has its own, longer list.
            FASTary = New Object() {"閒", "息", "假", "會", "憩", "克", "養", "學", "兵", "止", "業", "想", "戰", "戚"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "伏") Then
            FASTary = New Object() {"筆", "特", "案", "下", "擊", "法", "地", "羲", "流", "誅"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "仲") Then
            ' Five entries. 仲 itself appears as an entry in the list for 伯 further down, so this
            ' list is what X2 stores if that entry is passed back as FAST.
            FASTary = New Object() {"介", "裁", "秋", "夏", "冬"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "任") Then
            ' Seventeen entries, with FASTary(16) as "性". "何" at index 0 is also a key, tested
            ' much later among the seven-stroke characters.
            FASTary = New Object() {"何", "務", "意", "內", "職", "期", "用", "教", "命", "免", "憑", "事", "勞", "怨", "為", "重", "性"}
            Xx0()
        ElseIf (FAST = "仰") Then
            FASTary = New Object() {"賴", "慕", "臥", "仗", "止", "角", "天", "望", "頭", "面"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "仳") Then
            FASTary = New Object() {"離"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "份") Then
            FASTary = New Object() {"子", "量", "內"}
            Xx0()
        ElseIf (FAST = "企") Then
            FASTary = New Object() {"業", "圖", "劃", "管", "盼", "鵝", "望", "求"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "光") Then
            ' Eighteen entries, indices 0 to 17. 光 is itself entry index 5 in the list for 目 near
            ' the top.
            FASTary = New Object() {"復", "華", "明", "榮", "電", "輝", "耀", "纖", "顧", "學", "彩", "線", "臨", "緒", "芒", "大", "澤", "景"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "兇") Then
            FASTary = New Object() {"嫌", "手", "殺", "猛", "惡", "悍", "案", "殘"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "兆") Then
            ' 兆 maps only to "頭". 兆 is also entry index 16 in the list for 先 just below and index
            ' 11 in the list for 吉, so one character can be both a key and an entry of other keys.
            FASTary = New Object() {"頭"}
            Xx0()
        ElseIf (FAST = "先") Then
            FASTary = New Object() {"生", "行", "後", "進", "前", "期", "例", "鋒", "天", "機", "決", "民", "人", "驅", "知", "頭", "兆", "烈"}
            ' Eighteen entries. "頭" at index 15 is the same string that 兆 maps to, so these two
            ' lists share an entry.
            Xx0()
        ElseIf (FAST = "全") Then
            FASTary = New Object() {"國", "面", "力", "球", "體", "民", "年", "身", "數", "盤", "額", "長", "然", "會", "權", "心", "無", "勝"}
            Xx0()
        ElseIf (FAST = "共") Then
            FASTary = New Object() {"同", "有", "識", "犯", "和", "產", "鳴", "享", "生", "存", "通", "事", "管", "振", "性", "主"}
            Xx0()
        ElseIf (FAST = "再") Then
            FASTary = New Object() {"度", "次", "者", "說", "生", "三", "見", "現", "婚", "會", "再", "嫁", "版"}
            Xx0()
        ElseIf (FAST = "冰") Then
            ' Eighteen entries. "凍" at index 4 also appears at index 0 of the list for 冷, which is
            ' a separate array built in its own branch.
            FASTary = New Object() {"箱", "冷", "山", "塊", "凍", "雪", "水", "棒", "釋", "涼", "糖", "點", "島", "雹", "河", "霜", "店", "封"}
            Xx0()
        ElseIf (FAST = "列") Then
            FASTary = New Object() {"入", "為", "席", "車", "出", "舉", "寧", "印", "強", "隊", "表", "國", "島", "成", "傳", "星"}
            Xx0()
        ElseIf (FAST = "刑") Then
            ' Ten entries, indices 0 to 9, ending with "具".
            FASTary = New Object() {"事", "警", "案", "法", "責", "期", "罰", "庭", "場", "具"}
            Xx0()
        ElseIf (FAST = "划") Then
            FASTary = New Object() {"算", "船", "拳", "槳", "動", "艇", "行"}
            Xx0()
        ElseIf (FAST = "劣") Then
            FASTary = New Object() {"勢", "跡", "根", "品", "種", "等"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "匈") Then
            FASTary = New Object() {"奴"}
            Xx0()
        ElseIf (FAST = "匡") Then
            FASTary = New Object() {"正", "濟", "復"}
            Xx0()
        ElseIf (FAST = "匠") Then
            FASTary = New Object() {"心", "氣"}
            Xx0()
        ElseIf (FAST = "印") Then
            ' Eighteen entries. 印 is itself entry index 7 in the list for 列 just above.
            FASTary = New Object() {"象", "尼", "刷", "度", "證", "章", "表", "信", "鑑", "花", "本", "染", "行", "出", "發", "成", "記", "堂"}
            Xx0()
        ElseIf (FAST = "危") Then
            FASTary = New Object() {"機", "險", "害", "及", "急", "樓", "言", "難", "城", "局", "亡", "境", "殆"}
            Xx0()
        ElseIf (FAST = "吉") Then
            ' Thirteen entries, indices 0 to 12. "兆" at index 11 is a key with its own one-entry
            ' list.
            FASTary = New Object() {"祥", "利", "他", "林", "普", "凶", "日", "羊", "慶", "貝", "人", "兆", "房"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "吏") Then
            FASTary = New Object() {"治", "部"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "同") Then
            ' Eighteen entries. 同 also appears as entry index 0 in the list for 共 and index 6 in
            ' the list for 如.
            FASTary = New Object() {"時", "意", "期", "學", "樣", "業", "一", "仁", "胞", "事", "居", "志", "盟", "行", "年", "鄉", "等", "好"}
            Xx0()
        ElseIf (FAST = "吊") Then
            FASTary = New Object() {"橋", "起", "燈", "掛"}
            Xx0()
        ElseIf (FAST = "吐") Then
            FASTary = New Object() {"出", "氣"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "吁") Then
            ' An entry may equal its key, as here, so a doubled word is covered. 孜, 岌, 吱, 每, 伯, 弟,
            ' 再 and 在 do the same.
            FASTary = New Object() {"吁"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "各") Then
            FASTary = New Object() {"界", "自", "行", "式", "樣", "人", "別"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "向") Then
            FASTary = New Object() {"上", "來", "下", "前", "外", "心", "隅", "地", "日", "善", "後", "陽", "學", "量", "晚", "背", "度", "例"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "名") Then
            FASTary = New Object() {"單", "額", "義", "稱", "字", "為", "列", "冊", "人", "家", "譽", "次", "詞", "將", "叫", "片", "目", "勝"}
            Xx0()
        ElseIf (FAST = "合") Then
            FASTary = New Object() {"作", "理", "法", "併", "格", "約", "計", "乎", "辦", "力", "成", "唱", "夥", "適", "於", "組", "眾", "式"}
            Xx0()
        ElseIf (FAST = "吃") Then
            ' Seventeen entries, from "飯" at index 0 to "齋" at index 16.
            FASTary = New Object() {"飯", "虧", "緊", "力", "上", "完", "到", "下", "驚", "掉", "重", "苦", "飽", "喝", "素", "醋", "齋"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "后") Then
            FASTary = New Object() {"座", "羿", "稷"}
            Xx0()
        ElseIf (FAST = "吆") Then
            FASTary = New Object() {"喝"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "因") Then
            FASTary = New Object() {"此", "為", "而", "素", "應", "之", "果", "子", "緣", "由", "循", "襲", "數"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "回") Then
            FASTary = New Object() {"收", "饋", "家", "到", "來", "答", "應", "國", "合", "去", "憶", "歸", "頭", "教", "報", "顧", "復", "跌"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "圳") Then
            FASTary = New Object() {"溝"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "地") Then
            FASTary = New Object() {"區", "方", "點", "主", "位", "價", "震", "政", "球", "址", "理", "段", "步", "形", "質", "帶", "板", "層"}
            Xx0()
        ElseIf (FAST = "在") Then
            ' The entry equal to the key sits at index 8 here, not at index 0 as it does for 吁, 孜
            ' and 弟.
            FASTary = New Object() {"於", "場", "內", "逃", "外", "下", "野", "乎", "在", "意", "職", "學", "案", "即", "朝", "先", "座", "世"}
            Xx0()
        ElseIf (FAST = "夙") Then
            FASTary = New Object() {"願", "夜"}
            Xx0()
        ElseIf (FAST = "多") Then
            FASTary = New Object() {"數", "少", "頭", "元", "半", "達", "方", "久", "大", "寡", "重", "麼", "於", "餘", "點", "事", "邊", "言"}
            Xx0()
        ElseIf (FAST = "夷") Then
            FASTary = New Object() {"為", "人"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "夸") Then
            FASTary = New Object() {"特"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "妄") Then
            FASTary = New Object() {"想", "圖", "動", "念", "自", "為", "語"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "奸") Then
            FASTary = New Object() {"臣", "商"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "好") Then
            ' Eighteen entries. "在" at index 9 and "吃" at index 12 are both keys in this method.
            FASTary = New Object() {"像", "處", "幾", "奇", "手", "轉", "評", "看", "人", "在", "意", "不", "吃", "多", "過", "久", "心", "感"}
            Xx0()
        ElseIf (FAST = "她") Then
            FASTary = New Object() {"們"}
            Xx0()
        ElseIf (FAST = "如") Then
            ' Seventeen entries, indices 0 to 16, ending with "雲".
            FASTary = New Object() {"果", "何", "此", "今", "下", "期", "同", "一", "願", "意", "是", "常", "上", "昔", "廁", "約", "雲"}
            Xx0()
        ElseIf (FAST = "字") Then
            FASTary = New Object() {"樣", "眼", "畫", "體", "號", "型", "典", "形", "幕", "母", "條", "句", "跡", "數", "音", "面", "書", "彙"}
            Xx0()
        ElseIf (FAST = "存") Then
            FASTary = New Object() {"在", "款", "有", "放", "證", "貨", "疑", "活", "廢", "摺", "入", "單", "戶", "心", "亡", "量", "檔", "取"}
            Xx0()
        ElseIf (FAST = "宇") Then
            FASTary = New Object() {"宙", "內"}
            Xx0()
        ElseIf (FAST = "守") Then
            FASTary = New Object() {"法", "候", "備", "成", "住", "衛", "信", "護", "則", "口", "望", "分", "軍", "歲", "勢", "城", "門", "寡"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "宅") Then
            FASTary = New Object() {"第", "心"}
            Xx0()
        ElseIf (FAST = "安") Then
            ' Eighteen entries. The last entry, "危" at index 17, is itself a key tested earlier in
            ' the chain.
            FASTary = New Object() {"全", "排", "定", "打", "置", "裝", "心", "寧", "撫", "平", "養", "慰", "樂", "康", "和", "靜", "然", "危"}
            Xx0()
        ElseIf (FAST = "寺") Then
            FASTary = New Object() {"廟", "院", "僧"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "尖") Then
            FASTary = New Object() {"峰", "刀", "銳", "山", "兵", "石", "端", "叫", "頭", "酸", "刻", "嘴", "聲", "塔", "削", "利", "瘦", "細"}
            Xx0()
        ElseIf (FAST = "屹") Then
            FASTary = New Object() {"立"}
            Xx0()
        ElseIf (FAST = "州") Then
            FASTary = New Object() {"長", "立", "官", "際", "里", "郡"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "帆") Then
            FASTary = New Object() {"船", "布"}
            Xx0()
        ElseIf (FAST = "年") Then
            FASTary = New Object() {"度", "來", "前", "底", "輕", "代", "級", "後", "齡", "初", "關", "紀", "節", "會", "僅", "終", "限", "月"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "式") Then
            FASTary = New Object() {"微", "樣", "子"}
            Xx0()
        ElseIf (FAST = "忙") Then
            FASTary = New Object() {"碌", "著", "亂", "裡", "迫"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "忖") Then
            FASTary = New Object() {"度"}
            Xx0()
        ElseIf (FAST = "戎") Then
            FASTary = New Object() {"裝"}
            Xx0()
        ElseIf (FAST = "戍") Then
            FASTary = New Object() {"守", "衛"}
            Xx0()
        ElseIf (FAST = "成") Then
            ' Eighteen entries. "交" at index 8 is also a key, and its branch sits near the start
            ' of the six-stroke group.
            FASTary = New Object() {"為", "立", "長", "本", "功", "績", "員", "果", "交", "了", "效", "熟", "就", "品", "衣", "人", "年", "份"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "扣") Then
            FASTary = New Object() {"除", "押", "留", "繳", "上", "減", "籃", "掉", "抵", "住", "緊", "子", "去"}
            Xx0()
        ElseIf (FAST = "托") Then
            FASTary = New Object() {"兒", "福", "管", "盤", "缽"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "收") Then
            FASTary = New Object() {"入", "費", "回", "購", "到", "盤", "取", "益", "容", "押", "集", "支", "視", "藏", "成", "穫", "場", "縮"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "早") Then
            FASTary = New Object() {"已", "日", "上", "期", "年", "餐", "先", "晨", "報", "晚", "點", "安", "起", "逝", "些", "產", "熟", "到"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "旨") Then
            FASTary = New Object() {"意", "趣"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "旬") Then
            ' 旬 and 旭 below each store a one-element array holding "日". Each branch builds its own
            ' array, so the two keys never share one array object.
            FASTary = New Object() {"日"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "旭") Then
            FASTary = New Object() {"日"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "曲") Then
            ' Fifteen entries, indices 0 to 14, ending with "臂".
            FASTary = New Object() {"棍", "折", "線", "調", "子", "解", "軸", "高", "終", "譜", "度", "尺", "直", "柄", "臂"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "曳") Then
            FASTary = New Object() {"引", "光"}
            Xx0()
        ElseIf (FAST = "有") Then
            ' Eighteen entries, indices 0 to 17, from "關" to "力".
            FASTary = New Object() {"關", "意", "些", "效", "所", "的", "限", "利", "待", "時", "助", "無", "心", "點", "如", "趣", "錢", "力"}
            Xx0()
        ElseIf (FAST = "朽") Then
            FASTary = New Object() {"木", "壞"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "朴") Then
            FASTary = New Object() {"子"}
            Xx0()
        ElseIf (FAST = "朱") Then
            FASTary = New Object() {"子", "門", "學", "熹"}
            Xx0()
        ElseIf (FAST = "朵") Then
            FASTary = New Object() {"頤"}
            Xx0()
        ElseIf (FAST = "次") Then
            ' Fourteen entries, indices 0 to 13, ending with "貨".
            FASTary = New Object() {"長", "數", "級", "日", "要", "序", "年", "子", "第", "女", "等", "男", "方", "貨"}
            Xx0()
        ElseIf (FAST = "此") Then
            FASTary = New Object() {"外", "後", "起"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "死") Then
            ' Eighteen entries. "灰" at index 5 is also a key with a list of its own.
            FASTary = New Object() {"亡", "者", "刑", "因", "角", "灰", "心", "地", "難", "屍", "去", "活", "掉", "前", "水", "罪", "命", "黨"}
            Xx0()
        ElseIf (FAST = "汝") Then
            FASTary = New Object() {"南", "等"}
            Xx0()
        ElseIf (FAST = "汗") Then
            FASTary = New Object() {"水", "顏", "衫", "馬", "流", "毛", "珠", "腺"}
            Xx0()
        ElseIf (FAST = "汙") Then
            ' 汙 and the variant 污 further down are separate keys with separate lists, because
            ' string equality does not treat variant forms as one character. Editing one list
            ' leaves the other as it is.
            FASTary = New Object() {"染", "水", "泥", "辱", "濁", "垢", "點", "衊"}
            Xx0()
        ElseIf (FAST = "江") Then
            FASTary = New Object() {"湖", "山", "蘇", "輪", "西", "水", "口", "浙", "青", "流", "河", "心", "防", "寧"}
            Xx0()
        ElseIf (FAST = "池") Then
            FASTary = New Object() {"塘", "魚", "上", "水", "子", "中"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "汐") Then
            FASTary = New Object() {"止"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "汕") Then
            FASTary = New Object() {"頭"}
            Xx0()
        ElseIf (FAST = "污") Then
            ' The lists differ in size: 汙 gives FASTary.Length 8 and 污 gives 13. Two FAST values
            ' that look alike can therefore leave arrays of different lengths.
            FASTary = New Object() {"染", "水", "泥", "濁", "辱", "衊", "點", "物", "損", "名", "垢", "蔑", "穢"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "汎") Then
            FASTary = New Object() {"美"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "灰") Then
            ' Thirteen entries. 灰 also appears in the list for 石 near the top.
            FASTary = New Object() {"色", "塵", "燼", "頭", "心", "暗", "復", "白", "石", "土", "泥", "黑", "沙"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "牟") Then
            FASTary = New Object() {"利", "尼"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "百") Then
            FASTary = New Object() {"貨", "姓", "般", "合", "出", "花", "病", "態", "果", "萬", "物", "鳥", "足"}
            Xx0()
        ElseIf (FAST = "竹") Then
            FASTary = New Object() {"東", "南", "北", "山", "林", "筍", "圍", "子", "筏", "竿", "簍", "葉", "片", "材", "簾", "架", "器", "筒"}
            Xx0()
        ElseIf (FAST = "米") Then
            FASTary = New Object() {"食", "酒", "粉", "蘭", "飯", "勒", "糧", "價", "糕", "粒", "色", "店", "倉", "雪", "舖"}
            Xx0()
        ElseIf (FAST = "羊") Then
            FASTary = New Object() {"年", "毛", "肉", "羹", "頭", "群", "乳", "皮", "水", "膜", "齒", "舍", "腸", "脂", "角"}
            Xx0()
        ElseIf (FAST = "羽") Then
            FASTary = New Object() {"球", "毛", "翼", "衣", "化"}
            Xx0()
        ElseIf (FAST = "老") Then
            ' Eighteen entries, from "師" at index 0 to "母" at index 17.
            FASTary = New Object() {"師", "人", "闆", "舊", "板", "大", "鼠", "婆", "將", "家", "年", "兵", "虎", "翁", "是", "公", "少", "母"}
            Xx0()
        ElseIf (FAST = "考") Then
            ' Eighteen entries, indices 0 to 17, ending with "據".
            FASTary = New Object() {"慮", "量", "試", "生", "察", "核", "驗", "績", "區", "場", "上", "完", "取", "證", "古", "選", "查", "據"}
            Xx0()
        ElseIf (FAST = "而") Then
            FASTary = New Object() {"且", "已", "是", "後", "今", "外", "況"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "耳") Then
            ' Entries are strings, not always single characters: "目一新" holds three. Code that
            ' reads FASTary cannot assume one character per entry.
            FASTary = New Object() {"朵", "聞", "目", "目一新", "熟", "光", "環", "語", "聾", "際", "機", "鳴", "門", "根", "力", "順"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "肉") Then
            FASTary = New Object() {"粽", "類", "票", "雞", "體", "眼", "質", "店", "牛", "販", "色", "乾", "食", "鬆", "身", "麻", "片", "餡"}
            Xx0()
        ElseIf (FAST = "肋") Then
            FASTary = New Object() {"骨"}
            Xx0()
        ElseIf (FAST = "肌") Then
            FASTary = New Object() {"肉", "膚", "理", "腱"}
            Xx0()
        ElseIf (FAST = "臣") Then
            FASTary = New Object() {"服", "民", "子"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "自") Then
            ' Eighteen entries, indices 0 to 17, ending with "願".
            FASTary = New Object() {"己", "然", "由", "行", "動", "我", "從", "強", "殺", "救", "治", "稱", "有", "首", "主", "用", "身", "願"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "至") Then
            FASTary = New Object() {"於", "今", "少", "上", "多", "大", "善", "極", "日", "高", "尊", "德", "誠", "交", "寶", "公", "情", "親"}
            Xx0()
        ElseIf (FAST = "臼") Then
            FASTary = New Object() {"齒"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "舌") Then
            FASTary = New Object() {"頭", "戰", "尖", "根", "下"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "舛") Then
            FASTary = New Object() {"錯"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "舟") Then
            FASTary = New Object() {"山", "車"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "色") Then
            FASTary = New Object() {"彩", "情", "澤", "系", "調", "狼", "素", "筆", "相", "慾", "紙", "樣", "帶", "料"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "艾") Then
            FASTary = New Object() {"草"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "血") Then
            FASTary = New Object() {"液", "案", "管", "腥", "壓", "跡", "型", "肉", "泊", "統", "緣", "汗", "性", "塊", "親", "糖", "清", "戰"}
            Xx0()
        ElseIf (FAST = "行") Then
            FASTary = New Object() {"動", "為", "政", "情", "業", "駛", "銷", "程", "庫", "列", "車", "人", "使", "經", "竊", "事", "文", "蹤"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "衣") Then
            ' Eighteen entries, from "服" at index 0 to "冠" at index 17.
            FASTary = New Object() {"服", "物", "褲", "著", "櫃", "櫥", "裙", "領", "裳", "袋", "料", "衫", "架", "袖", "缽", "飾", "襟", "冠"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "西") Then
            ' Eighteen entries, from "螺" at index 0 to "南" at index 17.
            FASTary = New Object() {"螺", "方", "德", "部", "瓜", "區", "藏", "湖", "裝", "洋", "北", "元", "亞", "岸", "門", "安", "歐", "南"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "阡") Then
            FASTary = New Object() {"陌"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "串") Then
            ' Six entries, indices 0 to 5. A FAST of 串 has failed every five- and six-stroke test
            ' above before this one matches.
            FASTary = New Object() {"聯", "通", "供", "門", "演", "成"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "亨") Then
            FASTary = New Object() {"利", "通"}
            Xx0()
        ElseIf (FAST = "位") Then
            FASTary = New Object() {"於", "置", "居", "數", "子", "元", "移", "能", "差", "標"}
            Xx0()
        ElseIf (FAST = "住") Then
            FASTary = New Object() {"宅", "處", "戶", "院", "家", "宿", "民", "址", "所", "屋", "持", "房", "者", "診", "慣", "居", "下", "嘴"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "佇") Then
            FASTary = New Object() {"立", "足", "候"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "伴") Then
            FASTary = New Object() {"隨", "侶", "奏", "唱", "舞", "食", "娘"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "佛") Then
            ' Eighteen entries, indices 0 to 17, ending with "塔".
            FASTary = New Object() {"教", "像", "學", "法", "寺", "門", "堂", "經", "家", "陀", "祖", "號", "殿", "國", "典", "頭", "性", "塔"}
            Xx0()
        ElseIf (FAST = "何") Then
            ' Eighteen entries. 何 is itself entry index 0 in the list for 任 and index 1 in the
            ' list for 如.
            FASTary = New Object() {"況", "以", "時", "在", "種", "不", "處", "必", "妨", "故", "嘗", "方", "等", "謂", "苦", "止", "堪", "曾"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "估") Then
            FASTary = New Object() {"計", "算", "價", "量", "測", "單"}
            Xx0()
        ElseIf (FAST = "佐") Then
            FASTary = New Object() {"證", "料", "理"}
            Xx0()
        ElseIf (FAST = "伽") Then
            FASTary = New Object() {"藍"}
            Xx0()
        ElseIf (FAST = "伺") Then
            FASTary = New Object() {"機", "服", "候"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "伸") Then
            FASTary = New Object() {"出", "手", "港", "張", "展", "縮", "入", "冤", "及", "長", "腿", "直", "頭", "開"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "佃") Then
            FASTary = New Object() {"農", "租"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "佔") Then
            ' Nine entries. 佔 also appears at index 4 of the list for 攻, next to the separate
            ' entry "占".
            FASTary = New Object() {"用", "有", "地", "領", "據", "去", "到", "住", "位"}
            Xx0()
        ElseIf (FAST = "似") Then
            FASTary = New Object() {"乎", "的", "地", "是"}
            Xx0()
        ElseIf (FAST = "但") Then
            FASTary = New Object() {"是", "願", "須", "書", "丁", "凡"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "佣") Then
            FASTary = New Object() {"金", "人"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "作") Then
            FASTary = New Object() {"業", "為", "品", "法", "用", "案", "戰", "風", "成", "多", "家", "者", "出", "物", "秀", "好", "證", "價"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "你") Then
            FASTary = New Object() {"們", "我", "老", "等"}
            Xx0()
        ElseIf (FAST = "伯") Then
            FASTary = New Object() {"恩", "仲", "爵", "伯", "父", "母", "樂", "勞"}
            Xx0()
        ElseIf (FAST = "低") Then
            ' Eighteen entries. "估" at index 9, "劣" at index 10 and "沈" at index 14 are all keys
            ' in this method.
            FASTary = New Object() {"迷", "於", "價", "檔", "落", "廉", "溫", "頭", "潮", "估", "劣", "空", "階", "級", "沈", "胸", "分", "下"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "伶") Then
            FASTary = New Object() {"俐"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "佝") Then
            FASTary = New Object() {"僂"}
            Xx0()
        ElseIf (FAST = "佈") Then
            FASTary = New Object() {"置", "局", "達", "滿", "下", "署", "景", "道", "告", "雷", "防", "施", "崗"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "佚") Then
            FASTary = New Object() {"失"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "兌") Then
            FASTary = New Object() {"現", "換", "獎", "款", "付"}
            Xx0()
        ElseIf (FAST = "克") Then
            FASTary = New Object() {"服", "拉", "制", "強", "難", "己", "敵", "復", "勤"}
            Xx0()
        ElseIf (FAST = "免") Then
            FASTary = New Object() {"費", "稅", "除", "於", "得", "職", "疫", "去", "談", "試", "俗", "罰", "役"}
            Xx0()
        ElseIf (FAST = "兵") Then
            ' Eighteen entries, indices 0 to 17. 兵 itself appears in the lists for 甲 and 休.
            FASTary = New Object() {"役", "力", "團", "器", "變", "馬", "符", "家", "工", "營", "士", "源", "災", "科", "種", "丁", "刃", "法"}
            Xx0()
        ElseIf (FAST = "冶") Then
            FASTary = New Object() {"金", "鐵", "煉"}
            Xx0()
        ElseIf (FAST = "冷") Then
            ' Eighteen entries, indices 0 to 17, ending with "媒".
            FASTary = New Object() {"凍", "氣", "卻", "靜", "戰", "清", "淡", "藏", "泉", "漠", "水", "汗", "門", "落", "飲", "暖", "鋒", "媒"}
            Xx0()
        ElseIf (FAST = "別") Then
            ' Twelve entries. "致" at index 2 and "緻" at index 3 are kept as separate strings,
            ' because equality does not merge the two forms.
            FASTary = New Object() {"人", "墅", "致", "緻", "號", "離", "名", "針", "館", "字", "室", "傳"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "判") Then
            FASTary = New Object() {"決", "斷", "刑", "處", "定", "例", "別", "罪", "官"}
            Xx0()
        ElseIf (FAST = "利") Then
            ' Eighteen entries, indices 0 to 17, ending with "便".
            FASTary = New Object() {"用", "率", "益", "潤", "息", "於", "他", "器", "害", "弊", "馬", "誘", "得", "人", "刃", "己", "市", "便"}
            Xx0()
        ElseIf (FAST = "刪") Then
            FASTary = New Object() {"除", "減", "改", "去"}
            Xx0()
        ElseIf (FAST = "劫") Then
            FASTary = New Object() {"機", "匪", "持", "掠", "數", "難", "運", "獄", "去", "營"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "助") Then
            FASTary = New Object() {"益", "理", "長", "陣", "力", "人", "手", "教", "學", "威", "跑", "產", "虐"}
            Xx0()
        ElseIf (FAST = "努") Then
            FASTary = New Object() {"力"}
            Xx0()
        ElseIf (FAST = "匣") Then
            FASTary = New Object() {"式", "子"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "即") Then
            ' Eighteen entries, indices 0 to 17, ending with "今".
            FASTary = New Object() {"將", "可", "使", "日", "已", "為", "時", "刻", "告", "便", "席", "令", "興", "位", "或", "景", "速", "今"}
            Xx0()
        ElseIf (FAST = "卵") Then
            FASTary = New Object() {"石", "巢", "形", "子"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "吝") Then
            FASTary = New Object() {"惜", "嗇"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "吭") Then
            FASTary = New Object() {"聲", "氣"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "吞") Then
            ' Ten entries, indices 0 to 9. "吐" at index 6 is also a key.
            FASTary = New Object() {"噬", "食", "下", "嚥", "併", "聲", "吐", "服", "沒", "到"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "吾") Then
            FASTary = New Object() {"人", "兄", "等", "輩"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "否") Then
            FASTary = New Object() {"則", "認", "決", "定"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "吧") Then
            FASTary = New Object() {"女"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "呆") Then
            FASTary = New Object() {"帳", "板", "滯", "子", "料"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "吳") Then
            FASTary = New Object() {"鳳", "興", "王"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "呈") Then
            FASTary = New Object() {"現", "報", "送", "請", "獻", "給", "文", "交", "上", "露", "閱"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "呂") Then
            FASTary = New Object() {"宋"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "君") Then
            FASTary = New Object() {"子", "主", "王", "權"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "吩") Then
            FASTary = New Object() {"咐"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "告") Then
            ' Eighteen entries. "別" at index 3 is also a key with a twelve-entry list.
            FASTary = New Object() {"訴", "知", "發", "別", "誡", "狀", "示", "急", "貸", "慰", "謝", "假", "白", "終", "密", "成", "退", "辭"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "吹") Then
            ' Eighteen entries, indices 0 to 17, ending with "笛".
            FASTary = New Object() {"起", "襲", "奏", "噓", "管", "向", "進", "拂", "牛", "出", "氣", "捧", "倒", "風", "去", "彈", "動", "笛"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "吻") Then
            FASTary = New Object() {"合"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "吸") Then
            ' Seventeen entries, indices 0 to 16, ending with "住".
            FASTary = New Object() {"食", "引", "收", "毒", "煙", "取", "管", "入", "附", "血", "吮", "水", "氣", "力", "盤", "到", "住"}
            Xx0()
        ElseIf (FAST = "吵") Then
            FASTary = New Object() {"架", "鬧", "雜", "嚷"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "吶") Then
            FASTary = New Object() {"喊"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "吠") Then
            FASTary = New Object() {"聲", "叫"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "吼") Then
            FASTary = New Object() {"叫", "聲"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "吱") Then
            ' Two entries: the key itself at index 0 and "聲" at index 1.
            FASTary = New Object() {"吱", "聲"}
            Xx0()
        ElseIf (FAST = "含") Then
            ' Seventeen entries, indices 0 to 16, ending with "怒".
            FASTary = New Object() {"有", "量", "糊", "蓄", "意", "義", "混", "冤", "淚", "油", "羞", "蘊", "苞", "情", "酸", "恨", "怒"}
            Xx0()
        ElseIf (FAST = "吟") Then
            FASTary = New Object() {"唱", "誦", "遊"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "困") Then
            FASTary = New Object() {"難", "擾", "境", "窘", "惑", "苦", "頓", "局", "乏", "守", "住", "阨", "獸"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "囤") Then
            FASTary = New Object() {"積"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "囫") Then
            FASTary = New Object() {"圇"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "坊") Then
            FASTary = New Object() {"間"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "坑") Then
            FASTary = New Object() {"洞", "人", "道", "殺"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "坍") Then
            FASTary = New Object() {"方", "塌"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "均") Then
            ' Eleven entries, indices 0 to 10. "霑" at index 7 and "沾" at index 10 are distinct
            ' strings held side by side.
            FASTary = New Object() {"可", "衡", "富", "分", "勻", "等", "勢", "霑", "攤", "權", "沾"}
            Xx0()
        ElseIf (FAST = "坎") Then
            FASTary = New Object() {"坷"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "坐") Then
            ' Sixteen entries, indices 0 to 15, ending with "化".
            FASTary = New Object() {"鎮", "視", "牢", "落", "大", "下", "收", "位", "車", "禪", "骨", "到", "標", "墊", "騎", "化"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "壯") Then
            FASTary = New Object() {"觀", "大", "年", "圍", "麗", "碩", "士", "烈", "舉", "志", "盛", "丁", "膽", "實", "健"}
            Xx0()
        ElseIf (FAST = "夾") Then
            FASTary = New Object() {"帶", "克", "雜", "縫", "擊", "住", "層", "道", "攻", "心", "板", "頭", "入", "衣", "角"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "妝") Then
            FASTary = New Object() {"點", "扮"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "妒") Then
            FASTary = New Object() {"意", "嫉", "忌"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "妨") Then
            FASTary = New Object() {"害", "礙"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "妙") Then
            FASTary = New Object() {"方", "計", "手", "齡", "處", "用", "哉", "語", "舞", "麗"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "妖") Then
            FASTary = New Object() {"怪", "邪", "人", "魔", "精", "道", "異"}
            Xx0()
        ElseIf (FAST = "妓") Then
            FASTary = New Object() {"女", "院", "館"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "妊") Then
            FASTary = New Object() {"娠"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "妥") Then
            FASTary = New Object() {"善", "協", "當", "為"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "孝") Then
            FASTary = New Object() {"順", "道", "行", "心", "子", "悌", "敬", "宗", "女", "思", "服", "養", "經", "男", "弟"}
            Xx0()
        ElseIf (FAST = "孜") Then
            FASTary = New Object() {"孜"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "孚") Then
            FASTary = New Object() {"眾"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "完") Then
            ' Sixteen entries, from "成" at index 0 to "人" at index 15.
            FASTary = New Object() {"成", "全", "工", "整", "畢", "善", "美", "備", "好", "稅", "蛋", "婚", "滿", "結", "事", "人"}
            Xx0()
        ElseIf (FAST = "宋") Then
            FASTary = New Object() {"代", "朝", "人", "國", "詞", "瓷"}
            Xx0()
        ElseIf (FAST = "宏") Then
            FASTary = New Object() {"偉", "達", "仁", "觀", "大", "亮", "圖", "富", "願", "業", "儒", "碩"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "局") Then
            FASTary = New Object() {"長", "面", "勢", "部", "外", "限", "數", "促"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "屁") Then
            FASTary = New Object() {"股"}
            Xx0()
        ElseIf (FAST = "尿") Then
            FASTary = New Object() {"液", "道", "素", "酸", "桶", "床"}
            Xx0()
        ElseIf (FAST = "尾") Then
            FASTary = New Object() {"隨", "巴", "聲", "數", "牙", "部", "音"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "岔") Then
            FASTary = New Object() {"路", "口", "道"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "岌") Then
            FASTary = New Object() {"岌"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "巫") Then
            FASTary = New Object() {"師", "婆", "山", "術", "峽", "醫", "          .          ", "                .                ", "                .                ", "清宗"}
            Xx0()
        ElseIf (FAST = "希") Then
            FASTary = New Object() {"望", "臘", "冀", "罕", "奇"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "序") Then
            FASTary = New Object() {"幕", "曲", "號", "列", "文", "言"}
            Xx0()
        ElseIf (FAST = "庇") Then
            FASTary = New Object() {"護", "佑", "蔭"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "床") Then
            ' Nine entries. "舖" at index 2 and "鋪" at index 7 are separate strings, so both stay
            ' in the list.
            FASTary = New Object() {"上", "位", "舖", "單", "沿", "罩", "架", "鋪", "柱"}
            Xx0()
        ElseIf (FAST = "弄") Then
            ' Eighteen entries, indices 0 to 17, ending with "姿".
            FASTary = New Object() {"得", "潮", "到", "髒", "出", "錯", "成", "壞", "好", "瓦", "璋", "權", "倒", "死", "走", "亂", "翻", "姿"}
            Xx0()
        ElseIf (FAST = "弟") Then
            ' Five entries, with the key itself at index 0.
            FASTary = New Object() {"弟", "兄", "子", "妹", "媳"}
            Xx0()
        ElseIf (FAST = "形") Then
            FASTary = New Object() {"成", "象", "式", "容", "勢", "狀", "態", "同", "跡", "體", "像", "貌", "色", "蹤", "影", "骸"}
            Xx0()
        ElseIf (FAST = "彷") Then
            FASTary = New Object() {"彿"}
            Xx0()
        ElseIf (FAST = "役") Then
            FASTary = New Object() {"男", "畢", "使"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "忘") Then
            FASTary = New Object() {"記", "掉", "我", "卻", "懷", "情", "年", "憂", "本"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "忌") Then
            FASTary = New Object() {"諱", "憚", "日"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "志") Then
            FASTary = New Object() {"願", "成", "趣", "於", "業", "士", "氣", "向", "節", "書", "行"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "忍") Then
            FASTary = New Object() {"受", "痛", "耐", "心", "辱", "住", "下", "讓"}
            Xx0()
        ElseIf (FAST = "快") Then
            ' Eighteen entries, indices 0 to 17, ending with "意".
            FASTary = New Object() {"速", "樂", "艇", "感", "車", "報", "捷", "遞", "門", "活", "步", "攻", "慢", "手", "餐", "慰", "照", "意"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "忸") Then
            FASTary = New Object() {"怩"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "戒") Then
            ' Seventeen entries. "菸" at index 3 and "煙" at index 7 are separate strings in the
            ' same list.
            FASTary = New Object() {"嚴", "指", "護", "菸", "備", "除", "心", "煙", "掉", "慎", "懼", "具", "酒", "律", "刀", "賭", "尺"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "我") Then
            FASTary = New Object() {"們", "國", "方", "等", "軍", "倆", "人"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "抄") Then
            FASTary = New Object() {"襲", "錄", "寫", "手"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "抗") Then
            FASTary = New Object() {"議", "爭", "拒", "日", "衡", "戰", "告", "體", "辯", "原", "命", "暴", "敵", "力", "毒", "禦"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "抖") Then
            FASTary = New Object() {"出", "動", "開", "擻"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "技") Then
            FASTary = New Object() {"術", "巧", "藝", "能", "師", "士", "工", "正", "擊", "法", "倆", "癢", "窮"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "扶") Then
            FASTary = New Object() {"助", "養", "植", "持", "梯", "起", "正", "疏", "桑", "手", "搖", "乩", "危", "杖", "靈"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "抉") Then
            FASTary = New Object() {"擇"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "扭") Then
            FASTary = New Object() {"轉", "曲", "送", "打", "力", "傷", "腰", "捏", "緊"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "把") Then
            FASTary = New Object() {"握", "風", "持", "手", "玩", "戲", "柄", "守", "門", "酒", "晤"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "扼") Then
            FASTary = New Object() {"殺", "腕", "要", "死", "住", "阻", "守"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "找") Then
            FASTary = New Object() {"到", "出", "尋", "著", "事", "碴", "遍", "錢", "空"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "批") Then
            FASTary = New Object() {"評", "發", "准", "判", "購", "示", "貨", "閱", "駁", "改", "文", "次", "註", "回", "點"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "扳") Then
            FASTary = New Object() {"手", "成", "機", "開"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "抒") Then
            FASTary = New Object() {"情", "發", "懷"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "扯") Then
            FASTary = New Object() {"鈴", "上", "到", "住", "平", "破", "成", "拉", "掉", "開", "裂", "談"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "折") Then
            ' Eighteen entries, indices 0 to 17, ending with "腰".
            FASTary = New Object() {"扣", "返", "騰", "衝", "衷", "磨", "回", "合", "價", "舊", "斷", "算", "成", "服", "抵", "半", "枝", "腰"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "扮") Then
            FASTary = New Object() {"演", "相", "成", "像", "起", "裝", "作"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "投") Then
            ' Eighteen entries, indices 0 to 17, ending with "靠".
            FASTary = New Object() {"資", "票", "入", "機", "手", "標", "保", "注", "下", "案", "訴", "降", "宿", "身", "擲", "書", "射", "靠"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "抓") Then
            FASTary = New Object() {"住", "到", "起", "緊", "去", "賭", "破", "癢"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "抑") Then
            FASTary = New Object() {"制", "或", "低", "鬱", "是", "止"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "改") Then
            ' Eighteen entries, indices 0 to 17, ending with "編".
            FASTary = New Object() {"善", "革", "變", "為", "進", "選", "建", "造", "制", "小", "良", "裝", "組", "名", "成", "道", "觀", "編"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "攻") Then
            ' Eighteen entries. "佔" at index 4 and "占" at index 10 are both kept, and only 佔 is a
            ' key in this method.
            FASTary = New Object() {"擊", "勢", "下", "堅", "佔", "守", "訐", "打", "克", "讀", "占", "錯", "城", "破", "取", "心", "籃", "陷"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "攸") Then
            FASTary = New Object() {"關"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "旱") Then
            FASTary = New Object() {"災", "地", "田", "船"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "更") Then
            ' Sixteen entries, indices 0 to 15, ending with "年".
            FASTary = New Object() {"為", "加", "新", "改", "換", "動", "名", "正", "深", "生", "易", "替", "迭", "張", "衣", "年"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "束") Then
            FASTary = New Object() {"縛", "手", "裝", "緊", "成", "帶", "腹", "髮"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "李") Then
            FASTary = New Object() {"樹", "子", "白", "淵"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "杏") Then
            FASTary = New Object() {"壇", "仁", "林", "花", "眼", "樹"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "材") Then
            FASTary = New Object() {"料", "質", "略"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "村") Then
            FASTary = New Object() {"民", "長", "里", "落", "人", "莊", "婦", "姑", "子", "舍", "口", "夫"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "杜") Then
            FASTary = New Object() {"絕", "鵑", "甫", "撰", "塞", "威", "南"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "杞") Then
            FASTary = New Object() {"人"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "杉") Then
            FASTary = New Object() {"林", "木"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "杠") Then
            FASTary = New Object() {"子"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "步") Then
            FASTary = New Object() {"驟", "道", "調", "槍", "伐", "行", "兵", "履", "子"}
            Xx0()
        ElseIf (FAST = "每") Then
            ' Five entries, with the key itself at index 2.
            FASTary = New Object() {"月", "隔", "每", "晚", "季"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "求") Then
            ' Eighteen entries, indices 0 to 17, ending with "知".
            FASTary = New Object() {"助", "援", "診", "救", "學", "職", "證", "償", "售", "才", "取", "得", "新", "全", "情", "生", "見", "知"}
            Xx0()
        ElseIf (FAST = "沙") Then
            ' Eighteen entries. "石" at index 12 is a five-stroke key near the top of the chain.
            FASTary = New Object() {"鹿", "漠", "灘", "發", "龍", "拉", "盤", "田", "啞", "門", "洲", "丘", "石", "茶", "土", "場", "林", "堆"}
            Xx0()
            Exit Sub
        ElseIf (FAST = "沈") Then
            ' 沈 is the last key tested. A FAST of 沈 must fail every comparison above before it
            ' matches here, and any value that fails this test as well goes to X3. Its list has 18
            ' entries, indices 0 to 17.
            FASTary = New Object() {"重", "寂", "默", "迷", "沒", "澱", "積", "痛", "悶", "睡", "著", "浸", "痾", "淪", "船", "靜", "醉", "思"}
            ' The branches are exclusive, and the Else catches every value no key matched. One
            ' call to X2 therefore runs exactly one of Xx5, Xx12, Xx13, Xx0 or X3, never two.
            Xx0()

        Else
            ' Only reached when FAST matched none of the keys above, so an unknown character is
            ' compared against every key before X3 runs. This path never assigns FASTary, so
            ' FASTary still holds whatever an earlier call stored in it.
            X3()
        End If
    End Sub

End Class

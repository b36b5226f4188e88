' Selects a fixed list of follow-up strings for the current value of FAST. X5 compares FAST
' against a long chain of single-character keys. On the first match it replaces FASTary with that
' key's array, calls Xx0 and returns at once. When no key matches, control passes to X6, so X5
' hands any unmatched value onward. FAST and FASTary are shared form state: X5 reads the first and
' writes the second, and Xx0 is only reached after FASTary has been set for the matched key.
Imports System.Runtime.InteropServices.Marshal

Partial Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Takes no parameters and returns nothing, so callers must set FAST before calling it. Its
    ''' only visible effects are the new FASTary and the call to Xx0 or X6. The 142 arms are tested
    ''' from top to bottom, and each ends in Exit Sub. So at most one array is assigned per call,
    ''' and Xx0 and X6 never both run in the same call. A value absent from the chain costs 142
    ''' comparisons before X6 is reached.
    ''' </summary>
    Public Sub X5()
        ' The test compares the whole value of FAST, not a prefix. A two-character value such as
        ' "拖鞋" therefore matches no arm, even though it begins with this key, and falls through to
        ' X6.
        If FAST = "拖" Then
            ' Each call builds a new array, so FASTary never shares an array with an earlier call,
            ' and a reference taken to the old array keeps the old contents. The arrays are typed
            ' Object(), so each element is a String held as Object and needs a conversion wherever
            ' it is used as a String.
            FASTary = New Object() {"延", "車", "累", "鞋", "網", "垮", "拉", "長", "欠", "船", "走", "曳", "住", "來", "沓", "帶"}
            ' Xx0 is called only after FASTary has been replaced. It therefore sees the list for
            ' the key just matched rather than one left over from an earlier call.
            Xx0()
            ' This Exit Sub keeps X6 from running for a matched key. Without it, execution would
            ' continue past End If to the X6 call at the end of the method.
            Exit Sub
        ElseIf FAST = "拆" Then
            FASTary = New Object() {"除", "掉", "卸", "下", "夥", "開", "散", "封", "穿", "解", "毀", "去", "洗", "閱", "字"}
            Xx0()
            Exit Sub
        ElseIf FAST = "抬" Then
            ' An entry is not tied to one key. "走" appears in the list for "拖" and again here, so
            ' the same string can reach Xx0 from different FAST values.
            FASTary = New Object() {"頭", "轎", "高", "出", "起", "走", "愛", "價", "槓", "舉"}
            Xx0()
            Exit Sub
        ElseIf FAST = "放" Then
            FASTary = New Object() {"棄", "款", "寬", "置", "大", "心", "下", "鬆", "水", "出", "假", "映", "火", "入", "行", "過", "手", "學"}
            Xx0()
            Exit Sub
        ElseIf FAST = "斧" Then
            ' A key may map to a single entry. With FAST = "斧", FASTary has length 1 and its only
            ' element sits at index 0, so code that reads the array cannot assume it holds more
            ' than one choice.
            FASTary = New Object() {"頭"}
            Xx0()
            Exit Sub
        ElseIf FAST = "於" Then
            FASTary = New Object() {"是", "此", "今", "斯"}
            Xx0()
            Exit Sub
        ElseIf FAST = "旺" Then
            FASTary = New Object() {"季", "盛", "月", "市", "地"}
            Xx0()
            Exit Sub
        ElseIf FAST = "昔" Then
            FASTary = New Object() {"日", "時", "年"}
            Xx0()
            Exit Sub
        ElseIf FAST = "易" Then
            FASTary = New Object() {"於", "人", "懂", "經", "位", "學", "水", "貨", "手", "姓", "讀", "傳"}
            Xx0()
            Exit Sub
        ElseIf FAST = "昌" Then
            FASTary = New Object() {"明", "盛", "隆", "都", "吉"}
            Xx0()
            Exit Sub
        ElseIf FAST = "昆" Then
            FASTary = New Object() {"明", "蟲", "陽", "仲", "曲"}
            Xx0()
            Exit Sub
        ElseIf FAST = "昂" Then
            FASTary = New Object() {"貴", "揚", "首", "然"}
            Xx0()
            Exit Sub
        ElseIf FAST = "明" Then
            ' An entry can repeat the key itself. The list for "明" contains "明", and the lists for
            ' "欣", "沾", "沸", "炎", "泡", "泛", "虎" and "亭" do the same. The array is therefore not
            ' limited to characters that differ from FAST.
            FASTary = New Object() {"年", "顯", "確", "天", "白", "德", "星", "知", "朗", "日", "牌", "說", "文", "訂", "達", "明", "智", "瞭"}
            Xx0()
            Exit Sub
        ElseIf FAST = "昏" Then
            FASTary = New Object() {"迷", "倒", "暗", "睡", "厥", "沈", "黃", "沉", "庸", "君", "花", "眩"}
            Xx0()
            Exit Sub
        ElseIf FAST = "昇" Then
            FASTary = New Object() {"華", "起", "平", "降", "空"}
            Xx0()
            Exit Sub
        ElseIf FAST = "服" Then
            FASTary = New Object() {"務", "飾", "裝", "刑", "用", "役", "從", "藥", "氣", "勤", "食", "侍", "毒", "下", "膺", "輸", "人", "滿"}
            Xx0()
            Exit Sub
        ElseIf FAST = "朋" Then
            FASTary = New Object() {"友", "馳", "黨", "輩"}
            Xx0()
            Exit Sub
        ElseIf FAST = "杭" Then
            ' Worked example: with FAST = "杭", the first seventeen tests fail and this one
            ' succeeds. FASTary becomes a one-element array holding "州", Xx0 runs, and the method
            ' returns without reaching X6.
            FASTary = New Object() {"州"}
            Xx0()
            Exit Sub
        ElseIf FAST = "枋" Then
            FASTary = New Object() {"寮", "山"}
            Xx0()
            Exit Sub
        ElseIf FAST = "枕" Then
            FASTary = New Object() {"頭", "藉", "木"}
            Xx0()
            Exit Sub
        ElseIf FAST = "東" Then
            ' List sizes vary widely, from one entry for "杭" to eighteen here for "東". Anything
            ' reading FASTary has to use its actual length rather than a fixed count.
            FASTary = New Object() {"西", "京", "勢", "歐", "港", "方", "部", "區", "德", "石", "門", "南", "北", "山", "亞", "海", "華", "瀛"}
            Xx0()
            Exit Sub
        ElseIf FAST = "果" Then
            FASTary = New Object() {"然", "菜", "真", "園", "實", "樹", "汁", "子", "盤", "斷", "皮", "肉", "嶺", "報", "仁", "糖", "腹", "核"}
            Xx0()
            Exit Sub
        ElseIf FAST = "杳" Then
            ' Entries are not always one character. For "杳" the second element is a
            ' three-character string. "沽", "虱" and "邱" also carry multi-character entries, so each
            ' element must be handled as a string of any length.
            FASTary = New Object() {"然", "無音訊"}
            Xx0()
            Exit Sub
        ElseIf FAST = "枇" Then
            FASTary = New Object() {"杷"}
            Xx0()
            Exit Sub
        ElseIf FAST = "枝" Then
            FASTary = New Object() {"節", "葉", "幹", "頭", "椏", "條", "梗", "子"}
            Xx0()
            Exit Sub
        ElseIf FAST = "林" Then
            FASTary = New Object() {"園", "口", "地", "立", "木", "森", "區", "內", "務", "班", "子", "邊", "業", "場", "肯", "間", "產", "蔭"}
            Xx0()
            Exit Sub
        ElseIf FAST = "杯" Then
            FASTary = New Object() {"葛", "子"}
            Xx0()
            Exit Sub
        ElseIf FAST = "板" Then
            FASTary = New Object() {"橋", "凳", "車", "材", "起", "兒", "球", "蕩", "子", "畫", "斧", "本"}
            Xx0()
            Exit Sub
        ElseIf FAST = "枉" Then
            FASTary = New Object() {"法", "然", "費", "死"}
            Xx0()
            Exit Sub
        ElseIf FAST = "松" Then
            FASTary = New Object() {"山", "江", "柏", "林", "樹", "竹", "木", "濤", "鼠", "仁", "子", "枝", "果", "香", "煙", "雞"}
            Xx0()
            Exit Sub
        ElseIf FAST = "析" Then
            FASTary = New Object() {"出"}
            Xx0()
            Exit Sub
        ElseIf FAST = "杵" Then
            FASTary = New Object() {"臼"}
            Xx0()
            Exit Sub
        ElseIf FAST = "枚" Then
            FASTary = New Object() {"舉"}
            Xx0()
            Exit Sub
        ElseIf FAST = "欣" Then
            FASTary = New Object() {"賞", "慰", "欣", "然", "喜", "榮", "逢", "悅", "羨"}
            Xx0()
            Exit Sub
        ElseIf FAST = "武" Then
            FASTary = New Object() {"器", "力", "裝", "士", "漢", "術", "陵", "昌", "俠", "林", "打", "行", "功", "官", "生", "斷", "學", "夫"}
            Xx0()
            Exit Sub
        ElseIf FAST = "歧" Then
            FASTary = New Object() {"見", "視", "異", "途", "路", "出"}
            Xx0()
            Exit Sub
        ElseIf FAST = "泣" Then
            FASTary = New Object() {"血", "然"}
            Xx0()
            Exit Sub
        ElseIf FAST = "注" Then
            FASTary = New Object() {"意", "射", "重", "目", "入", "視", "定", "音", "滿", "釋", "心", "腳", "解"}
            Xx0()
            Exit Sub
        ElseIf FAST = "泳" Then
            FASTary = New Object() {"裝", "池", "將"}
            Xx0()
            Exit Sub
        ElseIf FAST = "泌" Then
            FASTary = New Object() {"尿"}
            Xx0()
            Exit Sub
        ElseIf FAST = "泥" Then
            FASTary = New Object() {"土", "濘", "漿", "沙", "沼", "淖", "巴", "鰍", "灰", "污", "塑", "工", "塘", "人", "磚", "坑", "板", "壁"}
            Xx0()
            Exit Sub
        ElseIf FAST = "河" Then
            FASTary = New Object() {"川", "床", "道", "流", "水", "堤", "濱", "南", "山", "北", "面", "畔", "谷", "岸", "東", "系", "豚", "內"}
            Xx0()
            Exit Sub
        ElseIf FAST = "沽" Then
            ' For "沽" the array holds exactly one element, a three-character string, so the whole
            ' follow-up arrives as a single item at index 0 rather than as separate characters.
            FASTary = New Object() {"名釣譽"}
            Xx0()
            Exit Sub
        ElseIf FAST = "沾" Then
            FASTary = New Object() {"染", "上", "沾", "水", "濕", "光", "粘", "溼", "污", "汙"}
            Xx0()
            Exit Sub
        ElseIf FAST = "沼" Then
            FASTary = New Object() {"氣", "澤"}
            Xx0()
            Exit Sub
        ElseIf FAST = "波" Then
            FASTary = New Object() {"及", "動", "蘭", "折", "浪", "斯", "濤", "昂", "爾", "瀾", "國", "光", "幅", "羅", "長", "谷", "紋", "速"}
            Xx0()
            Exit Sub
        ElseIf FAST = "法" Then
            FASTary = New Object() {"律", "令", "辦", "國", "院", "案", "官", "庭", "規", "人", "定", "制", "治", "醫", "師", "警", "則", "務"}
            Xx0()
            Exit Sub
        ElseIf FAST = "沸" Then
            FASTary = New Object() {"騰", "點", "水", "沸"}
            Xx0()
            Exit Sub
        ElseIf FAST = "油" Then
            FASTary = New Object() {"價", "畫", "田", "漆", "庫", "料", "輪", "壓", "脂", "桶", "井", "車", "管", "門", "泥", "廠", "污", "炸"}
            Xx0()
            Exit Sub
        ElseIf FAST = "況" Then
            FASTary = New Object() {"且"}
            Xx0()
            Exit Sub
        ElseIf FAST = "沮" Then
            FASTary = New Object() {"喪"}
            Xx0()
            Exit Sub
        ElseIf FAST = "泱" Then
            ' The list for "泱" consists solely of the key. "爸" and "芸" follow the same pattern, so
            ' for these three keys FASTary(0) equals FAST.
            FASTary = New Object() {"泱"}
            Xx0()
            Exit Sub
        ElseIf FAST = "沿" Then
            FASTary = New Object() {"海", "途", "線", "岸", "路", "襲", "街", "革", "河", "習"}
            Xx0()
            Exit Sub
        ElseIf FAST = "治" Then
            FASTary = New Object() {"安", "療", "本", "標", "理", "罪", "國", "病", "權", "癒", "喪", "學", "平", "好", "水", "績", "世", "裝"}
            Xx0()
            Exit Sub
        ElseIf FAST = "泡" Then
            FASTary = New Object() {"沫", "湯", "茶", "影", "麵", "泡", "上", "菜", "疹", "狀"}
            Xx0()
            Exit Sub
        ElseIf FAST = "泛" Then
            FASTary = New Object() {"舟", "起", "紅", "指", "泛", "美", "稱"}
            Xx0()
            Exit Sub
        ElseIf FAST = "泊" Then
            FASTary = New Object() {"船"}
            Xx0()
            Exit Sub
        ElseIf FAST = "泯" Then
            FASTary = New Object() {"滅", "沒"}
            Xx0()
            Exit Sub
        ElseIf FAST = "炎" Then
            FASTary = New Object() {"熱", "夏", "炎", "涼", "陽", "症", "帝"}
            Xx0()
            Exit Sub
        ElseIf FAST = "炒" Then
            FASTary = New Object() {"作", "飯", "蛋"}
            Xx0()
            Exit Sub
        ElseIf FAST = "炊" Then
            FASTary = New Object() {"具", "煙", "事"}
            Xx0()
            Exit Sub
        ElseIf FAST = "炙" Then
            FASTary = New Object() {"手", "熱"}
            Xx0()
            Exit Sub
        ElseIf FAST = "爬" Then
            FASTary = New Object() {"上", "山", "升", "出", "下", "牆", "行", "高"}
            Xx0()
            Exit Sub
        ElseIf FAST = "爭" Then
            FASTary = New Object() {"取", "議", "執", "相", "奪", "論", "吵", "辯", "端", "光", "氣", "權", "鬥", "霸", "先", "產", "逐", "利"}
            Xx0()
            Exit Sub
        ElseIf FAST = "爸" Then
            FASTary = New Object() {"爸"}
            Xx0()
            Exit Sub
        ElseIf FAST = "版" Then
            FASTary = New Object() {"本", "權", "畫", "面", "圖", "稅", "模"}
            Xx0()
            Exit Sub
        ElseIf FAST = "牧" Then
            FASTary = New Object() {"場", "師", "草", "地", "業", "童", "民", "人", "歌", "群", "羊", "牛", "笛"}
            Xx0()
            Exit Sub
        ElseIf FAST = "物" Then
            FASTary = New Object() {"價", "品", "質", "資", "理", "力", "類", "料", "色", "種", "件", "證", "體", "產", "語", "慾", "象", "化"}
            Xx0()
            Exit Sub
        ElseIf FAST = "狀" Then
            FASTary = New Object() {"況", "態", "元", "紙", "子"}
            Xx0()
            Exit Sub
        ElseIf FAST = "狎" Then
            FASTary = New Object() {"妓"}
            Xx0()
            Exit Sub
        ElseIf FAST = "狙" Then
            FASTary = New Object() {"擊"}
            Xx0()
            Exit Sub
        ElseIf FAST = "狗" Then
            FASTary = New Object() {"肉", "吠", "熊", "食", "頭", "才", "腿", "竇", "命", "屁", "輩"}
            Xx0()
            Exit Sub
        ElseIf FAST = "狐" Then
            FASTary = New Object() {"臭", "疑", "狸"}
            Xx0()
            Exit Sub
        ElseIf FAST = "玩" Then
            ' Keys are grouped only by where their arm sits in the chain. Adding a new key means
            ' inserting another ElseIf arm that assigns its array, calls Xx0 and exits. Leaving
            ' out any of those three steps changes what the caller observes for that key.
            FASTary = New Object() {"具", "笑", "耍", "味", "弄", "樂", "法", "偶", "火", "賞", "意", "票", "藝", "物", "厭", "世"}
            Xx0()
            Exit Sub
        ElseIf FAST = "玫" Then
            FASTary = New Object() {"瑰"}
            Xx0()
            Exit Sub
        ElseIf FAST = "疝" Then
            FASTary = New Object() {"氣"}
            Xx0()
            Exit Sub
        ElseIf FAST = "疙" Then
            FASTary = New Object() {"瘩"}
            Xx0()
            Exit Sub
        ElseIf FAST = "的" Then
            FASTary = New Object() {"話", "確", "當"}
            Xx0()
            Exit Sub
        ElseIf FAST = "盲" Then
            FASTary = New Object() {"目", "人", "點", "生", "從", "腸", "者", "啞"}
            Xx0()
            Exit Sub
        ElseIf FAST = "直" Then
            FASTary = New Object() {"接", "到", "線", "升", "飛", "徑", "撥", "覺", "屬", "通", "達", "落", "立", "言", "系", "說", "流", "轄"}
            Xx0()
            Exit Sub
        ElseIf FAST = "知" Then
            FASTary = New Object() {"道", "名", "識", "情", "悉", "會", "性", "曉", "本", "覺", "己", "心", "音", "能", "縣", "足", "恥", "交"}
            Xx0()
            Exit Sub
        ElseIf FAST = "矽" Then
            FASTary = New Object() {"谷", "藻", "質", "砂"}
            Xx0()
            Exit Sub
        ElseIf FAST = "社" Then
            FASTary = New Object() {"會", "區", "團", "工", "子", "頭", "論", "長", "教", "員", "交", "寮", "務", "隊", "稷", "友", "址"}
            Xx0()
            Exit Sub
        ElseIf FAST = "祀" Then
            FASTary = New Object() {"神", "奉"}
            Xx0()
            Exit Sub
        ElseIf FAST = "秉" Then
            FASTary = New Object() {"持", "公", "直"}
            Xx0()
            Exit Sub
        ElseIf FAST = "空" Then
            FASTary = New Object() {"間", "氣", "軍", "中", "頭", "地", "前", "調", "運", "檔", "屋", "白", "瓶", "手", "襲", "難", "降", "談"}
            Xx0()
            Exit Sub
        ElseIf FAST = "穹" Then
            FASTary = New Object() {"蒼"}
            Xx0()
            Exit Sub
        ElseIf FAST = "糾" Then
            FASTary = New Object() {"紛", "正", "纏", "葛", "結", "察", "眾", "舉", "彈", "合"}
            Xx0()
            Exit Sub
        ElseIf FAST = "罔" Then
            FASTary = New Object() {"效"}
            Xx0()
            Exit Sub
        ElseIf FAST = "肺" Then
            FASTary = New Object() {"部", "癌", "炎", "臟", "病", "腑", "腸", "脹", "癆"}
            Xx0()
            Exit Sub
        ElseIf FAST = "肥" Then
            FASTary = New Object() {"料", "胖", "皂", "沃", "大", "肉", "碩", "水", "缺", "厚", "美", "膩", "瘦"}
            Xx0()
            Exit Sub
        ElseIf FAST = "肢" Then
            FASTary = New Object() {"體"}
            Xx0()
            Exit Sub
        ElseIf FAST = "股" Then
            FASTary = New Object() {"市", "票", "價", "東", "利", "權", "份", "長", "本", "息", "金", "分", "員", "資", "骨", "子"}
            Xx0()
            Exit Sub
        ElseIf FAST = "肩" Then
            FASTary = New Object() {"負", "膀", "上", "頭", "胛", "起"}
            Xx0()
            Exit Sub
        ElseIf FAST = "肴" Then
            FASTary = New Object() {"饌"}
            Xx0()
            Exit Sub
        ElseIf FAST = "肯" Then
            FASTary = New Object() {"定", "亞"}
            Xx0()
            Exit Sub
        ElseIf FAST = "臥" Then
            FASTary = New Object() {"室", "房", "病", "姿", "床", "倒", "榻", "遊", "底"}
            Xx0()
            Exit Sub
        ElseIf FAST = "舍" Then
            FASTary = New Object() {"利", "監", "弟"}
            Xx0()
            Exit Sub
        ElseIf FAST = "芳" Then
            FASTary = New Object() {"苑", "鄰", "香", "心", "齡", "訊", "草", "華", "蹤", "魂", "名"}
            Xx0()
            Exit Sub
        ElseIf FAST = "芝" Then
            FASTary = New Object() {"麻", "城", "蘭"}
            Xx0()
            Exit Sub
        ElseIf FAST = "芙" Then
            FASTary = New Object() {"蓉"}
            Xx0()
            Exit Sub
        ElseIf FAST = "芭" Then
            FASTary = New Object() {"蕾", "樂"}
            Xx0()
            Exit Sub
        ElseIf FAST = "芹" Then
            FASTary = New Object() {"菜"}
            Xx0()
            Exit Sub
        ElseIf FAST = "花" Then
            FASTary = New Object() {"蓮", "費", "卉", "園", "錢", "用", "生", "旗", "車", "市", "壇", "上", "招", "在", "式", "木", "色", "朵"}
            Xx0()
            Exit Sub
        ElseIf FAST = "芬" Then
            FASTary = New Object() {"蘭", "園", "芳"}
            Xx0()
            Exit Sub
        ElseIf FAST = "芥" Then
            FASTary = New Object() {"蒂", "菜", "末", "子"}
            Xx0()
            Exit Sub
        ElseIf FAST = "芸" Then
            FASTary = New Object() {"芸"}
            Xx0()
            Exit Sub
        ElseIf FAST = "虎" Then
            FASTary = New Object() {"尾", "口", "虎", "將", "牙", "穴", "子", "嘯", "林", "紋", "威", "符", "皮"}
            Xx0()
            Exit Sub
        ElseIf FAST = "虱" Then
            ' As with "杳", the single entry for "虱" is longer than one character. Splitting
            ' FASTary elements into characters would turn this one choice into two.
            FASTary = New Object() {"目魚"}
            Xx0()
            Exit Sub
        ElseIf FAST = "初" Then
            FASTary = New Object() {"步", "選", "期", "審", "級", "賽", "一", "衷", "犯", "中", "時", "稿", "試", "生", "階", "戀", "夏", "學"}
            Xx0()
            Exit Sub
        ElseIf FAST = "表" Then
            FASTary = New Object() {"示", "現", "演", "達", "決", "明", "揚", "面", "情", "態", "格", "露", "徵", "率", "象", "彰", "白", "皮"}
            Xx0()
            Exit Sub
        ElseIf FAST = "軋" Then
            FASTary = New Object() {"平", "戲", "軋", "死", "入"}
            Xx0()
            Exit Sub
        ElseIf FAST = "迎" Then
            FASTary = New Object() {"接", "合", "戰", "面", "春", "娶", "新", "親", "風", "頭", "上", "擊", "敵", "候"}
            Xx0()
            Exit Sub
        ElseIf FAST = "返" Then
            FASTary = New Object() {"回", "國", "台", "鄉", "航", "抵", "校", "程", "照"}
            Xx0()
            Exit Sub
        ElseIf FAST = "近" Then
            FASTary = New Object() {"日", "期", "來", "年", "代", "因", "海", "郊", "乎", "似", "視", "況", "作", "親", "於", "利", "路", "鄰"}
            Xx0()
            Exit Sub
        ElseIf FAST = "邵" Then
            FASTary = New Object() {"氏"}
            Xx0()
            Exit Sub
        ElseIf FAST = "邱" Then
            ' The single entry for "邱" is a two-character string, again showing that an element's
            ' length says nothing about how many entries a list holds.
            FASTary = New Object() {"吉爾"}
            Xx0()
            Exit Sub
        ElseIf FAST = "采" Then
            FASTary = New Object() {"聲"}
            Xx0()
            Exit Sub
        ElseIf FAST = "金" Then
            FASTary = New Object() {"融", "額", "錢", "門", "牌", "屬", "飾", "龍", "山", "馬", "城", "價", "華", "庫", "蘭", "色", "石", "光"}
            Xx0()
            Exit Sub
        ElseIf FAST = "長" Then
            FASTary = New Object() {"期", "榮", "達", "江", "官", "久", "大", "遠", "年", "壽", "程", "春", "度", "龍", "青", "途", "短", "子"}
            Xx0()
            Exit Sub
        ElseIf FAST = "門" Then
            FASTary = New Object() {"診", "窗", "票", "市", "檻", "神", "路", "戶", "面", "人", "牌", "禁", "鈴", "板", "柱", "徒", "道", "廊"}
            Xx0()
            Exit Sub
        ElseIf FAST = "阜" Then
            FASTary = New Object() {"康"}
            Xx0()
            Exit Sub
        ElseIf FAST = "陀" Then
            FASTary = New Object() {"螺"}
            Xx0()
            Exit Sub
        ElseIf FAST = "阿" Then
            FASTary = New Object() {"貓", "拉", "公", "伯", "婆", "姨", "媽", "狗", "寶", "母", "爸", "叔"}
            Xx0()
            Exit Sub
        ElseIf FAST = "阻" Then
            FASTary = New Object() {"止", "礙", "力", "撓", "塞", "擋", "擾", "隔", "斷", "攔", "絕", "滯", "遏"}
            Xx0()
            Exit Sub
        ElseIf FAST = "附" Then
            FASTary = New Object() {"近", "加", "設", "帶", "屬", "表", "有", "和", "上", "小", "議", "件", "中", "錄", "庸", "著", "圖", "會"}
            Xx0()
            Exit Sub
        ElseIf FAST = "雨" Then
            FASTary = New Object() {"水", "季", "衣", "天", "傘", "量", "勢", "林", "點", "棚", "聲", "具", "雪", "絲", "鞋", "滴"}
            Xx0()
            Exit Sub
        ElseIf FAST = "青" Then
            FASTary = New Object() {"年", "睞", "春", "果", "山", "商", "棒", "蛙", "草", "菜", "島", "海", "雲", "翠", "田", "椒", "銅", "苔"}
            Xx0()
            Exit Sub
        ElseIf FAST = "非" Then
            FASTary = New Object() {"常", "法", "洲", "但", "凡", "議", "得", "禮", "人", "也", "核", "難", "分", "類"}
            Xx0()
            Exit Sub
        ElseIf FAST = "亟" Then
            ' The keys follow no sorted order; "亟" comes after "非", for example. A new key can go
            ' anywhere in the chain. If a key already present were added a second time, the later
            ' arm could never run, because the earlier arm exits first.
            FASTary = New Object() {"待", "需", "欲"}
            Xx0()
            Exit Sub
        ElseIf FAST = "亭" Then
            FASTary = New Object() {"台", "亭"}
            Xx0()
            Exit Sub
        ElseIf FAST = "亮" Then
            FASTary = New Object() {"麗", "相", "起", "票", "光", "度", "片", "節", "話"}
            Xx0()
            Exit Sub
        ElseIf FAST = "信" Then
            FASTary = New Object() {"心", "義", "用", "徒", "託", "任", "仰", "函", "賴", "念", "服", "譽", "號", "件", "封", "箱", "息", "守"}
            Xx0()
            Exit Sub
        ElseIf FAST = "侵" Then
            FASTary = New Object() {"入", "占", "略", "害", "犯", "佔", "襲", "蝕", "吞", "擾", "凌", "奪"}
            Xx0()
            Exit Sub
        ElseIf FAST = "侯" Then
            FASTary = New Object() {"爵", "門"}
            Xx0()
            Exit Sub
        ElseIf FAST = "便" Then
            ' Long lists such as this one are replaced as a whole. Nothing from a previous FASTary
            ' is merged in, so after a match the array holds exactly the entries written in this
            ' arm.
            FASTary = New Object() {"宜", "利", "是", "當", "於", "捷", "民", "有", "衣", "道", "橋", "車", "服", "秘", "帽", "餐", "裝", "祕"}
            Xx0()
            Exit Sub
        ElseIf FAST = "俠" Then
            FASTary = New Object() {"客", "義", "女"}
            Xx0()
            Exit Sub
        ElseIf FAST = "俏" Then
            FASTary = New Object() {"麗", "皮"}
            Xx0()
            Exit Sub
        ElseIf FAST = "保" Then
            FASTary = New Object() {"護", "障", "險", "證", "留", "持", "守", "育", "安", "存", "養", "費", "全", "管", "健", "有", "送", "母"}
            Xx0()
            Exit Sub
        ElseIf FAST = "促" Then
            FASTary = New Object() {"進", "銷", "使", "成", "請", "膝", "狹"}
            Xx0()
            Exit Sub
        ElseIf FAST = "俘" Then
            FASTary = New Object() {"虜", "獲"}
            Xx0()
            Exit Sub
        ElseIf FAST = "俊" Then
            FASTary = New Object() {"傑", "秀", "材", "俏", "美", "逸"}
            Xx0()
            Exit Sub
        End If
        ' Reached only when FAST equals none of the 142 keys above, for example an empty string or
        ' "拖鞋". On this path FASTary is not assigned and Xx0 is not called, so X6 starts with
        ' FASTary still holding whatever an earlier call left in it.
        X6()
    End Sub
End Class

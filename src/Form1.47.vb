Imports System
Imports System.IO.Stream
Imports System.Media
Imports System.Security.Cryptography


Imports System.IO.File
Imports System.IO.Directory
Imports System.IO.Path
Imports System.IO.StreamReader
Imports System.Xml.XPath
Imports System.Xml.Serialization
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

 ''' <summary>
 ''' X19 is one step in a chain of lookups. If FAST equals one of the characters below, FASTary gets
 ''' the strings offered after it and Xx0 is called. Any other value, including an unset FAST, is
 ''' handed to X20 unchanged.
 ''' </summary>
 Public Sub X19()
 ' Branches are tested from top to bottom and the first match wins, so a character added again
 ' further down would never be reached. Each key appears only once in this block.
 If FAST = "豬" Then
 ' Every matching branch assigns FASTary and then calls Xx0, which takes no arguments. Each list
 ' is an Object array of strings with 1 to 18 entries, kept in the order written.
 FASTary = New Object() {"肉", "油", "舍", "仔", "頭", "皮", "哥", "腳", "兒", "肝", "肚", "腰", "血", "圈"}
 ' FASTary is assigned before Xx0 runs, so during that call it holds the 14 entries for 豬, with
 ' index 0 being 肉 and index 13 being 圈. Swapping the two lines would let Xx0 run while FASTary
 ' still held the previous list.
 Xx0()

 ElseIf FAST = "賠" Then
 ' 賠 and 賭 both list 錢 and 本. Each list is its own array literal, so one entry can appear under
 ' many keys, and editing one list leaves the others unchanged.
 FASTary = New Object() {"償", "錢", "本", "款", "罪", "光"}
 Xx0()

 ElseIf FAST = "賞" Then
 ' New Object() builds a fresh array on every pass. Changes made to FASTary's elements after this
 ' point do not carry over to the next time 賞 matches, because the branch builds the list again.
 FASTary = New Object() {"月", "識", "金", "賜", "玩", "給", "罰", "錢", "心"}
 Xx0()

 ElseIf FAST = "賦" Then
 ' The elements are typed Object, not String. Under Option Strict On, code that reads an entry as
 ' text needs an explicit conversion, for example CStr(FASTary(0)), which gives 予 here.
 FASTary = New Object() {"予", "稅", "閒", "與", "有", "歸", "詩"}
 Xx0()

 ElseIf FAST = "賤" Then
 FASTary = New Object() {"賣", "人", "業", "妾"}
 Xx0()

 ElseIf FAST = "賬" Then
 ' A one-entry list is still an array and not a bare string. For 賬, FASTary.Length is 1 and UBound
 ' is 0, so a loop from 0 to UBound reads only 目.
 FASTary = New Object() {"目"}
 Xx0()

 ElseIf FAST = "賭" Then
 ' With 17 entries, the valid indexes for 賭 run from 0 to 16. FASTary(16) is 本, and FASTary(17)
 ' would be out of range.
 FASTary = New Object() {"博", "場", "客", "徒", "債", "具", "注", "局", "法", "馬", "輸", "友", "氣", "贏", "帳", "錢", "本"}
 Xx0()

 ElseIf FAST = "賢" Then
 FASTary = New Object() {"達", "明", "士", "淑", "慧", "德", "孝", "良", "人", "才", "妻", "能"}
 Xx0()

 ElseIf FAST = "賣" Then
 ' 賣 has 18 entries, the largest size in this block. 輪, 震, 養, 學, 戰, 整, 機 and others share that
 ' size, and no list here is longer.
 FASTary = New Object() {"出", "給", "座", "到", "力", "方", "淫", "掉", "價", "完", "主", "錢", "命", "身", "弄", "光", "斷", "藝"}
 Xx0()

 ElseIf FAST = "賜" Then
 FASTary = New Object() {"給", "予", "福", "死", "與", "姓", "教"}
 Xx0()

 ElseIf FAST = "質" Then
 ' 質 offers 樸, which is also a key further down. If FAST later holds 樸, that branch gives 實, 素 and
 ' 拙.
 FASTary = New Object() {"詢", "疑", "問", "押", "料", "量", "地", "變", "樸", "素", "子", "數"}
 Xx0()

 ElseIf FAST = "趣" Then
 FASTary = New Object() {"味", "事", "聞"}
 Xx0()

 ElseIf FAST = "踐" Then
 FASTary = New Object() {"踏", "履"}
 Xx0()

 ElseIf FAST = "踝" Then
 FASTary = New Object() {"骨"}
 Xx0()

 ElseIf FAST = "踢" Then
 FASTary = New Object() {"到", "球", "腳", "開", "倒"}
 Xx0()

 ElseIf FAST = "踏" Then
 ' 踏 offers 踩, and the 踩 branch just below offers 踏 back, so these two keys refer to each other.
 FASTary = New Object() {"入", "出", "上", "實", "青", "步", "板", "勘", "到", "錯", "踩", "腳", "過"}
 Xx0()

 ElseIf FAST = "踩" Then
 FASTary = New Object() {"踏", "入"}
 Xx0()

 ElseIf FAST = "踟" Then
 FASTary = New Object() {"躕"}
 ' FAST must equal the single character 踟 to match here. A longer value such as 踟躕 matches no
 ' branch in this block and goes to X20.
 Xx0()

 ElseIf FAST = "躺" Then
 FASTary = New Object() {"下", "臥", "平", "椅"}
 ' 躺 is also an entry in the 橫 list further down, so that list can lead to this key.
 Xx0()

 ElseIf FAST = "輝" Then
 FASTary = New Object() {"煌"}
 Xx0()

 ElseIf FAST = "輟" Then
 FASTary = New Object() {"學"}
 Xx0()

 ElseIf FAST = "輩" Then
 FASTary = New Object() {"子", "份", "出", "分"}
 Xx0()

 ElseIf FAST = "輪" Then
 FASTary = New Object() {"流", "胎", "船", "番", "椅", "值", "到", "休", "廓", "姦", "迴", "班", "作", "子", "調", "機", "盤", "軸"}
 ' 輪 has 18 entries, indexes 0 to 17, with 軸 last. 輪 is also offered by 齒 further down.
 Xx0()

 ElseIf FAST = "適" Then
 FASTary = New Object() {"當", "合", "用", "時", "應", "度", "宜", "中", "於", "切", "任", "量", "才", "有", "意", "之", "口"}
 Xx0()

 ElseIf FAST = "遮" Then
 FASTary = New Object() {"掩", "住", "蔽", "陽", "蓋", "蔭", "攔", "面", "擋", "臉", "斷", "羞", "風", "陰", "醜", "光", "路"}
 Xx0()

 ElseIf FAST = "遨" Then
 FASTary = New Object() {"遊"}
 Xx0()

 ElseIf FAST = "遭" Then
 FASTary = New Object() {"到", "受", "遇", "致", "逢", "殃", "劫", "難"}
 Xx0()

 ElseIf FAST = "遷" Then
 FASTary = New Object() {"移", "入", "往", "出", "就", "居", "調", "怒", "徙", "延", "善", "都"}
 Xx0()

 ElseIf FAST = "鄰" Then
 FASTary = New Object() {"近", "居", "長", "里", "國", "人", "家", "邦", "村", "接"}
 Xx0()

 ElseIf FAST = "鄭" Then
 FASTary = New Object() {"重", "國", "州", "瀾", "和"}
 ' FAST is only read in this method, never changed. When Xx0 runs, FAST still holds the matched
 ' key, here 鄭, next to the list in FASTary.
 Xx0()

 ElseIf FAST = "鄧" Then
 FASTary = New Object() {"肯"}
 ' Each key is a traditional-form character compared by code point. A different character with a
 ' similar look or meaning does not match and falls through to X20.
 Xx0()

 ElseIf FAST = "鄱" Then
 ' Entries are not always one character. 陽湖 here, and 合金, 馬難追, 若寒蟬, 罕默德 and 雞之力 below, complete a
 ' longer word in one pick, so whatever reads FASTary cannot assume each entry has length 1.
 FASTary = New Object() {"陽湖"}
 Xx0()

 ElseIf FAST = "醇" Then
 FASTary = New Object() {"酒", "美", "厚", "香"}
 Xx0()

 ElseIf FAST = "醉" Then
 FASTary = New Object() {"酒", "意", "漢", "心", "倒", "客", "臥", "鬼", "翁"}
 Xx0()

 ElseIf FAST = "醋" Then
 FASTary = New Object() {"酸", "勁", "意"}
 Xx0()

 ElseIf FAST = "醃" Then
 FASTary = New Object() {"肉", "魚", "菜"}
 Xx0()

 ElseIf FAST = "鋅" Then
 FASTary = New Object() {"板", "粉"}
 Xx0()

 ElseIf FAST = "銷" Then
 FASTary = New Object() {"售", "路", "毀", "量", "案", "假", "出", "魂"}
 Xx0()

 ElseIf FAST = "鋪" Then
 FASTary = New Object() {"路", "設", "地"}
 Xx0()

 ElseIf FAST = "鋤" Then
 FASTary = New Object() {"頭"}
 Xx0()

 ElseIf FAST = "鋁" Then
 FASTary = New Object() {"合金"}
 ' For 鋁, FASTary.Length is 1, while CStr(FASTary(0)).Length is 2, because 合金 is two characters.
 Xx0()

 ElseIf FAST = "銳" Then
 FASTary = New Object() {"減", "利", "氣", "器", "角", "眼"}
 Xx0()

 ElseIf FAST = "銼" Then
 FASTary = New Object() {"刀"}
 Xx0()

 ElseIf FAST = "鋒" Then
 FASTary = New Object() {"面", "利", "芒"}
 Xx0()

 ElseIf FAST = "銲" Then
 FASTary = New Object() {"接"}
 Xx0()

 ElseIf FAST = "閱" Then
 FASTary = New Object() {"讀", "卷", "覽", "兵", "歷", "報"}
 Xx0()

 ElseIf FAST = "霄" Then
 FASTary = New Object() {"漢"}
 Xx0()

 ElseIf FAST = "震" Then
 ' An entry may repeat the key itself. 震 does so here, and so do 噹, 整 and 歷 below, which offers
 ' the doubled form.
 FASTary = New Object() {"盪", "撼", "驚", "動", "央", "怒", "旦", "源", "波", "天", "幅", "懾", "裂", "震", "耳", "顫", "蕩", "垮"}
 ' The list for 震 includes 撼, which has its own branch further down that offers 動.
 Xx0()

 ElseIf FAST = "霉" Then
 FASTary = New Object() {"運", "氣", "味", "爛", "菌"}
 Xx0()

 ElseIf FAST = "靠" Then
 FASTary = New Object() {"近", "山", "岸", "攏", "在", "邊", "墊", "背", "住"}
 Xx0()

 ElseIf FAST = "鞍" Then
 FASTary = New Object() {"子"}
 Xx0()

 ElseIf FAST = "鞋" Then
 FASTary = New Object() {"子", "業", "類", "廠", "店", "底", "襪", "面", "帶", "匠", "幫", "跟"}
 Xx0()

 ElseIf FAST = "鞏" Then
 FASTary = New Object() {"固"}
 Xx0()

 ElseIf FAST = "颳" Then
 FASTary = New Object() {"起"}
 Xx0()

 ElseIf FAST = "養" Then
 FASTary = New Object() {"殖", "豬", "護", "成", "雞", "家", "老", "育", "生", "女", "子", "父", "分", "母", "病", "料", "蠶", "傷"}
 ' 養 offers 豬, the key tested first in this block, so a FAST of 豬 matches after one comparison.
 Xx0()

 ElseIf FAST = "餓" Then
 FASTary = New Object() {"死", "瘦"}
 Xx0()

 ElseIf FAST = "餘" Then
 FASTary = New Object() {"年", "額", "地", "震", "款", "力", "威", "波", "下", "裕", "燼", "暇", "悸", "孽", "數", "日", "生", "暉"}
 ' 餘 offers 震, a key with its own 18-entry list above. The entries of one list are plain strings
 ' and hold no link to other branches.
 Xx0()

 ElseIf FAST = "駝" Then
 FASTary = New Object() {"背", "鳥", "峰"}
 Xx0()

 ElseIf FAST = "駐" Then
 FASTary = New Object() {"守", "華", "軍", "足", "紮", "防", "地", "留", "警"}
 Xx0()

 ElseIf FAST = "駟" Then
 FASTary = New Object() {"馬難追"}
 ' 馬難追 is a three-character entry, so CStr(FASTary(0)).Length is 3 here even though the array
 ' holds one element.
 Xx0()

 ElseIf FAST = "駛" Then
 FASTary = New Object() {"往", "向", "近", "抵", "出", "回", "去"}
 Xx0()

 ElseIf FAST = "駕" Then
 FASTary = New Object() {"駛", "車", "照", "馭", "機", "臨", "到", "崩"}
 ' 駕 offers 駛, which is the key tested just before it.
 Xx0()

 ElseIf FAST = "骷" Then
 FASTary = New Object() {"髏"}
 Xx0()

 ElseIf FAST = "髮" Then
 FASTary = New Object() {"廊", "型", "妻", "夾", "膠", "髻", "油", "際", "絲", "菜", "指", "蠟"}
 Xx0()

 ElseIf FAST = "鬧" Then
 FASTary = New Object() {"區", "出", "事", "劇", "房", "鐘", "市", "翻", "鬼", "喧", "病"}
 Xx0()

 ElseIf FAST = "魅" Then
 FASTary = New Object() {"力", "惑"}
 Xx0()

 ElseIf FAST = "魄" Then
 FASTary = New Object() {"力"}
 Xx0()

 ElseIf FAST = "魷" Then
 FASTary = New Object() {"魚"}
 Xx0()

 ElseIf FAST = "魯" Then
 FASTary = New Object() {"班", "莽", "鈍"}
 Xx0()

 ElseIf FAST = "鴉" Then
 FASTary = New Object() {"片"}
 Xx0()

 ElseIf FAST = "麾" Then
 FASTary = New Object() {"下"}
 Xx0()

 ElseIf FAST = "黎" Then
 FASTary = New Object() {"明", "國", "民"}
 Xx0()

 ElseIf FAST = "墨" Then
 FASTary = New Object() {"鏡", "國", "綠", "汁", "寶", "子", "水", "黑", "跡", "筆", "守", "竹", "盒"}
 Xx0()

 ElseIf FAST = "齒" Then
 FASTary = New Object() {"輪", "狀", "科", "冷"}
 ' 齒 offers 輪, whose branch lies earlier in the chain, so a FAST of 輪 is matched well before this
 ' test is reached.
 Xx0()

 ElseIf FAST = "儒" Then
 FASTary = New Object() {"家", "學", "者", "將", "教", "道"}
 Xx0()

 ElseIf FAST = "儘" Then
 FASTary = New Object() {"管", "速", "量", "快", "力", "是", "先"}
 Xx0()

 ElseIf FAST = "冀" Then
 FASTary = New Object() {"望"}
 Xx0()

 ElseIf FAST = "凝" Then
 FASTary = New Object() {"聚", "重", "視", "結", "固", "望", "滯", "思", "脂", "神"}
 Xx0()

 ElseIf FAST = "劑" Then
 FASTary = New Object() {"量"}
 Xx0()

 ElseIf FAST = "勳" Then
 FASTary = New Object() {"章", "爵", "業"}
 Xx0()

 ElseIf FAST = "噹" Then
 ' The only entry is the key itself, so the one suggestion for 噹 is 噹噹.
 FASTary = New Object() {"噹"}
 Xx0()

 ElseIf FAST = "噩" Then
 FASTary = New Object() {"夢", "耗", "運"}
 Xx0()

 ElseIf FAST = "噤" Then
 FASTary = New Object() {"若寒蟬"}
 Xx0()

 ElseIf FAST = "噸" Then
 FASTary = New Object() {"位"}
 Xx0()

 ElseIf FAST = "噪" Then
 FASTary = New Object() {"音"}
 Xx0()

 ElseIf FAST = "器" Then
 FASTary = New Object() {"材", "具", "官", "物", "械", "皿", "重", "識", "度"}
 Xx0()

 ElseIf FAST = "噱" Then
 FASTary = New Object() {"頭"}
 Xx0()

 ElseIf FAST = "噯" Then
 FASTary = New Object() {"呀"}
 Xx0()

 ElseIf FAST = "壁" Then
 FASTary = New Object() {"報", "壘", "畫", "紙", "虎", "燈", "爐", "櫥", "立"}
 Xx0()

 ElseIf FAST = "墾" Then
 FASTary = New Object() {"丁", "荒", "區", "地", "殖", "民"}
 Xx0()

 ElseIf FAST = "壅" Then
 FASTary = New Object() {"塞"}
 Xx0()

 ElseIf FAST = "奮" Then
 FASTary = New Object() {"鬥", "力", "勇", "戰", "起", "發", "進"}
 Xx0()

 ElseIf FAST = "學" Then
 FASTary = New Object() {"生", "校", "者", "習", "童", "術", "會", "院", "歷", "員", "期", "區", "界", "子", "業", "科", "位", "費"}
 ' 學 is offered by four other lists in this block (輟, 儒, 縣 and 篤). Its own list has 18 entries,
 ' from 生 at index 0 to 費 at index 17.
 Xx0()

 ElseIf FAST = "寰" Then
 FASTary = New Object() {"宇"}
 Xx0()

 ElseIf FAST = "導" Then
 FASTary = New Object() {"致", "演", "師", "向", "引", "入", "遊", "航", "電", "管", "體", "播", "源", "出", "熱", "柱", "言", "線"}
 Xx0()

 ElseIf FAST = "憲" Then
 FASTary = New Object() {"法", "政", "兵", "章", "宗"}
 Xx0()

 ElseIf FAST = "憑" Then
 FASTary = New Object() {"證", "藉", "著", "據", "單", "空", "恃", "弔"}
 Xx0()

 ElseIf FAST = "憩" Then
 FASTary = New Object() {"息"}
 Xx0()

 ElseIf FAST = "憶" Then
 FASTary = New Object() {"起", "及", "舊", "測", "念"}
 Xx0()

 ElseIf FAST = "憾" Then
 FASTary = New Object() {"事", "動"}
 Xx0()

 ElseIf FAST = "懊" Then
 FASTary = New Object() {"惱", "悔", "喪"}
 Xx0()

 ElseIf FAST = "懈" Then
 FASTary = New Object() {"怠"}
 Xx0()

 ElseIf FAST = "戰" Then
 FASTary = New Object() {"爭", "事", "績", "略", "火", "鬥", "場", "機", "後", "局", "術", "役", "士", "況", "車", "力", "備", "時"}
 ' 戰 appears as an entry in both the 奮 and 激 lists, so both can lead here.
 Xx0()

 ElseIf FAST = "擅" Then
 FASTary = New Object() {"自", "長", "於", "改", "用", "入"}
 Xx0()

 ElseIf FAST = "擁" Then
 FASTary = New Object() {"有", "擠", "抱", "護", "戴", "塞", "入", "吻"}
 Xx0()

 ElseIf FAST = "擋" Then
 FASTary = New Object() {"住", "路", "駕", "風", "雨"}
 Xx0()

 ElseIf FAST = "撻" Then
 FASTary = New Object() {"伐"}
 Xx0()

 ElseIf FAST = "撼" Then
 FASTary = New Object() {"動"}
 Xx0()

 ElseIf FAST = "據" Then
 FASTary = New Object() {"報", "悉", "點", "說", "稱", "實", "理", "有", "守", "道", "云"}
 Xx0()

 ElseIf FAST = "擄" Then
 FASTary = New Object() {"掠", "獲"}
 Xx0()

 ElseIf FAST = "擇" Then
 FASTary = New Object() {"期", "偶", "吉", "要"}
 Xx0()

 ElseIf FAST = "擂" Then
 FASTary = New Object() {"台", "鼓", "起"}
 Xx0()

 ElseIf FAST = "操" Then
 FASTary = New Object() {"作", "縱", "場", "守", "練", "行", "舟", "心", "演", "刀", "槍", "勞", "槳", "持", "戈", "舵"}
 Xx0()

 ElseIf FAST = "撿" Then
 FASTary = New Object() {"到", "起"}
 Xx0()

 ElseIf FAST = "擒" Then
 FASTary = New Object() {"獲", "拿", "住", "服", "賊"}
 Xx0()

 ElseIf FAST = "擔" Then
 FASTary = New Object() {"任", "心", "憂", "保", "當", "負", "綱", "子", "架", "待", "驚", "擱", "承", "水"}
 ' 擔 has 14 entries, so UBound is 13 and FASTary(13) is 水.
 Xx0()

 ElseIf FAST = "整" Then
 FASTary = New Object() {"體", "理", "頓", "合", "治", "修", "地", "建", "天", "潔", "齊", "整", "形", "數", "編", "飭", "肅", "裝"}
 Xx0()

 ElseIf FAST = "曆" Then
 FASTary = New Object() {"法"}
 Xx0()

 ElseIf FAST = "曉" Then
 FASTary = New Object() {"得", "陽", "諭", "色"}
 Xx0()

 ElseIf FAST = "曇" Then
 FASTary = New Object() {"花"}
 Xx0()

 ElseIf FAST = "樸" Then
 FASTary = New Object() {"實", "素", "拙"}
 Xx0()

 ElseIf FAST = "樺" Then
 FASTary = New Object() {"木", "樹"}
 Xx0()

 ElseIf FAST = "橙" Then
 FASTary = New Object() {"色", "汁", "皮"}
 Xx0()

 ElseIf FAST = "橫" Then
 FASTary = New Object() {"山", "向", "行", "生", "流", "掃", "越", "亙", "財", "寫", "躺", "切", "樑", "貫", "渡", "濱", "死", "紋"}
 Xx0()

 ElseIf FAST = "橘" Then
 FASTary = New Object() {"子", "色", "樹"}
 Xx0()

 ElseIf FAST = "樹" Then
 FASTary = New Object() {"林", "木", "立", "脂", "幹", "德", "根", "蔭", "葉", "苗", "枝", "薯", "人", "叢", "神", "敵", "梢", "皮"}
 ' 樹 is offered by 樺, 橘 and 橡, since each of those lists contains 樹.
 Xx0()

 ElseIf FAST = "橄" Then
 FASTary = New Object() {"欖"}
 Xx0()

 ElseIf FAST = "橢" Then
 FASTary = New Object() {"圓"}
 Xx0()

 ElseIf FAST = "橡" Then
 FASTary = New Object() {"膠", "樹", "皮", "木"}
 Xx0()

 ElseIf FAST = "橋" Then
 FASTary = New Object() {"樑", "墩", "牌", "孔", "身", "藝"}
 Xx0()

 ElseIf FAST = "機" Then
 FASTary = New Object() {"會", "構", "車", "關", "械", "場", "器", "動", "率", "能", "組", "具", "票", "種", "密", "要", "電", "型"}
 ' 機 offers 器, which has its own branch earlier in the chain with nine entries.
 Xx0()

 ElseIf FAST = "歷" Then
 FASTary = New Object() {"史", "經", "年", "程", "時", "任", "屆", "來", "次", "練", "代", "歷", "險", "劫", "盡", "久"}
 ' 歷 has 16 entries. Counting from 史 at index 0, the repeated 歷 sits at index 11 and 久 at index
 ' 15.
 Xx0()

 ElseIf FAST = "澱" Then
 FASTary = New Object() {"粉"}
 Xx0()

 ElseIf FAST = "澡" Then
 FASTary = New Object() {"堂"}
 Xx0()

 ElseIf FAST = "濃" Then
 FASTary = New Object() {"厚", "煙", "郁", "度", "縮", "烈", "密", "霧", "蔭", "湯", "淡", "茶", "豔", "妝"}
 Xx0()

 ElseIf FAST = "澤" Then
 FASTary = New Object() {"國", "及", "地", "被"}
 Xx0()

 ElseIf FAST = "濁" Then
 FASTary = New Object() {"水", "流"}
 Xx0()

 ElseIf FAST = "澳" Then
 FASTary = New Object() {"洲", "門"}
 Xx0()

 ElseIf FAST = "激" Then
 FASTary = New Object() {"烈", "動", "勵", "起", "發", "進", "情", "戰", "辯", "盪", "怒", "昂", "憤", "賞", "化", "越", "素", "揚"}
 ' 激 offers two other keys of this block, 賞 and 戰.
 Xx0()

 ElseIf FAST = "澹" Then
 FASTary = New Object() {"泊"}
 Xx0()

 ElseIf FAST = "熾" Then
 FASTary = New Object() {"烈", "熱", "盛"}
 Xx0()

 ElseIf FAST = "燉" Then
 FASTary = New Object() {"雞", "煮", "肉"}
 Xx0()

 ElseIf FAST = "燒" Then
 FASTary = New Object() {"毀", "燬", "傷", "死", "掉", "香", "焦", "烤", "成", "酒", "飯", "杯", "水", "壞", "灼", "賣", "菜", "盡"}
 ' 燒 offers 賣, and the 燃 branch below offers 燒, so keys can be reached from one another several
 ' steps apart.
 Xx0()

 ElseIf FAST = "燈" Then
 FASTary = New Object() {"光", "塔", "籠", "火", "泡", "謎", "號", "管", "罩", "座", "柱", "絲", "頭", "殼", "蛾", "芯", "架"}
 Xx0()

 ElseIf FAST = "燕" Then
 FASTary = New Object() {"巢", "子", "好", "國", "窩", "京", "麥"}
 Xx0()

 ElseIf FAST = "燎" Then
 FASTary = New Object() {"原"}
 Xx0()

 ElseIf FAST = "燙" Then
 FASTary = New Object() {"傷", "髮", "手", "金", "洗"}
 Xx0()

 ElseIf FAST = "燃" Then
 FASTary = New Object() {"燒", "料", "放", "油", "起"}
 Xx0()

 ElseIf FAST = "獨" Then
 ' 佔 and 占 are listed as separate entries, so both forms are offered after 獨.
 FASTary = New Object() {"立", "特", "自", "裁", "奏", "家", "唱", "力", "居", "到", "佔", "資", "具", "占", "得", "行", "創", "攬"}
 Xx0()

 ElseIf FAST = "璞" Then
 FASTary = New Object() {"玉"}
 Xx0()

 ElseIf FAST = "瓢" Then
 FASTary = New Object() {"蟲"}
 Xx0()

 ElseIf FAST = "瘴" Then
 FASTary = New Object() {"氣"}
 Xx0()

 ElseIf FAST = "盧" Then
 FASTary = New Object() {"布", "梭", "江", "比"}
 Xx0()

 ElseIf FAST = "盥" Then
 FASTary = New Object() {"洗"}
 Xx0()

 ElseIf FAST = "瞠" Then
 FASTary = New Object() {"目"}
 Xx0()

 ElseIf FAST = "瞞" Then
 FASTary = New Object() {"天", "騙"}
 Xx0()

 ElseIf FAST = "瞥" Then
 FASTary = New Object() {"見"}
 Xx0()

 ElseIf FAST = "磨" Then
 FASTary = New Object() {"練", "損", "擦", "滅", "鍊", "床", "刀", "成", "平", "出", "光", "難", "坊", "墨", "碎", "蹭", "製", "房"}
 ' 磨 offers 墨, which is also a key in this block.
 Xx0()

 ElseIf FAST = "磚" Then
 FASTary = New Object() {"塊", "頭", "造", "牆", "廠", "瓦", "窯", "面"}
 Xx0()

 ElseIf FAST = "禦" Then
 FASTary = New Object() {"寒", "侮"}
 Xx0()

 ElseIf FAST = "積" Then
 FASTary = New Object() {"極", "水", "欠", "分", "壓", "蓄", "案", "弊", "存", "木", "雪", "體", "德", "怨", "習", "累", "聚", "年"}
 Xx0()

 ElseIf FAST = "穎" Then
 FASTary = New Object() {"悟", "川", "脫"}
 Xx0()

 ElseIf FAST = "穆" Then
 FASTary = New Object() {"罕默德"}
 ' As with 駟 and 噤, the single entry here, 罕默德, has three characters, so the array length and the
 ' text length differ.
 Xx0()

 ElseIf FAST = "窺" Then
 FASTary = New Object() {"見", "知", "探", "伺", "視", "看", "測", "覬"}
 Xx0()

 ElseIf FAST = "築" Then
 FASTary = New Object() {"成", "起", "堤", "巢", "牆", "路", "屋", "城"}
 Xx0()

 ElseIf FAST = "篤" Then
 FASTary = New Object() {"定", "信", "實", "行", "志", "學", "厚"}
 Xx0()

 ElseIf FAST = "篡" Then
 FASTary = New Object() {"改"}
 Xx0()

 ElseIf FAST = "篩" Then
 FASTary = New Object() {"選", "子"}
 Xx0()

 ElseIf FAST = "糕" Then
 FASTary = New Object() {"餅", "點"}
 Xx0()

 ElseIf FAST = "糖" Then
 FASTary = New Object() {"廠", "果", "業", "蜜", "衣", "尿", "類", "水", "分", "漿"}
 Xx0()

 ElseIf FAST = "縈" Then
 FASTary = New Object() {"迴"}
 Xx0()

 ElseIf FAST = "縛" Then
 FASTary = New Object() {"雞之力"}
 ' 雞之力 is one element, so FASTary.Length is 1 while the entry's length is 3.
 Xx0()

 ElseIf FAST = "縣" Then
 FASTary = New Object() {"府", "長", "市", "民", "立", "境", "治", "界", "學", "城", "委", "差", "官"}
 Xx0()

 ElseIf FAST = "縝" Then
 FASTary = New Object() {"密"}
 Xx0()

 ElseIf FAST = "縐" Then
 FASTary = New Object() {"紋"}
 Xx0()

 ElseIf FAST = "罹" Then
 FASTary = New Object() {"難"}
 ' 罹 is the last key. A FAST of 罹 is compared with every earlier key before it matches here. A
 ' value that matches none is also compared with all of them before the Else hands it to X20.
 Xx0()

 Else
    ' This runs only when no branch above matched. FASTary is not assigned on this path, so it
    ' still holds whatever it held before X19 was called.
    X20()
 End If
End Sub



End Class

Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices.Marshal
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class Form1
    Inherits Form

    ''' <summary>
    ''' Next-character table for one group of keys. When FAST is one of the characters tested below,
    ''' its follow-up candidates are placed in FASTary and passed on through Xx0. Any other value
    ''' continues the lookup in X21.
    ''' </summary>
    Sub X20()

        ' Every block has the same shape: one single-character key, a fresh array literal, the
        ' call to Xx0, then Exit Sub. Because no key repeats, blocks can be reordered, or new ones
        ' inserted anywhere before the X21 call, without changing any result.
        If FAST = "翰" Then
            ' Each hit builds a new array, so no two keys share a candidate list, and editing one
            ' list cannot change another. The order written in the literal is the order FASTary
            ' holds when Xx0 runs.
            FASTary = New Object() {"墨", "林", "海"}
            ' Xx0 is called without arguments, so FASTary is always assigned before this call and
            ' never after it.
            Xx0()
            ' Leaving here after a hit is what stops X21 from also running. Without it, a matched
            ' character would fall through to the X21 call at the end of the method and be looked
            ' up a second time. It also means the first matching block wins, so if a key were
            ' added twice, only its earlier block would ever be used.
            Exit Sub
        End If

        ' A miss is only known after every key has been compared in turn. An input matching 翱
        ' skips all later tests, but 簍, the last key, is reached only after every earlier
        ' comparison has failed.
        If FAST = "翱" Then
            ' A one-element list still goes through the same path as the longer ones; there is no
            ' separate branch for a key with a single follow-up.
            FASTary = New Object() {"翔"}
            ' For 翱, FASTary ends up with Length 1, index 0 holding 翔 and an upper bound of 0.
            Xx0()
            Exit Sub
        End If

        ' 膳 and 艙 both offer 房, and each block builds its own array. The same character can sit
        ' under several keys without the lists being linked.
        If FAST = "膳" Then
            ' The literal is typed Object() although every element written here is a string, so
            ' FASTary holds String values boxed as Object.
            FASTary = New Object() {"食", "宿", "房"}
            Xx0()
            Exit Sub
        End If

        If FAST = "膨" Then
            ' The two spellings 脹 and 漲 are kept as separate candidates. 擢 (升, 昇) and 幫 (凶, 兇) do
            ' the same, so merging such pairs drops one of the written forms from the list.
            FASTary = New Object() {"脹", "漲"}
            Xx0()
            Exit Sub
        End If

        ' In written order 建 is index 0 and 德 is index 17, the upper bound of an eighteen-element
        ' array. 辦 at index 5 is also a key with its own block further down, and that block runs
        ' only when FAST itself equals 辦.
        If FAST = "興" Then
            ' Eighteen entries is the most any key in this method carries. Sixteen other keys,
            ' among them 親, 選, 遺 and 鋼, also have exactly eighteen, and no list here goes past
            ' that count.
            FASTary = New Object() {"建", "趣", "奮", "起", "隆", "辦", "國", "盛", "安", "致", "築", "革", "訟", "緻", "旺", "衰", "味", "德"}
            Xx0()
            Exit Sub
        End If

        If FAST = "艙" Then
            FASTary = New Object() {"位", "房", "底"}
            Xx0()
            Exit Sub
        End If

        If FAST = "蕙" Then
            FASTary = New Object() {"蘭"}
            Xx0()
            Exit Sub
        End If

        If FAST = "蕨" Then
            FASTary = New Object() {"類"}
            Xx0()
            Exit Sub
        End If

        If FAST = "蕩" Then
            ' A candidate may repeat the key itself, here 蕩 and likewise 蕭, 融, 霍, 頻, 默, 濟 and 盪.
            ' This covers doubled words such as 蕩蕩, so these entries are not stray duplicates.
            FASTary = New Object() {"然", "漾", "婦", "蕩", "船", "寇"}
            ' For 蕩 the self-entry sits at index 3, after 然, 漾 and 婦, so the doubled form is the
            ' fourth candidate. 頻 puts its self-entry first and 盪 puts it last.
            Xx0()
            Exit Sub
        End If

        If FAST = "蕃" Then
            FASTary = New Object() {"茄", "薯"}
            Xx0()
            Exit Sub
        End If

        If FAST = "蕉" Then
            FASTary = New Object() {"農", "園"}
            Xx0()
            Exit Sub
        End If

        If FAST = "蕭" Then
            ' This list has eight entries, with 蕭 at index 3. 然 also appears under 蕩 and 霍, and
            ' each of those keys still gets its own freshly built array.
            FASTary = New Object() {"條", "邦", "薔", "蕭", "瑟", "索", "颯", "然"}
            Xx0()
            Exit Sub
        End If

        If FAST = "蕪" Then
            FASTary = New Object() {"湖"}
            Xx0()
            Exit Sub
        End If

        If FAST = "蕞" Then
            ' A candidate can be several characters long. Here 蕞 offers 爾小國 as one element, and 褫,
            ' 錙, 黔 and 櫛 do the same, so the rest of a four-character phrase is a single candidate
            ' rather than a chain of picks.
            FASTary = New Object() {"爾小國"}
            ' FASTary has Length 1 here even though its one element is three characters long.
            ' Counting FASTary gives the number of candidates, not the number of characters.
            Xx0()
            Exit Sub
        End If

        If FAST = "螃" Then
            FASTary = New Object() {"蟹"}
            Xx0()
            Exit Sub
        End If

        If FAST = "螟" Then
            FASTary = New Object() {"蛾"}
            Xx0()
            Exit Sub
        End If

        If FAST = "螞" Then
            FASTary = New Object() {"蟻", "蚱"}
            Xx0()
            Exit Sub
        End If

        If FAST = "螢" Then
            FASTary = New Object() {"幕", "光"}
            Xx0()
            Exit Sub
        End If

        If FAST = "融" Then
            ' 融 carries eleven candidates, indices 0 to 10, with the key repeated at index 5.
            FASTary = New Object() {"資", "合", "通", "入", "洽", "融", "化", "會", "和", "為", "貫"}
            Xx0()
            Exit Sub
        End If

        If FAST = "衡" Then
            FASTary = New Object() {"量", "陽", "山"}
            Xx0()
            Exit Sub
        End If

        If FAST = "褪" Then
            FASTary = New Object() {"色", "去", "下"}
            Xx0()
            Exit Sub
        End If

        If FAST = "褲" Then
            ' For 褲 the array has nine entries, running from 子 at index 0 to 襠 at index 8.
            FASTary = New Object() {"子", "袋", "管", "襪", "帶", "腰", "腳", "裙", "襠"}
            Xx0()
            Exit Sub
        End If

        If FAST = "褥" Then
            FASTary = New Object() {"瘡"}
            Xx0()
            Exit Sub
        End If

        If FAST = "褫" Then
            FASTary = New Object() {"奪公權"}
            Xx0()
            Exit Sub
        End If

        If FAST = "親" Then
            ' 子 appears here at index 2 and also under 褲 and 孺. FAST can equal only one key at a
            ' time, so one call never combines these lists.
            FASTary = New Object() {"自", "友", "子", "切", "人", "戚", "屬", "身", "密", "情", "率", "近", "臨", "手", "眼", "王", "生", "信"}
            Xx0()
            Exit Sub
        End If

        If FAST = "諦" Then
            FASTary = New Object() {"聽"}
            Xx0()
            Exit Sub
        End If

        If FAST = "諺" Then
            FASTary = New Object() {"語"}
            Xx0()
            Exit Sub
        End If

        If FAST = "諱" Then
            FASTary = New Object() {"言"}
            Xx0()
            Exit Sub
        End If

        If FAST = "謀" Then
            ' 謀 offers fifteen candidates, so FASTary runs from index 0 to 14 on this path.
            FASTary = New Object() {"求", "生", "殺", "取", "職", "利", "略", "得", "面", "議", "害", "國", "士", "事", "反"}
            Xx0()
            Exit Sub
        End If

        If FAST = "諜" Then
            FASTary = New Object() {"報"}
            Xx0()
            Exit Sub
        End If

        If FAST = "諧" Then
            FASTary = New Object() {"音", "和", "謔", "趣"}
            Xx0()
            Exit Sub
        End If

        If FAST = "諮" Then
            FASTary = New Object() {"商", "詢", "議"}
            Xx0()
            Exit Sub
        End If

        If FAST = "諾" Then
            ' 言 is offered by both 諱 and 諾. Because the first candidate here is also 言, the two
            ' lists begin with the same element while staying separate arrays.
            FASTary = New Object() {"言", "曼"}
            Xx0()
            Exit Sub
        End If

        If FAST = "謁" Then
            FASTary = New Object() {"見"}
            Xx0()
            Exit Sub
        End If

        If FAST = "諷" Then
            FASTary = New Object() {"刺"}
            Xx0()
            Exit Sub
        End If

        If FAST = "諭" Then
            FASTary = New Object() {"示", "旨"}
            Xx0()
            Exit Sub
        End If

        If FAST = "豫" Then
            FASTary = New Object() {"劇"}
            Xx0()
            Exit Sub
        End If

        If FAST = "貓" Then
            FASTary = New Object() {"熊", "王", "兒", "咪"}
            Xx0()
            Exit Sub
        End If

        If FAST = "賴" Then
            FASTary = New Object() {"於", "帳", "皮", "床", "債"}
            Xx0()
            Exit Sub
        End If

        If FAST = "踱" Then
            FASTary = New Object() {"步"}
            Xx0()
            Exit Sub
        End If

        If FAST = "踴" Then
            FASTary = New Object() {"躍"}
            Xx0()
            Exit Sub
        End If

        If FAST = "蹂" Then
            FASTary = New Object() {"躪"}
            Xx0()
            Exit Sub
        End If

        If FAST = "輻" Then
            FASTary = New Object() {"射", "湊"}
            Xx0()
            Exit Sub
        End If

        If FAST = "輯" Then
            FASTary = New Object() {"印", "錄"}
            Xx0()
            Exit Sub
        End If

        If FAST = "輸" Then
            ' The thirteen entries run from 出 at index 0 to 導 at index 12. 錢 at index 8 is also a
            ' key with its own list further down.
            FASTary = New Object() {"出", "入", "送", "給", "贏", "血", "掉", "水", "錢", "電", "家", "誠", "導"}
            Xx0()
            Exit Sub
        End If

        ' 辨 and the very next key 辦 are different characters. The equality test needs the exact
        ' character, so 辨 always gets its eight candidates and 辦 its ten, never each other's.
        If FAST = "辨" Then
            FASTary = New Object() {"識", "認", "別", "出", "明", "音", "色", "士"}
            Xx0()
            Exit Sub
        End If

        If FAST = "辦" Then
            FASTary = New Object() {"理", "法", "公", "案", "事", "妥", "學", "到", "報", "結"}
            Xx0()
            Exit Sub
        End If

        If FAST = "遵" Then
            ' 辦 at index 6 is itself a key, tested earlier in the method with its own list.
            ' Listing it here does not run that block, because X20 never writes to FAST.
            FASTary = New Object() {"守", "照", "循", "行", "從", "奉", "辦", "命"}
            Xx0()
            Exit Sub
        End If

        If FAST = "遴" Then
            ' The only candidate, 選, is the very next key tested. Whether it is ever looked up
            ' depends on FAST being set to it elsewhere, since nothing in this method changes
            ' FAST.
            FASTary = New Object() {"選"}
            Xx0()
            Exit Sub
        End If

        If FAST = "選" Then
            FASTary = New Object() {"舉", "手", "擇", "出", "民", "區", "票", "定", "拔", "購", "務", "用", "派", "美", "修", "集", "取", "讀"}
            Xx0()
            Exit Sub
        End If

        If FAST = "遲" Then
            FASTary = New Object() {"早", "緩", "到", "疑", "滯", "鈍", "延", "暮"}
            Xx0()
            Exit Sub
        End If

        If FAST = "遼" Then
            FASTary = New Object() {"闊", "寧", "北", "遠"}
            Xx0()
            Exit Sub
        End If

        If FAST = "遺" Then
            ' 遺 is another eighteen-element list, from 憾 at index 0 to 物 at index 17.
            FASTary = New Object() {"憾", "失", "留", "缺", "棄", "產", "忘", "址", "孀", "傳", "體", "漏", "囑", "書", "像", "跡", "愛", "物"}
            Xx0()
            Exit Sub
        End If

        If FAST = "醒" Then
            FASTary = New Object() {"來", "目", "獅", "悟", "吾", "世", "眼"}
            Xx0()
            Exit Sub
        End If

        If FAST = "錠" Then
            FASTary = New Object() {"劑", "子"}
            Xx0()
            Exit Sub
        End If

        If FAST = "錶" Then
            FASTary = New Object() {"廠", "帶", "殼"}
            Xx0()
            Exit Sub
        End If

        If FAST = "鋸" Then
            FASTary = New Object() {"斷", "齒", "木", "掉"}
            Xx0()
            Exit Sub
        End If

        If FAST = "錯" Then
            ' 錯 offers thirteen candidates. 失 also appears in the 遺 list, and 亂 appears under 霍,
            ' each in its own array.
            FASTary = New Object() {"誤", "過", "失", "愕", "覺", "亂", "綜", "事", "落", "字", "認", "案", "怪"}
            Xx0()
            Exit Sub
        End If

        If FAST = "錢" Then
            FASTary = New Object() {"復", "財", "莊", "櫃", "包", "幣", "袋", "箱", "荒"}
            Xx0()
            Exit Sub
        End If

        If FAST = "鋼" Then
            FASTary = New Object() {"鐵", "琴", "筋", "板", "管", "材", "索", "骨", "絲", "筆", "瓶", "線", "纜", "盔", "片", "軌", "條", "刀"}
            Xx0()
            Exit Sub
        End If

        If FAST = "錫" Then
            FASTary = New Object() {"金", "箔"}
            Xx0()
            Exit Sub
        End If

        If FAST = "錄" Then
            FASTary = New Object() {"影", "取", "音", "製", "用", "下", "事"}
            Xx0()
            Exit Sub
        End If

        If FAST = "錐" Then
            FASTary = New Object() {"形", "心"}
            Xx0()
            Exit Sub
        End If

        If FAST = "錦" Then
            ' For 錦, the nine entries run from 標 at index 0 to 雞 at index 8.
            FASTary = New Object() {"標", "州", "繡", "旗", "石", "囊", "緞", "衣", "雞"}
            Xx0()
            Exit Sub
        End If

        If FAST = "錙" Then
            FASTary = New Object() {"銖必較"}
            Xx0()
            Exit Sub
        End If

        If FAST = "隧" Then
            FASTary = New Object() {"道"}
            Xx0()
            Exit Sub
        End If

        If FAST = "隨" Then
            FASTary = New Object() {"後", "即", "時", "便", "意", "身", "行", "同", "地", "處", "手", "車", "機", "和", "口", "隊", "從", "員"}
            Xx0()
            Exit Sub
        End If

        If FAST = "險" Then
            FASTary = New Object() {"些", "勝", "境", "惡", "阻", "象", "峻", "要", "隘"}
            Xx0()
            Exit Sub
        End If

        If FAST = "雕" Then
            ' Ten candidates, with 龍 at index 6. 龍 is also a key further down with eighteen
            ' candidates of its own.
            FASTary = New Object() {"刻", "塑", "像", "琢", "飾", "成", "龍", "鏤", "漆", "繪"}
            Xx0()
            Exit Sub
        End If

        If FAST = "霍" Then
            ' The self-entry 霍 sits at index 1, right after 亂, so the doubled form is the second
            ' candidate offered.
            FASTary = New Object() {"亂", "霍", "爾", "地", "然"}
            Xx0()
            Exit Sub
        End If

        If FAST = "霓" Then
            FASTary = New Object() {"虹"}
            Xx0()
            Exit Sub
        End If

        If FAST = "霏" Then
            ' The key is its own only candidate, so the single follow-up offered is the doubled
            ' form 霏霏. 濛 further down works the same way.
            FASTary = New Object() {"霏"}
            Xx0()
            Exit Sub
        End If

        If FAST = "靛" Then
            FASTary = New Object() {"藍"}
            Xx0()
            Exit Sub
        End If

        If FAST = "靜" Then
            FASTary = New Object() {"坐", "態", "宜", "脈", "的", "電", "候", "音", "觀", "止", "美", "心", "寂", "養", "物", "默", "修", "穆"}
            Xx0()
            Exit Sub
        End If

        If FAST = "靦" Then
            FASTary = New Object() {"腆"}
            Xx0()
            Exit Sub
        End If

        If FAST = "頰" Then
            FASTary = New Object() {"骨"}
            Xx0()
            Exit Sub
        End If

        If FAST = "頸" Then
            FASTary = New Object() {"部", "子", "椎", "項", "飾"}
            Xx0()
            Exit Sub
        End If

        If FAST = "頻" Then
            FASTary = New Object() {"頻", "繁", "道", "率", "仍", "催", "密"}
            Xx0()
            Exit Sub
        End If

        If FAST = "頷" Then
            FASTary = New Object() {"首"}
            Xx0()
            Exit Sub
        End If

        If FAST = "頭" Then
            ' 頭 is both a key here and a candidate under 鴨, 龍 and 龜. Those three blocks each write
            ' their own array, so none of them supplies this list.
            FASTary = New Object() {"份", "痛", "髮", "城", "銜", "腦", "籌", "蝨", "疼", "等", "顱", "目", "號", "大", "路", "緒", "角", "頂"}
            Xx0()
            Exit Sub
        End If

        If FAST = "頹" Then
            FASTary = New Object() {"勢", "廢", "喪", "然", "壞", "靡", "圮", "敝", "唐"}
            Xx0()
            Exit Sub
        End If

        If FAST = "頤" Then
            FASTary = New Object() {"指", "養"}
            Xx0()
            Exit Sub
        End If

        If FAST = "餐" Then
            ' Eleven entries, with 館 at index 3. 館 is also the very next key, holding six
            ' candidates of its own.
            FASTary = New Object() {"廳", "飲", "會", "館", "具", "點", "桌", "券", "車", "巾", "費"}
            Xx0()
            Exit Sub
        End If

        If FAST = "館" Then
            FASTary = New Object() {"長", "前", "子", "舍", "員", "使"}
            Xx0()
            Exit Sub
        End If

        If FAST = "餞" Then
            FASTary = New Object() {"別", "行"}
            Xx0()
            Exit Sub
        End If

        If FAST = "餛" Then
            FASTary = New Object() {"飩"}
            Xx0()
            Exit Sub
        End If

        If FAST = "餡" Then
            FASTary = New Object() {"餅"}
            Xx0()
            Exit Sub
        End If

        If FAST = "駭" Then
            FASTary = New Object() {"人", "異", "然"}
            Xx0()
            Exit Sub
        End If

        If FAST = "駢" Then
            FASTary = New Object() {"文"}
            Xx0()
            Exit Sub
        End If

        If FAST = "駱" Then
            FASTary = New Object() {"駝"}
            Xx0()
            Exit Sub
        End If

        If FAST = "骸" Then
            ' 頰 and 骸 both offer 骨 as their only candidate. They still build two separate
            ' one-element arrays, and one can be changed without affecting the other.
            FASTary = New Object() {"骨"}
            Xx0()
            Exit Sub
        End If

        If FAST = "鮑" Then
            FASTary = New Object() {"魚"}
            Xx0()
            Exit Sub
        End If

        If FAST = "鴕" Then
            FASTary = New Object() {"鳥"}
            Xx0()
            Exit Sub
        End If

        If FAST = "鴨" Then
            FASTary = New Object() {"子", "蛋", "頭", "毛"}
            Xx0()
            Exit Sub
        End If

        If FAST = "鴛" Then
            FASTary = New Object() {"鴦", "盟"}
            Xx0()
            Exit Sub
        End If

        If FAST = "默" Then
            ' 默 lists ten candidates, with the key repeated at index 1, directly after 契.
            FASTary = New Object() {"契", "默", "許", "認", "然", "禱", "念", "思", "寫", "記"}
            Xx0()
            Exit Sub
        End If

        If FAST = "黔" Then
            FASTary = New Object() {"驢技窮"}
            Xx0()
            Exit Sub
        End If

        If FAST = "龍" Then
            ' 龍 carries eighteen candidates. 頭 at index 3 is also a key earlier in the method.
            FASTary = New Object() {"舟", "潭", "井", "頭", "泉", "門", "崎", "珠", "眼", "蝦", "宮", "骨", "華", "女", "子", "穴", "船", "王"}
            Xx0()
            Exit Sub
        End If

        If FAST = "龜" Then
            FASTary = New Object() {"裂", "山", "甲", "殼", "頭"}
            Xx0()
            Exit Sub
        End If

        If FAST = "優" Then
            FASTary = New Object() {"先", "惠", "勢", "良", "秀", "待", "異", "點", "美", "勝", "於", "等", "雅", "劣", "越", "厚", "渥", "生"}
            Xx0()
            Exit Sub
        End If

        If FAST = "償" Then
            FASTary = New Object() {"還", "債", "付", "命"}
            Xx0()
            Exit Sub
        End If

        If FAST = "儲" Then
            FASTary = New Object() {"存", "蓄", "備", "金", "水", "藏", "量", "戶"}
            Xx0()
            Exit Sub
        End If

        If FAST = "勵" Then
            FASTary = New Object() {"志", "行", "精"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嚎" Then
            FASTary = New Object() {"啕", "叫"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嚐" Then
            FASTary = New Object() {"試", "到"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嚇" Then
            FASTary = New Object() {"阻", "人", "壞", "死", "倒", "住", "唬", "老"}
            Xx0()
            Exit Sub
        End If

        If FAST = "壕" Then
            FASTary = New Object() {"溝"}
            Xx0()
            Exit Sub
        End If

        If FAST = "壓" Then
            FASTary = New Object() {"力", "低", "迫", "制", "抑", "縮", "軸", "榨", "下", "倒", "境", "住", "著", "扁", "線", "陣", "垮", "服"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嬰" Then
            FASTary = New Object() {"兒", "孩"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嬪" Then
            FASTary = New Object() {"妃"}
            Xx0()
            Exit Sub
        End If

        If FAST = "孺" Then
            FASTary = New Object() {"子"}
            Xx0()
            Exit Sub
        End If

        If FAST = "尷" Then
            FASTary = New Object() {"尬"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嶺" Then
            FASTary = New Object() {"東", "南"}
            Xx0()
            Exit Sub
        End If

        If FAST = "幫" Then
            ' 幫 has thirteen candidates, with 凶 at index 7, 辦 at index 8 and 兇 at index 9.
            ' Removing one of them shifts every later index down by one.
            FASTary = New Object() {"助", "忙", "派", "浦", "手", "會", "傭", "凶", "辦", "兇", "腔", "上", "襯"}
            Xx0()
            Exit Sub
        End If

        If FAST = "彌" Then
            FASTary = New Object() {"補", "陀", "撒", "漫", "勒", "留", "久", "縫"}
            Xx0()
            Exit Sub
        End If

        If FAST = "徽" Then
            FASTary = New Object() {"章"}
            Xx0()
            Exit Sub
        End If

        If FAST = "應" Then
            FASTary = New Object() {"該", "用", "付", "邀", "變", "對", "允", "酬", "否", "考", "召", "屆", "選", "景", "徵", "當", "急", "驗"}
            Xx0()
            Exit Sub
        End If

        If FAST = "懂" Then
            FASTary = New Object() {"得", "事"}
            Xx0()
            Exit Sub
        End If

        If FAST = "懇" Then
            FASTary = New Object() {"談", "求", "切", "請", "辭"}
            Xx0()
            Exit Sub
        End If

        If FAST = "懦" Then
            FASTary = New Object() {"夫", "弱"}
            Xx0()
            Exit Sub
        End If

        If FAST = "懋" Then
            FASTary = New Object() {"績"}
            Xx0()
            Exit Sub
        End If

        If FAST = "戲" Then
            FASTary = New Object() {"劇", "院", "曲", "水", "碼", "路", "班", "份", "弄", "言", "耍", "謔", "迷", "法", "台", "子", "裝", "箱"}
            Xx0()
            Exit Sub
        End If

        If FAST = "戴" Then
            FASTary = New Object() {"上", "孝", "罪"}
            Xx0()
            Exit Sub
        End If

        If FAST = "擎" Then
            FASTary = New Object() {"天"}
            Xx0()
            Exit Sub
        End If

        If FAST = "擊" Then
            ' 斃 at index 4 is also a key further down, whose only candidate is 命.
            FASTary = New Object() {"敗", "出", "中", "傷", "斃", "落", "破", "潰", "倒", "退", "毀", "碎", "沈", "鼓", "劍", "掌", "撞", "節"}
            Xx0()
            Exit Sub
        End If

        If FAST = "擠" Then
            ' 壓 at index 1 is also a key earlier in the method, with eighteen candidates of its
            ' own. The two lists do not affect each other.
            FASTary = New Object() {"滿", "壓", "入", "進", "出", "人", "掉", "兌", "奶", "成", "上", "到", "迫"}
            Xx0()
            Exit Sub
        End If

        If FAST = "擦" Then
            ' 擦 offers twelve candidates, from 傷 at index 0 to 粉 at index 11.
            FASTary = New Object() {"傷", "拭", "亮", "洗", "汗", "鞋", "油", "藥", "去", "乾", "掉", "粉"}
            Xx0()
            Exit Sub
        End If

        If FAST = "擬" Then
            FASTary = New Object() {"定", "訂", "妥", "具", "議", "請", "辦", "作", "稿"}
            Xx0()
            Exit Sub
        End If

        If FAST = "擱" Then
            FASTary = New Object() {"置", "淺", "下"}
            Xx0()
            Exit Sub
        End If

        If FAST = "擢" Then
            FASTary = New Object() {"升", "昇"}
            Xx0()
            Exit Sub
        End If

        If FAST = "斂" Then
            FASTary = New Object() {"財"}
            Xx0()
            Exit Sub
        End If

        If FAST = "斃" Then
            FASTary = New Object() {"命"}
            Xx0()
            Exit Sub
        End If

        If FAST = "曙" Then
            FASTary = New Object() {"光", "色"}
            Xx0()
            Exit Sub
        End If

        If FAST = "曖" Then
            FASTary = New Object() {"昧"}
            Xx0()
            Exit Sub
        End If

        If FAST = "檀" Then
            FASTary = New Object() {"香", "島"}
            Xx0()
            Exit Sub
        End If

        If FAST = "檔" Then
            FASTary = New Object() {"案", "期"}
            Xx0()
            Exit Sub
        End If

        If FAST = "檄" Then
            FASTary = New Object() {"文"}
            Xx0()
            Exit Sub
        End If

        If FAST = "檢" Then
            ' Eighteen entries again, from 討 at index 0 to 收 at index 17.
            FASTary = New Object() {"討", "查", "驗", "舉", "察", "視", "測", "肅", "定", "疫", "修", "閱", "核", "點", "覆", "拾", "字", "收"}
            Xx0()
            Exit Sub
        End If

        If FAST = "檜" Then
            FASTary = New Object() {"木"}
            Xx0()
            Exit Sub
        End If

        If FAST = "櫛" Then
            FASTary = New Object() {"比鱗次"}
            Xx0()
            Exit Sub
        End If

        If FAST = "氈" Then
            FASTary = New Object() {"子", "毯"}
            Xx0()
            Exit Sub
        End If

        If FAST = "濱" Then
            FASTary = New Object() {"海", "江", "臨"}
            Xx0()
            Exit Sub
        End If

        If FAST = "濟" Then
            ' Ten candidates, with the key itself at index 6, between 公 and 急.
            FASTary = New Object() {"茲", "助", "南", "貧", "世", "公", "濟", "急", "事", "困"}
            Xx0()
            Exit Sub
        End If

        If FAST = "濛" Then
            FASTary = New Object() {"濛"}
            Xx0()
            Exit Sub
        End If

        If FAST = "濤" Then
            FASTary = New Object() {"聲"}
            Xx0()
            Exit Sub
        End If

        If FAST = "濫" Then
            FASTary = New Object() {"用", "墾", "伐", "觴", "殺", "砍", "情", "造", "取", "交"}
            Xx0()
            Exit Sub
        End If

        If FAST = "濯" Then
            FASTary = New Object() {"足"}
            Xx0()
            Exit Sub
        End If

        If FAST = "濬" Then
            FASTary = New Object() {"哲", "深", "智"}
            Xx0()
            Exit Sub
        End If

        If FAST = "濡" Then
            FASTary = New Object() {"染"}
            Xx0()
            Exit Sub
        End If

        If FAST = "濕" Then
            ' Seven candidates, with 熱 at index 4. 燥 and 燠 further down also offer 熱, each in its
            ' own array.
            FASTary = New Object() {"潤", "度", "透", "氣", "熱", "疹", "地"}
            Xx0()
            Exit Sub
        End If

        If FAST = "營" Then
            FASTary = New Object() {"業", "運", "建", "造", "利", "養", "區", "部", "救", "地", "生", "繕", "隊", "火", "長", "私", "房", "帳"}
            Xx0()
            Exit Sub
        End If

        If FAST = "燦" Then
            FASTary = New Object() {"爛"}
            Xx0()
            Exit Sub
        End If

        If FAST = "燥" Then
            ' 濕 is offered here and is also a key earlier in the method. 燥 therefore returns a
            ' two-element array whose second entry has its own list.
            FASTary = New Object() {"熱", "濕"}
            Xx0()
            Exit Sub
        End If

        If FAST = "燭" Then
            FASTary = New Object() {"光", "火", "台"}
            Xx0()
            Exit Sub
        End If

        If FAST = "燴" Then
            FASTary = New Object() {"飯"}
            Xx0()
            Exit Sub
        End If

        If FAST = "燠" Then
            FASTary = New Object() {"熱"}
            Xx0()
            Exit Sub
        End If

        If FAST = "爵" Then
            FASTary = New Object() {"士"}
            Xx0()
            Exit Sub
        End If

        If FAST = "牆" Then
            FASTary = New Object() {"壁", "角", "面", "腳", "垣"}
            Xx0()
            Exit Sub
        End If

        If FAST = "獰" Then
            FASTary = New Object() {"笑"}
            Xx0()
            Exit Sub
        End If

        If FAST = "獲" Then
            ' 獲 lists sixteen candidates, so its upper bound is 15. 選 at index 9 is also a key
            ' earlier in the method.
            FASTary = New Object() {"得", "利", "悉", "准", "知", "勝", "致", "獎", "取", "選", "頒", "益", "救", "罪", "赦", "到"}
            Xx0()
            Exit Sub
        End If

        If FAST = "環" Then
            ' 環 is another eighteen-element list, ending with 帶 at index 17.
            FASTary = New Object() {"保", "境", "河", "球", "道", "繞", "節", "山", "伺", "海", "狀", "顧", "抱", "遊", "流", "形", "視", "帶"}
            Xx0()
            Exit Sub
        End If

        If FAST = "療" Then
            FASTary = New Object() {"法", "養", "效", "傷", "病", "治"}
            Xx0()
            Exit Sub
        End If

        If FAST = "癌" Then
            FASTary = New Object() {"症", "腫"}
            Xx0()
            Exit Sub
        End If

        If FAST = "盪" Then
            ' 盪 and the earlier key 蕩 both offer 漾 and themselves. They are different characters,
            ' so each input gets only its own array.
            FASTary = New Object() {"漾", "出", "盪"}
            Xx0()
            Exit Sub
        End If

        If FAST = "瞳" Then
            FASTary = New Object() {"孔", "仁"}
            Xx0()
            Exit Sub
        End If

        If FAST = "瞪" Then
            FASTary = New Object() {"眼"}
            Xx0()
            Exit Sub
        End If

        If FAST = "瞬" Then
            FASTary = New Object() {"間", "息"}
            Xx0()
            Exit Sub
        End If

        If FAST = "瞧" Then
            FASTary = New Object() {"見", "出"}
            Xx0()
            Exit Sub
        End If

        If FAST = "瞭" Then
            FASTary = New Object() {"解", "望", "然"}
            Xx0()
            Exit Sub
        End If

        If FAST = "矯" Then
            ' 矯 offers seven candidates, from 正 at index 0 to 性 at index 6.
            FASTary = New Object() {"正", "枉", "治", "健", "飾", "情", "性"}
            Xx0()
            Exit Sub
        End If

        If FAST = "磷" Then
            FASTary = New Object() {"酸", "肥"}
            Xx0()
            Exit Sub
        End If

        If FAST = "磺" Then
            ' 磺 offers only 溪, and 礁 below also lists 溪 first. The two blocks still produce
            ' separate arrays of different lengths, one and three.
            FASTary = New Object() {"溪"}
            Xx0()
            Exit Sub
        End If

        If FAST = "礁" Then
            FASTary = New Object() {"溪", "岩", "石"}
            Xx0()
            Exit Sub
        End If

        If FAST = "禪" Then
            ' 禪 carries twelve candidates, with indices 0 to 11.
            FASTary = New Object() {"寺", "宗", "師", "堂", "學", "定", "房", "功", "理", "僧", "位", "機"}
            Xx0()
            Exit Sub
        End If

        If FAST = "簇" Then
            FASTary = New Object() {"擁", "新"}
            Xx0()
            Exit Sub
        End If

        If FAST = "簍" Then
            FASTary = New Object() {"子", "筐"}
            Xx0()
            ' Even the last key needs this Exit Sub, because the X21 call follows directly after
            ' this block. Without it, 簍 would be sent on to X21 as well.
            Exit Sub
        End If

        ' This line is reached only when FAST matches none of the keys above. That includes an
        ' empty string, Nothing, or any value longer than one character, because every key here is
        ' a single character. On this path X20 never assigns FASTary, so X21 sees whatever the
        ' list held before X20 was called.
        X21()

    End Sub

End Class

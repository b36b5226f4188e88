Partial Friend Class Form1
    Inherits Form

    ''' <summary>
    ''' Looks up FAST in a fixed chain of exact string tests. The first matching branch replaces
    ''' FASTary with that character's follower list and calls Xx0. If nothing matches, control
    ''' passes to X23 and FASTary is left as it was. Because the tests run top to bottom, a key
    ''' entered twice only ever uses its first list. A character near the end is compared against
    ''' every earlier key before it is found.
    ''' </summary>
    Sub X22()
        ' The = test compares the whole string, so FAST must hold exactly this one character. An
        ' empty or multi-character FAST matches no branch and ends up in X23.
        If FAST = "蹤" Then
            ' Each branch builds a new Object array holding Strings. Lists are never shared
            ' between keys, and replacing FASTary for one key does not alter another key's
            ' entries.
            FASTary = New Object() {"影", "跡"}
            ' Xx0 is called inside each branch rather than once after End If, so the fallback path
            ' never runs it. On that path FASTary still holds whatever an earlier lookup left
            ' there.
            Xx0()
        ElseIf FAST = "軀" Then
            ' FASTary is replaced before Xx0 starts, so whatever Xx0 finds in FASTary at that
            ' moment is this key's list. Swapping the two statements would hand Xx0 the list left
            ' by the previous lookup.
            FASTary = New Object() {"體", "殼"}
            ' The elements are typed Object even though every one is a String literal. Under
            ' Option Strict On, reading an element as text needs CStr or a cast.
            Xx0()
        ElseIf FAST = "轉" Then
            ' The longest lists in this chain hold 18 entries, and the shortest hold one. Entries
            ' stay in the order written here, which is the order FASTary carries them in.
            FASTary = New Object() {"移", "變", "讓", "往", "向", "為", "任", "運", "換", "型", "播", "送", "機", "達", "售", "彎", "業", "到"}
            ' Worked example: with FAST = "轉", FASTary.Length becomes 18 and UBound(FASTary) is
            ' 17. FASTary(0) is "移" and FASTary(17) is "到".
            Xx0()
        ElseIf FAST = "醫" Then
            ' The seventh entry, 藥, is also a key with its own branch further down. X22 never
            ' reads FASTary's contents, so a character's role as a follower here has no effect on
            ' how it is matched as a key.
            FASTary = New Object() {"院", "療", "師", "生", "學", "護", "藥", "界", "治", "事", "務", "術", "科", "德", "者", "病", "官", "葯"}
            Xx0()
        ElseIf FAST = "醬" Then
            FASTary = New Object() {"油", "菜"}
            Xx0()
        ElseIf FAST = "釐" Then
            ' 定 is in this list and also appears under 鎖, 鎮, 穩, 簽 and 議. Each copy sits in its own
            ' array, so removing it here leaves those other lists unchanged.
            FASTary = New Object() {"訂", "定", "正"}
            Xx0()
        ElseIf FAST = "鎔" Then
            ' A one-element list goes through the same two steps as a long one. For 鎔,
            ' FASTary.Length is 1 and FASTary(0) is "化".
            FASTary = New Object() {"化"}
            Xx0()
        ElseIf FAST = "鎖" Then
            ' Thirteen entries. The eighth, 鏈, is a key tested much later, and 櫃 is also listed
            ' under 櫥. A change meant for a shared character has to be made in every list that
            ' holds it.
            FASTary = New Object() {"定", "住", "上", "匙", "匠", "好", "骨", "鏈", "緊", "門", "櫃", "釘", "孔"}
            Xx0()
        ElseIf FAST = "鎢" Then
            FASTary = New Object() {"絲"}
            Xx0()
        ElseIf FAST = "鎳" Then
            ' An entry may hold more than one character. This one is a two-character string, so
            ' code reading FASTary must not assume one character per element.
            FASTary = New Object() {"合金"}
            Xx0()
        ElseIf FAST = "鎮" Then
            ' 鎮 is also a follower in the lists for 藩 and 邊, both tested later. Editing this
            ' branch only changes the result when 鎮 itself is in FAST.
            FASTary = New Object() {"長", "民", "壓", "定", "日", "安", "靜", "江", "守", "痛", "心"}
            Xx0()
        ElseIf FAST = "鎗" Then
            FASTary = New Object() {"戰", "口"}
            Xx0()
        ElseIf FAST = "闔" Then
            FASTary = New Object() {"家", "上", "府", "眼"}
            Xx0()
        ElseIf FAST = "闖" Then
            FASTary = New Object() {"入", "關", "禍", "下"}
            Xx0()
        ElseIf FAST = "闕" Then
            FASTary = New Object() {"如", "文", "失"}
            Xx0()
        ElseIf FAST = "離" Then
            ' Eighteen entries. The fifth, 譜, has its own branch lower down. That branch runs only
            ' when FAST holds 譜, never by passing through this one, because exactly one branch
            ' runs per call.
            FASTary = New Object() {"開", "去", "婚", "職", "譜", "家", "席", "奇", "境", "異", "岸", "情", "別", "鄉", "子", "合", "地", "心"}
            Xx0()
        ElseIf FAST = "雜" Then
            ' 雜 is also the second follower under 龐. As with every cross-reference in this chain,
            ' the link exists only in list contents, not in any call between branches.
            FASTary = New Object() {"誌", "草", "物", "貨", "糧", "費", "項", "音", "質", "亂", "居", "耍", "務", "處", "事", "役", "記", "念"}
            Xx0()
        ElseIf FAST = "雙" Then
            FASTary = New Object() {"方", "重", "手", "打", "親", "溪", "層", "腳", "十", "軌", "面", "園", "號", "連", "線", "葉", "臂", "全"}
            Xx0()
        ElseIf FAST = "雛" Then
            FASTary = New Object() {"妓", "型", "菊", "形", "鳥"}
            Xx0()
        ElseIf FAST = "雞" Then
            FASTary = New Object() {"蛋", "肉", "籠", "舍", "湯", "胸", "婆", "隻", "姦", "肋", "腿", "眼", "叫", "頭", "尾", "爪", "冠", "鳴"}
            Xx0()
        ElseIf FAST = "鞦" Then
            ' The single follower completes a two-character word. FASTary.Length is 1 after this
            ' branch.
            FASTary = New Object() {"韆"}
            Xx0()
        ElseIf FAST = "鞭" Then
            FASTary = New Object() {"炮", "策", "打", "子", "笞", "毛", "屍", "撻", "砲"}
            Xx0()
        ElseIf FAST = "額" Then
            FASTary = New Object() {"度", "外", "頭", "數", "角"}
            Xx0()
        ElseIf FAST = "顏" Then
            FASTary = New Object() {"色", "面", "料"}
            Xx0()
        ElseIf FAST = "題" Then
            ' The sixth entry, 簽, is a key further down. 題 itself appears as a follower under 難,
            ' so these keys point at one another only through data.
            FASTary = New Object() {"材", "目", "字", "名", "詞", "簽", "解", "款"}
            Xx0()
        ElseIf FAST = "餿" Then
            FASTary = New Object() {"水"}
            Xx0()
        ElseIf FAST = "餽" Then
            ' 贈 here is also a key lower in the chain, with eight followers of its own.
            FASTary = New Object() {"贈"}
            Xx0()
        ElseIf FAST = "騎" Then
            FASTary = New Object() {"士", "樓", "乘", "車", "兵", "師", "警", "術", "驢", "縫"}
            Xx0()
        ElseIf FAST = "鬆" Then
            FASTary = New Object() {"懈", "散", "弛", "動", "軟", "手", "綁", "緊", "口", "開", "脫", "緩", "快"}
            Xx0()
        ElseIf FAST = "魏" Then
            FASTary = New Object() {"國", "徵", "碑"}
            Xx0()
        ElseIf FAST = "魍" Then
            FASTary = New Object() {"魎"}
            Xx0()
        ElseIf FAST = "鯊" Then
            ' 鯊, 鯽, 鯨, 鯖 and 鯛 each get a one-entry list holding 魚, built in separate branches.
            ' Changing one of those lists does not change the others. 鯉 differs by adding 躍.
            FASTary = New Object() {"魚"}
            Xx0()
        ElseIf FAST = "鯉" Then
            FASTary = New Object() {"魚", "躍"}
            Xx0()
        ElseIf FAST = "鯽" Then
            FASTary = New Object() {"魚"}
            Xx0()
        ElseIf FAST = "鵝" Then
            FASTary = New Object() {"鑾", "蛋", "卵", "毛", "黃"}
            Xx0()
        ElseIf FAST = "嚥" Then
            FASTary = New Object() {"下"}
            Xx0()
        ElseIf FAST = "壞" Then
            ' 壞 appears again as a follower in the very next list with more than one entry, under
            ' 寵. Its position there does not depend on this branch.
            FASTary = New Object() {"人", "事", "處", "球", "死", "話", "蛋", "心", "透"}
            Xx0()
        ElseIf FAST = "壟" Then
            FASTary = New Object() {"斷"}
            Xx0()
        ElseIf FAST = "寵" Then
            ' The fourth entry, 壞, is the key tested two branches above. A key and a list that
            ' mentions it may appear in either order in the chain.
            FASTary = New Object() {"物", "愛", "兒", "壞", "信", "幸"}
            Xx0()
        ElseIf FAST = "龐" Then
            FASTary = New Object() {"大", "雜", "然"}
            Xx0()
        ElseIf FAST = "廬" Then
            FASTary = New Object() {"山"}
            Xx0()
        ElseIf FAST = "懲" Then
            FASTary = New Object() {"治", "罰", "處", "戒", "辦"}
            Xx0()
        ElseIf FAST = "懷" Then
            ' Eighteen entries. 懷 is itself a follower under 襟 and 關, both tested later, so the
            ' character appears both as a key here and as list content there.
            FASTary = New Object() {"疑", "孕", "念", "抱", "恨", "舊", "胎", "裡", "德", "仁", "遠", "中", "寧", "古", "鄉", "春", "想", "王"}
            Xx0()
        ElseIf FAST = "懶" Then
            FASTary = New Object() {"得", "散", "惰", "人"}
            Xx0()
        ElseIf FAST = "懵" Then
            ' The key repeats itself as a follower so the doubled form can be entered. The keys 瀟,
            ' 鏘 and 寶 also list themselves. Under 鏘 it is the only follower.
            FASTary = New Object() {"懂", "懵"}
            Xx0()
        ElseIf FAST = "攀" Then
            FASTary = New Object() {"升", "登", "附", "越", "談", "緣", "折", "枝"}
            Xx0()
        ElseIf FAST = "曠" Then
            FASTary = New Object() {"野", "職", "課", "地", "世", "廢"}
            Xx0()
        ElseIf FAST = "曝" Then
            FASTary = New Object() {"光", "曬", "露"}
            Xx0()
        ElseIf FAST = "櫥" Then
            FASTary = New Object() {"窗", "櫃"}
            Xx0()
        ElseIf FAST = "瀛" Then
            FASTary = New Object() {"海", "台"}
            Xx0()
        ElseIf FAST = "瀟" Then
            ' Both 灑 and its variant 洒 are kept, so either written form is offered. The same
            ' pairing appears for 藥 and 葯 under 醫, and for 炮 and 砲 under 鞭.
            FASTary = New Object() {"灑", "洒", "瀟"}
            Xx0()
        ElseIf FAST = "瀚" Then
            FASTary = New Object() {"海"}
            Xx0()
        ElseIf FAST = "瀝" Then
            FASTary = New Object() {"青", "血"}
            Xx0()
        ElseIf FAST = "瀕" Then
            FASTary = New Object() {"臨"}
            Xx0()
        ElseIf FAST = "爆" Then
            FASTary = New Object() {"發", "炸", "竹", "裂", "滿", "破", "出", "笑"}
            Xx0()
        ElseIf FAST = "獸" Then
            ' The first entry, 醫, is one of the earliest keys tested. As a follower here it sits
            ' at FASTary(0).
            FASTary = New Object() {"醫", "慾", "性", "皮", "行", "骨", "力", "類", "心"}
            Xx0()
        ElseIf FAST = "瓊" Then
            FASTary = New Object() {"瑤", "漿", "麻"}
            Xx0()
        ElseIf FAST = "瓣" Then
            FASTary = New Object() {"膜"}
            Xx0()
        ElseIf FAST = "疆" Then
            FASTary = New Object() {"界", "域", "土", "場"}
            Xx0()
        ElseIf FAST = "癟" Then
            FASTary = New Object() {"三"}
            Xx0()
        ElseIf FAST = "癡" Then
            FASTary = New Object() {"情", "呆", "人", "心"}
            Xx0()
        ElseIf FAST = "矇" Then
            ' 騙 in this list is also a key further down. 矇 and 騙 are matched by separate tests,
            ' and neither branch depends on the other having run.
            FASTary = New Object() {"騙", "混", "矓", "住"}
            Xx0()
        ElseIf FAST = "礙" Then
            FASTary = New Object() {"難", "事", "眼", "手", "口"}
            Xx0()
        ElseIf FAST = "禱" Then
            FASTary = New Object() {"告", "詞"}
            Xx0()
        ElseIf FAST = "穩" Then
            ' Eleven entries. 定 and 住 also appear under 鎖, and 住 under 矇 and 攔, each in its own
            ' array.
            FASTary = New Object() {"定", "健", "固", "住", "重", "當", "步", "賺", "紮", "妥", "度"}
            Xx0()
        ElseIf FAST = "簾" Then
            FASTary = New Object() {"幕"}
            Xx0()
        ElseIf FAST = "簿" Then
            FASTary = New Object() {"記", "本"}
            Xx0()
        ElseIf FAST = "簽" Then
            ' Thirteen entries. The fourth, 證, has its own branch below, and 簽 is a follower under
            ' 題 higher up.
            FASTary = New Object() {"署", "約", "訂", "證", "名", "定", "發", "到", "字", "呈", "收", "出", "印"}
            Xx0()
        ElseIf FAST = "簷" Then
            FASTary = New Object() {"下", "前"}
            Xx0()
        ElseIf FAST = "繫" Then
            FASTary = New Object() {"於", "上", "繩"}
            Xx0()
        ElseIf FAST = "繩" Then
            ' The branch just above lists 繩 as a follower of 繫, and here 繩 has its own followers.
            ' Only one of the two tests can succeed in a single call.
            FASTary = New Object() {"索", "子", "結", "墨"}
            Xx0()
        ElseIf FAST = "繪" Then
            FASTary = New Object() {"畫", "圖", "製", "出", "成", "影"}
            Xx0()
        ElseIf FAST = "羅" Then
            FASTary = New Object() {"東", "馬", "漢", "織", "蘭", "致", "素", "列", "布", "盤", "拜"}
            Xx0()
        ElseIf FAST = "繳" Then
            FASTary = New Object() {"納", "交", "款", "稅", "費", "付", "出", "回", "驗", "庫", "械", "卷"}
            Xx0()
        ElseIf FAST = "羹" Then
            FASTary = New Object() {"湯"}
            Xx0()
        ElseIf FAST = "臘" Then
            FASTary = New Object() {"肉", "腸", "月", "味"}
            Xx0()
        ElseIf FAST = "藩" Then
            FASTary = New Object() {"籬", "鎮"}
            Xx0()
        ElseIf FAST = "藝" Then
            FASTary = New Object() {"術", "人", "文", "品", "展", "壇", "能", "專", "名", "妓", "事", "林"}
            Xx0()
        ElseIf FAST = "藕" Then
            FASTary = New Object() {"斷", "色"}
            Xx0()
        ElseIf FAST = "藤" Then
            ' 鞭 is an earlier key, so with FAST = "鞭" the match happens well before this branch is
            ' reached.
            FASTary = New Object() {"椅", "條", "鞭", "製", "蔓"}
            Xx0()
        ElseIf FAST = "藥" Then
            ' Eighteen entries. FAST = "藥" reaches this branch only after dozens of failed tests
            ' above it. This key also appears as a follower under 醫.
            FASTary = New Object() {"品", "物", "劑", "商", "房", "師", "廠", "材", "水", "膏", "效", "包", "方", "局", "用", "酒", "性", "店"}
            Xx0()
        ElseIf FAST = "蠅" Then
            ' This three-character entry completes a four-character phrase. Like the other
            ' multi-character entries, it sits in the list as a single element and is offered as
            ' one candidate.
            FASTary = New Object() {"頭小利"}
            Xx0()
        ElseIf FAST = "蟹" Then
            FASTary = New Object() {"黃"}
            Xx0()
        ElseIf FAST = "蟾" Then
            FASTary = New Object() {"蜍"}
            Xx0()
        ElseIf FAST = "襟" Then
            FASTary = New Object() {"懷"}
            Xx0()
        ElseIf FAST = "譁" Then
            FASTary = New Object() {"然", "眾"}
            Xx0()
        ElseIf FAST = "譜" Then
            FASTary = New Object() {"曲", "出", "寫", "子", "系"}
            Xx0()
        ElseIf FAST = "識" Then
            FASTary = New Object() {"破", "字", "別", "得", "貨", "見", "趣", "相"}
            Xx0()
        ElseIf FAST = "證" Then
            ' Fourteen entries. FAST lands here when it holds 證, the character that 簽 lists as a
            ' follower.
            FASTary = New Object() {"券", "明", "實", "據", "人", "件", "書", "物", "詞", "道", "言", "婚", "驗", "悟"}
            Xx0()
        ElseIf FAST = "譏" Then
            FASTary = New Object() {"為", "諷", "評", "笑", "刺"}
            Xx0()
        ElseIf FAST = "贈" Then
            FASTary = New Object() {"送", "與", "品", "給", "予", "閱", "獎", "言"}
            Xx0()
        ElseIf FAST = "贊" Then
            FASTary = New Object() {"成", "同", "助", "許", "賞", "美", "歎"}
            Xx0()
        ElseIf FAST = "蹲" Then
            FASTary = New Object() {"下"}
            Xx0()
        ElseIf FAST = "蹺" Then
            FASTary = New Object() {"課"}
            Xx0()
        ElseIf FAST = "轎" Then
            FASTary = New Object() {"車", "子", "夫"}
            Xx0()
        ElseIf FAST = "辭" Then
            ' Eighteen entries. 藻 here is also a key further down, whose only follower is 類, and 類
            ' is itself a key with nine followers.
            FASTary = New Object() {"職", "去", "呈", "典", "退", "意", "世", "行", "令", "句", "歲", "色", "修", "藻", "彙", "海", "官", "別"}
            Xx0()
        ElseIf FAST = "邊" Then
            ' Eighteen entries. Three of them are keys too: 疆 and 鎮 are tested earlier, and 關
            ' later.
            FASTary = New Object() {"緣", "界", "境", "陲", "際", "防", "疆", "線", "政", "區", "遠", "門", "上", "飾", "沿", "外", "鎮", "關"}
            Xx0()
        ElseIf FAST = "邋" Then
            FASTary = New Object() {"遢"}
            Xx0()
        ElseIf FAST = "醱" Then
            FASTary = New Object() {"酵"}
            Xx0()
        ElseIf FAST = "鏡" Then
            FASTary = New Object() {"頭", "子", "片", "面", "中", "框", "架", "台", "屏"}
            Xx0()
        ElseIf FAST = "鏑" Then
            FASTary = New Object() {"矢"}
            Xx0()
        ElseIf FAST = "鏟" Then
            FASTary = New Object() {"除"}
            Xx0()
        ElseIf FAST = "鏈" Then
            FASTary = New Object() {"條", "子"}
            Xx0()
        ElseIf FAST = "鏖" Then
            FASTary = New Object() {"戰"}
            Xx0()
        ElseIf FAST = "鏢" Then
            FASTary = New Object() {"客"}
            Xx0()
        ElseIf FAST = "鏘" Then
            FASTary = New Object() {"鏘"}
            Xx0()
        ElseIf FAST = "鏤" Then
            FASTary = New Object() {"刻"}
            Xx0()
        ElseIf FAST = "鏗" Then
            ' The first follower, 鏘, is the key tested two branches above, whose list holds only
            ' itself.
            FASTary = New Object() {"鏘", "然"}
            Xx0()
        ElseIf FAST = "關" Then
            ' Eighteen entries. 懷 in this list is a key tested much earlier, and this key, 關, is
            ' itself a follower under 邊 and 難.
            FASTary = New Object() {"係", "切", "心", "鍵", "稅", "於", "懷", "卡", "注", "閉", "說", "中", "西", "門", "員", "聯", "廟", "渡"}
            Xx0()
        ElseIf FAST = "隴" Then
            FASTary = New Object() {"山"}
            Xx0()
        ElseIf FAST = "難" Then
            ' Eighteen entries. 題 is near the top of the chain and 關 is just above this branch.
            ' Both are keys and followers at once.
            FASTary = New Object() {"以", "免", "得", "怪", "道", "題", "過", "逃", "度", "關", "為", "民", "堪", "言", "忘", "事", "找", "耐"}
            Xx0()
        ElseIf FAST = "霪" Then
            FASTary = New Object() {"雨"}
            Xx0()
        ElseIf FAST = "霧" Then
            FASTary = New Object() {"峰", "社", "氣", "台"}
            Xx0()
        ElseIf FAST = "韜" Then
            FASTary = New Object() {"光", "略"}
            Xx0()
        ElseIf FAST = "韻" Then
            FASTary = New Object() {"律", "味", "事", "文", "致", "母"}
            Xx0()
        ElseIf FAST = "類" Then
            FASTary = New Object() {"似", "型", "別", "此", "推", "比", "書", "同", "屬"}
            Xx0()
        ElseIf FAST = "願" Then
            FASTary = New Object() {"意", "望"}
            Xx0()
        ElseIf FAST = "顛" Then
            FASTary = New Object() {"覆", "峰", "倒", "簸"}
            Xx0()
        ElseIf FAST = "饅" Then
            FASTary = New Object() {"頭"}
            Xx0()
        ElseIf FAST = "騙" Then
            FASTary = New Object() {"局", "人", "走", "子", "取", "案", "術", "財", "錢"}
            Xx0()
        ElseIf FAST = "鬍" Then
            FASTary = New Object() {"子", "鬚"}
            Xx0()
        ElseIf FAST = "鯨" Then
            FASTary = New Object() {"魚"}
            Xx0()
        ElseIf FAST = "鯖" Then
            FASTary = New Object() {"魚"}
            Xx0()
        ElseIf FAST = "鯛" Then
            FASTary = New Object() {"魚"}
            Xx0()
        ElseIf FAST = "鵲" Then
            FASTary = New Object() {"橋", "巢"}
            Xx0()
        ElseIf FAST = "鵪" Then
            FASTary = New Object() {"鶉"}
            Xx0()
        ElseIf FAST = "鵬" Then
            ' Another three-character entry. The whole idiom tail is offered as one candidate
            ' rather than being split into separate picks.
            FASTary = New Object() {"程萬里"}
            Xx0()
        ElseIf FAST = "麒" Then
            FASTary = New Object() {"麟"}
            Xx0()
        ElseIf FAST = "麗" Then
            FASTary = New Object() {"水", "都", "人", "質"}
            Xx0()
        ElseIf FAST = "勸" Then
            ' Sixteen entries, so UBound(FASTary) is 15 after this assignment.
            FASTary = New Object() {"導", "阻", "募", "告", "說", "解", "架", "化", "慰", "酒", "善", "誘", "業", "戒", "諫", "勉"}
            Xx0()
        ElseIf FAST = "嚴" Then
            ' Eighteen entries. The tenth, 懲, is a key tested much earlier, with five followers.
            FASTary = New Object() {"重", "格", "厲", "密", "禁", "謹", "肅", "正", "苛", "懲", "辦", "詞", "防", "守", "刑", "峻", "酷", "寒"}
            Xx0()
        ElseIf FAST = "壤" Then
            FASTary = New Object() {"土"}
            Xx0()
        ElseIf FAST = "孽" Then
            FASTary = New Object() {"種", "障", "子"}
            Xx0()
        ElseIf FAST = "寶" Then
            ' Eighteen entries. The sixth is 寶 itself, so FASTary(5) equals FAST after this branch
            ' runs.
            FASTary = New Object() {"座", "貴", "島", "石", "貝", "寶", "山", "玉", "劍", "塔", "藏", "慶", "珠", "地", "殿", "物", "藍", "庫"}
            Xx0()
        ElseIf FAST = "懸" Then
            FASTary = New Object() {"掛", "殊", "案", "浮", "賞", "崖", "疑", "吊", "空", "腕"}
            Xx0()
        ElseIf FAST = "懺" Then
            FASTary = New Object() {"悔"}
            Xx0()
        ElseIf FAST = "攔" Then
            FASTary = New Object() {"截", "阻", "車", "住", "路", "劫", "腰"}
            Xx0()
        ElseIf FAST = "攙" Then
            FASTary = New Object() {"扶"}
            Xx0()
        ElseIf FAST = "瀰" Then
            FASTary = New Object() {"漫"}
            Xx0()
        ElseIf FAST = "爐" Then
            FASTary = New Object() {"灶", "火", "床", "渣"}
            Xx0()
        ElseIf FAST = "獻" Then
            ' The third entry, 藝, is an earlier key. FAST = "藝" would have matched before reaching
            ' this test.
            FASTary = New Object() {"身", "花", "藝", "金", "上", "技", "策", "禮", "出", "媚", "計", "醜", "酒"}
            Xx0()
        ElseIf FAST = "癥" Then
            FASTary = New Object() {"結", "候"}
            Xx0()
        ElseIf FAST = "礦" Then
            ' Seventeen entries, so UBound(FASTary) is 16. The same count applies to 籌 below.
            FASTary = New Object() {"工", "場", "區", "業", "石", "務", "油", "泉", "產", "坑", "藏", "物", "城", "砂", "山", "脈", "局"}
            Xx0()
        ElseIf FAST = "礬" Then
            FASTary = New Object() {"土"}
            Xx0()
        ElseIf FAST = "礫" Then
            FASTary = New Object() {"石", "土"}
            Xx0()
        ElseIf FAST = "竇" Then
            FASTary = New Object() {"憲"}
            Xx0()
        ElseIf FAST = "競" Then
            FASTary = New Object() {"爭", "選", "賽", "標", "技", "相", "逐", "渡", "購", "走", "奪"}
            Xx0()
        ElseIf FAST = "籌" Then
            FASTary = New Object() {"碼", "備", "組", "措", "設", "劃", "募", "建", "辦", "款", "集", "畫", "謀", "到", "議", "算", "撥"}
            Xx0()
        ElseIf FAST = "籃" Then
            FASTary = New Object() {"球", "賽", "協", "隊", "壇", "運", "子", "框", "裝"}
            Xx0()
        ElseIf FAST = "籍" Then
            FASTary = New Object() {"貫"}
            Xx0()
        ElseIf FAST = "糯" Then
            FASTary = New Object() {"米"}
            Xx0()
        ElseIf FAST = "辮" Then
            FASTary = New Object() {"子"}
            Xx0()
        ElseIf FAST = "繽" Then
            FASTary = New Object() {"紛"}
            Xx0()
        ElseIf FAST = "繼" Then
            FASTary = New Object() {"續", "而", "承", "任", "母", "父", "志", "室", "子", "起", "位", "嗣"}
            Xx0()
        ElseIf FAST = "纂" Then
            FASTary = New Object() {"修"}
            Xx0()
        ElseIf FAST = "罌" Then
            FASTary = New Object() {"粟"}
            Xx0()
        ElseIf FAST = "耀" Then
            FASTary = New Object() {"眼", "武"}
            Xx0()
        ElseIf FAST = "艦" Then
            FASTary = New Object() {"艇", "隊", "上", "長", "隻", "砲"}
            Xx0()
        ElseIf FAST = "藻" Then
            ' The only follower, 類, is a key tested earlier with its own nine-entry list.
            FASTary = New Object() {"類"}
            Xx0()
        ElseIf FAST = "蘆" Then
            FASTary = New Object() {"竹", "洲", "葦", "筍", "薈", "花"}
            Xx0()
        ElseIf FAST = "蘋" Then
            FASTary = New Object() {"果"}
            Xx0()
        ElseIf FAST = "蘇" Then
            FASTary = New Object() {"聯", "澳", "俄", "州", "打", "丹", "武", "秦"}
            Xx0()
        ElseIf FAST = "蘊" Then
            FASTary = New Object() {"藏", "含", "涵", "藉", "釀"}
            Xx0()
        ElseIf FAST = "蠕" Then
            FASTary = New Object() {"動", "蟲"}
            Xx0()
        ElseIf FAST = "襤" Then
            FASTary = New Object() {"褸"}
            Xx0()
        ElseIf FAST = "覺" Then
            FASTary = New Object() {"得", "醒", "民", "悟", "出", "查"}
            Xx0()
        ElseIf FAST = "觸" Then
            ' Eighteen entries, with 覺 at FASTary(13). 覺 is the key tested just above, and 警 below
            ' lists it too.
            FASTary = New Object() {"犯", "法", "礁", "角", "媒", "摸", "發", "怒", "目", "動", "感", "擊", "電", "覺", "網", "殺", "鬚", "手"}
            Xx0()
        ElseIf FAST = "議" Then
            FASTary = New Object() {"員", "會", "長", "事", "案", "程", "題", "場", "價", "決", "處", "論", "定", "請", "和", "院"}
            Xx0()
        ElseIf FAST = "譬" Then
            FASTary = New Object() {"如", "喻"}
            Xx0()
        ElseIf FAST = "警" Then
            ' Eighteen entries. 覺 sits at FASTary(10), a different index from its place under 觸.
            FASTary = New Object() {"方", "局", "察", "員", "訊", "力", "告", "政", "探", "界", "覺", "車", "總", "衛", "官", "示", "所", "備"}
            Xx0()
        ElseIf FAST = "譯" Then
            FASTary = New Object() {"音", "成", "員", "本", "名", "註", "者", "筆"}
            Xx0()
        ElseIf FAST = "贏" Then
            FASTary = New Object() {"得", "家", "取", "錢"}
            Xx0()
        ElseIf FAST = "贍" Then
            ' This two-character entry lets one pick complete a three-character word.
            FASTary = New Object() {"養費"}
            Xx0()
        ElseIf FAST = "躁" Then
            FASTary = New Object() {"進"}
            Xx0()
        ElseIf FAST = "釋" Then
            ' Ten entries. Nothing in X22 depends on how many followers a key has; any length from
            ' one up is assigned the same way.
            FASTary = New Object() {"放", "出", "文", "迦", "疑", "例", "道", "然", "俘", "夢"}
            Xx0()
        ElseIf FAST = "鐘" Then
            ' This is the last key tested before the fallback. A new key for this chain belongs
            ' above the Else, or it will never be reached and X23 will handle it instead.
            FASTary = New Object() {"頭", "錶", "乳", "聲", "點", "擺", "樓"}
            ' With FAST = "鐘", every earlier test fails before this one matches, so this matched
            ' key costs the most comparisons. After the assignment, FASTary.Length is 7.
            Xx0()
        Else
            ' No key in this chain matched. FASTary is not cleared here, so X23 sees the previous
            ' list unless it assigns its own.
            X23()
        End If
    End Sub
End Class

Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Assigns the candidate lists DATAX201 through DATAX400, one array per syllable. A list is
    ''' tied to its syllable only by the number in its field name, so moving a run of characters to
    ''' another line moves it to another syllable. Every call builds fresh arrays and replaces
    ''' whatever the fields held, so a change made to a list after this runs is lost on the next
    ''' call, while anything still holding an earlier array keeps seeing the old contents.
    ''' </summary>
    Sub SetAtr2()
        ' The number in New Object(n) is the upper bound, not the count: New Object(4) holds
        ' indices 0 to 4, five entries. An initializer whose item count differs from n + 1 does
        ' not compile, so adding or removing a character means changing the bound by the same
        ' amount. Entries are typed Object even though each is a string, so code reading a list
        ' gets Object values and must convert them before treating them as text.
        DATAX201 = New Object(4) {"乒", "娉", "砯", "頩", "覮"}
        ' 鋪 sits in this list and again in DATAX246, so a character is not unique to one list, and
        ' a lookup from a character back to its list can match more than one.
        DATAX202 = New Object(8) {"撲", "仆", "鋪", "噗", "扑", "痡", "醭", "抪", "瞨"}
        DATAX203 = New Object(5) {"爬", "扒", "琶", "耙", "杷", "跁"}
        DATAX204 = New Object(3) {"婆", "鄱", "皤", "櫇"}
        DATAX205 = New Object(5) {"排", "牌", "徘", "俳", "簰", "棑"}
        DATAX206 = New Object(8) {"培", "賠", "陪", "裴", "邳", "碚", "毰", "陫", "荖"}
        ' 炮 appears here and again in DATAX238. The two lists are separate arrays, so removing or
        ' moving the character in one leaves the other copy in place.
        DATAX207 = New Object(10) {"袍", "咆", "刨", "匏", "庖", "麃", "炰", "齙", "鞄", "炮", "瓟"}
        DATAX208 = New Object(3) {"掊", "裒", "抔", "捊"}
        ' Bound 17 gives 18 entries. 胖 here, at index 4, is also the only entry of DATAX240, and 蹣
        ' recurs in DATAX264.
        DATAX209 = New Object(17) {"盤", "磐", "蟠", "般", "胖", "槃", "蹣", "磻", "踫", "鞶", "幋", "縏", "柈", "瀊", "蒰", "媻", "搫", "跘"}
        DATAX210 = New Object(2) {"盆", "湓", "葐"}
        DATAX211 = New Object(12) {"旁", "龐", "膀", "螃", "徬", "蒡", "厖", "尨", "雱", "逄", "庬", "篣", "舽"}
        ' Counting 朋 as index 0, the last entry 鑝 sits at index 22, exactly the bound. Checking
        ' the last index against the bound is the quickest way to confirm an edited list.
        DATAX212 = New Object(22) {"朋", "彭", "澎", "蓬", "膨", "硼", "棚", "鵬", "篷", "蟛", "芃", "淜", "鬅", "痭", "錋", "倗", "輣", "傰", "韸", "髼", "憉", "樥", "鑝"}
        ' There are thirty-five characters under bound 34, and 罷 is at index 13. Inserting one
        ' character ahead of it moves 罷 and every later entry up one index, so any stored index
        ' into this list would then name a different character.
        DATAX213 = New Object(34) {"皮", "疲", "脾", "琵", "枇", "裨", "啤", "毗", "埤", "沘", "貔", "陂", "羆", "罷", "紕", "郫", "陴", "鼙", "鈹", "膍", "毘", "阰", "蚽", "蜱", "玭", "笓", "鈚", "錍", "魾", "螷", "犤", "毞", "猈", "藣", "蠯"}
        DATAX214 = New Object(2) {"瓢", "嫖", "淲"}
        DATAX215 = New Object(6) {"便", "胼", "駢", "諞", "蹁", "楩", "骿"}
        DATAX216 = New Object(6) {"貧", "瀕", "頻", "顰", "嬪", "嚬", "矉"}
        DATAX217 = New Object(26) {"平", "瓶", "憑", "評", "屏", "蘋", "萍", "坪", "枰", "泙", "帡", "洴", "缾", "軿", "俜", "玶", "甹", "苹", "郱", "呯", "竮", "艵", "蛢", "馮", "荓", "蓱", "炾"}
        ' 朴 appears here and again in DATAX235.
        DATAX218 = New Object(19) {"僕", "樸", "葡", "蒲", "菩", "朴", "蹼", "脯", "濮", "璞", "匍", "莆", "蒱", "襆", "酺", "釙", "鏷", "轐", "纀", "墣"}
        DATAX219 = New Object(3) {"頗", "剖", "叵", "笸"}
        ' Bound 1 holds two entries. Dropping one character from a list this small leaves New
        ' Object(0), which still holds one entry.
        DATAX220 = New Object(1) {"矲", "俖"}
        DATAX221 = New Object(1) {"琣", "昢"}
        ' A bound of 0 means exactly one entry, not an empty list; every list here holds at least
        ' one character.
        DATAX222 = New Object(0) {"跑"}
        ' 剖 is the first entry of this list and also the first of DATAX219; a change to one copy
        ' does not carry over to the other.
        DATAX223 = New Object(3) {"剖", "瓿", "棓", "婄"}
        DATAX224 = New Object(0) {"坢"}
        DATAX225 = New Object(2) {"呠", "翸", "翉"}
        DATAX226 = New Object(1) {"嗙", "耪"}
        DATAX227 = New Object(1) {"捧", "皏"}
        ' 否 here recurs in DATAX324, inside the ㄈ group, so a repeated character can cross from
        ' one marker group into another.
        DATAX228 = New Object(10) {"否", "匹", "疋", "痞", "嚭", "苤", "仳", "庀", "圮", "崥", "諀"}
        DATAX229 = New Object(0) {"撇"}
        DATAX230 = New Object(9) {"漂", "莩", "縹", "瞟", "殍", "皫", "摽", "醥", "犥", "鷅"}
        DATAX231 = New Object(0) {"品"}
        DATAX232 = New Object(0) {"絣"}
        DATAX233 = New Object(10) {"普", "浦", "埔", "譜", "圃", "溥", "烳", "氆", "鐠", "潽", "誧"}
        DATAX234 = New Object(3) {"怕", "帕", "帊", "袙"}
        DATAX235 = New Object(10) {"破", "迫", "魄", "珀", "泊", "朴", "粕", "醱", "岶", "烞", "蒪"}
        DATAX236 = New Object(3) {"派", "湃", "鎃", "蒎"}
        DATAX237 = New Object(11) {"配", "佩", "沛", "珮", "霈", "帔", "旆", "浿", "轡", "姵", "翇", "伂"}
        DATAX238 = New Object(6) {"泡", "砲", "炮", "皰", "奅", "麭", "髱"}
        DATAX239 = New Object(13) {"判", "叛", "盼", "畔", "拚", "袢", "泮", "襻", "詊", "頄", "溿", "沜", "牉", "頖"}
        ' This one-character list repeats 胖, which is also the fifth entry, index 4, of DATAX209.
        DATAX240 = New Object(0) {"胖"}
        DATAX241 = New Object(3) {"碰", "堋", "掽", "椪"}
        DATAX242 = New Object(16) {"譬", "闢", "僻", "媲", "屁", "辟", "癖", "甓", "擗", "澼", "濞", "淠", "揊", "潎", "鷿", "髲", "礔"}
        ' 漂 heads this list and is also the first entry of DATAX230.
        DATAX243 = New Object(7) {"票", "漂", "剽", "驃", "彯", "篻", "顠", "蔈"}
        DATAX244 = New Object(2) {"片", "騙", "遍"}
        DATAX245 = New Object(1) {"聘", "牝"}
        ' 鋪 repeats from DATAX202. 舖 is a different code point, so a string comparison treats the
        ' two as different characters.
        DATAX246 = New Object(4) {"暴", "鋪", "瀑", "曝", "舖"}
        ' This one-entry list holds only the bare Zhuyin symbol ㄇ. It sits where the lists for ㄆ
        ' syllables end and those for ㄇ syllables begin; ㄈ and ㄉ get the same kind of marker list
        ' further down.
        DATAX247 = New Object(0) {"ㄇ"}
        ' This is the first list after the ㄇ marker. 嗎 appears here and again in DATAX256 and
        ' DATAX274, three lists in all.
        DATAX248 = New Object(2) {"媽", "嗎", "嬤"}
        DATAX249 = New Object(0) {"摸"}
        DATAX250 = New Object(0) {"貓"}
        DATAX251 = New Object(0) {"悶"}
        DATAX252 = New Object(1) {"咪", "瞇"}
        DATAX253 = New Object(2) {"咩", "乜", "羋"}
        DATAX254 = New Object(0) {"喵"}
        DATAX255 = New Object(0) {"唒"}
        DATAX256 = New Object(2) {"嘛", "嗎", "蟆"}
        DATAX257 = New Object(0) {"麼"}
        ' 嘛 and 蟆 also sit in DATAX256, and 麼 is the single entry of DATAX257, so this list
        ' overlaps two of its neighbours.
        DATAX258 = New Object(5) {"麻", "痲", "嘛", "麼", "蟆", "犘"}
        DATAX259 = New Object(12) {"模", "磨", "摩", "膜", "糢", "魔", "摹", "謨", "蘑", "劘", "嫫", "藦", "髍"}
        DATAX260 = New Object(2) {"埋", "霾", "薶"}
        ' Bound 24 means 25 entries. 沒 here is also the fifth entry, index 4, of DATAX291.
        DATAX261 = New Object(24) {"沒", "煤", "眉", "枚", "梅", "媒", "莓", "霉", "玫", "黴", "楣", "湄", "嵋", "苺", "禖", "郿", "堳", "瑂", "脢", "鋂", "呅", "腜", "塺", "徾", "攗"}
        DATAX262 = New Object(18) {"毛", "茅", "矛", "髦", "錨", "旄", "蟊", "芼", "蝥", "髳", "媌", "堥", "罞", "酕", "嫹", "鶜", "枆", "軞", "渵"}
        DATAX263 = New Object(13) {"謀", "眸", "繆", "牟", "侔", "蝥", "鍪", "蛑", "麰", "洠", "鉾", "鴾", "呣", "哞"}
        DATAX264 = New Object(13) {"蠻", "饅", "瞞", "蹣", "漫", "顢", "謾", "鰻", "璊", "悗", "慲", "槾", "鬘", "鬗"}
        DATAX265 = New Object(7) {"門", "們", "捫", "樠", "鍆", "穈", "菛", "虋"}
        ' There are 21 entries under bound 20. 尨 also appears in DATAX211.
        DATAX266 = New Object(20) {"忙", "芒", "茫", "盲", "氓", "尨", "硭", "邙", "哤", "奀", "杗", "盳", "鋩", "娏", "牻", "痝", "蛖", "駹", "蘉", "鼆", "笀"}
        DATAX267 = New Object(24) {"蒙", "盟", "萌", "矇", "朦", "濛", "檬", "懵", "幪", "甍", "瞢", "艨", "虻", "曚", "甿", "礞", "氋", "雺", "莔", "儚", "蕄", "鄳", "鄸", "饛", "鸏"}
        DATAX268 = New Object(20) {"迷", "彌", "謎", "瀰", "靡", "糜", "麋", "縻", "獼", "蘼", "冞", "麛", "醚", "醾", "檷", "蘪", "攠", "瓕", "爢", "麊", "鸍"}
        DATAX269 = New Object(3) {"苗", "描", "瞄", "鱙"}
        DATAX270 = New Object(8) {"棉", "綿", "眠", "媔", "婂", "蝒", "櫋", "矊", "矏"}
        DATAX271 = New Object(15) {"民", "岷", "玟", "緡", "痻", "苠", "忞", "旻", "鈱", "旼", "錉", "罠", "閺", "怋", "崏", "暋"}
        DATAX272 = New Object(18) {"明", "名", "鳴", "銘", "螟", "冥", "瞑", "暝", "茗", "酩", "溟", "蓂", "鄍", "洺", "榠", "嫇", "覭", "詺", "熐"}
        ' 模 also opens DATAX259, so this two-entry list and that thirteen-entry list share their
        ' first element.
        DATAX273 = New Object(1) {"模", "氁"}
        DATAX274 = New Object(8) {"馬", "螞", "碼", "瑪", "溤", "嗎", "鎷", "鷌", "嘜"}
        DATAX275 = New Object(0) {"抹"}
        DATAX276 = New Object(2) {"買", "嘪", "鷶"}
        DATAX277 = New Object(8) {"美", "每", "鎂", "浼", "媺", "渼", "媄", "挴", "燘"}
        DATAX278 = New Object(3) {"卯", "昴", "泖", "茆"}
        DATAX279 = New Object(2) {"某", "冇", "踇"}
        DATAX280 = New Object(2) {"滿", "屘", "矕"}
        DATAX281 = New Object(0) {"暪"}
        DATAX282 = New Object(7) {"莽", "蟒", "漭", "汒", "庬", "硥", "茻", "壾"}
        DATAX283 = New Object(7) {"猛", "蜢", "艋", "錳", "懵", "蠓", "懞", "瓾"}
        DATAX284 = New Object(10) {"米", "靡", "弭", "敉", "眯", "銤", "渳", "葞", "蔝", "濔", "灖"}
        DATAX285 = New Object(9) {"秒", "渺", "藐", "邈", "緲", "杳", "眇", "淼", "杪", "篎"}
        DATAX286 = New Object(15) {"免", "勉", "緬", "冕", "娩", "靦", "湎", "沔", "偭", "眄", "絻", "丏", "俛", "愐", "喕", "鮸"}
        DATAX287 = New Object(17) {"敏", "憫", "閔", "閩", "抿", "泯", "皿", "湣", "愍", "黽", "澠", "笢", "敃", "刡", "僶", "簢", "敯", "潣"}
        DATAX288 = New Object(2) {"眳", "姳", "慏"}
        DATAX289 = New Object(9) {"母", "畝", "牡", "姆", "拇", "牳", "鉧", "姥", "峔", "砪"}
        DATAX290 = New Object(3) {"罵", "禡", "傌", "榪"}
        ' Bound 47 means 48 entries, running from 末 at index 0 to 嘜 at index 47. 嘜 also closes
        ' DATAX274. 沒, 膜, 磨, 脈 and 藦 each occur in one other list as well.
        DATAX291 = New Object(47) {"末", "莫", "默", "漠", "沒", "膜", "寞", "陌", "歿", "脈", "沫", "秣", "茉", "驀", "墨", "貊", "磨", "瘼", "靺", "歾", "饃", "鄚", "纆", "霢", "嚜", "眽", "瞙", "藦", "暯", "枺", "爅", "妺", "万", "銆", "鏌", "貘", "粖", "蛨", "袹", "嗼", "塻", "慔", "蟔", "鬕", "莈", "覛", "縸", "嘜"}
        DATAX292 = New Object(5) {"賣", "麥", "邁", "脈", "勱", "蝐"}
        DATAX293 = New Object(12) {"妹", "媚", "寐", "昧", "眛", "魅", "瑁", "沬", "袂", "痗", "韎", "煝", "蝞"}
        ' The nineteen characters run from index 0 to 18. 瑁 also sits in DATAX293, and 旄 and 芼 sit
        ' in DATAX262.
        DATAX294 = New Object(18) {"帽", "冒", "貌", "貿", "茂", "瑁", "懋", "旄", "耄", "媢", "楙", "眊", "瞀", "芼", "袤", "毷", "艒", "萺", "鄮"}
        DATAX295 = New Object(12) {"慢", "漫", "曼", "蔓", "幔", "嫚", "鏝", "縵", "墁", "熳", "澫", "僈", "獌"}
        DATAX296 = New Object(2) {"悶", "燜", "懣"}
        DATAX297 = New Object(3) {"夢", "孟", "霿", "霥"}
        DATAX298 = New Object(22) {"密", "蜜", "秘", "祕", "覓", "泌", "汨", "謐", "宓", "冪", "塓", "幦", "鼏", "羃", "幎", "漞", "糸", "峚", "榓", "滵", "蔤", "蠠", "嘧"}
        DATAX299 = New Object(12) {"滅", "蔑", "衊", "篾", "蠛", "幭", "覕", "搣", "薎", "懱", "瀎", "礣", "鱴"}
        DATAX300 = New Object(3) {"妙", "廟", "繆", "玅"}
        DATAX301 = New Object(0) {"謬"}
        ' The order inside the initializer fixes each index: here 面 is index 0 and 麵 is index 1,
        ' and every call rebuilds them in that order.
        DATAX302 = New Object(1) {"面", "麵"}
        DATAX303 = New Object(1) {"命", "暝"}
        ' This is the last list before the ㄈ marker. With bound 22, its final entry 莯 is at index
        ' 22.
        DATAX304 = New Object(22) {"木", "目", "幕", "牧", "慕", "墓", "募", "穆", "睦", "暮", "沐", "苜", "鶩", "楘", "霂", "鉬", "炑", "坶", "毣", "蚞", "幙", "鞪", "莯"}
        ' Marker list for ㄈ, built like DATAX247 for ㄇ; the lists that follow hold ㄈ syllables up
        ' to the next marker.
        DATAX305 = New Object(0) {"ㄈ"}
        ' This is the first list after the ㄈ marker. 伐 here recurs in DATAX313.
        DATAX306 = New Object(2) {"發", "伐", "瞂"}
        DATAX307 = New Object(13) {"非", "飛", "菲", "扉", "啡", "妃", "緋", "霏", "馡", "騑", "鯡", "騛", "婓", "裶"}
        DATAX308 = New Object(11) {"番", "翻", "蕃", "繙", "幡", "帆", "旛", "籓", "僠", "嬏", "轓", "鱕"}
        DATAX309 = New Object(16) {"分", "紛", "芬", "氛", "吩", "棻", "玢", "酚", "雰", "昐", "鈖", "砏", "翂", "衯", "饙", "梤", "鳻"}
        DATAX310 = New Object(8) {"方", "芳", "坊", "枋", "邡", "淓", "鈁", "匚", "汸"}
        DATAX311 = New Object(24) {"風", "蜂", "封", "豐", "瘋", "峰", "鋒", "丰", "烽", "楓", "諷", "酆", "葑", "灃", "犎", "捀", "桻", "妦", "檒", "偑", "崶", "蘴", "飌", "麷", "猦"}
        ' 夫 opens this list and is also the entry at index 22 of DATAX321. 姇 recurs in DATAX337.
        DATAX312 = New Object(26) {"夫", "膚", "敷", "孵", "伕", "麩", "跗", "趺", "柎", "砆", "鄜", "鈇", "箙", "罦", "衭", "稃", "邞", "泭", "怤", "尃", "荴", "綒", "鳺", "姇", "糐", "璷", "紨"}
        DATAX313 = New Object(8) {"乏", "伐", "罰", "閥", "筏", "砝", "茷", "疺", "藅"}
        DATAX314 = New Object(1) {"佛", "坲"}
        DATAX315 = New Object(4) {"肥", "淝", "腓", "萉", "蜰"}
        DATAX316 = New Object(3) {"罘", "芣", "紑", "剻"}
        ' There are twenty-nine entries under bound 28. 帆 and 蕃 also sit in DATAX308.
        DATAX317 = New Object(28) {"凡", "煩", "繁", "帆", "蕃", "礬", "藩", "樊", "蘩", "璠", "籵", "墦", "燔", "膰", "蠜", "蹯", "颿", "笲", "釩", "瀿", "鐇", "勫", "橎", "薠", "羳", "鷭", "杋", "柉", "瀪"}
        DATAX318 = New Object(19) {"墳", "焚", "汾", "枌", "棼", "蚡", "豶", "鼖", "幩", "濆", "轒", "鼢", "妢", "炃", "羒", "蒶", "黂", "弅", "蕡", "鐼"}
        DATAX319 = New Object(5) {"房", "防", "妨", "肪", "坊", "魴"}
        DATAX320 = New Object(7) {"逢", "縫", "馮", "夆", "渢", "堸", "艂", "摓"}
        ' Largest list in this set: New Object(68) holds 69 characters, indices 0 to 68. Lists
        ' this long are where a hand count most easily goes wrong; a 70th character needs New
        ' Object(69).
        DATAX321 = New Object(68) {"服", "福", "扶", "浮", "符", "伏", "彿", "縛", "幅", "俘", "拂", "苻", "弗", "孚", "袱", "芙", "輻", "蝠", "匐", "蜉", "罘", "涪", "夫", "郛", "莩", "怫", "蚨", "桴", "紼", "茯", "菔", "紱", "咈", "洑", "綍", "艴", "芾", "茀", "艀", "刜", "帗", "笰", "葍", "袚", "氟", "棴", "澓", "烰", "枹", "玸", "岪", "枎", "垘", "昲", "柫", "琈", "虙", "踾", "鳧", "巿", "沷", "祓", "翇", "韍", "諨", "鴔", "黻", "鵩", "鶝"}
        DATAX322 = New Object(1) {"法", "髮"}
        DATAX323 = New Object(12) {"匪", "翡", "斐", "蜚", "誹", "悱", "菲", "朏", "棐", "榧", "篚", "奜", "餥"}
        DATAX324 = New Object(4) {"否", "缶", "殕", "缹", "鴀"}
        DATAX325 = New Object(2) {"反", "返", "魬"}
        DATAX326 = New Object(1) {"粉", "黺"}
        DATAX327 = New Object(9) {"訪", "彷", "仿", "紡", "倣", "舫", "昉", "瓬", "髣", "鶭"}
        DATAX328 = New Object(1) {"唪", "覂"}
        ' 父 is the last entry here, at index 25, and also the first entry of DATAX337. Reordering
        ' either list changes the index at which it is found.
        DATAX329 = New Object(25) {"府", "腐", "撫", "輔", "甫", "斧", "俯", "釜", "脯", "腑", "莆", "滏", "嘸", "拊", "黼", "簠", "頫", "郙", "弣", "鯆", "暊", "冹", "蜅", "蚥", "軵", "父"}
        DATAX330 = New Object(1) {"法", "琺"}
        DATAX331 = New Object(23) {"廢", "費", "肺", "沸", "吠", "痱", "怫", "疿", "芾", "屝", "剕", "狒", "砩", "濷", "癈", "昲", "胇", "俷", "厞", "曊", "鼣", "櫠", "蟦", "鐨"}
        DATAX332 = New Object(16) {"範", "范", "犯", "氾", "汎", "飯", "販", "泛", "梵", "畈", "笵", "鄤", "奿", "軓", "軬", "滼", "嬔"}
        DATAX333 = New Object(13) {"份", "忿", "奮", "憤", "分", "糞", "僨", "瀵", "坋", "秎", "魵", "橨", "膹", "羵"}
        DATAX334 = New Object(0) {"放"}
        DATAX335 = New Object(6) {"奉", "鳳", "俸", "諷", "縫", "賵", "焨"}
        DATAX336 = New Object(0) {"覅"}
        ' Bound 38 holds 39 characters. 姇 also appears in DATAX312, and 父 also appears in
        ' DATAX329.
        DATAX337 = New Object(38) {"父", "負", "婦", "付", "附", "富", "復", "副", "傅", "覆", "複", "腹", "咐", "赴", "賦", "駙", "阜", "訃", "馥", "賻", "蝮", "鮒", "祔", "偩", "輹", "鰒", "鍑", "榑", "复", "胕", "蚹", "萯", "蝜", "褔", "姇", "峊", "蛗", "緮", "蕧"}
        DATAX338 = New Object(0) {"甮"}
        ' Marker list for ㄉ; from here to DATAX400 the lists hold ㄉ syllables.
        DATAX339 = New Object(0) {"ㄉ"}
        ' This is the first list after the ㄉ marker. 答 here also heads DATAX361.
        DATAX340 = New Object(5) {"搭", "褡", "答", "撘", "咑", "耷"}
        DATAX341 = New Object(1) {"呆", "獃"}
        DATAX342 = New Object(6) {"刀", "叨", "忉", "舠", "氘", "幍", "魛"}
        ' 都 also heads DATAX354.
        DATAX343 = New Object(2) {"都", "兜", "郖"}
        DATAX344 = New Object(15) {"單", "擔", "丹", "耽", "簞", "鄲", "眈", "聃", "酖", "砃", "甔", "襌", "匰", "聸", "勯", "嚪"}
        DATAX345 = New Object(10) {"當", "噹", "鐺", "襠", "璫", "簹", "儅", "蟷", "澢", "艡", "嵣"}
        DATAX346 = New Object(6) {"登", "燈", "鐙", "簦", "豋", "璒", "嬁"}
        DATAX347 = New Object(11) {"低", "滴", "氐", "羝", "鞮", "彽", "磾", "鍉", "袛", "菂", "墑", "熵"}
        DATAX348 = New Object(0) {"嗲"}
        DATAX349 = New Object(0) {"爹"}
        DATAX350 = New Object(15) {"雕", "凋", "刁", "貂", "鵰", "碉", "叼", "彫", "瞗", "琱", "鯛", "扚", "蛁", "鳭", "虭", "殦"}
        DATAX351 = New Object(1) {"丟", "銩"}
        DATAX352 = New Object(11) {"顛", "巔", "癲", "滇", "掂", "傎", "瘨", "敁", "蹎", "槙", "齻", "厧"}
        DATAX353 = New Object(10) {"丁", "釘", "叮", "疔", "酊", "盯", "仃", "玎", "帄", "靪", "虰"}
        DATAX354 = New Object(4) {"都", "督", "嘟", "闍", "醏"}
        DATAX355 = New Object(3) {"多", "哆", "柁", "茤"}
        DATAX356 = New Object(2) {"堆", "頧", "痽"}
        DATAX357 = New Object(4) {"端", "耑", "偳", "剬", "媏"}
        DATAX358 = New Object(8) {"敦", "蹲", "墩", "惇", "礅", "驐", "蜳", "撉", "鐓"}
        DATAX359 = New Object(12) {"東", "冬", "咚", "鼕", "苳", "蝀", "埬", "崠", "氡", "炵", "涷", "菄", "鶇"}
        ' 的 and 得 head this list, and each recurs further down: 的 in DATAX363 and DATAX391, and 得
        ' in DATAX362 and alone in DATAX369.
        DATAX360 = New Object(1) {"的", "得"}
        DATAX361 = New Object(18) {"答", "達", "韃", "靼", "瘩", "怛", "繨", "噠", "妲", "笪", "荅", "薘", "褟", "鐽", "匒", "呾", "畣", "炟", "鎝"}
        DATAX362 = New Object(2) {"得", "德", "淂"}
        ' There are twenty-six entries under bound 25. 的 leads here but is the seventh entry,
        ' index 6, of DATAX391.
        DATAX363 = New Object(25) {"的", "敵", "迪", "狄", "笛", "滌", "翟", "荻", "嫡", "嘀", "鏑", "蹢", "芽", "犒", "糴", "覿", "篴", "蔋", "靮", "梑", "潪", "苖", "嚁", "鸐", "藋", "藡"}
        DATAX364 = New Object(32) {"跌", "蝶", "諜", "碟", "疊", "迭", "牒", "喋", "瓞", "耋", "絰", "咥", "垤", "堞", "蜨", "蹀", "鰈", "跕", "昳", "峌", "挕", "胅", "苵", "眣", "聑", "臷", "詄", "镻", "艓", "褋", "惵", "楪", "嶀"}
        DATAX365 = New Object(18) {"讀", "獨", "毒", "牘", "纛", "瀆", "犢", "髑", "讟", "黷", "櫝", "儥", "碡", "殰", "蝳", "贕", "韇", "韥", "皾"}
        DATAX366 = New Object(13) {"奪", "鐸", "掇", "裰", "剟", "敪", "椯", "剫", "敓", "莌", "毲", "腏", "鮵", "襗"}
        DATAX367 = New Object(0) {"打"}
        DATAX368 = New Object(1) {"歹", "逮"}
        DATAX369 = New Object(0) {"得"}
        DATAX370 = New Object(8) {"倒", "島", "導", "禱", "搗", "擣", "捯", "壔", "禂"}
        DATAX371 = New Object(6) {"斗", "抖", "陡", "蚪", "枓", "唗", "敨"}
        DATAX372 = New Object(11) {"膽", "疸", "撢", "亶", "紞", "刐", "撣", "玬", "衴", "黵", "丼", "澸"}
        DATAX373 = New Object(6) {"檔", "黨", "擋", "讜", "攩", "欓", "党"}
        DATAX374 = New Object(1) {"等", "戥"}
        DATAX375 = New Object(16) {"底", "抵", "邸", "詆", "牴", "砥", "氐", "坻", "柢", "弤", "觝", "呧", "阺", "聜", "菧", "軧", "扺"}
        DATAX376 = New Object(0) {"屌"}
        DATAX377 = New Object(6) {"點", "典", "碘", "錪", "婰", "琠", "蕇"}
        DATAX378 = New Object(5) {"頂", "鼎", "酊", "嵿", "濎", "薡"}
        DATAX379 = New Object(7) {"賭", "堵", "睹", "篤", "肚", "錖", "裻", "帾"}
        DATAX380 = New Object(7) {"躲", "朵", "埵", "垛", "嚲", "鬌", "痑", "趓"}
        DATAX381 = New Object(0) {"短"}
        DATAX382 = New Object(1) {"盹", "躉"}
        DATAX383 = New Object(3) {"懂", "董", "嬞", "墥"}
        DATAX384 = New Object(0) {"大"}
        ' 大 is the only entry of DATAX384 and appears again here at index 10. 逮 is also in
        ' DATAX368.
        DATAX385 = New Object(27) {"代", "帶", "待", "袋", "戴", "怠", "殆", "黛", "貸", "迨", "大", "玳", "岱", "逮", "襶", "埭", "靆", "紿", "廗", "汏", "忕", "瀻", "軩", "跢", "艜", "蹛", "柋", "酨"}
        DATAX386 = New Object(12) {"到", "道", "倒", "稻", "盜", "蹈", "悼", "導", "纛", "翿", "檤", "菿", "瓙"}
        DATAX387 = New Object(11) {"鬥", "豆", "逗", "痘", "竇", "荳", "脰", "餖", "鋀", "梪", "浢", "讀"}
        ' There are forty entries under bound 39. 擔 recurs from DATAX344.
        DATAX388 = New Object(39) {"但", "旦", "淡", "蛋", "誕", "擔", "彈", "憚", "氮", "啖", "澹", "憺", "儋", "啗", "噉", "石", "癉", "窞", "僤", "幨", "霮", "髧", "萏", "鉭", "暺", "柦", "帎", "潬", "沊", "狚", "觛", "啿", "舕", "蜑", "嘾", "鴠", "癚", "殫", "灗", "泹"}
        ' 當 also heads DATAX345, and 擋 also sits in DATAX373.
        DATAX389 = New Object(13) {"當", "蕩", "擋", "盪", "碭", "宕", "菪", "逿", "璗", "愓", "瓽", "礑", "簜", "闣"}
        DATAX390 = New Object(8) {"鄧", "瞪", "蹬", "凳", "嶝", "磴", "墱", "邆", "霯"}
        ' Thirty-three entries under bound 32 run from 地 at index 0 to 甋 at index 32.
        DATAX391 = New Object(32) {"地", "第", "弟", "帝", "遞", "蒂", "的", "締", "諦", "娣", "睇", "棣", "杕", "玓", "禘", "蔕", "螮", "踶", "楴", "渧", "碲", "虳", "釱", "樀", "旳", "軑", "梊", "焍", "馰", "墆", "嵽", "珶", "甋"}
        DATAX392 = New Object(9) {"調", "掉", "釣", "吊", "弔", "窵", "蓧", "誂", "伄", "魡"}
        DATAX393 = New Object(22) {"電", "店", "殿", "甸", "奠", "墊", "澱", "惦", "靛", "佃", "淀", "玷", "鈿", "簟", "坫", "痁", "癜", "磹", "阽", "扂", "婝", "踮", "壂"}
        ' The ㄆ lists run in tone order: first tone before this line, second tone from here, third
        ' tone from DATAX219 and fourth tone from DATAX234. The ㄈ and ㄉ groups below keep the same
        ' tone order, so a new syllable belongs among the lists of its own tone.
        DATAX394 = New Object(12) {"定", "訂", "釘", "錠", "碇", "飣", "娗", "椗", "掟", "碠", "顁", "萣", "啶"}
        DATAX395 = New Object(8) {"度", "渡", "肚", "妒", "鍍", "杜", "蠹", "秺", "喥"}
        ' 度 at index 14 also opens DATAX395, and 垛 appears in DATAX380 as well.
        DATAX396 = New Object(17) {"惰", "墮", "舵", "跺", "剁", "咄", "踱", "馱", "垛", "墯", "嶞", "柮", "陏", "陊", "度", "袉", "貀", "鵽"}
        DATAX397 = New Object(11) {"對", "隊", "兌", "碓", "懟", "譈", "濧", "薱", "轛", "濻", "瀩", "憝"}
        DATAX398 = New Object(10) {"段", "斷", "緞", "鍛", "毈", "腶", "籪", "椴", "葮", "碫", "躖"}
        DATAX399 = New Object(18) {"頓", "噸", "盾", "鈍", "遁", "盹", "燉", "沌", "囤", "遯", "炖", "坉", "扽", "伅", "庉", "潡", "崸", "鶨", "腞"}
        ' DATAX400 is the last of the 200 fields this method sets. Its bound of 9 gives ten
        ' characters, from 動 at index 0 to 霘 at index 9.
        DATAX400 = New Object(9) {"動", "洞", "凍", "棟", "恫", "胴", "挏", "戙", "駧", "霘"}
    End Sub

End Class

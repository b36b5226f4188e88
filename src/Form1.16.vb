' Fills the form's Object-array fields DATALESS201 through DATALESS400 with one-character Chinese
' strings when SetAtrLess2 runs. The arrays group characters by a shared Mandarin reading. A group
' holding only a Bopomofo letter (ㄇ, ㄈ, ㄉ) starts the run of groups for that initial. Within a
' run, the groups go from level tone to rising, falling-rising and falling. Nothing here reads the
' arrays, so the method must run before any code indexes them, or those fields keep whatever they
' held before.
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Imports Microsoft.VisualBasic.CompilerServices

Partial Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every call builds new arrays and assigns them, so running it again replaces the previous
    ''' arrays and drops any element changed in them. It takes no argument and checks nothing, and
    ''' the assignments don't depend on each other, so their order matters only for reading.
    ''' </summary>
    Public Sub SetAtrLess2()
        ' Elements are typed Object but each holds a one-character String. With two elements,
        ' UBound(DATALESS201) is 1, so indexes run from 0 to 1.
        DATALESS201 = New Object() {"乒", "娉"}
        DATALESS202 = New Object() {"撲", "鋪", "噗"}
        DATALESS203 = New Object() {"爬", "扒", "琶", "耙", "杷"}
        DATALESS204 = New Object() {"婆"}
        DATALESS205 = New Object() {"排", "牌", "徘"}
        DATALESS206 = New Object() {"培", "賠", "陪"}
        DATALESS207 = New Object() {"袍", "咆", "刨", "匏", "庖"}
        DATALESS208 = New Object() {"掊", "裒", "抔", "捊"}
        DATALESS209 = New Object() {"盤", "磐", "蟠"}
        DATALESS210 = New Object() {"盆"}
        DATALESS211 = New Object() {"旁", "龐", "膀", "螃", "徬"}
        DATALESS212 = New Object() {"朋", "彭", "澎", "蓬", "硼", "棚", "鵬", "篷"}
        DATALESS213 = New Object() {"皮", "疲", "脾", "琵", "枇", "啤", "紕"}
        DATALESS214 = New Object() {"瓢", "嫖", "淲"}
        ' A group may hold one character, giving a one-element array whose only index is 0. A loop
        ' from 0 to UBound then makes exactly one pass.
        DATALESS215 = New Object() {"便"}
        DATALESS216 = New Object() {"貧", "瀕", "頻", "嬪"}
        DATALESS217 = New Object() {"平", "瓶", "憑", "評", "屏", "蘋", "萍", "坪", "枰", "泙"}
        DATALESS218 = New Object() {"僕", "樸", "葡", "蒲", "菩", "蹼", "脯", "璞", "匍"}
        DATALESS219 = New Object() {"頗", "剖", "叵", "笸"}
        DATALESS220 = New Object() {"矲", "俖"}
        DATALESS221 = New Object() {"琣", "昢"}
        DATALESS222 = New Object() {"跑"}
        ' 剖 also sits in DATALESS219, so a character is not unique to one array. A search over all
        ' the arrays can match more than one of them.
        DATALESS223 = New Object() {"剖", "瓿", "棓", "婄"}
        DATALESS224 = New Object() {"坢"}
        DATALESS225 = New Object() {"呠", "翸", "翉"}
        DATALESS226 = New Object() {"嗙", "耪"}
        DATALESS227 = New Object() {"捧", "皏"}
        DATALESS228 = New Object() {"否", "匹", "疋", "痞"}
        DATALESS229 = New Object() {"撇"}
        DATALESS230 = New Object() {"漂", "縹", "瞟"}
        DATALESS231 = New Object() {"品"}
        DATALESS232 = New Object() {"絣"}
        DATALESS233 = New Object() {"普", "浦", "埔", "譜", "圃"}
        DATALESS234 = New Object() {"怕", "帕", "帊", "袙"}
        DATALESS235 = New Object() {"破", "迫", "魄", "珀", "泊"}
        DATALESS236 = New Object() {"派", "湃", "鎃", "蒎"}
        DATALESS237 = New Object() {"配", "佩", "沛", "珮", "霈", "姵"}
        DATALESS238 = New Object() {"泡", "砲", "炮", "皰"}
        DATALESS239 = New Object() {"判", "叛", "盼", "畔"}
        DATALESS240 = New Object() {"胖"}
        DATALESS241 = New Object() {"碰", "堋", "掽", "椪"}
        DATALESS242 = New Object() {"譬", "闢", "僻", "媲", "屁", "辟", "癖"}
        DATALESS243 = New Object() {"票", "漂", "剽", "驃"}
        DATALESS244 = New Object() {"片", "騙", "遍"}
        DATALESS245 = New Object() {"聘", "牝"}
        DATALESS246 = New Object() {"暴", "鋪", "瀑", "曝", "舖"}
        ' This one-element array holds only the Bopomofo letter ㄇ and marks where the groups for
        ' that initial begin. Level-tone groups such as 媽, 摸 and 貓 follow, rising ones start at
        ' DATALESS258 (麻), falling-rising at DATALESS274 (馬) and falling at DATALESS290 (罵).
        DATALESS247 = New Object() {"ㄇ"}
        DATALESS248 = New Object() {"媽", "嗎", "嬤"}
        DATALESS249 = New Object() {"摸"}
        DATALESS250 = New Object() {"貓"}
        DATALESS251 = New Object() {"悶"}
        DATALESS252 = New Object() {"咪", "瞇"}
        DATALESS253 = New Object() {"咩", "乜", "羋"}
        DATALESS254 = New Object() {"喵"}
        DATALESS255 = New Object() {"唒"}
        DATALESS256 = New Object() {"嘛", "嗎", "蟆"}
        DATALESS257 = New Object() {"麼"}
        ' 嘛, 麼 and 蟆 repeat entries of DATALESS256 and DATALESS257. The same string is stored once
        ' for each reading group it belongs to.
        DATALESS258 = New Object() {"麻", "痲", "嘛", "麼", "蟆", "犘"}
        DATALESS259 = New Object() {"模", "磨", "摩", "膜", "魔", "蘑"}
        DATALESS260 = New Object() {"埋", "霾", "薶"}
        DATALESS261 = New Object() {"沒", "煤", "眉", "枚", "梅", "媒", "莓", "霉", "玫", "黴", "楣", "湄", "嵋"}
        DATALESS262 = New Object() {"毛", "茅", "矛", "髦", "錨"}
        DATALESS263 = New Object() {"謀", "眸", "繆", "牟", "哞"}
        DATALESS264 = New Object() {"蠻", "饅", "瞞", "蹣", "鰻"}
        DATALESS265 = New Object() {"門", "們", "捫"}
        DATALESS266 = New Object() {"忙", "芒", "茫", "盲", "氓"}
        DATALESS267 = New Object() {"蒙", "盟", "萌", "矇", "朦", "濛", "檬"}
        DATALESS268 = New Object() {"迷", "彌", "謎", "瀰", "靡", "糜", "麋", "縻", "醚"}
        DATALESS269 = New Object() {"苗", "描", "瞄", "鱙"}
        DATALESS270 = New Object() {"棉", "綿", "眠", "媔"}
        DATALESS271 = New Object() {"民"}
        DATALESS272 = New Object() {"明", "名", "鳴", "銘", "冥", "瞑", "暝", "茗", "酩"}
        DATALESS273 = New Object() {"模", "氁"}
        ' 嗎 appears here and in DATALESS248 and DATALESS256, so one string is found in three
        ' arrays of this run.
        DATALESS274 = New Object() {"馬", "螞", "碼", "瑪", "嗎"}
        DATALESS275 = New Object() {"抹"}
        DATALESS276 = New Object() {"買", "嘪", "鷶"}
        DATALESS277 = New Object() {"美", "每", "鎂"}
        DATALESS278 = New Object() {"卯", "昴", "泖", "茆"}
        DATALESS279 = New Object() {"某", "冇", "踇"}
        DATALESS280 = New Object() {"滿", "屘", "矕"}
        DATALESS281 = New Object() {"暪"}
        DATALESS282 = New Object() {"莽", "蟒"}
        DATALESS283 = New Object() {"猛", "蜢", "艋", "錳"}
        DATALESS284 = New Object() {"米", "靡", "弭"}
        DATALESS285 = New Object() {"秒", "渺", "藐", "邈", "緲", "杳"}
        DATALESS286 = New Object() {"免", "勉", "緬", "冕", "娩", "靦"}
        DATALESS287 = New Object() {"敏", "憫", "閔", "閩", "抿", "皿"}
        DATALESS288 = New Object() {"眳", "姳", "慏"}
        DATALESS289 = New Object() {"母", "畝", "牡", "姆", "拇"}
        DATALESS290 = New Object() {"罵"}
        ' This array has thirteen entries, indexes 0 to 12. 沒, 磨 and 脈 repeat characters held in
        ' DATALESS261, DATALESS259 and DATALESS292.
        DATALESS291 = New Object() {"末", "莫", "默", "漠", "沒", "寞", "陌", "歿", "脈", "沫", "茉", "墨", "磨"}
        DATALESS292 = New Object() {"賣", "麥", "邁", "脈"}
        DATALESS293 = New Object() {"妹", "媚", "昧", "眛", "魅"}
        DATALESS294 = New Object() {"帽", "冒", "貌", "貿", "茂"}
        DATALESS295 = New Object() {"慢", "漫", "曼", "蔓", "幔"}
        DATALESS296 = New Object() {"悶", "燜"}
        DATALESS297 = New Object() {"夢", "孟"}
        DATALESS298 = New Object() {"密", "蜜", "秘", "祕", "覓", "泌", "汨", "糸"}
        DATALESS299 = New Object() {"滅", "蔑", "衊", "篾"}
        DATALESS300 = New Object() {"妙", "廟", "繆", "玅"}
        DATALESS301 = New Object() {"謬"}
        DATALESS302 = New Object() {"面", "麵"}
        DATALESS303 = New Object() {"命", "暝"}
        DATALESS304 = New Object() {"木", "目", "幕", "牧", "慕", "墓", "募", "穆", "睦", "暮", "沐", "苜"}
        ' The ㄈ marker opens the next initial's run, again starting from level-tone groups such as
        ' 發 and 非 before the rising groups from 乏 at DATALESS313.
        DATALESS305 = New Object() {"ㄈ"}
        DATALESS306 = New Object() {"發", "伐"}
        DATALESS307 = New Object() {"非", "飛", "菲", "扉", "啡", "妃", "緋", "霏"}
        DATALESS308 = New Object() {"番", "翻", "蕃", "幡", "帆"}
        DATALESS309 = New Object() {"分", "紛", "芬", "氛"}
        DATALESS310 = New Object() {"方", "芳", "坊", "枋"}
        DATALESS311 = New Object() {"風", "蜂", "封", "豐", "瘋", "峰", "鋒", "丰", "烽", "楓", "諷", "酆"}
        DATALESS312 = New Object() {"夫", "膚", "敷", "孵", "伕"}
        DATALESS313 = New Object() {"乏", "伐", "罰", "閥", "筏", "砝", "疺"}
        DATALESS314 = New Object() {"佛"}
        DATALESS315 = New Object() {"肥"}
        DATALESS316 = New Object() {"罘", "芣", "紑", "剻"}
        DATALESS317 = New Object() {"凡", "煩", "繁", "帆"}
        DATALESS318 = New Object() {"墳", "焚"}
        DATALESS319 = New Object() {"房", "防", "妨", "肪", "坊", "魴"}
        DATALESS320 = New Object() {"逢", "縫", "馮"}
        ' This array has eighteen entries, so UBound is 17. 伐 and 帆 are not here but appear in
        ' DATALESS306/DATALESS313 and DATALESS308/DATALESS317.
        DATALESS321 = New Object() {"服", "福", "扶", "浮", "符", "伏", "彿", "縛", "幅", "俘", "拂", "弗", "孚", "芙", "輻", "蝠", "蜉", "氟"}
        DATALESS322 = New Object() {"法", "髮"}
        DATALESS323 = New Object() {"匪", "翡", "斐", "誹"}
        DATALESS324 = New Object() {"否", "缶"}
        DATALESS325 = New Object() {"反", "返"}
        DATALESS326 = New Object() {"粉", "黺"}
        DATALESS327 = New Object() {"訪", "彷", "仿", "紡", "倣", "舫"}
        DATALESS328 = New Object() {"唪", "覂"}
        DATALESS329 = New Object() {"府", "腐", "撫", "輔", "甫", "斧", "俯", "釜", "脯", "腑"}
        DATALESS330 = New Object() {"法", "琺"}
        DATALESS331 = New Object() {"廢", "費", "肺", "沸", "吠", "痱", "狒"}
        DATALESS332 = New Object() {"範", "范", "犯", "氾", "飯", "販", "泛", "梵"}
        DATALESS333 = New Object() {"份", "忿", "奮", "憤", "分", "糞"}
        DATALESS334 = New Object() {"放"}
        DATALESS335 = New Object() {"奉", "鳳", "俸", "諷", "縫"}
        DATALESS336 = New Object() {"覅"}
        ' At nineteen entries, with UBound 18, this is the largest array assigned by this method.
        DATALESS337 = New Object() {"父", "負", "婦", "付", "附", "富", "復", "副", "傅", "覆", "複", "腹", "咐", "赴", "賦", "駙", "阜", "訃", "馥"}
        DATALESS338 = New Object() {"甮"}
        ' The ㄉ marker's run goes from 搭 (level) through 答 at DATALESS361 (rising), 打 at
        ' DATALESS367 (falling-rising) and 大 at DATALESS384 (falling).
        DATALESS339 = New Object() {"ㄉ"}
        DATALESS340 = New Object() {"搭", "答"}
        DATALESS341 = New Object() {"呆", "獃"}
        DATALESS342 = New Object() {"刀", "叨"}
        DATALESS343 = New Object() {"都", "兜", "郖"}
        DATALESS344 = New Object() {"單", "擔", "丹", "耽", "簞", "鄲", "眈"}
        DATALESS345 = New Object() {"當", "噹"}
        DATALESS346 = New Object() {"登", "燈"}
        DATALESS347 = New Object() {"低", "滴"}
        DATALESS348 = New Object() {"嗲"}
        DATALESS349 = New Object() {"爹"}
        DATALESS350 = New Object() {"雕", "凋", "刁", "貂", "鵰", "碉", "叼", "鯛"}
        DATALESS351 = New Object() {"丟", "銩"}
        DATALESS352 = New Object() {"顛", "巔", "癲"}
        DATALESS353 = New Object() {"丁", "釘", "叮", "疔", "酊", "盯"}
        DATALESS354 = New Object() {"都", "督", "嘟"}
        DATALESS355 = New Object() {"多", "哆"}
        DATALESS356 = New Object() {"堆"}
        DATALESS357 = New Object() {"端"}
        DATALESS358 = New Object() {"敦", "蹲", "墩"}
        DATALESS359 = New Object() {"東", "冬", "咚", "苳"}
        ' 的 also appears in DATALESS363 and DATALESS391, and 得 in DATALESS362 and DATALESS369, one
        ' entry per reading.
        DATALESS360 = New Object() {"的", "得"}
        DATALESS361 = New Object() {"答", "達", "韃", "靼", "妲"}
        DATALESS362 = New Object() {"得", "德"}
        DATALESS363 = New Object() {"的", "敵", "迪", "狄", "笛", "滌", "嫡", "嘀"}
        DATALESS364 = New Object() {"跌", "蝶", "諜", "碟", "疊", "迭", "喋"}
        DATALESS365 = New Object() {"讀", "獨", "毒", "瀆"}
        DATALESS366 = New Object() {"奪", "鐸"}
        DATALESS367 = New Object() {"打"}
        DATALESS368 = New Object() {"歹", "逮"}
        DATALESS369 = New Object() {"得"}
        DATALESS370 = New Object() {"倒", "島", "導", "禱", "搗", "擣"}
        DATALESS371 = New Object() {"斗", "抖", "陡", "蚪"}
        DATALESS372 = New Object() {"膽", "疸", "撢"}
        DATALESS373 = New Object() {"檔", "黨", "擋", "党"}
        DATALESS374 = New Object() {"等"}
        DATALESS375 = New Object() {"底", "抵", "邸", "詆", "牴", "砥", "氐"}
        DATALESS376 = New Object() {"屌"}
        DATALESS377 = New Object() {"點", "典", "碘"}
        DATALESS378 = New Object() {"頂", "鼎", "酊"}
        DATALESS379 = New Object() {"賭", "堵", "睹", "篤", "肚"}
        DATALESS380 = New Object() {"躲", "朵"}
        DATALESS381 = New Object() {"短"}
        DATALESS382 = New Object() {"盹"}
        DATALESS383 = New Object() {"懂", "董"}
        ' 大 is the only entry here and opens the falling-tone groups of the ㄉ run.
        DATALESS384 = New Object() {"大"}
        DATALESS385 = New Object() {"代", "帶", "待", "袋", "戴", "怠", "殆", "黛", "貸", "迨", "玳", "岱", "逮"}
        DATALESS386 = New Object() {"到", "道", "倒", "稻", "盜", "蹈", "悼", "導"}
        DATALESS387 = New Object() {"鬥", "豆", "逗", "痘", "竇", "荳"}
        DATALESS388 = New Object() {"但", "旦", "淡", "蛋", "誕", "擔", "彈", "憚", "氮", "啖"}
        DATALESS389 = New Object() {"當", "蕩", "擋", "盪", "宕"}
        DATALESS390 = New Object() {"鄧", "瞪", "蹬", "凳"}
        ' 的 returns here as its third occurrence in the ㄉ run, at index 6 of ten entries.
        DATALESS391 = New Object() {"地", "第", "弟", "帝", "遞", "蒂", "的", "締", "諦", "娣"}
        DATALESS392 = New Object() {"調", "掉", "釣", "吊", "弔"}
        DATALESS393 = New Object() {"電", "店", "殿", "甸", "奠", "墊", "澱", "惦", "靛", "佃"}
        DATALESS394 = New Object() {"定", "訂", "釘", "錠", "碇"}
        DATALESS395 = New Object() {"度", "渡", "肚", "妒", "鍍", "杜"}
        DATALESS396 = New Object() {"惰", "墮", "舵", "跺", "剁", "咄", "踱"}
        DATALESS397 = New Object() {"對", "隊", "兌"}
        DATALESS398 = New Object() {"段", "斷", "緞", "鍛"}
        DATALESS399 = New Object() {"頓", "噸", "盾", "鈍", "遁", "盹", "燉", "沌", "囤"}
        ' DATALESS400 closes the numbered range filled by this method, holding 動 at index 0
        ' through 恫 at index 4.
        DATALESS400 = New Object() {"動", "洞", "凍", "棟", "恫"}
    End Sub

End Class

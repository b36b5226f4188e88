' Fills two hundred fields, DATALESS401 through DATALESS600, each with an Object array of single
' Chinese characters held as strings. Three of these arrays hold only a Bopomofo letter: ㄊ, ㄋ or
' ㄌ. Each of those letters opens a run of arrays whose characters are read in Mandarin with that
' initial sound. Within a run, the arrays seem to be ordered by tone and then by syllable, so a
' character with several readings can appear in several arrays. The method only assigns fields and
' reads none of them.
Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every assignment builds a new array, so calling this again gives each field a new instance
    ''' instead of editing the old one. A reference taken to an earlier array keeps the old
    ''' contents. Groups are told apart by field number, not by position inside an array.
    ''' </summary>
    Public Sub SetAtrLess3()
        ' A one-element array that holds a Bopomofo letter instead of a Han character marks where
        ' the ㄊ (t) section begins. The same pattern recurs at DATALESS469 for ㄋ and at
        ' DATALESS528 for ㄌ.
        DATALESS401 = New Object() {"ㄊ"}
        ' Seven characters share the reading tā here. Order inside an array is kept exactly as
        ' written, so 它 is element 0.
        DATALESS402 = New Object() {"它", "他", "她", "牠", "塌", "褟", "祂"}
        DATALESS403 = New Object() {"胎", "苔"}
        DATALESS404 = New Object() {"掏", "濤", "滔", "饕", "韜"}
        DATALESS405 = New Object() {"偷"}
        DATALESS406 = New Object() {"貪", "灘", "攤", "癱", "坍"}
        DATALESS407 = New Object() {"湯"}
        DATALESS408 = New Object() {"梯", "踢", "剔"}
        DATALESS409 = New Object() {"貼", "帖"}
        DATALESS410 = New Object() {"挑"}
        DATALESS411 = New Object() {"天", "添"}
        DATALESS412 = New Object() {"聽", "廳", "汀"}
        DATALESS413 = New Object() {"禿"}
        DATALESS414 = New Object() {"脫", "拖", "托", "託"}
        DATALESS415 = New Object() {"推"}
        DATALESS416 = New Object() {"湍"}
        DATALESS417 = New Object() {"吞"}
        DATALESS418 = New Object() {"通"}
        ' 頭 appears here and again in DATALESS422. Nothing in this method checks for or prevents a
        ' character sitting in more than one array.
        DATALESS419 = New Object() {"頭"}
        ' The rising-tone run starts here. It repeats the syllable order of the first-tone run
        ' (tai, tao, tou, tan, tang and so on), but a syllable with no characters for a tone gets
        ' no field. For example, tang is DATALESS407 in the first run and DATALESS424 in this one.
        DATALESS420 = New Object() {"台", "臺", "抬", "颱", "苔", "跆", "檯"}
        DATALESS421 = New Object() {"逃", "桃", "陶", "萄", "淘", "濤", "啕"}
        DATALESS422 = New Object() {"頭", "投"}
        DATALESS423 = New Object() {"談", "彈", "痰", "潭", "譚", "檀", "壇", "曇", "罈", "覃"}
        DATALESS424 = New Object() {"堂", "糖", "唐", "塘", "膛", "螳", "棠", "醣", "搪"}
        DATALESS425 = New Object() {"疼", "騰", "藤", "籐", "謄", "滕"}
        DATALESS426 = New Object() {"題", "提", "啼", "堤", "蹄", "醍", "禔", "緹"}
        DATALESS427 = New Object() {"條", "調", "佻", "迢"}
        DATALESS428 = New Object() {"田", "甜", "填", "恬", "闐"}
        DATALESS429 = New Object() {"停", "庭", "廷", "亭", "蜓", "霆", "婷"}
        DATALESS430 = New Object() {"圖", "途", "突", "徒", "塗", "屠", "凸", "荼", "涂", "余"}
        DATALESS431 = New Object() {"駝", "陀", "馱", "沱", "佗", "鴕", "跎"}
        DATALESS432 = New Object() {"頹"}
        DATALESS433 = New Object() {"團", "糰"}
        DATALESS434 = New Object() {"屯", "囤", "豚", "飩", "臀"}
        DATALESS435 = New Object() {"同", "童", "銅", "桐", "潼", "瞳", "彤", "佟", "僮", "酮"}
        ' The third-tone run starts with 塔 (tǎ). Counting from here, tang lands at DATALESS440
        ' (倘), which gives a different offset than in the earlier runs because the set of
        ' syllables present differs per tone.
        DATALESS436 = New Object() {"塔"}
        DATALESS437 = New Object() {"討"}


        ' Several arrays in this run hold rare characters. They are ordinary strings and are
        ' stored exactly like common ones.
        DATALESS438 = New Object() {"黈", "妵", "紏", "鈄", "蘣"}


        DATALESS439 = New Object() {"坦", "毯", "袒", "襢", "忐", "禫"}


        DATALESS440 = New Object() {"倘", "躺", "淌", "帑"}


        DATALESS441 = New Object() {"體", "体", "綈"}


        ' 帖 is listed under three readings: here, in DATALESS409 and in DATALESS459.
        DATALESS442 = New Object() {"鐵", "帖"}


        DATALESS443 = New Object() {"挑", "窕"}


        DATALESS444 = New Object() {"舔", "忝", "腆", "靦"}


        DATALESS445 = New Object() {"挺", "艇", "町"}


        DATALESS446 = New Object() {"土", "吐"}


        DATALESS447 = New Object() {"妥", "橢"}


        DATALESS448 = New Object() {"腿", "俀"}


        DATALESS449 = New Object() {"汆", "吨", "畽"}


        DATALESS450 = New Object() {"統", "筒", "桶", "捅"}


        ' The falling-tone run for ㄊ begins with ta (踏). It ends at DATALESS468 (痛, tong), the
        ' last field before the ㄋ marker.
        DATALESS451 = New Object() {"踏", "榻", "蹋", "獺"}


        DATALESS452 = New Object() {"特", "忑"}


        DATALESS453 = New Object() {"太", "態", "泰", "汰", "鈦"}


        DATALESS454 = New Object() {"套"}


        DATALESS455 = New Object() {"透"}


        DATALESS456 = New Object() {"探", "嘆", "歎", "碳", "炭"}


        DATALESS457 = New Object() {"趟", "燙"}


        DATALESS458 = New Object() {"替", "惕", "涕", "屜", "悌", "剃", "銻", "嚏"}


        DATALESS459 = New Object() {"帖", "餮", "蛈"}


        DATALESS460 = New Object() {"跳", "眺"}


        DATALESS461 = New Object() {"掭", "煔", "瑱"}


        DATALESS462 = New Object() {"聽"}


        DATALESS463 = New Object() {"兔", "吐"}


        DATALESS464 = New Object() {"拓", "唾"}


        DATALESS465 = New Object() {"退"}


        DATALESS466 = New Object() {"彖", "褖"}


        DATALESS467 = New Object() {"褪"}


        DATALESS468 = New Object() {"痛", "慟"}


        ' This is the second section marker. Fields up to DATALESS527 hold n-initial characters,
        ' and the tone-then-syllable order from the ㄊ section appears to repeat.
        DATALESS469 = New Object() {"ㄋ"}


        DATALESS470 = New Object() {"呢"}


        DATALESS471 = New Object() {"峱"}


        DATALESS472 = New Object() {"囝", "囡"}


        DATALESS473 = New Object() {"囔"}


        DATALESS474 = New Object() {"捏"}


        DATALESS475 = New Object() {"拿"}


        DATALESS476 = New Object() {"孻"}


        DATALESS477 = New Object() {"撓", "鐃", "橈"}


        DATALESS478 = New Object() {"羺", "獳"}


        DATALESS479 = New Object() {"南", "男", "難", "喃", "楠"}


        DATALESS480 = New Object() {"囊"}


        DATALESS481 = New Object() {"能", "薴", "儜"}


        ' 呢 also stands alone in DATALESS470, and 泥 returns in DATALESS516. These are more cases
        ' of one character spread across groups.
        DATALESS482 = New Object() {"泥", "尼", "妮", "倪", "霓", "怩", "猊", "呢"}


        DATALESS483 = New Object() {"苶"}


        DATALESS484 = New Object() {"年", "黏", "粘"}


        DATALESS485 = New Object() {"您"}


        DATALESS486 = New Object() {"娘", "孃"}


        DATALESS487 = New Object() {"寧", "凝", "獰", "嚀", "檸", "擰"}


        DATALESS488 = New Object() {"奴"}


        DATALESS489 = New Object() {"挪", "娜"}


        DATALESS490 = New Object() {"農", "濃", "膿", "儂"}


        ' 那 appears again in DATALESS507, and 哪 appears again in DATALESS493.
        DATALESS491 = New Object() {"那", "哪"}


        DATALESS492 = New Object() {"乃", "奶", "氖"}


        DATALESS493 = New Object() {"餒", "哪"}


        DATALESS494 = New Object() {"腦", "惱", "瑙"}


        DATALESS495 = New Object() {"赧", "戁", "蝻", "湳", "腩", "揇"}


        DATALESS496 = New Object() {"曩", "攮", "灢"}


        DATALESS497 = New Object() {"你", "妳", "擬"}


        DATALESS498 = New Object() {"鳥", "裊"}


        DATALESS499 = New Object() {"紐", "扭", "鈕", "忸"}


        DATALESS500 = New Object() {"捻", "撚", "攆", "拈", "輦", "碾", "鯰"}


        DATALESS501 = New Object() {"拰"}


        DATALESS502 = New Object() {"擰"}


        DATALESS503 = New Object() {"努", "弩", "砮"}


        DATALESS504 = New Object() {"橠"}


        DATALESS505 = New Object() {"暖"}


        DATALESS506 = New Object() {"女"}


        ' 娜 is here and also in DATALESS489.
        DATALESS507 = New Object() {"那", "納", "吶", "訥", "鈉", "娜"}


        DATALESS508 = New Object() {"耐", "奈"}


        DATALESS509 = New Object() {"內"}


        DATALESS510 = New Object() {"鬧", "淖"}


        DATALESS511 = New Object() {"耨", "鎒", "嗕", "譨"}


        DATALESS512 = New Object() {"難", "婻"}


        DATALESS513 = New Object() {"嫩"}


        DATALESS514 = New Object() {"齉"}


        DATALESS515 = New Object() {"濘"}


        DATALESS516 = New Object() {"逆", "溺", "匿", "膩", "泥", "睨", "暱"}


        DATALESS517 = New Object() {"孽", "鎳", "躡", "聶", "鑷", "涅", "囁", "囓", "臬"}


        DATALESS518 = New Object() {"尿"}


        DATALESS519 = New Object() {"拗"}


        DATALESS520 = New Object() {"念", "唸"}


        DATALESS521 = New Object() {"釀"}


        DATALESS522 = New Object() {"濘", "佞"}


        DATALESS523 = New Object() {"怒"}


        DATALESS524 = New Object() {"諾", "懦", "糯"}


        DATALESS525 = New Object() {"弄"}


        DATALESS526 = New Object() {"忸", "恧", "衄", "朒"}


        DATALESS527 = New Object() {"虐", "瘧", "謔"}


        ' This is the third marker, ㄌ. The l-initial section runs to the final field, DATALESS600.
        DATALESS528 = New Object() {"ㄌ"}


        DATALESS529 = New Object() {"拉", "啦", "喇"}


        DATALESS530 = New Object() {"勒"}


        DATALESS531 = New Object() {"撈"}


        DATALESS532 = New Object() {"摟"}


        DATALESS533 = New Object() {"啷"}


        DATALESS534 = New Object() {"哩"}


        DATALESS535 = New Object() {"咧"}


        DATALESS536 = New Object() {"撩"}


        DATALESS537 = New Object() {"溜"}


        DATALESS538 = New Object() {"拎"}


        DATALESS539 = New Object() {"嚕"}


        DATALESS540 = New Object() {"囉"}


        DATALESS541 = New Object() {"掄"}


        DATALESS542 = New Object() {"啦"}


        DATALESS543 = New Object() {"了"}


        DATALESS544 = New Object() {"剌", "邋"}


        DATALESS545 = New Object() {"來", "萊"}


        DATALESS546 = New Object() {"雷", "纍", "擂", "嫘", "鐳"}


        DATALESS547 = New Object() {"勞", "牢", "癆", "嘮"}


        DATALESS548 = New Object() {"樓", "嘍", "婁", "螻", "髏"}


        DATALESS549 = New Object() {"蘭", "籃", "藍", "欄", "攔", "瀾", "襤", "婪", "嵐"}


        DATALESS550 = New Object() {"郎", "狼", "廊", "螂", "瑯", "琅", "榔"}


        DATALESS551 = New Object() {"稜", "崚", "棱", "薐"}


        ' Group sizes vary, and this method sets no upper bound. This array has fourteen entries,
        ' and sizes in the method range from one to twenty-eight.
        DATALESS552 = New Object() {"離", "璃", "黎", "梨", "籬", "釐", "犛", "罹", "貍", "驪", "犁", "漓", "狸", "厘"}


        DATALESS553 = New Object() {"聊", "寮", "遼", "療", "寥", "撩", "僚", "潦", "嘹", "獠"}


        DATALESS554 = New Object() {"劉", "流", "留", "硫", "琉", "榴", "瀏", "瘤"}


        DATALESS555 = New Object() {"連", "聯", "憐", "廉", "蓮", "漣", "簾", "鐮"}


        DATALESS556 = New Object() {"林", "臨", "鄰", "淋", "鱗", "麟", "霖", "磷", "琳", "燐"}


        DATALESS557 = New Object() {"良", "梁", "量", "糧", "涼", "粱", "樑"}


        DATALESS558 = New Object() {"零", "玲", "靈", "鈴", "齡", "陵", "凌", "菱", "聆", "羚", "苓", "伶", "綾", "淩", "翎"}


        DATALESS559 = New Object() {"盧", "蘆", "廬", "臚", "爐", "顱", "鱸"}


        DATALESS560 = New Object() {"羅", "螺", "蘿", "鑼", "邏", "籮", "騾", "囉"}


        DATALESS561 = New Object() {"巒", "鑾", "鸞"}


        DATALESS562 = New Object() {"倫", "論", "輪", "淪", "崙", "侖", "圇"}


        DATALESS563 = New Object() {"龍", "隆", "籠", "嚨", "聾", "瓏", "朧"}


        DATALESS564 = New Object() {"驢"}


        DATALESS565 = New Object() {"攣", "孿"}


        DATALESS566 = New Object() {"喇", "藞"}


        DATALESS567 = New Object() {"累", "壘", "磊", "蕾"}


        DATALESS568 = New Object() {"老", "姥", "佬"}


        DATALESS569 = New Object() {"簍", "摟", "塿", "嶁"}


        DATALESS570 = New Object() {"覽", "懶", "攬", "欖", "纜"}


        DATALESS571 = New Object() {"朗", "硠"}


        DATALESS572 = New Object() {"冷"}


        ' This is the last third-tone group of the ㄊ section.
        DATALESS573 = New Object() {"李", "里", "裡", "理", "禮", "裏", "哩", "浬", "鯉", "娌", "俚"}


        DATALESS574 = New Object() {"倆"}


        DATALESS575 = New Object() {"了", "瞭"}


        DATALESS576 = New Object() {"柳", "鉚"}


        DATALESS577 = New Object() {"臉"}


        DATALESS578 = New Object() {"凜", "懍", "廩"}


        DATALESS579 = New Object() {"兩", "倆", "魎"}


        DATALESS580 = New Object() {"領", "嶺"}


        DATALESS581 = New Object() {"魯", "虜", "擄", "滷", "鹵"}


        DATALESS582 = New Object() {"裸"}


        DATALESS583 = New Object() {"卵"}


        DATALESS584 = New Object() {"稐"}


        DATALESS585 = New Object() {"隴", "攏", "壟"}


        DATALESS586 = New Object() {"呂", "旅", "履", "侶", "鋁", "屢", "縷"}


        DATALESS587 = New Object() {"孌"}


        DATALESS588 = New Object() {"臘", "蠟", "辣", "剌", "落"}


        DATALESS589 = New Object() {"樂", "垃", "勒", "肋"}


        DATALESS590 = New Object() {"賴", "癩", "瀨", "籟"}


        DATALESS591 = New Object() {"類", "淚", "累", "擂"}


        DATALESS592 = New Object() {"勞", "絡", "烙", "酪"}


        DATALESS593 = New Object() {"漏", "陋", "露"}


        DATALESS594 = New Object() {"爛", "濫"}


        DATALESS595 = New Object() {"浪"}


        DATALESS596 = New Object() {"愣"}


        ' This is the largest group in the method: twenty-eight characters for the reading lì.
        DATALESS597 = New Object() {"力", "立", "利", "麗", "歷", "壢", "例", "曆", "莉", "厲", "勵", "礪", "粒", "蒞", "靂", "瀝", "儷", "隸", "礫", "吏", "荔", "栗", "慄", "俐", "痢", "笠", "戾", "蠣"}


        DATALESS598 = New Object() {"列", "烈", "劣", "裂", "獵", "捩", "冽"}


        DATALESS599 = New Object() {"廖", "料", "瞭", "燎", "撂"}


        ' This is the final assignment, so the method sets exactly two hundred fields, numbered
        ' 401 to 600 inclusive. 溜 also appears in DATALESS537.
        DATALESS600 = New Object() {"六", "陸", "溜", "餾"}


    End Sub
End Class

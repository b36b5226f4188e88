' Fills the DATAX fields of the Form1 partial class with Object arrays of Chinese characters, one
' array per field, where the characters in an array share a pronunciation. Three entries hold only
' a Zhuyin symbol (ㄊ, ㄋ, ㄌ). Each one heads a section, and the arrays after it cover syllables
' that begin with that sound. The method does nothing but assign, so the fields hold these arrays
' only after it has run, and each call builds fresh arrays that replace the previous ones. A
' character can sit in several arrays when it has several readings, so a lookup from a character
' back to a field can find more than one match.
Partial Friend Class Form1
    Inherits Form

    ''' <summary>
    ''' Assigns the 200 fields DATAX401 through DATAX600 in ascending order, with no branching or
    ''' input. Every call therefore gives the same contents, and any code that reads these fields
    ''' must run after this method.
    ''' </summary>
    Public Sub SetAtr3()


        ' Its only element is the Zhuyin symbol ㄊ, not a character. It opens the section of arrays
        ' DATAX402 through DATAX468, whose readings begin with that sound.
        DATAX401 = New Object() {"ㄊ"}
        ' Elements are strings typed as Object, so code that reads one needs a conversion to
        ' String before using string members. This array has eight entries, indices 0 to 7.
        DATAX402 = New Object() {"它", "他", "她", "牠", "塌", "褟", "祂", "禢"}
        ' 苔 is also an element of DATAX420, so searching all arrays for 苔 matches two fields.
        DATAX403 = New Object() {"胎", "苔"}
        ' 濤 appears here and again in DATAX421.
        DATAX404 = New Object() {"掏", "濤", "滔", "饕", "韜", "弢", "絛", "縚", "搯", "慆", "槄", "幍", "翢", "嫍", "蜪"}
        DATAX405 = New Object() {"偷", "媮"}
        ' 探 ends this array and also leads DATAX456, so it is one character listed under two
        ' readings.
        DATAX406 = New Object() {"貪", "灘", "攤", "癱", "坍", "怹", "抩", "舑", "緂", "探"}
        DATAX407 = New Object() {"湯", "鏜", "鼞", "蹚", "蝪"}
        DATAX408 = New Object() {"梯", "踢", "剔", "焍"}
        ' 帖 recurs in DATAX442 and DATAX459, which gives three fields for the same character.
        DATAX409 = New Object() {"貼", "帖", "怗"}
        DATAX410 = New Object() {"挑", "祧", "恌", "庣", "鮡"}
        DATAX411 = New Object() {"天", "添", "倎", "屇", "酟", "婖"}
        ' 聽 is repeated as the sole entry of DATAX462.
        DATAX412 = New Object() {"聽", "廳", "汀", "桯", "艼", "耵"}
        DATAX413 = New Object() {"禿", "鵚", "涋", "捸", "嶀"}
        DATAX414 = New Object() {"脫", "拖", "托", "託", "堶", "侂", "挩", "扥", "矺", "沰", "馲", "侻", "詑", "魠"}
        DATAX415 = New Object() {"推", "蓷", "藬"}
        DATAX416 = New Object() {"湍", "煓", "貒"}
        DATAX417 = New Object() {"吞", "暾", "啍", "涒", "旽"}
        DATAX418 = New Object() {"通", "恫", "蓪", "痌", "炵", "熥", "狪"}
        ' A one-element array keeps the same shape as the others, so code that reads element 0
        ' works for every field. 頭 is also the first entry of DATAX422.
        DATAX419 = New Object() {"頭"}
        DATAX420 = New Object() {"台", "臺", "抬", "颱", "苔", "邰", "跆", "檯", "薹", "炱", "駘", "鮐", "儓", "嬯", "籉", "旲", "秮"}
        DATAX421 = New Object() {"逃", "桃", "陶", "萄", "淘", "濤", "啕", "洮", "燾", "檮", "匋", "咷", "綯", "鞀", "醄", "騊", "錭", "駣", "祹", "鋾"}
        DATAX422 = New Object() {"頭", "投", "牏", "酘"}
        ' 鷤 closes both this array and DATAX426.
        DATAX423 = New Object() {"談", "彈", "痰", "潭", "譚", "檀", "壇", "曇", "罈", "覃", "郯", "錟", "餤", "驔", "鐔", "倓", "醰", "貚", "婒", "憛", "藫", "橝", "黮", "鷤"}
        DATAX424 = New Object() {"堂", "糖", "唐", "塘", "膛", "螳", "棠", "醣", "搪", "鏜", "溏", "螗", "瑭", "赯", "榶", "樘", "漟", "煻", "鎕", "闛", "橖", "蓎", "磄", "踼", "薚", "鶶"}
        DATAX425 = New Object() {"疼", "騰", "藤", "籐", "謄", "滕", "螣", "縢"}
        DATAX426 = New Object() {"題", "提", "啼", "堤", "蹄", "醍", "禔", "稊", "緹", "荑", "騠", "隄", "鶗", "惿", "厗", "鍗", "偍", "趧", "謕", "鶙", "崹", "睼", "蝭", "蕛", "鷤"}
        DATAX427 = New Object() {"條", "調", "笤", "佻", "迢", "蜩", "髫", "岧", "苕", "齠", "鰷", "鞗", "芀", "鎥", "趒", "祒"}
        DATAX428 = New Object() {"田", "甜", "填", "恬", "闐", "畋", "窴", "沺", "盷", "湉", "菾", "磌"}
        DATAX429 = New Object() {"停", "庭", "廷", "亭", "蜓", "霆", "婷", "渟", "莛", "朾", "筳", "蝏", "聤", "葶", "鼮", "楟", "榳", "閮", "嵉", "綎"}
        DATAX430 = New Object() {"圖", "途", "突", "徒", "塗", "屠", "凸", "荼", "涂", "余", "酴", "瘏", "稌", "腯", "峹", "葖", "鵚", "捈", "怢", "鍎", "跿", "梌", "湥", "筡", "蒤", "瑹", "駼", "鶟", "鷋", "鼵", "嵞", "廜", "潳", "鷵"}
        DATAX431 = New Object() {"駝", "陀", "馱", "沱", "佗", "鴕", "跎", "橐", "坨", "紽", "酡", "砣", "阤", "鮀", "岮", "碢", "鞁", "驒", "鼉", "鉈", "袉", "飥"}
        DATAX432 = New Object() {"頹", "穨", "隤", "魋", "橔", "僓", "蹪", "弚"}
        DATAX433 = New Object() {"團", "摶", "糰", "漙", "剸", "慱", "鏄", "鷻", "槫"}
        ' 吨 appears here and in DATAX449.
        DATAX434 = New Object() {"屯", "囤", "豚", "飩", "臀", "軘", "魨", "忳", "芚", "吨", "拵"}
        ' At 38 entries this is the longest array in the ㄊ section. Lengths vary freely between
        ' fields, so loops must use each array's own upper bound rather than a fixed count.
        DATAX435 = New Object() {"同", "童", "銅", "桐", "潼", "瞳", "彤", "佟", "僮", "峒", "侗", "艟", "曈", "膧", "穜", "罿", "硐", "橦", "氃", "獞", "茼", "烔", "浵", "鉖", "餇", "仝", "酮", "迵", "粡", "絧", "朣", "犝", "蕫", "鮦", "鼨", "爞", "哃", "詷"}
        DATAX436 = New Object() {"塔", "榙", "鎝"}
        ' Like several other fields, this holds a single character, so its upper bound is 0.
        DATAX437 = New Object() {"討"}
        DATAX438 = New Object() {"黈", "妵", "紏", "鈄", "蘣"}
        DATAX439 = New Object() {"坦", "毯", "袒", "襢", "忐", "禫", "菼", "贉", "嗿", "膻", "憳", "醓", "裧"}
        DATAX440 = New Object() {"倘", "躺", "儻", "淌", "帑", "惝", "钂", "鎲", "戃", "曭", "爣", "矘"}
        DATAX441 = New Object() {"體", "体", "綈"}
        DATAX442 = New Object() {"鐵", "帖", "驖", "僣"}
        DATAX443 = New Object() {"挑", "窕", "誂", "宨", "嬥"}
        DATAX444 = New Object() {"舔", "忝", "殄", "腆", "靦", "淟", "餂", "賟", "悿", "蚕", "晪", "痶"}
        DATAX445 = New Object() {"挺", "艇", "町", "梃", "頲", "珽", "脡", "鋌", "烶", "圢", "侹"}
        ' 吐 is listed again in DATAX463.
        DATAX446 = New Object() {"土", "吐", "釷", "芏", "唋"}
        DATAX447 = New Object() {"妥", "橢", "撱", "庹", "嫷"}
        DATAX448 = New Object() {"腿", "俀"}
        DATAX449 = New Object() {"汆", "吨", "畽"}
        DATAX450 = New Object() {"統", "筒", "桶", "捅", "垌", "筩", "姛"}
        ' 漯 belongs to this ㄊ-section array and also to DATAX567 in the ㄌ section, so duplicates
        ' can cross sections, not just stay within one.
        DATAX451 = New Object() {"踏", "榻", "蹋", "獺", "搨", "遢", "嚃", "躂", "沓", "嗒", "撻", "遝", "闥", "鎉", "闒", "錔", "鞜", "鞳", "鰨", "羍", "涾", "傝", "毾", "誻", "鑉", "漯", "迖", "濌", "龘"}
        DATAX452 = New Object() {"特", "慝", "忒", "忑", "鋱", "貣", "蟘"}
        DATAX453 = New Object() {"太", "態", "泰", "汰", "鈦", "燤", "溙", "呔", "傣"}
        DATAX454 = New Object() {"套"}
        DATAX455 = New Object() {"透", "斢"}
        DATAX456 = New Object() {"探", "嘆", "歎", "碳", "炭", "賧", "埮", "湠", "羰"}
        DATAX457 = New Object() {"趟", "燙", "鐋", "摥"}
        DATAX458 = New Object() {"替", "惕", "涕", "屜", "悌", "剃", "銻", "嚏", "倜", "薙", "殢", "裼", "揥", "籊", "鬄", "悐", "褅", "逖", "鵜"}
        DATAX459 = New Object() {"帖", "餮", "蛈"}
        DATAX460 = New Object() {"跳", "眺", "糶", "朓", "覜", "頫", "絩", "窱", "脁"}
        DATAX461 = New Object() {"掭", "煔", "瑱"}
        DATAX462 = New Object() {"聽"}
        DATAX463 = New Object() {"兔", "吐", "菟", "鵵", "堍"}
        DATAX464 = New Object() {"拓", "唾", "柝", "籜", "蘀", "跅", "毻", "毤"}
        DATAX465 = New Object() {"退", "蛻", "駾", "螁"}
        DATAX466 = New Object() {"彖", "褖"}
        ' 螁 is shared with DATAX465.
        DATAX467 = New Object() {"褪", "螁"}
        DATAX468 = New Object() {"痛", "衕", "慟", "蘳"}
        ' A marker entry like DATAX401, holding the symbol ㄋ. It opens arrays DATAX470 through
        ' DATAX527.
        DATAX469 = New Object() {"ㄋ"}
        ' 呢 is also in DATAX482.
        DATAX470 = New Object() {"呢"}

        ' Field numbering continues without a gap across the blank lines: DATAX471 directly
        ' follows DATAX470.
        DATAX471 = New Object() {"峱"}
        DATAX472 = New Object() {"囝", "囡"}
        DATAX473 = New Object() {"囔"}
        DATAX474 = New Object() {"捏", "踗", "鑈", "妞"}
        DATAX475 = New Object() {"拿", "挐", "拏", "誽"}
        DATAX476 = New Object() {"孻", "摨"}

        DATAX477 = New Object() {"撓", "鐃", "橈", "呶", "猱", "怓", "譊", "髐", "嶩", "獶", "繷", "獿", "夒"}
        DATAX478 = New Object() {"羺", "獳"}
        ' 難 recurs as the first entry of DATAX512.
        DATAX479 = New Object() {"南", "男", "難", "喃", "楠", "柟", "暔", "諵", "奻", "萳", "莮"}
        DATAX480 = New Object() {"囊"}
        DATAX481 = New Object() {"能", "薴", "儜"}
        ' This array shares 泥 with DATAX516 and 呢 with DATAX470.
        DATAX482 = New Object() {"泥", "尼", "妮", "倪", "霓", "怩", "猊", "蜺", "輗", "郳", "麑", "鯓", "鯢", "齯", "臡", "秜", "狋", "觬", "婗", "淣", "呢", "狔", "屔", "跜", "鈮", "鶂"}
        DATAX483 = New Object() {"苶"}
        DATAX484 = New Object() {"年", "黏", "粘", "姩"}
        DATAX485 = New Object() {"您"}
        DATAX486 = New Object() {"娘", "孃"}
        ' 擰 also stands alone in DATAX502.
        DATAX487 = New Object() {"寧", "凝", "獰", "嚀", "檸", "甯", "擰", "鸋", "鑏", "寍", "聹", "嬣"}
        DATAX488 = New Object() {"奴", "駑", "孥", "笯", "蒘"}
        DATAX489 = New Object() {"挪", "娜", "儺", "捼", "梛"}
        DATAX490 = New Object() {"農", "濃", "膿", "儂", "噥", "穠", "襛", "醲", "齈", "鬞"}
        ' 那 recurs in DATAX507 and 哪 in DATAX493. Both elements of this array therefore map to at
        ' least two fields each.
        DATAX491 = New Object() {"那", "哪"}
        ' 奈 is also in DATAX508.
        DATAX492 = New Object() {"乃", "奶", "迺", "氖", "嬭", "奈", "氝", "釢", "艿"}
        DATAX493 = New Object() {"餒", "哪", "腇"}
        DATAX494 = New Object() {"腦", "惱", "瑙"}
        DATAX495 = New Object() {"赧", "戁", "蝻", "湳", "腩", "揇"}
        DATAX496 = New Object() {"曩", "攮", "灢"}
        DATAX497 = New Object() {"你", "妳", "擬", "禰", "儗", "旎", "昵", "坭", "柅", "薿", "檷", "抳", "苨", "馜", "隬", "譺"}
        DATAX498 = New Object() {"鳥", "裊", "嬲", "嬝", "嫋", "蔦", "褭"}
        ' 忸 appears again in DATAX526.
        DATAX499 = New Object() {"紐", "扭", "鈕", "忸", "狃", "炄", "莥"}
        DATAX500 = New Object() {"捻", "撚", "攆", "拈", "輦", "碾", "涊", "簐", "跈", "躎", "鯰"}
        DATAX501 = New Object() {"拰"}
        DATAX502 = New Object() {"擰"}
        DATAX503 = New Object() {"努", "弩", "砮"}
        DATAX504 = New Object() {"橠"}
        DATAX505 = New Object() {"暖", "餪", "煖", "渜"}
        DATAX506 = New Object() {"女", "籹", "釹"}
        DATAX507 = New Object() {"那", "納", "吶", "訥", "鈉", "捺", "娜", "肭", "衲", "軜", "妠", "豽", "魶", "笝"}
        DATAX508 = New Object() {"耐", "奈", "褦", "鼐", "柰", "倷", "螚", "渿", "錼"}
        DATAX509 = New Object() {"內"}
        DATAX510 = New Object() {"鬧", "淖"}
        DATAX511 = New Object() {"耨", "鎒", "嗕", "譨"}
        DATAX512 = New Object() {"難", "婻"}
        DATAX513 = New Object() {"嫩"}
        DATAX514 = New Object() {"齉"}
        ' 濘 is repeated as the first entry of DATAX522.
        DATAX515 = New Object() {"濘"}
        DATAX516 = New Object() {"逆", "溺", "匿", "膩", "泥", "睨", "暱", "惄", "鷁", "鷊", "嫟", "縌", "迡", "堄"}
        DATAX517 = New Object() {"孽", "鎳", "躡", "聶", "鑷", "涅", "囁", "囓", "臬", "乜", "嚙", "臲", "闑", "隉", "齧", "敜", "顳", "糱", "蘗", "疌", "嵲", "踂", "篞", "櫱", "蠥", "钀", "巕"}
        DATAX518 = New Object() {"尿"}
        DATAX519 = New Object() {"拗"}
        DATAX520 = New Object() {"念", "唸", "淰", "齞", "廿", "鼰"}
        DATAX521 = New Object() {"釀"}
        DATAX522 = New Object() {"濘", "佞"}
        DATAX523 = New Object() {"怒"}
        DATAX524 = New Object() {"諾", "懦", "糯", "搦", "挼", "逽", "懧", "糑"}
        DATAX525 = New Object() {"弄"}
        DATAX526 = New Object() {"忸", "恧", "衄", "朒"}
        DATAX527 = New Object() {"虐", "瘧", "謔"}
        ' The third and last marker entry, holding ㄌ. It opens arrays DATAX529 through DATAX600.
        DATAX528 = New Object() {"ㄌ"}
        ' 啦 recurs as the single entry of DATAX542, and 喇 as the first entry of DATAX566.
        DATAX529 = New Object() {"拉", "啦", "喇", "柆", "鞡", "翋", "菈"}
        ' From here through DATAX543, each array holds one character. Most of these return in
        ' longer arrays later: 勒 in DATAX589, 摟 in DATAX569, 哩 in DATAX573, 撩 in DATAX553, 溜 in
        ' DATAX600, 囉 in DATAX560, 掄 in DATAX562 and 了 in DATAX575.
        DATAX530 = New Object() {"勒"}
        DATAX531 = New Object() {"撈"}
        DATAX532 = New Object() {"摟"}
        DATAX533 = New Object() {"啷"}
        DATAX534 = New Object() {"哩"}
        DATAX535 = New Object() {"咧"}
        DATAX536 = New Object() {"撩"}
        ' 溜 returns in the last field, DATAX600.
        DATAX537 = New Object() {"溜"}
        DATAX538 = New Object() {"拎"}
        DATAX539 = New Object() {"嚕"}
        DATAX540 = New Object() {"囉"}
        DATAX541 = New Object() {"掄"}
        DATAX542 = New Object() {"啦"}
        DATAX543 = New Object() {"了"}
        DATAX544 = New Object() {"剌", "邋", "旯"}
        DATAX545 = New Object() {"來", "萊", "徠", "淶", "騋", "箂", "崍", "郲", "錸", "鯠", "棶", "庲", "鶆", "唻"}
        DATAX546 = New Object() {"雷", "纍", "擂", "嫘", "鐳", "羸", "縲", "罍", "檑", "畾", "櫑", "瓃", "蠝", "轠", "壨", "欙"}
        DATAX547 = New Object() {"勞", "牢", "癆", "澇", "嘮", "醪", "浶", "鐒", "簩", "蟧", "嶗"}
        DATAX548 = New Object() {"樓", "嘍", "婁", "螻", "髏", "僂", "蔞", "廔", "漊", "耬", "熡", "謱", "艛", "鞻", "鷜", "瞜"}
        DATAX549 = New Object() {"蘭", "籃", "藍", "欄", "攔", "瀾", "襤", "婪", "嵐", "闌", "襴", "讕", "斕", "籣", "欗", "糷", "灆", "灡", "譋", "躝"}
        DATAX550 = New Object() {"郎", "狼", "廊", "螂", "瑯", "琅", "榔", "稂", "莨", "蜋", "桹", "筤", "鋃", "俍", "崀", "欴"}
        DATAX551 = New Object() {"稜", "崚", "棱", "薐", "蔆", "倰", "楞"}
        ' At 49 entries this array is long. It shares 蠡 with DATAX573 and 麗 with DATAX597.
        DATAX552 = New Object() {"離", "璃", "黎", "梨", "籬", "釐", "犛", "罹", "貍", "驪", "犁", "漓", "灕", "狸", "藜", "蜊", "蠡", "鸝", "嫠", "褵", "黧", "梩", "漦", "縭", "蔾", "氂", "厘", "蘺", "剺", "喱", "篱", "醨", "鱺", "劙", "孋", "廲", "騹", "孷", "樆", "謧", "鯬", "鵹", "攡", "麗", "菞", "鑗", "黐", "粍", "麶"}
        DATAX553 = New Object() {"聊", "寮", "遼", "療", "寥", "撩", "僚", "潦", "嘹", "繚", "鐐", "嫽", "獠", "鷯", "屪", "鷚", "膋", "漻", "摎", "豂", "嵺", "憀", "嶚", "敹", "窷", "膫", "簝", "镽", "飂", "飉", "顟"}
        DATAX554 = New Object() {"劉", "流", "留", "硫", "琉", "榴", "瀏", "瘤", "遛", "旒", "騮", "鏐", "飀", "鶹", "懰", "鎏", "泵", "鎦", "媹", "嬼", "嵧", "藰", "裗", "麍", "鷎", "蓅", "鰡", "巰"}
        DATAX555 = New Object() {"連", "聯", "憐", "廉", "蓮", "漣", "簾", "鐮", "鰱", "奩", "璉", "帘", "褳", "嗹", "鎌", "鬑", "溓", "蠊", "槤", "縺", "謰", "覝", "磏", "濂", "翴", "薕", "蹥", "譧", "奱", "嬚"}
        DATAX556 = New Object() {"林", "臨", "鄰", "淋", "鱗", "麟", "霖", "磷", "琳", "遴", "嶙", "燐", "璘", "粼", "轔", "潾", "痳", "疄", "瞵", "惏", "暽", "罧", "驎", "碄", "箖", "甐", "繗", "僯", "翷", "蹸", "壣", "鏻"}
        DATAX557 = New Object() {"良", "梁", "量", "糧", "涼", "粱", "樑", "椋", "綡", "輬", "駺"}

        ' Over fifty entries. Indexing past a shorter array's bound raises an exception, so size
        ' assumptions must not carry over between fields.
        DATAX558 = New Object() {"零", "玲", "靈", "鈴", "齡", "陵", "凌", "菱", "聆", "羚", "苓", "伶", "綾", "淩", "翎", "鴒", "囹", "蛉", "瓴", "泠", "舲", "酃", "軨", "錂", "櫺", "柃", "欞", "睖", "砱", "詅", "輘", "霝", "鯪", "醽", "岭", "昤", "澪", "呬", "坽", "夌", "姈", "狑", "皊", "呤", "琌", "笭", "裬", "蘦", "怜", "婈", "駖", "蕶", "爧", "堎"}
        DATAX559 = New Object() {"盧", "蘆", "廬", "臚", "爐", "顱", "瀘", "鱸", "轤", "壚", "鸕", "玈", "罏", "艫", "鑪", "籚", "櫨", "嚧", "攎", "蠦", "纑"}
        DATAX560 = New Object() {"羅", "螺", "蘿", "鑼", "邏", "籮", "騾", "囉", "玀", "儸", "覶", "摞", "欏", "蔂", "鏍", "鸁", "剆"}
        DATAX561 = New Object() {"巒", "鑾", "鸞", "灤", "臠", "圞", "欒", "曫", "羉", "癵"}
        DATAX562 = New Object() {"倫", "論", "輪", "淪", "崙", "侖", "綸", "掄", "圇", "碖", "錀", "惀", "陯", "菕", "踚", "棆", "蜦"}
        DATAX563 = New Object() {"龍", "隆", "籠", "嚨", "聾", "瓏", "朧", "窿", "瀧", "癃", "櫳", "礱", "曨", "巃", "矓", "蘢", "躘", "豅", "鏧", "鑨", "靇", "蠪", "襱", "鸗", "儱", "龒", "蠬"}
        DATAX564 = New Object() {"驢", "閭", "櫚", "藘", "慺", "氀", "膢"}
        DATAX565 = New Object() {"攣", "孿"}
        DATAX566 = New Object() {"喇", "藞"}
        ' This array overlaps three others: 累 is also in DATAX591, 櫑 in DATAX546 and 漯 in
        ' DATAX451.
        DATAX567 = New Object() {"累", "壘", "儡", "漯", "耒", "磊", "蕾", "誄", "藟", "樏", "癗", "礌", "絫", "磥", "鑸", "瘣", "櫑", "櫐", "礨", "灅", "讄", "鸓", "頛", "礧", "蘲", "虆"}
        DATAX568 = New Object() {"老", "姥", "佬", "栳", "狫", "轑", "咾", "橑", "銠", "恅", "荖"}
        DATAX569 = New Object() {"簍", "摟", "塿", "嶁"}
        DATAX570 = New Object() {"覽", "懶", "攬", "欖", "纜", "壈", "爦", "灠", "醂", "嬾", "顲", "浨"}
        DATAX571 = New Object() {"朗", "閬", "硠", "峎", "悢", "誏", "烺", "塱"}
        DATAX572 = New Object() {"冷"}
        DATAX573 = New Object() {"李", "里", "裡", "理", "禮", "裏", "哩", "浬", "鯉", "娌", "俚", "澧", "邐", "醴", "蠡", "鱧", "鋰", "粴", "豊", "峛", "欚"}
        DATAX574 = New Object() {"倆"}
        DATAX575 = New Object() {"了", "瞭", "蓼", "憭", "釕", "暸", "鄝", "蟟"}
        DATAX576 = New Object() {"柳", "綹", "罶", "鉚", "飹", "珋"}
        DATAX577 = New Object() {"臉", "鄻", "膦", "摙", "僆", "羷"}
        DATAX578 = New Object() {"凜", "懍", "廩", "檁", "菻", "亃", "綝"}
        ' 倆 is shared with DATAX574.
        DATAX579 = New Object() {"兩", "倆", "魎", "緉", "裲"}
        DATAX580 = New Object() {"領", "嶺", "彾"}
        DATAX581 = New Object() {"魯", "虜", "擄", "滷", "鹵", "櫓", "艣", "磠", "鐪", "鏀", "蓾", "擼", "氌"}
        DATAX582 = New Object() {"裸", "瘰", "臝", "蠃", "蓏", "鎯"}
        DATAX583 = New Object() {"卵"}
        DATAX584 = New Object() {"稐"}
        DATAX585 = New Object() {"隴", "攏", "壟"}
        DATAX586 = New Object() {"呂", "旅", "履", "侶", "鋁", "屢", "縷", "褸", "婁", "膂", "漊", "穭", "梠", "郘", "挔", "絽", "儢", "祣"}
        DATAX587 = New Object() {"孌"}
        DATAX588 = New Object() {"臘", "蠟", "鑞", "辣", "剌", "腊", "落", "鬎", "瘌", "揧", "楋"}
        DATAX589 = New Object() {"樂", "垃", "勒", "肋", "泐", "埒", "叻", "仂", "捋", "扐", "阞", "砳", "鰳", "氻", "哷", "竻"}
        DATAX590 = New Object() {"賴", "癩", "瀨", "籟", "睞", "賚", "藾", "娕"}
        ' 擂 also appears in DATAX546.
        DATAX591 = New Object() {"類", "淚", "累", "擂", "纇", "酹", "銇", "儽", "蘱", "禷"}
        ' 勞 is also the first entry of DATAX547.
        DATAX592 = New Object() {"勞", "絡", "烙", "酪", "嫪", "軂", "橯", "僗"}
        DATAX593 = New Object() {"漏", "陋", "露", "鏤", "瘺"}
        ' 纜 recurs from DATAX570.
        DATAX594 = New Object() {"爛", "濫", "纜", "鑭", "爁", "壏"}
        DATAX595 = New Object() {"浪", "埌", "蒗"}
        DATAX596 = New Object() {"愣", "踜", "楞"}
        ' With over ninety entries this is the largest array the method builds. It also holds 麗,
        ' which DATAX552 lists too.
        DATAX597 = New Object() {"力", "立", "利", "麗", "歷", "壢", "例", "曆", "莉", "厲", "勵", "礪", "粒", "蒞", "靂", "瀝", "儷", "隸", "礫", "吏", "荔", "栗", "慄", "俐", "痢", "癘", "笠", "戾", "唳", "酈", "琍", "詈", "嚦", "溧", "蠣", "櫪", "沴", "糲", "櫟", "轢", "瓅", "鬁", "猁", "盭", "篥", "苙", "唎", "屴", "躒", "釙", "鬲", "皪", "秝", "瑮", "轣", "岦", "朸", "欐", "禲", "赲", "鴗", "砅", "濿", "砬", "悷", "蚸", "厤", "筣", "綟", "蜧", "磿", "斄", "犡", "藶", "蠫", "鷅", "麜", "攦", "觻", "鷑", "攭", "鱳", "靋", "栵", "浰", "塛", "搮", "蝷", "儮", "曞", "讈", "瓥", "鱱", "娳"}
        DATAX598 = New Object() {"列", "烈", "劣", "裂", "獵", "捩", "冽", "鬣", "躐", "洌", "茢", "睙", "擸", "趔", "姴", "迾", "脟", "蛚", "蛶", "颲", "儠", "鮤", "鴷", "犣"}
        ' 瞭 is also in DATAX575.
        DATAX599 = New Object() {"廖", "料", "瞭", "燎", "尥", "撂", "炓", "蟉", "窲"}
        ' This is the last assignment, so DATAX600 is the highest-numbered field this method sets.
        DATAX600 = New Object() {"六", "陸", "溜", "餾", "霤", "坴", "翏", "雡", "廇", "塯", "蹓"}

    End Sub
End Class

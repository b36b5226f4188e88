' Fills two hundred Object arrays, DATAX1001 through DATAX1200, with single Chinese characters
' stored as Strings. Each array gathers characters that share one Mandarin syllable and tone, for
' the initials zh, ch, sh, r and z, so the arrays work as homophone lists. SetAtr6 takes no
' arguments, returns nothing and reads no state; it only overwrites the fields. The fields hold
' whatever they held before until SetAtr6 runs, so it has to be called before anything reads them.
Partial Class Form1
    Inherits System.Windows.Forms.Form
#Region "Windows 窗體設計工具產生的程式碼 "
    ''' <summary>
    ''' Each assignment builds a new Object() array, so a second call swaps in fresh arrays instead
    ''' of adding to the old ones. Every element is a one-character String typed as Object, so
    ''' callers comparing elements need a String comparison rather than a reference check. Array
    ''' lengths vary widely, from one element (DATAX1004) up to dozens (DATAX1120), so nothing
    ''' should assume a fixed size.
    ''' </summary>
    Public Sub SetAtr6()

        ' DATAX1001 to DATAX1009 are fourth-tone zh syllables in this order: zhang, zheng, zhu,
        ' zhuai, zhui, zhuan, zhun, zhuang, zhong. DATAX1003 (zhù) is the largest array in this
        ' run.
        DATAX1001 = New Object() {"丈", "仗", "帳", "障", "賬", "脹", "杖", "漲", "幛", "瘴", "嶂", "扙", "瞕", "粀"}
        DATAX1002 = New Object() {"鄭", "正", "證", "政", "証", "症", "掙", "幀"}
        DATAX1003 = New Object() {"住", "著", "助", "注", "祝", "駐", "註", "柱", "蛀", "鑄", "炷", "苧", "佇", "箸", "杼", "紵", "翥", "宁", "柷", "羜", "馵", "疰", "莇", "鉒", "紸", "嵀", "跓", "軴", "樦", "麆", "櫡", "殶", "諔"}
        ' A one-element array is valid data, so only index 0 exists here and code walking these
        ' arrays must handle length 1.
        DATAX1004 = New Object() {"拽"}
        DATAX1005 = New Object() {"綴", "墜", "贅", "縋", "惴", "餟", "硾", "膇", "鑆"}
        ' 傳 is read zhuàn here and chuán in DATAX1040, so the same character appears in both
        ' arrays. A search by character can therefore match more than one array.
        DATAX1006 = New Object() {"傳", "賺", "篆", "撰", "譔", "饌", "僎", "瑑", "縳", "腞"}
        DATAX1007 = New Object() {"稕"}
        DATAX1008 = New Object() {"狀", "壯", "撞", "戇", "焋"}
        DATAX1009 = New Object() {"中", "種", "重", "仲", "眾", "尰", "湩", "狆", "衶", "偅", "堹", "緟"}
        ' The ch first-tone run starts here (chī). The Zhuyin letter ㄔ sits among the Han
        ' characters at index 10, so not every element is a Han character.
        DATAX1010 = New Object() {"吃", "蚩", "癡", "痴", "嗤", "喫", "ㄔ", "郗", "魑", "笞", "絺", "鴟", "媸", "摛", "瓻", "螭", "眵", "齝", "离", "貾", "誺", "瞝", "齹", "黐", "麶"}
        DATAX1011 = New Object() {"差", "插", "叉", "喳", "艖", "嗏", "扠", "杈", "偛", "疀", "鎈"}
        DATAX1012 = New Object() {"車", "硨", "莗"}
        ' 差 also appears in DATAX1011 and DATAX1060, one array for each of its readings chāi, chā
        ' and chà.
        DATAX1013 = New Object() {"拆", "釵", "差", "偨"}
        DATAX1014 = New Object() {"抄", "鈔", "超", "勦", "弨", "怊", "訬", "剿", "罺"}
        DATAX1015 = New Object() {"抽", "瘳", "搊", "篘", "犨", "婤"}
        ' The first-tone run continues through chan, chen, chang and cheng, then the u-medial
        ' finals: chu, chua, chuo, chui, chuan, chun, chuang, and chong last.
        DATAX1016 = New Object() {"攙", "梴", "襜", "辿", "鋓", "惉", "嬓", "欃"}
        DATAX1017 = New Object() {"嗔", "琛", "瞋", "郴", "賝", "棽", "謓", "諃", "搷", "堔"}
        DATAX1018 = New Object() {"昌", "倡", "猖", "娼", "閶", "菖", "鯧", "倀", "鼚", "錩", "淐", "琩", "裮"}
        DATAX1019 = New Object() {"稱", "撐", "瞠", "蟶", "偁", "檉", "赬", "琤", "橕", "鏿", "浾", "埥", "棦", "牚", "竀", "崝", "饓"}
        DATAX1020 = New Object() {"出", "初", "齣", "貙"}
        DATAX1021 = New Object() {"欻"}
        DATAX1022 = New Object() {"戳"}
        DATAX1023 = New Object() {"吹", "炊"}
        DATAX1024 = New Object() {"穿", "川", "鐉", "氚", "瑏"}
        DATAX1025 = New Object() {"春", "椿", "杶", "輴", "焞", "鰆", "媋", "暙", "鶞"}
        DATAX1026 = New Object() {"窗", "創", "瘡", "囪", "憃", "戧", "摐"}
        DATAX1027 = New Object() {"充", "衝", "沖", "舂", "忡", "憧", "珫", "茺", "浺", "蹖", "祌"}
        ' The ch second-tone run starts here (chí). It has no che entry, so syllables shift
        ' position from tone to tone. For example, chai is DATAX1013 in first tone but DATAX1030
        ' in second, so no index can be computed from syllable and tone.
        DATAX1028 = New Object() {"持", "池", "遲", "馳", "匙", "弛", "墀", "坻", "踟", "箎", "茬", "蚳", "篪", "蚔", "茌", "痄", "忯", "汦", "荎", "栘", "歭", "耛", "貾", "趍", "箈", "徲", "謘", "徥"}
        DATAX1029 = New Object() {"查", "察", "茶", "搽", "槎", "鍤", "碴", "臿", "垞", "秅"}
        DATAX1030 = New Object() {"柴", "豺", "儕", "祡", "喍"}
        DATAX1031 = New Object() {"朝", "潮", "巢", "嘲", "晁", "樔", "轈", "鄛"}
        ' DATAX1032 (chóu) includes 仇, which is otherwise read qiú. Entries follow a particular
        ' reading, not the usual one.
        DATAX1032 = New Object() {"愁", "仇", "籌", "綢", "酬", "稠", "紬", "躊", "疇", "惆", "裯", "儔", "讎", "幬", "鯈", "薵", "嬦", "椆", "絒", "菗", "懤", "詶", "雔", "燽", "栦"}
        DATAX1033 = New Object() {"纏", "蟬", "禪", "饞", "讒", "潺", "蟾", "巉", "嬋", "單", "澶", "廛", "孱", "劖", "毚", "瀍", "瀺", "躔", "鑱", "磛", "艬", "僝", "棎", "湹", "鋋", "煘", "獑", "繵", "嚵", "酁"}
        DATAX1034 = New Object() {"陳", "沉", "晨", "臣", "塵", "辰", "娠", "忱", "宸", "諶", "煁", "茞", "蔯", "樄", "莐", "愖", "鈂", "螴", "麎", "鷐", "伔", "敶"}
        DATAX1035 = New Object() {"長", "常", "場", "嘗", "裳", "償", "腸", "嫦", "鱨", "徜", "嚐", "萇", "鋿", "粻"}
        DATAX1036 = New Object() {"成", "程", "承", "盛", "乘", "誠", "呈", "城", "懲", "澄", "橙", "丞", "澂", "棖", "酲", "宬", "晟", "裎", "郕", "埕", "掁", "湞", "珵", "荿", "騬", "脀", "脭", "揨", "峸", "鋮", "塍"}
        DATAX1037 = New Object() {"除", "儲", "廚", "鋤", "櫥", "雛", "芻", "躇", "滁", "躕", "篨", "耡", "蜍", "鉏", "蒢", "跦", "鶵", "幮", "貙", "趎", "犓"}
        ' The ch third-tone run starts here (chǐ). DATAX1010, 1028, 1044 and 1059 give chī, chí,
        ' chǐ and chì: the same syllable in each tone.
        DATAX1038 = New Object() {"膗"}
        DATAX1039 = New Object() {"垂", "鎚", "槌", "搥", "椎", "陲", "錘", "捶", "棰", "箠", "圌", "湷", "倕", "菙", "綞", "娷", "腄", "甀"}
        DATAX1040 = New Object() {"傳", "船", "遄", "椽", "歂", "諯", "暷", "輲"}
        DATAX1041 = New Object() {"純", "唇", "醇", "淳", "蓴", "鶉", "漘", "錞", "脣", "憌", "鯙"}
        ' 撞 also appears in DATAX1008 (zhuàng), another character listed under two readings.
        DATAX1042 = New Object() {"床", "幢", "撞", "橦"}
        DATAX1043 = New Object() {"重", "崇", "虫", "蟲", "种", "翀", "蝩", "隀", "茧", "痋"}
        DATAX1044 = New Object() {"尺", "齒", "恥", "呎", "侈", "褫", "欼", "搋", "蚇", "恀", "拸", "姼", "傂", "誃", "鉹", "伬", "鶒"}
        DATAX1045 = New Object() {"蹅"}
        DATAX1046 = New Object() {"扯", "撦", "奲"}
        DATAX1047 = New Object() {"吵", "炒", "眧"}
        DATAX1048 = New Object() {"丑", "醜", "瞅", "杻", "杽", "吜", "莥"}
        DATAX1049 = New Object() {"產", "鏟", "闡", "剷", "蕆", "嘽", "囅", "丳", "嵼", "燀", "諂", "驏", "幝", "繟", "滻", "簅", "灛", "旵", "譂"}
        DATAX1050 = New Object() {"捵", "磣", "鍖", "裖", "墋", "踸", "贂"}
        DATAX1051 = New Object() {"場", "廠", "敞", "氅", "昶", "鋹"}
        DATAX1052 = New Object() {"逞", "騁", "悜", "庱", "塣"}
        ' The ch fourth-tone run starts here (chì) and ends at DATAX1075 with chòng.
        DATAX1053 = New Object() {"處", "楚", "儲", "礎", "杵", "褚", "楮", "濋", "檚"}
        DATAX1054 = New Object() {"揣"}
        DATAX1055 = New Object() {"喘", "舛", "荈"}
        DATAX1056 = New Object() {"蠢", "惷", "踳", "偆", "萶"}
        DATAX1057 = New Object() {"闖", "搶", "漺"}
        DATAX1058 = New Object() {"寵"}
        DATAX1059 = New Object() {"赤", "翅", "斥", "飭", "叱", "熾", "啻", "傺", "敕", "眙", "抶", "饎", "栻", "遫", "彳", "跮", "踅", "鷘", "乿", "瘛", "鉓", "哧", "淔", "痸", "懘", "戠", "摰"}
        DATAX1060 = New Object() {"詫", "岔", "剎", "差", "汊", "衩", "蜡", "侘", "奼", "紁"}
        DATAX1061 = New Object() {"徹", "澈", "轍", "撤", "掣", "坼", "屮", "迠", "硩"}
        DATAX1062 = New Object() {"蠆", "袃", "囆"}
        DATAX1063 = New Object() {"耖"}
        DATAX1064 = New Object() {"臭", "簉", "溴", "殠", "憱"}
        DATAX1065 = New Object() {"懺", "羼", "儳"}
        ' 稱 appears in DATAX1019, DATAX1066 and DATAX1068, three readings of one character.
        DATAX1066 = New Object() {"趁", "稱", "襯", "櫬", "讖", "疢", "齔", "嚫", "藽", "儭"}
        DATAX1067 = New Object() {"唱", "倡", "暢", "悵", "鬯", "韔"}
        DATAX1068 = New Object() {"稱", "秤", "偁", "牚"}
        DATAX1069 = New Object() {"處", "觸", "畜", "絀", "矗", "黜", "俶", "怵", "搐", "歜", "詘", "鄐", "斶", "亍", "豖", "泏", "琡", "踀", "滀", "儊", "臅", "敊"}
        ' The sh first-tone run starts here (shī). The Zhuyin letter ㄕ is at index 8, matching the
        ' placement of ㄔ in DATAX1010.
        DATAX1070 = New Object() {"綽", "輟", "齪", "婼", "啜", "惙", "歠", "醊", "婥", "畷", "逴", "娖", "吷", "珿", "磭", "腏", "趠", "擉", "嚽"}
        DATAX1071 = New Object() {"踹", "嘬"}
        DATAX1072 = New Object() {"吹", "炊", "諈"}
        DATAX1073 = New Object() {"串", "釧", "玔", "汌", "賗"}
        DATAX1074 = New Object() {"創", "闖", "愴", "刱", "獊"}
        DATAX1075 = New Object() {"衝", "銃", "揰"}
        DATAX1076 = New Object() {"失", "施", "師", "詩", "濕", "溼", "獅", "屍", "ㄕ", "蝨", "噓", "虱", "尸", "蓍", "葹", "鳲", "邿", "湤", "絁", "鰤", "溮", "鶳", "箷", "褷", "襹", "螄"}
        DATAX1077 = New Object() {"殺", "沙", "紗", "砂", "莎", "煞", "鯊", "裟", "杉", "痧", "鎩", "魦", "樧", "猀", "帴", "摋", "蔱", "硰"}
        DATAX1078 = New Object() {"奢", "賒", "奓", "檨", "譇"}
        DATAX1079 = New Object() {"篩"}
        DATAX1080 = New Object() {"燒", "稍", "梢", "艄", "捎", "弰", "蛸", "莦", "筲", "旓", "髾", "輎", "鮹", "蕱"}
        DATAX1081 = New Object() {"收", "荍"}
        DATAX1082 = New Object() {"山", "扇", "衫", "杉", "刪", "珊", "羶", "舢", "煽", "潸", "跚", "姍", "芟", "苫", "搧", "摻", "縿", "穇", "挻", "烻", "狦", "笘", "剼"}
        DATAX1083 = New Object() {"身", "深", "伸", "申", "紳", "呻", "信", "參", "娠", "莘", "甡", "侁", "籸", "葠", "詵", "駪", "燊", "砷", "柛", "氠", "屾", "珅", "胂", "阠", "妽", "峷", "眒"}
        DATAX1084 = New Object() {"商", "傷", "殤", "觴", "湯", "漡", "蔏", "螪", "謪", "鬺"}
        DATAX1085 = New Object() {"生", "聲", "勝", "升", "牲", "昇", "甥", "笙", "陞", "泩", "鉎", "鼪", "呏", "狌", "湦", "焺", "鵿"}
        DATAX1086 = New Object() {"書", "輸", "殊", "舒", "梳", "疏", "蔬", "樞", "紓", "抒", "攄", "姝", "樗", "摴", "殳", "杸", "陎", "綀", "橾", "祋", "軗", "鵨", "藲"}
        DATAX1087 = New Object() {"刷", "唰", "鮛"}
        DATAX1088 = New Object() {"說"}
        DATAX1089 = New Object() {"摔", "衰", "縗", "孈"}
        DATAX1090 = New Object() {"栓", "閂", "拴"}
        DATAX1091 = New Object() {"雙", "霜", "孀", "艭", "驦", "鷞", "孇", "礵"}
        ' 匙 and 裳 sit alone here but also appear in DATAX1028 and DATAX1035. A character search
        ' can land in either the single-element or the larger array.
        DATAX1092 = New Object() {"匙"}
        DATAX1093 = New Object() {"裳"}
        ' The sh second-tone run starts here (shí). 什 also appears in DATAX1096, and 射 and 拾 also
        ' appear in DATAX1122.
        DATAX1094 = New Object() {"十", "什", "石", "時", "實", "食", "拾", "蝕", "碩", "射", "提", "蒔", "湜", "鰣", "塒", "祏", "鼫", "鉐", "榯", "湁", "溡", "鼭", "寔"}
        DATAX1095 = New Object() {"啥"}
        DATAX1096 = New Object() {"蛇", "舌", "甚", "佘", "什", "揲", "鉈"}
        ' 誰 fills both DATAX1097 and DATAX1103, one array for each of its two readings.
        DATAX1097 = New Object() {"誰"}
        ' The sh third-tone run starts here (shǐ). 使 also appears in DATAX1120.
        DATAX1098 = New Object() {"杓", "韶", "芍", "勺", "玿", "圴", "牊"}
        DATAX1099 = New Object() {"熟"}
        DATAX1100 = New Object() {"神", "甚"}
        DATAX1101 = New Object() {"繩", "澠", "憴", "譝", "鱦", "溗"}
        DATAX1102 = New Object() {"叔", "熟", "淑", "塾", "贖", "孰", "菽", "秫", "襡", "埱", "焂", "跾", "鸀", "虪"}
        DATAX1103 = New Object() {"誰", "脽"}
        DATAX1104 = New Object() {"使", "始", "史", "駛", "矢", "屎", "豕"}
        DATAX1105 = New Object() {"傻"}
        DATAX1106 = New Object() {"捨", "舍"}
        DATAX1107 = New Object() {"骰", "繺"}
        DATAX1108 = New Object() {"少"}
        DATAX1109 = New Object() {"手", "首", "守", "掱", "艏"}
        DATAX1110 = New Object() {"閃", "陜", "睒", "晱", "覢"}
        DATAX1111 = New Object() {"沈", "審", "嬸", "瀋", "諗", "讅", "矧", "哂", "寀", "瞫", "邥", "覾"}
        ' 上 also appears in DATAX1128, and 賞, 晌, 上 is this array's order.
        DATAX1112 = New Object() {"賞", "晌", "上"}
        DATAX1113 = New Object() {"省", "眚", "冼", "箵", "偗"}
        ' The sh fourth-tone run starts here (shì). This is the largest array in the method, so
        ' any fixed-size buffer sized from a typical array would overflow on this one.
        DATAX1114 = New Object() {"數", "鼠", "屬", "暑", "署", "薯", "蜀", "黍", "癙", "潻", "藷", "钃", "婌", "襩", "糬", "韣"}
        DATAX1115 = New Object() {"耍"}
        DATAX1116 = New Object() {"甩"}
        DATAX1117 = New Object() {"水"}
        DATAX1118 = New Object() {"盾", "楯", "吮", "揗", "賰"}
        DATAX1119 = New Object() {"爽", "塽", "樉", "漺", "慡", "縔"}
        DATAX1120 = New Object() {"市", "是", "事", "世", "士", "勢", "識", "室", "示", "試", "視", "式", "氏", "適", "釋", "飾", "侍", "誓", "逝", "嗜", "恃", "仕", "柿", "使", "螫", "弒", "噬", "拭", "豉", "媞", "筮", "舐", "軾", "諡", "貰", "奭", "戺", "澨", "諟", "襫", "鈰", "揓", "鉽", "唑", "翨", "銴", "謚", "遾", "簭", "鯷", "齛", "跩", "烒", "崼", "徥", "詍", "戠", "褆", "衋"}
        DATAX1121 = New Object() {"煞", "霎", "廈", "嗄", "歃", "箑", "翣", "萐", "喢"}
        DATAX1122 = New Object() {"社", "設", "射", "涉", "舍", "攝", "赦", "歙", "麝", "厙", "猞", "灄", "蔎", "韘", "騇", "拾", "葉", "捑", "蠂"}
        DATAX1123 = New Object() {"曬", "晒", "閷", "殺"}
        DATAX1124 = New Object() {"少", "紹", "哨", "邵", "召", "卲", "劭", "袑", "睄", "潲"}
        ' The sh fourth-tone run continues through shou, shan, shen, shang, sheng, shu, shuo,
        ' shuai, shui, shuan and shun, ending at DATAX1135.
        DATAX1125 = New Object() {"受", "售", "壽", "獸", "授", "瘦", "狩", "綬"}
        DATAX1126 = New Object() {"善", "扇", "汕", "擅", "膳", "繕", "鄯", "煽", "訕", "單", "贍", "疝", "鱔", "騸", "墠", "嬗", "掞", "摲", "謆", "墡", "釤", "蟺", "赸", "儃"}
        DATAX1127 = New Object() {"慎", "腎", "滲", "甚", "蜃", "沁", "葚", "椹", "脤", "抻", "侺", "鋠"}
        DATAX1128 = New Object() {"上", "尚", "爙", "姠", "仩"}
        DATAX1129 = New Object() {"勝", "盛", "聖", "剩", "嵊", "乘", "賸", "圣", "貹"}
        DATAX1130 = New Object() {"術", "數", "樹", "束", "述", "署", "豎", "疏", "恕", "庶", "曙", "墅", "漱", "倏", "戍", "澍", "翛", "沭", "裋", "鉥", "尌", "儵", "鏣", "鶐"}
        ' This array holds only the Zhuyin letter ㄖ, with no Han characters at all.
        DATAX1131 = New Object() {"朔", "碩", "爍", "數", "鑠", "嗍", "率", "蟀", "帥", "搠", "妁", "槊", "箾", "蒴", "勺", "欶", "揱", "獡", "鎙"}
        ' 扔 also fills DATAX1156 alone, so both arrays are single-element and identical in
        ' content.
        DATAX1132 = New Object() {"率", "帥", "蟀", "咰", "繂"}
        DATAX1133 = New Object() {"說", "睡", "稅", "蛻", "帨", "涗", "裞"}
        ' The r second-tone run starts here (ráo) and ends at DATAX1149 (róng).
        DATAX1134 = New Object() {"涮"}
        DATAX1135 = New Object() {"順", "舜", "瞬", "蕣", "鬊", "瞚"}
        DATAX1136 = New Object() {"灀"}
        DATAX1137 = New Object() {"ㄖ"}
        DATAX1138 = New Object() {"扔"}
        DATAX1139 = New Object() {"犉"}
        DATAX1140 = New Object() {"饒", "蕘", "嬈", "橈", "蟯", "襓"}
        DATAX1141 = New Object() {"柔", "揉", "韖", "蹂", "輮", "楺", "禸", "葇", "鍒", "鞣", "騥", "鶔", "媃", "蝚", "鰇"}
        DATAX1142 = New Object() {"然", "燃", "髯", "蛅", "蚺", "袡"}
        DATAX1143 = New Object() {"人", "任", "仁", "壬", "紝", "儿", "芢", "銋"}
        ' The r third-tone run starts here (rě). 髯 also appears in DATAX1142, and 攘 also appears
        ' in DATAX1144.
        DATAX1144 = New Object() {"攘", "禳", "穰", "勷", "瀼", "瓤", "儴", "獽", "蘘", "躟", "鬤", "蠰"}
        DATAX1145 = New Object() {"仍", "礽", "陾"}
        DATAX1146 = New Object() {"如", "儒", "孺", "茹", "蠕", "嚅", "濡", "袽", "襦", "鴽", "筎", "臑", "醹", "挐", "薷", "銣", "曘", "燸", "帤", "蕠"}
        DATAX1147 = New Object() {"蕤", "緌", "婑"}
        DATAX1148 = New Object() {"堧", "壖", "撋"}
        DATAX1149 = New Object() {"容", "榮", "融", "溶", "絨", "熔", "戎", "蓉", "鎔", "茸", "榕", "羢", "嶸", "瑢", "肜", "毧", "狨", "瀜", "茙", "烿", "蠑", "爃", "媶", "榵", "褣", "駥", "髶", "鰫", "鷛"}
        DATAX1150 = New Object() {"惹", "喏", "若"}
        DATAX1151 = New Object() {"擾"}
        DATAX1152 = New Object() {"糅", "鍕", "粈", "煣"}
        DATAX1153 = New Object() {"染", "冉", "髯", "苒", "珃", "橪", "呥", "姌", "嫨"}
        DATAX1154 = New Object() {"忍", "稔", "荏", "腍", "棯", "栠", "荵"}
        ' The r fourth-tone run starts here (rì) and ends at DATAX1170 (rùn).
        DATAX1155 = New Object() {"嚷", "壤", "攘", "爙"}
        DATAX1156 = New Object() {"扔"}
        DATAX1157 = New Object() {"乳", "汝", "辱", "擩", "女", "侞"}
        DATAX1158 = New Object() {"蕊", "橤", "繠", "惢", "桵"}
        DATAX1159 = New Object() {"軟", "阮", "蠕", "耎", "蝡", "瓀", "緛", "礝", "朊"}
        DATAX1160 = New Object() {"冗", "茸", "氄", "傇", "軵"}
        DATAX1161 = New Object() {"日", "衵", "馹", "鈤"}
        DATAX1162 = New Object() {"熱", "渃"}
        DATAX1163 = New Object() {"繞", "遶", "隢"}
        DATAX1164 = New Object() {"肉"}
        ' The z first-tone run starts here (zī). ㄗ is at index 10, as ㄔ is in DATAX1010.
        DATAX1165 = New Object() {"任", "認", "刃", "飪", "賃", "軔", "衽", "紉", "妊", "恁", "仞", "訒", "韌", "牣", "鵀", "屻", "肕", "軠"}
        DATAX1166 = New Object() {"讓", "懹"}
        DATAX1167 = New Object() {"入", "辱", "褥", "孺", "茹", "洳", "縟", "蓐", "溽", "鄏", "媷", "嗕"}
        DATAX1168 = New Object() {"若", "弱", "箬", "偌", "爇", "鄀", "篛", "蒻", "楉", "鶸"}
        DATAX1169 = New Object() {"瑞", "銳", "芮", "睿", "蚋", "叡", "枘", "汭"}
        DATAX1170 = New Object() {"潤", "閏", "橍"}
        DATAX1171 = New Object() {"資", "茲", "滋", "吱", "姿", "咨", "孜", "諮", "貲", "玆", "ㄗ", "輜", "淄", "齜", "緇", "孳", "粢", "髭", "嵫", "菑", "鎡", "鶿", "鼒", "孖", "澬", "甾", "鄑", "鯔", "錙", "趑", "椔", "鈭", "鶅", "齍", "栥", "紎", "崰", "秶", "蠀"}
        DATAX1172 = New Object() {"紮", "匝", "咂", "唼", "嘁", "抸", "鉔"}
        DATAX1173 = New Object() {"災", "栽", "哉", "渽", "賳"}
        DATAX1174 = New Object() {"遭", "糟", "蹧", "傮"}
        DATAX1175 = New Object() {"鄒", "謅", "鄹", "諏", "啁", "掫", "菆", "陬", "騶", "鯫", "棸", "緅", "棷", "郰", "媰", "黀", "齱", "齺"}
        DATAX1176 = New Object() {"簪", "鐕"}
        DATAX1177 = New Object() {"髒", "贓", "臢", "牂", "臧"}
        ' 子 alone here is also the first element of DATAX1192.
        DATAX1178 = New Object() {"曾", "增", "憎", "罾", "繒", "矰", "橧", "磳", "驓", "璔"}
        ' The z second-tone run starts here (zá). 咱 and 偺 also appear in DATAX1189.
        DATAX1179 = New Object() {"租", "蒩"}
        DATAX1180 = New Object() {"堆", "厜", "羧", "嶉", "纗"}
        ' 賊 alone here is also the next-to-last element of DATAX1186.
        DATAX1181 = New Object() {"鑽", "躦"}
        DATAX1182 = New Object() {"尊", "遵", "樽", "墫", "鐏", "嶟", "繜", "鷷", "壿"}
        DATAX1183 = New Object() {"宗", "蹤", "縱", "綜", "棕", "鬃", "豵", "騣", "鬷", "翪", "熧", "倧", "惾", "猣", "稯", "艐", "嵕", "蝬"}
        DATAX1184 = New Object() {"子"}
        DATAX1185 = New Object() {"雜", "咱", "砸", "偺", "雥", "磼"}
        ' The z third-tone run starts here (zǐ). 仔 also appears in DATAX1194.
        DATAX1186 = New Object() {"則", "責", "擇", "澤", "嘖", "窄", "舴", "咋", "幘", "笮", "賾", "迮", "崱", "萴", "謮", "蠌", "賊", "蠈"}
        DATAX1187 = New Object() {"賊"}
        DATAX1188 = New Object() {"鑿"}
        DATAX1189 = New Object() {"咱", "偺", "糌"}
        DATAX1190 = New Object() {"足", "族", "卒", "嗾", "捽", "崒", "踿", "哫", "傶", "踤"}
        DATAX1191 = New Object() {"昨", "作", "砟", "椊", "筰", "稓", "葃"}
        ' 怎 also fills DATAX1193, so two single-element arrays hold the same character.
        DATAX1192 = New Object() {"子", "仔", "紫", "梓", "籽", "滓", "耔", "訾", "笫", "秭", "胏", "茈", "吇", "杍", "芓", "呰", "矷", "釨", "訿"}
        DATAX1193 = New Object() {"怎"}
        DATAX1194 = New Object() {"仔", "宰", "崽", "載", "縡"}
        DATAX1195 = New Object() {"早", "棗", "澡", "藻", "蚤", "璪", "繰"}
        DATAX1196 = New Object() {"走"}
        DATAX1197 = New Object() {"拶", "攢", "寁", "昝", "禶", "喒", "儹", "揝", "礸"}
        DATAX1198 = New Object() {"怎"}
        DATAX1199 = New Object() {"駔"}
        ' DATAX1200 (zǔ) is the last field this method sets.
        DATAX1200 = New Object() {"組", "祖", "阻", "俎", "詛", "珇", "靻"}
    End Sub
#End Region
End Class

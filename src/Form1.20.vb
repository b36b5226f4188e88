' Fills a numbered series of fields, DATALESS1001 through DATALESS1200 in unbroken order, with
' Object arrays of single Chinese characters, one array per field. By their common Mandarin
' readings, each array gathers characters that sound alike. The series runs through syllables
' beginning zh, ch, sh, r and z, with the tones in order within each initial. The method only
' assigns: it reads no input and returns nothing, so any code that looks these characters up has
' to run after it has been called.
Partial Friend Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Each call builds 200 new arrays and overwrites every field, so calling it again discards any
    ''' array a caller changed in place. The elements are typed Object, so readers must cast or
    ''' compare them as strings.
    ''' </summary>
    Public Sub SetAtrLess6()
        ' 丈, 仗, 帳 and the rest of this array are all read zhàng. Arrays 1001 to 1009 finish a run
        ' of fourth-tone zh syllables that ends with zhòng at DATALESS1009.
        DATALESS1001 = New Object() {"丈", "仗", "帳", "障", "賬", "脹", "杖", "漲", "幛", "瘴"}
        DATALESS1002 = New Object() {"鄭", "正", "證", "政", "証", "症", "掙", "幀"}
        DATALESS1003 = New Object() {"住", "著", "助", "注", "祝", "駐", "註", "柱", "蛀", "鑄", "炷", "佇"}
        ' An array may hold a single element, as here, so a lookup over these fields must handle
        ' length 1. No field is given an empty array.
        DATALESS1004 = New Object() {"拽"}
        DATALESS1005 = New Object() {"綴", "墜", "贅"}
        ' 傳 appears here and again in DATALESS1040, so one character can sit in more than one
        ' array, and a search by character can match several fields.
        DATALESS1006 = New Object() {"傳", "賺", "篆", "撰", "譔"}
        DATALESS1007 = New Object() {"稕"}
        DATALESS1008 = New Object() {"狀", "壯", "撞"}
        DATALESS1009 = New Object() {"中", "種", "重", "仲", "眾"}
        ' The last element, ㄔ, is a Zhuyin letter rather than a Han character. Similar letters
        ' appear in DATALESS1076 (ㄕ), DATALESS1137 (ㄖ) and DATALESS1171 (ㄗ).
        DATALESS1010 = New Object() {"吃", "蚩", "癡", "痴", "嗤", "喫", "ㄔ"}
        ' 差 is listed in three arrays: this one, DATALESS1013 and DATALESS1060. Code that maps a
        ' character back to a single field will meet such repeats.
        DATALESS1011 = New Object() {"差", "插", "叉", "喳"}
        DATALESS1012 = New Object() {"車"}
        DATALESS1013 = New Object() {"拆", "釵", "差"}
        DATALESS1014 = New Object() {"抄", "鈔", "超"}
        DATALESS1015 = New Object() {"抽"}
        DATALESS1016 = New Object() {"攙"}
        DATALESS1017 = New Object() {"嗔", "琛", "瞋"}
        DATALESS1018 = New Object() {"昌", "倡", "猖", "娼", "鯧"}
        DATALESS1019 = New Object() {"稱", "撐"}
        DATALESS1020 = New Object() {"出", "初", "齣"}
        DATALESS1021 = New Object() {"欻"}
        DATALESS1022 = New Object() {"戳"}
        DATALESS1023 = New Object() {"吹", "炊"}
        ' The ch group moves to second tone here: 持 and 池 are read chí. Third tone starts at
        ' DATALESS1044 (尺, 齒 read chǐ) and fourth tone at DATALESS1059 (赤, 翅 read chì).
        DATALESS1024 = New Object() {"穿", "川"}
        DATALESS1025 = New Object() {"春", "椿"}
        DATALESS1026 = New Object() {"窗", "創", "瘡"}
        DATALESS1027 = New Object() {"充", "衝", "沖", "忡", "憧"}
        DATALESS1028 = New Object() {"持", "池", "遲", "馳", "匙", "弛"}
        DATALESS1029 = New Object() {"查", "察", "茶"}
        DATALESS1030 = New Object() {"柴", "豺", "儕"}
        DATALESS1031 = New Object() {"朝", "潮", "巢", "嘲"}
        DATALESS1032 = New Object() {"愁", "仇", "籌", "綢", "酬", "稠", "紬", "躊", "疇", "惆", "裯", "儔"}
        DATALESS1033 = New Object() {"纏", "蟬", "禪", "饞", "讒", "潺", "蟾", "嬋"}
        DATALESS1034 = New Object() {"陳", "沉", "晨", "臣", "塵", "辰", "娠", "忱", "宸"}
        DATALESS1035 = New Object() {"長", "常", "場", "嘗", "裳", "償", "腸", "嫦", "嚐"}
        DATALESS1036 = New Object() {"成", "程", "承", "盛", "乘", "誠", "呈", "城", "懲", "澄", "橙", "丞", "埕"}
        DATALESS1037 = New Object() {"除", "儲", "廚", "鋤", "櫥", "雛", "芻", "躇", "蜍"}
        DATALESS1038 = New Object() {"膗"}
        DATALESS1039 = New Object() {"垂", "鎚", "槌", "搥", "捶"}
        DATALESS1040 = New Object() {"傳", "船"}
        DATALESS1041 = New Object() {"純", "唇", "醇", "淳"}
        DATALESS1042 = New Object() {"床", "幢"}
        DATALESS1043 = New Object() {"重", "崇", "虫", "蟲"}
        DATALESS1044 = New Object() {"尺", "齒", "恥", "呎", "侈", "褫"}
        DATALESS1045 = New Object() {"蹅"}
        DATALESS1046 = New Object() {"扯"}
        DATALESS1047 = New Object() {"吵", "炒"}
        DATALESS1048 = New Object() {"丑", "醜"}
        DATALESS1049 = New Object() {"產", "鏟", "剷", "諂"}
        DATALESS1050 = New Object() {"捵", "磣"}
        DATALESS1051 = New Object() {"場", "廠", "敞"}
        DATALESS1052 = New Object() {"逞", "騁"}
        DATALESS1053 = New Object() {"處", "楚", "儲", "礎", "杵"}
        DATALESS1054 = New Object() {"揣"}
        DATALESS1055 = New Object() {"喘", "舛"}
        DATALESS1056 = New Object() {"蠢"}
        DATALESS1057 = New Object() {"闖", "搶"}
        DATALESS1058 = New Object() {"寵"}
        DATALESS1059 = New Object() {"赤", "翅", "斥", "飭", "叱", "熾", "啻", "敕", "彳"}
        DATALESS1060 = New Object() {"詫", "岔", "剎", "差"}
        DATALESS1061 = New Object() {"徹", "澈", "轍", "撤"}
        DATALESS1062 = New Object() {"蠆", "袃", "囆"}
        DATALESS1063 = New Object() {"耖"}
        DATALESS1064 = New Object() {"臭"}
        DATALESS1065 = New Object() {"懺", "羼", "儳"}
        DATALESS1066 = New Object() {"趁", "稱", "襯"}
        DATALESS1067 = New Object() {"唱", "倡", "暢", "悵"}
        ' These contents equal DATALESS1023 exactly, so two fields hold equal but separate arrays.
        ' DATALESS1138 and DATALESS1156 (扔) match in the same way, as do DATALESS1193 and
        ' DATALESS1198 (怎).
        DATALESS1068 = New Object() {"稱", "秤", "偁", "牚"}
        DATALESS1069 = New Object() {"處", "觸", "畜", "怵"}
        DATALESS1070 = New Object() {"綽", "輟", "齪"}
        DATALESS1071 = New Object() {"踹"}
        ' The sh syllables begin here with first-tone shī. Second tone starts at DATALESS1094 (十,
        ' 時), third tone at DATALESS1104 (使, 史) and fourth tone at DATALESS1120 (市, 是). ㄕ sits
        ' among the Han characters in this array.
        DATALESS1072 = New Object() {"吹", "炊"}
        DATALESS1073 = New Object() {"串", "釧"}
        DATALESS1074 = New Object() {"創", "闖"}
        DATALESS1075 = New Object() {"衝", "銃"}
        DATALESS1076 = New Object() {"失", "施", "師", "詩", "濕", "溼", "獅", "屍", "ㄕ", "蝨", "虱", "尸", "蓍"}
        DATALESS1077 = New Object() {"殺", "沙", "紗", "砂", "莎", "煞", "鯊", "裟", "痧"}
        DATALESS1078 = New Object() {"奢", "賒"}
        DATALESS1079 = New Object() {"篩"}
        DATALESS1080 = New Object() {"燒", "稍", "梢", "捎"}
        DATALESS1081 = New Object() {"收"}
        DATALESS1082 = New Object() {"山", "扇", "衫", "杉", "刪", "珊", "羶", "煽", "潸", "跚", "姍", "搧", "摻"}
        DATALESS1083 = New Object() {"身", "深", "伸", "申", "紳", "呻", "參", "砷", "珅"}
        DATALESS1084 = New Object() {"商", "傷", "殤", "觴"}
        DATALESS1085 = New Object() {"生", "聲", "勝", "升", "牲", "昇", "甥", "笙"}
        DATALESS1086 = New Object() {"書", "輸", "殊", "舒", "梳", "疏", "蔬", "樞", "紓", "抒", "姝"}
        DATALESS1087 = New Object() {"刷", "唰"}
        DATALESS1088 = New Object() {"說"}
        DATALESS1089 = New Object() {"摔", "衰"}
        DATALESS1090 = New Object() {"栓", "閂", "拴"}
        DATALESS1091 = New Object() {"雙", "霜", "孀"}
        DATALESS1092 = New Object() {"匙"}
        DATALESS1093 = New Object() {"裳"}
        ' 什 appears here and again in DATALESS1096, which is another case of one character listed
        ' in two arrays.
        DATALESS1094 = New Object() {"十", "什", "石", "時", "實", "食", "拾", "蝕"}
        DATALESS1095 = New Object() {"啥"}
        DATALESS1096 = New Object() {"蛇", "舌", "甚", "佘", "什"}
        DATALESS1097 = New Object() {"誰"}
        DATALESS1098 = New Object() {"杓", "韶", "芍", "勺"}
        DATALESS1099 = New Object() {"熟"}
        DATALESS1100 = New Object() {"神", "甚"}
        DATALESS1101 = New Object() {"繩", "澠"}
        DATALESS1102 = New Object() {"叔", "熟", "淑", "塾", "贖", "孰", "菽"}
        DATALESS1103 = New Object() {"誰", "脽"}
        DATALESS1104 = New Object() {"使", "始", "史", "駛", "矢", "屎"}
        DATALESS1105 = New Object() {"傻"}
        DATALESS1106 = New Object() {"捨", "舍"}
        DATALESS1107 = New Object() {"骰"}
        DATALESS1108 = New Object() {"少"}
        DATALESS1109 = New Object() {"手", "首", "守"}
        DATALESS1110 = New Object() {"閃", "陜"}
        DATALESS1111 = New Object() {"沈", "審", "嬸", "瀋"}
        DATALESS1112 = New Object() {"賞", "晌", "上"}
        DATALESS1113 = New Object() {"省"}
        DATALESS1114 = New Object() {"數", "鼠", "屬", "暑", "署", "薯", "蜀", "黍", "糬"}
        DATALESS1115 = New Object() {"耍"}
        DATALESS1116 = New Object() {"甩"}
        DATALESS1117 = New Object() {"水"}
        DATALESS1118 = New Object() {"盾"}
        DATALESS1119 = New Object() {"爽"}
        ' This is the largest array in the method, with 32 elements. 使 also appears in
        ' DATALESS1104, so a lookup of 使 can match either field.
        DATALESS1120 = New Object() {"市", "是", "事", "世", "士", "勢", "識", "室", "示", "試", "視", "式", "氏", "適", "釋", "飾", "侍", "誓", "逝", "嗜", "恃", "仕", "柿", "使", "螫", "弒", "噬", "拭", "豉", "筮", "舐", "軾"}
        DATALESS1121 = New Object() {"煞", "霎"}
        DATALESS1122 = New Object() {"社", "設", "射", "涉", "舍", "攝", "赦", "麝"}
        DATALESS1123 = New Object() {"曬", "晒"}
        DATALESS1124 = New Object() {"少", "紹", "哨", "邵"}
        DATALESS1125 = New Object() {"受", "售", "壽", "獸", "授", "瘦", "狩"}
        DATALESS1126 = New Object() {"善", "扇", "汕", "擅", "膳", "煽", "訕", "單", "贍", "疝", "鱔"}
        DATALESS1127 = New Object() {"慎", "腎", "滲", "甚", "蜃"}
        DATALESS1128 = New Object() {"上", "尚"}
        DATALESS1129 = New Object() {"勝", "盛", "聖", "剩", "乘"}
        DATALESS1130 = New Object() {"術", "數", "樹", "束", "述", "署", "豎", "疏", "恕", "庶", "曙", "墅", "漱"}
        DATALESS1131 = New Object() {"朔", "碩", "爍"}
        DATALESS1132 = New Object() {"率", "帥", "蟀"}
        DATALESS1133 = New Object() {"說", "睡", "稅"}
        DATALESS1134 = New Object() {"涮"}
        DATALESS1135 = New Object() {"順", "舜", "瞬"}
        DATALESS1136 = New Object() {"灀"}
        DATALESS1137 = New Object() {"ㄖ"}
        ' 扔 is read rēng. The arrays around this one cover syllables beginning with r, the initial
        ' that the Zhuyin letter ㄖ in DATALESS1137 spells.
        DATALESS1138 = New Object() {"扔"}
        DATALESS1139 = New Object() {"犉"}
        DATALESS1140 = New Object() {"饒"}
        DATALESS1141 = New Object() {"柔", "揉", "蹂"}
        DATALESS1142 = New Object() {"然", "燃", "髯"}
        DATALESS1143 = New Object() {"人", "任", "仁", "壬"}
        DATALESS1144 = New Object() {"攘"}
        DATALESS1145 = New Object() {"仍"}
        DATALESS1146 = New Object() {"如", "儒", "孺", "茹", "蠕"}
        DATALESS1147 = New Object() {"蕤", "緌", "婑"}
        DATALESS1148 = New Object() {"堧", "壖", "撋"}
        DATALESS1149 = New Object() {"容", "榮", "融", "溶", "熔", "戎", "蓉", "茸", "榕"}
        DATALESS1150 = New Object() {"惹"}
        DATALESS1151 = New Object() {"擾"}
        DATALESS1152 = New Object() {"糅", "鍕", "粈", "煣"}
        DATALESS1153 = New Object() {"染", "冉", "髯"}
        DATALESS1154 = New Object() {"忍", "稔"}
        DATALESS1155 = New Object() {"嚷", "壤", "攘", "爙"}
        DATALESS1156 = New Object() {"扔"}
        DATALESS1157 = New Object() {"乳", "汝", "辱"}
        DATALESS1158 = New Object() {"蕊"}
        DATALESS1159 = New Object() {"軟", "阮"}
        DATALESS1160 = New Object() {"冗", "茸"}
        DATALESS1161 = New Object() {"日"}
        DATALESS1162 = New Object() {"熱"}
        DATALESS1163 = New Object() {"繞"}
        DATALESS1164 = New Object() {"肉"}
        DATALESS1165 = New Object() {"任", "認", "刃", "飪", "賃", "妊", "仞"}
        DATALESS1166 = New Object() {"讓", "懹"}
        DATALESS1167 = New Object() {"入", "辱", "褥", "孺", "茹"}
        DATALESS1168 = New Object() {"若", "弱"}
        DATALESS1169 = New Object() {"瑞", "銳", "芮", "睿"}
        DATALESS1170 = New Object() {"潤", "閏"}
        ' The z syllables begin here: 資 and 茲 are read zī. Second-tone arrays such as 雜 and 則
        ' follow from DATALESS1185, and third-tone ones such as 子 and 紫 follow from DATALESS1192.
        DATALESS1171 = New Object() {"資", "茲", "滋", "吱", "姿", "咨", "孜", "諮", "玆", "ㄗ", "孳"}
        DATALESS1172 = New Object() {"紮", "匝"}
        DATALESS1173 = New Object() {"災", "栽", "哉"}
        DATALESS1174 = New Object() {"遭", "糟", "蹧"}
        DATALESS1175 = New Object() {"鄒", "謅"}
        DATALESS1176 = New Object() {"簪", "鐕"}
        DATALESS1177 = New Object() {"髒", "贓"}
        DATALESS1178 = New Object() {"曾", "增", "憎"}
        DATALESS1179 = New Object() {"租"}
        DATALESS1180 = New Object() {"堆"}
        DATALESS1181 = New Object() {"鑽"}
        DATALESS1182 = New Object() {"尊", "遵", "樽", "墫"}
        DATALESS1183 = New Object() {"宗", "蹤", "縱", "綜", "棕", "鬃"}
        DATALESS1184 = New Object() {"子"}
        DATALESS1185 = New Object() {"雜", "咱", "砸"}
        DATALESS1186 = New Object() {"則", "責", "擇", "澤", "嘖", "咋"}
        DATALESS1187 = New Object() {"賊"}
        DATALESS1188 = New Object() {"鑿"}
        DATALESS1189 = New Object() {"咱"}
        DATALESS1190 = New Object() {"足", "族", "卒"}
        DATALESS1191 = New Object() {"昨", "作"}
        DATALESS1192 = New Object() {"子", "仔", "紫", "梓", "籽"}
        DATALESS1193 = New Object() {"怎"}
        DATALESS1194 = New Object() {"仔", "宰", "崽", "載"}
        DATALESS1195 = New Object() {"早", "棗", "澡", "藻", "蚤"}
        DATALESS1196 = New Object() {"走"}
        DATALESS1197 = New Object() {"攢"}
        DATALESS1198 = New Object() {"怎"}
        DATALESS1199 = New Object() {"駔"}
        ' DATALESS1200 is the last field this method sets. It ends with 組 and 祖, read zǔ, so the
        ' series stops inside the third-tone z group.
        DATALESS1200 = New Object() {"組", "祖", "阻", "俎", "詛"}
    End Sub
End Class

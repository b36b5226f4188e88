' Fills a block of 110 Object fields on the form with arrays of Chinese character strings, one
' array per field, when SetAtr7 is called. The fields are declared here with no initializer, so
' they stay Nothing until SetAtr7 runs, and code that reads them must run after it or handle
' Nothing. Each field is typed Object, so indexing or enumerating it is late-bound and its element
' type is not checked at compile time. Array sizes range from 1 to 40 elements, and several
' characters sit in more than one array, so a search across the fields can match the same
' character more than once.
Partial Class Form1

    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' DATAX1201 through DATAX1310 form one numbered run of 110 fields, and SetAtr7 assigns every
    ''' one of them exactly once. Because they are Object rather than Object(), reading an element
    ''' such as DATAX1201(0) relies on late binding. That requires Option Strict Off for this file,
    ''' and it fails at run time if the field still holds Nothing.
    ''' </summary>
    Dim DATAX1201 As Object
    Dim DATAX1202 As Object
    Dim DATAX1203 As Object
    Dim DATAX1204 As Object
    Dim DATAX1205 As Object
    Dim DATAX1206 As Object
    Dim DATAX1207 As Object
    Dim DATAX1208 As Object
    Dim DATAX1209 As Object
    Dim DATAX1210 As Object
    Dim DATAX1211 As Object
    Dim DATAX1212 As Object
    Dim DATAX1213 As Object
    Dim DATAX1214 As Object
    Dim DATAX1215 As Object
    Dim DATAX1216 As Object
    Dim DATAX1217 As Object
    Dim DATAX1218 As Object
    Dim DATAX1219 As Object
    Dim DATAX1220 As Object
    Dim DATAX1221 As Object
    Dim DATAX1222 As Object
    Dim DATAX1223 As Object
    Dim DATAX1224 As Object
    Dim DATAX1225 As Object
    Dim DATAX1226 As Object
    Dim DATAX1227 As Object
    Dim DATAX1228 As Object
    Dim DATAX1229 As Object
    Dim DATAX1230 As Object
    Dim DATAX1231 As Object
    Dim DATAX1232 As Object
    Dim DATAX1233 As Object
    Dim DATAX1234 As Object
    Dim DATAX1235 As Object
    Dim DATAX1236 As Object
    Dim DATAX1237 As Object
    Dim DATAX1238 As Object
    Dim DATAX1239 As Object
    Dim DATAX1240 As Object
    Dim DATAX1241 As Object
    Dim DATAX1242 As Object
    Dim DATAX1243 As Object
    Dim DATAX1244 As Object
    Dim DATAX1245 As Object
    Dim DATAX1246 As Object
    Dim DATAX1247 As Object
    Dim DATAX1248 As Object
    Dim DATAX1249 As Object
    Dim DATAX1250 As Object
    Dim DATAX1251 As Object
    Dim DATAX1252 As Object
    Dim DATAX1253 As Object
    Dim DATAX1254 As Object
    Dim DATAX1255 As Object
    Dim DATAX1256 As Object
    Dim DATAX1257 As Object
    Dim DATAX1258 As Object
    Dim DATAX1259 As Object
    Dim DATAX1260 As Object
    Dim DATAX1261 As Object
    Dim DATAX1262 As Object
    Dim DATAX1263 As Object
    Dim DATAX1264 As Object
    Dim DATAX1265 As Object
    Dim DATAX1266 As Object
    Dim DATAX1267 As Object
    Dim DATAX1268 As Object
    Dim DATAX1269 As Object
    Dim DATAX1270 As Object
    Dim DATAX1271 As Object
    Dim DATAX1272 As Object
    Dim DATAX1273 As Object
    Dim DATAX1274 As Object
    Dim DATAX1275 As Object
    Dim DATAX1276 As Object
    Dim DATAX1277 As Object
    Dim DATAX1278 As Object
    Dim DATAX1279 As Object
    Dim DATAX1280 As Object
    Dim DATAX1281 As Object
    Dim DATAX1282 As Object
    Dim DATAX1283 As Object
    Dim DATAX1284 As Object
    Dim DATAX1285 As Object
    Dim DATAX1286 As Object
    Dim DATAX1287 As Object
    Dim DATAX1288 As Object
    Dim DATAX1289 As Object
    Dim DATAX1290 As Object
    Dim DATAX1291 As Object
    Dim DATAX1292 As Object
    Dim DATAX1293 As Object
    Dim DATAX1294 As Object
    Dim DATAX1295 As Object
    Dim DATAX1296 As Object
    Dim DATAX1297 As Object
    Dim DATAX1298 As Object
    Dim DATAX1299 As Object
    Dim DATAX1300 As Object
    Dim DATAX1301 As Object
    Dim DATAX1302 As Object
    Dim DATAX1303 As Object
    Dim DATAX1304 As Object
    Dim DATAX1305 As Object
    Dim DATAX1306 As Object
    Dim DATAX1307 As Object
    Dim DATAX1308 As Object
    Dim DATAX1309 As Object
    Dim DATAX1310 As Object

    ''' <summary>
    ''' Builds a new Object() array literal for each field in numeric order and then sets the three
    ''' DATAXA arrays, with no branching, input or return value. A second call replaces every array
    ''' with a fresh instance, so references taken from an earlier call keep pointing at the old
    ''' arrays. Every element is a one-character String, so a caller comparing them against a Char
    ''' must convert first.
    ''' </summary>
    Sub SetAtr7()
        ' Arrays are zero-based, so this three-element array has indexes 0 to 2 and UBound 2.
        ' Looping up to Length - 1 visits every entry.
        DATAX1201 = New Object() {"左", "佐", "繓"}
        DATAX1202 = New Object() {"嘴", "璻", "觜", "嶊", "噿", "濢"}
        DATAX1203 = New Object() {"纂", "鑽", "纘", "籫", "儹"}
        DATAX1204 = New Object() {"撙", "噂", "墫", "僔", "譐"}
        DATAX1205 = New Object() {"總", "摠", "傯", "熜", "朡", "蓗"}
        DATAX1206 = New Object() {"自", "字", "恣", "漬", "眥", "孳", "剚", "胔", "胾", "扻", "倳", "牸"}
        DATAX1207 = New Object() {"仄", "側", "昃", "庂", "稄"}
        DATAX1208 = New Object() {"在", "再", "載"}
        DATAX1209 = New Object() {"造", "皂", "燥", "噪", "慥", "譟", "灶", "躁", "皁", "趮", "矂"}
        DATAX1210 = New Object() {"奏", "驟", "揍"}
        DATAX1211 = New Object() {"贊", "暫", "讚", "鏨", "瓚", "欑", "酇", "饡", "灒", "囋", "趲"}
        ' A single-element array has Length 1 and UBound 0. Code that treats a length of 1 as a
        ' special case must accept these arrays, which also appear at 1222, 1227, 1248, 1256,
        ' 1262, 1284, 1286, 1294, 1302, 1304 and 1306.
        DATAX1212 = New Object() {"譖"}
        DATAX1213 = New Object() {"藏", "臟", "葬", "奘"}
        DATAX1214 = New Object() {"贈", "甑"}
        DATAX1215 = New Object() {"做", "作", "坐", "座", "酢", "祚", "鑿", "柞", "怍", "胙", "阼", "葄", "夎"}
        DATAX1216 = New Object() {"最", "罪", "醉", "檇", "蕞", "晬", "檌", "絊", "祽", "鋷", "墬", "嶵"}
        ' 鑽 is also in DATAX1203, and 饡 is also in DATAX1211. A lookup by character that stops at
        ' the first matching array returns whichever of these fields it checks first.
        DATAX1217 = New Object() {"賺", "鑽", "攥", "饡"}
        DATAX1218 = New Object() {"俊", "圳", "捘", "鱒", "銌", "燇"}
        DATAX1219 = New Object() {"縱", "粽", "綜", "從", "瘲", "昮"}
        ' Alongside the Han characters, this array holds the Bopomofo letter ㄘ, and DATAX1269
        ' holds ㄙ. Code that assumes every element is a Han ideograph will meet these as well.
        DATAX1220 = New Object() {"疵", "庛", "雌", "ㄘ", "差", "趀", "骴"}
        DATAX1221 = New Object() {"擦", "搽", "嚓"}
        DATAX1222 = New Object() {"猜"}
        DATAX1223 = New Object() {"操", "糙", "鄵", "喿"}
        DATAX1224 = New Object() {"參", "餐", "驂"}
        ' 參 appears here, in DATAX1224 and in DATAX1274. The three arrays are distinct objects, so
        ' editing one leaves the others unchanged.
        DATAX1225 = New Object() {"參", "嵾", "梫"}
        DATAX1226 = New Object() {"蒼", "倉", "滄", "艙", "傖", "鶬", "凔", "嵢"}
        DATAX1227 = New Object() {"噌"}
        DATAX1228 = New Object() {"粗", "麤", "觕"}
        DATAX1229 = New Object() {"搓", "撮", "磋", "蹉", "蒫", "遳", "髊"}
        DATAX1230 = New Object() {"摧", "催", "崔", "嗺", "墔", "磪", "鏙", "榱", "衰"}
        DATAX1231 = New Object() {"攛", "躥", "鋑"}
        DATAX1232 = New Object() {"村", "皴"}
        ' With 17 elements, this array runs from index 0 to 16. 從 appears here and again in
        ' DATAX1219 and DATAX1246.
        DATAX1233 = New Object() {"匆", "聰", "從", "囪", "璁", "瑽", "樅", "驄", "蓯", "鏦", "熜", "棇", "暰", "蔥", "瞛", "蟌", "鍐"}
        DATAX1234 = New Object() {"詞", "辭", "慈", "磁", "瓷", "雌", "祠", "疵", "茨", "粢", "餈", "柌", "嬨", "濨", "呲", "飺", "薋"}
        DATAX1235 = New Object() {"才", "財", "材", "裁", "纔"}
        DATAX1236 = New Object() {"曹", "槽", "嘈", "漕", "螬", "艚", "嶆"}
        DATAX1237 = New Object() {"殘", "蠶", "慚", "嬠"}
        DATAX1238 = New Object() {"岑", "涔", "梣", "笒", "埁"}
        DATAX1239 = New Object() {"藏", "鑶"}
        DATAX1240 = New Object() {"曾", "層", "嶒", "鄫", "碀"}
        DATAX1241 = New Object() {"殂", "徂"}
        DATAX1242 = New Object() {"瘥", "矬", "鹺", "痤", "醝", "嵯", "蔖"}
        DATAX1243 = New Object() {"凗", "慛"}
        DATAX1244 = New Object() {"攢", "巑", "劗"}
        DATAX1245 = New Object() {"存", "袸"}
        ' 從 is the first element here, at index 0. In DATAX1233 it is at index 2, so a character's
        ' position is not the same across the arrays that share it.
        DATAX1246 = New Object() {"從", "叢", "淙", "琮", "悰", "潀", "漎", "賨", "錝", "婃", "孮", "徖", "慒"}
        DATAX1247 = New Object() {"此", "佌", "泚", "玼", "跐", "皉"}
        DATAX1248 = New Object() {"礤"}
        DATAX1249 = New Object() {"採", "彩", "采", "睬", "踩", "綵", "跴", "寀", "棌", "婇"}
        DATAX1250 = New Object() {"草", "懆", "騲", "艸"}
        DATAX1251 = New Object() {"慘", "憯", "朁", "噆", "黲"}
        DATAX1252 = New Object() {"瑳", "脞", "縒", "硰"}
        DATAX1253 = New Object() {"璀", "趡", "漼"}
        DATAX1254 = New Object() {"忖", "刌"}
        DATAX1255 = New Object() {"次", "刺", "賜", "廁", "伺", "佽", "蛓", "莿", "朿", "栨", "蚝", "絘"}
        DATAX1256 = New Object() {"囃"}
        DATAX1257 = New Object() {"冊", "策", "測", "側", "廁", "惻", "筴", "畟", "茦", "粣", "拺", "矠", "憡", "蓛"}
        DATAX1258 = New Object() {"蔡", "菜", "埰", "采", "縩"}
        DATAX1259 = New Object() {"糙", "操", "肏", "襙"}
        DATAX1260 = New Object() {"湊", "輳", "腠", "楱"}
        DATAX1261 = New Object() {"燦", "孱", "璨", "粲", "澯"}
        DATAX1262 = New Object() {"蹭"}
        DATAX1263 = New Object() {"促", "醋", "簇", "蹴", "蔟", "蹙", "猝", "卒", "錯", "趣", "趨", "鏃", "瘯", "踧", "槭", "梀", "噈", "窣", "殧", "鼀"}
        DATAX1264 = New Object() {"錯", "措", "挫", "銼", "撮", "剉", "厝", "莝", "侳", "剒", "齰", "蓌"}
        DATAX1265 = New Object() {"翠", "脆", "粹", "悴", "瘁", "萃", "啐", "淬", "倅", "毳", "橇", "焠", "竁", "膬", "綷", "膵", "脺", "濢"}
        DATAX1266 = New Object() {"竄", "篡", "爨", "篹"}
        DATAX1267 = New Object() {"寸", "吋", "籿"}
        DATAX1268 = New Object() {"欉", "藂", "謥"}
        ' This array has 33 elements, indexes 0 to 32, and ㄙ sits at index 9 between Han
        ' characters.
        DATAX1269 = New Object() {"司", "思", "斯", "絲", "私", "撕", "廝", "鷥", "嘶", "ㄙ", "澌", "緦", "偲", "罳", "颸", "禠", "虒", "楒", "鍶", "凘", "泀", "蕬", "鉰", "俬", "覗", "榹", "禗", "蜤", "磃", "謕", "蟴", "鷈", "鼶"}
        DATAX1270 = New Object() {"撒", "仨"}
        DATAX1271 = New Object() {"鰓", "腮", "毢", "揌"}
        DATAX1272 = New Object() {"艘", "騷", "繅", "搔", "臊", "慅", "溞", "颾", "鱢"}
        DATAX1273 = New Object() {"搜", "颼", "鄋", "蒐", "廋", "溲", "餿", "獀", "醙", "嗖", "鎪", "騪"}
        DATAX1274 = New Object() {"三", "參", "毿", "攕", "鬖"}
        DATAX1275 = New Object() {"森", "蔘", "槮", "罧", "襂", "幓", "篸"}
        DATAX1276 = New Object() {"喪", "桑"}
        DATAX1277 = New Object() {"僧", "鬙"}
        DATAX1278 = New Object() {"蘇", "甦", "酥", "穌", "囌", "櫯"}
        DATAX1279 = New Object() {"縮", "梭", "莎", "唆", "娑", "簑", "嗦", "傞", "挲", "蓑", "桫", "蹜", "莏", "趖", "摍"}
        DATAX1280 = New Object() {"雖", "綏", "濉", "睢", "荽", "毸", "眭", "浽", "哸", "娞", "荾", "滖"}
        DATAX1281 = New Object() {"酸", "痠", "狻"}
        DATAX1282 = New Object() {"孫", "飧", "蓀", "猻", "搎", "槂", "薞", "蕵"}
        DATAX1283 = New Object() {"松", "鬆", "淞", "嵩", "忪", "菘", "娀", "崧", "濍", "倯", "硹", "蜙"}
        DATAX1284 = New Object() {"俗"}
        DATAX1285 = New Object() {"隨", "隋", "雟"}
        DATAX1286 = New Object() {"死"}
        DATAX1287 = New Object() {"灑", "撒", "靸", "洒"}
        DATAX1288 = New Object() {"掃", "嫂", "埽"}
        DATAX1289 = New Object() {"叟", "嗾", "藪", "擻", "瞍", "謏", "籔"}
        DATAX1290 = New Object() {"散", "傘", "繖", "糝", "鏾"}
        DATAX1291 = New Object() {"嗓", "顙", "搡", "磉", "鎟", "褬"}
        DATAX1292 = New Object() {"所", "索", "鎖", "瑣", "璅", "嗩", "摵", "鎍", "鏼"}
        DATAX1293 = New Object() {"髓", "嶲", "瀡", "巂", "靃"}
        DATAX1294 = New Object() {"匴"}
        DATAX1295 = New Object() {"損", "筍", "榫", "簨", "鎨"}
        DATAX1296 = New Object() {"聳", "慫", "悚", "竦", "傱", "愯", "嵷", "駷"}
        ' With 25 elements, this array has UBound 24. 賜 and 伺 here also occur in DATAX1255.
        DATAX1297 = New Object() {"四", "似", "賜", "嗣", "飼", "寺", "肆", "祀", "俟", "伺", "泗", "巳", "耜", "儩", "姒", "笥", "駟", "兕", "涘", "柶", "汜", "肂", "貄", "蕼", "洍"}
        DATAX1298 = New Object() {"薩", "卅", "趿", "颯", "攃", "馺", "隡"}
        DATAX1299 = New Object() {"色", "塞", "瑟", "圾", "嗇", "澀", "穡", "濇", "轖", "譅", "銫", "璱", "翜", "犞", "飋", "濏"}
        DATAX1300 = New Object() {"賽", "塞", "僿"}
        DATAX1301 = New Object() {"掃", "氉", "瘙"}
        DATAX1302 = New Object() {"嗽"}
        DATAX1303 = New Object() {"散", "閐"}
        DATAX1304 = New Object() {"喪"}
        ' This is the longest array in the method at 40 elements, indexes 0 to 39. Any fixed-size
        ' buffer or counter sized from these arrays needs room for at least 40 entries.
        DATAX1305 = New Object() {"訴", "速", "素", "肅", "宿", "塑", "夙", "粟", "溯", "餗", "愬", "蓿", "觫", "愫", "膆", "謖", "嗉", "橚", "泝", "涑", "潚", "簌", "蔌", "樕", "遫", "驌", "鱐", "鷫", "嫊", "玊", "榡", "洬", "栜", "傃", "溹", "憟", "鋉", "縤", "藗", "僳"}
        DATAX1306 = New Object() {"逤"}
        ' This array has 23 elements, UBound 22.
        DATAX1307 = New Object() {"歲", "遂", "碎", "穗", "隧", "祟", "燧", "誶", "睟", "穟", "璲", "檖", "襚", "鐩", "邃", "埣", "賥", "檅", "繀", "禭", "旞", "繸", "鐆"}
        DATAX1308 = New Object() {"算", "蒜", "筭"}
        DATAX1309 = New Object() {"潠", "愻"}
        DATAX1310 = New Object() {"送", "宋", "頌", "訟", "誦"}
        ' These last three assignments give the DATAXA fields one-element arrays, each with UBound
        ' 0. They run after all 110 numbered fields are set, so every DATAX field is already
        ' filled by this point.
        DATAXA1 = New Object() {"牛"}
        DATAXA2 = New Object() {"噁"}
        DATAXA3 = New Object() {"妞"}
    End Sub
End Class

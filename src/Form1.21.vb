' Builds a fixed table of groups of Chinese characters and keeps them in form fields. SetAtrLess7
' gives each of the 112 fields a new Object array of one or more single-character strings. The
' fields have no initializers, so they hold Nothing until assigned, and in this part of the class
' SetAtrLess7 is the only place that assigns them. Code that reads them must run it first. Because
' the fields are typed As Object, readers must cast to an array or use late binding before
' indexing. The groups overlap, since one character can appear in several fields, so a lookup by
' character may match more than one group.
Partial Friend Class Form1
    Inherits System.Windows.Forms.Form
#Region "Windows 窗體設計工具產生的程式碼 "
    ''' <summary>
    ''' The numbered fields run from 1201 to 1310 with no gaps, 110 in all. Each is declared As
    ''' Object only so it can later hold the array that SetAtrLess7 creates for it.
    ''' </summary>
    Private DATALESS1201 As Object
    Private DATALESS1202 As Object
    Private DATALESS1203 As Object
    Private DATALESS1204 As Object
    Private DATALESS1205 As Object
    Private DATALESS1206 As Object
    Private DATALESS1207 As Object
    Private DATALESS1208 As Object
    Private DATALESS1209 As Object
    Private DATALESS1210 As Object
    Private DATALESS1211 As Object
    Private DATALESS1212 As Object
    Private DATALESS1213 As Object
    Private DATALESS1214 As Object
    Private DATALESS1215 As Object
    Private DATALESS1216 As Object
    Private DATALESS1217 As Object
    Private DATALESS1218 As Object
    Private DATALESS1219 As Object
    Private DATALESS1220 As Object
    Private DATALESS1221 As Object
    Private DATALESS1222 As Object
    Private DATALESS1223 As Object
    Private DATALESS1224 As Object
    Private DATALESS1225 As Object
    Private DATALESS1226 As Object
    Private DATALESS1227 As Object
    Private DATALESS1228 As Object
    Private DATALESS1229 As Object
    Private DATALESS1230 As Object
    Private DATALESS1231 As Object
    Private DATALESS1232 As Object
    Private DATALESS1233 As Object
    Private DATALESS1234 As Object
    Private DATALESS1235 As Object
    Private DATALESS1236 As Object
    Private DATALESS1237 As Object
    Private DATALESS1238 As Object
    Private DATALESS1239 As Object
    Private DATALESS1240 As Object
    Private DATALESS1241 As Object
    Private DATALESS1242 As Object
    Private DATALESS1243 As Object
    Private DATALESS1244 As Object
    Private DATALESS1245 As Object
    Private DATALESS1246 As Object
    Private DATALESS1247 As Object
    Private DATALESS1248 As Object
    Private DATALESS1249 As Object
    Private DATALESS1250 As Object
    Private DATALESS1251 As Object
    Private DATALESS1252 As Object
    Private DATALESS1253 As Object
    Private DATALESS1254 As Object
    Private DATALESS1255 As Object
    Private DATALESS1256 As Object
    Private DATALESS1257 As Object
    Private DATALESS1258 As Object
    Private DATALESS1259 As Object
    Private DATALESS1260 As Object
    Private DATALESS1261 As Object
    Private DATALESS1262 As Object
    Private DATALESS1263 As Object
    Private DATALESS1264 As Object
    Private DATALESS1265 As Object
    Private DATALESS1266 As Object
    Private DATALESS1267 As Object
    Private DATALESS1268 As Object
    Private DATALESS1269 As Object
    Private DATALESS1270 As Object
    Private DATALESS1271 As Object
    Private DATALESS1272 As Object
    Private DATALESS1273 As Object
    Private DATALESS1274 As Object
    Private DATALESS1275 As Object
    Private DATALESS1276 As Object
    Private DATALESS1277 As Object
    Private DATALESS1278 As Object
    Private DATALESS1279 As Object
    Private DATALESS1280 As Object
    Private DATALESS1281 As Object
    Private DATALESS1282 As Object
    Private DATALESS1283 As Object
    Private DATALESS1284 As Object
    Private DATALESS1285 As Object
    Private DATALESS1286 As Object
    Private DATALESS1287 As Object
    Private DATALESS1288 As Object
    Private DATALESS1289 As Object
    Private DATALESS1290 As Object
    Private DATALESS1291 As Object
    Private DATALESS1292 As Object
    Private DATALESS1293 As Object
    Private DATALESS1294 As Object
    Private DATALESS1295 As Object
    Private DATALESS1296 As Object
    Private DATALESS1297 As Object
    Private DATALESS1298 As Object
    Private DATALESS1299 As Object
    Private DATALESS1300 As Object
    Private DATALESS1301 As Object
    Private DATALESS1302 As Object
    Private DATALESS1303 As Object
    Private DATALESS1304 As Object
    Private DATALESS1305 As Object
    Private DATALESS1306 As Object
    Private DATALESS1307 As Object
    Private DATALESS1308 As Object
    Private DATALESS1309 As Object
    Private DATALESS1310 As Object
    ''' <summary>
    ''' DATALESSA1 and DATALESSA2 sit outside the numbered sequence, so a pass over the 1201 to 1310
    ''' range would not reach them.
    ''' </summary>
    Private DATALESSA1 As Object
    Private DATALESSA2 As Object
#End Region
    ''' <summary>
    ''' Each statement replaces its field with a newly created array, so calling this again throws
    ''' away the earlier arrays and any edits made to their elements. The statements can run in any
    ''' order because none of them reads another field. Groups hold from 1 to 13 entries, so readers
    ''' should take the bound from each array instead of assuming a size.
    ''' </summary>
    Sub SetAtrLess7()
        ' Each element is a String literal boxed as Object. With zero-based indexing,
        ' DATALESS1201(1) yields "佐", so comparing an element with a character needs a cast or a
        ' late-bound comparison.
        DATALESS1201 = New Object() {"左", "佐"}
        ' A one-element group has UBound 0, so a loop over it runs exactly once.
        DATALESS1202 = New Object() {"嘴"}
        ' 鑽 appears again in DATALESS1217, so a search by character can land in either group.
        DATALESS1203 = New Object() {"纂", "鑽"}
        DATALESS1204 = New Object() {"撙", "噂"}
        DATALESS1205 = New Object() {"總"}
        DATALESS1206 = New Object() {"自", "字", "恣", "漬", "眥", "孳"}
        DATALESS1207 = New Object() {"仄", "側", "昃", "庂", "稄"}
        DATALESS1208 = New Object() {"在", "再", "載"}
        DATALESS1209 = New Object() {"造", "皂", "燥", "噪", "譟", "灶", "躁"}
        DATALESS1210 = New Object() {"奏", "驟", "揍"}
        DATALESS1211 = New Object() {"贊", "暫", "讚"}
        DATALESS1212 = New Object() {"譖"}
        DATALESS1213 = New Object() {"藏", "臟", "葬", "奘"}
        DATALESS1214 = New Object() {"贈"}
        DATALESS1215 = New Object() {"做", "作", "坐", "座", "酢"}
        DATALESS1216 = New Object() {"最", "罪", "醉", "墬"}
        DATALESS1217 = New Object() {"賺", "鑽"}
        DATALESS1218 = New Object() {"俊", "圳"}
        DATALESS1219 = New Object() {"縱", "粽", "綜", "從"}
        ' This group mixes a Bopomofo letter (ㄘ) with ideographs, so matching code meets a
        ' non-ideograph string here. 疵 and 雌 also appear in DATALESS1234.
        DATALESS1220 = New Object() {"疵", "雌", "ㄘ", "差"}
        DATALESS1221 = New Object() {"擦", "嚓"}
        DATALESS1222 = New Object() {"猜"}
        DATALESS1223 = New Object() {"操", "糙"}
        DATALESS1224 = New Object() {"參", "餐"}
        ' 參 also appears in DATALESS1224 and DATALESS1274. A search that scans upward by number
        ' and stops at the first hit returns DATALESS1224, never this field.
        DATALESS1225 = New Object() {"參", "嵾"}
        DATALESS1226 = New Object() {"蒼", "倉", "滄", "艙"}
        DATALESS1227 = New Object() {"噌"}
        DATALESS1228 = New Object() {"粗"}
        DATALESS1229 = New Object() {"搓", "撮", "磋", "蹉"}
        DATALESS1230 = New Object() {"摧", "催", "崔", "嗺"}
        DATALESS1231 = New Object() {"攛", "躥"}
        DATALESS1232 = New Object() {"村"}
        DATALESS1233 = New Object() {"匆", "聰", "從", "囪", "蔥"}
        DATALESS1234 = New Object() {"詞", "辭", "慈", "磁", "瓷", "雌", "祠", "疵"}
        DATALESS1235 = New Object() {"才", "財", "材", "裁"}
        DATALESS1236 = New Object() {"曹", "槽", "嘈"}
        DATALESS1237 = New Object() {"殘", "蠶", "慚"}
        DATALESS1238 = New Object() {"岑", "涔"}
        DATALESS1239 = New Object() {"藏"}
        DATALESS1240 = New Object() {"曾", "層"}
        DATALESS1241 = New Object() {"殂"}
        DATALESS1242 = New Object() {"瘥", "矬", "鹺"}
        DATALESS1243 = New Object() {"凗", "慛"}
        DATALESS1244 = New Object() {"攢", "巑", "劗"}
        DATALESS1245 = New Object() {"存"}
        ' This is the third group holding 從, after DATALESS1219 and DATALESS1233.
        DATALESS1246 = New Object() {"從", "叢", "淙", "琮"}
        DATALESS1247 = New Object() {"此"}
        DATALESS1248 = New Object() {"礤"}
        DATALESS1249 = New Object() {"採", "彩", "采", "睬", "踩", "綵"}
        DATALESS1250 = New Object() {"草"}
        DATALESS1251 = New Object() {"慘"}
        DATALESS1252 = New Object() {"瑳", "脞", "縒", "硰"}
        DATALESS1253 = New Object() {"璀", "趡", "漼"}
        DATALESS1254 = New Object() {"忖", "刌"}
        DATALESS1255 = New Object() {"次", "刺", "賜", "伺"}
        DATALESS1256 = New Object() {"囃"}
        DATALESS1257 = New Object() {"冊", "策", "測", "側", "廁", "惻"}
        DATALESS1258 = New Object() {"蔡", "菜"}
        ' These are the same two characters as DATALESS1223 in reverse order. Code that depends on
        ' position gets 糙 at index 0 here but 操 at index 0 there.
        DATALESS1259 = New Object() {"糙", "操"}
        DATALESS1260 = New Object() {"湊"}
        DATALESS1261 = New Object() {"燦", "孱"}
        DATALESS1262 = New Object() {"蹭"}
        DATALESS1263 = New Object() {"促", "醋", "簇", "蹴", "猝", "窣"}
        DATALESS1264 = New Object() {"錯", "措", "挫", "銼", "撮", "剉", "厝"}
        DATALESS1265 = New Object() {"翠", "脆", "粹", "悴", "瘁", "萃"}
        DATALESS1266 = New Object() {"竄", "篡"}
        DATALESS1267 = New Object() {"寸", "吋"}
        DATALESS1268 = New Object() {"欉", "藂", "謥"}
        ' Like DATALESS1220, this group includes a Bopomofo letter (ㄙ), and with 11 entries it is
        ' the second largest group.
        DATALESS1269 = New Object() {"司", "思", "斯", "絲", "私", "撕", "廝", "鷥", "嘶", "ㄙ", "澌"}
        DATALESS1270 = New Object() {"撒"}
        DATALESS1271 = New Object() {"鰓"}
        DATALESS1272 = New Object() {"艘", "騷", "搔"}
        DATALESS1273 = New Object() {"搜", "颼", "蒐", "餿"}
        DATALESS1274 = New Object() {"三", "參"}
        DATALESS1275 = New Object() {"森", "蔘"}
        DATALESS1276 = New Object() {"喪", "桑"}
        DATALESS1277 = New Object() {"僧"}
        DATALESS1278 = New Object() {"蘇", "甦", "酥", "穌"}
        DATALESS1279 = New Object() {"縮", "梭", "唆", "娑", "簑", "嗦"}
        DATALESS1280 = New Object() {"雖", "綏"}
        DATALESS1281 = New Object() {"酸", "痠"}
        DATALESS1282 = New Object() {"孫", "飧"}
        DATALESS1283 = New Object() {"松", "鬆", "嵩"}
        DATALESS1284 = New Object() {"俗"}
        DATALESS1285 = New Object() {"隨", "隋"}
        DATALESS1286 = New Object() {"死"}
        DATALESS1287 = New Object() {"灑", "撒", "洒"}
        DATALESS1288 = New Object() {"掃", "嫂"}
        DATALESS1289 = New Object() {"叟", "藪", "擻", "謏"}
        DATALESS1290 = New Object() {"散", "傘"}
        DATALESS1291 = New Object() {"嗓"}
        DATALESS1292 = New Object() {"所", "索", "鎖", "瑣"}
        DATALESS1293 = New Object() {"髓"}
        DATALESS1294 = New Object() {"匴"}
        DATALESS1295 = New Object() {"損", "筍"}
        DATALESS1296 = New Object() {"聳", "慫", "悚"}
        ' This is the largest group, with 13 entries. Its 賜 and 伺 repeat members of DATALESS1255.
        DATALESS1297 = New Object() {"四", "似", "賜", "嗣", "飼", "寺", "肆", "祀", "俟", "伺", "泗", "巳", "駟"}
        DATALESS1298 = New Object() {"薩", "卅", "颯"}
        DATALESS1299 = New Object() {"色", "塞", "瑟", "圾", "嗇", "澀", "銫"}
        DATALESS1300 = New Object() {"賽", "塞"}
        ' The single 掃 here also appears in DATALESS1288. The next two groups repeat earlier
        ' characters the same way, with 散 from DATALESS1290 and 喪 from DATALESS1276.
        DATALESS1301 = New Object() {"掃"}
        DATALESS1302 = New Object() {"嗽"}
        DATALESS1303 = New Object() {"散"}
        DATALESS1304 = New Object() {"喪"}
        DATALESS1305 = New Object() {"訴", "速", "素", "肅", "宿", "塑", "夙", "粟", "溯", "蓿"}
        DATALESS1306 = New Object() {"逤"}
        DATALESS1307 = New Object() {"歲", "遂", "碎", "穗", "隧", "祟", "燧"}
        DATALESS1308 = New Object() {"算", "蒜"}
        DATALESS1309 = New Object() {"潠", "愻"}
        DATALESS1310 = New Object() {"送", "宋", "頌", "訟", "誦"}
        ' This entry does not depend on the numbered groups, and its single character appears in
        ' none of them.
        DATALESSA1 = New Object() {"牛"}
        ' As with DATALESSA1, this single character appears in no other group, so a lookup for it
        ' can only match here.
        DATALESSA2 = New Object() {"噁"}
    End Sub
End Class

Partial Module Module18
    ''' <summary>
    ''' Loads one slice of the Japanese-term gloss table into four fields, 500 entries each, and
    ''' then chains to SetJpnBData_16. Each entry is a single string whose meanings are framed and
    ''' separated by "/". For example, "/解熱/退熱/" holds two meanings. Splitting it on "/" gives four
    ''' parts: an empty one at each end and the two meanings in between.
    ''' </summary>
    Public Sub SetJpnBData_15()
        ' This literal holds 500 strings, at positions 0 to 499, the same count as each of the
        ' three explicit batches below. Position is the only key here, so inserting, removing or
        ' reordering a line moves every later entry to a new index and changes the array length.
        ' Identical lines are still separate positions. Where two slashes meet, as in
        ' "/（1）轉/轉//（2）訪問多個地點/", a split on "/" also yields an empty part between the senses, so a
        ' reader must skip empty parts.
        JpnB_Data_29 = {
            "/解僱/",
            "/緩解發燒/",
            "/退燒藥/解熱/退熱/",
            "/解熱/退熱/",
            "/（在印刷中）類型/",
            "/解凍/",
            "/釋放/釋放/解放/解放/",
            "/解放神學/",
            "/自由或解放的感覺或感覺/",
            "/解放區或區/",
            "/（關鍵）解決方案/",
            "/解剖/屍檢/",
            "/解剖學/",
            "/闡明/解釋/",
            "/取消合同/",
            "/解離/",
            "/解離熱/",
            "/稱重錨/解除/航行/",
            "/計數器發生/",
            "/相撲纏腰布/",
            "/從一杯反過來喝/",
            "/車床狗/",
            "/間諜/秘密特工/",
            "/依次閱讀一本書/",
            "/轉動/轉動/",
            "/周圍/周圍環境/循環/",
            "/迂迴/迂迴/間接/",
            "/簷口/",
            "/簷口/",
            "/轉彎或扭曲的命運/",
            "/開始轉動/",
            "/繞道/改道/",
            "/輪流/輪班工作/",
            "/旋轉舞台/",
            "/（1）轉/轉//（2）訪問多個地點/",
            "/漫步/",
            "/挽回顏面/",
            "/提前（如棒球比賽）/重複/",
            "/簷口/",
            "/簷口/",
            "/逝世週年紀念/",
            "/革命/復發/遞歸/",
            "/熱帶（巨蟹座和摩羯座）/",
            "/遞歸/",
            "/反復發熱/",
            "/回歸分析/",
            "/通過通告/",
            "/伊斯蘭教/",
            "/一個伊斯蘭國家/",
            "/清真寺/",
            "/穆斯林信徒/",
            "/回復一個問題（來自大使館，領事館等）的指示/",
            "/回憶/",
            "/回顧/",
            "/回憶錄/回憶/",
            "/佛教追悼會/祈禱靈魂的安息/",
            "/導航/巡航/",
            "/在全國各地旅行/",
            "/收集/回收/",
            "/復甦/",
            "/回春/復興/",
            "/復興劑/",
            "/通告/流通信/",
            "/通告/流通信/",
            "/轉換/",
            "/轉換/",
            "/醫生醫院輪次/",
            "/次數/次數/",
            "/門票/",
            "/復活/復甦/",
            "/再生製動/",
            "/衍射/",
            "/（衍射）光柵/",
            "/衍射損失/",
            "/衍射區域/",
            "/匹配/遊戲/",
            "/旋轉/旋轉/卷積/",
            "/電路/線路/",
            "/電路切換/",
            "/連接費/互連費/",
            "/行紀/",
            "/電路負載/",
            "/打火機/（小）貨船/",
            "/反思/回憶/",
            "/回憶錄/回憶/",
            "/運輸/",
            "/航運業務/",
            "/貨運代理/",
            "/轉發/",
            "/停止服務的汽車（火車）/（美國）deadhead（火車）/",
            "/貨運代理/",
            "/蛔蟲/",
            "/迴腸/",
            "/通諭/",
            "/巨大的任務/",
            "/旋轉/旋轉/轉動/",
            "/旋轉椅/",
            "/旋轉異構體/",
            "/迴轉/",
            "/旋轉角度/",
            "/循環賬戶/",
            "/旋轉/",
            "/陀螺儀/",
            "/迴轉/",
            "/轉速計/轉速計/",
            "/轉子/",
            "/循環基金/",
            "/旋轉場/",
            "/旋轉軸/",
            "/周轉支付/",
            "/旋轉窗口/",
            "/球體/",
            "/革命的堅實/",
            "/旋轉對稱/",
            "/迴轉半徑/",
            "/旋轉門/",
            "/旋轉偏振/",
            "/旋轉式轉換器/",
            "/革命的表面/",
            "/旋轉木馬輪/旋轉木馬/",
            "/trommel/",
            "/回覆/回覆/",
            "/答辯/",
            "/輪流閱讀/流通一本書（朋友之間）/",
            "/逃避/避免/",
            "/重新路由/重新路由/",
            "/傳送/參考/傳遞/",
            "/康復（來自疾病）/改善/康復/恢復/",
            "/可回收/",
            "/康復/",
            "/不可恢復/",
            "/彈性/",
            "/通告（文件）/回文/",
            "/通函/循環函/回复/",
            "/迴盲腸/",
            "/第-N次/",
            "/遊覽/循環遊覽/",
            "/mig游魚/",
            "/遊覽船/",
            "/流通/",
            "/通告/",
            "/流通/",
            "/挨家挨戶親友問好/",
            "/電路（電）/",
            "/（電路）基板/",
            "/斷路器/",
            "/電路圖/原理圖/",
            "/電路元件/",
            "/走廊/畫廊/",
            "/遷移（魚類）/",
            "/lump/mass/clod/cluster/",
            "/lump/mass/clod/cluster/",
            "/塊莖/",
            "/塊礦/",
            "/塊根/",
            "/大量/",
            "/聚集的村莊/",
            "/塊土/",
            "/打破/打破/",
            "/破碎的時鐘/",
            "/被打破/打破/",
            "/脆弱/容易破裂/",
            "/易碎的物品/易碎品/破碎的物品/",
            "/壞血病/",
            "/壞死/",
            "/解體/",
            "/銷毀/湮沒/",
            "/腐敗/陷入無政府狀態/",
            "/壞疽/",
            "/迴轉/",
            "/（1）轉/轉//（2）訪問多個地點/",
            "/漫步/",
            "/簷口/",
            "/簷口/",
            "/佛教追悼會/",
            "/通告/流通信/",
            "/通告/流通信/",
            "/轉換/",
            "/打火機/（小）貨船/",
            "/航運業務/",
            "/轉發/",
            "/旋轉/旋轉/轉動/",
            "/通告（文件）/回文/",
            "/發行/發送回合/",
            "/走廊/畫廊/",
            "/愉快/愉快/",
            "/舒適/暢敘/隨便/樂意/",
            "/享受自己的全部/",
            "/清晰的聲音/",
            "/高興/",
            "/高興/",
            "/滿足於快樂/",
            "/快樂原則/",
            "/享樂主義/",
            "/享樂主義/",
            "/快樂/活潑/輕鬆/",
            "/愉快的感覺/",
            "/愉快的同胞/",
            "/恢復/",
            "/慶祝疾病康復/",
            "/罰款記錄/",
            "/輝煌成就/",
            "/歡樂/歡樂/",
            "歡呼/歡呼/歡呼/",
            "/精彩的作品/傑作/",
            "/易切削鋼/",
            "/愉悅/喜悅/",
            "/掃地勝利/輕鬆勝利/",
            "/好胃口/",
            "/好天氣/",
            "/燦爛/",
            "/快速航行（跑步）/",
            "/快速/快速/靈活/",
            "/高速/快速/機動/快車（繞過許多車站的列車）/",
            "/快速運送/",
            "/高速火車/",
            "/快速列車/",
            "/乾淨的打（在棒球）/",
            "/隨時允許/",
            "/同意的人/",
            "/好人/",
            "/和諧/優秀條件/",
            "/愉快/愉快/舒適/",
            "/舒適/",
            "/（文學）利劍/",
            "/快速巧妙地解決問題/",
            "/切斷Gordian結/",
            "/好音調/",
            "/康復（來自疾病）/改善/康復/恢復/",
            "/（愉快地順利）排便/",
            "/口才/",
            "/好消息/",
            "/康復/",
            "/改善/改善/康復/",
            "/改善/改善/康復/",
            "/高興/",
            "/愉快的睡眠/",
            "/康復/康復/",
            "/驚人的能力/",
            "/快樂/活潑/輕鬆/",
            "/神秘/納悶/",
            "/可疑/可疑/可疑/",
            "/笨拙/笨拙的雙手/",
            "/離譜/無禮/不可原諒/",
            "/可疑/可疑/可疑/",
            "/懷疑/",
            "/陌生/",
            "/奇怪的降雨，深色/伴隨著雨水的旋風，也會滴下奇怪的物體，如魚/",
            "/神秘或可疑的起源/",
            "/傷害（對有生命的物體）/傷害/",
            "/幸運命中/",
            "/意外獲勝/",
            "/受傷或受傷的人/",
            "/意外丟失/",
            "/可疑男子/",
            "/奇怪/奇怪/美妙/怪異/離譜/",
            "/恐怖圖片/",
            "/神秘小說/",
            "/神秘故事/",
            "/非凡天賦/奇人/",
            "/神秘的燈光/",
            "/神秘的死亡/",
            "/神秘案例/",
            "/怪物/",
            "/怪物電影/",
            "/神秘人/",
            "/神秘人/",
            "/奇形怪狀的石頭或岩石/",
            "/鬼故事/",
            "/奧秘之謎/",
            "/神秘（幻影）賊/",
            "/異常大或強壯的青年/",
            "/怪物/",
            "/令人反感的文學/",
            "/奇怪的謠言/醜聞/",
            "/超人力量/",
            "/超自然的事物/",
            "/卓越的能力/",
            "/可疑/",
            "/遺憾/悔改/",
            "/遺憾/",
            "/悔過/",
            "/悔改/懺悔/",
            "/遺憾/令人沮喪/煩惱/",
            "/懊惱/",
            "/惡毒的人/",
            "/從煩惱中哭泣/遺憾的淚水/",
            "/出於惡意/",
            "/煩惱/懊惱/",
            "/慰問（S）/",
            "/吊message信息/",
            "/悔改/遺憾/哀悼/",
            "/遺憾/令人沮喪/煩惱/",
            "/煩惱/懊惱/",
            "/遺憾的失策/",
            "/慰問（S）/",
            "/吊letter信/",
            "/哀悼/",
            "/悔改/懺悔/",
            "/悔恨/",
            "/遺憾/",
            "/悔改/悔改/",
            "/康復（來自疾病）/改善/康復/恢復/",
            "/（1）胸/胸/（2）（胸）口袋/錢包/",
            "/親愛的/渴望/錯過/",
            "/渴望（小姐）某人（東西）/",
            "/有很少的錢/",
            "/寬容/",
            "/用錢沖洗/有一個完整的錢包/",
            "/用錢沖洗/有一個完整的錢包/",
            "/在口袋裡受苦（錢包）/",
            "/有很少的錢/",
            "/變得情緒化地附著/",
            "/贏得/贏得別人的心/",
            "/用自己的口袋/",
            "/羽毛自己的巢/",
            "/一個人的財務狀況/",
            "/懷疑/懷疑/懷疑/",
            "/懷疑論/",
            "/懷疑論者/",
            "/懷疑/懷疑/",
            "/懷疑論者/",
            "/懷疑/",
            "/回想過去的日子/懷舊/回憶/",
            "/回憶/",
            "/懷舊/想家/想家/",
            "/思鄉情感/",
            "/一個人的財務狀況/",
            "/匕首/",
            "/回想過去的日子/懷舊/回憶/",
            "/一個人的財務狀況/",
            "/將日本紙/紙折疊並塞入人的和服的正面，特別是用於茶道/用於書寫紙杯/",
            "/將日本紙/紙折疊並塞入人的和服的正面，特別是用於茶道/用於書寫紙杯/",
            "/雙手放在口袋裡/懶惰/",
            "/調解/",
            "/衡量贏得某人的支持/",
            "/（1）茶道菜/（2）傳統日本料理/",
            "/零用錢/",
            "/受孕/懷孕/懷孕/",
            "/一個人的口袋/",
            "/口袋鏡子/",
            "/懷錶/",
            "/懷錶/",
            "/手電筒/手電筒/",
            "/錢包/錢袋子/",
            "/知己/右手男/匕首/",
            "/懷孕/構想/",
            "/想法銘記/",
            "/口袋加熱器/",
            "/（口袋）暖身器的燃料/",
            "/謹慎/訓誡/警告/警戒/誡命/戒律/約束力/束縛/懲罰/",
            "/勸誡/勸誡/",
            "/打破佛教戒律/",
            "/戒嚴/",
            "/戒嚴/",
            "/安全監管/",
            "/訓誡/",
            "/小心/預防/護理/",
            "/謹慎/謹慎/",
            "/佛教協調平台/",
            "/遺腹佛教名稱/",
            "/佛教戒律/",
            "帶走/綁架/綁架/綁架/綁架/",
            "/綁架/",
            "/以欺騙/綁架/",
            "/綁架（法定期限）/",
            "/潛逃錢/",
            "/revision/",
            "/偽造/",
            "/隆重/正式/",
            "/（1）更新/（2）舉行儀式/正式/（3）輪流換屆/",
            "/另一次/再次/再次/重新/正式/",
            "/改變/改變/改革/修改/",
            "/惡化/變壞/",
            "/更改等級/",
            "/更換密封件/",
            "/改革/改革/創新/",
            "/為了改革而大聲哭泣/",
            "/改革建議/",
            "/改革過程/",
            "/重整/",
            "/改革派/",
            "/改革教會/",
            "/憲法改變/",
            "/改變時代/",
            "/悔過/",
            "/換行（LF）/",
            "/改變名稱或標題/改變時代/",
            "/改編（故事）/",
            "/檢票/",
            "/檢票員（收集員，檢查員）（在火車站）/",
            "/票障礙（門）/檢票口/",
            "/票務沖床/",
            "/轉換/",
            "/轉換（例如佛教）/",
            "/轉換（例如佛教）/",
            "/修理/改進/",
            "/維修工作/",
            "/重命名/重新編譯/",
            "/轉換/改革/",
            "/改革/",
            "/使最新/進展/",
            "/進步派對/",
            "/改變一個人的姓氏/",
            "/修訂/修訂/更改/",
            "/改革法案/改革方案/",
            "/修訂法律/",
            "/重選/",
            "/改進/改進/增量和持續改進/",
            "/重組/",
            "/重新埋入/",
            "/重塑/重組/",
            "/（1）重塑/（2）modding（comp）/",
            "/改裝車/熱棒/",
            "/改變標題/",
            "/重建/",
            "/提醒/重鑄/",
            "/改革/",
            "/經過修改的版本/",
            "/revision/",
            "/修訂和放大（版本）/",
            "/修訂版/",
            "/變更/重組/",
            "/修訂版/修訂版/",
            "/變化/創新/變革/",
            "/重組/",
            "/名稱變更/",
            "/重新編譯/修訂/",
            "/改進/改革/",
            "/改良主義/",
            "/改良的菌株/改良的品種/",
            "/要點改進/",
            "/改進產品/",
            "/日曆修訂版（例如在年初）/",
            "/悔改/悔改/",
            "/改變/偽造/偽造/",
            "/充電先於別人/先充電/先鋒/先行者/預兆/",
            "/壯壯/肌肉發達/印象深刻/巨大/",
            "/模糊/模糊/模棱兩可/",
            "/月的最後一天/",
            "/黑暗/",
            "/海/沙灘/",
            "/沙灘小屋/海濱會所/",
            "/海鮮/",
            "/水汪汪的墳墓（比喻）/",
            "/不倫不類/不可預見/",
            "/海鬣蜥/",
            "/海域/",
            "/calla/",
            "/水手/海員/",
            "/海員工會/",
            "/海鰻/",
            "/海濱/",
            "/海運/海運/",
            "/航運業/海運/",
            "/航運會議/",
            "/coastlands/",
            "/暴風雨的海燕/",
            "/海王星（星球）/",
            "/打開海灘上的季節/",
            "/國外/國外/海外/",
            "/海外經濟合作基金/",
            "/海外（外國）市場/",
            "/提前（例如日本出口）進入海外市場/",
            "/外商直接投資/",
            "/海外投資/",
            "/海外投資者/",
            "/海外部隊/",
            "/海外版/",
            "/熱愛留學/",
            "/國外度假/",
            "/海外旅遊人壽保險/",
            "/海關關稅/",
            "/海岸/沙灘/",
            "/沿海氣候/沿岸氣候/",
            "/海灘植物/",
            "/海岸侵蝕/",
            "/海岸線/沿海鐵路/",
            "/海濱/",
            "/沿海平台/",
            "/沿海地形/",
            "/海濱街/",
            "/沿海/",
            "/沿海平原/",
            "/一種細線/",
            "/記錄頭/",
            "/海員的能力證書/",
            "/海蛞蝓/",
            "/海牛/海牛/",
            "/海洋魚類/鹹水魚/",
            "/頻道/",
            "/海洋部門/",
            "/海軍/",
            "/軍港/",
            "/海軍部/",
            "/海軍部長/",
            "/SEAL（美國）/",
            "/海軍學院/",
            "/海景/",
            "/ 海蜇/"}
        ' The explicit bounds 0 To 499 give 500 slots, and each slot starts as Nothing until an
        ' assignment below fills it. Deleting one assignment therefore leaves Nothing at that
        ' index instead of shifting later entries, unlike the literal above. The element type is
        ' Object, so anything read back from these slots is typed Object, not String.
        Dim JpnB_Data_A1(0 To 499) As Object
        ' Indices rise by one from 0 to 499, with exactly one assignment each. A new entry must
        ' take an existing index, or the bounds must grow first, because writing at 500 or above
        ' throws IndexOutOfRangeException at run time.
        JpnB_Data_A1(0) = "/海洋/海洋/深海/"
        ' JpnB_Data_A1(1) and index 10 further down hold the same text, "/海產品/". Calling Split on
        ' "/" gives three parts: an empty string, "海產品" and another empty string. So an entry
        ' framed by slashes with no inner slash yields exactly one meaning, sitting at part 1.
        JpnB_Data_A1(1) = "/海產品/"
        ' Glosses are stored exactly as written. Some are English words, and nothing here
        ' translates them, changes case or trims them.
        JpnB_Data_A1(2) = "/port/seaport/"
        ' A one-word English gloss is handled like any other text. "/deep/" has two slashes, so
        ' Split returns 2 + 1 = 3 parts, with "deep" in the middle and an empty part on each side.
        JpnB_Data_A1(3) = "/deep/"
        ' The part count of an entry is its slash count plus one. "/海洋國家/" has two slashes and
        ' gives three parts. When the text opens and closes with a slash, the meaning count is
        ' that total minus the two empty end parts, which here leaves one.
        JpnB_Data_A1(4) = "/海洋國家/"
        ' The full-width brackets "（" and "）" and the long note between them are ordinary
        ' characters. The whole text between the outer slashes therefore comes back as one
        ' meaning, brackets included, not as a meaning plus a separate note.
        JpnB_Data_A1(5) = "/海砂（從海底採集的沙子，與用作混凝土成分的沙子相反）/"
        JpnB_Data_A1(6) = "/乾海參/"
        JpnB_Data_A1(7) = "/海和山/"
        JpnB_Data_A1(8) = "/海洋生產/"
        JpnB_Data_A1(9) = "/海洋工業/航運業/"
        ' This repeats the text of index 1. A lookup by index returns whichever slot it asks for,
        ' and nothing in this method links the two slots or keeps only one of them.
        JpnB_Data_A1(10) = "/海產品/"
        JpnB_Data_A1(11) = "/青春蛋殼/"
        JpnB_Data_A1(12) = "/海事/"
        JpnB_Data_A1(13) = "/海事衛星/"
        ' The same gloss appears twice inside one entry. Splitting keeps both copies, so a reader
        ' gets four parts, "", "海蛇", "海蛇" and "", with two equal meanings. Any removal of repeats
        ' has to happen wherever the parts are used.
        JpnB_Data_A1(14) = "/海蛇/海蛇/"
        ' Full-width brackets and Latin letters share one field here. Nothing in this method
        ' separates scripts, so "（星座）Hydra" is read back as a single meaning, with the bracketed
        ' prefix still attached to the English word.
        JpnB_Data_A1(15) = "/（星座）Hydra/"
        JpnB_Data_A1(16) = "/紅胸秋沙鴨/"
        JpnB_Data_A1(17) = "/海洋動物/"
        JpnB_Data_A1(18) = "/女貝殼潛水員/"
        JpnB_Data_A1(19) = "/女貝殼潛水員/"
        JpnB_Data_A1(20) = "/海事法/"
        JpnB_Data_A1(21) = "/副海軍上將（日本海上自衛隊）/"
        JpnB_Data_A1(22) = "/一種海藻/"
        JpnB_Data_A1(23) = "/一個槽殼/馬脖子蛤蜊/"
        JpnB_Data_A1(24) = "/海象/"
        JpnB_Data_A1(25) = "/海噴/"
        JpnB_Data_A1(26) = "/海運/"
        JpnB_Data_A1(27) = "/seadrome/"
        JpnB_Data_A1(28) = "/海事管理部門/"
        JpnB_Data_A1(29) = "/海上自衛隊/"
        JpnB_Data_A1(30) = "/海上封鎖/"
        JpnB_Data_A1(31) = "/海事安全機構/"
        JpnB_Data_A1(32) = "/海運保險/"
        JpnB_Data_A1(33) = "/海事法/"
        JpnB_Data_A1(34) = "/海上運輸路線/"
        ' Indices 35 and 39 hold the same text, with three other entries between them. A forward
        ' search over JpnB_Data_A1 that stops at its first exact hit returns 35 and never reaches
        ' 39.
        JpnB_Data_A1(35) = "/海洋侵蝕/"
        JpnB_Data_A1(36) = "/海崖/"
        JpnB_Data_A1(37) = "/磨蝕平台/"
        JpnB_Data_A1(38) = "/海洞/海洋洞穴/"
        JpnB_Data_A1(39) = "/海洋侵蝕/"
        JpnB_Data_A1(40) = "/深海/"
        ' Indices 41 to 43 hold identical text but are three separate slots. Merging them into one
        ' line would leave the other two indices as Nothing.
        JpnB_Data_A1(41) = "/海神/波塞冬/海王星/"
        JpnB_Data_A1(42) = "/海神/波塞冬/海王星/"
        JpnB_Data_A1(43) = "/海神/波塞冬/海王星/"
        JpnB_Data_A1(44) = "/海侵/"
        JpnB_Data_A1(45) = "/海嘯/"
        JpnB_Data_A1(46) = "/漁民/"
        JpnB_Data_A1(47) = "/紅藻氨酸/"
        JpnB_Data_A1(48) = "/海圖/"
        JpnB_Data_A1(49) = "/海洋水/"
        JpnB_Data_A1(50) = "/泳衣（男裝）/"
        JpnB_Data_A1(51) = "/海水溫度/"
        JpnB_Data_A1(52) = "/鹹水魚/"
        JpnB_Data_A1(53) = "/游泳衣/"
        JpnB_Data_A1(54) = "/泳帽/泳帽/"
        JpnB_Data_A1(55) = "/海水浴/海水浴/"
        JpnB_Data_A1(56) = "/海水浴/"
        JpnB_Data_A1(57) = "/海洋存款/"
        JpnB_Data_A1(58) = "/海星（gikun？）/"
        JpnB_Data_A1(59) = "/海洋動物/"
        JpnB_Data_A1(60) = "/潟湖/"
        JpnB_Data_A1(61) = "/海洋雪/"
        JpnB_Data_A1(62) = "/一隻狡猾的老狗/一隻老狐狸/"
        JpnB_Data_A1(63) = "/海戰/"
        JpnB_Data_A1(64) = "/扇貝/"
        JpnB_Data_A1(65) = "/中國美食與新鮮海鮮/"
        JpnB_Data_A1(66) = "/海參/海參/"
        JpnB_Data_A1(67) = "/trepang的鹽漬內臟/"
        JpnB_Data_A1(68) = "/波紋鐵皮/"
        JpnB_Data_A1(69) = "/波紋鐵皮/"
        JpnB_Data_A1(70) = "/小官員（海軍）/"
        ' The same text "/海軍部長/" also appears in the literal assigned to JpnB_Data_29. The two
        ' strings sit in different fields at unrelated positions, and nothing here keeps them in
        ' step if one is edited.
        JpnB_Data_A1(71) = "/海軍部長/"
        JpnB_Data_A1(72) = "/海藻/海洋植物/"
        JpnB_Data_A1(73) = "/海藻/"
        JpnB_Data_A1(74) = "/海盜/海盜/"
        JpnB_Data_A1(75) = "/頭骨和交叉骨（海盜旗）/"
        JpnB_Data_A1(76) = "/海盜王/"
        JpnB_Data_A1(77) = "/海盜船/"
        JpnB_Data_A1(78) = "/盜版/盜版/"
        JpnB_Data_A1(79) = "/海損/平均損失/"
        JpnB_Data_A1(80) = "/乾海藻/紫菜/"
        JpnB_Data_A1(81) = "/紫菜捲（紫菜）/"
        JpnB_Data_A1(82) = "/回歸/"
        JpnB_Data_A1(83) = "/plateau/"
        JpnB_Data_A1(84) = "/海狸/"
        JpnB_Data_A1(85) = "/海膽/海膽雞蛋/"
        JpnB_Data_A1(86) = "/海蜘蛛/"
        JpnB_Data_A1(87) = "/在海裡/"
        JpnB_Data_A1(88) = "/水下公園/"
        JpnB_Data_A1(89) = "/佛教有關浪潮/潮汐聲音/"
        JpnB_Data_A1(90) = "/海鳥/"
        JpnB_Data_A1(91) = "/海鳥/"
        JpnB_Data_A1(92) = "/海上垂釣/"
        JpnB_Data_A1(93) = "/海洋底部/"
        JpnB_Data_A1(94) = "/海底電纜/海底電纜/"
        JpnB_Data_A1(95) = "/海底隧道/"
        JpnB_Data_A1(96) = "/海底火山/"
        JpnB_Data_A1(97) = "/潛艇谷/"
        JpnB_Data_A1(98) = "/潛艇煤礦/"
        JpnB_Data_A1(99) = "/海底地形圖/"
        JpnB_Data_A1(100) = "/海底地震/"
        JpnB_Data_A1(101) = "/海底電報/"
        JpnB_Data_A1(102) = "/電纜層/"
        JpnB_Data_A1(103) = "/海上油田/"
        JpnB_Data_A1(104) = "/海路/"
        JpnB_Data_A1(105) = "/海豚/"
        JpnB_Data_A1(106) = "/（星座）Delphinus/"
        JpnB_Data_A1(107) = "/全國/"
        JpnB_Data_A1(108) = "/沉船/"
        ' The two fields share their first four characters and differ only by the trailing
        ' "（ASR）". An exact comparison of split parts therefore counts them as two distinct
        ' meanings within this one entry.
        JpnB_Data_A1(109) = "/海上救援/海上救援（ASR）/"
        JpnB_Data_A1(110) = "/海上事故調查/"
        JpnB_Data_A1(111) = "/海上事故調查機構/"
        JpnB_Data_A1(112) = "/黑尾鷗/"
        JpnB_Data_A1(113) = "/海豹/海獅/"
        JpnB_Data_A1(114) = "/海馬/"
        ' "/海馬/" occupies indices 114, 115 and 118, and index 117 holds "/海馬回/". A contains match
        ' on "海馬" hits all four slots. An exact match on the middle split part hits only the three
        ' equal ones.
        JpnB_Data_A1(115) = "/海馬/"
        JpnB_Data_A1(116) = "/Steller的海獅/"
        JpnB_Data_A1(117) = "/海馬回/"
        JpnB_Data_A1(118) = "/海馬/"
        JpnB_Data_A1(119) = "/ogo（海藻）/"
        JpnB_Data_A1(120) = "/海拔高度/"
        JpnB_Data_A1(121) = "/鴿子海雀/"
        JpnB_Data_A1(122) = "/密封/"
        JpnB_Data_A1(123) = "/密封/"
        JpnB_Data_A1(124) = "/phocomelia/"
        JpnB_Data_A1(125) = "/海濱/"
        JpnB_Data_A1(126) = "/海灘植物/"
        JpnB_Data_A1(127) = "/海風/"
        JpnB_Data_A1(128) = "/海風/"
        JpnB_Data_A1(129) = "/海洋深處/"
        JpnB_Data_A1(130) = "/水手/航海/"
        ' The bracketed "（美國）" at the end is part of the single field, so this entry yields one
        ' meaning whose text ends with the full-width closing bracket.
        JpnB_Data_A1(131) = "/海軍遠征部隊（美國）/"
        JpnB_Data_A1(132) = "/海軍陸戰隊/皇家海軍陸戰隊/"
        JpnB_Data_A1(133) = "/沙灘/海濱/"
        JpnB_Data_A1(134) = "/沙灘/海濱/"
        JpnB_Data_A1(135) = "/海泡石/"
        JpnB_Data_A1(136) = "/海怪/綠海龜/"
        JpnB_Data_A1(137) = "/上升/"
        JpnB_Data_A1(138) = "/海防/"
        JpnB_Data_A1(139) = "/水池/"
        JpnB_Data_A1(140) = "/海霧/"
        JpnB_Data_A1(141) = "/海霧/"
        JpnB_Data_A1(142) = "/大海的隆隆聲/"
        JpnB_Data_A1(143) = "/海綿/"
        JpnB_Data_A1(144) = "/海綿組織/"
        JpnB_Data_A1(145) = "/（海）海綿/"
        JpnB_Data_A1(146) = "/海平面/（海面/"
        JpnB_Data_A1(147) = "/平均海平面下降/"
        JpnB_Data_A1(148) = "/海平面變化/"
        JpnB_Data_A1(149) = "/海峽/通道/"
        JpnB_Data_A1(150) = "/寬恕/"
        JpnB_Data_A1(151) = "/海洋/"
        JpnB_Data_A1(152) = "/洋板/"
        JpnB_Data_A1(153) = "/海洋遙感/"
        JpnB_Data_A1(154) = "/海洋熱能轉換/"
        JpnB_Data_A1(155) = "/海洋科學/"
        JpnB_Data_A1(156) = "/海洋開發/"
        JpnB_Data_A1(157) = "/海洋學/"
        JpnB_Data_A1(158) = "/海洋監視衛星/"
        JpnB_Data_A1(159) = "/海洋觀測/"
        JpnB_Data_A1(160) = "/海洋氣候/"
        JpnB_Data_A1(161) = "/海洋氣象觀測台/"
        JpnB_Data_A1(162) = "/海警/"
        JpnB_Data_A1(163) = "/離岸結構/"
        JpnB_Data_A1(164) = "/海洋自由/"
        ' An abbreviation gets its own field here. Split returns "MPA" and "海上巡邏機" as two separate
        ' meanings, not one meaning with an expansion attached.
        JpnB_Data_A1(165) = "/MPA/海上巡邏機/"
        JpnB_Data_A1(166) = "/海洋氣候/"
        JpnB_Data_A1(167) = "/海洋生物地理區域/"
        JpnB_Data_A1(168) = "/潛艇地質/"
        JpnB_Data_A1(169) = "/海洋調查船/"
        JpnB_Data_A1(170) = "/在海上傾倒/"
        ' A long gloss with no inner slash stays one meaning whatever its length. This whole
        ' convention name is the single part between the outer slashes, so the entry splits into
        ' three parts with one meaning.
        JpnB_Data_A1(171) = "/防止傾倒廢物和其他物質污染海洋公約/"
        JpnB_Data_A1(172) = "/物理海洋學/"
        JpnB_Data_A1(173) = "/海洋法/"
        JpnB_Data_A1(174) = "/海洋牧場/marifarm/"
        ' Numbers and units are plain gloss text. "1852m" and "6080ft" are separate slash fields,
        ' so each one comes out as its own meaning when split.
        JpnB_Data_A1(175) = "/海裡/1852m/6080ft/"
        JpnB_Data_A1(176) = "/陸地和海洋/"
        JpnB_Data_A1(177) = "/陸海風/"
        JpnB_Data_A1(178) = "/海流/"
        JpnB_Data_A1(179) = "/漂移瓶/"
        JpnB_Data_A1(180) = "/（潛艇）ridge/"
        JpnB_Data_A1(181) = "/海路/"
        JpnB_Data_A1(182) = "/海路/"
        JpnB_Data_A1(183) = "/龍蝦/蝦/蝦/"
        JpnB_Data_A1(184) = "/拋出一隻蝦，並拔出一隻鯨魚/"
        JpnB_Data_A1(185) = "/炸大蝦/"
        JpnB_Data_A1(186) = "/彎腰/"
        JpnB_Data_A1(187) = "/掛鎖/"
        JpnB_Data_A1(188) = "/褐紅色/紅褐色/"
        JpnB_Data_A1(189) = "/防波堤/海岸電池/"
        JpnB_Data_A1(190) = "/aronia（花）/"
        ' The space after the first slash is kept, so the middle part of the split is " 海獺", with
        ' a leading space. Indices 191 and 192 compare equal to each other. Without trimming, they
        ' do not equal a part "海獺" that has no space.
        JpnB_Data_A1(191) = "/ 海獺/"
        JpnB_Data_A1(192) = "/ 海獺/"
        JpnB_Data_A1(193) = "/funori（海藻）/膠水廠/"
        JpnB_Data_A1(194) = "/海豹/海獅/"
        JpnB_Data_A1(195) = "/鮮榨果汁/"
        JpnB_Data_A1(196) = "/灰/"
        JpnB_Data_A1(197) = "/被還原為灰燼/被火化/"
        JpnB_Data_A1(198) = "/聖灰星期三/"
        JpnB_Data_A1(199) = "/灰分調節器（用於火盆）/"
        JpnB_Data_A1(200) = "/灰分調節器（用於火盆）/"
        JpnB_Data_A1(201) = "/象牙殼/蛤蜊/"
        JpnB_Data_A1(202) = "/灰/"
        JpnB_Data_A1(203) = "/整平機/"
        JpnB_Data_A1(204) = "/煙灰缸/"
        JpnB_Data_A1(205) = "/煙灰缸/"
        JpnB_Data_A1(206) = "/白蠟盤/白蠟盤/"
        JpnB_Data_A1(207) = "/鹼液/苛刻的味道/"
        JpnB_Data_A1(208) = "/白鎢礦/"
        ' Three equal fields give five parts on split: "", "灰色", "灰色", "灰色" and "". A meaning
        ' count taken from the non-empty parts reports three for this entry, not one.
        JpnB_Data_A1(209) = "/灰色/灰色/灰色/"
        JpnB_Data_A1(210) = "/東部灰鵝/"
        JpnB_Data_A1(211) = "/大灰熊/"
        JpnB_Data_A1(212) = "/提高灰燼雲/"
        JpnB_Data_A1(213) = "/灰燼和灰塵/"
        JpnB_Data_A1(214) = "/竹（煙草）灰容器/"
        JpnB_Data_A1(215) = "/焚燒/"
        JpnB_Data_A1(216) = "/灰藍色/"
        JpnB_Data_A1(217) = "/清洗/清洗鹼液/"
        JpnB_Data_A1(218) = "/覆蓋著灰燼/"
        JpnB_Data_A1(219) = "/灰燼和土/貧火山土/"
        JpnB_Data_A1(220) = "/灰色/灰色/"
        JpnB_Data_A1(221) = "/灰質/"
        JpnB_Data_A1(222) = "/灰白色/"
        JpnB_Data_A1(223) = "/灰/"
        JpnB_Data_A1(224) = "/煙灰缸/灰坑/"
        JpnB_Data_A1(225) = "/綠灰色/"
        ' This entry's first field "灰" is the whole gloss of indices 196, 202 and 223. A match on
        ' split part 1 alone finds all four slots, while an exact match on the whole string finds
        ' only those three.
        JpnB_Data_A1(226) = "/灰/餘燼/完全銷毀/"
        JpnB_Data_A1(227) = "/灰渣過濾器/"
        JpnB_Data_A1(228) = "/灰釉（古代使用的基本釉，由稻穀，稻草，橡木和松樹等原料製成的灰燼）/"
        JpnB_Data_A1(229) = "/鄰里/"
        JpnB_Data_A1(230) = "/場桿/"
        JpnB_Data_A1(231) = "/現場磁鐵/"
        JpnB_Data_A1(232) = "/界標（在陸地或水上）/"
        JpnB_Data_A1(233) = "/interface/"
        JpnB_Data_A1(234) = "/表面化學/"
        JpnB_Data_A1(235) = "/表面活動/"
        ' This text has no slash before the gloss, so Split returns two parts, "表面活性劑" and an
        ' empty string. The gloss is at part 0 here rather than part 1, unlike the entries around
        ' it.
        JpnB_Data_A1(236) = "表面活性劑/"
        JpnB_Data_A1(237) = "/界面現象/表面現象/"
        JpnB_Data_A1(238) = "/鋒面雷暴/"
        JpnB_Data_A1(239) = "/all/everyone/everyone/"
        JpnB_Data_A1(240) = "/all/everyone/everyone/"
        ' The full-width comma and exclamation mark belong to the meaning text. Only the ASCII "/"
        ' separates fields, so "女士們，先生們！" stays one meaning.
        JpnB_Data_A1(241) = "/女士們，先生們！/你/你們所有人/"
        JpnB_Data_A1(242) = "/everyone/"
        JpnB_Data_A1(243) = "/大家/"
        ' Index 244 repeats index 241, full-width punctuation included, so both split into the
        ' same three meanings in the same order.
        JpnB_Data_A1(244) = "/女士們，先生們！/你/你們所有人/"
        JpnB_Data_A1(245) = "/total eclipse/totality/"
        JpnB_Data_A1(246) = "/月全食/"
        JpnB_Data_A1(247) = "/日全食（太陽日月）/總體/"
        JpnB_Data_A1(248) = "/日全食（太陽日月）/總體/"
        JpnB_Data_A1(249) = "/日全食/"
        JpnB_Data_A1(250) = "/全勤/"
        JpnB_Data_A1(251) = "/完美出席的獎勵或獎勵/"
        JpnB_Data_A1(252) = "/結算/"
        JpnB_Data_A1(253) = "/大屠殺/湮滅/批發屠宰/"
        JpnB_Data_A1(254) = "/開始進入藝術或學科/"
        JpnB_Data_A1(255) = "/全額支付稅/"
        JpnB_Data_A1(256) = "/通用徵兵/"
        JpnB_Data_A1(257) = "/通用徵兵制度/"
        JpnB_Data_A1(258) = "/沒有/"
        JpnB_Data_A1(259) = "/完全/"
        JpnB_Data_A1(260) = "/everyone/"
        JpnB_Data_A1(261) = "/圖片/繪畫/繪畫/素描/"
        JpnB_Data_A1(262) = "/天空中的餡餅/空中的城堡/"
        JpnB_Data_A1(263) = "/天空中的餡餅/空中的城堡/"
        JpnB_Data_A1(264) = "/顏色/油漆/"
        JpnB_Data_A1(265) = "/解散顏色/"
        JpnB_Data_A1(266) = "/藝術展/"
        JpnB_Data_A1(267) = "/圖片明信片/"
        JpnB_Data_A1(268) = "/象形文字/"
        JpnB_Data_A1(269) = "/故事板（電影）/"
        JpnB_Data_A1(270) = "/圖haori（大衣）/"
        JpnB_Data_A1(271) = "/圖haori（大衣）/"
        JpnB_Data_A1(272) = "/圖片/"
        JpnB_Data_A1(273) = "/藝術或圖片庫/"
        JpnB_Data_A1(274) = "/圖片說明/圖片說明/"
        JpnB_Data_A1(275) = "/圖片滾動/"
        JpnB_Data_A1(276) = "/圖片滾動/"
        JpnB_Data_A1(277) = "/顏色/油漆/"
        JpnB_Data_A1(278) = "/製造/管道夢/"
        JpnB_Data_A1(279) = "/製造/管道夢/"
        JpnB_Data_A1(280) = "/絲綢帆布/"
        JpnB_Data_A1(281) = "/臉部或圖片卡/"
        JpnB_Data_A1(282) = "/裝飾板/調色板/"
        JpnB_Data_A1(283) = "/人像/"
        JpnB_Data_A1(284) = "/畫家/藝術家/畫家支持的讚助人/"
        JpnB_Data_A1(285) = "/藝術傾向或品味/"
        JpnB_Data_A1(286) = "/插圖/繪圖/"
        JpnB_Data_A1(287) = "/一個計劃/"
        JpnB_Data_A1(288) = "/圖畫書/"
        JpnB_Data_A1(289) = "/隱藏的圖片拼圖/"
        JpnB_Data_A1(290) = "/圖畫書/"
        JpnB_Data_A1(291) = "/人像/"
        JpnB_Data_A1(292) = "/隱藏的圖片拼圖/"
        JpnB_Data_A1(293) = "/日記插圖/"
        JpnB_Data_A1(294) = "/插圖/繪畫/"
        JpnB_Data_A1(295) = "/虔誠的畫像（原來是馬）/"
        JpnB_Data_A1(296) = "/虔誠的畫像（原來是馬）/"
        JpnB_Data_A1(297) = "/畫筆/"
        JpnB_Data_A1(298) = "/藝術家/畫家/"
        JpnB_Data_A1(299) = "/插圖故事/"
        JpnB_Data_A1(300) = "/表意文字/象形文字/"
        JpnB_Data_A1(301) = "/模式設計/"
        JpnB_Data_A1(302) = "/圖畫書/"
        JpnB_Data_A1(303) = "/風景如畫的設計/"
        JpnB_Data_A1(304) = "/圖片明信片/"
        JpnB_Data_A1(305) = "/芥末/"
        JpnB_Data_A1(306) = "/罌粟/"
        JpnB_Data_A1(307) = "/葉芥菜/芥菜植物/"
        JpnB_Data_A1(308) = "/芥末/"
        JpnB_Data_A1(309) = "/蔬菜醃芥菜/"
        JpnB_Data_A1(310) = "/芥子油/"
        JpnB_Data_A1(311) = "/罌粟籽/像針頭/"
        JpnB_Data_A1(312) = "/垃圾箱/垃圾桶/"
        JpnB_Data_A1(313) = "/螃蟹/"
        JpnB_Data_A1(314) = "/罐頭蟹/"
        JpnB_Data_A1(315) = "/中國菜配煎蛋和螃蟹/"
        JpnB_Data_A1(316) = "/bowlegged/有腿/"
        JpnB_Data_A1(317) = "/螃蟹罐頭船/"
        JpnB_Data_A1(318) = "/癌症/"
        JpnB_Data_A1(319) = "/螃蟹吃獼猴/"
        JpnB_Data_A1(320) = "/蟹星雲/"
        JpnB_Data_A1(321) = "/（1）開放/間隙/（2）（足夠）乾燥和開放的魚/"
        JpnB_Data_A1(322) = "/分裂和乾燥saurel/"
        JpnB_Data_A1(323) = "/（鉸鏈）門/"
        JpnB_Data_A1(324) = "/變成反抗/變得/變得嚴肅/"
        JpnB_Data_A1(325) = "/未密封郵件/"
        JpnB_Data_A1(326) = "/（1）開放/成為開放/變空/"
        JpnB_Data_A1(327) = "/開設（例如銀行賬戶，節日等）/"
        JpnB_Data_A1(328) = "/離開開放或ajar/"
        JpnB_Data_A1(329) = "/無保留/坦率/開放/"
        JpnB_Data_A1(330) = "/離開開放或ajar/"
        JpnB_Data_A1(331) = "/離開/"
        JpnB_Data_A1(332) = "/打開/"
        JpnB_Data_A1(333) = "/成為文明/開放/被更新/"
        JpnB_Data_A1(334) = "/打開/顯示隱藏的內容/"
        JpnB_Data_A1(335) = "/開啟和關閉/"
        JpnB_Data_A1(336) = "/保持開放/保持開放/"
        JpnB_Data_A1(337) = "/打開/打開/"
        JpnB_Data_A1(338) = "/開幕大會/醫院開幕/"
        JpnB_Data_A1(339) = "/更好的運氣/"
        JpnB_Data_A1(340) = "/花園開放/"
        JpnB_Data_A1(341) = "/帷幕提高/開始（例如游戲，音樂會）/"
        JpnB_Data_A1(342) = "/文明/啟蒙/"
        JpnB_Data_A1(343) = "/開放獲取（在圖書館）/開放式書架/"
        JpnB_Data_A1(344) = "/在庫中製作材料可用於開放式堆棧/"
        JpnB_Data_A1(345) = "/blooming/"
        JpnB_Data_A1(346) = "/開幕會議/"
        JpnB_Data_A1(347) = "/開幕式/"
        JpnB_Data_A1(348) = "/開幕當天/"
        JpnB_Data_A1(349) = "/開路/"
        JpnB_Data_A1(350) = "/打開（部分）書/"
        JpnB_Data_A1(351) = "/開管/"
        JpnB_Data_A1(352) = "/開管測試/"
        JpnB_Data_A1(353) = "/開設新大廳/"
        JpnB_Data_A1(354) = "/啟蒙/靈性覺醒/睜開眼睛看真相/"
        JpnB_Data_A1(355) = "/啟蒙/靈性覺醒/睜開眼睛看真相/"
        JpnB_Data_A1(356) = "/寺廟的建立/奠基（石頭）/"
        JpnB_Data_A1(357) = "/腿部伸展/"
        JpnB_Data_A1(358) = "/佛教傳教士，尤指在淨土，淨土等教派/佛教部長（在西方）/"
        JpnB_Data_A1(359) = "/開業或實習/"
        JpnB_Data_A1(360) = "/執業執照（法律）/"
        JpnB_Data_A1(361) = "/醫生/"
        JpnB_Data_A1(362) = "/開設郵局或電話交換所/"
        JpnB_Data_A1(363) = "/開領（襯衫）/"
        JpnB_Data_A1(364) = "/敞領襯衫/"
        JpnB_Data_A1(365) = "/開發銀行/"
        JpnB_Data_A1(366) = "/智慧/啟迪/"
        JpnB_Data_A1(367) = "/張開嘴/"
        ' The bracketed "（一）" sits in the middle of the second field. It does not start a sense
        ' the way "（1）" does at the front of a field elsewhere in this method, and the split
        ' leaves it inside "開口後的第一件事（一）說".
        JpnB_Data_A1(368) = "/在開始講話/開口後的第一件事（一）說/"
        JpnB_Data_A1(369) = "/數值孔徑（攝影中）/"
        JpnB_Data_A1(370) = "/光圈/"
        JpnB_Data_A1(371) = "/開啟我的/"
        JpnB_Data_A1(372) = "/開辦學校/"
        JpnB_Data_A1(373) = "/建校週年紀念/"
        JpnB_Data_A1(374) = "/學校開幕式/"
        JpnB_Data_A1(375) = "/打開端口/打開一個端口/"
        JpnB_Data_A1(376) = "/開始一系列的講座/開始新的課程/"
        JpnB_Data_A1(377) = "/開放一個國家（例如日本）到世界/"
        JpnB_Data_A1(378) = "/培育新的土地/"
        JpnB_Data_A1(379) = "/耕地/"
        JpnB_Data_A1(380) = "/打開（作為一個包裝）/"
        JpnB_Data_A1(381) = "/舉行會議/開展展覽/"
        JpnB_Data_A1(382) = "/東道國（例如舉行會議）/"
        JpnB_Data_A1(383) = "/開幕式（活動，演出等）/"
        JpnB_Data_A1(384) = "/召開會議（會議等）的地方/"
        JpnB_Data_A1(385) = "/在會話/"
        JpnB_Data_A1(386) = "/日期（例如展覽）/"
        JpnB_Data_A1(387) = "/挖掘/切割/挖掘/"
        JpnB_Data_A1(388) = "/開啟或解封投標/"
        JpnB_Data_A1(389) = "/打開降落傘/"
        JpnB_Data_A1(390) = "/建立一座寺廟（在山頂上）/"
        JpnB_Data_A1(391) = "/開始/開始/開始/"
        JpnB_Data_A1(392) = "/披露（法律）/"
        JpnB_Data_A1(393) = "/開一個新的業務/"
        JpnB_Data_A1(394) = "/投降（堡壘）/"
        JpnB_Data_A1(395) = "/打開/"
        JpnB_Data_A1(396) = "/解剖高原/"
        JpnB_Data_A1(397) = "/建立/開放/"
        JpnB_Data_A1(398) = "/戰爭爆發/開戰/"
        JpnB_Data_A1(399) = "/（派）創始人/使徒/創始人/發明人/"
        JpnB_Data_A1(400) = "/開墾（荒地）/耕作/先驅/"
        JpnB_Data_A1(401) = "/先驅/定居者/殖民者/"
        JpnB_Data_A1(402) = "/開拓精神/"
        JpnB_Data_A1(403) = "/回收土地/"
        JpnB_Data_A1(404) = "/揭開佛像/賭博/"
        JpnB_Data_A1(405) = "/陳述/表達（意見）/"
        JpnB_Data_A1(406) = "/打開/打開/"
        JpnB_Data_A1(407) = "/正式開業（例如鐵路公路）/"
        JpnB_Data_A1(408) = "/庭審/審判/"
        JpnB_Data_A1(409) = "/（盛大）開店/"
        JpnB_Data_A1(410) = "/開放，但根本沒有交易/"
        JpnB_Data_A1(411) = "/分歧/"
        JpnB_Data_A1(412) = "/開發/開發/"
        JpnB_Data_A1(413) = "/發展項目（方案，計劃）/"
        JpnB_Data_A1(414) = "/（1）發展中國家/新興國家/（2）殖民地/"
        JpnB_Data_A1(415) = "/發展部/"
        JpnB_Data_A1(416) = "/開發和進口配方/"
        JpnB_Data_A1(417) = "/開門/"
        JpnB_Data_A1(418) = "/計票/"
        JpnB_Data_A1(419) = "/投票結果計數/"
        JpnB_Data_A1(420) = "/投票計票的地方/"
        JpnB_Data_A1(421) = "/快速（快速）投票報告/"
        JpnB_Data_A1(422) = "/到目前為止計票的百分比/"
        JpnB_Data_A1(423) = "/開封信/破封/"
        JpnB_Data_A1(424) = "/在腹部做手術切口/"
        JpnB_Data_A1(425) = "/剖腹手術（腹部手術）/"
        JpnB_Data_A1(426) = "/剖腹/"
        JpnB_Data_A1(427) = "/提取平方根/"
        JpnB_Data_A1(428) = "/開啟和關閉/"
        JpnB_Data_A1(429) = "/一個開關/"
        JpnB_Data_A1(430) = "/渡口/"
        JpnB_Data_A1(431) = "/吊橋/"
        JpnB_Data_A1(432) = "/打開/拋開/開放/"
        JpnB_Data_A1(433) = "/開放經濟/"
        JpnB_Data_A1(434) = "/開放血管系統/"
        JpnB_Data_A1(435) = "/開放性肺結核/"
        JpnB_Data_A1(436) = "/開放性傷口/"
        JpnB_Data_A1(437) = "/提取根/"
        JpnB_Data_A1(438) = "/evolution/"
        JpnB_Data_A1(439) = "/提高窗簾/"
        JpnB_Data_A1(440) = "/開場比賽/（賽季）揭幕戰/"
        JpnB_Data_A1(441) = "/文明/啟蒙/"
        JpnB_Data_A1(442) = "/開門/"
        JpnB_Data_A1(443) = "/提取立方根/"
        JpnB_Data_A1(444) = "/open/openminded/"
        JpnB_Data_A1(445) = "/挖掘/切割/挖掘/"
        JpnB_Data_A1(446) = "/開始/創造/建立（帝國的）/"
        ' The first meaning here begins with a space, a hyphen and another space, all kept as
        ' text. The first non-empty part is therefore " - 地板（櫃檯）" and the second is "故事".
        JpnB_Data_A1(447) = "/ - 地板（櫃檯）/故事/"
        JpnB_Data_A1(448) = "/樓下/樓下/"
        JpnB_Data_A1(449) = "/class/rank/grade/"
        JpnB_Data_A1(450) = "/上課意識/"
        JpnB_Data_A1(451) = "/等級社會/"
        JpnB_Data_A1(452) = "/排名徽章/"
        JpnB_Data_A1(453) = "/類系統/"
        JpnB_Data_A1(454) = "/課堂派對/"
        JpnB_Data_A1(455) = "/階級鬥爭/"
        JpnB_Data_A1(456) = "/區別/"
        JpnB_Data_A1(457) = "/樓上/樓上/"
        JpnB_Data_A1(458) = "/（數學）階乘/"
        JpnB_Data_A1(459) = "/樓梯或故事數量/"
        ' Six slashes give seven parts: "", "class", "level", "stratum", "hierarchy" and "". That
        ' is five non-empty parts? No: four meanings sit between the two empty end parts, since
        ' the count is 6 + 1 − 2 = 5 parts minus the shared frame, leaving class, level, stratum
        ' and hierarchy.
        JpnB_Data_A1(460) = "/class/level/stratum/hierarchy/"
        JpnB_Data_A1(461) = "/樓梯/"
        JpnB_Data_A1(462) = "/上樓/"
        JpnB_Data_A1(463) = "/教室在層/"
        JpnB_Data_A1(464) = "/露台文化/"
        ' English and Chinese fields alternate within one entry. Each field is split on its own,
        ' so "step", "梯子", "墊腳石" and "guide" come back as four meanings in that order.
        JpnB_Data_A1(465) = "/step/梯子/墊腳石/guide/"
        JpnB_Data_A1(466) = "/solfa/音階的音符名稱/"
        JpnB_Data_A1(467) = "/shell/貝類/"
        JpnB_Data_A1(468) = "/珍珠母按鈕/"
        JpnB_Data_A1(469) = "/（古代）外殼錢/"
        JpnB_Data_A1(470) = "/貝殼/"
        JpnB_Data_A1(471) = "/肩骨或刀片/"
        JpnB_Data_A1(472) = "/貝殼狀骨折/"
        JpnB_Data_A1(473) = "/規模昆蟲/"
        JpnB_Data_A1(474) = "/排斥/"
        JpnB_Data_A1(475) = "/蘿蔔芽/"
        JpnB_Data_A1(476) = "/蘿蔔芽/"
        JpnB_Data_A1(477) = "/shellwork/"
        JpnB_Data_A1(478) = "/外殼鋼包/"
        JpnB_Data_A1(479) = "/收縮肌/"
        ' Spaces inside a field do not split it. "shell mound" stays one meaning, so this entry
        ' gives three meanings, "shell堆", "shell mound" and "廚房midden", from five parts.
        JpnB_Data_A1(480) = "/shell堆/shell mound/廚房midden/"
        JpnB_Data_A1(481) = "/shell堆/shell mound/廚房midden/"
        JpnB_Data_A1(482) = "/貝類毒素/"
        JpnB_Data_A1(483) = "/外殼頂部/"
        JpnB_Data_A1(484) = "/貝類/"
        JpnB_Data_A1(485) = "/貝殼/"
        JpnB_Data_A1(486) = "/勝利歌曲/"
        JpnB_Data_A1(487) = "/勝利歌曲/勝利/"
        JpnB_Data_A1(488) = "/凱旋歸來/"
        JpnB_Data_A1(489) = "/返回勝利的軍隊/"
        JpnB_Data_A1(490) = "/勝利將軍/"
        JpnB_Data_A1(491) = "/凱旋門/"
        JpnB_Data_A1(492) = "/南風/"
        JpnB_Data_A1(493) = "/刑事偵察/"
        JpnB_Data_A1(494) = "/向皇帝報告官員的罪行/"
        ' Sense numbers such as "（1）" are full-width characters inside the field text, not
        ' separators. Here "（1）外部" and "外部" are two fields, and "（2）露天" starts the next sense
        ' within the same slash-separated list.
        JpnB_Data_A1(495) = "/（1）外部/外部/（2）露天/（3）其他地方/"
        JpnB_Data_A1(496) = "/其他地方/其他/"
        JpnB_Data_A1(497) = "/（1）解開/（2）去除/（3）去掉（sl）/"
        JpnB_Data_A1(498) = "/在戶外玩/"
        ' Index 499 is the upper bound declared for JpnB_Data_A1, so this is the last slot the
        ' array can hold. The reference is handed to the field on the next statement.
        JpnB_Data_A1(499) = "/沒有其他/只有/"
        ' Only the reference is stored, so the field and the local name the same 500-slot array.
        ' The local is not used after this line, which means the field is the only path to these
        ' entries once the method returns.
        JpnB_Data_29_2 = JpnB_Data_A1
        ' This is the second explicit batch, with the same rule as the first: indices 0 to 499 are
        ' each assigned once, and any index left out would stay Nothing.
        Dim JpnB_Data_A2(0 To 499) As Object
        ' This entry has no slash at all, so Split on "/" returns a one-element array holding the
        ' whole text, with no empty parts around it. Each run of this method allocates fresh
        ' arrays, so a repeat call gives the fields new array objects while earlier references
        ' keep the old ones.
        JpnB_Data_A2(0) = "除此之外"
        JpnB_Data_A2(1) = "/還有別的事嗎？/"
        ' Sense one spans five fields and sense two spans two. Only the first field of each sense
        ' carries its "（n）" label, so "邊緣", "極端", "提示" and "郊區" come back without any prefix
        ' showing they belong to sense one.
        JpnB_Data_A2(2) = "/（1）結束/邊緣/極端/提示/郊區/（2）未命中/失敗/"
        ' With no leading slash, the five slashes here give six parts: "斷開", four fields beginning
        ' "離開" and a final empty part. The first gloss is at part 0, and the full-width colon
        ' inside the bracket stays part of the fifth field.
        JpnB_Data_A2(3) = "斷開/離開/離開/離開/離開（例如：裝備）/"
        JpnB_Data_A2(4) = "/在其他地方搜索/"
        JpnB_Data_A2(5) = "/非日本名人/外國人名人/"
        JpnB_Data_A2(6) = "/外部壓力/"
        JpnB_Data_A2(7) = "/周邊/周圍/"
        JpnB_Data_A2(8) = "/外殼/外圍欄/"
        JpnB_Data_A2(9) = "/外匯/"
        JpnB_Data_A2(10) = "/外匯法/"
        JpnB_Data_A2(11) = "/外衣/"
        JpnB_Data_A2(12) = "/表面原因/"
        JpnB_Data_A2(13) = "/外陰炎/"
        JpnB_Data_A2(14) = "/pudenda/外生殖器/"
        JpnB_Data_A2(15) = "/擴展/表示/"
        JpnB_Data_A2(16) = "/邊緣/外緣/"
        JpnB_Data_A2(17) = "/外花園/"
        JpnB_Data_A2(18) = "/外科/"
        JpnB_Data_A2(19) = "/外科醫生/"
        JpnB_Data_A2(20) = "/手術/"
        JpnB_Data_A2(21) = "/進口貨/國外貨幣/"
        JpnB_Data_A2(22) = "/收購外匯/"
        JpnB_Data_A2(23) = "/外幣兌換/"
        JpnB_Data_A2(24) = "/外幣匯率/"
        JpnB_Data_A2(25) = "/外幣債券/"
        JpnB_Data_A2(26) = "/外匯儲備/"
        JpnB_Data_A2(27) = "/外幣存款/"
        ' Five slashes give six parts and four meanings. The first two meanings are the same text
        ' "周長", and the third carries a bracketed note that stays inside its field.
        JpnB_Data_A2(28) = "/周長/周長/外側曲目（在循環或曲線中）/外部工作/"
        ' Neighbouring duplicates such as indices 29 and 30 keep their own positions. Dropping one
        ' would leave a Nothing slot rather than close the gap.
        JpnB_Data_A2(29) = "/遠洋/開闊海域/"
        JpnB_Data_A2(30) = "/遠洋/開闊海域/"
        JpnB_Data_A2(31) = "/物理世界/外部/"
        JpnB_Data_A2(32) = "/物理世界/外部/"
        JpnB_Data_A2(33) = "/（1）外壁（例如城堡）/外部塊（外殼）/（2）輪廓/輪廓/"
        JpnB_Data_A2(34) = "/shell/crust/"
        JpnB_Data_A2(35) = "/外角/外角/"
        JpnB_Data_A2(36) = "/（1）外壁（例如城堡）/外部塊（外殼）/（2）輪廓/輪廓/"
        JpnB_Data_A2(37) = "/輔助組織/"
        JpnB_Data_A2(38) = "/外腿行程/"
        JpnB_Data_A2(39) = "/外部壓力/外來威脅/"
        JpnB_Data_A2(40) = "/外觀/外觀/外觀/"
        JpnB_Data_A2(41) = "/露天/"
        JpnB_Data_A2(42) = "/外部大氣/"
        JpnB_Data_A2(43) = "/空氣浴/"
        JpnB_Data_A2(44) = "/海外客人或客戶/"
        JpnB_Data_A2(45) = "/海外客人或客戶/"
        ' This text starts with the gloss instead of a slash, so Split returns "伊勢的外殿" at part 0
        ' and an empty string at part 1, two parts in all.
        JpnB_Data_A2(46) = "伊勢的外殿/"
        JpnB_Data_A2(47) = "/外部局/"
        JpnB_Data_A2(48) = "/在辦公室外工作/"
        JpnB_Data_A2(49) = "/外國銀行/"
        JpnB_Data_A2(50) = "/外部/外部形式/"
        JpnB_Data_A2(51) = "/外部/向外/"
        JpnB_Data_A2(52) = "/外徑/"
        JpnB_Data_A2(53) = "/外觀/"
        JpnB_Data_A2(54) = "/外觀/"
        JpnB_Data_A2(55) = "/鴿子趾/"
        JpnB_Data_A2(56) = "/外語/"
        JpnB_Data_A2(57) = "/外交/"
        JpnB_Data_A2(58) = "/外交人才/"
        JpnB_Data_A2(59) = "/外交渠道/"
        JpnB_Data_A2(60) = "/外交委員會主任/"
        JpnB_Data_A2(61) = "/文員/上門推銷員/"
        JpnB_Data_A2(62) = "/外交活動/"
        JpnB_Data_A2(63) = "/外交官/"
        JpnB_Data_A2(64) = "/試用外交官/"
        JpnB_Data_A2(65) = "/外交關係/"
        JpnB_Data_A2(66) = "/外交談判/通過外交渠道談判/"
        JpnB_Data_A2(67) = "/外交官/"
        JpnB_Data_A2(68) = "/外交辭令/"
        JpnB_Data_A2(69) = "/對外政策/"
        JpnB_Data_A2(70) = "/外交使團/"
        JpnB_Data_A2(71) = "/外交/"
        JpnB_Data_A2(72) = "/外交豁免權/"
        JpnB_Data_A2(73) = "/外交文件或文件/"
        JpnB_Data_A2(74) = "/外交問題/"
        JpnB_Data_A2(75) = "/外向/"
        JpnB_Data_A2(76) = "/外向/"
        JpnB_Data_A2(77) = "/外觀（房子的）/"
        JpnB_Data_A2(78) = "/大型城市的外部港口/"
        JpnB_Data_A2(79) = "/遠洋船舶/"
        JpnB_Data_A2(80) = "/外部術語/"
        JpnB_Data_A2(81) = "/外護城河/"
        JpnB_Data_A2(82) = "/外國/"
        JpnB_Data_A2(83) = "/外匯/"
        JpnB_Data_A2(84) = "/外匯管理法/"
        JpnB_Data_A2(85) = "/外匯銀行/"
        JpnB_Data_A2(86) = "/授權外匯銀行/"
        JpnB_Data_A2(87) = "/外匯市場/"
        JpnB_Data_A2(88) = "/外匯匯率/"
        JpnB_Data_A2(89) = "/外語/"
        JpnB_Data_A2(90) = "/外國路線/"
        JpnB_Data_A2(91) = "/外國貸款/"
        JpnB_Data_A2(92) = "/外國人/"
        JpnB_Data_A2(93) = "/外國人登記/"
        JpnB_Data_A2(94) = "/外國人登錄證/外國人登錄證/"
        JpnB_Data_A2(95) = "/外國人登錄法/"
        JpnB_Data_A2(96) = "/外國投資者/"
        JpnB_Data_A2(97) = "/外籍員工/"
        JpnB_Data_A2(98) = "/（一群）外國人/"
        JpnB_Data_A2(99) = "/外國製造/"
        JpnB_Data_A2(100) = "/外國稅額減免/"
        JpnB_Data_A2(101) = "/外國投資者/"
        JpnB_Data_A2(102) = "/海外（軍隊）/"
        JpnB_Data_A2(103) = "/外國法律/"
        JpnB_Data_A2(104) = "/外國公司/"
        JpnB_Data_A2(105) = "/來自國外的郵件/"
        JpnB_Data_A2(106) = "/外國郵政匯票/"
        JpnB_Data_A2(107) = "/國外旅行/海外旅行/"
        JpnB_Data_A2(108) = "/外部骨架/"
        JpnB_Data_A2(109) = "/exogamy/"
        JpnB_Data_A2(110) = "/外債/外債/"
        JpnB_Data_A2(111) = "/外部/"
        JpnB_Data_A2(112) = "/外國或進口木材/"
        JpnB_Data_A2(113) = "/非官方歷史/"
        JpnB_Data_A2(114) = "/外語報紙/"
        JpnB_Data_A2(115) = "/外資/"
        JpnB_Data_A2(116) = "/外資集團/外資公司/"
        JpnB_Data_A2(117) = "/引進外資/"
        JpnB_Data_A2(118) = "/外交事務/"
        JpnB_Data_A2(119) = "/字符沒有在Joyo漢字/外國字母或文字/"
        JpnB_Data_A2(120) = "/外語報紙/"
        JpnB_Data_A2(121) = "/外耳/耳甲/"
        JpnB_Data_A2(122) = "/外耳炎/"
        JpnB_Data_A2(123) = "/外耳道（鼻道）/"
        JpnB_Data_A2(124) = "/外國汽車/"
        JpnB_Data_A2(125) = "/明輪船/"
        JpnB_Data_A2(126) = "/國外消費/"
        JpnB_Data_A2(127) = "/外周/"
        JpnB_Data_A2(128) = "/溫柔但堅定/"
        JpnB_Data_A2(129) = "/外出/外出/"
        JpnB_Data_A2(130) = "/外出/外出/"
        JpnB_Data_A2(131) = "/流血的/"
        JpnB_Data_A2(132) = "/安土重遷/"
        JpnB_Data_A2(133) = "/在離開辦公室或離開家時/"
        JpnB_Data_A2(134) = "/外國書籍/"
        JpnB_Data_A2(135) = "/外傷/"
        JpnB_Data_A2(136) = "/創傷性神經官能症/"
        JpnB_Data_A2(137) = "/創傷性癲癇/"
        JpnB_Data_A2(138) = "/創傷體驗/"
        JpnB_Data_A2(139) = "/外商/店外銷售/"
        JpnB_Data_A2(140) = "/店外銷售部門/"
        JpnB_Data_A2(141) = "/外國人的女主人/"
        JpnB_Data_A2(142) = "/（數學）外部場/"
        JpnB_Data_A2(143) = "/外出就餐/"
        JpnB_Data_A2(144) = "/食品服務業/"
        JpnB_Data_A2(145) = "/外部通信/"
        JpnB_Data_A2(146) = "/外國新聞台/"
        JpnB_Data_A2(147) = "/外心中心/外中心/"
        JpnB_Data_A2(148) = "/外國人/"
        JpnB_Data_A2(149) = "/從外國人的角度來看/"
        JpnB_Data_A2(150) = "/外國記者/"
        JpnB_Data_A2(151) = "/外國記者俱樂部/"
        JpnB_Data_A2(152) = "/針對外國人/"
        JpnB_Data_A2(153) = "/外國人/"
        JpnB_Data_A2(154) = "/外籍運動員/"
        JpnB_Data_A2(155) = "/外國軍團/"
        JpnB_Data_A2(156) = "/nave/"
        JpnB_Data_A2(157) = "/母親姓氏/"
        JpnB_Data_A2(158) = "/外國活動/"
        JpnB_Data_A2(159) = "/外生殖器/"
        JpnB_Data_A2(160) = "/產婦親屬/"
        JpnB_Data_A2(161) = "/交叉產品/矢量產品/外部產品/"
        JpnB_Data_A2(162) = "/（geom）circumscription/"
        JpnB_Data_A2(163) = "/外接圓/"
        JpnB_Data_A2(164) = "/外線電話/外線圈/"
        JpnB_Data_A2(165) = "/外祖父/"
        JpnB_Data_A2(166) = "/外婆/"
        JpnB_Data_A2(167) = "/外層/"
        JpnB_Data_A2(168) = "/外交大臣/"
        JpnB_Data_A2(169) = "/建築物或汽車的外部/"
        JpnB_Data_A2(170) = "/外部/外部/外部/"
        JpnB_Data_A2(171) = "/外部/外部/外部/"
        JpnB_Data_A2(172) = "/孫女從一個女兒嫁入另一個家庭/"
        JpnB_Data_A2(173) = "/孫女從一個女兒嫁入另一個家庭/"
        JpnB_Data_A2(174) = "/標題（劇本）/"
        JpnB_Data_A2(175) = "/海外領土/"
        JpnB_Data_A2(176) = "/外部訂單/外包/"
        JpnB_Data_A2(177) = "/外場/"
        JpnB_Data_A2(178) = "/外場/"
        JpnB_Data_A2(179) = "/外敵/"
        JpnB_Data_A2(180) = "/external/outside/"
        JpnB_Data_A2(181) = "/外部地面/"
        JpnB_Data_A2(182) = "/適應（biol）/"
        JpnB_Data_A2(183) = "/apocrypha/"
        JpnB_Data_A2(184) = "/補充傳記/軼事/"
        JpnB_Data_A2(185) = "/外電報/"
        JpnB_Data_A2(186) = "/外套/大衣/斗篷/包裝/"
        JpnB_Data_A2(187) = "/地幔眼睛/"
        JpnB_Data_A2(188) = "/披風/"
        JpnB_Data_A2(189) = "/（客棧）露天浴池/"
        JpnB_Data_A2(190) = "/室外燈/"
        JpnB_Data_A2(191) = "/異端教條/"
        JpnB_Data_A2(192) = "/perisperm/"
        JpnB_Data_A2(193) = "/外燃機/"
        JpnB_Data_A2(194) = "/花費夜間離家/"
        JpnB_Data_A2(195) = "/直銷/"
        ' Indices 196 and 197 hold this same text. Seven slashes give eight parts and six
        ' meanings, with "外殼" appearing as both the fifth and the sixth meaning.
        JpnB_Data_A2(196) = "/投資（在外層意義上）/外皮或層/外皮/船體/外殼/外殼/"
        JpnB_Data_A2(197) = "/投資（在外層意義上）/外皮或層/外皮/船體/外殼/外殼/"
        JpnB_Data_A2(198) = "/外賓/"
        JpnB_Data_A2(199) = "/附在外面/"
        JpnB_Data_A2(200) = "/外部/外部/"
        JpnB_Data_A2(201) = "/外部審計/"
        JpnB_Data_A2(202) = "/體外寄生/"
        JpnB_Data_A2(203) = "/外部經濟/"
        JpnB_Data_A2(204) = "/外部勞動力市場/"
        JpnB_Data_A2(205) = "/外部對象/異物/"
        JpnB_Data_A2(206) = "/外部部門/"
        JpnB_Data_A2(207) = "/外分泌/"
        JpnB_Data_A2(208) = "/外分泌/"
        JpnB_Data_A2(209) = "/聲望/尊重/榮譽/"
        JpnB_Data_A2(210) = "/洋米/"
        JpnB_Data_A2(211) = "/外牆/"
        JpnB_Data_A2(212) = "/走在外面/"
        JpnB_Data_A2(213) = "/外國新聞/外國電報/"
        JpnB_Data_A2(214) = "/看（或轉）其他方式/"
        JpnB_Data_A2(215) = "/外部測量/"
        JpnB_Data_A2(216) = "/外觀/"
        JpnB_Data_A2(217) = "/外護城河（城堡）/"
        JpnB_Data_A2(218) = "/外交事務/"
        JpnB_Data_A2(219) = "/canvasser/"
        JpnB_Data_A2(220) = "/外交部/"
        JpnB_Data_A2(221) = "/外交部長/"
        JpnB_Data_A2(222) = "/外觀/表面/外觀/"
        JpnB_Data_A2(223) = "/外觀/表面/外觀/"
        JpnB_Data_A2(224) = "/外蒙古/"
        JpnB_Data_A2(225) = "/外蒙古/"
        JpnB_Data_A2(226) = "/外場/"
        JpnB_Data_A2(227) = "/外野手/"
        JpnB_Data_A2(228) = "/野外漂白劑/"
        JpnB_Data_A2(229) = "/外部煩惱/"
        JpnB_Data_A2(230) = "/國外旅遊/"
        JpnB_Data_A2(231) = "/間接線/不包括在受歡迎的群體/局外人/室外大名/"
        JpnB_Data_A2(232) = "/非德川大名/"
        JpnB_Data_A2(233) = "/公海/海洋/"
        JpnB_Data_A2(234) = "/遠洋船舶/"
        JpnB_Data_A2(235) = "/外部使用/"
        JpnB_Data_A2(236) = "/外用藥/"
        JpnB_Data_A2(237) = "/進口/門診/"
        JpnB_Data_A2(238) = "/門診/"
        JpnB_Data_A2(239) = "/藉詞/外文詞/"
        JpnB_Data_A2(240) = "/陌生人/來自國外的人/"
        JpnB_Data_A2(241) = "/噪音（干擾）/"
        JpnB_Data_A2(242) = "/外部壓力/"
        JpnB_Data_A2(243) = "/輪輞/槳葉/"
        JpnB_Data_A2(244) = "/火山口的外緣/"
        JpnB_Data_A2(245) = "/明輪船/"
        JpnB_Data_A2(246) = "/在畫廊上演/炫耀/假裝/"
        JpnB_Data_A2(247) = "/一種由米粉/"
        JpnB_Data_A2(248) = "/外行星/"
        JpnB_Data_A2(249) = "/邊境/"
        JpnB_Data_A2(250) = "/走路時指腳向外/"
        JpnB_Data_A2(251) = "/ectoderm/"
        JpnB_Data_A2(252) = "/咳嗽/"
        JpnB_Data_A2(253) = "/劇烈咳嗽/"
        JpnB_Data_A2(254) = "/痙攣性咳嗽/抽搐/"
        JpnB_Data_A2(255) = "/清理喉嚨/咳嗽/"
        JpnB_Data_A2(256) = "/咳/"
        JpnB_Data_A2(257) = "/咳嗽藥或含片/"
        JpnB_Data_A2(258) = "/清理喉嚨/咳嗽/"
        JpnB_Data_A2(259) = "/咳嗽/"
        ' "傷害" occurs as meanings 1, 2 and 4 of this entry, with "邪惡影響" as meaning 3. A reader
        ' that collects distinct meanings ends up with two values from four fields.
        JpnB_Data_A2(260) = "/傷害/傷害/邪惡影響/傷害/"
        JpnB_Data_A2(261) = "/傷害/損害/傷害/殺害/妨礙/"
        JpnB_Data_A2(262) = "/造成傷害（to）/"
        JpnB_Data_A2(263) = "/傷害/傷害/邪惡（影響）/"
        JpnB_Data_A2(264) = "/惡意/"
        JpnB_Data_A2(265) = "/有害動物/"
        JpnB_Data_A2(266) = "/惡意/惡意/"
        JpnB_Data_A2(267) = "/有害昆蟲/有害昆蟲/"
        JpnB_Data_A2(268) = "/害蟲/有害的鳥/"
        JpnB_Data_A2(269) = "/傷害/傷害/惡作劇/毒藥/病毒/"
        JpnB_Data_A2(270) = "/懸崖/"
        JpnB_Data_A2(271) = "/邊緣（例如懸崖，懸崖）/臨界點或時刻/"
        JpnB_Data_A2(272) = "/邊緣（例如懸崖，懸崖）/臨界點或時刻/"
        JpnB_Data_A2(273) = "/路徑沿懸崖/"
        JpnB_Data_A2(274) = "/山體滑坡/"
        JpnB_Data_A2(275) = "/痛惜公共活動的過程/"
        JpnB_Data_A2(276) = "/憤怒或堅定/"
        JpnB_Data_A2(277) = "/遺憾/抱怨/"
        JpnB_Data_A2(278) = "/痛心/感嘆/遺憾/"
        JpnB_Data_A2(279) = "/通常/作為一項規則/"
        JpnB_Data_A2(280) = "/一般/大部分/粗略/"
        JpnB_Data_A2(281) = "/總結/概括/"
        JpnB_Data_A2(282) = "/一般視圖/大綱/"
        JpnB_Data_A2(283) = "/展望/一般情況/"
        JpnB_Data_A2(284) = "/近似/粗略估計/"
        JpnB_Data_A2(285) = "/請求預算撥款/"
        JpnB_Data_A2(286) = "/天花板/"
        JpnB_Data_A2(287) = "/整數/"
        JpnB_Data_A2(288) = "/一般性聲明/大綱/"
        JpnB_Data_A2(289) = "/一般規則或原則/"
        JpnB_Data_A2(290) = "/晝夜節律/"
        JpnB_Data_A2(291) = "/概念/概念/概念/"
        JpnB_Data_A2(292) = "/一般/概念/"
        JpnB_Data_A2(293) = "/概念論/"
        JpnB_Data_A2(294) = "/一般觀點/評論/"
        JpnB_Data_A2(295) = "/大綱/總結/"
        JpnB_Data_A2(296) = "/大綱/總結/要點/簡介/"
        JpnB_Data_A2(297) = "/介紹/大綱/一般評論/"
        JpnB_Data_A2(298) = "/horizo??n/"
        JpnB_Data_A2(299) = "/絕緣體/"
        JpnB_Data_A2(300) = "/蓋/蓋/帽/"
        JpnB_Data_A2(301) = "/蓋/蓋/帽/"
        JpnB_Data_A2(302) = "/也許/可能/"
        JpnB_Data_A2(303) = "/關閉蓋子/"
        JpnB_Data_A2(304) = "/pyxidium/"
        JpnB_Data_A2(305) = "/打開/開始/"
        JpnB_Data_A2(306) = "/概率/"
        JpnB_Data_A2(307) = "/概率/"
        JpnB_Data_A2(308) = "/有蓋陶器或容器/"
        JpnB_Data_A2(309) = "/打開/開始/"
        ' The two dots at the start of the second field are plain characters, because Split reacts
        ' only to "/". The parts are "", "street", "..宿舍" and "".
        JpnB_Data_A2(310) = "/street/..宿舍/"
        JpnB_Data_A2(311) = "/（1）城鎮/（2）街道/公路/"
        JpnB_Data_A2(312) = "/街道/"
        JpnB_Data_A2(313) = "/streetwalker/"
        JpnB_Data_A2(314) = "/街道/"
        JpnB_Data_A2(315) = "/街上轉角處/"
        JpnB_Data_A2(316) = "/（地塊）/"
        JpnB_Data_A2(317) = "/妓女/妓女/街頭遊行者/"
        JpnB_Data_A2(318) = "/街道地圖/"
        JpnB_Data_A2(319) = "/（右翼）宣傳車/"
        JpnB_Data_A2(320) = "/街頭服裝/城鎮服裝/"
        JpnB_Data_A2(321) = "/整個城鎮/"
        JpnB_Data_A2(322) = "/路燈/"
        JpnB_Data_A2(323) = "/路燈/"
        JpnB_Data_A2(324) = "/在街上/"
        JpnB_Data_A2(325) = "/街頭演講/肥皂箱演講/"
        JpnB_Data_A2(326) = "/街頭犯罪/"
        JpnB_Data_A2(327) = "/街邊籌款/"
        JpnB_Data_A2(328) = "/（記錄）人在街頭採訪/"
        JpnB_Data_A2(329) = "/高速公路/"
        JpnB_Data_A2(330) = "/（看）商店和街道/街道上的房屋（商店和房屋）/"
        JpnB_Data_A2(331) = "/（看）商店和街道/街道上的房屋（商店和房屋）/"
        JpnB_Data_A2(332) = "/road/street/avenue/"
        JpnB_Data_A2(333) = "/街道地址/"
        JpnB_Data_A2(334) = "/路邊樹木/"
        JpnB_Data_A2(335) = "/（記錄）人在街頭採訪/"
        JpnB_Data_A2(336) = "/鎮/"
        JpnB_Data_A2(337) = "/所述提案/"
        JpnB_Data_A2(338) = "/相應/回答/來/"
        JpnB_Data_A2(339) = "/有關人員/合格/"
        JpnB_Data_A2(340) = "/深刻/廣泛（知識）/"
        JpnB_Data_A2(341) = "/深刻的知識/"
        JpnB_Data_A2(342) = "/有關事項/所述問題/"
        JpnB_Data_A2(343) = "/盔甲/"
        JpnB_Data_A2(344) = "/一套盔甲/"
        JpnB_Data_A2(345) = "/美式足球/"
        JpnB_Data_A2(346) = "/平板百葉窗/百葉門（窗）/"
        JpnB_Data_A2(347) = "/腰帶蜥蜴/"
        JpnB_Data_A2(348) = "/（死亡）屍體/屍體/"
        JpnB_Data_A2(349) = "/skeleton/"
        ' This is the same text as index 175 of the first explicit batch. A repeat across batches
        ' is still a separate entry in a separate field.
        JpnB_Data_A2(350) = "/海裡/1852m/6080ft/"
        ' The field "香" is a prefix of "香水". A contains test for "香" matches three fields in this
        ' entry, "香水" twice and "香" once. An exact comparison of parts matches only the single
        ' "香".
        JpnB_Data_A2(351) = "/香水/香水/榮譽/香/名利/"
        JpnB_Data_A2(352) = "/青蛙/"
        JpnB_Data_A2(353) = "/青蛙/"
        JpnB_Data_A2(354) = "/有其父必有其子/"
        JpnB_Data_A2(355) = "/毫無作用/"
        JpnB_Data_A2(356) = "/蛙泳/"
        ' The slash after "現在主要是" splits one sentence into two fields. Split returns
        ' "在房子的主梁頂部彎曲的木質支撐，現在主要是" and "裝飾的（形狀喚起一隻張開的青蛙）" as separate parts, and index 360 behaves
        ' the same.
        JpnB_Data_A2(357) = "/在房子的主梁頂部彎曲的木質支撐，現在主要是/裝飾的（形狀喚起一隻張開的青蛙）/"
        JpnB_Data_A2(358) = "/（比賽）越級/"
        JpnB_Data_A2(359) = "/蛙跳/"
        JpnB_Data_A2(360) = "/在房子的主梁頂部彎曲的木質支撐，現在主要是/裝飾的（形狀喚起一隻張開的青蛙）/"
        JpnB_Data_A2(361) = "/樹蛙（蟾蜍）/"
        JpnB_Data_A2(362) = "/圍欄/"
        JpnB_Data_A2(363) = "/偷看/瞥見/"
        JpnB_Data_A2(364) = "/樹籬/"
        JpnB_Data_A2(365) = "/進行（談話）或在籬笆上進行/"
        JpnB_Data_A2(366) = "/查看圍欄/"
        JpnB_Data_A2(367) = "/樹籬/柵欄/"
        JpnB_Data_A2(368) = "/柿子/"
        JpnB_Data_A2(369) = "/（收斂）柿子汁/"
        JpnB_Data_A2(370) = "/紅棕色/黃棕色/"
        JpnB_Data_A2(371) = "/開設新劇院/"
        JpnB_Data_A2(372) = "/掛鉤/引號/"
        JpnB_Data_A2(373) = "/鉤蟲/"
        JpnB_Data_A2(374) = "/鴻溝/"
        JpnB_Data_A2(375) = "/一致性/標準化/"
        JpnB_Data_A2(376) = "/標準化/"
        JpnB_Data_A2(377) = "/時代/"
        JpnB_Data_A2(378) = "/劃時代的/"
        JpnB_Data_A2(379) = "/計劃/計劃/計劃制定/機動/"
        JpnB_Data_A2(380) = "/劃時代的/"
        JpnB_Data_A2(381) = "/清除/清晰/"
        JpnB_Data_A2(382) = "/distinct/clear-cut/"
        JpnB_Data_A2(383) = "/劃界/"
        JpnB_Data_A2(384) = "/輝煌/"
        JpnB_Data_A2(385) = "/輝煌/"
        JpnB_Data_A2(386) = "/嚇唬（一個人）/"
        JpnB_Data_A2(387) = "/輝煌/"
        JpnB_Data_A2(388) = "/輝煌/"
        JpnB_Data_A2(389) = "/極度憤怒/憤怒/"
        ' This exact text is stored at indices 390, 392, 393, 406 and 407 of JpnB_Data_A2. Each is
        ' its own slot, and index 391 between them holds the English "/each/every/" instead.
        JpnB_Data_A2(390) = "/每個/每個/任一/分別/各自/"
        JpnB_Data_A2(391) = "/each/every/"
        JpnB_Data_A2(392) = "/每個/每個/任一/分別/各自/"
        JpnB_Data_A2(393) = "/每個/每個/任一/分別/各自/"
        JpnB_Data_A2(394) = "/個人酌情權/"
        JpnB_Data_A2(395) = "/每個貨架/貨架（實際上）/"
        ' The field "女士們，先生們" has no exclamation mark. It therefore does not equal the first field
        ' of indices 241 and 244 in JpnB_Data_A1, which end with "！".
        JpnB_Data_A2(396) = "/所有人/女士們，先生們/"
        JpnB_Data_A2(397) = "/每份一份/"
        JpnB_Data_A2(398) = "/每一個/"
        JpnB_Data_A2(399) = "/每站/"
        JpnB_Data_A2(400) = "/火車停在每個車站/"
        JpnB_Data_A2(401) = "/每一次/"
        JpnB_Data_A2(402) = "/每一次/"
        JpnB_Data_A2(403) = "/每場/各界/"
        JpnB_Data_A2(404) = "/每場/各界/"
        JpnB_Data_A2(405) = "/每層樓/"
        JpnB_Data_A2(406) = "/每個/每個/任一/分別/各自/"
        JpnB_Data_A2(407) = "/每個/每個/任一/分別/各自/"
        JpnB_Data_A2(408) = "/每個月/"
        JpnB_Data_A2(409) = "/所有縣/"
        JpnB_Data_A2(410) = "/每一個/每個/"
        JpnB_Data_A2(411) = "/每個房子/"
        JpnB_Data_A2(412) = "/每所學校/"
        JpnB_Data_A2(413) = "/每一行/"
        JpnB_Data_A2(414) = "/每件商品/每件商品/"
        JpnB_Data_A2(415) = "/每件商品/每件商品/"
        JpnB_Data_A2(416) = "/每個國家/"
        JpnB_Data_A2(417) = "/每本書（卷或副本）/"
        JpnB_Data_A2(418) = "/每個城市/"
        JpnB_Data_A2(419) = "/每份報紙（雜誌）/"
        JpnB_Data_A2(420) = "/個人/每個/"
        JpnB_Data_A2(421) = "/每間客房/"
        JpnB_Data_A2(422) = "/所有公司/每個公司/"
        JpnB_Data_A2(423) = "/客車/"
        JpnB_Data_A2(424) = "/每種/各種/"
        JpnB_Data_A2(425) = "/職業學校/"
        JpnB_Data_A2(426) = "/每週/"
        JpnB_Data_A2(427) = "/每個地方/各種地方/"
        JpnB_Data_A2(428) = "/每個部/"
        JpnB_Data_A2(429) = "/所有信息/"
        JpnB_Data_A2(430) = "/每個人/"
        JpnB_Data_A2(431) = "/很多男人/很多方式/"
        JpnB_Data_A2(432) = "/每個階層/每個階層/"
        JpnB_Data_A2(433) = "/所有大學/每所大學/"
        JpnB_Data_A2(434) = "/每組/"
        JpnB_Data_A2(435) = "/每個地方/各種地方/"
        JpnB_Data_A2(436) = "/火車幾乎停靠每個車站/"
        JpnB_Data_A2(437) = "/每個商店/"
        JpnB_Data_A2(438) = "/每一方/每個派系/所有教派/"
        JpnB_Data_A2(439) = "/all/every/各種/"
        JpnB_Data_A2(440) = "/每個家族/"
        JpnB_Data_A2(441) = "/所有零件/各種零件/每個部門/"
        JpnB_Data_A2(442) = "/你們所有人（代詞）/"
        JpnB_Data_A2(443) = "/所有階段/"
        JpnB_Data_A2(444) = "/詳細的展覽/"
        JpnB_Data_A2(445) = "/由土方/紅燈區/"
        JpnB_Data_A2(446) = "/淨化/清理/淨化/"
        JpnB_Data_A2(447) = "/expanse/extent/spread/stretch/"
        ' With no leading slash, the eight copies of "擴展" land at parts 0 to 7 and part 8 is
        ' empty, nine parts in all. A meaning count for this entry is eight, and all eight are
        ' equal.
        JpnB_Data_A2(448) = "擴展/擴展/擴展/擴展/擴展/擴展/擴展/擴展/"
        JpnB_Data_A2(449) = "/伸出的手臂/"
        ' Eleven fields each end in a slash, so Split returns twelve parts. Parts 0 to 7 are "擴大",
        ' parts 8 to 10 are "展開" and part 11 is empty.
        JpnB_Data_A2(450) = "擴大/擴大/擴大/擴大/擴大/擴大/擴大/擴大/展開/展開/展開/"
        JpnB_Data_A2(451) = "/散射/散射/"
        JpnB_Data_A2(452) = "/擴散泵/"
        JpnB_Data_A2(453) = "/擴展/"
        JpnB_Data_A2(454) = "/擴音器/擴音器/揚聲器/"
        JpnB_Data_A2(455) = "/擴音器/擴音器/揚聲器/"
        JpnB_Data_A2(456) = "/揚聲器設備/"
        JpnB_Data_A2(457) = "/放大/放大/"
        JpnB_Data_A2(458) = "/廣泛的解釋/"
        JpnB_Data_A2(459) = "/放大鏡/放大鏡/"
        JpnB_Data_A2(460) = "/擴大的或擴大的均衡/"
        JpnB_Data_A2(461) = "/以放大或擴大比例/"
        JpnB_Data_A2(462) = "/打折促銷/"
        JpnB_Data_A2(463) = "/放大率/放大率/"
        JpnB_Data_A2(464) = "/擴展/擴展/放大/退出（ESC）/"
        JpnB_Data_A2(465) = "/延伸/"
        JpnB_Data_A2(466) = "/延期/"
        JpnB_Data_A2(467) = "/放大/膨脹/"
        JpnB_Data_A2(468) = "/擴展/"
        JpnB_Data_A2(469) = "/擴展雙精度/"
        ' The leading space makes this text differ from index 462, "/打折促銷/". An exact comparison
        ' of the two whole strings, or of their middle parts, reports them as different.
        JpnB_Data_A2(470) = "/ 打折促銷/"
        JpnB_Data_A2(471) = "/攪動/攪拌/攪打/"
        JpnB_Data_A2(472) = "/狀態/字符/大小寫/"
        JpnB_Data_A2(473) = "/晉升到更高級別/"
        JpnB_Data_A2(474) = "/遵守規則/"
        JpnB_Data_A2(475) = "/提高標準/"
        JpnB_Data_A2(476) = "/便宜/合理/"
        JpnB_Data_A2(477) = "/降級/降級/"
        JpnB_Data_A2(478) = "/非標準/非凡/特殊/"
        JpnB_Data_A2(479) = "/格言/"
        ' Eight slashes give nine parts and seven meanings. The bracketed "（價格）" stays attached to
        ' "適度性" inside the fifth meaning.
        JpnB_Data_A2(480) = "/形狀/形式/姿勢/適宜性/適度性（價格）/外觀/態度/"
        JpnB_Data_A2(481) = "/有吸引力/好看/時尚/酷/"
        JpnB_Data_A2(482) = "/有吸引力/好看/時尚/酷/"
        JpnB_Data_A2(483) = "/有吸引力/好看/時尚/酷/"
        ' Indices 481 to 487 mix two texts. Indices 481, 482, 483, 485 and 486 hold the
        ' four-meaning "/有吸引力/好看/時尚/酷/", while 484 and 487 hold this entry, so neighbouring slots
        ' do not share one value throughout.
        JpnB_Data_A2(484) = "/unattractive/醜陋/不固定/uncool/"
        JpnB_Data_A2(485) = "/有吸引力/好看/時尚/酷/"
        JpnB_Data_A2(486) = "/有吸引力/好看/時尚/酷/"
        JpnB_Data_A2(487) = "/unattractive/醜陋/不固定/uncool/"
        JpnB_Data_A2(488) = "/質的差異/差距/"
        JpnB_Data_A2(489) = "/格/"
        JpnB_Data_A2(490) = "/晶格缺陷/"
        JpnB_Data_A2(491) = "/格子門/"
        ' The bracket group sits inside the English word, so "check（ed）pattern" is one field and
        ' marks no sense. The entry gives two meanings, that word and "格子".
        JpnB_Data_A2(492) = "/check（ed）pattern/格子/"
        JpnB_Data_A2(493) = "/格子窗/"
        JpnB_Data_A2(494) = "/格子工作/"
        JpnB_Data_A2(495) = "/格子/"
        JpnB_Data_A2(496) = "/晶格常數/"
        JpnB_Data_A2(497) = "/格點/"
        JpnB_Data_A2(498) = "/格子平面/"
        ' Index 499 is the last slot of JpnB_Data_A2, matching the declared upper bound. The field
        ' takes this array only after this assignment, so it never sees a partly filled array
        ' during normal flow.
        JpnB_Data_A2(499) = "/社會地位/"
        ' The field takes the reference to this second batch's array, in the same way as the
        ' assignment after the first batch.
        JpnB_Data_30 = JpnB_Data_A2
        ' This is the third explicit batch of 500 slots, bounded 0 To 499 like the others. Writes
        ' outside that range throw at run time instead of growing the array.
        Dim JpnB_Data_A3(0 To 499) As Object
        ' A new array starts here, so index 0 of JpnB_Data_A3 is unrelated to index 0 of the first
        ' two batches. The same number names a different entry in each field. Because the slots
        ' are Object, code that splits them needs CStr or DirectCast to String first under Option
        ' Strict On.
        JpnB_Data_A3(0) = "/遵守手續/"
        JpnB_Data_A3(1) = "/狀態提升/"
        JpnB_Data_A3(2) = "/特殊/特殊/卓越/"
        JpnB_Data_A3(3) = "/顯著差異/"
        JpnB_Data_A3(4) = "/貴族/端莊/"
        JpnB_Data_A3(5) = "/格子天花板/"
        JpnB_Data_A3(6) = "/手持格鬥/擒拿/混戰/"
        JpnB_Data_A3(7) = "/運動或涉及沒有武器/"
        JpnB_Data_A3(8) = "/衝擊部隊/"
        JpnB_Data_A3(9) = "/存儲/設備和機器的外殼/放入電腦內存/"
        JpnB_Data_A3(10) = "/（飛機）機庫/"
        JpnB_Data_A3(11) = "/評分/分類/分配/評分/"
        JpnB_Data_A3(12) = "/評分/分類/分配/評分/"
        JpnB_Data_A3(13) = "/獲得完美的自然法則知識/"
        JpnB_Data_A3(14) = "/例外/"
        JpnB_Data_A3(15) = "/更換案件/"
        JpnB_Data_A3(16) = "/案例理論/"
        JpnB_Data_A3(17) = "/核/內核/"
        JpnB_Data_A3(18) = "/核保護傘/"
        JpnB_Data_A3(19) = "/核冬季/"
        JpnB_Data_A3(20) = "/核過敏/"
        JpnB_Data_A3(21) = "/核能/"
        JpnB_Data_A3(22) = "/核心俱樂部/"
        JpnB_Data_A3(23) = "/核導彈/"
        JpnB_Data_A3(24) = "/核移植/"
        JpnB_Data_A3(25) = "/核黃疸/"
        JpnB_Data_A3(26) = "/核心家庭/"
        JpnB_Data_A3(27) = "/一個核果/石頭水果/"
        JpnB_Data_A3(28) = "/核發展/"
        JpnB_Data_A3(29) = "/核擴散/"
        JpnB_Data_A3(30) = "/不擴散核武器條約/"
        JpnB_Data_A3(31) = "/核裁軍/"
        JpnB_Data_A3(32) = "/核型/"
        JpnB_Data_A3(33) = "/核災難/"
        JpnB_Data_A3(34) = "/核酸/"
        JpnB_Data_A3(35) = "/核子/"
        ' The abbreviation and the full term are separate fields. Split gives "NMR" and "核磁共振" as
        ' two meanings rather than one paired entry.
        JpnB_Data_A3(36) = "/NMR/核磁共振/"
        JpnB_Data_A3(37) = "/核磁子/"
        JpnB_Data_A3(38) = "/角蛋白/"
        JpnB_Data_A3(39) = "/核（炸彈）測試/"
        JpnB_Data_A3(40) = "/核素/"
        JpnB_Data_A3(41) = "/RNA核仁/"
        JpnB_Data_A3(42) = "/kernel/core/"
        JpnB_Data_A3(43) = "/核力量/核力量/"
        JpnB_Data_A3(44) = "/核戰爭/"
        JpnB_Data_A3(45) = "/核戰略/"
        JpnB_Data_A3(46) = "/核力量/"
        JpnB_Data_A3(47) = "/核相/"
        JpnB_Data_A3(48) = "/核相的交替/"
        JpnB_Data_A3(49) = "/核蛋白/"
        JpnB_Data_A3(50) = "/核彈頭/"
        JpnB_Data_A3(51) = "/原子燃料/"
        JpnB_Data_A3(52) = "/核燃料循環/"
        JpnB_Data_A3(53) = "/核燃料後處理/"
        JpnB_Data_A3(54) = "/核廢料/"
        JpnB_Data_A3(55) = "/徹底廢除核武器/"
        JpnB_Data_A3(56) = "/核武器/"
        JpnB_Data_A3(57) = "/核爆/"
        JpnB_Data_A3(58) = "/核反應/"
        JpnB_Data_A3(59) = "/核反應堆/"
        ' "/核武器/" appears at indices 56, 60 and 65 of JpnB_Data_A3. Each is an independent slot,
        ' so changing one of them leaves the other two as they are.
        JpnB_Data_A3(60) = "/核武器/"
        JpnB_Data_A3(61) = "/核物理/"
        JpnB_Data_A3(62) = "/核裂變/"
        JpnB_Data_A3(63) = "/裂變產物/"
        JpnB_Data_A3(64) = "/核心語法/"
        JpnB_Data_A3(65) = "/核武器/"
        JpnB_Data_A3(66) = "/核試驗/"
        JpnB_Data_A3(67) = "/核武庫/"
        JpnB_Data_A3(68) = "/核儲備/"
        JpnB_Data_A3(69) = "/細胞核的解體/"
        JpnB_Data_A3(70) = "/核防禦/"
        JpnB_Data_A3(71) = "/核膜/"
        JpnB_Data_A3(72) = "/核聚變/"
        JpnB_Data_A3(73) = "/核聚變/"
        JpnB_Data_A3(74) = "/核威懾力量/"
        JpnB_Data_A3(75) = "/核威懾理論/"
        JpnB_Data_A3(76) = "/核力量/"
        ' Five slashes give six parts: "", "殼", "殼", "殼", "糠" and "". The three equal meanings
        ' come first and the different one last.
        JpnB_Data_A3(77) = "/殼/殼/殼/糠/"
        JpnB_Data_A3(78) = "/一個shell/"
        JpnB_Data_A3(79) = "/像牡蠣一樣關閉/退入外殼/"
        JpnB_Data_A3(80) = "/連枷（用於脫粒）/"
        JpnB_Data_A3(81) = "/連枷（用於脫粒）/"
        JpnB_Data_A3(82) = "/殼的頂點/umbo/"
        JpnB_Data_A3(83) = "/cupula/"
        JpnB_Data_A3(84) = "/獲得/獲得/贏得/獲得/"
        JpnB_Data_A3(85) = "/捕獲/捕獲（捕魚）/捕獲/"
        JpnB_Data_A3(86) = "/收購/佔有/"
        JpnB_Data_A3(87) = "/代表計數/"
        JpnB_Data_A3(88) = "/遊戲/戰利品/獎杯/"
        JpnB_Data_A3(89) = "/某些/確定/確定/如果我沒有弄錯/如果我沒有記錯/"
        JpnB_Data_A3(90) = "/某些/確定/確定/如果我沒有弄錯/如果我沒有記錯/"
        JpnB_Data_A3(91) = "/可能是這樣/"
        JpnB_Data_A3(92) = "/可靠的消息來源/"
        JpnB_Data_A3(93) = "/建立（確定）事實/"
        JpnB_Data_A3(94) = "/當然/當然/"
        JpnB_Data_A3(95) = "/確認/認證/探查/"
        JpnB_Data_A3(96) = "/確定/"
        JpnB_Data_A3(97) = "/某些（確定的）證據/"
        JpnB_Data_A3(98) = "/堅定/緊密/可靠/頭腦簡單/穩定/"
        JpnB_Data_A3(99) = "/堅定的性格/穩定的人/"
        JpnB_Data_A3(100) = "/斷言/確認/"
        JpnB_Data_A3(101) = "/堅定/不可動搖/"
        JpnB_Data_A3(102) = "/肯定/堅定/果斷/"
        JpnB_Data_A3(103) = "/公司/"
        JpnB_Data_A3(104) = "/公司/"
        JpnB_Data_A3(105) = "/絕對安全/"
        JpnB_Data_A3(106) = "/不和諧/敵對/"
        JpnB_Data_A3(107) = "/確定性/可靠性/健全性/"
        JpnB_Data_A3(108) = "/肯定/"
        JpnB_Data_A3(109) = "/確定性/"
        JpnB_Data_A3(110) = "/忠誠/"
        JpnB_Data_A3(111) = "/積極的證明/"
        JpnB_Data_A3(112) = "/定罪/信心/"
        JpnB_Data_A3(113) = "/良心囚犯/"
        JpnB_Data_A3(114) = "/建立的理論/"
        JpnB_Data_A3(115) = "/確定/正面/"
        ' The third field opens with two bracket groups. "（2）" is the sense label, and "（數學）"
        ' belongs to the meaning text, so "（2）（數學）定義" is one part.
        JpnB_Data_A3(116) = "/（1）決定/解決/（2）（數學）定義/"
        JpnB_Data_A3(117) = "/固定繳款養老金計劃/"
        JpnB_Data_A3(118) = "/最終報告/最終宣言/"
        JpnB_Data_A3(119) = "/絕對/"
        JpnB_Data_A3(120) = "/固定日期/"
        JpnB_Data_A3(121) = "/最終決定/"
        JpnB_Data_A3(122) = "/固定有息證券/"
        JpnB_Data_A3(123) = "/準確度/"
        JpnB_Data_A3(124) = "/確定答案/"
        JpnB_Data_A3(125) = "/確認/確認/"
        JpnB_Data_A3(126) = "/證書/"
        JpnB_Data_A3(127) = "/向可靠來源學習/"
        JpnB_Data_A3(128) = "/保證/確保/維護/保險/安全/"
        JpnB_Data_A3(129) = "/明確的報告/確認的數據/"
        JpnB_Data_A3(130) = "/堅定承諾/明確承諾/"
        JpnB_Data_A3(131) = "/概率/"
        JpnB_Data_A3(132) = "/隨機模型/"
        JpnB_Data_A3(133) = "/隨機過程/"
        JpnB_Data_A3(134) = "/隨機錯誤/"
        JpnB_Data_A3(135) = "/隨機抽樣/"
        JpnB_Data_A3(136) = "/概率分佈/"
        JpnB_Data_A3(137) = "/隨機變量/隨機變量/"
        JpnB_Data_A3(138) = "/概率密度函數（統計）/"
        JpnB_Data_A3(139) = "/概率論/"
        JpnB_Data_A3(140) = "/建立/"
        JpnB_Data_A3(141) = "/記憶/感覺/體驗/"
        JpnB_Data_A3(142) = "/記住/重新記憶/記憶/"
        JpnB_Data_A3(143) = "/容易學習/"
        JpnB_Data_A3(144) = "/掌握/"
        JpnB_Data_A3(145) = "/備忘錄/筆記/紀念/議定書/"
        JpnB_Data_A3(146) = "/興奮劑/"
        ' Each numbered sense here is its own slash field, so splitting gives three meanings, each
        ' still carrying its "（n）" prefix.
        JpnB_Data_A3(147) = "/（1）喚醒/（2）解除/（3）清醒/"
        JpnB_Data_A3(148) = "/喚醒/喚醒/"
        ' This entry has no leading slash and opens with a bracket group that is not a sense
        ' number. Split gives three parts: "（仍然）激動", "待（仍）困倦" and an empty one.
        JpnB_Data_A3(149) = "（仍然）激動/待（仍）困倦/"
        JpnB_Data_A3(150) = "/在瀕臨醒來/"
        JpnB_Data_A3(151) = "/理解/理解/"
        JpnB_Data_A3(152) = "/正在快速了解/"
        JpnB_Data_A3(153) = "/決議/辭職/準備/準備/"
        JpnB_Data_A3(154) = "/開明的人/"
        JpnB_Data_A3(155) = "/備忘錄/筆記/紀念/議定書/"
        JpnB_Data_A3(156) = "/備忘錄/"
        JpnB_Data_A3(157) = "/清醒/醒來/覺醒/幻滅/"
        JpnB_Data_A3(158) = "/興奮劑/"
        JpnB_Data_A3(159) = "/不確定/可疑/不可靠/"
        JpnB_Data_A3(160) = "/（1）角度/（2）主教（將棋）/"
        JpnB_Data_A3(161) = "/（1）角落（例如桌子，路面）/（2）邊緣/"
        JpnB_Data_A3(162) = "/喇叭/"
        JpnB_Data_A3(163) = "/棘手的/角度/"
        JpnB_Data_A3(164) = "/切成正方形（立方體）/"
        JpnB_Data_A3(165) = "/傾斜/角度/"
        JpnB_Data_A3(166) = "/犧牲一位主教/"
        JpnB_Data_A3(167) = "/圓角/"
        JpnB_Data_A3(168) = "/新娘的頭飾/"
        JpnB_Data_A3(169) = "/角動量（物理）/"
        JpnB_Data_A3(170) = "/角化病/"
        JpnB_Data_A3(171) = "/角加速度/"
        JpnB_Data_A3(172) = "/相撲世界/"
        JpnB_Data_A3(173) = "/相撲世界/"
        JpnB_Data_A3(174) = "/t殼/"
        JpnB_Data_A3(175) = "/有角的青蛙/"
        JpnB_Data_A3(176) = "/棘手的/角度/"
        JpnB_Data_A3(177) = "/平頭/"
        JpnB_Data_A3(178) = "/鬥牛/"
        JpnB_Data_A3(179) = "/角距離/"
        JpnB_Data_A3(180) = "/角距離/"
        JpnB_Data_A3(181) = "/主教（將棋）/"
        JpnB_Data_A3(182) = "/主教（將棋）/"
        JpnB_Data_A3(183) = "/方形紙燈籠/"
        JpnB_Data_A3(184) = "/紅藻/"
        JpnB_Data_A3(185) = "/方糖/"
        JpnB_Data_A3(186) = "/號角雕刻/"
        JpnB_Data_A3(187) = "/方木/"
        JpnB_Data_A3(188) = "/dogfish/"
        JpnB_Data_A3(189) = "/角蛋白/"
        JpnB_Data_A3(190) = "/角質層/"
        JpnB_Data_A3(191) = "/用立方體（可能是矩形）肉或魚製成的燉肉/"
        JpnB_Data_A3(192) = "/奪取主教/"
        JpnB_Data_A3(193) = "/角頻率/"
        JpnB_Data_A3(194) = "/雙行字幕/"
        JpnB_Data_A3(195) = "/金字塔/"
        JpnB_Data_A3(196) = "/截斷的金字塔/"
        JpnB_Data_A3(197) = "/切成立方體/"
        JpnB_Data_A3(198) = "/角度測量/"
        JpnB_Data_A3(199) = "/角速度/"
        JpnB_Data_A3(200) = "/方形袖子/"
        JpnB_Data_A3(201) = "/合併酒店和酒吧/合併後的許可證和酒吧/"
        JpnB_Data_A3(202) = "/男士僵硬的窗扇/"
        JpnB_Data_A3(203) = "/雙桶小桶/"
        JpnB_Data_A3(204) = "/角落地段/"
        JpnB_Data_A3(205) = "/競爭/與/"
        JpnB_Data_A3(206) = "/棱鏡/"
        JpnB_Data_A3(207) = "/方臉/"
        JpnB_Data_A3(208) = "/有角度/過於隆隆/"
        JpnB_Data_A3(209) = "/相撲專家/"
        JpnB_Data_A3(210) = "/喇叭/狩獵號角/"
        JpnB_Data_A3(211) = "/轉角店/"
        JpnB_Data_A3(212) = "/角度/"
        JpnB_Data_A3(213) = "/角度計/"
        JpnB_Data_A3(214) = "/方形手提燈/"
        JpnB_Data_A3(215) = "/不斷爭吵/"
        JpnB_Data_A3(216) = "/製作或休息遊戲/"
        JpnB_Data_A3(217) = "/表皮/"
        JpnB_Data_A3(218) = "/矩形瓶/"
        JpnB_Data_A3(219) = "/角色散/"
        JpnB_Data_A3(220) = "/平方大學蓋帽/"
        JpnB_Data_A3(221) = "/方形托盤/"
        JpnB_Data_A3(222) = "/角膜/"
        JpnB_Data_A3(223) = "/皰疹性角膜炎/"
        JpnB_Data_A3(224) = "/角膜移植/"
        JpnB_Data_A3(225) = "/角膜炎症/"
        JpnB_Data_A3(226) = "/角膜乾燥症/"
        JpnB_Data_A3(227) = "/眼庫/"
        JpnB_Data_A3(228) = "/角膜反射/"
        JpnB_Data_A3(229) = "/有角海雀/"
        JpnB_Data_A3(230) = "/尖銳/粗糙/"
        JpnB_Data_A3(231) = "/棋將游戲與高級玩家玩沒有kaku/"
        JpnB_Data_A3(232) = "/尖銳/粗糙/"
        JpnB_Data_A3(233) = "/尖銳/尖銳/"
        JpnB_Data_A3(234) = "/相撲/"
        JpnB_Data_A3(235) = "/有角的蟾蜍/"
        JpnB_Data_A3(236) = "/出色/明亮/光榮/"
        JpnB_Data_A3(237) = "/出色/明亮/光榮/"
        JpnB_Data_A3(238) = "/輝煌/燦爛/光榮/"
        JpnB_Data_A3(239) = "/出色/明亮/光榮/"
        JpnB_Data_A3(240) = "/出色/明亮/光榮/"
        JpnB_Data_A3(241) = "/輝煌/燦爛/光榮/"
        JpnB_Data_A3(242) = "/極度憤怒/憤怒/"
        JpnB_Data_A3(243) = "/（1）比較/（2）校準/"
        JpnB_Data_A3(244) = "/範圍/"
        JpnB_Data_A3(245) = "/校準/"
        JpnB_Data_A3(246) = "/比較優勢理論/"
        JpnB_Data_A3(247) = "/（罕見）比較/"
        JpnB_Data_A3(248) = "/杜鵑/"
        JpnB_Data_A3(249) = "/淨化/清理/淨化/"
        JpnB_Data_A3(250) = "/內閣大臣/"
        JpnB_Data_A3(251) = "/你的（他）大人/"
        JpnB_Data_A3(252) = "/櫃子外/"
        JpnB_Data_A3(253) = "/內閣會議/"
        JpnB_Data_A3(254) = "/內閣決定/"
        JpnB_Data_A3(255) = "/（內部）內閣/"
        JpnB_Data_A3(256) = "/內閣部長/"
        JpnB_Data_A3(257) = "/內閣部長/"
        JpnB_Data_A3(258) = "/內閣級/"
        ' Six slashes give seven parts, with five English meanings between the two empty end
        ' parts: distance, interval, gap, difference and estrangement.
        JpnB_Data_A3(259) = "/distance/interval/gap/difference/estrangement/"
        JpnB_Data_A3(260) = "/遠處/"
        JpnB_Data_A3(261) = "/分區/區別/"
        JpnB_Data_A3(262) = "/被關閉/分離/隔離/"
        JpnB_Data_A3(263) = "/保留/有保留/"
        ' The longest field in this batch contains no slash, so it comes back as one part despite
        ' its brackets and comma. "發癢，不能刮擦" after it is the second meaning of the entry.
        JpnB_Data_A3(264) = "/會感到沮喪，因為某些東西不如人所希望的那樣（就像人不能從鞋子外面刮傷癢）/發癢，不能刮擦/"
        JpnB_Data_A3(265) = "/每隔一個月/每隔一個月/"
        JpnB_Data_A3(266) = "/雙月刊/"
        JpnB_Data_A3(267) = "/每隔一周/"
        JpnB_Data_A3(268) = "/以前的年齡/"
        JpnB_Data_A3(269) = "/與兩極分開/"
        JpnB_Data_A3(270) = "/返祖現象/"
        JpnB_Data_A3(271) = "/隔離/分離/"
        JpnB_Data_A3(272) = "/每個另一天/"
        JpnB_Data_A3(273) = "/每半年/每隔一年/每隔一年/"
        JpnB_Data_A3(274) = "/障壁/"
        JpnB_Data_A3(275) = "/分區/隔膜/"
        JpnB_Data_A3(276) = "/隔膜過程/"
        JpnB_Data_A3(277) = "/隔離/隔離/"
        JpnB_Data_A3(278) = "/隔離理論/"
        JpnB_Data_A3(279) = "/隔離病房/"
        JpnB_Data_A3(280) = "/隔離病房/"
        JpnB_Data_A3(281) = "/隔離順序/"
        JpnB_Data_A3(282) = "/皮革/"
        ' The text repeats an entry in the literal at the top of this method word for word. The
        ' two copies are independent strings at unrelated positions, and editing one leaves the
        ' other unchanged.
        JpnB_Data_A3(283) = "/（1）更新/（2）舉行儀式/正式/（3）輪流換屆/"
        JpnB_Data_A3(284) = "/皮具/"
        JpnB_Data_A3(285) = "/皮靴/"
        JpnB_Data_A3(286) = "/皮革工藝/"
        JpnB_Data_A3(287) = "/皮質/皮革/"
        JpnB_Data_A3(288) = "/皮手套/"
        JpnB_Data_A3(289) = "/改革/創新/"
        JpnB_Data_A3(290) = "/自由主義的/"
        JpnB_Data_A3(291) = "/進步主義/"
        JpnB_Data_A3(292) = "/進步或改革政黨/"
        JpnB_Data_A3(293) = "/自由主義的/"
        JpnB_Data_A3(294) = "/改革派小組/"
        JpnB_Data_A3(295) = "/皮具（產品）/"
        JpnB_Data_A3(296) = "/皮革裝訂/皮革裝訂/"
        JpnB_Data_A3(297) = "/皮帶/"
        JpnB_Data_A3(298) = "/皮革包/"
        JpnB_Data_A3(299) = "/皮革覆蓋/"
        JpnB_Data_A3(300) = "/皮革覆蓋/皮革裝訂/"
        JpnB_Data_A3(301) = "/皮革覆蓋或綁定/"
        JpnB_Data_A3(302) = "/皮革錶帶/"
        JpnB_Data_A3(303) = "/革命/"
        JpnB_Data_A3(304) = "/革命運動/"
        JpnB_Data_A3(305) = "/革命性/"
        JpnB_Data_A3(306) = "/革命歌曲/"
        JpnB_Data_A3(307) = "/革命軍隊/"
        JpnB_Data_A3(308) = "/革命氣質的男人/"
        JpnB_Data_A3(309) = "/革命性（例如技術）/"
        JpnB_Data_A3(310) = "/革命委員會/"
        JpnB_Data_A3(311) = "/用紙，樹皮或皮膚包裹的籃子/"
        JpnB_Data_A3(312) = "/學習/獎學金/博學/知識/"
        JpnB_Data_A3(313) = "/學習/接受教育/"
        JpnB_Data_A3(314) = "/學習自由/"
        JpnB_Data_A3(315) = "/學習/學習/"
        JpnB_Data_A3(316) = "/教育機構/"
        JpnB_Data_A3(317) = "/學校/"
        JpnB_Data_A3(318) = "/學校/"
        JpnB_Data_A3(319) = "/收集信息/收集知識/"
        JpnB_Data_A3(320) = "/學習（深入）/學習/在/"
        JpnB_Data_A3(321) = "/詳盡地研究/"
        JpnB_Data_A3(322) = "/追求知識（學習）/"
        JpnB_Data_A3(323) = "/（大學）學位/"
        JpnB_Data_A3(324) = "/頒發學位/"
        JpnB_Data_A3(325) = "/論文/"
        JpnB_Data_A3(326) = "/學院/學院/"
        JpnB_Data_A3(327) = "/學院/校園/"
        JpnB_Data_A3(328) = "/學校節/"
        JpnB_Data_A3(329) = "/學院（大學）鎮/"
        JpnB_Data_A3(330) = "/校園糾紛/校園紛爭/"
        JpnB_Data_A3(331) = "/研究科目/課程學習/"
        JpnB_Data_A3(332) = "/學術科目考試/"
        JpnB_Data_A3(333) = "/課/學校工作/"
        JpnB_Data_A3(334) = "/科學學會/學術會議/"
        JpnB_Data_A3(335) = "/學術界或科學界/"
        JpnB_Data_A3(336) = "/校外/校外/"
        JpnB_Data_A3(337) = "/學生折扣/"
        JpnB_Data_A3(338) = "/學生折扣/"
        JpnB_Data_A3(339) = "/院長/"
        JpnB_Data_A3(340) = "/學期（學校）/"
        JpnB_Data_A3(341) = "/期末/"
        JpnB_Data_A3(342) = "/學者/學生/"
        JpnB_Data_A3(343) = "/學校/學術/"
        JpnB_Data_A3(344) = "/在學校/"
        JpnB_Data_A3(345) = "/班級代表/"
        JpnB_Data_A3(346) = "/暫時關閉課程/"
        JpnB_Data_A3(347) = "/研究會/"
        JpnB_Data_A3(348) = "/學習/功課/課業/"
        JpnB_Data_A3(349) = "/學校成績/學業成績/"
        JpnB_Data_A3(350) = "/學區（區）/"
        JpnB_Data_A3(351) = "/我學過的朋友/"
        JpnB_Data_A3(352) = "/藝術與科學/文科/"
        JpnB_Data_A3(353) = "/館長（例如博物館）/"
        JpnB_Data_A3(354) = "/學校藝術節/"
        JpnB_Data_A3(355) = "/文科學院/教師學院/"
        JpnB_Data_A3(356) = "/學校/"
        JpnB_Data_A3(357) = "/放學後/"
        JpnB_Data_A3(358) = "/談論學校事務/談論學校/"
        JpnB_Data_A3(359) = "/學校財產/"
        JpnB_Data_A3(360) = "/上學/"
        JpnB_Data_A3(361) = "/校醫/"
        JpnB_Data_A3(362) = "/學校午餐/"
        JpnB_Data_A3(363) = "/學校或正規教育/"
        JpnB_Data_A3(364) = "/學校教育法/"
        JpnB_Data_A3(365) = "/學校分組系統/"
        JpnB_Data_A3(366) = "/學校活動/"
        JpnB_Data_A3(367) = "/學校用紙/"
        JpnB_Data_A3(368) = "/校園生活/"
        JpnB_Data_A3(369) = "/學校健康/"
        JpnB_Data_A3(370) = "/（合法）註冊的教育機構/"
        JpnB_Data_A3(371) = "/學校必需品（用品）/"
        JpnB_Data_A3(372) = "/學術能力/"
        JpnB_Data_A3(373) = "/學校節/"
        JpnB_Data_A3(374) = "/跨學科/"
        JpnB_Data_A3(375) = "/跨學科/"
        JpnB_Data_A3(376) = "/學習參考書/學習輔助書/"
        JpnB_Data_A3(377) = "/大學畢業/"
        JpnB_Data_A3(378) = "/日本學院/"
        JpnB_Data_A3(379) = "/日本奧斯卡獎/"
        JpnB_Data_A3(380) = "/學費/教育基金/"
        JpnB_Data_A3(381) = "/教育養老保險/"
        JpnB_Data_A3(382) = "/教育事務/"
        JpnB_Data_A3(383) = "/獎學金/科學素養/"
        JpnB_Data_A3(384) = "/學習和經驗/"
        JpnB_Data_A3(385) = "/校舍）/"
        JpnB_Data_A3(386) = "/學者/"
        JpnB_Data_A3(387) = "/迂腐/承擔學者的風度/"
        JpnB_Data_A3(388) = "/很像一個學者/"
        JpnB_Data_A3(389) = "/學術彎曲的心靈/"
        JpnB_Data_A3(390) = "/學術彎曲的心靈/"
        JpnB_Data_A3(391) = "/學習/學習/"
        JpnB_Data_A3(392) = "/學習/學習/"
        JpnB_Data_A3(393) = "/寫字桌/"
        JpnB_Data_A3(394) = "/學習參考書/學習輔助書/"
        JpnB_Data_A3(395) = "/政府課程（課程）指南/"
        JpnB_Data_A3(396) = "/學習者詞典/"
        JpnB_Data_A3(397) = "/學者/學生/"
        JpnB_Data_A3(398) = "/私人夜校/輔導學校（數學，英語等）/"
        JpnB_Data_A3(399) = "/學習障礙/"
        JpnB_Data_A3(400) = "/學習能力/"
        JpnB_Data_A3(401) = "/教程/"
        JpnB_Data_A3(402) = "/教程幫助/"
        JpnB_Data_A3(403) = "/學習理論/"
        JpnB_Data_A3(404) = "/科學/學習/獎學金/"
        JpnB_Data_A3(405) = "/日本科學理事會/"
        JpnB_Data_A3(406) = "/學習（科學）期刊/"
        JpnB_Data_A3(407) = "/學會/學會機構（社會）/"
        JpnB_Data_A3(408) = "/技術術語/"
        JpnB_Data_A3(409) = "/專著/專著/研究/"
        JpnB_Data_A3(410) = "/獎學金/學習/知識/"
        JpnB_Data_A3(411) = "/教育或學校系統/"
        JpnB_Data_A3(412) = "/學生/"
        JpnB_Data_A3(413) = "/學生運動/"
        JpnB_Data_A3(414) = "/學生事務辦公室/"
        JpnB_Data_A3(415) = "/學生折扣/"
        JpnB_Data_A3(416) = "/學生日/"
        JpnB_Data_A3(417) = "/學生團體/學生會/"
        JpnB_Data_A3(418) = "/學生卡/"
        JpnB_Data_A3(419) = "/學生（大學）生活/"
        JpnB_Data_A3(420) = "/學生/"
        JpnB_Data_A3(421) = "/校服/"
        JpnB_Data_A3(422) = "/退化的學生/"
        JpnB_Data_A3(423) = "/學校帽/"
        JpnB_Data_A3(424) = "/學生宿舍/"
        JpnB_Data_A3(425) = "/學校註冊/"
        JpnB_Data_A3(426) = "/學校註冊/"
        JpnB_Data_A3(427) = "/學校成績/成績/"
        JpnB_Data_A3(428) = "/理論/"
        JpnB_Data_A3(429) = "/學習神父追求他的研究/"
        JpnB_Data_A3(430) = "/學校/"
        JpnB_Data_A3(431) = "/學校規章/"
        JpnB_Data_A3(432) = "/大學畢業生/"
        JpnB_Data_A3(433) = "/大學校長/"
        JpnB_Data_A3(434) = "/擔任校長/"
        JpnB_Data_A3(435) = "/學生/追隨者/學生和學生/"
        JpnB_Data_A3(436) = "/學童/學生/"
        JpnB_Data_A3(437) = "/關心學校時間以外的學童/"
        JpnB_Data_A3(438) = "/學習和美德/"
        JpnB_Data_A3(439) = "/在學校/"
        JpnB_Data_A3(440) = "/學校/年級/學校/"
        JpnB_Data_A3(441) = "/學年結束/"
        JpnB_Data_A3(442) = "/學校/教派/"
        JpnB_Data_A3(443) = "/母校派系/舊派領帶/"
        JpnB_Data_A3(444) = "/學費/學費/"
        JpnB_Data_A3(445) = "/學術中心/"
        JpnB_Data_A3(446) = "/大學部門/本科/"
        JpnB_Data_A3(447) = "/大學本科/"
        JpnB_Data_A3(448) = "/院長/"
        JpnB_Data_A3(449) = "/學術傳統/學術思想學派/學習方法/"
        JpnB_Data_A3(450) = "/學術公報/學校公報/"
        JpnB_Data_A3(451) = "/學校帽/"
        JpnB_Data_A3(452) = "/在職學生/"
        JpnB_Data_A3(453) = "/學校事務/"
        JpnB_Data_A3(454) = "/技術名稱（通常是國際認可的拉丁文，科學名或林奈名的植物和動物）/"
        JpnB_Data_A3(455) = "/獎學金/學習/學習/"
        JpnB_Data_A3(456) = "/在學習/"
        JpnB_Data_A3(457) = "/鼓勵學習/"
        JpnB_Data_A3(458) = "/學者/學生/"
        JpnB_Data_A3(459) = "/將自己的知識應用於實際應用/"
        JpnB_Data_A3(460) = "/將自己的學習付諸實踐/"
        JpnB_Data_A3(461) = "/學術/"
        JpnB_Data_A3(462) = "/學校的朋友/"
        JpnB_Data_A3(463) = "/學生會/校友會/"
        JpnB_Data_A3(464) = "/學習用品/"
        JpnB_Data_A3(465) = "/學術原理/科學原理/"
        JpnB_Data_A3(466) = "/學生宿舍/宿舍（例如工廠工人）/"
        JpnB_Data_A3(467) = "/獎學金/知識/文學能力/"
        JpnB_Data_A3(468) = "/學齡/"
        JpnB_Data_A3(469) = "/適齡兒童/"
        JpnB_Data_A3(470) = "/學術背景/"
        JpnB_Data_A3(471) = "/強調教育/"
        ' Each sense here is a single field. The split gives four parts, "", "（1）峰值", "（2）山峰" and
        ' "", and each label begins its own part.
        JpnB_Data_A3(472) = "/（1）峰值/（2）山峰/"
        JpnB_Data_A3(473) = "/登山/登山/"
        JpnB_Data_A3(474) = "/岳父/"
        JpnB_Data_A3(475) = "/登山俱樂部/"
        JpnB_Data_A3(476) = "/富士山/"
        JpnB_Data_A3(477) = "/舒適/緩解/"
        JpnB_Data_A3(478) = "/舒適/容易/"
        JpnB_Data_A3(479) = "/愉快/有趣/"
        JpnB_Data_A3(480) = "/開心（甜蜜）記憶/"
        JpnB_Data_A3(481) = "/開心/開朗/愉快/"
        JpnB_Data_A3(482) = "/享受/樂趣/"
        JpnB_Data_A3(483) = "/期待某事/"
        JpnB_Data_A3(484) = "/享受自己/"
        JpnB_Data_A3(485) = "/能夠享受/"
        JpnB_Data_A3(486) = "/（1）愉快/（2）隨和/簡單生活/"
        JpnB_Data_A3(487) = "/住在舒適/"
        JpnB_Data_A3(488) = "/享受自己/"
        JpnB_Data_A3(489) = "/bandsman/"
        JpnB_Data_A3(490) = "/舒適的退休/"
        JpnB_Data_A3(491) = "/樂園/天堂/"
        JpnB_Data_A3(492) = "/更衣室/綠色房間/後台/"
        JpnB_Data_A3(493) = "/shoptalk/外人難以理解的事項/"
        JpnB_Data_A3(494) = "/內幕/保密談話/"
        JpnB_Data_A3(495) = "/音符/"
        JpnB_Data_A3(496) = "/音樂世界/"
        JpnB_Data_A3(497) = "/舒適/容易/"
        JpnB_Data_A3(498) = "/樂觀/"
        ' Indices 498 and 499 hold equal text. Index 499 is the top of the declared range, so this
        ' is the last write into JpnB_Data_A3 before the field takes the array.
        JpnB_Data_A3(499) = "/樂觀/"
        ' The last of the four fields for this slice is set here. After this line all four hold
        ' fully populated arrays.
        JpnB_Data_30_2 = JpnB_Data_A3
        ' This call comes after every assignment, so SetJpnBData_16 and everything it runs see all
        ' four fields of this slice already filled. Moving it above any assignment would run the
        ' next loading step while that field still holds whatever it held before.
        Call SetJpnBData_16()
    End Sub
End Module

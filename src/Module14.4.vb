' Fills two module-level lists of fixed Chinese phrases, grouped by length: eight-character
' strings go to Ch8 and nine-character strings to Ch9. Each list is built in a local array and
' then assigned whole. SetCh4 calls SetCh5 at its end, so one call to SetCh4 fills both lists.
Partial Module Module14

    Public Sub SetCh4()


        ' The declared bound is the last index, so 56 gives 57 slots (0 to 56); a new entry needs
        ' a higher bound.
        Dim Ch8Temp(56) As Object
        Ch8Temp(0) = "不透明縮微複制品"
        Ch8Temp(1) = "不經一事不長一智"
        Ch8Temp(2) = "中國工商專科學校"
        Ch8Temp(3) = "中國海事專科學校"
        Ch8Temp(4) = "中華工業專科學校"
        Ch8Temp(5) = "元培醫事技術學校"
        Ch8Temp(6) = "太平洋文化基金會"
        Ch8Temp(7) = "世界新聞專科學校"
        Ch8Temp(8) = "四海工業專科學校"
        Ch8Temp(9) = "生死有命富貴在天"
        Ch8Temp(10) = "如人飲水冷暖自知"
        Ch8Temp(11) = "江山易改本性難移"
        Ch8Temp(12) = "老吾老以及人之老"
        Ch8Temp(13) = "行不改姓坐不改名"
        Ch8Temp(14) = "亞東工業專科學校"
        Ch8Temp(15) = "來者不善善者不來"
        Ch8Temp(16) = "兩虎相鬥必有一傷"
        Ch8Temp(17) = "放下屠刀立地成佛"
        Ch8Temp(18) = "明志工業專科學校"
        Ch8Temp(19) = "明槍易躲暗箭難防"
        Ch8Temp(20) = "東南工業專科學校"
        Ch8Temp(21) = "法律之前人人平等"
        Ch8Temp(22) = "知其不可為而為之"
        Ch8Temp(23) = "空軍通信電子學校"
        Ch8Temp(24) = "阿拉伯聯合大公國"
        Ch8Temp(25) = "阿拉伯聯合酋長國"
        Ch8Temp(26) = "致理商業專科學校"
        Ch8Temp(27) = "重賞之下必有勇夫"
        Ch8Temp(28) = "乘興而往敗興而歸"
        Ch8Temp(29) = "家事商業職業學校"
        Ch8Temp(30) = "差之毫厘失之千里"
        Ch8Temp(31) = "弱水三千只取一瓢"
        Ch8Temp(32) = "振興醫療復健中心"
        Ch8Temp(33) = "海事水產職業學校"
        Ch8Temp(34) = "商船海事職業學校"

        Ch8Temp(35) = "欲加之罪何患無辭"
        Ch8Temp(36) = "淡水工商管理專校"
        Ch8Temp(37) = "魚與熊掌不可兼得"
        Ch8Temp(38) = "華夏工業專科學校"
        Ch8Temp(39) = "塞翁失馬焉知非福"
        Ch8Temp(40) = "新埔工業專科學校"
        Ch8Temp(41) = "過街老鼠人人喊打"
        Ch8Temp(42) = "疑則勿用用則勿疑"

        Ch8Temp(43) = "臺北工業專科學校"
        Ch8Temp(44) = "臺北市立師範學校"
        Ch8Temp(45) = "臺北護理專科學校"
        Ch8Temp(46) = "臺灣工業技術學院"
        Ch8Temp(47) = "臺灣汽車客運公司"
        Ch8Temp(48) = "臺灣藝術專科學校"
        Ch8Temp(49) = "德明商業專科學校"
        Ch8Temp(50) = "餓死事小失節事大"
        Ch8Temp(51) = "靜宜女子文理學院"
        Ch8Temp(52) = "羅馬不是一天造成"
        Ch8Temp(53) = "護理助產職業學校"
        Ch8Temp(54) = "讀萬卷書行萬里路"
        Ch8Temp(55) = "鷸蚌相爭漁翁得利"
        Ch8Temp(56) = "幼吾幼以及人之幼"
        ' Ch8 is replaced only once the array is fully filled.
        Ch8 = Ch8Temp

        ' SetCh5 runs only after Ch8 is set; calling SetCh5 alone fills just Ch9.
        SetCh5()

    End Sub


    Public Sub SetCh5()

        ' Bound 3 gives four slots; the full-width comma counts as one of the nine characters.
        Dim Ch9Temp(3) As Object
        Ch9Temp(0) = "一波未平，一波又起"
        Ch9Temp(1) = "一個願打，一個願挨"
        Ch9Temp(2) = "天下沒有白吃的午餐"
        Ch9Temp(3) = "臺灣大學附屬醫學院"
        Ch9 = Ch9Temp

    End Sub

End Module

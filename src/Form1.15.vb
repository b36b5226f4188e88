' Fills fields DATALESS1 through DATALESS200 with fixed Object arrays of one-character strings.
' Each array groups Chinese characters that share a Mandarin reading, and some also hold the
' matching Zhuyin letter. SetAtrLess1 only assigns: it reads no state and branches nowhere. Each
' call replaces all 200 references with newly built arrays, so readers of these fields see
' whatever the last call stored. The fields run through vowel-initial syllables first, then
' ㄅ-initial groups from DATALESS128, then ㄆ-initial groups from DATALESS185.
Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The method is 200 straight assignments with no input, so nothing here can fail on bad data.
    ''' Afterwards each DATALESSn refers to a new array, while any reference a caller kept from an
    ''' earlier call still points at the old array.
    ''' </summary>
    Sub SetAtrLess1()
        ' Elements are typed Object although each holds a one-character String, so readers must
        ' cast or compare them as strings. Indexing is zero-based: DATALESS1(0) is 阿 and
        ' DATALESS1(2) is the Zhuyin letter ㄚ, giving an upper bound of 2.
        Me.DATALESS1 = New Object() {"阿", "啊", "ㄚ"}
        Me.DATALESS2 = New Object() {"喔", "ㄛ"}
        ' 阿 appears here as well as in DATALESS1, DATALESS38 and DATALESS95, so the arrays are not
        ' disjoint. A search for one character across all fields can match several arrays, and
        ' which match comes first depends on the order the fields are searched.
        Me.DATALESS3 = New Object() {"阿", "ㄜ"}
        ' This array, like DATALESS6 and DATALESS12, holds only a Zhuyin letter and no character.
        ' The smallest arrays therefore have a single element at index 0, and none of the 200 is
        ' empty.
        Me.DATALESS4 = New Object() {"ㄝ"}
        Me.DATALESS5 = New Object() {"挨", "哀", "埃", "唉", "哎", "ㄞ"}
        Me.DATALESS6 = New Object() {"ㄟ"}
        Me.DATALESS7 = New Object() {"凹", "ㄠ"}
        Me.DATALESS8 = New Object() {"歐", "嘔", "ㄡ"}
        Me.DATALESS9 = New Object() {"安", "鞍", "庵", "諳", "氨", "ㄢ"}
        Me.DATALESS10 = New Object() {"恩", "嗯", "ㄣ"}
        Me.DATALESS11 = New Object() {"骯", "ㄤ"}
        Me.DATALESS12 = New Object() {"ㄥ"}
        ' ㄦ is the first element here, whereas DATALESS1 puts ㄚ last. The Zhuyin letter has no
        ' fixed position within an array, so code cannot locate it by index alone.
        Me.DATALESS13 = New Object() {"ㄦ", "兒"}
        ' Nine elements sit at indices 0 to 8, with the Zhuyin letter ㄧ at index 8, so
        ' UBound(DATALESS14) is 8.
        Me.DATALESS14 = New Object() {"一", "壹", "衣", "依", "醫", "伊", "漪", "咿", "ㄧ"}
        Me.DATALESS15 = New Object() {"呀", "壓", "鴉", "鴨", "押", "丫"}
        Me.DATALESS16 = New Object() {"唷"}
        Me.DATALESS17 = New Object() {"耶", "噎"}
        Me.DATALESS18 = New Object() {"要", "腰", "夭", "妖", "邀", "么", "吆", "喲"}
        Me.DATALESS19 = New Object() {"優", "憂", "幽", "悠", "攸"}
        ' 燕 and 厭 appear again in DATALESS110, and 咽 in DATALESS107, so one character can belong
        ' to groups far apart in the numbering.
        Me.DATALESS20 = New Object() {"煙", "焉", "淹", "醃", "咽", "胭", "奄", "湮", "菸", "嫣", "燕", "閹", "厭"}
        Me.DATALESS21 = New Object() {"因", "音", "陰", "姻", "殷", "茵"}
        Me.DATALESS22 = New Object() {"央", "殃"}
        Me.DATALESS23 = New Object() {"應", "英", "鷹", "嬰", "鶯", "櫻", "鸚"}
        Me.DATALESS24 = New Object() {"屋", "烏", "污", "汙", "圬", "誣", "嗚", "巫", "ㄨ"}
        Me.DATALESS25 = New Object() {"哇", "蛙", "挖", "窪"}
        Me.DATALESS26 = New Object() {"窩", "倭", "渦"}
        Me.DATALESS27 = New Object() {"歪"}
        Me.DATALESS28 = New Object() {"威", "崴", "偎"}
        Me.DATALESS29 = New Object() {"灣", "彎"}
        Me.DATALESS30 = New Object() {"溫", "瘟"}
        Me.DATALESS31 = New Object() {"汪"}
        Me.DATALESS32 = New Object() {"翁", "嗡"}
        Me.DATALESS33 = New Object() {"淤", "迂", "瘀", "ㄩ"}
        Me.DATALESS34 = New Object() {"約", "曰"}
        Me.DATALESS35 = New Object() {"冤", "淵", "鴛", "鳶"}
        Me.DATALESS36 = New Object() {"暈"}
        Me.DATALESS37 = New Object() {"傭", "庸", "雍", "擁"}
        ' DATALESS38 starts again with 啊 and 阿, the same characters that open DATALESS1, but in
        ' the reverse order. A lookup that returns a position within the array gets different
        ' indices for the same character in the two fields.
        Me.DATALESS38 = New Object() {"啊", "阿"}
        Me.DATALESS39 = New Object() {"哦"}
        Me.DATALESS40 = New Object() {"額", "訛", "鵝", "娥", "蛾", "峨"}
        Me.DATALESS41 = New Object() {"捱", "皚"}
        Me.DATALESS42 = New Object() {"熬", "敖", "遨", "螯"}
        Me.DATALESS43 = New Object() {"吽"}
        Me.DATALESS44 = New Object() {"雸", "玵", "啽"}
        Me.DATALESS45 = New Object() {"昂", "卬"}
        Me.DATALESS46 = New Object() {"兒", "而"}
        Me.DATALESS47 = New Object() {"遺", "疑", "移", "宜", "怡", "姨", "儀", "夷", "誼", "胰", "咦"}
        Me.DATALESS48 = New Object() {"牙", "芽", "涯"}
        Me.DATALESS49 = New Object() {"爺", "耶", "椰"}
        Me.DATALESS50 = New Object() {"崖", "睚", "啀", "娾"}
        Me.DATALESS51 = New Object() {"搖", "謠", "遙", "瑤", "淆"}
        Me.DATALESS52 = New Object() {"由", "游", "遊", "尤", "油", "郵", "猶"}
        Me.DATALESS53 = New Object() {"研", "言", "顏", "嚴", "延", "沿", "炎", "癌", "鹽", "岩", "筵", "閻"}
        Me.DATALESS54 = New Object() {"銀", "吟", "寅", "淫", "齦"}
        Me.DATALESS55 = New Object() {"楊", "陽", "揚", "洋", "羊", "佯", "烊", "瘍"}
        Me.DATALESS56 = New Object() {"營", "迎", "蠅", "螢", "贏", "盈", "瑩", "縈"}
        Me.DATALESS57 = New Object() {"無", "吳", "吾", "梧", "巫", "蜈", "誣", "毋"}
        Me.DATALESS58 = New Object() {"娃"}
        Me.DATALESS59 = New Object() {"為", "圍", "微", "危", "唯", "維", "惟", "違", "韋", "薇"}
        Me.DATALESS60 = New Object() {"完", "玩", "頑", "丸"}
        Me.DATALESS61 = New Object() {"文", "聞", "紋", "蚊", "玟", "雯"}
        Me.DATALESS62 = New Object() {"王", "亡"}
        Me.DATALESS63 = New Object() {"於", "愉", "魚", "娛", "餘", "于", "漁", "予", "愚", "余", "竽", "俞", "妤"}
        Me.DATALESS64 = New Object() {"原", "元", "員", "園", "圓", "緣", "源", "援", "媛", "袁", "猿", "轅"}
        Me.DATALESS65 = New Object() {"雲", "云", "勻", "昀", "耘", "芸", "紜"}
        ' DATALESS66 consists only of 傭, which DATALESS37 also holds. Its single element
        ' duplicates an entry of another array rather than adding a new character.
        Me.DATALESS66 = New Object() {"傭"}
        Me.DATALESS67 = New Object() {"矮", "藹", "靄"}
        Me.DATALESS68 = New Object() {"襖", "媼", "芺", "镺"}
        Me.DATALESS69 = New Object() {"偶", "藕", "嘔", "耦"}
        Me.DATALESS70 = New Object() {"俺", "唵", "晻", "堷"}
        Me.DATALESS71 = New Object() {"軮"}
        Me.DATALESS72 = New Object() {"爾", "耳", "餌"}
        Me.DATALESS73 = New Object() {"以", "已", "乙", "倚", "椅", "矣", "蟻"}
        Me.DATALESS74 = New Object() {"亞", "啞", "雅"}
        Me.DATALESS75 = New Object() {"也", "野", "冶"}
        Me.DATALESS76 = New Object() {"咬", "窈", "舀", "夭"}
        Me.DATALESS77 = New Object() {"有", "友", "酉", "黝"}
        Me.DATALESS78 = New Object() {"眼", "演", "掩", "衍"}
        Me.DATALESS79 = New Object() {"引", "飲", "隱", "癮", "蚓"}
        Me.DATALESS80 = New Object() {"養", "仰", "氧", "癢"}
        Me.DATALESS81 = New Object() {"影", "穎"}
        Me.DATALESS82 = New Object() {"五", "午", "武", "舞", "侮", "伍", "摀"}
        Me.DATALESS83 = New Object() {"瓦"}
        Me.DATALESS84 = New Object() {"我"}
        Me.DATALESS85 = New Object() {"舀"}
        Me.DATALESS86 = New Object() {"委", "尾", "偉", "緯", "萎", "諉", "猥", "鮪"}
        Me.DATALESS87 = New Object() {"晚", "碗", "挽", "宛", "婉"}
        Me.DATALESS88 = New Object() {"穩", "吻", "刎"}
        Me.DATALESS89 = New Object() {"往", "網", "枉", "罔", "惘"}
        Me.DATALESS90 = New Object() {"蓊", "滃", "暡", "浻", "瞈", "聬", "塕"}
        Me.DATALESS91 = New Object() {"與", "語", "雨", "予", "羽", "嶼", "宇"}
        Me.DATALESS92 = New Object() {"遠"}
        Me.DATALESS93 = New Object() {"允", "隕", "殞"}
        Me.DATALESS94 = New Object() {"永", "泳", "詠", "勇", "擁", "湧", "蛹", "臃"}
        Me.DATALESS95 = New Object() {"阿"}
        Me.DATALESS96 = New Object() {"惡", "餓", "俄", "厄", "扼", "鱷", "顎", "愕", "噩"}
        Me.DATALESS97 = New Object() {"誒"}
        Me.DATALESS98 = New Object() {"愛", "礙", "艾", "曖"}
        Me.DATALESS99 = New Object() {"傲", "澳", "奧", "懊"}
        Me.DATALESS100 = New Object() {"嘔", "噢"}
        Me.DATALESS101 = New Object() {"暗", "案", "岸", "按", "黯", "闇"}
        Me.DATALESS102 = New Object() {"摁"}
        Me.DATALESS103 = New Object() {"盎", "醠"}
        Me.DATALESS104 = New Object() {"二", "貳"}
        ' DATALESS105 is the longest array the method builds, with 31 elements at indices 0 to 30.
        ' DATALESS123 comes next with 23, so array sizes range from 1 to 31.
        Me.DATALESS105 = New Object() {"意", "義", "易", "議", "亦", "益", "異", "藝", "億", "憶", "譯", "液", "役", "翼", "疫", "毅", "逸", "抑", "肄", "繹", "溢", "詣", "屹", "翌", "驛", "裔", "臆", "曳", "奕", "腋", "弋"}
        Me.DATALESS106 = New Object() {"亞", "訝"}
        Me.DATALESS107 = New Object() {"業", "葉", "頁", "夜", "咽"}
        Me.DATALESS108 = New Object() {"要", "藥", "耀", "鑰", "葯"}
        Me.DATALESS109 = New Object() {"又", "右", "幼", "誘", "佑", "柚", "祐"}
        Me.DATALESS110 = New Object() {"驗", "燕", "厭", "宴", "豔", "焰"}
        Me.DATALESS111 = New Object() {"印", "蔭"}
        Me.DATALESS112 = New Object() {"樣", "養", "恙", "漾"}
        Me.DATALESS113 = New Object() {"應", "硬", "映"}
        Me.DATALESS114 = New Object() {"勿", "物", "務", "惡", "誤", "悟", "霧", "戊", "騖"}
        Me.DATALESS115 = New Object() {"襪"}
        Me.DATALESS116 = New Object() {"握", "臥", "沃", "渥", "齷"}
        Me.DATALESS117 = New Object() {"外"}
        Me.DATALESS118 = New Object() {"為", "位", "未", "魏", "衛", "味", "偽", "謂", "胃", "喂", "慰", "餵", "尉", "畏"}
        Me.DATALESS119 = New Object() {"萬", "玩", "腕", "惋", "卍"}
        Me.DATALESS120 = New Object() {"問"}
        Me.DATALESS121 = New Object() {"忘", "妄", "望", "旺"}
        Me.DATALESS122 = New Object() {"甕", "瓮", "齆", "罋"}
        Me.DATALESS123 = New Object() {"育", "遇", "預", "玉", "欲", "域", "喻", "愈", "譽", "獄", "慾", "浴", "裕", "寓", "禦", "豫", "御", "鬱", "籲", "諭", "癒", "郁", "芋"}
        Me.DATALESS124 = New Object() {"月", "越", "樂", "悅", "閱", "粵", "躍", "岳", "嶽"}
        Me.DATALESS125 = New Object() {"院", "願", "怨", "苑"}
        Me.DATALESS126 = New Object() {"運", "韻", "孕", "熨", "蘊", "醞"}
        Me.DATALESS127 = New Object() {"用", "佣"}
        ' DATALESS128 holds only the Zhuyin consonant ㄅ. The arrays after it group characters read
        ' with that initial, such as 八 and 巴 in DATALESS129, instead of the vowel-initial groups
        ' that came before.
        Me.DATALESS128 = New Object() {"ㄅ"}
        Me.DATALESS129 = New Object() {"八", "捌", "巴", "疤", "芭", "笆", "扒", "吧"}
        Me.DATALESS130 = New Object() {"玻", "撥", "剝", "菠", "缽"}
        Me.DATALESS131 = New Object() {"掰"}
        Me.DATALESS132 = New Object() {"背", "杯", "悲", "卑", "碑", "揹", "盃"}
        Me.DATALESS133 = New Object() {"包", "胞", "苞", "褒"}
        Me.DATALESS134 = New Object() {"班", "般", "搬", "斑", "頒", "扳"}
        Me.DATALESS135 = New Object() {"奔"}
        Me.DATALESS136 = New Object() {"幫", "邦", "傍"}
        Me.DATALESS137 = New Object() {"崩", "繃"}
        Me.DATALESS138 = New Object() {"逼", "屄"}
        Me.DATALESS139 = New Object() {"憋", "鱉"}
        Me.DATALESS140 = New Object() {"標", "彪", "鑣", "鏢", "飆", "膘"}
        Me.DATALESS141 = New Object() {"邊", "編", "鞭", "蝙", "砭"}
        Me.DATALESS142 = New Object() {"賓", "濱", "彬", "檳", "儐", "斌", "繽", "瀕"}
        Me.DATALESS143 = New Object() {"兵", "冰"}
        Me.DATALESS144 = New Object() {"逋", "晡", "餔", "峬", "鵏"}
        ' 吧 is also in DATALESS129 and 罷 in DATALESS169, so the overlap between groups continues
        ' within the ㄅ section.
        Me.DATALESS145 = New Object() {"吧", "罷", "琶", "杷"}
        Me.DATALESS146 = New Object() {"拔", "跋", "鈸"}
        Me.DATALESS147 = New Object() {"伯", "博", "柏", "泊", "勃", "搏", "渤", "駁", "薄", "脖", "帛", "舶", "箔", "蔔", "膊"}
        Me.DATALESS148 = New Object() {"白"}
        Me.DATALESS149 = New Object() {"雹", "窇", "瓝"}
        Me.DATALESS150 = New Object() {"甭"}
        Me.DATALESS151 = New Object() {"鼻"}
        Me.DATALESS152 = New Object() {"別", "蹩"}
        Me.DATALESS153 = New Object() {"不"}
        Me.DATALESS154 = New Object() {"把", "靶", "鈀"}
        Me.DATALESS155 = New Object() {"跛", "簸", "蚾"}
        Me.DATALESS156 = New Object() {"百", "擺", "佰", "襬"}
        Me.DATALESS157 = New Object() {"北"}
        Me.DATALESS158 = New Object() {"保", "寶", "飽", "堡", "褓", "鴇"}
        Me.DATALESS159 = New Object() {"板", "版", "闆", "阪"}
        Me.DATALESS160 = New Object() {"本", "畚", "苯"}
        Me.DATALESS161 = New Object() {"榜", "綁"}
        Me.DATALESS162 = New Object() {"菶", "玤", "琫", "埲", "誁"}
        Me.DATALESS163 = New Object() {"比", "筆", "彼", "鄙", "匕"}
        Me.DATALESS164 = New Object() {"癟", "蛂"}
        Me.DATALESS165 = New Object() {"表", "錶", "婊"}
        Me.DATALESS166 = New Object() {"扁", "貶", "匾"}
        Me.DATALESS167 = New Object() {"餅", "丙", "稟", "柄", "秉", "炳"}
        Me.DATALESS168 = New Object() {"補", "捕", "埔", "哺", "卜"}
        Me.DATALESS169 = New Object() {"罷", "爸", "霸", "壩"}
        Me.DATALESS170 = New Object() {"播", "薄"}
        Me.DATALESS171 = New Object() {"敗", "拜"}
        Me.DATALESS172 = New Object() {"被", "備", "背", "貝", "輩", "倍", "臂", "狽", "憊"}
        Me.DATALESS173 = New Object() {"報", "抱", "暴", "爆", "豹", "鮑", "刨"}
        Me.DATALESS174 = New Object() {"半", "辦", "伴", "扮", "拌", "絆", "姅", "瓣"}
        Me.DATALESS175 = New Object() {"笨", "体", "坌"}
        Me.DATALESS176 = New Object() {"棒", "磅", "謗", "蚌"}
        Me.DATALESS177 = New Object() {"蹦", "搒", "洴", "迸", "跰"}
        ' With 18 elements this is the largest ㄅ group. It shares 鄙 with DATALESS163 and 臂 with
        ' DATALESS172, so removing a character from one array does not remove it from the set as a
        ' whole.
        Me.DATALESS178 = New Object() {"必", "敝", "畢", "壁", "避", "閉", "鄙", "臂", "幣", "弊", "婢", "斃", "碧", "泌", "庇", "嗶", "辟", "陛"}
        Me.DATALESS179 = New Object() {"彆", "縪"}
        Me.DATALESS180 = New Object() {"鰾"}
        Me.DATALESS181 = New Object() {"便", "變", "遍", "辨", "辯", "辮"}
        Me.DATALESS182 = New Object() {"殯", "鬢", "儐"}
        Me.DATALESS183 = New Object() {"並", "病", "併"}
        ' 不 is also the only element of DATALESS153, so that one-element array is wholly contained
        ' in this one.
        Me.DATALESS184 = New Object() {"不", "部", "布", "步", "怖", "佈", "簿", "埠", "鈽"}
        ' Like DATALESS128, DATALESS185 holds only a Zhuyin consonant, here ㄆ. It opens the groups
        ' whose characters take that initial, starting with 趴 in DATALESS186.
        Me.DATALESS185 = New Object() {"ㄆ"}
        Me.DATALESS186 = New Object() {"趴", "葩", "啪"}
        Me.DATALESS187 = New Object() {"波", "潑", "坡", "陂"}
        Me.DATALESS188 = New Object() {"拍", "啪"}
        ' 磅 also sits in DATALESS176 among the ㄅ groups, so duplicates cross the boundary between
        ' consonant sections as well.
        Me.DATALESS189 = New Object() {"胚", "呸"}
        Me.DATALESS190 = New Object() {"拋", "脬"}
        Me.DATALESS191 = New Object() {"剖", "吥"}
        Me.DATALESS192 = New Object() {"潘", "攀", "眅"}
        Me.DATALESS193 = New Object() {"噴", "歕"}
        Me.DATALESS194 = New Object() {"乓", "磅", "滂"}
        Me.DATALESS195 = New Object() {"砰", "烹", "抨", "怦", "澎", "磞"}
        ' 被 appears in DATALESS172 as well, another character that is listed under both the ㄅ and
        ' ㄆ sections.
        Me.DATALESS196 = New Object() {"批", "披", "匹", "劈", "霹", "砒", "被", "丕"}
        Me.DATALESS197 = New Object() {"瞥", "撇", "氕"}
        Me.DATALESS198 = New Object() {"飄", "漂"}
        Me.DATALESS199 = New Object() {"篇", "偏"}
        ' DATALESS200, holding 拼 and 姘, is the last assignment. This method sets no field numbered
        ' above 200, and nothing after it depends on the order of the earlier assignments.
        Me.DATALESS200 = New Object() {"拼", "姘"}

    End Sub
End Class

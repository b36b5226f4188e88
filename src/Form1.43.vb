Partial Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Chooses the follow-up suggestions for the single character held in FAST. Each branch
    ''' compares FAST with one key, stores that key's list in Me.FASTary, calls Xx0 and returns. The
    ''' first key that matches wins, so a key written twice here would only ever use its first list.
    ''' Apart from that, the order of the branches has no effect. Lists hold from one to 18 entries,
    ''' and the arrays are typed Object rather than String.
    ''' </summary>
    Sub X15()
        ' Every key in this method is a single character, so an empty FAST fails this test and all
        ' the later ones and ends in X16. The tests run from top to bottom, so a character near
        ' the end, such as 鉤, is compared with every earlier key before it matches.
        If FAST = "溢" Then
            ' The comparison is against the whole of FAST. It matches only when FAST is exactly
            ' this one character, so a longer string, such as a two-character word, matches no key
            ' in this method. The New array replaces any list left from an earlier character
            ' rather than adding to it.
            Me.FASTary = New Object() {"價", "出", "洪", "於", "收", "滿", "利"}
            ' Xx0 is called with no arguments, so the assignment to Me.FASTary just above is the
            ' only state this branch sets before the call.
            Xx0()
            ' Every branch ends this way. Without Exit Sub, execution would carry on through the
            ' later tests and into X16 after Xx0 had already run. A new key needs the same assign,
            ' Xx0, Exit Sub shape.
            Exit Sub
        End If
        If FAST = "溯" Then
            ' A one-element list, so FASTary's upper bound is 0. Single-entry branches like this
            ' one, 滂, 溥 and many below, still make the same Xx0 call as the 18-entry lists.
            Me.FASTary = New Object() {"源"}
            Xx0()
            Exit Sub
        End If
        If FAST = "溶" Then
            ' Seven entries. One of them, 解, is also a key further down with 18 entries of its
            ' own, so the same character has a list here and a separate list where it is the key.
            Me.FASTary = New Object() {"劑", "入", "解", "液", "化", "合", "點"}
            Xx0()
            Exit Sub
        End If
        If FAST = "滂" Then
            Me.FASTary = New Object() {"沱"}
            Xx0()
            Exit Sub
        End If
        If FAST = "源" Then
            ' 源 is a key here and also an entry under 溯 above. Its own list also includes 源, so
            ' the suggestion can repeat the character just entered.
            Me.FASTary = New Object() {"自", "於", "源", "頭", "泉", "流", "由", "始"}
            Xx0()
            Exit Sub
        End If
        If FAST = "溝" Then
            ' 道 in this list is also a key near the end of the method, and its list holds 18
            ' entries.
            Me.FASTary = New Object() {"通", "渠", "道", "床", "壑"}
            Xx0()
            Exit Sub
        End If
        If FAST = "滇" Then
            Me.FASTary = New Object() {"緬", "池"}
            Xx0()
            Exit Sub
        End If
        If FAST = "滅" Then
            ' Ten entries, indices 0 to 9. 跡 here is also a key below with the single entry 象, and
            ' 滅 itself is the only entry under 誅. That gives the chain 誅 to 滅 to 跡 to 象, with each
            ' step found by its own test in this method.
            Me.FASTary = New Object() {"火", "口", "絕", "亡", "跡", "屍", "種", "門", "族", "掉"}
            Xx0()
            Exit Sub
        End If
        If FAST = "溥" Then
            Me.FASTary = New Object() {"儀"}
            Xx0()
            Exit Sub
        End If
        If FAST = "溘" Then
            ' 然 appears here and under 煥. Each branch builds its own array with New, so editing
            ' one list does not change the other.
            Me.FASTary = New Object() {"然", "逝"}
            Xx0()
            Exit Sub
        End If
        If FAST = "溼" Then
            Me.FASTary = New Object() {"度", "熱"}
            Xx0()
            Exit Sub
        End If
        If FAST = "溺" Then
            ' 床 is also listed under 溝 and 溫. Because each array literal is separate, a shared
            ' entry has to be edited in every branch that holds it.
            Me.FASTary = New Object() {"斃", "水", "愛", "死", "床"}
            Xx0()
            Exit Sub
        End If
        If FAST = "溫" Then
            ' 18 entries, indices 0 to 17. 泉 also appears under 源, and 度 under 準 and 溼, each in
            ' its own array.
            Me.FASTary = New Object() {"馨", "泉", "度", "和", "暖", "室", "柔", "良", "情", "床", "飽", "水", "差", "馴", "帶", "婉", "文", "習"}
            Xx0()
            Exit Sub
        End If
        If FAST = "滑" Then
            ' One of the longest lists here, at 18 entries. No list in this method goes past that
            ' length.
            Me.FASTary = New Object() {"落", "雪", "動", "行", "稽", "水", "下", "倒", "翔", "出", "冰", "入", "溜", "梯", "降", "過", "壘", "輪"}
            Xx0()
            Exit Sub
        End If
        If FAST = "準" Then
            ' Thirteen entries, so FASTary.Length is 13 after this branch runs.
            Me.FASTary = New Object() {"備", "則", "時", "確", "的", "頭", "繩", "據", "兒", "星", "線", "度", "定"}
            Xx0()
            Exit Sub
        End If
        If FAST = "溜" Then
            ' 溜 and 滑 each list the other, so following an entry from one key's list to the
            ' matching key leads back to the first. This method handles one character per call and
            ' keeps no record of earlier ones.
            Me.FASTary = New Object() {"冰", "走", "溜", "掉", "滑"}
            Xx0()
            Exit Sub
        End If
        If FAST = "滄" Then
            Me.FASTary = New Object() {"桑", "海", "浪"}
            Xx0()
            Exit Sub
        End If
        If FAST = "滔" Then
            ' The key is listed as its own first suggestion, which gives the doubled form 滔滔. The
            ' same kind of self-entry appears under 溜, 煌, 爺, 痴, 碌, 萬, 舅, 裊 and 試. Removing it
            ' would drop that doubled form from the suggestions.
            Me.FASTary = New Object() {"滔", "天"}
            Xx0()
            Exit Sub
        End If
        If FAST = "溪" Then
            ' Eleven entries, indices 0 to 10.
            Me.FASTary = New Object() {"湖", "水", "流", "州", "頭", "口", "北", "河", "谷", "尾", "澗"}
            Xx0()
            Exit Sub
        End If
        If FAST = "煎" Then
            Me.FASTary = New Object() {"熬", "蛋", "魚", "藥"}
            Xx0()
            Exit Sub
        End If
        If FAST = "煙" Then
            ' 18 entries. 葉 in this list is a key below, and 煙 itself is an entry under 禁, so this
            ' list is reachable by a key here and also shows up as a suggestion there.
            Me.FASTary = New Object() {"毒", "火", "酒", "霧", "蒂", "草", "塵", "囪", "斗", "機", "台", "頭", "管", "葉", "槍", "灰", "幕", "花"}
            Xx0()
            Exit Sub
        End If
        If FAST = "煩" Then
            Me.FASTary = New Object() {"惱", "悶", "躁", "言", "憂", "心", "瑣", "擾", "請", "難"}
            Xx0()
            Exit Sub
        End If
        If FAST = "煤" Then
            Me.FASTary = New Object() {"氣", "油", "礦", "炭", "屑", "田", "倉", "焦", "渣", "爐"}
            Xx0()
            Exit Sub
        End If
        If FAST = "煉" Then
            ' Entries inside one list are independent strings. Any entry can be added or removed
            ' without touching the key or the other branches.
            Me.FASTary = New Object() {"油", "鋼", "製", "獄", "鐵", "銅", "鋁"}
            Xx0()
            Exit Sub
        End If
        If FAST = "照" Then
            ' 18 entries, indices 0 to 17.
            Me.FASTary = New Object() {"顧", "片", "常", "明", "料", "相", "樣", "會", "辦", "射", "理", "例", "說", "亮", "應", "舊", "拂", "面"}
            Xx0()
            Exit Sub
        End If
        If FAST = "煌" Then
            Me.FASTary = New Object() {"煌"}
            Xx0()
            Exit Sub
        End If
        If FAST = "煥" Then
            Me.FASTary = New Object() {"然", "發"}
            Xx0()
            Exit Sub
        End If
        If FAST = "煞" Then
            Me.FASTary = New Object() {"車", "是", "費", "氣", "星", "住"}
            Xx0()
            Exit Sub
        End If
        If FAST = "爺" Then
            Me.FASTary = New Object() {"爺", "們"}
            Xx0()
            Exit Sub
        End If
        If FAST = "獅" Then
            Me.FASTary = New Object() {"子", "王"}
            Xx0()
            Exit Sub
        End If
        If FAST = "猿" Then
            Me.FASTary = New Object() {"猴", "人"}
            Xx0()
            Exit Sub
        End If
        If FAST = "瑕" Then
            Me.FASTary = New Object() {"疵"}
            Xx0()
            Exit Sub
        End If
        If FAST = "瑟" Then
            Me.FASTary = New Object() {"縮"}
            Xx0()
            Exit Sub
        End If
        If FAST = "瑞" Then
            ' Nine entries. 雪 also appears under 滑 and 草 under 煙, each in a separate array.
            Me.FASTary = New Object() {"芳", "士", "典", "穗", "安", "雪", "雲", "草", "兆"}
            Xx0()
            Exit Sub
        End If
        If FAST = "瑜" Then
            ' 伽 and 珈 are two different characters in the same slot. Both are kept as separate
            ' entries, and nothing here merges entries that look alike.
            Me.FASTary = New Object() {"伽", "珈"}
            Xx0()
            Exit Sub
        End If
        If FAST = "當" Then
            ' 18 entries. 當 is also the second entry under 該 further down.
            Me.FASTary = New Object() {"時", "地", "場", "然", "局", "天", "初", "選", "年", "前", "中", "日", "晚", "作", "成", "舖", "面", "代"}
            Xx0()
            Exit Sub
        End If
        If FAST = "畸" Then
            Me.FASTary = New Object() {"零", "形"}
            Xx0()
            Exit Sub
        End If
        If FAST = "瘀" Then
            Me.FASTary = New Object() {"血", "傷"}
            Xx0()
            Exit Sub
        End If
        If FAST = "痲" Then
            Me.FASTary = New Object() {"疹", "瘋", "痺"}
            Xx0()
            Exit Sub
        End If
        If FAST = "痱" Then
            ' This entry is two characters long. Entries are whole strings, not single characters,
            ' so one suggestion can supply several characters at once. The same holds for the
            ' entries under 粵, 酪 and 酩.
            Me.FASTary = New Object() {"子粉"}
            Xx0()
            Exit Sub
        End If
        If FAST = "痴" Then
            ' The self-entry sits last here, at index 2, rather than first as it does under 滔. The
            ' order inside a list is exactly as written in the array literal.
            Me.FASTary = New Object() {"心", "人", "痴"}
            Xx0()
            Exit Sub
        End If
        If FAST = "盟" Then
            Me.FASTary = New Object() {"軍", "國", "主", "邦", "友", "約", "機"}
            Xx0()
            Exit Sub
        End If
        If FAST = "睫" Then
            Me.FASTary = New Object() {"毛"}
            Xx0()
            Exit Sub
        End If
        If FAST = "睦" Then
            Me.FASTary = New Object() {"鄰"}
            Xx0()
            Exit Sub
        End If
        If FAST = "督" Then
            ' Fourteen entries. 署 in this list is also a key below with two entries.
            Me.FASTary = New Object() {"導", "促", "察", "學", "軍", "府", "飭", "工", "率", "辦", "責", "造", "署", "課"}
            Xx0()
            Exit Sub
        End If
        If FAST = "睪" Then
            Me.FASTary = New Object() {"丸"}
            Xx0()
            Exit Sub
        End If
        If FAST = "睜" Then
            Me.FASTary = New Object() {"眼", "開"}
            Xx0()
            Exit Sub
        End If
        If FAST = "睥" Then
            Me.FASTary = New Object() {"睨"}
            Xx0()
            Exit Sub
        End If
        If FAST = "矮" Then
            ' 腳 in this list is a key below with 16 entries.
            Me.FASTary = New Object() {"胖", "小", "人", "牆", "樹", "腳", "屋", "凳"}
            Xx0()
            Exit Sub
        End If
        If FAST = "碎" Then
            Me.FASTary = New Object() {"片", "石", "裂", "肉", "步", "屑", "布", "紙"}
            Xx0()
            Exit Sub
        End If
        If FAST = "碰" Then
            ' Eleven entries, indices 0 to 10.
            Me.FASTary = New Object() {"到", "上", "撞", "壁", "面", "頭", "巧", "見", "傷", "擊", "壞"}
            Xx0()
            Exit Sub
        End If
        If FAST = "碗" Then
            ' 筷 in this list is a key below whose only entry is 子, so this gives a two-step chain,
            ' 碗 to 筷 to 子.
            Me.FASTary = New Object() {"盤", "筷", "櫥", "豆"}
            Xx0()
            Exit Sub
        End If
        If FAST = "碌" Then
            Me.FASTary = New Object() {"碌"}
            Xx0()
            Exit Sub
        End If
        If FAST = "碉" Then
            Me.FASTary = New Object() {"堡"}
            Xx0()
            Exit Sub
        End If
        If FAST = "硼" Then
            Me.FASTary = New Object() {"砂", "酸"}
            Xx0()
            Exit Sub
        End If
        If FAST = "碑" Then
            Me.FASTary = New Object() {"文", "誌", "林", "帖"}
            Xx0()
            Exit Sub
        End If
        If FAST = "祿" Then
            Me.FASTary = New Object() {"位"}
            Xx0()
            Exit Sub
        End If
        If FAST = "禁" Then
            ' Sixteen entries. 藥 and 葯 are different characters and take separate slots. 煙 here is
            ' also a key above with 18 entries.
            Me.FASTary = New Object() {"止", "藥", "令", "忌", "區", "絕", "制", "錮", "煙", "地", "書", "閉", "品", "足", "葯", "臠"}
            Xx0()
            Exit Sub
        End If
        If FAST = "萬" Then
            ' 18 entries. The self-entry 萬 is at index 14 here, counting 一 as index 0, not at the
            ' front as under 滔.
            Me.FASTary = New Object() {"一", "華", "里", "分", "歲", "巒", "全", "事", "福", "千", "有", "壽", "能", "安", "萬", "言", "金", "物"}
            Xx0()
            Exit Sub
        End If
        If FAST = "禽" Then
            Me.FASTary = New Object() {"獸", "類", "舍"}
            Xx0()
            Exit Sub
        End If
        If FAST = "稜" Then
            Me.FASTary = New Object() {"線", "角"}
            Xx0()
            Exit Sub
        End If
        If FAST = "稚" Then
            Me.FASTary = New Object() {"齡", "拙", "氣", "子", "暉", "嫩", "女"}
            Xx0()
            Exit Sub
        End If
        If FAST = "稠" Then
            Me.FASTary = New Object() {"密"}
            Xx0()
            Exit Sub
        End If
        If FAST = "稟" Then
            Me.FASTary = New Object() {"報", "承", "賦"}
            Xx0()
            Exit Sub
        End If
        If FAST = "窟" Then
            Me.FASTary = New Object() {"窿"}
            Xx0()
            Exit Sub
        End If
        If FAST = "窠" Then
            Me.FASTary = New Object() {"臼"}
            Xx0()
            Exit Sub
        End If
        If FAST = "筷" Then
            Me.FASTary = New Object() {"子"}
            Xx0()
            Exit Sub
        End If
        If FAST = "節" Then
            ' 18 entries. 義 in this list is a key below, and 節 itself is an entry under 過.
            Me.FASTary = New Object() {"目", "省", "約", "日", "慶", "制", "奏", "流", "稅", "儉", "餘", "禮", "拍", "氣", "令", "義", "哀", "食"}
            Xx0()
            Exit Sub
        End If
        If FAST = "筧" Then
            Me.FASTary = New Object() {"橋"}
            Xx0()
            Exit Sub
        End If
        If FAST = "粵" Then
            ' A three-character entry, so choosing it supplies the rest of a four-character word
            ' in one step.
            Me.FASTary = New Object() {"漢鐵路"}
            Xx0()
            Exit Sub
        End If
        If FAST = "經" Then
            ' 18 entries. 過 here is a key below, and 經 itself is an entry under both 聖 and 詩.
            Me.FASTary = New Object() {"濟", "營", "費", "過", "驗", "常", "理", "貿", "由", "歷", "銷", "建", "紀", "商", "手", "典", "年", "辦"}
            Xx0()
            Exit Sub
        End If
        If FAST = "綑" Then
            ' The only entry, 綁, is the very next key tested, with ten entries of its own.
            Me.FASTary = New Object() {"綁"}
            Xx0()
            Exit Sub
        End If
        If FAST = "綁" Then
            ' Ten entries, indices 0 to 9. 腳 here is a key below, so 綑, 綁 and 腳 form a three-key
            ' chain.
            Me.FASTary = New Object() {"架", "票", "匪", "上", "住", "腳", "帶", "腿", "紮", "縛"}
            Xx0()
            Exit Sub
        End If
        If FAST = "綏" Then
            Me.FASTary = New Object() {"靖", "遠"}
            Xx0()
            Exit Sub
        End If
        If FAST = "置" Then
            ' Five entries. 置 itself is the first entry, index 0, under 裝 below.
            Me.FASTary = New Object() {"身", "放", "產", "喙", "信"}
            Xx0()
            Exit Sub
        End If
        If FAST = "罩" Then
            Me.FASTary = New Object() {"住", "子", "衫", "上"}
            Xx0()
            Exit Sub
        End If
        If FAST = "罪" Then
            ' Thirteen entries. 過 here is a key below with 18 entries.
            Me.FASTary = New Object() {"嫌", "名", "犯", "行", "狀", "證", "人", "惡", "魁", "過", "案", "孽", "愆"}
            Xx0()
            Exit Sub
        End If
        If FAST = "署" Then
            Me.FASTary = New Object() {"長", "名"}
            Xx0()
            Exit Sub
        End If
        If FAST = "義" Then
            ' 18 entries. This key is reached as an entry from both the 節 list above and the 道
            ' list below.
            Me.FASTary = New Object() {"務", "工", "警", "賣", "士", "國", "行", "舉", "民", "氣", "勇", "演", "軍", "父", "理", "肢", "母", "子"}
            Xx0()
            Exit Sub
        End If
        If FAST = "羨" Then
            Me.FASTary = New Object() {"慕"}
            Xx0()
            Exit Sub
        End If
        If FAST = "群" Then
            Me.FASTary = New Object() {"眾", "體", "集", "雄", "島", "聚", "山", "英", "毆", "星", "賢", "芳", "架", "居", "育", "性", "小", "臣"}
            Xx0()
            Exit Sub
        End If
        If FAST = "聖" Then
            ' 18 entries. 經 here is a key above, and 聖 itself is an entry under 詩, so 詩 and 聖 both
            ' list 經.
            Me.FASTary = New Object() {"火", "誕", "母", "地", "經", "戰", "教", "人", "哲", "殿", "歌", "賢", "旨", "像", "功", "水", "者", "潔"}
            Xx0()
            Exit Sub
        End If
        If FAST = "聘" Then
            Me.FASTary = New Object() {"請", "任", "用", "書", "禮"}
            Xx0()
            Exit Sub
        End If
        If FAST = "肆" Then
            Me.FASTary = New Object() {"虐", "意", "應"}
            Xx0()
            Exit Sub
        End If
        If FAST = "肄" Then
            Me.FASTary = New Object() {"業"}
            Xx0()
            Exit Sub
        End If
        If FAST = "腰" Then
            Me.FASTary = New Object() {"部", "際", "斬", "帶", "包", "子", "身", "圍", "骨", "力", "背", "板"}
            Xx0()
            Exit Sub
        End If
        If FAST = "腸" Then
            Me.FASTary = New Object() {"胃", "炎", "子", "線", "管"}
            Xx0()
            Exit Sub
        End If
        If FAST = "腥" Then
            Me.FASTary = New Object() {"味", "風", "臭", "臊", "氣", "膩"}
            Xx0()
            Exit Sub
        End If
        If FAST = "腮" Then
            Me.FASTary = New Object() {"紅", "腺"}
            Xx0()
            Exit Sub
        End If
        If FAST = "腳" Then
            ' 16 entries. 跟 here is a key below. 腳 itself appears in the lists of 矮, 綁, 跳 and 跺,
            ' so several lists lead to this one key.
            Me.FASTary = New Object() {"步", "底", "鐐", "本", "印", "程", "踝", "架", "尖", "力", "趾", "踏", "跟", "丫", "脛", "夫"}
            Xx0()
            Exit Sub
        End If
        If FAST = "腫" Then
            Me.FASTary = New Object() {"瘤", "脹", "大", "起"}
            Xx0()
            Exit Sub
        End If
        If FAST = "腹" Then
            Me.FASTary = New Object() {"部", "案", "地", "瀉", "痛", "腔", "脹", "語", "稿"}
            Xx0()
            Exit Sub
        End If
        If FAST = "腦" Then
            ' Sixteen entries, indices 0 to 15.
            Me.FASTary = New Object() {"筋", "部", "海", "袋", "力", "後", "波", "子", "漿", "殼", "量", "門", "炎", "汁", "髓", "學"}
            Xx0()
            Exit Sub
        End If
        If FAST = "舅" Then
            Me.FASTary = New Object() {"舅", "父", "媽", "母"}
            Xx0()
            Exit Sub
        End If
        If FAST = "艇" Then
            Me.FASTary = New Object() {"長"}
            Xx0()
            Exit Sub
        End If
        If FAST = "落" Then
            ' 18 entries. 葉 here is a key below with ten entries, and 落 itself is the first entry
            ' under 滑.
            Me.FASTary = New Object() {"實", "後", "網", "幕", "成", "地", "選", "在", "空", "入", "敗", "得", "伍", "水", "差", "寞", "淚", "葉"}
            Xx0()
            Exit Sub
        End If
        If FAST = "萱" Then
            Me.FASTary = New Object() {"草"}
            Xx0()
            Exit Sub
        End If
        If FAST = "葵" Then
            Me.FASTary = New Object() {"花"}
            Xx0()
            Exit Sub
        End If
        If FAST = "葫" Then
            Me.FASTary = New Object() {"蘆"}
            Xx0()
            Exit Sub
        End If
        If FAST = "葉" Then
            ' Ten entries. This key is reached as the last entry of both 煙 and 落.
            Me.FASTary = New Object() {"子", "門", "片", "樹", "蘭", "尖", "叢", "脈", "舌", "柄"}
            Xx0()
            Exit Sub
        End If
        If FAST = "葬" Then
            Me.FASTary = New Object() {"禮", "送", "儀"}
            Xx0()
            Exit Sub
        End If
        If FAST = "萵" Then
            Me.FASTary = New Object() {"苣"}
            Xx0()
            Exit Sub
        End If
        If FAST = "葡" Then
            Me.FASTary = New Object() {"萄"}
            Xx0()
            Exit Sub
        End If
        If FAST = "董" Then
            Me.FASTary = New Object() {"事"}
            Xx0()
            Exit Sub
        End If
        If FAST = "虞" Then
            Me.FASTary = New Object() {"犯"}
            Xx0()
            Exit Sub
        End If
        If FAST = "虜" Then
            Me.FASTary = New Object() {"獲"}
            Xx0()
            Exit Sub
        End If
        If FAST = "號" Then
            ' Twelve entries, indices 0 to 11.
            Me.FASTary = New Object() {"碼", "召", "稱", "誌", "子", "為", "數", "外", "令", "角", "燈", "音"}
            Xx0()
            Exit Sub
        End If
        If FAST = "蜀" Then
            Me.FASTary = New Object() {"漢", "道"}
            Xx0()
            Exit Sub
        End If
        If FAST = "蛾" Then
            Me.FASTary = New Object() {"眉"}
            Xx0()
            Exit Sub
        End If
        If FAST = "蛻" Then
            Me.FASTary = New Object() {"變", "化"}
            Xx0()
            Exit Sub
        End If
        If FAST = "蜂" Then
            Me.FASTary = New Object() {"擁", "巢", "蜜", "鳥", "窩"}
            Xx0()
            Exit Sub
        End If
        If FAST = "衙" Then
            Me.FASTary = New Object() {"門", "役"}
            Xx0()
            Exit Sub
        End If
        If FAST = "裙" Then
            Me.FASTary = New Object() {"子", "帶"}
            Xx0()
            Exit Sub
        End If
        If FAST = "補" Then
            ' 18 entries, indices 0 to 17.
            Me.FASTary = New Object() {"助", "償", "充", "貼", "救", "足", "習", "發", "給", "校", "正", "上", "假", "課", "空", "修", "貨", "品"}
            Xx0()
            Exit Sub
        End If
        If FAST = "裝" Then
            ' 18 entries. 置, 載 and 運 in this list are all keys in this method, each with its own
            ' list.
            Me.FASTary = New Object() {"置", "設", "備", "潢", "飾", "有", "甲", "卸", "車", "配", "成", "載", "扮", "運", "修", "船", "滿", "上"}
            Xx0()
            Exit Sub
        End If
        If FAST = "裡" Then
            Me.FASTary = New Object() {"面", "頭", "子", "外", "邊", "布", "海", "屋"}
            Xx0()
            Exit Sub
        End If
        If FAST = "裊" Then
            Me.FASTary = New Object() {"裊"}
            Xx0()
            Exit Sub
        End If
        If FAST = "裕" Then
            Me.FASTary = New Object() {"隆"}
            Xx0()
            Exit Sub
        End If
        If FAST = "解" Then
            ' 18 entries. This key is reached as an entry under 溶 above.
            Me.FASTary = New Object() {"決", "釋", "除", "說", "散", "放", "剖", "嚴", "體", "凍", "約", "職", "答", "聘", "開", "脫", "僱", "析"}
            Xx0()
            Exit Sub
        End If
        If FAST = "詫" Then
            Me.FASTary = New Object() {"異"}
            Xx0()
            Exit Sub
        End If
        If FAST = "該" Then
            Me.FASTary = New Object() {"死", "當"}
            Xx0()
            Exit Sub
        End If
        If FAST = "詳" Then
            Me.FASTary = New Object() {"細", "情", "盡", "加", "述", "查", "實", "閱", "審", "讀", "明", "備"}
            Xx0()
            Exit Sub
        End If
        If FAST = "試" Then
            ' 18 entries. The self-entry 試 is at index 10, counting 驗 as index 0.
            Me.FASTary = New Object() {"驗", "辦", "圖", "題", "場", "探", "用", "看", "問", "想", "試", "劑", "飛", "卷", "銷", "管", "穿", "鏡"}
            Xx0()
            Exit Sub
        End If
        If FAST = "詩" Then
            ' 18 entries. Both 經 and 聖 here are keys above.
            Me.FASTary = New Object() {"人", "集", "詞", "經", "歌", "文", "句", "作", "意", "社", "學", "篇", "選", "書", "行", "聖", "興", "壇"}
            Xx0()
            Exit Sub
        End If
        If FAST = "詰" Then
            Me.FASTary = New Object() {"問", "責", "難"}
            Xx0()
            Exit Sub
        End If
        If FAST = "誇" Then
            Me.FASTary = New Object() {"張", "大", "讚", "耀", "獎", "示", "口", "功"}
            Xx0()
            Exit Sub
        End If
        If FAST = "詼" Then
            Me.FASTary = New Object() {"諧"}
            Xx0()
            Exit Sub
        End If
        If FAST = "誠" Then
            Me.FASTary = New Object() {"意", "懇", "實", "信", "如", "心", "然", "屬", "敬", "徵", "摯"}
            Xx0()
            Exit Sub
        End If
        If FAST = "話" Then
            Me.FASTary = New Object() {"題", "說", "機", "劇", "語", "兒", "柄", "筒", "頭", "別", "本", "舊"}
            Xx0()
            Exit Sub
        End If
        If FAST = "誅" Then
            ' A single entry. 滅 is a key above whose list holds 跡, which leads on to 象.
            Me.FASTary = New Object() {"滅"}
            Xx0()
            Exit Sub
        End If
        If FAST = "詭" Then
            ' Six entries. 異 also stands alone as the only entry under 詫 below.
            Me.FASTary = New Object() {"異", "譎", "辯", "詐", "計", "奇"}
            Xx0()
            Exit Sub
        End If
        If FAST = "詢" Then
            Me.FASTary = New Object() {"問"}
            Xx0()
            Exit Sub
        End If
        If FAST = "詮" Then
            Me.FASTary = New Object() {"釋"}
            Xx0()
            Exit Sub
        End If
        If FAST = "詬" Then
            Me.FASTary = New Object() {"病"}
            Xx0()
            Exit Sub
        End If
        If FAST = "詹" Then
            Me.FASTary = New Object() {"森"}
            Xx0()
            Exit Sub
        End If
        If FAST = "訾" Then
            Me.FASTary = New Object() {"議"}
            Xx0()
            Exit Sub
        End If
        If FAST = "豢" Then
            Me.FASTary = New Object() {"養"}
            Xx0()
            Exit Sub
        End If
        If FAST = "賊" Then
            Me.FASTary = New Object() {"人", "子", "贓", "性", "頭", "風"}
            Xx0()
            Exit Sub
        End If
        If FAST = "資" Then
            ' Fifteen entries. 源 here is a key above with eight entries.
            Me.FASTary = New Object() {"金", "料", "訊", "源", "格", "深", "產", "本", "方", "政", "助", "歷", "質", "材", "財"}
            Xx0()
            Exit Sub
        End If
        If FAST = "賈" Then
            Me.FASTary = New Object() {"禍"}
            Xx0()
            Exit Sub
        End If
        If FAST = "賄" Then
            Me.FASTary = New Object() {"選", "賂"}
            Xx0()
            Exit Sub
        End If
        If FAST = "跡" Then
            Me.FASTary = New Object() {"象"}
            Xx0()
            Exit Sub
        End If
        If FAST = "跟" Then
            ' Eight entries. This key is reached as an entry under 腳.
            Me.FASTary = New Object() {"進", "蹤", "隨", "上", "前", "班", "頭", "來"}
            Xx0()
            Exit Sub
        End If
        If FAST = "跨" Then
            Me.FASTary = New Object() {"越", "國", "出", "海", "行", "年", "黨", "馬"}
            Xx0()
            Exit Sub
        End If
        If FAST = "路" Then
            ' 18 entries. 過 here is a key below, and 路 itself is the first entry under 道.
            Me.FASTary = New Object() {"線", "段", "人", "燈", "竹", "過", "肩", "程", "基", "地", "途", "障", "費", "標", "徑", "條", "局", "子"}
            Xx0()
            Exit Sub
        End If
        If FAST = "跳" Then
            ' 18 entries. Both 過 and 腳 in this list are keys in this method.
            Me.FASTary = New Object() {"舞", "樓", "水", "槽", "蚤", "動", "上", "遠", "下", "板", "躍", "過", "高", "出", "脫", "繩", "腳", "海"}
            Xx0()
            Exit Sub
        End If
        If FAST = "跺" Then
            Me.FASTary = New Object() {"腳"}
            Xx0()
            Exit Sub
        End If
        If FAST = "跪" Then
            Me.FASTary = New Object() {"拜", "地", "下", "到"}
            Xx0()
            Exit Sub
        End If
        If FAST = "躲" Then
            Me.FASTary = New Object() {"在", "避", "藏", "開", "債", "閃", "雨"}
            Xx0()
            Exit Sub
        End If
        If FAST = "較" Then
            Me.FASTary = New Object() {"為", "高", "低", "弱", "勁", "之", "量"}
            Xx0()
            Exit Sub
        End If
        If FAST = "載" Then
            ' Nine entries. 運 here is a key below whose list in turn holds 載, so the two keys list
            ' each other, as 溜 and 滑 do.
            Me.FASTary = New Object() {"運", "客", "明", "重", "滿", "貨", "入", "波", "舟"}
            Xx0()
            Exit Sub
        End If
        If FAST = "辟" Then
            Me.FASTary = New Object() {"邪"}
            Xx0()
            Exit Sub
        End If
        If FAST = "農" Then
            Me.FASTary = New Object() {"會", "民", "業", "田", "場", "曆", "地", "村", "友", "政", "藥", "產", "林", "戶", "家", "舍", "作", "事"}
            Xx0()
            Exit Sub
        End If
        If FAST = "運" Then
            Me.FASTary = New Object() {"動", "作", "用", "輸", "銷", "轉", "費", "送", "河", "氣", "到", "行", "載", "出", "貨", "算", "入", "糧"}
            Xx0()
            Exit Sub
        End If
        If FAST = "遊" Then
            Me.FASTary = New Object() {"客", "樂", "行", "戲", "藝", "憩", "艇", "說", "覽", "玩", "蕩", "民", "走", "學", "園", "子", "街", "歷"}
            Xx0()
            Exit Sub
        End If
        If FAST = "道" Then
            ' 18 entries. 路 and 義 in this list are both keys above.
            Me.FASTary = New Object() {"路", "德", "理", "歉", "上", "出", "賀", "具", "義", "地", "光", "教", "人", "士", "場", "謝", "行", "家"}
            Xx0()
            Exit Sub
        End If
        If FAST = "遂" Then
            Me.FASTary = New Object() {"意", "心"}
            Xx0()
            Exit Sub
        End If
        If FAST = "達" Then
            Me.FASTary = New Object() {"成", "到", "賴", "摩", "理", "觀", "官", "致", "德", "意", "士", "見"}
            Xx0()
            Exit Sub
        End If
        If FAST = "逼" Then
            Me.FASTary = New Object() {"近", "迫", "真", "使", "供", "人", "出", "進", "走", "視", "住", "死"}
            Xx0()
            Exit Sub
        End If
        If FAST = "違" Then
            ' 18 entries. 禁 here is a key above with 16 entries.
            Me.FASTary = New Object() {"反", "規", "法", "建", "章", "背", "約", "憲", "警", "者", "禁", "犯", "逆", "例", "抗", "拗", "心", "理"}
            Xx0()
            Exit Sub
        End If
        If FAST = "遐" Then
            Me.FASTary = New Object() {"邇", "思", "想", "齡"}
            Xx0()
            Exit Sub
        End If
        If FAST = "遇" Then
            Me.FASTary = New Object() {"到", "上", "害", "見", "難", "事", "險", "著", "襲", "合", "敵"}
            Xx0()
            Exit Sub
        End If
        If FAST = "遏" Then
            Me.FASTary = New Object() {"止", "阻", "制", "抑"}
            Xx0()
            Exit Sub
        End If
        If FAST = "過" Then
            ' 18 entries. 節 here is a key above, and 過 itself is an entry under 滑, 經, 罪, 路 and 跳.
            Me.FASTary = New Object() {"去", "程", "於", "年", "關", "後", "度", "戶", "濾", "來", "剩", "失", "節", "份", "世", "分", "往", "量"}
            Xx0()
            Exit Sub
        End If
        If FAST = "遍" Then
            Me.FASTary = New Object() {"及", "佈", "體", "布"}
            Xx0()
            Exit Sub
        End If
        If FAST = "遑" Then
            Me.FASTary = New Object() {"論"}
            Xx0()
            Exit Sub
        End If
        If FAST = "逾" Then
            Me.FASTary = New Object() {"期", "時", "越", "恆"}
            Xx0()
            Exit Sub
        End If
        If FAST = "遁" Then
            Me.FASTary = New Object() {"形", "逃", "走", "世", "隱", "藏"}
            Xx0()
            Exit Sub
        End If
        If FAST = "酬" Then
            Me.FASTary = New Object() {"勞", "庸", "謝", "金", "神", "酢", "答"}
            Xx0()
            Exit Sub
        End If
        If FAST = "酪" Then
            ' A two-character entry rather than a single following character.
            Me.FASTary = New Object() {"農業"}
            Xx0()
            Exit Sub
        End If
        If FAST = "酩" Then
            ' A three-character entry that completes a four-character phrase.
            Me.FASTary = New Object() {"酊大醉"}
            Xx0()
            Exit Sub
        End If
        If FAST = "釉" Then
            Me.FASTary = New Object() {"色"}
            Xx0()
            Exit Sub
        End If
        If FAST = "鉗" Then
            Me.FASTary = New Object() {"子"}
            Xx0()
            Exit Sub
        End If
        If FAST = "鈾" Then
            Me.FASTary = New Object() {"礦"}
            Xx0()
            Exit Sub
        End If
        If FAST = "鉛" Then
            Me.FASTary = New Object() {"筆", "球", "丹", "字", "版"}
            Xx0()
            Exit Sub
        End If
        If FAST = "鉤" Then
            ' The last key tested. When FAST is 鉤, every earlier test has already failed, so this
            ' is the longest path to a match. Any FAST that fails here too goes to X16.
            Me.FASTary = New Object() {"上", "勒"}
            Xx0()
            Exit Sub
        End If
        ' Reached only when FAST equals none of the keys above, including when it holds more than
        ' one character. On this path the method itself neither assigns FASTary nor calls Xx0; all
        ' handling is left to X16.
        X16()
    End Sub

End Class

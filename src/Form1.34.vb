Partial Friend Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Looks up the list of characters offered after the character in FAST. Only one outcome
    ''' happens per call. Either the first branch whose key equals FAST sets FASTary and calls Xx0,
    ''' or no key matches and the Else branch passes the lookup to X7. In the second case this
    ''' method leaves FASTary as it was.
    ''' </summary>
    Public Sub X6()
        ' Keys are compared as whole strings, so a FAST holding more than one character matches
        ' none of these single-character keys and goes on to X7. Each key appears only once. A
        ' repeated key added further down would never be reached, because the earlier branch
        ' always wins.
        If FAST = "俗" Then
            ' Each branch assigns a new Object array before calling Xx0, so Xx0 is never reached
            ' from here with a list left over from another character. Lists here hold from 1 to 18
            ' entries: this one holds 18, while 俐 below holds 1.
            FASTary = New Object() {"稱", "語", "諺", "人", "氣", "話", "事", "套", "化", "名", "緣", "務", "士", "例", "體", "樂", "物", "艷"}
            ' Every branch repeats the same two steps in the same order, first the assignment and
            ' then Xx0. A new key needs both lines.
            Xx0()
        ElseIf FAST = "侮" Then
            ' Under the default Binary setting of Option Compare, the = comparison matches a key
            ' only when FAST holds exactly the same UTF-16 code units. A similar-looking variant
            ' of a key character therefore finds no branch and reaches X7.
            FASTary = New Object() {"辱", "蔑"}
            ' Xx0 takes no arguments, so the list reaches it only through the shared FASTary field
            ' set on the line above.
            Xx0()
        ElseIf FAST = "俐" Then
            ' A one-entry list goes through the same assign-then-call path as longer lists.
            ' Nothing here handles a single entry differently.
            FASTary = New Object() {"落"}
            Xx0()
        ElseIf FAST = "俄" Then
            ' Entries keep the order written in this literal, and the method neither sorts nor
            ' removes duplicates. 帝 in this list is also a key further down: with FAST set to 帝,
            ' this method takes that branch and assigns its five entries.
            FASTary = New Object() {"國", "語", "文", "式", "而", "人", "軍", "帝", "共"}
            Xx0()
        ElseIf FAST = "係" Then
            ' The field is given a new array, not edited in place. Any reference to the previous
            ' array that other code still holds keeps its old contents.
            FASTary = New Object() {"為", "數"}
            Xx0()
        ElseIf FAST = "俚" Then
            ' 俗 in this list is also the first key tested. 語 appears both here and in the 18-entry
            ' list under 俗, and again under 俄, so one entry can recur across several keys' lists.
            FASTary = New Object() {"語", "俗"}
            Xx0()
        ElseIf FAST = "俎" Then
            ' An entry may be longer than one character, as this one is with two. The entry under
            ' 昧 further down has three, so nothing here limits an entry to a single character.
            FASTary = New Object() {"上肉"}
            ' Xx0 receives the two-character string as one element, so FASTary.Length is 1 here,
            ' not 2.
            Xx0()
        ElseIf FAST = "侷" Then
            FASTary = New Object() {"限", "促"}
            Xx0()
        ElseIf FAST = "冒" Then
            ' This is a full list of 18. Its entry 昧 is also a key near the end, whose only
            ' element is the three-character string 著良心.
            FASTary = New Object() {"出", "險", "充", "領", "名", "煙", "雨", "然", "犯", "牌", "火", "死", "起", "稱", "失", "進", "昧", "瀆"}
            Xx0()
        ElseIf FAST = "冠" Then
            FASTary = New Object() {"軍", "王", "冕", "詞", "玉", "蓋"}
            Xx0()
        ElseIf FAST = "剎" Then
            FASTary = New Object() {"車", "那", "時"}
            Xx0()
        ElseIf FAST = "剃" Then
            FASTary = New Object() {"刀", "頭", "髮"}
            Xx0()
        ElseIf FAST = "削" Then
            FASTary = New Object() {"減", "弱", "價", "除", "平", "髮", "尖", "成"}
            Xx0()
        ElseIf FAST = "前" Then
            ' 後 in this list is also a key lower down, with its own list of 18 entries.
            FASTary = New Object() {"往", "天", "科", "來", "晚", "日", "後", "途", "提", "夕", "述", "年", "景", "鎮", "面", "者", "進", "鋒"}
            Xx0()
        ElseIf FAST = "剋" Then
            ' Worked trace with FAST = 剋: every key tested before this one fails, FASTary becomes
            ' a one-element array holding 星, Xx0 runs, and the Else is skipped, so X7 is not
            ' called. 星 is itself a key with 18 entries.
            FASTary = New Object() {"星"}
            Xx0()
        ElseIf FAST = "則" Then
            FASTary = New Object() {"否"}
            Xx0()
        ElseIf FAST = "勇" Then
            FASTary = New Object() {"氣", "於", "敢", "士", "猛", "往", "將"}
            Xx0()
        ElseIf FAST = "勉" Then
            FASTary = New Object() {"強", "勵", "力"}
            Xx0()
        ElseIf FAST = "勃" Then
            ' A list may contain its own key, as 勃 does here, giving the doubled form. 哇, 咯, 咻, 哈,
            ' 娃, 幽, 恰, 恢, 拜, 星 and 某 do the same.
            FASTary = New Object() {"然", "興", "勃", "谿", "發", "起"}
            Xx0()
        ElseIf FAST = "勁" Then
            FASTary = New Object() {"旅", "敵", "風", "道", "兒", "力", "頭"}
            Xx0()
        ElseIf FAST = "匍" Then
            FASTary = New Object() {"匐"}
            Xx0()
        ElseIf FAST = "南" Then
            FASTary = New Object() {"投", "韓", "部", "區", "下", "非", "縣", "港", "北", "亞", "京", "方", "海", "側", "澳", "端", "山", "庄"}
            Xx0()
        ElseIf FAST = "卻" Then
            FASTary = New Object() {"步"}
            Xx0()
        ElseIf FAST = "厚" Then
            ' The length differs per branch, 16 here, so only FASTary.Length shows how many
            ' entries this call left for Xx0.
            FASTary = New Object() {"望", "度", "實", "利", "重", "道", "愛", "顏", "板", "薄", "禮", "待", "紙", "誼", "意", "大"}
            Xx0()
        ElseIf FAST = "叛" Then
            FASTary = New Object() {"亂", "逆", "徒", "軍", "變", "國", "離"}
            Xx0()
        ElseIf FAST = "咬" Then
            FASTary = New Object() {"牙", "住", "緊", "字", "碎", "下", "定"}
            Xx0()
        ElseIf FAST = "哀" Then
            ' 思 and 怨 in this list are both keys further down, with 18 and 12 entries.
            FASTary = New Object() {"求", "悼", "傷", "痛", "榮", "號", "慟", "思", "怨", "戚", "叫", "哉", "苦", "鳴", "喚", "樂", "訴", "懇"}
            Xx0()
        ElseIf FAST = "咨" Then
            FASTary = New Object() {"詢"}
            Xx0()
        ElseIf FAST = "哎" Then
            FASTary = New Object() {"呀"}
            Xx0()
        ElseIf FAST = "咸" Then
            FASTary = New Object() {"信", "豐"}
            Xx0()
        ElseIf FAST = "咳" Then
            FASTary = New Object() {"嗽", "血"}
            Xx0()
        ElseIf FAST = "哇" Then
            ' With FAST = 哇, FASTary becomes a one-element array whose only entry equals FAST
            ' itself.
            FASTary = New Object() {"哇"}
            Xx0()
        ElseIf FAST = "咽" Then
            FASTary = New Object() {"喉"}
            Xx0()
        ElseIf FAST = "品" Then
            ' 嚐 and 嘗 are different characters, so both stay as separate elements. No step merges
            ' entries that look alike.
            FASTary = New Object() {"質", "牌", "種", "嚐", "味", "管", "類", "德", "嘗", "茗", "級", "性", "評", "目", "行", "名", "茶", "格"}
            Xx0()
        ElseIf FAST = "哄" Then
            FASTary = New Object() {"騙", "笑"}
            Xx0()
        ElseIf FAST = "哈" Then
            FASTary = New Object() {"維", "佛", "哈", "達", "欠", "囉", "腰", "密"}
            Xx0()
        ElseIf FAST = "咯" Then
            FASTary = New Object() {"咯", "吱", "血"}
            Xx0()
        ElseIf FAST = "咫" Then
            FASTary = New Object() {"尺"}
            Xx0()
        ElseIf FAST = "咱" Then
            FASTary = New Object() {"們", "家"}
            Xx0()
        ElseIf FAST = "咻" Then
            FASTary = New Object() {"咻"}
            Xx0()
        ElseIf FAST = "咧" Then
            FASTary = New Object() {"嘴", "開"}
            Xx0()
        ElseIf FAST = "咿" Then
            FASTary = New Object() {"呀"}
            Xx0()
        ElseIf FAST = "垂" Then
            ' This list has 15 entries and needs no padding; lengths between 1 and 18 are all used
            ' as written.
            FASTary = New Object() {"直", "釣", "青", "涎", "危", "詢", "楊", "死", "愛", "柳", "老", "下", "暮", "手", "憐"}
            Xx0()
        ElseIf FAST = "型" Then
            FASTary = New Object() {"態", "式", "號"}
            Xx0()
        ElseIf FAST = "城" Then
            FASTary = New Object() {"市", "鄉", "中", "鎮", "堡", "門", "池", "垣", "外", "牆", "隍", "樓", "關", "頭", "子", "郊", "府"}
            Xx0()
        ElseIf FAST = "垮" Then
            FASTary = New Object() {"台", "下"}
            Xx0()
        ElseIf FAST = "契" Then
            FASTary = New Object() {"約", "機", "合", "稅"}
            Xx0()
        ElseIf FAST = "奏" Then
            FASTary = New Object() {"效", "功", "捷", "樂", "出"}
            Xx0()
        ElseIf FAST = "姜" Then
            ' 子牙 is one element of two characters, so this array also has length 1.
            FASTary = New Object() {"子牙"}
            Xx0()
        ElseIf FAST = "姘" Then
            FASTary = New Object() {"頭"}
            Xx0()
        ElseIf FAST = "姿" Then
            FASTary = New Object() {"態", "勢", "色", "影"}
            Xx0()
        ElseIf FAST = "姣" Then
            FASTary = New Object() {"好", "美"}
            Xx0()
        ElseIf FAST = "姨" Then
            FASTary = New Object() {"丈", "媽"}
            Xx0()
        ElseIf FAST = "娃" Then
            FASTary = New Object() {"娃", "兒"}
            Xx0()
        ElseIf FAST = "姪" Then
            FASTary = New Object() {"子", "女", "兒", "孫"}
            Xx0()
        ElseIf FAST = "姦" Then
            FASTary = New Object() {"淫", "殺", "情", "污", "夫"}
            Xx0()
        ElseIf FAST = "威" Then
            ' This list holds 17 entries.
            FASTary = New Object() {"脅", "力", "廉", "權", "信", "風", "嚇", "望", "武", "嚴", "猛", "名", "靈", "勢", "逼", "赫", "儀"}
            Xx0()
        ElseIf FAST = "姻" Then
            FASTary = New Object() {"緣", "親"}
            Xx0()
        ElseIf FAST = "孩" Then
            FASTary = New Object() {"子", "童", "提", "兒"}
            Xx0()
        ElseIf FAST = "宣" Then
            ' 佈 and 布 are distinct characters and remain two separate elements, as with 嚐 and 嘗
            ' under 品.
            FASTary = New Object() {"佈", "導", "布", "傳", "告", "稱", "示", "判", "言", "揚", "誓", "讀", "戰", "洩", "慰", "紙", "統", "宗"}
            Xx0()
        ElseIf FAST = "宦" Then
            FASTary = New Object() {"官", "途"}
            Xx0()
        ElseIf FAST = "室" Then
            FASTary = New Object() {"內", "外", "友", "溫"}
            Xx0()
        ElseIf FAST = "客" Then
            ' 客 is also an entry in the lists under 待 and 政, so this branch serves a character
            ' that several other lists offer.
            FASTary = New Object() {"戶", "運", "車", "人", "觀", "家", "廳", "氣", "機", "滿", "房", "輪", "串", "商", "席", "棧", "套", "船"}
            Xx0()
        ElseIf FAST = "宥" Then
            FASTary = New Object() {"恕"}
            Xx0()
        ElseIf FAST = "封" Then
            FASTary = New Object() {"閉", "鎖", "殺", "面", "條", "死", "口", "號", "建", "存", "套", "為", "住", "上", "侯", "國", "港", "印"}
            Xx0()
        ElseIf FAST = "屎" Then
            FASTary = New Object() {"尿"}
            Xx0()
        ElseIf FAST = "屏" Then
            FASTary = New Object() {"東", "障", "風", "退", "除", "氣", "蔽"}
            Xx0()
        ElseIf FAST = "屍" Then
            FASTary = New Object() {"體", "骨", "首", "骸"}
            Xx0()
        ElseIf FAST = "屋" Then
            FASTary = New Object() {"主", "頂", "子", "簷", "瓦", "脊", "舍", "宇", "門", "面", "基"}
            Xx0()
        ElseIf FAST = "巷" Then
            FASTary = New Object() {"子", "弄", "議", "戰"}
            Xx0()
        ElseIf FAST = "帝" Then
            FASTary = New Object() {"國", "王", "君", "制", "位"}
            Xx0()
        ElseIf FAST = "幽" Then
            FASTary = New Object() {"默", "靈", "會", "情", "幽", "雅", "靜", "禁", "美", "谷", "暗", "魂", "居", "冥", "深", "蘭", "人", "怨"}
            Xx0()
        ElseIf FAST = "度" Then
            FASTary = New Object() {"過", "假", "日", "數", "外", "量"}
            Xx0()
        ElseIf FAST = "建" Then
            FASTary = New Object() {"設", "議", "立", "築", "廠", "國", "造", "材", "交", "成", "地", "中", "言", "台", "功", "黨", "樹", "安"}
            Xx0()
        ElseIf FAST = "弭" Then
            FASTary = New Object() {"平", "兵"}
            Xx0()
        ElseIf FAST = "彥" Then
            FASTary = New Object() {"士"}
            Xx0()
        ElseIf FAST = "待" Then
            ' 客 and 查 in this list are both keys, while 到 is not. An entry does not need a branch
            ' of its own.
            FASTary = New Object() {"遇", "命", "在", "查", "客", "續", "產", "會", "到"}
            Xx0()
        ElseIf FAST = "律" Then
            FASTary = New Object() {"師", "己", "詩", "令", "法"}
            Xx0()
        ElseIf FAST = "徇" Then
            FASTary = New Object() {"私"}
            Xx0()
        ElseIf FAST = "後" Then
            ' 勁 in this list is a key higher up. Keys are tested in the order written here,
            ' whatever order their characters appear in within lists.
            FASTary = New Object() {"來", "市", "果", "者", "龍", "續", "面", "勁", "方", "衛", "盾", "座", "代", "悔", "門", "天", "援", "勤"}
            Xx0()
        ElseIf FAST = "怒" Then
            FASTary = New Object() {"火", "氣", "罵", "目", "吼", "濤", "放", "潮", "江", "號"}
            Xx0()
        ElseIf FAST = "思" Then
            FASTary = New Object() {"想", "考", "索", "潮", "維", "量", "念", "鄉", "古", "路", "慮", "議", "源", "緒", "慕", "親", "辨", "忖"}
            Xx0()
        ElseIf FAST = "怠" Then
            FASTary = New Object() {"工", "駛", "忽", "慢"}
            Xx0()
        ElseIf FAST = "急" Then
            ' 待 in this list is also a key further up, with nine entries.
            FASTary = New Object() {"救", "於", "速", "遽", "需", "性", "迫", "難", "診", "忙", "切", "劇", "待", "件", "促", "躁", "轉", "電"}
            Xx0()
        ElseIf FAST = "怎" Then
            FASTary = New Object() {"麼", "樣", "能", "會", "不", "的", "敢", "生", "肯"}
            Xx0()
        ElseIf FAST = "怨" Then
            FASTary = New Object() {"言", "聲", "氣", "恨", "懟", "尤", "憤", "偶", "怒", "悔", "女", "歎"}
            Xx0()
        ElseIf FAST = "恍" Then
            FASTary = New Object() {"惚", "然", "若"}
            Xx0()
        ElseIf FAST = "恰" Then
            FASTary = New Object() {"當", "好", "恰", "巧", "似", "如", "值"}
            Xx0()
        ElseIf FAST = "恨" Then
            FASTary = New Object() {"死", "事"}
            Xx0()
        ElseIf FAST = "恢" Then
            ' This list has three entries, one of them 恢 itself. Here the key's own entry comes
            ' last.
            FASTary = New Object() {"復", "宏", "恢"}
            Xx0()
        ElseIf FAST = "恆" Then
            FASTary = New Object() {"春", "久", "產", "溫", "常", "心", "星", "定"}
            Xx0()
        ElseIf FAST = "恃" Then
            FASTary = New Object() {"寵", "才"}
            Xx0()
        ElseIf FAST = "恬" Then
            FASTary = New Object() {"適", "靜", "淡"}
            Xx0()
        ElseIf FAST = "恫" Then
            FASTary = New Object() {"嚇", "瘝"}
            Xx0()
        ElseIf FAST = "恪" Then
            FASTary = New Object() {"遵", "守"}
            Xx0()
        ElseIf FAST = "恤" Then
            FASTary = New Object() {"民", "貧"}
            Xx0()
        ElseIf FAST = "扁" Then
            FASTary = New Object() {"平", "柏", "擔"}
            Xx0()
        ElseIf FAST = "拜" Then
            ' 拜 sits fifth of 18, so a key's own entry need not come first in its list.
            FASTary = New Object() {"訪", "會", "託", "年", "拜", "師", "佛", "見", "祭", "壽", "堂", "讀", "金", "把", "謝", "禮", "廟", "望"}
            Xx0()
        ElseIf FAST = "挖" Then
            FASTary = New Object() {"掘", "角", "出", "取", "走", "土", "空", "掉", "地", "除", "井", "苦", "洞"}
            Xx0()
        ElseIf FAST = "按" Then
            FASTary = New Object() {"照", "摩", "鈕", "時", "月", "下", "理", "日", "鍵", "期", "此", "住", "址", "例", "序", "捺"}
            Xx0()
        ElseIf FAST = "拼" Then
            FASTary = New Object() {"命", "音", "貼", "湊", "成", "字", "死", "出"}
            Xx0()
        ElseIf FAST = "拭" Then
            FASTary = New Object() {"目", "去", "淚", "淨", "乾"}
            Xx0()
        ElseIf FAST = "持" Then
            FASTary = New Object() {"續", "有", "股", "刀", "平", "久", "分", "家", "身", "戒", "衡"}
            Xx0()
        ElseIf FAST = "拮" Then
            FASTary = New Object() {"据"}
            Xx0()
        ElseIf FAST = "指" Then
            FASTary = New Object() {"出", "示", "責", "數", "稱", "標", "揮", "導", "控", "定", "認", "派", "紋", "為", "摘", "證", "向", "點"}
            Xx0()
        ElseIf FAST = "拱" Then
            FASTary = New Object() {"手", "門", "橋", "起", "形"}
            Xx0()
        ElseIf FAST = "拷" Then
            FASTary = New Object() {"貝", "打", "問"}
            Xx0()
        ElseIf FAST = "拯" Then
            FASTary = New Object() {"救"}
            Xx0()
        ElseIf FAST = "括" Then
            ' 約肌 is a single two-character element, giving a one-element array.
            FASTary = New Object() {"約肌"}
            Xx0()
        ElseIf FAST = "拾" Then
            FASTary = New Object() {"獲", "起", "取", "穗", "掇", "得", "級", "荒"}
            Xx0()
        ElseIf FAST = "挑" Then
            FASTary = New Object() {"戰", "選", "起", "釁", "剔", "出", "逗", "水", "燈", "撥", "揀", "錯", "食", "擔", "夫", "運", "花"}
            Xx0()
        ElseIf FAST = "政" Then
            FASTary = New Object() {"府", "治", "策", "黨", "壇", "權", "務", "經", "大", "見", "局", "界", "客", "績", "令", "要", "變", "情"}
            Xx0()
        ElseIf FAST = "故" Then
            FASTary = New Object() {"事", "意", "障", "鄉", "而", "宮", "居", "里", "國", "人", "舊", "土", "我", "實", "園", "友", "老", "地"}
            Xx0()
        ElseIf FAST = "施" Then
            FASTary = New Object() {"工", "政", "行", "以", "展", "加", "放", "暴", "予", "肥", "藥", "用", "捨", "主", "教", "為", "救", "力"}
            Xx0()
        ElseIf FAST = "既" Then
            FASTary = New Object() {"然", "已", "定", "是", "而"}
            Xx0()
        ElseIf FAST = "春" Then
            FASTary = New Object() {"節", "天", "聯", "季", "風", "暉", "華", "秋", "霖", "雨", "日", "訊", "假", "耕", "宮", "藥", "光", "酒"}
            Xx0()
        ElseIf FAST = "昭" Then
            FASTary = New Object() {"和", "示", "雪", "告", "彰", "顯", "著"}
            Xx0()
        ElseIf FAST = "映" Then
            FASTary = New Object() {"出", "入", "照", "像", "對"}
            Xx0()
        ElseIf FAST = "昧" Then
            FASTary = New Object() {"著良心"}
            Xx0()
        ElseIf FAST = "是" Then
            ' 故 in this list is also a key higher up, with 18 entries.
            FASTary = New Object() {"否", "以", "非", "故"}
            Xx0()
        ElseIf FAST = "星" Then
            FASTary = New Object() {"期", "馳", "光", "星", "座", "辰", "馬", "際", "雲", "洲", "象", "球", "相", "群", "火", "夜", "河", "空"}
            Xx0()
        ElseIf FAST = "昨" Then
            FASTary = New Object() {"天", "日", "晚", "夜"}
            Xx0()
        ElseIf FAST = "柿" Then
            FASTary = New Object() {"子"}
            Xx0()
        ElseIf FAST = "染" Then
            FASTary = New Object() {"上", "整", "有", "料", "指", "色", "成", "缸", "髮", "病", "患"}
            Xx0()
        ElseIf FAST = "柱" Then
            FASTary = New Object() {"子", "石", "狀"}
            Xx0()
        ElseIf FAST = "柔" Then
            FASTary = New Object() {"道", "和", "性", "軟", "情", "美", "順", "弱", "媚", "嫩", "細", "滑"}
            Xx0()
        ElseIf FAST = "某" Then
            ' 某 sits fourth of seven entries here.
            FASTary = New Object() {"日", "人", "甲", "某", "事", "年", "月"}
            Xx0()
        ElseIf FAST = "柬" Then
            FASTary = New Object() {"國", "請"}
            Xx0()
        ElseIf FAST = "架" Then
            FASTary = New Object() {"構", "設", "勢", "式", "上", "空", "子", "起", "屋", "住", "走", "開", "橋"}
            Xx0()
        ElseIf FAST = "枯" Then
            FASTary = New Object() {"竭", "萎", "死", "水", "坐", "燥", "樹", "木", "黃", "槁", "枝", "骨", "井", "乾", "葉", "瘦", "寂"}
            Xx0()
        ElseIf FAST = "柵" Then
            FASTary = New Object() {"欄", "門"}
            Xx0()
        ElseIf FAST = "柯" Then
            FASTary = New Object() {"達"}
            Xx0()
        ElseIf FAST = "柑" Then
            FASTary = New Object() {"桔", "橘"}
            Xx0()
        ElseIf FAST = "柚" Then
            FASTary = New Object() {"子", "木"}
            Xx0()
        ElseIf FAST = "查" Then
            ' 封 in this list is a key higher up, with 18 entries.
            FASTary = New Object() {"獲", "緝", "出", "證", "報", "明", "詢", "核", "看", "訪", "驗", "辦", "理", "到", "覺", "封", "勤", "案"}
            Xx0()
        ElseIf FAST = "枸" Then
            FASTary = New Object() {"杞"}
            Xx0()
        ElseIf FAST = "柏" Then
            ' This is the last key before the fallback. A new branch belongs above the Else so
            ' that X7 still receives only the characters this method does not match.
            FASTary = New Object() {"油", "林", "樹", "木"}
            ' With FAST = 柏, every earlier key has been compared before this one matches, so keys
            ' near the end take the most comparisons. Under VB string rules, a FAST of Nothing
            ' compares equal to an empty string. It matches no key and falls through to X7, as any
            ' unmatched character does.
            Xx0()
        Else : X7()
        End If
    End Sub
End Class

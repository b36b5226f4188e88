Imports System.Data.OleDb
Imports evtenor.Module2
Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Looks up the characters offered after FAST for one block of keys and calls Xx0 on the first
    ''' match. A FAST not listed here is passed on to X18, so each character is handled by the first
    ''' method in the chain that lists it. Only a FAST exactly equal to one of these single
    ''' characters matches. An empty string or a multi-character value falls through every check.
    ''' </summary>
    Public Sub X17()

        ' Every block follows the same three steps: assign a new FASTary, call Xx0, then Exit Sub.
        ' For example, FAST = "碩" gives a four-entry list, indices 0 to 3, and X18 is never
        ' reached.
        If FAST = "磁" Then
            ' A new array is built on every match, so nothing from an earlier lookup carries over.
            ' Entries keep the order written here. Elements are typed Object but all hold strings.
            FASTary = New Object() {"磚", "性", "場", "帶", "片", "鐵", "碟", "頭", "力", "石", "器", "製", "條", "化"}
            ' Xx0 takes no arguments, so FASTary must be assigned before this call for the new
            ' list to be in place when it runs.
            Xx0()
            ' Without this exit, the checks below would still run and X18 would be called after a
            ' match, passing the character on to the next block as well.
            Exit Sub
        End If

        ' 碟 is both a key here and entry 10 of the 磁 list above. The two lookups are separate, and
        ' this block runs only when FAST itself equals 碟. The two-entry list has indices 0 and 1.
        If FAST = "碟" Then
            FASTary = New Object() {"片", "子"}
            Xx0()
            Exit Sub
        End If

        ' Twelve entries, indices 0 to 11. The order written here is the order stored in FASTary,
        ' so 潭 is at index 0 and 空 at index 11.
        If FAST = "碧" Then
            FASTary = New Object() {"潭", "玉", "海", "山", "綠", "波", "草", "水", "眼", "色", "江", "空"}
            Xx0()
            Exit Sub
        End If

        ' 化 appears here and also in the 磁 list. Each match builds its own array, so two keys can
        ' share an entry without affecting each other.
        If FAST = "碳" Then
            FASTary = New Object() {"酸", "化", "素"}
            Xx0()
            Exit Sub
        End If

        If FAST = "碩" Then
            FASTary = New Object() {"士", "大", "果", "彥"}
            Xx0()
            Exit Sub
        End If

        If FAST = "禎" Then
            ' A one-entry list is valid and is handled the same way as longer lists.
            FASTary = New Object() {"祥"}
            Xx0()
            Exit Sub
        End If

        ' 福 comes before 禍 in this chain, yet 禍 lists 福 at index 6. Since each check is an exact
        ' equality, the order of the two blocks does not change which list either key receives.
        If FAST = "福" Then
            ' Eighteen entries is the longest list in this block. Many keys stop at exactly that
            ' count.
            FASTary = New Object() {"利", "建", "祉", "特", "州", "音", "壽", "華", "星", "林", "安", "和", "隆", "地", "氣", "樂", "澤", "份"}
            Xx0()
            Exit Sub
        End If

        ' Ten entries, indices 0 to 9. 端 at index 4 and 種 at index 8 are also keys further down,
        ' but they are reached only when FAST holds them directly.
        If FAST = "禍" Then
            FASTary = New Object() {"首", "害", "根", "患", "端", "水", "福", "事", "種", "胎"}
            Xx0()
            Exit Sub
        End If

        ' Seventeen entries, indices 0 to 16. Lengths differ from key to key, and nothing here
        ' pads a list to a common size, so FASTary's length changes with each match.
        If FAST = "種" Then
            FASTary = New Object() {"植", "類", "子", "族", "下", "菜", "田", "因", "豬", "樹", "稻", "地", "花", "性", "起", "牛", "馬"}
            Xx0()
            Exit Sub
        End If

        ' Eighteen entries, indices 0 to 17. A key with this many suggestions still follows the
        ' same three steps as a one-entry key.
        If FAST = "稱" Then
            FASTary = New Object() {"為", "讚", "呼", "許", "道", "職", "霸", "號", "王", "做", "羡", "謂", "作", "譽", "臣", "頌", "雄", "心"}
            Xx0()
            Exit Sub
        End If

        ' A one-entry list gives FASTary a single element at index 0.
        If FAST = "窪" Then
            FASTary = New Object() {"地"}
            Xx0()
            Exit Sub
        End If

        If FAST = "窩" Then
            FASTary = New Object() {"囊", "心", "藏", "巢"}
            Xx0()
            Exit Sub
        End If

        If FAST = "竭" Then
            FASTary = New Object() {"盡", "力", "誠", "慮"}
            Xx0()
            Exit Sub
        End If

        ' Thirteen entries, indices 0 to 12. This is the key that appears as an entry in the 禍
        ' list. It is matched here only when FAST equals 端 itself.
        If FAST = "端" Then
            FASTary = New Object() {"午", "正", "倪", "的", "賴", "陽", "視", "莊", "詳", "坐", "出", "由", "菜"}
            Xx0()
            Exit Sub
        End If

        If FAST = "管" Then
            ' The key can appear in its own list; here 管 sits at index 12, for the doubled form.
            ' Both 弦 and 絃 are listed as separate entries.
            FASTary = New Object() {"理", "制", "道", "線", "轄", "區", "教", "束", "弦", "用", "樂", "子", "管", "事", "家", "壁", "狀", "絃"}
            Xx0()
            Exit Sub
        End If

        If FAST = "箋" Then
            FASTary = New Object() {"紙"}
            Xx0()
            Exit Sub
        End If

        If FAST = "筵" Then
            FASTary = New Object() {"席"}
            Xx0()
            Exit Sub
        End If

        ' 帳 at index 5 and 賬 at index 16 are kept as separate entries, so both are offered. The
        ' list has 18 entries in total.
        If FAST = "算" Then
            FASTary = New Object() {"是", "了", "數", "出", "法", "帳", "得", "命", "盤", "計", "作", "術", "上", "式", "學", "做", "賬", "題"}
            Xx0()
            Exit Sub
        End If

        If FAST = "箝" Then
            FASTary = New Object() {"制"}
            Xx0()
            Exit Sub
        End If

        If FAST = "箇" Then
            FASTary = New Object() {"中"}
            Xx0()
            Exit Sub
        End If

        If FAST = "粽" Then
            FASTary = New Object() {"子"}
            Xx0()
            Exit Sub
        End If

        ' Eighteen entries, indices 0 to 17.
        If FAST = "精" Then
            FASTary = New Object() {"神", "緻", "密", "彩", "美", "華", "簡", "品", "心", "英", "確", "力", "進", "良", "湛", "采", "明", "巧"}
            Xx0()
            Exit Sub
        End If

        If FAST = "綻" Then
            FASTary = New Object() {"放", "開"}
            Xx0()
            Exit Sub
        End If

        If FAST = "綜" Then
            FASTary = New Object() {"合", "藝", "觀", "括"}
            Xx0()
            Exit Sub
        End If

        If FAST = "綽" Then
            ' The list includes the key itself, offering the doubled form 綽綽.
            FASTary = New Object() {"號", "綽", "約"}
            Xx0()
            Exit Sub
        End If

        ' 綠 is a key here and also an entry in the 碧 list (index 4) and the 翠 list (index 0). Only
        ' a FAST equal to 綠 reaches this 18-entry list.
        If FAST = "綠" Then
            FASTary = New Object() {"化", "色", "地", "島", "豆", "肥", "燈", "意", "野", "洲", "卡", "茶", "蔭", "帽", "水", "藻", "芽", "竹"}
            Xx0()
            Exit Sub
        End If

        If FAST = "緊" Then
            ' 緊 lists itself at index 5 for the doubled form.
            FASTary = New Object() {"急", "張", "縮", "密", "迫", "緊", "鄰", "湊", "閉", "跟", "繃", "接", "握", "身", "要", "貼", "挨", "促"}
            Xx0()
            Exit Sub
        End If

        If FAST = "網" Then
            FASTary = New Object() {"路", "球", "羅", "絡", "狀", "子", "魚", "目", "膜", "住", "籃", "架"}
            Xx0()
            Exit Sub
        End If

        ' 目 appears in this list and also in the 網 list above. Each list is built fresh, so
        ' sharing an entry has no side effect.
        If FAST = "綱" Then
            FASTary = New Object() {"領", "要", "紀", "目"}
            Xx0()
            Exit Sub
        End If

        If FAST = "綺" Then
            FASTary = New Object() {"麗", "雲"}
            Xx0()
            Exit Sub
        End If

        If FAST = "綢" Then
            FASTary = New Object() {"子", "緞"}
            Xx0()
            Exit Sub
        End If

        If FAST = "綿" Then
            ' 綿 lists itself first, so the doubled form is the first offered.
            FASTary = New Object() {"綿", "延", "羊", "密", "長"}
            Xx0()
            Exit Sub
        End If

        If FAST = "綵" Then
            FASTary = New Object() {"球", "排"}
            Xx0()
            Exit Sub
        End If

        ' Eight entries, indices 0 to 7.
        If FAST = "維" Then
            FASTary = New Object() {"持", "護", "修", "繫", "生", "新", "艱", "文"}
            Xx0()
            Exit Sub
        End If

        If FAST = "綬" Then
            FASTary = New Object() {"帶"}
            Xx0()
            Exit Sub
        End If

        If FAST = "罰" Then
            FASTary = New Object() {"款", "金", "鍰", "單", "則", "跪", "錢", "站", "酒"}
            Xx0()
            Exit Sub
        End If

        ' 翠 is a key here and also the single entry of the 翡 list just below. Each lookup stays
        ' separate.
        If FAST = "翠" Then
            FASTary = New Object() {"綠", "玉", "華", "柏", "微", "鳥"}
            Xx0()
            Exit Sub
        End If

        If FAST = "翡" Then
            FASTary = New Object() {"翠"}
            Xx0()
            Exit Sub
        End If

        ' Eleven entries, indices 0 to 10. 聞 also appears as the last entry of the 與 list further
        ' down.
        If FAST = "聞" Then
            FASTary = New Object() {"名", "訊", "風", "到", "人", "道", "問", "見", "知", "得", "達"}
            Xx0()
            Exit Sub
        End If

        ' Fourteen entries, indices 0 to 13.
        If FAST = "聚" Then
            FASTary = New Object() {"集", "會", "合", "賭", "餐", "眾", "落", "居", "首", "光", "頭", "積", "攏", "變"}
            Xx0()
            Exit Sub
        End If

        If FAST = "肇" Then
            FASTary = New Object() {"事", "因", "禍", "始", "端", "興", "建", "基", "造"}
            Xx0()
            Exit Sub
        End If

        If FAST = "腐" Then
            FASTary = New Object() {"爛", "敗", "蝕", "朽", "化", "臭", "壞", "肉", "氣"}
            Xx0()
            Exit Sub
        End If

        If FAST = "膀" Then
            FASTary = New Object() {"胱", "子", "臂"}
            Xx0()
            Exit Sub
        End If

        If FAST = "膏" Then
            FASTary = New Object() {"藥"}
            Xx0()
            Exit Sub
        End If

        If FAST = "腿" Then
            FASTary = New Object() {"力"}
            Xx0()
            Exit Sub
        End If

        ' Three entries. 南 and 北 also appear in the 閩 list further down, and 北 in the 寮 list.
        If FAST = "臺" Then
            FASTary = New Object() {"灣", "南", "北"}
            Xx0()
            Exit Sub
        End If

        If FAST = "與" Then
            FASTary = New Object() {"會", "其", "否", "賽", "共", "聞"}
            Xx0()
            Exit Sub
        End If

        ' Eighteen entries, indices 0 to 17.
        If FAST = "舞" Then
            FASTary = New Object() {"蹈", "台", "廳", "弊", "會", "獅", "場", "龍", "曲", "女", "池", "步", "姿", "星", "技", "客", "迷", "動"}
            Xx0()
            Exit Sub
        End If

        If FAST = "艋" Then
            FASTary = New Object() {"舺"}
            Xx0()
            Exit Sub
        End If

        If FAST = "蓆" Then
            FASTary = New Object() {"子"}
            Xx0()
            Exit Sub
        End If

        If FAST = "蓄" Then
            FASTary = New Object() {"意", "水", "積", "勢", "養"}
            Xx0()
            Exit Sub
        End If

        ' Twelve entries, indices 0 to 11.
        If FAST = "蒙" Then
            FASTary = New Object() {"面", "受", "古", "上", "羞", "蔽", "混", "胞", "塵", "恬", "昧", "騙"}
            Xx0()
            Exit Sub
        End If

        If FAST = "蒞" Then
            FASTary = New Object() {"臨"}
            Xx0()
            Exit Sub
        End If

        If FAST = "蒲" Then
            FASTary = New Object() {"團", "葵", "扇", "劍"}
            Xx0()
            Exit Sub
        End If

        If FAST = "蒜" Then
            FASTary = New Object() {"頭", "泥", "苗", "瓣"}
            Xx0()
            Exit Sub
        End If

        ' Thirteen entries, indices 0 to 12.
        If FAST = "蓋" Then
            FASTary = New Object() {"章", "上", "好", "頭", "住", "起", "子", "板", "世", "印", "頂", "瑞", "爾"}
            Xx0()
            Exit Sub
        End If

        If FAST = "蒸" Then
            FASTary = New Object() {"餾", "汽", "氣", "發", "籠", "熱", "餃"}
            Xx0()
            Exit Sub
        End If

        If FAST = "蓓" Then
            FASTary = New Object() {"蕾"}
            Xx0()
            Exit Sub
        End If

        If FAST = "蒐" Then
            FASTary = New Object() {"集", "證", "購", "羅", "求"}
            Xx0()
            Exit Sub
        End If

        If FAST = "蒼" Then
            ' 蒼 appears in its own list at index 9.
            FASTary = New Object() {"蠅", "白", "松", "生", "天", "海", "老", "翠", "茫", "蒼", "涼", "然", "鷹"}
            Xx0()
            Exit Sub
        End If

        If FAST = "蓑" Then
            FASTary = New Object() {"衣"}
            Xx0()
            Exit Sub
        End If

        If FAST = "蓊" Then
            FASTary = New Object() {"鬱"}
            Xx0()
            Exit Sub
        End If

        If FAST = "蜿" Then
            FASTary = New Object() {"蜒"}
            Xx0()
            Exit Sub
        End If

        If FAST = "蜜" Then
            FASTary = New Object() {"月", "餞", "蜂"}
            Xx0()
            Exit Sub
        End If

        If FAST = "蜻" Then
            FASTary = New Object() {"蜓"}
            Xx0()
            Exit Sub
        End If

        If FAST = "蜥" Then
            FASTary = New Object() {"蝪"}
            Xx0()
            Exit Sub
        End If

        If FAST = "蜘" Then
            FASTary = New Object() {"蛛"}
            Xx0()
            Exit Sub
        End If

        ' 蝕 is a key here and also entry 2 of the 腐 list above. The two lookups are independent.
        If FAST = "蝕" Then
            FASTary = New Object() {"本", "成"}
            Xx0()
            Exit Sub
        End If

        If FAST = "蜷" Then
            FASTary = New Object() {"曲", "縮", "伏"}
            Xx0()
            Exit Sub
        End If

        If FAST = "裹" Then
            FASTary = New Object() {"傷", "足", "上", "住", "脅", "腳"}
            Xx0()
            Exit Sub
        End If

        If FAST = "裸" Then
            FASTary = New Object() {"露", "體", "身", "裎", "奔", "胸"}
            Xx0()
            Exit Sub
        End If

        ' 製 is a key here and also entry 11 of the 磁 list at the top. This 17-entry list is used
        ' only when FAST equals 製.
        If FAST = "製" Then
            FASTary = New Object() {"造", "作", "品", "成", "程", "藥", "片", "鞋", "糖", "圖", "版", "做", "法", "冰", "紙", "為", "革"}
            Xx0()
            Exit Sub
        End If

        If FAST = "裨" Then
            FASTary = New Object() {"益", "將"}
            Xx0()
            Exit Sub
        End If

        If FAST = "誦" Then
            FASTary = New Object() {"經", "讀"}
            Xx0()
            Exit Sub
        End If

        If FAST = "誌" Then
            FASTary = New Object() {"喜", "慶"}
            Xx0()
            Exit Sub
        End If

        ' Thirteen entries, indices 0 to 12.
        If FAST = "語" Then
            FASTary = New Object() {"言", "氣", "文", "音", "彙", "意", "調", "法", "塞", "詞", "句", "云", "錄"}
            Xx0()
            Exit Sub
        End If

        If FAST = "誣" Then
            FASTary = New Object() {"陷", "告", "賴", "蔑", "衊", "害", "控", "詆"}
            Xx0()
            Exit Sub
        End If

        ' Eighteen entries. 認 also appears at index 3 of the 誤 list below. That entry is part of
        ' 誤's suggestions and does not trigger this block.
        If FAST = "認" Then
            FASTary = New Object() {"為", "定", "識", "同", "真", "知", "購", "股", "可", "證", "清", "錯", "出", "屍", "罪", "領", "捐", "得"}
            Xx0()
            Exit Sub
        End If

        If FAST = "誡" Then
            FASTary = New Object() {"律"}
            Xx0()
            Exit Sub
        End If

        If FAST = "誓" Then
            FASTary = New Object() {"言", "死", "詞", "師", "約"}
            Xx0()
            Exit Sub
        End If

        ' Eighteen entries, indices 0 to 17.
        If FAST = "誤" Then
            FASTary = New Object() {"會", "解", "導", "認", "差", "傳", "觸", "食", "傷", "殺", "判", "點", "信", "闖", "國", "寫", "報", "事"}
            Xx0()
            Exit Sub
        End If

        If FAST = "說" Then
            FASTary = New Object() {"明", "法", "話", "詞", "出", "服", "來", "謊", "起", "到", "道", "完", "穿", "辭", "好", "成", "項", "笑"}
            Xx0()
            Exit Sub
        End If

        If FAST = "誥" Then
            FASTary = New Object() {"封"}
            Xx0()
            Exit Sub
        End If

        ' Fifteen entries, indices 0 to 14.
        If FAST = "誘" Then
            FASTary = New Object() {"因", "惑", "騙", "人", "拐", "導", "殺", "餌", "出", "捕", "引", "發", "入", "姦", "敵"}
            Xx0()
            Exit Sub
        End If

        ' Eighteen entries. 語 at index 5 is also a key above, and it is matched only when FAST
        ' holds it directly.
        If FAST = "豪" Then
            FASTary = New Object() {"雨", "華", "爽", "邁", "放", "語", "賭", "情", "氣", "客", "門", "奢", "舉", "傑", "飲", "興", "俠", "奪"}
            Xx0()
            Exit Sub
        End If

        If FAST = "貌" Then
            FASTary = New Object() {"美", "合", "似"}
            Xx0()
            Exit Sub
        End If

        If FAST = "賓" Then
            FASTary = New Object() {"館", "士", "客", "州", "果", "主", "從"}
            Xx0()
            Exit Sub
        End If

        If FAST = "賑" Then
            FASTary = New Object() {"災", "濟"}
            Xx0()
            Exit Sub
        End If

        If FAST = "賒" Then
            FASTary = New Object() {"借", "帳", "欠", "貸"}
            Xx0()
            Exit Sub
        End If

        If FAST = "赫" Then
            ' 赫 lists itself last, after the two other entries.
            FASTary = New Object() {"然", "塞", "赫"}
            Xx0()
            Exit Sub
        End If

        If FAST = "趙" Then
            FASTary = New Object() {"國"}
            Xx0()
            Exit Sub
        End If

        ' Eighteen entries. 緊 at index 1 and 製 at index 13 are also keys earlier in this method.
        If FAST = "趕" Then
            FASTary = New Object() {"到", "緊", "工", "快", "來", "上", "出", "辦", "走", "忙", "著", "集", "去", "製", "場", "路", "早", "考"}
            Xx0()
            Exit Sub
        End If

        If FAST = "輔" Then
            FASTary = New Object() {"導", "助", "選", "大", "佐", "弼", "仁", "幣", "翼"}
            Xx0()
            Exit Sub
        End If

        ' Eighteen entries, indices 0 to 17.
        If FAST = "輕" Then
            FASTary = New Object() {"易", "鬆", "微", "油", "重", "言", "忽", "巧", "型", "視", "便", "生", "快", "薄", "率", "度", "聲", "蔑"}
            Xx0()
            Exit Sub
        End If

        If FAST = "輓" Then
            FASTary = New Object() {"歌", "聯", "詞"}
            Xx0()
            Exit Sub
        End If

        If FAST = "辣" Then
            FASTary = New Object() {"椒", "手"}
            Xx0()
            Exit Sub
        End If

        ' Eighteen entries. 遠 is also index 1 of the 遙 list further down, where it stays an
        ' ordinary entry.
        If FAST = "遠" Then
            FASTary = New Object() {"東", "景", "離", "處", "征", "洋", "程", "大", "播", "近", "方", "見", "眺", "地", "路", "走", "望", "去"}
            Xx0()
            Exit Sub
        End If

        If FAST = "遜" Then
            FASTary = New Object() {"色", "位"}
            Xx0()
            Exit Sub
        End If

        If FAST = "遣" Then
            FASTary = New Object() {"返", "送", "散", "使"}
            Xx0()
            Exit Sub
        End If

        If FAST = "遙" Then
            ' 遙 lists itself at index 3.
            FASTary = New Object() {"控", "遠", "望", "遙", "想", "祭", "見"}
            Xx0()
            Exit Sub
        End If

        ' Twelve entries, indices 0 to 11.
        If FAST = "遞" Then
            FASTary = New Object() {"補", "交", "減", "增", "送", "上", "給", "解", "延", "變", "進", "呈"}
            Xx0()
            Exit Sub
        End If

        If FAST = "鄙" Then
            FASTary = New Object() {"視", "夷", "陋", "棄", "薄"}
            Xx0()
            Exit Sub
        End If

        If FAST = "酵" Then
            FASTary = New Object() {"素", "母"}
            Xx0()
            Exit Sub
        End If

        ' Twelve entries. 酸 also appears at index 0 of the 碳 list and at index 3 of the 鼻 list.
        ' Neither reference reaches this block.
        If FAST = "酸" Then
            FASTary = New Object() {"痛", "性", "鹼", "菜", "奶", "化", "澀", "度", "梅", "味", "腐", "辛"}
            Xx0()
            Exit Sub
        End If

        If FAST = "酷" Then
            FASTary = New Object() {"熱", "似", "愛", "刑", "寒", "好"}
            Xx0()
            Exit Sub
        End If

        ' Eighteen entries, indices 0 to 17.
        If FAST = "銀" Then
            FASTary = New Object() {"行", "樓", "牌", "根", "幕", "色", "河", "髮", "器", "元", "座", "子", "盾", "紙", "幣", "圓", "光", "兩"}
            Xx0()
            Exit Sub
        End If

        ' Seventeen entries, indices 0 to 16. 板 at index 3 and 版 at index 16 are stored as
        ' separate entries.
        If FAST = "銅" Then
            FASTary = New Object() {"鑼", "牌", "像", "板", "鏡", "管", "線", "條", "器", "礦", "鼓", "錢", "絲", "幣", "山", "綠", "版"}
            Xx0()
            Exit Sub
        End If

        If FAST = "銘" Then
            FASTary = New Object() {"傳", "記", "謝", "文", "感"}
            Xx0()
            Exit Sub
        End If

        If FAST = "銓" Then
            FASTary = New Object() {"敘"}
            Xx0()
            Exit Sub
        End If

        If FAST = "銜" Then
            FASTary = New Object() {"接", "命", "結", "環", "憤"}
            Xx0()
            Exit Sub
        End If

        If FAST = "銑" Then
            FASTary = New Object() {"床", "鐵"}
            Xx0()
            Exit Sub
        End If

        If FAST = "閨" Then
            FASTary = New Object() {"房", "秀", "閣", "女", "怨"}
            Xx0()
            Exit Sub
        End If

        If FAST = "閩" Then
            FASTary = New Object() {"南", "江", "省", "北"}
            Xx0()
            Exit Sub
        End If

        ' 閣 is a key here and also index 2 of the 閨 list just above.
        If FAST = "閣" Then
            FASTary = New Object() {"揆", "員", "下", "樓"}
            Xx0()
            Exit Sub
        End If

        If FAST = "隙" Then
            FASTary = New Object() {"縫"}
            Xx0()
            Exit Sub
        End If

        If FAST = "障" Then
            FASTary = New Object() {"礙"}
            Xx0()
            Exit Sub
        End If

        If FAST = "際" Then
            FASTary = New Object() {"遇", "會"}
            Xx0()
            Exit Sub
        End If

        If FAST = "雌" Then
            FASTary = New Object() {"雄", "伏", "威"}
            Xx0()
            Exit Sub
        End If

        If FAST = "需" Then
            FASTary = New Object() {"要", "求", "用", "款"}
            Xx0()
            Exit Sub
        End If

        If FAST = "韶" Then
            FASTary = New Object() {"華", "光", "顏"}
            Xx0()
            Exit Sub
        End If

        If FAST = "頗" Then
            FASTary = New Object() {"為", "佳", "重", "覺", "好", "久"}
            Xx0()
            Exit Sub
        End If

        ' Eighteen entries. 銜 at index 13 is also a key above.
        If FAST = "領" Then
            FASTary = New Object() {"導", "袖", "先", "域", "土", "取", "隊", "回", "到", "款", "海", "養", "事", "銜", "情", "走", "略", "帶"}
            Xx0()
            Exit Sub
        End If

        If FAST = "颱" Then
            FASTary = New Object() {"風"}
            Xx0()
            Exit Sub
        End If

        If FAST = "餃" Then
            FASTary = New Object() {"子"}
            Xx0()
            Exit Sub
        End If

        If FAST = "餅" Then
            ' Both 乾 and 干 are kept as separate entries, so each is offered on its own.
            FASTary = New Object() {"乾", "干"}
            Xx0()
            Exit Sub
        End If

        If FAST = "駁" Then
            FASTary = New Object() {"回", "斥", "倒", "船"}
            Xx0()
            Exit Sub
        End If

        If FAST = "骯" Then
            FASTary = New Object() {"髒"}
            Xx0()
            Exit Sub
        End If

        If FAST = "骰" Then
            FASTary = New Object() {"子"}
            Xx0()
            Exit Sub
        End If

        If FAST = "魁" Then
            FASTary = New Object() {"梧", "星", "偉", "首"}
            Xx0()
            Exit Sub
        End If

        If FAST = "魂" Then
            FASTary = New Object() {"魄", "飛"}
            Xx0()
            Exit Sub
        End If

        If FAST = "鳴" Then
            FASTary = New Object() {"槍", "放", "笛", "金", "鳳", "叫", "冤"}
            Xx0()
            Exit Sub
        End If

        ' 鳳 is a key here and also index 4 of the 鳴 list just above. 儀 at index 5 is a key further
        ' down.
        If FAST = "鳳" Then
            FASTary = New Object() {"山", "凰", "梨", "仙", "蝶", "儀", "眼"}
            Xx0()
            Exit Sub
        End If

        ' Fifteen entries, indices 0 to 14.
        If FAST = "鼻" Then
            FASTary = New Object() {"子", "頭", "孔", "酸", "祖", "涕", "炎", "塞", "血", "音", "水", "尖", "樑", "部", "腔"}
            Xx0()
            Exit Sub
        End If

        ' Fifteen entries, indices 0 to 14.
        If FAST = "齊" Then
            FASTary = New Object() {"全", "集", "聲", "一", "力", "備", "心", "名", "唱", "人", "家", "國", "步", "王", "放"}
            Xx0()
            Exit Sub
        End If

        If FAST = "億" Then
            ' This list has a single entry three characters long. Entries are not always one
            ' character, so whatever consumes FASTary receives a whole phrase here.
            FASTary = New Object() {"載金城"}
            Xx0()
            Exit Sub
        End If

        If FAST = "儀" Then
            FASTary = New Object() {"式", "器", "態", "表", "隊", "容", "禮", "仗", "節"}
            Xx0()
            Exit Sub
        End If

        If FAST = "僻" Then
            FASTary = New Object() {"靜", "遠", "壤", "巷"}
            Xx0()
            Exit Sub
        End If

        If FAST = "僵" Then
            FASTary = New Object() {"持", "局", "化", "硬", "固", "直", "立", "屍", "住"}
            Xx0()
            Exit Sub
        End If

        If FAST = "價" Then
            FASTary = New Object() {"格", "值", "位", "錢", "碼", "款", "目"}
            Xx0()
            Exit Sub
        End If

        If FAST = "儉" Then
            FASTary = New Object() {"樸", "省"}
            Xx0()
            Exit Sub
        End If

        If FAST = "凜" Then
            ' 凜 lists itself last for the doubled form.
            FASTary = New Object() {"冽", "然", "凜"}
            Xx0()
            Exit Sub
        End If

        ' Sixteen entries, indices 0 to 15.
        If FAST = "劇" Then
            FASTary = New Object() {"團", "場", "本", "院", "情", "中", "烈", "毒", "變", "痛", "作", "挫", "校", "目", "跌", "務"}
            Xx0()
            Exit Sub
        End If

        If FAST = "劈" Then
            FASTary = New Object() {"頭", "材", "柴", "開"}
            Xx0()
            Exit Sub
        End If

        If FAST = "劉" Then
            FASTary = New Object() {"邦", "裕", "備"}
            Xx0()
            Exit Sub
        End If

        If FAST = "劍" Then
            FASTary = New Object() {"道", "拔", "潭", "術", "橋", "客", "俠", "氣"}
            Xx0()
            Exit Sub
        End If

        If FAST = "劊" Then
            ' A two-character entry is the only suggestion for 劊.
            FASTary = New Object() {"子手"}
            Xx0()
            Exit Sub
        End If

        If FAST = "厲" Then
            FASTary = New Object() {"害", "行", "聲", "鬼"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嘮" Then
            FASTary = New Object() {"叨"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嘻" Then
            ' 嘻 lists itself between the two other entries.
            FASTary = New Object() {"笑", "嘻", "皮"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嘹" Then
            FASTary = New Object() {"亮"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嘲" Then
            FASTary = New Object() {"諷", "弄", "笑"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嘴" Then
            FASTary = New Object() {"巴", "唇", "角", "臉", "硬", "饞"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嘩" Then
            ' 嘩 lists itself last.
            FASTary = New Object() {"然", "啦", "嘩"}
            Xx0()
            Exit Sub
        End If

        If FAST = "噓" Then
            FASTary = New Object() {"聲", "唏", "寒"}
            Xx0()
            Exit Sub
        End If

        If FAST = "噎" Then
            FASTary = New Object() {"住"}
            Xx0()
            Exit Sub
        End If

        ' Sixteen entries. 灑 at index 2 and 洒 at index 8 are both kept.
        If FAST = "噴" Then
            FASTary = New Object() {"出", "射", "灑", "漆", "霧", "泉", "氣", "火", "洒", "嘴", "飯", "發", "灌", "嚏", "壺", "口"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嘶" Then
            FASTary = New Object() {"叫", "啞"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嘯" Then
            FASTary = New Object() {"聲"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嘰" Then
            ' The only entry is a three-character string that completes a four-character
            ' expression starting with the key.
            FASTary = New Object() {"嘰喳喳"}
            Xx0()
            Exit Sub
        End If

        ' Eighteen entries. Both 加 at index 0 and 減 at index 12 are offered.
        If FAST = "增" Then
            FASTary = New Object() {"加", "資", "進", "添", "多", "強", "值", "長", "建", "產", "高", "援", "減", "大", "補", "收", "色", "光"}
            Xx0()
            Exit Sub
        End If

        If FAST = "墳" Then
            FASTary = New Object() {"墓", "地"}
            Xx0()
            Exit Sub
        End If

        If FAST = "墜" Then
            FASTary = New Object() {"落", "樓", "入", "下", "毀", "機", "地"}
            Xx0()
            Exit Sub
        End If

        If FAST = "墮" Then
            FASTary = New Object() {"落", "胎"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嬉" Then
            FASTary = New Object() {"戲", "笑", "鬧", "水", "遊"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嫻" Then
            FASTary = New Object() {"熟", "雅"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嬋" Then
            FASTary = New Object() {"娟"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嫵" Then
            FASTary = New Object() {"媚"}
            Xx0()
            Exit Sub
        End If

        ' Thirteen entries. 艷 at index 5 and 豔 at index 12 are kept as separate entries.
        If FAST = "嬌" Then
            FASTary = New Object() {"妻", "小", "柔", "娃", "美", "艷", "嫩", "客", "貴", "縱", "憨", "媚", "豔"}
            Xx0()
            Exit Sub
        End If

        If FAST = "寮" Then
            FASTary = New Object() {"國", "北"}
            Xx0()
            Exit Sub
        End If

        ' Eighteen entries, indices 0 to 17.
        If FAST = "寬" Then
            FASTary = New Object() {"鬆", "度", "廣", "敞", "闊", "容", "裕", "恕", "大", "限", "心", "厚", "幅", "慰", "窄", "宥", "赦", "宏"}
            Xx0()
            Exit Sub
        End If

        ' Eighteen entries, indices 0 to 17.
        If FAST = "審" Then
            FASTary = New Object() {"查", "議", "核", "理", "慎", "判", "計", "結", "定", "訊", "視", "閱", "問", "訂", "案", "度", "美", "察"}
            Xx0()
            Exit Sub
        End If

        ' Eighteen entries, indices 0 to 17.
        If FAST = "寫" Then
            FASTary = New Object() {"下", "作", "生", "信", "實", "成", "出", "字", "真", "照", "給", "完", "意", "法", "稿", "到", "來", "入"}
            Xx0()
            Exit Sub
        End If

        If FAST = "層" Then
            FASTary = New Object() {"次", "面"}
            Xx0()
            Exit Sub
        End If

        If FAST = "履" Then
            FASTary = New Object() {"行", "約", "新", "帶"}
            Xx0()
            Exit Sub
        End If

        If FAST = "幢" Then
            ' The sole suggestion for 幢 is the character itself.
            FASTary = New Object() {"幢"}
            Xx0()
            Exit Sub
        End If

        ' This is the last key checked here. A FAST of 幡 is matched only after every earlier
        ' comparison has failed, so the number of checks grows with a key's position in the chain.
        ' A key added below this block would also have to come before the X18 call, or it would
        ' never be reached.
        If FAST = "幡" Then
            FASTary = New Object() {"然"}
            Xx0()
            Exit Sub
        End If

        ' Reached only when no key above matched. FASTary is left as it was before this method ran
        ' and is not cleared here. Keys already handled in this method are never looked up again
        ' in X18.
        X18()

    End Sub

End Class

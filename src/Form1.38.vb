Partial Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Looks up the follow-up candidates for the character in FAST. Each call has exactly one
    ''' outcome. Either FASTary is replaced by the list for a matched character and Xx0 is called,
    ''' or nothing is assigned and X11 is called. The chain holds 176 branches, so a character that
    ''' is not listed costs 176 string comparisons before X11 runs.
    ''' </summary>
    Public Sub X10()
        ' Branches are tested top to bottom and only the first match runs, so a key added a second
        ' time further down would never be reached. Each key is one character, and a FAST value
        ' holding several characters matches none of them. When FAST is Nothing, the Visual Basic
        ' = operator treats it as an empty string, so it also falls through to X11.
        If FAST = "娼" Then
            ' Every branch builds a new array instead of editing the old one, so no candidates
            ' from the previous character carry over. Entries are stored as Object and keep the
            ' order written here.
            FASTary = New Object() {"寮", "妓", "婦"}
            ' Keep the assignment first. Xx0 is called only once FASTary already holds this
            ' character's list, and every branch below follows the same two-step order.
            Xx0()
        ElseIf FAST = "婢" Then
            ' A one-entry list still replaces FASTary with a new array, here with upper bound 0,
            ' so FAST = "婢" leaves FASTary(0) holding "女" and nothing else.
            FASTary = New Object() {"女"}
            ' Xx0 is the last statement in this branch, so once it returns X10 reaches End Sub
            ' without testing any further key and without calling X11.
            Xx0()
        ElseIf FAST = "婚" Then
            ' Nine entries give indexes 0 through 8. FAST = "婚" puts "姻" at FASTary(0) and "配" at
            ' FASTary(8), with the rest in between in the order written.
            FASTary = New Object() {"姻", "後", "禮", "前", "嫁", "事", "期", "約", "配"}
            Xx0()
        ElseIf FAST = "婆" Then
            ' A key may appear among its own candidates, as 婆 does here for 婆婆. 常, 密, 悠, 悽, 混, 淒,
            ' 淘 and 略 follow the same pattern.
            FASTary = New Object() {"婆", "媳", "娑", "家", "心", "子", "娘"}
            ' Whatever Xx0 leaves in FAST or FASTary is not read again by X10, because no
            ' statement follows the If chain.
            Xx0()
        ElseIf FAST = "孰" Then
            FASTary = New Object() {"知"}
            Xx0()
        ElseIf FAST = "寇" Then
            FASTary = New Object() {"讎"}
            Xx0()
        ElseIf FAST = "寅" Then
            ' Entries are not limited to one character. This one is three characters long and
            ' completes 寅吃卯糧, so anything reading FASTary has to accept strings of any length.
            FASTary = New Object() {"吃卯糧"}
            ' The three-character phrase is stored as one element, so FASTary.Length is 1 here,
            ' not 3, and FASTary(0) is the whole string "吃卯糧".
            Xx0()
        ElseIf FAST = "寄" Then
            ' This list has eighteen entries, the most any list in this method holds. 密, 專, 常, 帶
            ' and several others stop at the same count.
            FASTary = New Object() {"望", "放", "出", "給", "予", "託", "養", "回", "來", "存", "生", "居", "宿", "籍", "交", "語", "情", "賣"}
            ' FASTary's upper bound becomes 17 on this path. 宿 sits at index 12, and it is also a
            ' key a few branches down, but this branch only stores it as a string.
            Xx0()
        ElseIf FAST = "寂" Then
            FASTary = New Object() {"寞", "靜", "寥"}
            Xx0()
        ElseIf FAST = "宿" Then
            ' 宿 is a key here and also a candidate in the 寄 list above. Inside X10 the two uses
            ' are unrelated, because a branch is chosen only by FAST and never by what an earlier
            ' list contains.
            FASTary = New Object() {"舍", "命", "疾", "願", "業", "營", "因", "怨", "醉", "儒", "主"}
            Xx0()
        ElseIf FAST = "密" Then
            ' 佈 and 布 are separate strings, so both forms are offered as candidates. 帳 (蓬 and 篷),
            ' 推 (薦 and 荐) and 疏 (浚 and 濬) do the same.
            FASTary = New Object() {"切", "集", "度", "碼", "封", "佈", "談", "閉", "醫", "室", "友", "密", "探", "件", "電", "布", "訪", "宗"}
            Xx0()
        ElseIf FAST = "專" Then
            ' 專 holds eighteen entries, so FASTary runs from index 0 to 17 here, against 0 to 0
            ' for 婢. Code that walks FASTary has to take its bounds from the array rather than
            ' assume a size.
            FASTary = New Object() {"案", "家", "業", "門", "用", "題", "輯", "利", "員", "線", "訪", "人", "程", "款", "電", "賣", "長", "任"}
            Xx0()
        ElseIf FAST = "將" Then
            ' Sixteen entries. One of them, 略, is also a key lower down, and that key yields its
            ' own separate list of twelve.
            FASTary = New Object() {"來", "軍", "近", "就", "領", "要", "令", "門", "士", "才", "官", "略", "校", "兵", "帥", "相"}
            Xx0()
        ElseIf FAST = "屠" Then
            ' Seven entries, with 殺 at index 0. 殺 is also a key further down, and that key has its
            ' own list of eighteen.
            FASTary = New Object() {"殺", "宰", "龍", "刀", "夫", "場", "城"}
            Xx0()
        ElseIf FAST = "崇" Then
            FASTary = New Object() {"德", "拜", "光", "高", "尚", "敬", "洋", "信", "山"}
            Xx0()
        ElseIf FAST = "崆" Then
            FASTary = New Object() {"峒"}
            Xx0()
        ElseIf FAST = "崎" Then
            FASTary = New Object() {"嶇"}
            Xx0()
        ElseIf FAST = "崛" Then
            FASTary = New Object() {"起"}
            Xx0()
        ElseIf FAST = "崖" Then
            FASTary = New Object() {"壁"}
            Xx0()
        ElseIf FAST = "崢" Then
            FASTary = New Object() {"嶸"}
            Xx0()
        ElseIf FAST = "崑" Then
            ' 崑 offers 崙 as a candidate, and 崙 is also a key a few branches below with the list
            ' {背}. The two arrays are built separately, so editing one never changes the other.
            FASTary = New Object() {"山", "曲", "崙"}
            Xx0()
        ElseIf FAST = "崩" Then
            FASTary = New Object() {"塌", "潰", "坍", "盤", "裂", "解"}
            Xx0()
        ElseIf FAST = "崔" Then
            FASTary = New Object() {"巍"}
            Xx0()
        ElseIf FAST = "崙" Then
            FASTary = New Object() {"背"}
            Xx0()
        ElseIf FAST = "崗" Then
            ' Four entries give FASTary indexes 0 to 3 for FAST = "崗".
            FASTary = New Object() {"位", "哨", "警", "亭"}
            Xx0()
        ElseIf FAST = "巢" Then
            FASTary = New Object() {"穴"}
            Xx0()
        ElseIf FAST = "常" Then
            FASTary = New Object() {"會", "常", "委", "見", "識", "態", "務", "設", "人", "理", "年", "情", "客", "駐", "規", "事", "軌", "溫"}
            Xx0()
        ElseIf FAST = "帶" Then
            FASTary = New Object() {"來", "動", "回", "領", "給", "有", "頭", "走", "隊", "入", "狀", "上", "出", "子", "路", "過", "去", "兵"}
            Xx0()
        ElseIf FAST = "帳" Then
            ' Order is kept as written, so 篷 lands at index 3 and 蓬 at index 6 of this ten-entry
            ' list, not side by side.
            FASTary = New Object() {"戶", "目", "號", "篷", "簿", "款", "蓬", "棚", "務", "房"}
            Xx0()
        ElseIf FAST = "帷" Then
            FASTary = New Object() {"幕", "幔"}
            Xx0()
        ElseIf FAST = "康" Then
            ' Eight entries. 強 at index 5 is also a key further down, and here it is stored only
            ' as a candidate string.
            FASTary = New Object() {"寧", "樂", "復", "熙", "定", "強", "健", "德"}
            Xx0()
        ElseIf FAST = "庸" Then
            FASTary = New Object() {"俗", "碌", "人"}
            Xx0()
        ElseIf FAST = "庶" Then
            FASTary = New Object() {"務", "民", "幾"}
            Xx0()
        ElseIf FAST = "張" Then
            ' Sixteen entries. 張 and the 強 branch below both offer 大 and 力, and since each branch
            ' builds its own array, a shared candidate is a separate string in each list.
            FASTary = New Object() {"貼", "三", "大", "良", "力", "揚", "掛", "羅", "基", "開", "滿", "嘴", "生", "望", "飛", "狂"}
            Xx0()
        ElseIf FAST = "強" Then
            FASTary = New Object() {"調", "烈", "盜", "勢", "制", "化", "力", "行", "暴", "勁", "硬", "大", "迫", "姦", "人", "度", "棒", "權"}
            Xx0()
        ElseIf FAST = "彗" Then
            FASTary = New Object() {"星"}
            Xx0()
        ElseIf FAST = "彬" Then
            ' This entry begins with the key repeated, so the key followed by this entry spells
            ' 彬彬有禮.
            FASTary = New Object() {"彬有禮"}
            ' As with 寅, the phrase fills a single element, so FASTary holds one string of three
            ' characters.
            Xx0()
        ElseIf FAST = "彩" Then
            FASTary = New Object() {"色", "繪", "虹", "筆", "雲", "畫", "排", "紙", "光", "球", "頭", "度", "陶", "霞", "釉", "瓷", "飾", "線"}
            Xx0()
        ElseIf FAST = "得" Then
            ' Eighteen entries, including 悉. 悉 is also a key further down, so FAST = "悉" is tested
            ' only after every branch above it has failed.
            FASTary = New Object() {"到", "以", "知", "逞", "很", "分", "手", "標", "了", "票", "失", "宜", "意", "出", "罪", "來", "悉", "當"}
            Xx0()
        ElseIf FAST = "從" Then
            FASTary = New Object() {"事", "未", "此", "中", "來", "小", "而", "政", "嚴", "前", "不", "寬", "容", "旁", "速", "頭", "優", "業"}
            Xx0()
        ElseIf FAST = "徘" Then
            FASTary = New Object() {"徊"}
            Xx0()
        ElseIf FAST = "御" Then
            FASTary = New Object() {"賜", "用", "史", "前", "醫", "所"}
            Xx0()
        ElseIf FAST = "徜" Then
            FASTary = New Object() {"徉"}
            Xx0()
        ElseIf FAST = "患" Then
            FASTary = New Object() {"者", "病", "難", "部", "上", "苦"}
            Xx0()
        ElseIf FAST = "悉" Then
            ' Two entries, so FASTary ends with upper bound 1 on this path.
            FASTary = New Object() {"數", "心"}
            Xx0()
        ElseIf FAST = "悠" Then
            FASTary = New Object() {"久", "閒", "悠", "遊", "揚", "然", "長", "遠"}
            Xx0()
        ElseIf FAST = "您" Then
            FASTary = New Object() {"好", "們"}
            Xx0()
        ElseIf FAST = "惋" Then
            FASTary = New Object() {"惜", "歎"}
            Xx0()
        ElseIf FAST = "惦" Then
            FASTary = New Object() {"記"}
            Xx0()
        ElseIf FAST = "悽" Then
            ' 悽 and 淒 are distinct characters, and exact comparison treats them as separate keys.
            ' This branch yields seven entries, while the 淒 branch below yields eight, and a
            ' change to one list does not carry over to the other.
            FASTary = New Object() {"慘", "厲", "苦", "然", "愴", "悽", "涼"}
            Xx0()
        ElseIf FAST = "情" Then
            ' Eighteen entries. 情 is also offered as a candidate inside the 寄 and 常 lists above.
            FASTary = New Object() {"況", "形", "事", "勢", "緒", "報", "節", "感", "人", "結", "書", "景", "趣", "誼", "侶", "境", "理", "懷"}
            Xx0()
        ElseIf FAST = "悻" Then
            ' 悻 lists only itself, giving 悻悻. 淙 and 琅 likewise have themselves as their single
            ' candidate.
            FASTary = New Object() {"悻"}
            Xx0()
        ElseIf FAST = "悵" Then
            ' 悵 appears as a candidate in the 惆 list below. Its own list offers 惘, which is a key
            ' as well.
            FASTary = New Object() {"然", "惘"}
            Xx0()
        ElseIf FAST = "惜" Then
            FASTary = New Object() {"福", "別", "物", "字"}
            Xx0()
        ElseIf FAST = "悼" Then
            FASTary = New Object() {"念", "文"}
            Xx0()
        ElseIf FAST = "惘" Then
            FASTary = New Object() {"然"}
            Xx0()
        ElseIf FAST = "惕" Then
            FASTary = New Object() {"厲"}
            Xx0()
        ElseIf FAST = "惆" Then
            ' FAST = "惆" gives FASTary(0) = "悵" and FASTary(1) = "然".
            FASTary = New Object() {"悵", "然"}
            Xx0()
        ElseIf FAST = "惟" Then
            FASTary = New Object() {"恐", "有", "一", "獨"}
            Xx0()
        ElseIf FAST = "悸" Then
            FASTary = New Object() {"動"}
            Xx0()
        ElseIf FAST = "戛" Then
            FASTary = New Object() {"然"}
            Xx0()
        ElseIf FAST = "掠" Then
            FASTary = New Object() {"奪", "過", "取", "地", "美"}
            Xx0()
        ElseIf FAST = "控" Then
            FASTary = New Object() {"制", "告", "訴", "球", "詞", "罪"}
            Xx0()
        ElseIf FAST = "捲" Then
            ' Fourteen entries. Because the count varies by branch, the size of FASTary after X10
            ' depends only on which key matched.
            FASTary = New Object() {"入", "起", "走", "成", "曲", "菸", "軸", "筒", "雲", "住", "簾", "尺", "袖", "動"}
            Xx0()
        ElseIf FAST = "探" Then
            ' Eighteen entries. 探 itself is also offered as a candidate in the 密 list above.
            FASTary = New Object() {"討", "親", "視", "望", "勘", "詢", "索", "究", "訪", "測", "病", "員", "險", "頭", "監", "查", "求", "聽"}
            Xx0()
        ElseIf FAST = "接" Then
            FASTary = New Object() {"受", "獲", "觸", "近", "著", "到", "任", "待", "見", "收", "手", "洽", "管", "掌", "連", "納", "力", "替"}
            Xx0()
        ElseIf FAST = "捷" Then
            FASTary = New Object() {"運", "克", "徑", "報"}
            Xx0()
        ElseIf FAST = "捧" Then
            FASTary = New Object() {"場", "腹", "起", "住"}
            Xx0()
        ElseIf FAST = "掘" Then
            FASTary = New Object() {"出", "起"}
            Xx0()
        ElseIf FAST = "措" Then
            FASTary = New Object() {"施", "詞", "辭", "手", "置"}
            Xx0()
        ElseIf FAST = "掩" Then
            ' Thirteen entries, indexes 0 to 12, with 埋 first and 上 last.
            FASTary = New Object() {"埋", "護", "飾", "蓋", "體", "鼻", "藏", "沒", "蔽", "耳", "住", "映", "上"}
            Xx0()
        ElseIf FAST = "掉" Then
            FASTary = New Object() {"落", "頭", "入", "下", "包", "進", "換", "轉"}
            Xx0()
        ElseIf FAST = "掃" Then
            FASTary = New Object() {"蕩", "除", "瞄", "射", "地", "描", "墓", "興", "把", "帚", "清", "視", "平"}
            Xx0()
        ElseIf FAST = "掛" Then
            ' 掛 is offered in the 張 list above, and this list's last entry, 掉, is a key a few
            ' branches up. The chain stays flat: no branch calls another branch, only Xx0 or X11.
            FASTary = New Object() {"牌", "號", "帥", "名", "零", "上", "彩", "斷", "鉤", "失", "紅", "念", "單", "心", "冠", "慮", "圖", "掉"}
            Xx0()
        ElseIf FAST = "捫" Then
            ' A single-entry list can still hold a whole phrase. Here the key followed by 心自問
            ' spells 捫心自問.
            FASTary = New Object() {"心自問"}
            Xx0()
        ElseIf FAST = "推" Then
            ' 崇 is also a key earlier in the chain, but X10 itself only stores it in FASTary here
            ' and does not look it up.
            FASTary = New Object() {"動", "出", "廣", "展", "行", "薦", "銷", "翻", "荐", "測", "進", "諉", "舉", "崇", "卸", "選", "算", "斷"}
            Xx0()
        ElseIf FAST = "授" Then
            ' Fourteen entries. The 教 list below offers 授 as a plain candidate string, at index 1.
            FASTary = New Object() {"權", "課", "田", "予", "意", "旗", "受", "與", "業", "徒", "粉", "命", "槍", "精"}
            Xx0()
        ElseIf FAST = "掙" Then
            FASTary = New Object() {"扎", "脫", "錢", "到"}
            Xx0()
        ElseIf FAST = "採" Then
            FASTary = New Object() {"取", "用", "購", "行", "訪", "納", "信", "集", "礦", "光", "買", "摘", "掘", "茶", "下", "擷", "擇", "桑"}
            Xx0()
        ElseIf FAST = "排" Then
            ' Eighteen entries. 排 also appears as a candidate in the 彩 list above.
            FASTary = New Object() {"除", "水", "名", "放", "定", "斥", "隊", "列", "球", "出", "班", "行", "擠", "解", "版", "開", "成", "到"}
            Xx0()
        ElseIf FAST = "掏" Then
            FASTary = New Object() {"出", "空", "錢"}
            Xx0()
        ElseIf FAST = "掀" Then
            FASTary = New Object() {"起", "開", "動"}
            Xx0()
        ElseIf FAST = "捨" Then
            FASTary = New Object() {"棄", "身", "得", "命", "去"}
            Xx0()
        ElseIf FAST = "捺" Then
            FASTary = New Object() {"印"}
            Xx0()
        ElseIf FAST = "敝" Then
            FASTary = New Object() {"屣", "人", "履", "國"}
            Xx0()
        ElseIf FAST = "救" Then
            ' Eighteen entries, from "濟" at FASTary(0) to "溺" at FASTary(17).
            FASTary = New Object() {"濟", "援", "助", "火", "災", "護", "出", "治", "起", "難", "國", "急", "活", "贖", "星", "兵", "世", "溺"}
            Xx0()
        ElseIf FAST = "教" Then
            FASTary = New Object() {"育", "授", "師", "學", "練", "室", "材", "訓", "官", "會", "導", "職", "養", "權", "唆", "義", "堂", "書"}
            Xx0()
        ElseIf FAST = "敗" Then
            ' 敗 holds seventeen entries, one short of the longest lists. List lengths vary freely
            ' and nothing here pads them to a fixed size.
            FASTary = New Object() {"壞", "訴", "北", "露", "績", "筆", "陣", "仗", "類", "亡", "絮", "落", "將", "退", "局", "軍", "德"}
            Xx0()
        ElseIf FAST = "啟" Then
            FASTary = New Object() {"用", "程", "發", "示", "動", "事", "航", "蒙", "開", "齒", "迪", "口", "封"}
            Xx0()
        ElseIf FAST = "敏" Then
            ' Five entries. 捷 at index 2 is also a key higher up.
            FASTary = New Object() {"感", "銳", "捷", "慧", "達"}
            Xx0()
        ElseIf FAST = "敘" Then
            FASTary = New Object() {"述", "舊", "事", "說"}
            Xx0()
        ElseIf FAST = "斜" Then
            ' Eleven entries, with 率 at index 7. 率 is also a key further down with its own
            ' eleven-entry list.
            FASTary = New Object() {"坡", "陽", "線", "角", "視", "紋", "照", "率", "睨", "面", "邊"}
            Xx0()
        ElseIf FAST = "斬" Then
            FASTary = New Object() {"獲", "妖", "首"}
            Xx0()
        ElseIf FAST = "族" Then
            FASTary = New Object() {"群", "人", "裔", "譜", "長", "類"}
            Xx0()
        ElseIf FAST = "旋" Then
            FASTary = New Object() {"即", "風", "轉", "律", "踵", "渦", "繞", "迴"}
            Xx0()
        ElseIf FAST = "旌" Then
            FASTary = New Object() {"旗"}
            Xx0()
        ElseIf FAST = "晝" Then
            FASTary = New Object() {"夜", "分", "伏", "日"}
            Xx0()
        ElseIf FAST = "晚" Then
            FASTary = New Object() {"上", "間", "會", "餐", "宴", "年", "報", "飯", "起", "輩", "近", "期", "到", "景", "安", "婚", "班", "睡"}
            Xx0()
        ElseIf FAST = "晤" Then
            FASTary = New Object() {"談", "面", "見"}
            Xx0()
        ElseIf FAST = "晨" Then
            FASTary = New Object() {"光", "曦", "間", "昏", "操", "星"}
            Xx0()
        ElseIf FAST = "晦" Then
            FASTary = New Object() {"暗", "氣"}
            Xx0()
        ElseIf FAST = "曹" Then
            FASTary = New Object() {"族", "操", "錕"}
            Xx0()
        ElseIf FAST = "勗" Then
            FASTary = New Object() {"勉"}
            Xx0()
        ElseIf FAST = "望" Then
            ' Eight entries. 望 itself is a candidate in several other lists, such as 寄, 探 and 欲.
            FASTary = New Object() {"遠", "安", "族", "日", "見", "月", "洋", "到"}
            Xx0()
        ElseIf FAST = "梁" Then
            FASTary = New Object() {"山"}
            Xx0()
        ElseIf FAST = "梯" Then
            FASTary = New Object() {"次", "子", "田", "形", "狀", "架"}
            Xx0()
        ElseIf FAST = "梢" Then
            FASTary = New Object() {"頭"}
            Xx0()
        ElseIf FAST = "梓" Then
            FASTary = New Object() {"官"}
            Xx0()
        ElseIf FAST = "梵" Then
            FASTary = New Object() {"谷", "唱"}
            Xx0()
        ElseIf FAST = "桿" Then
            FASTary = New Object() {"菌", "子"}
            Xx0()
        ElseIf FAST = "桶" Then
            FASTary = New Object() {"子", "蓋"}
            Xx0()
        ElseIf FAST = "梧" Then
            FASTary = New Object() {"棲", "州"}
            Xx0()
        ElseIf FAST = "梗" Then
            FASTary = New Object() {"塞", "概", "阻"}
            Xx0()
        ElseIf FAST = "械" Then
            FASTary = New Object() {"彈", "鬥"}
            Xx0()
        ElseIf FAST = "棄" Then
            ' Nine entries. 棄 is offered at index 0 of the 捨 list above.
            FASTary = New Object() {"置", "權", "嬰", "物", "甲", "絕", "官", "兒", "婦"}
            Xx0()
        ElseIf FAST = "梭" Then
            FASTary = New Object() {"羅", "哈"}
            Xx0()
        ElseIf FAST = "梅" Then
            FASTary = New Object() {"山", "花", "子", "爾", "毒", "林", "雨", "紅"}
            Xx0()
        ElseIf FAST = "梔" Then
            ' 子花 is two characters, so the key followed by it spells 梔子花 rather than a
            ' two-character word.
            FASTary = New Object() {"子花"}
            Xx0()
        ElseIf FAST = "條" Then
            ' Eleven entries. 理 at index 5 is also a key further down.
            FASTary = New Object() {"例", "件", "文", "約", "款", "理", "子", "紋", "規", "列", "形"}
            Xx0()
        ElseIf FAST = "梨" Then
            FASTary = New Object() {"山", "園", "樹", "果", "花"}
            Xx0()
        ElseIf FAST = "梟" Then
            FASTary = New Object() {"雄"}
            Xx0()
        ElseIf FAST = "欲" Then
            FASTary = New Object() {"求", "罷", "望", "蓋", "言", "擒", "語"}
            Xx0()
        ElseIf FAST = "殺" Then
            ' Eighteen entries, from "害" at index 0 to "光" at index 17. 殺 is also the first
            ' candidate of 屠.
            FASTary = New Object() {"害", "低", "死", "傷", "手", "價", "青", "戮", "掉", "機", "菌", "身", "頭", "生", "氣", "戒", "敵", "光"}
            Xx0()
        ElseIf FAST = "毫" Then
            FASTary = New Object() {"無", "不", "升", "克", "髮", "米", "釐"}
            Xx0()
        ElseIf FAST = "毬" Then
            FASTary = New Object() {"果"}
            Xx0()
        ElseIf FAST = "氫" Then
            FASTary = New Object() {"氣", "氧", "彈", "化"}
            Xx0()
        ElseIf FAST = "涼" Then
            ' Fourteen entries. 涼 is also offered in both the 悽 and 淒 lists.
            FASTary = New Object() {"亭", "快", "爽", "風", "意", "傘", "鞋", "拌", "台", "棚", "水", "菜", "州", "氣"}
            Xx0()
        ElseIf FAST = "淳" Then
            FASTary = New Object() {"樸", "厚"}
            Xx0()
        ElseIf FAST = "淙" Then
            FASTary = New Object() {"淙"}
            Xx0()
        ElseIf FAST = "液" Then
            FASTary = New Object() {"化", "體", "晶", "態", "壓", "汁"}
            Xx0()
        ElseIf FAST = "淡" Then
            ' Fifteen entries. Both 淺 and 清 below offer 淡 among their candidates.
            FASTary = New Object() {"水", "化", "江", "季", "薄", "大", "忘", "泊", "然", "漠", "雅", "紅", "妝", "酒", "黃"}
            Xx0()
        ElseIf FAST = "淤" Then
            FASTary = New Object() {"積", "泥", "沙", "血", "塞", "淺"}
            Xx0()
        ElseIf FAST = "添" Then
            FASTary = New Object() {"加", "購", "丁", "置", "上", "設"}
            Xx0()
        ElseIf FAST = "淺" Then
            ' Thirteen entries. 淺 is also the last candidate of the 淤 list just above.
            FASTary = New Object() {"顯", "海", "薄", "灘", "見", "藍", "近", "淡", "色", "說", "笑", "綠", "陋"}
            Xx0()
        ElseIf FAST = "清" Then
            FASTary = New Object() {"潔", "楚", "晨", "水", "查", "理", "除", "白", "洗", "點", "大", "淡", "朝", "華", "新", "泉", "償", "福"}
            Xx0()
        ElseIf FAST = "淋" Then
            FASTary = New Object() {"浴", "漓", "雨", "濕", "巴", "病"}
            Xx0()
        ElseIf FAST = "淑" Then
            FASTary = New Object() {"女", "媛", "德"}
            Xx0()
        ElseIf FAST = "涮" Then
            ' 羊肉 is likewise a two-character entry, spelling 涮羊肉 after the key.
            FASTary = New Object() {"羊肉"}
            Xx0()
        ElseIf FAST = "淹" Then
            FASTary = New Object() {"沒", "水", "死"}
            Xx0()
        ElseIf FAST = "混" Then
            ' Eighteen entries, with 混 itself at index 10.
            FASTary = New Object() {"亂", "合", "淆", "沌", "濁", "戰", "雜", "跡", "入", "紡", "混", "充", "水", "蛋", "成", "為", "血", "帳"}
            Xx0()
        ElseIf FAST = "淵" Then
            FASTary = New Object() {"源", "博", "藪", "谷"}
            Xx0()
        ElseIf FAST = "淅" Then
            FASTary = New Object() {"瀝"}
            Xx0()
        ElseIf FAST = "淒" Then
            FASTary = New Object() {"涼", "慘", "厲", "然", "淒", "楚", "冷", "迷"}
            Xx0()
        ElseIf FAST = "涵" Then
            FASTary = New Object() {"管", "洞", "養", "義", "蘊", "意", "育"}
            Xx0()
        ElseIf FAST = "淚" Then
            FASTary = New Object() {"水", "痕", "眼", "滴", "珠", "雨", "人", "管"}
            Xx0()
        ElseIf FAST = "淫" Then
            FASTary = New Object() {"威", "穢", "蕩", "慾", "業", "婦", "戒", "書"}
            Xx0()
        ElseIf FAST = "淘" Then
            ' The key repeats as the fourth and last entry, at FASTary(3).
            FASTary = New Object() {"汰", "金", "空", "淘"}
            Xx0()
        ElseIf FAST = "淪" Then
            FASTary = New Object() {"為", "落", "喪", "陷", "入", "亡"}
            Xx0()
        ElseIf FAST = "深" Then
            FASTary = New Object() {"入", "夜", "刻", "受", "感", "遠", "思", "厚", "怕", "度", "信", "山", "切", "知", "坑", "處", "造", "為"}
            Xx0()
        ElseIf FAST = "淮" Then
            FASTary = New Object() {"南", "河"}
            Xx0()
        ElseIf FAST = "淨" Then
            FASTary = New Object() {"化", "水", "值", "利", "土", "賺", "重", "身", "室"}
            Xx0()
        ElseIf FAST = "涿" Then
            FASTary = New Object() {"鹿"}
            Xx0()
        ElseIf FAST = "烹" Then
            FASTary = New Object() {"飪", "調", "煮", "茗", "茶"}
            Xx0()
        ElseIf FAST = "焉" Then
            FASTary = New Object() {"能", "有", "得", "知"}
            Xx0()
        ElseIf FAST = "焊" Then
            FASTary = New Object() {"接", "工"}
            Xx0()
        ElseIf FAST = "烽" Then
            FASTary = New Object() {"火", "煙"}
            Xx0()
        ElseIf FAST = "爽" Then
            FASTary = New Object() {"約", "快", "朗", "口", "脆", "直"}
            Xx0()
        ElseIf FAST = "牽" Then
            ' Thirteen entries. 強 at index 6 and 掛 at index 8 are also keys elsewhere in the
            ' chain.
            FASTary = New Object() {"涉", "連", "扯", "制", "動", "引", "強", "線", "掛", "累", "絆", "繫", "起"}
            Xx0()
        ElseIf FAST = "猜" Then
            FASTary = New Object() {"測", "疑", "忌", "謎", "想", "拳", "中", "到", "出"}
            Xx0()
        ElseIf FAST = "猛" Then
            ' Seventeen entries, ending with 推 at index 16, which is a key higher up.
            FASTary = New Object() {"烈", "攻", "然", "虎", "擊", "追", "將", "拍", "獸", "撞", "進", "士", "勇", "吃", "襲", "火", "推"}
            Xx0()
        ElseIf FAST = "猖" Then
            FASTary = New Object() {"獗", "狂"}
            Xx0()
        ElseIf FAST = "猙" Then
            FASTary = New Object() {"獰"}
            Xx0()
        ElseIf FAST = "率" Then
            FASTary = New Object() {"領", "先", "同", "隊", "由", "直", "性", "爾", "真", "然", "兵"}
            Xx0()
        ElseIf FAST = "琅" Then
            FASTary = New Object() {"琅"}
            Xx0()
        ElseIf FAST = "球" Then
            FASTary = New Object() {"場", "員", "隊", "賽", "季", "迷", "技", "門", "類", "路", "鞋", "拍", "速", "棒", "運", "桿", "莖", "狀"}
            Xx0()
        ElseIf FAST = "理" Then
            FASTary = New Object() {"由", "想", "事", "念", "論", "性", "解", "會", "法", "應", "財", "髮", "智", "出", "則", "睬", "科", "化"}
            Xx0()
        ElseIf FAST = "現" Then
            ' Eighteen entries, indexes 0 to 17, with 場 first and 貨 last.
            FASTary = New Object() {"場", "在", "象", "金", "有", "任", "代", "行", "實", "值", "今", "年", "況", "款", "已", "狀", "職", "貨"}
            Xx0()
        ElseIf FAST = "瓶" Then
            FASTary = New Object() {"頸", "裝", "子", "蓋", "口", "底"}
            Xx0()
        ElseIf FAST = "瓷" Then
            FASTary = New Object() {"磚", "器", "片", "窯"}
            Xx0()
        ElseIf FAST = "甜" Then
            FASTary = New Object() {"美", "蜜", "點", "頭", "的", "食", "瓜", "味", "香", "睡", "心", "酒", "菜"}
            Xx0()
        ElseIf FAST = "產" Then
            FASTary = New Object() {"品", "業", "生", "量", "地", "權", "能", "值", "物", "險", "區", "婦", "後", "出", "界", "卵", "假", "科"}
            Xx0()
        ElseIf FAST = "略" Then
            ' Twelve entries, with 略 itself at index 6.
            FASTary = New Object() {"為", "微", "帶", "加", "可", "過", "略", "同", "說", "述", "去", "圖"}
            Xx0()
        ElseIf FAST = "畢" Then
            FASTary = New Object() {"業", "竟", "生"}
            Xx0()
        ElseIf FAST = "異" Then
            FASTary = New Object() {"常", "議", "動", "性", "味", "樣", "狀", "國", "鄉", "己", "數", "地", "域", "類", "物", "化", "形", "族"}
            Xx0()
        ElseIf FAST = "疏" Then
            ' Thirteen entries. 浚 at index 5 and 濬 at index 6 sit next to each other here.
            FASTary = New Object() {"忽", "失", "導", "散", "通", "浚", "濬", "離", "遠", "漏", "鬆", "懶", "落"}
            Xx0()
        ElseIf FAST = "痔" Then
            ' 痔 is the final key, so FAST = "痔" matches only after every earlier key has been
            ' compared and failed. Its single candidate 瘡 then fills FASTary(0).
            FASTary = New Object() {"瘡"}
            ' As in every branch, the Else below is skipped once this call returns, so X11 runs
            ' only on the unmatched path.
            Xx0()
        Else
            ' Reached only when FAST matched none of the keys above. FASTary is left untouched on
            ' this path and Xx0 is not called from here, so any other character is handled by X11.
            X11()
        End If
    End Sub

End Class

' Looks up the single character held in FAST against a fixed set of keys and, on a match, loads
' the characters that pair with it into FASTary. Keys are tested one after another. The first
' match replaces FASTary with a new Object array, calls Xx0, and returns at once. A character
' matching none of the keys is passed on to X15 as the next step in the chain, and X14 itself
' leaves FASTary untouched in that case. FAST must therefore be set before the call, and Xx0
' always runs against the list that was just assigned.
Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' At most one branch runs per call, because every matching block ends in Exit Sub. No key is
    ''' tested twice here, so the order of the blocks does not change which list is chosen. A FAST
    ''' that is Nothing or empty matches no key and ends up at X15.
    ''' </summary>
    Public Sub X14()
        ' The test is an exact string equality, so FAST must hold only the key character, with no
        ' surrounding spaces or extra text.
        If FAST = "意" Then
            ' A fresh array replaces FASTary outright rather than adding to it. For example, FAST
            ' = "意" yields an 18-element list whose first entry is "見".
            FASTary = New Object() {"見", "願", "義", "外", "識", "圖", "思", "味", "志", "向", "念", "謂", "料", "象", "欲", "旨", "下", "境"}
            ' Xx0 is called only after FASTary has been reassigned, so it never sees the list left
            ' by a previous key.
            Call Xx0()
            ' Returning here keeps the later tests and the X15 fallback from running for a key
            ' that already matched.
            Exit Sub
        End If
        If FAST = "慈" Then
            FASTary = New Object() {"善", "悲", "禧", "湖", "幼", "祥", "愛", "母", "父", "心"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "感" Then
            FASTary = New Object() {"到", "覺", "情", "染", "謝", "受", "動", "慨", "嘆", "激", "冒", "人", "性", "想", "觸", "應", "念", "化"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "想" Then
            FASTary = New Object() {"像", "到", "要", "法", "起", "出", "來", "必", "念", "開", "通"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "愛" Then
            FASTary = New Object() {"心", "情", "國", "好", "河", "護", "樂", "子", "上", "惜", "美", "犬", "女", "人", "慕", "妻", "戴", "恨"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "惹" Then
            FASTary = New Object() {"來", "禍", "火", "出", "得", "事", "起", "眼"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "愁" Then
            FASTary = New Object() {"城", "容", "眉", "悶", "雲", "思", "緒"}
            Call Xx0()
            Exit Sub
        End If
        ' Short lists also replace the whole previous array. After "愈", FASTary holds exactly
        ' three entries, and no stale entries remain from an earlier, longer list.
        If FAST = "愈" Then
            FASTary = New Object() {"來", "加", "益"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "慎" Then
            FASTary = New Object() {"重", "思", "密", "微", "終", "言", "行"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "慌" Then
            FASTary = New Object() {"亂", "張", "忙"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "慍" Then
            ' A list may hold a single entry. The same assign-then-call sequence applies whatever
            ' the length.
            FASTary = New Object() {"色"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "愧" Then
            FASTary = New Object() {"疚", "色"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "愷" Then
            FASTary = New Object() {"切"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "戡" Then
            FASTary = New Object() {"亂"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "搓" Then
            FASTary = New Object() {"揉", "成"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "搞" Then
            FASTary = New Object() {"鬼", "成", "錢", "起", "亂", "垮"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "搪" Then
            FASTary = New Object() {"塞", "瓷", "缸"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "搭" Then
            FASTary = New Object() {"配", "乘", "建", "機", "載", "上", "起", "棚", "訕", "好", "擋", "成"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "搬" Then
            FASTary = New Object() {"運", "遷", "到", "出", "家", "上", "走", "動", "移", "開", "弄"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "搏" Then
            FASTary = New Object() {"鬥", "擊"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "搜" Then
            FASTary = New Object() {"出", "索", "查", "尋", "救", "身", "集", "捕", "括", "羅", "求"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "搔" Then
            FASTary = New Object() {"癢", "首", "頭", "擾"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "損" Then
            FASTary = New Object() {"失", "害", "壞", "傷", "毀", "益", "耗", "友", "人"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "搶" Then
            FASTary = New Object() {"劫", "奪", "走", "案", "救", "修", "購", "嫌", "先", "眼", "灘", "運", "親"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "搖" Then
            FASTary = New Object() {"頭", "籃", "擺", "晃", "滾", "動", "曳", "身", "手", "獎", "車", "撼", "鈴", "船", "槳"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "搗" Then
            FASTary = New Object() {"毀", "蛋", "碎", "亂", "鬼"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "搆" Then
            ' Entries are strings, not necessarily single characters. This one holds two
            ' characters, so code reading FASTary cannot assume each entry has a length of one.
            FASTary = New Object() {"不著"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "敬" Then
            FASTary = New Object() {"老", "佩", "意", "重", "業", "酒", "請", "愛", "仰", "畏", "禮", "告", "上", "奉", "祝", "神", "稱", "謝"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "斟" Then
            FASTary = New Object() {"酌", "滿"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "新" Then
            FASTary = New Object() {"聞", "竹", "興", "莊", "生", "任", "店", "建", "人", "鮮", "化", "豐", "營", "光", "年", "屋", "設", "港"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "暗" Then
            ' A key can appear in its own list, as "暗" does here. The "楚" and "楞" blocks below do
            ' the same.
            FASTary = New Object() {"中", "示", "殺", "處", "自", "訪", "地", "暗", "號", "語", "潮", "流", "盤", "溝", "器", "淡", "房", "算"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "暈" Then
            FASTary = New Object() {"眩", "倒", "頭", "車", "船", "機", "厥"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "暖" Then
            FASTary = New Object() {"流", "氣", "和", "爐", "壽", "鍋", "色"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "會" Then
            FASTary = New Object() {"議", "員", "長", "談", "同", "報", "場", "期", "所", "計", "商", "晤", "務", "費", "館", "面", "見", "合"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "榔" Then
            FASTary = New Object() {"頭"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "業" Then
            FASTary = New Object() {"者", "務", "界", "主", "績", "已", "餘", "經", "障"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "楚" Then
            FASTary = New Object() {"楚", "王", "辭", "國"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "楷" Then
            FASTary = New Object() {"模", "書", "體"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "楠" Then
            FASTary = New Object() {"梓"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "楔" Then
            FASTary = New Object() {"子"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "極" Then
            ' The longest lists here have 18 entries, for the keys 意, 感, 愛, 敬, 新, 暗, 會 and 極.
            ' Every other list is shorter.
            FASTary = New Object() {"為", "力", "度", "端", "佳", "其", "少", "富", "了", "限", "盡", "權", "地", "好", "刑", "微", "點", "致"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "椰" Then
            FASTary = New Object() {"子", "林"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "概" Then
            FASTary = New Object() {"念", "況", "算", "括", "略", "要", "論", "述", "稱", "觀", "予"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "楊" Then
            FASTary = New Object() {"梅", "桃", "柳", "樹", "花", "朱"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "楞" Then
            FASTary = New Object() {"住", "楞"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "楓" Then
            FASTary = New Object() {"樹", "港", "葉"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "楹" Then
            FASTary = New Object() {"聯"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "榆" Then
            FASTary = New Object() {"樹"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "歇" Then
            FASTary = New Object() {"業", "斯", "息", "手", "腳", "下", "工"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "歲" Then
            FASTary = New Object() {"月", "入", "出", "末", "暮", "計", "數", "次", "首"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "毀" Then
            FASTary = New Object() {"損", "滅", "壞", "掉", "謗", "容", "譽", "棄", "傷", "害"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "殿" Then
            FASTary = New Object() {"堂", "軍", "後", "宇", "下"}
            Call Xx0()
            Exit Sub
        End If
        If FAST = "毽" Then
            FASTary = New Object() {"子"}
            Call Xx0()
            Exit Sub
        End If
        ' This line is reached only when FAST matched none of the keys above. The unmatched
        ' character goes to X15 with FASTary still holding whatever it held before X14 was called.
        X15()
    End Sub
End Class

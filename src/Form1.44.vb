Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' X16 maps the lead character in FAST to the follow-up candidates offered after it. Each
    ''' branch loads FASTary, calls Xx0 and leaves the Sub. Any lead without a branch here goes on
    ''' to X17, so at most one list is loaded per call.
    ''' </summary>
    Sub X16()

        ' Each lead appears in only one branch in this routine, so the order of the blocks does
        ' not change which list is chosen. A second branch for a lead that is already listed would
        ' never be reached. FAST has to equal the single lead character exactly. A longer string
        ' or an empty one matches nothing and falls through to X17. A Nothing value compares as an
        ' empty string in Visual Basic, so it also falls through without raising an error.
        If FAST = "鈴" Then
            ' The array literal builds a new array and replaces FASTary whole, so no candidates
            ' from an earlier lead carry over. The assignment has to come before the Xx0 call,
            ' because Xx0 is handed the list only through FASTary.
            FASTary = {"聲", "鐺", "鼓"}
            ' Xx0 is reached only after a match, so it never runs with the list of a lead that
            ' differs from FAST.
            Xx0()
            ' Leaving the Sub here keeps X17 from running after a match. Without it, every matched
            ' lead would also reach the X17 call at the end and that lookup would run as well.
            Exit Sub
        End If

        ' This test runs only when FAST is not 鈴, because a 鈴 match has already left the Sub. Each
        ' If below likewise sees only values that every earlier test rejected.
        If FAST = "鉅" Then
            ' Seven entries, so FASTary.Length is 7 and the valid indexes run from 0 to 6.
            ' FASTary(0) is 額 and FASTary(6) is 著, in the order the literal lists them.
            FASTary = {"額", "款", "量", "大", "子", "富", "著"}
            Xx0()
            Exit Sub
        End If

        If FAST = "鉚" Then
            ' A one-entry list still goes through Xx0 in the same way as a longer one. The single
            ' character is offered as the only follow-up.
            FASTary = {"釘"}
            Xx0()
            Exit Sub
        End If

        If FAST = "閘" Then
            ' 口 is also an entry in the 隘 list just below. The two are separate literals, so an
            ' edit to one copy does not reach the other.
            FASTary = {"門", "口"}
            Xx0()
            Exit Sub
        End If

        If FAST = "隘" Then
            FASTary = {"口", "路"}
            Xx0()
            Exit Sub
        End If

        If FAST = "隔" Then
            ' The longest lists in this routine hold 18 entries, as this one does, and none goes
            ' beyond that.
            FASTary = {"壁", "離", "間", "音", "日", "鄰", "絕", "閡", "熱", "開", "夜", "山", "月", "岸", "代", "板", "世", "週"}
            ' With FAST = 隔, FASTary(0) is 壁 and FASTary(17) is 週. The last valid index is Length
            ' - 1, which is 17 here.
            Xx0()
            Exit Sub
        End If

        If FAST = "隕" Then
            ' 星 also sits in the 零, 壽 and 歌 lists. The same string may appear under several leads,
            ' because a match loads exactly one list and the others stay unused on that call.
            FASTary = {"石", "歿", "星"}
            Xx0()
            Exit Sub
        End If

        If FAST = "雍" Then
            FASTary = {"正", "容"}
            Xx0()
            Exit Sub
        End If

        If FAST = "雋" Then
            FASTary = {"永"}
            Xx0()
            Exit Sub
        End If

        If FAST = "雉" Then
            FASTary = {"雞", "尾"}
            Xx0()
            Exit Sub
        End If

        If FAST = "雷" Then
            ' Fourteen entries, indexes 0 to 13. 池 and 動 are also in the 電 list below, and each
            ' copy has to be edited on its own.
            FASTary = {"射", "達", "同", "根", "鳥", "雨", "聲", "管", "公", "霆", "鳴", "池", "動", "音"}
            Xx0()
            Exit Sub
        End If

        If FAST = "電" Then
            ' Eighteen entries: FASTary(0) is 話 and FASTary(17) is 池. 電 is also an entry in the 漏
            ' list, but this branch is chosen only by FAST itself, not by any list that contains
            ' 電.
            FASTary = {"話", "腦", "子", "影", "視", "玩", "動", "廠", "台", "信", "力", "器", "纜", "機", "線", "源", "梯", "池"}
            Xx0()
            Exit Sub
        End If

        If FAST = "雹" Then
            FASTary = {"霰"}
            Xx0()
            Exit Sub
        End If

        If FAST = "零" Then
            ' Sixteen entries. 件 is at index 0 and 蛋 at index 15, so reordering the literal
            ' reorders the elements Xx0 finds in FASTary.
            FASTary = {"件", "售", "時", "星", "亂", "下", "錢", "食", "碎", "工", "散", "用", "頭", "花", "落", "蛋"}
            Xx0()
            Exit Sub
        End If

        If FAST = "靖" Then
            ' 靖 is also an entry in the 嘉 list further down. This branch runs only when FAST
            ' itself is 靖.
            FASTary = {"難"}
            Xx0()
            Exit Sub
        End If

        If FAST = "靴" Then
            FASTary = {"子"}
            Xx0()
            Exit Sub
        End If

        If FAST = "靶" Then
            FASTary = {"場", "心", "子"}
            Xx0()
            Exit Sub
        End If

        If FAST = "預" Then
            ' For 預 the array runs from 算 at index 0 to 知 at index 17, one of several lists that
            ' reach the 18-entry maximum.
            FASTary = {"算", "定", "計", "期", "料", "估", "測", "防", "備", "約", "訂", "賽", "先", "警", "見", "言", "告", "知"}
            Xx0()
            Exit Sub
        End If

        If FAST = "頑" Then
            ' Seven entries: 皮 at index 0 through 石 at index 6.
            FASTary = {"皮", "強", "固", "童", "劣", "抗", "石"}
            Xx0()
            Exit Sub
        End If

        If FAST = "頓" Then
            ' Eight entries, indexes 0 to 7. 時 is also in the 零 list, and each copy is an
            ' independent string.
            FASTary = {"時", "成", "悟", "挫", "足", "然", "腳", "號"}
            Xx0()
            Exit Sub
        End If

        If FAST = "頒" Then
            FASTary = {"獎", "發", "贈", "給", "布", "授", "行"}
            Xx0()
            Exit Sub
        End If

        If FAST = "頌" Then
            FASTary = {"歌", "揚", "辭", "讚", "聲", "詞"}
            Xx0()
            Exit Sub
        End If

        If FAST = "飼" Then
            FASTary = {"養", "料", "主"}
            Xx0()
            Exit Sub
        End If

        If FAST = "飽" Then
            ' Eight entries. 和 here and 和 in the 馴 list are the same string under two leads, and
            ' each is loaded only by its own lead.
            FASTary = {"受", "和", "滿", "嚐", "食", "足", "餐", "合"}
            Xx0()
            Exit Sub
        End If

        If FAST = "飾" Then
            FASTary = {"演", "物", "詞", "過"}
            Xx0()
            Exit Sub
        End If

        If FAST = "馳" Then
            FASTary = {"名", "騁"}
            Xx0()
            Exit Sub
        End If

        If FAST = "馱" Then
            FASTary = {"負"}
            Xx0()
            Exit Sub
        End If

        If FAST = "馴" Then
            FASTary = {"養", "服", "化", "順", "和"}
            Xx0()
            Exit Sub
        End If

        If FAST = "鳩" Then
            ' An entry is not limited to one character. Here the lead plus this single entry makes
            ' the four-character phrase 鳩佔鵲巢 in one pick. The lists for 兢, 嗷, 嘖, 摟 and 獐 do the
            ' same.
            FASTary = {"佔鵲巢"}
            ' FASTary.Length is 1 here while FASTary(0).Length is 3. A count of candidates and a
            ' count of characters give different numbers for this list.
            Xx0()
            Exit Sub
        End If

        If FAST = "鼎" Then
            ' Five entries, indexes 0 to 4, from 盛 to 立.
            FASTary = {"盛", "力", "沸", "足", "立"}
            Xx0()
            Exit Sub
        End If

        ' 鼓 is a lead here and also an entry in the 鈴 list above. Each branch builds its own
        ' literal, so changing one list leaves the other as it is.
        If FAST = "鼓" Then
            FASTary = {"勵", "舞", "吹", "掌", "動", "聲", "譟", "手", "噪", "起", "樂", "脹", "盪"}
            Xx0()
            Exit Sub
        End If

        If FAST = "鼠" Then
            FASTary = {"肉", "疫", "輩", "蹊", "害", "藥"}
            Xx0()
            Exit Sub
        End If

        If FAST = "僧" Then
            ' Seven entries: 徒 at index 0, 院 at index 6.
            FASTary = {"徒", "侶", "尼", "人", "寺", "袍", "院"}
            Xx0()
            Exit Sub
        End If

        If FAST = "僥" Then
            FASTary = {"倖"}
            Xx0()
            Exit Sub
        End If

        If FAST = "僭" Then
            FASTary = {"越"}
            Xx0()
            Exit Sub
        End If

        If FAST = "僚" Then
            FASTary = {"屬"}
            Xx0()
            Exit Sub
        End If

        If FAST = "僕" Then
            FASTary = {"人", "役"}
            Xx0()
            Exit Sub
        End If

        If FAST = "像" Then
            FASTary = {"是", "樣", "似", "話", "差"}
            Xx0()
            Exit Sub
        End If

        If FAST = "僑" Then
            ' Eight entries, indexes 0 to 7.
            FASTary = {"胞", "民", "生", "務", "團", "界", "居", "校"}
            Xx0()
            Exit Sub
        End If

        If FAST = "僱" Then
            FASTary = {"用", "主", "工", "員"}
            Xx0()
            Exit Sub
        End If

        If FAST = "兢" Then
            ' Unlike the 鳩 entry, this one starts with the lead again, so lead plus entry gives
            ' 兢兢業業, with the lead character twice.
            FASTary = {"兢業業"}
            Xx0()
            Exit Sub
        End If

        If FAST = "凳" Then
            FASTary = {"子"}
            Xx0()
            Exit Sub
        End If

        If FAST = "劃" Then
            ' Thirteen entries: 分 at index 0 and 開 at index 12.
            FASTary = {"分", "出", "定", "一", "歸", "撥", "法", "成", "線", "清", "掉", "界", "開"}
            Xx0()
            Exit Sub
        End If

        If FAST = "匱" Then
            FASTary = {"乏"}
            Xx0()
            Exit Sub
        End If

        If FAST = "厭" Then
            FASTary = {"倦", "惡", "世", "煩", "棄", "戰"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嘀" Then
            FASTary = {"咕"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嘗" Then
            FASTary = {"試", "到"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嘔" Then
            FASTary = {"吐", "心", "氣"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嘆" Then
            FASTary = {"息", "氣", "服"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嘉" Then
            ' Fourteen entries. 靖 at index 10 is also a lead with its own branch above, but
            ' loading this list does not load the 靖 list.
            FASTary = {"義", "南", "許", "惠", "勉", "禾", "獎", "興", "慶", "賓", "靖", "言", "定", "禮"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嘍" Then
            FASTary = {"囉"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嘎" Then
            FASTary = {"啦"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嗷" Then
            ' The entry repeats the lead at its start, so 嗷 plus 嗷待哺 gives the four characters
            ' 嗷嗷待哺.
            FASTary = {"嗷待哺"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嘖" Then
            ' Same pattern as 嗷: 嘖 plus 嘖稱奇 gives 嘖嘖稱奇, four characters from one pick.
            FASTary = {"嘖稱奇"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嘟" Then
            ' Listing the lead as its own follow-up lets a doubled form such as 嘟嘟 be entered with
            ' one pick. 團, 寥, 屢, 慢, 滾, 漫, 漸, 熙, 熊 and 犖 list themselves the same way.
            FASTary = {"嘟", "嚷"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嘈" Then
            FASTary = {"雜"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嗶" Then
            ' This entry holds two characters, so picking it after 嗶 gives 嗶嗶聲, three characters
            ' in all. The entries for 榻 and 摑 also add two characters each.
            FASTary = {"嗶聲"}
            Xx0()
            Exit Sub
        End If

        If FAST = "團" Then
            ' Thirteen entries. The lead 團 sits at index 8, not first, so a self-entry can take
            ' any position. 旗 at index 9 is also a lead with its own branch.
            FASTary = {"體", "結", "員", "隊", "長", "聚", "圓", "拜", "團", "旗", "契", "練", "部"}
            Xx0()
            Exit Sub
        End If

        If FAST = "圖" Then
            ' Eighteen entries. 像 at index 6 is also a lead in this routine, and its own list is
            ' loaded only when FAST is 像.
            FASTary = {"利", "案", "書", "騰", "片", "形", "像", "樣", "說", "畫", "表", "謀", "章", "紙", "解", "記", "存", "冊"}
            Xx0()
            Exit Sub
        End If

        If FAST = "塵" Then
            ' Eleven entries, indexes 0 to 10.
            FASTary = {"土", "囂", "埃", "沙", "封", "世", "事", "垢", "緣", "俗", "粒"}
            Xx0()
            Exit Sub
        End If

        If FAST = "境" Then
            FASTary = {"內", "界", "外", "遇", "地", "況"}
            Xx0()
            Exit Sub
        End If

        If FAST = "墓" Then
            FASTary = {"地", "園", "穴", "碑", "碣"}
            Xx0()
            Exit Sub
        End If

        If FAST = "墊" Then
            FASTary = {"款", "付", "底", "板", "上", "子", "背"}
            Xx0()
            Exit Sub
        End If

        If FAST = "塹" Then
            FASTary = {"壕"}
            Xx0()
            Exit Sub
        End If

        If FAST = "壽" Then
            ' Thirteen entries, from 命 at index 0 to 屏 at index 12.
            FASTary = {"命", "險", "山", "星", "堂", "辰", "麵", "衣", "誕", "桃", "終", "相", "屏"}
            Xx0()
            Exit Sub
        End If

        If FAST = "夥" Then
            FASTary = {"同", "伴", "計", "眾"}
            Xx0()
            Exit Sub
        End If

        If FAST = "夢" Then
            FASTary = {"想", "魘", "境", "幻", "見", "到", "鄉", "遊", "露", "遺", "囈", "話", "兆"}
            Xx0()
            Exit Sub
        End If

        If FAST = "夤" Then
            FASTary = {"緣"}
            Xx0()
            Exit Sub
        End If

        If FAST = "奪" Then
            ' Eight entries, indexes 0 to 7.
            FASTary = {"得", "標", "取", "回", "門", "目", "去", "眶"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嫡" Then
            FASTary = {"系", "子"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嫦" Then
            FASTary = {"娥"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嫩" Then
            FASTary = {"綠", "芽", "葉"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嫖" Then
            FASTary = {"客", "妓"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嫣" Then
            FASTary = {"紅"}
            Xx0()
            Exit Sub
        End If

        If FAST = "孵" Then
            FASTary = {"化", "出", "蛋", "育", "卵"}
            Xx0()
            Exit Sub
        End If

        If FAST = "寧" Then
            FASTary = {"可", "靜", "願", "夏", "缺", "波", "日", "和", "安", "謐"}
            Xx0()
            Exit Sub
        End If

        If FAST = "寡" Then
            FASTary = {"婦", "廉", "言", "情", "居", "女", "頭", "人"}
            Xx0()
            Exit Sub
        End If

        If FAST = "寥" Then
            ' Here the self-entry 寥 is first, at index 0, followed by 落 at index 1.
            FASTary = {"寥", "落"}
            Xx0()
            Exit Sub
        End If

        If FAST = "實" Then
            FASTary = {"施", "際", "在", "力", "質", "地", "現", "業", "驗", "務", "行", "踐", "有", "體", "用", "況", "情", "習"}
            Xx0()
            Exit Sub
        End If

        If FAST = "寨" Then
            FASTary = {"子"}
            Xx0()
            Exit Sub
        End If

        If FAST = "寢" Then
            FASTary = {"室", "具", "食"}
            Xx0()
            Exit Sub
        End If

        If FAST = "察" Then
            FASTary = {"看", "覺", "言", "訪"}
            Xx0()
            Exit Sub
        End If

        If FAST = "對" Then
            ' Eighteen entries: FASTary(0) is 於 and FASTary(17) is 照.
            FASTary = {"於", "象", "方", "抗", "策", "立", "手", "話", "面", "峙", "付", "談", "待", "岸", "等", "比", "質", "照"}
            Xx0()
            Exit Sub
        End If

        If FAST = "屢" Then
            ' Seven entries, with the self-entry 屢 at index 1.
            FASTary = {"次", "屢", "見", "勸", "試", "仆", "敗"}
            Xx0()
            Exit Sub
        End If

        If FAST = "嶄" Then
            FASTary = {"新", "露"}
            Xx0()
            Exit Sub
        End If

        If FAST = "幣" Then
            FASTary = {"值", "制"}
            Xx0()
            Exit Sub
        End If

        If FAST = "幕" Then
            ' The only entry, 僚, is itself a lead with an earlier branch. This call loads just the
            ' 幕 list, whatever is done later with the picked entry.
            FASTary = {"僚"}
            Xx0()
            Exit Sub
        End If

        If FAST = "廓" Then
            FASTary = {"清"}
            Xx0()
            Exit Sub
        End If

        If FAST = "弊" Then
            FASTary = {"端", "病", "害"}
            Xx0()
            Exit Sub
        End If

        If FAST = "彆" Then
            FASTary = {"扭"}
            Xx0()
            Exit Sub
        End If

        If FAST = "彰" Then
            FASTary = {"化", "顯", "明"}
            Xx0()
            Exit Sub
        End If

        If FAST = "徹" Then
            FASTary = {"底", "查", "夜", "頭", "骨"}
            Xx0()
            Exit Sub
        End If

        If FAST = "態" Then
            FASTary = {"度", "勢"}
            Xx0()
            Exit Sub
        End If

        If FAST = "慷" Then
            FASTary = {"慨"}
            Xx0()
            Exit Sub
        End If

        If FAST = "慢" Then
            ' Seven entries, with the self-entry 慢 first at index 0.
            FASTary = {"慢", "性", "車", "火", "說", "板", "步"}
            Xx0()
            Exit Sub
        End If

        If FAST = "慣" Then
            FASTary = {"例", "用", "性", "竊", "常", "壞"}
            Xx0()
            Exit Sub
        End If

        If FAST = "慚" Then
            FASTary = {"愧"}
            Xx0()
            Exit Sub
        End If

        If FAST = "慘" Then
            ' Fifteen entries, indexes 0 to 14. 淡 at index 10 and 澹 at index 13 are different
            ' characters, so they are two separate entries.
            FASTary = {"劇", "遭", "重", "案", "痛", "跌", "死", "烈", "狀", "敗", "淡", "白", "叫", "澹", "酷"}
            Xx0()
            Exit Sub
        End If

        If FAST = "慵" Then
            FASTary = {"懶"}
            Xx0()
            Exit Sub
        End If

        If FAST = "截" Then
            FASTary = {"止", "然", "斷", "獲", "稿", "長", "住", "開", "去"}
            Xx0()
            Exit Sub
        End If

        If FAST = "撇" Then
            FASTary = {"開", "清", "下", "掉"}
            Xx0()
            Exit Sub
        End If

        If FAST = "摘" Then
            FASTary = {"要", "取", "除", "譯", "花", "錄"}
            Xx0()
            Exit Sub
        End If

        If FAST = "摔" Then
            FASTary = {"倒", "傷", "死", "下", "角", "跤", "破", "掉", "到", "碎", "壞", "開"}
            Xx0()
            Exit Sub
        End If

        If FAST = "撤" Then
            ' Fifteen entries, from 銷 at index 0 to 防 at index 14.
            FASTary = {"銷", "出", "離", "回", "退", "換", "除", "職", "走", "兵", "消", "資", "守", "去", "防"}
            Xx0()
            Exit Sub
        End If

        If FAST = "摸" Then
            FASTary = {"彩", "索", "黑", "到", "魚", "哨"}
            Xx0()
            Exit Sub
        End If

        If FAST = "摟" Then
            ' The entry starts with the lead again, so 摟 plus 摟抱抱 gives 摟摟抱抱.
            FASTary = {"摟抱抱"}
            Xx0()
            Exit Sub
        End If

        If FAST = "摺" Then
            FASTary = {"疊", "紙"}
            Xx0()
            Exit Sub
        End If

        If FAST = "摑" Then
            FASTary = {"耳光"}
            Xx0()
            Exit Sub
        End If

        If FAST = "摧" Then
            FASTary = {"毀", "殘", "折"}
            Xx0()
            Exit Sub
        End If

        If FAST = "摻" Then
            FASTary = {"雜", "合"}
            Xx0()
            Exit Sub
        End If

        If FAST = "敲" Then
            FASTary = {"詐", "門", "打", "擊", "開", "破", "下", "掉", "碎", "出", "鐘"}
            Xx0()
            Exit Sub
        End If

        If FAST = "斡" Then
            FASTary = {"旋"}
            Xx0()
            Exit Sub
        End If

        If FAST = "旗" Then
            ' Fifteen entries. 桿 at index 4 and 杆 at index 12 are different code points, so the
            ' equality tests treat them as distinct strings and both are kept.
            FASTary = {"下", "山", "幟", "號", "桿", "子", "魚", "竿", "袍", "手", "語", "艦", "杆", "人", "標"}
            Xx0()
            Exit Sub
        End If

        If FAST = "旖" Then
            FASTary = {"旎"}
            Xx0()
            Exit Sub
        End If

        If FAST = "暢" Then
            FASTary = {"通", "銷", "旺", "遊", "談", "飲", "快", "行", "流", "達"}
            Xx0()
            Exit Sub
        End If

        If FAST = "榜" Then
            FASTary = {"首", "樣", "眼", "示"}
            Xx0()
            Exit Sub
        End If

        If FAST = "榨" Then
            FASTary = {"菜", "取", "油"}
            Xx0()
            Exit Sub
        End If

        If FAST = "榕" Then
            FASTary = {"樹"}
            Xx0()
            Exit Sub
        End If

        If FAST = "榮" Then
            ' Seventeen entries, indexes 0 to 16, one short of the longest lists.
            FASTary = {"總", "民", "譽", "獲", "華", "耀", "顯", "登", "枯", "膺", "幸", "銜", "歸", "祿", "任", "典", "寵"}
            Xx0()
            Exit Sub
        End If

        If FAST = "槓" Then
            FASTary = {"桿"}
            Xx0()
            Exit Sub
        End If

        If FAST = "構" Then
            FASTary = {"想", "成", "造", "圖", "築", "思", "陷"}
            Xx0()
            Exit Sub
        End If

        If FAST = "榛" Then
            FASTary = {"莽"}
            Xx0()
            Exit Sub
        End If

        If FAST = "榻" Then
            ' The entry starts with the lead, so 榻 plus 榻米 gives 榻榻米, in the same way that 嗶聲
            ' follows 嗶.
            FASTary = {"榻米"}
            Xx0()
            Exit Sub
        End If

        If FAST = "榴" Then
            FASTary = {"彈", "槤"}
            Xx0()
            Exit Sub
        End If

        If FAST = "槐" Then
            FASTary = {"樹"}
            Xx0()
            Exit Sub
        End If

        If FAST = "槍" Then
            ' Eighteen entries. 桿 at index 14 is the same string as the single entry in the 槓 list
            ' above, and each copy belongs to its own literal.
            FASTary = {"械", "擊", "枝", "殺", "彈", "戰", "決", "手", "口", "案", "支", "斃", "炮", "柄", "桿", "法", "把", "身"}
            Xx0()
            Exit Sub
        End If

        If FAST = "槌" Then
            FASTary = {"球"}
            Xx0()
            Exit Sub
        End If

        If FAST = "歉" Then
            FASTary = {"意", "疚", "收"}
            Xx0()
            Exit Sub
        End If

        If FAST = "歌" Then
            ' Eighteen entries. 頌 at index 11 is also a lead, but this branch loads only the 歌
            ' list.
            FASTary = {"唱", "曲", "手", "星", "壇", "舞", "聲", "劇", "謠", "詞", "王", "頌", "喉", "廳", "女", "詠", "集", "本"}
            Xx0()
            Exit Sub
        End If

        If FAST = "漳" Then
            FASTary = {"州"}
            Xx0()
            Exit Sub
        End If

        If FAST = "演" Then
            ' Eighteen entries: 出 at index 0 and 算 at index 17.
            FASTary = {"出", "講", "唱", "員", "習", "奏", "變", "說", "練", "藝", "戲", "技", "進", "成", "化", "示", "繹", "算"}
            Xx0()
            Exit Sub
        End If

        If FAST = "滾" Then
            ' Fifteen entries, with the self-entry 滾 first at index 0.
            FASTary = {"滾", "筒", "落", "蛋", "水", "動", "輪", "燙", "地", "邊", "開", "利", "湯", "上", "球"}
            Xx0()
            Exit Sub
        End If

        If FAST = "滴" Then
            FASTary = {"水", "血", "下", "落", "管"}
            Xx0()
            Exit Sub
        End If

        If FAST = "漩" Then
            FASTary = {"渦"}
            Xx0()
            Exit Sub
        End If

        If FAST = "漠" Then
            FASTary = {"視", "然", "地"}
            Xx0()
            Exit Sub
        End If

        If FAST = "漏" Then
            ' Thirteen entries. 電 at index 9 and 盡 at index 11 are both leads in this routine, and
            ' neither of their lists is touched here.
            FASTary = {"稅", "洞", "夜", "水", "氣", "報", "網", "雨", "出", "電", "失", "盡", "斗"}
            Xx0()
            Exit Sub
        End If

        If FAST = "漂" Then
            FASTary = {"亮", "流", "浮", "白", "泊", "蕩"}
            Xx0()
            Exit Sub
        End If

        If FAST = "漢" Then
            FASTary = {"城", "民", "人", "堡", "字", "口", "文", "族", "中", "王", "江", "朝", "陽", "唐", "英", "語", "代", "學"}
            Xx0()
            Exit Sub
        End If

        If FAST = "滿" Then
            ' Eighteen entries. 州 at index 5 and 洲 at index 15 are different characters and so are
            ' separate entries.
            FASTary = {"意", "足", "載", "腹", "懷", "州", "清", "佈", "天", "月", "腔", "心", "分", "人", "額", "洲", "檔", "座"}
            Xx0()
            Exit Sub
        End If

        If FAST = "滯" Then
            FASTary = {"留", "銷", "礙", "悶", "延"}
            Xx0()
            Exit Sub
        End If

        If FAST = "漆" Then
            FASTary = {"黑", "成", "器", "畫"}
            Xx0()
            Exit Sub
        End If

        If FAST = "漱" Then
            FASTary = {"洗", "口"}
            Xx0()
            Exit Sub
        End If

        If FAST = "漸" Then
            ' Eight entries, with the self-entry 漸 at index 0.
            FASTary = {"漸", "進", "增", "次", "地", "近", "減", "現"}
            Xx0()
            Exit Sub
        End If

        If FAST = "漲" Then
            FASTary = {"幅", "停", "價", "勢", "潮", "風", "落", "紅"}
            Xx0()
            Exit Sub
        End If

        If FAST = "漣" Then
            FASTary = {"漪"}
            Xx0()
            Exit Sub
        End If

        If FAST = "漕" Then
            FASTary = {"運"}
            Xx0()
            Exit Sub
        End If

        If FAST = "漫" Then
            ' Nine entries, with the self-entry 漫 in the middle at index 6.
            FASTary = {"畫", "長", "天", "步", "延", "談", "漫", "遊", "言"}
            Xx0()
            Exit Sub
        End If

        If FAST = "澈" Then
            FASTary = {"底", "悟"}
            Xx0()
            Exit Sub
        End If

        If FAST = "滬" Then
            ' The single entry 江 also appears at index 10 of the 漢 list, as an independent string.
            FASTary = {"江"}
            Xx0()
            Exit Sub
        End If

        If FAST = "漁" Then
            ' Eighteen entries, indexes 0 to 17, from 船 to 夫.
            FASTary = {"船", "民", "業", "會", "港", "獲", "村", "具", "場", "網", "產", "權", "撈", "家", "友", "塭", "翁", "夫"}
            Xx0()
            Exit Sub
        End If

        If FAST = "滲" Then
            FASTary = {"透", "入", "漏", "出"}
            Xx0()
            Exit Sub
        End If

        If FAST = "滷" Then
            FASTary = {"蛋"}
            Xx0()
            Exit Sub
        End If

        If FAST = "熔" Then
            FASTary = {"爐", "接", "化", "解", "岩", "合"}
            Xx0()
            Exit Sub
        End If

        If FAST = "熙" Then
            ' Here the self-entry 熙 comes last, at index 2, after 來 and 攘.
            FASTary = {"來", "攘", "熙"}
            Xx0()
            Exit Sub
        End If

        If FAST = "煽" Then
            FASTary = {"動", "惑", "情", "起", "火"}
            Xx0()
            Exit Sub
        End If

        If FAST = "熊" Then
            ' Four entries, with the self-entry 熊 first at index 0.
            FASTary = {"熊", "掌", "貓", "膽"}
            Xx0()
            Exit Sub
        End If

        If FAST = "熄" Then
            FASTary = {"滅", "火", "燈"}
            Xx0()
            Exit Sub
        End If

        If FAST = "爾" Then
            FASTary = {"後", "等", "來", "雅", "時"}
            Xx0()
            Exit Sub
        End If

        If FAST = "犒" Then
            FASTary = {"賞", "勞"}
            Xx0()
            Exit Sub
        End If

        If FAST = "犖" Then
            ' The only entry is the lead itself, so 犖犖 is the one completion offered for this
            ' lead.
            FASTary = {"犖"}
            Xx0()
            Exit Sub
        End If

        If FAST = "獄" Then
            FASTary = {"門", "卒", "吏"}
            Xx0()
            Exit Sub
        End If

        If FAST = "獐" Then
            ' Unlike 兢, 嗷, 嘖 and 摟, this entry does not repeat the lead, so 獐 plus 頭鼠目 gives 獐頭鼠目.
            FASTary = {"頭鼠目"}
            Xx0()
            Exit Sub
        End If

        If FAST = "瑤" Then
            FASTary = {"池"}
            Xx0()
            Exit Sub
        End If

        If FAST = "瑣" Then
            FASTary = {"碎", "事", "細", "言"}
            Xx0()
            Exit Sub
        End If

        If FAST = "瑪" Then
            FASTary = {"莉", "麗", "瑙"}
            Xx0()
            Exit Sub
        End If

        If FAST = "瑰" Then
            FASTary = {"麗", "寶"}
            Xx0()
            Exit Sub
        End If

        If FAST = "甄" Then
            FASTary = {"選", "試", "審", "訓", "別"}
            Xx0()
            Exit Sub
        End If

        If FAST = "疑" Then
            ' Sixteen entries, indexes 0 to 15.
            FASTary = {"慮", "問", "似", "點", "案", "義", "惑", "為", "雲", "竇", "懼", "難", "心", "犯", "猜", "凶"}
            Xx0()
            Exit Sub
        End If

        If FAST = "瘧" Then
            FASTary = {"疾"}
            Xx0()
            Exit Sub
        End If

        If FAST = "瘋" Then
            FASTary = {"狂", "子", "癲", "狗"}
            Xx0()
            Exit Sub
        End If

        If FAST = "盡" Then
            ' Eighteen entries: 力 at index 0 and 數 at index 17.
            FASTary = {"力", "量", "是", "快", "情", "失", "到", "職", "興", "頭", "責", "忠", "心", "管", "然", "孝", "歡", "數"}
            Xx0()
            Exit Sub
        End If

        If FAST = "監" Then
            ' Eighteen entries. 獄 at index 2 is also a lead, with its own branch above.
            FASTary = {"督", "事", "獄", "委", "視", "院", "測", "工", "察", "護", "管", "禁", "考", "造", "試", "製", "牢", "票"}
            Xx0()
            Exit Sub
        End If

        If FAST = "瞄" Then
            FASTary = {"準"}
            Xx0()
            Exit Sub
        End If

        If FAST = "睽" Then
            FASTary = {"違"}
            Xx0()
            Exit Sub
        End If

        If FAST = "睿" Then
            FASTary = {"智", "哲"}
            Xx0()
            Exit Sub
        End If

        ' A FAST of 睡 is compared against every earlier lead before it reaches this test. A value
        ' that matches nothing is compared against all of them, this one included, before X17
        ' runs.
        If FAST = "睡" Then
            ' Sixteen entries: 覺 at index 0 and 熟 at index 15.
            FASTary = {"覺", "眠", "著", "衣", "袋", "袍", "去", "意", "眼", "醒", "褲", "下", "獅", "車", "起", "熟"}
            ' This is the last branch. After its Xx0 call, the Exit Sub returns straight to the
            ' caller of X16, passing over the X17 call.
            Xx0()
            Exit Sub
        End If

        ' Only a FAST value that matched none of the branches above gets here. A lead that has a
        ' branch in this routine therefore never reaches X17, even if X17 also handles that
        ' character.
        X17()

    End Sub

End Class

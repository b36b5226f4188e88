Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
	
	
    ''' <summary>
    ''' Maps the character just entered (FAST) to the characters that most often follow it, for the
    ''' follow-up candidate list. Each If block handles one key: it builds a fresh FASTary, calls
    ''' Xx0, and leaves the method. A FAST that matches no key falls through to X8, the next lookup
    ''' step. This also covers an empty value or a string longer than one character, because every
    ''' key here is a single character and the test is whole-string equality. The keys are checked
    ''' one after another from the top, so a key placed here twice would make its later block
    ''' unreachable. Every key currently appears only once, so the order of the blocks does not
    ''' change any result.
    ''' </summary>
    Public Sub X7()
        ' Whole-value equality, not a prefix or substring test. FAST must hold exactly this one
        ' character for the block to fire.
        If FAST = "柳" Then
            ' Assigning a new array replaces any list left over from an earlier lookup instead of
            ' adding to it. The entries are passed to Xx0 in the order written here.
            FASTary = New Object() {"橙", "營", "丁", "樹", "葉", "州", "暗", "枝", "絮"}
            ' FASTary has to be filled before this call. Each block relies on Xx0 seeing the list
            ' that was just assigned.
            Xx0()
            ' Leaving here is what stops the final X8 call from also running for a character that
            ' was found. Without it, the remaining tests would also run, and X8 would be handed a
            ' character this table has already answered.
            Exit Sub
        End If
        ' For FAST = "歪" the test passes and a three-element array is built, indices 0 to 2, so
        ' UBound(FASTary) is 2 when Xx0 runs. A value such as "歪風", which already holds a
        ' follower, is not equal to "歪" and skips this block.
        If FAST = "歪" Then
            FASTary = New Object() {"風", "曲", "斜"}
            Xx0()
            Exit Sub
        End If
        If FAST = "殃" Then
            ' A candidate may be longer than one character. This entry is a three-character
            ' completion, so code handling FASTary must not assume one character per element.
            FASTary = New Object() {"及池魚"}
            ' Xx0 receives a one-element array here, with index 0 only, so any loop over FASTary
            ' runs once and yields the whole three-character completion as a single pick.
            Xx0()
            Exit Sub
        End If
        ' The list has two elements, so FASTary spans indices 0 to 1. The Exit Sub below keeps the
        ' remaining tests and X8 from running.
        If FAST = "段" Then
            FASTary = New Object() {"式", "落"}
            Xx0()
            Exit Sub
        End If
        If FAST = "毒" Then
            ' The fullest lists in this method hold 18 entries, and none is longer. Keep new or
            ' extended lists within that length so they look like the rest.
            FASTary = New Object() {"品", "害", "性", "物", "氣", "蛇", "素", "藥", "打", "蟲", "手", "瘤", "液", "死", "劑", "殺", "草", "辣"}
            ' With the 18-entry list just assigned, FASTary spans indices 0 to 17, and Xx0
            ' receives every entry in the order written.
            Xx0()
            Exit Sub
        End If
        ' A list with a single follower still goes through Xx0 like a longer one. No block skips
        ' the call because its list is short.
        If FAST = "毗" Then
            FASTary = New Object() {"連"}
            Xx0()
            Exit Sub
        End If
        If FAST = "泉" Then
            ' 州 also appears in the 柳 list above. Each block builds its own array, so editing one
            ' list never changes the other.
            FASTary = New Object() {"水", "州", "源", "石", "下"}
            Xx0()
            Exit Sub
        End If
        If FAST = "洋" Then
            ' 洋 sits at index 9 of its own list (菸 0, 酒 1 … 房 8, 洋 9), so the doubled form is
            ' offered mid-list. 菸 and 煙 both appear, and 流, another key in this method, appears at
            ' index 11.
            FASTary = New Object() {"菸", "酒", "煙", "溢", "行", "裝", "菇", "人", "房", "洋", "蔥", "流", "芋", "化", "式", "鐵", "傘", "船"}
            Xx0()
            Exit Sub
        End If
        If FAST = "洲" Then
            FASTary = New Object() {"際"}
            Xx0()
            Exit Sub
        End If
        If FAST = "洪" Then
            ' 洪 is also offered as a follower in the 洩 list further down. That entry is plain text
            ' in another array and does not depend on this block.
            FASTary = New Object() {"水", "福", "流", "門", "量", "武", "亮", "濤", "荒"}
            Xx0()
            Exit Sub
        End If
        If FAST = "流" Then
            ' 派 sits at index 11 of this list and is also a key of its own further down. Picking
            ' it from this list does not run that block from here, because this method returns
            ' right after Xx0.
            FASTary = New Object() {"氓", "行", "動", "通", "入", "失", "程", "量", "血", "向", "傳", "派", "出", "於", "水", "亡", "露", "暢"}
            Xx0()
            Exit Sub
        End If
        If FAST = "津" Then
            ' A candidate may repeat the key itself, so that the reduplicated word can be entered.
            ' Here the second entry equals FAST.
            FASTary = New Object() {"貼", "津"}
            Xx0()
            Exit Sub
        End If
        If FAST = "洞" Then
            FASTary = New Object() {"悉", "穴", "房", "燭", "開", "穿", "察", "天", "庭"}
            Xx0()
            Exit Sub
        End If
        If FAST = "洗" Then
            ' A full 18-entry list: the first entry 劫 is at index 0 and the last entry 雪 at index
            ' 17.
            FASTary = New Object() {"劫", "澡", "禮", "淨", "衣", "手", "刷", "滌", "清", "臉", "頭", "碗", "面", "浴", "濯", "腦", "掉", "雪"}
            Xx0()
            Exit Sub
        End If
        If FAST = "活" Then
            ' 活 is at index 10 of its own list, after 動, 潑, 躍, 力, 塞, 存, 水, 人 and 期, so the doubled
            ' form is not placed first.
            FASTary = New Object() {"動", "潑", "躍", "力", "塞", "存", "水", "人", "期", "性", "活", "埋", "體", "該", "用", "像", "佛", "路"}
            Xx0()
            Exit Sub
        End If
        If FAST = "洽" Then
            FASTary = New Object() {"詢", "談", "商", "購", "辦"}
            Xx0()
            Exit Sub
        End If
        If FAST = "派" Then
            ' Twelve entries, indices 0 to 11. Lists of every length from one to 18 are handed to
            ' Xx0 the same way.
            FASTary = New Object() {"員", "系", "出", "遣", "兵", "對", "軍", "別", "頭", "給", "定", "上"}
            Xx0()
            Exit Sub
        End If
        If FAST = "洶" Then
            FASTary = New Object() {"湧"}
            Xx0()
            Exit Sub
        End If
        If FAST = "洛" Then
            FASTary = New Object() {"杉", "陽"}
            Xx0()
            Exit Sub
        End If
        If FAST = "洩" Then
            ' Seven entries, with 洪 at index 3. 洪 has its own block earlier in this method, and
            ' the two lists are kept separately.
            FASTary = New Object() {"露", "氣", "漏", "洪", "恨", "忿", "底"}
            Xx0()
            Exit Sub
        End If
        If FAST = "炫" Then
            FASTary = New Object() {"耀", "目"}
            Xx0()
            Exit Sub
        End If
        If FAST = "為" Then
            ' 18 entries ending with 要, which is also a key further down. The order of blocks does
            ' not matter for this, because each key tests only for its own character.
            FASTary = New Object() {"主", "止", "何", "例", "人", "期", "首", "數", "限", "宜", "難", "題", "業", "政", "生", "己", "證", "要"}
            Xx0()
            Exit Sub
        End If
        If FAST = "炳" Then
            FASTary = New Object() {"煥"}
            Xx0()
            Exit Sub
        End If
        If FAST = "炯" Then
            ' This list holds only the key itself, so the sole suggestion is the doubled
            ' character.
            FASTary = New Object() {"炯"}
            Xx0()
            Exit Sub
        End If
        If FAST = "炭" Then
            ' Four entries, indices 0 to 3. The 炭 block is tested before 炸 and 炮, but each test is
            ' whole-string equality, so neighbouring keys never catch each other's input.
            FASTary = New Object() {"化", "筆", "精", "火"}
            Xx0()
            Exit Sub
        End If
        If FAST = "炸" Then
            ' Both 藥 and its variant 葯, and both 毀 and its variant 燬, are listed, so either form
            ' can be picked. The array does not remove near-duplicates; any such filtering would
            ' have to happen after Xx0 receives the list.
            FASTary = New Object() {"彈", "藥", "毀", "死", "雞", "傷", "掉", "成", "出", "葯", "燬", "裂"}
            Xx0()
            Exit Sub
        End If
        If FAST = "炮" Then
            ' 彈 and 火 also appear in the 炸 list above. A follower may be shared by many keys, and
            ' each copy sits in its own array.
            FASTary = New Object() {"兵", "擊", "火", "彈", "轟", "製", "灰", "台", "隊"}
            Xx0()
            Exit Sub
        End If
        If FAST = "牲" Then
            FASTary = New Object() {"畜", "禮"}
            Xx0()
            Exit Sub
        End If
        If FAST = "牯" Then
            FASTary = New Object() {"嶺"}
            Xx0()
            Exit Sub
        End If
        If FAST = "牴" Then
            FASTary = New Object() {"觸"}
            Xx0()
            Exit Sub
        End If
        If FAST = "狩" Then
            FASTary = New Object() {"獵"}
            Xx0()
            Exit Sub
        End If
        If FAST = "狠" Then
            ' The key appears again as a candidate alongside ordinary followers. Self-repetition
            ' and normal suggestions can share one list.
            FASTary = New Object() {"狠", "心", "毒"}
            Xx0()
            Exit Sub
        End If
        If FAST = "狡" Then
            ' Eight entries, indices 0 to 7. Adding a follower means adding one more string inside
            ' the braces; the array size follows from the initializer.
            FASTary = New Object() {"猾", "辯", "詐", "滑", "黠", "計", "獪", "兔"}
            Xx0()
            Exit Sub
        End If
        If FAST = "玷" Then
            FASTary = New Object() {"辱", "污"}
            Xx0()
            Exit Sub
        End If
        If FAST = "珊" Then
            FASTary = New Object() {"瑚"}
            Xx0()
            Exit Sub
        End If
        If FAST = "玻" Then
            FASTary = New Object() {"璃"}
            Xx0()
            Exit Sub
        End If
        If FAST = "玲" Then
            FASTary = New Object() {"瓏"}
            Xx0()
            Exit Sub
        End If
        If FAST = "珍" Then
            ' Thirteen entries, indices 0 to 12. 重 appears here and is also a key further down.
            FASTary = New Object() {"貴", "惜", "珠", "藏", "妮", "品", "重", "寶", "視", "愛", "奇", "味", "禽"}
            Xx0()
            Exit Sub
        End If
        If FAST = "玳" Then
            FASTary = New Object() {"瑁"}
            Xx0()
            Exit Sub
        End If
        If FAST = "甚" Then
            ' Seven entries. Xx0 is called only after the assignment, so it never sees the list of
            ' the previous lookup.
            FASTary = New Object() {"至", "而", "且", "或", "麼", "殷", "解"}
            Xx0()
            Exit Sub
        End If
        If FAST = "畏" Then
            FASTary = New Object() {"懼", "途", "罪", "縮", "首", "死", "怯"}
            Xx0()
            Exit Sub
        End If
        If FAST = "界" Then
            ' Eleven entries, indices 0 to 10. 面 appears here as a follower and is also a key
            ' further down.
            FASTary = New Object() {"定", "限", "線", "石", "面", "說", "址", "標", "約", "山", "碑"}
            Xx0()
            Exit Sub
        End If
        If FAST = "疫" Then
            FASTary = New Object() {"苗", "病"}
            Xx0()
            Exit Sub
        End If
        If FAST = "疤" Then
            FASTary = New Object() {"痕"}
            Xx0()
            Exit Sub
        End If
        If FAST = "疥" Then
            FASTary = New Object() {"癬"}
            Xx0()
            Exit Sub
        End If
        If FAST = "皆" Then
            FASTary = New Object() {"知", "宜"}
            Xx0()
            Exit Sub
        End If
        If FAST = "皇" Then
            ' Eleven entries. The position of an entry in the braces is its position in FASTary,
            ' so reordering the literals reorders what Xx0 receives.
            FASTary = New Object() {"帝", "家", "后", "室", "冠", "宮", "上", "天", "位", "族", "土"}
            Xx0()
            Exit Sub
        End If
        If FAST = "皈" Then
            FASTary = New Object() {"依"}
            Xx0()
            Exit Sub
        End If
        If FAST = "盈" Then
            FASTary = New Object() {"餘", "虧", "利", "門", "滿"}
            Xx0()
            Exit Sub
        End If
        If FAST = "盆" Then
            FASTary = New Object() {"栽", "景", "地", "子"}
            Xx0()
            Exit Sub
        End If
        If FAST = "省" Then
            ' A full 18-entry list, indices 0 to 17.
            FASTary = New Object() {"府", "立", "籍", "道", "長", "政", "思", "級", "下", "力", "份", "錢", "時", "委", "會", "卻", "分", "事"}
            Xx0()
            Exit Sub
        End If
        If FAST = "相" Then
            ' Another 18-entry list. The earliest entries are at the lowest indices when Xx0 walks
            ' FASTary from 0.
            FASTary = New Object() {"當", "關", "信", "對", "同", "互", "繼", "比", "較", "處", "差", "似", "反", "近", "片", "機", "傳", "約"}
            Xx0()
            Exit Sub
        End If
        If FAST = "眉" Then
            FASTary = New Object() {"毛", "目", "頭", "開", "批", "心", "清", "睫", "宇"}
            Xx0()
            Exit Sub
        End If
        If FAST = "看" Then
            ' 18 entries, from 到 at index 0 to 台 at index 17.
            FASTary = New Object() {"到", "法", "好", "來", "出", "見", "待", "似", "管", "中", "守", "病", "板", "護", "漲", "頭", "上", "台"}
            Xx0()
            Exit Sub
        End If
        If FAST = "盾" Then
            FASTary = New Object() {"牌"}
            Xx0()
            Exit Sub
        End If
        If FAST = "盼" Then
            FASTary = New Object() {"望"}
            Xx0()
            Exit Sub
        End If
        If FAST = "矜" Then
            FASTary = New Object() {"持", "功", "憐"}
            Xx0()
            Exit Sub
        End If
        If FAST = "砂" Then
            ' Fourteen entries, indices 0 to 13.
            FASTary = New Object() {"石", "土", "糖", "岩", "質", "紙", "布", "鍋", "層", "礦", "輪", "眼", "粒", "礫"}
            Xx0()
            Exit Sub
        End If
        If FAST = "研" Then
            FASTary = New Object() {"究", "判", "擬", "習", "討", "磨", "製", "讀"}
            Xx0()
            Exit Sub
        End If
        If FAST = "砌" Then
            FASTary = New Object() {"成", "磚", "牆"}
            Xx0()
            Exit Sub
        End If
        If FAST = "砍" Then
            FASTary = New Object() {"伐", "殺", "傷", "斷", "掉", "下", "死", "柴", "倒", "去", "光", "到"}
            Xx0()
            Exit Sub
        End If
        If FAST = "祈" Then
            FASTary = New Object() {"求", "禱", "福", "雨", "望"}
            Xx0()
            Exit Sub
        End If
        If FAST = "祇" Then
            FASTary = New Object() {"有", "是", "要", "好", "得", "管"}
            Xx0()
            Exit Sub
        End If
        If FAST = "科" Then
            ' Fifteen entries, indices 0 to 14.
            FASTary = New Object() {"技", "學", "長", "目", "系", "員", "別", "委", "舉", "任", "刑", "班", "考", "名", "際"}
            Xx0()
            Exit Sub
        End If
        If FAST = "秒" Then
            FASTary = New Object() {"鐘"}
            Xx0()
            Exit Sub
        End If
        If FAST = "秋" Then
            ' Sixteen entries, indices 0 to 15, with 風 at index 7. 風 is also a key further down.
            FASTary = New Object() {"季", "天", "山", "後", "葉", "瑾", "波", "風", "水", "收", "成", "分", "日", "色", "雨", "毫"}
            Xx0()
            Exit Sub
        End If
        If FAST = "穿" Then
            ' 18 entries, with 洞 at index 8. 洞 is one of the keys above, and its own list is
            ' separate from this one.
            FASTary = New Object() {"著", "越", "梭", "上", "過", "插", "透", "戴", "洞", "針", "鞋", "好", "入", "用", "牆", "孔", "心", "線"}
            Xx0()
            Exit Sub
        End If
        If FAST = "突" Then
            FASTary = New Object() {"破", "然", "出", "發", "擊", "襲", "變", "起", "圍", "兀", "感", "地"}
            Xx0()
            Exit Sub
        End If
        If FAST = "竿" Then
            FASTary = New Object() {"子"}
            Xx0()
            Exit Sub
        End If
        If FAST = "紅" Then
            ' 18 entries. Because FASTary is declared through New Object(), each element is a
            ' String held as Object, and with Option Strict Off a caller can use it as a string
            ' without an explicit cast.
            FASTary = New Object() {"色", "豆", "包", "燈", "茶", "毛", "盤", "磚", "利", "葉", "塵", "木", "星", "娘", "檜", "海", "人", "腫"}
            Xx0()
            Exit Sub
        End If
        If FAST = "紀" Then
            FASTary = New Object() {"錄", "念", "律", "政", "要", "元", "實", "年", "行", "綱"}
            Xx0()
            Exit Sub
        End If
        If FAST = "約" Then
            FASTary = New Object() {"定", "談", "旦", "束", "會", "見", "翰", "略", "莫", "數", "計", "期", "請", "同", "分"}
            Xx0()
            Exit Sub
        End If
        If FAST = "美" Then
            FASTary = New Object() {"國", "元", "方", "麗", "軍", "術", "化", "金", "容", "商", "濃", "好", "女", "髮", "觀", "食", "人", "滿"}
            Xx0()
            Exit Sub
        End If
        If FAST = "耐" Then
            FASTary = New Object() {"心", "久", "力", "用", "震", "性", "熱", "火", "勞", "住", "寒"}
            Xx0()
            Exit Sub
        End If
        If FAST = "耍" Then
            FASTary = New Object() {"弄", "賴"}
            Xx0()
            Exit Sub
        End If
        If FAST = "耶" Then
            FASTary = New Object() {"誕", "穌", "魯"}
            Xx0()
            Exit Sub
        End If
        If FAST = "胖" Then
            FASTary = New Object() {"子"}
            Xx0()
            Exit Sub
        End If
        If FAST = "胚" Then
            FASTary = New Object() {"子", "體"}
            Xx0()
            Exit Sub
        End If
        If FAST = "胃" Then
            FASTary = New Object() {"口", "腸", "酸", "鏡", "痛", "病", "癌", "炎", "臟"}
            Xx0()
            Exit Sub
        End If
        If FAST = "背" Then
            ' Seventeen entries, indices 0 to 16, one short of the fullest lists. Lists do not
            ' have to be padded to a fixed length.
            FASTary = New Object() {"景", "負", "部", "離", "書", "信", "心", "包", "面", "影", "叛", "棄", "誦", "脊", "起", "帶", "運"}
            Xx0()
            Exit Sub
        End If
        If FAST = "胡" Then
            FASTary = New Object() {"適", "瓜", "笙", "亂", "琴", "鬧", "搞", "桃", "佛", "椒", "說", "同", "扯", "來", "麻"}
            Xx0()
            Exit Sub
        End If
        If FAST = "胎" Then
            FASTary = New Object() {"兒", "盤", "記", "生", "氣", "位"}
            Xx0()
            Exit Sub
        End If
        If FAST = "胞" Then
            FASTary = New Object() {"弟", "兄", "姊", "妹", "子"}
            Xx0()
            Exit Sub
        End If
        If FAST = "致" Then
            ' 18 entries, indices 0 to 17.
            FASTary = New Object() {"使", "詞", "力", "死", "贈", "命", "意", "勝", "函", "敬", "富", "電", "歉", "謝", "賀", "辭", "送", "用"}
            Xx0()
            Exit Sub
        End If
        If FAST = "舢" Then
            FASTary = New Object() {"舨"}
            Xx0()
            Exit Sub
        End If
        If FAST = "茅" Then
            FASTary = New Object() {"屋", "草", "廬"}
            Xx0()
            Exit Sub
        End If
        If FAST = "苛" Then
            FASTary = New Object() {"責", "求", "刻", "政", "待"}
            Xx0()
            Exit Sub
        End If
        If FAST = "苦" Then
            ' 18 entries. Leaving out Exit Sub here would let the later tests run and would end
            ' with X8 being called after Xx0.
            FASTary = New Object() {"心", "惱", "水", "頭", "瓜", "難", "衷", "戰", "悶", "笑", "於", "練", "幹", "果", "澀", "思", "主", "學"}
            Xx0()
            Exit Sub
        End If
        If FAST = "茄" Then
            FASTary = New Object() {"子"}
            Xx0()
            Exit Sub
        End If
        If FAST = "若" Then
            FASTary = New Object() {"干", "是", "要", "非", "果", "使", "何"}
            Xx0()
            Exit Sub
        End If
        If FAST = "茂" Then
            FASTary = New Object() {"盛", "林", "密", "竹"}
            Xx0()
            Exit Sub
        End If
        If FAST = "茉" Then
            FASTary = New Object() {"莉"}
            Xx0()
            Exit Sub
        End If
        If FAST = "苗" Then
            FASTary = New Object() {"栗", "頭", "圃", "族", "條", "木", "嶺", "人", "疆"}
            Xx0()
            Exit Sub
        End If
        If FAST = "英" Then
            ' 18 entries, from 國 at index 0 to 呎 at index 17.
            FASTary = New Object() {"國", "文", "雄", "語", "鎊", "傑", "明", "勇", "俊", "才", "里", "士", "華", "年", "尺", "吋", "豪", "呎"}
            Xx0()
            Exit Sub
        End If
        If FAST = "茁" Then
            FASTary = New Object() {"壯"}
            Xx0()
            Exit Sub
        End If
        If FAST = "苜" Then
            FASTary = New Object() {"蓿"}
            Xx0()
            Exit Sub
        End If
        If FAST = "苔" Then
            FASTary = New Object() {"蘚"}
            Xx0()
            Exit Sub
        End If
        If FAST = "苑" Then
            FASTary = New Object() {"囿"}
            Xx0()
            Exit Sub
        End If
        If FAST = "苟" Then
            FASTary = New Object() {"同", "免", "安", "且"}
            Xx0()
            Exit Sub
        End If
        If FAST = "虐" Then
            FASTary = New Object() {"待"}
            Xx0()
            Exit Sub
        End If
        If FAST = "虹" Then
            FASTary = New Object() {"橋", "彩"}
            Xx0()
            Exit Sub
        End If
        If FAST = "衍" Then
            FASTary = New Object() {"生", "繹", "義"}
            Xx0()
            Exit Sub
        End If
        If FAST = "衫" Then
            FASTary = New Object() {"褲", "林"}
            Xx0()
            Exit Sub
        End If
        If FAST = "要" Then
            ' 要 also appears as a follower in the 為, 祇, 若, 首 and 重 lists. This block answers only
            ' when FAST itself is 要.
            FASTary = New Object() {"求", "犯", "點", "件", "是", "好", "脅", "角", "素", "道", "員", "人", "務", "緊", "領", "害", "不", "塞"}
            Xx0()
            Exit Sub
        End If
        If FAST = "觔" Then
            FASTary = New Object() {"斗"}
            Xx0()
            Exit Sub
        End If
        If FAST = "計" Then
            ' 畫 at index 0 and 劃 at index 1 are both listed. As with the 炸 list, no step here
            ' merges the two forms.
            FASTary = New Object() {"畫", "劃", "算", "有", "價", "較", "時", "程", "費", "分", "數", "次", "委", "量", "謀", "策", "議", "略"}
            Xx0()
            Exit Sub
        End If
        If FAST = "訂" Then
            ' 18 entries, indices 0 to 17.
            FASTary = New Object() {"定", "單", "出", "購", "為", "立", "婚", "下", "價", "約", "位", "製", "閱", "戶", "金", "貨", "做", "座"}
            Xx0()
            Exit Sub
        End If
        If FAST = "訃" Then
            FASTary = New Object() {"文", "聞"}
            Xx0()
            Exit Sub
        End If
        If FAST = "貞" Then
            FASTary = New Object() {"德", "操", "節", "潔"}
            Xx0()
            Exit Sub
        End If
        If FAST = "負" Then
            FASTary = New Object() {"責", "擔", "起", "荷", "債", "載", "傷", "數", "極", "心", "氣", "笈", "號", "片"}
            Xx0()
            Exit Sub
        End If
        If FAST = "赴" Then
            FASTary = New Object() {"宴", "會", "約", "考", "義", "任", "敵"}
            Xx0()
            Exit Sub
        End If
        If FAST = "趴" Then
            FASTary = New Object() {"下"}
            Xx0()
            Exit Sub
        End If
        If FAST = "軍" Then
            ' 18 entries. 軍 also appears as a follower in the 派 and 美 lists above, and those lists
            ' are separate from this one.
            FASTary = New Object() {"方", "事", "人", "隊", "中", "官", "艦", "火", "警", "區", "訓", "機", "委", "力", "用", "團", "校", "法"}
            Xx0()
            Exit Sub
        End If
        If FAST = "軌" Then
            FASTary = New Object() {"道", "跡", "距"}
            Xx0()
            Exit Sub
        End If
        If FAST = "述" Then
            FASTary = New Object() {"說", "職"}
            Xx0()
            Exit Sub
        End If
        If FAST = "迦" Then
            FASTary = New Object() {"納", "南"}
            Xx0()
            Exit Sub
        End If
        If FAST = "迢" Then
            ' Self-repeating entry again: the only suggestion offered is the key doubled.
            FASTary = New Object() {"迢"}
            Xx0()
            Exit Sub
        End If
        If FAST = "迪" Then
            FASTary = New Object() {"化", "斯"}
            Xx0()
            Exit Sub
        End If
        If FAST = "迥" Then
            FASTary = New Object() {"異", "然"}
            Xx0()
            Exit Sub
        End If
        If FAST = "迭" Then
            FASTary = New Object() {"起", "次"}
            Xx0()
            Exit Sub
        End If
        If FAST = "迫" Then
            ' Seven entries, indices 0 to 6.
            FASTary = New Object() {"使", "害", "切", "於", "近", "降", "令"}
            Xx0()
            Exit Sub
        End If
        If FAST = "迤" Then
            FASTary = New Object() {"邐"}
            Xx0()
            Exit Sub
        End If
        If FAST = "郊" Then
            FASTary = New Object() {"區", "外", "遊", "野"}
            Xx0()
            Exit Sub
        End If
        If FAST = "郎" Then
            FASTary = New Object() {"中", "君", "才"}
            Xx0()
            Exit Sub
        End If
        If FAST = "郁" Then
            ' Same pattern: a one-element list made up of the key itself.
            FASTary = New Object() {"郁"}
            Xx0()
            Exit Sub
        End If
        If FAST = "酋" Then
            FASTary = New Object() {"長"}
            Xx0()
            Exit Sub
        End If
        If FAST = "重" Then
            ' 18 entries, with 要 at index 0. 要 has its own block above, and this list does not
            ' depend on it.
            FASTary = New Object() {"要", "視", "大", "新", "點", "劃", "建", "傷", "申", "挫", "量", "心", "慶", "返", "複", "整", "演", "疊"}
            Xx0()
            Exit Sub
        End If
        If FAST = "限" Then
            FASTary = New Object() {"制", "於", "期", "定", "時", "額", "量", "度", "價"}
            Xx0()
            Exit Sub
        End If
        If FAST = "陋" Then
            FASTary = New Object() {"習", "規", "巷"}
            Xx0()
            Exit Sub
        End If
        If FAST = "陌" Then
            FASTary = New Object() {"生", "路"}
            Xx0()
            Exit Sub
        End If
        If FAST = "降" Then
            ' 18 entries, indices 0 to 17.
            FASTary = New Object() {"低", "至", "價", "到", "落", "幅", "溫", "旗", "下", "臨", "雨", "級", "火", "格", "服", "將", "福", "妖"}
            Xx0()
            Exit Sub
        End If
        If FAST = "面" Then
            ' 18 entries. 面 appears as a follower in the 洗, 界 and 背 lists too. Here it is the key
            ' itself.
            FASTary = New Object() {"對", "臨", "積", "前", "子", "貌", "額", "向", "目", "談", "具", "紙", "孔", "值", "試", "霜", "色", "相"}
            Xx0()
            Exit Sub
        End If
        If FAST = "革" Then
            FASTary = New Object() {"命", "新", "除", "職", "正", "履", "退"}
            Xx0()
            Exit Sub
        End If
        If FAST = "韋" Then
            FASTary = New Object() {"伯"}
            Xx0()
            Exit Sub
        End If
        If FAST = "韭" Then
            FASTary = New Object() {"黃", "菜"}
            Xx0()
            Exit Sub
        End If
        If FAST = "音" Then
            FASTary = New Object() {"樂", "響", "訊", "量", "效", "色", "符", "質", "速", "節", "頻", "波", "譯", "信", "階", "律", "調", "帶"}
            Xx0()
            Exit Sub
        End If
        If FAST = "頁" Then
            FASTary = New Object() {"岩", "數"}
            Xx0()
            Exit Sub
        End If
        If FAST = "風" Then
            ' 18 entries. 風 is also a follower at index 0 of the 歪 list, index 7 of the 秋 list and
            ' index 11 of the 乘 list.
            FASTary = New Object() {"波", "險", "氣", "格", "景", "化", "光", "采", "潮", "味", "貌", "暴", "紀", "雲", "聲", "情", "水", "範"}
            Xx0()
            Exit Sub
        End If
        If FAST = "飛" Then
            ' 18 entries, indices 0 to 17.
            FASTary = New Object() {"機", "彈", "行", "航", "往", "揚", "鷹", "舞", "漲", "魚", "碟", "躍", "越", "翔", "奔", "過", "快", "瀑"}
            Xx0()
            Exit Sub
        End If
        If FAST = "食" Then
            ' Sixteen entries, indices 0 to 15.
            FASTary = New Object() {"品", "物", "用", "米", "客", "譜", "宿", "指", "慾", "言", "量", "糧", "道", "鹽", "堂", "具"}
            Xx0()
            Exit Sub
        End If
        If FAST = "首" Then
            FASTary = New Object() {"先", "長", "度", "相", "都", "要", "創", "位", "席", "肯", "飾", "府", "座", "腦", "謀", "惡", "映", "功"}
            Xx0()
            Exit Sub
        End If
        If FAST = "香" Then
            ' 煙 at index 2 and 菸 at index 6 are both listed, the same pairing as in the 洋 list.
            FASTary = New Object() {"港", "水", "煙", "蕉", "味", "腸", "菸", "包", "菇", "檳", "火", "皂", "山", "油", "客", "爐", "氣", "料"}
            Xx0()
            Exit Sub
        End If
        If FAST = "乘" Then
            ' 18 entries, with 風 at index 11.
            FASTary = New Object() {"客", "坐", "車", "機", "勝", "船", "隙", "數", "涼", "勢", "虛", "風", "興", "法", "具", "積", "空", "便"}
            Xx0()
            Exit Sub
        End If
        If FAST = "倍" Then
            FASTary = New Object() {"增", "數", "加", "率"}
            Xx0()
            Exit Sub
        End If
        If FAST = "倣" Then
            FASTary = New Object() {"效"}
            Xx0()
            Exit Sub
        End If
        If FAST = "俯" Then
            FASTary = New Object() {"首", "視", "瞰", "拾", "衝", "仰", "身", "臥"}
            Xx0()
            Exit Sub
        End If
        If FAST = "倦" Then
            FASTary = New Object() {"勤", "怠", "容"}
            Xx0()
            Exit Sub
        End If
        If FAST = "俸" Then
            FASTary = New Object() {"給"}
            Xx0()
            Exit Sub
        End If
        If FAST = "倩" Then
            FASTary = New Object() {"影"}
            Xx0()
            Exit Sub
        End If
        If FAST = "倖" Then
            FASTary = New Object() {"免", "存"}
            Xx0()
            Exit Sub
        End If
        If FAST = "值" Then
            FASTary = New Object() {"得", "班", "勤", "錢", "日", "夜"}
            Xx0()
            Exit Sub
        End If
        If FAST = "借" Then
            ' 18 entries, indices 0 to 17.
            FASTary = New Object() {"用", "款", "貸", "重", "鏡", "助", "來", "住", "地", "出", "據", "道", "債", "宿", "口", "過", "光", "題"}
            Xx0()
            Exit Sub
        End If
        If FAST = "倚" Then
            FASTary = New Object() {"重", "靠", "賴", "天", "仗", "門", "望"}
            Xx0()
            Exit Sub
        End If
        If FAST = "倒" Then
            ' 18 entries. 流 and 出 appear here as well as in other lists. Each block fills FASTary
            ' afresh, so nothing carries over from one key's list to another's.
            FASTary = New Object() {"是", "閉", "地", "楣", "會", "塌", "數", "灌", "車", "臥", "退", "下", "戈", "置", "貼", "流", "霉", "出"}
            Xx0()
            Exit Sub
        End If
        If FAST = "倔" Then
            FASTary = New Object() {"強"}
            Xx0()
            Exit Sub
        End If
        If FAST = "倨" Then
            FASTary = New Object() {"傲"}
            Xx0()
            Exit Sub
        End If
        If FAST = "俱" Then
            FASTary = New Object() {"佳", "全", "備"}
            Xx0()
            Exit Sub
        End If
        If FAST = "倡" Then
            FASTary = New Object() {"導", "議", "言"}
            Xx0()
            Exit Sub
        End If
        If FAST = "個" Then
            ' Eleven entries, indices 0 to 10.
            FASTary = New Object() {"人", "案", "性", "別", "體", "子", "數", "把", "兒", "位", "例"}
            Xx0()
            Exit Sub
        End If
        If FAST = "候" Then
            FASTary = New Object() {"選", "補", "鳥", "車", "機", "教", "光", "駕", "命"}
            Xx0()
            Exit Sub
        End If
        If FAST = "倘" Then
            FASTary = New Object() {"若", "使", "佯", "然"}
            Xx0()
            Exit Sub
        End If
        If FAST = "修" Then
            ' 18 entries, indices 0 to 17.
            FASTary = New Object() {"正", "改", "訂", "理", "復", "護", "繕", "補", "建", "養", "築", "定", "剪", "業", "好", "行", "習", "女"}
            Xx0()
            Exit Sub
        End If
        If FAST = "倭" Then
            FASTary = New Object() {"寇"}
            Xx0()
            Exit Sub
        End If
        If FAST = "俾" Then
            FASTary = New Object() {"使", "能"}
            Xx0()
            Exit Sub
        End If
        If FAST = "倫" Then
            FASTary = New Object() {"敦", "理", "常"}
            Xx0()
            Exit Sub
        End If
        If FAST = "倉" Then
            ' Seven entries, indices 0 to 6.
            FASTary = New Object() {"庫", "儲", "促", "皇", "卒", "頡", "猝"}
            Xx0()
            Exit Sub
        End If
        If FAST = "兼" Then
            ' Thirteen entries, indices 0 to 12.
            FASTary = New Object() {"顧", "任", "具", "營", "差", "職", "辦", "併", "程", "得", "管", "備", "課"}
            Xx0()
            Exit Sub
        End If
        If FAST = "冤" Then
            FASTary = New Object() {"枉", "屈", "魂", "獄", "情", "家", "案", "仇"}
            Xx0()
            Exit Sub
        End If
        If FAST = "冥" Then
            FASTary = New Object() {"想", "婚", "頑", "府"}
            Xx0()
            Exit Sub
        End If
        If FAST = "凍" Then
            FASTary = New Object() {"結", "傷", "僵", "死", "餒"}
            Xx0()
            Exit Sub
        End If
        If FAST = "凌" Then
            ' Eleven entries, indices 0 to 10.
            FASTary = New Object() {"晨", "厲", "亂", "駕", "雲", "辱", "虐", "波", "空", "人", "遲"}
            Xx0()
            Exit Sub
        End If
        If FAST = "准" Then
            FASTary = New Object() {"予", "許", "將", "假"}
            Xx0()
            Exit Sub
        End If
        If FAST = "凋" Then
            FASTary = New Object() {"零", "謝", "敝", "萎"}
            Xx0()
            Exit Sub
        End If
        If FAST = "剖" Then
            FASTary = New Object() {"析", "腹", "開", "白", "解"}
            Xx0()
            Exit Sub
        End If
        If FAST = "剔" Then
            FASTary = New Object() {"除", "透", "牙"}
            Xx0()
            Exit Sub
        End If
        If FAST = "剛" Then
            ' The key sits second in this list rather than first, so the reduplicated form comes
            ' after 好 in the order Xx0 receives.
            FASTary = New Object() {"好", "剛", "才", "強", "毅", "性", "巧", "烈", "直", "愎", "健", "毛"}
            Xx0()
            Exit Sub
        End If
        If FAST = "剝" Then
            ' Eight entries, indices 0 to 7.
            FASTary = New Object() {"削", "奪", "落", "去", "皮", "下", "開", "掉"}
            Xx0()
            Exit Sub
        End If
        If FAST = "匪" Then
            FASTary = New Object() {"徒", "夷", "懈"}
            Xx0()
            Exit Sub
        End If
        If FAST = "卿" Then
            ' Self-repetition mixed with an ordinary follower, which shows the key can sit at the
            ' head of a longer list.
            FASTary = New Object() {"卿", "相"}
            Xx0()
            Exit Sub
        End If
        If FAST = "原" Then
            ' 18 entries, indices 0 to 17.
            FASTary = New Object() {"因", "則", "本", "來", "料", "先", "有", "油", "始", "委", "是", "任", "地", "價", "木", "理", "由", "諒"}
            Xx0()
            Exit Sub
        End If
        ' The last key tested. A new key belongs above the final X8 call and must end with its own
        ' Exit Sub, or a matching character would also be handed on to X8.
        If FAST = "哨" Then
            FASTary = New Object() {"子", "兵", "音"}
            Xx0()
            Exit Sub
        End If
        ' Reached only when none of the keys above equalled FAST, because every matching block
        ' exits before this line. The character is handed on unchanged, and FASTary keeps whatever
        ' it held before this method ran.
        X8()
    End Sub
End Class

Partial Friend Class Form1
    Inherits System.Windows.Forms.Form




    ''' <summary>
    ''' Looks up the candidate list for the character in FAST. Each block tests one key. On a match
    ''' it replaces FASTary with that key's list, calls Xx0 and returns at once, so at most one
    ''' block runs per call. If no key matches, control reaches the call to X9 at the end.
    ''' </summary>
    Sub X8()
        ' Keys are compared as whole strings with =. A FAST that holds more than one character, or
        ' a character not listed here, matches nothing in this method. Each key appears only once,
        ' so block order does not change the result. A second block with the same key would never
        ' run, because the first one returns.
        If FAST = "唐" Then
            ' Assigning an array literal gives FASTary a new array on every match, so nothing from
            ' an earlier lookup is kept. Entries stay in the order written, and that is the order
            ' Xx0 receives them in.
            FASTary = {"山", "代", "朝", "詩", "突", "王"}
            ' The call passes no arguments, so this block's list reaches Xx0 only through FASTary,
            ' which is declared outside this method and assigned on the line above. If the call
            ' came before the assignment, Xx0 would get whatever list the previous lookup left
            ' there.
            Call Xx0()
            ' This Return keeps X9 from also running after a match. Every block needs one. Without
            ' it, execution would fall through the remaining tests to the X9 call below, after Xx0
            ' had already run.
            Return
        End If
        ' Example: with FAST = "哼", the 唐 test fails and this test succeeds. FASTary becomes a
        ' two-entry array with 唱 at index 0 and 哈 at index 1, and Xx0 runs once. The Return then
        ' ends the method before any later test is evaluated.
        If FAST = "哼" Then
            FASTary = {"唱", "哈"}
            Call Xx0()
            Return
        End If
        If FAST = "哥" Then
            ' A key may list itself as a candidate, as 哥 does here, so the key can be offered
            ' again as the next character.
            FASTary = {"哥", "德", "兒"}
            Call Xx0()
            Return
        End If
        ' The = here is Visual Basic string comparison, so it follows the project's Option Compare
        ' setting. Under the default Binary setting, a key matches only when FAST holds exactly
        ' the same character code. A FAST of Nothing compares like an empty string, and since no
        ' key is empty it falls through to X9.
        If FAST = "哲" Then
            FASTary = {"學", "理", "人", "嗣"}
            Call Xx0()
            Return
        End If
        If FAST = "唆" Then
            ' A list may hold a single entry. No list in this method is empty.
            FASTary = {"使"}
            Call Xx0()
            Return
        End If
        ' The length of the array Xx0 receives always equals the number of literals in the
        ' matching block, here 2.
        If FAST = "哺" Then
            FASTary = {"育", "乳"}
            Call Xx0()
            Return
        End If
        ' 出 recurs in several lists further down, such as 射, 展, 拿, 捐 and 浮. Each block builds its
        ' own array, so editing one list never changes another.
        If FAST = "哭" Then
            FASTary = {"泣", "訴", "聲", "鬧", "叫", "號", "出"}
            Call Xx0()
            Return
        End If

        ' 山 sits here at index 3 and under 唐 at index 0. A candidate's position is set separately
        ' in each list, not once for the whole method.
        If FAST = "員" Then
            FASTary = {"工", "警", "林", "山", "額", "外"}
            Call Xx0()
            Return
        End If
        If FAST = "哮" Then
            FASTary = {"喘"}
            Call Xx0()
            Return
        End If
        If FAST = "哪" Then
            FASTary = {"裡", "兒", "怕"}
            Call Xx0()
            Return
        End If
        If FAST = "唧" Then
            FASTary = {"筒"}
            Call Xx0()
            Return
        End If
        If FAST = "唇" Then
            FASTary = {"槍", "齒", "膏", "舌", "部", "瓣"}
            Call Xx0()
            Return
        End If
        If FAST = "哽" Then
            FASTary = {"咽"}
            Call Xx0()
            Return
        End If
        If FAST = "唏" Then
            FASTary = {"噓"}
            Call Xx0()
            Return
        End If
        If FAST = "埔" Then
            FASTary = {"里", "心", "鹽"}
            Call Xx0()
            Return
        End If
        ' At 10 entries this is the longest list so far in the method. Nothing here checks a
        ' list's length, so entries can be added to a block without touching the Xx0 call.
        If FAST = "埋" Then
            FASTary = {"伏", "設", "下", "怨", "葬", "首", "沒", "頭", "藏", "名"}
            Call Xx0()
            Return
        End If
        If FAST = "埃" Then
            FASTary = {"及"}
            Call Xx0()
            Return
        End If

        ' 桀 is an entry here and also a key with its own block further down. Matching 夏 leaves
        ' FASTary holding 桀 as a plain string; that other block would only run on a call where
        ' FAST itself is 桀.
        If FAST = "夏" Then
            FASTary = {"季", "天", "日", "娃", "令", "桀", "服"}
            Call Xx0()
            Return
        End If

        ' 套 yields 14 entries, indices 0 to 13. The blank lines around the call and the Return
        ' inside this block have no effect on control flow.
        If FAST = "套" Then
            FASTary = {"牢", "房", "裝", "利", "上", "匯", "頭", "住", "印", "色", "索", "子", "問", "話"}

            Call Xx0()

            Return
        End If

        If FAST = "奚" Then
            FASTary = {"落"}
            Call Xx0()
            Return
        End If
        ' The key 娘 sits last here, at index 2, while 娟 below puts itself first. Where a self
        ' entry goes is fixed per block by the order of the literal.
        If FAST = "娘" Then
            FASTary = {"家", "子", "娘"}
            Call Xx0()
            Return
        End If
        If FAST = "娟" Then
            FASTary = {"娟", "秀"}
            Call Xx0()
            Return
        End If
        If FAST = "娛" Then
            FASTary = {"樂", "賓", "悅"}
            Call Xx0()
            Return
        End If
        ' The only entry is the key itself, so a match yields a one-entry array holding 娓. 栩 and 砰
        ' further down follow the same pattern.
        If FAST = "娓" Then
            FASTary = {"娓"}
            Call Xx0()
            Return
        End If
        If FAST = "姬" Then
            FASTary = {"妾"}
            Call Xx0()
            Return
        End If
        ' 孫 yields nine entries. 子 and 兒 also occur in other lists here, such as 娘, 哥 and 哪, with
        ' no link between those blocks.
        If FAST = "孫" Then
            FASTary = {"子", "女", "兒", "文", "權", "策", "武", "媳", "臏"}
            Call Xx0()
            Return
        End If
        If FAST = "宰" Then
            FASTary = {"殺", "割", "制", "羊", "相"}
            Call Xx0()
            Return
        End If
        If FAST = "害" Then
            FASTary = {"怕", "人", "羞", "蟲", "處", "死", "喜", "鳥", "臊", "病"}

            Call Xx0()

            Return
        End If
        If FAST = "家" Then

            ' At 18 entries this is one of the longest lists here, along with 差, 師, 時, 書 and
            ' others. No list in this method has more than 18.
            FASTary = {"庭", "長", "屬", "人", "具", "電", "族", "鄉", "畜", "門", "商", "用", "境", "園", "計", "事", "政", "禽"}

            Call Xx0()

            Return
        End If
        If FAST = "宴" Then
            FASTary = {"請", "會", "客", "席", "饗", "飲"}
            Call Xx0()
            Return
        End If


        ' Two of these entries, 扇 and 庭, are also keys elsewhere in the method. Offering them here
        ' does not run their blocks.
        If FAST = "宮" Then
            FASTary = {"廷", "殿", "女", "燈", "保", "闈", "闕", "庭", "扇", "門"}
            Call Xx0()
            Return
        End If


        If FAST = "宵" Then
            FASTary = {"小", "禁", "夜"}
            Call Xx0()
            Return
        End If


        ' 容 yields 15 entries, indices 0 to 14, with 受 last.
        If FAST = "容" Then
            FASTary = {"易", "納", "量", "許", "忍", "器", "貌", "積", "或", "身", "顏", "情", "下", "讓", "受"}
            Call Xx0()
            Return
        End If
        If FAST = "射" Then
            FASTary = {"擊", "箭", "出", "手", "殺", "程", "門", "精", "到", "頻", "線", "源"}
            Call Xx0()
            Return
        End If


        ' 展 yields 16 entries. Together with 套 and 容, it shows that list lengths vary freely from
        ' block to block.
        If FAST = "展" Then
            FASTary = {"開", "出", "示", "覽", "現", "望", "期", "延", "露", "性", "翅", "緩", "轉", "佈", "顏", "讀"}
            Call Xx0()
            Return
        End If
        If FAST = "峭" Then
            FASTary = {"壁", "拔"}
            Call Xx0()
            Return
        End If
        If FAST = "峽" Then
            FASTary = {"谷", "灣"}
            Call Xx0()
            Return
        End If
        If FAST = "峻" Then
            FASTary = {"法", "嶺", "德"}
            Call Xx0()
            Return
        End If
        If FAST = "峨" Then
            FASTary = {"眉", "嵋"}
            Call Xx0()
            Return
        End If
        If FAST = "峰" Then
            FASTary = {"迴", "巒"}
            Call Xx0()
            Return
        End If
        If FAST = "島" Then
            FASTary = {"嶼", "國", "民"}
            Call Xx0()
            Return
        End If
        If FAST = "崁" Then
            FASTary = {"頂"}
            Call Xx0()
            Return
        End If


        ' Worked case for a late, long list: with FAST = "差", every test above runs and fails
        ' first. FASTary then becomes 18 entries, 距 at index 0 and 池 at index 17, and Xx0 runs
        ' with that array.
        If FAST = "差" Then
            FASTary = {"距", "異", "額", "別", "價", "點", "錯", "勁", "可", "事", "遣", "等", "使", "下", "役", "人", "誤", "池"}

            Call Xx0()

            Return
        End If
        If FAST = "席" Then
            FASTary = {"次", "位", "捲", "地"}

            Call Xx0()

            Return
        End If
        ' 師 lists 徒, which has its own block below. 事 here also appears under 差 and 息, and each of
        ' these is an independent literal.
        If FAST = "師" Then
            FASTary = {"生", "大", "傅", "資", "院", "長", "父", "兄", "法", "範", "團", "專", "事", "徒", "承", "妹", "弟", "爺"}

            Call Xx0()

            Return
        End If


        If FAST = "庫" Then
            FASTary = {"存", "房", "倫", "藏"}
            Call Xx0()
            Return
        End If


        ' 庭 is also a candidate under 家. Only FAST selects a block, so a character that appears in
        ' another key's list is not looked up in turn here.
        If FAST = "庭" Then
            FASTary = {"訊", "長", "園", "上", "院", "訓", "除"}
            Call Xx0()
            Return
        End If


        If FAST = "座" Then
            FASTary = {"談", "位", "車", "椅", "落", "標", "機", "次", "鐘", "像"}
            Call Xx0()
            Return
        End If
        If FAST = "弱" Then
            FASTary = {"勢", "點", "者", "小", "國"}
            Call Xx0()
            Return
        End If
        ' 徒 is itself an entry of the 師 list just above. Its own list has 11 entries and shares 弟
        ' with 師.
        If FAST = "徒" Then
            FASTary = {"刑", "增", "步", "然", "手", "具", "弟", "勞", "留", "眾", "費"}
            Call Xx0()
            Return
        End If
        If FAST = "徑" Then
            FASTary = {"賽"}
            Call Xx0()
            Return
        End If
        If FAST = "徐" Then
            FASTary = {"徐", "州", "緩", "匯"}
            Call Xx0()
            Return
        End If
        If FAST = "恣" Then
            FASTary = {"意", "情"}
            Call Xx0()
            Return
        End If
        If FAST = "恥" Then
            FASTary = {"辱", "笑", "骨"}
            Call Xx0()
            Return
        End If
        If FAST = "恐" Then
            FASTary = {"嚇", "怕", "怖", "懼", "慌", "龍"}
            Call Xx0()
            Return
        End If
        ' 恭 yields 11 entries ending with 讀, which also ends the 展 list and starts the 朗 list.
        If FAST = "恭" Then
            FASTary = {"喜", "維", "請", "賀", "敬", "迎", "謁", "謹", "祝", "候", "讀"}
            Call Xx0()
            Return
        End If
        If FAST = "恩" Then
            FASTary = {"怨", "賜", "愛", "仇", "師", "典", "人", "澤", "惠", "寵", "德", "情"}
            Call Xx0()
            Return
        End If
        If FAST = "息" Then
            FASTary = {"事", "影", "怒", "訟", "錢", "兵"}
            Call Xx0()
            Return
        End If
        If FAST = "悄" Then
            FASTary = {"悄", "然", "聲"}
            Call Xx0()
            Return
        End If
        If FAST = "悟" Then
            FASTary = {"出", "道", "性", "力"}
            Call Xx0()
            Return
        End If
        If FAST = "悚" Then
            FASTary = {"懼"}
            Call Xx0()
            Return
        End If
        If FAST = "悍" Then
            FASTary = {"然", "將", "妻"}
            Call Xx0()
            Return
        End If
        ' 悟 is an entry here and also a key whose block appears a few tests above. Because only
        ' FAST selects a block, that ordering has no effect.
        If FAST = "悔" Then
            FASTary = {"改", "意", "恨", "悟", "過"}
            Call Xx0()
            Return
        End If
        ' 悅 is also the last entry of the 娛 list. Here it is a key with two entries of its own.
        If FAST = "悅" Then
            FASTary = {"耳", "目"}
            Call Xx0()
            Return
        End If
        If FAST = "悖" Then
            FASTary = {"理", "逆"}
            Call Xx0()
            Return
        End If
        ' 扇 is also an entry under 宮. Whether this block runs depends only on FAST, not on which
        ' list offered the character.
        If FAST = "扇" Then
            FASTary = {"子", "形", "舞"}
            Call Xx0()
            Return
        End If
        If FAST = "拳" Then
            FASTary = {"擊", "頭", "王", "賽", "術", "法", "壇", "師", "手"}
            Call Xx0()
            Return
        End If
        ' 拿 yields 12 entries. 住 appears here and also in the 挾, 捏 and 捉 lists just below.
        If FAST = "拿" Then
            FASTary = {"出", "到", "起", "來", "走", "去", "手", "給", "掉", "住", "開", "定"}
            Call Xx0()
            Return
        End If
        If FAST = "捎" Then
            FASTary = {"來"}
            Call Xx0()
            Return
        End If
        If FAST = "挾" Then
            FASTary = {"持", "帶", "制", "住"}
            Call Xx0()
            Return
        End If
        If FAST = "振" Then
            FASTary = {"興", "奮", "作", "動", "盪", "幅", "臂", "筆", "翅"}
            Call Xx0()
            Return
        End If
        If FAST = "捕" Then
            FASTary = {"獲", "捉", "殺", "撈", "手", "頭", "蟲", "食"}
            Call Xx0()
            Return
        End If
        If FAST = "捆" Then
            FASTary = {"綁", "工"}
            Call Xx0()
            Return
        End If
        If FAST = "捏" Then
            FASTary = {"造", "著", "碎", "住", "告"}
            Call Xx0()
            Return
        End If
        If FAST = "捉" Then
            FASTary = {"姦", "拿", "到", "住", "弄", "摸", "刀"}
            Call Xx0()
            Return
        End If
        If FAST = "挺" Then
            FASTary = {"身", "舉", "進", "升", "拔", "直", "立", "胸", "起", "好"}
            Call Xx0()
            Return
        End If
        If FAST = "捐" Then
            FASTary = {"贈", "款", "血", "助", "出", "獻", "棄", "軀"}
            Call Xx0()
            Return
        End If
        If FAST = "挽" Then
            FASTary = {"救", "回", "留", "袖", "髻"}
            Call Xx0()
            Return
        End If
        If FAST = "挪" Then
            FASTary = {"用", "威", "出", "移", "動", "借", "開"}
            Call Xx0()
            Return
        End If
        If FAST = "挫" Then
            FASTary = {"折", "敗", "傷"}
            Call Xx0()
            Return
        End If
        If FAST = "挨" Then
            FASTary = {"打", "餓", "罵", "揍", "近", "著", "戶", "過", "門"}
            Call Xx0()
            Return
        End If
        If FAST = "捍" Then
            FASTary = {"衛", "拒"}
            Call Xx0()
            Return
        End If
        ' 效 yields 14 entries. 效 itself is also an entry in the 時 list further down.
        If FAST = "效" Then
            FASTary = {"果", "率", "益", "力", "應", "用", "能", "法", "尤", "忠", "命", "勞", "死", "驗"}
            Call Xx0()
            Return
        End If
        If FAST = "敉" Then
            FASTary = {"平"}
            Call Xx0()
            Return
        End If
        ' The last entry, 峭, is also a key whose block comes earlier in the method. Since keys are
        ' unique, that earlier position makes no difference to the lookup.
        If FAST = "料" Then
            FASTary = {"理", "到", "想", "中", "子", "定", "峭"}
            Call Xx0()
            Return
        End If
        If FAST = "旁" Then
            FASTary = {"邊", "聽", "人", "觀", "白", "側", "及", "門", "生", "枝", "系"}
            Call Xx0()
            Return
        End If
        If FAST = "旅" Then
            FASTary = {"遊", "客", "館", "行", "社", "日", "居", "費", "程", "途", "店", "人", "長"}
            Call Xx0()
            Return
        End If
        ' 時 lists itself at index 14 of 18, between 空 and 下, so a self entry need not be first or
        ' last.
        If FAST = "時" Then
            FASTary = {"間", "候", "代", "期", "機", "刻", "段", "報", "常", "效", "日", "分", "光", "空", "時", "下", "而", "速"}
            Call Xx0()
            Return
        End If
        If FAST = "晉" Then
            FASTary = {"級", "升", "見", "用", "身", "江", "爵", "陞", "朝", "國", "封"}
            Call Xx0()
            Return
        End If


        If FAST = "晏" Then
            FASTary = {"子"}
            Call Xx0()
            Return
        End If

        If FAST = "晃" Then
            FASTary = {"動", "晃"}
            Call Xx0()
            Return
        End If
        If FAST = "晒" Then
            FASTary = {"成"}
            Call Xx0()
            Return
        End If
        If FAST = "晌" Then
            FASTary = {"午"}
            Call Xx0()
            Return
        End If
        ' 書 is also an entry under 疾 and 祕 further down, but this block runs only when FAST itself
        ' is 書. It holds 18 entries and ends with 報.
        If FAST = "書" Then
            FASTary = {"記", "面", "法", "籍", "包", "店", "寫", "院", "畫", "刊", "香", "局", "本", "桌", "信", "展", "架", "報"}


            Call Xx0()


            Return
        End If

        If FAST = "朗" Then
            FASTary = {"讀", "誦", "朗"}
            Call Xx0()
            Return
        End If

        ' 校 and the 核 block below each yield 18 entries. 警, the last entry here, also appears in
        ' the 員 list.
        If FAST = "校" Then
            FASTary = {"長", "園", "方", "友", "外", "門", "舍", "務", "慶", "正", "對", "規", "址", "刊", "車", "閱", "譽", "警"}

            Call Xx0()

            Return
        End If

        If FAST = "核" Then
            FASTary = {"准", "定", "能", "發", "心", "子", "電", "算", "對", "可", "示", "辦", "計", "彈", "下", "實", "武", "銷"}

            Call Xx0()

            Return
        End If
        If FAST = "案" Then
            FASTary = {"件", "發", "情", "由", "例", "子", "卷", "桌", "牘", "首"}
            Call Xx0()
            Return
        End If
        If FAST = "框" Then
            FASTary = {"框", "架"}
            Call Xx0()
            Return
        End If
        If FAST = "桓" Then
            FASTary = {"玄"}
            Call Xx0()
            Return
        End If
        If FAST = "根" Then
            FASTary = {"據", "本", "源", "基", "絕", "除", "性", "治", "部", "莖", "柢", "由", "毛", "底", "苗"}
            Call Xx0()
            Return
        End If
        If FAST = "桂" Then
            FASTary = {"林", "冠", "花", "圓", "樹"}
            Call Xx0()
            Return
        End If
        If FAST = "桔" Then
            FASTary = {"梗"}
            Call Xx0()
            Return
        End If
        If FAST = "栩" Then
            FASTary = {"栩"}
            Call Xx0()
            Return
        End If

        If FAST = "梳" Then
            FASTary = {"洗", "理", "妝", "子", "頭"}
            Call Xx0()
            Return
        End If

        If FAST = "栗" Then
            FASTary = {"子"}
            Call Xx0()
            Return
        End If

        If FAST = "桌" Then
            FASTary = {"球", "椅", "子", "面", "腳", "巾", "布"}
            Call Xx0()
            Return
        End If
        If FAST = "桑" Then
            FASTary = {"梓", "葉", "樹", "田"}
            Call Xx0()
            Return
        End If
        If FAST = "栽" Then
            FASTary = {"培", "種", "植", "贓", "花"}
            Call Xx0()
            Return
        End If
        If FAST = "柴" Then
            FASTary = {"油", "火", "草", "扉"}
            Call Xx0()
            Return
        End If
        If FAST = "桀" Then
            ' FASTary entries are strings, so one entry can hold several characters, as this one
            ' does. Every other entry in this method is a single character.
            FASTary = {"驁不馴"}
            ' After this block, FASTary.Length is 1 while FASTary(0).Length is 3. Counting entries
            ' and counting characters give different results for this key only.
            Call Xx0()
            Return
        End If
        ' 格 lists itself at index 10 of 14, after 林 and before 物.
        If FAST = "格" Then
            FASTary = {"外", "局", "調", "式", "子", "言", "位", "鬥", "殺", "林", "格", "物", "正", "律"}
            Call Xx0()
            Return
        End If
        If FAST = "桃" Then
            FASTary = {"園", "源", "子", "李", "花", "紅", "符", "色", "樹", "仁"}
            Call Xx0()
            Return
        End If
        If FAST = "株" Then
            FASTary = {"式", "連"}
            Call Xx0()
            Return
        End If
        If FAST = "桅" Then
            FASTary = {"杆", "桿"}
            Call Xx0()
            Return
        End If
        If FAST = "栓" Then
            FASTary = {"子"}
            Call Xx0()
            Return
        End If
        If FAST = "殊" Then
            FASTary = {"榮", "異", "勝", "功", "途"}
            Call Xx0()
            Return
        End If


        If FAST = "殉" Then
            FASTary = {"職", "葬", "道", "情", "難", "教", "身", "國"}
            Call Xx0()
            Return
        End If


        If FAST = "殷" Then
            FASTary = {"切", "鑑", "實", "勤", "望", "商", "鑒", "紅", "朝"}
            Call Xx0()
            Return
        End If

        ' 氣 yields 18 entries. Its entry 息 is also a key above, and 氣 itself is an entry under 氧
        ' just below.
        If FAST = "氣" Then
            FASTary = {"氛", "候", "勢", "息", "憤", "象", "溫", "質", "體", "功", "味", "絕", "喘", "餒", "焰", "派", "槍", "結"}
            Call Xx0()
            Return
        End If
        If FAST = "氧" Then
            FASTary = {"化", "氣"}
            Call Xx0()
            Return
        End If
        If FAST = "氨" Then
            FASTary = {"基"}
            Call Xx0()
            Return
        End If
        If FAST = "氤" Then
            FASTary = {"氳"}
            Call Xx0()
            Return
        End If
        If FAST = "泰" Then
            FASTary = {"國", "山", "安", "雅", "半", "然", "北", "斗", "王", "順", "拳"}
            Call Xx0()
            Return
        End If
        If FAST = "浪" Then
            FASTary = {"費", "漫", "潮", "花", "子", "板", "人", "濤", "頭", "者", "蕩"}
            Call Xx0()
            Return
        End If
        If FAST = "涕" Then
            FASTary = {"淚", "泣"}
            Call Xx0()
            Return
        End If

        ' 消 starts with 息 as well, so two separate lists, 氣 and 消, offer 息.
        If FAST = "消" Then
            FASTary = {"息", "費", "防", "除", "失", "化", "毒", "滅", "弭", "極", "耗", "遣", "長", "災", "夜", "暑", "音", "退"}

            Call Xx0()

            Return
        End If

        If FAST = "涇" Then
            FASTary = {"渭"}
            Call Xx0()
            Return
        End If
        If FAST = "浦" Then
            FASTary = {"口"}
            Call Xx0()
            Return
        End If
        If FAST = "浸" Then
            FASTary = {"泡", "淫", "水", "染", "於", "濕", "蝕", "入", "洗", "漬", "透", "溶", "潤", "軟", "禮"}
            Call Xx0()
            Return
        End If
        ' 峽 is an entry here and also a key earlier. 灣 ends both this list and the two-entry 峽
        ' list.
        If FAST = "海" Then
            FASTary = {"外", "關", "峽", "軍", "域", "水", "報", "岸", "洋", "運", "防", "拔", "盜", "南", "產", "濱", "鮮", "灣"}
            Call Xx0()

            Return
        End If
        If FAST = "浙" Then
            FASTary = {"江", "大", "贛"}
            Call Xx0()
            Return
        End If
        If FAST = "涓" Then
            FASTary = {"滴"}
            Call Xx0()
            Return
        End If
        If FAST = "涉" Then
            FASTary = {"嫌", "及", "足", "水", "獵", "世", "訟", "險"}
            Call Xx0()
            Return
        End If
        ' 浮 yields 18 entries, and 出 appears here once more, at index 3.
        If FAST = "浮" Then
            FASTary = {"現", "濫", "動", "出", "屍", "雕", "上", "游", "腫", "躁", "標", "起", "華", "沈", "誇", "雲", "沉", "力"}

            Call Xx0()

            Return
        End If
        If FAST = "浴" Then
            FASTary = {"室", "場", "缸", "池", "巾", "血", "盆"}
            Call Xx0()
            Return
        End If
        If FAST = "浩" Then
            FASTary = {"劫", "大", "瀚", "然", "歎", "繁", "翰", "氣", "渺"}
            Call Xx0()
            Return
        End If
        If FAST = "烘" Then
            FASTary = {"焙", "烤", "乾", "培", "托", "製"}
            Call Xx0()
            Return
        End If
        If FAST = "烤" Then
            FASTary = {"箱", "鴨", "爐", "焦", "火"}
            Call Xx0()
            Return
        End If
        If FAST = "烙" Then
            FASTary = {"印", "痕", "餅"}
            Call Xx0()
            Return
        End If
        If FAST = "烈" Then
            FASTary = {"酒", "士", "火", "日", "焰", "女", "風", "性"}
            Call Xx0()
            Return
        End If
        If FAST = "烏" Then
            FASTary = {"日", "魚", "來", "龜", "賊", "有", "金", "雲", "坵", "鴉", "江", "黑", "梅"}
            Call Xx0()
            Return
        End If


        ' 爹 lists itself last, at index 2, after 地 and 娘. 娘 also has its own block near the top.
        If FAST = "爹" Then
            FASTary = {"地", "娘", "爹"}
            Call Xx0()
            Return
        End If
        If FAST = "特" Then
            FASTary = {"別", "殊", "定", "色", "性", "種", "權", "地", "徵", "區", "點", "質", "價", "產", "約", "派", "優", "赦"}
            Call Xx0()
            Return
        End If
        If FAST = "狼" Then
            FASTary = {"狽", "犬", "藉", "狗", "瘡", "煙"}
            Call Xx0()
            Return
        End If
        If FAST = "狹" Then
            FASTary = {"窄", "小", "隘", "長", "義", "路", "谷"}
            Call Xx0()
            Return
        End If
        If FAST = "狸" Then
            FASTary = {"貓"}
            Call Xx0()
            Return
        End If
        If FAST = "班" Then
            FASTary = {"次", "車", "機", "級", "長", "底", "別", "子", "會", "超", "頭", "主", "師", "昭"}
            Call Xx0()
            Return
        End If
        If FAST = "琉" Then
            FASTary = {"球", "璃"}
            Call Xx0()
            Return
        End If
        If FAST = "珠" Then
            FASTary = {"寶", "海", "江", "算", "飾", "簾", "兒", "玉", "淚"}
            Call Xx0()
            Return
        End If
        ' 畜 is also an entry of the 家 list near the top. Its block here is reached only when FAST
        ' equals 畜.
        If FAST = "畜" Then
            FASTary = {"牧", "產", "養", "生", "牲", "類"}
            Call Xx0()
            Return
        End If
        If FAST = "畚" Then
            FASTary = {"箕"}
            Call Xx0()
            Return
        End If
        If FAST = "留" Then
            FASTary = {"下", "意", "置", "有", "給", "學", "待", "守", "任", "念", "住", "級", "情", "心", "存", "駐", "言", "作"}

            Call Xx0()

            Return
        End If

        ' Two entries here, 病 and 書, are also keys, one just below and one above. Neither block
        ' runs as a result of this match.
        If FAST = "疾" Then
            FASTary = {"病", "駛", "苦", "呼", "馳", "風", "行", "走", "書"}

            Call Xx0()

            Return
        End If
        ' 病 yields 18 entries. Its entry 症 is the very next key tested, but that block still runs
        ' only if FAST itself is 症.
        If FAST = "病" Then
            FASTary = {"患", "人", "房", "情", "毒", "例", "逝", "變", "床", "媒", "症", "態", "痛", "因", "院", "危", "菌", "魔"}

            Call Xx0()

            Return
        End If
        If FAST = "症" Then
            FASTary = {"狀", "候"}
            Call Xx0()
            Return
        End If
        If FAST = "疲" Then
            FASTary = {"軟", "勞", "憊", "倦", "乏", "累", "困"}
            Call Xx0()
            Return
        End If
        If FAST = "疼" Then
            FASTary = {"痛", "愛", "惜"}
            Call Xx0()
            Return
        End If
        If FAST = "疹" Then
            FASTary = {"子"}
            Call Xx0()
            Return
        End If
        If FAST = "益" Then
            FASTary = {"處", "智", "發", "加", "壽"}
            Call Xx0()
            Return
        End If
        If FAST = "盎" Then
            FASTary = {"然", "司", "斯"}
            Call Xx0()
            Return
        End If
        If FAST = "眩" Then
            FASTary = {"暈", "目", "人", "耀"}
            Call Xx0()
            Return
        End If
        ' 真 yields 18 entries, with 的 at index 1 and 意 at index 17.
        If FAST = "真" Then
            FASTary = {"正", "的", "是", "相", "實", "理", "除", "空", "誠", "偽", "諦", "心", "假", "人", "情", "確", "皮", "意"}
            Call Xx0()
            Return
        End If
        If FAST = "眨" Then
            FASTary = {"眼", "動"}
            Call Xx0()
            Return
        End If
        If FAST = "矩" Then
            FASTary = {"陣", "形"}
            Call Xx0()
            Return
        End If
        If FAST = "砰" Then
            FASTary = {"砰"}
            Call Xx0()
            Return
        End If
        If FAST = "砧" Then
            FASTary = {"板"}
            Call Xx0()
            Return
        End If
        If FAST = "砸" Then
            FASTary = {"壞", "傷", "了", "下", "鍋", "死", "碎", "爛"}
            Call Xx0()
            Return
        End If
        ' 破 yields 18 entries. 案 and 格 among them are also keys earlier in the method.
        If FAST = "破" Then
            FASTary = {"壞", "獲", "裂", "案", "產", "損", "碎", "舊", "例", "爛", "布", "滅", "除", "土", "綻", "格", "解", "洞"}

            Call Xx0()

            Return
        End If
        If FAST = "砥" Then
            FASTary = {"礪"}
            Call Xx0()
            Return
        End If
        If FAST = "砲" Then
            FASTary = {"彈", "轟", "火", "擊", "兵", "台", "聲", "灰", "位", "車", "塔", "手"}
            Call Xx0()
            Return
        End If
        If FAST = "祕" Then
            FASTary = {"書", "密", "魯", "方", "訣"}
            Call Xx0()
            Return
        End If
        If FAST = "祠" Then
            FASTary = {"堂"}
            Call Xx0()
            Return
        End If
        If FAST = "祖" Then
            FASTary = {"先", "廟", "國", "母", "父", "師", "產", "傳", "宗", "墳", "孫", "籍", "德", "居", "上", "業"}
            Call Xx0()
            Return
        End If
        ' 神 yields 18 entries, including 秘 at index 2 and 祕 at index 15. These are different
        ' characters, and 祕 is also a key earlier in the method.
        If FAST = "神" Then
            FASTary = {"明", "像", "秘", "經", "話", "情", "父", "岡", "奇", "聖", "壇", "色", "木", "通", "仙", "祕", "祇", "態"}
            Call Xx0()
            Return
        End If
        ' 祝 is the last key tested. With FAST = "祝", every earlier comparison runs and fails
        ' first. With any unlisted FAST, this test fails too, and control moves on to the X9 call.
        If FAST = "祝" Then
            FASTary = {"賀", "福", "壽", "融", "禱", "詞", "辭"}
            Call Xx0()
            Return
        End If

        ' Reached only when FAST matched none of the keys above. FASTary is left as it was before
        ' this call.
        Call X9()
    End Sub

End Class

' Fills 200 of Form1's DATALESS fields, numbered 801 through 1000, each with an Object array of
' Traditional Chinese characters. The groups appear to be ordered by Mandarin reading: one initial
' consonant at a time, tone 1 through tone 4 within it, and a fixed sequence of finals within each
' tone. The Bopomofo letters ㄑ, ㄒ and ㄓ sit where the ㄑ, ㄒ and ㄓ sections begin. Code that reads
' these fields can only see the arrays after SetAtrLess5 has run.
Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every array is built anew on each call and replaces whatever the field held before. Running
    ''' the method twice therefore gives fields that are equal in content but are new array
    ''' instances. The elements are typed Object even though each one is a String, so a reader must
    ''' convert them before using string members.
    ''' </summary>
    Sub SetAtrLess5()
        ' The local and the field end up pointing at the same array. Because assignment copies the
        ' reference and not the elements, changing DATALESS801(0) later also changes what atrless5
        ' referred to. The locals go out of scope when the method returns.
        Dim atrless5() As Object = {"糾", "揪", "啾", "鳩"}
        DATALESS801 = atrless5
        ' A line continuation splits this literal. It is still a single 15-element array; the
        ' break does not end the statement.
        Dim atrless1() As Object = {"間", "監", "堅", "尖", "兼", "肩", "艱", "奸", "姦", "煎", "緘",
                                    "濺", "漸", "箋", "殲"}
        DATALESS802 = atrless1
        ' The groups for this initial appear to run through the finals in a set order. For tone 1
        ' that order goes jiu, jian, jin, jiang, jing, ju, jue, juan, jun, jiong across
        ' DATALESS801 to DATALESS810.
        Dim atr As Object() = {"今", "金", "禁", "津", "斤", "巾", "筋", "襟", "矜", "浸", "觔", "衿"}
        DATALESS803 = atr
        Dim atrless2() As Object = {"將", "江", "疆", "僵", "漿", "姜", "薑", "殭", "韁"}
        DATALESS804 = atrless2
        Dim atrless3 As Object() = {"經", "精", "京", "驚", "睛", "莖", "晶", "菁", "兢",
                                    "鯨", "荊", "黥", "箐"}
        DATALESS805 = atrless3
        Dim atrless4() As Object = {"居", "拘", "駒", "沮", "疽", "蛆", "狙", "車"}
        DATALESS806 = atrless4
        ' From here on most fields take an inline New Object() literal instead of going through a
        ' named local. The result is the same kind of one-dimensional Object array.
        DATALESS807 = New Object() {"噘", "嗟", "撅"}
        DATALESS808 = New Object() {"捐", "娟", "鵑", "涓"}
        DATALESS809 = New Object() {"軍", "君", "均", "鈞"}
        DATALESS810 = New Object() {"扃", "坰", "駉"}
        ' This 18-element array starts the second-tone groups for the same initial. The tone-1
        ' block ended with DATALESS810.
        Dim cdi As Object() = {"及", "級", "極", "即", "集", "急", "擊", "疾", "籍", "吉", "寂", "輯", "脊",
                               "唧", "汲", "亟", "吃", "棘"}
        DATALESS811 = cdi
        DATALESS812 = New Object() {"夾", "挾", "頰", "莢"}
        Dim jie As Object() = {"節", "潔", "傑", "捷", "竭", "劫", "截", "結", "杰", "頡", "詰", "桀", "睫",
                               "訐", "羯", "櫛", "桔", "孑", "癤", "擷", "婕"}
        DATALESS813 = jie
        ' One-element arrays are allowed. A lookup that indexes by position still needs a bounds
        ' check, because some groups are much shorter than others.
        DATALESS814 = New Object() {"嚼"}
        DATALESS815 = New Object() {"局", "鞠", "菊", "橘", "掬"}
        ' 嚼 also appears in DATALESS814. The same character can belong to several groups, so
        ' checking membership in one array does not exclude the others.
        DATALESS816 = New Object() {"決", "覺", "絕", "爵", "嚼", "訣", "厥", "獗", "蹶", "蕨", "角", "孓", "譎"}
        ' The third-tone block for this initial starts here.
        DATALESS817 = New Object() {"幾", "給", "己", "擠", "脊", "戟"}
        DATALESS818 = New Object() {"假", "甲", "賈", "鉀"}
        DATALESS819 = New Object() {"姐", "解", "姊"}
        DATALESS820 = New Object() {"腳", "角", "繳", "攪", "矯", "絞", "餃", "皎", "僥", "剿", "狡", "筊"}
        ' 糾 also appears in DATALESS801, the first group. It is an example of one character placed
        ' under two different groups.
        DATALESS821 = New Object() {"九", "久", "酒", "玖", "灸", "韭", "糾"}
        DATALESS822 = New Object() {"簡", "撿", "剪", "減", "檢", "揀", "繭", "儉", "鹼", "柬", "瞼"}
        DATALESS823 = New Object() {"緊", "僅", "錦", "謹", "瑾"}
        DATALESS824 = New Object() {"講", "獎", "蔣", "槳"}
        DATALESS825 = New Object() {"景", "警", "井", "頸"}
        DATALESS826 = New Object() {"舉", "矩", "咀", "莒", "沮", "齟"}
        DATALESS827 = New Object() {"蹶"}
        DATALESS828 = New Object() {"捲", "卷"}
        ' 窘 appears in both DATALESS829 and DATALESS830, which differ only in their second
        ' element.
        DATALESS829 = New Object() {"窘", "蜠"}
        DATALESS830 = New Object() {"窘", "迥"}
        ' The fourth-tone block for this initial starts here with 21 entries. It continues through
        ' DATALESS843, just before the ㄑ marker.
        Dim jiI As Object() = {"計", "記", "既", "紀", "際", "繼", "季", "寄", "技", "妓", "濟", "劑", "繫",
                               "悸", "祭", "忌", "暨", "冀", "騎", "鯽", "稷"}
        DATALESS831 = jiI
        DATALESS832 = New Object() {"價", "假", "架", "駕", "嫁", "賈", "稼"}
        DATALESS833 = New Object() {"界", "借", "介", "戒", "藉", "屆", "疥", "芥", "誡"}
        DATALESS834 = New Object() {"教", "叫", "校", "較", "覺", "轎", "窖", "醮"}
        DATALESS835 = New Object() {"就", "究", "救", "舊", "舅", "臼", "柩", "疚", "咎", "鷲"}
        DATALESS836 = New Object() {"見", "建", "健", "漸", "件", "間", "監", "鍵", "鑑", "箭", "劍", "艦", "鑒",
                                    "賤", "踐", "諫", "毽", "薦", "餞", "腱", "濺", "荐"}
        DATALESS837 = New Object() {"進", "近", "盡", "禁", "晉", "儘", "浸", "勁", "覲", "燼", "噤"}
        DATALESS838 = New Object() {"降", "匠", "醬", "強", "將"}
        DATALESS839 = New Object() {"敬", "竟", "鏡", "靜", "境", "淨", "競", "逕", "徑", "靖", "勁", "靚"}
        DATALESS840 = New Object() {"據", "句", "具", "巨", "劇", "聚", "俱", "拒", "距", "鋸", "懼", "炬", "苣"}
        DATALESS841 = New Object() {"倔"}
        DATALESS842 = New Object() {"倦", "卷", "眷", "絹", "雋", "圈"}
        DATALESS843 = New Object() {"俊", "菌", "郡", "峻", "竣", "雋", "蕈"}
        ' This array holds only the Bopomofo letter ㄑ and no characters. It sits where the
        ' following section begins, from DATALESS845 to DATALESS893.
        DATALESS844 = New Object() {"ㄑ"}
        ' This is the tone-1 group of the ㄑ section. The ㄑ section follows the same tone and final
        ' order as the block before the marker, so DATALESS845 here lines up with DATALESS801
        ' there.
        DATALESS845 = New Object() {"七", "妻", "欺", "戚", "漆", "淒", "柒", "沏"}
        DATALESS846 = New Object() {"掐"}
        DATALESS847 = New Object() {"切", "沏"}
        DATALESS848 = New Object() {"敲", "鍬", "橇", "撬", "蹺"}
        DATALESS849 = New Object() {"秋", "邱", "丘", "蚯", "鞦"}
        DATALESS850 = New Object() {"千", "鉛", "遷", "簽", "牽", "謙", "籤", "仟", "阡", "韆", "騫", "芊"}
        DATALESS851 = New Object() {"親", "侵", "欽"}
        DATALESS852 = New Object() {"槍", "腔", "羌"}
        DATALESS853 = New Object() {"清", "青", "輕", "傾", "卿", "氫", "蜻", "頃", "鯖", "氰"}
        DATALESS854 = New Object() {"區", "屈", "驅", "趨", "軀", "嶇", "曲", "蛆"}
        DATALESS855 = New Object() {"缺", "闕", "蒛"}
        DATALESS856 = New Object() {"圈"}
        DATALESS857 = New Object() {"逡", "踆", "峮"}
        DATALESS858 = New Object() {"芎", "穹", "銎"}
        ' Tone-2 groups of the ㄑ section start here, after the tone-1 groups that ended at
        ' DATALESS858.
        Dim qus As Object() = {"其", "期", "齊", "奇", "旗", "騎", "祈", "棋", "碁", "崎", "琦", "岐", "歧",
                               "琪", "麒", "鰭", "臍", "淇"}
        DATALESS859 = qus
        DATALESS860 = New Object() {"茄", "伽"}
        Dim qiao As Object() = {"橋", "瞧", "僑", "喬", "樵", "翹", "憔", "蕎", "譙"}
        DATALESS861 = qiao
        DATALESS862 = New Object() {"求", "球", "囚", "仇", "酋", "裘", "毬"}
        DATALESS863 = New Object() {"前", "錢", "乾", "潛", "黔", "鉗", "虔", "箝"}
        DATALESS864 = New Object() {"勤", "琴", "秦", "禽", "擒", "芹"}
        DATALESS865 = New Object() {"強", "牆", "薔"}
        DATALESS866 = New Object() {"情", "晴", "擎", "傾"}
        DATALESS867 = New Object() {"渠", "麴", "瞿", "璩"}
        DATALESS868 = New Object() {"瘸"}
        DATALESS869 = New Object() {"全", "權", "泉", "詮", "拳", "痊"}
        DATALESS870 = New Object() {"群", "裙"}
        DATALESS871 = New Object() {"窮", "瓊", "芎", "穹"}
        ' Tone-3 groups of the ㄑ section start here.
        DATALESS872 = New Object() {"起", "啟", "豈", "乞", "綺", "杞", "稽"}
        DATALESS873 = New Object() {"卡", "酠"}
        DATALESS874 = New Object() {"且"}
        DATALESS875 = New Object() {"巧", "悄"}
        DATALESS876 = New Object() {"糗"}
        DATALESS877 = New Object() {"遣", "淺", "譴"}
        DATALESS878 = New Object() {"寢"}
        DATALESS879 = New Object() {"強", "搶", "襁"}
        DATALESS880 = New Object() {"請", "頃"}
        DATALESS881 = New Object() {"取", "曲", "娶", "齲"}
        DATALESS882 = New Object() {"犬", "綣"}
        ' Tone-4 groups of the ㄑ section start here and run through DATALESS893.
        DATALESS883 = New Object() {"企", "氣", "器", "汽", "棄", "契", "砌", "泣", "迄", "訖", "憩", "緝"}
        DATALESS884 = New Object() {"恰", "洽"}
        DATALESS885 = New Object() {"切", "竊", "妾", "怯", "愜"}
        DATALESS886 = New Object() {"翹", "竅", "俏", "峭", "鞘", "撬"}
        DATALESS887 = New Object() {"欠", "歉", "倩", "慊", "茜", "芡"}
        DATALESS888 = New Object() {"沁", "撳", "唚", "菣"}
        DATALESS889 = New Object() {"嗆"}
        DATALESS890 = New Object() {"慶", "罄", "親"}
        DATALESS891 = New Object() {"去", "趣", "娶", "漆", "覷"}
        DATALESS892 = New Object() {"卻", "確", "鵲", "雀", "怯", "闕"}
        DATALESS893 = New Object() {"勸", "券"}
        ' This one-letter array holds ㄒ and sits where the next section begins, which fills
        ' DATALESS895 to DATALESS946.
        DATALESS894 = New Object() {"ㄒ"}
        ' At 25 entries this is the largest array in the method. Array size is not fixed anywhere,
        ' so code that walks these fields has to use each array's own length.
        Dim xi As Object() = {"西", "希", "吸", "攜", "嘻", "犧", "稀", "悉", "溪", "析", "蟋", "熙", "禧",
                               "膝", "兮", "犀", "晰", "羲", "蜥", "熹", "蹊", "淅", "皙", "唏", "窸"}
        DATALESS895 = xi
        DATALESS896 = New Object() {"瞎", "蝦"}
        DATALESS897 = New Object() {"些", "歇", "蠍"}
        DATALESS898 = New Object() {"消", "銷", "蕭", "瀟", "宵", "逍", "囂", "簫", "硝", "霄", "哮", "驍", "梟"}
        DATALESS899 = New Object() {"修", "休", "羞", "脩", "咻"}
        DATALESS900 = New Object() {"先", "仙", "掀", "鮮", "纖", "暹"}
        DATALESS901 = New Object() {"心", "新", "辛", "薪", "欣", "鋅", "馨", "鑫", "莘", "芯"}
        DATALESS902 = New Object() {"鄉", "相", "香", "箱", "湘", "襄", "鑲", "廂"}
        DATALESS903 = New Object() {"興", "星", "猩", "腥", "馨", "惺"}
        DATALESS904 = New Object() {"須", "需", "虛", "鬚", "噓", "墟", "戌", "胥"}
        DATALESS905 = New Object() {"薛", "靴", "噱"}
        DATALESS906 = New Object() {"宣", "軒", "喧", "瑄", "萱"}
        DATALESS907 = New Object() {"勳", "薰", "燻", "熏", "醺"}
        DATALESS908 = New Object() {"兄", "兇", "胸", "凶", "匈", "洶"}
        ' Tone-2 groups of the ㄒ section start here.
        DATALESS909 = New Object() {"習", "昔", "息", "席", "惜", "媳", "錫", "襲", "熄", "蓆"}
        Dim xia As Object() = {"暇", "峽", "轄", "霞", "俠", "狹", "挾", "匣", "遐"}
        DATALESS910 = xia
        DATALESS911 = New Object() {"協", "鞋", "斜", "脅", "諧", "邪", "偕"}
        DATALESS912 = New Object() {"學", "洨", "笅", "郩"}
        DATALESS913 = New Object() {"賢", "閒", "嫌", "咸", "鹹", "弦", "銜", "絃", "嫻", "嫺", "涎", "閑"}
        DATALESS914 = New Object() {"尋"}
        DATALESS915 = New Object() {"詳", "祥", "降", "翔"}
        DATALESS916 = New Object() {"行", "形", "型", "刑", "邢"}
        DATALESS917 = New Object() {"徐"}
        DATALESS918 = New Object() {"學", "穴"}
        DATALESS919 = New Object() {"玄", "旋", "懸", "漩", "璇", "璿"}
        DATALESS920 = New Object() {"尋", "巡", "詢", "循", "旬", "馴", "潯", "蟳"}
        DATALESS921 = New Object() {"雄", "熊"}
        ' Tone-3 groups of the ㄒ section start here.
        DATALESS922 = New Object() {"喜", "洗", "徙", "璽", "鰓", "屣", "囍"}
        DATALESS923 = New Object() {"寫", "血"}
        DATALESS924 = New Object() {"小", "曉", "筱", "篠", "謏"}
        DATALESS925 = New Object() {"朽", "宿"}
        DATALESS926 = New Object() {"險", "顯", "鮮", "癬", "蘚"}
        DATALESS927 = New Object() {"伈"}
        DATALESS928 = New Object() {"想", "響", "享", "餉", "饗"}
        DATALESS929 = New Object() {"省", "醒", "擤"}
        DATALESS930 = New Object() {"許", "栩", "煦", "詡"}
        DATALESS931 = New Object() {"雪", "鱈"}
        DATALESS932 = New Object() {"選"}
        ' Tone-4 groups of the ㄒ section start here, with the array again built through a named
        ' local.
        Dim XiT As Object() = {"細", "戲", "係", "系", "繫", "夕", "汐", "隙", "矽"}
        DATALESS933 = XiT
        DATALESS934 = New Object() {"下", "夏", "嚇", "廈"}
        DATALESS935 = New Object() {"謝", "械", "洩", "屑", "瀉", "懈", "卸", "泄", "蟹", "解", "褻", "邂", "楔"}
        DATALESS936 = New Object() {"校", "笑", "孝", "效", "酵", "嘯", "肖", "傚"}
        DATALESS937 = New Object() {"秀", "繡", "鏽", "袖", "嗅", "宿", "臭", "銹", "琇"}
        DATALESS938 = New Object() {"縣", "現", "線", "限", "憲", "獻", "羨", "陷", "腺", "餡", "蜆", "莧"}
        DATALESS939 = New Object() {"信", "釁", "芯"}
        DATALESS940 = New Object() {"巷", "向", "相", "像", "項", "象", "橡", "嚮"}
        Dim Xin As Object() = {"行", "興", "性", "幸", "姓", "杏", "倖", "悻", "婞"}
        DATALESS941 = Xin
        DATALESS942 = New Object() {"序", "續", "蓄", "緒", "敘", "絮", "旭", "恤", "酗", "婿", "畜"}
        DATALESS943 = New Object() {"血", "雪", "穴", "削"}
        DATALESS944 = New Object() {"炫", "絢", "漩", "眩", "泫", "渲", "旋", "眴"}
        DATALESS945 = New Object() {"訊", "訓", "迅", "遜", "殉", "馴", "徇", "巽", "汛", "蕈"}
        DATALESS946 = New Object() {"敻", "詗"}
        ' Here the letter ㄓ is the last element of a character group and not an array of its own,
        ' unlike ㄑ and ㄒ earlier. Code that treats single-letter arrays as section markers will
        ' not find ㄓ that way.
        DATALESS947 = New Object() {"之", "知", "隻", "織", "支", "枝", "汁", "只", "吱", "芝", "脂", "肢", "蜘",
                                    "祇", "ㄓ"}
        DATALESS948 = New Object() {"渣", "扎", "喳", "楂", "查"}
        DATALESS949 = New Object() {"遮", "螫", "晢"}
        DATALESS950 = New Object() {"摘", "齋", "齊"}
        DATALESS951 = New Object() {"朝", "招", "昭", "召", "著", "嘲"}
        DATALESS952 = New Object() {"周", "週", "州", "洲", "舟", "粥"}
        DATALESS953 = New Object() {"詹", "沾", "瞻", "氈", "霑", "占"}
        DATALESS954 = New Object() {"真", "針", "珍", "貞", "偵", "禎", "斟", "箴", "砧", "甄", "臻", "楨",
                                    "榛", "蓁"}
        DATALESS955 = New Object() {"張", "章", "彰", "漳", "樟", "璋", "獐", "蟑"}
        DATALESS956 = New Object() {"爭", "征", "蒸", "睜", "徵", "掙", "箏", "正", "怔", "猙", "錚", "癥"}
        DATALESS957 = New Object() {"珠", "朱", "諸", "株", "豬", "蛛", "茱", "硃", "誅", "銖"}
        DATALESS958 = New Object() {"抓"}
        DATALESS959 = New Object() {"捉", "桌"}
        DATALESS960 = New Object() {"拽"}
        DATALESS961 = New Object() {"追", "錐"}
        DATALESS962 = New Object() {"專", "磚"}
        DATALESS963 = New Object() {"諄", "屯", "肫"}
        DATALESS964 = New Object() {"裝", "莊", "樁", "妝", "粧", "庄"}
        DATALESS965 = New Object() {"中", "鐘", "終", "忠", "鍾", "衷"}
        ' This group starts the second part of the ㄓ section, which runs from DATALESS966 to
        ' DATALESS974. 遮 and 晢 also appear in DATALESS949, and 著 appears in DATALESS951,
        ' DATALESS971 and DATALESS974.
        DATALESS966 = New Object() {"著", "遮", "晢"}
        DATALESS967 = New Object() {"直", "職", "質", "值", "植", "執", "殖", "擲", "姪", "侄", "蟄", "躑"}
        DATALESS968 = New Object() {"扎", "札", "紮", "閘", "炸", "鍘"}
        DATALESS969 = New Object() {"折", "哲", "摺", "懾", "褶", "謫", "輒", "摘", "轍", "蜇"}
        DATALESS970 = New Object() {"宅", "翟"}
        DATALESS971 = New Object() {"著"}
        DATALESS972 = New Object() {"軸", "妯"}
        DATALESS973 = New Object() {"竹", "築", "逐", "燭", "蠋", "筑", "竺", "朮"}
        DATALESS974 = New Object() {"卓", "茁", "濁", "拙", "濯", "酌", "灼", "著", "啄", "鐲", "擢"}
        ' Tone-3 groups of the ㄓ section start here. 只 and 祇 are also found in DATALESS947.
        DATALESS975 = New Object() {"只", "指", "紙", "止", "旨", "址", "祇", "趾", "祉", "咫", "酯", "芷"}
        DATALESS976 = New Object() {"眨", "渣"}
        DATALESS977 = New Object() {"者"}
        DATALESS978 = New Object() {"窄"}
        DATALESS979 = New Object() {"找", "沼", "爪"}
        DATALESS980 = New Object() {"帚", "肘"}
        DATALESS981 = New Object() {"展", "斬", "盞", "輾", "搌", "嶄"}
        DATALESS982 = New Object() {"診", "枕", "疹", "軫"}
        DATALESS983 = New Object() {"長", "掌", "漲"}
        DATALESS984 = New Object() {"整", "拯"}
        DATALESS985 = New Object() {"主", "屬", "煮", "囑", "貯"}
        DATALESS986 = New Object() {"爪"}
        DATALESS987 = New Object() {"跩"}
        DATALESS988 = New Object() {"沝"}
        DATALESS989 = New Object() {"轉"}
        DATALESS990 = New Object() {"準", "准", "隼"}
        DATALESS991 = New Object() {"奘"}
        DATALESS992 = New Object() {"種", "腫", "塚", "踵", "冢"}
        ' Tone-4 groups of the ㄓ section start here. This 23-element array is split over two lines
        ' by a continuation.
        DATALESS993 = New Object() {"至", "制", "治", "志", "製", "致", "置", "智", "秩", "誌", "稚", "峙",
                                    "緻", "幟", "滯", "摯", "窒", "炙", "痔", "雉", "痣", "輊", "蛭"}
        DATALESS994 = New Object() {"榨", "柵", "炸", "詐", "乍", "搾", "蚱"}
        DATALESS995 = New Object() {"這", "浙", "蔗"}
        DATALESS996 = New Object() {"債", "寨"}
        DATALESS997 = New Object() {"照", "趙", "召", "罩", "兆", "肇"}
        DATALESS998 = New Object() {"晝", "皺", "宙", "紂", "縐", "冑", "咒"}
        DATALESS999 = New Object() {"佔", "戰", "站", "暫", "占", "棧", "顫", "湛", "綻"}
        ' DATALESS1000 is the last field this method fills. It includes 枕, which also appears in
        ' the third-tone group DATALESS982.
        DATALESS1000 = New Object() {"鎮", "陣", "振", "震", "賑", "朕", "枕", "鴆"}
    End Sub

End Class

' Fills a long run of numbered fields with arrays of Traditional Chinese characters. Each array
' gathers characters that share one Mandarin syllable and tone. A one-element array holding a bare
' Zhuyin initial (ㄍ, ㄎ, ㄏ, ㄐ) opens each initial's run. Field numbers then rise in Zhuyin order:
' first-tone syllables by final, then second, third and fourth tone. SetAtrLess4 has to run before
' anything reads these fields, since nothing else in this file gives them a value. A character
' with more than one reading can appear in several arrays.
Partial Friend Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Each call builds fresh arrays and overwrites every field from DATALESS601 to DATALESS800 in
    ''' turn. Calling it again therefore discards any changes made to the earlier arrays instead of
    ''' merging with them.
    ''' </summary>
    Public Sub SetAtrLess4()
        ' Elements are one-character Strings held in Object arrays, so a reader gets Object back
        ' and must convert to String before string work. Groups 601 to 611 are fourth-tone ㄌ
        ' syllables, for example 練 liàn, 亂 luàn and 略 lüè.
        DATALESS601 = New Object() {"練", "鍊", "戀", "煉", "鏈", "殮", "斂"}
        DATALESS602 = New Object() {"吝", "躪"}
        DATALESS603 = New Object() {"量", "亮", "諒", "輛", "晾", "涼"}
        DATALESS604 = New Object() {"令", "另"}
        DATALESS605 = New Object() {"路", "陸", "錄", "鹿", "露", "賂", "祿", "碌", "氯", "麓", "鷺", "戮"}
        DATALESS606 = New Object() {"落", "駱", "洛", "絡", "烙", "酪"}
        DATALESS607 = New Object() {"亂"}
        DATALESS608 = New Object() {"論"}
        DATALESS609 = New Object() {"衖", "哢", "徿", "梇"}
        DATALESS610 = New Object() {"律", "綠", "率", "慮", "濾"}
        DATALESS611 = New Object() {"略", "掠", "撂"}
        ' The lone symbol marks where the ㄍ groups begin. The next field, 613, holds 嘎 gā, and the
        ' first-tone ㄍ groups run by final through 工 gōng in 629.
        DATALESS612 = New Object() {"ㄍ"}
        DATALESS613 = New Object() {"嘎"}
        DATALESS614 = New Object() {"哥", "歌", "割", "鴿", "擱", "胳", "戈", "疙"}
        DATALESS615 = New Object() {"該", "垓", "陔", "賅"}
        DATALESS616 = New Object() {"高", "糕", "膏", "篙", "羔", "皋", "睪"}
        DATALESS617 = New Object() {"句", "溝", "勾", "鉤", "枸", "芶"}
        DATALESS618 = New Object() {"乾", "甘", "干", "竿", "肝", "尷", "柑"}
        DATALESS619 = New Object() {"跟", "根"}
        DATALESS620 = New Object() {"剛", "鋼", "缸", "崗", "綱", "岡", "肛", "罡"}
        DATALESS621 = New Object() {"更", "耕", "庚", "羹"}
        DATALESS622 = New Object() {"姑", "孤", "辜", "咕", "沽", "估", "菇", "箍", "鴣", "鈷"}
        DATALESS623 = New Object() {"瓜", "括", "刮", "蝸", "颳", "聒"}
        DATALESS624 = New Object() {"郭", "鍋"}
        DATALESS625 = New Object() {"乖"}
        DATALESS626 = New Object() {"歸", "規", "龜", "瑰", "閨", "圭", "珪", "皈", "鮭"}
        DATALESS627 = New Object() {"官", "關", "觀", "冠", "棺", "倌"}
        DATALESS628 = New Object() {"光"}
        DATALESS629 = New Object() {"工", "公", "功", "供", "攻", "宮", "恭", "躬", "弓", "蚣", "紅", "龔"}
        DATALESS630 = New Object() {"個"}
        ' Second-tone ㄍ groups start here. 軋 gá pairs with 嘎 gā in 613 and 尬 gà in 654, so one
        ' syllable recurs once per tone at different field numbers.
        DATALESS631 = New Object() {"軋"}
        DATALESS632 = New Object() {"格", "革", "隔", "閣", "葛", "骼", "蛤", "嗝", "鎘"}
        DATALESS633 = New Object() {"哏"}
        DATALESS634 = New Object() {"骨"}
        DATALESS635 = New Object() {"國", "幗", "摑"}
        ' Third-tone ㄍ groups run from here to 鞏 in 653. 葛 also sits in 632 under gé.
        DATALESS636 = New Object() {"葛"}
        DATALESS637 = New Object() {"改"}
        DATALESS638 = New Object() {"給"}
        DATALESS639 = New Object() {"稿", "攪", "搞", "槁", "縞"}
        DATALESS640 = New Object() {"狗", "茍", "枸", "苟"}
        DATALESS641 = New Object() {"敢", "感", "趕", "桿", "橄"}
        DATALESS642 = New Object() {"艮"}
        DATALESS643 = New Object() {"港", "崗"}
        DATALESS644 = New Object() {"梗", "耿", "哽", "埂"}
        DATALESS645 = New Object() {"股", "古", "鼓", "骨", "谷", "穀", "蠱"}
        DATALESS646 = New Object() {"寡", "剮"}
        DATALESS647 = New Object() {"果", "裹", "粿"}
        DATALESS648 = New Object() {"拐", "柺"}
        DATALESS649 = New Object() {"鬼", "軌", "詭", "癸", "匭"}
        DATALESS650 = New Object() {"管", "館", "莞"}
        DATALESS651 = New Object() {"滾", "袞"}
        DATALESS652 = New Object() {"廣", "獷"}
        DATALESS653 = New Object() {"鞏", "拱", "汞"}
        ' Fourth-tone ㄍ groups run from 尬 here through 共 in 671.
        DATALESS654 = New Object() {"尬"}
        ' 個 appears both here and alone in 630, so looking up a character can match more than one
        ' field.
        DATALESS655 = New Object() {"個", "各", "鉻", "箇"}
        DATALESS656 = New Object() {"概", "蓋", "丐", "鈣", "溉"}
        DATALESS657 = New Object() {"告", "誥"}
        DATALESS658 = New Object() {"夠", "購", "垢", "構", "媾", "搆", "詬", "遘"}
        DATALESS659 = New Object() {"幹", "贛", "淦"}
        DATALESS660 = New Object() {"亙", "艮", "茛"}
        DATALESS661 = New Object() {"槓"}
        DATALESS662 = New Object() {"更", "亙"}
        DATALESS663 = New Object() {"故", "固", "顧", "雇", "僱"}
        DATALESS664 = New Object() {"掛", "卦", "褂"}
        DATALESS665 = New Object() {"過"}
        DATALESS666 = New Object() {"怪"}
        DATALESS667 = New Object() {"貴", "桂", "櫃", "跪"}
        DATALESS668 = New Object() {"慣", "貫", "灌", "罐", "摜", "盥", "鸛", "冠", "觀"}
        DATALESS669 = New Object() {"棍"}
        DATALESS670 = New Object() {"逛"}
        DATALESS671 = New Object() {"共", "供", "貢"}
        ' Marker for the ㄎ run. Fields 673 to 726 follow the same tone order as the ㄍ run, opening
        ' with 咖 kā.
        DATALESS672 = New Object() {"ㄎ"}
        DATALESS673 = New Object() {"咖", "喀"}
        DATALESS674 = New Object() {"科", "柯", "刻", "棵", "顆", "苛", "瞌", "磕", "蚵", "蝌"}
        DATALESS675 = New Object() {"開", "揩"}
        DATALESS676 = New Object() {"尻"}
        DATALESS677 = New Object() {"摳"}
        DATALESS678 = New Object() {"刊", "堪", "勘", "看"}
        DATALESS679 = New Object() {"康", "慷", "糠"}
        DATALESS680 = New Object() {"坑", "鏗", "吭"}
        DATALESS681 = New Object() {"哭", "枯", "窟", "骷"}
        DATALESS682 = New Object() {"誇", "夸"}
        DATALESS683 = New Object() {"咼", "喎"}
        DATALESS684 = New Object() {"虧", "窺", "盔"}
        DATALESS685 = New Object() {"寬"}
        DATALESS686 = New Object() {"昆", "崑", "坤", "琨"}
        DATALESS687 = New Object() {"匡", "框", "筐", "誆"}
        DATALESS688 = New Object() {"空"}
        ' 咳 is listed here as ké, again in 693 and again in 730 under ㄏ. One character can
        ' therefore belong to groups under different initials.
        DATALESS689 = New Object() {"咳", "殼"}
        DATALESS690 = New Object() {"扛"}
        DATALESS691 = New Object() {"魁", "睽", "奎", "葵"}
        DATALESS692 = New Object() {"狂", "誑"}
        ' Third-tone ㄎ groups start with 卡 kǎ and continue to 恐 in 710.
        DATALESS693 = New Object() {"卡", "咳", "佧"}
        DATALESS694 = New Object() {"可", "渴"}
        DATALESS695 = New Object() {"凱", "慨", "楷", "愷"}
        DATALESS696 = New Object() {"考", "烤", "拷"}
        DATALESS697 = New Object() {"口"}
        DATALESS698 = New Object() {"砍", "侃", "坎"}
        DATALESS699 = New Object() {"肯", "啃", "墾", "懇"}
        DATALESS700 = New Object() {"慷"}
        DATALESS701 = New Object() {"挳"}
        DATALESS702 = New Object() {"苦"}
        DATALESS703 = New Object() {"垮"}
        DATALESS704 = New Object() {"擃"}
        DATALESS705 = New Object() {"蒯"}
        DATALESS706 = New Object() {"傀", "跬"}
        DATALESS707 = New Object() {"款"}
        DATALESS708 = New Object() {"捆", "綑"}
        DATALESS709 = New Object() {"俇"}
        DATALESS710 = New Object() {"恐", "孔"}
        ' Fourth-tone ㄎ groups run from here to 控 in 726.
        DATALESS711 = New Object() {"喀", "髂"}
        ' 喀 appears in 673, 711 and here, giving three fields for one character.
        DATALESS712 = New Object() {"客", "課", "刻", "克", "剋", "喀", "嗑"}
        DATALESS713 = New Object() {"慨", "愾"}
        DATALESS714 = New Object() {"靠", "銬", "犒"}
        DATALESS715 = New Object() {"扣", "寇", "叩", "蔻", "釦"}
        DATALESS716 = New Object() {"看", "瞰", "勘"}
        DATALESS717 = New Object() {"掯", "硍"}
        DATALESS718 = New Object() {"亢", "抗", "炕", "伉"}
        DATALESS719 = New Object() {"庫", "褲", "酷"}
        DATALESS720 = New Object() {"跨", "胯"}
        DATALESS721 = New Object() {"括", "擴", "闊", "廓", "蛞"}
        DATALESS722 = New Object() {"快", "塊", "會", "筷", "檜", "劊"}
        DATALESS723 = New Object() {"愧", "潰", "匱", "饋"}
        DATALESS724 = New Object() {"困", "睏"}
        DATALESS725 = New Object() {"況", "礦", "曠", "框", "眶"}
        DATALESS726 = New Object() {"空", "控"}
        ' Marker for the ㄏ run. 哈 in 728 opens its first-tone groups, and 764 holds 哈 again as the
        ' third-tone hǎ.
        DATALESS727 = New Object() {"ㄏ"}
        DATALESS728 = New Object() {"哈"}
        DATALESS729 = New Object() {"喝", "呵"}
        DATALESS730 = New Object() {"咳", "嗨"}
        DATALESS731 = New Object() {"黑", "嘿"}
        DATALESS732 = New Object() {"蒿", "嚆", "薅"}
        DATALESS733 = New Object() {"齁"}
        DATALESS734 = New Object() {"酣", "鼾", "憨", "頇"}
        DATALESS735 = New Object() {"夯"}
        DATALESS736 = New Object() {"亨", "哼"}
        DATALESS737 = New Object() {"忽", "呼", "乎", "惚"}
        DATALESS738 = New Object() {"花", "華", "嘩"}
        DATALESS739 = New Object() {"豁"}
        DATALESS740 = New Object() {"灰", "揮", "輝", "恢", "詼", "暉", "徽"}
        DATALESS741 = New Object() {"歡", "獾"}
        DATALESS742 = New Object() {"婚", "昏", "葷"}
        DATALESS743 = New Object() {"荒", "慌", "肓"}
        DATALESS744 = New Object() {"轟", "哄", "烘", "魟"}
        DATALESS745 = New Object() {"和"}
        DATALESS746 = New Object() {"蛤"}
        ' 和 appears in five fields in this method: 745, 747, 779, 783 and 789.
        DATALESS747 = New Object() {"何", "合", "和", "河", "荷", "核", "盒", "禾", "褐", "劾", "闔"}
        DATALESS748 = New Object() {"還", "孩", "骸"}
        DATALESS749 = New Object() {"號", "毫", "豪", "壕", "蠔", "嚎"}
        DATALESS750 = New Object() {"猴", "侯", "喉"}
        DATALESS751 = New Object() {"寒", "含", "函", "涵", "韓", "邯", "汗", "邗"}
        DATALESS752 = New Object() {"痕"}
        DATALESS753 = New Object() {"行", "航", "杭"}
        DATALESS754 = New Object() {"橫", "恆", "衡", "恒"}
        DATALESS755 = New Object() {"胡", "湖", "壺", "蝴", "糊", "狐", "弧", "葫", "鬍", "瑚", "餬", "囫", "醐"}
        DATALESS756 = New Object() {"華", "滑", "划", "猾", "譁", "嘩", "樺"}
        DATALESS757 = New Object() {"活"}
        DATALESS758 = New Object() {"懷", "淮", "徊", "槐", "踝"}
        DATALESS759 = New Object() {"回", "迴", "蛔", "茴"}
        DATALESS760 = New Object() {"還", "環"}
        DATALESS761 = New Object() {"魂", "渾", "餛", "混"}
        DATALESS762 = New Object() {"黃", "徨", "惶", "簧", "磺", "蝗", "煌", "皇", "凰"}
        DATALESS763 = New Object() {"紅", "洪", "宏", "鴻", "虹", "弘", "泓", "訌", "閎"}
        ' Third-tone ㄏ groups run from here to 哄 in 778.
        DATALESS764 = New Object() {"哈"}
        DATALESS765 = New Object() {"海"}
        DATALESS766 = New Object() {"黑"}
        DATALESS767 = New Object() {"好", "郝"}
        DATALESS768 = New Object() {"吼"}
        DATALESS769 = New Object() {"喊", "罕"}
        DATALESS770 = New Object() {"很", "狠"}
        DATALESS771 = New Object() {"酐"}
        DATALESS772 = New Object() {"虎", "琥", "滸", "唬"}
        DATALESS773 = New Object() {"火", "伙", "夥"}
        DATALESS774 = New Object() {"會", "悔", "誨", "毀", "燬", "賄"}
        DATALESS775 = New Object() {"緩"}
        DATALESS776 = New Object() {"混"}
        DATALESS777 = New Object() {"謊", "恍", "晃", "幌"}
        DATALESS778 = New Object() {"哄"}
        ' Fourth-tone ㄏ groups run from 賀 hè here to 鬨 in 795.
        DATALESS779 = New Object() {"賀", "和", "鶴", "喝", "荷", "嚇", "赫"}
        DATALESS780 = New Object() {"害", "亥", "駭", "嗨", "氦"}
        DATALESS781 = New Object() {"號", "耗", "浩", "皓", "鎬", "昊", "好"}
        DATALESS782 = New Object() {"後", "候", "厚", "后", "逅", "鱟"}
        DATALESS783 = New Object() {"和", "漢", "汗", "旱", "焊", "憾", "翰", "撼", "悍", "瀚"}
        DATALESS784 = New Object() {"恨"}
        DATALESS785 = New Object() {"行", "沆"}
        DATALESS786 = New Object() {"橫", "啈", "澋", "絎"}
        DATALESS787 = New Object() {"護", "戶", "互", "滬", "扈", "瓠"}
        DATALESS788 = New Object() {"話", "化", "畫", "劃", "樺", "華", "嬅"}
        DATALESS789 = New Object() {"或", "穫", "獲", "和", "惑", "禍", "霍", "貨", "豁", "壑"}
        DATALESS790 = New Object() {"壞"}
        ' At 17 characters this is the largest ㄏ group. Array length here ranges from 1 up to 27,
        ' so code reading these fields cannot assume a fixed size.
        DATALESS791 = New Object() {"會", "惠", "匯", "繪", "慧", "彙", "穢", "誨", "賄", "晦", "彗", "諱", "潰", "卉", "蕙", "燴", "喙"}
        DATALESS792 = New Object() {"換", "喚", "宦", "患", "幻", "煥", "奐", "渙"}
        DATALESS793 = New Object() {"混", "渾"}
        DATALESS794 = New Object() {"晃"}
        DATALESS795 = New Object() {"鬨", "汞"}
        ' Marker for the ㄐ run. Fields 797 to 800 hold its first first-tone syllables: jī, jiā,
        ' jiē and jiāo.
        DATALESS796 = New Object() {"ㄐ"}
        ' At 27 elements this is the longest array this method assigns.
        DATALESS797 = New Object() {"機", "基", "積", "績", "蹟", "激", "跡", "姬", "雞", "饑", "肌", "稽", "飢", "奇", "畸", "碁", "箕", "磯", "譏", "羈", "几", "机", "乩", "屐", "躋", "璣", "幾"}
        DATALESS798 = New Object() {"家", "加", "嘉", "佳", "傢", "迦", "枷", "袈", "痂"}
        DATALESS799 = New Object() {"街", "接", "皆", "階", "揭", "偕"}
        ' This is the last assignment, so DATALESS800 holds the final group this method fills,
        ' ending the ㄐ run at jiāo.
        DATALESS800 = New Object() {"教", "交", "膠", "驕", "焦", "嬌", "郊", "跤", "澆", "蛟", "蕉", "礁", "椒", "茭", "姣", "鮫"}
    End Sub

End Class

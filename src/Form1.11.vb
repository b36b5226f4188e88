' Fills two hundred form-level arrays, DATAX601 through DATAX800, each with a group of Traditional
' Chinese characters. The data falls into runs. A one-element array holding a Zhuyin (Bopomofo)
' letter, such as ㄍ in DATAX612, opens a run, and the arrays after it hold character groups until
' the next letter appears. Only a field's numeric suffix ties a group to its place in that
' sequence. Many characters occur in more than one group, so a search from a character back to its
' group can match several fields.
Partial Friend Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Each statement assigns a new array to its field and replaces whatever reference the field
    ''' held before, so calling the sub again gives equal contents in new array objects. No
    ''' statement reads another field, so the order of the assignments does not change the outcome.
    ''' </summary>
    Sub SetAtr4()
        ' The elements are String literals typed as Object, so reading one as text under Option
        ' Strict On needs CStr or DirectCast. Length is 17, so valid indexes run from 0 to 16.
        DATAX601 = New Object() {"練", "鍊", "戀", "煉", "鏈", "殮", "斂", "瀲", "楝", "襝", "湅", "澰", "蘞", "歛", "薟", "萰", "堜"}
        DATAX602 = New Object() {"吝", "躪", "藺", "賃", "橉", "閵", "焛"}
        DATAX603 = New Object() {"量", "亮", "諒", "輛", "喨", "晾", "涼", "啢", "踉", "湸", "悢"}
        DATAX604 = New Object() {"令", "另", "炩"}
        ' This group has 50 elements, so UBound is 49, while other groups hold a single element. A
        ' loop over any group has to use that group's own Length rather than a fixed count.
        DATAX605 = New Object() {"路", "陸", "錄", "鹿", "露", "賂", "祿", "碌", "氯", "麓", "鷺", "戮", "轆", "逯", "漉", "輅", "僇", "潞", "籙", "璐", "甪", "稑", "穋", "簏", "醁", "騄", "淥", "琭", "盝", "磟", "彔", "菉", "蔍", "錴", "垏", "鏕", "鯥", "摝", "硉", "睩", "廘", "熝", "踛", "蕗", "螰", "簬", "鵱", "淕", "塶", "蹗"}
        DATAX606 = New Object() {"落", "駱", "洛", "絡", "雒", "烙", "酪", "濼", "犖", "咯", "珞", "纙", "袼", "硌", "鮥", "鵅", "峈"}
        DATAX607 = New Object() {"亂", "薍"}
        DATAX608 = New Object() {"論", "溣"}
        DATAX609 = New Object() {"衖", "哢", "徿", "梇"}
        ' 菉 also sits in DATAX605. A scan in ascending suffix order that stops at its first hit
        ' would report only the lower-numbered group.
        DATAX610 = New Object() {"律", "綠", "率", "慮", "濾", "嵂", "膟", "鑢", "菉", "葎", "勴"}
        DATAX611 = New Object() {"略", "掠", "鋝", "撂", "擽"}
        ' The only element is the Zhuyin letter ㄍ rather than a character. It opens the run
        ' DATAX613 through DATAX671, which ends where the ㄎ marker in DATAX672 begins.
        DATAX612 = New Object() {"ㄍ"}
        ' This is the first character group of the ㄍ run, and a reader that walks forward from the
        ' marker reaches it first.
        DATAX613 = New Object() {"嘎", "旮"}
        DATAX614 = New Object() {"哥", "歌", "割", "鴿", "擱", "胳", "戈", "肐", "疙", "渮", "牁", "菏", "滒", "麧"}
        DATAX615 = New Object() {"該", "垓", "陔", "賅", "荄", "侅", "峐", "胲", "祴", "絯", "豥", "賌", "隑"}
        DATAX616 = New Object() {"高", "糕", "膏", "篙", "羔", "皋", "櫜", "睪", "鼛", "槔", "睾", "滜", "韟"}
        DATAX617 = New Object() {"句", "溝", "勾", "鉤", "枸", "泃", "篝", "緱", "构", "芶", "耩"}
        DATAX618 = New Object() {"乾", "甘", "干", "竿", "肝", "尷", "柑", "坩", "泔", "咁", "疳", "玕", "杆", "矸", "虷", "筸", "蜬", "鳱", "嵅"}
        DATAX619 = New Object() {"跟", "根"}
        ' 崗 appears again in DATAX643, and 疘 and 釭 appear again in DATAX629, so these characters
        ' each belong to two groups in the same run.
        DATAX620 = New Object() {"剛", "鋼", "缸", "崗", "綱", "岡", "肛", "扛", "杠", "罡", "疘", "舡", "釭", "堽", "碙", "棡", "笐", "堈", "犅"}
        DATAX621 = New Object() {"更", "耕", "庚", "粳", "羹", "賡", "浭", "緪", "鶊", "菮", "揯"}
        DATAX622 = New Object() {"姑", "孤", "辜", "咕", "沽", "估", "菇", "菰", "呱", "蛄", "痼", "箍", "鴣", "觚", "酤", "泒", "罛", "箛", "鈷", "鮕", "夃", "柧", "鈲", "軱", "家", "嫴", "橭"}
        DATAX623 = New Object() {"瓜", "括", "刮", "蝸", "颳", "聒", "鴰", "栝", "适", "騧", "胍", "腡", "筈", "葀", "劀", "瘑", "緺", "懖", "趏", "膼"}
        DATAX624 = New Object() {"郭", "鍋", "蟈", "堝", "嘓", "崞", "埻", "墎", "濄"}
        ' A one-character group has Length 1, the same as a marker array. Length alone cannot tell
        ' a marker from a group; only the element's content, a Zhuyin letter or a character,
        ' separates them.
        DATAX625 = New Object() {"乖"}
        DATAX626 = New Object() {"歸", "規", "龜", "瑰", "閨", "圭", "珪", "皈", "傀", "媯", "槻", "鮭", "槼", "邽", "窐", "溈", "嫢", "摫"}
        DATAX627 = New Object() {"官", "關", "觀", "冠", "棺", "矜", "鰥", "綸", "倌", "莞", "瘝", "毌", "鱞"}
        DATAX628 = New Object() {"光", "胱", "洸", "桄", "珖", "炚", "茪", "銧", "垙", "烡"}
        DATAX629 = New Object() {"工", "公", "功", "供", "攻", "宮", "恭", "躬", "弓", "蚣", "紅", "龔", "肱", "觥", "疘", "釭", "篢", "塨", "愩", "匑", "共", "幊"}
        ' 個 is repeated in DATAX655, so the same character forms this entire group and is also one
        ' member of a larger one.
        DATAX630 = New Object() {"個"}
        DATAX631 = New Object() {"軋", "噶", "釓"}
        DATAX632 = New Object() {"格", "革", "隔", "閣", "葛", "骼", "蛤", "咯", "膈", "轕", "嗝", "搿", "郃", "韐", "塥", "觡", "鬲", "閤", "挌", "佮", "輵", "鮯", "敆", "茖", "愅", "獦", "鎘", "齃"}
        DATAX633 = New Object() {"哏"}
        DATAX634 = New Object() {"骨", "鶻"}
        DATAX635 = New Object() {"國", "幗", "虢", "馘", "摑", "聝", "膕", "漍", "慖", "簂"}
        DATAX636 = New Object() {"葛", "哿", "舸", "擖", "魺", "騔", "笴"}
        DATAX637 = New Object() {"改"}
        DATAX638 = New Object() {"給"}
        DATAX639 = New Object() {"稿", "攪", "搞", "槁", "縞", "杲", "暠", "檺", "筶"}
        DATAX640 = New Object() {"狗", "茍", "岣", "枸", "苟", "笱", "耇", "茩", "蚼"}
        DATAX641 = New Object() {"敢", "感", "趕", "桿", "橄", "稈", "澉", "皯", "盰", "赶"}
        DATAX642 = New Object() {"艮"}
        DATAX643 = New Object() {"港", "崗"}
        DATAX644 = New Object() {"梗", "耿", "哽", "綆", "鯁", "埂", "骾", "郠", "挭"}
        ' 骨 also forms part of DATAX634, and 鈷 is shared with DATAX622, which shows that sharing
        ' is not limited to neighbouring fields.
        DATAX645 = New Object() {"股", "古", "鼓", "骨", "谷", "穀", "賈", "凸", "蠱", "汩", "牯", "滑", "罟", "嘏", "詁", "轂", "鵠", "瞽", "臌", "盬", "羖", "蛌", "扢", "鈷", "杚", "淈", "狜", "唃", "尳", "榖", "蓇", "濲", "瀔", "愲", "縎", "薣"}
        DATAX646 = New Object() {"寡", "剮"}
        DATAX647 = New Object() {"果", "裹", "槨", "蜾", "輠", "粿", "猓", "淉", "惈", "鐹", "錁"}
        DATAX648 = New Object() {"拐", "柺", "枴"}
        DATAX649 = New Object() {"鬼", "軌", "詭", "癸", "匭", "晷", "宄", "簋", "佹", "垝", "氿", "姽", "蟡", "庪", "祪", "蛫", "觤", "厬"}
        DATAX650 = New Object() {"管", "館", "莞", "琯", "筦", "脘", "痯", "錧"}
        DATAX651 = New Object() {"滾", "袞", "鯀", "緄", "輥", "掍", "蔉"}
        DATAX652 = New Object() {"廣", "獷"}
        DATAX653 = New Object() {"鞏", "拱", "汞", "共", "珙", "礦", "栱", "廾", "拲", "蛬", "穬"}
        DATAX654 = New Object() {"尬"}
        ' 個 appears here as well as in DATAX630, so matching 個 against every group in the run
        ' returns both fields.
        DATAX655 = New Object() {"個", "各", "鉻", "虼", "箇"}
        DATAX656 = New Object() {"概", "蓋", "丐", "鈣", "溉", "戤", "摡", "瓂"}
        DATAX657 = New Object() {"告", "誥", "郜", "鋯", "祰", "煰"}
        DATAX658 = New Object() {"夠", "購", "垢", "構", "媾", "彀", "搆", "詬", "遘", "覯", "冓", "姤", "雊", "傋", "瞉", "簼", "韝", "唦"}
        DATAX659 = New Object() {"幹", "贛", "淦", "紺", "旰", "骭", "詌", "榦", "灨", "涻", "簳", "嵅"}
        DATAX660 = New Object() {"亙", "艮", "茛"}
        DATAX661 = New Object() {"槓"}
        DATAX662 = New Object() {"更", "亙", "堩"}
        DATAX663 = New Object() {"故", "固", "顧", "雇", "僱", "錮", "告", "估", "痼", "梏", "榾", "牿", "堌", "崮", "凅", "棝", "稒"}
        DATAX664 = New Object() {"掛", "卦", "褂", "罫", "罣", "絓", "詿", "挂", "髺"}
        DATAX665 = New Object() {"過"}
        DATAX666 = New Object() {"怪", "旝", "夬", "廥", "癐"}
        DATAX667 = New Object() {"貴", "桂", "櫃", "跪", "劌", "溎", "鱖", "昋", "炔", "筀", "柜", "嶡", "襘", "暩"}
        ' 冠 and 觀 were already placed in DATAX627. This group reuses them, so a count of distinct
        ' characters across the run is smaller than the sum of the group lengths.
        DATAX668 = New Object() {"慣", "貫", "灌", "罐", "摜", "盥", "鸛", "冠", "觀", "丱", "爟", "瓘", "祼", "矔", "鑵", "涫", "悺", "悹", "雚", "鱹"}
        DATAX669 = New Object() {"棍", "璭"}
        DATAX670 = New Object() {"逛", "桄", "臩", "臦", "矌"}
        DATAX671 = New Object() {"共", "供", "貢", "羾", "摃"}
        ' The Zhuyin letter ㄎ opens the run DATAX673 through DATAX726, which ends at the ㄏ marker
        ' in DATAX727.
        DATAX672 = New Object() {"ㄎ"}
        ' 哈 recurs in DATAX728 and DATAX764 under the ㄏ marker, so a character can belong to
        ' groups under different markers as well as within one run.
        DATAX673 = New Object() {"咖", "喀", "哈", "鉲"}
        DATAX674 = New Object() {"科", "柯", "刻", "棵", "顆", "苛", "瞌", "磕", "蚵", "蝌", "軻", "稞", "窠", "珂", "砢", "簻", "薖", "峇", "鈳", "樖", "犐", "嵙"}
        DATAX675 = New Object() {"開", "揩", "痎", "侅"}
        DATAX676 = New Object() {"尻"}
        DATAX677 = New Object() {"摳", "彄", "芤", "袧", "鏂"}
        DATAX678 = New Object() {"刊", "堪", "勘", "戡", "看", "龕", "嵁"}
        DATAX679 = New Object() {"康", "慷", "糠", "鏮", "漮", "嫝"}
        DATAX680 = New Object() {"坑", "硜", "鏗", "牼", "吭", "阬", "硻", "銵", "娙", "挳", "鍞"}
        DATAX681 = New Object() {"哭", "枯", "窟", "骷", "跍", "挎", "桍", "刳", "顝", "胐", "橭"}
        DATAX682 = New Object() {"誇", "夸", "姱", "荂", "晇", "侉"}
        DATAX683 = New Object() {"咼", "喎"}
        DATAX684 = New Object() {"虧", "窺", "盔", "闚", "刲", "悝", "鞹", "鍷", "茥", "藈", "噅", "巋", "蘬"}
        DATAX685 = New Object() {"寬", "髖", "臗"}
        DATAX686 = New Object() {"昆", "崑", "坤", "琨", "錕", "焜", "褌", "晜", "鯤", "菎", "騉", "髡", "惃", "猑"}
        DATAX687 = New Object() {"匡", "框", "筐", "誆", "劻", "恇", "洭"}
        DATAX688 = New Object() {"空", "崆", "倥", "箜", "悾", "硿", "涳", "錓"}
        ' 咳 is found in DATAX689, DATAX693, DATAX713 and DATAX730. That gives four groups across
        ' two runs, so a lookup that collects every match gets four fields for this character.
        DATAX689 = New Object() {"咳", "殼"}
        DATAX690 = New Object() {"扛"}
        DATAX691 = New Object() {"魁", "睽", "奎", "揆", "葵", "逵", "戣", "夔", "騤", "暌", "鄈", "頯", "聧", "楏", "櫆", "湀", "馗", "楑", "犪", "躨"}
        DATAX692 = New Object() {"狂", "誑", "鵟"}
        DATAX693 = New Object() {"卡", "咳", "佧"}
        DATAX694 = New Object() {"可", "渴", "哿", "坷", "岢", "堁", "敤", "嶱", "閜"}
        DATAX695 = New Object() {"凱", "慨", "楷", "愷", "剴", "豈", "鎧", "塏", "闓", "鍇", "颽", "暟", "輆"}
        DATAX696 = New Object() {"考", "烤", "拷", "栲", "攷", "薧", "洘"}
        DATAX697 = New Object() {"口"}
        DATAX698 = New Object() {"砍", "侃", "坎", "崁", "檻", "欿", "轗", "歁", "歞", "埳", "凵", "顑"}
        DATAX699 = New Object() {"肯", "啃", "墾", "懇", "齦", "齗", "豤", "錹"}
        ' This single-element group repeats 慷 from DATAX679, so the same character makes up a
        ' whole group here and is one member among six there.
        DATAX700 = New Object() {"慷"}
        DATAX701 = New Object() {"挳"}
        DATAX702 = New Object() {"苦", "楛"}
        DATAX703 = New Object() {"垮", "侉", "銙"}
        DATAX704 = New Object() {"擃"}
        DATAX705 = New Object() {"蒯"}
        DATAX706 = New Object() {"傀", "跬", "頍", "煃", "蹞", "峞"}
        DATAX707 = New Object() {"款", "窾", "梡"}
        DATAX708 = New Object() {"捆", "綑", "悃", "梱", "閫", "壼", "稛", "硱", "裍", "齫"}
        DATAX709 = New Object() {"俇"}
        DATAX710 = New Object() {"恐", "孔", "倥"}
        ' 喀 also sits in DATAX673 and DATAX712, which gives it three groups inside the ㄎ run
        ' alone.
        DATAX711 = New Object() {"喀", "髂"}
        DATAX712 = New Object() {"客", "課", "刻", "克", "剋", "喀", "溘", "恪", "嗑", "榼", "緙", "髁", "氪", "騍", "搕", "厒", "勀"}
        DATAX713 = New Object() {"慨", "愾", "愒", "咳", "欬", "烗", "勓", "壒"}
        DATAX714 = New Object() {"靠", "銬", "犒"}
        DATAX715 = New Object() {"扣", "寇", "叩", "蔻", "釦", "鷇", "筘", "佝", "怐", "滱", "瞉", "簆"}
        DATAX716 = New Object() {"看", "瞰", "勘", "闞", "矙", "磡", "衎", "墈", "鬫", "竷"}
        DATAX717 = New Object() {"掯", "硍", "裉"}
        DATAX718 = New Object() {"亢", "抗", "炕", "伉", "匟", "囥", "犺", "閌", "邟", "鈧"}
        DATAX719 = New Object() {"庫", "褲", "酷", "嚳", "矻", "瘔", "趶"}
        DATAX720 = New Object() {"跨", "胯", "骻"}
        DATAX721 = New Object() {"括", "擴", "闊", "廓", "鞹", "漷", "蛞", "姡", "霩", "籗"}
        DATAX722 = New Object() {"快", "塊", "會", "筷", "檜", "劊", "鄶", "澮", "膾", "噲", "獪", "儈", "鱠", "駃", "鬠", "欳"}
        DATAX723 = New Object() {"愧", "潰", "匱", "饋", "餽", "喟", "簣", "媿", "聵", "憒", "簀", "蕢", "瞶", "槶", "樻", "鐀", "嘳", "撌", "騩", "硊", "蔮"}
        DATAX724 = New Object() {"困", "睏", "涃"}
        DATAX725 = New Object() {"況", "礦", "曠", "框", "眶", "鄺", "貺", "壙", "纊", "絖", "懭", "爌", "彉"}
        DATAX726 = New Object() {"空", "控", "鞚"}
        ' The Zhuyin letter ㄏ opens the run DATAX728 through DATAX795, which ends at the ㄐ marker
        ' in DATAX796.
        DATAX727 = New Object() {"ㄏ"}
        DATAX728 = New Object() {"哈"}
        DATAX729 = New Object() {"喝", "呵", "訶", "峆"}
        DATAX730 = New Object() {"咳", "嗨", "咍"}
        DATAX731 = New Object() {"黑", "嘿", "潶"}
        DATAX732 = New Object() {"蒿", "嚆", "薅"}
        DATAX733 = New Object() {"齁"}
        DATAX734 = New Object() {"酣", "鼾", "蚶", "憨", "頇", "魽", "唅", "甝", "谽", "嫨"}
        DATAX735 = New Object() {"夯"}
        DATAX736 = New Object() {"亨", "哼", "脝", "諻"}
        DATAX737 = New Object() {"忽", "呼", "乎", "惚", "滹", "戲", "猢", "欻", "膴", "虖", "吰", "虍", "幠", "寣", "昒", "歑", "烼", "垀", "曶", "啒", "峘", "淴", "謼", "匢", "淲"}
        DATAX738 = New Object() {"花", "華", "嘩", "鷨", "錵"}
        DATAX739 = New Object() {"豁"}
        DATAX740 = New Object() {"灰", "揮", "輝", "恢", "詼", "暉", "麾", "徽", "墮", "褌", "撝", "隳", "煇", "翬", "豗", "褘", "洃", "隓", "顪", "鰴", "拻", "噅", "禈"}
        DATAX741 = New Object() {"歡", "驩", "讙", "獾", "犿", "懽", "酄", "鴅"}
        DATAX742 = New Object() {"婚", "昏", "葷", "閽", "惛", "睯", "殙", "棔", "涽", "敯", "睧"}
        DATAX743 = New Object() {"荒", "慌", "肓", "衁", "巟", "嚝"}
        DATAX744 = New Object() {"轟", "哄", "烘", "薨", "訇", "吽", "揈", "渹", "哅", "輷", "谾", "鍧", "焢", "魟"}
        DATAX745 = New Object() {"和"}
        DATAX746 = New Object() {"蛤"}
        ' This group has 45 elements, with indexes from 0 to 44. 和 also appears in DATAX745,
        ' DATAX779, DATAX783 and DATAX789, so it is spread over five groups.
        DATAX747 = New Object() {"何", "合", "和", "河", "荷", "核", "盒", "禾", "褐", "劾", "闔", "閤", "曷", "龢", "涸", "盍", "覈", "蓋", "貉", "閡", "紇", "滆", "翮", "蝎", "嗑", "齕", "郃", "餲", "鶡", "鉌", "魺", "鞨", "菏", "姀", "毼", "熆", "蒚", "篕", "螛", "礉", "盉", "廅", "楁", "澕", "趷"}
        DATAX748 = New Object() {"還", "孩", "骸", "頦"}
        DATAX749 = New Object() {"號", "毫", "豪", "壕", "濠", "蠔", "貉", "嚎", "鶴", "蚵", "嗥", "籇", "諕", "勂", "譹"}
        DATAX750 = New Object() {"猴", "侯", "喉", "篌", "鍭", "餱", "瘊", "銗", "翭", "鯸", "葔"}
        DATAX751 = New Object() {"寒", "含", "函", "涵", "韓", "邯", "汗", "邗", "榦", "琀", "梒", "鋡", "焓"}
        DATAX752 = New Object() {"痕", "拫", "鞎"}
        DATAX753 = New Object() {"行", "航", "杭", "吭", "頏", "桁", "迒", "苀", "肮", "蚢", "斻", "貥", "雽", "魧"}
        DATAX754 = New Object() {"橫", "恆", "衡", "恒", "珩", "蘅", "桁", "姮", "鑅", "楻", "誙", "諻", "揘", "佷"}
        DATAX755 = New Object() {"胡", "湖", "壺", "蝴", "糊", "狐", "弧", "葫", "鬍", "瑚", "餬", "斛", "鵠", "囫", "縠", "衚", "觳", "醐", "猢", "搰", "鶘", "槲", "媩", "抇", "鰗", "焀", "魱", "螜", "瀫", "楜", "嘝", "鶦"}
        ' 豁 also appears in DATAX739 and DATAX789, one of several characters shared by three
        ' groups in this run.
        DATAX756 = New Object() {"華", "滑", "划", "猾", "譁", "嘩", "樺", "驊", "鏵", "豁", "劃", "崋", "釫", "螖"}
        DATAX757 = New Object() {"活", "佸", "鈥", "萿"}
        DATAX758 = New Object() {"懷", "淮", "徊", "槐", "踝", "佪", "怀", "褢", "褱", "櫰", "瀤"}
        DATAX759 = New Object() {"回", "迴", "蛔", "茴", "蚘", "洄", "痐", "恛", "藱"}
        DATAX760 = New Object() {"還", "環", "桓", "繯", "鬟", "鍰", "鐶", "寰", "闤", "梡", "洹", "瓛", "貆", "澴", "荁", "萑", "肒", "捖", "羦", "懁", "豲", "嬛", "狟", "雈"}
        DATAX761 = New Object() {"魂", "渾", "餛", "混", "琿", "楎", "餫", "棞", "顐", "鼲", "繉", "轋"}
        DATAX762 = New Object() {"黃", "徨", "惶", "簧", "璜", "磺", "蝗", "煌", "皇", "凰", "湟", "遑", "隍", "潢", "篁", "喤", "艎", "鍠", "熿", "韹", "鰉", "堭", "蟥", "偟", "穔", "鷬", "媓", "騜", "崲", "葟", "餭", "撗", "獚", "趪"}
        DATAX763 = New Object() {"紅", "洪", "宏", "鴻", "虹", "弘", "泓", "訌", "鋐", "閎", "黌", "竑", "紘", "翃", "浤", "鞃", "灴", "葒", "耾", "仜", "汯", "竤", "鈜", "霟", "妅", "玒", "谹", "渱", "舼", "触", "谼", "篊", "彋", "瓨", "苰"}
        ' This array holds exactly the same single element as DATAX728. The two groups can only be
        ' told apart by their field, not by their contents.
        DATAX764 = New Object() {"哈"}
        DATAX765 = New Object() {"海", "醢", "烸"}
        DATAX766 = New Object() {"黑"}
        DATAX767 = New Object() {"好", "郝"}
        DATAX768 = New Object() {"吼"}
        DATAX769 = New Object() {"喊", "罕", "厂", "蔊", "豃", "嚂"}
        DATAX770 = New Object() {"很", "狠"}
        DATAX771 = New Object() {"酐"}
        DATAX772 = New Object() {"虎", "琥", "滸", "唬", "許", "汻"}
        DATAX773 = New Object() {"火", "伙", "夥", "鈥"}
        DATAX774 = New Object() {"會", "悔", "誨", "毀", "燬", "賄", "虺", "虫", "烠", "毇", "檓", "譭"}
        DATAX775 = New Object() {"緩", "皖", "澣", "睆", "輐"}
        DATAX776 = New Object() {"混", "睔"}
        DATAX777 = New Object() {"謊", "恍", "晃", "幌", "洸", "怳", "榥", "熀", "鎤", "滉", "皝"}
        DATAX778 = New Object() {"哄", "嗊"}
        ' 郝 repeats the second element of DATAX771, and 鶴 repeats a member of DATAX749, so this
        ' group overlaps with two others.
        DATAX779 = New Object() {"賀", "和", "鶴", "喝", "荷", "嚇", "赫", "郝", "暍", "嗃", "熇", "猲", "翯", "佫", "煂"}
        DATAX780 = New Object() {"害", "亥", "駭", "嗨", "氦", "嗐", "絯", "餀"}
        DATAX781 = New Object() {"號", "耗", "浩", "皓", "鎬", "涸", "昊", "好", "灝", "澔", "皜", "顥", "鄗", "秏", "淏", "滈", "皞", "哠", "悎", "鰝", "昦", "薃"}
        DATAX782 = New Object() {"後", "候", "厚", "后", "逅", "鱟", "垕", "堠", "郈", "鄇", "缿", "洉"}
        DATAX783 = New Object() {"和", "漢", "汗", "旱", "焊", "憾", "翰", "撼", "悍", "頷", "扞", "瀚", "閈", "捍", "暵", "熯", "晥", "犴", "睅", "菡", "豻", "銲", "釬", "駻", "哻", "涆", "淊", "馯", "蜭", "頜", "螒", "顄", "雗", "攌", "譀", "鋎", "鶾"}
        DATAX784 = New Object() {"恨"}
        DATAX785 = New Object() {"行", "沆"}
        DATAX786 = New Object() {"橫", "啈", "澋", "絎"}
        DATAX787 = New Object() {"護", "戶", "互", "滬", "扈", "瓠", "怙", "祜", "笏", "冱", "戽", "楛", "沍", "岵", "鄠", "臛", "頀", "枑", "槴", "昈", "嫭", "婟", "嫮", "熩", "豰", "綔", "謢", "蔰"}
        DATAX788 = New Object() {"話", "化", "畫", "劃", "樺", "華", "嫿", "摦", "崋", "嬅", "杹", "觟", "槬", "繣", "澅"}
        DATAX789 = New Object() {"或", "穫", "獲", "和", "惑", "禍", "霍", "貨", "豁", "壑", "蠖", "嚄", "藿", "鑊", "矱", "檴", "濩", "砉", "雘", "硅", "擭", "湱", "騞", "謋", "捇", "沎", "眓", "掝", "嗀", "瓁", "臒", "攉", "瀖", "曤", "矐", "韄", "靃"}
        DATAX790 = New Object() {"壞", "坏", "諙", "孬", "咶", "蘹", "蘾"}
        ' This group has 48 elements. 會 also appears in DATAX722 and DATAX774, so it falls under
        ' both the ㄎ run and the ㄏ run.
        DATAX791 = New Object() {"會", "惠", "匯", "繪", "慧", "彙", "穢", "誨", "賄", "晦", "彗", "諱", "潰", "卉", "蕙", "濊", "燴", "喙", "恚", "薈", "翽", "闠", "嘒", "槥", "篲", "繢", "繐", "蟪", "璯", "嬇", "憓", "潓", "瞺", "譓", "譿", "鏸", "橞", "廆", "詴", "圚", "蔧", "獩", "餯", "鐬", "饖", "芔", "禬", "襘"}
        DATAX792 = New Object() {"換", "喚", "宦", "患", "幻", "煥", "奐", "渙", "瘓", "豢", "梡", "逭", "擐", "漶", "垸", "轘", "瑍", "觨", "嚾", "瞣"}
        ' 梡 is also in DATAX707, DATAX760 and DATAX792, and 混 also in DATAX761 and DATAX776.
        ' Removing one of these characters from a single group leaves it in the others.
        DATAX793 = New Object() {"混", "渾", "溷", "諢", "圂", "慁", "輥", "倱", "梡"}
        DATAX794 = New Object() {"晃", "軦"}
        DATAX795 = New Object() {"鬨", "汞", "澒", "蕻", "鍙"}
        ' The Zhuyin letter ㄐ opens the last run in this sub. Its groups start at DATAX797 and go
        ' at least as far as DATAX800, the final field set here.
        DATAX796 = New Object() {"ㄐ"}
        ' With 67 elements, indexed 0 to 66, this is the longest group in the sub. Code that sizes
        ' a buffer from the groups must allow for it.
        DATAX797 = New Object() {"機", "基", "積", "績", "蹟", "激", "跡", "姬", "雞", "饑", "肌", "稽", "飢", "奇", "畸", "碁", "箕", "磯", "譏", "羈", "几", "机", "乩", "屐", "躋", "璣", "幾", "嘰", "畿", "嵇", "犄", "齎", "其", "期", "居", "唧", "勣", "禨", "欚", "癘", "羇", "虀", "觭", "霙", "蛣", "銈", "枅", "丌", "尐", "簊", "虮", "鐖", "櫅", "稘", "毄", "樍", "諅", "齍", "鞿", "鑇", "鰿", "齏", "笄", "剞", "隮", "鸄", "癪"}
        ' 家 is also the twenty-fifth element of DATAX622 in the ㄍ run, so this character links the
        ' first run and the last run.
        DATAX798 = New Object() {"家", "加", "嘉", "佳", "傢", "迦", "枷", "袈", "痂", "笳", "珈", "跏", "茄", "葭", "豭", "耞", "麚", "泇", "毠", "鎵", "鴐", "猳", "幏", "犌", "貑", "夾"}
        DATAX799 = New Object() {"街", "接", "皆", "階", "揭", "偕", "嗟", "喈", "幯", "結", "湝", "薢", "袺", "啑", "椄", "菨", "蝔", "鶛"}
        ' This is the last assignment. Once the sub returns, every field from DATAX601 to DATAX800
        ' refers to an array with at least one element.
        DATAX800 = New Object() {"教", "交", "膠", "驕", "焦", "嬌", "郊", "跤", "澆", "蛟", "蕉", "礁", "椒", "茭", "姣", "鮫", "僬", "憍", "艽", "鷦", "燋", "詨", "鱎", "鐎", "鵁", "鷮", "嘄", "憿", "膲", "穚", "蟂", "鷍", "嶕", "蟭"}
    End Sub
End Class

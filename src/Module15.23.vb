' Fills two module-level word lists with fixed English headwords, then hands control to the next
' setup step. The first list runs alphabetically from "jaggery" to "kinglet" and the second picks
' up at "kingliness" and ends at "lazurspar", so together they cover one unbroken stretch of the
' word list. Both arrays are fully assigned before the call to SetEngData_24, so that call and
' anything it runs see these values already in place. Because Module15 is a module, its members
' are shared, and the arrays are a single copy for the whole program rather than one per instance.
Partial Module Module15
    ''' <summary>
    ''' Takes no arguments and returns nothing, so its only effects are the two field assignments
    ''' and the chained call. Each call builds new array objects and assigns them to the fields. A
    ''' call made after a caller has changed EngData_45 or EngData_46 therefore puts back these
    ''' literal contents.
    ''' </summary>
    Public Sub SetEngData_23()
        ' The braced literal makes a String array, and the trailing " _" joins all the rows into
        ' one statement. The entries are kept exactly as written: hyphenated forms, apostrophes
        ' such as "jeweller's", and the full-width brackets in "judg〔e〕ment" and "kilo〔-〕" are all
        ' part of the stored strings. Words that differ only in case, such as "january" and
        ' "January" or "japan" and "Japan", are separate entries. An ordinal, case-sensitive
        ' lookup treats them as different words, while a case-insensitive one matches both.
        EngData_45 = {"jaggery", "jaggies", "jaguar", "jahemmy", "jail", "jail-bird", "jail-break", "jail-breaker", _
        "jailbait", "jailbird", "jailbreak", "jailed", "jailer", "jaileress", "Jakarta", "jake", _
        "jakes", "jalap", "jalopy", "jalousie", "jam", "jam-free", "jam-pack", "jam-packed", _
        "jam-proof", "jam-to-signal", "jam-up", "Jamaica", "Jamaican", "jamb", "jamboree", "James", _
        "jamister", "jammed", "jammer", "jamming", "jamming-free", "jamming-proof", "jamproof", "jane", _
        "jangle", "jangling", "janitor", "janitress", "janizary", "january", "January", "Janus-faced", _
        "janusirsusna", "japan", "Japan", "japanese", "Japanese", "Japanesque", "Japanize", "Japanology", _
        "Japanophile", "jape", "japis", "japonica", "jar", "jar-proof", "Jargon", "jargon", _
        "jargonise", "jargonize", "jargoon", "Jarkan", "jarl", "jarovize", "jarring", "jarvey", _
        "jaska", "jasmin", "jasper", "jasperine", "jaspilite", "jaspis", "jasponyx", "Jataka", _
        "jato-ramjet", "jaundice", "jaundiced", "jaunt", "jaunter", "jauntily", "jauntiness", "jaunty", _
        "Java", "Javanese", "javelin", "javellin-men", "jaw", "jawbone", "jawboning", "jawbreaker", _
        "jaws", "jay", "jay-flying", "jay-walker", "jaywalk", "jaywalker", "jazz", "jazz-rock", _
        "jazzist", "jazzman", "jazzy", "jcl", "jealous", "jealousy", "jean", "Jean", _
        "jeans", "jeep", "jeeper", "jeer", "jeeringly", "jeheemie", "jeheemy", "Jehovah", _
        "jejune", "jejunum", "Jekyll", "jell", "jellied", "jellify", "jello", "jelly", _
        "jelly-fish", "jellyfish", "jellyfishing", "jenny", "jeofail", "jeofaile", "jeopardize", "jeopardy", _
        "jepardise", "jeremejevite", "jeremiad", "Jericho", "jerk", "jerk-finger", "jerkin", "jerkiness", _
        "jerking", "jerkinhead", "jerkwater", "jerky", "jerquer", "jerribag", "jerrican", "jerry", _
        "jerry-build", "jerry-builder", "jerry-building", "jerry-built", "jerrycan", "jersey", "jerusalem", "Jerusalem", _
        "jess", "jest", "jestbook", "jester", "jestingly", "Jesuitical", "Jesuitism", "jesus", _
        "Jesus", "jet", "jet-black", "jet-flapped", "jet-o-copter", "jet-powered", "jet-propelled", "jet-propeller", _
        "jetboat", "jetevator", "jethopping", "jetliner", "jetomic", "jetport", "jetsam", "jetter", _
        "jettison", "jettisonable", "jettisoning", "jetty", "jetway", "jew", "Jew", "jew-flag", _
        "jewel", "jeweler", "jeweley", "jeweller", "jeweller's", "jewelry", "jewelweed", "jewfish", _
        "jewish", "Jewish", "Jewry", "jianban", "jianjing", "jiaobai", "jiayeqin", "jib-crane", _
        "jibber", "jibboom", "jiegua", "jiff", "jiffy", "jig", "jig-adjusted", "jig-bore", _
        "jig-mill", "jigger", "jiggering", "jiggery-pokery", "jiggle", "jigsaw", "jijacking", "jilt", _
        "jimcrow", "jiminy", "jimjams", "jimmer", "jimmy", "jin-jitzu", "jing-bao", "jinghu", _
        "jingle", "jingly", "jingo", "jingoism", "jingoistic", "jingsheng", "jink", "jinker", _
        "jinks", "jinn", "jinnee", "jinricksha", "jinx", "jipijapa", "jitter", "jitterbug", _
        "jitteriness", "jitters", "jittery", "jiucai", "jivanmukti", "jive", "jo", "job", _
        "job-hopping", "job-hunter", "job-printing", "job-spliting", "jobation", "jobber", "jobbery", "jobholder", _
        "jobless", "jobname", "jockette", "jockey", "jockeying", "jocko", "jockstrap", "jocose", _
        "jocosity", "jocular", "jocularity", "jocund", "jocundity", "jodhpurs", "joe", "jog", _
        "jogger", "jogging", "joggle", "johannite", "john", "johnite", "Johnny", "johnnycake", _
        "johnson", "Johnsonese", "Johnsonian", "join", "join-homomorphism", "join-up", "joinder", "joiner", _
        "joinery", "joining", "joining-up", "joint", "joint-chair", "joint-packing", "joint-stock", "joint-venture", _
        "jointed", "jointer", "jointing", "jointless", "jointly", "jointly-operated", "jointly-owned", "jointure", _
        "joist", "joisted", "joke", "jokebook", "joker", "jokingly", "joky", "jollification", _
        "jollify", "jollily", "jollity", "jolly", "jolt", "jolter-head", "jolty", "Jones", _
        "jonquil", "Jordan", "jorum", "joseph", "josephine", "josh", "joskin", "joss", _
        "joss-stick", "josser", "jostle", "jostling", "jot", "joule", "jounce", "journal", _
        "journal-ledger", "journalese", "journalism", "journalist", "journalistic", "journalize", "journey", "journeyman", _
        "joust", "jovial", "joviality", "jowl", "joy", "joy-bells", "joy-stick", "joyance", _
        "Joyce", "joyful", "joyfully", "joyhooping", "joyhop", "joyless", "joyous", "joypopper", _
        "joyride", "joyrider", "joyriding", "joystick", "jubilance", "jubilant", "jubilate", "jubilation", _
        "jubilee", "Judaic", "Judaism", "judder", "Judea", "Judean", "judg〔e〕ment", "judge", _
        "judge-made", "judgeform", "judgement", "judgeship", "judgmatic", "judgmatical", "judgment", "judicable", _
        "judical", "judicative", "judicator", "judicatory", "judicature", "judicial", "judiciary", "judicious", _
        "judicium", "judo", "judo-belt", "judo-jacket", "judo-mat", "judo-trousers", "judo-uniform", "judy", _
        "Judy", "jug", "jugful", "juggins", "juggle", "juggler", "jugglery", "jugular", _
        "jugulate", "juice", "juicer", "juiciness", "juicy", "jujube", "juke-box", "jukebox", _
        "jul", "julep", "Juliet", "july", "July", "jumbal", "jumbly", "jumbo", _
        "jumer", "jump", "jump-off", "jumped-up", "jumper", "jumping", "jumping-off", "jumpmaster", _
        "jumpsuit", "jumpy", "jun", "junction", "junctor", "juncture", "june", "June", _
        "Jungfrau", "jungle", "jungli", "jungly", "junior", "juniority", "juniors", "juniper", _
        "junk", "junker", "junket", "junketeer", "junkie", "junkman", "junkyard", "junta", _
        "junto", "jupiter", "Jupiter", "jura", "jural", "juramentum", "jurand", "jurant", _
        "Jurassic", "jurat", "juration", "juratory", "juridic", "juridical", "jurimetricist", "jurimetrics", _
        "jurisconsult", "jurisdiction", "jurisdictional", "jurisprudence", "jurisprudent", "jurisprudential", "jurist", "juristic", _
        "juristical", "juror", "jury", "jury-mast", "jury-packing", "jury-rudder", "juryman", "jurywoman", _
        "jus", "jussive", "just", "just-as-good", "justication", "justice", "justicer", "justiceship", _
        "justiciable", "justiciar", "justiciary", "justifiability", "justifiable", "justification", "justificative", "justificatory", _
        "justifier", "justify", "justly", "justnes", "justness", "jut", "Jute", "juvenescence", _
        "juvenescent", "juvenile", "juvenilia", "juvenility", "juvie", "juxtapolynomaials", "juxtapose", "juxtaposition", _
        "k-factor", "Kaaba", "kabob", "kabul", "Kabul", "kabure", "Kabyle", "Kaddish", _
        "kaeuf=buyer", "kaffirs", "kagasana", "kaimite", "kainite", "kaiser", "kaka", "kakapo", _
        "kakergastic", "kala-azar", "kale", "kaleidoscope", "kaleidoscopic", "kaleidoscopical", "Kalevala", "kaleyard", _
        "kaligenous", "kalimeter", "kalimetry", "kalium", "kallait", "kallidinogenase", "kalmia", "kalong", _
        "kalsomine", "kalyptolith", "kamalasan", "kamatanna", "Kamchatka", "kame", "kamikaze", "kampong", _
        "kamptulicon", "kanamycin", "kand", "kangaroo", "kansas", "Kansas", "kantar", "kanthal", _
        "Kantian", "Kantism", "Kantist", "kaohsiung", "kaoliang", "kaolin", "kaoline", "kaolinite", _
        "kaolinization", "kapok", "kaput", "kaputt", "Karachi", "Karakoram", "karat", "Karate", _
        "karma-reward", "karmavarana", "karnapidasana", "karst", "karstenite", "kartell", "kartorrhectic", "karyaster", _
        "karyogamic", "karyogamy", "karyogen", "karyogenic", "karyokinesis", "karyokinetic", "karyoklastic", "karyolobic", _
        "karyolobism", "karyolymah", "karyolytic", "karyometry", "karyomorphism", "karyoplasm", "karyoplasmic", "karyopyknotic", _
        "karyosome", "karyostatic", "karyotypic", "karyozoic", "kasaya", "kasbah", "kascholong", "Kashmir", _
        "Kashmiri", "kasolite", "kassiterite", "kasugamycin", "katabatic", "katakana", "katakinetomeric", "katallobar", _
        "katathermometer", "katharometer", "kathetometer", "kathion", "kation", "katisallobar", "Katmandu", "katydid", _
        "katzenjammer", "kauri-gum", "kawakawa", "Kawk", "kayak", "kayo", "kaypro", "Kazakh", _
        "Kazakstan", "kb", "kbs", "Kbyte", "kconsummate", "kebocephaly", "keck", "keel", _
        "keel-block", "keelage", "keelblocks", "keelless", "keelson", "Keelung", "keen", "keen-edged", _
        "keen-set", "keener", "keenly", "keenness", "keep", "keep-alive", "keeper", "keeping", _
        "keeplist", "keepsake", "kef", "keg", "kegler", "keloid", "keloplasty", "kelp", _
        "kelson", "kelvin", "kemp", "ken", "kenencephalocele", "Kennedy", "kennel", "kenning", _
        "kenosis", "kenotic", "kenotron", "kentledge", "kentrokinetic", "Kentucky", "kenya", "Kenya", _
        "keracele", "keraphyllocele", "keraphyllous", "keratic", "keratin", "keratinization", "keratinize", "keratinous", _
        "keratitis", "keratocele", "keratoconjunctivitis", "keratodermatocele", "keratogenetic", "keratogenous", "keratolytic", "keratomalacia", _
        "keratome", "keratometer", "keratometry", "keratoplasty", "keratose", "keratosic", "keratotic", "kerb", _
        "kerchief", "kerchiefed", "kerf", "kerion", "kermes", "kermess", "kermis", "kerneing", _
        "kernel", "kerning", "kerocele", "kerosene", "Kerry", "kerssin", "ketchenette", "ketchup", _
        "keto-lactol", "keto-myo-inositol", "ketogenetic", "ketogenic", "ketolytic", "ketone", "ketonic", "ketonization", _
        "ketoplastic", "ketosis", "ketotic", "ketter", "kettle", "kettle-hole", "kettledrum", "kevatron", _
        "kevel", "kevin", "kewpie", "key", "key-board", "key-bolt", "key-chain", "key-colour", _
        "key-drawing", "key-drive", "key-element", "key-entrty", "key-entry", "key-in", "key-list", "key-off", _
        "key-on", "key-out", "key-ring", "key-seat", "key-sending", "key-stroke", "key-to-card", "key-to-cartidge", _
        "key-to-cassette", "key-to-disc", "key-to-disk", "key-to-diskette", "key-to-floppy", "key-to-tape", "key-word-in-contex", "key-word-in-context", _
        "keyage", "keyboard", "keyboard-entry", "keyboarding", "keybounce", "keycap", "keycoder", "keydial", _
        "keyed", "keyframe", "keyhole", "keyholing", "keying", "keyless", "keylock", "keyman", _
        "keymat", "Keynesian", "keynesism", "keynote", "keynoter", "keypad", "keypunch", "keypuncher", _
        "keysender", "keyset", "keyshelf", "keystone", "keystoneite", "keystorke", "keystroke", "keyswitch", _
        "keytape", "keytop", "keyway", "keyword", "kg", "Kg", "khaki", "khamsin", _
        "khan", "Khan", "khanate", "khedive", "khellin", "khesbet", "Khiraj-i-Alam", "Khmer", _
        "Kiangsu", "kibble", "kibbutz", "kibe", "kibitz", "kibosh", "kick", "kick-back", _
        "kick-in-the-apogee", "kick-off", "kickback", "kickball", "kicker", "kicking", "kickoff", "kickout", _
        "kicksorte", "kickstand", "kickstarter", "kickup", "kid", "kid-glove", "kiddie", "kidding", _
        "kiddy", "kideny", "kidnap", "kidnaper", "kidnapper", "kidnapping", "kidney", "kidskin", _
        "kieselguhr", "kieserite", "kikekunemalo", "kilderkin", "kill", "killability", "killed", "killer", _
        "killfrost", "killick", "killing", "killjoy", "killock", "killtime", "kiln", "kiln-dry", _
        "kilnman", "kilo", "kilo-calorie", "kilo-electron-volt", "kilo-oersted", "kilo-ohm", "kilo〔-〕", "kiloampere", _
        "kilobarn", "kilobaud", "kilobit", "kilobyte", "kilocalorie", "kilocurie", "kilocycle", "kiloelectron-volt", _
        "kilogacycle", "kilogram", "kilogram-meter", "kilogrammes", "kilogrammeter", "kilogrammetre", "kilogrm", "kilohertz", _
        "kilohm", "kiloioule", "kiloiter", "kiloliter", "kilolitre", "kilolumen", "kilolumen-hour", "kilomega", _
        "kilomegabit", "kilomegahertz", "kilometer", "kilometerage", "kilometre", "kilometric", "kilometrical", "kiloohm", _
        "kiloparsec", "kilopound", "kiloroentgen", "kilorutherford", "kilostere", "kiloton", "kilovar-hour", "kilovlt", _
        "kilovlt-ampere", "kilovoit", "kilovolt", "kilovolt-ampere", "kilovolt-amperer", "kilovoltmeter", "kilowatt", "kilowatt-hour", _
        "kilowatt-year", "kiloword", "kiloyard", "kilter", "Kimberley", "kimberlite", "kimono", "kimpi", _
        "kin", "kinchin", "kind", "kind-hearted", "kind-heartedness", "kindergarten", "kindergartener", "kindergartner", _
        "kindhearted", "kindheartedness", "kindle", "kindliness", "kindling", "kindly", "kindness", "kindradite", _
        "kindred", "kinds", "kine", "kinematic", "kinematics", "kinematograph", "kinemic", "kinemometer", _
        "kinergety", "kinescope", "kinesi-esthesiometer", "kinesic", "kinesics", "kinesimeter", "kinesiodic", "kinesiology", _
        "kinesiometer", "kinesodic", "kinesthesia", "kinesthesiometer", "kinesthesis", "kinesthetic", "kinetheodolite", "kinetic", _
        "kinetic-potential", "kinetics", "kinetism", "kinetogenic", "kinetographic", "kinfolk", "king", "king-size", _
        "king-sized", "kingbolt", "kingcraft", "kingdom", "kingfish", "kingfisher", "kingless", "kinglet"}
        ' Continues straight from EngData_45: that list ends with "kinglet" and this one starts
        ' with "kingliness". A scan that walks EngData_45 and then EngData_46 therefore reads the
        ' words in their listed order. The last row holds only "lazurspar", so the array length is
        ' not simply eight entries times the number of rows. Use the array's own length rather
        ' than a row count.
        EngData_46 = {"kingliness", "kingly", "kingmaker", "kingpin", "kingship", "kink", "kinkajou", "kinkle", _
         "kinless", "kino", "kinocilia", "kinometer", "kinomometer", "kinoplastic", "kinradite", "kinsfolk", _
         "kinship", "kinsman", "kinsmogenic", "kinswoman", "kiosk", "kip", "kipp-pulse", "kipper", _
         "kips", "Kirghiz", "kirinji", "kirsch", "kirtle", "kismet", "kiss", "kiss-in-the-ring", _
         "kisser", "kit", "kitchen", "kitchen-suite", "kitchener", "kitchenet", "kitchenette", "kitchenmaid", _
         "kitchenware", "kite", "kite-ascent", "kite-balloon", "kite-flyer", "kite-flying", "kite-mark", "kite-meteorograph", _
         "kite-observation", "kiteflying", "kitemark", "kites", "kith", "kitsch", "kitten", "kittenish", _
         "kittiwake", "kittle", "kitty", "kiwi", "kkz", "Klansman", "klaprothine", "klatch", _
         "klatsch", "klatsch-preparation", "klaxon", "Klaxon", "kleptomania", "kleptomaniac", "kleptoscope", "klipspringer", _
         "kliseometer", "klondike", "klong", "kloof", "kludge", "klutz", "klystron", "km", _
         "Km", "knack", "knacker", "knacky", "knag", "knaggy", "knap", "knapper", _
         "knapsack", "knapweed", "knar", "knave", "knavery", "knavish", "knead", "kneader", _
         "kneading-trough", "knee", "knee-bending", "knee-deep", "kneecap", "kneehole", "kneel", "kneeler", _
         "kneeling", "kneepad", "kneepan", "kneippism", "knell", "knickerbockers", "knickers", "knickknack", _
         "knickknackery", "knife", "knife-edge", "knife-grinder", "knife-switch", "knife-thrower", "knifeboard", "knight", _
         "knight-errant", "knightage", "knighthood", "knightliness", "knightly", "knish", "knit", "knitter", _
         "knitting", "knitwear", "knives", "knob", "knob-and-tube-wiring", "knobbiness", "knobble", "knobby", _
         "knobkerrie", "knobstick", "knock", "knock-compound", "knock-in", "knock-knee", "knock-kneed", "knock-me-down", _
         "knock-off", "knock-on", "knock-out", "knockabout", "knockback", "knockdown", "knocked-down", "knocker", _
         "knocking", "knockoff", "knockometer", "knockout", "knocks-on", "knockup", "knokkelkorrts", "knoll", _
         "knop", "knot", "knot-how", "knotgrass", "knothole", "knots", "knotted", "knottiness", _
         "knotty", "knotwork", "knout", "knovkout", "know", "know-all", "know-hnw", "know-how", _
         "know-it-all", "know-nothing", "know-what", "know-why", "knowability", "knowable", "knowing", "knowingly", _
         "knowledge", "knowledge-intensive", "knowledgeability", "known-how", "knuckle", "knuckle-gear", "knur", "knurl", _
         "knurling", "knurly", "koa", "koala", "koalapad", "Kobe", "kobold", "kochenite", _
         "Kodak", "kohl", "Kohl", "kohlrabi", "koilorrhachic", "koinotropic", "kok-saghyz", "koktigen", _
         "kola", "kolinsky", "kolkhoz", "kolkoz", "kolypeptic", "kolyseptic", "kolytic", "Komsomol", _
         "konghou", "konimeter", "konode", "konometer", "konslantan", "kook", "kooky", "Kopecks", _
         "kopje", "koradji", "Koran", "Koranic", "korea", "Korea", "korean", "Korean", _
         "Kornerupine", "koronion", "Korowell", "koruna", "Korund", "kosher", "kotow", "kotwal", _
         "kotwalee", "kotwali", "Koupholite", "kourbash", "kowtow", "kparout", "kphase", "kraal", _
         "kraft", "kraken", "Krantzite", "kratometer", "kremlin", "kreosote", "kreotoxism", "kriegie", _
         "kriyas", "kromesky", "krona", "krone", "kroner", "kryptomnesic", "krypton", "krysolgan", _
         "Kshatriya", "ksp", "kuaiban", "kudo", "kudos", "kudu", "kudzu", "Kuinur", _
         "kukkutasana", "kulak", "kultareis", "kumiss", "kumquat", "kundalini", "Kunmirng", "kunzite", _
         "Kunzite", "Kurd", "Kurdish", "kurmasana", "kurrajong", "kurtosis", "kurus", "Kuruval", _
         "Kuwait", "Kuwaiti", "kvass", "kvutza", "Kwa", "kwashiorkor", "kwic", "kyanising", _
         "kyanite", "Kyanite", "kyanization", "kyanizing", "kyat", "kymatism", "kymbocephalic", "kymbocephaly", _
         "kymograph", "kymotrichous", "kyogenic", "Kyoto", "kyphoscoliotic", "kyphotic", "kyrtometer", "kyrtorrhachic", _
         "kythemolytic", "kytoon", "L'd.", "l-adic", "la-di-da", "laager", "lab", "labdacism", _
         "labefaction", "label", "labeled", "labelled", "labeller", "labelling", "labellum", "labial", _
         "labialism", "labialize", "labiate", "labican", "labidometer", "labile", "lability", "labimeter", _
         "labio-alveolar", "labioclination", "labiodental", "labiologic", "labiomancy", "labioplacement", "labioplastic", "labioversion", _
         "labium", "lablophomiatrist", "labor", "labor-saving", "Labora", "laboratorian", "laboratory", "laboratory-scale", _
         "labored", "laborer", "laborering", "laborious", "laborite", "laborsaving", "labour", "labour-saver", _
         "labourage", "labourer", "labourism", "laboursaving", "Labrador", "labradorite", "Labradorite", "labret", _
         "labricant", "labrum", "labure", "laburnum", "labyrinth", "labyrinthian", "labyrinthic", "labyrinthine", _
         "labyrinthitis", "lac", "laccolite", "laccolith", "lacctphosphate", "lace", "lacecloth", "Lacedaemon", _
         "Lacedaemonian", "lacerate", "lacerated", "laceration", "lacerator", "lacerta", "lacewing", "lacework", _
         "laches", "lachrymal", "lachrymator", "lachrymatory", "lachrymose", "lachrymosity", "lacing", "laciniate", _
         "lack", "lack-in-office", "lackadaisical", "lackaday", "lacker", "lackey", "lacking", "lackluster", _
         "lacklustre", "laconic", "laconically", "laconicism", "laconism", "lacquer", "lacquerer", "lacquerware", _
         "lacquor", "lacrific", "lacrimation", "lacrimator", "lacrimatory", "lacrosse", "lactacidogen", "lactalbumin", _
         "lactarium", "lactary", "lactase", "lactate", "lactation", "lacteal", "lacteous", "lactescence", _
         "lactescent", "lactic", "lactiferous", "lactific", "lactification", "lactigenous", "lactigerous", "lactiphagous", _
         "lactipotous", "lactivorous", "lacto-protein", "lactobacillus", "lactobutyrometer", "lactocele", "lactodensimeter", "lactofarinaceous", _
         "lactogen", "lactogenic", "lactometer", "lactose", "lactovegetarian", "lactucism", "lactumen", "lacuna", _
         "lacunaria", "lacunarity", "lacunary", "lacunosity", "lacunule", "lacustrine", "lacy", "lad", _
         "ladden", "ladder", "ladder-proof", "ladderman", "ladderway", "laddie", "lade", "laden", _
         "lading", "ladle", "ladleful", "lady", "lady's-maid", "lady-in-waiting", "lady-killer", "lady-slipper", _
         "ladybird", "ladybug", "ladyfinger", "ladyhood", "ladylike", "ladylove", "ladyship", "laevorotation", _
         "lag", "lagand", "lagarous", "lager", "laggard", "lagged", "lagger", "lagging", _
         "lagnappe", "lagniappe", "lagocephalous", "lagomorph", "lagoon", "lagophthalmic", "Lagos", "lagune", _
         "laic", "laicise", "laicism", "laicize", "laid-back", "laid-up", "lair", "laird", _
         "lairdship", "laisserfaire", "laissez-aller", "laissez-faire", "laissez-passer", "laitance", "laity", "lake", _
         "lakefront", "lakelet", "lakeshore", "lakeside", "laky", "laliatry", "lallation", "lalopathy", _
         "lam", "lama", "Lama", "lamaism", "Lamaism", "Lamaist", "lamasery", "lamb", _
         "lambaste", "lambda", "lambency", "lambent", "lambert", "lambertite", "lambkin", "lambliogenic", _
         "lambskin", "lame", "lamebrain", "lamella", "lamellar", "lamellate", "lamely", "lameness", _
         "lament", "lamentable", "lamentation", "lamina", "laminal", "laminar", "laminate", "lamination", _
         "laminator", "laminography", "laminose", "laminwood", "lamipacking", "lammergeier", "lamp", "lamp-chimney", _
         "lamp-hour", "lamp-light", "lamp-oil", "lamp-shade", "lamp-stand", "lampblack", "lampion", "lampions", _
         "lamplight", "lamplighter", "lampoon", "lamppost", "lamprey", "lamprophonic", "lamprophyre", "lampshade", _
         "lampsilis", "lampstand", "lampwick", "lamster", "LAN", "lanac", "lanai", "lanate", _
         "lance", "lancelet", "Lancelot", "lanceolate", "lancer", "lancet", "lancinate", "lancinating", _
         "land", "land-agent", "land-air", "land-and-water", "land-based", "land-grabber", "land-grant", "land-jobber", _
         "land-ownership", "land-poor", "land-to-the-tiller", "landability", "landau", "landed", "lander", _
         "landerite", "landfall", "landform", "landgrabber", "landholder", "landholding", "landing", "landings", _
         "landlady", "landleaser", "landless", "landline", "landlocked", "landlord", "landlordism", "landlubber", _
         "landman", "landmark", "landmarker", "landmass", "landmine", "landocracy", "landowner", "landplane", _
         "landright", "landscape", "landscaper", "landscaping", "landscapist", "landside", "landslide", "landsliding", _
         "landslip", "landsman", "landspout", "landsturm", "landwaiter", "landward", "landwards", "lane", _
         "lane-route", "langouste", "langsyne", "language", "languid", "languish", "languor", "languorous", _
         "langur", "laniary", "lank", "lankdsman", "lankily", "lankness", "lanky", "lanner", _
         "lanneret", "lanolin", "lantern", "lanthanide", "lanthanum", "lanyard", "laodan", "laography", _
         "Laos", "laosheng", "Laotian", "lap", "lap-joint", "lap-over", "lap-riveting", "lap-strap", _
         "lapactic", "laparacele", "laparocele", "laparotomize", "laparotomy", "lapboard", "lapdog", "lapel", _
         "lapful", "lapidarian", "lapidary", "lapidate", "lapidation", "lapilli", "lapillus", "lapin", _
         "lapis", "lapnus", "lapper", "lappet", "lapping", "lapse", "lapsed", "lapsus", _
         "laptop", "lar", "larbish", "larboard", "larcener", "larcenist", "larcenous", "larceny", _
         "lard", "lardaceous", "larder", "lardite", "lardy", "lardy-dardy", "lares", "large", _
         "large-diameter", "large-duty", "large-growing", "large-scale", "large-signal", "largehearted", "largely", "largeness", _
         "larger", "largess", "largest", "larghetto", "largish", "largo", "lariat", "lark", _
         "larkiness", "larkspur", "larky", "larmier", "larngitic", "larngoscope", "larrigan", "larrup", _
         "larva", "larvaceous", "larval", "larvicide", "larviparous", "larviphagic", "larviposition", "larvivorous", _
         "larvoparous", "laryngeal", "laryngectomee", "laryngitis", "laryngocele", "laryngologist", "laryngology", "laryngometry", _
         "laryngophlasty", "laryngophone", "laryngopyocele", "laryngoscope", "laryngoscopic", "laryngoscopist", "laryngosurgery", "laryngotomy", _
         "larynx", "lascar", "lascivious", "lase", "lasecon", "laser", "Laser", "laser-bounce", _
         "laser-gyro", "laser-quenching", "laser-seeker", "laserdisc", "lasergraph", "laserscope", "lasertron", "lash", _
         "lash-up", "lasher", "lashing", "lasing", "lass", "lassie", "lassitude", "lasso", _
         "last", "last-ditch", "last-minute", "last-of-chain", "lasted", "lastex", "lasting", "lastly", _
         "Latakia", "latch", "latch-up", "latchcy", "latchet", "latchkey", "latchstring", "late", _
         "late-blooming", "late-maturing", "late-maturity", "late-model", "latecomer", "lateen", "lateen-rigged", "lately", _
         "laten", "latency", "lateness", "latent", "later", "latera", "lateral", "lateral-directional", _
         "lateralization", "Lateran", "latericeous", "laterite", "lateritious", "lateriversion", "laterodeviation", "lateroduction", _
         "lateroposition", "lateropulsion", "laterotorsion", "lateroversion", "latest", "latex", "latexion", "lath", _
         "lathe", "lathe-hand", "lather", "lathery", "lathhouse", "lathing", "lathwork", "lathy", _
         "lathyrism", "latifundism", "latifundist", "latifundium", "latin", "Latin", "Latinate", "Latinism", _
         "Latinist", "Latinization", "Latinize", "latish", "latitude", "latitudinal", "latitudinarian", "latrine", _
         "latten", "latter", "latter-day", "latterly", "lattice", "lattice-homomorphic", "lattice-ordered", "lattice-theoretic", _
         "lattice-valued", "latticework", "Latvia", "lauan", "laud", "laudability", "laudable", "laudably", _
         "laudanum", "laudation", "laudatory", "laugh", "laughable", "laughably", "laughing", "laughingstock", _
         "laughter", "launch", "launch-latch", "launcher", "launcher-elevator", "launcher-erector", "launcher-loader", "launching", _
         "launder", "launderette", "laundress", "laundromat", "laundry", "laureate", "laurel", "lauryl-amine", _
         "lava", "lavage", "lavation", "lavatory", "lave", "lavender", "lavendine", "laver", _
         "laverock", "lavish", "lavishly", "law", "law-abiding", "law-adviser", "law-agent", "law-and-order", _
         "law-breaker", "law-breaking", "law-costs", "law-court", "law-executor", "law-giver", "law-giving", "law-governing", _
         "law-hand", "law-maker", "law-making", "law-man", "law-officer", "law-writer", "lawbreaker", "lawbreaking", _
         "lawcourt", "lawful", "lawgiver", "lawless", "lawlessness", "lawlike", "lawmaker", "lawmaking", _
         "lawn", "lawny", "Lawrence", "lawrencium", "laws", "lawsuit", "lawyer", "lawyeress", _
         "lawyering", "lawyerlike", "lawyerly", "lax", "laxation", "laxative", "laxator", "laxity", _
         "laxly", "lay", "lay-by", "lay-days", "lay-off", "lay-on-me-method", "lay-out", "lay-to", _
         "lay-up", "layabout", "layer", "layering", "layette", "laying", "layiout", "laylight", _
         "layman", "layoff", "layout", "layover", "layshaft", "lazar", "lazaret", "lazarette", _
         "lazaretto", "Lazarus", "laze", "lazily", "laziness", "lazulite", "lazurfeldspar", "lazurquartz", _
         "lazurspar"}
        ' The chained call comes after both assignments, so by the time SetEngData_24 starts, this
        ' part's two arrays are already filled. This frame stays on the call stack until
        ' SetEngData_24 and whatever it calls have returned. Each further part linked this way
        ' adds one more level of stack depth.
        SetEngData_24()
    End Sub
End Module

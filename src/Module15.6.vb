' Fills two string arrays, EngData_11 and EngData_12, with a continuous run of English headwords
' from "bathythermograph" to "bombardier-navigator", and then passes control to SetEngData_7. The
' arrays are module-level state, set by plain assignment rather than returned, so other code
' reaches them by name. EngData_12 begins with "bimolecular", which directly follows "bimodule",
' the last entry of EngData_11, so the two arrays hold one unbroken stretch of the list. The order
' of calls matters: both arrays are assigned before SetEngData_7 is called, so anything that
' procedure does can already see their new contents.
Partial Module Module15
    ''' <summary>
    ''' Takes no arguments and returns nothing, so its whole effect is the two array assignments
    ''' plus whatever SetEngData_7 does. Each run evaluates the array literals again and builds new
    ''' arrays, then rebinds both names to them. Code that kept a reference to an earlier array
    ''' still holds that old array. Because the call to SetEngData_7 is the last statement, there is
    ''' no way to run this procedure and load only these two arrays. Every call also runs
    ''' SetEngData_7.
    ''' </summary>
    Public Sub SetEngData_6()
        ' The literal produces a String array whose element order is exactly the written order, so
        ' index 0 is "bathythermograph" and the highest index is "bimodule". The underscore
        ' continuations join all the rows into one statement, so rows can be added or rewrapped
        ' freely. Words that differ only in capitals are separate elements, for example "Bdellium"
        ' then "bdellium", or "belgium" then "Belgium". A case-sensitive comparison sees two
        ' distinct words, while a case-insensitive one sees a repeat. Hyphenated forms
        ' ("battle-ax"), a trailing hyphen ("benzo-") and non-ASCII brackets ("behavio〔u〕r") are
        ' stored verbatim as single elements.
        EngData_11 = {"bathythermograph", "bathythermometer", "batik", "batiste", "batleship", "batman", "baton", _
        "batonet", "batothecorrhea", "Batrachia", "batrachian", "batrachoplasty", "batsman", "batt", "battalion", "batten", _
        "battening", "batter", "batter-runner", "battered", "battery", "battery-driven", "battery-powered", "battery-saver", "batting", "battle", _
        "battle-ax", "battle-axe", "battle-scarred", "battledore", "battlefield", "battlefront", "battleground", "battlement", "battleship", "battlewagon", _
        "battue", "batture", "batty", "batuette", "bauble", "baud", "baudevillian", "baunscheidtism", "bauxite", "Bavaria", _
        "Bavarian", "bawbee", "bawd", "bawday", "bawday-house", "bawdry", "bawdy", "bawdy-house", "bawl", "bay", _
        "bay-bolt", "bay-line", "bay-tree", "bayadere", "Bayard", "bayate", "bayberry", "bayleyite", "bayonet", "bayonet-fencing", _
        "bayonet-fight", "bayou", "baywork", "baywreath", "bazaar", "bazar", "bazooka", "Bazu", "bbebefactor", "bcd", _
        "Bdellium", "bdellium", "bdellometer", "be", "be-all", "be-full", "be-in", "beach", "beachcart", "beachcomber", _
        "beachhead", "beachmaster", "beachwear", "beachy", "beacon", "beaconage", "beaconry", "bead", "bead-first", "beaded", _
        "beadhouse", "beading", "beadle", "beadledom", "beadroll", "beads", "beadsman", "beadwork", "beady", "beagle", _
        "beagling", "beak", "beaked", "beaker", "beakiron", "beam", "beam-broadning", "beam-ends", "beam-lead", "beam-search", _
        "beam-shy", "beam-switching", "beamed", "beaming", "beamjitter", "beamy", "bean", "beanbag", "beancake", "beanery", _
        "beanstalk", "bear", "bearable", "bearably", "bearberry", "bearcat", "beard", "bearded", "bearer", "bearing", _
        "bearings", "bearish", "bearskin", "beast", "beastliness", "beastly", "beat", "beat-up", "beater", "beatific", _
        "beatification", "beatify", "beating", "beating-in", "beating-out", "beatism", "beatist", "beatitude", "Beatles", "beatnik", _
        "beau", "beauideal", "Beaune", "beaupleader", "beaut", "beauteous", "beautician", "beautification", "beautifier", "beautiful", _
        "beautifully", "beautify", "beauty", "beaver", "beaverboard", "beavertail", "bebop", "bebopper", "becalm", "became", _
        "because", "beccarite", "bechamel", "bechance", "becharm", "bechic", "bechisan", "beck", "Becker", "beckerite", _
        "becket", "beckite", "beckon", "becloud", "become", "becoming", "becomingly", "bed", "bed-bug", "bed-clothes", _
        "bed-plate", "bed-sitting-room", "bed-tested", "bed-wetting", "bedabble", "bedaub", "bedaze", "bedazzle", "bedbug", "bedchamber", _
        "bedclothes", "bedcover", "bedder", "bedding", "bedding-down", "bedding-frame", "bedead", "bedeck", "bedel", "bedelary", _
        "bedell", "bederepe", "bedevil", "bedew", "bedeweri", "bedfast", "bedfellow", "bedframe", "bedgown", "bedight", _
        "bedim", "bedizen", "bedlam", "bedlamism", "bedlamite", "bedmaker", "Bedouin", "bedpan", "bedplate", "bedpost", _
        "bedraggle", "bedraggled", "bedrail", "bedrid", "bedridden", "bedrock", "bedroll", "bedroom", "bedroom-suite", "bedside", _
        "bedsocks", "bedsore", "bedspread", "bedspring", "bedstead", "bedstraw", "bedtick", "bedtime", "bee", "bee-eater", _
        "bee-keeper", "beebeam", "beebeetle", "beebread", "beech", "beechen", "beechnut", "beechwood", "beef", "beef-witted", _
        "beefeater", "beefed-up", "beefly", "beefsteak", "beefy", "beehat", "beehive", "Beeijing", "beekeeper", "beekiller", _
        "beeline", "Beelzebub", "beemaster", "been", "beep", "beer", "beer-money", "beery", "bees-wax", "beestings", _
        "beeswax", "beeswing", "beet", "Beethoven", "beethoven", "beetle", "beetle-browed", "beetlehead", "beetleheaded", "beetling", _
        "beetroot", "befall", "befit", "befitting", "befog", "befool", "before", "before-and-afer", "before-mentioned", "beforehand", _
        "beforetime", "befoul", "befriend", "befuddle", "befuddled", "beg", "begad", "beget", "beggar", "beggardom", _
        "beggarhood", "beggarliness", "beggarly", "beggary", "begin", "beginner", "beginning", "beginning-bolck", "beginning-of-chain", "begird", _
        "begohm", "begone", "begonia", "begrime", "begrudge", "begrudgingly", "beguile", "beguilement", "beguiler", "beguiling", _
        "beguine", "behalf", "behave", "behavio", "behavio〔u〕r", "behavior", "behavioral", "behaviorism", "behavioristic", "behaviour", _
        "behaviourism", "behaviourist", "behead", "beheaded", "beheading", "behemoth", "behenic", "behest", "behind", "behind-the-scene", _
        "behindhand", "behold", "beholden", "beholder", "behoof", "behoove", "beige", "Beijing", "being", "Beirut", _
        "bejabbers", "bejewel", "bejuction", "belabor", "belabour", "belated", "belay", "belch", "belcher", "beldam", _
        "beldame", "beleaguer", "belemnite", "Belfast", "belfried", "belfry", "belga", "belgia", "Belgian", "belgite", _
        "belgium", "Belgium", "Belgrade", "Belial", "belie", "belief", "believable", "believe", "believer", "believing", _
        "belike", "belittle", "bell", "bell-bottom", "bell-bottoms", "bell-shaped", "bell-tower", "belladonna", "bellbird", "bellboy", _
        "belle", "belletrist", "belletristic", "bellfaster", "bellflower", "bellhanger", "bellhop", "bellicism", "bellicose", "bellicosity", _
        "belligerence", "belligerency", "belligerent", "bellite", "bellman", "bellow", "bellows", "bellpull", "bellum", "bellwether", _
        "bellwort", "belly", "belly-boy", "belly-buzz", "belly-land", "bellyache", "bellyhold", "bellyrobber", "belomorite", "belong", _
        "belonger", "belongings", "beloved", "below", "Belshazzar", "belt", "belt-driven", "belt-loading", "belt-pouch", "belt-quiver", _
        "belt-tighten", "belted", "belting", "beltline", "beltway", "beluga", "belvedere", "belying", "bema", "bemedaled", _
        "bemire", "bemiscite", "bemoan", "bemock", "bemuse", "bemused", "ben", "benadryl", "Benadryl", "bench", _
        "bench-bar-media", "benchboard", "bencher", "benchmark", "benchmarks", "bend", "bender", "bending", "beneath", "beneceptor", _
        "benediction", "benedictory", "benefaction", "benefactor", "benefice", "beneficed", "beneficence", "beneficent", "beneficial", "beneficiary", _
        "beneficium", "benefit", "benefits", "Benelux", "benevolence", "benevolent", "Bengal", "Bengalese", "Bengali", "bengaline", _
        "benighted", "benign", "benignancy", "benignant", "benignity", "benignly", "benison", "benitoite", "benline", "bennet", _
        "benny", "benoxinate", "bent", "benthic", "bentho-potamous", "benthon", "benthophyte", "benthos", "benthoscope", "bentonite", _
        "bentwing", "bentwood", "benumb", "benumbed", "Benz", "Benzedrine", "benzene", "benzin", "benzine", "benzinum", _
        "benzo-", "benzo-acridine", "benzo-fluoranthene", "benzoate", "benzoic", "benzoin", "benzol", "benzonatate", "benzopyrene", "benzphetamine", _
        "benzthiazide", "benzyl", "bepraise", "bequeath", "bequeathal", "bequeathing", "bequeathment", "bequest", "berate", "Berber", _
        "bere", "bereaved", "bereavement", "bereditament", "bereft", "beret", "beretta", "berg", "bergamot", "bergapten", _
        "bergmeal", "bergonization", "bergschrund", "Bergsonism", "bergy-bit", "berhyme", "beribboned", "beriberi", "beriberic", "berigem", _
        "berime", "berkelium", "berkeyite", "berley", "Berlin", "berlin", "Berliner", "Bermuda", "Bern", "Bernardine", _
        "bernstein", "berry", "berrying", "berth", "bertha", "berthage", "berthollide", "Bertillon", "berylite", "beryllia", _
        "beryllium", "beryllonite", "beryloscope", "beseech", "beseeching", "beseem", "beset", "besetment", "besetting", "beshrew", _
        "besiclometer", "beside", "besides", "besiege", "besieger", "besieging", "beslaver", "beslobber", "besmear", "besmirch", _
        "besom", "besot", "besotted", "bespangle", "bespatter", "bespeak", "bespectacled", "bespoke", "bespread", "besprent", _
        "besprinkle", "best", "best-ball", "best-known", "best-selling", "best-tit", "bestead", "bestial", "bestiality", "bestialize", _
        "bestiary", "bestir", "bestow", "bestowal", "bestraddle", "bestrew", "bestride", "bet", "beta-brass", "beta-carotene", _
        "beta-cholestanol", "beta-counted", "beta-distribution", "beta-ell", "beta-emitting", "beta-hydroxybutyrate", "beta-oxidation", "beta-particle", "beta-phase", "beta-serolysin", _
        "beta-uranium", "betacism", "betafite", "betalysin", "betatron", "betel-nut", "betelnut", "bethel", "bethink", "Bethlehem", _
        "betide", "betimes", "betoken", "betony", "betray", "betrayal", "betrayed", "betrayer", "betroth", "betrothal", _
        "betrothed", "betrothment", "better", "betterment", "betterness", "betting-book", "bettle", "bettor", "Betty", "between", _
        "betweenmaid", "betweenness", "betweenwhiles", "betwixt", "bevatron", "bevel", "beveler", "beverage", "bevy", "bewail", _
        "beware", "bewilder", "bewildering", "bewilderment", "bewitch", "bewitching", "bewitchment", "bewray", "bey", "beylic", _
        "beyond", "bezel", "bezels", "bezoar", "bhaisasana", "bhang", "bhastrika", "bhavatanha", "bhramari", "Bhutan", _
        "bi-color", "bi-directional", "bi-harmonic", "bi-motor", "bi-partisan", "bi-pass", "bi-rotation", "bi-service", "bi-state", "biacuminate", _
        "biadditive", "biaffine", "bialate", "bialgebra", "bialgebraic", "bialuminate", "biangular", "biangulate", "biannual", "biapiculate", _
        "biarsenate", "biarticulate", "bias", "bias-off", "biased", "biastigmatism", "biathlon", "biatomic", "biauricular", "biaurite", _
        "biaxal", "biaxial", "biaxiality", "biaxiate", "bib", "bibber", "bibcock", "bibelot", "bibhaktasana", "bible", _
        "Bible", "Bible-reader", "Biblical", "biblicist", "Biblicist", "bibliofilm", "bibliographer", "bibliographic", "bibliographing", "bibliography", _
        "bibliolater", "bibliolatrous", "bibliolatry", "bibliomancy", "bibliomania", "bibliomaniac", "bibliophile", "bibliopole", "bibliopoly", "bibliotheca", _
        "bibliotherapy", "Biblist", "biborate", "bibulous", "bicalcrate", "bicalculable", "bicameral", "bicapitate", "bicapsular", "bicarbonate", _
        "bicartesian", "bicavitary", "bice", "bicellular", "bicentenary", "bicentralizer", "bicentric", "bicephalous", "biceps", "biceptor", _
        "bicharacteristics", "bichlorid", "bichloride", "bichromate", "bichromogenic", "biciliate", "bicipital", "bicircle", "bicker", "biclavate", _
        "bicolor", "bicolorimeter", "bicolour", "bicompact", "bicompactification", "bicompactum", "bicomplete", "bicomplex", "biconcave", "biconditional", _
        "biconnected", "biconvex", "bicorn", "bicoronial", "bicovering", "bicrescentic", "bicrystal", "bicubic", "bicuspid", "bicycle", _
        "bicycle-repairing", "bicycler", "bicyclist", "bicylinder", "bid", "bid-rigging", "bidacric", "bidactyly", "biddable", "bidder", _
        "bidding", "biddy", "bide", "bidentate", "bidiagaph", "bidifferentiable", "bidigitate", "bidirectional", "bidonville", "bidrectional", _
        "bidual", "biduotertian", "biduous", "Biedermeier", "biennial", "biennialization", "biennium", "bier", "bifacial", "bifarious", _
        "biff", "biffin", "bifid", "bifilar", "biflagellate", "biflecnode", "bifocal", "bifocus", "bifoliate", "biforate", _
        "biforked", "biform", "biformity", "bifunctor", "bifurcate", "bifurcation", "big", "big-brother", "big-hearted", "big-league", _
        "big-nosed", "big-ticket", "big-time", "bigamie", "bigamist", "bigamous", "bigamus", "bigamy", "bigaster", "bigfoot", _
        "bigger", "biggest", "biggish", "biggling", "bighead", "bighearted", "bighorn", "bight", "bigness", "bigonial", _
        "bigot", "bigoted", "bigotry", "bigraph", "bigwig", "bigwigs", "Bihar", "Bihari", "biharmonic", "biholomorphic", _
        "bihomomorphism", "biideal", "bijection", "bijective", "bijugate", "bikeway", "bikini", "Bikini", "bilabial", "bilabiate", _
        "bilateral", "bilateralis", "bilateralism", "bilberry", "bilbo", "bile", "bilestone", "bilevel", "bilge", "bilharzia", _
        "bilharzial", "bilharzic", "biliary", "biliation", "bilidigestive", "bilien", "bilifaction", "biliferous", "bilification", "bilinear", _
        "bilinearity", "bilingual", "bilingualism", "bilinguist", "bilinogen", "bilious", "biliousness", "bilirubin", "bilirubinate", "bilitrien", _
        "biliverdin", "biliverdinate", "bilker", "bilking", "bill", "Bill", "bill-board", "bill-finance", "bill-postign", "billboard", _
        "billclintonrithm", "billet", "billfold", "billfole", "billhead", "billhook", "billiard", "billiard-collision", "billiard-marker", "billiards", _
        "billibit", "billicycle", "Billiken", "billing", "Billingsgate", "billion", "billionaire", "billionairess", "billionth", "billisecond", _
        "billitonite", "billow", "billowy", "billposter", "bills", "Billy", "billy", "billycock", "bilmbi", "bilobate", _
        "bilobular", "bilocalizing", "bilocular", "biltong", "bimaculate", "bimalar", "bimalate", "bimane", "bimanous", "bimastic", _
        "bimastism", "bimaxillary", "bimaximum", "bimeasurable", "bimestrial", "bimetal", "bimetal-fuse", "bimetallic", "bimetallism", "bimetallist", _
        "bimirror", "bimodal", "bimodality", "bimodule"}
        ' Continues the list at "bimolecular", the word after the final entry of EngData_11.
        ' Reading EngData_11 and then EngData_12 gives one continuous run, and reading them in the
        ' other order would not. Commas and semicolons inside the quotes do not split an entry:
        ' "bit,flag", "block,order" and "board;chessboard" are each one element, because only
        ' commas outside the quotes separate elements. Case variants stay distinct here too, such
        ' as "BLINKER" and "blinker", or "Board" and "board". The array ends at
        ' "bombardier-navigator".
        EngData_12 = {"bimolecular", "bimolybdate", "bimonthly", "bimotor", "bimucous", "bimuscular", "bin", "bin-tainer", "binangle", "binaral", _
        "binariants", "binaries", "binarism", "binarite", "binary", "binary-condition", "binary-decimal", "binate", "binational", "binaural", _
        "binauricular", "bind", "binder", "bindery", "binding", "bindle", "bindlestiff", "bindweed", "bine", "bineutron", _
        "binfall", "binge", "binghi", "bingle", "bingo", "bingy", "binnacle", "binnocular", "binocle", "binocular", _
        "binoculars", "binodal", "binode", "binomial", "binominal", "binormal", "binotic", "binovular", "binucleation", "binucleolate", _
        "bio-aeration", "bio-autography", "bio-availability", "bio-ecology", "bio-electricity", "bio-engineering", "bio-filter", "bio-indicator", "bio-mathematics", "bio-occlusion", _
        "bio-osmosis", "bio-osmotic", "bio-oxidation", "bio-parent", "bio-robot", "bio-surf", "bioacoustics", "bioaeration", "bioassay", "bioastronautics", _
        "bioastrophysics", "biocapsule", "biocatalyzer", "biocenology", "biocenotic", "biochemical", "biochemist", "biochemistry", "biochip", "bioclean", _
        "bioclimatic", "bioclimatology", "biocommuniaction", "biocommunication", "biocomputer", "biocosmonautics", "biocybernetics", "biocycle", "biocytoculture", "biodegradable", _
        "biodegradation", "biodialysate", "biodynamics", "bioecology", "bioeconomice", "bioelectricity", "bioelectrode", "bioelectronics", "bioelement", "bioenergy", _
        "bioengineering", "biofeedback", "biofiltration", "bioflocculation", "biogechemical", "biogen", "biogenesis", "biogenetic", "biogenous", "biogensis", _
        "biogeochemistry", "biogeography", "biognosis", "biographer", "biographical", "biographies", "biographizing", "biography", "biohelminth", "biohydraulic", _
        "bioinstrument", "bioinstrumentation", "biolith", "biological", "biologism", "biologist", "biology", "bioluminescence", "biolytic", "biomagnetism", _
        "biomas", "biomass", "biomathematics", "biome", "biomechanics", "biometeorology", "biometer", "biometrician", "biometrics", "biometrika", _
        "biometry", "biomolecules", "biomorphic", "biomotor", "biomutation", "bionics", "bionomic", "bionomics", "bionomy", "biontic", _
        "biopatch", "biophagous", "biophotometer", "biophthorous", "biophylactic", "biophysics", "bioplasm", "bioplasmic", "bioplasminogen", "bioplast", _
        "bioplastic", "biopoculture", "biopolymer", "biopotential", "bioprecipitation", "bioproductivity", "biopropellant", "biopsy", "bioptic", "bioreactor", _
        "biorgan", "biorhythm", "biorthogonal", "biorthogonalization", "biorthonormalization", "biosatellite", "bioscience", "bioscope", "bioscopy", "biosensor", _
        "biospectrometry", "biosphere", "biostaistics", "biostatics", "biostatistics", "biosynthesis", "biota", "biotechnology", "biotelemetry", "biotelescanner", _
        "biotic", "biotics", "biotin", "biotite", "biotoxication", "biotransformation", "biotron", "biotronics", "biotropism", "biotype", _
        "biotypology", "biovular", "biowar", "bipack", "bipalmate", "biparasitic", "biparous", "biparted", "bipartisan", "bipartisanship", _
        "bipartite", "bipartition", "biparty", "bipass", "biped", "biperforate", "bipetalous", "biphasic", "biphenyl", "biphone", _
        "bipinnate", "biplane", "biplate", "biplexer", "biplumbic", "bipod", "bipolar", "bipolarity", "bipotassic", "bipotential", _
        "biprism", "biproduct", "bipropellant", "bipunctate", "bipupillate", "bipyramid", "biquadratic", "biquarterly", "biquartz", "biquaternion", _
        "biquinary", "birabhadrasana", "biracial", "birational", "birch", "birchen", "bird", "bird's-eye", "bird's-foot", "bird's-nesting", _
        "bird-eyed", "bird-impact-proofed", "bird-proofed", "bird-watcher", "bird-watching", "birdbath", "birdbrain", "birdcall", "birdcap", "birddog", _
        "birder", "birdfarm", "birdhouse", "birdie", "birdlime", "birdman", "birdnesting", "birds", "birdseed", "birdwoman", _
        "birdy", "birectangular", "birefringence", "biregular", "bireme", "biretta", "biro", "birotation", "birretum", "birth", _
        "birth-control-pill", "birthday", "birthessness", "birthmark", "birthplace", "birthrate", "birthright", "births", "birthstone", "bisacromial", _
        "bisaxillary", "biscuit", "biscuits", "bise", "bisecant", "bisect", "bisecting", "bisection", "bisector", "bisectrix", _
        "bisegment", "biseptate", "biserial", "bisexual", "bisexuality", "bisferious", "bishop", "bisk", "Bismillah", "bismuth", _
        "bismuthate", "bismuthotartate", "bismuthous", "bisolvon", "bison", "bisphenoid", "bispinor", "biss-off", "bissextile", "bistable", _
        "bistate", "bistellate", "bistephanic", "bister", "bistort", "bistoury", "bistriate", "bistro", "bisulcate", "bisulfate", _
        "bisulfid", "bisulfide", "bisulphate", "bisuphate", "bisymmetric", "bisymmetry", "bisynchronous", "bit", "bit,flag", "bit,guard", _
        "bit,information", "bit,sign", "bit,stop", "bit-bender", "bit-level", "bit-map", "bit-pattern", "bit-telephone", "bit-time", "bitartrate", _
        "bitaryl", "bitch", "bite", "bitelephone", "bitellos", "bitensor", "biter", "bithiodine", "biting", "bitmap", _
        "bitopology", "bitrochanteric", "bitrope", "bitropic", "bits", "bits-per-period", "bitt", "bitten", "bitter", "bitter-bark", _
        "bitter-cup", "bitter-ender", "bitterly", "bittern", "bitterness", "bittersweet", "bitty", "bitumen", "bitumen-impregnated", "bituminise", _
        "bituminize", "bituminous", "bitwise", "biuniform", "biunigue", "biunivocal", "biurate", "bivacancy", "bivalence", "bivalent", _
        "bivalve", "bivariant", "bivariants", "bivariate", "bivector", "biventer", "bivittate", "bivouac", "biweekly", "bixbite", _
        "biyearly", "bizarre", "bizarrerie", "bizet", "bizincic", "bizonal", "Bizonia", "bizygomatic", "blaaching", "blab", _
        "blabber", "blabbermouth", "black", "black-and-blue", "black-and-white", "black-band", "black-eyed", "black-faced", "black-listed", "black-market", _
        "black-marketeer", "black-out", "black-plating", "black-skinned", "black-tie", "black-tracker", "blackable-out", "blackamoor", "blackball", "blackbee", _
        "blackberry", "blackbird", "blackboard", "blackbody", "blackcoat", "blackcock", "blackcurrant", "blackdamp", "blacken", "blackface", _
        "blackfish", "blackguard", "blackhead", "blackheads", "blackhearted", "blacking", "blackish", "blackjack", "blackland", "blacklead", _
        "blackleg", "blacklist", "blackly", "blackmail", "blackmailee", "blackmailer", "blackmailing", "blackmarket", "blackmarketeer", "blackness", _
        "blackout", "blackquarter", "blacks", "blacksheep", "blackshirt", "blacksmith", "blacksnake", "blackspot", "blacktop", "bladder", _
        "bladderwort", "bladdery", "blade", "bladebone", "blading", "blaeberry", "blah", "blain", "blamable", "blame", _
        "blamed", "blameful", "blameless", "blameworthy", "blanch", "blanchind", "blanching", "blancmanger", "bland", "blandeting", _
        "blandish", "blank", "blank-off", "blankbook", "blankening", "blanker", "blanket", "blanketing", "blankety-blank", "blanking", _
        "blanknote", "blanquette", "blare", "blarney", "blaspheme", "blasphemous", "blasphemy", "blast", "blast-furnace", "blast-hardened", _
        "blast-heating", "blast-off", "blast-pipe", "blast-proof", "blastard", "blastation", "blasted", "blastema", "blastemic", "blaster", _
        "blasticidin", "blasticle", "blasting", "blastmycin", "blastochyle", "blastocoelic", "blastocyte", "blastoderm", "blastomogenic", "blastomogenous", _
        "blastophyly", "blastopore", "blastostroma", "blastproof", "blastula", "blastular", "blastulation", "blat", "blatancy", "blatant", _
        "blather", "blatherskite", "blaze", "blazer", "blazing", "blazon", "blazonment", "blazonry", "bleach", "bleacher", _
        "bleacherite", "bleachers", "bleachery", "bleaching", "bleak", "blear", "blear-eyed", "bleary", "bleat", "bleb", _
        "blebby", "bleded", "bleder", "bleed", "bleed-door", "bleed-off", "bleed-through", "bleeder", "bleeding", "bleep", _
        "bleharoptosis", "blemish", "blench", "blend", "blende", "blender", "blending", "blennocele", "blennophthalmia", "blennorrhagic", _
        "blennostatic", "blenny", "blepharism", "blepharitis", "blepharophryplasty", "blepharoplasty", "blepharoptosis", "blepharospasm", "blepharospath", "bless", _
        "blessed", "blessedness", "blessing", "bletting", "blight", "blighter", "blimey", "blimp", "blind", "blindage", _
        "blinder", "blindfold", "blinding", "blindly", "blindman", "blindness", "blinds", "blindstory", "blindworm", "blink", _
        "blinkard", "BLINKER", "blinker", "blinkers", "blinking", "blintz", "blintze", "blip", "blirty", "bliss", _
        "blissful", "blister", "blister-pack", "blisterfoot", "blithe", "blithering", "blithesome", "blitzbug", "blitzee", "blitzkrieg", _
        "blizzard", "bloat", "bloated", "bloater", "blob", "blobber-lipped", "bloc", "blocage", "blocdkade", "block", _
        "block,order", "block,output", "block,table", "block,variable", "block-diagram", "block-head", "block-line", "block-mark", "block-print", "block-resection", _
        "block-system", "block-to-block", "blockade", "blockade-runner", "blockader", "blockaderunner", "blockage", "blockbuster", "blocker", "blockette", _
        "blockhead", "blockhouse", "blocking", "blockish", "blockman", "blocks", "blockship", "blocky", "bloke", "blond", _
        "blonde", "blood", "blood-feud", "blood-red", "blood-vessel", "bloodbath", "bloodcurdling", "blooded", "bloodguilt", "bloodguilty", _
        "bloodhound", "bloodily", "bloodless", "bloodletting", "bloodline", "bloodmobile", "bloodmoney", "bloodroot", "bloodshed", "bloodshot", _
        "bloodstain", "bloodstained", "bloodstock", "bloodstone", "bloodsucker", "bloodthirstiness", "bloodthirsty", "bloodworm", "bloody", "blooey", _
        "blooie", "bloom", "bloomer", "bloomers", "bloomery", "blooming", "bloomy", "bloop", "blooper", "blossom", _
        "blossomy", "blot", "blotch", "blotchy", "blotter", "blotto", "blouse", "blousette", "blow", "blow-by", _
        "blow-by-blow", "blow-cock", "blow-down", "blow-hole", "blow-in", "blow-job", "blow-off", "blow-out", "blow-ty", "blow-up", _
        "blowback", "blowball", "blowdown", "blower", "blower-cooled", "blowerman", "blowfly", "blowgun", "blowhard", "blowhole", _
        "blowing", "blowing-current", "blowing-down", "blowing-in", "blowing-up", "blowlamp", "blowmobile", "blowoff", "blowout", "blowpipe", _
        "blowtorch", "blowup", "blowy", "blowzed", "blubber", "bludgeno", "bludgeon", "bludger", "blue", "blue-black", _
        "blue-blooded", "blue-coat", "blue-collar", "blue-collarite", "blue-eyed", "blue-finished", "blue-gray", "blue-green", "blue-jacket", "blue-john", _
        "blue-pencil", "blue-peter", "blue-print", "blue-ribbon", "blue-sky", "blue-suiter", "blue-violet", "Bluebeard", "bluebell", "blueberry", _
        "bluebird", "bluebonnet", "bluebottle", "bluecoat", "bluecomb", "bluefish", "bluegrass", "blueish", "blueish-gray", "blueish-green", _
        "blueish-violet", "blueish-while", "bluejacket", "blueness", "bluenose", "bluepoint", "bluepring", "blueprint", "blueprinter", "blueprinting", _
        "bluesman", "bluestocking", "bluestone", "bluet", "bluetongue", "bluff", "bluffly", "bluffness", "bluing", "bluish", _
        "bluish-gray", "bluish-green", "bluish-violet", "bluish-while", "blunder", "blunderbuss", "blunderer", "blundering", "blunge", "blunt", _
        "bluntly", "bluntness", "blur", "blurb", "blurbist", "blurred", "blurring", "blurry", "blurt", "blush", _
        "blusher", "blushingly", "bluster", "blustering", "boa", "Boanerges", "boar", "board", "Board", "board-chute", _
        "board-foot", "board-out", "board;chessboard", "boarded", "boarder", "boarders", "boarding", "boardroom", "boardwalk", "boarhound", _
        "boarish", "boart", "boast", "boaster", "boastful", "boastfulness", "boasting", "boat", "boat-belly", "boatage", _
        "boatbill", "boatbuilder", "boater", "boatfull", "boathook", "boathouse", "boating", "boatload", "boatman", "boatplane", _
        "boatrace", "boatrope", "boatswain", "boattail", "boatwright", "Bob", "bobber", "bobbery", "bobbin", "bobbinet", _
        "bobbing", "bobbish", "bobble", "Bobby", "bobby", "bobby-soxer", "bobbysoxer", "bobcat", "bobily", "bobsled", _
        "bobstay", "bobtail", "bobwhite", "bock", "bode", "bodeful", "bodement", "bodgie", "Bodhidharma", "bodhimandala", _
        "bodhisattva", "Bodhisattva", "bodhisatva", "bodice", "bodiless", "bodily", "boding", "bodkin", "body", "body-centred", _
        "body-checking", "body-guard", "body-making", "body-turn", "bodybuilder", "bodyguard", "bodywork", "boehmite", "Boeing", "Boer", _
        "boff", "boffin", "boffo", "bog", "bog-plant", "bogeyman", "bogging-down", "boggle", "boggy", "bogle", _
        "bogtrotter", "bogus", "bogwood", "bogy", "bohea", "Bohemia", "Bohemian", "bohunk", "boil", "boil-off", _
        "boiled", "boiler", "boiler-plate", "boiler-room", "boilermaker", "boilerman", "boilerplate", "boiling", "boisterous", "bolckade", _
        "bold", "bold-face", "bold-faced", "bold-up", "boldface", "boldfacing", "boldly", "boldness", "bole", "bolection", _
        "bolero", "bolide", "bolivar", "bolivarite", "Bolivia", "boliviano", "boll", "bollard", "bollwom", "bolo", _
        "bolograph", "bolometer", "bolshevik", "Bolshevik", "Bolsheviks", "Bolshevism", "Bolshevist", "Bolshevistic", "Bolshevize", "bolster", _
        "bolt", "bolt-head", "bolt-hole", "bolter", "bolting", "boltwood", "bolus", "bomb", "bomb-aimer", "bomb-aiming", _
        "bomb-battered", "bomb-carrying", "bomb-pocked", "bomb-resistant", "bomb-shell", "bombable", "bombard", "bombardier", "bombardier-gunner", "bombardier-navigator"}

        ' This call comes after both assignments, so when SetEngData_7 runs, EngData_11 and
        ' EngData_12 already hold the arrays built above. Moving the call earlier would let that
        ' code see the previous contents of these arrays instead. The call is nested rather than
        ' sequenced by a caller, so it adds a stack frame. Control returns here only after
        ' SetEngData_7 has finished, and this Sub then ends with nothing further to do.
        SetEngData_7()

    End Sub

End Module

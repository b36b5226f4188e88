''' <summary>
''' This module holds one step of the numbered English word-list loaders. Its only job is to fill
''' two blocks and then pass control to the next step.
''' </summary>
Partial Module Module15
    ''' <summary>
    ''' Takes no arguments and returns nothing. Its effects are the two array assignments and the
    ''' chained call. Calling it alone is never a partial load, because it always goes on to run
    ''' SetEngData_15 and whatever that step calls in turn.
    ''' </summary>
    Public Sub SetEngData_14()
        ' Each word is stored as a String in an Object array, so code that reads EngData_27 gets
        ' Object elements and must convert them to String. The words follow alphabetical order
        ' without regard to case: "Dominican" sits between "dominical" and "dominie", not ahead of
        ' every lowercase word, and "Dow-Jones" comes before "dowager" because '-' sorts before
        ' 'a'. Keep new words in that order. Spelling variants are separate entries, such as
        ' "dumb-bell" and "dumbbell". Entries like "downward〔s〕" include their bracket characters,
        ' so an exact match must type those same characters.
        EngData_27 = New Object() {"Dom", "domain", "domanial", "domarcation", "dombra", "dome", "domestic", _
           "domestically", "domesticate", "domestication", "domesticity", "domeykite", _
           "domicile", "domiciliary", "domiciliate", "domiciliation", "domicilium", _
           "domicilliary", "dominance", "dominancy", "dominant", "dominate", "dominated", _
           "dominating", "domination", "dominations", "dominator", "domineer", "domineering", _
           "dominical", "Dominican", "dominie", "dominion", "dominium", "domino", "dominoes", _
           "domiphen", "don", "don't", "Dona", "donah", "donate", "donatio", _
           "donation", "donative", "donator", "done", "donee", "donga", "donjon", "donkey", _
           "donnish", "donor", "donorion", "donut", "doodad", "doodie", "doodle", "doodlebug", _
           "doohickey", "doolie", "dooliely", "doom", "doomage", "doomsday", "doopper", "door", _
           "door-bucket", "door-frame", "door-god", "door-keeper", "door-to-door", "doorbell", _
           "doorcase", "dooreay", "doorframe", "doorjamb", "doorkeeper", "doorknob", "doorman", _
           "doormat", "doornail", "doorplate", "doorpost", "doorrbell", "doorsill", "doorstep", _
           "doorstone", "doorstop", "doorvision", "doorway", "dooryard", "dopaminergic", "dopant", _
           "dopants", "dope", "dopester", "dopey", "doping", "dopplometer", "dorado", "dorm", _
           "dorman", "dormancy", "dormant", "dormer", "dormitory", "dormouse", "dormy", "dorp", _
           "dorsal", "dorsen", "Dorsetshire", "dorsicommisure", "dorsiflexion", "dorsiscapular", _
           "dorso-anterior", "dorsolumbar", "dorsomedian", "dorsomesial", "dorsoposterior", _
           "dorsoradial", "dorsoscapular", "dorsothoracic", "dorsoulnar", "dory", "dos", "dosage", _
           "dose", "dose-response", "dosifilm", "dosimeter", "dosimetry", "doss", "dossal", _
           "dosseret", "dossier", "dost", "dot", "dot-and-dash", "dot-convention", "dot-cycle", _
           "dot-matrix", "dotage", "dotard", "dotation", "dote", "doth", "doting", "dotted", _
           "dottel", "dottle", "dotty", "double", "double-acting", "double-address", _
           "double-barrel", "double-barrelled", "double-base", "double-booking", "double-bus", _
           "double-channel", "double-circuit", "double-click", "double-cone", "double-crosser", _
           "double-deal", "double-dealer", "double-deck", "double-decked", "double-decker", _
           "double-delta", "double-density", "double-dictionary", "double-ended", "double-entry", _
           "double-fed", "double-flow", "double-focusing", "double-header", "double-humped", _
           "double-jointed", "double-line", "double-norm", "double-periodic", "double-pipe", _
           "double-pole", "double-precision", "double-seater", "double-service", _
           "double-side-band", "double-stage", "double-stop", "double-tongue", "double-tongued", _
           "double-tracked", "double-turn", "double-valued", "double-valuedness", "double-valve", _
           "double-word", "doublekick", "doubles", "doublet", "doublethink", "doubleword", _
           "doubling", "doubling-fed", "doubly", "doubly-connected", "doubt", "doubtful", _
           "doubting", "doubtless", "doubtlessly", "douce", "douceur", "douche", _
           "douches", "dough", "doughboy", "doughface", "doughnut", "doughnuts", _
           "doughtily", "doughty", "doughy", "douglascele", "doundry", "doupion", _
           "dour", "douse", "dove", "dove-colour", "dove-eyed", "dove-tail", "dove-tailer", _
           "dovecot", "dovecote", "doves", "dovetail", "dovish", "Dow-Jones", "dowager", "dowdily", _
           "dowdy", "dowel", "dower", "dowieism", "dowmetal", "down", "down-and-locked", _
           "down-dranght", "down-draught", "down-ladder", "down-lead", "down-load", _
           "down-market", "down-plenum", "down-run", "down-slope", "down-stream", _
           "down-stroke", "down-swing", "down-thrust", "down-tick", "down-time", "down-to-earth", _
           "down-town", "down-trend", "down-turn", "downbeat", "downcast", "downcomer", _
           "downconversion", "downcrossings", "downdraft", "downer", "downfall", "downfallen", _
           "downgrade", "downgrowth", "downhaul", "downhearted", "downhill", "downing", _
           "downlead", "download", "downpayment", "downplay", "downpour", "downrange", "downright", _
           "downscale", "downshifting", "downsizing", "downstage", "downstair", "downstairs", _
           "downstate", "downstream", "downsun", "downthrow", "downtickdownplay", "downtime", _
           "downtown", "downtrod", "downward", "downward-fired", "downward〔s〕", "downwash", _
           "downwind", "downy", "dowry", "dowse", "dowser", "dowsing", "doxepin", "doxogenic", _
           "doxology", "doxy", "doydrama", "doyen", "doze", "dozen", "dozens", "dozenth", "dozy", _
           "dpascnl", "dpi", "Dr", "dr.", "drab", "drabb", "drabble", "Draco", "draegerman", _
           "draff", "draft", "draft-age", "draftage", "draftee", "drafter", "drafting", "draftman", _
           "draftsman", "drafty", "drag", "drag-anchor", "drag-cup", "drag-link", "dragee", _
           "dragger", "dragging", "draggle", "draggle-tail", "dragline", "dragnet", "dragoman", _
           "dragomite", "dragon", "dragonfly", "dragonite", "dragrope", "drain", "drainage", "drainer", _
           "draining", "drainpipe", "drake", "drakling", "dram", "drama", "dramatic", _
           "dramatically", "dramatics", "dramatism", "dramatist", "dramatization", "dramatize", _
           "dramaturgic", "dramaturgy", "dramshop", "draninage", "drape", "draper", "draper's", _
           "draperies", "drapery", "drastic", "drastically", "drastics", "drat", "draught", "draughtboard", _
           "draughtsman", "drauhghts", "Dravidian", "dravite", "draw", "draw-bridge", _
           "draw-latches", "draw-off", "draw-shave", "draw-thru", "draw-tongs", "draw-tube", _
           "drawability", "drawback", "drawbacks", "drawbar", "drawbench", "drawbridge", _
           "drawcard", "drawdown", "drawee", "drawer", "drawhook", "drawing", "drawings", "drawknife", "drawl", "drawlingly", _
           "drawn-work", "drawnwork", "drawshave", "drawstring", "dray", "drayage", "drayman", _
           "dread", "dreadful", "dreadnaught", "dreadnought", "dream", "dreamboat", "dreamer", _
           "dreamily", "dreamland", "dreamless", "dreamworld", "dreamy", "drearily", _
           "dreariness", "dreary", "drecco", "dredge", "dredger", "dredging", "dree", "dreg", _
           "dreggy", "drench", "drencher", "drenching", "Dresden", "dress", "dress-sword", _
           "dressage", "dresser", "dressing", "dressmaker", "dressmaker's", "dressmaking", _
           "dressy", "drey", "drib", "dribble", "dribble-screen", "dribbler", "dribbleware", _
           "dried", "drier", "drier-filter", "drift", "drift-anchor", "drift-down", "drift-wood", _
           "driftage", "drifter", "drifter-trawler", "drifting", "drifting-management", _
           "driftnet", "driftwood", "drill", "driller", "drillhole", "drilling", "drillmaster", _
           "drills", "drink", "drinkable", "drinkables", "drinker", "drinking", "drinks", "drip", "drip-drop", _
           "drip-dry", "drip-proof", "drip-tight", "Dripolator", "dripping", "drippy", "dripstone", _
           "driptile", "drive", "drive-down", "drive-in", "drivel", "driven", "driver", "driveway", _
           "driving", "drizzle", "drizzly", "drofenite", "droggy", "drogher", "drogue", "droit", _
           "droll", "drollery", "drolly", "drologue", "drome", "dromedary", "dromostanolone", _
           "dromotropic", "dromotropism", "drone", "drool", "droop", "droopy", "drop", _
           "drop-burette", "drop-dead half", "drop-float", "drop-forge", "drop-hammer", _
           "drop-in", "drop-off", "drop-out", "drop-pod", "drop-shot", "drop-shoulder", _
           "drop-test", "dropacism", "droperidol", "dropine", "dropkick", "droplet", "droplight", _
           "dropmaster", "dropout", "droppable", "droppage", "dropped", "dropper", "dropping", "droppings", "dropsical", _
           "dropsonde", "dropsounding", "dropsy", "droshky", "drosometer", "drosophila", "dross", _
           "drossy", "drought", "drought-resistance", "droughty", "drouhty", "droupie", "droutht", _
           "drover", "drowing", "drown", "drowne", "drowning", "drowse", "drowsily", _
           "drowsiness", "drowsy", "drualumin", "drub", "drubbing", "drudge", "drudgery", "drug", _
           "drug-dependent", "drug-fast", "drug-fastness", "drug-goods", "drugget", "druggist", _
           "drughead", "drugstore", "Druid", "druidic", "druidical", "druidism", "drukenness", "drum", _
           "drum-head", "drum-tower", "drum-wound", "drumbeat", "drumbeater", "drumbeating", _
           "drumfire", "drumhead", "drumlin", "drummer", "drumstick", "drumsticks", "drunk", _
           "drunkard", "drunken", "drunkenness", "drunkometer", "drupaceous", "drupe", "drupel", _
           "drupelet", "Druse", "drusen", "dry", "dry-bones", "dry-bulb", "dry-clean", "dry-cleaner's", _
           "dry-cleaning", "dry-cure", "dry-dock", "dry-exchange", "dry-farm", "dry-furit", _
           "dry-ice", "dry-insulation", "dry-nurse", "dry-out", "dry-shod", "dry-state", "dryad", _
           "dryasdust", "drydocking", "dryer", "drying", "dryish", "drylage", "drylot", "dryly", _
           "dryness", "drysalter", "dss", "dtl", "duad", "dual", "dual-boundary", "dual-channel", _
           "dual-detector", "dual-feed", "dual-formula", "dual-meter", "dual-purpose", "dual-thrust", _
           "dualism", "dualist", "dualistic", "duality", "dualization", "dualize", "duallog", _
           "dually", "duation", "dub", "dubbin", "dubbing", "dubiety", "dubious", "dubitable", _
           "dubitante", "dubitation", "duble-size", "Dublin", "ducal", "ducat", _
           "duchess", "duchy", "duck", "duck-cramming", "duck-pond", "duckbill", "duckboards", "ducker", _
           "ducking", "ducking-stool", "duckling", _
           "ducktail", "duckweed", "ducky", "duct", "ductile", "ductilimeter", "ductility", "ductless", _
           "ductor", "ductule", "dud", "dude", "dudgeon", "duductilimetry", "due", "due-in", _
           "due-out", "duel", "dueling", "duelist", "duelling", "duellist", "duenna", _
           "duet", "duettist", "duetto", "duffel", "duffer", "duffle", "dugong", "dugout", _
           "duke", "dukedom", "dukeling", "dukeship", "dukkha", "dulcet", "dulciana", "dulcify", _
           "dulcimer", "dulcin", "Dulcinea", "dulcite", "dulcitol", "dulcose", _
           "dull", "dull-looking", "dull-witted", "dullard", "dullish", "dullness", "dully", "dulness", _
           "dulse", "duly", "dum-craft", "Duma", "dumb", "dumb-bell", "dumbbell", "dumbly", _
           "dumbness", "dumbwaiter", "dumdum", "dumfound", "dummy", "dumontite", "dumortierite", _
           "dump", "dumper", "dumping", "dumpish", "dumpling", "dumpy", "dun", "dunage", _
           "dunce", _
           "dunderhead", _
           "dune", "dung", "dung-cart", "dung-fork", "dungaree", "dungeon", "dunghill", "dungy", _
           "Dunhuarng", "duniwassal", "dunk", "dunker", "Dunkirk", "dunnage", "dunnite", "dunny", _
           "dunt", "duo", "duo-diode", "duo-trio", "duodecimal", "duodecimo", "duodenal", _
           "duodenary", "duodenitis", "duodenocolic", "duodenogastric", "duodenohepatic", _
           "duodenoplasty", "duodenum", "duograph", "duologue", "duopoly", "duopsony", "duorail", _
           "dupable", "dupe", "dupery", "duple", "duples", "duplet", "duplex", "duplexer", _
           "duplicate", "duplicating", "duplication", "duplicator", "duplicature", "duplicity", _
           "durability", "durable", "durableness", "durably", "durabolin", "durain", "duralumin", _
           "duramen", "durance", "durante", "duraplasty", "duration", "durative", "duratoin", "duress", _
           "duresse", "duressor", "Durham", "durian", "during", "duriron", "durn", "durometer", _
           "durra", "dusk", "duskara-carya", "duskily", "duskiness", "dusky", "dust", "dust-borne", _
           "dust-brand", "dust-collector", "dust-colour", "dust-cover", "dust-devil", _
           "dust-fast", "dust-fired", "dust-free", "dust-precipitator", "dust-proof", "dust-storm", _
           "dust-tight", "dustbin", "dustcoat", "duster", "dusting", "dustman", "dustoff", "dustpan", _
           "dustup", "dusty", "Dutch", "dutch", "duteous", "dutiable", "duties", "dutiful", _
           "Dutoitspan", "duty", "duty-bound", "duty-cycle", "duty-free", "duty-paid", "dutymen", _
           "duumvirate", "duv", "duvet", "dwarf", "dwarfish", "dwarfism", "dwell", "dweller", "dwelling", _
           "dwindle", _
           "dyad", "dyadic", "dyakisdodecahedron", "dyaster", "dyclone", "dye", "dye-house", _
           "dye-uptake", "dye-works", "dyed-in-the-wool", "dyeing", "dyer", "dyestain", "dyestuff", _
           "dying", "dying-out", "dynactinometer", "dynaforming", "dynagraph", "dynalysor", _
           "dynameter", "dynamic", "dynamical", "dynamically", "dynamicizer", "dynamics", "dynamimeter", _
           "dynamism", "dynamite", "dynamiter", "dynamo", "dynamo-electric", "dynamoelectric", "dynamogenic", _
           "dynamometer", "dynamometry", "dynamomotor", "dynamoneure", "dynamopathic", "dynamotor", _
           "dynast", "dynastic", "dynasty", "dynatron", "dynaturtle", "dyne", "Dynel", "dynemeter", _
           "dynode", "dysaponotocy", "dysaptation", "dysbarism", "dysbolism", "dyschiric", _
           "dyschrea", "dyschroa", "dyschroia", "dyschronous", "dyscorticism", "dyscrinism", "dysdiadochokinetic", _
           "dysendocrinism", "dysenteric", "dysentery", "dysepulotic", "dysergastic", "dysetery", _
           "dysfunction", "dysgenic", "dysgenitalism", "dysglandular", "dysgnathic", "dysgonic", _
           "dysgrammatism", "dyshormonic", "dyshormonism", "dyshypophysism", "dysimmunity", _
           "dysinsulinism", "dyskinesia", "dyskinetic", "dyslexia", "dyslogistic", "dysluite", _
           "dysmasesis", "dysmassesis", "dysmatesis", "dysmaturity", "dysmenorrhea", "dysmenorrhoea", _
           "dysmicrobialism", "dysmnesic", "dysmorphism", "dysontogenetic", "dysovarism", _
           "dysoxidation", "dysoxidative"}
        ' This block carries on exactly where EngData_27 stops. EngData_27 ends with
        ' "dysoxidative" and this one begins with "dysoxidizable", so together the two cover one
        ' unbroken run from "Dom" to "elusion" with no overlap. If words move from one block to
        ' the other, keep that seam in order and don't leave a word in both. As with the block
        ' above, the assignment replaces any earlier array and does not append to it. Some entries
        ' differ only by case, such as "Earth" and "earth", or "Easter" and "easter". Both
        ' spellings are really present, so a match that ignores case finds two entries for one
        ' typed word. The block also holds forms with periods, such as "E.&.O.E.", "e.g." and
        ' "E.P.N.S.". In ordinal order these sort just after "e-mail", because '-' comes before
        ' '.', and just before "eacesdropping". That is why they sit at the head of the "e" words
        ' and not among the "ep" words.
        EngData_28 = New Object() {"dysoxidizable", "dyspancreatism", "dysparathyroidism", "dyspareunia", "dyspepsia", _
           "dyspepsy", "dyspeptic", "dyspermatism", "dysphagia", "dysphasia", "dysphonia", _
           "dysphoretic", "dysphoric", "dyspigmentation", "dyspinealism", "dyspituitarism", "dyspnea", _
           "dyspneic", "dyspnoeic", "dyspoietic", "dysprosium", "dysraphism", "dyssymboly", _
           "dyssymmetry", "dyssystole", "dystherapeutic", "dystonic", "dystrophia", "dystrophic", _
           "dystrophy", "dystropic", "dystuffs", "dysulotous", "dysuria", "dysuric", "e-mail", _
           "E.&.O.E.", "e.g.", "E.P.", "E.P.B.M.", "E.P.C.", "E.P.N.S.", "E.P.W.M.", "eacesdropping", _
           "each", "eadquarters", "eager", "eagerly", "eagle", "eagle-eyed", "eaglet", "eaglewood", _
           "eagre", "ear", "ear-bash", "ear-catcher", "ear-drum", "ear-mark", "ear-minded", "ear-pick", _
           "ear-piercing", "ear-wax", "ear-witness", "earache", "earcups", "eardrop", "eardrum", _
           "eared", "earflap", "earful", "earing", "earl", "earlap", "earldom", "earless", _
           "earlier", "earliest", "earliness", "earlobe", "early", "early-maturing", "early-warning", _
           "earmark", "earmarking", "earmuff", "earn", "earner", "earnest", "earnestly", _
           "earnestness", "earning", "earnings", "earphone", "earphones", "earpick", "earpiece", "earplug", _
           "earring", "earrings", "earshot", "earsplitting", "Earth", "earth", "earth-free", "earth-shaking", _
           "earth-shielded", "earth-tide", "earth-to-satellite", "earth-wire", "earth-worm", "earthborn", _
           "earthbound", "earthcrust", "earthen", "earthenware", "earthlight", "earthliness", "earthling", "earthly", _
           "earthmover", "earthnut", "earthquake", "earthquake-proof", "earthrise", "earthshaking", _
           "earthshine", "earthward", "earthwork", "earthworks", "earthworm", "earthy", "earwax", "ease", _
           "easeful", "easel", "easement", "easier", "easiest", "easily", "easiness", "easing", _
           "east", "east-northeast", "east-southeast", "east-west", "eastbound", "Easter", "easter", _
           "easterling", "easterly", "eastern", "easternize", "easternmost", "Eastertide", "easting", _
           "eastward", "eastwardly", "eastwards", "eastwood", "easy", "easy-care", "easy-does-it", "easy-flo", _
           "easy-going", "easy-to-use", "easygoing", "eat", "eatable", "eater", "eatery", _
           "eau-de-cologne", "eave", "eaves", "eavesdrop", "eavesdropper", "eavesdropping", "ebb", "ebb-tide", _
           "ebcdic", "ebonation", "ebonite", "ebonize", "ebony", "ebracteate", "ebranlement", "ebriection", "ebriety", _
           "ebullience", "ebulliency", "ebullient", "ebullition", "eburnation", "eburneous", "ecaille", "ecaudate", "ecbolic", _
           "eccemtricity", "eccentric", "eccentrically", "eccentricity", "ecchymosis", "ecchymotic", _
           "ecclesia", "Ecclesiastes", "ecclesiastic", "ecclesiastical", "ecclesiasticism", "ecclesiologist", _
           "ecclesiology", "ecconomy", "eccoprotic", "eccoprotica", "eccorthatic", "eccritic", "ecdemic", _
           "ecderonic", "ecdysis", "ecent-driven", "ecesis", "echappe", "echelette", "echelon", _
           "echeloning", "echelonment", "echidna", "echinate", "echinoderm", "echinodermata", _
           "echinulate", "echinus", "echo", "echo-bearing", "echo-box", "echo-image", "echo-pulse", _
           "echo-sounder", "echoencephalography", "echogram", "echoic", "echolocate", "echolocating", "echolocation", _
           "echomatism", "echometer", "echometry", "echomotism", "echoplex", "eciliter", "eclampsia", _
           "eclampsism", "eclamptic", "eclamptism", "eclectic", "eclectically", "eclecticism", _
           "eclegam", "eclegma", "ecleigma", "eclipse", "eclipsia", "eclipsing", "ecliptic", "eclogite", _
           "eclogue", "eco-activist", "eco-species", "eco-technique", "ecoalimental", "ecocatastrophe", _
           "ecocide", "ecocrisis", "ecofreak", "ecogeographic", "ecogeography", "ecological", _
           "ecologist", "ecology", "ecometabolic", "econometric", "econometrician", "econometrics", _
           "econometry", "economic", "economical", "economically", "economics", "economise", _
           "economism", "economist", "economization", "economize", "economizer", "economy", "ecosite", _
           "ecosphere", "ecostate", "ecosys", "ecosystem", "ecosystem-type", "ecotglobular", "ecotone", _
           "ecotope", "ecotype", "ecouvillonage", "ecover", "ecphractic", "ecphylactic", "ecrasement", _
           "ecsomatic", "ecstacy", "ecstaltic", "ecstasize", "ecstasy", "ecstatic", "ecstatically", _
           "ectatic", "ectillotic", "ection", "ecto-antigen", "ectobatic", "ectoblast", "ectocnemial", _
           "ectocondyle", "ectocranial", "ectoderm", "ectogenic", "ectogenous", "ectomorphic", _
           "ectonuclear", "ectoparasite", "ectophylaxination", "ectopic", "ectoplasm", "ectopocystic", _
           "ectorganism", "ectosite", "ectotrochanter", "ectrathoracic", "ectrodactyly", "ectrogenic", _
           "ectromelic", "ectropic", "ectropion", "ectropionize", "ectropodism", "ectrosyndactyly", _
           "ectrotic", "ectruder", "ectylotic", "ectype", "Ecuador", "Ecuadorian", "ecumenic", _
           "ecumenical", "ecytpic", "eczema", "eczematization", "eczematous", "eczemogenous", _
           "edacious", "edacity", "edcrement", "Edda", "eddy", "eddy-resistance", "eddyism", "edema", _
           "edematogenic", "edematoscheocele", "edematous", "edemazation", "Eden", "eden", "edentate", _
           "edentation", "edestan", "edge", "edge-decorating", "edge-lighted", "edge-notched", _
           "edgeways", "edgewise", "edgily", "edging", "edgy", "edi", "edibility", "edible", "edict", _
           "edicta", "edification", "edifice", "edify", "edifying", "edinite", "Edison", "edisonite", _
           "edit", "edit-directed", "editing", "edition", _
           "editor", "editor-in-chief", "editorial", "editorial'we'", "editorship", "editress", _
           "Edomites", "edubureaucrat", "educability", "educable", "educate", "educated", _
           "educated-unemployed", "education", "educational", "educationalist", "educationally", _
           "educationist", "educative", "educator", "educe", "educible", "educrat", "educt", "eduction", _
           "eductor", "edulcorate", "edulcoration", "edwardite", "eel", "eelgrass", "eeling", _
           "eelpout", "eelspear", "eelworm", "eely", "eeprom", "eerie", "eeriness", "eery", _
           "eestoppage", "efface", "effacement", "effect", "effective", "effectively", "effectiveness", _
           "effectives", "effector", "effects", "effectual", "effectuate", "effectuation", "effeminacy", _
           "effeminate", "effemination", "effendi", "efferent", "efferential", "effervesce", _
           "effervescence", "effervescency", "effervescent", "effete", "efffusion", "efficacious", _
           "efficacy", "efficiency", "efficient", "effigy", "efflax", "effleurage", "effloresce", _
           "efflorescence", "efflorescent", "effluence", "effluent", "effluvial", "effluvium", _
           "efflux", "effluxion", "effort", "effortless", "effortlessly", "effractor", "effracture", _
           "effrontery", "effulgence", "effulgent", "effumability", "effuse", "effusion", "effusive", _
           "eft", "eftsoon", "ega", "egad", "egalitarian", "egalitarianism", "egeran", "egertic", _
           "egestion", "egg", "egg-boiler", "egg-chamber", "egg-flip", "egg-insulator", "egg-laying", _
           "egg-pair", "egg-shape", "egg-shaped", "egg-shell", "egg-spoon", "egg-whisk", _
           "egg-white-injury", "eggar", "eggbeater", "eggcup", "egged", "egger", "egghead", _
           "eggnog", "eggplant", "eggshell", "eglantine", "ego", "ego-dystonic", "ego-involvement", _
           "ego-trip", "egocentric", "egocentrism", "egoism", "egoist", "egoistic", "egoistical", _
           "egoistically", "egomania", "egosyntonic", "egotism", "egotist", "egotistic", "egotistical", _
           "egregious", "egress", "egression", "egret", "egrisee", "Egypt", "Egyptian", "Egyptologist", _
           "Egyptology", "eh", "ehtylgasoline", "eiconometer", "eider", "eiderdown", "eidetic", _
           "eidogen", "eidograph", "eidolon", "eidoptometry", "eigendifferential", _
           "eigendistribution", "eigenelement", "eigenellipse", "eigenfrequency", "eigenfunction", _
           "eigenfunctional", "eigenmatrix", "eigenpolynomial", "eigenspace", "eigenstates", _
           "eigenvalue", "eigenvector", "eigenvetor", "eigenvibration", "eight", "eight-in-line", _
           "eight-level", "eight-place", "eight-ten", "eight-tenths", "eighteen", "eighteenmo", _
           "eighteenth", "eighteenthly", "eightfold", "eighth", "eighth-finals", "eighthly", _
           "eightieth", "eightscore", "eightsome", "eighty", "eikonal", "eikonic", "Einstein", _
           "einsteinium", "eirenicon", "eisa", "eisenzucker", "eisodic", "eisteddfod", "either", _
           "either-or", "either..or", "either..or..", "ejaculate", "ejaculation", "ejaculator", _
           "ejaculatory", "eject", "ejecta", "ejectable", "ejectee", "ejecting", "ejection", "ejective", "ejectment", _
           "ejector", "ejuration", "ekanite", "eke", "ekistical", "ekistics", "elaborate", "elaboration", "elaborative", _
           "elaborator", "elaeolite", "elaeometer", "elaiometer", "eland", "elapid", "elapse", _
           "elasmobranch", "elasmothere", "elastance", "elastic", "elastic-sides", "elastica", _
           "elasticity", "elasticizer", "elastin", "elastivity", "elasto-plasticity", "elastometer", "elastometry", _
           "elastoplast", "elastoplastics", "elastopolymer", "elastotype", "elastrodynamics", "elate", _
           "elated", "elater", "elaterite", "elaterometer", "elation", "elavation", "Elbe", "elbow", "elbow-joint", _
           "elbowing", "elbowroom", "elcoplasty", "eld", "eldder", "elder", "elderberry", "eldercare", "elderliness", "elderly", _
           "elders", "eldership", "eldest", "eldoradoite", "eldritch", "eleatic", "elecampane", _
           "elect", "electable", "election", "electioneer", "electioneerer", "elective", "elector", "electoral", "electorate", _
           "electorn", "Electra", "electress", "electret", "electric", "electric-discharge", _
           "electric-electric", "electrical", "electrically-deiced", "electrically-fired", _
           "electrician", "electricity", "electrifiable", "electrification", "electrify", "electrize", _
           "electro", "electro-", "electro-acoustic", "electro-acoustics", "electro-adsorption", _
           "electro-affinity", "electro-analysis", "electro-chemistry", "electro-conductivity", _
           "electro-constant", "electro-coppering", "electro-cutting", "electro-deionization", _
           "electro-deposition", "electro-dialysis", "electro-engraving", "electro-equivalent", _
           "electro-etching", "electro-extraction", "electro-feeder", "electro-forming", _
           "electro-hardening", "electro-ionization", "electro-magnet", "electro-matic", _
           "electro-medication", "electro-metallurgy", "electro-negativity", "electro-optic", _
           "electro-optics", "electro-osmosis", "electro-refining", "electro-sensibility", _
           "electro-series", "electro-sleep", "electro-static", "electro-thermostat", "electro-welding", _
           "electro-winning", "electroacoustics", "electroanalysis", "electroaugmentation", _
           "electrobath", "electrocapillarity", "electrocardiogram", "electrocardiology", _
           "electrocautery", "electrochemical", "electrochemistry", "electrocision", _
           "electrocoagulation", "electroconductivity", "electrocute", "electrocution", _
           "electrode", "electrodeposit", "electrodeposition", "electrodesiccation", "electrodialysis", _
           "electrodialyzer", "electrodynamic", "electrodynamics", "electrodynamometer", _
           "electroencephalogr", "electroengraving", "electrofax", "electroform", "electroforming", _
           "electrogoniometer", "electrograph", "electrographic", "electrographt", "electroizing", _
           "electrojet", "electrokinetic", "electrokinetics", "electrokymograph", "electrolier", _
           "electrolithotrity", "electrologist", "electroluminescence", "electrolyser", "electrolysis", _
           "electrolyte", "electrolytic", "electrolyze", "electrolyzer", "electromagnet", _
           "electromagnetic", "electromagnetics", "electromagnetism", "electromanometer", "electromassage", _
           "electrometallurgy", "electrometer", "electrometry", "electromigration", _
           "electromobile", "electromotance", "electromotive", "electromotor", "electromusic", _
           "electron", "electron-attachment", "electron-bombarded", "electron-coupling", _
           "electron-discharge", "electron-optic", "electron-optics", "electron-sensitive", _
           "electron-volt", "electronarcosis", "electronation", "electroncardioscop", "electronegative", _
           "electronegativity", "electronic", "electronic-grade", "electronic-like", _
           "electronic-raster", "electronically-clean", "electronics", "electronization", _
           "electronograph", "electronography", "electronuclear", "electrooptics", "electropathy", _
           "electrophoresis", "electrophorus", "electrophotography", "electrophysics", "electrophysiology", _
           "electroplate", "electroplating", "electropneumatic", "electropolar", "electropolishing", _
           "electropositive", "electroprobe", "electropsychrometer", "electropult", "electropuncture", _
           "electropyrometer", "electroradiography", "electrorepulsion", "electroresection", _
           "electroscission", "electroscope", "electroshock", "electrostatic", "electrostatics", _
           "electrostatiction", "electrostriction", "electrosurgery", "electrotechnics", "electrothanasize", _
           "electrotherapeutist", "electrotherapy", "electrothermal", "electrothermic", "electrotimer", _
           "electrotome", "electrotonic", "electrotonus", "electrotropism", "electrotype", "electrovalence", _
           "electrovection", "electroversion", "electrowining", "electrum", "electuary", "eleemosynary", _
           "elegance", "elegancy", "elegannce", "elegant", "elegantly", "elegiac", "elegist", "elegit", "elegize", _
           "elegy", "elekron", "elektron", "elemanometer", "element", "element-free", "elemental", _
           "elementarily", "elementary", "elemi", "elemination", "elenchi", "elenchus", "elenctic", _
           "eleolite", "eleometer", "eleopten", "elephant", "elephantiasis", "elephantine", "elephatiasis", _
           "elerudder", "elescan", "eletricity", "eletroplate", "eletropolishing", "eletypist", "elevate", "elevated", _
           "elevating", "elevation", "elevator", "elevatory", "eleven", "eleven-punch", "elevenfold", _
           "eleventh", "elever", "elevon", "elf", "elfevident", "elfin", "elfin-wood", "elfinwood", _
           "elfish", "elfland", "elflock", "elicit", "elicitation", "elide", "elightenment", "eligibility", _
           "eligible", "eligibly", "elimimate", "eliminable", "eliminant", "eliminate", "elimination", _
           "eliminator", "elinguation", "elinvar", "eliquation", "elision", "elite", "elite-type", _
           "elitism", "elitist", "elixation", "elixir", "elixiviation", "Elizabeth", "elk", "elkhound", _
           "elkonal", "elkoplasty", "ell", "ellipse", "ellipsis", "ellipsograph", "ellipsoid", _
           "ellipsoidal", "ellipsometry", "elliptic-hyperbolic", "elliptic〔al〕", "elliptically", _
           "ellipticity", "elliptocytotic", "elliptograph", "ellsworthite", "elm", "elocution", _
           "elocutionary", "elocutionist", "eloign", "elongate", "elongation", "elope", "eloper", _
           "eloquence", "eloquent", "else", "elsewhere", "eluate", "elucidate", "elucidation", _
           "elucidative", "elucidator", "elucidatory", "elude", "elusion"}
        ' The call comes after both assignments, so the next step always runs with EngData_27 and
        ' EngData_28 already filled. If SetEngData_15 or a later step throws, these two arrays
        ' stay filled and the error passes up through this method to whoever started the chain.
        ' Each step calls the next from inside itself, so the call stack grows by one frame for
        ' every step until the last one returns.
        Call SetEngData_15()
    End Sub
End Module

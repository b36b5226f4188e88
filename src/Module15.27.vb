' Fills two module-level word lists with English words as part of a chain of setup routines: the
' one routine here builds the lists, each covering the next run of words, and then hands control
' to the following stage. Each list is an Object array whose elements are all string literals, so
' code reading them gets Object values and must treat them as strings. Entries include hyphenated
' compounds, prefixes ending in a hyphen, phrases with spaces, and words that differ only in
' letter case. The two lists carry on from one another: the first ends at "mycology" and the
' second starts at "mycophage".
Partial Module Module15
    ''' <summary>
    ''' Assigns EngData_53, then EngData_54, and only then calls SetEngData_28, so both lists are
    ''' set before the next stage runs. Every call allocates new arrays and replaces whatever those
    ''' fields referenced before, so a repeat call does not append to the lists; it rebuilds them
    ''' and runs the rest of the chain again.
    ''' </summary>
    Public Sub SetEngData_27()
        ' Sets EngData_53 to a new array running from "monthly" to "mycology". Forms that differ
        ' only in case, such as "moor" and "Moor" or "mosaic" and "Mosaic", are separate elements,
        ' so a case-insensitive search can match more than one entry. Entries are kept exactly as
        ' written, for example "multi-", "moving fields" and "Mr.", so a caller matching them must
        ' keep hyphens, spaces and full stops as written. Their relative order is kept only as
        ' this literal sets it, and the upper-case form comes second in some pairs and first in
        ' others, such as "Mummy" before "mummy".
        EngData_53 = New Object() {"monthly", "monthlys", "months", "monticle", "monticule", "montmorillonite", _
        "Montreal", "monty", "monument", "monumental", "monumentalize", "monumentally", _
        "monzonite", "moo", "mooch", "moocher", "mood", "moodily", "moodiness", _
        "moods", "moody", "moola", "moolvee", "moolvie", "moon", _
        "moon-blindness", "moon-craft", "moon-eyed", "moonbeam", "mooncake", "mooncalf", "mooneye", "moonfaced", _
        "moonfall", "moonfish", "moonflight", "moonflower", "moonish", "moonless", "moonlet", "moonlight", _
        "moonlighter", "moonlit", "moonman", "moonport", "moonquake", "moonrise", "moonscape", "moonscooper", _
        "moonshine", "moonshiner", "moonshiny", "moonship", "moonstone", "moonstruck", "moonwalk", "moonwalker", _
        "moonwatcher", "moony", "moor", "Moor", "moorage", "moorcock", "moorfowl", "moorhen", _
        "mooring", "moorings", "Moorish", "moorland", "moose", "moot", "mop", "mop-up", _
        "mope", "mopish", "moppet", "moraine", "moral", "morale", "moralisation", "moralise", _
        "moralism", "moralist", "moralistic", "moralists", "morality", "moralization", "moralize", "moralizing", _
        "morallion", "morally", "morals", "morament", "morass", "moratoria", "moratorial", "moratorium", _
        "moratory", "Moravia", "Moravian", "moray", "morbid", "morbidity", "morbidostatic", "morbific", _
        "morbifical", "morbigenous", "morbillous", "morcellation", "mordacious", "mordacity", "mordancy", "mordant", _
        "mordent", "more", "morel", "morendo", "moreover", "mores", "morganatic", "morganite", _
        "morgue", "moribund", "morion", "morioplasty", "Mormon", "mormorion", "morn", "morning", _
        "morningglory", "Moro", "Moroccan", "Morocco", "moron", "moronic", "moronism", "moronity", _
        "morose", "moroxite", "morpheme", "morpheum", "Morpheus", "morphia", "morphina", "morphine", _
        "morphing", "morphinic", "morphinism", "morphinist", "morphinistic", "morphinization", "morphinomania", "morphinomaniac", _
        "morphinometry", "morphiomania", "morphiomaniac", "morphiometry", "morphism", "morphogenetic", "morphogenotype", "morphologic", _
        "morphological", "morphologist", "morphology", "morphometry", "morphophyly", "morphosan", "morphotic", "morphotropism", _
        "morphotropy", "morray", "morrhuate", "morrow", "Morse", "morsel", "mortal", "mortality", _
        "mortar", "mortarboard", "mortgage", "mortgagee", "mortgager", "mortgagor", "mortice", "mortician", _
        "mortification", "mortify", "mortifying", "mortinatality", "mortise", "mortiser", "mortising", "mortmain", _
        "mortuary", "moruar", "morula", "morulation", "mosaic", "Mosaic", "mosaicist", "mosaics", _
        "Moscow", "Moses", "mosey", "Moslem", "mosque", "mosquito", "mosquito-craft", "mosquito-curtain", _
        "moss", "moss-grown", "moss-line", "mossback", "mossiness", "mossy", "most", "most-favored-nation", _
        "most-favoured-nation", "mostly", "mot", "motazomin", "mote", "motel", "moterway", "motet", _
        "moth", "moth-ball", "moth-eaten", "mothball", "mother", "mother-in-law", "mother-of-pearl", "mother-right", _
        "mother-to-be", "mother-tree", "mother-wort", "motherboard", "motherhood", "mothering", "motherland", "motherless", _
        "motherlike", "motherliness", "motherly", "mothicide", "mothy", "motif", "motile", "motility", _
        "motion", "motion-paper", "motionless", "motique", "motivate", "motivation", "motivational", "motivators", _
        "motive", "motiveless", "motives", "motivity", "motley", "motley-colored", "motoceptor", "motometer", _
        "motor", "motor-alternator", "motor-assisted", "motor-blower", "motor-boating", "motor-converter", "motor-cycling", "motor-drive", _
        "motor-driven", "motor-generator", "motor-lorry", "motor-man", "motor-operated", "motor-starter", "motorbicycle", "motorbike", _
        "motorcab", "motorcade", "motorcar", "motorcycle", "motorcycling", "motorcyclist", "motordrome", "motorfield", _
        "motorgraphic", "motorial", "motoricity", "motoring", "motorist", "motorization", "motorize", "motorized", _
        "motorman", "motormeter", "motorogerminative", "motorola", "motortruck", "motorway", "motroist", "motte", _
        "mottle", "mottled", "mottling", "motto", "mouch", "moufflon", "mouflon", "moulage", _
        "moulder", "moulding", "moulding-die", "moulin", "mound", "mount", "Mount", "mountain", _
        "mountaincraft", "mountaineer", "mountaineering", "mountainous", "mountainside", "mountaintop", "mountebank", "mounted", _
        "mountie", "mounting", "mourn", "mourner", "mournful", "mourning", "mouse", "mouser", _
        "mousetrap", "mousey", "mousiness", "mousse", "moustache", "moustachio", "mousy", "mouth", _
        "mouth-filling", "mouth-muffle", "mouth-to-mouth", "mouth-wash", "mouthbottle", "mouther", "mouthful", "mouthiness", _
        "mouthpiece", "mouthwash", "mouthwatering", "mouthy", "movability", "movable", "movably", "move", _
        "moveable", "movement", "movements", "mover", "moveto", "movie", "moviedom", "moviegoer", _
        "moviemaker", "movine", "moving", "moving fields", "moving-coil", "moving-target", "mow", "mower", _
        "mowing", "moxa", "moxibustion", "moxie", "Mozambique", "Mozart", "mozzarella", "mr", _
        "Mr", "Mr.", "mridanga", "mrs", "Mrs", "Mrs.", "Ms", "MS-DOS", _
        "msd", "mtbf", "mu-antenna", "mu-factor", "mu-meson", "mu-metron", "mu-operator", "mu-singular", _
        "much", "muciferous", "mucification", "mucigen", "mucigenous", "mucilage", "mucilaginous", "mucin", _
        "mucinogen", "mucinolytic", "mucinous", "muciparous", "mucivorous", "muck", "mucker", "muckle", _
        "muckrake", "muckraker", "muckworm", "mucky", "mucleus", "muco-pus", "mucocartilage", "mucocele", _
        "mucocutaneous", "mucofibrous", "mucolytic", "mucomembranous", "mucoriferous", "mucosa", "mucosanguineous", "mucosedative", _
        "mucoserous", "mucosity", "mucostatic", "mucous", "mucronate", "mucus", "mud", "mud-apron", _
        "mud-bath", "mud-guard", "mud-saw", "mudder", "muddily", "muddle", "muddle-headed", "muddled", _
        "muddleheaded", "muddler", "muddy", "mudfish", "mudflap", "mudguard", "mudroom", "mudrope", _
        "mudsill", "mudslinger", "mudslinging", "mudstone", "muezzin", "muff", "muff-coupling", "muff-joint", _
        "muffetee", "muffin", "muffing", "muffle", "muffler", "mufti", "mug", "mug-up", _
        "mugger", "mugget", "mugginess", "mugging", "muggins", "muggy", "mugshot", "mugwort", _
        "mugwump", "Mukden", "mukluk", "muladhdhin", "mulatto", "mulberry", "mulch", "mulct", _
        "muldem", "muldex", "mule", "muleta", "muleteer", "muley", "mulibyte", "muliebrity", _
        "mulier", "mulierty", "mulish", "mull", "mullah", "muller", "mullet", "mulley", _
        "mulligan", "mulligatawny", "mulligrubs", "mullion", "mullioned", "mullite", "mullock", "multanate", _
        "multangular", "multe-dimension", "multi-", "multi-access", "multi-address", "multi-analysis", "multi-angular", "multi-articular", _
        "multi-axis", "multi-channel", "multi-circular", "multi-color", "multi-compensator", "multi-crank", "multi-cyclone", "multi-cylinder", _
        "multi-direction", "multi-effective", "multi-exposure", "multi-fold", "multi-functional", "multi-harmonic", "multi-image", "multi-index", _
        "multi-infection", "multi-lateral", "multi-layer", "multi-leaving", "multi-lingual", "multi-load", "multi-meter", "multi-order", _
        "multi-orifice", "multi-part", "multi-partism", "multi-party", "multi-person", "multi-phase", "multi-plane", "multi-ply", _
        "multi-point", "multi-processor", "multi-product", "multi-programming", "multi-prot-memory", "multi-punching", "multi-purpose", "multi-range", _
        "multi-reel", "multi-region", "multi-resonant", "multi-rotation", "multi-scale", "multi-seater", "multi-slot", "multi-stage", _
        "multi-stagine", "multi-step", "multi-story", "multi-tasking", "multi-terminal", "multi-thead", "multi-threading", "multi-tool", _
        "multi-tubular", "multi-tude", "multi-use", "multi-user", "multi-value", "multi-vector", "multi-way", "multi-zone", _
        "multiaccess", "multiaddress", "multiallelic", "multianalysis", "multiangular", "multiaspect", "multibacillary", "multibus", _
        "multibyte", "multicapsular", "multicast", "multicellular", "multicellularity", "multicentricity", "multichannel", "multichip", _
        "multicollinearity", "multicolor", "multicolored", "multicolour", "multicommodity", "multicomponent", "multicontact", "multicostate", _
        "multicoupler", "multicurie", "multicutting", "multidecision", "multidentate", "multidigit", "multidigitate", "multidimensional", _
        "multidirectional", "multidisciplinary", "multidocumention", "multidrop", "multiemployer", "multifamilial", "multifarious", "multifariousness", _
        "multifee", "multifetation", "multifid", "multifilament", "multiflagellate", "multifoil", "multifold", "multiforecasting", _
        "multiform", "multiformity", "multiframe", "multifrequency", "multifunctions", "multiganglionic", "multiglandular", "multigraph", _
        "multigravida", "multihallucism", "multijob", "multijobbing", "multilane", "multilateral", "multilateralism", "multilauching", _
        "multilayer", "multilevel", "multiline", "multilinear", "multilingual", "multilingualism", "multilink", "multilinked", _
        "multilist", "multilobular", "multilocular", "multimarket", "multimastering", "multimedia", "multimillionaire", "multimodal", _
        "multimodality", "multimode", "multinational", "multinationalism", "multinationals", "multinomial", "multipack", "multipara", _
        "multiparity", "multiparous", "multipartial", "multipartite", "multiparty", "multipass", "multipath", "multiped", _
        "multipennate", "multiperfect", "multiperiodic", "multiphaseflow", "multiplan", "multiplanar", "multiplane", "multiple", _
        "multiple-cable", "multiple-cavity", "multiple-choice", "multiple-document", "multiple-ionized", "multiple-line", "multiple-loop", "multiple-order", _
        "multiple-plant", "multiple-plate", "multiple-plug", "multiple-point", "multiple-precision", "multiple-series", "multiple-stage", "multiple-taxation", _
        "multiple-track", "multiple-tuned", "multiple-valued", "multiple-ventilation", "multiplet", "multiplex", "multiplexer", "multiplexor", _
        "multipliable", "multiplicable", "multiplicand", "multiplicate", "multiplication", "multiplicative", "multiplicatively", "multiplicator", _
        "multiplicatrix", "multiplicity", "multiplier", "multiplier-detector", "multiply", "multiplying", "multipoint", "multipolar", _
        "multipolarity", "multipole", "multipriority", "multiprocessing", "multiprocessor", "multiprogramming", "multiprojective", "multiprority", _
        "multipurpose", "multiracial", "multireflector", "multiregion", "multirelation", "multirole", "multirotation", "multiscaler", _
        "multiseater", "multisectorial", "multisensitivity", "multisequencing", "multisession", "multistable", "multistage", "multistation", _
        "multistep", "multistudio", "multisync", "multisynthetic", "multisystem", "multitask", "multitasking", "multithread", _
        "multithreading", "multitrade", "multituberculate", "multitude", "multitudinous", "multiuser", "multivalence", "multivalency", _
        "multivalent", "multivalue", "multivalued", "multivaluedness", "multivalve", "multivariable", "multivariate", "multivelocity", _
        "multiversity", "multivertex", "multivibrator", "multiviewports", "multivitamin", "multivocal", "multiway", "multiwindow", _
        "mum", "mumble", "mumbling", "mumetal", "mummer", "mummery", "mummification", "mummify", _
        "Mummy", "mummy", "mump", "mumps", "munch", "Munchausen", "munchies", "mundane", _
        "munery", "mungo", "munich", "Munich", "municipal", "municipality", "municipalization", "municipalize", _
        "municipally", "municipium", "munificence", "munificent", "muniment", "munition", "munitioneer", "munitions", _
        "munity", "munnion", "muntenite", "muntin", "muonic", "muonium", "mural", "muralist", _
        "murder", "murderee", "murderer", "murderess", "murderous", "murdrum", "mure", "mureole", _
        "murex", "muriate", "muriatic", "murine", "murk", "murkier", "murkily", "murkiness", _
        "murky", "murmur", "murmurous", "murphy", "Murra", "murrain", "musavada-veramani", "muscarinism", _
        "muscat", "muscegenetic", "muscle", "muscle-bound", "muscleless", "muscleman", "muscles", "muscovado", _
        "muscovite", "Muscovite", "Muscovy", "muscular", "muscularity", "muscularize", "musculation", "musculature", _
        "musculo-aponeurotic", "musculo-elastic", "musculocutaneous", "musculodermic", "musculomembranous", "musculophrenic", "musculorachidian", "musculotegumentary", _
        "musculotendinous", "musculotonic", "musculotropic", "musculous", "muse", "Muse", "musecgenetic", "museful", _
        "museology", "musette", "museum", "mush", "mushily", "mushroom", "mushrooms", "mushy", _
        "music", "music-stand", "music-stool", "musical", "musicale", "musicality", "musicalization", "musicalize", _
        "musically", "musicassette", "musician", "musicogenic", "musicologist", "musicology", "musicomp", "musicotechnocrat", _
        "musicwriter", "musing", "musk", "musk-deer", "musk-ox", "muskeg", "muskellunge", "musket", _
        "musketeer", "musketoon", "musketry", "muskiness", "muskmelon", "muskrat", "muskwood", "musky", _
        "muslin", "musmelon", "musquash", "muss", "mussel", "mussily", "mussitation", "mussite", _
        "Mussolini", "mussy", "must", "mustache", "mustachio", "mustang", "mustard", "mustargen", _
        "muster", "muster-roll", "mustering", "musth", "mustiness", "mustract", "musty", "muta-rotation", _
        "mutability", "mutable", "mutacism", "mutagen", "mutagenic", "mutagenicity", "mutant", "mutate", _
        "mutation", "mutative", "mutch", "mute", "mutely", "muteness", "mutilate", "mutilation", _
        "mutilator", "mutineer", "muting", "mutinous", "mutiny", "mutiprocessor", "mutism", "mutt", _
        "mutter", "muttering", "mutton", "muttonchop", "muttonhead", "muttons", "muttony", "mutual", _
        "mutualism", "mutualist", "mutuality", "mutually", "muumuu", "muzhik", "muzjik", "muzz", _
        "muzzin", "muzzle", "muzzling", "muzzy", "my", "myalgia", "myall", "myasthenia", _
        "myasthenic", "mycelial", "mycelium", "mycetozoan", "mycocide", "mycologist", "mycology"}
        ' Sets EngData_54 to a new array that continues the word run. It starts at "mycophage" and
        ' ends at "news", running across the "n-" compounds such as "n-tuple" and the "neo-" and
        ' "neutron-" groups. It holds the same kinds of entries as the first list, including
        ' spaced phrases like "nand gate", forms that differ only in case such as "negro" and
        ' "Negro", and entries that contain the full-width brackets 〔 and 〕. As with EngData_53,
        ' the literal fixes the element order, and code that reads the array by index relies on
        ' that order.
        EngData_54 = New Object() {"mycophage", "mycoplasma", "mycoproteination", "mycoproteinization", "mycorrhiza", "mycosis", "mycotic", "mycotico-peptic", _
        "mycteric", "mydecamycin", "mydriasis", "mydriatic", "myelen", "myelencephalous", "myelic", "myelinic", _
        "myelinogenetic", "myelitic", "myelitis", "myelo-encephalic", "myeloarchitecture", "myeloblastic", "myelocele", "myelocoele", _
        "myelocystic", "myelocystocele", "myelocytic", "myelogenetic", "myelogenic", "myelogenous", "myelogonic", "myelogram", _
        "myelolytic", "myelomeningocele", "myelopathic", "myelophage", "myelotoxic", "myelotoxicity", "myenteric", "myleran", _
        "mylria-", "myo-architectonic", "myo-elastic", "myo-electric", "myo-epithelial", "myoblastic", "myocardia", "myocardism", _
        "myocarditic", "myocarditis", "myocardium", "myocele", "myoceptor", "myocinesimeter", "myoclonic", "myocoele", _
        "myoculator", "myodegeneration", "myodinesimeter", "myodiopter", "myodynamic", "myodynamometer", "myofascial", "myofibril", _
        "myofilament", "myogen", "myogenetic", "myogenic", "myogenous", "myoglobin", "myographic", "myographion", _
        "myoidism", "myokinetic", "myomatous", "myomertritis", "myometer", "myoneure", "myopathic", "myope", _
        "myophage", "myophagism", "myopia", "myopic", "myoplastic", "myoplasty", "myopolar", "myopsychic", _
        "myoreceptor", "myosalvarsan", "myoseism", "myosin", "myosinogen", "myosis", "myositic", "myosotis", _
        "myosthenic", "myosthenometer", "myosuture", "myotatic", "myotenontoplasty", "myothermic", "myotic", "myotility", _
        "myotonic", "myotonometer", "myotrophic", "myotropic", "myotubule", "myovascular", "myriad", "myriagram", _
        "myrialiter", "myriameter", "myriametre", "myriapod", "myrickite", "myringoplasty", "myringorupture", "myriorama", _
        "myristate", "myristication", "myrmecophyte", "myrmidon", "myrobalan", "myronate", "myrrh", "myrtle", _
        "myself", "mystagogic", "mystagogical", "mystagogue", "mystagogy", "mysterious", "mystery", "mystic", _
        "mystical", "mysticism", "mystification", "mystify", "mystique", "myth", "mythic", "mythicism", _
        "mythographer", "mythological", "mythologist", "mythologize", "mythology", "mythopeic", "mythoplasty", "mythos", _
        "mytilidae", "mytilite", "mytilotoxism", "myurous", "myxedema", "myxedematous", "myxoedema", "myxomatosis", _
        "myxomatous", "myxosarcomatous", "n-body", "n-chromatic", "n-colourable", "n-connected", "n-connection", "n-decision", _
        "n-dimension", "n-dimensional", "n-faced", "n-fold", "n-gonal", "n-hedral", "n-simple", "n-stage", _
        "n-th-order", "n-th-term", "n-transitive", "n-tupe", "n-tuple", "n-tupling", "n-value", "n-valued", _
        "N.Y.", "naats", "nab", "nabob", "nacelle", "nacre", "nacreous", "nacrescope", _
        "Naderism", "nadir", "naegite", "naftaian", "nag", "nagging", "nagite", "naifes", _
        "nail", "nail-biting", "nail-clippers", "nail-scissors", "nailcrete", "nailed", "nailer", "nailery", _
        "nailfile", "nailhead", "nailing", "nairatmya", "naissance", "naive", "naivete", "naked", _
        "nakedly", "nakedness", "namable", "namby-pamby", "name", "name-drop", "name-form", "name-plate", _
        "name-sake", "nameboard", "named", "nameless", "namely", "nameplate", "namer", "namesake", _
        "namium", "nand", "nand gate", "nanigation", "nanism", "nankeen", "nanking", "Nanking", _
        "nannie", "nano-", "nano-architecture", "nano〔-〕", "nanocephalous", "nanocircuit", "nanofarad", "nanoinstruction", _
        "nanoliter", "nanometer", "nanoprocessor", "nanoprogram", "nanoprogramming", "nanosecond", "nanostore", "nanous", _
        "naoratna", "nap", "Nap", "napalm", "nape", "naphazoline", "naphtha", "naphthalene", _
        "napier", "napkin", "Naples", "Napoleon", "Napoleonic", "napoleonite", "nappe", "napper", _
        "nappy", "naprapath", "napthalene", "Nara", "narc", "narceine", "narcism", "narcissism", _
        "narcissist", "narcissistic", "narcisssus", "narcoanalysis", "narcolan", "narcolepsy", "narcomatous", "narcosan", _
        "narcosis", "narcosuggestion", "narcosynthesis", "narcotic", "narcoticism", "narcotile", "narcotine", "narcotism", _
        "narcotize", "narcous", "nard", "nardil", "nares", "narghile", "nark", "narratage", _
        "narrate", "narrater", "narratio", "narration", "narrative", "narrator", "narrow", "narrow-beam", _
        "narrow-gage", "narrow-mindded", "narrow-minded", "narrowband", "narrowcast", "narrowly", "narrowness", "narthex", _
        "narwhale", "NASA", "nasal", "nasality", "nasalization", "nasalize", "nasally", "nascence", _
        "nascency", "nascent", "nasciturus", "naseous", "nasioalveolar", "nasiobregmatic", "nask", "nasobronchial", _
        "nasociliary", "nasocular", "nasolabial", "nasomanometer", "nasonnement", "nasosinusitis", "nasospinale", "nassak", _
        "naster", "nastily", "nastiness", "nasty", "natal", "natality", "natant", "natation", _
        "natatorial", "natatorium", "natatory", "nate-venna", "nates", "natimortality", "nation", "nation-state", _
        "national", "nationalisation", "nationalise", "nationalism", "nationalist", "nationalistic", "nationality", "nationalization", _
        "nationalize", "nationalizing", "nationally", "nationals", "nationhood", "nationwide", "native", "native-born", _
        "nativeborn", "natively", "nativism", "nativist", "nativity", "natrium", "natriuretic", "natrolite", _
        "natron", "natter", "natterjack", "nattily", "nattiness", "natty", "natuary", "natural", _
        "natural-born", "naturalia", "naturalisation", "naturalise", "naturalism", "naturalist", "naturalistic", "naturalists", _
        "naturality", "naturalization", "naturalize", "naturally", "naturalness", "nature", "nature-nurture", "naturopath", _
        "naturopathic", "naught", "naughty", "nausea", "nauseate", "nauseating", "nauseous", "nautch", _
        "nautical", "nautilus", "nautophone", "naval", "navasana", "nave", "navel", "navette", _
        "navicert", "navicular", "navigability", "navigable", "navigate", "navigating", "navigation", "navigational", _
        "navigator", "navvy", "navy", "navy-blue", "naxium", "nay", "nays", "naysay", _
        "naysayer", "Nazarene", "Nazareth", "Nazarite", "Nazi", "Nazification", "Nazify", "Naziism", _
        "Nazis", "Nazism", "NBC", "nc", "ne", "ne'er-do-well", "Neanderthal", "neap", _
        "neapticle", "near", "near-by", "near-ciritical", "near-commercial", "near-commericial", "near-compromise", "near-crisis", _
        "near-critical", "near-earth", "near-field", "near-infraed", "near-money", "near-monopoly", "near-peace", "near-prompt", _
        "near-ring", "near-shore", "near-sighted", "near-space", "near-telepathic", "near-thermal", "near-universal", "nearby", _
        "Nearctic", "nearer", "nearest", "nearly", "nearness", "nearshore", "nearside", "nearsighted", _
        "nearsightedness", "neat", "neat-handed", "neaten", "neatly", "neatness", "neb", "nebbish", _
        "Nebraska", "Nebuchadnezzar", "nebula", "nebular", "nebulization", "nebulize", "nebulizer", "nebulosity", _
        "nebulous", "necessaries", "necessarily", "necessary", "necessitarian", "necessitate", "necessities", "necessitous", _
        "necessity", "neck", "neckband", "neckcloth", "neckerchief", "necking", "necking-down", "necklace", _
        "necklet", "neckline", "neckpiece", "necktie", "neckwear", "necrobiotic", "necrologic", "necrologist", _
        "necrology", "necromancer", "necromancy", "necromantic", "necrometer", "necroparasite", "necrophagous", "necrophilia", _
        "necrophilism", "necrophilous", "necropsy", "necropyoculture", "necrosadism", "necroscopy", "necrosis", "necrotic", _
        "nectar", "nectarean", "nectareous", "nectarine", "nectary", "neddy", "nedicine", "need", _
        "needful", "neediness", "needle", "Needle-stone", "needlebath", "needleholder", "needless", "needling", _
        "needls", "needments", "needy", "negate", "negated", "negation", "negative", "negative-going", _
        "negatively", "negativeresponse", "negativism", "negativist", "negativity", "negator", "negatoron", "negatory", _
        "negatron", "negentropy", "neghbourhood", "neghbourship", "neglect", "neglected", "neglectful", "negligee", _
        "negligence", "negligent", "negligentia", "negligible", "negotiability", "negotiable", "negotiant", "negotiate", _
        "negotiating", "negotiation", "negotiations", "negotiator", "Negress", "Negrillo", "negro", "Negro", _
        "negrohead", "Negroid", "negrophilism", "negrophobe", "negrophobia", "negus", "Negus", "neigh", _
        "neighbo〔u〕r", "neighbo〔u〕rhood", "neighbo〔u〕ring", "neighbor", "neighborhood", "neighboring", "neighbors", "neighbour", _
        "neighbourhood", "neither", "neither..nor..", "nek", "nekton", "nelavan", "neliac", "nelogism", _
        "nelson", "nemathelminth", "nemathelminthes", "nematization", "nematode", "nematologist", "nemertean", "nemertinea", _
        "Nemesis", "neo-abiogenesis", "neo-bimetallism", "neo-cameralism", "neo-classicism", "neo-colonialism", "neo-colonialismy", "neo-computing", _
        "neo-darwinism", "Neo-Darwinism", "neo-folklorism", "Neo-Hellenism", "neo-hippocratism", "neo-impressionism", "Neo-Kantian", "Neo-Lamarckism", _
        "neo-Latin", "neo-liberalism", "neo-mercantilist", "neo-plasticism", "Neo-Platonic", "Neo-romanticism", "neo-sachichkeit", "neoantigen", _
        "neoantimosan", "neoblastic", "neocategory", "Neocene", "neocinchophen", "neoclassic", "neoclassicism", "neocolonialism", _
        "neocortex", "neodymium", "neofascism", "neofascist", "neofield", "neoformation", "neoformative", "neogenetic", _
        "neohymen", "neoimperialism", "neokinetic", "neolasmocide", "neolith", "neolithic", "neologism", "neologist", _
        "neologize", "neology", "neomorphism", "neomycin", "neon", "neonate", "neophilia", "neophilism", _
        "neophyte", "neoplasm", "neoplastigenic", "neoplasty", "neoprene", "neoring", "neosalvarsan", "Neosalvarsan", _
        "neostibosan", "neoteric", "Neotropical", "Neozoic", "Nepal", "Nepalese", "Nepali", "nepenthe", _
        "nepenthes", "nepenthic", "nephalism", "nepheline", "nephelometer", "nephelometry", "nephew", "nephology", _
        "nephoscope", "nephralgic", "nephrectomize", "nephrectomy", "nephric", "nephrism", "nephrite", "nephritic", _
        "nephritis", "nephritoid", "nephrocele", "nephrocolic", "nephrogastric", "nephrogenous", "nephroid", "nephrolith", _
        "nephrolithiasis", "nephrolithic", "nephrolithotomy", "nephrologist", "nephrolytic", "nephromegaly", "nephropathic", "nephropoietic", _
        "nephropyeloplasty", "nephrosclerosis", "nephrosclerotic", "nephrotic", "nephrotoxic", "nephrotoxicity", "nephrotropic", "nephrydrotic", _
        "Nepoleon", "nepotic", "nepotism", "nepotist", "neptune", "Neptune", "Neptunian", "Neptunist", _
        "neptunium", "nerd", "Nero", "neroli", "neruogenic", "nervate", "nervation", "nerve", _
        "nerve-racking", "nerveless", "nervily", "nervimotility", "nervimotion", "nervimotor", "nervimuscular", "nervine", _
        "nerviness", "nerving", "nervomuscular", "nervosism", "nervosity", "nervous", "nervously", "nervousness", _
        "nervure", "nervy", "nescience", "nescient", "nesistor", "ness", "Nesselrode", "nesslerization", _
        "nest", "nest-egg", "nest-epiphytes", "nested", "nesting", "nestle", "nestling", "Nestorianism", _
        "nestworking", "net", "net-assimilation", "net-export", "net-import", "net-increase", "netball", "nether", _
        "Netherlands", "nethermost", "netted", "netting", "nettle", "nettlesome", "netware", "network", _
        "network-in-dialing", "network-related", "netz-plane", "neural", "neural-net", "neuralgia", "neuralgic", "neuralization", _
        "neuramebimeter", "neurasthenia", "neurasthenic", "neuration", "neuratrophic", "neuraxial", "neurectasia", "neurectasis", _
        "neurectasy", "neurenergen", "neurenteric", "neurepithelial", "neurergic", "neuriatry", "neuricity", "neurilemma", _
        "neurility", "neurimotility", "neurimotor", "neuritic", "neuritis", "neuro-dermatitis", "neuro-electricity", "neuro-enteric", _
        "neuro-epithelial", "neuro-induction", "neuroanatomist", "neuroarthritism", "neurobion", "neurocele", "neuroceptor", "neurochemism", _
        "neurochemistry", "neurochondrite", "neurochondrous", "neurocladism", "neuroclonic", "neurocoele", "neurocranial", "neurocutaneous", _
        "neurodegenerative", "neurodermatitis", "neurodermite", "neurodynamic", "neurodynamics", "neurofibrillar", "neurofixation", "neuroganglion", _
        "neurogastric", "neurogen", "neurogenetic", "neurohormones", "neurohumeralism", "neurohumor", "neurohypnologist", "neuroinsular", _
        "neuroleptanalgesic", "neuroleptic", "neurolinguistics", "neurological", "neurologist", "neurology", "neurolytic", "neuromatous", _
        "neuromechanism", "neuromimetic", "neuromittor", "neuromuscular", "neuromyic", "neuron", "neurone", "neuronephric", _
        "neuronic", "neuronist", "neuronophage", "neuroparalytic", "neuropath", "neuropathic", "neuropathogenicity", "neuropathology", _
        "neuropathy", "neurophage", "neurophilic", "neurophysiology", "neuropil", "neuroplasmic", "neuroplasty", "neuropodion", _
        "neuropoison", "neuropotential", "neuropsychiatrist", "neuropsychiatry", "neuropsychic", "neuropyretic", "neuroregulation", "neurosecretion", _
        "neurosensory", "neurosis", "neurosism", "neurosplanchnic", "neurostearic", "neurosurgery", "neurosuture", "neurotendinous", _
        "neurotension", "neurothele", "neurotic", "neuroticism", "neurotigenic", "neurotization", "neurotonic", "neurotonogenic", _
        "neurotoxic", "neurotransmitter", "neurotropic", "neurovascular", "neurovegetative", "neurovoltometer", "neurulation", "neururgic", _
        "neuter", "neutral", "neutralise", "neutralism", "neutralist", "neutrality", "neutralization", "neutralize", _
        "neutralizer", "neutralizing", "neutrally", "neutretto", "neutrialize", "neutrino", "neutroclusion", "neutron", _
        "neutron-activated", "neutron-bombarded", "neutron-deficient", "neutron-fissionable", "neutron-flux", "neutron-irradiated", "neutron-magic", "neutron-sensitive", _
        "neutron-tight", "neutronics", "neutropism", "Nevada", "never", "never-ending", "never-failing", "never-married", _
        "never-never", "never-say-die", "never-was", "nevermore", "nevertheless", "new", "new-cream", "new-found", _
        "new-laid", "new-look", "new-made", "new-model", "new-rich", "new-style", "new-type", "new-world", _
        "newborn", "Newcastle", "newcome", "newcomer", "newel", "newfangled", "newfashioned", "newgrowth", _
        "newish", "newline", "newly", "newly-wed", "newlywed", "newlyweds", "newness", "news"}
        ' Passes control to the next routine in the chain only after both arrays are assigned.
        ' Moving this call above either assignment would let the next stage, and anything it
        ' calls, run while that field still holds its old value. Because this routine ends with
        ' the call, running it also runs every stage that SetEngData_28 goes on to call.
        SetEngData_28()
    End Sub
End Module

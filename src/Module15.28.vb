' Fills three string arrays with a block of English headwords that runs from "news-stand" to
' "ohmmeter", then passes control on to the next loader in the chain. SetEngData_28 is the only
' method here, and it does three things in a fixed order. It assigns EngData_55, then
' EngData_55_2, then EngData_56, and then calls SetEngData_29. The word list continues across the
' three arrays without a gap, so together they read as one run of entries that happens to be split
' into three pieces. The list is mostly alphabetical, and an entry may hold hyphens, spaces or
' punctuation rather than a single bare word.
Partial Module Module15
    ''' <summary>
    ''' Each time this runs, all three arrays are rebuilt. In VB every array literal creates a new
    ''' String array, so each assignment replaces the array object the field held before. Code that
    ''' kept a reference to an earlier array still sees that earlier array. The method takes no
    ''' input and returns nothing; its only effects are the three field assignments and the call to
    ''' SetEngData_29 at the end. Anyone calling this method therefore also runs that loader, after
    ''' these three arrays are set.
    ''' </summary>
    Public Sub SetEngData_28()
        ' Holds the first part of the run, from "news-stand" to "non-degeneracy". Each element is
        ' inferred as String because every item is a string literal. Upper and lowercase forms of
        ' a word sit side by side as separate elements, for example "newton" and "Newton", and
        ' "nile" and "Nile". Any lookup that must treat them as one word has to compare without
        ' case. Entries are not always single words: "nickel-cobalt-iron" holds hyphens and
        ' "no-man's-land" holds an apostrophe.
        EngData_55 = {
        "news-stand", "news-vendor", "newsagent", "newsbeat", _
      "newsboy", "newsbreak", "newsbrief", "newscast", "newscaster", "newscasting", _
      "newshawk", "newsless", "newsletter", "newsmaker", "newsmakers", "newsman", _
      "newsmonger", "newsnet", "newspaper", "newspaperman", "newspaperwoman", _
      "newsprint", "newsreader", "newsreel", "newsroom", "newssheet", "newsstand", _
      "newsweekly", "newsworthy", "newsy", "newt", "newton", "Newton", "Newtonian", _
      "next", "next-best", "next-day", "next-door", "next-record", "nexus", _
      "ney", "nib", "nibble", "nibbler", "nibbling", "Nibelungenlied", "niblick", _
      "Nicaragua", "nicarbing", _
      "niccolite", _
      "nice", "nice-looking", _
      "nice-smelling", "nicely", "nicety", _
      "niche", "nichrome", "nick", "Nick", "nickel", "nickel-cobalt-iron", _
      "nickelage", "nicker", "nickle", "nickname", _
      "nicks", _
      "niclosamide", "nicolayite", "nicolo", "nicotian", "nicotinamide", _
      "nicotine", "nicotinic", "nicotinism", "nictate", "nictitate", "nidation", _
      "nidificate", "nidification", "nidify", "nidus", "niece", "niello", _
      "Nietzschean", "niff", "niffer", _
      "nifty", "Niger", "Nigeria", _
      "nigerian", "Nigerian", "niggard", "niggardly", "nigger", _
      "nigger-heads", "niggerhead", "niggle", "niggling", "nigh", "night", _
      "night-blind", "night-blindness", "night-cellar", "night-light", _
      "night-soil", "night-song", "night-stool", "night-suit", _
      "night-television", "night-watch", "nightcap", "nightclothes", _
      "nightclub", "nightdress", "nightfall", "nightgown", "nighthawk", _
      "nightie", "nightingale", "nightjar", "nightlong", "nightly", _
      "nightman", "nightmare", "nightmarish", "nightrider", "nightshade", _
      "nightshirt", "nightside", "nightstick", "nightstool", "nightwalker", _
      "nightwear", "nightwork", "nighty", "nighty-night", _
      "nighy-blindness", "nigrescence", "nigrescent", "nigrify", "nigrine", _
      "nigritude", "nigrometer", "nihilism", "nihilist", "nihilistic", _
      "nihility", "nil", "nil-element", "nil-factor", "nil-group", _
      "nil-series", "niladic", "nilasa", "nile", "Nile", "nilion", _
      "Nilotic", "nilpotency", "nilpotent", "nilradical", "nilt", "nimble", _
      "nimblehanded", "nimbly", "nimbostratus", "nimbus", _
      "niminy-piminy", "nincompoop", _
      "nindlessness", _
      "nine", "nine-thirty", "ninefold", "ninepins", "nineteen", _
      "nineteenth", "ninetieth", "ninety", "ninety-nine", "Ninghsia", "ninny", _
      "ninth", "ninthly", "niobium", "nipper", "nippers", "nipping", _
      "nipple", "nippy", "nirabhasa", "nirvana", "nirvikalpa", "nistacin", _
      "nisus", "nit", "nit-pick", "niter", "nitra-lamp", "nitralloy", _
      "nitramon", "nitrate", "nitration", "nitric", "nitridation", "nitride", _
      "nitriding", "nitrification", "nitrifier", "nitrify", "nitrite", _
      "nitritoidism", "nitro-", "nitro-compound", "nitro-cyclohexane", _
      "nitrobacteria", "nitrobenzene", "nitrocellulose", "nitrochalk", _
      "nitroexplosive", "nitrogen", "nitrogenization", "nitrogenous", _
      "nitroglycerin", "nitroglycerine", "nitrohen", "nitrometer", _
      "nitrophosphate", "nitroso-compound", "nitroso-substitution", "nitrous", _
      "nitty", "nitty-gritty", "nitwit", "niveau", "nivenite", "nixie", "niyama", _
      "Nizam", _
      "no", "no-ball", "no-bil", "no-buy", "no-carry", _
      "no-charge", "no-compromise", "no-conection", "no-count", "no-fault", _
      "no-frill", "no-fuse", "no-go", "no-good", "no-hassel", "no-hassle", _
      "no-hitter", "no-iron", "no-knock", "no-leak", "no-leakage", "no-leakate", _
      "no-lines", "no-load", "no-man", "no-man's-land", "no-match", _
      "no-operation", "no-operational", "no-ops", "no-par", "no-raster", _
      "no-show", "no-spark", "no-string", "no-strings", "no-tillage", "no-trump", _
      "no-voltage", "no-wear", "nobady", "nobbies", "nobbily", "nobble", _
      "nobby", "Nobel", "Nobelist", "nobelium", "nobelprize", "nobiliary", _
      "nobility", "noble", "noble-minded", "nobleman", "nobleness", "noblewoman", _
      "nobly", "nobody", "nocardial", "nocent", "noci-association", _
      "noci-influence", "noci-perception", "nociception", "nociceptive", _
      "nociceptor", "nocifensor", "nocompetitive", "noctambulant", _
      "noctambulation", "noctambulic", "noctambulism", "noctilucent", _
      "noctivagant", "noctovision", "nocturn", "nocturnal", "nocturne", _
      "nocuity", "nocuous", "nod", "nodal", "noddie", "noddle", "noddy", "node", _
      "nodical", "nodose", "nodosity", "nodoular", "nodous", "nodular", _
      "nodulation", "nodule", "nodulose", "nodulous", "nodus", "noe-way", "Noel", _
      "noematachometer", "noematic", "noeprene", "noesis", "noetic", "noetics", _
      "nofault", "nog", "noggin", "nogging", "nohow", "noise", "noise-air-pollution", _
      "noise-free", "noise-margin", "noise-metallic", "noise-meter", _
      "noisekiller", "noiseless", "noiselessly", "noisemaker", "noiseproof", _
      "noisily", "noisiness", "noisy", "nol-pros", "nomad", "nomadic", _
      "nomadism", "nomenclature", "nominal", "nominalion", "nominalism", _
      "nominalist", "nominalistic", "nominally", "nominate", "nomination", _
      "nominatism", "nominatival", "nominative", "nominator", "nominee", "nomisma", _
      "nomocracy", "nomogram", "nomograph", "nomographic", "nomography", _
      "nomological", "nomology", "nomothetic", "nomothetical", _
      "nomotopic", "non", "non-", "non-absolutely", "non-absorbable", _
      "non-absorbent", "non-absorbing", "non-abstractive", "non-academic", _
      "non-acceptance", "non-acceptors", "non-access", "non-accptance", _
       "non-acidic", "non-activated", "non-active", "non-add", "non-additive", _
      "non-additivity", "non-adiabatic", "non-admission", _
      "non-affiliated", _
      "non-ageing", "non-agency", "non-aggression", "non-algebraic", _
      "non-aligned", "non-alignment", "non-alphanumeric", _
      "non-anticipating", "non-antigenic", "non-appearance", "non-arcing", _
      "non-arithmetic", "non-arrival", "non-assignable", "non-associative", _
      "non-asymptotic", "non-atomic", "non-attendance", "non-attomatic", _
      "non-avaible", "non-available", "non-bailable", "non-beneficiaries", _
      "non-binary", "non-biodegradability", "non-blocking", "non-book", _
      "non-breeding", "non-callable", "non-capacitive", "non-capitalistic", _
      "non-cashoutlays", "non-centered", "non-central", "non-claim", _
      "non-classical", "non-cofinal", "non-colinear", "non-collinear", _
      "non-combustible", "non-commissioned", "non-committal", _
      "non-committed", "non-commutative", "non-comparable", _
      "non-compatability", "non-completion", "non-compliance", _
      "non-concordantly", "non-concyclic", "non-condensing", "non-conducting", _
      "non-conductor", "non-conference", "non-conforming", "non-conformity", _
      "non-congestive", "non-congruent", "non-conjunction", "non-conservation", _
      "non-conservative", "non-consumption", "non-contact", "non-contentious", _
      "non-continuable", "non-continuity", "non-contraband", "non-contractual", _
      "non-contradiction", "non-convexing", "non-cooperative", "non-coplanar", _
      "non-corrodible", "non-corrosive", "non-countable", "non-crystalline", _
      "non-crystallizable", "non-cubic", "non-current", "non-custodial", _
      "non-cut", "non-cyclic", "non-decimal", "non-deductibility", _
      "non-deductive", "non-defective", "non-degemerate", "non-degeneracy"}
        ' Picks up exactly where EngData_55 stops: "non-degeneracy" is followed by
        ' "non-degenerate". Several lines in this literal, such as the one ending in
        ' "non-natural", have no trailing underscore. VB's implicit line continuation after a
        ' comma inside braces keeps them in the same array, so adding or removing "_" on those
        ' lines does not change the contents. The dense run of "non-" forms comes before the run
        ' of closed forms such as "nonabstainer", following the order in which the list is
        ' written.
        EngData_55_2 = {
        "non-degenerate", "non-degenerated", "non-degradable", _
      "non-delay", "non-delimiter", "non-delivery", "non-denumerable", _
      "non-derogatory", "non-destructive", "non-determinacy", _
      "non-deterministic", "non-developable", "non-development", "non-deviation", _
      "non-dimensional", "non-direction", "non-directional", "non-directive", _
      "non-disclosure", "non-discloure", "non-discrete", "non-discrimination", _
      "non-discriminatory", "non-disjunction", "non-displayfield", _
      "non-dissipative", "non-distributive", "non-document", "non-electric", _
      "non-electrolyte", "non-elementary", "non-embolic", "non-enumerable", _
      "non-equilateral", "non-equilibrium", "non-equity", "non-essential", _
      "non-Euclidean", "non-exceptional", "non-exclusive", "non-execution", _
      "non-existence", "non-exponential", "non-exportation", "non-faceted", _
      "non-factor", "non-feasance", "non-finite", "non-fission", _
      "non-flammable", "non-fortification", "non-fortuity", "non-freeze", _
      "non-freezing", "non-fulfillment", "non-fulfilment", "non-functional", _
      "non-fusibility", "non-fusible", "non-fusion", "non-glare", _
      "non-grounded", "non-hazardous", "non-hermetic", "non-homeomorphic", _
      "non-homing", "non-homogeneity", "non-homogeneous", "non-homologous", _
      "non-homotopic", "non-hydrocarbons", "non-hygroscopic", "non-ideal", _
      "non-identical", "non-ignitable", "non-ignition", "non-iguitable", _
      "non-implication", "non-importation", "non-indexed", "non-indictable", _
      "non-individual", "non-inductive", "non-infectious", _
      "non-inflammability", "non-inflammable", "non-inflammablity", _
      "non-inflammatory", "non-injurious", "non-instalment", "non-instrument", _
      "non-integral", "non-interacting", "non-interactive", "non-interference", _
      "non-interlace", "non-interlaced", "non-intersecting", "non-intervention", _
      "non-invert", "non-ionizing", "non-isentropic", "non-isometric", _
      "non-isosceles", "non-isotropic", "non-issuable", "non-jury", "non-lattice", _
      "non-legals", "non-lethal", "non-lien", "non-lieu", "non-linear", _
      "non-linearisotherm", "non-linearity", "non-liquid", "non-load", _
      "non-loaded", "non-local", "non-localized", "non-locking", _
      "non-logarithmic", "non-loss", "non-luminous", "non-magnetic", _
      "non-married", "non-meager", "non-mesage", "non-metal", "non-metallic", _
      "non-metals", "non-metering", "non-military", "non-minimum", "non-modular", _
      "non-motile", "non-motivation", "non-natural",
      "non-negative", "non-negativity", _
      "non-negotiable", "non-negotialbe", _
      "non-nil", "non-normal", "non-normality", "non-nuclear", "non-null", _
      "non-numeric", "non-numerical", "non-observance", "non-obstructive", _
      "non-occlusion", "non-official", "non-operation", "non-operative", _
      "non-orientable", "non-orthogonal", "non-oscillaton", "non-overlapping", _
      "non-overloading", "non-oxidizability", "non-oxidizable", _
      "non-parallel", "non-paralytic", "non-parasitic", "non-paritem", _
      "non-parous", "non-participating", "non-participation", "non-pathogenic", _
      "non-payment", "non-performance", "non-periodic", _
      "non-periodical", "non-periodicit", "non-physical", "non-polar", _
      "non-polarity", "non-polarizable", "non-polarized", "non-polishing", _
      "non-polluting", "non-porous",
      "non-positive", "non-predicative", "non-preemptive", _
      "non-pressurized", "non-print", "non-printable", "non-production", _
      "non-productive", "non-professional", "non-proliferation", "non-pros", _
      "non-prosecution", "non-radiable", "non-radiative", "non-radioactive", _
      "non-ramified", "non-random", "non-rational", "non-reactive", "non-read", _
      "non-real", "non-recognition", "non-recoures", "non-recourse", _
      "non-reflecting", "non-reflexive", "non-regular", "non-relative", _
      "non-relativistic", "non-removable", "non-remunerative", "non-renewal", _
      "non-repeated", "non-resident", "non-residue", "non-resistant", _
      "non-resonant", "non-responsbility", "non-response", "non-responsibility", _
      "non-restoring", "non-resurging", "non-retrospection", "non-return", _
      "non-return-to-zero", "non-reusable", "non-revenue", "non-reversibility", _
      "non-reversible", "non-rotating", "non-rotational", "non-ruting", _
      "non-sampling", "non-saturated", "non-schlicht", "non-selective", _
      "non-self-adjoint", "non-selfquenching", "non-semi-simple", _
      "non-separated", "non-septate", "non-shivering", "non-simply", _
      "non-sine-wave", "non-singularity", "non-sinusoidal", "non-skew", _
      "non-skid", "non-slip", "non-solvent", "non-sparking", "non-specific", _
      "non-speulative", "non-stable", "non-staining", "non-static", _
      "non-steady", "non-stick", "non-stop", "non-sturctural", "non-suit", _
      "non-summable", "non-support", "non-suppurative", "non-symmetric", _
      "non-symmetrical", "non-synchronizing", "non-synchronous", _
      "non-tangential", "non-technical", "non-tenure", "non-term", _
      "non-terminating", "non-time-delay", "non-toxic", "non-transferable", _
      "non-transit", "non-transitive", "non-transparency", "non-transparent", _
      "non-trivial", "non-tuberculous", "non-tunable", "non-turbulent", _
      "non-uniform", "non-uniformity", "non-union", "non-vacuous", "non-valid", _
      "non-vanishing", "non-variational", "non-viable", "non-vibrating", _
      "non-viscous", "non-volatile", "non-vortex", "non-waiver", _
      "non-wandering", "non-watertight", "non-weighted", "non-weldable", _
      "non-zero", "non-zero-divisor", "nonabstainer", "nonacceptance", _
      "nonactinic", "nonadaptive", "nonadditivity", "nonaddressable", _
      "nonadiabatic", "nonage", "nonagenarian", "nonagenary", "nonaggression", _
      "nonagon", "nonalcoholic", "nonaligned", "nonandry", "nonappearance", _
      "nonappellable", "nonary", "nonassessable", "nonattendance", _
      "nonautonomous", "nonaxisymmetric", "nonaxisymmetry", _
      "nonbasic", "nonbelligerency", "nonbelligerent", "nonbloc", "nonbook", _
      "nonbrowning", "noncash", "nonce", "noncellular", "noncentral", _
      "nonchalance", "nonchalant", "noncharacteristic", "nonclaim", "nonclosed", _
      "noncollegiate", "noncombatant", "noncommercial", "noncommissioned", _
      "noncommitment", "noncommittal", "noncommittalism", "noncommunist", _
      "noncompact", "noncompeting", "noncompetitive", "noncompletion", _
      "noncompliance", "nonconducting", "nonconductor", "nonconfidence", _
      "nonconfinement", "nonconformist", "nonconformity", "nonconjunction", _
      "noncontent", "noncontractible", "nonconvex", "noncooperation", _
      "noncooperative", "noncountable", "noncrime", "noncriminal", "noncrossed", _
      "noncryogenic", "noncubic", "nondegenerative", "nondelivery", _
      "nondense", "nondescript", "nondestructive", "nondesuspension", _
      "nondeterminism", "nondirectional", "nondisclosure", "nondiscrimination", _
      "nondisjunction", "nondurable", "nondurables", "none", "noneffective", _
      "noneffectives", "nonego", "nonentity", "nonessential", "nonesuch", "nonet", _
      "nonevent", "nonexistence", "nonexistent", "nonexpansive", "nonextractable", _
      "nonextradition", "nonfeasance", "nonfeasible", "nonferrous", "nonfiction", _
      "nonfinitely", "nonflammable", "nonfossil-fuel", "nonfulfillment", _
      "nonfulfilment", "nonfusible", "nonhemolytic", "nonholonomic", _
      "nonhomocentricity", "nonhomogeneity", "nonhuman", "nonidentical", _
      "nonillion", "nonimmigrant", "nonimportation", "nonimportration", _
      "noninformation", "noninhibitable", "noninstallment", "noninteractive", _
      "noninterference", "nonintervention", "noninventory", "noninvolvement", _
      "nonirradiated", "nonisothermality", "nonjoinder", "nonjuring", "nonjuror", _
      "nonlead", "nonleaded", "nonlegal", "nonlimit", "nonlinear", "nonlinearity", _
      "nonliving", "nonlocal", "nonlocking", "nonlogical", "nonluetic", _
      "nonmeasurable", "nonmember", "nonmerchandisc", "nonmetal", "nonmetallic", _
      "nonmigratory", "nonmoderator", "nonmoral", "nonnatural", "nonnegative", _
      "nonnegativity", "nonnormal", "nonnuclear", "nonnumerical", "nonnutritive", _
      "nono-operating", "nonofficial", "nononsense", "nonoploid", "nonordinary", _
      "nonorthogonality", "nonosecond", "nonowner", "nonparametric", _
      "nonpareil", "nonparticipating", "nonparticipation", _
      "nonpartisan", "nonpartizan", "nonparty", "nonpenetration", _
      "nonperformance", "nonperson", "nonplus", "nonpolitical",
      "nonpositive", _
      "nonprimitive", "nonprincipal", "nonprincipled", "nonprint", "nonprinting", _
      "nonproductive", "nonprofessional", "nonprofit", "nonproliferation", _
      "nonpropagating", "nonprosecution", "nonradiogenic", "nonrandom", _
      "nonrandomized", "nonrecurrent", "nonresidence", "nonresident", "nonresistance"}
        ' Continues the sequence from "nonresistant", the entry right after EngData_55_2's last
        ' item "nonresistance". It runs through the rest of "n" and into "o", ending at
        ' "ohmmeter". Some entries contain a space ("nor gate", "off-line equipment"), a comma and
        ' an exclamation mark ("oh,my!"), periods ("O.K.") or a currency sign ("NT$"). Code that
        ' splits on whitespace or punctuation before looking up these entries would fail to match
        ' them. Adding a word means placing it in this literal at its alphabetical position.
        EngData_56 = {
      "nonresistant", "nonrestrictive", "nonreusable", "nonsectarian", "nonsense", _
      "nonsensical", "nonseparable", "nonsequential", "nonsingular", "nonsingularity", _
      "nonsked", "nonskid", "nonsmoker", "nonspecial", "nonspecialist", "nonspecific", _
      "nonsquare", "nonstandard", "nonstarter", "nonstationary", "nonstoichiometry", _
      "nonstop", "nonsuit", "nonsupport", "nontariff", "nontechnical", "nonunion", _
      "nonupdatable", "nonuse", "nonuser", "nonvessel-operating", "nonviable", _
      "nonviolence", "nonviolent", "nonvisibility", "nonvolatile", "nonvoter", _
      "nonwhite", "nonworkdays", _
      "noodle", "noodles", "nook", _
      "noon", "noonday", "nooning", "noontide", _
      "noontime", "noose", "noosphere", "noothmopsychic", "Nootka", "nope", _
      "Nophak", "nor", "nor gate", "nor'wester", "noresponse", _
      "norethindrone", "Norfolk", "norland", _
      "norm", "norm-coercive", "norm-coerciveness", "norm-hours", _
      "norm-preserving", "norm-residue", "normability", "normal", "normalcy", _
      "normalisation", "normality", "normalizable", "normalization", "normalize", _
      "normalized", "normalizer", "normalizing", "normally", "Norman", _
      "Norman-French", "Normandy", "Normanesque", "Normanize", "normative", _
      "normed", "normergic", "normic", "normoblastic", "normochromic", _
      "normocrinic", _
      "normocytic", "normoglycemic", "normotension", _
      "normotensive", "normotonic", "normotopic", _
      "Norseland", "Norseman", _
      "north", "north-east", "north-northwest", "north-south", "north-west", _
      "northbound", "northeast", "northeaster", "northeastern", "northeastward", _
      "northeastwardly", _
      "northerly", "northern", "northing", "northland", _
      "Northman", "northward", "northwardly", "northwest", "northwestern", _
      "norway", "Norway", "Norwegian", "nos", "noscapine", "nose", "nose-count", _
      "nose-dive", "nose-thumbing", "noseband", "nosebleed", "nosed", "nosegay", _
      "noselite", "nosepiece", "noser", "noserag", "nosewarmer", "nosewheel", "nosh", _
      "noso-intoxication", "nosocomial", "nosogenic", "nosographer", "nosologic", _
      "nosology", "nosometry", "nosoparasite", "nosopoietic", "nosotoxic", _
      "nosotoxicity", "nosotropic", "nostalgia", "nostalgic", "nostosite", _
      "Nostradamus", "nostrate", "nostril", "nostro", "nostrum", _
      "nosy", "not", "not-carry", "notability", "notable", "notably", "notalgia", _
      "notalysin", "notarial", "notarially", "notarization", "notarize", _
      "notarizing", "notary", "notation", "notch", "notchback", "notched", "notcher", _
      "notchy", "note", "note-book", "notebook", _
      "notecase", "noted", "notedly", "notehead", "noteless", "notelet", _
      "notencephalocele", "notepaper", "notetaking", "noteworthily", _
      "noteworthy", "nothernmost", _
      "nothing", "nothingness", "notice", "noticeable", "notifiable", _
      "notification", "notifier", "notify", "notion", "notional", "notochord", _
      "notoriety", "notorious", "notwithstanding", "nougat", "nought", "noumeite", _
      "noumenon", _
      "noun", "nourish", "nourishement", "nourishing", "nourishment", "nous", _
      "nousic", "nova", "novaculite", "novatio", "novation", "novatophan", "novel", _
      "novelette", "novelist", "novelistic", "novelize", _
      "novella", "novellae", "novels", "novelt", "novelties", "novelty", _
      "november", "November", "novendenary", "novice", "novice-operator", _
      "noviciate", "novitiate", "novobiocin", "novocain", "novocaine", "novsnaskalom", _
      "now", "nowaday", "nowadays", "noway", "nowhere", "nowhither", "nowise", _
      "noxemia", "noxious", "noyade", "noyau", "nozzle", _
      "nrz", "nsurancemoney", "nsurgence", "NT$", "nth", "ntimagnetic", _
      "nuance", "nub", "nubbin", "nubbly", "nubile", "nubility", "nucite", "nuclear", _
      "nuclear-free", "nuclear-powered", "nuclear-propelled", _
      "nuclear-pure", "nuclearism", "nuclearity", "nucleate", "nucleation", _
      "nuclei", "nucleinate", "nucleo", "nucleo-protein", "nucleoanalytic", _
      "nucleocytoplasmic", "nucleogenesis", "nucleoid", "nucleolar", "nucleole", _
      "nucleolus", "nucleometer", "nucleon", "nucleonic", "nucleonics", _
      "nucleophilic", "nucleoplasm", "nucleoprotein", "nucleospindle", _
      "nucleotide", "nucleus", "nuclide", "nude", "nudge", "nudie", "nudism", _
      "nudist", "nudity", "nudnik", "nuelei", "nuffle", "nugatory", "nugget", _
      "nuisance", "nuke", "nulhomotopic", "nulhomotopy", "null", "null-form", _
      "null-homotopic", "null-radical", "null-sequence", "null-set", _
      "nullification", "nullifier", "nullify", "nulliparity", "nulliparous", _
      "nullity", "nullvalentng", "nultipole", "numb", _
      "number", "numberal", "numberalization", "numberation", "numbered", _
      "numberic", "numbering", "numberless", "numbfish", "numbly", "numbness", _
      "numen", "numerable", "numeral", "numeraligation", _
      "numerals", "numerary", "numerate", "numeration", "numerator", "numeric", _
      "numerical", "numerically", "numerology", "numerous", "numinous", _
      "numismatic", "numismatics", "numismatist", "numismatology", "numlock", _
      "nummary", "nummular", "nummulary", "nummulation", "nummulite", "numnah", _
      "numskull", "nun", "nuncio", "nuncupate", "nuncupation", "nuncupative", _
      "nuncupatory", "nunery", "nunnation", "nunnery", "nuplex", "nuptial", _
      "nuptiality", "Nuremberg", "nurse", "nursemaid", "nursery", "nurseryman", _
      "nursing", "nursling", "nurturance", "nurture", "nut", "nut-brown", "nut-tree", _
      "nutarian", "nutating", "nutation", "nutator", "nutatory", _
      "nutcracker", "nutcrackers", "nutgall", "nuthatch", "nutlet", "nutmeat", _
      "nutmeg", "nutpick", "nutria", "nutriceptor", "nutrient", "nutrilite", _
      "nutriment", "nutrimental", "nutriology", "nutrition", "nutritional", _
      "nutritionist", "nutritious", "nutritive", "nutriture", "nuts", "nutshell", _
      "nutty", "nutwood", "nuzzle", "nuzzling", "nveil", "nybble", "nyctalopia", _
      "nyctinasty", "nyctitropic", "nyf", "nylghai", "nylghau", "nylon", "nylon-6", _
      "nymph", "nympha", "nymphal", "nymphocaruncular", "nympholepsy", "nympholept", _
      "nymphomania", "nystagmic", "nystagmus", _
      "o'clock", "O.K.", "oa", "oaf", "oafish", "oak", "oaken", "oakery", "oakum", _
      "oar", "oar-handling", "oaraasite", "oarage", "oarasite", "oarfish", "oarlock", _
      "oarsman", "oases", "oasis", "oast", "oat", "oatcake", "oatemal", "oaten", _
      "oatgrass", "oath", "oath-breaking", "oath-rite", "oatmeal", "oats", _
      "obcecation", "obcerse", "obcordate", "obdiplostemonous", _
      "obdormition", "obduction", "obdurability", "obduracy", "obdurate", "obeah", _
      "obedience", "obedient", "obediently", "obeisance", "obelick", "obelion", _
      "obelise", "obelisk", "obelize", "obelus", "obese", "obesity", "obesogenous", _
      "obey", "obeyient", "obfuscate", "obfuscation", "obiter", "obituarese", _
      "obituarist", "obituary", "object", "object-line", "object-oriened", _
      "object-oriented", "object-staff", _
      "objectification", "objectify", "objection", _
      "objectionable", "objective", "objectively", "objectiveness", "objectivise", _
      "objectivism", "objectivity", "objectivize", "objectless", _
      "objector", _
      "objurgate", "objurgation", "objurgatory", "oblanceolate", "oblate", _
      "oblateness", "oblation", "oblatory", "obligate", "obligatio", _
      "obligation", "obligations", "obligator", "obligatory", "oblige", "obligee", _
      "obliger", "obliging", "obligor", "oblique", "obliqueness", "obliquimeter", _
      "obliquitous", "obliquity", "obliterate", "obliterated", "obliteration", _
      "oblivion", "oblivious", "oblong", "obloquy", "obmutescence", "obnoxious", _
      "obnubilation", "oboe", "oboique", "oboist", "obontitis", "obrogation", _
      "obscene", "obscenities", "obscenity", "obscurant", "obscurantism", _
      "obscuration", "obscure", "obscurity", "obsecration", "obsequial", "obsequies", _
      "obsequious", "observability", "observable", "observably", "observance", _
      "observant", "observation", "observational", "observations", "observatory", _
      "observe", "observed", "observer", "observing", "obsess", "obsessed", _
      "obsession", "obsessive", "obsessive-compulsive", "obsidian", "obsidianum", _
      "obsolescence", "obsolescent", "obsolete", "obstacle", "obstetric", _
      "obstetrical", "obstetrician", "obstetrics", "obstetrist", _
      "obstinacy", "obstinate", "obstipation", "obstreperous", _
      "obstruct", "obstruction", "obstructionist", _
      "obstructive", "obstructor", "obtain", "obtainable", "obtected", "obtest", _
      "obtestation", "obtrude", "obtruder", "obtrusion", "obtrusive", "obtund", _
      "obturate", "obturation", "obturator", "obtuse", "obtuse-angled", _
      "obtusion", "obus", "obverse", "obversion", "obvert", "obviate", "obviation", _
      "obvious", "obviously", "ocarina", "occasion", "occasional", "occasionalism", _
      "occasionally", "occean", "occident", "occidental", "occidentalart", _
      "Occidentalism", "Occidentalist", "Occidentalize", "occipital", _
      "occipitalization", "occipitalize", "occipitoanterior", "occipitobasilar", _
      "occipitobregmatic", "occipitofacial", "occipitoposterior", _
      "occipitothalamic", "occiput", "occlude", "occluder", "occlusion", _
      "occlusive", "occlusometer", "occult", "occultation", "occultism", _
    "occupancy", "occupant", "occupatio", "occupation", _
      "occupation-period", "occupational", "occupationist", "occupied", "occupier", _
      "occupy", "occur", "occurrence", "occurs", "ocean", "ocean-going", "ocean-greyhound", _
      "oceanarium", "oceanfront", "oceangoing", _
      "oceania", "Oceania", "Oceanian", "oceanic", "oceanics", "Oceanid", _
      "oceanograph", "oceanographer", "oceanography", "oceanology", "Oceanus", _
      "ocellated", "ocellus", "ocelot", "ocher", "ocherous", "ochlocracy", _
      "ochlocratic", "ochreous", "ochrometer", "ochronotic", "ocr", "octachord", "octad", _
      "octadic", "octagon", "octagonal", "octahedral", "octahedrite", "octahedron", _
      "octal", "octameter", "octan", "octane", "octant", "octastyle", "octavalent", _
      "octave", "octavo", "octel", "octennial", "octet", "octette", "octillion", _
      "octoacetate", "october", "October", "octocentenary", "octode", "octodecimo", _
      "octodenary", "octoferric", "octogenarian", "octoil", "octonal", "octonarian", _
      "octonary", "octoplicate", "octoploid", "octopole", "octopus", "octopush", _
      "octosyllabic", "octosyllable", "octroi", "octuple", "octword", "ocular", _
      "oculist", "oculofacial", "oculogyration", "oculogyric", "oculometroscope", _
      "oculomotor", "oculopupillary", "oculoreaction", "oculozygomatic", "oculus", _
      "ocupant", "ocyodinic", "ocytocic", "odalisque", "odaxetic", "odd", _
      "odd-come-short", "odd-come-shortly", "odd-dimensional", _
      "odd-even", "odd-function", "odd-lotter", "odd-measured", "odd-multiple", "oddball", _
      "oddharmonic", "oddity", "oddly", "oddment", "oddness", "odds", "odds-on", _
      "oddumuttu", "ode", "Odem", "odevity", "odious", "odiousness", "odium", _
      "odograph", "odometer", "odometry", "odontalgic", "odonterism", _
      "odontiater", "odontic", "odontobothrion", "odontocele", _
      "odontoceramic", "odontoclasis", "odontogen", "odontogenic", "odontograph", _
      "odontoid", "odontolite", "odontolith", "odontologist", "odontology", _
      "odontoma", "odontometer", "odontonecrosis", _
      "odontonturalgia", "odontoplasty", "odontorrhagia", "odontoschism", _
      "odontoscope", "odontosphacelism", "odontosynerism", "odor", "odoriferous", _
      "odorimeter", "odorimetry", "odorless", "odoroscope", "odorous", "odynometer", _
      "odynopean", "Odyssey", "oedema", "oedematous", "oedipal", "oedipism", _
      "Oedipus", "oedometer", "oem", "oenilism", "Oerlikon", "oersted", "oeruruib", _
      "oesophagus", "oestrostilben", "oestrous", "oestrum", "of", "off", _
      "off-balance", "off-balance-sheet", "off-blast", "off-board", "off-brand", _
      "off-budget", "off-camera", "off-centact", "off-center", "off-centering", _
      "off-centre", "off-chance", "off-cycle", "off-day", "off-design", _
      "off-diagonal", "off-duty", "off-emergence", "off-form", "off-gallery", _
      "off-gas", "off-gauge", "off-goods", "off-grade", "off-grounded", _
      "off-hand", "off-heat", "off-hire", "off-hook", "off-hour", "off-island", _
      "off-key", "off-license", "off-limits", "off-line", "off-line equipment", _
      "off-lining", "off-load", "off-lond", "off-normal", "off-on", "off-pack", _
      "off-path", "off-peak", "off-position", "off-pricer", "off-print", "off-punch", _
      "off-rating", "off-resonance", "off-season", "off-set", "off-shelf", "off-side", _
      "off-site", "off-size", "off-street", "off-stretcher", "off-take", "off-test", _
      "off-the-cuff", "off-the-job", "off-the-line", "off-the-peg", _
      "off-the-record", "off-the-sheif", "off-the-shelf", "off-time", "off-track", _
      "off-tube", "off-tune", "off-white", "offal", "offbeat", "offcast", "offect", _
      "offence", "offence-replrter", "offend", "offender", "offenders", _
      "offenderss", "offending", "offense", "offenseful", "offenseless", "offensive", _
      "offer", "offeree", "offerer", "offering", "offerings", "offeror", "offertory", _
      "offest", "offhand", "office", "office-bearer", "office-cleck", "office-copy", _
      "office-holder", "office-hunter", "officeholder", "officer", "officer-in-charge", _
      "officevision", "official", "officialdom", "officialese", "officialis", _
      "officialism", "officialize", "officially", "officials", "officialsm", "officiant", _
      "officiate", "officinal", "officious", "offing", "offish", "offlet", "offlicense", _
      "offline", "offload", "offprint", "offscourings", "offscreen", "offset", _
      "offset-printing", "offshoot", "offshore", "offspring", "offstage", "offtake", _
      "offwool", "often", "oftentimes", "ogival", "ogive", "ogle", "Ogpu", "ogre", _
      "ogreish", "oh", "oh,my!", "Ohio", "ohm", "ohm-metre", "ohmammeter", "ohmic", _
      "ohmmeter"}
        ' Runs only after all three arrays above hold their new contents. This makes SetEngData_28
        ' one link in a chain: the caller does not need to invoke SetEngData_29 on its own, and
        ' whatever that method does happens after this block is loaded.
        SetEngData_29()
    End Sub
End Module

Partial Module Module15
    ''' <summary>
    ''' Fills EngData_5, EngData_6 and EngData_6_2, in that order, then hands off to SetEngData_4.
    ''' Each table is built with New, so calling this again swaps in fresh arrays rather than
    ''' appending to the old ones. Any reference taken earlier to one of these arrays keeps pointing
    ''' at the previous contents. The routine's suffix does not match the tables it fills:
    ''' SetEngData_3 fills EngData_5 and EngData_6. Locate a table by the words it holds, not by its
    ''' number. There are no parameters and no return value. The only effects are the three
    ''' module-level assignments and the call at the end. Nothing here checks whether the tables are
    ''' already filled, so a repeated call repeats all the allocation and the hand-off that follows.
    ''' </summary>
    Public Sub SetEngData_3()
        ' The table is declared as Object() rather than String(), so each element comes back typed
        ' as Object, and code that reads it must convert each entry to String before calling
        ' string methods on it. Positions run from 0: "amortization" is at index 0, "amotio" at
        ' index 4 and "amount" at index 5. Putting a word in the middle moves every later entry up
        ' by one index, so any stored index into this table shifts with it. The slice starts at
        ' "amortization" and ends at "anionic", and a new word in that range goes in at its
        ' alphabetical position.
        EngData_5 = New Object() {"amortization", "amortize", "amortized", "amortizement", "amotio", "amount", _
        "amour", "Amoy", "ampelopsis", "ampelotherapy", "amperage", "ampere", "ampere-hour", "ampere-meter", _
        "ampere-minute", "ampere-second", "ampere-turns", "ampere-volt", "ampere-winding", "ampere-wires", _
        "amperehour", "amperemeter", "ampermeter", "amperometer", "amperometry", "ampharkyochrome", "amphauxesis", _
        "ampheclexis", "amphemera", "amphemerous", "amphetamine", "amphi-permeability", "amphiarkyochrome", _
        "amphiarthrodial", "amphiarthrosis", "amphiaster", "amphib", "amphibian", "amphibious", _
        "amphibioustroops", "amphiblastula", "amphiblestrides", "amphiblestroid", "amphibole", "amphibolia", _
        "amphibology", "amphibolous", "amphibrach", "amphicar", "amphicelous", "amphicentric", "amphicheiral", _
        "amphicheirality", "amphicrania", "amphicreatine", "amphicreatinine", "amphicroic", "amphicytes", _
        "amphicytula", "amphidiarthrosis", "amphierotism", "amphieyte", "amphigastrula", "amphigenetic", _
        "amphigonium", "amphigony", "amphikaryon", "amphilblestritis", "amphimicrobian", "amphimixis", _
        "amphimorula", "amphinucleus", "amphioxus", "amphipeptone", "amphiphyte", "amphiprostyle", "amphipyrenin", _
        "amphisbaena", "amphistomiasis", "amphiteatre", "amphitene", "amphitheater", "amphitheatre", _
        "amphitheatric", "amphitheatrical", "amphithecium", "amphithymia", "amphitrichous", "amphitropic", "Amphitryon", _
        "amphitypy", "amphocyte", "amphodiplopia", "amphogenic", "ampholyte", "amphophil", "amphora", "amphoric", _
        "amphoricity", "amphoriloquy", "amphorophony", "amphotere", "amphoteric", "amphoterodiplopia", "amphoterous", _
        "ampibolous", "ampidyne", "ample", "amplexation", "amplexus", "ampliation", "amplifcation", "amplifer", _
        "amplification", "amplifier", "amplifier-driver", "amplifier-inverter", "amplify", "amplimeter", "amplitude", _
        "amplitude-distortion", "amplitude-modulated", "amply", "amplyope", "ampoul", "ampoule", "ampullate", _
        "ampullitis", "ampullula", "amputate", "amputation", "amputator", "amputee", "Amsterdam", "amtank", "amtrac", _
        "amtrack", "amtrotomy", "amuck", "amulet", "Amundsen", "amuse", "amused", "amusedly", "amusement", "amusia", _
        "amusing", "amusingly", "amusive", "amvasthenic", "amyasthenia", "amyasthenic", "amychophobia", "amyctic", _
        "amydriasis", "amydricanine", "amyelencephalia", "amyelencephalus", "amyelia", "amyelic", "amyelinic", _
        "amyeloidemia", "amyelonic", "amyelotrophy", "amyelus", "amygadlopathy", "amygdala", "amygdalae", "amygdalase", _
        "amygdalin", "amygdaline", "amygdalitis", "amygdalo-uvular", "amygdaloglossus", "amygdaloid", "amygdalolith", _
        "amygdaloncus", "amygdalose", "amygdalothrypsis", "amygdalotome", "amygdalotomy", "amygmus", "amyl", _
        "amylaceous", "amylaceum", "amylaemia", "amylamine", "amylan", "amylase", "amylate", "amylatic", "amylemia", _
        "amylenization", "amylic", "amylin", "amylism", "amylocellulose", "amyloclast", "amyloclastic", _
        "amylocoagulase", "amylocyanin", "amylodextrin", "amylodyspepsia", "amylogen", "amylogenesis", "amylogenic", _
        "amylohydrolysis", "amyloid", "amyloidemia", "amyloidopathia", "amyloidosis", "amylolysis", "amylolytic", _
        "amylon", "amylopectin", "amylophagia", "amyloplast", "amyloplastic", "amylopsin", "amylorrhea", "amylose", _
        "amylosis", "amylosuria", "amylosynthesis", "amylum", "amyluria", "amynologic", "amynology", "amyo-esthesia", _
        "amyocardia", "amyoplasia", "amyoplasis", "amyostasia", "amyostatic", "amyosthenia", "amyotonia", _
        "amyotrophic", "amyous", "amytal", "amyxia", "amyxis", "amyxorrhea", "an", "ana", "anabacteria", "anabaptism", _
        "anabaptist", "anabas", "anabasis", "anabatic", "anabiosis", "anabiotic", "anabole", "anabolergy", "anabolic", _
        "anabolica", "anabolin", "anabolism", "anabolistic", "anabolite", "anabranch", "anabrosis", "anabrotic", "anacampais", _
        "anacampsis", "anacamptic", "anacamptometer", "anacatadidymus", "anacatesthesia", "anacatharsis", _
        "anachlorhydria", "anacholia", "anachoresis", "anachronism", "anachronisms", "anachronistic", _
        "anachronobiology", "anacid", "anacidogenesis", "anaclasimeter", "anaclasis", "anaclastic", "anaclisis", _
        "anaclitic", "anacmesis", "anacoluthon", "anacom", "anaconda", "anacousia", "Anacreon", "anacroasia", _
        "anacrotic", "anacrotism", "anacrusis", "anadem", "anadenis", "anadesma", "anadicrotic", "anadicrotism", _
        "anadidymus", "anadiplosis", "anadipsia", "anadromous", "anaematopoiesis", "anaemia", "anaerase", "anaerobe", _
        "anaerobia", "anaerobian", "anaerobic", "anaerobiosis", "anaerobism", "anaerogenic", "anaerophyte", _
        "anaeroplasty", "anaerosis", "anaesthesia", "anaesthesin", "anaesthetic", "anaesthetist", "anagami", "anagen", _
        "anagenesis", "anagenetic", "anaglyph", "anagnosasthenia", "anagocytic", "anagogic", "anagogy", "anagram", _
        "anagrammatize", "anagraph", "anahaematopoiesis", "anahemin", "anakatadidymus", "anakatesthesia", "anakmesis", _
        "anakoluthie", "anakusis", "anal", "analagmatic", "analbuminemia", "analecta", "analects", "analeptic", _
        "analgecize", "analgesia", "analgesic", "analgesist", "analgetic", "analgia", "analgic", "anallergic", _
        "analog", "analog-to-digital", "analog-to-frequency", "analogic", "analogical", "analogise", "analogist", _
        "analogize", "analogous", "analogue", "analogy", "analosis", "analoty", "analphabetic", "analyph", _
        "analyphscope", "analysand", "analyse", "analyser", "analyses", "analysing", "analysis", "analysor", "analyst", _
        "analytic", "analytical", "analytically", "analyticity", "analytics", "analyze", "analyzer", _
        "analyzer-controller", "analyzing", "anamirtin", "anamnesis", "anamnestic", "anamnia", "anamorphosis", _
        "ananabasia", "ananabolic", "ananaphylaxis", "ananas", "ananastasis", "anancastia", "anancastic", "Ananda", _
        "anandia", "anandria", "anandrous", "anangioid", "anangioplasia", "anangioplasis", "anangioplasm", _
        "anangioplastic", "Ananias", "anapausis", "anapeiratic", "anapepsia", "anaphalantiasis", "anaphase", "anaphia", _
        "anaphora", "anaphoresis", "anaphoretic", "anaphoria", "anaphoric", "anaphrodisia", "anaphrodisiac", _
        "anaphylactia", "anaphylactic", "anaphylactogen", "anaphylactogenesis", "anaphylactogenic", "anaphylactoid", _
        "anaphylactotoxin", "anaphylatoxis", "anaphylatoxism", "anaphylaxin", "anaphylaxis", "anaphylo-diagnosis", _
        "anaphylodiagnosis", "anaphylotoxin", "anaphysis", "anaplasia", "anaplasma", "anaplasmosis", "anaplastia", _
        "anaplastic", "anaplerosis", "anapnea", "anapnograph", "anapnoic", "anapnotherapy", "anapophysis", _
        "anaptic", "anarch", "anarchic", "anarchical", "anarchism", "anarchist", "anarchistic", "anarcho-liberal", _
        "anarchy", "anarhexis", "anaric", "anarithmia", "anarthria", "anarthrous", "anasarca", "anasarcous", "anascitic", _
        "anascope", "anaseism", "anasomia", "anaspadiac", "anaspadias", "anasrava", "anastalsis", "anastaltic", _
        "anastasis", "anastate", "anastatic", "anastigmat", "anastigmatic", "anastole", "anastomose", "anastomosis", _
        "anastomotic", "anastomotica", "anastral", "anastrophe", "anastrophic", "anatase", "anatexis", "anathema", _
        "anathematize", "anatherapeusis", "anatherie", "anathrepsis", "anathreptic", "anatma", "anatman", "Anatolia", _
        "anatomic", "anatomical", "anatomico-medical", "anatomico-surgical", "anatomise", "anatomist", "anatomize", _
        "anatomy", "anatopism", "anatoxic", "anatricrotic", "anatricrotism", "anatripsis", "anatriptic", "anatrophic", _
        "anatropia", "anatropic", "anaudia", "anavenin", "anazotic", "anazoturia", "anbove-norm", "anbury", "ancester", _
        "ancestor", "ancestors", "ancestral", "ancestress", "ancestry", "anchone", "anchor", "anchor-ground", _
        "anchor-hold", "anchorage", "anchoralis", "anchoret", "anchoretic", "anchoring", "anchorite", "anchorman", _
        "anchovy", "anchusa", "anchyloblepharon", "anchylops", "anchylosis", "anchylostomum", "ancient", "ancientry", _
        "ancillary", "ancipital", "ancistroid", "ancistrum", "ancon", "anconad", "anconagra", "anconitis", "anconoid", _
        "ancylostomatic", "ancylostomiasis", "ancylostomo-anemia", "ancyra", "ancyroid", "and", "and/or", "Andalusia", _
        "andalusite", "andante", "andesine", "andesite", "andiron", "andradite", "andranatomy", "andrase", _
        "andreoblastoma", "andrin", "androblastoma", "androcyte", "androdedotoxin", "androecium", _
        "androgalactozemia", "androgamone", "androgen", "androgenesis", "androgenicity", "androglossia", "androgone", _
        "androgynous", "android", "andrologia", "andrology", "androma", "andromania", "andromeda", "andromedotoxin", _
        "andromerogon", "andromerogony", "androminetic", "andromorphous", "andropathy", _
        "androphany", "androphobia", "androphonomania", "androstane", "androstanolone", "androstene", "androsterone", _
        "androtin", "anecdotage", "anecdotal", "anecdote", "anecdotes", "anecdotic", "anecdotical", "anecdotist", _
        "anedeous", "anelasticity", "anele", "anelectrode", "anelectrotonic", "anelectrotonus", "anematize", _
        "anematopoiesis", "anemia", "anemic", "anemize", "anemobarometer", "anemobiograph", "anemocinemograph", _
        "anemogram", "anemograp", "anemograph", "anemography", "anemology", "anemometer", "anemometric", _
        "anemometrograph", "anemometry", "anemone", "anemonin", "anemonism", "anemopathy", "anemophilous", "anemophobe", _
        "anemophobia", "anemoscope", "anemotaxis", "anemotropism", "anempeiria", "anemydria", "anencephalic", _
        "anencephalohenia", "anencephaloneuria", "anencephalotrophia", "anencephalous", "anencephalus", "anencephaly", _
        "anenergia", "anent", "anenteremia", "anenteroneuria", "anenterotrophy", "anenterous", "anenzymia", _
        "aneosinophilia", "anephric", "anephrogenesis", "anepia", "anepiploic", "anepithymia", "anequaled", _
        "anerethisia", "anergastic", "anergia", "anergic", "anergy", "aneroid", "aneroidograph", "anerotism", _
        "anerythroblepsia", "anerythrochloropsia", "anerythrocyte", "anerythroplasia", "anerythroplastic", _
        "anerythropoiesis", "anerythropsia", "anesis", "anesthecinesis", "anesthesia", "anesthesimeter", "anesthesin", _
        "anesthesiologist", "anesthesiology", "anesthesiophore", "anesthetic", "anesthetics", "anesthetist", _
        "anesthetization", "anesthetize", "anesthetometer", "anesthetospasm", "anestrin", "anethol", "anetic", _
        "anetiological", "anetoderma", "anetodermia", "aneuploid", "aneuria", "aneurilemmic", "aneurin", "aneurismal", _
        "aneuros", "aneurysm", "aneurysmal", "aneurysmectomy", "aneurysmograph", "aneurysmoplasty", "aneurysmorrhaphy", _
        "aneurysmotomy", "aneuthanasia", "anew", "anfractuose", "anfractuosity", "anfractuous", "anfratuous", "angary", _
        "angeial", "angeioma", "angel", "angelfish", "angelic", "angelica", "angelical", "angelically", "angelology", _
        "angelus", "angepatic", "angepatogenic", "anger", "angialgia", "angiasthenia", "angiectomy", "angiectopia", _
        "angielcosis", "angiemphraxis", "angietomy", "angiitis", "angilrucitis", "angina", "anginiform", "anginin", _
        "anginophobia", "anginosis", "angio-architecture", "angio-asthenia", "angio-ataxia", "angio-ectatic", _
        "angio-edema", "angio-elephantiasis", "angio-endothelioma", "angioblast", "angioblastic", "angioblastoma", _
        "angiocardiography", "angiocardiokinetic", "angiocardiopathy", "angiocarditis", "angiocavernous", _
        "angioceratoma", "angiocheiloscope", "angiocholecystitis", "angiocholitis", "angiochondroma", "angioclast", _
        "angiocrine", "angiocrinosis", "angiocyst", "angioderm", "angiodermatitis", "angiodiascopy", "angiodiastasis", _
        "angiodiathermy", "angiodynia", "angiofibroblastoma", "angiofibroma", "angiogenesis", "angiogenic", _
        "angioglioma", "angiogliomatosis", "angiogliosis", "angiograph", "angiography", "angiohemophilia", _
        "angiohyalinosis", "angiohypertonia", "angiohypotonia", "angioid", "angioinvasive", "angiokeratoditis", _
        "angiokeratoma", "angiokeratosis", "angiokinesis", "angiokinetic", "angioleukectasia", "angiolipoleiomyoma", _
        "angiolipoma", "angiolith", "angiolithic", "angiology", "angiolupoid", "angiolymphangioma", "angiolymphitis", _
        "angiolymphoma", "angiolysis", "angioma", "angiomalacia", "angiomatosis", "angiomatous", "angiomegaly", _
        "angiometer", "angiomyces", "angiomyecardiac", "angiomyoma", "angiomyoneuroma", "angiomyosarcoma", "angiomyxoma", _
        "angionecrosis", "angioneoplasm", "angioneuralgia", "angioneurectomy", "angioneuromyoma", "angioneuropathy", _
        "angioneurosis", "angioneurotic", "angioneurotomy", "angionoma", "angionosis", "angiopancreatitis", _
        "angioparalysis", "angioparalytic", "angiopathology", "angiopathy", "angiophakomatosis", "angiophorous", _
        "angioplast", "angioplasty", "angioplerosis", "angiopneumography", "angiopoiesis", "angiopoietic", _
        "angiopressure", "angiopsathyrosis", "angioreticuloma", "angiorhigosis", "angiorma", "angiorrhaphy", _
        "angiorrhea", "angiorrhexis", "angiosarcoma", "angiosclerosis", "angiosclerotic", "angioscotometry", _
        "angiosialitis", "angiosis", "angiospasm", "angiosperm", "angiospermin", "angiostaxis", "angiostegnosis", _
        "angiostenosis", "angiosteosis", "angiosthenia", "angiostomy", "angiosymphysis", "angiosynizesis", _
        "angiotasis", "angiotenic", "angiotensin", "angiotensinamide", "angiotensinogen", "angiotitis", "angiotome", _
        "angiotonic", "angiotonin", "angiotribe", "angiotripsy", "angiotrophic", "angiotrophoneurosis", "angitis", "angle", _
        "angle-admittance", "angle-iron", "angle-off", "angle-preserving", "angle-tower", "anglebender", "angledozer", _
        "angler", "anglesite", "anglesmith", "Anglicism", "anglicize", "angling", "Anglistics", "Anglo-American", _
        "Anglo-French", "Anglo-Indian", "Anglo-Saxon", "anglo-saxon", "Anglomania", "Anglomaniac", "Anglophile", _
        "Anglophobe", "Anglophobia", "Angola", "angomyopathy", "angophrasia", "Angora", "angrily", "angry", "angstkrieg", _
        "angstrom", "anguine", "anguish", "anguished", "angular", "angularity", "angulate", "angulation", "angulator", _
        "anguli", "angulus", "angustura", "angusty", "anhalonine", "anharmonic", "anharmonicity", "anhedonia", "anhedral", _
        "anhelation", "anhematopoiesis", "anhematopoietic", "anhemothigmic", "anhepatia", "anhidrosis", "anhidrotic", _
        "anhistozoa", "anhormonia", "Anhwei", "anhydrase", "anhydration", "anhydremia", "anhydrid", "anhydride", _
        "anhydrite", "anhydrochloric", "anhydromyelia", "anhydrosis", "anhydrosugar", "anhydrous", "anhysteretic", _
        "anhysteria", "ani", "aniabortionist", "aniacinamidosis", "anianthinopsy", "anicteric", "anideation", "anideus", _
        "anidrosis", "anil", "anile", "anilin", "aniline", "anilingus", "anilinophilous", "anility", "anima", _
        "animadversion", "animadvert", "animal", "animalcule", "animalculist", "animalism", "animalist", "animality", _
        "animalization", "animalize", "animallike", "animate", "animated", "animation", "animatism", "animator", _
        "animism", "animist", "animistic", "animitta", "animosity", "animus", "anion", "anion-containing", _
        "anion-exchange", "anionic"}
        ' Starts at "anionotropy", the word that follows "anionic" at the end of EngData_5, and
        ' ends at "anti-arrhythmic". The tail of this table holds "anti", the bare prefix "anti-",
        ' and then hyphenated "anti-" words in order. That run continues unbroken into
        ' EngData_6_2. A hyphenated word that sorts after "anti-arrhythmic" therefore goes at the
        ' head of EngData_6_2, not here. The same ordering rules hold as in EngData_5: case is
        ' ignored, punctuation sorts ahead of letters, and case variants are kept as separate
        ' entries.
        EngData_6 = New Object() {"anionotropy", "aniosol", "aniridia", "anischuria", "anise", "aniseed", _
        "aniseikonia", "aniseikonic", "anisergy", "anisette", "aniso-", "aniso-accommodation", "anisochromasia", _
        "anisochromatic", "anisochromia", "anisocoria", "anisocycloplegia", "anisocytosis", "anisodactylous", _
        "anisodactyly", "anisodont", "anisogamy", "anisognathous", "anisogynecomastia", "anisohypercytosis", _
        "anisoiconia", "anisokaryosis", "anisoleukocytosis", "anisomastia", "anisomelia", "anisometric", _
        "anisometrope", "anisometropia", "anisometropic", "anisonormocytosis", "anisonucleolinosis", "anisophoria", _
        "anisopia", "anisopiesis", "anisopoikilicytosis", "anisorhythmia", "anisosmotic", "anisosphygmia", _
        "anisospore", "anisostemonous", "anisosthenic", "anisotachys", "anisotonic", "anisotropic", "anisotropism", _
        "anisotropy", "anisum", "anisuria", "anitrogenous", "anitya", "Ankara", "anker", "ankerite", "ankle", "anklebone", _
        "anklet", "ankylenteron", "ankyloblepharon", "ankylodactylia", "ankylodontia", "ankylomele", "ankylomerism", _
        "ankylophobia", "ankylopodia", "ankylopoietic", "ankyloproctia", "ankylorrhinia", "ankylosaur", "ankylose", _
        "ankylosis", "ankylostomiasis", "ankylotia", "ankylotic", "ankylotome", "ankylotomy", "ankyrism", "ankyroid", _
        "anlage", "anna", "annalist", "annalistic", "annals", "Annam", "Annamese", "annates", "annatto", "anneal", "annealer", _
        "annealing", "annectent", "annelid", "annelida", "annelidan", "annex", "annexa", "annexable", "annexation", "annexe", _
        "annexing", "annexitis", "annexopexy", "annihilate", "annihilation", "annihilator", "anniversary", "annomalous", _
        "annotate", "annotation", "annotator", "announce", "announcement", "announcements", "announcer", "announciation", _
        "announciator", "annouuncer", "annoy", "annoyance", "annoyed", "annoyer", "annoying", "annual", "annualar", "annualist", _
        "annualize", "annually", "annuens", "annuitanf", "annuitant", "annuity", "annul", "annulability", "annular", _
        "annulata", "annulate", "annulator", "annulet", "annuli", "annulling", "annulment", "annuloplasty", _
        "annulorrhaphy", "annulose", "annulospiral", "annulus", "annuluses", "annunciate", "annunciation", "annunciator", _
        "annunicator", "anocathartic", "anoceliadelphous", "anochlesia", "anochromasia", "anoci-association", _
        "anociated", "anococcygeal", "anodal", "anode", "anoderm", "anodic", "anodigmoidoscopy", "anodinia", "anodization", _
        "anodize", "anodizing", "anodmia", "Anodonta", "anodontia", "anodontism", "anodyne", "anodynia", "anoedochium", _
        "anoesia", "anoestrus", "anoetic", "anoia", "anoint", "anointment", "anomalism", "anomalistic", "anomalology", _
        "anomalonomy", "anomalopia", "anomaloscope", "anomalotrophy", "anomalous", "anomaly", "anomia", "anomic", "anomous", _
        "anon", "anonychia", "anonym", "anonyma", "anonymity", "anonymous", "anoopsia", "anoperineal", "anopheles", _
        "anophelicide", "anophelifuge", "anopheline", "anophelism", "anophoria", "anophthalmia", "anopia", "anoplasty", _
        "anopsia", "anopubic", "anorak", "anorchidic", "anorchidism", "anorchis", "anorchus", "anorectal", "anorectitis", _
        "anorectocolonic", "anorectum", "anoretic", "anorexia", "anorexic", "anorexigenic", "anorganic", "anorganology", _
        "anorgasmy", "anoria", "anormal", "anorrhorrhea", "anorthic", "anorthite", "anorthography", "anorthopia", _
        "anorthoscope", "anorthosis", "anoscope", "anoscopy", "anosigmoidoscopic", "anosis", "anosmia", "anosodiaphoria", _
        "anosognosia", "anospinal", "anosteoplasia", "anostomus", "anostomy", "anostosis", "another", "anotia", "anotropia", _
        "anotus", "anoulla", "anovaginal", "anovesical", "anovulation", "anovulomenorrhea", "anoxemic", "anoxia", "anoxiate", _
        "anoxic", "anoxybiosis", "anoxycausis", "anpassungsinflation", "ansate", "anserine", "ansl", "ansolysen", "answer", _
        "answer-back", "answer/originate", "answerable", "answerback", "answerer", "ant", "ant-parallel", "antacid", "antacrid", _
        "antagonise", "antagonism", "antagonist", "antagonistic", "antagonistical", "antagonize", "antagonizer", "antalgesic", _
        "antalgic", "antalkali", "antalkaline", "antanacathartic", "antanemic", "antapex", "antaphrodisiac", "antapoplectic", _
        "antarctic", "Antarctica", "antarthritic", "antartica", "antasphyctic", "antasthenic", "antasthmatic", "antatrophic", _
        "ante", "ante-room", "anteater", "anteatus", "antebellum", "antebrachial", "antebrachium", "antecardium", "antecedence", _
        "antecedency", "antecedent", "antecedents", "antecessor", "antechamber", "antechapel", "antecornu", "antecourt", _
        "antecubital", "antecurvature", "antedate", "antediluvian", "antedisplacement", "antefebrile", "antefexion", "antefix", _
        "anteflect", "anteflection", "anteflexed", "anteflexion", "antegrade", "antehall", "antehypophysis", "antelocation", _
        "antelope", "antemeridian", "antemortem", "antenarial", "antenatal", "antenatus", "antenave", "antenna", "antennae", _
        "antennafier", "antennal", "antennamitter", "antennaverter", "antennule", "antenuptial", "antepartum", "antependium", _
        "antepenult", "antepenultimate", "antephase", "antephialtic", "antepileptic", "antepituitary", "anteporch", _
        "anteposition", "anteprandial", "anteprostate", "anteprostatic", "anteprostatitis", "antepyretic", "antereisis", "antergia", _
        "antergic", "anteriad", "anterides", "anterior", "antero-external", "antero-inferior", "antero-internal", _
        "anteroclusion", "anterodorsal", "anterograde", "anterolateral", "anteromedian", "anteroom", "anteroparietal", _
        "anteroposterior", "anterosuperior", "anterotic", "anteroventral", "anterverted", "antesolarium", "anteversion", _
        "antexed", "antexion", "antharidic", "anthectic", "anthelion", "anthelmintic", "anthelmycin", "anthelone", "anthelotic", _
        "anthem", "anthema", "anthemorrhagic", "anther", "antheral", "antheridium", "antherozoid", "anthill", "anthocyanidin", _
        "anthologist", "anthology", "anthophobia", "anthophore", "anthorisma", "anthormone", "Anthozoa", "anthozoan", _
        "anthracemia", "anthracene", "anthracia", "anthracic", "anthracidal", "anthracin", "anthracite", "anthracites", _
        "anthracitic", "anthracitis", "anthracitous", "anthracnose", "anthracnosis", "anthracoid", "anthracoma", _
        "anthracometer", "anthracometry", "anthracomucin", "anthraconecrosis", "anthracopestis", "anthracosis", _
        "anthracotherapy", "anthracotic", "anthraflacon", "anthrapurpurin", "anthrax", "anthraxylon", "anthropimeter", _
        "anthropimetry", "anthropo-linguistics", "anthropo-sociology", "anthropobiology", "anthropocentric", _
        "anthropocentricism", "anthropogenesis", "anthropogeny", "anthropogeography", "anthropoglot", "anthropography", _
        "anthropoid", "anthropokinetics", "anthropological", "anthropologist", "anthropology", "anthropometallism", _
        "anthropometric", "anthropometry", "anthropomorphic", "anthropomorphism", "anthropomorphist", "anthropomorphize", _
        "anthropomorphous", "anthroponomy", "anthropopathy", "anthropophagi", "anthropophagite", "anthropophagy", _
        "anthropophilic", "anthropophobia", "anthroposomatology", "anthroposophy", "anthropotomy", "anthropotoxin", _
        "anthropozoophilic", "anthydropic", "anthypnotic", "anthypochondriac", "anthysteric", "anti", "anti-", _
        "anti-activator", "anti-ager", "anti-aggression", "anti-aliasing", "anti-American", "anti-analytic", _
        "anti-anemic", "anti-anginal", "anti-anti-satellite", "anti-antimissile", "anti-apartheid", "anti-arrhythmic"}
        ' Carries straight on from "anti-arrhythmic" with "anti-art" and runs to "antiplatelet".
        ' Every hyphenated "anti-" entry sits before "antiabortifacient", because a hyphen sorts
        ' ahead of letters. A new hyphenated "anti-" word joins that leading run. An unhyphenated
        ' "anti" word goes into the later run at its letter position. Some terms appear both with
        ' and without a hyphen, such as "anti-knock" and "antiknock", "anti-icer" and "antiicer",
        ' or "anti-coagulant" and "anticoagulant". Each spelling is its own string, so both stay
        ' if both spellings are to be offered. A word that sorts after "antiplatelet" belongs to
        ' the next slice, not to the end of this table.
        EngData_6_2 = New Object() {"anti-art", "anti-asthmatic", "anti-automorphism", "anti-ballistic", "anti-bouncer", _
        "anti-bullionist", "anti-carbon", "anti-chain", "anti-chlor", "anti-climax", "anti-coagulant", "anti-coherer", _
        "anti-coincidence", "anti-collineation", "anti-colonial", "anti-communism", "anti-communist", "anti-commutator", _
        "anti-correlation", "anti-corrosion", "anti-crease", "anti-detonation", "anti-detonator", "anti-discriminat", _
        "anti-drag", "anti-dumping", "anti-electron", "anti-emetic", "anti-endomorphism", "anti-equivalence", _
        "anti-evolutionism", "anti-explosion", "anti-fascist", "anti-fermentative", "anti-fluctuator", "anti-foreign", _
        "anti-form", "anti-fouling", "anti-genus", "anti-ground", "anti-halation", "anti-homomorphism", "anti-icer", _
        "anti-icing", "anti-icteric", "anti-imperialism", "anti-imperialist", "anti-induction", "anti-infectious", _
        "anti-infective", "anti-insulin", "anti-insurgency", "anti-interference", "anti-involution", "anti-isolysin", _
        "anti-isomorphism", "anti-jamming", "anti-knock", "anti-lewisite", "anti-mildew", "anti-natalist", "anti-neutrino", _
        "anti-novel", "anti-overshoot", "anti-oxidant", "anti-parallax", "anti-parasitic", "anti-party", "anti-plunder", _
        "anti-pollutant", "anti-pollution", "anti-projectivity", "anti-recapitulation", "anti-reflecting", _
        "anti-regeneration", "anti-regular", "anti-religion", "anti-representation", "anti-resonance", "anti-rumble", _
        "anti-saprobe", "anti-saprobic", "anti-selection", "anti-Semite", "anti-Semitic", "anti-Semitism", "anti-sine", _
        "anti-softener", "anti-space", "anti-squeak", "anti-stall", "anti-static", "anti-subversion", "anti-sunburn", _
        "anti-syllogism", "anti-symmetrizer", "anti-symmetry", "anti-thrust", "anti-torque", "anti-trust", "anti-virus", _
        "anti-Western", "anti-wrinkling", "antiabortifacient", "antiabortus", "antiabrin", "antiades", "antiaditis", _
        "antiadoncus", "antiaerial", "antiaerogenic", "antiager", "antiagglutinating", "antiagglutinin", "antiaggressin", _
        "antiairborne", "antiaircraft", "antiaircrafter", "antiaircrafting", "antialbumin", "antialiasing", _
        "antiamboceptor", "antiamebic", "antiamylase", "antianaphylactin", "antianaphylaxis", "antiandrogen", "antianemic", _
        "antiantibody", "antiantidote", "antiantienzyme", "antiantitoxin", "antiaphrodisiac", "antiapoplectic", _
        "antiarachnolysin", "antiarrhythmic", "antiarsenin", "antiarthritic", "antiatherogenic", "antiauthoritarianism", _
        "antiautolysin", "antibacterial", "antibacteriolytic", "antibechic", "antiberiberi", "antibilious", "antibiont", _
        "antibiosis", "antibiotic", "antibiotica", "antibiotics", "antibiotin", "antiblack", "antiblastic", _
        "antiblenorrhagic", "antibody", "antibouncer", "antibrachium", "antibribery", "antibromic", "antibuggin", _
        "antibureaucratism", "antic", "anticachectic", "anticalalyzer", "anticalculous", "anticanitic", "anticarcinogen", _
        "anticarcinogenic", "anticardium", "anticariogenic", "anticarious", "anticatalyst", "anticataphylactic", _
        "anticataphylaxis", "anticatarrhal", "anticathode", "anticaustic", "anticephalalgic", "antichistosomal", _
        "antichlor", "antichloritic", "anticholagogue", "anticholelithogenic", "anticholera", "anticholerin", _
        "anticholinergic", "antichrist", "antichristian", "antichymosin", "anticipant", "anticipatd", "anticipate", _
        "anticipation", "anticipative", "anticipator", "anticipatory", "anticlastic", "anticlerical", _
        "anticlimactic", "anticlimax", "anticlinal", "anticline", "anticlockwise", "anticlutter", "anticly", "anticnemion", _
        "anticnesmatic", "anticoagulant", "anticoagulative", "anticoagulin", "anticodon", "anticolibacillary", _
        "anticommercial", "anticommutativity", "anticommute", "anticomplement", "anticomplementary", "anticonceptive", _
        "anticoncipiens", "anticone", "anticontagion", "anticonvulsant", "anticonvulsive", "anticope", _
        "anticorrosion", "anticorrosive", "anticorruption", "anticreatine", "anticreeper", "anticrime", "anticritical", _
        "anticteric", "anticum", "anticus", "anticyclone", "anticyclonic", "anticytolysin", "anticytotoxin", _
        "antideflagration", "antidepressant", "antiderivative", "antidetonant", "antidetonator", "antidiabetics", _
        "antidiabetogenic", "antidiagonal", "antidiarrheal", "antidiarrhoeal", "antidiastase", "antidiastole", _
        "antidifferential", "antidigestive", "antidim", "antidinic", "antidinics", "antidiposia", "antidipticum", _
        "antidiuresis", "antidiuretic", "antidotal", "antidote", "antidotum", "antidraft", "antidrag", "antidromic", _
        "antidynamic", "antidyscratic", "antidysenteric", "antidysentericum", "antidysmenorrheics", "antidysuric", _
        "antielectron", "antiemetic", "antiendotoxic", "antiendotoxin", "antienergic", "antienzyme", "antiepileptic", _
        "antiepithelial", "antiequivalent", "antierotica", "antiespionage", "antiestablishment", "antiestblishment", _
        "antifebrile", "antifebrin", "antifederalist", "antifeminist", "antiferment", "antifermentative", "antiferroelectric", _
        "antiferroelectricity", "antiferromagnet", "antiferromagnetic", "antiferromagnetics", "antiferromagnetism", _
        "antifertility", "antiflamison", "antiflatulent", "antiflocculation", "antifluctuator", "antifolic", "antifona", _
        "antiforeign", "antiforeignism", "antifouling", "antifreeze", "antifreezing", "antifriction", "antifungal", _
        "antigalactagogue", "antigalactic", "antigametocyte", "antigas", "antigen", "antigenemia", "antigenic", _
        "antigenicity", "antigentcity", "antigerminal", "antiglobulin", "antigoitrogenic", "antigonorrheic", _
        "antigonorrhoics", "antigorite", "antigovernment", "antigraphy", "antigravity", "antigropelos", "antigrowth", _
        "antigun", "antihallucinatory", "antihelix", "antihemagglutinin", "antihemolysin", "antihemolytic", _
        "antihemophilic", "antihemorrhagic", "antihemorrhoidal", "antihidrotic", "antihijacking", "antihistamine", _
        "antihormone", "antihstamine", "antihydrophobic", "antihydropic", "antihyperchole", "antihyperglycemin", _
        "antihypertensive", "antihypnotic", "antiicer", "antiinduction", "antijamming", "antikataphylactic", _
        "antikenotoxin", "antiketogen", "antiketogenesis", "antiketogenic", "antiketoplastic", "antikinase", _
        "antikindnapping", "antikinesis", "antiknock", "antikutin", "antilab", "antilactase", "antilactoserum", _
        "antileprotic", "antilepsis", "antileptic", "antilethargic", "antileukocidin", "antileukocytic", "antileukotoxin", _
        "antilinear", "antilipase", "antilipoid", "antilipotropic", "antilipotropism", "antilithic", "Antillean", _
        "antiloemic", "antiloga", "antilogarithm", "antilogy", "antiluetic", "antiluthemic", "antilysin", "antilysis", "antilyssic", _
        "antilytic", "antimacassar", "antimalarial", "antiman", "antimaniacal", "antimanic", "antimask", "antimateriel", _
        "antimatter", "antimedical", "antimelancholic", "antimephitic", "antimere", "antimetabolite", "antimetropia", _
        "antimiasmatic", "antimicrobial", "antimicrobic", "antimicrophyte", "antimigraine", "antimilitarism", _
        "antimissile", "antimitotic", "antimodal", "antimonarchical", "antimonarchist", "antimonial", "antimonic", _
        "antimonious", "antimonium", "antimonotone", "antimonsoon", "antimony", "antimonyl", "antimorbific", _
        "antimorph", "antimut", "antimycin", "antimycobacterial", "antimydriatic", "antin-overloading", "antinarcotic", _
        "antinatriuresis", "antinauseant", "antineoplastic", "antinephritic", "antineuralgic", "antineuritic", _
        "antineuronist", "antineuropathic", "antineurotoxin", "antineutron", "antinial", "antinion", "antinode", "antinomian", _
        "antinomy", "antinucleon", "antiobesic", "antiobscenity", "Antioch", "antiodontalgic", "antionchotic", "antioncotic", _
        "antiophthalmic", "antiopsonin", "antiorgan", "antiorgastic", "antioxidant", "antioxidation", "antioxidative", _
        "antioxydase", "antioxydation", "antipaludian", "antiparallel", "antiparalytic", "antiparasitic", "antiparastata", _
        "antiparastatitis", "antiparticle", "antipasmodic", "antipate", "antipathes", "antipathetic", "antipathic", _
        "antipathogen", "antipathy", "antiperiodic", "antiperistaalsis", "antiperistalsis", "antiperistaltic", _
        "antipersecution", "antipersonnel", "antiperspirant", "antiphagin", "antiphagocytic", "antiphlogistic", _
        "antiphlogosis", "antipholgistic", "antiphon", "antiphonal", "antiphony", "antiphrasis", "antiphthisic", _
        "antiphthisin", "antiplague", "antiplasmodial", "antiplastic", "antiplatelet"}
        ' This call runs only after all three arrays above have been assigned. So EngData_5,
        ' EngData_6 and EngData_6_2 are already in place when SetEngData_4 starts. The hand-off is
        ' made from inside this Sub, not by a caller. One call to SetEngData_3 therefore loads
        ' this slice and then passes on to the next one. Deleting or moving this line stops the
        ' chain at this slice while these three tables still load. This Sub stays on the call
        ' stack until SetEngData_4 returns. An exception thrown from there passes back through
        ' here to whoever called SetEngData_3. By that point these three tables have already been
        ' replaced.
        Call SetEngData_4()
    End Sub
End Module

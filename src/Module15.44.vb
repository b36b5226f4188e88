Partial Module Module15
    ''' <summary>
    ''' Fills two consecutive 1000-word blocks of the English suggestion list, stores them in
    ''' EngData_87 and EngData_88, then calls SetEngData_45. It reads nothing and returns nothing.
    ''' Each call builds two fresh arrays and replaces both stored references, so calling it twice
    ''' leaves the same words but new array objects.
    ''' </summary>
    Sub SetEngData_44()
        ' Data(999) gives an upper bound of 999, so the array has 1000 elements at indices 0 to
        ' 999. With no As clause the element type is Object, which compiles only under Option
        ' Strict Off, and every element here holds a String. Writing Data(1000) throws
        ' IndexOutOfRangeException at run time, so a word cannot simply be appended. Either shift
        ' the later entries and move the displaced last word to the front of Data2, or take one
        ' out.
        Dim Data(999)
        ' Every index from 0 to 999 is assigned exactly once. A skipped index would leave that
        ' element as Nothing, and a repeated index would quietly overwrite the earlier word.
        ' Neither case raises an error. The entries run in alphabetical order with case ignored,
        ' and a new word should go where that order puts it.
        Data(0) = _
"uplift"
' The space and underscore ending each "Data(n) = _" line continue the statement, so that line and
' the string literal below it form one assignment. Moving or deleting one line of the pair without
' the other leaves either an assignment with no right-hand side or a bare string literal standing
' alone as a statement, and both fail to compile. A new entry therefore needs both lines, in the
' same two-line shape as its neighbours.
Data(1) = _
"uplifted"
Data(2) = _
"uplink"
' Each entry is a compile-time string literal, and the .NET runtime interns string literals. A
' second call to this Sub therefore fills new arrays with references to the same String instances
' the first call stored; only the arrays themselves are new. Adjacent entries are placed by the
' first character at which they differ once case is ignored: "uplink" and "upload" share "upl",
' then 'i' (105) comes before 'o' (111).
Data(3) = _
"upload"
Data(4) = _
"uploading"
Data(5) = _
"upmanship"
Data(6) = _
"upmost"
Data(7) = _
"upon"
Data(8) = _
"upper"
' "upper" is a prefix of "upper-bracket", and a string that runs out of characters first is
' ordered first, so the hyphen is never compared here. Among the three "upper-" compounds, the
' letter after the hyphen decides: 'b' (98) before 'c' (99). "upper-case" then precedes
' "upper-class" on the second letter after the hyphen, 'a' (97) against 'l' (108).
Data(9) = _
"upper-bracket"
Data(10) = _
"upper-case"
Data(11) = _
"upper-class"
' Entries may hold hyphens, slashes, periods, spaces and apostrophes, so an entry is not always a
' bare alphabetic word. In the ordering, "-" (code 45) comes before "/" (code 47), and both come
' before letters. That is why "upper-class" precedes "upper/lower", which precedes "upperbound".
Data(12) = _
"upper/lower"
Data(13) = _
"upperbound"
Data(14) = _
"uppercase"
' "upper-case" at 10 and "uppercase" at 14 are separate strings, and both are kept. They are not
' neighbours. The hyphen sorts below every letter, so the hyphenated form lands among the "upper-"
' compounds. The solid form comes after "upperbound" because "upperc" beats "upperb" on 'c' (99)
' over 'b' (98). Removing one spelling leaves the position of the other unchanged.
Data(15) = _
"upperclassman"
Data(16) = _
"uppercut"
Data(17) = _
"uppermost"
Data(18) = _
"uppertendom"
Data(19) = _
"upperworks"
Data(20) = _
"uppish"
Data(21) = _
"uppity"
Data(22) = _
"upraise"
Data(23) = _
"upraised"
Data(24) = _
"uprange"
Data(25) = _
"uprate"
Data(26) = _
"uprear"
Data(27) = _
"upright"
Data(28) = _
"uprise"
Data(29) = _
"uprising"
Data(30) = _
"upriver"
Data(31) = _
"uproar"
Data(32) = _
"uproarious"
Data(33) = _
"uproot"
Data(34) = _
"uprush"
Data(35) = _
"ups"
' "ups" at 35 is a prefix of "upset", so it comes first. "upset" is in turn a prefix of "upsett",
' "upsetter" and "upsetting", which follow in that order. The last two split at their seventh
' character, 'e' (101) against 'i' (105).
Data(36) = _
"upset"
Data(37) = _
"upsett"
Data(38) = _
"upsetter"
Data(39) = _
"upsetting"
Data(40) = _
"upshifting"
Data(41) = _
"upshot"
Data(42) = _
"upside"
' "upside-down" sits between "upside" and "upsides". "upside" is its prefix, and after that shared
' prefix the hyphen (45) is lower than the 's' (115) of "upsides".
Data(43) = _
"upside-down"
Data(44) = _
"upsides"
Data(45) = _
"upstage"
Data(46) = _
"upstair"
Data(47) = _
"upstairs"
Data(48) = _
"upstanding"
Data(49) = _
"upstart"
Data(50) = _
"upstop"
Data(51) = _
"upstream"
Data(52) = _
"upstroke"
Data(53) = _
"upsurge"
Data(54) = _
"upsweep"
Data(55) = _
"upswept"
Data(56) = _
"upswing"
Data(57) = _
"uptake"
Data(58) = _
"upthrow"
Data(59) = _
"upthrust"
Data(60) = _
"uptick"
Data(61) = _
"uptight"
Data(62) = _
"uptilt"
Data(63) = _
"uptime"
Data(64) = _
"uptown"
Data(65) = _
"uptrend"
Data(66) = _
"upturn"
Data(67) = _
"upturned"
Data(68) = _
"upvaluation"
Data(69) = _
"upward"
Data(70) = _
"upwardly"
Data(71) = _
"upwards"
Data(72) = _
"upwash"
' This is where the second letter moves from 'p' to 'r'. Indices 0 to 72 hold the 73 entries that
' begin with "up", so "uraconite" is the first "ur" entry. Counting from this index gives
' positions inside the "ur" run. For example, "uranium" at 87 is the fifteenth "ur" entry (87 − 73
' + 1). The run ends at "urushiol" at 252, for 180 "ur" entries in all.
Data(73) = _
"uraconite"
Data(74) = _
"uraei"
Data(75) = _
"uraeus"
Data(76) = _
"uranate"
Data(77) = _
"urania"
Data(78) = _
"uranianism"
Data(79) = _
"uranic"
Data(80) = _
"uranides"
Data(81) = _
"uraniferous"
Data(82) = _
"uraninite"
Data(83) = _
"uraniscoplasty"
Data(84) = _
"uranism"
Data(85) = _
"uranist"
Data(86) = _
"uranite"
Data(87) = _
"uranium"
' The five compounds from "uranium-actinium" to "uranium-fuelled" follow "uranium" and are ordered
' by the text after the hyphen: 'a', 'b', 'c', then two entries starting with 'f'. Those two split
' on "fr" against "fu", 'r' (114) before 'u' (117). "uranniobite" comes after the whole group
' because its fifth letter 'n' (110) is above the 'i' (105) of "urani".
Data(88) = _
"uranium-actinium"
Data(89) = _
"uranium-bearing"
Data(90) = _
"uranium-containing"
Data(91) = _
"uranium-free"
Data(92) = _
"uranium-fuelled"
Data(93) = _
"uranniobite"
Data(94) = _
"uranochalcite"
Data(95) = _
"uranocircite"
Data(96) = _
"uranography"
Data(97) = _
"uranolepidite"
Data(98) = _
"uranology"
Data(99) = _
"uranophane"
Data(100) = _
"uranopilite"
Data(101) = _
"uranoplastic"
Data(102) = _
"uranoplasty"
Data(103) = _
"uranospathite"
Data(104) = _
"uranotemnite"
Data(105) = _
"uranothallite"
Data(106) = _
"uranothorianite"
Data(107) = _
"uranothorite"
Data(108) = _
"uranotile"
Data(109) = _
"uranous"
Data(110) = _
"uranus"
' When a word appears in both cases, the lowercase form comes first: "uranus" at index 110, then
' "Uranus" at 111. The pair "utopia"/"Utopia" and the "Utopian" entry below follow the same
' pattern.
Data(111) = _
"Uranus"
Data(112) = _
"uranyl"
Data(113) = _
"uratic"
Data(114) = _
"uratolytic"
Data(115) = _
"urazole"
Data(116) = _
"urban"
Data(117) = _
"urbane"
Data(118) = _
"urbanisation"
Data(119) = _
"urbanism"
Data(120) = _
"urbanite"
Data(121) = _
"urbanity"
Data(122) = _
"urbanization"
Data(123) = _
"urbanize"
Data(124) = _
"urbanologist"
Data(125) = _
"urbanology"
Data(126) = _
"urbaryon"
Data(127) = _
"urbiculture"
Data(128) = _
"urbild"
Data(129) = _
"urceolate"
Data(130) = _
"urchin"
Data(131) = _
"urcosuric"
Data(132) = _
"urea"
Data(133) = _
"ureaclastic"
Data(134) = _
"ureagenetic"
Data(135) = _
"ureameter"
Data(136) = _
"ureametry"
Data(137) = _
"uremia"
Data(138) = _
"uremic"
Data(139) = _
"uremigenic"
Data(140) = _
"ureogenetic"
Data(141) = _
"ureolytic"
Data(142) = _
"ureometer"
Data(143) = _
"ureometry"
Data(144) = _
"ureosecretory"
Data(145) = _
"ureotelic"
Data(146) = _
"ureotelism"
Data(147) = _
"ureter"
Data(148) = _
"ureteric"
Data(149) = _
"ureterocele"
Data(150) = _
"ureterocolic"
Data(151) = _
"ureteroenteric"
Data(152) = _
"ureterolith"
Data(153) = _
"ureteroplasty"
Data(154) = _
"urethotome"
Data(155) = _
"urethra"
Data(156) = _
"urethral"
Data(157) = _
"urethrameter"
Data(158) = _
"urethremorrhage"
Data(159) = _
"urethreurynter"
Data(160) = _
"urethrism"
Data(161) = _
"urethrobulbar"
Data(162) = _
"urethrocele"
Data(163) = _
"urethrometer"
Data(164) = _
"urethrometry"
Data(165) = _
"urethropenile"
Data(166) = _
"urethroplasty"
Data(167) = _
"urethroprostatic"
Data(168) = _
"urethrorrhagia"
Data(169) = _
"urethroscope"
Data(170) = _
"urethroscopic"
Data(171) = _
"urethrotomy"
Data(172) = _
"uretic"
Data(173) = _
"urge"
Data(174) = _
"urgency"
Data(175) = _
"urgent"
Data(176) = _
"urgently"
Data(177) = _
"urger"
Data(178) = _
"uric"
Data(179) = _
"uricolytic"
Data(180) = _
"uricometer"
Data(181) = _
"uricosuric"
Data(182) = _
"uricotelism"
Data(183) = _
"uricotellic"
Data(184) = _
"uridrosis"
Data(185) = _
"urinable"
Data(186) = _
"urinaccelerator"
Data(187) = _
"urinacidometer"
Data(188) = _
"urinal"
Data(189) = _
"urinalysis"
Data(190) = _
"urinary"
Data(191) = _
"urinate"
Data(192) = _
"urination"
Data(193) = _
"urinative"
Data(194) = _
"urine"
Data(195) = _
"uriniferous"
Data(196) = _
"urinific"
Data(197) = _
"uriniparous"
Data(198) = _
"urinogenous"
Data(199) = _
"urinoglucosometer"
Data(200) = _
"urinologist"
Data(201) = _
"urinometer"
Data(202) = _
"urinometry"
Data(203) = _
"urinous"
Data(204) = _
"urn"
Data(205) = _
"urnner"
Data(206) = _
"urnoff"
' "uro-acidimeter" and "uro-azotometer" come before "urobilinogen" because the hyphen after "uro"
' is compared with 'b' (98) and is lower. Between the two hyphenated entries, the character after
' "uro-a" decides: 'c' (99) against 'z' (122).
Data(207) = _
"uro-acidimeter"
Data(208) = _
"uro-azotometer"
Data(209) = _
"urobilinogen"
Data(210) = _
"urocele"
Data(211) = _
"urochordata"
Data(212) = _
"urochromogen"
Data(213) = _
"urocinetic"
Data(214) = _
"urocritierion"
Data(215) = _
"urocyanogen"
Data(216) = _
"urocystic"
Data(217) = _
"urogaster"
Data(218) = _
"urogenital"
Data(219) = _
"urogenous"
Data(220) = _
"urogravimeter"
Data(221) = _
"urokinase"
Data(222) = _
"urokinetic"
Data(223) = _
"urolithiasis"
Data(224) = _
"urologist"
Data(225) = _
"urology"
Data(226) = _
"urometer"
Data(227) = _
"urononcometry"
Data(228) = _
"uronophile"
Data(229) = _
"urophosphometer"
Data(230) = _
"uropoietic"
Data(231) = _
"uropyoureter"
Data(232) = _
"uroreaction"
Data(233) = _
"uroroseinogen"
Data(234) = _
"urorrhodinogen"
Data(235) = _
"urorubinogen"
Data(236) = _
"urosaccharometry"
Data(237) = _
"uroscheocele"
Data(238) = _
"uroseptic"
Data(239) = _
"urostalagmometry"
Data(240) = _
"urostealith"
Data(241) = _
"urotoxic"
Data(242) = _
"urotoxicity"
Data(243) = _
"uroureter"
' A capitalised entry sorts among the lowercase ones by its letters. "Ursa" sits between
' "uroureter" and "ursine" because case is ignored when placing it.
Data(244) = _
"Ursa"
Data(245) = _
"ursine"
Data(246) = _
"urticaria"
Data(247) = _
"urticarial"
Data(248) = _
"urticate"
Data(249) = _
"urtication"
' "Uruguay" is placed as if it were "uruguay". Against "urtication" the third letter decides, 'u'
' (117) over 't' (116). Against "urus" the fourth letter decides, 'g' (103) under 's' (115). The
' capital U has no effect on where it lands.
Data(250) = _
"Uruguay"
Data(251) = _
"urus"
Data(252) = _
"urushiol"
' "us" is a prefix of each entry after it up to "usury" at 297, so it opens that run. Indices 253
' to 297 are the 45 entries that start with "us". "utahlite" at 298 then begins the "ut" entries
' on 't' (116) over 's' (115).
Data(253) = _
"us"
Data(254) = _
"usability"
Data(255) = _
"usable"
Data(256) = _
"usage"
Data(257) = _
"usalbe"
Data(258) = _
"usance"
Data(259) = _
"usascii"
Data(260) = _
"use"
Data(261) = _
"used"
' "used-car" falls between "used" and "useful". "used" is its prefix. Against "useful", the fourth
' character already decides, 'd' (100) before 'f' (102), so the hyphen plays no part in that
' comparison.
Data(262) = _
"used-car"
Data(263) = _
"useful"
Data(264) = _
"usefulness"
Data(265) = _
"useless"
Data(266) = _
"uselessly"
Data(267) = _
"uselessness"
Data(268) = _
"user"
Data(269) = _
"user-defined"
Data(270) = _
"user-friendly"
Data(271) = _
"user-oriented"
Data(272) = _
"user-programmable"
Data(273) = _
"user-specified"
' "userid" comes after the five "user-" compounds at 269 to 273 because, after "user", its 'i'
' (105) is above the hyphen (45). "userkit" then follows on 'k' (107) over 'i'.
Data(274) = _
"userid"
Data(275) = _
"userkit"
Data(276) = _
"usher"
Data(277) = _
"usherette"
Data(278) = _
"using"
Data(279) = _
"usquebaugh"
' "USSR" is placed as if it were "ussr". Against "usquebaugh" the third letter 's' (115) is above
' 'q' (113). Against "ustilaginism" it is below 't' (116). An all-capital entry follows the same
' rule as a capitalised one.
Data(280) = _
"USSR"
Data(281) = _
"ustilaginism"
Data(282) = _
"ustion"
Data(283) = _
"ustrasana"
Data(284) = _
"ustulation"
Data(285) = _
"usual"
Data(286) = _
"usually"
Data(287) = _
"usucapio"
Data(288) = _
"usucaption"
Data(289) = _
"usufruct"
Data(290) = _
"usufructuary"
Data(291) = _
"usurer"
Data(292) = _
"usurious"
Data(293) = _
"usuriousness"
Data(294) = _
"usurp"
Data(295) = _
"usurpation"
Data(296) = _
"usurper"
Data(297) = _
"usury"
Data(298) = _
"utahlite"
Data(299) = _
"utensil"
Data(300) = _
"uterine"
Data(301) = _
"uterini"
Data(302) = _
"uterocele"
Data(303) = _
"uterocolic"
Data(304) = _
"uterofixation"
Data(305) = _
"uterogenic"
Data(306) = _
"uterogestation"
Data(307) = _
"uterolith"
Data(308) = _
"uterologist"
Data(309) = _
"uterometer"
Data(310) = _
"uteropelvic"
Data(311) = _
"uteroplasty"
Data(312) = _
"uterosacral"
Data(313) = _
"uteroscope"
Data(314) = _
"uterothermometry"
Data(315) = _
"uterotonic"
Data(316) = _
"uterotractor"
Data(317) = _
"uterus"
Data(318) = _
"utilise"
Data(319) = _
"utilitarian"
Data(320) = _
"utilitarianism"
Data(321) = _
"utilities"
Data(322) = _
"utility"
' A space (code 32) sorts before "-" (code 45), so "utility function" comes before "utility-type"
' and right after "utility". The space is part of the stored text.
Data(323) = _
"utility function"
Data(324) = _
"utility-type"
Data(325) = _
"utilizable"
Data(326) = _
"utilization"
Data(327) = _
"utilize"
Data(328) = _
"utlesse"
Data(329) = _
"utmost"
Data(330) = _
"utopia"
Data(331) = _
"Utopia"
Data(332) = _
"utopian"
Data(333) = _
"Utopian"
Data(334) = _
"utopianism"
Data(335) = _
"utopianist"
Data(336) = _
"utricle"
Data(337) = _
"utricular"
Data(338) = _
"utriculoplasty"
Data(339) = _
"utriculosaccular"
Data(340) = _
"utter"
Data(341) = _
"utterance"
Data(342) = _
"utterer"
Data(343) = _
"utterly"
Data(344) = _
"uvarovite"
Data(345) = _
"uvccinifer"
Data(346) = _
"uveitic"
Data(347) = _
"uveoplasty"
Data(348) = _
"uvicon"
Data(349) = _
"uviometer"
Data(350) = _
"uviosensitive"
Data(351) = _
"uvula"
Data(352) = _
"uvular"
Data(353) = _
"uwarowite"
Data(354) = _
"uxoricidal"
Data(355) = _
"uxoricide"
Data(356) = _
"uxorious"
Data(357) = _
"Uzbek"
' "Uzbekistan" is the last entry that begins with 'u'. Indices 0 to 358 hold 359 'u' entries, so
' the remaining 641 slots of this array, 359 to 999, hold 'v' entries. Adding or removing a 'u'
' word shifts that boundary by one, and with it the index of every 'v' entry in this array.
Data(358) = _
"Uzbekistan"
' The block passes from words starting with "u" to words starting with "v" here with no marker. A
' block can span more than one initial letter, and an index alone does not say which letter a word
' starts with. "v-mail" precedes "V.D." because "-" (45) sorts before "." (46).
Data(359) = _
"v-mail"
Data(360) = _
"V.D."
Data(361) = _
"vaalite"
Data(362) = _
"vabanite"
Data(363) = _
"vac"
Data(364) = _
"vacancy"
Data(365) = _
"vacant"
Data(366) = _
"vacate"
Data(367) = _
"vacation"
' "vacation-land" comes before "vacationer" because the hyphen (45) after "vacation" is lower than
' 'e' (101). The same comparison puts "vacuum-bottle" and the other "vacuum-" entries ahead of
' "vacuumize".
Data(368) = _
"vacation-land"
Data(369) = _
"vacationer"
Data(370) = _
"vaccigenous"
Data(371) = _
"vaccinable"
Data(372) = _
"vaccinal"
Data(373) = _
"vaccinate"
Data(374) = _
"vaccination"
Data(375) = _
"vaccinationist"
Data(376) = _
"vaccinator"
Data(377) = _
"vaccine"
Data(378) = _
"vaccinia"
Data(379) = _
"vaccinial"
Data(380) = _
"vacciniculturist"
Data(381) = _
"vaccinogen"
Data(382) = _
"vaccinogenous"
Data(383) = _
"vaccinostyle"
Data(384) = _
"vacillate"
Data(385) = _
"vacillating"
Data(386) = _
"vacillation"
Data(387) = _
"vaction"
' "vacu-forming" follows "vaction" on the fourth letter, 'u' (117) over 't' (116). It precedes
' "vacua" because the hyphen is below 'a' (97). "vacuo-junction" at 391 sits between "vacuity" and
' "vacuolar" the same way: once on 'o' over 'i', and once on the hyphen below 'l'.
Data(388) = _
"vacu-forming"
Data(389) = _
"vacua"
Data(390) = _
"vacuity"
Data(391) = _
"vacuo-junction"
Data(392) = _
"vacuolar"
Data(393) = _
"vacuolation"
Data(394) = _
"vacuole"
Data(395) = _
"vacuous"
Data(396) = _
"vacuum"
' The eleven "vacuum-" compounds fill indices 397 to 407 and are ordered by the word after the
' hyphen. "vacuum-cleaner" and "vacuum-cooling" split at the second letter after it, 'l' (108)
' before 'o' (111). "vacuum-impregnated" and "vacuum-insulated" split on 'm' (109) before 'n'
' (110). "vacuumize" at 408 follows them all, since its 'i' is compared against the hyphen.
Data(397) = _
"vacuum-bottle"
Data(398) = _
"vacuum-cleaner"
Data(399) = _
"vacuum-cooling"
Data(400) = _
"vacuum-gauge"
Data(401) = _
"vacuum-impregnated"
Data(402) = _
"vacuum-insulated"
Data(403) = _
"vacuum-meter"
Data(404) = _
"vacuum-packed"
Data(405) = _
"vacuum-pump"
Data(406) = _
"vacuum-tight"
Data(407) = _
"vacuum-tube"
Data(408) = _
"vacuumize"
Data(409) = _
"vadiosclerometer"
Data(410) = _
"vadium"
Data(411) = _
"vadivu"
Data(412) = _
"vag"
Data(413) = _
"vagabond"
Data(414) = _
"vagabondage"
Data(415) = _
"vagarious"
Data(416) = _
"vagary"
Data(417) = _
"vagile-benthon"
Data(418) = _
"vagina"
Data(419) = _
"vaginal"
Data(420) = _
"vaginate"
Data(421) = _
"vaginitis"
Data(422) = _
"vaginocele"
Data(423) = _
"vaginogenic"
Data(424) = _
"vaginolabial"
Data(425) = _
"vaginometer"
Data(426) = _
"vaginoplasty"
Data(427) = _
"vaginovulvar"
Data(428) = _
"vagomimetic"
Data(429) = _
"vagosplanchnic"
Data(430) = _
"vagosympathetic"
Data(431) = _
"vagotonic"
Data(432) = _
"vagotropism"
Data(433) = _
"vagrancy"
Data(434) = _
"vagrant"
Data(435) = _
"vague"
Data(436) = _
"vaguely"
Data(437) = _
"vagueness"
Data(438) = _
"vagus"
Data(439) = _
"vain"
Data(440) = _
"vainglorious"
Data(441) = _
"vainglory"
Data(442) = _
"vainly"
Data(443) = _
"vainness"
Data(444) = _
"vair"
Data(445) = _
"vajrasana"
Data(446) = _
"valance"
Data(447) = _
"vale"
Data(448) = _
"valediction"
Data(449) = _
"valedictory"
Data(450) = _
"valence"
Data(451) = _
"valencianite"
Data(452) = _
"valency"
Data(453) = _
"valentine"
Data(454) = _
"valerate"
Data(455) = _
"valerianate"
Data(456) = _
"valeric"
Data(457) = _
"valet"
Data(458) = _
"valetin"
Data(459) = _
"valetudinarian"
Data(460) = _
"valetudinarianism"
Data(461) = _
"valgus"
Data(462) = _
"valiant"
Data(463) = _
"valib"
Data(464) = _
"valid"
Data(465) = _
"validate"
Data(466) = _
"validation"
Data(467) = _
"validity"
Data(468) = _
"validly"
Data(469) = _
"valise"
Data(470) = _
"valium"
Data(471) = _
"vallate"
Data(472) = _
"vallation"
Data(473) = _
"vallecular"
Data(474) = _
"valley"
Data(475) = _
"vallum"
Data(476) = _
"valmidate"
Data(477) = _
"valor"
Data(478) = _
"valorization"
Data(479) = _
"valorize"
Data(480) = _
"valorous"
Data(481) = _
"valuable"
Data(482) = _
"valuables"
Data(483) = _
"valuably"
Data(484) = _
"valuate"
Data(485) = _
"valuation"
Data(486) = _
"valuator"
Data(487) = _
"value"
' Six "value-" entries at 488 to 493 come between "value" and "valued". Within them,
' "value-linking" precedes "value-of-service" on 'l' (108) against 'o' (111). "value-of-service"
' precedes "value-substitute" on 'o' against 's' (115).
Data(488) = _
"value-added"
Data(489) = _
"value-free"
Data(490) = _
"value-judgment"
Data(491) = _
"value-linking"
Data(492) = _
"value-of-service"
Data(493) = _
"value-substitute"
Data(494) = _
"valued"
Data(495) = _
"valueless"
Data(496) = _
"valuer"
Data(497) = _
"values"
Data(498) = _
"valuta"
Data(499) = _
"valvate"
Data(500) = _
"valve"
Data(501) = _
"valvedless"
Data(502) = _
"valvoplasty"
Data(503) = _
"valvular"
Data(504) = _
"valvuloplasty"
Data(505) = _
"vamoose"
Data(506) = _
"vamp"
Data(507) = _
"vamper"
Data(508) = _
"vampire"
Data(509) = _
"vampirism"
Data(510) = _
"van"
Data(511) = _
"vanadate"
Data(512) = _
"vanadinite"
Data(513) = _
"vanadium"
Data(514) = _
"vanadiumism"
Data(515) = _
"vandalism"
Data(516) = _
"vandalize"
Data(517) = _
"vandenbrandeite"
Data(518) = _
"vandendriesscheite"
Data(519) = _
"vandyked"
Data(520) = _
"vanguard"
Data(521) = _
"vanilla"
Data(522) = _
"vanillin"
Data(523) = _
"vanillism"
Data(524) = _
"vanish"
Data(525) = _
"vanishing"
Data(526) = _
"vanity"
Data(527) = _
"vanner"
Data(528) = _
"vanning"
Data(529) = _
"vanquish"
Data(530) = _
"vantage"
Data(531) = _
"vanward"
Data(532) = _
"vapid"
Data(533) = _
"vapidity"
Data(534) = _
"vapocauterization"
Data(535) = _
"vapor"
Data(536) = _
"vapor-bound"
Data(537) = _
"vapor-laden"
Data(538) = _
"vapor-proof"
Data(539) = _
"vaporific"
Data(540) = _
"vaporimeter"
Data(541) = _
"vaporing"
Data(542) = _
"vaporise"
Data(543) = _
"vaporish"
Data(544) = _
"vaporization"
Data(545) = _
"vaporize"
Data(546) = _
"vaporizer"
Data(547) = _
"vaporometer"
Data(548) = _
"vaporous"
Data(549) = _
"vaporware"
Data(550) = _
"vapory"
Data(551) = _
"vapour"
Data(552) = _
"varability"
Data(553) = _
"varactor"
' "Vargas" is placed as if it were "vargas". It follows "varactor" on the fourth letter, 'g' (103)
' over 'a' (97). It precedes "variability" on the same letter, 'g' under 'i' (105).
Data(554) = _
"Vargas"
Data(555) = _
"variability"
Data(556) = _
"variable"
Data(557) = _
"variable-length"
Data(558) = _
"variable-mu"
Data(559) = _
"variable-pressure"
Data(560) = _
"variable-speed"
Data(561) = _
"variables"
Data(562) = _
"variably"
Data(563) = _
"variance"
Data(564) = _
"variant"
Data(565) = _
"variantion"
Data(566) = _
"variate"
Data(567) = _
"variation"
Data(568) = _
"variational"
Data(569) = _
"variations"
Data(570) = _
"variator"
Data(571) = _
"varication"
Data(572) = _
"varicellation"
Data(573) = _
"varicellization"
Data(574) = _
"varicocele"
Data(575) = _
"varicoele"
Data(576) = _
"varicole"
Data(577) = _
"varicosclerosation"
Data(578) = _
"varicose"
Data(579) = _
"varicosity"
Data(580) = _
"varied"
Data(581) = _
"variegate"
Data(582) = _
"variegated"
Data(583) = _
"variegation"
Data(584) = _
"varietal"
Data(585) = _
"variety"
Data(586) = _
"variform"
Data(587) = _
"varigroove"
Data(588) = _
"variocoupler"
Data(589) = _
"variode"
Data(590) = _
"variohm"
Data(591) = _
"variola"
Data(592) = _
"variolar"
Data(593) = _
"variolate"
Data(594) = _
"variolation"
Data(595) = _
"variolic"
Data(596) = _
"variolite"
Data(597) = _
"variolization"
Data(598) = _
"varioloid"
Data(599) = _
"variolous"
Data(600) = _
"variometer"
Data(601) = _
"varioorum"
Data(602) = _
"variorum"
Data(603) = _
"various"
Data(604) = _
"variplotter"
Data(605) = _
"variscite"
Data(606) = _
"variscite-matrix"
Data(607) = _
"varistor"
Data(608) = _
"varistructure"
Data(609) = _
"varistructured"
Data(610) = _
"varitron"
Data(611) = _
"varity"
Data(612) = _
"varityper"
Data(613) = _
"varix"
Data(614) = _
"varlet"
Data(615) = _
"varmint"
Data(616) = _
"varnish"
Data(617) = _
"varnishing"
Data(618) = _
"varolian"
Data(619) = _
"varsity"
Data(620) = _
"varus"
Data(621) = _
"vary"
Data(622) = _
"vascula"
Data(623) = _
"vascular"
Data(624) = _
"vascularity"
Data(625) = _
"vascularization"
Data(626) = _
"vascularize"
Data(627) = _
"vasculature"
Data(628) = _
"vasculolymphatic"
Data(629) = _
"vasculomotor"
Data(630) = _
"vasculum"
Data(631) = _
"vase"
Data(632) = _
"vasectomy"
Data(633) = _
"vaseline"
Data(634) = _
"vashegyite"
Data(635) = _
"vasifaction"
Data(636) = _
"vasifactive"
Data(637) = _
"vasiformation"
Data(638) = _
"vaso-inhibitor"
Data(639) = _
"vaso-inhibitory"
Data(640) = _
"vasoconstriction"
Data(641) = _
"vasoconstrictive"
Data(642) = _
"vasoconstrictor"
Data(643) = _
"vasodepression"
Data(644) = _
"vasodepressor"
Data(645) = _
"vasodilatation"
Data(646) = _
"vasodilation"
Data(647) = _
"vasodilative"
Data(648) = _
"vasodilator"
Data(649) = _
"vasoformation"
Data(650) = _
"vasoganglion"
Data(651) = _
"vasohypertonic"
Data(652) = _
"vasohypotonic"
Data(653) = _
"vasomotion"
Data(654) = _
"vasomotor"
Data(655) = _
"vasomotoricity"
Data(656) = _
"vasoparesis"
Data(657) = _
"vasopressor"
Data(658) = _
"vasopuncture"
Data(659) = _
"vasorelaxation"
Data(660) = _
"vasoresection"
Data(661) = _
"vasosection"
Data(662) = _
"vasosensory"
Data(663) = _
"vasospastic"
Data(664) = _
"vasotonic"
Data(665) = _
"vasotrophic"
Data(666) = _
"vasovesicalitis"
Data(667) = _
"vassal"
Data(668) = _
"vast"
Data(669) = _
"vastitude"
Data(670) = _
"vastly"
Data(671) = _
"vastness"
Data(672) = _
"vastum"
Data(673) = _
"vasty"
Data(674) = _
"vat"
Data(675) = _
"vatayanasana"
Data(676) = _
"vatflation"
Data(677) = _
"vatic"
Data(678) = _
"vaticinal"
Data(679) = _
"vaticinate"
Data(680) = _
"vaticination"
Data(681) = _
"vaticinator"
Data(682) = _
"vatman"
Data(683) = _
"vaudeville"
Data(684) = _
"vaudevillian"
Data(685) = _
"vault"
Data(686) = _
"vault-cash"
Data(687) = _
"vaulted"
Data(688) = _
"vaulter"
Data(689) = _
"vaulting"
Data(690) = _
"vaunt"
Data(691) = _
"vaunting"
' "veal" is the first "ve" entry. The "va" entries run from "vaalite" at 361 to "vaunting" at 691,
' 331 in all. They come after "v-mail" and "V.D." at 359 and 360, whose second characters are
' punctuation and so are lower than any letter.
Data(692) = _
"veal"
Data(693) = _
"vealy"
Data(694) = _
"vebtrosity"
Data(695) = _
"vebtrovesicofixation"
Data(696) = _
"vebturimeter"
Data(697) = _
"vection"
Data(698) = _
"vectograph"
Data(699) = _
"vectographic"
Data(700) = _
"vectolite"
Data(701) = _
"vector"
' Three entries between "vector" and "vectorial" show how the position of a hyphen decides order.
' "vector-matrix" and "vector-oriented" have the hyphen straight after "vector", below any letter,
' so they come first and split on 'm' (109) against 'o' (111). "vectored-thrust" has 'e' (101) in
' that position instead. That is above the hyphen but below the 'i' (105) of "vectorial", so it
' sits between them.
Data(702) = _
"vector-matrix"
Data(703) = _
"vector-oriented"
Data(704) = _
"vectored-thrust"
Data(705) = _
"vectorial"
Data(706) = _
"vectoring"
Data(707) = _
"vectorizable"
Data(708) = _
"vectorization"
Data(709) = _
"vectorizer"
Data(710) = _
"vectorscope"
Data(711) = _
"vecttigalia"
Data(712) = _
"vectura"
Data(713) = _
"vedette"
Data(714) = _
"vediotext"
Data(715) = _
"vee"
Data(716) = _
"veep"
Data(717) = _
"veer"
Data(718) = _
"veery"
Data(719) = _
"veganism"
Data(720) = _
"vegetable"
Data(721) = _
"vegetable-feeder"
Data(722) = _
"vegetables"
Data(723) = _
"vegetal"
Data(724) = _
"vegetality"
Data(725) = _
"vegetarian"
Data(726) = _
"vegetarianism"
Data(727) = _
"vegetate"
Data(728) = _
"vegetation"
Data(729) = _
"vegetative"
Data(730) = _
"vehemence"
Data(731) = _
"vehement"
Data(732) = _
"vehicle"
Data(733) = _
"vehicular"
Data(734) = _
"veil"
Data(735) = _
"veiled"
Data(736) = _
"veilign"
Data(737) = _
"veiling"
Data(738) = _
"vein"
Data(739) = _
"veined"
Data(740) = _
"veining"
Data(741) = _
"veiny"
Data(742) = _
"vejocity"
Data(743) = _
"vejours"
Data(744) = _
"velamen"
Data(745) = _
"velamentous"
Data(746) = _
"velar"
Data(747) = _
"velarium"
Data(748) = _
"velate"
Data(749) = _
"veld"
Data(750) = _
"velleity"
Data(751) = _
"vellicate"
Data(752) = _
"vellication"
Data(753) = _
"vellum"
Data(754) = _
"velocimeter"
Data(755) = _
"velocipede"
Data(756) = _
"velocity"
Data(757) = _
"velodrome"
Data(758) = _
"velodyne"
Data(759) = _
"velograph"
Data(760) = _
"velometer"
Data(761) = _
"velour"
Data(762) = _
"velours"
Data(763) = _
"velum"
Data(764) = _
"velure"
Data(765) = _
"velutinous"
Data(766) = _
"velvet"
Data(767) = _
"velveteen"
Data(768) = _
"velvety"
Data(769) = _
"vena"
Data(770) = _
"venae"
Data(771) = _
"venal"
Data(772) = _
"venality"
Data(773) = _
"venation"
Data(774) = _
"vend"
Data(775) = _
"vendee"
Data(776) = _
"vender"
Data(777) = _
"vendetta"
Data(778) = _
"vendettist"
Data(779) = _
"vendibility"
Data(780) = _
"vendible"
Data(781) = _
"vending"
Data(782) = _
"venditio"
Data(783) = _
"vendition"
Data(784) = _
"venditor"
Data(785) = _
"vendor"
Data(786) = _
"vendue"
Data(787) = _
"veneer"
Data(788) = _
"venegar"
Data(789) = _
"venenate"
Data(790) = _
"venenation"
Data(791) = _
"veneniferous"
Data(792) = _
"venenific"
Data(793) = _
"venenosalivary"
Data(794) = _
"venenosity"
Data(795) = _
"venenous"
Data(796) = _
"venepuncture"
Data(797) = _
"venerability"
Data(798) = _
"venerable"
Data(799) = _
"venerate"
Data(800) = _
"veneration"
Data(801) = _
"venerator"
Data(802) = _
"venereal"
Data(803) = _
"venereologist"
Data(804) = _
"venerism"
Data(805) = _
"venery"
Data(806) = _
"venesection"
Data(807) = _
"venesuture"
Data(808) = _
"venetian"
' "Venezuela" is placed as if it were "venezuela". It follows "venetian" on the fifth letter, 'z'
' (122) over 't' (116). It precedes "vengeance" on the fourth letter, 'e' (101) under 'g' (103).
Data(809) = _
"Venezuela"
Data(810) = _
"vengeance"
Data(811) = _
"vengeful"
Data(812) = _
"venial"
Data(813) = _
"veniality"
Data(814) = _
"venipuncture"
Data(815) = _
"venire"
Data(816) = _
"venireman"
Data(817) = _
"venison"
Data(818) = _
"venisuture"
' "veno-auricular" follows "venisuture" because its fourth letter 'o' (111) is above 'i' (105). It
' precedes "venogen" because the hyphen comes before 'g'.
Data(819) = _
"veno-auricular"
Data(820) = _
"venogen"
Data(821) = _
"venogram"
Data(822) = _
"venom"
Data(823) = _
"venomization"
Data(824) = _
"venomosalivary"
Data(825) = _
"venomotor"
Data(826) = _
"venomous"
Data(827) = _
"venopressor"
Data(828) = _
"venosity"
Data(829) = _
"venothrombotic"
Data(830) = _
"venotnation"
Data(831) = _
"venous"
Data(832) = _
"vent"
Data(833) = _
"vent-agglomerate"
Data(834) = _
"vent-peg"
Data(835) = _
"vent-pipe"
Data(836) = _
"vent-plug"
Data(837) = _
"ventage"
Data(838) = _
"venter"
Data(839) = _
"venthole"
Data(840) = _
"ventiduct"
Data(841) = _
"ventil"
Data(842) = _
"ventilate"
Data(843) = _
"ventilated"
Data(844) = _
"ventilating"
Data(845) = _
"ventilation"
Data(846) = _
"ventilative"
Data(847) = _
"ventilator"
Data(848) = _
"venting"
Data(849) = _
"ventral"
Data(850) = _
"ventricle"
Data(851) = _
"ventricles"
Data(852) = _
"ventricular"
Data(853) = _
"ventriculometry"
Data(854) = _
"ventriculonector"
Data(855) = _
"ventriculopuncture"
Data(856) = _
"ventriduction"
Data(857) = _
"ventriflexion"
Data(858) = _
"ventriloquial"
Data(859) = _
"ventriloquism"
Data(860) = _
"ventriloquist"
Data(861) = _
"ventriloquize"
Data(862) = _
"ventriloquy"
Data(863) = _
"ventrofixation"
Data(864) = _
"ventromedian"
Data(865) = _
"ventrosuspension"
Data(866) = _
"venture"
Data(867) = _
"venturer"
Data(868) = _
"venturesome"
' The two "venturi-" entries follow "venturesome" because, after "ventur", 'i' (105) is above 'e'
' (101). "venturi-meter" precedes "venturi-tube" on 'm' against 't'. "venturous" follows both on
' 'o' (111) against 'i'.
Data(869) = _
"venturi-meter"
Data(870) = _
"venturi-tube"
Data(871) = _
"venturous"
Data(872) = _
"venue"
Data(873) = _
"venular"
Data(874) = _
"venule"
' "Venus" is placed as if it were "venus". It follows "venule" on the fifth letter, 's' (115) over
' 'l' (108). It precedes "veracious" on the third letter, 'n' (110) under 'r' (114), so it closes
' the "ven" entries.
Data(875) = _
"Venus"
Data(876) = _
"veracious"
Data(877) = _
"veracity"
Data(878) = _
"veranda"
Data(879) = _
"verapamil"
Data(880) = _
"verb"
Data(881) = _
"verbal"
Data(882) = _
"verbalise"
Data(883) = _
"verbalization"
Data(884) = _
"verbalize"
Data(885) = _
"verbatim"
Data(886) = _
"verbena"
Data(887) = _
"verbiage"
Data(888) = _
"verbify"
Data(889) = _
"verbigeration"
Data(890) = _
"verbose"
Data(891) = _
"verbosity"
Data(892) = _
"verbunko"
Data(893) = _
"verdancy"
Data(894) = _
"verdant"
Data(895) = _
"verdelite"
Data(896) = _
"verderer"
Data(897) = _
"verdict"
Data(898) = _
"verdigris"
Data(899) = _
"Verdite"
Data(900) = _
"verdolite"
Data(901) = _
"verdunization"
Data(902) = _
"verdure"
Data(903) = _
"verdurous"
Data(904) = _
"verge"
Data(905) = _
"verge-perforated"
Data(906) = _
"vergency"
Data(907) = _
"verger"
Data(908) = _
"veridical"
Data(909) = _
"veriest"
Data(910) = _
"verifiability"
Data(911) = _
"verifiable"
Data(912) = _
"verification"
Data(913) = _
"verifier"
Data(914) = _
"verify"
Data(915) = _
"verifying"
Data(916) = _
"verily"
Data(917) = _
"verisimilar"
Data(918) = _
"verisimilitude"
Data(919) = _
"verism"
Data(920) = _
"veritable"
Data(921) = _
"veritably"
Data(922) = _
"verity"
Data(923) = _
"verjuice"
Data(924) = _
"verjuiced"
Data(925) = _
"vermeil"
Data(926) = _
"vermeile"
Data(927) = _
"vermian"
Data(928) = _
"vermicelli"
Data(929) = _
"vermicide"
Data(930) = _
"vermicular"
Data(931) = _
"vermiculate"
Data(932) = _
"vermiculation"
Data(933) = _
"vermiculite"
Data(934) = _
"vermiform"
Data(935) = _
"vermifuge"
Data(936) = _
"vermilion"
Data(937) = _
"vermilite"
Data(938) = _
"vermin"
Data(939) = _
"vermination"
Data(940) = _
"verminosis"
Data(941) = _
"verminotic"
Data(942) = _
"verminous"
Data(943) = _
"Vermont"
Data(944) = _
"vernacular"
Data(945) = _
"vernal"
Data(946) = _
"vernalization"
Data(947) = _
"vernalize"
Data(948) = _
"vernation"
Data(949) = _
"vernier"
Data(950) = _
"vernissage"
Data(951) = _
"vernitel"
Data(952) = _
"verodigen"
Data(953) = _
"verole"
Data(954) = _
"veronalism"
Data(955) = _
"verruca"
Data(956) = _
"verrucose"
' "vers-librist" follows "verrucose" on the fourth letter, 's' over 'r'. It is the first "vers"
' entry because the hyphen after "vers" is lower than the 'a' of "versa". "Versailles" then
' follows "versa", which is its prefix. "versal" follows "Versailles" on the sixth letter, 'l'
' (108) over 'i' (105).
Data(957) = _
"vers-librist"
Data(958) = _
"versa"
Data(959) = _
"Versailles"
Data(960) = _
"versal"
Data(961) = _
"versant"
Data(962) = _
"versatile"
Data(963) = _
"versatility"
Data(964) = _
"verse"
Data(965) = _
"versed"
Data(966) = _
"versemonger"
Data(967) = _
"versicle"
Data(968) = _
"versicolor"
Data(969) = _
"versiera"
Data(970) = _
"versification"
Data(971) = _
"versifier"
Data(972) = _
"versify"
Data(973) = _
"versine"
Data(974) = _
"version"
Data(975) = _
"verso"
Data(976) = _
"verst"
Data(977) = _
"versus"
Data(978) = _
"vert"
Data(979) = _
"vertaplane"
Data(980) = _
"vertebra"
Data(981) = _
"vertebral"
Data(982) = _
"vertebrarterial"
Data(983) = _
"vertebrate"
Data(984) = _
"vertebrated"
Data(985) = _
"vertebrates"
Data(986) = _
"vertebration"
' "vertebro-arterial" comes after "vertebration" because, after "vertebr", 'o' (111) is above 'a'
' (97). "vertebrosacral" follows it because the hyphen is below 's'.
Data(987) = _
"vertebro-arterial"
Data(988) = _
"vertebrosacral"
Data(989) = _
"vertex"
' "verti-circuit" follows "vertex" on the fifth letter, 'i' over 'e'. It precedes "vertical"
' because the hyphen is below 'c'. "vertical-shaft-type" and "vertical-shell-type" then split at
' "sha" against "she", 'a' (97) before 'e' (101), and their second hyphens are never reached.
Data(990) = _
"verti-circuit"
Data(991) = _
"vertical"
Data(992) = _
"vertical-shaft-type"
Data(993) = _
"vertical-shell-type"
Data(994) = _
"verticality"
Data(995) = _
"verticalleg"
Data(996) = _
"vertically"
Data(997) = _
"verticil"
Data(998) = _
"verticillate"
Data(999) = _
"vertiginous"
' Assigning an array copies only the reference, so from here on EngData_87 and Data name the same
' 1000 elements. Data is local and is not written again below, so the stored block does not change
' after this line. If any assignment above throws, this line is never reached and EngData_87 keeps
' whatever it held before the call.
EngData_87 = Data

' A second array is needed because EngData_87 now shares Data's elements. Writing the next words
' into Data would change EngData_87 as well, and assigning EngData_88 = Data would leave both
' fields pointing at one array. Data2 continues the run directly: Data(999) holds "vertiginous"
' and Data2(0) holds "vertigo". The size rules of Data apply here too: 1000 Object elements at
' indices 0 to 999, each assigned once.
Dim Data2(999)
' Index 0 here is the 1001st word handled by this Sub. The position in the combined run is 1000
' plus the Data2 index, so Data2(13), "very", is word 1013 of the two blocks.
Data2(0) = _
"vertigo"
Data2(1) = _
"vertijet"
Data2(2) = _
"vertimeter"
Data2(3) = _
"vertiplane"
Data2(4) = _
"vertistat"
Data2(5) = _
"vertodyne"
Data2(6) = _
"vertol"
Data2(7) = _
"vertometer"
Data2(8) = _
"vertoplane"
Data2(9) = _
"vertual"
Data2(10) = _
"vervain"
Data2(11) = _
"verve"
Data2(12) = _
"vervet"
Data2(13) = _
"very"
' "very" is a prefix of "very-long-range", so it comes first. "vesanic" follows on the third
' letter, 's' (115) over 'r' (114).
Data2(14) = _
"very-long-range"
Data2(15) = _
"vesanic"
Data2(16) = _
"vesica"
Data2(17) = _
"vesicant"
Data2(18) = _
"vesicate"
Data2(19) = _
"vesicle"
Data2(20) = _
"vesicocavernous"
Data2(21) = _
"vesicocele"
Data2(22) = _
"vesicofixation"
Data2(23) = _
"vesicoprosatic"
Data2(24) = _
"vesicopubic"
Data2(25) = _
"vesicopuncture"
Data2(26) = _
"vesicopustule"
Data2(27) = _
"vesicular"
Data2(28) = _
"vesiculobronchial"
Data2(29) = _
"vesiculocavernous"
Data2(30) = _
"vesiculotubular"
Data2(31) = _
"vesper"
Data2(32) = _
"vespiary"
Data2(33) = _
"vespid"
Data2(34) = _
"vespine"
Data2(35) = _
"vessel"
Data2(36) = _
"vest"
' "vest-pocket" sits right after "vest" and before "vestal". "vest" is its prefix, and after that
' prefix the hyphen is below 'a'.
Data2(37) = _
"vest-pocket"
Data2(38) = _
"vestal"
Data2(39) = _
"vested"
Data2(40) = _
"vestee"
Data2(41) = _
"vestibula"
Data2(42) = _
"vestibular"
Data2(43) = _
"vestibulate"
Data2(44) = _
"vestibule"
Data2(45) = _
"vestige"
Data2(46) = _
"vestiges"
Data2(47) = _
"vestigial"
Data2(48) = _
"vestment"
Data2(49) = _
"vestry"
Data2(50) = _
"vestryman"
Data2(51) = _
"vesture"
Data2(52) = _
"vesuvianite"
Data2(53) = _
"vet"
Data2(54) = _
"vetch"
Data2(55) = _
"vetchling"
Data2(56) = _
"veteran"
Data2(57) = _
"veterans"
Data2(58) = _
"veterinarian"
Data2(59) = _
"veterinary"
Data2(60) = _
"veto"
Data2(61) = _
"vetoer"
Data2(62) = _
"vetoing"
Data2(63) = _
"vex"
Data2(64) = _
"vexation"
Data2(65) = _
"vexatious"
Data2(66) = _
"vexed"
Data2(67) = _
"vexedly"
Data2(68) = _
"vexilla"
Data2(69) = _
"vexillar"
Data2(70) = _
"vexillary"
Data2(71) = _
"vexillum"
Data2(72) = _
"vexing"
' "via" at 73 is the first "vi" entry. Indices 0 to 72 of this array, 73 entries, all begin with
' "ve". They continue the "ve" run that starts at "veal", index 692 of the first array, for 308 +
' 73 = 381 "ve" entries across both arrays.
Data2(73) = _
"via"
Data2(74) = _
"viability"
Data2(75) = _
"viable"
Data2(76) = _
"viaduct"
Data2(77) = _
"vial"
Data2(78) = _
"viand"
Data2(79) = _
"viands"
Data2(80) = _
"viatic"
Data2(81) = _
"viaticum"
Data2(82) = _
"vibhavatanha"
Data2(83) = _
"vibist"
Data2(84) = _
"vibrancy"
Data2(85) = _
"vibrant"
Data2(86) = _
"vibraphone"
Data2(87) = _
"vibraphonist"
Data2(88) = _
"vibrate"
Data2(89) = _
"vibratile"
Data2(90) = _
"vibratility"
Data2(91) = _
"vibrating"
Data2(92) = _
"vibration"
Data2(93) = _
"vibration-proof"
Data2(94) = _
"vibration-rotation"
Data2(95) = _
"vibrational"
Data2(96) = _
"vibrative"
Data2(97) = _
"vibrato"
Data2(98) = _
"vibrator"
Data2(99) = _
"vibratory"
Data2(100) = _
"vibrissa"
Data2(101) = _
"vibrissae"
' "vibro-bench" and "vibro-hoe" follow "vibrissae" because, after "vibr", 'o' (111) is above 'i'
' (105). They precede "vibrograph" because the hyphen is below 'g'. Between the two, 'b' comes
' before 'h'.
Data2(102) = _
"vibro-bench"
Data2(103) = _
"vibro-hoe"
Data2(104) = _
"vibrograph"
Data2(105) = _
"vibromassage"
Data2(106) = _
"vibrometer"
Data2(107) = _
"vibrophone"
Data2(108) = _
"vibroscope"
Data2(109) = _
"viburnum"
Data2(110) = _
"vic"
Data2(111) = _
"vicar"
Data2(112) = _
"vicar-general"
Data2(113) = _
"vicaress"
Data2(114) = _
"vicarial"
Data2(115) = _
"vicarious"
Data2(116) = _
"vice"
' The seventeen "vice-" compounds occupy indices 117 to 133, between "vice" at 116 and
' "vicechairman" at 134. "vice-chairman" at 118 and "vicechairman" at 134 are different strings
' sixteen places apart, because the hyphen pulls the first one into the compound group. Inside the
' group, "vice-consul" precedes "vice-consulate" as its prefix.
Data2(117) = _
"vice-admiral"
Data2(118) = _
"vice-chairman"
Data2(119) = _
"vice-chancellor"
Data2(120) = _
"vice-consul"
Data2(121) = _
"vice-consulate"
Data2(122) = _
"vice-gerent"
Data2(123) = _
"vice-governor"
Data2(124) = _
"vice-king"
Data2(125) = _
"vice-minister"
Data2(126) = _
"vice-premier"
Data2(127) = _
"vice-presidency"
Data2(128) = _
"vice-president"
Data2(129) = _
"vice-principal"
Data2(130) = _
"vice-regent"
Data2(131) = _
"vice-treasurer"
Data2(132) = _
"vice-versa"
Data2(133) = _
"vice-warden"
Data2(134) = _
"vicechairman"
Data2(135) = _
"vicegerency"
Data2(136) = _
"vicegerent"
Data2(137) = _
"vicenary"
Data2(138) = _
"vicennial"
Data2(139) = _
"viceregal"
Data2(140) = _
"vicereine"
Data2(141) = _
"viceroy"
Data2(142) = _
"viceroyalty"
Data2(143) = _
"vicinage"
Data2(144) = _
"vicinal"
Data2(145) = _
"vicinity"
Data2(146) = _
"vicious"
Data2(147) = _
"vicissitude"
Data2(148) = _
"vicissitudes"
Data2(149) = _
"vicissitudinary"
Data2(150) = _
"vicissitudinous"
Data2(151) = _
"vicontiel"
Data2(152) = _
"vicountiel"
Data2(153) = _
"victim"
Data2(154) = _
"victimization"
Data2(155) = _
"victimize"
Data2(156) = _
"victimless"
Data2(157) = _
"victimologist"
Data2(158) = _
"victimology"
Data2(159) = _
"victor"
' "Victoria" is placed as if it were "victoria" and sits between "victor" and "victorine".
' "victor" is its prefix. Against "victorine", the eighth character decides: 'a' (97) against 'n'
' (110).
Data2(160) = _
"Victoria"
Data2(161) = _
"victorine"
Data2(162) = _
"victorious"
Data2(163) = _
"victory"
Data2(164) = _
"victress"
Data2(165) = _
"victual"
Data2(166) = _
"victualage"
Data2(167) = _
"victualler"
Data2(168) = _
"vicugna"
Data2(169) = _
"vicuna"
Data2(170) = _
"videlicet"
Data2(171) = _
"video"
' The six "video-" entries at 172 to 177 come before "videocassette" at 178 because the hyphen is
' below 'c'. "video-disc" at 172 and "videodisc" at 182 are separate strings ten slots apart.
Data2(172) = _
"video-disc"
Data2(173) = _
"video-graph"
Data2(174) = _
"video-in"
Data2(175) = _
"video-out"
Data2(176) = _
"video-phone"
Data2(177) = _
"video-unit"
Data2(178) = _
"videocassette"
Data2(179) = _
"videocast"
Data2(180) = _
"videoconference"
Data2(181) = _
"videocorder"
Data2(182) = _
"videodisc"
Data2(183) = _
"videodisk"
Data2(184) = _
"videoengineer"
Data2(185) = _
"videogame"
Data2(186) = _
"videognosis"
Data2(187) = _
"videogram"
Data2(188) = _
"videograph"
Data2(189) = _
"videography"
Data2(190) = _
"videometer"
Data2(191) = _
"videophone"
Data2(192) = _
"videoplayer"
Data2(193) = _
"videorecording"
Data2(194) = _
"videoscan"
Data2(195) = _
"videoscene"
Data2(196) = _
"videotape"
Data2(197) = _
"videotelephone"
Data2(198) = _
"videotex"
Data2(199) = _
"videotext"
Data2(200) = _
"vidette"
Data2(201) = _
"vidicon"
' "vidicon/computer" follows "vidicon" as a longer string with that prefix, so here the slash (47)
' is never compared with a letter. It precedes "vidimus" because the fifth character, 'c' (99)
' against 'm' (109), already differs before the slash is reached.
Data2(202) = _
"vidicon/computer"
Data2(203) = _
"vidimus"
Data2(204) = _
"viduage"
Data2(205) = _
"vidual"
Data2(206) = _
"viduity"
Data2(207) = _
"vie"
Data2(208) = _
"vielle"
' A shorter word sorts before a longer one that starts with it, whatever the case. "Vietnam"
' therefore comes before "vietnamese" even though it is capitalised and the other is not.
Data2(209) = _
"Vietnam"
Data2(210) = _
"vietnamese"
Data2(211) = _
"view"
Data2(212) = _
"view-factor"
Data2(213) = _
"viewcaster"
Data2(214) = _
"viewdata"
Data2(215) = _
"viewer"
Data2(216) = _
"viewfinder"
Data2(217) = _
"viewfinding"
Data2(218) = _
"viewing"
Data2(219) = _
"viewless"
Data2(220) = _
"viewphone"
Data2(221) = _
"viewpoint"
Data2(222) = _
"viewport"
Data2(223) = _
"views"
Data2(224) = _
"viewstudent"
Data2(225) = _
"viewy"
Data2(226) = _
"vigesimal"
Data2(227) = _
"vigil"
Data2(228) = _
"vigilambulism"
Data2(229) = _
"vigilance"
Data2(230) = _
"vigilant"
Data2(231) = _
"vigilante"
Data2(232) = _
"vignette"
Data2(233) = _
"vignetting"
Data2(234) = _
"vigor"
Data2(235) = _
"vigorish"
Data2(236) = _
"vigorite"
Data2(237) = _
"vigorous"
Data2(238) = _
"vigorously"
Data2(239) = _
"vigorousness"
Data2(240) = _
"vigour"
Data2(241) = _
"vihara"
Data2(242) = _
"vijnana"
Data2(243) = _
"vikalabhojana"
' This is another case pair with the lowercase form first. The same order holds for
' "virgo"/"Virgo", "vodka"/"Vodka" and "washington"/"Washington" further down.
Data2(244) = _
"viking"
Data2(245) = _
"Viking"
Data2(246) = _
"vile"
Data2(247) = _
"vilification"
Data2(248) = _
"vilifier"
Data2(249) = _
"vilify"
Data2(250) = _
"vilipend"
Data2(251) = _
"villa"
Data2(252) = _
"villadom"
Data2(253) = _
"village"
Data2(254) = _
"villager"
Data2(255) = _
"villagers"
Data2(256) = _
"villain"
Data2(257) = _
"villainess"
Data2(258) = _
"villainous"
Data2(259) = _
"villainy"
Data2(260) = _
"villanella"
Data2(261) = _
"villatic"
Data2(262) = _
"villein"
Data2(263) = _
"villi"
Data2(264) = _
"villiferous"
Data2(265) = _
"villiform"
Data2(266) = _
"villose"
Data2(267) = _
"villosity"
Data2(268) = _
"villous"
Data2(269) = _
"villus"
Data2(270) = _
"viluite"
Data2(271) = _
"vilylon"
Data2(272) = _
"vim"
Data2(273) = _
"vimala"
Data2(274) = _
"vimineous"
Data2(275) = _
"vina"
Data2(276) = _
"vinaceous"
Data2(277) = _
"vinaigrette"
Data2(278) = _
"vincennite"
Data2(279) = _
"vincible"
Data2(280) = _
"vinculum"
Data2(281) = _
"vindex"
Data2(282) = _
"vindharas"
Data2(283) = _
"vindicability"
Data2(284) = _
"vindicable"
Data2(285) = _
"vindicate"
Data2(286) = _
"vindication"
Data2(287) = _
"vindicative"
Data2(288) = _
"vindicator"
Data2(289) = _
"vindicatory"
Data2(290) = _
"vindictive"
Data2(291) = _
"vine"
Data2(292) = _
"vinedresser"
Data2(293) = _
"vinegar"
Data2(294) = _
"vinegarroon"
Data2(295) = _
"vinegary"
Data2(296) = _
"vinery"
Data2(297) = _
"vineyard"
Data2(298) = _
"viniculture"
Data2(299) = _
"viniferous"
Data2(300) = _
"vinification"
Data2(301) = _
"vining"
Data2(302) = _
"vino"
Data2(303) = _
"vinometer"
Data2(304) = _
"vinosity"
Data2(305) = _
"vinous"
Data2(306) = _
"vintage"
Data2(307) = _
"vintager"
Data2(308) = _
"vintner"
Data2(309) = _
"viny"
Data2(310) = _
"vinyl"
' A trailing hyphen is stored as written. Nothing in this Sub trims, lowercases or otherwise
' changes an entry, so each literal goes into the array exactly as typed.
Data2(311) = _
"vinyl-"
Data2(312) = _
"vinylon"
Data2(313) = _
"viol"
Data2(314) = _
"viola"
Data2(315) = _
"violable"
Data2(316) = _
"violane"
Data2(317) = _
"violate"
Data2(318) = _
"violation"
Data2(319) = _
"violative"
Data2(320) = _
"violator"
Data2(321) = _
"violence"
Data2(322) = _
"violent"
' "violent-tempered" comes between "violent" and "violently" because the hyphen is below 'l'.
' "violentpossession" at 325 has no hyphen and lands after "violently" on 'p' (112) over 'l'
' (108).
Data2(323) = _
"violent-tempered"
Data2(324) = _
"violently"
Data2(325) = _
"violentpossession"
Data2(326) = _
"violescent"
Data2(327) = _
"violet"
Data2(328) = _
"violetish"
Data2(329) = _
"violin"
Data2(330) = _
"violinist"
Data2(331) = _
"violist"
Data2(332) = _
"violite"
Data2(333) = _
"violoncellist"
Data2(334) = _
"violoncello"
Data2(335) = _
"viosterol"
' "VIP" is placed as if it were "vip". After "vi", its 'p' (112) is above the 'o' (111) of
' "viosterol". It is also a prefix of "viper", so it comes first among the "vip" entries.
Data2(336) = _
"VIP"
Data2(337) = _
"viper"
Data2(338) = _
"viperine"
Data2(339) = _
"viperish"
Data2(340) = _
"viperous"
Data2(341) = _
"viraginity"
Data2(342) = _
"virago"
Data2(343) = _
"viral"
Data2(344) = _
"virelay"
Data2(345) = _
"vireo"
Data2(346) = _
"virescence"
Data2(347) = _
"virescent"
Data2(348) = _
"virgate"
Data2(349) = _
"virgin"
Data2(350) = _
"virginal"
' "Virginia" is placed as if it were "virginia". Against "virginal" the seventh character decides,
' 'i' (105) over 'a' (97). Against "virginity" the eighth character decides, 'a' (97) under 't'
' (116).
Data2(351) = _
"Virginia"
Data2(352) = _
"virginity"
Data2(353) = _
"virgo"
Data2(354) = _
"Virgo"
Data2(355) = _
"virgulate"
Data2(356) = _
"virial"
Data2(357) = _
"viridescence"
Data2(358) = _
"viridescent"
Data2(359) = _
"viridian"
Data2(360) = _
"viridine"
Data2(361) = _
"viridity"
Data2(362) = _
"virile"
Data2(363) = _
"virilescence"
Data2(364) = _
"viriligenic"
Data2(365) = _
"virilism"
Data2(366) = _
"virility"
Data2(367) = _
"virologist"
Data2(368) = _
"virology"
Data2(369) = _
"virose"
Data2(370) = _
"virosis"
Data2(371) = _
"virtu"
Data2(372) = _
"virtual"
Data2(373) = _
"virtually"
Data2(374) = _
"virtue"
Data2(375) = _
"virtues"
Data2(376) = _
"virtuosity"
Data2(377) = _
"virtuoso"
Data2(378) = _
"virtuous"
Data2(379) = _
"virucide"
Data2(380) = _
"virulence"
Data2(381) = _
"virulent"
Data2(382) = _
"virus"
Data2(383) = _
"virus-interference"
Data2(384) = _
"virusafe"
' "vis-a-vis" opens the "vis" entries because its hyphen is below the 'a' of "visa". It follows
' "virusafe" on the third letter, 's' (115) over 'r' (114), so every "vir" entry comes before it,
' hyphenated or not.
Data2(385) = _
"vis-a-vis"
Data2(386) = _
"visa"
Data2(387) = _
"visage"
Data2(388) = _
"viscera"
Data2(389) = _
"visceral"
Data2(390) = _
"visceralism"
Data2(391) = _
"viscerate"
Data2(392) = _
"viscerimotor"
Data2(393) = _
"visceripericardial"
' "viscero-inhibitory" follows "visceripericardial" because, after "viscer", 'o' (111) is above
' 'i' (105). It precedes "visceromotor" because the hyphen is below 'm'.
Data2(394) = _
"viscero-inhibitory"
Data2(395) = _
"visceromotor"
Data2(396) = _
"visceropericardial"
Data2(397) = _
"viscerosensory"
Data2(398) = _
"viscerosomatic"
Data2(399) = _
"viscerotrophic"
Data2(400) = _
"viscerotropic"
Data2(401) = _
"viscid"
Data2(402) = _
"viscidity"
Data2(403) = _
"viscocity"
Data2(404) = _
"viscoelasticity"
Data2(405) = _
"viscometer"
Data2(406) = _
"viscometry"
Data2(407) = _
"viscose"
Data2(408) = _
"viscosimeter"
Data2(409) = _
"viscosimetry"
Data2(410) = _
"viscosity"
Data2(411) = _
"viscount"
Data2(412) = _
"viscountcy"
Data2(413) = _
"viscountess"
Data2(414) = _
"viscounty"
Data2(415) = _
"viscous"
Data2(416) = _
"vise"
Data2(417) = _
"visibility"
Data2(418) = _
"visible"
Data2(419) = _
"visibly"
Data2(420) = _
"visile"
Data2(421) = _
"visilog"
Data2(422) = _
"vision"
Data2(423) = _
"vision-restrictive"
Data2(424) = _
"visional"
Data2(425) = _
"visionary"
Data2(426) = _
"visit"
Data2(427) = _
"visitant"
Data2(428) = _
"visitation"
Data2(429) = _
"visitatorial"
Data2(430) = _
"visiting"
Data2(431) = _
"visitor"
Data2(432) = _
"visitorial"
Data2(433) = _
"visitors"
Data2(434) = _
"vista"
Data2(435) = _
"vistaed"
Data2(436) = _
"vistaril"
Data2(437) = _
"vistascope"
Data2(438) = _
"visual"
Data2(439) = _
"visualise"
Data2(440) = _
"visualization"
Data2(441) = _
"visualize"
Data2(442) = _
"visualizer"
Data2(443) = _
"visuals"
Data2(444) = _
"visuddnasana"
Data2(445) = _
"visuo-auditory"
Data2(446) = _
"visuometer"
Data2(447) = _
"visuopsychic"
Data2(448) = _
"visuosensory"
Data2(449) = _
"vitae"
Data2(450) = _
"vital"
Data2(451) = _
"vitalism"
Data2(452) = _
"vitalist"
Data2(453) = _
"vitalistic"
Data2(454) = _
"vitality"
Data2(455) = _
"vitalization"
Data2(456) = _
"vitalize"
Data2(457) = _
"vitally"
Data2(458) = _
"vitals"
Data2(459) = _
"vitamer"
Data2(460) = _
"vitameter"
Data2(461) = _
"vitamin"
' "vitamin-deficiency" sits between "vitamin" and "vitamine". "vitamin" is its prefix, and against
' "vitamine" the hyphen is below 'e' (101).
Data2(462) = _
"vitamin-deficiency"
Data2(463) = _
"vitamine"
Data2(464) = _
"vitaminogenic"
Data2(465) = _
"vitaminology"
Data2(466) = _
"vitanition"
Data2(467) = _
"vitapath"
Data2(468) = _
"vitascope"
Data2(469) = _
"vitellary"
Data2(470) = _
"vitellicle"
Data2(471) = _
"vitellin"
Data2(472) = _
"vitelline"
Data2(473) = _
"vitellomesenteric"
Data2(474) = _
"vitellus"
Data2(475) = _
"vitiable"
Data2(476) = _
"vitiate"
Data2(477) = _
"vitiation"
Data2(478) = _
"vitiator"
Data2(479) = _
"viticultural"
Data2(480) = _
"viticulture"
Data2(481) = _
"viticulturist"
Data2(482) = _
"vitiliginous"
Data2(483) = _
"vitodynamic"
Data2(484) = _
"vitrain"
Data2(485) = _
"vitreous"
Data2(486) = _
"vitrescence"
Data2(487) = _
"vitrescent"
Data2(488) = _
"vitric"
Data2(489) = _
"vitrier"
Data2(490) = _
"vitrifiable"
Data2(491) = _
"vitrification"
Data2(492) = _
"vitriform"
Data2(493) = _
"vitrify"
Data2(494) = _
"vitriol"
Data2(495) = _
"vitriol-throwing"
Data2(496) = _
"vitriolic"
Data2(497) = _
"vitriolize"
Data2(498) = _
"vitropression"
Data2(499) = _
"vitular"
Data2(500) = _
"vitulary"
Data2(501) = _
"vituline"
Data2(502) = _
"vituperate"
Data2(503) = _
"vituperation"
Data2(504) = _
"vituperative"
Data2(505) = _
"vituperator"
Data2(506) = _
"viva"
Data2(507) = _
"vivace"
Data2(508) = _
"vivacious"
Data2(509) = _
"vivacity"
Data2(510) = _
"vivarium"
Data2(511) = _
"viverrine"
Data2(512) = _
"vivers"
Data2(513) = _
"vivianite"
Data2(514) = _
"vivid"
Data2(515) = _
"vividiffusion"
Data2(516) = _
"vividly"
Data2(517) = _
"vivification"
Data2(518) = _
"vivify"
Data2(519) = _
"viviparity"
Data2(520) = _
"viviparous"
Data2(521) = _
"vivipation"
Data2(522) = _
"viviperception"
Data2(523) = _
"vivisect"
Data2(524) = _
"vivisection"
Data2(525) = _
"vivisectional"
Data2(526) = _
"vivisectionist"
Data2(527) = _
"vivisector"
Data2(528) = _
"vixen"
Data2(529) = _
"vixenish"
' "vocable" opens the "vo" entries. Indices 73 ("via") to 529 ("vixenish") are the 457 entries in
' this array that begin with "vi". No entry here starts with "vj" through "vn", so the second
' letter steps from 'i' (105) straight to 'o' (111).
Data2(530) = _
"vocable"
Data2(531) = _
"vocabulary"
Data2(532) = _
"vocal"
Data2(533) = _
"vocalic"
Data2(534) = _
"vocalise"
Data2(535) = _
"vocalism"
Data2(536) = _
"vocalist"
Data2(537) = _
"vocality"
Data2(538) = _
"vocalization"
Data2(539) = _
"vocalize"
Data2(540) = _
"vocally"
Data2(541) = _
"vocation"
Data2(542) = _
"vocational"
Data2(543) = _
"vocative"
Data2(544) = _
"vociferant"
Data2(545) = _
"vociferate"
Data2(546) = _
"vociferation"
Data2(547) = _
"vociferator"
Data2(548) = _
"vociferous"
Data2(549) = _
"vocoder"
Data2(550) = _
"vodka"
Data2(551) = _
"Vodka"
Data2(552) = _
"vogue"
Data2(553) = _
"voice"
Data2(554) = _
"voice-band"
Data2(555) = _
"voice-coil"
Data2(556) = _
"voice-cover"
Data2(557) = _
"voice-operated"
Data2(558) = _
"voice-print"
Data2(559) = _
"voiced"
Data2(560) = _
"voicegram"
Data2(561) = _
"voiceless"
Data2(562) = _
"voiceover"
Data2(563) = _
"voiceprint"
Data2(564) = _
"voiceprinter"
Data2(565) = _
"void"
Data2(566) = _
"voidable"
Data2(567) = _
"voidance"
Data2(568) = _
"voile"
Data2(569) = _
"voker"
' "vol-au-vent" opens the "vol" entries. It follows "voker" on the third letter, 'l' over 'k', and
' precedes "volant" because the hyphen is below 'a'. Its later hyphens are never reached in either
' comparison.
Data2(570) = _
"vol-au-vent"
Data2(571) = _
"volant"
Data2(572) = _
"volar"
Data2(573) = _
"volatile"
Data2(574) = _
"volatility"
Data2(575) = _
"volatilization"
Data2(576) = _
"volatilize"
Data2(577) = _
"volatilizer"
Data2(578) = _
"volcanic"
Data2(579) = _
"volcanically"
Data2(580) = _
"volcanism"
Data2(581) = _
"volcanist"
Data2(582) = _
"volcano"
Data2(583) = _
"volcanology"
Data2(584) = _
"volens"
Data2(585) = _
"volitant"
Data2(586) = _
"volitation"
Data2(587) = _
"volition"
Data2(588) = _
"volitional"
Data2(589) = _
"volitive"
Data2(590) = _
"volley"
' "volley-pass" precedes "volleyball" because, after "volley", the hyphen is below 'b' (98).
Data2(591) = _
"volley-pass"
Data2(592) = _
"volleyball"
Data2(593) = _
"volplane"
Data2(594) = _
"volt"
' The four "volt-" entries at 595 to 598 come before "voltage" at 599. Further on,
' "voltampere-hour" at 606 and "volte-face" at 607 show that a hyphen deep inside a string plays
' no part once the strings differ earlier. They split at the sixth character, 'a' (97) against 'e'
' (101).
Data2(595) = _
"volt-ampere"
Data2(596) = _
"volt-line"
Data2(597) = _
"volt-ohmmeter"
Data2(598) = _
"volt-second"
Data2(599) = _
"voltage"
Data2(600) = _
"voltage-drop"
Data2(601) = _
"voltage-sharing"
Data2(602) = _
"voltaic"
Data2(603) = _
"voltaism"
Data2(604) = _
"voltameter"
Data2(605) = _
"voltammeter"
Data2(606) = _
"voltampere-hour"
Data2(607) = _
"volte-face"
Data2(608) = _
"voltmeter"
Data2(609) = _
"volubility"
Data2(610) = _
"voluble"
Data2(611) = _
"volume"
Data2(612) = _
"volume-bolometer"
Data2(613) = _
"volume-weight"
Data2(614) = _
"volumenometer"
Data2(615) = _
"volumeter"
Data2(616) = _
"volumetric"
Data2(617) = _
"volumination"
Data2(618) = _
"voluminous"
Data2(619) = _
"voluntarily"
Data2(620) = _
"voluntariness"
Data2(621) = _
"voluntarism"
Data2(622) = _
"voluntary"
Data2(623) = _
"voluntaryism"
Data2(624) = _
"voluntas"
Data2(625) = _
"volunteer"
Data2(626) = _
"voluntomotory"
Data2(627) = _
"voluptary"
Data2(628) = _
"voluptuary"
Data2(629) = _
"voluptuous"
Data2(630) = _
"voluptuousness"
Data2(631) = _
"volute"
Data2(632) = _
"volution"
Data2(633) = _
"volvaria"
Data2(634) = _
"volvulus"
Data2(635) = _
"vomerobasilar"
Data2(636) = _
"vomit"
Data2(637) = _
"vomiting"
Data2(638) = _
"vomitive"
Data2(639) = _
"vomitory"
Data2(640) = _
"vomiturition"
Data2(641) = _
"voodoo"
Data2(642) = _
"voodooism"
Data2(643) = _
"voracious"
Data2(644) = _
"voracity"
Data2(645) = _
"vortex"
Data2(646) = _
"vortex-generator"
Data2(647) = _
"vortical"
Data2(648) = _
"vorticella"
Data2(649) = _
"vorticism"
Data2(650) = _
"vorticist"
Data2(651) = _
"vorticity"
Data2(652) = _
"votable"
Data2(653) = _
"votarist"
Data2(654) = _
"votary"
Data2(655) = _
"vote"
Data2(656) = _
"vote-buying"
Data2(657) = _
"voteless"
Data2(658) = _
"voter"
Data2(659) = _
"votes"
Data2(660) = _
"voting"
Data2(661) = _
"votive"
Data2(662) = _
"vouch"
Data2(663) = _
"vouchee"
Data2(664) = _
"voucher"
Data2(665) = _
"vouchsafe"
Data2(666) = _
"vounter-canter"
Data2(667) = _
"voussoir"
Data2(668) = _
"voussure"
Data2(669) = _
"vow"
Data2(670) = _
"vowel"
Data2(671) = _
"vowel-quadrilateral"
Data2(672) = _
"vowelize"
Data2(673) = _
"vowels"
Data2(674) = _
"voyage"
Data2(675) = _
"voyageable"
Data2(676) = _
"voyager"
Data2(677) = _
"voyageur"
Data2(678) = _
"voyeur"
Data2(679) = _
"voyeurism"
' "vram" and "vrksasana" follow every "vo" entry on the second letter, 'r' (114) over 'o' (111).
' "vs" at 682 follows them on 's' (115). "vs" is a prefix of "vseiculotympanic", so it comes
' first, and "vua" follows on 'u' (117).
Data2(680) = _
"vram"
Data2(681) = _
"vrksasana"
Data2(682) = _
"vs"
Data2(683) = _
"vseiculotympanic"
Data2(684) = _
"vua"
Data2(685) = _
"vuerometer"
Data2(686) = _
"vulcanite"
Data2(687) = _
"vulcanization"
Data2(688) = _
"vulcanize"
Data2(689) = _
"vulcanizer"
Data2(690) = _
"vulgar"
Data2(691) = _
"vulgarian"
Data2(692) = _
"vulgarism"
Data2(693) = _
"vulgarity"
Data2(694) = _
"vulgarization"
Data2(695) = _
"vulgarize"
Data2(696) = _
"vulgus"
Data2(697) = _
"vulnerability"
Data2(698) = _
"vulnerable"
Data2(699) = _
"vulnerary"
Data2(700) = _
"vulnerate"
Data2(701) = _
"vulpicide"
Data2(702) = _
"vulpine"
Data2(703) = _
"vulture"
Data2(704) = _
"vulturine"
Data2(705) = _
"vulva"
Data2(706) = _
"vulvitis"
Data2(707) = _
"vum"
' "vvouchee" is the last entry in this array that begins with 'v'. Indices 0 to 708 hold 709 'v'
' entries here. With the 641 at indices 359 to 999 of the first array, the 'v' run spans 1350
' entries across both arrays. The 291 slots from 709 to 999 hold 'w' entries.
Data2(708) = _
"vvouchee"
' The run crosses from "v" to "w" inside this block. "W.A." precedes "wack" because "." (46) sorts
' before "a" once case is ignored.
Data2(709) = _
"W.A."
Data2(710) = _
"wack"
Data2(711) = _
"wacke"
Data2(712) = _
"wacky"
Data2(713) = _
"wad"
Data2(714) = _
"wadding"
Data2(715) = _
"waddle"
Data2(716) = _
"waddy"
Data2(717) = _
"wade"
Data2(718) = _
"wader"
Data2(719) = _
"wadi"
Data2(720) = _
"wading"
Data2(721) = _
"wafer"
Data2(722) = _
"wafery"
Data2(723) = _
"waffle"
Data2(724) = _
"waft"
Data2(725) = _
"wag"
Data2(726) = _
"wage"
' "wage-fund", "wage-price" and "wage-push" follow "wage" and precede "wager" because the hyphen
' is below 'r'. "wage-price" and "wage-push" split at the second letter after the hyphen, 'r'
' (114) before 'u' (117).
Data2(727) = _
"wage-fund"
Data2(728) = _
"wage-price"
Data2(729) = _
"wage-push"
Data2(730) = _
"wager"
Data2(731) = _
"wages"
Data2(732) = _
"wageworker"
Data2(733) = _
"waggery"
Data2(734) = _
"waggish"
Data2(735) = _
"waggle"
Data2(736) = _
"waggon"
Data2(737) = _
"waggonage"
Data2(738) = _
"waggoner"
Data2(739) = _
"waggonetter"
Data2(740) = _
"wagnerism"
Data2(741) = _
"wagon"
Data2(742) = _
"wagonage"
Data2(743) = _
"wagoner"
Data2(744) = _
"wagonette"
Data2(745) = _
"wagonload"
Data2(746) = _
"wagtail"
Data2(747) = _
"waif"
Data2(748) = _
"wail"
Data2(749) = _
"wailful"
Data2(750) = _
"wain"
Data2(751) = _
"wainscot"
Data2(752) = _
"wainwright"
Data2(753) = _
"waist"
Data2(754) = _
"waistband"
Data2(755) = _
"waistcloth"
Data2(756) = _
"waistcoat"
Data2(757) = _
"waistline"
Data2(758) = _
"wait"
' "wait-and-see" comes right after "wait" and before "waiter". "wait" is its prefix, and the
' hyphen is below 'e' (101).
Data2(759) = _
"wait-and-see"
Data2(760) = _
"waiter"
Data2(761) = _
"waiting"
Data2(762) = _
"waitress"
Data2(763) = _
"waive"
Data2(764) = _
"waiver"
Data2(765) = _
"waiving"
Data2(766) = _
"wake"
Data2(767) = _
"wakeful"
Data2(768) = _
"wakefulness"
Data2(769) = _
"waken"
Data2(770) = _
"waldgrave"
Data2(771) = _
"wale"
' "Wales" is placed as if it were "wales". "wale" is its prefix, so "Wales" follows it. It
' precedes "walk" on the fourth letter, 'e' (101) under 'k' (107).
Data2(772) = _
"Wales"
Data2(773) = _
"walk"
' The four "walk-" entries are ordered by the letter after the hyphen: 'i', 'o', 't', 'u'.
' "walk-through" at 776 and "walkthrough" at 788 are separate strings twelve slots apart.
Data2(774) = _
"walk-in"
Data2(775) = _
"walk-on"
Data2(776) = _
"walk-through"
Data2(777) = _
"walk-up"
Data2(778) = _
"walkable"
Data2(779) = _
"walkaway"
Data2(780) = _
"walker"
Data2(781) = _
"walker-on"
' The three "walkie-" entries share seven characters including the hyphen, so the eighth character
' decides: 'h' (104), 'l' (108), 't' (116). "walking" follows them because, after "walki", its 'n'
' (110) is above 'e' (101).
Data2(782) = _
"walkie-hearic"
Data2(783) = _
"walkie-lookie"
Data2(784) = _
"walkie-talkie"
Data2(785) = _
"walking"
Data2(786) = _
"walkout"
Data2(787) = _
"walkover"
Data2(788) = _
"walkthrough"
Data2(789) = _
"walkway"
Data2(790) = _
"walky-talky"
Data2(791) = _
"wall"
Data2(792) = _
"wall-collision"
Data2(793) = _
"wall-eye"
' "wall-less" precedes "wall-to-wall" on the first letter after the hyphen, 'l' (108) against 't'
' (116), so the second hyphen in "wall-to-wall" is never reached. "wallaby" at 796 follows all
' four "wall-" entries. "wall-eye" at 793 and "walleye" at 803 are separate strings.
Data2(794) = _
"wall-less"
Data2(795) = _
"wall-to-wall"
Data2(796) = _
"wallaby"
Data2(797) = _
"wallard"
Data2(798) = _
"wallaroo"
Data2(799) = _
"wallboard"
Data2(800) = _
"walled"
Data2(801) = _
"walled-in"
Data2(802) = _
"wallet"
Data2(803) = _
"walleye"
Data2(804) = _
"walleyed"
Data2(805) = _
"wallflower"
Data2(806) = _
"walling"
Data2(807) = _
"wallop"
Data2(808) = _
"walloping"
Data2(809) = _
"wallow"
Data2(810) = _
"wallpaerization"
Data2(811) = _
"wallpanel"
Data2(812) = _
"wallpaper"
Data2(813) = _
"walnut"
Data2(814) = _
"walpurgite"
Data2(815) = _
"walrus"
Data2(816) = _
"walterising"
Data2(817) = _
"waltz"
Data2(818) = _
"wampee"
Data2(819) = _
"wampum"
Data2(820) = _
"wan"
Data2(821) = _
"wand"
Data2(822) = _
"wander"
Data2(823) = _
"wanderer"
Data2(824) = _
"wandering"
Data2(825) = _
"wanderlust"
Data2(826) = _
"wanderoo"
Data2(827) = _
"wanding"
Data2(828) = _
"wane"
' "Wang" is placed as if it were "wang". It follows "wane" on the fourth letter, 'g' (103) over
' 'e' (101), and precedes "wangle", of which it is a prefix.
Data2(829) = _
"Wang"
Data2(830) = _
"wangle"
Data2(831) = _
"wanigan"
Data2(832) = _
"wanna"
Data2(833) = _
"wannish"
Data2(834) = _
"want"
Data2(835) = _
"wantage"
Data2(836) = _
"wanton"
Data2(837) = _
"wantonnness"
Data2(838) = _
"wapentake"
Data2(839) = _
"wapiti"
Data2(840) = _
"war"
' "war" at 840 is a prefix of every entry through "wary" at 916. Its four hyphenated compounds,
' 841 to 844, come before "warbird" because the hyphen is below 'b'.
Data2(841) = _
"war-flame"
Data2(842) = _
"war-horse"
Data2(843) = _
"war-risk"
Data2(844) = _
"war-surgery"
Data2(845) = _
"warbird"
Data2(846) = _
"warble"
Data2(847) = _
"warbled"
Data2(848) = _
"warbler"
Data2(849) = _
"warcraft"
Data2(850) = _
"ward"
Data2(851) = _
"warden"
Data2(852) = _
"wardenry"
Data2(853) = _
"warder"
Data2(854) = _
"wardmote"
Data2(855) = _
"wardress"
Data2(856) = _
"wardrobe"
Data2(857) = _
"wardroom"
Data2(858) = _
"wardship"
Data2(859) = _
"ware"
Data2(860) = _
"warehouse"
Data2(861) = _
"warehouseman"
Data2(862) = _
"warehousing"
Data2(863) = _
"wareroom"
Data2(864) = _
"warfare"
Data2(865) = _
"warfarin"
Data2(866) = _
"warhawk"
Data2(867) = _
"warhead"
Data2(868) = _
"warily"
Data2(869) = _
"wariness"
Data2(870) = _
"warining"
Data2(871) = _
"warlike"
Data2(872) = _
"warload"
Data2(873) = _
"warlock"
Data2(874) = _
"warlord"
Data2(875) = _
"warlordism"
Data2(876) = _
"warm"
' "warm-air" through "warm-up" (877 to 880) come before "warmblooded" at 881. "warm-blooded" at
' 878 is a prefix of "warm-bloodedness" at 879, so the two are adjacent. "warmblooded" without the
' hyphen sits three places later.
Data2(877) = _
"warm-air"
Data2(878) = _
"warm-blooded"
Data2(879) = _
"warm-bloodedness"
Data2(880) = _
"warm-up"
Data2(881) = _
"warmblooded"
Data2(882) = _
"warmer"
Data2(883) = _
"warmhearted"
' "warming-up" follows "warmhearted" because, after "warm", 'i' (105) is above 'h' (104). It
' precedes "warmish" because, after "warmi", 'n' (110) is below 's' (115), so its hyphen takes no
' part.
Data2(884) = _
"warming-up"
Data2(885) = _
"warmish"
Data2(886) = _
"warmly"
Data2(887) = _
"warmonger"
Data2(888) = _
"warmth"
Data2(889) = _
"warmup"
Data2(890) = _
"warn"
Data2(891) = _
"warner"
Data2(892) = _
"warning"
Data2(893) = _
"warp"
Data2(894) = _
"warpaint"
Data2(895) = _
"warpath"
Data2(896) = _
"warped"
Data2(897) = _
"warper"
Data2(898) = _
"warping"
Data2(899) = _
"warplane"
Data2(900) = _
"warrandice"
Data2(901) = _
"warrant"
Data2(902) = _
"warrantable"
Data2(903) = _
"warrantee"
Data2(904) = _
"warranter"
Data2(905) = _
"warrantor"
Data2(906) = _
"warranty"
Data2(907) = _
"warren"
Data2(908) = _
"warrington"
Data2(909) = _
"warrior"
Data2(910) = _
"warship"
Data2(911) = _
"wart"
Data2(912) = _
"warthog"
Data2(913) = _
"wartime"
Data2(914) = _
"warty"
Data2(915) = _
"warworn"
Data2(916) = _
"wary"
Data2(917) = _
"was"
Data2(918) = _
"wash"
' The three "wash-" entries are ordered by the text after the hyphen: "and-wear", "basin",
' "board". The last two split at their second letter, 'a' (97) against 'o' (111). "wash-basin" at
' 920 and "washbasin" at 923 are separate strings three places apart.
Data2(919) = _
"wash-and-wear"
Data2(920) = _
"wash-basin"
Data2(921) = _
"wash-board"
Data2(922) = _
"washable"
Data2(923) = _
"washbasin"
Data2(924) = _
"washcloth"
Data2(925) = _
"washday"
Data2(926) = _
"washed-out"
Data2(927) = _
"washed-up"
Data2(928) = _
"washer"
' "washer-up" follows "washer", which is its prefix, and precedes "washerteria" because the hyphen
' is below 't'. The same pattern places "washed-out" and "washed-up" at 926 and 927. Both come
' ahead of "washer" on the sixth letter, 'd' (100) against 'r' (114).
Data2(929) = _
"washer-up"
Data2(930) = _
"washerteria"
Data2(931) = _
"washhouse"
Data2(932) = _
"washiness"
Data2(933) = _
"washing"
Data2(934) = _
"washington"
Data2(935) = _
"Washington"
Data2(936) = _
"washleather"
Data2(937) = _
"washout"
Data2(938) = _
"washroom"
Data2(939) = _
"washstand"
Data2(940) = _
"washtub"
Data2(941) = _
"washwoman"
Data2(942) = _
"washy"
Data2(943) = _
"wasitline"
' An apostrophe inside a string literal is plain text and does not start a comment. Only a double
' quote inside an entry would have to be written twice, as "", to stay inside the literal.
Data2(944) = _
"wasn't"
' "wasn't" precedes "wasp" on the fourth character, 'n' (110) against 'p' (112), so here the
' apostrophe (39) is never compared with a letter.
Data2(945) = _
"wasp"
Data2(946) = _
"wasp-waisted"
Data2(947) = _
"waspish"
Data2(948) = _
"waspy"
Data2(949) = _
"wassail"
Data2(950) = _
"wassailer"
Data2(951) = _
"wastage"
Data2(952) = _
"waste"
Data2(953) = _
"wastebasket"
Data2(954) = _
"wastebin"
Data2(955) = _
"wasted"
Data2(956) = _
"wasteful"
Data2(957) = _
"wasteland"
Data2(958) = _
"wastepaper"
Data2(959) = _
"waster"
Data2(960) = _
"wasting"
Data2(961) = _
"wastrel"
Data2(962) = _
"watch"
' The three "watch-" entries come before "watchband". "watch-dog" at 964 and "watchdog" at 968 are
' separate strings, and so are "watch-tower" at 965 and "watchtower" at 975.
Data2(963) = _
"watch-box"
Data2(964) = _
"watch-dog"
Data2(965) = _
"watch-tower"
Data2(966) = _
"watchband"
Data2(967) = _
"watchcase"
Data2(968) = _
"watchdog"
Data2(969) = _
"watcher"
Data2(970) = _
"watchful"
Data2(971) = _
"watchhouse"
Data2(972) = _
"watchmaker"
Data2(973) = _
"watchmaking"
Data2(974) = _
"watchman"
Data2(975) = _
"watchtower"
Data2(976) = _
"watchword"
Data2(977) = _
"water"
' The "water" entries start at 977. The 22 hyphenated ones from "water-absorbing" to "water-gas"
' fill 978 to 999 and are ordered by the text after the hyphen. "water-cool" is a prefix of
' "water-cooled", "water-cooler" and "water-cooling". Those three split on 'e' (101) against 'i'
' (105), and "cooled" and "cooler" split on 'd' (100) against 'r' (114).
Data2(978) = _
"water-absorbing"
Data2(979) = _
"water-based"
Data2(980) = _
"water-board"
Data2(981) = _
"water-borne"
Data2(982) = _
"water-bound"
Data2(983) = _
"water-bus"
Data2(984) = _
"water-carrier"
Data2(985) = _
"water-carrying"
Data2(986) = _
"water-chestnut"
Data2(987) = _
"water-cleaner"
Data2(988) = _
"water-colourist"
Data2(989) = _
"water-column"
Data2(990) = _
"water-cool"
Data2(991) = _
"water-cooled"
Data2(992) = _
"water-cooler"
Data2(993) = _
"water-cooling"
Data2(994) = _
"water-crane"
Data2(995) = _
"water-dropper"
Data2(996) = _
"water-econimics"
Data2(997) = _
"water-filled"
Data2(998) = _
"water-flooding"
' "water-gas" takes the last index of this array. Its combined position is 1000 + 999 = 1999, so
' it is the 2000th and last word this Sub stores. Across the two blocks, the 2000 entries divide
' into 359 starting with 'u', 1350 with 'v' and 291 with 'w'.
Data2(999) = _
"water-gas"
' As with EngData_87, this stores a reference to Data2 and not a copy. Data2 is not written after
' this line, so EngData_88 keeps exactly these 1000 words.
EngData_88 = Data2

        ' The next block is started only after both arrays are stored, so when SetEngData_45 runs,
        ' EngData_87 and EngData_88 are already in place. An exception thrown anywhere above skips
        ' this call, and no later block in the chain is filled.
        SetEngData_45()
    End Sub
End Module

''' <summary>
''' Fills the fixed slot table for the irregular verbs, choosing the branch on Me(1) alone.
''' </summary>
Public Class Verb5
    Inherits Verb

    ''' <summary>
    ''' Returns 251 display strings, indexes 0 to 250, for the verb whose first form is Me(1). Every
    ''' branch writes the same fixed slots, so a given tense and person sits at the same index
    ''' whatever the verb. Slots 0 to 5 hold the six infinitives. Slots 6 to 16 hold the active and
    ''' passive imperatives, and 17 to 35 the participles, supine, gerundive and gerund. Slots 36 to
    ''' 65 hold the simple active tenses, 66 to 125 the active perfect system in pairs, 126 to 160
    ''' the simple passive tenses, and 161 to 250 the passive forms made from a participle plus a
    ''' form of esse.
    ''' </summary>
    Overrides Function myres() As String()
        ' Used only as the counter of the loops that blank whole slot ranges. The dō and ferō
        ' branches never read it.
        Dim i As Integer
        Dim res(250) As String
        ' Only the dō and ferō branches read Me(2), Me(3) and Me(4). They use them as the
        ' infinitive (copied to slot 0), the first perfect form (copied to slot 90) and the supine
        ' (the base of slots 5 and 24 to 28). The sum and eō groups read only Me(1).
        Dim p As String = Me(1)
        ' Set only in the dō and ferō branches, where it is the perfect stem: Me(3) without its
        ' last character. With tulī it is tul. Every active perfect-system slot except slot 90 is
        ' s plus an ending.
        Dim s As String
        ' Set only in the sum group, as d + "esse", and used only for slot 0. With absum it is
        ' abesse, and with sum it is esse.
        Dim ss As String
        ' Its meaning depends on the branch. In dō and ferō it is the present stem, Me(2) minus
        ' two characters: dare gives da and ferre gives fer. In the sum group it holds the whole
        ' perfect infinitive for slot 1.
        Dim inf As String
        ' In dō it is the long-ē subjunctive stem described at the assignment below. The slots of
        ' the ferō branch never read it.
        Dim perf As String
        ' The perfect passive participle, masculine nominative singular. dō builds it from inf and
        ' ferō from Me(4). Both branches cut its last two characters to make slots 19 to 22.
        Dim ppp As String
        ' The stem behind the -nt-, -nd- and personal-ending forms. In dō with Me(2) = dare it
        ' comes out da, the same as inf. In ferō it is fer, again the same as inf.
        Dim part As String
        ' Set only in the sum group. It is the prefix written before vowel-initial forms of esse,
        ' and it differs from abl only for prōsum.
        Dim d As String
        Dim spltp As String
        ' The same variable has three roles. In dō it is the short-e subjunctive stem. In the sum
        ' and eō groups it is the compound prefix, and empty for the plain verb. In ferō it is
        ' fere, which only slot 160 reads.
        Dim abl As String
        ' In dō and ferō it is Me(4) minus its last two characters: datum gives dat and lātum
        ' gives lāt. It is the base of the future participle, slots 24 to 26, and of the supine in
        ' -ū, slot 28.
        Dim spltp2 As String
        ' In dō and ferō it is the masculine future participle, to which slot 2 appends " esse".
        ' In the sum group it is the complete two-form future infinitive string.
        Dim f As String
        ' Only the ferō branch reads it. There it is Me(2) minus two characters plus ē (ferē), the
        ' stem of ferēns and of the ē-forms in the imperfect and the future passive.
        Dim fut As String


        ' Each Case lists literal first forms, and Select Case runs only the first matching
        ' branch. The sum and eō groups share one branch among their compounds and recover the
        ' prefix by cutting a fixed suffix length. That works only because every listed member
        ' ends in sum or eō respectively.
        Select Case p
            Case "dō"
                'choices of these will below
                inf = Left(Me(2), Len(Me(2)) - 2)
                ' With dare, Left keeps d and adds a, so part is da like inf. That gives dantō
                ' (slot 11), dant (slot 53) and dandus (slot 29).
                part = Left(Me(2), Len(Me(2)) - 3) + "a"
                ' perf carries the long ē and abl the short e of the subjunctive stem. perf feeds
                ' dēs, dēmus, dētis and the passive dēris, dēre, dētur, dēmur, dēminī. abl feeds
                ' dem, det, dent and dentur.
                perf = Left(Me(2), Len(Me(2)) - 3) + "ē"
                abl = Left(Me(2), Len(Me(2)) - 3) + "e"
                fut = Left(Me(2), Len(Me(2)) - 3) + "o"

                ' s drops only the last character of Me(3), so dedī gives ded, the base of every
                ' active perfect form. That final ī must be a single precomposed character, or
                ' only its macron would be removed. spltp cuts two characters, so Me(3) needs at
                ' least two.
                s = Left(Me(3), Len(Me(3)) - 1)
                spltp = Left(Me(3), Len(Me(3)) - 2)

                ' Me(4) must have at least two characters. With datum this gives dat, the base of
                ' the future participle and of the supine in -ū.
                spltp2 = Left(Me(4), Len(Me(4)) - 2)

                ' Slots 19 to 22 cut two characters off ppp and add an ending, so ppp must end in
                ' -us. datus gives data, datum, datī and datae.
                ppp = inf + "tus"
                ' With datum, spltp2 is dat, so f is datūrus. Slot 2 adds " esse", and slot 24
                ' rebuilds the same text.
                f = spltp2 + "ūrus"

                ' Slot 0 is Me(2) exactly as given, while slot 3 is rebuilt from the stem. With
                ' dare it is inf + "rī", which gives darī.
                res(0) = Me(2) 'infinitive
                ' With dedī, s is ded, so this gives dedisse.
                res(1) = s + "isse"
                res(2) = f + " esse"
                res(3) = inf + "rī"
                res(4) = ppp + " esse"
                ' Me(4) is appended whole, so with datum slot 5 is datum īrī. Slot 27 stores Me(4)
                ' unchanged as the supine.
                res(5) = Me(4) + " īrī"


                ' The stem inf is da, with a short a. inf + "s" or inf + "ns" would lose the
                ' macron, so dā, dās (slot 49) and dāns (slot 17) are written out.
                res(6) = "dā"
                ' Slots 6 to 11 are the present second singular and plural, then the future second
                ' singular, third singular, second plural and third plural. With da this gives dā,
                ' date, datō, datō, datōte, dantō.
                res(7) = inf + "te"
                ' Slots 8 and 9 always hold the same text (datō), as do slots 14 and 15 (dator).
                res(8) = inf + "tō"
                res(9) = inf + "tō"
                res(10) = inf + "tōte"
                res(11) = part + "ntō"

                ' Slots 12 to 16 follow the same order for the passive: dare, daminī, dator,
                ' dator, dantor. With Me(2) = dare, slot 12 holds the same text as slots 0 and
                ' 142.
                res(12) = inf + "re"
                res(13) = inf + "minī"
                res(14) = inf + "tor"
                res(15) = inf + "tor"
                res(16) = part + "ntor"

                res(17) = "dāns"
                'part
                res(18) = ppp
                ' Slots 18 to 23 are masculine, feminine and neuter singular, then masculine,
                ' feminine and neuter plural. Slots 161 to 250 read these six, so they must be
                ' assigned before that block runs.
                res(19) = Left(ppp, Len(ppp) - 2) + "a"
                res(20) = Left(ppp, Len(ppp) - 2) + "um"
                res(21) = Left(ppp, Len(ppp) - 2) + "ī"
                res(22) = Left(ppp, Len(ppp) - 2) + "ae"
                ' Slot 23 is built from inf rather than cut from ppp. With da it is data, the same
                ' text as slot 19.
                res(23) = inf + "ta"

                'fut part
                res(24) = spltp2 + "ūrus"
                res(25) = spltp2 + "ūra"
                res(26) = spltp2 + "ūrum"

                'supine
                res(27) = Me(4) 'sup
                ' The supine in -ū shares the dat base with the future participle and gives datū.
                res(28) = spltp2 + "ū"

                'gerunve
                res(29) = part + "ndus"
                res(30) = part + "nda"
                res(31) = part + "ndum"
                res(32) = part + "ndī"
                res(33) = part + "ndō"
                res(34) = part + "ndum"
                'acc or abl of pt
                res(35) = part + "ndō"

                'imperfect
                res(36) = inf + "bam"
                res(37) = inf + "bās"
                res(38) = inf + "bat"
                res(39) = inf + "bāmus"
                res(40) = inf + "bātis"
                res(41) = inf + "bant"

                ' Slots 42 to 47 give the imperfect subjunctive as inf + r + ending: darem, darēs,
                ' daret, darēmus, darētis, darent.
                res(42) = inf + "rem"
                res(43) = inf + "rēs"
                res(44) = inf + "ret"
                res(45) = inf + "rēmus"
                res(46) = inf + "rētis"
                res(47) = inf + "rent"

                'future
                res(48) = Me(1)
                res(49) = "dās"
                res(50) = part + "t"
                res(51) = inf + "mus"
                res(52) = inf + "tis"
                res(53) = part + "nt"

                res(54) = abl + "m"
                res(55) = perf + "s"
                res(56) = abl + "t"
                res(57) = perf + "mus"
                res(58) = perf + "tis"
                res(59) = abl + "nt"

                ' Slots 60 to 65 give the future: dabō, dabis, dabit, dabimus, dabitis, dabunt.
                res(60) = inf + "bō"
                res(61) = inf + "bis"
                res(62) = inf + "bit"
                res(63) = inf + "bimus"
                res(64) = inf + "bitis"
                res(65) = inf + "bunt"

                'PERFECT
                res(66) = s + "eram"
                res(67) = ""

                res(68) = s + "erās"
                res(69) = ""

                res(70) = s + "erat"
                res(71) = ""

                res(72) = s + "erāmus"
                res(73) = ""

                res(74) = s + "erātis"
                res(75) = ""

                res(76) = s + "erant"
                res(77) = ""


                ' The group at 78 adds the -issem endings to ded, giving dedissem, dedissēs and so
                ' on up to dedissent in slot 88.
                res(78) = s + "issem"
                res(79) = ""

                res(80) = s + "issēs"
                res(81) = ""

                res(82) = s + "isset"
                res(83) = ""

                res(84) = s + "issēmus"
                res(85) = ""

                res(86) = s + "issētis"
                res(87) = ""

                res(88) = s + "issent"
                res(89) = ""

                ' Slot 90 is Me(3) itself rather than s + "ī". The first perfect form therefore
                ' keeps the exact spelling of Me(3), whatever its last character.
                res(90) = Me(3)
                res(91) = ""

                res(92) = s + "istī"
                res(93) = ""

                res(94) = s + "it"
                res(95) = ""

                res(96) = s + "imus"
                res(97) = ""

                res(98) = s + "istis"
                res(99) = ""

                res(100) = s + "ērunt"
                res(101) = s + "ēre"

                'future perf
                res(102) = s + "erim"
                res(103) = ""

                res(104) = s + "eris"
                res(105) = ""

                res(106) = s + "erit"
                res(107) = ""

                res(108) = s + "erimus"
                res(109) = ""

                res(110) = s + "eritis"
                res(111) = ""

                res(112) = s + "erint"
                res(113) = ""

                'fut pt
                res(114) = s + "erō"
                res(115) = ""

                res(116) = s + "eris"
                res(117) = ""

                res(118) = s + "erit"
                res(119) = ""

                res(120) = s + "erimus"
                res(121) = ""

                res(122) = s + "eritis"
                res(123) = ""

                res(124) = s + "erint"
                res(125) = ""

                'PASSIVE
                'present
                res(126) = inf + "bar"
                res(127) = inf + "bāris"
                res(128) = inf + "bāre"
                res(129) = inf + "bātur"
                res(130) = inf + "bāmur"
                res(131) = inf + "bāminī"
                res(132) = inf + "bantur"

                ' The group at 133 gives the imperfect subjunctive passive from inf + r: darer,
                ' darēris, darēre, darētur, darēmur, darēminī, darentur.
                res(133) = inf + "rer"
                res(134) = inf + "rēris"
                res(135) = inf + "rēre"
                res(136) = inf + "rētur"
                res(137) = inf + "rēmur"
                res(138) = inf + "rēminī"
                res(139) = inf + "rentur"

                ' Slots 140 and 147 hold six hyphens in this branch. Other branches mark slots
                ' with "" or "--". These are three distinct strings, so a test for one does not
                ' catch the others.
                res(140) = "------"
                ' The group at 140 gives the present indicative passive on the da stem: daris,
                ' dare, datur, damur, daminī, dantur. With Me(2) = dare, slot 142 again holds the
                ' same text as slots 0 and 12.
                res(141) = inf + "ris"
                res(142) = inf + "re"
                res(143) = inf + "tur"
                res(144) = inf + "mur"
                res(145) = inf + "minī"
                res(146) = part + "ntur"

                'fut
                res(147) = "------"
                ' The group at 147 gives the present subjunctive passive. The long-ē stem gives
                ' dēris, dēre, dētur, dēmur, dēminī, and the short-e stem gives dentur in slot
                ' 153.
                res(148) = perf + "ris"
                res(149) = perf + "re"
                res(150) = perf + "tur"
                res(151) = perf + "mur"
                res(152) = perf + "minī"
                res(153) = abl + "ntur"

                ' The group at 154 gives the future passive on the da stem: dabor, daberis,
                ' dabere, dabitur, dabimur, dabiminī, dabuntur.
                res(154) = inf + "bor"
                res(155) = inf + "beris"
                res(156) = inf + "bere"
                res(157) = inf + "bitur"
                res(158) = inf + "bimur"
                res(159) = inf + "biminī"
                res(160) = inf + "buntur"

                'CONJ
                'pres
                res(161) = res(18) + " sum"
                res(162) = res(18) + " es"
                res(163) = res(18) + " est"

                res(164) = res(19) + " sum"
                res(165) = res(19) + " es"
                res(166) = res(19) + " est"

                res(167) = res(20) + " sum"
                res(168) = res(20) + " es"
                res(169) = res(20) + " est"

                res(170) = res(21) + " sumus"
                res(171) = res(21) + " estis"
                res(172) = res(21) + " sunt"

                res(173) = res(22) + " sumus"
                res(174) = res(22) + " estis"
                res(175) = res(22) + " sunt"

                res(176) = res(23) + " sumus"
                res(177) = res(23) + " estis"
                res(178) = res(23) + " sunt"

                'perfect or past
                res(179) = res(18) + " eram"
                res(180) = res(18) + " erās"
                res(181) = res(18) + " erat"

                res(182) = res(19) + " eram"
                res(183) = res(19) + " erās"
                res(184) = res(19) + " erat"

                res(185) = res(20) + " eram"
                res(186) = res(20) + " erās"
                res(187) = res(20) + " erat"

                res(188) = res(21) + " erāmus"
                res(189) = res(21) + " erātis"
                res(190) = res(21) + " erant"

                res(191) = res(22) + " erāmus"
                res(192) = res(22) + " erātis"
                res(193) = res(22) + " erant"

                res(194) = res(23) + " erāmus"
                res(195) = res(23) + " erātis"
                res(196) = res(23) + " erant"

                'fut perfect
                res(197) = res(18) + " erō"
                res(198) = res(18) + " eris"
                res(199) = res(18) + " erit"

                res(200) = res(19) + " erō"
                res(201) = res(19) + " eris"
                res(202) = res(19) + " erit"

                res(203) = res(20) + " erō"
                res(204) = res(20) + " eris"
                res(205) = res(20) + " erit"

                res(206) = res(21) + " erimus"
                res(207) = res(21) + " eritis"
                res(208) = res(21) + " erunt"

                res(209) = res(22) + " erimus"
                res(210) = res(22) + " eritis"
                res(211) = res(22) + " erunt"

                res(212) = res(23) + " erimus"
                res(213) = res(23) + " eritis"
                res(214) = res(23) + " erunt"

                'pres subj

                res(215) = res(18) + " sim"
                res(216) = res(18) + " sīs"
                res(217) = res(18) + " sit"

                res(218) = res(19) + " sim"
                res(219) = res(19) + " sīs"
                res(220) = res(19) + " sit"

                res(221) = res(20) + " sim"
                res(222) = res(20) + " sīs"
                res(223) = res(20) + " sit"

                res(224) = res(21) + " sīmus"
                res(225) = res(21) + " sītis"
                res(226) = res(21) + " sint"

                res(227) = res(22) + " sīmus"
                res(228) = res(22) + " sītis"
                res(229) = res(22) + " sint"

                res(230) = res(23) + " sīmus"
                res(231) = res(23) + " sītis"
                res(232) = res(23) + " sint"

                'past pert subj
                res(233) = res(18) + " essem"
                res(234) = res(18) + " essēs"
                res(235) = res(18) + " esset"

                res(236) = res(19) + " essem"
                res(237) = res(19) + " essēs"
                res(238) = res(19) + " esset"

                res(239) = res(20) + " essem"
                res(240) = res(20) + " essēs"
                res(241) = res(20) + " esset"

                res(242) = res(21) + " essēmus"
                res(243) = res(21) + " essētis"
                res(244) = res(21) + " essent"

                res(245) = res(22) + " essēmus"
                res(246) = res(22) + " essētis"
                res(247) = res(22) + " essent"

                res(248) = res(23) + " essēmus"
                res(249) = res(23) + " essētis"
                res(250) = res(23) + " essent"

            ' None of these compounds reads Me(2), Me(3) or Me(4). Every form is the prefix pair
            ' abl and d joined to a fixed form of esse.
            Case "sum", "absum", "adsum", "dēsum", "obsum", "prōsum"


                ' abl is the prefix used before forms starting with s or f, and d the prefix
                ' before vowel-initial forms of esse. Only prōsum sets them differently: abl prō
                ' and d prōd, giving prōsumus but prōdest, and prōfuī but prōderam. For sum both
                ' prefixes are empty, so the bare forms of esse result.
                If Me(1) = "sum" Then
                    abl = ""
                    d = ""
                ElseIf Me(1) = "prōsum" Then
                    ' Len minus 3 strips sum: prōsum gives prō and absum gives ab.
                    abl = Left(Me(1), Len(Me(1)) - 3)
                    d = Left(Me(1), Len(Me(1)) - 3) + "d"
                Else
                    ' Len minus 3 strips sum. obsum gives ob, so the branch produces obesse, obfuī
                    ' and obsum in slot 48. adsum gives ad.
                    abl = Left(Me(1), Len(Me(1)) - 3)
                    d = Left(Me(1), Len(Me(1)) - 3)
                End If

                ' With prōsum, d is prōd, so slot 0 is prōdesse. With absum it is abesse.
                ss = d + "esse"
                ' Here inf is the complete perfect infinitive, prefix + fuisse. prōsum gives
                ' prōfuisse.
                inf = abl + "fuisse"
                ' Some slots hold two forms in one string, joined by " / " or with the second one
                ' in parentheses. Examples are slot 2 and slots 42, 43, 44 and 47 here, and slot 1
                ' of eō. A plain equality test against a single form matches neither of them.
                f = abl + "futūrus esse / " + abl + "fore"

                'IMP
                res(0) = ss
                ' For prōsum, slot 2 comes out as prōfutūrus esse / prōfore. Slots 3 to 5 are ""
                ' because this branch builds no passive infinitive.
                res(1) = inf
                res(2) = f
                res(3) = ""
                res(4) = ""
                res(5) = ""

                'PRES
                res(6) = d + "es"
                res(7) = d + "este"
                res(8) = d + "estō"
                res(9) = d + "estō"
                res(10) = d + "estōte"
                res(11) = abl + "suntō"

                ' Slots 12 to 16 hold the passive imperatives in other branches, and this branch
                ' leaves them "".
                res(12) = ""
                res(13) = ""
                res(14) = ""
                res(15) = ""
                res(16) = ""

                'PART
                res(17) = d + "ēns"
                res(18) = ""
                res(19) = ""
                res(20) = ""
                res(21) = ""
                res(22) = ""
                res(23) = ""


                'FUTPART
                res(24) = abl + "futūrus"
                res(25) = abl + "futūra"
                res(26) = abl + "futūrum"

                'SUP
                res(27) = ""
                res(28) = ""

                'GER
                res(29) = ""
                res(30) = ""
                res(31) = ""
                res(32) = ""
                res(33) = ""
                res(34) = ""
                'acc or abl of pt
                res(35) = ""

                'IMPERFECT
                res(36) = d + "eram"
                res(37) = d + "erās"
                res(38) = d + "erat"
                res(39) = d + "erāmus"
                res(40) = d + "erātis"
                res(41) = d + "erant"

                'imperf subj
                res(42) = d + "essem (" + abl + "forem)"
                res(43) = d + "essēs (" + abl + "forēs)"
                res(44) = d + "esset (" + abl + "foret)"
                res(45) = d + "essēmus"
                res(46) = d + "essētis"
                res(47) = d + "essent (" + abl + "forent)"


                'FUT
                res(48) = abl + "sum"
                res(49) = d + "es"
                res(50) = d + "est"
                res(51) = abl + "sumus"
                res(52) = d + "estis"
                res(53) = abl + "sunt"

                ' Every present subjunctive form starts with s, so all six take abl: prōsim,
                ' prōsīs and so on.
                res(54) = abl + "sim"
                res(55) = abl + "sīs"
                res(56) = abl + "sit"
                res(57) = abl + "sīmus"
                res(58) = abl + "sītis"
                res(59) = abl + "sint"

                ' The future takes d, giving prōderō, prōderis and the rest.
                res(60) = d + "erō"
                res(61) = d + "eris"
                res(62) = d + "erit"
                res(63) = d + "erimus"
                res(64) = d + "eritis"
                res(65) = d + "erunt"

                'PERFECT
                res(66) = abl + "fueram"
                res(67) = ""

                res(68) = abl + "fuerās"
                res(69) = ""

                res(70) = abl + "fuerat"
                res(71) = ""

                res(72) = abl + "fuerāmus"
                res(73) = ""

                res(74) = abl + "fuerātis"
                res(75) = ""

                res(76) = abl + "fuerant"
                res(77) = ""

                res(78) = abl + "fuissem"
                res(79) = ""

                res(80) = abl + "fuissēs"
                res(81) = ""

                res(82) = abl + "fuisset"
                res(83) = ""

                res(84) = abl + "fuissēmus"
                res(85) = ""

                res(86) = abl + "fuissētis"
                res(87) = ""

                res(88) = abl + "fuissent"
                res(89) = ""

                res(90) = abl + "fuī"
                res(91) = ""

                res(92) = abl + "fuistī"
                res(93) = ""

                res(94) = abl + "fuit"
                res(95) = ""

                res(96) = abl + "fuimus"
                res(97) = ""

                res(98) = abl + "fuistis"
                res(99) = ""

                res(100) = abl + "fuērunt"
                res(101) = abl + "fuēre"

                'future perf
                res(102) = abl + "fuerim"
                res(103) = ""

                res(104) = abl + "fueris"
                res(105) = ""

                res(106) = abl + "fuerit"
                res(107) = ""

                res(108) = abl + "fuerimus"
                res(109) = ""

                res(110) = abl + "fueritis"
                res(111) = ""

                res(112) = abl + "fuerint"
                res(113) = ""

                'fut pt
                res(114) = abl + "fuerō"
                res(115) = ""

                res(116) = abl + "fueris"
                res(117) = ""

                res(118) = abl + "fuerit"
                res(119) = ""

                res(120) = abl + "fuerimus"
                res(121) = ""

                res(122) = abl + "fueritis"
                res(123) = ""

                res(124) = abl + "fuerint"
                res(125) = ""

                'VOICE
                'PASSIVE
                For i = 126 To 250
                    res(i) = ""
                Next

            ' possum, volō, nōlō, mālō and fiō are written out in full and never read Me(...)
            ' beyond the match on Me(1).
            Case "possum"

                ' Clearing 0 to 35 first leaves "" rather than Nothing in every non-finite slot
                ' not set below, which is all of them except 0, 1 and 17.
                For i = 0 To 35
                    res(i) = ""
                Next

                res(0) = "posse"
                res(1) = "potuisse"

                res(17) = "potēns"

                ' Slots 36 to 47 hold the imperfect indicative and subjunctive as literals:
                ' poteram and possem.
                res(36) = "poteram"
                res(37) = "poterās"
                res(38) = "poterat"
                res(39) = "poterāmus"
                res(40) = "poterātis"
                res(41) = "poterant"
                res(42) = "possem"
                res(43) = "possēs"
                res(44) = "posset"
                res(45) = "possēmus"
                res(46) = "possētis"
                res(47) = "possent"

                ' Slot 48 is the literal possum, the same text as the Case value. The other
                ' branches either copy Me(1) here or rebuild it from the prefix.
                res(48) = "possum"
                res(49) = "potes"
                res(50) = "potest"
                res(51) = "possumus"
                res(52) = "potestis"
                res(53) = "possunt"
                res(54) = "possim"
                res(55) = "possīs"
                res(56) = "possit"
                res(57) = "possīmus"
                res(58) = "possītis"
                res(59) = "possint"

                'future
                res(60) = "poterō"
                res(61) = "poteris"
                res(62) = "poterit"
                res(63) = "poterimus"
                res(64) = "poteritis"
                res(65) = "poterunt"

                'PERFECT
                res(66) = "potueram"
                res(67) = ""

                res(68) = "potuerās"
                res(69) = ""

                res(70) = "potuerat"
                res(71) = ""

                res(72) = "potuerāmus"
                res(73) = ""

                res(74) = "potuerātis"
                res(75) = ""

                res(76) = "potuerant"
                res(77) = ""


                res(78) = "potuissem"
                res(79) = ""

                res(80) = "potuissēs"
                res(81) = ""

                res(82) = "potuisset"
                res(83) = ""

                res(84) = "potuissēmus"
                res(85) = ""

                res(86) = "potuissētis"
                res(87) = ""

                res(88) = "potuissent"
                res(89) = ""

                res(90) = "potuī"
                res(91) = ""

                res(92) = "potuistī"
                res(93) = ""

                res(94) = "potuit"
                res(95) = ""

                res(96) = "potuimus"
                res(97) = ""

                res(98) = "potuistis"
                res(99) = ""

                res(100) = "potuērunt"
                res(101) = "potuēre"

                'future perf
                res(102) = "potuerim"
                res(103) = ""

                res(104) = "potueris"
                res(105) = ""

                res(106) = "potuerit"
                res(107) = ""

                res(108) = "potuerimus"
                res(109) = ""

                res(110) = "potueritis"
                res(111) = ""

                res(112) = "potuerint"
                res(113) = ""

                'fut pt
                res(114) = "potuerō"
                res(115) = ""

                res(116) = "potueris"
                res(117) = ""

                res(118) = "potuerit"
                res(119) = ""

                res(120) = "potuerimus"
                res(121) = ""

                res(122) = "potueritis"
                res(123) = ""

                res(124) = "potuerint"
                res(125) = ""

                ' Together with the loop over slots 0 to 35, this leaves no slot of possum as
                ' Nothing.
                For i = 126 To 250
                    res(i) = ""
                Next

            Case "eō", "abeō", "obeō", "adeō", "pereō", "exeō", "prōdeō", "ineō", "redeō", "intereō", "trānseō"
                'infinitive



                If Me(1) = "eō" Then
                    ' With the empty prefix, every form below is the bare form of eō, for example
                    ' īre and iī.
                    abl = ""
                Else
                    ' Len minus 2 strips eō from the compound: redeō gives red and trānseō gives
                    ' trāns. Plain eō takes the empty prefix above.
                    abl = Left(Me(1), Len(Me(1)) - 2)
                End If

                ' The prefix is joined with no change: redeō gives redīre and trānseō gives
                ' trānsīre.
                res(0) = abl + "īre"
                ' For redeō this gives the single string redīsse (redīvisse), with both forms in
                ' one slot.
                res(1) = abl + "īsse (" + abl + "īvisse)"
                res(2) = abl + "itūrus esse"
                res(3) = ""
                res(4) = ""
                res(5) = ""

                ' The imperatives are ī, īte, ītō, ītō, ītōte, euntō, each after the prefix.
                res(6) = abl + "ī" 'pres
                res(7) = abl + "īte"
                res(8) = abl + "ītō"
                res(9) = abl + "ītō"
                res(10) = abl + "ītōte"
                res(11) = abl + "euntō"

                res(12) = "" 'pres pass
                res(13) = ""
                res(14) = ""
                res(15) = ""
                res(16) = ""

                'part
                res(17) = abl + "iēns"
                ' Slots 18 to 23 get "--" here, while slots 3 to 5 and 12 to 16 get "". A check
                ' for "" alone does not treat these participle slots as blank.
                res(18) = "--"
                res(19) = "--"
                res(20) = "--"
                res(21) = "--"
                res(22) = "--"
                res(23) = "--"

                'future part
                res(24) = abl + "itūrus"
                res(25) = abl + "itūra"
                res(26) = abl + "itūrum"

                'supine
                res(27) = abl + "itum"
                res(28) = abl + "itū"

                'gerunve
                res(29) = abl + "eundus"
                res(30) = abl + "eunda"
                res(31) = abl + "eundum"
                res(32) = abl + "eundī"
                res(33) = abl + "eundō"
                res(34) = abl + "eundum"
                'acc or abl of pt
                res(35) = abl + "eundō"

                'imperfect
                res(36) = abl + "ībam"
                res(37) = abl + "ībās"
                res(38) = abl + "ībat"
                res(39) = abl + "ībāmus"
                res(40) = abl + "ībātis"
                res(41) = abl + "ībant"

                ' Slots 42 to 47 give the imperfect subjunctive on īr-: īrem, īrēs, īret, īrēmus,
                ' īrētis, īrent.
                res(42) = abl + "īrem"
                res(43) = abl + "īrēs"
                res(44) = abl + "īret"
                res(45) = abl + "īrēmus"
                res(46) = abl + "īrētis"
                res(47) = abl + "īrent"

                'future
                res(48) = abl + "eō"
                res(49) = abl + "īs"
                res(50) = abl + "it"
                res(51) = abl + "īmus"
                res(52) = abl + "ītis"
                res(53) = abl + "eunt"

                ' Slots 54 to 59 give the present subjunctive on e-: eam, eās, eat, eāmus, eātis,
                ' eant.
                res(54) = abl + "eam"
                res(55) = abl + "eās"
                res(56) = abl + "eat"
                res(57) = abl + "eāmus"
                res(58) = abl + "eātis"
                res(59) = abl + "eant"

                ' Slots 60 to 65 give the future on īb-: ībō, ībis, ībit, ībimus, ībitis, ībunt.
                res(60) = abl + "ībō"
                res(61) = abl + "ībis"
                res(62) = abl + "ībit"
                res(63) = abl + "ībimus"
                res(64) = abl + "ībitis"
                res(65) = abl + "ībunt"

                'PERFECT
                res(66) = abl + "ieram"
                ' In this branch each group's first singular gets an īv- variant in its odd slot
                ' (67, 79, 91, 103, 115), and slot 101 holds iēre. Every other odd slot is "".
                res(67) = abl + "īveram"

                res(68) = abl + "ierās"
                res(69) = ""

                res(70) = abl + "ierat"
                res(71) = ""

                res(72) = abl + "ierāmus"
                res(73) = ""

                res(74) = abl + "ierātis"
                res(75) = ""

                res(76) = abl + "ierant"
                res(77) = ""


                ' The group at 78 gives iissem in slot 78 and the variant īvissem in slot 79,
                ' after the prefix.
                res(78) = abl + "iissem"
                res(79) = abl + "īvissem"

                res(80) = abl + "iissēs"
                res(81) = ""

                res(82) = abl + "iisset"
                res(83) = ""

                res(84) = abl + "iissēmus"
                res(85) = ""

                res(86) = abl + "iissētis"
                res(87) = ""

                res(88) = abl + "iissent"
                res(89) = ""

                ' Slot 90 is rebuilt from the prefix rather than copied from Me(3). redeō gives
                ' rediī, with redīvī in slot 91.
                res(90) = abl + "iī"
                res(91) = abl + "īvī"

                res(92) = abl + "iistī"
                res(93) = ""

                res(94) = abl + "iit"
                res(95) = ""

                res(96) = abl + "iimus"
                res(97) = ""

                res(98) = abl + "iistis"
                res(99) = ""

                res(100) = abl + "iērunt"
                res(101) = abl + "iēre"

                'future perf
                res(102) = abl + "ierim"
                res(103) = abl + "īverim"

                res(104) = abl + "ieris"
                res(105) = ""

                res(106) = abl + "ierit"
                res(107) = ""

                res(108) = abl + "ierimus"
                res(109) = ""

                res(110) = abl + "ieritis"
                res(111) = ""

                res(112) = abl + "ierint"
                res(113) = ""

                'fut pt
                res(114) = abl + "ierō"
                res(115) = abl + "īverō"

                res(116) = abl + "ieris"
                res(117) = ""

                res(118) = abl + "ierit"
                res(119) = ""

                res(120) = abl + "ierimus"
                res(121) = ""

                res(122) = abl + "ieritis"
                res(123) = ""

                res(124) = abl + "ierint"
                res(125) = ""

                'VOICE
                'PASSIVE
                For i = 126 To 250
                    res(i) = ""
                Next

            Case "volō"

                res(0) = "velle"
                res(1) = "voluisse"
                res(2) = ""
                res(3) = ""
                res(4) = ""
                res(5) = ""

                ' volō has no imperative here, and slots 6 to 11 hold "--". Slots 2 to 5 and 12 to
                ' 16 of the same branch hold "". Both markers occur inside this one branch.
                res(6) = "--" 'pres
                res(7) = "--"
                res(8) = "--"
                res(9) = "--"
                res(10) = "--"
                res(11) = "--"

                res(12) = "" 'pres pass
                res(13) = ""
                res(14) = ""
                res(15) = ""
                res(16) = ""

                'part
                res(17) = "volēns"
                res(18) = ""
                res(19) = ""
                res(20) = ""
                res(21) = ""
                res(22) = ""
                res(23) = ""

                'future part
                res(24) = ""
                res(25) = ""
                res(26) = ""

                'supine
                res(27) = "--"
                res(28) = "--"

                'gerunve
                res(29) = ""
                res(30) = ""
                res(31) = ""
                res(32) = ""
                res(33) = ""
                res(34) = ""
                'acc or abl of pt
                res(35) = ""

                'imperfect
                res(36) = "volēbam"
                res(37) = "volēbās"
                res(38) = "volēbat"
                res(39) = "volēbāmus"
                res(40) = "volēbātis"
                res(41) = "volēbant"

                res(42) = "vellem"
                res(43) = "vellēs"
                res(44) = "vellet"
                res(45) = "vellēmus"
                res(46) = "vellētis"
                res(47) = "vellent"

                'future
                res(48) = "volō"
                res(49) = "vīs"
                res(50) = "vult"
                res(51) = "volumus"
                res(52) = "vultis"
                res(53) = "volunt"

                res(54) = "velim"
                res(55) = "velīs"
                res(56) = "velit"
                res(57) = "velīmus"
                res(58) = "velītis"
                res(59) = "velint"

                ' The future first singular volam differs from the present subjunctive velim in
                ' slot 54. That differs from ferō, where slots 54 and 60 coincide.
                res(60) = "volam"
                res(61) = "volēs"
                res(62) = "volet"
                res(63) = "volēmus"
                res(64) = "volētis"
                res(65) = "volent"

                'PERFECT
                res(66) = "volueram"
                res(67) = ""

                res(68) = "voluerās"
                res(69) = ""

                res(70) = "voluerat"
                res(71) = ""

                res(72) = "voluerāmus"
                res(73) = ""

                res(74) = "voluerātis"
                res(75) = ""

                res(76) = "voluerant"
                res(77) = ""


                res(78) = "voluissem"
                res(79) = ""

                res(80) = "voluissēs"
                res(81) = ""

                res(82) = "voluisset"
                res(83) = ""

                res(84) = "voluissēmus"
                res(85) = ""

                res(86) = "voluissētis"
                res(87) = ""

                res(88) = "voluissent"
                res(89) = ""

                res(90) = "voluī"
                res(91) = ""

                res(92) = "voluistī"
                res(93) = ""

                res(94) = "voluit"
                res(95) = ""

                res(96) = "voluimus"
                res(97) = ""

                res(98) = "voluistis"
                res(99) = ""

                res(100) = "voluērunt"
                res(101) = "voluēre"

                'future perf
                res(102) = "voluerim"
                res(103) = ""

                res(104) = "volueris"
                res(105) = ""

                res(106) = "voluerit"
                res(107) = ""

                res(108) = "voluerimus"
                res(109) = ""

                res(110) = "volueritis"
                res(111) = ""

                res(112) = "voluerint"
                res(113) = ""

                'fut pt
                res(114) = "voluerō"
                res(115) = ""

                res(116) = "volueris"
                res(117) = ""

                res(118) = "voluerit"
                res(119) = ""

                res(120) = "voluerimus"
                res(121) = ""

                res(122) = "volueritis"
                res(123) = ""

                res(124) = "voluerint"
                res(125) = ""

                'VOICE
                'PASSIVE
                For i = 126 To 250
                    res(i) = ""
                Next


            Case "nōlō"
                'infinitive
                res(0) = "nōlle"
                res(1) = "nōluisse"
                res(2) = ""
                res(3) = ""
                res(4) = ""
                res(5) = ""

                'PRES
                res(6) = "nōlī"
                ' Unlike volō and mālō, nōlō has imperatives in slots 6 to 11: nōlī, nōlīte,
                ' nōlītō, nōlītō, nōlītōte, nōluntō.
                res(7) = "nōlīte"
                res(8) = "nōlītō"
                res(9) = "nōlītō"
                res(10) = "nōlītōte"
                res(11) = "nōluntō"

                res(12) = ""
                res(13) = ""
                res(14) = ""
                res(15) = ""
                res(16) = ""

                'PART
                res(17) = "nōlēns"
                ' Slots 18 to 26 and 29 to 35 are "", and the supine slots 27 and 28 are "--", as
                ' in volō.
                res(18) = ""
                res(19) = ""
                res(20) = ""
                res(21) = ""
                res(22) = ""
                res(23) = ""

                'FUTPART
                res(24) = ""
                res(25) = ""
                res(26) = ""

                'SUP
                res(27) = "--"
                res(28) = "--"

                'GER
                res(29) = ""
                res(30) = ""
                res(31) = ""
                res(32) = ""
                res(33) = ""
                res(34) = ""
                'acc or abl of pt
                res(35) = ""

                'IMPERFECT
                res(36) = "nōlēbam"
                res(37) = "nōlēbās"
                res(38) = "nōlēbat"
                res(39) = "nōlēbāmus"
                res(40) = "nōlēbātis"
                res(41) = "nōlēbant"

                'imperf subj
                res(42) = "nōllem"
                res(43) = "nōllēs"
                res(44) = "nōllet"
                res(45) = "nōllēmus"
                res(46) = "nōllētis"
                res(47) = "nōllent"

                'FUT
                res(48) = "nōlō"

                ' These slots hold two words each, with the space included in the text.
                res(49) = "nōn vīs"
                res(50) = "nōn vult"
                ' The first and third plural are single words, between the two-word forms of slots
                ' 49, 50 and 52.
                res(51) = "nōlumus"
                res(52) = "nōn vultis"
                res(53) = "nōlunt"

                res(54) = "nōlim"
                res(55) = "nōlīs"
                res(56) = "nōlit"
                res(57) = "nōlīmus"
                res(58) = "nōlītis"
                res(59) = "nōlint"

                ' The future nōlam and the present subjunctive nōlim in slot 54 are different
                ' texts.
                res(60) = "nōlam"
                res(61) = "nōlēs"
                res(62) = "nōlet"
                res(63) = "nōlēmus"
                res(64) = "nōlētis"
                res(65) = "nōlent"

                'PERFECT
                res(66) = "nōlueram"
                res(67) = ""

                res(68) = "nōluerās"
                res(69) = ""

                res(70) = "nōluerat"
                res(71) = ""

                res(72) = "nōluerāmus"
                res(73) = ""

                res(74) = "nōluerātis"
                res(75) = ""

                res(76) = "nōluerant"
                res(77) = ""


                res(78) = "nōluissem"
                res(79) = ""

                res(80) = "nōluissēs"
                res(81) = ""

                res(82) = "nōluisset"
                res(83) = ""

                res(84) = "nōluissēmus"
                res(85) = ""

                res(86) = "nōluissētis"
                res(87) = ""

                res(88) = "nōluissent"
                res(89) = ""

                res(90) = "nōluī"
                res(91) = ""

                res(92) = "nōluistī"
                res(93) = ""

                res(94) = "nōluit"
                res(95) = ""

                res(96) = "nōluimus"
                res(97) = ""

                res(98) = "nōluistis"
                res(99) = ""

                res(100) = "nōluērunt"
                res(101) = "nōluēre"

                'future perf
                res(102) = "nōluerim"
                res(103) = ""

                res(104) = "nōlueris"
                res(105) = ""

                res(106) = "nōluerit"
                res(107) = ""

                res(108) = "nōluerimus"
                res(109) = ""

                res(110) = "nōlueritis"
                res(111) = ""

                res(112) = "nōluerint"
                res(113) = ""

                'fut pt
                res(114) = "nōluerō"
                res(115) = ""

                res(116) = "nōlueris"
                res(117) = ""

                res(118) = "nōluerit"
                res(119) = ""

                res(120) = "nōluerimus"
                res(121) = ""

                res(122) = "nōlueritis"
                res(123) = ""

                res(124) = "nōluerint"
                res(125) = ""

                'VOICE
                'PASSIVE
                For i = 126 To 250
                    res(i) = ""
                Next


            Case "mālō"
                'infinitive
                res(0) = "mālle"
                res(1) = "māluisse"
                res(2) = ""
                res(3) = ""
                res(4) = ""
                res(5) = ""

                'PRES
                res(6) = "--"
                res(7) = "--"
                res(8) = "--"
                res(9) = "--"
                res(10) = "--"
                res(11) = "--"

                res(12) = ""
                res(13) = ""
                res(14) = ""
                res(15) = ""
                res(16) = ""

                'PART
                res(17) = "--"
                res(18) = ""
                res(19) = ""
                res(20) = ""
                res(21) = ""
                res(22) = ""
                res(23) = ""

                'FUTPART
                res(24) = ""
                res(25) = ""
                res(26) = ""

                'SUP
                res(27) = "--"
                res(28) = "--"

                'GER
                res(29) = ""
                res(30) = ""
                res(31) = ""
                res(32) = ""
                res(33) = ""
                res(34) = ""
                'acc or abl of pt
                res(35) = ""

                'IMPERFECT
                res(36) = "mālēbam"
                res(37) = "mālēbās"
                res(38) = "mālēbat"
                res(39) = "mālēbāmus"
                res(40) = "mālēbātis"
                res(41) = "mālēbant"

                'imperf subj
                res(42) = "māllem"
                res(43) = "māllēs"
                res(44) = "māllet"
                res(45) = "māllēmus"
                res(46) = "māllētis"
                res(47) = "māllent"

                'FUT
                res(48) = "mālō"

                ' The second and third person forms use the stem māv-: māvīs, māvult, māvultis.
                res(49) = "māvīs"
                res(50) = "māvult"
                res(51) = "mālumus"
                res(52) = "māvultis"
                res(53) = "mālunt"

                res(54) = "mālim"
                res(55) = "mālīs"
                res(56) = "mālit"
                res(57) = "mālīmus"
                res(58) = "mālītis"
                res(59) = "mālint"

                ' The future mālam differs from the present subjunctive mālim in slot 54.
                res(60) = "mālam"
                res(61) = "mālēs"
                res(62) = "mālet"
                res(63) = "mālēmus"
                res(64) = "mālētis"
                res(65) = "mālent"

                'PERFECT
                res(66) = "mālueram"
                res(67) = ""

                res(68) = "māluerās"
                res(69) = ""

                res(70) = "māluerat"
                res(71) = ""

                res(72) = "māluerāmus"
                res(73) = ""

                res(74) = "māluerātis"
                res(75) = ""

                res(76) = "māluerant"
                res(77) = ""


                res(78) = "māluissem"
                res(79) = ""

                res(80) = "māluissēs"
                res(81) = ""

                res(82) = "māluisset"
                res(83) = ""

                res(84) = "māluissēmus"
                res(85) = ""

                res(86) = "māluissētis"
                res(87) = ""

                res(88) = "māluissent"
                res(89) = ""

                res(90) = "māluī"
                res(91) = ""

                res(92) = "māluistī"
                res(93) = ""

                res(94) = "māluit"
                res(95) = ""

                res(96) = "māluimus"
                res(97) = ""

                res(98) = "māluistis"
                res(99) = ""

                res(100) = "māluērunt"
                res(101) = "māluēre"

                'future perf
                res(102) = "māluerim"
                res(103) = ""

                res(104) = "mālueris"
                res(105) = ""

                res(106) = "māluerit"
                res(107) = ""

                res(108) = "māluerimus"
                res(109) = ""

                res(110) = "mālueritis"
                res(111) = ""

                res(112) = "māluerint"
                res(113) = ""

                'fut pt
                res(114) = "māluerō"
                res(115) = ""

                res(116) = "mālueris"
                res(117) = ""

                res(118) = "māluerit"
                res(119) = ""

                res(120) = "māluerimus"
                res(121) = ""

                res(122) = "mālueritis"
                res(123) = ""

                res(124) = "māluerint"
                res(125) = ""

                'VOICE
                'PASSIVE
                For i = 126 To 250
                    res(i) = ""
                Next

            Case "ferō"

                'choices of these will below
                inf = Left(Me(2), Len(Me(2)) - 2)
                part = Left(Me(2), Len(Me(2)) - 2)
                perf = Left(Me(2), Len(Me(2)) - 3) + "u"
                ' With ferre this gives fere. Only slot 160 reads it, giving ferentur.
                abl = Left(Me(2), Len(Me(2)) - 2) + "e"
                ' With ferre this gives ferē, the stem of slots 17, 36 to 41, 126 to 132 and 155
                ' to 159.
                fut = Left(Me(2), Len(Me(2)) - 2) + "ē"

                ' With tulī, s is tul. As in dō, the final ī must be one precomposed character, or
                ' only its macron would be removed.
                s = Left(Me(3), Len(Me(3)) - 1)
                spltp = Left(Me(3), Len(Me(3)) - 2)

                ' Me(4) must have at least two characters. With lātum written with a precomposed
                ' ā, this gives lāt.
                spltp2 = Left(Me(4), Len(Me(4)) - 2)

                ' Here ppp is built from Me(4), not from inf as in dō: lātum gives lātus.
                ppp = Left(Me(4), Len(Me(4)) - 2) + "us"
                f = spltp2 + "ūrus"

                ' Slot 0 copies Me(2) unchanged, so it is ferre. Slot 3 is the literal ferrī.
                res(0) = Me(2) 'infinitive
                ' With tul and lāt, slots 1, 2, 4 and 5 come out as tulisse, lātūrus esse, lātus
                ' esse and lātum īrī.
                res(1) = s + "isse"
                res(2) = f + " esse"
                res(3) = "ferrī"
                res(4) = ppp + " esse"
                res(5) = Me(4) + " īrī"

                ' Slot 6 is the bare stem fer. Slots 7 to 11 give ferte, fertō, fertō, fertōte,
                ' feruntō.
                res(6) = inf 'pres
                res(7) = part + "te"
                res(8) = part + "tō"
                res(9) = part + "tō"
                res(10) = part + "tōte"
                res(11) = part + "untō"

                ' With Me(2) = ferre, slot 12 holds ferre, the same text as slots 0 and 142.
                res(12) = inf + "re" 'pres pass
                res(13) = "feriminī"
                res(14) = part + "tor"
                res(15) = part + "tor"
                res(16) = part + "untor"

                'part
                res(17) = fut + "ns"
                ' The two-character cut and the re-added us give back ppp: lātus becomes lāt and
                ' then lātus. Slots 19 and 23 both come out lāta.
                res(18) = Left(ppp, Len(ppp) - 2) + "us"
                res(19) = Left(ppp, Len(ppp) - 2) + "a"
                res(20) = Left(ppp, Len(ppp) - 2) + "um"
                res(21) = Left(ppp, Len(ppp) - 2) + "ī"
                res(22) = Left(ppp, Len(ppp) - 2) + "ae"
                res(23) = Left(ppp, Len(ppp) - 2) + "a"

                'future part
                res(24) = spltp2 + "ūrus"
                res(25) = spltp2 + "ūra"
                res(26) = spltp2 + "ūrum"

                'supine
                res(27) = spltp2 + "um" 'sup
                res(28) = spltp2 + "ū"

                'gerunve
                res(29) = part + "endus"
                res(30) = part + "enda"
                res(31) = part + "endum"
                res(32) = part + "endī"
                res(33) = part + "endō"
                res(34) = part + "endum"
                'acc or abl of pt
                res(35) = part + "endō"

                'imperfect
                res(36) = fut + "bam"
                res(37) = fut + "bās"
                res(38) = fut + "bat"
                res(39) = fut + "bāmus"
                res(40) = fut + "bātis"
                res(41) = fut + "bant"

                ' inf + r gives the imperfect subjunctive ferrem, ferrēs and so on.
                res(42) = inf + "rem"
                res(43) = inf + "rēs"
                res(44) = inf + "ret"
                res(45) = inf + "rēmus"
                res(46) = inf + "rētis"
                res(47) = inf + "rent"

                'future
                res(48) = Me(1)
                res(49) = part + "s"
                res(50) = part + "t"
                ' part is fer, with no linking i, so part + "mus" would give fermus. For that
                ' reason ferimus, ferimur and feriminī (slots 13, 144, 145) are written out, as is
                ' ferrī in slot 3.
                res(51) = "ferimus"
                res(52) = part + "tis"
                res(53) = part + "unt"

                ' The present subjunctive is feram, ferās, ferat, ferāmus, ferātis, ferant.
                res(54) = part + "am"
                res(55) = part + "ās"
                res(56) = part + "at"
                res(57) = part + "āmus"
                res(58) = part + "ātis"
                res(59) = part + "ant"

                ' Slot 60 holds the same text as slot 54 (feram), and slot 154 the same as slot
                ' 147 (ferar). A lookup by text can therefore match either slot.
                res(60) = part + "am"
                ' The future continues with ferēs, feret, ferēmus, ferētis, ferent on the fer
                ' stem.
                res(61) = part + "ēs"
                res(62) = part + "et"
                res(63) = part + "ēmus"
                res(64) = part + "ētis"
                res(65) = part + "ent"

                'PERFECT
                res(66) = s + "eram"
                res(67) = ""

                res(68) = s + "erās"
                res(69) = ""

                res(70) = s + "erat"
                res(71) = ""

                res(72) = s + "erāmus"
                res(73) = ""

                res(74) = s + "erātis"
                res(75) = ""

                res(76) = s + "erant"
                res(77) = ""


                res(78) = s + "issem"
                res(79) = ""

                res(80) = s + "issēs"
                res(81) = ""

                res(82) = s + "isset"
                res(83) = ""

                res(84) = s + "issēmus"
                res(85) = ""

                res(86) = s + "issētis"
                res(87) = ""

                res(88) = s + "issent"
                res(89) = ""

                ' Slot 90 keeps Me(3) as given, for example tulī.
                res(90) = Me(3)
                res(91) = ""

                res(92) = s + "istī"
                res(93) = ""

                res(94) = s + "it"
                res(95) = ""

                res(96) = s + "imus"
                res(97) = ""

                res(98) = s + "istis"
                res(99) = ""

                res(100) = s + "ērunt"
                res(101) = s + "ēre"

                'future perf
                res(102) = s + "erim"
                res(103) = ""

                res(104) = s + "eris"
                res(105) = ""

                res(106) = s + "erit"
                res(107) = ""

                res(108) = s + "erimus"
                res(109) = ""

                res(110) = s + "eritis"
                res(111) = ""

                res(112) = s + "erint"
                res(113) = ""

                'fut pt
                res(114) = s + "erō"
                res(115) = ""

                res(116) = s + "eris"
                res(117) = ""

                res(118) = s + "erit"
                res(119) = ""

                res(120) = s + "erimus"
                res(121) = ""

                res(122) = s + "eritis"
                res(123) = ""

                res(124) = s + "erint"
                res(125) = ""

                'PASSIVE
                'present
                res(126) = fut + "bar"
                res(127) = fut + "bāris"
                res(128) = fut + "bāre"
                res(129) = fut + "bātur"
                res(130) = fut + "bāmur"
                res(131) = fut + "bāminī"
                res(132) = fut + "bantur"

                ' The group at 133 gives the imperfect subjunctive passive: ferrer, ferrēris,
                ' ferrēre and so on.
                res(133) = inf + "rer"
                res(134) = inf + "rēris"
                res(135) = inf + "rēre"
                res(136) = inf + "rētur"
                res(137) = inf + "rēmur"
                res(138) = inf + "rēminī"
                res(139) = inf + "rentur"

                ' The group at 140 gives feror, ferris, ferre and fertur. Slots 144 and 145 are
                ' literals, and slot 146 gives feruntur.
                res(140) = part + "or"
                res(141) = inf + "ris"
                res(142) = inf + "re"
                res(143) = part + "tur"
                res(144) = "ferimur"
                res(145) = "feriminī"
                res(146) = part + "untur"

                'fut
                res(147) = part + "ar"
                res(148) = part + "āris"
                res(149) = part + "āre"
                res(150) = part + "ātur"
                res(151) = part + "āmur"
                res(152) = part + "āminī"
                res(153) = part + "antur"

                res(154) = part + "ar"
                ' Slots 155 to 159 use the ē stem: ferēris, ferēre, ferētur, ferēmur, ferēminī.
                ' Slot 160 takes abl, giving ferentur.
                res(155) = fut + "ris"
                res(156) = fut + "re"
                res(157) = fut + "tur"
                res(158) = fut + "mur"
                res(159) = fut + "minī"
                res(160) = abl + "ntur"

                'CONJ
                'pres
                res(161) = res(18) + " sum"
                res(162) = res(18) + " es"
                res(163) = res(18) + " est"

                res(164) = res(19) + " sum"
                res(165) = res(19) + " es"
                res(166) = res(19) + " est"

                res(167) = res(20) + " sum"
                res(168) = res(20) + " es"
                res(169) = res(20) + " est"

                res(170) = res(21) + " sumus"
                res(171) = res(21) + " estis"
                res(172) = res(21) + " sunt"

                res(173) = res(22) + " sumus"
                res(174) = res(22) + " estis"
                res(175) = res(22) + " sunt"

                res(176) = res(23) + " sumus"
                res(177) = res(23) + " estis"
                res(178) = res(23) + " sunt"

                'perfect or past
                res(179) = res(18) + " eram"
                res(180) = res(18) + " erās"
                res(181) = res(18) + " erat"

                res(182) = res(19) + " eram"
                res(183) = res(19) + " erās"
                res(184) = res(19) + " erat"

                res(185) = res(20) + " eram"
                res(186) = res(20) + " erās"
                res(187) = res(20) + " erat"

                res(188) = res(21) + " erāmus"
                res(189) = res(21) + " erātis"
                res(190) = res(21) + " erant"

                res(191) = res(22) + " erāmus"
                res(192) = res(22) + " erātis"
                res(193) = res(22) + " erant"

                res(194) = res(23) + " erāmus"
                res(195) = res(23) + " erātis"
                res(196) = res(23) + " erant"

                'fut perfect
                res(197) = res(18) + " erō"
                res(198) = res(18) + " eris"
                res(199) = res(18) + " erit"

                res(200) = res(19) + " erō"
                res(201) = res(19) + " eris"
                res(202) = res(19) + " erit"

                res(203) = res(20) + " erō"
                res(204) = res(20) + " eris"
                res(205) = res(20) + " erit"

                res(206) = res(21) + " erimus"
                res(207) = res(21) + " eritis"
                res(208) = res(21) + " erunt"

                res(209) = res(22) + " erimus"
                res(210) = res(22) + " eritis"
                res(211) = res(22) + " erunt"

                res(212) = res(23) + " erimus"
                res(213) = res(23) + " eritis"
                res(214) = res(23) + " erunt"

                'pres subj

                res(215) = res(18) + " sim"
                res(216) = res(18) + " sīs"
                res(217) = res(18) + " sit"

                res(218) = res(19) + " sim"
                res(219) = res(19) + " sīs"
                res(220) = res(19) + " sit"

                res(221) = res(20) + " sim"
                res(222) = res(20) + " sīs"
                res(223) = res(20) + " sit"

                res(224) = res(21) + " sīmus"
                res(225) = res(21) + " sītis"
                res(226) = res(21) + " sint"

                res(227) = res(22) + " sīmus"
                res(228) = res(22) + " sītis"
                res(229) = res(22) + " sint"

                res(230) = res(23) + " sīmus"
                res(231) = res(23) + " sītis"
                res(232) = res(23) + " sint"

                'past pert subj
                res(233) = res(18) + " essem"
                res(234) = res(18) + " essēs"
                res(235) = res(18) + " esset"

                res(236) = res(19) + " essem"
                res(237) = res(19) + " essēs"
                res(238) = res(19) + " esset"

                res(239) = res(20) + " essem"
                res(240) = res(20) + " essēs"
                res(241) = res(20) + " esset"

                res(242) = res(21) + " essēmus"
                res(243) = res(21) + " essētis"
                res(244) = res(21) + " essent"

                res(245) = res(22) + " essēmus"
                res(246) = res(22) + " essētis"
                res(247) = res(22) + " essent"

                res(248) = res(23) + " essēmus"
                res(249) = res(23) + " essētis"
                res(250) = res(23) + " essent"

            Case "fiō"


                ' Slot 0 is fierī. Slots 1 and 2 hold factus esse and factum īrī, while slots 3 to
                ' 5 are "".
                res(0) = "fierī"
                res(1) = "factus esse"
                res(2) = "factum īrī"
                res(3) = ""
                res(4) = ""
                res(5) = ""

                ' The square brackets are part of the stored text and reach the caller unchanged.
                res(6) = "[fī]" 'pres
                ' Slots 6 to 8 hold bracketed forms, and slots 9 to 11 hold "--".
                res(7) = "[fīte]"
                res(8) = "[fītō]"
                res(9) = "--"
                res(10) = "--"
                res(11) = "--"

                res(12) = "" 'pres pass
                res(13) = ""
                res(14) = ""
                res(15) = ""
                res(16) = ""

                'part
                res(17) = "--"
                ' Slots 18 to 23 hold the participle in all six forms. The loop at the end still
                ' sets slots 161 to 250 to "", so this branch builds no periphrastic block from
                ' them.
                res(18) = "factus"
                res(19) = "facta"
                res(20) = "factum"
                res(21) = "factī"
                res(22) = "factae"
                res(23) = "facta"

                'future part
                res(24) = "--"
                res(25) = "--"
                res(26) = "--"

                'supine
                res(27) = "--"
                res(28) = "--"

                'gerunve
                res(29) = "faciendus"
                res(30) = "facienda"
                res(31) = "faciendum"
                res(32) = "--"
                res(33) = "--"
                res(34) = "--"
                'acc or abl of pt
                res(35) = "--"

                'imperfect
                res(36) = "fīēbam"
                res(37) = "fīēbās"
                res(38) = "fīēbat"
                res(39) = "fīēbāmus"
                res(40) = "fīēbātis"
                res(41) = "fīēbant"

                res(42) = "fierem"
                res(43) = "fierēs"
                res(44) = "fieret"
                res(45) = "fierēmus"
                res(46) = "fierētis"
                res(47) = "fierent"

                'future
                res(48) = "fiō"
                res(49) = "fīs"
                res(50) = "fit"
                res(51) = "[fīmus]"
                res(52) = "[fītis]"
                res(53) = "fīunt"

                ' Slots 54 and 60 both hold fīam, so a lookup by text can match either slot.
                res(54) = "fīam"
                res(55) = "fīās"
                res(56) = "fīat"
                res(57) = "fīāmus"
                res(58) = "fīātis"
                res(59) = "fīant"

                res(60) = "fīam"
                res(61) = "fīēs"
                res(62) = "fīet"
                res(63) = "fīēmus"
                res(64) = "fīētis"
                res(65) = "fīent"

                'PERFECT
                res(66) = "factus eram"
                res(67) = ""

                res(68) = "factus erās"
                res(69) = ""

                res(70) = "factus erat"
                res(71) = ""

                res(72) = "factī erāmus"
                res(73) = ""

                res(74) = "factī erātis"
                res(75) = ""

                res(76) = "factī erant"
                res(77) = ""


                res(78) = ""
                res(79) = ""

                res(80) = ""
                res(81) = ""

                res(82) = ""
                res(83) = ""

                res(84) = ""
                res(85) = ""

                res(86) = ""
                res(87) = ""

                res(88) = ""
                res(89) = ""

                ' The group at 90 uses the present of esse: factus sum up to factī sunt.
                res(90) = "factus sum"
                res(91) = ""

                res(92) = "factus es"
                res(93) = ""

                res(94) = "factus est"
                res(95) = ""

                res(96) = "factī sumus"
                res(97) = ""

                res(98) = "factī estis"
                res(99) = ""

                res(100) = "factī sunt"
                res(101) = ""

                'future perf
                res(102) = "factus sim"
                res(103) = ""

                res(104) = "factus sīs"
                res(105) = ""

                res(106) = "factus sit"
                res(107) = ""

                res(108) = "factī sīmus"
                res(109) = ""

                res(110) = "factī sītis"
                res(111) = ""

                res(112) = "factī sint"
                res(113) = ""

                'fut pt
                res(114) = "factus erō"
                res(115) = ""

                res(116) = "factus eris"
                res(117) = ""

                res(118) = "factus erit"
                res(119) = ""

                res(120) = "factī erimus"
                res(121) = ""

                res(122) = "factī eritis"
                res(123) = ""

                res(124) = "factī erunt"
                res(125) = ""

                ' The loop leaves slots 126 to 250 as "".
                For i = 126 To 250
                    res(i) = ""
                Next

            ' Only an unlisted Me(1) lands here, including one written without its macron, since
            ' "do" or "fero" do not match the literals above. Dim res(250) starts all 251 elements
            ' as Nothing, so this branch returns an array of Nothing. Every listed branch sets
            ' each of the 251 slots to some string, at least "", so Nothing in a slot means the
            ' verb was not recognised.
            Case Else


        End Select
        ' res is allocated inside this call, so each call returns a new array. Changes a caller
        ' makes to it do not carry over to later calls.
        Return res

    End Function


End Class

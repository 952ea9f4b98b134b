''' <summary>
''' Builds the full table of conjugated forms for one verb as a 251-slot string array, working only
''' from the strings read through Me(1) to Me(4). Me(4) settles two things up front: whether supine
''' slots 27 and 28 are filled, and which of two recipes cuts Me(2) and Me(3) into the stems s1, s2,
''' s5, s7, s8, s9, s4a and so4a. Each slot is then written as one stem plus a fixed ending. Slots
''' 161 to 250 append an auxiliary to the participle forms already stored in slots 18 to 23, so
''' those slots must be written first. Finally Verb_dep blanks fixed ranges of slots.
''' </summary>
Public Class Verb3b
    Inherits Verb
    Public Overrides Function myres() As String()
        Dim res(250) As String
        Dim hasSupine As Boolean
        ' Me(4).Length is read directly, so Me(4) must not be Nothing. An empty Me(4) skips the
        ' Substring call through AndAlso and counts as having a supine.
        If Me(4).Length > 0 AndAlso Me(4).Substring(0, 1) = "-" Then
            hasSupine = False
        Else ' there was no long vowel in the perfect infinitive active!
            hasSupine = True
        End If
        Dim s1, s2, s3, s5, s7, s8, s9, so4a, s4aFUT, s4a As String
        ' Len(Me(4)) - 2 <= 0 means Me(4) has at most two characters, which covers a lone "-" and
        ' the empty string; in that case every stem comes from Me(2) and Me(3). Left throws
        ' ArgumentException on a negative length, so Me(2) needs at least two characters here and
        ' three in the other branch, and Me(3) needs at least two here.
        If Len(Me(4)) - 2 <= 0 Then
            s1 = Left(Me(2), Len(Me(2)) - 2) + "e"
            s2 = Left(Me(2), Len(Me(2)) - 2)
            s3 = Left(Me(2), Len(Me(2)) - 2) + "u"
            s5 = Left(Me(2), Len(Me(2)) - 2) + "i"
            s7 = Left(Me(2), Len(Me(2)) - 2) + "ē"
            ' s8 drops the last character of Me(3) and s9 drops the last two. For a five-character
            ' Me(3), s8 keeps four characters and s9 keeps three, and so4a appends "t" to those
            ' three.
            s8 = Left(Me(3), Len(Me(3)) - 1)
            s9 = Left(Me(3), Len(Me(3)) - 2)
            so4a = s9 + "t"
            ' In this branch the perfect passive base is Me(3) as it stands, so slots 18 to 23
            ' strip Me(3)'s last two characters.
            s4a = Me(3)
            s4aFUT = so4a + "ūrus"
        Else
            ' For Me(2) = "capere" and Me(4) = "captum": s1 = "cape", s2 = "capi", s3 = "capu", s5
            ' = "capie" and s7 = "capiē". so4a is Me(4) minus two characters, "capt", and s4a =
            ' "cap" + "tus" = "captus".
            s1 = Left(Me(2), Len(Me(2)) - 2)
            s2 = Left(Me(2), Len(Me(2)) - 3) + "i"
            s3 = Left(Me(2), Len(Me(2)) - 3) + "u"
            s5 = Left(Me(2), Len(Me(2)) - 3) + "ie"
            s7 = Left(Me(2), Len(Me(2)) - 3) + "iē"
            ' Here s8 and s9 both drop only the last character of Me(3). For Me(3) = "cēpī" both
            ' are "cēp", so slot 1 becomes "cēpisse".
            s8 = Left(Me(3), Len(Me(3)) - 1)
            s9 = Left(Me(3), Len(Me(3)) - 1)
            so4a = Left(Me(4), Len(Me(4)) - 2)
            s4a = Left(s1, Len(s1) - 1) + "tus"
            s4aFUT = so4a + "ūrus"
        End If
        res(0) = Me(2)              '        IINFINITIVE PRAESES
        res(1) = s8 + "isse"
        res(2) = s4aFUT + " esse"
        ' Drops the final character of s2 before adding "ī", so "capi" gives "capī".
        res(3) = Left(s2, Len(s2) - 1) + "ī"
        'perfect passive
        res(4) = s4a + " esse"
        ' Uses Me(4) unchanged, so when hasSupine is False the leading "-" ends up in this slot as
        ' well.
        res(5) = Me(4) + " īrī"
        ' IPERATIVE AKTIV
        res(6) = s1 '                    S1 = ESSE
        res(7) = s2 + "te"
        res(8) = s2 + "tō"
        res(9) = s2 + "tō"
        res(10) = s2 + "tōte"
        res(11) = s2 + "untō"
        ' IPERATIVE PASSIVE PRAESES

        res(12) = s1 + "re"
        res(13) = s2 + "minī"

        ' PASSIVE FUTURE
        res(14) = s2 + "tor"
        res(15) = s2 + "tor"
        res(16) = s2 + "untor"

        '  PERFECT PARTICIPLE
        res(17) = s7 + "ns"
        ' PERFECT PASSIVE INFINITIVE
        res(18) = Left(s4a, Len(s4a) - 2) + "us"
        res(19) = Left(s4a, Len(s4a) - 2) + "a"
        res(20) = Left(s4a, Len(s4a) - 2) + "um"
        res(21) = Left(s4a, Len(s4a) - 2) + "ī"
        res(22) = Left(s4a, Len(s4a) - 2) + "ae"
        res(23) = Left(s4a, Len(s4a) - 2) + "a"

        '   PERFECT ACTIVE INFINITIVE

        res(24) = so4a + "ūrus"
        res(25) = so4a + "ūra"
        res(26) = so4a + "ūrum"
        ' hasSupine is False only when Me(4) starts with "-", and then both slots get a dash
        ' placeholder.
        If hasSupine Then
            res(27) = so4a + "um"
            res(28) = so4a + "ū"
        Else
            res(27) = "------"
            res(28) = "------"
        End If

        '   GERUNDIVES
        res(29) = s2 + "endus"
        res(30) = s2 + "enda"
        res(31) = s2 + "endum"
        res(32) = s2 + "endī"
        res(33) = s2 + "endō"
        res(34) = s2 + "endum"
        res(35) = s2 + "endō"
        '  IMPERFECT PASSIVE/ACTIVE
        res(36) = s7 + "bam"
        res(37) = s7 + "bās"
        res(38) = s7 + "bat"
        res(39) = s7 + "bāmus"
        res(40) = s7 + "bātis"
        res(41) = s7 + "bant"
        '   PERFECT SUBJUCTIVE PASSIVE
        res(42) = s1 + "rem"
        res(43) = s1 + "rēs"
        res(44) = s1 + "ret"
        res(45) = s1 + "rēmus"
        res(46) = s1 + "rētis"
        res(47) = s1 + "rent"
        ' INDICATIVE AKTIV PRAESES
        res(48) = Me(1)
        res(49) = s2 + "s"
        res(50) = s2 + "t"
        res(51) = s2 + "mus"
        res(52) = s2 + "tis"
        res(53) = s2 + "unt"
        ' IMPERFECT Active Indikative

        res(54) = s2 + "am"
        res(55) = s2 + "ās"
        res(56) = s2 + "at"
        res(57) = s2 + "āmus"
        res(58) = s2 + "ātis"
        res(59) = s2 + "ant"

        '   FUTURE

        res(60) = s2 + "am"
        res(61) = s2 + "ēs"
        res(62) = s2 + "et"
        res(63) = s2 + "ēmus"
        res(64) = s2 + "ētis"
        res(65) = s2 + "ent"
        ' PERFECT INDICATIVE active
        res(66) = s8 + "eram"
        ' From slot 66 to 125 the slots come in pairs: each even slot holds a form built on s8,
        ' and the odd slot after it holds a second form. In this class every odd slot is an empty
        ' string except slot 101.
        res(67) = ""
        res(68) = s8 + "erās"
        res(69) = ""
        res(70) = s8 + "erat"
        res(71) = ""
        res(72) = s8 + "erāmus"
        res(73) = ""
        res(74) = s8 + "erātis"
        res(75) = ""
        res(76) = s8 + "erant"
        res(77) = ""

        ' PLUSQUAMPERFECT INDICATIVE
        res(78) = s8 + "issem"
        res(79) = ""
        res(80) = s8 + "issēs"
        res(81) = ""
        res(82) = s8 + "isset"
        res(83) = ""
        res(84) = s8 + "issēmus"
        res(85) = ""
        res(86) = s8 + "issētis"
        res(87) = ""
        res(88) = s8 + "issent"
        res(89) = ""
        '  PERFECT INDICATIVE ACTIVE
        res(90) = Me(3)
        ' Slot 160 is the only one that reads s5. In the long branch s5 equals s2 + "e", giving
        ' "capientur"; in the short branch it is Me(2) minus two characters plus "i".
        res(91) = ""
        res(92) = s8 + "istī"
        res(93) = ""
        res(94) = s8 + "it"
        res(95) = ""
        res(96) = s8 + "imus"
        res(97) = ""
        res(98) = s8 + "istis"
        res(99) = ""
        res(100) = s8 + "ērunt"
        res(101) = s8 + "ēre"
        '  Future perfect
        res(102) = s8 + "erim"
        res(103) = ""
        res(104) = s8 + "eris"
        res(105) = ""
        res(106) = s8 + "erit"
        res(107) = ""
        res(108) = s8 + "erimus"
        res(109) = ""
        res(110) = s8 + "eritis"
        res(111) = ""
        res(112) = s8 + "erint"
        res(113) = ""
        'INDICATIVE ACTIVE FUTII
        res(114) = s8 + "erō"
        res(115) = ""
        res(116) = s8 + "eris"
        res(117) = ""
        res(118) = s8 + "erit"
        res(119) = ""
        res(120) = s8 + "erimus"
        res(121) = ""
        res(122) = s8 + "eritis"
        res(123) = ""
        res(124) = s8 + "erint"
        res(125) = ""
        '  IMPERFECT SUBJUNCTIVE PASIVE
        ' IMPERFECT SUBJUNCTIVE PASSIVE

        res(126) = s7 + "bar"
        res(127) = s7 + "bāris"
        res(128) = s7 + "bāre"
        res(129) = s7 + "bātur"
        res(130) = s7 + "bāmur"
        res(131) = s7 + "bāminī"
        res(132) = s7 + "bantur"
        '   PERFECT SUBJUNCTIVE PASSIVE

        res(133) = s1 + "rer"
        res(134) = s1 + "rēris"
        res(135) = s1 + "rēre"
        res(136) = s1 + "rētur"
        res(137) = s1 + "rēmur"
        res(138) = s1 + "rēminī"
        res(139) = s1 + "rentur"
        ' INDICATIVE PASSIVE PRAESES
        res(140) = s2 + "or"
        res(141) = s1 + "ris"
        res(142) = s1 + "re"
        res(143) = s2 + "tur"
        res(144) = s2 + "mur"
        res(145) = s2 + "minī"
        res(146) = s2 + "untur"
        ' IMPERFECT PASSIVE INDICATIVE
        res(147) = s2 + "ar"
        res(148) = s2 + "āris"
        res(149) = s2 + "āre"
        res(150) = s2 + "ātur"
        res(151) = s2 + "āmur"
        res(152) = s2 + "āminī"
        res(153) = s2 + "antur"
        '  FUTURE PASSIVE
        res(154) = s2 + "ar"
        res(155) = s7 + "ris"
        res(156) = s7 + "re"
        res(157) = s7 + "tur"
        res(158) = s7 + "mur"
        res(159) = s7 + "minī"
        ' FUTURE PASSIVE HAR
        res(160) = s5 + "ntur"

        ' Each compound form copies a string already stored in slots 18 to 23 and adds a space and
        ' an auxiliary. If these lines ran before those slots were set, they would read unset
        ' entries and yield the auxiliary alone.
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
        ' PERFECT PASSIVE INDIKATIVE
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
        '  FUTURE EXACT PASSIVE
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
        ' PERFECT SUBJUNCTIV PASSIVE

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
        ' PLUSQUAMPERFECT PASSIVE INDIKATIV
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
        ' Runs after the whole table is built. With value 1, slots 0-1, 5-11 and 36-125 become
        ' empty strings rather than Nothing, and all other slots are kept.
        If Verb_dep = 1 Then
            For i = 0 To 1
                res(i) = ""
            Next
            For i = 5 To 11
                res(i) = ""
            Next
            For i = 36 To 125
                res(i) = ""
            Next
        End If
        ' With value 2, only slot 1 and the paired block 66 to 125 are emptied. Any value other
        ' than 1 or 2 returns the table exactly as built.
        If Verb_dep = 2 Then
            res(1) = ""
            For i = 66 To 125
                res(i) = ""
            Next
        End If
        Return res

    End Function

End Class

''' <summary>
''' Builds a table of 251 verb forms, indexed 0 to 250, by trimming the strings read through Me(1)
''' to Me(4) with Left and Len and appending Latin endings. In the short-Me(4) branch, the future
''' participle stem kok5 is taken from Me(3). In the other branch, ir3 is rebuilt from miss1 plus
''' "itus". Most odd slots between 67 and 125 are written as empty strings, so in that range nearly
''' every form comes from ir1. The compound forms from slot 161 on reuse res(18) to res(23), and the
''' inherited Verb_dep value blanks ranges at the end.
''' </summary>
Public Class Verb2
    Inherits Verb

    ''' <summary>
    ''' A new array is built on each call. The method only reads Me(1) to Me(4) and Verb_dep, so
    ''' repeated calls return equal tables.
    ''' </summary>
    Public Overrides Function myres() As String()
        Dim res(250) As String
        Dim hasSupine As Boolean
        Dim miss1, miss2, miss3, miss4, ir1, ir2, ir3, ir4 As String
        Dim kok5 As String
        ' sup4 starts as Me(4) and is replaced only in the Else branch. After the short branch,
        ' res(5) therefore appends " īrī" to Me(4) as it stands.
        Dim sup4 As String = Me(4)

        ' The Length check must precede Substring(0, 1), which throws on an empty Me(4). An empty
        ' Me(4) counts as hasSupine = True.
        If Me(4).Length > 0 AndAlso Me(4).Substring(0, 1) = "-" Then
            hasSupine = False
        Else
            hasSupine = True
        End If

        ' Up to two characters of Me(4) selects this branch. Left throws ArgumentException on a
        ' negative length, so Me(2) needs at least four characters, Me(3) two and Me(1) one.
        If Len(Me(4)) - 2 <= 0 Then
            ' For example, Me(2) = "monēre" (6 characters) gives miss1 = "mone" and miss2 = "moe".
            miss1 = Left(Me(2), Len(Me(2)) - 3) & "e"
            miss2 = Left(Me(2), Len(Me(2)) - 4) & "e"
            miss3 = Left(Me(3), Len(Me(3)) - 1) 'fecit passive kokundan probe
            miss4 = Left(Me(1), Len(Me(1)) - 1) & "o"
            ' ir1 and ir2 are identical here; both are Me(3) minus two characters.
            ir1 = Left(Me(3), Len(Me(3)) - 2)
            ir2 = Left(Me(3), Len(Me(3)) - 2)
            ir3 = Me(3)
            ' Because kok5 comes from Me(3) here, res(2) and res(24) to res(28) are built from
            ' Me(3) rather than from Me(4).
            kok5 = miss3
            ir4 = kok5 & "ūrus"
        Else
            ' For example, Me(2) = "monēre" gives miss1 = "monē" and miss2 = "mone". Here Me(2)
            ' needs at least three characters.
            miss1 = Left(Me(2), Len(Me(2)) - 2)
            miss2 = Left(Me(2), Len(Me(2)) - 3) & "e"
            miss3 = Left(Me(2), Len(Me(2)) - 3)
            ' miss4 is the only stem taken from Me(1): its last character is replaced by "o", and
            ' it feeds only res(140).
            miss4 = Left(Me(1), Len(Me(1)) - 1) & "o"
            ir1 = Left(Me(3), Len(Me(3)) - 1)
            ir2 = Left(Me(3), Len(Me(3)) - 2)
            ' ir3 drops miss1's last character and adds "itus"; for example, "monē" gives
            ' "monitus".
            ir3 = Left(miss1, Len(miss1) - 1) & "itus"

            If hasSupine Then
                ' Me(4) is longer than two characters in this branch, so at least one character
                ' remains. For example, "monitum" gives kok5 = "monit".
                kok5 = Left(Me(4), Len(Me(4)) - 2)
            Else
                ' A Me(4) that starts with "-" is replaced in sup4, which res(5) reads, so res(5)
                ' uses miss1 & "tum".
                sup4 = miss1 & "tum"
                ' The fallback stem is miss1 & "t", for example "monēt", which also yields res(24)
                ' = "monētūrus".
                kok5 = miss1 & "t"
            End If
            ir4 = kok5 & "ūrus"
        End If

        '********************İNFİNİTİV/BİTİV/YERBİLİŞMİŞ/YARIMİŞTİMİŞ**********************
        res(0) = Me(2)
        res(1) = ir1 & "isse"

        res(2) = ir4 & " esse"
        res(3) = miss1 & "rī"
        res(4) = ir3 & " esse"
        res(5) = sup4 & " īrī"

        '*******************İMPERATİV**********************
        res(6) = miss1
        res(7) = miss1 & "te"
        '*******************İMPERATİV PASSIV**********************
        res(8) = miss1 & "tō"
        res(9) = miss1 & "tō"
        '*******************İŞTİRAK BİTİV(İNFİNİTİV PASSIV)**********************
        res(10) = miss1 & "tōte"
        res(11) = miss2 & "ntō"
        '***********************İŞ FİİLİ , II ŞƏKİLİİN İFADƏSİ , İŞTİRAK YERBİLİŞMİŞ(SUPİNUM)*********
        res(12) = miss1 & "re"
        res(13) = miss1 & "minī"
        res(14) = miss1 & "tor"
        res(15) = miss1 & "tor"
        res(16) = miss2 & "ntor"
        res(17) = miss1 & "ns"

        '***************İŞTİRAK BİTİV VƏ ONUN DİGƏR HALLARI(YERBİLİŞMİŞ)********************
        res(18) = ir3
        ' These slots strip the last two characters of ir3. With "monitus" they give "monita",
        ' "monitum", "monitī", "monitae" and "monita"; res(23) repeats res(19)'s value.
        res(19) = Left(ir3, Len(ir3) - 2) & "a"
        res(20) = Left(ir3, Len(ir3) - 2) & "um"
        res(21) = Left(ir3, Len(ir3) - 2) & "ī"
        res(22) = Left(ir3, Len(ir3) - 2) & "ae"
        res(23) = Left(ir3, Len(ir3) - 2) & "a"
        '**************İŞTİRAK KEŞMİŞ ZAMAN***********************
        res(24) = kok5 & "ūrus"
        res(25) = kok5 & "ūra"
        res(26) = kok5 & "ūrum"
        ' Without hasSupine, slots 27 and 28 get the "------" placeholder rather than an empty
        ' string.
        If hasSupine Then
            res(27) = kok5 & "um"
            res(28) = kok5 & "ū"
        Else
            res(27) = "------"
            res(28) = "------"
        End If
        '*****************GERUNDİV HAL ŞƏKİLİ İFADƏSİ************************
        res(29) = miss2 & "ndus"
        res(30) = miss2 & "nda"
        res(31) = miss2 & "ndum"
        res(32) = miss2 & "ndī"
        res(33) = miss2 & "ndō"
        '*****************SUPİNUM***************************
        res(34) = miss2 & "ndum"
        res(35) = miss2 & "ndō"
        '*****************İNDİKATİV***********************
        '***İmperfekt*******************************************
        res(36) = miss1 & "bam"
        res(37) = miss1 & "bās"
        res(38) = miss1 & "bat"
        res(39) = miss1 & "bāmus"
        res(40) = miss1 & "bātis"
        res(41) = miss1 & "bant"
        res(42) = miss1 & "rem"
        res(43) = miss1 & "rēs"
        res(44) = miss1 & "ret"
        res(45) = miss1 & "rēmus"
        res(46) = miss1 & "rētis"
        res(47) = miss1 & "rent"
        '***Perfekt********************************************
        res(48) = Me(1)
        res(49) = miss1 & "s"
        res(50) = miss2 & "t"
        res(51) = miss1 & "mus"
        res(52) = miss1 & "tis"
        res(53) = miss2 & "nt"
        '***Plusquamperfekt************************************
        res(54) = miss2 & "am"
        res(55) = miss2 & "ās"
        res(56) = miss2 & "at"
        res(57) = miss2 & "āmus"
        res(58) = miss2 & "ātis"
        res(59) = miss2 & "ant"
        '***Futurum*******************************************
        res(60) = miss1 & "bō"
        res(61) = miss1 & "bis"
        res(62) = miss1 & "bit"
        res(63) = miss1 & "bimus"
        res(64) = miss1 & "bitis"
        res(65) = miss1 & "bunt"

        '*****************İNDİKATİV PASSIV*****************
        '***PERFEKT*******************************************
        '***İmperfekt*******************************************
        res(66) = ir1 & "eram"
        ' Odd slots from 67 to 125 are empty strings, except res(101). Each pair therefore keeps
        ' only its ir1 form.
        res(67) = ""
        res(68) = ir1 & "erās"
        res(69) = ""
        res(70) = ir1 & "erat"
        res(71) = ""
        res(72) = ir1 & "erāmus"
        res(73) = ""
        res(74) = ir1 & "erātis"
        res(75) = ""
        res(76) = ir1 & "erant"
        res(77) = ""
        '***Plusquamperfekt************************************
        res(78) = ir1 & "issem"
        res(79) = ""
        res(80) = ir1 & "issēs"
        res(81) = ""
        res(82) = ir1 & "isset"
        res(83) = ""
        res(84) = ir1 & "issēmus"
        res(85) = ""
        res(86) = ir1 & "issētis"
        res(87) = ""
        res(88) = ir1 & "issent"
        res(89) = ""
        '***Futurum II.*****************************************
        res(90) = Me(3)
        ' res(90) is Me(3) unchanged, and res(91) beside it is blank.
        res(91) = ""
        res(92) = ir1 & "istī"
        res(93) = ""
        res(94) = ir1 & "it"
        res(95) = ""
        res(96) = ir1 & "imus"
        res(97) = ""
        res(98) = ir1 & "istis"
        res(99) = ""
        res(100) = ir1 & "ērunt"
        res(101) = ir1 & "ēre"
        res(102) = ir1 & "erim"
        res(103) = ""
        res(104) = ir1 & "eris"
        res(105) = ""
        res(106) = ir1 & "erit"
        res(107) = ""
        res(108) = ir1 & "erimus"
        res(109) = ""
        res(110) = ir1 & "eritis"
        res(111) = ""
        res(112) = ir1 & "erint"
        res(113) = ""
        res(114) = ir1 & "erō"
        res(115) = ""
        res(116) = ir1 & "eris"
        res(117) = ""
        res(118) = ir1 & "erit"
        res(119) = ""
        res(120) = ir1 & "erimus"
        res(121) = ""
        res(122) = ir1 & "eritis"
        res(123) = ""
        res(124) = ir1 & "erint"
        res(125) = ""

        '*****************İNDİKATİV PASSIV*****************
        '***İmperfekt*******************************************
        res(126) = miss1 & "bar"
        res(127) = miss1 & "bāris"
        res(128) = miss1 & "bāre"
        res(129) = miss1 & "bātur"
        res(130) = miss1 & "bāmur"
        res(131) = miss1 & "bāminī"
        res(132) = miss1 & "bantur"
        res(133) = miss1 & "rer"
        res(134) = miss1 & "rēris"
        res(135) = miss1 & "rēre"
        res(136) = miss1 & "rētur"
        res(137) = miss1 & "rēmur"
        res(138) = miss1 & "rēminī"
        res(139) = miss1 & "rentur"
        '***Futurum*******************************************
        res(140) = miss4 & "r"
        res(141) = miss1 & "ris"
        res(142) = miss1 & "re"
        res(143) = miss1 & "tur"
        res(144) = miss1 & "mur"
        res(145) = miss1 & "minī"
        res(146) = miss2 & "ntur"

        '***Konjunktīv*****************************************
        '***Prōsens********************************************
        res(147) = miss2 & "ar"
        ' Like res(54) to res(59), this block appends to miss2. For example, "mone" gives "monear"
        ' and "moneāris".
        res(148) = miss2 & "āris"
        res(149) = miss2 & "āre"
        res(150) = miss2 & "ātur"
        res(151) = miss2 & "āmur"
        res(152) = miss2 & "āminī"
        res(153) = miss2 & "antur"
        '***Perfekt********************************************
        res(154) = miss1 & "bor"
        res(155) = miss1 & "beris"
        res(156) = miss1 & "bere"
        res(157) = miss1 & "bitur"
        res(158) = miss1 & "bimur"
        res(159) = miss1 & "biminī"
        res(160) = miss1 & "buntur"

        '***Konjunktīv perfekt********************************
        res(161) = res(18) & " sum"
        ' Slots 161 to 250 join res(18) to res(23) with an auxiliary word. They read res directly,
        ' so the participle slots must be filled before this point.
        res(162) = res(18) & " es"
        res(163) = res(18) & " est"
        res(164) = res(19) & " sum"
        res(165) = res(19) & " es"
        res(166) = res(19) & " est"
        res(167) = res(20) & " sum"
        res(168) = res(20) & " es"
        res(169) = res(20) & " est"

        ' The plural auxiliaries pair with res(21) to res(23), and this pattern repeats in each
        ' block down to res(250).
        res(170) = res(21) & " sumus"
        res(171) = res(21) & " estis"
        res(172) = res(21) & " sunt"
        res(173) = res(22) & " sumus"
        res(174) = res(22) & " estis"
        res(175) = res(22) & " sunt"
        res(176) = res(23) & " sumus"
        res(177) = res(23) & " estis"
        res(178) = res(23) & " sunt"

        '***Konjunktīv plusquamperfekt************************
        res(179) = res(18) & " eram"
        res(180) = res(18) & " erās"
        res(181) = res(18) & " erat"
        res(182) = res(19) & " eram"
        res(183) = res(19) & " erās"
        res(184) = res(19) & " erat"
        res(185) = res(20) & " eram"
        res(186) = res(20) & " erās"
        res(187) = res(20) & " erat"

        res(188) = res(21) & " erāmus"
        res(189) = res(21) & " erātis"
        res(190) = res(21) & " erant"
        res(191) = res(22) & " erāmus"
        res(192) = res(22) & " erātis"
        res(193) = res(22) & " erant"
        res(194) = res(23) & " erāmus"
        res(195) = res(23) & " erātis"
        res(196) = res(23) & " erant"

        '***Futurum II.****************************************
        res(197) = res(18) & " erō"
        res(198) = res(18) & " eris"
        res(199) = res(18) & " erit"
        res(200) = res(19) & " erō"
        res(201) = res(19) & " eris"
        res(202) = res(19) & " erit"
        res(203) = res(20) & " erō"
        res(204) = res(20) & " eris"
        res(205) = res(20) & " erit"

        res(206) = res(21) & " erimus"
        res(207) = res(21) & " eritis"
        res(208) = res(21) & " erunt"
        res(209) = res(22) & " erimus"
        res(210) = res(22) & " eritis"
        res(211) = res(22) & " erunt"
        res(212) = res(23) & " erimus"
        res(213) = res(23) & " eritis"
        res(214) = res(23) & " erunt"

        '***Konjunktīv futurum II.*****************************
        res(215) = res(18) & " sim"
        res(216) = res(18) & " sīs"
        res(217) = res(18) & " sit"
        res(218) = res(19) & " sim"
        res(219) = res(19) & " sīs"
        res(220) = res(19) & " sit"
        res(221) = res(20) & " sim"
        res(222) = res(20) & " sīs"
        res(223) = res(20) & " sit"

        res(224) = res(21) & " sīmus"
        res(225) = res(21) & " sītis"
        res(226) = res(21) & " sint"
        res(227) = res(22) & " sīmus"
        res(228) = res(22) & " sītis"
        res(229) = res(22) & " sint"
        res(230) = res(23) & " sīmus"
        res(231) = res(23) & " sītis"
        res(232) = res(23) & " sint"

        '***Plusquamperfektivkonjunktīv***********************
        res(233) = res(18) & " essem"
        res(234) = res(18) & " essēs"
        res(235) = res(18) & " esset"
        res(236) = res(19) & " essem"
        res(237) = res(19) & " essēs"
        res(238) = res(19) & " esset"
        res(239) = res(20) & " essem"
        res(240) = res(20) & " essēs"
        res(241) = res(20) & " esset"

        res(242) = res(21) & " essēmus"
        res(243) = res(21) & " essētis"
        res(244) = res(21) & " essent"
        res(245) = res(22) & " essēmus"
        res(246) = res(22) & " essētis"
        res(247) = res(22) & " essent"
        res(248) = res(23) & " essēmus"
        res(249) = res(23) & " essētis"
        res(250) = res(23) & " essent"

        '*************************************************
        If Verb_dep = 1 Then
            ' Verb_dep = 1 clears slots 0–1, 5–11 and 36–125, which is 99 slots. The participles
            ' and compound forms keep their values.
            For n = 0 To 1
                res(n) = ""
            Next
            For n = 5 To 11
                res(n) = ""
            Next
            For n = 36 To 125
                res(n) = ""
            Next
        End If

        ' Verb_dep = 2 clears res(1) and slots 66–125. Any value other than 1 or 2 returns the
        ' table exactly as built.
        If Verb_dep = 2 Then
            res(1) = ""
            For n = 66 To 125
                res(n) = ""
            Next
        End If
        '************************************************
        Return res
    End Function

End Class

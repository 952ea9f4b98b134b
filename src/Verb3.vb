''' <summary>
''' Builds a fixed table of 251 conjugated forms for one verb from the principal parts held in the
''' inherited mystring array, indices 1 to 4. myres first derives a set of stems from parts 2, 3 and
''' 4, choosing one of two derivations by the length of part 4. It then fills each slot by joining a
''' stem to a fixed ending. Slots 18 to 23 must be filled before slots 161 to 250, which append
''' auxiliary words to them. Afterwards the inherited Verb_dep value blanks whole index ranges, and
''' a first part equal to "edō" gets parenthesized alternatives appended to chosen slots.
''' </summary>
Public Class Verb3
    Inherits QUALARA.Verb
    ''' <summary>
    ''' Callers read forms by slot number, so the index layout is the contract, and empty text marks
    ''' a slot with no form. Left throws on a negative length, which sets minimum lengths. In the
    ''' long branch part 2 needs at least three characters. In the short branch it needs at least
    ''' two. Part 3 always needs at least two, and sup needs at least two for slots 18 to 23.
    ''' </summary>
    Public Overrides Function myres() As String()
        ' An upper bound of 250 gives 251 slots, matching the last assignment at index 250.
        Dim retval(250) As String, hasSupine As Boolean
        ' mystring(4) must not be Nothing because its Length is read here. A fourth part starting
        ' with "-" clears hasSupine, which puts "------" in slots 27 and 28.
        If mystring(4).Length > 0 AndAlso mystring(4).Substring(0, 1) = "-" Then hasSupine = False Else hasSupine = True
        Dim stem, stemU, stemI, stemE, perringo, perrexi, sup, supin, supinr, supinu As String
        'sum exception §174
        'fut victoria 'veniet' pg 446
        If Len(mystring(4)) - 2 <= 0 Then
            ' In this branch every stem comes from part 2 minus two characters. stem and the vowel
            ' stems add a letter to that base, while perringo keeps it bare.
            stem = Left(mystring(2), Len(mystring(2)) - 2) & "e"
            perringo = Left(mystring(2), Len(mystring(2)) - 2)
            stemU = Left(mystring(2), Len(mystring(2)) - 2) & "u"
            stemI = Left(mystring(2), Len(mystring(2)) - 2) & "i"
            stemE = Left(mystring(2), Len(mystring(2)) - 2) & "ē"
            perrexi = Left(mystring(3), Len(mystring(3)) - 2)
            supin = Left(mystring(3), Len(mystring(3)) - 2)
            supinr = supin & "t"
            sup = mystring(3)
            supinu = supinr & "ūrus"
        Else
            ' Worked example with parts "regere", "rēxī", "rēctum": stem is "rege", perringo
            ' "reg", stemU "regu", stemI "regi", stemE "regē", perrexi "rēx", supinr "rēct", sup
            ' "rēctus" and supinu "rēctūrus".
            stem = Left(mystring(2), Len(mystring(2)) - 2)
            perringo = Left(mystring(2), Len(mystring(2)) - 3)
            stemU = Left(mystring(2), Len(mystring(2)) - 3) & "u"
            stemI = Left(mystring(2), Len(mystring(2)) - 3) & "i"
            stemE = Left(mystring(2), Len(mystring(2)) - 3) & "ē"
            ' perrexi drops one character here but two in the short branch.
            perrexi = Left(mystring(3), Len(mystring(3)) - 1)
            supin = Left(mystring(3), Len(mystring(3)) - 2)
            ' supinr is part 4 without its last two characters, and sup rebuilds a form from it by
            ' adding "us".
            supinr = Left(mystring(4), Len(mystring(4)) - 2)
            sup = Left(mystring(4), Len(mystring(4)) - 2) & "us"
            supinu = supinr & "ūrus"
        End If
        ' Slot 0 copies part 2, slot 48 copies part 1 and slot 90 copies part 3; none of these
        ' goes through a derived stem.
        retval(0) = mystring(2)
        retval(1) = perrexi & "isse"
        retval(2) = supinu & " esse"
        retval(3) = perringo & "ī"
        retval(4) = sup & " esse"
        ' Slot 5 takes part 4 as given, so a "-" in part 4 flows through into this slot too.
        retval(5) = mystring(4) & " īrī"
        retval(6) = stem
        retval(7) = stemI & "te"
        retval(8) = stemI & "tō"
        retval(9) = stemI & "tō"
        retval(10) = stemI & "tōte"
        retval(11) = perringo & "untō"
        retval(12) = stem & "re"
        retval(13) = stemI & "minī"
        retval(14) = stemI & "tor"
        retval(15) = stemI & "tor"
        retval(16) = perringo & "untor"
        retval(17) = stemE & "ns" 'pres pote
        ' Each of these six slots strips the last two characters of sup before adding an ending.
        ' In the long branch sup ends in "us", so "rēctus" yields "rēct" plus "us", "a", "um",
        ' "ī", "ae" or "a". The compound blocks from slot 161 reuse these six strings.
        retval(18) = Left(sup, Len(sup) - 2) & "us" 'supine
        retval(19) = Left(sup, Len(sup) - 2) & "a" 'supine
        retval(20) = Left(sup, Len(sup) - 2) & "um" 'supine
        retval(21) = Left(sup, Len(sup) - 2) & "ī" 'supine
        retval(22) = Left(sup, Len(sup) - 2) & "ae" 'supine
        retval(23) = Left(sup, Len(sup) - 2) & "a" 'supine
        ' Slot 24 repeats supinu, since both are supinr plus "ūrus".
        retval(24) = supinr & "ūrus" 'supine
        retval(25) = supinr & "ūra" 'supine
        retval(26) = supinr & "ūrum" 'supine
        ' When hasSupine is false both slots receive the dash placeholder, while slots 18 to 26
        ' are still built from sup and supinr.
        If hasSupine Then retval(27) = supinr & "um" Else retval(27) = "------"
        If hasSupine Then retval(28) = supinr & "ū" Else retval(28) = "------" 'supine
        'gerund
        retval(29) = stem & "ndus"
        retval(30) = stem & "nda"
        retval(31) = stem & "ndum"
        retval(32) = stem & "ndī"
        retval(33) = stem & "ndō"
        retval(34) = stem & "ndum"
        retval(35) = stem & "ndō"
        'fut pass not in pdf
        retval(36) = stemE & "bam"
        retval(37) = stemE & "bās"
        retval(38) = stemE & "bat"
        retval(39) = stemE & "bāmus"
        retval(40) = stemE & "bātis"
        retval(41) = stemE & "bant"
        'pres pass
        retval(42) = stem & "rem"
        retval(43) = stem & "rēs"
        retval(44) = stem & "ret"
        retval(45) = stem & "rēmus"
        retval(46) = stem & "rētis"
        retval(47) = stem & "rent"
        'fut act not in pdf
        retval(48) = mystring(1)
        ' Slots 49 to 52 use stemI and slot 53 uses stemU, so "regis" and "regunt" come from
        ' different stems.
        retval(49) = stemI & "s"
        retval(50) = stemI & "t"
        retval(51) = stemI & "mus"
        retval(52) = stemI & "tis"
        retval(53) = stemU & "nt"
        'pres act
        retval(54) = perringo & "am"
        retval(55) = perringo & "ās"
        retval(56) = perringo & "at"
        retval(57) = perringo & "āmus"
        retval(58) = perringo & "ātis"
        retval(59) = perringo & "ant"
        'perf
        retval(60) = perringo & "am"
        retval(61) = perringo & "ēs"
        retval(62) = perringo & "et"
        retval(63) = perringo & "ēmus"
        retval(64) = perringo & "ētis"
        retval(65) = perringo & "ent"
        'pp
        retval(66) = perrexi & "eram"
        ' Each odd slot from 67 to 125 is set to empty text so that every form sits at an even
        ' index. The pairing breaks only at 100 and 101, where both slots hold perrexi forms.
        retval(67) = ""
        retval(68) = perrexi & "erās"
        retval(69) = ""
        retval(70) = perrexi & "erat"
        retval(71) = ""
        retval(72) = perrexi & "erāmus"
        retval(73) = ""
        retval(74) = perrexi & "erātis"
        retval(75) = ""
        retval(76) = perrexi & "erant"
        retval(77) = ""
        'ppp
        retval(78) = perrexi & "issem"
        retval(79) = ""
        retval(80) = perrexi & "issēs"
        retval(81) = ""
        retval(82) = perrexi & "isset"
        retval(83) = ""
        retval(84) = perrexi & "issēmus"
        retval(85) = ""
        retval(86) = perrexi & "issētis"
        retval(87) = ""
        retval(88) = perrexi & "issent"
        retval(89) = ""
        'Simple perfect indicative
        retval(90) = mystring(3)
        retval(91) = ""
        'Pluperfect indicative
        retval(92) = perrexi & "istī"
        retval(93) = ""
        retval(94) = perrexi & "it"
        retval(95) = ""
        retval(96) = perrexi & "imus"
        retval(97) = ""
        retval(98) = perrexi & "istis"
        retval(99) = ""
        retval(100) = perrexi & "ērunt"
        ' Slot 101 gives a second ending on the same base as slot 100.
        retval(101) = perrexi & "ēre"
        'Future perfect indicative
        retval(102) = perrexi & "erim"
        retval(103) = ""
        retval(104) = perrexi & "eris"
        retval(105) = ""
        retval(106) = perrexi & "erit"
        retval(107) = ""
        retval(108) = perrexi & "erimus"
        retval(109) = ""
        retval(110) = perrexi & "eritis"
        retval(111) = ""
        retval(112) = perrexi & "erint"
        retval(113) = ""
        retval(114) = perrexi & "erō"
        retval(115) = ""
        retval(116) = perrexi & "eris"
        retval(117) = ""
        retval(118) = perrexi & "erit"
        retval(119) = ""
        retval(120) = perrexi & "erimus"
        retval(121) = ""
        retval(122) = perrexi & "eritis"
        retval(123) = ""
        retval(124) = perrexi & "erint"
        retval(125) = ""
        'fut pass
        retval(126) = stemE & "bar"
        retval(127) = stemE & "bāris"
        retval(128) = stemE & "bāre"
        retval(129) = stemE & "bātur"
        retval(130) = stemE & "bāmur"
        retval(131) = stemE & "bāminī"
        retval(132) = stemE & "bantur"
        'pres pass
        retval(133) = stem & "rer"
        retval(134) = stem & "rēris"
        retval(135) = stem & "rēre"
        retval(136) = stem & "rētur"
        retval(137) = stem & "rēmur"
        retval(138) = stem & "rēminī"
        retval(139) = stem & "rentur"
        'fut act
        retval(140) = perringo & "or"
        ' Within this group the first slot uses perringo, the next two use stem and the rest use
        ' stemI or stemU, so each person takes its own base.
        retval(141) = stem & "ris"
        retval(142) = stem & "re"
        retval(143) = stemI & "tur"
        retval(144) = stemI & "mur"
        retval(145) = stemI & "minī"
        retval(146) = stemU & "ntur"
        'pres act
        retval(147) = perringo & "ar"
        retval(148) = perringo & "āris"
        retval(149) = perringo & "āre"
        retval(150) = perringo & "ātur"
        retval(151) = perringo & "āmur"
        retval(152) = perringo & "āminī"
        retval(153) = perringo & "antur"
        'Present (passive) subjective
        retval(154) = perringo & "ar"
        retval(155) = stemE & "ris"
        retval(156) = stemE & "re"
        retval(157) = stemE & "tur"
        retval(158) = stemE & "mur"
        retval(159) = stemE & "minī"
        retval(160) = stem & "ntur"
        'now the compound stuff
        'fut pass.
        retval(161) = retval(18) & " sum"
        ' From here each slot is one of slots 18 to 23 plus a space and an auxiliary word.
        ' Singular auxiliaries pair with 18, 19 and 20, and plural ones with 21, 22 and 23. Each
        ' of the five blocks up to slot 250 holds 18 slots, for example "rēctus sum".
        retval(162) = retval(18) & " es"
        retval(163) = retval(18) & " est"
        retval(164) = retval(19) & " sum"
        retval(165) = retval(19) & " es"
        retval(166) = retval(19) & " est"
        retval(167) = retval(20) & " sum"
        retval(168) = retval(20) & " es"
        retval(169) = retval(20) & " est"
        retval(170) = retval(21) & " sumus"
        retval(171) = retval(21) & " estis"
        retval(172) = retval(21) & " sunt"
        retval(173) = retval(22) & " sumus"
        retval(174) = retval(22) & " estis"
        retval(175) = retval(22) & " sunt"
        retval(176) = retval(23) & " sumus"
        retval(177) = retval(23) & " estis"
        retval(178) = retval(23) & " sunt"
        'fut perf
        retval(179) = retval(18) & " eram"
        retval(180) = retval(18) & " erās"
        retval(181) = retval(18) & " erat"
        retval(182) = retval(19) & " eram"
        retval(183) = retval(19) & " erās"
        retval(184) = retval(19) & " erat"
        retval(185) = retval(20) & " eram"
        retval(186) = retval(20) & " erās"
        retval(187) = retval(20) & " erat"
        retval(188) = retval(21) & " erāmus"
        retval(189) = retval(21) & " erātis"
        retval(190) = retval(21) & " erant"
        retval(191) = retval(22) & " erāmus"
        retval(192) = retval(22) & " erātis"
        retval(193) = retval(22) & " erant"
        retval(194) = retval(23) & " erāmus"
        retval(195) = retval(23) & " erātis"
        retval(196) = retval(23) & " erant"
        'perf future
        retval(197) = retval(18) & " erō"
        retval(198) = retval(18) & " eris"
        retval(199) = retval(18) & " erit"
        retval(200) = retval(19) & " erō"
        retval(201) = retval(19) & " eris"
        retval(202) = retval(19) & " erit"
        retval(203) = retval(20) & " erō"
        retval(204) = retval(20) & " eris"
        retval(205) = retval(20) & " erit"
        retval(206) = retval(21) & " erimus"
        retval(207) = retval(21) & " eritis"
        retval(208) = retval(21) & " erunt"
        retval(209) = retval(22) & " erimus"
        retval(210) = retval(22) & " eritis"
        retval(211) = retval(22) & " erunt"
        retval(212) = retval(23) & " erimus"
        retval(213) = retval(23) & " eritis"
        retval(214) = retval(23) & " erunt"
        'pres subj
        retval(215) = retval(18) & " sim"
        retval(216) = retval(18) & " sīs"
        retval(217) = retval(18) & " sit"
        retval(218) = retval(19) & " sim"
        retval(219) = retval(19) & " sīs"
        retval(220) = retval(19) & " sit"
        retval(221) = retval(20) & " sim"
        retval(222) = retval(20) & " sīs"
        retval(223) = retval(20) & " sit"
        retval(224) = retval(21) & " sīmus"
        retval(225) = retval(21) & " sītis"
        retval(226) = retval(21) & " sint"
        retval(227) = retval(22) & " sīmus"
        retval(228) = retval(22) & " sītis"
        retval(229) = retval(22) & " sint"
        retval(230) = retval(23) & " sīmus"
        retval(231) = retval(23) & " sītis"
        retval(232) = retval(23) & " sint"
        'pl subj act
        retval(233) = retval(18) & " essem"
        retval(234) = retval(18) & " essēs"
        retval(235) = retval(18) & " esset"
        retval(236) = retval(19) & " essem"
        retval(237) = retval(19) & " essēs"
        retval(238) = retval(19) & " esset"
        retval(239) = retval(20) & " essem"
        retval(240) = retval(20) & " essēs"
        retval(241) = retval(20) & " esset"
        retval(242) = retval(21) & " essēmus"
        retval(243) = retval(21) & " essētis"
        retval(244) = retval(21) & " essent"
        retval(245) = retval(22) & " essēmus"
        retval(246) = retval(22) & " essētis"
        retval(247) = retval(22) & " essent"
        retval(248) = retval(23) & " essēmus"
        retval(249) = retval(23) & " essētis"
        retval(250) = retval(23) & " essent"

        ' A value of 1 clears slots 0 and 1, 5 to 11 and 36 to 125. Slots 2 to 4, 12 to 35 and the
        ' compound slots 126 to 250 keep their text.
        If Verb_dep = 1 Then
            For i As Integer = 0 To 1
                retval(i) = ""
            Next
            For i As Integer = 5 To 11
                retval(i) = ""
            Next
            For i As Integer = 36 To 125
                retval(i) = ""
            Next
        End If
        ' A value of 2 clears slot 1 and 66 to 125, keeping slots up to 65 and from 126 on. Any
        ' value other than 1 or 2 leaves the table as built.
        If Verb_dep = 2 Then
            retval(1) = ""
            For i As Integer = 66 To 125
                retval(i) = ""
            Next
        End If
        ' This runs after the clearing above, so each alternative is appended to whatever text the
        ' slot still holds. The test compares part 1 with "edō" as a whole string.
        If mystring(1) = "edō" Then
            retval(0) &= " (ēsse)"
            retval(6) &= " (ēs)"
            retval(7) &= " (ēste)"
            retval(8) &= " (ēstō)"
            retval(9) &= " (ēstō)"
            retval(10) &= " (ēstōte)"
            retval(42) &= " (ēssem)"
            retval(43) &= " (ēssēs)"
            retval(44) &= " (ēsset)"
            retval(45) &= " (ēssēmus)"
            retval(46) &= " (ēssētis)"
            retval(47) &= " (ēssent)"
            retval(49) &= " (ēs)"
            retval(50) &= " (ēst)"
            retval(52) &= " (ēstis)"
            retval(54) &= " (edim)"
            retval(55) &= " (edīs)"
            retval(56) &= " (edit)"
            retval(57) &= " (edīmus)"
            retval(58) &= " (edītis)"
            retval(59) &= " (edint)"
        End If
        ' Every index from 0 to 250 has been assigned by this point, since the slot assignments
        ' above run without a gap.
        Return retval
    End Function
End Class

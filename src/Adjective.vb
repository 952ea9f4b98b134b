Option Strict On
''' <summary>
''' Builds tables of Latin adjective forms: the positive, comparative and superlative, each in 36
''' slots. Two integers choose a declension pattern, and up to two word forms supply the stems.
''' Callers set the indexed properties first and then call myres. Each generator function below
''' keeps no state between calls: it rebuilds its whole 36-slot table on every call and returns the
''' one slot asked for.
''' </summary>
Public Class Adjective
    ''' <summary>
    ''' Two integers, at indexes 0 and 1, that myres joins into a two-digit pattern key. vari(0)
    ''' gives the tens digit and vari(1) the units digit. Nothing else in the class reads them.
    ''' </summary>
    Private vari(1) As Integer
    ''' <summary>
    ''' Two word forms, at indexes 0 and 1. Most patterns read only elm(0), the masculine
    ''' nominative. Patterns 32, 40, 41, 42 and 48 also read elm(1) as the genitive singular, from
    ''' which the oblique stem is cut.
    ''' </summary>
    Private elm(1) As String

    ''' <summary>
    ''' The index of the shown adjective's row in the form's list.
    ''' </summary>
    Public Property myID As Integer

    ''' <summary>
    ''' This is the default property, so a caller can write adj(0) = 3 without naming it. The index
    ''' must be 0 or 1, because the backing array has two elements; any other index raises
    ''' IndexOutOfRangeException on both get and set.
    ''' </summary>
    Default Public Property Adjective_vari(ByVal Index As Integer) As Integer
        Get
            Return vari(Index)
        End Get
        Set(ByVal Value As Integer)
            vari(Index) = Value
        End Set
    End Property

    ''' <summary>
    ''' Not the default property, so it must be named, as in adj.Adjective_elm(1) = "fēlīcis". It
    ''' uses the same 0–1 index range as vari. Values are stored exactly as given, with no trimming,
    ''' case change or length check; the generators later assume at least two characters.
    ''' </summary>
    Property Adjective_elm(ByVal Index As Integer) As String
        Get
            Return elm(Index)
        End Get
        Set(ByVal Value As String)
            elm(Index) = Value
        End Set
    End Property

    ''' <summary>
    ''' Returns a 4×36 string array. Row 0 holds the positive forms, row 1 the comparative, row 2
    ''' the superlative, and cell (3, 0) a display label for the pattern. Every branch fills only
    ''' column 0 of row 3, so the other 35 cells of that row stay Nothing. If the key matches no
    ''' Case, no error is raised and the whole array comes back filled with Nothing. Each branch
    ''' makes 108 generator calls, and every call rebuilds a full 36-slot table.
    ''' </summary>
    Function myres() As String(,)

        ' Bounds (3, 35) give 4 rows and 36 columns, one column for each slot of the shared layout
        ' described at Adjective10.
        Dim strAdjective(3, 35) As String
        Dim d1 As Integer
        ' The key packs two digits into one number: vari(0) = 3 and vari(1) = 2 give 32. A units
        ' value of 10 or more spills into the tens digit, so 3 and 12 give 42 and pick a different
        ' pattern. Callers must keep vari(1) between 0 and 9.
        d1 = vari(0) * 10 + vari(1)

        ' Keys 10–12 build first/second-declension rows and 30–32 build third-declension rows.
        ' Keys 40–42 carry labels for irregular adjectives. Keys 43–49 reuse a regular positive
        ' generator and pair it with fixed comparative and superlative stems.
        Select Case d1
            ' Regular "-us, -a, -um" words. For "altus", row 0 starts "altus", "altī", row 1 gives
            ' "altior", and row 2 gives "altissimus". All three rows cut the same last two letters
            ' from elm(0).
            Case 10
                For i = 0 To 35
                    strAdjective(0, i) = Adjective10(i, elm(0))
                    strAdjective(1, i) = AdjectiveComp(i, elm(0))
                    strAdjective(2, i) = AdjectiveSaijo1(i, elm(0))
                Next i
                ' The label joins the pattern name and its model word with five spaces from
                ' Space(5). This one cell is the only label the array carries.
                strAdjective(3, 0) = "第１・２変化形容詞" & Space(5) & "bonus, a, um 型"
            ' Words that keep their "-er" in every stem. "miser" gives "miserī" and "misera", and
            ' AdjectiveSaijo2 gives "miserrimus". Row 1 still goes through AdjectiveComp, which
            ' drops the last two letters whatever they are.
            Case 11
                For i = 0 To 35
                    strAdjective(0, i) = Adjective11(i, elm(0))
                    strAdjective(1, i) = AdjectiveComp(i, elm(0))
                    strAdjective(2, i) = AdjectiveSaijo2(i, elm(0))
                Next i
                strAdjective(3, 0) = "第１・２変化形容詞" & Space(5) & "miser, era, erum 型"
            ' Words that lose the "e" of "-er" in the oblique stem. "niger" gives "nigrī" and
            ' "nigra", while the superlative appends "rim" to the full word: "nigerrimus".
            Case 12
                For i = 0 To 35
                    strAdjective(0, i) = Adjective12(i, elm(0))
                    strAdjective(1, i) = AdjectiveComp(i, elm(0))
                    strAdjective(2, i) = AdjectiveSaijo2(i, elm(0))
                Next i
                strAdjective(3, 0) = "第１・２変化形容詞" & Space(5) & "niger, gra, grum 型"
            ' Third-declension pattern with two endings. The masculine and feminine slots of row 0
            ' come out identical.
            Case 30
                For i = 0 To 35
                    strAdjective(0, i) = Adjective30(i, elm(0))
                    strAdjective(1, i) = AdjectiveComp(i, elm(0))
                    ' The superlative generator is chosen by the ending of the word. "facilis"
                    ' ends in "ilis", goes to AdjectiveSaijo3 and gives "facillimus". "fortis"
                    ' does not, so it goes to AdjectiveSaijo1 and gives "fortissimus". The test
                    ' runs again on every pass of the loop, always with the same result.
                    If Right(elm(0), 4) = "ilis" Then
                        strAdjective(2, i) = AdjectiveSaijo3(i, elm(0))
                    Else
                        strAdjective(2, i) = AdjectiveSaijo1(i, elm(0))
                    End If
                Next i
                strAdjective(3, 0) = "第３変化形容詞" & Space(5) & "omnis, e 型"
            ' "ācer" gives the positive stem "ācr", hence "ācris" and "ācre". The superlative
            ' appends "rim" to the whole word: "ācerrimus".
            Case 31
                For i = 0 To 35
                    strAdjective(0, i) = Adjective31(i, elm(0))
                    strAdjective(1, i) = AdjectiveComp(i, elm(0))
                    strAdjective(2, i) = AdjectiveSaijo2(i, elm(0))
                Next i
                strAdjective(3, 0) = "第３変化形容詞" & Space(5) & "ācer, ācris, ācre 型"
            ' Pattern with one nominative ending: elm(0) is the nominative and elm(1) the
            ' genitive, e.g. "fēlīx" and "fēlīcis". Rows 1 and 2 are built from the genitive, so
            ' "fēlīcis" minus two letters gives "fēlīcior" and "fēlīcissimus". Passing elm(0)
            ' instead would cut "fēlīx" to "fēl".
            Case 32
                For i = 0 To 35
                    strAdjective(0, i) = Adjective32(i, elm(0), elm(1))
                    strAdjective(1, i) = AdjectiveComp(i, elm(1))
                    strAdjective(2, i) = AdjectiveSaijo1(i, elm(1))
                Next i
                strAdjective(3, 0) = "第３変化形容詞" & Space(5) & "fēlīx, fēlīcis 型"
            ' Rows 1 and 2 ignore both input words, because AdjectiveComp40 and AdjectiveSaijo40
            ' use fixed stems. Only row 0 depends on elm.
            Case 40
                For i = 0 To 35
                    strAdjective(0, i) = Adjective40(i, elm(0), elm(1))
                    strAdjective(1, i) = AdjectiveComp40(i)
                    strAdjective(2, i) = AdjectiveSaijo40(i)
                Next i
                strAdjective(3, 0) = "不規則変化形容詞"
            ' Rows 1 and 2 are built from elm(1) as in key 32. Row 0 comes from Adjective41, which
            ' puts a fixed literal into three neuter plural slots.
            Case 41
                For i = 0 To 35
                    strAdjective(0, i) = Adjective41(i, elm(0), elm(1))
                    strAdjective(1, i) = AdjectiveComp(i, elm(1))
                    strAdjective(2, i) = AdjectiveSaijo1(i, elm(1))
                Next i
                strAdjective(3, 0) = "不規則変化形容詞 "
            ' Every neuter slot comes back as an empty string in all three rows, matching the
            ' label. Rows 1 and 2 still derive their stems from elm(1), as key 32 does.
            Case 42
                For i = 0 To 35
                    strAdjective(0, i) = Adjective42(i, elm(0), elm(1))
                    strAdjective(1, i) = AdjectiveComp42(i, elm(1))
                    strAdjective(2, i) = AdjectiveSaijo42(i, elm(1))
                Next i
                strAdjective(3, 0) = "不規則変化形容詞 " & Space(5) & "語義上中性形を欠く"
            ' Keys 43, 45 and 46 share the regular "-us, -a, -um" positive row from elm(0). Their
            ' rows 1 and 2 come from fixed stems that never read elm.
            Case 43
                For i = 0 To 35
                    strAdjective(0, i) = Adjective10(i, elm(0))
                    strAdjective(1, i) = AdjectiveComp43(i)
                    strAdjective(2, i) = AdjectiveSaijo43(i)
                Next i
                strAdjective(3, 0) = "第１・２変化形容詞" & Space(5) & "bonus, a, um 型" & Space(5) & "不規則な比較級・最上級"
            ' Here rows 1 and 2 read elm(0): AdjectiveComp44 and AdjectiveSaijo44 choose their
            ' stem by matching the whole word against three entries.
            Case 44
                For i = 0 To 35
                    strAdjective(0, i) = Adjective10(i, elm(0))
                    strAdjective(1, i) = AdjectiveComp44(i, elm(0))
                    strAdjective(2, i) = AdjectiveSaijo44(i, elm(0))
                Next i
                strAdjective(3, 0) = "第１・２変化形容詞" & Space(5) & "bonus, a, um 型" & Space(5) & "不規則な比較級・最上級"
            ' Row 1 shows "---" in every masculine and feminine singular slot and in the neuter
            ' dative singular. Row 2 is a full fixed superlative.
            Case 45
                For i = 0 To 35
                    strAdjective(0, i) = Adjective10(i, elm(0))
                    strAdjective(1, i) = AdjectiveComp45(i)
                    strAdjective(2, i) = AdjectiveSaijo45(i)
                Next i
                strAdjective(3, 0) = "第１・２変化形容詞" & Space(5) & "bonus, a, um 型" & Space(5) & "不規則な比較級・最上級"
            ' Fixed comparative and superlative stems with the full regular set of endings; only
            ' row 0 varies with the input.
            Case 46
                For i = 0 To 35
                    strAdjective(0, i) = Adjective10(i, elm(0))
                    strAdjective(1, i) = AdjectiveComp46(i)
                    strAdjective(2, i) = AdjectiveSaijo46(i)
                Next i
                strAdjective(3, 0) = "第１・２変化形容詞" & Space(5) & "bonus, a, um 型" & Space(5) & "不規則な比較級・最上級"
            ' Row 0 uses the key 12 generator, which replaces the last two letters of elm(0) with
            ' "r". Rows 1 and 2 are fixed stems.
            Case 47
                For i = 0 To 35
                    strAdjective(0, i) = Adjective12(i, elm(0))
                    strAdjective(1, i) = AdjectiveComp47(i)
                    strAdjective(2, i) = AdjectiveSaijo47(i)
                Next i
                strAdjective(3, 0) = "第１・２変化形容詞" & Space(5) & "bonus, a, um 型" & Space(5) & "不規則な比較級・最上級"
            ' Reuses the key 32 positive row with both elm values. Fixed rows 1 and 2 mark their
            ' neuter slots with "---" rather than leaving them empty.
            Case 48
                For i = 0 To 35
                    strAdjective(0, i) = Adjective32(i, elm(0), elm(1))
                    strAdjective(1, i) = AdjectiveComp48(i)
                    strAdjective(2, i) = AdjectiveSaijo48(i)
                Next i
                strAdjective(3, 0) = "第３変化形容詞" & Space(5) & "fēlīx, fēlīcis 型" & Space(5) & "不規則な比較級・最上級"
            ' Row 0 is the key 30 generator applied to elm(0). The fixed rows 1 and 2 fill their
            ' neuter slots with "---".
            Case 49
                For i = 0 To 35
                    strAdjective(0, i) = Adjective30(i, elm(0))
                    strAdjective(1, i) = AdjectiveComp49(i)
                    strAdjective(2, i) = AdjectiveSaijo49(i)
                Next i
                strAdjective(3, 0) = "第３変化形容詞" & Space(5) & " omnis, e 型" & Space(5) & "不規則な比較級・最上級"

        End Select
        ' A new array is built on every call, so a caller can change the result without affecting
        ' later calls.
        Return strAdjective
    End Function


    ''' <summary>
    ''' Slot layout shared by every generator in this class. Slots 0–5 are masculine singular, 6–11
    ''' feminine singular, 12–17 neuter singular, 18–23 masculine plural, 24–29 feminine plural and
    ''' 30–35 neuter plural. Within each block of six the order is nominative, genitive, dative,
    ''' accusative, ablative, vocative. The function fills all 36 slots and returns slot i; an i
    ''' outside 0–35 raises IndexOutOfRangeException.
    ''' </summary>
    Function Adjective10(ByVal i As Integer, ByVal strWord1 As String) As String

        Dim strAdjective(35) As String
        Dim s1 As String
        ' Drops the last two characters, taken to be "us": "bonus" gives the stem "bon". The
        ' ending is not checked. A word shorter than two characters makes the length negative, and
        ' Left then raises ArgumentException.
        s1 = Left(strWord1, Len(strWord1) - 2)

        strAdjective(0) = s1 & "us"
        strAdjective(1) = s1 & "ī"
        strAdjective(2) = s1 & "ō"
        strAdjective(3) = s1 & "um"
        strAdjective(4) = s1 & "ō"
        ' The masculine vocative is the one slot that takes "-e", as in "bone". The neuter
        ' vocative in slot 17 repeats the nominative.
        strAdjective(5) = s1 & "e"

        strAdjective(6) = s1 & "a"
        strAdjective(7) = s1 & "ae"
        strAdjective(8) = s1 & "ae"
        strAdjective(9) = s1 & "am"
        strAdjective(10) = s1 & "ā"
        strAdjective(11) = s1 & "a"

        strAdjective(12) = s1 & "um"
        strAdjective(13) = s1 & "ī"
        strAdjective(14) = s1 & "ō"
        strAdjective(15) = s1 & "um"
        strAdjective(16) = s1 & "ō"
        strAdjective(17) = s1 & "um"

        ' The plural blocks use "-ōrum" and "-ārum" for the genitive, and "-īs" for both dative
        ' and ablative in all genders.
        strAdjective(18) = s1 & "ī"
        strAdjective(19) = s1 & "ōrum"
        strAdjective(20) = s1 & "īs"
        strAdjective(21) = s1 & "ōs"
        strAdjective(22) = s1 & "īs"
        strAdjective(23) = s1 & "ī"

        strAdjective(24) = s1 & "ae"
        strAdjective(25) = s1 & "ārum"
        strAdjective(26) = s1 & "īs"
        strAdjective(27) = s1 & "ās"
        strAdjective(28) = s1 & "īs"
        strAdjective(29) = s1 & "ae"

        strAdjective(30) = s1 & "a"
        strAdjective(31) = s1 & "ōrum"
        strAdjective(32) = s1 & "īs"
        strAdjective(33) = s1 & "a"
        strAdjective(34) = s1 & "īs"
        strAdjective(35) = s1 & "a"

        ' Assigning to the function name sets its return value; the other 35 slots are discarded.
        Adjective10 = strAdjective(i)

    End Function

    ''' <summary>
    ''' The stem is the whole word, with nothing cut. "miser" gives "miserī", "misera" and
    ''' "miserum". The masculine nominative and vocative are the bare word.
    ''' </summary>
    Function Adjective11(ByVal i As Integer, ByVal strWord1 As String) As String

        Dim strAdjective(35) As String
        Dim s1 As String
        s1 = strWord1
        strAdjective(0) = s1
        strAdjective(1) = s1 & "ī"
        strAdjective(2) = s1 & "ō"
        strAdjective(3) = s1 & "um"
        strAdjective(4) = s1 & "ō"
        strAdjective(5) = s1

        strAdjective(6) = s1 & "a"
        strAdjective(7) = s1 & "ae"
        strAdjective(8) = s1 & "ae"
        strAdjective(9) = s1 & "am"
        strAdjective(10) = s1 & "ā"
        strAdjective(11) = s1 & "a"

        strAdjective(12) = s1 & "um"
        strAdjective(13) = s1 & "ī"
        strAdjective(14) = s1 & "ō"
        strAdjective(15) = s1 & "um"
        strAdjective(16) = s1 & "ō"
        strAdjective(17) = s1 & "um"

        strAdjective(18) = s1 & "ī"
        strAdjective(19) = s1 & "ōrum"
        strAdjective(20) = s1 & "īs"
        strAdjective(21) = s1 & "ōs"
        strAdjective(22) = s1 & "īs"
        strAdjective(23) = s1 & "ī"

        strAdjective(24) = s1 & "ae"
        strAdjective(25) = s1 & "ārum"
        strAdjective(26) = s1 & "īs"
        strAdjective(27) = s1 & "ās"
        strAdjective(28) = s1 & "īs"
        strAdjective(29) = s1 & "ae"

        strAdjective(30) = s1 & "a"
        strAdjective(31) = s1 & "ōrum"
        strAdjective(32) = s1 & "īs"
        strAdjective(33) = s1 & "a"
        strAdjective(34) = s1 & "īs"
        strAdjective(35) = s1 & "a"

        Adjective11 = strAdjective(i)

    End Function

    Function Adjective12(ByVal i As Integer, ByVal strWord1 As String) As String

        Dim strAdjective(35) As String
        Dim s1 As String
        ' Drops two letters and adds "r". For "niger", Left gives "nig", then "nigr", so "nigrī"
        ' and "nigra" follow.
        s1 = Left(strWord1, Len(strWord1) - 2) & "r"
        ' The masculine nominative and vocative keep strWord1 unchanged ("niger"). Every other
        ' slot uses the shortened stem.
        strAdjective(0) = strWord1
        strAdjective(1) = s1 & "ī"
        strAdjective(2) = s1 & "ō"
        strAdjective(3) = s1 & "um"
        strAdjective(4) = s1 & "ō"
        strAdjective(5) = strWord1

        strAdjective(6) = s1 & "a"
        strAdjective(7) = s1 & "ae"
        strAdjective(8) = s1 & "ae"
        strAdjective(9) = s1 & "am"
        strAdjective(10) = s1 & "ā"
        strAdjective(11) = s1 & "a"

        strAdjective(12) = s1 & "um"
        strAdjective(13) = s1 & "ī"
        strAdjective(14) = s1 & "ō"
        strAdjective(15) = s1 & "um"
        strAdjective(16) = s1 & "ō"
        strAdjective(17) = s1 & "um"

        strAdjective(18) = s1 & "ī"
        strAdjective(19) = s1 & "ōrum"
        strAdjective(20) = s1 & "īs"
        strAdjective(21) = s1 & "ōs"
        strAdjective(22) = s1 & "īs"
        strAdjective(23) = s1 & "ī"

        strAdjective(24) = s1 & "ae"
        strAdjective(25) = s1 & "ārum"
        strAdjective(26) = s1 & "īs"
        strAdjective(27) = s1 & "ās"
        strAdjective(28) = s1 & "īs"
        strAdjective(29) = s1 & "ae"

        strAdjective(30) = s1 & "a"
        strAdjective(31) = s1 & "ōrum"
        strAdjective(32) = s1 & "īs"
        strAdjective(33) = s1 & "a"
        strAdjective(34) = s1 & "īs"
        strAdjective(35) = s1 & "a"

        Adjective12 = strAdjective(i)

    End Function

    Function Adjective30(ByVal i As Integer, ByVal strWord1 As String) As String

        Dim strAdjective(35) As String
        Dim s1 As String
        ' "omnis" gives the stem "omn". The neuter singular takes "-e" ("omne"), and the neuter
        ' plural takes "-ia" ("omnia").
        s1 = Left(strWord1, Len(strWord1) - 2)
        ' The masculine block and the feminine block (slots 6–11) are assigned the same endings.
        strAdjective(0) = s1 & "is"
        strAdjective(1) = s1 & "is"
        strAdjective(2) = s1 & "ī"
        strAdjective(3) = s1 & "em"
        strAdjective(4) = s1 & "ī"
        strAdjective(5) = s1 & "is"

        strAdjective(6) = s1 & "is"
        strAdjective(7) = s1 & "is"
        strAdjective(8) = s1 & "ī"
        strAdjective(9) = s1 & "em"
        strAdjective(10) = s1 & "ī"
        strAdjective(11) = s1 & "is"
        strAdjective(12) = s1 & "e"
        strAdjective(13) = s1 & "is"
        strAdjective(14) = s1 & "ī"
        strAdjective(15) = s1 & "e"
        strAdjective(16) = s1 & "ī"
        strAdjective(17) = s1 & "e"
        strAdjective(18) = s1 & "ēs"
        strAdjective(19) = s1 & "ium"
        strAdjective(20) = s1 & "ibus"
        ' The masculine accusative plural holds two alternatives joined by vbNewLine, "omnīs" and
        ' "omnēs". A cell that shows it must accept multi-line text, and code that splits by line
        ' will see two forms. The same applies to slot 27.
        strAdjective(21) = s1 & "īs" & vbNewLine & s1 & "ēs"
        strAdjective(22) = s1 & "ibus"
        strAdjective(23) = s1 & "ēs"
        strAdjective(24) = s1 & "ēs"
        strAdjective(25) = s1 & "ium"
        strAdjective(26) = s1 & "ibus"
        strAdjective(27) = s1 & "īs" & vbNewLine & s1 & "ēs"
        strAdjective(28) = s1 & "ibus"
        strAdjective(29) = s1 & "ēs"
        strAdjective(30) = s1 & "ia"
        strAdjective(31) = s1 & "ium"
        strAdjective(32) = s1 & "ibus"
        strAdjective(33) = s1 & "ia"
        strAdjective(34) = s1 & "ibus"
        strAdjective(35) = s1 & "ia"

        Adjective30 = strAdjective(i)

    End Function

    Function Adjective31(ByVal i As Integer, ByVal strWord1 As String) As String

        Dim strAdjective(35) As String
        Dim s1 As String
        ' "ācer" gives "āc" plus "r", that is "ācr". Only the masculine nominative and vocative
        ' keep "ācer". The feminine nominative becomes "ācris" and the neuter "ācre".
        s1 = Left(strWord1, Len(strWord1) - 2) & "r"
        strAdjective(0) = strWord1
        strAdjective(1) = s1 & "is"
        strAdjective(2) = s1 & "ī"
        strAdjective(3) = s1 & "em"
        strAdjective(4) = s1 & "ī"
        strAdjective(5) = strWord1

        strAdjective(6) = s1 & "is"
        strAdjective(7) = s1 & "is"
        strAdjective(8) = s1 & "ī"
        strAdjective(9) = s1 & "em"
        strAdjective(10) = s1 & "ī"
        strAdjective(11) = s1 & "is"
        strAdjective(12) = s1 & "e"
        strAdjective(13) = s1 & "is"
        strAdjective(14) = s1 & "ī"
        strAdjective(15) = s1 & "e"
        strAdjective(16) = s1 & "ī"
        strAdjective(17) = s1 & "e"
        strAdjective(18) = s1 & "ēs"
        strAdjective(19) = s1 & "ium"
        strAdjective(20) = s1 & "ibus"
        strAdjective(21) = s1 & "īs" & vbNewLine & s1 & "ēs"
        strAdjective(22) = s1 & "ibus"
        strAdjective(23) = s1 & "ēs"
        strAdjective(24) = s1 & "ēs"
        strAdjective(25) = s1 & "ium"
        strAdjective(26) = s1 & "ibus"
        strAdjective(27) = s1 & "īs" & vbNewLine & s1 & "ēs"
        strAdjective(28) = s1 & "ibus"
        strAdjective(29) = s1 & "ēs"
        strAdjective(30) = s1 & "ia"
        strAdjective(31) = s1 & "ium"
        strAdjective(32) = s1 & "ibus"
        strAdjective(33) = s1 & "ia"
        strAdjective(34) = s1 & "ibus"
        strAdjective(35) = s1 & "ia"

        Adjective31 = strAdjective(i)

    End Function

    ''' <summary>
    ''' Declines a word with one nominative form (strWord1) and a genitive (strWord2). The
    ''' nominative is reused unchanged in the masculine and feminine nominative and vocative, and in
    ''' the neuter nominative, accusative and vocative.
    ''' </summary>
    Function Adjective32(ByVal i As Integer, ByVal strWord1 As String, ByVal strWord2 As String) As String

        Dim SyokisuuSentou As Boolean
        Dim strAdjective(35) As String
        Dim s1, s2 As String
        ' The stem is the genitive minus its two-letter ending: "fēlīcis" gives "fēlīc". strWord2
        ' needs at least three characters. The next line drops one more character, and a negative
        ' length makes Left raise ArgumentException.
        s1 = Left(strWord2, Len(strWord2) - 2)
        s2 = Left(s1, Len(s1) - 1)
        ' The flag records whether the character before the stem's last letter is one of the plain
        ' vowels a, i, u, e, o. "veteris" gives s1 "veter" and s2 "vete", whose last letter "e"
        ' sets True, so the genitive plural is "veterum". "fēlīcis" gives s2 "fēlī"; "ī" with a
        ' macron is not in the list, so the flag is False and the result is "fēlīcium". Only these
        ' exact characters match.
        If Right(s2, 1) = "a" Or Right(s2, 1) = "i" Or Right(s2, 1) = "u" Or Right(s2, 1) = "e" Or Right(s2, 1) = "o" Then
            SyokisuuSentou = True
        Else
            SyokisuuSentou = False
        End If

        strAdjective(0) = strWord1
        strAdjective(1) = s1 & "is"
        strAdjective(2) = s1 & "ī"
        strAdjective(3) = s1 & "em"
        ' The ablative singular gives both endings on two lines, "fēlīcī" and "fēlīce". The
        ' feminine and neuter blocks repeat this.
        strAdjective(4) = s1 & "ī" & vbNewLine & s1 & "e"
        strAdjective(5) = strWord1

        strAdjective(6) = strWord1
        strAdjective(7) = s1 & "is"
        strAdjective(8) = s1 & "ī"
        strAdjective(9) = s1 & "em"
        strAdjective(10) = s1 & "ī" & vbNewLine & s1 & "e"
        strAdjective(11) = strWord1

        strAdjective(12) = strWord1
        strAdjective(13) = s1 & "is"
        strAdjective(14) = s1 & "ī"
        strAdjective(15) = strWord1
        strAdjective(16) = s1 & "ī" & vbNewLine & s1 & "e"
        strAdjective(17) = strWord1
        strAdjective(18) = s1 & "ēs"
        ' The flag changes only the genitive plural, here and in slots 25 and 31. All other slots
        ' ignore it.
        If Not SyokisuuSentou Then strAdjective(19) = s1 & "ium" Else strAdjective(19) = s1 & "um"
        strAdjective(20) = s1 & "ibus"
        strAdjective(21) = s1 & "īs" & vbNewLine & s1 & "ēs"
        strAdjective(22) = s1 & "ibus"
        strAdjective(23) = s1 & "ēs"
        strAdjective(24) = s1 & "ēs"
        If Not SyokisuuSentou Then strAdjective(25) = s1 & "ium" Else strAdjective(25) = s1 & "um"
        strAdjective(26) = s1 & "ibus"
        strAdjective(27) = s1 & "īs" & vbNewLine & s1 & "ēs"
        strAdjective(28) = s1 & "ibus"
        strAdjective(29) = s1 & "ēs"
        strAdjective(30) = s1 & "ia"
        If Not SyokisuuSentou Then strAdjective(31) = s1 & "ium" Else strAdjective(31) = s1 & "um"
        strAdjective(32) = s1 & "ibus"
        strAdjective(33) = s1 & "ia"
        strAdjective(34) = s1 & "ibus"
        strAdjective(35) = s1 & "ia"
        Adjective32 = strAdjective(i)

    End Function

    Function Adjective40(ByVal i As Integer, ByVal strWord1 As String, ByVal strWord2 As String) As String
        Dim strAdjective(35) As String
        Dim s1 As String
        ' The stem is cut from the genitive, as in Adjective32, but the choices are fixed. The
        ' ablative singular is only "-e", the genitive plural always "-um", the accusative plural
        ' only "-ēs", and the neuter plural "-a". With "veteris" as input: "vetere", "veterum",
        ' "vetera".
        s1 = Left(strWord2, Len(strWord2) - 2)

        strAdjective(0) = strWord1
        strAdjective(1) = s1 & "is"
        strAdjective(2) = s1 & "ī"
        strAdjective(3) = s1 & "em"
        strAdjective(4) = s1 & "e"

        strAdjective(5) = strWord1

        strAdjective(6) = strWord1
        strAdjective(7) = s1 & "is"
        strAdjective(8) = s1 & "ī"
        strAdjective(9) = s1 & "em"
        strAdjective(10) = s1 & "e"
        strAdjective(11) = strWord1

        strAdjective(12) = strWord1
        strAdjective(13) = s1 & "is"
        strAdjective(14) = s1 & "ī"
        strAdjective(15) = strWord1

        strAdjective(16) = s1 & "e"
        strAdjective(17) = strWord1
        strAdjective(18) = s1 & "ēs"
        ' There is no vowel test here: the genitive plural is "-um" whatever the stem.
        strAdjective(19) = s1 & "um"
        strAdjective(20) = s1 & "ibus"
        strAdjective(21) = s1 & "ēs"
        strAdjective(22) = s1 & "ibus"
        strAdjective(23) = s1 & "ēs"
        strAdjective(24) = s1 & "ēs"
        strAdjective(25) = s1 & "um"
        strAdjective(26) = s1 & "ibus"
        strAdjective(27) = s1 & "ēs"
        strAdjective(28) = s1 & "ibus"
        strAdjective(29) = s1 & "ēs"
        strAdjective(30) = s1 & "a"
        strAdjective(31) = s1 & "um"
        strAdjective(32) = s1 & "ibus"
        strAdjective(33) = s1 & "a"
        strAdjective(34) = s1 & "ibus"
        strAdjective(35) = s1 & "a"

        Adjective40 = strAdjective(i)

    End Function

    ''' <summary>
    ''' Follows Adjective40 except in two places. The accusative plural of masculine and feminine
    ''' gives two lines ("-īs" and "-ēs"). The neuter plural nominative, accusative and vocative are
    ''' a fixed literal.
    ''' </summary>
    Function Adjective41(ByVal i As Integer, ByVal strWord1 As String, ByVal strWord2 As String) As String

        Dim strAdjective(35) As String
        Dim s1 As String
        s1 = Left(strWord2, Len(strWord2) - 2)

        strAdjective(0) = strWord1
        strAdjective(1) = s1 & "is"
        strAdjective(2) = s1 & "ī"
        strAdjective(3) = s1 & "em"
        strAdjective(4) = s1 & "e"

        strAdjective(5) = strWord1

        strAdjective(6) = strWord1
        strAdjective(7) = s1 & "is"
        strAdjective(8) = s1 & "ī"
        strAdjective(9) = s1 & "em"
        strAdjective(10) = s1 & "e"
        strAdjective(11) = strWord1

        strAdjective(12) = strWord1
        strAdjective(13) = s1 & "is"
        strAdjective(14) = s1 & "ī"
        strAdjective(15) = strWord1

        strAdjective(16) = s1 & "e"
        strAdjective(17) = strWord1
        strAdjective(18) = s1 & "ēs"
        strAdjective(19) = s1 & "um"
        strAdjective(20) = s1 & "ibus"
        ' The same two-line accusative as in Adjective30, built from the genitive stem.
        strAdjective(21) = s1 & "īs" & vbNewLine & s1 & "ēs"
        strAdjective(22) = s1 & "ibus"
        strAdjective(23) = s1 & "ēs"
        strAdjective(24) = s1 & "ēs"
        strAdjective(25) = s1 & "um"
        strAdjective(26) = s1 & "ibus"
        strAdjective(27) = s1 & "īs" & vbNewLine & s1 & "ēs"
        strAdjective(28) = s1 & "ibus"
        strAdjective(29) = s1 & "ēs"
        ' These three slots never use s1 or the inputs. Whatever word is passed, they show this
        ' literal.
        strAdjective(30) = "dītia"
        strAdjective(31) = s1 & "um"
        strAdjective(32) = s1 & "ibus"
        strAdjective(33) = "dītia"
        strAdjective(34) = s1 & "ibus"
        strAdjective(35) = "dītia"
        Adjective41 = strAdjective(i)

    End Function

    ''' <summary>
    ''' Uses the same vowel test as Adjective32 for the genitive plural. The ablative singular is
    ''' only "-e" and the accusative plural only "-ēs".
    ''' </summary>
    Function Adjective42(ByVal i As Integer, ByVal strWord1 As String, ByVal strWord2 As String) As String

        Dim SyokisuuSentou As Boolean
        Dim strAdjective(35) As String
        Dim s1, s2 As String
        s1 = Left(strWord2, Len(strWord2) - 2)
        s2 = Left(s1, Len(s1) - 1)
        ' The same five exact characters as in Adjective32. A macron vowel before the last
        ' consonant counts as no match.
        If Right(s2, 1) = "a" Or Right(s2, 1) = "i" Or Right(s2, 1) = "u" Or Right(s2, 1) = "e" Or Right(s2, 1) = "o" Then
            SyokisuuSentou = True
        Else
            SyokisuuSentou = False
        End If

        strAdjective(0) = strWord1
        strAdjective(1) = s1 & "is"
        strAdjective(2) = s1 & "ī"
        strAdjective(3) = s1 & "em"
        strAdjective(4) = s1 & "e"
        strAdjective(5) = strWord1

        strAdjective(6) = strWord1
        strAdjective(7) = s1 & "is"
        strAdjective(8) = s1 & "ī"
        strAdjective(9) = s1 & "em"
        strAdjective(10) = s1 & "e"
        strAdjective(11) = strWord1

        ' All twelve neuter slots hold empty strings. Keys 45, 48 and 49 put "---" in their
        ' missing slots instead.
        strAdjective(12) = ""
        strAdjective(13) = ""
        strAdjective(14) = ""
        strAdjective(15) = ""
        strAdjective(16) = ""
        strAdjective(17) = ""

        strAdjective(18) = s1 & "ēs"
        If Not SyokisuuSentou Then strAdjective(19) = s1 & "ium" Else strAdjective(19) = s1 & "um"
        strAdjective(20) = s1 & "ibus"
        strAdjective(21) = s1 & "ēs"
        strAdjective(22) = s1 & "ibus"
        strAdjective(23) = s1 & "ēs"
        strAdjective(24) = s1 & "ēs"
        If Not SyokisuuSentou Then strAdjective(25) = s1 & "ium" Else strAdjective(25) = s1 & "um"
        strAdjective(26) = s1 & "ibus"
        strAdjective(27) = s1 & "ēs"
        strAdjective(28) = s1 & "ibus"
        strAdjective(29) = s1 & "ēs"
        strAdjective(30) = ""
        strAdjective(31) = ""
        strAdjective(32) = ""
        strAdjective(33) = ""
        strAdjective(34) = ""
        strAdjective(35) = ""
        Adjective42 = strAdjective(i)

    End Function

    ''' <summary>
    ''' Regular comparative: drops two letters from the word it is given and adds "-ior" endings.
    ''' "altus" gives "alt", then "altior", the neuter "altius" and the genitive "altiōris". For
    ''' keys 32 and 41 the caller passes the genitive, so "fēlīcis" gives "fēlīcior".
    ''' </summary>
    Function AdjectiveComp(ByVal i As Integer, ByVal strWord1 As String) As String

        Dim strAdjective(35) As String
        Dim s1 As String
        ' Needs at least two characters, or Left raises ArgumentException. The letters removed are
        ' not checked.
        s1 = Left(strWord1, Len(strWord1) - 2)

        strAdjective(0) = s1 & "ior"
        strAdjective(1) = s1 & "iōris"
        strAdjective(2) = s1 & "iōrī"
        strAdjective(3) = s1 & "iōrem"
        ' The ablative singular holds two lines: the "-iōre" form, then the stem plus "ī". The
        ' feminine and neuter blocks repeat this.
        strAdjective(4) = s1 & "iōre" & vbNewLine & s1 & "ī"
        strAdjective(5) = s1 & "ior"

        strAdjective(6) = s1 & "ior"
        strAdjective(7) = s1 & "iōris"
        strAdjective(8) = s1 & "iōrī"
        strAdjective(9) = s1 & "iōrem"
        strAdjective(10) = s1 & "iōre" & vbNewLine & s1 & "ī"
        strAdjective(11) = s1 & "ior"

        ' The neuter nominative, accusative and vocative singular use "-ius". Every other slot
        ' uses the "-iōr-" stem.
        strAdjective(12) = s1 & "ius"
        strAdjective(13) = s1 & "iōris"
        strAdjective(14) = s1 & "iōrī"
        strAdjective(15) = s1 & "ius"
        strAdjective(16) = s1 & "iōre" & vbNewLine & s1 & "ī"
        strAdjective(17) = s1 & "ius"
        strAdjective(18) = s1 & "iōrēs"
        strAdjective(19) = s1 & "iōrum"
        strAdjective(20) = s1 & "iōribus"
        strAdjective(21) = s1 & "iōrēs"
        strAdjective(22) = s1 & "iōribus"
        strAdjective(23) = s1 & "iōrēs"
        strAdjective(24) = s1 & "iōrēs"
        strAdjective(25) = s1 & "iōrum"
        strAdjective(26) = s1 & "iōribus"
        strAdjective(27) = s1 & "iōrēs"
        strAdjective(28) = s1 & "iōribus"
        strAdjective(29) = s1 & "iōrēs"
        strAdjective(30) = s1 & "iōra"
        strAdjective(31) = s1 & "iōrum"
        strAdjective(32) = s1 & "iōribus"
        strAdjective(33) = s1 & "iōra"
        strAdjective(34) = s1 & "iōribus"
        strAdjective(35) = s1 & "iōra"

        AdjectiveComp = strAdjective(i)

    End Function

    ''' <summary>
    ''' The same forms as AdjectiveComp, except that every neuter slot is an empty string. Only key
    ''' 42 calls it.
    ''' </summary>
    Function AdjectiveComp42(ByVal i As Integer, ByVal strWord1 As String) As String

        Dim strAdjective(35) As String
        Dim s1 As String
        s1 = Left(strWord1, Len(strWord1) - 2)

        strAdjective(0) = s1 & "ior"
        strAdjective(1) = s1 & "iōris"
        strAdjective(2) = s1 & "iōrī"
        strAdjective(3) = s1 & "iōrem"
        strAdjective(4) = s1 & "iōre" & vbNewLine & s1 & "ī"
        strAdjective(5) = s1 & "ior"

        strAdjective(6) = s1 & "ior"
        strAdjective(7) = s1 & "iōris"
        strAdjective(8) = s1 & "iōrī"
        strAdjective(9) = s1 & "iōrem"
        strAdjective(10) = s1 & "iōre" & vbNewLine & s1 & "ī"
        strAdjective(11) = s1 & "ior"

        strAdjective(12) = ""
        strAdjective(13) = ""
        strAdjective(14) = ""
        strAdjective(15) = ""
        strAdjective(16) = ""
        strAdjective(17) = ""

        strAdjective(18) = s1 & "iōrēs"
        strAdjective(19) = s1 & "iōrum"
        strAdjective(20) = s1 & "iōribus"
        strAdjective(21) = s1 & "iōrēs"
        strAdjective(22) = s1 & "iōribus"
        strAdjective(23) = s1 & "iōrēs"
        strAdjective(24) = s1 & "iōrēs"
        strAdjective(25) = s1 & "iōrum"
        strAdjective(26) = s1 & "iōribus"
        strAdjective(27) = s1 & "iōrēs"
        strAdjective(28) = s1 & "iōribus"
        strAdjective(29) = s1 & "iōrēs"
        strAdjective(30) = ""
        strAdjective(31) = ""
        strAdjective(32) = ""
        strAdjective(33) = ""
        strAdjective(34) = ""
        strAdjective(35) = ""

        AdjectiveComp42 = strAdjective(i)

    End Function

    Function AdjectiveSaijo1(ByVal i As Integer, ByVal strWord1 As String) As String

        Dim strAdjective(35) As String
        Dim s1 As String
        ' Regular superlative: drops two letters, adds "issim", then declines with "-us, -a, -um".
        ' "fortis" gives "fortissimus", and "fēlīcis" gives "fēlīcissimus".
        s1 = Left(strWord1, Len(strWord1) - 2) & "issim"

        strAdjective(0) = s1 & "us"
        strAdjective(1) = s1 & "ī"
        strAdjective(2) = s1 & "ō"
        strAdjective(3) = s1 & "um"
        strAdjective(4) = s1 & "ō"
        ' As in the positive "-us" pattern, only the masculine vocative takes "-e".
        strAdjective(5) = s1 & "e"

        strAdjective(6) = s1 & "a"
        strAdjective(7) = s1 & "ae"
        strAdjective(8) = s1 & "ae"
        strAdjective(9) = s1 & "am"
        strAdjective(10) = s1 & "ā"
        strAdjective(11) = s1 & "a"

        strAdjective(12) = s1 & "um"
        strAdjective(13) = s1 & "ī"
        strAdjective(14) = s1 & "ō"
        strAdjective(15) = s1 & "um"
        strAdjective(16) = s1 & "ō"
        strAdjective(17) = s1 & "um"

        strAdjective(18) = s1 & "ī"
        strAdjective(19) = s1 & "ōrum"
        strAdjective(20) = s1 & "īs"
        strAdjective(21) = s1 & "ōs"
        strAdjective(22) = s1 & "īs"
        strAdjective(23) = s1 & "ī"

        strAdjective(24) = s1 & "ae"
        strAdjective(25) = s1 & "ārum"
        strAdjective(26) = s1 & "īs"
        strAdjective(27) = s1 & "ās"
        strAdjective(28) = s1 & "īs"
        strAdjective(29) = s1 & "ae"

        strAdjective(30) = s1 & "a"
        strAdjective(31) = s1 & "ōrum"
        strAdjective(32) = s1 & "īs"
        strAdjective(33) = s1 & "a"
        strAdjective(34) = s1 & "īs"
        strAdjective(35) = s1 & "a"

        AdjectiveSaijo1 = strAdjective(i)

    End Function
    Function AdjectiveSaijo2(ByVal i As Integer, ByVal strWord1 As String) As String

        Dim strAdjective(35) As String
        Dim s1 As String
        ' Nothing is dropped: "rim" follows the whole word. "miser" gives "miserrimus", "ācer"
        ' gives "ācerrimus" and "niger" gives "nigerrimus". Keys 11, 12 and 31 use it.
        s1 = strWord1 & "rim"

        strAdjective(0) = s1 & "us"
        strAdjective(1) = s1 & "ī"
        strAdjective(2) = s1 & "ō"
        strAdjective(3) = s1 & "um"
        strAdjective(4) = s1 & "ō"
        strAdjective(5) = s1 & "e"

        strAdjective(6) = s1 & "a"
        strAdjective(7) = s1 & "ae"
        strAdjective(8) = s1 & "ae"
        strAdjective(9) = s1 & "am"
        strAdjective(10) = s1 & "ā"
        strAdjective(11) = s1 & "a"

        strAdjective(12) = s1 & "um"
        strAdjective(13) = s1 & "ī"
        strAdjective(14) = s1 & "ō"
        strAdjective(15) = s1 & "um"
        strAdjective(16) = s1 & "ō"
        strAdjective(17) = s1 & "um"

        strAdjective(18) = s1 & "ī"
        strAdjective(19) = s1 & "ōrum"
        strAdjective(20) = s1 & "īs"
        strAdjective(21) = s1 & "ōs"
        strAdjective(22) = s1 & "īs"
        strAdjective(23) = s1 & "ī"

        strAdjective(24) = s1 & "ae"
        strAdjective(25) = s1 & "ārum"
        strAdjective(26) = s1 & "īs"
        strAdjective(27) = s1 & "ās"
        strAdjective(28) = s1 & "īs"
        strAdjective(29) = s1 & "ae"

        strAdjective(30) = s1 & "a"
        strAdjective(31) = s1 & "ōrum"
        strAdjective(32) = s1 & "īs"
        strAdjective(33) = s1 & "a"
        strAdjective(34) = s1 & "īs"
        strAdjective(35) = s1 & "a"

        AdjectiveSaijo2 = strAdjective(i)

    End Function
    Function AdjectiveSaijo3(ByVal i As Integer, ByVal strWord1 As String) As String

        Dim strAdjective(35) As String
        Dim s1 As String
        ' Drops two letters and adds "lim": "facilis" becomes "facil" and then "facillimus". Key
        ' 30 uses it only for words ending in "ilis".
        s1 = Left(strWord1, Len(strWord1) - 2) & "lim"

        strAdjective(0) = s1 & "us"
        strAdjective(1) = s1 & "ī"
        strAdjective(2) = s1 & "ō"
        strAdjective(3) = s1 & "um"
        strAdjective(4) = s1 & "ō"
        strAdjective(5) = s1 & "e"

        strAdjective(6) = s1 & "a"
        strAdjective(7) = s1 & "ae"
        strAdjective(8) = s1 & "ae"
        strAdjective(9) = s1 & "am"
        strAdjective(10) = s1 & "ā"
        strAdjective(11) = s1 & "a"

        strAdjective(12) = s1 & "um"
        strAdjective(13) = s1 & "ī"
        strAdjective(14) = s1 & "ō"
        strAdjective(15) = s1 & "um"
        strAdjective(16) = s1 & "ō"
        strAdjective(17) = s1 & "um"

        strAdjective(18) = s1 & "ī"
        strAdjective(19) = s1 & "ōrum"
        strAdjective(20) = s1 & "īs"
        strAdjective(21) = s1 & "ōs"
        strAdjective(22) = s1 & "īs"
        strAdjective(23) = s1 & "ī"

        strAdjective(24) = s1 & "ae"
        strAdjective(25) = s1 & "ārum"
        strAdjective(26) = s1 & "īs"
        strAdjective(27) = s1 & "ās"
        strAdjective(28) = s1 & "īs"
        strAdjective(29) = s1 & "ae"

        strAdjective(30) = s1 & "a"
        strAdjective(31) = s1 & "ōrum"
        strAdjective(32) = s1 & "īs"
        strAdjective(33) = s1 & "a"
        strAdjective(34) = s1 & "īs"
        strAdjective(35) = s1 & "a"

        AdjectiveSaijo3 = strAdjective(i)

    End Function

    ''' <summary>
    ''' The same stem and endings as AdjectiveSaijo1, with every neuter slot an empty string. Only
    ''' key 42 calls it.
    ''' </summary>
    Function AdjectiveSaijo42(ByVal i As Integer, ByVal strWord1 As String) As String

        Dim strAdjective(35) As String
        Dim s1 As String
        s1 = Left(strWord1, Len(strWord1) - 2) & "issim"

        strAdjective(0) = s1 & "us"
        strAdjective(1) = s1 & "ī"
        strAdjective(2) = s1 & "ō"
        strAdjective(3) = s1 & "um"
        strAdjective(4) = s1 & "ō"
        strAdjective(5) = s1 & "e"

        strAdjective(6) = s1 & "a"
        strAdjective(7) = s1 & "ae"
        strAdjective(8) = s1 & "ae"
        strAdjective(9) = s1 & "am"
        strAdjective(10) = s1 & "ā"
        strAdjective(11) = s1 & "a"

        strAdjective(12) = ""
        strAdjective(13) = ""
        strAdjective(14) = ""
        strAdjective(15) = ""
        strAdjective(16) = ""
        strAdjective(17) = ""

        strAdjective(18) = s1 & "ī"
        strAdjective(19) = s1 & "ōrum"
        strAdjective(20) = s1 & "īs"
        strAdjective(21) = s1 & "ōs"
        strAdjective(22) = s1 & "īs"
        strAdjective(23) = s1 & "ī"

        strAdjective(24) = s1 & "ae"
        strAdjective(25) = s1 & "ārum"
        strAdjective(26) = s1 & "īs"
        strAdjective(27) = s1 & "ās"
        strAdjective(28) = s1 & "īs"
        strAdjective(29) = s1 & "ae"

        strAdjective(30) = ""
        strAdjective(31) = ""
        strAdjective(32) = ""
        strAdjective(33) = ""
        strAdjective(34) = ""
        strAdjective(35) = ""

        AdjectiveSaijo42 = strAdjective(i)

    End Function

    ''' <summary>
    ''' Fixed comparative for key 43 that takes no word: "melior", "melius", "meliōris". The
    ''' ablative gives two lines, like the regular comparative.
    ''' </summary>
    Function AdjectiveComp43(ByVal i As Integer) As String

        Dim strAdjective(35) As String
        Dim s1 As String
        s1 = "mel"

        strAdjective(0) = s1 & "ior"
        strAdjective(1) = s1 & "iōris"
        strAdjective(2) = s1 & "iōrī"
        strAdjective(3) = s1 & "iōrem"
        strAdjective(4) = s1 & "iōre" & vbNewLine & s1 & "ī"
        strAdjective(5) = s1 & "ior"

        strAdjective(6) = s1 & "ior"
        strAdjective(7) = s1 & "iōris"
        strAdjective(8) = s1 & "iōrī"
        strAdjective(9) = s1 & "iōrem"
        strAdjective(10) = s1 & "iōre" & vbNewLine & s1 & "ī"
        strAdjective(11) = s1 & "ior"

        strAdjective(12) = s1 & "ius"
        strAdjective(13) = s1 & "iōris"
        strAdjective(14) = s1 & "iōrī"
        strAdjective(15) = s1 & "ius"
        strAdjective(16) = s1 & "iōre" & vbNewLine & s1 & "ī"
        strAdjective(17) = s1 & "ius"
        strAdjective(18) = s1 & "iōrēs"
        strAdjective(19) = s1 & "iōrum"
        strAdjective(20) = s1 & "iōribus"
        strAdjective(21) = s1 & "iōrēs"
        strAdjective(22) = s1 & "iōribus"
        strAdjective(23) = s1 & "iōrēs"
        strAdjective(24) = s1 & "iōrēs"
        strAdjective(25) = s1 & "iōrum"
        strAdjective(26) = s1 & "iōribus"
        strAdjective(27) = s1 & "iōrēs"
        strAdjective(28) = s1 & "iōribus"
        strAdjective(29) = s1 & "iōrēs"
        strAdjective(30) = s1 & "iōra"
        strAdjective(31) = s1 & "iōrum"
        strAdjective(32) = s1 & "iōribus"
        strAdjective(33) = s1 & "iōra"
        strAdjective(34) = s1 & "iōribus"
        strAdjective(35) = s1 & "iōra"
        AdjectiveComp43 = strAdjective(i)

    End Function


    ''' <summary>
    ''' Fixed superlative for key 43 that takes no word: "optimus", "optima", "optimum".
    ''' </summary>
    Function AdjectiveSaijo43(ByVal i As Integer) As String

        Dim strAdjective(35) As String
        Dim s1 As String
        s1 = "optim"

        strAdjective(0) = s1 & "us"
        strAdjective(1) = s1 & "ī"
        strAdjective(2) = s1 & "ō"
        strAdjective(3) = s1 & "um"
        strAdjective(4) = s1 & "ō"
        strAdjective(5) = s1 & "e"

        strAdjective(6) = s1 & "a"
        strAdjective(7) = s1 & "ae"
        strAdjective(8) = s1 & "ae"
        strAdjective(9) = s1 & "am"
        strAdjective(10) = s1 & "ā"
        strAdjective(11) = s1 & "a"

        strAdjective(12) = s1 & "um"
        strAdjective(13) = s1 & "ī"
        strAdjective(14) = s1 & "ō"
        strAdjective(15) = s1 & "um"
        strAdjective(16) = s1 & "ō"
        strAdjective(17) = s1 & "um"

        strAdjective(18) = s1 & "ī"
        strAdjective(19) = s1 & "ōrum"
        strAdjective(20) = s1 & "īs"
        strAdjective(21) = s1 & "ōs"
        strAdjective(22) = s1 & "īs"
        strAdjective(23) = s1 & "ī"

        strAdjective(24) = s1 & "ae"
        strAdjective(25) = s1 & "ārum"
        strAdjective(26) = s1 & "īs"
        strAdjective(27) = s1 & "ās"
        strAdjective(28) = s1 & "īs"
        strAdjective(29) = s1 & "ae"

        strAdjective(30) = s1 & "a"
        strAdjective(31) = s1 & "ōrum"
        strAdjective(32) = s1 & "īs"
        strAdjective(33) = s1 & "a"
        strAdjective(34) = s1 & "īs"
        strAdjective(35) = s1 & "a"
        AdjectiveSaijo43 = strAdjective(i)

    End Function
    Function AdjectiveComp44(ByVal i As Integer, ByVal strWord1 As String) As String

        Dim strAdjective(35) As String
        Dim s1 As String
        Dim s2 As String

        s1 = ""
        s2 = strWord1
        ' The stem comes from matching the whole word against three entries. Any other word leaves
        ' s1 empty, and every slot then holds a bare ending such as "or" or "ōris".
        Select Case s2
            Case "malus"
                s1 = "pēj"
            Case "magnus"
                s1 = "māj"
            Case "parvus"
                s1 = "min"
        End Select

        ' These endings have no "i", and the ablative has a single form: "malus" gives "pējor",
        ' "pējōre", and the neuter "pējus". "parvus" gives "minor" and "minus".
        strAdjective(0) = s1 & "or"
        strAdjective(1) = s1 & "ōris"
        strAdjective(2) = s1 & "ōrī"
        strAdjective(3) = s1 & "ōrem"
        strAdjective(4) = s1 & "ōre"
        strAdjective(5) = s1 & "or"

        strAdjective(6) = s1 & "or"
        strAdjective(7) = s1 & "ōris"
        strAdjective(8) = s1 & "ōrī"
        strAdjective(9) = s1 & "ōrem"
        strAdjective(10) = s1 & "ōre"
        strAdjective(11) = s1 & "or"

        strAdjective(12) = s1 & "us"
        strAdjective(13) = s1 & "ōris"
        strAdjective(14) = s1 & "ōrī"
        strAdjective(15) = s1 & "us"
        strAdjective(16) = s1 & "ōre"
        strAdjective(17) = s1 & "us"
        strAdjective(18) = s1 & "ōrēs"
        strAdjective(19) = s1 & "ōrum"
        strAdjective(20) = s1 & "ōribus"
        strAdjective(21) = s1 & "ōrēs"
        strAdjective(22) = s1 & "ōribus"
        strAdjective(23) = s1 & "ōrēs"
        strAdjective(24) = s1 & "ōrēs"
        strAdjective(25) = s1 & "ōrum"
        strAdjective(26) = s1 & "ōribus"
        strAdjective(27) = s1 & "ōrēs"
        strAdjective(28) = s1 & "ōribus"
        strAdjective(29) = s1 & "ōrēs"
        strAdjective(30) = s1 & "ōra"
        strAdjective(31) = s1 & "ōrum"
        strAdjective(32) = s1 & "ōribus"
        strAdjective(33) = s1 & "ōra"
        strAdjective(34) = s1 & "ōribus"
        strAdjective(35) = s1 & "ōra"
        AdjectiveComp44 = strAdjective(i)

    End Function


    Function AdjectiveSaijo44(ByVal i As Integer, ByVal strWord1 As String) As String

        Dim strAdjective(35) As String
        Dim s1 As String
        Dim s2 As String

        s1 = ""
        s2 = strWord1
        ' Matches the same three words as AdjectiveComp44: "malus" gives "pessimus", "magnus"
        ' "maximus" and "parvus" "minimus". With no match, each slot is only an ending, such as
        ' "us".
        Select Case s2
            Case "malus"
                s1 = "pessim"
            Case "magnus"
                s1 = "maxim"
            Case "parvus"
                s1 = "minim"
        End Select

        strAdjective(0) = s1 & "us"
        strAdjective(1) = s1 & "ī"
        strAdjective(2) = s1 & "ō"
        strAdjective(3) = s1 & "um"
        strAdjective(4) = s1 & "ō"
        strAdjective(5) = s1 & "e"

        strAdjective(6) = s1 & "a"
        strAdjective(7) = s1 & "ae"
        strAdjective(8) = s1 & "ae"
        strAdjective(9) = s1 & "am"
        strAdjective(10) = s1 & "ā"
        strAdjective(11) = s1 & "a"

        strAdjective(12) = s1 & "um"
        strAdjective(13) = s1 & "ī"
        strAdjective(14) = s1 & "ō"
        strAdjective(15) = s1 & "um"
        strAdjective(16) = s1 & "ō"
        strAdjective(17) = s1 & "um"

        strAdjective(18) = s1 & "ī"
        strAdjective(19) = s1 & "ōrum"
        strAdjective(20) = s1 & "īs"
        strAdjective(21) = s1 & "ōs"
        strAdjective(22) = s1 & "īs"
        strAdjective(23) = s1 & "ī"

        strAdjective(24) = s1 & "ae"
        strAdjective(25) = s1 & "ārum"
        strAdjective(26) = s1 & "īs"
        strAdjective(27) = s1 & "ās"
        strAdjective(28) = s1 & "īs"
        strAdjective(29) = s1 & "ae"

        strAdjective(30) = s1 & "a"
        strAdjective(31) = s1 & "ōrum"
        strAdjective(32) = s1 & "īs"
        strAdjective(33) = s1 & "a"
        strAdjective(34) = s1 & "īs"
        strAdjective(35) = s1 & "a"
        AdjectiveSaijo44 = strAdjective(i)

    End Function

    Function AdjectiveComp40(ByVal i As Integer) As String

        Dim strAdjective(35) As String
        Dim s1 As String
        ' Fixed comparative for key 40: "vetustior", neuter "vetustius". The ablative gives two
        ' lines.
        s1 = "vetust"

        strAdjective(0) = s1 & "ior"
        strAdjective(1) = s1 & "iōris"
        strAdjective(2) = s1 & "iōrī"
        strAdjective(3) = s1 & "iōrem"
        strAdjective(4) = s1 & "iōre" & vbNewLine & s1 & "ī"
        strAdjective(5) = s1 & "ior"

        strAdjective(6) = s1 & "ior"
        strAdjective(7) = s1 & "iōris"
        strAdjective(8) = s1 & "iōrī"
        strAdjective(9) = s1 & "iōrem"
        strAdjective(10) = s1 & "iōre" & vbNewLine & s1 & "ī"
        strAdjective(11) = s1 & "ior"

        strAdjective(12) = s1 & "ius"
        strAdjective(13) = s1 & "iōris"
        strAdjective(14) = s1 & "iōrī"
        strAdjective(15) = s1 & "ius"
        strAdjective(16) = s1 & "iōre" & vbNewLine & s1 & "ī"
        strAdjective(17) = s1 & "ius"
        strAdjective(18) = s1 & "iōrēs"
        strAdjective(19) = s1 & "iōrum"
        strAdjective(20) = s1 & "iōribus"
        strAdjective(21) = s1 & "iōrēs"
        strAdjective(22) = s1 & "iōribus"
        strAdjective(23) = s1 & "iōrēs"
        strAdjective(24) = s1 & "iōrēs"
        strAdjective(25) = s1 & "iōrum"
        strAdjective(26) = s1 & "iōribus"
        strAdjective(27) = s1 & "iōrēs"
        strAdjective(28) = s1 & "iōribus"
        strAdjective(29) = s1 & "iōrēs"
        strAdjective(30) = s1 & "iōra"
        strAdjective(31) = s1 & "iōrum"
        strAdjective(32) = s1 & "iōribus"
        strAdjective(33) = s1 & "iōra"
        strAdjective(34) = s1 & "iōribus"
        strAdjective(35) = s1 & "iōra"
        AdjectiveComp40 = strAdjective(i)

    End Function


    Function AdjectiveSaijo40(ByVal i As Integer) As String

        Dim strAdjective(35) As String
        Dim s1 As String
        ' Fixed superlative for key 40: "veterrimus", "veterrima", "veterrimum".
        s1 = "veterrim"

        strAdjective(0) = s1 & "us"
        strAdjective(1) = s1 & "ī"
        strAdjective(2) = s1 & "ō"
        strAdjective(3) = s1 & "um"
        strAdjective(4) = s1 & "ō"
        strAdjective(5) = s1 & "e"

        strAdjective(6) = s1 & "a"
        strAdjective(7) = s1 & "ae"
        strAdjective(8) = s1 & "ae"
        strAdjective(9) = s1 & "am"
        strAdjective(10) = s1 & "ā"
        strAdjective(11) = s1 & "a"

        strAdjective(12) = s1 & "um"
        strAdjective(13) = s1 & "ī"
        strAdjective(14) = s1 & "ō"
        strAdjective(15) = s1 & "um"
        strAdjective(16) = s1 & "ō"
        strAdjective(17) = s1 & "um"

        strAdjective(18) = s1 & "ī"
        strAdjective(19) = s1 & "ōrum"
        strAdjective(20) = s1 & "īs"
        strAdjective(21) = s1 & "ōs"
        strAdjective(22) = s1 & "īs"
        strAdjective(23) = s1 & "ī"

        strAdjective(24) = s1 & "ae"
        strAdjective(25) = s1 & "ārum"
        strAdjective(26) = s1 & "īs"
        strAdjective(27) = s1 & "ās"
        strAdjective(28) = s1 & "īs"
        strAdjective(29) = s1 & "ae"

        strAdjective(30) = s1 & "a"
        strAdjective(31) = s1 & "ōrum"
        strAdjective(32) = s1 & "īs"
        strAdjective(33) = s1 & "a"
        strAdjective(34) = s1 & "īs"
        strAdjective(35) = s1 & "a"
        AdjectiveSaijo40 = strAdjective(i)

    End Function

    ''' <summary>
    ''' Fixed comparative for key 45. Every masculine and feminine singular slot is "---". The
    ''' neuter singular gives "plūs", "plūris" and "plūre", but its dative is also "---". The plural
    ''' takes "-rēs", "-rium", "-ribus" and "-ra".
    ''' </summary>
    Function AdjectiveComp45(ByVal i As Integer) As String

        Dim strAdjective(35) As String
        Dim s1 As String
        s1 = ""

        strAdjective(0) = "---"
        strAdjective(1) = "---"
        strAdjective(2) = "---"
        strAdjective(3) = "---"
        strAdjective(4) = "---"
        strAdjective(5) = "---"

        strAdjective(6) = "---"
        strAdjective(7) = "---"
        strAdjective(8) = "---"
        strAdjective(9) = "---"
        strAdjective(10) = "---"
        strAdjective(11) = "---"
        ' s1 gets its stem only here. The masculine and feminine singular slots above hold only
        ' "---" and need no stem.
        s1 = "plū"

        strAdjective(12) = s1 & "s"
        strAdjective(13) = s1 & "ris"
        ' The neuter dative singular is "---", while the other neuter singular cases have forms.
        strAdjective(14) = "---"
        strAdjective(15) = s1 & "s"
        strAdjective(16) = s1 & "re"
        strAdjective(17) = s1 & "s"
        strAdjective(18) = s1 & "rēs"
        strAdjective(19) = s1 & "rium"
        strAdjective(20) = s1 & "ribus"
        strAdjective(21) = s1 & "rēs"
        strAdjective(22) = s1 & "ribus"
        strAdjective(23) = s1 & "rēs"
        strAdjective(24) = s1 & "rēs"
        strAdjective(25) = s1 & "rium"
        strAdjective(26) = s1 & "ribus"
        strAdjective(27) = s1 & "rēs"
        strAdjective(28) = s1 & "ribus"
        strAdjective(29) = s1 & "rēs"
        strAdjective(30) = s1 & "ra"
        strAdjective(31) = s1 & "rium"
        strAdjective(32) = s1 & "ribus"
        strAdjective(33) = s1 & "ra"
        strAdjective(34) = s1 & "ribus"
        strAdjective(35) = s1 & "ra"
        AdjectiveComp45 = strAdjective(i)

    End Function


    Function AdjectiveSaijo45(ByVal i As Integer) As String

        Dim strAdjective(35) As String
        Dim s1 As String
        ' Fixed superlative for key 45: "plūrimus", "plūrima", "plūrimum".
        s1 = "plūrim"

        strAdjective(0) = s1 & "us"
        strAdjective(1) = s1 & "ī"
        strAdjective(2) = s1 & "ō"
        strAdjective(3) = s1 & "um"
        strAdjective(4) = s1 & "ō"
        strAdjective(5) = s1 & "e"

        strAdjective(6) = s1 & "a"
        strAdjective(7) = s1 & "ae"
        strAdjective(8) = s1 & "ae"
        strAdjective(9) = s1 & "am"
        strAdjective(10) = s1 & "ā"
        strAdjective(11) = s1 & "a"

        strAdjective(12) = s1 & "um"
        strAdjective(13) = s1 & "ī"
        strAdjective(14) = s1 & "ō"
        strAdjective(15) = s1 & "um"
        strAdjective(16) = s1 & "ō"
        strAdjective(17) = s1 & "um"

        strAdjective(18) = s1 & "ī"
        strAdjective(19) = s1 & "ōrum"
        strAdjective(20) = s1 & "īs"
        strAdjective(21) = s1 & "ōs"
        strAdjective(22) = s1 & "īs"
        strAdjective(23) = s1 & "ī"

        strAdjective(24) = s1 & "ae"
        strAdjective(25) = s1 & "ārum"
        strAdjective(26) = s1 & "īs"
        strAdjective(27) = s1 & "ās"
        strAdjective(28) = s1 & "īs"
        strAdjective(29) = s1 & "ae"

        strAdjective(30) = s1 & "a"
        strAdjective(31) = s1 & "ōrum"
        strAdjective(32) = s1 & "īs"
        strAdjective(33) = s1 & "a"
        strAdjective(34) = s1 & "īs"
        strAdjective(35) = s1 & "a"
        AdjectiveSaijo45 = strAdjective(i)

    End Function
    Function AdjectiveComp46(ByVal i As Integer) As String

        Dim strAdjective(35) As String
        Dim s1 As String
        ' Fixed comparative for key 46: "recentior", neuter "recentius". The ablative gives two
        ' lines.
        s1 = "recent"

        strAdjective(0) = s1 & "ior"
        strAdjective(1) = s1 & "iōris"
        strAdjective(2) = s1 & "iōrī"
        strAdjective(3) = s1 & "iōrem"
        strAdjective(4) = s1 & "iōre" & vbNewLine & s1 & "ī"
        strAdjective(5) = s1 & "ior"

        strAdjective(6) = s1 & "ior"
        strAdjective(7) = s1 & "iōris"
        strAdjective(8) = s1 & "iōrī"
        strAdjective(9) = s1 & "iōrem"
        strAdjective(10) = s1 & "iōre" & vbNewLine & s1 & "ī"
        strAdjective(11) = s1 & "ior"

        strAdjective(12) = s1 & "ius"
        strAdjective(13) = s1 & "iōris"
        strAdjective(14) = s1 & "iōrī"
        strAdjective(15) = s1 & "ius"
        strAdjective(16) = s1 & "iōre" & vbNewLine & s1 & "ī"
        strAdjective(17) = s1 & "ius"
        strAdjective(18) = s1 & "iōrēs"
        strAdjective(19) = s1 & "iōrum"
        strAdjective(20) = s1 & "iōribus"
        strAdjective(21) = s1 & "iōrēs"
        strAdjective(22) = s1 & "iōribus"
        strAdjective(23) = s1 & "iōrēs"
        strAdjective(24) = s1 & "iōrēs"
        strAdjective(25) = s1 & "iōrum"
        strAdjective(26) = s1 & "iōribus"
        strAdjective(27) = s1 & "iōrēs"
        strAdjective(28) = s1 & "iōribus"
        strAdjective(29) = s1 & "iōrēs"
        strAdjective(30) = s1 & "iōra"
        strAdjective(31) = s1 & "iōrum"
        strAdjective(32) = s1 & "iōribus"
        strAdjective(33) = s1 & "iōra"
        strAdjective(34) = s1 & "iōribus"
        strAdjective(35) = s1 & "iōra"
        AdjectiveComp46 = strAdjective(i)

    End Function


    Function AdjectiveSaijo46(ByVal i As Integer) As String

        Dim strAdjective(35) As String
        Dim s1 As String
        ' Fixed superlative for key 46: "recentissimus", "recentissima", "recentissimum".
        s1 = "recentissim"

        strAdjective(0) = s1 & "us"
        strAdjective(1) = s1 & "ī"
        strAdjective(2) = s1 & "ō"
        strAdjective(3) = s1 & "um"
        strAdjective(4) = s1 & "ō"
        strAdjective(5) = s1 & "e"

        strAdjective(6) = s1 & "a"
        strAdjective(7) = s1 & "ae"
        strAdjective(8) = s1 & "ae"
        strAdjective(9) = s1 & "am"
        strAdjective(10) = s1 & "ā"
        strAdjective(11) = s1 & "a"

        strAdjective(12) = s1 & "um"
        strAdjective(13) = s1 & "ī"
        strAdjective(14) = s1 & "ō"
        strAdjective(15) = s1 & "um"
        strAdjective(16) = s1 & "ō"
        strAdjective(17) = s1 & "um"

        strAdjective(18) = s1 & "ī"
        strAdjective(19) = s1 & "ōrum"
        strAdjective(20) = s1 & "īs"
        strAdjective(21) = s1 & "ōs"
        strAdjective(22) = s1 & "īs"
        strAdjective(23) = s1 & "ī"

        strAdjective(24) = s1 & "ae"
        strAdjective(25) = s1 & "ārum"
        strAdjective(26) = s1 & "īs"
        strAdjective(27) = s1 & "ās"
        strAdjective(28) = s1 & "īs"
        strAdjective(29) = s1 & "ae"

        strAdjective(30) = s1 & "a"
        strAdjective(31) = s1 & "ōrum"
        strAdjective(32) = s1 & "īs"
        strAdjective(33) = s1 & "a"
        strAdjective(34) = s1 & "īs"
        strAdjective(35) = s1 & "a"
        AdjectiveSaijo46 = strAdjective(i)

    End Function
    Function AdjectiveComp47(ByVal i As Integer) As String

        Dim strAdjective(35) As String
        Dim s1 As String
        ' Fixed comparative for key 47: "sanctior", neuter "sanctius".
        s1 = "sanct"

        strAdjective(0) = s1 & "ior"
        strAdjective(1) = s1 & "iōris"
        strAdjective(2) = s1 & "iōrī"
        strAdjective(3) = s1 & "iōrem"
        strAdjective(4) = s1 & "iōre" & vbNewLine & s1 & "ī"
        strAdjective(5) = s1 & "ior"

        strAdjective(6) = s1 & "ior"
        strAdjective(7) = s1 & "iōris"
        strAdjective(8) = s1 & "iōrī"
        strAdjective(9) = s1 & "iōrem"
        strAdjective(10) = s1 & "iōre" & vbNewLine & s1 & "ī"
        strAdjective(11) = s1 & "ior"

        strAdjective(12) = s1 & "ius"
        strAdjective(13) = s1 & "iōris"
        strAdjective(14) = s1 & "iōrī"
        strAdjective(15) = s1 & "ius"
        strAdjective(16) = s1 & "iōre" & vbNewLine & s1 & "ī"
        strAdjective(17) = s1 & "ius"
        strAdjective(18) = s1 & "iōrēs"
        strAdjective(19) = s1 & "iōrum"
        strAdjective(20) = s1 & "iōribus"
        strAdjective(21) = s1 & "iōrēs"
        strAdjective(22) = s1 & "iōribus"
        strAdjective(23) = s1 & "iōrēs"
        strAdjective(24) = s1 & "iōrēs"
        strAdjective(25) = s1 & "iōrum"
        strAdjective(26) = s1 & "iōribus"
        strAdjective(27) = s1 & "iōrēs"
        strAdjective(28) = s1 & "iōribus"
        strAdjective(29) = s1 & "iōrēs"
        strAdjective(30) = s1 & "iōra"
        strAdjective(31) = s1 & "iōrum"
        strAdjective(32) = s1 & "iōribus"
        strAdjective(33) = s1 & "iōra"
        strAdjective(34) = s1 & "iōribus"
        strAdjective(35) = s1 & "iōra"
        AdjectiveComp47 = strAdjective(i)

    End Function


    Function AdjectiveSaijo47(ByVal i As Integer) As String

        Dim strAdjective(35) As String
        Dim s1 As String
        ' Overwritten on the next line; the superlative for key 47 is "sanctissimus".
        s1 = ""
        s1 = "sanctissim"

        strAdjective(0) = s1 & "us"
        strAdjective(1) = s1 & "ī"
        strAdjective(2) = s1 & "ō"
        strAdjective(3) = s1 & "um"
        strAdjective(4) = s1 & "ō"
        strAdjective(5) = s1 & "e"

        strAdjective(6) = s1 & "a"
        strAdjective(7) = s1 & "ae"
        strAdjective(8) = s1 & "ae"
        strAdjective(9) = s1 & "am"
        strAdjective(10) = s1 & "ā"
        strAdjective(11) = s1 & "a"

        strAdjective(12) = s1 & "um"
        strAdjective(13) = s1 & "ī"
        strAdjective(14) = s1 & "ō"
        strAdjective(15) = s1 & "um"
        strAdjective(16) = s1 & "ō"
        strAdjective(17) = s1 & "um"

        strAdjective(18) = s1 & "ī"
        strAdjective(19) = s1 & "ōrum"
        strAdjective(20) = s1 & "īs"
        strAdjective(21) = s1 & "ōs"
        strAdjective(22) = s1 & "īs"
        strAdjective(23) = s1 & "ī"

        strAdjective(24) = s1 & "ae"
        strAdjective(25) = s1 & "ārum"
        strAdjective(26) = s1 & "īs"
        strAdjective(27) = s1 & "ās"
        strAdjective(28) = s1 & "īs"
        strAdjective(29) = s1 & "ae"

        strAdjective(30) = s1 & "a"
        strAdjective(31) = s1 & "ōrum"
        strAdjective(32) = s1 & "īs"
        strAdjective(33) = s1 & "a"
        strAdjective(34) = s1 & "īs"
        strAdjective(35) = s1 & "a"
        AdjectiveSaijo47 = strAdjective(i)

    End Function
    Function AdjectiveComp48(ByVal i As Integer) As String

        Dim strAdjective(35) As String
        Dim s1 As String
        ' Fixed comparative for key 48: "senior", "seniōris". The ablative gives two lines, and
        ' the neuter slots hold "---".
        s1 = "sen"

        strAdjective(0) = s1 & "ior"
        strAdjective(1) = s1 & "iōris"
        strAdjective(2) = s1 & "iōrī"
        strAdjective(3) = s1 & "iōrem"
        strAdjective(4) = s1 & "iōre" & vbNewLine & s1 & "ī"
        strAdjective(5) = s1 & "ior"

        strAdjective(6) = s1 & "ior"
        strAdjective(7) = s1 & "iōris"
        strAdjective(8) = s1 & "iōrī"
        strAdjective(9) = s1 & "iōrem"
        strAdjective(10) = s1 & "iōre" & vbNewLine & s1 & "ī"
        strAdjective(11) = s1 & "ior"

        ' The neuter singular and plural blocks are "---" instead of being built from the stem.
        strAdjective(12) = "---"
        strAdjective(13) = "---"
        strAdjective(14) = "---"
        strAdjective(15) = "---"
        strAdjective(16) = "---"
        strAdjective(17) = "---"

        strAdjective(18) = s1 & "iōrēs"
        strAdjective(19) = s1 & "iōrum"
        strAdjective(20) = s1 & "iōribus"
        strAdjective(21) = s1 & "iōrēs"
        strAdjective(22) = s1 & "iōribus"
        strAdjective(23) = s1 & "iōrēs"
        strAdjective(24) = s1 & "iōrēs"
        strAdjective(25) = s1 & "iōrum"
        strAdjective(26) = s1 & "iōribus"
        strAdjective(27) = s1 & "iōrēs"
        strAdjective(28) = s1 & "iōribus"
        strAdjective(29) = s1 & "iōrēs"
        strAdjective(30) = "---"
        strAdjective(31) = "---"
        strAdjective(32) = "---"
        strAdjective(33) = "---"
        strAdjective(34) = "---"
        strAdjective(35) = "---"
        AdjectiveComp48 = strAdjective(i)

    End Function

    Function AdjectiveSaijo48(ByVal i As Integer) As String

        Dim strAdjective(35) As String
        Dim s1 As String
        ' The stem contains a space, so every filled slot is two words: "nātū maximus", "nātū
        ' maximae". The neuter slots are "---".
        s1 = "nātū maxim"

        strAdjective(0) = s1 & "us"
        strAdjective(1) = s1 & "ī"
        strAdjective(2) = s1 & "ō"
        strAdjective(3) = s1 & "um"
        strAdjective(4) = s1 & "ō"
        strAdjective(5) = s1 & "e"

        strAdjective(6) = s1 & "a"
        strAdjective(7) = s1 & "ae"
        strAdjective(8) = s1 & "ae"
        strAdjective(9) = s1 & "am"
        strAdjective(10) = s1 & "ā"
        strAdjective(11) = s1 & "a"

        strAdjective(12) = "---"
        strAdjective(13) = "---"
        strAdjective(14) = "---"
        strAdjective(15) = "---"
        strAdjective(16) = "---"
        strAdjective(17) = "---"

        strAdjective(18) = s1 & "ī"
        strAdjective(19) = s1 & "ōrum"
        strAdjective(20) = s1 & "īs"
        strAdjective(21) = s1 & "ōs"
        strAdjective(22) = s1 & "īs"
        strAdjective(23) = s1 & "ī"

        strAdjective(24) = s1 & "ae"
        strAdjective(25) = s1 & "ārum"
        strAdjective(26) = s1 & "īs"
        strAdjective(27) = s1 & "ās"
        strAdjective(28) = s1 & "īs"
        strAdjective(29) = s1 & "ae"

        strAdjective(30) = "---"
        strAdjective(31) = "---"
        strAdjective(32) = "---"
        strAdjective(33) = "---"
        strAdjective(34) = "---"
        strAdjective(35) = "---"
        AdjectiveSaijo48 = strAdjective(i)

    End Function
    Function AdjectiveComp49(ByVal i As Integer) As String

        Dim strAdjective(35) As String
        Dim s1 As String
        ' Fixed comparative for key 49: "jūnior", "jūniōris". The neuter slots hold "---".
        s1 = "jūn"

        strAdjective(0) = s1 & "ior"
        strAdjective(1) = s1 & "iōris"
        strAdjective(2) = s1 & "iōrī"
        strAdjective(3) = s1 & "iōrem"
        strAdjective(4) = s1 & "iōre" & vbNewLine & s1 & "ī"
        strAdjective(5) = s1 & "ior"

        strAdjective(6) = s1 & "ior"
        strAdjective(7) = s1 & "iōris"
        strAdjective(8) = s1 & "iōrī"
        strAdjective(9) = s1 & "iōrem"
        strAdjective(10) = s1 & "iōre" & vbNewLine & s1 & "ī"
        strAdjective(11) = s1 & "ior"

        ' Neuter singular "---", as in AdjectiveComp48. The neuter plural at slots 30–35 is
        ' handled the same way.
        strAdjective(12) = "---"
        strAdjective(13) = "---"
        strAdjective(14) = "---"
        strAdjective(15) = "---"
        strAdjective(16) = "---"
        strAdjective(17) = "---"

        strAdjective(18) = s1 & "iōrēs"
        strAdjective(19) = s1 & "iōrum"
        strAdjective(20) = s1 & "iōribus"
        strAdjective(21) = s1 & "iōrēs"
        strAdjective(22) = s1 & "iōribus"
        strAdjective(23) = s1 & "iōrēs"
        strAdjective(24) = s1 & "iōrēs"
        strAdjective(25) = s1 & "iōrum"
        strAdjective(26) = s1 & "iōribus"
        strAdjective(27) = s1 & "iōrēs"
        strAdjective(28) = s1 & "iōribus"
        strAdjective(29) = s1 & "iōrēs"
        strAdjective(30) = "---"
        strAdjective(31) = "---"
        strAdjective(32) = "---"
        strAdjective(33) = "---"
        strAdjective(34) = "---"
        strAdjective(35) = "---"
        AdjectiveComp49 = strAdjective(i)

    End Function


    Function AdjectiveSaijo49(ByVal i As Integer) As String

        Dim strAdjective(35) As String
        Dim s1 As String
        ' Two-word fixed superlative for key 49: "nātū minimus", "nātū minima". The neuter slots
        ' are "---".
        s1 = "nātū minim"

        strAdjective(0) = s1 & "us"
        strAdjective(1) = s1 & "ī"
        strAdjective(2) = s1 & "ō"
        strAdjective(3) = s1 & "um"
        strAdjective(4) = s1 & "ō"
        strAdjective(5) = s1 & "e"

        strAdjective(6) = s1 & "a"
        strAdjective(7) = s1 & "ae"
        strAdjective(8) = s1 & "ae"
        strAdjective(9) = s1 & "am"
        strAdjective(10) = s1 & "ā"
        strAdjective(11) = s1 & "a"

        ' The neuter blocks of this superlative are "---", so the neuter columns of rows 1 and 2
        ' both show dashes for key 49.
        strAdjective(12) = "---"
        strAdjective(13) = "---"
        strAdjective(14) = "---"
        strAdjective(15) = "---"
        strAdjective(16) = "---"
        strAdjective(17) = "---"

        strAdjective(18) = s1 & "ī"
        strAdjective(19) = s1 & "ōrum"
        strAdjective(20) = s1 & "īs"
        strAdjective(21) = s1 & "ōs"
        strAdjective(22) = s1 & "īs"
        strAdjective(23) = s1 & "ī"

        strAdjective(24) = s1 & "ae"
        strAdjective(25) = s1 & "ārum"
        strAdjective(26) = s1 & "īs"
        strAdjective(27) = s1 & "ās"
        strAdjective(28) = s1 & "īs"
        strAdjective(29) = s1 & "ae"

        strAdjective(30) = "---"
        strAdjective(31) = "---"
        strAdjective(32) = "---"
        strAdjective(33) = "---"
        strAdjective(34) = "---"
        strAdjective(35) = "---"
        AdjectiveSaijo49 = strAdjective(i)

    End Function
End Class

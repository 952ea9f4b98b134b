''' <summary>
''' The conjugation and declension classes, given the words as frmVerb and frmNounAdjective give
''' them.
''' </summary>
Public Class ConjugationTests
    ''' <summary>
    ''' Fills in the four principal parts and the deponent code the way the verb screen does, then
    ''' returns the flat form array from myres. parts must hold at least four strings, or parts(3)
    ''' throws. The tests below pass dep 0 for an ordinary verb, 1 for a deponent and 2 for a
    ''' semi-deponent.
    ''' </summary>
    Friend Shared Function Conjugate(ByVal v As Verb, ByVal dep As Integer, ByVal ParamArray parts() As String) As String()
        v.Word1 = parts(0)
        v.Word2 = parts(1)
        v.Word3 = parts(2)
        v.Word4 = parts(3)
        v.Verb_dep = dep
        Return v.myres()
    End Function

    ''' <summary>
    ''' Sets the class code in the Adjective's default indexer (slots 0 and 1) and puts the two
    ''' dictionary words into Adjective_elm. Rows 0 to 2 of the result hold the positive,
    ''' comparative and superlative, and (3, 0) holds the class label. For example, Decline(4, 1,
    ''' ...) gives the code the comment below calls 41.
    ''' </summary>
    Friend Shared Function Decline(ByVal variNo As Integer, ByVal subvariNo As Integer, ByVal w1 As String, ByVal w2 As String) As String(,)
        Dim adj As New Adjective
        adj(0) = variNo
        adj(1) = subvariNo
        adj.Adjective_elm(0) = w1
        adj.Adjective_elm(1) = w2
        Return adj.myres()
    End Function

    <Fact>
    Public Sub FirstConjugationTable()
        Dim res = Conjugate(New Verb1, 0, "laudō", "laudāre", "laudāvī", "laudātum")
        ' Indices 0, 1, 3 and 5 hold infinitives, 48 the first-person present active form and 90
        ' the first-person perfect. The verb screen's label Tags use this same numbering.
        Assert.Equal({"laudāre", "laudāvisse", "laudārī", "laudātum īrī", "laudō", "laudāvī"},
                     {res(0), res(1), res(3), res(5), res(48), res(90)})
    End Sub

    <Fact>
    Public Sub DeponentsBlankTheirActiveSlots()
        Dim deponent = Conjugate(New Verb1, 1, "hortor", "hortārī", "hortātus", "")
        ' With code 1 the active slots 0, 48 and 90 come back empty, while slots 3 and 140 keep
        ' their forms.
        Assert.Equal({"", "", "", "hortārī", "hortor"}, {deponent(0), deponent(48), deponent(90), deponent(3), deponent(140)})
        ' A semi-deponent keeps its present active and loses only the perfect active.
        Dim semi = Conjugate(New Verb2, 2, "audeō", "audēre", "ausus", "")
        Assert.Equal({"audēre", "audeō", "", ""}, {semi(0), semi(48), semi(1), semi(90)})
    End Sub

    <Fact>
    Public Sub AdjectiveClassCodeChoosesTheTables()
        Dim res = Decline(1, 0, "altus", "")
        Assert.Equal("第１・２変化形容詞     bonus, a, um 型", res(3, 0))
        ' Column 7 of the positive row holds a further form, here altae.
        Assert.Equal({"altus", "altior", "altissimus", "altae"}, {res(0, 0), res(1, 0), res(2, 0), res(0, 7)})
        ' Code 41 reads the genitive for its positive and comparative.
        res = Decline(4, 1, "dīves", "dīvitis")
        Assert.Equal({"dīves", "dīvitis", "dīvitior"}, {res(0, 0), res(0, 1), res(1, 0)})
        ' A code with no case leaves the whole table empty.
        Assert.Null(Decline(2, 0, "altus", "")(3, 0))
    End Sub

    <Fact>
    Public Sub FormsFollowTheirParallels()
        Assert.Equal("laudātō", Conjugate(New Verb1, 0, "laudō", "laudāre", "laudāvī", "laudātum")(8))
        Assert.Equal("audiissem", Conjugate(New Verb4, 0, "audiō", "audīre", "audīvī", "audītum")(79))
        Assert.Equal("capī", Conjugate(New Verb3b, 0, "capiō", "capere", "cēpī", "captum")(3))
        Assert.Equal("fēlīcissimus", Decline(3, 2, "fēlīx", "fēlīcis")(2, 0))
        Assert.Equal("dīvitissimus", Decline(4, 1, "dīves", "dīvitis")(2, 0))
        ' A "-" in the fourth part is passed through unchanged, as the verb table supplies it for
        ' verbs that lack that part.
        Assert.Equal("māvīs", Conjugate(New Verb5, 0, "mālō", "mālle", "māluī", "-")(49))
        Dim fio = Conjugate(New Verb5, 0, "fiō", "fierī", "factus sum", "-")
        Assert.Equal({"fīs", "factī sumus", "factī estis", "factus sīs", "factī erāmus", "factī erunt", "factum īrī"},
                     {fio(49), fio(96), fio(98), fio(104), fio(72), fio(124), fio(2)})
        Dim redeo = Conjugate(New Verb5, 0, "redeō", "redīre", "rediī", "reditum")
        ' Slot 126 stays empty for redeō even though the slots around it are filled.
        Assert.Equal({"redierō", "redieris", "redierint", ""}, {redeo(114), redeo(116), redeo(124), redeo(126)})
        Dim nequeo = Conjugate(New Verb6, 0, "nequeō", "nequīre", "nequīvī", "nequitum")
        Assert.Equal({"nōn quīs", "nōn queat"}, {nequeo(49), nequeo(56)})
        Dim inquam = Conjugate(New Verb6, 0, "inquam", "-", "-", "-")
        Assert.Equal({"", "īnquitō"}, {inquam(7), inquam(8)})
    End Sub
End Class

''' <summary>
''' Checks the verb screen against the conjugation classes. Every label Tag under pnlFoundation
''' indexes the array that ConjugationTests.Conjugate returns, so the screen must pass each verb's
''' parts and deponent code as Conjugate does. The tests also cover the header labels, navigation,
''' the class filters and the sentence window, each time starting a fresh menu through StartMain.
''' </summary>
Public Class VerbTests
    Private Shared Function OpenVerbScreen() As frmVerb
        StartMain().btnVerb.PerformClick()
        Return fVerb
    End Function

    ''' <summary>Each labelled slot of the verb screen's table holds the class's form for it.</summary>
    Private Shared Sub AssertTable(ByVal screen As frmVerb, ByVal expected() As String)
        Dim table = Tagged(screen.pnlFoundation, "lblWD")
        ' Without this count, a table with no matching labels would pass the loop below without
        ' checking anything.
        Assert.True(table.Count > 200)
        For Each slot In table
            Assert.Equal(expected(slot.Key), slot.Value)
        Next
    End Sub

    <Fact>
    Public Sub VerbScreenShowsTheChosenVerbAndMovesThroughTheList()
        Dim screen = OpenVerbScreen()
        Assert.Equal({"amō", "audeō", "audiō", "capiō", "fiō", "hortor", "inquam", "laudō", "mālō", "moneō", "nequeō", "regō", "sum"},
                     Items(screen.cboVerbList))
        ' An ordinary verb shows an empty lblDep.
        Assert.Equal({"amō", "amāre", "amāvī", "amātum", "愛する", "第1変化", "", "目的分詞・対格"},
                     {screen.cboVerbList.Text, screen.lblWord2.Text, screen.lblWord3.Text, screen.lblWord4.Text,
                      screen.lblMeaning.Text, screen.lblVariation.Text, screen.lblDep.Text, screen.lblWord4M.Text})
        AssertTable(screen, ConjugationTests.Conjugate(New Verb1, 0, "amō", "amāre", "amāvī", "amātum"))

        screen.btnPrevious.PerformClick()
        Assert.Equal("amō", screen.cboVerbList.Text)
        screen.btnNext.PerformClick()
        ' For the semi-deponent audeō, lblWord4M is empty and lblWord1M carries a passive label.
        Assert.Equal({"audeō", "第2変化", "半形式所相動詞", "受・直・現・１人称・単", ""},
                     {screen.cboVerbList.Text, screen.lblVariation.Text, screen.lblDep.Text, screen.lblWord1M.Text, screen.lblWord4M.Text})
        AssertTable(screen, ConjugationTests.Conjugate(New Verb2, 2, "audeō", "audēre", "ausus", ""))
        screen.cboVerbList.SelectedItem = "hortor"
        Assert.Equal({"形式所相動詞", "hortātus"}, {screen.lblDep.Text, screen.lblWord3.Text})
        screen.btnLast.PerformClick()
        screen.btnNext.PerformClick()
        Assert.Equal({"sum", "不規則動詞", "fuī"}, {screen.cboVerbList.Text, screen.lblVariation.Text, screen.lblWord3.Text})
        AssertTable(screen, ConjugationTests.Conjugate(New Verb5, 0, "sum", "esse", "fuī", "futūrus"))
        screen.btnFirst.PerformClick()
        Assert.Equal({"amō", "amāre"}, {screen.cboVerbList.Text, screen.lblWord2.Text})
    End Sub

    <Fact>
    Public Sub AnEmptyDeponentFieldShowsAnOrdinaryVerb()
        Dim screen = OpenVerbScreen()
        ' Changes the loaded row before selecting it, so the screen must read Deponent from the
        ' table at selection time and treat DBNull as code 0.
        ds.Tables("d_Verb").Select("Word1='laudō'")(0)("Deponent") = DBNull.Value
        screen.cboVerbList.SelectedItem = "laudō"
        Assert.Equal({"", "能・直・現・１人称・単"}, {screen.lblDep.Text, screen.lblWord1M.Text})
        AssertTable(screen, ConjugationTests.Conjugate(New Verb1, 0, "laudō", "laudāre", "laudāvī", "laudātum"))
    End Sub

    <Fact>
    Public Sub FilterMenuListsOneClassAtATime()
        Dim screen = OpenVerbScreen()
        ' Slot 48 holds the first principal part (for example, laudō in the first-conjugation
        ' test), so it must show the first word the filter leaves.
        AssertFilters(screen.mnuVariFilter, screen.cboVerbList, Function() Tagged(screen.pnlFoundation, "lblWD")(48),
                      New Dictionary(Of ToolStripMenuItem, String()) From {
                          {screen.No1MenuItem, {"amō", "hortor", "laudō"}}, {screen.No2MenuItem, {"audeō", "moneō"}},
                          {screen.No3MenuItem, {"regō"}}, {screen.No3bMenuItem, {"capiō"}}, {screen.No4MenuItem, {"audiō"}},
                          {screen.IregularMenuItem, {"fiō", "mālō", "sum"}}, {screen.ImperfectMenuItem, {"inquam", "nequeō"}}},
                      screen.ReleaseMenuItem, 13)
    End Sub

    <Fact>
    Public Sub ExampleSentencesOpenForAVerbWithSentences()
        Dim screen = OpenVerbScreen()
        screen.cboVerbList.SelectedItem = "amō"
        Assert.True(screen.btnSentenseDisp.Visible)
        screen.btnSentenseDisp.PerformClick()
        Dim sentences = Application.OpenForms.OfType(Of frmSentenseDisp)().Single()
        Assert.Equal("amō(愛する)の例文", sentences.Text)
        Assert.Equal({"Amō tē.", "Puella rēgem amat."},
                     sentences.dgvSentenseDisp.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(1).Value.ToString()))
        ' The status strip shows the number of sentence rows.
        Assert.Equal("2", sentences.tsslSentenseCount.Text)
        Assert.False(screen.cboVerbList.Enabled)
        Assert.False(screen.mnuVariFilter.Enabled)
        Assert.False(screen.ControlBox)

        sentences.btnClose.PerformClick()
        Assert.True(screen.cboVerbList.Enabled AndAlso screen.mnuVariFilter.Enabled AndAlso screen.ControlBox)
        screen.cboVerbList.SelectedItem = "audeō"
        ' audeō hides the button that amō showed.
        Assert.False(screen.btnSentenseDisp.Visible)
    End Sub
End Class

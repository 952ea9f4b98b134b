''' <summary>
''' Drives the noun and adjective screen through its combo boxes, navigation buttons, filter menus
''' and sentence windows. It reads the displayed forms back through the label Tags. Expected
''' adjective tables come from ConjugationTests.Decline, so the screen must pass each class code and
''' both words exactly as Decline does.
''' </summary>
Public Class NounAdjectiveTests
    Private Shared Function OpenNounAdjectiveScreen() As frmNounAdjective
        StartMain().btnNounAdjective.PerformClick()
        Return fNounAdjective
    End Function

    ''' <summary>
    ''' Tags 3 to 14 hold the twelve noun forms, so index 0 here is Tag 3. For rēx, index 7 (Tag 10)
    ''' is rēgum. A missing Tag throws KeyNotFoundException instead of yielding an empty form.
    ''' </summary>
    Private Shared Function Forms(ByVal screen As frmNounAdjective) As String()
        Dim labels = Tagged(screen.spcNounAdjective, "lblWDNoun")
        Return Enumerable.Range(3, 12).Select(Function(t) labels(t)).ToArray()
    End Function

    ''' <summary>The adjective screen's three tables, by degree and by form.</summary>
    Private Shared Function Degrees(ByVal screen As frmNounAdjective) As String(,)
        ' This has the same 4 × 36 shape as the array Decline returns, so the two can be compared
        ' whole.
        Dim res(3, 35) As String
        For Each slot In Tagged(screen.tbcAdjective, "lblWDAdj")
            ' Each Tag encodes degree and column as degree × 36 + column. For example, Tag 37 goes
            ' to (1, 1) and Tag 72 to (2, 0).
            res(slot.Key \ 36, slot.Key Mod 36) = slot.Value
        Next
        ' Row 3 carries only the class label, matching where Decline puts it.
        res(3, 0) = screen.lblAdjType.Text
        Return res
    End Function

    <Fact>
    Public Sub NounScreenShowsTheChosenNounAndMovesThroughTheList()
        Dim screen = OpenNounAdjectiveScreen()
        Assert.Equal({"dominus", "manus", "puella", "rēs", "rēx"}, Items(screen.cboNounList))
        Assert.Equal({"dominus", "dominī", "dominō", "dominum", "dominō", "domine", "dominī", "dominōrum", "dominīs", "dominōs", "dominīs", "dominī"}, Forms(screen))
        Assert.Equal({"主人", "第２変化", "男性名詞"}, {screen.lblNounMeaning.Text, screen.lblNounType.Text, screen.lblNounGender.Text})

        ' Previous on the first noun leaves the selection where it is, and Next on the last does
        ' the same; the list does not wrap.
        screen.btnPrevious.PerformClick()
        Assert.Equal("dominus", screen.cboNounList.Text)
        screen.btnNext.PerformClick()
        Assert.Equal({"manus", "manūs", "手", "第４変化", "女性名詞"},
                     {screen.cboNounList.Text, Forms(screen)(1), screen.lblNounMeaning.Text, screen.lblNounType.Text, screen.lblNounGender.Text})
        screen.btnLast.PerformClick()
        screen.btnNext.PerformClick()
        Assert.Equal({"rēx", "rēgum", "第３変化"}, {screen.cboNounList.Text, Forms(screen)(7), screen.lblNounType.Text})
        ' Setting SelectedItem alone must refresh the forms and labels, with no button press.
        screen.cboNounList.SelectedItem = "rēs"
        Assert.Equal({"rēs", "reī", "第５変化"}, {Forms(screen)(0), Forms(screen)(1), screen.lblNounType.Text})
        screen.btnFirst.PerformClick()
        Assert.Equal("dominus", Forms(screen)(0))
    End Sub

    <Fact>
    Public Sub NounFilterMenuListsOneDeclensionAtATime()
        Dim screen = OpenNounAdjectiveScreen()
        AssertFilters(screen.mnuNounフィルタ, screen.cboNounList, Function() Forms(screen)(0),
                      New Dictionary(Of ToolStripMenuItem, String()) From {
                          {screen.No1NounMenuItem, {"puella"}}, {screen.No2NounMenuItem, {"dominus"}}, {screen.No3NounMenuItem, {"rēx"}},
                          {screen.No4NounMenuItem, {"manus"}}, {screen.No5NounMenuItem, {"rēs"}}},
                      screen.ReleaseNounMenuItem, 5)
    End Sub

    <Fact>
    Public Sub AdjectiveScreenShowsTheClassTablesAndMovesThroughTheList()
        Dim screen = OpenNounAdjectiveScreen()
        Assert.Equal({"altus", "dīves", "fēlīx"}, Items(screen.cboAdjectiveList))
        ' Both sides are full tables, so every cell the screen leaves empty must also be Nothing
        ' in Decline's result.
        Assert.Equal(ConjugationTests.Decline(1, 0, "altus", ""), Degrees(screen))
        Assert.Equal("高い、深い", screen.lblAdjMeaning.Text)

        screen.btnAPevious.PerformClick()
        Assert.Equal("altus", screen.cboAdjectiveList.Text)
        screen.btnANext.PerformClick()
        ' dīves is class code 4 with subcode 1 and takes its genitive as the second word.
        Assert.Equal(ConjugationTests.Decline(4, 1, "dīves", "dīvitis"), Degrees(screen))
        screen.btnALast.PerformClick()
        screen.btnANext.PerformClick()
        Assert.Equal({"fēlīx", "幸福な"}, {screen.cboAdjectiveList.Text, screen.lblAdjMeaning.Text})
        Assert.Equal(ConjugationTests.Decline(3, 2, "fēlīx", "fēlīcis"), Degrees(screen))
        screen.btnAFirst.PerformClick()
        Assert.Equal("altus", Degrees(screen)(0, 0))
    End Sub

    <Fact>
    Public Sub AdjectiveFilterMenuListsOneClassAtATime()
        Dim screen = OpenNounAdjectiveScreen()
        ' Each adjective filter here leaves a single word, so shown() must equal that word's
        ' positive nominative at (0, 0).
        AssertFilters(screen.mnuAdjectiveフィルタ, screen.cboAdjectiveList, Function() Degrees(screen)(0, 0),
                      New Dictionary(Of ToolStripMenuItem, String()) From {
                          {screen.No12AdjectiveMenuItem, {"altus"}}, {screen.No3AdjectiveMenuItem, {"fēlīx"}}, {screen.IregAdjectiveMenuItem, {"dīves"}}},
                      screen.ReleaseAdjectiveMenuItem, 3)
    End Sub

    ''' <summary>Opens the sentence window with button, checks it, and closes it again.</summary>
    Private Shared Sub AssertSentences(ByVal screen As frmNounAdjective, ByVal button As Button, ByVal title As String, ByVal expected() As String)
        Assert.True(button.Visible)
        button.PerformClick()
        ' Single fails if the click opened no window or more than one.
        Dim window = Application.OpenForms.OfType(Of frmSentenseDisp)().Single()
        Assert.Equal(title, window.Text)
        ' Column 1 of each grid row holds the sentence text.
        Assert.Equal(expected, window.dgvSentenseDisp.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(1).Value.ToString()))
        ' While the sentence window is open, both lists, both filter menus and the control box are
        ' disabled. Closing it must re-enable them all.
        Assert.False(screen.cboNounList.Enabled OrElse screen.cboAdjectiveList.Enabled OrElse screen.ControlBox)
        Assert.False(screen.mnuNounフィルタ.Enabled OrElse screen.mnuAdjectiveフィルタ.Enabled)
        window.btnClose.PerformClick()
        Assert.True(screen.cboNounList.Enabled AndAlso screen.cboAdjectiveList.Enabled AndAlso screen.ControlBox)
        Assert.True(screen.mnuNounフィルタ.Enabled AndAlso screen.mnuAdjectiveフィルタ.Enabled)
    End Sub

    <Fact>
    Public Sub ExampleSentencesOpenForTheChosenNounAndAdjective()
        Dim screen = OpenNounAdjectiveScreen()
        ' The first noun shown on opening has no sentence button; it appears only once a noun with
        ' sentences is chosen.
        Assert.False(screen.btnSentenseNounDisp.Visible)
        screen.cboNounList.SelectedItem = "rēx"
        AssertSentences(screen, screen.btnSentenseNounDisp, "rēx(王)の例文", {"Puella rēgem amat.", "Rēx fēlīx est."})

        ' dīves is selected first so that the hidden state of the adjective button is checked
        ' before fēlīx shows it again.
        screen.cboAdjectiveList.SelectedItem = "dīves"
        Assert.False(screen.btnSentenseAdjectiveDisp.Visible)
        screen.cboAdjectiveList.SelectedItem = "fēlīx"
        AssertSentences(screen, screen.btnSentenseAdjectiveDisp, "fēlīx(幸福な)の例文",
                        {"Fēlīx quī potuit rērum cognōscere causās.", "Rēx fēlīx est."})
    End Sub
End Class

''' <summary>
''' Checks the main menu's navigation: each screen button hides the menu and shows its screen, and
''' that screen's main-panel button disposes it and brings the menu back. The exit test runs the
''' program's real Main, which returns only after its message loop ends.
''' </summary>
Public Class MainMenuTests
    <Fact>
    Public Sub VerbAndNounAdjectiveOpenTheirScreensAndMainPanelReturns()
        Dim main = StartMain()
        main.btnVerb.PerformClick()
        Assert.True(fVerb.Visible)
        Assert.False(main.Visible)
        fVerb.btnMainPanel.PerformClick()
        Assert.True(fVerb.IsDisposed)
        Assert.True(main.Visible)

        main.btnNounAdjective.PerformClick()
        Assert.True(fNounAdjective.Visible)
        Assert.False(main.Visible)
        fNounAdjective.btnMainPanel.PerformClick()
        Assert.True(fNounAdjective.IsDisposed)
        Assert.True(main.Visible)
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgram()
        CloseAll()
        ' The handler is added only after the password is answered, so Exit is clicked only once
        ' the menu is up. The Finally removes it so that no later test's idle fires it.
        Dim onIdle As EventHandler = Sub(s, e) QUALARA.My.MyProject.Forms.frmMain.btnExit.PerformClick()
        ' Exit is clicked once the menu is open, from the idle after the password is entered.
        AnswerPassword(Sub(p)
                           Enter(p, p.lblRandom.Text)
                           AddHandler Application.Idle, onIdle
                       End Sub)
        Try
            QUALARA.My.MyApplication.Main(New String() {})
        Finally
            RemoveHandler Application.Idle, onIdle
        End Try
        Assert.Empty(Application.OpenForms)
    End Sub
End Class

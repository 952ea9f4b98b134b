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
        Dim onIdle As EventHandler =
            Sub(s, e)
                Dim p = Application.OpenForms.OfType(Of frmPassword)().FirstOrDefault()
                Dim main = QUALARA.My.MyProject.Forms.frmMain
                If p IsNot Nothing AndAlso p.Visible Then
                    Enter(p, p.lblRandom.Text)
                ElseIf main.Visible AndAlso main.Enabled Then
                    main.btnExit.PerformClick()
                End If
            End Sub
        AddHandler Application.Idle, onIdle
        Try
            QUALARA.My.MyApplication.Main(New String() {})
        Finally
            RemoveHandler Application.Idle, onIdle
        End Try
        Assert.Empty(Application.OpenForms)
    End Sub
End Class

Imports System.Linq

Public Class VerbTests
    Private Shared Function OpenVerbScreen() As frmVerb
        StartMain().btnVerb.PerformClick()
        Return fVerb
    End Function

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
        Assert.Equal("2", sentences.tsslSentenseCount.Text)
        Assert.False(screen.cboVerbList.Enabled)
        Assert.False(screen.mnuVariFilter.Enabled)
        Assert.False(screen.ControlBox)

        sentences.btnClose.PerformClick()
        Assert.True(screen.cboVerbList.Enabled AndAlso screen.mnuVariFilter.Enabled AndAlso screen.ControlBox)
        screen.cboVerbList.SelectedItem = "audeō"
        Assert.False(screen.btnSentenseDisp.Visible)
    End Sub
End Class

''' <summary>
''' Shows a grid of example sentences with a row count and current-row position in the status strip,
''' and on close hands control back to whichever editing form opened it. The shared flg value picks
''' that form: 1 restores the verb screen, 2 the noun list and 3 the adjective list. Each branch
''' re-enables the controls, menus and control box the opener disabled and focuses its combo box.
''' The grid must be bound before Show, since Load counts rows only once.
''' </summary>
Public Class frmSentenseDisp
    Private Sub frmSentenseDisp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '総件数を表示
        Me.tsslSentenseCount.Text = Me.dgvSentenseDisp.Rows.Count.ToString
    End Sub

    Private Sub dgvSentenseDisp_CurrentCellChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgvSentenseDisp.CurrentCellChanged
        '現在のセル情報取得
        Dim nowRow As Integer

        ' CurrentCellAddress.Y is zero-based, hence the plus one; with no current cell it is -1
        ' and the label shows 0.
        nowRow = Me.dgvSentenseDisp.CurrentCellAddress.Y
        '現在の行を表示
        Me.tsslNowRow.Text = (nowRow + 1).ToString
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Dim ctrx, ctrx_n, ctrx_n2 As Control

        '動詞編集画面を開いている時
        If flg = 1 Then
            For Each ctrx In fVerb.pnlFoundation.Controls
                ctrx.Enabled = True
            Next
            fVerb.mnuVariFilter.Enabled = True
            fVerb.ControlBox = True
            fVerb.cboVerbList.Focus()

            '名詞編集画面を開いている時
        ElseIf flg = 2 Then
            For Each ctrx_n In fNounAdjective.spcNounAdjective.Controls
                ctrx_n.Enabled = True
            Next

            fNounAdjective.mnuNounフィルタ.Enabled = True
            fNounAdjective.mnuAdjectiveフィルタ.Enabled = True
            fNounAdjective.ControlBox = True
            fNounAdjective.cboNounList.Focus()

            '形容詞編集画面を開いている時
        ElseIf flg = 3 Then
            ' The adjective case differs from the noun case only in which combo box gets focus.
            For Each ctrx_n2 In fNounAdjective.spcNounAdjective.Controls
                ctrx_n2.Enabled = True
            Next

            fNounAdjective.mnuNounフィルタ.Enabled = True
            fNounAdjective.mnuAdjectiveフィルタ.Enabled = True
            fNounAdjective.ControlBox = True
            fNounAdjective.cboAdjectiveList.Focus()
        End If
        Me.Dispose()
        Me.Close()
    End Sub

    Private Sub btnClose_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.MouseEnter
        'フォントカラーの設定
        sender.forecolor = Color.Goldenrod
    End Sub

    Private Sub btnClose_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.MouseLeave
        'フォントカラーの設定
        sender.forecolor = Color.Black
    End Sub
End Class

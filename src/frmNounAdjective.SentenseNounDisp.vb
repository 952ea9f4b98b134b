Partial Public Class frmNounAdjective
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the sentence window on dv_SentenseNoun and locks this form's controls, filter menus
    ''' and control box until that window's close button runs its flg = 2 branch.
    ''' </summary>
    Private Sub btnSentenseNounDisp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSentenseNounDisp.Click
        Dim f As New frmSentenseDisp   '子画面インスタンスの定義
        '------------------------------------------------------------------------------------------------------
        '幅を親フォームより少し狭くする
        f.Width = Me.Width - 20
        'タイトル設定
        f.Text = Me.cboNounList.Text & "(" & Me.lblNounMeaning.Text & ")の例文"
        With f.dgvSentenseDisp
            'dataview設定
            .DataSource = dv_SentenseNoun
            'ヘッダー幅、列の設定をする
            .RowHeadersWidth = 30
            .Columns(0).Visible = False
            ' The width left after the row header and a 30-pixel margin is split two to one; a
            ' 740-wide form gives 720, leaving 660, so 440 and 220.
            .Columns(1).Width = (f.Width - .RowHeadersWidth - 30) / 3 * 2
            .Columns(2).Width = (f.Width - .RowHeadersWidth - 30) / 3
            '改行設定
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
        End With
        Dim ctrx As Control
        For Each ctrx In Me.spcNounAdjective.Controls
            ctrx.Enabled = False
        Next

        Me.mnuAdjectiveフィルタ.Enabled = False
        Me.mnuNounフィルタ.Enabled = False
        Me.ControlBox = False

        ' 2 makes the sentence window focus cboNounList when it closes.
        flg = 2 '名詞は2
        '--------------------------------------------------------------------------------------------------------
        f.Show()   '子画面の表示
    End Sub

End Class

''' <summary>
''' Gates access to the main form: typing either a fixed password or the random string shown on load
''' re-enables frmMain and closes this dialog, and only the fixed password is saved to settings;
''' quitting tears down both forms and ends the program.
''' </summary>
Public Class frmPassword

    Private Sub btnEntrance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEntrance.Click
        If txtInput.Text = "Caesar" Then
            frmMain.Enabled = True

            ''------------------------------
            'パスワード保存する
            My.Settings.Item("QUALARAPassword") = "Caesar"
            My.Settings.Save()

            Me.Close()
            Me.Dispose()
        ElseIf txtInput.Text = lblRandom.Text Then
            frmMain.Enabled = True
            Me.Close()
            Me.Dispose()
        End If
    End Sub

    Private Sub frmPassword_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim tmp As String = ""
        Dim cnt As Integer
        Dim tmp2 As Single

        Randomize()
        'ランダムな文字列を8文字作成する
        For cnt = 0 To 7
            ' Int(47 * Rnd()) yields 0 to 46, so each character code falls between 47 and 93.
            tmp2 = (Int(47 * Rnd()) + 47)
            tmp = tmp & Chr(tmp2)
        Next

        '作成した文字列をラベルに表示します
        Me.lblRandom.Text = tmp
    End Sub

    Private Sub btnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuit.Click
        frmMain.Dispose()
        frmMain.Close()
        Me.Close()
        Me.Dispose()
        End
    End Sub

End Class

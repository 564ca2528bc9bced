''' <summary>
''' 画面から設定できない値の設定: 起動時の自動ダウンロード (Setting12) と、転送する購入候補の
''' パターン (defvotetype: 1 セット、2 ストレート、3 ボックス)。
''' </summary>
Public Class Setting

    Private Sub Setting_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        chkDownload.Checked = My.Settings.Setting12
        rbStraight.Checked = My.Settings.defvotetype = 2
        rbBox.Checked = My.Settings.defvotetype = 3
        ' Any stored value other than 2 or 3 shows as Set.
        rbSet.Checked = Not rbStraight.Checked And Not rbBox.Checked
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        My.Settings.Setting12 = chkDownload.Checked
        ' Writes 1 for Set, so a stored value outside 1 to 3 becomes 1 once OK is pressed.
        My.Settings.defvotetype = If(rbStraight.Checked, 2, If(rbBox.Checked, 3, 1))
        ' Without Save the change lasts only for this run.
        My.Settings.Save()
    End Sub
End Class

''' <summary>
''' 試用起動の問い合わせ。試用期間内 (rbTest True) は登録 (OK) か試用の継続 (Cancel)、
''' 試用期間の終了後 (rbTest False) は登録 (Ignore) か終了 (Abort) だけを選べる。
''' </summary>
Public Class TestLaunch
    Public RemainDays As Integer
    Public rbTest As Boolean

    Private Sub TestLaunch_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If rbTest Then
            lblMessage.Text = "試用期間の残りは " & RemainDays & " 日です。" & vbCrLf & "ライセンス登録を行いますか？"
            btnRegist.DialogResult = DialogResult.OK
            btnOther.Text = "試用を続ける"
            btnOther.DialogResult = DialogResult.Cancel
        Else
            lblMessage.Text = "試用期間が終了しました。" & vbCrLf & "続けて使うにはライセンス登録を行ってください。"
            btnRegist.DialogResult = DialogResult.Ignore
            btnOther.Text = "終了"
            btnOther.DialogResult = DialogResult.Abort
        End If
    End Sub

    Private Sub TestLaunch_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' After the trial, any way of closing other than registration quits.
        If Not rbTest And Me.DialogResult <> DialogResult.Ignore Then
            Me.DialogResult = DialogResult.Abort
        End If
    End Sub
End Class

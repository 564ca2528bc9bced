''' <summary>
''' バージョンと、試用期間の残り日数 (timeRemain) または登録ユーザとライセンスキーを表示する。
''' </summary>
Public Class Version
    Public timeRemain As Integer
    Public Lisence As Boolean
    Public LisenceUser As String = ""
    Public LisenceKey As String = ""

    ' A dialog closed with a DialogResult is only hidden, so the text is made each time it shows.
    Private Sub Version_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        lblVersion.Text = "Gotcha! Numbers4  Ver." & Application.ProductVersion
        If Lisence Then
            lblLisence.Text = "登録ユーザ : " & LisenceUser & vbCrLf & "ライセンスキー : " & LisenceKey
        Else
            lblLisence.Text = "試用版　残り " & timeRemain & " 日"
        End If
    End Sub
End Class

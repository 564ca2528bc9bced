<Collection("forms")>
Public Class CheckTests
    Implements IClassFixture(Of TestData)

    <Fact>
    Public Sub KeysEnterDigitsAndFListsTheWins()
        Using frm As New Check()
            frm.Show()
            frm.Btn7.PerformClick() : frm.Btn7.PerformClick() : frm.Btn8.PerformClick() : frm.Btn3.PerformClick()
            frm.Button3.PerformClick()
            Assert.Contains("ストレート当選", frm.TextBox7.Text)
            Assert.Contains(" 1", frm.TextBox7.Text)
        End Using
    End Sub
End Class

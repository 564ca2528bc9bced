<Collection("forms")>
Public Class AnalyTests
    Implements IClassFixture(Of TestData)

    Private Shared Function Counted(ByVal frm As N4_Analy.N4Analy) As Integer
        ' DataGridView1 holds a heading row, the seven sum bands, and blank rows.
        Return Enumerable.Range(1, 7).Sum(Function(i) CInt(frm.DataGridView1(1, i).Value))
    End Function

    <Fact>
    Public Sub OpensOnTheLastHundredDrawsAndRecomputesForPeriodEndAndWeekday()
        Using boxes As New MessageBoxes(), frm As New N4_Analy.N4Analy()
            frm.Show()
            Assert.Equal("1001", frm.tbx_sttimes.Text)
            For Each grid In {frm.DataGridView1, frm.DataGridView2, frm.DataGridView3, frm.DataGridView4, frm.DataGridView5, frm.DataGridView6, frm.DataGridView7, frm.DataGridView8, frm.DataGridView9, frm.DataGridView10, frm.DataGridView11}
                Assert.True(grid.Rows.Count > 1, grid.Name)
            Next
            Assert.Equal(100, Counted(frm))

            frm.tbx_kikan.Text = "50"
            PressKey(frm.tbx_kikan, Keys.D0)
            PressKey(frm.tbx_kikan, Keys.Enter)
            Assert.Equal("1051", frm.tbx_sttimes.Text)
            Assert.Equal(50, Counted(frm))

            ' Enter goes through the key messages, so the end typed stays selected for the buttons.
            frm.ComboBox2.Text = "1060"
            frm.ComboBox2.Focus()
            SendKeys.SendWait("{ENTER}")
            Application.DoEvents()
            Assert.Equal("1011", frm.tbx_sttimes.Text)
            Assert.Equal(50, Counted(frm))

            ' Draws run Monday to Friday, so 50 draws hold 10 Mondays.
            frm.Button5.PerformClick()
            Assert.Equal(10, Counted(frm))

            ' An end past the latest draw takes the latest; an emptied period keeps the start.
            frm.ComboBox2.Text = "2000"
            PressKey(frm.ComboBox2, Keys.Enter)
            Assert.Equal({"1100", "1051"}, {CStr(frm.ComboBox2.SelectedItem), frm.tbx_sttimes.Text})
            frm.tbx_kikan.Text = ""
            frm.ComboBox2.SelectedIndex = 50
            Assert.Equal("1051", frm.tbx_sttimes.Text)

            ' Below 1000, or no number, has no draw in the list.
            For Each typed In {"999", "abc"}
                frm.ComboBox2.Text = typed
                PressKey(frm.ComboBox2, Keys.Enter)
            Next
            Application.DoEvents()
            Assert.Equal(2, boxes.Texts.Where(Function(t) t = "１０００回以上の指定をしてください").Count())
        End Using
    End Sub
End Class

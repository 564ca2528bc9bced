Imports FENVEVO
Imports N4_Data.ExeLisence

''' <summary>
''' Classes in the forms collection run one after another, since they share the registry record and
''' the open forms.
''' </summary>
<Collection("forms")>
Public Class LicenceTests
    Implements IClassFixture(Of LicenceRecord)
    Private ReadOnly record As LicenceRecord

    ''' <summary>
    ''' xUnit builds the class once per test with the same fixture, so the reset here gives every
    ''' test an empty record.
    ''' </summary>
    Public Sub New(ByVal record As LicenceRecord)
        Me.record = record
        record.Reset()
    End Sub

    <Fact>
    Public Sub TrialCountsDaysFromTheFirstStartAndEndsAfterFourteen()
        Assert.Equal(0S, Entry.checkLicense())
        ' Dates are stored as yyyy-MM-dd text; fourteen days back still yields 14, fifteen days
        ' back yields 98.
        record.SetValue("FirstLaunch", Today.AddDays(-14).ToString("yyyy-MM-dd"))
        Assert.Equal(14S, Entry.checkLicense())
        record.SetValue("FirstLaunch", Today.AddDays(-15).ToString("yyyy-MM-dd"))
        Assert.Equal(98S, Entry.checkLicense())
        ' A first start in the future (a clock set back) does not renew the trial.
        record.SetValue("FirstLaunch", Today.AddDays(1).ToString("yyyy-MM-dd"))
        Assert.Equal(98S, Entry.checkLicense())
    End Sub

    <Fact>
    Public Sub StoredLicenceIsReadBackAndABrokenOneIsRefused()
        Entry.registLisenceKey("山田,a@b.jp,KEY-1")
        Assert.Equal(99S, Entry.checkLicense())
        Assert.Equal({"山田", "a@b.jp", "KEY-1"}, Entry.getRegistryValue())
        Assert.False(Entry.CheckWhereLisence())
        Entry.RegistWhereLisence(True)
        Assert.True(Entry.CheckWhereLisence())
        record.SetValue("Lisence", "broken")
        ' A value that registLisenceKey did not write is refused with -99 and blanks all three
        ' fields.
        Assert.Equal(-99S, Entry.checkLicense())
        Assert.Equal({"", "", ""}, Entry.getRegistryValue())
    End Sub

    <Fact>
    Public Sub TrialOverDialogOffersOnlyRegistrationOrQuitting()
        For Each choice In {"register", "quit", "close"}
            ' With rbTest False the dialog shows the trial-over text asserted below.
            Using dlg As New TestLaunch With {.rbTest = False}
                ' The answer is armed before ShowDialog, which blocks; its timer ticks inside the
                ' modal loop.
                WhenShown(Of TestLaunch)(Sub(f)
                                             If choice = "register" Then f.btnRegist.PerformClick()
                                             If choice = "quit" Then f.btnOther.PerformClick()
                                             If choice = "close" Then f.Close()
                                         End Sub)
                Dim result As DialogResult = dlg.ShowDialog()
                ' Only registering yields Ignore; quitting and closing the window both give Abort.
                Assert.Equal(If(choice = "register", DialogResult.Ignore, DialogResult.Abort), result)
                Assert.Contains("試用期間が終了しました", dlg.lblMessage.Text)
            End Using
        Next
    End Sub
End Class

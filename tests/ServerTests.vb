Imports FENVEVO

''' <summary>
''' Registration and download against the licence and results server stand-in on this machine.
''' </summary>
<Collection("forms")>
Public Class ServerTests
    Implements IClassFixture(Of TestData), IClassFixture(Of LicenceRecord)
    ''' <summary>
    ''' One fixed port serves both settings URLs below and every ServerStub server started here.
    ''' </summary>
    Private Const Port As Integer = 18091
    Private ReadOnly data As TestData

    ''' <summary>
    ''' data is not read; taking the fixture gives this class its own databases.
    ''' </summary>
    Public Sub New(ByVal data As TestData, ByVal record As LicenceRecord)
        Me.data = data
        record.Reset()
        ' The user and key that a start read from a stored licence belong to that start.
        N4Main.UserName = ""
        N4Main.UserEMail = ""
        N4Main.UserLisenceKey = ""
        ChDir(AppDomain.CurrentDomain.BaseDirectory)
        ' Both servers are pointed at the local ServerStub on Port.
        FENVEVO.My.MySettings.Default("LisenceServerUrl") = "http://127.0.0.1:" & Port & "/cgi/Lisence/exelisence.cgi"
        FENVEVO.My.MySettings.Default("ResultsServerUrl") = "http://127.0.0.1:" & Port & "/numbers4/results"
    End Sub

    ''' <summary>
    ''' Runs body with the stand-in server up and returns what the server logged.
    ''' </summary>
    Private Shared Function ServerLog(ByVal body As Action) As String
        ' The stub serves the draws in results.txt from the test's output folder.
        Dim server As New ServerStub.Server(Port, IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "results.txt"))
        Dim log As New IO.StringWriter()
        Dim console0 = Console.Out
        ' Console output is redirected into log while body runs, which is how the server's log is
        ' read; the original writer is restored before the server stops.
        Console.SetOut(log)
        Try
            body()
        Finally
            Console.SetOut(console0)
            server.Stop()
        End Try
        Return log.ToString()
    End Function

    <Fact>
    Public Sub RegistrationAsksForEveryFieldAndStaysInTrialWhenRefused()
        Dim log As String = ServerLog(
            Sub()
                Using boxes As New MessageBoxes(), main As N4Main = MainTests.StartMain()
                    Dim stillOpen As Boolean
                    ' The first OK comes with only a name, so the dialog must stay open with the
                    ' blank-field message; the second OK has every field.
                    WhenShown(Of N4Regist)(Sub(f)
                                               f.tbxName.Text = "山田"
                                               f.OK_Button.PerformClick()
                                               stillOpen = f.Visible
                                               f.tbxEmail.Text = "a@b.jp"
                                               f.tbxLisenceKey.Text = "KEY-1"
                                               f.OK_Button.PerformClick()
                                           End Sub)
                    ' The dialog is modal, so the armed answer runs while PerformClick waits.
                    main.tsmRegistLisence.PerformClick()
                    Application.DoEvents()
                    Assert.True(stillOpen)
                    Assert.Contains(boxes.Texts, Function(t) t.StartsWith("空欄が有るようです"))
                    Assert.True(main.tsmRegistLisence.Enabled)
                    Assert.False(main.tsmLisenceTransfer.Enabled)
                    ' After the refusal the record is still that of a first start.
                    Assert.Equal(0S, N4_Data.ExeLisence.Entry.checkLicense())
                End Using
            End Sub)
        ' The check request reached the stub.
        Assert.Contains("mode=chk", log)
    End Sub

    <Fact>
    Public Sub StoredLicenceIsShownAndSentForTransfer()
        ' The test's own stored record; the stand-in still refuses the transfer.
        N4_Data.ExeLisence.Entry.registLisenceKey("山田,a@b.jp,KEY-1")
        N4_Data.ExeLisence.Entry.RegistWhereLisence(True)
        Dim log As String = ServerLog(
            Sub()
                ' N4Main is created directly, without arming an answer for the trial dialog.
                Using boxes As New MessageBoxes(), main As New N4Main()
                    main.Show()
                    Assert.Equal("登録ユーザ : 山田" & vbCrLf & "ライセンスキー : KEY-1", MainTests.VersionText(main))
                    WhenShown(Of RegistTransfer)(Sub(f) f.OK_Button.PerformClick())
                    main.tsmLisenceTransfer.PerformClick()
                    Assert.True(main.Visible)
                End Using
            End Sub)
        ' The transfer request carries the stored key.
        Assert.Contains("key2=KEY-1", log)
    End Sub

    <Fact>
    Public Sub DownloadStoresTheNewDrawsAndSaysWhenThereIsNothingOrNoServer()
        Using boxes As New MessageBoxes()
            ' No server: the message, and nothing changes.
            Using main As N4Main = MainTests.StartMain()
                ' No stub server is up yet on Port.
                main.自動ダウンロードToolStripMenuItem.PerformClick()
                Application.DoEvents()
                Assert.Contains("抽選結果のサーバに接続できませんでした", boxes.Texts)
                Assert.Equal("1100", main.tstbxSearchEnd.Text)
            End Using

            Dim server As New ServerStub.Server(Port, IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "results.txt"))
            Try
                ' The menu stores the new draws, refills and searches up to the new last draw.
                Using main As N4Main = MainTests.StartMain()
                    main.自動ダウンロードToolStripMenuItem.PerformClick()
                    Application.DoEvents()
                    ' The draws from results.txt run up to 1110 and include 1101, so the search
                    ' end moves to 1110.
                    Assert.Equal("1110", main.tstbxSearchEnd.Text)
                    Assert.Equal(1110, CInt(main.dgvResult(0, 0).Value))
                    ' SUM and ODD of a downloaded draw are filled in when it is stored.
                    Assert.Equal(20, main.Numbers4DataSet.numbers4.FindByTIMES(1101).SUM)
                    Assert.Equal(2, main.Numbers4DataSet.numbers4.FindByTIMES(1101).ODD)
                    ' A second download finds nothing newer than 1110.
                    main.自動ダウンロードToolStripMenuItem.PerformClick()
                    Application.DoEvents()
                    Assert.Contains("新しい抽選結果はありません", boxes.Texts)
                End Using

                ' 設定 turns on the download at start, and the start shows the new draws.
                IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Numbers4.db"), IO.Path.Combine(data.Folder, "Numbers4.db"), True)
                Using main As N4Main = MainTests.StartMain()
                    WhenShown(Of Setting)(Sub(f)
                                              ' chkDownload is the 設定 box that turns the start-up
                                              ' download on.
                                              f.chkDownload.Checked = True
                                              f.OK_Button.PerformClick()
                                          End Sub)
                    main.TSMIlatest_load.PerformClick()
                End Using
                Using main As N4Main = MainTests.StartMain()
                    ' This start downloaded again and ends at 1110.
                    Assert.Equal("1110", main.tstbxSearchEnd.Text)
                End Using
            Finally
                ' 設定 saved it on; the next run of the tests must start without a download.
                FENVEVO.My.MySettings.Default.Setting12 = False
                FENVEVO.My.MySettings.Default.Save()
                ' The stub is stopped last, after the settings are saved.
                server.Stop()
            End Try
        End Using
    End Sub
End Class

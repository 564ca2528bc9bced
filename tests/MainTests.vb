Imports FENVEVO

<Collection("forms")>
Public Class MainTests
    Implements IClassFixture(Of TestData), IClassFixture(Of LicenceRecord)
    Private ReadOnly record As LicenceRecord

    ''' <summary>
    ''' data is not read; the TestData fixture has already pointed DataDirectory at this class's
    ''' copies of the databases.
    ''' </summary>
    Public Sub New(ByVal data As TestData, ByVal record As LicenceRecord)
        Me.record = record
        record.Reset()
        ' The program starts in its own folder, where it finds FENVEVO.EXE.config.
        ChDir(AppDomain.CurrentDomain.BaseDirectory)
    End Sub

    ''' <summary>
    ''' Starts the main window as a first start does: the trial dialog is answered with 試用を続ける.
    ''' </summary>
    Friend Shared Function StartMain(Optional ByRef trialText As String = Nothing) As N4Main
        ' A lambda cannot use a ByRef parameter, so the label text goes through this local and is
        ' copied out after Show.
        Dim text As String = Nothing
        ' Armed before the window is created, because the trial dialog comes up modally while main
        ' starts and would otherwise block the test.
        WhenShown(Of TestLaunch)(Sub(f)
                                     text = f.lblMessage.Text
                                     f.btnOther.PerformClick()
                                 End Sub)
        Dim main As New N4Main()
        main.Show()
        trialText = text
        Return main
    End Function

    ''' <summary>
    ''' What バージョン情報 shows of the licence.
    ''' </summary>
    Friend Shared Function VersionText(ByVal main As N4Main) As String
        Dim shown As String = Nothing
        ' The Version dialog is modal, so its label is read and the dialog closed from the timer
        ' while PerformClick waits.
        WhenShown(Of FENVEVO.Version)(Sub(f)
                                          shown = f.lblLisence.Text
                                          f.Close()
                                      End Sub)
        main.tsmVersionInfo.PerformClick()
        Return shown
    End Function

    Private Shared Sub Search(ByVal main As N4Main, ByVal last As String)
        main.tstbxSearchEnd.Text = last
        ' A digit key and then Enter are raised as typing would send them; raising the events does
        ' not change the text set above.
        PressKey(main.tstbxSearchEnd.Control, Keys.D0)
        PressKey(main.tstbxSearchEnd.Control, Keys.Enter)
    End Sub

    <Fact>
    Public Sub StartsInTrialWithTheFirstSearchDone()
        Dim trial As String = Nothing
        Using main As N4Main = StartMain(trial)
            Assert.Contains("14 日", trial)
            Assert.True(main.tsmRegistLisence.Enabled)
            Assert.False(main.tsmLisenceTransfer.Enabled)
            ' A first start searches back from the last stored draw, 1100, with a step of 100, so
            ' 100 rows come up with 1100 first.
            Assert.Equal("1100", main.tstbxSearchEnd.Text)
            Assert.Equal(100, main.dgvResult.Rows.Count)
            Assert.Equal(1100, CInt(main.dgvResult(0, 0).Value))
            Assert.Equal(100, main.dgvAnaly.Rows.Count)
            Assert.Equal(10, main.dgvRank.Rows.Count)
            Assert.Equal(10, main.dgvRankFrq.Rows.Count)
            Assert.Equal(50, main.dgvGroupPair.Rows.Count)
            Assert.True(main.dgvRankPair.Rows.Count > 0)
            Assert.Contains(main.gbPrimaryNum.Controls.Cast(Of Control)(), Function(r) r.BackColor = Color.LimeGreen)

            ' With no FirstLaunch stored, the full 14 days remain.
            Assert.Equal("試用版　残り 14 日", VersionText(main))
        End Using
    End Sub

    ''' <summary>
    ''' Starts as from the program's folder, where FENVEVO.EXE.config is, with the settings read anew.
    ''' </summary>
    Private Shared Function StartAgain(Optional ByRef trialText As String = Nothing) As N4Main
        ' The program reads FENVEVO.EXE.config by that name, which a case-sensitive file system
        ' does not match to the built FENVEVO.exe.config; Reload then drops settings held from
        ' earlier starts.
        IO.File.Copy("FENVEVO.exe.config", "FENVEVO.EXE.config", True)
        FENVEVO.My.MySettings.Default.Reload()
        Return StartMain(trialText)
    End Function

    <Fact>
    Public Sub SettingsOkKeepsTheOtherSettingsAndTheNextStartDaysLeftAreItsOwn()
        Try
            ' A first start's settings, 設定's OK, then a close that does not save: the next start
            ' reads every setting.
            For Each config In IO.Directory.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "user.config", IO.SearchOption.AllDirectories).Where(Function(f) f.Contains("N4Tests"))
                IO.File.Delete(config)
            Next
            Using main As N4Main = StartAgain()
                WhenShown(Of Setting)(Sub(f) f.OK_Button.PerformClick())
                ' TSMIlatest_load opens 設定, where the armed answer presses OK.
                main.TSMIlatest_load.PerformClick()
            End Using
            ' Five days back leaves 14 - 5 = 9 days for the next start.
            record.SetValue("FirstLaunch", Today.AddDays(-5).ToString("yyyy-MM-dd"))
            Dim trial As String = Nothing
            Using again As N4Main = StartAgain(trial)
                Assert.Equal("100", again.tstbxSearchStep.Text)
                Assert.Contains("9 日", trial)
                Assert.Equal("試用版　残り 9 日", VersionText(again))
            End Using
        Finally
            ' The copy is removed even on failure, so later tests see only the built file name.
            IO.File.Delete("FENVEVO.EXE.config")
        End Try
    End Sub

    <Fact>
    Public Sub SearchTakesAnotherEndAndStepAndRefusesAWrongRange()
        Using boxes As New MessageBoxes(), main As N4Main = StartMain()
            ' With end 1050 and the step of 100 the range is 951 to 1050, and the label names the
            ' following draw, 1051.
            Search(main, "1050")
            Assert.StartsWith("1051 回　当選番号 ", main.ToolStripLabel5.Text)
            Assert.Equal("951", main.ToolStripTextBox2.Text)
            Assert.Equal(1050, CInt(main.dgvResult(0, 0).Value))
            Assert.True(main.btn_touchack.Enabled)

            main.tstbxSearchStep.Text = "30"
            ' A step pasted with the mouse leaves the start: the averages are over the draws shown.
            main.ToolStripButton1.PerformClick()
            ' The expected average comes straight from the data set over the same 100 draws; CInt
            ' rounds it to the nearest integer, halves to even.
            Dim sums = main.Numbers4DataSet.numbers4.Where(Function(r) r.TIMES >= 951 And r.TIMES <= 1050).Select(Function(r) r.NUM1 + r.NUM2 + r.NUM3 + r.NUM4)
            Assert.Equal("平均:" & CInt(sums.Average()), main.lblAVGSum.Text)
            PressKey(main.tstbxSearchStep.Control, Keys.D0)
            ' S is sent through ProcessDialogKey as a form shortcut would be; after it the grid
            ' holds 30 rows.
            DialogKey(main, Keys.S)
            Assert.Equal(30, main.dgvResult.Rows.Count)

            main.tstbxSearchStep.Text = "2000"
            main.ToolStripButton1.PerformClick()
            Application.DoEvents()
            ' The MessageBoxes timer has answered the box and kept its text.
            Assert.Contains("指定された検索期間が正しくありません", boxes.Texts)
            Assert.Equal(30, main.dgvResult.Rows.Count)

            ' A step over half the end moves the end past the last draw, where it is kept. Draws
            ' 501 to 1100 have too few draws before them, so that search is refused; the next runs.
            main.tstbxSearchEnd.Text = "1100"
            For Each stepText In {"600", "100"}
                main.tstbxSearchStep.Text = stepText
                PressKey(main.tstbxSearchStep.Control, Keys.D0)
                PressKey(main.tstbxSearchStep.Control, Keys.Enter)
                Application.DoEvents()
            Next
            ' One text comes from the step of 2000 and one from 600; the step of 100 adds none.
            Assert.Equal(2, boxes.Texts.Count)
            ' The end stays 1100 and 100 rows show, from the search with step 100.
            Assert.Equal("1100", main.tstbxSearchEnd.Text)
            Assert.Equal(100, main.dgvResult.Rows.Count)

            ' The grids repaint while the step box is emptied for a new step.
            main.tstbxSearchStep.Text = ""
            ' PaintErrors catches what painting raises through Application.ThreadException, so an
            ' empty list means both grids painted while the step box was empty.
            Assert.Empty(PaintErrors(main.dgvRank, main.dgvGroupPair))
        End Using
    End Sub

    <Fact>
    Public Sub SelectingAResultShowsItsDatePrizesAndHistory()
        Using main As N4Main = StartMain()
            ' Rows run newest first from 1100, so row index 2 is draw 1098.
            main.dgvResult.CurrentCell = main.dgvResult(0, 2)
            Dim row = main.Numbers4DataSet.numbers4.FindByTIMES(1098)
            Assert.Equal(row._DATE.ToString("yyyy年 M月 d日"), main.tbxLotDate.Text)
            Assert.Equal(row.MONEY_STRA.ToString("#,###,##0円"), main.TextBox12.Text)
            Assert.Equal(row.NUM_SBOX.ToString("##0本"), main.TextBox17.Text)
            ' The history text begins with one straight win and names draw 1098.
            Assert.StartsWith("ストレート当選" & vbTab & " 1回", main.TextBox8.Text)
            Assert.Contains(" 1098", main.TextBox8.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ForecastFillsTheCandidatesWithinTheFiltersAndCanBeAborted()
        Using main As N4Main = StartMain()
            main.tbx_Sum.Text = "20"
            main.RadioButton7.Checked = True
            DialogKey(main, Keys.E)
            ' With these filters the forecast yields five candidates.
            Assert.Equal(5, main.dgvForecast.Rows.Count)
            For Each row As DataGridViewRow In main.dgvForecast.Rows
                ' Cells 2 to 5 hold the four digits and cell 6 their sum, which must keep within
                ' the limit of 20.
                Assert.True(CInt(row.Cells(6).Value) <= 20)
                Assert.Equal(CInt(row.Cells(2).Value) + CInt(row.Cells(3).Value) + CInt(row.Cells(4).Value) + CInt(row.Cells(5).Value), CInt(row.Cells(6).Value))
            Next

            ' No digit sum is below 0, so nothing passes until the wait dialog is aborted.
            main.tbx_Sum.Text = "-1"
            ' WhenShown returns a counter; aborted() reads how often the wait dialog was answered.
            Dim aborted = WhenShown(Of N4waitdialog)(Sub(f) f.btnAbort.PerformClick())
            main.Button4.PerformClick()
            Assert.Equal(1, aborted())
            Assert.Equal(0, main.dgvForecast.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub CheckMarksTheCandidatesAgainstTheNextDraw()
        Using main As N4Main = StartMain()
            Search(main, "1050")
            DialogKey(main, Keys.E)
            DialogKey(main, Keys.C)
            ' The forecast made after searching up to 1050 is marked against draw 1051.
            Dim drawn As String = main.Numbers4DataSet.numbers4.FindByTIMES(1051).NUMBER
            For Each row As DataGridViewRow In main.dgvForecast.Rows
                Dim number As String = String.Concat(Enumerable.Range(2, 4).Select(Function(i) CStr(row.Cells(i).Value)))
                ' S for the exact number, B for the same digits in another order, × otherwise; for
                ' drawn 1234, candidate 4321 gives B.
                Dim expected As String = If(number = drawn, "S", If(String.Concat(number.OrderBy(Function(c) c)) = String.Concat(drawn.OrderBy(Function(c) c)), "B", "×"))
                Assert.Equal(expected, CStr(row.Cells(0).Value))
                Dim left As List(Of Char) = drawn.ToList()
                For i = 2 To 5
                    ' Remove takes out one matching digit and reports whether one was left, so
                    ' each drawn digit turns only one cell red: against drawn 1123, candidate 1 1
                    ' 1 5 reddens the first two 1s only.
                    Dim hit As Boolean = left.Remove(CStr(row.Cells(i).Value)(0))
                    Assert.Equal(hit, row.Cells(i).Style.BackColor = Color.Red)
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub TransferSendsTheSelectedCandidatesToThePurchaseRecord()
        Using main As N4Main = StartMain()
            DialogKey(main, Keys.E)
            main.dgvForecast.Rows(0).Selected = True
            main.dgvForecast.Rows(1).Selected = True
            main.dgvForecast.CurrentCell = main.dgvForecast(2, 1)
            ' OnCellMouseClick is protected, so it is invoked through reflection to raise a left
            ' click on cell (2, 1) as the mouse would.
            main.dgvForecast.GetType().GetMethod("OnCellMouseClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(main.dgvForecast, {New DataGridViewCellMouseEventArgs(2, 1, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))})
            Assert.True(main.btn_ktrans.Enabled)
            ' Row 0 is selected again before the transfer; the purchase record must list rows 0
            ' and 1.
            main.dgvForecast.Rows(0).Selected = True
            main.btn_ktrans.PerformClick()
            Assert.Equal("済", CStr(main.dgvForecast(1, 0).Value))

            Dim listed As String() = Nothing
            WhenShown(Of N4_Data.Buyloto)(Sub(f)
                                              listed = f.N4KounyuDataSet.kounyu.Select(Function(r) r.購入回数 & ":" & r.NUM & ":" & r.購入パターン).ToArray()
                                              f.btn_close.PerformClick()
                                          End Sub)
            main.TSMIbuy_record.PerformClick()
            Assert.True(main.Enabled)
            ' Candidates are bought for the draw after 1100, 1101, each as a セット, with its number
            ' built from cells 2 to 5.
            Dim expected = {0, 1}.Select(Function(i) "1101:" & String.Concat(Enumerable.Range(2, 4).Select(Function(c) CStr(main.dgvForecast(c, i).Value))) & ":セット")
            ' Sorting both sides makes the comparison independent of record order.
            Assert.Equal(expected.OrderBy(Function(s) s), listed.OrderBy(Function(s) s))
        End Using
    End Sub

    Private Shared Sub ClickRow(ByVal grid As DataGridView, ByVal row As Integer)
        grid.CurrentCell = grid(0, row)
        grid.GetType().GetMethod("OnCellMouseClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(grid, {New DataGridViewCellMouseEventArgs(0, row, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))})
    End Sub

    ''' <summary>
    ''' Exactly the candidate digits of the ranks named (letters A to J) are OrangeRed.
    ''' </summary>
    Private Shared Sub AssertColoured(ByVal main As N4Main, ByVal ranks As String)
        ' Letters index rows of dgvRank, A being row 0 and J row 9, and column 0 of that row gives
        ' the digit; ranks "AC" takes the digits of rows 0 and 2.
        Dim digits = ranks.Select(Function(r) CInt(main.dgvRank(0, "ABCDEFGHIJ".IndexOf(r)).Value)).ToList()
        For Each row As DataGridViewRow In main.dgvForecast.Rows
            For i = 2 To 5
                ' A cell must be OrangeRed exactly when its digit is one of them, so colour left
                ' over from an earlier click fails too.
                Assert.Equal(digits.Contains(CInt(row.Cells(i).Value)), row.Cells(i).Style.ForeColor = Color.OrangeRed)
            Next
        Next
    End Sub

    <Fact>
    Public Sub RankGridsColourTheMatchingCandidateDigits()
        Using main As N4Main = StartMain()
            DialogKey(main, Keys.E)
            ' A rank-frequency row whose digit is listed, and a pair without that rank.
            Dim listed = main.dgvForecast.Rows.Cast(Of DataGridViewRow).SelectMany(Function(r) Enumerable.Range(2, 4).Select(Function(i) CInt(r.Cells(i).Value))).ToList()
            ' The first frequency row whose rank letter maps to a digit among the candidates, so
            ' clicking it must colour something.
            Dim frq As Integer = Enumerable.Range(0, 10).First(Function(r) listed.Contains(CInt(main.dgvRank(0, "ABCDEFGHIJ".IndexOf(CStr(main.dgvRankFrq(0, r).Value))).Value)))
            ' A pair row that lacks that letter, so its colouring need not include the frequency
            ' row's digit.
            Dim pair As Integer = Enumerable.Range(0, main.dgvRankPair.Rows.Count).First(Function(r) Not CStr(main.dgvRankPair(0, r).Value).Contains(CStr(main.dgvRankFrq(0, frq).Value)))
            ' A click on one grid colours its own row only, after a click on the other, both ways.
            For Each click In {(main.dgvRankPair, pair), (main.dgvRankFrq, frq), (main.dgvRankPair, pair)}
                ClickRow(click.Item1, click.Item2)
                ' The clicked row's text is the rank letters it names.
                AssertColoured(main, CStr(click.Item1(0, click.Item2).Value))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub MenusOpenTheirScreensAndEscSavesTheSettingsAndCloses()
        Using main As N4Main = StartMain()
            Dim opened As New List(Of String)
            For Each item In {main.TSMIbuy_record, main.マニュアル入力ToolStripMenuItem, main.当選検索ToolStripMenuItem, main.出現分析ToolStripMenuItem, main.TSMIlatest_load}
                ' Form matches any window; the first visible modal or owned one is recorded and
                ' then closed.
                WhenShown(Of Form)(Sub(f)
                                       opened.Add(f.GetType().Name)
                                       ' N4Analy is left through its Button10 rather than Close.
                                       If TypeOf f Is N4_Analy.N4Analy Then CType(f, N4_Analy.N4Analy).Button10.PerformClick() Else f.Close()
                                   End Sub)
                item.PerformClick()
                ' After each screen closes, main must be enabled again; the item's text labels a
                ' failure.
                Assert.True(main.Enabled, item.Text)
            Next
            Assert.Equal({"Buyloto", "N4NewDT", "Check", "N4Analy", "Setting"}, opened)

            main.TextBox7.Text = "30"
            DialogKey(main, Keys.Escape)
            Assert.True(main.IsDisposed Or Not main.Visible)
            Assert.Equal("30", FENVEVO.My.MySettings.Default.Setting6)
        End Using
        ' The next start restores them where it finds FENVEVO.EXE.config, as in its own folder.
        IO.File.Copy("FENVEVO.exe.config", "FENVEVO.EXE.config", True)
        Try
            Using again As N4Main = StartMain()
                Assert.Equal("30", again.TextBox7.Text)
            End Using
        Finally
            IO.File.Delete("FENVEVO.EXE.config")
            ' Setting6 is put back to 20 and saved, so later runs start from that value.
            FENVEVO.My.MySettings.Default.Setting6 = "20"
            FENVEVO.My.MySettings.Default.Save()
        End Try
    End Sub
End Class

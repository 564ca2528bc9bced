' Starts the main form. A license code decides whether the app ends, runs as a trial or runs
' registered, and each path can reopen the registration form until it gives a definite answer.
' Saved options are then restored into the controls, draws may be downloaded and reloaded, and
' Pre_Process sets the search range and starts the first search. Draw_Dgv_Yosou builds forecast
' rows: Weighted_Number puts four digits into Pro_Number, a chain of checkbox and radio filters
' rejects candidates, and accepted ones fill dgvForecast until the requested count is reached.
' Post_Process writes the controls back into My.Settings in the layout Load_Setting reads, then
' closes the form.
Imports N4_Lib.N4LIB
Imports N4_Data.Numbers4DataSet

Partial Public Class N4Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The license branch runs first because three of its outcomes stop the process with End before
    ''' the window is placed or any data is read; only surviving paths reach Load_Setting and
    ''' Pre_Process.
    ''' </summary>
    Private Sub N4Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim regform As New N4Regist
        NetBIOSName = System.Environment.MachineName

        ' The result is used as a code: -99 stops the app, 0 to 14 is the trial, 98 is a test
        ' license and 99 a registered license; any other value matches no Case and goes straight
        ' to the setup below.
        Dim LisenceDays As Short = checkLicense()

        Select Case LisenceDays
            Case -99                    'キーが壊れているか間違っている　アプリの起動取りやめ
                Dim msg As String = "ライセンスキーが壊れているか、間違っているため起動できません" & vbNewLine &
                                    "アンインストールした後、再度インストールしてください"
                MessageBox.Show(msg)
                End  'プログラムの実行を終了する

            Case 0 To 14            '試用期間の残りがある場合
                flagProbation = True
                ' With LisenceDays 3, RemainDays is 14 - 3 = 11, the days left that TestLaunch shows.
                RemainDays = 14 - LisenceDays
                tsmRegistLisence.Enabled = True
                tsmLisenceTransfer.Enabled = False               '移行メニュー無効
                TestLaunch.RemainDays = RemainDays
                TestLaunch.rbTest = True
                ' After the dialog closes, its DialogResult decides whether the registration form
                ' opens; any result other than OK keeps the trial state just set and continues.
                TestLaunch.ShowDialog()
                If TestLaunch.DialogResult = Windows.Forms.DialogResult.OK Then      '幼児期の問い合わせフォーム起動
                    ' DispRegistryForm returns 1 for a registration, 0 for a cancel, -1 for any
                    ' other result and 99 when showing the form throws; -1 makes the loop below
                    ' reopen the form until one of the other three codes appears.
                    Dim ret As Integer = DispRegistryForm()
                    If ret = 99 Then
                        End             'プログラムの実行を終了する
                    ElseIf ret = -1 Then
                        Do
                            ret = DispRegistryForm()
                        Loop Until ret = 0 Or ret = 1 Or ret = 99
                        If ret = 99 Then
                            End         'プログラムの実行を終了する
                        End If
                    End If
                End If


            Case 98                     'テストライセンス期間
                ' The raw code 98 is passed as RemainDays here, and rbTest False switches the
                ' dialog out of the trial mode used above.
                TestLaunch.RemainDays = LisenceDays
                TestLaunch.rbTest = False
                Dim retStatus As Windows.Forms.DialogResult = TestLaunch.ShowDialog()   'テスト起動の問い合わせフォーム起動
                ' Abort ends the app; every other result goes on to the registration form.
                If retStatus = Windows.Forms.DialogResult.Abort Then                   '終了選択された場合は
                    End                 'プログラムの実行をを停止する
                Else
                    ' A cancel (0) ends the app only if the test dialog returned Ignore; after
                    ' other choices the trial state set by DispRegistryForm is kept.
                    Dim ret As Integer = DispRegistryForm()
                    If ret = 99 Then
                        End             'プログラムの実行を終了する
                    ElseIf ret = -1 Then
                        Do
                            ret = DispRegistryForm()
                        Loop Until ret = 0 Or ret = 1 Or ret = 99
                        If ret = 99 Then
                            End         'プログラムの実行を終了する
                        End If
                    ElseIf ret = 0 Then
                        '無登録で入力キャンセルの場合でYes,Noをクリックした場合
                        If retStatus = Windows.Forms.DialogResult.Ignore Then
                            End              '終了
                        End If
                    End If
                End If

            Case 99                     '登録によるライセンス
                ' Loads the stored name, e-mail and key into the shared fields before
                ' CheckWhereLisence runs.
                getRegistValue()
                ' A failed check falls back to the registration form, and here a cancel (0) also
                ' ends the app, unlike the trial branches where a cancel keeps running.
                If CheckWhereLisence() Then
                    tsmRegistLisence.Enabled = False    'レジストリに登録無
                    flagProbation = False
                Else
                    Dim ret As Integer = DispRegistryForm()
                    If ret = 0 Then
                        MessageBox.Show("アプリを終了します")
                        End '入力キャンセルならなおかつレジストリに登録もない場合終了する
                    ElseIf ret = 99 Then
                        End             'プログラムの実行を終了する
                    ElseIf ret = -1 Then
                        Do
                            ret = DispRegistryForm()
                        Loop Until ret = 0 Or ret = 1 Or ret = 99
                        If ret = 99 Then
                            End         'プログラムの実行を終了する
                        End If
                    End If
                End If

        End Select


        '-------------ここまで登録関連処理群------------------------
        Me.Top = (Screen.PrimaryScreen.WorkingArea.Height - Me.Height) / 2
        ' Centers the form in the primary screen's working area; the later resize to 1194 by 800
        ' does not re-center, so the position is based on the designer size.
        Me.Left = (Screen.PrimaryScreen.WorkingArea.Width - Me.Width) / 2
        ' Appends the version; file version 1.2.3 gives " Ver.1.23", since no dot is placed
        ' between the minor and build parts.
        Me.Text = Me.Text & getVersion()

        ' Settings are restored before Pre_Process because it reads tstbxSearchStep, which
        ' Load_Setting fills.
        Load_Setting()
        ' Setting12 turns on the start-up download; only an OK result records today's date in
        ' Setting9 and reloads the numbers4 table.
        If My.Settings.Setting12 Then
            If N4Download_Lottery.ShowDialog() = Windows.Forms.DialogResult.OK Then
                My.Settings.Setting9 = Today            '最終アップロード日登録
                Numbers4TableAdapter.Fill(Numbers4DataSet.numbers4) ' so the first search sees the new draws, as the menu's download does
            End If
        End If
        Me.Size = New Size(1194, 800)
        ' Pre_Process sizes the search range from numbers4.Count, so it has to follow the reload
        ' above to include newly downloaded draws.
        Pre_Process()                                   '初期処理実行
        Me.dgvRank.ClearSelection()                     'すべての行の選択表示解除  
        ' Setting the selection colours equal to the normal colours hides the selection highlight
        ' in dgvGroupPair.
        Me.dgvGroupPair.DefaultCellStyle.SelectionForeColor = Me.dgvGroupPair.DefaultCellStyle.ForeColor
        Me.dgvGroupPair.DefaultCellStyle.SelectionBackColor = Me.dgvGroupPair.DefaultCellStyle.BackColor
    End Sub
    ''' <summary>
    ''' Shows a fresh N4Regist each call and maps its result to a code, also setting both license
    ''' menu items and flagProbation, so callers only act on the returned code.
    ''' </summary>
    Private Function DispRegistryForm() As Integer
        Dim RegForm As New N4Regist   '問い合わせフォーム
        Try

            RegForm.ShowDialog()
            If RegForm.DialogResult = Windows.Forms.DialogResult.Cancel Then  '８．元のままないし取り消し
                tsmRegistLisence.Enabled = True
                tsmLisenceTransfer.Enabled = False               '移行メニュー無効
                flagProbation = True
                Return 0
            ElseIf RegForm.DialogResult = Windows.Forms.DialogResult.Yes Then
                ' A Yes result records the registration through RegistWhereLisence(True) and flips
                ' the menus so registering is off and transfer is on.
                RegistWhereLisence(True)                         '１．初めてのライセンス登録なら
                tsmRegistLisence.Enabled = False
                tsmLisenceTransfer.Enabled = True               '移行メニュー有効
                flagProbation = False
                Return 1
            Else
                ' Any result other than Cancel or Yes is treated as missing input: the user is
                ' told no record exists, trial state is restored, and -1 asks the caller to show
                ' the form again.
                MessageBox.Show("記入されたユーザ、ライセンス情報の記録がありません")
                tsmRegistLisence.Enabled = True
                tsmLisenceTransfer.Enabled = False               '移行メニュー無効
                flagProbation = True
                Return -1

            End If
        Catch ex As Exception
            ' An exception shows its message and returns 99, which every caller treats as a reason
            ' to end the app.
            MessageBox.Show(ex.Message)
            tsmRegistLisence.Enabled = True
            tsmLisenceTransfer.Enabled = False               '移行メニュー無効
            flagProbation = True
            Return 99
        End Try

    End Function

    Private Sub getRegistValue()
        ' The array is read by position: index 0 is the user name, 1 the e-mail and 2 the license
        ' key.
        Dim ary As String() = getRegistryValue()
        UserName = ary(0)
        UserEMail = ary(1)
        UserLisenceKey = ary(2)

    End Sub
    Private Function getVersion() As String
        Dim info As System.Diagnostics.FileVersionInfo = System.Diagnostics.FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly().Location)
        Return " Ver." & info.FileMajorPart.ToString() & "." & info.FileMinorPart.ToString() & info.FileBuildPart.ToString()

    End Function
    ''' <summary>
    ''' Options are restored only when FENVEVO.EXE.config exists in the current directory; otherwise
    ''' fixed defaults are applied, and controls not listed in that branch keep their designer
    ''' values.
    ''' </summary>
    Private Sub Load_Setting()
        ''---- Optionの表示のON/OFFテキストデータ読み込みと構成
        Dim strdir As String, strbuff As Object
        Dim i As Integer
        strdir = CurDir()
        If System.IO.File.Exists(strdir & "\FENVEVO.EXE.config") = True Then
            CheckBox4.Checked = My.Settings.Setting2
            CheckBox5.Checked = My.Settings.Setting3
            CheckBox6.Checked = My.Settings.Setting4
            CheckBox7.Checked = My.Settings.Setting5
            TextBox7.Text = My.Settings.Setting6
            TextBox1.Text = My.Settings.Setting7
            tstbxSearchStep.Text = My.Settings.Setting8
            CheckBox2.Checked = My.Settings.Setting10
            CheckBox8.Checked = My.Settings.Setting11
            CheckBox9.Checked = My.Settings.Setting13
            CheckBox10.Checked = My.Settings.Setting14
            ServerFlag = My.Settings.Setting21
            If My.Settings.Setting16 Then
                Me.RadioButton7.Checked = True
            Else
                Me.RadioButton20.Checked = True
            End If
            If My.Settings.Setting18 Then
                Me.RadioButton22.Checked = True
            Else
                Me.RadioButton21.Checked = True
            End If
            ' A stored 0 means the box was blank when saved, since Post_Process writes 0 for a
            ' blank box, so 0 leaves the box empty instead of showing "0".
            If My.Settings.Setting15 <> 0 Then
                tbx_Sum.Text = My.Settings.Setting15
            End If
            If My.Settings.Setting17 <> 0 Then
                tbx_RSum.Text = My.Settings.Setting17
            End If
            i = 0

            ' Setting19 is the position of the checked button among GroupBox2.Controls in
            ' enumeration order; the loop counts up to it, so Setting19 = 2 checks the third
            ' control. Post_Process counts the same way, so both loops must stay matched if
            ' controls are added or reordered.
            For Each strbuff In Me.GroupBox2.Controls
                Dim rd As RadioButton = CType(strbuff, System.Windows.Forms.RadioButton)
                If Not rd Is Nothing And My.Settings.Setting19 = i Then
                    rd.Checked = True
                    Exit For
                Else
                    i += 1
                End If
            Next
        Else
            CheckBox4.Checked = True
            CheckBox5.Checked = True
            CheckBox6.Checked = True
            CheckBox7.Checked = True
            TextBox7.Text = "20"
            TextBox1.Text = "5"
            tstbxSearchStep.Text = "100"
            CheckBox9.Checked = False
            CheckBox10.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Sets the search range and default selections from the loaded table and settings, then calls
    ''' Search_start once they are in place.
    ''' </summary>
    Private Sub Pre_Process()
        Dim KekaSet_MaxCount As Short

        Me.ShowIcon = True                      'アイコンを表示する
        KekaSet_MaxCount = Numbers4DataSet.numbers4.Count
        ' The range begins tstbxSearchStep draws back from the latest: with 5000 draws and a step
        ' of 100 the start is 5000 - 100 + 1 = 4901 and the end 5000; the text box value is
        ' converted to a number implicitly.
        ToolStripTextBox2.Text = KekaSet_MaxCount - tstbxSearchStep.Text + 1 '検出結果表ラベルの設定
        tstbxSearchEnd.Text = KekaSet_MaxCount  '検出最終回の設定
        ' Selecting 2, 1 and 3 in turn sets the default rank groups; Weighted_Number picks one of
        ' ListBox1.SelectedIndices at random for each candidate.
        Me.ListBox1.SelectedIndex = 2           'デフォルト組み合わせ条件化
        Me.ListBox1.SelectedIndex = 1           'デフォルト組み合わせ条件化
        Me.ListBox1.SelectedIndex = 3           'デフォルト組み合わせ条件化
        Me.RadioButton4.Checked = True          '勝者で推奨メンバーを生成
        Me.RadioButton19.Checked = True         '単独投票は常時行う
        Me.ToolStripLabel5.Text = ""
        Me.btn_touchack.Enabled = False
        Me.btn_ktrans.Visible = True
        Me.btn_ktrans.Enabled = False
        Search_start()                          '当日データ取得
    End Sub

    ''' <summary>
    ''' Copies each option control back into My.Settings, saves them, then calls Mem_Erase and
    ''' closes the form; Load_Setting reads the same settings on the next start.
    ''' </summary>
    Private Sub Post_Process()
        ''---- Optionの終了処理　データの取得
        Dim j As Integer, rd As RadioButton, Strbuff As Object
        My.Settings.Setting2 = Me.CheckBox4.Checked
        My.Settings.Setting3 = Me.CheckBox5.Checked
        My.Settings.Setting4 = Me.CheckBox6.Checked
        My.Settings.Setting5 = Me.CheckBox7.Checked
        My.Settings.Setting6 = Me.TextBox7.Text
        My.Settings.Setting7 = Me.TextBox1.Text
        My.Settings.Setting8 = Me.tstbxSearchStep.Text
        My.Settings.Setting10 = Me.CheckBox2.Checked
        My.Settings.Setting11 = Me.CheckBox8.Checked
        My.Settings.Setting13 = Me.CheckBox9.Checked
        My.Settings.Setting14 = Me.CheckBox10.Checked
        ' RemainDays and ServerFlag are stored with the options.
        My.Settings.Setting20 = RemainDays
        My.Settings.Setting21 = ServerFlag
        ' A blank sum box is stored as 0, the value Load_Setting treats as empty.
        If tbx_Sum.Text <> "" Then
            My.Settings.Setting15 = tbx_Sum.Text
        Else
            My.Settings.Setting15 = 0
        End If
        If tbx_RSum.Text <> "" Then
            My.Settings.Setting17 = tbx_RSum.Text
        Else
            My.Settings.Setting17 = 0
        End If
        If Me.RadioButton7.Checked Then
            My.Settings.Setting16 = True
        Else
            My.Settings.Setting16 = False
        End If
        If Me.RadioButton22.Checked Then
            My.Settings.Setting18 = True
        Else
            My.Settings.Setting18 = False
        End If

        j = 0
        ' Records the checked radio button as its position among GroupBox2.Controls, counted the
        ' same way Load_Setting restores Setting19.
        For Each Strbuff In Me.GroupBox2.Controls
            rd = CType(Strbuff, System.Windows.Forms.RadioButton)
            If Not rd Is Nothing And rd.Checked Then
                My.Settings.Setting19 = j
                Exit For
            Else
                j += 1
            End If
        Next
        My.Settings.Save()
        Mem_Erase()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Generates candidate four-digit forecasts until TextBox1's count of them passes every active
    ''' filter, adding each to dgvForecast while a wait dialog shows progress; the loop also stops
    ''' when the dialog reports aborting, so with strict filters it runs until the user aborts.
    ''' </summary>
    Private Sub Draw_Dgv_Yosou()
        Dim Catch_Num As Short = Val(TextBox1.Text)
        Dim Ptn_num As Short, Group_Pattern As Boolean, rst As numbers4Row
        Dim Ptn_number As Short
        Dim search_begin As Short
        Dim S_Num As String = ""
        Dim parame(11) As Object
        Dim Forecast_Yosou(9) As Short
        Dim vc_Char As String = ("ABCDEFGHIJ")
        Dim AddFlag As Boolean
        Dim Dou_Count As Short
        Dim sum_lmt1 As Short
        Dim Kanden_Sum As String = ""

        Dim doubleCtr As Short
        Dim full_k As Short
        Dim sqr_k As Short
        Dim Last_Kekka As String
        Dim Last_Sum As Short
        Dim catchLast_sum As Short

        Dim RndGroup() As Short
        Dim catch_Sum As Short
        Dim catchLast As String
        Dim chk_num As Short
        Dim progVar As Short
        Dim iii As Short
        Dim retRank As Short
        Dim Sum_Ptn As Short
        Dim y_num As Short

        Dim rst_k(9) As Short
        ' Seeds Rnd from the system timer so each run draws different candidates in
        ' Weighted_Number.
        Randomize()
        ' rst_k holds the first-column values of the top ten dgvRank rows; positions 0 to 9 match
        ' the letters A to J used below.
        For iii = 0 To 9
            rst_k(iii) = dgvRank.Item(0, iii).Value
        Next

        Dim WarikomiCount As Short
        Dim KekaSet_End As Short

        WarikomiCount = TextBox1.Text

        KekaSet_End = Numbers4DataSet.numbers4.Count
        Dim wDlg As New N4waitdialog
        With wDlg
            .Owner = Me
            .MainMsg = "進行状況を表示しています……"
            .ProgressMax = WarikomiCount
            .ProgressMin = 0
            .ProgressStep = 1
            .ProgressValue = 0
        End With
        wDlg.Show()

        progVar = 0
        retRank = tstbxSearchEnd.Text
        ' retRank is the draw number in tstbxSearchEnd; its row gives the latest number and sum,
        ' and the row for retRank - 1 gives the previous draw's number and sum for the repeat
        ' filters.
        rst = Numbers4DataSet.numbers4.FindByTIMES(retRank)
        Last_Sum = rst.SUM
        catchLast = rst.NUMBER
        rst = Numbers4DataSet.numbers4.FindByTIMES(retRank - 1)
        Last_Kekka = rst.NUMBER
        catchLast_sum = rst.SUM
        dgvForecast.Rows.Clear()
        ReDim RndGroup(5)

        ' Each of the first six dgvRankFrq rows names a letter whose position in "ABCDEFGHIJ"
        ' picks an rst_k entry: letter "C" gives index 2, so RndGroup gets rst_k(2).
        For y_num = 0 To 5
            RndGroup(y_num) = vc_Char.IndexOf(dgvRankFrq.Item(0, y_num).Value)
            RndGroup(y_num) = rst_k(RndGroup(y_num))
        Next
        Do Until wDlg.IsAborting
            ' And binds tighter than Or, so the sub-message is set when progVar is 0 and again at
            ' 51, 101, 151 and so on.
            If progVar = 0 Or progVar <> 1 And progVar Mod 50 = 1 Then
                wDlg.SubMsg = "1件ごと表示を更新しています……"
            End If
            ' Percent is accepted candidates over the target, so 3 of 20 shows 15%; DoEvents keeps
            ' the wait dialog and its abort button responsive.
            wDlg.ProgressMsg = CShort(progVar * 100 / WarikomiCount).ToString & "%　（" & progVar.ToString & " / " & WarikomiCount.ToString & " 件）"
            System.Windows.Forms.Application.DoEvents()
            ' Fills Pro_Number with four digits and passes back through search_begin how many came
            ' from the A board.
            Weighted_Number(search_begin)              'Pro_Numberに順列前４つの数字を返す
            ' Group_Pattern starts True and each filter below can only set it False, so a
            ' candidate is kept only if no active filter rejects it.
            Group_Pattern = True

            AddFlag = False
            ' Requires at least one of the four digits to be among the six RndGroup digits.
            For y_num = 0 To 3

                For Ptn_num = 0 To 5
                    If Pro_Number(y_num) = RndGroup(Ptn_num) Then
                        AddFlag = True
                        Exit For
                    End If
                Next
                If AddFlag Then Exit For
            Next
            If AddFlag = False Then Group_Pattern = False


            '-- 前回と重複の数　集計

            doubleCtr = 0
            ' Counts matches between the candidate digits and the top five rank digits rst_k(0) to
            ' rst_k(4); a total of 0 or 4 is rejected, so kept candidates mix top-five and other
            ' digits.
            For y_num = 0 To 3

                For Ptn_num = 0 To 4
                    If Pro_Number(y_num) = rst_k(Ptn_num) Then
                        doubleCtr = doubleCtr + 1
                    End If
                Next
            Next
            If doubleCtr = 0 Or doubleCtr = 4 Then
                Group_Pattern = False
            End If

            ' Joins the digits into a four-character string, so 1, 0, 7, 3 give "1073", which the
            ' string-based helpers compare with past draw numbers.
            S_Num = Pro_Number(0).ToString + Pro_Number(1).ToString + Pro_Number(2).ToString + Pro_Number(3).ToString

            Ptn_number = Dou_Num(S_Num)
            catch_Sum = Pro_Number(0) + Pro_Number(1) + Pro_Number(2) + Pro_Number(3)
            chk_num = Weight(Pro_Number(0), 0) + Weight(Pro_Number(1), 0) + Weight(Pro_Number(2), 0) + Weight(Pro_Number(3), 0)
            ' Sum_Ptn counts odd digits: "1073" has three, giving 3 and the column text "3 : 1".
            Sum_Ptn = Pro_Number(0) Mod 2 + Pro_Number(1) Mod 2 + Pro_Number(2) Mod 2 + Pro_Number(3) Mod 2

            Dou_Count = Dou_2numbers(catchLast, S_Num)
            ' doubleCtr is reused to count digits 0 to 4; CheckBox2 rejects candidates with all
            ' four low and CheckBox8 those with none.
            doubleCtr = 0
            For y_num = 0 To 3

                If Pro_Number(y_num) <= 4 Then
                    doubleCtr = doubleCtr + 1
                End If
            Next
            If SameRank_Numbers(S_Num, catchLast) > 1 Then Group_Pattern = False
            ' Check_Yosou_Box applies only when the search ends at the latest draw, i.e. when
            ' retRank equals the table's row count.
            If KekaSet_End = retRank Then    '--  先頭ディスプレイの時だけ選択条件があればそれでフィルタ
                If Check_Yosou_Box(S_Num) = False Then Group_Pattern = False
            End If
            If CheckBox2.Checked And doubleCtr = 4 Then Group_Pattern = False
            If CheckBox8.Checked And doubleCtr = 0 Then Group_Pattern = False

            '----前回の合計を考慮
            If tbx_Sum.Text <> "" Then
                ' RadioButton7 makes tbx_Sum an upper limit on the digit sum and RadioButton20 a
                ' lower one: with tbx_Sum 10, "1073" (sum 11) is rejected under RadioButton7 and
                ' kept under RadioButton20.
                If RadioButton7.Checked And catch_Sum > tbx_Sum.Text Then
                    Group_Pattern = False
                End If
                If RadioButton20.Checked And catch_Sum < tbx_Sum.Text Then
                    Group_Pattern = False
                End If
            End If

            If tbx_RSum.Text <> "" Then
                ' The same rule applies to the weight total chk_num against tbx_RSum, with
                ' RadioButton22 as the upper and RadioButton21 as the lower limit.
                If RadioButton22.Checked And chk_num > tbx_RSum.Text Then
                    Group_Pattern = False
                End If
                If RadioButton21.Checked And chk_num < tbx_RSum.Text Then
                    Group_Pattern = False
                End If
            End If
            ' Rejects all-even and all-odd candidates.
            If CheckBox6.Checked And (Sum_Ptn = 0 Or Sum_Ptn = 4) Then
                Group_Pattern = False
            End If
            '-- 連勝回数を集計

            If (Dou_2numbers(S_Num, Last_Kekka) = 0 Or Dou_2numbers(S_Num, catchLast) = 0) And RadioButton23.Checked Then
                ' RadioButton23 rejects when Dou_2numbers gives 0 against either of the last two
                ' draws.
                Group_Pattern = False
            End If
            ' RadioButton24 rejects only when Dou_2numbers gives 0 against both of them.
            If Dou_2numbers(S_Num, Last_Kekka) = 0 And Dou_2numbers(S_Num, catchLast) = 0 And RadioButton24.Checked Then Group_Pattern = False
            '--- 盲点への、当選チェック (重複当選数を求めている)
            '-- 盲点     前回が下４ケタで最頻度数字になっているもの
            '    必然     前回が下４ケタで２番目の頻度数字になっているもの
            If CheckBox7.Checked Then
                ' Check_Tousen's result is split by hundreds, so 203 gives full_k 2 and sqr_k 3;
                ' under CheckBox7 any nonzero part over the draws from retRank minus TextBox7 up
                ' to retRank rejects the candidate.
                sum_lmt1 = Check_Tousen(S_Num, retRank - TextBox7.Text, retRank, False, Kanden_Sum)
                full_k = sum_lmt1 \ 100
                sqr_k = sum_lmt1 - full_k * 100
                If sqr_k <> 0 Or full_k <> 0 Then
                    Group_Pattern = False
                End If
            End If
            If CheckBox9.Checked Then
                ' CheckBox9 looks at the 1000 draws ending at retRank (5000 gives 4001 to 5000)
                ' and rejects when the two parts add up to more than 5.
                sum_lmt1 = Check_Tousen(S_Num, retRank - 1000 + 1, retRank, False, Kanden_Sum)
                full_k = sum_lmt1 \ 100
                sqr_k = sum_lmt1 - full_k * 100
                If (full_k + sqr_k) > 5 Then Group_Pattern = False
            End If
            ' CheckBox4 and CheckBox5 reject a candidate whose sum equals the latest or the
            ' previous draw's sum.
            If CheckBox4.Checked And Last_Sum = catch_Sum Then Group_Pattern = False
            If CheckBox5.Checked And catchLast_sum = catch_Sum Then Group_Pattern = False '前々回の合計を排除

            ' Filter on Dou_Num: RadioButton1 keeps only 0, RadioButton2 only 2, RadioButton3 2 or
            ' more, and RadioButton4 applies none.
            If RadioButton1.Checked And Ptn_number <> 0 Then        '０連
                Group_Pattern = False
            ElseIf RadioButton2.Checked And Ptn_number <> 2 Then    '２連
                Group_Pattern = False
            ElseIf RadioButton3.Checked And Ptn_number < 2 Then        '２連以上
                Group_Pattern = False
            ElseIf RadioButton4.Checked Then       '組み合わせ確率優先

            End If

            ' Filter on Dou_2numbers against the latest draw: RadioButton8 keeps only 0,
            ' RadioButton6 only nonzero, and RadioButton5 applies none.
            If RadioButton8.Checked And Dou_Count <> 0 Then        '重複あり
                Group_Pattern = False
            ElseIf RadioButton6.Checked And Dou_Count = 0 Then    '重複なし
                Group_Pattern = False
            ElseIf RadioButton5.Checked Then       '重複優先

            End If
            ' Only accepted candidates add a row and advance progVar and the progress bar, so
            ' TextBox1 counts rows shown, not candidates tried; Forecast_Yosou tallies each digit
            ' over accepted rows.
            If Group_Pattern Then
                parame(0) = ""
                parame(1) = ""
                parame(2) = Pro_Number(0)
                parame(3) = Pro_Number(1)
                parame(4) = Pro_Number(2)
                parame(5) = Pro_Number(3)
                parame(6) = catch_Sum
                parame(7) = Sum_Ptn.ToString & " : " & (4 - Sum_Ptn).ToString
                parame(8) = Ptn_number
                parame(9) = Dou_Count
                ' Shows A-board against B-board digits, e.g. search_begin 2 gives "2 : 2".
                parame(10) = search_begin.ToString & " : " & (4 - search_begin).ToString
                parame(11) = (Weight(Pro_Number(0), 0) + Weight(Pro_Number(1), 0) + Weight(Pro_Number(2), 0) + Weight(Pro_Number(3), 0)).ToString
                Me.dgvForecast.Rows.Add(parame)
                progVar = progVar + 1               'progVaru＝件数
                wDlg.PerformStep()        'progVaru＝件数/WarikomiCount＝総件数 を求めている
                Forecast_Yosou(Pro_Number(0)) = Forecast_Yosou(Pro_Number(0)) + 1
                Forecast_Yosou(Pro_Number(1)) = Forecast_Yosou(Pro_Number(1)) + 1
                Forecast_Yosou(Pro_Number(2)) = Forecast_Yosou(Pro_Number(2)) + 1
                Forecast_Yosou(Pro_Number(3)) = Forecast_Yosou(Pro_Number(3)) + 1
            End If
            If WarikomiCount = progVar Then
                Exit Do
            End If

        Loop
        ' The final message depends on whether the dialog closed with Abort; the short sleep after
        ' DoEvents leaves it visible briefly before the dialog closes and the form is re-enabled.
        If wDlg.DialogResult = Windows.Forms.DialogResult.Abort Then
            wDlg.SubMsg = "処理を中断しました。"
        Else
            wDlg.SubMsg = "処理を完了しました。"
            wDlg.ProgressMsg = "100%　（" & WarikomiCount.ToString & " / " & WarikomiCount.ToString & " 件）"
        End If
        System.Windows.Forms.Application.DoEvents()
        Threading.Thread.Sleep(100)
        Me.Activate()
        wDlg.Close()
        Me.Enabled = True

        Me.dgvForecast.ClearSelection()

    End Sub

    ''' <summary>
    ''' Builds four digits: group of them from Atari_Board_A and the rest from Atari_Board_B, with
    ''' the digit B placed in the part matching where it was found, then shuffled into Pro_Number.
    ''' </summary>
    Private Sub Weighted_Number(ByRef group As Short)
        Dim best_count As Short
        Dim i, j As Short
        Dim temp_ary(3) As Short
        Dim A As Short
        Dim B As Short
        Dim temp_A_Flag As String = ""
        Dim crt_num As Short
        Dim count_grp As Short

        count_grp = ListBox1.SelectedIndices.Count
        crt_num = Int(Rnd() * count_grp) + 1
        ' A is the first character of a randomly chosen selected index, so index 3 gives 3 while
        ' index 12 gives 1; it is also passed back as group.
        A = Strings.Left(CStr(ListBox1.SelectedIndices(crt_num - 1)), 1)
        B = Check_essential_number()            '必然数字Ａクラス取得
        group = A                                       'ランク選択A～J
        i = 0
        ' Group_A is scanned up to its -1 end marker; B found there sets the flag to "A",
        ' otherwise "B". If B is -1 the scan is skipped and the flag stays empty, so B is not
        ' placed.
        Do Until Group_A(i) = -1 Or B = -1
            If B = Group_A(i) Then
                temp_A_Flag = "A"
                Exit Do
            Else
                temp_A_Flag = "B"
            End If
            i = i + 1
        Loop
        i = 0
        ' The first A slots take Atari_Board_A entries at random positions below End_CountA, with
        ' B in slot 0 when flagged "A": A = 2 and B = 7 in Group_A give 7, one A-board digit, then
        ' two B-board digits.
        Do Until A = 0 Or i >= A
            If temp_A_Flag = "A" Then
                temp_ary(i) = B
                temp_A_Flag = ""
            Else
                temp_ary(i) = Atari_Board_A(Int(Rnd() * End_CountA))
            End If
            i = i + 1
        Loop

        ' The remaining slots up to four take Atari_Board_B entries below End_CountB, with B in
        ' the first of them when flagged "B".
        Do Until i >= 4
            If temp_A_Flag = "B" Then
                temp_ary(i) = B
                temp_A_Flag = ""
            Else
                temp_ary(i) = Atari_Board_B(Int(Rnd() * End_CountB))
            End If
            i = i + 1
        Loop

        'ヒットカウントの求め方　すべての要素数をシャッフル後要素数値を採用し始める。
        For j = 0 To 10
            ' Eleven random swaps of positions 0 to 3 shuffle the order so B and the A-board
            ' digits do not always lead.
            i = Int(Rnd() * 4)
            best_count = Int(Rnd() * 4)
            A = temp_ary(i)
            temp_ary(i) = temp_ary(best_count)
            temp_ary(best_count) = A
        Next j

        ' Pro_Number is the shared result Draw_Dgv_Yosou reads after each call.
        For i = 0 To 3
            Pro_Number(i) = temp_ary(i)
        Next i

    End Sub

End Class

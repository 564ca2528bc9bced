' Forecasts digits for a four-digit draw game from a stored draw history. Search_start checks the
' draw range typed in the tool strip and lists those draws in dgvResult. It then counts each
' digit's frequency and recency in Draw_Dgv_Frq, ranks the digits in dgvRank and highlights the
' leading ones among the gbPrimaryNum radio buttons. Start_Yosou then runs Sum_Check and
' Setup_Board_Weighted, which turn those counts into the weighted, shuffled boards Atari_Board_A
' and Atari_Board_B before Draw_Dgv_Yosou is called. The module arrays carry state between these
' steps, so Draw_Dgv_Frq must run before Sum_Check, and both must run before Setup_Board_Weighted.
Partial Public Class N4Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Per digit, how many of the four positions had that digit within the last ten draws of the
    ''' range (0 to 4); filled by Draw_Dgv_Frq.
    ''' </summary>
    Private Atari_board() As Short
    ''' <summary>
    ''' Per digit, its total occurrences over all four positions in the search range.
    ''' </summary>
    Private Atari_frq() As Short
    Private Group_order() As Short
    ''' <summary>
    ''' Count of filled slots in Atari_Board_A; Shuffle_Board only swaps below this bound.
    ''' </summary>
    Private End_CountA As Short
    Private End_CountB As Short
    ''' <summary>
    ''' Indexed (position 0-3, digit 0-9, field): field 0 holds the digit once seen, 1 its count at
    ''' that position, 2 the gap from the range end to its last appearance.
    ''' </summary>
    Private Num(,,) As Short
    ''' <summary>
    ''' Per digit, the count expected from the history before the range, scaled to the step length,
    ''' minus Atari_frq.
    ''' </summary>
    Private Atari_sum() As Short
    Private Group_Pair_Order(,) As Short

    ''' <summary>
    ''' One-based row numbers into the sorted dgvRank; Search_start reads the first four entries of
    ''' each.
    ''' </summary>
    Private Pre_Rank() As Short
    Private PrePre_Rank() As Short

    Friend WithEvents Numbers4DataSet As N4_Data.numbers4DataSet
    Friend WithEvents dgvForecast As System.Windows.Forms.DataGridView
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents tstbxSearchStep As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ToolStripTextBox2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tstbxSearchEnd As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents dgvRank As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' Applies 201 random swaps to each board, so every digit keeps its share of slots while their
    ''' order changes; indices fall in 0 to End_Count minus 1.
    ''' </summary>
    Private Sub Shuffle_Board()

        Dim Buff As Short
        Dim Rnd_A As Short
        Dim Rnd_B As Short
        Dim i As Short

        ' Reseeds from the system timer so each forecast run shuffles differently.
        Randomize()
        For i = 0 To 200
            Rnd_A = Int(Rnd() * End_CountA)
            Rnd_B = Int(Rnd() * End_CountA)
            Buff = Atari_Board_A(Rnd_A)
            Atari_Board_A(Rnd_A) = Atari_Board_A(Rnd_B)
            Atari_Board_A(Rnd_B) = Buff
        Next

        For i = 0 To 200
            Rnd_A = Int(Rnd() * End_CountB)
            Rnd_B = Int(Rnd() * End_CountB)
            Buff = Atari_Board_B(Rnd_A)
            Atari_Board_B(Rnd_A) = Atari_Board_B(Rnd_B)
            Atari_Board_B(Rnd_B) = Buff
        Next

    End Sub

    ''' <summary>
    ''' Builds the two boards from which digits are drawn: each digit not excluded goes to group A
    ''' or B, gets a weight, and fills slots in proportion to that weight's share of its group
    ''' total. Atari_sum must already be set by Sum_Check.
    ''' </summary>
    Private Sub Setup_Board_Weighted()

        Dim i, j As Short
        Dim total_ga As Short
        Dim total_gb As Short
        Dim x, a, wt As Short
        Dim Weight_ganb(9) As Short
        Dim weight_sum As Short
        Dim Search_Number As Short

        ' -1 when no essential digit is chosen, which leaves out the pair term below.
        Search_Number = Check_essential_number()

        ' Unused group entries stay -1 so they are not read as digit 0.
        For i = 0 To 9
            Group_A(i) = -1
            Group_B(i) = -1
        Next


        total_ga = 0
        total_gb = 0

        For i = 0 To 9

            '残しの数字に指定あればスルー
            If Check_remove_number(i) = True Then

                'フラ単 * 頻度
                If Atari_board(i) * Atari_frq(i) >= tstbxSearchStep.Text Then 'ご当たりグループA
                    Group_A(total_ga) = i
                    total_ga = total_ga + 1
                Else '凡走しているグループBに移動グループB
                    Group_B(total_gb) = i
                    total_gb = total_gb + 1
                End If

                ' Every branch sets wt to 1, so the weight currently rests on frequency, order and
                ' sum terms alone.
                Select Case Atari_board(i)
                    Case 4
                        wt = 1
                    Case 3
                        wt = 1
                    Case 2
                        wt = 1
                    Case 1
                        wt = 1
                    Case Else
                        wt = 1
                End Select

                If Search_Number = -1 Then
                    Weight_ganb(i) = wt * Atari_frq(i) + Group_order(i) + Atari_sum(i)
                Else
                    ' Weight(., 0) is used as a 1-based index into Group_Pair_Order, so it must be
                    ' at least 1 for every digit.
                    Weight_ganb(i) = wt * Atari_frq(i) + Group_order(i) + Atari_sum(i) + Group_Pair_Order(Weight(Search_Number, 0) - 1, Weight(i, 0) - 1)
                End If

            End If
        Next

        '重み付け合計値を割合に変えグループAでのランダム配列を作る
        weight_sum = 0
        For i = 0 To total_ga - 1
            weight_sum = weight_sum + Weight_ganb(Group_A(i))
        Next

        a = 0
        For i = 0 To total_gb - 1
            a = a + Weight_ganb(Group_B(i))
        Next


        '配列Aの書き込み
        wt = weight_sum
        End_CountA = 0
        For i = 0 To total_ga - 1

            ' Share in whole percent, truncated: weights 30, 20 and 50 with total 100 give x = 30,
            ' 20 and 50.
            x = Int((Weight_ganb(Group_A(i)) / wt) * 100.0)

            ' The loop writes x + 1 slots, End_CountA through End_CountA + x, and the next digit
            ' starts writing at End_CountA + x; with the example, End_CountA ends at 100.
            For j = End_CountA To End_CountA + x
                Atari_Board_A(j) = Group_A(i)
            Next
            End_CountA = End_CountA + x

        Next

        '配列Bの書き込み
        wt = a
        End_CountB = 0
        For i = 0 To total_gb - 1

            x = Int((Weight_ganb(Group_B(i)) / wt) * 100.0)

            For j = End_CountB To End_CountB + x
                Atari_Board_B(j) = Group_B(i)
            Next
            End_CountB = End_CountB + x

        Next

        ' Shuffling happens after both boards are full so the random swaps see every slot.
        Shuffle_Board()

    End Sub

    ''' <summary>
    ''' True means the digit may be used; it turns False only when a checked box in GroupBox3 has
    ''' that digit as its text, so every control there is read as a CheckBox.
    ''' </summary>
    Private Function Check_remove_number(num As Short) As Boolean
        Dim d As System.Windows.Forms.CheckBox

        For Each d In GroupBox3.Controls
            If d.Checked = True Then
                If d.Text = CStr(num) Then
                    Return (False)
                End If
            End If
        Next
        Return (True)
    End Function

    ''' <summary>
    ''' Maps the checked radio button's full-width digit text to 0-9; returns -1 when none is
    ''' checked or the checked one shows other text.
    ''' </summary>
    Private Function Check_essential_number() As Short
        Dim r As RadioButton
        Dim Value As String


        'Check essential Number 
        For Each r In gbPrimaryNum.Controls
            If r.Checked = True Then
                Value = r.Text
                If Value = "０" Then
                    Return (0)
                ElseIf Value = "１" Then
                    Return (1)
                ElseIf Value = "２" Then
                    Return (2)
                ElseIf Value = "３" Then
                    Return (3)
                ElseIf Value = "４" Then
                    Return (4)
                ElseIf Value = "５" Then
                    Return (5)
                ElseIf Value = "６" Then
                    Return (6)
                ElseIf Value = "７" Then
                    Return (7)
                ElseIf Value = "８" Then
                    Return (8)
                ElseIf Value = "９" Then
                    Return (9)
                Else
                    Return (-1)
                End If
            End If
        Next
        Return (-1)
    End Function

    ''' <summary>
    ''' Counts each digit over all four positions in draws 1 to start minus 1, the history before
    ''' the search range, and compares the rate with the range itself.
    ''' </summary>
    Private Sub Sum_Check()

        '最終フラグが立ってから１０個前まで
        '直近３０個目が立ってから２９個目までのサムの確認
        Dim Row As N4_Data.numbers4DataSet.numbers4Row
        Dim i As Short
        Dim BuffP(9) As Short
        Dim v As Double
        ReDim Atari_sum(9)

        'SUMチェック　検索期間の数字の密集を探知

        For i = 1 To ToolStripTextBox2.Text - 1
            Row = Numbers4DataSet.numbers4.FindByTIMES(i)
            BuffP(Row.NUM1) = BuffP(Row.NUM1) + 1
            BuffP(Row.NUM2) = BuffP(Row.NUM2) + 1
            BuffP(Row.NUM3) = BuffP(Row.NUM3) + 1
            BuffP(Row.NUM4) = BuffP(Row.NUM4) + 1
        Next


        For i = 0 To 9
            ' Scales the history count to the step length: 400 hits over 1000 prior draws with
            ' step 100 gives 40, and with Atari_frq 35 the stored value is 5.
            v = BuffP(i) * tstbxSearchStep.Text / (ToolStripTextBox2.Text - 1)
            ' Relies on Atari_frq from Draw_Dgv_Frq; CShort rounds the scaled count to the nearest
            ' whole number.
            Atari_sum(i) = CShort(v) - Atari_frq(i)
        Next


    End Sub

    ''' <summary>
    ''' Walks draws from the start box to the end box, collecting per-position counts and each
    ''' digit's last draw, then derives Atari_frq and Atari_board and redraws the rank grid.
    ''' </summary>
    Private Sub Draw_Dgv_Frq()

        Dim Row As N4_Data.numbers4DataSet.numbers4Row
        Dim i, j, k As Short
        Dim nt() As Short
        ReDim Num(3, 9, 2)
        ReDim Atari_board(9)
        ReDim Atari_frq(9)
        Dim ns As Short
        Dim ne As Short

        ' Last draw per position and digit at index digit + 10 * position; zero means not seen in
        ' the range.
        ReDim nt(39)

        'Num(ナンバーズ0から３  数  1,2 は次の当選の距離 )　当選数を加算　（ナンバーズ 数字による数種チェック）


        ns = ToolStripTextBox2.Text
        ne = tstbxSearchEnd.Text

        For i = ns To ne

            Row = Numbers4DataSet.numbers4.FindByTIMES(i)

            Num(0, Row.NUM1, 0) = Row.NUM1
            Num(1, Row.NUM2, 0) = Row.NUM2
            Num(2, Row.NUM3, 0) = Row.NUM3
            Num(3, Row.NUM4, 0) = Row.NUM4

            Num(0, Row.NUM1, 1) = Num(0, Row.NUM1, 1) + 1
            Num(1, Row.NUM2, 1) = Num(1, Row.NUM2, 1) + 1
            Num(2, Row.NUM3, 1) = Num(2, Row.NUM3, 1) + 1
            Num(3, Row.NUM4, 1) = Num(3, Row.NUM4, 1) + 1

            nt(Row.NUM1) = i
            nt(Row.NUM2 + 10) = i
            nt(Row.NUM3 + 20) = i
            nt(Row.NUM4 + 30) = i

        Next

        '各数字の間隔を計算
        For i = 0 To 9

            k = 0
            For j = i To i + 30 Step 10
                ' Gap counts the end draw itself: last seen at 495 with end 500 gives 6, within
                ' the ten-draw window below; an unseen digit gets end plus 1.
                Num(k, i, 2) = ne - nt(j) + 1
                k = k + 1
            Next

            Atari_frq(i) = Atari_frq(i) + Num(0, i, 1)
            If Num(0, i, 2) <= 10 Then
                ' Num(k, i, 0) is i once seen, so the hit is credited to digit i.
                Atari_board(Num(0, i, 0)) = Atari_board(Num(0, i, 0)) + 1
            End If

            Atari_frq(i) = Atari_frq(i) + Num(1, i, 1)
            If Num(1, i, 2) <= 10 Then
                Atari_board(Num(1, i, 0)) = Atari_board(Num(1, i, 0)) + 1
            End If

            Atari_frq(i) = Atari_frq(i) + Num(2, i, 1)
            If Num(2, i, 2) <= 10 Then
                Atari_board(Num(2, i, 0)) = Atari_board(Num(2, i, 0)) + 1
            End If

            Atari_frq(i) = Atari_frq(i) + Num(3, i, 1)
            If Num(3, i, 2) <= 10 Then
                Atari_board(Num(3, i, 0)) = Atari_board(Num(3, i, 0)) + 1
            End If

        Next

        DGV_atariboard_draw()

        Erase nt

    End Sub

    ''' <summary>
    ''' Fills dgvRank with digit, frequency and recency times frequency, then sorts it descending,
    ''' so row order no longer matches digits.
    ''' </summary>
    Private Sub DGV_atariboard_draw()

        Dim i As Short
        Dim w(2) As Object

        dgvRank.Rows.Clear()
        For i = 0 To 9
            w(0) = i
            w(1) = Atari_frq(i)
            w(2) = Atari_board(i) * Atari_frq(i)
            dgvRank.Rows.Add(w)
        Next

        dgvRank.Sort(DataGridViewTextBoxColumn9, System.ComponentModel.ListSortDirection.Descending)
        dgvRank.ClearSelection()

    End Sub

    ''' <summary>
    ''' Lists the draws from the end box down to the start box, newest first; each row also needs
    ''' the draw before it, so draw start minus 1 must be stored.
    ''' </summary>
    Private Sub Draw_Dgv_Result()

        Dim Row As N4_Data.numbers4DataSet.numbers4Row
        Dim Row2 As N4_Data.numbers4DataSet.numbers4Row
        Dim s(9) As Object
        Dim ks As Short
        Dim kss As Short
        Dim i As Short

        kss = ToolStripTextBox2.Text
        ks = tstbxSearchEnd.Text

        '検索期間内の結果を表示
        For i = ks To kss Step -1

            Row = Numbers4DataSet.numbers4.FindByTIMES(i)
            Row2 = Numbers4DataSet.numbers4.FindByTIMES(Row.TIMES - 1)

            s(0) = Row.TIMES
            s(1) = Row.NUMBER 'This Time Number
            s(2) = Row.SUM
            ' Shows odd and even digit counts, since ODD counts the odd digits among four.
            s(3) = Row.ODD.ToString & " : " & (4 - Row.ODD).ToString
            s(4) = N4LIB.Dou_Num(Row.NUMBER)
            s(5) = N4LIB.Dou_2numbers(Row2.NUMBER, Row.NUMBER)

            dgvResult.Rows.Add(s)

        Next

        dgvResult.ClearSelection()

    End Sub

    ''' <summary>
    ''' Returns False when a forecast row already holds the candidate after both pass through
    ''' N4LIB.Sort_Num, so the same digits in another order count as present; an empty grid accepts
    ''' everything.
    ''' </summary>
    Private Function Check_Yosou_Box(Number As String) As Boolean
        Dim rowCount As Short
        Dim nn As String
        Dim mm As String
        Dim i As Short

        rowCount = dgvForecast.RowCount
        If rowCount = 0 Then Return (True)

        nn = N4LIB.Sort_Num(Number)

        For i = 0 To rowCount - 1
            mm = (dgvForecast(2, i).Value & dgvForecast(3, i).Value & dgvForecast(4, i).Value & dgvForecast(5, i).Value)
            mm = N4LIB.Sort_Num(mm)
            If nn = mm Then Return (False)
        Next

        Return (True)

    End Function

    Private Sub Start_Yosou()

        ' Disabled while the run lasts so a second click cannot start another run midway.
        Button4.Enabled = False
        'G-A,G-Bの２つのグループを選択
        If ListBox1.SelectedIndices.Count = 0 Then
            MsgBox("G-A,G-Bのグループ選択は必ず一組選んでください")
        Else
            Randomize()

            ' Sum_Check must come first because the weights read Atari_sum.
            Sum_Check()
            Setup_Board_Weighted()
            Draw_Dgv_Yosou()

        End If
        Button4.Enabled = True

    End Sub

    Private Sub dgvForecast_CellMouseClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvForecast.CellMouseClick

        Dim Row As Short
        Dim Total As Short
        Dim Search_Remain As Short
        Dim StrEntry(3) As String
        Dim StrA As String
        Dim Pre_Search_Period As Short
        Dim ss As String = ""

        ' A click on a header of the empty grid leaves no current row.
        If dgvForecast.CurrentRow Is Nothing Then Exit Sub
        Row = dgvForecast.CurrentRow.Index
        Total = Numbers4DataSet.numbers4.Count
        Search_Remain = tstbxSearchEnd.Text

        StrEntry(0) = dgvForecast(2, Row).Value
        StrEntry(1) = dgvForecast(3, Row).Value
        StrEntry(2) = dgvForecast(4, Row).Value
        StrEntry(3) = dgvForecast(5, Row).Value

        StrA = StrEntry(0) & StrEntry(1) & StrEntry(2) & StrEntry(3)

        If CheckBox10.Checked = True Then
            ' The 999 window end is the search end, so the lookup covers draws up to the range;
            ' otherwise 9999 is passed for both bounds.
            Pre_Search_Period = Check_Tousen(StrA, Search_Remain - 999, Search_Remain, True, ss)
        Else
            Pre_Search_Period = Check_Tousen(StrA, 9999, 9999, True, ss)
        End If

        TextBox8.Text = ss

        ' Transfer is enabled only when a row is selected and the search end equals the number of
        ' stored draws.
        If dgvForecast.SelectedRows.Count <> 0 And Total = tstbxSearchEnd.Text Then
            btn_ktrans.Enabled = True
        End If

    End Sub

    Private Sub dgvResult_SelectionChanged(sender As Object, e As System.EventArgs) Handles dgvResult.SelectionChanged


        Dim Row As N4_Data.numbers4DataSet.numbers4Row
        Dim ss As String
        Dim i As Short
        Dim number As Short
        Dim ss2 As String
        Dim Pre_Search_Period As Short

        ' Clearing the rows for a new search leaves no current row.
        If dgvResult.CurrentRow Is Nothing Then Exit Sub
        i = dgvResult.CurrentRow.Index
        ' Mono selects a row added to the grid before it fills the row's cells.
        If dgvResult(0, i).Value Is Nothing Then Exit Sub

        ss2 = ""

        ' Column 0 holds the draw's TIMES key, used to fetch its date and prize counts and
        ' amounts.
        Row = Numbers4DataSet.numbers4.FindByTIMES(dgvResult(0, i).Value)
        tbxLotDate.Text = Row._DATE.ToString("yyyy年 M月 d日")
        TextBox11.Text = Row.NUM_STRAIG.ToString("0#本")
        TextBox12.Text = Row.MONEY_STRA.ToString("#,###,##0円")
        TextBox13.Text = Row.NUM_BOX.ToString("##0本")
        TextBox14.Text = Row.MONEY_BOX.ToString("#,###,##0円")
        TextBox15.Text = Row.NUM_SSTRAI.ToString("##0本")
        TextBox16.Text = Row.MONEY_SSTR.ToString("#,###,##0円")
        TextBox17.Text = Row.NUM_SBOX.ToString("##0本")
        TextBox18.Text = Row.MONEY_SBOX.ToString("#,###,##0円")


        number = tstbxSearchEnd.Text

        ' Column 1 holds the drawn number, looked up like a forecast row.
        ss = dgvResult(1, i).Value

        If CheckBox10.Checked = True Then
            Pre_Search_Period = Check_Tousen(ss, number - 999, number, True, ss2)
        Else
            Pre_Search_Period = Check_Tousen(ss, 9999, 9999, True, ss2)
        End If

        TextBox8.Text = ss2

    End Sub

    ''' <summary>
    ''' Entry point for a search: validates the range, rebuilds results and frequencies, runs
    ''' Test_parameter, then colours the predicted digits.
    ''' </summary>
    Private Sub Search_start()

        Dim rt As Integer
        Dim num As Integer
        Dim Ns2 As String = "０１２３４５６７８９"

        Dim r As RadioButton

        If N4LIB.Check_Num(tstbxSearchStep.Text) = False Or N4LIB.Check_Num(tstbxSearchEnd.Text) = False Then
            MsgBox("指定された検索期間が正しくありません")
            Exit Sub
        End If

        ' The range end minus the step minus the TextBox7 value must leave at least one draw, and
        ' the step draws before the start, from which Test_parameter scores each draw, must be stored.
        If tstbxSearchEnd.Text - tstbxSearchStep.Text - TextBox7.Text < 1 OrElse ToolStripTextBox2.Text - tstbxSearchStep.Text < 1 Then
            MsgBox("指定された検索期間が正しくありません")
            Exit Sub
        End If


        dgvResult.Rows.Clear()
        Draw_Dgv_Result()
        Draw_Dgv_Frq()
        Test_parameter()

        ' Resets every digit button before highlighting, so colours from an earlier search do not
        ' remain.
        For Each r In gbPrimaryNum.Controls
            r.BackColor = Color.LemonChiffon
        Next

        'この記録から予測される結果
        For rt = 1 To 4
            num = dgvRank(0, PrePre_Rank(rt - 1) - 1).Value
            For Each r In gbPrimaryNum.Controls
                If r.Text = Mid(Ns2, num + 1, 1) Then
                    r.BackColor = Color.PaleGreen
                End If
            Next
        Next

        ' Runs after the PrePre pass so a digit in both rankings ends LimeGreen.
        For rt = 1 To 4
            num = dgvRank(0, Pre_Rank(rt - 1) - 1).Value
            For Each r In gbPrimaryNum.Controls
                If r.Text = Mid(Ns2, num + 1, 1) Then
                    r.BackColor = Color.LimeGreen
                End If
            Next
        Next

    End Sub

End Class

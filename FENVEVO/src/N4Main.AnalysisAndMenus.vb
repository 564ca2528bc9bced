' Analyses a range of past four-digit draws and routes the main window's shortcut keys and menu
' items. Test_parameter takes each draw in the search range and scores the digits 0 to 9 from the
' draws just before it. It ranks the digits, fills the analysis, rank-frequency, group-pair and
' rank-pair grids, and then calls Weighted_by_FrqGroup, which reads the sorted rank-frequency grid
' back into Group_order. Start_Tousen_check marks the forecast grid against the draw after the
' search end, and Check_Tousen counts exact and reordered matches of one number over a range of
' draws. The analysis leaves its results in class fields such as Weight, Pre_Rank, PrePre_Rank,
' Group_Pair_Order and Group_order.
Partial Public Class N4Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' For each draw n from the start box to the end box, scores the digits from the Step draws
    ''' just before n, ranks them 1 to 10, then records where draw n's own digits fell. Every draw
    ''' number from start minus Step up to the end must exist in the table, because FindByTIMES
    ''' results are used without a check.
    ''' </summary>
    Private Sub Test_parameter()
        Dim Ranking() As Short
        Dim i, j, k, kk As Short

        Dim Num_Code(9) As Short
        Dim Pre_Poi As Short
        Dim Yesterday(9) As Short
        Dim strr As String
        Dim Next_Num(,) As Short
        Dim Num_Time As Integer = 0
        Dim Sum_Rank() As Short
        Dim Rank_Time As Integer = 0
        Dim Table_Time(,,) As Short
        Dim DB_Time() As Short
        Dim Sum_Weight() As Short
        Dim Detect() As Short

        Sum_Rank = New Short(9) {}
        ' Pre_Rank and PrePre_Rank are class fields reset here; the kk loop below fills them with
        ' the four ranks of the last and second-to-last draws of the range.
        Ranking = New Short() {0, 0, 0, 0}
        Pre_Rank = New Short() {0, 0, 0, 0}
        PrePre_Rank = New Short() {0, 0, 0, 0}

        ' Implicit conversion of the box text, so text that is not a whole number throws here.
        Dim ST_data As Short = ToolStripTextBox2.Text
        Dim ED_data As Short = tstbxSearchEnd.Text
        dgvAnaly.Rows.Clear()
        dgvRankFrq.Rows.Clear()
        dgvGroupPair.Rows.Clear()
        dgvRankPair.Rows.Clear()

        ' Next_Num(size - 1, hits) counts draws by how many digits the high-weight set held (1 to
        ' 10) and how many drawn digits fell into it (0 to 4).
        Next_Num = New Short(9, 4) {}
        Dim List(15) As Object
        ' Group_Pair_Order(a, b) counts how often zero-based ranks a and b appear together in one
        ' draw; the loop writes only a <= b, and the mirror step afterwards fills the rest.
        Group_Pair_Order = New Short(9, 9) {}

        For n As Short = ST_data To ED_data

            ' ReDim clears these for each draw, so every tally describes only the window before n.
            ' Table_Time(pos, digit, slot) keeps the digit in slot 0 once it has been seen at that
            ' position, its count in slot 1 and its gap in slot 2.
            ReDim Table_Time(3, 9, 2)
            ReDim DB_Time(9)
            ReDim Sum_Weight(9)
            ReDim List(15)
            ReDim Detect(39)

            ' With n = 500 and Step 10, this reads draws 490 to 499; n itself is never part of its
            ' own window.
            For i = n - CDbl(tstbxSearchStep.Text) To n - 1

                Dim myItem As numbers4DataSet.numbers4Row = Numbers4DataSet.numbers4.FindByTIMES(i)

                Table_Time(0, myItem.NUM1, 0) = myItem.NUM1
                Table_Time(1, myItem.NUM2, 0) = myItem.NUM2
                Table_Time(2, myItem.NUM3, 0) = myItem.NUM3
                Table_Time(3, myItem.NUM4, 0) = myItem.NUM4

                Table_Time(0, myItem.NUM1, 1) += 1
                Table_Time(1, myItem.NUM2, 1) += 1
                Table_Time(2, myItem.NUM3, 1) += 1
                Table_Time(3, myItem.NUM4, 1) += 1

                ' Detect(pos * 10 + digit) keeps the latest draw in which the digit stood at that
                ' position; the window runs upward, so later draws overwrite earlier ones.
                Detect(myItem.NUM1) = i
                Detect(myItem.NUM2 + 10) = i
                Detect(myItem.NUM3 + 20) = i
                Detect(myItem.NUM4 + 30) = i
                '数字の該当

            Next

            For K1 As Short = 0 To 9
                ' A gap of 1 means the previous draw. A digit absent from the window leaves Detect
                ' at 0, so its gap equals n.
                Table_Time(0, K1, 2) = n - Detect(K1)
                Table_Time(1, K1, 2) = n - Detect(K1 + 10)
                Table_Time(2, K1, 2) = n - Detect(K1 + 20)
                Table_Time(3, K1, 2) = n - Detect(K1 + 30)

                ' Sum_Weight totals the digit's appearances over all four positions. DB_Time
                ' counts the positions where it appeared within the last 10 draws, indexed through
                ' slot 0, which holds K1 only after the digit was seen there.
                Sum_Weight(K1) += Table_Time(0, K1, 1)
                If Table_Time(0, K1, 2) <= 10 Then DB_Time(Table_Time(0, K1, 0)) += 1

                Sum_Weight(K1) += Table_Time(1, K1, 1)
                If Table_Time(1, K1, 2) <= 10 Then DB_Time(Table_Time(1, K1, 0)) += 1

                Sum_Weight(K1) += Table_Time(2, K1, 1)
                If Table_Time(2, K1, 2) <= 10 Then DB_Time(Table_Time(2, K1, 0)) += 1

                Sum_Weight(K1) += Table_Time(3, K1, 1)
                If Table_Time(3, K1, 2) <= 10 Then DB_Time(Table_Time(3, K1, 0)) += 1
            Next
            j = 0
            k = 0
            For k1 As Short = 0 To 9 Step 1
                ' Weight(d, 1) is appearances times recent positions, and Weight(d, 0) restarts at
                ' rank 1. A digit seen 6 times and recently in 2 positions scores 12, which meets
                ' a Step of 10 and joins Num_Code; lower scores go to Yesterday. j and k end as
                ' the two set sizes, which add up to 10.
                Weight(k1, 0) = 1
                Weight(k1, 1) = Sum_Weight(k1) * DB_Time(k1)
                If Weight(k1, 1) >= CDbl(tstbxSearchStep.Text) Then
                    Num_Code(j) = k1
                    j += 1
                Else
                    Yesterday(k) = k1
                    k += 1
                End If
            Next k1

            ' Each rank is 1 plus the number of digits with a larger weight, so ranks stay within
            ' 1 to 10. Equal weights are split by adding 1 to the higher digit's weight. If digits
            ' 2 and 5 both score 12, pass i=2, kk=5 lifts digit 5 to 13, and the later pass i=5,
            ' kk=2 then moves digit 2 one rank down.
            For i = 0 To 9
                For kk = 0 To 9
                    If i <> kk And Weight(i, 1) > Weight(kk, 1) Then Weight(kk, 0) += 1

                    If i <> kk And Weight(i, 1) = Weight(kk, 1) Then
                        If i > kk Then
                            Weight(i, 1) += 1
                        Else
                            Weight(kk, 1) += 1
                        End If
                    End If
                Next kk
            Next i

            ' Draw n is the one being judged: its row shows the draw number, the number with its
            ' digit sum, and how many of its digits fell into each set.
            Dim myItem1 As numbers4DataSet.numbers4Row = Numbers4DataSet.numbers4.FindByTIMES(n)
            List(0) = n
            List(1) = " " + myItem1.NUMBER.ToString + " (" + (myItem1.NUM1 + myItem1.NUM2 + myItem1.NUM3 + myItem1.NUM4).ToString + ")"
            ' Running digit-sum total for the average label at the end.
            Num_Time += (myItem1.NUM1 + myItem1.NUM2 + myItem1.NUM3 + myItem1.NUM4)

            Pre_Poi = 0
            ' A digit drawn twice counts twice, because each position is checked against each
            ' member. The tally is skipped for an empty high-weight set, where j - 1 would be -1.
            If j <> 0 Then
                For i = 0 To j - 1
                    If myItem1.NUM1 = Num_Code(i) Then Pre_Poi += 1
                    If myItem1.NUM2 = Num_Code(i) Then Pre_Poi += 1
                    If myItem1.NUM3 = Num_Code(i) Then Pre_Poi += 1
                    If myItem1.NUM4 = Num_Code(i) Then Pre_Poi += 1
                Next i
                Next_Num(j - 1, Pre_Poi) += 1
            End If
            List(2) = Pre_Poi.ToString + "  (" + j.ToString + ")"

            ' Same count against the low-weight set; it is shown in the row but not tallied.
            Pre_Poi = 0
            If k <> 0 Then
                For i = 0 To k - 1
                    If myItem1.NUM1 = Yesterday(i) Then Pre_Poi += 1
                    If myItem1.NUM2 = Yesterday(i) Then Pre_Poi += 1
                    If myItem1.NUM3 = Yesterday(i) Then Pre_Poi += 1
                    If myItem1.NUM4 = Yesterday(i) Then Pre_Poi += 1
                Next i
            End If
            List(3) = Pre_Poi.ToString + "  (" + k.ToString + ")" '前々回の未該当数字数

            ' Ranks are 1..10; minus 1 gives the 0..9 index used by Sum_Rank and Rank_Letters.
            Sum_Rank(Weight(myItem1.NUM1, 0) - 1) += 1
            Sum_Rank(Weight(myItem1.NUM2, 0) - 1) += 1
            Sum_Rank(Weight(myItem1.NUM3, 0) - 1) += 1
            Sum_Rank(Weight(myItem1.NUM4, 0) - 1) += 1

            ' The four zero-based ranks are joined, passed through N4LIB.Sort_Num and split back
            ' one character each; this works because every rank here is a single digit from 0 to
            ' 9.
            Ranking(0) = Weight(myItem1.NUM1, 0) - 1
            Ranking(1) = Weight(myItem1.NUM2, 0) - 1
            Ranking(2) = Weight(myItem1.NUM3, 0) - 1
            Ranking(3) = Weight(myItem1.NUM4, 0) - 1
            strr = Ranking(0).ToString + Ranking(1).ToString + Ranking(2).ToString + Ranking(3).ToString
            strr = N4LIB.Sort_Num(strr)

            Ranking(0) = Strings.Left(strr, 1)
            Ranking(1) = Mid(strr, 2, 1)
            Ranking(2) = Mid(strr, 3, 1)
            Ranking(3) = Strings.Right(strr, 1)

            ' Counts each of the six pairs among the four ranks once, with the smaller rank first,
            ' so only the upper triangle fills (the diagonal catches repeated ranks). j and k are
            ' reused here, after the set sizes have been consumed.
            For j = 0 To 2
                For k = j + 1 To 3
                    If Ranking(j) <= Ranking(k) Then
                        Group_Pair_Order(Ranking(j), Ranking(k)) += 1
                    Else
                        Group_Pair_Order(Ranking(k), Ranking(j)) += 1
                    End If
                Next k
            Next j

            ' Rank letters of the four digits in draw order, followed by the sum of their ranks,
            ' which lies between 4 and 40.
            List(4) = Rank_Letters(Weight(myItem1.NUM1, 0) - 1) + Rank_Letters(Weight(myItem1.NUM2, 0) - 1) + Rank_Letters(Weight(myItem1.NUM3, 0) - 1) + Rank_Letters(Weight(myItem1.NUM4, 0) - 1) + " (" + (Weight(myItem1.NUM1, 0) + Weight(myItem1.NUM2, 0) + Weight(myItem1.NUM3, 0) + Weight(myItem1.NUM4, 0)).ToString + ")"
            Rank_Time += (Weight(myItem1.NUM1, 0) + Weight(myItem1.NUM2, 0) + Weight(myItem1.NUM3, 0) + Weight(myItem1.NUM4, 0))

            For kk = 0 To 3
                Select Case kk
                    Case 0
                        ' j picks the list column for the rank, so rank 1 maps to column 5 and
                        ' rank 10 to column 14.
                        j = Weight(myItem1.NUM1, 0) + 4
                    Case 1
                        j = Weight(myItem1.NUM2, 0) + 4
                    Case 2
                        j = Weight(myItem1.NUM3, 0) + 4
                    Case Else
                        j = Weight(myItem1.NUM4, 0) + 4
                End Select

                ' Repeats of one rank within a draw raise the mark from ○ to ◎, then ● and ★. A
                ' fresh entry is Nothing, which CStr turns into an empty string, so it falls
                ' through to ○.
                If CStr(List(j)) = "●" Then
                    List(j) = "★"
                Else
                    If CStr(List(j)) = "◎" Then
                        List(j) = "●"
                    Else
                        If CStr(List(j)) = "○" And Not List(j) Is Nothing Then
                            List(j) = "◎"
                        Else
                            List(j) = "○"
                        End If
                    End If
                End If

                ' j - 4 is the one-based rank; it is kept only for the last two draws of the
                ' range.
                If n = ED_data Then
                    Pre_Rank(kk) = j - 4
                ElseIf n = (ED_data - 1) Then
                    PrePre_Rank(kk) = j - 4
                End If
            Next kk

            dgvAnaly.Rows.Add(List)
        Next n

        ' Characters 2 to 5 of column 1 are the four digits after the leading space, and each
        ' digit d paints column d + 5. For example, " 0372" paints columns 5, 8, 12 and 7.
        For i = 0 To dgvAnaly.RowCount - 1
            For k = 2 To 5
                j = Mid(dgvAnaly(1, i).Value, k, 1)
                dgvAnaly(j + 5, i).Style.BackColor = Color.Yellow
            Next k
        Next i

        ' Mirroring makes the matrix symmetric, so either index order reads the same count.
        For i = 0 To 9
            For k = i To 9
                Group_Pair_Order(k, i) = Group_Pair_Order(i, k)
            Next k
        Next i

        ' The sort comes after the highlighting, which addresses rows by their position.
        dgvAnaly.Sort(Column9, System.ComponentModel.ListSortDirection.Descending)

        ' Mono adds a cell for each value set past a grid's columns and then fails on it, so the
        ' list is cut before the grids below.
        ReDim List(2)
        For kk = 0 To 9
            List(0) = Rank_Letters(kk)
            List(1) = Sum_Rank(kk)

            dgvRankFrq.Rows.Add(List)
        Next

        dgvRankFrq.Sort(Column18, System.ComponentModel.ListSortDirection.Descending)

        dgvRankFrq.ClearSelection()
        ' Weighted_by_FrqGroup reads dgvRankFrq by row position, so it has to follow both the fill
        ' and the sort.
        Weighted_by_FrqGroup()

        ' Fifty rows: set size i shown as i : 10 - i (high against low) and hits j shown as j : 4
        ' - j, each with its Next_Num tally.
        For i = 1 To 10
            For j = 0 To 4
                List(0) = i.ToString + " : " + (10 - i).ToString
                List(1) = j.ToString + " : " + (4 - j).ToString
                List(2) = Next_Num(i - 1, j)
                dgvGroupPair.Rows.Add(List)
            Next j
        Next i
        dgvGroupPair.Sort(Column21, System.ComponentModel.ListSortDirection.Descending)

        ' ReDim without Preserve drops the old values; rank pairs that never occurred get no row.
        ReDim List(1)
        For i = 0 To 9
            For j = i To 9
                If Group_Pair_Order(i, j) <> 0 Then
                    List(0) = (Rank_Letters(i) + Rank_Letters(j))
                    List(1) = Group_Pair_Order(i, j)
                    dgvRankPair.Rows.Add(List)
                End If
            Next j
        Next i
        dgvRankPair.Sort(Column25, System.ComponentModel.ListSortDirection.Descending)
        dgvRankPair.ClearSelection()
        ' Both sums run over the draws ST_data to ED_data.
        lblAVGSum.Text = ("平均:" + CStr(CInt(Num_Time / (ED_data - ST_data + 1))))
        ' CInt rounds the mean to a whole number, to even on halves; a rank total of 215 over 10
        ' draws gives 21.5, which becomes 22.
        lblAVGRank.Text = ("平均:" + CStr(CInt(Rank_Time / (ED_data - ST_data + 1))))

        Table_Time = Nothing
        DB_Time = Nothing
        Next_Num = Nothing
        Detect = Nothing
        Sum_Weight = Nothing
    End Sub
    ''' <summary>
    ''' Rebuilds Group_order from the sorted rank-frequency grid. For each row it finds the index of
    ''' the row's rank letter in Rank_Letters, reads column 0 of dgvRank at that index, and stores
    ''' the row's count under that value. dgvRankFrq needs ten rows, and dgvRank's column-0 values
    ''' must lie in 0 to 9 to index Group_order.
    ''' </summary>
    Private Sub Weighted_by_FrqGroup()

        Dim myTemp, Tempnum, Sum_lines As Short
        Dim Temp_voices(9) As Short

        Group_order = New Short(9) {}

        ' The counts are copied first; the lookup below walks the rows in the order the descending
        ' sort left them.
        For Sum_lines = 0 To 9 Step 1
            Temp_voices(Sum_lines) = dgvRankFrq(1, Sum_lines).Value
        Next
        For Sum_lines = 0 To 9
            For Tempnum = 0 To 9
                If (dgvRankFrq(0, Sum_lines).Value = Rank_Letters(Tempnum)) Then Exit For
            Next

            myTemp = dgvRank(0, Tempnum).Value
            Group_order(myTemp) = Temp_voices(Sum_lines)

        Next
    End Sub

    ''' <summary>
    ''' After this call, readers of these class arrays see Nothing until the arrays are assigned
    ''' again, as Weighted_by_FrqGroup does for Group_order.
    ''' </summary>
    Private Sub Mem_Erase()

        Atari_board = Nothing
        Atari_frq = Nothing
        Group_order = Nothing
        Num = Nothing
        Pro_Number = Nothing

    End Sub

    ''' <summary>
    ''' Marks each forecast row against the draw right after the search end. Column 0 gets S when
    ''' the digits match in the same order, B when they match after N4LIB.Sort_Num on both, and ×
    ''' otherwise. Any digit cell that matches a drawn digit turns red.
    ''' </summary>
    Private Sub Start_Tousen_check()

        Dim i, j, k As Short
        Dim Next_Str As String
        Dim Pre_Str As String
        Dim p_Preset() As Short
        Dim Cnt_Dimens As Short
        Dim Start_str(3), End_str As String
        Dim Pre_Num As String
        Dim Present_Dimens As Short = Numbers4DataSet.numbers4.Count
        ' Stops when the search end equals the row count, before draw end + 1 is looked up.
        If (CShort(tstbxSearchEnd.Text) = Present_Dimens) Then Exit Sub

        ReDim p_Preset(3)
        Cnt_Dimens = dgvForecast.RowCount

        If Cnt_Dimens = 0 Then
            Exit Sub '未記入
        Else

            ' Text + 1 adds numerically under late binding, so an end of 500 looks up draw 501.
            Dim myItem1 As numbers4DataSet.numbers4Row = Numbers4DataSet.numbers4.FindByTIMES(tstbxSearchEnd.Text + 1)
            End_str = myItem1.NUMBER

            For i = 0 To Cnt_Dimens - 1 Step 1
                Start_str(0) = dgvForecast(2, i).Value
                Start_str(1) = dgvForecast(3, i).Value
                Start_str(2) = dgvForecast(4, i).Value
                Start_str(3) = dgvForecast(5, i).Value
                Pre_Str = Start_str(0) + Start_str(1) + Start_str(2) + Start_str(3)
                Next_Str = N4LIB.Sort_Num(End_str)
                Pre_Num = N4LIB.Sort_Num(Pre_Str)

                If String.Compare(End_str, Pre_Str) = 0 Then
                    dgvForecast(0, i).Value = "S"
                    dgvForecast(0, i).Style.BackColor = Color.LightSkyBlue
                Else
                    If String.Compare(Next_Str, Pre_Num) = 0 Then
                        dgvForecast(0, i).Value = "B"
                        dgvForecast(0, i).Style.BackColor = Color.LightSkyBlue
                    Else
                        dgvForecast(0, i).Value = "×"

                    End If
                End If

                p_Preset(0) = myItem1.NUM1
                p_Preset(1) = myItem1.NUM2
                p_Preset(2) = myItem1.NUM3
                p_Preset(3) = myItem1.NUM4

                ' Each drawn digit is used up by setting it to -1 once matched, so a repeat counts
                ' only as often as it was drawn. A draw of 1123 against forecast 1, 1, 5, 1
                ' reddens the first two 1s but not the last.
                For j = 2 To 5
                    For k = 0 To 3
                        If p_Preset(k) = CShort(dgvForecast(j, i).Value) Then
                            dgvForecast(j, i).Style.BackColor = Color.Red
                            p_Preset(k) = -1
                            Exit For
                        End If
                    Next k
                Next j

            Next i
            dgvForecast.Invalidate() ' Mono repaints no cell whose Style alone changed.
        End If
    End Sub

    ''' <summary>
    ''' Counts draws from ST_Times to ED_Times that match the first four characters of Number
    ''' exactly, and draws that match only after N4LIB.Sort_Num; an exact match is not also counted
    ''' as reordered. Returns exact times 100 plus reordered, so 2 and 3 give 203. With Flag set, it
    ''' also writes a text report into result.
    ''' </summary>
    Public Function Check_Tousen(ByVal Number As String, ByVal ST_Times As Short, ByVal ED_Times As Short, ByVal Flag As Boolean, ByRef result As String) As Short

        Dim Output_Data(,) As Short
        Dim St_Num(), Pre_Times As Short
        Dim Val_Number, Temp_Num, Val_Box As Short
        Dim Pre_Str, Call_number As String
        Dim Str_Number As String
        Dim myItem As numbers4DataSet.numbers4Row

        Pre_Times = 0
        ReDim St_Num(1)

        ' 9999 in either bound selects the whole table, from 1 to the binding source's row count.
        If ST_Times = 9999 Or ED_Times = 9999 Then
            ST_Times = 1
            ED_Times = Numbers4BindingSource.Count
        End If
        Str_Number = Strings.Left(Number, 4)
        Pre_Str = N4LIB.Sort_Num(Str_Number)

        ' Each row holds up to 501 draw numbers for its kind, indexed by the running counts in
        ' St_Num.
        ReDim Output_Data(1, 500)
        For Val_Number = ST_Times To ED_Times

            myItem = Numbers4DataSet.numbers4.FindByTIMES(Val_Number)
            Call_number = N4LIB.Sort_Num(myItem.NUMBER)

            If Str_Number = myItem.NUMBER Then
                Output_Data(0, St_Num(0)) = myItem.TIMES
                St_Num(0) += 1
            Else
                If Call_number = Pre_Str Then
                    Output_Data(1, St_Num(1)) = myItem.TIMES
                    St_Num(1) += 1
                End If
            End If
        Next Val_Number
        If Flag = True Then
            result = ""

            For Temp_Num = 0 To 1
                Select Case Temp_Num
                    Case 0
                        result += "ストレート当選" + vbTab
                    Case 1
                        result += "ボックス当選" + vbTab
                End Select

                If St_Num(Temp_Num) = 0 Then
                    result += "該当なし" + vbNewLine
                Else
                    result += Str(St_Num(Temp_Num)) + "回" + vbNewLine + vbNewLine
                End If
                ' Draw numbers are separated by tabs, with a line break after indices 5, 10, 15
                ' and so on. The first line therefore holds six numbers and later lines five. Str
                ' puts a leading space before positive numbers.
                For Val_Box = 0 To St_Num(Temp_Num) - 1
                    If Val_Box Mod 5 = 0 And Val_Box <> 0 Then
                        result += Str(Output_Data(Temp_Num, Val_Box)) + vbNewLine
                    Else
                        result += Str(Output_Data(Temp_Num, Val_Box)) + vbTab
                    End If
                Next Val_Box
                result += vbNewLine + vbNewLine
            Next Temp_Num
        End If

        Check_Tousen = St_Num(0) * 100 + St_Num(1)
        Output_Data = Nothing
    End Function
    ''' <summary>
    ''' Form-wide shortcuts. The mask drops Ctrl, Shift and Alt, so Ctrl+S also starts a search.
    ''' Returning True marks the key as handled; F12 and all other keys fall through to the base
    ''' handler.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean

        Select Case keyData And Keys.KeyCode
            Case Keys.S
                Search_start()
                Return True

            Case Keys.E
                Start_Yosou()
                Return True

            Case Keys.C
                ' C runs the check only while the check button is enabled, but the key is consumed
                ' either way.
                If btn_touchack.Enabled = True Then Start_Tousen_check()
                Return True

            Case Keys.F12

            Case Keys.Escape
                Post_Process()
                Return True

        End Select
        Return MyBase.ProcessDialogKey(keyData)

    End Function
    Private Sub textbox4_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Redraws the frequency grid on each key release.
        Draw_Dgv_Frq()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Search_start()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        dgvRankPair.ClearSelection()
        dgvRankFrq.ClearSelection()
        dgvRank.ClearSelection()
        Start_Yosou()
    End Sub
    Private Sub btn_touchack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_touchack.Click
        Start_Tousen_check()
    End Sub

    Private Sub TextBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox1.MouseClick
        TextBox1.Select()
    End Sub

    Private Sub TSMI_END_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMI_END.Click
        Post_Process()
    End Sub

    Private Sub マニュアル入力ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles マニュアル入力ToolStripMenuItem.Click

        ' The entry dialog is modal; it is disposed afterwards because a form shown with
        ' ShowDialog is not disposed when it closes.
        Dim N4Input As New N4_Data.N4NewDT()
        N4Input.ShowDialog(Me)
        N4Input.Dispose()

    End Sub
    Private Sub 自動ダウンロードToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 自動ダウンロードToolStripMenuItem.Click

        ' Only an OK result stores today's date in the settings, reloads the table and reruns
        ' Pre_Process. The reload comes first so Pre_Process sees the new rows.
        If N4Download_Lottery.ShowDialog() = DialogResult.OK Then
            My.Settings.Setting9 = Today
            Numbers4TableAdapter.Fill(Numbers4DataSet.numbers4)
            Pre_Process()
        End If
    End Sub
    Private Sub TSMIbuy_record_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMIbuy_record.Click

        Dim frm As New N4_Data.Buyloto()
        frm.ShowDialog(Me)
        frm.Dispose()

    End Sub

    Private Sub 当選検索ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 当選検索ToolStripMenuItem.Click
        Dim frm As New N4_Data.Check()
        frm.ShowDialog(Me)
        frm.Dispose()
    End Sub
    Private Sub 出現分析ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 出現分析ToolStripMenuItem.Click
        Dim fn4Analy As New N4_Analy.N4Analy()
        fn4Analy.ShowDialog(Me)
        fn4Analy.Dispose()

    End Sub
    Private Sub ヘルプToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ヘルプToolStripMenuItem.Click

        ' Starts the browser with the help page address and blocks until the new process is idle
        ' for input.
        Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start("iexplore.exe", "  http://soft.example/soft/FENVEVO_help.html")

        p.WaitForInputIdle()
    End Sub
    Private Sub バージョン情報ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles バージョン情報ToolStripMenuItem.Click

        Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start("iexplore.exe", "http://soft.example/")
        p.WaitForInputIdle()

    End Sub

    Private Sub tsmVersionInfo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmVersionInfo.Click
        ' In the trial, only the licence flag is cleared; the user and key fields keep whatever
        ' values they held before.
        Version.timeRemain = RemainDays
        If flagProbation = False Then
            Version.Lisence = True
            Version.LisenceUser = UserName
            Version.LisenceKey = UserLisenceKey
        Else
            Version.Lisence = False

        End If
        Version.ShowDialog(Me)
    End Sub

    Private Sub TSMIlatest_load_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSMIlatest_load.Click
        Setting.ShowDialog(Me)
    End Sub

End Class

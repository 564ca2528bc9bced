''' <summary>
''' Loads every stored four-digit draw into the typed data set, then counts patterns over a chosen
''' range of draw numbers and shows each count in its own DataGridView. The load event, the Enter
''' key in the period box or the end-draw box, and the buttons all reset the shared totals with
''' clearvalue, read the start from tbx_sttimes and the end from ComboBox2, and then call list_draw.
''' list_draw fills local count arrays in a single pass over the range and hands them to the eleven
''' Draw_DGV methods. Dosuu_sum is the one total kept across methods: list_draw adds to it and
''' Draw_DGV1 averages it, so it must be cleared before each run. The period typed in tbx_kikan is
''' the divisor for every percentage column, and the start box is kept equal to end minus period
''' plus one.
''' </summary>
Public Class N4Analy
    ''' <summary>
    ''' Added to in list_draw for every draw that passes the weekday filter, and divided by the
    ''' period in Draw_DGV1 to give the average row; it is not local, so it keeps growing unless
    ''' clearvalue runs first.
    ''' </summary>
    Dim Dosuu_sum As Integer 'Sumの総数
    Dim Dosuu_souwa As Short 'ぞろ目出現の総数
    Dim Dosuu_renban As Short '連番出現の総数
    Dim Dosuu_keta As Short '桁出現の総数
    Dim Dosuu_douban As Short '同番出現の総数
    Dim Dosuu_odev As Short '奇数偶数出現の総数
    Dim Dosuu_hipari As Short '低数字７以上の出現数
    ''' <summary>
    ''' Set from the row count on load; it sets the last combo item and the default end of the
    ''' range.
    ''' </summary>
    Dim Max_rows As Short '表の大きさ
    Dim toolTip As System.Windows.Forms.ToolTip 'ツールチップ用変数
    '
    Private N4LIB As New N4_Lib.N4LIB

    ''' <summary>
    ''' Fills the table, centres the form, lists end draws from 1000 up to the row count, and draws
    ''' the first report over the last 100 draws.
    ''' </summary>
    Private Sub N4Analy_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        ' The whole table is loaded here, before anything looks up rows by draw number.
        Me.Numbers4TableAdapter.Fill(Me.Numbers4DataSet.numbers4)
        Cursor.Current = Cursors.Default
        '   フォーム表示位置の初期化
        Me.Top = CInt((Screen.PrimaryScreen.WorkingArea.Height - Me.Height) / 2)
        Me.Left = CInt((Screen.PrimaryScreen.WorkingArea.Width - Me.Width) / 2)
        ' With 1500 rows, Max_rows is 1500, and the combo gets 501 items, 1000 through 1500.
        Max_rows = Numbers4DataSet.numbers4.Count
        ' Entry k holds k + 1000, so an item's index is its draw number minus 1000;
        ' ComboBox2_KeyDown relies on that mapping.
        Dim Master(0 To Max_rows - 1000) As Short
        For Cnt As Short = 0 To Max_rows - 1000
            Master(Cnt) = Cnt + 1000
        Next
        Dim S_times As Short = 100
        Dim E_times As Short = Max_rows
        ' Start is inclusive, e.g. end 1500 and period 100 give 1500 - 100 + 1 = 1401, so draws
        ' 1401 to 1500 make exactly 100.
        Dim St_times As Short = E_times - S_times + 1
        tbx_kikan.Text = CStr(S_times)
        tbx_sttimes.Text = CStr(St_times)
        '開始点と検索期間は100回とする
        ComboBox2.BeginUpdate()
        For Cnt As Short = 0 To Max_rows - 1000
            ComboBox2.Items.Add(Master(Cnt)) 'コンボボックスにデータを追加
        Next
        ComboBox2.EndUpdate()
        Master = Nothing
        ' Picks the last item, the newest end draw. tbx_kikan is already set, so the
        ' SelectedIndexChanged handler recomputes the same start it was given above.
        ComboBox2.SelectedIndex = Max_rows - 1000

        ' An empty weekday name counts every draw; Dosuu_sum is still zero on this first run, so
        ' clearvalue is not needed here.
        list_draw(St_times, E_times, "", False)
        setToolTip() '分析ツールチップの設定

    End Sub

    ''' <summary>
    ''' Focus is given once the form is visible, so typing goes to the end-draw box first.
    ''' </summary>
    Private Sub N4Analy_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        'コンボボックスのフォーカスを設定する
        ComboBox2.Focus()
    End Sub

    ''' <summary>
    ''' Walks draws st to ed inclusive, compares each with the one and two draws before it, and adds
    ''' each draw that matches day_name (or every draw when day_name is empty) into the local
    ''' arrays. Each array is then passed to its Draw_DGV method. Only Dosuu_sum outlives the call.
    ''' </summary>
    Private Sub list_draw(ByVal st As Short, ByVal ed As Short, ByVal day_name As String, ByVal bns As Boolean)
        ' Seven SUM ranges, matching the seven labels in Draw_DGV1.
        Dim Tabl1(0 To 6) As Short
        ' Indexed directly by the value N4LIB.Odd_Even returns, so that value must be 0 to 4;
        ' Draw_DGV2 labels these five slots.
        Dim num_data(0 To 4) As Short
        ' One digit tally per position: dou_num for NUM1 through dou_num4 for NUM4, each indexed
        ' by the digit 0 to 9.
        Dim dou_num(0 To 9) As Short
        Dim dou_num2(0 To 9) As Short
        Dim dou_num3(0 To 9) As Short
        Dim dou_num4(0 To 9) As Short
        ' One digit tally per weekday: num_d5 Monday, num_d6 Tuesday, num_d7 Wednesday, num_d8
        ' Thursday, num_d1 Friday, as the Select below assigns them.
        Dim num_d1(0 To 9) As Short
        Dim num_d5(0 To 9) As Short
        Dim num_d6(0 To 9) As Short
        Dim num_d7(0 To 9) As Short
        Dim num_d8(0 To 9) As Short
        '
        Dim ac_lis(0 To 3) As Short '前回との同位同番件数
        Dim aee_lis(0 To 3) As Short '前々回との同位同番件数
        '
        Dim dmy_na As String '曜日名
        '
        Dim num_dmy As Short
        '
        Dim dous(0 To 2) As Short
        ' Slot 0 counts draws whose SUM equals the previous draw's, slot 1 the draw two before.
        Dim sum_temp(0 To 1) As Short
        ' Indexed by how many of the four digits are 0 to 4, so slot 0 means none low and slot 4
        ' means all low.
        Dim tempv(0 To 4) As Short
        ' Slots: 0 no match with previous, 1 no match with two before, 2 match with previous, 3
        ' match with two before, 4 both, 5 either.
        Dim tempak(0 To 5) As Short
        ' Indexed by a two-digit pair code 00 to 99 built from two characters of the digit string.
        Dim num_temp(0 To 100) As Short
        '
        Dim rw, i1, i2 As Short
        Dim na As String
        Dim na_name() As Char
        Dim na_ptr, na_ptr2, na_num As Integer
        '
        Dim ma1, ma2 As Short
        'エラーチェック'
        If st < 3 Then
            ' A start below 3 is refused so that rw - 2, the earliest lookup, is never below 1.
            MsgBox("指定回数が不正です")
            Exit Sub
        End If
        ' Per digit, how many position pairs within one draw hold that same digit.
        Dim Dosuu_souwa_w(9) As Short
        '
        For rw = st To ed
            ' FindByTIMES is the typed table's primary-key lookup on the draw number, so rw is
            ' taken as a draw number, not a row position.
            Dim rtn_daTa As Numbers4DataSet.numbers4Row = Numbers4DataSet.numbers4.FindByTIMES(rw)
            Dim rtn_da1 As Numbers4DataSet.numbers4Row = Numbers4DataSet.numbers4.FindByTIMES(rw - 1)
            Dim rtn_da2 As Numbers4DataSet.numbers4Row = Numbers4DataSet.numbers4.FindByTIMES(rw - 2)
            '
            '曜日指定の場合は前の処理'
            If WeekdayName(Weekday(rtn_daTa._DATE)) = day_name Or day_name = "" Then
                '前回・前々回とSumが同じ
                If rtn_da1.SUM = rtn_daTa.SUM Then
                    ' Compares whole SUM values only; the digits need not match.
                    sum_temp(0) += 1
                End If
                If rtn_da2.SUM = rtn_daTa.SUM Then
                    sum_temp(1) += 1
                End If
                '
                '低数字（０～４）の個数
                num_dmy = 0
                ' Each digit 0 to 4 adds one, e.g. 3, 8, 0, 5 gives num_dmy = 2 and adds to
                ' tempv(2).
                If rtn_daTa.NUM1 <= 4 Then
                    num_dmy += 1
                End If
                If rtn_daTa.NUM2 <= 4 Then
                    num_dmy += 1
                End If
                If rtn_daTa.NUM3 <= 4 Then
                    num_dmy += 1
                End If
                If rtn_daTa.NUM4 <= 4 Then
                    num_dmy += 1
                End If
                tempv(num_dmy) += 1
                'ペア出現頻度'
                na = N4LIB.Sort_Num(rtn_daTa.NUMBER)
                ' The string from Sort_Num is split into characters, and the nested loops take the
                ' six position pairs (0,1), (0,2), (0,3), (1,2), (1,3), (2,3), so each draw adds
                ' six pair counts. The string must have at least four digit characters.
                na_name = CType(na, Char())
                For na_ptr = 0 To 2
                    For na_ptr2 = na_ptr + 1 To 3
                        ' A character goes through CStr to CInt to give its digit value, e.g.
                        ' characters '3' and '7' give 3 * 10 + 7 = 37.
                        na_num = CInt(CStr(na_name(na_ptr))) * 10 + CInt(CStr(na_name(na_ptr2)))
                        num_temp(na_num) += 1
                    Next
                Next
                '各桁の同位同数の同じ数
                i1 = 0
                i2 = 0
                ' i1 counts positions where this draw repeats the previous draw's digit, and i2
                ' counts positions that repeat the draw two before.
                If rtn_daTa.NUM1 = rtn_da1.NUM1 Then
                    i1 += 1
                End If
                If rtn_daTa.NUM2 = rtn_da1.NUM2 Then
                    i1 += 1
                End If
                If rtn_daTa.NUM3 = rtn_da1.NUM3 Then
                    i1 += 1
                End If
                If rtn_daTa.NUM4 = rtn_da1.NUM4 Then
                    i1 += 1
                End If
                If rtn_daTa.NUM1 = rtn_da2.NUM1 Then
                    i2 += 1
                End If
                If rtn_daTa.NUM2 = rtn_da2.NUM2 Then
                    i2 += 1
                End If
                If rtn_daTa.NUM3 = rtn_da2.NUM3 Then
                    i2 += 1
                End If
                If rtn_daTa.NUM4 = rtn_da2.NUM4 Then
                    i2 += 1
                End If
                ' Four matches are folded into slot 3, the bucket labelled three or more, keeping
                ' the index within ac_lis and aee_lis (0 to 3).
                If i1 > 3 Then i1 = 3
                If i2 > 3 Then i2 = 3
                ac_lis(i1) += 1
                aee_lis(i2) += 1
                '
                'Sumの頻度
                Dosuu_sum += rtn_daTa.SUM
                ' Ranges: under 5, 5 to 10, 11 to 15, 16 to 20, 21 to 25, 26 to 30, and 31 and up;
                ' e.g. SUM 18 goes to Tabl1(3).
                If rtn_daTa.SUM < 5 Then
                    Tabl1(0) += 1
                ElseIf rtn_daTa.SUM >= 5 And rtn_daTa.SUM < 11 Then
                    Tabl1(1) += 1
                ElseIf rtn_daTa.SUM >= 11 And rtn_daTa.SUM < 16 Then
                    Tabl1(2) += 1
                ElseIf rtn_daTa.SUM >= 16 And rtn_daTa.SUM < 21 Then
                    Tabl1(3) += 1
                ElseIf rtn_daTa.SUM >= 21 And rtn_daTa.SUM < 26 Then
                    Tabl1(4) += 1
                ElseIf rtn_daTa.SUM >= 26 And rtn_daTa.SUM < 31 Then
                    Tabl1(5) += 1
                Else
                    Tabl1(6) += 1
                End If
                '桁別の出現頻度'
                dou_num(rtn_daTa.NUM1) += 1
                dou_num2(rtn_daTa.NUM2) += 1
                dou_num3(rtn_daTa.NUM3) += 1
                dou_num4(rtn_daTa.NUM4) += 1
                'ダブル（同番個数）'
                Select Case CShort(N4LIB.Dou_Num(rtn_daTa.NUMBER))
                    Case 0
                        dous(0) += 1
                    Case 2
                        dous(1) += 1
                    Case Else
                        dous(2) += 1
                End Select
                'ぞろ目の頻度
                If rtn_daTa.NUM1 = rtn_daTa.NUM2 Then
                    Dosuu_souwa_w(rtn_daTa.NUM1) += 1
                End If
                If rtn_daTa.NUM1 = rtn_daTa.NUM3 Then
                    Dosuu_souwa_w(rtn_daTa.NUM1) += 1
                End If
                If rtn_daTa.NUM1 = rtn_daTa.NUM4 Then
                    Dosuu_souwa_w(rtn_daTa.NUM1) += 1
                End If
                If rtn_daTa.NUM2 = rtn_daTa.NUM3 Then
                    Dosuu_souwa_w(rtn_daTa.NUM2) += 1
                End If
                If rtn_daTa.NUM2 = rtn_daTa.NUM4 Then
                    Dosuu_souwa_w(rtn_daTa.NUM2) += 1
                End If
                If rtn_daTa.NUM3 = rtn_daTa.NUM4 Then
                    Dosuu_souwa_w(rtn_daTa.NUM3) += 1
                End If
                '曜日別の集計'
                dmy_na = WeekdayName(Weekday(rtn_daTa._DATE))
                Select Case dmy_na
                    Case "月曜日"
                        num_d5(rtn_daTa.NUM1) += 1
                        num_d5(rtn_daTa.NUM2) += 1
                        num_d5(rtn_daTa.NUM3) += 1
                        num_d5(rtn_daTa.NUM4) += 1
                    Case "火曜日"
                        num_d6(rtn_daTa.NUM1) += 1
                        num_d6(rtn_daTa.NUM2) += 1
                        num_d6(rtn_daTa.NUM3) += 1
                        num_d6(rtn_daTa.NUM4) += 1
                    Case "水曜日"
                        num_d7(rtn_daTa.NUM1) += 1
                        num_d7(rtn_daTa.NUM2) += 1
                        num_d7(rtn_daTa.NUM3) += 1
                        num_d7(rtn_daTa.NUM4) += 1
                    Case "木曜日"
                        num_d8(rtn_daTa.NUM1) += 1
                        num_d8(rtn_daTa.NUM2) += 1
                        num_d8(rtn_daTa.NUM3) += 1
                        num_d8(rtn_daTa.NUM4) += 1
                    Case "金曜日"
                        num_d1(rtn_daTa.NUM1) += 1
                        num_d1(rtn_daTa.NUM2) += 1
                        num_d1(rtn_daTa.NUM3) += 1
                        num_d1(rtn_daTa.NUM4) += 1
                End Select

                ' Uses the Odd_Even result as an index, so a value outside 0 to 4 would fall
                ' outside num_data.
                num_data(N4LIB.Odd_Even(rtn_daTa.NUMBER)) += 1    '奇数偶数値の出現頻度集計
                '引っ張り頻度の集計（同位のみ）'（前回どれくらいの確率で同位置の数字が出現したか）
                ma1 = N4LIB.Dou_2numbers(rtn_daTa.NUMBER, rtn_da1.NUMBER)
                ma2 = N4LIB.Dou_2numbers(rtn_daTa.NUMBER, rtn_da2.NUMBER)
                If ma1 = 0 Then
                    tempak(0) += 1
                Else
                    tempak(2) += 1
                End If
                If ma2 = 0 Then
                    tempak(1) += 1
                Else
                    tempak(3) += 1
                End If
                ' For any draw, tempak(0) + tempak(2) and tempak(1) + tempak(3) each equal one, so
                ' each pair of slots sums to the number of counted draws.
                If ma1 > 0 And ma2 > 0 Then
                    tempak(4) += 1
                End If
                If ma1 > 0 Or ma2 > 0 Then
                    tempak(5) += 1
                End If
            End If
        Next
        '   DataGridView描画
        Call Draw_DGV1(Tabl1)
        Call Draw_DGV2(num_data)
        Call Draw_DGV3(dous)
        Call Draw_DGV4(tempak)
        Call Draw_DGV5(dou_num, dou_num2, dou_num3, dou_num4)
        Call Draw_DGV6(num_d5, num_d6, num_d7, num_d8, num_d1)
        Call Draw_DGV7(sum_temp)
        Call Draw_DGV8(tempv)
        Call Draw_DGV9(Dosuu_souwa_w)
        Call Draw_DGV10(ac_lis, aee_lis)
        Call Draw_DGV11(num_temp)
    End Sub

    ''' <summary>
    ''' Row 0 is the heading, rows 1 to 7 hold the SUM ranges with count and percentage, rows 8 and
    ''' 9 are blank, and row 9 then gets the average SUM per draw.
    ''' </summary>
    Private Sub Draw_DGV1(ByVal data() As Short)
        '   合計別の集計用データの描画'
        Dim i As Short
        Dim clm_name() As String = {"本数字合計", "Frq", "割合"} '項目見出し
        Dim dtmp1() As String = {"５未満", "５～１０", "１１～１５", "１６～２０", _
                                 "２１～２５", "２６～３０", "３１以上"}
        Dim rammv(4) As Object

        DataGridView1.Rows.Clear() '行の削除
        rammv(0) = clm_name(0)
        rammv(1) = clm_name(1)
        rammv(2) = clm_name(2)
        DataGridView1.Rows.Add(rammv) '行追加と行データの書き込み

        '合計値集計追加'
        For i = 0 To 6
            rammv(0) = dtmp1(i)
            rammv(1) = data(i)
            DataGridView1.Rows.Add(rammv)
        Next
        '一回の数値を検索回数で割る'
        Dim num1 As Short
        ' Starts at 1 because row 0 is the heading; the count is read back from the grid rather
        ' than from data.
        For i = 1 To 7
            '一回あたりを計算'
            num1 = DataGridView1.Item(1, i).Value
            ' Truncated to a whole percent, e.g. 7 of a 30-draw period gives Int(23.33) = 23,
            ' shown as 23%.
            rammv(2) = CType(Int(num1 / CDbl(tbx_kikan.Text) * 100), String) + ("%")
            DataGridView1.Item(2, i).Value = rammv(2)
        Next
        '１回の検索回数あたりのSumの平均を表示する
        rammv = New Object(4) {}
        DataGridView1.Rows.Add(rammv) '空行を追加'
        DataGridView1.Rows.Add(rammv) '空行を追加'
        ' Rows are 0 heading, 1 to 7 data, and 8 and 9 blank, so index 9 is the second blank row.
        DataGridView1.Item(0, 9).Value = "平均" 'データ追加'
        ' Average is truncated, e.g. a Dosuu_sum of 1834 over a period of 100 shows 18.
        DataGridView1.Item(1, 9).Value = Int(Dosuu_sum / CDbl(tbx_kikan.Text)).ToString()
    End Sub

    ''' <summary>
    ''' Five odd-to-even rows under a heading, in the order of num_data's slots, with each count
    ''' over the period as a percentage.
    ''' </summary>
    Private Sub Draw_DGV2(ByVal data() As Short)
        '   偶奇の数値'
        Dim per As Double
        Dim i As Short
        Dim clm_name() As String = {"奇数：偶数", "Frq", "割合"}
        Dim dtmp2() As String = {"０　:　４", "１　:　３", "２　:　２", "３　:　１", "４　:　０"}
        Dim rammv(4) As Object

        DataGridView2.Rows.Clear()
        rammv(0) = clm_name(0)
        rammv(1) = clm_name(1)
        rammv(2) = clm_name(2)
        DataGridView2.Rows.Add(rammv)
        '
        For i = 0 To 4
            rammv(0) = dtmp2(i)
            rammv(1) = data(i)
            DataGridView2.Rows.Add(rammv)
        Next
        '
        For i = 1 To 5
            per = CDbl(DataGridView2.Item(1, i).Value)
            ' The % format multiplies by 100, e.g. 37 over 100 becomes 0.37 and shows as 37.0%.
            rammv(2) = (per / CDbl(tbx_kikan.Text)).ToString("#0.0%")
            DataGridView2.Item(2, i).Value = rammv(2)
        Next
    End Sub

    ''' <summary>
    ''' Three rows in dous order (Single, Double, Triple/All), with percentages computed as in
    ''' Draw_DGV2.
    ''' </summary>
    Private Sub Draw_DGV3(ByVal data() As Short)
        '   ダブル（同番個数）'
        Dim per As Double
        Dim i As Short
        Dim clm_name() As String = {"同番個数", "Frq", "割合"}
        Dim dtmp3() As String = {"Single", "Double", "Triple、All"}
        Dim rammv(4) As Object

        DataGridView3.Rows.Clear()
        rammv(0) = clm_name(0)
        rammv(1) = clm_name(1)
        rammv(2) = clm_name(2)
        DataGridView3.Rows.Add(rammv)
        '
        For i = 0 To 2
            rammv(0) = dtmp3(i)
            rammv(1) = data(i)
            DataGridView3.Rows.Add(rammv)
        Next
        '
        For i = 1 To 3
            per = CDbl(DataGridView3.Item(1, i).Value)
            rammv(2) = (per / CDbl(tbx_kikan.Text)).ToString("#0.0%")
            DataGridView3.Item(2, i).Value = rammv(2)
        Next
    End Sub

    ''' <summary>
    ''' Six rows in tempak slot order, so the labels and slot meanings must stay in the same order.
    ''' </summary>
    Private Sub Draw_DGV4(ByVal data() As Short)
        '   引っ張り'
        Dim per As Double
        Dim i As Short
        Dim clm_name() As String = {"引張", "Frq", "割合"}
        Dim dtmp2() As String = {"前無", "前々無", "前有", "前々有", "前And前々", "前Or前々"}
        Dim rammv(5) As Object

        DataGridView4.Rows.Clear()
        rammv(0) = clm_name(0)
        rammv(1) = clm_name(1)
        rammv(2) = clm_name(2)
        DataGridView4.Rows.Add(rammv)
        '
        For i = 0 To 5
            rammv(0) = dtmp2(i)
            rammv(1) = data(i)
            DataGridView4.Rows.Add(rammv)
        Next
        '
        For i = 1 To 6
            per = CDbl(DataGridView4.Item(1, i).Value)
            rammv(2) = (per / CDbl(tbx_kikan.Text)).ToString("#0.0%")
            DataGridView4.Item(2, i).Value = rammv(2)
        Next
    End Sub

    ''' <summary>
    ''' Per digit, shows its count at each of the four positions plus the total across them.
    ''' </summary>
    Private Sub Draw_DGV5(ByVal dt1() As Short, ByVal dt2() As Short, ByVal dt3() As Short, ByVal dt4() As Short)
        '桁別'
        Dim sm As Double
        Dim percent As Double
        Dim i As Short
        Dim clm_name() As String = {"数字", "千", "百", "十", "一", "Frq", "割合"}
        Dim dtmp5() As String = {"０", "１", "２", "３", "４", "５", "６", "７", "８", "９"}
        Dim rammv(6) As Object

        DataGridView5.Rows.Clear()
        Dim cnt As Short
        For cnt = 0 To 6
            rammv(cnt) = clm_name(cnt)
        Next
        DataGridView5.Rows.Add(rammv)

        For i = 0 To 9
            rammv(0) = dtmp5(i)
            rammv(1) = dt1(i)
            rammv(2) = dt2(i)
            rammv(3) = dt3(i)
            rammv(4) = dt4(i)
            sm = dt1(i) + dt2(i) + dt3(i) + dt4(i)
            rammv(5) = sm
            ' The divisor is period times 4 because each draw adds four digits, e.g. 40
            ' appearances over 100 draws gives 40 / 400 = 10.0%.
            percent = sm / (CDbl(tbx_kikan.Text) * 4)
            rammv(6) = percent.ToString("#0.0%")
            DataGridView5.Rows.Add(rammv)
        Next
    End Sub

    ''' <summary>
    ''' Heading row, then one row per digit with the five weekday counts in call order: Monday,
    ''' Tuesday, Wednesday, Thursday, Friday.
    ''' </summary>
    Private Sub Draw_DGV6(ByVal dt1() As Short, ByVal dt2() As Short, ByVal dt3() As Short, ByVal dt4() As Short, ByVal dt5() As Short)
        '曜日別'
        Dim i As Short
        Dim clm_name() As String = {"数字", "月曜日", "火曜日", "水曜日", "木曜日", "金曜日", "Frq", "割合"}
        Dim dtmp6() As String = {"０", "１", "２", "３", "４", "５", "６", "７", "８", "９"}
        Dim rammv(7) As Object

        DataGridView6.Rows.Clear()

        For i = 0 To 7
            rammv(i) = clm_name(i)
        Next
        ' Mono adds a cell for each value set past the grid's columns and then fails on it, so the
        ' row is cut to the grid's columns.
        ReDim Preserve rammv(DataGridView6.ColumnCount - 1)
        DataGridView6.Rows.Add(rammv)

        ' The same trimmed array is refilled for each digit, so only indices 0 to 5 are rewritten.
        For i = 0 To 9
            rammv(0) = dtmp6(i)
            rammv(1) = dt1(i)
            rammv(2) = dt2(i)
            rammv(3) = dt3(i)
            rammv(4) = dt4(i)
            rammv(5) = dt5(i)
            DataGridView6.Rows.Add(rammv)
        Next
    End Sub

    ''' <summary>
    ''' Two rows, matching sum_temp slot 0 (previous) and slot 1 (two before).
    ''' </summary>
    Private Sub Draw_DGV7(ByVal dt() As Short)
        'Sum 前回同じ'
        Dim i As Short
        Dim clm_name() As String = {"Sum値", "Frq"}
        Dim dtmp7() As String = {"前回同じ", "前々回同じ"}
        Dim rammv(7) As Object

        DataGridView7.Rows.Clear()
        For i = 0 To 1
            rammv(i) = clm_name(i)
        Next
        DataGridView7.Rows.Add(rammv)
        For i = 0 To 1
            rammv(0) = dtmp7(i)
            rammv(1) = dt(i)
            DataGridView7.Rows.Add(rammv)
        Next
    End Sub

    ''' <summary>
    ''' Row labels read low:high, and slot k of tempv holds k low digits, so slot 0 is labelled 0:4.
    ''' </summary>
    Private Sub Draw_DGV8(ByVal dt() As Short)
        '低数字'
        Dim i As Short
        Dim clm_name() As String = {"低：高", "Frq"}
        Dim dtmp8() As String = {"０：４", "１：３", "２：２", "３：１", "４：０"}
        Dim rammv(4) As Object

        DataGridView8.Rows.Clear()
        For i = 0 To 1
            rammv(i) = clm_name(i)
        Next
        DataGridView8.Rows.Add(rammv)
        ' The array from list_draw has five slots, one per possible low-digit count.
        For i = 0 To 4
            rammv(0) = dtmp8(i)
            rammv(1) = dt(i)
            DataGridView8.Rows.Add(rammv)
        Next
    End Sub

    ''' <summary>
    ''' One row per digit, showing how many same-digit position pairs it formed over the range.
    ''' </summary>
    Private Sub Draw_DGV9(ByVal dt() As Short)
        '   位置別２個以上出現数字'
        Dim i As Short
        Dim clm_name() As String = {"数字", "Frq"}
        Dim dtmp9() As String = {"０", "１", "２", "３", "４", _
                                 "５", "６", "７", "８", "９"}
        Dim rammv(1) As Object

        DataGridView9.Rows.Clear()
        For i = 0 To 1
            rammv(i) = clm_name(i)
        Next
        DataGridView9.Rows.Add(rammv)

        For i = 0 To 9
            rammv(0) = dtmp9(i)
            rammv(1) = dt(i)
            DataGridView9.Rows.Add(rammv)
        Next
    End Sub

    ''' <summary>
    ''' One row per match count 0 to 3 or more, with the previous-draw counts and the two-before
    ''' counts side by side.
    ''' </summary>
    Private Sub Draw_DGV10(ByVal dt1() As Short, ByVal dt2() As Short)
        '同位同番'
        Dim i As Short
        Dim clm_name() As String = {"同位同番", "前回", "前々回"}
        Dim dtmp10() As String = {"０個", "１個", "２個", "３個以上"}
        Dim rammv(2) As Object

        DataGridView10.Rows.Clear()
        For i = 0 To 2
            rammv(i) = clm_name(i)
        Next
        DataGridView10.Rows.Add(rammv)
        For i = 0 To 3
            rammv(0) = dtmp10(i)
            rammv(1) = dt1(i)
            rammv(2) = dt2(i)
            DataGridView10.Rows.Add(rammv)
        Next
    End Sub

    ''' <summary>
    ''' The heading goes to DataGridView12 and the pair rows go to DataGridView11, so the pair list
    ''' has no heading row of its own to sort around.
    ''' </summary>
    Private Sub Draw_DGV11(ByVal dt() As Short)
        'ペア'
        Dim i As Short
        Dim clm_name() As String = {"ペア", "Frq"}
        Dim rammv(2) As Object

        DataGridView12.Rows.Clear()
        For i = 0 To 1
            rammv(i) = clm_name(i)
        Next
        DataGridView12.Rows.Add(rammv)
        '
        DataGridView11.Rows.Clear()
        ' A non-zero Short converts to True, so only pair codes that occurred get a row.
        For i = 0 To 99
            If dt(i) Then
                ' The custom format puts " - " between the two digits, e.g. 37 shows as 3 - 7 and
                ' 5 shows as 0 - 5.
                rammv(0) = String.Format("{0,2:0 - 0}", i)
                rammv(1) = dt(i)
                DataGridView11.Rows.Add(rammv)
            End If
        Next
        ' Sorted descending on the designer column DataGridViewTextBoxColumn9 after all rows are
        ' added.
        DataGridView11.Sort(Me.DataGridViewTextBoxColumn9, System.ComponentModel.ListSortDirection.Descending)
    End Sub
    ''' <summary>
    ''' Only Dosuu_sum is added to, but every total is reset here before each new run.
    ''' </summary>
    Private Sub clearvalue()
        Dosuu_souwa = 0
        Dosuu_renban = 0
        Dosuu_keta = 0
        Dosuu_douban = 0
        Dosuu_odev = 0
        Dosuu_sum = 0
        Dosuu_hipari = 0
    End Sub

    ''' <summary>
    ''' KeyUp has already run for each digit typed, so by the time Enter arrives tbx_sttimes matches
    ''' the new period.
    ''' </summary>
    Private Sub tbx_kikan_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbx_kikan.KeyDown
        Dim ss, se As Short
        If e.KeyCode = Keys.Enter Then
            clearvalue()
            ' tbx_sttimes must hold a whole number in Short range for this conversion.
            ss = CType(tbx_sttimes.Text, Short)
            se = CType(ComboBox2.SelectedItem, Short)
            list_draw(ss, se, "", False)
        End If
    End Sub

    ''' <summary>
    ''' Keeps the start in step with the period as it is typed, e.g. end 1500 and period 30 give
    ''' 1500 - 30 + 1 = 1471.
    ''' </summary>
    Private Sub tbx_kikan_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbx_kikan.KeyUp
        If tbx_kikan.Text <> "" Then
            tbx_sttimes.Text = (ComboBox2.SelectedItem - CType(tbx_kikan.Text, Short) + 1).ToString
        End If
    End Sub

    ''' <summary>
    ''' Thursday only. The percentage columns still divide by the period in tbx_kikan, not by the
    ''' number of draws that passed the filter.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        'コンボボックスで選択された位置の値
        Dim ss, se As Short
        clearvalue()
        ss = CType(tbx_sttimes.Text, Short)
        se = CType(ComboBox2.SelectedItem, Short)
        list_draw(ss, se, "木曜日", False)
    End Sub

    ''' <summary>
    ''' Monday only; same range handling as the other weekday buttons.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        'コンボボックスで選択された位置の値
        Dim ss, se As Short
        clearvalue()
        ss = CType(tbx_sttimes.Text, Short)
        se = CType(ComboBox2.SelectedItem, Short)
        list_draw(ss, se, "月曜日", False)
    End Sub

    ''' <summary>
    ''' Tuesday only; same range handling as the other weekday buttons.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        'コンボボックスで選択された位置の値
        Dim ss, se As Short
        clearvalue()
        ss = CType(tbx_sttimes.Text, Short)
        se = CType(ComboBox2.SelectedItem, Short)
        list_draw(ss, se, "火曜日", False)
    End Sub
    ''' <summary>
    ''' Wednesday only; same range handling as the other weekday buttons.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        'コンボボックスで選択された位置の値
        Dim ss, se As Short
        clearvalue()
        ss = CType(tbx_sttimes.Text, Short)
        se = CType(ComboBox2.SelectedItem, Short)
        list_draw(ss, se, "水曜日", False)
    End Sub

    ''' <summary>
    ''' Friday only; same range handling as the other weekday buttons.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        'コンボボックスで選択された位置の値
        Dim ss, se As Short
        clearvalue()
        ss = CType(tbx_sttimes.Text, Short)
        se = CType(ComboBox2.SelectedItem, Short)
        list_draw(ss, se, "金曜日", False)
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Close, not Dispose: Mono leaves the owner of a disposed dialog disabled. The caller disposes it.
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        '確定'
        Dim ss, se As Short
        'データのクリア
        clearvalue()
        'コンボボックスで選択された位置の値
        ss = CType(tbx_sttimes.Text, Short)
        se = CType(ComboBox2.SelectedItem, Short)
        list_draw(ss, se, "", False)
    End Sub

    ''' <summary>
    ''' First-column cells with a value get Azure, the heading row's first cell gets LightGreen, and
    ''' other heading cells get Aquamarine. Setting the selection colour the same means selection
    ''' does not change the look.
    ''' </summary>
    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        '項目別の背景色の変更
        If e.ColumnIndex = DataGridView1.Columns(0).Index Then
            If e.Value IsNot Nothing Then
                e.CellStyle.BackColor = Color.Azure
                e.CellStyle.SelectionBackColor = Color.Azure
                If e.RowIndex = 0 Then
                    e.CellStyle.BackColor = Color.LightGreen
                    e.CellStyle.SelectionBackColor = Color.LightGreen
                End If
            End If
        End If
        '
        If e.ColumnIndex <> 0 And e.RowIndex = 0 Then
            e.CellStyle.BackColor = Color.Aquamarine
            e.CellStyle.SelectionBackColor = Color.Aquamarine
        End If
    End Sub

    ''' <summary>
    ''' Same colour scheme as DataGridView1.
    ''' </summary>
    Private Sub DataGridView2_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView2.CellFormatting
        '項目別の背景色の変更
        If e.ColumnIndex = DataGridView2.Columns(0).Index Then
            If e.Value IsNot Nothing Then
                e.CellStyle.BackColor = Color.Azure
                e.CellStyle.SelectionBackColor = Color.Azure
                If e.RowIndex = 0 Then
                    e.CellStyle.BackColor = Color.LightGreen
                    e.CellStyle.SelectionBackColor = Color.LightGreen
                End If
            End If
        End If
        '
        If e.ColumnIndex <> 0 And e.RowIndex = 0 Then
            e.CellStyle.BackColor = Color.Aquamarine
            e.CellStyle.SelectionBackColor = Color.Aquamarine
        End If
    End Sub

    ''' <summary>
    ''' Same colour scheme as DataGridView1.
    ''' </summary>
    Private Sub DataGridView3_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView3.CellFormatting
        '項目別の背景色の変更
        If e.ColumnIndex = DataGridView3.Columns(0).Index Then
            If e.Value IsNot Nothing Then
                e.CellStyle.BackColor = Color.Azure
                e.CellStyle.SelectionBackColor = Color.Azure
                If e.RowIndex = 0 Then
                    e.CellStyle.BackColor = Color.LightGreen
                    e.CellStyle.SelectionBackColor = Color.LightGreen
                End If
            End If
        End If
        '
        If e.ColumnIndex <> 0 And e.RowIndex = 0 Then
            e.CellStyle.BackColor = Color.Aquamarine
            e.CellStyle.SelectionBackColor = Color.Aquamarine
        End If
    End Sub

    ''' <summary>
    ''' Same colour scheme as DataGridView1.
    ''' </summary>
    Private Sub DataGridView4_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView4.CellFormatting
        '項目別の背景色の変更
        If e.ColumnIndex = DataGridView4.Columns(0).Index Then
            If e.Value IsNot Nothing Then
                e.CellStyle.BackColor = Color.Azure
                e.CellStyle.SelectionBackColor = Color.Azure
                If e.RowIndex = 0 Then
                    e.CellStyle.BackColor = Color.LightGreen
                    e.CellStyle.SelectionBackColor = Color.LightGreen
                End If
            End If
        End If
        '
        If e.ColumnIndex <> 0 And e.RowIndex = 0 Then
            e.CellStyle.BackColor = Color.Aquamarine
            e.CellStyle.SelectionBackColor = Color.Aquamarine
        End If
    End Sub

    ''' <summary>
    ''' Same colour scheme as DataGridView1.
    ''' </summary>
    Private Sub DataGridView5_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView5.CellFormatting
        '項目別の背景色の変更
        If e.ColumnIndex = DataGridView5.Columns(0).Index Then
            If e.Value IsNot Nothing Then
                e.CellStyle.BackColor = Color.Azure
                e.CellStyle.SelectionBackColor = Color.Azure
                If e.RowIndex = 0 Then
                    e.CellStyle.BackColor = Color.LightGreen
                    e.CellStyle.SelectionBackColor = Color.LightGreen
                End If
            End If
        End If
        '
        If e.ColumnIndex <> 0 And e.RowIndex = 0 Then
            e.CellStyle.BackColor = Color.Aquamarine
            e.CellStyle.SelectionBackColor = Color.Aquamarine
        End If
    End Sub

    ''' <summary>
    ''' Same colour scheme as DataGridView1.
    ''' </summary>
    Private Sub DataGridView6_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView6.CellFormatting
        '項目別の背景色の変更
        If e.ColumnIndex = DataGridView6.Columns(0).Index Then
            If e.Value IsNot Nothing Then
                e.CellStyle.BackColor = Color.Azure
                e.CellStyle.SelectionBackColor = Color.Azure
                If e.RowIndex = 0 Then
                    e.CellStyle.BackColor = Color.LightGreen
                    e.CellStyle.SelectionBackColor = Color.LightGreen
                End If
            End If
        End If
        '
        If e.ColumnIndex <> 0 And e.RowIndex = 0 Then
            e.CellStyle.BackColor = Color.Aquamarine
            e.CellStyle.SelectionBackColor = Color.Aquamarine
        End If
    End Sub

    ''' <summary>
    ''' Same colour scheme as DataGridView1.
    ''' </summary>
    Private Sub DataGridView7_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView7.CellFormatting
        '項目別の背景色の変更
        If e.ColumnIndex = DataGridView7.Columns(0).Index Then
            If e.Value IsNot Nothing Then
                e.CellStyle.BackColor = Color.Azure
                e.CellStyle.SelectionBackColor = Color.Azure
                If e.RowIndex = 0 Then
                    e.CellStyle.BackColor = Color.LightGreen
                    e.CellStyle.SelectionBackColor = Color.LightGreen
                End If
            End If
        End If
        '
        If e.ColumnIndex <> 0 And e.RowIndex = 0 Then
            e.CellStyle.BackColor = Color.Aquamarine
            e.CellStyle.SelectionBackColor = Color.Aquamarine
        End If
    End Sub

    ''' <summary>
    ''' Same colour scheme as DataGridView1.
    ''' </summary>
    Private Sub DataGridView8_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView8.CellFormatting
        '項目別の背景色の変更
        If e.ColumnIndex = DataGridView8.Columns(0).Index Then
            If e.Value IsNot Nothing Then
                e.CellStyle.BackColor = Color.Azure
                e.CellStyle.SelectionBackColor = Color.Azure
                If e.RowIndex = 0 Then
                    e.CellStyle.BackColor = Color.LightGreen
                    e.CellStyle.SelectionBackColor = Color.LightGreen
                End If
            End If
        End If
        '
        If e.ColumnIndex <> 0 And e.RowIndex = 0 Then
            e.CellStyle.BackColor = Color.Aquamarine
            e.CellStyle.SelectionBackColor = Color.Aquamarine
        End If
    End Sub

    ''' <summary>
    ''' Same colour scheme as DataGridView1.
    ''' </summary>
    Private Sub DataGridView9_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView9.CellFormatting
        '項目別の背景色の変更
        If e.ColumnIndex = DataGridView9.Columns(0).Index Then
            If e.Value IsNot Nothing Then
                e.CellStyle.BackColor = Color.Azure
                e.CellStyle.SelectionBackColor = Color.Azure
                If e.RowIndex = 0 Then
                    e.CellStyle.BackColor = Color.LightGreen
                    e.CellStyle.SelectionBackColor = Color.LightGreen
                End If
            End If
        End If
        '
        If e.ColumnIndex <> 0 And e.RowIndex = 0 Then
            e.CellStyle.BackColor = Color.Aquamarine
            e.CellStyle.SelectionBackColor = Color.Aquamarine
        End If
    End Sub

    Private Sub DataGridView10_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView10.CellFormatting
        '項目別の背景色の変更
        If e.ColumnIndex = DataGridView9.Columns(0).Index Then
            If e.Value IsNot Nothing Then
                e.CellStyle.BackColor = Color.Azure
                e.CellStyle.SelectionBackColor = Color.Azure
                If e.RowIndex = 0 Then
                    e.CellStyle.BackColor = Color.LightGreen
                    e.CellStyle.SelectionBackColor = Color.LightGreen
                End If
            End If
        End If
        '
        If e.ColumnIndex <> 0 And e.RowIndex = 0 Then
            e.CellStyle.BackColor = Color.Aquamarine
            e.CellStyle.SelectionBackColor = Color.Aquamarine
        End If
    End Sub

    ''' <summary>
    ''' Colours by column only, with no row test, since Draw_DGV11 gives this grid just the heading
    ''' row.
    ''' </summary>
    Private Sub DataGridView12_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView12.CellFormatting
        '項目別の背景色の変更
        If e.ColumnIndex = 0 Then
            e.CellStyle.BackColor = Color.LightGreen
            e.CellStyle.SelectionBackColor = Color.LightGreen
        Else
            e.CellStyle.BackColor = Color.Aquamarine
            e.CellStyle.SelectionBackColor = Color.Aquamarine
        End If
    End Sub

    ''' <summary>
    ''' Enter sets the end draw from the typed text and reruns the all-days report in one step.
    ''' </summary>
    Private Sub ComboBox2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox2.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Mono's combo box drops its selected item on the Enter character, which the buttons read.
            e.SuppressKeyPress = True
            ' The list begins at draw 1000, so lower numbers and text that is not a number have
            ' no item. A typed number n selects index n - 1000; a number past the latest draw
            ' selects the latest.
            If Val(ComboBox2.Text) < 1000 Then
                MsgBox("１０００回以上の指定をしてください")
            Else
                ' Val gives a Double and the index is draw minus 1000, e.g. 1234 selects index
                ' 234; with 501 items, 99999 is clamped to index 500.
                ComboBox2.SelectedIndex = Math.Min(Val(ComboBox2.Text) - 1000, ComboBox2.Items.Count - 1)
                Dim ss, se As Short
                If e.KeyCode = Keys.Enter Then
                    clearvalue()
                    ss = CType(tbx_sttimes.Text, Short)
                    ' Setting SelectedIndex above has already run SelectedIndexChanged when the
                    ' index changed, so tbx_sttimes is current before it is read.
                    se = CType(ComboBox2.SelectedItem, Short)
                    list_draw(ss, se, "", False)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Keeps the start equal to end minus period plus one whenever the end draw changes.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' An emptied period box leaves the start as it was, as its key-up handler does.
        If tbx_kikan.Text <> "" Then
            ' The item and the text are converted to numbers for the arithmetic, e.g. 1500 - "100"
            ' + 1 gives 1401, stored back as text.
            tbx_sttimes.Text = ComboBox2.SelectedItem - tbx_kikan.Text + 1
        End If
    End Sub

    ''' <summary>
    ''' Turns off cell tooltips on the grids, then creates one ToolTip in the form's components
    ''' container, so it is disposed with the form.
    ''' </summary>
    Private Sub setToolTip()
        ' Only direct children of the form are visited; a grid inside a GroupBox or panel would
        ' keep its cell tooltips.
        For Each c As Control In Me.Controls
            If c.GetType() Is GetType(DataGridView) Then
                Dim dgv As DataGridView = CType(c, DataGridView)
                dgv.ShowCellToolTips = False

            End If
        Next

        '新しいToolTipコンポーネントを作成する
        toolTip = New System.Windows.Forms.ToolTip(Me.components)
        'ToolTipの設定を行う
        'ToolTipを表示する時間
        toolTip.AutoPopDelay = 5000
        'ToolTip を表示するまでの時間、初回の表示速度
        toolTip.InitialDelay = 1000
        'ToolTip を再表示するまでの時間、２回目以降の表示速度
        toolTip.ReshowDelay = 500
        'コントロールがアクティブでなくてもToolTipを表示する
        toolTip.ShowAlways = True
        'コントロールにToolTipを設定する
        toolTip.SetToolTip(Me.tbx_kikan, "検索期間を入力します")
        ' Delays are in milliseconds: shown for 5 seconds, 1 second before the first appearance,
        ' and half a second between later ones.
        toolTip.SetToolTip(Me.ComboBox2, "検索終了回数を選択します")
        toolTip.SetToolTip(Me.Button3, "押すと検索を開始します")
        toolTip.SetToolTip(Me.DataGridView1, "４数字の総和別の出現頻度です")
        toolTip.SetToolTip(Me.DataGridView2, "奇数と偶数の比率の出現頻度です")
        toolTip.SetToolTip(Me.DataGridView10, "同じ位に同じ数字が出現するか" & vbCrLf & "出現頻度を示しています")
        toolTip.SetToolTip(Me.DataGridView3, "４数字中に同じ数字が出現する頻度")
        toolTip.SetToolTip(Me.DataGridView4, "前回、もしくは前々回に出現した数字がまた" & vbLf & _
                           "出現したかをしめしています")
        toolTip.SetToolTip(Me.DataGridView7, "４数字の合計値が続くか否か")
        toolTip.SetToolTip(Me.DataGridView8, "低数字（０～４）と高数字（５～９）の組み合わせ")
        toolTip.SetToolTip(Me.DataGridView9, "２個以上出現した数字別の頻度を示す")
        toolTip.SetToolTip(Me.DataGridView11, "過去出現した数字の組合わせ頻度を示す")
        toolTip.SetToolTip(Me.GroupBox1, "曜日別の検索" & vbCrLf & "元に戻すときは上の検索ボタンを押す")
        toolTip.SetToolTip(Me.DataGridView5, "桁別の出現頻度を示す")
        toolTip.SetToolTip(Me.DataGridView6, "曜日別の出現頻度を示す")
        toolTip.SetToolTip(Me.Button10, "フォームを閉じます")
        toolTip.SetToolTip(Me.Label1, "前回、前々回と同じ場合の４数字総和の出現頻度")

    End Sub

    ''' <summary>
    ''' Hovering gives the pair grid focus, so keys and the mouse wheel reach it without a click.
    ''' </summary>
    Private Sub DataGridView11_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView11.MouseHover
        DataGridView11.Focus()
    End Sub
End Class

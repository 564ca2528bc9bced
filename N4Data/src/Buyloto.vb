' Records four-digit lottery ticket purchases against a table of draw results, then judges and
' totals their winnings. On load, both tables are filled from their adapters. The purchase table
' is bound to the grid and the entry controls through KounyuBindingSource. Pressing Enter in the
' entry controls adds another row that copies the draw number, pattern and units. Search_tousen
' sets each purchase's 当選 mark from the draw result, and Kounyu_Money_Culc prices winnings from
' that mark and the purchase pattern, so they must run in that order. Check_Tousen separately
' lists every draw in which the typed number appeared.
Imports System.Data.OleDb
Imports N4_Lib


Public Class Buyloto
    ''' <summary>
    ''' Shared helper instance; its Sort_Num and Check_4Num are used for matching and input checks.
    ''' </summary>
    Dim N4LIB As New N4LIB

    Private Sub buyloto_Load(ByVal sender As Object, _
                           ByVal e As System.EventArgs) _
                           Handles MyBase.Load

        ' Draw results are filled before purchases because Tousen and Kounyu_Money_Culc below both
        ' look draws up by number.
        Me.Numbers4TableAdapter.Fill(Me.Numbers4DataSet.numbers4)
        Me.KounyuTableAdapter.Fill(Me.N4KounyuDataSet.kounyu)
        WriteOnChange(Me)
        FollowAddNew(KounyuBindingSource)

        ' The units spinner starts at 1 and is limited to 1 through 50 per entry.
        NumericUpDown2.Value = 1
        NumericUpDown2.Minimum = 1
        NumericUpDown2.Maximum = 50

        ' Judging and totals are skipped when no purchases are stored.
        If N4KounyuDataSet.kounyu.Count <> 0 Then
            Tousen()
            Kounyu_Money_Culc()
        End If

        btn_new.Focus()
        btn_update.Enabled = True

    End Sub

    Private Sub Buyloto_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        btn_new.Focus()
    End Sub

    ''' <summary>
    ''' Page keys step through purchase records; a handled key returns True so the base class does
    ''' not act on it too.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        'ページダウンキーを押した時
        If (keyData And Keys.KeyCode) = Keys.PageDown Then
            Me.KounyuBindingSource.MovePrevious()

            'ページアップキーを押した時
        ElseIf (keyData And Keys.KeyCode) = Keys.PageUp Then
            Me.KounyuBindingSource.MoveNext()
        Else
            Return MyBase.ProcessDialogKey(keyData)
        End If
        'キーを処理した場合は、Trueを返す
        Return True


    End Function
    ''' <summary>
    ''' Fills TextBox3 with the straight and box hit history of the number in TextBox1; the numeric
    ''' return of Check_Tousen is not used.
    ''' </summary>
    Private Sub Tousen()

        Dim error_text As String = ""
        Dim result As Integer
        ' 9999 in either bound makes Check_Tousen scan every loaded draw.
        result = Check_Tousen(TextBox1.Text, 9999, 9999, True, error_text)
        TextBox3.Text = error_text

    End Sub

    ''' <summary>
    ''' Sums cost as 200 per unit over every purchase and winnings from each judged purchase, then
    ''' shows both and their ratio. It reads the 当選 marks set by Search_tousen and writes each
    ''' winning amount back into 当選金額.
    ''' </summary>
    Private Sub Kounyu_Money_Culc()

        Dim tousen_row As numbers4DataSet.numbers4Row
        Dim kounyu_Row As N4KounyuDataSet.kounyuRow
        Dim count_flag As Boolean = False
        Dim Kakeru As Short
        ' The draw row count doubles as the highest draw number, so draws are treated as numbered
        ' from 1.
        Dim Max_Count As Short = Numbers4DataSet.numbers4.Count
        Dim Money_temp, Money_total As Integer
        Dim Money_rate As Double

        For Each kounyu_Row In N4KounyuDataSet.kounyu.Rows

            ' Kakeru is the unit count; a row with 3 units adds 600 to the cost.
            Kakeru = CType(kounyu_Row.口数, Short)
            Money_total += Kakeru * 200

            ' Purchases without a draw number, or whose draw number is beyond the loaded draw
            ' count, add to the cost but not to the winnings.
            If Not kounyu_Row.Is購入回数Null AndAlso kounyu_Row.購入回数 <= Max_Count Then
                ' Any exception for one row is caught, so the loop goes on with the remaining
                ' purchases.
                Try
                    count_flag = True
                    ' Rows marked × add nothing, and so do marks other than ストレート and ボックス.
                    If kounyu_Row.当選 <> "×" Then

                        ' FindByTIMES returns Nothing when the draw is absent, which makes the
                        ' price reads below throw into the Catch.
                        tousen_row = Numbers4DataSet.numbers4.FindByTIMES(kounyu_Row.購入回数)

                        If kounyu_Row.当選 = "ストレート" Then
                            If kounyu_Row.購入パターン = "ストレート" Then
                                ' Example: a ストレート ticket with 2 units on a straight result adds 2
                                ' × MONEY_STRA.
                                Money_temp += tousen_row.MONEY_STRA * Kakeru
                                kounyu_Row.当選金額 = tousen_row.MONEY_STRA * Kakeru

                            Else
                                ' A straight result pays a ボックス ticket the box price and a セット
                                ' ticket the set-straight price for each unit.
                                Money_temp += If(kounyu_Row.購入パターン = "ボックス", tousen_row.MONEY_BOX, tousen_row.MONEY_SSTR) * Kakeru
                                kounyu_Row.当選金額 = If(kounyu_Row.購入パターン = "ボックス", tousen_row.MONEY_BOX, tousen_row.MONEY_SSTR) * Kakeru
                            End If
                        ElseIf kounyu_Row.当選 = "ボックス" Then
                            ' A box result pays a ボックス ticket the box price and any other pattern
                            ' the set-box price.
                            If kounyu_Row.購入パターン = "ボックス" Then
                                Money_temp += tousen_row.MONEY_BOX * Kakeru
                                kounyu_Row.当選金額 = tousen_row.MONEY_BOX * Kakeru
                            Else
                                Money_temp += tousen_row.MONEY_SBOX * Kakeru
                                kounyu_Row.当選金額 = tousen_row.MONEY_SBOX * Kakeru
                            End If
                        End If

                    End If

                Catch ex As System.Exception

                    If Not count_flag Then
                        count_flag = True
                        MsgBox(kounyu_Row.購入回数.ToString & " 回の抽選結果が見つかりません" & vbCrLf & "抽選結果のデータを更新してください")
                    End If
                End Try

            End If
        Next

        ' Group separators come from the format; a total of 12000 shows as 12,000 円.
        TextBox4.Text = Money_total.ToString("##,###,##0 円")
        TextBox5.Text = Money_temp.ToString("#,###,###,##0 円")

        If N4KounyuDataSet.kounyu.Count = 0 Then
            TextBox6.Text = "0%"
        Else
            ' Integer division with / yields a Double, and the % in the format multiplies by 100,
            ' so winnings 9000 on cost 2000 show as 450 %.
            Money_rate = Money_temp / Money_total
            TextBox6.Text = Money_rate.ToString("#####0.# %")
        End If
    End Sub

    Private Sub btn_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.Click
        ' Close, not Dispose: Mono leaves the owner of a disposed dialog disabled. The caller disposes it.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Deleting writes to the database at once rather than waiting for the update button.
    ''' </summary>
    Private Sub btn_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_delete.Click
        If Me.KounyuBindingSource.Count <> 0 Then
            Me.KounyuBindingSource.RemoveCurrent()
            Me.Validate()
            Me.KounyuBindingSource.EndEdit()
            Me.KounyuTableAdapter.Update(Me.N4KounyuDataSet.kounyu)

            Me.btn_update.Enabled = True
        End If
    End Sub

    Private Sub btn_update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_update.Click
        ' The wait cursor stays until the save and reload finish or fail.
        Cursor.Current = Cursors.WaitCursor
        Dim Max As Short = DataGridView1.Rows.Count
        Try
            ' Column 2 is NUM. A row without a number is an empty row left by New or Enter, last
            ' or not, and it is dropped so it is not saved. On an empty grid the index is -1, the
            ' first line throws, and the failure message is shown. It is removed from the source,
            ' since Mono's grid removes only its own row and the ticket would still be saved.
            If IsDBNull(DataGridView1(2, Max - 1).Value) Then
                KounyuBindingSource.RemoveAt(Max - 1)
            End If
            ' Walking from the end down keeps the indexes of rows not yet checked valid as earlier
            ' rows are removed.
            For i As Integer = Max - 2 To 0 Step -1
                If IsDBNull(DataGridView1(2, i).Value) Then KounyuBindingSource.RemoveAt(i)
            Next

            Me.Validate()
            Me.KounyuBindingSource.EndEdit()
            ' Pending edits are committed first, then the table is written and refilled so the
            ' grid shows what was stored.
            Me.KounyuTableAdapter.Update(Me.N4KounyuDataSet.kounyu)
            Me.KounyuTableAdapter.Fill(Me.N4KounyuDataSet.kounyu)

            MsgBox("更新完了")
        Catch ex As System.Exception
            MsgBox("更新できませんでした")
        End Try

        Me.btn_update.Enabled = True
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Starts a blank purchase with pattern index 2 and 1 unit, with focus on the draw-number box.
    ''' </summary>
    Private Sub btn_new_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_new.Click
        Me.KounyuBindingSource.AddNew()
        Me.購入回数TextBox.Focus()
        Me.btn_update.Enabled = True
        Me.ListBox1.SelectedIndex = 2
        Me.NumericUpDown2.Value = 1
    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        Next_Data_Add(e)
    End Sub

    Private Sub NumericUpDown2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDown2.KeyDown
        Next_Data_Add(e)
    End Sub

    Private Sub ListBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListBox1.KeyDown
        Next_Data_Add(e)
    End Sub


    ''' <summary>
    ''' On Enter with a valid four-digit number, starts another purchase. It keeps the current draw
    ''' number, pattern and units, so a run of tickets for one draw only needs new numbers.
    ''' </summary>
    Private Sub Next_Data_Add(ByVal e As System.Windows.Forms.KeyEventArgs)
        'Enterキーが押されたか調べる
        If e.KeyCode = Keys.Enter Then
            '押されていた時の処理
            If Not N4LIB.Check_4Num(TextBox1.Text) Then
                MsgBox("数字は４桁で入力してください")
                Me.TextBox1.Focus()
            Else

                ' The values are read before AddNew because moving to the new blank row changes
                ' what the bound controls show.
                Dim num As String = Me.購入回数TextBox.Text
                Dim pattern As Short = Me.ListBox1.SelectedIndex
                Dim kuchisuu As Short = CType(Me.NumericUpDown2.Value, Short)

                Me.KounyuBindingSource.AddNew()

                Me.btn_update.Enabled = True
                Me.ListBox1.SelectedIndex = pattern
                Me.購入回数TextBox.Text = num
                Me.NumericUpDown2.Value = kuchisuu
                Me.TextBox1.Focus()
            End If

        End If
    End Sub

    ''' <summary>
    ''' The hit history refreshes once the typed number reaches four characters.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If TextBox1.TextLength = 4 Then
            Tousen()
        End If
    End Sub

    ''' <summary>
    ''' Gives the grid focus whenever the pointer rests over it.
    ''' </summary>
    Private Sub DataGridView1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.MouseHover

        DataGridView1.Focus()

    End Sub

    ''' <summary>
    ''' Judging must come before pricing, because Kounyu_Money_Culc reads the marks that
    ''' Search_tousen sets.
    ''' </summary>
    Private Sub btn_check_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_check.Click
        Me.btn_update.Enabled = True
        Search_tousen()
        Kounyu_Money_Culc()
    End Sub

    ''' <summary>
    ''' Wheel up moves to the previous purchase and wheel down to the next.
    ''' </summary>
    Private Sub buyloto_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        If e.Delta > 0 Then
            Me.KounyuBindingSource.MovePrevious()
        Else
            Me.KounyuBindingSource.MoveNext()
        End If
    End Sub

    ''' <summary>
    ''' Marks each purchase ストレート when its number equals the draw result exactly, ボックス when only
    ''' their Sort_Num forms match, and × otherwise. The purchase pattern is not considered here; it
    ''' is applied during pricing.
    ''' </summary>
    Private Sub Search_tousen()

        Dim tousen_row As numbers4DataSet.numbers4Row
        Dim kounyu_Row As N4KounyuDataSet.kounyuRow
        Dim count_flag As Boolean = False
        Dim Max_Count As Short = Numbers4DataSet.numbers4.Count
        Dim str1, str2 As String

        For Each kounyu_Row In N4KounyuDataSet.kounyu.Rows

            ' Purchases without a draw number, or for draws not yet loaded, keep their previous
            ' 当選 value.
            If Not kounyu_Row.Is購入回数Null AndAlso kounyu_Row.購入回数 <= Max_Count Then
                Try
                    count_flag = True
                    ' A missing draw leaves tousen_row as Nothing, so reading NUMBER below throws
                    ' into the Catch and the row keeps its old mark.
                    tousen_row = Numbers4DataSet.numbers4.FindByTIMES(kounyu_Row.購入回数)
                    str1 = N4LIB.Sort_Num(kounyu_Row.NUM)
                    str2 = N4LIB.Sort_Num(tousen_row.NUMBER)

                    ' The exact match is tested first, so a number equal to the result is never
                    ' marked ボックス.
                    If String.Compare(tousen_row.NUMBER, kounyu_Row.NUM) = 0 Then
                        kounyu_Row.当選 = "ストレート"
                    ElseIf String.Compare(str1, str2) = 0 Then
                        kounyu_Row.当選 = "ボックス"
                    Else
                        kounyu_Row.当選 = "×"
                    End If

                Catch ex As System.Exception
                    If Not count_flag Then
                        count_flag = True
                        MsgBox("該当抽選回数の記録がありません")
                    End If
                End Try

            End If
        Next

    End Sub
    ''' <summary>
    ''' Counts the draws between ST_Times and ED_Times whose result equals Number exactly and,
    ''' separately, those matching only by Sort_Num form. When Flag is set, it writes a text report
    ''' into result. The return packs both counts as straight × 100 + box, so 2 straights and 3
    ''' boxes return 203.
    ''' </summary>
    Public Function Check_Tousen(ByVal Number As String, ByVal ST_Times As Short, ByVal ED_Times As Short, ByVal Flag As Boolean, ByRef result As String) As Short

        Dim tousen_row As numbers4DataSet.numbers4Row
        Dim tousuu As Short = 0
        Dim result_count(1) As Short
        ' Row 0 holds the draw numbers of straight hits and row 1 those of box hits, with room for
        ' 501 each.
        Dim Result_list(1, 500) As Short
        Dim tousen_number, sort_number As String

        If ST_Times = 9999 Or ED_Times = 9999 Then
            ST_Times = 1
            ED_Times = Numbers4BindingSource.Count
        End If

        ' Only the first four characters of the input are compared.
        Number = Microsoft.VisualBasic.Left(Number, 4)
        sort_number = N4LIB.Sort_Num(Number)

        For i As Short = ST_Times To ED_Times
            tousen_row = Numbers4DataSet.numbers4.FindByTIMES(i)
            tousen_number = N4LIB.Sort_Num(tousen_row.NUMBER)
            ' The exact comparison runs first, so a draw counts as either a straight or a box hit,
            ' never both.
            If Number = tousen_row.NUMBER Then
                Result_list(0, result_count(0)) = tousen_row.TIMES
                result_count(0) += 1
            ElseIf tousen_number = sort_number Then
                Result_list(1, result_count(1)) = tousen_row.TIMES
                result_count(1) += 1
            End If
        Next

        If Flag Then
            result = ""

            For j As Short = 0 To 1
                Select Case j
                    Case 0
                        result = result & "ストレート当選" & vbTab
                    Case 1
                        result = result & "ボックス当選" & vbTab
                End Select
                If result_count(j) = 0 Then
                    result = result & "該当なし" & vbCrLf
                Else
                    ' Str gives positive numbers a leading space for the sign.
                    result = result & Str(result_count(j)) & "回" & vbCrLf & vbCrLf
                End If

                For k As Short = 0 To result_count(j) - 1
                    If k Mod 5 = 0 And k <> 0 Then
                        result = result & Str(Result_list(j, k)) & vbCrLf
                    Else
                        result = result & Str(Result_list(j, k)) & vbTab
                    End If
                Next
                result = result & vbCrLf & vbCrLf
            Next
        End If

        tousuu = result_count(0) * 100 + result_count(1)

        Result_list = Nothing

        Return tousuu

    End Function

    ''' <summary>
    ''' Colours the Column6 result cell red for ストレート and yellow for ボックス, keeping the same colours
    ''' when the cell is selected. The check applies only when cell 5 of the row is not null. Column
    ''' 0 shows 1-based row numbers, and a column 1 value equal to the one above is drawn as ↑.
    ''' </summary>
    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting

        If Not IsDBNull(DataGridView1(5, e.RowIndex).Value) Then
            If e.ColumnIndex = DataGridView1.Columns("Column6").Index AndAlso Not IsDBNull(e.Value) = True Then
                If e.Value = "ストレート" Then
                    e.CellStyle.BackColor = Color.Red
                    e.CellStyle.SelectionBackColor = Color.Red
                    e.CellStyle.ForeColor = Color.Black
                    e.CellStyle.SelectionForeColor = Color.Black
                ElseIf e.Value = "ボックス" Then
                    e.CellStyle.BackColor = Color.Yellow
                    e.CellStyle.SelectionBackColor = Color.Yellow
                    e.CellStyle.ForeColor = Color.Black
                    e.CellStyle.SelectionForeColor = Color.Black
                End If
            End If
        End If

        If e.ColumnIndex = 0 Then
            e.Value = e.RowIndex + 1
        End If

        ' Row 0 is excluded because IsTheSameCellValue reads the row above.
        If e.RowIndex <> 0 And e.ColumnIndex = 1 Then
            If IsTheSameCellValue(e.ColumnIndex, e.RowIndex) Then
                e.Value = "↑"
                e.FormattingApplied = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Compares a cell with the one directly above it by their text; a null or Nothing value on
    ''' either side gives False. The row must be at least 1.
    ''' </summary>
    Public Function IsTheSameCellValue(ByVal column As Short, ByVal row As Short) As Boolean
        Dim celXy As DataGridViewCell = DataGridView1.Item(column, row)
        Dim celXy_1 As DataGridViewCell = DataGridView1.Item(column, row - 1)

        If IsDBNull(celXy.Value) Or IsDBNull(celXy_1.Value) Then
            Return False
        End If

        If celXy.Value = Nothing Or celXy_1.Value = Nothing Then
            Return False
        Else
            If celXy.Value.ToString = celXy_1.Value.ToString Then
                Return True
            Else
                Return False
            End If
        End If


    End Function

    ''' <summary>
    ''' For column 1, the bottom border is dropped except on the last row, and the top border is
    ''' dropped when the value repeats the row above. A run of equal values then reads as one block,
    ''' matching the ↑ shown by CellFormatting.
    ''' </summary>
    Public Sub Datagridview1_CellPainting(ByVal sender As Object,
                                            ByVal e As DataGridViewCellPaintingEventArgs) Handles DataGridView1.CellPainting
        '最終行以外は下の線を表示しない
        If e.ColumnIndex = 1 Then
            If DataGridView1.Rows.Count - 1 <> e.RowIndex Then
                e.AdvancedBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            End If
            If e.RowIndex < 1 Or e.ColumnIndex < 0 Then
                Exit Sub
            End If
            If IsTheSameCellValue(e.ColumnIndex, e.RowIndex) Then
                e.AdvancedBorderStyle.Top = DataGridViewAdvancedCellBorderStyle.None
            Else
                e.AdvancedBorderStyle.Top =
                DataGridView1.AdvancedCellBorderStyle.Top
            End If
        End If
    End Sub


End Class

' Handles the main form's control events: the search-range boxes, the rank grids that highlight
' forecast digits, per-cell styling of the result, rank, analysis and group grids, moving selected
' forecasts into purchase records, and the license dialogs. The end box is kept within the number
' of stored draws, and it shows the following draw with a rank sum read from dgvRank. Selecting a
' row in dgvRankPair or dgvRankFrq selects the matching dgvRank rows and paints equal digits in
' dgvForecast columns 2 to 5 OrangeRed; changeCellForecolor undoes that painting, and
' dgvForecast_CellFormatting keeps those cells readable while selected. The step box value is also
' the threshold for the dgvRank and dgvGroupPair formatting, and the end box value plus one is the
' draw number written to new purchase records.
Partial Public Class N4Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the upper bound used to size the purchase list in btn_ktrans_Click; empty or "0" makes
    ''' that button do nothing.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Enabled only while the end box is below the last stored draw, so a following draw exists to
    ''' compare with.
    ''' </summary>
    Friend WithEvents btn_touchack As System.Windows.Forms.Button
    ''' <summary>
    ''' Shows the draw after the search end with its number, digit sum and rank sum, or is blank
    ''' when the end is the last draw.
    ''' </summary>
    Friend WithEvents ToolStripLabel5 As System.Windows.Forms.ToolStripLabel

#Region "検索関連"
    ''' <summary>
    ''' Enter in either the step box or the end box starts a search; other keys only trigger the
    ''' KeyUp checks below.
    ''' </summary>
    Private Sub tstbxSearchStep_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tstbxSearchStep.KeyDown
        'サーチ実行
        If e.KeyCode = Keys.Enter Then
            Search_start()
        End If

    End Sub

    Private Sub tstbxSearchEnd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tstbxSearchEnd.KeyDown
        'サーチ実行
        If e.KeyCode = Keys.Enter Then
            Search_start()
        End If
    End Sub
    ''' <summary>
    ''' Runs after each key in the end box and also from Check_kikan with no arguments, which works
    ''' because neither argument is read here.
    ''' </summary>
    Private Sub tstbxSearchEnd_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tstbxSearchEnd.KeyUp
        ' The draw count doubles as the highest valid end, so draw numbers are taken to run from 1
        ' up to the row count.
        Dim timesCount As Short = Numbers4DataSet.numbers4.Count
        '入力値のチェック
        If N4LIB.Check_Num(Me.tstbxSearchEnd.Text) = False Then
            Exit Sub
        End If

        ' An end at or past the last draw is clamped to it; the purchase button appears because
        ' the next draw is the one still to be bought.
        If CShort(Me.tstbxSearchEnd.Text) >= timesCount Then
            Me.btn_touchack.Enabled = False
            Me.ToolStripLabel5.Text = ""
            Me.tstbxSearchEnd.Text = timesCount
            Me.btn_ktrans.Visible = True
        Else
            Me.btn_touchack.Enabled = True
            Me.btn_ktrans.Visible = False
            ' Adding 1 to the box text is numeric addition, so an end of "120" looks up draw 121.
            Dim row As N4_Data.numbers4DataSet.numbers4Row = Numbers4DataSet.numbers4.FindByTIMES(Me.tstbxSearchEnd.Text + 1)
            ' The rank sum depends on the current order of dgvRank, so the same draw can show a
            ' different rank after a new search.
            Dim rank As Short = Get_NumRank_Sum(row.NUMBER)
            Me.ToolStripLabel5.Text = CStr(Me.tstbxSearchEnd.Text + 1) & " 回　当選番号 " & row.NUMBER & "(" & row.SUM & " : " & rank & ")"
        End If

        ' The third box shows the first draw of the window, e.g. end 120 and step 20 give 101.
        Me.ToolStripTextBox2.Text = Me.tstbxSearchEnd.Text - Me.tstbxSearchStep.Text + 1
    End Sub

    ''' <summary>
    ''' Adds up the 1-based row position in dgvRank of each of the four digits; with dgvRank column
    ''' 0 holding 7,3,0,... the number "0373" scores 3+2+1+2 = 8.
    ''' </summary>
    Private Function Get_NumRank_Sum(ByVal number As String) As Short
        Dim tempnum(3) As Short
        Dim i, j As Short
        Dim total As Short

        For i = 0 To 3
            ' The number must begin with four digit characters, since each one is turned into a
            ' Short.
            tempnum(i) = CShort(Mid(number, (i + 1), 1))

        Next

        For i = 0 To 3

            For j = 0 To 9
                ' Only the first matching row counts for a digit, and a digit missing from the
                ' grid's first ten rows adds nothing.
                If tempnum(i) = CShort(dgvRank.Item(0, j).Value) Then
                    total = total + (j + 1)
                    Exit For
                End If
            Next
        Next


        Return total

    End Function

    ''' <summary>
    ''' A step below 1 is reset to "1"; a valid step reformats the start box as four digits and lets
    ''' Check_kikan widen the end if needed.
    ''' </summary>
    Private Sub tstbxSearchStep_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tstbxSearchStep.KeyUp
        '入力値のチェック
        If N4LIB.Check_Num(Me.tstbxSearchStep.Text) = False Then
            Exit Sub
        End If

        If Me.tstbxSearchStep.Text >= 1 Then
            Me.ToolStripTextBox2.Text = (Me.tstbxSearchEnd.Text - Me.tstbxSearchStep.Text + 1).ToString("0000")
            Check_kikan(1)
        Else
            Me.tstbxSearchStep.Text = "1"
            Me.ToolStripTextBox2.Text = Me.tstbxSearchEnd.Text - Me.tstbxSearchStep.Text + 1
        End If
    End Sub
    ''' <summary>
    ''' Only col = 1 does any work; every other value leaves the boxes unchanged.
    ''' </summary>
    Private Sub Check_kikan(ByVal col As Short)
        'Searchendの値が変わった時は、Searchstepと比較し
        'Searchstepの最初の値からSearchstepを繰り返すとSerchendになる場合
        'のみSearchState=1の値の変更を行う

        If col = 1 Then
            ' When the end is below twice the step, it is set to step plus the start box, e.g. end
            ' 10, step 6, start 5 gives a new end of 11.
            If Me.tstbxSearchEnd.Text - (2 * Me.tstbxSearchStep.Text) < 0 Then
                Me.tstbxSearchEnd.Text = CShort(Me.tstbxSearchStep.Text) + CShort(Me.ToolStripTextBox2.Text)
                ' An end moved past the last stored draw is kept at it, as a typed end is.
                If CShort(Me.tstbxSearchEnd.Text) > Numbers4DataSet.numbers4.Count Then tstbxSearchEnd_KeyUp(Nothing, Nothing)
            End If
        Else

        End If
    End Sub
#End Region

#Region "予想"
    ''' <summary>
    ''' A left click drops the frequency grid's selection so only one grid drives the highlight; a
    ''' right click clears both selections and all painted digits.
    ''' </summary>
    Private Sub dgvRankPair_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvRankPair.CellMouseClick
        Dim index As Short = Me.dgvRankPair.CurrentRow.Index
        If e.Button = MouseButtons.Left Then

            Me.dgvRankFrq.ClearSelection()
        ElseIf e.Button = MouseButtons.Right Then
            Me.dgvRankPair.ClearSelection()
            Me.dgvRank.ClearSelection()
            changeCellForecolor()
        End If
    End Sub

    ''' <summary>
    ''' Every selection change repaints from scratch, so digits from an earlier pair never stay
    ''' highlighted.
    ''' </summary>
    Private Sub dgvRankPair_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvRankPair.SelectionChanged
        Dim index As Short = Me.dgvRankPair.CurrentRow.Index
        ' Mono selects a row added to the grid before it fills the row's cells. A selection cleared
        ' by a click on the other grid paints nothing.
        If Me.dgvRankPair.Item(0, index).Value Is Nothing OrElse Me.dgvRankPair.SelectedRows.Count = 0 Then Exit Sub

        '番号ランク一覧の選択を解除する
        Me.dgvRank.ClearSelection()
        '色を変える
        changeCellForecolor()
        '対応する数字を選択する
        For i As Short = 0 To 9
            ' The pair value is two rank letters; each letter is checked separately, so a pair can
            ' select and paint two dgvRank rows.
            If CStr(Me.dgvRankPair.Item(0, index).Value).Substring(0, 1) = Rank_Letters(i) Then
                Me.dgvRank.Rows(i).Selected = True
                'ここで予想している数字の変色
                changeColorForecastNumber(CInt(Me.dgvRank.Item(0, i).Value))
            End If
            If CStr(Me.dgvRankPair.Item(0, index).Value).Substring(1, 1) = Rank_Letters(i) Then
                Me.dgvRank.Rows(i).Selected = True
                changeColorForecastNumber(CInt(Me.dgvRank.Item(0, i).Value))
            End If

        Next
    End Sub
    ''' <summary>
    ''' Paints every forecast cell in columns 2 to 5 that equals num, across all rows; colours
    ''' accumulate until changeCellForecolor resets them.
    ''' </summary>
    Private Sub changeColorForecastNumber(ByVal num As Short)
        For irow As Integer = 0 To dgvForecast.Rows.Count - 1

            For r As Integer = 2 To 5
                If CInt(dgvForecast.Item(r, irow).Value) = num Then
                    dgvForecast.Item(r, irow).Style.ForeColor = Color.OrangeRed
                End If
            Next
        Next
        dgvForecast.Invalidate() ' Mono repaints no cell whose Style alone changed.

    End Sub
    Private Sub dgvForecast_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvForecast.CellFormatting
        '文字列を橙赤色にしたセルがバックカラーを赤にされたときに選択文字の反転を避ける
        'つまり当選数字が重複して取り出された時
        If e.ColumnIndex >= 2 And e.ColumnIndex <= 5 Then
            If e.CellStyle.ForeColor = Color.OrangeRed Then
                '選択時の色は赤ばっかりの時質反転していたので選択文字をマゼンタにする
                e.CellStyle.SelectionForeColor = Color.Magenta
                If e.CellStyle.BackColor = Color.Red Then
                    '選択時の色は赤の背景で赤の文字の時質反転していたので文字を水色にする
                    e.CellStyle.ForeColor = Color.Cyan
                End If
            End If
            ' Checked after the OrangeRed case so a red cell also keeps its red background while
            ' selected.
            If e.CellStyle.BackColor = Color.Red Then
                '通常のバックカラーが赤の時を判定する
                e.CellStyle.SelectionBackColor = Color.Red
            End If
            ' Comes last so it also catches the Cyan set just above for red-on-red cells and keeps
            ' that colour when selected.
            If e.CellStyle.ForeColor = Color.Cyan Then
                '通常の文字色が水色の時を判定する
                e.CellStyle.SelectionForeColor = Color.Cyan
            End If

        End If

    End Sub

    ''' <summary>
    ''' Mirrors the pair grid's click handling, with the two grids' roles swapped.
    ''' </summary>
    Private Sub dgvRankFrq_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvRankFrq.CellMouseClick
        Dim index As Short = Me.dgvRankFrq.CurrentRow.Index
        If e.Button = MouseButtons.Left Then
            Me.dgvRankPair.ClearSelection()
        ElseIf e.Button = MouseButtons.Right Then
            Me.dgvRankFrq.ClearSelection()
            Me.dgvRank.ClearSelection()
            changeCellForecolor()
        End If
    End Sub
    ''' <summary>
    ''' Unlike the pair grid, one row stands for a single rank letter, so at most one dgvRank row
    ''' ends up selected.
    ''' </summary>
    Private Sub dgvRankFrq_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvRankFrq.SelectionChanged

        Dim index As Short = Me.dgvRankFrq.CurrentRow.Index
        ' A selection cleared by a click on the other grid or by a new search paints nothing.
        If Me.dgvRankFrq.SelectedRows.Count = 0 Then Exit Sub
        '色を変える
        changeCellForecolor()

        '対応する数字を選択する
        For i As Integer = 0 To 9
            ' The whole cell value is compared with the letter, not its first character.
            If dgvRankFrq.Item(0, index).Value = Rank_Letters(i) Then
                Me.dgvRank.ClearSelection()
                Me.dgvRank.Rows(i).Selected = True
                changeColorForecastNumber(CInt(Me.dgvRank.Item(0, i).Value))
            End If
        Next
    End Sub
    ''' <summary>
    ''' Restores the grid's default text colour in columns 2 to 5, touching only cells that differ
    ''' from it.
    ''' </summary>
    Private Sub changeCellForecolor()
        For irow As Integer = 0 To dgvForecast.Rows.Count - 1

            For r As Integer = 2 To 5
                If dgvForecast.Item(r, irow).Style.ForeColor <> dgvForecast.DefaultCellStyle.ForeColor Then
                    dgvForecast.Item(r, irow).Style.ForeColor = dgvForecast.DefaultCellStyle.ForeColor
                End If
            Next
        Next
    End Sub
#End Region

#Region "Datagridview"
    ''' <summary>
    ''' One bold font for the formatting handlers, which run for every cell on every paint.
    ''' </summary>
    Private ReadOnly boldCellFont As New Font(System.Windows.Forms.Control.DefaultFont, FontStyle.Bold)
    '#Region "確率"
    Private Sub dgvResult_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvResult.CellFormatting

        ' Column 0 gets a fixed background whose selection colour differs, so the selected row
        ' stays visible there.
        If e.ColumnIndex = dgvResult.Columns(0).Index AndAlso e.Value IsNot Nothing Then
            e.CellStyle.BackColor = Color.Azure
            e.CellStyle.SelectionBackColor = Color.LightGreen

        End If

        ' The selection colour is set as well, so highlighted counts keep their colour when the
        ' row is selected.
        If e.ColumnIndex = dgvResult.Columns("douban").Index AndAlso e.Value IsNot Nothing Then

            If e.Value >= 2 Then
                e.CellStyle.ForeColor = Color.Red
                e.CellStyle.SelectionForeColor = Color.Red
                e.CellStyle.Font = boldCellFont
            End If
        End If

        If e.ColumnIndex = dgvResult.Columns("Column14").Index AndAlso e.Value IsNot Nothing Then

            If e.Value >= 1 Then
                e.CellStyle.ForeColor = Color.Blue
                e.CellStyle.SelectionForeColor = Color.Blue
                e.CellStyle.Font = boldCellFont
            End If
        End If

    End Sub
    Private Sub dgvRank_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvRank.CellFormatting
        ' The step box is read on every formatting call, also while it is empty or partly typed.
        Dim step_time As Short = Val(Me.tstbxSearchStep.Text)
        If e.ColumnIndex = dgvRank.Columns(2).Index AndAlso e.Value IsNot Nothing Then
            ' With a step of 5, a count of 5 or 6 is highlighted and 4 is not; an empty step reads
            ' as 0 and highlights every count.
            If e.Value >= step_time Then
                e.CellStyle.BackColor = Color.Aquamarine
                e.CellStyle.SelectionBackColor = Color.Aquamarine
                e.CellStyle.Font = boldCellFont
            End If

        End If
    End Sub
    Private Sub dgvAnaly_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvAnaly.CellFormatting
        If e.ColumnIndex = dgvAnaly.Columns(0).Index AndAlso e.Value IsNot Nothing Then
            e.CellStyle.BackColor = Color.Azure
            e.CellStyle.SelectionBackColor = Color.LightGreen
        End If

        ' A yellow background already set on a cell past column 5 is kept while selected, rather
        ' than being replaced by the selection colour.
        If e.ColumnIndex > 5 And e.CellStyle.BackColor = Color.Yellow Then
            e.CellStyle.SelectionBackColor = Color.Yellow
        End If
    End Sub
    ''' <summary>
    ''' Highlights the first five rows of column 0, using the column index of dgvRankFrq.
    ''' </summary>
    Private Sub DataGridView9_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)

        If e.ColumnIndex = dgvRankFrq.Columns(0).Index AndAlso e.Value IsNot Nothing Then
            If e.RowIndex < 5 Then
                e.CellStyle.BackColor = Color.Aquamarine
                e.CellStyle.SelectionBackColor = Color.Aquamarine
                e.CellStyle.Font = boldCellFont
            End If
        End If
    End Sub
    '#Region "集計番号"
    Private Sub dgvGroupPair_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvGroupPair.CellFormatting
        '上位3桁が指定された数以上の当選回数なら集計番号を特別色にする
        '指定された数がわからないので数字を入力する
        Dim rankcount As Short = 0
        ' Counts the rank rows at or above the step threshold, the same test
        ' dgvRank_CellFormatting uses for its highlight; it is recounted for every cell formatted.
        For Each row As DataGridViewRow In dgvRank.Rows

            If CInt(row.Cells(2).Value) >= Val(Me.tstbxSearchStep.Text) Then
                rankcount += 1
            End If

        Next
        If e.ColumnIndex = 0 AndAlso e.Value IsNot Nothing Then

            ' Only the first character is compared, e.g. a count of 3 marks values starting with
            ' "3"; a count of 10 matches no cell.
            If Strings.Left(CStr(Me.dgvGroupPair.Item(e.ColumnIndex, e.RowIndex).Value), 1) = CStr(rankcount) Then
                e.CellStyle.BackColor = Color.LightSalmon
                e.CellStyle.SelectionBackColor = Color.LightSalmon
            End If
        End If
    End Sub

    ''' <summary>
    ''' Blanks the displayed text of a column-0 cell that repeats the value above it, so a run of
    ''' equal values shows once.
    ''' </summary>
    Private Sub DataGridView11_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        If e.RowIndex <> 0 And e.ColumnIndex = 0 Then
            If IsTheSameCellValue(e.ColumnIndex, e.RowIndex) Then
                e.Value = ""
                e.FormattingApplied = True
            End If
        End If

    End Sub
    ''' <summary>
    ''' Compares a dgvGroupPair cell with the one directly above as strings; row must be at least 1,
    ''' and a DBNull or null value on either side never counts as equal.
    ''' </summary>
    Public Function IsTheSameCellValue(ByVal column As Short, ByVal row As Short) As Boolean

        Dim cell2 As DataGridViewCell = dgvGroupPair(column, row)
        Dim cell1 As DataGridViewCell = dgvGroupPair(column, row - 1)
        If IsDBNull(cell2.Value) Or IsDBNull(cell1.Value) Then
            Return False
        End If
        If cell2.Value = Nothing Or cell1.Value = Nothing Then
            Return False
        End If

        If cell2.Value.ToString() = cell1.Value.ToString() Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Works with the blanking formatter so a run of equal column-0 values paints as one merged
    ''' cell.
    ''' </summary>
    Public Sub Datagridview11_CellPainting(ByVal sender As Object, ByVal e As DataGridViewCellPaintingEventArgs)
        If e.ColumnIndex = 0 Then
            ' Bottom borders are always dropped; the next cell's top border alone decides whether
            ' a line is drawn between rows.
            e.AdvancedBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            If e.RowIndex < 1 Or e.ColumnIndex < 0 Then
                Return
            End If
            ' The first row returns above and keeps its default top border; later rows draw a top
            ' line only where a new value starts.
            If IsTheSameCellValue(e.ColumnIndex, e.RowIndex) Then
                e.AdvancedBorderStyle.Top = DataGridViewAdvancedCellBorderStyle.None
            Else
                e.AdvancedBorderStyle.Top = dgvGroupPair.AdvancedCellBorderStyle.Top
            End If
        End If
    End Sub
    '#End Region
#End Region

#Region "多分フォーカスのつもり"
    ''' <summary>
    ''' Each grid takes focus when the pointer rests on it, so keyboard input goes to the grid under
    ''' the mouse.
    ''' </summary>
    Private Sub dgvResult_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvResult.MouseHover
        Me.dgvResult.Focus()
    End Sub

    Private Sub dgvForecast_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvForecast.MouseHover
        Me.dgvForecast.Focus()
    End Sub

    Private Sub dgvAnaly_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvAnaly.MouseHover
        Me.dgvAnaly.Focus()
    End Sub

    Private Sub dgvRankFrq_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvRankFrq.MouseHover
        Me.dgvRankFrq.Focus()
    End Sub

    Private Sub dgvGroupPair_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvGroupPair.MouseHover
        Me.dgvGroupPair.Focus()
    End Sub

    Private Sub dgvRankPair_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvRankPair.MouseHover
        Me.dgvRankPair.Focus()
    End Sub

    Private Sub dgvRank_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgvRank.MouseHover
        Me.dgvRank.Focus()

    End Sub

#End Region

#Region "購入候補関連"
    ''' <summary>
    ''' Writes each selected forecast row as a purchase record for the draw after the search end,
    ''' then saves all new records to the database.
    ''' </summary>
    Private Sub btn_ktrans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ktrans.Click
        Dim kougaku_list() As String
        Dim i As Short
        Dim insi As Short
        Dim SelectedRows As Short
        Dim votetype As String = ""
        If TextBox1.Text <> "" And TextBox1.Text <> "0" Then
            ' The list holds TextBox1 + 1 entries, one per selected row, so the number of selected
            ' rows has to stay within that.
            ReDim kougaku_list(CInt(Me.TextBox1.Text))
            SelectedRows = Me.dgvForecast.SelectedRows.Count
            For i = 0 To SelectedRows - 1
                '購入候補に渡される番号
                'Rに入った順に昇順にはなっていない
                insi = dgvForecast.SelectedRows(i).Index
                kougaku_list(i) = dgvForecast.Item(2, insi).Value & dgvForecast.Item(3, insi).Value & dgvForecast.Item(4, insi).Value & dgvForecast.Item(5, insi).Value
                Me.KounyuBindingSource.AddNew()
                ' The purchase draw is end + 1, the draw not yet stored when the button is
                ' visible.
                Me.KounyuBindingSource.Current.Item("購入回数") = CDbl(Me.tstbxSearchEnd.Text) + 1
                Me.KounyuBindingSource.Current.Item("NUM") = kougaku_list(i)
                Me.KounyuBindingSource.Current.Item("口数") = 1
                ' Setting 2 means straight and 3 box; 1 and any other value fall back to set.
                Select Case My.Settings.defvotetype
                    Case 2
                        votetype = "ストレート"
                    Case 3
                        votetype = "ボックス"
                    Case 1
                        votetype = "セット"
                    Case Else
                        votetype = "セット"
                End Select
                Me.KounyuBindingSource.Current.Item("購入パターン") = votetype
                ' Marks the forecast row as bought so it can be told apart from the rest.
                dgvForecast.Item(1, insi).Value = "済"
            Next
            ' Validate and EndEdit commit the last pending new row before the table adapter writes
            ' the kounyu table.
            Me.Validate()
            Me.KounyuBindingSource.EndEdit()
            '伝票データーを更新
            Me.KounyuTableAdapter.Update(Me.N4KounyuDataSet.kounyu)
        End If
    End Sub
#End Region

#Region "登録関連"
    Private Sub ライセンス登録ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmRegistLisence.Click
        registLisenceForm()
    End Sub
    ''' <summary>
    ''' Opens the registration dialog and updates the menu items and probation flag from its result.
    ''' </summary>
    Private Sub registLisenceForm()
        Dim Regist As New N4Regist
        Try
            Regist.ShowDialog()
            ' Abort ends the whole program at once after the message.
            If Regist.DialogResult = DialogResult.Abort Then
                MessageBox.Show("強制終了します")
                End
            ElseIf Regist.DialogResult = DialogResult.Yes Then
                MessageBox.Show("ライセンス登録が完了しました")
                Me.tsmRegistLisence.Enabled = False
                Me.tsmLisenceTransfer.Enabled = True
                Me.flagProbation = False
            ElseIf Regist.DialogResult = DialogResult.Cancel Then
                Me.tsmRegistLisence.Enabled = True
                Me.tsmLisenceTransfer.Enabled = False
                Me.flagProbation = True
            Else
                MessageBox.Show("ライセンス情報がサーバに見つかりません" & vbCrLf & "登録情報を確認してください")
                Me.tsmRegistLisence.Enabled = True
                Me.tsmLisenceTransfer.Enabled = False
                Me.flagProbation = True
                ' Any other result reopens the dialog by calling itself, repeating until the user
                ' registers, cancels or aborts.
                registLisenceForm()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' The stored license is transferred only if the transfer dialog returns OK and LisenceTransfer
    ''' succeeds; after telling the user the app will close, Post_Process runs.
    ''' </summary>
    Private Sub ライセンストランスファーToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmLisenceTransfer.Click
        Dim Regist As New N4Regist
        Dim transfer As New RegistTransfer
        If transfer.ShowDialog = DialogResult.OK Then
            If Regist.LisenceTransfer = True Then
                Me.flagProbation = False
                MessageBox.Show("ライセンストランスファーが完了しました")
                MessageBox.Show("アプリを終了します")
                Post_Process()
            End If

        End If
    End Sub

#End Region

#Region "当選結果"
    ''' <summary>
    ''' Only a right click clears the selection; left clicks keep normal selection behaviour.
    ''' </summary>
    Private Sub dgvResult_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvResult.CellMouseClick
        If e.Button = MouseButtons.Right Then
            Me.dgvResult.ClearSelection()
        End If
    End Sub

#End Region

End Class

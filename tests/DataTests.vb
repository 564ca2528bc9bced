Imports Mono.Data.Sqlite

<Collection("forms")>
Public Class DataTests
    Implements IClassFixture(Of TestData)
    Private ReadOnly data As TestData

    Public Sub New(ByVal data As TestData)
        Me.data = data
    End Sub

    Private Function Scalar(ByVal db As String, ByVal sql As String) As Object
        Using connection As New SqliteConnection("Data Source=" & IO.Path.Combine(data.Folder, db))
            connection.Open()
            Using command As New SqliteCommand(sql, connection)
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    <Fact>
    Public Sub WinSearchTakesKeysAndButtonsAndListsStraightAndBoxWins()
        Using frm As New Check()
            frm.Show()
            ' Draw 1100 is 8024.
            For Each key In {Keys.D8, Keys.NumPad0, Keys.D2}
                DialogKey(frm, key)
            Next
            frm.Btn4.PerformClick()
            frm.Btn9.PerformClick()
            Assert.Equal("8", frm.TextBox1.Text)
            Assert.Equal("4", frm.TextBox4.Text)
            Assert.Equal("14", frm.summary.Text)
            DialogKey(frm, Keys.F)
            Dim boxes As Long = CLng(Scalar("Numbers4.db", "SELECT COUNT(*) FROM numbers4 WHERE NUMBER <> '8024' AND NUM1+NUM2+NUM3+NUM4 = 14 AND (NUM1 IN (8,0,2,4)) AND (NUM2 IN (8,0,2,4)) AND (NUM3 IN (8,0,2,4)) AND (NUM4 IN (8,0,2,4)) AND instr(NUMBER,'8') AND instr(NUMBER,'0') AND instr(NUMBER,'2') AND instr(NUMBER,'4')"))
            Assert.StartsWith("ストレート当選" & vbTab & " 1回", frm.TextBox7.Text)
            Assert.Contains(" 1100", frm.TextBox7.Text)
            Assert.Contains("ボックス当選" & vbTab & If(boxes = 0, "該当なし", Str(boxes) & "回"), frm.TextBox7.Text)
            DialogKey(frm, Keys.C)
            Assert.Equal("", frm.TextBox1.Text & frm.summary.Text & frm.TextBox7.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PurchaseRecordAddsSavesChecksAndTotals()
        Using boxes As New MessageBoxes(), frm As New Buyloto()
            frm.Show()
            ' 新規 on the empty record paints its first row without an error.
            frm.btn_new.PerformClick()
            Assert.Empty(PaintErrors(frm.Controls.Find("DataGridView1", True)(0)))
            frm.購入回数TextBox.Text = "1100"
            frm.TextBox1.Text = "8024"
            frm.ListBox1.SelectedIndex = 0
            ' Enter adds the next ticket with the same draw and pattern.
            PressKey(frm.TextBox1, Keys.Enter)
            Assert.Equal("1100", frm.購入回数TextBox.Text)
            Assert.Equal("ストレート", frm.ListBox1.SelectedItem)
            frm.TextBox1.Text = "4208"
            frm.ListBox1.SelectedIndex = 1
            PressKey(frm.TextBox1, Keys.Enter)
            frm.TextBox1.Text = "123"
            PressKey(frm.TextBox1, Keys.Enter)
            Application.DoEvents()
            Assert.Contains("数字は４桁で入力してください", boxes.Texts)
            frm.TextBox1.Text = "1357"
            ' The empty tickets that Enter and 新規 leave, last or not, are not saved.
            PressKey(frm.TextBox1, Keys.Enter)
            frm.btn_new.PerformClick()
            frm.btn_new.PerformClick()
            frm.btn_update.PerformClick()
            Assert.Equal(3L, CLng(Scalar("N4Kounyu.db", "SELECT COUNT(*) FROM kounyu")))

            frm.btn_check.PerformClick()
            ' The last ticket has the pattern Enter carried from the one before.
            Dim marks = frm.N4KounyuDataSet.kounyu.Select(Function(r) r.NUM & ":" & r.購入パターン & ":" & r.当選).ToArray()
            Assert.Equal({"8024:ストレート:ストレート", "4208:ボックス:ボックス", "1357:ボックス:×"}, marks)
            Dim draw = Scalar("Numbers4.db", "SELECT MONEY_STRA + MONEY_BOX FROM numbers4 WHERE TIMES = 1100")
            Assert.Equal("600 円", frm.TextBox4.Text)
            Assert.Equal(CInt(draw).ToString("#,###,###,##0 円"), frm.TextBox5.Text)

            frm.btn_delete.PerformClick()
            Assert.Equal(2L, CLng(Scalar("N4Kounyu.db", "SELECT COUNT(*) FROM kounyu")))
            frm.btn_update.PerformClick()
            ' A new ticket's empty result leaves the marks of the other rows.
            frm.btn_new.PerformClick()
            Dim grid As DataGridView = CType(frm.Controls.Find("DataGridView1", True)(0), DataGridView)
            Dim cell As New DataGridViewCellFormattingEventArgs(5, 0, grid(5, 0).Value, GetType(String), New DataGridViewCellStyle())
            grid.GetType().GetMethod("OnCellFormatting", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(grid, {cell})
            Assert.Equal(If(CStr(grid(5, 0).Value) = "ストレート", Color.Red, Color.Yellow), cell.CellStyle.BackColor)
        End Using
        Using frm As New Buyloto()
            frm.Show()
            Assert.Equal("400 円", frm.TextBox4.Text)
            ' A ボックス and a セット ticket on the drawn number are paid the box and the
            ' set-straight price; tickets without a draw number are passed over.
            Dim won As Integer = Integer.Parse(frm.TextBox5.Text.Replace(",", "").Replace(" 円", ""))
            frm.btn_new.PerformClick()
            frm.購入回数TextBox.Text = "1100"
            frm.TextBox1.Text = "8024"
            frm.ListBox1.SelectedIndex = 1
            PressKey(frm.TextBox1, Keys.Enter)
            frm.TextBox1.Text = "8024"
            frm.ListBox1.SelectedIndex = 2
            frm.btn_new.PerformClick()
            frm.btn_new.PerformClick()
            frm.btn_check.PerformClick()
            Dim draw = frm.Numbers4DataSet.numbers4.FindByTIMES(1100)
            Assert.Equal((won + draw.MONEY_BOX + draw.MONEY_SSTR).ToString("#,###,###,##0 円"), frm.TextBox5.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ManualEntryFillsDigitsSavesMovesAndDeletes()
        Using boxes As New MessageBoxes(), frm As New N4NewDT()
            frm.Show()
            Assert.False(frm.ToolStripButton3.Enabled)
            frm.ToolStripButton1.PerformClick()
            ' The new record shows empty, not the record that was shown before.
            Assert.Equal({"", ""}, {frm.TimesTextBox.Text, frm.Numbertxtbox.Text})
            frm.TimesTextBox.Text = "1101"
            ' The date left as the picker shows it is saved as shown.
            Dim shown As String = frm.DateDateTimePicker.Value.ToString("yyyy-MM-dd")
            ' Without a number the database refuses the draw: Enter in the last money box and 保存
            ' say so, and 保存 stays enabled for the next try.
            PressKey(frm._4th_moneyTextBox, Keys.Enter)
            frm.ToolStripButton3.PerformClick()
            Application.DoEvents()
            Assert.Equal(2, boxes.Texts.Where(Function(t) t = "更新できませんでした").Count())
            Assert.True(frm.ToolStripButton3.Enabled)
            ' A letter in the number counts as 0.
            frm.Numbertxtbox.Text = "12a4"
            Assert.Equal("7", frm.txt_sum.Text)
            frm.Numbertxtbox.Text = "3665"
            Assert.Equal({"3", "6", "6", "5", "20", "2", "2"}, {frm.Num1TextBox.Text, frm.Num2TextBox.Text, frm.Num3TextBox.Text, frm.Num4TextBox.Text, frm.txt_sum.Text, frm.odd.Text, frm.Even.Text})
            For Each box In {frm.TextBox1, frm.TextBox2, frm.TextBox3, frm.TextBox4, frm._1st_moneyTextBox, frm._2nd_moneyTextBox, frm._3rd_moneyTextBox, frm._4th_moneyTextBox}
                box.Text = "100"
            Next
            frm.ToolStripButton3.PerformClick()
            Application.DoEvents()
            Assert.Contains("更新完了", boxes.Texts)
            Assert.Equal(shown & ",3,6,6,5,20,2", CStr(Scalar("Numbers4.db", "SELECT date(DATE)||','||NUM1||','||NUM2||','||NUM3||','||NUM4||','||SUM||','||ODD FROM numbers4 WHERE TIMES = 1101")))

            frm.Numbers4BindingSource.Position = 10
            frm.Button5.PerformClick()
            Assert.Equal(9, frm.Numbers4BindingSource.Position)
            frm.Button6.PerformClick()
            Assert.Equal(10, frm.Numbers4BindingSource.Position)
            ' A delete written with a draw that the database refuses says so.
            frm.ToolStripButton1.PerformClick()
            frm.TimesTextBox.Text = "1102"
            frm.Numbers4BindingSource.Position = frm.Numbers4BindingSource.Find("TIMES", 1101)
            frm.ToolStripButton2.PerformClick()
            Application.DoEvents()
            Assert.Equal(3, boxes.Texts.Where(Function(t) t = "更新できませんでした").Count())
            Assert.Equal(0L, CLng(Scalar("Numbers4.db", "SELECT COUNT(*) FROM numbers4 WHERE TIMES = 1101")))
            ' 削除 on an empty table does nothing.
            frm.Numbers4DataSet.numbers4.Clear()
            frm.ToolStripButton2.PerformClick()
        End Using
    End Sub
End Class

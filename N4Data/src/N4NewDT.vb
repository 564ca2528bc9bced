''' <summary>
''' Maintains the numbers4 table through a data-bound form. The dataset is filled on load, and the
''' binding source moves between rows. Add, delete and save buttons write changes back through the
''' table adapter. Typing a winning number splits it into four digit boxes, and num_sum and odd_even
''' compute the sum and the odd count from those boxes. ToolStripButton3 is the save button: add and
''' delete enable it, and a successful save disables it. A WebBrowser panel with back, forward and
''' an address box sits beside the records.
''' </summary>
Public Class N4NewDT
    ''' <summary>
    ''' The save button starts disabled because nothing has been added or deleted yet.
    ''' </summary>
    Private Sub N4NewDT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '☆はじめに読込■■■■■■■■■■■■■■■■■
        Me.ClientSize = New System.Drawing.Size(800, 400)
        Me.Location = New Point(0, 0)

        'データベースに接続
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Numbers4TableAdapter.Fill(Numbers4DataSet.numbers4)
        WriteOnChange(Me)
        FollowAddNew(Numbers4BindingSource)
        System.Windows.Forms.Cursor.Current = Cursors.Default

        ToolStripButton3.Enabled = False

    End Sub

    '四桁合計
    Private Function num_sum() As Integer
        ' Works from the digit boxes filled by Numbertxtbox_TextChanged; for 1234 it returns
        ' 1+2+3+4 = 10.
        Dim sum As Integer = 0
        ' Blank digits and characters that are not digits add 0.
        If Num1TextBox.Text <> "" Then
            sum += Val(Num1TextBox.Text)
        End If
        If Num2TextBox.Text <> "" Then
            sum += Val(Num2TextBox.Text)
        End If
        If Num3TextBox.Text <> "" Then
            sum += Val(Num3TextBox.Text)
        End If
        If Num4TextBox.Text <> "" Then
            sum += Val(Num4TextBox.Text)
        End If
        Return sum
    End Function

    'Odd/Evenカウント
    Private Function odd_even() As Integer
        ' A digit counts when its value Mod 2 is 1, and a blank box is skipped; for 1234 the
        ' digits 1 and 3 give 2.
        Dim cod As Integer = 0
        If Num1TextBox.Text <> "" Then
            If Val(Num1TextBox.Text) Mod 2 = 1 Then
                cod += 1
            End If
        End If
        If Num2TextBox.Text <> "" Then
            If Val(Num2TextBox.Text) Mod 2 = 1 Then
                cod += 1
            End If
        End If
        If Num3TextBox.Text <> "" Then
            If Val(Num3TextBox.Text) Mod 2 = 1 Then
                cod += 1
            End If
        End If
        If Num4TextBox.Text <> "" Then
            If Val(Num4TextBox.Text) Mod 2 = 1 Then
                cod += 1
            End If
        End If
        Return cod
    End Function

    '当選番号入力から各桁と合計を分離
    Private Sub Numbertxtbox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Numbertxtbox.TextChanged
        ' Takes the first, second, third and last characters, so a four-character entry fills one
        ' box per character.
        Num1TextBox.Text = Strings.Left(Numbertxtbox.Text, 1)
        Num2TextBox.Text = Mid(Numbertxtbox.Text, 2, 1)
        Num3TextBox.Text = Mid(Numbertxtbox.Text, 3, 1)
        Num4TextBox.Text = Strings.Right(Numbertxtbox.Text, 1)
        txt_sum.Text = num_sum.ToString
        odd.Text = odd_even.ToString
        ' Even is four minus the odd count, so blank boxes count as even; for 1234 both labels
        ' show 2.
        Even.Text = CStr(4 - odd_even())
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' At the first row MovePrevious leaves the position unchanged, as MoveNext does at the last.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        '一つ前のレコードを表示
        Numbers4BindingSource.MovePrevious()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        '一つ後のレコードを表示
        Numbers4BindingSource.MoveNext()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        '新規レコードを追加
        Numbers4BindingSource.AddNew()
        ' AddNew only adds the row to the bound table; the database sees it once the save button
        ' runs Update.
        ToolStripButton3.Enabled = True
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        '現在のレコードを削除
        If Numbers4BindingSource.Count <> 0 Then
            Numbers4BindingSource.RemoveCurrent()
            Try
                ' The deletion reaches the database at once; if the write fails, the row stays
                ' removed from the table and a message is shown.
                Numbers4TableAdapter.Update(Numbers4DataSet.numbers4)
            Catch ex As Exception
                MsgBox("更新できませんでした")
            End Try
            ' Save is enabled after a delete whether or not the write succeeded, so it can be sent
            ' again.
            ToolStripButton3.Enabled = True
        End If
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Try
            ' Validate pushes the focused control's pending value into the binding, and EndEdit
            ' then commits the current row. Without both, Update would miss an edit still open in
            ' the form.
            Me.Validate()
            Me.Numbers4BindingSource.EndEdit()
            Me.Numbers4TableAdapter.Update(Me.Numbers4DataSet.numbers4)
            MsgBox("更新完了")
            ' Only a save that succeeded disables the button, so a failed save can be retried.
            ToolStripButton3.Enabled = False
        Catch ex As Exception
            MsgBox("更新できませんでした")
        End Try
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Me.Close()
    End Sub

    '進むボタン
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        WebBrowser1.GoForward()
    End Sub

    '戻るボタン
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        WebBrowser1.GoBack()
    End Sub

    'ページ遷移後処理
    Private Sub WebBrowser1_Navigated(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser1.Navigated
        '表示されているページのURLを出力
        TextBox5.Text = WebBrowser1.Url.ToString()
    End Sub

    Private Sub Navigate(ByVal address As String)
        If String.IsNullOrEmpty(address) Then Return
        If address.Equals("about:blank") Then Return
        If Not address.StartsWith("http://") And Not address.StartsWith("https://") Then
            address = "http://" + address
        End If
        Try
            WebBrowser1.Navigate(New Uri(address))
        Catch ex As System.UriFormatException
            Return
        End Try
    End Sub

    ''' <summary>
    ''' After each completed navigation, WebBrowser1_Navigated writes the loaded URL back into this
    ''' box.
    ''' </summary>
    Private Sub TextBox5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox5.KeyDown
        If e.KeyCode = Keys.Enter Then
            Navigate(TextBox5.Text)
        End If
    End Sub

    Private Sub _4th_moneyTextBox_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles _4th_moneyTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Pressing Enter in this box writes to the database straight away, with no change to
            ' the save button and a message only when the write fails.
            Try
                Me.Numbers4BindingSource.EndEdit()
                Me.Numbers4TableAdapter.Update(Me.Numbers4DataSet.numbers4)
            Catch ex As Exception
                MsgBox("更新できませんでした")
            End Try
        End If
    End Sub

End Class

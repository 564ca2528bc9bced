''' <summary>
''' 最後に記録された回より後の抽選結果を結果サーバ (My.Settings.ResultsServerUrl) から取得して記録する。
''' サーバは "?after=回" に、1 行 1 回の
''' "TIMES,DATE,NUMBER,NUM_STRAIG,MONEY_STRA,NUM_BOX,MONEY_BOX,NUM_SSTRAI,MONEY_SSTR,NUM_SBOX,MONEY_SBOX"
''' で答える。記録できれば OK、サーバに届かないか新しい回が無ければ Cancel を返す。
''' </summary>
Public Class N4Download_Lottery

    ' A dialog closed with a DialogResult is only hidden, so the download starts each time it shows.
    Private Sub N4Download_Lottery_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' BeginInvoke queues Download to run after this event returns, not inside it.
        If Me.Visible Then Me.BeginInvoke(New MethodInvoker(AddressOf Download))
    End Sub

    Private Sub Download()
        Dim dataSet As New numbers4DataSet
        Dim adapter As New numbers4DataSetTableAdapters.numbers4TableAdapter
        adapter.Fill(dataSet.numbers4)
        ' With an empty table, last stays 0, so the request asks for every draw after 0.
        Dim last As Integer = 0
        For Each row As numbers4DataSet.numbers4Row In dataSet.numbers4.Rows
            last = Math.Max(last, row.TIMES)
        Next

        Dim text As String
        Try
            Using client As New System.Net.WebClient()
                client.Encoding = System.Text.Encoding.UTF8
                ' With draws up to 6000 stored, the request is ResultsServerUrl?after=6000.
                text = client.DownloadString(My.Settings.ResultsServerUrl & "?after=" & last)
            End Using
        Catch ex As System.Net.WebException
            MsgBox("抽選結果のサーバに接続できませんでした")
            Me.DialogResult = DialogResult.Cancel
            Exit Sub
        End Try

        Dim added As Integer = 0
        ' Splitting on both CR and LF and dropping empty entries accepts CRLF or LF line endings
        ' and skips blank lines. An empty reply adds no rows.
        For Each line As String In text.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Dim f As String() = line.Split(","c)
            Dim row As numbers4DataSet.numbers4Row = dataSet.numbers4.Newnumbers4Row()
            row.TIMES = CInt(f(0))
            row._DATE = Date.ParseExact(f(1), "yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture)
            row.NUMBER = f(2)
            ' The digits, their sum and the odd count come from the number, as in manual entry.
            row.NUM1 = CInt(Mid(f(2), 1, 1))
            row.NUM2 = CInt(Mid(f(2), 2, 1))
            row.NUM3 = CInt(Mid(f(2), 3, 1))
            row.NUM4 = CInt(Mid(f(2), 4, 1))
            row.SUM = row.NUM1 + row.NUM2 + row.NUM3 + row.NUM4
            row.ODD = New N4_Lib.N4LIB().Odd_Even(f(2))
            row.NUM_STRAIG = CInt(f(3))
            row.MONEY_STRA = CInt(f(4))
            row.NUM_BOX = CInt(f(5))
            row.MONEY_BOX = CInt(f(6))
            row.NUM_SSTRAI = CInt(f(7))
            row.MONEY_SSTR = CInt(f(8))
            row.NUM_SBOX = CInt(f(9))
            row.MONEY_SBOX = CInt(f(10))
            dataSet.numbers4.Rows.Add(row)
            added += 1
        Next

        ' Only this branch writes to the database. Both Cancel paths leave the stored draws
        ' untouched.
        If added = 0 Then
            MsgBox("新しい抽選結果はありません")
            Me.DialogResult = DialogResult.Cancel
        Else
            ' Update writes only the rows added above.
            adapter.Update(dataSet.numbers4)
            Me.DialogResult = DialogResult.OK
        End If
    End Sub
End Class

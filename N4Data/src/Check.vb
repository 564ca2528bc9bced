''' <summary>
''' A number-checking form: digit buttons, or the matching digit keys, fill up to four boxes one
''' digit at a time, and the running digit sum is shown beside them. Check (also the F key) compares
''' the four entered digits with the numbers4 table loaded at start-up. It lists the TIMES of rows
''' matching exactly ("straight") and of rows whose Sort_Num result matches ("box"). Clear (also the
''' C key) resets the boxes, the digit array and num_waku. num_waku is the slot counter that every
''' digit button passes to input_num and that input_num advances.
''' </summary>
Public Class Check
    ''' <summary>
    ''' Only slots 0 to 3 are ever written; the clear handler zeroes slots 0 to 5.
    ''' </summary>
    Dim num(7) As Integer
    ''' <summary>
    ''' Next slot to fill, from 0 to 4; once it reaches 4, further digits are ignored until Clear
    ''' resets it.
    ''' </summary>
    Dim num_waku As Integer = 0
    Dim N4LIB As New N4_Lib.N4LIB
    Private Sub check_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.numbers4TableAdapter.Fill(Me.numbers4DataSet.numbers4)
        ' The division gives a Double, which is rounded when assigned to the Integer position,
        ' centring the form in the primary screen's working area.
        Me.Top = (Screen.PrimaryScreen.WorkingArea.Height - Me.Height) / 2
        Me.Left = (Screen.PrimaryScreen.WorkingArea.Width - Me.Width) / 2
    End Sub
    Private Function input_num(ByVal a As Integer, ByVal waku As Integer) As Integer
        ' A slot past the fourth is skipped entirely, so a fifth press changes nothing and
        ' num_waku stays at 4.
        If waku > 3 Then
            GoTo over
        End If
        num(waku) = a
        Dim k As Integer
        Dim sum As Integer = 0
        ' Every filled box is rewritten and the sum is recomputed from scratch, e.g. pressing 3,
        ' 0, 7 shows a sum of 10 after the third press.
        For k = 0 To waku
            Select Case k
                Case 0
                    TextBox1.Text = num(0).ToString
                Case 1
                    TextBox2.Text = num(1).ToString
                Case 2
                    TextBox3.Text = num(2).ToString
                Case 3
                    TextBox4.Text = num(3).ToString
            End Select
            sum += num(k)

        Next k
        ' This runs only when a digit was stored, so the next press fills the following box.
        num_waku += 1
        summary.Text = sum.ToString
over:

    End Function
    Private Sub Btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn1.Click
        ' Each digit button passes its own digit and the current slot; the handlers differ only in
        ' that digit.
        input_num(1, num_waku)
    End Sub

    Private Sub Btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn2.Click
        input_num(2, num_waku)
    End Sub

    Private Sub Btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn3.Click
        input_num(3, num_waku)
    End Sub

    Private Sub Btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn4.Click
        input_num(4, num_waku)
    End Sub

    Private Sub Btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn5.Click
        input_num(5, num_waku)
    End Sub

    Private Sub Btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn6.Click
        input_num(6, num_waku)
    End Sub

    Private Sub Btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn7.Click
        input_num(7, num_waku)
    End Sub

    Private Sub Btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn8.Click
        input_num(8, num_waku)
    End Sub

    Private Sub Btn9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn9.Click
        input_num(9, num_waku)
    End Sub

    Private Sub Btn0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn0.Click
        input_num(0, num_waku)
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()

    End Sub

    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean

        ' Masking with KeyCode drops modifier bits, so Shift+C or Ctrl+5 act like C and 5. Top-row
        ' and numpad digits press the same button, and returning True marks the key as handled.
        ' Any other key falls through to the base handling.
        If (keyData And Keys.KeyCode) = System.Windows.Forms.Keys.C Then
            Button2.PerformClick()
            Return True

        ElseIf (keyData And Keys.KeyCode) = System.Windows.Forms.Keys.F Then
            Button3.PerformClick()
            Return True
        ElseIf ((keyData And Keys.KeyCode) = System.Windows.Forms.Keys.NumPad0) Or _
        ((keyData And Keys.KeyCode) = System.Windows.Forms.Keys.D0) Then
            Btn0.PerformClick()
            Return True
        ElseIf ((keyData And Keys.KeyCode) = System.Windows.Forms.Keys.NumPad1) Or _
        ((keyData And Keys.KeyCode) = System.Windows.Forms.Keys.D1) Then
            Btn1.PerformClick()
            Return True
        ElseIf ((keyData And Keys.KeyCode) = System.Windows.Forms.Keys.NumPad2) Or _
        ((keyData And Keys.KeyCode) = System.Windows.Forms.Keys.D2) Then
            Btn2.PerformClick()
            Return True
        ElseIf ((keyData And Keys.KeyCode) = System.Windows.Forms.Keys.NumPad3) Or _
        ((keyData And Keys.KeyCode) = System.Windows.Forms.Keys.D3) Then
            Btn3.PerformClick()
            Return True
        ElseIf ((keyData And Keys.KeyCode) = System.Windows.Forms.Keys.NumPad4) Or _
        ((keyData And Keys.KeyCode) = System.Windows.Forms.Keys.D4) Then
            Btn4.PerformClick()
            Return True
        ElseIf ((keyData And Keys.KeyCode) = System.Windows.Forms.Keys.NumPad5) Or _
        ((keyData And Keys.KeyCode) = System.Windows.Forms.Keys.D5) Then
            Btn5.PerformClick()
            Return True
        ElseIf ((keyData And Keys.KeyCode) = System.Windows.Forms.Keys.NumPad6) Or _
        ((keyData And Keys.KeyCode) = System.Windows.Forms.Keys.D6) Then
            Btn6.PerformClick()
            Return True
        ElseIf ((keyData And Keys.KeyCode) = System.Windows.Forms.Keys.NumPad7) Or _
        ((keyData And Keys.KeyCode) = System.Windows.Forms.Keys.D7) Then
            Btn7.PerformClick()
            Return True
        ElseIf ((keyData And Keys.KeyCode) = System.Windows.Forms.Keys.NumPad8) Or _
        ((keyData And Keys.KeyCode) = System.Windows.Forms.Keys.D8) Then
            Btn8.PerformClick()
            Return True
        ElseIf ((keyData And Keys.KeyCode) = System.Windows.Forms.Keys.NumPad9) Or _
        ((keyData And Keys.KeyCode) = System.Windows.Forms.Keys.D9) Then
            Btn9.PerformClick()
            Return True
        End If

        Return MyBase.ProcessDialogKey(keyData)
    End Function
    Private Sub Check_number()
        ' Val of an empty box is 0, so unfilled boxes still add "0" to tmp: entering only 1 and 2
        ' gives "1200".
        Dim n1 As Integer = Val(TextBox1.Text)
        Dim n2 As Integer = Val(TextBox2.Text)
        Dim n3 As Integer = Val(TextBox3.Text)
        Dim n4 As Integer = Val(TextBox4.Text)
        Dim tmp As String = n1.ToString & n2.ToString & n3.ToString & n4.ToString

        Dim sum As Integer = 0
        ' dr_num holds the match count for each kind and doubles as the next free column in numer,
        ' whose row 0 is straight and row 1 is box.
        Dim dr_num(1) As Integer
        Dim numer(1, 500) As Integer
        Dim num As String = ""
        Dim str_sort As String = ""
        Dim num_sort As String = ""
        ' The entered digits' Sort_Num result is the key that box matching compares against each
        ' row's own Sort_Num result.
        str_sort = N4LIB.Sort_Num(tmp)

        Dim z As Integer
        For Each c As numbers4DataSet.numbers4Row In numbers4DataSet.numbers4.Rows
            'c為numbers4DataSet.numbers4Row的物件
            'numbers4DataSet.numbers4.Rows為Rows的集合物件
            num_sort = N4LIB.Sort_Num(c.NUMBER)
            ' Exact string equality counts as a straight match; because of the Else, a straight
            ' row is never counted again as a box match.
            If tmp = c.NUMBER Then
                numer(0, dr_num(0)) = c.TIMES
                dr_num(0) += 1
            Else
                If num_sort = str_sort Then
                    numer(1, dr_num(1)) = c.TIMES
                    dr_num(1) += 1
                End If
            End If
        Next
        For i As Integer = 0 To 1
            Select Case i
                Case 0
                    num += "ストレート当選" & vbTab
                Case 1
                    num += "ボックス当選" & vbTab
            End Select
            If dr_num(i) = 0 Then
                num += "該当なし" & vbCrLf
            Else
                ' Str puts a leading space before non-negative numbers, so the count appears as "
                ' 3回".
                num += Str(dr_num(i)) & "回" & vbCrLf & vbCrLf
            End If

            For z = 0 To dr_num(i) - 1
                ' A line break follows the values at indexes 5, 10 and so on; seven matches print
                ' six values on the first line and one on the second.
                If (z Mod 5 = 0) And (z <> 0) Then
                    num += Str(numer(i, z)) & vbCrLf
                Else
                    num += Str(numer(i, z)) & vbTab
                End If

            Next
            num += vbCrLf & vbCrLf
        Next
        ' The report replaces the text box's contents rather than appending to it.
        TextBox7.Text = num


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""

        ' After this reset the next digit press fills the first box again.
        For i As Integer = 0 To 5
            num(i) = 0
        Next
        num_waku = 0
        summary.Text = ""
        TextBox7.Text = ""
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The F key also reaches this handler through ProcessDialogKey.
        Check_number()
    End Sub
End Class

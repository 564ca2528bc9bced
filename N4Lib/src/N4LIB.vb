''' <summary>
''' Handles four-digit number strings: sorts their digits, counts repeated digits and digits shared
''' with another number or matching by place, checks digit-only format, and lists the distinct
''' orderings of four digits. Dou_Num, Dou_2numbers and Compare_Box work on Sort_Num's output, so
''' digit order does not change their results. Number_Order resets the instance fields Order_Number
''' and Order_CNT and fills them through Num_order_sub, and the results sit in Order_Number(0) to
''' Order_Number(Order_CNT - 1).
''' </summary>
Public Class N4LIB
    Public Order_Number(23) As String, Order_CNT As Integer

    '数字を小さい順に並び替える
    Public Shared Function Sort_Num(ByVal num As String) As String
        Dim i, j, k, t(3) As Integer
        If num = "" Then
            Sort_Num = ""
            Exit Function
        End If
        t(0) = Left(num, 1)
        t(1) = Mid(num, 2, 1)
        t(2) = Mid(num, 3, 1)
        t(3) = Mid(num, 4, 1)
        ' Each pass swaps t(i) with any smaller later digit, leaving the smallest remaining digit
        ' at i, so "8024" becomes "0248".
        For i = 0 To 2
            For j = 3 To i + 1 Step -1
                If t(i) > t(j) Then
                    k = t(j)
                    t(j) = t(i)
                    t(i) = k
                End If
            Next
        Next
        Sort_Num = t(0).ToString + t(1).ToString + t(2).ToString + t(3).ToString
    End Function

    '同じ数字の個数を計算する(文字列numberの）
    Public Shared Function Dou_Num(ByVal num As String) As Integer
        Dim i, j, k, t(3) As Integer
        Dim o_num As String
        '並び替える
        o_num = Sort_Num(num)
        '並んだ数字を比較して、同じ数字の個数を数える
        t(0) = Left(o_num, 1)
        t(1) = Mid(o_num, 2, 1)
        t(2) = Mid(o_num, 3, 1)
        t(3) = Right(o_num, 1)
        ' k counts equal pairs among the six digit pairs: 0, 1, 2, 3 or 6 for none, one pair, two
        ' pairs, three alike or four alike.
        For i = 0 To 2
            For j = i + 1 To 3
                If t(i) = t(j) Then
                    k = k + 1
                End If
            Next
        Next
        '同じ数字が4個ある時は4、同じ数字が2個ある時は2を返す
        Select Case k - 1
            ' Remapping k = 1 to 2 and k = 6 to 4 makes "3665" and "1122" give 2, "1112" give 3
            ' and "7777" give 4.
            Case 5
                k = 4
            Case 0
                k = 2
        End Select
        Dou_Num = k
    End Function

    '２つの文字数の指定された数字の一致する数字数をカウント
    Public Shared Function Dou_2numbers(ByVal prestring As String, ByVal numbers As String) As Integer
        Dim i, j, c(9), t, cnt, k As Integer
        Dim p_num, num As String
        '数字を並べ替え、一致対象の数字を配列で出す
        p_num = Sort_Num(prestring)
        num = Sort_Num(numbers)
        '2つの数字の一致する数字の個数を数える
        For i = 1 To 4
            For j = 1 To 4
                t = Mid(p_num, i, 1)
                If t = Mid(num, j, 1) Then c(t) = c(t) + 1
            Next
        Next
        '同じ数字を1度だけ計算する。
        For k = 0 To 9
            ' c(d) counts matches for each digit, and each digit with any match is counted once,
            ' so "1122" against "1234" gives 2 and "8024" against "4208" gives 4.
            If c(k) > 0 Then cnt = cnt + 1
        Next
        Return cnt
    End Function

    '数字の並び替えの後、同じならTrue
    Public Function Compare_Box(ByVal num1 As String, ByVal num2 As String) As Boolean
        Dim n1, n2 As String
        n1 = Sort_Num(num1)
        n2 = Sort_Num(num2)
        If String.Compare(n1, n2) = 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    '奇数の数字の個数を返す関数
    Public Function Odd_Even(number As String) As Integer
        Dim i As Short, n(3) As Short
        For i = 0 To 3
            ' number(i) is the character at zero-based position i, so at least four characters are
            ' needed; "3665" gives 1 + 0 + 0 + 1 = 2.
            n(i) = Val(number(i))
        Next
        Odd_Even = n(0) Mod 2 + n(1) Mod 2 + n(2) Mod 2 + n(3) Mod 2
    End Function

    'number()の要素を入れ替える
    Public Sub Shuffle_Numbers(ByRef number As Integer())
        Dim i, a, b, c As Integer
        Randomize()
        For i = 0 To 50
            ' Int(4 * Rnd + 1) - 1 turns Rnd's range [0, 1) into an index from 0 to 3, so only the
            ' first four elements move.
            a = Int(4 * Rnd(i) + 1) - 1
            b = Int(4 * Rnd(i) + 1) - 1
            c = number(a)
            number(a) = number(b)
            number(b) = c
        Next
    End Sub

    '渡された文字列が数値であればTrue
    Public Function Check_Num(ByVal number As String) As Boolean
        Dim r As System.Text.RegularExpressions.Regex
        Dim m As System.Text.RegularExpressions.Match
        r = New System.Text.RegularExpressions.Regex("^[0-9]+$")
        m = r.Match(number)
        Return m.Success
    End Function

    '渡された数字が数値で4桁であればTrue
    Public Function Check_4Num(ByVal number As String) As Boolean
        Dim r As System.Text.RegularExpressions.Regex
        Dim m As System.Text.RegularExpressions.Match
        ' Exactly four ASCII digits are accepted: "0123" passes, while "123" and "12345" fail.
        r = New System.Text.RegularExpressions.Regex("^[0-9]{4}$")
        m = r.Match(number)
        Return m.Success
    End Function

    '同じ位置の数字が対である場合の数を返す。
    Public Shared Function SameRank_Numbers(ByVal st1 As String, ByVal st2 As String) As Byte
        Dim s As Short, i As Short
        For i = 1 To 4
            If Mid(st1, i, 1) = Mid(st2, i, 1) Then s = s + 1
        Next
        SameRank_Numbers = s
    End Function

    '数字を並び変えて、全ての順列を返す。
    Public Function Number_Order(number() As String, N As Integer) As Boolean
        Dim i As Integer
        For i = 0 To 23
            Order_Number(i) = ""
        Next
        Order_CNT = 0
        Num_order_sub(number, N - 1)

    End Function
    ''' <summary>
    ''' Each element in turn takes position i by a swap, a recursive call on positions 0 to i - 1
    ''' and a swap back, so num returns to its starting order.
    ''' </summary>
    Private Function Num_order_sub(ByRef num() As String, ByVal i As Integer) As Boolean
        Dim j, c As Integer
        Dim str As String
        '　iが0より大きい場合は
        If i > 0 Then
            '１つ小さい数字で同じことをする。
            Num_order_sub(num, i - 1)
            '今の数字と、一つ小さい数字を入れ替え、さらに小さい数字で同じことをする。
            For j = i - 1 To 0 Step -1
                c = num(i)
                num(i) = num(j)
                num(j) = c
                Num_order_sub(num, i - 1)
                c = num(i)
                num(i) = num(j)
                num(j) = c
            Next
        Else
            ' Only the first four elements form the string, and an arrangement already stored is
            ' skipped, so "1122" yields 6 entries.
            str = num(0) + num(1) + num(2) + num(3)
            If Order_CNT = 0 Then
                Order_Number(0) = str
                Order_CNT = 1
            Else
                Dim flag As Boolean
                For j = 0 To Order_CNT - 1
                    If String.Compare(str, Order_Number(j)) = 0 Then
                        flag = False
                        Exit For
                    End If
                    flag = True
                Next
                ' flag ends True only when no stored entry matched, and only then is str added.
                If flag = True Then
                    Order_Number(Order_CNT) = str
                    Order_CNT += 1
                End If
            End If
            Return True
        End If

    End Function
End Class

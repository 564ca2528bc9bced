Imports N4_Lib

''' <summary>
''' Each test builds its own N4LIB, so no state carries over; Sort_Num, Dou_Num, Dou_2numbers and
''' SameRank_Numbers are called on the type, the rest on the instance.
''' </summary>
Public Class LibTests
    <Fact>
    Public Sub HelpersSortCountAndCompareDigits()
        Dim lib4 As New N4LIB()
        Assert.Equal("1234", N4LIB.Sort_Num("4213"))
        Assert.Equal(0, N4LIB.Dou_Num("1234"))
        Assert.Equal(2, N4LIB.Dou_Num("1213"))
        Assert.Equal(3, N4LIB.Dou_Num("1211"))
        Assert.Equal(4, N4LIB.Dou_Num("7777"))
        Assert.Equal(1, N4LIB.Dou_2numbers("1234", "1567"))
        Assert.Equal(3, N4LIB.Dou_2numbers("1123", "1132"))
        Assert.True(lib4.Compare_Box("1234", "4321"))
        Assert.False(lib4.Compare_Box("1234", "1235"))
        Assert.Equal(3, lib4.Odd_Even("1352"))
        Assert.True(lib4.Check_Num("0815"))
        Assert.False(lib4.Check_Num("08a5"))
        Assert.True(lib4.Check_4Num("0123"))
        Assert.False(lib4.Check_4Num("123"))
        ' Here the two numbers agree at positions 1, 2 and 4, and the expected count is 3.
        Assert.Equal(3, N4LIB.SameRank_Numbers("1234", "1294"))
    End Sub

    <Fact>
    Public Sub NumberOrderListsEachDistinctPermutationOnce()
        Dim lib4 As New N4LIB()
        ' Two equal 1s among four digits give 4!/2! = 24/2 = 12 distinct orders, while four
        ' distinct digits give 4! = 24.
        lib4.Number_Order({"1", "1", "2", "3"}, 4)
        Assert.Equal(12, lib4.Order_CNT)
        ' Only the first Order_CNT entries are checked, and none of them may repeat.
        Assert.Equal(12, lib4.Order_Number.Take(12).Distinct().Count())
        lib4.Number_Order({"1", "2", "3", "4"}, 4)
        Assert.Equal(24, lib4.Order_CNT)
        Dim digits As Integer() = {1, 2, 3, 4}
        lib4.Shuffle_Numbers(digits)
        ' Sorting after the shuffle gives back the input, so the digits are only rearranged in
        ' place.
        Assert.Equal({1, 2, 3, 4}, digits.OrderBy(Function(d) d))
    End Sub

    <Fact>
    Public Sub CryptRoundTripsWithThePasswordAndFailsWithAnother()
        Dim crypt As New Crypt()
        Dim sealed As String = crypt.EncryptString("山田,a@b.jp,KEY-1", "pass")
        Assert.Equal("山田,a@b.jp,KEY-1", crypt.DecryptString(sealed, "pass"))
        ' ThrowsAny also accepts exception types derived from CryptographicException.
        Assert.ThrowsAny(Of Security.Cryptography.CryptographicException)(Function() crypt.DecryptString(sealed, "other"))

        ' A fresh GUID keeps this key container apart from any other run.
        Dim container As String = "n4tests-" & Guid.NewGuid().ToString("N")
        Dim publicKey As String = Crypt.CreateKeys(container)
        Assert.Equal("秘密", Crypt.Decrypt(Crypt.Encrypt("秘密", publicKey), container))
        Crypt.DeleteKeys(container)
    End Sub
End Class

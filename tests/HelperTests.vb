Public Class HelperTests
    <Theory>
    <InlineData("1234.50", "Rupees One Thousand Two Hundred Thirty Four and Fifty Paise Only")>
    <InlineData("12345678.05", "Rupees One Crore Twenty Three Lakh Forty Five Thousand Six Hundred Seventy Eight and Five Paise Only")>
    <InlineData("100000", "Rupees One Lakh Only")>
    <InlineData("0.99", "Rupees Zero and Ninety Nine Paise Only")>
    Public Sub AmountInWordsUsesIndianGrouping(ByVal Amount As String, ByVal Words As String)
        Assert.Equal(Words, Helper.AmountInWords(Amount))
    End Sub
End Class

Public Class HelperTests

    <Theory>
    <InlineData("15", "Fifteen Rupees")>
    <InlineData("40.05", "Forty Rupees and Five Paise")>
    <InlineData("0.5", "Zero Rupees and Fifty Paise")>
    <InlineData("305.99", "Three Hundred Five Rupees and Ninety Nine Paise")>
    <InlineData("123456789.1", "Twelve Crore Thirty Four Lakh Fifty Six Thousand Seven Hundred Eighty Nine Rupees and Ten Paise")>
    Public Sub AmountInWordsUsesIndianGrouping(ByVal Amount As String, ByVal Words As String)
        Assert.Equal(Words, Fennoren.Web.Help.Helper.AmountInWords(Amount))
    End Sub

End Class

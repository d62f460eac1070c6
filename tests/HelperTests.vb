Public Class HelperTests
    <Theory>
    <InlineData(0.5, "Rupees Zero and Fifty Paise Only")>
    <InlineData(100000, "Rupees One Lakh Only")>
    <InlineData(12345678.91, "Rupees One Crore Twenty Three Lakh Forty Five Thousand Six Hundred Seventy Eight and Ninety One Paise Only")>
    <InlineData(210019.4, "Rupees Two Lakh Ten Thousand Nineteen and Forty Paise Only")>
    Public Sub AmountInWordsGroupsInLakhAndCrore(ByVal amount As Double, ByVal words As String)
        Assert.Equal(words, Helper.AmountInWords(amount))
    End Sub
End Class

Imports Fennoren.Web.Help

Public Class HelperTests

    <Fact>
    Public Sub WritesAmountsInWordsGroupedTheIndianWay()
        Assert.Equal("One Hundred", Helper.AmountInWords(100D))
        Assert.Equal("One Thousand One Hundred Eighty", Helper.AmountInWords(1180D))
        Assert.Equal("One Lakh Twenty Five Thousand", Helper.AmountInWords(125000D))
        ' 20300017 splits into 2 crore, 3 lakh and 17; the thousand and hundred groups are zero
        ' and add no words.
        Assert.Equal("Two Crore Three Lakh Seventeen", Helper.AmountInWords(20300017D))
        ' 10.5 gives 10 rupees and (0.5 × 100) = 50 paise.
        Assert.Equal("Ten and Fifty Paise", Helper.AmountInWords(10.5D))
        Assert.Equal("Zero", Helper.AmountInWords(Nothing))
        Assert.Equal("Zero", Helper.AmountInWords(0D))
    End Sub

    <Fact>
    Public Sub WritesAnErrorAsHtml()
        Assert.Equal("a &lt; b<br />c", Helper.FormatErrorMessage(New Exception("a < b" & vbLf & "c"), ErrorMsgFormat.Html))
    End Sub

End Class

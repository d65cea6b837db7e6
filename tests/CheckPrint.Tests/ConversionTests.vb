''' <summary>
''' Checks that clsConversion spells a cheque amount in words: in Arabic through Horof and in
''' English through ConvertNumberToENG. The integer part is given in dinars, and the three decimal
''' digits are read as fils.
''' </summary>
Public Class ConversionTests

    ''' <summary>
    ''' The cases cover the singular and plural forms of dinar, the teens, tens, hundreds, thousands
    ''' and millions, and fractions such as .005, read as five fils.
    ''' </summary>
    <Theory>
    <InlineData("0", "صفر دينار")>
    <InlineData("7", "سبعة دنانير")>
    <InlineData("13", "ثلاثة عشر دينار")>
    <InlineData("45", "خمسة وأربعون دينار")>
    <InlineData("200", "مائتان دينار")>
    <InlineData("3000", "ثلاثة آلاف دينار")>
    <InlineData("11000", "أحد عشر ألف دينار")>
    <InlineData("2500000", "مليونان وخمسمائة ألف دينار")>
    <InlineData("1250.005", "ألف ومائتان وخمسون دينار و خمسة فلوس")>
    <InlineData("1003.010", "ألف وثلاثة دنانير و عشرة فلوس")>
    Public Sub HorofSaysTheAmountInArabic(ByVal amount As String, ByVal words As String)
        Assert.Equal(words, New clsConversion().Horof(amount))
    End Sub

    <Theory>
    <InlineData("0", "Zero Dinars")>
    <InlineData("1", "One Dinar")>
    <InlineData("7", "Seven Dinars")>
    <InlineData("13", "Thirteen Dinars")>
    <InlineData("45", "Forty Five Dinars")>
    <InlineData("200", "Two Hundred Dinars")>
    <InlineData("3000", "Three Thousand Dinars")>
    <InlineData("2500000", "Two Million Five Hundred Thousand Dinars")>
    <InlineData("150.750", "One Hundred Fifty Dinars and Seven Hundred Fifty Fils")>
    Public Sub ConvertNumberToENGSaysTheAmountInEnglish(ByVal amount As String, ByVal words As String)
        Assert.Equal(words, New clsConversion().ConvertNumberToENG(amount))
    End Sub
End Class

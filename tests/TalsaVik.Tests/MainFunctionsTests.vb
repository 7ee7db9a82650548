''' <summary>
''' Tests three helpers: spelling amounts as Polish words, filling document-number templates, and
''' filtering keys for numeric input boxes.
''' </summary>
Public Class MainFunctionsTests
    <Fact>
    Public Sub NaSlowoSpellsGroupsAndKeepsHundredthsAsNumber()
        ' Only whole złoty are spelled; the hundredths stay as digits, as "56/100", after a double
        ' space.
        Assert.Equal("jeden tysiąc dwieście trzydzieści cztery  56/100 zł", naSlowo(1234.56D, "zł"))
        Assert.Equal("dwa miliony trzysta tysięcy piętnaście zł", naSlowo(2300015D, "zł"))
        Assert.Equal("dwadzieścia dwa miliony zł", naSlowo(22000000D, "zł"))
        Assert.Equal("dwadzieścia pięć milionów zł", naSlowo(25000000D, "zł"))
        Assert.Equal("dwanaście milionów zł", naSlowo(12000000D, "zł"))
        Assert.Equal("dwadzieścia dwa tysiące zł", naSlowo(22000D, "zł"))
    End Sub

    <Fact>
    Public Sub MakeNumerFillsNumberAndYear()
        ' The two templates show zero-padded number with two-digit year versus plain number with
        ' full year.
        Assert.Equal("07/24", MakeNumer("<n2>/<r>", 7, 2024))
        Assert.Equal("7/2024", MakeNumer("<n>/<rok>", 7, 2024))
    End Sub

    <Fact>
    Public Sub TrapKeysLetDigitsAndOneCommaThrough()
        Assert.False(TrapKeyWithDecimal(Asc("5"), "12"))
        ' 44 is the comma key: it passes while the text holds no comma and is trapped once one is
        ' present; backspace (8) always passes.
        Assert.False(TrapKeyWithDecimal(44, "12"))
        Assert.True(TrapKeyWithDecimal(44, "12,5"))
        Assert.False(TrapKeyWithDecimal(8, "12,5"))
        Assert.True(TrapKeyWithDecimal(Asc("a"), "12"))
        ' The non-decimal variant traps the comma even when the text has none.
        Assert.True(TrapKeyNotDecimal(44, "12"))
        Assert.False(TrapKeyNotDecimal(Asc("0"), ""))
    End Sub
End Class

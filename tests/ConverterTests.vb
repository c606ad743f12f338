' The rules of Changecharacters, one branch a row: text, hiragana, katakana, romaji.
Public Class ConverterTests

    ''' <summary>
    ''' Each row traces one rule: a small tsu doubles the next consonant ("ッズっち" gives "zzucchi"),
    ''' but a final one with nothing after it stays ("あっ" gives "aっ").
    ''' </summary>
    <Theory>
    <InlineData("じゃしゅチョ", "じゃしゅちょ", "ジャシュチョ", "jashucho")>
    <InlineData("しば", "しば", "シバ", "shiba")>
    <InlineData("きょう", "きょう", "キョウ", "kyou")>
    <InlineData("ッズっち", "っずっち", "ッズッチ", "zzucchi")>
    <InlineData("あっ", "あっ", "アッ", "aっ")>
    <InlineData("ふあ", "ふあ", "フア", "fa")>
    <InlineData("「カー。」漢a", "「かー。」漢a", "「カー。」漢a", "[ka-.]漢a")>
    Sub ConvertsToEachScript(ByVal text As String, ByVal hiragana As String, ByVal katakana As String, ByVal romaji As String)
        ' The second argument chooses the script: 0 gives hiragana, 1 katakana, 2 romaji.
        Assert.Equal(hiragana, japwrite.Changecharacters(text, 0))
        Assert.Equal(katakana, japwrite.Changecharacters(text, 1))
        Assert.Equal(romaji, japwrite.Changecharacters(text, 2))
    End Sub

    ''' <summary>
    ''' Button4 on Form1 relies on this flip to show or hide the letter table.
    ''' </summary>
    <Fact>
    Sub TrueFalseSwitchFlips()
        Assert.False(japwrite.TrueFalseSWITCH(True))
        Assert.True(japwrite.TrueFalseSWITCH(False))
    End Sub
End Class

Public Class StartAndPlayTests
    Inherits GameTest

    <Fact>
    Public Sub NewPlayerStartsWithFiveThousandCredits()
        StartGame()
        Assert.Equal("5,000", frm.CreditsLabel.Text)
        Assert.Equal("Click Mark Cards.  Mark at least 1 card, and place a bet!", frm.CenterStatusLabel.Text)
    End Sub

    <Fact>
    Public Sub RoundTakesTheBetAndCountsTheDeal()
        StartGame()
        FastestDraw()
        MarkCardA(0, 1)
        Press(frm.BetOneButton)
        Press(frm.Start_Button)
        Assert.Equal(1, dOverallCardsDealt)
        Assert.Equal("1", frm.OverallDealtLabel.Text)
        Assert.Equal(5000 - 1 + dOverallCreditsWon, dCredits)
    End Sub

End Class

''' <summary>
''' Bet One and Play Max.
''' </summary>
Public Class BettingTests
    Inherits GameTest

    <Fact>
    Public Sub BetOneAddsOnePerActiveCardUpToNine()
        StartGame()
        ' Card A gets spots 0 and 1, card B spots 5 and 6, card C only spot 7, so two cards are
        ' active and card C, with one mark, takes no bet.
        MarkCardA(0, 1)
        Press(frm.TopSet2)
        ClickSpot(5)
        ClickSpot(6)
        Press(frm.TopSet3)
        ClickSpot(7)
        ' Ten presses stop at nine per active card: 9 + 9 = 18 in all, and card C stays at 0.
        For iPress As Integer = 1 To 10
            Press(frm.BetOneButton)
        Next
        Assert.Equal(9, frm.iAmountBetPerBoard(0))
        Assert.Equal(9, frm.iAmountBetPerBoard(1))
        Assert.Equal(0, frm.iAmountBetPerBoard(2))
        Assert.Equal("18", frm.AmountBetLabel.Text)
        Assert.Equal(18, frm.iAmountBet)
    End Sub

    <Fact>
    Public Sub FirstBetOneAfterARoundStartsAFreshBet()
        StartGame()
        MarkAndBet(2)
        Press(frm.Start_Button)
        ' The bet of 2 left by the round is dropped, and this press begins again at 1.
        Press(frm.BetOneButton)
        Assert.Equal(1, frm.iAmountBetPerBoard(0))
        Assert.Equal("1", frm.AmountBetLabel.Text)
    End Sub

    <Fact>
    Public Sub PlayMaxBetsTenPerActiveCardAndPlays()
        StartGame()
        FastestDraw()
        MarkCardA(0, 1)
        Press(frm.TopSet2)
        ClickSpot(5)
        ClickSpot(6)
        ' A bet of one is already placed; Play Max raises each of the two active cards to 10 and
        ' plays one round, so 2 × 10 = 20 credits are staked.
        Press(frm.BetOneButton)
        Press(frm.PlayMaxButton)
        Assert.Equal(10, frm.iAmountBetPerBoard(0))
        Assert.Equal(10, frm.iAmountBetPerBoard(1))
        Assert.Equal(1, dOverallCardsDealt)
        Assert.Equal(20, dOverallCreditsLost)
        Assert.Equal(5000 - 20 + dOverallCreditsWon, dCredits)
    End Sub

    <Fact>
    Public Sub PlayMaxAboveTheCreditsIsRefused()
        StartGame()
        ' Play Max would stake 10 on card A against only 5 credits, so nothing is dealt or taken.
        dCredits = 5
        MarkCardA(0, 1)
        Press(frm.PlayMaxButton)
        Assert.Equal({"Sorry, You need more credits."}, sMessages)
        Assert.Equal(0, dOverallCardsDealt)
        Assert.Equal(5, dCredits)
    End Sub

    <Fact>
    Public Sub PlayMaxWithNoActiveCardWarns()
        StartGame()
        ' Only the mouse-up is raised, with no card marked, which is enough to bring the warning.
        Raise(frm.PlayMaxButton, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0))
        Assert.Equal({"Please Mark 2-10 Numbers on Least One Board"}, sMessages)
        Assert.Equal(0, dOverallCardsDealt)
    End Sub

End Class

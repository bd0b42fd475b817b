''' <summary>
''' Marking cards: the tabs, clicks on the board, clearing, random picks and Mark All Same.
''' </summary>
Public Class MarkingTests
    Inherits GameTest

    <Fact>
    Public Sub MarkCardsLetsAClickMarkAndUnmarkTheSpotUnderIt()
        StartGame()
        Press(frm.MarkCardsButton)
        Assert.True(frm.TopSet20.Visible)
        Assert.True(frm.ClearAllCardsButton.Visible)
        ' Spot 57 is row 5, column 7: x = 33 + 7 × 56 + 25 = 450, y = 380 + 20 = 400.
        ClickSpot(57)
        Assert.True(frm.bSpotsMarked(0, 57))
        Assert.Equal("1", frm.SpotMarkedLabel0.Text)
        ' Bet One stays off until a card has two marks, and goes off again when a mark is removed.
        Assert.False(frm.BetOneButton.Enabled)
        ClickSpot(3)
        Assert.Equal("2", frm.SpotMarkedLabel0.Text)
        Assert.True(frm.BetOneButton.Enabled)
        ClickSpot(57)
        Assert.False(frm.bSpotsMarked(0, 57))
        Assert.Equal(1, frm.iMarked(0))
        Assert.False(frm.BetOneButton.Enabled)

        Press(frm.TopSet2)
        Assert.Equal(1, frm.iBoardnumber)
        ' Spot 3 is now marked on cards A and B, so its count over all cards is 2.
        ClickSpot(3)
        Assert.True(frm.bSpotsMarked(1, 3))
        Assert.Equal(2, frm.iMultiMarked(3))
    End Sub

    <Fact>
    Public Sub EachSpotOfTheBoardAnswersItsClick()
        StartGame()
        Press(frm.MarkCardsButton)
        ' The gap between the two blocks of forty marks nothing.
        ClickBoard(100, 310)
        Assert.Equal(0, frm.iMarked(0))
        Dim oTabs() As Button = {frm.TopSet1, frm.TopSet2, frm.TopSet3, frm.TopSet4, frm.TopSet5, frm.TopSet6, frm.TopSet7, frm.TopSet8}
        For iSpot As Integer = 0 To 79
            ' Each tenth spot moves to the next card's tab, so spots 0 to 9 go on card A, 10 to 19
            ' on card B, and so on up to card H.
            If iSpot Mod 10 = 0 Then Press(oTabs(iSpot \ 10))
            ClickSpot(iSpot)
            Assert.True(frm.bSpotsMarked(iSpot \ 10, iSpot), "spot " & iSpot)
        Next
        ' Every spot is marked on exactly one card, so each count over the cards is 1.
        Assert.All(frm.iMultiMarked, Sub(iCount) Assert.Equal(1, iCount))
    End Sub

    <Fact>
    Public Sub EleventhMarkIsRefused()
        StartGame()
        MarkCardA(0, 1, 2, 3, 4, 5, 6, 7, 8, 9)
        ' Card A already holds ten marks; the eleventh click is refused with a status message.
        ClickSpot(10)
        Assert.Equal(10, frm.iMarked(0))
        Assert.False(frm.bSpotsMarked(0, 10))
        Assert.Equal("Max Spots Marked", frm.CenterStatusLabel.Text)
    End Sub

    <Fact>
    Public Sub ClearThisCardThenClearAllCards()
        StartGame()
        MarkCardA(0, 1)
        Press(frm.TopSet2)
        ClickSpot(1)
        ClickSpot(2)
        ClickSpot(3)
        ' Only card B, the chosen card, is cleared; card A keeps its two marks.
        Press(frm.ClearThisCardButton)
        Assert.Equal(0, frm.iMarked(1))
        Assert.Equal(2, frm.iMarked(0))
        Press(frm.ClearAllCardsButton)
        Assert.All(frm.iMarked, Sub(iCount) Assert.Equal(0, iCount))
        Assert.All(frm.iMultiMarked, Sub(iCount) Assert.Equal(0, iCount))
        Assert.True(frm.MarkCardsButton.Enabled)
    End Sub

    <Fact>
    Public Sub RandomThisCardMarksTwoToTenOnTheChosenCard()
        StartGame()
        MarkCardA(0, 1)
        Press(frm.TopSet3)
        Press(frm.RandomThisCardButton)
        Assert.InRange(frm.iMarked(2), 2, 10)
        ' The mark count agrees with the spots actually set on card C (index 2).
        Assert.Equal(frm.iMarked(2), Enumerable.Range(0, 80).Count(Function(i) frm.bSpotsMarked(2, i)))
        Assert.Equal(2, frm.iMarked(0))
        Assert.True(frm.BetOneButton.Enabled)
    End Sub

    <Fact>
    Public Sub RandomAllCardsMarksTwoToTenOnEveryCard()
        StartGame()
        MarkCardA(0, 1, 2)
        Press(frm.RandomAllCardsButton)
        ' Every one of the twenty cards ends with two to ten marks and counts as active.
        Assert.All(frm.iMarked, Sub(iCount) Assert.InRange(iCount, 2, 10))
        Assert.Equal(20, frm.iActiveBoards)
        ' Per-spot counts and per-card counts both total the same number of marks.
        Assert.Equal(frm.iMarked.Sum(), frm.iMultiMarked.Sum())
        Assert.True(frm.MarkCardsButton.Enabled)
    End Sub

    <Fact>
    Public Sub MarkAllSameCopiesTheChosenCardToAllTwenty()
        StartGame()
        MarkCardA(4, 44, 79)
        ' Spots 4, 44 and 79 lie in rows 0, 4 and 7 of the board.
        Press(frm.MarkAllSameButton)
        For iCard As Integer = 0 To 19
            Assert.Equal(3, frm.iMarked(iCard))
            Assert.True(frm.bSpotsMarked(iCard, 4) AndAlso frm.bSpotsMarked(iCard, 44) AndAlso frm.bSpotsMarked(iCard, 79))
        Next
        ' Spot 44 is now marked on all twenty cards.
        Assert.Equal(20, frm.iMultiMarked(44))
        ' The chosen card goes back to card A after the copy.
        Assert.Equal(0, frm.iBoardnumber)
    End Sub

    ''' <summary>
    ''' After each warning the game goes on: Mark Cards and the marking buttons are back.
    ''' </summary>
    <Fact>
    Public Sub WarningsLeaveTheGameGoingOn()
        StartGame()
        Press(frm.MarkCardsButton)
        ' Mark All Same with no spot marked warns.
        Press(frm.MarkAllSameButton)
        AssertMarkingGoesOn()
        MarkCardA(0, 1, 2, 3)
        Press(frm.TopSet2)
        ' Card B is chosen while empty, so the copy is refused and card B stays unmarked.
        Press(frm.MarkAllSameButton)
        AssertMarkingGoesOn()
        Assert.Equal(0, frm.iMarked(1))
        ' 89 credits are too few to mark all cards; card A keeps its four marks.
        dCredits = 89
        Press(frm.RandomAllCardsButton)
        AssertMarkingGoesOn()
        Assert.Equal(4, frm.iMarked(0))
        ' The timer answers each message box and keeps its text, in the order shown.
        Assert.Equal({"Please Mark 2-10 Numbers Before Selecting This Function", "Please Mark 2-10 Numbers Before Selecting This Function", "You Do Not Have Enough Credits To Mark All Cards"}, sMessages)
    End Sub

    Private Sub AssertMarkingGoesOn()
        Assert.True(frm.MarkCardsButton.Enabled)
        Assert.True(frm.ClearAllCardsButton.Visible AndAlso frm.MarkAllSameButton.Enabled)
    End Sub

End Class

Imports System.IO

''' <summary>
''' Start and resume, a round and its pay, the draw speed, and the save at close.
''' </summary>
Public Class StartAndPlayTests
    Inherits GameTest

    <Fact>
    Public Sub NewPlayerStartsWithFiveThousandCredits()
        StartGame()
        ' The credits show with a thousands separator, and Start stays off until a bet is placed.
        Assert.Equal("5,000", frm.CreditsLabel.Text)
        Assert.Equal("Click Mark Cards.  Mark at least 1 card, and place a bet!", frm.CenterStatusLabel.Text)
        Assert.False(frm.Start_Button.Enabled)
    End Sub

    <Fact>
    Public Sub RoundDrawsTwentyAndPaysTheTableTimesTheBet()
        StartGame()
        MarkAndBet(1)
        Press(frm.Start_Button)
        ' Card A holds spots 0 and 1, so a hit is any of the twenty drawn numbers that is 0 or 1.
        Dim iHits As Integer = iDrawNumbers.Take(20).Count(Function(n) n <= 1)
        ' A card of two marks reads row 1 of the pay table at column hits minus one; zero hits
        ' wins nothing.
        Dim dWon As Double = If(iHits > 0, dPay(1, iHits - 1), 0)
        Assert.Equal(iHits, frm.iTotalSpotsHit(0))
        ' The hits label is left blank when nothing hits.
        Assert.Equal(If(iHits > 0, CStr(iHits), ""), frm.TopHitsLabel0.Text)
        Assert.Equal(5000 - 1 + dWon, dCredits)
        Assert.Equal("1", frm.OverallBetLabel.Text)
        Assert.Equal("1", frm.OverallDealtLabel.Text)
        Assert.Equal(dWon, dOverallCreditsWon)
    End Sub

    <Fact>
    Public Sub RoundWithNothingWonSaysZippo()
        StartGame()
        MarkAndBet(1)
        Dim dWonBefore As Double
        ' Wins are random, so rounds repeat until one wins nothing, up to 50; if all 50 win, the
        ' checks below fail.
        For iRound As Integer = 1 To 50
            dWonBefore = dOverallCreditsWon
            Press(frm.Start_Button)
            If dOverallCreditsWon = dWonBefore Then Exit For
        Next
        Assert.Equal(dWonBefore, dOverallCreditsWon)
        Assert.Equal("Zippo!", frm.AmountWonLabel.Text)
        Assert.Equal("Please Play Again.", frm.CenterStatusLabel.Text)
    End Sub

    <Fact>
    Public Sub BetAboveTheCreditsIsRefused()
        StartGame()
        MarkAndBet(2)
        ' A bet of 2 against 1 credit is refused before any card is dealt.
        dCredits = 1
        Press(frm.Start_Button)
        Assert.Equal({"Sorry, You need more credits."}, sMessages)
        Assert.Equal(0, dOverallCardsDealt)
        Assert.Equal(1, dCredits)
    End Sub

    <Fact>
    Public Sub PayIsTheTableTimesTheBetWithCountsCappedAtTen()
        StartGame()
        ' Card A: 5 marks, 4 hits, bet 3, so 12 × 3 = 36.
        SetCard(0, 5, 4, 3)
        ' Card B: 12 marks count as 10, with 5 hits at a bet of 1 paying 5; the total is 36 + 5 =
        ' 41.
        SetCard(1, 12, 5, 1)
        Run("PayMe")
        Assert.Equal(36, frm.dAmountWonPerBoard(0))
        Assert.Equal(5, frm.dAmountWonPerBoard(1))
        Assert.Equal("36", frm.CardPayoutLabel0.Text)
        Assert.Equal("41", frm.AmountWonLabel.Text)
        Assert.Equal(5041, dCredits)
        Assert.Equal(41, dOverallCreditsWon)
    End Sub

    <Fact>
    Public Sub DrawHoldsEachNumberOnce()
        GenerateNumbers()
        ' Sorted, the eighty draws are exactly 0 to 79.
        Assert.Equal(Enumerable.Range(0, 80), iDrawNumbers.OrderBy(Function(n) n))
    End Sub

    <Fact>
    Public Sub SpeedBarSetsThePauseBetweenNumbers()
        StartGame()
        MarkAndBet(1)
        Slide(frm.GameSpeedBar, 60)
        Dim oWatch As Stopwatch = Stopwatch.StartNew()
        Press(frm.Start_Button)
        Assert.Equal(60, lGameSpeed)
        ' Twenty numbers at 60 ms each take at least 1,200 ms, with up to three times that allowed
        ' for slack.
        Assert.InRange(oWatch.ElapsedMilliseconds, 20 * 60, 20 * 60 * 3)
    End Sub

    <Fact>
    Public Sub CloseSavesAndTheNextStartResumes()
        StartGame()
        MarkAndBet(2)
        Press(frm.Start_Button)
        Dim dSavedCredits As Double = dCredits
        ' Cash Out closes the window, which saves, then ends the program.
        frm.Close()
        Assert.True(File.Exists(sSaveFile))

        StartGame(bKeepSave:=True)
        Assert.Equal(dSavedCredits, dCredits)
        Assert.Equal(Format(dSavedCredits, "###,###,###,###,##0"), frm.CreditsLabel.Text)
        ' The speed bar resumes at 5.
        Assert.Equal(5, frm.GameSpeedBar.Value)
        Assert.True(frm.bSpotsMarked(0, 0) AndAlso frm.bSpotsMarked(0, 1))
        Assert.Equal(2, frm.iMarked(0))
        Assert.Equal(2, frm.iAmountBetPerBoard(0))
        ' One round was dealt, at a bet of 2.
        Assert.Equal("1", frm.OverallDealtLabel.Text)
        Assert.Equal("2", frm.OverallBetLabel.Text)
        Assert.True(frm.Start_Button.Enabled)

        ' A save file cut short, here by its last field, resumes what it holds and is saved whole.
        frm.Close()
        ' The whole length is kept so the cut can drop exactly one byte and the rewrite can be
        ' checked against it.
        Dim iWholeLength As Long = New FileInfo(sSaveFile).Length
        Using fs As FileStream = File.OpenWrite(sSaveFile)
            fs.SetLength(iWholeLength - 1)
        End Using
        StartGame(bKeepSave:=True)
        Assert.Equal(Format(dSavedCredits, "###,###,###,###,##0"), frm.CreditsLabel.Text)
        frm.Close()
        ' Closing writes the file at its full length again.
        Assert.Equal(iWholeLength, New FileInfo(sSaveFile).Length)
    End Sub

End Class

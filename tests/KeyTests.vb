''' <summary>
''' The space bar during a count-up, and the key codes typed between rounds.
''' </summary>
Public Class KeyTests
    Inherits GameTest

    <Fact>
    Public Sub SpaceBarPaysTheWinAtOnce()
        StartGame()
        ' Five marks, four hits and a bet of 10: the win of 120 is 12 per credit.
        SetCard(0, 5, 4, 10)
        WhenReady(Function() frm.CenterStatusLabel.Text.StartsWith("Press The Space Bar"), Sub() PressKey(Keys.Space))
        ' Space ends the count-up at once, so the whole pay stays within two seconds.
        Dim oWatch As Stopwatch = Stopwatch.StartNew()
        Run("PayMe")
        Assert.InRange(oWatch.ElapsedMilliseconds, 0, 2000)
        Assert.Equal({"Winner Paid 120 Credits."}, sMessages)
        Assert.Equal("Winner Paid 120. Please Play Again.", frm.CenterStatusLabel.Text)
        Assert.Equal(5120, dCredits)
        Assert.False(bPayNow)
    End Sub

    ' "[" then fourteen P and an H: 219 + 14 * 80 + 72 = 1411.
    Private Sub TypeGreedyCode()
        PressKey(Keys.OemOpenBrackets)
        PressKey(Enumerable.Repeat(Keys.P, 14).ToArray())
        PressKey(Keys.H)
    End Sub

    <Fact>
    Public Sub KeyCodeAfterAStartAddsCredits()
        StartGame()
        ' Typed before any round has started, the code leaves the credits at 5,000.
        TypeGreedyCode()
        Assert.Equal(5000, dCredits)
        MarkAndBet(1)
        Press(frm.Start_Button)
        Dim dBefore As Double = dCredits
        TypeGreedyCode()
        Assert.Equal({"Here Greedy One"}, sMessages)
        Assert.Equal(dBefore + 200000, dCredits)
        Assert.Equal(Format(dBefore + 200000, "###,###,###,##0"), frm.CreditsLabel.Text)
    End Sub

    <Fact>
    Public Sub SumPassingThroughTheMaxBetCodeEndsTheEntry()
        StartGame()
        MarkAndBet(1)
        Press(frm.Start_Button)
        ' Sound is turned on directly, so the sound the code triggers reaches the captured output.
        bSoundEnabled = True
        Dim dBefore As Double = dCredits
        ' "[" then nine S: 219 + 9 * 83 = 966.
        PressKey(Keys.OemOpenBrackets)
        PressKey(Enumerable.Repeat(Keys.S, 9).ToArray())
        ' The entry has already ended once its sum passed the max-bet code, so these keys add no
        ' credits.
        TypeGreedyCode()
        Assert.Equal({"Maximum Bet allowed increased to 20"}, sMessages)
        Assert.Equal(19, frm.iMaxBet)
        Assert.Equal(dBefore, dCredits)
        Assert.Contains("play Data\25_.dat", oSound.ToString())
    End Sub

End Class

''' <summary>
''' Auto Play: the plays offered, a run, Escape, Cancel and the fast mode setting.
''' </summary>
Public Class AutoPlayTests
    Inherits GameTest

    <Fact>
    Public Sub RunPlaysTheChosenRoundsAndReportsTheResult()
        StartGame()
        MarkAndBet(2)
        Dim sOffered As String = Nothing
        ' The dialog actions are queued before the press that opens it, because the timer carries
        ' them out only once the dialog shows: read the offered count, choose 3 plays, turn fast
        ' mode on, then run.
        OnDialog(Of frmAutoPlay)(Sub(oDialog)
                                     sOffered = oDialog.AmountOfAutoPlayLabel.Text
                                     Slide(oDialog.AutoSlider, 3)
                                     Press(oDialog.FastModeOn)
                                     Press(oDialog.RunAutoButton)
                                 End Sub)
        Press(frm.AutoPlayButton)
        ' 5,000 credits at a bet of 2 offer 2,499 plays, half of them to start with.
        Assert.Equal("1,250", sOffered)
        ' Three plays at a bet of 2 give 3 cards dealt and 3 × 2 = 6 credits lost.
        Assert.Equal(3, dOverallCardsDealt)
        Assert.Equal(6, dOverallCreditsLost)
        ' The draws are random, so the result line is rebuilt from the final credits against the
        ' starting 5,000: below gives a loss, above gives a win, equal gives even.
        Dim sExpected As String = If(dCredits < 5000, "You Lost " & Format(5000 - dCredits, "###,###,##0"), If(dCredits > 5000, "You Won " & Format(dCredits - 5000, "###,###,##0"), "You Broke Even."))
        Assert.Equal(sExpected, frm.CenterStatusLabel.Text)
        Assert.True(frm.Start_Button.Enabled)
        ' Fast mode is off again after the run, while the choice made in the dialog stays saved in
        ' the settings.
        Assert.False(bFastMode)
        Assert.Equal("True", GetSetting("20Card", "Options", "FastMode"))
    End Sub

    <Fact>
    Public Sub EscapeStopsAutoPlayEarly()
        StartGame()
        MarkAndBet(2)
        OnDialog(Of frmAutoPlay)(Sub(oDialog)
                                     ' 200 plays with fast mode off leave time for the Escape to
                                     ' arrive while the run is still going.
                                     Slide(oDialog.AutoSlider, 200)
                                     Press(oDialog.FastModeOff)
                                     Press(oDialog.RunAutoButton)
                                 End Sub)
        Dim sDrawShown As String = Nothing
        Dim dDealtAtEscape As Double
        ' The board holds the keyboard focus, so a typed Escape reaches KeyDown.
        Dim bFocusAtEscape As Boolean
        ' Once two cards are dealt, the timer records the draw label, the dealt count and the
        ' focus, then types Escape, all during the run.
        WhenReady(Function() dOverallCardsDealt >= 2, Sub()
                                                         sDrawShown = frm.AutoFrameLabel.Text
                                                         dDealtAtEscape = dOverallCardsDealt
                                                         bFocusAtEscape = frm.ContainsFocus
                                                         PressKey(Keys.Escape)
                                                     End Sub)
        frm.AutoPlayButton.Focus()
        Press(frm.AutoPlayButton)
        ' The label names the draw under way out of the 200 chosen, and the dealt count not moving
        ' afterwards shows no card is dealt after the Escape.
        Assert.Equal("Draw " & dDealtAtEscape & " of 200", sDrawShown)
        Assert.Equal(dDealtAtEscape, dOverallCardsDealt)
        Assert.True(bFocusAtEscape)
    End Sub

    <Fact>
    Public Sub CancelChangesNothing()
        StartGame()
        MarkAndBet(2)
        SaveSetting("20Card", "Options", "FastMode", "False")
        ' 2,000,000 credits at a bet of 2 would offer far more plays than the cap, so the slider's
        ' maximum shows the cap.
        dCredits = 2000000
        Dim iMaximum As Integer
        OnDialog(Of frmAutoPlay)(Sub(oDialog)
                                     iMaximum = oDialog.AutoSlider.Maximum
                                     ' Fast mode is switched on before Cancel, so finding the
                                     ' saved False still there shows Cancel writes nothing.
                                     Press(oDialog.FastModeOn)
                                     Press(oDialog.AutoCancelButton)
                                 End Sub)
        Press(frm.AutoPlayButton)
        ' Plays are capped at 500,000, and the slider stops one short.
        Assert.Equal(499999, iMaximum)
        Assert.Equal(0, dOverallCardsDealt)
        Assert.Equal(2000000, dCredits)
        Assert.False(bFastMode)
        Assert.Equal("False", GetSetting("20Card", "Options", "FastMode"))
        Assert.True(frm.Start_Button.Enabled)
    End Sub

    <Fact>
    Public Sub TooFewCreditsForTwoPlaysWarns()
        StartGame()
        MarkAndBet(2)
        ' 5 credits at a bet of 2 is below what Auto Play accepts, so the dialog never opens and
        ' the warning is the only message.
        dCredits = 5
        Press(frm.AutoPlayButton)
        Assert.Equal({"Sorry You Do Not Have Enough Money For AutoPlay"}, sMessages)
        Assert.Equal(0, dOverallCardsDealt)
        Assert.True(frm.Start_Button.Enabled)
    End Sub

End Class

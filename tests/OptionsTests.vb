''' <summary>
''' The Options dialog, and the sounds it turns on.
''' </summary>
Public Class OptionsTests
    Inherits GameTest

    Private Sub ChooseOptions(ByVal aChoose As Action(Of FrmOptions), ByVal bOK As Boolean)
        ' The choices and the closing button are queued to run once the dialog shows; the press on
        ' Options then opens it.
        OnDialog(Of FrmOptions)(Sub(oDialog)
                                    aChoose(oDialog)
                                    Press(If(bOK, oDialog.OptionsOKButton, oDialog.OptionsCancelButton))
                                End Sub)
        Press(frm.OptionsButton)
    End Sub

    <Fact>
    Public Sub SoundTickedPlaysASoundForEachDrawnNumber()
        StartGame()
        ' Sound starts off, so one press turns it on.
        ChooseOptions(Sub(oDialog) Press(oDialog.SoundCheckBox), True)
        Assert.True(bSoundEnabled)
        MarkAndBet(1)
        Press(frm.Start_Button)
        Dim sLines() As String = oSound.ToString().Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
        ' One of the two sound files plays per drawn number, twenty numbers in the round.
        Assert.Equal(20, sLines.Count(Function(s) s = "play Data\1_rcs.dat" OrElse s = "play Data\0_rcs.dat"))
    End Sub

    <Fact>
    Public Sub ToolTipsAndSeedingAreAppliedOnOK()
        StartGame()
        ChooseOptions(Sub(oDialog)
                          ' Tool tips start on and seeding starts off, so each press flips its
                          ' default.
                          Press(oDialog.ToolTipsCheckBox)
                          Press(oDialog.SeedingCheckBox)
                      End Sub, True)
        Assert.False(bToolTips)
        Assert.False(frm.ToolTips.Active)
        ' The tool tip choice reaches the Auto Play form as well as the main form.
        Assert.False(_20Card.My.MyProject.Forms.frmAutoPlay.ToolTip1.Active)
        Assert.True(SeedSwitch)
    End Sub

    <Fact>
    Public Sub CancelLeavesEveryValue()
        StartGame()
        ' Cancel after flipping all three keeps each at its start value.
        ChooseOptions(Sub(oDialog)
                          Press(oDialog.SoundCheckBox)
                          Press(oDialog.ToolTipsCheckBox)
                          Press(oDialog.SeedingCheckBox)
                      End Sub, False)
        Assert.False(bSoundEnabled)
        Assert.True(bToolTips)
        Assert.True(frm.ToolTips.Active)
        Assert.False(SeedSwitch)
    End Sub

    <Fact>
    Public Sub SavedChoicesShowAfterANewStart()
        StartGame()
        ChooseOptions(Sub(oDialog) Press(oDialog.SoundCheckBox), True)
        ' Closing writes the save, so the restart reads the sound choice back while tool tips and
        ' seeding show their defaults.
        frm.Close()
        StartGame(bKeepSave:=True)
        Dim bShown As Boolean
        ChooseOptions(Sub(oDialog) bShown = oDialog.SoundCheckBox.Checked AndAlso oDialog.ToolTipsCheckBox.Checked AndAlso Not oDialog.SeedingCheckBox.Checked, False)
        Assert.True(bShown)
    End Sub

    ''' <summary>
    ''' A win over 100 with every mark hit: the tune, the jackpot, the count-up, then the tune stops
    ''' at the next Mark Cards.
    ''' </summary>
    <Fact>
    Public Sub WinSoundsPlayWithSoundOn()
        StartGame()
        bSoundEnabled = True
        ' Five marks with five hits at a bet of 1 wins 800 (5,800 − 5,000), a win over 100 with
        ' every mark hit.
        SetCard(0, 5, 5, 1)
        WhenReady(Function() frm.CenterStatusLabel.Text.StartsWith("Press The Space Bar"), Sub() PressKey(Keys.Space))
        Run("PayMe")
        ' The next Mark Cards is what stops the tune.
        Press(frm.MarkCardsButton)
        Dim sOutput As String = oSound.ToString()
        Assert.Contains("midi Data\seg_0.mid", sOutput)
        Assert.Contains("play Data\jp_win.dat", sOutput)
        Assert.Contains("play Data\newmoney2.wav", sOutput)
        Assert.Contains("stop Data\seg_0.mid", sOutput)
        Assert.Equal(5800, dCredits)
    End Sub

End Class

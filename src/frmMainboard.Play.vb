' Runs a number-draw game of 80 spots across 20 boards, along with its marking, payout and
' auto-play flow. RunGame charges the bet, checks each drawn number against every board's marks
' and paints hits and misses straight onto the form, then hands off to PayMe. PayMe prices each
' board from dPay, animates the count-up and credits the total once. Marking goes from MarkNumbers
' (pixel to spot) to MarkSpot (toggle and recount active boards), and ClearBoard and ResetToMark
' repaint the marks. The routines share form fields such as bSpotsMarked, iMarked, iMultiMarked,
' iTotalSpotsHit and the per-board bet and win arrays.
Option Explicit On
Imports System.Drawing.Graphics
Imports System.Drawing
Imports Microsoft.DirectX.AudioVideoPlayback
Partial Public Class frmMainboard
    Inherits System.Windows.Forms.Form
#Region "Play"


    ''' <summary>
    ''' Plays one round. ClearBoard first wipes last round's hits and per-board wins while keeping
    ''' bets. bGameRunning stays True until PayMe has finished crediting.
    ''' </summary>
    Private Sub RunGame()
        Dim gamecount As Integer
        Dim drawcount As Integer
        Dim DrawNumber As Integer
        Dim found As Boolean


        ClearBoard()
        bResetBet = True
        bGameRunning = True

        If bAutoPlayMode = False Then
            CenterStatusLabel.Text = ""
        End If
        ' The bet leaves dCredits before any number is drawn, so the credit label drops at once
        ' and PayMe later adds any winnings back.
        dCredits -= iAmountBet
        dOverallCreditsLost += iAmountBet
        dOverallCardsDealt += 1
        AmountBetLabel.Text = CStr(iAmountBet)
        CreditsLabel.Text = Format(dCredits, "###,###,###,###,###,##0")
        iTotalHits = 0
        Dim Counter As Integer

        ' GenerateNumbers is called 21 times, since 0 To 20 is inclusive, before drawing starts.
        ' The draw below reads iDrawNumbers.
        For gamecount = 0 To 20
            GenerateNumbers()

        Next
        Dim gBoard As Graphics = Me.CreateGraphics
        ' The bound is inclusive, so iDrawAmount + 1 numbers are drawn. One Graphics object from
        ' CreateGraphics serves the whole draw and is disposed after the loop. Images painted this
        ' way are not kept by the form and disappear on its next repaint.
        For drawcount = 0 To iDrawAmount
            ' found becomes True when any board holds the drawn number. If it stays False, the
            ' number is shown as a miss with its plain box image.
            found = False

            DrawNumber = iDrawNumbers(drawcount)

            ' Only boards with two or more marks take part, which is the same rule MarkSpot uses
            ' to count active boards. A board with a single mark is skipped entirely.
            For Counter = 0 To 19
                If iMarked(Counter) > 1 Then
                    If bSpotsMarked(Counter, DrawNumber) = True Then

                        found = True


                        If bSoundEnabled = True Then
                            PlaySound("Data\1_rcs.dat")
                        End If
                        ' iTotalSpotsHit is per board and feeds PayMe. dTotalLifeHits is per drawn
                        ' number and is not reset here, so it accumulates across games.
                        iTotalSpotsHit(Counter) += 1
                        dTotalLifeHits(DrawNumber) += 1
                        ' In fast mode the win highlight is skipped, but hits are still counted
                        ' and paid.
                        If CheckForWin(Counter, iTotalSpotsHit(Counter)) = True And bFastMode = False Then

                            ChangeToWin(Counter)

                        End If
                        SetTopHitLabel(Counter, CStr(iTotalSpotsHit(Counter)))
                        ' iMultiMarked counts how many boards marked this number. With two or
                        ' more, MultiHit is drawn at the spot, once for each matching board.
                        ' Otherwise the single board's own hit image is used.
                        If iMultiMarked(DrawNumber) > 1 Then
                            rBoxLocation.X = Xholder(DrawNumber)
                            rBoxLocation.Y = YHolder(DrawNumber)
                            gBoard.DrawImageUnscaledAndClipped(MultiHit, rBoxLocation)
                        Else
                            rBoxLocation.X = Xholder(DrawNumber)
                            rBoxLocation.Y = YHolder(DrawNumber)
                            gBoard.DrawImageUnscaledAndClipped(HitLetters(Counter), rBoxLocation)
                        End If

                    End If
                End If
            Next
            ' A miss restores the plain box image for that spot and plays the miss sound.
            If found = False Then

                rBoxLocation.X = Xholder(DrawNumber)
                rBoxLocation.Y = YHolder(DrawNumber)
                gBoard.DrawImageUnscaledAndClipped(BoxHolder(DrawNumber), rBoxLocation)
                If bSoundEnabled = True Then
                    PlaySound("Data\0_rcs.dat")
                End If
            End If
            ' Fast mode skips all pausing. Otherwise each number waits lGameSpeed, plus 60 more
            ' when sound is on. For example, a speed of 200 gives 260 per number with sound and
            ' 200 without.
            If bFastMode = False Then
                If bSoundEnabled = True Then
                    delay(lGameSpeed)
                    delay(60)
                Else
                    delay(lGameSpeed)
                End If
            End If
        Next drawcount
        gBoard.Dispose()
        ' PayMe must run only after every number is tallied, because it reads iTotalSpotsHit.
        ' bGameRunning is cleared after payment ends.
        PayMe()
        bGameRunning = False

    End Sub
    ''' <summary>
    ''' Prices each board, shows the win, then credits the total once. Boards with no hits are not
    ''' priced and keep the zero ClearBoard gave them.
    ''' </summary>
    Private Sub PayMe()

        Dim TotalAmount As Double
        Dim HitAmount As Integer, MarkAmount As Integer, Board As Integer
        Dim Jackpot As Boolean
        Jackpot = False
        TotalAmount = 0
        For Board = 0 To 19
            If iTotalSpotsHit(Board) > 0 Then
                HitAmount = iTotalSpotsHit(Board)
                MarkAmount = iMarked(Board)

                ' A jackpot needs a board with four or more marks that hit every one of them, for
                ' example 6 marked and 6 hit.
                If HitAmount >= MarkAmount And MarkAmount > 3 Then
                    Jackpot = True
                End If
                ' Both counts are capped at 10 before indexing, so dPay is read only at rows and
                ' columns 0 to 9. For example, 5 marked, 3 hit and a board bet of 2 gives 2 *
                ' dPay(4, 2).
                If HitAmount > 10 Then HitAmount = 10
                If MarkAmount > 10 Then MarkAmount = 10
                dAmountWonPerBoard(Board) = iAmountBetPerBoard(Board) * dPay(MarkAmount - 1, HitAmount - 1)
                If dAmountWonPerBoard(Board) > 0 And bFastMode = False Then
                    SetPayOutAmount(Board, Format(dAmountWonPerBoard(Board), "##,###,##0"))
                End If
            End If
        Next Board
        Dim Counter As Double
        ' The total adds all 20 entries, including boards skipped above.
        For Counter = 0 To 19
            TotalAmount += dAmountWonPerBoard(Counter)
        Next Counter
        ' With nothing won outside fast mode, the routine leaves here and no credit changes are
        ' made.
        If TotalAmount = 0 And bFastMode = False Then
            If bAutoPlayMode = False Then
                CenterStatusLabel.Text = "Please Play Again."
            End If
            AmountWonLabel.Text = "Zippo!"
            Exit Sub
        End If


        Dim CountStep As Integer
        Dim Segpick As Integer
        ' The tune, jackpot animation and count-up run unless fast mode and auto-play are both on.
        ' The crediting after this block runs either way.
        If Not (bFastMode = True And bAutoPlayMode = True) Then

            ' CountStep is the step of the visual count-up and Segpick picks the seg_N.mid tune. For
            ' example, 2,500 counts in steps of 13, which is about 193 ticks of 64 each.
            Select Case TotalAmount
                Case 1 To 100
                    CountStep = 1
                Case 101 To 200
                    CountStep = 2
                    Segpick = 1
                Case 201 To 300
                    CountStep = 1
                    Segpick = 1
                Case 301 To 400
                    CountStep = 1
                    Segpick = 1
                Case 401 To 1000
                    CountStep = 3
                    Segpick = 0
                Case 1001 To 2000
                    CountStep = 10
                    Segpick = 0
                Case 2001 To 3000
                    CountStep = 13
                    Segpick = 0
                Case 3001 To 4000
                    CountStep = 20
                    Segpick = 2
                Case 4001 To 5000
                    CountStep = 30
                    Segpick = 3
                Case 5001 To 10000
                    CountStep = 40
                    Segpick = 4
                Case 10001 To 30000
                    CountStep = 50
                    Segpick = 5
                Case 30001 To 60000
                    CountStep = 60
                    Segpick = 6
                Case Is > 60000
                    CountStep = 70
                    Segpick = 7
            End Select

            ' The tune plays only above 100, so the Segpick of 0 left for totals up to 100 never
            ' picks music.
            If bSoundEnabled = True And TotalAmount > 100 Then
                PlayMidi("Data\seg_" & CStr(Segpick) & ".mid")
            End If
            ' The jackpot animation runs before the count-up: the upper move, a 600 pause, then
            ' the lower move.
            If Jackpot = True Then
                If bSoundEnabled = True Then
                    PlaySound("Data\jp_win.dat")
                End If
                MoveJackpotUpper()
                delay(600)
                MoveJackPotLower()
            End If

            ' The count-up only changes labels, showing dCredits + Counter while dCredits itself
            ' is untouched until after the loop. The last step can fall short of the total: for
            ' 2,500 in steps of 13 it stops at 2,496, and the exact total is written after the
            ' loop.
            For Counter = 0 To TotalAmount Step CountStep
                If bSoundEnabled = True Then
                    PlaySound("Data\newmoney2.wav")
                End If

                ' DoEvents lets the form handle input between ticks. For totals above 100, bPayNow
                ' is checked each tick and ends the count early.
                Application.DoEvents()
                delay(64)
                If TotalAmount > 100 Then
                    CenterStatusLabel.Text = "Press The Space Bar to Bypass Visual Credit Counting"
                    If bPayNow = True Then
                        If bAutoPlayMode = False Then
                            MsgBox("Winner Paid " & Format(TotalAmount, "###,###,###") & " Credits.", MsgBoxStyle.OkOnly, "Kenus Interuptus")
                        End If

                        CenterStatusLabel.Text = "Winner Paid " & Format(TotalAmount, "###,###,###") & ". Please Play Again."
                        Exit For
                    End If
                End If
                ' Totals of 100 or less cannot be bypassed, and the status line shows the running
                ' amount instead.
                If TotalAmount < 101 Then
                    CenterStatusLabel.Text = "Winner Paid " & Format(Counter, "###,###,###") & " Credits."
                End If

                CreditsLabel.Text = Format(dCredits + Counter, "##,###,###,##0")
                AmountWonLabel.Text = Format(Counter, "###,###,###,##0")

            Next Counter

            CenterStatusLabel.Text = "Winner Paid " & Format(TotalAmount, "###,###,###") & ". Please Play Again."
        End If


        ' Winnings reach dCredits and the lifetime total only here, once per game, whether the
        ' count-up ran, was bypassed or was skipped.
        dOverallCreditsWon += TotalAmount
        dCredits += TotalAmount
        AmountWonLabel.Text = Format(TotalAmount, "###,###,###")
        CreditsLabel.Text = Format(dCredits, "##,###,###,##0")
        TotalAmount = 0

        ' Clearing bPayNow keeps one bypass from skipping the next game's count-up.
        bPayNow = False

    End Sub
    ''' <summary>
    ''' Shows lifetime totals and the return as credits won divided by credits bet, formatted as a
    ''' percent. For example, 900 won on 1,000 bet gives 0.9, shown as 90%. A ratio of zero or less
    ''' shows N/A.
    ''' </summary>
    Public Sub UpdateDisplays()
        OverallWonLabel.Text = Format(dOverallCreditsWon, "###,###,###,###,###,##0")
        OverallBetLabel.Text = Format(dOverallCreditsLost, "###,###,###,###,###,##0")
        OverallDealtLabel.Text = Format(dOverallCardsDealt, "###,###,###,###,###,##0")
        If (dOverallCreditsWon / dOverallCreditsLost) > 0 Then
            OverallReturnLabel.Text = Format((dOverallCreditsWon / dOverallCreditsLost), "##%")
        Else
            OverallReturnLabel.Text = "N/A"
        End If
    End Sub

    ''' <summary>
    ''' Delegates entirely to ResetToMark.
    ''' </summary>
    Private Sub Markboard()

        ResetToMark()

    End Sub

    ''' <summary>
    ''' Prepares for re-marking. It repaints the background, draws only the marks of board
    ''' iBoardnumber and zeroes every bet, unlike ClearBoard, which keeps bets and draws all boards.
    ''' </summary>
    Private Sub ResetToMark()
        Dim counter As Integer
        ' Invalidate followed by Update repaints the area immediately, wiping earlier direct
        ' drawing. The marks must be drawn after this, or the pending repaint would erase them.
        Me.Invalidate(rBackRedraw)
        Me.Update()
        AmountWonLabel.Text = ""


        For counter = 0 To 79
            If bSpotsMarked(iBoardnumber, counter) = True Then
                rBoxLocation.X = Xholder(counter)
                rBoxLocation.Y = YHolder(counter)
                Me.CreateGraphics.DrawImageUnscaledAndClipped(MarkedLetters(iBoardnumber), rBoxLocation)
            End If

        Next
        ' With every bet reset, the bet label shows 0.
        iTotalBet = 0
        iAmountBet = 0
        For counter = 0 To 19
            iAmountBetPerBoard(counter) = 0
        Next
        AmountBetLabel.Text = CStr(iTotalBet)

        Array.Clear(dAmountWonPerBoard, 0, 20)
        Array.Clear(iTotalSpotsHit, 0, 80)
        ResetDisplays()
    End Sub
    ''' <summary>
    ''' Shows each of the 20 boards' mark counts and blanks their payout and hit labels.
    ''' </summary>
    Private Sub ResetDisplays()
        Dim Board As Integer
        For Board = 0 To 19
            SetMarkedCaption(Board, CStr(iMarked(Board)))
            SetPayOutAmount(Board, "")
            SetTopHitLabel(Board, "")
        Next

        AmountWonLabel.Text = ""

    End Sub
    ''' <summary>
    ''' Repaints all boards' marks before a game while keeping bets. A number marked on several
    ''' boards gets the MultiCheck image, and one marked on a single board gets that board's letter
    ''' image. The total bet is then recomputed from the per-board bets.
    ''' </summary>
    Public Sub ClearBoard()

        Dim counter As Integer, Counter2 As Integer
        Me.Invalidate(rBackRedraw)
        Me.Update()
        AmountWonLabel.Text = ""

        For counter = 0 To 79
            If iMultiMarked(counter) > 0 Then
                If iMultiMarked(counter) > 1 Then
                    rBoxLocation.X = Xholder(counter)
                    rBoxLocation.Y = YHolder(counter)
                    Me.CreateGraphics.DrawImageUnscaledAndClipped(MultiCheck, rBoxLocation)
                Else
                    ' This loop finds the board that marked the spot and draws that board's image.
                    For Counter2 = 0 To 19
                        If bSpotsMarked(Counter2, counter) = True Then

                            rBoxLocation.X = Xholder(counter)
                            rBoxLocation.Y = YHolder(counter)
                            Me.CreateGraphics.DrawImageUnscaledAndClipped(MarkedLetters(Counter2), rBoxLocation)
                        End If
                    Next Counter2
                End If
            End If

        Next
        iTotalBet = 0
        For Counter2 = 0 To 19
            iTotalBet += iAmountBetPerBoard(Counter2)


        Next

        ' A zero total blanks the label rather than showing 0.
        If iTotalBet > 0 Then
            AmountBetLabel.Text = CStr(iTotalBet)
        Else
            AmountBetLabel.Text = ""
        End If


        Array.Clear(dAmountWonPerBoard, 0, 20)
        Array.Clear(iTotalSpotsHit, 0, 80)
        ResetDisplays()
    End Sub
    ''' <summary>
    ''' Turns the seven main buttons on or off together.
    ''' </summary>
    Public Sub EnableButtons(ByVal State As Boolean)

        Start_Button.Enabled = State
        BetOneButton.Enabled = State
        AutoPlayButton.Enabled = State
        PlayMaxButton.Enabled = State
        OptionsButton.Enabled = State
        CashOutButton.Enabled = State
        MarkCardsButton.Enabled = State

    End Sub
    ''' <summary>
    ''' Enables buttons by rule and never disables any. Start needs an active board and a bet. Play
    ''' Max also needs active boards times iMaxBet to be strictly below credits, so 3 boards at a
    ''' maximum of 10 with 30 credits leaves it off.
    ''' </summary>
    Public Sub EnablePlayButtons()

        If iActiveBoards > 0 And iTotalBet > 0 Then
            Start_Button.Enabled = True
            If (iActiveBoards * iMaxBet) < dCredits Then
                PlayMaxButton.Enabled = True
            End If
        End If
        MarkCardsButton.Enabled = True
        OptionsButton.Enabled = True
        If dCredits > 0 And iActiveBoards > 0 Then AutoPlayButton.Enabled = True
        If dCredits > 0 And iActiveBoards > 0 Then BetOneButton.Enabled = True
        CashOutButton.Enabled = True

    End Sub
    ''' <summary>
    ''' Toggles Spot on the current board, keeping iMarked (marks per board) and iMultiMarked
    ''' (boards per spot) in step with bSpotsMarked. It then redraws the board and recounts active
    ''' boards. Unmarking invalidates only that spot's rectangle and updates at once to erase its
    ''' image.
    ''' </summary>
    Private Sub MarkSpot(ByVal Spot As Integer)
        Dim Counter As Integer, DrawCount As Integer

        If bSpotsMarked(iBoardnumber, Spot) = True Then

            iMarked(iBoardnumber) -= 1

            iMultiMarked(Spot) -= 1

            bSpotsMarked(iBoardnumber, Spot) = False
            rBoxLocation.X = Xholder(Spot)
            rBoxLocation.Y = YHolder(Spot)
            Me.Invalidate(rBoxLocation)
            Me.Update()
        Else
            ' The limit is tested against the count before this mark is added. When it is refused,
            ' no counts or displays change.
            If iMarked(iBoardnumber) > iMaxMarked Then
                CenterStatusLabel.Text = "Max Spots Marked"
                Exit Sub
            End If

            bSpotsMarked(iBoardnumber, Spot) = True
            iMarked(iBoardnumber) += 1
            iMultiMarked(Spot) += 1

        End If

        ' ResetDisplays refreshes the mark counts, then every marked spot of the current board is
        ' redrawn.
        ResetDisplays()
        For Counter = 0 To 79
            If bSpotsMarked(iBoardnumber, Counter) = True Then
                rBoxLocation.X = Xholder(Counter)
                rBoxLocation.Y = YHolder(Counter)
                Me.CreateGraphics.DrawImageUnscaledAndClipped(MarkedLetters(iBoardnumber), rBoxLocation)
            End If

        Next
        'non draw indicator changes
        iActiveBoards = 0
        ' A board is active when it has two or more marks. bEnableBoard and iActiveBoards follow
        ' that rule across all 20 boards.
        For DrawCount = 0 To 19
            If iMarked(DrawCount) > 1 Then
                iActiveBoards += 1
                bEnableBoard(DrawCount) = True
            Else
                bEnableBoard(DrawCount) = False
            End If
        Next

        ' While bAutoMarking is set, the buttons are left as they are.
        If iActiveBoards > 0 Then
            If bAutoMarking = False Then
                EnableButtons(True)
            End If
        Else
            If bAutoMarking = False Then
                EnableButtons(False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Maps a click at pixel (x, y) to a spot. y selects one of eight rows of ten spots, from 0-9
    ''' through 70-79. x selects the spot whose Xholder lies left of the click, with the next
    ''' Xholder to its right. A click right of a row's last X marks that last spot. For example, y
    ''' of 170 falls in the second row, and an x between Xholder(12) and Xholder(13) marks spot 12.
    ''' Clicks exactly on an X, left of the first X, or between row bands mark nothing.
    ''' </summary>
    Private Sub MarkNumbers(ByVal x As Integer, ByVal y As Integer)
        Dim Counter As Integer
        Select Case y
            Case 116 To 153
                For Counter = 0 To 9
                    If x > Xholder(9) Then MarkSpot(9) : Exit Sub
                    If x > Xholder(Counter) And x < Xholder(Counter + 1) Then MarkSpot(Counter) : Exit Sub
                Next
            Case 162 To 202
                For Counter = 10 To 19
                    If x > Xholder(19) Then MarkSpot(19) : Exit Sub
                    If x > Xholder(Counter) And x < Xholder(Counter + 1) Then MarkSpot(Counter) : Exit Sub
                Next
            Case 209 To 250
                For Counter = 20 To 29
                    If x > Xholder(29) Then MarkSpot(29) : Exit Sub
                    If x > Xholder(Counter) And x < Xholder(Counter + 1) Then MarkSpot(Counter) : Exit Sub
                Next
            Case 257 To 297
                For Counter = 30 To 39
                    If x > Xholder(39) Then MarkSpot(39) : Exit Sub
                    If x > Xholder(Counter) And x < Xholder(Counter + 1) Then MarkSpot(Counter) : Exit Sub
                Next
            Case 332 To 371
                For Counter = 40 To 49
                    If x > Xholder(49) Then MarkSpot(49) : Exit Sub
                    If x > Xholder(Counter) And x < Xholder(Counter + 1) Then MarkSpot(Counter) : Exit Sub
                Next
            Case 378 To 420
                For Counter = 50 To 59
                    If x > Xholder(59) Then MarkSpot(59) : Exit Sub
                    If x > Xholder(Counter) And x < Xholder(Counter + 1) Then MarkSpot(Counter) : Exit Sub
                Next
            Case 426 To 466
                For Counter = 60 To 69
                    If x > Xholder(69) Then MarkSpot(69) : Exit Sub
                    If x > Xholder(Counter) And x < Xholder(Counter + 1) Then MarkSpot(Counter) : Exit Sub
                Next
            Case 473 To 512
                For Counter = 70 To 79
                    If x > Xholder(79) Then MarkSpot(79) : Exit Sub
                    If x > Xholder(Counter) And x < Xholder(Counter + 1) Then MarkSpot(Counter) : Exit Sub
                Next
        End Select
    End Sub


    ''' <summary>
    ''' Runs auto-play. After the frmAutoPlay dialog closes, StartAutoPlay is called dNumberOfPlays
    ''' times or until bStopAuto turns True, with the running result shown after each play.
    ''' </summary>
    Private Sub AutoPlayButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AutoPlayButton.Click

        EnableTopSet(False)
        StopMidi()
        ' Nothing starts without a bet of at least 1.
        If iAmountBet < 1 Then Exit Sub
        If bAutoPlayMode = False Then
            AutoPlayBack.Visible = False
        End If
        EnableButtons(False)
        frmAutoPlay.Activate()
        dAutoAmount = 0

        bStopAuto = False
        frmAutoPlay.RefreshAutoPlay(dCredits, iAmountBet)
        ' bAutoCancel is checked both before and after the dialog. Either way the mode flags are
        ' cleared, the labels refreshed and the buttons re-enabled.
        If bAutoCancel = True Then
            bAutoCancel = False
            bFastMode = False
            bAutoPlayMode = False
            bQuickPickMode = False
            CreditsLabel.Text = Format(dCredits, "###,###,###,##0")
            AmountBetLabel.Text = CStr(iAmountBet)
            EnableButtons(True)

            Exit Sub

        End If
        frmAutoPlay.ShowDialog()
        Me.Focus()
        If bAutoCancel = True Then
            bAutoCancel = False
            bFastMode = False
            bAutoPlayMode = False
            bQuickPickMode = False
            CreditsLabel.Text = Format(dCredits, "###,###,###,##0")
            AmountBetLabel.Text = CStr(iAmountBet)
            EnableButtons(True)

            Exit Sub

        Else
            AutoPlayBack.Visible = True


            ' Fast mode saves sound and speed, then zeroes both for the run. Sound is restored
            ' after the loop and speed in AutoPlayStats, so both restores must stay paired with
            ' these saves.
            If bFastMode = True Then
                bTempSoundenabled = bSoundEnabled
                bSoundEnabled = False
                iTempGameSpeed = lGameSpeed
                lGameSpeed = 0
            End If

            dStartingCredits = dCredits
            CenterStatusLabel.Text = "Press Escape to exit Auto-Play"
            ' The progress maximum is plays minus 1 and the value follows count, so 5 plays run
            ' from 0 to 4. A single play uses a maximum of 1 and a value of 1, so the bar still
            ' fills.
            If dNumberOfPlays > 1 Then
                AutoProgress.Maximum = dNumberOfPlays - 1
            Else
                AutoProgress.Maximum = dNumberOfPlays
            End If
            AutoProgress.Minimum = 0
            CenterStatusLabel.Text = "Auto Playing, Press Escape to exit."

            Dim count As Double
            For count = 0 To dNumberOfPlays - 1
                ' check to prevent pay progress bar bug
                If dNumberOfPlays > 1 Then
                    AutoProgress.Value = count

                Else
                    AutoProgress.Value = count + 1

                End If
                Application.DoEvents()
                AutoFrameLabel.Text = "Draw " & Format(count + 1, "###,###,###,##0") & " of " & Format(dNumberOfPlays, "###,###,###,##0")
                CreditsLabel.Text = Format(dCredits, "###,###,###,##0")
                StartAutoPlay()

                ' The running result compares credits to the starting amount: starting at 1,000
                ' and now at 940 shows Down 60. The window title also changes while minimized.
                If dStartingCredits > dCredits Then
                    dAutoAmount = dStartingCredits - dCredits
                    AStatusLabel.Text = "Down " & Format(dAutoAmount, "###,###,##0")
                    If WindowState = FormWindowState.Minimized Then
                        Me.Text = "Down " & Format(dAutoAmount, "###,###,##0")
                    End If
                End If
                If dStartingCredits < dCredits Then
                    dAutoAmount = dCredits - dStartingCredits
                    AStatusLabel.Text = "Up " & Format(dAutoAmount, "###,###,##0")
                    If WindowState = FormWindowState.Minimized Then
                        Me.Text = "Up " & Format(dAutoAmount, "###,###,##0")
                    End If
                End If
                If dStartingCredits = dCredits Then
                    dAutoAmount = dStartingCredits - dCredits
                    AStatusLabel.Text = "Even Steven"
                    If WindowState = FormWindowState.Minimized Then
                        Me.Text = "Even Steven"
                    End If
                End If
                Application.DoEvents()
                ' bStopAuto is checked once per play, after DoEvents has handled input, so a stop
                ' takes effect after the current play finishes.
                If bStopAuto = True Then Exit For
            Next count
            If bFastMode = True Then
                bSoundEnabled = bTempSoundenabled
            End If
            AutoPlayStats()

        End If

    End Sub


    ''' <summary>
    ''' Ends auto-play. It restores the speed saved for fast mode, clears the mode flags and
    ''' re-enables play buttons only when credits remain. It then shows the final result against
    ''' dStartingCredits.
    ''' </summary>
    Private Sub AutoPlayStats()
        If bFastMode = True Then
            lGameSpeed = iTempGameSpeed
            bFastMode = False
        End If
        If dCredits > 0 Then EnablePlayButtons()
        bAutoPlayMode = False
        dAutoAmount = 0
        If dStartingCredits > dCredits Then
            dAutoAmount = dStartingCredits - dCredits
            AStatusLabel.Text = "Lost " & Format(dAutoAmount, "###,###,##0")
            CenterStatusLabel.Text = "You Lost " & Format(dAutoAmount, "###,###,##0")
            AutoFrameLabel.Text = "No Luck Today."
            If WindowState = FormWindowState.Minimized Then
                Me.Text = "No Luck Today."
            End If
        End If
        If dStartingCredits < dCredits Then
            dAutoAmount = dCredits - dStartingCredits
            AStatusLabel.Text = "Winner " & Format(dAutoAmount, "###,###,##0")
            CenterStatusLabel.Text = "You Won " & Format(dAutoAmount, "###,###,##0")
            AutoFrameLabel.Text = "You Won."
            If WindowState = FormWindowState.Minimized Then
                Me.Text = "You Won."
            End If
        End If
        If dStartingCredits = dCredits Then
            dAutoAmount = dStartingCredits - dCredits
            CenterStatusLabel.Text = "You Broke Even."
            AutoFrameLabel.Text = "Even Steven."
            If WindowState = FormWindowState.Minimized Then
                Me.Text = "Even Steven."
            End If
        End If
    End Sub
    ''' <summary>
    ''' Wraps StartButtonRemote with a credit label refresh before and after.
    ''' </summary>
    Private Sub StartAutoPlay()
        CreditsLabel.Text = Format(dCredits, "###,###,###,##0")
        StartButtonRemote()
        CreditsLabel.Text = Format(dCredits, "###,###,###,##0")
    End Sub

    ''' <summary>
    ''' Writes the caption to board ID's payout label. IDs outside 0-19 are ignored.
    ''' </summary>
    Private Sub SetPayOutAmount(ByVal ID As Integer, ByVal strCaption As String)
        Select Case ID
            Case 0
                CardPayoutLabel0.Text = strCaption
            Case 1
                CardPayoutLabel1.Text = strCaption
            Case 2
                CardPayoutLabel2.Text = strCaption
            Case 3
                CardPayoutLabel3.Text = strCaption
            Case 4
                CardPayoutLabel4.Text = strCaption
            Case 5
                CardPayoutLabel5.Text = strCaption
            Case 6
                CardPayoutLabel6.Text = strCaption
            Case 7
                CardPayoutLabel7.Text = strCaption
            Case 8
                CardPayoutLabel8.Text = strCaption
            Case 9
                CardPayoutLabel9.Text = strCaption
            Case 10
                CardPayoutLabel10.Text = strCaption
            Case 11
                CardPayoutLabel11.Text = strCaption
            Case 12
                CardPayoutLabel12.Text = strCaption
            Case 13
                CardPayoutLabel13.Text = strCaption
            Case 14
                CardPayoutLabel14.Text = strCaption
            Case 15
                CardPayoutLabel15.Text = strCaption
            Case 16
                CardPayoutLabel16.Text = strCaption
            Case 17
                CardPayoutLabel17.Text = strCaption
            Case 18
                CardPayoutLabel18.Text = strCaption
            Case 19
                CardPayoutLabel19.Text = strCaption
        End Select
    End Sub
    ''' <summary>
    ''' Sets Enabled and Visible on all 20 TopSet controls to the same state, then calls
    ''' ResetTopPix.
    ''' </summary>
    Public Sub EnableTopSet(ByVal bState As Boolean)
        TopSet1.Enabled = bState
        TopSet2.Enabled = bState
        TopSet3.Enabled = bState
        TopSet4.Enabled = bState
        TopSet5.Enabled = bState
        TopSet6.Enabled = bState
        TopSet7.Enabled = bState
        TopSet8.Enabled = bState
        TopSet9.Enabled = bState
        TopSet10.Enabled = bState
        TopSet11.Enabled = bState
        TopSet12.Enabled = bState
        TopSet13.Enabled = bState
        TopSet14.Enabled = bState
        TopSet15.Enabled = bState
        TopSet16.Enabled = bState
        TopSet17.Enabled = bState
        TopSet18.Enabled = bState
        TopSet19.Enabled = bState
        TopSet20.Enabled = bState

        TopSet1.Visible = bState
        TopSet2.Visible = bState
        TopSet3.Visible = bState
        TopSet4.Visible = bState
        TopSet5.Visible = bState
        TopSet6.Visible = bState
        TopSet7.Visible = bState
        TopSet8.Visible = bState
        TopSet9.Visible = bState
        TopSet10.Visible = bState
        TopSet11.Visible = bState
        TopSet12.Visible = bState
        TopSet13.Visible = bState
        TopSet14.Visible = bState
        TopSet15.Visible = bState
        TopSet16.Visible = bState
        TopSet17.Visible = bState
        TopSet18.Visible = bState
        TopSet19.Visible = bState
        TopSet20.Visible = bState
        ResetTopPix()
    End Sub

#End Region

End Class

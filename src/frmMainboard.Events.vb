' Handles the events of the main game form. The twenty TopSet buttons choose which board is being
' marked. The Mark Cards, Bet One, Play Max and Start buttons move a round from marking to betting
' to running. Form events set up sound, save on close and read typed cheat codes. All of this
' works through shared form state: bMarkingCards gates board selection and spot clicks, iMarked
' and iAmountBetPerBoard hold per-board data indexed 0 to 19, and iAmountBet and iTotalBet hold
' the whole wager.
#Region "Imports"
Imports System
Imports System.IO
Imports System.Windows.Forms
Imports Microsoft.DirectX
Imports Microsoft.DirectX.DirectSound
Imports Microsoft.DirectX.AudioVideoPlayback
#End Region

Partial Public Class frmMainboard
    Inherits System.Windows.Forms.Form

#Region "Low Level Routines"

    ''' <summary>
    ''' Gives visual feedback for board selection while marking: every TopSet image is cleared, then
    ''' only the pressed button gets its "down" picture. The Click handler below does the actual
    ''' board switch.
    ''' </summary>
    Private Sub TopSet1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TopSet1.MouseDown, _
TopSet2.MouseDown, TopSet3.MouseDown, TopSet4.MouseDown, TopSet5.MouseDown, TopSet6.MouseDown, TopSet7.MouseDown, TopSet8.MouseDown, TopSet9.MouseDown, _
TopSet10.MouseDown, TopSet11.MouseDown, TopSet12.MouseDown, TopSet13.MouseDown, TopSet14.MouseDown, TopSet15.MouseDown, TopSet16.MouseDown, TopSet17.MouseDown, _
TopSet18.MouseDown, TopSet19.MouseDown, TopSet20.MouseDown

        Dim X As Integer

        If bMarkingCards Then

            ' Strips the six-character "TopSet" prefix from the button name to get its 1-based
            ' number, so "TopSet12" becomes 12. This depends on every handled button keeping that
            ' naming pattern.
            X = CInt(CType(sender, Button).Name.Remove(0, 6))

            ' Blanking all twenty images first means only the pressed button shows an image
            ' afterwards, so the previously selected board loses its highlight.
            ClearTopPix()

            Select Case X

                Case 1
                    TopSet1.Image = My.Resources.TopaNormal_down

                Case 2
                    TopSet2.Image = My.Resources.TopbNormal_down

                Case 3
                    TopSet3.Image = My.Resources.TopcNormal_down

                Case 4
                    TopSet4.Image = My.Resources.TopdNorma_down

                Case 5
                    TopSet5.Image = My.Resources.TopeNorma_down

                Case 6
                    TopSet6.Image = My.Resources.TopfNormal_down

                Case 7
                    TopSet7.Image = My.Resources.TopgNorma_down

                Case 8
                    TopSet8.Image = My.Resources.TophNormal_down

                Case 9
                    TopSet9.Image = My.Resources.TopiNorma_down

                Case 10
                    TopSet10.Image = My.Resources.TopjNormal_down

                Case 11
                    TopSet11.Image = My.Resources.TopkNormal_down

                Case 12
                    TopSet12.Image = My.Resources.ToplNorma_down

                Case 13
                    TopSet13.Image = My.Resources.TopmNorma_down

                Case 14
                    TopSet14.Image = My.Resources.TopnNorma_down

                Case 15
                    TopSet15.Image = My.Resources.TopONormal_down

                Case 16
                    TopSet16.Image = My.Resources.ToppNormal_down

                Case 17
                    TopSet17.Image = My.Resources.TopqNormal_down

                Case 18
                    TopSet18.Image = My.Resources.ToprNormal_down

                Case 19
                    TopSet19.Image = My.Resources.TopsNormal_down

                Case 20
                    TopSet20.Image = My.Resources.ToptNorma_down

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Restores the plain "Normal" picture on all twenty board buttons. It is one of three image
    ''' sets, alongside the "_up" set used while marking and the "_down" image of the selected
    ''' board.
    ''' </summary>
    Private Sub ResetTopPix()

        TopSet1.Image = My.Resources.TopaNormal
        TopSet2.Image = My.Resources.TopbNormal
        TopSet3.Image = My.Resources.TopcNormal
        TopSet4.Image = My.Resources.TopdNormal
        TopSet5.Image = My.Resources.TopeNormal
        TopSet6.Image = My.Resources.TopfNormal
        TopSet7.Image = My.Resources.TopgNormal
        TopSet8.Image = My.Resources.TophNormal
        TopSet9.Image = My.Resources.TopiNormal
        TopSet10.Image = My.Resources.TopjNormal
        TopSet11.Image = My.Resources.TopkNormal
        TopSet12.Image = My.Resources.ToplNormal
        TopSet13.Image = My.Resources.TopmNormal
        TopSet14.Image = My.Resources.TopnNormal
        TopSet15.Image = My.Resources.TopONormal
        TopSet16.Image = My.Resources.ToppNormal
        TopSet17.Image = My.Resources.TopqNormal
        TopSet18.Image = My.Resources.ToprNormal
        TopSet19.Image = My.Resources.TopsNormal
        TopSet20.Image = My.Resources.ToptNormal

    End Sub

    ''' <summary>
    ''' Writes a board's mark count into its label. Valid ids are 0 to 19; any other id matches no
    ''' case and changes nothing.
    ''' </summary>
    Private Sub SetMarkedCaption(ByVal id As Integer, ByVal strCaption As String)

        ' A count of zero is shown as a blank label rather than "0", so boards with no marks look
        ' empty.
        If strCaption = "0" Then strCaption = ""

        Select Case id

            Case 0
                SpotMarkedLabel0.Text = strCaption

            Case 1
                SpotMarkedLabel1.Text = strCaption

            Case 2
                SpotMarkedLabel2.Text = strCaption

            Case 3
                SpotMarkedLabel3.Text = strCaption

            Case 4
                SpotMarkedLabel4.Text = strCaption

            Case 5
                SpotMarkedLabel5.Text = strCaption

            Case 6
                SpotMarkedLabel6.Text = strCaption

            Case 7
                SpotMarkedLabel7.Text = strCaption

            Case 8
                SpotMarkedLabel8.Text = strCaption

            Case 9
                SpotMarkedLabel9.Text = strCaption

            Case 10
                SpotMarkedLabel10.Text = strCaption

            Case 11
                SpotMarkedLabel11.Text = strCaption

            Case 12
                SpotMarkedLabel12.Text = strCaption

            Case 13
                SpotMarkedLabel13.Text = strCaption

            Case 14
                SpotMarkedLabel14.Text = strCaption

            Case 15
                SpotMarkedLabel15.Text = strCaption

            Case 16
                SpotMarkedLabel16.Text = strCaption

            Case 17
                SpotMarkedLabel17.Text = strCaption

            Case 18
                SpotMarkedLabel18.Text = strCaption

            Case 19
                SpotMarkedLabel19.Text = strCaption

        End Select

    End Sub

    ''' <summary>
    ''' Removes the image from every board button; TopSet1_MouseDown then gives one button back its
    ''' highlight.
    ''' </summary>
    Private Sub ClearTopPix()

        TopSet1.Image = Nothing
        TopSet2.Image = Nothing
        TopSet3.Image = Nothing
        TopSet4.Image = Nothing
        TopSet5.Image = Nothing
        TopSet6.Image = Nothing
        TopSet7.Image = Nothing
        TopSet8.Image = Nothing
        TopSet9.Image = Nothing
        TopSet10.Image = Nothing
        TopSet11.Image = Nothing
        TopSet12.Image = Nothing
        TopSet13.Image = Nothing
        TopSet14.Image = Nothing
        TopSet15.Image = Nothing
        TopSet16.Image = Nothing
        TopSet17.Image = Nothing
        TopSet18.Image = Nothing
        TopSet19.Image = Nothing
        TopSet20.Image = Nothing

    End Sub

    ''' <summary>
    ''' Sets the hit-count label for board id 0 to 19; ids outside that range are ignored.
    ''' MarkCardsButton_Click calls it with an empty string to blank all the labels.
    ''' </summary>
    Private Sub SetTopHitLabel(ByVal id As Integer, ByVal strCaption As String)

        Select Case id
            Case 0
                TopHitsLabel0.Text = strCaption

            Case 1
                TopHitsLabel1.Text = strCaption

            Case 2
                TopHitsLabel2.Text = strCaption

            Case 3
                TopHitsLabel3.Text = strCaption

            Case 4
                TopHitsLabel4.Text = strCaption

            Case 5
                TopHitsLabel5.Text = strCaption

            Case 6
                TopHitsLabel6.Text = strCaption

            Case 7
                TopHitsLabel7.Text = strCaption

            Case 8
                TopHitsLabel8.Text = strCaption

            Case 9
                TopHitsLabel9.Text = strCaption

            Case 10
                TopHitsLabel10.Text = strCaption

            Case 11
                TopHitsLabel11.Text = strCaption

            Case 12
                TopHitsLabel12.Text = strCaption

            Case 13
                TopHitsLabel13.Text = strCaption

            Case 14
                TopHitsLabel14.Text = strCaption

            Case 15
                TopHitsLabel15.Text = strCaption

            Case 16
                TopHitsLabel16.Text = strCaption

            Case 17
                TopHitsLabel17.Text = strCaption

            Case 18
                TopHitsLabel18.Text = strCaption

            Case 19
                TopHitsLabel19.Text = strCaption

        End Select

    End Sub

    ''' <summary>
    ''' Switches the active board while marking. Markboard works from iBoardnumber, so that value
    ''' must be set before the call.
    ''' </summary>
    Private Sub TopSet1_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles TopSet1.Click, _
 TopSet2.Click, TopSet3.Click, TopSet4.Click, TopSet5.Click, TopSet6.Click, TopSet7.Click, TopSet8.Click, TopSet9.Click, _
TopSet10.Click, TopSet11.Click, TopSet12.Click, TopSet13.Click, TopSet14.Click, TopSet15.Click, TopSet16.Click, TopSet17.Click, _
TopSet18.Click, TopSet19.Click, TopSet20.Click

        If bMarkingCards Then

            ' Same prefix stripping as in MouseDown, giving 1 to 20 from the button name.
            iBoardnumber = CInt(CType(sender, Button).Name.Remove(0, 6))

            ' Converts to the zero-based board index used by iMarked, bSpotsMarked and the label
            ' helpers, so TopSet1 selects board 0.
            iBoardnumber -= 1

            Markboard()

        End If

    End Sub

#End Region

#Region "Game Buttons"

#Region "Start Button"

    ''' <summary>
    ''' Windows Forms raises a button's Click before its MouseUp, so these flags are already reset
    ''' when Start_Button_MouseUp runs the game.
    ''' </summary>
    Private Sub Start_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Start_Button.Click

        ' The AutoPlayBack panel stays visible only while auto play mode is on.
        If bAutoPlayMode = False Then AutoPlayBack.Visible = False
        StopMidi()

        EnableMiddleButtons(False)

        bMarkingCards = False
        ' bCheatReset is set back to True here, which lets the KeyDown handler accept a new cheat
        ' code after a previous one ended entry.
        bNewGame = True
        bCheatReset = True
        bFoundOne = False
        ' Clears any partial key-code sum so a half-typed cheat does not carry into the next
        ' entry.
        iKeyCodeSum = 0
        bEnteringCheats = False

    End Sub

    Private Sub Start_Button_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Start_Button.MouseDown

        Start_Button.Image = My.Resources.startdown

    End Sub

    ''' <summary>
    ''' Runs a round with no credit check; PlayMaxButton_MouseUp does that check itself before
    ''' calling here. Otherwise it follows the same sequence as Start_Button_MouseUp.
    ''' </summary>
    Private Sub StartButtonRemote()

        ' Outside auto play, the buttons are disabled for the length of RunGame and restored
        ' afterwards; in auto play they are left as they are.
        If Not bAutoPlayMode Then EnableButtons(False)
        If Not bAutoPlayMode Then EnableTopSet(False)
        RunGame()
        If Not bAutoPlayMode Then EnablePlayButtons()
        UpdateDisplays()

    End Sub

    Private Sub Start_Button_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Start_Button.MouseUp

        Start_Button.Image = My.Resources.startlit

        ' A bet equal to the credits is allowed; only a bet larger than the credits is refused.
        ' For example, 10 credits with a bet of 10 plays, and a bet of 11 shows the message.
        If dCredits < iAmountBet Then
            MsgBox("Sorry, You need more credits.", MsgBoxStyle.OkOnly, "Heartbreak Hotel")

        Else

            If Not bAutoPlayMode Then EnableButtons(False)
            If Not bAutoPlayMode Then EnableTopSet(False)
            RunGame()
            If Not bAutoPlayMode Then EnablePlayButtons()
            UpdateDisplays()

        End If

    End Sub

#End Region

#Region "Mark Cards Button"

    ''' <summary>
    ''' Puts the "_up" picture on every board button to show that board selection is live during
    ''' marking.
    ''' </summary>
    Private Sub SetMainTopPix()

        TopSet1.Image = My.Resources.TopaNormal_up
        TopSet2.Image = My.Resources.TopbNormal_up
        TopSet3.Image = My.Resources.TopcNormal_up
        TopSet4.Image = My.Resources.TopdNormal_up
        TopSet5.Image = My.Resources.TopeNormal_up
        TopSet6.Image = My.Resources.TopfNormal_up
        TopSet7.Image = My.Resources.TopgNormal_up
        TopSet8.Image = My.Resources.TophNormal_up
        TopSet9.Image = My.Resources.TopiNormal_up
        TopSet10.Image = My.Resources.TopjNormal_up
        TopSet11.Image = My.Resources.TopkNormal_up
        TopSet12.Image = My.Resources.ToplNormal_up
        TopSet13.Image = My.Resources.TopmNormal_up
        TopSet14.Image = My.Resources.TopnNormal_up
        TopSet15.Image = My.Resources.TopONormal_up
        TopSet16.Image = My.Resources.ToppNormal_up
        TopSet17.Image = My.Resources.TopqNormal_up
        TopSet18.Image = My.Resources.ToprNormal_up
        TopSet19.Image = My.Resources.TopsNormal_up
        TopSet20.Image = My.Resources.ToptNormal_up

    End Sub

    ''' <summary>
    ''' Starts a marking session. While bAutoMarking is True, as set by the Clear buttons during
    ''' their loops, a click does nothing, so it cannot interrupt them.
    ''' </summary>
    Private Sub MarkCardsButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MarkCardsButton.Click

        EnableMiddleButtons(True)
        StopMidi()

        If Not bAutoPlayMode Then AutoPlayBack.Visible = False

        If bAutoMarking = False Then

            EnableTopSet(True)

            SetMainTopPix()

            ' Clears all twenty per-board bets and the total, so every marking session starts a
            ' fresh wager.
            Array.Clear(iAmountBetPerBoard, 0, 20)
            iTotalBet = 0

            ' With bMarkingCards set, the TopSet handlers and form MouseDown now accept input, and
            ' MouseMove shows the hand cursor over the board.
            bMarkingNumbers = True
            bMarkingCards = True

            EnableButtons(False)

            ' Blanks the hit counts left over from the previous draw on all twenty boards.
            For X As Integer = 0 To 19

                SetTopHitLabel(X, "")

            Next

            ' Shows each board's current mark count; SetMarkedCaption turns zeros into blank
            ' labels.
            For X As Integer = 0 To 19

                SetMarkedCaption(X, CStr(iTotalMarked(X)))

            Next

            ' Opens marking on the first board.
            iBoardnumber = 0
            Markboard()

        End If

    End Sub

    Private Sub MarkCardsButton_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MarkCardsButton.MouseDown
        MarkCardsButton.Image = My.Resources.markcardsdown
    End Sub

    Private Sub MarkCardsButton_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MarkCardsButton.MouseUp
        MarkCardsButton.Image = My.Resources.markcardslit
    End Sub

#End Region

#Region "Cash Out Button"

    Private Sub CashOutButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CashOutButton.Click

        Me.Close()
        End

    End Sub

    Private Sub CashOutButton_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CashOutButton.MouseDown

        CashOutButton.Image = My.Resources.cashoutdown

    End Sub

    Private Sub CashOutButton_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CashOutButton.MouseUp

        CashOutButton.Image = My.Resources.cashoutlit

    End Sub

#End Region

#Region "Auto Play Button"

    Private Sub AutoPlayButton_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AutoPlayButton.MouseDown

        AutoPlayButton.Image = My.Resources.autoplaydown

    End Sub

    Private Sub AutoPlayButton_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AutoPlayButton.MouseUp

        AutoPlayButton.Image = My.Resources.autoplaylit

    End Sub

#End Region

#Region "Options Button"

    Private Sub OptionsButton_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OptionsButton.MouseDown

        OptionsButton.Image = My.Resources.optionsdown

    End Sub

    Private Sub OptionsButton_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OptionsButton.MouseUp

        OptionsButton.Image = My.Resources.optionslit

    End Sub

#End Region

#Region "Bet One Button"

    ''' <summary>
    ''' Adds one credit of bet to every active board per click. For example, with three boards
    ''' holding two or more marks, each click raises iTotalBet by 3.
    ''' </summary>
    Private Sub BetOneButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BetOneButton.Click

        If Not bAutoPlayMode Then AutoPlayBack.Visible = False

        Dim X As Integer

        ' bResetBet is set elsewhere; when it is True, the first Bet One click starts the wager
        ' over from zero before adding.
        If bResetBet Then

            iAmountBet = 0
            iTotalBet = 0
            bResetBet = False
            Array.Clear(iAmountBetPerBoard, 0, 20)

        End If

        ' Recounts active boards on every click. A board counts only with at least two marks,
        ' matching the "2-10 numbers" rule that Play Max reports. Play Max reuses this count
        ' without recomputing it.
        iActiveBoards = 0

        For X = 0 To 19

            If iMarked(X) > 1 Then iActiveBoards += 1

        Next

        ' Both checks use the bet as it stands before this click.
        If iAmountBet < dCredits Then

            ' The cap is iMaxBet per active board. For example, iMaxBet 10 with two active boards
            ' allows clicks while the bet is under 20.
            If iAmountBet < iMaxBet * iActiveBoards Then

                ' Placing a bet ends marking, so board buttons and spot clicks stop responding.
                bMarkingCards = False

                For X = 0 To 19

                    If iMarked(X) > 1 Then

                        iAmountBetPerBoard(X) += 1
                        iTotalBet += 1
                        AmountBetLabel.Text = CStr(iTotalBet)
                        iAmountBet = iTotalBet

                    End If

                Next

                EnablePlayButtons()

            End If

        End If

    End Sub

    Private Sub BetOneButton_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BetOneButton.MouseUp

        BetOneButton.Image = My.Resources.betonelit

    End Sub

    Private Sub BetOneButton_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BetOneButton.MouseDown

        BetOneButton.Image = My.Resources.betonedown

    End Sub

#End Region

#Region "Play Max Button"

    ''' <summary>
    ''' Play Max does its work in the MouseUp handler below; this Click handler is empty.
    ''' </summary>
    Private Sub PlayMaxButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PlayMaxButton.Click

    End Sub

    Private Sub PlayMaxButton_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PlayMaxButton.MouseDown

        PlayMaxButton.Image = My.Resources.playmaxdown

    End Sub

    ''' <summary>
    ''' Raises every active board to iMaxBet + 1 credits and starts the game straight away through
    ''' StartButtonRemote.
    ''' </summary>
    Private Sub PlayMaxButton_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PlayMaxButton.MouseUp

        PlayMaxButton.Image = My.Resources.playmaxlit

        StopMidi()

        EnableMiddleButtons(False)

        If bAutoPlayMode = False Then AutoPlayBack.Visible = False

        ' iActiveBoards is the count left by the last Bet One click; it is zero if no board has at
        ' least two marks.
        If iActiveBoards < 1 Then

            MsgBox("Please Mark 2-10 Numbers on Least One Board")

            Exit Sub

        End If

        ' As on Start, a full bet equal to the credits is allowed and a larger one is refused.
        If dCredits < (iMaxBet + 1) * iActiveBoards Then

            MsgBox("Sorry, You need more credits.", MsgBoxStyle.OkOnly, "Heartbreak Hotel")

            Exit Sub

        End If

        ' Only rebuilds the bet when it is not already at the maximum. For example, iMaxBet 19
        ' with two active boards gives a target of 40.
        If iAmountBet <> ((iMaxBet + 1) * iActiveBoards) Then

            iTotalBet = 0

            For X As Integer = 0 To 19

                If iMarked(X) > 1 Then

                    ' The loop bounds are fixed on entry, so raising the counter inside does not
                    ' shorten the loop. A board at 3 with iMaxBet 19 gets 17 increments and ends
                    ' at 20. A board already above iMaxBet + 1 is left unchanged.
                    For Y As Integer = iAmountBetPerBoard(X) To iMaxBet

                        iAmountBetPerBoard(X) += 1
                        AmountBetLabel.Text = CStr(iTotalBet)

                    Next Y

                End If

            Next

            ' The total is set directly to the target rather than summed from the per-board loop.
            iTotalBet = iActiveBoards * (iMaxBet + 1)
            AmountBetLabel.Text = CStr(iTotalBet)

        End If

        iAmountBet = iTotalBet
        AmountBetLabel.Text = CStr(iTotalBet)

        StartButtonRemote()

    End Sub

#End Region
#End Region

#Region "Startup / Shutdown"

    Private Sub frmMainboard_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub

    ''' <summary>
    ''' Adds a key code to the running cheat sum. With On Error Resume Next, an overflow on the
    ''' addition leaves the sum unchanged instead of raising an error.
    ''' </summary>
    Private Sub secret(ByVal X As Integer)

        On Error Resume Next

        iKeyCodeSum += X

    End Sub

    ''' <summary>
    ''' Closing saves the game through writefile unless bBypassSaveGame is set, and disposes the
    ''' form unless bByPassUnload is set.
    ''' </summary>
    Private Sub frmMainboard_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If Not bBypassSaveGame Then writefile()

        If Not bByPassUnload Then Me.Dispose()

    End Sub

    Private Sub frmMainboard_KeyDown(ByVal sender As Object, _
ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Space and Escape only raise flags; bPayNow and bStopAuto are read by the game loop.
        If e.KeyCode = Keys.Space Then
            bPayNow = True
        End If

        If e.KeyCode = Keys.Escape Then
            bStopAuto = True
        End If

        ' Cheat entry works only between games and while bCheatReset is True. Each code below
        ' except one sets bCheatReset to False, which blocks further entry until
        ' Start_Button_Click sets it again.
        If Not bGameRunning Then

            If bCheatReset Then

                ' The open-bracket key switches entry on. Its own key code is then added too, so
                ' it is part of every sum matched below.
                If e.KeyCode = Keys.OemOpenBrackets Then bEnteringCheats = True

                If bEnteringCheats = True Then

                    secret(e.KeyCode)

                    ' The codes are matched on the sum of the key codes typed since entry began,
                    ' so the keys can be typed in any order.
                    Select Case iKeyCodeSum

                        Case 966

                            If bSoundEnabled = True Then PlaySound("Data\25_.dat")
                            MsgBox("Maximum Bet allowed increased to 20", MsgBoxStyle.OkOnly, _
                                               "Cheat Found")
                            ' Stored values are one below the displayed figure: iMaxBet 19 becomes
                            ' 20 credits per board in Play Max, and the draw amounts below show as
                            ' iDrawAmount + 1.
                            iMaxBet = 19
                            iKeyCodeSum = 0
                            bFoundOne = False
                            bCheatReset = False

                        Case 1049

                            If bSoundEnabled = True Then PlaySound("Data\25_.dat")
                            MsgBox("Game will now draw 21 numbers, Enjoy.", MsgBoxStyle.OkOnly, _
                                               "Cheat Found")
                            iDrawAmount = 20
                            iKeyCodeSum = 0
                            bFoundOne = False
                            bCheatReset = False

                        ' Unlike the other codes, this one leaves iKeyCodeSum and bCheatReset as
                        ' they are, so later keys keep adding to the same sum.
                        Case 1294

                            If bSoundEnabled = True Then PlaySound("Data\25_.dat")

                            iPayDiff = 300
                            MsgBox("Payout Changeable Difference Raised to 300", MsgBoxStyle.OkOnly, _
                                               "Cheat Found")

                        Case 1371

                            If bSoundEnabled = True Then PlaySound("Data\25_.dat")
                            iDrawAmount = 35
                            MsgBox("Game will now draw " & CStr(iDrawAmount + 1) & " numbers, Enjoy.", MsgBoxStyle.OkOnly, _
                                               "Cheat Found")
                            iKeyCodeSum = 0
                            bFoundOne = False
                            bCheatReset = False

                        Case 1411

                            If bSoundEnabled = True Then PlaySound("Data\25_.dat")
                            MsgBox("Here Greedy One", MsgBoxStyle.OkOnly, "Cheat Found")
                            ' Credits are updated and the label redrawn at once, using grouped
                            ' thousands with at least one digit, so zero shows as "0".
                            dCredits = dCredits + 200000
                            CreditsLabel.Text = Format(dCredits, "###,###,###,##0")
                            iKeyCodeSum = 0
                            bFoundOne = False
                            bCheatReset = False

                        Case 1586

                            If bSoundEnabled = True Then PlaySound("Data\25_.dat")
                            MsgBox("Maximum Marks allowed increased to 15", MsgBoxStyle.OkOnly, _
                                              "Cheat Found")
                            iMaxMarked = 15
                            iKeyCodeSum = 0
                            bFoundOne = False
                            bCheatReset = False

                    End Select

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Creates the DirectSound device that PlaySound uses for every buffer. It is bound to this
    ''' form at the Normal cooperative level.
    ''' </summary>
    Private Sub frmMainboard_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        mobjDevice = New Microsoft.DirectX.DirectSound.Device
        mobjDevice.SetCooperativeLevel(Me, CooperativeLevel.Normal)

        ' Builds the names "N0" to "N79", one for each of the 80 spot indexes used by the marking
        ' loops.
        For X As Integer = 0 To 79

            BoxString(X) = "N" & CStr(X)

        Next

        SetControlProperties()   ' This sets all buttons etc , picture boxes , ticket style pictures

        PopulateCoor()

        InitiateValues()

    End Sub

    ''' <summary>
    ''' Clicks on the form surface are passed to MarkNumbers as coordinates, and only while marking.
    ''' </summary>
    Private Sub frmMainboard_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown

        If bMarkingCards Then

            MarkNumbers(e.X, e.Y)

        End If

    End Sub

    Private Sub frmMainboard_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' Runs after the form is first displayed rather than during Load.
        ClearBoard()

    End Sub

    Private Sub frmMainboard_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove

        ' The tested rectangle is X 35 to 584 inclusive and Y 118 to 512. Inside it the cursor
        ' shows whether clicks will mark spots; outside it, the default cursor is restored.
        If e.X >= 35 And e.X <= 584 And e.Y > 117 And e.Y < 513 Then

            If bMarkingCards Then
                ' Loads the hand cursor from a file path relative to the working directory on each
                ' mouse move inside the area.
                Me.Cursor = New System.Windows.Forms.Cursor("Assets\hand.cur")
            Else
                Me.Cursor = System.Windows.Forms.Cursors.No
            End If

        Else

            Me.Cursor = System.Windows.Forms.Cursors.Default

        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        bSoundEnabled = True

    End Sub

    ''' <summary>
    ''' Switches off all tooltips managed by the ToolTips component.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click

        ToolTips.Active = False

    End Sub

    Private Sub OptionsButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OptionsButton.Click
        If Not bAutoPlayMode Then AutoPlayBack.Visible = False

        ' Shown modally, so this handler waits until the options dialog closes.
        FrmOptions.ShowDialog()

    End Sub

#End Region

#Region "Sound"

    ''' <summary>
    ''' Plays a wave file once through a new DirectSound buffer. Each call replaces mobjSound, so
    ''' only the latest buffer stays referenced. Only errors from Play are caught and shown.
    ''' </summary>
    Private Sub PlaySound(ByVal FileName As String)

        Dim objWaveFormat As WaveFormat
        Dim objBuffDesc As BufferDescription

        objBuffDesc = New BufferDescription(objWaveFormat)
        objBuffDesc.ControlVolume = True

        mobjSound = New Microsoft.DirectX.DirectSound.Buffer(FileName, objBuffDesc, mobjDevice)
        'play the sound
        Try

            mobjSound.Play(0, BufferPlayFlags.Default)

        Catch ex As Exception

            MsgBox(ex.ToString)

        End Try

    End Sub

    Private Sub PlayMidi(ByVal FileName As String)

        'open the audio file
        Try

            ' The True argument starts playback as soon as the file opens; errors opening the file
            ' are shown in a message box.
            mobjmidi = New Audio(FileName, True)

        Catch ex As Exception

            MsgBox(ex.ToString)

        End Try

    End Sub

    ''' <summary>
    ''' Stops and releases the current music object and sets it to Nothing. A second call does
    ''' nothing, and PlayMidi can then assign a new one.
    ''' </summary>
    Private Sub StopMidi()

        If Not mobjmidi Is Nothing Then

            mobjmidi.Stop()
            mobjmidi.Dispose()
            mobjmidi = Nothing

        End If

    End Sub

#End Region

    Private Sub GameSpeedBar_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles GameSpeedBar.Scroll

        ' Copies the slider value into lGameSpeed, which the game loop reads.
        lGameSpeed = GameSpeedBar.Value

    End Sub

#Region "Mid Buttons"

    ''' <summary>
    ''' Clears every board's marks in view: each board with marks is selected, then MarkSpot is
    ''' called on each of its marked spots, with pauses between steps.
    ''' </summary>
    Private Sub ClearAllCardsButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearAllCardsButton.Click

        ' bAutoMarking makes Mark Cards ignore clicks, and the disabled buttons keep other actions
        ' from changing boards mid-loop.
        bAutoMarking = True
        EnableButtons(False)

        EnableMiddleButtons(False)

        bMarkingNumbers = True

        ' MarkSpot and Markboard are called with the marking flags set, as they are during manual
        ' marking.
        bMarkingCards = True

        For X As Integer = 0 To 19

            If iMarked(X) > 0 Then

                iBoardnumber = X
                Markboard()
                delay(45)

                For Y As Integer = 0 To 79

                    If bSpotsMarked(X, Y) Then

                        MarkSpot(Y)
                        delay(35)

                    End If

                Next

            End If

        Next

        bAutoMarking = False

        ' Finishes on board 0 and turns the middle and play buttons back on.
        iBoardnumber = 0
        Markboard()
        EnableMiddleButtons(True)
        EnablePlayButtons()

    End Sub

    ''' <summary>
    ''' Enabled and Visible always follow State together, so these buttons are hidden whenever they
    ''' are disabled.
    ''' </summary>
    Sub EnableMiddleButtons(ByVal State As Boolean)

        ClearAllCardsButton.Enabled = State
        ClearAllCardsButton.Visible = State

        ClearThisCardButton.Enabled = State
        ClearThisCardButton.Visible = State

        RandomThisCardButton.Enabled = State
        RandomThisCardButton.Visible = State

        RandomAllCardsButton.Enabled = State
        RandomAllCardsButton.Visible = State

        MarkAllSameButton.Enabled = State
        MarkAllSameButton.Visible = State

    End Sub

    ''' <summary>
    ''' Calls MarkSpot on every marked spot of the currently selected board only, then selects board
    ''' 0, as Clear All does.
    ''' </summary>
    Private Sub ClearThisCardButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearThisCardButton.Click

        bAutoMarking = True
        EnableButtons(False)
        EnableMiddleButtons(False)

        bMarkingNumbers = True
        bMarkingCards = True

        For Y As Integer = 0 To 79

            If bSpotsMarked(iBoardnumber, Y) Then

                MarkSpot(Y)
                delay(35)

            End If

        Next

        bAutoMarking = False
        iBoardnumber = 0
        Markboard()
        EnableMiddleButtons(True)
        EnablePlayButtons()

    End Sub

#End Region

End Class

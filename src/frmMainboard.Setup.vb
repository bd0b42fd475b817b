' Sets up the board form for a number-marking game. It stores the pixel positions of 80 number
' spots and loads their images, places the buttons and the 20 lettered card indicators, and fills
' the payout table and starting values. It also saves and restores game state in a binary file in
' the user's application-data folder. InitiateValues sets defaults first and then calls ReadFile,
' so saved values override them; it then uses bNewGame to choose between fresh-game and restored
' display text. writefile and ReadFile share one fixed field order, and CheckForWin turns a
' board's marked and hit counts into a payout through dPay.
Imports System.IO
Partial Public Class frmMainboard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills Xholder and YHolder with the top-left pixel position of each of the 80 number spots,
    ''' ten per row in eight rows, then loads the spot, letter and marker images into their arrays.
    ''' Spot index n sits in row n \ 10 and column n Mod 10. For example, index 23 is row 2, column
    ''' 3, so X = 33 + 3 * 56 = 201 and Y = 211.
    ''' </summary>
    Private Sub PopulateCoor()
        ' xCoor carries the running horizontal offset within a row; it grows by 56 pixels per spot
        ' and is reset to 0 before each new row.
        Dim xCoor As Long
        Dim x As Integer
        For x = 0 To 9
            Xholder(x) = 33 + xCoor
            YHolder(x) = 117
            xCoor = 56 + xCoor
        Next
        xCoor = 0
        For x = 10 To 19
            Xholder(x) = 33 + xCoor
            YHolder(x) = 163
            xCoor = 56 + xCoor
        Next

        xCoor = 0
        For x = 20 To 29
            Xholder(x) = 33 + xCoor
            YHolder(x) = 211
            xCoor = 56 + xCoor
        Next

        xCoor = 0
        For x = 30 To 39
            Xholder(x) = 33 + xCoor
            YHolder(x) = 258
            xCoor = 56 + xCoor
        Next


        ' The step from Y 258 to 333 is wider than the other row steps of about 47 pixels, which
        ' splits the spots into an upper block of indices 0 to 39 and a lower block of 40 to 79.
        xCoor = 0
        For x = 40 To 49
            Xholder(x) = 33 + xCoor
            YHolder(x) = 333
            xCoor = 56 + xCoor
        Next


        xCoor = 0
        For x = 50 To 59
            Xholder(x) = 33 + xCoor
            YHolder(x) = 380
            xCoor = 56 + xCoor
        Next

        xCoor = 0
        For x = 60 To 69
            Xholder(x) = 33 + xCoor
            YHolder(x) = 427
            xCoor = 56 + xCoor
        Next

        xCoor = 0
        For x = 70 To 79
            Xholder(x) = 33 + xCoor
            YHolder(x) = 473
            xCoor = 56 + xCoor
        Next
        ' BoxHolder(i) takes the resource whose name carries i + 1, so index 0 gets n1 and index
        ' 79 gets n80.
        BoxHolder(0) = My.Resources.n1
        BoxHolder(1) = My.Resources.n2
        BoxHolder(2) = My.Resources.n3
        BoxHolder(3) = My.Resources.n4
        BoxHolder(4) = My.Resources.n5
        BoxHolder(5) = My.Resources.n6
        BoxHolder(6) = My.Resources.n7
        BoxHolder(7) = My.Resources.n8
        BoxHolder(8) = My.Resources.n9
        BoxHolder(9) = My.Resources.n10
        BoxHolder(10) = My.Resources.n11
        BoxHolder(11) = My.Resources.n12
        BoxHolder(12) = My.Resources.n13
        BoxHolder(13) = My.Resources.n14
        BoxHolder(14) = My.Resources.n15
        BoxHolder(15) = My.Resources.n16
        BoxHolder(16) = My.Resources.n17
        BoxHolder(17) = My.Resources.n18
        BoxHolder(18) = My.Resources.n19
        BoxHolder(19) = My.Resources.n20
        BoxHolder(20) = My.Resources.n21
        BoxHolder(21) = My.Resources.n22
        BoxHolder(22) = My.Resources.n23
        BoxHolder(23) = My.Resources.n24
        BoxHolder(24) = My.Resources.n25
        BoxHolder(25) = My.Resources.n26
        BoxHolder(26) = My.Resources.n27
        BoxHolder(27) = My.Resources.n28
        BoxHolder(28) = My.Resources.n29
        BoxHolder(29) = My.Resources.n30
        BoxHolder(30) = My.Resources.n31
        BoxHolder(31) = My.Resources.n32
        BoxHolder(32) = My.Resources.n33
        BoxHolder(33) = My.Resources.n34
        BoxHolder(34) = My.Resources.n35
        BoxHolder(35) = My.Resources.n36
        BoxHolder(36) = My.Resources.n37
        BoxHolder(37) = My.Resources.n38
        BoxHolder(38) = My.Resources.n39
        BoxHolder(39) = My.Resources.n40
        BoxHolder(40) = My.Resources.n41
        BoxHolder(41) = My.Resources.n42
        BoxHolder(42) = My.Resources.n43
        BoxHolder(43) = My.Resources.n44
        BoxHolder(44) = My.Resources.n45
        BoxHolder(45) = My.Resources.n46
        BoxHolder(46) = My.Resources.n47
        BoxHolder(47) = My.Resources.n48
        BoxHolder(48) = My.Resources.n49
        BoxHolder(49) = My.Resources.n50
        BoxHolder(50) = My.Resources.n51
        BoxHolder(51) = My.Resources.n52
        BoxHolder(52) = My.Resources.n53
        BoxHolder(53) = My.Resources.n54
        BoxHolder(54) = My.Resources.n55
        BoxHolder(55) = My.Resources.n56
        BoxHolder(56) = My.Resources.n57
        BoxHolder(57) = My.Resources.n58
        BoxHolder(58) = My.Resources.n59
        BoxHolder(59) = My.Resources.n60
        BoxHolder(60) = My.Resources.n61
        BoxHolder(61) = My.Resources.n62
        BoxHolder(62) = My.Resources.n63
        BoxHolder(63) = My.Resources.n64
        BoxHolder(64) = My.Resources.n65
        BoxHolder(65) = My.Resources.n66
        BoxHolder(66) = My.Resources.n67
        BoxHolder(67) = My.Resources.n68
        BoxHolder(68) = My.Resources.n69
        BoxHolder(69) = My.Resources.n70
        BoxHolder(70) = My.Resources.n71
        BoxHolder(71) = My.Resources.n72
        BoxHolder(72) = My.Resources.n73
        BoxHolder(73) = My.Resources.n74
        BoxHolder(74) = My.Resources.n75
        BoxHolder(75) = My.Resources.n76
        BoxHolder(76) = My.Resources.n77
        BoxHolder(77) = My.Resources.n78
        BoxHolder(78) = My.Resources.n79
        BoxHolder(79) = My.Resources.n80


        ' MarkedLetters and HitLetters are indexed 0 to 19 in resource order A to T, the same
        ' zero-based board index that LightTopRow uses.
        MarkedLetters(0) = My.Resources.MarkedA
        MarkedLetters(1) = My.Resources.MarkedB
        MarkedLetters(2) = My.Resources.MarkedC
        MarkedLetters(3) = My.Resources.MarkedD
        MarkedLetters(4) = My.Resources.MarkedE
        MarkedLetters(5) = My.Resources.MarkedF
        MarkedLetters(6) = My.Resources.MarkedG
        MarkedLetters(7) = My.Resources.MarkedH
        MarkedLetters(8) = My.Resources.MarkedI
        MarkedLetters(9) = My.Resources.MarkedJ
        MarkedLetters(10) = My.Resources.MarkedK
        MarkedLetters(11) = My.Resources.MarkedL
        MarkedLetters(12) = My.Resources.MarkedM
        MarkedLetters(13) = My.Resources.MarkedN
        MarkedLetters(14) = My.Resources.MarkedO
        MarkedLetters(15) = My.Resources.MarkedP
        MarkedLetters(16) = My.Resources.MarkedQ
        MarkedLetters(17) = My.Resources.MarkedR
        MarkedLetters(18) = My.Resources.MarkedS
        MarkedLetters(19) = My.Resources.MarkedT


        HitLetters(0) = My.Resources.HitA
        HitLetters(1) = My.Resources.HitB
        HitLetters(2) = My.Resources.HitC
        HitLetters(3) = My.Resources.HitD
        HitLetters(4) = My.Resources.HitE
        HitLetters(5) = My.Resources.HitF
        HitLetters(6) = My.Resources.HitG
        HitLetters(7) = My.Resources.HitH
        HitLetters(8) = My.Resources.HitI
        HitLetters(9) = My.Resources.HitJ
        HitLetters(10) = My.Resources.HitK
        HitLetters(11) = My.Resources.HitL
        HitLetters(12) = My.Resources.HitM
        HitLetters(13) = My.Resources.HitN
        HitLetters(14) = My.Resources.HitO
        HitLetters(15) = My.Resources.HitP
        HitLetters(16) = My.Resources.HitQ
        HitLetters(17) = My.Resources.HitR
        HitLetters(18) = My.Resources.HitS
        HitLetters(19) = My.Resources.HitT

        Check = My.Resources.marked
        MultiCheck = My.Resources.MarkedMulti
        MultiHit = My.Resources.MarkedMultilit

        JackPotImage = My.Resources.jackpotgif1

    End Sub


    ''' <summary>
    ''' Places each fixed control at absolute pixel bounds and gives the clickable buttons a hand
    ''' cursor; moving a control means editing its SetBounds call here.
    ''' </summary>
    Private Sub SetControlProperties()

        ' Set all buttons , public buttons

        With Start_Button
            .Cursor = Cursors.Hand
            .SetBounds(336, 557, 106, 30)
        End With

        With AutoPlayButton
            .Cursor = Cursors.Hand
            .SetBounds(14, 528, 99, 27)
        End With

        With BetOneButton
            .Cursor = Cursors.Hand
            .SetBounds(162, 552, 63, 45)
        End With

        With PlayMaxButton
            .Cursor = Cursors.Hand
            .SetBounds(227, 557, 106, 30)
        End With

        With OptionsButton
            .Cursor = Cursors.Hand
            .SetBounds(122, 528, 99, 27)
        End With

        With CashOutButton
            .Cursor = Cursors.Hand
            .SetBounds(12, 554, 75, 39)
        End With

        With MarkCardsButton
            .Cursor = Cursors.Hand
            .SetBounds(88, 553, 75, 39)
        End With

        ' The 20 TopSet indicators form one row at y = 12, each 34 pixels square and about 39
        ' pixels apart from x = 12; TopSet n stands for zero-based board n - 1 in LightTopRow.
        With TopSet1
            .SetBounds(12, 12, 34, 34)
        End With

        With TopSet2
            .SetBounds(51, 12, 34, 34)
        End With

        With TopSet3
            .SetBounds(90, 12, 34, 34)
        End With

        With TopSet4
            .SetBounds(129, 12, 34, 34)
        End With

        With TopSet5
            .SetBounds(168, 12, 34, 34)
        End With

        With TopSet6
            .SetBounds(207, 12, 34, 34)
        End With

        With TopSet7
            .SetBounds(246, 12, 34, 34)
        End With

        With TopSet8
            .SetBounds(285, 12, 34, 34)
        End With

        With TopSet9
            .SetBounds(324, 12, 34, 34)
        End With

        With TopSet10
            .SetBounds(362, 12, 34, 34)
        End With

        With TopSet11
            .SetBounds(401, 12, 34, 34)
        End With

        With TopSet12
            .SetBounds(441, 12, 34, 34)
        End With

        With TopSet13
            .SetBounds(480, 12, 34, 34)
        End With

        With TopSet14
            .SetBounds(519, 12, 34, 34)
        End With

        With TopSet15
            .SetBounds(558, 12, 34, 34)
        End With

        With TopSet16
            .SetBounds(597, 12, 34, 34)
        End With

        With TopSet17
            .SetBounds(636, 12, 34, 34)
        End With

        With TopSet18
            .SetBounds(675, 12, 34, 34)
        End With

        With TopSet19
            .SetBounds(714, 12, 34, 34)
        End With

        With TopSet20
            .SetBounds(753, 12, 34, 34)
        End With

        ' These tooltips are switched on or off as a group through ToolTips.Active in
        ' InitiateValues.
        ToolTips.SetToolTip(GameSpeedBar, "Set Draw Speed")
        ToolTips.SetToolTip(CashOutButton, "Exit Game and Save Info")
        ToolTips.SetToolTip(MarkCardsButton, "Mark Cards A-T")


        'When marking the board
        With ClearAllCardsButton
            ' The five card-marking buttons sit side by side at y = 305, each 113 wide, starting
            ' at x = 29 and stepping about 112 pixels.
            .SetBounds(29, 305, 113, 24)
            .Cursor = Cursors.Hand
        End With

        With ClearThisCardButton
            .SetBounds(141, 305, 113, 24)
            .Cursor = Cursors.Hand
        End With

        With RandomThisCardButton
            .SetBounds(254, 305, 113, 24)
            .Cursor = Cursors.Hand
        End With

        With RandomAllCardsButton
            .SetBounds(367, 305, 113, 24)
            .Cursor = Cursors.Hand
        End With

        With MarkAllSameButton
            .SetBounds(479, 305, 113, 24)
            .Cursor = Cursors.Hand
        End With

        With AutoPlayBack
            .SetBounds(603, 470, 195, 120)
        End With

    End Sub

    ''' <summary>
    ''' Sets defaults, restores saved state and brings the form to its idle state. Order matters:
    ''' defaults come first so that ReadFile can overwrite them, and the display and button updates
    ''' come last so that they show the loaded values.
    ''' </summary>
    Private Sub InitiateValues()


        ' dPay(m - 1, h - 1) is the payout multiple for a board with m marked spots and h hits,
        ' which CheckForWin multiplies by that board's bet. A zero entry means no win. In each row
        ' only columns up to the row index are non-zero, so hits above marks pay nothing, and row
        ' 0 is all zero.
        dPay(0, 0) = 0
        dPay(0, 1) = 0
        dPay(0, 2) = 0
        dPay(0, 3) = 0
        dPay(0, 4) = 0
        dPay(0, 5) = 0
        dPay(0, 6) = 0
        dPay(0, 7) = 0
        dPay(0, 8) = 0
        dPay(0, 9) = 0

        dPay(1, 0) = 0
        dPay(1, 1) = 12
        dPay(1, 2) = 0
        dPay(1, 3) = 0
        dPay(1, 4) = 0
        dPay(1, 5) = 0
        dPay(1, 6) = 0
        dPay(1, 7) = 0
        dPay(1, 8) = 0
        dPay(1, 9) = 0

        dPay(2, 0) = 0
        dPay(2, 1) = 2
        dPay(2, 2) = 43
        dPay(2, 3) = 0
        dPay(2, 4) = 0
        dPay(2, 5) = 0
        dPay(2, 6) = 0
        dPay(2, 7) = 0
        dPay(2, 8) = 0
        dPay(2, 9) = 0

        dPay(3, 0) = 0
        dPay(3, 1) = 2
        dPay(3, 2) = 3
        dPay(3, 3) = 100
        dPay(3, 4) = 0
        dPay(3, 5) = 0
        dPay(3, 6) = 0
        dPay(3, 7) = 0
        dPay(3, 8) = 0
        dPay(3, 9) = 0

        dPay(4, 0) = 0
        dPay(4, 1) = 0
        dPay(4, 2) = 3
        dPay(4, 3) = 12
        dPay(4, 4) = 800
        dPay(4, 5) = 0
        dPay(4, 6) = 0
        dPay(4, 7) = 0
        dPay(4, 8) = 0
        dPay(4, 9) = 0

        dPay(5, 0) = 0
        dPay(5, 1) = 0
        dPay(5, 2) = 3
        dPay(5, 3) = 4
        dPay(5, 4) = 95
        dPay(5, 5) = 1500
        dPay(5, 6) = 0
        dPay(5, 7) = 0
        dPay(5, 8) = 0
        dPay(5, 9) = 0

        dPay(6, 0) = 0
        dPay(6, 1) = 0
        dPay(6, 2) = 1
        dPay(6, 3) = 2
        dPay(6, 4) = 25
        dPay(6, 5) = 349
        dPay(6, 6) = 7560
        dPay(6, 7) = 0
        dPay(6, 8) = 0
        dPay(6, 9) = 0

        dPay(7, 0) = 0
        dPay(7, 1) = 0
        dPay(7, 2) = 0
        dPay(7, 3) = 1
        dPay(7, 4) = 12
        dPay(7, 5) = 112
        dPay(7, 6) = 1500
        dPay(7, 7) = 8000
        dPay(7, 8) = 0
        dPay(7, 9) = 0

        dPay(8, 0) = 0
        dPay(8, 1) = 0
        dPay(8, 2) = 0
        dPay(8, 3) = 1
        dPay(8, 4) = 6
        dPay(8, 5) = 54
        dPay(8, 6) = 349
        dPay(8, 7) = 4700
        dPay(8, 8) = 9000
        dPay(8, 9) = 0

        dPay(9, 0) = 0
        dPay(9, 1) = 0
        dPay(9, 2) = 0
        dPay(9, 3) = 0
        dPay(9, 4) = 5
        dPay(9, 5) = 28
        dPay(9, 6) = 140
        dPay(9, 7) = 1000
        dPay(9, 8) = 4700
        ' dPay(9, 9) is the largest multiple, and because CheckForWin clamps both counts at 10,
        ' any count above 10 reads row or column 9.
        dPay(9, 9) = 10000

        ' Spot images are 51 wide by 42 high, copied into rBoxLocation below, which fits inside
        ' the 56-pixel column step set in PopulateCoor.
        BoxCoor.H = 42
        BoxCoor.W = 51

        ' bToolTips defaults to True and changes only if the saved file holds it, as it is the
        ' last field ReadFile reads.
        bToolTips = True

        ' rBackRedraw copies BackCoor as it stands at this point; BackCoor is not assigned in this
        ' method.
        rBackRedraw.Width = BackCoor.W
        rBackRedraw.Height = BackCoor.H
        rBackRedraw.X = BackCoor.X
        rBackRedraw.Y = BackCoor.Y

        rBoxLocation.Width = BoxCoor.W
        rBoxLocation.Height = BoxCoor.H

        rJackPotImageBox.Width = 341
        rJackPotImageBox.Height = 78

        ' Playing Credits
        dCredits = 5000

        iDrawAmount = 19
        iMaxBet = 9

        iMaxMarked = 9

        iAmountBet = 0
        iTotalBet = 0

        ' Clearing the 20 per-board bets before ReadFile means a missing or short file leaves
        ' every board with no bet.
        Array.Clear(iAmountBetPerBoard, 0, 20)

        ' ReadFile leaves every value above untouched when the file cannot be opened, and keeps
        ' whatever it read before the end of a short file.
        ReadFile()

        ' When bNewGame is False, speed and credits are reset to 200 and 5000 whatever was loaded;
        ' when True, the loaded speed and credits are shown unchanged.
        If Not bNewGame Then


            lGameSpeed = 200
            GameSpeedBar.Value = lGameSpeed
            'Set the Credit count to 5000
            dCredits = 5000
            CenterStatusLabel.Text = "Click Mark Cards.  Mark at least 1 card, and place a bet!"
            ' This pattern groups thousands with commas and always shows at least one digit, so
            ' 5000 displays as 5,000 and 0 as 0.
            CreditsLabel.Text = Format(dCredits, "###,###,###,###,##0")
            AmountBetLabel.Text = iAmountBet
        Else

            GameSpeedBar.Value = lGameSpeed
            CenterStatusLabel.Text = "Press Mark Numbers and Then Bet"
            AmountWonLabel.Text = ""
            CreditsLabel.Text = Format(dCredits, "###,###,###,###,##0")
            AmountBetLabel.Text = iAmountBet


        End If

        ' The one flag drives the tooltips on this form and on FrmOptions and frmAutoPlay, so
        ' those forms' ToolTip1 objects are set here too.
        If bToolTips = True Then

            FrmOptions.ToolTip1.Active = True
            ToolTips.Active = True
            frmAutoPlay.ToolTip1.Active = True
        Else
            FrmOptions.ToolTip1.Active = False
            ToolTips.Active = False
            frmAutoPlay.ToolTip1.Active = False
        End If
        ' RunSeeding receives SeedSwitch as loaded from the file, or its earlier value if the file
        ' did not supply it.
        If SeedSwitch = True Then
            RunSeeding(True)
        Else
            RunSeeding(False)
        End If


        ' These run after loading, so the board, buttons and card indicators start disabled and
        ' reflect the restored state, with EnablePlayButtons setting up the play buttons last.
        UpdateDisplays()
        ClearBoard()
        EnableButtons(False)
        EnableTopSet(False)
        EnableMiddleButtons(False)
        EnablePlayButtons()

    End Sub
    ''' <summary>
    ''' Saves game state to Data.dat in the current user's application-data folder. Each field is
    ''' written in a fixed order that ReadFile reads back one for one, so adding, removing or
    ''' reordering a field here needs the same change there.
    ''' </summary>
    Public Sub writefile()
        Dim F As Integer
        Dim I As Integer
        Dim ValueStr As String
        ValueStr = Path.Combine(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData, _
"Data.dat")

        ' FileMode.Create makes a new file or truncates an existing one, so each save fully
        ' replaces the previous state.
        Dim fs As New FileStream(ValueStr, FileMode.Create)
        Dim w As New BinaryWriter(fs)
        With GameInfo
            w.Write(dCredits)
            w.Write(bNewGame)
            w.Write(bGameIsRegistered)
            ' Fields such as the speed, bets and counts are widened with CDbl so that each takes
            ' eight bytes and can be read back with ReadDouble.
            w.Write(CDbl(lGameSpeed))
            w.Write(dOverallCreditsWon)
            w.Write(dOverallCreditsLost)
            w.Write(dOverallCardsDealt)
            w.Write(bSoundEnabled)
            w.Write(SeedSwitch)

            ' Each board block is 80 spot flags followed by that board's bet and marked count as
            ' Doubles. At one byte per Boolean this is 80 + 16 = 96 bytes per board, or 1,920
            ' bytes for all 20.
            For F = 0 To 19
                For I = 0 To 79
                    w.Write(bSpotsMarked(F, I))
                Next
                w.Write(CDbl(iAmountBetPerBoard(F)))
                w.Write(CDbl(iMarked(F)))
            Next
            w.Write(CDbl(iAmountBet))

            ' iMultiMarked holds one value per spot index 0 to 79 and is stored after all board
            ' blocks and the total bet.
            For I = 0 To 79
                w.Write(CDbl(iMultiMarked(I)))
            Next
            w.Write(CDbl(iActiveBoards))
            w.Write(bToolTips)
            ' Closing the writer flushes its buffered bytes to the file before the stream is
            ' closed.
            w.Close()
            fs.Close()
        End With

    End Sub
    ''' <summary>
    ''' Restores the state that writefile wrote, field for field in the same order. If the file
    ''' cannot be opened, for example on a first run when it does not exist, the method returns and
    ''' every field keeps its current value.
    ''' </summary>
    Public Sub ReadFile()
        Dim F As Integer
        Dim I As Integer
        Dim ValueStr As String
        ValueStr = Path.Combine(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData, _
"Data.dat")


        Dim fs As FileStream

        Try
            ' Any failure to open, not only a missing file, is treated as having no saved state.
            fs = New FileStream(ValueStr, FileMode.Open)
        Catch ex As Exception
            Exit Sub
        End Try

        Dim r As New BinaryReader(fs)

        Try
            ' Each ReadDouble or ReadBoolean must match the type and position that writefile used
            ' for that field; one mismatch shifts every later field.
            dCredits = r.ReadDouble
            bNewGame = r.ReadBoolean
            bGameIsRegistered = r.ReadBoolean
            lGameSpeed = r.ReadDouble
            dOverallCreditsWon = r.ReadDouble
            dOverallCreditsLost = r.ReadDouble
            dOverallCardsDealt = r.ReadDouble
            bSoundEnabled = r.ReadBoolean
            SeedSwitch = r.ReadBoolean

            ' Reading the boards in the same nested order as writefile keeps each block aligned:
            ' board F's 80 flags, then its bet, then its marked count.
            For F = 0 To 19
                For I = 0 To 79
                    bSpotsMarked(F, I) = r.ReadBoolean
                Next
                iAmountBetPerBoard(F) = r.ReadDouble
                iMarked(F) = r.ReadDouble
            Next
            iAmountBet = r.ReadDouble
            For I = 0 To 79
                iMultiMarked(I) = r.ReadDouble
            Next
            iActiveBoards = r.ReadDouble
            bToolTips = r.ReadBoolean
        Catch ex As EndOfStreamException
            ' A shorter file, damaged or of an older layout, keeps the values read so far and the
            ' defaults for the rest.
        Finally
            ' Finally closes the reader and the stream after a full read, after an end-of-stream
            ' stop, and before any other read error leaves the method.
            r.Close()
            fs.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Marks board BoardX as won by lighting its top-row indicator, using the zero-based board
    ''' index that LightTopRow expects.
    ''' </summary>
    Private Sub ChangeToWin(ByVal BoardX As Integer)
        LightTopRow(BoardX)
    End Sub

    ''' <summary>
    ''' Switches the indicator for zero-based board Board to its lit image and makes it visible and
    ''' clickable. Board 0 maps to TopSet1 and board 19 to TopSet20; any other value matches no case
    ''' and changes nothing.
    ''' </summary>
    Private Sub LightTopRow(ByVal Board As Integer)
        Select Case Board + 1
            Case 1
                TopSet1.Image = My.Resources.TopaNormallit
                TopSet1.Visible = True
                TopSet1.Enabled = True
            Case 2
                TopSet2.Image = My.Resources.TopbNormalllit
                TopSet2.Visible = True
                TopSet2.Enabled = True
            Case 3
                TopSet3.Image = My.Resources.TopcNormalllit
                TopSet3.Visible = True
                TopSet3.Enabled = True
            Case 4
                TopSet4.Image = My.Resources.TopdNormallitl
                TopSet4.Visible = True
                TopSet4.Enabled = True
            Case 5
                TopSet5.Image = My.Resources.TopeNormallitl
                TopSet5.Visible = True
                TopSet5.Enabled = True
            Case 6
                TopSet6.Image = My.Resources.TopfNormallitl
                TopSet6.Visible = True
                TopSet6.Enabled = True
            Case 7
                TopSet7.Image = My.Resources.TopgNormallitl
                TopSet7.Visible = True
                TopSet7.Enabled = True
            Case 8
                TopSet8.Image = My.Resources.TophNormalllit
                TopSet8.Visible = True
                TopSet8.Enabled = True

            Case 9
                TopSet9.Image = My.Resources.TopiNormalllit
                TopSet9.Visible = True
                TopSet9.Enabled = True
            Case 10
                TopSet10.Image = My.Resources.TopjNormalllit
                TopSet10.Visible = True
                TopSet10.Enabled = True
            Case 11
                TopSet11.Image = My.Resources.TopkNormallit
                TopSet11.Visible = True
                TopSet11.Enabled = True
            Case 12
                TopSet12.Image = My.Resources.ToplNormal_lit
                TopSet12.Visible = True
                TopSet12.Enabled = True
            Case 13
                TopSet13.Image = My.Resources.TopmNormalllit
                TopSet13.Visible = True
                TopSet13.Enabled = True
            Case 14
                TopSet14.Image = My.Resources.TopnNormalllit
                TopSet14.Visible = True
                TopSet14.Enabled = True
            Case 15
                TopSet15.Image = My.Resources.TopONormallitl
                TopSet15.Visible = True
                TopSet15.Enabled = True
            Case 16
                TopSet16.Image = My.Resources.ToppNormalllit
                TopSet16.Visible = True
                TopSet16.Enabled = True
            Case 17
                TopSet17.Image = My.Resources.TopqNormalllit
                TopSet17.Visible = True
                TopSet17.Enabled = True
            Case 18
                TopSet18.Image = My.Resources.ToprNormalllit
                TopSet18.Visible = True
                TopSet18.Enabled = True
            Case 19
                TopSet19.Image = My.Resources.TopsNormalllit
                TopSet19.Visible = True
                TopSet19.Enabled = True
            Case 20
                TopSet20.Image = My.Resources.ToptNormallit
                TopSet20.Visible = True
                TopSet20.Enabled = True
        End Select
    End Sub


    ''' <summary>
    ''' Decides whether board BoardX pays for NofHits hits and, if so, passes the won amount to
    ''' SetPayOutAmount. The board's marked count and NofHits are each reduced by one to index dPay,
    ''' so both need to be at least 1.
    ''' </summary>
    Private Function CheckForWin(ByVal BoardX As Integer, ByVal NofHits As Integer) As Boolean
        'Finds if the player won
        Dim bDidTheyWin As Boolean

        Dim iSystemMarked As Integer
        Dim iSystemHits As Integer

        iSystemMarked = iMarked(BoardX)
        iSystemHits = NofHits
        ' Counts above 10 are clamped to 10 to stay within dPay's 10 rows and 10 columns.
        If iMarked(BoardX) > 10 Then iSystemMarked = 10
        If NofHits > 10 Then iSystemHits = 10


        ' For example, 5 marked with 4 hits reads dPay(4, 3) = 12, so a bet of 3 on that board
        ' pays 36. With 5 marked and 1 hit, dPay(4, 0) = 0 and the board does not win.
        If dPay(iSystemMarked - 1, iSystemHits - 1) > 0 Then
            SetPayOutAmount(BoardX, iAmountBetPerBoard(BoardX) * dPay(iSystemMarked - 1, iSystemHits - 1))

            bDidTheyWin = True
        Else
            bDidTheyWin = False
        End If


        ' Returns True only when a non-zero multiple was found, which is also the only case in
        ' which SetPayOutAmount was called.
        CheckForWin = bDidTheyWin
    End Function

End Class

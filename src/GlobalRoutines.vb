''' <summary>
''' Holds the program's shared game state in module-level globals: credits, running win and loss
''' totals, pay tables with matching temporary copies, per-spot statistics and the 80-entry draw
''' array. delay pauses while still pumping window messages. RunSeeding starts PerpetualSeeding on a
''' background thread, which keeps reseeding the random generator until SeedSwitch is cleared.
''' GenerateNumbers shuffles the values 0 to 79 into iDrawNumbers, so each value appears exactly
''' once.
''' </summary>
Module GlobalRoutines
    Public Declare Function GetTickCount Lib "kernel32" () As UInteger
    Public bByPassUnload As Boolean
    Public bToolTips As Boolean
    Public bFastMode As Boolean
    Public bAutoPlayMode As Boolean
    Public bSoundEnabled As Boolean
    Public bPayNow As Boolean
    Public iDrawNumbers(79) As Integer
    Public dDrawnNumbers(79) As Double
    ''' <summary>
    ''' Busy-waits z milliseconds by polling the tick count and calling DoEvents on each pass, so
    ''' the UI keeps responding; a zero or negative z still runs the loop once.
    ''' </summary>
    Sub delay(ByVal z As Long)
        Dim y As Long
        Dim now As Long
        ' The deadline is fixed once, so if the tick count is 1000 and z is 500, the loop exits
        ' when the count reaches 1500.
        y = GetTickCount() + z
        Do
            My.Application.DoEvents()
            now = GetTickCount()
        Loop Until now >= y
    End Sub
    ''' <summary>
    ''' Array fields declared without bounds are Nothing until the code sizes them with ReDim, so
    ''' each one must be allocated before it is indexed.
    ''' </summary>
    Structure GameInfoT
        Dim dcredits As Double
        Dim bSpotsMarked(,) As Boolean
        Dim bNewGame As Boolean
        Dim lGameSpeed As Long
        Dim dOverallCreditsWon As Double
        Dim dOverallCreditsLost As Double
        Dim dOverallCardsDealt As Double
        Dim bGameIsRegistered As Boolean
        Dim bSeedSwitch As Boolean
        Dim iTotalHits As Integer
        Dim dTotalLifeHits() As Double
        Dim iAmountBet As Integer
        Dim bSoundenabled As Boolean
        Dim iMultiMarked() As Integer
        Dim iTotalSpotsHit() As Integer
        Dim iTotalBet As Integer
        Dim iTotalMarked() As Integer
        Dim iMarked() As Integer
        Dim bSpotsHit(,) As Boolean
        Dim iAmountBetPerBoard() As Integer
        Dim dAmountWonPerBoard() As Double
        Dim iMarkedTotal() As Integer
        Dim bMarkingCards As Boolean
        Dim bStopAuto As Boolean
        Dim iActiveBoards As Integer
        Dim bToolTips As Boolean
    End Structure
    Public GameInfo As GameInfoT
    Public dPay(9, 9) As Double
    Public dTempPay(9, 9) As Double
    Public dPKPay(9, 9) As Double
    Public dTempPKPay(9, 9) As Double
    Public dWayPay(9, 9) As Double
    Public dTempWAYPay(9, 9) As Double
    Public dTBPay(10) As Double
    Public dTempTBPay(10) As Double
    Public dCreditsLostPerSpotWAY(7) As Double
    Public dCreditsWonPerSpotWAY(7) As Double
    Public dCreditsLostPerSpot4K(3, 8) As Double
    Public dCreditsWonPerSpot4K(3, 8) As Double
    Public dCreditsLostPerSpotPK(8) As Double
    Public dCreditsWonPerSpotPK(8) As Double
    Public dCreditsLostPerSpot(8) As Double
    Public dCreditsWonPerSpot(8) As Double
    Public dCredits As Double
    Public bGameRunning As Boolean
    Public dOverallCreditsWon As Double
    Public dOverallCreditsLost As Double
    Public dOverallCardsDealt As Double
    Public dVKTotalCreditsWon As Double
    Public dVKTotalCreditsLost As Double
    Public dVKTotalCardsDealt As Double
    Public dTotalCreditsWon As Double
    Public dTotalCreditsLost As Double
    Public dTotalCardsDealt As Double
    Public d4KTotalCreditsWon As Double
    Public d4KTotalCreditsLost As Double
    Public d4KTotalCardsDealt As Double
    Public bNewGame As Boolean
    Public bTempNPayActive As Boolean
    Public bTempWayPayActive As Boolean
    Public iSpotHolder As Integer
    Public bAutoCancel As Boolean
    Public iAutoTotalBet As Integer
    Public bQuickPickMode As Boolean
    Public dEGPay(20) As Double
    Public dTempEGPay(20) As Double
    Public bGameIsRegistered As Boolean
    Public dNumberOfPlays As Double
    Public dAutoAmount As Double
    Public lTempGameSpeed As Long
    Public lGameSpeed As Long
    Public dStartingCredits As Double
    Public dEndingCredits As Double
    Public bTempSoundEnabled As Boolean
    Public bBypassSaveGame As Boolean
    Public iTempGameSpeed As Long

    Public ThisMoment As System.DateTime
    Public SeedSwitch As Boolean

    Public Delegate Sub TaskDelegate() 'Declaration of Delegate

    ''' <summary>
    ''' Stores the switch before starting the loop, because the loop checks SeedSwitch first and a
    ''' False value makes it exit immediately.
    ''' </summary>
    Public Sub RunSeeding(ByVal Switch As Boolean)
        SeedSwitch = Switch
        Dim DelegateInstance As TaskDelegate = New TaskDelegate(AddressOf PerpetualSeeding)
        ' BeginInvoke runs PerpetualSeeding on a thread-pool thread, so this call returns at once
        ' without waiting for the loop.
        DelegateInstance.BeginInvoke(Nothing, Nothing)
    End Sub
    Public Sub PerpetualSeeding()
        Dim x As Double
        ' Runs until other code sets SeedSwitch to False, reseeding with a counter that cycles 1
        ' to 9999 after its first value of 0.
        Do While SeedSwitch = True
            Randomize(x)
            Application.DoEvents()
            x = x + 1
            If x > 9999 Then
                x = 1
            End If
            Application.DoEvents()
        Loop
    End Sub
    Public Sub GenerateNumbers()
        Dim x As Integer
        Dim i As Integer
        Dim j As Integer
        Dim iNumbers(79) As Integer
        For j = 0 To 79
            iNumbers(j) = j
        Next j
        ' Reseeds from the system timer, so the draw does not depend on where the background
        ' seeding loop happens to be.
        Randomize()
        For i = 79 To 0 Step -1
            ' Picks an index from 0 to i among the values not yet drawn; for example, if i is 79
            ' and Rnd returns 0.5, x is 40.
            x = Int((i + 1) * Rnd())
            iDrawNumbers(79 - i) = iNumbers(x)
            ' Moves the last undrawn value into the slot just taken, so it stays in the pool; in
            ' the example, slot 40 now holds 79.
            iNumbers(x) = iNumbers(i)
        Next i
    End Sub
End Module

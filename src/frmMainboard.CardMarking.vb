' Card-marking handlers for a 20-board, 80-spot grid, plus two jackpot slide animations. Each
' marking handler raises bAutoMarking, bMarkingNumbers and bMarkingCards and disables buttons
' before it drives the boards. It then selects a board through iBoardnumber and Markboard, and
' calls MarkSpot once per spot. All marking state lives in shared arrays indexed by board, such as
' iMarked and bSpotsMarked. The two board-wide handlers finish on board 0 with the middle and play
' buttons re-enabled.
Option Explicit On

Imports System.Threading
Imports System.Threading.Thread


Imports System.Math
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D

Partial Public Class frmMainboard
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Image drawn by both jackpot animations.
    ''' </summary>
    Private JackPotImage As Object

#Region "Card Marking Code"

    Private Sub MarkAllSameButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MarkAllSameButton.Click

        Dim i, iNum_marks As Integer
        ' Snapshot of the current board's marked spots, copied onto every board once the originals
        ' are cleared.
        Dim bNewMarker(79) As Boolean

        bAutoMarking = True
        EnableButtons(False)
        EnableMiddleButtons(False)
        bMarkingNumbers = True
        bMarkingCards = True

        ' Rejects fewer than two marks on the current board, and also rejects the case where no
        ' boards are active.
        If iActiveBoards < 1 OrElse iMarked(iBoardnumber) < 2 Then
            MsgBox("Please Mark 2-10 Numbers Before Selecting This Function", , "Auto Mark Whoa!")
        Else

            iNum_marks = 0
            For i = 0 To 79
                If bSpotsMarked(iBoardnumber, i) Then
                    bNewMarker(i) = True
                    iNum_marks = iNum_marks + 1
                End If
            Next i


            ' Calls MarkSpot on each spot already marked on every board that has marks, before the
            ' arrays are cleared.
            For i = 0 To 19

                If iMarked(i) > 0 Then

                    iBoardnumber = i
                    Markboard()
                    delay(45)
                    For x = 0 To 79
                        If bSpotsMarked(i, x) Then
                            MarkSpot(x)
                            delay(35)
                        End If
                    Next x
                End If
            Next i

            Array.Clear(iTotalMarked, 0, 19)
            Array.Clear(iMarked, 0, 19)
            Array.Clear(bSpotsMarked, 0, 79)


            ' Applies the snapshot to all 20 boards. For example, spots 3 and 17 marked on board 5
            ' end up on boards 0 through 19.
            For i = 0 To 19
                delay(50)
                iBoardnumber = i
                Markboard()
                delay(5)
                For x = 0 To 79
                    If bNewMarker(x) = True Then MarkSpot(x)
                    delay(5)
                Next x
            Next i
        End If

        ' Reached on both the error and success paths, so the flags and the board selection are
        ' always reset.
        bAutoMarking = False
        iBoardnumber = 0
        Markboard()

        EnableMiddleButtons(True)
        EnablePlayButtons()

    End Sub
    Private Sub RandomAllCardsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RandomAllCardsButton.Click

        Dim i As Integer
        Dim x As Integer

        bAutoMarking = True
        EnableButtons(False)
        EnableMiddleButtons(False)
        bMarkingNumbers = True
        bMarkingCards = True

        ' Needs at least ten maximum bets. For example, with iMaxBet 5 this requires 50 credits.
        If dCredits < 10 * iMaxBet Then
            MsgBox("You Do Not Have Enough Credits To Mark All Cards")
            ' Jumps to the shared cleanup, so the buttons are restored even when nothing is
            ' marked.
            GoTo MarkingDone
        End If

        For i = 0 To 19

            If iMarked(i) > 0 Then
                iBoardnumber = i
                Markboard()
                delay(10)

                For x = 0 To 79
                    If bSpotsMarked(i, x) Then
                        MarkSpot(x)
                        delay(5)
                    End If
                Next x
            End If

            ' Seed is the whole-day part of the current date plus the seconds since midnight.
            Randomize(Int(Now.ToOADate) + DateAndTime.Timer)
            ' Rnd is in [0,1), so 8*Rnd()+2 is in [2,10), and CInt rounds it to 2 through 10. For
            ' example, 0.95 gives 9.6, which becomes 10.
            Dim iRndNumber As Integer = CInt(8 * Rnd() + 2)
            GenerateNumbers()

            ' Reselects the board because the earlier branch may have skipped Markboard when the
            ' board had no marks.
            iBoardnumber = i
            Markboard()

            ' Marks the first iRndNumber values that GenerateNumbers left in iDrawNumbers.
            For x = 0 To iRndNumber - 1
                MarkSpot(iDrawNumbers(x))
                delay(10)
            Next

        Next

MarkingDone:
        bAutoMarking = False
        iBoardnumber = 0
        Markboard()

        EnableMiddleButtons(True)
        EnablePlayButtons()

    End Sub

    Private Sub RandomThisCardButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RandomThisCardButton.Click

        Dim i As Integer
        Dim x As Integer

        ' Works only on the currently selected board and does not check credits.
        i = iBoardnumber

        If iMarked(i) > 0 Then

            Markboard()
            delay(10)

            For x = 0 To 79
                If bSpotsMarked(i, x) Then
                    MarkSpot(x)
                    delay(5)
                End If
            Next x
        End If

        Randomize(Int(Now.ToOADate) + DateAndTime.Timer)
        Dim iRndNumber As Integer = CInt(8 * Rnd() + 2)
        GenerateNumbers()

        For x = 0 To iRndNumber - 1
            MarkSpot(iDrawNumbers(x))
            delay(10)
        Next

    End Sub

    ''' <summary>
    ''' Slides the image diagonally down and right in 91 one-pixel steps, from (33,117) to
    ''' (123,207).
    ''' </summary>
    Private Sub MoveJackpotUpper()

        Dim xCurrent As Integer
        Dim yCurrent As Integer

        xCurrent = 33
        yCurrent = 117

        rJackPotImageBox.X = xCurrent
        rJackPotImageBox.Y = yCurrent

        ' Draws straight onto the form surface rather than through Paint, so the frames are not
        ' redrawn on a repaint.
        Dim gJackPot As Graphics = Me.CreateGraphics()
        gJackPot.DrawImageUnscaledAndClipped(JackPotImage, rJackPotImageBox)
        For ixPos = 0 To 90
            rJackPotImageBox.X = xCurrent + ixPos
            rJackPotImageBox.Y = yCurrent + ixPos

            gJackPot.DrawImageUnscaledAndClipped(JackPotImage, rJackPotImageBox)
        Next
        gJackPot.Dispose()

    End Sub
    ''' <summary>
    ''' Mirror of MoveJackpotUpper that slides up and right, from (33,435) to (123,345).
    ''' </summary>
    Private Sub MoveJackPotLower()

        Dim xCurrent As Integer
        Dim yCurrent As Integer

        xCurrent = 33
        yCurrent = 435

        rJackPotImageBox.X = xCurrent
        rJackPotImageBox.Y = yCurrent

        Dim gJackPot As Graphics = Me.CreateGraphics()
        gJackPot.DrawImageUnscaledAndClipped(JackPotImage, rJackPotImageBox)

        For ixPos = 0 To 90
            rJackPotImageBox.X = xCurrent + ixPos
            rJackPotImageBox.Y = yCurrent - ixPos

            gJackPot.DrawImageUnscaledAndClipped(JackPotImage, rJackPotImageBox)
        Next
        gJackPot.Dispose()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        bFastMode = True

    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

    End Sub
    ''' <summary>
    ''' No Handles clause, so this runs only if it is wired up elsewhere. The sound path is relative
    ''' to the working directory.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PlaySound("Data\wav_25.wav")
    End Sub

#End Region

#Region "Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)

        ' Components are released only on an explicit dispose. The base dispose sits in Finally so
        ' it runs even if that step throws.
        Try
            If Disposing Then
                If Not components Is Nothing Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(Disposing)
        End Try

    End Sub

    'Required by the Windows Form Designer

#End Region


End Class

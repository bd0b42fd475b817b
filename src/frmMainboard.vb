<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMainboard
    Inherits System.Windows.Forms.Form

#Region " Declarations "

    'Playback Declarations
    Public mobjDevice As Microsoft.DirectX.DirectSound.Device
    ''' <summary>
    ''' A DirectSound Buffer is created against a Device, so mobjDevice has to exist before this
    ''' buffer is built.
    ''' </summary>
    Public mobjSound As Microsoft.DirectX.DirectSound.Buffer
    ''' <summary>
    ''' This AudioVideoPlayback Audio object plays on its own and does not use the DirectSound
    ''' device above.
    ''' </summary>
    Public mobjmidi As Microsoft.DirectX.AudioVideoPlayback.Audio

    'Board number
    Public iBoardnumber As Integer

    'Set up board variables
    Private Xholder(80) As Integer
    Private YHolder(80) As Integer
    Private BoxString(79) As String
    Private iDrawAmount As Integer

    'Holds total # of hits
    Public iTotalHits As Integer

    'Holds total life hit percentage
    Public dTotalLifeHits(79) As Double

    'bet reset prompt
    Private bResetBet As Boolean
    Public iAmountBet As Integer

    'Temp sound enable
    Public bTempSoundenabled As Boolean

    'Sum of the key codes typed for a cheat
    Public iKeyCodeSum As Integer

    'Cheat Reset
    Public bCheatReset As Boolean

    'Enter cheat information
    Public bEnteringCheats As Boolean

    'found random ball
    Public bFoundOne As Boolean

    'random payout diference
    Public iPayDiff As Integer

    'Max spots on board
    Public iMaxMarked As Integer

    ''''Drawing area rectangles
    Private rBackRedraw As Rectangle
    Private rBoxLocation As Rectangle
    'Flash Image Rectangles
    Private rJackPotImageBox As Rectangle

    'Graphic Objects Holder
    Private BoxHolder(79)
    Private Check
    Private HitCheck
    Private MultiCheck
    Private HitSound

    'Arrays to hold marked and hit numbers, red rectangles
    Private MarkedLetters(19)
    Private HitLetters(19)

    'Holder for MultiHit
    Private MultiHit

    'Marking numbers
    Private bAutoMarking As Boolean
    Private bMarkingNumbers As Boolean

    'Holds number of times spot has been hit
    Public iMultiMarked(79) As Integer

    'Total spots hit
    Public iTotalSpotsHit(79) As Integer

    'Total Amount Bet
    Public iTotalBet As Integer
    'Spots marked against total spots marked
    Public bSpotsMarked(19, 79) As Boolean
    'boards total spots marked
    Public iTotalMarked(19) As Integer
    Public iMarked(19) As Integer
    'Was the spot marked a hit
    Public bSpotsHit(19, 79) As Boolean

    ''''ticket to web page variables'''
    'amount bet in round
    Public iAmountBetPerBoard(19) As Integer
    'amount won in round
    Public dAmountWonPerBoard(19) As Double

    'Total number of times a number has been marked for auto play
    Public iMarkedTotal(79) As Integer

    'Marking cards/disable special effects
    Public bMarkingCards As Boolean

    'Stop auto play
    Public bStopAuto As Boolean

    'active boards
    Public iActiveBoards As Integer
    Private bEnableBoard(19) As Boolean

    'Max Bet
    Public iMaxBet As Integer

    ' structure to hold the coordinates of the mouse's last click (on the board).
    Private BoxCoor As Coor

#End Region

    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

End Class

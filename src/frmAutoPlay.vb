Public Class frmAutoPlay

    Private AutoPlayCredits As Double 'Used To Conceal Player Balance From Main Form
    Private dMaxAutoPlays As Double 'Computed From AutoPlayCredits Divided By Game Bet
    Private MinAutoPlays As Double

    Dim iLowValue As Double 'Holds LowValue Of Track Bar For Computations
    Dim iHighValue As Double 'Holds HighValue Of Track Bar For Computations
    Dim iSLDValue As Double 'Holds Orginal Value Of Track Bar For Computations
    Dim iStickValue As Integer 'Holds Temp Track Bar Value

    Dim iMx As Integer 'Holds Real Time Value Of Mouse Down X Position
    Dim sTempX As Integer 'Holds Temp Value Of Mouse X Position
    Dim iMy As Integer 'Holds Real Time Value Of Mouse Down Y Position

    Dim bSTOPTop As Boolean
    Dim bSTOPBot As Boolean
    Dim bSTOPStk As Boolean 'Flags Mouse Stick

    'Runs When AutoSlider is Moved

Private Sub AutoSlider_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles AutoSlider.Scroll


    ' The clamps keep the count between 1 and dMaxAutoPlays.
    dNumberOfPlays = AutoSlider.Value 'Get Trackbar Value
    If dNumberOfPlays > dMaxAutoPlays Then
        dNumberOfPlays = dMaxAutoPlays
    End If
    If dNumberOfPlays < 1 Then
        dNumberOfPlays = 1
    End If
    AmountOfAutoPlayLabel.Text = Format(dNumberOfPlays, "###,###,##0")

End Sub

    'Called by frmMainboard
Public Sub RefreshAutoPlay(ByVal ACredits As Double, ByVal ATotalBet As Integer)
    AutoPlayCredits = ACredits
    iAutoTotalBet = ATotalBet 'Transfer Total Bet To AutoPlay

    AutoCreditsLabel.Text = Format(ACredits, "###,###,###,##0") 'Put Player Credit On Form


    ' A zero bet makes this Infinity, which the 500000 cap below turns into 500000.
    dMaxAutoPlays = ACredits / iAutoTotalBet 'Calculate AutoPlay Number

    ' Math.Round rounds halves to even, so 14.5 becomes 14. Example: 1000 credits at a bet of 70
    ' gives 14.29, rounded 14, less one is 13.
    dMaxAutoPlays = Math.Round(dMaxAutoPlays, 0)
    'Dont Let AutoPlay Go Greater Than 500000
    dMaxAutoPlays -= 1
    If dMaxAutoPlays > 500000 Then
        dMaxAutoPlays = 500000
    End If

    ' This keeps AutoSlider.Maximum, which is dMaxAutoPlays less 1, at or above its Minimum of 1.
    If dMaxAutoPlays < 2 Then 'Do Not Allow AutoPlay less Than 2
        MsgBox("Sorry You Do Not Have Enough Money For AutoPlay", , "Heartbreak Hotel")
        bAutoCancel = True
        Me.Close()
        Exit Sub
    End If

    'Get Fast Mode Setting
    bFastMode = GetSetting(Application.ProductName, "Options", "FastMode", 0)

    'Get Quick Pick Setting
    bQuickPickMode = GetSetting(Application.ProductName, "Options", "QuickPick", 0)

    AutoBetLabel.Text = iAutoTotalBet
        If bGameIsRegistered = False Then
            DemoLabel.Visible = True
        End If


    'Define Parameters For AutoSlider
    AutoSlider.Minimum = 1
    AutoSlider.Maximum = dMaxAutoPlays - 1
    iHighValue = 1
    iLowValue = dMaxAutoPlays
    dNumberOfPlays = CInt(dMaxAutoPlays / 2) 'Find Half Way On Track Bar And Print In Number Label
    AmountOfAutoPlayLabel.Text = Format(dNumberOfPlays, "###,###,###,##0")
    ' CInt also rounds halves to even. With 13 plays the slider Maximum is 12 and 6.5 sets it to
    ' 6.
    AutoSlider.Value = CInt(dNumberOfPlays)

End Sub

Private Sub frmAutoPlay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' bFastMode is read from the settings in RefreshAutoPlay, so that must run before the form
        ' is shown or the buttons show a stale mode.
        If bFastMode = True Then
            FastModeOn.Checked = True
        Else
            FastModeOff.Checked = True
        End If

    bAutoCancel = False 'Flag Pressing Cancel Button
    bSTOPTop = False 'Do No Go Past Bottom Of Track Bar
    bSTOPBot = False 'Do No Go Past Top Of Track Bar
    bSTOPStk = False 'Track Bar Slider Is Not Stuck

    End Sub

Private Sub RunAutoButton_MouseDown(ByVal sender As Object, _
       ByVal e As System.Windows.Forms.MouseEventArgs) Handles RunAutoButton.MouseDown
    RunAutoButton.Image = My.Resources.runautodown
End Sub

Private Sub RunAutoButton_MouseUp(ByVal sender As Object, _
       ByVal e As System.Windows.Forms.MouseEventArgs) Handles RunAutoButton.MouseUp
    ' The run and save happen on MouseUp, not Click, so only a mouse press triggers them.
    RunAutoButton.Image = My.Resources.runautolit
    ' Settings are saved only on Run, and Cancel leaves them unsaved.
    SaveSetting(Application.ProductName, "Options", "FastMode", bFastMode)
    SaveSetting(Application.ProductName, "Options", "QuickPick", bQuickPickMode)

        bAutoPlayMode = True
        Me.Close()

    End Sub

Private Sub AutoCancelButton_MouseDown(ByVal sender As Object, _
       ByVal e As System.Windows.Forms.MouseEventArgs) Handles AutoCancelButton.MouseDown
    AutoCancelButton.Image = My.Resources.cancelautodown
End Sub

Private Sub AutoCancelButton_MouseUp(ByVal sender As Object, _
       ByVal e As System.Windows.Forms.MouseEventArgs) Handles AutoCancelButton.MouseUp
    AutoCancelButton.Image = My.Resources.cancelautolit
    bAutoCancel = True
        Me.Close()

End Sub

Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        bFastMode = True
End Sub

Private Sub RunAutoButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunAutoButton.Click
End Sub

Private Sub AutoCancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoCancelButton.Click
End Sub


    Private Sub FastModeOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FastModeOn.Click
        bFastMode = True
    End Sub

    Private Sub FastModeOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FastModeOff.Click
        bFastMode = False
    End Sub

End Class

Partial Class frmMainboard
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainboard))
    Me.AmountWonLabel = New System.Windows.Forms.Label
    Me.CreditsLabel = New System.Windows.Forms.Label
    Me.TopHitsLabel0 = New System.Windows.Forms.Label
    Me.TopHitsLabel1 = New System.Windows.Forms.Label
    Me.TopHitsLabel2 = New System.Windows.Forms.Label
    Me.TopHitsLabel3 = New System.Windows.Forms.Label
    Me.TopHitsLabel4 = New System.Windows.Forms.Label
    Me.TopHitsLabel5 = New System.Windows.Forms.Label
    Me.TopHitsLabel6 = New System.Windows.Forms.Label
    Me.TopHitsLabel7 = New System.Windows.Forms.Label
    Me.TopHitsLabel8 = New System.Windows.Forms.Label
    Me.TopHitsLabel9 = New System.Windows.Forms.Label
    Me.TopHitsLabel10 = New System.Windows.Forms.Label
    Me.TopHitsLabel11 = New System.Windows.Forms.Label
    Me.TopHitsLabel12 = New System.Windows.Forms.Label
    Me.TopHitsLabel13 = New System.Windows.Forms.Label
    Me.TopHitsLabel14 = New System.Windows.Forms.Label
    Me.TopHitsLabel15 = New System.Windows.Forms.Label
    Me.TopHitsLabel16 = New System.Windows.Forms.Label
    Me.TopHitsLabel17 = New System.Windows.Forms.Label
    Me.TopHitsLabel18 = New System.Windows.Forms.Label
    Me.TopHitsLabel19 = New System.Windows.Forms.Label
    Me.AmountBetLabel = New System.Windows.Forms.Label
    Me.SpotMarkedLabel0 = New System.Windows.Forms.Label
    Me.SpotMarkedLabel1 = New System.Windows.Forms.Label
    Me.SpotMarkedLabel2 = New System.Windows.Forms.Label
    Me.SpotMarkedLabel3 = New System.Windows.Forms.Label
    Me.SpotMarkedLabel4 = New System.Windows.Forms.Label
    Me.SpotMarkedLabel5 = New System.Windows.Forms.Label
    Me.SpotMarkedLabel6 = New System.Windows.Forms.Label
    Me.SpotMarkedLabel7 = New System.Windows.Forms.Label
    Me.SpotMarkedLabel8 = New System.Windows.Forms.Label
    Me.SpotMarkedLabel9 = New System.Windows.Forms.Label
    Me.SpotMarkedLabel10 = New System.Windows.Forms.Label
    Me.SpotMarkedLabel11 = New System.Windows.Forms.Label
    Me.SpotMarkedLabel12 = New System.Windows.Forms.Label
    Me.SpotMarkedLabel13 = New System.Windows.Forms.Label
    Me.SpotMarkedLabel14 = New System.Windows.Forms.Label
    Me.SpotMarkedLabel15 = New System.Windows.Forms.Label
    Me.SpotMarkedLabel16 = New System.Windows.Forms.Label
    Me.SpotMarkedLabel17 = New System.Windows.Forms.Label
    Me.SpotMarkedLabel18 = New System.Windows.Forms.Label
    Me.SpotMarkedLabel19 = New System.Windows.Forms.Label
    Me.CenterStatusLabel = New System.Windows.Forms.Label
    Me.PlayMaxButton = New System.Windows.Forms.Button
    Me.BetOneButton = New System.Windows.Forms.Button
    Me.OptionsButton = New System.Windows.Forms.Button
    Me.AutoPlayButton = New System.Windows.Forms.Button
    Me.CashOutButton = New System.Windows.Forms.Button
    Me.MarkCardsButton = New System.Windows.Forms.Button
    Me.Start_Button = New System.Windows.Forms.Button
    Me.TopSet11 = New System.Windows.Forms.Button
    Me.TopSet10 = New System.Windows.Forms.Button
    Me.TopSet20 = New System.Windows.Forms.Button
    Me.TopSet19 = New System.Windows.Forms.Button
    Me.TopSet18 = New System.Windows.Forms.Button
    Me.TopSet17 = New System.Windows.Forms.Button
    Me.TopSet16 = New System.Windows.Forms.Button
    Me.TopSet15 = New System.Windows.Forms.Button
    Me.TopSet14 = New System.Windows.Forms.Button
    Me.TopSet13 = New System.Windows.Forms.Button
    Me.TopSet12 = New System.Windows.Forms.Button
    Me.TopSet9 = New System.Windows.Forms.Button
    Me.TopSet8 = New System.Windows.Forms.Button
    Me.TopSet7 = New System.Windows.Forms.Button
    Me.TopSet6 = New System.Windows.Forms.Button
    Me.TopSet5 = New System.Windows.Forms.Button
    Me.TopSet4 = New System.Windows.Forms.Button
    Me.TopSet3 = New System.Windows.Forms.Button
    Me.TopSet2 = New System.Windows.Forms.Button
    Me.TopSet1 = New System.Windows.Forms.Button
    Me.CardPayoutLabel0 = New System.Windows.Forms.Label
    Me.CardPayoutLabel1 = New System.Windows.Forms.Label
    Me.CardPayoutLabel2 = New System.Windows.Forms.Label
    Me.CardPayoutLabel3 = New System.Windows.Forms.Label
    Me.CardPayoutLabel4 = New System.Windows.Forms.Label
    Me.CardPayoutLabel5 = New System.Windows.Forms.Label
    Me.CardPayoutLabel6 = New System.Windows.Forms.Label
    Me.CardPayoutLabel7 = New System.Windows.Forms.Label
    Me.CardPayoutLabel8 = New System.Windows.Forms.Label
    Me.CardPayoutLabel9 = New System.Windows.Forms.Label
    Me.CardPayoutLabel10 = New System.Windows.Forms.Label
    Me.CardPayoutLabel11 = New System.Windows.Forms.Label
    Me.CardPayoutLabel12 = New System.Windows.Forms.Label
    Me.CardPayoutLabel13 = New System.Windows.Forms.Label
    Me.CardPayoutLabel14 = New System.Windows.Forms.Label
    Me.CardPayoutLabel15 = New System.Windows.Forms.Label
    Me.CardPayoutLabel16 = New System.Windows.Forms.Label
    Me.CardPayoutLabel17 = New System.Windows.Forms.Label
    Me.CardPayoutLabel18 = New System.Windows.Forms.Label
    Me.CardPayoutLabel19 = New System.Windows.Forms.Label
    Me.Button1 = New System.Windows.Forms.Button
    Me.Button2 = New System.Windows.Forms.Button
    Me.Button3 = New System.Windows.Forms.Button
    Me.Label1 = New System.Windows.Forms.Label
    Me.Label2 = New System.Windows.Forms.Label
    Me.Label3 = New System.Windows.Forms.Label
    Me.OverallBetLabel = New System.Windows.Forms.Label
    Me.OverallWonLabel = New System.Windows.Forms.Label
    Me.OverallDealtLabel = New System.Windows.Forms.Label
    Me.OverallReturnLabel = New System.Windows.Forms.Label
    Me.Label4 = New System.Windows.Forms.Label
    Me.GameSpeedBar = New System.Windows.Forms.TrackBar
    Me.Label5 = New System.Windows.Forms.Label
    Me.ToolTips = New System.Windows.Forms.ToolTip(Me.components)
    Me.ClearAllCardsButton = New System.Windows.Forms.Label
    Me.MarkAllSameButton = New System.Windows.Forms.Label
    Me.RandomAllCardsButton = New System.Windows.Forms.Label
    Me.RandomThisCardButton = New System.Windows.Forms.Label
    Me.ClearThisCardButton = New System.Windows.Forms.Label
    Me.AutoPlayBack = New System.Windows.Forms.Panel
    Me.AStatusLabel = New System.Windows.Forms.Label
    Me.AutoFrameLabel = New System.Windows.Forms.Label
    Me.AutoProgress = New System.Windows.Forms.ProgressBar
    Me.Button4 = New System.Windows.Forms.Button
    Me.Button5 = New System.Windows.Forms.Button
    CType(Me.GameSpeedBar, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.AutoPlayBack.SuspendLayout()
    Me.SuspendLayout()
    '
    'AmountWonLabel
    '
    Me.AmountWonLabel.BackColor = System.Drawing.Color.Transparent
    Me.AmountWonLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.AmountWonLabel.ForeColor = System.Drawing.Color.Maroon
    Me.AmountWonLabel.Location = New System.Drawing.Point(519, 567)
    Me.AmountWonLabel.Name = "AmountWonLabel"
    Me.AmountWonLabel.Size = New System.Drawing.Size(76, 12)
    Me.AmountWonLabel.TabIndex = 6
    Me.AmountWonLabel.Text = "150,000"
    Me.AmountWonLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'CreditsLabel
    '
    Me.CreditsLabel.BackColor = System.Drawing.Color.Transparent
    Me.CreditsLabel.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CreditsLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
    Me.CreditsLabel.Location = New System.Drawing.Point(229, 536)
    Me.CreditsLabel.Name = "CreditsLabel"
    Me.CreditsLabel.Size = New System.Drawing.Size(208, 19)
    Me.CreditsLabel.TabIndex = 7
    Me.CreditsLabel.Text = "150,000"
    Me.CreditsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TopHitsLabel0
    '
    Me.TopHitsLabel0.BackColor = System.Drawing.Color.Transparent
    Me.TopHitsLabel0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TopHitsLabel0.ForeColor = System.Drawing.Color.Maroon
    Me.TopHitsLabel0.Location = New System.Drawing.Point(16, 84)
    Me.TopHitsLabel0.Name = "TopHitsLabel0"
    Me.TopHitsLabel0.Size = New System.Drawing.Size(23, 15)
    Me.TopHitsLabel0.TabIndex = 29
    Me.TopHitsLabel0.Text = "10"
    Me.TopHitsLabel0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TopHitsLabel1
    '
    Me.TopHitsLabel1.BackColor = System.Drawing.Color.Transparent
    Me.TopHitsLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TopHitsLabel1.ForeColor = System.Drawing.Color.Maroon
    Me.TopHitsLabel1.Location = New System.Drawing.Point(54, 84)
    Me.TopHitsLabel1.Name = "TopHitsLabel1"
    Me.TopHitsLabel1.Size = New System.Drawing.Size(23, 15)
    Me.TopHitsLabel1.TabIndex = 30
    Me.TopHitsLabel1.Text = "10"
    Me.TopHitsLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TopHitsLabel2
    '
    Me.TopHitsLabel2.BackColor = System.Drawing.Color.Transparent
    Me.TopHitsLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TopHitsLabel2.ForeColor = System.Drawing.Color.Maroon
    Me.TopHitsLabel2.Location = New System.Drawing.Point(94, 84)
    Me.TopHitsLabel2.Name = "TopHitsLabel2"
    Me.TopHitsLabel2.Size = New System.Drawing.Size(23, 15)
    Me.TopHitsLabel2.TabIndex = 31
    Me.TopHitsLabel2.Text = "10"
    Me.TopHitsLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TopHitsLabel3
    '
    Me.TopHitsLabel3.BackColor = System.Drawing.Color.Transparent
    Me.TopHitsLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TopHitsLabel3.ForeColor = System.Drawing.Color.Maroon
    Me.TopHitsLabel3.Location = New System.Drawing.Point(132, 84)
    Me.TopHitsLabel3.Name = "TopHitsLabel3"
    Me.TopHitsLabel3.Size = New System.Drawing.Size(23, 15)
    Me.TopHitsLabel3.TabIndex = 32
    Me.TopHitsLabel3.Text = "10"
    Me.TopHitsLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TopHitsLabel4
    '
    Me.TopHitsLabel4.BackColor = System.Drawing.Color.Transparent
    Me.TopHitsLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TopHitsLabel4.ForeColor = System.Drawing.Color.Maroon
    Me.TopHitsLabel4.Location = New System.Drawing.Point(171, 84)
    Me.TopHitsLabel4.Name = "TopHitsLabel4"
    Me.TopHitsLabel4.Size = New System.Drawing.Size(23, 15)
    Me.TopHitsLabel4.TabIndex = 33
    Me.TopHitsLabel4.Text = "10"
    Me.TopHitsLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TopHitsLabel5
    '
    Me.TopHitsLabel5.BackColor = System.Drawing.Color.Transparent
    Me.TopHitsLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TopHitsLabel5.ForeColor = System.Drawing.Color.Maroon
    Me.TopHitsLabel5.Location = New System.Drawing.Point(210, 84)
    Me.TopHitsLabel5.Name = "TopHitsLabel5"
    Me.TopHitsLabel5.Size = New System.Drawing.Size(23, 15)
    Me.TopHitsLabel5.TabIndex = 34
    Me.TopHitsLabel5.Text = "10"
    Me.TopHitsLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TopHitsLabel6
    '
    Me.TopHitsLabel6.BackColor = System.Drawing.Color.Transparent
    Me.TopHitsLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TopHitsLabel6.ForeColor = System.Drawing.Color.Maroon
    Me.TopHitsLabel6.Location = New System.Drawing.Point(250, 84)
    Me.TopHitsLabel6.Name = "TopHitsLabel6"
    Me.TopHitsLabel6.Size = New System.Drawing.Size(23, 15)
    Me.TopHitsLabel6.TabIndex = 35
    Me.TopHitsLabel6.Text = "10"
    Me.TopHitsLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TopHitsLabel7
    '
    Me.TopHitsLabel7.BackColor = System.Drawing.Color.Transparent
    Me.TopHitsLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TopHitsLabel7.ForeColor = System.Drawing.Color.Maroon
    Me.TopHitsLabel7.Location = New System.Drawing.Point(289, 84)
    Me.TopHitsLabel7.Name = "TopHitsLabel7"
    Me.TopHitsLabel7.Size = New System.Drawing.Size(23, 15)
    Me.TopHitsLabel7.TabIndex = 36
    Me.TopHitsLabel7.Text = "10"
    Me.TopHitsLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TopHitsLabel8
    '
    Me.TopHitsLabel8.BackColor = System.Drawing.Color.Transparent
    Me.TopHitsLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TopHitsLabel8.ForeColor = System.Drawing.Color.Maroon
    Me.TopHitsLabel8.Location = New System.Drawing.Point(328, 84)
    Me.TopHitsLabel8.Name = "TopHitsLabel8"
    Me.TopHitsLabel8.Size = New System.Drawing.Size(23, 15)
    Me.TopHitsLabel8.TabIndex = 37
    Me.TopHitsLabel8.Text = "10"
    Me.TopHitsLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TopHitsLabel9
    '
    Me.TopHitsLabel9.BackColor = System.Drawing.Color.Transparent
    Me.TopHitsLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TopHitsLabel9.ForeColor = System.Drawing.Color.Maroon
    Me.TopHitsLabel9.Location = New System.Drawing.Point(367, 84)
    Me.TopHitsLabel9.Name = "TopHitsLabel9"
    Me.TopHitsLabel9.Size = New System.Drawing.Size(23, 15)
    Me.TopHitsLabel9.TabIndex = 38
    Me.TopHitsLabel9.Text = "10"
    Me.TopHitsLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TopHitsLabel10
    '
    Me.TopHitsLabel10.BackColor = System.Drawing.Color.Transparent
    Me.TopHitsLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TopHitsLabel10.ForeColor = System.Drawing.Color.Maroon
    Me.TopHitsLabel10.Location = New System.Drawing.Point(406, 84)
    Me.TopHitsLabel10.Name = "TopHitsLabel10"
    Me.TopHitsLabel10.Size = New System.Drawing.Size(23, 15)
    Me.TopHitsLabel10.TabIndex = 39
    Me.TopHitsLabel10.Text = "10"
    Me.TopHitsLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TopHitsLabel11
    '
    Me.TopHitsLabel11.BackColor = System.Drawing.Color.Transparent
    Me.TopHitsLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TopHitsLabel11.ForeColor = System.Drawing.Color.Maroon
    Me.TopHitsLabel11.Location = New System.Drawing.Point(445, 84)
    Me.TopHitsLabel11.Name = "TopHitsLabel11"
    Me.TopHitsLabel11.Size = New System.Drawing.Size(23, 15)
    Me.TopHitsLabel11.TabIndex = 40
    Me.TopHitsLabel11.Text = "10"
    Me.TopHitsLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TopHitsLabel12
    '
    Me.TopHitsLabel12.BackColor = System.Drawing.Color.Transparent
    Me.TopHitsLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TopHitsLabel12.ForeColor = System.Drawing.Color.Maroon
    Me.TopHitsLabel12.Location = New System.Drawing.Point(484, 84)
    Me.TopHitsLabel12.Name = "TopHitsLabel12"
    Me.TopHitsLabel12.Size = New System.Drawing.Size(23, 15)
    Me.TopHitsLabel12.TabIndex = 41
    Me.TopHitsLabel12.Text = "10"
    Me.TopHitsLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TopHitsLabel13
    '
    Me.TopHitsLabel13.BackColor = System.Drawing.Color.Transparent
    Me.TopHitsLabel13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TopHitsLabel13.ForeColor = System.Drawing.Color.Maroon
    Me.TopHitsLabel13.Location = New System.Drawing.Point(523, 84)
    Me.TopHitsLabel13.Name = "TopHitsLabel13"
    Me.TopHitsLabel13.Size = New System.Drawing.Size(23, 15)
    Me.TopHitsLabel13.TabIndex = 42
    Me.TopHitsLabel13.Text = "10"
    Me.TopHitsLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TopHitsLabel14
    '
    Me.TopHitsLabel14.BackColor = System.Drawing.Color.Transparent
    Me.TopHitsLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TopHitsLabel14.ForeColor = System.Drawing.Color.Maroon
    Me.TopHitsLabel14.Location = New System.Drawing.Point(562, 84)
    Me.TopHitsLabel14.Name = "TopHitsLabel14"
    Me.TopHitsLabel14.Size = New System.Drawing.Size(23, 15)
    Me.TopHitsLabel14.TabIndex = 43
    Me.TopHitsLabel14.Text = "10"
    Me.TopHitsLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TopHitsLabel15
    '
    Me.TopHitsLabel15.BackColor = System.Drawing.Color.Transparent
    Me.TopHitsLabel15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TopHitsLabel15.ForeColor = System.Drawing.Color.Maroon
    Me.TopHitsLabel15.Location = New System.Drawing.Point(600, 84)
    Me.TopHitsLabel15.Name = "TopHitsLabel15"
    Me.TopHitsLabel15.Size = New System.Drawing.Size(23, 15)
    Me.TopHitsLabel15.TabIndex = 44
    Me.TopHitsLabel15.Text = "10"
    Me.TopHitsLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TopHitsLabel16
    '
    Me.TopHitsLabel16.BackColor = System.Drawing.Color.Transparent
    Me.TopHitsLabel16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TopHitsLabel16.ForeColor = System.Drawing.Color.Maroon
    Me.TopHitsLabel16.Location = New System.Drawing.Point(640, 84)
    Me.TopHitsLabel16.Name = "TopHitsLabel16"
    Me.TopHitsLabel16.Size = New System.Drawing.Size(23, 15)
    Me.TopHitsLabel16.TabIndex = 45
    Me.TopHitsLabel16.Text = "10"
    Me.TopHitsLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TopHitsLabel17
    '
    Me.TopHitsLabel17.BackColor = System.Drawing.Color.Transparent
    Me.TopHitsLabel17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TopHitsLabel17.ForeColor = System.Drawing.Color.Maroon
    Me.TopHitsLabel17.Location = New System.Drawing.Point(680, 84)
    Me.TopHitsLabel17.Name = "TopHitsLabel17"
    Me.TopHitsLabel17.Size = New System.Drawing.Size(23, 15)
    Me.TopHitsLabel17.TabIndex = 46
    Me.TopHitsLabel17.Text = "10"
    Me.TopHitsLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TopHitsLabel18
    '
    Me.TopHitsLabel18.BackColor = System.Drawing.Color.Transparent
    Me.TopHitsLabel18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TopHitsLabel18.ForeColor = System.Drawing.Color.Maroon
    Me.TopHitsLabel18.Location = New System.Drawing.Point(718, 84)
    Me.TopHitsLabel18.Name = "TopHitsLabel18"
    Me.TopHitsLabel18.Size = New System.Drawing.Size(23, 15)
    Me.TopHitsLabel18.TabIndex = 47
    Me.TopHitsLabel18.Text = "10"
    Me.TopHitsLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TopHitsLabel19
    '
    Me.TopHitsLabel19.BackColor = System.Drawing.Color.Transparent
    Me.TopHitsLabel19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TopHitsLabel19.ForeColor = System.Drawing.Color.Maroon
    Me.TopHitsLabel19.Location = New System.Drawing.Point(758, 84)
    Me.TopHitsLabel19.Name = "TopHitsLabel19"
    Me.TopHitsLabel19.Size = New System.Drawing.Size(23, 15)
    Me.TopHitsLabel19.TabIndex = 48
    Me.TopHitsLabel19.Text = "10"
    Me.TopHitsLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'AmountBetLabel
    '
    Me.AmountBetLabel.AutoSize = True
    Me.AmountBetLabel.BackColor = System.Drawing.Color.Transparent
    Me.AmountBetLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.AmountBetLabel.Location = New System.Drawing.Point(555, 553)
    Me.AmountBetLabel.Name = "AmountBetLabel"
    Me.AmountBetLabel.Size = New System.Drawing.Size(28, 13)
    Me.AmountBetLabel.TabIndex = 49
    Me.AmountBetLabel.Text = "100"
    '
    'SpotMarkedLabel0
    '
    Me.SpotMarkedLabel0.BackColor = System.Drawing.Color.Transparent
    Me.SpotMarkedLabel0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SpotMarkedLabel0.ForeColor = System.Drawing.Color.Teal
    Me.SpotMarkedLabel0.Location = New System.Drawing.Point(16, 57)
    Me.SpotMarkedLabel0.Name = "SpotMarkedLabel0"
    Me.SpotMarkedLabel0.Size = New System.Drawing.Size(22, 12)
    Me.SpotMarkedLabel0.TabIndex = 50
    Me.SpotMarkedLabel0.Text = "10"
    Me.SpotMarkedLabel0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'SpotMarkedLabel1
    '
    Me.SpotMarkedLabel1.BackColor = System.Drawing.Color.Transparent
    Me.SpotMarkedLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SpotMarkedLabel1.ForeColor = System.Drawing.Color.Teal
    Me.SpotMarkedLabel1.Location = New System.Drawing.Point(54, 57)
    Me.SpotMarkedLabel1.Name = "SpotMarkedLabel1"
    Me.SpotMarkedLabel1.Size = New System.Drawing.Size(22, 12)
    Me.SpotMarkedLabel1.TabIndex = 51
    Me.SpotMarkedLabel1.Text = "10"
    Me.SpotMarkedLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'SpotMarkedLabel2
    '
    Me.SpotMarkedLabel2.BackColor = System.Drawing.Color.Transparent
    Me.SpotMarkedLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SpotMarkedLabel2.ForeColor = System.Drawing.Color.Teal
    Me.SpotMarkedLabel2.Location = New System.Drawing.Point(94, 57)
    Me.SpotMarkedLabel2.Name = "SpotMarkedLabel2"
    Me.SpotMarkedLabel2.Size = New System.Drawing.Size(22, 12)
    Me.SpotMarkedLabel2.TabIndex = 52
    Me.SpotMarkedLabel2.Text = "10"
    Me.SpotMarkedLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'SpotMarkedLabel3
    '
    Me.SpotMarkedLabel3.BackColor = System.Drawing.Color.Transparent
    Me.SpotMarkedLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SpotMarkedLabel3.ForeColor = System.Drawing.Color.Teal
    Me.SpotMarkedLabel3.Location = New System.Drawing.Point(132, 57)
    Me.SpotMarkedLabel3.Name = "SpotMarkedLabel3"
    Me.SpotMarkedLabel3.Size = New System.Drawing.Size(22, 12)
    Me.SpotMarkedLabel3.TabIndex = 53
    Me.SpotMarkedLabel3.Text = "10"
    Me.SpotMarkedLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'SpotMarkedLabel4
    '
    Me.SpotMarkedLabel4.BackColor = System.Drawing.Color.Transparent
    Me.SpotMarkedLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SpotMarkedLabel4.ForeColor = System.Drawing.Color.Teal
    Me.SpotMarkedLabel4.Location = New System.Drawing.Point(171, 57)
    Me.SpotMarkedLabel4.Name = "SpotMarkedLabel4"
    Me.SpotMarkedLabel4.Size = New System.Drawing.Size(22, 12)
    Me.SpotMarkedLabel4.TabIndex = 54
    Me.SpotMarkedLabel4.Text = "10"
    Me.SpotMarkedLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'SpotMarkedLabel5
    '
    Me.SpotMarkedLabel5.BackColor = System.Drawing.Color.Transparent
    Me.SpotMarkedLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SpotMarkedLabel5.ForeColor = System.Drawing.Color.Teal
    Me.SpotMarkedLabel5.Location = New System.Drawing.Point(211, 57)
    Me.SpotMarkedLabel5.Name = "SpotMarkedLabel5"
    Me.SpotMarkedLabel5.Size = New System.Drawing.Size(22, 12)
    Me.SpotMarkedLabel5.TabIndex = 55
    Me.SpotMarkedLabel5.Text = "10"
    Me.SpotMarkedLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'SpotMarkedLabel6
    '
    Me.SpotMarkedLabel6.BackColor = System.Drawing.Color.Transparent
    Me.SpotMarkedLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SpotMarkedLabel6.ForeColor = System.Drawing.Color.Teal
    Me.SpotMarkedLabel6.Location = New System.Drawing.Point(250, 57)
    Me.SpotMarkedLabel6.Name = "SpotMarkedLabel6"
    Me.SpotMarkedLabel6.Size = New System.Drawing.Size(22, 12)
    Me.SpotMarkedLabel6.TabIndex = 56
    Me.SpotMarkedLabel6.Text = "10"
    Me.SpotMarkedLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'SpotMarkedLabel7
    '
    Me.SpotMarkedLabel7.BackColor = System.Drawing.Color.Transparent
    Me.SpotMarkedLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SpotMarkedLabel7.ForeColor = System.Drawing.Color.Teal
    Me.SpotMarkedLabel7.Location = New System.Drawing.Point(289, 57)
    Me.SpotMarkedLabel7.Name = "SpotMarkedLabel7"
    Me.SpotMarkedLabel7.Size = New System.Drawing.Size(22, 12)
    Me.SpotMarkedLabel7.TabIndex = 57
    Me.SpotMarkedLabel7.Text = "10"
    Me.SpotMarkedLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'SpotMarkedLabel8
    '
    Me.SpotMarkedLabel8.BackColor = System.Drawing.Color.Transparent
    Me.SpotMarkedLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SpotMarkedLabel8.ForeColor = System.Drawing.Color.Teal
    Me.SpotMarkedLabel8.Location = New System.Drawing.Point(328, 57)
    Me.SpotMarkedLabel8.Name = "SpotMarkedLabel8"
    Me.SpotMarkedLabel8.Size = New System.Drawing.Size(22, 12)
    Me.SpotMarkedLabel8.TabIndex = 58
    Me.SpotMarkedLabel8.Text = "10"
    Me.SpotMarkedLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'SpotMarkedLabel9
    '
    Me.SpotMarkedLabel9.BackColor = System.Drawing.Color.Transparent
    Me.SpotMarkedLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SpotMarkedLabel9.ForeColor = System.Drawing.Color.Teal
    Me.SpotMarkedLabel9.Location = New System.Drawing.Point(368, 57)
    Me.SpotMarkedLabel9.Name = "SpotMarkedLabel9"
    Me.SpotMarkedLabel9.Size = New System.Drawing.Size(22, 12)
    Me.SpotMarkedLabel9.TabIndex = 59
    Me.SpotMarkedLabel9.Text = "10"
    Me.SpotMarkedLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'SpotMarkedLabel10
    '
    Me.SpotMarkedLabel10.BackColor = System.Drawing.Color.Transparent
    Me.SpotMarkedLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SpotMarkedLabel10.ForeColor = System.Drawing.Color.Teal
    Me.SpotMarkedLabel10.Location = New System.Drawing.Point(406, 57)
    Me.SpotMarkedLabel10.Name = "SpotMarkedLabel10"
    Me.SpotMarkedLabel10.Size = New System.Drawing.Size(22, 12)
    Me.SpotMarkedLabel10.TabIndex = 60
    Me.SpotMarkedLabel10.Text = "10"
    Me.SpotMarkedLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'SpotMarkedLabel11
    '
    Me.SpotMarkedLabel11.BackColor = System.Drawing.Color.Transparent
    Me.SpotMarkedLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SpotMarkedLabel11.ForeColor = System.Drawing.Color.Teal
    Me.SpotMarkedLabel11.Location = New System.Drawing.Point(445, 57)
    Me.SpotMarkedLabel11.Name = "SpotMarkedLabel11"
    Me.SpotMarkedLabel11.Size = New System.Drawing.Size(22, 12)
    Me.SpotMarkedLabel11.TabIndex = 61
    Me.SpotMarkedLabel11.Text = "10"
    Me.SpotMarkedLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'SpotMarkedLabel12
    '
    Me.SpotMarkedLabel12.BackColor = System.Drawing.Color.Transparent
    Me.SpotMarkedLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SpotMarkedLabel12.ForeColor = System.Drawing.Color.Teal
    Me.SpotMarkedLabel12.Location = New System.Drawing.Point(484, 57)
    Me.SpotMarkedLabel12.Name = "SpotMarkedLabel12"
    Me.SpotMarkedLabel12.Size = New System.Drawing.Size(22, 12)
    Me.SpotMarkedLabel12.TabIndex = 62
    Me.SpotMarkedLabel12.Text = "10"
    Me.SpotMarkedLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'SpotMarkedLabel13
    '
    Me.SpotMarkedLabel13.BackColor = System.Drawing.Color.Transparent
    Me.SpotMarkedLabel13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SpotMarkedLabel13.ForeColor = System.Drawing.Color.Teal
    Me.SpotMarkedLabel13.Location = New System.Drawing.Point(524, 57)
    Me.SpotMarkedLabel13.Name = "SpotMarkedLabel13"
    Me.SpotMarkedLabel13.Size = New System.Drawing.Size(22, 12)
    Me.SpotMarkedLabel13.TabIndex = 63
    Me.SpotMarkedLabel13.Text = "10"
    Me.SpotMarkedLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'SpotMarkedLabel14
    '
    Me.SpotMarkedLabel14.BackColor = System.Drawing.Color.Transparent
    Me.SpotMarkedLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SpotMarkedLabel14.ForeColor = System.Drawing.Color.Teal
    Me.SpotMarkedLabel14.Location = New System.Drawing.Point(563, 57)
    Me.SpotMarkedLabel14.Name = "SpotMarkedLabel14"
    Me.SpotMarkedLabel14.Size = New System.Drawing.Size(22, 12)
    Me.SpotMarkedLabel14.TabIndex = 64
    Me.SpotMarkedLabel14.Text = "10"
    Me.SpotMarkedLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'SpotMarkedLabel15
    '
    Me.SpotMarkedLabel15.BackColor = System.Drawing.Color.Transparent
    Me.SpotMarkedLabel15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SpotMarkedLabel15.ForeColor = System.Drawing.Color.Teal
    Me.SpotMarkedLabel15.Location = New System.Drawing.Point(601, 57)
    Me.SpotMarkedLabel15.Name = "SpotMarkedLabel15"
    Me.SpotMarkedLabel15.Size = New System.Drawing.Size(22, 12)
    Me.SpotMarkedLabel15.TabIndex = 65
    Me.SpotMarkedLabel15.Text = "10"
    Me.SpotMarkedLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'SpotMarkedLabel16
    '
    Me.SpotMarkedLabel16.BackColor = System.Drawing.Color.Transparent
    Me.SpotMarkedLabel16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SpotMarkedLabel16.ForeColor = System.Drawing.Color.Teal
    Me.SpotMarkedLabel16.Location = New System.Drawing.Point(640, 57)
    Me.SpotMarkedLabel16.Name = "SpotMarkedLabel16"
    Me.SpotMarkedLabel16.Size = New System.Drawing.Size(22, 12)
    Me.SpotMarkedLabel16.TabIndex = 66
    Me.SpotMarkedLabel16.Text = "10"
    Me.SpotMarkedLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'SpotMarkedLabel17
    '
    Me.SpotMarkedLabel17.BackColor = System.Drawing.Color.Transparent
    Me.SpotMarkedLabel17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SpotMarkedLabel17.ForeColor = System.Drawing.Color.Teal
    Me.SpotMarkedLabel17.Location = New System.Drawing.Point(680, 57)
    Me.SpotMarkedLabel17.Name = "SpotMarkedLabel17"
    Me.SpotMarkedLabel17.Size = New System.Drawing.Size(22, 12)
    Me.SpotMarkedLabel17.TabIndex = 67
    Me.SpotMarkedLabel17.Text = "10"
    Me.SpotMarkedLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'SpotMarkedLabel18
    '
    Me.SpotMarkedLabel18.BackColor = System.Drawing.Color.Transparent
    Me.SpotMarkedLabel18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SpotMarkedLabel18.ForeColor = System.Drawing.Color.Teal
    Me.SpotMarkedLabel18.Location = New System.Drawing.Point(719, 57)
    Me.SpotMarkedLabel18.Name = "SpotMarkedLabel18"
    Me.SpotMarkedLabel18.Size = New System.Drawing.Size(22, 12)
    Me.SpotMarkedLabel18.TabIndex = 68
    Me.SpotMarkedLabel18.Text = "10"
    Me.SpotMarkedLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'SpotMarkedLabel19
    '
    Me.SpotMarkedLabel19.BackColor = System.Drawing.Color.Transparent
    Me.SpotMarkedLabel19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SpotMarkedLabel19.ForeColor = System.Drawing.Color.Teal
    Me.SpotMarkedLabel19.Location = New System.Drawing.Point(758, 57)
    Me.SpotMarkedLabel19.Name = "SpotMarkedLabel19"
    Me.SpotMarkedLabel19.Size = New System.Drawing.Size(22, 12)
    Me.SpotMarkedLabel19.TabIndex = 69
    Me.SpotMarkedLabel19.Text = "10"
    Me.SpotMarkedLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'CenterStatusLabel
    '
    Me.CenterStatusLabel.BackColor = System.Drawing.Color.Transparent
    Me.CenterStatusLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CenterStatusLabel.ForeColor = System.Drawing.Color.LightGray
    Me.CenterStatusLabel.ImageAlign = System.Drawing.ContentAlignment.BottomRight
    Me.CenterStatusLabel.Location = New System.Drawing.Point(33, 306)
    Me.CenterStatusLabel.Name = "CenterStatusLabel"
    Me.CenterStatusLabel.Size = New System.Drawing.Size(557, 18)
    Me.CenterStatusLabel.TabIndex = 70
    Me.CenterStatusLabel.Text = "Label1"
    Me.CenterStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'PlayMaxButton
    '
    Me.PlayMaxButton.BackColor = System.Drawing.Color.Transparent
    Me.PlayMaxButton.Image = My.Resources.Resources.playmaxlit
    Me.PlayMaxButton.Location = New System.Drawing.Point(227, 557)
    Me.PlayMaxButton.Name = "PlayMaxButton"
    Me.PlayMaxButton.Size = New System.Drawing.Size(106, 30)
    Me.PlayMaxButton.TabIndex = 98
    Me.ToolTips.SetToolTip(Me.PlayMaxButton, "Bet maximum amount and start game.")
    Me.PlayMaxButton.UseVisualStyleBackColor = False
    '
    'BetOneButton
    '
    Me.BetOneButton.AutoSize = True
    Me.BetOneButton.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.BetOneButton.BackColor = System.Drawing.Color.Transparent
    Me.BetOneButton.Image = My.Resources.Resources.betonelit
    Me.BetOneButton.Location = New System.Drawing.Point(160, 551)
    Me.BetOneButton.Name = "BetOneButton"
    Me.BetOneButton.Size = New System.Drawing.Size(63, 45)
    Me.BetOneButton.TabIndex = 97
    Me.ToolTips.SetToolTip(Me.BetOneButton, "Click to bet one per active board.")
    Me.BetOneButton.UseVisualStyleBackColor = False
    '
    'OptionsButton
    '
    Me.OptionsButton.AutoSize = True
    Me.OptionsButton.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.OptionsButton.BackColor = System.Drawing.Color.Transparent
    Me.OptionsButton.Image = My.Resources.Resources.optionslit
    Me.OptionsButton.Location = New System.Drawing.Point(122, 528)
    Me.OptionsButton.Name = "OptionsButton"
    Me.OptionsButton.Size = New System.Drawing.Size(99, 27)
    Me.OptionsButton.TabIndex = 96
    Me.ToolTips.SetToolTip(Me.OptionsButton, "Display options menu.")
    Me.OptionsButton.UseVisualStyleBackColor = False
    '
    'AutoPlayButton
    '
    Me.AutoPlayButton.AutoSize = True
    Me.AutoPlayButton.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.AutoPlayButton.BackColor = System.Drawing.Color.Transparent
    Me.AutoPlayButton.Image = My.Resources.Resources.autoplaylit
    Me.AutoPlayButton.Location = New System.Drawing.Point(14, 528)
    Me.AutoPlayButton.Name = "AutoPlayButton"
    Me.AutoPlayButton.Size = New System.Drawing.Size(99, 27)
    Me.AutoPlayButton.TabIndex = 95
    Me.ToolTips.SetToolTip(Me.AutoPlayButton, "Display autoplay dialog.")
    Me.AutoPlayButton.UseVisualStyleBackColor = False
    '
    'CashOutButton
    '
    Me.CashOutButton.AutoSize = True
    Me.CashOutButton.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.CashOutButton.BackColor = System.Drawing.Color.Transparent
    Me.CashOutButton.Image = My.Resources.Resources.cashoutlit
    Me.CashOutButton.Location = New System.Drawing.Point(12, 554)
    Me.CashOutButton.Name = "CashOutButton"
    Me.CashOutButton.Size = New System.Drawing.Size(75, 39)
    Me.CashOutButton.TabIndex = 94
    Me.CashOutButton.UseVisualStyleBackColor = False
    '
    'MarkCardsButton
    '
    Me.MarkCardsButton.AutoSize = True
    Me.MarkCardsButton.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.MarkCardsButton.BackColor = System.Drawing.Color.Transparent
    Me.MarkCardsButton.Image = My.Resources.Resources.markcardslit
    Me.MarkCardsButton.Location = New System.Drawing.Point(88, 553)
    Me.MarkCardsButton.Name = "MarkCardsButton"
    Me.MarkCardsButton.Size = New System.Drawing.Size(75, 39)
    Me.MarkCardsButton.TabIndex = 93
    Me.MarkCardsButton.UseVisualStyleBackColor = False
    '
    'Start_Button
    '
    Me.Start_Button.BackColor = System.Drawing.Color.Transparent
    Me.Start_Button.Image = My.Resources.Resources.startlit
    Me.Start_Button.Location = New System.Drawing.Point(339, 554)
    Me.Start_Button.Name = "Start_Button"
    Me.Start_Button.Size = New System.Drawing.Size(136, 30)
    Me.Start_Button.TabIndex = 92
    Me.Start_Button.UseVisualStyleBackColor = False
    '
    'TopSet11
    '
    Me.TopSet11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.TopSet11.BackColor = System.Drawing.Color.Transparent
    Me.TopSet11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.TopSet11.Cursor = System.Windows.Forms.Cursors.Hand
    Me.TopSet11.FlatAppearance.BorderSize = 0
    Me.TopSet11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.TopSet11.ForeColor = System.Drawing.Color.Transparent
    Me.TopSet11.Image = CType(resources.GetObject("TopSet11.Image"), System.Drawing.Image)
    Me.TopSet11.Location = New System.Drawing.Point(401, 11)
    Me.TopSet11.Name = "TopSet11"
    Me.TopSet11.Size = New System.Drawing.Size(34, 34)
    Me.TopSet11.TabIndex = 91
    Me.TopSet11.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me.TopSet11.UseVisualStyleBackColor = False
    '
    'TopSet10
    '
    Me.TopSet10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.TopSet10.BackColor = System.Drawing.Color.Transparent
    Me.TopSet10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.TopSet10.Cursor = System.Windows.Forms.Cursors.Hand
    Me.TopSet10.FlatAppearance.BorderSize = 0
    Me.TopSet10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.TopSet10.ForeColor = System.Drawing.Color.Transparent
    Me.TopSet10.Image = CType(resources.GetObject("TopSet10.Image"), System.Drawing.Image)
    Me.TopSet10.Location = New System.Drawing.Point(362, 11)
    Me.TopSet10.Name = "TopSet10"
    Me.TopSet10.Size = New System.Drawing.Size(34, 34)
    Me.TopSet10.TabIndex = 90
    Me.TopSet10.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me.TopSet10.UseVisualStyleBackColor = False
    '
    'TopSet20
    '
    Me.TopSet20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.TopSet20.BackColor = System.Drawing.Color.Transparent
    Me.TopSet20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.TopSet20.Cursor = System.Windows.Forms.Cursors.Hand
    Me.TopSet20.FlatAppearance.BorderSize = 0
    Me.TopSet20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.TopSet20.ForeColor = System.Drawing.Color.Transparent
    Me.TopSet20.Image = My.Resources.Resources.ToptNormal
    Me.TopSet20.Location = New System.Drawing.Point(753, 12)
    Me.TopSet20.Name = "TopSet20"
    Me.TopSet20.Size = New System.Drawing.Size(34, 34)
    Me.TopSet20.TabIndex = 89
    Me.TopSet20.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me.TopSet20.UseVisualStyleBackColor = False
    '
    'TopSet19
    '
    Me.TopSet19.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.TopSet19.BackColor = System.Drawing.Color.Transparent
    Me.TopSet19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.TopSet19.Cursor = System.Windows.Forms.Cursors.Hand
    Me.TopSet19.FlatAppearance.BorderSize = 0
    Me.TopSet19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.TopSet19.ForeColor = System.Drawing.Color.Transparent
    Me.TopSet19.Image = My.Resources.Resources.TopsNormal
    Me.TopSet19.Location = New System.Drawing.Point(714, 12)
    Me.TopSet19.Name = "TopSet19"
    Me.TopSet19.Size = New System.Drawing.Size(34, 34)
    Me.TopSet19.TabIndex = 88
    Me.TopSet19.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me.TopSet19.UseVisualStyleBackColor = False
    '
    'TopSet18
    '
    Me.TopSet18.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.TopSet18.BackColor = System.Drawing.Color.Transparent
    Me.TopSet18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.TopSet18.Cursor = System.Windows.Forms.Cursors.Hand
    Me.TopSet18.FlatAppearance.BorderSize = 0
    Me.TopSet18.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.TopSet18.ForeColor = System.Drawing.Color.Transparent
    Me.TopSet18.Image = My.Resources.Resources.ToprNormal
    Me.TopSet18.Location = New System.Drawing.Point(675, 12)
    Me.TopSet18.Name = "TopSet18"
    Me.TopSet18.Size = New System.Drawing.Size(34, 34)
    Me.TopSet18.TabIndex = 87
    Me.TopSet18.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me.TopSet18.UseVisualStyleBackColor = False
    '
    'TopSet17
    '
    Me.TopSet17.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.TopSet17.BackColor = System.Drawing.Color.Transparent
    Me.TopSet17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.TopSet17.Cursor = System.Windows.Forms.Cursors.Hand
    Me.TopSet17.FlatAppearance.BorderSize = 0
    Me.TopSet17.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.TopSet17.ForeColor = System.Drawing.Color.Transparent
    Me.TopSet17.Image = My.Resources.Resources.TopqNormal
    Me.TopSet17.Location = New System.Drawing.Point(636, 12)
    Me.TopSet17.Name = "TopSet17"
    Me.TopSet17.Size = New System.Drawing.Size(34, 34)
    Me.TopSet17.TabIndex = 86
    Me.TopSet17.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me.TopSet17.UseVisualStyleBackColor = False
    '
    'TopSet16
    '
    Me.TopSet16.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.TopSet16.BackColor = System.Drawing.Color.Transparent
    Me.TopSet16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.TopSet16.Cursor = System.Windows.Forms.Cursors.Hand
    Me.TopSet16.FlatAppearance.BorderSize = 0
    Me.TopSet16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.TopSet16.ForeColor = System.Drawing.Color.Transparent
    Me.TopSet16.Image = My.Resources.Resources.ToppNormal
    Me.TopSet16.Location = New System.Drawing.Point(597, 12)
    Me.TopSet16.Name = "TopSet16"
    Me.TopSet16.Size = New System.Drawing.Size(34, 34)
    Me.TopSet16.TabIndex = 85
    Me.TopSet16.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me.TopSet16.UseVisualStyleBackColor = False
    '
    'TopSet15
    '
    Me.TopSet15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.TopSet15.BackColor = System.Drawing.Color.Transparent
    Me.TopSet15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.TopSet15.Cursor = System.Windows.Forms.Cursors.Hand
    Me.TopSet15.FlatAppearance.BorderSize = 0
    Me.TopSet15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.TopSet15.ForeColor = System.Drawing.Color.Transparent
    Me.TopSet15.Image = My.Resources.Resources.TopONormal
    Me.TopSet15.Location = New System.Drawing.Point(558, 12)
    Me.TopSet15.Name = "TopSet15"
    Me.TopSet15.Size = New System.Drawing.Size(34, 34)
    Me.TopSet15.TabIndex = 84
    Me.TopSet15.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me.TopSet15.UseVisualStyleBackColor = False
    '
    'TopSet14
    '
    Me.TopSet14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.TopSet14.BackColor = System.Drawing.Color.Transparent
    Me.TopSet14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.TopSet14.Cursor = System.Windows.Forms.Cursors.Hand
    Me.TopSet14.FlatAppearance.BorderSize = 0
    Me.TopSet14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.TopSet14.ForeColor = System.Drawing.Color.Transparent
    Me.TopSet14.Image = My.Resources.Resources.TopnNormal
    Me.TopSet14.Location = New System.Drawing.Point(519, 12)
    Me.TopSet14.Name = "TopSet14"
    Me.TopSet14.Size = New System.Drawing.Size(34, 34)
    Me.TopSet14.TabIndex = 83
    Me.TopSet14.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me.TopSet14.UseVisualStyleBackColor = False
    '
    'TopSet13
    '
    Me.TopSet13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.TopSet13.BackColor = System.Drawing.Color.Transparent
    Me.TopSet13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.TopSet13.Cursor = System.Windows.Forms.Cursors.Hand
    Me.TopSet13.FlatAppearance.BorderSize = 0
    Me.TopSet13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.TopSet13.ForeColor = System.Drawing.Color.Transparent
    Me.TopSet13.Image = My.Resources.Resources.TopmNormal
    Me.TopSet13.Location = New System.Drawing.Point(480, 12)
    Me.TopSet13.Name = "TopSet13"
    Me.TopSet13.Size = New System.Drawing.Size(34, 34)
    Me.TopSet13.TabIndex = 82
    Me.TopSet13.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me.TopSet13.UseVisualStyleBackColor = False
    '
    'TopSet12
    '
    Me.TopSet12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.TopSet12.BackColor = System.Drawing.Color.Transparent
    Me.TopSet12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.TopSet12.Cursor = System.Windows.Forms.Cursors.Hand
    Me.TopSet12.FlatAppearance.BorderSize = 0
    Me.TopSet12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.TopSet12.ForeColor = System.Drawing.Color.Transparent
    Me.TopSet12.Image = My.Resources.Resources.ToplNormal
    Me.TopSet12.Location = New System.Drawing.Point(441, 11)
    Me.TopSet12.Name = "TopSet12"
    Me.TopSet12.Size = New System.Drawing.Size(34, 34)
    Me.TopSet12.TabIndex = 81
    Me.TopSet12.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me.TopSet12.UseVisualStyleBackColor = False
    '
    'TopSet9
    '
    Me.TopSet9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.TopSet9.BackColor = System.Drawing.Color.Transparent
    Me.TopSet9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.TopSet9.Cursor = System.Windows.Forms.Cursors.Hand
    Me.TopSet9.FlatAppearance.BorderSize = 0
    Me.TopSet9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.TopSet9.ForeColor = System.Drawing.Color.Transparent
    Me.TopSet9.Image = My.Resources.Resources.TopiNormal
    Me.TopSet9.Location = New System.Drawing.Point(324, 12)
    Me.TopSet9.Name = "TopSet9"
    Me.TopSet9.Size = New System.Drawing.Size(34, 34)
    Me.TopSet9.TabIndex = 78
    Me.TopSet9.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me.TopSet9.UseVisualStyleBackColor = False
    '
    'TopSet8
    '
    Me.TopSet8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.TopSet8.BackColor = System.Drawing.Color.Transparent
    Me.TopSet8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.TopSet8.Cursor = System.Windows.Forms.Cursors.Hand
    Me.TopSet8.FlatAppearance.BorderSize = 0
    Me.TopSet8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.TopSet8.ForeColor = System.Drawing.Color.Transparent
    Me.TopSet8.Image = My.Resources.Resources.TophNormal
    Me.TopSet8.Location = New System.Drawing.Point(285, 12)
    Me.TopSet8.Name = "TopSet8"
    Me.TopSet8.Size = New System.Drawing.Size(34, 34)
    Me.TopSet8.TabIndex = 77
    Me.TopSet8.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me.TopSet8.UseVisualStyleBackColor = False
    '
    'TopSet7
    '
    Me.TopSet7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.TopSet7.BackColor = System.Drawing.Color.Transparent
    Me.TopSet7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.TopSet7.Cursor = System.Windows.Forms.Cursors.Hand
    Me.TopSet7.FlatAppearance.BorderSize = 0
    Me.TopSet7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.TopSet7.ForeColor = System.Drawing.Color.Transparent
    Me.TopSet7.Image = My.Resources.Resources.TopgNormal
    Me.TopSet7.Location = New System.Drawing.Point(246, 12)
    Me.TopSet7.Name = "TopSet7"
    Me.TopSet7.Size = New System.Drawing.Size(34, 34)
    Me.TopSet7.TabIndex = 76
    Me.TopSet7.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me.TopSet7.UseVisualStyleBackColor = False
    '
    'TopSet6
    '
    Me.TopSet6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.TopSet6.BackColor = System.Drawing.Color.Transparent
    Me.TopSet6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.TopSet6.Cursor = System.Windows.Forms.Cursors.Hand
    Me.TopSet6.FlatAppearance.BorderSize = 0
    Me.TopSet6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.TopSet6.ForeColor = System.Drawing.Color.Transparent
    Me.TopSet6.Image = My.Resources.Resources.TopfNormal
    Me.TopSet6.Location = New System.Drawing.Point(207, 12)
    Me.TopSet6.Name = "TopSet6"
    Me.TopSet6.Size = New System.Drawing.Size(34, 34)
    Me.TopSet6.TabIndex = 75
    Me.TopSet6.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me.TopSet6.UseVisualStyleBackColor = False
    '
    'TopSet5
    '
    Me.TopSet5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.TopSet5.BackColor = System.Drawing.Color.Transparent
    Me.TopSet5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.TopSet5.Cursor = System.Windows.Forms.Cursors.Hand
    Me.TopSet5.FlatAppearance.BorderSize = 0
    Me.TopSet5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.TopSet5.ForeColor = System.Drawing.Color.Transparent
    Me.TopSet5.Image = My.Resources.Resources.TopeNormal
    Me.TopSet5.Location = New System.Drawing.Point(168, 12)
    Me.TopSet5.Name = "TopSet5"
    Me.TopSet5.Size = New System.Drawing.Size(34, 34)
    Me.TopSet5.TabIndex = 74
    Me.TopSet5.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me.TopSet5.UseVisualStyleBackColor = False
    '
    'TopSet4
    '
    Me.TopSet4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.TopSet4.BackColor = System.Drawing.Color.Transparent
    Me.TopSet4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.TopSet4.Cursor = System.Windows.Forms.Cursors.Hand
    Me.TopSet4.FlatAppearance.BorderSize = 0
    Me.TopSet4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.TopSet4.ForeColor = System.Drawing.Color.Transparent
    Me.TopSet4.Image = My.Resources.Resources.TopdNormal
    Me.TopSet4.Location = New System.Drawing.Point(129, 12)
    Me.TopSet4.Name = "TopSet4"
    Me.TopSet4.Size = New System.Drawing.Size(34, 34)
    Me.TopSet4.TabIndex = 73
    Me.TopSet4.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me.TopSet4.UseVisualStyleBackColor = False
    '
    'TopSet3
    '
    Me.TopSet3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.TopSet3.BackColor = System.Drawing.Color.Transparent
    Me.TopSet3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.TopSet3.Cursor = System.Windows.Forms.Cursors.Hand
    Me.TopSet3.FlatAppearance.BorderSize = 0
    Me.TopSet3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.TopSet3.ForeColor = System.Drawing.Color.Transparent
    Me.TopSet3.Image = My.Resources.Resources.TopcNormal
    Me.TopSet3.Location = New System.Drawing.Point(90, 12)
    Me.TopSet3.Name = "TopSet3"
    Me.TopSet3.Size = New System.Drawing.Size(34, 34)
    Me.TopSet3.TabIndex = 72
    Me.TopSet3.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me.TopSet3.UseVisualStyleBackColor = False
    '
    'TopSet2
    '
    Me.TopSet2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.TopSet2.BackColor = System.Drawing.Color.Transparent
    Me.TopSet2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.TopSet2.Cursor = System.Windows.Forms.Cursors.Hand
    Me.TopSet2.FlatAppearance.BorderSize = 0
    Me.TopSet2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.TopSet2.ForeColor = System.Drawing.Color.Transparent
    Me.TopSet2.Image = My.Resources.Resources.TopbNormal
    Me.TopSet2.Location = New System.Drawing.Point(51, 12)
    Me.TopSet2.Name = "TopSet2"
    Me.TopSet2.Size = New System.Drawing.Size(34, 34)
    Me.TopSet2.TabIndex = 71
    Me.TopSet2.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me.TopSet2.UseVisualStyleBackColor = False
    '
    'TopSet1
    '
    Me.TopSet1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.TopSet1.BackColor = System.Drawing.Color.Transparent
    Me.TopSet1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.TopSet1.Cursor = System.Windows.Forms.Cursors.Hand
    Me.TopSet1.FlatAppearance.BorderSize = 0
    Me.TopSet1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.TopSet1.ForeColor = System.Drawing.Color.Transparent
    Me.TopSet1.Image = My.Resources.Resources.TopaNormal
    Me.TopSet1.Location = New System.Drawing.Point(12, 12)
    Me.TopSet1.Name = "TopSet1"
    Me.TopSet1.Size = New System.Drawing.Size(34, 34)
    Me.TopSet1.TabIndex = 8
    Me.TopSet1.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me.TopSet1.UseVisualStyleBackColor = False
    '
    'CardPayoutLabel0
    '
    Me.CardPayoutLabel0.BackColor = System.Drawing.Color.Transparent
    Me.CardPayoutLabel0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CardPayoutLabel0.ForeColor = System.Drawing.Color.Maroon
    Me.CardPayoutLabel0.Location = New System.Drawing.Point(712, 108)
    Me.CardPayoutLabel0.Name = "CardPayoutLabel0"
    Me.CardPayoutLabel0.Size = New System.Drawing.Size(74, 14)
    Me.CardPayoutLabel0.TabIndex = 99
    Me.CardPayoutLabel0.Text = "50,000"
    Me.CardPayoutLabel0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'CardPayoutLabel1
    '
    Me.CardPayoutLabel1.BackColor = System.Drawing.Color.Transparent
    Me.CardPayoutLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CardPayoutLabel1.ForeColor = System.Drawing.Color.Maroon
    Me.CardPayoutLabel1.Location = New System.Drawing.Point(712, 126)
    Me.CardPayoutLabel1.Name = "CardPayoutLabel1"
    Me.CardPayoutLabel1.Size = New System.Drawing.Size(74, 14)
    Me.CardPayoutLabel1.TabIndex = 100
    Me.CardPayoutLabel1.Text = "50,000"
    Me.CardPayoutLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'CardPayoutLabel2
    '
    Me.CardPayoutLabel2.BackColor = System.Drawing.Color.Transparent
    Me.CardPayoutLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CardPayoutLabel2.ForeColor = System.Drawing.Color.Maroon
    Me.CardPayoutLabel2.Location = New System.Drawing.Point(712, 145)
    Me.CardPayoutLabel2.Name = "CardPayoutLabel2"
    Me.CardPayoutLabel2.Size = New System.Drawing.Size(74, 14)
    Me.CardPayoutLabel2.TabIndex = 101
    Me.CardPayoutLabel2.Text = "50,000"
    Me.CardPayoutLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'CardPayoutLabel3
    '
    Me.CardPayoutLabel3.BackColor = System.Drawing.Color.Transparent
    Me.CardPayoutLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CardPayoutLabel3.ForeColor = System.Drawing.Color.Maroon
    Me.CardPayoutLabel3.Location = New System.Drawing.Point(712, 163)
    Me.CardPayoutLabel3.Name = "CardPayoutLabel3"
    Me.CardPayoutLabel3.Size = New System.Drawing.Size(74, 14)
    Me.CardPayoutLabel3.TabIndex = 102
    Me.CardPayoutLabel3.Text = "50,000"
    Me.CardPayoutLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'CardPayoutLabel4
    '
    Me.CardPayoutLabel4.BackColor = System.Drawing.Color.Transparent
    Me.CardPayoutLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CardPayoutLabel4.ForeColor = System.Drawing.Color.Maroon
    Me.CardPayoutLabel4.Location = New System.Drawing.Point(712, 182)
    Me.CardPayoutLabel4.Name = "CardPayoutLabel4"
    Me.CardPayoutLabel4.Size = New System.Drawing.Size(74, 14)
    Me.CardPayoutLabel4.TabIndex = 103
    Me.CardPayoutLabel4.Text = "50,000"
    Me.CardPayoutLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'CardPayoutLabel5
    '
    Me.CardPayoutLabel5.BackColor = System.Drawing.Color.Transparent
    Me.CardPayoutLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CardPayoutLabel5.ForeColor = System.Drawing.Color.Maroon
    Me.CardPayoutLabel5.Location = New System.Drawing.Point(712, 200)
    Me.CardPayoutLabel5.Name = "CardPayoutLabel5"
    Me.CardPayoutLabel5.Size = New System.Drawing.Size(74, 14)
    Me.CardPayoutLabel5.TabIndex = 104
    Me.CardPayoutLabel5.Text = "50,000"
    Me.CardPayoutLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'CardPayoutLabel6
    '
    Me.CardPayoutLabel6.BackColor = System.Drawing.Color.Transparent
    Me.CardPayoutLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CardPayoutLabel6.ForeColor = System.Drawing.Color.Maroon
    Me.CardPayoutLabel6.Location = New System.Drawing.Point(712, 218)
    Me.CardPayoutLabel6.Name = "CardPayoutLabel6"
    Me.CardPayoutLabel6.Size = New System.Drawing.Size(74, 14)
    Me.CardPayoutLabel6.TabIndex = 105
    Me.CardPayoutLabel6.Text = "50,000"
    Me.CardPayoutLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'CardPayoutLabel7
    '
    Me.CardPayoutLabel7.BackColor = System.Drawing.Color.Transparent
    Me.CardPayoutLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CardPayoutLabel7.ForeColor = System.Drawing.Color.Maroon
    Me.CardPayoutLabel7.Location = New System.Drawing.Point(712, 237)
    Me.CardPayoutLabel7.Name = "CardPayoutLabel7"
    Me.CardPayoutLabel7.Size = New System.Drawing.Size(74, 14)
    Me.CardPayoutLabel7.TabIndex = 106
    Me.CardPayoutLabel7.Text = "50,000"
    Me.CardPayoutLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'CardPayoutLabel8
    '
    Me.CardPayoutLabel8.BackColor = System.Drawing.Color.Transparent
    Me.CardPayoutLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CardPayoutLabel8.ForeColor = System.Drawing.Color.Maroon
    Me.CardPayoutLabel8.Location = New System.Drawing.Point(712, 255)
    Me.CardPayoutLabel8.Name = "CardPayoutLabel8"
    Me.CardPayoutLabel8.Size = New System.Drawing.Size(74, 14)
    Me.CardPayoutLabel8.TabIndex = 107
    Me.CardPayoutLabel8.Text = "50,000"
    Me.CardPayoutLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'CardPayoutLabel9
    '
    Me.CardPayoutLabel9.BackColor = System.Drawing.Color.Transparent
    Me.CardPayoutLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CardPayoutLabel9.ForeColor = System.Drawing.Color.Maroon
    Me.CardPayoutLabel9.Location = New System.Drawing.Point(712, 272)
    Me.CardPayoutLabel9.Name = "CardPayoutLabel9"
    Me.CardPayoutLabel9.Size = New System.Drawing.Size(74, 14)
    Me.CardPayoutLabel9.TabIndex = 108
    Me.CardPayoutLabel9.Text = "50,000"
    Me.CardPayoutLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'CardPayoutLabel10
    '
    Me.CardPayoutLabel10.BackColor = System.Drawing.Color.Transparent
    Me.CardPayoutLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CardPayoutLabel10.ForeColor = System.Drawing.Color.Maroon
    Me.CardPayoutLabel10.Location = New System.Drawing.Point(712, 290)
    Me.CardPayoutLabel10.Name = "CardPayoutLabel10"
    Me.CardPayoutLabel10.Size = New System.Drawing.Size(74, 14)
    Me.CardPayoutLabel10.TabIndex = 109
    Me.CardPayoutLabel10.Text = "50,000"
    Me.CardPayoutLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'CardPayoutLabel11
    '
    Me.CardPayoutLabel11.BackColor = System.Drawing.Color.Transparent
    Me.CardPayoutLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CardPayoutLabel11.ForeColor = System.Drawing.Color.Maroon
    Me.CardPayoutLabel11.Location = New System.Drawing.Point(712, 308)
    Me.CardPayoutLabel11.Name = "CardPayoutLabel11"
    Me.CardPayoutLabel11.Size = New System.Drawing.Size(74, 14)
    Me.CardPayoutLabel11.TabIndex = 110
    Me.CardPayoutLabel11.Text = "50,000"
    Me.CardPayoutLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'CardPayoutLabel12
    '
    Me.CardPayoutLabel12.BackColor = System.Drawing.Color.Transparent
    Me.CardPayoutLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CardPayoutLabel12.ForeColor = System.Drawing.Color.Maroon
    Me.CardPayoutLabel12.Location = New System.Drawing.Point(711, 327)
    Me.CardPayoutLabel12.Name = "CardPayoutLabel12"
    Me.CardPayoutLabel12.Size = New System.Drawing.Size(74, 14)
    Me.CardPayoutLabel12.TabIndex = 111
    Me.CardPayoutLabel12.Text = "50,000"
    Me.CardPayoutLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'CardPayoutLabel13
    '
    Me.CardPayoutLabel13.BackColor = System.Drawing.Color.Transparent
    Me.CardPayoutLabel13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CardPayoutLabel13.ForeColor = System.Drawing.Color.Maroon
    Me.CardPayoutLabel13.Location = New System.Drawing.Point(711, 345)
    Me.CardPayoutLabel13.Name = "CardPayoutLabel13"
    Me.CardPayoutLabel13.Size = New System.Drawing.Size(74, 14)
    Me.CardPayoutLabel13.TabIndex = 112
    Me.CardPayoutLabel13.Text = "50,000"
    Me.CardPayoutLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'CardPayoutLabel14
    '
    Me.CardPayoutLabel14.BackColor = System.Drawing.Color.Transparent
    Me.CardPayoutLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CardPayoutLabel14.ForeColor = System.Drawing.Color.Maroon
    Me.CardPayoutLabel14.Location = New System.Drawing.Point(712, 363)
    Me.CardPayoutLabel14.Name = "CardPayoutLabel14"
    Me.CardPayoutLabel14.Size = New System.Drawing.Size(74, 14)
    Me.CardPayoutLabel14.TabIndex = 113
    Me.CardPayoutLabel14.Text = "50,000"
    Me.CardPayoutLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'CardPayoutLabel15
    '
    Me.CardPayoutLabel15.BackColor = System.Drawing.Color.Transparent
    Me.CardPayoutLabel15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CardPayoutLabel15.ForeColor = System.Drawing.Color.Maroon
    Me.CardPayoutLabel15.Location = New System.Drawing.Point(712, 381)
    Me.CardPayoutLabel15.Name = "CardPayoutLabel15"
    Me.CardPayoutLabel15.Size = New System.Drawing.Size(74, 14)
    Me.CardPayoutLabel15.TabIndex = 114
    Me.CardPayoutLabel15.Text = "50,000"
    Me.CardPayoutLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'CardPayoutLabel16
    '
    Me.CardPayoutLabel16.BackColor = System.Drawing.Color.Transparent
    Me.CardPayoutLabel16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CardPayoutLabel16.ForeColor = System.Drawing.Color.Maroon
    Me.CardPayoutLabel16.Location = New System.Drawing.Point(712, 399)
    Me.CardPayoutLabel16.Name = "CardPayoutLabel16"
    Me.CardPayoutLabel16.Size = New System.Drawing.Size(74, 14)
    Me.CardPayoutLabel16.TabIndex = 115
    Me.CardPayoutLabel16.Text = "50,000"
    Me.CardPayoutLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'CardPayoutLabel17
    '
    Me.CardPayoutLabel17.BackColor = System.Drawing.Color.Transparent
    Me.CardPayoutLabel17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CardPayoutLabel17.ForeColor = System.Drawing.Color.Maroon
    Me.CardPayoutLabel17.Location = New System.Drawing.Point(712, 417)
    Me.CardPayoutLabel17.Name = "CardPayoutLabel17"
    Me.CardPayoutLabel17.Size = New System.Drawing.Size(74, 14)
    Me.CardPayoutLabel17.TabIndex = 116
    Me.CardPayoutLabel17.Text = "50,000"
    Me.CardPayoutLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'CardPayoutLabel18
    '
    Me.CardPayoutLabel18.BackColor = System.Drawing.Color.Transparent
    Me.CardPayoutLabel18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CardPayoutLabel18.ForeColor = System.Drawing.Color.Maroon
    Me.CardPayoutLabel18.Location = New System.Drawing.Point(713, 435)
    Me.CardPayoutLabel18.Name = "CardPayoutLabel18"
    Me.CardPayoutLabel18.Size = New System.Drawing.Size(74, 14)
    Me.CardPayoutLabel18.TabIndex = 117
    Me.CardPayoutLabel18.Text = "50,000"
    Me.CardPayoutLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'CardPayoutLabel19
    '
    Me.CardPayoutLabel19.BackColor = System.Drawing.Color.Transparent
    Me.CardPayoutLabel19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CardPayoutLabel19.ForeColor = System.Drawing.Color.Maroon
    Me.CardPayoutLabel19.Location = New System.Drawing.Point(713, 453)
    Me.CardPayoutLabel19.Name = "CardPayoutLabel19"
    Me.CardPayoutLabel19.Size = New System.Drawing.Size(74, 14)
    Me.CardPayoutLabel19.TabIndex = 118
    Me.CardPayoutLabel19.Text = "50,000"
    Me.CardPayoutLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Button1
    '
    Me.Button1.Location = New System.Drawing.Point(548, 583)
    Me.Button1.Name = "Button1"
    Me.Button1.Size = New System.Drawing.Size(42, 21)
    Me.Button1.TabIndex = 119
    Me.Button1.Text = "Button1"
    Me.Button1.UseVisualStyleBackColor = True
    Me.Button1.Visible = False
    '
    'Button2
    '
    Me.Button2.Location = New System.Drawing.Point(441, 579)
    Me.Button2.Name = "Button2"
    Me.Button2.Size = New System.Drawing.Size(41, 21)
    Me.Button2.TabIndex = 120
    Me.Button2.Text = "stop"
    Me.Button2.UseVisualStyleBackColor = True
    Me.Button2.Visible = False
    '
    'Button3
    '
    Me.Button3.Location = New System.Drawing.Point(488, 582)
    Me.Button3.Name = "Button3"
    Me.Button3.Size = New System.Drawing.Size(43, 22)
    Me.Button3.TabIndex = 121
    Me.Button3.Text = "Button3"
    Me.Button3.UseVisualStyleBackColor = True
    Me.Button3.Visible = False
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.Label1.Location = New System.Drawing.Point(610, 477)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(63, 13)
    Me.Label1.TabIndex = 122
    Me.Label1.Text = "Total Bet:"
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.Label2.Location = New System.Drawing.Point(603, 497)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(70, 13)
    Me.Label2.TabIndex = 123
    Me.Label2.Text = "Total Won:"
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.Label3.Location = New System.Drawing.Point(599, 516)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(74, 13)
    Me.Label3.TabIndex = 124
    Me.Label3.Text = "Total Dealt:"
    '
    'OverallBetLabel
    '
    Me.OverallBetLabel.BackColor = System.Drawing.Color.LightGray
    Me.OverallBetLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.OverallBetLabel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.OverallBetLabel.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.OverallBetLabel.ForeColor = System.Drawing.Color.Maroon
    Me.OverallBetLabel.Location = New System.Drawing.Point(672, 476)
    Me.OverallBetLabel.Name = "OverallBetLabel"
    Me.OverallBetLabel.Size = New System.Drawing.Size(108, 17)
    Me.OverallBetLabel.TabIndex = 125
    Me.OverallBetLabel.Text = "Total Credits Bet"
    Me.OverallBetLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'OverallWonLabel
    '
    Me.OverallWonLabel.BackColor = System.Drawing.Color.LightGray
    Me.OverallWonLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.OverallWonLabel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.OverallWonLabel.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.OverallWonLabel.ForeColor = System.Drawing.Color.Maroon
    Me.OverallWonLabel.Location = New System.Drawing.Point(672, 495)
    Me.OverallWonLabel.Name = "OverallWonLabel"
    Me.OverallWonLabel.Size = New System.Drawing.Size(108, 17)
    Me.OverallWonLabel.TabIndex = 126
    Me.OverallWonLabel.Text = "Total Credits Bet"
    Me.OverallWonLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'OverallDealtLabel
    '
    Me.OverallDealtLabel.BackColor = System.Drawing.Color.LightGray
    Me.OverallDealtLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.OverallDealtLabel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.OverallDealtLabel.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.OverallDealtLabel.ForeColor = System.Drawing.Color.Maroon
    Me.OverallDealtLabel.Location = New System.Drawing.Point(672, 514)
    Me.OverallDealtLabel.Name = "OverallDealtLabel"
    Me.OverallDealtLabel.Size = New System.Drawing.Size(108, 17)
    Me.OverallDealtLabel.TabIndex = 127
    Me.OverallDealtLabel.Text = "Total Credits Bet"
    Me.OverallDealtLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'OverallReturnLabel
    '
    Me.OverallReturnLabel.AutoSize = True
    Me.OverallReturnLabel.BackColor = System.Drawing.Color.LightGray
    Me.OverallReturnLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.OverallReturnLabel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.OverallReturnLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.OverallReturnLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.OverallReturnLabel.Location = New System.Drawing.Point(704, 535)
    Me.OverallReturnLabel.Name = "OverallReturnLabel"
    Me.OverallReturnLabel.Size = New System.Drawing.Size(39, 15)
    Me.OverallReturnLabel.TabIndex = 128
    Me.OverallReturnLabel.Text = "105%"
    Me.OverallReturnLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label4
    '
    Me.Label4.AutoSize = True
    Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.Label4.Location = New System.Drawing.Point(617, 538)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(85, 13)
    Me.Label4.TabIndex = 129
    Me.Label4.Text = "Game Return:"
    '
    'GameSpeedBar
    '
    Me.GameSpeedBar.AutoSize = False
    Me.GameSpeedBar.Cursor = System.Windows.Forms.Cursors.Hand
    Me.GameSpeedBar.Location = New System.Drawing.Point(611, 558)
    Me.GameSpeedBar.Maximum = 500
    Me.GameSpeedBar.Minimum = 5
    Me.GameSpeedBar.Name = "GameSpeedBar"
    Me.GameSpeedBar.Size = New System.Drawing.Size(169, 17)
    Me.GameSpeedBar.TabIndex = 130
    Me.GameSpeedBar.TickFrequency = 4
    Me.GameSpeedBar.TickStyle = System.Windows.Forms.TickStyle.None
    Me.GameSpeedBar.Value = 5
    '
    'Label5
    '
    Me.Label5.AutoSize = True
    Me.Label5.BackColor = System.Drawing.Color.Transparent
    Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.Label5.Location = New System.Drawing.Point(641, 573)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(115, 13)
    Me.Label5.TabIndex = 131
    Me.Label5.Text = "Adjust Draw Speed"
    '
    'ToolTips
    '
    Me.ToolTips.IsBalloon = True
    '
    'ClearAllCardsButton
    '
    Me.ClearAllCardsButton.BackColor = System.Drawing.Color.Transparent
    Me.ClearAllCardsButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.ClearAllCardsButton.Image = My.Resources.Resources.clearallcards
    Me.ClearAllCardsButton.Location = New System.Drawing.Point(29, 305)
    Me.ClearAllCardsButton.Name = "ClearAllCardsButton"
    Me.ClearAllCardsButton.Size = New System.Drawing.Size(113, 24)
    Me.ClearAllCardsButton.TabIndex = 137
    Me.ToolTips.SetToolTip(Me.ClearAllCardsButton, "Clear all marked cards")
    '
    'MarkAllSameButton
    '
    Me.MarkAllSameButton.BackColor = System.Drawing.Color.Transparent
    Me.MarkAllSameButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.MarkAllSameButton.Image = My.Resources.Resources.markallsame
    Me.MarkAllSameButton.Location = New System.Drawing.Point(254, 305)
    Me.MarkAllSameButton.Name = "MarkAllSameButton"
    Me.MarkAllSameButton.Size = New System.Drawing.Size(113, 24)
    Me.MarkAllSameButton.TabIndex = 139
    Me.ToolTips.SetToolTip(Me.MarkAllSameButton, "Mark all 20 cards the same.")
    '
    'RandomAllCardsButton
    '
    Me.RandomAllCardsButton.BackColor = System.Drawing.Color.Transparent
    Me.RandomAllCardsButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.RandomAllCardsButton.Image = My.Resources.Resources.randomall
    Me.RandomAllCardsButton.Location = New System.Drawing.Point(367, 305)
    Me.RandomAllCardsButton.Name = "RandomAllCardsButton"
    Me.RandomAllCardsButton.Size = New System.Drawing.Size(113, 24)
    Me.RandomAllCardsButton.TabIndex = 140
    Me.ToolTips.SetToolTip(Me.RandomAllCardsButton, "Randomly mark all 20 cards.")
    '
    'RandomThisCardButton
    '
    Me.RandomThisCardButton.BackColor = System.Drawing.Color.Transparent
    Me.RandomThisCardButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.RandomThisCardButton.Image = My.Resources.Resources.randomthisboard
    Me.RandomThisCardButton.Location = New System.Drawing.Point(479, 305)
    Me.RandomThisCardButton.Name = "RandomThisCardButton"
    Me.RandomThisCardButton.Size = New System.Drawing.Size(113, 24)
    Me.RandomThisCardButton.TabIndex = 141
    Me.ToolTips.SetToolTip(Me.RandomThisCardButton, "Randomly mark this card.")
    '
    'ClearThisCardButton
    '
    Me.ClearThisCardButton.BackColor = System.Drawing.Color.Transparent
    Me.ClearThisCardButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.ClearThisCardButton.Image = My.Resources.Resources.clearthiscard
    Me.ClearThisCardButton.Location = New System.Drawing.Point(141, 305)
    Me.ClearThisCardButton.Name = "ClearThisCardButton"
    Me.ClearThisCardButton.Size = New System.Drawing.Size(113, 24)
    Me.ClearThisCardButton.TabIndex = 138
    Me.ToolTips.SetToolTip(Me.ClearThisCardButton, "Clear current card.")
    '
    'AutoPlayBack
    '
    Me.AutoPlayBack.BackgroundImage = My.Resources.Resources.autobackpix
    Me.AutoPlayBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.AutoPlayBack.Controls.Add(Me.AStatusLabel)
    Me.AutoPlayBack.Controls.Add(Me.AutoFrameLabel)
    Me.AutoPlayBack.Controls.Add(Me.AutoProgress)
    Me.AutoPlayBack.Location = New System.Drawing.Point(390, 345)
    Me.AutoPlayBack.Name = "AutoPlayBack"
    Me.AutoPlayBack.Size = New System.Drawing.Size(195, 120)
    Me.AutoPlayBack.TabIndex = 150
    Me.AutoPlayBack.Visible = False
    '
    'AStatusLabel
    '
    Me.AStatusLabel.BackColor = System.Drawing.Color.Transparent
    Me.AStatusLabel.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.AStatusLabel.Location = New System.Drawing.Point(24, 51)
    Me.AStatusLabel.Name = "AStatusLabel"
    Me.AStatusLabel.Size = New System.Drawing.Size(144, 19)
    Me.AStatusLabel.TabIndex = 152
    Me.AStatusLabel.Text = "125,000"
    Me.AStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'AutoFrameLabel
    '
    Me.AutoFrameLabel.BackColor = System.Drawing.Color.Transparent
    Me.AutoFrameLabel.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.AutoFrameLabel.Location = New System.Drawing.Point(25, 88)
    Me.AutoFrameLabel.Name = "AutoFrameLabel"
    Me.AutoFrameLabel.Size = New System.Drawing.Size(144, 19)
    Me.AutoFrameLabel.TabIndex = 151
    Me.AutoFrameLabel.Text = "125,000"
    Me.AutoFrameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'AutoProgress
    '
    Me.AutoProgress.ForeColor = System.Drawing.Color.Teal
    Me.AutoProgress.Location = New System.Drawing.Point(8, 11)
    Me.AutoProgress.MarqueeAnimationSpeed = 10
    Me.AutoProgress.Name = "AutoProgress"
    Me.AutoProgress.Size = New System.Drawing.Size(176, 17)
    Me.AutoProgress.Step = 1
    Me.AutoProgress.Style = System.Windows.Forms.ProgressBarStyle.Continuous
    Me.AutoProgress.TabIndex = 150
    '
    'Button4
    '
    Me.Button4.Location = New System.Drawing.Point(450, 534)
    Me.Button4.Name = "Button4"
    Me.Button4.Size = New System.Drawing.Size(57, 15)
    Me.Button4.TabIndex = 152
    Me.Button4.Text = "Button4"
    Me.Button4.UseVisualStyleBackColor = True
    Me.Button4.Visible = False
    '
    'Button5
    '
    Me.Button5.Location = New System.Drawing.Point(513, 534)
    Me.Button5.Name = "Button5"
    Me.Button5.Size = New System.Drawing.Size(57, 15)
    Me.Button5.TabIndex = 153
    Me.Button5.Text = "Button5"
    Me.Button5.UseVisualStyleBackColor = True
    Me.Button5.Visible = False
    '
    'frmMainboard
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
    Me.BackColor = System.Drawing.Color.Black
    Me.BackgroundImage = My.Resources.Resources.Main_Back2
    Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
    Me.ClientSize = New System.Drawing.Size(799, 600)
    Me.Controls.Add(Me.Button5)
    Me.Controls.Add(Me.Button4)
    Me.Controls.Add(Me.AutoPlayBack)
    Me.Controls.Add(Me.RandomThisCardButton)
    Me.Controls.Add(Me.RandomAllCardsButton)
    Me.Controls.Add(Me.MarkAllSameButton)
    Me.Controls.Add(Me.ClearThisCardButton)
    Me.Controls.Add(Me.ClearAllCardsButton)
    Me.Controls.Add(Me.Label5)
    Me.Controls.Add(Me.GameSpeedBar)
    Me.Controls.Add(Me.Label4)
    Me.Controls.Add(Me.OverallReturnLabel)
    Me.Controls.Add(Me.OverallDealtLabel)
    Me.Controls.Add(Me.OverallWonLabel)
    Me.Controls.Add(Me.OverallBetLabel)
    Me.Controls.Add(Me.Label3)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.Button3)
    Me.Controls.Add(Me.Button2)
    Me.Controls.Add(Me.Button1)
    Me.Controls.Add(Me.CardPayoutLabel19)
    Me.Controls.Add(Me.CardPayoutLabel18)
    Me.Controls.Add(Me.CardPayoutLabel17)
    Me.Controls.Add(Me.CardPayoutLabel16)
    Me.Controls.Add(Me.CardPayoutLabel15)
    Me.Controls.Add(Me.CardPayoutLabel14)
    Me.Controls.Add(Me.CardPayoutLabel13)
    Me.Controls.Add(Me.CardPayoutLabel12)
    Me.Controls.Add(Me.CardPayoutLabel11)
    Me.Controls.Add(Me.CardPayoutLabel10)
    Me.Controls.Add(Me.CardPayoutLabel9)
    Me.Controls.Add(Me.CardPayoutLabel8)
    Me.Controls.Add(Me.CardPayoutLabel7)
    Me.Controls.Add(Me.CardPayoutLabel6)
    Me.Controls.Add(Me.CardPayoutLabel5)
    Me.Controls.Add(Me.CardPayoutLabel4)
    Me.Controls.Add(Me.CardPayoutLabel3)
    Me.Controls.Add(Me.CardPayoutLabel2)
    Me.Controls.Add(Me.CardPayoutLabel1)
    Me.Controls.Add(Me.CardPayoutLabel0)
    Me.Controls.Add(Me.PlayMaxButton)
    Me.Controls.Add(Me.BetOneButton)
    Me.Controls.Add(Me.OptionsButton)
    Me.Controls.Add(Me.AutoPlayButton)
    Me.Controls.Add(Me.CashOutButton)
    Me.Controls.Add(Me.MarkCardsButton)
    Me.Controls.Add(Me.Start_Button)
    Me.Controls.Add(Me.TopSet11)
    Me.Controls.Add(Me.TopSet10)
    Me.Controls.Add(Me.TopSet20)
    Me.Controls.Add(Me.TopSet19)
    Me.Controls.Add(Me.TopSet18)
    Me.Controls.Add(Me.TopSet17)
    Me.Controls.Add(Me.TopSet16)
    Me.Controls.Add(Me.TopSet15)
    Me.Controls.Add(Me.TopSet14)
    Me.Controls.Add(Me.TopSet13)
    Me.Controls.Add(Me.TopSet12)
    Me.Controls.Add(Me.TopSet9)
    Me.Controls.Add(Me.TopSet8)
    Me.Controls.Add(Me.TopSet7)
    Me.Controls.Add(Me.TopSet6)
    Me.Controls.Add(Me.TopSet5)
    Me.Controls.Add(Me.TopSet4)
    Me.Controls.Add(Me.TopSet3)
    Me.Controls.Add(Me.TopSet2)
    Me.Controls.Add(Me.CenterStatusLabel)
    Me.Controls.Add(Me.SpotMarkedLabel19)
    Me.Controls.Add(Me.SpotMarkedLabel18)
    Me.Controls.Add(Me.SpotMarkedLabel17)
    Me.Controls.Add(Me.SpotMarkedLabel16)
    Me.Controls.Add(Me.SpotMarkedLabel15)
    Me.Controls.Add(Me.SpotMarkedLabel14)
    Me.Controls.Add(Me.SpotMarkedLabel13)
    Me.Controls.Add(Me.SpotMarkedLabel12)
    Me.Controls.Add(Me.SpotMarkedLabel11)
    Me.Controls.Add(Me.SpotMarkedLabel10)
    Me.Controls.Add(Me.SpotMarkedLabel9)
    Me.Controls.Add(Me.SpotMarkedLabel8)
    Me.Controls.Add(Me.SpotMarkedLabel7)
    Me.Controls.Add(Me.SpotMarkedLabel6)
    Me.Controls.Add(Me.SpotMarkedLabel5)
    Me.Controls.Add(Me.SpotMarkedLabel4)
    Me.Controls.Add(Me.SpotMarkedLabel3)
    Me.Controls.Add(Me.SpotMarkedLabel2)
    Me.Controls.Add(Me.SpotMarkedLabel1)
    Me.Controls.Add(Me.SpotMarkedLabel0)
    Me.Controls.Add(Me.AmountBetLabel)
    Me.Controls.Add(Me.TopHitsLabel19)
    Me.Controls.Add(Me.TopHitsLabel18)
    Me.Controls.Add(Me.TopHitsLabel17)
    Me.Controls.Add(Me.TopHitsLabel16)
    Me.Controls.Add(Me.TopHitsLabel15)
    Me.Controls.Add(Me.TopHitsLabel14)
    Me.Controls.Add(Me.TopHitsLabel13)
    Me.Controls.Add(Me.TopHitsLabel12)
    Me.Controls.Add(Me.TopHitsLabel11)
    Me.Controls.Add(Me.TopHitsLabel10)
    Me.Controls.Add(Me.TopHitsLabel9)
    Me.Controls.Add(Me.TopHitsLabel8)
    Me.Controls.Add(Me.TopHitsLabel7)
    Me.Controls.Add(Me.TopHitsLabel6)
    Me.Controls.Add(Me.TopHitsLabel5)
    Me.Controls.Add(Me.TopHitsLabel4)
    Me.Controls.Add(Me.TopHitsLabel3)
    Me.Controls.Add(Me.TopHitsLabel2)
    Me.Controls.Add(Me.TopHitsLabel1)
    Me.Controls.Add(Me.TopHitsLabel0)
    Me.Controls.Add(Me.TopSet1)
    Me.Controls.Add(Me.CreditsLabel)
    Me.Controls.Add(Me.AmountWonLabel)
    Me.DoubleBuffered = True
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.KeyPreview = True
    Me.Name = "frmMainboard"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "20 Card Keno"
    CType(Me.GameSpeedBar, System.ComponentModel.ISupportInitialize).EndInit()
    Me.AutoPlayBack.ResumeLayout(False)
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
End Class

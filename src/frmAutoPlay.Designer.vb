<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAutoPlay
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.AutoCreditsLabel = New System.Windows.Forms.Label()
        Me.AutoBetLabel = New System.Windows.Forms.Label()
        Me.AmountOfAutoPlayLabel = New System.Windows.Forms.Label()
        Me.AutoSlider = New System.Windows.Forms.TrackBar()
        Me.DemoLabel = New System.Windows.Forms.Label()
        Me.RunAutoButton = New System.Windows.Forms.Button()
        Me.AutoCancelButton = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.FastModeOff = New System.Windows.Forms.RadioButton()
        Me.FastModeOn = New System.Windows.Forms.RadioButton()
        CType(Me.AutoSlider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'AutoCreditsLabel
        '
        Me.AutoCreditsLabel.BackColor = System.Drawing.Color.Transparent
        Me.AutoCreditsLabel.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoCreditsLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AutoCreditsLabel.Location = New System.Drawing.Point(330, 275)
        Me.AutoCreditsLabel.Name = "AutoCreditsLabel"
        Me.AutoCreditsLabel.Size = New System.Drawing.Size(148, 20)
        Me.AutoCreditsLabel.TabIndex = 0
        Me.AutoCreditsLabel.Text = "100,000,000,000"
        Me.AutoCreditsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AutoBetLabel
        '
        Me.AutoBetLabel.BackColor = System.Drawing.Color.Transparent
        Me.AutoBetLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoBetLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AutoBetLabel.Location = New System.Drawing.Point(405, 224)
        Me.AutoBetLabel.Name = "AutoBetLabel"
        Me.AutoBetLabel.Size = New System.Drawing.Size(60, 31)
        Me.AutoBetLabel.TabIndex = 1
        Me.AutoBetLabel.Text = "70"
        Me.AutoBetLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AmountOfAutoPlayLabel
        '
        Me.AmountOfAutoPlayLabel.BackColor = System.Drawing.Color.Transparent
        Me.AmountOfAutoPlayLabel.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountOfAutoPlayLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AmountOfAutoPlayLabel.Location = New System.Drawing.Point(391, 173)
        Me.AmountOfAutoPlayLabel.Name = "AmountOfAutoPlayLabel"
        Me.AmountOfAutoPlayLabel.Size = New System.Drawing.Size(85, 31)
        Me.AmountOfAutoPlayLabel.TabIndex = 2
        Me.AmountOfAutoPlayLabel.Text = "100,000"
        Me.AmountOfAutoPlayLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AutoSlider
        '
        Me.AutoSlider.AutoSize = False
        Me.AutoSlider.BackColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.AutoSlider.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AutoSlider.LargeChange = 25
        Me.AutoSlider.Location = New System.Drawing.Point(20, 122)
        Me.AutoSlider.Maximum = 50000
        Me.AutoSlider.Minimum = 1
        Me.AutoSlider.Name = "AutoSlider"
        Me.AutoSlider.Size = New System.Drawing.Size(455, 36)
        Me.AutoSlider.TabIndex = 3
        Me.AutoSlider.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.AutoSlider.Value = 1
        '
        'DemoLabel
        '
        Me.DemoLabel.AutoSize = True
        Me.DemoLabel.BackColor = System.Drawing.Color.Transparent
        Me.DemoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DemoLabel.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.DemoLabel.Location = New System.Drawing.Point(125, 161)
        Me.DemoLabel.Name = "DemoLabel"
        Me.DemoLabel.Size = New System.Drawing.Size(218, 13)
        Me.DemoLabel.TabIndex = 4
        Me.DemoLabel.Text = "Demo Version is Limited To 50 Draws"
        '
        'RunAutoButton
        '
        Me.RunAutoButton.AutoSize = True
        Me.RunAutoButton.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.RunAutoButton.Image = My.Resources.Resources.runautolit
        Me.RunAutoButton.Location = New System.Drawing.Point(348, 304)
        Me.RunAutoButton.Name = "RunAutoButton"
        Me.RunAutoButton.Size = New System.Drawing.Size(137, 35)
        Me.RunAutoButton.TabIndex = 5
        Me.RunAutoButton.UseVisualStyleBackColor = True
        '
        'AutoCancelButton
        '
        Me.AutoCancelButton.AutoSize = True
        Me.AutoCancelButton.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AutoCancelButton.Image = My.Resources.Resources.cancelautolit
        Me.AutoCancelButton.Location = New System.Drawing.Point(212, 304)
        Me.AutoCancelButton.Name = "AutoCancelButton"
        Me.AutoCancelButton.Size = New System.Drawing.Size(137, 35)
        Me.AutoCancelButton.TabIndex = 6
        Me.AutoCancelButton.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.FastModeOff)
        Me.Panel1.Controls.Add(Me.FastModeOn)
        Me.Panel1.Location = New System.Drawing.Point(39, 243)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(156, 30)
        Me.Panel1.TabIndex = 8
        '
        'FastModeOff
        '
        Me.FastModeOff.AutoSize = True
        Me.FastModeOff.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FastModeOff.ForeColor = System.Drawing.Color.PeachPuff
        Me.FastModeOff.Location = New System.Drawing.Point(84, 1)
        Me.FastModeOff.Name = "FastModeOff"
        Me.FastModeOff.Size = New System.Drawing.Size(67, 26)
        Me.FastModeOff.TabIndex = 1
        Me.FastModeOff.TabStop = True
        Me.FastModeOff.Text = "OFF"
        Me.FastModeOff.UseVisualStyleBackColor = True
        '
        'FastModeOn
        '
        Me.FastModeOn.AutoSize = True
        Me.FastModeOn.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FastModeOn.ForeColor = System.Drawing.Color.PeachPuff
        Me.FastModeOn.Location = New System.Drawing.Point(15, 1)
        Me.FastModeOn.Name = "FastModeOn"
        Me.FastModeOn.Size = New System.Drawing.Size(57, 26)
        Me.FastModeOn.TabIndex = 0
        Me.FastModeOn.TabStop = True
        Me.FastModeOn.Text = "ON"
        Me.FastModeOn.UseVisualStyleBackColor = True
        '
        'frmAutoPlay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BackgroundImage = My.Resources.Resources.autoplayback
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(500, 350)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.AutoCancelButton)
        Me.Controls.Add(Me.RunAutoButton)
        Me.Controls.Add(Me.DemoLabel)
        Me.Controls.Add(Me.AutoSlider)
        Me.Controls.Add(Me.AmountOfAutoPlayLabel)
        Me.Controls.Add(Me.AutoBetLabel)
        Me.Controls.Add(Me.AutoCreditsLabel)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmAutoPlay"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Form1"
        CType(Me.AutoSlider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AutoCreditsLabel As System.Windows.Forms.Label
    Friend WithEvents AutoBetLabel As System.Windows.Forms.Label
    Friend WithEvents AmountOfAutoPlayLabel As System.Windows.Forms.Label
    Friend WithEvents AutoSlider As System.Windows.Forms.TrackBar
    Friend WithEvents DemoLabel As System.Windows.Forms.Label
    Friend WithEvents RunAutoButton As System.Windows.Forms.Button
    Friend WithEvents AutoCancelButton As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents FastModeOff As System.Windows.Forms.RadioButton
    Friend WithEvents FastModeOn As System.Windows.Forms.RadioButton
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmOptions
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
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SoundCheckBox = New System.Windows.Forms.CheckBox()
        Me.ToolTipsCheckBox = New System.Windows.Forms.CheckBox()
        Me.SeedingCheckBox = New System.Windows.Forms.CheckBox()
        Me.OptionsOKButton = New System.Windows.Forms.Button()
        Me.OptionsCancelButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'SoundCheckBox
        '
        Me.SoundCheckBox.AutoSize = True
        Me.SoundCheckBox.Location = New System.Drawing.Point(20, 16)
        Me.SoundCheckBox.Name = "SoundCheckBox"
        Me.SoundCheckBox.Size = New System.Drawing.Size(57, 17)
        Me.SoundCheckBox.TabIndex = 0
        Me.SoundCheckBox.Text = "Sound"
        Me.ToolTip1.SetToolTip(Me.SoundCheckBox, "Play Sounds and Tunes")
        Me.SoundCheckBox.UseVisualStyleBackColor = True
        '
        'ToolTipsCheckBox
        '
        Me.ToolTipsCheckBox.AutoSize = True
        Me.ToolTipsCheckBox.Location = New System.Drawing.Point(20, 42)
        Me.ToolTipsCheckBox.Name = "ToolTipsCheckBox"
        Me.ToolTipsCheckBox.Size = New System.Drawing.Size(70, 17)
        Me.ToolTipsCheckBox.TabIndex = 1
        Me.ToolTipsCheckBox.Text = "Tool Tips"
        Me.ToolTip1.SetToolTip(Me.ToolTipsCheckBox, "Show Tool Tips")
        Me.ToolTipsCheckBox.UseVisualStyleBackColor = True
        '
        'SeedingCheckBox
        '
        Me.SeedingCheckBox.AutoSize = True
        Me.SeedingCheckBox.Location = New System.Drawing.Point(20, 68)
        Me.SeedingCheckBox.Name = "SeedingCheckBox"
        Me.SeedingCheckBox.Size = New System.Drawing.Size(109, 17)
        Me.SeedingCheckBox.TabIndex = 2
        Me.SeedingCheckBox.Text = "Random Seeding"
        Me.ToolTip1.SetToolTip(Me.SeedingCheckBox, "Keep Reseeding The Random Numbers")
        Me.SeedingCheckBox.UseVisualStyleBackColor = True
        '
        'OptionsOKButton
        '
        Me.OptionsOKButton.Location = New System.Drawing.Point(20, 100)
        Me.OptionsOKButton.Name = "OptionsOKButton"
        Me.OptionsOKButton.Size = New System.Drawing.Size(75, 23)
        Me.OptionsOKButton.TabIndex = 3
        Me.OptionsOKButton.Text = "OK"
        Me.OptionsOKButton.UseVisualStyleBackColor = True
        '
        'OptionsCancelButton
        '
        Me.OptionsCancelButton.Location = New System.Drawing.Point(105, 100)
        Me.OptionsCancelButton.Name = "OptionsCancelButton"
        Me.OptionsCancelButton.Size = New System.Drawing.Size(75, 23)
        Me.OptionsCancelButton.TabIndex = 4
        Me.OptionsCancelButton.Text = "Cancel"
        Me.OptionsCancelButton.UseVisualStyleBackColor = True
        '
        'FrmOptions
        '
        Me.AcceptButton = Me.OptionsOKButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.OptionsCancelButton
        Me.ClientSize = New System.Drawing.Size(200, 140)
        Me.Controls.Add(Me.OptionsCancelButton)
        Me.Controls.Add(Me.OptionsOKButton)
        Me.Controls.Add(Me.SeedingCheckBox)
        Me.Controls.Add(Me.ToolTipsCheckBox)
        Me.Controls.Add(Me.SoundCheckBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmOptions"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Options"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents SoundCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTipsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SeedingCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents OptionsOKButton As System.Windows.Forms.Button
    Friend WithEvents OptionsCancelButton As System.Windows.Forms.Button
End Class

Public Class FrmOptions

    'Shows The Current Choices Each Time The Dialog Opens
    Private Sub FrmOptions_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged

        If Me.Visible Then
            SoundCheckBox.Checked = bSoundEnabled
            ToolTipsCheckBox.Checked = bToolTips
            SeedingCheckBox.Checked = SeedSwitch
        End If

    End Sub

    ''' <summary>
    ''' Applies the choices as InitiateValues does at start. writefile saves all three at Cash Out.
    ''' </summary>
    Private Sub OptionsOKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsOKButton.Click

        bSoundEnabled = SoundCheckBox.Checked
        bToolTips = ToolTipsCheckBox.Checked

        ToolTip1.Active = bToolTips
        frmMainboard.ToolTips.Active = bToolTips
        frmAutoPlay.ToolTip1.Active = bToolTips

        ' A seeding loop already running is left alone, so only one ever runs.
        If SeedingCheckBox.Checked <> SeedSwitch Then RunSeeding(SeedingCheckBox.Checked)

        Me.Close()

    End Sub

    Private Sub OptionsCancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsCancelButton.Click

        Me.Close()

    End Sub

End Class

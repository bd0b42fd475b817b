Partial Class frmMainboard
	Inherits System.Windows.Forms.Form

    Enum BackCoor
        W = 562 + 4
        H = 403 + 9
        X = 26 + 3
        Y = 108 + 3
    End Enum


    Structure Coor
        Dim W As Integer
        Dim H As Integer
        Dim X As Integer
        Dim Y As Integer


    End Structure

    Friend WithEvents ClearThisCardButton As System.Windows.Forms.Label
    Friend WithEvents AutoPlayBack As System.Windows.Forms.Panel
    Friend WithEvents AutoFrameLabel As System.Windows.Forms.Label
    Public WithEvents AutoProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents AStatusLabel As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
End Class

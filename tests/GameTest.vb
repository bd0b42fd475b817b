Imports System.IO
Imports System.Reflection
Imports _20Card.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the game as the program does, in a fresh state, and drives it as a player does. The run
''' has a home of its own (test.runsettings), so no player's save file or settings are touched.
''' </summary>
Public MustInherit Class GameTest
    Implements IDisposable

    Protected frm As frmMainboard
    ' Every message box the game shows is answered, and its text kept here.
    Protected ReadOnly sMessages As New List(Of String)
    ' What the DirectX stand-in writes.
    Protected ReadOnly oSound As New StringWriter
    Private ReadOnly oConsole As TextWriter = Console.Out
    Private WithEvents tmrAnswer As New Timer With {.Interval = 20}
    Private ReadOnly oPending As New List(Of Tuple(Of Func(Of Boolean), Action))

    Protected Shared ReadOnly sSaveFile As String = Path.Combine(FileIO.SpecialDirectories.CurrentUserApplicationData, "Data.dat")

    Protected Sub New()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Assert.StartsWith("/tmp/20Card.Tests.home", sSaveFile)
        Console.SetOut(oSound)
        tmrAnswer.Start()
    End Sub

    ''' <summary>
    ''' A new start: the game's module state as a new process has it, then the main form as
    ''' MyApplication creates it.
    ''' </summary>
    Protected Function StartGame(Optional ByVal bKeepSave As Boolean = False) As frmMainboard
        If Not bKeepSave AndAlso File.Exists(sSaveFile) Then File.Delete(sSaveFile)
        For Each oField As FieldInfo In GetType(GlobalRoutines).GetFields(BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic)
            If oField.FieldType.IsArray Then
                Array.Clear(oField.GetValue(Nothing), 0, CType(oField.GetValue(Nothing), Array).Length)
            ElseIf Not oField.IsLiteral Then
                oField.SetValue(Nothing, If(oField.FieldType.IsValueType, Activator.CreateInstance(oField.FieldType), Nothing))
            End If
        Next
        frm = MyProject.Forms.frmMainboard
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    ''' <summary>
    ''' Does aAction once, as soon as fReady holds, while the game runs or waits on a dialog.
    ''' </summary>
    Protected Sub WhenReady(ByVal fReady As Func(Of Boolean), ByVal aAction As Action)
        oPending.Add(Tuple.Create(fReady, aAction))
    End Sub

    ''' <summary>
    ''' Does aAction once on the dialog of type T when it shows.
    ''' </summary>
    Protected Sub OnDialog(Of T As Form)(ByVal aAction As Action(Of T))
        WhenReady(Function() OpenForm(Of T)() IsNot Nothing, Sub() aAction(OpenForm(Of T)()))
    End Sub

    Protected Shared Function OpenForm(Of T As Form)() As T
        For Each oForm As Form In Application.OpenForms
            If TypeOf oForm Is T AndAlso oForm.Visible Then Return CType(oForm, T)
        Next
        Return Nothing
    End Function

    Private Sub tmrAnswer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrAnswer.Tick
        For Each oForm As Form In Application.OpenForms
            If oForm.GetType().Name = "MessageBoxForm" Then
                sMessages.Add(CStr(oForm.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(oForm)))
                oForm.Close()
                Return
            End If
        Next
        For Each oItem In oPending.ToArray()
            If oItem.Item1.Invoke() Then
                oPending.Remove(oItem)
                oItem.Item2.Invoke()
                Return
            End If
        Next
    End Sub

    ''' <summary>
    ''' A mouse click on a control, which must be showing and enabled: down, up, then the click.
    ''' </summary>
    Protected Sub Press(ByVal ctl As Control)
        Assert.True(ctl.Visible AndAlso ctl.Enabled, ctl.Name & " is not there to press")
        Dim oArgs As New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0)
        Raise(ctl, "OnMouseDown", oArgs)
        Raise(ctl, "OnMouseUp", oArgs)
        Raise(ctl, "OnClick", oArgs)
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' A click on board spot iSpot (0 to 79), at the spot's middle.
    ''' </summary>
    Protected Sub ClickSpot(ByVal iSpot As Integer)
        Dim iRowTop() As Integer = {117, 163, 211, 258, 333, 380, 427, 473}
        ClickBoard(33 + (iSpot Mod 10) * 56 + 25, iRowTop(iSpot \ 10) + 20)
    End Sub

    Protected Sub ClickBoard(ByVal x As Integer, ByVal y As Integer)
        Raise(frm, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, x, y, 0))
    End Sub

    Protected Sub PressKey(ByVal ParamArray kKeys() As Keys)
        For Each kKey As Keys In kKeys
            Raise(frm, "OnKeyDown", New KeyEventArgs(kKey))
        Next
    End Sub

    ''' <summary>
    ''' Runs one of frmMainboard's own routines, for the rules no player can set up.
    ''' </summary>
    Protected Sub Run(ByVal sRoutine As String)
        GetType(frmMainboard).GetMethod(sRoutine, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(frm, Nothing)
    End Sub

    Protected Shared Sub Raise(ByVal ctl As Control, ByVal sMethod As String, ByVal oArgs As EventArgs)
        ctl.GetType().GetMethod(sMethod, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(ctl, {oArgs})
    End Sub

    ''' <summary>
    ''' Mark Cards, then the given spots on card A.
    ''' </summary>
    Protected Sub MarkCardA(ByVal ParamArray iSpots() As Integer)
        Press(frm.MarkCardsButton)
        For Each iSpot As Integer In iSpots
            ClickSpot(iSpot)
        Next
    End Sub

    ''' <summary>
    ''' The fastest draw, spots 0 and 1 marked on card A, and iBets presses of Bet One.
    ''' </summary>
    Protected Sub MarkAndBet(ByVal iBets As Integer)
        FastestDraw()
        MarkCardA(0, 1)
        For iPress As Integer = 1 To iBets
            Press(frm.BetOneButton)
        Next
    End Sub

    ''' <summary>
    ''' A card's count of marks and hits and its bet, as a round leaves them for PayMe.
    ''' </summary>
    Protected Sub SetCard(ByVal iCard As Integer, ByVal iMarks As Integer, ByVal iHits As Integer, ByVal iBet As Integer)
        frm.iMarked(iCard) = iMarks
        frm.iTotalSpotsHit(iCard) = iHits
        frm.iAmountBetPerBoard(iCard) = iBet
    End Sub

    ''' <summary>
    ''' The draw speed bar moved to its fastest, as a player would before a round.
    ''' </summary>
    Protected Sub FastestDraw()
        Slide(frm.GameSpeedBar, frm.GameSpeedBar.Minimum)
    End Sub

    ''' <summary>
    ''' A slider dragged to iValue.
    ''' </summary>
    Protected Shared Sub Slide(ByVal oBar As TrackBar, ByVal iValue As Integer)
        oBar.Value = iValue
        Raise(oBar, "OnScroll", EventArgs.Empty)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        tmrAnswer.Stop()
        SeedSwitch = False
        Console.SetOut(oConsole)
        MyProject.Forms.frmMainboard = Nothing
        MyProject.Forms.frmAutoPlay = Nothing
        MyProject.Forms.FrmOptions = Nothing
    End Sub

End Class

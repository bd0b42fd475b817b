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

    Protected Shared ReadOnly sSaveFile As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "20Card", "20Card", "1.0.0", "Data.dat")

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

    Private Sub tmrAnswer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrAnswer.Tick
        For Each oForm As Form In Application.OpenForms
            If oForm.GetType().Name = "MessageBoxForm" Then
                sMessages.Add(CStr(oForm.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(oForm)))
                oForm.Close()
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' A mouse click on a control: down, up, then the click.
    ''' </summary>
    Protected Sub Press(ByVal ctl As Control)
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
        Raise(frm, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 33 + (iSpot Mod 10) * 56 + 25, iRowTop(iSpot \ 10) + 20, 0))
    End Sub

    Protected Sub KeyPress(ByVal kKey As Keys)
        Raise(frm, "OnKeyDown", New KeyEventArgs(kKey))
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
    ''' The draw speed bar moved to its fastest, as a player would before a round.
    ''' </summary>
    Protected Sub FastestDraw()
        frm.GameSpeedBar.Value = frm.GameSpeedBar.Minimum
        Raise(frm.GameSpeedBar, "OnScroll", EventArgs.Empty)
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

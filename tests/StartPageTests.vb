Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Checks the start page through UiTest's helpers. Program start must show Form1. Button1 must open
''' the team page with all seven photos. Each sheet button must open its modal dialog showing an
''' image, and the answer must close the dialog with the matching result.
''' </summary>
Public Class StartPageTests
    Inherits UiTest

    <Fact>
    Public Sub ProgramStartShowsStartPage()
        ' The entry point gets an empty argument array; WhenShown's timer closes the first new
        ' visible window, so the invoke can return.
        Dim shown As Form = WhenShown(Sub() GetType(MelveVel.Form1).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}}),
                                      Sub(form) form.Close())
        Assert.IsType(Of MelveVel.Form1)(shown)
    End Sub

    <Fact>
    Public Sub TeamButtonOpensTeamPage()
        Dim start As New MelveVel.Form1
        start.Show()
        Click(start, "Button1")
        ' Single fails on none or several, relying on Dispose having closed all forms after
        ' earlier tests.
        Dim team As MelveVel.Form4 = OpenForms(Of MelveVel.Form4)().Single()
        Assert.True(team.Visible)
        For photo As Integer = 1 To 7
            Assert.NotNull(CType(Find(team, "PictureBox" & photo), PictureBox).Image)
        Next
        ' Compared verbatim, including the CRLF and the leading spaces.
        Assert.Equal("Michael Hofmann" & vbCrLf & "      13.07.1958", Find(team, "Label1").Text)
    End Sub

    ''' <summary>
    ''' Names ending in _Button are clicked; others are Keys names pressed into the dialog, where
    ''' Escape must cancel and Enter confirm.
    ''' </summary>
    <Theory>
    <InlineData("Button2", "Dialog1", "OK_Button", DialogResult.OK)>
    <InlineData("Button2", "Dialog1", "Escape", DialogResult.Cancel)>
    <InlineData("Button3", "Dialog2", "Enter", DialogResult.OK)>
    <InlineData("Button3", "Dialog2", "Cancel_Button", DialogResult.Cancel)>
    <InlineData("Button4", "Dialog3", "Enter", DialogResult.OK)>
    <InlineData("Button4", "Dialog3", "Cancel_Button", DialogResult.Cancel)>
    Public Sub SheetButtonShowsSheetUntilAnswered(ByVal button As String, ByVal dialog As String, ByVal answer As String, ByVal expected As DialogResult)
        Dim start As New MelveVel.Form1
        start.Show()
        Dim sheet As System.Drawing.Image = Nothing
        Dim closedByAnswer As Boolean
        Dim shown As Form = WhenShown(Sub() Click(start, button),
                                       Sub(modal)
                                           sheet = CType(Find(modal, "PictureBox1"), PictureBox).Image
                                           ' Press parses the name through the Keys enum and sends
                                           ' a key-down through the focused control's
                                           ' preprocessing.
                                           If answer.EndsWith("_Button") Then Click(modal, answer) Else Press(modal, answer)
                                           ' Read inside the callback, because WhenShown would
                                           ' otherwise close a still-visible modal itself and hide
                                           ' a failure.
                                           closedByAnswer = Not modal.Visible
                                       End Sub)
        Assert.Equal("MelveVel." & dialog, shown.GetType().FullName)
        Assert.NotNull(sheet)
        Assert.True(closedByAnswer)
        ' The closed form keeps its DialogResult, so the returned form still tells how it was
        ' answered.
        Assert.Equal(expected, shown.DialogResult)
    End Sub
End Class

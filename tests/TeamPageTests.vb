Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Exercises the team page. Clicking a photo or name speaks a greeting through the recording
''' espeak-ng. Three controls then open a further form on top. One button closes the page, and the
''' other also brings back the start page. xUnit builds the class anew for each test, so each test
''' gets a fresh Form4 and an empty speech log.
''' </summary>
Public Class TeamPageTests
    Inherits UiTest

    Private ReadOnly Team As New MelveVel.Form4

    Public Sub New()
        ' Runs after UiTest's constructor has deleted the log, so only this test's speech is
        ' recorded.
        Team.Show()
    End Sub

    ''' <summary>
    ''' Greetings are matched verbatim, with hyphens and spaces, since they are exactly the text
    ''' handed to espeak-ng.
    ''' </summary>
    <Theory>
    <InlineData("PictureBox3", "Hello - i am - Tho-mas")>
    <InlineData("PictureBox4", "Hello - i am Bernd")>
    <InlineData("PictureBox5", "Hello - i am - Jen-s")>
    <InlineData("PictureBox6", "Hello - i am - U-we")>
    <InlineData("PictureBox7", "Hello - i am - Mar-kus")>
    <InlineData("Label1", "Hello - i am - Mi-chael")>
    <InlineData("Label2", "Hello - i am - Pe-ter")>
    <InlineData("Label3", "Hello - i am - Tho-mas")>
    <InlineData("Label4", "Hello - i am - Ber-nd")>
    <InlineData("Label5", "Hello - i am - Jen-s")>
    <InlineData("Label7", "Hello - i am - U- we")>
    <InlineData("Label8", "Hello - i am - Mar-kus")>
    Public Sub PhotoOrNameSpeaksItsGreeting(ByVal control As String, ByVal greeting As String)
        Click(Team, control)
        ' The log is read right after the click, which works because SpVoice.Speak waits for
        ' espeak-ng, half-second sleep included.
        Assert.Equal(New String() {greeting}, Spoken())
    End Sub

    <Fact>
    Public Sub MichaelsPhotoGreetsThenOpensForm12AboveTeamPage()
        Click(Team, "PictureBox1")
        Assert.Equal(New String() {"Hello - i am - Mi-chael"}, Spoken())
        Dim form12 As MelveVel.Form12 = OpenForms(Of MelveVel.Form12)().Single()
        ' TopMost keeps the opened form above the team page.
        Assert.True(form12.Visible AndAlso form12.TopMost)
    End Sub

    <Fact>
    Public Sub PetersPhotoShowsMessageThenGreetsThenOpensForm13()
        Dim spokenWhileMessageUp As String() = Nothing
        ' The message box blocks the click, so WhenShown's timer reads the log while it is up,
        ' then closes it.
        Dim message As Form = WhenShown(Sub() Click(Team, "PictureBox2"),
                                         Sub(box)
                                             spokenWhileMessageUp = Spoken()
                                             box.Close()
                                         End Sub)
        ' The box's text is found by scanning its private instance fields for the exact string.
        Assert.Contains(message.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic),
                        Function(field) "Hallo, jetzt rede - - ich!".Equals(field.GetValue(message)))
        ' An empty log proves the greeting comes only after the message is dismissed.
        Assert.Empty(spokenWhileMessageUp)
        Assert.Equal(New String() {"Hello - i am - Pe-ter"}, Spoken())
        Dim form13 As MelveVel.Form13 = OpenForms(Of MelveVel.Form13)().Single()
        Assert.True(form13.Visible AndAlso form13.TopMost)
    End Sub

    <Fact>
    Public Sub TeamLabelThanksThenOpensForm11()
        Click(Team, "Label9")
        Assert.Equal(New String() {"Hello - thanks - you"}, Spoken())
        Dim form11 As MelveVel.Form11 = OpenForms(Of MelveVel.Form11)().Single()
        Assert.True(form11.Visible AndAlso form11.TopMost)
    End Sub

    <Fact>
    Public Sub CloseButtonClosesTeamPage()
        Click(Team, "Button2")
        ' A modeless form disposes on Close, so IsDisposed shows it was closed, not hidden.
        Assert.True(Team.IsDisposed)
        Assert.Empty(OpenForms(Of MelveVel.Form1)())
    End Sub

    <Fact>
    Public Sub StartPageButtonClosesTeamPageAndShowsStartPage()
        Click(Team, "Button3")
        Assert.True(Team.IsDisposed)
        ' Exactly one start page must exist, and it must be visible.
        Assert.True(OpenForms(Of MelveVel.Form1)().Single().Visible)
    End Sub
End Class

''' <summary>
''' Plays a spoken greeting through the SAPI text-to-speech voice when one of several pictures or
''' labels is clicked, and some clicks then open another form. Each picture and its matching label
''' speak the same introduction, for example PictureBox1 and Label1 both say the Michael greeting.
''' No state is shared: every handler creates its own voice object and form instances. The buttons
''' either close this window or swap it for a new Form1.
''' </summary>
Public Class Form4

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Button2 only closes this form and opens nothing in its place.
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The rest of the handler still runs after Close, so a fresh Form1 instance is created and
        ' shown instead of any existing one being reused.
        Me.Close()
        Dim Form1 As New Form1
        Form1.Show()
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click

        ' Speak is called without flags, so it runs synchronously. The click handler and the UI
        ' thread wait until the whole phrase has been spoken.
        Dim MySpeech As New SpeechLib.SpVoice
        MySpeech.Speak("Hello - i am Bernd")
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        ' Labels repeat their picture's greeting, so a click on either the caption or the image
        ' gives the same result.
        Dim MySpeech As New SpeechLib.SpVoice
        MySpeech.Speak("Hello - i am - Mi-chael")
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        Dim MySpeech As New SpeechLib.SpVoice
        MySpeech.Speak("Hello - i am - Tho-mas")
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Dim MySpeech As New SpeechLib.SpVoice
        MySpeech.Speak("Hello - i am - Pe-ter")
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Dim MySpeech As New SpeechLib.SpVoice
        MySpeech.Speak("Hello - i am - Ber-nd")
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        Dim MySpeech As New SpeechLib.SpVoice
        MySpeech.Speak("Hello - i am - U- we")
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Dim MySpeech As New SpeechLib.SpVoice
        MySpeech.Speak("Hello - i am - Mi-chael")
        ' Form12 opens only once the greeting has finished. Form12 is TopMost like this form, so it
        ' opens above it.
        Dim form12 As New Form12
        form12.Show()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' The message box is modal, which fixes the order. The user dismisses it first, then the
        ' greeting plays to the end, and only then does Form13 appear.
        MsgBox("Hallo, jetzt rede - - ich!")
        Dim MySpeech As New SpeechLib.SpVoice
        MySpeech.Speak("Hello - i am - Pe-ter")
        ' A new Form13 is created on every click, so repeated clicks open several independent
        ' windows.
        Dim form13 As New Form13
        form13.Show()
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Dim MySpeech As New SpeechLib.SpVoice
        MySpeech.Speak("Hello - i am - Tho-mas")
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        Dim MySpeech As New SpeechLib.SpVoice
        MySpeech.Speak("Hello - i am - U-we")
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        Dim myspeech As New SpeechLib.SpVoice
        myspeech.Speak("Hello - i am - Jen-s")
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        Dim MySpeech As New SpeechLib.SpVoice
        MySpeech.Speak("Hello - i am - Mar-kus")
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        Dim MySpeech As New SpeechLib.SpVoice
        MySpeech.Speak("Hello - i am - Jen-s")
    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        Dim MySpeech As New SpeechLib.SpVoice
        MySpeech.Speak("Hello - i am - Mar-kus")
    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        Dim MySpeech As New SpeechLib.SpVoice
        MySpeech.Speak("Hello - thanks - you")
        ' Form11 opens only after the thank-you has finished speaking, and this form stays open
        ' beneath it.
        Dim form11 As New Form11
        form11.Show()
    End Sub

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class

''' <summary>
''' Start page: opens the team page and the three product sheets.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Show returns at once, so the team page is modeless and the start page stays usable.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Form4 As New Form4
        Form4.Show()
    End Sub

    ''' <summary>
    ''' ShowDialog blocks until the sheet is answered; the returned DialogResult is not read.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim Dialog1 As New Dialog1
        Dialog1.ShowDialog()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim Dialog2 As New Dialog2
        Dialog2.ShowDialog()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim Dialog3 As New Dialog3
        Dialog3.ShowDialog()
    End Sub
End Class

''' <summary>
''' Picture viewer window: Button2 opens a file dialog, and once the user confirms a file, that file
''' is loaded into PictureBox1; Button1 closes the window.
''' </summary>
Public Class Bildansicht1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        PictureBox1.Image = Image.FromFile(OpenFileDialog1.FileName)
    End Sub
End Class

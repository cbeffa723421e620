''' <summary>
''' Prints a chosen text file: Button2 opens the dialog, a confirmed file's path appears in Label1,
''' and Button3 starts printing only when the dialog's FileName is not empty. PrintDocument1 raises
''' BeginPrint first, which fills the shared queue Zeilen with the file's lines, read at print time.
''' Each PrintPage then hands that queue to Seite, which dequeues the lines that fit and asks for
''' another page while lines remain.
''' </summary>
Public Class Drucken

    Private Zeilen As Queue(Of String)

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        Label1.Text = OpenFileDialog1.FileName
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If OpenFileDialog1.FileName <> "" Then PrintDocument1.Print()
    End Sub

    Private Sub PrintDocument1_BeginPrint(ByVal sender As System.Object, ByVal e As PrintEventArgs) Handles PrintDocument1.BeginPrint
        Zeilen = New Queue(Of String)(IO.File.ReadAllLines(OpenFileDialog1.FileName))
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Seite(Zeilen, Me.Font, e)
    End Sub
End Class

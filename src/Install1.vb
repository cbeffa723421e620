Public Class Install1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            Installieren(FolderBrowserDialog1.SelectedPath)
        End If
    End Sub

    ''' <summary>
    ''' Copies the files of the program's folder into Ordner and says where.
    ''' </summary>
    Public Sub Installieren(ByVal Ordner As String)
        For Each Datei As String In My.Computer.FileSystem.GetFiles(My.Application.Info.DirectoryPath)
            Dim Ziel As String = IO.Path.GetFullPath(IO.Path.Combine(Ordner, IO.Path.GetFileName(Datei)))
            ' In the program's own folder the file is already there; copying it onto itself would empty it.
            If Ziel <> Datei Then My.Computer.FileSystem.CopyFile(Datei, Ziel, True)
        Next
        MsgBox("Ugarit ist installiert in " & Ordner)
    End Sub
End Class

''' <summary>
''' Button2 closes this window; Button9 closes it and opens a fresh ugarit window in its place.
''' </summary>
Public Class Form3

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.Close()
        Dim ugaritForm As New ugarit
        ugaritForm.Show()
    End Sub
End Class

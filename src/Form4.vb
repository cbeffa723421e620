''' <summary>
''' Page with three exits: Button2 just closes it, Button3 closes it and shows a new Form3, and
''' Button9 closes it and shows a new ugarit window.
''' </summary>
Public Class Form4

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
        Dim Form3 As New Form3
        Form3.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.Close()
        Dim ugaritForm As New ugarit
        ugaritForm.Show()
    End Sub
End Class

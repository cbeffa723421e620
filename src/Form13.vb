''' <summary>
''' Each button closes this form; two of them then open another form, Form3 or ugarit.
''' </summary>
Public Class Form13

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Close does not end this handler, so the following lines still create and show the next
        ' form.
        Me.Close()
        Dim x As New Form3
        x.Show()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.Close()
        Dim x As New ugarit
        x.Show()
    End Sub
End Class

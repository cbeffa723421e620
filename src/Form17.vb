''' <summary>
''' Closes this window when Button2 is clicked.
''' </summary>
Public Class Form17

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class

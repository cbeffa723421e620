''' <summary>
''' Navigation page with five buttons. Button2 only closes it, while Button3, Button9, Button1 and
''' Button4 each close it and then show a new instance of Form3, ugarit, Form9 and Form13
''' respectively. Every jump creates a fresh window rather than reusing an open one.
''' </summary>
Public Class Form5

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

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
        Dim Form9 As New Form9
        Form9.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
        Dim Form13 As New Form13
        Form13.Show()
    End Sub
End Class

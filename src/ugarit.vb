''' <summary>
''' Works as a navigation menu: each of the six button handlers closes this form, and five of them
''' then create and show a new instance of another form.
''' </summary>
Public Class ugarit

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
        ' A fresh Form3 is built on every click, so field values held by any earlier Form3
        ' instance are not reused.
        Dim F3 As New Form3
        F3.Show()
    End Sub

    ''' <summary>
    ''' The only handler that closes the form without opening another one.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()

    End Sub
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.Close()
        Dim F As New Form4
        F.Show()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
        Dim F5 As New Form5
        F5.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
        Dim F18 As New Form18
        F18.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
        Dim F16 As New Form16
        F16.Show()
    End Sub
End Class

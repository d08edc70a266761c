''' <summary>
''' Borderless repeat window. It sets the repeat flag Form1.Label13 that Stop, Eject and the
''' play-state handler read: "1" is on.
''' </summary>
Public Class Form3

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form1.Label13.Text = "1"
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form1.Label13.Text = "0"
        Me.Close()
    End Sub
End Class

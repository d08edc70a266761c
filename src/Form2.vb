''' <summary>
''' Borderless settings window. Each check box shows and writes one value under the user's
''' registry key, which Form1 reads in Form1_Load, so a change takes effect at the next start.
''' </summary>
Public Class Form2
    Const settingsKey As String = "HKEY_CURRENT_USER\Software\WelmeZo Music Player"

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        Me.Close()
    End Sub

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles Me.Load
        CheckBox1.Checked = CInt(My.Computer.Registry.GetValue(settingsKey, "ShowDifferent", Nothing)) = 1
        CheckBox2.Checked = CInt(My.Computer.Registry.GetValue(settingsKey, "AutoStart", Nothing)) = 1
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        My.Computer.Registry.SetValue(settingsKey, "ShowDifferent", If(CheckBox1.Checked, 1, 0))
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        My.Computer.Registry.SetValue(settingsKey, "AutoStart", If(CheckBox2.Checked, 1, 0))
    End Sub
End Class

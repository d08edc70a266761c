''' <summary>
''' Main window of a borderless music player built around the Windows Media Player control `wmp`. A
''' song loaded from the command line, the open dialog, or the ListBox1 list through playsong sets
''' `wmp.URL`, copies the title, artist and album tags into Label1, Label2 and Label6, and records
''' the path in lastFile. The transport buttons drive `wmp` and rewrite those labels, and the Play
''' handler later reads the label text back as the player's state. Panel2 is a popup for adding
''' files to ListBox1, and Label13 showing "1" acts as a repeat switch read by Stop, Eject and the
''' play-state handler.
''' </summary>
Public Class Form1
    'Fields
    Private mouse_move As Point
    ''' <summary>
    ''' Last TrackBar1 position, kept only so the scroll handler can compare it against each step.
    ''' </summary>
    Dim vol As Integer = 0
    Dim showDifferent As Integer = 0
    Dim auto As Integer = 0
    Dim lastFile As String = ""
    ''' <summary>
    ''' Becomes 1 once a file or playlist has been added to ListBox1 and is never set back to 0; the
    ''' context-menu handlers also check for a selected item.
    ''' </summary>
    Dim opened As Integer = 0
    Dim isRepeating As Integer = 0

    'Label Close Click ...................................................................................................
    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        End
    End Sub

    'Label Minimize Click ...................................................................................................
    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    'Label Top Panel Paint ...................................................................................................
    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub

    'Label Top Panel Mouse Down ...................................................................................................
    Private Sub Panel1_MouseDown(sender As Object, ByVal e As MouseEventArgs) Handles Panel1.MouseDown
        ' Stores the negated cursor position relative to the form. Clicking at (30, 10) in a panel
        ' placed at (0, 0) stores (-30, -10).
        mouse_move = New Point(-e.X - Panel1.Left, -e.Y - Panel1.Top)
    End Sub

    'Label Top Mouse Move ...................................................................................................
    Private Sub Panel1_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Panel1.MouseMove
        ' Dragging only happens while the left button is held, which keeps the grabbed point under
        ' the cursor. With the stored (-30, -10) and the cursor at screen (500, 300), the form
        ' moves to (470, 290).
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            Dim mousec As Point = MousePosition
            mousec.Offset(mouse_move.X, mouse_move.Y)
            Location = mousec
        End If
    End Sub

    'Cancel button for Open button popup ...................................................................................................
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Panel2 is the add-song popup; Button1 shows it, and Cancel and both open buttons hide
        ' it.
        Panel2.Hide()
    End Sub

    'Add Song button for playlist ...................................................................................................
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Panel2.Show()
    End Sub

    'Volume TrackBar ...................................................................................................
    Private Sub TrackBar1_Scroll(sender As Object, e As EventArgs) Handles TrackBar1.Scroll
        ' TrackBar1 keeps its default range of 0 to 10, and each position sets the volume to ten
        ' times its value. Moving to 3 gives 30 whatever the volume was.
        vol = TrackBar1.Value
        If vol = 10 Then
            wmp.settings.volume = 100
        End If
        If vol = 9 Then
            wmp.settings.volume = 90
        End If
        If vol = 8 Then
            wmp.settings.volume = 80
        End If
        If vol = 7 Then
            wmp.settings.volume = 70
        End If
        If vol = 6 Then
            wmp.settings.volume = 60
        End If
        If vol = 5 Then
            wmp.settings.volume = 50
        End If
        If vol = 4 Then
            wmp.settings.volume = 40
        End If
        If vol = 3 Then
            wmp.settings.volume = 30
        End If
        If vol = 2 Then
            wmp.settings.volume = 20
        End If
        If vol = 1 Then
            wmp.settings.volume = 10
        End If
        If vol = 0 Then
            wmp.settings.volume = 0
        End If
    End Sub

    'Load Form ...................................................................................................
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' GetValue returns Nothing when the key is missing and CInt(Nothing) is 0, so a first run
        ' leaves showDifferent and auto at 0.
        Dim registryCheckShow = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\WelmeZo Music Player", "ShowDifferent", Nothing)
        showDifferent = CInt(registryCheckShow)
        Dim registryCheckStart = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\WelmeZo Music Player", "AutoStart", Nothing)
        auto = CInt(registryCheckStart)

        TextBox1.MaxLength = 16

        ' Each argument is loaded in turn, so with several arguments the last one stays loaded and
        ' shown.
        For Each argument As String In My.Application.CommandLineArgs
            wmp.URL = argument
            lastFile = wmp.URL
            ' The tags are read right after the URL is set, from the control's current item; empty
            ' artist or album tags are replaced by the "Unknown" texts below.
            Dim titleinfo As String = wmp.Ctlcontrols.currentItem.getItemInfo("Title")
            Dim artistinfo As String = wmp.Ctlcontrols.currentItem.getItemInfo("Artist")
            Dim albuminfo As String = wmp.Ctlcontrols.currentItem.getItemInfo("Album")

            Label1.Text = titleinfo
            Label2.Text = artistinfo
            Label6.Text = albuminfo

            If Label2.Text = "" Then
                Label2.Text = "Unknown Artist"
            End If

            If Label6.Text = "" Then
                Label6.Text = "Unknown Album"
            End If

            TextBox1.Text = titleinfo

            ' TextBox1 serves as scratch space for shortening a long title. A 25-character title
            ' keeps its first 17 characters plus "...", so Label1 shows 20 characters.
            If Label1.Text.Length > 18 Then

                Dim N As Integer = 17
                Dim chars As Char() = TextBox1.Text.ToCharArray.Take(N).ToArray()
                TextBox1.Text = New String(chars)
                Label1.Text = TextBox1.Text & "..."

            End If

            ' auto = 1 keeps whatever picture is shown. Otherwise the placeholder is set, and
            ' showDrivePicture() may still replace it.
            If auto = 1 Then

            Else

                PictureBox1.Image = My.Resources.unset

            End If
            ' rtf holds the path only so showDrivePicture() can search it for the drive letter.
            rtf.Text = argument
            showDrivePicture()
        Next

    End Sub

    'PictureBox Open Click...................................................................................................
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        ' Cancelling the dialog leaves the current song and labels untouched.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            wmp.URL = OpenFileDialog1.FileName
            Dim titleinfo As String = wmp.Ctlcontrols.currentItem.getItemInfo("Title")
            Dim artistinfo As String = wmp.Ctlcontrols.currentItem.getItemInfo("Artist")
            Dim albuminfo As String = wmp.Ctlcontrols.currentItem.getItemInfo("Album")

            Label2.Text = artistinfo
            If Label2.Text = "" Then
                Label2.Text = "Unknown Artist"
            End If
            Label1.Text = titleinfo
            Label6.Text = albuminfo
            If Label6.Text = "" Then
                Label6.Text = "Unknown Album"
            End If

            ' Same rule as at load: with auto = 1 the picture is left as it is, otherwise the
            ' placeholder is shown before the drive check.
            If auto = 1 Then

            Else

                PictureBox1.Image = My.Resources.unset

            End If
            ' lastFile records the last file loaded, here, from the command line or through
            ' playsong, and the Play button reads it to tell whether anything has been played.
            lastFile = wmp.URL

            TextBox1.Text = titleinfo

            If Label1.Text.Length > 18 Then

                Dim N As Integer = 17
                Dim chars As Char() = TextBox1.Text.ToCharArray.Take(N).ToArray()
                TextBox1.Text = New String(chars)
                Label1.Text = TextBox1.Text & "..."

            End If

            ' The chosen path goes into rtf so showDrivePicture() can check its drive letter.
            rtf.Text = OpenFileDialog1.FileName

            showDrivePicture()

        Else

        End If
    End Sub

    Private Sub showDrivePicture()
        ' Find returns the index of the first match or -1, so only a path that starts with D:, E:,
        ' F: or G: counts. A match sets the drive picture over the one set before
        ' showDrivePicture() was called.
        If rtf.Find("D:") <> 0 Then

        Else
            PictureBox1.Image = My.Resources.pod
        End If
        If rtf.Find("E:") <> 0 Then

        Else
            PictureBox1.Image = My.Resources.pod
        End If
        If rtf.Find("F:") <> 0 Then

        Else
            PictureBox1.Image = My.Resources.pod
        End If
        If rtf.Find("G:") <> 0 Then

        Else
            PictureBox1.Image = My.Resources.pod
        End If
    End Sub

    'PictureBox Play Click...................................................................................................
    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        ' play() runs before the label checks, so `wmp` resumes whatever URL it still holds.
        wmp.Ctlcontrols.play()

        ' The label text doubles as player state: Eject leaves "No Song" and Stop leaves
        ' "Stopped". With nothing ever loaded, a message is shown and the labels stay unchanged.
        If Label1.Text = "No Song" Then
            If lastFile = "" Then
                MsgBox("No files have been played.", MsgBoxStyle.Critical, "No File")
                Exit Sub
            Else
                ' Setting this text also keeps the "Stopped" check below from matching.
                Label1.Text = "Playing Last File"
                PictureBox1.Image = My.Resources.repeatfile
            End If
        End If

        ' This branch clears artist and album to "--", which the "No Song" branch leaves as Eject
        ' already set them.
        If Label1.Text = "Stopped" Then
            If lastFile = "" Then
                MsgBox("No files have been played.", MsgBoxStyle.Critical, "No File")
            Else
                Label2.Text = "--"
                Label6.Text = "--"
                Label1.Text = "Playing Last File"
                PictureBox1.Image = My.Resources.repeatfile
            End If
        End If
    End Sub

    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        wmp.Ctlcontrols.fastForward()
    End Sub

    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click
        wmp.Ctlcontrols.fastReverse()
    End Sub

    Private Sub PictureBox8_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click
        ' After this, Label1 reads "Stopped", which the Play handler looks for; with repeat on it
        ' reads "Repeating Song" instead, and Play then changes no labels.
        wmp.Ctlcontrols.stop()
        Label1.Text = "Stopped"
        Label2.Text = "Press Eject to eject."
        Label6.Text = "Or, press Play to start song from beginning."
        If Label13.Text = "1" Then
            Label1.Text = "Repeating Song"
        End If
        PictureBox1.Image = Nothing
    End Sub

    Private Sub PictureBox9_Click(sender As Object, e As EventArgs) Handles PictureBox9.Click
        wmp.Ctlcontrols.pause()
    End Sub

    'PictureBox Eject Click...................................................................................................
    Private Sub PictureBox10_Click(sender As Object, e As EventArgs) Handles PictureBox10.Click
        wmp.Ctlcontrols.stop()
        ' "No Song" is the text the Play handler checks to decide between the no-file message and
        ' replaying lastFile.
        Label1.Text = "No Song"
        Label2.Text = "--"
        Label6.Text = "--"
        If Label13.Text = "1" Then
            Label1.Text = "Repeating Song"
        End If
        PictureBox1.Image = Nothing
    End Sub

    'Label Mute Click...................................................................................................
    Private Sub Label11_Click(sender As Object, e As EventArgs) Handles Label11.Click
        ' Lowers the current volume by 100 and moves TrackBar1 to 0 to match the muted state.
        wmp.settings.volume = wmp.settings.volume - 100
        TrackBar1.Value = 0
    End Sub

    'Label Settings Click...................................................................................................
    Private Sub Label12_Click(sender As Object, e As EventArgs) Handles Label12.Click
        Form2.Show()
    End Sub

    'Open From Files button
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' A confirmed file is added to ListBox1 but not played; either way the popup closes.
        If (OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            ListBox1.Items.Add(OpenFileDialog1.FileName)
            Panel2.Hide()
            opened = 1
        Else
            Panel2.Hide()
        End If
    End Sub

    'Play
    Private Sub PlayToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PlayToolStripMenuItem.Click
        ' OrElse stops the check as soon as opened is 0, so the selected item is only read once
        ' something has been added.
        If opened = 0 OrElse ListBox1.SelectedItem Is Nothing Then
            MsgBox("No file was selected", MsgBoxStyle.Critical, "No File")
        Else
            playsong(ListBox1.SelectedItem.ToString())
        End If
    End Sub

    ''' <summary>
    ''' Plays a song and shows its title, artist and album. Form4's Play uses it too.
    ''' </summary>
    Friend Sub playsong(song As String)
        ' Unlike the open-dialog path, playsong always sets the placeholder picture, leaves the
        ' title at full length and does not run showDrivePicture().
        wmp.URL = song
        lastFile = wmp.URL
        Dim titleinfo As String = wmp.Ctlcontrols.currentItem.getItemInfo("Title")
        Dim artistinfo As String = wmp.Ctlcontrols.currentItem.getItemInfo("Artist")
        Dim albuminfo As String = wmp.Ctlcontrols.currentItem.getItemInfo("Album")

        PictureBox1.Image = My.Resources.unset
        Label1.Text = titleinfo
        Label2.Text = artistinfo
        Label6.Text = albuminfo
        If Label2.Text = "" Then
            Label2.Text = "Unknown Artist"
        End If
        If Label6.Text = "" Then
            Label6.Text = "Unknown Album"
        End If
    End Sub

    'Open Original
    Private Sub OpenOriginalFileLocationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenOriginalFileLocationToolStripMenuItem.Click
        ' AndAlso only calls ToString on the selection when there is one, so an empty selection
        ' shows the message instead of throwing.
        If opened = 1 AndAlso ListBox1.SelectedItem IsNot Nothing Then
            ' Process.Start with a folder path shows that folder, the one that holds the file.
            System.Diagnostics.Process.Start(IO.Path.GetDirectoryName(ListBox1.SelectedItem.ToString()))
        Else
            MsgBox("No file was selected", MsgBoxStyle.Critical, "No File")
        End If

    End Sub

    'Open From Playlist button
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Every path returned by Form4.songs() is appended to ListBox1, and opened becomes 1 even
        ' if that list is empty.
        ListBox1.Items.AddRange(Form4.songs())
        Panel2.Hide()
        opened = 1
    End Sub

    'Remove
    Private Sub RemoveFromListToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RemoveFromListToolStripMenuItem.Click
        ' Removes only the selected entry; opened stays 1 even when the list ends up empty.
        ListBox1.Items.Remove(ListBox1.SelectedItem)
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        Form3.Show()
    End Sub

    Private Sub AxWindowsMediaPlayer1_PlayStateChange(sender As Object, e As AxWMPLib._WMPOCXEvents_PlayStateChangeEvent) Handles wmp.PlayStateChange
        ' State 1 is the control's Stopped state; when a song ends with Label13 showing "1",
        ' play() starts the same URL again.
        Select Case e.newState
            Case 1
                If Label13.Text = "1" Then
                    wmp.Ctlcontrols.play()
                End If
        End Select
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        ' Form4 is the playlist window: Button3 reads its songs(), and it plays entries through
        ' playsong.
        Form4.Show()
    End Sub
End Class

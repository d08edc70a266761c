''' <summary>The Playlist Manager (Form4) and the main window's "Open From Playlist".</summary>
Public Class PlaylistTests
    Inherits Ui

    ''' <summary>
    ''' Opens the Playlist Manager from the main window and returns Form4's default instance.
    ''' </summary>
    Private Function Manager() As Global.BelvoZa.Form4
        Click(Main().PictureBox2)
        Return Global.BelvoZa.My.MyProject.Forms.Form4
    End Function

    ''' <summary>
    ''' Each title serves as both file name and title tag; every song is added through Label1 and
    ''' the Open dialog, then Label4 closes the manager so the next Manager() shows a new one.
    ''' </summary>
    Private Function AddSongs(ParamArray titles As String()) As String()
        Dim form = Manager()
        Dim songs = titles.Select(Function(title) Song(title, title)).ToArray()
        For Each file In songs
            Choose(form.OpenFileDialog1, file, Sub() Click(form.Label1))
        Next
        Click(form.Label4)
        Return songs
    End Function

    <Fact>
    Public Sub Added_songs_are_kept_across_openings()
        ' The counter shows free slots out of 20: an empty registry gives 20/20, and two songs
        ' leave 18/20 after reopening.
        Assert.Equal("You have 20/20 songs on your playlist.", Manager().Label2.Text)
        Click(Manager().Label4)
        Dim songs = AddSongs("Morning Light", "Evening Star")

        Dim form = Manager()
        Assert.Equal(songs, form.ListBox1.Items.Cast(Of String)())
        Assert.Equal("You have 18/20 songs on your playlist.", form.Label2.Text)
    End Sub

    <Fact>
    Public Sub Remove_frees_the_selected_songs_slot()
        Dim songs = AddSongs("Morning Light", "Evening Star")
        Dim form = Manager()
        form.ListBox1.SelectedIndex = 0
        ' Removing one of two songs frees a slot, 18 to 19, and only the second song survives
        ' reopening.
        form.RemoveToolStripMenuItem.PerformClick()
        Assert.Equal("You have 19/20 songs on your playlist.", form.Label2.Text)
        Click(form.Label4)

        Assert.Equal({songs(1)}, Manager().ListBox1.Items.Cast(Of String)())
        Assert.Equal("You have 19/20 songs on your playlist.", Manager().Label2.Text)
    End Sub

    <Fact>
    Public Sub Play_shows_the_selected_song_in_the_main_window()
        AddSongs("Morning Light")
        Dim form = Manager()
        Assert.Equal("No file was selected", Answer(Sub() form.PlayToolStripMenuItem.PerformClick()))
        form.ListBox1.SelectedIndex = 0
        form.PlayToolStripMenuItem.PerformClick()
        Assert.Equal("Morning Light", Main().Label1.Text)
    End Sub

    <Fact>
    Public Sub A_full_playlist_takes_no_song()
        Manager()
        ' SongsLeft under the Playlist subkey is written as 0 directly, so the full case is
        ' reached without adding 20 songs.
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\" & PlayerKey & "\Playlist", "SongsLeft", 0)
        Assert.Equal("Your playlist is full.", Answer(Sub() Click(Manager().Label1)))
        Assert.Empty(Manager().ListBox1.Items)
    End Sub

    <Fact>
    Public Sub Open_From_Playlist_puts_its_songs_in_Up_Next()
        Dim songs = AddSongs("Morning Light", "Evening Star")
        Dim form = Main()
        Click(form.Button1)
        ' Button3 fills Up Next with the playlist's songs in their order and hides the panel.
        Click(form.Button3)
        Assert.Equal(songs, form.ListBox1.Items.Cast(Of String)())
        Assert.False(form.Panel2.Visible)
        form.ListBox1.SelectedIndex = 1
        form.PlayToolStripMenuItem.PerformClick()
        Assert.Equal("Evening Star", form.Label1.Text)
    End Sub
End Class

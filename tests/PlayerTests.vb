<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The main window's jobs, through Form1's own controls.</summary>
Public Class PlayerTests
    Inherits Ui

    <Fact>
    Public Sub Start_makes_Form1_the_main_window_with_its_images_and_icon()
        Dim app As New Global.BelvoZa.My.MyApplication()
        ' OnCreateMainForm and MainForm are protected members of the application base class, so
        ' they are reached by reflection; Assert.Same then shows that the main form is Form1's
        ' default instance, the window Main() shows.
        GetType(Global.BelvoZa.My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim mainForm = GetType(Global.BelvoZa.My.MyApplication).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app)

        Assert.Same(Main(), mainForm)
        Assert.NotNull(Main().PictureBox5.Image)
        Assert.NotNull(Main().Icon)
    End Sub

    <Fact>
    Public Sub Open_shows_the_tags_with_unknowns_and_a_cut_title()
        Dim form = Main()
        ' Opening a file is expected to leave the player in state 3, Playing.
        Choose(form.OpenFileDialog1, Song("morning", "Morning Light", "The Testers", "First Album"), Sub() Click(form.PictureBox3))
        Assert.Equal({"Morning Light", "The Testers", "First Album"}, {form.Label1.Text, form.Label2.Text, form.Label6.Text})
        Assert.Equal(3, form.wmp.playState)

        ' A 25-character title with no artist or album tag is expected as its first 17 characters
        ' plus "...", and the empty tags as Unknown Artist and Unknown Album.
        Choose(form.OpenFileDialog1, Song("bare", "A Title Of Twenty Five Ch"), Sub() Click(form.PictureBox3))
        Assert.Equal({"A Title Of Twenty...", "Unknown Artist", "Unknown Album"}, {form.Label1.Text, form.Label2.Text, form.Label6.Text})
    End Sub

    <Fact>
    Public Sub Play_needs_an_opened_file_and_then_plays_the_last_one()
        Dim form = Main()
        ' Eject first, so Play has no last file and must answer with a message box; after a Stop,
        ' Play opens no window and Answer returns Nothing.
        Click(form.PictureBox10)
        Assert.Equal("No files have been played.", Answer(Sub() Click(form.PictureBox5)))

        Choose(form.OpenFileDialog1, Song("morning", "Morning Light"), Sub() Click(form.PictureBox3))
        Click(form.PictureBox8)
        Assert.Null(Answer(Sub() Click(form.PictureBox5)))
        Assert.Equal("Playing Last File", form.Label1.Text)
        Assert.Equal(3, form.wmp.playState)
    End Sub

    <Fact>
    Public Sub Pause_fast_forward_and_fast_reverse_reach_the_player()
        Dim form = Main()
        ' Pause, fast forward and fast reverse set states 2, 4 and 5 with nothing opened, since
        ' only play checks for a current item.
        Click(form.PictureBox9)
        Assert.Equal(2, form.wmp.playState)
        Click(form.PictureBox6)
        Assert.Equal(4, form.wmp.playState)
        Click(form.PictureBox7)
        Assert.Equal(5, form.wmp.playState)
    End Sub

    <Fact>
    Public Sub Stop_and_Eject_stop_the_player()
        Dim form = Main()
        Click(form.PictureBox8)
        Assert.Equal({"Stopped", 1}, {form.Label1.Text, form.wmp.playState})
        Click(form.PictureBox10)
        Assert.Equal({"No Song", 1}, {form.Label1.Text, form.wmp.playState})
    End Sub

    <Fact>
    Public Sub Volume_slider_sets_the_volume_and_Mute_silences()
        Dim form = Main()
        form.TrackBar1.Value = 3
        ' Setting Value does not raise Scroll, so OnScroll is invoked directly; slider 3 is
        ' expected as volume 30, and the volume setter clamps what Mute computes to 0.
        GetType(TrackBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.TrackBar1, {EventArgs.Empty})
        Assert.Equal(30, form.wmp.settings.volume)
        Click(form.Label11)
        Assert.Equal(0, form.wmp.settings.volume)
    End Sub

    <Fact>
    Public Sub Up_Next_adds_files_and_plays_and_removes_the_selected_one()
        Dim form = Main()
        ' With no item selected, Play in the Up Next menu must only report it.
        Assert.Equal("No file was selected", Answer(Sub() form.PlayToolStripMenuItem.PerformClick()))

        Click(form.Button1)
        Assert.True(form.Panel2.Visible)
        Choose(form.OpenFileDialog1, Song("morning", "Morning Light"), Sub() Click(form.Button2))
        Assert.False(form.Panel2.Visible)
        form.ListBox1.SelectedIndex = 0
        form.PlayToolStripMenuItem.PerformClick()
        Assert.Equal("Morning Light", form.Label1.Text)
        Click(form.PictureBox8)
        ' The file played from Up Next counts as the last file, so Play after Stop opens no
        ' message.
        Assert.Null(Answer(Sub() Click(form.PictureBox5)))

        form.RemoveFromListToolStripMenuItem.PerformClick()
        Assert.Empty(form.ListBox1.Items)
        Click(form.Button1)
        Click(form.Button4)
        Assert.False(form.Panel2.Visible)
    End Sub

    <Fact>
    Public Sub Settings_Auto_Start_is_stored_and_keeps_the_picture_after_a_restart()
        Dim form = Main()
        Click(form.Label12)
        ' Click goes through CheckBox.OnClick, which toggles Checked and so fires the handler that
        ' writes AutoStart as 1.
        Click(Global.BelvoZa.My.MyProject.Forms.Form2.CheckBox2)
        Click(Global.BelvoZa.My.MyProject.Forms.Form2.Label4)
        Assert.Equal(1, Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\" & PlayerKey, "AutoStart", Nothing))

        ' Clearing the default instance makes Main() build and show a new Form1, as a restart
        ' would, so its Load reads the stored AutoStart.
        Global.BelvoZa.My.MyProject.Forms.Form1 = Nothing
        form = Main()
        Choose(form.OpenFileDialog1, Song("morning", "Morning Light"), Sub() Click(form.PictureBox3))
        Assert.Null(form.PictureBox1.Image)
        Click(form.Label12)
        ' Form2 opens anew and its Load reads back: ShowDifferent was never written, so GetValue
        ' gives Nothing, CInt makes it 0 and CheckBox1 stays clear.
        Assert.Equal({False, True}, {Global.BelvoZa.My.MyProject.Forms.Form2.CheckBox1.Checked, Global.BelvoZa.My.MyProject.Forms.Form2.CheckBox2.Checked})
    End Sub

    <Fact>
    Public Sub Repeat_On_plays_again_after_Stop_and_Off_stops()
        Dim form = Main()
        Click(form.PictureBox4)
        ' Button1 sets Form1.Label13 to "1", so Stop is expected to play the song again instead of
        ' stopping.
        Click(Global.BelvoZa.My.MyProject.Forms.Form3.Button1)
        Click(form.PictureBox8)
        Assert.Equal({"Repeating Song", 3}, {form.Label1.Text, form.wmp.playState})

        Click(form.PictureBox4)
        Click(Global.BelvoZa.My.MyProject.Forms.Form3.Button2)
        Click(form.PictureBox8)
        Assert.Equal({"Stopped", 1}, {form.Label1.Text, form.wmp.playState})
    End Sub

    <Fact>
    Public Sub Window_moves_with_a_left_drag_of_the_top_panel()
        Dim form = Main()
        Dim panel = form.Panel1
        GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(panel, {New MouseEventArgs(MouseButtons.Left, 1, 10, 5, 0)})
        GetType(Control).GetMethod("OnMouseMove", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(panel, {New MouseEventArgs(MouseButtons.Left, 0, 20, 5, 0)})
        ' The expected place depends only on the cursor and the press point, not the move's X of
        ' 20: with the cursor at (500, 300) and the panel at (0, 0), the window lands at (490,
        ' 295).
        Assert.Equal(New Drawing.Point(Control.MousePosition.X - 10 - panel.Left, Control.MousePosition.Y - 5 - panel.Top), form.Location)
    End Sub
End Class

''' <summary>
''' Keeps a playlist of up to 20 song paths in the current user's registry, with one value per slot,
''' "1" to "20", under songsKey, and "." marking a free slot. A SongsLeft counter tracks free slots,
''' and a DirSet flag marks that the slots have been created. Load either creates the slots or fills
''' ListBox1 from them. Adding and removing write a slot, adjust SongsLeft by one and refresh
''' Label2. Play hands the selected path to Form1.playsong, and dragging Panel1 moves the window.
''' </summary>
Public Class Form4
    ''' <summary>
    ''' Registry key names are case-insensitive, so the "SOFTWARE" and "Software" spellings in the
    ''' literals below open the same key as this constant.
    ''' </summary>
    Const songsKey As String = "HKEY_CURRENT_USER\SOFTWARE\WelmeZo Music Player\Playlist\Songs"

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        Me.Close()
    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub
    ''' <summary>
    ''' Holds the negated offset of the cursor from the form's corner, taken at the moment of
    ''' pressing, so the drag keeps that grip point under the cursor.
    ''' </summary>
    Dim mouse_move As Point
    Private Sub Panel1_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel1.MouseDown
        ' e.X and e.Y are relative to Panel1, so adding Panel1.Left and Top gives form
        ' coordinates. For example, a press at (10,5) with the panel at (0,0) stores (-10,-5), and
        ' a cursor later at screen (300,200) puts the form at (290,195).
        mouse_move = New Point(-e.X - Panel1.Left, -e.Y - Panel1.Top)
    End Sub

    Private Sub Panel1_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel1.MouseMove
        ' Moves only while the left button is held, so plain hovering does nothing.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim mouse_position As Point = MousePosition
            mouse_position.Offset(mouse_move.X, mouse_move.Y)
            Me.Location = mouse_position
        End If
    End Sub

    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim dirSet = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\WelmeZo Music Player\Playlist", "DirSet", Nothing)
        ' When DirSet has never been written, GetValue returns Nothing, which compares equal to 0
        ' under late binding, so the first run takes this branch.
        If dirSet = 0 Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\WelmeZo Music Player\Playlist", "DirSet", 1)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\WelmeZo Music Player\Playlist", "SongsLeft", 20)
            Label2.Text = "You have 20/20 songs on your playlist."
            ' Writes "." to all 20 slots.
            createlist()
        Else
            loadlist()
        End If
        ' Reads SongsLeft back so Label2 shows the stored count in both branches, replacing the
        ' text set above.
        Dim songsLeft As Integer = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\WelmeZo Music Player\Playlist", "SongsLeft", Nothing)
        Label2.Text = "You have " & songsLeft & "/20 songs on your playlist."
    End Sub
    ''' <summary>
    ''' Adds the stored paths in slot order, so after a reload the list follows slot numbers rather
    ''' than the order songs were added.
    ''' </summary>
    Private Sub loadlist()
        ListBox1.Items.AddRange(songs())
    End Sub

    ''' <summary>
    ''' The values of slots "1" to "20" in order; a free slot, or one not yet written, holds ".".
    ''' </summary>
    Private Shared Function slots() As String()
        ' The If fallback turns a missing value into ".", so a slot that was never written counts
        ' as free.
        Return Enumerable.Range(1, 20).Select(Function(n) CStr(If(My.Computer.Registry.GetValue(songsKey, n.ToString(), Nothing), "."))).ToArray()
    End Function

    ''' <summary>
    ''' The songs on the playlist, free slots left out. Form1's "Open From Playlist" reads them too.
    ''' </summary>
    Friend Shared Function songs() As String()
        Return slots().Where(Function(song) song <> ".").ToArray()
    End Function

    ''' <summary>
    ''' SetValue creates the Songs key if it does not exist, so this can run on a fresh profile.
    ''' </summary>
    Private Sub createlist()
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\WelmeZo Music Player\Playlist\Songs", "1", ".")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\WelmeZo Music Player\Playlist\Songs", "2", ".")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\WelmeZo Music Player\Playlist\Songs", "3", ".")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\WelmeZo Music Player\Playlist\Songs", "4", ".")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\WelmeZo Music Player\Playlist\Songs", "5", ".")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\WelmeZo Music Player\Playlist\Songs", "6", ".")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\WelmeZo Music Player\Playlist\Songs", "7", ".")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\WelmeZo Music Player\Playlist\Songs", "8", ".")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\WelmeZo Music Player\Playlist\Songs", "9", ".")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\WelmeZo Music Player\Playlist\Songs", "10", ".")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\WelmeZo Music Player\Playlist\Songs", "11", ".")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\WelmeZo Music Player\Playlist\Songs", "12", ".")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\WelmeZo Music Player\Playlist\Songs", "13", ".")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\WelmeZo Music Player\Playlist\Songs", "14", ".")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\WelmeZo Music Player\Playlist\Songs", "15", ".")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\WelmeZo Music Player\Playlist\Songs", "16", ".")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\WelmeZo Music Player\Playlist\Songs", "17", ".")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\WelmeZo Music Player\Playlist\Songs", "18", ".")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\WelmeZo Music Player\Playlist\Songs", "19", ".")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\WelmeZo Music Player\Playlist\Songs", "20", ".")
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        Dim songsLeft = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\WelmeZo Music Player\Playlist", "SongsLeft", Nothing)
        ' A counter of 0 means no free slots remain, and the file dialog is not shown.
        If songsLeft = 0 Then
            MsgBox("Your playlist is full.", MsgBoxStyle.Critical, "Full")
        Else
            If OpenFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                ' Moves one slot from free to used, e.g. 20 becomes 19, before the path is stored.
                Dim count As Integer = songsLeft
                count -= 1
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\WelmeZo Music Player\Playlist", "SongsLeft", count)
                ' The song goes into the first free slot.
                My.Computer.Registry.SetValue(songsKey, (Array.IndexOf(slots(), ".") + 1).ToString(), OpenFileDialog1.FileName)
                ' Appends to the end of the list even when the path filled an earlier freed slot,
                ' so the displayed order can differ from the slot order until the next load.
                ListBox1.Items.Add(OpenFileDialog1.FileName)
                Label2.Text = "You have " & count & "/20 songs on your playlist."
            End If
        End If

    End Sub

    Private Sub PlayToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PlayToolStripMenuItem.Click
        If ListBox1.SelectedItem Is Nothing Then
            MsgBox("No file was selected", MsgBoxStyle.Critical, "No File")
        Else
            ' Passes the path as stored in the slot; playback itself happens in Form1.
            Form1.playsong(ListBox1.SelectedItem.ToString())
        End If
    End Sub

    Private Sub RemoveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RemoveToolStripMenuItem.Click
        If ListBox1.SelectedItem IsNot Nothing Then
            ' Frees the first slot holding the selected song and gives SongsLeft one back.
            Dim song As String = ListBox1.SelectedItem.ToString()
            My.Computer.Registry.SetValue(songsKey, (Array.IndexOf(slots(), song) + 1).ToString(), ".")
            Dim songsLeft As Integer = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\WelmeZo Music Player\Playlist", "SongsLeft", Nothing) + 1
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\WelmeZo Music Player\Playlist", "SongsLeft", songsLeft)
            ' Removes the first list entry equal to the path, matching the slot freed above.
            ListBox1.Items.Remove(song)
            Label2.Text = "You have " & songsLeft & "/20 songs on your playlist."
        End If
    End Sub
End Class

''' <summary>
''' Drives the program's own windows as a user does: the default instances that the forms open
''' and reach one another through, clicks raised through the controls' OnClick, and modal windows
''' answered as they open.
''' </summary>
Public MustInherit Class Ui
    Implements IDisposable

    Protected Const PlayerKey As String = "Software\WelmeZo Music Player"

    ''' <summary>Each test starts from a registry without the player's key.</summary>
    Protected Sub New()
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree(PlayerKey, False)
    End Sub

    ''' <summary>
    ''' The main window, shown. Its Load opens the test host's own arguments as songs, so on the
    ''' first showing the last-file marker is cleared, as a start without songs leaves it.
    ''' </summary>
    Friend Function Main() As Global.BelvoZa.Form1
        Dim form = Global.BelvoZa.My.MyProject.Forms.Form1
        If Not form.Visible Then
            form.Show()
            GetType(Global.BelvoZa.Form1).GetField("lastFile", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(form, "")
        End If
        Return form
    End Function

    Friend Shared Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs click and presses the default button (OK, Open) of the first modal window it opens.
    ''' Returns a message box's text or another window's title; Nothing when none opened.
    ''' </summary>
    Friend Shared Function Answer(click As Action) As String
        Dim said As String = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim modal = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                If modal Is Nothing Then Return
                timer.Stop()
                Dim message = modal.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                said = If(message?.GetValue(modal), modal.Text)
                modal.AcceptButton.PerformClick()
            End Sub
        timer.Start()
        click()
        timer.Dispose()
        Return said
    End Function

    ''' <summary>Chooses file in dialog, then runs click, which opens the dialog.</summary>
    Friend Shared Sub Choose(dialog As FileDialog, file As String, click As Action)
        dialog.FileName = file
        Assert.Equal("Open", Answer(click))
    End Sub

    ''' <summary>An MP3 of silent frames, with the tags that are not "".</summary>
    Friend Shared Function Song(name As String, title As String, Optional artist As String = "", Optional album As String = "") As String
        ' A folder of its own: Mono's file dialog can deadlock making thumbnails of images beside it.
        Dim folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "BelvoZa.Tests")).FullName
        Dim path = IO.Path.Combine(folder, name & ".mp3")
        Dim frame = New Byte() {&HFF, &HFB, &H90, 0}.Concat(New Byte(412) {})
        IO.File.WriteAllBytes(path, Enumerable.Repeat(frame, 20).SelectMany(Function(bytes) bytes).ToArray())
        Using file = TagLib.File.Create(path)
            file.Tag.Title = title
            If artist <> "" Then file.Tag.Performers = {artist}
            If album <> "" Then file.Tag.Album = album
            file.Save()
        End Using
        Return path
    End Function

    ''' <summary>Closes the program's windows and removes what the program wrote to the registry.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Global.BelvoZa.My.MyProject.Forms.Form1 = Nothing
        Global.BelvoZa.My.MyProject.Forms.Form2 = Nothing
        Global.BelvoZa.My.MyProject.Forms.Form3 = Nothing
        Global.BelvoZa.My.MyProject.Forms.Form4 = Nothing
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree(PlayerKey, False)
    End Sub
End Class

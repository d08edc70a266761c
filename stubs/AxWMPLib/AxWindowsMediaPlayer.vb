' Stand-in for the Windows Media Player ActiveX control (AxWMPLib.AxWindowsMediaPlayer). There is
' no COM and no audio device here, so it plays no sound: it keeps the play state, raises
' PlayStateChange and reads the tags of the file at URL through TagLibSharp.
Imports System.ComponentModel
Imports System.Windows.Forms

Public Class AxWindowsMediaPlayer
    Inherits Control
    Implements ISupportInitialize

    Private currentUrl As String = ""

    Public Event PlayStateChange(sender As Object, e As _WMPOCXEvents_PlayStateChangeEvent)

    Public Property OcxState As AxHost.State
    Public ReadOnly Property Ctlcontrols As New PlayerControls(Me)
    Public ReadOnly Property settings As New PlayerSettings()

    ' Setting URL makes the file the current item and starts it playing.
    Public Property URL As String
        Get
            Return currentUrl
        End Get
        Set(value As String)
            currentUrl = value
            Ctlcontrols.currentItem = New PlayerMedia(value)
            Ctlcontrols.play()
        End Set
    End Property

    ' 1 Stopped, 2 Paused, 3 Playing, 4 ScanForward, 5 ScanReverse; 0 before anything is played.
    Public ReadOnly Property playState As Integer

    Friend Sub ChangeState(newState As Integer)
        _playState = newState
        RaiseEvent PlayStateChange(Me, New _WMPOCXEvents_PlayStateChangeEvent(newState))
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

Public Class _WMPOCXEvents_PlayStateChangeEvent
    Public newState As Integer

    Public Sub New(newState As Integer)
        Me.newState = newState
    End Sub
End Class

Public Class PlayerControls
    Private ReadOnly player As AxWindowsMediaPlayer

    Public Property currentItem As PlayerMedia

    Friend Sub New(player As AxWindowsMediaPlayer)
        Me.player = player
    End Sub

    Public Sub play()
        If currentItem IsNot Nothing Then player.ChangeState(3)
    End Sub

    Public Sub pause()
        player.ChangeState(2)
    End Sub

    Public Sub [stop]()
        player.ChangeState(1)
    End Sub

    Public Sub fastForward()
        player.ChangeState(4)
    End Sub

    Public Sub fastReverse()
        player.ChangeState(5)
    End Sub
End Class

Public Class PlayerMedia
    Private ReadOnly path As String

    Friend Sub New(path As String)
        Me.path = path
    End Sub

    ' "Title", "Artist" or "Album" of the file; "" for an empty tag or a file that can't be read,
    ' but the title falls back to the file's name without its extension.
    Public Function getItemInfo(name As String) As String
        Dim value As String = Nothing
        Try
            Using file = TagLib.File.Create(path)
                Select Case name
                    Case "Title" : value = file.Tag.Title
                    Case "Artist" : value = file.Tag.FirstPerformer
                    Case "Album" : value = file.Tag.Album
                End Select
            End Using
        Catch ex As Exception
        End Try
        If name = "Title" AndAlso String.IsNullOrEmpty(value) Then
            value = IO.Path.GetFileNameWithoutExtension(path)
        End If
        Return If(value, "")
    End Function
End Class

Public Class PlayerSettings
    Private level As Integer = 50

    ' Kept within 0 to 100, since Form1's Mute subtracts 100 from it.
    Public Property volume As Integer
        Get
            Return level
        End Get
        Set(value As Integer)
            level = Math.Max(0, Math.Min(100, value))
        End Set
    End Property
End Class

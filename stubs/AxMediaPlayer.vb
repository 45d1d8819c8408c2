' Stand-in for the Windows Media Player ActiveX control (AxMediaPlayer.AxMediaPlayer and
' MediaPlayer.MPPlayStateConstants): there is no COM here. It plays no sound, as an audio device
' is not rebuilt, but keeps a real play clock, and reads each file's duration from the file itself
' through TagLibSharp. It holds only the members that the forms call; positions are in seconds.

Namespace Global.MediaPlayer
    Public Enum MPPlayStateConstants
        mpStopped = 0
        mpPaused = 1
        mpPlaying = 2
    End Enum
End Namespace

Namespace Global.AxMediaPlayer
    Public Class AxMediaPlayer
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly clock As Stopwatch = Stopwatch.StartNew()
        Private openedFile As String = ""
        Private fileDuration As Double
        Private position As Double
        Private clockAtPosition As Double
        Private state As MediaPlayer.MPPlayStateConstants = MediaPlayer.MPPlayStateConstants.mpStopped

        Public Property OcxState As AxHost.State
        Public Property SelectionStart As Double
        Public Property SelectionEnd As Double

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>Loads a file with the whole of it selected and starts it from 0, as the control does.</summary>
        Public Sub Open(ByVal fileName As String)
            Using file As TagLib.File = TagLib.File.Create(fileName)
                fileDuration = file.Properties.Duration.TotalSeconds
            End Using
            openedFile = fileName
            SelectionStart = 0
            SelectionEnd = fileDuration
            position = 0
            Play()
        End Sub

        Public Property FileName As String
            Get
                Return openedFile
            End Get
            Set(ByVal value As String)
                Open(value)
            End Set
        End Property

        Public ReadOnly Property Duration As Double
            Get
                Return fileDuration
            End Get
        End Property

        Public ReadOnly Property PlayState As MediaPlayer.MPPlayStateConstants
            Get
                Advance()
                Return state
            End Get
        End Property

        Public Property CurrentPosition As Double
            Get
                Advance()
                Return position
            End Get
            Set(ByVal value As Double)
                Advance()
                position = value
                clockAtPosition = clock.Elapsed.TotalSeconds
            End Set
        End Property

        ''' <summary>Plays on from the position, or from SelectionStart when the position lies outside the selection.</summary>
        Public Sub Play()
            Advance()
            If position < SelectionStart OrElse position >= SelectionEnd Then position = SelectionStart
            clockAtPosition = clock.Elapsed.TotalSeconds
            state = MediaPlayer.MPPlayStateConstants.mpPlaying
        End Sub

        Public Sub Pause()
            Advance()
            If state = MediaPlayer.MPPlayStateConstants.mpPlaying Then state = MediaPlayer.MPPlayStateConstants.mpPaused
        End Sub

        ''' <summary>Stops where it is; the position is kept.</summary>
        Public Sub [Stop]()
            Advance()
            state = MediaPlayer.MPPlayStateConstants.mpStopped
        End Sub

        ''' <summary>Moves the position on by the time played since it was last set; play ends at SelectionEnd.</summary>
        Private Sub Advance()
            If state <> MediaPlayer.MPPlayStateConstants.mpPlaying Then Return
            Dim now As Double = clock.Elapsed.TotalSeconds
            position += now - clockAtPosition
            clockAtPosition = now
            If position >= SelectionEnd Then
                position = SelectionEnd
                state = MediaPlayer.MPPlayStateConstants.mpStopped
            End If
        End Sub
    End Class
End Namespace

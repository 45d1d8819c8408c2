Imports MediaPlayer

''' <summary>
''' ClipTests works with main's clip tab, where Button5 sets the start and Button6 sets the end,
''' taken from the slider's position in bytes. Button9 plays the marked range, Button10 saves it,
''' Button11 stops and Button2 clears the marks.
''' </summary>
Public Class ClipTests
    Inherits FormTest

    ''' <summary>Drags the slider to a byte offset.</summary>
    Private Shared Sub Slide(ByVal form As SelraVan.main, ByVal offset As Integer)
        ' Setting Value raises no Scroll event, so Slide also raises OnScroll to run the form's
        ' scroll handler as a drag would.
        form.TrackBar2.Value = offset
        Raise(form.TrackBar2, "OnScroll")
    End Sub

    ''' <summary>A byte offset of the open song in seconds.</summary>
    Private Shared Function Seconds(ByVal form As SelraVan.main, ByVal offset As Integer) As Double
        ' Divides the offset by the song's average bytes per second, which is the file length over
        ' mp.Duration. For a 480000-byte song of 30 s that is 16000 bytes per second, so offset
        ' 12000 gives 0.75 s.
        Return offset / (New FileInfo(FirstSong).Length / form.mp.Duration)
    End Function

    ''' <summary>Sets the start and the end with the slider while the song plays; returns Set End's messages.</summary>
    Private Shared Function Mark(ByVal form As SelraVan.main, ByVal start As Integer, ByVal [end] As Integer) As List(Of String)
        Slide(form, start)
        form.Button5.PerformClick()
        Slide(form, [end])
        ' Only Set End's message boxes are returned; Set Start's are answered but dropped.
        Return Answer(AddressOf form.Button6.PerformClick)
    End Function

    <Fact>
    Public Sub OpenLoadsTheFileAndPlaysIt()
        Dim form As SelraVan.main = ShowMainWithFirstSong()
        Assert.Equal(New FileInfo(FirstSong).Length.ToString(), form.TextBox3.Text)
        Assert.Equal(FirstSong, form.TextBox11.Text)
        Assert.Equal(FirstSong, form.mp.FileName)
        Assert.Equal(MPPlayStateConstants.mpPlaying, form.mp.PlayState)
        ' TextBox1 shows the sample song's duration in seconds, and the half-second margin allows
        ' for rounding.
        Assert.InRange(CDbl(form.TextBox1.Text), 29.5, 30.5)
        Assert.True(form.Button12.Enabled)

        ' Set Start is pressed before Open so that a cancelled Open can be seen to disable it
        ' again.
        form.Button5.PerformClick()
        Assert.Equal({"file dialog"}, Answer(AddressOf form.Button1.PerformClick))
        Assert.False(form.Button5.Enabled)
    End Sub

    <Fact>
    Public Sub PlayPausePausesAndResumesAndStopRewinds()
        Dim form As SelraVan.main = ShowMainWithFirstSong()
        form.Button3.PerformClick()
        Assert.Equal(MPPlayStateConstants.mpPaused, form.mp.PlayState)
        form.Button3.PerformClick()
        Assert.Equal(MPPlayStateConstants.mpPlaying, form.mp.PlayState)
        ' The slider is moved away from 0 first, so that Stop's rewind to 0 can be seen.
        Slide(form, 12000)
        form.Button11.PerformClick()
        Assert.Equal(MPPlayStateConstants.mpStopped, form.mp.PlayState)
        Assert.Equal(0, form.mp.CurrentPosition)
    End Sub

    <Fact>
    Public Sub SliderSeeksTheTimerFollowsAndWithNoFileTheMoveIsRefused()
        Dim form As SelraVan.main = ShowMainWithFirstSong()
        Slide(form, 12000)
        ' The upper margin covers play time between the seek and the read.
        Assert.InRange(form.mp.CurrentPosition, Seconds(form, 12000), Seconds(form, 12000) + 0.5)
        Raise(form.Timer1, "OnTick")
        ' One tick moves the slider back to the player's position in bytes; the upper bound leaves
        ' room for time played since the seek.
        Assert.InRange(form.TrackBar2.Value, 12000, 12600)
        Assert.Equal(form.TextBox4.Text, form.Label9.Text)

        Dim empty As SelraVan.main = ShowMain()
        empty.TrackBar2.Value = 5
        ' With no file open, the scroll handler refuses the move with a message and puts the
        ' slider back to 0.
        Assert.Equal({"Illegeal move."}, Answer(Sub() Raise(empty.TrackBar2, "OnScroll")))
        Assert.Equal(0, empty.TrackBar2.Value)
    End Sub

    <Fact>
    Public Sub SetEndRefusesAnEndNotPastTheStartThenTakesOneThatIs()
        Dim form As SelraVan.main = ShowMainWithFirstSong()
        ' An end equal to the start is refused; the start stays marked while the end and length
        ' show NA, and both Play Selection and Save stay disabled.
        Assert.Contains("Invalid selection.The end point must be greater than the start point", Mark(form, 9000, 9000))
        Assert.Equal({"9000", "NA", "NA"}, {form.Label6.Text, form.Label7.Text, form.Label8.Text})
        Assert.False(form.Button9.Enabled OrElse form.Button10.Enabled)

        Slide(form, 15000)
        Assert.Empty(Answer(AddressOf form.Button6.PerformClick))
        ' Label8 holds the length in bytes, end minus start, so 15000 - 9000 = 6000.
        Assert.Equal({"9000", "15000", "6000"}, {form.Label6.Text, form.Label7.Text, form.Label8.Text})
        Assert.True(form.Button9.Enabled AndAlso form.Button10.Enabled)
    End Sub

    <Fact>
    Public Sub PlaySelectionPlaysTheMarkedRange()
        Dim form As SelraVan.main = ShowMainWithFirstSong()
        Mark(form, 3000, 9000)
        form.Button9.PerformClick()
        ' The player's selection is the marked byte range converted by Seconds, compared to 6
        ' decimal places.
        Assert.Equal(Seconds(form, 3000), form.mp.SelectionStart, 6)
        Assert.Equal(Seconds(form, 9000), form.mp.SelectionEnd, 6)
        Assert.Equal(MPPlayStateConstants.mpPlaying, form.mp.PlayState)
        Assert.InRange(form.mp.CurrentPosition, form.mp.SelectionStart, form.mp.SelectionStart + 0.5)
    End Sub

    <Fact>
    Public Sub SaveWritesTheMarkedBytesAndOverwritesAnExistingFile()
        Dim form As SelraVan.main = ShowMainWithFirstSong()
        Mark(form, 3000, 9000)
        Dim target As String = Path.Combine(Scratch, "clip.mp3")
        ' The saved clip is the 6000 bytes from offset 3000 up to the end mark at 9000.
        Assert.Equal({"Clipped song saved successfully."}, Answer(AddressOf form.Button10.PerformClick, target))
        Assert.Equal(Bytes(FirstSong, 3000, 6000), File.ReadAllBytes(target))

        ' New Byte(20000) has 20001 elements, which is longer than the clip, so an exact match
        ' shows the file was replaced rather than partly overwritten. Contains allows other
        ' message boxes before the success one.
        File.WriteAllBytes(target, New Byte(20000) {})
        Assert.Contains("Clipped song saved successfully.", Answer(AddressOf form.Button10.PerformClick, target))
        Assert.Equal(Bytes(FirstSong, 3000, 6000), File.ReadAllBytes(target))

        File.Delete(target)
        ' A cancelled save dialog must write nothing.
        Assert.Equal({"file dialog"}, Answer(AddressOf form.Button10.PerformClick))
        Assert.False(File.Exists(target))
    End Sub

    <Fact>
    Public Sub NewSelectionClearsTheMarksAndReplaysFromTheStart()
        Dim form As SelraVan.main = ShowMainWithFirstSong()
        Mark(form, 3000, 9000)
        form.Button2.PerformClick()
        Assert.Equal({"NA", "NA", "NA", "NA"}, {form.Label6.Text, form.Label7.Text, form.Label8.Text, form.Label9.Text})
        Assert.Equal(0, form.TrackBar2.Value)
        Assert.Equal(MPPlayStateConstants.mpPlaying, form.mp.PlayState)
        ' After New Selection the song replays from 0 within half a second.
        Assert.InRange(form.mp.CurrentPosition, 0, 0.5)
    End Sub
End Class

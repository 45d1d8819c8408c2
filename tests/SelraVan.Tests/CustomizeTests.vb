Imports MediaPlayer

Public Class CustomizeTests
    Inherits FormTest

    ''' <summary>Opens Form1 with Customize, FirstSong open in main, and types the two positions.</summary>
    Private Shared Function Customize(ByVal start As String, ByVal [end] As String) As SelraVan.Form1
        ' Customize opens Form1 as its own window, found through OpenForms; Single also checks
        ' that exactly one is open.
        ShowMainWithFirstSong().Button12.PerformClick()
        Dim custom As SelraVan.Form1 = Application.OpenForms.OfType(Of SelraVan.Form1)().Single()
        custom.TextBox1.Text = start
        custom.TextBox2.Text = [end]
        Return custom
    End Function

    <Fact>
    Public Sub SaveSelectedFrameWritesTheTypedRange()
        Dim custom As SelraVan.Form1 = Customize("1000", "5000")
        Dim target As String = Path.Combine(Scratch, "frame.mp3")
        Assert.Contains("Clipped song saved successfully.", Answer(AddressOf custom.Button1.PerformClick, target))
        ' The typed positions are byte offsets, so 1000 to 5000 saves 4000 bytes starting at 1000.
        Assert.Equal(Bytes(FirstSong, 1000, 4000), File.ReadAllBytes(target))

        File.Delete(target)
        ' When the save dialog is cancelled, a message box with empty text is answered before the
        ' dialog.
        Assert.Equal({"", "file dialog"}, Answer(AddressOf custom.Button1.PerformClick))
        Assert.False(File.Exists(target))
    End Sub

    <Fact>
    Public Sub PlaySelectedFramePlaysTheTypedRange()
        Dim custom As SelraVan.Form1 = Customize("1000", "5000")
        custom.Button2.PerformClick()
        ' Form1 converts typed byte offsets to seconds with the same bytes-per-second ratio as
        ' main, file length over duration.
        Dim bytesPerSecond As Double = New FileInfo(FirstSong).Length / custom.mp1.Duration
        Assert.Equal(FirstSong, custom.mp1.FileName)
        Assert.Equal(1000 / bytesPerSecond, custom.mp1.SelectionStart, 6)
        Assert.Equal(5000 / bytesPerSecond, custom.mp1.SelectionEnd, 6)
        Assert.Equal(MPPlayStateConstants.mpPlaying, custom.mp1.PlayState)
    End Sub

    <Theory>
    <InlineData("", "5000", "All fields must be filled")>
    <InlineData("5000", "1000", "The value in end frame must be greater than value in start frame")>
    <InlineData("5000", "5000", "value in both fields can not be same")>
    <InlineData("1000", "40000", "Error !! The length entered exceeds maximum file length")>
    Public Sub BadPositionsAreRefusedAndNothingIsWrittenOrPlayed(ByVal start As String, ByVal [end] As String, ByVal message As String)
        Dim custom As SelraVan.Form1 = Customize(start, [end])
        Dim target As String = Path.Combine(Scratch, "frame.mp3")
        ' Save and Play check the fields the same way; the refusal comes before any dialog, so no
        ' file is written.
        Assert.Equal({message}, Answer(AddressOf custom.Button1.PerformClick, target))
        Assert.False(File.Exists(target))
        Assert.Equal({message}, Answer(AddressOf custom.Button2.PerformClick))
        ' mp1 is never opened, so its FileName stays empty.
        Assert.Equal("", custom.mp1.FileName)
    End Sub

    ''' <summary>Types a key as a TextBox takes it: KeyPress, then the character (Backspace deletes one) unless it was handled.</summary>
    Private Shared Sub Type(ByVal box As TextBox, ByVal key As Char)
        Dim args As New KeyPressEventArgs(key)
        Raise(box, "OnKeyPress", args)
        ' Raising OnKeyPress does not change Text, so Type does the edit itself unless the handler
        ' set Handled.
        If Not args.Handled Then box.Text = If(key = ControlChars.Back, box.Text.Remove(box.Text.Length - 1), box.Text & key)
    End Sub

    <Fact>
    Public Sub PositionBoxesTakeDigitsOnly()
        Dim custom As SelraVan.Form1 = Customize("12", "")
        Assert.Empty(Answer(Sub() Type(custom.TextBox1, "3"c)))
        Assert.Equal("123", custom.TextBox1.Text)
        ' A letter is refused with a message and marked handled, so the text stays "123".
        Assert.Equal({"Only number is allowed"}, Answer(Sub() Type(custom.TextBox1, "a"c)))
        Assert.Equal("123", custom.TextBox1.Text)
        ' Backspace is not digit input yet still passes through, deleting the last character.
        Assert.Empty(Answer(Sub() Type(custom.TextBox1, ControlChars.Back)))
        Assert.Equal("12", custom.TextBox1.Text)
    End Sub
End Class

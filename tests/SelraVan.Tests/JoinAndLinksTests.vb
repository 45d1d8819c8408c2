''' <summary>
''' Drives main's join tab, its about and update windows, and the site label. ShowTab shows main and
''' selects a tab before any click. Button13 and Button14 each fill a song slot through a file
''' dialog that Answer fills in, and Button15 asks for a target and writes the first song's bytes
''' followed by the second's. Joining is refused when a slot is empty or the target has a source's
''' name, and a cancelled target dialog writes nothing.
''' </summary>
Public Class JoinAndLinksTests
    Inherits FormTest

    Private Shared Function ShowTab(ByVal pick As Func(Of SelraVan.main, TabPage)) As SelraVan.main
        Dim form As SelraVan.main = ShowMain()
        form.TabControl1.SelectedTab = pick(form)
        Return form
    End Function

    <Fact>
    Public Sub JoinWritesTheFirstSongThenTheSecond()
        Dim form As SelraVan.main = ShowTab(Function(main) main.TabPage2)
        Answer(AddressOf form.Button13.PerformClick, FirstSong)
        Answer(AddressOf form.Button14.PerformClick, SecondSong)
        Dim target As String = Path.Combine(Scratch, "joined.mp3")
        Assert.Equal({"Songs joined successfully."}, Answer(AddressOf form.Button15.PerformClick, target))
        Assert.Equal(File.ReadAllBytes(FirstSong).Concat(File.ReadAllBytes(SecondSong)), File.ReadAllBytes(target))

        File.Delete(target)
        Assert.Equal({"file dialog"}, Answer(AddressOf form.Button15.PerformClick))
        Assert.False(File.Exists(target))
    End Sub

    <Fact>
    Public Sub JoinRefusesAnEmptySlotAndATargetNamedLikeASource()
        Dim first As String = Path.Combine(Scratch, "first.mp3")
        Dim second As String = Path.Combine(Scratch, "second.mp3")
        File.Copy(FirstSong, first)
        File.Copy(SecondSong, second)
        Dim form As SelraVan.main = ShowTab(Function(main) main.TabPage2)
        Assert.Equal({"Please select first song"}, Answer(AddressOf form.Button15.PerformClick))
        Answer(AddressOf form.Button13.PerformClick, first)
        ' A cancelled pick leaves the second slot empty, so the join is still refused.
        Answer(AddressOf form.Button14.PerformClick)
        Assert.Equal({"Please select second song"}, Answer(AddressOf form.Button15.PerformClick))
        Answer(AddressOf form.Button14.PerformClick, second)
        Assert.Contains("The target file can not have the same name as the source files.please select a different file name.", Answer(AddressOf form.Button15.PerformClick, second))
        ' The refused target was a source file, so it must still hold the second song's bytes
        ' unchanged.
        Assert.Equal(File.ReadAllBytes(SecondSong), File.ReadAllBytes(second))
    End Sub

    <Fact>
    Public Sub AboutAndCheckForUpdateOpenTheirWindows()
        Dim form As SelraVan.main = ShowMain()
        form.Button8.PerformClick()
        Assert.Equal("DONOT", Application.OpenForms.OfType(Of SelraVan.frmabout)().Single().TextBox1.Text)
        Dim updates As Integer = Application.OpenForms.OfType(Of SelraVan.Form2)().Count()
        ' Each click on Label19 opens one more Form2, so the test counts against the forms already
        ' open.
        Raise(form.Label19, "OnClick")
        Assert.Equal(updates + 1, Application.OpenForms.OfType(Of SelraVan.Form2)().Count())
        Assert.True(Application.OpenForms.OfType(Of SelraVan.Form2)().Last().TopMost)
    End Sub

    <Fact>
    Public Sub SiteLabelHandsItsAddressOnOrSaysTheBrowserCannotBeOpened()
        Dim form As SelraVan.main = ShowTab(Function(main) main.TabPage4)
        ' When the browser cannot be started, the label's click handler shows the site address in
        ' a message instead.
        Assert.Equal({"Unable to open the browser.Please open the website http://www.ixrovia.example manually from your browser."}, Answer(Sub() Raise(form.Label14, "OnClick")))
    End Sub
End Class

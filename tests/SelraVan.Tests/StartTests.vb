''' <summary>
''' Checks main_Load's launch counter, kept in the registry value Update_MP3 and restored by
''' FormTest. A stored 2 becomes 3 with no Form2 shown, a stored 4 shows a topmost Form2 and resets
''' the count to 0, and a missing value is stored as 0. On start only Open is enabled, and the
''' tooltips are set.
''' </summary>
Public Class StartTests
    Inherits FormTest

    <Fact>
    Public Sub StartSetsUpTheWindowStepsTheCounterAndEveryFifthLaunchShowsForm2()
        CounterKey().SetValue("Update_MP3", 2)
        Dim form As SelraVan.main = ShowMain()
        Assert.Equal("3", CounterKey().GetValue("Update_MP3").ToString())
        Assert.Equal("Visit the homepage of SelraVan.", form.ToolTip1.GetToolTip(form.Button22))
        Assert.Equal("Register for free to get unlimited support!!", form.ToolTip1.GetToolTip(form.Button19))
        Assert.True(form.Button1.Enabled)
        Assert.All({form.Button2, form.Button3, form.Button5, form.Button6, form.Button9, form.Button10, form.Button11, form.Button12}, Sub(button) Assert.False(button.Enabled))
        Assert.Empty(Application.OpenForms.OfType(Of SelraVan.Form2)())

        ' A stored 4 makes this the fifth launch.
        CounterKey().SetValue("Update_MP3", 4)
        ShowMain()
        Assert.True(Application.OpenForms.OfType(Of SelraVan.Form2)().Single().TopMost)
        Assert.Equal("0", CounterKey().GetValue("Update_MP3").ToString())
    End Sub

    <Fact>
    Public Sub FirstLaunchStoresZero()
        CounterKey().DeleteValue("Update_MP3", False)
        ShowMain()
        Assert.Equal("0", CounterKey().GetValue("Update_MP3").ToString())
    End Sub
End Class

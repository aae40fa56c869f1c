''' <summary>
''' Checks that ControlType.All is 4 and that RotationType runs Horizontal 0, Vertical 1. Also
''' checks that ResourceAccessor.Manager returns one shared instance, that its base name matches
''' hidden string 670, and that its non-public MainAssembly field, read by reflection, holds the
''' ControlType assembly.
''' </summary>
Public Class LibraryTests

    <Fact>
    Public Sub EnumsKeepTheValuesTheirCommentsPromise()
        Assert.Equal(4, CInt(Themes.ControlType.All))
        Assert.Equal(0, CInt(Themes.RotationType.Horizontal))
        Assert.Equal(1, CInt(Themes.RotationType.Vertical))
    End Sub

    <Fact>
    Public Sub ManagerIsMadeOnceOverTheLibrary()
        Dim manager = App.Localization.ResourceAccessor.Manager
        Assert.Same(manager, App.Localization.ResourceAccessor.Manager)
        Assert.Equal(Protection.HiddenStrings.GetString(670), manager.BaseName)
        Dim mainAssembly = GetType(Resources.ResourceManager).GetField("MainAssembly", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Assert.Same(GetType(Themes.ControlType).Assembly, mainAssembly.GetValue(manager))
    End Sub
End Class

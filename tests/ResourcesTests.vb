''' <summary>
''' Checks that the invariant-culture resource set loads and that looking up "Title" returns
''' Nothing.
''' </summary>
Public Class ResourcesTests
    <Fact>
    Public Sub LooksUpEmbeddedResources()
        Dim culture = Globalization.CultureInfo.InvariantCulture
        Assert.NotNull(My.Resources.ResourceManager.GetResourceSet(culture, True, False))
        ' GetString returns Nothing for a key it cannot find.
        Assert.Null(My.Resources.ResourceManager.GetString("Title", My.Resources.Culture))
    End Sub
End Class

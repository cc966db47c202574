Imports System.Globalization
Imports Xunit

Public Class ResourcesTests
    <Fact>
    Public Sub ResourceManagerFindsEmbeddedResources()
        Dim manager = Global.My.Resources.ResourceManager
        Assert.Same(manager, Global.My.Resources.ResourceManager)
        Assert.Equal("_7k_ai.Resources", manager.BaseName)
        ' tryParents False: the invariant set must be found itself, not by fallback.
        Assert.NotNull(manager.GetResourceSet(CultureInfo.InvariantCulture, True, False))
        Global.My.Resources.Culture = New CultureInfo("fr-FR")
        ' tryParents True lets fr-FR fall back to parent cultures, so no French resources are
        ' required.
        Assert.NotNull(manager.GetResourceSet(Global.My.Resources.Culture, True, True))
    End Sub
End Class

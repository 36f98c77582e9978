Imports System.Globalization
Imports Xunit

Public Class ResourcesTest
    <Fact>
    Public Sub ManagerFindsTheEmbeddedResourcesAndIsKept()
        Dim manager = Global.My.Resources.ResourceManager
        ' With tryParents False, only invariant-culture resources count, so non-null proves the
        ' embedded neutral set loads.
        Assert.NotNull(manager.GetResourceSet(CultureInfo.InvariantCulture, True, False))
        ' A second read must return the same instance.
        Assert.Same(manager, Global.My.Resources.ResourceManager)
    End Sub
End Class

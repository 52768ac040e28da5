Imports Xunit

Public Class ResourcesTests
    <Fact>
    Public Sub LookupOfAnAbsentNameReturnsNothing()
        ' Expects GetString to return Nothing, rather than throw, for a name with no resource.
        Assert.Null(Global.My.Resources.ResourceManager.GetString("NoSuchName"))
    End Sub
End Class

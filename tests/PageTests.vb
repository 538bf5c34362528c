''' <summary>
''' Checks that a first request for an unsaved visit renders the form in Add mode, echoes the visit
''' number, and fills the distance and near vision lists, each with a blank first option.
''' </summary>
Public Class PageTests
    <Fact>
    Public Sub OpeningAVisitShowsTheFormWithItsVisionListsFilled()
        Dim html = Site.Open(Site.Url(Site.NewPatient(), "V1"))
        Assert.Contains("<form", html)
        Dim form = Site.Fields(html)
        Assert.Equal("V1", form("hdnkeyvalue"))
        Assert.Equal("Add", form("hidMode"))
        Assert.Matches("<select name=""ddlvisionpowerR""[^>]*>\s*<option[^>]*value="""">\s*</option>\s*<option value=""6/6"">", html)
        Assert.Matches("<select name=""ddlvisionunaidedcylL""[^>]*>\s*<option[^>]*value="""">\s*</option>\s*<option value=""N5"">", html)
        Assert.Contains("<option value=""NPL"">NPL</option>", html)
        Assert.Contains("<option value=""N36"">N36</option>", html)
    End Sub
End Class

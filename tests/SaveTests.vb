''' <summary>
''' Checks saving through a plain form post. The first save inserts, switches the form to Edit and
''' returns a key. Reopening the visit reloads that key along with text, hidden, list and text-area
''' values. A later save rewrites the row only when hdnChanged is "1", and keeps the same eyecode.
''' </summary>
Public Class SaveTests
    <Fact>
    Public Sub ASavedExaminationComesBackWhenItsVisitIsOpenedAgain()
        Dim url = Site.Url(Site.NewPatient(), "V1")
        Dim saved = Site.Save(url, Site.Open(url), Site.Changes("ddlcovertestR", "Esophoria", "txtaxispowerR", "90",
                                                         "hdntxtsphPowerR", "-1.25", "txtadvice", "Review in 3 months", "ddlvisionpowerR", "6/9"))
        Assert.Contains("alert('Eye examination saved.')", saved)
        Assert.Equal("Edit", Site.Fields(saved)("hidMode"))
        Dim form = Site.Fields(Site.Open(url))
        Assert.Equal("Edit", form("hidMode"))
        Assert.Equal(Site.Fields(saved)("hidEyeCode"), form("hidEyeCode"))
        Assert.Equal("Esophoria", form("ddlcovertestR"))
        Assert.Equal("90", form("txtaxispowerR"))
        Assert.Equal("-1.25", form("hdntxtsphPowerR"))
        Assert.Equal("Review in 3 months", form("txtadvice"))
        Assert.Equal("6/9", form("ddlvisionpowerR"))
    End Sub

    <Fact>
    Public Sub ASecondSaveUpdatesTheVisitsExaminationOnlyWhenTheFormChanged()
        Dim url = Site.Url(Site.NewPatient(), "V1")
        Dim first = Site.Save(url, Site.Open(url), Site.Changes("txtservice", "Refraction"))
        ' With hdnChanged left empty, the Edit save skips the UPDATE, so "Not saved" never reaches
        ' the database.
        Dim unchanged = Site.Save(url, first, Site.Changes("txtservice", "Not saved", "hdnChanged", ""))
        Assert.Equal("Refraction", Site.Fields(Site.Open(url))("txtservice"))
        Dim second = Site.Save(url, unchanged, Site.Changes("txtservice", "Glasses", "hdnChanged", "1"))
        Assert.Equal("", Site.Fields(second)("hdnChanged"))
        Dim form = Site.Fields(Site.Open(url))
        Assert.Equal("Glasses", form("txtservice"))
        Assert.Equal(Site.Fields(first)("hidEyeCode"), form("hidEyeCode"))
    End Sub
End Class

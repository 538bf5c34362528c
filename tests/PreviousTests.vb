''' <summary>
''' Checks how the page finds and shows a patient's earlier examination. A second visit after a
''' saved first one gets V1's table, with only recorded findings, and a visible btnLoad. A patient
''' with no history gets a hidden button and an empty hdnPrevEyecode. Editing an earlier visit does
''' not change which visit counts as previous.
''' </summary>
Public Class PreviousTests
    <Fact>
    Public Sub ASecondVisitShowsTheFirstVisitsExaminationAndAFirstVisitShowsNone()
        Dim patient = Site.NewPatient()
        Dim first = Site.Url(patient, "V1")
        ' ddlPgduration "2" is stored as a value but must appear in the table as its option text
        ' "Day(s)".
        Site.Save(first, Site.Open(first), Site.Changes("ddlcovertestR", "Esophoria", "ddlPgduration", "2"))
        Dim html = Site.Open(Site.Url(patient, "V2"))
        Assert.DoesNotMatch("id=""btnLoad""[^>]*display:none", html)
        Assert.Matches("<input [^>]*id=""btnLoad""", html)
        Dim previous = Regex.Match(html, "<div id=""divPrevData""[^>]*>(.*?)</div>", RegexOptions.Singleline).Groups(1).Value
        Assert.Contains("V1", previous)
        Assert.Matches("Cover test R</td><td>Esophoria", previous)
        Assert.Matches("Dilation duration unit</td><td>Day\(s\)", previous)
        Assert.DoesNotContain("Cover test L", previous)
        Assert.Equal(Site.Fields(Site.Open(first))("hidEyeCode"), Site.Fields(html)("hdnPrevEyecode"))
        Dim fresh = Site.Open(Site.Url(Site.NewPatient(), "V1"))
        Assert.Matches("id=""btnLoad""[^>]*display:none", fresh)
        Assert.Equal("", Site.Fields(fresh)("hdnPrevEyecode"))
    End Sub

    <Fact>
    Public Sub EditingAnEarlierVisitLeavesWhichVisitIsPrevious()
        Dim patient = Site.NewPatient()
        Dim codes As New Dictionary(Of String, String)
        For Each visit In {"V1", "V2", "V3"}
            Dim url = Site.Url(patient, visit)
            codes(visit) = Site.Fields(Site.Save(url, Site.Open(url), Site.Changes()))("hidEyeCode")
        Next
        Dim first = Site.Url(patient, "V1")
        Site.Save(first, Site.Open(first), Site.Changes("txtservice", "Corrected", "hdnChanged", "1"))
        ' The earlier visit is chosen by eyecode. V1's update resets only savedon, so V2 stays
        ' V3's earlier visit and V1 still has none.
        Assert.Equal(codes("V2"), Site.Fields(Site.Open(Site.Url(patient, "V3")))("hdnPrevEyecode"))
        Assert.Equal("", Site.Fields(Site.Open(first))("hdnPrevEyecode"))
    End Sub
End Class

' Opens the Eye Examination page of the site that start.sh runs, and posts its form back as a browser does.
Public Class Site
    Public Shared ReadOnly Root As String = "http://127.0.0.1:" & If(Environment.GetEnvironmentVariable("PORT"), "8080")

    ' A patient no test has seen yet.
    Public Shared Function NewPatient() As String
        Return "T" & Guid.NewGuid().ToString("N").Substring(0, 12)
    End Function

    Public Shared Function Url(ByVal regNo As String, ByVal visitNo As String) As String
        Return Root & "/EMR/EyeExamination.aspx?OPIP=OP&RegNo=" & regNo & "&VisitNo=" & visitNo
    End Function

    Public Shared Function Open(ByVal url As String) As String
        Using client As New WebClient()
            Return client.DownloadString(url)
        End Using
    End Function

    ' The values the form posts: its named inputs (but buttons), the selected option of each list and the text areas.
    Public Shared Function Fields(ByVal html As String) As Dictionary(Of String, String)
        Dim form As New Dictionary(Of String, String)
        For Each m As Match In Regex.Matches(html, "<input ([^>]*)>")
            Dim name = Regex.Match(m.Groups(1).Value, "name=""([^""]*)""").Groups(1).Value
            If name <> "" AndAlso Not m.Value.Contains("type=""button""") Then
                form(name) = WebUtility.HtmlDecode(Regex.Match(m.Groups(1).Value, "value=""([^""]*)""").Groups(1).Value)
            End If
        Next
        For Each m As Match In Regex.Matches(html, "<select name=""([^""]*)""[^>]*>(.*?)</select>", RegexOptions.Singleline)
            Dim selected = Regex.Match(m.Groups(2).Value, "<option selected=""selected"" value=""([^""]*)""")
            If Not selected.Success Then selected = Regex.Match(m.Groups(2).Value, "<option[^>]* value=""([^""]*)""")
            form(m.Groups(1).Value) = WebUtility.HtmlDecode(selected.Groups(1).Value)
        Next
        For Each m As Match In Regex.Matches(html, "<textarea name=""([^""]*)""[^>]*>([^<]*)</textarea>")
            form(m.Groups(1).Value) = WebUtility.HtmlDecode(m.Groups(2).Value.TrimStart(ControlChars.Cr, ControlChars.Lf))
        Next
        Return form
    End Function

    ' The changes to post: field name, value, field name, value, ...
    Public Shared Function Changes(ByVal ParamArray pairs() As String) As Dictionary(Of String, String)
        Dim result As New Dictionary(Of String, String)
        For i = 0 To pairs.Length - 1 Step 2 : result(pairs(i)) = pairs(i + 1) : Next
        Return result
    End Function

    ' Posts the form back with the changes given, as btSave's click does, and returns the page it answers.
    Public Shared Function Save(ByVal url As String, ByVal html As String, ByVal changes As Dictionary(Of String, String)) As String
        Dim form = Fields(html)
        For Each change In changes : form(change.Key) = change.Value : Next
        form("__EVENTTARGET") = "btSave"
        Dim values As New Specialized.NameValueCollection()
        For Each field In form : values.Add(field.Key, field.Value) : Next
        Using client As New WebClient()
            Return Text.Encoding.UTF8.GetString(client.UploadValues(url, values))
        End Using
    End Function
End Class

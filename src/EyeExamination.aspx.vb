Partial Public Class EMR_EyeExamination
    Inherits System.Web.UI.Page

    Protected WithEvents Head1 As HtmlHead
    Protected WithEvents ScriptManager1 As ScriptManager
    ''' <summary>
    ''' Visit number taken from the VisitNo query value on first load. As a hidden input it survives
    ''' postbacks, and btSave_Click uses it as the visit column when inserting.
    ''' </summary>
    Protected WithEvents hdnkeyvalue As HtmlInputHidden
    ''' <summary>
    ''' ScriptTests expects this to become "1" after a field changes. btSave_Click runs the UPDATE
    ''' only when it holds "1", and clears it after every save.
    ''' </summary>
    Protected WithEvents hdnChanged As HtmlInputHidden
    ''' <summary>
    ''' Holds either "Add" or "Edit". Page_Load picks one by whether the visit already has a row,
    ''' and btSave_Click switches to "Edit" after the insert so that later saves update that row
    ''' instead of inserting a second one.
    ''' </summary>
    Protected WithEvents hidMode As HtmlInputHidden
    ''' <summary>
    ''' Eyecode of the examination shown in divPrevData. It stays empty when the patient has no
    ''' earlier row.
    ''' </summary>
    Protected WithEvents hdnPrevEyecode As HtmlInputHidden
    ''' <summary>
    ''' Each control from here to txtadvice is listed in Findings. Its ID in lower case must match a
    ''' column of eyeexamination, because loading, saving and the previous-visit table all read
    ''' columns by that name.
    ''' </summary>
    Protected WithEvents ddlcovertestR As DropDownList
    Protected WithEvents ddlcovertestL As DropDownList
    Protected WithEvents ddlocularmoveR As DropDownList
    Protected WithEvents ddlocularmoveL As DropDownList
    Protected WithEvents ddlpupilReactionR As DropDownList
    Protected WithEvents ddlpupilreactionL As DropDownList
    Protected WithEvents hdntxtarmSphR As HtmlInputHidden
    Protected WithEvents hdntxtcylarmR As HtmlInputHidden
    Protected WithEvents txtaxisarmR As HtmlInputText
    Protected WithEvents hdntxtspharmL As HtmlInputHidden
    Protected WithEvents hdntxtcylarmL As HtmlInputHidden
    Protected WithEvents txtaxisarmL As HtmlInputText
    Protected WithEvents hdntxtRetinoRV As HtmlInputHidden
    Protected WithEvents hdntxtRetinoLV As HtmlInputHidden
    Protected WithEvents hdntxtRetinoRH As HtmlInputHidden
    Protected WithEvents hdntxtRetinoLH As HtmlInputHidden
    Protected WithEvents txtNCTR As HtmlInputText
    Protected WithEvents ddlNCTR As HtmlInputText
    Protected WithEvents txtNCTL As HtmlInputText
    Protected WithEvents ddlNCTL As HtmlInputText
    Protected WithEvents hdntxtsphPowerR As HtmlInputHidden
    Protected WithEvents hdntxtcylpowerR As HtmlInputHidden
    Protected WithEvents txtaxispowerR As HtmlInputText
    Protected WithEvents ddlvisionpowerR As DropDownList
    Protected WithEvents hdntxtaddPGPR As HtmlInputHidden
    Protected WithEvents ddladdPGPR As DropDownList
    Protected WithEvents hdntxtsphpowerL As HtmlInputHidden
    Protected WithEvents hdntxtcylpowerL As HtmlInputHidden
    Protected WithEvents txtaxispowerL As HtmlInputText
    Protected WithEvents ddlvisionpowerL As DropDownList
    Protected WithEvents hdntxtaddPGPL As HtmlInputHidden
    Protected WithEvents ddladdPGPL As DropDownList
    Protected WithEvents txtATR As HtmlInputText
    Protected WithEvents ddlATR As HtmlInputText
    Protected WithEvents txtATL As HtmlInputText
    Protected WithEvents ddlATL As HtmlInputText
    Protected WithEvents hdntxtsphAccR As HtmlInputHidden
    Protected WithEvents hdntxtcylAccR As HtmlInputHidden
    Protected WithEvents txtaxisSCR As HtmlInputText
    Protected WithEvents ddlvisionSCR As DropDownList
    Protected WithEvents hdntxtaddAccR As HtmlInputHidden
    Protected WithEvents ddladdSCR As DropDownList
    Protected WithEvents hdntxtsphAccL As HtmlInputHidden
    Protected WithEvents hdntxtcylAccL As HtmlInputHidden
    Protected WithEvents txtaxisSCL As HtmlInputText
    Protected WithEvents ddlvisionSCL As DropDownList
    Protected WithEvents hdntxtaddAccL As HtmlInputHidden
    Protected WithEvents ddladdSCL As DropDownList
    Protected WithEvents ddlvisionunaidedsphR As DropDownList
    Protected WithEvents ddlvisionunaidedcylR As DropDownList
    Protected WithEvents ddlvisionunaidedPHR As DropDownList
    Protected WithEvents ddlvisionunaidedsphL As DropDownList
    Protected WithEvents ddlvisionunaidedcylL As DropDownList
    Protected WithEvents ddlvisionunaidedPHL As DropDownList
    Protected WithEvents hdntxtsphSCR As HtmlInputHidden
    Protected WithEvents hdntxtcylSCR As HtmlInputHidden
    Protected WithEvents txtaxisPmtR As HtmlInputText
    Protected WithEvents ddlvisionPmtR As DropDownList
    Protected WithEvents hdntxtaddSCR As HtmlInputHidden
    Protected WithEvents ddladdPMTR As DropDownList
    Protected WithEvents hdntxtsphSCL As HtmlInputHidden
    Protected WithEvents hdntxtcylSCL As HtmlInputHidden
    Protected WithEvents txtaxisPmtL As HtmlInputText
    Protected WithEvents ddlvisionPmtL As DropDownList
    Protected WithEvents hdntxtaddSCL As HtmlInputHidden
    Protected WithEvents ddladdPMTL As DropDownList
    Protected WithEvents txtdrugfordilation As HtmlInputText
    Protected WithEvents txtpgduration As HtmlInputText
    ''' <summary>
    ''' The only finding declared as HtmlSelect, so it is the one whose stored value ShowPrevious
    ''' replaces with its option text.
    ''' </summary>
    Protected WithEvents ddlPgduration As HtmlSelect
    Protected WithEvents hdntxtsphPmtR As HtmlInputHidden
    Protected WithEvents hdntxtcylPmtR As HtmlInputHidden
    Protected WithEvents txtaxisAccR As HtmlInputText
    Protected WithEvents ddlvisionAccR As DropDownList
    Protected WithEvents hdntxtaddPMTR As HtmlInputHidden
    Protected WithEvents ddladdAccR As DropDownList
    Protected WithEvents hdntxtsphPmtL As HtmlInputHidden
    Protected WithEvents hdntxtcylPmtL As HtmlInputHidden
    Protected WithEvents txtaxisAccL As HtmlInputText
    Protected WithEvents ddlvisionAccL As DropDownList
    Protected WithEvents hdntxtaddPMTL As HtmlInputHidden
    Protected WithEvents ddladdAccL As DropDownList
    Protected WithEvents txtservice As HtmlInputText
    Protected WithEvents txtadvice As HtmlTextArea
    Protected WithEvents updPanel1 As UpdatePanel
    Protected WithEvents divPrevData As HtmlGenericControl
    Protected WithEvents btnLoad As HtmlInputButton
    ''' <summary>
    ''' Key of this visit's row, filled from the saved row or from the INSERT's RETURNING clause.
    ''' The UPDATE matches on this key.
    ''' </summary>
    Protected WithEvents hidEyeCode As HtmlInputHidden
    Protected WithEvents btSave As Button
    Protected WithEvents eyeexamination As HtmlForm

    ' The saved controls: each one's ID (its column, in lower case) and the name a reader sees it under.
    Private Shared ReadOnly Findings As String(,) = {
        {"ddlcovertestR", "Cover test R"}, {"ddlcovertestL", "Cover test L"},
        {"ddlocularmoveR", "Ocular movements R"}, {"ddlocularmoveL", "Ocular movements L"},
        {"ddlpupilReactionR", "Pupillary reaction R"}, {"ddlpupilreactionL", "Pupillary reaction L"},
        {"hdntxtarmSphR", "Auto refractometer sph R"}, {"hdntxtcylarmR", "Auto refractometer cyl R"}, {"txtaxisarmR", "Auto refractometer axis R"},
        {"hdntxtspharmL", "Auto refractometer sph L"}, {"hdntxtcylarmL", "Auto refractometer cyl L"}, {"txtaxisarmL", "Auto refractometer axis L"},
        {"hdntxtRetinoRV", "Retinoscopy vertical R"}, {"hdntxtRetinoLV", "Retinoscopy vertical L"},
        {"hdntxtRetinoRH", "Retinoscopy horizontal R"}, {"hdntxtRetinoLH", "Retinoscopy horizontal L"},
        {"txtNCTR", "Non-contact tonometry R (mmHg)"}, {"ddlNCTR", "Non-contact tonometry R time"},
        {"txtNCTL", "Non-contact tonometry L (mmHg)"}, {"ddlNCTL", "Non-contact tonometry L time"},
        {"hdntxtsphPowerR", "Present glass sph R"}, {"hdntxtcylpowerR", "Present glass cyl R"}, {"txtaxispowerR", "Present glass axis R"},
        {"ddlvisionpowerR", "Present glass vision R"}, {"hdntxtaddPGPR", "Present glass add R"}, {"ddladdPGPR", "Present glass near vision R"},
        {"hdntxtsphpowerL", "Present glass sph L"}, {"hdntxtcylpowerL", "Present glass cyl L"}, {"txtaxispowerL", "Present glass axis L"},
        {"ddlvisionpowerL", "Present glass vision L"}, {"hdntxtaddPGPL", "Present glass add L"}, {"ddladdPGPL", "Present glass near vision L"},
        {"txtATR", "Applanation tonometry R (mmHg)"}, {"ddlATR", "Applanation tonometry R time"},
        {"txtATL", "Applanation tonometry L (mmHg)"}, {"ddlATL", "Applanation tonometry L time"},
        {"hdntxtsphAccR", "SC sph R"}, {"hdntxtcylAccR", "SC cyl R"}, {"txtaxisSCR", "SC axis R"},
        {"ddlvisionSCR", "SC vision R"}, {"hdntxtaddAccR", "SC add R"}, {"ddladdSCR", "SC near vision R"},
        {"hdntxtsphAccL", "SC sph L"}, {"hdntxtcylAccL", "SC cyl L"}, {"txtaxisSCL", "SC axis L"},
        {"ddlvisionSCL", "SC vision L"}, {"hdntxtaddAccL", "SC add L"}, {"ddladdSCL", "SC near vision L"},
        {"ddlvisionunaidedsphR", "Unaided vision distance R"}, {"ddlvisionunaidedcylR", "Unaided vision near R"}, {"ddlvisionunaidedPHR", "Unaided vision pinhole R"},
        {"ddlvisionunaidedsphL", "Unaided vision distance L"}, {"ddlvisionunaidedcylL", "Unaided vision near L"}, {"ddlvisionunaidedPHL", "Unaided vision pinhole L"},
        {"hdntxtsphSCR", "PMT sph R"}, {"hdntxtcylSCR", "PMT cyl R"}, {"txtaxisPmtR", "PMT axis R"},
        {"ddlvisionPmtR", "PMT vision R"}, {"hdntxtaddSCR", "PMT add R"}, {"ddladdPMTR", "PMT near vision R"},
        {"hdntxtsphSCL", "PMT sph L"}, {"hdntxtcylSCL", "PMT cyl L"}, {"txtaxisPmtL", "PMT axis L"},
        {"ddlvisionPmtL", "PMT vision L"}, {"hdntxtaddSCL", "PMT add L"}, {"ddladdPMTL", "PMT near vision L"},
        {"txtdrugfordilation", "Dilation drug"}, {"txtpgduration", "Dilation duration"}, {"ddlPgduration", "Dilation duration unit"},
        {"hdntxtsphPmtR", "Acc sph R"}, {"hdntxtcylPmtR", "Acc cyl R"}, {"txtaxisAccR", "Acc axis R"},
        {"ddlvisionAccR", "Acc vision R"}, {"hdntxtaddPMTR", "Acc add R"}, {"ddladdAccR", "Acc near vision R"},
        {"hdntxtsphPmtL", "Acc sph L"}, {"hdntxtcylPmtL", "Acc cyl L"}, {"txtaxisAccL", "Acc axis L"},
        {"ddlvisionAccL", "Acc vision L"}, {"hdntxtaddPMTL", "Acc add L"}, {"ddladdAccL", "Acc near vision L"},
        {"txtservice", "Service"}, {"txtadvice", "Advice"}}

    ''' <summary>
    ''' Choices for every distance-vision list. The blank first entry is what an unset finding loads
    ''' as and saves as.
    ''' </summary>
    Private Shared ReadOnly DistanceVision As String() = {"", "6/6", "6/9", "6/12", "6/18", "6/24", "6/36", "6/60", "CF", "HM", "PL", "NPL"}
    ''' <summary>
    ''' Choices for the add and near-vision lists and for ddlvisionunaidedcylR/L. The blank entry
    ''' comes first for the same reason.
    ''' </summary>
    Private Shared ReadOnly NearVision As String() = {"", "N5", "N6", "N8", "N10", "N12", "N18", "N24", "N36"}

    ''' <summary>
    ''' Runs only on the first request. It fills the vision lists, loads the visit's saved row if
    ''' there is one, then loads the patient's earlier examination. Postbacks skip all of this and
    ''' keep the lists as posted.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        If IsPostBack Then Return
        ' The items must exist before the saved values are applied below, because SetValue selects
        ' a list entry by its value.
        For Each ddl In {ddlvisionpowerR, ddlvisionpowerL, ddlvisionSCR, ddlvisionSCL, ddlvisionPmtR, ddlvisionPmtL, ddlvisionAccR, ddlvisionAccL,
                         ddlvisionunaidedsphR, ddlvisionunaidedsphL, ddlvisionunaidedPHR, ddlvisionunaidedPHL}
            For Each v In DistanceVision : ddl.Items.Add(v) : Next
        Next
        For Each ddl In {ddladdPGPR, ddladdPGPL, ddladdSCR, ddladdSCL, ddladdPMTR, ddladdPMTL, ddladdAccR, ddladdAccL, ddlvisionunaidedcylR, ddlvisionunaidedcylL}
            For Each v In NearVision : ddl.Items.Add(v) : Next
        Next
        ' Both queries key on RegNo from the query string. A visit with no row leaves the form in
        ' Add mode with every field blank.
        hdnkeyvalue.Value = Request("VisitNo")
        Dim saved = Query("SELECT * FROM eyeexamination WHERE regno = @p0 AND visitno = @p1", Request("RegNo"), hdnkeyvalue.Value)
        hidMode.Value = "Add"
        If saved.Rows.Count > 0 Then
            For i = 0 To Findings.GetLength(0) - 1
                ' Copies each column into its control by the ID-to-column rule. A NULL column
                ' gives an empty string, which selects a list's blank entry.
                SetValue(FindControl(Findings(i, 0)), saved.Rows(0)(Findings(i, 0).ToLower()).ToString())
            Next
            hidEyeCode.Value = saved.Rows(0)("eyecode").ToString()
            hidMode.Value = "Edit"
        End If
        ' The earlier examination is the patient's highest eyecode below this visit's. An unsaved
        ' visit compares against Integer.MaxValue, so it gets the patient's latest row. For
        ' example, with rows 10 (V1), 11 (V2) and 12 (V3), opening V3 shows 11 and opening V1
        ' shows nothing. Ordering by eyecode rather than savedon keeps this choice fixed when an
        ' older visit is edited.
        Dim previous = Query("SELECT * FROM eyeexamination WHERE regno = @p0 AND eyecode < @p1 ORDER BY eyecode DESC LIMIT 1", Request("RegNo"),
                             If(saved.Rows.Count > 0, saved.Rows(0)("eyecode"), Integer.MaxValue))
        ' With no earlier row, btnLoad keeps its hidden style and hdnPrevEyecode stays empty.
        If previous.Rows.Count > 0 Then ShowPrevious(previous.Rows(0))
    End Sub

    ''' <summary>
    ''' Inserts the visit's row on the first save. After that, it updates the row only when
    ''' hdnChanged is "1".
    ''' </summary>
    Protected Sub btSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btSave.Click
        Dim n = Findings.GetLength(0)
        ' Slots 0 to 2 of values are @p0 to @p2: regno, visitno and opip on insert, or eyecode on
        ' update. Finding i goes to @p(i+3). With 83 findings that runs @p0 to @p85, and columns
        ' holds 83 names.
        Dim columns(n - 1) As String, values(n + 2) As Object
        For i = 0 To n - 1
            columns(i) = Findings(i, 0).ToLower()
            ' Columns and values line up by index, both following the Findings order.
            values(i + 3) = ValueOf(FindControl(Findings(i, 0)))
        Next
        If hidMode.Value = "Add" Then
            values(0) = Request("RegNo") : values(1) = hdnkeyvalue.Value : values(2) = Request("OPIP")
            ' The column list and the parameters from @p3 onward come from the same order.
            ' RETURNING hands back the new key, which Query's table holds at Rows(0)(0).
            hidEyeCode.Value = Query("INSERT INTO eyeexamination (regno, visitno, opip, savedon, " & String.Join(", ", columns) & ") VALUES (@p0, @p1, @p2, now(), " &
                                     String.Join(", ", Enumerable.Range(3, n).Select(Function(i) "@p" & i)) & ") RETURNING eyecode", values).Rows(0)(0).ToString()
            hidMode.Value = "Edit"
        ElseIf hdnChanged.Value = "1" Then
            ' In Edit mode the key comes from hidEyeCode, which either Page_Load or the insert
            ' filled.
            values(0) = CInt(hidEyeCode.Value)
            ' Each SET clause pairs columns(i) with @p(i+3); the first is ddlcovertestr = @p3.
            ' savedon is reset to now() but eyecode is unchanged, so the row keeps its place in
            ' the previous-visit order.
            Query("UPDATE eyeexamination SET savedon = now(), " & String.Join(", ", Enumerable.Range(0, n).Select(Function(i) columns(i) & " = @p" & (i + 3))) &
                  " WHERE eyecode = @p0", values)
        End If
        ' Cleared on every save, so a second save with no edits in between does not rewrite the
        ' row.
        hdnChanged.Value = ""
        ' Registered after either branch, including an Edit save that wrote nothing. ScriptTests
        ' waits for this alert to know the postback finished.
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "saved", "alert('Eye examination saved.');", True)
    End Sub

    ''' <summary>
    ''' Renders an earlier row as a two-column table in divPrevData and reveals btnLoad, which
    ''' ScriptTests shows toggles that div.
    ''' </summary>
    Private Sub ShowPrevious(ByVal row As DataRow)
        hdnPrevEyecode.Value = row("eyecode").ToString()
        Dim html As New StringBuilder("<table border=""1"" cellpadding=""3"">")
        ' The header shows the HTML-encoded visit number and savedon as day-month-year
        ' hours:minutes.
        html.AppendFormat("<tr><th>Visit</th><th>{0}</th></tr><tr><td>Date</td><td>{1:dd-MM-yyyy HH:mm}</td></tr>", Server.HtmlEncode(row("visitno").ToString()), row("savedon"))
        For i = 0 To Findings.GetLength(0) - 1
            Dim v = row(Findings(i, 0).ToLower()).ToString()
            Dim c = FindControl(Findings(i, 0))
            ' For an HtmlSelect finding, the stored value is replaced by its option text. In
            ' PreviousTests, ddlPgduration "2" appears as "Day(s)". A stored "0" counts as not
            ' recorded.
            If TypeOf c Is HtmlSelect AndAlso v <> "" Then v = If(v = "0", "", CType(c, HtmlSelect).Items.FindByValue(v).Text)
            ' Only recorded findings get a row, so a one-finding examination shows the header, the
            ' date and that one row. The label comes from Findings and only the value is encoded.
            If v <> "" Then html.AppendFormat("<tr><td>{0}</td><td>{1}</td></tr>", Findings(i, 1), Server.HtmlEncode(v))
        Next
        divPrevData.InnerHtml = html.Append("</table>").ToString()
        ' btnLoad is rendered hidden by an inline display:none. Removing that text shows the
        ' button only when an earlier examination exists.
        btnLoad.Attributes("style") = btnLoad.Attributes("style").Replace("display:none;", "")
    End Sub

    ''' <summary>
    ''' Takes Object and reaches SelectedValue or Value by late binding, so one routine serves
    ''' DropDownList, HtmlInputText, HtmlInputHidden, HtmlSelect and HtmlTextArea.
    ''' </summary>
    Private Shared Function ValueOf(ByVal c As Object) As String
        If TypeOf c Is ListControl Then Return c.SelectedValue
        Return c.Value
    End Function

    ''' <summary>
    ''' Counterpart of ValueOf for loading: a list selects the item with that value, and any other
    ''' control receives the value as its text.
    ''' </summary>
    Private Shared Sub SetValue(ByVal c As Object, ByVal v As String)
        If TypeOf c Is ListControl Then c.SelectedValue = v Else c.Value = v
    End Sub

    ' Runs one statement on the database of web.config, values as parameters @p0, @p1, ..., and returns the rows it gives.
    Private Shared Function Query(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        ' A new connection is opened and disposed on each call. A statement that returns no rows,
        ' such as the UPDATE, gives back an empty table.
        Using cn As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("EMR").ConnectionString), cmd As New NpgsqlCommand(sql, cn)
            For i = 0 To values.Length - 1
                ' A slot holding Nothing is bound as DBNull, so it reaches the database as NULL.
                cmd.Parameters.AddWithValue("p" & i, If(values(i), DBNull.Value))
            Next
            cn.Open()
            Dim rows As New DataTable()
            ' DataTable.Load reads the whole result before the Using block closes the connection.
            rows.Load(cmd.ExecuteReader())
            Return rows
        End Using
    End Function
End Class

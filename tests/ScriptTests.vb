''' <summary>
''' Drives the page in headless Chromium to check its client-side behaviour. The refraction lists
''' are filled with their ranges. Number fields drop letters as they are typed. Choosing a list
''' value copies it into the paired hidden input and sets hdnChanged. Alt+S saves and raises the
''' alert, and btnLoad toggles the earlier examination's display.
''' </summary>
Public Class ScriptTests
    <Fact>
    Public Sub FindingsAreTypedChosenAndSavedWithAltS()
        Using browser As New Browser()
            browser.Open(Site.Url(Site.NewPatient(), "V1"))
            browser.WaitFor("document.getElementById('txtsphPowerR').options.length > 0")
            Assert.Equal(",-20.00,-19.75", browser.Run("[].slice.call(document.getElementById('txtRetinoRV').options, 0, 3).map(function (o) { return o.value; })"))
            ' 82 options are a blank plus 81 values from -10.00 to +10.00, which fits 0.25 steps:
            ' 20 / 0.25 + 1 = 81.
            Assert.Equal("82,-10.00,+10.00", browser.Run("(function (s) { return [s.length, s[1].value, s[s.length - 1].value]; })(document.getElementById('txtcylpowerR').options)"))
            ' 17 options are a blank plus 16 values from +0.25 to +4.00: (4.00 - 0.25) / 0.25 + 1
            ' = 16.
            Assert.Equal("17,+0.25,+4.00", browser.Run("(function (s) { return [s.length, s[1].value, s[s.length - 1].value]; })(document.getElementById('txtaddPGPR').options)"))
            Assert.Equal("", browser.Run("document.getElementById('hdnChanged').value"))

            browser.Run("document.getElementById('txtaxispowerR').focus()")
            ' The axis field drops letters and the decimal point ("a9.b0" gives "90"), while the
            ' tonometry field keeps the point ("1x5.5" gives "15.5").
            browser.Type("a9.b0")
            browser.Run("document.getElementById('txtNCTR').focus()")
            browser.Type("1x5.5")
            Assert.Equal("90", browser.Run("document.getElementById('txtaxispowerR').value"))
            Assert.Equal("15.5", browser.Run("document.getElementById('txtNCTR').value"))

            ' A bubbling change event from the visible list is expected to copy its value into
            ' hdntxtsphPowerR and set hdnChanged to "1".
            browser.Run("(function (s) { s.value = '-1.25'; s.dispatchEvent(new Event('change', { bubbles: true })); })(document.getElementById('txtsphPowerR'))")
            Assert.Equal("-1.25", browser.Run("document.getElementById('hdntxtsphPowerR').value"))
            Assert.Equal("1", browser.Run("document.getElementById('hdnChanged').value"))

            ' After the save postback, the test waits for the alert and a complete document, then
            ' for the lists to be refilled, before reading the restored values.
            browser.PressAlt("S"c)
            browser.WaitFor("window.alerted == 'Eye examination saved.' && document.readyState == 'complete'")
            browser.WaitFor("document.getElementById('txtsphPowerR').options.length > 0")
            Assert.Equal("-1.25", browser.Run("document.getElementById('txtsphPowerR').value"))
            Assert.Equal("90", browser.Run("document.getElementById('txtaxispowerR').value"))
        End Using
    End Sub

    <Fact>
    Public Sub ViewPreviousShowsAndHidesThePreviousExamination()
        Dim patient = Site.NewPatient()
        Dim first = Site.Url(patient, "V1")
        Site.Save(first, Site.Open(first), Site.Changes("ddlcovertestR", "Esophoria"))
        Using browser As New Browser()
            browser.Open(Site.Url(patient, "V2"))
            Dim shown = "getComputedStyle(document.getElementById('divPrevData')).display != 'none'"
            Assert.Equal("false", browser.Run(shown))
            browser.Run("document.getElementById('btnLoad').click()")
            Assert.Equal("true", browser.Run(shown))
            Assert.Contains("Cover test R", browser.Run("document.getElementById('divPrevData').innerText"))
            browser.Run("document.getElementById('btnLoad').click()")
            Assert.Equal("false", browser.Run(shown))
        End Using
    End Sub
End Class

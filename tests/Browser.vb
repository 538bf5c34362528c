' Headless Chromium driven through its DevTools protocol: opens a page, types into it, runs script in it.
' The page's alert() is kept in window.alerted instead of a dialog.
Public Class Browser
    Implements IDisposable
    Private ReadOnly chromium As Process
    Private ReadOnly socket As New ClientWebSocket()
    Private lastId As Integer

    ''' <summary>
    ''' Starts a private Chromium, waits for its debugging endpoint, attaches to the first page
    ''' target and installs the alert capture. Every later call goes through this one socket.
    ''' </summary>
    Public Sub New()
        ' A fresh profile directory for each instance keeps runs from sharing cookies or cache.
        Dim profile = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        chromium = Process.Start(New ProcessStartInfo("chromium", "--headless --no-sandbox --disable-gpu --disable-background-networking " &
            "--disable-component-update --disable-sync --no-first-run --remote-debugging-port=9333 --user-data-dir=" & profile & " about:blank") With {
            .UseShellExecute = False, .RedirectStandardError = True})
        ' Standard error is redirected and read asynchronously, so Chromium's log output is
        ' drained rather than left sitting in the pipe.
        chromium.BeginErrorReadLine()
        Dim pages As String = Nothing
        ' Polls up to 100 times, 200 ms apart, for about 20 seconds. A WebException only means the
        ' port is not listening yet.
        For i = 1 To 100
            Try
                pages = New WebClient().DownloadString("http://127.0.0.1:9333/json/list")
                If pages.Contains("webSocketDebuggerUrl") Then Exit For
            Catch ex As WebException
            End Try
            Thread.Sleep(200)
        Next
        ' Connects to the first webSocketDebuggerUrl in the list, which is the about:blank page
        ' started above.
        socket.ConnectAsync(New Uri(Regex.Match(pages, """webSocketDebuggerUrl"": ""([^""]+)""").Groups(1).Value), CancellationToken.None).Wait()
        Send("Page.enable", "{}")
        ' A registered script runs in each document loaded afterwards, so every page opened later
        ' stores alert() text in window.alerted instead of showing a blocking dialog.
        Send("Page.addScriptToEvaluateOnNewDocument", "{""source"":""window.alert = function (m) { window.alerted = m; };""}")
    End Sub

    Public Sub Open(ByVal url As String)
        Send("Page.navigate", "{""url"":""" & url & """}")
        ' Page.navigate answers before loading finishes, so Open polls readyState.
        WaitFor("document.readyState == 'complete'")
    End Sub

    ' The value of a script expression, as text.
    Public Function Run(ByVal expression As String) As String
        ' Wrapping the expression in String() makes every result a string. Backslashes and then
        ' quotes are escaped so the expression fits inside the JSON string. For example, a
        ' comparison arrives as the text "true".
        Dim answer = Send("Runtime.evaluate", "{""expression"":""String(" & expression.Replace("\", "\\").Replace("""", "\""") & ")"",""returnByValue"":true}")
        ' Takes the first "value" string from the answer, allowing escaped characters inside it.
        ' Regex.Unescape then turns escapes such as \" back into characters.
        Return Regex.Unescape(Regex.Match(answer, """value"":""((?:[^""\\]|\\.)*)""").Groups(1).Value)
    End Function

    Public Sub WaitFor(ByVal condition As String)
        ' Tries 100 times, 100 ms apart, for about 10 seconds plus each Run's own time. The
        ' condition must evaluate to exactly true.
        For i = 1 To 100
            If Run(condition) = "true" Then Return
            Thread.Sleep(100)
        Next
        Throw New TimeoutException(condition)
    End Sub

    ' Types the characters into the focused element, key by key.
    Public Sub Type(ByVal text As String)
        For Each c In text
            ' A char event delivers the character as typed input, so the page's key handling sees
            ' each one. ScriptTests types "a9.b0" and expects "90".
            Send("Input.dispatchKeyEvent", "{""type"":""char"",""text"":""" & c & """}")
        Next
    End Sub

    Public Sub PressAlt(ByVal key As Char)
        ' In the DevTools protocol, modifiers 1 means Alt. windowsVirtualKeyCode is the
        ' character's code, which matches the key code for uppercase letters; "S"c gives 83.
        Send("Input.dispatchKeyEvent", "{""type"":""rawKeyDown"",""modifiers"":1,""key"":""" & Char.ToLower(key) & """,""windowsVirtualKeyCode"":" & AscW(key) & "}")
        Send("Input.dispatchKeyEvent", "{""type"":""keyUp"",""modifiers"":1,""key"":""" & Char.ToLower(key) & """,""windowsVirtualKeyCode"":" & AscW(key) & "}")
    End Sub

    ' Sends one command and returns its answer.
    Private Function Send(ByVal method As String, ByVal params As String) As String
        ' Each command's id is one higher than the last, so the loop below can pick out this
        ' command's answer.
        lastId += 1
        Dim message = System.Text.Encoding.UTF8.GetBytes("{""id"":" & lastId & ",""method"":""" & method & """,""params"":" & params & "}")
        socket.SendAsync(New ArraySegment(Of Byte)(message), WebSocketMessageType.Text, True, CancellationToken.None).Wait()
        ' Events enabled by Page.enable arrive on the same socket, so any message that does not
        ' start with this id is discarded.
        Do
            Dim answer As New IO.MemoryStream(), buffer(65535) As Byte, part As WebSocketReceiveResult
            ' A message may arrive in several frames, which are joined until EndOfMessage.
            Do
                part = socket.ReceiveAsync(New ArraySegment(Of Byte)(buffer), CancellationToken.None).Result
                answer.Write(buffer, 0, part.Count)
            Loop Until part.EndOfMessage
            Dim text = System.Text.Encoding.UTF8.GetString(answer.ToArray())
            If text.StartsWith("{""id"":" & lastId & ",") Then Return text
        Loop
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        socket.Dispose()
        ' Killing and then waiting for exit makes sure the process is gone before another Browser
        ' uses the same debugging port.
        chromium.Kill()
        chromium.WaitForExit()
    End Sub
End Class

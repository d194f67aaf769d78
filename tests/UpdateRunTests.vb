''' <summary>
''' Drives the updater's forms inside the test process. Helpers write files under the startup
''' folder's appdata directory, point the shared settings at a local URL and a scratch hosts file,
''' and answer modal windows from a timer while a click runs. RunUpdate shows the main form and
''' clicks its button, which downloads both files and, once the version dialog returns OK, copies
''' the served hosts over the configured hosts file. Tests share the appdata files and the default
''' settings object, so each test writes what it reads before acting.
''' </summary>
Public Class UpdateRunTests
    Private Shared Function AppData(ByVal name As String) As String
        ' Creating the directory first lets a test write appdata files before any download has
        ' made it.
        Directory.CreateDirectory(Path.Combine(Application.StartupPath, "appdata"))
        Return Path.Combine(Application.StartupPath, "appdata", name)
    End Function

    Private Shared Function FreePort() As Integer
        ' Port 0 lets the system pick an unused port; once the probe stops, nothing listens there
        ' unless a test starts its own listener.
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
    End Function

    ' Points the program at the update server and a scratch hosts file holding "eski".
    Private Shared Function PointSettings(ByVal updateUrl As String) As String
        ' A new temp file per call keeps runs apart, and "eski" is what a run that never copies
        ' must leave behind.
        Dim hostsFile As String = Path.GetTempFileName()
        File.WriteAllText(hostsFile, "eski")
        ' FormMain reads these values through My.Settings, which is this same default instance in
        ' this process.
        Dim settings As Global.GHUpdater.My.MySettings = Global.GHUpdater.My.MySettings.Default
        settings("UpdateUrl") = updateUrl
        settings("HostsFile") = hostsFile
        Return hostsFile
    End Function

    ' Runs body; each modal window that opens meanwhile is handed once to answer, as a user would answer it.
    Private Shared Sub Answer(ByVal body As Action, ByVal answer As Action(Of Form))
        ' The set keeps a window from being answered twice while it is still closing and stays in
        ' OpenForms for another tick.
        Dim answered As New HashSet(Of Form)
        ' This timer ticks only while a message loop runs, and the blocking ShowDialog and MsgBox
        ' calls inside body supply one, so answer runs within those modal loops.
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       ' The list is copied first because answer may close forms
                                       ' and change OpenForms during the loop.
                                       For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                           If f.Modal AndAlso answered.Add(f) Then answer(f)
                                       Next
                                   End Sub
            timer.Start()
            body()
        End Using
    End Sub

    Private Shared Sub RunUpdate()
        Using main As New FormMain
            main.Show()
            ' The click handler runs synchronously, so when it returns, every dialog of the update
            ' has closed.
            main.Button1.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub VersionNoteIsFollowedByZeroPaddedUpdateLine()
        File.WriteAllText(AppData("hosts-ver.txt"), "Sürüm 7")
        ' A one-digit second shows whether the time is padded.
        Do While Date.Now.Second > 7
            Threading.Thread.Sleep(100)
        Loop
        Using form As New FormNetUpdateVer
            form.Show()
            ' The version file's text, whitespace, then the update line with two-digit fields,
            ' such as 09:05:03.
            Assert.Matches("^Sürüm 7\s+Youtube & Google Servisleri \d{2}\.\d{2}\.\d{4} tarihi ve \d{2}:\d{2}:\d{2} saatinde güncellenmiştir\.$", form.RichTextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ContinuedRunWritesServedHostsOverHostsFile()
        Dim listener As New HttpListener
        Dim url As String = "http://127.0.0.1:" & FreePort() & "/"
        listener.Prefixes.Add(url)
        listener.Start()
        Dim serve As New Threading.Thread(Sub()
                                               ' Two requests, one for each download; any path but
                                               ' /hosts gets the version note.
                                               For i As Integer = 1 To 2
                                                   Dim context As HttpListenerContext = listener.GetContext()
                                                   Dim body As Byte() = Text.Encoding.UTF8.GetBytes(If(context.Request.Url.AbsolutePath = "/hosts", "127.0.0.1 yeni.example", "Sürüm 7"))
                                                   context.Response.OutputStream.Write(body, 0, body.Length)
                                                   context.Response.Close()
                                               Next
                                           End Sub) With {.IsBackground = True}
        serve.Start()
        Dim hostsFile As String = PointSettings(url)
        ' The version dialog is continued with its Button1, and any other modal window, such as
        ' the closing message box, is closed.
        Answer(AddressOf RunUpdate, Sub(f)
                                        If TypeOf f Is FormNetUpdateVer Then CType(f, FormNetUpdateVer).Button1.PerformClick() Else f.Close()
                                    End Sub)
        listener.Close()
        Assert.Equal("127.0.0.1 yeni.example", File.ReadAllText(hostsFile))
    End Sub

    <Fact>
    Public Sub RunWithoutServerShowsErrorAndLeavesHostsFileUntouched()
        ' Nothing listens on this port, so the first download fails, and FormMain shows its error
        ' box and returns before the dialog or the copy.
        Dim hostsFile As String = PointSettings("http://127.0.0.1:" & FreePort() & "/")
        Dim shown As New List(Of Form)
        Answer(AddressOf RunUpdate, Sub(f)
                                        shown.Add(f)
                                        f.Close()
                                    End Sub)
        ' Only the error box opened.
        Assert.Single(shown)
        Assert.IsNotType(Of FormNetUpdateVer)(shown(0))
        Assert.Equal("eski", File.ReadAllText(hostsFile))
    End Sub

    <Fact>
    Public Sub EditorOpensWithNewHostsAndSavesEdit()
        File.WriteAllText(AppData("hosts-ver.txt"), "Sürüm 7")
        File.WriteAllText(AppData("hosts"), "127.0.0.1 yeni.example")
        Dim shown As String = Nothing
        Using form As New FormNetUpdateVer
            form.Show()
            ' Button3 opens the editor; the answer records what it loaded, appends a line and
            ' saves with its Button1.
            Answer(AddressOf form.Button3.PerformClick, Sub(f)
                                                            Dim editor As FormEditFile = CType(f, FormEditFile)
                                                            shown = editor.RichTextBox1.Text
                                                            editor.RichTextBox1.AppendText(vbLf & "127.0.0.1 duzeltme.example")
                                                            editor.Button1.PerformClick()
                                                        End Sub)
        End Using
        ' TrimEnd allows for a trailing line break that the text box or save may add.
        Assert.Equal("127.0.0.1 yeni.example", shown.TrimEnd())
        Assert.Equal("127.0.0.1 yeni.example" & vbLf & "127.0.0.1 duzeltme.example", File.ReadAllText(AppData("hosts")).TrimEnd())
    End Sub
End Class

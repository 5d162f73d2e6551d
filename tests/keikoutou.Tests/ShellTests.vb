Imports System.IO

' The web page and the logo link go out through the shell, to stubs/xdg-open on PATH, which logs
' each address it is asked to open. Mono 6.8 (Debian 12) finds xdg-open but never starts it, and
' Process.Start ends in "Cannot find the specified file", so these wait for a Mono that does.
Public Class ShellTests

    Private Const MonoShellExecute = "Mono 6.8 never starts the xdg-open that its shell-execute finds"

    Private Shared Function Opened(ByVal act As Action) As String
        Dim root = New DirectoryInfo(AppContext.BaseDirectory)
        Do Until Directory.Exists(Path.Combine(root.FullName, "stubs"))
            root = root.Parent
        Loop
        Environment.SetEnvironmentVariable("PATH", Path.Combine(root.FullName, "stubs") & ":" & Environment.GetEnvironmentVariable("PATH"))
        Dim log = Path.GetTempFileName()
        Environment.SetEnvironmentVariable("XDG_OPEN_LOG", log)
        act()
        Dim waited = Stopwatch.StartNew()
        Do While New FileInfo(log).Length = 0 AndAlso waited.Elapsed.TotalSeconds < 10
            Threading.Thread.Sleep(100)
        Loop
        Return File.ReadAllText(log)
    End Function

    <Fact(Skip:=MonoShellExecute)>
    Sub WebPage_ToolbarButtonOpensHomePage()
        Dim f = ShowForm1()
        Global.keikoutou.My.MySettings.Default.HomePage = "http://localhost/led-test"
        Try
            Assert.Equal("http://localhost/led-test" & vbLf, Opened(Sub() f.検索ToolStripBtn.PerformClick()))
        Finally
            Global.keikoutou.My.MySettings.Default.Reload()
            f.Close()
        End Try
    End Sub

    <Fact(Skip:=MonoShellExecute)>
    Sub LogoLink_ClickOnLogoOpensVendorAddress()
        Dim f = ShowForm1()
        Dim click = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Assert.Equal("www.lighting-vendor.example" & vbLf, Opened(Sub() click.Invoke(f.PictureBox3, {EventArgs.Empty})))
        f.Close()
    End Sub

End Class

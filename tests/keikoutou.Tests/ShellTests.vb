Imports System.IO

' The web page and the logo link go out through Process.Start. Mono starts a name that is an
' executable file, given its full path or found on PATH, so each test hands it a small script
' that records that it ran.
Public Class ShellTests

    Private Shared Function Script(ByVal name As String) As String
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Dim file = Path.Combine(folder, name)
        IO.File.WriteAllText(file, "#!/bin/sh" & vbLf & "echo ran > ""$(dirname ""$0"")/ran""" & vbLf)
        Process.Start("chmod", "+x """ & file & """").WaitForExit()
        Return file
    End Function

    Private Shared Function Ran(ByVal script As String) As Boolean
        Dim record = Path.Combine(Path.GetDirectoryName(script), "ran")
        Dim waited = Stopwatch.StartNew()
        Do Until IO.File.Exists(record) OrElse waited.Elapsed.TotalSeconds > 10
            Threading.Thread.Sleep(100)
        Loop
        Return IO.File.Exists(record)
    End Function

    <Fact>
    Sub WebPage_ToolbarButtonOpensHomePage()
        Dim f = ShowForm1()
        Dim page = Script("page")
        Global.keikoutou.My.MySettings.Default.HomePage = page
        Try
            f.検索ToolStripBtn.PerformClick()
            Assert.True(Ran(page))
        Finally
            Global.keikoutou.My.MySettings.Default.Reload()
            f.Close()
        End Try
    End Sub

    <Fact>
    Sub LogoLink_ClickOnLogoOpensVendorAddress()
        Dim f = ShowForm1()
        Dim vendor = Script("www.lighting-vendor.example")
        Dim path = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", IO.Path.GetDirectoryName(vendor) & ":" & path)
        Try
            Dim click = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            click.Invoke(f.PictureBox3, {EventArgs.Empty})
            Assert.True(Ran(vendor))
        Finally
            Environment.SetEnvironmentVariable("PATH", path)
            f.Close()
        End Try
    End Sub

End Class

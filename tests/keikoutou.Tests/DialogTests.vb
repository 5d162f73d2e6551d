''' <summary>
''' Drives modal dialogs through Answer, which runs an action that opens a dialog and hands the open
''' dialog to a callback. The LED settings test shows the stored defaults, accepts new wattages,
''' then cancels a second edit to check that Cancel changes nothing. Form1's labels come from Str,
''' which puts a leading space before non-negative numbers, so 7.5 reads "×  7.5W". The settings
''' test edits shared application settings, so it reloads them afterwards for later tests. The
''' version test checks that OK hides Dialog1. The exit test checks that closing from the toolbar
''' disposes Form1.
''' </summary>
Public Class DialogTests

    <Fact>
    Sub LedSettings_OkStoresDecimalWattagesAndRecalculates_CancelKeepsThem()
        Dim f = ShowForm1()
        Fill(f, "", {"2", "", "", "", "", "3"}, "", "", "")
        Dim shown As String() = Nothing
        Try
            Answer(Sub() f.ToolStripButton1.PerformClick(),
                   Sub(d)
                       Dim s = DirectCast(d, Settei1)
                       shown = {s.TBox1.Text, s.TBox2.Text, s.TBox3.Text, s.TBox4.Text, s.TBox5.Text, s.TBox60.Text, s.TBox6.Text}
                       s.TBox1.Text = "7.5"
                       s.TBox60.Text = "40"
                       s.TBox6.Text = "9"
                       s.OK_Button.PerformClick()
                   End Sub)
            Assert.Equal({"10", "15", "12", "24", "48", "0", "0"}, shown)
            Assert.Equal({"×  7.5W", "×  40W", "×  9W"}, {f.Lbl_haku60type.Text, f.Lbl_sonota1.Text, f.Lbl_sonota1type.Text})
            ' Inputs are 2 in the first row and 3 in the sixth, so 2 × 7.5 = 15, 3 × 40 = 120 and
            ' 3 × 9 = 27.
            Assert.Equal({"15", "120", "27"}, {f.TBox12.Text, f.TBox61.Text, f.TBox62.Text})

            Answer(Sub() f.ToolStripButton1.PerformClick(),
                   Sub(d)
                       Dim s = DirectCast(d, Settei1)
                       s.TBox1.Text = "99"
                       s.Cancel_Button.PerformClick()
                   End Sub)
            ' Form1 refreshes labels and results however the dialog closes, so this checks that
            ' Cancel leaves the stored value at 7.5.
            Assert.Equal(7.5, Global.keikoutou.My.MySettings.Default.haku60type)
            Assert.Equal("×  7.5W", f.Lbl_haku60type.Text)
        Finally
            Global.keikoutou.My.MySettings.Default.Reload()
            f.Close()
        End Try
    End Sub

    <Fact>
    Sub VersionInformation_OpensDialog1AndOkClosesIt()
        Dim f = ShowForm1()
        Dim text As String = Nothing
        Dim dialog As Form = Nothing
        Answer(Sub() f.バージョン情報ToolStripBtn.PerformClick(),
               Sub(d)
                   dialog = d
                   text = DirectCast(d, Dialog1).Label1.Text
                   DirectCast(d, Dialog1).OK_Button.PerformClick()
               End Sub)
        Assert.IsType(Of Dialog1)(dialog)
        Assert.Contains("LED照明 Simulator", text)
        ' Close on a dialog shown with ShowDialog hides it rather than disposing it.
        Assert.False(dialog.Visible)
        f.Close()
    End Sub

    <Fact>
    Sub Exit_ToolbarButtonClosesTheWindow()
        Dim f = ShowForm1()
        f.終了ToolStripBtn.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

End Class

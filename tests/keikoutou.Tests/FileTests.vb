Imports System.IO

' The inputs travel through Mono's file dialog: the test types the path into the box beside
' "File name:" and presses the dialog's accept button.
Public Class FileTests

    Private Shared Sub ChooseFile(ByVal dialog As Form, ByVal path As String)
        Dim all = Descendants(dialog).ToList()
        ' First throws if the dialog has no such label or no combo box level with it.
        Dim label = all.OfType(Of Label)().First(Function(l) l.Text = "File name:")
        all.OfType(Of ComboBox)().First(Function(c) c.Top = label.Top).Text = path
        dialog.AcceptButton.PerformClick()
    End Sub

    Private Shared Function Inputs(ByVal f As Form1) As String()
        ' Same order as the ten lines of a saved file, so the result compares directly with
        ' IO.File.ReadAllLines.
        Return {f.TBoxName.Text, f.TBox10.Text, f.TBox20.Text, f.TBox30.Text, f.TBox40.Text, f.TBox50.Text, f.TBox60.Text, f.TBoxD0.Text, f.TBoxM0.Text, f.TBoxR0.Text}
    End Function

    Private Shared Function Results(ByVal f As Form1) As String()
        ' One result box from each stage: row, total, day, month, yen and year.
        Return {f.TBox11.Text, f.TBox22.Text, f.TBox53.Text, f.TBoxT1.Text, f.TBoxD2.Text, f.TBoxM3.Text, f.TBoxR1.Text, f.TBoxN3.Text}
    End Function

    Private Shared Function TempLls() As String
        ' A new GUID for each call keeps test files apart; the "N" format drops the hyphens.
        Return Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".lls")
    End Function

    <Fact>
    Sub Clear_EmptiesInputsAndNameAndResultsReadZero()
        Dim f = ShowCalculated()
        f.Btn2.PerformClick()
        Assert.Equal(Enumerable.Repeat("", 10), Inputs(f))
        ' Val reads each blank input as 0, so every result stage computes 0.
        Assert.Equal({"0", "0", "0", "0", "0", "0", "0", "0"}, Results(f))
        f.Close()
    End Sub

    <Fact>
    Sub SaveThenOpen_WritesTenLinesAndBringsInputsAndResultsBack()
        Dim f = ShowCalculated()
        Dim calculated = Results(f)
        Dim file = TempLls()
        Answer(Sub() f.名前を付けて保存ToolStripMenuItem.PerformClick(), Sub(d) ChooseFile(d, file))
        Assert.Equal({"site", "1", "2", "3", "4", "5", "6", "8", "25", "27"}, IO.File.ReadAllLines(file))

        ' Clearing first means the restored values can only come from the file.
        f.Btn2.PerformClick()
        Answer(Sub() f.開くToolStripMenuItem.PerformClick(), Sub(d) ChooseFile(d, file))
        Assert.Equal({"site", "1", "2", "3", "4", "5", "6", "8", "25", "27"}, Inputs(f))
        Assert.Equal(calculated, Results(f))
        f.Close()
    End Sub

    <Fact>
    Sub Open_ShortFileEndsAtEndOfFileKeepingWhatWasRead()
        Dim f = ShowForm1()
        Dim file = TempLls()
        IO.File.WriteAllLines(file, {"short", "7", "8"})
        ' The fourth LineInput finds the end of the file, so the exception escapes the menu
        ' handler before it recalculates.
        Answer(Sub() Assert.Throws(Of EndOfStreamException)(Sub() f.開くToolStripMenuItem.PerformClick()),
               Sub(d) ChooseFile(d, file))
        ' TBox20 was never reached, so it still holds the value it had before the file was opened.
        Assert.Equal({"short", "7", "8", ""}, Inputs(f).Take(4))
        f.Close()
    End Sub

End Class

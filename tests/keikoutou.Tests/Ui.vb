Imports System.Linq

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives Form1 as a user would: the form shown, its buttons clicked, and a modal dialog answered
' from a Timer, which ticks inside the dialog's own modal loop.
Module Ui

    Function ShowForm1() As Form1
        Dim f As New Form1()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ' Form1 with every row, the hours, days and price filled in, and 計算 clicked.
    Function ShowCalculated() As Form1
        Dim f = ShowForm1()
        Fill(f, "site", {"1", "2", "3", "4", "5", "6"}, "8", "25", "27")
        f.Btn1.PerformClick()
        Return f
    End Function

    Sub Fill(ByVal f As Form1, ByVal name As String, ByVal counts As String(), ByVal hours As String, ByVal days As String, ByVal price As String)
        f.TBoxName.Text = name
        Dim boxes = {f.TBox10, f.TBox20, f.TBox30, f.TBox40, f.TBox50, f.TBox60}
        For i = 0 To 5
            boxes(i).Text = counts(i)
        Next
        f.TBoxD0.Text = hours
        f.TBoxM0.Text = days
        f.TBoxR0.Text = price
    End Sub

    ' Runs act, which opens a modal dialog, and hands that dialog to answer, which must close it.
    ' A failure inside answer closes the dialog and is thrown again once act has returned.
    Sub Answer(ByVal act As Action, ByVal answer As Action(Of Form))
        Dim failure As Exception = Nothing
        Dim timer As New Timer() With {.Interval = 300}
        AddHandler timer.Tick,
            Sub()
                Dim dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(d) d.Visible AndAlso d.Modal)
                If dialog Is Nothing Then Return
                timer.Stop()
                Try
                    answer(dialog)
                Catch ex As Exception
                    failure = ex
                    dialog.Close()
                End Try
            End Sub
        timer.Start()
        Try
            act()
        Finally
            timer.Dispose()
        End Try
        If failure IsNot Nothing Then Throw New Exception("answering the dialog failed", failure)
    End Sub

    Function Descendants(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(Descendants(c)))
    End Function

End Module

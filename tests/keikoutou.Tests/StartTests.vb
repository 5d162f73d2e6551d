''' <summary>
''' Runs the application's own startup object, the way the program starts, and checks the Form1 it
''' opens. A half-second Timer ticks inside that message loop, records the form's LED labels and
''' focused control, and then closes the form so that Run returns for the assertions.
''' </summary>
Public Class StartTests

    <Fact>
    Sub Start_OpensForm1WithLedLabelsFromSettingsAndFocusOnName()
        Dim seen As Form1 = Nothing
        Dim labels As String() = Nothing
        Dim focused As Control = Nothing
        Dim timer As New Timer() With {.Interval = 500}
        AddHandler timer.Tick,
            Sub()
                timer.Stop()
                seen = Application.OpenForms.OfType(Of Form1)().Last()
                labels = {seen.Lbl_haku60type.Text, seen.Lbl_haku100type.Text, seen.Lbl_kei20type.Text, seen.Lbl_kei40type.Text, seen.Lbl_kei110type.Text, seen.Lbl_sonota1.Text, seen.Lbl_sonota1type.Text}
                focused = seen.ActiveControl
                seen.Close()
            End Sub
        timer.Start()
        Call New Global.keikoutou.My.MyApplication().Run(New String() {})

        Assert.Equal("LED照明 Simulator", seen.Text)
        Assert.Equal({"×  10W", "×  15W", "×  12W", "×  24W", "×  48W", "×  0W", "×  0W"}, labels)
        Assert.Same(seen.TBoxName, focused)
    End Sub

End Class

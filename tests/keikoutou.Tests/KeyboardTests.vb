' Keys go to the active window, which needs a window manager on the display (README), and Tab
' moves focus only in a running message loop, so the form runs as the program runs it.
Public Class KeyboardTests

    <Fact>
    Sub Enter_MovesFocusToNextBoxAndLeavingTheBoxRecalculates()
        Dim f As New Form1()
        Dim focused As Control = Nothing
        Dim menuFocused As Boolean
        Dim timer As New Timer() With {.Interval = 100}
        Dim ticks = 0
        AddHandler timer.Tick,
            Sub()
                ticks += 1
                If Form.ActiveForm IsNot f AndAlso ticks < 50 Then Return
                If f.TBox10.Text = "" Then
                    f.TBox10.Focus()
                    f.TBox10.Text = "2"
                    SendKeys.Send("{ENTER}")
                Else
                    timer.Stop()
                    focused = f.ActiveControl
                    f.TBox11.Focus()
                    menuFocused = f.Menu1.Focused
                    f.Close()
                End If
            End Sub
        timer.Start()
        Application.Run(f)
        Assert.Same(f.TBox20, focused)
        Assert.Equal("120", f.TBox11.Text)
        ' The read-only result box beside it hands focus on to the menu.
        Assert.True(menuFocused)
    End Sub

End Class

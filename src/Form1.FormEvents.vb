' Fills the wattage labels from application settings on load, turns the Enter key into Tab-style
' focus movement through key preview, and sets the first focused control once the form is visible.
Option Explicit On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'キープレビューを有効に設定しましょう!
        Me.KeyPreview = True


        ' Str puts a leading space before a non-negative number, so a setting of 60 shows as "×
        ' 60W" with two spaces.
        Lbl_haku60type.Text = "× " & Str(My.Settings.haku60type) & "W"
        Lbl_haku100type.Text = "× " & Str(My.Settings.haku100type) & "W"
        Lbl_kei20type.Text = "× " & Str(My.Settings.kei20type) & "W"
        Lbl_kei40type.Text = "× " & Str(My.Settings.kei40type) & "W"
        Lbl_kei110type.Text = "× " & Str(My.Settings.kei110type) & "W"

        Lbl_sonota1.Text = "× " & Str(My.Settings.sonota1) & "W"
        Lbl_sonota1type.Text = "× " & Str(My.Settings.sonota1type) & "W"

    End Sub

    Private Sub Form1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        'Enterでフォーカスが移動するように設定します.
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Marking the key handled keeps the focused control from also processing Enter.
            e.Handled = True
            ' Sending Tab moves focus to the next control in tab order. This works only because
            ' KeyPreview, set on load, lets the form see keys first.
            System.Windows.Forms.SendKeys.Send(vbTab)
        End If
    End Sub

    ''' <summary>
    ''' Shown fires after Load, once the form is visible and controls can accept focus.
    ''' </summary>
    Private Sub Form1_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        '最初にフォーカスを設定しておくコントロールを指定する
        TBoxName.Focus()
    End Sub

    Private Sub TBox11_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBox11.GotFocus
        ' TBox11 is read-only and out of the tab order, so only a click gives it focus; focus then
        ' moves straight to the menu strip.
        Menu1.Focus()
    End Sub

End Class

''' <summary>
''' Dialog that edits seven string settings: on load each My.Settings value is copied into its text
''' box, OK writes every box back and closes with DialogResult.OK, and Cancel closes with
''' DialogResult.Cancel without touching the settings.
''' </summary>
Public Class Settei1

    Private Sub Settei1_Shown(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles Me.Shown
        ' Focus is set on Shown rather than Load because a control can only take focus once the
        ' form is visible.
        Me.TBox1.Focus()
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Text is stored as typed, with no checks, so an empty box stores an empty string.
        My.Settings.haku60type = Me.TBox1.Text
        My.Settings.haku100type = Me.TBox2.Text
        My.Settings.kei20type = Me.TBox3.Text
        My.Settings.kei40type = Me.TBox4.Text
        My.Settings.kei110type = Me.TBox5.Text
        ' The pairing is not by number: TBox60 holds sonota1 and TBox6 holds sonota1type, matching
        ' the Load handler.
        My.Settings.sonota1 = Me.TBox60.Text
        My.Settings.sonota1type = Me.TBox6.Text

        ' The caller of ShowDialog reads this value to tell OK from Cancel.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Settei１_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TBox1.Text = My.Settings.haku60type
        Me.TBox2.Text = My.Settings.haku100type
        Me.TBox3.Text = My.Settings.kei20type
        Me.TBox4.Text = My.Settings.kei40type
        Me.TBox5.Text = My.Settings.kei110type
        Me.TBox6.Text = My.Settings.sonota1type
        Me.TBox60.Text = My.Settings.sonota1

    End Sub

    Private Sub TBox60_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBox60.TextChanged

    End Sub
End Class

''' <summary>
''' Form whose menu switches views: basic mode shows basic and hides this form, while programming
''' mode only shows Statis.
''' </summary>
Public Class Statistics

    Private Sub Statistics_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub BasicModeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BasicModeToolStripMenuItem.Click
        basic.Show()
        Me.Hide()
    End Sub

    Private Sub ProgrammingModeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProgrammingModeToolStripMenuItem.Click
        ' Unlike the basic-mode handler, this one leaves this form visible alongside Statis.
        Statis.Show()
    End Sub
End Class

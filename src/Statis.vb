''' <summary>
''' Converts the number in txtinput to binary, octal or uppercase hexadecimal in txtresult. Val
''' reads the leading number, so text that is not a number gives 0, and CLng rounds it to a Long
''' before Convert.ToString applies the base. The menu item shows the basic form and hides this one.
''' </summary>
Public Class Statis

    Private Sub BasicModeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BasicModeToolStripMenuItem.Click
        basic.Show()
        Me.Hide()
    End Sub

    Private Sub btnbin_Click(sender As Object, e As EventArgs) Handles btnbin.Click
        txtresult.Text = Convert.ToString(CLng(Val(txtinput.Text)), 2)
    End Sub

    Private Sub btnoct_Click(sender As Object, e As EventArgs) Handles btnoct.Click
        txtresult.Text = Convert.ToString(CLng(Val(txtinput.Text)), 8)
    End Sub

    Private Sub btnhex_Click(sender As Object, e As EventArgs) Handles btnhex.Click
        txtresult.Text = Convert.ToString(CLng(Val(txtinput.Text)), 16).ToUpper()
    End Sub
End Class

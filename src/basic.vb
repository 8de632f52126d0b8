''' <summary>
''' Drives a four-function calculator form: digit and point buttons build a number in the txtinput
''' display, and an operator button moves that number into Num1, stores an operation code in
''' Operators and resets the display to "0". Equals reads the display as Num2, writes the result
''' back to the display and clears Operator_selector, so pressing another operator carries the
''' result into the next calculation. Menu items switch to other forms by hiding this one, close it,
''' copy the shown number to the clipboard or show message boxes.
''' </summary>
Public Class basic
    ''' <summary>
    ''' First operand, read from the display when an operator button is pressed.
    ''' </summary>
    Dim Num1 As Decimal
    ''' <summary>
    ''' Second operand, read from the display when equals is pressed.
    ''' </summary>
    Dim Num2 As Decimal
    ''' <summary>
    ''' Pending operation: 1 adds, 2 subtracts, 3 multiplies, and any other value, as 4 is, divides.
    ''' </summary>
    Dim Operators As Integer
    ''' <summary>
    ''' True from an operator press until the next equals, so equals computes at most once per
    ''' operator press.
    ''' </summary>
    Dim Operator_selector As Boolean
    Private Sub basic_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub txtinput_TextChanged(sender As Object, e As EventArgs) Handles txtinput.TextChanged

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ScientificModeToolStripMenuItem_Click(sender As Object, e As EventArgs)
        scientific_mode.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click

    End Sub

    Private Sub EXITToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EXITToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub UnitConversionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UnitConversionsToolStripMenuItem.Click

    End Sub

   
    ''' <summary>
    ''' Hides this form rather than closing it, then shows scientific_mode.
    ''' </summary>
    Private Sub ScientificModeToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ScientificModeToolStripMenuItem1.Click
        Me.Hide()
        scientific_mode.Show()
    End Sub

    ''' <summary>
    ''' Does nothing unless an operator key was pressed since the last result. The display text is
    ''' converted to Decimal implicitly, so it must hold a number when this runs. A result beyond
    ''' Decimal's range shows ERROR.
    ''' </summary>
    Private Sub btnequal_Click(sender As Object, e As EventArgs) Handles btnequal.Click
        If Operator_selector Then
            Num2 = txtinput.Text
            Try
                If Operators = 1 Then
                    ' The Decimal result becomes the display text by implicit conversion, e.g.
                    ' Num1 2.5 plus Num2 4 shows 6.5.
                    txtinput.Text = Num1 + Num2
                ElseIf Operators = 2 Then
                    txtinput.Text = Num1 - Num2
                ElseIf Operators = 3 Then
                    txtinput.Text = Num1 * Num2
                Else
                    ' Zero is checked before dividing because Decimal division by zero throws
                    ' DivideByZeroException, which the OverflowException handler does not catch;
                    ' otherwise 7 and 2 give 3.5.
                    If Num2 = 0 Then
                        txtinput.Text = "ERROR"
                    Else
                        txtinput.Text = Num1 / Num2
                    End If
                End If
            Catch ex As OverflowException
                txtinput.Text = "ERROR"
            End Try

            ' Clearing the flag makes further equals presses do nothing, while the result stays
            ' shown, e.g. 2 + 3 = shows 5, then × 4 = shows 20.
            Operator_selector = False
        End If

    End Sub

    ''' <summary>
    ''' Each digit button replaces a display that is exactly "0", as operators and clear leave it,
    ''' and otherwise appends, so a digit typed after equals joins the shown result, e.g. 5 then 3
    ''' gives 53.
    ''' </summary>
    Private Sub btn1_Click(sender As Object, e As EventArgs) Handles btn1.Click
        If txtinput.Text <> "0" Then
            txtinput.Text += "1"
        Else
            txtinput.Text = "1"
        End If

    End Sub

    Private Sub btn2_Click(sender As Object, e As EventArgs) Handles btn2.Click
        If txtinput.Text <> "0" Then
            txtinput.Text += "2"
        Else
            txtinput.Text = "2"
        End If
    End Sub

    Private Sub btn3_Click(sender As Object, e As EventArgs) Handles btn3.Click
        If txtinput.Text <> "0" Then
            txtinput.Text += "3"
        Else
            txtinput.Text = "3"
        End If
    End Sub

    Private Sub btn4_Click(sender As Object, e As EventArgs) Handles btn4.Click
        If txtinput.Text <> "0" Then
            txtinput.Text += "4"
        Else
            txtinput.Text = "4"
        End If
    End Sub

    Private Sub btn5_Click(sender As Object, e As EventArgs) Handles btn5.Click
        If txtinput.Text <> "0" Then
            txtinput.Text += "5"
        Else
            txtinput.Text = "5"
        End If

    End Sub

    Private Sub btn6_Click(sender As Object, e As EventArgs) Handles btn6.Click
        If txtinput.Text <> "0" Then
            txtinput.Text += "6"
        Else
            txtinput.Text = "6"
        End If

    End Sub

    Private Sub btn7_Click(sender As Object, e As EventArgs) Handles btn7.Click
        If txtinput.Text <> "0" Then
            txtinput.Text += "7"
        Else
            txtinput.Text = "7"
        End If

    End Sub

    Private Sub btn8_Click(sender As Object, e As EventArgs) Handles btn8.Click
        If txtinput.Text <> "0" Then
            txtinput.Text += "8"
        Else
            txtinput.Text = "8"
        End If

    End Sub

    Private Sub btn9_Click(sender As Object, e As EventArgs) Handles btn9.Click
        If txtinput.Text <> "0" Then
            txtinput.Text += "9"
        Else
            txtinput.Text = "9"
        End If
    End Sub

    ''' <summary>
    ''' On a display of "0", 0 leaves a single "0", so no run of leading zeros builds up, while "0."
    ''' still takes trailing zeros.
    ''' </summary>
    Private Sub btn0_Click(sender As Object, e As EventArgs) Handles btn0.Click
        If txtinput.Text <> "0" Then
            txtinput.Text += "0"
        Else
            txtinput.Text = "0"
        End If
    End Sub

    Private Sub btnadd_Click(sender As Object, e As EventArgs) Handles btnadd.Click
        ' The display becomes the first operand, or 0 when it holds no number such as ERROR, and the
        ' display is reset to "0" so the next digit replaces it rather than appending.
        Decimal.TryParse(txtinput.Text, Num1)
        txtinput.Text = "0"
        Operator_selector = True
        Operators = 1
    End Sub

    ''' <summary>
    ''' Only the display is reset; Num1, Operators and Operator_selector keep their values, so
    ''' equals after clear still applies a pending operator with Num2 of 0.
    ''' </summary>
    Private Sub btnclear_Click(sender As Object, e As EventArgs) Handles btnclear.Click
        txtinput.Text = "0"
    End Sub

    Private Sub btnpoint_Click(sender As Object, e As EventArgs) Handles btnpoint.Click
        ' A second point is refused, so a number holds at most one; on "0" it gives "0." and later
        ' digits append after it.
        If Not txtinput.Text.Contains(".") Then
            txtinput.Text += "."
        End If
    End Sub

    ''' <summary>
    ''' Hides this form rather than closing it.
    ''' </summary>
    Private Sub StatisticsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StatisticsToolStripMenuItem.Click
        Statistics.Show()
        Me.Hide()
    End Sub

    Private Sub btnsub_Click(sender As Object, e As EventArgs) Handles btnsub.Click
        Decimal.TryParse(txtinput.Text, Num1)
        txtinput.Text = "0"
        Operator_selector = True
        Operators = 2
    End Sub

    Private Sub btnmulti_Click(sender As Object, e As EventArgs) Handles btnmulti.Click
        Decimal.TryParse(txtinput.Text, Num1)
        txtinput.Text = "0"
        Operator_selector = True
        Operators = 3
    End Sub

    Private Sub btndiv_Click(sender As Object, e As EventArgs) Handles btndiv.Click
        Decimal.TryParse(txtinput.Text, Num1)
        txtinput.Text = "0"
        Operator_selector = True
        Operators = 4
    End Sub

    Private Sub ProgrammingModeToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ProgrammingModeToolStripMenuItem1.Click
        Statis.Show()
        Me.Hide()
    End Sub

    Private Sub DateCalculationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DateCalculationToolStripMenuItem.Click
        MessageBox.Show("sorry this is not available on this     ")
    End Sub

    ''' <summary>
    ''' Copies only when the display parses as a Decimal, and copies the parsed value's text, so
    ''' "12." is copied as "12"; ERROR copies nothing and leaves the clipboard unchanged.
    ''' </summary>
    Private Sub CopyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyToolStripMenuItem.Click
        Dim x As Decimal
        If Decimal.TryParse(txtinput.Text, x) Then
            Clipboard.SetText(x)
        End If


    End Sub

    ''' <summary>
    ''' The message boxes are modal, so the second opens only after the first is dismissed.
    ''' </summary>
    Private Sub VersionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VersionToolStripMenuItem.Click
        MessageBox.Show("Version: 1.00" + vbCrLf + "supported OS: Windows 7 with service pack 1, 8,10" + vbCrLf + "Developed: 28/03/17")
        MessageBox.Show("version 1 come with a beautifull interface," + vbCrLf + "this calculator is suitable for all sort of calculations," + vbCrLf + "ie basic, statistical, programing arithmetics,conversions")
    End Sub

    Private Sub DeveloperToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeveloperToolStripMenuItem.Click
        MessageBox.Show("Developed by Tom Harlow")

    End Sub

    Private Sub EXITToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles EXITToolStripMenuItem1.Click
        Me.Close()

    End Sub

    Private Sub VIEWToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VIEWToolStripMenuItem.Click

    End Sub
End Class

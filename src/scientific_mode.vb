Public Class scientific_mode
    Dim Num1, Num2, ans, π As Decimal
    ''' <summary>
    ''' Operators codes: 1 add, 2 subtract, 3 multiply, 4 divide. Any other value takes the division
    ''' branch.
    ''' </summary>
    Dim Operators As Integer
    Dim Operator_selector As Boolean
    Dim Power_selector As Boolean
    Dim Power_base As Double
    Private Sub AbotToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AbotToolStripMenuItem.Click

    End Sub

    Private Sub btnans_Click(sender As Object, e As EventArgs) Handles btnans.Click
        ' An ans of zero means nothing is saved yet. The first click stores the display, and later
        ' clicks recall it. Saving a displayed 0, or text that is not a number, leaves the answer
        ' unsaved.
        If ans = 0 Then
            If Decimal.TryParse(txtinput.Text, Globalization.NumberStyles.Float, Nothing, ans) Then
                MessageBox.Show("Answer successfully saved")
            End If
        Else
            txtinput.Text = ans
        End If

    End Sub

    Private Sub btndeg_Click(sender As Object, e As EventArgs) Handles btndeg.Click

    End Sub

    Private Sub btndiv_Click(sender As Object, e As EventArgs) Handles btndiv.Click
        ' Resetting the display to "0" lets the next digit replace it rather than append. A display
        ' that holds no number, such as ERROR or NaN, gives 0.
        Decimal.TryParse(txtinput.Text, Globalization.NumberStyles.Float, Nothing, Num1)
        txtinput.Text = "0"
        Operator_selector = True
        Operators = 4
    End Sub

    Private Sub BasicModeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BasicModeToolStripMenuItem.Click

        ' The basic form is shown before this form hides; this form is hidden, not closed.
        basic.Show()
        Hide()
    End Sub

    Private Sub btn1_Click(sender As Object, e As EventArgs) Handles btn1.Click

        ' A lone "0" is replaced, not extended, so pressing 5 on "0" shows "5" instead of "05".
        If txtinput.Text <> "0" Then
            txtinput.Text &= "1"
        Else
            txtinput.Text = "1"
        End If
    End Sub

    Private Sub btn2_Click(sender As Object, e As EventArgs) Handles btn2.Click

        If txtinput.Text <> "0" Then
            txtinput.Text &= "2"
        Else
            txtinput.Text = "2"
        End If
    End Sub

    Private Sub btn3_Click(sender As Object, e As EventArgs) Handles btn3.Click

        If txtinput.Text <> "0" Then
            txtinput.Text &= "3"
        Else
            txtinput.Text = "3"
        End If
    End Sub

    Private Sub btn4_Click(sender As Object, e As EventArgs) Handles btn4.Click

        If txtinput.Text <> "0" Then
            txtinput.Text &= "4"
        Else
            txtinput.Text = "4"
        End If
    End Sub

    Private Sub btn5_Click(sender As Object, e As EventArgs) Handles btn5.Click

        If txtinput.Text <> "0" Then
            txtinput.Text &= "5"
        Else
            txtinput.Text = "5"
        End If
    End Sub

    Private Sub btn6_Click(sender As Object, e As EventArgs) Handles btn6.Click

        If txtinput.Text <> "0" Then
            txtinput.Text &= "6"
        Else
            txtinput.Text = "6"
        End If
    End Sub

    Private Sub btn7_Click(sender As Object, e As EventArgs) Handles btn7.Click

        If txtinput.Text <> "0" Then
            txtinput.Text &= "7"
        Else
            txtinput.Text = "7"
        End If
    End Sub

    Private Sub btn8_Click(sender As Object, e As EventArgs) Handles btn8.Click

        If txtinput.Text <> "0" Then
            txtinput.Text &= "8"
        Else
            txtinput.Text = "8"
        End If
    End Sub

    Private Sub btn9_Click(sender As Object, e As EventArgs) Handles btn9.Click

        If txtinput.Text <> "0" Then
            txtinput.Text &= "9"
        Else
            txtinput.Text = "9"
        End If
    End Sub

    Private Sub btn0_Click(sender As Object, e As EventArgs) Handles btn0.Click
        If txtinput.Text <> "0" Then
            txtinput.Text &= "0"
        Else
            txtinput.Text = "0"
        End If
    End Sub

    Private Sub btnequal_Click(sender As Object, e As EventArgs) Handles btnequal.Click
        ' Equals does nothing until an operator has been chosen. Clearing the flag afterwards
        ' stops a second press from applying the operator again. A result beyond Decimal's range
        ' shows "ERROR".
        If Operator_selector = True Then
            Decimal.TryParse(txtinput.Text, Globalization.NumberStyles.Float, Nothing, Num2)
            Try
                If Operators = 1 Then
                    txtinput.Text = Num1 + Num2
                ElseIf Operators = 2 Then
                    txtinput.Text = Num1 - Num2
                ElseIf Operators = 3 Then
                    txtinput.Text = Num1 * Num2
                Else
                    ' Decimal division by zero throws, so a zero divisor shows "ERROR" instead.
                    If Num2 = 0 Then
                        txtinput.Text = "ERROR"
                    Else
                        txtinput.Text = Num1 / Num2
                    End If
                End If
            Catch ex As OverflowException
                txtinput.Text = "ERROR"
            End Try
            Operator_selector = False
        End If
    End Sub

    Private Sub btnadd_Click(sender As Object, e As EventArgs) Handles btnadd.Click
        Decimal.TryParse(txtinput.Text, Globalization.NumberStyles.Float, Nothing, Num1)
        txtinput.Text = "0"
        Operator_selector = True
        Operators = 1
    End Sub

    Private Sub btnsub_Click(sender As Object, e As EventArgs) Handles btnsub.Click
        Decimal.TryParse(txtinput.Text, Globalization.NumberStyles.Float, Nothing, Num1)
        txtinput.Text = "0"
        Operator_selector = True
        Operators = 2
    End Sub

    Private Sub btnmulti_Click(sender As Object, e As EventArgs) Handles btnmulti.Click
        Decimal.TryParse(txtinput.Text, Globalization.NumberStyles.Float, Nothing, Num1)
        txtinput.Text = "0"
        Operator_selector = True
        Operators = 3
    End Sub

    Private Sub scientific_mode_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub BTNCE_Click(sender As Object, e As EventArgs) Handles BTNCE.Click
        txtinput.Text = "0"
    End Sub

    Private Sub btnlog_Click(sender As Object, e As EventArgs) Handles btnlog.Click
        ' Val reads only the leading number, so "12abc" gives 12 and "" gives 0. Math.Log10
        ' returns -Infinity for 0 and NaN for negatives. The local Num1 hides the field, so a
        ' pending operator keeps its first operand.
        Dim Num1 As Double = Val(txtinput.Text)
        txtinput.Text = Math.Log10(Num1)
    End Sub

    Private Sub btntan_Click(sender As Object, e As EventArgs) Handles btntan.Click
        ' Math.Tan, Math.Sin and Math.Cos take radians. The asymptotes lie where the cosine is zero,
        ' which a typed number can only come within rounding of.
        Dim Num1 As Double = Val(txtinput.Text)
        If Math.Abs(Math.Cos(Num1)) < 1.0E-14 Then
            MessageBox.Show("asymptote")
            txtinput.Text = "asympotote"
        Else
            txtinput.Text = Math.Tan(Num1)
        End If

    End Sub

    Private Sub btnsqrtt_Click(sender As Object, e As EventArgs) Handles btnsqrtt.Click
        Dim Num1 As Double = Val(txtinput.Text)
        txtinput.Text = Math.Sqrt(Num1)
    End Sub

    Private Sub btnsin_Click(sender As Object, e As EventArgs) Handles btnsin.Click
        Dim Num1 As Double = Val(txtinput.Text)
        txtinput.Text = Math.Sin(Num1)
    End Sub

    Private Sub btncos_Click(sender As Object, e As EventArgs) Handles btncos.Click
        Dim Num1 As Double = Val(txtinput.Text)
        txtinput.Text = Math.Cos(Num1)
    End Sub

    Private Sub btnln_Click(sender As Object, e As EventArgs) Handles btnln.Click
        Dim Num1 As Double = Val(txtinput.Text)
        txtinput.Text = Math.Log(Num1)
    End Sub

    Private Sub btnx_Click(sender As Object, e As EventArgs) Handles btnx.Click
        Dim i As Integer
        Dim ans As Double = 1
        ' The count is capped at 171, and CInt rounds fractional input, so 4.6 gives 5! = 120.
        ' Zero or negative input skips the loop and shows 1. The local ans hides the saved answer
        ' field, so that field is untouched.
        For i = 1 To CInt(Math.Min(Val(txtinput.Text), 171))
            ans *= i
        Next
        txtinput.Text = ans
    End Sub

    Private Sub btncoma_Click(sender As Object, e As EventArgs) Handles btncoma.Click
        ' This allows at most one decimal point per entry.
        If txtinput.Text.Contains(".") = False Then
            txtinput.Text &= "."
        End If

    End Sub

    Private Sub btnp1_Click(sender As Object, e As EventArgs) Handles btnp1.Click
        If txtinput.Text.Contains("(") = False Then
            txtinput.Text &= "("
        End If
    End Sub

    Private Sub btnp2_Click(sender As Object, e As EventArgs) Handles btnp2.Click
        If txtinput.Text.Contains(")") = False Then
            txtinput.Text &= ")"

        End If
    End Sub

    ''' <summary>
    ''' Power takes two clicks. The first click stores the base in Power_base, apart from a pending
    ''' operator's Num1, and clears Num2. The second reads the exponent into Num2 and shows the
    ''' power, and the next click starts a new one. For example, 2, a^b, CE, 3, a^b gives 8.
    ''' </summary>
    Private Sub btnpow_Click(sender As Object, e As EventArgs) Handles btnpow.Click
        If Not Power_selector Then
            Power_base = Val(txtinput.Text)
            Num2 = 0
            Power_selector = True
        Else
            If Num2 = 0 Then
                Num2 = Val(txtinput.Text)
                txtinput.Text = Math.Pow(Power_base, Convert.ToDouble(Num2))
            Else
                txtinput.Text = Math.Pow(Power_base, Convert.ToDouble(Num2))
            End If
            txtinput.Text = Math.Pow(Power_base, Convert.ToDouble(Num2))
            Power_selector = False
        End If
    End Sub

    Private Sub btnpercent_Click(sender As Object, e As EventArgs) Handles btnpercent.Click
        ' Multiplies by 100, so 0.25 becomes 25.
        txtinput.Text = Val(txtinput.Text) * 100
    End Sub

    Private Sub btnpii_Click(sender As Object, e As EventArgs) Handles btnpii.Click
        ' Pi is fixed to two decimal places.
        Dim pi As Decimal = 3.14D
        txtinput.Text = pi
    End Sub

    Private Sub StatsticsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StatsticsToolStripMenuItem.Click
        Statistics.Show()
    End Sub

    Private Sub ViewToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ViewToolStripMenuItem.Click

    End Sub

    Private Sub ProgramingModeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProgramingModeToolStripMenuItem.Click
        Statis.Show()
    End Sub
End Class

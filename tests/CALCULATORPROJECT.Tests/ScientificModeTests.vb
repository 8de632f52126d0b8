''' <summary>
''' Drives the scientific form through number entry, the four operators chained by equals, function
''' keys, tan near its asymptote, the power key, the Ans key and the View menu. Every test runs
''' under Ui.Run on fresh default instances and reads the display from txtinput. Function results
''' with long decimals are compared as doubles to 10 decimal places, and whole results as exact
''' strings.
''' </summary>
Public Class ScientificModeTests

    <Fact>
    Public Sub NumberEntry_TakesOnePointAndOneOfEachBracket()
        Ui.Run(
            Sub()
                Dim scientific = Forms.scientific_mode
                scientific.Show()
                ' btnp1 and btnp2 type the brackets; each repeated bracket or point is ignored and
                ' the lone 0 is kept, giving 0(1.5).
                Press(scientific, "btn0", "btnp1", "btnp1", "btn1", "btncoma", "btncoma", "btn5", "btnp2", "btnp2")
                Assert.Equal("0(1.5)", Display(scientific))
            End Sub)
    End Sub

    <Fact>
    Public Sub Operators_ThenEquals_ChainTheirResults_AndClearEntryResets()
        Ui.Run(
            Sub()
                Dim scientific = Forms.scientific_mode
                scientific.Show()
                Press(scientific, "btn6", "btnadd", "btn3", "btnequal", "btnequal")
                Assert.Equal("9", Display(scientific))
                Press(scientific, "btnsub", "btn4", "btnequal")
                Assert.Equal("5", Display(scientific))
                Press(scientific, "btnmulti", "btn3", "btnequal")
                Assert.Equal("15", Display(scientific))
                Press(scientific, "btndiv", "btn5", "btnequal")
                Assert.Equal("3", Display(scientific))
                Press(scientific, "btndiv", "btn0", "btnequal")
                Assert.Equal("ERROR", Display(scientific))
                ' Text that is not a number reads as 0, at an operator key and at equals.
                Press(scientific, "btnadd", "btn5", "btnequal")
                Assert.Equal("5", Display(scientific))
                ' The log key leaves a display that equals reads as 0, so 5 + 0 = 5.
                Press(scientific, "btnadd", "btnlog", "btnequal")
                Assert.Equal("5", Display(scientific))
                ' A result beyond Decimal's range shows ERROR.
                scientific.txtinput.Text = "1000000000000000"
                Press(scientific, "btnmulti")
                scientific.txtinput.Text = "1000000000000000"
                Press(scientific, "btnequal")
                Assert.Equal("ERROR", Display(scientific))
                ' BTNCE resets the display to 0 even from ERROR.
                Press(scientific, "BTNCE")
                Assert.Equal("0", Display(scientific))
            End Sub)
    End Sub

    <Fact>
    Public Sub FunctionKeys_WorkOnTheDisplayedNumber()
        Ui.Run(
            Sub()
                Dim scientific = Forms.scientific_mode
                scientific.Show()
                ' keyOn puts an entry on the display, presses one key and returns the new display.
                Dim keyOn = Function(entry As String, key As String) As String
                                scientific.txtinput.Text = entry
                                Press(scientific, key)
                                Return Display(scientific)
                            End Function
                ' The trigonometric keys take radians, as the Math.Sin, Math.Cos and Math.Tan
                ' checks show.
                Assert.Equal(3, CDbl(keyOn("1000", "btnlog")), 10)
                Assert.Equal(Math.Log(10), CDbl(keyOn("10", "btnln")), 10)
                Assert.Equal(Math.Sin(1), CDbl(keyOn("1", "btnsin")), 10)
                Assert.Equal(Math.Cos(1), CDbl(keyOn("1", "btncos")), 10)
                Assert.Equal(Math.Tan(1), CDbl(keyOn("1", "btntan")), 10)
                ' Exact strings here: √16 = 4, 5! = 120, 0! = 1, and percent scales by 100, so
                ' 0.25 gives 25.
                Assert.Equal("4", keyOn("16", "btnsqrtt"))
                Assert.Equal("120", keyOn("5", "btnx"))
                Assert.Equal("1", keyOn("0", "btnx"))
                Assert.Equal("25", keyOn("0.25", "btnpercent"))
                ' The pi key shows 3.14 whatever the entry was.
                Assert.Equal("3.14", keyOn("0", "btnpii"))
                ' 30! is beyond Decimal's range.
                Dim factorial = keyOn("30", "btnx")
                ' 30! is about 2.65 × 10^32, yet its displayed form still parses, and its log
                ' matches Math.Log10 of that value.
                Assert.Equal(Math.Log10(CDbl(factorial)), CDbl(keyOn(factorial, "btnlog")), 10)
            End Sub)
    End Sub

    <Fact>
    Public Sub FunctionKeys_LeaveThePendingOperandAlone()
        Ui.Run(
            Sub()
                Dim scientific = Forms.scientific_mode
                scientific.Show()
                ' log replaces only the typed 100 with 2, so equals gives 6 + 2 = 8.
                Press(scientific, "btn6", "btnadd", "btn1", "btn0", "btn0", "btnlog", "btnequal")
                Assert.Equal("8", Display(scientific))
            End Sub)
    End Sub

    <Fact>
    Public Sub Tan_ShowsTheAsymptoteWhereTheCosineIsZero()
        Ui.Run(
            Sub()
                Dim scientific = Forms.scientific_mode
                scientific.Show()
                Press(scientific, "btn9", "btn0")
                ' tan(90 radians) is finite, so no message box opens.
                Assert.Empty(Messages(Sub() Press(scientific, "btntan")))
                Assert.Equal(Math.Tan(90), CDbl(Display(scientific)), 10)
                ' This is π/2 to 13 places; the box says asymptote while the display holds the
                ' form's own spelling asympotote.
                scientific.txtinput.Text = "1.5707963267949"
                Assert.Equal({"asymptote"}, Messages(Sub() Press(scientific, "btntan")))
                Assert.Equal("asympotote", Display(scientific))
            End Sub)
    End Sub

    <Fact>
    Public Sub Power_TakesTheBaseThenTheExponent()
        Ui.Run(
            Sub()
                Dim scientific = Forms.scientific_mode
                scientific.Show()
                ' The first pow stores the base and the second applies the exponent: 2^3 = 8.
                Press(scientific, "btn2", "btnpow", "BTNCE", "btn3", "btnpow")
                Assert.Equal("8", Display(scientific))
                ' Each power starts again from its own base and exponent.
                Press(scientific, "BTNCE", "btn5", "btnpow", "BTNCE", "btn2", "btnpow")
                Assert.Equal("25", Display(scientific))
                ' The earlier 6 + 4 does not carry into the power: 2^5 = 32.
                Press(scientific, "BTNCE", "btn6", "btnadd", "btn4", "btnequal", "BTNCE", "btn2", "btnpow", "BTNCE", "btn5", "btnpow")
                Assert.Equal("32", Display(scientific))
                ' With 32 + pending, the power 2^3 = 8 becomes the right operand, so equals gives
                ' 40.
                Press(scientific, "btnadd", "btn2", "btnpow", "BTNCE", "btn3", "btnpow", "btnequal")
                Assert.Equal("40", Display(scientific))
            End Sub)
    End Sub

    <Fact>
    Public Sub Ans_SavesOnceThenRecalls()
        Ui.Run(
            Sub()
                Dim scientific = Forms.scientific_mode
                scientific.Show()
                scientific.txtinput.Text = "asympotote"
                ' On text that is not a number, Ans saves nothing and shows no box.
                Assert.Empty(Messages(Sub() Press(scientific, "btnans")))
                Press(scientific, "BTNCE", "btn7")
                ' The first press on a number saves 7 with a box; the next press recalls 7 over
                ' the typed 4 without one.
                Assert.Equal({"Answer successfully saved"}, Messages(Sub() Press(scientific, "btnans")))
                Press(scientific, "BTNCE", "btn4")
                Assert.Empty(Messages(Sub() Press(scientific, "btnans")))
                Assert.Equal("7", Display(scientific))
            End Sub)
    End Sub

    <Fact>
    Public Sub ViewMenu_OpensTheOtherModes()
        Ui.Run(
            Sub()
                Dim scientific = Forms.scientific_mode
                scientific.Show()
                ' The item names keep the form's own spellings; the programming form is Statis,
                ' and the basic item also hides this form.
                Menu(scientific, "StatsticsToolStripMenuItem")
                Assert.True(Forms.Statistics.Visible)
                Menu(scientific, "ProgramingModeToolStripMenuItem")
                Assert.True(Forms.Statis.Visible)
                Menu(scientific, "BasicModeToolStripMenuItem")
                Assert.True(Forms.basic.Visible)
                Assert.False(scientific.Visible)
            End Sub)
    End Sub
End Class

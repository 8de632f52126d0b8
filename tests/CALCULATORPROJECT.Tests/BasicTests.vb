Imports CALCULATOR_PROJECT.My

''' <summary>
''' Every test runs inside Ui.Run, so Forms gives fresh default instances, and results are read back
''' from txtinput with Display.
''' </summary>
Public Class BasicTests

    <Fact>
    Public Sub Start_OpensBasicMode_AndViewExitEndsTheProgram()
        ' Application.Run blocks until the program ends, so the checks run from a timer tick once
        ' the message loop is up, and the tick then ends the program through the menu.
        Ui.Run(
            Sub()
                Dim seen As String = Nothing
                Dim main As Form = Nothing
                Dim timer As New Timer With {.Interval = 100}
                AddHandler timer.Tick,
                    Sub()
                        ' Stopping first makes the tick fire once only, so the checks and the exit
                        ' run a single time.
                        timer.Stop()
                        main = Forms.basic
                        ' The startup form's title and visibility are captured here, before the
                        ' exit item disposes it.
                        seen = main.Text & " " & main.Visible
                        Menu(main, "EXITToolStripMenuItem")
                    End Sub
                timer.Start()
                MyProject.Application.Run(New String() {})
                Assert.Equal("BASIC MODE True", seen)
                Assert.True(main.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub NumberEntry_ReplacesALoneZero_AndTakesOnePoint()
        Ui.Run(
            Sub()
                Dim basic = Forms.basic
                basic.Show()
                ' A 0 typed onto the lone 0 leaves it as it is; in the next entry the second point
                ' is ignored, so 5 . . 0 2 reads 5.02.
                Press(basic, "btn0")
                Assert.Equal("0", Display(basic))
                Press(basic, "btn5", "btnpoint", "btnpoint", "btn0", "btn2")
                Assert.Equal("5.02", Display(basic))
                ' After clear, a point starts from 0, giving 0.07.
                Press(basic, "btnclear", "btnpoint", "btn0", "btn7")
                Assert.Equal("0.07", Display(basic))
            End Sub)
    End Sub

    <Fact>
    Public Sub Operators_ThenEquals_ChainTheirResults()
        Ui.Run(
            Sub()
                Dim basic = Forms.basic
                basic.Show()
                Press(basic, "btn6", "btnadd", "btn3", "btnequal")
                Assert.Equal("9", Display(basic))
                ' A second equals with no new operator leaves 9 instead of adding 3 again.
                Press(basic, "btnequal")
                Assert.Equal("9", Display(basic))
                ' Each operator takes the shown result as its left operand: 9 - 4 = 5, then 5 × 3
                ' = 15, then 15 / 5 = 3.
                Press(basic, "btnsub", "btn4", "btnequal")
                Assert.Equal("5", Display(basic))
                Press(basic, "btnmulti", "btn3", "btnequal")
                Assert.Equal("15", Display(basic))
                Press(basic, "btndiv", "btn5", "btnequal")
                Assert.Equal("3", Display(basic))
                Press(basic, "btndiv", "btn0", "btnequal")
                Assert.Equal("ERROR", Display(basic))
                ' Text that is not a number reads as 0 when an operator key takes it.
                Press(basic, "btn5", "btnadd")
                Assert.Equal("0", Display(basic))
                ' The left operand was read as 0, so 0 + 3 = 3.
                Press(basic, "btn3", "btnequal")
                Assert.Equal("3", Display(basic))
                ' A result beyond Decimal's range shows ERROR.
                basic.txtinput.Text = "1000000000000000"
                Press(basic, "btnmulti")
                basic.txtinput.Text = "1000000000000000"
                Press(basic, "btnequal")
                Assert.Equal("ERROR", Display(basic))
            End Sub)
    End Sub

    <Fact>
    Public Sub ClearEntry_KeepsThePendingOperator()
        Ui.Run(
            Sub()
                Dim basic = Forms.basic
                basic.Show()
                ' Clear empties only the entry: the 8 and the pending add survive, so 8 + 2 = 10.
                Press(basic, "btn8", "btnadd", "btn5", "btnclear")
                Assert.Equal("0", Display(basic))
                Press(basic, "btn2", "btnequal")
                Assert.Equal("10", Display(basic))
            End Sub)
    End Sub

    <Fact>
    Public Sub ViewMenu_HidesBasicAndShowsTheChosenMode()
        Ui.Run(
            Sub()
                Dim basic = Forms.basic
                basic.Show()
                ' Menu matches item names exactly anywhere in the menu tree, so the 1 suffix picks
                ' this particular item.
                Menu(basic, "ScientificModeToolStripMenuItem1")
                Assert.False(basic.Visible)
                Assert.True(Forms.scientific_mode.Visible)
                basic.Show()
                Menu(basic, "StatisticsToolStripMenuItem")
                Assert.False(basic.Visible)
                Assert.True(Forms.Statistics.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub DateCalculationAndAbout_ShowTheirMessages()
        Ui.Run(
            Sub()
                Dim basic = Forms.basic
                basic.Show()
                ' The text is matched exactly, trailing spaces included.
                Assert.Equal({"sorry this is not available on this     "}, Messages(Sub() Menu(basic, "DateCalculationToolStripMenuItem")))
                ' The version item opens two boxes in turn, checked here by their openings only.
                Dim version = Messages(Sub() Menu(basic, "VersionToolStripMenuItem"))
                Assert.Equal(2, version.Count)
                Assert.StartsWith("Version: 1.00", version(0))
                Assert.StartsWith("version 1 come with a beautifull interface", version(1))
                Assert.Equal({"Developed by Tom Harlow"}, Messages(Sub() Menu(basic, "DeveloperToolStripMenuItem")))
            End Sub)
    End Sub

    <Fact>
    Public Sub HelpExit_ClosesTheWindow()
        Ui.Run(
            Sub()
                Dim basic = Forms.basic
                basic.Show()
                Menu(basic, "EXITToolStripMenuItem1")
                Assert.True(basic.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub EditCopy_PutsTheDisplayOnTheClipboard()
        Ui.Run(
            Sub()
                Dim basic = Forms.basic
                basic.Show()
                Press(basic, "btn9", "btn0", "btn7")
                Menu(basic, "CopyToolStripMenuItem")
                ' The clipboard needs the STA thread that Ui.Run provides.
                Assert.Equal("907", Clipboard.GetText())
                ' A display that holds no number copies nothing.
                Press(basic, "btndiv", "btn0", "btnequal")
                Menu(basic, "CopyToolStripMenuItem")
                Assert.Equal("907", Clipboard.GetText())
            End Sub)
    End Sub
End Class

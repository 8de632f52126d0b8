''' <summary>
''' Opens Statis from the basic form's menu, checks its three base conversions and its return to
''' basic mode, then checks that text that is not a number converts as 0.
''' </summary>
Public Class StatisTests

    <Fact>
    Public Sub ProgrammingMode_ShowsTheNumberInEachBase_AndGoesBackToBasicMode()
        Ui.Run(
            Sub()
                Dim basic = Forms.basic
                basic.Show()
                Menu(basic, "ProgrammingModeToolStripMenuItem1")
                Dim programming = Forms.Statis
                Assert.False(basic.Visible)
                Assert.True(programming.Visible)
                ' 255 is 11111111 in base 2, 377 in base 8 and FF in base 16; each result goes to
                ' txtresult and txtinput keeps 255.
                programming.txtinput.Text = "255"
                Press(programming, "btnbin")
                Assert.Equal("11111111", programming.txtresult.Text)
                Press(programming, "btnoct")
                Assert.Equal("377", programming.txtresult.Text)
                Press(programming, "btnhex")
                Assert.Equal("FF", programming.txtresult.Text)
                Assert.Equal("255", Display(programming))
                Menu(programming, "BasicModeToolStripMenuItem")
                Assert.True(basic.Visible)
                Assert.False(programming.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub TextThatIsNotANumber_ReadsAsZero()
        Ui.Run(
            Sub()
                Dim programming = Forms.Statis
                programming.Show()
                ' Val reads "abc" as 0, so the hexadecimal result is 0.
                programming.txtinput.Text = "abc"
                Press(programming, "btnhex")
                Assert.Equal("0", programming.txtresult.Text)
            End Sub)
    End Sub
End Class

''' <summary>
''' Checks the statistics form's menu: the programming item shows Statis, and the basic item shows
''' the basic form and hides this one.
''' </summary>
Public Class StatisticsTests

    <Fact>
    Public Sub ViewMenu_OpensProgrammingMode_AndGoesBackToBasicMode()
        Ui.Run(
            Sub()
                Dim statistics = Forms.Statistics
                statistics.Show()
                Menu(statistics, "ProgrammingModeToolStripMenuItem")
                Assert.True(Forms.Statis.Visible)
                Menu(statistics, "BasicModeToolStripMenuItem")
                Assert.True(Forms.basic.Visible)
                Assert.False(statistics.Visible)
            End Sub)
    End Sub
End Class

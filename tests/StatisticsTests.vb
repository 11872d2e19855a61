''' <summary>
''' Checks where the Statistics window opens relative to the main window. This is done once on
''' screen through the running program, and once directly on Form1.centerForm with forms of known
''' sizes.
''' </summary>
Public Class StatisticsTests

    <Fact>
    Public Sub ButtonOpensItAtTheCentreOfTheMainWindow()
        Using run As New ProgramRun("1.0.0")
            Dim main As Rectangle = ProgramRun.Bounds(ProgramRun.Window("Antivirus Remover"))
            ProgramRun.Click("Statistics")
            ' These waits let the Statistics window lay out before its bounds are read.
            ProgramRun.Windows("Status: Idle", False)
            ProgramRun.Windows("Progress: 0%", False)
            Dim stats As Rectangle = ProgramRun.Bounds(ProgramRun.Window("Statistics"))
            'The main window's frame is Mono's own reckoning; with no window manager it is not drawn.
            Assert.InRange(stats.X + stats.Width \ 2 - (main.X + main.Width \ 2), 0, 8)
            Assert.InRange(stats.Y + stats.Height \ 2 - (main.Y + main.Height \ 2), 0, 30)
        End Using
    End Sub

    <Fact>
    Public Sub CenterFormCentresAFormOfAnySize()
        Using main As New Antivirus_Remover.Form1 With {.Location = New Point(100, 50), .Size = New Size(600, 400)},
              small As New Form With {.Size = New Size(200, 100)}, large As New Form With {.Size = New Size(800, 600)}
            ' Here x is 100 + (600 - 200) \ 2 = 300 and y is 50 + (400 - 100) \ 2 = 200.
            Assert.Equal(New Point(300, 200), main.centerForm(small))
            ' A larger form gives negative offsets: 100 + (600 - 800) \ 2 = 0 and 50 + (400 - 600)
            ' \ 2 = -50.
            Assert.Equal(New Point(0, -50), main.centerForm(large))
            main.Location = New Point(300, 250)
            ' Moving the main window shifts the result by the same amount, to 300 + 200 and 250 +
            ' 150.
            Assert.Equal(New Point(500, 400), main.centerForm(small))
        End Using
    End Sub

End Class

' Reports > Day trip report, and its filter by trip title.
Public Class ReportTests

    <Fact>
    Public Sub TheReportShowsEveryTripAndTheFilterNarrowsIt()
        ' Two trips with different titles let the filter be seen removing one of them.
        Using program = TheProgram.OnEmptyDatabase()
            program.AddTrip("Round Skye", "")
            program.AddTrip("Loch Hourn", "")
            program.Run(Sub() program.Form1.DayTripReportToolStripMenuItem.PerformClick())
            Dim report = program.OpenForm(Of Kayak_Journal.FrmDayTripReport)()
            Assert.NotNull(report)
            ' The filter box has room to type in.
            Assert.True(program.Run(Function() report.TitlevariableToolStripTextBox.Width) >= 200)
            ' This rereads the rendered report on every call, so it always reflects the latest
            ' filter.
            Dim shown = Function() program.Run(Function() report.ReportViewer1.RenderedText)
            Assert.Contains("Round Skye", shown())
            Assert.Contains("Loch Hourn", shown())

            ' The title is typed and the filter button is clicked in one call on the form's
            ' thread.
            Dim filter = Sub(title As String)
                             program.Run(Sub()
                                             report.TitlevariableToolStripTextBox.Text = title
                                             report.ByTripTitleToolStripButton.PerformClick()
                                         End Sub)
                         End Sub
            ' The lower-case "skye" still finds "Round Skye", so the filter ignores case and
            ' matches part of a title.
            filter("skye")
            Assert.Contains("Round Skye", shown())
            Assert.DoesNotContain("Loch Hourn", shown())

            ' A title that matches no trip leaves neither trip in the report.
            filter("Arran")
            Assert.DoesNotContain("Round Skye", shown())
            Assert.DoesNotContain("Loch Hourn", shown())
        End Using
    End Sub
End Class

' Form1's menu items: Duplicate, Find a Trip, the help items and View, About, Exit without
' saving, and the kept size modes and caption visibility.
Public Class MenuTests

    <Fact>
    Public Sub DuplicateCopiesOnlyTheTickedFields()
        Using program = TheProgram.OnEmptyDatabase()
            program.AddTrip("Original", "")
            program.Run(Sub()
                            ' These values are typed after the trip is added, so the copy can show
                            ' which fields were ticked.
                            program.Form1.WeatherTextBox.Text = "Sunny"
                            program.Form1.DistanceTextBox.Text = "12 km"
                        End Sub)
            ' Begin is used because the click opens the duplicate dialog, and the test has to work
            ' that dialog while the click is still running.
            Dim duplicating = program.Begin(Sub() program.Form1.DuplicateCurrentRecordToolStripMenuItem.PerformClick())
            Dim dialog As Kayak_Journal.FrmDuplicateRecord = Nothing
            ' WaitFor repeats the check until the dialog is open and leaves dialog set to it.
            TheProgram.WaitFor(Function()
                                   dialog = program.OpenForm(Of Kayak_Journal.FrmDuplicateRecord)()
                                   Return dialog IsNot Nothing
                               End Function)
            ' The changes run through Invoke, on the dialog's own thread.
            dialog.Invoke(New Action(Sub()
                                         ' Ticking all then unticking keeps the fields that start ticked.
                                         dialog.CheckBox23.Checked = True
                                         dialog.CheckBox23.Checked = False
                                         ' Button1 makes the copy, and closing the dialog lets the
                                         ' started click end so Finish can return.
                                         dialog.Button1.PerformClick()
                                         dialog.Close()
                                     End Sub))
            program.Finish(duplicating)
            ' The copy is saved so SavedTrips can read it after the program closes.
            program.Run(Sub() program.Form1.Kayak_JournalBindingNavigatorSaveItem.PerformClick())
        End Using
        ' Index 0 is the original and index 1 is the copy.
        Dim copy = TheProgram.SavedTrips()(1)
        Assert.Equal("Original", copy.Title)
        ' The copy keeps the title, the weather and the date, while the unticked distance is left
        ' null or empty.
        Assert.Equal("Sunny", copy.Weather)
        Assert.Equal(New Date(2025, 6, 14), copy._Date)
        Assert.True(copy.IsDistanceNull OrElse copy.Distance = "")
    End Sub

    <Fact>
    Public Sub ADoubleClickInFindATripMovesForm1ToThatTrip()
        Using program = TheProgram.OnEmptyDatabase()
            program.AddTrip("First", "first text")
            program.AddTrip("Second", "second text")
            program.Run(Sub()
                            ' Going back to the first trip gives the double click a different trip
                            ' to move Form1 to.
                            program.Form1.BindingNavigatorMovePreviousItem.PerformClick()
                            program.Form1.FindATripToolStripMenuItem.PerformClick()
                        End Sub)
            Dim finder = program.OpenForm(Of Kayak_Journal.FrmFindATrip)()
            program.Run(Sub()
                            Dim grid = finder.Kayak_JournalDataGridView
                            ' Row 1 of the grid is the second trip, "Second".
                            grid.CurrentCell = grid.Rows(1).Cells(0)
                            ' OnCellDoubleClick is not public, so it is called through reflection
                            ' with column 0 and row 1, just as a real double click on that cell
                            ' would raise it.
                            Dim doubleClick = GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                            doubleClick.Invoke(grid, {New DataGridViewCellEventArgs(0, 1)})
                        End Sub)
            ' Form1 can change after the call returns, so the check is repeated, with a limit of
            ' 5, until the title shows "Second".
            TheProgram.WaitFor(Function() program.Run(Function() program.Form1.TitleTextBox.Text) = "Second", 5)
            Assert.Equal("Second", program.Run(Function() program.Form1.TitleTextBox.Text))
            Assert.Equal("second text", program.Run(Function() program.Form1.RichTextBox1.Text))
        End Using
    End Sub

    <Fact>
    Public Sub HelpItemsAndTheViewButtonOpenTheirAddressesInTheBrowser()
        ' IEXPLORE_LOG names the file that records each opened address, one per line, and it is
        ' deleted first so only this test's openings are counted.
        Dim log = Environment.GetEnvironmentVariable("IEXPLORE_LOG")
        File.Delete(log)
        ' When nothing has been opened yet there is no file, and this gives an empty list.
        Dim opened = Function() If(File.Exists(log), File.ReadAllLines(log), New String() {})
        Using program As New TheProgram()
            program.Run(Sub() program.Form1.HelpAndSupportToolStripMenuItem.PerformClick())
            TheProgram.WaitFor(Function() opened().Length = 1, 10)
            Assert.Equal({"http://www.paddlelog-maker.example/help_and_support.html"}, opened())

            program.Run(Sub()
                            ' A click with an empty box must open nothing, because exactly two
                            ' lines are expected afterwards, the second being the typed address.
                            program.Form1.TextBoxSpare2.Text = ""
                            program.Form1.Button2.PerformClick()
                            program.Form1.TextBoxSpare2.Text = "http://example.org/trip.pdf"
                            program.Form1.Button2.PerformClick()
                        End Sub)
            TheProgram.WaitFor(Function() opened().Length = 2, 10)
            Assert.Equal({"http://www.paddlelog-maker.example/help_and_support.html", "http://example.org/trip.pdf"}, opened())
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsTheAboutBox()
        Using program As New TheProgram()
            Dim showing = program.Begin(Sub() program.Form1.AboutKayakJournalToolStripMenuItem.PerformClick())
            ' Answer clicks OK on the dialog that is showing and returns it, and the type check
            ' proves the dialog was the About box.
            Assert.IsType(Of Kayak_Journal.AboutBox1)(program.Answer("OK"))
            program.Finish(showing)
        End Using
    End Sub

    <Fact>
    Public Sub ExitWithoutSavingWritesNothing()
        Using program = TheProgram.OnEmptyDatabase()
            program.AddTrip("Saved", "")
            program.Run(Sub()
                            program.Form1.TitleTextBox.Text = "Not saved"
                            ' The title is changed but not saved before exiting, so this change
                            ' must not reach the database.
                            program.Form1.ExitWithoutSavingToolStripMenuItem.PerformClick()
                        End Sub)
            ' The exit ends the program on its own, so the test waits for Closed.
            TheProgram.WaitFor(Function() program.Closed)
            Assert.True(program.Closed)
        End Using
        ' Once the program has closed, only the title saved earlier may be in the database.
        Assert.Equal("Saved", TheProgram.SavedTrips().Single().Title)
    End Sub

    <Fact>
    Public Sub AChosenSizeModeAndCaptionVisibilityAreKept()
        ' These are the shared application settings, and Reset in Finally puts them back to their
        ' defaults so later tests are not affected.
        Dim settings = Kayak_Journal.My.MySettings.Default
        Try
            Using program As New TheProgram()
                program.Run(Sub()
                                program.Form1.StretchToolStripMenuItem.PerformClick()
                                program.Form1.NotVisibleToolStripMenuItem.PerformClick()
                            End Sub)
            End Using
            ' Reload rereads what was stored on disk, which shows the choices were written and not
            ' only held in memory.
            settings.Reload()
            Assert.Equal(PictureBoxSizeMode.StretchImage, settings.Image1SizeMode)
            Assert.False(settings.TabConImage1TextVisible)
            ' A setting that was not touched must keep its default text.
            Assert.Equal("User Defined 1:", settings.Define_Label_1)
            Using program As New TheProgram()
                ' A fresh start must apply the kept size mode to PictureBox1.
                Assert.Equal(PictureBoxSizeMode.StretchImage, program.Run(Function() program.Form1.PictureBox1.SizeMode))
            End Using
        Finally
            settings.Reset()
        End Try
    End Sub
End Class

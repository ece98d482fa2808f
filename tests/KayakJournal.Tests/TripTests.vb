Imports Kayak_Journal.Kayak_Journal_DataSetTableAdapters

' Browsing, adding, saving and deleting trips through Form1, against the SQL Server stand-in.
Public Class TripTests

    ''' <summary>
    ''' A trip is added through Form1, then read back through the table adapter after the program
    ''' has closed.
    ''' </summary>
    <Fact>
    Public Sub AnAddedTripIsSavedWithItsFormattedText()
        Using program = TheProgram.OnEmptyDatabase()
            program.AddTrip("Round Skye", "Calm all day")
        End Using
        ' Leaving the Using block closes the program and waits for its thread, so the row is read
        ' only after the save. Single also fails if the add produced no row or more than one.
        Dim trip = TheProgram.SavedTrips().Single()
        Assert.Equal("Round Skye", trip.Title)
        ' The box's plain text is expected in Equipment, and its RTF markup, starting with {\rtf,
        ' in MainText.
        Assert.Equal("Calm all day", trip.Equipment)
        Assert.StartsWith("{\rtf", trip.MainText)
        Assert.Contains("Calm all day", trip.MainText)
        ' AddTrip always types 2025-06-14 into the date box, so the saved date must be 14 June
        ' 2025.
        Assert.Equal(New Date(2025, 6, 14), trip._Date)

        ' At the next start the trip and its text are shown.
        Using program As New TheProgram()
            Assert.Equal("Round Skye", program.Run(Function() program.Form1.TitleTextBox.Text))
            Assert.Equal("Calm all day", program.Run(Function() program.Form1.RichTextBox1.Text))
        End Using
    End Sub

    <Fact>
    Public Sub BrowsingShowsEachTripsOwnTextAndKeepsWhatWasTyped()
        Using program = TheProgram.OnEmptyDatabase()
            program.AddTrip("First", "first text")
            program.AddTrip("Second", "second text")
            ' The whole walk runs in one Run, so every control is touched on the program's own
            ' thread.
            program.Run(Sub()
                            Dim form = program.Form1
                            form.BindingNavigatorMovePreviousItem.PerformClick()
                            Assert.Equal("First", form.TitleTextBox.Text)
                            Assert.Equal("first text", form.RichTextBox1.Text)
                            ' This edit to the first trip is not saved before moving, so the check
                            ' after moving back shows it stayed with that record.
                            form.RichTextBox1.Text = "first text, edited"
                            form.BindingNavigatorMoveLastItem.PerformClick()
                            Assert.Equal("Second", form.TitleTextBox.Text)
                            Assert.Equal("second text", form.RichTextBox1.Text)
                            form.BindingNavigatorMovePreviousItem.PerformClick()
                            Assert.Equal("first text, edited", form.RichTextBox1.Text)
                            form.BindingNavigatorMoveNextItem.PerformClick()
                            Assert.Equal("second text", form.RichTextBox1.Text)
                            form.TitleTextBox.Text = "Second, renamed"
                            form.Kayak_JournalBindingNavigatorSaveItem.PerformClick()
                        End Sub)
        End Using
        Dim trips = TheProgram.SavedTrips()
        ' The first trip's edit and the second trip's new title both reach the database through
        ' the single Save at the end.
        Assert.Equal({"First", "Second, renamed"}, trips.Select(Function(t) t.Title).ToArray())
        Assert.Equal("first text, edited", trips(0).Equipment)
    End Sub

    <Fact>
    Public Sub DeleteThenSaveRemovesTheTrip()
        Using program = TheProgram.OnEmptyDatabase()
            program.AddTrip("Kept", "a")
            program.AddTrip("Deleted", "b")
            ' Begin is used instead of Run, because the click opens a modal OK dialog and Invoke
            ' would not return until it closed. Answer clicks OK from the test's thread, and
            ' Finish then waits for the click to end.
            Dim deleting = program.Begin(Sub() program.Form1.ToolStripButton2.PerformClick())
            program.Answer("OK")
            program.Finish(deleting)
            ' The deletion only reaches the database when Save is clicked.
            program.Run(Sub() program.Form1.Kayak_JournalBindingNavigatorSaveItem.PerformClick())
        End Using
        Assert.Equal({"Kept"}, TheProgram.SavedTrips().Select(Function(t) t.Title).ToArray())
    End Sub

    <Fact>
    Public Sub ByTripTitleReturnsOnlyMatchingTitles()
        Using program = TheProgram.OnEmptyDatabase()
            program.AddTrip("Loch Hourn", "")
            program.AddTrip("Sound of Sleat", "")
        End Using
        Dim table As New Kayak_Journal.Kayak_Journal_DataSet.Kayak_JournalDataTable
        ' Hourn has a capital H, so the test expects the LIKE pattern to match without regard to
        ' case.
        Call New Kayak_JournalTableAdapter().ByTripTitle(table, "%hour%")
        Assert.Equal({"Loch Hourn"}, table.Select(Function(t) t.Title).ToArray())
    End Sub

    <Fact>
    Public Sub AnUpdateThatFailsPartWayLeavesTheDatabaseAsItWas()
        Using program = TheProgram.OnEmptyDatabase()
            program.AddTrip("Changed behind", "")
        End Using
        Dim data As New Kayak_Journal.Kayak_Journal_DataSet
        Dim adapter As New Kayak_JournalTableAdapter()
        adapter.Fill(data.Kayak_Journal)
        ' Another user changes the trip's date after it was read.
        Dim other = adapter.GetData()
        other(0)._Date = New Date(2020, 1, 1)
        adapter.Update(other)

        ' This row was read before the other change, so its update is expected to find no matching
        ' row.
        data.Kayak_Journal(0).Title = "Edited here"
        data.Kayak_Journal.AddKayak_JournalRow(data.Kayak_Journal.NewKayak_JournalRow())
        data.Kayak_Journal(1).Title = "New here"
        Dim manager As New TableAdapterManager With {.Kayak_JournalTableAdapter = New Kayak_JournalTableAdapter()}
        Assert.Throws(Of DBConcurrencyException)(Sub() manager.UpdateAll(data))

        ' The title is unchanged and no New here row was inserted, so nothing from the failed
        ' UpdateAll was kept.
        Assert.Equal({"Changed behind"}, TheProgram.SavedTrips().Select(Function(t) t.Title).ToArray())
        ' The pending edits stay in the DataSet after the failure.
        Assert.True(data.HasChanges())
    End Sub
End Class

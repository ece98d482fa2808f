' Backup, re-install and the news check: what Form1's Load does at the start before the trips
' are shown.
Public Class StartUpTests
    Implements IDisposable

    ''' <summary>
    ''' The flags in these shared settings are set before each start, because the program's start
    ''' reads them.
    ''' </summary>
    Private Shared ReadOnly Settings As Kayak_Journal.My.MySettings = Kayak_Journal.My.MySettings.Default
    ''' <summary>
    ''' The backup folder is deleted when each test begins and again when it ends, so no test finds
    ''' a backup made by another.
    ''' </summary>
    Private Shared ReadOnly BackupFolder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory), "Sea Kayak Journal Database Backup")
    ''' <summary>
    ''' The news test writes this file with the same text as the trigger page to check that an
    ''' unchanged page shows no link.
    ''' </summary>
    Private Shared ReadOnly WebPage2 As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "webpage2.txt")
    ''' <summary>
    ''' The trigger page lives in the folder named by KAYAK_PAGES.
    ''' </summary>
    Private Shared ReadOnly TriggerPage As String = Path.Combine(Environment.GetEnvironmentVariable("KAYAK_PAGES"), "Sea_Kayak_News_Trigger.html")

    Public Sub New()
        If Directory.Exists(BackupFolder) Then Directory.Delete(BackupFolder, True)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Directory.Exists(BackupFolder) Then Directory.Delete(BackupFolder, True)
        File.Delete(TriggerPage)
        File.Delete(WebPage2)
    End Sub

    ''' <summary>
    ''' Reads the titles of the saved trips in their stored order.
    ''' </summary>
    Private Shared Function Titles() As String()
        Return TheProgram.SavedTrips().Select(Function(t) t.Title).ToArray()
    End Function

    ' Starts the program with a flag set, answering the dialog that shows; gives that dialog.
    Private Shared Function StartWith(ByVal setFlag As Action, ByVal answer As String) As Form
        Dim dialog As Form = Nothing
        ' The flag is set before the program starts so that the start finds it, and the dialog is
        ' answered in the callback during that start.
        setFlag()
        Using New TheProgram(Sub(program) dialog = program.Answer(answer))
        End Using
        Return dialog
    End Function

    <Fact>
    Public Sub BackupCopiesTheDatabaseOnOkAndNothingOnCancel()
        Using program = TheProgram.OnEmptyDatabase()
            program.AddTrip("Backed up", "")
        End Using

        ' Cancel makes no backup folder but still resets the Backup flag to No.
        Assert.IsType(Of Kayak_Journal.DialogBackupDB)(StartWith(Sub() Settings.Backup = "Yes", "Cancel"))
        Assert.False(Directory.Exists(BackupFolder))
        Assert.Equal("No", Settings.Backup)

        StartWith(Sub() Settings.Backup = "Yes", "OK")
        ' OK makes a byte-for-byte copy of the database file in the backup folder.
        Assert.Equal(File.ReadAllBytes(TheProgram.Database), File.ReadAllBytes(Path.Combine(BackupFolder, "Database1.mdf")))
        Assert.Equal("No", Settings.Backup)
    End Sub

    <Fact>
    Public Sub ReinstallWithNoBackupShowsTheFailDialogAndChangesNothing()
        Using program = TheProgram.OnEmptyDatabase()
            program.AddTrip("Still here", "")
        End Using
        ' With no backup folder, the re-install shows its fail dialog and leaves the trip and the
        ' database untouched.
        Assert.IsType(Of Kayak_Journal.DialogReInstallFail)(StartWith(Sub() Settings.Reinstall = "Yes", "OK"))
        Assert.Equal({"Still here"}, Titles())
        Assert.Equal("No", Settings.Reinstall)
    End Sub

    <Fact>
    Public Sub ReinstallPutsBackTheBackedUpTrips()
        Using program = TheProgram.OnEmptyDatabase()
            program.AddTrip("Before the backup", "")
        End Using
        ' The backup holds only the first trip, and the second trip is added after it.
        StartWith(Sub() Settings.Backup = "Yes", "OK")
        Using program As New TheProgram()
            program.AddTrip("After the backup", "")
        End Using
        Assert.Equal(2, Titles().Length)

        Assert.IsType(Of Kayak_Journal.DialogReinstallDBFail)(StartWith(Sub() Settings.Reinstall = "Yes", "OK"))
        ' The re-install must bring back the backed-up trip and drop the one added later.
        Assert.Equal({"Before the backup"}, Titles())
    End Sub

    <Fact>
    Public Sub AChangedTriggerPageShowsTheNewsLinkAndAnUnchangedOneDoesNot()
        ' Deleting webpage2 means the trigger page differs from anything kept, so Form1 must show
        ' the news link and the browser.
        File.WriteAllText(TriggerPage, "<html>News of the week</html>")
        File.Delete(WebPage2)
        Using program As New TheProgram()
            program.Run(Sub()
                            Assert.True(program.Form1.LinkLabel1.Visible)
                            Assert.True(program.Form1.WebBrowser1.Visible)
                            Assert.Equal("http://www.paddlelog-maker.example/Sea_Kayak_News.html", program.Form1.LinkLabel1.Links(0).LinkData)
                        End Sub)
        End Using

        ' With webpage2 holding the same text as the trigger page, the next start must hide the
        ' link.
        File.WriteAllText(WebPage2, "<html>News of the week</html>")
        Using program As New TheProgram()
            Assert.False(program.Run(Function() program.Form1.LinkLabel1.Visible))
        End Using
    End Sub
End Class

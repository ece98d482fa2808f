' The image tabs, video 1 and the map drawing window, through Form1's menus.
Public Class MediaTests

    ''' <summary>
    ''' Saves a blank 40 by 30 PNG to the temp folder, overwriting it each run; that size is what
    ''' the later Size assertions compare against.
    ''' </summary>
    Private Shared Function MakePicture() As String
        Dim fileName = Path.Combine(Path.GetTempPath(), "kayak-test-picture.png")
        Using picture As New System.Drawing.Bitmap(40, 30)
            picture.Save(fileName, System.Drawing.Imaging.ImageFormat.Png)
        End Using
        Return fileName
    End Function

    <Fact>
    Public Sub AnAddedPictureFollowsItsTripAndIsKept()
        Dim picture = MakePicture()
        Using program = TheProgram.OnEmptyDatabase()
            program.AddTrip("With picture", "")
            program.AddTrip("Without", "")
            ' Moving back to the first trip makes the picture go to "With picture", so the
            ' next-and-back moves below have one trip with a picture and one without.
            program.Run(Sub() program.Form1.BindingNavigatorMovePreviousItem.PerformClick())
            ' The click is started with Begin and completed with Finish, so the file can be chosen
            ' in between.
            Dim adding = program.Begin(Sub() program.Form1.ToolStripMenuItem15.PerformClick())
            program.ChooseFile(picture)
            program.Finish(adding)
            program.Run(Sub()
                            Dim form = program.Form1
                            Assert.Equal(picture, form.Image2TextBox.Text)
                            Assert.Equal(picture, form.PictureBox2.ImageLocation)
                            ' Stepping to the other trip must empty both the text box and the
                            ' image, and stepping back must restore the location, which shows the
                            ' picture is bound to each trip.
                            form.BindingNavigatorMoveNextItem.PerformClick()
                            Assert.Equal("", form.Image2TextBox.Text)
                            Assert.Null(form.PictureBox2.Image)
                            form.BindingNavigatorMovePreviousItem.PerformClick()
                            Assert.Equal(picture, form.PictureBox2.ImageLocation)
                            ' Saving here is what the second program reads back below.
                            form.Kayak_JournalBindingNavigatorSaveItem.PerformClick()
                        End Sub)
        End Using
        ' Starting without OnEmptyDatabase opens the saved database, so the kept path and an image
        ' loaded at 40 by 30 show that the save worked.
        Using program As New TheProgram()
            Assert.Equal(picture, program.Run(Function() program.Form1.Image2TextBox.Text))
            Assert.Equal(New System.Drawing.Size(40, 30), program.Run(Function() program.Form1.PictureBox2.Image.Size))

            ' Enlarge shows that picture at its size; Remove empties the box and the picture.
            program.Run(Sub() program.Form1.ToolStripMenuItem16.PerformClick())
            ' Enlarge opens a Frm_actualsize window, and its picture must keep the original 40 by
            ' 30 size.
            Dim enlarged = program.OpenForm(Of Kayak_Journal.Frm_actualsize)()
            Assert.NotNull(enlarged)
            Assert.Equal(New System.Drawing.Size(40, 30), program.Run(Function() enlarged.PictureBox1.Image.Size))
            program.Run(Sub()
                            ' The enlarged window is closed before Remove is clicked on Form1.
                            enlarged.Close()
                            program.Form1.ToolStripMenuItem17.PerformClick()
                            Assert.Equal("", program.Form1.Image2TextBox.Text)
                            Assert.Null(program.Form1.PictureBox2.Image)
                        End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub PlayAndStopReachThePlayerWithTheTripsVideo()
        Dim video = Path.Combine(Path.GetTempPath(), "kayak-test-video.avi")
        ' An empty file is enough, because only the player's URL and play state are checked, never
        ' the content.
        File.WriteAllText(video, "")
        Using program = TheProgram.OnEmptyDatabase()
            program.AddTrip("With video", "")
            Dim adding = program.Begin(Sub() program.Form1.ToolStripMenuItem23.PerformClick())
            program.ChooseFile(video)
            program.Finish(adding)
            program.Run(Sub()
                            Dim player = program.Form1.AxWindowsMediaPlayer1
                            Assert.Equal(video, player.URL)
                            program.Form1.ToolStripMenuItem24.PerformClick()
                            ' Menu item 24 must leave the play state reading Playing, and item 25
                            ' must leave it reading Stopped.
                            Assert.Equal("Playing", player.PlayState)
                            program.Form1.ToolStripMenuItem25.PerformClick()
                            Assert.Equal("Stopped", player.PlayState)
                        End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub DrawMapOpensTheMapWindowAndItsHelp()
        ' This runs on whatever database is present, because only the opening of windows is
        ' checked.
        Using program As New TheProgram()
            program.Run(Sub() program.Form1.DrawMapToolStripMenuItem.PerformClick())
            Dim map = program.OpenForm(Of Kayak_Journal.FrmDrawMap)()
            Assert.NotNull(map)
            ' The map window's first toolbar button must open the map help window.
            program.Run(Sub() map.ToolStripButton1.PerformClick())
            Assert.NotNull(program.OpenForm(Of Kayak_Journal.FrmHelpCreateMap)())
        End Using
    End Sub
End Class

''' <summary>
''' Answer goes in G_DialogBackupDB: 1 for OK, 2 for Cancel. Closing by the title bar leaves it
''' unchanged.
''' </summary>
Public Class DialogBackupDB

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        G_DialogBackupDB = 1
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        G_DialogBackupDB = 2
        Me.Close()
    End Sub

End Class

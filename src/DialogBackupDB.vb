''' <summary>
''' Answer goes in G_DialogBackupDB: vbOK or vbCancel. Closing by the title bar leaves it
''' unchanged.
''' </summary>
Public Class DialogBackupDB

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        G_DialogBackupDB = vbOK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        G_DialogBackupDB = vbCancel
        Me.Close()
    End Sub

End Class

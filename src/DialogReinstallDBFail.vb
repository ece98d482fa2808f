''' <summary>
''' Answer goes in G_DialogReInstallDB: vbOK or vbCancel. Closing by the title bar leaves it
''' unchanged.
''' </summary>
Public Class DialogReinstallDBFail

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        G_DialogReInstallDB = vbOK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        G_DialogReInstallDB = vbCancel
        Me.Close()
    End Sub

    Private Sub DialogReinstallDB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class

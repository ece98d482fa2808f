''' <summary>
''' Dialog that makes its whole link label one clickable link when it loads, then opens that link's
''' stored address when the link is clicked; the OK button closes the dialog.
''' </summary>
Public NotInheritable Class AboutBox1

    Private Sub AboutBox1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Replaces the label's first link so that a single link spans the full text. Links(0) must
        ' already exist, or this line throws.
        LinkLabel1.Links.Remove(LinkLabel1.Links(0))
        LinkLabel1.Links.Add(0, LinkLabel1.Text.Length, "http://www.brightwaterapps.example")
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

    Private Sub TextBoxDescription_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDescription.TextChanged

    End Sub

    Private Sub TableLayoutPanel_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TableLayoutPanel.Paint

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Reads the address stored as LinkData in the load handler and passes it to Process.Start
        ' to be opened.
        Dim sInfo As New System.Diagnostics.ProcessStartInfo(e.Link.LinkData.ToString)
        System.Diagnostics.Process.Start(sInfo)

    End Sub
End Class

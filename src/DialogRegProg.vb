''' <summary>
''' Hands back the text typed into TextBox1 through G_RegProg when Button1 is clicked, then closes;
''' closing any other way leaves G_RegProg unchanged. On load, the link label is reset to one link
''' spanning its whole text.
''' </summary>
Public Class DialogRegProg

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub liblink_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles liblink.LinkClicked
        Dim adr As New ProcessStartInfo(e.Link.LinkData.ToString)
        Process.Start(adr)
    End Sub

    Private Sub DialogRegProg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Cleared on each load, so reopening the form starts with an empty box.
        TextBox1.Text = ""
        TextBox1.Focus()

        ' Replaces the label's first link with one covering the full text, whose link data
        ' liblink_LinkClicked passes to Process.Start.
        liblink.Links.Remove(liblink.Links(0))
        liblink.Links.Add(0, liblink.Text.Length, "http://www.paddlelog.example/")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        G_RegProg = TextBox1.Text
        Me.Close()
    End Sub

End Class

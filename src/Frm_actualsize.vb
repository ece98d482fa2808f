Public Class Frm_actualsize
    Private Sub Frm_actualsize_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' G_imageenlarge must be set first; FromFile keeps the file locked until the form closes.
        PictureBox1.Image = Image.FromFile(G_imageenlarge)


    End Sub

    Private Sub Frm_actualsize_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        PictureBox1.Image.Dispose()
    End Sub


End Class

Public Class Frm_actualsize
    Private Sub Frm_actualsize_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' G_imageenlarge must be set first; FromFile keeps the file locked.
        PictureBox1.Image = Image.FromFile(G_imageenlarge)


    End Sub


End Class

''' <summary>
''' Opens an online map-drawing page in the embedded browser on load; the tool strip buttons open a
''' help form or close this one.
''' </summary>
Public Class FrmDrawMap
    Dim mousePath As New Drawing2D.GraphicsPath

    Private Sub frmDrawMap_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WebBrowser1.Navigate("http://www.scribblemaps.com/#lat=54.613618948237566&lng=-2.4411218749995967&z=6&t=Map&y=0&p=0")
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Uses the VB default form instance, so repeated clicks reuse one help form.
        FrmHelpCreateMap.Show()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Me.Close()
    End Sub
End Class

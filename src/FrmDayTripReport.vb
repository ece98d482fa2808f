Public Class FrmDayTripReport

    Private Sub FrmDayTripReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono lays a tool strip's text box out to the width of its text, none while it is empty;
        ' the filter box keeps the width of 200 that the designer gives it.
        TitlevariableToolStripTextBox.TextBox.MinimumSize = New Size(200, 0)
        ByTripTitleToolStrip.PerformLayout()
        Me.Kayak_JournalTableAdapter.Fill(Me.Kayak_Journal_DataSet.Kayak_Journal)

        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub ByTripTitleToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ByTripTitleToolStripButton.Click
        ' Wraps the fragment in % wildcards and leaves the result in the box, so "Skye" becomes
        ' "%Skye%".
        TitlevariableToolStripTextBox.Text = "%" & TitlevariableToolStripTextBox.Text & "%"          ' This is a parameter for an SQL select query

Try
' Refills the table the report is bound to; on failure the report still redraws.
Me.Kayak_JournalTableAdapter.ByTripTitle(Me.Kayak_Journal_DataSet.Kayak_Journal, TitlevariableToolStripTextBox.Text)
Catch ex As Exception
    MessageBox.Show(ex.Message)
End Try

        Me.ReportViewer1.RefreshReport()

    End Sub

    ''' <summary>
    ''' Clears the previous wrapped pattern before new input.
    ''' </summary>
    Private Sub TitlevariableToolStripTextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TitlevariableToolStripTextBox.Click
        TitlevariableToolStripTextBox.Text = ""
    End Sub
End Class

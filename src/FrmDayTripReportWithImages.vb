''' <summary>
''' Loads every Kayak_Journal row into the dataset when the form opens, then refreshes the report
''' viewer to render it.
''' </summary>
Public Class FrmDayTripReportWithImages

    Private Sub FrmDayTripReportWithImages_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Kayak_JournalTableAdapter.Fill(Me.Kayak_Journal_DataSet.Kayak_Journal)

        Me.ReportViewer1.RefreshReport()

        Me.ReportViewer1.RefreshReport()

    End Sub
End Class

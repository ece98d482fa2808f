<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDayTripReportWithImages
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDayTripReportWithImages))
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.Kayak_Journal_DataSet = New Kayak_Journal.Kayak_Journal_DataSet
        Me.Kayak_JournalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Kayak_JournalTableAdapter = New Kayak_Journal.Kayak_Journal_DataSetTableAdapters.Kayak_JournalTableAdapter
        Me.Database1DataSet = New Kayak_Journal.Database1DataSet
        CType(Me.Kayak_Journal_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kayak_JournalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer1.DocumentMapWidth = 50
        ReportDataSource1.Name = "Kayak_Journal_DataSet_Kayak_Journal"
        ReportDataSource1.Value = Me.Kayak_JournalBindingSource
        ReportDataSource2.Name = "Database1DataSet_Kayak_Journal"
        ReportDataSource2.Value = Me.Kayak_JournalBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Kayak_Journal.ReportDayTripWithImages.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1076, 601)
        Me.ReportViewer1.TabIndex = 0
        '
        'Kayak_Journal_DataSet
        '
        Me.Kayak_Journal_DataSet.DataSetName = "Kayak_Journal_DataSet"
        Me.Kayak_Journal_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Kayak_JournalBindingSource
        '
        Me.Kayak_JournalBindingSource.DataMember = "Kayak Journal"
        Me.Kayak_JournalBindingSource.DataSource = Me.Kayak_Journal_DataSet
        '
        'Kayak_JournalTableAdapter
        '
        Me.Kayak_JournalTableAdapter.ClearBeforeFill = True
        '
        'Database1DataSet
        '
        Me.Database1DataSet.DataSetName = "Database1DataSet"
        Me.Database1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FrmDayTripReportWithImages
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1076, 601)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmDayTripReportWithImages"
        Me.Text = "Kayak Journal, Day trip report with images"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Kayak_Journal_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kayak_JournalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Kayak_JournalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Kayak_Journal_DataSet As Kayak_Journal.Kayak_Journal_DataSet
    Friend WithEvents Kayak_JournalTableAdapter As Kayak_Journal.Kayak_Journal_DataSetTableAdapters.Kayak_JournalTableAdapter
    Friend WithEvents Database1DataSet As Kayak_Journal.Database1DataSet
End Class

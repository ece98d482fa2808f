<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDayTripReport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDayTripReport))
        Me.Kayak_JournalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Kayak_Journal_DataSet = New Kayak_Journal.Kayak_Journal_DataSet
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.ByTripTitleToolStrip = New System.Windows.Forms.ToolStrip
        Me.TitlevariableToolStripLabel = New System.Windows.Forms.ToolStripLabel
        Me.TitlevariableToolStripTextBox = New System.Windows.Forms.ToolStripTextBox
        Me.ByTripTitleToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Kayak_JournalTableAdapter = New Kayak_Journal.Kayak_Journal_DataSetTableAdapters.Kayak_JournalTableAdapter
        CType(Me.Kayak_JournalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kayak_Journal_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ByTripTitleToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'Kayak_JournalBindingSource
        '
        Me.Kayak_JournalBindingSource.DataMember = "Kayak Journal"
        Me.Kayak_JournalBindingSource.DataSource = Me.Kayak_Journal_DataSet
        '
        'Kayak_Journal_DataSet
        '
        Me.Kayak_Journal_DataSet.DataSetName = "Kayak_Journal_DataSet"
        Me.Kayak_Journal_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer1.DocumentMapWidth = 50
        ReportDataSource1.Name = "Kayak_Journal_DataSet_Kayak_Journal"
        ReportDataSource1.Value = Me.Kayak_JournalBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Kayak_Journal.Report-DayTrip.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1076, 601)
        Me.ReportViewer1.TabIndex = 0
        '
        'ByTripTitleToolStrip
        '
        Me.ByTripTitleToolStrip.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ByTripTitleToolStrip.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ByTripTitleToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.ByTripTitleToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ByTripTitleToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TitlevariableToolStripLabel, Me.TitlevariableToolStripTextBox, Me.ByTripTitleToolStripButton})
        Me.ByTripTitleToolStrip.Location = New System.Drawing.Point(721, 25)
        Me.ByTripTitleToolStrip.Name = "ByTripTitleToolStrip"
        Me.ByTripTitleToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ByTripTitleToolStrip.Size = New System.Drawing.Size(333, 25)
        Me.ByTripTitleToolStrip.TabIndex = 1
        Me.ByTripTitleToolStrip.Text = "ByTripTitleToolStrip"
        '
        'TitlevariableToolStripLabel
        '
        Me.TitlevariableToolStripLabel.Name = "TitlevariableToolStripLabel"
        Me.TitlevariableToolStripLabel.Size = New System.Drawing.Size(102, 22)
        Me.TitlevariableToolStripLabel.Text = "Filter by Trip Title:"
        '
        'TitlevariableToolStripTextBox
        '
        Me.TitlevariableToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TitlevariableToolStripTextBox.Name = "TitlevariableToolStripTextBox"
        Me.TitlevariableToolStripTextBox.Size = New System.Drawing.Size(200, 25)
        '
        'ByTripTitleToolStripButton
        '
        Me.ByTripTitleToolStripButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ByTripTitleToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ByTripTitleToolStripButton.Name = "ByTripTitleToolStripButton"
        Me.ByTripTitleToolStripButton.Size = New System.Drawing.Size(26, 22)
        Me.ByTripTitleToolStripButton.Text = "Go"
        Me.ByTripTitleToolStripButton.ToolTipText = "Click to filter"
        '
        'Kayak_JournalTableAdapter
        '
        Me.Kayak_JournalTableAdapter.ClearBeforeFill = True
        '
        'FrmDayTripReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1076, 601)
        Me.Controls.Add(Me.ByTripTitleToolStrip)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmDayTripReport"
        Me.Text = "Sea Kayak Journal, Day trip report"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Kayak_JournalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kayak_Journal_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ByTripTitleToolStrip.ResumeLayout(False)
        Me.ByTripTitleToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Kayak_JournalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Kayak_Journal_DataSet As Kayak_Journal.Kayak_Journal_DataSet
    Friend WithEvents Kayak_JournalTableAdapter As Kayak_Journal.Kayak_Journal_DataSetTableAdapters.Kayak_JournalTableAdapter
    Friend WithEvents ByTripTitleToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents TitlevariableToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents TitlevariableToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ByTripTitleToolStripButton As System.Windows.Forms.ToolStripButton
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmFindATrip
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmFindATrip))
        Me.Find_A_Trip_DataSet = New Kayak_Journal.Kayak_Journal_DataSet()
        Me.Kayak_JournalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Kayak_JournalTableAdapter = New Kayak_Journal.Kayak_Journal_DataSetTableAdapters.Kayak_JournalTableAdapter()
        Me.TableAdapterManager = New Kayak_Journal.Kayak_Journal_DataSetTableAdapters.TableAdapterManager()
        Me.Kayak_JournalDataGridView = New System.Windows.Forms.DataGridView()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Kayak_JournalBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.Find_A_Trip_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kayak_JournalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kayak_JournalDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kayak_JournalBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Kayak_JournalBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'Find_A_Trip_DataSet
        '
        Me.Find_A_Trip_DataSet.DataSetName = "Find_A_Trip_DataSet"
        Me.Find_A_Trip_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Kayak_JournalBindingSource
        '
        Me.Kayak_JournalBindingSource.DataMember = "Kayak Journal"
        Me.Kayak_JournalBindingSource.DataSource = Me.Find_A_Trip_DataSet
        '
        'Kayak_JournalTableAdapter
        '
        Me.Kayak_JournalTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Kayak_JournalTableAdapter = Me.Kayak_JournalTableAdapter
        Me.TableAdapterManager.UpdateOrder = Kayak_Journal.Kayak_Journal_DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Kayak_JournalDataGridView
        '
        Me.Kayak_JournalDataGridView.AllowUserToAddRows = False
        Me.Kayak_JournalDataGridView.AllowUserToDeleteRows = False
        Me.Kayak_JournalDataGridView.AutoGenerateColumns = False
        Me.Kayak_JournalDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Kayak_JournalDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.Kayak_JournalDataGridView.DataSource = Me.Kayak_JournalBindingSource
        Me.Kayak_JournalDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Kayak_JournalDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.Kayak_JournalDataGridView.Name = "Kayak_JournalDataGridView"
        Me.Kayak_JournalDataGridView.ReadOnly = True
        Me.Kayak_JournalDataGridView.RowHeadersVisible = False
        Me.Kayak_JournalDataGridView.Size = New System.Drawing.Size(379, 539)
        Me.Kayak_JournalDataGridView.TabIndex = 1
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'Kayak_JournalBindingNavigator
        '
        Me.Kayak_JournalBindingNavigator.AddNewItem = Nothing
        Me.Kayak_JournalBindingNavigator.BindingSource = Me.Kayak_JournalBindingSource
        Me.Kayak_JournalBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Kayak_JournalBindingNavigator.DeleteItem = Nothing
        Me.Kayak_JournalBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorSeparator2})
        Me.Kayak_JournalBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Kayak_JournalBindingNavigator.MoveFirstItem = Nothing
        Me.Kayak_JournalBindingNavigator.MoveLastItem = Nothing
        Me.Kayak_JournalBindingNavigator.MoveNextItem = Nothing
        Me.Kayak_JournalBindingNavigator.MovePreviousItem = Nothing
        Me.Kayak_JournalBindingNavigator.Name = "Kayak_JournalBindingNavigator"
        Me.Kayak_JournalBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Kayak_JournalBindingNavigator.Size = New System.Drawing.Size(379, 25)
        Me.Kayak_JournalBindingNavigator.TabIndex = 0
        Me.Kayak_JournalBindingNavigator.Text = "BindingNavigator1"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Date"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 75
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Title"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Title"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 300
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(138, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(145, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Find a trip then double click it"
        '
        'FrmFindATrip
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(379, 564)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Kayak_JournalDataGridView)
        Me.Controls.Add(Me.Kayak_JournalBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmFindATrip"
        Me.Text = "Sea Kayak Journal, Find a Trip"
        CType(Me.Find_A_Trip_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kayak_JournalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kayak_JournalDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kayak_JournalBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Kayak_JournalBindingNavigator.ResumeLayout(False)
        Me.Kayak_JournalBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Find_A_Trip_DataSet As Kayak_Journal.Kayak_Journal_DataSet
    Friend WithEvents Kayak_JournalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Kayak_JournalTableAdapter As Kayak_Journal.Kayak_Journal_DataSetTableAdapters.Kayak_JournalTableAdapter
    Friend WithEvents TableAdapterManager As Kayak_Journal.Kayak_Journal_DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Kayak_JournalDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Kayak_JournalBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class

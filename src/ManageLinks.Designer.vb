<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ManageLinks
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
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.label1 = New System.Windows.Forms.Label()
        Me.fJScanDB_DocumentsDataTableDataGridView = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReportNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReportAddressDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReportShowIntervalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReportsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DBDS = New LantaVia.DBDS()
        Me.bindingNavigatorAddNew = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.bindingNavigatorEdit = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.bindingNavigatorDelete = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.fJScanDB_DocumentsDataTableBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ReportsTableAdapter = New LantaVia.DBDSTableAdapters.ReportsTableAdapter()
        CType(Me.fJScanDB_DocumentsDataTableDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fJScanDB_DocumentsDataTableBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fJScanDB_DocumentsDataTableBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'label1
        '
        Me.label1.BackColor = System.Drawing.Color.Linen
        Me.label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.label1.Location = New System.Drawing.Point(0, 0)
        Me.label1.Name = "label1"
        Me.label1.Padding = New System.Windows.Forms.Padding(2)
        Me.label1.Size = New System.Drawing.Size(785, 30)
        Me.label1.TabIndex = 6
        Me.label1.Text = "Links"
        '
        'fJScanDB_DocumentsDataTableDataGridView
        '
        Me.fJScanDB_DocumentsDataTableDataGridView.AllowUserToAddRows = False
        Me.fJScanDB_DocumentsDataTableDataGridView.AllowUserToDeleteRows = False
        Me.fJScanDB_DocumentsDataTableDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.Linen
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.Black
        Me.fJScanDB_DocumentsDataTableDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle14
        Me.fJScanDB_DocumentsDataTableDataGridView.AutoGenerateColumns = False
        Me.fJScanDB_DocumentsDataTableDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.fJScanDB_DocumentsDataTableDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.fJScanDB_DocumentsDataTableDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.fJScanDB_DocumentsDataTableDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.fJScanDB_DocumentsDataTableDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.fJScanDB_DocumentsDataTableDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.fJScanDB_DocumentsDataTableDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.ReportNameDataGridViewTextBoxColumn, Me.ReportAddressDataGridViewTextBoxColumn, Me.ReportShowIntervalDataGridViewTextBoxColumn, Me.OrderDataGridViewTextBoxColumn})
        Me.fJScanDB_DocumentsDataTableDataGridView.DataSource = Me.ReportsBindingSource
        Me.fJScanDB_DocumentsDataTableDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fJScanDB_DocumentsDataTableDataGridView.Location = New System.Drawing.Point(0, 95)
        Me.fJScanDB_DocumentsDataTableDataGridView.MultiSelect = False
        Me.fJScanDB_DocumentsDataTableDataGridView.Name = "fJScanDB_DocumentsDataTableDataGridView"
        Me.fJScanDB_DocumentsDataTableDataGridView.RowHeadersVisible = False
        Me.fJScanDB_DocumentsDataTableDataGridView.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.Linen
        Me.fJScanDB_DocumentsDataTableDataGridView.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.fJScanDB_DocumentsDataTableDataGridView.RowTemplate.ReadOnly = True
        Me.fJScanDB_DocumentsDataTableDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.fJScanDB_DocumentsDataTableDataGridView.Size = New System.Drawing.Size(785, 409)
        Me.fJScanDB_DocumentsDataTableDataGridView.TabIndex = 19
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn.Visible = False
        '
        'ReportNameDataGridViewTextBoxColumn
        '
        Me.ReportNameDataGridViewTextBoxColumn.DataPropertyName = "ReportName"
        Me.ReportNameDataGridViewTextBoxColumn.HeaderText = "ReportName"
        Me.ReportNameDataGridViewTextBoxColumn.Name = "ReportNameDataGridViewTextBoxColumn"
        Me.ReportNameDataGridViewTextBoxColumn.Width = 150
        '
        'ReportAddressDataGridViewTextBoxColumn
        '
        Me.ReportAddressDataGridViewTextBoxColumn.DataPropertyName = "ReportAddress"
        Me.ReportAddressDataGridViewTextBoxColumn.HeaderText = "ReportAddress"
        Me.ReportAddressDataGridViewTextBoxColumn.Name = "ReportAddressDataGridViewTextBoxColumn"
        Me.ReportAddressDataGridViewTextBoxColumn.Width = 400
        '
        'ReportShowIntervalDataGridViewTextBoxColumn
        '
        Me.ReportShowIntervalDataGridViewTextBoxColumn.DataPropertyName = "ReportShowInterval"
        Me.ReportShowIntervalDataGridViewTextBoxColumn.HeaderText = "Time"
        Me.ReportShowIntervalDataGridViewTextBoxColumn.Name = "ReportShowIntervalDataGridViewTextBoxColumn"
        '
        'OrderDataGridViewTextBoxColumn
        '
        Me.OrderDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.OrderDataGridViewTextBoxColumn.DataPropertyName = "Order"
        Me.OrderDataGridViewTextBoxColumn.HeaderText = "Order"
        Me.OrderDataGridViewTextBoxColumn.Name = "OrderDataGridViewTextBoxColumn"
        '
        'ReportsBindingSource
        '
        Me.ReportsBindingSource.DataMember = "Reports"
        Me.ReportsBindingSource.DataSource = Me.DBDS
        '
        'DBDS
        '
        Me.DBDS.DataSetName = "DBDS"
        Me.DBDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bindingNavigatorAddNew
        '
        Me.bindingNavigatorAddNew.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bindingNavigatorAddNew.Image = My.Resources.Resources.Actions_edit_add_icon
        Me.bindingNavigatorAddNew.Name = "bindingNavigatorAddNew"
        Me.bindingNavigatorAddNew.RightToLeftAutoMirrorImage = True
        Me.bindingNavigatorAddNew.Size = New System.Drawing.Size(53, 62)
        Me.bindingNavigatorAddNew.Text = "Add new"
        Me.bindingNavigatorAddNew.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(6, 65)
        '
        'bindingNavigatorEdit
        '
        Me.bindingNavigatorEdit.Image = My.Resources.Resources.Apps_text_edit_icon
        Me.bindingNavigatorEdit.Name = "bindingNavigatorEdit"
        Me.bindingNavigatorEdit.RightToLeftAutoMirrorImage = True
        Me.bindingNavigatorEdit.Size = New System.Drawing.Size(52, 62)
        Me.bindingNavigatorEdit.Text = "Edit"
        Me.bindingNavigatorEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'toolStripSeparator3
        '
        Me.toolStripSeparator3.Name = "toolStripSeparator3"
        Me.toolStripSeparator3.Size = New System.Drawing.Size(6, 65)
        '
        'bindingNavigatorDelete
        '
        Me.bindingNavigatorDelete.Image = My.Resources.Resources.Actions_button_cancel_icon
        Me.bindingNavigatorDelete.Name = "bindingNavigatorDelete"
        Me.bindingNavigatorDelete.RightToLeftAutoMirrorImage = True
        Me.bindingNavigatorDelete.Size = New System.Drawing.Size(52, 62)
        Me.bindingNavigatorDelete.Text = "Delete"
        Me.bindingNavigatorDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(6, 65)
        '
        'fJScanDB_DocumentsDataTableBindingNavigator
        '
        Me.fJScanDB_DocumentsDataTableBindingNavigator.AddNewItem = Nothing
        Me.fJScanDB_DocumentsDataTableBindingNavigator.AutoSize = False
        Me.fJScanDB_DocumentsDataTableBindingNavigator.CountItem = Nothing
        Me.fJScanDB_DocumentsDataTableBindingNavigator.DeleteItem = Nothing
        Me.fJScanDB_DocumentsDataTableBindingNavigator.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.fJScanDB_DocumentsDataTableBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.bindingNavigatorAddNew, Me.toolStripSeparator1, Me.bindingNavigatorEdit, Me.toolStripSeparator3, Me.bindingNavigatorDelete, Me.toolStripSeparator2})
        Me.fJScanDB_DocumentsDataTableBindingNavigator.Location = New System.Drawing.Point(0, 30)
        Me.fJScanDB_DocumentsDataTableBindingNavigator.MoveFirstItem = Nothing
        Me.fJScanDB_DocumentsDataTableBindingNavigator.MoveLastItem = Nothing
        Me.fJScanDB_DocumentsDataTableBindingNavigator.MoveNextItem = Nothing
        Me.fJScanDB_DocumentsDataTableBindingNavigator.MovePreviousItem = Nothing
        Me.fJScanDB_DocumentsDataTableBindingNavigator.Name = "fJScanDB_DocumentsDataTableBindingNavigator"
        Me.fJScanDB_DocumentsDataTableBindingNavigator.PositionItem = Nothing
        Me.fJScanDB_DocumentsDataTableBindingNavigator.Size = New System.Drawing.Size(785, 65)
        Me.fJScanDB_DocumentsDataTableBindingNavigator.TabIndex = 18
        Me.fJScanDB_DocumentsDataTableBindingNavigator.Text = "bindingNavigator1"
        '
        'ReportsTableAdapter
        '
        Me.ReportsTableAdapter.ClearBeforeFill = True
        '
        'ManageLinks
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(785, 504)
        Me.Controls.Add(Me.fJScanDB_DocumentsDataTableDataGridView)
        Me.Controls.Add(Me.fJScanDB_DocumentsDataTableBindingNavigator)
        Me.Controls.Add(Me.label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ManageLinks"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Manage Links"
        CType(Me.fJScanDB_DocumentsDataTableDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fJScanDB_DocumentsDataTableBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fJScanDB_DocumentsDataTableBindingNavigator.ResumeLayout(False)
        Me.fJScanDB_DocumentsDataTableBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents fJScanDB_DocumentsDataTableDataGridView As System.Windows.Forms.DataGridView
    Private WithEvents bindingNavigatorAddNew As System.Windows.Forms.ToolStripButton
    Private WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents bindingNavigatorEdit As System.Windows.Forms.ToolStripButton
    Private WithEvents toolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents bindingNavigatorDelete As System.Windows.Forms.ToolStripButton
    Private WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents fJScanDB_DocumentsDataTableBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents DBDS As LantaVia.DBDS
    Friend WithEvents ReportsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReportsTableAdapter As LantaVia.DBDSTableAdapters.ReportsTableAdapter
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportAddressDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportShowIntervalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrderDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class

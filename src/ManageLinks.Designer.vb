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
        Me.ReportsDataGridView = New System.Windows.Forms.DataGridView()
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
        Me.ReportsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ReportsTableAdapter = New LantaVia.DBDSTableAdapters.ReportsTableAdapter()
        CType(Me.ReportsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ReportsBindingNavigator.SuspendLayout()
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
        'ReportsDataGridView
        '
        Me.ReportsDataGridView.AllowUserToAddRows = False
        Me.ReportsDataGridView.AllowUserToDeleteRows = False
        Me.ReportsDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.Linen
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.Black
        Me.ReportsDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle14
        Me.ReportsDataGridView.AutoGenerateColumns = False
        Me.ReportsDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.ReportsDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReportsDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.ReportsDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ReportsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.ReportsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ReportsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.ReportNameDataGridViewTextBoxColumn, Me.ReportAddressDataGridViewTextBoxColumn, Me.ReportShowIntervalDataGridViewTextBoxColumn, Me.OrderDataGridViewTextBoxColumn})
        Me.ReportsDataGridView.DataSource = Me.ReportsBindingSource
        Me.ReportsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportsDataGridView.Location = New System.Drawing.Point(0, 95)
        Me.ReportsDataGridView.MultiSelect = False
        Me.ReportsDataGridView.Name = "ReportsDataGridView"
        Me.ReportsDataGridView.RowHeadersVisible = False
        Me.ReportsDataGridView.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.Linen
        Me.ReportsDataGridView.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.ReportsDataGridView.RowTemplate.ReadOnly = True
        Me.ReportsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ReportsDataGridView.Size = New System.Drawing.Size(785, 409)
        Me.ReportsDataGridView.TabIndex = 19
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
        'ReportsBindingNavigator
        '
        Me.ReportsBindingNavigator.AddNewItem = Nothing
        Me.ReportsBindingNavigator.AutoSize = False
        Me.ReportsBindingNavigator.CountItem = Nothing
        Me.ReportsBindingNavigator.DeleteItem = Nothing
        Me.ReportsBindingNavigator.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.ReportsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.bindingNavigatorAddNew, Me.toolStripSeparator1, Me.bindingNavigatorEdit, Me.toolStripSeparator3, Me.bindingNavigatorDelete, Me.toolStripSeparator2})
        Me.ReportsBindingNavigator.Location = New System.Drawing.Point(0, 30)
        Me.ReportsBindingNavigator.MoveFirstItem = Nothing
        Me.ReportsBindingNavigator.MoveLastItem = Nothing
        Me.ReportsBindingNavigator.MoveNextItem = Nothing
        Me.ReportsBindingNavigator.MovePreviousItem = Nothing
        Me.ReportsBindingNavigator.Name = "ReportsBindingNavigator"
        Me.ReportsBindingNavigator.PositionItem = Nothing
        Me.ReportsBindingNavigator.Size = New System.Drawing.Size(785, 65)
        Me.ReportsBindingNavigator.TabIndex = 18
        Me.ReportsBindingNavigator.Text = "bindingNavigator1"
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
        Me.Controls.Add(Me.ReportsDataGridView)
        Me.Controls.Add(Me.ReportsBindingNavigator)
        Me.Controls.Add(Me.label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ManageLinks"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Manage Links"
        CType(Me.ReportsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ReportsBindingNavigator.ResumeLayout(False)
        Me.ReportsBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents ReportsDataGridView As System.Windows.Forms.DataGridView
    Private WithEvents bindingNavigatorAddNew As System.Windows.Forms.ToolStripButton
    Private WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents bindingNavigatorEdit As System.Windows.Forms.ToolStripButton
    Private WithEvents toolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents bindingNavigatorDelete As System.Windows.Forms.ToolStripButton
    Private WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents ReportsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents DBDS As LantaVia.DBDS
    Friend WithEvents ReportsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReportsTableAdapter As LantaVia.DBDSTableAdapters.ReportsTableAdapter
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportAddressDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportShowIntervalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrderDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class

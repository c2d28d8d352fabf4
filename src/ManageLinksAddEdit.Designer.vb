<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ManageLinksAddEdit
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
        Me.lblMain = New System.Windows.Forms.Label
        Me.ReportsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.bindingNavigatorBack = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.bindingNavigatorAddNewItemSave = New System.Windows.Forms.ToolStripButton
        Me.groupBox1 = New System.Windows.Forms.GroupBox
        Me.tbOrder = New System.Windows.Forms.TextBox
        Me.tbTime = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.label4 = New System.Windows.Forms.Label
        Me.tbLink = New System.Windows.Forms.TextBox
        Me.label3 = New System.Windows.Forms.Label
        Me.tbName = New System.Windows.Forms.TextBox
        Me.label2 = New System.Windows.Forms.Label
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.ReportsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ReportsBindingNavigator.SuspendLayout()
        Me.groupBox1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblMain
        '
        Me.lblMain.BackColor = System.Drawing.Color.Linen
        Me.lblMain.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblMain.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblMain.Location = New System.Drawing.Point(0, 0)
        Me.lblMain.Name = "lblMain"
        Me.lblMain.Padding = New System.Windows.Forms.Padding(2)
        Me.lblMain.Size = New System.Drawing.Size(785, 30)
        Me.lblMain.TabIndex = 7
        Me.lblMain.Text = "Add/Edit Link"
        '
        'ReportsBindingNavigator
        '
        Me.ReportsBindingNavigator.AddNewItem = Nothing
        Me.ReportsBindingNavigator.AutoSize = False
        Me.ReportsBindingNavigator.CountItem = Nothing
        Me.ReportsBindingNavigator.DeleteItem = Nothing
        Me.ReportsBindingNavigator.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.ReportsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.bindingNavigatorBack, Me.toolStripSeparator2, Me.bindingNavigatorAddNewItemSave})
        Me.ReportsBindingNavigator.Location = New System.Drawing.Point(0, 30)
        Me.ReportsBindingNavigator.MoveFirstItem = Nothing
        Me.ReportsBindingNavigator.MoveLastItem = Nothing
        Me.ReportsBindingNavigator.MoveNextItem = Nothing
        Me.ReportsBindingNavigator.MovePreviousItem = Nothing
        Me.ReportsBindingNavigator.Name = "ReportsBindingNavigator"
        Me.ReportsBindingNavigator.PositionItem = Nothing
        Me.ReportsBindingNavigator.Size = New System.Drawing.Size(785, 65)
        Me.ReportsBindingNavigator.TabIndex = 8
        Me.ReportsBindingNavigator.Text = "bindingNavigator1"
        '
        'bindingNavigatorBack
        '
        Me.bindingNavigatorBack.Image = My.Resources.Resources.Actions_undo_icon
        Me.bindingNavigatorBack.Name = "bindingNavigatorBack"
        Me.bindingNavigatorBack.Size = New System.Drawing.Size(52, 62)
        Me.bindingNavigatorBack.Text = "Back"
        Me.bindingNavigatorBack.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(6, 65)
        '
        'bindingNavigatorAddNewItemSave
        '
        Me.bindingNavigatorAddNewItemSave.Image = My.Resources.Resources.Actions_floppy_save_icon1
        Me.bindingNavigatorAddNewItemSave.Name = "bindingNavigatorAddNewItemSave"
        Me.bindingNavigatorAddNewItemSave.Size = New System.Drawing.Size(52, 62)
        Me.bindingNavigatorAddNewItemSave.Text = "Save"
        Me.bindingNavigatorAddNewItemSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'groupBox1
        '
        Me.groupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.groupBox1.Controls.Add(Me.tbOrder)
        Me.groupBox1.Controls.Add(Me.tbTime)
        Me.groupBox1.Controls.Add(Me.Label5)
        Me.groupBox1.Controls.Add(Me.label4)
        Me.groupBox1.Controls.Add(Me.tbLink)
        Me.groupBox1.Controls.Add(Me.label3)
        Me.groupBox1.Controls.Add(Me.tbName)
        Me.groupBox1.Controls.Add(Me.label2)
        Me.groupBox1.Location = New System.Drawing.Point(3, 115)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(770, 192)
        Me.groupBox1.TabIndex = 9
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Link"
        '
        'tbOrder
        '
        Me.tbOrder.Location = New System.Drawing.Point(61, 155)
        Me.tbOrder.Name = "tbOrder"
        Me.tbOrder.Size = New System.Drawing.Size(70, 20)
        Me.tbOrder.TabIndex = 11
        '
        'tbTime
        '
        Me.tbTime.Location = New System.Drawing.Point(61, 115)
        Me.tbTime.Name = "tbTime"
        Me.tbTime.Size = New System.Drawing.Size(70, 20)
        Me.tbTime.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(7, 158)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Order"
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Location = New System.Drawing.Point(7, 118)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(30, 13)
        Me.label4.TabIndex = 4
        Me.label4.Text = "Time"
        '
        'tbLink
        '
        Me.tbLink.Location = New System.Drawing.Point(61, 75)
        Me.tbLink.Name = "tbLink"
        Me.tbLink.Size = New System.Drawing.Size(660, 20)
        Me.tbLink.TabIndex = 3
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Location = New System.Drawing.Point(7, 78)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(27, 13)
        Me.label3.TabIndex = 2
        Me.label3.Text = "Link"
        '
        'tbName
        '
        Me.tbName.Location = New System.Drawing.Point(61, 36)
        Me.tbName.Name = "tbName"
        Me.tbName.Size = New System.Drawing.Size(190, 20)
        Me.tbName.TabIndex = 1
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(7, 37)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(35, 13)
        Me.label2.TabIndex = 0
        Me.label2.Text = "Name"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'ManageLinksAddEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(785, 504)
        Me.Controls.Add(Me.groupBox1)
        Me.Controls.Add(Me.ReportsBindingNavigator)
        Me.Controls.Add(Me.lblMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ManageLinksAddEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ManageLinksAddEdit"
        CType(Me.ReportsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ReportsBindingNavigator.ResumeLayout(False)
        Me.ReportsBindingNavigator.PerformLayout()
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents lblMain As System.Windows.Forms.Label
    Private WithEvents ReportsBindingNavigator As System.Windows.Forms.BindingNavigator
    Private WithEvents bindingNavigatorBack As System.Windows.Forms.ToolStripButton
    Private WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents bindingNavigatorAddNewItemSave As System.Windows.Forms.ToolStripButton
    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents tbLink As System.Windows.Forms.TextBox
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents tbName As System.Windows.Forms.TextBox
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Private WithEvents tbOrder As System.Windows.Forms.TextBox
    Private WithEvents tbTime As System.Windows.Forms.TextBox
End Class

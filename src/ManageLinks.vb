''' <summary>
''' Shows report links in a grid and lets the user add, edit or delete them. Add and Edit open
''' ManageLinksAddEdit modally and requery only when its returnValue is true. Delete removes the
''' current row by ID and always requeries. Each refresh calls the Load handler directly.
''' </summary>
Public Class ManageLinks

    ''' <summary>
    ''' Binds a fresh query result each time, so calling it again is how the grid is refreshed.
    ''' </summary>
    Private Sub ManageLinks_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim srce As New DBDSTableAdapters.ReportsTableAdapter()
        Me.ReportsBindingSource.DataSource = srce.GetAllReportsData()
        ReportsDataGridView.Invalidate()
    End Sub

    Private Sub bindingNavigatorAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bindingNavigatorAddNew.Click
        Dim frm As New ManageLinksAddEdit()
        frm.pageTitle = "Add new Link"
        frm.ShowDialog()
        If frm.returnValue Then
            ManageLinks_Load(Me, Nothing)
        End If
    End Sub

    Private Sub bindingNavigatorEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bindingNavigatorEdit.Click
        ' Position is -1 when there is no current row, such as in an empty grid.
        If ReportsDataGridView.BindingContext(ReportsDataGridView.DataSource).Position = -1 Then
            Exit Sub
        End If


        Dim rowView As DataRowView = CType(ReportsDataGridView.BindingContext(ReportsDataGridView.DataSource).Current, DataRowView)
        Dim row As DBDS.ReportsRow = DirectCast(rowView.Row, DBDS.ReportsRow)
        Dim frm As ManageLinksAddEdit = New ManageLinksAddEdit()
        frm.pageTitle = "Edit Link"
        frm.dataRow = row
        frm.ShowDialog()
        If frm.returnValue Then
            ManageLinks_Load(Me, Nothing)
        End If
    End Sub

    Private Sub bindingNavigatorDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bindingNavigatorDelete.Click

        If ReportsDataGridView.BindingContext(ReportsDataGridView.DataSource).Position = -1 Then
            Exit Sub
        End If

        Dim rowView As DataRowView = CType(ReportsDataGridView.BindingContext(ReportsDataGridView.DataSource).Current, DataRowView)
        Dim row As DBDS.ReportsRow = DirectCast(rowView.Row, DBDS.ReportsRow)
        Dim srce As New DBDSTableAdapters.ReportsTableAdapter()
        ' Deletes by ID through the adapter, so the bound table changes only after the reload
        ' below.
        srce.Delete(row.ID)
        ManageLinks_Load(Me, Nothing)
    End Sub
End Class

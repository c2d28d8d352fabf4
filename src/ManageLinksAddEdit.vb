''' <summary>
''' Form for adding or editing one Reports row. The caller sets pageTitle and, for editing, dataRow
''' before showing it. Load copies an existing row into the four text boxes. Save checks every box,
''' then either builds a new row and inserts it or writes the edits back into the given row through
''' a ReportsTableAdapter. returnValue tells the caller whether a save happened.
''' </summary>
Public Class ManageLinksAddEdit
    Public pageTitle As String
    ''' <summary>
    ''' Nothing means add mode. Otherwise the save changes this same row object, so the caller's
    ''' copy sees the edits.
    ''' </summary>
    Public dataRow As DBDS.ReportsRow
    ''' <summary>
    ''' Set True only after a successful save and False by Back. It keeps its default False if the
    ''' form is closed another way.
    ''' </summary>
    Public returnValue As Boolean
    Private Sub bindingNavigatorBack_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bindingNavigatorBack.Click
        returnValue = False
        Me.Close()
    End Sub

    Private Sub ManageLinksAddEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = pageTitle
        lblMain.Text = pageTitle

        ' In add mode the boxes stay empty.
        If dataRow Is Nothing = False Then
            tbName.Text = dataRow.ReportName
            tbLink.Text = dataRow.ReportAddress
            tbTime.Text = dataRow.ReportShowInterval
            tbOrder.Text = dataRow.Order
        End If
    End Sub

    Private Sub bindingNavigatorAddNewItemSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bindingNavigatorAddNewItemSave.Click
        ' Every field is checked before leaving, so all empty boxes are marked at once. An empty
        ' message clears a mark left over from an earlier attempt.
        Dim ok As Boolean = True
        If String.IsNullOrEmpty(tbName.Text) Then
            ErrorProvider1.SetError(tbName, "name cannot be empty")
            ok = False
        Else
            ErrorProvider1.SetError(tbName, "")
        End If
        If String.IsNullOrEmpty(tbLink.Text) Then
            ErrorProvider1.SetError(tbLink, "Link cannot be empty")
            ok = False
        Else
            ErrorProvider1.SetError(tbLink, "")
        End If

        If String.IsNullOrEmpty(tbTime.Text) Then
            ErrorProvider1.SetError(tbTime, "Time cannot be empty")
            ok = False
        Else
            ErrorProvider1.SetError(tbTime, "")
        End If
        If String.IsNullOrEmpty(tbOrder.Text) Then
            ErrorProvider1.SetError(tbOrder, "Order cannot be empty")
            ok = False
        Else
            ErrorProvider1.SetError(tbOrder, "")
        End If

        If Not ok Then
            Exit Sub
        End If

        Dim adpt As New DBDSTableAdapters.ReportsTableAdapter
        If dataRow Is Nothing Then
            ' Adding the new row to a fresh table marks it as added, so Update inserts it.
            Dim tbl As New DBDS.ReportsDataTable
            dataRow = tbl.NewReportsRow
            dataRow.ReportName = tbName.Text
            dataRow.ReportAddress = tbLink.Text
            dataRow.ReportShowInterval = tbTime.Text
            dataRow.Order = tbOrder.Text
            tbl.Rows.Add(dataRow)
            adpt.Update(tbl)
        Else
            dataRow.ReportName = tbName.Text
            dataRow.ReportAddress = tbLink.Text
            dataRow.ReportShowInterval = tbTime.Text
            dataRow.Order = tbOrder.Text
            ' Only this row's pending changes are written.
            adpt.Update(dataRow)
        End If
        ' ok is always True here because of the earlier exit.
        returnValue = ok
        Me.Close()

    End Sub

    Private Sub tbTime_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTime.TextChanged

    End Sub

    Private Sub tbTime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbTime.KeyPress
        ' Rejects any non-digit, such as "a", but lets "7" through. Control keys like Backspace
        ' still pass so the box stays editable.
        If (e.KeyChar < "0" Or e.KeyChar > "9") And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub tbOrder_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbOrder.TextChanged

    End Sub

    Private Sub tbOrder_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbOrder.KeyPress
        ' Same digit-only filter as tbTime.
        If (e.KeyChar < "0" Or e.KeyChar > "9") And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub
End Class

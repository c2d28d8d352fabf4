<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The Manage Links window and its dialog, driven through their buttons and fields.</summary>
Public Class ManageLinksTests

    ''' <summary>A new LantaVia.sdf beside the program, made from the schema that ships with it.</summary>
    Private Shared Function NewDatabase() As DBDSTableAdapters.ReportsTableAdapter
        ' Every test works on the same LantaVia.sdf beside the program, so each one deletes it and
        ' builds it anew; File.Delete does not throw when the file is missing, as on a first run.
        Dim folder = AppDomain.CurrentDomain.BaseDirectory
        File.Delete(Path.Combine(folder, "LantaVia.sdf"))
        Dim adapter As New DBDSTableAdapters.ReportsTableAdapter
        ' The command comes from the table adapter's own connection, so the schema lands in the
        ' same file that the forms and Stored later read.
        Dim command = adapter.Connection.CreateCommand()
        command.CommandText = File.ReadAllText(Path.Combine(folder, "Reports.sql"))
        adapter.Connection.Open()
        ' Reports.sql is run as a single command, on a connection opened just for it and closed
        ' right after.
        command.ExecuteNonQuery()
        adapter.Connection.Close()
        Return adapter
    End Function

    ''' <summary>Stores a link through the program's table adapter; its time is ten times its order.</summary>
    Private Shared Sub Link(adapter As DBDSTableAdapters.ReportsTableAdapter, name As String, order As Integer)
        adapter.Insert(name, $"http://{name.ToLower()}.example", order * 10, Nothing, Nothing, Nothing, Nothing, Nothing, order)
    End Sub

    ''' <summary>Each stored link as "name address time order", in [Order].</summary>
    Private Shared Function Stored() As String()
        ' A fresh adapter reads the file itself, so this shows what was stored, whatever the
        ' form's grid holds.
        Return (From r In New DBDSTableAdapters.ReportsTableAdapter().GetAllReportsData()
                Select $"{r.ReportName} {r.ReportAddress} {r.ReportShowInterval} {r.Order}").ToArray()
    End Function

    Private Shared Function Listed(form As ManageLinks) As String()
        ' Cells 1 to 4 give the same four fields, in the same order, as Stored, so both can be
        ' compared with one expected array; cell 0 is left out.
        Return (From row As DataGridViewRow In Find(Of DataGridView)(form, "ReportsDataGridView").Rows
                Select $"{row.Cells(1).Value} {row.Cells(2).Value} {row.Cells(3).Value} {row.Cells(4).Value}").ToArray()
    End Function

    Private Shared Function Find(Of T As Control)(form As Form, name As String) As T
        ' Child controls are searched too, so nested fields are found; a name that matches nothing
        ' throws IndexOutOfRangeException.
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>Clicks a button of the form's tool strip, as a user would.</summary>
    Private Shared Sub Click(form As Form, button As String)
        Find(Of ToolStrip)(form, "ReportsBindingNavigator").Items(button).PerformClick()
    End Sub

    ''' <summary>Runs the given steps in the Add/Edit dialog once the next click has shown it.</summary>
    Private Shared Sub InDialog(steps As Action(Of ManageLinksAddEdit))
        ' The tests check the dialog's results as soon as Click returns, so the steps are set up
        ' before the click; a Windows Forms timer ticks on the UI thread, which lets them run
        ' while the dialog is shown.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim dialog = Application.OpenForms.OfType(Of ManageLinksAddEdit)().FirstOrDefault()
                If dialog IsNot Nothing AndAlso dialog.Visible Then
                    ' The timer is disposed before the steps run, so later ticks cannot run them a
                    ' second time while they are still clicking buttons.
                    timer.Dispose()
                    steps(dialog)
                End If
            End Sub
        timer.Start()
    End Sub

    Private Shared Sub Fill(dialog As ManageLinksAddEdit, name As String, link As String, time As String, order As String)
        Find(Of TextBox)(dialog, "tbName").Text = name
        Find(Of TextBox)(dialog, "tbLink").Text = link
        Find(Of TextBox)(dialog, "tbTime").Text = time
        Find(Of TextBox)(dialog, "tbOrder").Text = order
    End Sub

    ''' <summary>
    ''' The reader decides what is taken from each box: its text, or the message that ErrorProvider1
    ''' shows for it.
    ''' </summary>
    Private Shared Function Fields(dialog As ManageLinksAddEdit, read As Func(Of TextBox, String)) As String()
        Return (From name In {"tbName", "tbLink", "tbTime", "tbOrder"} Select read(Find(Of TextBox)(dialog, name))).ToArray()
    End Function

    <Fact>
    Public Sub ListsEveryLinkInOrder()
        Dim adapter = NewDatabase()
        Link(adapter, "Second", 2)
        ' Second is inserted before First, yet the list puts First first, because it follows Order
        ' rather than the insert order.
        Link(adapter, "First", 1)
        Using form As New ManageLinks
            form.Show()
            Assert.Equal({"First http://first.example 10 1", "Second http://second.example 20 2"}, Listed(form))
        End Using
    End Sub

    <Fact>
    Public Sub AddNewStoresTheLinkAndReloadsTheList()
        Dim adapter = NewDatabase()
        Link(adapter, "First", 1)
        Link(adapter, "Third", 3)
        Using form As New ManageLinks
            form.Show()
            ' These are set inside the dialog and checked only after the click that opened it has
            ' returned.
            Dim title As String = Nothing, shown As String() = Nothing
            InDialog(Sub(dialog)
                         title = dialog.Text
                         shown = Fields(dialog, Function(box) box.Text)
                         Fill(dialog, "Second", "http://second.example", "20", "2")
                         Click(dialog, "bindingNavigatorAddNewItemSave")
                     End Sub)
            Click(form, "bindingNavigatorAddNew")
            Assert.Equal("Add new Link", title)
            ' Add opens the dialog with every field empty, even though the list holds rows.
            Assert.Equal({"", "", "", ""}, shown)
            Dim expected = {"First http://first.example 10 1", "Second http://second.example 20 2", "Third http://third.example 30 3"}
            Assert.Equal(expected, Stored())
            Assert.Equal(expected, Listed(form))
        End Using
    End Sub

    <Fact>
    Public Sub EditWritesTheSelectedRowAndReloadsTheList()
        Dim adapter = NewDatabase()
        Link(adapter, "First", 1)
        Link(adapter, "Second", 2)
        Using form As New ManageLinks
            form.Show()
            Dim grid = Find(Of DataGridView)(form, "ReportsDataGridView")
            ' Selecting a cell in row 1 makes Second the current row, which Edit then loads into
            ' the dialog.
            grid.CurrentCell = grid.Rows(1).Cells(1)
            Dim title As String = Nothing, shown As String() = Nothing
            InDialog(Sub(dialog)
                         title = dialog.Text
                         shown = Fields(dialog, Function(box) box.Text)
                         Fill(dialog, "Changed", "http://changed.example", "25", "0")
                         Click(dialog, "bindingNavigatorAddNewItemSave")
                     End Sub)
            Click(form, "bindingNavigatorEdit")
            Assert.Equal("Edit Link", title)
            Assert.Equal({"Second", "http://second.example", "20", "2"}, shown)
            ' Order 0 puts the edited link ahead of First, both in the file and in the reloaded
            ' list.
            Dim expected = {"Changed http://changed.example 25 0", "First http://first.example 10 1"}
            Assert.Equal(expected, Stored())
            Assert.Equal(expected, Listed(form))
        End Using
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectedRowAndReloadsTheList()
        Dim adapter = NewDatabase()
        Link(adapter, "First", 1)
        Link(adapter, "Second", 2)
        Using form As New ManageLinks
            form.Show()
            Dim grid = Find(Of DataGridView)(form, "ReportsDataGridView")
            ' Row 0 is First, the link that Delete should remove.
            grid.CurrentCell = grid.Rows(0).Cells(1)
            Click(form, "bindingNavigatorDelete")
            Assert.Equal({"Second http://second.example 20 2"}, Stored())
            Assert.Equal({"Second http://second.example 20 2"}, Listed(form))
        End Using
    End Sub

    <Fact>
    Public Sub BackStoresNothingAndKeepsTheList()
        Dim adapter = NewDatabase()
        Link(adapter, "First", 1)
        Using form As New ManageLinks
            form.Show()
            ' The table is kept so the test can check afterwards that Back did not rebind the grid
            ' to a newly loaded one.
            Dim source = CType(Find(Of DataGridView)(form, "ReportsDataGridView").DataSource, BindingSource)
            Dim table = source.DataSource
            InDialog(Sub(dialog)
                         Fill(dialog, "Changed", "http://changed.example", "25", "5")
                         Click(dialog, "bindingNavigatorBack")
                     End Sub)
            Click(form, "bindingNavigatorAddNew")
            ' Back closes the dialog, so no Add/Edit window is still open once the click returns.
            Assert.Empty(Application.OpenForms.OfType(Of ManageLinksAddEdit)())
            Assert.Same(table, source.DataSource)
            Assert.Equal({"First http://first.example 10 1"}, Stored())
        End Using
    End Sub

    <Fact>
    Public Sub SaveMarksEveryEmptyFieldAndStoresNothing()
        NewDatabase()
        Using form As New ManageLinks
            form.Show()
            Dim first As String() = Nothing, second As String() = Nothing
            InDialog(Sub(dialog)
                         ' Saving with all four fields empty sets an error on each of them and
                         ' leaves the dialog open.
                         Click(dialog, "bindingNavigatorAddNewItemSave")
                         first = Fields(dialog, AddressOf dialog.ErrorProvider1.GetError)
                         ' Filling only Name and Time and saving again clears their errors and
                         ' keeps the other two, so the dialog must be closed by hand.
                         Fill(dialog, "Name", "", "5", "")
                         Click(dialog, "bindingNavigatorAddNewItemSave")
                         second = Fields(dialog, AddressOf dialog.ErrorProvider1.GetError)
                         dialog.Close()
                     End Sub)
            Click(form, "bindingNavigatorAddNew")
            Assert.Equal({"name cannot be empty", "Link cannot be empty", "Time cannot be empty", "Order cannot be empty"}, first)
            ' The error messages are compared exactly as the dialog sets them, including "name" in
            ' lower case.
            Assert.Equal({"", "Link cannot be empty", "", "Order cannot be empty"}, second)
            Assert.Empty(Stored())
        End Using
    End Sub

    <Fact>
    Public Sub TimeAndOrderTakeOnlyDigitsAndControlKeys()
        Using dialog As New ManageLinksAddEdit
            dialog.Show()
            ' OnKeyPress is protected, so it is called through reflection to raise the box's
            ' KeyPress handlers as a keystroke would; a key counts as refused when a handler sets
            ' Handled.
            Dim onKeyPress = GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            For Each name In {"tbTime", "tbOrder"}
                Dim box = Find(Of TextBox)(dialog, name)
                Dim taken = Function(key As Char)
                                Dim e As New KeyPressEventArgs(key)
                                onKeyPress.Invoke(box, {e})
                                Return Not e.Handled
                            End Function
                ' A digit and backspace (ChrW(8)) get through, while a letter and a space are
                ' refused.
                Assert.Equal({True, False, False, True}, {taken("7"c), taken("a"c), taken(" "c), taken(ChrW(8))})
            Next
        End Using
    End Sub

    <Fact>
    Public Sub EditAndDeleteDoNothingOnAnEmptyList()
        NewDatabase()
        Using form As New ManageLinks
            form.Show()
            ' With no rows to select, Edit opens no dialog and Delete throws nothing and removes
            ' nothing.
            Click(form, "bindingNavigatorEdit")
            Click(form, "bindingNavigatorDelete")
            Assert.Empty(Application.OpenForms.OfType(Of ManageLinksAddEdit)())
            Assert.Empty(Listed(form))
        End Using
    End Sub
End Class

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The Manage Links window and its dialog, driven through their buttons and fields.</summary>
Public Class ManageLinksTests

    ''' <summary>A new LantaVia.sdf beside the program, made from the schema that ships with it.</summary>
    Private Shared Function NewDatabase() As DBDSTableAdapters.ReportsTableAdapter
        Dim folder = AppDomain.CurrentDomain.BaseDirectory
        File.Delete(Path.Combine(folder, "LantaVia.sdf"))
        Dim adapter As New DBDSTableAdapters.ReportsTableAdapter
        Dim command = adapter.Connection.CreateCommand()
        command.CommandText = File.ReadAllText(Path.Combine(folder, "Reports.sql"))
        adapter.Connection.Open()
        command.ExecuteNonQuery()
        adapter.Connection.Close()
        Return adapter
    End Function

    ''' <summary>Each stored link as "name address time order", in [Order].</summary>
    Private Shared Function Stored() As String()
        Return (From r In New DBDSTableAdapters.ReportsTableAdapter().GetAllReportsData()
                Select $"{r.ReportName} {r.ReportAddress} {r.ReportShowInterval} {r.Order}").ToArray()
    End Function

    Private Shared Function Listed(form As ManageLinks) As String()
        Dim grid = CType(form.Controls.Find("fJScanDB_DocumentsDataTableDataGridView", True)(0), DataGridView)
        Return (From row As DataGridViewRow In grid.Rows
                Select $"{row.Cells(1).Value} {row.Cells(2).Value} {row.Cells(3).Value} {row.Cells(4).Value}").ToArray()
    End Function

    <Fact>
    Public Sub ListsEveryLinkInOrder()
        Dim adapter = NewDatabase()
        adapter.Insert("Second", "http://b.example", 20, Nothing, Nothing, Nothing, Nothing, Nothing, 2)
        adapter.Insert("First", "http://a.example", 10, Nothing, Nothing, Nothing, Nothing, Nothing, 1)
        Using form As New ManageLinks
            form.Show()
            Assert.Equal({"First http://a.example 10 1", "Second http://b.example 20 2"}, Listed(form))
        End Using
    End Sub
End Class

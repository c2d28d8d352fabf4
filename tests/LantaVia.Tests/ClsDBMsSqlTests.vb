''' <summary>ClsDBMsSql against the SQL Server stand-in, which these tests start on this machine.</summary>
Public Class ClsDBMsSqlTests

    Private Shared ReadOnly Folder As String = StartServer()

    Private Shared Function StartServer() As String
        ' A random folder under the temp path starts each run with no catalog files, so
        ' ElecEngDB.db cannot be left over from an earlier run when TestDB is first expected to
        ' fail.
        Dim databases = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(databases)
        SqlServer.Start(1433, databases)
        Return databases
    End Function

    ''' <summary>A connection, as DBOpen makes it, to a new catalog of the stand-in.</summary>
    Private Shared Function Opened(Optional catalog As String = Nothing) As ClsDBMsSql
        Dim db As New ClsDBMsSql
        db.DBOpen($"Data Source=localhost,1433;Initial Catalog={If(catalog, "T" & Guid.NewGuid().ToString("N"))};User ID=test;Password=test;Pooling=false")
        Return db
    End Function

    Private Shared Function WithNumbers() As ClsDBMsSql
        Dim db = Opened()
        db.ExecuteCmd("create table [Numbers] ([N] int, [Name] nvarchar(20)); insert into [Numbers] values (1, 'one'), (2, 'two'), (3, 'three')")
        Return db
    End Function

    <Fact>
    Public Sub ExecuteCmdCreatesAndFillsATableThatGetSingleColReads()
        Dim db = WithNumbers()
        Assert.Equal("1 2 3", db.GetSingleCol("select N from dbo.Numbers order by N"))
        Assert.Equal("", db.GetSingleCol("select N from Numbers where N > 3"))
        db.DBClose()
    End Sub

    <Fact>
    Public Sub GetSingleResGivesTheFirstRowNaForNoRowAndErrorForAFailingStatement()
        Dim db = WithNumbers()
        Assert.Equal("2 two", db.GetSingleRes("select N, Name from Numbers where N = 2"))
        Assert.Equal("NA", db.GetSingleRes("select N, Name from Numbers where N = 4"))
        Assert.Equal("ERROR", db.GetSingleRes("select N from Missing"))
        db.DBClose()
    End Sub

    <Fact>
    Public Sub GetSingleRowLetsAnErrorReachTheCaller()
        Dim db = WithNumbers()
        Assert.Equal("3 three", db.GetSingleRow("select N, Name from Numbers where N = 3"))
        Assert.Throws(Of SqlClient.SqlException)(Function() db.GetSingleRow("select N from Missing"))
    End Sub

    <Fact>
    Public Sub GetTableGivesTabsAfterEachFieldAndCrLfAfterEachRow()
        Dim db = WithNumbers()
        ' A tab follows every field, the last one included, before the CrLf that ends each row.
        Assert.Equal("1" & vbTab & "one" & vbTab & vbCrLf & "2" & vbTab & "two" & vbTab & vbCrLf,
                     db.GetTable("select N, Name from Numbers where N < 3 order by N"))
        db.DBClose()
    End Sub

    <Fact>
    Public Sub LoadSql2DataGridViewFillsTheGridWithTheTasksEachTimeItLoads()
        Dim db = Opened()
        db.ExecuteCmd("create table FYMon_Tasks (TaskName nvarchar(50), Interval int); insert into FYMon_Tasks values ('Scan', 5), ('Backup', 60)")
        ' Without AllowUserToAddRows = False, the grid would add a blank new row, and the row list
        ' compared below would not match.
        Dim grid As New DataGridView With {.AllowUserToAddRows = False}
        Assert.True(db._Not_Active_Yet_LoadSql2DataGridView(grid))
        ' Loading twice appends the rows a second time rather than replacing them, so the grid
        ' ends with four rows, Backup first in each pair.
        Assert.True(db._Not_Active_Yet_LoadSql2DataGridView(grid))
        Assert.Equal({"Task", "Interval"}, From column As DataGridViewColumn In grid.Columns Select column.HeaderText)
        Assert.Equal({"Backup 60", "Scan 5", "Backup 60", "Scan 5"},
                     From row As DataGridViewRow In grid.Rows Select $"{row.Cells(0).Value} {row.Cells(1).Value}")
        db.ExecuteCmd("drop table FYMon_Tasks")
        ' Once the table is dropped, the load fails and reports False.
        Assert.False(db._Not_Active_Yet_LoadSql2DataGridView(grid))
    End Sub

    <Fact>
    Public Sub TestDBPassesOnlyWhereElecEngDBHoldsResFileEncode()
        ' A fresh catalog file for ElecEngDB is empty, so the check on ResFileEncode fails and its
        ' SqlException reaches the test.
        Assert.Throws(Of SqlClient.SqlException)(Sub() Call New ClsDBMsSql().TestDB())
        ' This writes ElecEngDB.db in the shared folder, so the next TestDB finds the table and
        ' its row and returns without throwing.
        Opened("ElecEngDB").ExecuteCmd("create table ResFileEncode (encode nvarchar(50)); insert into ResFileEncode values ('AgilityIntegration')")
        Call New ClsDBMsSql().TestDB()
    End Sub
End Class

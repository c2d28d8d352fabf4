''' <summary>
''' Runs SQL text over one SQL Server connection and one command object that every method shares,
''' and returns results flattened into strings. DBOpen must run first, since it attaches the command
''' to the opened connection. Each reader method closes its data reader, because the shared
''' connection holds only one open reader at a time and the next call would otherwise fail.
''' </summary>
Public Class ClsDBMsSql
    Dim Con As New SqlClient.SqlConnection
    Dim Cmd As New SqlClient.SqlCommand

    ''' <summary>
    ''' The connection string can only be set while the connection is closed, so calling this again
    ''' without DBClose fails.
    ''' </summary>
    Public Sub DBOpen(ByVal ConStr As String)
        Con.ConnectionString = ConStr
        Con.Open()
        Cmd.Connection = Con
    End Sub

    Public Sub DBClose()
        Con.Close()
    End Sub

    ''' <summary>
    ''' The affected-row count is discarded, and errors reach the caller.
    ''' </summary>
    Public Sub ExecuteCmd(ByVal SQL As String)
        Cmd.CommandText = SQL
        Cmd.ExecuteNonQuery()
    End Sub


    ''' <summary>
    ''' Returns the first row's fields joined by spaces. A failure to run the query returns "ERROR"
    ''' instead of throwing.
    ''' </summary>
    Public Function GetSingleRes(ByVal SQL As String) As String
        Dim SingleRes As String = ""
        Dim rd As SqlClient.SqlDataReader = Nothing
        Try
            Cmd.CommandText = SQL
            rd = Cmd.ExecuteReader()
            rd.Read()
            For i = 0 To rd.FieldCount - 1
                Try
                    SingleRes &= rd(i) & " "
                Catch
                    ' A failing field replaces all text so far with "NA", and later fields still
                    ' append. With no rows every field read fails, so two columns give "NA".
                    SingleRes = "NA"
                End Try
            Next
            SingleRes = Trim(SingleRes)
            GetSingleRes = SingleRes
            rd.Close()
        Catch
            If rd IsNot Nothing Then rd.Close()
            GetSingleRes = "ERROR"
        End Try
    End Function

    ''' <summary>
    ''' Joins fields the same way as GetSingleRes, but query and read errors reach the caller
    ''' instead of becoming "ERROR".
    ''' </summary>
    Public Function GetSingleRow(ByVal SQL As String) As String
        Dim SingleRes As String = ""
        Dim rd As SqlClient.SqlDataReader = Nothing
        Cmd.CommandText = SQL
        rd = Cmd.ExecuteReader()
        Try
            rd.Read()
        Catch
            ' Closing before rethrowing frees the shared connection for the next command.
            rd.Close()
            Throw
        End Try
        For i = 0 To rd.FieldCount - 1
            Try
                SingleRes &= rd(i) & " "
            Catch
                SingleRes = "NA"
            End Try
        Next
        SingleRes = Trim(SingleRes)
        GetSingleRow = SingleRes
        rd.Close()
    End Function

    Public Function GetSingleCol(ByVal SQL As String) As String
        Dim SingleRes As String = ""
        Dim rd As SqlClient.SqlDataReader = Nothing

        Cmd.CommandText = SQL
        rd = Cmd.ExecuteReader()
        Try
            ' Reads to the last row; a read error closes the reader and reaches the caller.
            ' Values 1, 2, 3 give "1 2 3"; no rows give "".
            While rd.Read()
                SingleRes &= rd(0) & " "
            End While

        Finally
            rd.Close()
        End Try
        SingleRes = Trim(SingleRes)
        GetSingleCol = SingleRes
    End Function

    ''' <summary>
    ''' Unlike the other readers, the result is not trimmed, so the trailing tab and CRLF stay.
    ''' </summary>
    Public Function GetTable(ByVal SQL As String) As String
        Dim SingleRes As String = ""
        Dim rd As SqlClient.SqlDataReader = Nothing

        Cmd.CommandText = SQL
        rd = Cmd.ExecuteReader()
        Try
            ' Reads to the last row; a read or conversion error closes the reader and reaches the
            ' caller. Rows (1,a),(2,b) give "1<tab>a<tab><CRLF>2<tab>b<tab><CRLF>".
            While rd.Read()
                For i = 0 To rd.FieldCount - 1
                    SingleRes &= rd(i) & vbTab
                Next
                SingleRes &= vbCrLf
            End While

        Finally
            rd.Close()
        End Try
        GetTable = SingleRes
    End Function


    ''' <summary>
    ''' Grid columns take the result column names, and each result row adds one grid row. Any
    ''' failure, including a call before DBOpen, returns False.
    ''' </summary>
    Public Function _Not_Active_Yet_LoadSql2DataGridView(ByRef DataGridView As DataGridView) As Boolean
        Dim rd As SqlClient.SqlDataReader = Nothing
        Try
            Cmd.CommandText = "select TaskName as [Task],Interval from dbo.FYMon_Tasks order by TaskName"
            rd = Cmd.ExecuteReader()
            DataGridView.ColumnCount = rd.FieldCount
            For i = 0 To DataGridView.ColumnCount - 1
                DataGridView.Columns(i).HeaderText = rd.GetName(i)
            Next
            Dim row As Integer
            Dim RowCaption As String
            Try
                While rd.Read()
                    RowCaption = rd(0)
                    row = DataGridView.Rows.Add()
                    For i = 0 To DataGridView.ColumnCount - 1
                        DataGridView(i, row).Value = rd(i)
                    Next
                End While

            Finally
                rd.Close()
            End Try
            Return True
        Catch
            Return False
        End Try

    End Function

    Public Sub TestDB()
        ' The local Con and Cmd hide the shared fields, so this opens and closes its own
        ' connection and leaves the class state untouched.
        Dim Con As New SqlClient.SqlConnection
        Dim Cmd As New SqlClient.SqlCommand
        Con.ConnectionString = "Data Source=db.example\sqlexpress;Initial Catalog=ElecEngDB;User ID=<USER_ID>;Password=<PASSWORD>"
        Cmd.Connection = Con
        Cmd.CommandText = "Select * from ResFileEncode where encode='AgilityIntegration'"
        Con.Open()
        Try
            Cmd.ExecuteNonQuery()
        Finally
            Con.Close()
        End Try
    End Sub

End Class

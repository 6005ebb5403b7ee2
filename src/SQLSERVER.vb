''' <summary>
''' The program's access to SQL Server: every statement runs on a new connection to ConnStr.
''' </summary>
Public Class SQLSERVER
    Private Function Connect() As SqlConnection
        Dim conn As New SqlConnection(ConnStr)
        conn.Open()
        Return conn
    End Function

    Public Function GetDataSet(ByVal query As String) As DataSet
        Dim ds As New DataSet
        Using da As New SqlDataAdapter(query, ConnStr)
            da.Fill(ds)
        End Using
        Return ds
    End Function

    ''' <summary>
    ''' The field's value in the first row that matches the where-clause, or Nothing when no row does.
    ''' </summary>
    Public Function _lookup(ByVal field As String, ByVal table As String, ByVal where As String) As Object
        Using conn As SqlConnection = Connect(), cmd As New SqlCommand("SELECT " & field & " FROM " & table & " WHERE " & where, conn)
            Dim value As Object = cmd.ExecuteScalar()
            If IsDBNull(value) Then Return Nothing
            Return value
        End Using
    End Function

    ''' <summary>
    ''' One more than the highest number among the column's IDs ("VND3" gives 4); 1 on an empty table.
    ''' </summary>
    Public Function getMaxID(ByVal table As String, ByVal field As String) As Long
        Dim maxID As Long = 0
        Using conn As SqlConnection = Connect(), cmd As New SqlCommand("SELECT " & field & " FROM " & table, conn), dr As SqlDataReader = cmd.ExecuteReader()
            While dr.Read()
                Dim number As String = Text.RegularExpressions.Regex.Match(dr(0).ToString(), "\d+").Value
                If number <> "" AndAlso CLng(number) > maxID Then maxID = CLng(number)
            End While
        End Using
        Return maxID + 1
    End Function

    Public Function insertData(ByVal fields() As String, ByVal values() As String, ByVal table As String) As Boolean
        Dim names As New List(Of String)
        For i As Integer = 0 To fields.Length - 1
            names.Add("@p" & i)
        Next
        Return Execute("INSERT INTO [" & table & "] ([" & String.Join("], [", fields) & "]) VALUES (" & String.Join(", ", names) & ")", values)
    End Function

    Public Function updateData(ByVal fields() As String, ByVal values() As String, ByVal table As String, ByVal where As String) As Boolean
        Dim sets As New List(Of String)
        For i As Integer = 0 To fields.Length - 1
            sets.Add("[" & fields(i) & "] = @p" & i)
        Next
        Return Execute("UPDATE [" & table & "] SET " & String.Join(", ", sets) & " WHERE " & where, values)
    End Function

    ''' <summary>
    ''' Deletes the rows that match the where-clause; any values go in as parameters @p0, @p1...
    ''' </summary>
    Public Function deleteData(ByVal table As String, ByVal where As String, ByVal ParamArray values() As String) As Boolean
        Return Execute("DELETE FROM [" & table & "] WHERE " & where, values)
    End Function

    ''' <summary>
    ''' A reader over the query's rows; any values go in as parameters @p0, @p1...
    ''' </summary>
    Public Function selectData(ByVal sql As String, ByVal ParamArray values() As String) As SqlDataReader
        Dim cmd As New SqlCommand(sql, Connect())
        AddValues(cmd, values)
        Return cmd.ExecuteReader(CommandBehavior.CloseConnection)
    End Function

    ''' <summary>
    ''' Runs the statement with the values as parameters @p0, @p1...; True when it ran, False when it failed.
    ''' </summary>
    Private Function Execute(ByVal sql As String, ByVal values() As String) As Boolean
        Try
            Using conn As SqlConnection = Connect(), cmd As New SqlCommand(sql, conn)
                AddValues(cmd, values)
                cmd.ExecuteNonQuery()
            End Using
            Return True
        Catch ex As SqlException
            Return False
        End Try
    End Function

    Private Sub AddValues(ByVal cmd As SqlCommand, ByVal values() As String)
        For i As Integer = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, If(values(i) Is Nothing, CObj(DBNull.Value), values(i)))
        Next
    End Sub
End Class

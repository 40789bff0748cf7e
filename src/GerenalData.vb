''' <summary>
''' Builds a SQL Server connection string from the main form's fields and runs statements through
''' ADO.NET helpers that prefix each one with "set dateformat dmy". GDRow delegates to GDTable,
''' which opens and closes a connection the caller supplies, while GetSqlBuild and
''' GetDataSetFromAdapter open and dispose their own from a connection string. Errors are shown in a
''' message box instead of being thrown, so callers receive False, an empty table or Nothing.
''' </summary>
Module GerenalData
    Function connString() As String
        ' The form fields are read on every call, so editing the server or database on the form
        ' changes the target of the next query.
        connString = "Server=" & mainform.txtSqlServer.Text & ";" & _
                     "Database=" & mainform.cmbDatabase.Text & ";" & _
                     "User Id=" & mainform.txtSqlUser.Text & ";" & _
                     "Password=" & mainform.txtSqlPassword.Text & ";"
    End Function


    Function GDRow(sqlCumle As String, connection As SqlClient.SqlConnection, ParamArray parametreler() As SqlClient.SqlParameter) As DataRow
        Dim DT As DataTable = GDTable(sqlCumle, connection, parametreler)
        ' A table left empty by a failed query in GDTable also yields Nothing here.
        If DT.Rows.Count = 0 Then Return Nothing
        Return DT.Rows(0)
    End Function
    Function GetSqlBuild(connectionString As String, queryString As String, ParamArray parametreler() As SqlClient.SqlParameter) As Boolean      'sadece sql komutu çalıştırılması için
        Using connection As New SqlClient.SqlConnection(connectionString)
            ' Set dateformat dmy makes date literals read as day-month-year. On error the message
            ' is shown and False is returned.
            Dim comm As New SqlClient.SqlCommand("set dateformat dmy " & queryString, connection)
            comm.Parameters.AddRange(parametreler)
            Try
                If connection.State = ConnectionState.Closed Then connection.Open()
                ' An UPDATE that matches no rows reports a count of zero and so gives False.
                Return (comm.ExecuteNonQuery <> 0)
            Catch ex As Exception
                MsgBox(ex.Message & " (" & queryString & ")")
            End Try
        End Using
    End Function
    Function GDTable(sqlCumle As String, connection As SqlClient.SqlConnection, ParamArray parametreler() As SqlClient.SqlParameter) As DataTable
        Dim SqlAdapter As New SqlClient.SqlDataAdapter("set dateformat dmy " & sqlCumle, connection)
        SqlAdapter.SelectCommand.Parameters.AddRange(parametreler)
        Dim DT As New DataTable
        Try
            ' The connection must be closed on entry, because Open on an already open connection
            ' throws and is caught. It is closed again below whether or not Fill succeeded.
            connection.Open()
            SqlAdapter.Fill(DT)
        Catch ex As Exception
            MsgBox(ex.Message & " (" & sqlCumle & ")")
        End Try
        SqlAdapter.Dispose()
        connection.Close()

        Return DT
    End Function

    Function GetDataSetFromAdapter(dataSet As DataSet, connectionString As String, queryString As String, ParamArray parametreler() As SqlClient.SqlParameter) As DataSet
        Using connection As New SqlClient.SqlConnection(connectionString)
            Dim adapter As New SqlClient.SqlDataAdapter("set dateformat dmy " & queryString, connection)
            adapter.SelectCommand.Parameters.AddRange(parametreler)
            Try
                connection.Open()
                ' Fill adds tables to the caller's DataSet, and that same object is returned even
                ' after an error.
                adapter.Fill(dataSet)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End Using
        Return dataSet
    End Function


End Module

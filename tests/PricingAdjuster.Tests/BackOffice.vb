''' <summary>
''' What the tests share: the back-office stand-in, the program's log and reads of its database.
''' </summary>
Module BackOffice

    ''' <summary>
    ''' Starts a stand-in with a fresh database on a free port, which it writes into the registry,
    ''' and removes the logs of earlier tests.
    ''' </summary>
    Function Start() As BackOfficeServer
        For Each log As String In IO.Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory, "PriceAdj_Update*.Log")
            IO.File.Delete(log)
        Next
        Return New BackOfficeServer(0)
    End Function

    ''' <summary>
    ''' All that the program has logged since Start, as MONO_IOMAP=all lays it beside the program.
    ''' </summary>
    Function LogText() As String
        Return String.Concat(IO.Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory, "PriceAdj_Update*.Log").Select(AddressOf IO.File.ReadAllText))
    End Function

    ''' <summary>
    ''' The first value of a statement run on the stand-in; values() are @p0, @p1, ...
    ''' </summary>
    Function Query(ByVal server As BackOfficeServer, ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using connection As New System.Data.SqlClient.SqlConnection("Data Source=127.0.0.1," & server.Port & ";Initial Catalog=CBO;User ID=cbo;Password=cbo")
            connection.Open()
            Dim command As New System.Data.SqlClient.SqlCommand(sql, connection)
            For i As Integer = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Return command.ExecuteScalar()
        End Using
    End Function

End Module

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Sets and reads the Clientes table of the test database directly, apart from the program's adapter.
''' </summary>
Friend Module Database

    Friend Function ConnectionString() As String
        Dim section = CType(ConfigurationManager.GetSection("applicationSettings/DALWindowsNet.My.MySettings"), ClientSettingsSection)
        Return section.Settings.Get("CadastroConnectionString").Value.ValueXml.InnerText
    End Function

    ''' <summary>Empties Clientes, restarts its numbering and adds the clients given as (Nome, Endereco, Renda).</summary>
    Friend Sub Reset(ParamArray clients As Object()())
        Execute("TRUNCATE Clientes RESTART IDENTITY")
        For Each client In clients
            Execute("INSERT INTO Clientes (Nome, Endereco, Renda) VALUES (@Nome, @Endereco, @Renda)", client)
        Next
    End Sub

    Friend Sub Execute(sql As String, Optional values() As Object = Nothing)
        Using connection As New NpgsqlConnection(ConnectionString()), command As New NpgsqlCommand(sql, connection)
            Dim names() As String = {"@Nome", "@Endereco", "@Renda"}
            For i = 0 To If(values Is Nothing, -1, values.Length - 1)
                command.Parameters.AddWithValue(names(i), If(values(i), DBNull.Value))
            Next
            connection.Open()
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Every row of Clientes by Codigo, as "Codigo|Nome|Endereco|Renda" with nulls left empty.</summary>
    Friend Function Rows() As String()
        Dim result As New List(Of String)
        Using connection As New NpgsqlConnection(ConnectionString()), command As New NpgsqlCommand("SELECT Codigo, Nome, Endereco, Renda FROM Clientes ORDER BY Codigo", connection)
            connection.Open()
            Using reader = command.ExecuteReader()
                While reader.Read()
                    result.Add(String.Join("|", reader(0), reader(1), reader(2), reader(3)))
                End While
            End Using
        End Using
        Return result.ToArray()
    End Function
End Module

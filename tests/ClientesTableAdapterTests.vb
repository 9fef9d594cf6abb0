''' <summary>
''' Tests the Clientes adapter against the real test database, which the constructor resets to three
''' clients: Ana as 1, Bruno as 2, and Carla as 3 with null Endereco and Renda. xUnit builds a new
''' instance for each test, so every test starts from those rows, and new codes start at 4 because
''' the reset restarts the numbering. Reads go through Fill and the Get methods. Writes go through
''' Update of a table or through the direct Insert, Update and Delete. Results are checked with
''' Database.Rows, which reads the table without the adapter.
''' </summary>
Public Class ClientesTableAdapterTests

    Public Sub New()
        Database.Reset({"Ana", "Rua A, 1", 1500D}, {"Bruno", "Rua B, 2", 2300D}, {"Carla", Nothing, Nothing})
    End Sub

    <Fact>
    Public Sub Read_fills_and_gets_every_client_or_one_by_codigo()
        Dim adapter As New ClientesTableAdapter()
        Dim table As New Cadastro.ClientesDataTable()

        Assert.Equal(3, adapter.Fill(table))
        Assert.Equal({"Ana", "Bruno", "Carla"}, table.Cast(Of Cadastro.ClientesRow)().Select(Function(row) row.Nome))
        Dim clientes = adapter.GetClientes()
        Assert.Equal(3, clientes.Count)
        Assert.Equal(2300D, clientes.FindByCodigo(2).Renda)
        Assert.True(clientes.FindByCodigo(3).IsEnderecoNull())
        Dim bruno = adapter.GetClientesByCodigo(2)
        Assert.Equal("Bruno", Assert.Single(bruno).Nome)
        ' No client has code 99, so the result is an empty table, not an error.
        Assert.Empty(adapter.GetClientesByCodigo(99))
    End Sub

    <Fact>
    Public Sub Fill_drops_rows_gone_from_the_database_only_with_ClearBeforeFill()
        Dim adapter As New ClientesTableAdapter()
        Dim table As New Cadastro.ClientesDataTable()
        adapter.Fill(table)
        adapter.Fill(table)
        Assert.Equal(3, table.Count)

        Database.Execute("DELETE FROM Clientes WHERE Codigo = 2")
        adapter.Fill(table)
        ' ClearBeforeFill is true by default, so the refill empties the table first and row 2
        ' disappears.
        Assert.Equal({1, 3}, table.Cast(Of Cadastro.ClientesRow)().Select(Function(row) row.Codigo))

        Database.Execute("DELETE FROM Clientes WHERE Codigo = 3")
        adapter.ClearBeforeFill = False
        adapter.Fill(table)
        ' Without clearing, Fill only adds or refreshes rows, so row 3 stays although the database
        ' no longer has it.
        Assert.Equal({1, 3}, table.Cast(Of Cadastro.ClientesRow)().Select(Function(row) row.Codigo))
    End Sub

    <Fact>
    Public Sub Update_of_a_table_sends_its_added_changed_and_deleted_rows()
        Dim adapter As New ClientesTableAdapter()
        Dim clientes = adapter.GetClientes()
        clientes.FindByCodigo(1).Renda += 10
        clientes.FindByCodigo(2).Delete()
        Dim davi = clientes.AddClientesRow("Davi", "Rua D, 4", 900D)

        ' Three changes, one each: modified, deleted and added.
        Assert.Equal(3, adapter.Update(clientes))

        Assert.Equal({"1|Ana|Rua A, 1|1510", "3|Carla||", "4|Davi|Rua D, 4|900"}, Database.Rows())
        ' The generated code 4 reaches the row through the insert's RETURNING clause.
        Assert.Equal(4, davi.Codigo)
        Assert.Null(clientes.GetChanges())
    End Sub

    <Fact>
    Public Sub Insert_Update_and_Delete_write_directly_matching_nulls_to_nulls()
        Dim adapter As New ClientesTableAdapter()

        Assert.Equal(1, adapter.Insert("Davi", Nothing, 900D))
        ' Carla's stored Endereco and Renda are null, so the Nothing originals match them through
        ' IS NOT DISTINCT FROM.
        Assert.Equal(1, adapter.Update("Carla S", "Rua C, 3", 100D, 3, "Carla", Nothing, Nothing, 3))
        Assert.Equal(1, adapter.Delete(1, "Ana", "Rua A, 1", 1500D))

        Assert.Equal({"2|Bruno|Rua B, 2|2300", "3|Carla S|Rua C, 3|100", "4|Davi||900"}, Database.Rows())
    End Sub

    <Fact>
    Public Sub Update_and_Delete_with_stale_original_values_change_nothing()
        Dim adapter As New ClientesTableAdapter()
        Dim before = Database.Rows()

        Assert.Equal(0, adapter.Update("Ana", "Rua Nova", 1500D, 1, "Ana Maria", "Rua A, 1", 1500D, 1))
        ' An empty string is distinct from Carla's null Endereco, so no row matches.
        Assert.Equal(0, adapter.Update("Carla", "Rua C", 1D, 3, "Carla", "", Nothing, 3))
        Assert.Equal(0, adapter.Delete(2, "Bruno", "Rua B, 2", 2400D))
        ' 0 is distinct from Carla's null Renda, so nothing is deleted.
        Assert.Equal(0, adapter.Delete(3, "Carla", Nothing, 0D))

        Assert.Equal(before, Database.Rows())
    End Sub

    <Fact>
    Public Sub Update_of_a_table_fails_on_a_row_changed_in_the_database_since_it_was_read()
        Dim adapter As New ClientesTableAdapter()
        Dim clientes = adapter.GetClientes()
        Database.Execute("UPDATE Clientes SET Renda = 1600 WHERE Codigo = 1")
        clientes.FindByCodigo(1).Nome = "Ana Maria"

        ' The update still carries Renda 1500 as the original value, matches no row and throws.
        Assert.Throws(Of DBConcurrencyException)(Function() adapter.Update(clientes))

        Assert.Equal("1|Ana|Rua A, 1|1600", Database.Rows()(0))
    End Sub

    <Fact>
    Public Sub incluirCliente_adds_a_client()
        Dim adapter As New ClientesTableAdapter()

        Assert.Equal(1, adapter.incluirCliente("Davi", "Rua D, 4", 900.5D))

        ' The Numeric parameter keeps the fraction, so the row is stored as 900.5.
        Assert.Equal("4|Davi|Rua D, 4|900.5", Database.Rows()(3))
    End Sub
End Class

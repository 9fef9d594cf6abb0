''' <summary>
''' Checks the typed datasets in memory, without a database. New rows get distinct generated keys.
''' Codigo is read-only. A duplicate key is refused. AlunoNome cannot be null. Rows are found by
''' their key. Writing XML with its schema and reading it back into a fresh dataset keeps values and
''' nulls.
''' </summary>
Public Class DataSetTests

    <Fact>
    Public Sub Cadastro_numbers_Clientes_finds_them_by_Codigo_and_round_trips_as_XML()
        Dim cadastro As New Cadastro()
        Dim ana = cadastro.Clientes.AddClientesRow("Ana", "Rua A, 1", 1500D)
        Dim bruno = cadastro.Clientes.AddClientesRow("Bruno", "Rua B, 2", 2300D)
        Assert.NotEqual(ana.Codigo, bruno.Codigo)
        Assert.Throws(Of ReadOnlyException)(Sub() ana.Codigo = 7)
        ' Reusing Ana's key breaks the table's unique key on Codigo.
        Assert.Throws(Of ConstraintException)(Sub() cadastro.Clientes.Rows.Add(ana.Codigo, "Carla", Nothing, Nothing))
        Assert.Same(bruno, cadastro.Clientes.FindByCodigo(bruno.Codigo))

        Dim xml As New StringWriter()
        ' WriteSchema stores the table structure with the data, so the copy rebuilds the same keys
        ' and columns.
        cadastro.WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim copy As New Cadastro()
        copy.ReadXml(New StringReader(xml.ToString()))
        Assert.Equal("Bruno", copy.Clientes.FindByCodigo(bruno.Codigo).Nome)
        Assert.Equal(1500D, copy.Clientes.FindByCodigo(ana.Codigo).Renda)
    End Sub

    <Fact>
    Public Sub Alunos_numbers_Alunos_requires_AlunoNome_finds_by_AlunoID_and_round_trips_as_XML()
        Dim alunos As New Alunos()
        Dim ana = alunos._Alunos.AddAlunosRow("Ana", "Rua A, 1", "ana@escola.br")
        Dim bruno = alunos._Alunos.AddAlunosRow("Bruno", Nothing, Nothing)
        Assert.NotEqual(ana.AlunoID, bruno.AlunoID)
        Assert.Throws(Of ConstraintException)(Sub() alunos._Alunos.Rows.Add(ana.AlunoID, "Carla", Nothing, Nothing))
        ' Nothing for AlunoNome is rejected when the row is added.
        Assert.Throws(Of NoNullAllowedException)(Sub() alunos._Alunos.AddAlunosRow(Nothing, "Rua C", Nothing))
        Assert.Same(bruno, alunos._Alunos.FindByAlunoID(bruno.AlunoID))

        Dim xml As New StringWriter()
        alunos.WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim copy As New Alunos()
        copy.ReadXml(New StringReader(xml.ToString()))
        Assert.Equal("ana@escola.br", copy._Alunos.FindByAlunoID(ana.AlunoID).AlunoEmail)
        Assert.True(copy._Alunos.FindByAlunoID(bruno.AlunoID).IsAlunoEnderecoNull())
    End Sub
End Class

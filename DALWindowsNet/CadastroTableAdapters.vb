Namespace CadastroTableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data of Cadastro.Clientes.
    '''The database is PostgreSQL, through Npgsql; Cadastro.sql creates it.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class ClientesTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Built on first use of Adapter. Holds the insert, update and delete commands, plus
        ''' whichever select command was last set, all reused by the Fill, Get, Update and direct
        ''' write methods.
        ''' </summary>
        Private _adapter As NpgsqlDataAdapter

        ''' <summary>
        ''' One connection shared by every command this instance creates, all using
        ''' CadastroConnectionString.
        ''' </summary>
        Private _connection As NpgsqlConnection

        ''' <summary>
        ''' Two queries: index 0 reads every client, and index 1 reads the client whose Codigo
        ''' matches its single parameter.
        ''' </summary>
        Private _commandCollection() As NpgsqlCommand

        ''' <summary>
        ''' When true, Fill empties the given table first, so rows deleted in the database vanish
        ''' from it. When false, Fill only adds or refreshes rows and leaves rows the database no
        ''' longer has.
        ''' </summary>
        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Private ReadOnly Property Adapter() As NpgsqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Private ReadOnly Property Connection() As NpgsqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    ' Created here but not opened: the adapter's Fill and Update, and Execute,
                    ' open it when they need it.
                    Me._connection = New NpgsqlConnection(Global.DALWindowsNet.My.MySettings.Default.CadastroConnectionString)
                End If
                Return Me._connection
            End Get
        End Property

        Private ReadOnly Property CommandCollection() As NpgsqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitAdapter()
            Me._adapter = New NpgsqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' "Table" is the name the adapter gives the first result set. It is mapped here onto
            ' the typed table Clientes.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Clientes"
            Me._adapter.TableMappings.Add(tableMapping)
            ' A row is matched on all its original values; IS NOT DISTINCT FROM lets a null match a null.
            Const matchOriginal As String = " WHERE Codigo = @Original_Codigo AND Nome IS NOT DISTINCT FROM @Original_Nome" & _
                " AND Endereco IS NOT DISTINCT FROM @Original_Endereco AND Renda IS NOT DISTINCT FROM @Original_Renda"
            ' RETURNING sends back the stored row, so Adapter.Update can copy values the database
            ' set, such as a new Codigo, into the DataRow.
            Const returning As String = " RETURNING Codigo, Nome, Endereco, Renda"
            Me._adapter.DeleteCommand = Me.NewCommand("DELETE FROM Clientes" & matchOriginal)
            ' Delete takes only the four original values, in the order Delete passes them to
            ' Execute.
            Me.AddOriginalParameters(Me._adapter.DeleteCommand)
            ' Codigo is left out, so the database numbers the row itself.
            Me._adapter.InsertCommand = Me.NewCommand("INSERT INTO Clientes (Nome, Endereco, Renda) VALUES (@Nome, @Endereco, @Renda)" & returning)
            Me.AddCurrentParameters(Me._adapter.InsertCommand)
            ' Current values come first and original ones after, matching by position the seven
            ' values the direct Update passes to Execute.
            Me._adapter.UpdateCommand = Me.NewCommand("UPDATE Clientes SET Nome = @Nome, Endereco = @Endereco, Renda = @Renda" & matchOriginal & returning)
            Me.AddCurrentParameters(Me._adapter.UpdateCommand)
            Me.AddOriginalParameters(Me._adapter.UpdateCommand)
        End Sub

        Private Sub InitCommandCollection()
            ' Upper bound 1 gives an array of two commands.
            Me._commandCollection = New NpgsqlCommand(1) {}
            Me._commandCollection(0) = Me.NewCommand("SELECT Codigo, Nome, Endereco, Renda FROM Clientes")
            Me._commandCollection(1) = Me.NewCommand("SELECT Codigo, Nome, Endereco, Renda FROM Clientes WHERE Codigo = @Codigo")
            ' GetClientesByCodigo sets its value on each call, before filling.
            Me._commandCollection(1).Parameters.Add(New NpgsqlParameter("@Codigo", NpgsqlDbType.Integer))
        End Sub

        Private Function NewCommand(ByVal commandText As String) As NpgsqlCommand
            ' Every command binds to the shared Connection, which the property creates if it does
            ' not exist yet.
            Return New NpgsqlCommand(commandText, Me.Connection)
        End Function

        Private Sub AddCurrentParameters(ByVal command As NpgsqlCommand)
            Me.AddParameter(command, "@Nome", NpgsqlDbType.Varchar, "Nome", Global.System.Data.DataRowVersion.Current)
            Me.AddParameter(command, "@Endereco", NpgsqlDbType.Varchar, "Endereco", Global.System.Data.DataRowVersion.Current)
            Me.AddParameter(command, "@Renda", NpgsqlDbType.Numeric, "Renda", Global.System.Data.DataRowVersion.Current)
        End Sub

        Private Sub AddOriginalParameters(ByVal command As NpgsqlCommand)
            Me.AddParameter(command, "@Original_Codigo", NpgsqlDbType.Integer, "Codigo", Global.System.Data.DataRowVersion.Original)
            Me.AddParameter(command, "@Original_Nome", NpgsqlDbType.Varchar, "Nome", Global.System.Data.DataRowVersion.Original)
            Me.AddParameter(command, "@Original_Endereco", NpgsqlDbType.Varchar, "Endereco", Global.System.Data.DataRowVersion.Original)
            Me.AddParameter(command, "@Original_Renda", NpgsqlDbType.Numeric, "Renda", Global.System.Data.DataRowVersion.Original)
        End Sub

        ''' <summary>
        ''' SourceColumn and SourceVersion tell Adapter.Update which column of a changed row fills
        ''' the parameter, and whether the current or original value is used. Execute ignores them
        ''' and sets values by position.
        ''' </summary>
        Private Sub AddParameter(ByVal command As NpgsqlCommand, ByVal name As String, ByVal type As NpgsqlDbType, ByVal sourceColumn As String, ByVal sourceVersion As Global.System.Data.DataRowVersion)
            Dim parameter As NpgsqlParameter = New NpgsqlParameter(name, type)
            parameter.SourceColumn = sourceColumn
            parameter.SourceVersion = sourceVersion
            command.Parameters.Add(parameter)
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As Cadastro.ClientesDataTable) As Integer
            ' The Fill and Get methods share one select command, so each sets the one it needs
            ' before filling.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Returns how many rows the query added or refreshed, for example 3 for three clients.
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function GetClientes() As Cadastro.ClientesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' A new table on every call, so ClearBeforeFill does not apply here.
            Dim dataTable As Cadastro.ClientesDataTable = New Cadastro.ClientesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        Public Overloads Overridable Function GetClientesByCodigo(ByVal Codigo As Integer) As Cadastro.ClientesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            ' Parameter 0 is the only one, @Codigo.
            Me.Adapter.SelectCommand.Parameters(0).Value = Codigo
            Dim dataTable As Cadastro.ClientesDataTable = New Cadastro.ClientesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As Cadastro.ClientesDataTable) As Integer
            ' Sends each added, modified or deleted row through its command and returns the total
            ' of rows changed. An update or delete that matches no row throws
            ' DBConcurrencyException.
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Integer, ByVal Original_Nome As String, ByVal Original_Endereco As String, ByVal Original_Renda As Global.System.Nullable(Of Decimal)) As Integer
            Return Me.Execute(Me.Adapter.DeleteCommand, Original_Codigo, Original_Nome, Original_Endereco, Original_Renda)
        End Function

        Public Overloads Overridable Function Insert(ByVal Nome As String, ByVal Endereco As String, ByVal Renda As Global.System.Nullable(Of Decimal)) As Integer
            Return Me.Execute(Me.Adapter.InsertCommand, Nome, Endereco, Renda)
        End Function

        '''<summary>
        '''Codigo names the row to read back after the update; RETURNING reads it back here.
        '''</summary>
        Public Overloads Overridable Function Update(ByVal Nome As String, ByVal Endereco As String, ByVal Renda As Global.System.Nullable(Of Decimal), ByVal Original_Codigo As Integer, ByVal Original_Nome As String, ByVal Original_Endereco As String, ByVal Original_Renda As Global.System.Nullable(Of Decimal), ByVal Codigo As Integer) As Integer
            ' Passes the three new values and then the four originals, filling the UpdateCommand's
            ' seven parameters in order.
            Return Me.Execute(Me.Adapter.UpdateCommand, Nome, Endereco, Renda, Original_Codigo, Original_Nome, Original_Endereco, Original_Renda)
        End Function

        Public Overridable Function incluirCliente(ByVal Nome As String, ByVal Endereco As String, ByVal Renda As Global.System.Nullable(Of Decimal)) As Integer
            ' Same effect as Insert: returns 1 when the client is stored.
            Return Me.Insert(Nome, Endereco, Renda)
        End Function

        ' Sets the command's parameters in order, Nothing as DBNull, and runs it on its own connection.
        Private Function Execute(ByVal command As NpgsqlCommand, ByVal ParamArray values() As Object) As Integer
            For i As Integer = 0 To values.Length - 1
                ' A Nullable(Of Decimal) with no value boxes to Nothing, so a missing Renda also
                ' becomes DBNull.
                If (values(i) Is Nothing) Then
                    command.Parameters(i).Value = Global.System.DBNull.Value
                Else
                    command.Parameters(i).Value = values(i)
                End If
            Next
            ' Saved so that the Finally block closes only a connection that was closed on entry,
            ' leaving an already open one open.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            ' State is tested as flags, so any state that includes Open counts as open.
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try
                ' Returns rows affected: 1 when a row is inserted or matched, and 0 when the
                ' original values match no row.
                Return command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function
    End Class
End Namespace

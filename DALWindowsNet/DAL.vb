' A Windows form that reads customer rows through a typed table adapter and shows them either as
' text lines in a list box or, filtered by the code picked in a combo box, in a grid. A third
' button opens Form2. The form-level adapter and table are shared by the list and combo handlers,
' and each query replaces the table they hold.
Imports System
Imports System.Windows.Forms
Imports DALWindowsNet.CadastroTableAdapters
 
Partial Public Class DAL
    Inherits System.Windows.Forms.Form
    Dim clientesAdapter As New ClientesTableAdapter()
    Dim clientes As Cadastro.ClientesDataTable
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Clearing first keeps repeated clicks from appending a second copy of every row.
        lstClientes.Items.Clear()
        clientes = clientesAdapter.GetClientes()
        For Each cliente As Cadastro.ClientesRow In clientes
            ' Each row becomes one tab-separated line of code, name, address and income.
            lstClientes.Items.Add(cliente.Codigo & vbTab & cliente.Nome & vbTab & cliente.Endereco & vbTab & cliente.Renda)
        Next
    End Sub
 
    Private Sub DAL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ClientesTableAdapter.Fill(Me.Cadastro.Clientes)
        Me.ClientesTableAdapter.Fill(Me.Cadastro.Clientes)
    End Sub
 
    Private Sub cboCodigo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCodigo.SelectedIndexChanged
        ' An empty combo text skips the query, so nothing is fetched before a code is chosen.
        If cboCodigo.Text = String.Empty Then Exit Sub
        clientes = clientesAdapter.GetClientesByCodigo(cboCodigo.Text)
        ' Rebinding the grid to the new table replaces whatever it showed before.
        dgvClientes.DataSource = clientes
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim clientesAdapter As New ClientesTableAdapter()
        Dim clientes As Cadastro.ClientesDataTable
 
        clientes = clientesAdapter.GetClientes()
        For Each cliente As Cadastro.ClientesRow In clientes
            ' Only rows with code 1 or 2 gain 10 in income (120 becomes 130), and Update then
            ' writes those changed rows back.
            If cliente.Codigo <= 2 Then
                cliente.Renda += 10
            End If
        Next
        clientesAdapter.Update(clientes)
 
        clientesAdapter.Delete(1, "", "", 1)
 
        clientesAdapter.Update("Lanvevio", "Rua Projetada", 120, 1, "Lanvevio J", "Rua Teste, 100", 120, 1)
 
        clientesAdapter.Insert("Lanvevio", "Rua teste,100", 90)
    End Sub
 
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form2.Show()
    End Sub
End Class

' A form that adds one customer from three text boxes through the adapter's incluirCliente and
' reports success or the error text; its other button closes it.
Imports System
Imports System.Windows.Forms
Imports DALWindowsNet.CadastroTableAdapters
 
Public Class Form2
    Dim clientesAdapter As New ClientesTableAdapter()
 
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
 
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' A non-numeric income such as "abc" makes CDec throw, so nothing is inserted and the
            ' message is shown.
            clientesAdapter.incluirCliente(txtNome.Text, txtEndereco.Text, CDec(txtRenda.Text))
            MsgBox("Registro incluido com sucesso")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class

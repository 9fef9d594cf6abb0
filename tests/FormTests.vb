''' <summary>
''' What the windows do, through the DAL form as the program opens it and the Form2 that its
''' "Incluir Clientes" button opens.
''' </summary>
Public Class FormTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets a fresh main window, shown in the constructor and closed in Dispose.
    ''' </summary>
    Private ReadOnly main As New DAL()

    Public Sub New()
        ' Resets the database before the window loads, so the combo box and lists see exactly
        ' these three clients.
        Database.Reset({"Ana", "Rua A, 1", 1500D}, {"Bruno", "Rua B, 2", 2300D}, {"Carla", "Rua C, 3", 700D})
        main.Show()
        ' Lets the shown form handle its pending messages before a test reads its controls.
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Copied to an array first, because closing a form removes it from OpenForms while the
        ' loop runs.
        For Each form In Application.OpenForms.Cast(Of Form)().ToArray()
            form.Close()
        Next
    End Sub

    <Fact>
    Public Sub Start_lists_every_clients_code()
        Dim codigo = CType(main.Controls("cboCodigo"), ComboBox)

        Assert.Equal({"1", "2", "3"}, codigo.Items.Cast(Of Object)().Select(Function(item) codigo.GetItemText(item)))
    End Sub

    <Fact>
    Public Sub Exibir_Clientes_lists_every_client_on_one_line()
        CType(main.Controls("Button1"), Button).PerformClick()

        Assert.Equal({"1" & vbTab & "Ana" & vbTab & "Rua A, 1" & vbTab & "1500",
                      "2" & vbTab & "Bruno" & vbTab & "Rua B, 2" & vbTab & "2300",
                      "3" & vbTab & "Carla" & vbTab & "Rua C, 3" & vbTab & "700"},
                     CType(main.Controls("lstClientes"), ListBox).Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub Choosing_a_code_shows_only_that_clients_row()
        Dim grid = CType(main.Controls("dgvClientes"), DataGridView)

        ' Index 1 is the second code, 2, which is Bruno.
        CType(main.Controls("cboCodigo"), ComboBox).SelectedIndex = 1
        Application.DoEvents()

        ' Skips the empty placeholder row the grid shows for adding a new row.
        Dim rows = grid.Rows.Cast(Of DataGridViewRow)().Where(Function(row) Not row.IsNewRow).ToArray()
        Assert.Equal("Bruno", Assert.Single(rows).Cells("Nome").Value)
        Assert.Equal(2, rows(0).Cells("Codigo").Value)
    End Sub

    <Fact>
    Public Sub Incluir_Clientes_opens_the_one_Form2_window()
        Dim form2 = OpenForm2()
        ' A second click must leave the same single Form2, not open another.
        CType(main.Controls("Button3"), Button).PerformClick()

        Assert.True(form2.Visible)
        Assert.Equal("Incluir Clientes", form2.Text)
        Assert.Same(form2, Assert.Single(Application.OpenForms.OfType(Of Form2)()))
    End Sub

    <Fact>
    Public Sub Salvar_saves_the_client_and_says_so()
        Dim form2 = OpenForm2()
        form2.Controls("txtNome").Text = "Davi"
        form2.Controls("txtEndereco").Text = "Rua D, 4"
        form2.Controls("txtRenda").Text = "900"

        Assert.Equal("Registro incluido com sucesso", ClickAndCloseMessage(form2.Controls("Button1")))

        Assert.Equal("4|Davi|Rua D, 4|900", Database.Rows()(3))
    End Sub

    <Fact>
    Public Sub Salvar_with_an_empty_or_non_numeric_Renda_shows_the_error_and_saves_nothing()
        Dim form2 = OpenForm2()
        Dim before = Database.Rows()
        form2.Controls("txtNome").Text = "Davi"
        ' An empty Renda and a non-numeric one must both show an error message and store nothing.
        For Each renda In {"", "novecentos"}
            form2.Controls("txtRenda").Text = renda

            Dim message = ClickAndCloseMessage(form2.Controls("Button1"))

            Assert.False(String.IsNullOrEmpty(message))
            Assert.NotEqual("Registro incluido com sucesso", message)
        Next
        Assert.Equal(before, Database.Rows())
    End Sub

    <Fact>
    Public Sub Sair_closes_the_window()
        Dim form2 = OpenForm2()

        CType(form2.Controls("Button2"), Button).PerformClick()

        Assert.True(form2.IsDisposed)
        Assert.Empty(Application.OpenForms.OfType(Of Form2)())
    End Sub

    Private Function OpenForm2() As Form2
        CType(main.Controls("Button3"), Button).PerformClick()
        Application.DoEvents()
        Return Assert.Single(Application.OpenForms.OfType(Of Form2)())
    End Function

    ''' <summary>Clicks the button, closes the modal message box it shows and returns its text.</summary>
    Private Shared Function ClickAndCloseMessage(button As Control) As String
        Dim message As String = Nothing
        ' PerformClick blocks while the modal message box is open, so this timer, ticking inside
        ' that modal loop on the UI thread, is what reads and closes the box.
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(form) form.GetType().Name = "MessageBoxForm")
                    ' The box may not be open yet; the next tick looks again.
                    If box Is Nothing Then Return
                    ' Stopped before closing, so no later tick looks for a box again.
                    timer.Stop()
                    ' Mono's message box keeps its text in this field.
                    message = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                    box.Close()
                End Sub
            timer.Start()
            CType(button, Button).PerformClick()
        End Using
        ' Stays Nothing if the click showed no message box.
        Return message
    End Function
End Class

''' <summary>
''' The search dialog over one table: a filter combo, a text (Enter searches) and a grid. A double-click on a row or
''' Btn_Selecionar returns its id. Editable, the grid takes changes, Btn_Novo adds a row to it and Btn_Salvar writes
''' them to the table.
''' </summary>
Public Class Frm_Pesquisa
    Inherits Form

    Friend WithEvents Cbx_Filtro As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Width = 200}
    Friend WithEvents Txt_Criterio_Pesquisa As New TextBox With {.Width = 250}
    Friend WithEvents Btn_Pesquisar As New Button With {.Text = "Pesquisar", .AutoSize = True}
    Friend WithEvents Btn_Selecionar As New Button With {.Text = "Selecionar", .AutoSize = True}
    Friend WithEvents Btn_Novo As New Button With {.Text = "Novo", .AutoSize = True, .Visible = False}
    Friend WithEvents Btn_Salvar As New Button With {.Text = "Salvar", .AutoSize = True, .Visible = False}
    Friend WithEvents Dwg_Pesquisa As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
                                                              .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .MultiSelect = False}
    Private istr_Table As String
    Private istr_BD As String

    ''' <summary>The id of the row chosen; 0 when none was.</summary>
    Public Property Id_Selecionado As Double

    Public Sub New(ByVal pTable As String, ByVal pBD As String, ByVal pEditable As Boolean)
        istr_Table = pTable
        istr_BD = pBD
        Text = "Pesquisa - " & pTable
        Size = New Size(760, 460)
        StartPosition = FormStartPosition.CenterParent
        KeyPreview = True
        Cbx_Filtro.Name = "Cbx_" & pTable
        Dwg_Pesquisa.ReadOnly = Not pEditable
        Btn_Novo.Visible = pEditable
        Btn_Salvar.Visible = pEditable
        Dim vBar As New FlowLayoutPanel With {.Dock = DockStyle.Top, .AutoSize = True}
        vBar.Controls.AddRange({Cbx_Filtro, Txt_Criterio_Pesquisa, Btn_Pesquisar, Btn_Selecionar, Btn_Novo, Btn_Salvar})
        Controls.Add(Dwg_Pesquisa)
        Controls.Add(vBar)
        Mod_Principal.Load_ComboBoxFilter(Cbx_Filtro, pBD, pBD, True)
        Pesquisar()
    End Sub

    ''' <summary>Shows the dialog over pTable of pBD and returns the id chosen (0 when none).</summary>
    Public Shared Function Pesquisar(ByVal pOwner As Form, ByVal pTable As String, ByVal pBD As String, ByVal pEditable As Boolean) As Double
        Using vForm As New Frm_Pesquisa(pTable, pBD, pEditable)
            vForm.ShowDialog(pOwner)
            Return vForm.Id_Selecionado
        End Using
    End Function

    ''' <summary>Fills the grid: every row, or with a column chosen and a text typed the rows whose column equals it.</summary>
    Private Sub Pesquisar()
        If Convert.ToInt64(Mod_Principal.GetKey_ComboBoxFilter(Cbx_Filtro)) > 0 And Txt_Criterio_Pesquisa.Text.Trim.Length > 0 Then
            Mod_DataGrid.Carrega_DataGrid_Fill(Dwg_Pesquisa, istr_BD, istr_BD, istr_Table,
                                               "`" & Mod_Principal.GetColumnName_ComboBoxFilter(Cbx_Filtro) & "` = @p0", "`id`",
                                               Txt_Criterio_Pesquisa.Text.Trim)
        Else
            Mod_DataGrid.Carrega_DataGrid_Fill(Dwg_Pesquisa, istr_BD, istr_BD, istr_Table, "", "`id`")
        End If
    End Sub

    Private Sub Btn_Pesquisar_Click(sender As Object, e As EventArgs) Handles Btn_Pesquisar.Click
        Pesquisar()
    End Sub

    Private Sub Selecionar()
        If Dwg_Pesquisa.CurrentRow Is Nothing OrElse Dwg_Pesquisa.CurrentRow.IsNewRow Then Return
        Id_Selecionado = Val(Dwg_Pesquisa.CurrentRow.Cells("id").Value.ToString)
        DialogResult = DialogResult.OK
        Close()
    End Sub

    Private Sub Btn_Selecionar_Click(sender As Object, e As EventArgs) Handles Btn_Selecionar.Click
        Selecionar()
    End Sub

    Private Sub Dwg_Pesquisa_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Dwg_Pesquisa.CellDoubleClick
        If e.RowIndex >= 0 And Dwg_Pesquisa.ReadOnly Then Selecionar()
    End Sub

    Private Sub Frm_Pesquisa_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Close()
        ElseIf e.KeyCode = Keys.Enter And ActiveControl Is Txt_Criterio_Pesquisa Then
            e.SuppressKeyPress = True
            Pesquisar()
        End If
    End Sub

    ''' <summary>
    ''' Adds a blank row to the grid and puts the cursor in it (the grid has no new-entry row of its own: Mono's
    ''' DataGridView mishandles it when bound to a DataTable).
    ''' </summary>
    Private Sub Btn_Novo_Click(sender As Object, e As EventArgs) Handles Btn_Novo.Click
        CType(Dwg_Pesquisa.DataSource, DataTable).Rows.Add()
        Dwg_Pesquisa.CurrentCell = Dwg_Pesquisa.Rows(Dwg_Pesquisa.Rows.Count - 1).Cells("sigla")
        Dwg_Pesquisa.Focus()
    End Sub

    ''' <summary>Writes what the user changed in the grid to the table, then shows the table again.</summary>
    Private Sub Btn_Salvar_Click(sender As Object, e As EventArgs) Handles Btn_Salvar.Click
        Dwg_Pesquisa.EndEdit()
        BindingContext(Dwg_Pesquisa.DataSource).EndCurrentEdit()
        Try
            Clas_MySQL.Save_Data_Table("SELECT * FROM " & istr_BD & "." & istr_Table, CType(Dwg_Pesquisa.DataSource, DataTable))
            Pesquisar()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

End Class

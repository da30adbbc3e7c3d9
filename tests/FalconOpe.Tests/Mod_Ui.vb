''' <summary>Helpers that act as a user would: raise a control's events and answer the dialogs a click opens.</summary>
Friend Module Mod_Ui

    ''' <summary>Empties the module's tables (categoria_cnh keeps its fixed rows).</summary>
    Public Sub Clear_Database()
        For Each vTable As String In {"falcon.colaborador", "falcon.setor", "falcon.profissao", "cbo_nss.cbo", "falcon.tipo_grupo_clas_com",
                                      "falcon.tipo_classificacao_comercial", "falcon.tipo_ponto_notavel", "falcon.ponto_notavel",
                                      "falcon.un_consumidor", "falcon.tipo_prazo", "falcon.tipo_servico", "falcon.operacao_os"}
            Clas_MySQL.Execute_Command("TRUNCATE TABLE " & vTable)
        Next
    End Sub

    ''' <summary>Runs a statement with values @p0, @p1, ... and returns the id inserted.</summary>
    Public Function Insert(ByVal pSQL As String, ByVal ParamArray pValues() As Object) As Long
        Return Clas_MySQL.Execute_Command(pSQL, pValues)
    End Function

    ''' <summary>The first value that a query returns.</summary>
    Public Function Value(ByVal pSQL As String, ByVal ParamArray pValues() As Object) As Object
        Return Clas_MySQL.Get_Data_Table(pSQL, pValues).Rows(0)(0)
    End Function

    ''' <summary>Creates the form as the start does and shows it.</summary>
    Public Function Open_Form(Of T As Form)(Optional ByVal pId As Double = 0) As T
        Dim vForm As T = CType(Mod_Start.Create_Form(GetType(T).Name, pId), T)
        vForm.Show()
        Application.DoEvents()
        Return vForm
    End Function

    ''' <summary>Raises a control's event as a user action does, through its protected On... method.</summary>
    Public Sub Raise(ByVal pControl As Object, ByVal pMethod As String, ByVal pArgs As EventArgs)
        pControl.GetType().GetMethod(pMethod, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public,
                                     Nothing, {pArgs.GetType()}, Nothing).Invoke(pControl, {pArgs})
    End Sub

    Public Sub Press_Key(ByVal pControl As Control, ByVal pKey As Keys)
        Raise(pControl, "OnKeyDown", New KeyEventArgs(pKey))
    End Sub

    ''' <summary>A control of pForm by name, at any depth (for the designers' Private controls too).</summary>
    Public Function Find(Of T As Control)(ByVal pForm As Form, ByVal pName As String) As T
        Return CType(pForm.Controls.Find(pName, True)(0), T)
    End Function

    ''' <summary>
    ''' Answers the next modal dialog that opens (a message box, the search dialog, a print preview) with pAnswer, from
    ''' inside its own message loop.
    ''' </summary>
    Public Sub On_Dialog(ByVal pAnswer As Action(Of Form))
        Dim vTimer As New Timer With {.Interval = 200}
        AddHandler vTimer.Tick,
            Sub()
                Dim vDialog As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal AndAlso f.Visible)
                If vDialog Is Nothing Then Return
                vTimer.Dispose()
                ' A failed answer closes the dialog, so that the test goes on to fail on its assertions.
                Try
                    pAnswer(vDialog)
                Catch ex As Exception
                    Console.WriteLine(ex)
                    vDialog.Close()
                End Try
            End Sub
        vTimer.Start()
    End Sub

    ''' <summary>In the search dialog: filters pColumn by pText and chooses the first row found.</summary>
    Public Sub Choose_In_Search(ByVal pDialog As Form, ByVal pColumn As String, ByVal pText As String)
        Dim vSearch As Frm_Pesquisa = CType(pDialog, Frm_Pesquisa)
        For Each vItem As Mod_Principal.Item_ComboBoxFilter In vSearch.Cbx_Filtro.Items
            If vItem.Column_Name = pColumn Then vSearch.Cbx_Filtro.SelectedItem = vItem
        Next
        vSearch.Txt_Criterio_Pesquisa.Text = pText
        vSearch.Btn_Pesquisar.PerformClick()
        vSearch.Btn_Selecionar.PerformClick()
    End Sub

End Module

Public Module Mod_DataGrid

    ''' <summary>
    ''' Shows in pGrid the rows of pBD_Data.pTable under pWhere (values @p0, @p1, ... in pValues), in pOrder.
    ''' </summary>
    Public Sub Carrega_DataGrid_Fill(ByVal pGrid As DataGridView, ByVal pBD_Dic As String, ByVal pBD_Data As String,
                                     ByVal pTable As String, ByVal pWhere As String, ByVal pOrder As String,
                                     ByVal ParamArray pValues() As Object)
        Dim vSQL As String = "SELECT * FROM " & pBD_Data & "." & pTable
        If pWhere.Trim.Length > 0 Then vSQL &= " WHERE " & pWhere
        If pOrder.Trim.Length > 0 Then vSQL &= " ORDER BY " & pOrder
        pGrid.DataSource = Clas_MySQL.Get_Data_Table(vSQL, pValues)
    End Sub

End Module

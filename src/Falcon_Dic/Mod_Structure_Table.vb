Public Module Mod_Structure_Table

    ''' <summary>Whether table or view pName (backticks allowed) exists in pBD; "" means BD_Falcon.</summary>
    Public Function Valid_Table_Exists(ByVal pName As String, ByVal pBD As String) As Boolean
        Return Clas_MySQL.Get_Data_Table("SELECT 1 FROM information_schema.TABLES WHERE TABLE_SCHEMA = @p0 AND TABLE_NAME = @p1",
            If(pBD = "", Clas_Main.Integracao.BD_Falcon, pBD), pName.Replace("`", "")).Rows.Count > 0
    End Function

    ''' <summary>The columns of pTable in pBD (COLUMN_NAME, ORDINAL_POSITION, COLUMN_DEFAULT), in their order.</summary>
    Public Function Get_Columns(ByVal pTable As String, ByVal pBD As String) As DataTable
        Return Clas_MySQL.Get_Data_Table("SELECT COLUMN_NAME, ORDINAL_POSITION, COLUMN_DEFAULT FROM information_schema.COLUMNS " &
            "WHERE TABLE_SCHEMA = @p0 AND TABLE_NAME = @p1 ORDER BY ORDINAL_POSITION", pBD, pTable.Replace("`", ""))
    End Function

End Module

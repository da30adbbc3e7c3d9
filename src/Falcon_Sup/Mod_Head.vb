Public Module Mod_Head

    ''' <summary>A form's table: its name without "Frm_" and then "Cadastro_", in lower case.</summary>
    Public Function Normalize_Table_Name(ByVal pForm_Name As String) As String
        Dim vName As String = pForm_Name
        If vName.StartsWith("Frm_", StringComparison.OrdinalIgnoreCase) Then vName = vName.Substring(4)
        If vName.StartsWith("Cadastro_", StringComparison.OrdinalIgnoreCase) Then vName = vName.Substring(9)
        Return vName.ToLower
    End Function

End Module

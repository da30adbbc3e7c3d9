''' <summary>
''' Search patterns: the tables behind the search controls and the landmark look-ups.
''' </summary>
Public Class Clas_Pad_Pesq

    Public Const istrTabela_Un_Consumidor_Sit_Pos_Vip_Visao As String = "vw_un_consumidor_sit_pos_vip"
    Public Const istrTabela_Tipo_Grupo_Clas_Com As String = "tipo_grupo_clas_com"
    Public Const istrTabela_Tipo_Classificacao_Comercial As String = "tipo_classificacao_comercial"
    Public Const istrTabela_Ponto_Notavel As String = "ponto_notavel"

    ''' <summary>A control's table: its name without the 4-letter prefix, in lower case.</summary>
    Public Shared Function Get_Table_Name(ByVal pControl_Name As String) As String
        Return pControl_Name.Substring(4).ToLower
    End Function

    ''' <summary>Whether the type of landmark pId is virtual.</summary>
    Public Shared Function Get_Tipo_Ponto_Notavel_Virtual(ByVal pId As Double) As Boolean
        Return Clas_MySQL.Get_Data_Table("SELECT t.`id` FROM " & Clas_Main.Integracao.BD_Falcon & "." & istrTabela_Ponto_Notavel & " p " &
            "JOIN " & Clas_Main.Integracao.BD_Falcon & ".tipo_ponto_notavel t ON t.`id` = p.`id_tipo_ponto_notavel` " &
            "WHERE p.`id` = @p0 AND t.`virtual` = 1", pId).Rows.Count > 0
    End Function

    ''' <summary>
    ''' The landmark nearest to (pNox, pNoy) whose type is not virtual; with 0, 0 the point is landmark pId's
    ''' own r_nox / r_noy. 0 when there is none.
    ''' </summary>
    Public Shared Function Get_Ponto_Notavel(ByVal pId As Double, ByVal pNox As Double, ByVal pNoy As Double) As Double
        Dim vBD As String = Clas_Main.Integracao.BD_Falcon
        If pNox = 0 And pNoy = 0 Then
            pNox = Clas_MySQL.Get_Value_Field_Table("`r_nox`", istrTabela_Ponto_Notavel, "`id` = " & pId, 0, vBD)
            pNoy = Clas_MySQL.Get_Value_Field_Table("`r_noy`", istrTabela_Ponto_Notavel, "`id` = " & pId, 0, vBD)
        End If
        Dim vTable As DataTable = Clas_MySQL.Get_Data_Table("SELECT p.`id` FROM " & vBD & "." & istrTabela_Ponto_Notavel & " p " &
            "JOIN " & vBD & ".tipo_ponto_notavel t ON t.`id` = p.`id_tipo_ponto_notavel` WHERE t.`virtual` = 0 " &
            "ORDER BY POW(p.`r_nox` - @p0, 2) + POW(p.`r_noy` - @p1, 2), p.`id` LIMIT 1", pNox, pNoy)
        Return If(vTable.Rows.Count = 0, 0, CDbl(vTable.Rows(0)(0)))
    End Function

End Class

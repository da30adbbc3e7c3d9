' Switches the consumer-unit search input between a free-text criterion box and a start/end date
' range, depending on the database type of the column picked in the filter combo box. When the
' selection changes, the handler reads the selected item's key and column name through
' Mod_Principal helpers. It then looks up that column's type in the table mapped from the combo's
' name. Finally it shows exactly one input mode and hides the other.
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.FileIO

Imports Falcon_Dic
Imports Falcon_Sup
Imports Falcon_Rel

Partial Public Class Frm_Operacao_Os
    Inherits System.Windows.Forms.Form

#Region "Un Consumidor"
    Private Sub Cbx_Vw_Un_Consumidor_Sit_Pos_Vip_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cbx_Vw_Un_Consumidor_Sit_Pos_Vip.SelectedIndexChanged
        Dim Column_Name As String = ""
        Dim Column_Data_Type As String = ""
        Dim Key As Object

        'Se for campo de data, forçar a pesquisa por periodo e não por uma única data
        Dim Field_Type_Date As Boolean = False

        If sender.Items.Count >= 0 Then
            ' With no selection (index -1) the controls are left as they were.
            If sender.SelectedIndex >= 0 Then
                Key = Mod_Principal.GetKey_ComboBoxFilter(sender)
                ' A key of zero or less skips the type lookup, so Field_Type_Date stays False and
                ' the text box is shown.
                If Convert.ToInt64(Key) > 0 Then
                    Column_Name = Mod_Principal.GetColumnName_ComboBoxFilter(sender)
                    ' The table name comes from the combo control's Name through Clas_Pad_Pesq,
                    ' and the column type is queried against the BD_Falcon integration.
                    Column_Data_Type = Clas_Main.GetDataTypeColumnName(Clas_Pad_Pesq.Get_Table_Name(sender.Name.ToString), Column_Name, Clas_Main.Integracao.BD_Falcon)
                    ' Only the exact strings "date" and "datetime" select period mode; any other
                    ' type, for example "varchar", keeps the text criterion.
                    If Column_Data_Type = "date" Or Column_Data_Type = "datetime" Then
                        Field_Type_Date = True
                    End If
                End If

                ' Enabled, Visible and TabStop change together, so a hidden input also cannot take
                ' focus through the Tab key.
                If Not Field_Type_Date Then
                    Txt_Un_Consumidor_Criterio_Pesquisa.Enabled = True
                    Txt_Un_Consumidor_Criterio_Pesquisa.Visible = True
                    Txt_Un_Consumidor_Criterio_Pesquisa.TabStop = True
                    Dtp_Un_Consumidor_Periodo_Ini.Enabled = False
                    Dtp_Un_Consumidor_Periodo_Ini.Visible = False
                    Dtp_Un_Consumidor_Periodo_Ini.TabStop = False
                    Dtp_Un_Consumidor_Periodo_Fim.Enabled = False
                    Dtp_Un_Consumidor_Periodo_Fim.Visible = False
                    Dtp_Un_Consumidor_Periodo_Fim.TabStop = False
                Else
                    Txt_Un_Consumidor_Criterio_Pesquisa.Enabled = False
                    Txt_Un_Consumidor_Criterio_Pesquisa.Visible = False
                    Txt_Un_Consumidor_Criterio_Pesquisa.TabStop = False
                    Dtp_Un_Consumidor_Periodo_Ini.Enabled = True
                    Dtp_Un_Consumidor_Periodo_Ini.Visible = True
                    Dtp_Un_Consumidor_Periodo_Ini.TabStop = True
                    Dtp_Un_Consumidor_Periodo_Fim.Enabled = True
                    Dtp_Un_Consumidor_Periodo_Fim.Visible = True
                    Dtp_Un_Consumidor_Periodo_Fim.TabStop = True
                End If
            End If
        End If
    End Sub

#End Region

End Class

' Edits one service order and fills parts of it from lookup tables. The constructor stores the
' owner's criterion and a table name derived from the form's Name, and then may open an order.
' Every toolbar action goes through the Falcon_Dic record helpers, and Localizar is the single
' path that loads an order. idbl_Ctrl_Ids holds the Id of the order on screen, and Txt_Id shows
' it. A filter combo fills a grid. Double-clicking a grid row copies that row's address, network,
' region and notable-point data into the form and recomputes the deadline.
#Region "IMPORTS"

Imports System.Data.OleDb
Imports System.Windows.Forms

Imports ADODB

Imports Falcon_Dic
Imports Falcon_Dic.Clas_Pad_Pesq
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Clas_Enumeradores
Imports Falcon_Sup.mSession
Imports Falcon_Rel.mRelat

#End Region 'IMPORTS

#Region "Class Frm_Operacao_Os"
Partial Public Class Frm_Operacao_Os
    Inherits System.Windows.Forms.Form

#Region "Construtor"
    ''' <summary>
    ''' Method_Exclude_Form_List is the name of a method on the owner, called when the form closes; an Id above
    ''' zero opens that order.
    ''' </summary>
    Public Sub New(Optional ByVal Method_Exclude_Form_List As String = "",
                   Optional ByVal Id As Double = 0,
                   Optional ByVal Criterion_Owner As String = "")

        InitializeComponent()

        istr_Method_Exclude_Form_List = Method_Exclude_Form_List
        istr_Criterion_Owner = Criterion_Owner
        ' Derived from the form's Name; Get_Source_Name, Localizar and the save and delete calls
        ' all read it, so it must be set before the Localizar call below.
        istr_Table_Name = Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name)
        ibln_control_search = True

        ' Filtro Un Consumidor
        Falcon_Dic.Mod_Principal.Load_ComboBoxFilter(Cbx_Vw_Un_Consumidor_Sit_Pos_Vip, Clas_Main.Integracao.BD_Falcon, Clas_Main.Integracao.BD_Falcon, True)

        ' With the default Id of 0, no order is loaded and the controls keep their designer
        ' values.
        If Id > 0 Then
            Localizar(Id, Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)
        End If

    End Sub
#End Region 'Construtor

#Region "Ordem de Serviço"
    ''' <summary>The order's controls: those whose columns the view (else the table) has.</summary>
    Private Function Get_Fields_Control() As Control()
        Return Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me, Get_Source_Name(), 0, "", False)
    End Function

    ''' <summary>
    ''' This is the view or table that loading, field discovery and the search read from, whereas
    ''' Clear_Record, Save_Record and Delete_Record are given istr_Table_Name itself.
    ''' </summary>
    Private Function Get_Source_Name() As String
        Return Falcon_Dic.Clas_Objetos.Get_Source(istr_Table_Name, Clas_Main.Integracao.BD_Falcon)
    End Function

    ''' <summary>
    ''' Opens the order that pNavigate reaches from pId (CO_Navigate_Broad: pId itself), inside the owner's
    ''' criterion; where there is none the open order stays.
    ''' </summary>
    Private Sub Localizar(ByVal pId As Double, ByVal pNavigate As Integer)
        ' Navigate_Id turns the start Id and direction into the target Id; a result of 0 or less
        ' means nothing was reached.
        Dim vId As Double = Falcon_Dic.Clas_Objetos.Navigate_Id(istr_Table_Name, pId, pNavigate, istr_Criterion_Owner, Clas_Main.Integracao.BD_Falcon)

        ' When no order is reached, the controls, idbl_Ctrl_Ids and the toolbar are left exactly
        ' as they were.
        If vId > 0 Then
            Falcon_Dic.Clas_Objetos.Load_Record(Get_Fields_Control(), Get_Source_Name(), vId, Clas_Main.Integracao.BD_Falcon)
            ' Recorded only after a successful load, so Txt_Id_KeyDown can put the open order's Id
            ' back into Txt_Id.
            idbl_Ctrl_Ids = vId
            ' The toolbar state is worked out again after each load, using the owner's criterion.
            Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Falcon_Dic.Clas_Objetos.Clear_Record(Get_Fields_Control(), istr_Table_Name, Clas_Main.Integracao.BD_Falcon)
        ' Id 0 marks an unsaved order; Save then passes Val("0") = 0 to Save_Record.
        idbl_Ctrl_Ids = 0
        Txt_Id.Text = "0"
        Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True
        ' Delete is disabled because there is no stored order to delete yet.
        Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = False
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Try
            ' Val reads the leading number from the text: "12" gives 12, "12abc" gives 12, and
            ' "abc" gives 0. The returned Id becomes the open order and is shown in Txt_Id.
            idbl_Ctrl_Ids = Falcon_Dic.Clas_Objetos.Save_Record(Get_Fields_Control(), istr_Table_Name, Val(Txt_Id.Text), Clas_Main.Integracao.BD_Falcon)
            Txt_Id.Text = idbl_Ctrl_Ids.ToString
            Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
        Catch ex As Exception
            ' On failure the assignment never completes, so idbl_Ctrl_Ids and Txt_Id keep their
            ' earlier values.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The prompt quotes whatever Txt_Id holds, which is also the Id that gets deleted.
        If MsgBox("Confirma a exclusão da ordem de serviço " & Txt_Id.Text & "?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Falcon_Dic.Clas_Objetos.Delete_Record(istr_Table_Name, Val(Txt_Id.Text), Clas_Main.Integracao.BD_Falcon)
            ' Reuses the New handler to clear the controls and reset both Ids, so the deleted
            ' order is no longer shown.
            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click
        ' The search result is used directly as the Id; a result of 0 or less leaves the open
        ' order as it is.
        Localizar(Falcon_Dic.Frm_Pesquisa.Pesquisar(Me, Get_Source_Name(), Clas_Main.Integracao.BD_Falcon, False), Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)
    End Sub

    ''' <summary>
    ''' For example, Proximo is index 2 in the array, so Localizar receives CO_Navigate_First + 2.
    ''' The start point is the number in Txt_Id, which may differ from idbl_Ctrl_Ids if the box was
    ''' edited without pressing Enter.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Navegar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        ' Primeiro, Anterior, Proximo and Ultimo are CO_Navigate_First to CO_Navigate_Last in that order.
        Localizar(Val(Txt_Id.Text), Array.IndexOf({Tsp_Barra_Opcoes_Tsb_Primeiro, Tsp_Barra_Opcoes_Tsb_Anterior, Tsp_Barra_Opcoes_Tsb_Proximo, Tsp_Barra_Opcoes_Tsb_Ultimo}, sender) + Falcon_Dic.Clas_Objetos.CO_Navigate_First)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Marks the Enter key as handled, so no KeyPress follows and the box gets no Enter
            ' character.
            e.SuppressKeyPress = True
            ' The typed text goes through Val, so non-numeric text gives 0.
            Localizar(Val(Txt_Id.Text), Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)
            ' An unknown Id leaves the open order, so Txt_Id shows its Id again.
            Txt_Id.Text = idbl_Ctrl_Ids.ToString
        End If
    End Sub
#End Region 'Ordem de Serviço

#Region "Tipo de Serviço"
    ''' <summary>Id + Enter shows the type of service and its deadlines (an unknown Id clears them).</summary>
    Private Sub Txt_Id_Tipo_Servico_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id_Tipo_Servico.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ' Get_Control_Fields_Sub_Tables receives the Id box's Name and uses it to choose the
            ' controls that Fill_Sub_Table fills.
            Falcon_Dic.Clas_Objetos.Fill_Sub_Table(Txt_Id_Tipo_Servico, Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Servico.Name))
        End If
    End Sub

    Private Sub Btn_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Reg_Pri_Tipo_Servico.Click, Btn_Reg_Ant_Tipo_Servico.Click, Btn_Reg_Prox_Tipo_Servico.Click, Btn_Reg_Ult_Tipo_Servico.Click, Btn_Localiza_Tipo_Servico.Click, Btn_Cadastro_Tipo_Servico.Click
        ' sender is passed on, so this one shared call can tell which of the six navigation,
        ' search or register buttons was clicked.
        Falcon_Dic.Clas_Objetos.Sub_Table_Button_Click(Me, sender)
    End Sub
#End Region 'Tipo de Serviço

#Region "Método - Btn_Un_Consumidor_Pesquisar_Click"
    ''' <summary>
    ''' Fills the grid from its table: every row with no column chosen, the rows between the two dates (whole days)
    ''' when the chosen column is a date, else the rows whose column equals the text typed.
    ''' </summary>
    Private Sub Btn_Un_Consumidor_Pesquisar_Click(sender As Object, e As EventArgs) Handles Btn_Un_Consumidor_Pesquisar.Click
        ' An empty filter and an empty value array are sent when no column is chosen, or when a
        ' text column has nothing typed.
        Dim vWhere As String = ""
        Dim vValues() As Object = {}

        ' A key of 0 or less means no filter column is selected in the combo.
        If Convert.ToInt64(Falcon_Dic.Mod_Principal.GetKey_ComboBoxFilter(Cbx_Vw_Un_Consumidor_Sit_Pos_Vip)) > 0 Then
            ' Backquotes quote the column name as a MySQL identifier.
            Dim vColumn As String = "`" & Falcon_Dic.Mod_Principal.GetColumnName_ComboBoxFilter(Cbx_Vw_Un_Consumidor_Sit_Pos_Vip) & "`"
            ' The combo's own handler enables the two date pickers for a date column.
            If Dtp_Un_Consumidor_Periodo_Ini.Enabled Then
                ' This is a half-open range. If both pickers show the same day, it covers midnight
                ' of that day up to, but not including, midnight of the next.
                vWhere = vColumn & " >= @p0 AND " & vColumn & " < @p1"
                ' .Date drops the pickers' time of day, and AddDays(1) moves the upper bound to
                ' the start of the day after the end date.
                vValues = {Dtp_Un_Consumidor_Periodo_Ini.Value.Date, Dtp_Un_Consumidor_Periodo_Fim.Value.Date.AddDays(1)}
            ElseIf Txt_Un_Consumidor_Criterio_Pesquisa.Text.Trim.Length > 0 Then
                ' This is an exact match on the trimmed text; text made only of spaces adds no
                ' filter at all.
                vWhere = vColumn & " = @p0"
                vValues = {Txt_Un_Consumidor_Criterio_Pesquisa.Text.Trim}
            End If
        End If

        ' The values travel apart from vWhere, in order, as @p0 and @p1. Rows are ordered by `id`,
        ' and the table name comes from the grid's Name.
        Falcon_Dic.Mod_DataGrid.Carrega_DataGrid_Fill(Dwg_Vw_Un_Consumidor_Sit_Pos_Vip, Clas_Main.Integracao.BD_Falcon, Clas_Main.Integracao.BD_Falcon,
                                                      Clas_Pad_Pesq.Get_Table_Name(Dwg_Vw_Un_Consumidor_Sit_Pos_Vip.Name), vWhere, "`id`", vValues)
    End Sub
#End Region 'Método - Btn_Un_Consumidor_Pesquisar_Click

#Region "Método - Dwg_Sub_Tabelas_CellDoubleClick"
    ''' <summary>
    ''' Loads the order's reference data from the grid row the user double-clicks.
    ''' </summary>
    Private Sub Dwg_Sub_Tabelas_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Dwg_Vw_Un_Consumidor_Sit_Pos_Vip.CellDoubleClick

        Dim vId As Double = 0

        Try
            ' A double-click on the column header gives RowIndex -1 and is ignored.
            If e.RowIndex >= 0 Then

                ' sender is typed Object, so Rows and SelectedRows are resolved late, at run time.
                With sender

                    If .Rows.Count > 0 Then
                        If .SelectedRows.Count > 0 Then
                            ' Reads the first selected row, not e.RowIndex. A non-numeric id
                            ' becomes 0, and an empty cell makes ToString throw, which the Catch
                            ' below absorbs, so nothing loads.
                            vId = CDbl(IIf(IsNumeric(.SelectedRows(0).Cells("id").Value.ToString), .SelectedRows(0).Cells("id").Value.ToString, 0))
                        End If
                    End If

                End With

            End If


            If vId > 0 Then
                ' The grid itself is passed on, because Load_Ponto_Referencia takes its table name
                ' from the grid's Name.
                Load_Ponto_Referencia(sender, vId)
            End If

        Catch ex As Exception

        End Try

    End Sub
#End Region 'Método - Dwg_Sub_Tabelas_CellDoubleClick

#Region "Método - Load_Ponto_Referencia"
    ''' <summary>
    ''' Copies one row of the grid's table, found by pId, into the address, distribution, network,
    ''' region and notable-point boxes, then sets the deadline date from the region and the deadline
    ''' type.
    ''' </summary>
    Private Sub Load_Ponto_Referencia(sender As Object, pId As Double)

        Dim vExist_Field As Boolean = False
        Dim vNome_Tabela As String
        Dim vSQL As String



        ' sender.Name is resolved late; the grid's Name decides which table is queried.
        vNome_Tabela = Clas_Pad_Pesq.Get_Table_Name(sender.Name)
        vSQL = ""

        Dim rs As New Recordset

        ' Any exception stops the fill where it happens, and the boxes already filled keep their
        ' new values.
        Try

            ' complemento_logradouro is read further down only when this check finds the column,
            ' since asking the recordset for a missing field would throw.
            vExist_Field = Valid_Exist_Column_Name(Clas_Main.Integracao.BD_Falcon, vNome_Tabela, "complemento_logradouro")

            vSQL = "SELECT * FROM " + Integracao.BD_Falcon + "." + vNome_Tabela
            ' pId is concatenated as a number, so an Id of 15 gives "WHERE `id` = 15".
            vSQL += " WHERE `id` = " & pId

            ' The recordset is read only when Query_Consult returns True.
            If Query_Consult(vSQL, rs, True, True) Then

                With rs

                    ' An ADODB State of 1 means the recordset is open.
                    If .State = 1 Then
                        ' `id` selects at most one row here, and only the current row is read.
                        If .RecordCount > 0 Then

                            ' Each box gets "" for a DBNull column, or the column value converted
                            ' to text.
                            Txt_Id_Cep_Uf.Text = IIf(IsDBNull(.Fields("id_uf").Value), "", .Fields("id_uf").Value)
                            Txt_Sg_Cep_Uf.Text = IIf(IsDBNull(.Fields("sg_uf").Value), "", .Fields("sg_uf").Value)
                            Txt_Ds_Cep_Uf.Text = IIf(IsDBNull(.Fields("ds_uf").Value), "", .Fields("ds_uf").Value)

                            Txt_Id_Cep_Cidade.Text = IIf(IsDBNull(.Fields("id_cidade").Value), "", .Fields("id_cidade").Value)

                            Txt_Ds_Cep_Cidade.Text = IIf(IsDBNull(.Fields("ds_cidade").Value), "", .Fields("ds_cidade").Value)

                            Txt_Id_Cep_Distrito.Text = IIf(IsDBNull(.Fields("id_distrito").Value), "", .Fields("id_distrito").Value)
                            Txt_Ds_Cep_Distrito.Text = IIf(IsDBNull(.Fields("ds_distrito").Value), "", .Fields("ds_distrito").Value)

                            Txt_Id_Cep_Bairro.Text = IIf(IsDBNull(.Fields("id_bairro").Value), "", .Fields("id_bairro").Value)
                            Txt_Ds_Cep_Bairro.Text = IIf(IsDBNull(.Fields("ds_bairro").Value), "", .Fields("ds_bairro").Value)

                            Txt_Id_Cep_Logradouro.Text = IIf(IsDBNull(.Fields("id_logradouro").Value), "", .Fields("id_logradouro").Value)
                            Txt_Ds_Cep_Logradouro.Text = IIf(IsDBNull(.Fields("ds_logradouro").Value), "", .Fields("ds_logradouro").Value)
                            If vExist_Field Then
                                Txt_Complemento_Logradouro.Text = IIf(IsDBNull(.Fields("complemento_logradouro").Value), "", .Fields("complemento_logradouro").Value)
                            End If

                            '---Consulta Dados de Distribuidora

                            Txt_Id_Distribuidora.Text = IIf(IsDBNull(.Fields("id_distribuidora").Value), "", .Fields("id_distribuidora").Value)
                            Txt_Sg_Distribuidora.Text = IIf(IsDBNull(.Fields("sg_distribuidora").Value), "", .Fields("sg_distribuidora").Value)
                            Txt_Ds_Distribuidora.Text = IIf(IsDBNull(.Fields("ds_distribuidora").Value), "", .Fields("ds_distribuidora").Value)

                            '---Consulta Dados de Conjunto Eletrico
                            Txt_Id_Conjunto_Eletrico.Text = IIf(IsDBNull(.Fields("id_conjunto_eletrico").Value), "", .Fields("id_conjunto_eletrico").Value)
                            Txt_Sg_Conjunto_Eletrico.Text = IIf(IsDBNull(.Fields("sg_conjunto_eletrico").Value), "", .Fields("sg_conjunto_eletrico").Value)
                            Txt_Ds_Conjunto_Eletrico.Text = IIf(IsDBNull(.Fields("ds_conjunto_eletrico").Value), "", .Fields("ds_conjunto_eletrico").Value)

                            '---Consulta Dados de Subestação
                            Txt_Id_Subestacao.Text = IIf(IsDBNull(.Fields("id_subestacao").Value), "", .Fields("id_subestacao").Value)
                            Txt_Sg_Subestacao.Text = IIf(IsDBNull(.Fields("sg_subestacao").Value), "", .Fields("sg_subestacao").Value)
                            Txt_Ds_Subestacao.Text = IIf(IsDBNull(.Fields("ds_subestacao").Value), "", .Fields("ds_subestacao").Value)

                            '--Consulta Dados de Alimentador.
                            Txt_Id_Alimentador.Text = IIf(IsDBNull(.Fields("id_alimentador").Value), "", .Fields("id_alimentador").Value)
                            Txt_Sg_Alimentador.Text = IIf(IsDBNull(.Fields("sg_alimentador").Value), "", .Fields("sg_alimentador").Value)
                            Txt_Ds_Alimentador.Text = IIf(IsDBNull(.Fields("ds_alimentador").Value), "", .Fields("ds_alimentador").Value)

                            '--Consulta Dados de Regiao.

                            Txt_Id_Regiao.Text = IIf(IsDBNull(.Fields("id_regiao").Value), "", .Fields("id_regiao").Value)
                            Txt_Sg_Regiao.Text = IIf(IsDBNull(.Fields("sg_regiao").Value), "", .Fields("sg_regiao").Value)
                            Txt_Ds_Regiao.Text = IIf(IsDBNull(.Fields("ds_regiao").Value), "", .Fields("ds_regiao").Value)

                            ' Region 3 takes the rural deadline, and every other region takes the
                            ' urban one; for example, Txt_Id_Regiao "3" copies Txt_Prazo_Bt_Rural.
                            Select Case Txt_Id_Regiao.Text
                                Case 3

                                    Txt_Prazo_Padrao.Text = Txt_Prazo_Bt_Rural.Text

                                Case Else

                                    Txt_Prazo_Padrao.Text = Txt_Prazo_Bt_Urbano.Text

                            End Select

                            ' A non-numeric deadline leaves Dtp_Dt_Limite unchanged.
                            If IsNumeric(Txt_Prazo_Padrao.Text) Then
                                If CDbl(Txt_Prazo_Padrao.Text) = 0 Then
                                    ' A deadline of 0 falls back to 30 units.
                                    Txt_Prazo_Padrao.Text = "30"
                                End If

                                ' A deadline type starting with "D" counts days, and any other
                                ' counts hours. A deadline of 30 gives opening plus 30 days, or
                                ' opening plus 30 hours.
                                If Microsoft.VisualBasic.Left(Txt_Sg_Tipo_Prazo.Text, 1) = "D" Then
                                    Dtp_Dt_Limite.Value = DateAdd(DateInterval.Day, CDbl(Txt_Prazo_Padrao.Text), Dtp_Dt_Abertura.Value)
                                Else
                                    Dtp_Dt_Limite.Value = DateAdd(DateInterval.Hour, CDbl(Txt_Prazo_Padrao.Text), Dtp_Dt_Abertura.Value)
                                End If
                            End If

                            '---Consulta Dados Ponto_Notavel
                            Txt_Id_Ponto_Notavel.Text = IIf(IsDBNull(.Fields("id_ponto_notavel").Value), "", .Fields("id_ponto_notavel").Value)
                            Txt_Sg_Ponto_Notavel.Text = IIf(IsDBNull(.Fields("sg_ponto_notavel").Value), "", .Fields("sg_ponto_notavel").Value)
                            Txt_Ds_Ponto_Notavel.Text = IIf(IsDBNull(.Fields("ds_ponto_notavel").Value), "", .Fields("ds_ponto_notavel").Value)


                            ' For a point that Get_Tipo_Ponto_Notavel_Virtual flags, the Id is
                            ' replaced by the one Get_Ponto_Notavel returns, and its sigla and
                            ' descricao are re-read from istrTabela_Ponto_Notavel. A non-numeric
                            ' Id is passed as 0.
                            If Get_Tipo_Ponto_Notavel_Virtual(IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text), Txt_Id_Ponto_Notavel.Text, 0)) Then
                                Txt_Id_Ponto_Notavel.Text = CStr(Get_Ponto_Notavel(IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text), Txt_Id_Ponto_Notavel.Text, 0), 0, 0))
                                Txt_Sg_Ponto_Notavel.Text = Get_Value_Field_Table("`sigla`", istrTabela_Ponto_Notavel, "`id` = " & CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text), Txt_Id_Ponto_Notavel.Text, 0)), "", Clas_Main.Integracao.BD_Falcon, True, False)
                                Txt_Ds_Ponto_Notavel.Text = Get_Value_Field_Table("`descricao`", istrTabela_Ponto_Notavel, "`id` = " & CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text), Txt_Id_Ponto_Notavel.Text, 0)), "", Clas_Main.Integracao.BD_Falcon, True, False)

                            End If

                            ' Coordinates are loaded only for a positive notable-point Id;
                            ' otherwise Txt_F_Nox and Txt_F_Noy keep their earlier text.
                            If CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text), Txt_Id_Ponto_Notavel.Text, 0)) > 0 Then

                                '--Carrega valores referente ao nox e noy.
                                Txt_F_Nox.Text = Get_Value_Field_Table("`r_nox`", istrTabela_Ponto_Notavel, "`id` = " & CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text), Txt_Id_Ponto_Notavel.Text, 0)), 0, Clas_Main.Integracao.BD_Falcon, True, False)
                                Txt_F_Noy.Text = Get_Value_Field_Table("`r_noy`", istrTabela_Ponto_Notavel, "`id` = " & CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text), Txt_Id_Ponto_Notavel.Text, 0)), 0, Clas_Main.Integracao.BD_Falcon, True, False)

                                '--Formatada o txt de Noy e Nox.
                                Txt_F_Nox.Text = Format(CDbl(IIf(IsNumeric(Txt_F_Nox.Text), Txt_F_Nox.Text, 0)), "#,###0.000")
                                Txt_F_Noy.Text = Format(CDbl(IIf(IsNumeric(Txt_F_Noy.Text), Txt_F_Noy.Text, 0)), "#,###0.000")


                            End If


                        End If
                        ' Closing here means the Finally block sees a State other than 1 and does
                        ' not close a second time.
                        .Close()
                    End If

                End With

            End If

        Catch erro As Exception

        Finally
            ' The recordset is closed and released even when the query or a field read throws.
            If rs.State = 1 Then rs.Close()
            ' Releases the recordset reference once it has been closed, whatever path led here.
            rs = Nothing
        End Try

    End Sub
#End Region 'Método - Load_Ponto_Referencia

End Class
#End Region 'Class Frm_Operacao_Os

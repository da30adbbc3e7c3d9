' A form for searching consumer units and for browsing commercial classifications. Searching
' builds a single-column filter from the chosen column in Cbx_Vw_Un_Consumidor_Sit_Pos_Vip and the
' typed criterion, then fills Dwg_Un_Consumidor from the consumer-unit view. On load, the bottom
' toolbar is built from the active commercial classification groups: each group becomes a dropdown
' button, and that group's active classifications become its menu items. The constructor stores
' the owner callback name and the criterion, which the closing event and the toolbar setup use
' later. Ctrl and Escape key combinations are routed to the same toolbar buttons as mouse clicks.
Imports System.ComponentModel
Imports ADODB
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic.Clas_Pad_Pesq

Public Class Frm_Operacao_Os_Comercial
    ' Variáveis locais
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Record id passed to the constructor; it stays 0 unless a positive Id was given.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form that is invoked by name on closing; an empty value means
    ''' no callback.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    Private istr_Table_Name As String = String.Empty

    Sub New(Optional ByVal Method_Exclude_Form_List As String = "",
            Optional ByVal Id As Double = 0,
            Optional ByVal Criterion_Owner As String = "")

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        istr_Method_Exclude_Form_List = Method_Exclude_Form_List
        ' Kept as a field because it is read again in the Load event and in the toolbar setup.
        istr_Criterion_Owner = Criterion_Owner

        ' Only a positive Id sets up the option bar for the criterion owner and enables Save; with
        ' the default 0, both keep their designer state.
        If Id > 0 Then
            idbl_Ctrl_Ids = Id
            Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True
        End If

    End Sub

    Private Sub Frm_Operacao_Os_Comercial_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Objetivo: Evento Load (carrega dados no carregamento do formulario)
        ' Parametros: Nenhum
        ' Retorno: Nenhum

        If Not Me.Owner Is Nothing Then
            Me.Icon = Me.Owner.Icon
            ' Only owners whose Name contains the list-form prefix get the centering and the
            ' downward shift; any other owner only passes on its icon.
            If Me.Owner.Name.Contains(Falcon_Dic.Clas_Objetos.CO_Form_List_Prefix) Then
                Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30 ' Chumbado deslocar 30 pixel´s para baixo
            End If
        End If

        If istr_Criterion_Owner.Trim.Length = 0 Then

        Else

        End If

        ' Filtro Un Consumidor
        Falcon_Dic.Mod_Principal.Load_ComboBoxFilter(Cbx_Vw_Un_Consumidor_Sit_Pos_Vip, Integracao.BD_Falcon, Integracao.BD_Falcon, True)

        ' Carrega barra menu dinamica
        Carrega_Barra_Inferior_Dinamica()

    End Sub

    ''' <summary>
    ''' Runs after FormClosing, so the owner callback has already received this instance before the
    ''' form is disposed here.
    ''' </summary>
    Private Sub Frm_Operacao_Os_Comercial_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Objetivo: Evento fechamento do formulario
        ' Parametros: Nenhum
        ' Retorno: Nenhum

        If Not Me.Owner Is Nothing Then
            ' Returns focus to the owner visually, because this form is about to go away.
            Me.Owner.BringToFront()
        End If

        Me.Dispose()

    End Sub

    Private Sub Frm_Operacao_Os_Comercial_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Objetivo: Evento form closing
        ' Parametros: Nenhum
        ' Retorno: Nenhum

        If Not Me.Owner Is Nothing Then
            If Me.istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                ' Late-bound call: the owner must expose a method with exactly this name that
                ' takes one argument, and it receives this form.
                CallByName(Me.Owner, Me.istr_Method_Exclude_Form_List, CallType.Method, Me) ' Metodo para Beconado tela principal
            End If
        End If

    End Sub

    Private Sub Frm_Operacao_Os_Comercial_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Objetivo: trata o acionamento das toolbars pelo teclado
        ' Parametros: eventos de teclado
        ' Retorno: Nenhum

        If e.Control Then
            Select Case e.KeyCode
                Case Keys.N
                    e.SuppressKeyPress = True
                    Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S
                    e.SuppressKeyPress = True
                    Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E
                    e.SuppressKeyPress = True
                    Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L
                    e.SuppressKeyPress = True
                    Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I
                    e.SuppressKeyPress = True
                    Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P
                    e.SuppressKeyPress = True
                Case Keys.F
                    e.SuppressKeyPress = True
                    ' A disabled Close button makes Ctrl+F (and Escape below) click New instead,
                    ' so the same key either closes the form or starts a new record.
                    If Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
            End Select
        Else
            Select Case e.KeyCode
                Case Keys.Escape
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' Enter acts like Tab: focus goes forward through tab-stop controls, including
                ' nested ones, and does not wrap after the last one.
                Case Keys.Enter
                    e.SuppressKeyPress = True
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
            End Select
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        ' Objetivo: Evento que trata do evento de clique do botão fechar
        ' Parametros: nenhum
        ' Retorno: nenhum

        Me.Close()

    End Sub

    Private Sub Localizar()
        ' Objetivo: Consulta dados digitados
        ' Parametros: nenhum
        ' Retorno: nenhum

        Dim istr_Where As String = ""

        ' Any error from the filter or the grid load only shows a message box, and the grid keeps
        ' whatever it held before.
        Try
            ' Filtro Un Consumidor
            If Me.Txt_Criterio_Pesquisa.Text.Trim <> "" Then
                If Me.Cbx_Vw_Un_Consumidor_Sit_Pos_Vip.Items.Count > 0 Then
                    ' The filter applies only when the combo's selected key is a positive number.
                    ' A key of 0 means no column was chosen, and the grid is loaded with an empty
                    ' filter. A non-numeric key makes Convert.ToInt64 throw, which ends in the
                    ' catch below.
                    If Convert.ToInt64(Falcon_Dic.Mod_Principal.GetKey_ComboBoxFilter(Cbx_Vw_Un_Consumidor_Sit_Pos_Vip)) > 0 Then
                        ' Example: column "cpf" and text " 123 " give the filter `cpf` = '123' ;
                        ' the column name is back-quoted, and the trimmed value goes through
                        ' Set_String_MySql before it is quoted.
                        istr_Where = "`" & Falcon_Dic.Mod_Principal.GetColumnName_ComboBoxFilter(Cbx_Vw_Un_Consumidor_Sit_Pos_Vip) & "` = '" & Falcon_Sup.Clas_Main.Set_String_MySql(Me.Txt_Criterio_Pesquisa.Text.Trim, False) & "' "
                    End If
                End If
            End If

            Falcon_Dic.Mod_DataGrid.Carrega_DataGrid_Fill(Dwg_Un_Consumidor, Integracao.BD_Falcon, Integracao.BD_Falcon, _
                                                          Falcon_Dic.Clas_Pad_Pesq.istrTabela_Un_Consumidor_Sit_Pos_Vip_Visao, _
                                                          istr_Where, "")
            ' Sizing columns to the displayed cells keeps the cost down on large result sets,
            ' because only visible rows are measured.
            Dwg_Un_Consumidor.AutoResizeColumns(System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells)

        Catch ex As Exception
            MsgBox("erro " & ex.Message)
        End Try

    End Sub

    Private Sub Btn_Pesquisar_Click(sender As Object, e As EventArgs) Handles Btn_Pesquisar.Click
        ' Objetivo: Evento clique botao pesquisar
        ' Parametros: nenhum
        ' Retorno: nenhum

        Call Localizar()

    End Sub


    ''' <summary>
    ''' Called once from Load; running it again would append a second set of group buttons to the
    ''' existing ones.
    ''' </summary>
    Private Sub Carrega_Barra_Inferior_Dinamica()
        ' Objetivo: Trata a criação da barra menu dinamica
        ' Parametros: nenhum
        ' Retorno: nenhum

        Dim idbl_Id_Grupo_Classificacao_Comercial As Double = 0
        Dim istr_Sigla_Grupo_Classificacao_Comercial As String = ""
        Dim istr_Nome_Grupo_Classificacao_Comercial As String = ""
        Dim iimg_Imagem_Grupo_Classificacao_Comercial As Image = Nothing
        Dim istr_SQL As String = ""
        Dim irs_Grupo_Classificacao_Comercial As New ADODB.Recordset
        Dim idp_Dropdown As ToolStripDropDownButton = Nothing

        Try

            ' Carrega grupos comerciais
            istr_SQL = "SELECT * FROM " & Integracao.BD_Falcon &
                 "." & Falcon_Dic.Clas_Pad_Pesq.istrTabela_Tipo_Grupo_Clas_Com & " " &
                 "WHERE `ativo` = 1"
            ' The group buttons are created in the order the query returns the rows; no ORDER BY
            ' is given.
            If Falcon_Sup.Clas_MySQL.Query_Consult(istr_SQL, irs_Grupo_Classificacao_Comercial, True, True) Then
                With irs_Grupo_Classificacao_Comercial
                    ' State 1 is ADO's open state; a recordset that did not open is skipped
                    ' without an error.
                    If .State = 1 Then
                        If .RecordCount > 0 Then
                            Do While Not .EOF
                                ' DBNull values become 0 or an empty string. IIf evaluates both
                                ' branches, so the field is read twice.
                                idbl_Id_Grupo_Classificacao_Comercial = IIf(IsDBNull(.Fields("id").Value), 0, .Fields("id").Value)
                                istr_Sigla_Grupo_Classificacao_Comercial = IIf(IsDBNull(.Fields("sigla").Value), "", .Fields("sigla").Value)
                                istr_Nome_Grupo_Classificacao_Comercial = IIf(IsDBNull(.Fields("descricao").Value), "", .Fields("descricao").Value)
                                ' A group whose BLOB yields no image gets a text-only button in
                                ' the Else branch.
                                iimg_Imagem_Grupo_Classificacao_Comercial = Falcon_Sup.Clas_Main.GetImageFromBLOB(.Fields("imagem_grupo").Value)
                                ' Trata itens dropdown
                                If Not iimg_Imagem_Grupo_Classificacao_Comercial Is Nothing Then
                                    idp_Dropdown = New ToolStripDropDownButton(istr_Nome_Grupo_Classificacao_Comercial, iimg_Imagem_Grupo_Classificacao_Comercial)
                                Else
                                    idp_Dropdown = New ToolStripDropDownButton(istr_Nome_Grupo_Classificacao_Comercial)
                                End If

                                ' The group id travels in Tag as text, and Name is derived from
                                ' sigla. For example, sigla "COM.1" gives the name "tsddb_COM_1".
                                idp_Dropdown.Tag = idbl_Id_Grupo_Classificacao_Comercial.ToString
                                idp_Dropdown.Name = "tsddb_" & istr_Sigla_Grupo_Classificacao_Comercial.Replace(".", "_").Trim
                                Tsp_Barra_Inferior_Dinamica.Items.Add(idp_Dropdown)

                                ' Carrega menu dinamico
                                Carrega_Menu_Dinamico(idp_Dropdown, idbl_Id_Grupo_Classificacao_Comercial)

                                .MoveNext()
                            Loop
                        End If
                        .Close()
                    End If
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The recordset is closed here only if it is still open, so the normal-path Close
            ' above and an exception both end with a closed recordset.
            If irs_Grupo_Classificacao_Comercial.State = 1 Then irs_Grupo_Classificacao_Comercial.Close()
            irs_Grupo_Classificacao_Comercial = Nothing
        End Try


    End Sub

    ''' <summary>
    ''' The button is filled in place, and its Name is used as the prefix for each item Name.
    ''' </summary>
    Private Sub Carrega_Menu_Dinamico(ByRef pToolStripDropDownButton As ToolStripDropDownButton, _
                                      ByVal pId_Tipo_Grupo_Clas_Com As Double)
        ' Objetivo: Carrega itens do menu dinamico
        ' Parametros: Nenhum
        ' Retorno: Nenhum

        Dim idbl_Id As Double = 0
        Dim istr_Sigla As String = ""
        Dim istr_Nome As String = ""
        Dim istr_Nome_Modificado As String = ""
        Dim istr_SQL As String = ""
        Dim irs_Sub_Menu As New ADODB.Recordset
        Dim idp_DropItem As ToolStripMenuItem = Nothing

        ' An error is shown, and the button keeps only the items added before the failure.
        Try

            ' Carrega classificações comerciais do grupo
            istr_SQL = "SELECT * FROM " & Integracao.BD_Falcon &
                 "." & Falcon_Dic.Clas_Pad_Pesq.istrTabela_Tipo_Classificacao_Comercial & " " &
                 "WHERE `ativo` = 1 AND `id_tipo_grupo_clas_com` = " & pId_Tipo_Grupo_Clas_Com
            If Falcon_Sup.Clas_MySQL.Query_Consult(istr_SQL, irs_Sub_Menu, True, True) Then
                With irs_Sub_Menu
                    If .State = 1 Then
                        If .RecordCount > 0 Then
                            Do While Not .EOF
                                idbl_Id = IIf(IsDBNull(.Fields("id").Value), 0, .Fields("id").Value)
                                istr_Sigla = IIf(IsDBNull(.Fields("sigla").Value), "", .Fields("sigla").Value)
                                istr_Nome = IIf(IsDBNull(.Fields("descricao").Value), "", .Fields("descricao").Value)
                                ' Example: a 75-character description shows its first 60
                                ' characters plus "..." (63 in total), and one of exactly 60
                                ' characters shows unchanged.
                                istr_Nome_Modificado = Strings.Left(istr_Nome, 60) & IIf(Len(istr_Nome) > 60, "...", "") ' Chumbado 60 caracteres

                                ' Adiciona o dropdownitens
                                idp_DropItem = New ToolStripMenuItem(istr_Sigla & " - " & istr_Nome_Modificado)
                                With idp_DropItem
                                    .Tag = idbl_Id.ToString
                                    ' For a button named "tsddb_COM_1" and sigla "A.2", the item
                                    ' is named "tsddb_COM_1_tsmi_A_2".
                                    .Name = pToolStripDropDownButton.Name & "_tsmi_" & istr_Sigla.Replace(".", "_").Trim
                                    ' The tooltip carries the full description only when the label
                                    ' was shortened; otherwise it is cleared so no tooltip
                                    ' appears.
                                    If Len(istr_Nome) > 60 Then
                                        .AutoToolTip = True
                                        .ToolTipText = istr_Nome
                                    Else
                                        .AutoToolTip = False
                                        .ToolTipText = ""
                                    End If
                                End With
                                ' Every item, in every group, shares this one click handler and is
                                ' told apart only by its Text, Tag and Name.
                                AddHandler idp_DropItem.Click, AddressOf Testa_Menu_DropDownItens
                                pToolStripDropDownButton.DropDownItems.Add(idp_DropItem)
                                .MoveNext()
                            Loop
                        End If
                    End If
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Unlike the group query, this recordset is closed only here, on both the success and
            ' the error path.
            If irs_Sub_Menu.State = 1 Then irs_Sub_Menu.Close()
            irs_Sub_Menu = Nothing
        End Try


    End Sub

    Private Sub Testa_Menu_DropDownItens(sender As Object, e As EventArgs)
        ' Late-bound access on sender: it shows the clicked item's label, its classification id
        ' from Tag, and its generated Name, one per line.
        MsgBox(sender.Text.ToString & vbCrLf & sender.Tag.ToString & vbCrLf & sender.Name.ToString)
    End Sub


End Class

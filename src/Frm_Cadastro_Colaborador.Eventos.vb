Partial Public Class Frm_Cadastro_Colaborador
    Inherits System.Windows.Forms.Form

    Dim istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Holds the Id passed in only when it is greater than zero.
    ''' </summary>
    Dim idbl_Ctrl_Ids As Double = 0
    Dim ibln_control_search As Boolean = True
    Dim istr_Method_Exclude_Form_List As String = String.Empty
    Dim istr_Table_Name As String = String.Empty
    Dim istr_View_Name As String = String.Empty
    Dim itbl_Categoria_Cnh As DataTable

    Public Sub New(Optional Method_Exclude_Form_List As String = "", Optional ByVal Id As Double = 0, Optional Criterion_Owner As String = "")

        InitializeComponent()

        istr_Method_Exclude_Form_List = Method_Exclude_Form_List

        '*** Sessão Relacionamento.
        istr_Criterion_Owner = Criterion_Owner

        '*** Captura o nome da tabela.
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"

        '*** Verifica existencia de view.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' Clearing the name makes Initialize_Controls fall back to the table when no view exists.
        If Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") = False Then
            istr_View_Name = String.Empty
        End If


        ' Field metadata loads on a background thread while Localizar runs below, so
        ' ICtrl_Fields_Control_Search may still be Nothing during the rest of the constructor.
        ' IsBackground keeps this thread from holding the process open after the form closes.
        Dim Proc_Load As New System.Threading.Thread(AddressOf Initialize_Controls)
        Proc_Load.IsBackground = True
        Proc_Load.Start()

        ' An Id of zero or less loads no record, and idbl_Ctrl_Ids stays 0.
        If Id > 0 Then

            '*** Controle do Id.
            idbl_Ctrl_Ids = Id

            '*** Para quando já existir o cadastro.
            Localizar(Id, Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)

            '*** Inicializar a barra de opções os botões padrões.
            Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, Me.istr_Criterion_Owner)

        End If

    End Sub

    Private Sub Initialize_Controls()
        ' The view is used when one exists, otherwise the table, with backticks stripped in both
        ' cases.
        Me.ICtrl_Fields_Control_Search = Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me, CStr(IIf(Me.istr_View_Name.Trim.Length = 0, Me.istr_Table_Name.Replace("`", ""), Me.istr_View_Name.Replace("`", ""))), 0, "", False)
    End Sub
    ''' <summary>
    ''' Puts the default Ids into the Setor, Profissão and Cbo fields and resets the photo.
    ''' </summary>
    Private Sub Initialize_Value_Default()

        '*** Inicializar o campo Setor (Passar o Id padrão no campo).
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Setor, Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Setor.Name))

        '*** Inicializar o campo Profissão (Passar o Id padrão no campo).
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Profissao, Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Profissao.Name))

        '*** Inicializar o campo Cbo (Passar o Id padrão no campo).
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Cbo, Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Cbo.Name), , Falcon_Sup.Clas_Main.Integracao.BD_Cbo_Nss)

        '*** Inicializar imagem para o usuário.
        Me.Pbx_Imagem_Colaborador.Image = Nothing
        ' The image is cleared first so that only the no-image placeholder shows.
        Falcon_Sup.Mod_Hand.Initialize_Photo(Me.Pbx_Imagem_Colaborador, Falcon_Dic.Clas_Objetos.CO_PictureBox_No_Image)

    End Sub


    ''' <summary>
    ''' The field controls. The constructor may call Localizar before the background thread has filled the list,
    ''' so where it is still Nothing it is built here.
    ''' </summary>
    Private Function Get_Fields_Control() As System.Windows.Forms.Control()
        If Me.ICtrl_Fields_Control_Search Is Nothing Then Initialize_Controls()
        Return Me.ICtrl_Fields_Control_Search
    End Function

    ''' <summary>The view when one exists, else the table.</summary>
    Private Function Get_Source_Name() As String
        Return CStr(IIf(Me.istr_View_Name.Trim.Length = 0, Me.istr_Table_Name, Me.istr_View_Name))
    End Function

    ''' <summary>
    ''' Opens the employee that pNavigate reaches from pId (CO_Navigate_Broad: pId itself), inside the owner's
    ''' criterion; where there is none (an unknown Id, the end of the table) the open record stays.
    ''' </summary>
    Private Sub Localizar(ByVal pId As Double, ByVal pNavigate As Integer)
        Dim vId As Double = Falcon_Dic.Clas_Objetos.Navigate_Id(Me.istr_Table_Name, pId, pNavigate, Me.istr_Criterion_Owner, Falcon_Sup.Clas_Main.Integracao.BD_Falcon)

        If vId > 0 Then
            Falcon_Dic.Clas_Objetos.Load_Record(Get_Fields_Control(), Get_Source_Name(), vId, Falcon_Sup.Clas_Main.Integracao.BD_Falcon)
            Me.idbl_Ctrl_Ids = vId
            Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, Me.istr_Criterion_Owner)
        End If
    End Sub

    Private Sub Frm_Cadastro_Colaborador_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Objetivo: Evento Load (carrega dados no carregamento do formulario)

        If Not Me.Owner Is Nothing Then
            Me.Icon = Me.Owner.Icon
            If Me.Owner.Name.Contains(Falcon_Dic.Clas_Objetos.CO_Form_List_Prefix) Then
                Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30 ' Chumbado deslocar 30 pixel´s para baixo
            End If
        End If

        '*** Categorias de CNH.
        Me.itbl_Categoria_Cnh = Falcon_Sup.Clas_MySQL.Get_Data_Table("SELECT `sigla`, `descricao` FROM " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & ".`categoria_cnh` WHERE `ativo` = 1 ORDER BY `id`")
        For Each vRow As DataRow In Me.itbl_Categoria_Cnh.Rows
            Me.Cbx_Categoria_Cnh.Items.Add(vRow("sigla").ToString)
        Next

        ' The combo had no items when the constructor opened the record, so the record is shown again; where the
        ' constructor found none (an unknown Id), Txt_Id is still 0 and a new record starts.
        If Val(Me.Txt_Id.Text) > 0 Then
            Localizar(Val(Me.Txt_Id.Text), Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)
        Else
            Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
        End If

    End Sub

    Private Sub Cbx_Categoria_Cnh_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Cbx_Categoria_Cnh.SelectedIndexChanged
        Me.Lbl_Ajuda_Categoria.Text = If(Me.Cbx_Categoria_Cnh.SelectedIndex < 0, "", Me.itbl_Categoria_Cnh.Rows(Me.Cbx_Categoria_Cnh.SelectedIndex)("descricao").ToString)
    End Sub

    Private Sub Frm_Cadastro_Colaborador_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        If Not Me.Owner Is Nothing Then
            Me.Owner.BringToFront()
        End If

        Me.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Colaborador_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If Not Me.Owner Is Nothing Then
            If Me.istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                CallByName(Me.Owner, Me.istr_Method_Exclude_Form_List, CallType.Method, Me) ' Metodo para Beconado tela principal
            End If
        End If
    End Sub

    Private Sub Frm_Cadastro_Colaborador_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Objetivo: trata o acionamento das toolbars pelo teclado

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
                Case Keys.F
                    e.SuppressKeyPress = True
                    Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
            End Select
        Else
            Select Case e.KeyCode
                Case Keys.Escape
                    e.SuppressKeyPress = True
                    Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                ' The key still reaches the active control, so Txt_Id and Txt_Id_X load their row on Enter.
                Case Keys.Enter
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
            End Select
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Falcon_Dic.Clas_Objetos.Clear_Record(Get_Fields_Control(), Me.istr_Table_Name, Falcon_Sup.Clas_Main.Integracao.BD_Falcon)
        Me.idbl_Ctrl_Ids = 0
        Me.Txt_Id.Text = "0"
        Initialize_Value_Default()
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = False
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Try
            Me.idbl_Ctrl_Ids = Falcon_Dic.Clas_Objetos.Save_Record(Get_Fields_Control(), Me.istr_Table_Name, Val(Me.Txt_Id.Text), Falcon_Sup.Clas_Main.Integracao.BD_Falcon)
            Me.Txt_Id.Text = Me.idbl_Ctrl_Ids.ToString
            Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, Me.istr_Criterion_Owner)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        If MsgBox("Confirma a exclusão do colaborador " & Me.Txt_Id.Text & "?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Falcon_Dic.Clas_Objetos.Delete_Record(Me.istr_Table_Name, Val(Me.Txt_Id.Text), Falcon_Sup.Clas_Main.Integracao.BD_Falcon)
            Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click
        Localizar(Falcon_Dic.Frm_Pesquisa.Pesquisar(Me, Get_Source_Name().Replace("`", ""), Falcon_Sup.Clas_Main.Integracao.BD_Falcon, False), Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Falcon_Rel.mRelat.Imprimir_Campos(Me, Get_Fields_Control())
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Navegar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        ' Primeiro, Anterior, Proximo and Ultimo are CO_Navigate_First to CO_Navigate_Last in that order.
        Localizar(Val(Me.Txt_Id.Text), Array.IndexOf({Me.Tsp_Barra_Opcoes_Tsb_Primeiro, Me.Tsp_Barra_Opcoes_Tsb_Anterior, Me.Tsp_Barra_Opcoes_Tsb_Proximo, Me.Tsp_Barra_Opcoes_Tsb_Ultimo}, sender) + Falcon_Dic.Clas_Objetos.CO_Navigate_First)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    ''' <summary>Makes the open employee the default one: padrao 1 on it and 0 on the others.</summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        If Val(Me.Txt_Id.Text) > 0 Then
            Falcon_Sup.Clas_MySQL.Execute_Command("UPDATE " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & "." & Me.istr_Table_Name & " SET `padrao` = (`id` = @p0)", Val(Me.Txt_Id.Text))
        End If
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            Localizar(Val(Me.Txt_Id.Text), Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)
            ' An unknown Id leaves the open record, so Txt_Id shows its Id again.
            Me.Txt_Id.Text = Me.idbl_Ctrl_Ids.ToString
        End If
    End Sub

    ''' <summary>Setor, Profissão and Cbo: Id + Enter shows the row (an unknown Id clears it).</summary>
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id_Setor.KeyDown, Txt_Id_Profissao.KeyDown, Txt_Id_Cbo.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            Falcon_Dic.Clas_Objetos.Fill_Sub_Table(sender, Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, sender.Name))
        End If
    End Sub

    Private Sub Btn_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Reg_Pri_Setor.Click, Btn_Reg_Ant_Setor.Click, Btn_Reg_Prox_Setor.Click, Btn_Reg_Ult_Setor.Click, Btn_Localiza_Setor.Click, Btn_Cadastro_Setor.Click,
                                                                             Btn_Reg_Pri_Profissao.Click, Btn_Reg_Ant_Profissao.Click, Btn_Reg_Prox_Profissao.Click, Btn_Reg_Ult_Profissao.Click, Btn_Localiza_Profissao.Click, Btn_Cadastro_Profissao.Click,
                                                                             Btn_Reg_Pri_Cbo.Click, Btn_Reg_Ant_Cbo.Click, Btn_Reg_Prox_Cbo.Click, Btn_Reg_Ult_Cbo.Click, Btn_Localiza_Cbo.Click, Btn_Cadastro_Cbo.Click
        Falcon_Dic.Clas_Objetos.Sub_Table_Button_Click(Me, sender)
    End Sub

    ''' <summary>Loads an image file chosen in Ofd_Imagens as the employee's photo.</summary>
    Private Sub Pbx_Imagem_Colaborador_DoubleClick(sender As Object, e As EventArgs) Handles Pbx_Imagem_Colaborador.DoubleClick
        If Me.Ofd_Imagens.ShowDialog(Me) = DialogResult.OK Then
            Me.Pbx_Imagem_Colaborador.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(Me.Ofd_Imagens.FileName)))
        End If
    End Sub

End Class

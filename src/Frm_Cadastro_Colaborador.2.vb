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

    Public Sub New(Optional Method_Exclude_Form_List As String = "", Optional ByVal Id As Double = 0, Optional Criterion_Owner As String = "")

        InitializeComponent()

        istr_Method_Exclude_Form_List = Method_Exclude_Form_List

        '*** Sessão Relacionamento.
        istr_Criterion_Owner = Criterion_Owner

        '*** Captura o nome da tabela.
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name.ToString()) & "`"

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


End Class

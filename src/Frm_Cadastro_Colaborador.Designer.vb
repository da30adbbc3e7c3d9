Partial Class Frm_Cadastro_Colaborador
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Tsp_Barra_Opcoes = New System.Windows.Forms.ToolStrip()
        Me.Tsp_Barra_Opcoes_Tsb_Novo = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Salvar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Excluir = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tss_Separator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barra_Opcoes_Tsb_Localizar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tss_Separator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Anterior = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Proximo = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tss_Separator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barra_Opcoes_Tsb_Fechar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tss_Separator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barra_Opcoes_Tsb_Padrao = New System.Windows.Forms.ToolStripButton()
        Me.Sts_Barra_Situacao = New System.Windows.Forms.StatusStrip()
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Gbx_Dados = New System.Windows.Forms.GroupBox()
        Me.Pnl_Cnh = New System.Windows.Forms.Panel()
        Me.Lbl_Categoria_Cnh = New System.Windows.Forms.Label()
        Me.Cbx_Categoria_Cnh = New System.Windows.Forms.ComboBox()
        Me.Lbl_Titulo_Ajuda_Categoria = New System.Windows.Forms.Label()
        Me.Lbl_Ajuda_Categoria = New System.Windows.Forms.Label()
        Me.Lbl_Foto = New System.Windows.Forms.Label()
        Me.Pbx_Imagem_Colaborador = New System.Windows.Forms.PictureBox()
        Me.Chk_Cnh_Possui = New System.Windows.Forms.CheckBox()
        Me.Chk_Cnh_Aviso_Vencimento = New System.Windows.Forms.CheckBox()
        Me.Txt_Nr_Carteira = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Validade = New System.Windows.Forms.Label()
        Me.Lbl_Nr_Carteira = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Validade = New System.Windows.Forms.DateTimePicker()
        Me.Dtp_Dt_Primeira = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Dt_Emissao = New System.Windows.Forms.Label()
        Me.Lbl_Dt_Primeira = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Emissao = New System.Windows.Forms.DateTimePicker()
        Me.Txt_Cpf = New System.Windows.Forms.TextBox()
        Me.Btn_Reg_Ult_Profissao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Profissao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Profissao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Profissao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Profissao = New System.Windows.Forms.Button()
        Me.Txt_Sg_Profissao = New System.Windows.Forms.TextBox()
        Me.Lbl_Profissao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Profissao = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Profissao = New System.Windows.Forms.Button()
        Me.Txt_Id_Profissao = New System.Windows.Forms.TextBox()
        Me.Btn_Reg_Ult_Cbo = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Cbo = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Cbo = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Cbo = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Cbo = New System.Windows.Forms.Button()
        Me.Txt_Sg_Cbo = New System.Windows.Forms.TextBox()
        Me.Lbl_Cbo = New System.Windows.Forms.Label()
        Me.Txt_Ds_Cbo = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Cbo = New System.Windows.Forms.Button()
        Me.Txt_Id_Cbo = New System.Windows.Forms.TextBox()
        Me.Btn_Reg_Ult_Setor = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Setor = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Setor = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Setor = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Setor = New System.Windows.Forms.Button()
        Me.Txt_Sg_Setor = New System.Windows.Forms.TextBox()
        Me.Lbl_Setor = New System.Windows.Forms.Label()
        Me.Txt_Ds_Setor = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Setor = New System.Windows.Forms.Button()
        Me.Txt_Id_Setor = New System.Windows.Forms.TextBox()
        Me.Txt_Email = New System.Windows.Forms.TextBox()
        Me.Lbl_Email = New System.Windows.Forms.Label()
        Me.Txt_Celular = New System.Windows.Forms.TextBox()
        Me.Lbl_Celular = New System.Windows.Forms.Label()
        Me.Txt_Telefone = New System.Windows.Forms.TextBox()
        Me.Lbl_Telefone = New System.Windows.Forms.Label()
        Me.Txt_Rg = New System.Windows.Forms.TextBox()
        Me.Lbl_Rg = New System.Windows.Forms.Label()
        Me.Lbl_Cpf = New System.Windows.Forms.Label()
        Me.Chk_Ativo = New System.Windows.Forms.CheckBox()
        Me.Txt_Descricao = New System.Windows.Forms.TextBox()
        Me.Lbl_Descricao = New System.Windows.Forms.Label()
        Me.Txt_Sigla = New System.Windows.Forms.TextBox()
        Me.Lbl_Sigla = New System.Windows.Forms.Label()
        Me.Txt_Id = New System.Windows.Forms.TextBox()
        Me.Lbl_Id = New System.Windows.Forms.Label()
        Me.Ttp_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
        Me.Ofd_Imagens = New System.Windows.Forms.OpenFileDialog()
        Me.Lbl_Id_User = New System.Windows.Forms.Label()
        Me.Txt_Id_User = New System.Windows.Forms.TextBox()
        Me.Tsp_Barra_Opcoes.SuspendLayout()
        Me.Sts_Barra_Situacao.SuspendLayout()
        Me.Gbx_Dados.SuspendLayout()
        Me.Pnl_Cnh.SuspendLayout()
        CType(Me.Pbx_Imagem_Colaborador, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Tsp_Barra_Opcoes
        '
        Me.Tsp_Barra_Opcoes.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Barra_Opcoes.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.Tsp_Barra_Opcoes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Opcoes_Tsb_Novo, Me.Tsp_Barra_Opcoes_Tsb_Salvar, Me.Tsp_Barra_Opcoes_Tsb_Excluir, Me.Tsp_Barra_Opcoes_Tss_Separator1, Me.Tsp_Barra_Opcoes_Tsb_Localizar, Me.Tsp_Barra_Opcoes_Tsb_Imprimir, Me.Tsp_Barra_Opcoes_Tss_Separator2, Me.Tsp_Barra_Opcoes_Tsb_Primeiro, Me.Tsp_Barra_Opcoes_Tsb_Anterior, Me.Tsp_Barra_Opcoes_Tsb_Proximo, Me.Tsp_Barra_Opcoes_Tsb_Ultimo, Me.Tsp_Barra_Opcoes_Tss_Separator3, Me.Tsp_Barra_Opcoes_Tsb_Fechar, Me.Tsp_Barra_Opcoes_Tss_Separator4, Me.Tsp_Barra_Opcoes_Tsb_Padrao})
        Me.Tsp_Barra_Opcoes.Location = New System.Drawing.Point(0, 0)
        Me.Tsp_Barra_Opcoes.Name = "Tsp_Barra_Opcoes"
        Me.Tsp_Barra_Opcoes.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Tsp_Barra_Opcoes.Size = New System.Drawing.Size(916, 54)
        Me.Tsp_Barra_Opcoes.TabIndex = 0
        Me.Tsp_Barra_Opcoes.Text = "ToolStrip1"
        '
        'Tsp_Barra_Opcoes_Tsb_Novo
        '
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Image = My.Resources.Resources.add
        Me.Tsp_Barra_Opcoes_Tsb_Novo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Novo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Name = "Tsp_Barra_Opcoes_Tsb_Novo"
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Size = New System.Drawing.Size(40, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Text = "&Novo"
        Me.Tsp_Barra_Opcoes_Tsb_Novo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tsb_Salvar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = False
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Image = My.Resources.Resources.accept
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Name = "Tsp_Barra_Opcoes_Tsb_Salvar"
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Size = New System.Drawing.Size(42, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text = "&Salvar"
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tsb_Excluir
        '
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = False
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Image = My.Resources.Resources.remove
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Name = "Tsp_Barra_Opcoes_Tsb_Excluir"
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Size = New System.Drawing.Size(46, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text = "&Excluir"
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tss_Separator1
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator1.Name = "Tsp_Barra_Opcoes_Tss_Separator1"
        Me.Tsp_Barra_Opcoes_Tss_Separator1.Size = New System.Drawing.Size(6, 54)
        '
        'Tsp_Barra_Opcoes_Tsb_Localizar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Image = My.Resources.Resources.search
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Name = "Tsp_Barra_Opcoes_Tsb_Localizar"
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Size = New System.Drawing.Size(57, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text = "&Localizar"
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tsb_Imprimir
        '
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Image = My.Resources.Resources.Impressora32x32
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Name = "Tsp_Barra_Opcoes_Tsb_Imprimir"
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Size = New System.Drawing.Size(57, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Text = "&Imprimir"
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tss_Separator2
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator2.Name = "Tsp_Barra_Opcoes_Tss_Separator2"
        Me.Tsp_Barra_Opcoes_Tss_Separator2.Size = New System.Drawing.Size(6, 54)
        '
        'Tsp_Barra_Opcoes_Tsb_Primeiro
        '
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Image = My.Resources.Resources.seta_primeiro32x32
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Name = "Tsp_Barra_Opcoes_Tsb_Primeiro"
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Text = "P&rimeiro"
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tsb_Anterior
        '
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Image = My.Resources.Resources.seta_anterior32x32
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Name = "Tsp_Barra_Opcoes_Tsb_Anterior"
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Text = "&Anterior"
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tsb_Proximo
        '
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Image = My.Resources.Resources.seta_proximo32x32
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Name = "Tsp_Barra_Opcoes_Tsb_Proximo"
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Text = "Pró&ximo"
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tsb_Ultimo
        '
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Image = My.Resources.Resources.seta_ultimo32x32
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Name = "Tsp_Barra_Opcoes_Tsb_Ultimo"
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Text = "Úl&timo"
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tss_Separator3
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Name = "Tsp_Barra_Opcoes_Tss_Separator3"
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Size = New System.Drawing.Size(6, 54)
        '
        'Tsp_Barra_Opcoes_Tsb_Fechar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Image = My.Resources.Resources.home
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Name = "Tsp_Barra_Opcoes_Tsb_Fechar"
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Size = New System.Drawing.Size(46, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Text = "&Fechar"
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tss_Separator4
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Name = "Tsp_Barra_Opcoes_Tss_Separator4"
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Size = New System.Drawing.Size(6, 54)
        '
        'Tsp_Barra_Opcoes_Tsb_Padrao
        '
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Image = My.Resources.Resources.start32x32
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Name = "Tsp_Barra_Opcoes_Tsb_Padrao"
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Size = New System.Drawing.Size(48, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Text = "Padrão"
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Sts_Barra_Situacao
        '
        Me.Sts_Barra_Situacao.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sts_Barra_Situacao_Tssl_Data_Cadastro, Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao, Me.Sts_Barra_Situacao_Tssl_Usuario_Data})
        Me.Sts_Barra_Situacao.Location = New System.Drawing.Point(0, 434)
        Me.Sts_Barra_Situacao.Name = "Sts_Barra_Situacao"
        Me.Sts_Barra_Situacao.Size = New System.Drawing.Size(916, 22)
        Me.Sts_Barra_Situacao.TabIndex = 2
        Me.Sts_Barra_Situacao.Text = "StatusStrip1"
        '
        'Sts_Barra_Situacao_Tssl_Data_Cadastro
        '
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro.Name = "Sts_Barra_Situacao_Tssl_Data_Cadastro"
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro.Size = New System.Drawing.Size(140, 17)
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro.Text = "Cadastrado em:__/__/____"
        '
        'Sts_Barra_Situacao_Tssl_Ultima_Movimentacao
        '
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao.Name = "Sts_Barra_Situacao_Tssl_Ultima_Movimentacao"
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao.Size = New System.Drawing.Size(128, 17)
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao.Text = "Última Movimentação:"
        '
        'Sts_Barra_Situacao_Tssl_Usuario_Data
        '
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data.Name = "Sts_Barra_Situacao_Tssl_Usuario_Data"
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data.Size = New System.Drawing.Size(0, 17)
        '
        'Gbx_Dados
        '
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id_User)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Id_User)
        Me.Gbx_Dados.Controls.Add(Me.Pnl_Cnh)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Cpf)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ult_Profissao)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Pri_Profissao)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Prox_Profissao)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ant_Profissao)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Cadastro_Profissao)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Sg_Profissao)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Profissao)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Ds_Profissao)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Localiza_Profissao)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id_Profissao)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ult_Cbo)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Pri_Cbo)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Prox_Cbo)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ant_Cbo)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Cadastro_Cbo)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Sg_Cbo)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Cbo)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Ds_Cbo)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Localiza_Cbo)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id_Cbo)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ult_Setor)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Pri_Setor)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Prox_Setor)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ant_Setor)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Cadastro_Setor)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Sg_Setor)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Setor)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Ds_Setor)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Localiza_Setor)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id_Setor)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Email)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Email)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Celular)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Celular)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Telefone)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Telefone)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Rg)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Rg)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Cpf)
        Me.Gbx_Dados.Controls.Add(Me.Chk_Ativo)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Descricao)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Descricao)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Sigla)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Sigla)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Id)
        Me.Gbx_Dados.Location = New System.Drawing.Point(7, 57)
        Me.Gbx_Dados.Name = "Gbx_Dados"
        Me.Gbx_Dados.Size = New System.Drawing.Size(902, 376)
        Me.Gbx_Dados.TabIndex = 1
        Me.Gbx_Dados.TabStop = False
        Me.Gbx_Dados.Text = "Dados do Colaborador"
        '
        'Pnl_Cnh
        '
        Me.Pnl_Cnh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_Cnh.Controls.Add(Me.Lbl_Categoria_Cnh)
        Me.Pnl_Cnh.Controls.Add(Me.Cbx_Categoria_Cnh)
        Me.Pnl_Cnh.Controls.Add(Me.Lbl_Titulo_Ajuda_Categoria)
        Me.Pnl_Cnh.Controls.Add(Me.Lbl_Ajuda_Categoria)
        Me.Pnl_Cnh.Controls.Add(Me.Lbl_Foto)
        Me.Pnl_Cnh.Controls.Add(Me.Pbx_Imagem_Colaborador)
        Me.Pnl_Cnh.Controls.Add(Me.Chk_Cnh_Possui)
        Me.Pnl_Cnh.Controls.Add(Me.Chk_Cnh_Aviso_Vencimento)
        Me.Pnl_Cnh.Controls.Add(Me.Txt_Nr_Carteira)
        Me.Pnl_Cnh.Controls.Add(Me.Lbl_Dt_Validade)
        Me.Pnl_Cnh.Controls.Add(Me.Lbl_Nr_Carteira)
        Me.Pnl_Cnh.Controls.Add(Me.Dtp_Dt_Validade)
        Me.Pnl_Cnh.Controls.Add(Me.Dtp_Dt_Primeira)
        Me.Pnl_Cnh.Controls.Add(Me.Lbl_Dt_Emissao)
        Me.Pnl_Cnh.Controls.Add(Me.Lbl_Dt_Primeira)
        Me.Pnl_Cnh.Controls.Add(Me.Dtp_Dt_Emissao)
        Me.Pnl_Cnh.Location = New System.Drawing.Point(9, 223)
        Me.Pnl_Cnh.Name = "Pnl_Cnh"
        Me.Pnl_Cnh.Size = New System.Drawing.Size(884, 142)
        Me.Pnl_Cnh.TabIndex = 47
        '
        'Lbl_Categoria_Cnh
        '
        Me.Lbl_Categoria_Cnh.AutoSize = True
        Me.Lbl_Categoria_Cnh.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Categoria_Cnh.Location = New System.Drawing.Point(314, 14)
        Me.Lbl_Categoria_Cnh.Name = "Lbl_Categoria_Cnh"
        Me.Lbl_Categoria_Cnh.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Categoria_Cnh.TabIndex = 2
        Me.Lbl_Categoria_Cnh.Text = "Categoria:"
        Me.Lbl_Categoria_Cnh.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Cbx_Categoria_Cnh
        '
        Me.Cbx_Categoria_Cnh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbx_Categoria_Cnh.FormattingEnabled = True
        Me.Cbx_Categoria_Cnh.Location = New System.Drawing.Point(381, 10)
        Me.Cbx_Categoria_Cnh.Name = "Cbx_Categoria_Cnh"
        Me.Cbx_Categoria_Cnh.Size = New System.Drawing.Size(54, 23)
        Me.Cbx_Categoria_Cnh.TabIndex = 3
        '
        'Lbl_Titulo_Ajuda_Categoria
        '
        Me.Lbl_Titulo_Ajuda_Categoria.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Titulo_Ajuda_Categoria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Titulo_Ajuda_Categoria.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Titulo_Ajuda_Categoria.Location = New System.Drawing.Point(441, -1)
        Me.Lbl_Titulo_Ajuda_Categoria.Name = "Lbl_Titulo_Ajuda_Categoria"
        Me.Lbl_Titulo_Ajuda_Categoria.Size = New System.Drawing.Size(442, 24)
        Me.Lbl_Titulo_Ajuda_Categoria.TabIndex = 13
        Me.Lbl_Titulo_Ajuda_Categoria.Text = "Ajuda de tipos de categoria"
        Me.Lbl_Titulo_Ajuda_Categoria.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Ajuda_Categoria
        '
        Me.Lbl_Ajuda_Categoria.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Ajuda_Categoria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ajuda_Categoria.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Ajuda_Categoria.Location = New System.Drawing.Point(441, 22)
        Me.Lbl_Ajuda_Categoria.Name = "Lbl_Ajuda_Categoria"
        Me.Lbl_Ajuda_Categoria.Size = New System.Drawing.Size(442, 119)
        Me.Lbl_Ajuda_Categoria.TabIndex = 14
        '
        'Lbl_Foto
        '
        Me.Lbl_Foto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Foto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Foto.Location = New System.Drawing.Point(-1, -1)
        Me.Lbl_Foto.Name = "Lbl_Foto"
        Me.Lbl_Foto.Size = New System.Drawing.Size(113, 18)
        Me.Lbl_Foto.TabIndex = 0
        Me.Lbl_Foto.Text = "Foto 3x4"
        Me.Lbl_Foto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pbx_Imagem_Colaborador
        '
        Me.Pbx_Imagem_Colaborador.BackColor = System.Drawing.SystemColors.Info
        Me.Pbx_Imagem_Colaborador.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pbx_Imagem_Colaborador.Location = New System.Drawing.Point(-1, 16)
        Me.Pbx_Imagem_Colaborador.Name = "Pbx_Imagem_Colaborador"
        Me.Pbx_Imagem_Colaborador.Size = New System.Drawing.Size(113, 125)
        Me.Pbx_Imagem_Colaborador.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pbx_Imagem_Colaborador.TabIndex = 52
        Me.Pbx_Imagem_Colaborador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Pbx_Imagem_Colaborador, "Duplo Clique para Carregar uma Imagem de Frente")
        '
        'Chk_Cnh_Possui
        '
        Me.Chk_Cnh_Possui.AutoSize = True
        Me.Chk_Cnh_Possui.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Chk_Cnh_Possui.Checked = True
        Me.Chk_Cnh_Possui.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_Cnh_Possui.Location = New System.Drawing.Point(117, 12)
        Me.Chk_Cnh_Possui.Name = "Chk_Cnh_Possui"
        Me.Chk_Cnh_Possui.Size = New System.Drawing.Size(92, 19)
        Me.Chk_Cnh_Possui.TabIndex = 1
        Me.Chk_Cnh_Possui.Text = "Possuí CNH:"
        Me.Chk_Cnh_Possui.UseVisualStyleBackColor = True
        '
        'Chk_Cnh_Aviso_Vencimento
        '
        Me.Chk_Cnh_Aviso_Vencimento.AutoSize = True
        Me.Chk_Cnh_Aviso_Vencimento.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Chk_Cnh_Aviso_Vencimento.Checked = True
        Me.Chk_Cnh_Aviso_Vencimento.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_Cnh_Aviso_Vencimento.Location = New System.Drawing.Point(280, 100)
        Me.Chk_Cnh_Aviso_Vencimento.Name = "Chk_Cnh_Aviso_Vencimento"
        Me.Chk_Cnh_Aviso_Vencimento.Size = New System.Drawing.Size(93, 19)
        Me.Chk_Cnh_Aviso_Vencimento.TabIndex = 12
        Me.Chk_Cnh_Aviso_Vencimento.Text = "Avisar Vecto:"
        Me.Chk_Cnh_Aviso_Vencimento.UseVisualStyleBackColor = True
        '
        'Txt_Nr_Carteira
        '
        Me.Txt_Nr_Carteira.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Nr_Carteira.Location = New System.Drawing.Point(179, 39)
        Me.Txt_Nr_Carteira.MaxLength = 20
        Me.Txt_Nr_Carteira.Name = "Txt_Nr_Carteira"
        Me.Txt_Nr_Carteira.Size = New System.Drawing.Size(256, 23)
        Me.Txt_Nr_Carteira.TabIndex = 5
        '
        'Lbl_Dt_Validade
        '
        Me.Lbl_Dt_Validade.AutoSize = True
        Me.Lbl_Dt_Validade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Validade.Location = New System.Drawing.Point(118, 101)
        Me.Lbl_Dt_Validade.Name = "Lbl_Dt_Validade"
        Me.Lbl_Dt_Validade.Size = New System.Drawing.Size(57, 15)
        Me.Lbl_Dt_Validade.TabIndex = 10
        Me.Lbl_Dt_Validade.Text = "Validade::"
        Me.Lbl_Dt_Validade.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Nr_Carteira
        '
        Me.Lbl_Nr_Carteira.AutoSize = True
        Me.Lbl_Nr_Carteira.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Nr_Carteira.Location = New System.Drawing.Point(118, 42)
        Me.Lbl_Nr_Carteira.Name = "Lbl_Nr_Carteira"
        Me.Lbl_Nr_Carteira.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Nr_Carteira.TabIndex = 4
        Me.Lbl_Nr_Carteira.Text = "CNH Nr.:"
        Me.Lbl_Nr_Carteira.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Validade
        '
        Me.Dtp_Dt_Validade.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Validade.Location = New System.Drawing.Point(179, 97)
        Me.Dtp_Dt_Validade.Name = "Dtp_Dt_Validade"
        Me.Dtp_Dt_Validade.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Validade.TabIndex = 11
        '
        'Dtp_Dt_Primeira
        '
        Me.Dtp_Dt_Primeira.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Primeira.Location = New System.Drawing.Point(340, 68)
        Me.Dtp_Dt_Primeira.Name = "Dtp_Dt_Primeira"
        Me.Dtp_Dt_Primeira.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Primeira.TabIndex = 9
        '
        'Lbl_Dt_Emissao
        '
        Me.Lbl_Dt_Emissao.AutoSize = True
        Me.Lbl_Dt_Emissao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Emissao.Location = New System.Drawing.Point(118, 72)
        Me.Lbl_Dt_Emissao.Name = "Lbl_Dt_Emissao"
        Me.Lbl_Dt_Emissao.Size = New System.Drawing.Size(53, 15)
        Me.Lbl_Dt_Emissao.TabIndex = 6
        Me.Lbl_Dt_Emissao.Text = "Emissão:"
        Me.Lbl_Dt_Emissao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Dt_Primeira
        '
        Me.Lbl_Dt_Primeira.AutoSize = True
        Me.Lbl_Dt_Primeira.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Primeira.Location = New System.Drawing.Point(279, 72)
        Me.Lbl_Dt_Primeira.Name = "Lbl_Dt_Primeira"
        Me.Lbl_Dt_Primeira.Size = New System.Drawing.Size(54, 15)
        Me.Lbl_Dt_Primeira.TabIndex = 8
        Me.Lbl_Dt_Primeira.Text = "Primeira:"
        Me.Lbl_Dt_Primeira.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Emissao
        '
        Me.Dtp_Dt_Emissao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Emissao.Location = New System.Drawing.Point(179, 68)
        Me.Dtp_Dt_Emissao.Name = "Dtp_Dt_Emissao"
        Me.Dtp_Dt_Emissao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Emissao.TabIndex = 7
        '
        'Txt_Cpf
        '
        Me.Txt_Cpf.Location = New System.Drawing.Point(73, 78)
        Me.Txt_Cpf.Name = "Txt_Cpf"
        Me.Txt_Cpf.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Cpf.TabIndex = 8
        '
        'Btn_Reg_Ult_Profissao
        '
        Me.Btn_Reg_Ult_Profissao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Profissao.Location = New System.Drawing.Point(299, 194)
        Me.Btn_Reg_Ult_Profissao.Name = "Btn_Reg_Ult_Profissao"
        Me.Btn_Reg_Ult_Profissao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Profissao.TabIndex = 43
        Me.Btn_Reg_Ult_Profissao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Profissao, "Último Registro")
        Me.Btn_Reg_Ult_Profissao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Profissao
        '
        Me.Btn_Reg_Pri_Profissao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Profissao.Location = New System.Drawing.Point(230, 194)
        Me.Btn_Reg_Pri_Profissao.Name = "Btn_Reg_Pri_Profissao"
        Me.Btn_Reg_Pri_Profissao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Profissao.TabIndex = 40
        Me.Btn_Reg_Pri_Profissao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Profissao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Profissao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Profissao
        '
        Me.Btn_Reg_Prox_Profissao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Profissao.Location = New System.Drawing.Point(276, 194)
        Me.Btn_Reg_Prox_Profissao.Name = "Btn_Reg_Prox_Profissao"
        Me.Btn_Reg_Prox_Profissao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Profissao.TabIndex = 42
        Me.Btn_Reg_Prox_Profissao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Profissao, "Próximo Registro")
        Me.Btn_Reg_Prox_Profissao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Profissao
        '
        Me.Btn_Reg_Ant_Profissao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Profissao.Location = New System.Drawing.Point(253, 194)
        Me.Btn_Reg_Ant_Profissao.Name = "Btn_Reg_Ant_Profissao"
        Me.Btn_Reg_Ant_Profissao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Profissao.TabIndex = 41
        Me.Btn_Reg_Ant_Profissao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Profissao, "Registro Anterior")
        Me.Btn_Reg_Ant_Profissao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Profissao
        '
        Me.Btn_Cadastro_Profissao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Profissao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Profissao.Location = New System.Drawing.Point(322, 194)
        Me.Btn_Cadastro_Profissao.Name = "Btn_Cadastro_Profissao"
        Me.Btn_Cadastro_Profissao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Profissao.TabIndex = 44
        Me.Btn_Cadastro_Profissao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Profissao, "Cadastro")
        Me.Btn_Cadastro_Profissao.UseVisualStyleBackColor = True
        '
        'Txt_Sg_Profissao
        '
        Me.Txt_Sg_Profissao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Profissao.Enabled = False
        Me.Txt_Sg_Profissao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Profissao.Location = New System.Drawing.Point(349, 194)
        Me.Txt_Sg_Profissao.MaxLength = 3
        Me.Txt_Sg_Profissao.Name = "Txt_Sg_Profissao"
        Me.Txt_Sg_Profissao.Size = New System.Drawing.Size(42, 23)
        Me.Txt_Sg_Profissao.TabIndex = 45
        Me.Txt_Sg_Profissao.TabStop = False
        Me.Txt_Sg_Profissao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Profissao
        '
        Me.Lbl_Profissao.AutoSize = True
        Me.Lbl_Profissao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Profissao.Location = New System.Drawing.Point(5, 198)
        Me.Lbl_Profissao.Name = "Lbl_Profissao"
        Me.Lbl_Profissao.Size = New System.Drawing.Size(58, 15)
        Me.Lbl_Profissao.TabIndex = 37
        Me.Lbl_Profissao.Text = "Profissão:"
        Me.Lbl_Profissao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Profissao
        '
        Me.Txt_Ds_Profissao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Profissao.Enabled = False
        Me.Txt_Ds_Profissao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Profissao.Location = New System.Drawing.Point(397, 194)
        Me.Txt_Ds_Profissao.MaxLength = 255
        Me.Txt_Ds_Profissao.Name = "Txt_Ds_Profissao"
        Me.Txt_Ds_Profissao.Size = New System.Drawing.Size(496, 23)
        Me.Txt_Ds_Profissao.TabIndex = 46
        Me.Txt_Ds_Profissao.TabStop = False
        '
        'Btn_Localiza_Profissao
        '
        Me.Btn_Localiza_Profissao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Profissao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Profissao.Location = New System.Drawing.Point(207, 194)
        Me.Btn_Localiza_Profissao.Name = "Btn_Localiza_Profissao"
        Me.Btn_Localiza_Profissao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Profissao.TabIndex = 39
        Me.Btn_Localiza_Profissao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Profissao, "Localiza")
        Me.Btn_Localiza_Profissao.UseVisualStyleBackColor = True
        '
        'Txt_Id_Profissao
        '
        Me.Txt_Id_Profissao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Profissao.Location = New System.Drawing.Point(73, 194)
        Me.Txt_Id_Profissao.MaxLength = 20
        Me.Txt_Id_Profissao.Name = "Txt_Id_Profissao"
        Me.Txt_Id_Profissao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Profissao.TabIndex = 38
        Me.Txt_Id_Profissao.Text = "0"
        Me.Txt_Id_Profissao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Reg_Ult_Cbo
        '
        Me.Btn_Reg_Ult_Cbo.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Cbo.Location = New System.Drawing.Point(299, 165)
        Me.Btn_Reg_Ult_Cbo.Name = "Btn_Reg_Ult_Cbo"
        Me.Btn_Reg_Ult_Cbo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Cbo.TabIndex = 33
        Me.Btn_Reg_Ult_Cbo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Cbo, "Último Registro")
        Me.Btn_Reg_Ult_Cbo.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Cbo
        '
        Me.Btn_Reg_Pri_Cbo.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Cbo.Location = New System.Drawing.Point(230, 165)
        Me.Btn_Reg_Pri_Cbo.Name = "Btn_Reg_Pri_Cbo"
        Me.Btn_Reg_Pri_Cbo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Cbo.TabIndex = 30
        Me.Btn_Reg_Pri_Cbo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Cbo, "Primeiro Registro")
        Me.Btn_Reg_Pri_Cbo.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Cbo
        '
        Me.Btn_Reg_Prox_Cbo.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Cbo.Location = New System.Drawing.Point(276, 165)
        Me.Btn_Reg_Prox_Cbo.Name = "Btn_Reg_Prox_Cbo"
        Me.Btn_Reg_Prox_Cbo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Cbo.TabIndex = 32
        Me.Btn_Reg_Prox_Cbo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Cbo, "Próximo Registro")
        Me.Btn_Reg_Prox_Cbo.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Cbo
        '
        Me.Btn_Reg_Ant_Cbo.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Cbo.Location = New System.Drawing.Point(253, 165)
        Me.Btn_Reg_Ant_Cbo.Name = "Btn_Reg_Ant_Cbo"
        Me.Btn_Reg_Ant_Cbo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Cbo.TabIndex = 31
        Me.Btn_Reg_Ant_Cbo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Cbo, "Registro Anterior")
        Me.Btn_Reg_Ant_Cbo.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Cbo
        '
        Me.Btn_Cadastro_Cbo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Cbo.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Cbo.Location = New System.Drawing.Point(322, 165)
        Me.Btn_Cadastro_Cbo.Name = "Btn_Cadastro_Cbo"
        Me.Btn_Cadastro_Cbo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Cbo.TabIndex = 34
        Me.Btn_Cadastro_Cbo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Cbo, "Cadastro")
        Me.Btn_Cadastro_Cbo.UseVisualStyleBackColor = True
        '
        'Txt_Sg_Cbo
        '
        Me.Txt_Sg_Cbo.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Cbo.Enabled = False
        Me.Txt_Sg_Cbo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Cbo.Location = New System.Drawing.Point(349, 165)
        Me.Txt_Sg_Cbo.MaxLength = 6
        Me.Txt_Sg_Cbo.Name = "Txt_Sg_Cbo"
        Me.Txt_Sg_Cbo.Size = New System.Drawing.Size(73, 23)
        Me.Txt_Sg_Cbo.TabIndex = 35
        Me.Txt_Sg_Cbo.TabStop = False
        Me.Txt_Sg_Cbo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Cbo
        '
        Me.Lbl_Cbo.AutoSize = True
        Me.Lbl_Cbo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cbo.Location = New System.Drawing.Point(5, 169)
        Me.Lbl_Cbo.Name = "Lbl_Cbo"
        Me.Lbl_Cbo.Size = New System.Drawing.Size(40, 15)
        Me.Lbl_Cbo.TabIndex = 27
        Me.Lbl_Cbo.Text = "C.B.O:"
        Me.Lbl_Cbo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Cbo
        '
        Me.Txt_Ds_Cbo.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Cbo.Enabled = False
        Me.Txt_Ds_Cbo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Cbo.Location = New System.Drawing.Point(428, 165)
        Me.Txt_Ds_Cbo.MaxLength = 255
        Me.Txt_Ds_Cbo.Name = "Txt_Ds_Cbo"
        Me.Txt_Ds_Cbo.Size = New System.Drawing.Size(465, 23)
        Me.Txt_Ds_Cbo.TabIndex = 36
        Me.Txt_Ds_Cbo.TabStop = False
        '
        'Btn_Localiza_Cbo
        '
        Me.Btn_Localiza_Cbo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Cbo.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Cbo.Location = New System.Drawing.Point(207, 165)
        Me.Btn_Localiza_Cbo.Name = "Btn_Localiza_Cbo"
        Me.Btn_Localiza_Cbo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Cbo.TabIndex = 29
        Me.Btn_Localiza_Cbo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Cbo, "Localiza Cbo")
        Me.Btn_Localiza_Cbo.UseVisualStyleBackColor = True
        '
        'Txt_Id_Cbo
        '
        Me.Txt_Id_Cbo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Cbo.Location = New System.Drawing.Point(73, 165)
        Me.Txt_Id_Cbo.MaxLength = 20
        Me.Txt_Id_Cbo.Name = "Txt_Id_Cbo"
        Me.Txt_Id_Cbo.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Cbo.TabIndex = 28
        Me.Txt_Id_Cbo.Text = "0"
        Me.Txt_Id_Cbo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Reg_Ult_Setor
        '
        Me.Btn_Reg_Ult_Setor.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Setor.Location = New System.Drawing.Point(299, 136)
        Me.Btn_Reg_Ult_Setor.Name = "Btn_Reg_Ult_Setor"
        Me.Btn_Reg_Ult_Setor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Setor.TabIndex = 23
        Me.Btn_Reg_Ult_Setor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Setor, "Último Registro")
        Me.Btn_Reg_Ult_Setor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Setor
        '
        Me.Btn_Reg_Pri_Setor.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Setor.Location = New System.Drawing.Point(230, 136)
        Me.Btn_Reg_Pri_Setor.Name = "Btn_Reg_Pri_Setor"
        Me.Btn_Reg_Pri_Setor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Setor.TabIndex = 20
        Me.Btn_Reg_Pri_Setor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Setor, "Primeiro Registro")
        Me.Btn_Reg_Pri_Setor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Setor
        '
        Me.Btn_Reg_Prox_Setor.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Setor.Location = New System.Drawing.Point(276, 136)
        Me.Btn_Reg_Prox_Setor.Name = "Btn_Reg_Prox_Setor"
        Me.Btn_Reg_Prox_Setor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Setor.TabIndex = 22
        Me.Btn_Reg_Prox_Setor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Setor, "Próximo Registro")
        Me.Btn_Reg_Prox_Setor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Setor
        '
        Me.Btn_Reg_Ant_Setor.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Setor.Location = New System.Drawing.Point(253, 136)
        Me.Btn_Reg_Ant_Setor.Name = "Btn_Reg_Ant_Setor"
        Me.Btn_Reg_Ant_Setor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Setor.TabIndex = 21
        Me.Btn_Reg_Ant_Setor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Setor, "Registro Anterior")
        Me.Btn_Reg_Ant_Setor.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Setor
        '
        Me.Btn_Cadastro_Setor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Setor.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Setor.Location = New System.Drawing.Point(322, 136)
        Me.Btn_Cadastro_Setor.Name = "Btn_Cadastro_Setor"
        Me.Btn_Cadastro_Setor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Setor.TabIndex = 24
        Me.Btn_Cadastro_Setor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Setor, "Cadastro")
        Me.Btn_Cadastro_Setor.UseVisualStyleBackColor = True
        '
        'Txt_Sg_Setor
        '
        Me.Txt_Sg_Setor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Setor.Enabled = False
        Me.Txt_Sg_Setor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Setor.Location = New System.Drawing.Point(349, 136)
        Me.Txt_Sg_Setor.MaxLength = 3
        Me.Txt_Sg_Setor.Name = "Txt_Sg_Setor"
        Me.Txt_Sg_Setor.Size = New System.Drawing.Size(42, 23)
        Me.Txt_Sg_Setor.TabIndex = 25
        Me.Txt_Sg_Setor.TabStop = False
        Me.Txt_Sg_Setor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Setor
        '
        Me.Lbl_Setor.AutoSize = True
        Me.Lbl_Setor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Setor.Location = New System.Drawing.Point(5, 140)
        Me.Lbl_Setor.Name = "Lbl_Setor"
        Me.Lbl_Setor.Size = New System.Drawing.Size(37, 15)
        Me.Lbl_Setor.TabIndex = 17
        Me.Lbl_Setor.Text = "Setor:"
        Me.Lbl_Setor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Setor
        '
        Me.Txt_Ds_Setor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Setor.Enabled = False
        Me.Txt_Ds_Setor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Setor.Location = New System.Drawing.Point(397, 136)
        Me.Txt_Ds_Setor.MaxLength = 255
        Me.Txt_Ds_Setor.Name = "Txt_Ds_Setor"
        Me.Txt_Ds_Setor.Size = New System.Drawing.Size(496, 23)
        Me.Txt_Ds_Setor.TabIndex = 26
        Me.Txt_Ds_Setor.TabStop = False
        '
        'Btn_Localiza_Setor
        '
        Me.Btn_Localiza_Setor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Setor.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Setor.Location = New System.Drawing.Point(207, 136)
        Me.Btn_Localiza_Setor.Name = "Btn_Localiza_Setor"
        Me.Btn_Localiza_Setor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Setor.TabIndex = 19
        Me.Btn_Localiza_Setor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Setor, "Localiza")
        Me.Btn_Localiza_Setor.UseVisualStyleBackColor = True
        '
        'Txt_Id_Setor
        '
        Me.Txt_Id_Setor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Setor.Location = New System.Drawing.Point(73, 136)
        Me.Txt_Id_Setor.MaxLength = 20
        Me.Txt_Id_Setor.Name = "Txt_Id_Setor"
        Me.Txt_Id_Setor.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Setor.TabIndex = 18
        Me.Txt_Id_Setor.Text = "0"
        Me.Txt_Id_Setor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Email
        '
        Me.Txt_Email.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Email.Location = New System.Drawing.Point(73, 107)
        Me.Txt_Email.MaxLength = 255
        Me.Txt_Email.Name = "Txt_Email"
        Me.Txt_Email.Size = New System.Drawing.Size(820, 23)
        Me.Txt_Email.TabIndex = 16
        '
        'Lbl_Email
        '
        Me.Lbl_Email.AutoSize = True
        Me.Lbl_Email.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Email.Location = New System.Drawing.Point(5, 111)
        Me.Lbl_Email.Name = "Lbl_Email"
        Me.Lbl_Email.Size = New System.Drawing.Size(44, 15)
        Me.Lbl_Email.TabIndex = 15
        Me.Lbl_Email.Text = "E-Mail:"
        Me.Lbl_Email.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Celular
        '
        Me.Txt_Celular.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Celular.Location = New System.Drawing.Point(763, 78)
        Me.Txt_Celular.MaxLength = 11
        Me.Txt_Celular.Name = "Txt_Celular"
        Me.Txt_Celular.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Celular.TabIndex = 14
        '
        'Lbl_Celular
        '
        Me.Lbl_Celular.AutoSize = True
        Me.Lbl_Celular.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Celular.Location = New System.Drawing.Point(710, 82)
        Me.Lbl_Celular.Name = "Lbl_Celular"
        Me.Lbl_Celular.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Celular.TabIndex = 13
        Me.Lbl_Celular.Text = "Celular:"
        Me.Lbl_Celular.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Telefone
        '
        Me.Txt_Telefone.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Telefone.Location = New System.Drawing.Point(574, 78)
        Me.Txt_Telefone.MaxLength = 11
        Me.Txt_Telefone.Name = "Txt_Telefone"
        Me.Txt_Telefone.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Telefone.TabIndex = 12
        '
        'Lbl_Telefone
        '
        Me.Lbl_Telefone.AutoSize = True
        Me.Lbl_Telefone.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Telefone.Location = New System.Drawing.Point(514, 82)
        Me.Lbl_Telefone.Name = "Lbl_Telefone"
        Me.Lbl_Telefone.Size = New System.Drawing.Size(54, 15)
        Me.Lbl_Telefone.TabIndex = 11
        Me.Lbl_Telefone.Text = "Telefone:"
        Me.Lbl_Telefone.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Rg
        '
        Me.Txt_Rg.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Rg.Location = New System.Drawing.Point(266, 78)
        Me.Txt_Rg.MaxLength = 20
        Me.Txt_Rg.Name = "Txt_Rg"
        Me.Txt_Rg.Size = New System.Drawing.Size(230, 23)
        Me.Txt_Rg.TabIndex = 10
        '
        'Lbl_Rg
        '
        Me.Lbl_Rg.AutoSize = True
        Me.Lbl_Rg.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Rg.Location = New System.Drawing.Point(209, 82)
        Me.Lbl_Rg.Name = "Lbl_Rg"
        Me.Lbl_Rg.Size = New System.Drawing.Size(31, 15)
        Me.Lbl_Rg.TabIndex = 9
        Me.Lbl_Rg.Text = "R.G.:"
        Me.Lbl_Rg.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Cpf
        '
        Me.Lbl_Cpf.AutoSize = True
        Me.Lbl_Cpf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cpf.Location = New System.Drawing.Point(6, 82)
        Me.Lbl_Cpf.Name = "Lbl_Cpf"
        Me.Lbl_Cpf.Size = New System.Drawing.Size(29, 15)
        Me.Lbl_Cpf.TabIndex = 7
        Me.Lbl_Cpf.Text = "Cpf:"
        Me.Lbl_Cpf.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Chk_Ativo
        '
        Me.Chk_Ativo.AutoSize = True
        Me.Chk_Ativo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Chk_Ativo.Checked = True
        Me.Chk_Ativo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_Ativo.Enabled = False
        Me.Chk_Ativo.Location = New System.Drawing.Point(836, 22)
        Me.Chk_Ativo.Name = "Chk_Ativo"
        Me.Chk_Ativo.Size = New System.Drawing.Size(57, 19)
        Me.Chk_Ativo.TabIndex = 4
        Me.Chk_Ativo.TabStop = False
        Me.Chk_Ativo.Text = "Ativo:"
        Me.Chk_Ativo.UseVisualStyleBackColor = True
        '
        'Txt_Descricao
        '
        Me.Txt_Descricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Descricao.Location = New System.Drawing.Point(73, 49)
        Me.Txt_Descricao.MaxLength = 255
        Me.Txt_Descricao.Name = "Txt_Descricao"
        Me.Txt_Descricao.Size = New System.Drawing.Size(820, 23)
        Me.Txt_Descricao.TabIndex = 6
        '
        'Lbl_Descricao
        '
        Me.Lbl_Descricao.AutoSize = True
        Me.Lbl_Descricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Descricao.Location = New System.Drawing.Point(6, 52)
        Me.Lbl_Descricao.Name = "Lbl_Descricao"
        Me.Lbl_Descricao.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Descricao.TabIndex = 5
        Me.Lbl_Descricao.Text = "Descrição:"
        Me.Lbl_Descricao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sigla
        '
        Me.Txt_Sigla.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txt_Sigla.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sigla.Location = New System.Drawing.Point(266, 20)
        Me.Txt_Sigla.MaxLength = 50
        Me.Txt_Sigla.Name = "Txt_Sigla"
        Me.Txt_Sigla.Size = New System.Drawing.Size(230, 23)
        Me.Txt_Sigla.TabIndex = 3
        '
        'Lbl_Sigla
        '
        Me.Lbl_Sigla.AutoSize = True
        Me.Lbl_Sigla.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Sigla.Location = New System.Drawing.Point(209, 24)
        Me.Lbl_Sigla.Name = "Lbl_Sigla"
        Me.Lbl_Sigla.Size = New System.Drawing.Size(51, 15)
        Me.Lbl_Sigla.TabIndex = 2
        Me.Lbl_Sigla.Text = "Apelido:"
        Me.Lbl_Sigla.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id
        '
        Me.Txt_Id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id.Location = New System.Drawing.Point(73, 20)
        Me.Txt_Id.MaxLength = 20
        Me.Txt_Id.Name = "Txt_Id"
        Me.Txt_Id.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id.TabIndex = 1
        Me.Txt_Id.Text = "0"
        Me.Txt_Id.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Id
        '
        Me.Lbl_Id.AutoSize = True
        Me.Lbl_Id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id.Location = New System.Drawing.Point(6, 23)
        Me.Lbl_Id.Name = "Lbl_Id"
        Me.Lbl_Id.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id.TabIndex = 0
        Me.Lbl_Id.Text = "Código:"
        Me.Lbl_Id.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Ttp_TextoAjuda
        '
        Me.Ttp_TextoAjuda.AutoPopDelay = 5000
        Me.Ttp_TextoAjuda.InitialDelay = 1000
        Me.Ttp_TextoAjuda.ReshowDelay = 500
        Me.Ttp_TextoAjuda.ShowAlways = True
        '
        'Ofd_Imagens
        '
        Me.Ofd_Imagens.FileName = "OpenFileDialog_Imagens"
        '
        'Lbl_Id_User
        '
        Me.Lbl_Id_User.AutoSize = True
        Me.Lbl_Id_User.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id_User.Location = New System.Drawing.Point(502, 23)
        Me.Lbl_Id_User.Name = "Lbl_Id_User"
        Me.Lbl_Id_User.Size = New System.Drawing.Size(75, 15)
        Me.Lbl_Id_User.TabIndex = 48
        Me.Lbl_Id_User.Text = "Cód.Usuário:"
        Me.Lbl_Id_User.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_User
        '
        Me.Txt_Id_User.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_User.Location = New System.Drawing.Point(583, 18)
        Me.Txt_Id_User.MaxLength = 20
        Me.Txt_Id_User.Name = "Txt_Id_User"
        Me.Txt_Id_User.Size = New System.Drawing.Size(61, 23)
        Me.Txt_Id_User.TabIndex = 49
        Me.Txt_Id_User.TabStop = False
        Me.Txt_Id_User.Text = "0"
        Me.Txt_Id_User.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Frm_Cadastro_Colaborador
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 456)
        Me.Controls.Add(Me.Gbx_Dados)
        Me.Controls.Add(Me.Sts_Barra_Situacao)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Cadastro_Colaborador"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro do Colaborador"
        Me.Tsp_Barra_Opcoes.ResumeLayout(False)
        Me.Tsp_Barra_Opcoes.PerformLayout()
        Me.Sts_Barra_Situacao.ResumeLayout(False)
        Me.Sts_Barra_Situacao.PerformLayout()
        Me.Gbx_Dados.ResumeLayout(False)
        Me.Gbx_Dados.PerformLayout()
        Me.Pnl_Cnh.ResumeLayout(False)
        Me.Pnl_Cnh.PerformLayout()
        CType(Me.Pbx_Imagem_Colaborador, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

Partial Public Class Frm_Operacao_Os
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Sts_Barra_Situacao = New System.Windows.Forms.StatusStrip
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro = New System.Windows.Forms.ToolStripStatusLabel
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao = New System.Windows.Forms.ToolStripStatusLabel
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data = New System.Windows.Forms.ToolStripStatusLabel
        Me.Ttp_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
        Me.Btn_Reg_Ult_Tipo_Servico = New System.Windows.Forms.Button
        Me.Btn_Reg_Pri_Tipo_Servico = New System.Windows.Forms.Button
        Me.Btn_Reg_Prox_Tipo_Servico = New System.Windows.Forms.Button
        Me.Btn_Reg_Ant_Tipo_Servico = New System.Windows.Forms.Button
        Me.Btn_Cadastro_Tipo_Servico = New System.Windows.Forms.Button
        Me.Btn_Localiza_Tipo_Servico = New System.Windows.Forms.Button
        Me.Gbx_Dados = New System.Windows.Forms.GroupBox
        Me.Tcl_Ordem_Servico = New System.Windows.Forms.TabControl
        Me.Tcl_Ordem_Servico_Tpg_Dados_Abertura = New System.Windows.Forms.TabPage
        Me.Dtp_Dt_Limite = New System.Windows.Forms.DateTimePicker
        Me.Lbl_Dt_Limite = New System.Windows.Forms.Label
        Me.Lbl_Id = New System.Windows.Forms.Label
        Me.Txt_Id = New System.Windows.Forms.TextBox
        Me.Txt_Id_Sub = New System.Windows.Forms.TextBox
        Me.Dtp_Dt_Abertura = New System.Windows.Forms.DateTimePicker
        Me.Lbl_Dt_Abertura = New System.Windows.Forms.Label
        Me.Txt_Id_Tipo_Servico = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Tipo_Servico = New System.Windows.Forms.TextBox
        Me.Lbl_Tipo_Servico = New System.Windows.Forms.Label
        Me.Txt_Sg_Tipo_Servico = New System.Windows.Forms.TextBox
        Me.Tcl_Ordem_Servico_Tpg_Observacao = New System.Windows.Forms.TabPage
        Me.Tcl_Ordem_Servico_Tpg_Prazos = New System.Windows.Forms.TabPage
        Me.Txt_Prazo_Mt_Rural = New System.Windows.Forms.TextBox
        Me.Lbl_Prazo_Bt_Rural = New System.Windows.Forms.Label
        Me.Lbl_Prazo_Mt_Rural = New System.Windows.Forms.Label
        Me.Txt_Prazo_Bt_Rural = New System.Windows.Forms.TextBox
        Me.Txt_Prazo_Mt_Urbano = New System.Windows.Forms.TextBox
        Me.Lbl_Prazo_Padrao = New System.Windows.Forms.Label
        Me.Lbl_Prazo_Bt_Urbano = New System.Windows.Forms.Label
        Me.Txt_Prazo_Padrao = New System.Windows.Forms.TextBox
        Me.Lbl_Prazo_Mt_Urbano = New System.Windows.Forms.Label
        Me.Txt_Sg_Tipo_Prazo = New System.Windows.Forms.TextBox
        Me.Txt_Prazo_Bt_Urbano = New System.Windows.Forms.TextBox
        Me.Txt_Id_Tipo_Prazo = New System.Windows.Forms.TextBox
        Me.Lbl_Tipo_Prazo = New System.Windows.Forms.Label
        Me.Txt_Ds_Tipo_Prazo = New System.Windows.Forms.TextBox
        Me.Gbx_Pesquisa_Ponto_Referencia = New System.Windows.Forms.GroupBox
        Me.Tcl_Pesquisa_Ponto_Referencia = New System.Windows.Forms.TabControl
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Consumidor = New System.Windows.Forms.TabPage
        Me.Gbx_Un_Consumidor_Criterio_Pesquisa = New System.Windows.Forms.GroupBox
        Me.Txt_Un_Consumidor_Criterio_Pesquisa = New System.Windows.Forms.TextBox
        Me.Dtp_Un_Consumidor_Periodo_Ini = New System.Windows.Forms.DateTimePicker
        Me.Dtp_Un_Consumidor_Periodo_Fim = New System.Windows.Forms.DateTimePicker
        Me.Lbl_Vw_Un_Consumidor_Sit_Pos_Vip = New System.Windows.Forms.Label
        Me.Lbl_Un_Consumidor_Periodo_Ini = New System.Windows.Forms.Label
        Me.Cbx_Vw_Un_Consumidor_Sit_Pos_Vip = New System.Windows.Forms.ComboBox
        Me.Lbl_Un_Consumidor_Periodo_Fim = New System.Windows.Forms.Label
        Me.Btn_Un_Consumidor_Pesquisar = New System.Windows.Forms.Button
        Me.Lbl_Un_Consumidor_Criterio_Pesquisa = New System.Windows.Forms.Label
        Me.Gbx_Un_Consumidor_Dados_Pesquisa = New System.Windows.Forms.GroupBox
        Me.Dwg_Vw_Un_Consumidor_Sit_Pos_Vip = New System.Windows.Forms.DataGridView
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Transformador = New System.Windows.Forms.TabPage
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Seccionador = New System.Windows.Forms.TabPage
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Regulador = New System.Windows.Forms.TabPage
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Compensador = New System.Windows.Forms.TabPage
        Me.Gbx_Dados_Ponto_Referencia = New System.Windows.Forms.GroupBox
        Me.Tcl_Dados_Ponto_Referencia = New System.Windows.Forms.TabControl
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Logradouro = New System.Windows.Forms.TabPage
        Me.Lbl_Complemento_Logradouro = New System.Windows.Forms.Label
        Me.Txt_Id_Cep_Uf = New System.Windows.Forms.TextBox
        Me.Txt_Complemento_Logradouro = New System.Windows.Forms.TextBox
        Me.Txt_Id_Cep_Distrito = New System.Windows.Forms.TextBox
        Me.Lbl_Cep_Bairro = New System.Windows.Forms.Label
        Me.Txt_Id_Cep_Logradouro = New System.Windows.Forms.TextBox
        Me.Txt_Sg_Cep_Uf = New System.Windows.Forms.TextBox
        Me.Lbl_Cep_Logradouro = New System.Windows.Forms.Label
        Me.Txt_Ds_Cep_Distrito = New System.Windows.Forms.TextBox
        Me.Txt_Id_Cep_Bairro = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Cep_Logradouro = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Cep_Uf = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Cep_Cidade = New System.Windows.Forms.TextBox
        Me.Lbl_Cep_Distrito = New System.Windows.Forms.Label
        Me.Lbl_Cep_Cidade = New System.Windows.Forms.Label
        Me.Lbl_Cep_Uf = New System.Windows.Forms.Label
        Me.Txt_Ds_Cep_Bairro = New System.Windows.Forms.TextBox
        Me.Txt_Id_Cep_Cidade = New System.Windows.Forms.TextBox
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao = New System.Windows.Forms.TabPage
        Me.Txt_F_Noy = New System.Windows.Forms.TextBox
        Me.Txt_Sg_Ponto_Notavel = New System.Windows.Forms.TextBox
        Me.Txt_F_Nox = New System.Windows.Forms.TextBox
        Me.Lbl_F_Noy = New System.Windows.Forms.Label
        Me.Lbl_Ponto_Notavel = New System.Windows.Forms.Label
        Me.Lbl_F_Nox = New System.Windows.Forms.Label
        Me.Txt_Ds_Ponto_Notavel = New System.Windows.Forms.TextBox
        Me.Txt_Id_Ponto_Notavel = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Conjunto_Eletrico = New System.Windows.Forms.TextBox
        Me.Txt_Sg_Conjunto_Eletrico = New System.Windows.Forms.TextBox
        Me.Txt_Sg_Alimentador = New System.Windows.Forms.TextBox
        Me.Txt_Id_Conjunto_Eletrico = New System.Windows.Forms.TextBox
        Me.Lbl_Alimentador = New System.Windows.Forms.Label
        Me.Txt_Ds_Alimentador = New System.Windows.Forms.TextBox
        Me.Lbl_Conjunto = New System.Windows.Forms.Label
        Me.Txt_Id_Alimentador = New System.Windows.Forms.TextBox
        Me.Txt_Sg_Subestacao = New System.Windows.Forms.TextBox
        Me.Lbl_Subestacao = New System.Windows.Forms.Label
        Me.Txt_Ds_Subestacao = New System.Windows.Forms.TextBox
        Me.Txt_Id_Subestacao = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Distribuidora = New System.Windows.Forms.TextBox
        Me.Lbl_Distribuidora = New System.Windows.Forms.Label
        Me.Txt_Sg_Distribuidora = New System.Windows.Forms.TextBox
        Me.Txt_Id_Distribuidora = New System.Windows.Forms.TextBox
        Me.Txt_Id_Regiao = New System.Windows.Forms.TextBox
        Me.Lbl_Regiao = New System.Windows.Forms.Label
        Me.Txt_Ds_Regiao = New System.Windows.Forms.TextBox
        Me.Txt_Sg_Regiao = New System.Windows.Forms.TextBox
        Me.Tsp_Barra_Opcoes = New System.Windows.Forms.ToolStrip
        Me.Tsp_Barra_Opcoes_Tsb_Novo = New System.Windows.Forms.ToolStripButton
        Me.Tsp_Barra_Opcoes_Tsb_Salvar = New System.Windows.Forms.ToolStripButton
        Me.Tsp_Barra_Opcoes_Tsb_Excluir = New System.Windows.Forms.ToolStripButton
        Me.Tsp_Barra_Opcoes_Tss_Separator1 = New System.Windows.Forms.ToolStripSeparator
        Me.Tsp_Barra_Opcoes_Tsb_Localizar = New System.Windows.Forms.ToolStripButton
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir = New System.Windows.Forms.ToolStripButton
        Me.Tsp_Barra_Opcoes_Tss_Separator2 = New System.Windows.Forms.ToolStripSeparator
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro = New System.Windows.Forms.ToolStripButton
        Me.Tsp_Barra_Opcoes_Tsb_Anterior = New System.Windows.Forms.ToolStripButton
        Me.Tsp_Barra_Opcoes_Tsb_Proximo = New System.Windows.Forms.ToolStripButton
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo = New System.Windows.Forms.ToolStripButton
        Me.Tsp_Barra_Opcoes_Tss_Separator3 = New System.Windows.Forms.ToolStripSeparator
        Me.Tsp_Barra_Opcoes_Tsb_Fechar = New System.Windows.Forms.ToolStripButton
        Me.Sts_Barra_Situacao.SuspendLayout()
        Me.Gbx_Dados.SuspendLayout()
        Me.Tcl_Ordem_Servico.SuspendLayout()
        Me.Tcl_Ordem_Servico_Tpg_Dados_Abertura.SuspendLayout()
        Me.Tcl_Ordem_Servico_Tpg_Prazos.SuspendLayout()
        Me.Gbx_Pesquisa_Ponto_Referencia.SuspendLayout()
        Me.Tcl_Pesquisa_Ponto_Referencia.SuspendLayout()
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Consumidor.SuspendLayout()
        Me.Gbx_Un_Consumidor_Criterio_Pesquisa.SuspendLayout()
        Me.Gbx_Un_Consumidor_Dados_Pesquisa.SuspendLayout()
        CType(Me.Dwg_Vw_Un_Consumidor_Sit_Pos_Vip, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gbx_Dados_Ponto_Referencia.SuspendLayout()
        Me.Tcl_Dados_Ponto_Referencia.SuspendLayout()
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Logradouro.SuspendLayout()
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.SuspendLayout()
        Me.Tsp_Barra_Opcoes.SuspendLayout()
        Me.SuspendLayout()
        '
        'Sts_Barra_Situacao
        '
        Me.Sts_Barra_Situacao.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sts_Barra_Situacao_Tssl_Data_Cadastro, Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao, Me.Sts_Barra_Situacao_Tssl_Usuario_Data})
        Me.Sts_Barra_Situacao.Location = New System.Drawing.Point(0, 707)
        Me.Sts_Barra_Situacao.Name = "Sts_Barra_Situacao"
        Me.Sts_Barra_Situacao.Size = New System.Drawing.Size(1004, 22)
        Me.Sts_Barra_Situacao.TabIndex = 4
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
        'Ttp_TextoAjuda
        '
        Me.Ttp_TextoAjuda.AutoPopDelay = 5000
        Me.Ttp_TextoAjuda.InitialDelay = 1000
        Me.Ttp_TextoAjuda.ReshowDelay = 500
        Me.Ttp_TextoAjuda.ShowAlways = True
        '
        'Btn_Reg_Ult_Tipo_Servico
        '
        Me.Btn_Reg_Ult_Tipo_Servico.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Servico.Location = New System.Drawing.Point(330, 36)
        Me.Btn_Reg_Ult_Tipo_Servico.Name = "Btn_Reg_Ult_Tipo_Servico"
        Me.Btn_Reg_Ult_Tipo_Servico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Servico.TabIndex = 11
        Me.Btn_Reg_Ult_Tipo_Servico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Servico, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Servico.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Servico
        '
        Me.Btn_Reg_Pri_Tipo_Servico.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Servico.Location = New System.Drawing.Point(261, 36)
        Me.Btn_Reg_Pri_Tipo_Servico.Name = "Btn_Reg_Pri_Tipo_Servico"
        Me.Btn_Reg_Pri_Tipo_Servico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Servico.TabIndex = 8
        Me.Btn_Reg_Pri_Tipo_Servico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Servico, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Servico.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Servico
        '
        Me.Btn_Reg_Prox_Tipo_Servico.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Servico.Location = New System.Drawing.Point(307, 36)
        Me.Btn_Reg_Prox_Tipo_Servico.Name = "Btn_Reg_Prox_Tipo_Servico"
        Me.Btn_Reg_Prox_Tipo_Servico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Servico.TabIndex = 10
        Me.Btn_Reg_Prox_Tipo_Servico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Servico, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Servico.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Servico
        '
        Me.Btn_Reg_Ant_Tipo_Servico.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Servico.Location = New System.Drawing.Point(284, 36)
        Me.Btn_Reg_Ant_Tipo_Servico.Name = "Btn_Reg_Ant_Tipo_Servico"
        Me.Btn_Reg_Ant_Tipo_Servico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Servico.TabIndex = 9
        Me.Btn_Reg_Ant_Tipo_Servico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Servico, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Servico.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Servico
        '
        Me.Btn_Cadastro_Tipo_Servico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Servico.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Servico.Location = New System.Drawing.Point(353, 36)
        Me.Btn_Cadastro_Tipo_Servico.Name = "Btn_Cadastro_Tipo_Servico"
        Me.Btn_Cadastro_Tipo_Servico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Servico.TabIndex = 12
        Me.Btn_Cadastro_Tipo_Servico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Servico, "Cadastro")
        Me.Btn_Cadastro_Tipo_Servico.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Servico
        '
        Me.Btn_Localiza_Tipo_Servico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Servico.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Servico.Location = New System.Drawing.Point(238, 36)
        Me.Btn_Localiza_Tipo_Servico.Name = "Btn_Localiza_Tipo_Servico"
        Me.Btn_Localiza_Tipo_Servico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Servico.TabIndex = 7
        Me.Btn_Localiza_Tipo_Servico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Servico, "Localiza")
        Me.Btn_Localiza_Tipo_Servico.UseVisualStyleBackColor = True
        '
        'Gbx_Dados
        '
        Me.Gbx_Dados.Controls.Add(Me.Tcl_Ordem_Servico)
        Me.Gbx_Dados.Location = New System.Drawing.Point(12, 57)
        Me.Gbx_Dados.Name = "Gbx_Dados"
        Me.Gbx_Dados.Size = New System.Drawing.Size(984, 116)
        Me.Gbx_Dados.TabIndex = 1
        Me.Gbx_Dados.TabStop = False
        '
        'Tcl_Ordem_Servico
        '
        Me.Tcl_Ordem_Servico.Controls.Add(Me.Tcl_Ordem_Servico_Tpg_Dados_Abertura)
        Me.Tcl_Ordem_Servico.Controls.Add(Me.Tcl_Ordem_Servico_Tpg_Observacao)
        Me.Tcl_Ordem_Servico.Controls.Add(Me.Tcl_Ordem_Servico_Tpg_Prazos)
        Me.Tcl_Ordem_Servico.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tcl_Ordem_Servico.Location = New System.Drawing.Point(3, 19)
        Me.Tcl_Ordem_Servico.Name = "Tcl_Ordem_Servico"
        Me.Tcl_Ordem_Servico.SelectedIndex = 0
        Me.Tcl_Ordem_Servico.Size = New System.Drawing.Size(978, 94)
        Me.Tcl_Ordem_Servico.TabIndex = 0
        '
        'Tcl_Ordem_Servico_Tpg_Dados_Abertura
        '
        Me.Tcl_Ordem_Servico_Tpg_Dados_Abertura.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Ordem_Servico_Tpg_Dados_Abertura.Controls.Add(Me.Dtp_Dt_Limite)
        Me.Tcl_Ordem_Servico_Tpg_Dados_Abertura.Controls.Add(Me.Lbl_Dt_Limite)
        Me.Tcl_Ordem_Servico_Tpg_Dados_Abertura.Controls.Add(Me.Lbl_Id)
        Me.Tcl_Ordem_Servico_Tpg_Dados_Abertura.Controls.Add(Me.Txt_Id)
        Me.Tcl_Ordem_Servico_Tpg_Dados_Abertura.Controls.Add(Me.Txt_Id_Sub)
        Me.Tcl_Ordem_Servico_Tpg_Dados_Abertura.Controls.Add(Me.Dtp_Dt_Abertura)
        Me.Tcl_Ordem_Servico_Tpg_Dados_Abertura.Controls.Add(Me.Btn_Reg_Ult_Tipo_Servico)
        Me.Tcl_Ordem_Servico_Tpg_Dados_Abertura.Controls.Add(Me.Lbl_Dt_Abertura)
        Me.Tcl_Ordem_Servico_Tpg_Dados_Abertura.Controls.Add(Me.Btn_Reg_Pri_Tipo_Servico)
        Me.Tcl_Ordem_Servico_Tpg_Dados_Abertura.Controls.Add(Me.Txt_Id_Tipo_Servico)
        Me.Tcl_Ordem_Servico_Tpg_Dados_Abertura.Controls.Add(Me.Btn_Reg_Prox_Tipo_Servico)
        Me.Tcl_Ordem_Servico_Tpg_Dados_Abertura.Controls.Add(Me.Btn_Localiza_Tipo_Servico)
        Me.Tcl_Ordem_Servico_Tpg_Dados_Abertura.Controls.Add(Me.Btn_Reg_Ant_Tipo_Servico)
        Me.Tcl_Ordem_Servico_Tpg_Dados_Abertura.Controls.Add(Me.Txt_Ds_Tipo_Servico)
        Me.Tcl_Ordem_Servico_Tpg_Dados_Abertura.Controls.Add(Me.Btn_Cadastro_Tipo_Servico)
        Me.Tcl_Ordem_Servico_Tpg_Dados_Abertura.Controls.Add(Me.Lbl_Tipo_Servico)
        Me.Tcl_Ordem_Servico_Tpg_Dados_Abertura.Controls.Add(Me.Txt_Sg_Tipo_Servico)
        Me.Tcl_Ordem_Servico_Tpg_Dados_Abertura.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Ordem_Servico_Tpg_Dados_Abertura.Name = "Tcl_Ordem_Servico_Tpg_Dados_Abertura"
        Me.Tcl_Ordem_Servico_Tpg_Dados_Abertura.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Ordem_Servico_Tpg_Dados_Abertura.Size = New System.Drawing.Size(970, 66)
        Me.Tcl_Ordem_Servico_Tpg_Dados_Abertura.TabIndex = 0
        Me.Tcl_Ordem_Servico_Tpg_Dados_Abertura.Text = "Solicitação"
        '
        'Dtp_Dt_Limite
        '
        Me.Dtp_Dt_Limite.CustomFormat = "dd/MM/yyyy HH:mm:ss"
        Me.Dtp_Dt_Limite.Enabled = False
        Me.Dtp_Dt_Limite.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Dtp_Dt_Limite.Location = New System.Drawing.Point(823, 7)
        Me.Dtp_Dt_Limite.Name = "Dtp_Dt_Limite"
        Me.Dtp_Dt_Limite.Size = New System.Drawing.Size(141, 23)
        Me.Dtp_Dt_Limite.TabIndex = 16
        '
        'Lbl_Dt_Limite
        '
        Me.Lbl_Dt_Limite.AutoSize = True
        Me.Lbl_Dt_Limite.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Limite.Location = New System.Drawing.Point(750, 11)
        Me.Lbl_Dt_Limite.Name = "Lbl_Dt_Limite"
        Me.Lbl_Dt_Limite.Size = New System.Drawing.Size(43, 15)
        Me.Lbl_Dt_Limite.TabIndex = 15
        Me.Lbl_Dt_Limite.Text = "Limite:"
        Me.Lbl_Dt_Limite.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Id
        '
        Me.Lbl_Id.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Id.AutoSize = True
        Me.Lbl_Id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id.Location = New System.Drawing.Point(8, 10)
        Me.Lbl_Id.Name = "Lbl_Id"
        Me.Lbl_Id.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id.TabIndex = 0
        Me.Lbl_Id.Text = "Código:"
        Me.Lbl_Id.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id
        '
        Me.Txt_Id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id.Location = New System.Drawing.Point(104, 7)
        Me.Txt_Id.MaxLength = 20
        Me.Txt_Id.Name = "Txt_Id"
        Me.Txt_Id.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id.TabIndex = 1
        Me.Txt_Id.Text = "0"
        Me.Txt_Id.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Sub
        '
        Me.Txt_Id_Sub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Sub.Location = New System.Drawing.Point(240, 7)
        Me.Txt_Id_Sub.MaxLength = 11
        Me.Txt_Id_Sub.Name = "Txt_Id_Sub"
        Me.Txt_Id_Sub.Size = New System.Drawing.Size(106, 23)
        Me.Txt_Id_Sub.TabIndex = 2
        Me.Txt_Id_Sub.Text = "0"
        Me.Txt_Id_Sub.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Dtp_Dt_Abertura
        '
        Me.Dtp_Dt_Abertura.CustomFormat = "dd/MM/yyyy HH:mm:ss"
        Me.Dtp_Dt_Abertura.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Dtp_Dt_Abertura.Location = New System.Drawing.Point(425, 7)
        Me.Dtp_Dt_Abertura.Name = "Dtp_Dt_Abertura"
        Me.Dtp_Dt_Abertura.Size = New System.Drawing.Size(141, 23)
        Me.Dtp_Dt_Abertura.TabIndex = 4
        '
        'Lbl_Dt_Abertura
        '
        Me.Lbl_Dt_Abertura.AutoSize = True
        Me.Lbl_Dt_Abertura.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Abertura.Location = New System.Drawing.Point(352, 11)
        Me.Lbl_Dt_Abertura.Name = "Lbl_Dt_Abertura"
        Me.Lbl_Dt_Abertura.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_Dt_Abertura.TabIndex = 3
        Me.Lbl_Dt_Abertura.Text = "Solicitação:"
        Me.Lbl_Dt_Abertura.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Tipo_Servico
        '
        Me.Txt_Id_Tipo_Servico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Servico.Location = New System.Drawing.Point(104, 36)
        Me.Txt_Id_Tipo_Servico.MaxLength = 20
        Me.Txt_Id_Tipo_Servico.Name = "Txt_Id_Tipo_Servico"
        Me.Txt_Id_Tipo_Servico.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Servico.TabIndex = 6
        Me.Txt_Id_Tipo_Servico.Text = "0"
        Me.Txt_Id_Tipo_Servico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Tipo_Servico
        '
        Me.Txt_Ds_Tipo_Servico.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Servico.Enabled = False
        Me.Txt_Ds_Tipo_Servico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Servico.Location = New System.Drawing.Point(497, 36)
        Me.Txt_Ds_Tipo_Servico.MaxLength = 255
        Me.Txt_Ds_Tipo_Servico.Name = "Txt_Ds_Tipo_Servico"
        Me.Txt_Ds_Tipo_Servico.Size = New System.Drawing.Size(467, 23)
        Me.Txt_Ds_Tipo_Servico.TabIndex = 14
        Me.Txt_Ds_Tipo_Servico.TabStop = False
        '
        'Lbl_Tipo_Servico
        '
        Me.Lbl_Tipo_Servico.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Servico.AutoSize = True
        Me.Lbl_Tipo_Servico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Servico.Location = New System.Drawing.Point(8, 40)
        Me.Lbl_Tipo_Servico.Name = "Lbl_Tipo_Servico"
        Me.Lbl_Tipo_Servico.Size = New System.Drawing.Size(63, 15)
        Me.Lbl_Tipo_Servico.TabIndex = 5
        Me.Lbl_Tipo_Servico.Text = "Tp.Serviço:"
        Me.Lbl_Tipo_Servico.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Tipo_Servico
        '
        Me.Txt_Sg_Tipo_Servico.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Servico.Enabled = False
        Me.Txt_Sg_Tipo_Servico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Servico.Location = New System.Drawing.Point(380, 36)
        Me.Txt_Sg_Tipo_Servico.MaxLength = 10
        Me.Txt_Sg_Tipo_Servico.Name = "Txt_Sg_Tipo_Servico"
        Me.Txt_Sg_Tipo_Servico.Size = New System.Drawing.Size(110, 23)
        Me.Txt_Sg_Tipo_Servico.TabIndex = 13
        Me.Txt_Sg_Tipo_Servico.TabStop = False
        Me.Txt_Sg_Tipo_Servico.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tcl_Ordem_Servico_Tpg_Observacao
        '
        Me.Tcl_Ordem_Servico_Tpg_Observacao.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Ordem_Servico_Tpg_Observacao.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Ordem_Servico_Tpg_Observacao.Name = "Tcl_Ordem_Servico_Tpg_Observacao"
        Me.Tcl_Ordem_Servico_Tpg_Observacao.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Ordem_Servico_Tpg_Observacao.Size = New System.Drawing.Size(970, 69)
        Me.Tcl_Ordem_Servico_Tpg_Observacao.TabIndex = 1
        Me.Tcl_Ordem_Servico_Tpg_Observacao.Text = "Observação"
        '
        'Tcl_Ordem_Servico_Tpg_Prazos
        '
        Me.Tcl_Ordem_Servico_Tpg_Prazos.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Ordem_Servico_Tpg_Prazos.Controls.Add(Me.Txt_Prazo_Mt_Rural)
        Me.Tcl_Ordem_Servico_Tpg_Prazos.Controls.Add(Me.Lbl_Prazo_Bt_Rural)
        Me.Tcl_Ordem_Servico_Tpg_Prazos.Controls.Add(Me.Lbl_Prazo_Mt_Rural)
        Me.Tcl_Ordem_Servico_Tpg_Prazos.Controls.Add(Me.Txt_Prazo_Bt_Rural)
        Me.Tcl_Ordem_Servico_Tpg_Prazos.Controls.Add(Me.Txt_Prazo_Mt_Urbano)
        Me.Tcl_Ordem_Servico_Tpg_Prazos.Controls.Add(Me.Lbl_Prazo_Padrao)
        Me.Tcl_Ordem_Servico_Tpg_Prazos.Controls.Add(Me.Lbl_Prazo_Bt_Urbano)
        Me.Tcl_Ordem_Servico_Tpg_Prazos.Controls.Add(Me.Txt_Prazo_Padrao)
        Me.Tcl_Ordem_Servico_Tpg_Prazos.Controls.Add(Me.Lbl_Prazo_Mt_Urbano)
        Me.Tcl_Ordem_Servico_Tpg_Prazos.Controls.Add(Me.Txt_Sg_Tipo_Prazo)
        Me.Tcl_Ordem_Servico_Tpg_Prazos.Controls.Add(Me.Txt_Prazo_Bt_Urbano)
        Me.Tcl_Ordem_Servico_Tpg_Prazos.Controls.Add(Me.Txt_Id_Tipo_Prazo)
        Me.Tcl_Ordem_Servico_Tpg_Prazos.Controls.Add(Me.Lbl_Tipo_Prazo)
        Me.Tcl_Ordem_Servico_Tpg_Prazos.Controls.Add(Me.Txt_Ds_Tipo_Prazo)
        Me.Tcl_Ordem_Servico_Tpg_Prazos.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Ordem_Servico_Tpg_Prazos.Name = "Tcl_Ordem_Servico_Tpg_Prazos"
        Me.Tcl_Ordem_Servico_Tpg_Prazos.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Ordem_Servico_Tpg_Prazos.Size = New System.Drawing.Size(970, 69)
        Me.Tcl_Ordem_Servico_Tpg_Prazos.TabIndex = 2
        Me.Tcl_Ordem_Servico_Tpg_Prazos.Text = "Prazos"
        '
        'Txt_Prazo_Mt_Rural
        '
        Me.Txt_Prazo_Mt_Rural.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Prazo_Mt_Rural.Enabled = False
        Me.Txt_Prazo_Mt_Rural.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prazo_Mt_Rural.Location = New System.Drawing.Point(834, 36)
        Me.Txt_Prazo_Mt_Rural.MaxLength = 20
        Me.Txt_Prazo_Mt_Rural.Name = "Txt_Prazo_Mt_Rural"
        Me.Txt_Prazo_Mt_Rural.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Prazo_Mt_Rural.TabIndex = 13
        Me.Txt_Prazo_Mt_Rural.TabStop = False
        Me.Txt_Prazo_Mt_Rural.Text = "0,00"
        Me.Txt_Prazo_Mt_Rural.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Prazo_Bt_Rural
        '
        Me.Lbl_Prazo_Bt_Rural.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Prazo_Bt_Rural.AutoSize = True
        Me.Lbl_Prazo_Bt_Rural.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Prazo_Bt_Rural.Location = New System.Drawing.Point(241, 40)
        Me.Lbl_Prazo_Bt_Rural.Name = "Lbl_Prazo_Bt_Rural"
        Me.Lbl_Prazo_Bt_Rural.Size = New System.Drawing.Size(84, 15)
        Me.Lbl_Prazo_Bt_Rural.TabIndex = 8
        Me.Lbl_Prazo_Bt_Rural.Text = "Prazo BT Rural:"
        Me.Lbl_Prazo_Bt_Rural.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Prazo_Mt_Rural
        '
        Me.Lbl_Prazo_Mt_Rural.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Prazo_Mt_Rural.AutoSize = True
        Me.Lbl_Prazo_Mt_Rural.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Prazo_Mt_Rural.Location = New System.Drawing.Point(739, 40)
        Me.Lbl_Prazo_Mt_Rural.Name = "Lbl_Prazo_Mt_Rural"
        Me.Lbl_Prazo_Mt_Rural.Size = New System.Drawing.Size(89, 15)
        Me.Lbl_Prazo_Mt_Rural.TabIndex = 12
        Me.Lbl_Prazo_Mt_Rural.Text = "Prazo MT Rural:"
        Me.Lbl_Prazo_Mt_Rural.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Prazo_Bt_Rural
        '
        Me.Txt_Prazo_Bt_Rural.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Prazo_Bt_Rural.Enabled = False
        Me.Txt_Prazo_Bt_Rural.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prazo_Bt_Rural.Location = New System.Drawing.Point(337, 36)
        Me.Txt_Prazo_Bt_Rural.MaxLength = 20
        Me.Txt_Prazo_Bt_Rural.Name = "Txt_Prazo_Bt_Rural"
        Me.Txt_Prazo_Bt_Rural.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Prazo_Bt_Rural.TabIndex = 9
        Me.Txt_Prazo_Bt_Rural.TabStop = False
        Me.Txt_Prazo_Bt_Rural.Text = "0,00"
        Me.Txt_Prazo_Bt_Rural.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Prazo_Mt_Urbano
        '
        Me.Txt_Prazo_Mt_Urbano.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Prazo_Mt_Urbano.Enabled = False
        Me.Txt_Prazo_Mt_Urbano.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prazo_Mt_Urbano.Location = New System.Drawing.Point(603, 36)
        Me.Txt_Prazo_Mt_Urbano.MaxLength = 20
        Me.Txt_Prazo_Mt_Urbano.Name = "Txt_Prazo_Mt_Urbano"
        Me.Txt_Prazo_Mt_Urbano.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Prazo_Mt_Urbano.TabIndex = 11
        Me.Txt_Prazo_Mt_Urbano.TabStop = False
        Me.Txt_Prazo_Mt_Urbano.Text = "0,00"
        Me.Txt_Prazo_Mt_Urbano.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Prazo_Padrao
        '
        Me.Lbl_Prazo_Padrao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Prazo_Padrao.AutoSize = True
        Me.Lbl_Prazo_Padrao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Prazo_Padrao.Location = New System.Drawing.Point(789, 11)
        Me.Lbl_Prazo_Padrao.Name = "Lbl_Prazo_Padrao"
        Me.Lbl_Prazo_Padrao.Size = New System.Drawing.Size(39, 15)
        Me.Lbl_Prazo_Padrao.TabIndex = 4
        Me.Lbl_Prazo_Padrao.Text = "Prazo:"
        Me.Lbl_Prazo_Padrao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Prazo_Bt_Urbano
        '
        Me.Lbl_Prazo_Bt_Urbano.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Prazo_Bt_Urbano.AutoSize = True
        Me.Lbl_Prazo_Bt_Urbano.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Prazo_Bt_Urbano.Location = New System.Drawing.Point(8, 40)
        Me.Lbl_Prazo_Bt_Urbano.Name = "Lbl_Prazo_Bt_Urbano"
        Me.Lbl_Prazo_Bt_Urbano.Size = New System.Drawing.Size(96, 15)
        Me.Lbl_Prazo_Bt_Urbano.TabIndex = 6
        Me.Lbl_Prazo_Bt_Urbano.Text = "Prazo BT Urbano:"
        Me.Lbl_Prazo_Bt_Urbano.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Prazo_Padrao
        '
        Me.Txt_Prazo_Padrao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Prazo_Padrao.Enabled = False
        Me.Txt_Prazo_Padrao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prazo_Padrao.Location = New System.Drawing.Point(834, 7)
        Me.Txt_Prazo_Padrao.MaxLength = 20
        Me.Txt_Prazo_Padrao.Name = "Txt_Prazo_Padrao"
        Me.Txt_Prazo_Padrao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Prazo_Padrao.TabIndex = 5
        Me.Txt_Prazo_Padrao.TabStop = False
        Me.Txt_Prazo_Padrao.Text = "0,00"
        Me.Txt_Prazo_Padrao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Prazo_Mt_Urbano
        '
        Me.Lbl_Prazo_Mt_Urbano.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Prazo_Mt_Urbano.AutoSize = True
        Me.Lbl_Prazo_Mt_Urbano.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Prazo_Mt_Urbano.Location = New System.Drawing.Point(496, 40)
        Me.Lbl_Prazo_Mt_Urbano.Name = "Lbl_Prazo_Mt_Urbano"
        Me.Lbl_Prazo_Mt_Urbano.Size = New System.Drawing.Size(101, 15)
        Me.Lbl_Prazo_Mt_Urbano.TabIndex = 10
        Me.Lbl_Prazo_Mt_Urbano.Text = "Prazo MT Urbano:"
        Me.Lbl_Prazo_Mt_Urbano.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Tipo_Prazo
        '
        Me.Txt_Sg_Tipo_Prazo.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Prazo.Enabled = False
        Me.Txt_Sg_Tipo_Prazo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Prazo.Location = New System.Drawing.Point(240, 7)
        Me.Txt_Sg_Tipo_Prazo.MaxLength = 20
        Me.Txt_Sg_Tipo_Prazo.Name = "Txt_Sg_Tipo_Prazo"
        Me.Txt_Sg_Tipo_Prazo.Size = New System.Drawing.Size(42, 23)
        Me.Txt_Sg_Tipo_Prazo.TabIndex = 2
        Me.Txt_Sg_Tipo_Prazo.TabStop = False
        Me.Txt_Sg_Tipo_Prazo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Prazo_Bt_Urbano
        '
        Me.Txt_Prazo_Bt_Urbano.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Prazo_Bt_Urbano.Enabled = False
        Me.Txt_Prazo_Bt_Urbano.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prazo_Bt_Urbano.Location = New System.Drawing.Point(104, 36)
        Me.Txt_Prazo_Bt_Urbano.MaxLength = 20
        Me.Txt_Prazo_Bt_Urbano.Name = "Txt_Prazo_Bt_Urbano"
        Me.Txt_Prazo_Bt_Urbano.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Prazo_Bt_Urbano.TabIndex = 7
        Me.Txt_Prazo_Bt_Urbano.TabStop = False
        Me.Txt_Prazo_Bt_Urbano.Text = "0,00"
        Me.Txt_Prazo_Bt_Urbano.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Tipo_Prazo
        '
        Me.Txt_Id_Tipo_Prazo.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Tipo_Prazo.Enabled = False
        Me.Txt_Id_Tipo_Prazo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Prazo.Location = New System.Drawing.Point(104, 7)
        Me.Txt_Id_Tipo_Prazo.MaxLength = 20
        Me.Txt_Id_Tipo_Prazo.Name = "Txt_Id_Tipo_Prazo"
        Me.Txt_Id_Tipo_Prazo.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Prazo.TabIndex = 1
        Me.Txt_Id_Tipo_Prazo.TabStop = False
        Me.Txt_Id_Tipo_Prazo.Text = "0"
        Me.Txt_Id_Tipo_Prazo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Tipo_Prazo
        '
        Me.Lbl_Tipo_Prazo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Prazo.AutoSize = True
        Me.Lbl_Tipo_Prazo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Prazo.Location = New System.Drawing.Point(8, 11)
        Me.Lbl_Tipo_Prazo.Name = "Lbl_Tipo_Prazo"
        Me.Lbl_Tipo_Prazo.Size = New System.Drawing.Size(57, 15)
        Me.Lbl_Tipo_Prazo.TabIndex = 0
        Me.Lbl_Tipo_Prazo.Text = "Tp. Prazo:"
        Me.Lbl_Tipo_Prazo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Prazo
        '
        Me.Txt_Ds_Tipo_Prazo.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Prazo.Enabled = False
        Me.Txt_Ds_Tipo_Prazo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Prazo.Location = New System.Drawing.Point(288, 7)
        Me.Txt_Ds_Tipo_Prazo.MaxLength = 255
        Me.Txt_Ds_Tipo_Prazo.Name = "Txt_Ds_Tipo_Prazo"
        Me.Txt_Ds_Tipo_Prazo.Size = New System.Drawing.Size(495, 23)
        Me.Txt_Ds_Tipo_Prazo.TabIndex = 3
        Me.Txt_Ds_Tipo_Prazo.TabStop = False
        '
        'Gbx_Pesquisa_Ponto_Referencia
        '
        Me.Gbx_Pesquisa_Ponto_Referencia.Controls.Add(Me.Tcl_Pesquisa_Ponto_Referencia)
        Me.Gbx_Pesquisa_Ponto_Referencia.Location = New System.Drawing.Point(12, 213)
        Me.Gbx_Pesquisa_Ponto_Referencia.Name = "Gbx_Pesquisa_Ponto_Referencia"
        Me.Gbx_Pesquisa_Ponto_Referencia.Size = New System.Drawing.Size(984, 251)
        Me.Gbx_Pesquisa_Ponto_Referencia.TabIndex = 2
        Me.Gbx_Pesquisa_Ponto_Referencia.TabStop = False
        Me.Gbx_Pesquisa_Ponto_Referencia.Text = "Ponto de Referência"
        '
        'Tcl_Pesquisa_Ponto_Referencia
        '
        Me.Tcl_Pesquisa_Ponto_Referencia.Controls.Add(Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Consumidor)
        Me.Tcl_Pesquisa_Ponto_Referencia.Controls.Add(Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Transformador)
        Me.Tcl_Pesquisa_Ponto_Referencia.Controls.Add(Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Seccionador)
        Me.Tcl_Pesquisa_Ponto_Referencia.Controls.Add(Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Regulador)
        Me.Tcl_Pesquisa_Ponto_Referencia.Controls.Add(Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Compensador)
        Me.Tcl_Pesquisa_Ponto_Referencia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tcl_Pesquisa_Ponto_Referencia.Location = New System.Drawing.Point(3, 19)
        Me.Tcl_Pesquisa_Ponto_Referencia.Name = "Tcl_Pesquisa_Ponto_Referencia"
        Me.Tcl_Pesquisa_Ponto_Referencia.SelectedIndex = 0
        Me.Tcl_Pesquisa_Ponto_Referencia.Size = New System.Drawing.Size(978, 229)
        Me.Tcl_Pesquisa_Ponto_Referencia.TabIndex = 0
        '
        'Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Consumidor
        '
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Consumidor.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Consumidor.Controls.Add(Me.Gbx_Un_Consumidor_Criterio_Pesquisa)
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Consumidor.Controls.Add(Me.Gbx_Un_Consumidor_Dados_Pesquisa)
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Consumidor.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Consumidor.Name = "Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Consumidor"
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Consumidor.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Consumidor.Size = New System.Drawing.Size(970, 201)
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Consumidor.TabIndex = 0
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Consumidor.Text = "Consumidor"
        '
        'Gbx_Un_Consumidor_Criterio_Pesquisa
        '
        Me.Gbx_Un_Consumidor_Criterio_Pesquisa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Un_Consumidor_Criterio_Pesquisa.Controls.Add(Me.Txt_Un_Consumidor_Criterio_Pesquisa)
        Me.Gbx_Un_Consumidor_Criterio_Pesquisa.Controls.Add(Me.Dtp_Un_Consumidor_Periodo_Ini)
        Me.Gbx_Un_Consumidor_Criterio_Pesquisa.Controls.Add(Me.Dtp_Un_Consumidor_Periodo_Fim)
        Me.Gbx_Un_Consumidor_Criterio_Pesquisa.Controls.Add(Me.Lbl_Vw_Un_Consumidor_Sit_Pos_Vip)
        Me.Gbx_Un_Consumidor_Criterio_Pesquisa.Controls.Add(Me.Lbl_Un_Consumidor_Periodo_Ini)
        Me.Gbx_Un_Consumidor_Criterio_Pesquisa.Controls.Add(Me.Cbx_Vw_Un_Consumidor_Sit_Pos_Vip)
        Me.Gbx_Un_Consumidor_Criterio_Pesquisa.Controls.Add(Me.Lbl_Un_Consumidor_Periodo_Fim)
        Me.Gbx_Un_Consumidor_Criterio_Pesquisa.Controls.Add(Me.Btn_Un_Consumidor_Pesquisar)
        Me.Gbx_Un_Consumidor_Criterio_Pesquisa.Controls.Add(Me.Lbl_Un_Consumidor_Criterio_Pesquisa)
        Me.Gbx_Un_Consumidor_Criterio_Pesquisa.Location = New System.Drawing.Point(6, 6)
        Me.Gbx_Un_Consumidor_Criterio_Pesquisa.Name = "Gbx_Un_Consumidor_Criterio_Pesquisa"
        Me.Gbx_Un_Consumidor_Criterio_Pesquisa.Size = New System.Drawing.Size(955, 71)
        Me.Gbx_Un_Consumidor_Criterio_Pesquisa.TabIndex = 0
        Me.Gbx_Un_Consumidor_Criterio_Pesquisa.TabStop = False
        Me.Gbx_Un_Consumidor_Criterio_Pesquisa.Text = "Filtro de pesquisa"
        '
        'Txt_Un_Consumidor_Criterio_Pesquisa
        '
        Me.Txt_Un_Consumidor_Criterio_Pesquisa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Un_Consumidor_Criterio_Pesquisa.Location = New System.Drawing.Point(234, 35)
        Me.Txt_Un_Consumidor_Criterio_Pesquisa.Name = "Txt_Un_Consumidor_Criterio_Pesquisa"
        Me.Txt_Un_Consumidor_Criterio_Pesquisa.Size = New System.Drawing.Size(624, 23)
        Me.Txt_Un_Consumidor_Criterio_Pesquisa.TabIndex = 3
        '
        'Dtp_Un_Consumidor_Periodo_Ini
        '
        Me.Dtp_Un_Consumidor_Periodo_Ini.CustomFormat = "dd/MM/yyyy HH:mm:ss"
        Me.Dtp_Un_Consumidor_Periodo_Ini.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Dtp_Un_Consumidor_Periodo_Ini.Location = New System.Drawing.Point(265, 35)
        Me.Dtp_Un_Consumidor_Periodo_Ini.Name = "Dtp_Un_Consumidor_Periodo_Ini"
        Me.Dtp_Un_Consumidor_Periodo_Ini.Size = New System.Drawing.Size(140, 23)
        Me.Dtp_Un_Consumidor_Periodo_Ini.TabIndex = 5
        '
        'Dtp_Un_Consumidor_Periodo_Fim
        '
        Me.Dtp_Un_Consumidor_Periodo_Fim.Checked = False
        Me.Dtp_Un_Consumidor_Periodo_Fim.CustomFormat = "dd/MM/yyyy HH:mm:ss"
        Me.Dtp_Un_Consumidor_Periodo_Fim.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Dtp_Un_Consumidor_Periodo_Fim.Location = New System.Drawing.Point(442, 35)
        Me.Dtp_Un_Consumidor_Periodo_Fim.Name = "Dtp_Un_Consumidor_Periodo_Fim"
        Me.Dtp_Un_Consumidor_Periodo_Fim.ShowCheckBox = True
        Me.Dtp_Un_Consumidor_Periodo_Fim.Size = New System.Drawing.Size(160, 23)
        Me.Dtp_Un_Consumidor_Periodo_Fim.TabIndex = 7
        '
        'Lbl_Vw_Un_Consumidor_Sit_Pos_Vip
        '
        Me.Lbl_Vw_Un_Consumidor_Sit_Pos_Vip.AutoSize = True
        Me.Lbl_Vw_Un_Consumidor_Sit_Pos_Vip.Location = New System.Drawing.Point(10, 19)
        Me.Lbl_Vw_Un_Consumidor_Sit_Pos_Vip.Name = "Lbl_Vw_Un_Consumidor_Sit_Pos_Vip"
        Me.Lbl_Vw_Un_Consumidor_Sit_Pos_Vip.Size = New System.Drawing.Size(116, 15)
        Me.Lbl_Vw_Un_Consumidor_Sit_Pos_Vip.TabIndex = 0
        Me.Lbl_Vw_Un_Consumidor_Sit_Pos_Vip.Text = "Campos de pesquisa"
        '
        'Lbl_Un_Consumidor_Periodo_Ini
        '
        Me.Lbl_Un_Consumidor_Periodo_Ini.AutoSize = True
        Me.Lbl_Un_Consumidor_Periodo_Ini.Location = New System.Drawing.Point(235, 39)
        Me.Lbl_Un_Consumidor_Periodo_Ini.Name = "Lbl_Un_Consumidor_Periodo_Ini"
        Me.Lbl_Un_Consumidor_Periodo_Ini.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_Un_Consumidor_Periodo_Ini.TabIndex = 4
        Me.Lbl_Un_Consumidor_Periodo_Ini.Text = "De:"
        '
        'Cbx_Vw_Un_Consumidor_Sit_Pos_Vip
        '
        Me.Cbx_Vw_Un_Consumidor_Sit_Pos_Vip.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbx_Vw_Un_Consumidor_Sit_Pos_Vip.FormattingEnabled = True
        Me.Cbx_Vw_Un_Consumidor_Sit_Pos_Vip.Location = New System.Drawing.Point(10, 35)
        Me.Cbx_Vw_Un_Consumidor_Sit_Pos_Vip.Name = "Cbx_Vw_Un_Consumidor_Sit_Pos_Vip"
        Me.Cbx_Vw_Un_Consumidor_Sit_Pos_Vip.Size = New System.Drawing.Size(218, 23)
        Me.Cbx_Vw_Un_Consumidor_Sit_Pos_Vip.TabIndex = 1
        '
        'Lbl_Un_Consumidor_Periodo_Fim
        '
        Me.Lbl_Un_Consumidor_Periodo_Fim.AutoSize = True
        Me.Lbl_Un_Consumidor_Periodo_Fim.Location = New System.Drawing.Point(411, 39)
        Me.Lbl_Un_Consumidor_Periodo_Fim.Name = "Lbl_Un_Consumidor_Periodo_Fim"
        Me.Lbl_Un_Consumidor_Periodo_Fim.Size = New System.Drawing.Size(25, 15)
        Me.Lbl_Un_Consumidor_Periodo_Fim.TabIndex = 6
        Me.Lbl_Un_Consumidor_Periodo_Fim.Text = "Até"
        '
        'Btn_Un_Consumidor_Pesquisar
        '
        Me.Btn_Un_Consumidor_Pesquisar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Un_Consumidor_Pesquisar.Image = My.Resources.Resources.search1
        Me.Btn_Un_Consumidor_Pesquisar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Un_Consumidor_Pesquisar.Location = New System.Drawing.Point(864, 34)
        Me.Btn_Un_Consumidor_Pesquisar.Name = "Btn_Un_Consumidor_Pesquisar"
        Me.Btn_Un_Consumidor_Pesquisar.Size = New System.Drawing.Size(85, 24)
        Me.Btn_Un_Consumidor_Pesquisar.TabIndex = 8
        Me.Btn_Un_Consumidor_Pesquisar.Text = "Pesquisar"
        Me.Btn_Un_Consumidor_Pesquisar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Un_Consumidor_Pesquisar.UseVisualStyleBackColor = True
        '
        'Lbl_Un_Consumidor_Criterio_Pesquisa
        '
        Me.Lbl_Un_Consumidor_Criterio_Pesquisa.AutoSize = True
        Me.Lbl_Un_Consumidor_Criterio_Pesquisa.Location = New System.Drawing.Point(234, 19)
        Me.Lbl_Un_Consumidor_Criterio_Pesquisa.Name = "Lbl_Un_Consumidor_Criterio_Pesquisa"
        Me.Lbl_Un_Consumidor_Criterio_Pesquisa.Size = New System.Drawing.Size(111, 15)
        Me.Lbl_Un_Consumidor_Criterio_Pesquisa.TabIndex = 2
        Me.Lbl_Un_Consumidor_Criterio_Pesquisa.Text = "Critério da pesquisa"
        '
        'Gbx_Un_Consumidor_Dados_Pesquisa
        '
        Me.Gbx_Un_Consumidor_Dados_Pesquisa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Un_Consumidor_Dados_Pesquisa.Controls.Add(Me.Dwg_Vw_Un_Consumidor_Sit_Pos_Vip)
        Me.Gbx_Un_Consumidor_Dados_Pesquisa.Location = New System.Drawing.Point(6, 76)
        Me.Gbx_Un_Consumidor_Dados_Pesquisa.Name = "Gbx_Un_Consumidor_Dados_Pesquisa"
        Me.Gbx_Un_Consumidor_Dados_Pesquisa.Size = New System.Drawing.Size(955, 121)
        Me.Gbx_Un_Consumidor_Dados_Pesquisa.TabIndex = 1
        Me.Gbx_Un_Consumidor_Dados_Pesquisa.TabStop = False
        Me.Gbx_Un_Consumidor_Dados_Pesquisa.Text = "Dados da Pesquisa"
        '
        'Dwg_Vw_Un_Consumidor_Sit_Pos_Vip
        '
        Me.Dwg_Vw_Un_Consumidor_Sit_Pos_Vip.AllowUserToAddRows = False
        Me.Dwg_Vw_Un_Consumidor_Sit_Pos_Vip.AllowUserToDeleteRows = False
        Me.Dwg_Vw_Un_Consumidor_Sit_Pos_Vip.AllowUserToResizeRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Dwg_Vw_Un_Consumidor_Sit_Pos_Vip.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.Dwg_Vw_Un_Consumidor_Sit_Pos_Vip.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Vw_Un_Consumidor_Sit_Pos_Vip.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Dwg_Vw_Un_Consumidor_Sit_Pos_Vip.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.Dwg_Vw_Un_Consumidor_Sit_Pos_Vip.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Vw_Un_Consumidor_Sit_Pos_Vip.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.Dwg_Vw_Un_Consumidor_Sit_Pos_Vip.ColumnHeadersHeight = 26
        Me.Dwg_Vw_Un_Consumidor_Sit_Pos_Vip.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Dwg_Vw_Un_Consumidor_Sit_Pos_Vip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Vw_Un_Consumidor_Sit_Pos_Vip.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Vw_Un_Consumidor_Sit_Pos_Vip.Location = New System.Drawing.Point(3, 19)
        Me.Dwg_Vw_Un_Consumidor_Sit_Pos_Vip.Margin = New System.Windows.Forms.Padding(0)
        Me.Dwg_Vw_Un_Consumidor_Sit_Pos_Vip.MultiSelect = False
        Me.Dwg_Vw_Un_Consumidor_Sit_Pos_Vip.Name = "Dwg_Vw_Un_Consumidor_Sit_Pos_Vip"
        Me.Dwg_Vw_Un_Consumidor_Sit_Pos_Vip.ReadOnly = True
        Me.Dwg_Vw_Un_Consumidor_Sit_Pos_Vip.RowHeadersVisible = False
        Me.Dwg_Vw_Un_Consumidor_Sit_Pos_Vip.RowHeadersWidth = 25
        Me.Dwg_Vw_Un_Consumidor_Sit_Pos_Vip.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dwg_Vw_Un_Consumidor_Sit_Pos_Vip.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Vw_Un_Consumidor_Sit_Pos_Vip.Size = New System.Drawing.Size(949, 99)
        Me.Dwg_Vw_Un_Consumidor_Sit_Pos_Vip.TabIndex = 0
        '
        'Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Transformador
        '
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Transformador.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Transformador.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Transformador.Name = "Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Transformador"
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Transformador.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Transformador.Size = New System.Drawing.Size(970, 204)
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Transformador.TabIndex = 1
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Transformador.Text = "Transformador"
        '
        'Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Seccionador
        '
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Seccionador.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Seccionador.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Seccionador.Name = "Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Seccionador"
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Seccionador.Size = New System.Drawing.Size(970, 204)
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Seccionador.TabIndex = 2
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Seccionador.Text = "Seccionador"
        '
        'Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Regulador
        '
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Regulador.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Regulador.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Regulador.Name = "Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Regulador"
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Regulador.Size = New System.Drawing.Size(970, 204)
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Regulador.TabIndex = 3
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Regulador.Text = "Regulador"
        '
        'Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Compensador
        '
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Compensador.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Compensador.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Compensador.Name = "Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Compensador"
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Compensador.Size = New System.Drawing.Size(970, 204)
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Compensador.TabIndex = 4
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Compensador.Text = "Compensador"
        '
        'Gbx_Dados_Ponto_Referencia
        '
        Me.Gbx_Dados_Ponto_Referencia.Controls.Add(Me.Tcl_Dados_Ponto_Referencia)
        Me.Gbx_Dados_Ponto_Referencia.Location = New System.Drawing.Point(12, 470)
        Me.Gbx_Dados_Ponto_Referencia.Name = "Gbx_Dados_Ponto_Referencia"
        Me.Gbx_Dados_Ponto_Referencia.Size = New System.Drawing.Size(984, 234)
        Me.Gbx_Dados_Ponto_Referencia.TabIndex = 3
        Me.Gbx_Dados_Ponto_Referencia.TabStop = False
        Me.Gbx_Dados_Ponto_Referencia.Text = "Dados do Ponto de Refência"
        '
        'Tcl_Dados_Ponto_Referencia
        '
        Me.Tcl_Dados_Ponto_Referencia.Controls.Add(Me.Tcl_Dados_Ponto_Referencia_Tpg_Logradouro)
        Me.Tcl_Dados_Ponto_Referencia.Controls.Add(Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao)
        Me.Tcl_Dados_Ponto_Referencia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tcl_Dados_Ponto_Referencia.Location = New System.Drawing.Point(3, 19)
        Me.Tcl_Dados_Ponto_Referencia.Name = "Tcl_Dados_Ponto_Referencia"
        Me.Tcl_Dados_Ponto_Referencia.SelectedIndex = 0
        Me.Tcl_Dados_Ponto_Referencia.Size = New System.Drawing.Size(978, 212)
        Me.Tcl_Dados_Ponto_Referencia.TabIndex = 0
        '
        'Tcl_Dados_Ponto_Referencia_Tpg_Logradouro
        '
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Logradouro.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Logradouro.Controls.Add(Me.Lbl_Complemento_Logradouro)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Logradouro.Controls.Add(Me.Txt_Id_Cep_Uf)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Logradouro.Controls.Add(Me.Txt_Complemento_Logradouro)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Logradouro.Controls.Add(Me.Txt_Id_Cep_Distrito)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Logradouro.Controls.Add(Me.Lbl_Cep_Bairro)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Logradouro.Controls.Add(Me.Txt_Id_Cep_Logradouro)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Logradouro.Controls.Add(Me.Txt_Sg_Cep_Uf)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Logradouro.Controls.Add(Me.Lbl_Cep_Logradouro)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Logradouro.Controls.Add(Me.Txt_Ds_Cep_Distrito)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Logradouro.Controls.Add(Me.Txt_Id_Cep_Bairro)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Logradouro.Controls.Add(Me.Txt_Ds_Cep_Logradouro)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Logradouro.Controls.Add(Me.Txt_Ds_Cep_Uf)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Logradouro.Controls.Add(Me.Txt_Ds_Cep_Cidade)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Logradouro.Controls.Add(Me.Lbl_Cep_Distrito)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Logradouro.Controls.Add(Me.Lbl_Cep_Cidade)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Logradouro.Controls.Add(Me.Lbl_Cep_Uf)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Logradouro.Controls.Add(Me.Txt_Ds_Cep_Bairro)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Logradouro.Controls.Add(Me.Txt_Id_Cep_Cidade)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Logradouro.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Logradouro.Name = "Tcl_Dados_Ponto_Referencia_Tpg_Logradouro"
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Logradouro.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Logradouro.Size = New System.Drawing.Size(970, 184)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Logradouro.TabIndex = 0
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Logradouro.Text = "Logradouro"
        '
        'Lbl_Complemento_Logradouro
        '
        Me.Lbl_Complemento_Logradouro.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Complemento_Logradouro.AutoSize = True
        Me.Lbl_Complemento_Logradouro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Complemento_Logradouro.Location = New System.Drawing.Point(8, 156)
        Me.Lbl_Complemento_Logradouro.Name = "Lbl_Complemento_Logradouro"
        Me.Lbl_Complemento_Logradouro.Size = New System.Drawing.Size(87, 15)
        Me.Lbl_Complemento_Logradouro.TabIndex = 16
        Me.Lbl_Complemento_Logradouro.Text = "Complemento:"
        Me.Lbl_Complemento_Logradouro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Cep_Uf
        '
        Me.Txt_Id_Cep_Uf.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Cep_Uf.Enabled = False
        Me.Txt_Id_Cep_Uf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Cep_Uf.Location = New System.Drawing.Point(104, 7)
        Me.Txt_Id_Cep_Uf.MaxLength = 20
        Me.Txt_Id_Cep_Uf.Name = "Txt_Id_Cep_Uf"
        Me.Txt_Id_Cep_Uf.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Cep_Uf.TabIndex = 1
        Me.Txt_Id_Cep_Uf.TabStop = False
        Me.Txt_Id_Cep_Uf.Text = "0"
        Me.Txt_Id_Cep_Uf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Complemento_Logradouro
        '
        Me.Txt_Complemento_Logradouro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Complemento_Logradouro.Location = New System.Drawing.Point(104, 152)
        Me.Txt_Complemento_Logradouro.MaxLength = 50
        Me.Txt_Complemento_Logradouro.Name = "Txt_Complemento_Logradouro"
        Me.Txt_Complemento_Logradouro.Size = New System.Drawing.Size(857, 23)
        Me.Txt_Complemento_Logradouro.TabIndex = 17
        '
        'Txt_Id_Cep_Distrito
        '
        Me.Txt_Id_Cep_Distrito.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Cep_Distrito.Enabled = False
        Me.Txt_Id_Cep_Distrito.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Cep_Distrito.Location = New System.Drawing.Point(104, 65)
        Me.Txt_Id_Cep_Distrito.MaxLength = 20
        Me.Txt_Id_Cep_Distrito.Name = "Txt_Id_Cep_Distrito"
        Me.Txt_Id_Cep_Distrito.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Cep_Distrito.TabIndex = 8
        Me.Txt_Id_Cep_Distrito.TabStop = False
        Me.Txt_Id_Cep_Distrito.Text = "0"
        Me.Txt_Id_Cep_Distrito.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Cep_Bairro
        '
        Me.Lbl_Cep_Bairro.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Cep_Bairro.AutoSize = True
        Me.Lbl_Cep_Bairro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cep_Bairro.Location = New System.Drawing.Point(8, 97)
        Me.Lbl_Cep_Bairro.Name = "Lbl_Cep_Bairro"
        Me.Lbl_Cep_Bairro.Size = New System.Drawing.Size(41, 15)
        Me.Lbl_Cep_Bairro.TabIndex = 10
        Me.Lbl_Cep_Bairro.Text = "Bairro:"
        Me.Lbl_Cep_Bairro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Cep_Logradouro
        '
        Me.Txt_Id_Cep_Logradouro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Cep_Logradouro.Enabled = False
        Me.Txt_Id_Cep_Logradouro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Cep_Logradouro.Location = New System.Drawing.Point(104, 123)
        Me.Txt_Id_Cep_Logradouro.MaxLength = 20
        Me.Txt_Id_Cep_Logradouro.Name = "Txt_Id_Cep_Logradouro"
        Me.Txt_Id_Cep_Logradouro.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Cep_Logradouro.TabIndex = 14
        Me.Txt_Id_Cep_Logradouro.TabStop = False
        Me.Txt_Id_Cep_Logradouro.Text = "0"
        Me.Txt_Id_Cep_Logradouro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Cep_Uf
        '
        Me.Txt_Sg_Cep_Uf.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Cep_Uf.Enabled = False
        Me.Txt_Sg_Cep_Uf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Cep_Uf.Location = New System.Drawing.Point(240, 7)
        Me.Txt_Sg_Cep_Uf.MaxLength = 2
        Me.Txt_Sg_Cep_Uf.Name = "Txt_Sg_Cep_Uf"
        Me.Txt_Sg_Cep_Uf.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Cep_Uf.TabIndex = 2
        Me.Txt_Sg_Cep_Uf.TabStop = False
        Me.Txt_Sg_Cep_Uf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Cep_Logradouro
        '
        Me.Lbl_Cep_Logradouro.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Cep_Logradouro.AutoSize = True
        Me.Lbl_Cep_Logradouro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cep_Logradouro.Location = New System.Drawing.Point(8, 126)
        Me.Lbl_Cep_Logradouro.Name = "Lbl_Cep_Logradouro"
        Me.Lbl_Cep_Logradouro.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Cep_Logradouro.TabIndex = 13
        Me.Lbl_Cep_Logradouro.Text = "Logradouro:"
        Me.Lbl_Cep_Logradouro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Cep_Distrito
        '
        Me.Txt_Ds_Cep_Distrito.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Cep_Distrito.Enabled = False
        Me.Txt_Ds_Cep_Distrito.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Cep_Distrito.Location = New System.Drawing.Point(240, 65)
        Me.Txt_Ds_Cep_Distrito.MaxLength = 255
        Me.Txt_Ds_Cep_Distrito.Name = "Txt_Ds_Cep_Distrito"
        Me.Txt_Ds_Cep_Distrito.Size = New System.Drawing.Size(721, 23)
        Me.Txt_Ds_Cep_Distrito.TabIndex = 9
        Me.Txt_Ds_Cep_Distrito.TabStop = False
        '
        'Txt_Id_Cep_Bairro
        '
        Me.Txt_Id_Cep_Bairro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Cep_Bairro.Enabled = False
        Me.Txt_Id_Cep_Bairro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Cep_Bairro.Location = New System.Drawing.Point(104, 94)
        Me.Txt_Id_Cep_Bairro.MaxLength = 20
        Me.Txt_Id_Cep_Bairro.Name = "Txt_Id_Cep_Bairro"
        Me.Txt_Id_Cep_Bairro.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Cep_Bairro.TabIndex = 11
        Me.Txt_Id_Cep_Bairro.TabStop = False
        Me.Txt_Id_Cep_Bairro.Text = "0"
        Me.Txt_Id_Cep_Bairro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Cep_Logradouro
        '
        Me.Txt_Ds_Cep_Logradouro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Cep_Logradouro.Enabled = False
        Me.Txt_Ds_Cep_Logradouro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Cep_Logradouro.Location = New System.Drawing.Point(240, 123)
        Me.Txt_Ds_Cep_Logradouro.MaxLength = 255
        Me.Txt_Ds_Cep_Logradouro.Name = "Txt_Ds_Cep_Logradouro"
        Me.Txt_Ds_Cep_Logradouro.Size = New System.Drawing.Size(721, 23)
        Me.Txt_Ds_Cep_Logradouro.TabIndex = 15
        Me.Txt_Ds_Cep_Logradouro.TabStop = False
        '
        'Txt_Ds_Cep_Uf
        '
        Me.Txt_Ds_Cep_Uf.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Cep_Uf.Enabled = False
        Me.Txt_Ds_Cep_Uf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Cep_Uf.Location = New System.Drawing.Point(280, 7)
        Me.Txt_Ds_Cep_Uf.MaxLength = 255
        Me.Txt_Ds_Cep_Uf.Name = "Txt_Ds_Cep_Uf"
        Me.Txt_Ds_Cep_Uf.Size = New System.Drawing.Size(681, 23)
        Me.Txt_Ds_Cep_Uf.TabIndex = 3
        Me.Txt_Ds_Cep_Uf.TabStop = False
        '
        'Txt_Ds_Cep_Cidade
        '
        Me.Txt_Ds_Cep_Cidade.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Cep_Cidade.Enabled = False
        Me.Txt_Ds_Cep_Cidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Cep_Cidade.Location = New System.Drawing.Point(240, 36)
        Me.Txt_Ds_Cep_Cidade.MaxLength = 255
        Me.Txt_Ds_Cep_Cidade.Name = "Txt_Ds_Cep_Cidade"
        Me.Txt_Ds_Cep_Cidade.Size = New System.Drawing.Size(721, 23)
        Me.Txt_Ds_Cep_Cidade.TabIndex = 6
        Me.Txt_Ds_Cep_Cidade.TabStop = False
        '
        'Lbl_Cep_Distrito
        '
        Me.Lbl_Cep_Distrito.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Cep_Distrito.AutoSize = True
        Me.Lbl_Cep_Distrito.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cep_Distrito.Location = New System.Drawing.Point(8, 68)
        Me.Lbl_Cep_Distrito.Name = "Lbl_Cep_Distrito"
        Me.Lbl_Cep_Distrito.Size = New System.Drawing.Size(48, 15)
        Me.Lbl_Cep_Distrito.TabIndex = 7
        Me.Lbl_Cep_Distrito.Text = "Distrito:"
        Me.Lbl_Cep_Distrito.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Cep_Cidade
        '
        Me.Lbl_Cep_Cidade.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Cep_Cidade.AutoSize = True
        Me.Lbl_Cep_Cidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cep_Cidade.Location = New System.Drawing.Point(8, 39)
        Me.Lbl_Cep_Cidade.Name = "Lbl_Cep_Cidade"
        Me.Lbl_Cep_Cidade.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Cep_Cidade.TabIndex = 4
        Me.Lbl_Cep_Cidade.Text = "Cidade:"
        Me.Lbl_Cep_Cidade.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Cep_Uf
        '
        Me.Lbl_Cep_Uf.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Cep_Uf.AutoSize = True
        Me.Lbl_Cep_Uf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cep_Uf.Location = New System.Drawing.Point(8, 10)
        Me.Lbl_Cep_Uf.Name = "Lbl_Cep_Uf"
        Me.Lbl_Cep_Uf.Size = New System.Drawing.Size(50, 15)
        Me.Lbl_Cep_Uf.TabIndex = 0
        Me.Lbl_Cep_Uf.Text = "Un.Fed.:"
        Me.Lbl_Cep_Uf.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Cep_Bairro
        '
        Me.Txt_Ds_Cep_Bairro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Cep_Bairro.Enabled = False
        Me.Txt_Ds_Cep_Bairro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Cep_Bairro.Location = New System.Drawing.Point(240, 94)
        Me.Txt_Ds_Cep_Bairro.MaxLength = 255
        Me.Txt_Ds_Cep_Bairro.Name = "Txt_Ds_Cep_Bairro"
        Me.Txt_Ds_Cep_Bairro.Size = New System.Drawing.Size(721, 23)
        Me.Txt_Ds_Cep_Bairro.TabIndex = 12
        Me.Txt_Ds_Cep_Bairro.TabStop = False
        '
        'Txt_Id_Cep_Cidade
        '
        Me.Txt_Id_Cep_Cidade.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Cep_Cidade.Enabled = False
        Me.Txt_Id_Cep_Cidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Cep_Cidade.Location = New System.Drawing.Point(104, 36)
        Me.Txt_Id_Cep_Cidade.MaxLength = 20
        Me.Txt_Id_Cep_Cidade.Name = "Txt_Id_Cep_Cidade"
        Me.Txt_Id_Cep_Cidade.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Cep_Cidade.TabIndex = 5
        Me.Txt_Id_Cep_Cidade.TabStop = False
        Me.Txt_Id_Cep_Cidade.Text = "0"
        Me.Txt_Id_Cep_Cidade.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tcl_Dados_Ponto_Referencia_Tpg_Localizacao
        '
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.Controls.Add(Me.Txt_F_Noy)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Ponto_Notavel)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.Controls.Add(Me.Txt_F_Nox)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.Controls.Add(Me.Lbl_F_Noy)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.Controls.Add(Me.Lbl_Ponto_Notavel)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.Controls.Add(Me.Lbl_F_Nox)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Ponto_Notavel)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Ponto_Notavel)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Conjunto_Eletrico)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Conjunto_Eletrico)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Alimentador)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Conjunto_Eletrico)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.Controls.Add(Me.Lbl_Alimentador)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Alimentador)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.Controls.Add(Me.Lbl_Conjunto)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Alimentador)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Subestacao)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.Controls.Add(Me.Lbl_Subestacao)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Subestacao)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Subestacao)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Distribuidora)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.Controls.Add(Me.Lbl_Distribuidora)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Distribuidora)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Distribuidora)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Regiao)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.Controls.Add(Me.Lbl_Regiao)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Regiao)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Regiao)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.Name = "Tcl_Dados_Ponto_Referencia_Tpg_Localizacao"
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.Size = New System.Drawing.Size(970, 187)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.TabIndex = 1
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.Text = "Localização"
        '
        'Txt_F_Noy
        '
        Me.Txt_F_Noy.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_F_Noy.Enabled = False
        Me.Txt_F_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_F_Noy.Location = New System.Drawing.Point(850, 152)
        Me.Txt_F_Noy.MaxLength = 20
        Me.Txt_F_Noy.Name = "Txt_F_Noy"
        Me.Txt_F_Noy.Size = New System.Drawing.Size(111, 23)
        Me.Txt_F_Noy.TabIndex = 27
        Me.Txt_F_Noy.TabStop = False
        Me.Txt_F_Noy.Text = "0.000"
        Me.Txt_F_Noy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Ponto_Notavel
        '
        Me.Txt_Sg_Ponto_Notavel.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Ponto_Notavel.Enabled = False
        Me.Txt_Sg_Ponto_Notavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Ponto_Notavel.Location = New System.Drawing.Point(240, 123)
        Me.Txt_Sg_Ponto_Notavel.MaxLength = 20
        Me.Txt_Sg_Ponto_Notavel.Name = "Txt_Sg_Ponto_Notavel"
        Me.Txt_Sg_Ponto_Notavel.Size = New System.Drawing.Size(132, 23)
        Me.Txt_Sg_Ponto_Notavel.TabIndex = 18
        Me.Txt_Sg_Ponto_Notavel.TabStop = False
        Me.Txt_Sg_Ponto_Notavel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_F_Nox
        '
        Me.Txt_F_Nox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_F_Nox.Enabled = False
        Me.Txt_F_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_F_Nox.Location = New System.Drawing.Point(690, 152)
        Me.Txt_F_Nox.MaxLength = 20
        Me.Txt_F_Nox.Name = "Txt_F_Nox"
        Me.Txt_F_Nox.Size = New System.Drawing.Size(111, 23)
        Me.Txt_F_Nox.TabIndex = 25
        Me.Txt_F_Nox.TabStop = False
        Me.Txt_F_Nox.Text = "0.000"
        Me.Txt_F_Nox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_F_Noy
        '
        Me.Lbl_F_Noy.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_F_Noy.AutoSize = True
        Me.Lbl_F_Noy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_F_Noy.Location = New System.Drawing.Point(808, 156)
        Me.Lbl_F_Noy.Name = "Lbl_F_Noy"
        Me.Lbl_F_Noy.Size = New System.Drawing.Size(36, 15)
        Me.Lbl_F_Noy.TabIndex = 26
        Me.Lbl_F_Noy.Text = "Nó Y:"
        Me.Lbl_F_Noy.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Ponto_Notavel
        '
        Me.Lbl_Ponto_Notavel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Ponto_Notavel.AutoSize = True
        Me.Lbl_Ponto_Notavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ponto_Notavel.Location = New System.Drawing.Point(8, 127)
        Me.Lbl_Ponto_Notavel.Name = "Lbl_Ponto_Notavel"
        Me.Lbl_Ponto_Notavel.Size = New System.Drawing.Size(86, 15)
        Me.Lbl_Ponto_Notavel.TabIndex = 16
        Me.Lbl_Ponto_Notavel.Text = "Ponto Notável:"
        Me.Lbl_Ponto_Notavel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_F_Nox
        '
        Me.Lbl_F_Nox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_F_Nox.AutoSize = True
        Me.Lbl_F_Nox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_F_Nox.Location = New System.Drawing.Point(648, 156)
        Me.Lbl_F_Nox.Name = "Lbl_F_Nox"
        Me.Lbl_F_Nox.Size = New System.Drawing.Size(36, 15)
        Me.Lbl_F_Nox.TabIndex = 24
        Me.Lbl_F_Nox.Text = "Nó X:"
        Me.Lbl_F_Nox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Ponto_Notavel
        '
        Me.Txt_Ds_Ponto_Notavel.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Ponto_Notavel.Enabled = False
        Me.Txt_Ds_Ponto_Notavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Ponto_Notavel.Location = New System.Drawing.Point(378, 123)
        Me.Txt_Ds_Ponto_Notavel.MaxLength = 255
        Me.Txt_Ds_Ponto_Notavel.Name = "Txt_Ds_Ponto_Notavel"
        Me.Txt_Ds_Ponto_Notavel.Size = New System.Drawing.Size(583, 23)
        Me.Txt_Ds_Ponto_Notavel.TabIndex = 19
        Me.Txt_Ds_Ponto_Notavel.TabStop = False
        '
        'Txt_Id_Ponto_Notavel
        '
        Me.Txt_Id_Ponto_Notavel.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Ponto_Notavel.Enabled = False
        Me.Txt_Id_Ponto_Notavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Ponto_Notavel.Location = New System.Drawing.Point(104, 123)
        Me.Txt_Id_Ponto_Notavel.MaxLength = 20
        Me.Txt_Id_Ponto_Notavel.Name = "Txt_Id_Ponto_Notavel"
        Me.Txt_Id_Ponto_Notavel.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Ponto_Notavel.TabIndex = 17
        Me.Txt_Id_Ponto_Notavel.Text = "0"
        Me.Txt_Id_Ponto_Notavel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Conjunto_Eletrico
        '
        Me.Txt_Ds_Conjunto_Eletrico.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Conjunto_Eletrico.Enabled = False
        Me.Txt_Ds_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Conjunto_Eletrico.Location = New System.Drawing.Point(378, 36)
        Me.Txt_Ds_Conjunto_Eletrico.MaxLength = 255
        Me.Txt_Ds_Conjunto_Eletrico.Name = "Txt_Ds_Conjunto_Eletrico"
        Me.Txt_Ds_Conjunto_Eletrico.Size = New System.Drawing.Size(583, 23)
        Me.Txt_Ds_Conjunto_Eletrico.TabIndex = 7
        Me.Txt_Ds_Conjunto_Eletrico.TabStop = False
        '
        'Txt_Sg_Conjunto_Eletrico
        '
        Me.Txt_Sg_Conjunto_Eletrico.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Conjunto_Eletrico.Enabled = False
        Me.Txt_Sg_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Conjunto_Eletrico.Location = New System.Drawing.Point(240, 36)
        Me.Txt_Sg_Conjunto_Eletrico.MaxLength = 20
        Me.Txt_Sg_Conjunto_Eletrico.Name = "Txt_Sg_Conjunto_Eletrico"
        Me.Txt_Sg_Conjunto_Eletrico.Size = New System.Drawing.Size(132, 23)
        Me.Txt_Sg_Conjunto_Eletrico.TabIndex = 6
        Me.Txt_Sg_Conjunto_Eletrico.TabStop = False
        Me.Txt_Sg_Conjunto_Eletrico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Alimentador
        '
        Me.Txt_Sg_Alimentador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Alimentador.Enabled = False
        Me.Txt_Sg_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Alimentador.Location = New System.Drawing.Point(240, 94)
        Me.Txt_Sg_Alimentador.MaxLength = 20
        Me.Txt_Sg_Alimentador.Name = "Txt_Sg_Alimentador"
        Me.Txt_Sg_Alimentador.Size = New System.Drawing.Size(132, 23)
        Me.Txt_Sg_Alimentador.TabIndex = 14
        Me.Txt_Sg_Alimentador.TabStop = False
        Me.Txt_Sg_Alimentador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Id_Conjunto_Eletrico
        '
        Me.Txt_Id_Conjunto_Eletrico.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Conjunto_Eletrico.Enabled = False
        Me.Txt_Id_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Conjunto_Eletrico.Location = New System.Drawing.Point(104, 36)
        Me.Txt_Id_Conjunto_Eletrico.MaxLength = 20
        Me.Txt_Id_Conjunto_Eletrico.Name = "Txt_Id_Conjunto_Eletrico"
        Me.Txt_Id_Conjunto_Eletrico.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Conjunto_Eletrico.TabIndex = 5
        Me.Txt_Id_Conjunto_Eletrico.Text = "0"
        Me.Txt_Id_Conjunto_Eletrico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Alimentador
        '
        Me.Lbl_Alimentador.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Alimentador.AutoSize = True
        Me.Lbl_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Alimentador.Location = New System.Drawing.Point(8, 99)
        Me.Lbl_Alimentador.Name = "Lbl_Alimentador"
        Me.Lbl_Alimentador.Size = New System.Drawing.Size(76, 15)
        Me.Lbl_Alimentador.TabIndex = 12
        Me.Lbl_Alimentador.Text = "Alimentador:"
        Me.Lbl_Alimentador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Alimentador
        '
        Me.Txt_Ds_Alimentador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Alimentador.Enabled = False
        Me.Txt_Ds_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Alimentador.Location = New System.Drawing.Point(378, 94)
        Me.Txt_Ds_Alimentador.MaxLength = 255
        Me.Txt_Ds_Alimentador.Name = "Txt_Ds_Alimentador"
        Me.Txt_Ds_Alimentador.Size = New System.Drawing.Size(583, 23)
        Me.Txt_Ds_Alimentador.TabIndex = 15
        Me.Txt_Ds_Alimentador.TabStop = False
        '
        'Lbl_Conjunto
        '
        Me.Lbl_Conjunto.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Conjunto.AutoSize = True
        Me.Lbl_Conjunto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Conjunto.Location = New System.Drawing.Point(8, 41)
        Me.Lbl_Conjunto.Name = "Lbl_Conjunto"
        Me.Lbl_Conjunto.Size = New System.Drawing.Size(60, 15)
        Me.Lbl_Conjunto.TabIndex = 4
        Me.Lbl_Conjunto.Text = "Conjunto:"
        Me.Lbl_Conjunto.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Alimentador
        '
        Me.Txt_Id_Alimentador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Alimentador.Enabled = False
        Me.Txt_Id_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Alimentador.Location = New System.Drawing.Point(104, 94)
        Me.Txt_Id_Alimentador.MaxLength = 20
        Me.Txt_Id_Alimentador.Name = "Txt_Id_Alimentador"
        Me.Txt_Id_Alimentador.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Alimentador.TabIndex = 13
        Me.Txt_Id_Alimentador.Text = "0"
        Me.Txt_Id_Alimentador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Subestacao
        '
        Me.Txt_Sg_Subestacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Subestacao.Enabled = False
        Me.Txt_Sg_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Subestacao.Location = New System.Drawing.Point(240, 65)
        Me.Txt_Sg_Subestacao.MaxLength = 20
        Me.Txt_Sg_Subestacao.Name = "Txt_Sg_Subestacao"
        Me.Txt_Sg_Subestacao.Size = New System.Drawing.Size(132, 23)
        Me.Txt_Sg_Subestacao.TabIndex = 10
        Me.Txt_Sg_Subestacao.TabStop = False
        Me.Txt_Sg_Subestacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Subestacao
        '
        Me.Lbl_Subestacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Subestacao.AutoSize = True
        Me.Lbl_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Subestacao.Location = New System.Drawing.Point(8, 70)
        Me.Lbl_Subestacao.Name = "Lbl_Subestacao"
        Me.Lbl_Subestacao.Size = New System.Drawing.Size(70, 15)
        Me.Lbl_Subestacao.TabIndex = 8
        Me.Lbl_Subestacao.Text = "Subestação:"
        Me.Lbl_Subestacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Subestacao
        '
        Me.Txt_Ds_Subestacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Subestacao.Enabled = False
        Me.Txt_Ds_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Subestacao.Location = New System.Drawing.Point(378, 65)
        Me.Txt_Ds_Subestacao.MaxLength = 255
        Me.Txt_Ds_Subestacao.Name = "Txt_Ds_Subestacao"
        Me.Txt_Ds_Subestacao.Size = New System.Drawing.Size(583, 23)
        Me.Txt_Ds_Subestacao.TabIndex = 11
        Me.Txt_Ds_Subestacao.TabStop = False
        '
        'Txt_Id_Subestacao
        '
        Me.Txt_Id_Subestacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Subestacao.Enabled = False
        Me.Txt_Id_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Subestacao.Location = New System.Drawing.Point(104, 65)
        Me.Txt_Id_Subestacao.MaxLength = 20
        Me.Txt_Id_Subestacao.Name = "Txt_Id_Subestacao"
        Me.Txt_Id_Subestacao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Subestacao.TabIndex = 9
        Me.Txt_Id_Subestacao.Text = "0"
        Me.Txt_Id_Subestacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Distribuidora
        '
        Me.Txt_Ds_Distribuidora.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Distribuidora.Enabled = False
        Me.Txt_Ds_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Distribuidora.Location = New System.Drawing.Point(378, 7)
        Me.Txt_Ds_Distribuidora.MaxLength = 255
        Me.Txt_Ds_Distribuidora.Name = "Txt_Ds_Distribuidora"
        Me.Txt_Ds_Distribuidora.Size = New System.Drawing.Size(583, 23)
        Me.Txt_Ds_Distribuidora.TabIndex = 3
        Me.Txt_Ds_Distribuidora.TabStop = False
        '
        'Lbl_Distribuidora
        '
        Me.Lbl_Distribuidora.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Distribuidora.AutoSize = True
        Me.Lbl_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Distribuidora.Location = New System.Drawing.Point(8, 10)
        Me.Lbl_Distribuidora.Name = "Lbl_Distribuidora"
        Me.Lbl_Distribuidora.Size = New System.Drawing.Size(78, 15)
        Me.Lbl_Distribuidora.TabIndex = 0
        Me.Lbl_Distribuidora.Text = "Distribuidora:"
        Me.Lbl_Distribuidora.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Distribuidora
        '
        Me.Txt_Sg_Distribuidora.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Distribuidora.Enabled = False
        Me.Txt_Sg_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Distribuidora.Location = New System.Drawing.Point(240, 7)
        Me.Txt_Sg_Distribuidora.MaxLength = 30
        Me.Txt_Sg_Distribuidora.Name = "Txt_Sg_Distribuidora"
        Me.Txt_Sg_Distribuidora.Size = New System.Drawing.Size(132, 23)
        Me.Txt_Sg_Distribuidora.TabIndex = 2
        Me.Txt_Sg_Distribuidora.TabStop = False
        '
        'Txt_Id_Distribuidora
        '
        Me.Txt_Id_Distribuidora.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Distribuidora.Enabled = False
        Me.Txt_Id_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Distribuidora.Location = New System.Drawing.Point(104, 7)
        Me.Txt_Id_Distribuidora.MaxLength = 20
        Me.Txt_Id_Distribuidora.Name = "Txt_Id_Distribuidora"
        Me.Txt_Id_Distribuidora.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Distribuidora.TabIndex = 1
        Me.Txt_Id_Distribuidora.Text = "0"
        Me.Txt_Id_Distribuidora.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Regiao
        '
        Me.Txt_Id_Regiao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Regiao.Enabled = False
        Me.Txt_Id_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Regiao.Location = New System.Drawing.Point(104, 152)
        Me.Txt_Id_Regiao.MaxLength = 20
        Me.Txt_Id_Regiao.Name = "Txt_Id_Regiao"
        Me.Txt_Id_Regiao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Regiao.TabIndex = 21
        Me.Txt_Id_Regiao.Text = "0"
        Me.Txt_Id_Regiao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Regiao
        '
        Me.Lbl_Regiao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Regiao.AutoSize = True
        Me.Lbl_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Regiao.Location = New System.Drawing.Point(8, 156)
        Me.Lbl_Regiao.Name = "Lbl_Regiao"
        Me.Lbl_Regiao.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Regiao.TabIndex = 20
        Me.Lbl_Regiao.Text = "Região:"
        Me.Lbl_Regiao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Regiao
        '
        Me.Txt_Ds_Regiao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Regiao.Enabled = False
        Me.Txt_Ds_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Regiao.Location = New System.Drawing.Point(280, 152)
        Me.Txt_Ds_Regiao.MaxLength = 255
        Me.Txt_Ds_Regiao.Name = "Txt_Ds_Regiao"
        Me.Txt_Ds_Regiao.Size = New System.Drawing.Size(362, 23)
        Me.Txt_Ds_Regiao.TabIndex = 23
        Me.Txt_Ds_Regiao.TabStop = False
        '
        'Txt_Sg_Regiao
        '
        Me.Txt_Sg_Regiao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Regiao.Enabled = False
        Me.Txt_Sg_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Regiao.Location = New System.Drawing.Point(240, 152)
        Me.Txt_Sg_Regiao.MaxLength = 2
        Me.Txt_Sg_Regiao.Name = "Txt_Sg_Regiao"
        Me.Txt_Sg_Regiao.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Regiao.TabIndex = 22
        Me.Txt_Sg_Regiao.TabStop = False
        Me.Txt_Sg_Regiao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tsp_Barra_Opcoes
        '
        Me.Tsp_Barra_Opcoes.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Barra_Opcoes.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.Tsp_Barra_Opcoes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Opcoes_Tsb_Novo, Me.Tsp_Barra_Opcoes_Tsb_Salvar, Me.Tsp_Barra_Opcoes_Tsb_Excluir, Me.Tsp_Barra_Opcoes_Tss_Separator1, Me.Tsp_Barra_Opcoes_Tsb_Localizar, Me.Tsp_Barra_Opcoes_Tsb_Imprimir, Me.Tsp_Barra_Opcoes_Tss_Separator2, Me.Tsp_Barra_Opcoes_Tsb_Primeiro, Me.Tsp_Barra_Opcoes_Tsb_Anterior, Me.Tsp_Barra_Opcoes_Tsb_Proximo, Me.Tsp_Barra_Opcoes_Tsb_Ultimo, Me.Tsp_Barra_Opcoes_Tss_Separator3, Me.Tsp_Barra_Opcoes_Tsb_Fechar})
        Me.Tsp_Barra_Opcoes.Location = New System.Drawing.Point(0, 0)
        Me.Tsp_Barra_Opcoes.Name = "Tsp_Barra_Opcoes"
        Me.Tsp_Barra_Opcoes.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Tsp_Barra_Opcoes.Size = New System.Drawing.Size(1004, 54)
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
        'Frm_Operacao_Os
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1004, 729)
        Me.Controls.Add(Me.Gbx_Dados_Ponto_Referencia)
        Me.Controls.Add(Me.Gbx_Pesquisa_Ponto_Referencia)
        Me.Controls.Add(Me.Gbx_Dados)
        Me.Controls.Add(Me.Sts_Barra_Situacao)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "Frm_Operacao_Os"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Operação - Ordem de Serviço"
        Me.Sts_Barra_Situacao.ResumeLayout(False)
        Me.Sts_Barra_Situacao.PerformLayout()
        Me.Gbx_Dados.ResumeLayout(False)
        Me.Tcl_Ordem_Servico.ResumeLayout(False)
        Me.Tcl_Ordem_Servico_Tpg_Dados_Abertura.ResumeLayout(False)
        Me.Tcl_Ordem_Servico_Tpg_Dados_Abertura.PerformLayout()
        Me.Tcl_Ordem_Servico_Tpg_Prazos.ResumeLayout(False)
        Me.Tcl_Ordem_Servico_Tpg_Prazos.PerformLayout()
        Me.Gbx_Pesquisa_Ponto_Referencia.ResumeLayout(False)
        Me.Tcl_Pesquisa_Ponto_Referencia.ResumeLayout(False)
        Me.Tcl_Pesquisa_Ponto_Referencia_Tpg_Un_Consumidor.ResumeLayout(False)
        Me.Gbx_Un_Consumidor_Criterio_Pesquisa.ResumeLayout(False)
        Me.Gbx_Un_Consumidor_Criterio_Pesquisa.PerformLayout()
        Me.Gbx_Un_Consumidor_Dados_Pesquisa.ResumeLayout(False)
        CType(Me.Dwg_Vw_Un_Consumidor_Sit_Pos_Vip, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gbx_Dados_Ponto_Referencia.ResumeLayout(False)
        Me.Tcl_Dados_Ponto_Referencia.ResumeLayout(False)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Logradouro.ResumeLayout(False)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Logradouro.PerformLayout()
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.ResumeLayout(False)
        Me.Tcl_Dados_Ponto_Referencia_Tpg_Localizacao.PerformLayout()
        Me.Tsp_Barra_Opcoes.ResumeLayout(False)
        Me.Tsp_Barra_Opcoes.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

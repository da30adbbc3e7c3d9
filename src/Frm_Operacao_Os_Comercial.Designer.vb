<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Operacao_Os_Comercial
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Sts_Barra_Situacao = New System.Windows.Forms.StatusStrip()
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Ttp_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
        Me.Gbx_Criterio_Pesquisa = New System.Windows.Forms.GroupBox()
        Me.Txt_Criterio_Pesquisa = New System.Windows.Forms.TextBox()
        Me.Dtp_Periodo_Ini = New System.Windows.Forms.DateTimePicker()
        Me.Dtp_Periodo_Fim = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Vw_Un_Consumidor_Sit_Pos_Vip = New System.Windows.Forms.Label()
        Me.Lbl_Periodo_Ini = New System.Windows.Forms.Label()
        Me.Cbx_Vw_Un_Consumidor_Sit_Pos_Vip = New System.Windows.Forms.ComboBox()
        Me.Lbl_Periodo_Fim = New System.Windows.Forms.Label()
        Me.Lbl_Criterio_Pesquisa = New System.Windows.Forms.Label()
        Me.Btn_Pesquisar = New System.Windows.Forms.Button()
        Me.Gbx_Dados_Pesquisa = New System.Windows.Forms.GroupBox()
        Me.Dwg_Un_Consumidor = New System.Windows.Forms.DataGridView()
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
        Me.Gbx_Dados_Un_Consumidor = New System.Windows.Forms.GroupBox()
        Me.Tsp_Barra_Inferior_Dinamica = New System.Windows.Forms.ToolStrip()
        Me.Sts_Barra_Situacao.SuspendLayout()
        Me.Gbx_Criterio_Pesquisa.SuspendLayout()
        Me.Gbx_Dados_Pesquisa.SuspendLayout()
        CType(Me.Dwg_Un_Consumidor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tsp_Barra_Opcoes.SuspendLayout()
        Me.SuspendLayout()
        '
        'Sts_Barra_Situacao
        '
        Me.Sts_Barra_Situacao.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sts_Barra_Situacao_Tssl_Data_Cadastro, Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao, Me.Sts_Barra_Situacao_Tssl_Usuario_Data})
        Me.Sts_Barra_Situacao.Location = New System.Drawing.Point(0, 539)
        Me.Sts_Barra_Situacao.Name = "Sts_Barra_Situacao"
        Me.Sts_Barra_Situacao.Size = New System.Drawing.Size(1008, 22)
        Me.Sts_Barra_Situacao.TabIndex = 3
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
        'Gbx_Criterio_Pesquisa
        '
        Me.Gbx_Criterio_Pesquisa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Criterio_Pesquisa.Controls.Add(Me.Txt_Criterio_Pesquisa)
        Me.Gbx_Criterio_Pesquisa.Controls.Add(Me.Dtp_Periodo_Ini)
        Me.Gbx_Criterio_Pesquisa.Controls.Add(Me.Dtp_Periodo_Fim)
        Me.Gbx_Criterio_Pesquisa.Controls.Add(Me.Lbl_Vw_Un_Consumidor_Sit_Pos_Vip)
        Me.Gbx_Criterio_Pesquisa.Controls.Add(Me.Lbl_Periodo_Ini)
        Me.Gbx_Criterio_Pesquisa.Controls.Add(Me.Cbx_Vw_Un_Consumidor_Sit_Pos_Vip)
        Me.Gbx_Criterio_Pesquisa.Controls.Add(Me.Lbl_Periodo_Fim)
        Me.Gbx_Criterio_Pesquisa.Controls.Add(Me.Lbl_Criterio_Pesquisa)
        Me.Gbx_Criterio_Pesquisa.Controls.Add(Me.Btn_Pesquisar)
        Me.Gbx_Criterio_Pesquisa.Location = New System.Drawing.Point(12, 57)
        Me.Gbx_Criterio_Pesquisa.Name = "Gbx_Criterio_Pesquisa"
        Me.Gbx_Criterio_Pesquisa.Size = New System.Drawing.Size(984, 71)
        Me.Gbx_Criterio_Pesquisa.TabIndex = 1
        Me.Gbx_Criterio_Pesquisa.TabStop = False
        Me.Gbx_Criterio_Pesquisa.Text = "Filtro de pesquisa"
        '
        'Txt_Criterio_Pesquisa
        '
        Me.Txt_Criterio_Pesquisa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Criterio_Pesquisa.Location = New System.Drawing.Point(234, 35)
        Me.Txt_Criterio_Pesquisa.Name = "Txt_Criterio_Pesquisa"
        Me.Txt_Criterio_Pesquisa.Size = New System.Drawing.Size(653, 23)
        Me.Txt_Criterio_Pesquisa.TabIndex = 3
        '
        'Dtp_Periodo_Ini
        '
        Me.Dtp_Periodo_Ini.CustomFormat = "dd/MM/yyyy HH:mm:ss"
        Me.Dtp_Periodo_Ini.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Dtp_Periodo_Ini.Location = New System.Drawing.Point(265, 35)
        Me.Dtp_Periodo_Ini.Name = "Dtp_Periodo_Ini"
        Me.Dtp_Periodo_Ini.Size = New System.Drawing.Size(140, 23)
        Me.Dtp_Periodo_Ini.TabIndex = 5
        '
        'Dtp_Periodo_Fim
        '
        Me.Dtp_Periodo_Fim.Checked = False
        Me.Dtp_Periodo_Fim.CustomFormat = "dd/MM/yyyy HH:mm:ss"
        Me.Dtp_Periodo_Fim.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Dtp_Periodo_Fim.Location = New System.Drawing.Point(442, 35)
        Me.Dtp_Periodo_Fim.Name = "Dtp_Periodo_Fim"
        Me.Dtp_Periodo_Fim.ShowCheckBox = True
        Me.Dtp_Periodo_Fim.Size = New System.Drawing.Size(160, 23)
        Me.Dtp_Periodo_Fim.TabIndex = 7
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
        'Lbl_Periodo_Ini
        '
        Me.Lbl_Periodo_Ini.AutoSize = True
        Me.Lbl_Periodo_Ini.Location = New System.Drawing.Point(235, 39)
        Me.Lbl_Periodo_Ini.Name = "Lbl_Periodo_Ini"
        Me.Lbl_Periodo_Ini.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_Periodo_Ini.TabIndex = 4
        Me.Lbl_Periodo_Ini.Text = "De:"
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
        'Lbl_Periodo_Fim
        '
        Me.Lbl_Periodo_Fim.AutoSize = True
        Me.Lbl_Periodo_Fim.Location = New System.Drawing.Point(411, 39)
        Me.Lbl_Periodo_Fim.Name = "Lbl_Periodo_Fim"
        Me.Lbl_Periodo_Fim.Size = New System.Drawing.Size(25, 15)
        Me.Lbl_Periodo_Fim.TabIndex = 6
        Me.Lbl_Periodo_Fim.Text = "Até"
        '
        'Lbl_Criterio_Pesquisa
        '
        Me.Lbl_Criterio_Pesquisa.AutoSize = True
        Me.Lbl_Criterio_Pesquisa.Location = New System.Drawing.Point(234, 19)
        Me.Lbl_Criterio_Pesquisa.Name = "Lbl_Criterio_Pesquisa"
        Me.Lbl_Criterio_Pesquisa.Size = New System.Drawing.Size(111, 15)
        Me.Lbl_Criterio_Pesquisa.TabIndex = 2
        Me.Lbl_Criterio_Pesquisa.Text = "Critério da pesquisa"
        '
        'Btn_Pesquisar
        '
        Me.Btn_Pesquisar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Pesquisar.Image = My.Resources.Resources.search1
        Me.Btn_Pesquisar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Pesquisar.Location = New System.Drawing.Point(893, 34)
        Me.Btn_Pesquisar.Name = "Btn_Pesquisar"
        Me.Btn_Pesquisar.Size = New System.Drawing.Size(85, 24)
        Me.Btn_Pesquisar.TabIndex = 8
        Me.Btn_Pesquisar.Text = "Pesquisar"
        Me.Btn_Pesquisar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Pesquisar.UseVisualStyleBackColor = True
        '
        'Gbx_Dados_Pesquisa
        '
        Me.Gbx_Dados_Pesquisa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Dados_Pesquisa.Controls.Add(Me.Dwg_Un_Consumidor)
        Me.Gbx_Dados_Pesquisa.Location = New System.Drawing.Point(12, 127)
        Me.Gbx_Dados_Pesquisa.Name = "Gbx_Dados_Pesquisa"
        Me.Gbx_Dados_Pesquisa.Size = New System.Drawing.Size(984, 153)
        Me.Gbx_Dados_Pesquisa.TabIndex = 2
        Me.Gbx_Dados_Pesquisa.TabStop = False
        Me.Gbx_Dados_Pesquisa.Text = "Dados da Pesquisa"
        '
        'Dwg_Un_Consumidor
        '
        Me.Dwg_Un_Consumidor.AllowUserToAddRows = False
        Me.Dwg_Un_Consumidor.AllowUserToDeleteRows = False
        Me.Dwg_Un_Consumidor.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Dwg_Un_Consumidor.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Dwg_Un_Consumidor.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Un_Consumidor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Dwg_Un_Consumidor.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.Dwg_Un_Consumidor.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Un_Consumidor.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Dwg_Un_Consumidor.ColumnHeadersHeight = 26
        Me.Dwg_Un_Consumidor.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Dwg_Un_Consumidor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Un_Consumidor.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Un_Consumidor.Location = New System.Drawing.Point(3, 19)
        Me.Dwg_Un_Consumidor.Margin = New System.Windows.Forms.Padding(0)
        Me.Dwg_Un_Consumidor.MultiSelect = False
        Me.Dwg_Un_Consumidor.Name = "Dwg_Un_Consumidor"
        Me.Dwg_Un_Consumidor.ReadOnly = True
        Me.Dwg_Un_Consumidor.RowHeadersVisible = False
        Me.Dwg_Un_Consumidor.RowHeadersWidth = 25
        Me.Dwg_Un_Consumidor.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dwg_Un_Consumidor.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Un_Consumidor.Size = New System.Drawing.Size(978, 131)
        Me.Dwg_Un_Consumidor.TabIndex = 0
        '
        'Tsp_Barra_Opcoes
        '
        Me.Tsp_Barra_Opcoes.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Barra_Opcoes.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.Tsp_Barra_Opcoes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Opcoes_Tsb_Novo, Me.Tsp_Barra_Opcoes_Tsb_Salvar, Me.Tsp_Barra_Opcoes_Tsb_Excluir, Me.Tsp_Barra_Opcoes_Tss_Separator1, Me.Tsp_Barra_Opcoes_Tsb_Localizar, Me.Tsp_Barra_Opcoes_Tsb_Imprimir, Me.Tsp_Barra_Opcoes_Tss_Separator2, Me.Tsp_Barra_Opcoes_Tsb_Primeiro, Me.Tsp_Barra_Opcoes_Tsb_Anterior, Me.Tsp_Barra_Opcoes_Tsb_Proximo, Me.Tsp_Barra_Opcoes_Tsb_Ultimo, Me.Tsp_Barra_Opcoes_Tss_Separator3, Me.Tsp_Barra_Opcoes_Tsb_Fechar})
        Me.Tsp_Barra_Opcoes.Location = New System.Drawing.Point(0, 0)
        Me.Tsp_Barra_Opcoes.Name = "Tsp_Barra_Opcoes"
        Me.Tsp_Barra_Opcoes.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Tsp_Barra_Opcoes.Size = New System.Drawing.Size(1008, 54)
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
        'Gbx_Dados_Un_Consumidor
        '
        Me.Gbx_Dados_Un_Consumidor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Dados_Un_Consumidor.Location = New System.Drawing.Point(12, 286)
        Me.Gbx_Dados_Un_Consumidor.Name = "Gbx_Dados_Un_Consumidor"
        Me.Gbx_Dados_Un_Consumidor.Size = New System.Drawing.Size(984, 189)
        Me.Gbx_Dados_Un_Consumidor.TabIndex = 4
        Me.Gbx_Dados_Un_Consumidor.TabStop = False
        Me.Gbx_Dados_Un_Consumidor.Text = "Unidade Consumidora"
        '
        'Tsp_Barra_Inferior_Dinamica
        '
        Me.Tsp_Barra_Inferior_Dinamica.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Tsp_Barra_Inferior_Dinamica.Location = New System.Drawing.Point(0, 514)
        Me.Tsp_Barra_Inferior_Dinamica.Name = "Tsp_Barra_Inferior_Dinamica"
        Me.Tsp_Barra_Inferior_Dinamica.Size = New System.Drawing.Size(1008, 25)
        Me.Tsp_Barra_Inferior_Dinamica.TabIndex = 5
        Me.Tsp_Barra_Inferior_Dinamica.Text = "ToolStrip1"
        '
        'Frm_Operacao_Os_Comercial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 561)
        Me.Controls.Add(Me.Tsp_Barra_Inferior_Dinamica)
        Me.Controls.Add(Me.Gbx_Dados_Un_Consumidor)
        Me.Controls.Add(Me.Gbx_Criterio_Pesquisa)
        Me.Controls.Add(Me.Sts_Barra_Situacao)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.Controls.Add(Me.Gbx_Dados_Pesquisa)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Name = "Frm_Operacao_Os_Comercial"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Operação - O.S. Comercial"
        Me.Sts_Barra_Situacao.ResumeLayout(False)
        Me.Sts_Barra_Situacao.PerformLayout()
        Me.Gbx_Criterio_Pesquisa.ResumeLayout(False)
        Me.Gbx_Criterio_Pesquisa.PerformLayout()
        Me.Gbx_Dados_Pesquisa.ResumeLayout(False)
        CType(Me.Dwg_Un_Consumidor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tsp_Barra_Opcoes.ResumeLayout(False)
        Me.Tsp_Barra_Opcoes.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Tsp_Barra_Opcoes As System.Windows.Forms.ToolStrip
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Novo As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Salvar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Excluir As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Localizar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Primeiro As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Anterior As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Proximo As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Ultimo As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Fechar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Sts_Barra_Situacao As System.Windows.Forms.StatusStrip
    Friend WithEvents Sts_Barra_Situacao_Tssl_Data_Cadastro As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Sts_Barra_Situacao_Tssl_Ultima_Movimentacao As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Sts_Barra_Situacao_Tssl_Usuario_Data As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Ttp_TextoAjuda As System.Windows.Forms.ToolTip
    Friend WithEvents Gbx_Criterio_Pesquisa As System.Windows.Forms.GroupBox
    Friend WithEvents Gbx_Dados_Pesquisa As System.Windows.Forms.GroupBox
    Friend WithEvents Btn_Pesquisar As System.Windows.Forms.Button
    Friend WithEvents Txt_Criterio_Pesquisa As System.Windows.Forms.TextBox
    Private WithEvents Dwg_Un_Consumidor As System.Windows.Forms.DataGridView
    Friend WithEvents Cbx_Vw_Un_Consumidor_Sit_Pos_Vip As System.Windows.Forms.ComboBox
    Friend WithEvents Dtp_Periodo_Fim As System.Windows.Forms.DateTimePicker
    Friend WithEvents Dtp_Periodo_Ini As System.Windows.Forms.DateTimePicker
    Friend WithEvents Lbl_Periodo_Fim As System.Windows.Forms.Label
    Friend WithEvents Lbl_Periodo_Ini As System.Windows.Forms.Label
    Friend WithEvents Lbl_Criterio_Pesquisa As System.Windows.Forms.Label
    Friend WithEvents Lbl_Vw_Un_Consumidor_Sit_Pos_Vip As System.Windows.Forms.Label
    Friend WithEvents Gbx_Dados_Un_Consumidor As System.Windows.Forms.GroupBox
    Friend WithEvents Tsp_Barra_Inferior_Dinamica As System.Windows.Forms.ToolStrip
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Imprimir As System.Windows.Forms.ToolStripButton
End Class

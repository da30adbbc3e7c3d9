<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Teste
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
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.tt_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
        Me.btn_Reg_Ult_ = New System.Windows.Forms.Button()
        Me.btn_Reg_Pri_ = New System.Windows.Forms.Button()
        Me.btn_Reg_Prox_ = New System.Windows.Forms.Button()
        Me.btn_Reg_Ant_ = New System.Windows.Forms.Button()
        Me.btn_Cadastro_ = New System.Windows.Forms.Button()
        Me.btn_Localiza_ = New System.Windows.Forms.Button()
        Me.txt_Sg_ = New System.Windows.Forms.TextBox()
        Me.lbl_ = New System.Windows.Forms.Label()
        Me.txt_Ds_ = New System.Windows.Forms.TextBox()
        Me.txt_Id_ = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'tt_TextoAjuda
        '
        Me.tt_TextoAjuda.AutoPopDelay = 5000
        Me.tt_TextoAjuda.InitialDelay = 1000
        Me.tt_TextoAjuda.ReshowDelay = 500
        Me.tt_TextoAjuda.ShowAlways = True
        '
        'btn_Reg_Ult_
        '
        Me.btn_Reg_Ult_.Image = Global.Falcon_Ope.My.Resources.Resources.seta_ultimo
        Me.btn_Reg_Ult_.Location = New System.Drawing.Point(359, 29)
        Me.btn_Reg_Ult_.Name = "btn_Reg_Ult_"
        Me.btn_Reg_Ult_.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Ult_.TabIndex = 16
        Me.btn_Reg_Ult_.TabStop = False
        Me.tt_TextoAjuda.SetToolTip(Me.btn_Reg_Ult_, "Último Registro ")
        Me.btn_Reg_Ult_.UseVisualStyleBackColor = True
        '
        'btn_Reg_Pri_
        '
        Me.btn_Reg_Pri_.Image = Global.Falcon_Ope.My.Resources.Resources.seta_primeiro
        Me.btn_Reg_Pri_.Location = New System.Drawing.Point(290, 29)
        Me.btn_Reg_Pri_.Name = "btn_Reg_Pri_"
        Me.btn_Reg_Pri_.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Pri_.TabIndex = 13
        Me.btn_Reg_Pri_.TabStop = False
        Me.tt_TextoAjuda.SetToolTip(Me.btn_Reg_Pri_, "Primeiro Registro ")
        Me.btn_Reg_Pri_.UseVisualStyleBackColor = True
        '
        'btn_Reg_Prox_
        '
        Me.btn_Reg_Prox_.Image = Global.Falcon_Ope.My.Resources.Resources.seta_proximo
        Me.btn_Reg_Prox_.Location = New System.Drawing.Point(336, 29)
        Me.btn_Reg_Prox_.Name = "btn_Reg_Prox_"
        Me.btn_Reg_Prox_.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Prox_.TabIndex = 15
        Me.btn_Reg_Prox_.TabStop = False
        Me.tt_TextoAjuda.SetToolTip(Me.btn_Reg_Prox_, "Próximo Registro ")
        Me.btn_Reg_Prox_.UseVisualStyleBackColor = True
        '
        'btn_Reg_Ant_
        '
        Me.btn_Reg_Ant_.Image = Global.Falcon_Ope.My.Resources.Resources.seta_anterior
        Me.btn_Reg_Ant_.Location = New System.Drawing.Point(313, 29)
        Me.btn_Reg_Ant_.Name = "btn_Reg_Ant_"
        Me.btn_Reg_Ant_.Size = New System.Drawing.Size(23, 23)
        Me.btn_Reg_Ant_.TabIndex = 14
        Me.btn_Reg_Ant_.TabStop = False
        Me.tt_TextoAjuda.SetToolTip(Me.btn_Reg_Ant_, "Registro Anterior ")
        Me.btn_Reg_Ant_.UseVisualStyleBackColor = True
        '
        'btn_Cadastro_
        '
        Me.btn_Cadastro_.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cadastro_.Image = Global.Falcon_Ope.My.Resources.Resources.add1
        Me.btn_Cadastro_.Location = New System.Drawing.Point(382, 29)
        Me.btn_Cadastro_.Name = "btn_Cadastro_"
        Me.btn_Cadastro_.Size = New System.Drawing.Size(23, 23)
        Me.btn_Cadastro_.TabIndex = 17
        Me.btn_Cadastro_.TabStop = False
        Me.tt_TextoAjuda.SetToolTip(Me.btn_Cadastro_, "Chama Cadastro ")
        Me.btn_Cadastro_.UseVisualStyleBackColor = True
        '
        'btn_Localiza_
        '
        Me.btn_Localiza_.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Localiza_.Image = Global.Falcon_Ope.My.Resources.Resources.search1
        Me.btn_Localiza_.Location = New System.Drawing.Point(267, 29)
        Me.btn_Localiza_.Name = "btn_Localiza_"
        Me.btn_Localiza_.Size = New System.Drawing.Size(23, 23)
        Me.btn_Localiza_.TabIndex = 12
        Me.btn_Localiza_.TabStop = False
        Me.tt_TextoAjuda.SetToolTip(Me.btn_Localiza_, "Localiza ")
        Me.btn_Localiza_.UseVisualStyleBackColor = True
        '
        'txt_Sg_
        '
        Me.txt_Sg_.AccessibleDescription = "Sigla "
        Me.txt_Sg_.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sg_.Enabled = False
        Me.txt_Sg_.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Sg_.Location = New System.Drawing.Point(409, 29)
        Me.txt_Sg_.MaxLength = 20
        Me.txt_Sg_.Name = "txt_Sg_"
        Me.txt_Sg_.Size = New System.Drawing.Size(42, 23)
        Me.txt_Sg_.TabIndex = 18
        Me.txt_Sg_.TabStop = False
        Me.txt_Sg_.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_
        '
        Me.lbl_.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_.AutoSize = True
        Me.lbl_.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_.Location = New System.Drawing.Point(57, 33)
        Me.lbl_.Name = "lbl_"
        Me.lbl_.Size = New System.Drawing.Size(70, 15)
        Me.lbl_.TabIndex = 10
        Me.lbl_.Text = "Subestação:"
        Me.lbl_.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txt_Ds_
        '
        Me.txt_Ds_.AccessibleDescription = "Descrição "
        Me.txt_Ds_.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Ds_.Enabled = False
        Me.txt_Ds_.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Ds_.Location = New System.Drawing.Point(457, 29)
        Me.txt_Ds_.MaxLength = 255
        Me.txt_Ds_.Name = "txt_Ds_"
        Me.txt_Ds_.Size = New System.Drawing.Size(496, 23)
        Me.txt_Ds_.TabIndex = 19
        Me.txt_Ds_.TabStop = False
        '
        'txt_Id_
        '
        Me.txt_Id_.AccessibleDescription = "Código "
        Me.txt_Id_.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Id_.Location = New System.Drawing.Point(133, 29)
        Me.txt_Id_.MaxLength = 20
        Me.txt_Id_.Name = "txt_Id_"
        Me.txt_Id_.Size = New System.Drawing.Size(130, 23)
        Me.txt_Id_.TabIndex = 11
        Me.txt_Id_.Text = "0"
        Me.txt_Id_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frm_Teste
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1149, 177)
        Me.Controls.Add(Me.btn_Reg_Ult_)
        Me.Controls.Add(Me.btn_Reg_Pri_)
        Me.Controls.Add(Me.btn_Reg_Prox_)
        Me.Controls.Add(Me.btn_Reg_Ant_)
        Me.Controls.Add(Me.btn_Cadastro_)
        Me.Controls.Add(Me.txt_Sg_)
        Me.Controls.Add(Me.lbl_)
        Me.Controls.Add(Me.txt_Ds_)
        Me.Controls.Add(Me.btn_Localiza_)
        Me.Controls.Add(Me.txt_Id_)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frm_Teste"
        Me.Text = "frm_Teste"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tt_TextoAjuda As System.Windows.Forms.ToolTip
    Friend WithEvents btn_Reg_Ult_ As System.Windows.Forms.Button
    Friend WithEvents btn_Reg_Pri_ As System.Windows.Forms.Button
    Friend WithEvents btn_Reg_Prox_ As System.Windows.Forms.Button
    Friend WithEvents btn_Reg_Ant_ As System.Windows.Forms.Button
    Friend WithEvents btn_Cadastro_ As System.Windows.Forms.Button
    Friend WithEvents txt_Sg_ As System.Windows.Forms.TextBox
    Friend WithEvents lbl_ As System.Windows.Forms.Label
    Friend WithEvents txt_Ds_ As System.Windows.Forms.TextBox
    Friend WithEvents btn_Localiza_ As System.Windows.Forms.Button
    Friend WithEvents txt_Id_ As System.Windows.Forms.TextBox
End Class

' Declares the controls of a Windows Forms window as WithEvents fields, without creating any of
' them, so each field stays Nothing until something assigns it. There are two parallel groups, Cbo
' and Profissao, each with an id box, a code box, a description box, a search button, a register
' button and record-navigation buttons. The rest are check boxes, date pickers, a category combo
' box with help labels, a CPF box, toolbar buttons and a user id box.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Cadastro_Colaborador
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds non-visual components that must be disposed along with the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because the field is WithEvents, assigning a different Button to it detaches any
    ''' Handles-clause handlers from the old button and attaches them to the new one.
    ''' </summary>
    Friend WithEvents Btn_Reg_Pri_Cbo As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Cbo As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Cbo As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Cbo As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Cbo As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Cbo As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Cbo As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Cbo As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Cbo As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The Profissao group declares a button for the last record, but the Cbo group above declares
    ''' only first, next and previous.
    ''' </summary>
    Friend WithEvents Btn_Reg_Ult_Profissao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Profissao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Profissao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Profissao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Profissao As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Profissao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Profissao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Profissao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Profissao As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Profissao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Nr_Carteira As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Nr_Carteira As System.Windows.Forms.Label
    Friend WithEvents Chk_Cnh_Possui As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_Cnh_Aviso_Vencimento As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_Dt_Validade As System.Windows.Forms.Label
    ''' <summary>
    ''' A DateTimePicker always holds a date in Value, so an unset date cannot be told apart from a
    ''' chosen one through Value alone.
    ''' </summary>
    Friend WithEvents Dtp_Dt_Validade As System.Windows.Forms.DateTimePicker
    Friend WithEvents Lbl_Dt_Emissao As System.Windows.Forms.Label
    Friend WithEvents Dtp_Dt_Emissao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Lbl_Dt_Primeira As System.Windows.Forms.Label
    Friend WithEvents Dtp_Dt_Primeira As System.Windows.Forms.DateTimePicker
    Friend WithEvents Pnl_Cnh As System.Windows.Forms.Panel
    Friend WithEvents Lbl_Foto As System.Windows.Forms.Label
    Friend WithEvents Lbl_Ajuda_Categoria As System.Windows.Forms.Label
    Friend WithEvents Lbl_Titulo_Ajuda_Categoria As System.Windows.Forms.Label
    Friend WithEvents Lbl_Categoria_Cnh As System.Windows.Forms.Label
    Friend WithEvents Cbx_Categoria_Cnh As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Unlike the other fields, this is a component rather than a control, so it is not placed on
    ''' the window.
    ''' </summary>
    Friend WithEvents Ofd_Imagens As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Txt_Cpf As System.Windows.Forms.TextBox
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Imprimir As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Padrao As System.Windows.Forms.ToolStripButton
    Friend WithEvents Txt_Id_User As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Id_User As System.Windows.Forms.Label

    '/VARIAVEIS DO FORMULARIO


    Private ICtrl_Fields_Control_Search As System.Windows.Forms.Control()

End Class

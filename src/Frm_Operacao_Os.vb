' Declares the designer-side half of a Windows Forms form: paired labels and text boxes, a date
' picker, a toolbar button and five private state fields.
Imports Falcon_Sup
Imports Falcon_Dic
Imports ADODB

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Operacao_Os
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets any part of this partial class attach event handlers to these controls
    ''' through Handles clauses.
    ''' </summary>
    Friend WithEvents Lbl_Ponto_Notavel As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Ponto_Notavel As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Ponto_Notavel As System.Windows.Forms.TextBox
    Friend WithEvents Txt_F_Noy As System.Windows.Forms.TextBox
    Friend WithEvents Txt_F_Nox As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_F_Noy As System.Windows.Forms.Label
    Friend WithEvents Lbl_F_Nox As System.Windows.Forms.Label
    Friend WithEvents Txt_Prazo_Padrao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Prazo_Padrao As System.Windows.Forms.Label
    ''' <summary>
    ''' A DateTimePicker always holds some DateTime value, so reading it never yields an empty date.
    ''' </summary>
    Friend WithEvents Dtp_Dt_Limite As System.Windows.Forms.DateTimePicker
    Friend WithEvents Lbl_Dt_Limite As System.Windows.Forms.Label
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Imprimir As System.Windows.Forms.ToolStripButton

    ''' <summary>
    ''' These fields start as Nothing, 0 and False until assigned.
    ''' </summary>
    Private istr_Criterion_Owner As String
    Private idbl_Ctrl_Ids As Double
    Private ibln_control_search As Boolean
    Private istr_Method_Exclude_Form_List As String
    Private istr_Table_Name As String

End Class

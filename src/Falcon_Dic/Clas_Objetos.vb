''' <summary>
''' The form's objects: tool bars, field controls and their values, and the record cycle that the register
''' forms share (load, save, delete, clear, navigate; sub-tables by id).
''' </summary>
Public Class Clas_Objetos

    Public Const CO_Form_List_Prefix As String = "Frm_Lista"
    Public Const CO_Navigate_Broad As Integer = 0
    Public Const CO_Navigate_First As Integer = 1
    Public Const CO_Navigate_Previous As Integer = 2
    Public Const CO_Navigate_Next As Integer = 3
    Public Const CO_Navigate_Last As Integer = 4
    Public Shared ReadOnly CO_PictureBox_No_Image As Image = New Bitmap(1, 1)

    Private Shared ReadOnly istr_Field_Prefixes() As String = {"Txt_", "Chk_", "Dtp_", "Cbx_", "Pbx_"}

    ''' <summary>
    ''' Turns pBar to an open record: Salvar and Excluir on; with a criterion from the owner, Novo, Localizar and
    ''' the four navigation buttons off.
    ''' </summary>
    Public Shared Sub Rule_Inicialize_Tools_Bars_Criterion_Onwer(ByVal pBar As ToolStrip, ByVal pCriterion As String)
        pBar.Items(pBar.Name & "_Tsb_Salvar").Enabled = True
        pBar.Items(pBar.Name & "_Tsb_Excluir").Enabled = True
        If pCriterion.Trim.Length > 0 Then
            For Each vButton As String In {"Novo", "Localizar", "Primeiro", "Anterior", "Proximo", "Ultimo"}
                pBar.Items(pBar.Name & "_Tsb_" & vButton).Enabled = False
            Next
        End If
    End Sub

    ''' <summary>Every control inside pParent, at any depth.</summary>
    Private Shared Iterator Function All_Controls(ByVal pParent As Control) As IEnumerable(Of Control)
        For Each vControl As Control In pParent.Controls
            Yield vControl
            For Each vChild As Control In All_Controls(vControl)
                Yield vChild
            Next
        Next
    End Function

    ''' <summary>The column that a field control shows: Txt_Id_Setor gives id_setor.</summary>
    Public Shared Function Get_Column_Name(ByVal pControl As Control) As String
        Return Clas_Pad_Pesq.Get_Table_Name(pControl.Name)
    End Function

    ''' <summary>
    ''' The controls of pForm whose names map to columns of pTable (a table or a view) of pBD ("" BD_Falcon). pLevel and
    ''' pAll are taken as the forms pass them; no result depends on them.
    ''' </summary>
    Public Shared Function Get_Fields_Control(ByVal pForm As Form, ByVal pTable As String, Optional ByVal pLevel As Integer = 0,
                                              Optional ByVal pBD As String = "", Optional ByVal pAll As Boolean = False) As Control()
        Dim vColumns As DataTable = Mod_Structure_Table.Get_Columns(pTable, If(pBD = "", Clas_Main.Integracao.BD_Falcon, pBD))
        Return All_Controls(pForm).Where(Function(c) c.Name.Length > 4 AndAlso istr_Field_Prefixes.Contains(c.Name.Substring(0, 4)) AndAlso
                                             vColumns.Select("COLUMN_NAME = '" & Get_Column_Name(c) & "'").Length > 0).ToArray
    End Function

    ''' <summary>The database of sub-table pTable: BD_Falcon when it is there, else BD_Cbo_Nss.</summary>
    Public Shared Function Get_BD_Sub_Table(ByVal pTable As String) As String
        Return If(Mod_Structure_Table.Valid_Table_Exists(pTable, Clas_Main.Integracao.BD_Falcon), Clas_Main.Integracao.BD_Falcon,
                  Clas_Main.Integracao.BD_Cbo_Nss)
    End Function

    ''' <summary>The sub-table that id control pId_Name (Txt_Id_X) points to: x.</summary>
    Public Shared Function Get_Sub_Table(ByVal pId_Name As String) As String
        Return pId_Name.Substring(7).ToLower
    End Function

    ''' <summary>The view of pTable (vw_ + pTable) when it exists in pBD, else the table.</summary>
    Public Shared Function Get_Source(ByVal pTable As String, ByVal pBD As String) As String
        Return If(Mod_Structure_Table.Valid_Table_Exists("vw_" & pTable, pBD), "vw_" & pTable, pTable)
    End Function

    ''' <summary>The column of the sub-table that pControl shows: Txt_Sg_X sigla, Txt_Ds_X descricao, Txt_C column C.</summary>
    Private Shared Function Get_Sub_Column_Name(ByVal pControl As Control, ByVal pId_Name As String) As String
        Select Case pControl.Name.ToLower
            Case "txt_sg_" & Get_Sub_Table(pId_Name) : Return "sigla"
            Case "txt_ds_" & Get_Sub_Table(pId_Name) : Return "descricao"
            Case Else : Return Get_Column_Name(pControl)
        End Select
    End Function

    ''' <summary>
    ''' The controls of pForm that show the row of the sub-table of pId_Name (Txt_Id_X): Txt_Sg_X, Txt_Ds_X and Txt_C
    ''' for any other column C of x or vw_x.
    ''' </summary>
    Public Shared Function Get_Control_Fields_Sub_Tables(ByVal pForm As Form, ByVal pId_Name As String) As Control()
        Dim vTable As String = Get_Sub_Table(pId_Name)
        Dim vBD As String = Get_BD_Sub_Table(vTable)
        Dim vColumns As New List(Of String)
        For Each vName As String In {vTable, "vw_" & vTable}
            For Each vRow As DataRow In Mod_Structure_Table.Get_Columns(vName, vBD).Rows
                vColumns.Add("txt_" & vRow("COLUMN_NAME").ToString)
            Next
        Next
        vColumns.RemoveAll(Function(n) n = "txt_id" Or n = "txt_sigla" Or n = "txt_descricao")
        vColumns.AddRange({"txt_sg_" & vTable, "txt_ds_" & vTable})
        Return All_Controls(pForm).Where(Function(c) vColumns.Contains(c.Name.ToLower)).ToArray
    End Function

    ''' <summary>Shows the sub-table's row whose pField_Default is 1 (its default row) in pId_Control and pControls.</summary>
    Public Shared Sub Fill_Fields_Value_Default(ByVal pId_Control As Control, ByVal pControls() As Control,
                                                Optional ByVal pField_Default As String = "padrao", Optional ByVal pBD As String = "")
        Dim vTable As String = Get_Sub_Table(pId_Control.Name)
        Dim vBD As String = If(pBD = "", Get_BD_Sub_Table(vTable), pBD)
        Dim vRows As DataTable = Clas_MySQL.Get_Data_Table("SELECT `id` FROM " & vBD & "." & vTable & " WHERE `" & pField_Default & "` = 1 LIMIT 1")
        pId_Control.Text = If(vRows.Rows.Count = 0, "", vRows.Rows(0)(0).ToString)
        Fill_Sub_Table(pId_Control, pControls)
    End Sub

    ''' <summary>Shows the sub-table's row of the id in pId_Control in pControls; an unknown id clears them.</summary>
    Public Shared Sub Fill_Sub_Table(ByVal pId_Control As Control, ByVal pControls() As Control)
        Dim vTable As String = Get_Sub_Table(pId_Control.Name)
        Dim vBD As String = Get_BD_Sub_Table(vTable)
        Dim vRows As DataTable = Clas_MySQL.Get_Data_Table("SELECT * FROM " & vBD & "." & Get_Source(vTable, vBD) & " WHERE `id` = @p0",
                                                           Val(pId_Control.Text))
        For Each vControl As Control In pControls
            Dim vColumn As String = Get_Sub_Column_Name(vControl, pId_Control.Name)
            Set_Control_Value(vControl, If(vRows.Rows.Count = 0 OrElse Not vRows.Columns.Contains(vColumn), DBNull.Value, vRows.Rows(0)(vColumn)))
        Next
    End Sub

    ''' <summary>Steps the sub-table of pId_Control through its active rows (pNavigate) and shows the row reached.</summary>
    Private Shared Sub Navigate_Sub_Table(ByVal pId_Control As Control, ByVal pControls() As Control, ByVal pNavigate As Integer)
        Dim vTable As String = Get_Sub_Table(pId_Control.Name)
        Dim vId As Double = Navigate_Id(vTable, Val(pId_Control.Text), pNavigate, "`ativo` = 1", Get_BD_Sub_Table(vTable))
        If vId > 0 Then
            pId_Control.Text = vId.ToString
            Fill_Sub_Table(pId_Control, pControls)
        End If
    End Sub

    ''' <summary>Opens the search dialog over the sub-table of pId_Control (its grid editable with pEditable) and shows the row chosen.</summary>
    Private Shared Sub Search_Sub_Table(ByVal pOwner As Form, ByVal pId_Control As Control, ByVal pControls() As Control, ByVal pEditable As Boolean)
        Dim vTable As String = Get_Sub_Table(pId_Control.Name)
        Dim vId As Double = Frm_Pesquisa.Pesquisar(pOwner, vTable, Get_BD_Sub_Table(vTable), pEditable)
        If vId > 0 Then pId_Control.Text = vId.ToString
        Fill_Sub_Table(pId_Control, pControls)
    End Sub

    ''' <summary>
    ''' The buttons of a sub-table X of pForm: Btn_Reg_Pri_X, Btn_Reg_Ant_X, Btn_Reg_Prox_X and Btn_Reg_Ult_X step through
    ''' its active rows, Btn_Localiza_X searches it and Btn_Cadastro_X edits it; the row reached shows in Txt_Id_X and
    ''' its controls.
    ''' </summary>
    Public Shared Sub Sub_Table_Button_Click(ByVal pForm As Form, ByVal pButton As Control)
        Dim vParts() As String = pButton.Name.Split("_"c)
        Dim vAction As String = If(vParts(1) = "Reg", vParts(2), vParts(1))
        Dim vSuffix As String = pButton.Name.Substring(pButton.Name.IndexOf("_" & vAction & "_") + vAction.Length + 2)
        Dim vId_Control As Control = pForm.Controls.Find("Txt_Id_" & vSuffix, True)(0)
        Dim vControls() As Control = Get_Control_Fields_Sub_Tables(pForm, vId_Control.Name)
        Select Case vAction
            Case "Pri" : Navigate_Sub_Table(vId_Control, vControls, CO_Navigate_First)
            Case "Ant" : Navigate_Sub_Table(vId_Control, vControls, CO_Navigate_Previous)
            Case "Prox" : Navigate_Sub_Table(vId_Control, vControls, CO_Navigate_Next)
            Case "Ult" : Navigate_Sub_Table(vId_Control, vControls, CO_Navigate_Last)
            Case "Localiza" : Search_Sub_Table(pForm, vId_Control, vControls, False)
            Case "Cadastro" : Search_Sub_Table(pForm, vId_Control, vControls, True)
        End Select
    End Sub

    ''' <summary>Puts a column's value in a control; DBNull clears it (a combo box then has nothing selected).</summary>
    Public Shared Sub Set_Control_Value(ByVal pControl As Control, ByVal pValue As Object)
        If TypeOf pControl Is CheckBox Then
            CType(pControl, CheckBox).Checked = Not IsDBNull(pValue) AndAlso CBool(pValue)
        ElseIf TypeOf pControl Is DateTimePicker Then
            CType(pControl, DateTimePicker).Value = If(IsDBNull(pValue), Now, CDate(pValue))
        ElseIf TypeOf pControl Is PictureBox Then
            CType(pControl, PictureBox).Image = Clas_Main.GetImageFromBLOB(pValue)
        ElseIf TypeOf pControl Is ComboBox AndAlso IsDBNull(pValue) Then
            CType(pControl, ComboBox).SelectedIndex = -1
        Else
            pControl.Text = If(IsDBNull(pValue), "", pValue.ToString)
        End If
    End Sub

    ''' <summary>A control's value for its column; an empty text or picture is DBNull.</summary>
    Public Shared Function Get_Control_Value(ByVal pControl As Control) As Object
        If TypeOf pControl Is CheckBox Then Return If(CType(pControl, CheckBox).Checked, 1, 0)
        If TypeOf pControl Is DateTimePicker Then Return CType(pControl, DateTimePicker).Value
        If TypeOf pControl Is PictureBox Then
            Dim vImage As Image = CType(pControl, PictureBox).Image
            If vImage Is Nothing Then Return DBNull.Value
            Using vStream As New MemoryStream
                vImage.Save(vStream, Imaging.ImageFormat.Png)
                Return vStream.ToArray
            End Using
        End If
        Return If(pControl.Text.Trim.Length = 0, DBNull.Value, CObj(pControl.Text))
    End Function

    ''' <summary>Shows row pId of pSource (a view or table of pBD) in pControls; False when there is no such row.</summary>
    Public Shared Function Load_Record(ByVal pControls() As Control, ByVal pSource As String, ByVal pId As Double, ByVal pBD As String) As Boolean
        Dim vRows As DataTable = Clas_MySQL.Get_Data_Table("SELECT * FROM " & pBD & "." & pSource & " WHERE `id` = @p0", pId)
        If vRows.Rows.Count = 0 Then Return False
        For Each vControl As Control In pControls
            If vRows.Columns.Contains(Get_Column_Name(vControl)) Then Set_Control_Value(vControl, vRows.Rows(0)(Get_Column_Name(vControl)))
        Next
        Return True
    End Function

    ''' <summary>
    ''' Saves the controls whose columns pTable has: a new row when pId is 0, else row pId. Returns the record's id.
    ''' </summary>
    Public Shared Function Save_Record(ByVal pControls() As Control, ByVal pTable As String, ByVal pId As Double, ByVal pBD As String) As Double
        Dim vColumns As DataTable = Mod_Structure_Table.Get_Columns(pTable, pBD)
        Dim vFields As Control() = pControls.Where(Function(c) Get_Column_Name(c) <> "id" AndAlso
                                                       vColumns.Select("COLUMN_NAME = '" & Get_Column_Name(c) & "'").Length > 0).ToArray
        Dim vValues As New List(Of Object)(vFields.Select(Function(c) Get_Control_Value(c)))
        Dim vSQL As String
        If pId = 0 Then
            vSQL = "INSERT INTO " & pBD & "." & pTable & " (" & String.Join(", ", vFields.Select(Function(c) "`" & Get_Column_Name(c) & "`")) &
                   ") VALUES (" & String.Join(", ", vFields.Select(Function(c, i) "@p" & i)) & ")"
            Return Clas_MySQL.Execute_Command(vSQL, vValues.ToArray)
        End If
        vSQL = "UPDATE " & pBD & "." & pTable & " SET " & String.Join(", ", vFields.Select(Function(c, i) "`" & Get_Column_Name(c) & "` = @p" & i)) &
               " WHERE `id` = @p" & vFields.Length
        vValues.Add(pId)
        Clas_MySQL.Execute_Command(vSQL, vValues.ToArray)
        Return pId
    End Function

    ''' <summary>Deletes row pId of pTable.</summary>
    Public Shared Sub Delete_Record(ByVal pTable As String, ByVal pId As Double, ByVal pBD As String)
        Clas_MySQL.Execute_Command("DELETE FROM " & pBD & "." & pTable & " WHERE `id` = @p0", pId)
    End Sub

    ''' <summary>Puts the column defaults of pTable in pControls (DBNull where a column has none or pTable lacks it).</summary>
    Public Shared Sub Clear_Record(ByVal pControls() As Control, ByVal pTable As String, ByVal pBD As String)
        Dim vColumns As DataTable = Mod_Structure_Table.Get_Columns(pTable, pBD)
        For Each vControl As Control In pControls
            Dim vRows() As DataRow = vColumns.Select("COLUMN_NAME = '" & Get_Column_Name(vControl) & "'")
            Dim vDefault As Object = If(vRows.Length = 0, DBNull.Value, vRows(0)("COLUMN_DEFAULT"))
            If Not IsDBNull(vDefault) AndAlso vDefault.ToString = "NULL" Then vDefault = DBNull.Value
            Set_Control_Value(vControl, If(IsDBNull(vDefault), vDefault, vDefault.ToString.Trim("'"c)))
        Next
    End Sub

    ''' <summary>
    ''' The id that pNavigate reaches from pId in pTable inside pCriterion (a condition, "" for none): the first,
    ''' previous, next or last one, or pId itself with CO_Navigate_Broad. 0 when there is none.
    ''' </summary>
    Public Shared Function Navigate_Id(ByVal pTable As String, ByVal pId As Double, ByVal pNavigate As Integer,
                                       ByVal pCriterion As String, ByVal pBD As String) As Double
        Dim vWhere As String = If(pCriterion.Trim.Length = 0, "1 = 1", "(" & pCriterion & ")")
        Select Case pNavigate
            Case CO_Navigate_First : vWhere &= " ORDER BY `id`"
            Case CO_Navigate_Previous : vWhere &= " AND `id` < @p0 ORDER BY `id` DESC"
            Case CO_Navigate_Next : vWhere &= " AND `id` > @p0 ORDER BY `id`"
            Case CO_Navigate_Last : vWhere &= " ORDER BY `id` DESC"
            Case Else : vWhere = "`id` = @p0"
        End Select
        Dim vRows As DataTable = Clas_MySQL.Get_Data_Table("SELECT `id` FROM " & pBD & "." & pTable & " WHERE " & vWhere & " LIMIT 1", pId)
        Return If(vRows.Rows.Count = 0, 0, CDbl(vRows.Rows(0)(0)))
    End Function

End Class

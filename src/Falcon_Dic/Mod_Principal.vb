Public Module Mod_Principal

    ''' <summary>An item of a filter combo: a column and its ordinal position; key 0 stands for every column.</summary>
    Public Class Item_ComboBoxFilter
        Public Key As Long
        Public Column_Name As String

        Public Overrides Function ToString() As String
            Return If(Key = 0, "Todos", Column_Name)
        End Function
    End Class

    ''' <summary>
    ''' Fills pCombo with the columns of its table (Clas_Pad_Pesq.Get_Table_Name of its name) in pBD_Data, keyed by
    ''' ordinal position; with pAll a first item of key 0 is selected.
    ''' </summary>
    Public Sub Load_ComboBoxFilter(ByVal pCombo As ComboBox, ByVal pBD_Dic As String, ByVal pBD_Data As String, ByVal pAll As Boolean)
        pCombo.Items.Clear()
        If pAll Then pCombo.Items.Add(New Item_ComboBoxFilter With {.Key = 0, .Column_Name = ""})
        For Each vRow As DataRow In Mod_Structure_Table.Get_Columns(Clas_Pad_Pesq.Get_Table_Name(pCombo.Name), pBD_Data).Rows
            pCombo.Items.Add(New Item_ComboBoxFilter With {.Key = CLng(vRow("ORDINAL_POSITION")), .Column_Name = vRow("COLUMN_NAME").ToString})
        Next
        If pCombo.Items.Count > 0 Then pCombo.SelectedIndex = 0
    End Sub

    ''' <summary>The key of the chosen item, or Nothing when none is chosen.</summary>
    Public Function GetKey_ComboBoxFilter(ByVal pCombo As ComboBox) As Object
        Return If(pCombo.SelectedItem Is Nothing, Nothing, CType(pCombo.SelectedItem, Item_ComboBoxFilter).Key)
    End Function

    ''' <summary>The column of the chosen item, or "" when none is chosen.</summary>
    Public Function GetColumnName_ComboBoxFilter(ByVal pCombo As ComboBox) As String
        Return If(pCombo.SelectedItem Is Nothing, "", CType(pCombo.SelectedItem, Item_ComboBoxFilter).Column_Name)
    End Function

End Module

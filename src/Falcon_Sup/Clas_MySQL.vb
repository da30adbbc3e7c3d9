''' <summary>
''' Database access. Each call opens its own pooled connection, so a form may query from a background
''' thread while its UI thread queries too.
''' </summary>
Public Class Clas_MySQL

    ''' <summary>Opens prs on pSQL; True on success. On error a message box when pShow_Error, and False.</summary>
    Public Shared Function Query_Consult(ByVal pSQL As String, ByRef prs As ADODB.Recordset, ByVal pStatic As Boolean,
                                         ByVal pShow_Error As Boolean) As Boolean
        Try
            If prs Is Nothing Then prs = New ADODB.Recordset
            prs.Open(pSQL, Clas_Main.Integracao.Connection_String,
                     If(pStatic, ADODB.CursorTypeEnum.adOpenStatic, ADODB.CursorTypeEnum.adOpenForwardOnly))
            Return True
        Catch ex As Exception
            If pShow_Error Then MsgBox(ex.Message, MsgBoxStyle.Critical)
            Return False
        End Try
    End Function

    ''' <summary>The rows of pSQL, whose values @p0, @p1, ... are given in order as parameters.</summary>
    Public Shared Function Get_Data_Table(ByVal pSQL As String, ByVal ParamArray pValues() As Object) As DataTable
        Dim vTable As New DataTable
        Using vConnection As New MySqlConnection(Clas_Main.Integracao.Connection_String)
            Using vAdapter As New MySqlDataAdapter(New_Command(pSQL, vConnection, pValues))
                vAdapter.Fill(vTable)
            End Using
        End Using
        Return vTable
    End Function

    ''' <summary>Runs a statement with parameters @p0, @p1, ...; returns the id it inserted (0 when none).</summary>
    Public Shared Function Execute_Command(ByVal pSQL As String, ByVal ParamArray pValues() As Object) As Long
        Using vConnection As New MySqlConnection(Clas_Main.Integracao.Connection_String)
            vConnection.Open()
            Using vCommand As MySqlCommand = New_Command(pSQL, vConnection, pValues)
                vCommand.ExecuteNonQuery()
                Return vCommand.LastInsertedId
            End Using
        End Using
    End Function

    ''' <summary>Writes the changed, added and deleted rows of pTable to the table that pSQL selects.</summary>
    Public Shared Sub Save_Data_Table(ByVal pSQL As String, ByVal pTable As DataTable)
        Using vConnection As New MySqlConnection(Clas_Main.Integracao.Connection_String)
            Using vAdapter As New MySqlDataAdapter(pSQL, vConnection)
                Using vBuilder As New MySqlCommandBuilder(vAdapter)
                    vBuilder.ConflictOption = ConflictOption.OverwriteChanges
                    vAdapter.Update(pTable)
                End Using
            End Using
        End Using
    End Sub

    Private Shared Function New_Command(ByVal pSQL As String, ByVal pConnection As MySqlConnection, ByVal pValues() As Object) As MySqlCommand
        Dim vCommand As New MySqlCommand(pSQL, pConnection)
        For i As Integer = 0 To pValues.Length - 1
            vCommand.Parameters.AddWithValue("@p" & i, pValues(i))
        Next
        Return vCommand
    End Function

    ''' <summary>Whether pTable of database pBD has a column pColumn.</summary>
    Public Shared Function Valid_Exist_Column_Name(ByVal pBD As String, ByVal pTable As String, ByVal pColumn As String) As Boolean
        Return Clas_Main.GetDataTypeColumnName(pTable, pColumn, pBD).Length > 0
    End Function

    ''' <summary>
    ''' The first value of pField in pBD.pTable under the condition pWhere, or pDefault when there is no row
    ''' or the value is NULL. With pShow_Error a failed query shows its message.
    ''' </summary>
    Public Shared Function Get_Value_Field_Table(ByVal pField As String, ByVal pTable As String, ByVal pWhere As String,
                                                 ByVal pDefault As Object, ByVal pBD As String,
                                                 Optional ByVal pStatic As Boolean = True,
                                                 Optional ByVal pShow_Error As Boolean = False) As Object
        Dim vrs As New ADODB.Recordset
        Dim vValue As Object = pDefault
        If Query_Consult("SELECT " & pField & " FROM " & pBD & "." & pTable & " WHERE " & pWhere & " LIMIT 1",
                         vrs, pStatic, pShow_Error) Then
            If Not vrs.EOF AndAlso Not IsDBNull(vrs.Fields(pField.Replace("`", "")).Value) Then
                vValue = vrs.Fields(pField.Replace("`", "")).Value
            End If
            vrs.Close()
        End If
        Return vValue
    End Function

End Class

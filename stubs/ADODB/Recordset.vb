' Stand-in for Microsoft ADO (ADODB, a COM library that Mono does not have). It holds only what the
' module calls: a Recordset that Open fills through MySqlConnector and that is read row by row.

Namespace ADODB

    Public Enum CursorTypeEnum
        adOpenForwardOnly = 0
        adOpenStatic = 3
    End Enum

    Public Class Field
        Public Property Value As Object
    End Class

    Public Class Recordset
        Private itbl_Rows As DataTable
        Private iint_Position As Integer
        Private ienm_Cursor As CursorTypeEnum

        ''' <summary>Runs Source on the server that ActiveConnection (a connection string) names.</summary>
        Public Sub Open(ByVal Source As String, ByVal ActiveConnection As String,
                        Optional ByVal CursorType As CursorTypeEnum = CursorTypeEnum.adOpenForwardOnly)
            Dim vTable As New DataTable
            Using vConnection As New MySqlConnection(ActiveConnection)
                Using vAdapter As New MySqlDataAdapter(Source, vConnection)
                    vAdapter.Fill(vTable)
                End Using
            End Using
            itbl_Rows = vTable
            iint_Position = 0
            ienm_Cursor = CursorType
        End Sub

        ''' <summary>1 while open, 0 when closed.</summary>
        Public ReadOnly Property State As Integer
            Get
                Return If(itbl_Rows Is Nothing, 0, 1)
            End Get
        End Property

        ''' <summary>As in ADO, a forward-only cursor does not know its count and answers -1.</summary>
        Public ReadOnly Property RecordCount As Integer
            Get
                Return If(ienm_Cursor = CursorTypeEnum.adOpenForwardOnly, -1, itbl_Rows.Rows.Count)
            End Get
        End Property

        Public ReadOnly Property EOF As Boolean
            Get
                Return iint_Position >= itbl_Rows.Rows.Count
            End Get
        End Property

        Public Sub MoveNext()
            iint_Position += 1
        End Sub

        ''' <summary>The named column of the current row; NULL reads as DBNull.</summary>
        Public ReadOnly Property Fields(ByVal Name As String) As Field
            Get
                Return New Field With {.Value = itbl_Rows.Rows(iint_Position)(Name)}
            End Get
        End Property

        Public Sub Close()
            itbl_Rows = Nothing
        End Sub
    End Class

End Namespace

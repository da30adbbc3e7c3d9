''' <summary>
''' Support shared by the modules: connection settings, strings, images and forms.
''' </summary>
Public Class Clas_Main

    ''' <summary>
    ''' Connection settings and database names, read from the appSettings of the program's App.config.
    ''' </summary>
    Public Class Integracao
        Public Shared ReadOnly Property Servidor As String = ConfigurationManager.AppSettings("Servidor")
        Public Shared ReadOnly Property Porta As String = ConfigurationManager.AppSettings("Porta")
        Public Shared ReadOnly Property Usuario As String = ConfigurationManager.AppSettings("Usuario")
        Public Shared ReadOnly Property Senha As String = ConfigurationManager.AppSettings("Senha")
        Public Shared ReadOnly Property BD_Falcon As String = ConfigurationManager.AppSettings("BD_Falcon")
        Public Shared ReadOnly Property BD_Cbo_Nss As String = ConfigurationManager.AppSettings("BD_Cbo_Nss")

        Public Shared ReadOnly Property Connection_String As String
            Get
                Return "Server=" & Servidor & ";Port=" & Porta & ";User ID=" & Usuario & ";Password=" & Senha &
                       ";Convert Zero Datetime=True"
            End Get
        End Property
    End Class

    ''' <summary>Centers pForm over pOwner.</summary>
    Public Shared Sub Center_Form_By_Owner(ByVal pForm As Form, ByVal pOwner As Form)
        pForm.StartPosition = FormStartPosition.Manual
        pForm.Left = pOwner.Left + (pOwner.Width - pForm.Width) \ 2
        pForm.Top = pOwner.Top + (pOwner.Height - pForm.Height) \ 2
    End Sub

    ''' <summary>Escapes ' and \ for a MySQL string literal; with pQuoted the result is wrapped in quotes.</summary>
    Public Shared Function Set_String_MySql(ByVal pText As String, ByVal pQuoted As Boolean) As String
        Dim vText As String = pText.Replace("\", "\\").Replace("'", "\'")
        Return If(pQuoted, "'" & vText & "'", vText)
    End Function

    ''' <summary>The image held in a BLOB value, or Nothing for DBNull, an empty value or bytes that are no image.</summary>
    Public Shared Function GetImageFromBLOB(ByVal pValue As Object) As Image
        If IsDBNull(pValue) OrElse pValue Is Nothing OrElse CType(pValue, Byte()).Length = 0 Then Return Nothing
        Try
            Return Image.FromStream(New MemoryStream(CType(pValue, Byte())), False, True)
        Catch ex As ArgumentException
            Return Nothing
        End Try
    End Function

    ''' <summary>The DATA_TYPE of a column as information_schema gives it (for example "date").</summary>
    Public Shared Function GetDataTypeColumnName(ByVal pTable As String, ByVal pColumn As String, ByVal pBD As String) As String
        Dim vTable As DataTable = Clas_MySQL.Get_Data_Table("SELECT DATA_TYPE FROM information_schema.COLUMNS " &
            "WHERE TABLE_SCHEMA = @p0 AND TABLE_NAME = @p1 AND COLUMN_NAME = @p2", pBD, pTable.Replace("`", ""), pColumn)
        Return If(vTable.Rows.Count = 0, "", vTable.Rows(0)(0).ToString)
    End Function

End Class

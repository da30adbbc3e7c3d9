'------------------------------------------------------------------------------
' The project's resources (My.Resources): the images of src/Resources, read from My Project/Resources.resx.
'------------------------------------------------------------------------------

Namespace My.Resources

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Falcon_Ope.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Private Function GetBitmap(ByVal name As String) As Global.System.Drawing.Bitmap
            Return CType(ResourceManager.GetObject(name), Global.System.Drawing.Bitmap)
        End Function

        Friend ReadOnly Property add() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("add")
            End Get
        End Property

        Friend ReadOnly Property add1() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("add1")
            End Get
        End Property

        Friend ReadOnly Property accept() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("accept")
            End Get
        End Property

        Friend ReadOnly Property remove() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("remove")
            End Get
        End Property

        Friend ReadOnly Property search() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("search")
            End Get
        End Property

        Friend ReadOnly Property search1() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("search1")
            End Get
        End Property

        Friend ReadOnly Property home() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("home")
            End Get
        End Property

        Friend ReadOnly Property seta_primeiro() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("seta_primeiro")
            End Get
        End Property

        Friend ReadOnly Property seta_anterior() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("seta_anterior")
            End Get
        End Property

        Friend ReadOnly Property seta_proximo() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("seta_proximo")
            End Get
        End Property

        Friend ReadOnly Property seta_ultimo() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("seta_ultimo")
            End Get
        End Property

        Friend ReadOnly Property Impressora32x32() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("Impressora32x32")
            End Get
        End Property

        Friend ReadOnly Property start32x32() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("start32x32")
            End Get
        End Property

        Friend ReadOnly Property seta_primeiro32x32() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("seta_primeiro32x32")
            End Get
        End Property

        Friend ReadOnly Property seta_anterior32x32() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("seta_anterior32x32")
            End Get
        End Property

        Friend ReadOnly Property seta_proximo32x32() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("seta_proximo32x32")
            End Get
        End Property

        Friend ReadOnly Property seta_ultimo32x32() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("seta_ultimo32x32")
            End Get
        End Property

    End Module

End Namespace

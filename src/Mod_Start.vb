''' <summary>
''' The start: args(0) names the form (Frm_Operacao_Os when absent), args(1) an Id for the forms that take one.
''' </summary>
Module Mod_Start

    Public Sub Main(ByVal args() As String)
        Application.EnableVisualStyles()
        Application.Run(Create_Form(If(args.Length > 0, args(0), "Frm_Operacao_Os"), If(args.Length > 1, Val(args(1)), 0)))
    End Sub

    ''' <summary>Creates form pName of this module through its constructor, with pId where it takes an Id.</summary>
    Public Function Create_Form(ByVal pName As String, ByVal pId As Double) As Form
        Dim vType As Type = GetType(Mod_Start).Assembly.GetType("Falcon_Ope." & pName, True, True)
        Dim vConstructor As Reflection.ConstructorInfo = vType.GetConstructors()(0)
        Dim vArgs() As Object = vConstructor.GetParameters().Select(Function(p) If(p.Name = "Id", pId, p.DefaultValue)).ToArray
        Return CType(vConstructor.Invoke(vArgs), Form)
    End Function

End Module

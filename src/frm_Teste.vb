''' <summary>
''' Declares a class whose body defines no fields, methods or logic.
''' </summary>
Public Class frm_Teste

End Class

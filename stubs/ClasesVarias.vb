' Stand-in for ClasesVarias, the main program's table of hidden strings. rm reads this stand-in's own
' table, Recursos.resx, whose entries each hold their own key name; no real texts are here.
Imports System.Resources

Namespace ClasesVarias
    Public Class Recursos
        Public Shared ReadOnly rm As New ResourceManager("Recursos", GetType(Recursos).Assembly)
    End Class

    Public Class Cadenas
        ''' <summary>rm's entry for clave, as stored.</summary>
        Public Shared Function ss(clave As String) As String
            Return Recursos.rm.GetString(clave)
        End Function
    End Class
End Namespace

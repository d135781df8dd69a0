' Stand-in for the main program's licence check (Utilidades). It always refuses: nothing makes it pass.
Imports System.Data.OleDb

Namespace Utilidades
    Public Class Utilidades1
        Public Sub New(con As OleDbConnection, disco As String, carpeta As String, nombre As String, carpetaInicio As String)
        End Sub

        Public Function LicCompleta() As Boolean
            Return False
        End Function
    End Class
End Namespace

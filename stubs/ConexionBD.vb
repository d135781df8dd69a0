' Stand-in for the main program's ConexionBD: the connection to its database, the file
' NombreProc & ".mdb" in the folder A.pz.NombreDisco.
Imports System.Data.OleDb
Imports System.IO

Namespace ConexionBD
    Public Class ConexionBD
        Public conexion As OleDbConnection

        Public Shared Function AbrirConexion() As ConexionBD
            Return New ConexionBD With {
                .conexion = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" &
                                                Path.Combine(A.pz.NombreDisco, A.pz.NombreProc & ".mdb"))}
        End Function
    End Class
End Namespace

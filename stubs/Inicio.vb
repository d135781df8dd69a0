' Stand-in for the main program's registration against its maker's server (Inicio): it always
' refuses. Shown with ShowDialog, it closes itself at once with DialogResult.Cancel.
Imports System.Data.OleDb

Namespace Inicio
    Public Class frm_RegistroAZ
        Inherits Form

        Public Sub New(con As OleDbConnection, disco As String, carpeta As String, carpetaServidor As String, x As Integer)
            Text = "Registro (stand-in)"
        End Sub

        Protected Overrides Sub OnShown(e As EventArgs)
            MyBase.OnShown(e)
            DialogResult = DialogResult.Cancel
        End Sub
    End Class
End Namespace

' Stand-in for the main program's terms-of-use window (CondicionesUso): a plain form that says what
' it is and shows the disk and folder it was given.
Imports System.Data.OleDb

Namespace CondicionesUso
    Public Class frmPrincipalTPV
        Inherits Form

        Public Sub New(con As OleDbConnection, disco As String, carpeta As String)
            Text = "Condiciones de uso (stand-in)"
            Controls.Add(New Label With {.Dock = DockStyle.Fill, .Text = disco & Environment.NewLine & carpeta})
        End Sub
    End Class
End Namespace

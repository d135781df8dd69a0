' Stand-in for the main program's Redimensionar library: scaling of a form to the screen, and its
' colour scheme, which is kept in the main program's settings (not here).
Imports System.Data.OleDb

Namespace Redimensionar
    Public Class Redimensionar
        ''' <summary>Scales the form and its controls from width x height to screenWidth x screenHeight.</summary>
        Public Sub CambiarTamaño(form As Form, width As Integer, height As Integer, screenWidth As Integer, screenHeight As Integer)
            form.Scale(New SizeF(CSng(screenWidth / width), CSng(screenHeight / height)))
        End Sub
    End Class

    ''' <summary>Plain stand-in: leaves the designed colours, and the bars take the form's BackColor.</summary>
    Public Class Colorear
        Private _colorBarras As Color

        Public Sub New(con As OleDbConnection, disco As String, proc As String)
        End Sub

        Public Sub ColorearFormulario(form As Form)
            _colorBarras = form.BackColor
        End Sub

        Public Function ObtenerColor_Barras() As Color
            Return _colorBarras
        End Function
    End Class
End Namespace

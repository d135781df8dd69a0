' Main window that picks up a database connection, disk name and folder names, either passed in or
' read from ConexionBD and A.pz. Both constructors then follow the same order: add the database
' name to the title, scale the form to the primary screen's working area, and apply colours
' through Colorear. Closing stores the instance in a shared field, and the exit button clears
' HaRegistrado before closing.
Imports System.Data.OleDb
Imports Redimensionar
Imports Utilidades
Imports ConexionBD
Imports ThoughtWorks.QRCode
Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmPrincipal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts False, and the exit button sets it to False again before closing, so on that path a
    ''' caller sees False.
    ''' </summary>
    Public Property HaRegistrado As Boolean = False

    ''' <summary>
    ''' Both colours are kept as packed ARGB integers built from the A.Cte alpha, red, green and
    ''' blue components.
    ''' </summary>
    Private _ColorJALLEVAN As Integer
    Private _ColorLetras As Integer
    Private _conectadoBD As OleDbConnection
    Private _disco As String
    Private _NombreBBDD As String
    Private _ColorRed As Colorear
    Private Shared _frPrincipal As frmPrincipal

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Takes its settings from the caller, while the parameterless constructor reads the same
    ''' values from ConexionBD and A.pz.
    ''' </summary>
    Public Sub New(_con As System.Data.OleDb.OleDbConnection, disco As String, proc As String, procAzure As String)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        _ColorJALLEVAN = Color.FromArgb(A.Cte.ColorJALLEVAN_A, A.Cte.ColorJALLEVAN_R, A.Cte.ColorJALLEVAN_G, A.Cte.ColorJALLEVAN_B).ToArgb
        _ColorLetras = Color.FromArgb(A.Cte.ColorLetras_A, A.Cte.ColorLetras_R, A.Cte.ColorLetras_G, A.Cte.ColorLetras_B).ToArgb

        _conectadoBD = _con
        _disco = disco
        CarpetaPaso = proc
        Me.ProcAzure = procAzure
        NombreInstituto() 'Saco el nombre del instituto
        _NombreBBDD = obtenerNombreBD()

        Dim _r As New Redimensionar.Redimensionar
        _r.CambiarTamaño(Me, Me.Width, Me.Height, Screen.PrimaryScreen.WorkingArea.Width, Screen.PrimaryScreen.WorkingArea.Height)

        ' Colorear receives the connection, disk and folder, so it is built only after those
        ' fields are assigned.
        _ColorRed = New Redimensionar.Colorear(_conectadoBD, _disco, CarpetaPaso)
        _ColorRed.ColorearFormulario(Me)
    End Sub

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        _ColorJALLEVAN = Color.FromArgb(A.Cte.ColorJALLEVAN_A, A.Cte.ColorJALLEVAN_R, A.Cte.ColorJALLEVAN_G, A.Cte.ColorJALLEVAN_B).ToArgb
        _ColorLetras = Color.FromArgb(A.Cte.ColorLetras_A, A.Cte.ColorLetras_R, A.Cte.ColorLetras_G, A.Cte.ColorLetras_B).ToArgb
        _conectadoBD = ConexionBD.ConexionBD.AbrirConexion.conexion
        _disco = A.pz.NombreDisco
        CarpetaPaso = A.pz.NombreProc
        ProcAzure = A.pz.NombreProcAzure
        NombreInstituto() 'Saco el nombre del instituto
        _NombreBBDD = obtenerNombreBD()

        Dim _r As New Redimensionar.Redimensionar
        _r.CambiarTamaño(Me, Me.Width, Me.Height, Screen.PrimaryScreen.WorkingArea.Width, Screen.PrimaryScreen.WorkingArea.Height)

        _ColorRed = New Redimensionar.Colorear(_conectadoBD, _disco, CarpetaPaso)
        _ColorRed.ColorearFormulario(Me)
    End Sub

    Private Sub NombreInstituto()
        'Saco el nombre del instituto: el de la base de datos de la conexión
        Me.Text = Me.Text & " - " & obtenerNombreBD()
    End Sub

    ''' <summary>
    ''' Each close overwrites the shared field, so it refers to the most recently closed form.
    ''' </summary>
    Private Sub frmPrincipal_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        _frPrincipal = Me
    End Sub

    Private Sub cmd_Salir_Click(sender As Object, e As EventArgs) Handles cmd_Salir.Click
        HaRegistrado = False
        Me.Close()
    End Sub


End Class

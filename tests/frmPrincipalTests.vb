Imports System.Data.OleDb
Imports ClasesVarias.Cadenas
Imports ClasesVarias.Recursos
Imports Xunit
Imports ZXing

' Each test opens the About screen as the main program does, with the stand-ins from stubs/.
Public Class frmPrincipalTests
    ''' <summary>
    ''' The file name in Data Source, uppercased, is what the window titles are checked against,
    ''' which gives " - DATOS.MDB".
    ''' </summary>
    Private Const Cadena As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=/tmp/x/Datos.mdb"

    ''' <summary>
    ''' HaRegistrado is set before Show because Show raises Load, and Load reads HaRegistrado
    ''' through PantallaInicial to pick the lblTipoReg text.
    ''' </summary>
    Private Shared Function Abrir(programa As String, Optional registrado As Boolean = False) As frmPrincipal
        Dim f As New frmPrincipal(New OleDbConnection(Cadena), "/tmp/x", "Datos", programa)
        f.HaRegistrado = registrado
        f.Show()
        Return f
    End Function

    Private Shared Function LeerQR(imagen As Image) As String
        Return New BarcodeReader().Decode(CType(imagen, Bitmap)).Text
    End Function

    ' The QR's foreground, A.Cte's opaque black, read inside the top-left finder pattern: 4 modules
    ' of margin, 2 pixels a module.
    Private Shared Function TintaQR(imagen As Image) As Integer
        ' The margin is 4 modules times 2 pixels, or 8 pixels, so pixel (9, 9) falls in the dark
        ' outer ring of the finder pattern.
        Return CType(imagen, Bitmap).GetPixel(9, 9).ToArgb
    End Function

    <Fact>
    Public Sub AbreConLaConexionDelLlamador()
        Using f = Abrir("prog")
            Assert.Equal(Color.Black.ToArgb, TintaQR(f.ImgQRTpv.Image))
            ' "prog" holds none of the ProcAzure markers, so GenerarQR draws the default text into
            ' ImgQRTpv.
            Assert.Equal(rm.GetString("key1177"), LeerQR(f.ImgQRTpv.Image))
            Assert.EndsWith(" - DATOS.MDB", f.Text)
            ' HaRegistrado is False, so GetDatosTPV(0) runs and, with no key329 marker, keeps
            ' key312.
            Assert.Equal(rm.GetString("key312"), f.lblTipoReg.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AbreConSuPropiaConexion()
        ' These shared fields are read by the parameterless constructor and stay set for any later
        ' test.
        A.pz.NombreDisco = "/tmp/y"
        A.pz.NombreProc = "Centro"
        A.pz.NombreProcAzure = "prog"
        Using f As New frmPrincipal()
            f.Show()
            Assert.Equal("CENTRO.MDB", f.obtenerNombreBD())
            Assert.Equal(Color.Black.ToArgb, TintaQR(f.ImgQRTpv.Image))
            Assert.Equal(rm.GetString("key1177"), LeerQR(f.ImgQRTpv.Image))
        End Using
    End Sub

    <Fact>
    Public Sub InstanceDevuelveSiempreLaMismaPantalla()
        Dim primera = frmPrincipal.Instance(New OleDbConnection(Cadena), "/tmp/x", "Datos", "prog")
        Dim segunda = frmPrincipal.Instance(New OleDbConnection("Data Source=/tmp/z/Otra.mdb"), "/tmp/z", "Otra", ss("key421"))
        Assert.Same(primera, segunda)
        Assert.EndsWith(" - DATOS.MDB", segunda.Text)
        ' Only primera is disposed, because segunda is the same object.
        primera.Dispose()
    End Sub

    <Fact>
    Public Sub ObtenerNombreBDTomaElFicheroOElCatalogo()
        ' The file name Datos<marker>2024.mdb is split on ss("key302"), and the piece that is
        ' kept, "Datos", is uppercased to "DATOS".
        Dim trozos As New OleDbConnection("Data Source=/tmp/x/Datos" & ss("key302") & "2024.mdb")
        Using f As New frmPrincipal(trozos, "/tmp/x", "Datos", "prog")
            Assert.Equal("DATOS", f.obtenerNombreBD())
        End Using
        ' The marker sits in Application Name, so obtenerNombreBD returns Initial Catalog,
        ' "Centro", uppercased to "CENTRO".
        Dim catalogo As New OleDbConnection("Provider=SQLOLEDB;Data Source=servidor;Initial Catalog=Centro;Application Name=" & rm.GetString("key1399"))
        Using f As New frmPrincipal(catalogo, "/tmp/x", "Datos", "prog")
            Assert.Equal("CENTRO", f.obtenerNombreBD())
        End Using
    End Sub

    <Fact>
    Public Sub LoadSigueElNombreDelPrograma()
        Using f = Abrir(ss("key421"))
            Assert.True(f.frLogoGrati.Visible)
            Assert.False(f.frLogoTPV.Visible)
            Assert.Equal(f.frLogoTPV.Location, f.frLogoGrati.Location)
            Assert.Equal(rm.GetString("key518"), f.Label3.Text)
            Assert.Equal(rm.GetString("key565"), f.Label2.Text)
            Assert.Equal(rm.GetString("key600"), f.lblWhatsApp.Text)
        End Using
        Using f = Abrir(ss("key749"))
            Assert.True(f.PictureBox3.Visible)
            Assert.False(f.PictureBox2.Visible)
            Assert.Equal(f.PictureBox2.Location, f.PictureBox3.Location)
        End Using
        Using f = Abrir(ss("key329"))
            Assert.Equal(rm.GetString("key565"), LeerQR(f.imgQRGrati.Image))
            ' With the key329 marker, the QR goes only to imgQRGrati, and ImgQRTpv is never given
            ' an image.
            Assert.Null(f.ImgQRTpv.Image)
        End Using
        Using f = Abrir(rm.GetString("key1152"))
            Assert.True(f.cmd_Ayuda.Visible)
        End Using
        ' The comparison covers the whole string, so one extra character makes it unequal and
        ' leaves the help button hidden.
        Using f = Abrir(rm.GetString("key1152") & "x")
            Assert.False(f.cmd_Ayuda.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub CondicionesAbreLaVentanaDeCondiciones()
        Using f = Abrir("prog")
            f.cmdCondiciones.PerformClick()
            ' Single fails unless exactly one terms window is open, and the window is closed
            ' because it is modeless and outlives f.
            Dim condiciones = Application.OpenForms.OfType(Of CondicionesUso.frmPrincipalTPV)().Single()
            condiciones.Close()
        End Using
    End Sub

    <Fact>
    Public Sub RegistrarEsRechazadoYLaPantallaSigue()
        Using f = Abrir("prog")
            f.cmdRegistro.PerformClick()
            Assert.True(f.Visible)
            Assert.Equal(DialogResult.None, f.DialogResult)
        End Using
    End Sub

    <Fact>
    Public Sub SalirCierraSinRegistrar()
        Using f = Abrir("prog", registrado:=True)
            f.cmd_Salir.PerformClick()
            Assert.False(f.HaRegistrado)
            Assert.False(f.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub LaLineaDeRegistroSigueLaLicencia()
        Using f = Abrir("prog", registrado:=True)
            Assert.Equal(rm.GetString("key353"), f.lblTipoReg.Text)
        End Using
        Using f = Abrir(ss("key329"), registrado:=True)
            ' The key329 marker overrides case 1's result with key383.
            Assert.Equal(rm.GetString("key383"), f.lblTipoReg.Text)
        End Using
    End Sub
End Class

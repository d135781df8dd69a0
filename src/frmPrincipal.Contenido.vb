' Sets up a form that shows registration, branding and QR information. On load it sizes and
' colours the panels, sets the registration label, and picks logos and label texts by which marker
' the ProcAzure string contains. It then optionally shows the help button and draws a QR image.
' ProcAzure drives nearly every choice, so it must hold a string before Load, GenerarQR,
' GetDatosTPV or the QR click run. Instance keeps one shared form, and obtenerNombreBD derives a
' database name from the connection.
Imports System.IO
Imports ClasesVarias.Cadenas
Imports System.Text
Imports ThoughtWorks.QRCode.Codec
Imports ThoughtWorks.QRCode.Codec.Data
Imports ClasesVarias.Recursos
Imports System.Drawing
Imports System.Drawing.Imaging
Imports Redimensionar.imagenes
Partial Public Class frmPrincipal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Folder path handed unchanged to Utilidades1 and to the conditions and registration forms.
    ''' </summary>
    Dim CarpetaPaso As String
    Dim CarpetaPasoServidor As String
    ''' <summary>
    ''' Marker string that selects branding and texts. Calling Contains on it when it is Nothing
    ''' throws a NullReferenceException.
    ''' </summary>
    Dim ProcAzure As String

    ''' <summary>
    ''' Holds the single form that the Instance property creates and returns.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As frmPrincipal

    ''' <summary>
    ''' Maps a numeric code to a resource text. For each code a base text is set first, and later
    ''' lines may overwrite it, so the last matching test wins. For example, with code 1,
    ''' LicCompleta True and ProcAzure containing ss("key329"), the result moves from key353 to
    ''' key366 and ends as key383. Codes 2 and 3 share a text, and code 4 gives the same text as any
    ''' unlisted code.
    ''' </summary>
    Private Function GetDatosTPV(pValTPV As Integer) As String
        Select Case pValTPV
            Case 0

                GetDatosTPV = rm.GetString("key312")
                If ProcAzure.Contains(ss("key329")) Then GetDatosTPV = rm.GetString("key340")

            Case 1
                GetDatosTPV = rm.GetString("key353")
                ' A new Utilidades1 is built on every call with code 1, only to ask whether the
                ' licence is complete.
                Dim U As New Utilidades.Utilidades1 _
            (_conectadoBD, _disco, CarpetaPaso, rm.GetString("key51"), Application.StartupPath)
                If U.LicCompleta() = True Then GetDatosTPV = rm.GetString("key366")
                If ProcAzure.Contains(ss("key329")) Then GetDatosTPV = rm.GetString("key383")

            Case 2
                GetDatosTPV = rm.GetString("key383")

            Case 3
                GetDatosTPV = rm.GetString("key383")

            Case 4
                GetDatosTPV = rm.GetString("key404")

            Case 8
                GetDatosTPV = rm.GetString("key312")
                If ProcAzure.Contains(ss("key329")) Then GetDatosTPV = rm.GetString("key404")

            Case Else
                GetDatosTPV = rm.GetString("key404")
        End Select
    End Function

    ''' <summary>
    ''' True becomes code 1 and False becomes code 0, the only two codes used here.
    ''' </summary>
    Private Sub PantallaInicial()
        ' HaRegistrado is set by the caller before the form is shown.
        lblTipoReg.Text = GetDatosTPV(If(HaRegistrado, 1, 0))
    End Sub

    Private Sub frmPrincipal_Load(sender As System.Object,
                                  e As System.EventArgs) _
                                Handles MyBase.Load
        ' The registration label is filled first. The QR is generated last, after the colours and
        ' branding are in place.
        Me.BackColor = _ColorRed.ObtenerColor_Barras

        PantallaInicial()
        Panel5.Height = My.Resources.key380
        Panel6.Width = My.Resources.key384
        Panel7.Width = My.Resources.key388
        Panel8.Width = My.Resources.key392
        Panel9.Width = My.Resources.key396
        Panel5.BackColor = Color.WhiteSmoke
        Panel6.BackColor = Color.WhiteSmoke
        Panel7.BackColor = Color.WhiteSmoke
        Panel8.BackColor = Color.WhiteSmoke
        Panel9.BackColor = Color.WhiteSmoke

        ' The markers are tested in this order and only the first one found applies. If ProcAzure
        ' contains several markers, the earlier branch wins. Each branch swaps the ss("key305")
        ' placeholder in the labels for branded text; a label without the placeholder keeps its
        ' text.
        If ProcAzure.Contains(ss("key421")) Then
            ' The alternate logo is moved onto the main logo's position before visibility is
            ' swapped, so it appears in the same place.
            frLogoGrati.Location = frLogoTPV.Location
            frLogoTPV.Visible = My.Resources.key400
            frLogoGrati.Visible = My.Resources.key404
            lblEmpresa.Text = lblEmpresa.Text.Replace(ss("key305"), rm.GetString("key456"))
            lblProyecto.Text = lblProyecto.Text.Replace(ss("key305"), rm.GetString("key475"))
            lblNomProg.Text = lblNomProg.Text.Replace(ss("key305"), rm.GetString("key475"))
            Label3.Text = rm.GetString("key518")
            Label2.Text = rm.GetString("key565")
            lblWhatsApp.Text = rm.GetString("key600")

            Label23.Visible = My.Resources.key408
        ElseIf ProcAzure.Contains(ss("key665")) Then
            frLogoGrati.Location = frLogoTPV.Location
            frLogoTPV.Visible = My.Resources.key412
            frLogoGrati.Visible = My.Resources.key416
            lblEmpresa.Text = lblEmpresa.Text.Replace(ss("key305"), rm.GetString("key456"))
            lblProyecto.Text = lblProyecto.Text.Replace(ss("key305"), rm.GetString("key692"))
            lblNomProg.Text = lblNomProg.Text.Replace(ss("key305"), rm.GetString("key692"))
            Label3.Text = rm.GetString("key518")
            Label2.Text = rm.GetString("key565")
            lblWhatsApp.Text = rm.GetString("key600")
            Label5.Text = rm.GetString("key692")

            Label23.Visible = My.Resources.key420
        ElseIf ProcAzure.Contains(ss("key749")) Then
            ' Same move-then-swap pattern, using the two picture boxes instead of the logo frames.
            PictureBox3.Location = PictureBox2.Location
            PictureBox2.Visible = My.Resources.key424
            PictureBox3.Visible = My.Resources.key428
            lblProyecto.Text = lblProyecto.Text.Replace(ss("key305"), rm.GetString("key772"))
            Label41.Text = rm.GetString("key772")
            lblEmpresa.Text = lblEmpresa.Text.Replace(ss("key305"), rm.GetString("key817"))
            lblNomProg.Text = lblNomProg.Text.Replace(ss("key305"), rm.GetString("key772"))
        ElseIf ProcAzure.Contains(ss("key850")) Then
            lblProyecto.Text = lblProyecto.Text.Replace(ss("key305"), rm.GetString("key881"))
            Label41.Text = rm.GetString("key881")
        ElseIf ProcAzure.Contains(ss("key938")) Then
            frLogoGrati.Location = frLogoTPV.Location
            frLogoTPV.Visible = My.Resources.key432
            frLogoGrati.Visible = My.Resources.key436
            lblEmpresa.Text = lblEmpresa.Text.Replace(ss("key305"), rm.GetString("key456"))
            lblProyecto.Text = lblProyecto.Text.Replace(ss("key305"), rm.GetString("key973"))
            Label3.Text = rm.GetString("key518")
            Label2.Text = rm.GetString("key565")
            lblWhatsApp.Text = rm.GetString("key600")
            lblNomProg.Text = lblNomProg.Text.Replace(ss("key305"), rm.GetString("key1042"))
        Else
            ' No marker matched, so only the three placeholder replacements are done.
            lblProyecto.Text = lblProyecto.Text.Replace(ss("key305"), rm.GetString("key1109"))
            lblNomProg.Text = lblNomProg.Text.Replace(ss("key305"), rm.GetString("key1042"))
            lblEmpresa.Text = lblEmpresa.Text.Replace(ss("key305"), rm.GetString("key817"))
        End If

        ' Stacks Panel3 under Panel1, and Panel2 under both, each with a resource offset. If
        ' Panel1 is 100 px and Panel3 is 50 px high, Panel2.Top is 150 plus its offset.
        Panel3.Top = Panel1.Height + My.Resources.key440
        Panel2.Top = Panel3.Height + Panel1.Height + My.Resources.key444

        ' StrComp returns -1, 0 or 1. The resource flag chooses case-insensitive Text or Binary
        ' comparison, and the result is checked against a resource value to decide whether the
        ' help button is shown.
        If StrComp(ProcAzure, rm.GetString("key1152"),
                   If(CBool(My.Resources.key448), CompareMethod.Text, CompareMethod.Binary)) =
            My.Resources.key452 _
             Then
            cmd_Ayuda.Visible = My.Resources.key456
        End If

        GenerarQR()
    End Sub

    ''' <summary>
    ''' Chooses the QR text with the same marker test as imgQRGrati_Click, configures the encoder
    ''' and places the image in one of two picture boxes. Keep the two text selections in sync.
    ''' </summary>
    Public Sub GenerarQR()
        Dim ValQR As String = rm.GetString("key1177")
        If ProcAzure.Contains(ss("key329")) Then ValQR = rm.GetString("key565")

        Dim encoder As New QRCodeEncoder
        encoder.QRCodeEncodeMode = My.Resources.key460
        ' Integer.Parse sits outside the Try, so a non-numeric resource raises a FormatException
        ' that this method does not catch.
        encoder.QRCodeScale = Integer.Parse(My.Resources.key464)
        encoder.QRCodeVersion = My.Resources.key468
        ' _ColorJALLEVAN and _ColorLetras are read as ARGB integers for the background and foreground.
        encoder.QRCodeBackgroundColor = System.Drawing.Color.FromArgb(_ColorJALLEVAN)
        encoder.QRCodeForegroundColor = System.Drawing.Color.FromArgb(_ColorLetras)

        Try

            ' The same marker that chose the alternate text also sends the image to the alternate
            ' picture box.
            If ProcAzure.Contains(ss("key329")) Then
                imgQRGrati.Image = encoder.Encode(ValQR,
                Encoding.UTF8)
            Else

                ImgQRTpv.Image = encoder.Encode(ValQR,
                    Encoding.UTF8)

            End If
        Catch ex As Exception
            ' Any encoding failure is only reported, and the picture box keeps whatever image it
            ' had.
            MsgBox(ex.Message, My.Resources.key472)
            Return
        End Try
    End Sub

    Private Sub cmdCondiciones_Click(sender As System.Object,
                                     e As System.EventArgs) _
                                   Handles cmdCondiciones.Click
        ' Opened modelessly, so this form stays usable while the conditions window is open.
        Dim c As New CondicionesUso.frmPrincipalTPV _
            (_conectadoBD, _disco, CarpetaPaso)
        c.Show()
    End Sub

    Private Sub cmdRegistro_Click(sender As System.Object,
                                  e As System.EventArgs) _
                                    Handles cmdRegistro.Click
        Dim r As New Inicio.frm_RegistroAZ _
            (_conectadoBD, _disco, CarpetaPaso, CarpetaPasoServidor,
             My.Resources.key476)

        ' When the modal registration form returns the expected result, this form copies a result
        ' to its own DialogResult and closes, so whoever showed it can react.
        If r.ShowDialog = My.Resources.key480 Then
            DialogResult = My.Resources.key484
            Me.Close()
        End If
    End Sub

    Private Sub cmd_Ayuda_Click(sender As System.Object,
                                e As System.EventArgs) _
                              Handles cmd_Ayuda.Click
        ' The help file path is the startup folder, a prefix, Label1's text lower-cased with one
        ' substring removed, and a suffix. For example, a label "ABC" without that substring gives
        ' "abc" between prefix and suffix. The same expression is built three times, so all three
        ' copies must stay identical.
        If File.Exists(Application.StartupPath & rm.GetString("key1216") &
            LCase(
                Replace(
                    Label1.Text, rm.GetString("key1233"), "",
                    My.Resources.key488, My.Resources.key492, My.Resources.key496)) & rm.GetString("key1236")) Then

            ' Opened only after File.Exists succeeds, so a missing file never reaches
            ' Process.Start.
            System.Diagnostics.Process.Start(Application.StartupPath & rm.GetString("key1216") &
                LCase(
                    Replace(
                        Label1.Text, rm.GetString("key1233"), "",
                        My.Resources.key500, My.Resources.key504, My.Resources.key508)) & rm.GetString("key1236"))
        Else
            ' When the file is missing, the message names the expected file and folder, using a
            ' resource style and title.
            MsgBox(rm.GetString("key1247") &
                   LCase(Replace(Label1.Text,
                                 rm.GetString("key1233"), "",
                                 My.Resources.key524, My.Resources.key528, My.Resources.key532)) &
                   rm.GetString("key1282") &
                   Application.StartupPath &
                   rm.GetString("key1323"), My.Resources.key548,
                   rm.GetString("key1338"))
        End If
    End Sub

    Private Sub Panel3_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel3.Paint

    End Sub


    Private Sub PictureBox2_DoubleClick(sender As Object, e As EventArgs) Handles PictureBox2.DoubleClick

    End Sub

    ''' <summary>
    ''' Hands the QR text to Process.Start, so what opens depends on the shell's handling of that
    ''' text.
    ''' </summary>
    Private Sub imgQRGrati_Click(sender As System.Object, e As System.EventArgs) Handles imgQRGrati.Click
        Dim ValQR As String = rm.GetString("key1177")
        If ProcAzure.Contains(ss("key329")) Then ValQR = rm.GetString("key565")

        Process.Start(ValQR)
    End Sub

    ''' <summary>
    ''' The arguments are used only when the form is first created. Later calls activate the
    ''' existing form and ignore them.
    ''' </summary>
    Public Overloads Shared ReadOnly Property Instance(
        ByVal _con As OleDb.OleDbConnection,
        ByVal disco As String,
        ByVal proc As String,
        ByVal procAzure As String) As frmPrincipal
        Get
            If m_vb6FormDefInstance Is Nothing Then
                m_vb6FormDefInstance = New frmPrincipal(_con, disco, proc,
                                                        procAzure)
            Else
                m_vb6FormDefInstance.Activate()
            End If
            Return m_vb6FormDefInstance
        End Get
    End Property

    ''' <summary>
    ''' Returns one piece of the DataSource file name, split on ss("key302"). If the connection
    ''' string holds either marker, _conectadoBD.Database is returned instead. The result is always
    ''' uppercase.
    ''' </summary>
    Public Function obtenerNombreBD() As String
        Dim cc As String = ""


        ' Takes the file name without its folder, splits it with a count and compare mode from
        ' resources, and picks the piece at a resource index. If there are fewer pieces than that
        ' index needs, an IndexOutOfRangeException is thrown. When the index selects the first
        ' piece, "Name" followed by the separator and an extension yields "NAME".
        cc = Split(Path.GetFileName(_conectadoBD.DataSource), ss("key302"),
                   My.Resources.key552, My.Resources.key556)(My.Resources.key560)

        ' Or evaluates both Contains calls every time, unlike OrElse. The connection-string check
        ' overrides the name taken from the file.
        If LCase(_conectadoBD.ConnectionString).Contains(rm.GetString("key1399")) _
            Or LCase(_conectadoBD.ConnectionString).Contains(rm.GetString("key1408")) Then
            cc = _conectadoBD.Database
        End If
        obtenerNombreBD = UCase(cc)
    End Function

End Class

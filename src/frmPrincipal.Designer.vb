Partial Class frmPrincipal
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
        Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrincipal))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmdCondiciones = New System.Windows.Forms.Button()
        Me.cmd_Salir = New System.Windows.Forms.Button()
        Me.cmd_Ayuda = New System.Windows.Forms.Button()
        Me.cmdRegistro = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.frLogoGrati = New System.Windows.Forms.Panel()
        Me.imgQRGrati = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.frTPV = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblWhatsApp = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.frPanelFechas = New System.Windows.Forms.Panel()
        Me.lblInfoMto = New System.Windows.Forms.Label()
        Me.lblFechaCad = New System.Windows.Forms.Label()
        Me.lblFechaInst = New System.Windows.Forms.Label()
        Me.lblInfoFecha2 = New System.Windows.Forms.Label()
        Me.lblInfoFecha1 = New System.Windows.Forms.Label()
        Me.lblTipoReg = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.frProyectoTPV = New System.Windows.Forms.Panel()
        Me.lblProyecto = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lblEmpresa = New System.Windows.Forms.Label()
        Me.lblUltimaActualizacion = New System.Windows.Forms.Label()
        Me.lblNomProg = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.frLogoTPV = New System.Windows.Forms.Panel()
        Me.ImgQRTpv = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.frLogoGrati.SuspendLayout()
        CType(Me.imgQRGrati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frTPV.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frPanelFechas.SuspendLayout()
        Me.frProyectoTPV.SuspendLayout()
        Me.frLogoTPV.SuspendLayout()
        CType(Me.ImgQRTpv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(444, 86)
        Me.Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Roboto", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(17, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(187, 48)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "WELTATEC"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Panel2.Controls.Add(Me.cmdCondiciones)
        Me.Panel2.Controls.Add(Me.cmd_Salir)
        Me.Panel2.Controls.Add(Me.cmd_Ayuda)
        Me.Panel2.Controls.Add(Me.cmdRegistro)
        Me.Panel2.Location = New System.Drawing.Point(444, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(671, 86)
        Me.Panel2.TabIndex = 1
        '
        'cmdCondiciones
        '
        Me.cmdCondiciones.BackColor = System.Drawing.Color.White
        Me.cmdCondiciones.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdCondiciones.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCondiciones.Font = New System.Drawing.Font("Roboto", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCondiciones.Image = CType(resources.GetObject("cmdCondiciones.Image"), System.Drawing.Image)
        Me.cmdCondiciones.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdCondiciones.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdCondiciones.Location = New System.Drawing.Point(511, 15)
        Me.cmdCondiciones.Name = "cmdCondiciones"
        Me.cmdCondiciones.Size = New System.Drawing.Size(143, 57)
        Me.cmdCondiciones.TabIndex = 4
        Me.cmdCondiciones.Text = "Condiciones"
        Me.cmdCondiciones.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cmdCondiciones.UseVisualStyleBackColor = False
        '
        'cmd_Salir
        '
        Me.cmd_Salir.BackColor = System.Drawing.Color.White
        Me.cmd_Salir.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmd_Salir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd_Salir.Font = New System.Drawing.Font("Roboto", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_Salir.Image = CType(resources.GetObject("cmd_Salir.Image"), System.Drawing.Image)
        Me.cmd_Salir.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmd_Salir.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_Salir.Location = New System.Drawing.Point(12, 15)
        Me.cmd_Salir.Name = "cmd_Salir"
        Me.cmd_Salir.Size = New System.Drawing.Size(143, 57)
        Me.cmd_Salir.TabIndex = 2
        Me.cmd_Salir.Text = "Salir"
        Me.cmd_Salir.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cmd_Salir.UseVisualStyleBackColor = False
        '
        'cmd_Ayuda
        '
        Me.cmd_Ayuda.BackColor = System.Drawing.Color.White
        Me.cmd_Ayuda.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmd_Ayuda.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd_Ayuda.Image = CType(resources.GetObject("cmd_Ayuda.Image"), System.Drawing.Image)
        Me.cmd_Ayuda.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmd_Ayuda.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_Ayuda.Location = New System.Drawing.Point(204, 15)
        Me.cmd_Ayuda.Name = "cmd_Ayuda"
        Me.cmd_Ayuda.Size = New System.Drawing.Size(143, 57)
        Me.cmd_Ayuda.TabIndex = 0
        Me.cmd_Ayuda.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmd_Ayuda.UseVisualStyleBackColor = False
        Me.cmd_Ayuda.Visible = False
        '
        'cmdRegistro
        '
        Me.cmdRegistro.BackColor = System.Drawing.Color.White
        Me.cmdRegistro.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdRegistro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdRegistro.Font = New System.Drawing.Font("Roboto", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRegistro.Image = CType(resources.GetObject("cmdRegistro.Image"), System.Drawing.Image)
        Me.cmdRegistro.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdRegistro.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdRegistro.Location = New System.Drawing.Point(353, 15)
        Me.cmdRegistro.Name = "cmdRegistro"
        Me.cmdRegistro.Size = New System.Drawing.Size(151, 57)
        Me.cmdRegistro.TabIndex = 3
        Me.cmdRegistro.Text = "Registrar"
        Me.cmdRegistro.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cmdRegistro.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Panel3.Controls.Add(Me.frLogoGrati)
        Me.Panel3.Controls.Add(Me.frTPV)
        Me.Panel3.Controls.Add(Me.frPanelFechas)
        Me.Panel3.Controls.Add(Me.lblTipoReg)
        Me.Panel3.Controls.Add(Me.Label22)
        Me.Panel3.Controls.Add(Me.frProyectoTPV)
        Me.Panel3.Controls.Add(Me.frLogoTPV)
        Me.Panel3.Location = New System.Drawing.Point(0, 86)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1115, 614)
        Me.Panel3.TabIndex = 10
        '
        'frLogoGrati
        '
        Me.frLogoGrati.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.frLogoGrati.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.frLogoGrati.Controls.Add(Me.imgQRGrati)
        Me.frLogoGrati.Controls.Add(Me.Label5)
        Me.frLogoGrati.Controls.Add(Me.PictureBox1)
        Me.frLogoGrati.Location = New System.Drawing.Point(415, 375)
        Me.frLogoGrati.Name = "frLogoGrati"
        Me.frLogoGrati.Size = New System.Drawing.Size(686, 227)
        Me.frLogoGrati.TabIndex = 26
        Me.frLogoGrati.Visible = False
        '
        'imgQRGrati
        '
        Me.imgQRGrati.BackColor = System.Drawing.Color.White
        Me.imgQRGrati.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgQRGrati.Location = New System.Drawing.Point(596, 34)
        Me.imgQRGrati.Name = "imgQRGrati"
        Me.imgQRGrati.Size = New System.Drawing.Size(67, 61)
        Me.imgQRGrati.TabIndex = 2
        Me.imgQRGrati.TabStop = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Roboto", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(238, 153)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(212, 36)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "WELTATEC"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(319, 77)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(51, 54)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'frTPV
        '
        Me.frTPV.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.frTPV.Controls.Add(Me.Label3)
        Me.frTPV.Controls.Add(Me.lblWhatsApp)
        Me.frTPV.Controls.Add(Me.PictureBox5)
        Me.frTPV.Controls.Add(Me.Panel9)
        Me.frTPV.Controls.Add(Me.Panel8)
        Me.frTPV.Controls.Add(Me.Panel7)
        Me.frTPV.Controls.Add(Me.Panel6)
        Me.frTPV.Controls.Add(Me.Label28)
        Me.frTPV.Controls.Add(Me.Label29)
        Me.frTPV.Controls.Add(Me.Label20)
        Me.frTPV.Controls.Add(Me.Label21)
        Me.frTPV.Controls.Add(Me.Label18)
        Me.frTPV.Controls.Add(Me.Label19)
        Me.frTPV.Controls.Add(Me.Label16)
        Me.frTPV.Controls.Add(Me.Label17)
        Me.frTPV.Controls.Add(Me.Label10)
        Me.frTPV.Controls.Add(Me.Label11)
        Me.frTPV.Controls.Add(Me.Label12)
        Me.frTPV.Controls.Add(Me.Label13)
        Me.frTPV.Controls.Add(Me.Label14)
        Me.frTPV.Controls.Add(Me.Label15)
        Me.frTPV.Controls.Add(Me.Label8)
        Me.frTPV.Controls.Add(Me.Label9)
        Me.frTPV.Controls.Add(Me.Panel5)
        Me.frTPV.Controls.Add(Me.Label6)
        Me.frTPV.Controls.Add(Me.Label7)
        Me.frTPV.Controls.Add(Me.Label2)
        Me.frTPV.Controls.Add(Me.Label4)
        Me.frTPV.Location = New System.Drawing.Point(49, 231)
        Me.frTPV.Name = "frTPV"
        Me.frTPV.Size = New System.Drawing.Size(1043, 370)
        Me.frTPV.TabIndex = 24
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Roboto", 13.0!)
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(689, 54)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 25)
        Me.Label3.TabIndex = 42
        Me.Label3.Text = "Teléfono"
        '
        'lblWhatsApp
        '
        Me.lblWhatsApp.AutoSize = True
        Me.lblWhatsApp.Font = New System.Drawing.Font("Roboto", 13.0!)
        Me.lblWhatsApp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblWhatsApp.Location = New System.Drawing.Point(780, 48)
        Me.lblWhatsApp.Name = "lblWhatsApp"
        Me.lblWhatsApp.Size = New System.Drawing.Size(234, 34)
        Me.lblWhatsApp.TabIndex = 41
        Me.lblWhatsApp.Text = "600 000 000  ...  WhatsApp"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox5.Location = New System.Drawing.Point(855, 87)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(148, 140)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 40
        Me.PictureBox5.TabStop = False
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.White
        Me.Panel9.Location = New System.Drawing.Point(783, 214)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(220, 39)
        Me.Panel9.TabIndex = 39
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.Location = New System.Drawing.Point(783, 168)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(220, 39)
        Me.Panel8.TabIndex = 38
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.Location = New System.Drawing.Point(513, 214)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(220, 39)
        Me.Panel7.TabIndex = 37
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Location = New System.Drawing.Point(513, 168)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(220, 39)
        Me.Panel6.TabIndex = 36
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Roboto", 16.2!)
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(531, 219)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(184, 31)
        Me.Label28.TabIndex = 35
        Me.Label28.Text = "Label28"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Roboto", 16.2!)
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(531, 173)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(184, 31)
        Me.Label29.TabIndex = 34
        Me.Label29.Text = "Label29"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Roboto", 16.2!)
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(801, 219)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(184, 31)
        Me.Label20.TabIndex = 33
        Me.Label20.Text = "Label20"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Roboto", 16.2!)
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(801, 173)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(184, 31)
        Me.Label21.TabIndex = 32
        Me.Label21.Text = "Label21"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Roboto", 16.2!)
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(801, 127)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(184, 31)
        Me.Label18.TabIndex = 31
        Me.Label18.Text = "Label18"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Roboto", 16.2!)
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(801, 81)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(184, 31)
        Me.Label19.TabIndex = 30
        Me.Label19.Text = "Label19"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Roboto", 16.2!)
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(531, 127)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(184, 31)
        Me.Label16.TabIndex = 29
        Me.Label16.Text = "Label16"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Roboto", 16.2!)
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(531, 81)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(184, 31)
        Me.Label17.TabIndex = 28
        Me.Label17.Text = "Label17"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Roboto", 16.2!)
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(264, 219)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(184, 31)
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "Label10"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Roboto", 16.2!)
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(264, 173)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(184, 31)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "Label11"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Roboto", 16.2!)
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(264, 127)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(184, 31)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "Label12"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Roboto", 16.2!)
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(264, 81)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(184, 31)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Label13"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Roboto", 16.2!)
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(12, 219)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(184, 31)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "Label14"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Roboto", 16.2!)
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(12, 173)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(184, 31)
        Me.Label15.TabIndex = 22
        Me.Label15.Text = "Label15"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Roboto", 16.2!)
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(12, 127)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(184, 31)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "Label8"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Roboto", 16.2!)
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(15, 81)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(184, 31)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Label9"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.Location = New System.Drawing.Point(15, 214)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(233, 39)
        Me.Panel5.TabIndex = 19
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Roboto", 16.2!)
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(258, 41)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(190, 31)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Nº máq en alquiler"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Roboto", 16.2!)
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(531, 41)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(184, 31)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Máquina 3"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Roboto", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(12, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(233, 31)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "POS"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Roboto", 14.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(8, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(447, 29)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "MAQUINAS Y PUNTOS DE VENTA CONTRATADOS"
        '
        'frPanelFechas
        '
        Me.frPanelFechas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.frPanelFechas.Controls.Add(Me.lblInfoMto)
        Me.frPanelFechas.Controls.Add(Me.lblFechaCad)
        Me.frPanelFechas.Controls.Add(Me.lblFechaInst)
        Me.frPanelFechas.Controls.Add(Me.lblInfoFecha2)
        Me.frPanelFechas.Controls.Add(Me.lblInfoFecha1)
        Me.frPanelFechas.Location = New System.Drawing.Point(49, 615)
        Me.frPanelFechas.Name = "frPanelFechas"
        Me.frPanelFechas.Size = New System.Drawing.Size(1043, 85)
        Me.frPanelFechas.TabIndex = 11
        '
        'lblInfoMto
        '
        Me.lblInfoMto.AutoSize = True
        Me.lblInfoMto.Font = New System.Drawing.Font("Roboto", 9.0!)
        Me.lblInfoMto.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblInfoMto.Location = New System.Drawing.Point(12, 35)
        Me.lblInfoMto.Name = "lblInfoMto"
        Me.lblInfoMto.Size = New System.Drawing.Size(320, 17)
        Me.lblInfoMto.TabIndex = 17
        Me.lblInfoMto.Text = "Fecha último mantenimiento (actualización software)"
        Me.lblInfoMto.Visible = False
        '
        'lblFechaCad
        '
        Me.lblFechaCad.AutoSize = True
        Me.lblFechaCad.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblFechaCad.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblFechaCad.Location = New System.Drawing.Point(532, 49)
        Me.lblFechaCad.Name = "lblFechaCad"
        Me.lblFechaCad.Size = New System.Drawing.Size(154, 22)
        Me.lblFechaCad.TabIndex = 16
        Me.lblFechaCad.Text = "01/01/2016       "
        '
        'lblFechaInst
        '
        Me.lblFechaInst.AutoSize = True
        Me.lblFechaInst.Font = New System.Drawing.Font("Roboto", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblFechaInst.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblFechaInst.Location = New System.Drawing.Point(200, 19)
        Me.lblFechaInst.Name = "lblFechaInst"
        Me.lblFechaInst.Size = New System.Drawing.Size(154, 22)
        Me.lblFechaInst.TabIndex = 15
        Me.lblFechaInst.Text = "01/01/2016       "
        '
        'lblInfoFecha2
        '
        Me.lblInfoFecha2.AutoSize = True
        Me.lblInfoFecha2.Font = New System.Drawing.Font("Roboto", 9.0!)
        Me.lblInfoFecha2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblInfoFecha2.Location = New System.Drawing.Point(345, 49)
        Me.lblInfoFecha2.Name = "lblInfoFecha2"
        Me.lblInfoFecha2.Size = New System.Drawing.Size(185, 17)
        Me.lblInfoFecha2.TabIndex = 14
        Me.lblInfoFecha2.Text = "Fecha de renovación: (anual)"
        '
        'lblInfoFecha1
        '
        Me.lblInfoFecha1.AutoSize = True
        Me.lblInfoFecha1.Font = New System.Drawing.Font("Roboto", 9.0!)
        Me.lblInfoFecha1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblInfoFecha1.Location = New System.Drawing.Point(12, 20)
        Me.lblInfoFecha1.Name = "lblInfoFecha1"
        Me.lblInfoFecha1.Size = New System.Drawing.Size(188, 17)
        Me.lblInfoFecha1.TabIndex = 13
        Me.lblInfoFecha1.Text = "Fecha de instalación del sistema:"
        '
        'lblTipoReg
        '
        Me.lblTipoReg.AutoSize = True
        Me.lblTipoReg.Font = New System.Drawing.Font("Roboto", 13.0!, System.Drawing.FontStyle.Bold)
        Me.lblTipoReg.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTipoReg.Location = New System.Drawing.Point(139, 137)
        Me.lblTipoReg.Name = "lblTipoReg"
        Me.lblTipoReg.Size = New System.Drawing.Size(44, 25)
        Me.lblTipoReg.TabIndex = 10
        Me.lblTipoReg.Text = "e.v."
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Roboto", 13.0!)
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(49, 137)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(96, 25)
        Me.Label22.TabIndex = 9
        Me.Label22.Text = "Registrado"
        '
        'frProyectoTPV
        '
        Me.frProyectoTPV.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.frProyectoTPV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.frProyectoTPV.Controls.Add(Me.lblProyecto)
        Me.frProyectoTPV.Controls.Add(Me.Label23)
        Me.frProyectoTPV.Controls.Add(Me.lblEmpresa)
        Me.frProyectoTPV.Controls.Add(Me.lblUltimaActualizacion)
        Me.frProyectoTPV.Controls.Add(Me.lblNomProg)
        Me.frProyectoTPV.Controls.Add(Me.lblVersion)
        Me.frProyectoTPV.Location = New System.Drawing.Point(48, 0)
        Me.frProyectoTPV.Name = "frProyectoTPV"
        Me.frProyectoTPV.Size = New System.Drawing.Size(797, 132)
        Me.frProyectoTPV.TabIndex = 8
        '
        'lblProyecto
        '
        Me.lblProyecto.AutoSize = True
        Me.lblProyecto.Font = New System.Drawing.Font("Roboto", 14.2!)
        Me.lblProyecto.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblProyecto.Location = New System.Drawing.Point(11, 8)
        Me.lblProyecto.Name = "lblProyecto"
        Me.lblProyecto.Size = New System.Drawing.Size(239, 30)
        Me.lblProyecto.TabIndex = 5
        Me.lblProyecto.Text = "PROYECTO  ..............."
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Roboto", 14.2!)
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(11, 45)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(285, 30)
        Me.Label23.TabIndex = 4
        Me.Label23.Text = "VERSION  ..............."
        '
        'lblEmpresa
        '
        Me.lblEmpresa.AutoSize = True
        Me.lblEmpresa.Font = New System.Drawing.Font("Roboto", 14.2!)
        Me.lblEmpresa.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblEmpresa.Location = New System.Drawing.Point(11, 81)
        Me.lblEmpresa.Name = "lblEmpresa"
        Me.lblEmpresa.Size = New System.Drawing.Size(319, 30)
        Me.lblEmpresa.TabIndex = 1
        Me.lblEmpresa.Text = "EMPRESA  ..............."
        '
        'lblUltimaActualizacion
        '
        Me.lblUltimaActualizacion.AutoSize = True
        Me.lblUltimaActualizacion.Font = New System.Drawing.Font("Roboto", 14.2!)
        Me.lblUltimaActualizacion.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblUltimaActualizacion.Location = New System.Drawing.Point(11, 118)
        Me.lblUltimaActualizacion.Name = "lblUltimaActualizacion"
        Me.lblUltimaActualizacion.Size = New System.Drawing.Size(571, 30)
        Me.lblUltimaActualizacion.TabIndex = 3
        Me.lblUltimaActualizacion.Text = "ÚLTIMA ACTUALIZACIÓN  ..............."
        '
        'lblNomProg
        '
        Me.lblNomProg.AutoSize = True
        Me.lblNomProg.Font = New System.Drawing.Font("Roboto", 15.0!)
        Me.lblNomProg.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblNomProg.Location = New System.Drawing.Point(387, 4)
        Me.lblNomProg.Name = "lblNomProg"
        Me.lblNomProg.Size = New System.Drawing.Size(307, 33)
        Me.lblNomProg.TabIndex = 6
        Me.lblNomProg.Text = "WELTATEC TPV-PC"
        '
        'lblVersion
        '
        Me.lblVersion.Font = New System.Drawing.Font("Roboto", 14.2!)
        Me.lblVersion.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblVersion.Location = New System.Drawing.Point(392, 45)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(386, 30)
        Me.lblVersion.TabIndex = 2
        Me.lblVersion.Text = "V0.01"
        '
        'frLogoTPV
        '
        Me.frLogoTPV.BackColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.frLogoTPV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.frLogoTPV.Controls.Add(Me.ImgQRTpv)
        Me.frLogoTPV.Controls.Add(Me.PictureBox3)
        Me.frLogoTPV.Controls.Add(Me.Label41)
        Me.frLogoTPV.Controls.Add(Me.PictureBox2)
        Me.frLogoTPV.Location = New System.Drawing.Point(845, 0)
        Me.frLogoTPV.Name = "frLogoTPV"
        Me.frLogoTPV.Size = New System.Drawing.Size(270, 132)
        Me.frLogoTPV.TabIndex = 7
        '
        'ImgQRTpv
        '
        Me.ImgQRTpv.BackColor = System.Drawing.Color.White
        Me.ImgQRTpv.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ImgQRTpv.Location = New System.Drawing.Point(47, 68)
        Me.ImgQRTpv.Name = "ImgQRTpv"
        Me.ImgQRTpv.Size = New System.Drawing.Size(60, 56)
        Me.ImgQRTpv.TabIndex = 4
        Me.ImgQRTpv.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox3.Location = New System.Drawing.Point(114, 8)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(68, 77)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 3
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Roboto", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label41.Location = New System.Drawing.Point(55, 81)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(212, 36)
        Me.Label41.TabIndex = 2
        Me.Label41.Text = "WELTATEC"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox2.Location = New System.Drawing.Point(135, 14)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(51, 54)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'frmPrincipal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1115, 700)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.MinimumSize = New System.Drawing.Size(1131, 738)
        Me.Name = "frmPrincipal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pantalla Principal"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.frLogoGrati.ResumeLayout(False)
        CType(Me.imgQRGrati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frTPV.ResumeLayout(False)
        Me.frTPV.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frPanelFechas.ResumeLayout(False)
        Me.frPanelFechas.PerformLayout()
        Me.frProyectoTPV.ResumeLayout(False)
        Me.frProyectoTPV.PerformLayout()
        Me.frLogoTPV.ResumeLayout(False)
        Me.frLogoTPV.PerformLayout()
        CType(Me.ImgQRTpv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

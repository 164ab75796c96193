Partial Class frmIRCortante2016
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIRCortante2016))
        Me.pbxVrTen = New System.Windows.Forms.PictureBox()
        Me.pbxCv2151 = New System.Windows.Forms.PictureBox()
        Me.pbx137 = New System.Windows.Forms.PictureBox()
        Me.pbxCv11 = New System.Windows.Forms.PictureBox()
        Me.txtCv11 = New System.Windows.Forms.TextBox()
        Me.txt137 = New System.Windows.Forms.TextBox()
        Me.txtCv151 = New System.Windows.Forms.TextBox()
        Me.lblcmVrTen = New System.Windows.Forms.Label()
        Me.txtVrTen = New System.Windows.Forms.TextBox()
        Me.lblcmVrPerfil = New System.Windows.Forms.Label()
        Me.txtVrPerfil = New System.Windows.Forms.TextBox()
        Me.pbxVrPerfil = New System.Windows.Forms.PictureBox()
        Me.pbxkv = New System.Windows.Forms.PictureBox()
        Me.pbxVnT115 = New System.Windows.Forms.PictureBox()
        Me.txtkv = New System.Windows.Forms.TextBox()
        Me.lblcmVnT = New System.Windows.Forms.Label()
        Me.txtVnT = New System.Windows.Forms.TextBox()
        Me.lblCv = New System.Windows.Forms.Label()
        Me.grbSeccionAtiesadores = New System.Windows.Forms.GroupBox()
        Me.lblh3P = New System.Windows.Forms.Label()
        Me.txth3P = New System.Windows.Forms.TextBox()
        Me.lblcmh3 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.lblAreaAlma23PL = New System.Windows.Forms.Label()
        Me.lblAreaAlma3PL = New System.Windows.Forms.Label()
        Me.lblAreaAlma13PL = New System.Windows.Forms.Label()
        Me.lblah3PL = New System.Windows.Forms.Label()
        Me.lblah13PL = New System.Windows.Forms.Label()
        Me.lblht3PL = New System.Windows.Forms.Label()
        Me.lblht13PL = New System.Windows.Forms.Label()
        Me.lblcmAtotal3PL = New System.Windows.Forms.Label()
        Me.lblAtotal3PL = New System.Windows.Forms.Label()
        Me.lblAg3PL = New System.Windows.Forms.Label()
        Me.lblNombre = New System.Windows.Forms.Label()
        Me.lbla = New System.Windows.Forms.Label()
        Me.txta = New System.Windows.Forms.TextBox()
        Me.lblcma = New System.Windows.Forms.Label()
        Me.lblPerfilIR = New System.Windows.Forms.Label()
        Me.btnAdelante = New System.Windows.Forms.Button()
        Me.pbxEjemploIR = New System.Windows.Forms.PictureBox()
        Me.pbxEjemplo3PL = New System.Windows.Forms.PictureBox()
        Me.pbxTextoCampoTension = New System.Windows.Forms.PictureBox()
        Me.pbx224 = New System.Windows.Forms.PictureBox()
        Me.txt224 = New System.Windows.Forms.TextBox()
        Me.pbx11 = New System.Windows.Forms.PictureBox()
        Me.txt11 = New System.Windows.Forms.TextBox()
        Me.lblAtiesadores = New System.Windows.Forms.Label()
        Me.pbxSeccionIR = New System.Windows.Forms.PictureBox()
        Me.pbxTextoAlmasAtiesadas = New System.Windows.Forms.PictureBox()
        Me.pbxTexto2 = New System.Windows.Forms.PictureBox()
        Me.lblcmVnPerfil = New System.Windows.Forms.Label()
        Me.txtVnPerfil = New System.Windows.Forms.TextBox()
        Me.pbxVnPerfil = New System.Windows.Forms.PictureBox()
        Me.lblcmFy = New System.Windows.Forms.Label()
        Me.txtFy = New System.Windows.Forms.TextBox()
        Me.lblFy = New System.Windows.Forms.Label()
        Me.pbxhtMenorMayor = New System.Windows.Forms.PictureBox()
        Me.pbxhta224 = New System.Windows.Forms.PictureBox()
        Me.lblCondicionesTension = New System.Windows.Forms.Label()
        Me.pbxhtMayor = New System.Windows.Forms.PictureBox()
        Me.pbxAhMenor = New System.Windows.Forms.PictureBox()
        Me.lblSi = New System.Windows.Forms.Label()
        Me.lblcmVnSin = New System.Windows.Forms.Label()
        Me.txtVnSin = New System.Windows.Forms.TextBox()
        Me.lblSiDoble = New System.Windows.Forms.Label()
        Me.lblSi137 = New System.Windows.Forms.Label()
        Me.pbx224Mayor = New System.Windows.Forms.PictureBox()
        Me.pbxVr09 = New System.Windows.Forms.PictureBox()
        Me.pbxTexto1a = New System.Windows.Forms.PictureBox()
        Me.lblkv5 = New System.Windows.Forms.Label()
        Me.lblha = New System.Windows.Forms.Label()
        Me.lblaentreh = New System.Windows.Forms.Label()
        Me.txtha = New System.Windows.Forms.TextBox()
        Me.txtaentreh = New System.Windows.Forms.TextBox()
        Me.txtaa = New System.Windows.Forms.TextBox()
        Me.lblaa = New System.Windows.Forms.Label()
        Me.pbxah3 = New System.Windows.Forms.PictureBox()
        Me.txthb6 = New System.Windows.Forms.TextBox()
        Me.pbxhb6 = New System.Windows.Forms.PictureBox()
        Me.txtAabt = New System.Windows.Forms.TextBox()
        Me.pbxAabt = New System.Windows.Forms.PictureBox()
        Me.pbxah3mayor = New System.Windows.Forms.PictureBox()
        Me.pbxah3menor = New System.Windows.Forms.PictureBox()
        Me.pbxhbmayor = New System.Windows.Forms.PictureBox()
        Me.pbxhbmenor = New System.Windows.Forms.PictureBox()
        Me.pbxabtmayor = New System.Windows.Forms.PictureBox()
        Me.pbxabtmenor = New System.Windows.Forms.PictureBox()
        Me.pbxSeccion3PL = New System.Windows.Forms.PictureBox()
        Me.grbSeccionIR = New System.Windows.Forms.GroupBox()
        Me.grbMedidas = New System.Windows.Forms.GroupBox()
        Me.txthIR = New System.Windows.Forms.TextBox()
        Me.lblh2 = New System.Windows.Forms.Label()
        Me.lblhIR = New System.Windows.Forms.Label()
        Me.txtta = New System.Windows.Forms.TextBox()
        Me.txtd = New System.Windows.Forms.TextBox()
        Me.txttp = New System.Windows.Forms.TextBox()
        Me.txtb = New System.Windows.Forms.TextBox()
        Me.lbltp2 = New System.Windows.Forms.Label()
        Me.lblta2 = New System.Windows.Forms.Label()
        Me.lblb1 = New System.Windows.Forms.Label()
        Me.lblb2 = New System.Windows.Forms.Label()
        Me.lbld2 = New System.Windows.Forms.Label()
        Me.lblta1 = New System.Windows.Forms.Label()
        Me.lbltp1 = New System.Windows.Forms.Label()
        Me.lbld1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblcmAaIR = New System.Windows.Forms.Label()
        Me.lblAreaAlmaIR = New System.Windows.Forms.Label()
        Me.lblAaIR = New System.Windows.Forms.Label()
        Me.lblhtaIR = New System.Windows.Forms.Label()
        Me.lblhaIR1 = New System.Windows.Forms.Label()
        Me.lblcmAgIR = New System.Windows.Forms.Label()
        Me.lblAreaIR = New System.Windows.Forms.Label()
        Me.lblAgIR = New System.Windows.Forms.Label()
        Me.lblNombreIR = New System.Windows.Forms.Label()
        Me.pbxTexto1 = New System.Windows.Forms.PictureBox()
        Me.pbxTextoSinAtiesadores = New System.Windows.Forms.PictureBox()
        Me.lblcmVnSinInt = New System.Windows.Forms.Label()
        Me.txtVnSinInt = New System.Windows.Forms.TextBox()
        Me.lblcmVrTenInt = New System.Windows.Forms.Label()
        Me.lblcmVnPerfilInt = New System.Windows.Forms.Label()
        Me.txtVnPerfilInt = New System.Windows.Forms.TextBox()
        Me.txtVrTenInt = New System.Windows.Forms.TextBox()
        Me.lblcmVrPerfilInt = New System.Windows.Forms.Label()
        Me.txtVrPerfilInt = New System.Windows.Forms.TextBox()
        Me.lblcmVnTInt = New System.Windows.Forms.Label()
        Me.txtVnTInt = New System.Windows.Forms.TextBox()
        Me.txtFyInt = New System.Windows.Forms.TextBox()
        Me.lblcmFyInt = New System.Windows.Forms.Label()
        Me.pbx10Vn = New System.Windows.Forms.PictureBox()
        Me.pbxMenor246 = New System.Windows.Forms.PictureBox()
        Me.pbxMayor246 = New System.Windows.Forms.PictureBox()
        Me.lblLetreroConAtiesadores = New System.Windows.Forms.Label()
        Me.txth = New System.Windows.Forms.TextBox()
        Me.lblh = New System.Windows.Forms.Label()
        Me.lblSeparacion = New System.Windows.Forms.Label()
        Me.lblPeralteAlma = New System.Windows.Forms.Label()
        Me.lblResistenciaCon = New System.Windows.Forms.Label()
        Me.lblAcero = New System.Windows.Forms.Label()
        Me.pbxta11menor = New System.Windows.Forms.PictureBox()
        Me.pbxhta11Mayor = New System.Windows.Forms.PictureBox()
        Me.pbxVr10 = New System.Windows.Forms.PictureBox()
        Me.txtCv211 = New System.Windows.Forms.TextBox()
        Me.pbxCv211 = New System.Windows.Forms.PictureBox()
        Me.lblcmVn115ahInt = New System.Windows.Forms.Label()
        Me.txtVn115ahInt = New System.Windows.Forms.TextBox()
        Me.lblcmVn115ah = New System.Windows.Forms.Label()
        Me.txtVn115ah = New System.Windows.Forms.TextBox()
        Me.pbxVn115ah = New System.Windows.Forms.PictureBox()
        Me.lblSi11Ten = New System.Windows.Forms.Label()
        Me.pbxhtamenor11 = New System.Windows.Forms.PictureBox()
        Me.txtAabtpMenor = New System.Windows.Forms.PictureBox()
        Me.pbxAabtMayor = New System.Windows.Forms.PictureBox()
        Me.lblcmVnConInt = New System.Windows.Forms.Label()
        Me.txtVnConInt = New System.Windows.Forms.TextBox()
        Me.lblcmVnCon = New System.Windows.Forms.Label()
        Me.txtVnCon = New System.Windows.Forms.TextBox()
        Me.pbxVnCon = New System.Windows.Forms.PictureBox()
        Me.lblLetreroRelacionMenores = New System.Windows.Forms.Label()
        Me.lblLetreroRelacionMayores = New System.Windows.Forms.Label()
        Me.lblVrTen = New System.Windows.Forms.Label()
        Me.txtVrConInt = New System.Windows.Forms.TextBox()
        Me.lblcmVrConInt = New System.Windows.Forms.Label()
        Me.lblcmVrCon = New System.Windows.Forms.Label()
        Me.txtVrCon = New System.Windows.Forms.TextBox()
        Me.pbxVrCon = New System.Windows.Forms.PictureBox()
        Me.lblLetreroah3Tension = New System.Windows.Forms.Label()
        Me.pbxVnSin = New System.Windows.Forms.PictureBox()
        Me.grbDimensiones = New System.Windows.Forms.GroupBox()
        Me.txth3PL = New System.Windows.Forms.TextBox()
        Me.lblcmh3PL = New System.Windows.Forms.Label()
        Me.lblh3PL = New System.Windows.Forms.Label()
        Me.txtta3PL = New System.Windows.Forms.TextBox()
        Me.txtd3PL = New System.Windows.Forms.TextBox()
        Me.txttp3PL = New System.Windows.Forms.TextBox()
        Me.txtb3PL = New System.Windows.Forms.TextBox()
        Me.lblcmtp3PL = New System.Windows.Forms.Label()
        Me.lblcmta3PL = New System.Windows.Forms.Label()
        Me.lblb3PL = New System.Windows.Forms.Label()
        Me.lblcmbp = New System.Windows.Forms.Label()
        Me.lblcmd3PL = New System.Windows.Forms.Label()
        Me.lblta3PL = New System.Windows.Forms.Label()
        Me.lbltp3PL = New System.Windows.Forms.Label()
        Me.lbld3PL = New System.Windows.Forms.Label()
        Me.lblLetreroMayor11 = New System.Windows.Forms.Label()
        Me.lblLetrero11 = New System.Windows.Forms.Label()
        Me.pbxAabtmenor = New System.Windows.Forms.PictureBox()
        Me.pbx3PL = New System.Windows.Forms.PictureBox()
        CType(Me.pbxVrTen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxCv2151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxCv11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxVrPerfil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxkv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxVnT115, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbSeccionAtiesadores.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxEjemploIR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxEjemplo3PL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoCampoTension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx224, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxSeccionIR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoAlmasAtiesadas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxVnPerfil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxhtMenorMayor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxhta224, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxhtMayor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxAhMenor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx224Mayor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxVr09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto1a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxah3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxhb6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxAabt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxah3mayor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxah3menor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxhbmayor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxhbmenor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxabtmayor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxabtmenor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxSeccion3PL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbSeccionIR.SuspendLayout()
        Me.grbMedidas.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoSinAtiesadores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx10Vn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMenor246, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMayor246, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxta11menor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxhta11Mayor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxVr10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxCv211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxVn115ah, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxhtamenor11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAabtpMenor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxAabtMayor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxVnCon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxVrCon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxVnSin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbDimensiones.SuspendLayout()
        CType(Me.pbxAabtmenor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx3PL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pbxVrTen
        '
        Me.pbxVrTen.BackColor = System.Drawing.Color.White
        Me.pbxVrTen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxVrTen.Image = CType(resources.GetObject("pbxVrTen.Image"), System.Drawing.Image)
        Me.pbxVrTen.Location = New System.Drawing.Point(349, 605)
        Me.pbxVrTen.Name = "pbxVrTen"
        Me.pbxVrTen.Size = New System.Drawing.Size(73, 29)
        Me.pbxVrTen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxVrTen.TabIndex = 5
        Me.pbxVrTen.TabStop = False
        Me.pbxVrTen.Visible = False
        '
        'pbxCv2151
        '
        Me.pbxCv2151.BackColor = System.Drawing.Color.White
        Me.pbxCv2151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxCv2151.Image = CType(resources.GetObject("pbxCv2151.Image"), System.Drawing.Image)
        Me.pbxCv2151.Location = New System.Drawing.Point(560, 414)
        Me.pbxCv2151.Name = "pbxCv2151"
        Me.pbxCv2151.Size = New System.Drawing.Size(100, 78)
        Me.pbxCv2151.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxCv2151.TabIndex = 7
        Me.pbxCv2151.TabStop = False
        Me.pbxCv2151.Visible = False
        '
        'pbx137
        '
        Me.pbx137.BackColor = System.Drawing.Color.White
        Me.pbx137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbx137.Image = CType(resources.GetObject("pbx137.Image"), System.Drawing.Image)
        Me.pbx137.Location = New System.Drawing.Point(532, 336)
        Me.pbx137.Name = "pbx137"
        Me.pbx137.Size = New System.Drawing.Size(76, 56)
        Me.pbx137.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbx137.TabIndex = 8
        Me.pbx137.TabStop = False
        Me.pbx137.Visible = False
        '
        'pbxCv11
        '
        Me.pbxCv11.BackColor = System.Drawing.Color.White
        Me.pbxCv11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxCv11.Image = CType(resources.GetObject("pbxCv11.Image"), System.Drawing.Image)
        Me.pbxCv11.Location = New System.Drawing.Point(698, 151)
        Me.pbxCv11.Name = "pbxCv11"
        Me.pbxCv11.Size = New System.Drawing.Size(125, 57)
        Me.pbxCv11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxCv11.TabIndex = 9
        Me.pbxCv11.TabStop = False
        Me.pbxCv11.Visible = False
        '
        'txtCv11
        '
        Me.txtCv11.BackColor = System.Drawing.Color.White
        Me.txtCv11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCv11.Location = New System.Drawing.Point(825, 168)
        Me.txtCv11.Name = "txtCv11"
        Me.txtCv11.ReadOnly = True
        Me.txtCv11.Size = New System.Drawing.Size(38, 22)
        Me.txtCv11.TabIndex = 18
        Me.txtCv11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCv11.Visible = False
        '
        'txt137
        '
        Me.txt137.BackColor = System.Drawing.Color.White
        Me.txt137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt137.Location = New System.Drawing.Point(611, 351)
        Me.txt137.Name = "txt137"
        Me.txt137.ReadOnly = True
        Me.txt137.Size = New System.Drawing.Size(48, 22)
        Me.txt137.TabIndex = 26
        Me.txt137.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt137.Visible = False
        '
        'txtCv151
        '
        Me.txtCv151.BackColor = System.Drawing.Color.White
        Me.txtCv151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCv151.Location = New System.Drawing.Point(661, 438)
        Me.txtCv151.Name = "txtCv151"
        Me.txtCv151.ReadOnly = True
        Me.txtCv151.Size = New System.Drawing.Size(38, 22)
        Me.txtCv151.TabIndex = 29
        Me.txtCv151.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCv151.Visible = False
        '
        'lblcmVrTen
        '
        Me.lblcmVrTen.BackColor = System.Drawing.Color.White
        Me.lblcmVrTen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmVrTen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmVrTen.Location = New System.Drawing.Point(492, 597)
        Me.lblcmVrTen.Name = "lblcmVrTen"
        Me.lblcmVrTen.Size = New System.Drawing.Size(35, 21)
        Me.lblcmVrTen.TabIndex = 33
        Me.lblcmVrTen.Text = "Ton"
        Me.lblcmVrTen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmVrTen.Visible = False
        '
        'txtVrTen
        '
        Me.txtVrTen.BackColor = System.Drawing.Color.White
        Me.txtVrTen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVrTen.Location = New System.Drawing.Point(423, 597)
        Me.txtVrTen.Name = "txtVrTen"
        Me.txtVrTen.ReadOnly = True
        Me.txtVrTen.Size = New System.Drawing.Size(68, 22)
        Me.txtVrTen.TabIndex = 32
        Me.txtVrTen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtVrTen.Visible = False
        '
        'lblcmVrPerfil
        '
        Me.lblcmVrPerfil.BackColor = System.Drawing.Color.White
        Me.lblcmVrPerfil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmVrPerfil.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmVrPerfil.Location = New System.Drawing.Point(1036, 15)
        Me.lblcmVrPerfil.Name = "lblcmVrPerfil"
        Me.lblcmVrPerfil.Size = New System.Drawing.Size(35, 21)
        Me.lblcmVrPerfil.TabIndex = 51
        Me.lblcmVrPerfil.Text = "Ton"
        Me.lblcmVrPerfil.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmVrPerfil.Visible = False
        '
        'txtVrPerfil
        '
        Me.txtVrPerfil.BackColor = System.Drawing.Color.White
        Me.txtVrPerfil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVrPerfil.Location = New System.Drawing.Point(966, 15)
        Me.txtVrPerfil.Name = "txtVrPerfil"
        Me.txtVrPerfil.ReadOnly = True
        Me.txtVrPerfil.Size = New System.Drawing.Size(68, 22)
        Me.txtVrPerfil.TabIndex = 50
        Me.txtVrPerfil.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtVrPerfil.Visible = False
        '
        'pbxVrPerfil
        '
        Me.pbxVrPerfil.BackColor = System.Drawing.Color.White
        Me.pbxVrPerfil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxVrPerfil.Image = CType(resources.GetObject("pbxVrPerfil.Image"), System.Drawing.Image)
        Me.pbxVrPerfil.Location = New System.Drawing.Point(889, 24)
        Me.pbxVrPerfil.Name = "pbxVrPerfil"
        Me.pbxVrPerfil.Size = New System.Drawing.Size(73, 29)
        Me.pbxVrPerfil.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxVrPerfil.TabIndex = 48
        Me.pbxVrPerfil.TabStop = False
        Me.pbxVrPerfil.Visible = False
        '
        'pbxkv
        '
        Me.pbxkv.BackColor = System.Drawing.Color.White
        Me.pbxkv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxkv.Image = CType(resources.GetObject("pbxkv.Image"), System.Drawing.Image)
        Me.pbxkv.Location = New System.Drawing.Point(533, 152)
        Me.pbxkv.Name = "pbxkv"
        Me.pbxkv.Size = New System.Drawing.Size(114, 50)
        Me.pbxkv.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxkv.TabIndex = 65
        Me.pbxkv.TabStop = False
        Me.pbxkv.Visible = False
        '
        'pbxVnT115
        '
        Me.pbxVnT115.BackColor = System.Drawing.Color.White
        Me.pbxVnT115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxVnT115.Image = CType(resources.GetObject("pbxVnT115.Image"), System.Drawing.Image)
        Me.pbxVnT115.Location = New System.Drawing.Point(141, 507)
        Me.pbxVnT115.Name = "pbxVnT115"
        Me.pbxVnT115.Size = New System.Drawing.Size(248, 64)
        Me.pbxVnT115.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxVnT115.TabIndex = 66
        Me.pbxVnT115.TabStop = False
        Me.pbxVnT115.Visible = False
        '
        'txtkv
        '
        Me.txtkv.BackColor = System.Drawing.Color.White
        Me.txtkv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtkv.Location = New System.Drawing.Point(649, 165)
        Me.txtkv.Name = "txtkv"
        Me.txtkv.ReadOnly = True
        Me.txtkv.Size = New System.Drawing.Size(37, 22)
        Me.txtkv.TabIndex = 72
        Me.txtkv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtkv.Visible = False
        '
        'lblcmVnT
        '
        Me.lblcmVnT.BackColor = System.Drawing.Color.White
        Me.lblcmVnT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmVnT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmVnT.Location = New System.Drawing.Point(454, 517)
        Me.lblcmVnT.Name = "lblcmVnT"
        Me.lblcmVnT.Size = New System.Drawing.Size(35, 21)
        Me.lblcmVnT.TabIndex = 75
        Me.lblcmVnT.Text = "Ton"
        Me.lblcmVnT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmVnT.Visible = False
        '
        'txtVnT
        '
        Me.txtVnT.BackColor = System.Drawing.Color.White
        Me.txtVnT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVnT.Location = New System.Drawing.Point(393, 517)
        Me.txtVnT.Name = "txtVnT"
        Me.txtVnT.ReadOnly = True
        Me.txtVnT.Size = New System.Drawing.Size(60, 22)
        Me.txtVnT.TabIndex = 74
        Me.txtVnT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtVnT.Visible = False
        '
        'lblCv
        '
        Me.lblCv.BackColor = System.Drawing.Color.White
        Me.lblCv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCv.Image = CType(resources.GetObject("lblCv.Image"), System.Drawing.Image)
        Me.lblCv.Location = New System.Drawing.Point(605, 24)
        Me.lblCv.Name = "lblCv"
        Me.lblCv.Size = New System.Drawing.Size(49, 29)
        Me.lblCv.TabIndex = 58
        Me.lblCv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCv.Visible = False
        '
        'grbSeccionAtiesadores
        '
        Me.grbSeccionAtiesadores.BackColor = System.Drawing.Color.Black
        Me.grbSeccionAtiesadores.Controls.Add(Me.pbx3PL)
        Me.grbSeccionAtiesadores.Controls.Add(Me.grbDimensiones)
        Me.grbSeccionAtiesadores.Controls.Add(Me.lblh3P)
        Me.grbSeccionAtiesadores.Controls.Add(Me.txth3P)
        Me.grbSeccionAtiesadores.Controls.Add(Me.lblcmh3)
        Me.grbSeccionAtiesadores.Controls.Add(Me.PictureBox10)
        Me.grbSeccionAtiesadores.Controls.Add(Me.lblAreaAlma23PL)
        Me.grbSeccionAtiesadores.Controls.Add(Me.lblAreaAlma3PL)
        Me.grbSeccionAtiesadores.Controls.Add(Me.lblAreaAlma13PL)
        Me.grbSeccionAtiesadores.Controls.Add(Me.lblah3PL)
        Me.grbSeccionAtiesadores.Controls.Add(Me.lblah13PL)
        Me.grbSeccionAtiesadores.Controls.Add(Me.lblht3PL)
        Me.grbSeccionAtiesadores.Controls.Add(Me.lblht13PL)
        Me.grbSeccionAtiesadores.Controls.Add(Me.lblcmAtotal3PL)
        Me.grbSeccionAtiesadores.Controls.Add(Me.lblAtotal3PL)
        Me.grbSeccionAtiesadores.Controls.Add(Me.lblAg3PL)
        Me.grbSeccionAtiesadores.Controls.Add(Me.lblNombre)
        Me.grbSeccionAtiesadores.Controls.Add(Me.lbla)
        Me.grbSeccionAtiesadores.Controls.Add(Me.txta)
        Me.grbSeccionAtiesadores.Controls.Add(Me.lblcma)
        Me.grbSeccionAtiesadores.ForeColor = System.Drawing.Color.White
        Me.grbSeccionAtiesadores.Location = New System.Drawing.Point(7, 141)
        Me.grbSeccionAtiesadores.Margin = New System.Windows.Forms.Padding(4)
        Me.grbSeccionAtiesadores.Name = "grbSeccionAtiesadores"
        Me.grbSeccionAtiesadores.Padding = New System.Windows.Forms.Padding(4)
        Me.grbSeccionAtiesadores.Size = New System.Drawing.Size(392, 347)
        Me.grbSeccionAtiesadores.TabIndex = 78
        Me.grbSeccionAtiesadores.TabStop = False
        Me.grbSeccionAtiesadores.Text = " Propiedades atiesadores"
        Me.grbSeccionAtiesadores.Visible = False
        '
        'lblh3P
        '
        Me.lblh3P.BackColor = System.Drawing.Color.White
        Me.lblh3P.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblh3P.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblh3P.ForeColor = System.Drawing.Color.Black
        Me.lblh3P.Location = New System.Drawing.Point(15, 114)
        Me.lblh3P.Name = "lblh3P"
        Me.lblh3P.Size = New System.Drawing.Size(72, 22)
        Me.lblh3P.TabIndex = 120
        Me.lblh3P.Text = "h ="
        Me.lblh3P.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txth3P
        '
        Me.txth3P.BackColor = System.Drawing.Color.White
        Me.txth3P.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txth3P.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txth3P.ForeColor = System.Drawing.Color.Black
        Me.txth3P.Location = New System.Drawing.Point(86, 114)
        Me.txth3P.Name = "txth3P"
        Me.txth3P.ReadOnly = True
        Me.txth3P.Size = New System.Drawing.Size(65, 22)
        Me.txth3P.TabIndex = 121
        Me.txth3P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcmh3
        '
        Me.lblcmh3.BackColor = System.Drawing.Color.White
        Me.lblcmh3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmh3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmh3.ForeColor = System.Drawing.Color.Black
        Me.lblcmh3.Location = New System.Drawing.Point(150, 114)
        Me.lblcmh3.Name = "lblcmh3"
        Me.lblcmh3.Size = New System.Drawing.Size(41, 22)
        Me.lblcmh3.TabIndex = 122
        Me.lblcmh3.Text = "cm"
        Me.lblcmh3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox10
        '
        Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(197, 198)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(179, 130)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox10.TabIndex = 100
        Me.PictureBox10.TabStop = False
        '
        'lblAreaAlma23PL
        '
        Me.lblAreaAlma23PL.BackColor = System.Drawing.Color.White
        Me.lblAreaAlma23PL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAreaAlma23PL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAreaAlma23PL.ForeColor = System.Drawing.Color.Black
        Me.lblAreaAlma23PL.Location = New System.Drawing.Point(150, 70)
        Me.lblAreaAlma23PL.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAreaAlma23PL.Name = "lblAreaAlma23PL"
        Me.lblAreaAlma23PL.Size = New System.Drawing.Size(41, 24)
        Me.lblAreaAlma23PL.TabIndex = 99
        Me.lblAreaAlma23PL.Text = "cm2"
        Me.lblAreaAlma23PL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAreaAlma3PL
        '
        Me.lblAreaAlma3PL.BackColor = System.Drawing.Color.White
        Me.lblAreaAlma3PL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAreaAlma3PL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAreaAlma3PL.ForeColor = System.Drawing.Color.Black
        Me.lblAreaAlma3PL.Location = New System.Drawing.Point(86, 70)
        Me.lblAreaAlma3PL.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAreaAlma3PL.Name = "lblAreaAlma3PL"
        Me.lblAreaAlma3PL.Size = New System.Drawing.Size(65, 24)
        Me.lblAreaAlma3PL.TabIndex = 98
        Me.lblAreaAlma3PL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAreaAlma13PL
        '
        Me.lblAreaAlma13PL.BackColor = System.Drawing.Color.White
        Me.lblAreaAlma13PL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAreaAlma13PL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAreaAlma13PL.ForeColor = System.Drawing.Color.Black
        Me.lblAreaAlma13PL.Location = New System.Drawing.Point(15, 70)
        Me.lblAreaAlma13PL.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAreaAlma13PL.Name = "lblAreaAlma13PL"
        Me.lblAreaAlma13PL.Size = New System.Drawing.Size(72, 24)
        Me.lblAreaAlma13PL.TabIndex = 97
        Me.lblAreaAlma13PL.Text = "Area alma"
        Me.lblAreaAlma13PL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblah3PL
        '
        Me.lblah3PL.BackColor = System.Drawing.Color.White
        Me.lblah3PL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblah3PL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblah3PL.ForeColor = System.Drawing.Color.Black
        Me.lblah3PL.Location = New System.Drawing.Point(86, 135)
        Me.lblah3PL.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblah3PL.Name = "lblah3PL"
        Me.lblah3PL.Size = New System.Drawing.Size(105, 24)
        Me.lblah3PL.TabIndex = 96
        Me.lblah3PL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblah13PL
        '
        Me.lblah13PL.BackColor = System.Drawing.Color.White
        Me.lblah13PL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblah13PL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblah13PL.ForeColor = System.Drawing.Color.Black
        Me.lblah13PL.Location = New System.Drawing.Point(15, 135)
        Me.lblah13PL.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblah13PL.Name = "lblah13PL"
        Me.lblah13PL.Size = New System.Drawing.Size(72, 24)
        Me.lblah13PL.TabIndex = 95
        Me.lblah13PL.Text = "a / h"
        Me.lblah13PL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblht3PL
        '
        Me.lblht3PL.BackColor = System.Drawing.Color.White
        Me.lblht3PL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblht3PL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblht3PL.ForeColor = System.Drawing.Color.Black
        Me.lblht3PL.Location = New System.Drawing.Point(86, 158)
        Me.lblht3PL.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblht3PL.Name = "lblht3PL"
        Me.lblht3PL.Size = New System.Drawing.Size(105, 24)
        Me.lblht3PL.TabIndex = 94
        Me.lblht3PL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblht13PL
        '
        Me.lblht13PL.BackColor = System.Drawing.Color.White
        Me.lblht13PL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblht13PL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblht13PL.ForeColor = System.Drawing.Color.Black
        Me.lblht13PL.Location = New System.Drawing.Point(15, 158)
        Me.lblht13PL.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblht13PL.Name = "lblht13PL"
        Me.lblht13PL.Size = New System.Drawing.Size(72, 24)
        Me.lblht13PL.TabIndex = 93
        Me.lblht13PL.Text = "h / ta"
        Me.lblht13PL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblcmAtotal3PL
        '
        Me.lblcmAtotal3PL.BackColor = System.Drawing.Color.White
        Me.lblcmAtotal3PL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmAtotal3PL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmAtotal3PL.ForeColor = System.Drawing.Color.Black
        Me.lblcmAtotal3PL.Location = New System.Drawing.Point(150, 47)
        Me.lblcmAtotal3PL.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmAtotal3PL.Name = "lblcmAtotal3PL"
        Me.lblcmAtotal3PL.Size = New System.Drawing.Size(41, 24)
        Me.lblcmAtotal3PL.TabIndex = 92
        Me.lblcmAtotal3PL.Text = "cm2"
        Me.lblcmAtotal3PL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAtotal3PL
        '
        Me.lblAtotal3PL.BackColor = System.Drawing.Color.White
        Me.lblAtotal3PL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAtotal3PL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAtotal3PL.ForeColor = System.Drawing.Color.Black
        Me.lblAtotal3PL.Location = New System.Drawing.Point(86, 47)
        Me.lblAtotal3PL.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAtotal3PL.Name = "lblAtotal3PL"
        Me.lblAtotal3PL.Size = New System.Drawing.Size(65, 24)
        Me.lblAtotal3PL.TabIndex = 91
        Me.lblAtotal3PL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAg3PL
        '
        Me.lblAg3PL.BackColor = System.Drawing.Color.White
        Me.lblAg3PL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAg3PL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAg3PL.ForeColor = System.Drawing.Color.Black
        Me.lblAg3PL.Location = New System.Drawing.Point(15, 47)
        Me.lblAg3PL.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAg3PL.Name = "lblAg3PL"
        Me.lblAg3PL.Size = New System.Drawing.Size(72, 24)
        Me.lblAg3PL.TabIndex = 90
        Me.lblAg3PL.Text = "Area total"
        Me.lblAg3PL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNombre
        '
        Me.lblNombre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblNombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNombre.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNombre.ForeColor = System.Drawing.Color.Black
        Me.lblNombre.Location = New System.Drawing.Point(15, 23)
        Me.lblNombre.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Size = New System.Drawing.Size(176, 24)
        Me.lblNombre.TabIndex = 89
        Me.lblNombre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbla
        '
        Me.lbla.BackColor = System.Drawing.Color.White
        Me.lbla.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbla.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbla.ForeColor = System.Drawing.Color.Black
        Me.lbla.Location = New System.Drawing.Point(15, 93)
        Me.lbla.Name = "lbla"
        Me.lbla.Size = New System.Drawing.Size(72, 22)
        Me.lbla.TabIndex = 117
        Me.lbla.Text = "a ="
        Me.lbla.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txta
        '
        Me.txta.BackColor = System.Drawing.Color.White
        Me.txta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txta.ForeColor = System.Drawing.Color.Black
        Me.txta.Location = New System.Drawing.Point(86, 93)
        Me.txta.Name = "txta"
        Me.txta.ReadOnly = True
        Me.txta.Size = New System.Drawing.Size(65, 22)
        Me.txta.TabIndex = 118
        Me.txta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcma
        '
        Me.lblcma.BackColor = System.Drawing.Color.White
        Me.lblcma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcma.ForeColor = System.Drawing.Color.Black
        Me.lblcma.Location = New System.Drawing.Point(150, 93)
        Me.lblcma.Name = "lblcma"
        Me.lblcma.Size = New System.Drawing.Size(41, 22)
        Me.lblcma.TabIndex = 119
        Me.lblcma.Text = "cm"
        Me.lblcma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPerfilIR
        '
        Me.lblPerfilIR.BackColor = System.Drawing.Color.Green
        Me.lblPerfilIR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPerfilIR.ForeColor = System.Drawing.Color.White
        Me.lblPerfilIR.Location = New System.Drawing.Point(227, 14)
        Me.lblPerfilIR.Name = "lblPerfilIR"
        Me.lblPerfilIR.Size = New System.Drawing.Size(95, 43)
        Me.lblPerfilIR.TabIndex = 79
        Me.lblPerfilIR.Text = "Perfil Laminado IR"
        Me.lblPerfilIR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPerfilIR.Visible = False
        '
        'btnAdelante
        '
        Me.btnAdelante.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAdelante.ForeColor = System.Drawing.Color.White
        Me.btnAdelante.Location = New System.Drawing.Point(954, 606)
        Me.btnAdelante.Name = "btnAdelante"
        Me.btnAdelante.Size = New System.Drawing.Size(83, 43)
        Me.btnAdelante.TabIndex = 81
        Me.btnAdelante.Text = "Adelante"
        Me.btnAdelante.UseVisualStyleBackColor = False
        Me.btnAdelante.Visible = False
        '
        'pbxEjemploIR
        '
        Me.pbxEjemploIR.Image = CType(resources.GetObject("pbxEjemploIR.Image"), System.Drawing.Image)
        Me.pbxEjemploIR.Location = New System.Drawing.Point(23, 628)
        Me.pbxEjemploIR.Name = "pbxEjemploIR"
        Me.pbxEjemploIR.Size = New System.Drawing.Size(10, 10)
        Me.pbxEjemploIR.TabIndex = 88
        Me.pbxEjemploIR.TabStop = False
        Me.pbxEjemploIR.Visible = False
        '
        'pbxEjemplo3PL
        '
        Me.pbxEjemplo3PL.Image = CType(resources.GetObject("pbxEjemplo3PL.Image"), System.Drawing.Image)
        Me.pbxEjemplo3PL.Location = New System.Drawing.Point(1056, 525)
        Me.pbxEjemplo3PL.Name = "pbxEjemplo3PL"
        Me.pbxEjemplo3PL.Size = New System.Drawing.Size(10, 10)
        Me.pbxEjemplo3PL.TabIndex = 89
        Me.pbxEjemplo3PL.TabStop = False
        Me.pbxEjemplo3PL.Visible = False
        '
        'pbxTextoCampoTension
        '
        Me.pbxTextoCampoTension.Image = CType(resources.GetObject("pbxTextoCampoTension.Image"), System.Drawing.Image)
        Me.pbxTextoCampoTension.Location = New System.Drawing.Point(7, 616)
        Me.pbxTextoCampoTension.Name = "pbxTextoCampoTension"
        Me.pbxTextoCampoTension.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoCampoTension.TabIndex = 91
        Me.pbxTextoCampoTension.TabStop = False
        Me.pbxTextoCampoTension.Visible = False
        '
        'pbx224
        '
        Me.pbx224.BackColor = System.Drawing.Color.White
        Me.pbx224.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbx224.Image = CType(resources.GetObject("pbx224.Image"), System.Drawing.Image)
        Me.pbx224.Location = New System.Drawing.Point(332, 12)
        Me.pbx224.Name = "pbx224"
        Me.pbx224.Size = New System.Drawing.Size(71, 52)
        Me.pbx224.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbx224.TabIndex = 93
        Me.pbx224.TabStop = False
        Me.pbx224.Visible = False
        '
        'txt224
        '
        Me.txt224.BackColor = System.Drawing.Color.White
        Me.txt224.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt224.Location = New System.Drawing.Point(404, 25)
        Me.txt224.Name = "txt224"
        Me.txt224.ReadOnly = True
        Me.txt224.Size = New System.Drawing.Size(42, 22)
        Me.txt224.TabIndex = 95
        Me.txt224.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt224.Visible = False
        '
        'pbx11
        '
        Me.pbx11.BackColor = System.Drawing.Color.White
        Me.pbx11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbx11.Image = CType(resources.GetObject("pbx11.Image"), System.Drawing.Image)
        Me.pbx11.Location = New System.Drawing.Point(556, 257)
        Me.pbx11.Name = "pbx11"
        Me.pbx11.Size = New System.Drawing.Size(68, 57)
        Me.pbx11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbx11.TabIndex = 96
        Me.pbx11.TabStop = False
        Me.pbx11.Visible = False
        '
        'txt11
        '
        Me.txt11.BackColor = System.Drawing.Color.White
        Me.txt11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt11.Location = New System.Drawing.Point(626, 273)
        Me.txt11.Name = "txt11"
        Me.txt11.ReadOnly = True
        Me.txt11.Size = New System.Drawing.Size(48, 22)
        Me.txt11.TabIndex = 97
        Me.txt11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt11.Visible = False
        '
        'lblAtiesadores
        '
        Me.lblAtiesadores.BackColor = System.Drawing.Color.Green
        Me.lblAtiesadores.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAtiesadores.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAtiesadores.ForeColor = System.Drawing.Color.White
        Me.lblAtiesadores.Location = New System.Drawing.Point(410, 67)
        Me.lblAtiesadores.Name = "lblAtiesadores"
        Me.lblAtiesadores.Size = New System.Drawing.Size(82, 40)
        Me.lblAtiesadores.TabIndex = 99
        Me.lblAtiesadores.Text = "Viga con atiesadores"
        Me.lblAtiesadores.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAtiesadores.Visible = False
        '
        'pbxSeccionIR
        '
        Me.pbxSeccionIR.Image = CType(resources.GetObject("pbxSeccionIR.Image"), System.Drawing.Image)
        Me.pbxSeccionIR.Location = New System.Drawing.Point(1072, 642)
        Me.pbxSeccionIR.Name = "pbxSeccionIR"
        Me.pbxSeccionIR.Size = New System.Drawing.Size(10, 10)
        Me.pbxSeccionIR.TabIndex = 105
        Me.pbxSeccionIR.TabStop = False
        Me.pbxSeccionIR.Visible = False
        '
        'pbxTextoAlmasAtiesadas
        '
        Me.pbxTextoAlmasAtiesadas.Image = CType(resources.GetObject("pbxTextoAlmasAtiesadas.Image"), System.Drawing.Image)
        Me.pbxTextoAlmasAtiesadas.Location = New System.Drawing.Point(7, 629)
        Me.pbxTextoAlmasAtiesadas.Name = "pbxTextoAlmasAtiesadas"
        Me.pbxTextoAlmasAtiesadas.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoAlmasAtiesadas.TabIndex = 107
        Me.pbxTextoAlmasAtiesadas.TabStop = False
        Me.pbxTextoAlmasAtiesadas.Visible = False
        '
        'pbxTexto2
        '
        Me.pbxTexto2.Image = CType(resources.GetObject("pbxTexto2.Image"), System.Drawing.Image)
        Me.pbxTexto2.Location = New System.Drawing.Point(23, 641)
        Me.pbxTexto2.Name = "pbxTexto2"
        Me.pbxTexto2.Size = New System.Drawing.Size(10, 10)
        Me.pbxTexto2.TabIndex = 106
        Me.pbxTexto2.TabStop = False
        Me.pbxTexto2.Visible = False
        '
        'lblcmVnPerfil
        '
        Me.lblcmVnPerfil.BackColor = System.Drawing.Color.White
        Me.lblcmVnPerfil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmVnPerfil.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmVnPerfil.Location = New System.Drawing.Point(846, 15)
        Me.lblcmVnPerfil.Name = "lblcmVnPerfil"
        Me.lblcmVnPerfil.Size = New System.Drawing.Size(35, 21)
        Me.lblcmVnPerfil.TabIndex = 110
        Me.lblcmVnPerfil.Text = "Ton"
        Me.lblcmVnPerfil.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmVnPerfil.Visible = False
        '
        'txtVnPerfil
        '
        Me.txtVnPerfil.BackColor = System.Drawing.Color.White
        Me.txtVnPerfil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVnPerfil.Location = New System.Drawing.Point(776, 15)
        Me.txtVnPerfil.Name = "txtVnPerfil"
        Me.txtVnPerfil.ReadOnly = True
        Me.txtVnPerfil.Size = New System.Drawing.Size(68, 22)
        Me.txtVnPerfil.TabIndex = 109
        Me.txtVnPerfil.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtVnPerfil.Visible = False
        '
        'pbxVnPerfil
        '
        Me.pbxVnPerfil.BackColor = System.Drawing.Color.White
        Me.pbxVnPerfil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxVnPerfil.Image = CType(resources.GetObject("pbxVnPerfil.Image"), System.Drawing.Image)
        Me.pbxVnPerfil.Location = New System.Drawing.Point(666, 23)
        Me.pbxVnPerfil.Name = "pbxVnPerfil"
        Me.pbxVnPerfil.Size = New System.Drawing.Size(108, 30)
        Me.pbxVnPerfil.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxVnPerfil.TabIndex = 108
        Me.pbxVnPerfil.TabStop = False
        Me.pbxVnPerfil.Visible = False
        '
        'lblcmFy
        '
        Me.lblcmFy.BackColor = System.Drawing.Color.White
        Me.lblcmFy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmFy.Location = New System.Drawing.Point(126, 55)
        Me.lblcmFy.Name = "lblcmFy"
        Me.lblcmFy.Size = New System.Drawing.Size(53, 22)
        Me.lblcmFy.TabIndex = 114
        Me.lblcmFy.Text = "kg/cm2"
        Me.lblcmFy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtFy
        '
        Me.txtFy.BackColor = System.Drawing.Color.White
        Me.txtFy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFy.Location = New System.Drawing.Point(75, 55)
        Me.txtFy.Name = "txtFy"
        Me.txtFy.ReadOnly = True
        Me.txtFy.Size = New System.Drawing.Size(50, 22)
        Me.txtFy.TabIndex = 113
        Me.txtFy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFy
        '
        Me.lblFy.BackColor = System.Drawing.Color.White
        Me.lblFy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFy.Location = New System.Drawing.Point(34, 65)
        Me.lblFy.Name = "lblFy"
        Me.lblFy.Size = New System.Drawing.Size(40, 21)
        Me.lblFy.TabIndex = 112
        Me.lblFy.Text = "Fy ="
        Me.lblFy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbxhtMenorMayor
        '
        Me.pbxhtMenorMayor.BackColor = System.Drawing.Color.White
        Me.pbxhtMenorMayor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxhtMenorMayor.Image = CType(resources.GetObject("pbxhtMenorMayor.Image"), System.Drawing.Image)
        Me.pbxhtMenorMayor.Location = New System.Drawing.Point(706, 335)
        Me.pbxhtMenorMayor.Name = "pbxhtMenorMayor"
        Me.pbxhtMenorMayor.Size = New System.Drawing.Size(182, 54)
        Me.pbxhtMenorMayor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxhtMenorMayor.TabIndex = 126
        Me.pbxhtMenorMayor.TabStop = False
        Me.pbxhtMenorMayor.Visible = False
        '
        'pbxhta224
        '
        Me.pbxhta224.BackColor = System.Drawing.Color.White
        Me.pbxhta224.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxhta224.Image = CType(resources.GetObject("pbxhta224.Image"), System.Drawing.Image)
        Me.pbxhta224.Location = New System.Drawing.Point(498, 13)
        Me.pbxhta224.Name = "pbxhta224"
        Me.pbxhta224.Size = New System.Drawing.Size(100, 52)
        Me.pbxhta224.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxhta224.TabIndex = 128
        Me.pbxhta224.TabStop = False
        Me.pbxhta224.Visible = False
        '
        'lblCondicionesTension
        '
        Me.lblCondicionesTension.BackColor = System.Drawing.Color.Red
        Me.lblCondicionesTension.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCondicionesTension.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondicionesTension.ForeColor = System.Drawing.Color.White
        Me.lblCondicionesTension.Location = New System.Drawing.Point(709, 424)
        Me.lblCondicionesTension.Name = "lblCondicionesTension"
        Me.lblCondicionesTension.Size = New System.Drawing.Size(126, 53)
        Me.lblCondicionesTension.TabIndex = 131
        Me.lblCondicionesTension.Text = "Condiciones para la Resistencia del Campo de Tensión"
        Me.lblCondicionesTension.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCondicionesTension.Visible = False
        '
        'pbxhtMayor
        '
        Me.pbxhtMayor.BackColor = System.Drawing.Color.White
        Me.pbxhtMayor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxhtMayor.Image = CType(resources.GetObject("pbxhtMayor.Image"), System.Drawing.Image)
        Me.pbxhtMayor.Location = New System.Drawing.Point(445, 423)
        Me.pbxhtMayor.Name = "pbxhtMayor"
        Me.pbxhtMayor.Size = New System.Drawing.Size(109, 56)
        Me.pbxhtMayor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxhtMayor.TabIndex = 133
        Me.pbxhtMayor.TabStop = False
        Me.pbxhtMayor.Visible = False
        '
        'pbxAhMenor
        '
        Me.pbxAhMenor.Image = CType(resources.GetObject("pbxAhMenor.Image"), System.Drawing.Image)
        Me.pbxAhMenor.Location = New System.Drawing.Point(1072, 610)
        Me.pbxAhMenor.Name = "pbxAhMenor"
        Me.pbxAhMenor.Size = New System.Drawing.Size(10, 10)
        Me.pbxAhMenor.TabIndex = 140
        Me.pbxAhMenor.TabStop = False
        Me.pbxAhMenor.Visible = False
        '
        'lblSi
        '
        Me.lblSi.BackColor = System.Drawing.Color.White
        Me.lblSi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSi.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSi.Location = New System.Drawing.Point(459, 23)
        Me.lblSi.Name = "lblSi"
        Me.lblSi.Size = New System.Drawing.Size(35, 25)
        Me.lblSi.TabIndex = 146
        Me.lblSi.Text = "si"
        Me.lblSi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSi.Visible = False
        '
        'lblcmVnSin
        '
        Me.lblcmVnSin.BackColor = System.Drawing.Color.White
        Me.lblcmVnSin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmVnSin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmVnSin.Location = New System.Drawing.Point(1036, 157)
        Me.lblcmVnSin.Name = "lblcmVnSin"
        Me.lblcmVnSin.Size = New System.Drawing.Size(35, 21)
        Me.lblcmVnSin.TabIndex = 150
        Me.lblcmVnSin.Text = "Ton"
        Me.lblcmVnSin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmVnSin.Visible = False
        '
        'txtVnSin
        '
        Me.txtVnSin.BackColor = System.Drawing.Color.White
        Me.txtVnSin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVnSin.Location = New System.Drawing.Point(979, 157)
        Me.txtVnSin.Name = "txtVnSin"
        Me.txtVnSin.ReadOnly = True
        Me.txtVnSin.Size = New System.Drawing.Size(55, 22)
        Me.txtVnSin.TabIndex = 149
        Me.txtVnSin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtVnSin.Visible = False
        '
        'lblSiDoble
        '
        Me.lblSiDoble.BackColor = System.Drawing.Color.Green
        Me.lblSiDoble.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSiDoble.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSiDoble.ForeColor = System.Drawing.Color.White
        Me.lblSiDoble.Location = New System.Drawing.Point(675, 347)
        Me.lblSiDoble.Name = "lblSiDoble"
        Me.lblSiDoble.Size = New System.Drawing.Size(25, 25)
        Me.lblSiDoble.TabIndex = 154
        Me.lblSiDoble.Text = "Si"
        Me.lblSiDoble.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSiDoble.Visible = False
        '
        'lblSi137
        '
        Me.lblSi137.BackColor = System.Drawing.Color.Green
        Me.lblSi137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSi137.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSi137.ForeColor = System.Drawing.Color.White
        Me.lblSi137.Location = New System.Drawing.Point(415, 438)
        Me.lblSi137.Name = "lblSi137"
        Me.lblSi137.Size = New System.Drawing.Size(25, 25)
        Me.lblSi137.TabIndex = 155
        Me.lblSi137.Text = "Si"
        Me.lblSi137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSi137.Visible = False
        '
        'pbx224Mayor
        '
        Me.pbx224Mayor.Image = CType(resources.GetObject("pbx224Mayor.Image"), System.Drawing.Image)
        Me.pbx224Mayor.Location = New System.Drawing.Point(1072, 577)
        Me.pbx224Mayor.Name = "pbx224Mayor"
        Me.pbx224Mayor.Size = New System.Drawing.Size(10, 10)
        Me.pbx224Mayor.TabIndex = 157
        Me.pbx224Mayor.TabStop = False
        Me.pbx224Mayor.Visible = False
        '
        'pbxVr09
        '
        Me.pbxVr09.Image = CType(resources.GetObject("pbxVr09.Image"), System.Drawing.Image)
        Me.pbxVr09.Location = New System.Drawing.Point(1072, 561)
        Me.pbxVr09.Name = "pbxVr09"
        Me.pbxVr09.Size = New System.Drawing.Size(10, 10)
        Me.pbxVr09.TabIndex = 158
        Me.pbxVr09.TabStop = False
        Me.pbxVr09.Visible = False
        '
        'pbxTexto1a
        '
        Me.pbxTexto1a.Image = CType(resources.GetObject("pbxTexto1a.Image"), System.Drawing.Image)
        Me.pbxTexto1a.Location = New System.Drawing.Point(1056, 541)
        Me.pbxTexto1a.Name = "pbxTexto1a"
        Me.pbxTexto1a.Size = New System.Drawing.Size(10, 10)
        Me.pbxTexto1a.TabIndex = 161
        Me.pbxTexto1a.TabStop = False
        Me.pbxTexto1a.Visible = False
        '
        'lblkv5
        '
        Me.lblkv5.BackColor = System.Drawing.Color.White
        Me.lblkv5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblkv5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblkv5.Image = CType(resources.GetObject("lblkv5.Image"), System.Drawing.Image)
        Me.lblkv5.Location = New System.Drawing.Point(433, 176)
        Me.lblkv5.Name = "lblkv5"
        Me.lblkv5.Size = New System.Drawing.Size(69, 29)
        Me.lblkv5.TabIndex = 164
        Me.lblkv5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblkv5.Visible = False
        '
        'lblha
        '
        Me.lblha.BackColor = System.Drawing.Color.White
        Me.lblha.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblha.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblha.Location = New System.Drawing.Point(259, 78)
        Me.lblha.Name = "lblha"
        Me.lblha.Size = New System.Drawing.Size(40, 22)
        Me.lblha.TabIndex = 166
        Me.lblha.Text = "h / ta ="
        Me.lblha.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblaentreh
        '
        Me.lblaentreh.BackColor = System.Drawing.Color.White
        Me.lblaentreh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblaentreh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblaentreh.Location = New System.Drawing.Point(974, 76)
        Me.lblaentreh.Name = "lblaentreh"
        Me.lblaentreh.Size = New System.Drawing.Size(50, 21)
        Me.lblaentreh.TabIndex = 167
        Me.lblaentreh.Text = "a / h ="
        Me.lblaentreh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblaentreh.Visible = False
        '
        'txtha
        '
        Me.txtha.BackColor = System.Drawing.Color.White
        Me.txtha.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtha.Location = New System.Drawing.Point(301, 78)
        Me.txtha.Name = "txtha"
        Me.txtha.ReadOnly = True
        Me.txtha.Size = New System.Drawing.Size(42, 22)
        Me.txtha.TabIndex = 168
        Me.txtha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtaentreh
        '
        Me.txtaentreh.BackColor = System.Drawing.Color.White
        Me.txtaentreh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtaentreh.Location = New System.Drawing.Point(1025, 75)
        Me.txtaentreh.Name = "txtaentreh"
        Me.txtaentreh.ReadOnly = True
        Me.txtaentreh.Size = New System.Drawing.Size(42, 22)
        Me.txtaentreh.TabIndex = 169
        Me.txtaentreh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtaentreh.Visible = False
        '
        'txtaa
        '
        Me.txtaa.BackColor = System.Drawing.Color.White
        Me.txtaa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtaa.Location = New System.Drawing.Point(725, 75)
        Me.txtaa.Name = "txtaa"
        Me.txtaa.ReadOnly = True
        Me.txtaa.Size = New System.Drawing.Size(42, 22)
        Me.txtaa.TabIndex = 171
        Me.txtaa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtaa.Visible = False
        '
        'lblaa
        '
        Me.lblaa.BackColor = System.Drawing.Color.White
        Me.lblaa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblaa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblaa.Location = New System.Drawing.Point(686, 75)
        Me.lblaa.Name = "lblaa"
        Me.lblaa.Size = New System.Drawing.Size(38, 22)
        Me.lblaa.TabIndex = 170
        Me.lblaa.Text = "a ="
        Me.lblaa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblaa.Visible = False
        '
        'pbxah3
        '
        Me.pbxah3.BackColor = System.Drawing.Color.White
        Me.pbxah3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxah3.Image = CType(resources.GetObject("pbxah3.Image"), System.Drawing.Image)
        Me.pbxah3.Location = New System.Drawing.Point(442, 145)
        Me.pbxah3.Name = "pbxah3"
        Me.pbxah3.Size = New System.Drawing.Size(60, 24)
        Me.pbxah3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxah3.TabIndex = 173
        Me.pbxah3.TabStop = False
        Me.pbxah3.Visible = False
        '
        'txthb6
        '
        Me.txthb6.BackColor = System.Drawing.Color.White
        Me.txthb6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txthb6.Location = New System.Drawing.Point(901, 437)
        Me.txthb6.Name = "txthb6"
        Me.txthb6.ReadOnly = True
        Me.txthb6.Size = New System.Drawing.Size(48, 22)
        Me.txthb6.TabIndex = 176
        Me.txthb6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txthb6.Visible = False
        '
        'pbxhb6
        '
        Me.pbxhb6.BackColor = System.Drawing.Color.White
        Me.pbxhb6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxhb6.Image = CType(resources.GetObject("pbxhb6.Image"), System.Drawing.Image)
        Me.pbxhb6.Location = New System.Drawing.Point(843, 423)
        Me.pbxhb6.Name = "pbxhb6"
        Me.pbxhb6.Size = New System.Drawing.Size(56, 54)
        Me.pbxhb6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxhb6.TabIndex = 175
        Me.pbxhb6.TabStop = False
        Me.pbxhb6.Visible = False
        '
        'txtAabt
        '
        Me.txtAabt.BackColor = System.Drawing.Color.White
        Me.txtAabt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAabt.Location = New System.Drawing.Point(1031, 434)
        Me.txtAabt.Name = "txtAabt"
        Me.txtAabt.ReadOnly = True
        Me.txtAabt.Size = New System.Drawing.Size(48, 22)
        Me.txtAabt.TabIndex = 180
        Me.txtAabt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAabt.Visible = False
        '
        'pbxAabt
        '
        Me.pbxAabt.BackColor = System.Drawing.Color.White
        Me.pbxAabt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxAabt.Image = CType(resources.GetObject("pbxAabt.Image"), System.Drawing.Image)
        Me.pbxAabt.Location = New System.Drawing.Point(954, 421)
        Me.pbxAabt.Name = "pbxAabt"
        Me.pbxAabt.Size = New System.Drawing.Size(74, 52)
        Me.pbxAabt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxAabt.TabIndex = 179
        Me.pbxAabt.TabStop = False
        Me.pbxAabt.Visible = False
        '
        'pbxah3mayor
        '
        Me.pbxah3mayor.BackColor = System.Drawing.Color.White
        Me.pbxah3mayor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxah3mayor.Image = CType(resources.GetObject("pbxah3mayor.Image"), System.Drawing.Image)
        Me.pbxah3mayor.Location = New System.Drawing.Point(23, 605)
        Me.pbxah3mayor.Name = "pbxah3mayor"
        Me.pbxah3mayor.Size = New System.Drawing.Size(10, 10)
        Me.pbxah3mayor.TabIndex = 181
        Me.pbxah3mayor.TabStop = False
        Me.pbxah3mayor.Visible = False
        '
        'pbxah3menor
        '
        Me.pbxah3menor.BackColor = System.Drawing.Color.White
        Me.pbxah3menor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxah3menor.Image = CType(resources.GetObject("pbxah3menor.Image"), System.Drawing.Image)
        Me.pbxah3menor.Location = New System.Drawing.Point(1054, 594)
        Me.pbxah3menor.Name = "pbxah3menor"
        Me.pbxah3menor.Size = New System.Drawing.Size(10, 10)
        Me.pbxah3menor.TabIndex = 182
        Me.pbxah3menor.TabStop = False
        Me.pbxah3menor.Visible = False
        '
        'pbxhbmayor
        '
        Me.pbxhbmayor.BackColor = System.Drawing.Color.White
        Me.pbxhbmayor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxhbmayor.Image = CType(resources.GetObject("pbxhbmayor.Image"), System.Drawing.Image)
        Me.pbxhbmayor.Location = New System.Drawing.Point(1072, 626)
        Me.pbxhbmayor.Name = "pbxhbmayor"
        Me.pbxhbmayor.Size = New System.Drawing.Size(10, 10)
        Me.pbxhbmayor.TabIndex = 183
        Me.pbxhbmayor.TabStop = False
        Me.pbxhbmayor.Visible = False
        '
        'pbxhbmenor
        '
        Me.pbxhbmenor.BackColor = System.Drawing.Color.White
        Me.pbxhbmenor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxhbmenor.Image = CType(resources.GetObject("pbxhbmenor.Image"), System.Drawing.Image)
        Me.pbxhbmenor.Location = New System.Drawing.Point(1072, 594)
        Me.pbxhbmenor.Name = "pbxhbmenor"
        Me.pbxhbmenor.Size = New System.Drawing.Size(10, 10)
        Me.pbxhbmenor.TabIndex = 184
        Me.pbxhbmenor.TabStop = False
        Me.pbxhbmenor.Visible = False
        '
        'pbxabtmayor
        '
        Me.pbxabtmayor.BackColor = System.Drawing.Color.White
        Me.pbxabtmayor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxabtmayor.Image = CType(resources.GetObject("pbxabtmayor.Image"), System.Drawing.Image)
        Me.pbxabtmayor.Location = New System.Drawing.Point(1072, 545)
        Me.pbxabtmayor.Name = "pbxabtmayor"
        Me.pbxabtmayor.Size = New System.Drawing.Size(10, 10)
        Me.pbxabtmayor.TabIndex = 185
        Me.pbxabtmayor.TabStop = False
        Me.pbxabtmayor.Visible = False
        '
        'pbxabtmenor
        '
        Me.pbxabtmenor.BackColor = System.Drawing.Color.White
        Me.pbxabtmenor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxabtmenor.Image = CType(resources.GetObject("pbxabtmenor.Image"), System.Drawing.Image)
        Me.pbxabtmenor.Location = New System.Drawing.Point(1072, 529)
        Me.pbxabtmenor.Name = "pbxabtmenor"
        Me.pbxabtmenor.Size = New System.Drawing.Size(10, 10)
        Me.pbxabtmenor.TabIndex = 186
        Me.pbxabtmenor.TabStop = False
        Me.pbxabtmenor.Visible = False
        '
        'pbxSeccion3PL
        '
        Me.pbxSeccion3PL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxSeccion3PL.Image = CType(resources.GetObject("pbxSeccion3PL.Image"), System.Drawing.Image)
        Me.pbxSeccion3PL.Location = New System.Drawing.Point(1072, 516)
        Me.pbxSeccion3PL.Name = "pbxSeccion3PL"
        Me.pbxSeccion3PL.Size = New System.Drawing.Size(10, 10)
        Me.pbxSeccion3PL.TabIndex = 187
        Me.pbxSeccion3PL.TabStop = False
        Me.pbxSeccion3PL.Visible = False
        '
        'grbSeccionIR
        '
        Me.grbSeccionIR.BackColor = System.Drawing.Color.Black
        Me.grbSeccionIR.Controls.Add(Me.grbMedidas)
        Me.grbSeccionIR.Controls.Add(Me.PictureBox1)
        Me.grbSeccionIR.Controls.Add(Me.lblcmAaIR)
        Me.grbSeccionIR.Controls.Add(Me.lblAreaAlmaIR)
        Me.grbSeccionIR.Controls.Add(Me.lblAaIR)
        Me.grbSeccionIR.Controls.Add(Me.lblhtaIR)
        Me.grbSeccionIR.Controls.Add(Me.lblhaIR1)
        Me.grbSeccionIR.Controls.Add(Me.lblcmAgIR)
        Me.grbSeccionIR.Controls.Add(Me.lblAreaIR)
        Me.grbSeccionIR.Controls.Add(Me.lblAgIR)
        Me.grbSeccionIR.Controls.Add(Me.lblNombreIR)
        Me.grbSeccionIR.ForeColor = System.Drawing.Color.White
        Me.grbSeccionIR.Location = New System.Drawing.Point(14, 124)
        Me.grbSeccionIR.Margin = New System.Windows.Forms.Padding(4)
        Me.grbSeccionIR.Name = "grbSeccionIR"
        Me.grbSeccionIR.Padding = New System.Windows.Forms.Padding(4)
        Me.grbSeccionIR.Size = New System.Drawing.Size(374, 298)
        Me.grbSeccionIR.TabIndex = 188
        Me.grbSeccionIR.TabStop = False
        Me.grbSeccionIR.Text = " Propiedades sección"
        Me.grbSeccionIR.Visible = False
        '
        'grbMedidas
        '
        Me.grbMedidas.BackColor = System.Drawing.Color.Black
        Me.grbMedidas.Controls.Add(Me.txthIR)
        Me.grbMedidas.Controls.Add(Me.lblh2)
        Me.grbMedidas.Controls.Add(Me.lblhIR)
        Me.grbMedidas.Controls.Add(Me.txtta)
        Me.grbMedidas.Controls.Add(Me.txtd)
        Me.grbMedidas.Controls.Add(Me.txttp)
        Me.grbMedidas.Controls.Add(Me.txtb)
        Me.grbMedidas.Controls.Add(Me.lbltp2)
        Me.grbMedidas.Controls.Add(Me.lblta2)
        Me.grbMedidas.Controls.Add(Me.lblb1)
        Me.grbMedidas.Controls.Add(Me.lblb2)
        Me.grbMedidas.Controls.Add(Me.lbld2)
        Me.grbMedidas.Controls.Add(Me.lblta1)
        Me.grbMedidas.Controls.Add(Me.lbltp1)
        Me.grbMedidas.Controls.Add(Me.lbld1)
        Me.grbMedidas.ForeColor = System.Drawing.Color.White
        Me.grbMedidas.Location = New System.Drawing.Point(8, 142)
        Me.grbMedidas.Name = "grbMedidas"
        Me.grbMedidas.Size = New System.Drawing.Size(162, 142)
        Me.grbMedidas.TabIndex = 124
        Me.grbMedidas.TabStop = False
        Me.grbMedidas.Text = "Dimensiones"
        '
        'txthIR
        '
        Me.txthIR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txthIR.ForeColor = System.Drawing.Color.Black
        Me.txthIR.Location = New System.Drawing.Point(50, 88)
        Me.txthIR.Name = "txthIR"
        Me.txthIR.Size = New System.Drawing.Size(68, 22)
        Me.txthIR.TabIndex = 65
        Me.txthIR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblh2
        '
        Me.lblh2.BackColor = System.Drawing.Color.White
        Me.lblh2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblh2.ForeColor = System.Drawing.Color.Black
        Me.lblh2.Location = New System.Drawing.Point(117, 88)
        Me.lblh2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblh2.Name = "lblh2"
        Me.lblh2.Size = New System.Drawing.Size(35, 22)
        Me.lblh2.TabIndex = 67
        Me.lblh2.Text = "cm"
        Me.lblh2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblhIR
        '
        Me.lblhIR.BackColor = System.Drawing.Color.White
        Me.lblhIR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblhIR.ForeColor = System.Drawing.Color.Black
        Me.lblhIR.Location = New System.Drawing.Point(8, 88)
        Me.lblhIR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblhIR.Name = "lblhIR"
        Me.lblhIR.Size = New System.Drawing.Size(43, 22)
        Me.lblhIR.TabIndex = 66
        Me.lblhIR.Text = "h"
        Me.lblhIR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtta
        '
        Me.txtta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtta.ForeColor = System.Drawing.Color.Black
        Me.txtta.Location = New System.Drawing.Point(50, 110)
        Me.txtta.Name = "txtta"
        Me.txtta.Size = New System.Drawing.Size(68, 22)
        Me.txtta.TabIndex = 4
        Me.txtta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtd
        '
        Me.txtd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtd.ForeColor = System.Drawing.Color.Black
        Me.txtd.Location = New System.Drawing.Point(50, 66)
        Me.txtd.Name = "txtd"
        Me.txtd.Size = New System.Drawing.Size(68, 22)
        Me.txtd.TabIndex = 3
        Me.txtd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txttp
        '
        Me.txttp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttp.ForeColor = System.Drawing.Color.Black
        Me.txttp.Location = New System.Drawing.Point(50, 44)
        Me.txttp.Name = "txttp"
        Me.txttp.Size = New System.Drawing.Size(68, 22)
        Me.txttp.TabIndex = 2
        Me.txttp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtb
        '
        Me.txtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtb.ForeColor = System.Drawing.Color.Black
        Me.txtb.Location = New System.Drawing.Point(50, 22)
        Me.txtb.Name = "txtb"
        Me.txtb.Size = New System.Drawing.Size(68, 22)
        Me.txtb.TabIndex = 1
        Me.txtb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbltp2
        '
        Me.lbltp2.BackColor = System.Drawing.Color.White
        Me.lbltp2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltp2.ForeColor = System.Drawing.Color.Black
        Me.lbltp2.Location = New System.Drawing.Point(117, 44)
        Me.lbltp2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltp2.Name = "lbltp2"
        Me.lbltp2.Size = New System.Drawing.Size(35, 22)
        Me.lbltp2.TabIndex = 58
        Me.lbltp2.Text = "cm"
        Me.lbltp2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblta2
        '
        Me.lblta2.BackColor = System.Drawing.Color.White
        Me.lblta2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblta2.ForeColor = System.Drawing.Color.Black
        Me.lblta2.Location = New System.Drawing.Point(117, 110)
        Me.lblta2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblta2.Name = "lblta2"
        Me.lblta2.Size = New System.Drawing.Size(35, 22)
        Me.lblta2.TabIndex = 64
        Me.lblta2.Text = "cm"
        Me.lblta2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblb1
        '
        Me.lblb1.BackColor = System.Drawing.Color.White
        Me.lblb1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblb1.ForeColor = System.Drawing.Color.Black
        Me.lblb1.Location = New System.Drawing.Point(8, 22)
        Me.lblb1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblb1.Name = "lblb1"
        Me.lblb1.Size = New System.Drawing.Size(43, 22)
        Me.lblb1.TabIndex = 53
        Me.lblb1.Text = "bp"
        Me.lblb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblb2
        '
        Me.lblb2.BackColor = System.Drawing.Color.White
        Me.lblb2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblb2.ForeColor = System.Drawing.Color.Black
        Me.lblb2.Location = New System.Drawing.Point(117, 22)
        Me.lblb2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblb2.Name = "lblb2"
        Me.lblb2.Size = New System.Drawing.Size(35, 22)
        Me.lblb2.TabIndex = 55
        Me.lblb2.Text = "cm"
        Me.lblb2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbld2
        '
        Me.lbld2.BackColor = System.Drawing.Color.White
        Me.lbld2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbld2.ForeColor = System.Drawing.Color.Black
        Me.lbld2.Location = New System.Drawing.Point(117, 66)
        Me.lbld2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbld2.Name = "lbld2"
        Me.lbld2.Size = New System.Drawing.Size(35, 22)
        Me.lbld2.TabIndex = 61
        Me.lbld2.Text = "cm"
        Me.lbld2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblta1
        '
        Me.lblta1.BackColor = System.Drawing.Color.White
        Me.lblta1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblta1.ForeColor = System.Drawing.Color.Black
        Me.lblta1.Location = New System.Drawing.Point(8, 110)
        Me.lblta1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblta1.Name = "lblta1"
        Me.lblta1.Size = New System.Drawing.Size(43, 22)
        Me.lblta1.TabIndex = 62
        Me.lblta1.Text = "ta"
        Me.lblta1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbltp1
        '
        Me.lbltp1.BackColor = System.Drawing.Color.White
        Me.lbltp1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltp1.ForeColor = System.Drawing.Color.Black
        Me.lbltp1.Location = New System.Drawing.Point(8, 44)
        Me.lbltp1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltp1.Name = "lbltp1"
        Me.lbltp1.Size = New System.Drawing.Size(43, 22)
        Me.lbltp1.TabIndex = 56
        Me.lbltp1.Text = "tp"
        Me.lbltp1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbld1
        '
        Me.lbld1.BackColor = System.Drawing.Color.White
        Me.lbld1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbld1.ForeColor = System.Drawing.Color.Black
        Me.lbld1.Location = New System.Drawing.Point(8, 66)
        Me.lbld1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbld1.Name = "lbld1"
        Me.lbld1.Size = New System.Drawing.Size(43, 22)
        Me.lbld1.TabIndex = 59
        Me.lbld1.Text = "d"
        Me.lbld1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(201, 72)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(158, 158)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 123
        Me.PictureBox1.TabStop = False
        '
        'lblcmAaIR
        '
        Me.lblcmAaIR.BackColor = System.Drawing.Color.White
        Me.lblcmAaIR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmAaIR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmAaIR.ForeColor = System.Drawing.Color.Black
        Me.lblcmAaIR.Location = New System.Drawing.Point(149, 80)
        Me.lblcmAaIR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmAaIR.Name = "lblcmAaIR"
        Me.lblcmAaIR.Size = New System.Drawing.Size(41, 24)
        Me.lblcmAaIR.TabIndex = 99
        Me.lblcmAaIR.Text = "cm2"
        Me.lblcmAaIR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAreaAlmaIR
        '
        Me.lblAreaAlmaIR.BackColor = System.Drawing.Color.White
        Me.lblAreaAlmaIR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAreaAlmaIR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAreaAlmaIR.ForeColor = System.Drawing.Color.Black
        Me.lblAreaAlmaIR.Location = New System.Drawing.Point(85, 80)
        Me.lblAreaAlmaIR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAreaAlmaIR.Name = "lblAreaAlmaIR"
        Me.lblAreaAlmaIR.Size = New System.Drawing.Size(65, 24)
        Me.lblAreaAlmaIR.TabIndex = 98
        Me.lblAreaAlmaIR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAaIR
        '
        Me.lblAaIR.BackColor = System.Drawing.Color.White
        Me.lblAaIR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAaIR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAaIR.ForeColor = System.Drawing.Color.Black
        Me.lblAaIR.Location = New System.Drawing.Point(14, 80)
        Me.lblAaIR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAaIR.Name = "lblAaIR"
        Me.lblAaIR.Size = New System.Drawing.Size(72, 24)
        Me.lblAaIR.TabIndex = 97
        Me.lblAaIR.Text = "Area alma"
        Me.lblAaIR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblhtaIR
        '
        Me.lblhtaIR.BackColor = System.Drawing.Color.White
        Me.lblhtaIR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblhtaIR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblhtaIR.ForeColor = System.Drawing.Color.Black
        Me.lblhtaIR.Location = New System.Drawing.Point(85, 104)
        Me.lblhtaIR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblhtaIR.Name = "lblhtaIR"
        Me.lblhtaIR.Size = New System.Drawing.Size(105, 24)
        Me.lblhtaIR.TabIndex = 94
        Me.lblhtaIR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblhaIR1
        '
        Me.lblhaIR1.BackColor = System.Drawing.Color.White
        Me.lblhaIR1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblhaIR1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblhaIR1.ForeColor = System.Drawing.Color.Black
        Me.lblhaIR1.Location = New System.Drawing.Point(14, 104)
        Me.lblhaIR1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblhaIR1.Name = "lblhaIR1"
        Me.lblhaIR1.Size = New System.Drawing.Size(72, 24)
        Me.lblhaIR1.TabIndex = 93
        Me.lblhaIR1.Text = "h / ta"
        Me.lblhaIR1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblcmAgIR
        '
        Me.lblcmAgIR.BackColor = System.Drawing.Color.White
        Me.lblcmAgIR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmAgIR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmAgIR.ForeColor = System.Drawing.Color.Black
        Me.lblcmAgIR.Location = New System.Drawing.Point(149, 56)
        Me.lblcmAgIR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmAgIR.Name = "lblcmAgIR"
        Me.lblcmAgIR.Size = New System.Drawing.Size(41, 24)
        Me.lblcmAgIR.TabIndex = 92
        Me.lblcmAgIR.Text = "cm2"
        Me.lblcmAgIR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAreaIR
        '
        Me.lblAreaIR.BackColor = System.Drawing.Color.White
        Me.lblAreaIR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAreaIR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAreaIR.ForeColor = System.Drawing.Color.Black
        Me.lblAreaIR.Location = New System.Drawing.Point(85, 56)
        Me.lblAreaIR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAreaIR.Name = "lblAreaIR"
        Me.lblAreaIR.Size = New System.Drawing.Size(65, 24)
        Me.lblAreaIR.TabIndex = 91
        Me.lblAreaIR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAgIR
        '
        Me.lblAgIR.BackColor = System.Drawing.Color.White
        Me.lblAgIR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAgIR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAgIR.ForeColor = System.Drawing.Color.Black
        Me.lblAgIR.Location = New System.Drawing.Point(14, 56)
        Me.lblAgIR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAgIR.Name = "lblAgIR"
        Me.lblAgIR.Size = New System.Drawing.Size(72, 24)
        Me.lblAgIR.TabIndex = 90
        Me.lblAgIR.Text = "Area total"
        Me.lblAgIR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNombreIR
        '
        Me.lblNombreIR.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblNombreIR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNombreIR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNombreIR.ForeColor = System.Drawing.Color.Black
        Me.lblNombreIR.Location = New System.Drawing.Point(14, 31)
        Me.lblNombreIR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNombreIR.Name = "lblNombreIR"
        Me.lblNombreIR.Size = New System.Drawing.Size(176, 24)
        Me.lblNombreIR.TabIndex = 89
        Me.lblNombreIR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbxTexto1
        '
        Me.pbxTexto1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxTexto1.Image = CType(resources.GetObject("pbxTexto1.Image"), System.Drawing.Image)
        Me.pbxTexto1.Location = New System.Drawing.Point(23, 616)
        Me.pbxTexto1.Name = "pbxTexto1"
        Me.pbxTexto1.Size = New System.Drawing.Size(10, 10)
        Me.pbxTexto1.TabIndex = 189
        Me.pbxTexto1.TabStop = False
        Me.pbxTexto1.Visible = False
        '
        'pbxTextoSinAtiesadores
        '
        Me.pbxTextoSinAtiesadores.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxTextoSinAtiesadores.Image = CType(resources.GetObject("pbxTextoSinAtiesadores.Image"), System.Drawing.Image)
        Me.pbxTextoSinAtiesadores.Location = New System.Drawing.Point(7, 645)
        Me.pbxTextoSinAtiesadores.Name = "pbxTextoSinAtiesadores"
        Me.pbxTextoSinAtiesadores.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoSinAtiesadores.TabIndex = 190
        Me.pbxTextoSinAtiesadores.TabStop = False
        Me.pbxTextoSinAtiesadores.Visible = False
        '
        'lblcmVnSinInt
        '
        Me.lblcmVnSinInt.BackColor = System.Drawing.Color.White
        Me.lblcmVnSinInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmVnSinInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmVnSinInt.Location = New System.Drawing.Point(1036, 180)
        Me.lblcmVnSinInt.Name = "lblcmVnSinInt"
        Me.lblcmVnSinInt.Size = New System.Drawing.Size(35, 21)
        Me.lblcmVnSinInt.TabIndex = 194
        Me.lblcmVnSinInt.Text = "kN"
        Me.lblcmVnSinInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmVnSinInt.Visible = False
        '
        'txtVnSinInt
        '
        Me.txtVnSinInt.BackColor = System.Drawing.Color.White
        Me.txtVnSinInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVnSinInt.Location = New System.Drawing.Point(979, 180)
        Me.txtVnSinInt.Name = "txtVnSinInt"
        Me.txtVnSinInt.ReadOnly = True
        Me.txtVnSinInt.Size = New System.Drawing.Size(55, 22)
        Me.txtVnSinInt.TabIndex = 193
        Me.txtVnSinInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtVnSinInt.Visible = False
        '
        'lblcmVrTenInt
        '
        Me.lblcmVrTenInt.BackColor = System.Drawing.Color.White
        Me.lblcmVrTenInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmVrTenInt.Location = New System.Drawing.Point(493, 620)
        Me.lblcmVrTenInt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmVrTenInt.Name = "lblcmVrTenInt"
        Me.lblcmVrTenInt.Size = New System.Drawing.Size(34, 21)
        Me.lblcmVrTenInt.TabIndex = 202
        Me.lblcmVrTenInt.Text = "kN"
        Me.lblcmVrTenInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmVrTenInt.Visible = False
        '
        'lblcmVnPerfilInt
        '
        Me.lblcmVnPerfilInt.BackColor = System.Drawing.Color.White
        Me.lblcmVnPerfilInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmVnPerfilInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmVnPerfilInt.Location = New System.Drawing.Point(846, 38)
        Me.lblcmVnPerfilInt.Name = "lblcmVnPerfilInt"
        Me.lblcmVnPerfilInt.Size = New System.Drawing.Size(35, 21)
        Me.lblcmVnPerfilInt.TabIndex = 204
        Me.lblcmVnPerfilInt.Text = "kN"
        Me.lblcmVnPerfilInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmVnPerfilInt.Visible = False
        '
        'txtVnPerfilInt
        '
        Me.txtVnPerfilInt.BackColor = System.Drawing.Color.White
        Me.txtVnPerfilInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVnPerfilInt.Location = New System.Drawing.Point(776, 38)
        Me.txtVnPerfilInt.Name = "txtVnPerfilInt"
        Me.txtVnPerfilInt.ReadOnly = True
        Me.txtVnPerfilInt.Size = New System.Drawing.Size(68, 22)
        Me.txtVnPerfilInt.TabIndex = 203
        Me.txtVnPerfilInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtVnPerfilInt.Visible = False
        '
        'txtVrTenInt
        '
        Me.txtVrTenInt.BackColor = System.Drawing.Color.White
        Me.txtVrTenInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVrTenInt.Location = New System.Drawing.Point(423, 620)
        Me.txtVrTenInt.Name = "txtVrTenInt"
        Me.txtVrTenInt.ReadOnly = True
        Me.txtVrTenInt.Size = New System.Drawing.Size(68, 22)
        Me.txtVrTenInt.TabIndex = 205
        Me.txtVrTenInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtVrTenInt.Visible = False
        '
        'lblcmVrPerfilInt
        '
        Me.lblcmVrPerfilInt.BackColor = System.Drawing.Color.White
        Me.lblcmVrPerfilInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmVrPerfilInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmVrPerfilInt.Location = New System.Drawing.Point(1036, 38)
        Me.lblcmVrPerfilInt.Name = "lblcmVrPerfilInt"
        Me.lblcmVrPerfilInt.Size = New System.Drawing.Size(35, 21)
        Me.lblcmVrPerfilInt.TabIndex = 207
        Me.lblcmVrPerfilInt.Text = "kN"
        Me.lblcmVrPerfilInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmVrPerfilInt.Visible = False
        '
        'txtVrPerfilInt
        '
        Me.txtVrPerfilInt.BackColor = System.Drawing.Color.White
        Me.txtVrPerfilInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVrPerfilInt.Location = New System.Drawing.Point(966, 38)
        Me.txtVrPerfilInt.Name = "txtVrPerfilInt"
        Me.txtVrPerfilInt.ReadOnly = True
        Me.txtVrPerfilInt.Size = New System.Drawing.Size(68, 22)
        Me.txtVrPerfilInt.TabIndex = 206
        Me.txtVrPerfilInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtVrPerfilInt.Visible = False
        '
        'lblcmVnTInt
        '
        Me.lblcmVnTInt.BackColor = System.Drawing.Color.White
        Me.lblcmVnTInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmVnTInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmVnTInt.Location = New System.Drawing.Point(454, 541)
        Me.lblcmVnTInt.Name = "lblcmVnTInt"
        Me.lblcmVnTInt.Size = New System.Drawing.Size(35, 21)
        Me.lblcmVnTInt.TabIndex = 209
        Me.lblcmVnTInt.Text = "kN"
        Me.lblcmVnTInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmVnTInt.Visible = False
        '
        'txtVnTInt
        '
        Me.txtVnTInt.BackColor = System.Drawing.Color.White
        Me.txtVnTInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVnTInt.Location = New System.Drawing.Point(393, 541)
        Me.txtVnTInt.Name = "txtVnTInt"
        Me.txtVnTInt.ReadOnly = True
        Me.txtVnTInt.Size = New System.Drawing.Size(60, 22)
        Me.txtVnTInt.TabIndex = 208
        Me.txtVnTInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtVnTInt.Visible = False
        '
        'txtFyInt
        '
        Me.txtFyInt.BackColor = System.Drawing.Color.White
        Me.txtFyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFyInt.Location = New System.Drawing.Point(75, 78)
        Me.txtFyInt.Name = "txtFyInt"
        Me.txtFyInt.ReadOnly = True
        Me.txtFyInt.Size = New System.Drawing.Size(50, 22)
        Me.txtFyInt.TabIndex = 191
        Me.txtFyInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcmFyInt
        '
        Me.lblcmFyInt.BackColor = System.Drawing.Color.White
        Me.lblcmFyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFyInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmFyInt.Location = New System.Drawing.Point(126, 79)
        Me.lblcmFyInt.Name = "lblcmFyInt"
        Me.lblcmFyInt.Size = New System.Drawing.Size(53, 22)
        Me.lblcmFyInt.TabIndex = 192
        Me.lblcmFyInt.Text = "MPa"
        Me.lblcmFyInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbx10Vn
        '
        Me.pbx10Vn.Image = CType(resources.GetObject("pbx10Vn.Image"), System.Drawing.Image)
        Me.pbx10Vn.Location = New System.Drawing.Point(7, 604)
        Me.pbx10Vn.Name = "pbx10Vn"
        Me.pbx10Vn.Size = New System.Drawing.Size(10, 10)
        Me.pbx10Vn.TabIndex = 212
        Me.pbx10Vn.TabStop = False
        Me.pbx10Vn.Visible = False
        '
        'pbxMenor246
        '
        Me.pbxMenor246.BackColor = System.Drawing.Color.White
        Me.pbxMenor246.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxMenor246.Image = CType(resources.GetObject("pbxMenor246.Image"), System.Drawing.Image)
        Me.pbxMenor246.InitialImage = Nothing
        Me.pbxMenor246.Location = New System.Drawing.Point(1054, 578)
        Me.pbxMenor246.Name = "pbxMenor246"
        Me.pbxMenor246.Size = New System.Drawing.Size(10, 10)
        Me.pbxMenor246.TabIndex = 213
        Me.pbxMenor246.TabStop = False
        Me.pbxMenor246.Visible = False
        '
        'pbxMayor246
        '
        Me.pbxMayor246.BackColor = System.Drawing.Color.White
        Me.pbxMayor246.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxMayor246.Image = CType(resources.GetObject("pbxMayor246.Image"), System.Drawing.Image)
        Me.pbxMayor246.InitialImage = Nothing
        Me.pbxMayor246.Location = New System.Drawing.Point(1054, 554)
        Me.pbxMayor246.Name = "pbxMayor246"
        Me.pbxMayor246.Size = New System.Drawing.Size(10, 10)
        Me.pbxMayor246.TabIndex = 214
        Me.pbxMayor246.TabStop = False
        Me.pbxMayor246.Visible = False
        '
        'lblLetreroConAtiesadores
        '
        Me.lblLetreroConAtiesadores.BackColor = System.Drawing.Color.Green
        Me.lblLetreroConAtiesadores.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroConAtiesadores.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroConAtiesadores.ForeColor = System.Drawing.Color.White
        Me.lblLetreroConAtiesadores.Location = New System.Drawing.Point(411, 111)
        Me.lblLetreroConAtiesadores.Name = "lblLetreroConAtiesadores"
        Me.lblLetreroConAtiesadores.Size = New System.Drawing.Size(664, 30)
        Me.lblLetreroConAtiesadores.TabIndex = 217
        Me.lblLetreroConAtiesadores.Text = "Cuando se tienen atiesadores se calcula la constante de pandeo del alma ""kv"" en f" &
    "unción de la relación ""a / h"" "
        Me.lblLetreroConAtiesadores.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroConAtiesadores.Visible = False
        '
        'txth
        '
        Me.txth.BackColor = System.Drawing.Color.White
        Me.txth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txth.Location = New System.Drawing.Point(926, 75)
        Me.txth.Name = "txth"
        Me.txth.ReadOnly = True
        Me.txth.Size = New System.Drawing.Size(42, 22)
        Me.txth.TabIndex = 219
        Me.txth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txth.Visible = False
        '
        'lblh
        '
        Me.lblh.BackColor = System.Drawing.Color.White
        Me.lblh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblh.Location = New System.Drawing.Point(887, 75)
        Me.lblh.Name = "lblh"
        Me.lblh.Size = New System.Drawing.Size(38, 22)
        Me.lblh.TabIndex = 218
        Me.lblh.Text = "h ="
        Me.lblh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblh.Visible = False
        '
        'lblSeparacion
        '
        Me.lblSeparacion.BackColor = System.Drawing.Color.Green
        Me.lblSeparacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSeparacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSeparacion.ForeColor = System.Drawing.Color.White
        Me.lblSeparacion.Location = New System.Drawing.Point(501, 76)
        Me.lblSeparacion.Name = "lblSeparacion"
        Me.lblSeparacion.Size = New System.Drawing.Size(180, 22)
        Me.lblSeparacion.TabIndex = 220
        Me.lblSeparacion.Text = "Separación de atiesadores"
        Me.lblSeparacion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSeparacion.Visible = False
        '
        'lblPeralteAlma
        '
        Me.lblPeralteAlma.BackColor = System.Drawing.Color.Green
        Me.lblPeralteAlma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPeralteAlma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeralteAlma.ForeColor = System.Drawing.Color.White
        Me.lblPeralteAlma.Location = New System.Drawing.Point(772, 75)
        Me.lblPeralteAlma.Name = "lblPeralteAlma"
        Me.lblPeralteAlma.Size = New System.Drawing.Size(109, 22)
        Me.lblPeralteAlma.TabIndex = 221
        Me.lblPeralteAlma.Text = "Peralte del alma"
        Me.lblPeralteAlma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPeralteAlma.Visible = False
        '
        'lblResistenciaCon
        '
        Me.lblResistenciaCon.BackColor = System.Drawing.Color.Red
        Me.lblResistenciaCon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblResistenciaCon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResistenciaCon.ForeColor = System.Drawing.Color.White
        Me.lblResistenciaCon.Location = New System.Drawing.Point(564, 599)
        Me.lblResistenciaCon.Name = "lblResistenciaCon"
        Me.lblResistenciaCon.Size = New System.Drawing.Size(185, 40)
        Me.lblResistenciaCon.TabIndex = 222
        Me.lblResistenciaCon.Text = "Resistencia al Cortante del alma sin Campo de Tensión"
        Me.lblResistenciaCon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblResistenciaCon.Visible = False
        '
        'lblAcero
        '
        Me.lblAcero.BackColor = System.Drawing.Color.Maroon
        Me.lblAcero.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAcero.ForeColor = System.Drawing.Color.White
        Me.lblAcero.Location = New System.Drawing.Point(22, 20)
        Me.lblAcero.Name = "lblAcero"
        Me.lblAcero.Size = New System.Drawing.Size(172, 27)
        Me.lblAcero.TabIndex = 224
        Me.lblAcero.Text = "Acero A572 Gr 50  ó  A992"
        Me.lblAcero.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbxta11menor
        '
        Me.pbxta11menor.BackColor = System.Drawing.Color.White
        Me.pbxta11menor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxta11menor.Image = CType(resources.GetObject("pbxta11menor.Image"), System.Drawing.Image)
        Me.pbxta11menor.Location = New System.Drawing.Point(1056, 610)
        Me.pbxta11menor.Name = "pbxta11menor"
        Me.pbxta11menor.Size = New System.Drawing.Size(10, 10)
        Me.pbxta11menor.TabIndex = 227
        Me.pbxta11menor.TabStop = False
        Me.pbxta11menor.Visible = False
        '
        'pbxhta11Mayor
        '
        Me.pbxhta11Mayor.BackColor = System.Drawing.Color.White
        Me.pbxhta11Mayor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxhta11Mayor.Image = CType(resources.GetObject("pbxhta11Mayor.Image"), System.Drawing.Image)
        Me.pbxhta11Mayor.Location = New System.Drawing.Point(1056, 626)
        Me.pbxhta11Mayor.Name = "pbxhta11Mayor"
        Me.pbxhta11Mayor.Size = New System.Drawing.Size(10, 10)
        Me.pbxhta11Mayor.TabIndex = 228
        Me.pbxhta11Mayor.TabStop = False
        Me.pbxhta11Mayor.Visible = False
        '
        'pbxVr10
        '
        Me.pbxVr10.BackColor = System.Drawing.Color.White
        Me.pbxVr10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxVr10.Image = CType(resources.GetObject("pbxVr10.Image"), System.Drawing.Image)
        Me.pbxVr10.Location = New System.Drawing.Point(1054, 648)
        Me.pbxVr10.Name = "pbxVr10"
        Me.pbxVr10.Size = New System.Drawing.Size(10, 10)
        Me.pbxVr10.TabIndex = 229
        Me.pbxVr10.TabStop = False
        Me.pbxVr10.Visible = False
        '
        'txtCv211
        '
        Me.txtCv211.BackColor = System.Drawing.Color.White
        Me.txtCv211.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCv211.Location = New System.Drawing.Point(1033, 348)
        Me.txtCv211.Name = "txtCv211"
        Me.txtCv211.ReadOnly = True
        Me.txtCv211.Size = New System.Drawing.Size(38, 22)
        Me.txtCv211.TabIndex = 232
        Me.txtCv211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCv211.Visible = False
        '
        'pbxCv211
        '
        Me.pbxCv211.BackColor = System.Drawing.Color.White
        Me.pbxCv211.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxCv211.Image = CType(resources.GetObject("pbxCv211.Image"), System.Drawing.Image)
        Me.pbxCv211.Location = New System.Drawing.Point(899, 333)
        Me.pbxCv211.Name = "pbxCv211"
        Me.pbxCv211.Size = New System.Drawing.Size(130, 57)
        Me.pbxCv211.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxCv211.TabIndex = 231
        Me.pbxCv211.TabStop = False
        Me.pbxCv211.Visible = False
        '
        'lblcmVn115ahInt
        '
        Me.lblcmVn115ahInt.BackColor = System.Drawing.Color.White
        Me.lblcmVn115ahInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmVn115ahInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmVn115ahInt.Location = New System.Drawing.Point(999, 519)
        Me.lblcmVn115ahInt.Name = "lblcmVn115ahInt"
        Me.lblcmVn115ahInt.Size = New System.Drawing.Size(35, 21)
        Me.lblcmVn115ahInt.TabIndex = 237
        Me.lblcmVn115ahInt.Text = "kN"
        Me.lblcmVn115ahInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmVn115ahInt.Visible = False
        '
        'txtVn115ahInt
        '
        Me.txtVn115ahInt.BackColor = System.Drawing.Color.White
        Me.txtVn115ahInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVn115ahInt.Location = New System.Drawing.Point(938, 519)
        Me.txtVn115ahInt.Name = "txtVn115ahInt"
        Me.txtVn115ahInt.ReadOnly = True
        Me.txtVn115ahInt.Size = New System.Drawing.Size(60, 22)
        Me.txtVn115ahInt.TabIndex = 236
        Me.txtVn115ahInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtVn115ahInt.Visible = False
        '
        'lblcmVn115ah
        '
        Me.lblcmVn115ah.BackColor = System.Drawing.Color.White
        Me.lblcmVn115ah.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmVn115ah.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmVn115ah.Location = New System.Drawing.Point(999, 543)
        Me.lblcmVn115ah.Name = "lblcmVn115ah"
        Me.lblcmVn115ah.Size = New System.Drawing.Size(35, 21)
        Me.lblcmVn115ah.TabIndex = 235
        Me.lblcmVn115ah.Text = "Ton"
        Me.lblcmVn115ah.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmVn115ah.Visible = False
        '
        'txtVn115ah
        '
        Me.txtVn115ah.BackColor = System.Drawing.Color.White
        Me.txtVn115ah.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVn115ah.Location = New System.Drawing.Point(938, 543)
        Me.txtVn115ah.Name = "txtVn115ah"
        Me.txtVn115ah.ReadOnly = True
        Me.txtVn115ah.Size = New System.Drawing.Size(60, 22)
        Me.txtVn115ah.TabIndex = 234
        Me.txtVn115ah.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtVn115ah.Visible = False
        '
        'pbxVn115ah
        '
        Me.pbxVn115ah.BackColor = System.Drawing.Color.White
        Me.pbxVn115ah.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxVn115ah.Image = CType(resources.GetObject("pbxVn115ah.Image"), System.Drawing.Image)
        Me.pbxVn115ah.Location = New System.Drawing.Point(634, 507)
        Me.pbxVn115ah.Name = "pbxVn115ah"
        Me.pbxVn115ah.Size = New System.Drawing.Size(301, 68)
        Me.pbxVn115ah.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxVn115ah.TabIndex = 233
        Me.pbxVn115ah.TabStop = False
        Me.pbxVn115ah.Visible = False
        '
        'lblSi11Ten
        '
        Me.lblSi11Ten.BackColor = System.Drawing.Color.Green
        Me.lblSi11Ten.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSi11Ten.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSi11Ten.ForeColor = System.Drawing.Color.White
        Me.lblSi11Ten.Location = New System.Drawing.Point(687, 272)
        Me.lblSi11Ten.Name = "lblSi11Ten"
        Me.lblSi11Ten.Size = New System.Drawing.Size(25, 25)
        Me.lblSi11Ten.TabIndex = 238
        Me.lblSi11Ten.Text = "Si"
        Me.lblSi11Ten.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSi11Ten.Visible = False
        '
        'pbxhtamenor11
        '
        Me.pbxhtamenor11.BackColor = System.Drawing.Color.White
        Me.pbxhtamenor11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxhtamenor11.Image = CType(resources.GetObject("pbxhtamenor11.Image"), System.Drawing.Image)
        Me.pbxhtamenor11.Location = New System.Drawing.Point(716, 268)
        Me.pbxhtamenor11.Name = "pbxhtamenor11"
        Me.pbxhtamenor11.Size = New System.Drawing.Size(143, 34)
        Me.pbxhtamenor11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxhtamenor11.TabIndex = 239
        Me.pbxhtamenor11.TabStop = False
        Me.pbxhtamenor11.Visible = False
        '
        'txtAabtpMenor
        '
        Me.txtAabtpMenor.BackColor = System.Drawing.Color.White
        Me.txtAabtpMenor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAabtpMenor.Image = CType(resources.GetObject("txtAabtpMenor.Image"), System.Drawing.Image)
        Me.txtAabtpMenor.Location = New System.Drawing.Point(7, 587)
        Me.txtAabtpMenor.Name = "txtAabtpMenor"
        Me.txtAabtpMenor.Size = New System.Drawing.Size(10, 10)
        Me.txtAabtpMenor.TabIndex = 250
        Me.txtAabtpMenor.TabStop = False
        Me.txtAabtpMenor.Visible = False
        '
        'pbxAabtMayor
        '
        Me.pbxAabtMayor.BackColor = System.Drawing.Color.White
        Me.pbxAabtMayor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxAabtMayor.Image = CType(resources.GetObject("pbxAabtMayor.Image"), System.Drawing.Image)
        Me.pbxAabtMayor.Location = New System.Drawing.Point(23, 587)
        Me.pbxAabtMayor.Name = "pbxAabtMayor"
        Me.pbxAabtMayor.Size = New System.Drawing.Size(10, 10)
        Me.pbxAabtMayor.TabIndex = 251
        Me.pbxAabtMayor.TabStop = False
        Me.pbxAabtMayor.Visible = False
        '
        'lblcmVnConInt
        '
        Me.lblcmVnConInt.BackColor = System.Drawing.Color.White
        Me.lblcmVnConInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmVnConInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmVnConInt.Location = New System.Drawing.Point(1036, 289)
        Me.lblcmVnConInt.Name = "lblcmVnConInt"
        Me.lblcmVnConInt.Size = New System.Drawing.Size(35, 21)
        Me.lblcmVnConInt.TabIndex = 260
        Me.lblcmVnConInt.Text = "kN"
        Me.lblcmVnConInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmVnConInt.Visible = False
        '
        'txtVnConInt
        '
        Me.txtVnConInt.BackColor = System.Drawing.Color.White
        Me.txtVnConInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVnConInt.Location = New System.Drawing.Point(979, 288)
        Me.txtVnConInt.Name = "txtVnConInt"
        Me.txtVnConInt.ReadOnly = True
        Me.txtVnConInt.Size = New System.Drawing.Size(55, 22)
        Me.txtVnConInt.TabIndex = 259
        Me.txtVnConInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtVnConInt.Visible = False
        '
        'lblcmVnCon
        '
        Me.lblcmVnCon.BackColor = System.Drawing.Color.White
        Me.lblcmVnCon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmVnCon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmVnCon.Location = New System.Drawing.Point(1036, 265)
        Me.lblcmVnCon.Name = "lblcmVnCon"
        Me.lblcmVnCon.Size = New System.Drawing.Size(35, 21)
        Me.lblcmVnCon.TabIndex = 258
        Me.lblcmVnCon.Text = "Ton"
        Me.lblcmVnCon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmVnCon.Visible = False
        '
        'txtVnCon
        '
        Me.txtVnCon.BackColor = System.Drawing.Color.White
        Me.txtVnCon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVnCon.Location = New System.Drawing.Point(979, 265)
        Me.txtVnCon.Name = "txtVnCon"
        Me.txtVnCon.ReadOnly = True
        Me.txtVnCon.Size = New System.Drawing.Size(55, 22)
        Me.txtVnCon.TabIndex = 257
        Me.txtVnCon.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtVnCon.Visible = False
        '
        'pbxVnCon
        '
        Me.pbxVnCon.BackColor = System.Drawing.Color.White
        Me.pbxVnCon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxVnCon.Image = CType(resources.GetObject("pbxVnCon.Image"), System.Drawing.Image)
        Me.pbxVnCon.Location = New System.Drawing.Point(868, 270)
        Me.pbxVnCon.Name = "pbxVnCon"
        Me.pbxVnCon.Size = New System.Drawing.Size(108, 30)
        Me.pbxVnCon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxVnCon.TabIndex = 256
        Me.pbxVnCon.TabStop = False
        Me.pbxVnCon.Visible = False
        '
        'lblLetreroRelacionMenores
        '
        Me.lblLetreroRelacionMenores.BackColor = System.Drawing.Color.Green
        Me.lblLetreroRelacionMenores.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroRelacionMenores.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroRelacionMenores.ForeColor = System.Drawing.Color.White
        Me.lblLetreroRelacionMenores.Location = New System.Drawing.Point(18, 515)
        Me.lblLetreroRelacionMenores.Name = "lblLetreroRelacionMenores"
        Me.lblLetreroRelacionMenores.Size = New System.Drawing.Size(117, 40)
        Me.lblLetreroRelacionMenores.TabIndex = 261
        Me.lblLetreroRelacionMenores.Text = "Las relaciones son menores."
        Me.lblLetreroRelacionMenores.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroRelacionMenores.Visible = False
        '
        'lblLetreroRelacionMayores
        '
        Me.lblLetreroRelacionMayores.BackColor = System.Drawing.Color.Green
        Me.lblLetreroRelacionMayores.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroRelacionMayores.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroRelacionMayores.ForeColor = System.Drawing.Color.White
        Me.lblLetreroRelacionMayores.Location = New System.Drawing.Point(513, 521)
        Me.lblLetreroRelacionMayores.Name = "lblLetreroRelacionMayores"
        Me.lblLetreroRelacionMayores.Size = New System.Drawing.Size(112, 40)
        Me.lblLetreroRelacionMayores.TabIndex = 262
        Me.lblLetreroRelacionMayores.Text = "Las relaciones son mayores."
        Me.lblLetreroRelacionMayores.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroRelacionMayores.Visible = False
        '
        'lblVrTen
        '
        Me.lblVrTen.BackColor = System.Drawing.Color.Red
        Me.lblVrTen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVrTen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVrTen.ForeColor = System.Drawing.Color.White
        Me.lblVrTen.Location = New System.Drawing.Point(44, 599)
        Me.lblVrTen.Name = "lblVrTen"
        Me.lblVrTen.Size = New System.Drawing.Size(299, 40)
        Me.lblVrTen.TabIndex = 268
        Me.lblVrTen.Text = "Resistencia al Cortante del alma con atiesadores y considerando Campo de Tensión"
        Me.lblVrTen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVrTen.Visible = False
        '
        'txtVrConInt
        '
        Me.txtVrConInt.BackColor = System.Drawing.Color.White
        Me.txtVrConInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVrConInt.Location = New System.Drawing.Point(830, 622)
        Me.txtVrConInt.Name = "txtVrConInt"
        Me.txtVrConInt.ReadOnly = True
        Me.txtVrConInt.Size = New System.Drawing.Size(68, 22)
        Me.txtVrConInt.TabIndex = 267
        Me.txtVrConInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtVrConInt.Visible = False
        '
        'lblcmVrConInt
        '
        Me.lblcmVrConInt.BackColor = System.Drawing.Color.White
        Me.lblcmVrConInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmVrConInt.Location = New System.Drawing.Point(900, 622)
        Me.lblcmVrConInt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmVrConInt.Name = "lblcmVrConInt"
        Me.lblcmVrConInt.Size = New System.Drawing.Size(34, 21)
        Me.lblcmVrConInt.TabIndex = 266
        Me.lblcmVrConInt.Text = "kN"
        Me.lblcmVrConInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmVrConInt.Visible = False
        '
        'lblcmVrCon
        '
        Me.lblcmVrCon.BackColor = System.Drawing.Color.White
        Me.lblcmVrCon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmVrCon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmVrCon.Location = New System.Drawing.Point(899, 599)
        Me.lblcmVrCon.Name = "lblcmVrCon"
        Me.lblcmVrCon.Size = New System.Drawing.Size(35, 21)
        Me.lblcmVrCon.TabIndex = 265
        Me.lblcmVrCon.Text = "Ton"
        Me.lblcmVrCon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmVrCon.Visible = False
        '
        'txtVrCon
        '
        Me.txtVrCon.BackColor = System.Drawing.Color.White
        Me.txtVrCon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVrCon.Location = New System.Drawing.Point(830, 599)
        Me.txtVrCon.Name = "txtVrCon"
        Me.txtVrCon.ReadOnly = True
        Me.txtVrCon.Size = New System.Drawing.Size(68, 22)
        Me.txtVrCon.TabIndex = 264
        Me.txtVrCon.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtVrCon.Visible = False
        '
        'pbxVrCon
        '
        Me.pbxVrCon.BackColor = System.Drawing.Color.White
        Me.pbxVrCon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxVrCon.Image = CType(resources.GetObject("pbxVrCon.Image"), System.Drawing.Image)
        Me.pbxVrCon.Location = New System.Drawing.Point(756, 605)
        Me.pbxVrCon.Name = "pbxVrCon"
        Me.pbxVrCon.Size = New System.Drawing.Size(73, 29)
        Me.pbxVrCon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxVrCon.TabIndex = 263
        Me.pbxVrCon.TabStop = False
        Me.pbxVrCon.Visible = False
        '
        'lblLetreroah3Tension
        '
        Me.lblLetreroah3Tension.BackColor = System.Drawing.Color.Red
        Me.lblLetreroah3Tension.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroah3Tension.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroah3Tension.ForeColor = System.Drawing.Color.White
        Me.lblLetreroah3Tension.Location = New System.Drawing.Point(408, 217)
        Me.lblLetreroah3Tension.Name = "lblLetreroah3Tension"
        Me.lblLetreroah3Tension.Size = New System.Drawing.Size(664, 30)
        Me.lblLetreroah3Tension.TabIndex = 269
        Me.lblLetreroah3Tension.Text = "Cuando la relación a / h < 3 se puede considerar la acción del Campo de Tensión"
        Me.lblLetreroah3Tension.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroah3Tension.Visible = False
        '
        'pbxVnSin
        '
        Me.pbxVnSin.BackColor = System.Drawing.Color.White
        Me.pbxVnSin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxVnSin.Image = CType(resources.GetObject("pbxVnSin.Image"), System.Drawing.Image)
        Me.pbxVnSin.Location = New System.Drawing.Point(869, 164)
        Me.pbxVnSin.Name = "pbxVnSin"
        Me.pbxVnSin.Size = New System.Drawing.Size(108, 30)
        Me.pbxVnSin.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxVnSin.TabIndex = 271
        Me.pbxVnSin.TabStop = False
        Me.pbxVnSin.Visible = False
        '
        'grbDimensiones
        '
        Me.grbDimensiones.BackColor = System.Drawing.Color.Black
        Me.grbDimensiones.Controls.Add(Me.txth3PL)
        Me.grbDimensiones.Controls.Add(Me.lblcmh3PL)
        Me.grbDimensiones.Controls.Add(Me.lblh3PL)
        Me.grbDimensiones.Controls.Add(Me.txtta3PL)
        Me.grbDimensiones.Controls.Add(Me.txtd3PL)
        Me.grbDimensiones.Controls.Add(Me.txttp3PL)
        Me.grbDimensiones.Controls.Add(Me.txtb3PL)
        Me.grbDimensiones.Controls.Add(Me.lblcmtp3PL)
        Me.grbDimensiones.Controls.Add(Me.lblcmta3PL)
        Me.grbDimensiones.Controls.Add(Me.lblb3PL)
        Me.grbDimensiones.Controls.Add(Me.lblcmbp)
        Me.grbDimensiones.Controls.Add(Me.lblcmd3PL)
        Me.grbDimensiones.Controls.Add(Me.lblta3PL)
        Me.grbDimensiones.Controls.Add(Me.lbltp3PL)
        Me.grbDimensiones.Controls.Add(Me.lbld3PL)
        Me.grbDimensiones.ForeColor = System.Drawing.Color.White
        Me.grbDimensiones.Location = New System.Drawing.Point(21, 191)
        Me.grbDimensiones.Name = "grbDimensiones"
        Me.grbDimensiones.Size = New System.Drawing.Size(162, 142)
        Me.grbDimensiones.TabIndex = 125
        Me.grbDimensiones.TabStop = False
        Me.grbDimensiones.Text = "Dimensiones"
        '
        'txth3PL
        '
        Me.txth3PL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txth3PL.ForeColor = System.Drawing.Color.Black
        Me.txth3PL.Location = New System.Drawing.Point(50, 88)
        Me.txth3PL.Name = "txth3PL"
        Me.txth3PL.Size = New System.Drawing.Size(68, 22)
        Me.txth3PL.TabIndex = 65
        Me.txth3PL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcmh3PL
        '
        Me.lblcmh3PL.BackColor = System.Drawing.Color.White
        Me.lblcmh3PL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmh3PL.ForeColor = System.Drawing.Color.Black
        Me.lblcmh3PL.Location = New System.Drawing.Point(117, 88)
        Me.lblcmh3PL.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmh3PL.Name = "lblcmh3PL"
        Me.lblcmh3PL.Size = New System.Drawing.Size(35, 22)
        Me.lblcmh3PL.TabIndex = 67
        Me.lblcmh3PL.Text = "cm"
        Me.lblcmh3PL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblh3PL
        '
        Me.lblh3PL.BackColor = System.Drawing.Color.White
        Me.lblh3PL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblh3PL.ForeColor = System.Drawing.Color.Black
        Me.lblh3PL.Location = New System.Drawing.Point(8, 88)
        Me.lblh3PL.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblh3PL.Name = "lblh3PL"
        Me.lblh3PL.Size = New System.Drawing.Size(43, 22)
        Me.lblh3PL.TabIndex = 66
        Me.lblh3PL.Text = "h"
        Me.lblh3PL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtta3PL
        '
        Me.txtta3PL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtta3PL.ForeColor = System.Drawing.Color.Black
        Me.txtta3PL.Location = New System.Drawing.Point(50, 110)
        Me.txtta3PL.Name = "txtta3PL"
        Me.txtta3PL.Size = New System.Drawing.Size(68, 22)
        Me.txtta3PL.TabIndex = 4
        Me.txtta3PL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtd3PL
        '
        Me.txtd3PL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtd3PL.ForeColor = System.Drawing.Color.Black
        Me.txtd3PL.Location = New System.Drawing.Point(50, 66)
        Me.txtd3PL.Name = "txtd3PL"
        Me.txtd3PL.Size = New System.Drawing.Size(68, 22)
        Me.txtd3PL.TabIndex = 3
        Me.txtd3PL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txttp3PL
        '
        Me.txttp3PL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttp3PL.ForeColor = System.Drawing.Color.Black
        Me.txttp3PL.Location = New System.Drawing.Point(50, 44)
        Me.txttp3PL.Name = "txttp3PL"
        Me.txttp3PL.Size = New System.Drawing.Size(68, 22)
        Me.txttp3PL.TabIndex = 2
        Me.txttp3PL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtb3PL
        '
        Me.txtb3PL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtb3PL.ForeColor = System.Drawing.Color.Black
        Me.txtb3PL.Location = New System.Drawing.Point(50, 22)
        Me.txtb3PL.Name = "txtb3PL"
        Me.txtb3PL.Size = New System.Drawing.Size(68, 22)
        Me.txtb3PL.TabIndex = 1
        Me.txtb3PL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcmtp3PL
        '
        Me.lblcmtp3PL.BackColor = System.Drawing.Color.White
        Me.lblcmtp3PL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmtp3PL.ForeColor = System.Drawing.Color.Black
        Me.lblcmtp3PL.Location = New System.Drawing.Point(117, 44)
        Me.lblcmtp3PL.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmtp3PL.Name = "lblcmtp3PL"
        Me.lblcmtp3PL.Size = New System.Drawing.Size(35, 22)
        Me.lblcmtp3PL.TabIndex = 58
        Me.lblcmtp3PL.Text = "cm"
        Me.lblcmtp3PL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblcmta3PL
        '
        Me.lblcmta3PL.BackColor = System.Drawing.Color.White
        Me.lblcmta3PL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmta3PL.ForeColor = System.Drawing.Color.Black
        Me.lblcmta3PL.Location = New System.Drawing.Point(117, 110)
        Me.lblcmta3PL.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmta3PL.Name = "lblcmta3PL"
        Me.lblcmta3PL.Size = New System.Drawing.Size(35, 22)
        Me.lblcmta3PL.TabIndex = 64
        Me.lblcmta3PL.Text = "cm"
        Me.lblcmta3PL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblb3PL
        '
        Me.lblb3PL.BackColor = System.Drawing.Color.White
        Me.lblb3PL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblb3PL.ForeColor = System.Drawing.Color.Black
        Me.lblb3PL.Location = New System.Drawing.Point(8, 22)
        Me.lblb3PL.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblb3PL.Name = "lblb3PL"
        Me.lblb3PL.Size = New System.Drawing.Size(43, 22)
        Me.lblb3PL.TabIndex = 53
        Me.lblb3PL.Text = "bp"
        Me.lblb3PL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblcmbp
        '
        Me.lblcmbp.BackColor = System.Drawing.Color.White
        Me.lblcmbp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmbp.ForeColor = System.Drawing.Color.Black
        Me.lblcmbp.Location = New System.Drawing.Point(117, 22)
        Me.lblcmbp.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmbp.Name = "lblcmbp"
        Me.lblcmbp.Size = New System.Drawing.Size(35, 22)
        Me.lblcmbp.TabIndex = 55
        Me.lblcmbp.Text = "cm"
        Me.lblcmbp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblcmd3PL
        '
        Me.lblcmd3PL.BackColor = System.Drawing.Color.White
        Me.lblcmd3PL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmd3PL.ForeColor = System.Drawing.Color.Black
        Me.lblcmd3PL.Location = New System.Drawing.Point(117, 66)
        Me.lblcmd3PL.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmd3PL.Name = "lblcmd3PL"
        Me.lblcmd3PL.Size = New System.Drawing.Size(35, 22)
        Me.lblcmd3PL.TabIndex = 61
        Me.lblcmd3PL.Text = "cm"
        Me.lblcmd3PL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblta3PL
        '
        Me.lblta3PL.BackColor = System.Drawing.Color.White
        Me.lblta3PL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblta3PL.ForeColor = System.Drawing.Color.Black
        Me.lblta3PL.Location = New System.Drawing.Point(8, 110)
        Me.lblta3PL.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblta3PL.Name = "lblta3PL"
        Me.lblta3PL.Size = New System.Drawing.Size(43, 22)
        Me.lblta3PL.TabIndex = 62
        Me.lblta3PL.Text = "ta"
        Me.lblta3PL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbltp3PL
        '
        Me.lbltp3PL.BackColor = System.Drawing.Color.White
        Me.lbltp3PL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltp3PL.ForeColor = System.Drawing.Color.Black
        Me.lbltp3PL.Location = New System.Drawing.Point(8, 44)
        Me.lbltp3PL.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltp3PL.Name = "lbltp3PL"
        Me.lbltp3PL.Size = New System.Drawing.Size(43, 22)
        Me.lbltp3PL.TabIndex = 56
        Me.lbltp3PL.Text = "tp"
        Me.lbltp3PL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbld3PL
        '
        Me.lbld3PL.BackColor = System.Drawing.Color.White
        Me.lbld3PL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbld3PL.ForeColor = System.Drawing.Color.Black
        Me.lbld3PL.Location = New System.Drawing.Point(8, 66)
        Me.lbld3PL.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbld3PL.Name = "lbld3PL"
        Me.lbld3PL.Size = New System.Drawing.Size(43, 22)
        Me.lbld3PL.TabIndex = 59
        Me.lbld3PL.Text = "d"
        Me.lbld3PL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLetreroMayor11
        '
        Me.lblLetreroMayor11.BackColor = System.Drawing.Color.Green
        Me.lblLetreroMayor11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroMayor11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroMayor11.ForeColor = System.Drawing.Color.White
        Me.lblLetreroMayor11.Location = New System.Drawing.Point(427, 335)
        Me.lblLetreroMayor11.Name = "lblLetreroMayor11"
        Me.lblLetreroMayor11.Size = New System.Drawing.Size(99, 56)
        Me.lblLetreroMayor11.TabIndex = 272
        Me.lblLetreroMayor11.Text = "h / ta es mayor se calcula el siguiente límite "
        Me.lblLetreroMayor11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroMayor11.Visible = False
        '
        'lblLetrero11
        '
        Me.lblLetrero11.BackColor = System.Drawing.Color.Green
        Me.lblLetrero11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetrero11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetrero11.ForeColor = System.Drawing.Color.White
        Me.lblLetrero11.Location = New System.Drawing.Point(426, 263)
        Me.lblLetrero11.Name = "lblLetrero11"
        Me.lblLetrero11.Size = New System.Drawing.Size(122, 40)
        Me.lblLetrero11.TabIndex = 273
        Me.lblLetrero11.Text = "Se calcula el límite superior de h / ta"
        Me.lblLetrero11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetrero11.Visible = False
        '
        'pbxAabtmenor
        '
        Me.pbxAabtmenor.BackColor = System.Drawing.Color.White
        Me.pbxAabtmenor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxAabtmenor.Image = CType(resources.GetObject("pbxAabtmenor.Image"), System.Drawing.Image)
        Me.pbxAabtmenor.Location = New System.Drawing.Point(1072, 500)
        Me.pbxAabtmenor.Name = "pbxAabtmenor"
        Me.pbxAabtmenor.Size = New System.Drawing.Size(10, 10)
        Me.pbxAabtmenor.TabIndex = 274
        Me.pbxAabtmenor.TabStop = False
        Me.pbxAabtmenor.Visible = False
        '
        'pbx3PL
        '
        Me.pbx3PL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbx3PL.Image = CType(resources.GetObject("pbx3PL.Image"), System.Drawing.Image)
        Me.pbx3PL.Location = New System.Drawing.Point(208, 24)
        Me.pbx3PL.Name = "pbx3PL"
        Me.pbx3PL.Size = New System.Drawing.Size(159, 159)
        Me.pbx3PL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbx3PL.TabIndex = 140
        Me.pbx3PL.TabStop = False
        '
        'frmIRCortante2016
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1084, 662)
        Me.Controls.Add(Me.pbxAabtmenor)
        Me.Controls.Add(Me.lblLetrero11)
        Me.Controls.Add(Me.lblLetreroMayor11)
        Me.Controls.Add(Me.grbSeccionAtiesadores)
        Me.Controls.Add(Me.grbSeccionIR)
        Me.Controls.Add(Me.pbxVnSin)
        Me.Controls.Add(Me.lblLetreroah3Tension)
        Me.Controls.Add(Me.lblVrTen)
        Me.Controls.Add(Me.txtVrConInt)
        Me.Controls.Add(Me.lblcmVrConInt)
        Me.Controls.Add(Me.lblcmVrCon)
        Me.Controls.Add(Me.txtVrCon)
        Me.Controls.Add(Me.pbxVrCon)
        Me.Controls.Add(Me.lblLetreroRelacionMayores)
        Me.Controls.Add(Me.lblLetreroRelacionMenores)
        Me.Controls.Add(Me.lblcmVnConInt)
        Me.Controls.Add(Me.txtVnConInt)
        Me.Controls.Add(Me.lblcmVnCon)
        Me.Controls.Add(Me.txtVnCon)
        Me.Controls.Add(Me.pbxVnCon)
        Me.Controls.Add(Me.pbxAabtMayor)
        Me.Controls.Add(Me.txtAabtpMenor)
        Me.Controls.Add(Me.pbxhtamenor11)
        Me.Controls.Add(Me.lblSi11Ten)
        Me.Controls.Add(Me.lblcmVn115ahInt)
        Me.Controls.Add(Me.txtVn115ahInt)
        Me.Controls.Add(Me.lblcmVn115ah)
        Me.Controls.Add(Me.txtVn115ah)
        Me.Controls.Add(Me.pbxVn115ah)
        Me.Controls.Add(Me.txtCv211)
        Me.Controls.Add(Me.pbxCv211)
        Me.Controls.Add(Me.pbxVr10)
        Me.Controls.Add(Me.pbxhta11Mayor)
        Me.Controls.Add(Me.pbxta11menor)
        Me.Controls.Add(Me.lblAcero)
        Me.Controls.Add(Me.lblResistenciaCon)
        Me.Controls.Add(Me.lblPeralteAlma)
        Me.Controls.Add(Me.lblSeparacion)
        Me.Controls.Add(Me.txth)
        Me.Controls.Add(Me.lblh)
        Me.Controls.Add(Me.lblLetreroConAtiesadores)
        Me.Controls.Add(Me.pbxMayor246)
        Me.Controls.Add(Me.pbxMenor246)
        Me.Controls.Add(Me.pbx10Vn)
        Me.Controls.Add(Me.lblcmVnTInt)
        Me.Controls.Add(Me.txtVnTInt)
        Me.Controls.Add(Me.lblcmVrPerfilInt)
        Me.Controls.Add(Me.txtVrPerfilInt)
        Me.Controls.Add(Me.txtVrTenInt)
        Me.Controls.Add(Me.lblcmVnPerfilInt)
        Me.Controls.Add(Me.txtVnPerfilInt)
        Me.Controls.Add(Me.lblcmVrTenInt)
        Me.Controls.Add(Me.lblcmVnSinInt)
        Me.Controls.Add(Me.txtVnSinInt)
        Me.Controls.Add(Me.lblcmFyInt)
        Me.Controls.Add(Me.txtFyInt)
        Me.Controls.Add(Me.pbxTextoSinAtiesadores)
        Me.Controls.Add(Me.pbxTexto1)
        Me.Controls.Add(Me.pbxSeccion3PL)
        Me.Controls.Add(Me.pbxabtmenor)
        Me.Controls.Add(Me.pbxabtmayor)
        Me.Controls.Add(Me.pbxhbmenor)
        Me.Controls.Add(Me.pbxhbmayor)
        Me.Controls.Add(Me.pbxah3menor)
        Me.Controls.Add(Me.pbxah3mayor)
        Me.Controls.Add(Me.txtAabt)
        Me.Controls.Add(Me.pbxAabt)
        Me.Controls.Add(Me.txthb6)
        Me.Controls.Add(Me.pbxhb6)
        Me.Controls.Add(Me.pbxah3)
        Me.Controls.Add(Me.txtaa)
        Me.Controls.Add(Me.lblaa)
        Me.Controls.Add(Me.txtaentreh)
        Me.Controls.Add(Me.txtha)
        Me.Controls.Add(Me.lblaentreh)
        Me.Controls.Add(Me.lblha)
        Me.Controls.Add(Me.lblkv5)
        Me.Controls.Add(Me.pbxTexto1a)
        Me.Controls.Add(Me.pbxVr09)
        Me.Controls.Add(Me.pbx224Mayor)
        Me.Controls.Add(Me.lblSi137)
        Me.Controls.Add(Me.lblSiDoble)
        Me.Controls.Add(Me.lblcmVnSin)
        Me.Controls.Add(Me.txtVnSin)
        Me.Controls.Add(Me.lblSi)
        Me.Controls.Add(Me.pbxAhMenor)
        Me.Controls.Add(Me.pbxhtMayor)
        Me.Controls.Add(Me.lblCondicionesTension)
        Me.Controls.Add(Me.pbxhta224)
        Me.Controls.Add(Me.pbxhtMenorMayor)
        Me.Controls.Add(Me.lblcmFy)
        Me.Controls.Add(Me.txtFy)
        Me.Controls.Add(Me.lblFy)
        Me.Controls.Add(Me.lblcmVnPerfil)
        Me.Controls.Add(Me.txtVnPerfil)
        Me.Controls.Add(Me.pbxVnPerfil)
        Me.Controls.Add(Me.pbxTextoAlmasAtiesadas)
        Me.Controls.Add(Me.pbxTexto2)
        Me.Controls.Add(Me.pbxSeccionIR)
        Me.Controls.Add(Me.lblAtiesadores)
        Me.Controls.Add(Me.txt11)
        Me.Controls.Add(Me.pbx11)
        Me.Controls.Add(Me.txt224)
        Me.Controls.Add(Me.pbx224)
        Me.Controls.Add(Me.pbxTextoCampoTension)
        Me.Controls.Add(Me.pbxEjemplo3PL)
        Me.Controls.Add(Me.pbxEjemploIR)
        Me.Controls.Add(Me.btnAdelante)
        Me.Controls.Add(Me.lblPerfilIR)
        Me.Controls.Add(Me.lblcmVnT)
        Me.Controls.Add(Me.txtVnT)
        Me.Controls.Add(Me.txtkv)
        Me.Controls.Add(Me.pbxVnT115)
        Me.Controls.Add(Me.pbxkv)
        Me.Controls.Add(Me.lblCv)
        Me.Controls.Add(Me.lblcmVrPerfil)
        Me.Controls.Add(Me.txtVrPerfil)
        Me.Controls.Add(Me.pbxVrPerfil)
        Me.Controls.Add(Me.lblcmVrTen)
        Me.Controls.Add(Me.txtVrTen)
        Me.Controls.Add(Me.txtCv151)
        Me.Controls.Add(Me.txt137)
        Me.Controls.Add(Me.txtCv11)
        Me.Controls.Add(Me.pbxCv11)
        Me.Controls.Add(Me.pbx137)
        Me.Controls.Add(Me.pbxCv2151)
        Me.Controls.Add(Me.pbxVrTen)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmIRCortante2016"
        Me.Text = "Cortante en vigas IR según AISC 2016"
        CType(Me.pbxVrTen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxCv2151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxCv11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxVrPerfil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxkv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxVnT115, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbSeccionAtiesadores.ResumeLayout(False)
        Me.grbSeccionAtiesadores.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxEjemploIR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxEjemplo3PL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoCampoTension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx224, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxSeccionIR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoAlmasAtiesadas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxVnPerfil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxhtMenorMayor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxhta224, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxhtMayor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxAhMenor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx224Mayor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxVr09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto1a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxah3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxhb6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxAabt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxah3mayor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxah3menor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxhbmayor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxhbmenor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxabtmayor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxabtmenor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxSeccion3PL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbSeccionIR.ResumeLayout(False)
        Me.grbSeccionIR.PerformLayout()
        Me.grbMedidas.ResumeLayout(False)
        Me.grbMedidas.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoSinAtiesadores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx10Vn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMenor246, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMayor246, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxta11menor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxhta11Mayor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxVr10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxCv211, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxVn115ah, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxhtamenor11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAabtpMenor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxAabtMayor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxVnCon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxVrCon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxVnSin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbDimensiones.ResumeLayout(False)
        Me.grbDimensiones.PerformLayout()
        CType(Me.pbxAabtmenor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx3PL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

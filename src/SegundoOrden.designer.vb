Partial Class SegundoOrden
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SegundoOrden))
        Me.lblLetreroInicial = New System.Windows.Forms.Label()
        Me.lblAltura = New System.Windows.Forms.Label()
        Me.lblL = New System.Windows.Forms.Label()
        Me.txtL = New System.Windows.Forms.TextBox()
        Me.lblcmL = New System.Windows.Forms.Label()
        Me.lblCargaVertical = New System.Windows.Forms.Label()
        Me.lblPstory = New System.Windows.Forms.Label()
        Me.txtPstory = New System.Windows.Forms.TextBox()
        Me.lblcmPstory = New System.Windows.Forms.Label()
        Me.txtPstoryInt = New System.Windows.Forms.TextBox()
        Me.lblcmPstoryInt = New System.Windows.Forms.Label()
        Me.lblPAxial = New System.Windows.Forms.Label()
        Me.lblPnt = New System.Windows.Forms.Label()
        Me.txtPnt = New System.Windows.Forms.TextBox()
        Me.lblcmPnt = New System.Windows.Forms.Label()
        Me.txtPntInt = New System.Windows.Forms.TextBox()
        Me.lblcmPntInt = New System.Windows.Forms.Label()
        Me.grbX = New System.Windows.Forms.GroupBox()
        Me.lblCortanteHx = New System.Windows.Forms.Label()
        Me.lblHx = New System.Windows.Forms.Label()
        Me.txtHx = New System.Windows.Forms.TextBox()
        Me.lblcmHx = New System.Windows.Forms.Label()
        Me.txtHxInt = New System.Windows.Forms.TextBox()
        Me.lblcmHxInt = New System.Windows.Forms.Label()
        Me.lblPx = New System.Windows.Forms.Label()
        Me.lblPltx = New System.Windows.Forms.Label()
        Me.txtPltx = New System.Windows.Forms.TextBox()
        Me.lblcmPltx = New System.Windows.Forms.Label()
        Me.txtPltxInt = New System.Windows.Forms.TextBox()
        Me.lblcmPltxInt = New System.Windows.Forms.Label()
        Me.lblMCVX = New System.Windows.Forms.Label()
        Me.lblMntx = New System.Windows.Forms.Label()
        Me.txtMntx = New System.Windows.Forms.TextBox()
        Me.lblcmMntx = New System.Windows.Forms.Label()
        Me.txtMntxInt = New System.Windows.Forms.TextBox()
        Me.lblcmMntxInt = New System.Windows.Forms.Label()
        Me.lblMCHX = New System.Windows.Forms.Label()
        Me.lblMltx = New System.Windows.Forms.Label()
        Me.txtMltx = New System.Windows.Forms.TextBox()
        Me.lblcmMltx = New System.Windows.Forms.Label()
        Me.txtMltxInt = New System.Windows.Forms.TextBox()
        Me.lblcmMltxInt = New System.Windows.Forms.Label()
        Me.lblDespX = New System.Windows.Forms.Label()
        Me.lblDeltaX = New System.Windows.Forms.Label()
        Me.txtDeltaX = New System.Windows.Forms.TextBox()
        Me.lblcmDeltaX = New System.Windows.Forms.Label()
        Me.grbY = New System.Windows.Forms.GroupBox()
        Me.lblCortanteHy = New System.Windows.Forms.Label()
        Me.lblHy = New System.Windows.Forms.Label()
        Me.txtHy = New System.Windows.Forms.TextBox()
        Me.lblcmHy = New System.Windows.Forms.Label()
        Me.txtHyInt = New System.Windows.Forms.TextBox()
        Me.lblcmHyInt = New System.Windows.Forms.Label()
        Me.lblPy = New System.Windows.Forms.Label()
        Me.lblPlty = New System.Windows.Forms.Label()
        Me.txtPlty = New System.Windows.Forms.TextBox()
        Me.lblcmPlty = New System.Windows.Forms.Label()
        Me.txtPltyInt = New System.Windows.Forms.TextBox()
        Me.lblcmPltyInt = New System.Windows.Forms.Label()
        Me.lblMCVY = New System.Windows.Forms.Label()
        Me.lblMntY = New System.Windows.Forms.Label()
        Me.txtMntY = New System.Windows.Forms.TextBox()
        Me.lblcmMntY = New System.Windows.Forms.Label()
        Me.txtMntYInt = New System.Windows.Forms.TextBox()
        Me.lblcmMntYInt = New System.Windows.Forms.Label()
        Me.lblMCHY = New System.Windows.Forms.Label()
        Me.lblMltY = New System.Windows.Forms.Label()
        Me.txtMltY = New System.Windows.Forms.TextBox()
        Me.lblcmMltY = New System.Windows.Forms.Label()
        Me.txtMltYInt = New System.Windows.Forms.TextBox()
        Me.lblcmMltYInt = New System.Windows.Forms.Label()
        Me.lblDespY = New System.Windows.Forms.Label()
        Me.lblDeltaY = New System.Windows.Forms.Label()
        Me.txtDeltaY = New System.Windows.Forms.TextBox()
        Me.lblcmDeltaY = New System.Windows.Forms.Label()
        Me.pbxTexto = New System.Windows.Forms.PictureBox()
        Me.pbxEjemplo = New System.Windows.Forms.PictureBox()
        Me.lblLetreroFactoresAmplificacion = New System.Windows.Forms.Label()
        Me.lblRm = New System.Windows.Forms.Label()
        Me.pbxPeX = New System.Windows.Forms.PictureBox()
        Me.txtPeX = New System.Windows.Forms.TextBox()
        Me.lblcmPeX = New System.Windows.Forms.Label()
        Me.txtPeXInt = New System.Windows.Forms.TextBox()
        Me.lblcmPeXInt = New System.Windows.Forms.Label()
        Me.lblLetreroB2x = New System.Windows.Forms.Label()
        Me.pbxB2x = New System.Windows.Forms.PictureBox()
        Me.txtB2x = New System.Windows.Forms.TextBox()
        Me.lblKx = New System.Windows.Forms.Label()
        Me.lblLx = New System.Windows.Forms.Label()
        Me.txtLx = New System.Windows.Forms.TextBox()
        Me.lblcmLx = New System.Windows.Forms.Label()
        Me.lblIx = New System.Windows.Forms.Label()
        Me.txtIx = New System.Windows.Forms.TextBox()
        Me.lblcmIx = New System.Windows.Forms.Label()
        Me.lblK1 = New System.Windows.Forms.Label()
        Me.lblCm = New System.Windows.Forms.Label()
        Me.lblEulerX = New System.Windows.Forms.Label()
        Me.pbxPe1x = New System.Windows.Forms.PictureBox()
        Me.txtPe1x = New System.Windows.Forms.TextBox()
        Me.lblcmPe1x = New System.Windows.Forms.Label()
        Me.txtPe1xInt = New System.Windows.Forms.TextBox()
        Me.lblcmPe1xInt = New System.Windows.Forms.Label()
        Me.lblLetreroB1X = New System.Windows.Forms.Label()
        Me.pbxB1x = New System.Windows.Forms.PictureBox()
        Me.txtB1x = New System.Windows.Forms.TextBox()
        Me.lblLetreroMxuox = New System.Windows.Forms.Label()
        Me.pbxMrx = New System.Windows.Forms.PictureBox()
        Me.txtMrx = New System.Windows.Forms.TextBox()
        Me.lblcmMrx = New System.Windows.Forms.Label()
        Me.txtMrxInt = New System.Windows.Forms.TextBox()
        Me.lblcmMrxInt = New System.Windows.Forms.Label()
        Me.lblEulerY = New System.Windows.Forms.Label()
        Me.pbxPeY = New System.Windows.Forms.PictureBox()
        Me.txtPeY = New System.Windows.Forms.TextBox()
        Me.lblcmPeY = New System.Windows.Forms.Label()
        Me.txtPeYInt = New System.Windows.Forms.TextBox()
        Me.lblcmPeYInt = New System.Windows.Forms.Label()
        Me.lblLetreroB2y = New System.Windows.Forms.Label()
        Me.pbxB2y = New System.Windows.Forms.PictureBox()
        Me.txtB2y = New System.Windows.Forms.TextBox()
        Me.lblLy = New System.Windows.Forms.Label()
        Me.txtLy = New System.Windows.Forms.TextBox()
        Me.lblcmLy = New System.Windows.Forms.Label()
        Me.lblIy = New System.Windows.Forms.Label()
        Me.txtIy = New System.Windows.Forms.TextBox()
        Me.lblcmIy = New System.Windows.Forms.Label()
        Me.lblLetreroEulenEntreY = New System.Windows.Forms.Label()
        Me.pbxPe1y = New System.Windows.Forms.PictureBox()
        Me.txtPe1y = New System.Windows.Forms.TextBox()
        Me.lblcmPe1y = New System.Windows.Forms.Label()
        Me.txtPe1yInt = New System.Windows.Forms.TextBox()
        Me.lblcmPe1yInt = New System.Windows.Forms.Label()
        Me.lblLetreroB1Y = New System.Windows.Forms.Label()
        Me.pbxB1y = New System.Windows.Forms.PictureBox()
        Me.txtB1y = New System.Windows.Forms.TextBox()
        Me.lblLetreroMxuoy = New System.Windows.Forms.Label()
        Me.pbxMry = New System.Windows.Forms.PictureBox()
        Me.txtMry = New System.Windows.Forms.TextBox()
        Me.lblcmMry = New System.Windows.Forms.Label()
        Me.txtMryInt = New System.Windows.Forms.TextBox()
        Me.lblcmMryInt = New System.Windows.Forms.Label()
        Me.lblLetreroPr = New System.Windows.Forms.Label()
        Me.pbxPr = New System.Windows.Forms.PictureBox()
        Me.txtPr = New System.Windows.Forms.TextBox()
        Me.lblcmPr = New System.Windows.Forms.Label()
        Me.txtPrInt = New System.Windows.Forms.TextBox()
        Me.lblcmPrInt = New System.Windows.Forms.Label()
        Me.btnTexto = New System.Windows.Forms.Button()
        Me.btnCargas = New System.Windows.Forms.Button()
        Me.btnAdelante = New System.Windows.Forms.Button()
        Me.pbxTextoB2 = New System.Windows.Forms.PictureBox()
        Me.pbxTextoB1 = New System.Windows.Forms.PictureBox()
        Me.pbxTextoMrx = New System.Windows.Forms.PictureBox()
        Me.pbxTextoCm = New System.Windows.Forms.PictureBox()
        Me.pbxTextoFinal = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.grbX.SuspendLayout()
        Me.grbY.SuspendLayout()
        CType(Me.pbxTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxEjemplo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxPeX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxB2x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxPe1x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxB1x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMrx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxPeY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxB2y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxPe1y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxB1y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxPr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoMrx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoCm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoFinal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblLetreroInicial
        '
        Me.lblLetreroInicial.Location = New System.Drawing.Point(10, 10)
        Me.lblLetreroInicial.Name = "lblLetreroInicial"
        Me.lblLetreroInicial.Size = New System.Drawing.Size(1000, 20)
        Me.lblLetreroInicial.TabIndex = 0
        Me.lblLetreroInicial.Text = "Efectos de segundo orden por amplificación de momentos (AISC 2016, Apéndice 8): anota los datos y presiona Adelante"
        Me.lblLetreroInicial.Visible = False
        '
        'lblAltura
        '
        Me.lblAltura.Location = New System.Drawing.Point(10, 43)
        Me.lblAltura.Name = "lblAltura"
        Me.lblAltura.Size = New System.Drawing.Size(240, 20)
        Me.lblAltura.TabIndex = 1
        Me.lblAltura.Text = "Altura del entrepiso"
        Me.lblAltura.Visible = False
        '
        'lblL
        '
        Me.lblL.Location = New System.Drawing.Point(250, 43)
        Me.lblL.Name = "lblL"
        Me.lblL.Size = New System.Drawing.Size(55, 20)
        Me.lblL.TabIndex = 2
        Me.lblL.Text = "L ="
        Me.lblL.Visible = False
        '
        'txtL
        '
        Me.txtL.Location = New System.Drawing.Point(310, 40)
        Me.txtL.Name = "txtL"
        Me.txtL.Size = New System.Drawing.Size(70, 20)
        Me.txtL.TabIndex = 3
        Me.txtL.Visible = False
        '
        'lblcmL
        '
        Me.lblcmL.Location = New System.Drawing.Point(383, 43)
        Me.lblcmL.Name = "lblcmL"
        Me.lblcmL.Size = New System.Drawing.Size(40, 20)
        Me.lblcmL.TabIndex = 4
        Me.lblcmL.Text = "cm"
        Me.lblcmL.Visible = False
        '
        'lblCargaVertical
        '
        Me.lblCargaVertical.Location = New System.Drawing.Point(10, 73)
        Me.lblCargaVertical.Name = "lblCargaVertical"
        Me.lblCargaVertical.Size = New System.Drawing.Size(240, 20)
        Me.lblCargaVertical.TabIndex = 5
        Me.lblCargaVertical.Text = "Carga vertical total del entrepiso"
        Me.lblCargaVertical.Visible = False
        '
        'lblPstory
        '
        Me.lblPstory.Location = New System.Drawing.Point(250, 73)
        Me.lblPstory.Name = "lblPstory"
        Me.lblPstory.Size = New System.Drawing.Size(55, 20)
        Me.lblPstory.TabIndex = 6
        Me.lblPstory.Text = "Pstory ="
        Me.lblPstory.Visible = False
        '
        'txtPstory
        '
        Me.txtPstory.Location = New System.Drawing.Point(310, 70)
        Me.txtPstory.Name = "txtPstory"
        Me.txtPstory.Size = New System.Drawing.Size(70, 20)
        Me.txtPstory.TabIndex = 7
        Me.txtPstory.Visible = False
        '
        'lblcmPstory
        '
        Me.lblcmPstory.Location = New System.Drawing.Point(383, 73)
        Me.lblcmPstory.Name = "lblcmPstory"
        Me.lblcmPstory.Size = New System.Drawing.Size(40, 20)
        Me.lblcmPstory.TabIndex = 8
        Me.lblcmPstory.Text = "Ton"
        Me.lblcmPstory.Visible = False
        '
        'txtPstoryInt
        '
        Me.txtPstoryInt.Location = New System.Drawing.Point(426, 70)
        Me.txtPstoryInt.Name = "txtPstoryInt"
        Me.txtPstoryInt.ReadOnly = True
        Me.txtPstoryInt.Size = New System.Drawing.Size(70, 20)
        Me.txtPstoryInt.TabIndex = 9
        Me.txtPstoryInt.Visible = False
        '
        'lblcmPstoryInt
        '
        Me.lblcmPstoryInt.Location = New System.Drawing.Point(499, 73)
        Me.lblcmPstoryInt.Name = "lblcmPstoryInt"
        Me.lblcmPstoryInt.Size = New System.Drawing.Size(45, 20)
        Me.lblcmPstoryInt.TabIndex = 10
        Me.lblcmPstoryInt.Text = "kN"
        Me.lblcmPstoryInt.Visible = False
        '
        'lblPAxial
        '
        Me.lblPAxial.Location = New System.Drawing.Point(10, 103)
        Me.lblPAxial.Name = "lblPAxial"
        Me.lblPAxial.Size = New System.Drawing.Size(240, 20)
        Me.lblPAxial.TabIndex = 11
        Me.lblPAxial.Text = "Carga axial de la columna por carga vertical"
        Me.lblPAxial.Visible = False
        '
        'lblPnt
        '
        Me.lblPnt.Location = New System.Drawing.Point(250, 103)
        Me.lblPnt.Name = "lblPnt"
        Me.lblPnt.Size = New System.Drawing.Size(55, 20)
        Me.lblPnt.TabIndex = 12
        Me.lblPnt.Text = "Pnt ="
        Me.lblPnt.Visible = False
        '
        'txtPnt
        '
        Me.txtPnt.Location = New System.Drawing.Point(310, 100)
        Me.txtPnt.Name = "txtPnt"
        Me.txtPnt.Size = New System.Drawing.Size(70, 20)
        Me.txtPnt.TabIndex = 13
        Me.txtPnt.Visible = False
        '
        'lblcmPnt
        '
        Me.lblcmPnt.Location = New System.Drawing.Point(383, 103)
        Me.lblcmPnt.Name = "lblcmPnt"
        Me.lblcmPnt.Size = New System.Drawing.Size(40, 20)
        Me.lblcmPnt.TabIndex = 14
        Me.lblcmPnt.Text = "Ton"
        Me.lblcmPnt.Visible = False
        '
        'txtPntInt
        '
        Me.txtPntInt.Location = New System.Drawing.Point(426, 100)
        Me.txtPntInt.Name = "txtPntInt"
        Me.txtPntInt.ReadOnly = True
        Me.txtPntInt.Size = New System.Drawing.Size(70, 20)
        Me.txtPntInt.TabIndex = 15
        Me.txtPntInt.Visible = False
        '
        'lblcmPntInt
        '
        Me.lblcmPntInt.Location = New System.Drawing.Point(499, 103)
        Me.lblcmPntInt.Name = "lblcmPntInt"
        Me.lblcmPntInt.Size = New System.Drawing.Size(45, 20)
        Me.lblcmPntInt.TabIndex = 16
        Me.lblcmPntInt.Text = "kN"
        Me.lblcmPntInt.Visible = False
        '
        'grbX
        '
        Me.grbX.Controls.Add(Me.lblCortanteHx)
        Me.grbX.Controls.Add(Me.lblHx)
        Me.grbX.Controls.Add(Me.txtHx)
        Me.grbX.Controls.Add(Me.lblcmHx)
        Me.grbX.Controls.Add(Me.txtHxInt)
        Me.grbX.Controls.Add(Me.lblcmHxInt)
        Me.grbX.Controls.Add(Me.lblPx)
        Me.grbX.Controls.Add(Me.lblPltx)
        Me.grbX.Controls.Add(Me.txtPltx)
        Me.grbX.Controls.Add(Me.lblcmPltx)
        Me.grbX.Controls.Add(Me.txtPltxInt)
        Me.grbX.Controls.Add(Me.lblcmPltxInt)
        Me.grbX.Controls.Add(Me.lblMCVX)
        Me.grbX.Controls.Add(Me.lblMntx)
        Me.grbX.Controls.Add(Me.txtMntx)
        Me.grbX.Controls.Add(Me.lblcmMntx)
        Me.grbX.Controls.Add(Me.txtMntxInt)
        Me.grbX.Controls.Add(Me.lblcmMntxInt)
        Me.grbX.Controls.Add(Me.lblMCHX)
        Me.grbX.Controls.Add(Me.lblMltx)
        Me.grbX.Controls.Add(Me.txtMltx)
        Me.grbX.Controls.Add(Me.lblcmMltx)
        Me.grbX.Controls.Add(Me.txtMltxInt)
        Me.grbX.Controls.Add(Me.lblcmMltxInt)
        Me.grbX.Controls.Add(Me.lblDespX)
        Me.grbX.Controls.Add(Me.lblDeltaX)
        Me.grbX.Controls.Add(Me.txtDeltaX)
        Me.grbX.Controls.Add(Me.lblcmDeltaX)
        Me.grbX.Location = New System.Drawing.Point(10, 135)
        Me.grbX.Name = "grbX"
        Me.grbX.Size = New System.Drawing.Size(540, 210)
        Me.grbX.TabIndex = 17
        Me.grbX.Text = "Cargas en dirección X"
        Me.grbX.Visible = False
        '
        'lblCortanteHx
        '
        Me.lblCortanteHx.Location = New System.Drawing.Point(8, 25)
        Me.lblCortanteHx.Name = "lblCortanteHx"
        Me.lblCortanteHx.Size = New System.Drawing.Size(235, 20)
        Me.lblCortanteHx.TabIndex = 18
        Me.lblCortanteHx.Text = "Cortante de entrepiso en X"
        '
        'lblHx
        '
        Me.lblHx.Location = New System.Drawing.Point(245, 25)
        Me.lblHx.Name = "lblHx"
        Me.lblHx.Size = New System.Drawing.Size(55, 20)
        Me.lblHx.TabIndex = 19
        Me.lblHx.Text = "Hx ="
        '
        'txtHx
        '
        Me.txtHx.Location = New System.Drawing.Point(305, 22)
        Me.txtHx.Name = "txtHx"
        Me.txtHx.Size = New System.Drawing.Size(70, 20)
        Me.txtHx.TabIndex = 20
        '
        'lblcmHx
        '
        Me.lblcmHx.Location = New System.Drawing.Point(378, 25)
        Me.lblcmHx.Name = "lblcmHx"
        Me.lblcmHx.Size = New System.Drawing.Size(40, 20)
        Me.lblcmHx.TabIndex = 21
        Me.lblcmHx.Text = "Ton"
        '
        'txtHxInt
        '
        Me.txtHxInt.Location = New System.Drawing.Point(421, 22)
        Me.txtHxInt.Name = "txtHxInt"
        Me.txtHxInt.ReadOnly = True
        Me.txtHxInt.Size = New System.Drawing.Size(70, 20)
        Me.txtHxInt.TabIndex = 22
        '
        'lblcmHxInt
        '
        Me.lblcmHxInt.Location = New System.Drawing.Point(494, 25)
        Me.lblcmHxInt.Name = "lblcmHxInt"
        Me.lblcmHxInt.Size = New System.Drawing.Size(45, 20)
        Me.lblcmHxInt.TabIndex = 23
        Me.lblcmHxInt.Text = "kN"
        '
        'lblPx
        '
        Me.lblPx.Location = New System.Drawing.Point(8, 62)
        Me.lblPx.Name = "lblPx"
        Me.lblPx.Size = New System.Drawing.Size(235, 20)
        Me.lblPx.TabIndex = 24
        Me.lblPx.Text = "Carga axial por desplazamiento lateral en X"
        '
        'lblPltx
        '
        Me.lblPltx.Location = New System.Drawing.Point(245, 62)
        Me.lblPltx.Name = "lblPltx"
        Me.lblPltx.Size = New System.Drawing.Size(55, 20)
        Me.lblPltx.TabIndex = 25
        Me.lblPltx.Text = "Pltx ="
        '
        'txtPltx
        '
        Me.txtPltx.Location = New System.Drawing.Point(305, 59)
        Me.txtPltx.Name = "txtPltx"
        Me.txtPltx.Size = New System.Drawing.Size(70, 20)
        Me.txtPltx.TabIndex = 26
        '
        'lblcmPltx
        '
        Me.lblcmPltx.Location = New System.Drawing.Point(378, 62)
        Me.lblcmPltx.Name = "lblcmPltx"
        Me.lblcmPltx.Size = New System.Drawing.Size(40, 20)
        Me.lblcmPltx.TabIndex = 27
        Me.lblcmPltx.Text = "Ton"
        '
        'txtPltxInt
        '
        Me.txtPltxInt.Location = New System.Drawing.Point(421, 59)
        Me.txtPltxInt.Name = "txtPltxInt"
        Me.txtPltxInt.ReadOnly = True
        Me.txtPltxInt.Size = New System.Drawing.Size(70, 20)
        Me.txtPltxInt.TabIndex = 28
        '
        'lblcmPltxInt
        '
        Me.lblcmPltxInt.Location = New System.Drawing.Point(494, 62)
        Me.lblcmPltxInt.Name = "lblcmPltxInt"
        Me.lblcmPltxInt.Size = New System.Drawing.Size(45, 20)
        Me.lblcmPltxInt.TabIndex = 29
        Me.lblcmPltxInt.Text = "kN"
        '
        'lblMCVX
        '
        Me.lblMCVX.Location = New System.Drawing.Point(8, 99)
        Me.lblMCVX.Name = "lblMCVX"
        Me.lblMCVX.Size = New System.Drawing.Size(235, 20)
        Me.lblMCVX.TabIndex = 30
        Me.lblMCVX.Text = "Momento por carga vertical en X"
        '
        'lblMntx
        '
        Me.lblMntx.Location = New System.Drawing.Point(245, 99)
        Me.lblMntx.Name = "lblMntx"
        Me.lblMntx.Size = New System.Drawing.Size(55, 20)
        Me.lblMntx.TabIndex = 31
        Me.lblMntx.Text = "Mntx ="
        '
        'txtMntx
        '
        Me.txtMntx.Location = New System.Drawing.Point(305, 96)
        Me.txtMntx.Name = "txtMntx"
        Me.txtMntx.Size = New System.Drawing.Size(70, 20)
        Me.txtMntx.TabIndex = 32
        '
        'lblcmMntx
        '
        Me.lblcmMntx.Location = New System.Drawing.Point(378, 99)
        Me.lblcmMntx.Name = "lblcmMntx"
        Me.lblcmMntx.Size = New System.Drawing.Size(40, 20)
        Me.lblcmMntx.TabIndex = 33
        Me.lblcmMntx.Text = "Ton-m"
        '
        'txtMntxInt
        '
        Me.txtMntxInt.Location = New System.Drawing.Point(421, 96)
        Me.txtMntxInt.Name = "txtMntxInt"
        Me.txtMntxInt.ReadOnly = True
        Me.txtMntxInt.Size = New System.Drawing.Size(70, 20)
        Me.txtMntxInt.TabIndex = 34
        '
        'lblcmMntxInt
        '
        Me.lblcmMntxInt.Location = New System.Drawing.Point(494, 99)
        Me.lblcmMntxInt.Name = "lblcmMntxInt"
        Me.lblcmMntxInt.Size = New System.Drawing.Size(45, 20)
        Me.lblcmMntxInt.TabIndex = 35
        Me.lblcmMntxInt.Text = "kN-m"
        '
        'lblMCHX
        '
        Me.lblMCHX.Location = New System.Drawing.Point(8, 136)
        Me.lblMCHX.Name = "lblMCHX"
        Me.lblMCHX.Size = New System.Drawing.Size(235, 20)
        Me.lblMCHX.TabIndex = 36
        Me.lblMCHX.Text = "Momento por carga horizontal en X"
        '
        'lblMltx
        '
        Me.lblMltx.Location = New System.Drawing.Point(245, 136)
        Me.lblMltx.Name = "lblMltx"
        Me.lblMltx.Size = New System.Drawing.Size(55, 20)
        Me.lblMltx.TabIndex = 37
        Me.lblMltx.Text = "Mltx ="
        '
        'txtMltx
        '
        Me.txtMltx.Location = New System.Drawing.Point(305, 133)
        Me.txtMltx.Name = "txtMltx"
        Me.txtMltx.Size = New System.Drawing.Size(70, 20)
        Me.txtMltx.TabIndex = 38
        '
        'lblcmMltx
        '
        Me.lblcmMltx.Location = New System.Drawing.Point(378, 136)
        Me.lblcmMltx.Name = "lblcmMltx"
        Me.lblcmMltx.Size = New System.Drawing.Size(40, 20)
        Me.lblcmMltx.TabIndex = 39
        Me.lblcmMltx.Text = "Ton-m"
        '
        'txtMltxInt
        '
        Me.txtMltxInt.Location = New System.Drawing.Point(421, 133)
        Me.txtMltxInt.Name = "txtMltxInt"
        Me.txtMltxInt.ReadOnly = True
        Me.txtMltxInt.Size = New System.Drawing.Size(70, 20)
        Me.txtMltxInt.TabIndex = 40
        '
        'lblcmMltxInt
        '
        Me.lblcmMltxInt.Location = New System.Drawing.Point(494, 136)
        Me.lblcmMltxInt.Name = "lblcmMltxInt"
        Me.lblcmMltxInt.Size = New System.Drawing.Size(45, 20)
        Me.lblcmMltxInt.TabIndex = 41
        Me.lblcmMltxInt.Text = "kN-m"
        '
        'lblDespX
        '
        Me.lblDespX.Location = New System.Drawing.Point(8, 173)
        Me.lblDespX.Name = "lblDespX"
        Me.lblDespX.Size = New System.Drawing.Size(235, 20)
        Me.lblDespX.TabIndex = 42
        Me.lblDespX.Text = "Desplazamiento de entrepiso en X"
        '
        'lblDeltaX
        '
        Me.lblDeltaX.Location = New System.Drawing.Point(245, 173)
        Me.lblDeltaX.Name = "lblDeltaX"
        Me.lblDeltaX.Size = New System.Drawing.Size(55, 20)
        Me.lblDeltaX.TabIndex = 43
        Me.lblDeltaX.Text = "ΔHx ="
        '
        'txtDeltaX
        '
        Me.txtDeltaX.Location = New System.Drawing.Point(305, 170)
        Me.txtDeltaX.Name = "txtDeltaX"
        Me.txtDeltaX.Size = New System.Drawing.Size(70, 20)
        Me.txtDeltaX.TabIndex = 44
        '
        'lblcmDeltaX
        '
        Me.lblcmDeltaX.Location = New System.Drawing.Point(378, 173)
        Me.lblcmDeltaX.Name = "lblcmDeltaX"
        Me.lblcmDeltaX.Size = New System.Drawing.Size(40, 20)
        Me.lblcmDeltaX.TabIndex = 45
        Me.lblcmDeltaX.Text = "cm"
        '
        'grbY
        '
        Me.grbY.Controls.Add(Me.lblCortanteHy)
        Me.grbY.Controls.Add(Me.lblHy)
        Me.grbY.Controls.Add(Me.txtHy)
        Me.grbY.Controls.Add(Me.lblcmHy)
        Me.grbY.Controls.Add(Me.txtHyInt)
        Me.grbY.Controls.Add(Me.lblcmHyInt)
        Me.grbY.Controls.Add(Me.lblPy)
        Me.grbY.Controls.Add(Me.lblPlty)
        Me.grbY.Controls.Add(Me.txtPlty)
        Me.grbY.Controls.Add(Me.lblcmPlty)
        Me.grbY.Controls.Add(Me.txtPltyInt)
        Me.grbY.Controls.Add(Me.lblcmPltyInt)
        Me.grbY.Controls.Add(Me.lblMCVY)
        Me.grbY.Controls.Add(Me.lblMntY)
        Me.grbY.Controls.Add(Me.txtMntY)
        Me.grbY.Controls.Add(Me.lblcmMntY)
        Me.grbY.Controls.Add(Me.txtMntYInt)
        Me.grbY.Controls.Add(Me.lblcmMntYInt)
        Me.grbY.Controls.Add(Me.lblMCHY)
        Me.grbY.Controls.Add(Me.lblMltY)
        Me.grbY.Controls.Add(Me.txtMltY)
        Me.grbY.Controls.Add(Me.lblcmMltY)
        Me.grbY.Controls.Add(Me.txtMltYInt)
        Me.grbY.Controls.Add(Me.lblcmMltYInt)
        Me.grbY.Controls.Add(Me.lblDespY)
        Me.grbY.Controls.Add(Me.lblDeltaY)
        Me.grbY.Controls.Add(Me.txtDeltaY)
        Me.grbY.Controls.Add(Me.lblcmDeltaY)
        Me.grbY.Location = New System.Drawing.Point(10, 355)
        Me.grbY.Name = "grbY"
        Me.grbY.Size = New System.Drawing.Size(540, 210)
        Me.grbY.TabIndex = 46
        Me.grbY.Text = "Cargas en dirección Y"
        Me.grbY.Visible = False
        '
        'lblCortanteHy
        '
        Me.lblCortanteHy.Location = New System.Drawing.Point(8, 25)
        Me.lblCortanteHy.Name = "lblCortanteHy"
        Me.lblCortanteHy.Size = New System.Drawing.Size(235, 20)
        Me.lblCortanteHy.TabIndex = 47
        Me.lblCortanteHy.Text = "Cortante de entrepiso en Y"
        '
        'lblHy
        '
        Me.lblHy.Location = New System.Drawing.Point(245, 25)
        Me.lblHy.Name = "lblHy"
        Me.lblHy.Size = New System.Drawing.Size(55, 20)
        Me.lblHy.TabIndex = 48
        Me.lblHy.Text = "Hy ="
        '
        'txtHy
        '
        Me.txtHy.Location = New System.Drawing.Point(305, 22)
        Me.txtHy.Name = "txtHy"
        Me.txtHy.Size = New System.Drawing.Size(70, 20)
        Me.txtHy.TabIndex = 49
        '
        'lblcmHy
        '
        Me.lblcmHy.Location = New System.Drawing.Point(378, 25)
        Me.lblcmHy.Name = "lblcmHy"
        Me.lblcmHy.Size = New System.Drawing.Size(40, 20)
        Me.lblcmHy.TabIndex = 50
        Me.lblcmHy.Text = "Ton"
        '
        'txtHyInt
        '
        Me.txtHyInt.Location = New System.Drawing.Point(421, 22)
        Me.txtHyInt.Name = "txtHyInt"
        Me.txtHyInt.ReadOnly = True
        Me.txtHyInt.Size = New System.Drawing.Size(70, 20)
        Me.txtHyInt.TabIndex = 51
        '
        'lblcmHyInt
        '
        Me.lblcmHyInt.Location = New System.Drawing.Point(494, 25)
        Me.lblcmHyInt.Name = "lblcmHyInt"
        Me.lblcmHyInt.Size = New System.Drawing.Size(45, 20)
        Me.lblcmHyInt.TabIndex = 52
        Me.lblcmHyInt.Text = "kN"
        '
        'lblPy
        '
        Me.lblPy.Location = New System.Drawing.Point(8, 62)
        Me.lblPy.Name = "lblPy"
        Me.lblPy.Size = New System.Drawing.Size(235, 20)
        Me.lblPy.TabIndex = 53
        Me.lblPy.Text = "Carga axial por desplazamiento lateral en Y"
        '
        'lblPlty
        '
        Me.lblPlty.Location = New System.Drawing.Point(245, 62)
        Me.lblPlty.Name = "lblPlty"
        Me.lblPlty.Size = New System.Drawing.Size(55, 20)
        Me.lblPlty.TabIndex = 54
        Me.lblPlty.Text = "Plty ="
        '
        'txtPlty
        '
        Me.txtPlty.Location = New System.Drawing.Point(305, 59)
        Me.txtPlty.Name = "txtPlty"
        Me.txtPlty.Size = New System.Drawing.Size(70, 20)
        Me.txtPlty.TabIndex = 55
        '
        'lblcmPlty
        '
        Me.lblcmPlty.Location = New System.Drawing.Point(378, 62)
        Me.lblcmPlty.Name = "lblcmPlty"
        Me.lblcmPlty.Size = New System.Drawing.Size(40, 20)
        Me.lblcmPlty.TabIndex = 56
        Me.lblcmPlty.Text = "Ton"
        '
        'txtPltyInt
        '
        Me.txtPltyInt.Location = New System.Drawing.Point(421, 59)
        Me.txtPltyInt.Name = "txtPltyInt"
        Me.txtPltyInt.ReadOnly = True
        Me.txtPltyInt.Size = New System.Drawing.Size(70, 20)
        Me.txtPltyInt.TabIndex = 57
        '
        'lblcmPltyInt
        '
        Me.lblcmPltyInt.Location = New System.Drawing.Point(494, 62)
        Me.lblcmPltyInt.Name = "lblcmPltyInt"
        Me.lblcmPltyInt.Size = New System.Drawing.Size(45, 20)
        Me.lblcmPltyInt.TabIndex = 58
        Me.lblcmPltyInt.Text = "kN"
        '
        'lblMCVY
        '
        Me.lblMCVY.Location = New System.Drawing.Point(8, 99)
        Me.lblMCVY.Name = "lblMCVY"
        Me.lblMCVY.Size = New System.Drawing.Size(235, 20)
        Me.lblMCVY.TabIndex = 59
        Me.lblMCVY.Text = "Momento por carga vertical en Y"
        '
        'lblMntY
        '
        Me.lblMntY.Location = New System.Drawing.Point(245, 99)
        Me.lblMntY.Name = "lblMntY"
        Me.lblMntY.Size = New System.Drawing.Size(55, 20)
        Me.lblMntY.TabIndex = 60
        Me.lblMntY.Text = "Mnty ="
        '
        'txtMntY
        '
        Me.txtMntY.Location = New System.Drawing.Point(305, 96)
        Me.txtMntY.Name = "txtMntY"
        Me.txtMntY.Size = New System.Drawing.Size(70, 20)
        Me.txtMntY.TabIndex = 61
        '
        'lblcmMntY
        '
        Me.lblcmMntY.Location = New System.Drawing.Point(378, 99)
        Me.lblcmMntY.Name = "lblcmMntY"
        Me.lblcmMntY.Size = New System.Drawing.Size(40, 20)
        Me.lblcmMntY.TabIndex = 62
        Me.lblcmMntY.Text = "Ton-m"
        '
        'txtMntYInt
        '
        Me.txtMntYInt.Location = New System.Drawing.Point(421, 96)
        Me.txtMntYInt.Name = "txtMntYInt"
        Me.txtMntYInt.ReadOnly = True
        Me.txtMntYInt.Size = New System.Drawing.Size(70, 20)
        Me.txtMntYInt.TabIndex = 63
        '
        'lblcmMntYInt
        '
        Me.lblcmMntYInt.Location = New System.Drawing.Point(494, 99)
        Me.lblcmMntYInt.Name = "lblcmMntYInt"
        Me.lblcmMntYInt.Size = New System.Drawing.Size(45, 20)
        Me.lblcmMntYInt.TabIndex = 64
        Me.lblcmMntYInt.Text = "kN-m"
        '
        'lblMCHY
        '
        Me.lblMCHY.Location = New System.Drawing.Point(8, 136)
        Me.lblMCHY.Name = "lblMCHY"
        Me.lblMCHY.Size = New System.Drawing.Size(235, 20)
        Me.lblMCHY.TabIndex = 65
        Me.lblMCHY.Text = "Momento por carga horizontal en Y"
        '
        'lblMltY
        '
        Me.lblMltY.Location = New System.Drawing.Point(245, 136)
        Me.lblMltY.Name = "lblMltY"
        Me.lblMltY.Size = New System.Drawing.Size(55, 20)
        Me.lblMltY.TabIndex = 66
        Me.lblMltY.Text = "Mlty ="
        '
        'txtMltY
        '
        Me.txtMltY.Location = New System.Drawing.Point(305, 133)
        Me.txtMltY.Name = "txtMltY"
        Me.txtMltY.Size = New System.Drawing.Size(70, 20)
        Me.txtMltY.TabIndex = 67
        '
        'lblcmMltY
        '
        Me.lblcmMltY.Location = New System.Drawing.Point(378, 136)
        Me.lblcmMltY.Name = "lblcmMltY"
        Me.lblcmMltY.Size = New System.Drawing.Size(40, 20)
        Me.lblcmMltY.TabIndex = 68
        Me.lblcmMltY.Text = "Ton-m"
        '
        'txtMltYInt
        '
        Me.txtMltYInt.Location = New System.Drawing.Point(421, 133)
        Me.txtMltYInt.Name = "txtMltYInt"
        Me.txtMltYInt.ReadOnly = True
        Me.txtMltYInt.Size = New System.Drawing.Size(70, 20)
        Me.txtMltYInt.TabIndex = 69
        '
        'lblcmMltYInt
        '
        Me.lblcmMltYInt.Location = New System.Drawing.Point(494, 136)
        Me.lblcmMltYInt.Name = "lblcmMltYInt"
        Me.lblcmMltYInt.Size = New System.Drawing.Size(45, 20)
        Me.lblcmMltYInt.TabIndex = 70
        Me.lblcmMltYInt.Text = "kN-m"
        '
        'lblDespY
        '
        Me.lblDespY.Location = New System.Drawing.Point(8, 173)
        Me.lblDespY.Name = "lblDespY"
        Me.lblDespY.Size = New System.Drawing.Size(235, 20)
        Me.lblDespY.TabIndex = 71
        Me.lblDespY.Text = "Desplazamiento de entrepiso en Y"
        '
        'lblDeltaY
        '
        Me.lblDeltaY.Location = New System.Drawing.Point(245, 173)
        Me.lblDeltaY.Name = "lblDeltaY"
        Me.lblDeltaY.Size = New System.Drawing.Size(55, 20)
        Me.lblDeltaY.TabIndex = 72
        Me.lblDeltaY.Text = "ΔHy ="
        '
        'txtDeltaY
        '
        Me.txtDeltaY.Location = New System.Drawing.Point(305, 170)
        Me.txtDeltaY.Name = "txtDeltaY"
        Me.txtDeltaY.Size = New System.Drawing.Size(70, 20)
        Me.txtDeltaY.TabIndex = 73
        '
        'lblcmDeltaY
        '
        Me.lblcmDeltaY.Location = New System.Drawing.Point(378, 173)
        Me.lblcmDeltaY.Name = "lblcmDeltaY"
        Me.lblcmDeltaY.Size = New System.Drawing.Size(40, 20)
        Me.lblcmDeltaY.TabIndex = 74
        Me.lblcmDeltaY.Text = "cm"
        '
        'pbxTexto
        '
        Me.pbxTexto.Image = CType(resources.GetObject("pbxTexto.Image"), System.Drawing.Image)
        Me.pbxTexto.Location = New System.Drawing.Point(10, 135)
        Me.pbxTexto.Name = "pbxTexto"
        Me.pbxTexto.Size = New System.Drawing.Size(540, 430)
        Me.pbxTexto.TabIndex = 75
        Me.pbxTexto.TabStop = False
        Me.pbxTexto.Visible = False
        '
        'pbxEjemplo
        '
        Me.pbxEjemplo.Image = CType(resources.GetObject("pbxEjemplo.Image"), System.Drawing.Image)
        Me.pbxEjemplo.Location = New System.Drawing.Point(570, 70)
        Me.pbxEjemplo.Name = "pbxEjemplo"
        Me.pbxEjemplo.Size = New System.Drawing.Size(100, 100)
        Me.pbxEjemplo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxEjemplo.TabIndex = 76
        Me.pbxEjemplo.TabStop = False
        Me.pbxEjemplo.Visible = False
        '
        'lblLetreroFactoresAmplificacion
        '
        Me.lblLetreroFactoresAmplificacion.Location = New System.Drawing.Point(570, 43)
        Me.lblLetreroFactoresAmplificacion.Name = "lblLetreroFactoresAmplificacion"
        Me.lblLetreroFactoresAmplificacion.Size = New System.Drawing.Size(700, 20)
        Me.lblLetreroFactoresAmplificacion.TabIndex = 77
        Me.lblLetreroFactoresAmplificacion.Text = "Factores de amplificación B1 y B2 y cargas amplificadas"
        Me.lblLetreroFactoresAmplificacion.Visible = False
        '
        'lblRm
        '
        Me.lblRm.Location = New System.Drawing.Point(570, 70)
        Me.lblRm.Name = "lblRm"
        Me.lblRm.Size = New System.Drawing.Size(340, 28)
        Me.lblRm.TabIndex = 78
        Me.lblRm.Text = "Carga de pandeo elástico del entrepiso en X, Pe story = RM H L / ΔH, con RM = 0.85"
        Me.lblRm.Visible = False
        '
        'pbxPeX
        '
        Me.pbxPeX.Image = CType(resources.GetObject("pbxPeX.Image"), System.Drawing.Image)
        Me.pbxPeX.Location = New System.Drawing.Point(570, 100)
        Me.pbxPeX.Name = "pbxPeX"
        Me.pbxPeX.Size = New System.Drawing.Size(90, 25)
        Me.pbxPeX.TabIndex = 79
        Me.pbxPeX.TabStop = False
        Me.pbxPeX.Visible = False
        '
        'txtPeX
        '
        Me.txtPeX.Location = New System.Drawing.Point(665, 102)
        Me.txtPeX.Name = "txtPeX"
        Me.txtPeX.ReadOnly = True
        Me.txtPeX.Size = New System.Drawing.Size(70, 20)
        Me.txtPeX.TabIndex = 80
        Me.txtPeX.Visible = False
        '
        'lblcmPeX
        '
        Me.lblcmPeX.Location = New System.Drawing.Point(738, 105)
        Me.lblcmPeX.Name = "lblcmPeX"
        Me.lblcmPeX.Size = New System.Drawing.Size(40, 20)
        Me.lblcmPeX.TabIndex = 81
        Me.lblcmPeX.Text = "Ton"
        Me.lblcmPeX.Visible = False
        '
        'txtPeXInt
        '
        Me.txtPeXInt.Location = New System.Drawing.Point(781, 102)
        Me.txtPeXInt.Name = "txtPeXInt"
        Me.txtPeXInt.ReadOnly = True
        Me.txtPeXInt.Size = New System.Drawing.Size(70, 20)
        Me.txtPeXInt.TabIndex = 82
        Me.txtPeXInt.Visible = False
        '
        'lblcmPeXInt
        '
        Me.lblcmPeXInt.Location = New System.Drawing.Point(854, 105)
        Me.lblcmPeXInt.Name = "lblcmPeXInt"
        Me.lblcmPeXInt.Size = New System.Drawing.Size(45, 20)
        Me.lblcmPeXInt.TabIndex = 83
        Me.lblcmPeXInt.Text = "kN"
        Me.lblcmPeXInt.Visible = False
        '
        'lblLetreroB2x
        '
        Me.lblLetreroB2x.Location = New System.Drawing.Point(570, 132)
        Me.lblLetreroB2x.Name = "lblLetreroB2x"
        Me.lblLetreroB2x.Size = New System.Drawing.Size(340, 20)
        Me.lblLetreroB2x.TabIndex = 84
        Me.lblLetreroB2x.Text = "Factor de amplificación B2 en X, B2 = 1 / (1 - Pstory / Pe story)"
        Me.lblLetreroB2x.Visible = False
        '
        'pbxB2x
        '
        Me.pbxB2x.Image = CType(resources.GetObject("pbxB2x.Image"), System.Drawing.Image)
        Me.pbxB2x.Location = New System.Drawing.Point(570, 154)
        Me.pbxB2x.Name = "pbxB2x"
        Me.pbxB2x.Size = New System.Drawing.Size(90, 25)
        Me.pbxB2x.TabIndex = 85
        Me.pbxB2x.TabStop = False
        Me.pbxB2x.Visible = False
        '
        'txtB2x
        '
        Me.txtB2x.Location = New System.Drawing.Point(665, 156)
        Me.txtB2x.Name = "txtB2x"
        Me.txtB2x.ReadOnly = True
        Me.txtB2x.Size = New System.Drawing.Size(70, 20)
        Me.txtB2x.TabIndex = 86
        Me.txtB2x.Visible = False
        '
        'lblKx
        '
        Me.lblKx.Location = New System.Drawing.Point(570, 186)
        Me.lblKx.Name = "lblKx"
        Me.lblKx.Size = New System.Drawing.Size(340, 20)
        Me.lblKx.TabIndex = 87
        Me.lblKx.Text = "Columna en X, sin desplazamiento lateral"
        Me.lblKx.Visible = False
        '
        'lblLx
        '
        Me.lblLx.Location = New System.Drawing.Point(570, 211)
        Me.lblLx.Name = "lblLx"
        Me.lblLx.Size = New System.Drawing.Size(30, 20)
        Me.lblLx.TabIndex = 88
        Me.lblLx.Text = "Lx ="
        Me.lblLx.Visible = False
        '
        'txtLx
        '
        Me.txtLx.Location = New System.Drawing.Point(605, 208)
        Me.txtLx.Name = "txtLx"
        Me.txtLx.ReadOnly = True
        Me.txtLx.Size = New System.Drawing.Size(70, 20)
        Me.txtLx.TabIndex = 89
        Me.txtLx.Visible = False
        '
        'lblcmLx
        '
        Me.lblcmLx.Location = New System.Drawing.Point(678, 211)
        Me.lblcmLx.Name = "lblcmLx"
        Me.lblcmLx.Size = New System.Drawing.Size(40, 20)
        Me.lblcmLx.TabIndex = 90
        Me.lblcmLx.Text = "cm"
        Me.lblcmLx.Visible = False
        '
        'lblIx
        '
        Me.lblIx.Location = New System.Drawing.Point(730, 211)
        Me.lblIx.Name = "lblIx"
        Me.lblIx.Size = New System.Drawing.Size(30, 20)
        Me.lblIx.TabIndex = 91
        Me.lblIx.Text = "Ix ="
        Me.lblIx.Visible = False
        '
        'txtIx
        '
        Me.txtIx.Location = New System.Drawing.Point(765, 208)
        Me.txtIx.Name = "txtIx"
        Me.txtIx.ReadOnly = True
        Me.txtIx.Size = New System.Drawing.Size(70, 20)
        Me.txtIx.TabIndex = 92
        Me.txtIx.Visible = False
        '
        'lblcmIx
        '
        Me.lblcmIx.Location = New System.Drawing.Point(838, 211)
        Me.lblcmIx.Name = "lblcmIx"
        Me.lblcmIx.Size = New System.Drawing.Size(40, 20)
        Me.lblcmIx.TabIndex = 93
        Me.lblcmIx.Text = "cm4"
        Me.lblcmIx.Visible = False
        '
        'lblK1
        '
        Me.lblK1.Location = New System.Drawing.Point(570, 232)
        Me.lblK1.Name = "lblK1"
        Me.lblK1.Size = New System.Drawing.Size(80, 20)
        Me.lblK1.TabIndex = 94
        Me.lblK1.Text = "K1 = 1.0"
        Me.lblK1.Visible = False
        '
        'lblCm
        '
        Me.lblCm.Location = New System.Drawing.Point(660, 232)
        Me.lblCm.Name = "lblCm"
        Me.lblCm.Size = New System.Drawing.Size(80, 20)
        Me.lblCm.TabIndex = 95
        Me.lblCm.Text = "Cm = 1.0"
        Me.lblCm.Visible = False
        '
        'lblEulerX
        '
        Me.lblEulerX.Location = New System.Drawing.Point(570, 254)
        Me.lblEulerX.Name = "lblEulerX"
        Me.lblEulerX.Size = New System.Drawing.Size(340, 20)
        Me.lblEulerX.TabIndex = 96
        Me.lblEulerX.Text = "Carga crítica de pandeo elástico de la columna en X, Pe1"
        Me.lblEulerX.Visible = False
        '
        'pbxPe1x
        '
        Me.pbxPe1x.Image = CType(resources.GetObject("pbxPe1x.Image"), System.Drawing.Image)
        Me.pbxPe1x.Location = New System.Drawing.Point(570, 276)
        Me.pbxPe1x.Name = "pbxPe1x"
        Me.pbxPe1x.Size = New System.Drawing.Size(90, 25)
        Me.pbxPe1x.TabIndex = 97
        Me.pbxPe1x.TabStop = False
        Me.pbxPe1x.Visible = False
        '
        'txtPe1x
        '
        Me.txtPe1x.Location = New System.Drawing.Point(665, 278)
        Me.txtPe1x.Name = "txtPe1x"
        Me.txtPe1x.ReadOnly = True
        Me.txtPe1x.Size = New System.Drawing.Size(70, 20)
        Me.txtPe1x.TabIndex = 98
        Me.txtPe1x.Visible = False
        '
        'lblcmPe1x
        '
        Me.lblcmPe1x.Location = New System.Drawing.Point(738, 281)
        Me.lblcmPe1x.Name = "lblcmPe1x"
        Me.lblcmPe1x.Size = New System.Drawing.Size(40, 20)
        Me.lblcmPe1x.TabIndex = 99
        Me.lblcmPe1x.Text = "Ton"
        Me.lblcmPe1x.Visible = False
        '
        'txtPe1xInt
        '
        Me.txtPe1xInt.Location = New System.Drawing.Point(781, 278)
        Me.txtPe1xInt.Name = "txtPe1xInt"
        Me.txtPe1xInt.ReadOnly = True
        Me.txtPe1xInt.Size = New System.Drawing.Size(70, 20)
        Me.txtPe1xInt.TabIndex = 100
        Me.txtPe1xInt.Visible = False
        '
        'lblcmPe1xInt
        '
        Me.lblcmPe1xInt.Location = New System.Drawing.Point(854, 281)
        Me.lblcmPe1xInt.Name = "lblcmPe1xInt"
        Me.lblcmPe1xInt.Size = New System.Drawing.Size(45, 20)
        Me.lblcmPe1xInt.TabIndex = 101
        Me.lblcmPe1xInt.Text = "kN"
        Me.lblcmPe1xInt.Visible = False
        '
        'lblLetreroB1X
        '
        Me.lblLetreroB1X.Location = New System.Drawing.Point(570, 308)
        Me.lblLetreroB1X.Name = "lblLetreroB1X"
        Me.lblLetreroB1X.Size = New System.Drawing.Size(340, 20)
        Me.lblLetreroB1X.TabIndex = 102
        Me.lblLetreroB1X.Text = "Factor de amplificación B1 en X, B1 = Cm / (1 - Pr / Pe1)"
        Me.lblLetreroB1X.Visible = False
        '
        'pbxB1x
        '
        Me.pbxB1x.Image = CType(resources.GetObject("pbxB1x.Image"), System.Drawing.Image)
        Me.pbxB1x.Location = New System.Drawing.Point(570, 330)
        Me.pbxB1x.Name = "pbxB1x"
        Me.pbxB1x.Size = New System.Drawing.Size(90, 25)
        Me.pbxB1x.TabIndex = 103
        Me.pbxB1x.TabStop = False
        Me.pbxB1x.Visible = False
        '
        'txtB1x
        '
        Me.txtB1x.Location = New System.Drawing.Point(665, 332)
        Me.txtB1x.Name = "txtB1x"
        Me.txtB1x.ReadOnly = True
        Me.txtB1x.Size = New System.Drawing.Size(70, 20)
        Me.txtB1x.TabIndex = 104
        Me.txtB1x.Visible = False
        '
        'lblLetreroMxuox
        '
        Me.lblLetreroMxuox.Location = New System.Drawing.Point(570, 362)
        Me.lblLetreroMxuox.Name = "lblLetreroMxuox"
        Me.lblLetreroMxuox.Size = New System.Drawing.Size(340, 20)
        Me.lblLetreroMxuox.TabIndex = 105
        Me.lblLetreroMxuox.Text = "Momento amplificado en X, Mrx = B1 Mntx + B2 Mltx"
        Me.lblLetreroMxuox.Visible = False
        '
        'pbxMrx
        '
        Me.pbxMrx.Image = CType(resources.GetObject("pbxMrx.Image"), System.Drawing.Image)
        Me.pbxMrx.Location = New System.Drawing.Point(570, 384)
        Me.pbxMrx.Name = "pbxMrx"
        Me.pbxMrx.Size = New System.Drawing.Size(90, 25)
        Me.pbxMrx.TabIndex = 106
        Me.pbxMrx.TabStop = False
        Me.pbxMrx.Visible = False
        '
        'txtMrx
        '
        Me.txtMrx.Location = New System.Drawing.Point(665, 386)
        Me.txtMrx.Name = "txtMrx"
        Me.txtMrx.ReadOnly = True
        Me.txtMrx.Size = New System.Drawing.Size(70, 20)
        Me.txtMrx.TabIndex = 107
        Me.txtMrx.Visible = False
        '
        'lblcmMrx
        '
        Me.lblcmMrx.Location = New System.Drawing.Point(738, 389)
        Me.lblcmMrx.Name = "lblcmMrx"
        Me.lblcmMrx.Size = New System.Drawing.Size(40, 20)
        Me.lblcmMrx.TabIndex = 108
        Me.lblcmMrx.Text = "Ton-m"
        Me.lblcmMrx.Visible = False
        '
        'txtMrxInt
        '
        Me.txtMrxInt.Location = New System.Drawing.Point(781, 386)
        Me.txtMrxInt.Name = "txtMrxInt"
        Me.txtMrxInt.ReadOnly = True
        Me.txtMrxInt.Size = New System.Drawing.Size(70, 20)
        Me.txtMrxInt.TabIndex = 109
        Me.txtMrxInt.Visible = False
        '
        'lblcmMrxInt
        '
        Me.lblcmMrxInt.Location = New System.Drawing.Point(854, 389)
        Me.lblcmMrxInt.Name = "lblcmMrxInt"
        Me.lblcmMrxInt.Size = New System.Drawing.Size(45, 20)
        Me.lblcmMrxInt.TabIndex = 110
        Me.lblcmMrxInt.Text = "kN-m"
        Me.lblcmMrxInt.Visible = False
        '
        'lblEulerY
        '
        Me.lblEulerY.Location = New System.Drawing.Point(920, 70)
        Me.lblEulerY.Name = "lblEulerY"
        Me.lblEulerY.Size = New System.Drawing.Size(340, 28)
        Me.lblEulerY.TabIndex = 111
        Me.lblEulerY.Text = "Carga de pandeo elástico del entrepiso en Y, Pe story = RM H L / ΔH, con RM = 0.85"
        Me.lblEulerY.Visible = False
        '
        'pbxPeY
        '
        Me.pbxPeY.Image = CType(resources.GetObject("pbxPeY.Image"), System.Drawing.Image)
        Me.pbxPeY.Location = New System.Drawing.Point(920, 100)
        Me.pbxPeY.Name = "pbxPeY"
        Me.pbxPeY.Size = New System.Drawing.Size(90, 25)
        Me.pbxPeY.TabIndex = 112
        Me.pbxPeY.TabStop = False
        Me.pbxPeY.Visible = False
        '
        'txtPeY
        '
        Me.txtPeY.Location = New System.Drawing.Point(1015, 102)
        Me.txtPeY.Name = "txtPeY"
        Me.txtPeY.ReadOnly = True
        Me.txtPeY.Size = New System.Drawing.Size(70, 20)
        Me.txtPeY.TabIndex = 113
        Me.txtPeY.Visible = False
        '
        'lblcmPeY
        '
        Me.lblcmPeY.Location = New System.Drawing.Point(1088, 105)
        Me.lblcmPeY.Name = "lblcmPeY"
        Me.lblcmPeY.Size = New System.Drawing.Size(40, 20)
        Me.lblcmPeY.TabIndex = 114
        Me.lblcmPeY.Text = "Ton"
        Me.lblcmPeY.Visible = False
        '
        'txtPeYInt
        '
        Me.txtPeYInt.Location = New System.Drawing.Point(1131, 102)
        Me.txtPeYInt.Name = "txtPeYInt"
        Me.txtPeYInt.ReadOnly = True
        Me.txtPeYInt.Size = New System.Drawing.Size(70, 20)
        Me.txtPeYInt.TabIndex = 115
        Me.txtPeYInt.Visible = False
        '
        'lblcmPeYInt
        '
        Me.lblcmPeYInt.Location = New System.Drawing.Point(1204, 105)
        Me.lblcmPeYInt.Name = "lblcmPeYInt"
        Me.lblcmPeYInt.Size = New System.Drawing.Size(45, 20)
        Me.lblcmPeYInt.TabIndex = 116
        Me.lblcmPeYInt.Text = "kN"
        Me.lblcmPeYInt.Visible = False
        '
        'lblLetreroB2y
        '
        Me.lblLetreroB2y.Location = New System.Drawing.Point(920, 132)
        Me.lblLetreroB2y.Name = "lblLetreroB2y"
        Me.lblLetreroB2y.Size = New System.Drawing.Size(340, 20)
        Me.lblLetreroB2y.TabIndex = 117
        Me.lblLetreroB2y.Text = "Factor de amplificación B2 en Y, B2 = 1 / (1 - Pstory / Pe story)"
        Me.lblLetreroB2y.Visible = False
        '
        'pbxB2y
        '
        Me.pbxB2y.Image = CType(resources.GetObject("pbxB2y.Image"), System.Drawing.Image)
        Me.pbxB2y.Location = New System.Drawing.Point(920, 154)
        Me.pbxB2y.Name = "pbxB2y"
        Me.pbxB2y.Size = New System.Drawing.Size(90, 25)
        Me.pbxB2y.TabIndex = 118
        Me.pbxB2y.TabStop = False
        Me.pbxB2y.Visible = False
        '
        'txtB2y
        '
        Me.txtB2y.Location = New System.Drawing.Point(1015, 156)
        Me.txtB2y.Name = "txtB2y"
        Me.txtB2y.ReadOnly = True
        Me.txtB2y.Size = New System.Drawing.Size(70, 20)
        Me.txtB2y.TabIndex = 119
        Me.txtB2y.Visible = False
        '
        'lblLy
        '
        Me.lblLy.Location = New System.Drawing.Point(920, 211)
        Me.lblLy.Name = "lblLy"
        Me.lblLy.Size = New System.Drawing.Size(30, 20)
        Me.lblLy.TabIndex = 120
        Me.lblLy.Text = "Ly ="
        Me.lblLy.Visible = False
        '
        'txtLy
        '
        Me.txtLy.Location = New System.Drawing.Point(955, 208)
        Me.txtLy.Name = "txtLy"
        Me.txtLy.ReadOnly = True
        Me.txtLy.Size = New System.Drawing.Size(70, 20)
        Me.txtLy.TabIndex = 121
        Me.txtLy.Visible = False
        '
        'lblcmLy
        '
        Me.lblcmLy.Location = New System.Drawing.Point(1028, 211)
        Me.lblcmLy.Name = "lblcmLy"
        Me.lblcmLy.Size = New System.Drawing.Size(40, 20)
        Me.lblcmLy.TabIndex = 122
        Me.lblcmLy.Text = "cm"
        Me.lblcmLy.Visible = False
        '
        'lblIy
        '
        Me.lblIy.Location = New System.Drawing.Point(1080, 211)
        Me.lblIy.Name = "lblIy"
        Me.lblIy.Size = New System.Drawing.Size(30, 20)
        Me.lblIy.TabIndex = 123
        Me.lblIy.Text = "Iy ="
        Me.lblIy.Visible = False
        '
        'txtIy
        '
        Me.txtIy.Location = New System.Drawing.Point(1115, 208)
        Me.txtIy.Name = "txtIy"
        Me.txtIy.ReadOnly = True
        Me.txtIy.Size = New System.Drawing.Size(70, 20)
        Me.txtIy.TabIndex = 124
        Me.txtIy.Visible = False
        '
        'lblcmIy
        '
        Me.lblcmIy.Location = New System.Drawing.Point(1188, 211)
        Me.lblcmIy.Name = "lblcmIy"
        Me.lblcmIy.Size = New System.Drawing.Size(40, 20)
        Me.lblcmIy.TabIndex = 125
        Me.lblcmIy.Text = "cm4"
        Me.lblcmIy.Visible = False
        '
        'lblLetreroEulenEntreY
        '
        Me.lblLetreroEulenEntreY.Location = New System.Drawing.Point(920, 254)
        Me.lblLetreroEulenEntreY.Name = "lblLetreroEulenEntreY"
        Me.lblLetreroEulenEntreY.Size = New System.Drawing.Size(340, 20)
        Me.lblLetreroEulenEntreY.TabIndex = 126
        Me.lblLetreroEulenEntreY.Text = "Carga crítica de pandeo elástico de la columna en Y, Pe1"
        Me.lblLetreroEulenEntreY.Visible = False
        '
        'pbxPe1y
        '
        Me.pbxPe1y.Image = CType(resources.GetObject("pbxPe1y.Image"), System.Drawing.Image)
        Me.pbxPe1y.Location = New System.Drawing.Point(920, 276)
        Me.pbxPe1y.Name = "pbxPe1y"
        Me.pbxPe1y.Size = New System.Drawing.Size(90, 25)
        Me.pbxPe1y.TabIndex = 127
        Me.pbxPe1y.TabStop = False
        Me.pbxPe1y.Visible = False
        '
        'txtPe1y
        '
        Me.txtPe1y.Location = New System.Drawing.Point(1015, 278)
        Me.txtPe1y.Name = "txtPe1y"
        Me.txtPe1y.ReadOnly = True
        Me.txtPe1y.Size = New System.Drawing.Size(70, 20)
        Me.txtPe1y.TabIndex = 128
        Me.txtPe1y.Visible = False
        '
        'lblcmPe1y
        '
        Me.lblcmPe1y.Location = New System.Drawing.Point(1088, 281)
        Me.lblcmPe1y.Name = "lblcmPe1y"
        Me.lblcmPe1y.Size = New System.Drawing.Size(40, 20)
        Me.lblcmPe1y.TabIndex = 129
        Me.lblcmPe1y.Text = "Ton"
        Me.lblcmPe1y.Visible = False
        '
        'txtPe1yInt
        '
        Me.txtPe1yInt.Location = New System.Drawing.Point(1131, 278)
        Me.txtPe1yInt.Name = "txtPe1yInt"
        Me.txtPe1yInt.ReadOnly = True
        Me.txtPe1yInt.Size = New System.Drawing.Size(70, 20)
        Me.txtPe1yInt.TabIndex = 130
        Me.txtPe1yInt.Visible = False
        '
        'lblcmPe1yInt
        '
        Me.lblcmPe1yInt.Location = New System.Drawing.Point(1204, 281)
        Me.lblcmPe1yInt.Name = "lblcmPe1yInt"
        Me.lblcmPe1yInt.Size = New System.Drawing.Size(45, 20)
        Me.lblcmPe1yInt.TabIndex = 131
        Me.lblcmPe1yInt.Text = "kN"
        Me.lblcmPe1yInt.Visible = False
        '
        'lblLetreroB1Y
        '
        Me.lblLetreroB1Y.Location = New System.Drawing.Point(920, 308)
        Me.lblLetreroB1Y.Name = "lblLetreroB1Y"
        Me.lblLetreroB1Y.Size = New System.Drawing.Size(340, 20)
        Me.lblLetreroB1Y.TabIndex = 132
        Me.lblLetreroB1Y.Text = "Factor de amplificación B1 en Y, B1 = Cm / (1 - Pr / Pe1)"
        Me.lblLetreroB1Y.Visible = False
        '
        'pbxB1y
        '
        Me.pbxB1y.Image = CType(resources.GetObject("pbxB1y.Image"), System.Drawing.Image)
        Me.pbxB1y.Location = New System.Drawing.Point(920, 330)
        Me.pbxB1y.Name = "pbxB1y"
        Me.pbxB1y.Size = New System.Drawing.Size(90, 25)
        Me.pbxB1y.TabIndex = 133
        Me.pbxB1y.TabStop = False
        Me.pbxB1y.Visible = False
        '
        'txtB1y
        '
        Me.txtB1y.Location = New System.Drawing.Point(1015, 332)
        Me.txtB1y.Name = "txtB1y"
        Me.txtB1y.ReadOnly = True
        Me.txtB1y.Size = New System.Drawing.Size(70, 20)
        Me.txtB1y.TabIndex = 134
        Me.txtB1y.Visible = False
        '
        'lblLetreroMxuoy
        '
        Me.lblLetreroMxuoy.Location = New System.Drawing.Point(920, 362)
        Me.lblLetreroMxuoy.Name = "lblLetreroMxuoy"
        Me.lblLetreroMxuoy.Size = New System.Drawing.Size(340, 20)
        Me.lblLetreroMxuoy.TabIndex = 135
        Me.lblLetreroMxuoy.Text = "Momento amplificado en Y, Mry = B1 Mnty + B2 Mlty"
        Me.lblLetreroMxuoy.Visible = False
        '
        'pbxMry
        '
        Me.pbxMry.Image = CType(resources.GetObject("pbxMry.Image"), System.Drawing.Image)
        Me.pbxMry.Location = New System.Drawing.Point(920, 384)
        Me.pbxMry.Name = "pbxMry"
        Me.pbxMry.Size = New System.Drawing.Size(90, 25)
        Me.pbxMry.TabIndex = 136
        Me.pbxMry.TabStop = False
        Me.pbxMry.Visible = False
        '
        'txtMry
        '
        Me.txtMry.Location = New System.Drawing.Point(1015, 386)
        Me.txtMry.Name = "txtMry"
        Me.txtMry.ReadOnly = True
        Me.txtMry.Size = New System.Drawing.Size(70, 20)
        Me.txtMry.TabIndex = 137
        Me.txtMry.Visible = False
        '
        'lblcmMry
        '
        Me.lblcmMry.Location = New System.Drawing.Point(1088, 389)
        Me.lblcmMry.Name = "lblcmMry"
        Me.lblcmMry.Size = New System.Drawing.Size(40, 20)
        Me.lblcmMry.TabIndex = 138
        Me.lblcmMry.Text = "Ton-m"
        Me.lblcmMry.Visible = False
        '
        'txtMryInt
        '
        Me.txtMryInt.Location = New System.Drawing.Point(1131, 386)
        Me.txtMryInt.Name = "txtMryInt"
        Me.txtMryInt.ReadOnly = True
        Me.txtMryInt.Size = New System.Drawing.Size(70, 20)
        Me.txtMryInt.TabIndex = 139
        Me.txtMryInt.Visible = False
        '
        'lblcmMryInt
        '
        Me.lblcmMryInt.Location = New System.Drawing.Point(1204, 389)
        Me.lblcmMryInt.Name = "lblcmMryInt"
        Me.lblcmMryInt.Size = New System.Drawing.Size(45, 20)
        Me.lblcmMryInt.TabIndex = 140
        Me.lblcmMryInt.Text = "kN-m"
        Me.lblcmMryInt.Visible = False
        '
        'lblLetreroPr
        '
        Me.lblLetreroPr.Location = New System.Drawing.Point(920, 416)
        Me.lblLetreroPr.Name = "lblLetreroPr"
        Me.lblLetreroPr.Size = New System.Drawing.Size(340, 20)
        Me.lblLetreroPr.TabIndex = 141
        Me.lblLetreroPr.Text = "Carga axial amplificada, Pr = Pnt + B2x Pltx + B2y Plty"
        Me.lblLetreroPr.Visible = False
        '
        'pbxPr
        '
        Me.pbxPr.Image = CType(resources.GetObject("pbxPr.Image"), System.Drawing.Image)
        Me.pbxPr.Location = New System.Drawing.Point(920, 438)
        Me.pbxPr.Name = "pbxPr"
        Me.pbxPr.Size = New System.Drawing.Size(90, 25)
        Me.pbxPr.TabIndex = 142
        Me.pbxPr.TabStop = False
        Me.pbxPr.Visible = False
        '
        'txtPr
        '
        Me.txtPr.Location = New System.Drawing.Point(1015, 440)
        Me.txtPr.Name = "txtPr"
        Me.txtPr.ReadOnly = True
        Me.txtPr.Size = New System.Drawing.Size(70, 20)
        Me.txtPr.TabIndex = 143
        Me.txtPr.Visible = False
        '
        'lblcmPr
        '
        Me.lblcmPr.Location = New System.Drawing.Point(1088, 443)
        Me.lblcmPr.Name = "lblcmPr"
        Me.lblcmPr.Size = New System.Drawing.Size(40, 20)
        Me.lblcmPr.TabIndex = 144
        Me.lblcmPr.Text = "Ton"
        Me.lblcmPr.Visible = False
        '
        'txtPrInt
        '
        Me.txtPrInt.Location = New System.Drawing.Point(1131, 440)
        Me.txtPrInt.Name = "txtPrInt"
        Me.txtPrInt.ReadOnly = True
        Me.txtPrInt.Size = New System.Drawing.Size(70, 20)
        Me.txtPrInt.TabIndex = 145
        Me.txtPrInt.Visible = False
        '
        'lblcmPrInt
        '
        Me.lblcmPrInt.Location = New System.Drawing.Point(1204, 443)
        Me.lblcmPrInt.Name = "lblcmPrInt"
        Me.lblcmPrInt.Size = New System.Drawing.Size(45, 20)
        Me.lblcmPrInt.TabIndex = 146
        Me.lblcmPrInt.Text = "kN"
        Me.lblcmPrInt.Visible = False
        '
        'btnTexto
        '
        Me.btnTexto.Location = New System.Drawing.Point(10, 585)
        Me.btnTexto.Name = "btnTexto"
        Me.btnTexto.Size = New System.Drawing.Size(100, 35)
        Me.btnTexto.TabIndex = 147
        Me.btnTexto.Text = "Texto"
        Me.btnTexto.UseVisualStyleBackColor = True
        Me.btnTexto.Visible = False
        '
        'btnCargas
        '
        Me.btnCargas.Location = New System.Drawing.Point(120, 585)
        Me.btnCargas.Name = "btnCargas"
        Me.btnCargas.Size = New System.Drawing.Size(100, 35)
        Me.btnCargas.TabIndex = 148
        Me.btnCargas.Text = "Cargas"
        Me.btnCargas.UseVisualStyleBackColor = True
        Me.btnCargas.Visible = False
        '
        'btnAdelante
        '
        Me.btnAdelante.Location = New System.Drawing.Point(1150, 585)
        Me.btnAdelante.Name = "btnAdelante"
        Me.btnAdelante.Size = New System.Drawing.Size(110, 35)
        Me.btnAdelante.TabIndex = 149
        Me.btnAdelante.Text = "Adelante"
        Me.btnAdelante.UseVisualStyleBackColor = True
        '
        'pbxTextoB2
        '
        Me.pbxTextoB2.Image = CType(resources.GetObject("pbxTextoB2.Image"), System.Drawing.Image)
        Me.pbxTextoB2.Location = New System.Drawing.Point(1200, 10)
        Me.pbxTextoB2.Name = "pbxTextoB2"
        Me.pbxTextoB2.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoB2.TabIndex = 150
        Me.pbxTextoB2.TabStop = False
        Me.pbxTextoB2.Visible = False
        '
        'pbxTextoB1
        '
        Me.pbxTextoB1.Image = CType(resources.GetObject("pbxTextoB1.Image"), System.Drawing.Image)
        Me.pbxTextoB1.Location = New System.Drawing.Point(1215, 10)
        Me.pbxTextoB1.Name = "pbxTextoB1"
        Me.pbxTextoB1.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoB1.TabIndex = 151
        Me.pbxTextoB1.TabStop = False
        Me.pbxTextoB1.Visible = False
        '
        'pbxTextoMrx
        '
        Me.pbxTextoMrx.Image = CType(resources.GetObject("pbxTextoMrx.Image"), System.Drawing.Image)
        Me.pbxTextoMrx.Location = New System.Drawing.Point(1230, 10)
        Me.pbxTextoMrx.Name = "pbxTextoMrx"
        Me.pbxTextoMrx.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoMrx.TabIndex = 152
        Me.pbxTextoMrx.TabStop = False
        Me.pbxTextoMrx.Visible = False
        '
        'pbxTextoCm
        '
        Me.pbxTextoCm.Image = CType(resources.GetObject("pbxTextoCm.Image"), System.Drawing.Image)
        Me.pbxTextoCm.Location = New System.Drawing.Point(1245, 10)
        Me.pbxTextoCm.Name = "pbxTextoCm"
        Me.pbxTextoCm.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoCm.TabIndex = 153
        Me.pbxTextoCm.TabStop = False
        Me.pbxTextoCm.Visible = False
        '
        'pbxTextoFinal
        '
        Me.pbxTextoFinal.Image = CType(resources.GetObject("pbxTextoFinal.Image"), System.Drawing.Image)
        Me.pbxTextoFinal.Location = New System.Drawing.Point(1260, 10)
        Me.pbxTextoFinal.Name = "pbxTextoFinal"
        Me.pbxTextoFinal.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoFinal.TabIndex = 154
        Me.pbxTextoFinal.TabStop = False
        Me.pbxTextoFinal.Visible = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(1200, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 20)
        Me.Label1.TabIndex = 155
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'SegundoOrden
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1280, 630)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pbxTextoFinal)
        Me.Controls.Add(Me.pbxTextoCm)
        Me.Controls.Add(Me.pbxTextoMrx)
        Me.Controls.Add(Me.pbxTextoB1)
        Me.Controls.Add(Me.pbxTextoB2)
        Me.Controls.Add(Me.btnAdelante)
        Me.Controls.Add(Me.btnCargas)
        Me.Controls.Add(Me.btnTexto)
        Me.Controls.Add(Me.lblcmPrInt)
        Me.Controls.Add(Me.txtPrInt)
        Me.Controls.Add(Me.lblcmPr)
        Me.Controls.Add(Me.txtPr)
        Me.Controls.Add(Me.pbxPr)
        Me.Controls.Add(Me.lblLetreroPr)
        Me.Controls.Add(Me.lblcmMryInt)
        Me.Controls.Add(Me.txtMryInt)
        Me.Controls.Add(Me.lblcmMry)
        Me.Controls.Add(Me.txtMry)
        Me.Controls.Add(Me.pbxMry)
        Me.Controls.Add(Me.lblLetreroMxuoy)
        Me.Controls.Add(Me.txtB1y)
        Me.Controls.Add(Me.pbxB1y)
        Me.Controls.Add(Me.lblLetreroB1Y)
        Me.Controls.Add(Me.lblcmPe1yInt)
        Me.Controls.Add(Me.txtPe1yInt)
        Me.Controls.Add(Me.lblcmPe1y)
        Me.Controls.Add(Me.txtPe1y)
        Me.Controls.Add(Me.pbxPe1y)
        Me.Controls.Add(Me.lblLetreroEulenEntreY)
        Me.Controls.Add(Me.lblcmIy)
        Me.Controls.Add(Me.txtIy)
        Me.Controls.Add(Me.lblIy)
        Me.Controls.Add(Me.lblcmLy)
        Me.Controls.Add(Me.txtLy)
        Me.Controls.Add(Me.lblLy)
        Me.Controls.Add(Me.txtB2y)
        Me.Controls.Add(Me.pbxB2y)
        Me.Controls.Add(Me.lblLetreroB2y)
        Me.Controls.Add(Me.lblcmPeYInt)
        Me.Controls.Add(Me.txtPeYInt)
        Me.Controls.Add(Me.lblcmPeY)
        Me.Controls.Add(Me.txtPeY)
        Me.Controls.Add(Me.pbxPeY)
        Me.Controls.Add(Me.lblEulerY)
        Me.Controls.Add(Me.lblcmMrxInt)
        Me.Controls.Add(Me.txtMrxInt)
        Me.Controls.Add(Me.lblcmMrx)
        Me.Controls.Add(Me.txtMrx)
        Me.Controls.Add(Me.pbxMrx)
        Me.Controls.Add(Me.lblLetreroMxuox)
        Me.Controls.Add(Me.txtB1x)
        Me.Controls.Add(Me.pbxB1x)
        Me.Controls.Add(Me.lblLetreroB1X)
        Me.Controls.Add(Me.lblcmPe1xInt)
        Me.Controls.Add(Me.txtPe1xInt)
        Me.Controls.Add(Me.lblcmPe1x)
        Me.Controls.Add(Me.txtPe1x)
        Me.Controls.Add(Me.pbxPe1x)
        Me.Controls.Add(Me.lblEulerX)
        Me.Controls.Add(Me.lblCm)
        Me.Controls.Add(Me.lblK1)
        Me.Controls.Add(Me.lblcmIx)
        Me.Controls.Add(Me.txtIx)
        Me.Controls.Add(Me.lblIx)
        Me.Controls.Add(Me.lblcmLx)
        Me.Controls.Add(Me.txtLx)
        Me.Controls.Add(Me.lblLx)
        Me.Controls.Add(Me.lblKx)
        Me.Controls.Add(Me.txtB2x)
        Me.Controls.Add(Me.pbxB2x)
        Me.Controls.Add(Me.lblLetreroB2x)
        Me.Controls.Add(Me.lblcmPeXInt)
        Me.Controls.Add(Me.txtPeXInt)
        Me.Controls.Add(Me.lblcmPeX)
        Me.Controls.Add(Me.txtPeX)
        Me.Controls.Add(Me.pbxPeX)
        Me.Controls.Add(Me.lblRm)
        Me.Controls.Add(Me.lblLetreroFactoresAmplificacion)
        Me.Controls.Add(Me.pbxEjemplo)
        Me.Controls.Add(Me.pbxTexto)
        Me.Controls.Add(Me.grbY)
        Me.Controls.Add(Me.grbX)
        Me.Controls.Add(Me.lblcmPntInt)
        Me.Controls.Add(Me.txtPntInt)
        Me.Controls.Add(Me.lblcmPnt)
        Me.Controls.Add(Me.txtPnt)
        Me.Controls.Add(Me.lblPnt)
        Me.Controls.Add(Me.lblPAxial)
        Me.Controls.Add(Me.lblcmPstoryInt)
        Me.Controls.Add(Me.txtPstoryInt)
        Me.Controls.Add(Me.lblcmPstory)
        Me.Controls.Add(Me.txtPstory)
        Me.Controls.Add(Me.lblPstory)
        Me.Controls.Add(Me.lblCargaVertical)
        Me.Controls.Add(Me.lblcmL)
        Me.Controls.Add(Me.txtL)
        Me.Controls.Add(Me.lblL)
        Me.Controls.Add(Me.lblAltura)
        Me.Controls.Add(Me.lblLetreroInicial)
        Me.Name = "SegundoOrden"
        Me.Text = "Efectos de Segundo Orden AISC 2016"
        Me.grbX.ResumeLayout(False)
        Me.grbX.PerformLayout()
        Me.grbY.ResumeLayout(False)
        Me.grbY.PerformLayout()
        CType(Me.pbxTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxEjemplo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxPeX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxB2x, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxPe1x, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxB1x, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMrx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxPeY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxB2y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxPe1y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxB1y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxPr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoMrx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoCm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoFinal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtMltY As System.Windows.Forms.TextBox
    Friend WithEvents lblMCHY As System.Windows.Forms.Label
    Friend WithEvents lblMCVY As System.Windows.Forms.Label
    Friend WithEvents lblcmMntY As System.Windows.Forms.Label
    Friend WithEvents txtMntY As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMltY As System.Windows.Forms.Label
    Friend WithEvents lblMntY As System.Windows.Forms.Label
    Friend WithEvents lblMltY As System.Windows.Forms.Label
    Friend WithEvents lblPltx As System.Windows.Forms.Label
    Friend WithEvents txtPltx As System.Windows.Forms.TextBox
    Friend WithEvents lblcmPltx As System.Windows.Forms.Label
    Friend WithEvents lblPx As System.Windows.Forms.Label
    Friend WithEvents txtMltx As System.Windows.Forms.TextBox
    Friend WithEvents lblMCHX As System.Windows.Forms.Label
    Friend WithEvents lblMCVX As System.Windows.Forms.Label
    Friend WithEvents lblcmMntx As System.Windows.Forms.Label
    Friend WithEvents txtMntx As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMltx As System.Windows.Forms.Label
    Friend WithEvents lblMntx As System.Windows.Forms.Label
    Friend WithEvents lblMltx As System.Windows.Forms.Label
    Friend WithEvents lblAltura As System.Windows.Forms.Label
    Friend WithEvents txtL As System.Windows.Forms.TextBox
    Friend WithEvents lblDespY As System.Windows.Forms.Label
    Friend WithEvents lblL As System.Windows.Forms.Label
    Friend WithEvents lblDespX As System.Windows.Forms.Label
    Friend WithEvents txtDeltaY As System.Windows.Forms.TextBox
    Friend WithEvents lblcmL As System.Windows.Forms.Label
    Friend WithEvents txtHy As System.Windows.Forms.TextBox
    Friend WithEvents txtDeltaX As System.Windows.Forms.TextBox
    Friend WithEvents txtHx As System.Windows.Forms.TextBox
    Friend WithEvents lblHx As System.Windows.Forms.Label
    Friend WithEvents lblHy As System.Windows.Forms.Label
    Friend WithEvents lblcmHy As System.Windows.Forms.Label
    Friend WithEvents lblDeltaX As System.Windows.Forms.Label
    Friend WithEvents lblcmDeltaX As System.Windows.Forms.Label
    Friend WithEvents lblcmHx As System.Windows.Forms.Label
    Friend WithEvents lblDeltaY As System.Windows.Forms.Label
    Friend WithEvents lblcmDeltaY As System.Windows.Forms.Label
    Friend WithEvents grbX As System.Windows.Forms.GroupBox
    Friend WithEvents grbY As System.Windows.Forms.GroupBox
    Friend WithEvents lblLx As System.Windows.Forms.Label
    Friend WithEvents txtLx As System.Windows.Forms.TextBox
    Friend WithEvents lblcmLx As System.Windows.Forms.Label
    Friend WithEvents lblLy As System.Windows.Forms.Label
    Friend WithEvents txtLy As System.Windows.Forms.TextBox
    Friend WithEvents lblcmLy As System.Windows.Forms.Label
    Friend WithEvents lblIy As System.Windows.Forms.Label
    Friend WithEvents txtIy As System.Windows.Forms.TextBox
    Friend WithEvents lblcmIy As System.Windows.Forms.Label
    Friend WithEvents lblIx As System.Windows.Forms.Label
    Friend WithEvents txtIx As System.Windows.Forms.TextBox
    Friend WithEvents lblcmIx As System.Windows.Forms.Label
    Friend WithEvents lblKx As System.Windows.Forms.Label
    Friend WithEvents lblCargaVertical As System.Windows.Forms.Label
    Friend WithEvents lblPstory As System.Windows.Forms.Label
    Friend WithEvents txtPstory As System.Windows.Forms.TextBox
    Friend WithEvents lblcmPstory As System.Windows.Forms.Label
    Friend WithEvents lblcmPe1x As System.Windows.Forms.Label
    Friend WithEvents txtPe1x As System.Windows.Forms.TextBox
    Friend WithEvents lblPy As System.Windows.Forms.Label
    Friend WithEvents lblcmPlty As System.Windows.Forms.Label
    Friend WithEvents txtPlty As System.Windows.Forms.TextBox
    Friend WithEvents lblPlty As System.Windows.Forms.Label
    Friend WithEvents txtB1x As System.Windows.Forms.TextBox
    Friend WithEvents txtB2x As System.Windows.Forms.TextBox
    Friend WithEvents lblcmPeX As System.Windows.Forms.Label
    Friend WithEvents txtPeX As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMrx As System.Windows.Forms.Label
    Friend WithEvents txtMrx As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMry As System.Windows.Forms.Label
    Friend WithEvents txtMry As System.Windows.Forms.TextBox
    Friend WithEvents txtB2y As System.Windows.Forms.TextBox
    Friend WithEvents lblcmPeY As System.Windows.Forms.Label
    Friend WithEvents txtPeY As System.Windows.Forms.TextBox
    Friend WithEvents txtB1y As System.Windows.Forms.TextBox
    Friend WithEvents lblcmPe1y As System.Windows.Forms.Label
    Friend WithEvents txtPe1y As System.Windows.Forms.TextBox
    Friend WithEvents lblRm As System.Windows.Forms.Label
    Friend WithEvents lblcmPr As System.Windows.Forms.Label
    Friend WithEvents txtPr As System.Windows.Forms.TextBox
    Friend WithEvents pbxTextoB2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoB1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnAdelante As System.Windows.Forms.Button
    Friend WithEvents pbxTextoCm As System.Windows.Forms.PictureBox
    Friend WithEvents pbxEjemplo As System.Windows.Forms.PictureBox
    Friend WithEvents pbxB2x As System.Windows.Forms.PictureBox
    Friend WithEvents pbxB1x As System.Windows.Forms.PictureBox
    Friend WithEvents pbxPe1x As System.Windows.Forms.PictureBox
    Friend WithEvents lblCm As System.Windows.Forms.Label
    Friend WithEvents pbxMrx As System.Windows.Forms.PictureBox
    Friend WithEvents pbxPeY As System.Windows.Forms.PictureBox
    Friend WithEvents pbxB2y As System.Windows.Forms.PictureBox
    Friend WithEvents pbxPr As System.Windows.Forms.PictureBox
    Friend WithEvents pbxB1y As System.Windows.Forms.PictureBox
    Friend WithEvents pbxPe1y As System.Windows.Forms.PictureBox
    Friend WithEvents pbxMry As System.Windows.Forms.PictureBox
End Class

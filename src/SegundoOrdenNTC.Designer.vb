<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SegundoOrdenNTC
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SegundoOrdenNTC))
        Me.lblcmPcvInt = New System.Windows.Forms.Label()
        Me.txtPcvInt = New System.Windows.Forms.TextBox()
        Me.lblPAxial = New System.Windows.Forms.Label()
        Me.lblcmPcv = New System.Windows.Forms.Label()
        Me.lblPu = New System.Windows.Forms.Label()
        Me.txtPcv = New System.Windows.Forms.TextBox()
        Me.txtPstoryInt = New System.Windows.Forms.TextBox()
        Me.lblcmPstoryInt = New System.Windows.Forms.Label()
        Me.lblcmPe1xInt = New System.Windows.Forms.Label()
        Me.txtPe1xInt = New System.Windows.Forms.TextBox()
        Me.lblcmPe1yInt = New System.Windows.Forms.Label()
        Me.txtPe1yInt = New System.Windows.Forms.TextBox()
        Me.lblcmMuoxInt = New System.Windows.Forms.Label()
        Me.txtMuoxInt = New System.Windows.Forms.TextBox()
        Me.lblcmMxuoyInt = New System.Windows.Forms.Label()
        Me.txtMxuoyInt = New System.Windows.Forms.TextBox()
        Me.btnCargas = New System.Windows.Forms.Button()
        Me.btnTexto = New System.Windows.Forms.Button()
        Me.pbxMxuoy = New System.Windows.Forms.PictureBox()
        Me.pbxPe1y = New System.Windows.Forms.PictureBox()
        Me.pbxB1y = New System.Windows.Forms.PictureBox()
        Me.pbxB2y = New System.Windows.Forms.PictureBox()
        Me.pbxIesY = New System.Windows.Forms.PictureBox()
        Me.pbxMuox = New System.Windows.Forms.PictureBox()
        Me.pbxPe1x = New System.Windows.Forms.PictureBox()
        Me.pbxB1x = New System.Windows.Forms.PictureBox()
        Me.pbxB2x = New System.Windows.Forms.PictureBox()
        Me.pbxIesX = New System.Windows.Forms.PictureBox()
        Me.pbxEjemplo = New System.Windows.Forms.PictureBox()
        Me.btnAdelante = New System.Windows.Forms.Button()
        Me.txtB2y = New System.Windows.Forms.TextBox()
        Me.txtB1y = New System.Windows.Forms.TextBox()
        Me.lblIx = New System.Windows.Forms.Label()
        Me.lblIy = New System.Windows.Forms.Label()
        Me.txtIx = New System.Windows.Forms.TextBox()
        Me.txtIy = New System.Windows.Forms.TextBox()
        Me.lblcmPe1y = New System.Windows.Forms.Label()
        Me.lblcmIy = New System.Windows.Forms.Label()
        Me.lblcmIx = New System.Windows.Forms.Label()
        Me.txtPe1y = New System.Windows.Forms.TextBox()
        Me.lblLy = New System.Windows.Forms.Label()
        Me.txtLy = New System.Windows.Forms.TextBox()
        Me.lblcmLy = New System.Windows.Forms.Label()
        Me.lblcmMxuoy = New System.Windows.Forms.Label()
        Me.txtMxuoy = New System.Windows.Forms.TextBox()
        Me.lblLx = New System.Windows.Forms.Label()
        Me.txtLx = New System.Windows.Forms.TextBox()
        Me.lblcmMuox = New System.Windows.Forms.Label()
        Me.lblcmLx = New System.Windows.Forms.Label()
        Me.txtMuox = New System.Windows.Forms.TextBox()
        Me.txtB2x = New System.Windows.Forms.TextBox()
        Me.txtIesX = New System.Windows.Forms.TextBox()
        Me.txtB1x = New System.Windows.Forms.TextBox()
        Me.lblPstory = New System.Windows.Forms.Label()
        Me.txtPstory = New System.Windows.Forms.TextBox()
        Me.lblcmPstory = New System.Windows.Forms.Label()
        Me.lblcmPe1x = New System.Windows.Forms.Label()
        Me.lblCargaVertical = New System.Windows.Forms.Label()
        Me.txtPe1x = New System.Windows.Forms.TextBox()
        Me.lblLetreroK = New System.Windows.Forms.Label()
        Me.grbY = New System.Windows.Forms.GroupBox()
        Me.lblCortanteHy = New System.Windows.Forms.Label()
        Me.lblcmPltyInt = New System.Windows.Forms.Label()
        Me.txtHyInt = New System.Windows.Forms.TextBox()
        Me.txtPltyInt = New System.Windows.Forms.TextBox()
        Me.lblcmHyInt = New System.Windows.Forms.Label()
        Me.txtMltYInt = New System.Windows.Forms.TextBox()
        Me.lblcmMltYInt = New System.Windows.Forms.Label()
        Me.txtMntYInt = New System.Windows.Forms.TextBox()
        Me.lblcmMntYInt = New System.Windows.Forms.Label()
        Me.lblPy = New System.Windows.Forms.Label()
        Me.lblcmPlty = New System.Windows.Forms.Label()
        Me.txtPlty = New System.Windows.Forms.TextBox()
        Me.lblPlty = New System.Windows.Forms.Label()
        Me.lblHy = New System.Windows.Forms.Label()
        Me.lblDespY = New System.Windows.Forms.Label()
        Me.lblcmDeltaY = New System.Windows.Forms.Label()
        Me.txtHy = New System.Windows.Forms.TextBox()
        Me.lblDeltaY = New System.Windows.Forms.Label()
        Me.lblcmHy = New System.Windows.Forms.Label()
        Me.txtMltY = New System.Windows.Forms.TextBox()
        Me.txtDeltaY = New System.Windows.Forms.TextBox()
        Me.lblMCHY = New System.Windows.Forms.Label()
        Me.lblMCVY = New System.Windows.Forms.Label()
        Me.lblcmMltY = New System.Windows.Forms.Label()
        Me.lblMntY = New System.Windows.Forms.Label()
        Me.lblMltY = New System.Windows.Forms.Label()
        Me.txtMntY = New System.Windows.Forms.TextBox()
        Me.lblcmMntY = New System.Windows.Forms.Label()
        Me.grbX = New System.Windows.Forms.GroupBox()
        Me.lblCortanteHx = New System.Windows.Forms.Label()
        Me.lblcmPltxInt = New System.Windows.Forms.Label()
        Me.txtHxInt = New System.Windows.Forms.TextBox()
        Me.txtPltxInt = New System.Windows.Forms.TextBox()
        Me.lblcmMltxInt = New System.Windows.Forms.Label()
        Me.lblcmHxInt = New System.Windows.Forms.Label()
        Me.txtMltxInt = New System.Windows.Forms.TextBox()
        Me.lblcmMntxInt = New System.Windows.Forms.Label()
        Me.txtMntxInt = New System.Windows.Forms.TextBox()
        Me.lblDespX = New System.Windows.Forms.Label()
        Me.lblDeltaX = New System.Windows.Forms.Label()
        Me.txtDeltaX = New System.Windows.Forms.TextBox()
        Me.lblcmDeltaX = New System.Windows.Forms.Label()
        Me.lblMCVX = New System.Windows.Forms.Label()
        Me.lblMntx = New System.Windows.Forms.Label()
        Me.lblHx = New System.Windows.Forms.Label()
        Me.lblcmMntx = New System.Windows.Forms.Label()
        Me.txtMntx = New System.Windows.Forms.TextBox()
        Me.txtHx = New System.Windows.Forms.TextBox()
        Me.lblcmHx = New System.Windows.Forms.Label()
        Me.lblMCHX = New System.Windows.Forms.Label()
        Me.lblMltx = New System.Windows.Forms.Label()
        Me.lblcmMltx = New System.Windows.Forms.Label()
        Me.txtMltx = New System.Windows.Forms.TextBox()
        Me.lblPx = New System.Windows.Forms.Label()
        Me.lblcmPltx = New System.Windows.Forms.Label()
        Me.txtPltx = New System.Windows.Forms.TextBox()
        Me.lblPltx = New System.Windows.Forms.Label()
        Me.lblAltura = New System.Windows.Forms.Label()
        Me.lblL = New System.Windows.Forms.Label()
        Me.txtL = New System.Windows.Forms.TextBox()
        Me.lblcmL = New System.Windows.Forms.Label()
        Me.lblcmMxuoxInt = New System.Windows.Forms.Label()
        Me.txtMxuoxInt = New System.Windows.Forms.TextBox()
        Me.pbxMxuox = New System.Windows.Forms.PictureBox()
        Me.lblcmMxuox = New System.Windows.Forms.Label()
        Me.txtMxuox = New System.Windows.Forms.TextBox()
        Me.lblQ = New System.Windows.Forms.Label()
        Me.lblcmMuoyInt = New System.Windows.Forms.Label()
        Me.txtMuoyInt = New System.Windows.Forms.TextBox()
        Me.pbxMuoy = New System.Windows.Forms.PictureBox()
        Me.lblcmMuoy = New System.Windows.Forms.Label()
        Me.txtMuoy = New System.Windows.Forms.TextBox()
        Me.lblLetreroCm = New System.Windows.Forms.Label()
        Me.lblcmPuInt = New System.Windows.Forms.Label()
        Me.txtPuInt = New System.Windows.Forms.TextBox()
        Me.pbxPu = New System.Windows.Forms.PictureBox()
        Me.lblcmPu = New System.Windows.Forms.Label()
        Me.txtPu = New System.Windows.Forms.TextBox()
        Me.txtIesY = New System.Windows.Forms.TextBox()
        Me.lblLetreroInicial = New System.Windows.Forms.Label()
        Me.lblLetreroFactoresAmplificacion = New System.Windows.Forms.Label()
        Me.lblLetreroIndiceY = New System.Windows.Forms.Label()
        Me.lblLetreroMuox = New System.Windows.Forms.Label()
        Me.lblLetreroB2x = New System.Windows.Forms.Label()
        Me.lblLetreroMxuox = New System.Windows.Forms.Label()
        Me.lblEulerX = New System.Windows.Forms.Label()
        Me.lblLetreroB1X = New System.Windows.Forms.Label()
        Me.lblLetreroMuoy = New System.Windows.Forms.Label()
        Me.lblLetreroB2y = New System.Windows.Forms.Label()
        Me.lblEulerY = New System.Windows.Forms.Label()
        Me.lblLetreroB1Y = New System.Windows.Forms.Label()
        Me.lblLetreroMxuoy = New System.Windows.Forms.Label()
        Me.lblLetreroPu = New System.Windows.Forms.Label()
        Me.lblLetreroIndiceX = New System.Windows.Forms.Label()
        Me.pbxTexto = New System.Windows.Forms.PictureBox()
        Me.pbxTextoPuMxuoNTC = New System.Windows.Forms.PictureBox()
        Me.pbxTextoB1NTC = New System.Windows.Forms.PictureBox()
        Me.pbxTextoIesB2NTC = New System.Windows.Forms.PictureBox()
        Me.pbxTextoMuoNTC = New System.Windows.Forms.PictureBox()
        Me.pbxTextoMxuoxNTC = New System.Windows.Forms.PictureBox()
        Me.grbY.SuspendLayout()
        Me.grbX.SuspendLayout()
        CType(Me.pbxMxuoy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxPe1y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxB1y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxB2y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxIesY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMuox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxPe1x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxB1x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxB2x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxIesX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxEjemplo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMxuox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMuoy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxPu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoPuMxuoNTC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoB1NTC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoIesB2NTC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoMuoNTC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoMxuoxNTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblcmPcvInt
        '
        Me.lblcmPcvInt.Location = New System.Drawing.Point(730, 172)
        Me.lblcmPcvInt.Name = "lblcmPcvInt"
        Me.lblcmPcvInt.Size = New System.Drawing.Size(45, 22)
        Me.lblcmPcvInt.TabIndex = 40
        Me.lblcmPcvInt.Text = "kN"
        Me.lblcmPcvInt.Visible = False
        '
        'txtPcvInt
        '
        Me.txtPcvInt.Location = New System.Drawing.Point(658, 172)
        Me.txtPcvInt.Name = "txtPcvInt"
        Me.txtPcvInt.Size = New System.Drawing.Size(70, 22)
        Me.txtPcvInt.TabIndex = 39
        Me.txtPcvInt.Visible = False
        '
        'lblPAxial
        '
        Me.lblPAxial.Location = New System.Drawing.Point(490, 150)
        Me.lblPAxial.Name = "lblPAxial"
        Me.lblPAxial.Size = New System.Drawing.Size(300, 20)
        Me.lblPAxial.TabIndex = 31
        Me.lblPAxial.Text = "Carga vertical total de la columna"
        Me.lblPAxial.Visible = False
        '
        'lblcmPcv
        '
        Me.lblcmPcv.Location = New System.Drawing.Point(613, 172)
        Me.lblcmPcv.Name = "lblcmPcv"
        Me.lblcmPcv.Size = New System.Drawing.Size(42, 22)
        Me.lblcmPcv.TabIndex = 38
        Me.lblcmPcv.Text = "Ton"
        Me.lblcmPcv.Visible = False
        '
        'lblPu
        '
        Me.lblPu.Location = New System.Drawing.Point(493, 172)
        Me.lblPu.Name = "lblPu"
        Me.lblPu.Size = New System.Drawing.Size(45, 22)
        Me.lblPu.TabIndex = 36
        Me.lblPu.Text = "Pti ="
        Me.lblPu.Visible = False
        '
        'txtPcv
        '
        Me.txtPcv.Location = New System.Drawing.Point(541, 172)
        Me.txtPcv.Name = "txtPcv"
        Me.txtPcv.Size = New System.Drawing.Size(70, 22)
        Me.txtPcv.TabIndex = 37
        Me.txtPcv.Visible = False
        '
        'txtPstoryInt
        '
        Me.txtPstoryInt.Location = New System.Drawing.Point(658, 122)
        Me.txtPstoryInt.Name = "txtPstoryInt"
        Me.txtPstoryInt.Size = New System.Drawing.Size(70, 22)
        Me.txtPstoryInt.TabIndex = 23
        Me.txtPstoryInt.Visible = False
        '
        'lblcmPstoryInt
        '
        Me.lblcmPstoryInt.Location = New System.Drawing.Point(730, 122)
        Me.lblcmPstoryInt.Name = "lblcmPstoryInt"
        Me.lblcmPstoryInt.Size = New System.Drawing.Size(45, 22)
        Me.lblcmPstoryInt.TabIndex = 24
        Me.lblcmPstoryInt.Text = "kN"
        Me.lblcmPstoryInt.Visible = False
        '
        'lblcmPe1xInt
        '
        Me.lblcmPe1xInt.Location = New System.Drawing.Point(427, 208)
        Me.lblcmPe1xInt.Name = "lblcmPe1xInt"
        Me.lblcmPe1xInt.Size = New System.Drawing.Size(45, 22)
        Me.lblcmPe1xInt.TabIndex = 51
        Me.lblcmPe1xInt.Text = "kN"
        Me.lblcmPe1xInt.Visible = False
        '
        'txtPe1xInt
        '
        Me.txtPe1xInt.Location = New System.Drawing.Point(355, 208)
        Me.txtPe1xInt.Name = "txtPe1xInt"
        Me.txtPe1xInt.Size = New System.Drawing.Size(70, 22)
        Me.txtPe1xInt.TabIndex = 50
        Me.txtPe1xInt.Visible = False
        '
        'lblcmPe1yInt
        '
        Me.lblcmPe1yInt.Location = New System.Drawing.Point(427, 442)
        Me.lblcmPe1yInt.Name = "lblcmPe1yInt"
        Me.lblcmPe1yInt.Size = New System.Drawing.Size(45, 22)
        Me.lblcmPe1yInt.TabIndex = 86
        Me.lblcmPe1yInt.Text = "kN"
        Me.lblcmPe1yInt.Visible = False
        '
        'txtPe1yInt
        '
        Me.txtPe1yInt.Location = New System.Drawing.Point(355, 442)
        Me.txtPe1yInt.Name = "txtPe1yInt"
        Me.txtPe1yInt.Size = New System.Drawing.Size(70, 22)
        Me.txtPe1yInt.TabIndex = 85
        Me.txtPe1yInt.Visible = False
        '
        'lblcmMuoxInt
        '
        Me.lblcmMuoxInt.Location = New System.Drawing.Point(427, 130)
        Me.lblcmMuoxInt.Name = "lblcmMuoxInt"
        Me.lblcmMuoxInt.Size = New System.Drawing.Size(45, 22)
        Me.lblcmMuoxInt.TabIndex = 30
        Me.lblcmMuoxInt.Text = "kN-m"
        Me.lblcmMuoxInt.Visible = False
        '
        'txtMuoxInt
        '
        Me.txtMuoxInt.Location = New System.Drawing.Point(355, 130)
        Me.txtMuoxInt.Name = "txtMuoxInt"
        Me.txtMuoxInt.Size = New System.Drawing.Size(70, 22)
        Me.txtMuoxInt.TabIndex = 29
        Me.txtMuoxInt.Visible = False
        '
        'lblcmMxuoyInt
        '
        Me.lblcmMxuoyInt.Location = New System.Drawing.Point(427, 494)
        Me.lblcmMxuoyInt.Name = "lblcmMxuoyInt"
        Me.lblcmMxuoyInt.Size = New System.Drawing.Size(45, 22)
        Me.lblcmMxuoyInt.TabIndex = 95
        Me.lblcmMxuoyInt.Text = "kN-m"
        Me.lblcmMxuoyInt.Visible = False
        '
        'txtMxuoyInt
        '
        Me.txtMxuoyInt.Location = New System.Drawing.Point(355, 494)
        Me.txtMxuoyInt.Name = "txtMxuoyInt"
        Me.txtMxuoyInt.Size = New System.Drawing.Size(70, 22)
        Me.txtMxuoyInt.TabIndex = 94
        Me.txtMxuoyInt.Visible = False
        '
        'btnCargas
        '
        Me.btnCargas.Location = New System.Drawing.Point(590, 520)
        Me.btnCargas.Name = "btnCargas"
        Me.btnCargas.Size = New System.Drawing.Size(90, 30)
        Me.btnCargas.TabIndex = 103
        Me.btnCargas.Text = "Cargas"
        Me.btnCargas.Visible = False
        '
        'btnTexto
        '
        Me.btnTexto.Location = New System.Drawing.Point(490, 520)
        Me.btnTexto.Name = "btnTexto"
        Me.btnTexto.Size = New System.Drawing.Size(90, 30)
        Me.btnTexto.TabIndex = 102
        Me.btnTexto.Text = "Texto"
        Me.btnTexto.Visible = False
        '
        'pbxMxuoy
        '
        Me.pbxMxuoy.Image = CType(resources.GetObject("pbxMxuoy.Image"), System.Drawing.Image)
        Me.pbxMxuoy.Location = New System.Drawing.Point(190, 494)
        Me.pbxMxuoy.Name = "pbxMxuoy"
        Me.pbxMxuoy.Size = New System.Drawing.Size(45, 22)
        Me.pbxMxuoy.TabIndex = 91
        Me.pbxMxuoy.TabStop = False
        Me.pbxMxuoy.Visible = False
        '
        'pbxPe1y
        '
        Me.pbxPe1y.Image = CType(resources.GetObject("pbxPe1y.Image"), System.Drawing.Image)
        Me.pbxPe1y.Location = New System.Drawing.Point(190, 442)
        Me.pbxPe1y.Name = "pbxPe1y"
        Me.pbxPe1y.Size = New System.Drawing.Size(45, 22)
        Me.pbxPe1y.TabIndex = 82
        Me.pbxPe1y.TabStop = False
        Me.pbxPe1y.Visible = False
        '
        'pbxB1y
        '
        Me.pbxB1y.Image = CType(resources.GetObject("pbxB1y.Image"), System.Drawing.Image)
        Me.pbxB1y.Location = New System.Drawing.Point(190, 468)
        Me.pbxB1y.Name = "pbxB1y"
        Me.pbxB1y.Size = New System.Drawing.Size(45, 22)
        Me.pbxB1y.TabIndex = 88
        Me.pbxB1y.TabStop = False
        Me.pbxB1y.Visible = False
        '
        'pbxB2y
        '
        Me.pbxB2y.Image = CType(resources.GetObject("pbxB2y.Image"), System.Drawing.Image)
        Me.pbxB2y.Location = New System.Drawing.Point(190, 338)
        Me.pbxB2y.Name = "pbxB2y"
        Me.pbxB2y.Size = New System.Drawing.Size(45, 22)
        Me.pbxB2y.TabIndex = 66
        Me.pbxB2y.TabStop = False
        Me.pbxB2y.Visible = False
        '
        'pbxIesY
        '
        Me.pbxIesY.Image = CType(resources.GetObject("pbxIesY.Image"), System.Drawing.Image)
        Me.pbxIesY.Location = New System.Drawing.Point(190, 312)
        Me.pbxIesY.Name = "pbxIesY"
        Me.pbxIesY.Size = New System.Drawing.Size(45, 22)
        Me.pbxIesY.TabIndex = 63
        Me.pbxIesY.TabStop = False
        Me.pbxIesY.Visible = False
        '
        'pbxMuox
        '
        Me.pbxMuox.Image = CType(resources.GetObject("pbxMuox.Image"), System.Drawing.Image)
        Me.pbxMuox.Location = New System.Drawing.Point(190, 130)
        Me.pbxMuox.Name = "pbxMuox"
        Me.pbxMuox.Size = New System.Drawing.Size(45, 22)
        Me.pbxMuox.TabIndex = 26
        Me.pbxMuox.TabStop = False
        Me.pbxMuox.Visible = False
        '
        'pbxPe1x
        '
        Me.pbxPe1x.Image = CType(resources.GetObject("pbxPe1x.Image"), System.Drawing.Image)
        Me.pbxPe1x.Location = New System.Drawing.Point(190, 208)
        Me.pbxPe1x.Name = "pbxPe1x"
        Me.pbxPe1x.Size = New System.Drawing.Size(45, 22)
        Me.pbxPe1x.TabIndex = 47
        Me.pbxPe1x.TabStop = False
        Me.pbxPe1x.Visible = False
        '
        'pbxB1x
        '
        Me.pbxB1x.Image = CType(resources.GetObject("pbxB1x.Image"), System.Drawing.Image)
        Me.pbxB1x.Location = New System.Drawing.Point(190, 260)
        Me.pbxB1x.Name = "pbxB1x"
        Me.pbxB1x.Size = New System.Drawing.Size(45, 22)
        Me.pbxB1x.TabIndex = 54
        Me.pbxB1x.TabStop = False
        Me.pbxB1x.Visible = False
        '
        'pbxB2x
        '
        Me.pbxB2x.Image = CType(resources.GetObject("pbxB2x.Image"), System.Drawing.Image)
        Me.pbxB2x.Location = New System.Drawing.Point(190, 104)
        Me.pbxB2x.Name = "pbxB2x"
        Me.pbxB2x.Size = New System.Drawing.Size(45, 22)
        Me.pbxB2x.TabIndex = 18
        Me.pbxB2x.TabStop = False
        Me.pbxB2x.Visible = False
        '
        'pbxIesX
        '
        Me.pbxIesX.Image = CType(resources.GetObject("pbxIesX.Image"), System.Drawing.Image)
        Me.pbxIesX.Location = New System.Drawing.Point(190, 78)
        Me.pbxIesX.Name = "pbxIesX"
        Me.pbxIesX.Size = New System.Drawing.Size(45, 22)
        Me.pbxIesX.TabIndex = 14
        Me.pbxIesX.TabStop = False
        Me.pbxIesX.Visible = False
        '
        'pbxEjemplo
        '
        Me.pbxEjemplo.Image = CType(resources.GetObject("pbxEjemplo.Image"), System.Drawing.Image)
        Me.pbxEjemplo.Location = New System.Drawing.Point(12, 50)
        Me.pbxEjemplo.Name = "pbxEjemplo"
        Me.pbxEjemplo.Size = New System.Drawing.Size(420, 340)
        Me.pbxEjemplo.TabIndex = 6
        Me.pbxEjemplo.TabStop = False
        Me.pbxEjemplo.Visible = False
        '
        'btnAdelante
        '
        Me.btnAdelante.Location = New System.Drawing.Point(900, 520)
        Me.btnAdelante.Name = "btnAdelante"
        Me.btnAdelante.Size = New System.Drawing.Size(90, 30)
        Me.btnAdelante.TabIndex = 104
        Me.btnAdelante.Text = "Adelante"
        Me.btnAdelante.Visible = False
        '
        'txtB2y
        '
        Me.txtB2y.Location = New System.Drawing.Point(238, 338)
        Me.txtB2y.Name = "txtB2y"
        Me.txtB2y.Size = New System.Drawing.Size(70, 22)
        Me.txtB2y.TabIndex = 67
        Me.txtB2y.Visible = False
        '
        'txtB1y
        '
        Me.txtB1y.Location = New System.Drawing.Point(238, 468)
        Me.txtB1y.Name = "txtB1y"
        Me.txtB1y.Size = New System.Drawing.Size(70, 22)
        Me.txtB1y.TabIndex = 89
        Me.txtB1y.Visible = False
        '
        'lblIx
        '
        Me.lblIx.Location = New System.Drawing.Point(190, 182)
        Me.lblIx.Name = "lblIx"
        Me.lblIx.Size = New System.Drawing.Size(45, 22)
        Me.lblIx.TabIndex = 41
        Me.lblIx.Text = "Ix ="
        Me.lblIx.Visible = False
        '
        'lblIy
        '
        Me.lblIy.Location = New System.Drawing.Point(190, 416)
        Me.lblIy.Name = "lblIy"
        Me.lblIy.Size = New System.Drawing.Size(45, 22)
        Me.lblIy.TabIndex = 78
        Me.lblIy.Text = "Iy ="
        Me.lblIy.Visible = False
        '
        'txtIx
        '
        Me.txtIx.Location = New System.Drawing.Point(238, 182)
        Me.txtIx.Name = "txtIx"
        Me.txtIx.Size = New System.Drawing.Size(70, 22)
        Me.txtIx.TabIndex = 42
        Me.txtIx.Visible = False
        '
        'txtIy
        '
        Me.txtIy.Location = New System.Drawing.Point(238, 416)
        Me.txtIy.Name = "txtIy"
        Me.txtIy.Size = New System.Drawing.Size(70, 22)
        Me.txtIy.TabIndex = 79
        Me.txtIy.Visible = False
        '
        'lblcmPe1y
        '
        Me.lblcmPe1y.Location = New System.Drawing.Point(310, 442)
        Me.lblcmPe1y.Name = "lblcmPe1y"
        Me.lblcmPe1y.Size = New System.Drawing.Size(42, 22)
        Me.lblcmPe1y.TabIndex = 84
        Me.lblcmPe1y.Text = "Ton"
        Me.lblcmPe1y.Visible = False
        '
        'lblcmIy
        '
        Me.lblcmIy.Location = New System.Drawing.Point(310, 416)
        Me.lblcmIy.Name = "lblcmIy"
        Me.lblcmIy.Size = New System.Drawing.Size(42, 22)
        Me.lblcmIy.TabIndex = 80
        Me.lblcmIy.Text = "cm4"
        Me.lblcmIy.Visible = False
        '
        'lblcmIx
        '
        Me.lblcmIx.Location = New System.Drawing.Point(310, 182)
        Me.lblcmIx.Name = "lblcmIx"
        Me.lblcmIx.Size = New System.Drawing.Size(42, 22)
        Me.lblcmIx.TabIndex = 43
        Me.lblcmIx.Text = "cm4"
        Me.lblcmIx.Visible = False
        '
        'txtPe1y
        '
        Me.txtPe1y.Location = New System.Drawing.Point(238, 442)
        Me.txtPe1y.Name = "txtPe1y"
        Me.txtPe1y.Size = New System.Drawing.Size(70, 22)
        Me.txtPe1y.TabIndex = 83
        Me.txtPe1y.Visible = False
        '
        'lblLy
        '
        Me.lblLy.Location = New System.Drawing.Point(190, 390)
        Me.lblLy.Name = "lblLy"
        Me.lblLy.Size = New System.Drawing.Size(45, 22)
        Me.lblLy.TabIndex = 75
        Me.lblLy.Text = "Ly ="
        Me.lblLy.Visible = False
        '
        'txtLy
        '
        Me.txtLy.Location = New System.Drawing.Point(238, 390)
        Me.txtLy.Name = "txtLy"
        Me.txtLy.Size = New System.Drawing.Size(70, 22)
        Me.txtLy.TabIndex = 76
        Me.txtLy.Visible = False
        '
        'lblcmLy
        '
        Me.lblcmLy.Location = New System.Drawing.Point(310, 390)
        Me.lblcmLy.Name = "lblcmLy"
        Me.lblcmLy.Size = New System.Drawing.Size(42, 22)
        Me.lblcmLy.TabIndex = 77
        Me.lblcmLy.Text = "cm"
        Me.lblcmLy.Visible = False
        '
        'lblcmMxuoy
        '
        Me.lblcmMxuoy.Location = New System.Drawing.Point(310, 494)
        Me.lblcmMxuoy.Name = "lblcmMxuoy"
        Me.lblcmMxuoy.Size = New System.Drawing.Size(42, 22)
        Me.lblcmMxuoy.TabIndex = 93
        Me.lblcmMxuoy.Text = "Ton-m"
        Me.lblcmMxuoy.Visible = False
        '
        'txtMxuoy
        '
        Me.txtMxuoy.Location = New System.Drawing.Point(238, 494)
        Me.txtMxuoy.Name = "txtMxuoy"
        Me.txtMxuoy.Size = New System.Drawing.Size(70, 22)
        Me.txtMxuoy.TabIndex = 92
        Me.txtMxuoy.Visible = False
        '
        'lblLx
        '
        Me.lblLx.Location = New System.Drawing.Point(190, 156)
        Me.lblLx.Name = "lblLx"
        Me.lblLx.Size = New System.Drawing.Size(45, 22)
        Me.lblLx.TabIndex = 33
        Me.lblLx.Text = "Lx ="
        Me.lblLx.Visible = False
        '
        'txtLx
        '
        Me.txtLx.Location = New System.Drawing.Point(238, 156)
        Me.txtLx.Name = "txtLx"
        Me.txtLx.Size = New System.Drawing.Size(70, 22)
        Me.txtLx.TabIndex = 34
        Me.txtLx.Visible = False
        '
        'lblcmMuox
        '
        Me.lblcmMuox.Location = New System.Drawing.Point(310, 130)
        Me.lblcmMuox.Name = "lblcmMuox"
        Me.lblcmMuox.Size = New System.Drawing.Size(42, 22)
        Me.lblcmMuox.TabIndex = 28
        Me.lblcmMuox.Text = "Ton-m"
        Me.lblcmMuox.Visible = False
        '
        'lblcmLx
        '
        Me.lblcmLx.Location = New System.Drawing.Point(310, 156)
        Me.lblcmLx.Name = "lblcmLx"
        Me.lblcmLx.Size = New System.Drawing.Size(42, 22)
        Me.lblcmLx.TabIndex = 35
        Me.lblcmLx.Text = "cm"
        Me.lblcmLx.Visible = False
        '
        'txtMuox
        '
        Me.txtMuox.Location = New System.Drawing.Point(238, 130)
        Me.txtMuox.Name = "txtMuox"
        Me.txtMuox.Size = New System.Drawing.Size(70, 22)
        Me.txtMuox.TabIndex = 27
        Me.txtMuox.Visible = False
        '
        'txtB2x
        '
        Me.txtB2x.Location = New System.Drawing.Point(238, 104)
        Me.txtB2x.Name = "txtB2x"
        Me.txtB2x.Size = New System.Drawing.Size(70, 22)
        Me.txtB2x.TabIndex = 19
        Me.txtB2x.Visible = False
        '
        'txtIesX
        '
        Me.txtIesX.Location = New System.Drawing.Point(238, 78)
        Me.txtIesX.Name = "txtIesX"
        Me.txtIesX.Size = New System.Drawing.Size(70, 22)
        Me.txtIesX.TabIndex = 15
        Me.txtIesX.Visible = False
        '
        'txtB1x
        '
        Me.txtB1x.Location = New System.Drawing.Point(238, 260)
        Me.txtB1x.Name = "txtB1x"
        Me.txtB1x.Size = New System.Drawing.Size(70, 22)
        Me.txtB1x.TabIndex = 55
        Me.txtB1x.Visible = False
        '
        'lblPstory
        '
        Me.lblPstory.Location = New System.Drawing.Point(493, 122)
        Me.lblPstory.Name = "lblPstory"
        Me.lblPstory.Size = New System.Drawing.Size(45, 22)
        Me.lblPstory.TabIndex = 20
        Me.lblPstory.Text = "ΣPu ="
        Me.lblPstory.Visible = False
        '
        'txtPstory
        '
        Me.txtPstory.Location = New System.Drawing.Point(541, 122)
        Me.txtPstory.Name = "txtPstory"
        Me.txtPstory.Size = New System.Drawing.Size(70, 22)
        Me.txtPstory.TabIndex = 21
        Me.txtPstory.Visible = False
        '
        'lblcmPstory
        '
        Me.lblcmPstory.Location = New System.Drawing.Point(613, 122)
        Me.lblcmPstory.Name = "lblcmPstory"
        Me.lblcmPstory.Size = New System.Drawing.Size(42, 22)
        Me.lblcmPstory.TabIndex = 22
        Me.lblcmPstory.Text = "Ton"
        Me.lblcmPstory.Visible = False
        '
        'lblcmPe1x
        '
        Me.lblcmPe1x.Location = New System.Drawing.Point(310, 208)
        Me.lblcmPe1x.Name = "lblcmPe1x"
        Me.lblcmPe1x.Size = New System.Drawing.Size(42, 22)
        Me.lblcmPe1x.TabIndex = 49
        Me.lblcmPe1x.Text = "Ton"
        Me.lblcmPe1x.Visible = False
        '
        'lblCargaVertical
        '
        Me.lblCargaVertical.Location = New System.Drawing.Point(490, 100)
        Me.lblCargaVertical.Name = "lblCargaVertical"
        Me.lblCargaVertical.Size = New System.Drawing.Size(300, 20)
        Me.lblCargaVertical.TabIndex = 16
        Me.lblCargaVertical.Text = "Carga vertical total del entrepiso"
        Me.lblCargaVertical.Visible = False
        '
        'txtPe1x
        '
        Me.txtPe1x.Location = New System.Drawing.Point(238, 208)
        Me.txtPe1x.Name = "txtPe1x"
        Me.txtPe1x.Size = New System.Drawing.Size(70, 22)
        Me.txtPe1x.TabIndex = 48
        Me.txtPe1x.Visible = False
        '
        'lblLetreroK
        '
        Me.lblLetreroK.Location = New System.Drawing.Point(12, 156)
        Me.lblLetreroK.Name = "lblLetreroK"
        Me.lblLetreroK.Size = New System.Drawing.Size(175, 22)
        Me.lblLetreroK.TabIndex = 32
        Me.lblLetreroK.Text = "Columna con K = 1"
        Me.lblLetreroK.Visible = False
        '
        'grbY
        '
        Me.grbY.Controls.Add(Me.lblCortanteHy)
        Me.grbY.Controls.Add(Me.lblcmPltyInt)
        Me.grbY.Controls.Add(Me.txtHyInt)
        Me.grbY.Controls.Add(Me.txtPltyInt)
        Me.grbY.Controls.Add(Me.lblcmHyInt)
        Me.grbY.Controls.Add(Me.txtMltYInt)
        Me.grbY.Controls.Add(Me.lblcmMltYInt)
        Me.grbY.Controls.Add(Me.txtMntYInt)
        Me.grbY.Controls.Add(Me.lblcmMntYInt)
        Me.grbY.Controls.Add(Me.lblPy)
        Me.grbY.Controls.Add(Me.lblcmPlty)
        Me.grbY.Controls.Add(Me.txtPlty)
        Me.grbY.Controls.Add(Me.lblPlty)
        Me.grbY.Controls.Add(Me.lblHy)
        Me.grbY.Controls.Add(Me.lblDespY)
        Me.grbY.Controls.Add(Me.lblcmDeltaY)
        Me.grbY.Controls.Add(Me.txtHy)
        Me.grbY.Controls.Add(Me.lblDeltaY)
        Me.grbY.Controls.Add(Me.lblcmHy)
        Me.grbY.Controls.Add(Me.txtMltY)
        Me.grbY.Controls.Add(Me.txtDeltaY)
        Me.grbY.Controls.Add(Me.lblMCHY)
        Me.grbY.Controls.Add(Me.lblMCVY)
        Me.grbY.Controls.Add(Me.lblcmMltY)
        Me.grbY.Controls.Add(Me.lblMntY)
        Me.grbY.Controls.Add(Me.lblMltY)
        Me.grbY.Controls.Add(Me.txtMntY)
        Me.grbY.Controls.Add(Me.lblcmMntY)
        Me.grbY.Location = New System.Drawing.Point(490, 355)
        Me.grbY.Name = "grbY"
        Me.grbY.Size = New System.Drawing.Size(500, 150)
        Me.grbY.TabIndex = 68
        Me.grbY.Text = "Dirección Y"
        Me.grbY.Visible = False
        '
        'lblCortanteHy
        '
        Me.lblCortanteHy.Location = New System.Drawing.Point(8, 20)
        Me.lblCortanteHy.Name = "lblCortanteHy"
        Me.lblCortanteHy.Size = New System.Drawing.Size(190, 22)
        Me.lblCortanteHy.TabIndex = 133
        Me.lblCortanteHy.Text = "Cortante de entrepiso"
        '
        'lblcmPltyInt
        '
        Me.lblcmPltyInt.Location = New System.Drawing.Point(438, 45)
        Me.lblcmPltyInt.Name = "lblcmPltyInt"
        Me.lblcmPltyInt.Size = New System.Drawing.Size(45, 22)
        Me.lblcmPltyInt.TabIndex = 144
        Me.lblcmPltyInt.Text = "kN"
        '
        'txtHyInt
        '
        Me.txtHyInt.Location = New System.Drawing.Point(366, 20)
        Me.txtHyInt.Name = "txtHyInt"
        Me.txtHyInt.Size = New System.Drawing.Size(70, 22)
        Me.txtHyInt.TabIndex = 137
        '
        'txtPltyInt
        '
        Me.txtPltyInt.Location = New System.Drawing.Point(366, 45)
        Me.txtPltyInt.Name = "txtPltyInt"
        Me.txtPltyInt.Size = New System.Drawing.Size(70, 22)
        Me.txtPltyInt.TabIndex = 143
        '
        'lblcmHyInt
        '
        Me.lblcmHyInt.Location = New System.Drawing.Point(438, 20)
        Me.lblcmHyInt.Name = "lblcmHyInt"
        Me.lblcmHyInt.Size = New System.Drawing.Size(45, 22)
        Me.lblcmHyInt.TabIndex = 138
        Me.lblcmHyInt.Text = "kN"
        '
        'txtMltYInt
        '
        Me.txtMltYInt.Location = New System.Drawing.Point(366, 95)
        Me.txtMltYInt.Name = "txtMltYInt"
        Me.txtMltYInt.Size = New System.Drawing.Size(70, 22)
        Me.txtMltYInt.TabIndex = 155
        '
        'lblcmMltYInt
        '
        Me.lblcmMltYInt.Location = New System.Drawing.Point(438, 95)
        Me.lblcmMltYInt.Name = "lblcmMltYInt"
        Me.lblcmMltYInt.Size = New System.Drawing.Size(45, 22)
        Me.lblcmMltYInt.TabIndex = 156
        Me.lblcmMltYInt.Text = "kN-m"
        '
        'txtMntYInt
        '
        Me.txtMntYInt.Location = New System.Drawing.Point(366, 70)
        Me.txtMntYInt.Name = "txtMntYInt"
        Me.txtMntYInt.Size = New System.Drawing.Size(70, 22)
        Me.txtMntYInt.TabIndex = 149
        '
        'lblcmMntYInt
        '
        Me.lblcmMntYInt.Location = New System.Drawing.Point(438, 70)
        Me.lblcmMntYInt.Name = "lblcmMntYInt"
        Me.lblcmMntYInt.Size = New System.Drawing.Size(45, 22)
        Me.lblcmMntYInt.TabIndex = 150
        Me.lblcmMntYInt.Text = "kN-m"
        '
        'lblPy
        '
        Me.lblPy.Location = New System.Drawing.Point(8, 45)
        Me.lblPy.Name = "lblPy"
        Me.lblPy.Size = New System.Drawing.Size(190, 22)
        Me.lblPy.TabIndex = 139
        Me.lblPy.Text = "Carga axial por desplazamiento"
        '
        'lblcmPlty
        '
        Me.lblcmPlty.Location = New System.Drawing.Point(321, 45)
        Me.lblcmPlty.Name = "lblcmPlty"
        Me.lblcmPlty.Size = New System.Drawing.Size(42, 22)
        Me.lblcmPlty.TabIndex = 142
        Me.lblcmPlty.Text = "Ton"
        '
        'txtPlty
        '
        Me.txtPlty.Location = New System.Drawing.Point(249, 45)
        Me.txtPlty.Name = "txtPlty"
        Me.txtPlty.Size = New System.Drawing.Size(70, 22)
        Me.txtPlty.TabIndex = 141
        '
        'lblPlty
        '
        Me.lblPlty.Location = New System.Drawing.Point(201, 45)
        Me.lblPlty.Name = "lblPlty"
        Me.lblPlty.Size = New System.Drawing.Size(45, 22)
        Me.lblPlty.TabIndex = 140
        Me.lblPlty.Text = "Plty ="
        '
        'lblHy
        '
        Me.lblHy.Location = New System.Drawing.Point(201, 20)
        Me.lblHy.Name = "lblHy"
        Me.lblHy.Size = New System.Drawing.Size(45, 22)
        Me.lblHy.TabIndex = 134
        Me.lblHy.Text = "Hy ="
        '
        'lblDespY
        '
        Me.lblDespY.Location = New System.Drawing.Point(8, 120)
        Me.lblDespY.Name = "lblDespY"
        Me.lblDespY.Size = New System.Drawing.Size(190, 22)
        Me.lblDespY.TabIndex = 157
        Me.lblDespY.Text = "Desplazamiento de entrepiso"
        '
        'lblcmDeltaY
        '
        Me.lblcmDeltaY.Location = New System.Drawing.Point(321, 120)
        Me.lblcmDeltaY.Name = "lblcmDeltaY"
        Me.lblcmDeltaY.Size = New System.Drawing.Size(42, 22)
        Me.lblcmDeltaY.TabIndex = 160
        Me.lblcmDeltaY.Text = "cm"
        '
        'txtHy
        '
        Me.txtHy.Location = New System.Drawing.Point(249, 20)
        Me.txtHy.Name = "txtHy"
        Me.txtHy.Size = New System.Drawing.Size(70, 22)
        Me.txtHy.TabIndex = 135
        '
        'lblDeltaY
        '
        Me.lblDeltaY.Location = New System.Drawing.Point(201, 120)
        Me.lblDeltaY.Name = "lblDeltaY"
        Me.lblDeltaY.Size = New System.Drawing.Size(45, 22)
        Me.lblDeltaY.TabIndex = 158
        Me.lblDeltaY.Text = "Δy ="
        '
        'lblcmHy
        '
        Me.lblcmHy.Location = New System.Drawing.Point(321, 20)
        Me.lblcmHy.Name = "lblcmHy"
        Me.lblcmHy.Size = New System.Drawing.Size(42, 22)
        Me.lblcmHy.TabIndex = 136
        Me.lblcmHy.Text = "Ton"
        '
        'txtMltY
        '
        Me.txtMltY.Location = New System.Drawing.Point(249, 95)
        Me.txtMltY.Name = "txtMltY"
        Me.txtMltY.Size = New System.Drawing.Size(70, 22)
        Me.txtMltY.TabIndex = 153
        '
        'txtDeltaY
        '
        Me.txtDeltaY.Location = New System.Drawing.Point(249, 120)
        Me.txtDeltaY.Name = "txtDeltaY"
        Me.txtDeltaY.Size = New System.Drawing.Size(70, 22)
        Me.txtDeltaY.TabIndex = 159
        '
        'lblMCHY
        '
        Me.lblMCHY.Location = New System.Drawing.Point(8, 95)
        Me.lblMCHY.Name = "lblMCHY"
        Me.lblMCHY.Size = New System.Drawing.Size(190, 22)
        Me.lblMCHY.TabIndex = 151
        Me.lblMCHY.Text = "Momento por carga horizontal"
        '
        'lblMCVY
        '
        Me.lblMCVY.Location = New System.Drawing.Point(8, 70)
        Me.lblMCVY.Name = "lblMCVY"
        Me.lblMCVY.Size = New System.Drawing.Size(190, 22)
        Me.lblMCVY.TabIndex = 145
        Me.lblMCVY.Text = "Momento por carga vertical"
        '
        'lblcmMltY
        '
        Me.lblcmMltY.Location = New System.Drawing.Point(321, 95)
        Me.lblcmMltY.Name = "lblcmMltY"
        Me.lblcmMltY.Size = New System.Drawing.Size(42, 22)
        Me.lblcmMltY.TabIndex = 154
        Me.lblcmMltY.Text = "Ton-m"
        '
        'lblMntY
        '
        Me.lblMntY.Location = New System.Drawing.Point(201, 70)
        Me.lblMntY.Name = "lblMntY"
        Me.lblMntY.Size = New System.Drawing.Size(45, 22)
        Me.lblMntY.TabIndex = 146
        Me.lblMntY.Text = "Mnty ="
        '
        'lblMltY
        '
        Me.lblMltY.Location = New System.Drawing.Point(201, 95)
        Me.lblMltY.Name = "lblMltY"
        Me.lblMltY.Size = New System.Drawing.Size(45, 22)
        Me.lblMltY.TabIndex = 152
        Me.lblMltY.Text = "Mlty ="
        '
        'txtMntY
        '
        Me.txtMntY.Location = New System.Drawing.Point(249, 70)
        Me.txtMntY.Name = "txtMntY"
        Me.txtMntY.Size = New System.Drawing.Size(70, 22)
        Me.txtMntY.TabIndex = 147
        '
        'lblcmMntY
        '
        Me.lblcmMntY.Location = New System.Drawing.Point(321, 70)
        Me.lblcmMntY.Name = "lblcmMntY"
        Me.lblcmMntY.Size = New System.Drawing.Size(42, 22)
        Me.lblcmMntY.TabIndex = 148
        Me.lblcmMntY.Text = "Ton-m"
        '
        'grbX
        '
        Me.grbX.Controls.Add(Me.lblCortanteHx)
        Me.grbX.Controls.Add(Me.lblcmPltxInt)
        Me.grbX.Controls.Add(Me.txtHxInt)
        Me.grbX.Controls.Add(Me.txtPltxInt)
        Me.grbX.Controls.Add(Me.lblcmMltxInt)
        Me.grbX.Controls.Add(Me.lblcmHxInt)
        Me.grbX.Controls.Add(Me.txtMltxInt)
        Me.grbX.Controls.Add(Me.lblcmMntxInt)
        Me.grbX.Controls.Add(Me.txtMntxInt)
        Me.grbX.Controls.Add(Me.lblDespX)
        Me.grbX.Controls.Add(Me.lblDeltaX)
        Me.grbX.Controls.Add(Me.txtDeltaX)
        Me.grbX.Controls.Add(Me.lblcmDeltaX)
        Me.grbX.Controls.Add(Me.lblMCVX)
        Me.grbX.Controls.Add(Me.lblMntx)
        Me.grbX.Controls.Add(Me.lblHx)
        Me.grbX.Controls.Add(Me.lblcmMntx)
        Me.grbX.Controls.Add(Me.txtMntx)
        Me.grbX.Controls.Add(Me.txtHx)
        Me.grbX.Controls.Add(Me.lblcmHx)
        Me.grbX.Controls.Add(Me.lblMCHX)
        Me.grbX.Controls.Add(Me.lblMltx)
        Me.grbX.Controls.Add(Me.lblcmMltx)
        Me.grbX.Controls.Add(Me.txtMltx)
        Me.grbX.Controls.Add(Me.lblPx)
        Me.grbX.Controls.Add(Me.lblcmPltx)
        Me.grbX.Controls.Add(Me.txtPltx)
        Me.grbX.Controls.Add(Me.lblPltx)
        Me.grbX.Location = New System.Drawing.Point(490, 200)
        Me.grbX.Name = "grbX"
        Me.grbX.Size = New System.Drawing.Size(500, 150)
        Me.grbX.TabIndex = 44
        Me.grbX.Text = "Dirección X"
        Me.grbX.Visible = False
        '
        'lblCortanteHx
        '
        Me.lblCortanteHx.Location = New System.Drawing.Point(8, 20)
        Me.lblCortanteHx.Name = "lblCortanteHx"
        Me.lblCortanteHx.Size = New System.Drawing.Size(190, 22)
        Me.lblCortanteHx.TabIndex = 105
        Me.lblCortanteHx.Text = "Cortante de entrepiso"
        '
        'lblcmPltxInt
        '
        Me.lblcmPltxInt.Location = New System.Drawing.Point(438, 45)
        Me.lblcmPltxInt.Name = "lblcmPltxInt"
        Me.lblcmPltxInt.Size = New System.Drawing.Size(45, 22)
        Me.lblcmPltxInt.TabIndex = 116
        Me.lblcmPltxInt.Text = "kN"
        '
        'txtHxInt
        '
        Me.txtHxInt.Location = New System.Drawing.Point(366, 20)
        Me.txtHxInt.Name = "txtHxInt"
        Me.txtHxInt.Size = New System.Drawing.Size(70, 22)
        Me.txtHxInt.TabIndex = 109
        '
        'txtPltxInt
        '
        Me.txtPltxInt.Location = New System.Drawing.Point(366, 45)
        Me.txtPltxInt.Name = "txtPltxInt"
        Me.txtPltxInt.Size = New System.Drawing.Size(70, 22)
        Me.txtPltxInt.TabIndex = 115
        '
        'lblcmMltxInt
        '
        Me.lblcmMltxInt.Location = New System.Drawing.Point(438, 95)
        Me.lblcmMltxInt.Name = "lblcmMltxInt"
        Me.lblcmMltxInt.Size = New System.Drawing.Size(45, 22)
        Me.lblcmMltxInt.TabIndex = 128
        Me.lblcmMltxInt.Text = "kN-m"
        '
        'lblcmHxInt
        '
        Me.lblcmHxInt.Location = New System.Drawing.Point(438, 20)
        Me.lblcmHxInt.Name = "lblcmHxInt"
        Me.lblcmHxInt.Size = New System.Drawing.Size(45, 22)
        Me.lblcmHxInt.TabIndex = 110
        Me.lblcmHxInt.Text = "kN"
        '
        'txtMltxInt
        '
        Me.txtMltxInt.Location = New System.Drawing.Point(366, 95)
        Me.txtMltxInt.Name = "txtMltxInt"
        Me.txtMltxInt.Size = New System.Drawing.Size(70, 22)
        Me.txtMltxInt.TabIndex = 127
        '
        'lblcmMntxInt
        '
        Me.lblcmMntxInt.Location = New System.Drawing.Point(438, 70)
        Me.lblcmMntxInt.Name = "lblcmMntxInt"
        Me.lblcmMntxInt.Size = New System.Drawing.Size(45, 22)
        Me.lblcmMntxInt.TabIndex = 122
        Me.lblcmMntxInt.Text = "kN-m"
        '
        'txtMntxInt
        '
        Me.txtMntxInt.Location = New System.Drawing.Point(366, 70)
        Me.txtMntxInt.Name = "txtMntxInt"
        Me.txtMntxInt.Size = New System.Drawing.Size(70, 22)
        Me.txtMntxInt.TabIndex = 121
        '
        'lblDespX
        '
        Me.lblDespX.Location = New System.Drawing.Point(8, 120)
        Me.lblDespX.Name = "lblDespX"
        Me.lblDespX.Size = New System.Drawing.Size(190, 22)
        Me.lblDespX.TabIndex = 129
        Me.lblDespX.Text = "Desplazamiento de entrepiso"
        '
        'lblDeltaX
        '
        Me.lblDeltaX.Location = New System.Drawing.Point(201, 120)
        Me.lblDeltaX.Name = "lblDeltaX"
        Me.lblDeltaX.Size = New System.Drawing.Size(45, 22)
        Me.lblDeltaX.TabIndex = 130
        Me.lblDeltaX.Text = "Δx ="
        '
        'txtDeltaX
        '
        Me.txtDeltaX.Location = New System.Drawing.Point(249, 120)
        Me.txtDeltaX.Name = "txtDeltaX"
        Me.txtDeltaX.Size = New System.Drawing.Size(70, 22)
        Me.txtDeltaX.TabIndex = 131
        '
        'lblcmDeltaX
        '
        Me.lblcmDeltaX.Location = New System.Drawing.Point(321, 120)
        Me.lblcmDeltaX.Name = "lblcmDeltaX"
        Me.lblcmDeltaX.Size = New System.Drawing.Size(42, 22)
        Me.lblcmDeltaX.TabIndex = 132
        Me.lblcmDeltaX.Text = "cm"
        '
        'lblMCVX
        '
        Me.lblMCVX.Location = New System.Drawing.Point(8, 70)
        Me.lblMCVX.Name = "lblMCVX"
        Me.lblMCVX.Size = New System.Drawing.Size(190, 22)
        Me.lblMCVX.TabIndex = 117
        Me.lblMCVX.Text = "Momento por carga vertical"
        '
        'lblMntx
        '
        Me.lblMntx.Location = New System.Drawing.Point(201, 70)
        Me.lblMntx.Name = "lblMntx"
        Me.lblMntx.Size = New System.Drawing.Size(45, 22)
        Me.lblMntx.TabIndex = 118
        Me.lblMntx.Text = "Mntx ="
        '
        'lblHx
        '
        Me.lblHx.Location = New System.Drawing.Point(201, 20)
        Me.lblHx.Name = "lblHx"
        Me.lblHx.Size = New System.Drawing.Size(45, 22)
        Me.lblHx.TabIndex = 106
        Me.lblHx.Text = "Hx ="
        '
        'lblcmMntx
        '
        Me.lblcmMntx.Location = New System.Drawing.Point(321, 70)
        Me.lblcmMntx.Name = "lblcmMntx"
        Me.lblcmMntx.Size = New System.Drawing.Size(42, 22)
        Me.lblcmMntx.TabIndex = 120
        Me.lblcmMntx.Text = "Ton-m"
        '
        'txtMntx
        '
        Me.txtMntx.Location = New System.Drawing.Point(249, 70)
        Me.txtMntx.Name = "txtMntx"
        Me.txtMntx.Size = New System.Drawing.Size(70, 22)
        Me.txtMntx.TabIndex = 119
        '
        'txtHx
        '
        Me.txtHx.Location = New System.Drawing.Point(249, 20)
        Me.txtHx.Name = "txtHx"
        Me.txtHx.Size = New System.Drawing.Size(70, 22)
        Me.txtHx.TabIndex = 107
        '
        'lblcmHx
        '
        Me.lblcmHx.Location = New System.Drawing.Point(321, 20)
        Me.lblcmHx.Name = "lblcmHx"
        Me.lblcmHx.Size = New System.Drawing.Size(42, 22)
        Me.lblcmHx.TabIndex = 108
        Me.lblcmHx.Text = "Ton"
        '
        'lblMCHX
        '
        Me.lblMCHX.Location = New System.Drawing.Point(8, 95)
        Me.lblMCHX.Name = "lblMCHX"
        Me.lblMCHX.Size = New System.Drawing.Size(190, 22)
        Me.lblMCHX.TabIndex = 123
        Me.lblMCHX.Text = "Momento por carga horizontal"
        '
        'lblMltx
        '
        Me.lblMltx.Location = New System.Drawing.Point(201, 95)
        Me.lblMltx.Name = "lblMltx"
        Me.lblMltx.Size = New System.Drawing.Size(45, 22)
        Me.lblMltx.TabIndex = 124
        Me.lblMltx.Text = "Mltx ="
        '
        'lblcmMltx
        '
        Me.lblcmMltx.Location = New System.Drawing.Point(321, 95)
        Me.lblcmMltx.Name = "lblcmMltx"
        Me.lblcmMltx.Size = New System.Drawing.Size(42, 22)
        Me.lblcmMltx.TabIndex = 126
        Me.lblcmMltx.Text = "Ton-m"
        '
        'txtMltx
        '
        Me.txtMltx.Location = New System.Drawing.Point(249, 95)
        Me.txtMltx.Name = "txtMltx"
        Me.txtMltx.Size = New System.Drawing.Size(70, 22)
        Me.txtMltx.TabIndex = 125
        '
        'lblPx
        '
        Me.lblPx.Location = New System.Drawing.Point(8, 45)
        Me.lblPx.Name = "lblPx"
        Me.lblPx.Size = New System.Drawing.Size(190, 22)
        Me.lblPx.TabIndex = 111
        Me.lblPx.Text = "Carga axial por desplazamiento"
        '
        'lblcmPltx
        '
        Me.lblcmPltx.Location = New System.Drawing.Point(321, 45)
        Me.lblcmPltx.Name = "lblcmPltx"
        Me.lblcmPltx.Size = New System.Drawing.Size(42, 22)
        Me.lblcmPltx.TabIndex = 114
        Me.lblcmPltx.Text = "Ton"
        '
        'txtPltx
        '
        Me.txtPltx.Location = New System.Drawing.Point(249, 45)
        Me.txtPltx.Name = "txtPltx"
        Me.txtPltx.Size = New System.Drawing.Size(70, 22)
        Me.txtPltx.TabIndex = 113
        '
        'lblPltx
        '
        Me.lblPltx.Location = New System.Drawing.Point(201, 45)
        Me.lblPltx.Name = "lblPltx"
        Me.lblPltx.Size = New System.Drawing.Size(45, 22)
        Me.lblPltx.TabIndex = 112
        Me.lblPltx.Text = "Pltx ="
        '
        'lblAltura
        '
        Me.lblAltura.Location = New System.Drawing.Point(490, 50)
        Me.lblAltura.Name = "lblAltura"
        Me.lblAltura.Size = New System.Drawing.Size(300, 20)
        Me.lblAltura.TabIndex = 9
        Me.lblAltura.Text = "Altura del entrepiso"
        Me.lblAltura.Visible = False
        '
        'lblL
        '
        Me.lblL.Location = New System.Drawing.Point(493, 72)
        Me.lblL.Name = "lblL"
        Me.lblL.Size = New System.Drawing.Size(45, 22)
        Me.lblL.TabIndex = 10
        Me.lblL.Text = "L ="
        Me.lblL.Visible = False
        '
        'txtL
        '
        Me.txtL.Location = New System.Drawing.Point(541, 72)
        Me.txtL.Name = "txtL"
        Me.txtL.Size = New System.Drawing.Size(70, 22)
        Me.txtL.TabIndex = 11
        Me.txtL.Visible = False
        '
        'lblcmL
        '
        Me.lblcmL.Location = New System.Drawing.Point(613, 72)
        Me.lblcmL.Name = "lblcmL"
        Me.lblcmL.Size = New System.Drawing.Size(42, 22)
        Me.lblcmL.TabIndex = 12
        Me.lblcmL.Text = "cm"
        Me.lblcmL.Visible = False
        '
        'lblcmMxuoxInt
        '
        Me.lblcmMxuoxInt.Location = New System.Drawing.Point(427, 286)
        Me.lblcmMxuoxInt.Name = "lblcmMxuoxInt"
        Me.lblcmMxuoxInt.Size = New System.Drawing.Size(45, 22)
        Me.lblcmMxuoxInt.TabIndex = 61
        Me.lblcmMxuoxInt.Text = "kN-m"
        Me.lblcmMxuoxInt.Visible = False
        '
        'txtMxuoxInt
        '
        Me.txtMxuoxInt.Location = New System.Drawing.Point(355, 286)
        Me.txtMxuoxInt.Name = "txtMxuoxInt"
        Me.txtMxuoxInt.Size = New System.Drawing.Size(70, 22)
        Me.txtMxuoxInt.TabIndex = 60
        Me.txtMxuoxInt.Visible = False
        '
        'pbxMxuox
        '
        Me.pbxMxuox.Image = CType(resources.GetObject("pbxMxuox.Image"), System.Drawing.Image)
        Me.pbxMxuox.Location = New System.Drawing.Point(190, 286)
        Me.pbxMxuox.Name = "pbxMxuox"
        Me.pbxMxuox.Size = New System.Drawing.Size(45, 22)
        Me.pbxMxuox.TabIndex = 57
        Me.pbxMxuox.TabStop = False
        Me.pbxMxuox.Visible = False
        '
        'lblcmMxuox
        '
        Me.lblcmMxuox.Location = New System.Drawing.Point(310, 286)
        Me.lblcmMxuox.Name = "lblcmMxuox"
        Me.lblcmMxuox.Size = New System.Drawing.Size(42, 22)
        Me.lblcmMxuox.TabIndex = 59
        Me.lblcmMxuox.Text = "Ton-m"
        Me.lblcmMxuox.Visible = False
        '
        'txtMxuox
        '
        Me.txtMxuox.Location = New System.Drawing.Point(238, 286)
        Me.txtMxuox.Name = "txtMxuox"
        Me.txtMxuox.Size = New System.Drawing.Size(70, 22)
        Me.txtMxuox.TabIndex = 58
        Me.txtMxuox.Visible = False
        '
        'lblQ
        '
        Me.lblQ.Location = New System.Drawing.Point(320, 50)
        Me.lblQ.Name = "lblQ"
        Me.lblQ.Size = New System.Drawing.Size(100, 22)
        Me.lblQ.TabIndex = 8
        Me.lblQ.Text = "Q = 2"
        Me.lblQ.Visible = False
        '
        'lblcmMuoyInt
        '
        Me.lblcmMuoyInt.Location = New System.Drawing.Point(427, 364)
        Me.lblcmMuoyInt.Name = "lblcmMuoyInt"
        Me.lblcmMuoyInt.Size = New System.Drawing.Size(45, 22)
        Me.lblcmMuoyInt.TabIndex = 74
        Me.lblcmMuoyInt.Text = "kN-m"
        Me.lblcmMuoyInt.Visible = False
        '
        'txtMuoyInt
        '
        Me.txtMuoyInt.Location = New System.Drawing.Point(355, 364)
        Me.txtMuoyInt.Name = "txtMuoyInt"
        Me.txtMuoyInt.Size = New System.Drawing.Size(70, 22)
        Me.txtMuoyInt.TabIndex = 73
        Me.txtMuoyInt.Visible = False
        '
        'pbxMuoy
        '
        Me.pbxMuoy.Image = CType(resources.GetObject("pbxMuoy.Image"), System.Drawing.Image)
        Me.pbxMuoy.Location = New System.Drawing.Point(190, 364)
        Me.pbxMuoy.Name = "pbxMuoy"
        Me.pbxMuoy.Size = New System.Drawing.Size(45, 22)
        Me.pbxMuoy.TabIndex = 70
        Me.pbxMuoy.TabStop = False
        Me.pbxMuoy.Visible = False
        '
        'lblcmMuoy
        '
        Me.lblcmMuoy.Location = New System.Drawing.Point(310, 364)
        Me.lblcmMuoy.Name = "lblcmMuoy"
        Me.lblcmMuoy.Size = New System.Drawing.Size(42, 22)
        Me.lblcmMuoy.TabIndex = 72
        Me.lblcmMuoy.Text = "Ton-m"
        Me.lblcmMuoy.Visible = False
        '
        'txtMuoy
        '
        Me.txtMuoy.Location = New System.Drawing.Point(238, 364)
        Me.txtMuoy.Name = "txtMuoy"
        Me.txtMuoy.Size = New System.Drawing.Size(70, 22)
        Me.txtMuoy.TabIndex = 71
        Me.txtMuoy.Visible = False
        '
        'lblLetreroCm
        '
        Me.lblLetreroCm.Location = New System.Drawing.Point(12, 234)
        Me.lblLetreroCm.Name = "lblLetreroCm"
        Me.lblLetreroCm.Size = New System.Drawing.Size(175, 22)
        Me.lblLetreroCm.TabIndex = 52
        Me.lblLetreroCm.Text = "C = 0.85"
        Me.lblLetreroCm.Visible = False
        '
        'lblcmPuInt
        '
        Me.lblcmPuInt.Location = New System.Drawing.Point(427, 520)
        Me.lblcmPuInt.Name = "lblcmPuInt"
        Me.lblcmPuInt.Size = New System.Drawing.Size(45, 22)
        Me.lblcmPuInt.TabIndex = 101
        Me.lblcmPuInt.Text = "kN"
        Me.lblcmPuInt.Visible = False
        '
        'txtPuInt
        '
        Me.txtPuInt.Location = New System.Drawing.Point(355, 520)
        Me.txtPuInt.Name = "txtPuInt"
        Me.txtPuInt.Size = New System.Drawing.Size(70, 22)
        Me.txtPuInt.TabIndex = 100
        Me.txtPuInt.Visible = False
        '
        'pbxPu
        '
        Me.pbxPu.Image = CType(resources.GetObject("pbxPu.Image"), System.Drawing.Image)
        Me.pbxPu.Location = New System.Drawing.Point(190, 520)
        Me.pbxPu.Name = "pbxPu"
        Me.pbxPu.Size = New System.Drawing.Size(45, 22)
        Me.pbxPu.TabIndex = 97
        Me.pbxPu.TabStop = False
        Me.pbxPu.Visible = False
        '
        'lblcmPu
        '
        Me.lblcmPu.Location = New System.Drawing.Point(310, 520)
        Me.lblcmPu.Name = "lblcmPu"
        Me.lblcmPu.Size = New System.Drawing.Size(42, 22)
        Me.lblcmPu.TabIndex = 99
        Me.lblcmPu.Text = "Ton"
        Me.lblcmPu.Visible = False
        '
        'txtPu
        '
        Me.txtPu.Location = New System.Drawing.Point(238, 520)
        Me.txtPu.Name = "txtPu"
        Me.txtPu.Size = New System.Drawing.Size(70, 22)
        Me.txtPu.TabIndex = 98
        Me.txtPu.Visible = False
        '
        'txtIesY
        '
        Me.txtIesY.Location = New System.Drawing.Point(238, 312)
        Me.txtIesY.Name = "txtIesY"
        Me.txtIesY.Size = New System.Drawing.Size(70, 22)
        Me.txtIesY.TabIndex = 64
        Me.txtIesY.Visible = False
        '
        'lblLetreroInicial
        '
        Me.lblLetreroInicial.Location = New System.Drawing.Point(12, 9)
        Me.lblLetreroInicial.Name = "lblLetreroInicial"
        Me.lblLetreroInicial.Size = New System.Drawing.Size(970, 36)
        Me.lblLetreroInicial.TabIndex = 0
        Me.lblLetreroInicial.Text = "Análisis de segundo orden por amplificación de momentos (NTC 2017). Anota los datos del entrepiso y de la columna."
        Me.lblLetreroInicial.Visible = False
        '
        'lblLetreroFactoresAmplificacion
        '
        Me.lblLetreroFactoresAmplificacion.Location = New System.Drawing.Point(12, 50)
        Me.lblLetreroFactoresAmplificacion.Name = "lblLetreroFactoresAmplificacion"
        Me.lblLetreroFactoresAmplificacion.Size = New System.Drawing.Size(300, 22)
        Me.lblLetreroFactoresAmplificacion.TabIndex = 7
        Me.lblLetreroFactoresAmplificacion.Text = "Factores de amplificación"
        Me.lblLetreroFactoresAmplificacion.Visible = False
        '
        'lblLetreroIndiceY
        '
        Me.lblLetreroIndiceY.Location = New System.Drawing.Point(12, 312)
        Me.lblLetreroIndiceY.Name = "lblLetreroIndiceY"
        Me.lblLetreroIndiceY.Size = New System.Drawing.Size(175, 22)
        Me.lblLetreroIndiceY.TabIndex = 62
        Me.lblLetreroIndiceY.Text = "Índice de estabilidad en Y"
        Me.lblLetreroIndiceY.Visible = False
        '
        'lblLetreroMuox
        '
        Me.lblLetreroMuox.Location = New System.Drawing.Point(12, 130)
        Me.lblLetreroMuox.Name = "lblLetreroMuox"
        Me.lblLetreroMuox.Size = New System.Drawing.Size(175, 22)
        Me.lblLetreroMuox.TabIndex = 25
        Me.lblLetreroMuox.Text = "Momento en los extremos Muox"
        Me.lblLetreroMuox.Visible = False
        '
        'lblLetreroB2x
        '
        Me.lblLetreroB2x.Location = New System.Drawing.Point(12, 104)
        Me.lblLetreroB2x.Name = "lblLetreroB2x"
        Me.lblLetreroB2x.Size = New System.Drawing.Size(175, 22)
        Me.lblLetreroB2x.TabIndex = 17
        Me.lblLetreroB2x.Text = "Factor de amplificación B2x"
        Me.lblLetreroB2x.Visible = False
        '
        'lblLetreroMxuox
        '
        Me.lblLetreroMxuox.Location = New System.Drawing.Point(12, 286)
        Me.lblLetreroMxuox.Name = "lblLetreroMxuox"
        Me.lblLetreroMxuox.Size = New System.Drawing.Size(175, 22)
        Me.lblLetreroMxuox.TabIndex = 56
        Me.lblLetreroMxuox.Text = "Momento en la columna M*uox"
        Me.lblLetreroMxuox.Visible = False
        '
        'lblEulerX
        '
        Me.lblEulerX.Location = New System.Drawing.Point(12, 208)
        Me.lblEulerX.Name = "lblEulerX"
        Me.lblEulerX.Size = New System.Drawing.Size(175, 22)
        Me.lblEulerX.TabIndex = 46
        Me.lblEulerX.Text = "Carga crítica de Euler Pe1x"
        Me.lblEulerX.Visible = False
        '
        'lblLetreroB1X
        '
        Me.lblLetreroB1X.Location = New System.Drawing.Point(12, 260)
        Me.lblLetreroB1X.Name = "lblLetreroB1X"
        Me.lblLetreroB1X.Size = New System.Drawing.Size(175, 22)
        Me.lblLetreroB1X.TabIndex = 53
        Me.lblLetreroB1X.Text = "Factor de amplificación B1x"
        Me.lblLetreroB1X.Visible = False
        '
        'lblLetreroMuoy
        '
        Me.lblLetreroMuoy.Location = New System.Drawing.Point(12, 364)
        Me.lblLetreroMuoy.Name = "lblLetreroMuoy"
        Me.lblLetreroMuoy.Size = New System.Drawing.Size(175, 22)
        Me.lblLetreroMuoy.TabIndex = 69
        Me.lblLetreroMuoy.Text = "Momento en los extremos Muoy"
        Me.lblLetreroMuoy.Visible = False
        '
        'lblLetreroB2y
        '
        Me.lblLetreroB2y.Location = New System.Drawing.Point(12, 338)
        Me.lblLetreroB2y.Name = "lblLetreroB2y"
        Me.lblLetreroB2y.Size = New System.Drawing.Size(175, 22)
        Me.lblLetreroB2y.TabIndex = 65
        Me.lblLetreroB2y.Text = "Factor de amplificación B2y"
        Me.lblLetreroB2y.Visible = False
        '
        'lblEulerY
        '
        Me.lblEulerY.Location = New System.Drawing.Point(12, 442)
        Me.lblEulerY.Name = "lblEulerY"
        Me.lblEulerY.Size = New System.Drawing.Size(175, 22)
        Me.lblEulerY.TabIndex = 81
        Me.lblEulerY.Text = "Carga crítica de Euler Pe1y"
        Me.lblEulerY.Visible = False
        '
        'lblLetreroB1Y
        '
        Me.lblLetreroB1Y.Location = New System.Drawing.Point(12, 468)
        Me.lblLetreroB1Y.Name = "lblLetreroB1Y"
        Me.lblLetreroB1Y.Size = New System.Drawing.Size(175, 22)
        Me.lblLetreroB1Y.TabIndex = 87
        Me.lblLetreroB1Y.Text = "Factor de amplificación B1y"
        Me.lblLetreroB1Y.Visible = False
        '
        'lblLetreroMxuoy
        '
        Me.lblLetreroMxuoy.Location = New System.Drawing.Point(12, 494)
        Me.lblLetreroMxuoy.Name = "lblLetreroMxuoy"
        Me.lblLetreroMxuoy.Size = New System.Drawing.Size(175, 22)
        Me.lblLetreroMxuoy.TabIndex = 90
        Me.lblLetreroMxuoy.Text = "Momento en la columna M*uoy"
        Me.lblLetreroMxuoy.Visible = False
        '
        'lblLetreroPu
        '
        Me.lblLetreroPu.Location = New System.Drawing.Point(12, 520)
        Me.lblLetreroPu.Name = "lblLetreroPu"
        Me.lblLetreroPu.Size = New System.Drawing.Size(175, 22)
        Me.lblLetreroPu.TabIndex = 96
        Me.lblLetreroPu.Text = "Carga axial de diseño Pu"
        Me.lblLetreroPu.Visible = False
        '
        'lblLetreroIndiceX
        '
        Me.lblLetreroIndiceX.Location = New System.Drawing.Point(12, 78)
        Me.lblLetreroIndiceX.Name = "lblLetreroIndiceX"
        Me.lblLetreroIndiceX.Size = New System.Drawing.Size(175, 22)
        Me.lblLetreroIndiceX.TabIndex = 13
        Me.lblLetreroIndiceX.Text = "Índice de estabilidad en X"
        Me.lblLetreroIndiceX.Visible = False
        '
        'pbxTexto
        '
        Me.pbxTexto.Image = CType(resources.GetObject("pbxTexto.Image"), System.Drawing.Image)
        Me.pbxTexto.Location = New System.Drawing.Point(490, 200)
        Me.pbxTexto.Name = "pbxTexto"
        Me.pbxTexto.Size = New System.Drawing.Size(500, 300)
        Me.pbxTexto.TabIndex = 45
        Me.pbxTexto.TabStop = False
        Me.pbxTexto.Visible = False
        '
        'pbxTextoPuMxuoNTC
        '
        Me.pbxTextoPuMxuoNTC.Image = CType(resources.GetObject("pbxTextoPuMxuoNTC.Image"), System.Drawing.Image)
        Me.pbxTextoPuMxuoNTC.Location = New System.Drawing.Point(960, 9)
        Me.pbxTextoPuMxuoNTC.Name = "pbxTextoPuMxuoNTC"
        Me.pbxTextoPuMxuoNTC.Size = New System.Drawing.Size(16, 16)
        Me.pbxTextoPuMxuoNTC.TabIndex = 5
        Me.pbxTextoPuMxuoNTC.TabStop = False
        Me.pbxTextoPuMxuoNTC.Visible = False
        '
        'pbxTextoB1NTC
        '
        Me.pbxTextoB1NTC.Image = CType(resources.GetObject("pbxTextoB1NTC.Image"), System.Drawing.Image)
        Me.pbxTextoB1NTC.Location = New System.Drawing.Point(920, 9)
        Me.pbxTextoB1NTC.Name = "pbxTextoB1NTC"
        Me.pbxTextoB1NTC.Size = New System.Drawing.Size(16, 16)
        Me.pbxTextoB1NTC.TabIndex = 3
        Me.pbxTextoB1NTC.TabStop = False
        Me.pbxTextoB1NTC.Visible = False
        '
        'pbxTextoIesB2NTC
        '
        Me.pbxTextoIesB2NTC.Image = CType(resources.GetObject("pbxTextoIesB2NTC.Image"), System.Drawing.Image)
        Me.pbxTextoIesB2NTC.Location = New System.Drawing.Point(880, 9)
        Me.pbxTextoIesB2NTC.Name = "pbxTextoIesB2NTC"
        Me.pbxTextoIesB2NTC.Size = New System.Drawing.Size(16, 16)
        Me.pbxTextoIesB2NTC.TabIndex = 1
        Me.pbxTextoIesB2NTC.TabStop = False
        Me.pbxTextoIesB2NTC.Visible = False
        '
        'pbxTextoMuoNTC
        '
        Me.pbxTextoMuoNTC.Image = CType(resources.GetObject("pbxTextoMuoNTC.Image"), System.Drawing.Image)
        Me.pbxTextoMuoNTC.Location = New System.Drawing.Point(900, 9)
        Me.pbxTextoMuoNTC.Name = "pbxTextoMuoNTC"
        Me.pbxTextoMuoNTC.Size = New System.Drawing.Size(16, 16)
        Me.pbxTextoMuoNTC.TabIndex = 2
        Me.pbxTextoMuoNTC.TabStop = False
        Me.pbxTextoMuoNTC.Visible = False
        '
        'pbxTextoMxuoxNTC
        '
        Me.pbxTextoMxuoxNTC.Image = CType(resources.GetObject("pbxTextoMxuoxNTC.Image"), System.Drawing.Image)
        Me.pbxTextoMxuoxNTC.Location = New System.Drawing.Point(940, 9)
        Me.pbxTextoMxuoxNTC.Name = "pbxTextoMxuoxNTC"
        Me.pbxTextoMxuoxNTC.Size = New System.Drawing.Size(16, 16)
        Me.pbxTextoMxuoxNTC.TabIndex = 4
        Me.pbxTextoMxuoxNTC.TabStop = False
        Me.pbxTextoMxuoxNTC.Visible = False
        '
        'SegundoOrdenNTC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 560)
        Me.Controls.Add(Me.pbxTextoMxuoxNTC)
        Me.Controls.Add(Me.pbxTextoMuoNTC)
        Me.Controls.Add(Me.pbxTextoIesB2NTC)
        Me.Controls.Add(Me.pbxTextoB1NTC)
        Me.Controls.Add(Me.pbxTextoPuMxuoNTC)
        Me.Controls.Add(Me.pbxTexto)
        Me.Controls.Add(Me.lblLetreroIndiceX)
        Me.Controls.Add(Me.lblLetreroPu)
        Me.Controls.Add(Me.lblLetreroMxuoy)
        Me.Controls.Add(Me.lblLetreroB1Y)
        Me.Controls.Add(Me.lblEulerY)
        Me.Controls.Add(Me.lblLetreroB2y)
        Me.Controls.Add(Me.lblLetreroMuoy)
        Me.Controls.Add(Me.lblLetreroB1X)
        Me.Controls.Add(Me.lblEulerX)
        Me.Controls.Add(Me.lblLetreroMxuox)
        Me.Controls.Add(Me.lblLetreroB2x)
        Me.Controls.Add(Me.lblLetreroMuox)
        Me.Controls.Add(Me.lblLetreroIndiceY)
        Me.Controls.Add(Me.lblLetreroFactoresAmplificacion)
        Me.Controls.Add(Me.lblLetreroInicial)
        Me.Controls.Add(Me.txtIesY)
        Me.Controls.Add(Me.txtPu)
        Me.Controls.Add(Me.lblcmPu)
        Me.Controls.Add(Me.pbxPu)
        Me.Controls.Add(Me.txtPuInt)
        Me.Controls.Add(Me.lblcmPuInt)
        Me.Controls.Add(Me.lblLetreroCm)
        Me.Controls.Add(Me.txtMuoy)
        Me.Controls.Add(Me.lblcmMuoy)
        Me.Controls.Add(Me.pbxMuoy)
        Me.Controls.Add(Me.txtMuoyInt)
        Me.Controls.Add(Me.lblcmMuoyInt)
        Me.Controls.Add(Me.lblQ)
        Me.Controls.Add(Me.txtMxuox)
        Me.Controls.Add(Me.lblcmMxuox)
        Me.Controls.Add(Me.pbxMxuox)
        Me.Controls.Add(Me.txtMxuoxInt)
        Me.Controls.Add(Me.lblcmMxuoxInt)
        Me.Controls.Add(Me.lblcmL)
        Me.Controls.Add(Me.txtL)
        Me.Controls.Add(Me.lblL)
        Me.Controls.Add(Me.lblAltura)
        Me.Controls.Add(Me.grbX)
        Me.Controls.Add(Me.grbY)
        Me.Controls.Add(Me.lblLetreroK)
        Me.Controls.Add(Me.txtPe1x)
        Me.Controls.Add(Me.lblCargaVertical)
        Me.Controls.Add(Me.lblcmPe1x)
        Me.Controls.Add(Me.lblcmPstory)
        Me.Controls.Add(Me.txtPstory)
        Me.Controls.Add(Me.lblPstory)
        Me.Controls.Add(Me.txtB1x)
        Me.Controls.Add(Me.txtIesX)
        Me.Controls.Add(Me.txtB2x)
        Me.Controls.Add(Me.txtMuox)
        Me.Controls.Add(Me.lblcmLx)
        Me.Controls.Add(Me.lblcmMuox)
        Me.Controls.Add(Me.txtLx)
        Me.Controls.Add(Me.lblLx)
        Me.Controls.Add(Me.txtMxuoy)
        Me.Controls.Add(Me.lblcmMxuoy)
        Me.Controls.Add(Me.lblcmLy)
        Me.Controls.Add(Me.txtLy)
        Me.Controls.Add(Me.lblLy)
        Me.Controls.Add(Me.txtPe1y)
        Me.Controls.Add(Me.lblcmIx)
        Me.Controls.Add(Me.lblcmIy)
        Me.Controls.Add(Me.lblcmPe1y)
        Me.Controls.Add(Me.txtIy)
        Me.Controls.Add(Me.txtIx)
        Me.Controls.Add(Me.lblIy)
        Me.Controls.Add(Me.lblIx)
        Me.Controls.Add(Me.txtB1y)
        Me.Controls.Add(Me.txtB2y)
        Me.Controls.Add(Me.btnAdelante)
        Me.Controls.Add(Me.pbxEjemplo)
        Me.Controls.Add(Me.pbxIesX)
        Me.Controls.Add(Me.pbxB2x)
        Me.Controls.Add(Me.pbxB1x)
        Me.Controls.Add(Me.pbxPe1x)
        Me.Controls.Add(Me.pbxMuox)
        Me.Controls.Add(Me.pbxIesY)
        Me.Controls.Add(Me.pbxB2y)
        Me.Controls.Add(Me.pbxB1y)
        Me.Controls.Add(Me.pbxPe1y)
        Me.Controls.Add(Me.pbxMxuoy)
        Me.Controls.Add(Me.btnTexto)
        Me.Controls.Add(Me.btnCargas)
        Me.Controls.Add(Me.txtMxuoyInt)
        Me.Controls.Add(Me.lblcmMxuoyInt)
        Me.Controls.Add(Me.txtMuoxInt)
        Me.Controls.Add(Me.lblcmMuoxInt)
        Me.Controls.Add(Me.txtPe1yInt)
        Me.Controls.Add(Me.lblcmPe1yInt)
        Me.Controls.Add(Me.txtPe1xInt)
        Me.Controls.Add(Me.lblcmPe1xInt)
        Me.Controls.Add(Me.lblcmPstoryInt)
        Me.Controls.Add(Me.txtPstoryInt)
        Me.Controls.Add(Me.txtPcv)
        Me.Controls.Add(Me.lblPu)
        Me.Controls.Add(Me.lblcmPcv)
        Me.Controls.Add(Me.lblPAxial)
        Me.Controls.Add(Me.txtPcvInt)
        Me.Controls.Add(Me.lblcmPcvInt)
        Me.Name = "SegundoOrdenNTC"
        Me.Text = "Análisis de Segundo Orden NTC 2017"
        Me.grbY.ResumeLayout(False)
        Me.grbY.PerformLayout()
        Me.grbX.ResumeLayout(False)
        Me.grbX.PerformLayout()
        CType(Me.pbxMxuoy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxPe1y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxB1y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxB2y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxIesY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMuox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxPe1x, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxB1x, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxB2x, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxIesX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxEjemplo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMxuox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMuoy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxPu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoPuMxuoNTC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoB1NTC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoIesB2NTC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoMuoNTC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoMxuoxNTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblcmPcvInt As System.Windows.Forms.Label
    Friend WithEvents txtPcvInt As System.Windows.Forms.TextBox
    Friend WithEvents lblPAxial As System.Windows.Forms.Label
    Friend WithEvents lblcmPcv As System.Windows.Forms.Label
    Friend WithEvents lblPu As System.Windows.Forms.Label
    Friend WithEvents txtPcv As System.Windows.Forms.TextBox
    Friend WithEvents txtPstoryInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmPstoryInt As System.Windows.Forms.Label
    Friend WithEvents lblcmPe1xInt As System.Windows.Forms.Label
    Friend WithEvents txtPe1xInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmPe1yInt As System.Windows.Forms.Label
    Friend WithEvents txtPe1yInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMuoxInt As System.Windows.Forms.Label
    Friend WithEvents txtMuoxInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMxuoyInt As System.Windows.Forms.Label
    Friend WithEvents txtMxuoyInt As System.Windows.Forms.TextBox
    Friend WithEvents btnCargas As System.Windows.Forms.Button
    Friend WithEvents btnTexto As System.Windows.Forms.Button
    Friend WithEvents pbxMxuoy As System.Windows.Forms.PictureBox
    Friend WithEvents pbxPe1y As System.Windows.Forms.PictureBox
    Friend WithEvents pbxB1y As System.Windows.Forms.PictureBox
    Friend WithEvents pbxB2y As System.Windows.Forms.PictureBox
    Friend WithEvents pbxIesY As System.Windows.Forms.PictureBox
    Friend WithEvents pbxMuox As System.Windows.Forms.PictureBox
    Friend WithEvents pbxPe1x As System.Windows.Forms.PictureBox
    Friend WithEvents pbxB1x As System.Windows.Forms.PictureBox
    Friend WithEvents pbxB2x As System.Windows.Forms.PictureBox
    Friend WithEvents pbxIesX As System.Windows.Forms.PictureBox
    Friend WithEvents pbxEjemplo As System.Windows.Forms.PictureBox
    Friend WithEvents btnAdelante As System.Windows.Forms.Button
    Friend WithEvents txtB2y As System.Windows.Forms.TextBox
    Friend WithEvents txtB1y As System.Windows.Forms.TextBox
    Friend WithEvents lblIx As System.Windows.Forms.Label
    Friend WithEvents lblIy As System.Windows.Forms.Label
    Friend WithEvents txtIx As System.Windows.Forms.TextBox
    Friend WithEvents txtIy As System.Windows.Forms.TextBox
    Friend WithEvents lblcmPe1y As System.Windows.Forms.Label
    Friend WithEvents lblcmIy As System.Windows.Forms.Label
    Friend WithEvents lblcmIx As System.Windows.Forms.Label
    Friend WithEvents txtPe1y As System.Windows.Forms.TextBox
    Friend WithEvents lblLy As System.Windows.Forms.Label
    Friend WithEvents txtLy As System.Windows.Forms.TextBox
    Friend WithEvents lblcmLy As System.Windows.Forms.Label
    Friend WithEvents lblcmMxuoy As System.Windows.Forms.Label
    Friend WithEvents txtMxuoy As System.Windows.Forms.TextBox
    Friend WithEvents lblLx As System.Windows.Forms.Label
    Friend WithEvents txtLx As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMuox As System.Windows.Forms.Label
    Friend WithEvents lblcmLx As System.Windows.Forms.Label
    Friend WithEvents txtMuox As System.Windows.Forms.TextBox
    Friend WithEvents txtB2x As System.Windows.Forms.TextBox
    Friend WithEvents txtIesX As System.Windows.Forms.TextBox
    Friend WithEvents txtB1x As System.Windows.Forms.TextBox
    Friend WithEvents lblPstory As System.Windows.Forms.Label
    Friend WithEvents txtPstory As System.Windows.Forms.TextBox
    Friend WithEvents lblcmPstory As System.Windows.Forms.Label
    Friend WithEvents lblcmPe1x As System.Windows.Forms.Label
    Friend WithEvents lblCargaVertical As System.Windows.Forms.Label
    Friend WithEvents txtPe1x As System.Windows.Forms.TextBox
    Friend WithEvents lblLetreroK As System.Windows.Forms.Label
    Friend WithEvents grbY As System.Windows.Forms.GroupBox
    Friend WithEvents lblCortanteHy As System.Windows.Forms.Label
    Friend WithEvents lblcmPltyInt As System.Windows.Forms.Label
    Friend WithEvents txtHyInt As System.Windows.Forms.TextBox
    Friend WithEvents txtPltyInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmHyInt As System.Windows.Forms.Label
    Friend WithEvents txtMltYInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMltYInt As System.Windows.Forms.Label
    Friend WithEvents txtMntYInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMntYInt As System.Windows.Forms.Label
    Friend WithEvents lblPy As System.Windows.Forms.Label
    Friend WithEvents lblcmPlty As System.Windows.Forms.Label
    Friend WithEvents txtPlty As System.Windows.Forms.TextBox
    Friend WithEvents lblPlty As System.Windows.Forms.Label
    Friend WithEvents lblHy As System.Windows.Forms.Label
    Friend WithEvents lblDespY As System.Windows.Forms.Label
    Friend WithEvents lblcmDeltaY As System.Windows.Forms.Label
    Friend WithEvents txtHy As System.Windows.Forms.TextBox
    Friend WithEvents lblDeltaY As System.Windows.Forms.Label
    Friend WithEvents lblcmHy As System.Windows.Forms.Label
    Friend WithEvents txtMltY As System.Windows.Forms.TextBox
    Friend WithEvents txtDeltaY As System.Windows.Forms.TextBox
    Friend WithEvents lblMCHY As System.Windows.Forms.Label
    Friend WithEvents lblMCVY As System.Windows.Forms.Label
    Friend WithEvents lblcmMltY As System.Windows.Forms.Label
    Friend WithEvents lblMntY As System.Windows.Forms.Label
    Friend WithEvents lblMltY As System.Windows.Forms.Label
    Friend WithEvents txtMntY As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMntY As System.Windows.Forms.Label
    Friend WithEvents grbX As System.Windows.Forms.GroupBox
    Friend WithEvents lblCortanteHx As System.Windows.Forms.Label
    Friend WithEvents lblcmPltxInt As System.Windows.Forms.Label
    Friend WithEvents txtHxInt As System.Windows.Forms.TextBox
    Friend WithEvents txtPltxInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMltxInt As System.Windows.Forms.Label
    Friend WithEvents lblcmHxInt As System.Windows.Forms.Label
    Friend WithEvents txtMltxInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMntxInt As System.Windows.Forms.Label
    Friend WithEvents txtMntxInt As System.Windows.Forms.TextBox
    Friend WithEvents lblDespX As System.Windows.Forms.Label
    Friend WithEvents lblDeltaX As System.Windows.Forms.Label
    Friend WithEvents txtDeltaX As System.Windows.Forms.TextBox
    Friend WithEvents lblcmDeltaX As System.Windows.Forms.Label
    Friend WithEvents lblMCVX As System.Windows.Forms.Label
    Friend WithEvents lblMntx As System.Windows.Forms.Label
    Friend WithEvents lblHx As System.Windows.Forms.Label
    Friend WithEvents lblcmMntx As System.Windows.Forms.Label
    Friend WithEvents txtMntx As System.Windows.Forms.TextBox
    Friend WithEvents txtHx As System.Windows.Forms.TextBox
    Friend WithEvents lblcmHx As System.Windows.Forms.Label
    Friend WithEvents lblMCHX As System.Windows.Forms.Label
    Friend WithEvents lblMltx As System.Windows.Forms.Label
    Friend WithEvents lblcmMltx As System.Windows.Forms.Label
    Friend WithEvents txtMltx As System.Windows.Forms.TextBox
    Friend WithEvents lblPx As System.Windows.Forms.Label
    Friend WithEvents lblcmPltx As System.Windows.Forms.Label
    Friend WithEvents txtPltx As System.Windows.Forms.TextBox
    Friend WithEvents lblPltx As System.Windows.Forms.Label
    Friend WithEvents lblAltura As System.Windows.Forms.Label
    Friend WithEvents lblL As System.Windows.Forms.Label
    Friend WithEvents txtL As System.Windows.Forms.TextBox
    Friend WithEvents lblcmL As System.Windows.Forms.Label
    Friend WithEvents lblcmMxuoxInt As System.Windows.Forms.Label
    Friend WithEvents txtMxuoxInt As System.Windows.Forms.TextBox
    Friend WithEvents pbxMxuox As System.Windows.Forms.PictureBox
    Friend WithEvents lblcmMxuox As System.Windows.Forms.Label
    Friend WithEvents txtMxuox As System.Windows.Forms.TextBox
    Friend WithEvents lblQ As System.Windows.Forms.Label
    Friend WithEvents lblcmMuoyInt As System.Windows.Forms.Label
    Friend WithEvents txtMuoyInt As System.Windows.Forms.TextBox
    Friend WithEvents pbxMuoy As System.Windows.Forms.PictureBox
    Friend WithEvents lblcmMuoy As System.Windows.Forms.Label
    Friend WithEvents txtMuoy As System.Windows.Forms.TextBox
    Friend WithEvents lblLetreroCm As System.Windows.Forms.Label
    Friend WithEvents lblcmPuInt As System.Windows.Forms.Label
    Friend WithEvents txtPuInt As System.Windows.Forms.TextBox
    Friend WithEvents pbxPu As System.Windows.Forms.PictureBox
    Friend WithEvents lblcmPu As System.Windows.Forms.Label
    Friend WithEvents txtPu As System.Windows.Forms.TextBox
    Friend WithEvents txtIesY As System.Windows.Forms.TextBox
    Friend WithEvents lblLetreroInicial As System.Windows.Forms.Label
    Friend WithEvents lblLetreroFactoresAmplificacion As System.Windows.Forms.Label
    Friend WithEvents lblLetreroIndiceY As System.Windows.Forms.Label
    Friend WithEvents lblLetreroMuox As System.Windows.Forms.Label
    Friend WithEvents lblLetreroB2x As System.Windows.Forms.Label
    Friend WithEvents lblLetreroMxuox As System.Windows.Forms.Label
    Friend WithEvents lblEulerX As System.Windows.Forms.Label
    Friend WithEvents lblLetreroB1X As System.Windows.Forms.Label
    Friend WithEvents lblLetreroMuoy As System.Windows.Forms.Label
    Friend WithEvents lblLetreroB2y As System.Windows.Forms.Label
    Friend WithEvents lblEulerY As System.Windows.Forms.Label
    Friend WithEvents lblLetreroB1Y As System.Windows.Forms.Label
    Friend WithEvents lblLetreroMxuoy As System.Windows.Forms.Label
    Friend WithEvents lblLetreroPu As System.Windows.Forms.Label
    Friend WithEvents lblLetreroIndiceX As System.Windows.Forms.Label
    Friend WithEvents pbxTexto As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoPuMxuoNTC As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoB1NTC As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoIesB2NTC As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoMuoNTC As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoMxuoxNTC As System.Windows.Forms.PictureBox
End Class

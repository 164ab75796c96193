Partial Class frmFlexionNTC
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFlexionNTC))
        Me.lblLetreroMnMe = New System.Windows.Forms.Label()
        Me.pbxLmayorLr = New System.Windows.Forms.PictureBox()
        Me.lblcmLb = New System.Windows.Forms.Label()
        Me.txtLb = New System.Windows.Forms.TextBox()
        Me.lblLb = New System.Windows.Forms.Label()
        Me.txtCb = New System.Windows.Forms.TextBox()
        Me.lblCb = New System.Windows.Forms.Label()
        Me.btnAdelante = New System.Windows.Forms.Button()
        Me.lblcmMr = New System.Windows.Forms.Label()
        Me.txtMr = New System.Windows.Forms.TextBox()
        Me.pbxMr = New System.Windows.Forms.PictureBox()
        Me.lblMrLocal = New System.Windows.Forms.Label()
        Me.lblcmMrLocalInt = New System.Windows.Forms.Label()
        Me.txtMrLocalInt = New System.Windows.Forms.TextBox()
        Me.lblcmMrLocal = New System.Windows.Forms.Label()
        Me.txtMrLocal = New System.Windows.Forms.TextBox()
        Me.pbxMrLocal = New System.Windows.Forms.PictureBox()
        Me.lblcmMLocInt = New System.Windows.Forms.Label()
        Me.txtMLocInt = New System.Windows.Forms.TextBox()
        Me.lblLocal = New System.Windows.Forms.Label()
        Me.lblcmMLoc = New System.Windows.Forms.Label()
        Me.txtMLoc = New System.Windows.Forms.TextBox()
        Me.pbxMLoc = New System.Windows.Forms.PictureBox()
        Me.pbxLamdapLamdaf = New System.Windows.Forms.PictureBox()
        Me.LblMrLateral = New System.Windows.Forms.Label()
        Me.pbxMrLateral = New System.Windows.Forms.PictureBox()
        Me.lblcmMrLateralInt = New System.Windows.Forms.Label()
        Me.txtMrLateralInt = New System.Windows.Forms.TextBox()
        Me.lblcmMrLateral = New System.Windows.Forms.Label()
        Me.txtMrLateral = New System.Windows.Forms.TextBox()
        Me.lblcmMnMeInt = New System.Windows.Forms.Label()
        Me.txtMnMeInt = New System.Windows.Forms.TextBox()
        Me.lblcmMnMe = New System.Windows.Forms.Label()
        Me.txtMnMe = New System.Windows.Forms.TextBox()
        Me.pbxMnMe = New System.Windows.Forms.PictureBox()
        Me.txtMnLateralInt = New System.Windows.Forms.TextBox()
        Me.lblcmMnLateralInt = New System.Windows.Forms.Label()
        Me.txtMnLateral = New System.Windows.Forms.TextBox()
        Me.lblcmMnLateral = New System.Windows.Forms.Label()
        Me.pbxMnLateral = New System.Windows.Forms.PictureBox()
        Me.pbxMeMp = New System.Windows.Forms.PictureBox()
        Me.txtMeInt = New System.Windows.Forms.TextBox()
        Me.lblcmMeInt = New System.Windows.Forms.Label()
        Me.txtMe = New System.Windows.Forms.TextBox()
        Me.lblcmMe = New System.Windows.Forms.Label()
        Me.pbxMe = New System.Windows.Forms.PictureBox()
        Me.pbxLuLbLr = New System.Windows.Forms.PictureBox()
        Me.lblLbLr = New System.Windows.Forms.Label()
        Me.lblLetreroZx = New System.Windows.Forms.Label()
        Me.lblcmMyInt = New System.Windows.Forms.Label()
        Me.txtMyInt = New System.Windows.Forms.TextBox()
        Me.lblcmMy = New System.Windows.Forms.Label()
        Me.txtMy = New System.Windows.Forms.TextBox()
        Me.pbxMy = New System.Windows.Forms.PictureBox()
        Me.txtLr = New System.Windows.Forms.TextBox()
        Me.lblcmLr = New System.Windows.Forms.Label()
        Me.pbxLr = New System.Windows.Forms.PictureBox()
        Me.txtLu = New System.Windows.Forms.TextBox()
        Me.lblcmLu = New System.Windows.Forms.Label()
        Me.pbxLu = New System.Windows.Forms.PictureBox()
        Me.txtXu = New System.Windows.Forms.TextBox()
        Me.pbxXu = New System.Windows.Forms.PictureBox()
        Me.txtXr = New System.Windows.Forms.TextBox()
        Me.pbxXr = New System.Windows.Forms.PictureBox()
        Me.lblMrFluencia = New System.Windows.Forms.Label()
        Me.lblcmFluenciaInt = New System.Windows.Forms.Label()
        Me.txtFluenciaInt = New System.Windows.Forms.TextBox()
        Me.lblcmFluencia = New System.Windows.Forms.Label()
        Me.txtFluencia = New System.Windows.Forms.TextBox()
        Me.pbxFluencia = New System.Windows.Forms.PictureBox()
        Me.lblcmMpInt = New System.Windows.Forms.Label()
        Me.txtMpInt = New System.Windows.Forms.TextBox()
        Me.lblcmMp = New System.Windows.Forms.Label()
        Me.txtMp = New System.Windows.Forms.TextBox()
        Me.lblLpLr = New System.Windows.Forms.Label()
        Me.pbxMp = New System.Windows.Forms.PictureBox()
        Me.lblFluencia = New System.Windows.Forms.Label()
        Me.pbxSeccion = New System.Windows.Forms.PictureBox()
        Me.grbSeccion = New System.Windows.Forms.GroupBox()
        Me.lblht = New System.Windows.Forms.Label()
        Me.lblht1 = New System.Windows.Forms.Label()
        Me.lblS2 = New System.Windows.Forms.Label()
        Me.lblb2t = New System.Windows.Forms.Label()
        Me.lblb2t1 = New System.Windows.Forms.Label()
        Me.lblta2 = New System.Windows.Forms.Label()
        Me.lblSx = New System.Windows.Forms.Label()
        Me.lblb2 = New System.Windows.Forms.Label()
        Me.lblS1 = New System.Windows.Forms.Label()
        Me.lblta = New System.Windows.Forms.Label()
        Me.lvlZ2 = New System.Windows.Forms.Label()
        Me.lblta1 = New System.Windows.Forms.Label()
        Me.lblZx = New System.Windows.Forms.Label()
        Me.lblZ1 = New System.Windows.Forms.Label()
        Me.lblb = New System.Windows.Forms.Label()
        Me.lblb1 = New System.Windows.Forms.Label()
        Me.lbltp2 = New System.Windows.Forms.Label()
        Me.lblry2 = New System.Windows.Forms.Label()
        Me.lbltp = New System.Windows.Forms.Label()
        Me.lblry = New System.Windows.Forms.Label()
        Me.lbltp1 = New System.Windows.Forms.Label()
        Me.lblry1 = New System.Windows.Forms.Label()
        Me.lbld2 = New System.Windows.Forms.Label()
        Me.lbld = New System.Windows.Forms.Label()
        Me.lbld1 = New System.Windows.Forms.Label()
        Me.lblJ2 = New System.Windows.Forms.Label()
        Me.lblJ = New System.Windows.Forms.Label()
        Me.lblJ1 = New System.Windows.Forms.Label()
        Me.lblCa2 = New System.Windows.Forms.Label()
        Me.lblCa = New System.Windows.Forms.Label()
        Me.lblCa1 = New System.Windows.Forms.Label()
        Me.lblIy2 = New System.Windows.Forms.Label()
        Me.lblIy = New System.Windows.Forms.Label()
        Me.lblIy1 = New System.Windows.Forms.Label()
        Me.lblNombre = New System.Windows.Forms.Label()
        Me.pbxMnMy = New System.Windows.Forms.PictureBox()
        Me.pbxMnMp = New System.Windows.Forms.PictureBox()
        Me.pbxMeMayor = New System.Windows.Forms.PictureBox()
        Me.pbxMeMenor = New System.Windows.Forms.PictureBox()
        Me.pbxXr1 = New System.Windows.Forms.PictureBox()
        Me.pbxXu1 = New System.Windows.Forms.PictureBox()
        Me.pbxXu3 = New System.Windows.Forms.PictureBox()
        Me.pbxXr3 = New System.Windows.Forms.PictureBox()
        Me.lblAlmasCompactas = New System.Windows.Forms.Label()
        Me.lblPatinesNoCompactos = New System.Windows.Forms.Label()
        Me.lblPatinesCompctos = New System.Windows.Forms.Label()
        Me.lblLetreroAnchoEspesor = New System.Windows.Forms.Label()
        Me.txtLa2 = New System.Windows.Forms.TextBox()
        Me.txtLa1 = New System.Windows.Forms.TextBox()
        Me.txtLp3 = New System.Windows.Forms.TextBox()
        Me.txtLp2 = New System.Windows.Forms.TextBox()
        Me.pbxLa3 = New System.Windows.Forms.PictureBox()
        Me.pbxLa2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pbxLp3 = New System.Windows.Forms.PictureBox()
        Me.pbxLp2 = New System.Windows.Forms.PictureBox()
        Me.pbxLp1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtLp1 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtLa3 = New System.Windows.Forms.TextBox()
        Me.lblLetreroCb = New System.Windows.Forms.Label()
        Me.lblLetreroLb = New System.Windows.Forms.Label()
        Me.lblLmayorLr = New System.Windows.Forms.Label()
        Me.lblResistencia = New System.Windows.Forms.Label()
        Me.lblcmMrInt = New System.Windows.Forms.Label()
        Me.txtMrInt = New System.Windows.Forms.TextBox()
        Me.lblLetreroMcy = New System.Windows.Forms.Label()
        Me.lblcmMcyInt = New System.Windows.Forms.Label()
        Me.txtMcyInt = New System.Windows.Forms.TextBox()
        Me.lblcmMcy = New System.Windows.Forms.Label()
        Me.txtMcy = New System.Windows.Forms.TextBox()
        Me.pbxMcy = New System.Windows.Forms.PictureBox()
        Me.pbxMcyZy = New System.Windows.Forms.PictureBox()
        Me.pbxMcySy = New System.Windows.Forms.PictureBox()
        CType(Me.pbxLmayorLr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMrLocal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMLoc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLamdapLamdaf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMrLateral, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMnMe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMnLateral, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMeMp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLuLbLr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxXu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxXr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxFluencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxSeccion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbSeccion.SuspendLayout()
        CType(Me.pbxMnMy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMnMp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMeMayor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMeMenor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxXr1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxXu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxXu3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxXr3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLa3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLa2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLp3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLp2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLp1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMcy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMcyZy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMcySy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblLetreroMnMe
        '
        Me.lblLetreroMnMe.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLetreroMnMe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroMnMe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroMnMe.ForeColor = System.Drawing.Color.White
        Me.lblLetreroMnMe.Location = New System.Drawing.Point(200, 311)
        Me.lblLetreroMnMe.Name = "lblLetreroMnMe"
        Me.lblLetreroMnMe.Size = New System.Drawing.Size(323, 22)
        Me.lblLetreroMnMe.TabIndex = 457
        Me.lblLetreroMnMe.Text = "L es menor que Lr se calcula Mn"
        Me.lblLetreroMnMe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroMnMe.Visible = False
        '
        'pbxLmayorLr
        '
        Me.pbxLmayorLr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLmayorLr.Image = CType(resources.GetObject("pbxLmayorLr.Image"), System.Drawing.Image)
        Me.pbxLmayorLr.Location = New System.Drawing.Point(566, 351)
        Me.pbxLmayorLr.Name = "pbxLmayorLr"
        Me.pbxLmayorLr.Size = New System.Drawing.Size(49, 28)
        Me.pbxLmayorLr.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLmayorLr.TabIndex = 456
        Me.pbxLmayorLr.TabStop = False
        Me.pbxLmayorLr.Visible = False
        '
        'lblcmLb
        '
        Me.lblcmLb.BackColor = System.Drawing.Color.White
        Me.lblcmLb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmLb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmLb.Location = New System.Drawing.Point(477, 275)
        Me.lblcmLb.Name = "lblcmLb"
        Me.lblcmLb.Size = New System.Drawing.Size(30, 21)
        Me.lblcmLb.TabIndex = 455
        Me.lblcmLb.Text = "cm"
        Me.lblcmLb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmLb.Visible = False
        '
        'txtLb
        '
        Me.txtLb.BackColor = System.Drawing.Color.White
        Me.txtLb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLb.Location = New System.Drawing.Point(411, 275)
        Me.txtLb.Name = "txtLb"
        Me.txtLb.ReadOnly = True
        Me.txtLb.Size = New System.Drawing.Size(65, 21)
        Me.txtLb.TabIndex = 454
        Me.txtLb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLb.Visible = False
        '
        'lblLb
        '
        Me.lblLb.BackColor = System.Drawing.Color.White
        Me.lblLb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLb.Location = New System.Drawing.Point(374, 275)
        Me.lblLb.Name = "lblLb"
        Me.lblLb.Size = New System.Drawing.Size(35, 21)
        Me.lblLb.TabIndex = 453
        Me.lblLb.Text = "L = "
        Me.lblLb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLb.Visible = False
        '
        'txtCb
        '
        Me.txtCb.BackColor = System.Drawing.Color.White
        Me.txtCb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCb.Location = New System.Drawing.Point(310, 233)
        Me.txtCb.Name = "txtCb"
        Me.txtCb.ReadOnly = True
        Me.txtCb.Size = New System.Drawing.Size(36, 21)
        Me.txtCb.TabIndex = 452
        Me.txtCb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCb.Visible = False
        '
        'lblCb
        '
        Me.lblCb.BackColor = System.Drawing.Color.White
        Me.lblCb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCb.Location = New System.Drawing.Point(274, 233)
        Me.lblCb.Name = "lblCb"
        Me.lblCb.Size = New System.Drawing.Size(35, 21)
        Me.lblCb.TabIndex = 451
        Me.lblCb.Text = "Cb ="
        Me.lblCb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCb.Visible = False
        '
        'btnAdelante
        '
        Me.btnAdelante.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAdelante.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdelante.ForeColor = System.Drawing.Color.White
        Me.btnAdelante.Location = New System.Drawing.Point(1000, 590)
        Me.btnAdelante.Name = "btnAdelante"
        Me.btnAdelante.Size = New System.Drawing.Size(75, 43)
        Me.btnAdelante.TabIndex = 448
        Me.btnAdelante.Text = "Adelante"
        Me.btnAdelante.UseVisualStyleBackColor = False
        Me.btnAdelante.Visible = False
        '
        'lblcmMr
        '
        Me.lblcmMr.BackColor = System.Drawing.Color.White
        Me.lblcmMr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMr.Location = New System.Drawing.Point(648, 612)
        Me.lblcmMr.Name = "lblcmMr"
        Me.lblcmMr.Size = New System.Drawing.Size(50, 21)
        Me.lblcmMr.TabIndex = 447
        Me.lblcmMr.Text = "Ton-m"
        Me.lblcmMr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMr.Visible = False
        '
        'txtMr
        '
        Me.txtMr.BackColor = System.Drawing.Color.White
        Me.txtMr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMr.Location = New System.Drawing.Point(582, 612)
        Me.txtMr.Name = "txtMr"
        Me.txtMr.ReadOnly = True
        Me.txtMr.Size = New System.Drawing.Size(64, 21)
        Me.txtMr.TabIndex = 446
        Me.txtMr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMr.Visible = False
        '
        'pbxMr
        '
        Me.pbxMr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxMr.Image = CType(resources.GetObject("pbxMr.Image"), System.Drawing.Image)
        Me.pbxMr.Location = New System.Drawing.Point(477, 619)
        Me.pbxMr.Name = "pbxMr"
        Me.pbxMr.Size = New System.Drawing.Size(103, 28)
        Me.pbxMr.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxMr.TabIndex = 445
        Me.pbxMr.TabStop = False
        Me.pbxMr.Visible = False
        '
        'lblMrLocal
        '
        Me.lblMrLocal.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblMrLocal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMrLocal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMrLocal.ForeColor = System.Drawing.Color.White
        Me.lblMrLocal.Location = New System.Drawing.Point(822, 467)
        Me.lblMrLocal.Name = "lblMrLocal"
        Me.lblMrLocal.Size = New System.Drawing.Size(222, 24)
        Me.lblMrLocal.TabIndex = 444
        Me.lblMrLocal.Text = "Mr Pandeo Local"
        Me.lblMrLocal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMrLocal.Visible = False
        '
        'lblcmMrLocalInt
        '
        Me.lblcmMrLocalInt.BackColor = System.Drawing.Color.White
        Me.lblcmMrLocalInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMrLocalInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMrLocalInt.Location = New System.Drawing.Point(994, 527)
        Me.lblcmMrLocalInt.Name = "lblcmMrLocalInt"
        Me.lblcmMrLocalInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmMrLocalInt.TabIndex = 443
        Me.lblcmMrLocalInt.Text = "kN-m"
        Me.lblcmMrLocalInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMrLocalInt.Visible = False
        '
        'txtMrLocalInt
        '
        Me.txtMrLocalInt.BackColor = System.Drawing.Color.White
        Me.txtMrLocalInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMrLocalInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMrLocalInt.Location = New System.Drawing.Point(928, 527)
        Me.txtMrLocalInt.Name = "txtMrLocalInt"
        Me.txtMrLocalInt.ReadOnly = True
        Me.txtMrLocalInt.Size = New System.Drawing.Size(64, 21)
        Me.txtMrLocalInt.TabIndex = 442
        Me.txtMrLocalInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMrLocalInt.Visible = False
        '
        'lblcmMrLocal
        '
        Me.lblcmMrLocal.BackColor = System.Drawing.Color.White
        Me.lblcmMrLocal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMrLocal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMrLocal.Location = New System.Drawing.Point(994, 504)
        Me.lblcmMrLocal.Name = "lblcmMrLocal"
        Me.lblcmMrLocal.Size = New System.Drawing.Size(50, 21)
        Me.lblcmMrLocal.TabIndex = 441
        Me.lblcmMrLocal.Text = "Ton-m"
        Me.lblcmMrLocal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMrLocal.Visible = False
        '
        'txtMrLocal
        '
        Me.txtMrLocal.BackColor = System.Drawing.Color.White
        Me.txtMrLocal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMrLocal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMrLocal.Location = New System.Drawing.Point(928, 504)
        Me.txtMrLocal.Name = "txtMrLocal"
        Me.txtMrLocal.ReadOnly = True
        Me.txtMrLocal.Size = New System.Drawing.Size(64, 21)
        Me.txtMrLocal.TabIndex = 440
        Me.txtMrLocal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMrLocal.Visible = False
        '
        'pbxMrLocal
        '
        Me.pbxMrLocal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxMrLocal.Image = CType(resources.GetObject("pbxMrLocal.Image"), System.Drawing.Image)
        Me.pbxMrLocal.Location = New System.Drawing.Point(822, 513)
        Me.pbxMrLocal.Name = "pbxMrLocal"
        Me.pbxMrLocal.Size = New System.Drawing.Size(103, 28)
        Me.pbxMrLocal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxMrLocal.TabIndex = 438
        Me.pbxMrLocal.TabStop = False
        Me.pbxMrLocal.Visible = False
        '
        'lblcmMLocInt
        '
        Me.lblcmMLocInt.BackColor = System.Drawing.Color.White
        Me.lblcmMLocInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMLocInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMLocInt.Location = New System.Drawing.Point(692, 527)
        Me.lblcmMLocInt.Name = "lblcmMLocInt"
        Me.lblcmMLocInt.Size = New System.Drawing.Size(48, 21)
        Me.lblcmMLocInt.TabIndex = 437
        Me.lblcmMLocInt.Text = "kN -m"
        Me.lblcmMLocInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMLocInt.Visible = False
        '
        'txtMLocInt
        '
        Me.txtMLocInt.BackColor = System.Drawing.Color.White
        Me.txtMLocInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMLocInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMLocInt.Location = New System.Drawing.Point(627, 527)
        Me.txtMLocInt.Name = "txtMLocInt"
        Me.txtMLocInt.ReadOnly = True
        Me.txtMLocInt.Size = New System.Drawing.Size(64, 21)
        Me.txtMLocInt.TabIndex = 436
        Me.txtMLocInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMLocInt.Visible = False
        '
        'lblLocal
        '
        Me.lblLocal.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLocal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLocal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocal.ForeColor = System.Drawing.Color.White
        Me.lblLocal.Location = New System.Drawing.Point(242, 467)
        Me.lblLocal.Name = "lblLocal"
        Me.lblLocal.Size = New System.Drawing.Size(510, 21)
        Me.lblLocal.TabIndex = 435
        Me.lblLocal.Text = "El patín es Tipo 3, se calcula el pandeo local"
        Me.lblLocal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLocal.Visible = False
        '
        'lblcmMLoc
        '
        Me.lblcmMLoc.BackColor = System.Drawing.Color.White
        Me.lblcmMLoc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMLoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMLoc.Location = New System.Drawing.Point(692, 505)
        Me.lblcmMLoc.Name = "lblcmMLoc"
        Me.lblcmMLoc.Size = New System.Drawing.Size(48, 21)
        Me.lblcmMLoc.TabIndex = 434
        Me.lblcmMLoc.Text = "Ton-m"
        Me.lblcmMLoc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMLoc.Visible = False
        '
        'txtMLoc
        '
        Me.txtMLoc.BackColor = System.Drawing.Color.White
        Me.txtMLoc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMLoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMLoc.Location = New System.Drawing.Point(627, 505)
        Me.txtMLoc.Name = "txtMLoc"
        Me.txtMLoc.ReadOnly = True
        Me.txtMLoc.Size = New System.Drawing.Size(64, 21)
        Me.txtMLoc.TabIndex = 433
        Me.txtMLoc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMLoc.Visible = False
        '
        'pbxMLoc
        '
        Me.pbxMLoc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxMLoc.Image = CType(resources.GetObject("pbxMLoc.Image"), System.Drawing.Image)
        Me.pbxMLoc.Location = New System.Drawing.Point(363, 496)
        Me.pbxMLoc.Name = "pbxMLoc"
        Me.pbxMLoc.Size = New System.Drawing.Size(262, 58)
        Me.pbxMLoc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxMLoc.TabIndex = 431
        Me.pbxMLoc.TabStop = False
        Me.pbxMLoc.Visible = False
        '
        'pbxLamdapLamdaf
        '
        Me.pbxLamdapLamdaf.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLamdapLamdaf.Image = CType(resources.GetObject("pbxLamdapLamdaf.Image"), System.Drawing.Image)
        Me.pbxLamdapLamdaf.Location = New System.Drawing.Point(262, 510)
        Me.pbxLamdapLamdaf.Name = "pbxLamdapLamdaf"
        Me.pbxLamdapLamdaf.Size = New System.Drawing.Size(96, 29)
        Me.pbxLamdapLamdaf.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLamdapLamdaf.TabIndex = 430
        Me.pbxLamdapLamdaf.TabStop = False
        Me.pbxLamdapLamdaf.Visible = False
        '
        'LblMrLateral
        '
        Me.LblMrLateral.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LblMrLateral.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMrLateral.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMrLateral.ForeColor = System.Drawing.Color.White
        Me.LblMrLateral.Location = New System.Drawing.Point(840, 365)
        Me.LblMrLateral.Name = "LblMrLateral"
        Me.LblMrLateral.Size = New System.Drawing.Size(222, 22)
        Me.LblMrLateral.TabIndex = 429
        Me.LblMrLateral.Text = "Mr Pandeo Lateral"
        Me.LblMrLateral.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblMrLateral.Visible = False
        '
        'pbxMrLateral
        '
        Me.pbxMrLateral.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxMrLateral.Image = CType(resources.GetObject("pbxMrLateral.Image"), System.Drawing.Image)
        Me.pbxMrLateral.Location = New System.Drawing.Point(840, 409)
        Me.pbxMrLateral.Name = "pbxMrLateral"
        Me.pbxMrLateral.Size = New System.Drawing.Size(103, 28)
        Me.pbxMrLateral.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxMrLateral.TabIndex = 427
        Me.pbxMrLateral.TabStop = False
        Me.pbxMrLateral.Visible = False
        '
        'lblcmMrLateralInt
        '
        Me.lblcmMrLateralInt.BackColor = System.Drawing.Color.White
        Me.lblcmMrLateralInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMrLateralInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMrLateralInt.Location = New System.Drawing.Point(1012, 422)
        Me.lblcmMrLateralInt.Name = "lblcmMrLateralInt"
        Me.lblcmMrLateralInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmMrLateralInt.TabIndex = 426
        Me.lblcmMrLateralInt.Text = "kN-m"
        Me.lblcmMrLateralInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMrLateralInt.Visible = False
        '
        'txtMrLateralInt
        '
        Me.txtMrLateralInt.BackColor = System.Drawing.Color.White
        Me.txtMrLateralInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMrLateralInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMrLateralInt.Location = New System.Drawing.Point(946, 422)
        Me.txtMrLateralInt.Name = "txtMrLateralInt"
        Me.txtMrLateralInt.ReadOnly = True
        Me.txtMrLateralInt.Size = New System.Drawing.Size(64, 21)
        Me.txtMrLateralInt.TabIndex = 425
        Me.txtMrLateralInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMrLateralInt.Visible = False
        '
        'lblcmMrLateral
        '
        Me.lblcmMrLateral.BackColor = System.Drawing.Color.White
        Me.lblcmMrLateral.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMrLateral.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMrLateral.Location = New System.Drawing.Point(1012, 399)
        Me.lblcmMrLateral.Name = "lblcmMrLateral"
        Me.lblcmMrLateral.Size = New System.Drawing.Size(50, 21)
        Me.lblcmMrLateral.TabIndex = 424
        Me.lblcmMrLateral.Text = "Ton-m"
        Me.lblcmMrLateral.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMrLateral.Visible = False
        '
        'txtMrLateral
        '
        Me.txtMrLateral.BackColor = System.Drawing.Color.White
        Me.txtMrLateral.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMrLateral.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMrLateral.Location = New System.Drawing.Point(946, 399)
        Me.txtMrLateral.Name = "txtMrLateral"
        Me.txtMrLateral.ReadOnly = True
        Me.txtMrLateral.Size = New System.Drawing.Size(64, 21)
        Me.txtMrLateral.TabIndex = 423
        Me.txtMrLateral.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMrLateral.Visible = False
        '
        'lblcmMnMeInt
        '
        Me.lblcmMnMeInt.BackColor = System.Drawing.Color.White
        Me.lblcmMnMeInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMnMeInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMnMeInt.Location = New System.Drawing.Point(779, 423)
        Me.lblcmMnMeInt.Name = "lblcmMnMeInt"
        Me.lblcmMnMeInt.Size = New System.Drawing.Size(50, 20)
        Me.lblcmMnMeInt.TabIndex = 421
        Me.lblcmMnMeInt.Text = "kN-m"
        Me.lblcmMnMeInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMnMeInt.Visible = False
        '
        'txtMnMeInt
        '
        Me.txtMnMeInt.BackColor = System.Drawing.Color.White
        Me.txtMnMeInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMnMeInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMnMeInt.Location = New System.Drawing.Point(713, 423)
        Me.txtMnMeInt.Name = "txtMnMeInt"
        Me.txtMnMeInt.ReadOnly = True
        Me.txtMnMeInt.Size = New System.Drawing.Size(64, 21)
        Me.txtMnMeInt.TabIndex = 420
        Me.txtMnMeInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMnMeInt.Visible = False
        '
        'lblcmMnMe
        '
        Me.lblcmMnMe.BackColor = System.Drawing.Color.White
        Me.lblcmMnMe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMnMe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMnMe.Location = New System.Drawing.Point(779, 401)
        Me.lblcmMnMe.Name = "lblcmMnMe"
        Me.lblcmMnMe.Size = New System.Drawing.Size(50, 20)
        Me.lblcmMnMe.TabIndex = 419
        Me.lblcmMnMe.Text = "Ton-m"
        Me.lblcmMnMe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMnMe.Visible = False
        '
        'txtMnMe
        '
        Me.txtMnMe.BackColor = System.Drawing.Color.White
        Me.txtMnMe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMnMe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMnMe.Location = New System.Drawing.Point(713, 401)
        Me.txtMnMe.Name = "txtMnMe"
        Me.txtMnMe.ReadOnly = True
        Me.txtMnMe.Size = New System.Drawing.Size(64, 21)
        Me.txtMnMe.TabIndex = 418
        Me.txtMnMe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMnMe.Visible = False
        '
        'pbxMnMe
        '
        Me.pbxMnMe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxMnMe.Image = CType(resources.GetObject("pbxMnMe.Image"), System.Drawing.Image)
        Me.pbxMnMe.Location = New System.Drawing.Point(641, 406)
        Me.pbxMnMe.Name = "pbxMnMe"
        Me.pbxMnMe.Size = New System.Drawing.Size(70, 29)
        Me.pbxMnMe.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxMnMe.TabIndex = 416
        Me.pbxMnMe.TabStop = False
        Me.pbxMnMe.Visible = False
        '
        'txtMnLateralInt
        '
        Me.txtMnLateralInt.BackColor = System.Drawing.Color.White
        Me.txtMnLateralInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMnLateralInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMnLateralInt.Location = New System.Drawing.Point(427, 424)
        Me.txtMnLateralInt.Name = "txtMnLateralInt"
        Me.txtMnLateralInt.ReadOnly = True
        Me.txtMnLateralInt.Size = New System.Drawing.Size(60, 21)
        Me.txtMnLateralInt.TabIndex = 415
        Me.txtMnLateralInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMnLateralInt.Visible = False
        '
        'lblcmMnLateralInt
        '
        Me.lblcmMnLateralInt.BackColor = System.Drawing.Color.White
        Me.lblcmMnLateralInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMnLateralInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMnLateralInt.Location = New System.Drawing.Point(489, 424)
        Me.lblcmMnLateralInt.Name = "lblcmMnLateralInt"
        Me.lblcmMnLateralInt.Size = New System.Drawing.Size(50, 20)
        Me.lblcmMnLateralInt.TabIndex = 414
        Me.lblcmMnLateralInt.Text = "kN-m"
        Me.lblcmMnLateralInt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblcmMnLateralInt.Visible = False
        '
        'txtMnLateral
        '
        Me.txtMnLateral.BackColor = System.Drawing.Color.White
        Me.txtMnLateral.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMnLateral.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMnLateral.Location = New System.Drawing.Point(427, 402)
        Me.txtMnLateral.Name = "txtMnLateral"
        Me.txtMnLateral.ReadOnly = True
        Me.txtMnLateral.Size = New System.Drawing.Size(60, 21)
        Me.txtMnLateral.TabIndex = 413
        Me.txtMnLateral.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMnLateral.Visible = False
        '
        'lblcmMnLateral
        '
        Me.lblcmMnLateral.BackColor = System.Drawing.Color.White
        Me.lblcmMnLateral.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMnLateral.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMnLateral.Location = New System.Drawing.Point(489, 402)
        Me.lblcmMnLateral.Name = "lblcmMnLateral"
        Me.lblcmMnLateral.Size = New System.Drawing.Size(50, 20)
        Me.lblcmMnLateral.TabIndex = 412
        Me.lblcmMnLateral.Text = "Ton-m"
        Me.lblcmMnLateral.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblcmMnLateral.Visible = False
        '
        'pbxMnLateral
        '
        Me.pbxMnLateral.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxMnLateral.Image = CType(resources.GetObject("pbxMnLateral.Image"), System.Drawing.Image)
        Me.pbxMnLateral.Location = New System.Drawing.Point(199, 396)
        Me.pbxMnLateral.Name = "pbxMnLateral"
        Me.pbxMnLateral.Size = New System.Drawing.Size(224, 56)
        Me.pbxMnLateral.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxMnLateral.TabIndex = 410
        Me.pbxMnLateral.TabStop = False
        Me.pbxMnLateral.Visible = False
        '
        'pbxMeMp
        '
        Me.pbxMeMp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxMeMp.Image = CType(resources.GetObject("pbxMeMp.Image"), System.Drawing.Image)
        Me.pbxMeMp.Location = New System.Drawing.Point(428, 344)
        Me.pbxMeMp.Name = "pbxMeMp"
        Me.pbxMeMp.Size = New System.Drawing.Size(82, 46)
        Me.pbxMeMp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxMeMp.TabIndex = 409
        Me.pbxMeMp.TabStop = False
        Me.pbxMeMp.Visible = False
        '
        'txtMeInt
        '
        Me.txtMeInt.BackColor = System.Drawing.Color.White
        Me.txtMeInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMeInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMeInt.Location = New System.Drawing.Point(963, 310)
        Me.txtMeInt.Name = "txtMeInt"
        Me.txtMeInt.ReadOnly = True
        Me.txtMeInt.Size = New System.Drawing.Size(60, 21)
        Me.txtMeInt.TabIndex = 408
        Me.txtMeInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMeInt.Visible = False
        '
        'lblcmMeInt
        '
        Me.lblcmMeInt.BackColor = System.Drawing.Color.White
        Me.lblcmMeInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMeInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMeInt.Location = New System.Drawing.Point(1025, 310)
        Me.lblcmMeInt.Name = "lblcmMeInt"
        Me.lblcmMeInt.Size = New System.Drawing.Size(50, 20)
        Me.lblcmMeInt.TabIndex = 407
        Me.lblcmMeInt.Text = "kN-m"
        Me.lblcmMeInt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblcmMeInt.Visible = False
        '
        'txtMe
        '
        Me.txtMe.BackColor = System.Drawing.Color.White
        Me.txtMe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMe.Location = New System.Drawing.Point(963, 288)
        Me.txtMe.Name = "txtMe"
        Me.txtMe.ReadOnly = True
        Me.txtMe.Size = New System.Drawing.Size(60, 21)
        Me.txtMe.TabIndex = 406
        Me.txtMe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMe.Visible = False
        '
        'lblcmMe
        '
        Me.lblcmMe.BackColor = System.Drawing.Color.White
        Me.lblcmMe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMe.Location = New System.Drawing.Point(1025, 288)
        Me.lblcmMe.Name = "lblcmMe"
        Me.lblcmMe.Size = New System.Drawing.Size(50, 20)
        Me.lblcmMe.TabIndex = 405
        Me.lblcmMe.Text = "Ton-m"
        Me.lblcmMe.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblcmMe.Visible = False
        '
        'pbxMe
        '
        Me.pbxMe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxMe.Image = CType(resources.GetObject("pbxMe.Image"), System.Drawing.Image)
        Me.pbxMe.Location = New System.Drawing.Point(744, 279)
        Me.pbxMe.Name = "pbxMe"
        Me.pbxMe.Size = New System.Drawing.Size(216, 62)
        Me.pbxMe.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxMe.TabIndex = 403
        Me.pbxMe.TabStop = False
        Me.pbxMe.Visible = False
        '
        'pbxLuLbLr
        '
        Me.pbxLuLbLr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLuLbLr.Image = CType(resources.GetObject("pbxLuLbLr.Image"), System.Drawing.Image)
        Me.pbxLuLbLr.Location = New System.Drawing.Point(297, 350)
        Me.pbxLuLbLr.Name = "pbxLuLbLr"
        Me.pbxLuLbLr.Size = New System.Drawing.Size(49, 28)
        Me.pbxLuLbLr.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLuLbLr.TabIndex = 402
        Me.pbxLuLbLr.TabStop = False
        Me.pbxLuLbLr.Visible = False
        '
        'lblLbLr
        '
        Me.lblLbLr.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLbLr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLbLr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLbLr.ForeColor = System.Drawing.Color.White
        Me.lblLbLr.Location = New System.Drawing.Point(547, 278)
        Me.lblLbLr.Name = "lblLbLr"
        Me.lblLbLr.Size = New System.Drawing.Size(175, 63)
        Me.lblLbLr.TabIndex = 401
        Me.lblLbLr.Text = "La longitud libre de pandeo L es menor que Lu  no existe pandeo lateral"
        Me.lblLbLr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLbLr.Visible = False
        '
        'lblLetreroZx
        '
        Me.lblLetreroZx.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLetreroZx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroZx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroZx.ForeColor = System.Drawing.Color.White
        Me.lblLetreroZx.Location = New System.Drawing.Point(559, 111)
        Me.lblLetreroZx.Name = "lblLetreroZx"
        Me.lblLetreroZx.Size = New System.Drawing.Size(504, 22)
        Me.lblLetreroZx.TabIndex = 399
        Me.lblLetreroZx.Text = "Como la sección es tipo 1 se calculan las fórmulas con Zx"
        Me.lblLetreroZx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroZx.Visible = False
        '
        'lblcmMyInt
        '
        Me.lblcmMyInt.BackColor = System.Drawing.Color.White
        Me.lblcmMyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMyInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMyInt.Location = New System.Drawing.Point(964, 56)
        Me.lblcmMyInt.Name = "lblcmMyInt"
        Me.lblcmMyInt.Size = New System.Drawing.Size(50, 20)
        Me.lblcmMyInt.TabIndex = 398
        Me.lblcmMyInt.Text = "kN-m"
        Me.lblcmMyInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMyInt.Visible = False
        '
        'txtMyInt
        '
        Me.txtMyInt.BackColor = System.Drawing.Color.White
        Me.txtMyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMyInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMyInt.Location = New System.Drawing.Point(898, 56)
        Me.txtMyInt.Name = "txtMyInt"
        Me.txtMyInt.ReadOnly = True
        Me.txtMyInt.Size = New System.Drawing.Size(64, 21)
        Me.txtMyInt.TabIndex = 397
        Me.txtMyInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMyInt.Visible = False
        '
        'lblcmMy
        '
        Me.lblcmMy.BackColor = System.Drawing.Color.White
        Me.lblcmMy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMy.Location = New System.Drawing.Point(964, 34)
        Me.lblcmMy.Name = "lblcmMy"
        Me.lblcmMy.Size = New System.Drawing.Size(50, 20)
        Me.lblcmMy.TabIndex = 396
        Me.lblcmMy.Text = "Ton-m"
        Me.lblcmMy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMy.Visible = False
        '
        'txtMy
        '
        Me.txtMy.BackColor = System.Drawing.Color.White
        Me.txtMy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMy.Location = New System.Drawing.Point(898, 34)
        Me.txtMy.Name = "txtMy"
        Me.txtMy.ReadOnly = True
        Me.txtMy.Size = New System.Drawing.Size(64, 21)
        Me.txtMy.TabIndex = 395
        Me.txtMy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMy.Visible = False
        '
        'pbxMy
        '
        Me.pbxMy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxMy.Image = CType(resources.GetObject("pbxMy.Image"), System.Drawing.Image)
        Me.pbxMy.Location = New System.Drawing.Point(817, 39)
        Me.pbxMy.Name = "pbxMy"
        Me.pbxMy.Size = New System.Drawing.Size(78, 30)
        Me.pbxMy.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxMy.TabIndex = 393
        Me.pbxMy.TabStop = False
        Me.pbxMy.Visible = False
        '
        'txtLr
        '
        Me.txtLr.BackColor = System.Drawing.Color.White
        Me.txtLr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLr.Location = New System.Drawing.Point(970, 157)
        Me.txtLr.Name = "txtLr"
        Me.txtLr.ReadOnly = True
        Me.txtLr.Size = New System.Drawing.Size(60, 21)
        Me.txtLr.TabIndex = 392
        Me.txtLr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLr.Visible = False
        '
        'lblcmLr
        '
        Me.lblcmLr.BackColor = System.Drawing.Color.White
        Me.lblcmLr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmLr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmLr.Location = New System.Drawing.Point(1032, 157)
        Me.lblcmLr.Name = "lblcmLr"
        Me.lblcmLr.Size = New System.Drawing.Size(30, 20)
        Me.lblcmLr.TabIndex = 391
        Me.lblcmLr.Text = "cm"
        Me.lblcmLr.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblcmLr.Visible = False
        '
        'pbxLr
        '
        Me.pbxLr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLr.Image = CType(resources.GetObject("pbxLr.Image"), System.Drawing.Image)
        Me.pbxLr.Location = New System.Drawing.Point(764, 142)
        Me.pbxLr.Name = "pbxLr"
        Me.pbxLr.Size = New System.Drawing.Size(205, 53)
        Me.pbxLr.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLr.TabIndex = 389
        Me.pbxLr.TabStop = False
        Me.pbxLr.Visible = False
        '
        'txtLu
        '
        Me.txtLu.BackColor = System.Drawing.Color.White
        Me.txtLu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLu.Location = New System.Drawing.Point(973, 221)
        Me.txtLu.Name = "txtLu"
        Me.txtLu.ReadOnly = True
        Me.txtLu.Size = New System.Drawing.Size(60, 21)
        Me.txtLu.TabIndex = 388
        Me.txtLu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLu.Visible = False
        '
        'lblcmLu
        '
        Me.lblcmLu.BackColor = System.Drawing.Color.White
        Me.lblcmLu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmLu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmLu.Location = New System.Drawing.Point(1035, 221)
        Me.lblcmLu.Name = "lblcmLu"
        Me.lblcmLu.Size = New System.Drawing.Size(30, 20)
        Me.lblcmLu.TabIndex = 387
        Me.lblcmLu.Text = "cm"
        Me.lblcmLu.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblcmLu.Visible = False
        '
        'pbxLu
        '
        Me.pbxLu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLu.Image = CType(resources.GetObject("pbxLu.Image"), System.Drawing.Image)
        Me.pbxLu.Location = New System.Drawing.Point(764, 206)
        Me.pbxLu.Name = "pbxLu"
        Me.pbxLu.Size = New System.Drawing.Size(206, 53)
        Me.pbxLu.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLu.TabIndex = 385
        Me.pbxLu.TabStop = False
        Me.pbxLu.Visible = False
        '
        'txtXu
        '
        Me.txtXu.BackColor = System.Drawing.Color.White
        Me.txtXu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtXu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtXu.Location = New System.Drawing.Point(682, 221)
        Me.txtXu.Name = "txtXu"
        Me.txtXu.ReadOnly = True
        Me.txtXu.Size = New System.Drawing.Size(40, 21)
        Me.txtXu.TabIndex = 384
        Me.txtXu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtXu.Visible = False
        '
        'pbxXu
        '
        Me.pbxXu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxXu.Image = CType(resources.GetObject("pbxXu.Image"), System.Drawing.Image)
        Me.pbxXu.Location = New System.Drawing.Point(462, 207)
        Me.pbxXu.Name = "pbxXu"
        Me.pbxXu.Size = New System.Drawing.Size(218, 56)
        Me.pbxXu.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxXu.TabIndex = 382
        Me.pbxXu.TabStop = False
        Me.pbxXu.Visible = False
        '
        'txtXr
        '
        Me.txtXr.BackColor = System.Drawing.Color.White
        Me.txtXr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtXr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtXr.Location = New System.Drawing.Point(653, 154)
        Me.txtXr.Name = "txtXr"
        Me.txtXr.ReadOnly = True
        Me.txtXr.Size = New System.Drawing.Size(40, 21)
        Me.txtXr.TabIndex = 381
        Me.txtXr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtXr.Visible = False
        '
        'pbxXr
        '
        Me.pbxXr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxXr.Image = CType(resources.GetObject("pbxXr.Image"), System.Drawing.Image)
        Me.pbxXr.Location = New System.Drawing.Point(521, 139)
        Me.pbxXr.Name = "pbxXr"
        Me.pbxXr.Size = New System.Drawing.Size(130, 56)
        Me.pbxXr.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxXr.TabIndex = 380
        Me.pbxXr.TabStop = False
        Me.pbxXr.Visible = False
        '
        'lblMrFluencia
        '
        Me.lblMrFluencia.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblMrFluencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMrFluencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMrFluencia.ForeColor = System.Drawing.Color.White
        Me.lblMrFluencia.Location = New System.Drawing.Point(187, 569)
        Me.lblMrFluencia.Name = "lblMrFluencia"
        Me.lblMrFluencia.Size = New System.Drawing.Size(222, 24)
        Me.lblMrFluencia.TabIndex = 379
        Me.lblMrFluencia.Text = "Mr Fluencia"
        Me.lblMrFluencia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMrFluencia.Visible = False
        '
        'lblcmFluenciaInt
        '
        Me.lblcmFluenciaInt.BackColor = System.Drawing.Color.White
        Me.lblcmFluenciaInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFluenciaInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmFluenciaInt.Location = New System.Drawing.Point(359, 623)
        Me.lblcmFluenciaInt.Name = "lblcmFluenciaInt"
        Me.lblcmFluenciaInt.Size = New System.Drawing.Size(50, 20)
        Me.lblcmFluenciaInt.TabIndex = 378
        Me.lblcmFluenciaInt.Text = "kN-m"
        Me.lblcmFluenciaInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmFluenciaInt.Visible = False
        '
        'txtFluenciaInt
        '
        Me.txtFluenciaInt.BackColor = System.Drawing.Color.White
        Me.txtFluenciaInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFluenciaInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFluenciaInt.Location = New System.Drawing.Point(294, 623)
        Me.txtFluenciaInt.Name = "txtFluenciaInt"
        Me.txtFluenciaInt.ReadOnly = True
        Me.txtFluenciaInt.Size = New System.Drawing.Size(64, 21)
        Me.txtFluenciaInt.TabIndex = 377
        Me.txtFluenciaInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFluenciaInt.Visible = False
        '
        'lblcmFluencia
        '
        Me.lblcmFluencia.BackColor = System.Drawing.Color.White
        Me.lblcmFluencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFluencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmFluencia.Location = New System.Drawing.Point(359, 601)
        Me.lblcmFluencia.Name = "lblcmFluencia"
        Me.lblcmFluencia.Size = New System.Drawing.Size(50, 20)
        Me.lblcmFluencia.TabIndex = 376
        Me.lblcmFluencia.Text = "Ton-m"
        Me.lblcmFluencia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmFluencia.Visible = False
        '
        'txtFluencia
        '
        Me.txtFluencia.BackColor = System.Drawing.Color.White
        Me.txtFluencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFluencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFluencia.Location = New System.Drawing.Point(294, 601)
        Me.txtFluencia.Name = "txtFluencia"
        Me.txtFluencia.ReadOnly = True
        Me.txtFluencia.Size = New System.Drawing.Size(64, 21)
        Me.txtFluencia.TabIndex = 375
        Me.txtFluencia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFluencia.Visible = False
        '
        'pbxFluencia
        '
        Me.pbxFluencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxFluencia.Image = CType(resources.GetObject("pbxFluencia.Image"), System.Drawing.Image)
        Me.pbxFluencia.Location = New System.Drawing.Point(188, 608)
        Me.pbxFluencia.Name = "pbxFluencia"
        Me.pbxFluencia.Size = New System.Drawing.Size(103, 28)
        Me.pbxFluencia.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxFluencia.TabIndex = 374
        Me.pbxFluencia.TabStop = False
        Me.pbxFluencia.Visible = False
        '
        'lblcmMpInt
        '
        Me.lblcmMpInt.BackColor = System.Drawing.Color.White
        Me.lblcmMpInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMpInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMpInt.Location = New System.Drawing.Point(750, 56)
        Me.lblcmMpInt.Name = "lblcmMpInt"
        Me.lblcmMpInt.Size = New System.Drawing.Size(50, 20)
        Me.lblcmMpInt.TabIndex = 373
        Me.lblcmMpInt.Text = "kN-m"
        Me.lblcmMpInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMpInt.Visible = False
        '
        'txtMpInt
        '
        Me.txtMpInt.BackColor = System.Drawing.Color.White
        Me.txtMpInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMpInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMpInt.Location = New System.Drawing.Point(684, 56)
        Me.txtMpInt.Name = "txtMpInt"
        Me.txtMpInt.ReadOnly = True
        Me.txtMpInt.Size = New System.Drawing.Size(64, 21)
        Me.txtMpInt.TabIndex = 372
        Me.txtMpInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMpInt.Visible = False
        '
        'lblcmMp
        '
        Me.lblcmMp.BackColor = System.Drawing.Color.White
        Me.lblcmMp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMp.Location = New System.Drawing.Point(750, 34)
        Me.lblcmMp.Name = "lblcmMp"
        Me.lblcmMp.Size = New System.Drawing.Size(50, 20)
        Me.lblcmMp.TabIndex = 371
        Me.lblcmMp.Text = "Ton-m"
        Me.lblcmMp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMp.Visible = False
        '
        'txtMp
        '
        Me.txtMp.BackColor = System.Drawing.Color.White
        Me.txtMp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMp.Location = New System.Drawing.Point(684, 34)
        Me.txtMp.Name = "txtMp"
        Me.txtMp.ReadOnly = True
        Me.txtMp.Size = New System.Drawing.Size(64, 21)
        Me.txtMp.TabIndex = 370
        Me.txtMp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMp.Visible = False
        '
        'lblLpLr
        '
        Me.lblLpLr.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLpLr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLpLr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLpLr.ForeColor = System.Drawing.Color.White
        Me.lblLpLr.Location = New System.Drawing.Point(559, 84)
        Me.lblLpLr.Name = "lblLpLr"
        Me.lblLpLr.Size = New System.Drawing.Size(504, 22)
        Me.lblLpLr.TabIndex = 369
        Me.lblLpLr.Text = "Cálculo de la máxima longitud libre Lu para evitar el pandeo lateral"
        Me.lblLpLr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLpLr.Visible = False
        '
        'pbxMp
        '
        Me.pbxMp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxMp.Image = CType(resources.GetObject("pbxMp.Image"), System.Drawing.Image)
        Me.pbxMp.Location = New System.Drawing.Point(597, 40)
        Me.pbxMp.Name = "pbxMp"
        Me.pbxMp.Size = New System.Drawing.Size(84, 30)
        Me.pbxMp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxMp.TabIndex = 368
        Me.pbxMp.TabStop = False
        Me.pbxMp.Visible = False
        '
        'lblFluencia
        '
        Me.lblFluencia.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblFluencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFluencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFluencia.ForeColor = System.Drawing.Color.White
        Me.lblFluencia.Location = New System.Drawing.Point(598, 6)
        Me.lblFluencia.Name = "lblFluencia"
        Me.lblFluencia.Size = New System.Drawing.Size(416, 22)
        Me.lblFluencia.TabIndex = 458
        Me.lblFluencia.Text = "La sección es Tipo 1 se calculan Mp y My"
        Me.lblFluencia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFluencia.Visible = False
        '
        'pbxSeccion
        '
        Me.pbxSeccion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxSeccion.Image = CType(resources.GetObject("pbxSeccion.Image"), System.Drawing.Image)
        Me.pbxSeccion.Location = New System.Drawing.Point(8, 485)
        Me.pbxSeccion.Name = "pbxSeccion"
        Me.pbxSeccion.Size = New System.Drawing.Size(158, 158)
        Me.pbxSeccion.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxSeccion.TabIndex = 460
        Me.pbxSeccion.TabStop = False
        '
        'grbSeccion
        '
        Me.grbSeccion.BackColor = System.Drawing.Color.Black
        Me.grbSeccion.Controls.Add(Me.lblht)
        Me.grbSeccion.Controls.Add(Me.lblht1)
        Me.grbSeccion.Controls.Add(Me.lblS2)
        Me.grbSeccion.Controls.Add(Me.lblb2t)
        Me.grbSeccion.Controls.Add(Me.lblb2t1)
        Me.grbSeccion.Controls.Add(Me.lblta2)
        Me.grbSeccion.Controls.Add(Me.lblSx)
        Me.grbSeccion.Controls.Add(Me.lblb2)
        Me.grbSeccion.Controls.Add(Me.lblS1)
        Me.grbSeccion.Controls.Add(Me.lblta)
        Me.grbSeccion.Controls.Add(Me.lvlZ2)
        Me.grbSeccion.Controls.Add(Me.lblta1)
        Me.grbSeccion.Controls.Add(Me.lblZx)
        Me.grbSeccion.Controls.Add(Me.lblZ1)
        Me.grbSeccion.Controls.Add(Me.lblb)
        Me.grbSeccion.Controls.Add(Me.lblb1)
        Me.grbSeccion.Controls.Add(Me.lbltp2)
        Me.grbSeccion.Controls.Add(Me.lblry2)
        Me.grbSeccion.Controls.Add(Me.lbltp)
        Me.grbSeccion.Controls.Add(Me.lblry)
        Me.grbSeccion.Controls.Add(Me.lbltp1)
        Me.grbSeccion.Controls.Add(Me.lblry1)
        Me.grbSeccion.Controls.Add(Me.lbld2)
        Me.grbSeccion.Controls.Add(Me.lbld)
        Me.grbSeccion.Controls.Add(Me.lbld1)
        Me.grbSeccion.Controls.Add(Me.lblJ2)
        Me.grbSeccion.Controls.Add(Me.lblJ)
        Me.grbSeccion.Controls.Add(Me.lblJ1)
        Me.grbSeccion.Controls.Add(Me.lblCa2)
        Me.grbSeccion.Controls.Add(Me.lblCa)
        Me.grbSeccion.Controls.Add(Me.lblCa1)
        Me.grbSeccion.Controls.Add(Me.lblIy2)
        Me.grbSeccion.Controls.Add(Me.lblIy)
        Me.grbSeccion.Controls.Add(Me.lblIy1)
        Me.grbSeccion.Controls.Add(Me.lblNombre)
        Me.grbSeccion.ForeColor = System.Drawing.Color.White
        Me.grbSeccion.Location = New System.Drawing.Point(8, 168)
        Me.grbSeccion.Margin = New System.Windows.Forms.Padding(4)
        Me.grbSeccion.Name = "grbSeccion"
        Me.grbSeccion.Padding = New System.Windows.Forms.Padding(4)
        Me.grbSeccion.Size = New System.Drawing.Size(180, 310)
        Me.grbSeccion.TabIndex = 459
        Me.grbSeccion.TabStop = False
        Me.grbSeccion.Text = "Datos Sección"
        '
        'lblht
        '
        Me.lblht.BackColor = System.Drawing.Color.White
        Me.lblht.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblht.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblht.ForeColor = System.Drawing.Color.Black
        Me.lblht.Location = New System.Drawing.Point(47, 279)
        Me.lblht.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblht.Name = "lblht"
        Me.lblht.Size = New System.Drawing.Size(124, 22)
        Me.lblht.TabIndex = 93
        Me.lblht.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblht1
        '
        Me.lblht1.BackColor = System.Drawing.Color.White
        Me.lblht1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblht1.ForeColor = System.Drawing.Color.Black
        Me.lblht1.Image = CType(resources.GetObject("lblht1.Image"), System.Drawing.Image)
        Me.lblht1.Location = New System.Drawing.Point(8, 279)
        Me.lblht1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblht1.Name = "lblht1"
        Me.lblht1.Size = New System.Drawing.Size(40, 22)
        Me.lblht1.TabIndex = 92
        Me.lblht1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblS2
        '
        Me.lblS2.BackColor = System.Drawing.Color.White
        Me.lblS2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS2.ForeColor = System.Drawing.Color.Black
        Me.lblS2.Location = New System.Drawing.Point(136, 158)
        Me.lblS2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblS2.Name = "lblS2"
        Me.lblS2.Size = New System.Drawing.Size(35, 21)
        Me.lblS2.TabIndex = 84
        Me.lblS2.Text = "cm3"
        Me.lblS2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblb2t
        '
        Me.lblb2t.BackColor = System.Drawing.Color.White
        Me.lblb2t.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblb2t.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblb2t.ForeColor = System.Drawing.Color.Black
        Me.lblb2t.Location = New System.Drawing.Point(47, 258)
        Me.lblb2t.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblb2t.Name = "lblb2t"
        Me.lblb2t.Size = New System.Drawing.Size(124, 22)
        Me.lblb2t.TabIndex = 90
        Me.lblb2t.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblb2t1
        '
        Me.lblb2t1.BackColor = System.Drawing.Color.White
        Me.lblb2t1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblb2t1.ForeColor = System.Drawing.Color.Black
        Me.lblb2t1.Image = CType(resources.GetObject("lblb2t1.Image"), System.Drawing.Image)
        Me.lblb2t1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblb2t1.Location = New System.Drawing.Point(8, 258)
        Me.lblb2t1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblb2t1.Name = "lblb2t1"
        Me.lblb2t1.Size = New System.Drawing.Size(40, 22)
        Me.lblb2t1.TabIndex = 89
        Me.lblb2t1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblta2
        '
        Me.lblta2.BackColor = System.Drawing.Color.White
        Me.lblta2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblta2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblta2.ForeColor = System.Drawing.Color.Black
        Me.lblta2.Location = New System.Drawing.Point(136, 118)
        Me.lblta2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblta2.Name = "lblta2"
        Me.lblta2.Size = New System.Drawing.Size(35, 21)
        Me.lblta2.TabIndex = 84
        Me.lblta2.Text = "cm"
        Me.lblta2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSx
        '
        Me.lblSx.BackColor = System.Drawing.Color.White
        Me.lblSx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSx.ForeColor = System.Drawing.Color.Black
        Me.lblSx.Location = New System.Drawing.Point(47, 158)
        Me.lblSx.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSx.Name = "lblSx"
        Me.lblSx.Size = New System.Drawing.Size(90, 21)
        Me.lblSx.TabIndex = 83
        Me.lblSx.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblb2
        '
        Me.lblb2.BackColor = System.Drawing.Color.White
        Me.lblb2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblb2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblb2.ForeColor = System.Drawing.Color.Black
        Me.lblb2.Location = New System.Drawing.Point(136, 58)
        Me.lblb2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblb2.Name = "lblb2"
        Me.lblb2.Size = New System.Drawing.Size(35, 21)
        Me.lblb2.TabIndex = 87
        Me.lblb2.Text = "cm"
        Me.lblb2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblS1
        '
        Me.lblS1.BackColor = System.Drawing.Color.White
        Me.lblS1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS1.ForeColor = System.Drawing.Color.Black
        Me.lblS1.Location = New System.Drawing.Point(8, 158)
        Me.lblS1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblS1.Name = "lblS1"
        Me.lblS1.Size = New System.Drawing.Size(40, 21)
        Me.lblS1.TabIndex = 82
        Me.lblS1.Text = "Sx"
        Me.lblS1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblta
        '
        Me.lblta.BackColor = System.Drawing.Color.White
        Me.lblta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblta.ForeColor = System.Drawing.Color.Black
        Me.lblta.Location = New System.Drawing.Point(47, 118)
        Me.lblta.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblta.Name = "lblta"
        Me.lblta.Size = New System.Drawing.Size(90, 21)
        Me.lblta.TabIndex = 83
        Me.lblta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lvlZ2
        '
        Me.lvlZ2.BackColor = System.Drawing.Color.White
        Me.lvlZ2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvlZ2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvlZ2.ForeColor = System.Drawing.Color.Black
        Me.lvlZ2.Location = New System.Drawing.Point(136, 138)
        Me.lvlZ2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lvlZ2.Name = "lvlZ2"
        Me.lvlZ2.Size = New System.Drawing.Size(35, 21)
        Me.lvlZ2.TabIndex = 81
        Me.lvlZ2.Text = "cm3"
        Me.lvlZ2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblta1
        '
        Me.lblta1.BackColor = System.Drawing.Color.White
        Me.lblta1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblta1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblta1.ForeColor = System.Drawing.Color.Black
        Me.lblta1.Location = New System.Drawing.Point(8, 118)
        Me.lblta1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblta1.Name = "lblta1"
        Me.lblta1.Size = New System.Drawing.Size(40, 21)
        Me.lblta1.TabIndex = 82
        Me.lblta1.Text = "ta"
        Me.lblta1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZx
        '
        Me.lblZx.BackColor = System.Drawing.Color.White
        Me.lblZx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblZx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZx.ForeColor = System.Drawing.Color.Black
        Me.lblZx.Location = New System.Drawing.Point(47, 138)
        Me.lblZx.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblZx.Name = "lblZx"
        Me.lblZx.Size = New System.Drawing.Size(90, 21)
        Me.lblZx.TabIndex = 80
        Me.lblZx.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZ1
        '
        Me.lblZ1.BackColor = System.Drawing.Color.White
        Me.lblZ1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblZ1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZ1.ForeColor = System.Drawing.Color.Black
        Me.lblZ1.Location = New System.Drawing.Point(8, 138)
        Me.lblZ1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblZ1.Name = "lblZ1"
        Me.lblZ1.Size = New System.Drawing.Size(40, 21)
        Me.lblZ1.TabIndex = 79
        Me.lblZ1.Text = "Zx"
        Me.lblZ1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblb
        '
        Me.lblb.BackColor = System.Drawing.Color.White
        Me.lblb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblb.ForeColor = System.Drawing.Color.Black
        Me.lblb.Location = New System.Drawing.Point(47, 58)
        Me.lblb.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblb.Name = "lblb"
        Me.lblb.Size = New System.Drawing.Size(90, 21)
        Me.lblb.TabIndex = 86
        Me.lblb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblb1
        '
        Me.lblb1.BackColor = System.Drawing.Color.White
        Me.lblb1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblb1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblb1.ForeColor = System.Drawing.Color.Black
        Me.lblb1.Location = New System.Drawing.Point(8, 58)
        Me.lblb1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblb1.Name = "lblb1"
        Me.lblb1.Size = New System.Drawing.Size(40, 21)
        Me.lblb1.TabIndex = 85
        Me.lblb1.Text = "bp"
        Me.lblb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbltp2
        '
        Me.lbltp2.BackColor = System.Drawing.Color.White
        Me.lbltp2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltp2.ForeColor = System.Drawing.Color.Black
        Me.lbltp2.Location = New System.Drawing.Point(136, 78)
        Me.lbltp2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltp2.Name = "lbltp2"
        Me.lbltp2.Size = New System.Drawing.Size(35, 21)
        Me.lbltp2.TabIndex = 84
        Me.lbltp2.Text = "cm"
        Me.lbltp2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblry2
        '
        Me.lblry2.BackColor = System.Drawing.Color.White
        Me.lblry2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblry2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblry2.ForeColor = System.Drawing.Color.Black
        Me.lblry2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblry2.Location = New System.Drawing.Point(136, 198)
        Me.lblry2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblry2.Name = "lblry2"
        Me.lblry2.Size = New System.Drawing.Size(35, 21)
        Me.lblry2.TabIndex = 49
        Me.lblry2.Text = "cm"
        Me.lblry2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbltp
        '
        Me.lbltp.BackColor = System.Drawing.Color.White
        Me.lbltp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltp.ForeColor = System.Drawing.Color.Black
        Me.lbltp.Location = New System.Drawing.Point(47, 78)
        Me.lbltp.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltp.Name = "lbltp"
        Me.lbltp.Size = New System.Drawing.Size(90, 21)
        Me.lbltp.TabIndex = 83
        Me.lbltp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblry
        '
        Me.lblry.BackColor = System.Drawing.Color.White
        Me.lblry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblry.ForeColor = System.Drawing.Color.Black
        Me.lblry.Location = New System.Drawing.Point(47, 198)
        Me.lblry.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblry.Name = "lblry"
        Me.lblry.Size = New System.Drawing.Size(90, 21)
        Me.lblry.TabIndex = 48
        Me.lblry.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltp1
        '
        Me.lbltp1.BackColor = System.Drawing.Color.White
        Me.lbltp1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltp1.ForeColor = System.Drawing.Color.Black
        Me.lbltp1.Location = New System.Drawing.Point(8, 78)
        Me.lbltp1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltp1.Name = "lbltp1"
        Me.lbltp1.Size = New System.Drawing.Size(40, 21)
        Me.lbltp1.TabIndex = 82
        Me.lbltp1.Text = "tp"
        Me.lbltp1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblry1
        '
        Me.lblry1.BackColor = System.Drawing.Color.White
        Me.lblry1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblry1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblry1.ForeColor = System.Drawing.Color.Black
        Me.lblry1.Location = New System.Drawing.Point(8, 198)
        Me.lblry1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblry1.Name = "lblry1"
        Me.lblry1.Size = New System.Drawing.Size(40, 21)
        Me.lblry1.TabIndex = 47
        Me.lblry1.Text = "ry"
        Me.lblry1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbld2
        '
        Me.lbld2.BackColor = System.Drawing.Color.White
        Me.lbld2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbld2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbld2.ForeColor = System.Drawing.Color.Black
        Me.lbld2.Location = New System.Drawing.Point(136, 98)
        Me.lbld2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbld2.Name = "lbld2"
        Me.lbld2.Size = New System.Drawing.Size(35, 21)
        Me.lbld2.TabIndex = 81
        Me.lbld2.Text = "cm"
        Me.lbld2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbld
        '
        Me.lbld.BackColor = System.Drawing.Color.White
        Me.lbld.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbld.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbld.ForeColor = System.Drawing.Color.Black
        Me.lbld.Location = New System.Drawing.Point(47, 98)
        Me.lbld.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbld.Name = "lbld"
        Me.lbld.Size = New System.Drawing.Size(90, 21)
        Me.lbld.TabIndex = 80
        Me.lbld.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbld1
        '
        Me.lbld1.BackColor = System.Drawing.Color.White
        Me.lbld1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbld1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbld1.ForeColor = System.Drawing.Color.Black
        Me.lbld1.Location = New System.Drawing.Point(8, 98)
        Me.lbld1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbld1.Name = "lbld1"
        Me.lbld1.Size = New System.Drawing.Size(40, 21)
        Me.lbld1.TabIndex = 79
        Me.lbld1.Text = "d"
        Me.lbld1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJ2
        '
        Me.lblJ2.BackColor = System.Drawing.Color.White
        Me.lblJ2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblJ2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJ2.ForeColor = System.Drawing.Color.Black
        Me.lblJ2.Location = New System.Drawing.Point(136, 238)
        Me.lblJ2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblJ2.Name = "lblJ2"
        Me.lblJ2.Size = New System.Drawing.Size(35, 21)
        Me.lblJ2.TabIndex = 43
        Me.lblJ2.Text = "cm4"
        Me.lblJ2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJ
        '
        Me.lblJ.BackColor = System.Drawing.Color.White
        Me.lblJ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblJ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJ.ForeColor = System.Drawing.Color.Black
        Me.lblJ.Location = New System.Drawing.Point(47, 238)
        Me.lblJ.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblJ.Name = "lblJ"
        Me.lblJ.Size = New System.Drawing.Size(90, 21)
        Me.lblJ.TabIndex = 42
        Me.lblJ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblJ1
        '
        Me.lblJ1.BackColor = System.Drawing.Color.White
        Me.lblJ1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblJ1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJ1.ForeColor = System.Drawing.Color.Black
        Me.lblJ1.Location = New System.Drawing.Point(8, 238)
        Me.lblJ1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblJ1.Name = "lblJ1"
        Me.lblJ1.Size = New System.Drawing.Size(40, 21)
        Me.lblJ1.TabIndex = 41
        Me.lblJ1.Text = "J"
        Me.lblJ1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCa2
        '
        Me.lblCa2.BackColor = System.Drawing.Color.White
        Me.lblCa2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCa2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCa2.ForeColor = System.Drawing.Color.Black
        Me.lblCa2.Location = New System.Drawing.Point(136, 218)
        Me.lblCa2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCa2.Name = "lblCa2"
        Me.lblCa2.Size = New System.Drawing.Size(35, 21)
        Me.lblCa2.TabIndex = 40
        Me.lblCa2.Text = "cm6"
        Me.lblCa2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCa
        '
        Me.lblCa.BackColor = System.Drawing.Color.White
        Me.lblCa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCa.ForeColor = System.Drawing.Color.Black
        Me.lblCa.Location = New System.Drawing.Point(47, 218)
        Me.lblCa.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCa.Name = "lblCa"
        Me.lblCa.Size = New System.Drawing.Size(90, 21)
        Me.lblCa.TabIndex = 39
        Me.lblCa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCa1
        '
        Me.lblCa1.BackColor = System.Drawing.Color.White
        Me.lblCa1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCa1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCa1.ForeColor = System.Drawing.Color.Black
        Me.lblCa1.Location = New System.Drawing.Point(8, 218)
        Me.lblCa1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCa1.Name = "lblCa1"
        Me.lblCa1.Size = New System.Drawing.Size(40, 21)
        Me.lblCa1.TabIndex = 38
        Me.lblCa1.Text = "Ca"
        Me.lblCa1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIy2
        '
        Me.lblIy2.BackColor = System.Drawing.Color.White
        Me.lblIy2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIy2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIy2.ForeColor = System.Drawing.Color.Black
        Me.lblIy2.Location = New System.Drawing.Point(136, 178)
        Me.lblIy2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblIy2.Name = "lblIy2"
        Me.lblIy2.Size = New System.Drawing.Size(35, 21)
        Me.lblIy2.TabIndex = 31
        Me.lblIy2.Text = "cm4"
        Me.lblIy2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIy
        '
        Me.lblIy.BackColor = System.Drawing.Color.White
        Me.lblIy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIy.ForeColor = System.Drawing.Color.Black
        Me.lblIy.Location = New System.Drawing.Point(47, 178)
        Me.lblIy.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblIy.Name = "lblIy"
        Me.lblIy.Size = New System.Drawing.Size(90, 21)
        Me.lblIy.TabIndex = 30
        Me.lblIy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblIy1
        '
        Me.lblIy1.BackColor = System.Drawing.Color.White
        Me.lblIy1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIy1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIy1.ForeColor = System.Drawing.Color.Black
        Me.lblIy1.Location = New System.Drawing.Point(8, 178)
        Me.lblIy1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblIy1.Name = "lblIy1"
        Me.lblIy1.Size = New System.Drawing.Size(40, 21)
        Me.lblIy1.TabIndex = 29
        Me.lblIy1.Text = "Iy"
        Me.lblIy1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNombre
        '
        Me.lblNombre.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblNombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNombre.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNombre.ForeColor = System.Drawing.Color.Black
        Me.lblNombre.Location = New System.Drawing.Point(8, 18)
        Me.lblNombre.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Size = New System.Drawing.Size(163, 29)
        Me.lblNombre.TabIndex = 13
        Me.lblNombre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbxMnMy
        '
        Me.pbxMnMy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxMnMy.Image = CType(resources.GetObject("pbxMnMy.Image"), System.Drawing.Image)
        Me.pbxMnMy.Location = New System.Drawing.Point(1045, 61)
        Me.pbxMnMy.Name = "pbxMnMy"
        Me.pbxMnMy.Size = New System.Drawing.Size(10, 10)
        Me.pbxMnMy.TabIndex = 468
        Me.pbxMnMy.TabStop = False
        Me.pbxMnMy.Visible = False
        '
        'pbxMnMp
        '
        Me.pbxMnMp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxMnMp.Image = CType(resources.GetObject("pbxMnMp.Image"), System.Drawing.Image)
        Me.pbxMnMp.Location = New System.Drawing.Point(1045, 45)
        Me.pbxMnMp.Name = "pbxMnMp"
        Me.pbxMnMp.Size = New System.Drawing.Size(10, 10)
        Me.pbxMnMp.TabIndex = 467
        Me.pbxMnMp.TabStop = False
        Me.pbxMnMp.Visible = False
        '
        'pbxMeMayor
        '
        Me.pbxMeMayor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxMeMayor.Image = CType(resources.GetObject("pbxMeMayor.Image"), System.Drawing.Image)
        Me.pbxMeMayor.Location = New System.Drawing.Point(1029, 40)
        Me.pbxMeMayor.Name = "pbxMeMayor"
        Me.pbxMeMayor.Size = New System.Drawing.Size(10, 10)
        Me.pbxMeMayor.TabIndex = 466
        Me.pbxMeMayor.TabStop = False
        Me.pbxMeMayor.Visible = False
        '
        'pbxMeMenor
        '
        Me.pbxMeMenor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxMeMenor.Image = CType(resources.GetObject("pbxMeMenor.Image"), System.Drawing.Image)
        Me.pbxMeMenor.Location = New System.Drawing.Point(548, 396)
        Me.pbxMeMenor.Name = "pbxMeMenor"
        Me.pbxMeMenor.Size = New System.Drawing.Size(82, 46)
        Me.pbxMeMenor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxMeMenor.TabIndex = 465
        Me.pbxMeMenor.TabStop = False
        Me.pbxMeMenor.Visible = False
        '
        'pbxXr1
        '
        Me.pbxXr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxXr1.Image = CType(resources.GetObject("pbxXr1.Image"), System.Drawing.Image)
        Me.pbxXr1.Location = New System.Drawing.Point(1027, 6)
        Me.pbxXr1.Name = "pbxXr1"
        Me.pbxXr1.Size = New System.Drawing.Size(10, 10)
        Me.pbxXr1.TabIndex = 464
        Me.pbxXr1.TabStop = False
        Me.pbxXr1.Visible = False
        '
        'pbxXu1
        '
        Me.pbxXu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxXu1.Image = CType(resources.GetObject("pbxXu1.Image"), System.Drawing.Image)
        Me.pbxXu1.Location = New System.Drawing.Point(1043, 6)
        Me.pbxXu1.Name = "pbxXu1"
        Me.pbxXu1.Size = New System.Drawing.Size(10, 10)
        Me.pbxXu1.TabIndex = 463
        Me.pbxXu1.TabStop = False
        Me.pbxXu1.Visible = False
        '
        'pbxXu3
        '
        Me.pbxXu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxXu3.Image = CType(resources.GetObject("pbxXu3.Image"), System.Drawing.Image)
        Me.pbxXu3.Location = New System.Drawing.Point(1043, 21)
        Me.pbxXu3.Name = "pbxXu3"
        Me.pbxXu3.Size = New System.Drawing.Size(10, 10)
        Me.pbxXu3.TabIndex = 462
        Me.pbxXu3.TabStop = False
        Me.pbxXu3.Visible = False
        '
        'pbxXr3
        '
        Me.pbxXr3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxXr3.Image = CType(resources.GetObject("pbxXr3.Image"), System.Drawing.Image)
        Me.pbxXr3.Location = New System.Drawing.Point(1027, 21)
        Me.pbxXr3.Name = "pbxXr3"
        Me.pbxXr3.Size = New System.Drawing.Size(10, 10)
        Me.pbxXr3.TabIndex = 461
        Me.pbxXr3.TabStop = False
        Me.pbxXr3.Visible = False
        '
        'lblAlmasCompactas
        '
        Me.lblAlmasCompactas.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAlmasCompactas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAlmasCompactas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlmasCompactas.ForeColor = System.Drawing.Color.White
        Me.lblAlmasCompactas.Location = New System.Drawing.Point(5, 126)
        Me.lblAlmasCompactas.Name = "lblAlmasCompactas"
        Me.lblAlmasCompactas.Size = New System.Drawing.Size(50, 32)
        Me.lblAlmasCompactas.TabIndex = 480
        Me.lblAlmasCompactas.Text = "Tipo 3"
        Me.lblAlmasCompactas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPatinesNoCompactos
        '
        Me.lblPatinesNoCompactos.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPatinesNoCompactos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPatinesNoCompactos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPatinesNoCompactos.ForeColor = System.Drawing.Color.White
        Me.lblPatinesNoCompactos.Location = New System.Drawing.Point(5, 57)
        Me.lblPatinesNoCompactos.Name = "lblPatinesNoCompactos"
        Me.lblPatinesNoCompactos.Size = New System.Drawing.Size(50, 32)
        Me.lblPatinesNoCompactos.TabIndex = 479
        Me.lblPatinesNoCompactos.Text = "Tipo 1"
        Me.lblPatinesNoCompactos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPatinesCompctos
        '
        Me.lblPatinesCompctos.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPatinesCompctos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPatinesCompctos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPatinesCompctos.ForeColor = System.Drawing.Color.White
        Me.lblPatinesCompctos.Location = New System.Drawing.Point(5, 30)
        Me.lblPatinesCompctos.Name = "lblPatinesCompctos"
        Me.lblPatinesCompctos.Size = New System.Drawing.Size(223, 22)
        Me.lblPatinesCompctos.TabIndex = 478
        Me.lblPatinesCompctos.Text = "Patínes"
        Me.lblPatinesCompctos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLetreroAnchoEspesor
        '
        Me.lblLetreroAnchoEspesor.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLetreroAnchoEspesor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroAnchoEspesor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroAnchoEspesor.ForeColor = System.Drawing.Color.White
        Me.lblLetreroAnchoEspesor.Location = New System.Drawing.Point(5, 6)
        Me.lblLetreroAnchoEspesor.Name = "lblLetreroAnchoEspesor"
        Me.lblLetreroAnchoEspesor.Size = New System.Drawing.Size(448, 22)
        Me.lblLetreroAnchoEspesor.TabIndex = 477
        Me.lblLetreroAnchoEspesor.Text = "Relaciones máximas ancho / espesor"
        Me.lblLetreroAnchoEspesor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtLa2
        '
        Me.txtLa2.BackColor = System.Drawing.Color.White
        Me.txtLa2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLa2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLa2.Location = New System.Drawing.Point(413, 96)
        Me.txtLa2.Name = "txtLa2"
        Me.txtLa2.ReadOnly = True
        Me.txtLa2.Size = New System.Drawing.Size(40, 21)
        Me.txtLa2.TabIndex = 476
        Me.txtLa2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLa1
        '
        Me.txtLa1.BackColor = System.Drawing.Color.White
        Me.txtLa1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLa1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLa1.Location = New System.Drawing.Point(413, 64)
        Me.txtLa1.Name = "txtLa1"
        Me.txtLa1.ReadOnly = True
        Me.txtLa1.Size = New System.Drawing.Size(40, 21)
        Me.txtLa1.TabIndex = 475
        Me.txtLa1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLp3
        '
        Me.txtLp3.BackColor = System.Drawing.Color.White
        Me.txtLp3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLp3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLp3.Location = New System.Drawing.Point(187, 130)
        Me.txtLp3.Name = "txtLp3"
        Me.txtLp3.ReadOnly = True
        Me.txtLp3.Size = New System.Drawing.Size(40, 21)
        Me.txtLp3.TabIndex = 474
        Me.txtLp3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLp2
        '
        Me.txtLp2.BackColor = System.Drawing.Color.White
        Me.txtLp2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLp2.Location = New System.Drawing.Point(187, 96)
        Me.txtLp2.Name = "txtLp2"
        Me.txtLp2.ReadOnly = True
        Me.txtLp2.Size = New System.Drawing.Size(40, 21)
        Me.txtLp2.TabIndex = 473
        Me.txtLp2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pbxLa3
        '
        Me.pbxLa3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLa3.Image = CType(resources.GetObject("pbxLa3.Image"), System.Drawing.Image)
        Me.pbxLa3.Location = New System.Drawing.Point(284, 126)
        Me.pbxLa3.Name = "pbxLa3"
        Me.pbxLa3.Size = New System.Drawing.Size(126, 34)
        Me.pbxLa3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLa3.TabIndex = 487
        Me.pbxLa3.TabStop = False
        '
        'pbxLa2
        '
        Me.pbxLa2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLa2.Image = CType(resources.GetObject("pbxLa2.Image"), System.Drawing.Image)
        Me.pbxLa2.Location = New System.Drawing.Point(284, 90)
        Me.pbxLa2.Name = "pbxLa2"
        Me.pbxLa2.Size = New System.Drawing.Size(126, 34)
        Me.pbxLa2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLa2.TabIndex = 486
        Me.pbxLa2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(284, 55)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(126, 34)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 485
        Me.PictureBox1.TabStop = False
        '
        'pbxLp3
        '
        Me.pbxLp3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLp3.Image = CType(resources.GetObject("pbxLp3.Image"), System.Drawing.Image)
        Me.pbxLp3.Location = New System.Drawing.Point(59, 126)
        Me.pbxLp3.Name = "pbxLp3"
        Me.pbxLp3.Size = New System.Drawing.Size(126, 34)
        Me.pbxLp3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLp3.TabIndex = 484
        Me.pbxLp3.TabStop = False
        '
        'pbxLp2
        '
        Me.pbxLp2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLp2.Image = CType(resources.GetObject("pbxLp2.Image"), System.Drawing.Image)
        Me.pbxLp2.Location = New System.Drawing.Point(59, 90)
        Me.pbxLp2.Name = "pbxLp2"
        Me.pbxLp2.Size = New System.Drawing.Size(126, 34)
        Me.pbxLp2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLp2.TabIndex = 483
        Me.pbxLp2.TabStop = False
        '
        'pbxLp1
        '
        Me.pbxLp1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLp1.Image = CType(resources.GetObject("pbxLp1.Image"), System.Drawing.Image)
        Me.pbxLp1.Location = New System.Drawing.Point(59, 55)
        Me.pbxLp1.Name = "pbxLp1"
        Me.pbxLp1.Size = New System.Drawing.Size(126, 34)
        Me.pbxLp1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLp1.TabIndex = 482
        Me.pbxLp1.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(5, 91)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 32)
        Me.Label1.TabIndex = 488
        Me.Label1.Text = "Tipo 2"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(231, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 32)
        Me.Label2.TabIndex = 489
        Me.Label2.Text = "Tipo 1"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(231, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(222, 22)
        Me.Label3.TabIndex = 490
        Me.Label3.Text = "Alma"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(231, 90)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 32)
        Me.Label4.TabIndex = 491
        Me.Label4.Text = "Tipo 2"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtLp1
        '
        Me.txtLp1.BackColor = System.Drawing.Color.White
        Me.txtLp1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLp1.Location = New System.Drawing.Point(188, 64)
        Me.txtLp1.Name = "txtLp1"
        Me.txtLp1.ReadOnly = True
        Me.txtLp1.Size = New System.Drawing.Size(40, 20)
        Me.txtLp1.TabIndex = 492
        Me.txtLp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(231, 124)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 32)
        Me.Label5.TabIndex = 493
        Me.Label5.Text = "Tipo 3"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtLa3
        '
        Me.txtLa3.BackColor = System.Drawing.Color.White
        Me.txtLa3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLa3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLa3.Location = New System.Drawing.Point(413, 132)
        Me.txtLa3.Name = "txtLa3"
        Me.txtLa3.ReadOnly = True
        Me.txtLa3.Size = New System.Drawing.Size(40, 21)
        Me.txtLa3.TabIndex = 494
        Me.txtLa3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblLetreroCb
        '
        Me.lblLetreroCb.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLetreroCb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroCb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroCb.ForeColor = System.Drawing.Color.White
        Me.lblLetreroCb.Location = New System.Drawing.Point(231, 176)
        Me.lblLetreroCb.Name = "lblLetreroCb"
        Me.lblLetreroCb.Size = New System.Drawing.Size(157, 50)
        Me.lblLetreroCb.TabIndex = 495
        Me.lblLetreroCb.Text = "Factor de variación de momentos en la longitud libre sin arriostrar"
        Me.lblLetreroCb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroCb.Visible = False
        '
        'lblLetreroLb
        '
        Me.lblLetreroLb.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLetreroLb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroLb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroLb.ForeColor = System.Drawing.Color.White
        Me.lblLetreroLb.Location = New System.Drawing.Point(200, 275)
        Me.lblLetreroLb.Name = "lblLetreroLb"
        Me.lblLetreroLb.Size = New System.Drawing.Size(166, 22)
        Me.lblLetreroLb.TabIndex = 496
        Me.lblLetreroLb.Text = "Longitud libre sin arriostrar"
        Me.lblLetreroLb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroLb.Visible = False
        '
        'lblLmayorLr
        '
        Me.lblLmayorLr.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLmayorLr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLmayorLr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLmayorLr.ForeColor = System.Drawing.Color.White
        Me.lblLmayorLr.Location = New System.Drawing.Point(640, 366)
        Me.lblLmayorLr.Name = "lblLmayorLr"
        Me.lblLmayorLr.Size = New System.Drawing.Size(190, 22)
        Me.lblLmayorLr.TabIndex = 497
        Me.lblLmayorLr.Text = "L es mayor que Lr  Mn = Me"
        Me.lblLmayorLr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLmayorLr.Visible = False
        '
        'lblResistencia
        '
        Me.lblResistencia.BackColor = System.Drawing.Color.Red
        Me.lblResistencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblResistencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResistencia.ForeColor = System.Drawing.Color.White
        Me.lblResistencia.Location = New System.Drawing.Point(452, 563)
        Me.lblResistencia.Name = "lblResistencia"
        Me.lblResistencia.Size = New System.Drawing.Size(246, 40)
        Me.lblResistencia.TabIndex = 498
        Me.lblResistencia.Text = "La resistencia es la menor de Fluencia, Pandeo Lateral y Pandeo Local"
        Me.lblResistencia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblResistencia.Visible = False
        '
        'lblcmMrInt
        '
        Me.lblcmMrInt.BackColor = System.Drawing.Color.White
        Me.lblcmMrInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMrInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMrInt.Location = New System.Drawing.Point(648, 635)
        Me.lblcmMrInt.Name = "lblcmMrInt"
        Me.lblcmMrInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmMrInt.TabIndex = 500
        Me.lblcmMrInt.Text = "kN-m"
        Me.lblcmMrInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMrInt.Visible = False
        '
        'txtMrInt
        '
        Me.txtMrInt.BackColor = System.Drawing.Color.White
        Me.txtMrInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMrInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMrInt.Location = New System.Drawing.Point(582, 635)
        Me.txtMrInt.Name = "txtMrInt"
        Me.txtMrInt.ReadOnly = True
        Me.txtMrInt.Size = New System.Drawing.Size(64, 21)
        Me.txtMrInt.TabIndex = 499
        Me.txtMrInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMrInt.Visible = False
        '
        'lblLetreroMcy
        '
        Me.lblLetreroMcy.BackColor = System.Drawing.Color.Red
        Me.lblLetreroMcy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroMcy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroMcy.ForeColor = System.Drawing.Color.White
        Me.lblLetreroMcy.Location = New System.Drawing.Point(751, 573)
        Me.lblLetreroMcy.Name = "lblLetreroMcy"
        Me.lblLetreroMcy.Size = New System.Drawing.Size(238, 24)
        Me.lblLetreroMcy.TabIndex = 506
        Me.lblLetreroMcy.Text = "Momento resistente en Y"
        Me.lblLetreroMcy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroMcy.Visible = False
        '
        'lblcmMcyInt
        '
        Me.lblcmMcyInt.BackColor = System.Drawing.Color.White
        Me.lblcmMcyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMcyInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMcyInt.Location = New System.Drawing.Point(939, 629)
        Me.lblcmMcyInt.Name = "lblcmMcyInt"
        Me.lblcmMcyInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmMcyInt.TabIndex = 505
        Me.lblcmMcyInt.Text = "KN-m"
        Me.lblcmMcyInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMcyInt.Visible = False
        '
        'txtMcyInt
        '
        Me.txtMcyInt.BackColor = System.Drawing.Color.White
        Me.txtMcyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMcyInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMcyInt.Location = New System.Drawing.Point(873, 629)
        Me.txtMcyInt.Name = "txtMcyInt"
        Me.txtMcyInt.ReadOnly = True
        Me.txtMcyInt.Size = New System.Drawing.Size(64, 21)
        Me.txtMcyInt.TabIndex = 504
        Me.txtMcyInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMcyInt.Visible = False
        '
        'lblcmMcy
        '
        Me.lblcmMcy.BackColor = System.Drawing.Color.White
        Me.lblcmMcy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMcy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMcy.Location = New System.Drawing.Point(939, 607)
        Me.lblcmMcy.Name = "lblcmMcy"
        Me.lblcmMcy.Size = New System.Drawing.Size(50, 21)
        Me.lblcmMcy.TabIndex = 503
        Me.lblcmMcy.Text = "Ton-m"
        Me.lblcmMcy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMcy.Visible = False
        '
        'txtMcy
        '
        Me.txtMcy.BackColor = System.Drawing.Color.White
        Me.txtMcy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMcy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMcy.Location = New System.Drawing.Point(873, 607)
        Me.txtMcy.Name = "txtMcy"
        Me.txtMcy.ReadOnly = True
        Me.txtMcy.Size = New System.Drawing.Size(64, 21)
        Me.txtMcy.TabIndex = 502
        Me.txtMcy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMcy.Visible = False
        '
        'pbxMcy
        '
        Me.pbxMcy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxMcy.Image = CType(resources.GetObject("pbxMcy.Image"), System.Drawing.Image)
        Me.pbxMcy.Location = New System.Drawing.Point(751, 615)
        Me.pbxMcy.Name = "pbxMcy"
        Me.pbxMcy.Size = New System.Drawing.Size(106, 30)
        Me.pbxMcy.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxMcy.TabIndex = 501
        Me.pbxMcy.TabStop = False
        Me.pbxMcy.Visible = False
        '
        'pbxMcyZy
        '
        Me.pbxMcyZy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxMcyZy.Image = CType(resources.GetObject("pbxMcyZy.Image"), System.Drawing.Image)
        Me.pbxMcyZy.Location = New System.Drawing.Point(1043, 34)
        Me.pbxMcyZy.Name = "pbxMcyZy"
        Me.pbxMcyZy.Size = New System.Drawing.Size(10, 10)
        Me.pbxMcyZy.TabIndex = 507
        Me.pbxMcyZy.TabStop = False
        Me.pbxMcyZy.Visible = False
        '
        'pbxMcySy
        '
        Me.pbxMcySy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxMcySy.Image = CType(resources.GetObject("pbxMcySy.Image"), System.Drawing.Image)
        Me.pbxMcySy.Location = New System.Drawing.Point(1029, 59)
        Me.pbxMcySy.Name = "pbxMcySy"
        Me.pbxMcySy.Size = New System.Drawing.Size(10, 10)
        Me.pbxMcySy.TabIndex = 508
        Me.pbxMcySy.TabStop = False
        Me.pbxMcySy.Visible = False
        '
        'frmFlexionNTC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1084, 662)
        Me.Controls.Add(Me.pbxMcySy)
        Me.Controls.Add(Me.pbxMcyZy)
        Me.Controls.Add(Me.lblLetreroMcy)
        Me.Controls.Add(Me.lblcmMcyInt)
        Me.Controls.Add(Me.txtMcyInt)
        Me.Controls.Add(Me.lblcmMcy)
        Me.Controls.Add(Me.txtMcy)
        Me.Controls.Add(Me.pbxMcy)
        Me.Controls.Add(Me.lblcmMrInt)
        Me.Controls.Add(Me.txtMrInt)
        Me.Controls.Add(Me.lblResistencia)
        Me.Controls.Add(Me.lblLmayorLr)
        Me.Controls.Add(Me.lblLetreroLb)
        Me.Controls.Add(Me.lblLetreroCb)
        Me.Controls.Add(Me.txtLa3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtLp1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pbxLa3)
        Me.Controls.Add(Me.pbxLa2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.pbxLp3)
        Me.Controls.Add(Me.pbxLp2)
        Me.Controls.Add(Me.pbxLp1)
        Me.Controls.Add(Me.lblAlmasCompactas)
        Me.Controls.Add(Me.lblPatinesNoCompactos)
        Me.Controls.Add(Me.lblPatinesCompctos)
        Me.Controls.Add(Me.lblLetreroAnchoEspesor)
        Me.Controls.Add(Me.txtLa2)
        Me.Controls.Add(Me.txtLa1)
        Me.Controls.Add(Me.txtLp3)
        Me.Controls.Add(Me.txtLp2)
        Me.Controls.Add(Me.pbxMnMy)
        Me.Controls.Add(Me.pbxMnMp)
        Me.Controls.Add(Me.pbxMeMayor)
        Me.Controls.Add(Me.pbxMeMenor)
        Me.Controls.Add(Me.pbxXr1)
        Me.Controls.Add(Me.pbxXu1)
        Me.Controls.Add(Me.pbxXu3)
        Me.Controls.Add(Me.pbxXr3)
        Me.Controls.Add(Me.pbxSeccion)
        Me.Controls.Add(Me.grbSeccion)
        Me.Controls.Add(Me.lblFluencia)
        Me.Controls.Add(Me.lblLetreroMnMe)
        Me.Controls.Add(Me.pbxLmayorLr)
        Me.Controls.Add(Me.lblcmLb)
        Me.Controls.Add(Me.txtLb)
        Me.Controls.Add(Me.lblLb)
        Me.Controls.Add(Me.txtCb)
        Me.Controls.Add(Me.lblCb)
        Me.Controls.Add(Me.btnAdelante)
        Me.Controls.Add(Me.lblcmMr)
        Me.Controls.Add(Me.txtMr)
        Me.Controls.Add(Me.pbxMr)
        Me.Controls.Add(Me.lblMrLocal)
        Me.Controls.Add(Me.lblcmMrLocalInt)
        Me.Controls.Add(Me.txtMrLocalInt)
        Me.Controls.Add(Me.lblcmMrLocal)
        Me.Controls.Add(Me.txtMrLocal)
        Me.Controls.Add(Me.pbxMrLocal)
        Me.Controls.Add(Me.lblcmMLocInt)
        Me.Controls.Add(Me.txtMLocInt)
        Me.Controls.Add(Me.lblLocal)
        Me.Controls.Add(Me.lblcmMLoc)
        Me.Controls.Add(Me.txtMLoc)
        Me.Controls.Add(Me.pbxMLoc)
        Me.Controls.Add(Me.pbxLamdapLamdaf)
        Me.Controls.Add(Me.LblMrLateral)
        Me.Controls.Add(Me.pbxMrLateral)
        Me.Controls.Add(Me.lblcmMrLateralInt)
        Me.Controls.Add(Me.txtMrLateralInt)
        Me.Controls.Add(Me.lblcmMrLateral)
        Me.Controls.Add(Me.txtMrLateral)
        Me.Controls.Add(Me.lblcmMnMeInt)
        Me.Controls.Add(Me.txtMnMeInt)
        Me.Controls.Add(Me.lblcmMnMe)
        Me.Controls.Add(Me.txtMnMe)
        Me.Controls.Add(Me.pbxMnMe)
        Me.Controls.Add(Me.txtMnLateralInt)
        Me.Controls.Add(Me.lblcmMnLateralInt)
        Me.Controls.Add(Me.txtMnLateral)
        Me.Controls.Add(Me.lblcmMnLateral)
        Me.Controls.Add(Me.pbxMnLateral)
        Me.Controls.Add(Me.pbxMeMp)
        Me.Controls.Add(Me.txtMeInt)
        Me.Controls.Add(Me.lblcmMeInt)
        Me.Controls.Add(Me.txtMe)
        Me.Controls.Add(Me.lblcmMe)
        Me.Controls.Add(Me.pbxMe)
        Me.Controls.Add(Me.pbxLuLbLr)
        Me.Controls.Add(Me.lblLbLr)
        Me.Controls.Add(Me.lblLetreroZx)
        Me.Controls.Add(Me.lblcmMyInt)
        Me.Controls.Add(Me.txtMyInt)
        Me.Controls.Add(Me.lblcmMy)
        Me.Controls.Add(Me.txtMy)
        Me.Controls.Add(Me.pbxMy)
        Me.Controls.Add(Me.txtLr)
        Me.Controls.Add(Me.lblcmLr)
        Me.Controls.Add(Me.pbxLr)
        Me.Controls.Add(Me.txtLu)
        Me.Controls.Add(Me.lblcmLu)
        Me.Controls.Add(Me.pbxLu)
        Me.Controls.Add(Me.txtXu)
        Me.Controls.Add(Me.pbxXu)
        Me.Controls.Add(Me.txtXr)
        Me.Controls.Add(Me.pbxXr)
        Me.Controls.Add(Me.lblMrFluencia)
        Me.Controls.Add(Me.lblcmFluenciaInt)
        Me.Controls.Add(Me.txtFluenciaInt)
        Me.Controls.Add(Me.lblcmFluencia)
        Me.Controls.Add(Me.txtFluencia)
        Me.Controls.Add(Me.pbxFluencia)
        Me.Controls.Add(Me.lblcmMpInt)
        Me.Controls.Add(Me.txtMpInt)
        Me.Controls.Add(Me.lblcmMp)
        Me.Controls.Add(Me.txtMp)
        Me.Controls.Add(Me.lblLpLr)
        Me.Controls.Add(Me.pbxMp)
        Me.Name = "frmFlexionNTC"
        Me.Text = "frmFlexionNTC"
        CType(Me.pbxLmayorLr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMrLocal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMLoc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLamdapLamdaf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMrLateral, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMnMe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMnLateral, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMeMp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLuLbLr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxXu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxXr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxFluencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxSeccion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbSeccion.ResumeLayout(False)
        CType(Me.pbxMnMy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMnMp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMeMayor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMeMenor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxXr1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxXu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxXu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxXr3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLa3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLa2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLp3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLp2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLp1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMcy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMcyZy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMcySy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

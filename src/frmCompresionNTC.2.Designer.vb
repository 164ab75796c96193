Partial Class frmCompresionNTC
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCompresionNTC))
        Me.pbxRc = New System.Windows.Forms.PictureBox()
        Me.lblEsfuerzoMenorX = New System.Windows.Forms.Label()
        Me.pbxFex = New System.Windows.Forms.PictureBox()
        Me.lblResistenciaMaxima = New System.Windows.Forms.Label()
        Me.lblcmRcInt = New System.Windows.Forms.Label()
        Me.txtRcInt = New System.Windows.Forms.TextBox()
        Me.lblcmRc = New System.Windows.Forms.Label()
        Me.txtRc = New System.Windows.Forms.TextBox()
        Me.lblFnCompresion = New System.Windows.Forms.Label()
        Me.lblLetrero673MenorB = New System.Windows.Forms.Label()
        Me.lblcmPnInt = New System.Windows.Forms.Label()
        Me.txtPnInt = New System.Windows.Forms.TextBox()
        Me.lblcmPn = New System.Windows.Forms.Label()
        Me.txtPn = New System.Windows.Forms.TextBox()
        Me.txtLamdaaPatines = New System.Windows.Forms.TextBox()
        Me.pbx673 = New System.Windows.Forms.PictureBox()
        Me.pbxLamdaaAlma = New System.Windows.Forms.PictureBox()
        Me.pbxPn = New System.Windows.Forms.PictureBox()
        Me.pbxLamdaaPatines = New System.Windows.Forms.PictureBox()
        Me.btnAdelante = New System.Windows.Forms.Button()
        Me.lblLetreroLamdaP = New System.Windows.Forms.Label()
        Me.lblCalculaAe = New System.Windows.Forms.Label()
        Me.lblPandeoLocal = New System.Windows.Forms.Label()
        Me.lblXmin = New System.Windows.Forms.Label()
        Me.txtXMin = New System.Windows.Forms.TextBox()
        Me.lblcmFezInt = New System.Windows.Forms.Label()
        Me.txtFezInt = New System.Windows.Forms.TextBox()
        Me.lblcmFez = New System.Windows.Forms.Label()
        Me.txtFez = New System.Windows.Forms.TextBox()
        Me.pbxFez = New System.Windows.Forms.PictureBox()
        Me.lblLetreroPandeoFlexion = New System.Windows.Forms.Label()
        Me.lblcmFexInt = New System.Windows.Forms.Label()
        Me.txtFexInt = New System.Windows.Forms.TextBox()
        Me.lblcmFex = New System.Windows.Forms.Label()
        Me.txtFex = New System.Windows.Forms.TextBox()
        Me.lblKLx = New System.Windows.Forms.Label()
        Me.txtKlx = New System.Windows.Forms.TextBox()
        Me.txtKx = New System.Windows.Forms.TextBox()
        Me.lblKx = New System.Windows.Forms.Label()
        Me.txtLx = New System.Windows.Forms.TextBox()
        Me.lblcmLx = New System.Windows.Forms.Label()
        Me.lblLx = New System.Windows.Forms.Label()
        Me.lblcmh = New System.Windows.Forms.Label()
        Me.txth = New System.Windows.Forms.TextBox()
        Me.lblh = New System.Windows.Forms.Label()
        Me.lblPandeoAlma = New System.Windows.Forms.Label()
        Me.lblCalculaQs = New System.Windows.Forms.Label()
        Me.txthta = New System.Windows.Forms.TextBox()
        Me.pbxhta = New System.Windows.Forms.PictureBox()
        Me.pbxbtp = New System.Windows.Forms.PictureBox()
        Me.txtbtp = New System.Windows.Forms.TextBox()
        Me.lblRelacionesSeccion = New System.Windows.Forms.Label()
        Me.lblLetreroAnchoEspesor = New System.Windows.Forms.Label()
        Me.txtLra = New System.Windows.Forms.TextBox()
        Me.txtLpp = New System.Windows.Forms.TextBox()
        Me.pbxLra = New System.Windows.Forms.PictureBox()
        Me.pbxLpp = New System.Windows.Forms.PictureBox()
        Me.txtXx = New System.Windows.Forms.TextBox()
        Me.pbxXx = New System.Windows.Forms.PictureBox()
        Me.txtXy = New System.Windows.Forms.TextBox()
        Me.pbxXy = New System.Windows.Forms.PictureBox()
        Me.pbxFey = New System.Windows.Forms.PictureBox()
        Me.lblcmFeyInt = New System.Windows.Forms.Label()
        Me.txtFeyInt = New System.Windows.Forms.TextBox()
        Me.lblcmFey = New System.Windows.Forms.Label()
        Me.txtFey = New System.Windows.Forms.TextBox()
        Me.txtXz = New System.Windows.Forms.TextBox()
        Me.pbxXz = New System.Windows.Forms.PictureBox()
        Me.pbxRcAe = New System.Windows.Forms.PictureBox()
        Me.pbxRcAg = New System.Windows.Forms.PictureBox()
        Me.lblcmbp = New System.Windows.Forms.Label()
        Me.txtbp = New System.Windows.Forms.TextBox()
        Me.lblBp = New System.Windows.Forms.Label()
        Me.lblcmtp = New System.Windows.Forms.Label()
        Me.txttp = New System.Windows.Forms.TextBox()
        Me.lbltp = New System.Windows.Forms.Label()
        Me.lblcmta = New System.Windows.Forms.Label()
        Me.txtta = New System.Windows.Forms.TextBox()
        Me.lblta = New System.Windows.Forms.Label()
        Me.pbx673menor = New System.Windows.Forms.PictureBox()
        Me.pbx673mayor = New System.Windows.Forms.PictureBox()
        Me.txtropatin = New System.Windows.Forms.TextBox()
        Me.pbxropatin = New System.Windows.Forms.PictureBox()
        Me.txtroAlma = New System.Windows.Forms.TextBox()
        Me.pbxroAlma = New System.Windows.Forms.PictureBox()
        Me.pbxrob = New System.Windows.Forms.PictureBox()
        Me.pbxroa = New System.Windows.Forms.PictureBox()
        Me.lblcmroa = New System.Windows.Forms.Label()
        Me.txtroa = New System.Windows.Forms.TextBox()
        Me.pbxheh = New System.Windows.Forms.PictureBox()
        Me.lblcmheh = New System.Windows.Forms.Label()
        Me.txtheh = New System.Windows.Forms.TextBox()
        Me.pbxbeb = New System.Windows.Forms.PictureBox()
        Me.lblcmbeb = New System.Windows.Forms.Label()
        Me.txtbeb = New System.Windows.Forms.TextBox()
        Me.lblRevisionPandeoLocal = New System.Windows.Forms.Label()
        Me.pbxbeigual = New System.Windows.Forms.PictureBox()
        Me.lblLetreroRoPatin = New System.Windows.Forms.Label()
        Me.lblcmrob = New System.Windows.Forms.Label()
        Me.txtrob = New System.Windows.Forms.TextBox()
        Me.lblLetreroLamdaA = New System.Windows.Forms.Label()
        Me.lblLetrero673menorA = New System.Windows.Forms.Label()
        Me.pbx673A = New System.Windows.Forms.PictureBox()
        Me.lblLetreroRoAlma = New System.Windows.Forms.Label()
        Me.lblcmAe = New System.Windows.Forms.Label()
        Me.txtAe = New System.Windows.Forms.TextBox()
        Me.pbxAe = New System.Windows.Forms.PictureBox()
        Me.pbxAebh = New System.Windows.Forms.PictureBox()
        Me.pbxAemenosh = New System.Windows.Forms.PictureBox()
        Me.pbxAemenosb = New System.Windows.Forms.PictureBox()
        Me.lblLetreroRevisionPandeo = New System.Windows.Forms.Label()
        Me.txtNx = New System.Windows.Forms.TextBox()
        Me.lblNx = New System.Windows.Forms.Label()
        Me.txtNy = New System.Windows.Forms.TextBox()
        Me.lblNy = New System.Windows.Forms.Label()
        Me.txtNz = New System.Windows.Forms.TextBox()
        Me.lblNz = New System.Windows.Forms.Label()
        Me.lblLetreroFlexionTorsion = New System.Windows.Forms.Label()
        Me.lblcmrx = New System.Windows.Forms.Label()
        Me.txtrx = New System.Windows.Forms.TextBox()
        Me.lblrx = New System.Windows.Forms.Label()
        Me.txtLamdaaAlma = New System.Windows.Forms.TextBox()
        Me.lblcmAg = New System.Windows.Forms.Label()
        Me.txtAg = New System.Windows.Forms.TextBox()
        Me.lblAg = New System.Windows.Forms.Label()
        Me.lblLy = New System.Windows.Forms.Label()
        Me.lblcmLy = New System.Windows.Forms.Label()
        Me.txtLy = New System.Windows.Forms.TextBox()
        Me.lblKy = New System.Windows.Forms.Label()
        Me.txtKy = New System.Windows.Forms.TextBox()
        Me.txtKly = New System.Windows.Forms.TextBox()
        Me.lblKly = New System.Windows.Forms.Label()
        Me.lblLetreroInicial = New System.Windows.Forms.Label()
        Me.lblry = New System.Windows.Forms.Label()
        Me.txtry = New System.Windows.Forms.TextBox()
        Me.lblcmry = New System.Windows.Forms.Label()
        CType(Me.pbxRc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxFex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx673, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLamdaaAlma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxPn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLamdaaPatines, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxFez, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxhta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxbtp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLpp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxXx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxXy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxFey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxXz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxRcAe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxRcAg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx673menor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx673mayor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxropatin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxroAlma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxrob, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxroa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxheh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxbeb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxbeigual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx673A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxAe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxAebh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxAemenosh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxAemenosb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pbxRc
        '
        Me.pbxRc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxRc.Image = CType(resources.GetObject("pbxRc.Image"), System.Drawing.Image)
        Me.pbxRc.Location = New System.Drawing.Point(788, 617)
        Me.pbxRc.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxRc.Name = "pbxRc"
        Me.pbxRc.Size = New System.Drawing.Size(93, 30)
        Me.pbxRc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxRc.TabIndex = 571
        Me.pbxRc.TabStop = False
        Me.pbxRc.Visible = False
        '
        'lblEsfuerzoMenorX
        '
        Me.lblEsfuerzoMenorX.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblEsfuerzoMenorX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEsfuerzoMenorX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEsfuerzoMenorX.ForeColor = System.Drawing.Color.White
        Me.lblEsfuerzoMenorX.Location = New System.Drawing.Point(592, 230)
        Me.lblEsfuerzoMenorX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblEsfuerzoMenorX.Name = "lblEsfuerzoMenorX"
        Me.lblEsfuerzoMenorX.Size = New System.Drawing.Size(111, 36)
        Me.lblEsfuerzoMenorX.TabIndex = 570
        Me.lblEsfuerzoMenorX.Text = "Se toma el valor menor de X"
        Me.lblEsfuerzoMenorX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEsfuerzoMenorX.Visible = False
        '
        'pbxFex
        '
        Me.pbxFex.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxFex.Image = CType(resources.GetObject("pbxFex.Image"), System.Drawing.Image)
        Me.pbxFex.Location = New System.Drawing.Point(7, 114)
        Me.pbxFex.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxFex.Name = "pbxFex"
        Me.pbxFex.Size = New System.Drawing.Size(107, 87)
        Me.pbxFex.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxFex.TabIndex = 562
        Me.pbxFex.TabStop = False
        Me.pbxFex.Visible = False
        '
        'lblResistenciaMaxima
        '
        Me.lblResistenciaMaxima.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblResistenciaMaxima.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResistenciaMaxima.ForeColor = System.Drawing.Color.White
        Me.lblResistenciaMaxima.Location = New System.Drawing.Point(535, 610)
        Me.lblResistenciaMaxima.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblResistenciaMaxima.Name = "lblResistenciaMaxima"
        Me.lblResistenciaMaxima.Size = New System.Drawing.Size(246, 43)
        Me.lblResistenciaMaxima.TabIndex = 561
        Me.lblResistenciaMaxima.Text = "Resistencia máxima de la sección a Pandeo por Flexión y Pandeo Local"
        Me.lblResistenciaMaxima.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblResistenciaMaxima.Visible = False
        '
        'lblcmRcInt
        '
        Me.lblcmRcInt.BackColor = System.Drawing.Color.White
        Me.lblcmRcInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRcInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmRcInt.Location = New System.Drawing.Point(956, 632)
        Me.lblcmRcInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRcInt.Name = "lblcmRcInt"
        Me.lblcmRcInt.Size = New System.Drawing.Size(30, 21)
        Me.lblcmRcInt.TabIndex = 560
        Me.lblcmRcInt.Text = "kN"
        Me.lblcmRcInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRcInt.Visible = False
        '
        'txtRcInt
        '
        Me.txtRcInt.BackColor = System.Drawing.Color.White
        Me.txtRcInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRcInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRcInt.Location = New System.Drawing.Point(884, 632)
        Me.txtRcInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRcInt.Name = "txtRcInt"
        Me.txtRcInt.ReadOnly = True
        Me.txtRcInt.Size = New System.Drawing.Size(71, 21)
        Me.txtRcInt.TabIndex = 559
        Me.txtRcInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRcInt.Visible = False
        '
        'lblcmRc
        '
        Me.lblcmRc.BackColor = System.Drawing.Color.White
        Me.lblcmRc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmRc.Location = New System.Drawing.Point(956, 609)
        Me.lblcmRc.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRc.Name = "lblcmRc"
        Me.lblcmRc.Size = New System.Drawing.Size(30, 21)
        Me.lblcmRc.TabIndex = 558
        Me.lblcmRc.Text = "Ton"
        Me.lblcmRc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRc.Visible = False
        '
        'txtRc
        '
        Me.txtRc.BackColor = System.Drawing.Color.White
        Me.txtRc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRc.Location = New System.Drawing.Point(884, 609)
        Me.txtRc.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRc.Name = "txtRc"
        Me.txtRc.ReadOnly = True
        Me.txtRc.Size = New System.Drawing.Size(71, 21)
        Me.txtRc.TabIndex = 557
        Me.txtRc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRc.Visible = False
        '
        'lblFnCompresion
        '
        Me.lblFnCompresion.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblFnCompresion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFnCompresion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFnCompresion.ForeColor = System.Drawing.Color.White
        Me.lblFnCompresion.Location = New System.Drawing.Point(31, 319)
        Me.lblFnCompresion.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblFnCompresion.Name = "lblFnCompresion"
        Me.lblFnCompresion.Size = New System.Drawing.Size(149, 34)
        Me.lblFnCompresion.TabIndex = 556
        Me.lblFnCompresion.Text = "Resistencia nominal al Pandeo por Torsión"
        Me.lblFnCompresion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFnCompresion.Visible = False
        '
        'lblLetrero673MenorB
        '
        Me.lblLetrero673MenorB.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLetrero673MenorB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetrero673MenorB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetrero673MenorB.ForeColor = System.Drawing.Color.White
        Me.lblLetrero673MenorB.Location = New System.Drawing.Point(558, 494)
        Me.lblLetrero673MenorB.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetrero673MenorB.Name = "lblLetrero673MenorB"
        Me.lblLetrero673MenorB.Size = New System.Drawing.Size(273, 43)
        Me.lblLetrero673MenorB.TabIndex = 554
        Me.lblLetrero673MenorB.Text = "Como Lamda es mayor que 0.673 el ancho efectivo es igual al ancho del patín"
        Me.lblLetrero673MenorB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetrero673MenorB.Visible = False
        '
        'lblcmPnInt
        '
        Me.lblcmPnInt.BackColor = System.Drawing.Color.White
        Me.lblcmPnInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmPnInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmPnInt.Location = New System.Drawing.Point(331, 337)
        Me.lblcmPnInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmPnInt.Name = "lblcmPnInt"
        Me.lblcmPnInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmPnInt.TabIndex = 553
        Me.lblcmPnInt.Text = "MPa"
        Me.lblcmPnInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmPnInt.Visible = False
        '
        'txtPnInt
        '
        Me.txtPnInt.BackColor = System.Drawing.Color.White
        Me.txtPnInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPnInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPnInt.Location = New System.Drawing.Point(259, 337)
        Me.txtPnInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtPnInt.Name = "txtPnInt"
        Me.txtPnInt.ReadOnly = True
        Me.txtPnInt.Size = New System.Drawing.Size(71, 21)
        Me.txtPnInt.TabIndex = 552
        Me.txtPnInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPnInt.Visible = False
        '
        'lblcmPn
        '
        Me.lblcmPn.BackColor = System.Drawing.Color.White
        Me.lblcmPn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmPn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmPn.Location = New System.Drawing.Point(331, 315)
        Me.lblcmPn.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmPn.Name = "lblcmPn"
        Me.lblcmPn.Size = New System.Drawing.Size(50, 21)
        Me.lblcmPn.TabIndex = 551
        Me.lblcmPn.Text = "kg/cm2"
        Me.lblcmPn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmPn.Visible = False
        '
        'txtPn
        '
        Me.txtPn.BackColor = System.Drawing.Color.White
        Me.txtPn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPn.Location = New System.Drawing.Point(259, 315)
        Me.txtPn.Margin = New System.Windows.Forms.Padding(2)
        Me.txtPn.Name = "txtPn"
        Me.txtPn.ReadOnly = True
        Me.txtPn.Size = New System.Drawing.Size(71, 21)
        Me.txtPn.TabIndex = 550
        Me.txtPn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPn.Visible = False
        '
        'txtLamdaaPatines
        '
        Me.txtLamdaaPatines.BackColor = System.Drawing.Color.White
        Me.txtLamdaaPatines.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLamdaaPatines.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLamdaaPatines.Location = New System.Drawing.Point(975, 441)
        Me.txtLamdaaPatines.Margin = New System.Windows.Forms.Padding(2)
        Me.txtLamdaaPatines.Name = "txtLamdaaPatines"
        Me.txtLamdaaPatines.ReadOnly = True
        Me.txtLamdaaPatines.Size = New System.Drawing.Size(52, 21)
        Me.txtLamdaaPatines.TabIndex = 546
        Me.txtLamdaaPatines.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLamdaaPatines.Visible = False
        '
        'pbx673
        '
        Me.pbx673.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbx673.Image = CType(resources.GetObject("pbx673.Image"), System.Drawing.Image)
        Me.pbx673.Location = New System.Drawing.Point(843, 502)
        Me.pbx673.Margin = New System.Windows.Forms.Padding(2)
        Me.pbx673.Name = "pbx673"
        Me.pbx673.Size = New System.Drawing.Size(77, 29)
        Me.pbx673.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbx673.TabIndex = 540
        Me.pbx673.TabStop = False
        Me.pbx673.Visible = False
        '
        'pbxLamdaaAlma
        '
        Me.pbxLamdaaAlma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLamdaaAlma.Image = CType(resources.GetObject("pbxLamdaaAlma.Image"), System.Drawing.Image)
        Me.pbxLamdaaAlma.Location = New System.Drawing.Point(315, 435)
        Me.pbxLamdaaAlma.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxLamdaaAlma.Name = "pbxLamdaaAlma"
        Me.pbxLamdaaAlma.Size = New System.Drawing.Size(140, 56)
        Me.pbxLamdaaAlma.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLamdaaAlma.TabIndex = 539
        Me.pbxLamdaaAlma.TabStop = False
        Me.pbxLamdaaAlma.Visible = False
        '
        'pbxPn
        '
        Me.pbxPn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxPn.Image = CType(resources.GetObject("pbxPn.Image"), System.Drawing.Image)
        Me.pbxPn.Location = New System.Drawing.Point(186, 321)
        Me.pbxPn.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxPn.Name = "pbxPn"
        Me.pbxPn.Size = New System.Drawing.Size(70, 30)
        Me.pbxPn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxPn.TabIndex = 538
        Me.pbxPn.TabStop = False
        Me.pbxPn.Visible = False
        '
        'pbxLamdaaPatines
        '
        Me.pbxLamdaaPatines.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLamdaaPatines.Image = CType(resources.GetObject("pbxLamdaaPatines.Image"), System.Drawing.Image)
        Me.pbxLamdaaPatines.Location = New System.Drawing.Point(817, 422)
        Me.pbxLamdaaPatines.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxLamdaaPatines.Name = "pbxLamdaaPatines"
        Me.pbxLamdaaPatines.Size = New System.Drawing.Size(154, 58)
        Me.pbxLamdaaPatines.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLamdaaPatines.TabIndex = 537
        Me.pbxLamdaaPatines.TabStop = False
        Me.pbxLamdaaPatines.Visible = False
        '
        'btnAdelante
        '
        Me.btnAdelante.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAdelante.ForeColor = System.Drawing.Color.White
        Me.btnAdelante.Location = New System.Drawing.Point(1001, 610)
        Me.btnAdelante.Margin = New System.Windows.Forms.Padding(2)
        Me.btnAdelante.Name = "btnAdelante"
        Me.btnAdelante.Size = New System.Drawing.Size(75, 43)
        Me.btnAdelante.TabIndex = 534
        Me.btnAdelante.Text = "Adelante"
        Me.btnAdelante.UseVisualStyleBackColor = False
        '
        'lblLetreroLamdaP
        '
        Me.lblLetreroLamdaP.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLetreroLamdaP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroLamdaP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroLamdaP.ForeColor = System.Drawing.Color.White
        Me.lblLetreroLamdaP.Location = New System.Drawing.Point(632, 429)
        Me.lblLetreroLamdaP.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroLamdaP.Name = "lblLetreroLamdaP"
        Me.lblLetreroLamdaP.Size = New System.Drawing.Size(168, 38)
        Me.lblLetreroLamdaP.TabIndex = 533
        Me.lblLetreroLamdaP.Text = "Se calcula el factor de pandeo local Lamda"
        Me.lblLetreroLamdaP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroLamdaP.Visible = False
        '
        'lblCalculaAe
        '
        Me.lblCalculaAe.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblCalculaAe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalculaAe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalculaAe.ForeColor = System.Drawing.Color.White
        Me.lblCalculaAe.Location = New System.Drawing.Point(186, 608)
        Me.lblCalculaAe.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCalculaAe.Name = "lblCalculaAe"
        Me.lblCalculaAe.Size = New System.Drawing.Size(119, 39)
        Me.lblCalculaAe.TabIndex = 526
        Me.lblCalculaAe.Text = "Se calcula el área efectiva Ae"
        Me.lblCalculaAe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCalculaAe.Visible = False
        '
        'lblPandeoLocal
        '
        Me.lblPandeoLocal.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPandeoLocal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPandeoLocal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPandeoLocal.ForeColor = System.Drawing.Color.White
        Me.lblPandeoLocal.Location = New System.Drawing.Point(737, 92)
        Me.lblPandeoLocal.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPandeoLocal.Name = "lblPandeoLocal"
        Me.lblPandeoLocal.Size = New System.Drawing.Size(340, 59)
        Me.lblPandeoLocal.TabIndex = 514
        Me.lblPandeoLocal.Text = "Para ver si existe Pandeo Local se revisan las relaciones ancho espesor de los el" & _
    "ementos de la sección transversal viendo si alguno excede los límites"
        Me.lblPandeoLocal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPandeoLocal.Visible = False
        '
        'lblXmin
        '
        Me.lblXmin.BackColor = System.Drawing.Color.White
        Me.lblXmin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblXmin.Location = New System.Drawing.Point(598, 273)
        Me.lblXmin.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblXmin.Name = "lblXmin"
        Me.lblXmin.Size = New System.Drawing.Size(48, 21)
        Me.lblXmin.TabIndex = 513
        Me.lblXmin.Text = "Xmin ="
        Me.lblXmin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblXmin.Visible = False
        '
        'txtXMin
        '
        Me.txtXMin.BackColor = System.Drawing.Color.White
        Me.txtXMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtXMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtXMin.Location = New System.Drawing.Point(648, 273)
        Me.txtXMin.Margin = New System.Windows.Forms.Padding(2)
        Me.txtXMin.Name = "txtXMin"
        Me.txtXMin.ReadOnly = True
        Me.txtXMin.Size = New System.Drawing.Size(52, 21)
        Me.txtXMin.TabIndex = 509
        Me.txtXMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtXMin.Visible = False
        '
        'lblcmFezInt
        '
        Me.lblcmFezInt.BackColor = System.Drawing.Color.White
        Me.lblcmFezInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFezInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmFezInt.Location = New System.Drawing.Point(682, 164)
        Me.lblcmFezInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFezInt.Name = "lblcmFezInt"
        Me.lblcmFezInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFezInt.TabIndex = 507
        Me.lblcmFezInt.Text = "MPa"
        Me.lblcmFezInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmFezInt.Visible = False
        '
        'txtFezInt
        '
        Me.txtFezInt.BackColor = System.Drawing.Color.White
        Me.txtFezInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFezInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFezInt.Location = New System.Drawing.Point(628, 164)
        Me.txtFezInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFezInt.Name = "txtFezInt"
        Me.txtFezInt.ReadOnly = True
        Me.txtFezInt.Size = New System.Drawing.Size(52, 21)
        Me.txtFezInt.TabIndex = 506
        Me.txtFezInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFezInt.Visible = False
        '
        'lblcmFez
        '
        Me.lblcmFez.BackColor = System.Drawing.Color.White
        Me.lblcmFez.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFez.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmFez.Location = New System.Drawing.Point(682, 137)
        Me.lblcmFez.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFez.Name = "lblcmFez"
        Me.lblcmFez.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFez.TabIndex = 505
        Me.lblcmFez.Text = "kg/cm2"
        Me.lblcmFez.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmFez.Visible = False
        '
        'txtFez
        '
        Me.txtFez.BackColor = System.Drawing.Color.White
        Me.txtFez.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFez.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFez.Location = New System.Drawing.Point(628, 137)
        Me.txtFez.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFez.Name = "txtFez"
        Me.txtFez.ReadOnly = True
        Me.txtFez.Size = New System.Drawing.Size(52, 21)
        Me.txtFez.TabIndex = 504
        Me.txtFez.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFez.Visible = False
        '
        'pbxFez
        '
        Me.pbxFez.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxFez.Image = CType(resources.GetObject("pbxFez.Image"), System.Drawing.Image)
        Me.pbxFez.Location = New System.Drawing.Point(440, 129)
        Me.pbxFez.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxFez.Name = "pbxFez"
        Me.pbxFez.Size = New System.Drawing.Size(186, 56)
        Me.pbxFez.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxFez.TabIndex = 503
        Me.pbxFez.TabStop = False
        Me.pbxFez.Visible = False
        '
        'lblLetreroPandeoFlexion
        '
        Me.lblLetreroPandeoFlexion.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLetreroPandeoFlexion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroPandeoFlexion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroPandeoFlexion.ForeColor = System.Drawing.Color.White
        Me.lblLetreroPandeoFlexion.Location = New System.Drawing.Point(5, 52)
        Me.lblLetreroPandeoFlexion.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroPandeoFlexion.Name = "lblLetreroPandeoFlexion"
        Me.lblLetreroPandeoFlexion.Size = New System.Drawing.Size(1072, 29)
        Me.lblLetreroPandeoFlexion.TabIndex = 501
        Me.lblLetreroPandeoFlexion.Text = "Como Fy = 3,515 kg/cm2  para conocer el  pandeo dominante, se calcula el factor d" & _
    "e esbeltez  ""X""  respecto a los tres ejes, ya que tienen valores diferentes del" & _
    " exponente  ""n"""
        Me.lblLetreroPandeoFlexion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroPandeoFlexion.Visible = False
        '
        'lblcmFexInt
        '
        Me.lblcmFexInt.BackColor = System.Drawing.Color.White
        Me.lblcmFexInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFexInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmFexInt.Location = New System.Drawing.Point(170, 158)
        Me.lblcmFexInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFexInt.Name = "lblcmFexInt"
        Me.lblcmFexInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFexInt.TabIndex = 498
        Me.lblcmFexInt.Text = "MPa"
        Me.lblcmFexInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmFexInt.Visible = False
        '
        'txtFexInt
        '
        Me.txtFexInt.BackColor = System.Drawing.Color.White
        Me.txtFexInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFexInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFexInt.Location = New System.Drawing.Point(116, 158)
        Me.txtFexInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFexInt.Name = "txtFexInt"
        Me.txtFexInt.ReadOnly = True
        Me.txtFexInt.Size = New System.Drawing.Size(52, 21)
        Me.txtFexInt.TabIndex = 497
        Me.txtFexInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFexInt.Visible = False
        '
        'lblcmFex
        '
        Me.lblcmFex.BackColor = System.Drawing.Color.White
        Me.lblcmFex.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFex.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmFex.Location = New System.Drawing.Point(170, 135)
        Me.lblcmFex.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFex.Name = "lblcmFex"
        Me.lblcmFex.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFex.TabIndex = 496
        Me.lblcmFex.Text = "kg/cm2"
        Me.lblcmFex.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmFex.Visible = False
        '
        'txtFex
        '
        Me.txtFex.BackColor = System.Drawing.Color.White
        Me.txtFex.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFex.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFex.Location = New System.Drawing.Point(116, 135)
        Me.txtFex.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFex.Name = "txtFex"
        Me.txtFex.ReadOnly = True
        Me.txtFex.Size = New System.Drawing.Size(52, 21)
        Me.txtFex.TabIndex = 495
        Me.txtFex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFex.Visible = False
        '
        'lblKLx
        '
        Me.lblKLx.BackColor = System.Drawing.Color.White
        Me.lblKLx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKLx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKLx.Location = New System.Drawing.Point(790, 2)
        Me.lblKLx.Name = "lblKLx"
        Me.lblKLx.Size = New System.Drawing.Size(70, 21)
        Me.lblKLx.TabIndex = 492
        Me.lblKLx.Text = "KxLx / rx ="
        Me.lblKLx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKlx
        '
        Me.txtKlx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKlx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKlx.Location = New System.Drawing.Point(861, 2)
        Me.txtKlx.Margin = New System.Windows.Forms.Padding(2)
        Me.txtKlx.Name = "txtKlx"
        Me.txtKlx.Size = New System.Drawing.Size(44, 21)
        Me.txtKlx.TabIndex = 490
        Me.txtKlx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtKx
        '
        Me.txtKx.BackColor = System.Drawing.Color.White
        Me.txtKx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKx.Location = New System.Drawing.Point(740, 2)
        Me.txtKx.Margin = New System.Windows.Forms.Padding(2)
        Me.txtKx.Name = "txtKx"
        Me.txtKx.Size = New System.Drawing.Size(29, 21)
        Me.txtKx.TabIndex = 487
        Me.txtKx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblKx
        '
        Me.lblKx.BackColor = System.Drawing.Color.White
        Me.lblKx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKx.Location = New System.Drawing.Point(704, 2)
        Me.lblKx.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblKx.Name = "lblKx"
        Me.lblKx.Size = New System.Drawing.Size(35, 21)
        Me.lblKx.TabIndex = 486
        Me.lblKx.Text = "Kx ="
        Me.lblKx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtLx
        '
        Me.txtLx.BackColor = System.Drawing.Color.White
        Me.txtLx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLx.Location = New System.Drawing.Point(606, 2)
        Me.txtLx.Margin = New System.Windows.Forms.Padding(2)
        Me.txtLx.Name = "txtLx"
        Me.txtLx.Size = New System.Drawing.Size(44, 21)
        Me.txtLx.TabIndex = 482
        Me.txtLx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcmLx
        '
        Me.lblcmLx.BackColor = System.Drawing.Color.White
        Me.lblcmLx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmLx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmLx.Location = New System.Drawing.Point(652, 2)
        Me.lblcmLx.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmLx.Name = "lblcmLx"
        Me.lblcmLx.Size = New System.Drawing.Size(30, 21)
        Me.lblcmLx.TabIndex = 481
        Me.lblcmLx.Text = "cm"
        Me.lblcmLx.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblLx
        '
        Me.lblLx.BackColor = System.Drawing.Color.White
        Me.lblLx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLx.Location = New System.Drawing.Point(570, 2)
        Me.lblLx.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLx.Name = "lblLx"
        Me.lblLx.Size = New System.Drawing.Size(35, 21)
        Me.lblLx.TabIndex = 480
        Me.lblLx.Text = "Lx ="
        Me.lblLx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblcmh
        '
        Me.lblcmh.BackColor = System.Drawing.Color.White
        Me.lblcmh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmh.Location = New System.Drawing.Point(234, 406)
        Me.lblcmh.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmh.Name = "lblcmh"
        Me.lblcmh.Size = New System.Drawing.Size(28, 21)
        Me.lblcmh.TabIndex = 479
        Me.lblcmh.Text = "cm"
        Me.lblcmh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmh.Visible = False
        '
        'txth
        '
        Me.txth.BackColor = System.Drawing.Color.White
        Me.txth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txth.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txth.Location = New System.Drawing.Point(192, 406)
        Me.txth.Margin = New System.Windows.Forms.Padding(2)
        Me.txth.Name = "txth"
        Me.txth.ReadOnly = True
        Me.txth.Size = New System.Drawing.Size(40, 21)
        Me.txth.TabIndex = 478
        Me.txth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txth.Visible = False
        '
        'lblh
        '
        Me.lblh.BackColor = System.Drawing.Color.White
        Me.lblh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblh.Location = New System.Drawing.Point(150, 406)
        Me.lblh.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblh.Name = "lblh"
        Me.lblh.Size = New System.Drawing.Size(40, 21)
        Me.lblh.TabIndex = 477
        Me.lblh.Text = "h ="
        Me.lblh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblh.Visible = False
        '
        'lblPandeoAlma
        '
        Me.lblPandeoAlma.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPandeoAlma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPandeoAlma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPandeoAlma.ForeColor = System.Drawing.Color.White
        Me.lblPandeoAlma.Location = New System.Drawing.Point(13, 365)
        Me.lblPandeoAlma.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPandeoAlma.Name = "lblPandeoAlma"
        Me.lblPandeoAlma.Size = New System.Drawing.Size(532, 28)
        Me.lblPandeoAlma.TabIndex = 476
        Me.lblPandeoAlma.Text = "La relación h / ta es menor que el límite, no existe pandeo local en el alma"
        Me.lblPandeoAlma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPandeoAlma.Visible = False
        '
        'lblCalculaQs
        '
        Me.lblCalculaQs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblCalculaQs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalculaQs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalculaQs.ForeColor = System.Drawing.Color.White
        Me.lblCalculaQs.Location = New System.Drawing.Point(597, 354)
        Me.lblCalculaQs.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCalculaQs.Name = "lblCalculaQs"
        Me.lblCalculaQs.Size = New System.Drawing.Size(467, 28)
        Me.lblCalculaQs.TabIndex = 475
        Me.lblCalculaQs.Text = "La relación bp / 2tp es menor que el límite, no existe pandeo local en patines"
        Me.lblCalculaQs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCalculaQs.Visible = False
        '
        'txthta
        '
        Me.txthta.BackColor = System.Drawing.Color.White
        Me.txthta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txthta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txthta.Location = New System.Drawing.Point(1026, 277)
        Me.txthta.Margin = New System.Windows.Forms.Padding(2)
        Me.txthta.Name = "txthta"
        Me.txthta.ReadOnly = True
        Me.txthta.Size = New System.Drawing.Size(46, 21)
        Me.txthta.TabIndex = 474
        Me.txthta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txthta.Visible = False
        '
        'pbxhta
        '
        Me.pbxhta.BackColor = System.Drawing.Color.White
        Me.pbxhta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxhta.Image = CType(resources.GetObject("pbxhta.Image"), System.Drawing.Image)
        Me.pbxhta.Location = New System.Drawing.Point(954, 272)
        Me.pbxhta.Name = "pbxhta"
        Me.pbxhta.Size = New System.Drawing.Size(70, 29)
        Me.pbxhta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxhta.TabIndex = 473
        Me.pbxhta.TabStop = False
        Me.pbxhta.Visible = False
        '
        'pbxbtp
        '
        Me.pbxbtp.BackColor = System.Drawing.Color.White
        Me.pbxbtp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxbtp.Image = CType(resources.GetObject("pbxbtp.Image"), System.Drawing.Image)
        Me.pbxbtp.Location = New System.Drawing.Point(954, 232)
        Me.pbxbtp.Name = "pbxbtp"
        Me.pbxbtp.Size = New System.Drawing.Size(70, 30)
        Me.pbxbtp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxbtp.TabIndex = 472
        Me.pbxbtp.TabStop = False
        Me.pbxbtp.Visible = False
        '
        'txtbtp
        '
        Me.txtbtp.BackColor = System.Drawing.Color.White
        Me.txtbtp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbtp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbtp.Location = New System.Drawing.Point(1026, 237)
        Me.txtbtp.Margin = New System.Windows.Forms.Padding(2)
        Me.txtbtp.Name = "txtbtp"
        Me.txtbtp.ReadOnly = True
        Me.txtbtp.Size = New System.Drawing.Size(46, 21)
        Me.txtbtp.TabIndex = 471
        Me.txtbtp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtbtp.Visible = False
        '
        'lblRelacionesSeccion
        '
        Me.lblRelacionesSeccion.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRelacionesSeccion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRelacionesSeccion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRelacionesSeccion.ForeColor = System.Drawing.Color.White
        Me.lblRelacionesSeccion.Location = New System.Drawing.Point(934, 197)
        Me.lblRelacionesSeccion.Name = "lblRelacionesSeccion"
        Me.lblRelacionesSeccion.Size = New System.Drawing.Size(138, 24)
        Me.lblRelacionesSeccion.TabIndex = 470
        Me.lblRelacionesSeccion.Text = "Relaciones Sección"
        Me.lblRelacionesSeccion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRelacionesSeccion.Visible = False
        '
        'lblLetreroAnchoEspesor
        '
        Me.lblLetreroAnchoEspesor.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLetreroAnchoEspesor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroAnchoEspesor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroAnchoEspesor.ForeColor = System.Drawing.Color.White
        Me.lblLetreroAnchoEspesor.Location = New System.Drawing.Point(754, 197)
        Me.lblLetreroAnchoEspesor.Name = "lblLetreroAnchoEspesor"
        Me.lblLetreroAnchoEspesor.Size = New System.Drawing.Size(141, 24)
        Me.lblLetreroAnchoEspesor.TabIndex = 469
        Me.lblLetreroAnchoEspesor.Text = "Límites Esbelta"
        Me.lblLetreroAnchoEspesor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroAnchoEspesor.Visible = False
        '
        'txtLra
        '
        Me.txtLra.BackColor = System.Drawing.Color.White
        Me.txtLra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLra.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLra.Location = New System.Drawing.Point(898, 278)
        Me.txtLra.Name = "txtLra"
        Me.txtLra.ReadOnly = True
        Me.txtLra.Size = New System.Drawing.Size(46, 21)
        Me.txtLra.TabIndex = 468
        Me.txtLra.Text = "35.90"
        Me.txtLra.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLra.Visible = False
        '
        'txtLpp
        '
        Me.txtLpp.BackColor = System.Drawing.Color.White
        Me.txtLpp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLpp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLpp.Location = New System.Drawing.Point(898, 237)
        Me.txtLpp.Name = "txtLpp"
        Me.txtLpp.ReadOnly = True
        Me.txtLpp.Size = New System.Drawing.Size(46, 21)
        Me.txtLpp.TabIndex = 467
        Me.txtLpp.Text = "13.49"
        Me.txtLpp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLpp.Visible = False
        '
        'pbxLra
        '
        Me.pbxLra.BackColor = System.Drawing.Color.White
        Me.pbxLra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLra.Image = CType(resources.GetObject("pbxLra.Image"), System.Drawing.Image)
        Me.pbxLra.Location = New System.Drawing.Point(756, 271)
        Me.pbxLra.Name = "pbxLra"
        Me.pbxLra.Size = New System.Drawing.Size(140, 34)
        Me.pbxLra.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLra.TabIndex = 466
        Me.pbxLra.TabStop = False
        Me.pbxLra.Visible = False
        '
        'pbxLpp
        '
        Me.pbxLpp.BackColor = System.Drawing.Color.White
        Me.pbxLpp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLpp.Image = CType(resources.GetObject("pbxLpp.Image"), System.Drawing.Image)
        Me.pbxLpp.Location = New System.Drawing.Point(755, 229)
        Me.pbxLpp.Name = "pbxLpp"
        Me.pbxLpp.Size = New System.Drawing.Size(141, 34)
        Me.pbxLpp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLpp.TabIndex = 465
        Me.pbxLpp.TabStop = False
        Me.pbxLpp.Visible = False
        '
        'txtXx
        '
        Me.txtXx.BackColor = System.Drawing.Color.White
        Me.txtXx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtXx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtXx.Location = New System.Drawing.Point(148, 261)
        Me.txtXx.Margin = New System.Windows.Forms.Padding(2)
        Me.txtXx.Name = "txtXx"
        Me.txtXx.ReadOnly = True
        Me.txtXx.Size = New System.Drawing.Size(40, 21)
        Me.txtXx.TabIndex = 582
        Me.txtXx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtXx.Visible = False
        '
        'pbxXx
        '
        Me.pbxXx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxXx.Image = CType(resources.GetObject("pbxXx.Image"), System.Drawing.Image)
        Me.pbxXx.Location = New System.Drawing.Point(9, 234)
        Me.pbxXx.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxXx.Name = "pbxXx"
        Me.pbxXx.Size = New System.Drawing.Size(137, 68)
        Me.pbxXx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxXx.TabIndex = 581
        Me.pbxXx.TabStop = False
        Me.pbxXx.Visible = False
        '
        'txtXy
        '
        Me.txtXy.BackColor = System.Drawing.Color.White
        Me.txtXy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtXy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtXy.Location = New System.Drawing.Point(332, 258)
        Me.txtXy.Margin = New System.Windows.Forms.Padding(2)
        Me.txtXy.Name = "txtXy"
        Me.txtXy.ReadOnly = True
        Me.txtXy.Size = New System.Drawing.Size(40, 21)
        Me.txtXy.TabIndex = 589
        Me.txtXy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtXy.Visible = False
        '
        'pbxXy
        '
        Me.pbxXy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxXy.Image = CType(resources.GetObject("pbxXy.Image"), System.Drawing.Image)
        Me.pbxXy.Location = New System.Drawing.Point(193, 236)
        Me.pbxXy.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxXy.Name = "pbxXy"
        Me.pbxXy.Size = New System.Drawing.Size(137, 72)
        Me.pbxXy.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxXy.TabIndex = 588
        Me.pbxXy.TabStop = False
        Me.pbxXy.Visible = False
        '
        'pbxFey
        '
        Me.pbxFey.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxFey.Image = CType(resources.GetObject("pbxFey.Image"), System.Drawing.Image)
        Me.pbxFey.Location = New System.Drawing.Point(223, 114)
        Me.pbxFey.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxFey.Name = "pbxFey"
        Me.pbxFey.Size = New System.Drawing.Size(107, 87)
        Me.pbxFey.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxFey.TabIndex = 587
        Me.pbxFey.TabStop = False
        Me.pbxFey.Visible = False
        '
        'lblcmFeyInt
        '
        Me.lblcmFeyInt.BackColor = System.Drawing.Color.White
        Me.lblcmFeyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFeyInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmFeyInt.Location = New System.Drawing.Point(386, 158)
        Me.lblcmFeyInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFeyInt.Name = "lblcmFeyInt"
        Me.lblcmFeyInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFeyInt.TabIndex = 586
        Me.lblcmFeyInt.Text = "MPa"
        Me.lblcmFeyInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmFeyInt.Visible = False
        '
        'txtFeyInt
        '
        Me.txtFeyInt.BackColor = System.Drawing.Color.White
        Me.txtFeyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFeyInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFeyInt.Location = New System.Drawing.Point(332, 158)
        Me.txtFeyInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFeyInt.Name = "txtFeyInt"
        Me.txtFeyInt.ReadOnly = True
        Me.txtFeyInt.Size = New System.Drawing.Size(52, 21)
        Me.txtFeyInt.TabIndex = 585
        Me.txtFeyInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFeyInt.Visible = False
        '
        'lblcmFey
        '
        Me.lblcmFey.BackColor = System.Drawing.Color.White
        Me.lblcmFey.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFey.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmFey.Location = New System.Drawing.Point(386, 135)
        Me.lblcmFey.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFey.Name = "lblcmFey"
        Me.lblcmFey.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFey.TabIndex = 584
        Me.lblcmFey.Text = "kg/cm2"
        Me.lblcmFey.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmFey.Visible = False
        '
        'txtFey
        '
        Me.txtFey.BackColor = System.Drawing.Color.White
        Me.txtFey.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFey.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFey.Location = New System.Drawing.Point(332, 135)
        Me.txtFey.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFey.Name = "txtFey"
        Me.txtFey.ReadOnly = True
        Me.txtFey.Size = New System.Drawing.Size(52, 21)
        Me.txtFey.TabIndex = 583
        Me.txtFey.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFey.Visible = False
        '
        'txtXz
        '
        Me.txtXz.BackColor = System.Drawing.Color.White
        Me.txtXz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtXz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtXz.Location = New System.Drawing.Point(525, 258)
        Me.txtXz.Margin = New System.Windows.Forms.Padding(2)
        Me.txtXz.Name = "txtXz"
        Me.txtXz.ReadOnly = True
        Me.txtXz.Size = New System.Drawing.Size(40, 21)
        Me.txtXz.TabIndex = 591
        Me.txtXz.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtXz.Visible = False
        '
        'pbxXz
        '
        Me.pbxXz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxXz.Image = CType(resources.GetObject("pbxXz.Image"), System.Drawing.Image)
        Me.pbxXz.Location = New System.Drawing.Point(386, 234)
        Me.pbxXz.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxXz.Name = "pbxXz"
        Me.pbxXz.Size = New System.Drawing.Size(137, 68)
        Me.pbxXz.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxXz.TabIndex = 590
        Me.pbxXz.TabStop = False
        Me.pbxXz.Visible = False
        '
        'pbxRcAe
        '
        Me.pbxRcAe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxRcAe.Image = CType(resources.GetObject("pbxRcAe.Image"), System.Drawing.Image)
        Me.pbxRcAe.Location = New System.Drawing.Point(5, 455)
        Me.pbxRcAe.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxRcAe.Name = "pbxRcAe"
        Me.pbxRcAe.Size = New System.Drawing.Size(10, 10)
        Me.pbxRcAe.TabIndex = 592
        Me.pbxRcAe.TabStop = False
        Me.pbxRcAe.Visible = False
        '
        'pbxRcAg
        '
        Me.pbxRcAg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxRcAg.Image = CType(resources.GetObject("pbxRcAg.Image"), System.Drawing.Image)
        Me.pbxRcAg.Location = New System.Drawing.Point(5, 469)
        Me.pbxRcAg.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxRcAg.Name = "pbxRcAg"
        Me.pbxRcAg.Size = New System.Drawing.Size(10, 10)
        Me.pbxRcAg.TabIndex = 593
        Me.pbxRcAg.TabStop = False
        Me.pbxRcAg.Visible = False
        '
        'lblcmbp
        '
        Me.lblcmbp.BackColor = System.Drawing.Color.White
        Me.lblcmbp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmbp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmbp.Location = New System.Drawing.Point(790, 389)
        Me.lblcmbp.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmbp.Name = "lblcmbp"
        Me.lblcmbp.Size = New System.Drawing.Size(28, 21)
        Me.lblcmbp.TabIndex = 596
        Me.lblcmbp.Text = "cm"
        Me.lblcmbp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmbp.Visible = False
        '
        'txtbp
        '
        Me.txtbp.BackColor = System.Drawing.Color.White
        Me.txtbp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbp.Location = New System.Drawing.Point(749, 389)
        Me.txtbp.Margin = New System.Windows.Forms.Padding(2)
        Me.txtbp.Name = "txtbp"
        Me.txtbp.ReadOnly = True
        Me.txtbp.Size = New System.Drawing.Size(40, 21)
        Me.txtbp.TabIndex = 595
        Me.txtbp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtbp.Visible = False
        '
        'lblBp
        '
        Me.lblBp.BackColor = System.Drawing.Color.White
        Me.lblBp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBp.Location = New System.Drawing.Point(707, 389)
        Me.lblBp.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblBp.Name = "lblBp"
        Me.lblBp.Size = New System.Drawing.Size(40, 21)
        Me.lblBp.TabIndex = 594
        Me.lblBp.Text = "bp ="
        Me.lblBp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblBp.Visible = False
        '
        'lblcmtp
        '
        Me.lblcmtp.BackColor = System.Drawing.Color.White
        Me.lblcmtp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmtp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmtp.Location = New System.Drawing.Point(963, 389)
        Me.lblcmtp.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmtp.Name = "lblcmtp"
        Me.lblcmtp.Size = New System.Drawing.Size(28, 21)
        Me.lblcmtp.TabIndex = 599
        Me.lblcmtp.Text = "cm"
        Me.lblcmtp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmtp.Visible = False
        '
        'txttp
        '
        Me.txttp.BackColor = System.Drawing.Color.White
        Me.txttp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttp.Location = New System.Drawing.Point(922, 389)
        Me.txttp.Margin = New System.Windows.Forms.Padding(2)
        Me.txttp.Name = "txttp"
        Me.txttp.ReadOnly = True
        Me.txttp.Size = New System.Drawing.Size(40, 21)
        Me.txttp.TabIndex = 598
        Me.txttp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txttp.Visible = False
        '
        'lbltp
        '
        Me.lbltp.BackColor = System.Drawing.Color.White
        Me.lbltp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltp.Location = New System.Drawing.Point(880, 389)
        Me.lbltp.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbltp.Name = "lbltp"
        Me.lbltp.Size = New System.Drawing.Size(40, 21)
        Me.lbltp.TabIndex = 597
        Me.lbltp.Text = "tp ="
        Me.lbltp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbltp.Visible = False
        '
        'lblcmta
        '
        Me.lblcmta.BackColor = System.Drawing.Color.White
        Me.lblcmta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmta.Location = New System.Drawing.Point(403, 402)
        Me.lblcmta.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmta.Name = "lblcmta"
        Me.lblcmta.Size = New System.Drawing.Size(28, 21)
        Me.lblcmta.TabIndex = 602
        Me.lblcmta.Text = "cm"
        Me.lblcmta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmta.Visible = False
        '
        'txtta
        '
        Me.txtta.BackColor = System.Drawing.Color.White
        Me.txtta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtta.Location = New System.Drawing.Point(362, 402)
        Me.txtta.Margin = New System.Windows.Forms.Padding(2)
        Me.txtta.Name = "txtta"
        Me.txtta.ReadOnly = True
        Me.txtta.Size = New System.Drawing.Size(40, 21)
        Me.txtta.TabIndex = 601
        Me.txtta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtta.Visible = False
        '
        'lblta
        '
        Me.lblta.BackColor = System.Drawing.Color.White
        Me.lblta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblta.Location = New System.Drawing.Point(320, 402)
        Me.lblta.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblta.Name = "lblta"
        Me.lblta.Size = New System.Drawing.Size(40, 21)
        Me.lblta.TabIndex = 600
        Me.lblta.Text = "ta ="
        Me.lblta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblta.Visible = False
        '
        'pbx673menor
        '
        Me.pbx673menor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbx673menor.Image = CType(resources.GetObject("pbx673menor.Image"), System.Drawing.Image)
        Me.pbx673menor.Location = New System.Drawing.Point(2, 425)
        Me.pbx673menor.Margin = New System.Windows.Forms.Padding(2)
        Me.pbx673menor.Name = "pbx673menor"
        Me.pbx673menor.Size = New System.Drawing.Size(10, 10)
        Me.pbx673menor.TabIndex = 603
        Me.pbx673menor.TabStop = False
        Me.pbx673menor.Visible = False
        '
        'pbx673mayor
        '
        Me.pbx673mayor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbx673mayor.Image = CType(resources.GetObject("pbx673mayor.Image"), System.Drawing.Image)
        Me.pbx673mayor.Location = New System.Drawing.Point(4, 441)
        Me.pbx673mayor.Margin = New System.Windows.Forms.Padding(2)
        Me.pbx673mayor.Name = "pbx673mayor"
        Me.pbx673mayor.Size = New System.Drawing.Size(10, 10)
        Me.pbx673mayor.TabIndex = 604
        Me.pbx673mayor.TabStop = False
        Me.pbx673mayor.Visible = False
        '
        'txtropatin
        '
        Me.txtropatin.BackColor = System.Drawing.Color.White
        Me.txtropatin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtropatin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtropatin.Location = New System.Drawing.Point(894, 561)
        Me.txtropatin.Margin = New System.Windows.Forms.Padding(2)
        Me.txtropatin.Name = "txtropatin"
        Me.txtropatin.ReadOnly = True
        Me.txtropatin.Size = New System.Drawing.Size(44, 21)
        Me.txtropatin.TabIndex = 606
        Me.txtropatin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtropatin.Visible = False
        '
        'pbxropatin
        '
        Me.pbxropatin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxropatin.Image = CType(resources.GetObject("pbxropatin.Image"), System.Drawing.Image)
        Me.pbxropatin.Location = New System.Drawing.Point(749, 557)
        Me.pbxropatin.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxropatin.Name = "pbxropatin"
        Me.pbxropatin.Size = New System.Drawing.Size(141, 29)
        Me.pbxropatin.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxropatin.TabIndex = 605
        Me.pbxropatin.TabStop = False
        Me.pbxropatin.Visible = False
        '
        'txtroAlma
        '
        Me.txtroAlma.BackColor = System.Drawing.Color.White
        Me.txtroAlma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtroAlma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtroAlma.Location = New System.Drawing.Point(352, 567)
        Me.txtroAlma.Margin = New System.Windows.Forms.Padding(2)
        Me.txtroAlma.Name = "txtroAlma"
        Me.txtroAlma.ReadOnly = True
        Me.txtroAlma.Size = New System.Drawing.Size(44, 21)
        Me.txtroAlma.TabIndex = 608
        Me.txtroAlma.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtroAlma.Visible = False
        '
        'pbxroAlma
        '
        Me.pbxroAlma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxroAlma.Image = CType(resources.GetObject("pbxroAlma.Image"), System.Drawing.Image)
        Me.pbxroAlma.Location = New System.Drawing.Point(210, 562)
        Me.pbxroAlma.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxroAlma.Name = "pbxroAlma"
        Me.pbxroAlma.Size = New System.Drawing.Size(141, 29)
        Me.pbxroAlma.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxroAlma.TabIndex = 607
        Me.pbxroAlma.TabStop = False
        Me.pbxroAlma.Visible = False
        '
        'pbxrob
        '
        Me.pbxrob.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxrob.Image = CType(resources.GetObject("pbxrob.Image"), System.Drawing.Image)
        Me.pbxrob.Location = New System.Drawing.Point(949, 556)
        Me.pbxrob.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxrob.Name = "pbxrob"
        Me.pbxrob.Size = New System.Drawing.Size(56, 29)
        Me.pbxrob.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxrob.TabIndex = 612
        Me.pbxrob.TabStop = False
        Me.pbxrob.Visible = False
        '
        'pbxroa
        '
        Me.pbxroa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxroa.Image = CType(resources.GetObject("pbxroa.Image"), System.Drawing.Image)
        Me.pbxroa.Location = New System.Drawing.Point(404, 562)
        Me.pbxroa.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxroa.Name = "pbxroa"
        Me.pbxroa.Size = New System.Drawing.Size(57, 29)
        Me.pbxroa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxroa.TabIndex = 615
        Me.pbxroa.TabStop = False
        Me.pbxroa.Visible = False
        '
        'lblcmroa
        '
        Me.lblcmroa.BackColor = System.Drawing.Color.White
        Me.lblcmroa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmroa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmroa.Location = New System.Drawing.Point(504, 567)
        Me.lblcmroa.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmroa.Name = "lblcmroa"
        Me.lblcmroa.Size = New System.Drawing.Size(28, 21)
        Me.lblcmroa.TabIndex = 614
        Me.lblcmroa.Text = "cm"
        Me.lblcmroa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmroa.Visible = False
        '
        'txtroa
        '
        Me.txtroa.BackColor = System.Drawing.Color.White
        Me.txtroa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtroa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtroa.Location = New System.Drawing.Point(462, 567)
        Me.txtroa.Margin = New System.Windows.Forms.Padding(2)
        Me.txtroa.Name = "txtroa"
        Me.txtroa.ReadOnly = True
        Me.txtroa.Size = New System.Drawing.Size(40, 21)
        Me.txtroa.TabIndex = 613
        Me.txtroa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtroa.Visible = False
        '
        'pbxheh
        '
        Me.pbxheh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxheh.Image = CType(resources.GetObject("pbxheh.Image"), System.Drawing.Image)
        Me.pbxheh.Location = New System.Drawing.Point(406, 504)
        Me.pbxheh.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxheh.Name = "pbxheh"
        Me.pbxheh.Size = New System.Drawing.Size(49, 29)
        Me.pbxheh.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxheh.TabIndex = 618
        Me.pbxheh.TabStop = False
        Me.pbxheh.Visible = False
        '
        'lblcmheh
        '
        Me.lblcmheh.BackColor = System.Drawing.Color.White
        Me.lblcmheh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmheh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmheh.Location = New System.Drawing.Point(500, 509)
        Me.lblcmheh.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmheh.Name = "lblcmheh"
        Me.lblcmheh.Size = New System.Drawing.Size(28, 21)
        Me.lblcmheh.TabIndex = 617
        Me.lblcmheh.Text = "cm"
        Me.lblcmheh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmheh.Visible = False
        '
        'txtheh
        '
        Me.txtheh.BackColor = System.Drawing.Color.White
        Me.txtheh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtheh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtheh.Location = New System.Drawing.Point(458, 509)
        Me.txtheh.Margin = New System.Windows.Forms.Padding(2)
        Me.txtheh.Name = "txtheh"
        Me.txtheh.ReadOnly = True
        Me.txtheh.Size = New System.Drawing.Size(40, 21)
        Me.txtheh.TabIndex = 616
        Me.txtheh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtheh.Visible = False
        '
        'pbxbeb
        '
        Me.pbxbeb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxbeb.Image = CType(resources.GetObject("pbxbeb.Image"), System.Drawing.Image)
        Me.pbxbeb.Location = New System.Drawing.Point(949, 502)
        Me.pbxbeb.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxbeb.Name = "pbxbeb"
        Me.pbxbeb.Size = New System.Drawing.Size(49, 29)
        Me.pbxbeb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxbeb.TabIndex = 621
        Me.pbxbeb.TabStop = False
        Me.pbxbeb.Visible = False
        '
        'lblcmbeb
        '
        Me.lblcmbeb.BackColor = System.Drawing.Color.White
        Me.lblcmbeb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmbeb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmbeb.Location = New System.Drawing.Point(1042, 507)
        Me.lblcmbeb.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmbeb.Name = "lblcmbeb"
        Me.lblcmbeb.Size = New System.Drawing.Size(28, 21)
        Me.lblcmbeb.TabIndex = 620
        Me.lblcmbeb.Text = "cm"
        Me.lblcmbeb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmbeb.Visible = False
        '
        'txtbeb
        '
        Me.txtbeb.BackColor = System.Drawing.Color.White
        Me.txtbeb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbeb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbeb.Location = New System.Drawing.Point(1000, 507)
        Me.txtbeb.Margin = New System.Windows.Forms.Padding(2)
        Me.txtbeb.Name = "txtbeb"
        Me.txtbeb.ReadOnly = True
        Me.txtbeb.Size = New System.Drawing.Size(40, 21)
        Me.txtbeb.TabIndex = 619
        Me.txtbeb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtbeb.Visible = False
        '
        'lblRevisionPandeoLocal
        '
        Me.lblRevisionPandeoLocal.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRevisionPandeoLocal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRevisionPandeoLocal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRevisionPandeoLocal.ForeColor = System.Drawing.Color.White
        Me.lblRevisionPandeoLocal.Location = New System.Drawing.Point(739, 163)
        Me.lblRevisionPandeoLocal.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblRevisionPandeoLocal.Name = "lblRevisionPandeoLocal"
        Me.lblRevisionPandeoLocal.Size = New System.Drawing.Size(340, 24)
        Me.lblRevisionPandeoLocal.TabIndex = 622
        Me.lblRevisionPandeoLocal.Text = "Revisión al Pandeo Local"
        Me.lblRevisionPandeoLocal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRevisionPandeoLocal.Visible = False
        '
        'pbxbeigual
        '
        Me.pbxbeigual.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxbeigual.Image = CType(resources.GetObject("pbxbeigual.Image"), System.Drawing.Image)
        Me.pbxbeigual.Location = New System.Drawing.Point(2, 405)
        Me.pbxbeigual.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxbeigual.Name = "pbxbeigual"
        Me.pbxbeigual.Size = New System.Drawing.Size(10, 10)
        Me.pbxbeigual.TabIndex = 623
        Me.pbxbeigual.TabStop = False
        Me.pbxbeigual.Visible = False
        '
        'lblLetreroRoPatin
        '
        Me.lblLetreroRoPatin.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLetreroRoPatin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroRoPatin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroRoPatin.ForeColor = System.Drawing.Color.White
        Me.lblLetreroRoPatin.Location = New System.Drawing.Point(557, 550)
        Me.lblLetreroRoPatin.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroRoPatin.Name = "lblLetreroRoPatin"
        Me.lblLetreroRoPatin.Size = New System.Drawing.Size(184, 43)
        Me.lblLetreroRoPatin.TabIndex = 624
        Me.lblLetreroRoPatin.Text = "Se calcula el Factor de reducción y el ancho efectivo"
        Me.lblLetreroRoPatin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroRoPatin.Visible = False
        '
        'lblcmrob
        '
        Me.lblcmrob.BackColor = System.Drawing.Color.White
        Me.lblcmrob.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmrob.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmrob.Location = New System.Drawing.Point(1050, 560)
        Me.lblcmrob.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmrob.Name = "lblcmrob"
        Me.lblcmrob.Size = New System.Drawing.Size(28, 21)
        Me.lblcmrob.TabIndex = 626
        Me.lblcmrob.Text = "cm"
        Me.lblcmrob.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmrob.Visible = False
        '
        'txtrob
        '
        Me.txtrob.BackColor = System.Drawing.Color.White
        Me.txtrob.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrob.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtrob.Location = New System.Drawing.Point(1008, 560)
        Me.txtrob.Margin = New System.Windows.Forms.Padding(2)
        Me.txtrob.Name = "txtrob"
        Me.txtrob.ReadOnly = True
        Me.txtrob.Size = New System.Drawing.Size(40, 21)
        Me.txtrob.TabIndex = 625
        Me.txtrob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtrob.Visible = False
        '
        'lblLetreroLamdaA
        '
        Me.lblLetreroLamdaA.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLetreroLamdaA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroLamdaA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroLamdaA.ForeColor = System.Drawing.Color.White
        Me.lblLetreroLamdaA.Location = New System.Drawing.Point(110, 441)
        Me.lblLetreroLamdaA.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroLamdaA.Name = "lblLetreroLamdaA"
        Me.lblLetreroLamdaA.Size = New System.Drawing.Size(168, 38)
        Me.lblLetreroLamdaA.TabIndex = 627
        Me.lblLetreroLamdaA.Text = "Se calcula el factor de pandeo local Lamda"
        Me.lblLetreroLamdaA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroLamdaA.Visible = False
        '
        'lblLetrero673menorA
        '
        Me.lblLetrero673menorA.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLetrero673menorA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetrero673menorA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetrero673menorA.ForeColor = System.Drawing.Color.White
        Me.lblLetrero673menorA.Location = New System.Drawing.Point(33, 498)
        Me.lblLetrero673menorA.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetrero673menorA.Name = "lblLetrero673menorA"
        Me.lblLetrero673menorA.Size = New System.Drawing.Size(273, 43)
        Me.lblLetrero673menorA.TabIndex = 630
        Me.lblLetrero673menorA.Text = "Como Lamda es menor que 0.673 el peralte efectivo es igual al peralte del alma"
        Me.lblLetrero673menorA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetrero673menorA.Visible = False
        '
        'pbx673A
        '
        Me.pbx673A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbx673A.Image = CType(resources.GetObject("pbx673A.Image"), System.Drawing.Image)
        Me.pbx673A.Location = New System.Drawing.Point(317, 506)
        Me.pbx673A.Margin = New System.Windows.Forms.Padding(2)
        Me.pbx673A.Name = "pbx673A"
        Me.pbx673A.Size = New System.Drawing.Size(77, 29)
        Me.pbx673A.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbx673A.TabIndex = 628
        Me.pbx673A.TabStop = False
        Me.pbx673A.Visible = False
        '
        'lblLetreroRoAlma
        '
        Me.lblLetreroRoAlma.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLetreroRoAlma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroRoAlma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroRoAlma.ForeColor = System.Drawing.Color.White
        Me.lblLetreroRoAlma.Location = New System.Drawing.Point(10, 557)
        Me.lblLetreroRoAlma.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroRoAlma.Name = "lblLetreroRoAlma"
        Me.lblLetreroRoAlma.Size = New System.Drawing.Size(190, 38)
        Me.lblLetreroRoAlma.TabIndex = 631
        Me.lblLetreroRoAlma.Text = "Se calcula el factor de reducción y el ancho efectivo"
        Me.lblLetreroRoAlma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroRoAlma.Visible = False
        '
        'lblcmAe
        '
        Me.lblcmAe.BackColor = System.Drawing.Color.White
        Me.lblcmAe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmAe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmAe.Location = New System.Drawing.Point(490, 617)
        Me.lblcmAe.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmAe.Name = "lblcmAe"
        Me.lblcmAe.Size = New System.Drawing.Size(33, 21)
        Me.lblcmAe.TabIndex = 634
        Me.lblcmAe.Text = "cm2"
        Me.lblcmAe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmAe.Visible = False
        '
        'txtAe
        '
        Me.txtAe.BackColor = System.Drawing.Color.White
        Me.txtAe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAe.Location = New System.Drawing.Point(433, 617)
        Me.txtAe.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAe.Name = "txtAe"
        Me.txtAe.ReadOnly = True
        Me.txtAe.Size = New System.Drawing.Size(55, 21)
        Me.txtAe.TabIndex = 633
        Me.txtAe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAe.Visible = False
        '
        'pbxAe
        '
        Me.pbxAe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxAe.Image = CType(resources.GetObject("pbxAe.Image"), System.Drawing.Image)
        Me.pbxAe.Location = New System.Drawing.Point(309, 612)
        Me.pbxAe.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxAe.Name = "pbxAe"
        Me.pbxAe.Size = New System.Drawing.Size(122, 30)
        Me.pbxAe.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxAe.TabIndex = 632
        Me.pbxAe.TabStop = False
        Me.pbxAe.Visible = False
        '
        'pbxAebh
        '
        Me.pbxAebh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxAebh.Image = CType(resources.GetObject("pbxAebh.Image"), System.Drawing.Image)
        Me.pbxAebh.Location = New System.Drawing.Point(6, 511)
        Me.pbxAebh.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxAebh.Name = "pbxAebh"
        Me.pbxAebh.Size = New System.Drawing.Size(10, 10)
        Me.pbxAebh.TabIndex = 635
        Me.pbxAebh.TabStop = False
        Me.pbxAebh.Visible = False
        '
        'pbxAemenosh
        '
        Me.pbxAemenosh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxAemenosh.Image = CType(resources.GetObject("pbxAemenosh.Image"), System.Drawing.Image)
        Me.pbxAemenosh.Location = New System.Drawing.Point(5, 483)
        Me.pbxAemenosh.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxAemenosh.Name = "pbxAemenosh"
        Me.pbxAemenosh.Size = New System.Drawing.Size(10, 10)
        Me.pbxAemenosh.TabIndex = 636
        Me.pbxAemenosh.TabStop = False
        Me.pbxAemenosh.Visible = False
        '
        'pbxAemenosb
        '
        Me.pbxAemenosb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxAemenosb.Image = CType(resources.GetObject("pbxAemenosb.Image"), System.Drawing.Image)
        Me.pbxAemenosb.Location = New System.Drawing.Point(5, 497)
        Me.pbxAemenosb.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxAemenosb.Name = "pbxAemenosb"
        Me.pbxAemenosb.Size = New System.Drawing.Size(10, 10)
        Me.pbxAemenosb.TabIndex = 637
        Me.pbxAemenosb.TabStop = False
        Me.pbxAemenosb.Visible = False
        '
        'lblLetreroRevisionPandeo
        '
        Me.lblLetreroRevisionPandeo.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLetreroRevisionPandeo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroRevisionPandeo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroRevisionPandeo.ForeColor = System.Drawing.Color.White
        Me.lblLetreroRevisionPandeo.Location = New System.Drawing.Point(473, 320)
        Me.lblLetreroRevisionPandeo.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroRevisionPandeo.Name = "lblLetreroRevisionPandeo"
        Me.lblLetreroRevisionPandeo.Size = New System.Drawing.Size(604, 25)
        Me.lblLetreroRevisionPandeo.TabIndex = 638
        Me.lblLetreroRevisionPandeo.Text = "Se revisa si hay Pandeo Local o no, para calcular la Resistencia con el área tota" & _
    "l o el área efectiva"
        Me.lblLetreroRevisionPandeo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroRevisionPandeo.Visible = False
        '
        'txtNx
        '
        Me.txtNx.BackColor = System.Drawing.Color.White
        Me.txtNx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNx.Location = New System.Drawing.Point(82, 207)
        Me.txtNx.Margin = New System.Windows.Forms.Padding(2)
        Me.txtNx.Name = "txtNx"
        Me.txtNx.ReadOnly = True
        Me.txtNx.Size = New System.Drawing.Size(40, 21)
        Me.txtNx.TabIndex = 640
        Me.txtNx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtNx.Visible = False
        '
        'lblNx
        '
        Me.lblNx.BackColor = System.Drawing.Color.White
        Me.lblNx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNx.Location = New System.Drawing.Point(40, 207)
        Me.lblNx.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblNx.Name = "lblNx"
        Me.lblNx.Size = New System.Drawing.Size(40, 21)
        Me.lblNx.TabIndex = 639
        Me.lblNx.Text = "n ="
        Me.lblNx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNx.Visible = False
        '
        'txtNy
        '
        Me.txtNy.BackColor = System.Drawing.Color.White
        Me.txtNy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNy.Location = New System.Drawing.Point(259, 208)
        Me.txtNy.Margin = New System.Windows.Forms.Padding(2)
        Me.txtNy.Name = "txtNy"
        Me.txtNy.ReadOnly = True
        Me.txtNy.Size = New System.Drawing.Size(40, 21)
        Me.txtNy.TabIndex = 642
        Me.txtNy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtNy.Visible = False
        '
        'lblNy
        '
        Me.lblNy.BackColor = System.Drawing.Color.White
        Me.lblNy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNy.Location = New System.Drawing.Point(217, 208)
        Me.lblNy.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblNy.Name = "lblNy"
        Me.lblNy.Size = New System.Drawing.Size(40, 21)
        Me.lblNy.TabIndex = 641
        Me.lblNy.Text = "n ="
        Me.lblNy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNy.Visible = False
        '
        'txtNz
        '
        Me.txtNz.BackColor = System.Drawing.Color.White
        Me.txtNz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNz.Location = New System.Drawing.Point(456, 208)
        Me.txtNz.Margin = New System.Windows.Forms.Padding(2)
        Me.txtNz.Name = "txtNz"
        Me.txtNz.ReadOnly = True
        Me.txtNz.Size = New System.Drawing.Size(40, 21)
        Me.txtNz.TabIndex = 644
        Me.txtNz.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtNz.Visible = False
        '
        'lblNz
        '
        Me.lblNz.BackColor = System.Drawing.Color.White
        Me.lblNz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNz.Location = New System.Drawing.Point(414, 208)
        Me.lblNz.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblNz.Name = "lblNz"
        Me.lblNz.Size = New System.Drawing.Size(40, 21)
        Me.lblNz.TabIndex = 643
        Me.lblNz.Text = "n ="
        Me.lblNz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNz.Visible = False
        '
        'lblLetreroFlexionTorsion
        '
        Me.lblLetreroFlexionTorsion.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLetreroFlexionTorsion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroFlexionTorsion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroFlexionTorsion.ForeColor = System.Drawing.Color.White
        Me.lblLetreroFlexionTorsion.Location = New System.Drawing.Point(5, 85)
        Me.lblLetreroFlexionTorsion.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroFlexionTorsion.Name = "lblLetreroFlexionTorsion"
        Me.lblLetreroFlexionTorsion.Size = New System.Drawing.Size(725, 25)
        Me.lblLetreroFlexionTorsion.TabIndex = 645
        Me.lblLetreroFlexionTorsion.Text = "Se Calculan los Esfuerzos de Pandeo por Flexión y por Torsión"
        Me.lblLetreroFlexionTorsion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroFlexionTorsion.Visible = False
        '
        'lblcmrx
        '
        Me.lblcmrx.BackColor = System.Drawing.Color.White
        Me.lblcmrx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmrx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmrx.Location = New System.Drawing.Point(1012, 3)
        Me.lblcmrx.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmrx.Name = "lblcmrx"
        Me.lblcmrx.Size = New System.Drawing.Size(28, 21)
        Me.lblcmrx.TabIndex = 648
        Me.lblcmrx.Text = "cm"
        Me.lblcmrx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtrx
        '
        Me.txtrx.BackColor = System.Drawing.Color.White
        Me.txtrx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtrx.Location = New System.Drawing.Point(971, 3)
        Me.txtrx.Margin = New System.Windows.Forms.Padding(2)
        Me.txtrx.Name = "txtrx"
        Me.txtrx.ReadOnly = True
        Me.txtrx.Size = New System.Drawing.Size(40, 21)
        Me.txtrx.TabIndex = 647
        Me.txtrx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblrx
        '
        Me.lblrx.BackColor = System.Drawing.Color.White
        Me.lblrx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblrx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrx.Location = New System.Drawing.Point(929, 3)
        Me.lblrx.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblrx.Name = "lblrx"
        Me.lblrx.Size = New System.Drawing.Size(40, 21)
        Me.lblrx.TabIndex = 646
        Me.lblrx.Text = "rx ="
        Me.lblrx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtLamdaaAlma
        '
        Me.txtLamdaaAlma.BackColor = System.Drawing.Color.White
        Me.txtLamdaaAlma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLamdaaAlma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLamdaaAlma.Location = New System.Drawing.Point(459, 454)
        Me.txtLamdaaAlma.Margin = New System.Windows.Forms.Padding(2)
        Me.txtLamdaaAlma.Name = "txtLamdaaAlma"
        Me.txtLamdaaAlma.ReadOnly = True
        Me.txtLamdaaAlma.Size = New System.Drawing.Size(52, 21)
        Me.txtLamdaaAlma.TabIndex = 652
        Me.txtLamdaaAlma.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLamdaaAlma.Visible = False
        '
        'lblcmAg
        '
        Me.lblcmAg.BackColor = System.Drawing.Color.White
        Me.lblcmAg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmAg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmAg.Location = New System.Drawing.Point(127, 617)
        Me.lblcmAg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmAg.Name = "lblcmAg"
        Me.lblcmAg.Size = New System.Drawing.Size(33, 21)
        Me.lblcmAg.TabIndex = 654
        Me.lblcmAg.Text = "cm2"
        Me.lblcmAg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmAg.Visible = False
        '
        'txtAg
        '
        Me.txtAg.BackColor = System.Drawing.Color.White
        Me.txtAg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAg.Location = New System.Drawing.Point(70, 617)
        Me.txtAg.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAg.Name = "txtAg"
        Me.txtAg.ReadOnly = True
        Me.txtAg.Size = New System.Drawing.Size(55, 21)
        Me.txtAg.TabIndex = 653
        Me.txtAg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAg.Visible = False
        '
        'lblAg
        '
        Me.lblAg.BackColor = System.Drawing.Color.White
        Me.lblAg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAg.Location = New System.Drawing.Point(31, 617)
        Me.lblAg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblAg.Name = "lblAg"
        Me.lblAg.Size = New System.Drawing.Size(38, 21)
        Me.lblAg.TabIndex = 655
        Me.lblAg.Text = "Ag ="
        Me.lblAg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAg.Visible = False
        '
        'lblLy
        '
        Me.lblLy.BackColor = System.Drawing.Color.White
        Me.lblLy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLy.Location = New System.Drawing.Point(570, 25)
        Me.lblLy.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLy.Name = "lblLy"
        Me.lblLy.Size = New System.Drawing.Size(35, 21)
        Me.lblLy.TabIndex = 483
        Me.lblLy.Text = "Ly ="
        Me.lblLy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblcmLy
        '
        Me.lblcmLy.BackColor = System.Drawing.Color.White
        Me.lblcmLy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmLy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmLy.Location = New System.Drawing.Point(652, 25)
        Me.lblcmLy.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmLy.Name = "lblcmLy"
        Me.lblcmLy.Size = New System.Drawing.Size(30, 21)
        Me.lblcmLy.TabIndex = 484
        Me.lblcmLy.Text = "cm"
        Me.lblcmLy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtLy
        '
        Me.txtLy.BackColor = System.Drawing.Color.White
        Me.txtLy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLy.Location = New System.Drawing.Point(606, 25)
        Me.txtLy.Margin = New System.Windows.Forms.Padding(2)
        Me.txtLy.Name = "txtLy"
        Me.txtLy.Size = New System.Drawing.Size(44, 21)
        Me.txtLy.TabIndex = 485
        Me.txtLy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblKy
        '
        Me.lblKy.BackColor = System.Drawing.Color.White
        Me.lblKy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKy.Location = New System.Drawing.Point(704, 25)
        Me.lblKy.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblKy.Name = "lblKy"
        Me.lblKy.Size = New System.Drawing.Size(35, 21)
        Me.lblKy.TabIndex = 488
        Me.lblKy.Text = "Ky ="
        Me.lblKy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKy
        '
        Me.txtKy.BackColor = System.Drawing.Color.White
        Me.txtKy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKy.Location = New System.Drawing.Point(740, 25)
        Me.txtKy.Margin = New System.Windows.Forms.Padding(2)
        Me.txtKy.Name = "txtKy"
        Me.txtKy.Size = New System.Drawing.Size(29, 21)
        Me.txtKy.TabIndex = 489
        Me.txtKy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtKly
        '
        Me.txtKly.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKly.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKly.Location = New System.Drawing.Point(861, 25)
        Me.txtKly.Margin = New System.Windows.Forms.Padding(2)
        Me.txtKly.Name = "txtKly"
        Me.txtKly.Size = New System.Drawing.Size(44, 21)
        Me.txtKly.TabIndex = 491
        Me.txtKly.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblKly
        '
        Me.lblKly.BackColor = System.Drawing.Color.White
        Me.lblKly.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKly.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKly.Location = New System.Drawing.Point(790, 25)
        Me.lblKly.Name = "lblKly"
        Me.lblKly.Size = New System.Drawing.Size(70, 21)
        Me.lblKly.TabIndex = 493
        Me.lblKly.Text = "KyLy / ry ="
        Me.lblKly.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLetreroInicial
        '
        Me.lblLetreroInicial.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLetreroInicial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroInicial.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroInicial.ForeColor = System.Drawing.Color.White
        Me.lblLetreroInicial.Location = New System.Drawing.Point(5, 3)
        Me.lblLetreroInicial.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroInicial.Name = "lblLetreroInicial"
        Me.lblLetreroInicial.Size = New System.Drawing.Size(538, 43)
        Me.lblLetreroInicial.TabIndex = 500
        Me.lblLetreroInicial.Text = "Las secciones doblemente simétricas IR pueden fallar al pandeo por Flexión alreded" & _
    "or de cualquiera de sus ejes de simetría, o por Torsión respecto a su eje longit" & _
    "udinal"
        Me.lblLetreroInicial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblry
        '
        Me.lblry.BackColor = System.Drawing.Color.White
        Me.lblry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblry.Location = New System.Drawing.Point(929, 25)
        Me.lblry.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblry.Name = "lblry"
        Me.lblry.Size = New System.Drawing.Size(40, 21)
        Me.lblry.TabIndex = 649
        Me.lblry.Text = "ry ="
        Me.lblry.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtry
        '
        Me.txtry.BackColor = System.Drawing.Color.White
        Me.txtry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtry.Location = New System.Drawing.Point(971, 25)
        Me.txtry.Margin = New System.Windows.Forms.Padding(2)
        Me.txtry.Name = "txtry"
        Me.txtry.ReadOnly = True
        Me.txtry.Size = New System.Drawing.Size(40, 21)
        Me.txtry.TabIndex = 650
        Me.txtry.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcmry
        '
        Me.lblcmry.BackColor = System.Drawing.Color.White
        Me.lblcmry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmry.Location = New System.Drawing.Point(1012, 25)
        Me.lblcmry.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmry.Name = "lblcmry"
        Me.lblcmry.Size = New System.Drawing.Size(28, 21)
        Me.lblcmry.TabIndex = 651
        Me.lblcmry.Text = "cm"
        Me.lblcmry.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmCompresionNTC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1084, 662)
        Me.Controls.Add(Me.lblAg)
        Me.Controls.Add(Me.lblcmAg)
        Me.Controls.Add(Me.txtAg)
        Me.Controls.Add(Me.txtLamdaaAlma)
        Me.Controls.Add(Me.lblcmry)
        Me.Controls.Add(Me.txtry)
        Me.Controls.Add(Me.lblry)
        Me.Controls.Add(Me.lblcmrx)
        Me.Controls.Add(Me.txtrx)
        Me.Controls.Add(Me.lblrx)
        Me.Controls.Add(Me.lblLetreroFlexionTorsion)
        Me.Controls.Add(Me.txtNz)
        Me.Controls.Add(Me.lblNz)
        Me.Controls.Add(Me.txtNy)
        Me.Controls.Add(Me.lblNy)
        Me.Controls.Add(Me.txtNx)
        Me.Controls.Add(Me.lblNx)
        Me.Controls.Add(Me.lblLetreroRevisionPandeo)
        Me.Controls.Add(Me.pbxAemenosb)
        Me.Controls.Add(Me.pbxAemenosh)
        Me.Controls.Add(Me.pbxAebh)
        Me.Controls.Add(Me.lblcmAe)
        Me.Controls.Add(Me.txtAe)
        Me.Controls.Add(Me.pbxAe)
        Me.Controls.Add(Me.lblLetreroRoAlma)
        Me.Controls.Add(Me.lblLetrero673menorA)
        Me.Controls.Add(Me.pbx673A)
        Me.Controls.Add(Me.lblLetreroLamdaA)
        Me.Controls.Add(Me.lblcmrob)
        Me.Controls.Add(Me.txtrob)
        Me.Controls.Add(Me.lblLetreroRoPatin)
        Me.Controls.Add(Me.pbxbeigual)
        Me.Controls.Add(Me.lblRevisionPandeoLocal)
        Me.Controls.Add(Me.pbxbeb)
        Me.Controls.Add(Me.lblcmbeb)
        Me.Controls.Add(Me.txtbeb)
        Me.Controls.Add(Me.pbxheh)
        Me.Controls.Add(Me.lblcmheh)
        Me.Controls.Add(Me.txtheh)
        Me.Controls.Add(Me.pbxroa)
        Me.Controls.Add(Me.lblcmroa)
        Me.Controls.Add(Me.txtroa)
        Me.Controls.Add(Me.pbxrob)
        Me.Controls.Add(Me.txtroAlma)
        Me.Controls.Add(Me.pbxroAlma)
        Me.Controls.Add(Me.txtropatin)
        Me.Controls.Add(Me.pbxropatin)
        Me.Controls.Add(Me.pbx673mayor)
        Me.Controls.Add(Me.pbx673menor)
        Me.Controls.Add(Me.lblcmta)
        Me.Controls.Add(Me.txtta)
        Me.Controls.Add(Me.lblta)
        Me.Controls.Add(Me.lblcmtp)
        Me.Controls.Add(Me.txttp)
        Me.Controls.Add(Me.lbltp)
        Me.Controls.Add(Me.lblcmbp)
        Me.Controls.Add(Me.txtbp)
        Me.Controls.Add(Me.lblBp)
        Me.Controls.Add(Me.pbxRcAg)
        Me.Controls.Add(Me.pbxRcAe)
        Me.Controls.Add(Me.txtXz)
        Me.Controls.Add(Me.pbxXz)
        Me.Controls.Add(Me.txtXy)
        Me.Controls.Add(Me.pbxXy)
        Me.Controls.Add(Me.pbxFey)
        Me.Controls.Add(Me.lblcmFeyInt)
        Me.Controls.Add(Me.txtFeyInt)
        Me.Controls.Add(Me.lblcmFey)
        Me.Controls.Add(Me.txtFey)
        Me.Controls.Add(Me.txtXx)
        Me.Controls.Add(Me.pbxXx)
        Me.Controls.Add(Me.pbxRc)
        Me.Controls.Add(Me.lblEsfuerzoMenorX)
        Me.Controls.Add(Me.pbxFex)
        Me.Controls.Add(Me.lblResistenciaMaxima)
        Me.Controls.Add(Me.lblcmRcInt)
        Me.Controls.Add(Me.txtRcInt)
        Me.Controls.Add(Me.lblcmRc)
        Me.Controls.Add(Me.txtRc)
        Me.Controls.Add(Me.lblFnCompresion)
        Me.Controls.Add(Me.lblLetrero673MenorB)
        Me.Controls.Add(Me.lblcmPnInt)
        Me.Controls.Add(Me.txtPnInt)
        Me.Controls.Add(Me.lblcmPn)
        Me.Controls.Add(Me.txtPn)
        Me.Controls.Add(Me.txtLamdaaPatines)
        Me.Controls.Add(Me.pbx673)
        Me.Controls.Add(Me.pbxLamdaaAlma)
        Me.Controls.Add(Me.pbxPn)
        Me.Controls.Add(Me.pbxLamdaaPatines)
        Me.Controls.Add(Me.btnAdelante)
        Me.Controls.Add(Me.lblLetreroLamdaP)
        Me.Controls.Add(Me.lblCalculaAe)
        Me.Controls.Add(Me.lblPandeoLocal)
        Me.Controls.Add(Me.lblXmin)
        Me.Controls.Add(Me.txtXMin)
        Me.Controls.Add(Me.lblcmFezInt)
        Me.Controls.Add(Me.txtFezInt)
        Me.Controls.Add(Me.lblcmFez)
        Me.Controls.Add(Me.txtFez)
        Me.Controls.Add(Me.pbxFez)
        Me.Controls.Add(Me.lblLetreroPandeoFlexion)
        Me.Controls.Add(Me.lblLetreroInicial)
        Me.Controls.Add(Me.lblcmFexInt)
        Me.Controls.Add(Me.txtFexInt)
        Me.Controls.Add(Me.lblcmFex)
        Me.Controls.Add(Me.txtFex)
        Me.Controls.Add(Me.lblKly)
        Me.Controls.Add(Me.lblKLx)
        Me.Controls.Add(Me.txtKly)
        Me.Controls.Add(Me.txtKlx)
        Me.Controls.Add(Me.txtKy)
        Me.Controls.Add(Me.lblKy)
        Me.Controls.Add(Me.txtKx)
        Me.Controls.Add(Me.lblKx)
        Me.Controls.Add(Me.txtLy)
        Me.Controls.Add(Me.lblcmLy)
        Me.Controls.Add(Me.lblLy)
        Me.Controls.Add(Me.txtLx)
        Me.Controls.Add(Me.lblcmLx)
        Me.Controls.Add(Me.lblLx)
        Me.Controls.Add(Me.lblcmh)
        Me.Controls.Add(Me.txth)
        Me.Controls.Add(Me.lblh)
        Me.Controls.Add(Me.lblPandeoAlma)
        Me.Controls.Add(Me.lblCalculaQs)
        Me.Controls.Add(Me.txthta)
        Me.Controls.Add(Me.pbxhta)
        Me.Controls.Add(Me.pbxbtp)
        Me.Controls.Add(Me.txtbtp)
        Me.Controls.Add(Me.lblRelacionesSeccion)
        Me.Controls.Add(Me.lblLetreroAnchoEspesor)
        Me.Controls.Add(Me.txtLra)
        Me.Controls.Add(Me.txtLpp)
        Me.Controls.Add(Me.pbxLra)
        Me.Controls.Add(Me.pbxLpp)
        Me.Name = "frmCompresionNTC"
        Me.Text = "frmCompresionNTC"
        CType(Me.pbxRc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxFex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx673, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLamdaaAlma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxPn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLamdaaPatines, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxFez, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxhta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxbtp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLpp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxXx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxXy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxFey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxXz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxRcAe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxRcAg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx673menor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx673mayor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxropatin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxroAlma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxrob, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxroa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxheh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxbeb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxbeigual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx673A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxAe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxAebh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxAemenosh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxAemenosb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

Partial Class frmCompresionAISC
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCompresionAISC))
        Me.pbxLrp = New System.Windows.Forms.PictureBox()
        Me.pbxLra = New System.Windows.Forms.PictureBox()
        Me.txtLpp = New System.Windows.Forms.TextBox()
        Me.txtLra = New System.Windows.Forms.TextBox()
        Me.lblRelacionesSeccion = New System.Windows.Forms.Label()
        Me.txtbtp = New System.Windows.Forms.TextBox()
        Me.pbxbtp = New System.Windows.Forms.PictureBox()
        Me.pbxhta = New System.Windows.Forms.PictureBox()
        Me.txthta = New System.Windows.Forms.TextBox()
        Me.lblPandeoLocalPatines = New System.Windows.Forms.Label()
        Me.lblPandeoAlma = New System.Windows.Forms.Label()
        Me.lblcmh = New System.Windows.Forms.Label()
        Me.txth = New System.Windows.Forms.TextBox()
        Me.lblhalma = New System.Windows.Forms.Label()
        Me.lblKly = New System.Windows.Forms.Label()
        Me.lblKLx = New System.Windows.Forms.Label()
        Me.txtKly = New System.Windows.Forms.TextBox()
        Me.txtKlx = New System.Windows.Forms.TextBox()
        Me.txtLy = New System.Windows.Forms.TextBox()
        Me.lblcmLy = New System.Windows.Forms.Label()
        Me.lblLy = New System.Windows.Forms.Label()
        Me.txtLx = New System.Windows.Forms.TextBox()
        Me.lblcmLx = New System.Windows.Forms.Label()
        Me.lblLx = New System.Windows.Forms.Label()
        Me.lblcmFexyInt = New System.Windows.Forms.Label()
        Me.txtFexyInt = New System.Windows.Forms.TextBox()
        Me.lblcmFexy = New System.Windows.Forms.Label()
        Me.txtFexy = New System.Windows.Forms.TextBox()
        Me.pbxFey = New System.Windows.Forms.PictureBox()
        Me.lblEsfuerzoTorsion = New System.Windows.Forms.Label()
        Me.lblLetreroInicial = New System.Windows.Forms.Label()
        Me.lblLetreroPandeoFlexion = New System.Windows.Forms.Label()
        Me.lblEsfuerzoFlexion = New System.Windows.Forms.Label()
        Me.lblcmFezInt = New System.Windows.Forms.Label()
        Me.txtFezInt = New System.Windows.Forms.TextBox()
        Me.lblcmFez = New System.Windows.Forms.Label()
        Me.txtFez = New System.Windows.Forms.TextBox()
        Me.pbxFez = New System.Windows.Forms.PictureBox()
        Me.lblPandeo = New System.Windows.Forms.Label()
        Me.lblcmFeInt = New System.Windows.Forms.Label()
        Me.txtFeInt = New System.Windows.Forms.TextBox()
        Me.lblcmFe = New System.Windows.Forms.Label()
        Me.txtFe = New System.Windows.Forms.TextBox()
        Me.lblFe = New System.Windows.Forms.Label()
        Me.lblPandeoLocal = New System.Windows.Forms.Label()
        Me.lblcmhe = New System.Windows.Forms.Label()
        Me.txthe = New System.Windows.Forms.TextBox()
        Me.lblcmAe = New System.Windows.Forms.Label()
        Me.txtAe = New System.Windows.Forms.TextBox()
        Me.pbxAe = New System.Windows.Forms.PictureBox()
        Me.btnAdelante = New System.Windows.Forms.Button()
        Me.lblcmPnInt = New System.Windows.Forms.Label()
        Me.txtPnInt = New System.Windows.Forms.TextBox()
        Me.lblcmPn = New System.Windows.Forms.Label()
        Me.txtPn = New System.Windows.Forms.TextBox()
        Me.lblcmFcr658Int = New System.Windows.Forms.Label()
        Me.txtFcr658Int = New System.Windows.Forms.TextBox()
        Me.lblcmFcr658 = New System.Windows.Forms.Label()
        Me.txtFcr658 = New System.Windows.Forms.TextBox()
        Me.lblcmFcr87Int = New System.Windows.Forms.Label()
        Me.txtFcr87Int = New System.Windows.Forms.TextBox()
        Me.lblcmFcr87 = New System.Windows.Forms.Label()
        Me.txtFcr87 = New System.Windows.Forms.TextBox()
        Me.txtLimite = New System.Windows.Forms.TextBox()
        Me.pbxlimite = New System.Windows.Forms.PictureBox()
        Me.pbxFcr87 = New System.Windows.Forms.PictureBox()
        Me.pbxPn = New System.Windows.Forms.PictureBox()
        Me.pbxFcr658 = New System.Windows.Forms.PictureBox()
        Me.lblLetreroFcrMenor = New System.Windows.Forms.Label()
        Me.lblLetreroFcrMayor = New System.Windows.Forms.Label()
        Me.lblRnCompresion = New System.Windows.Forms.Label()
        Me.lblcmRcInt = New System.Windows.Forms.Label()
        Me.txtRcInt = New System.Windows.Forms.TextBox()
        Me.lblcmRc = New System.Windows.Forms.Label()
        Me.txtRc = New System.Windows.Forms.TextBox()
        Me.lblResistenciaMaxima = New System.Windows.Forms.Label()
        Me.pbxFexy = New System.Windows.Forms.PictureBox()
        Me.pbxLimiteQMayor = New System.Windows.Forms.PictureBox()
        Me.pbxLimiteQmenor = New System.Windows.Forms.PictureBox()
        Me.pbxLimiteMenor = New System.Windows.Forms.PictureBox()
        Me.pbxLimiteMayor = New System.Windows.Forms.PictureBox()
        Me.pbxLimiteQz = New System.Windows.Forms.PictureBox()
        Me.pbxLimiteZz = New System.Windows.Forms.PictureBox()
        Me.pbxQs2 = New System.Windows.Forms.PictureBox()
        Me.txtbe = New System.Windows.Forms.TextBox()
        Me.pbxQs1 = New System.Windows.Forms.PictureBox()
        Me.txtFelp = New System.Windows.Forms.TextBox()
        Me.pbxLamdapLamdarp = New System.Windows.Forms.PictureBox()
        Me.pbxFelp = New System.Windows.Forms.PictureBox()
        Me.pbxb2tmayor = New System.Windows.Forms.PictureBox()
        Me.pbxb2tmenor = New System.Windows.Forms.PictureBox()
        Me.pbxbe = New System.Windows.Forms.PictureBox()
        Me.lblEsfuerzoPandeo = New System.Windows.Forms.Label()
        Me.pbxFex = New System.Windows.Forms.PictureBox()
        Me.pbxFcrQ = New System.Windows.Forms.PictureBox()
        Me.pbxFcrsinQ = New System.Windows.Forms.PictureBox()
        Me.pbxRc = New System.Windows.Forms.PictureBox()
        Me.txtLamdaaLamdara = New System.Windows.Forms.TextBox()
        Me.pbxLamdaaLamdara = New System.Windows.Forms.PictureBox()
        Me.lblLetreroFcr = New System.Windows.Forms.Label()
        Me.lblLimitePatin = New System.Windows.Forms.Label()
        Me.lblLimiteAlma = New System.Windows.Forms.Label()
        Me.txtLamdapLamdarp = New System.Windows.Forms.TextBox()
        Me.pbxLamdaPmenor = New System.Windows.Forms.PictureBox()
        Me.pbxLamdaPMayor = New System.Windows.Forms.PictureBox()
        Me.lblc1patin = New System.Windows.Forms.Label()
        Me.lblc2Patin = New System.Windows.Forms.Label()
        Me.lblConstantesCpatines = New System.Windows.Forms.Label()
        Me.lblConstantesCAlma = New System.Windows.Forms.Label()
        Me.lblc2Alma = New System.Windows.Forms.Label()
        Me.lblc1Alma = New System.Windows.Forms.Label()
        Me.pbxFela = New System.Windows.Forms.PictureBox()
        Me.txtFela = New System.Windows.Forms.TextBox()
        Me.txtFelpInt = New System.Windows.Forms.TextBox()
        Me.lblcmFelpInt = New System.Windows.Forms.Label()
        Me.lblcmFelp = New System.Windows.Forms.Label()
        Me.lblcmFelaInt = New System.Windows.Forms.Label()
        Me.lblcmFela = New System.Windows.Forms.Label()
        Me.txtFelaInt = New System.Windows.Forms.TextBox()
        Me.lblcmbe = New System.Windows.Forms.Label()
        Me.pbxhe = New System.Windows.Forms.PictureBox()
        Me.lblcmb = New System.Windows.Forms.Label()
        Me.txtb = New System.Windows.Forms.TextBox()
        Me.lblbpatin = New System.Windows.Forms.Label()
        Me.pbxAeAlma = New System.Windows.Forms.PictureBox()
        Me.pbxAePatinAlma = New System.Windows.Forms.PictureBox()
        Me.pbxPnAg = New System.Windows.Forms.PictureBox()
        Me.pbxPnAe = New System.Windows.Forms.PictureBox()
        Me.lblLetreroCalculoLocalPatin = New System.Windows.Forms.Label()
        Me.lblCalculobe = New System.Windows.Forms.Label()
        Me.lblCalculohe = New System.Windows.Forms.Label()
        Me.lblLetreroCalculoLocalAlma = New System.Windows.Forms.Label()
        Me.lblCalculoAeAlma = New System.Windows.Forms.Label()
        Me.lblRevisionPatin = New System.Windows.Forms.Label()
        Me.lblRevisionAlma = New System.Windows.Forms.Label()
        Me.pbxAePatin = New System.Windows.Forms.PictureBox()
        Me.lblcmAg = New System.Windows.Forms.Label()
        Me.txtAg = New System.Windows.Forms.TextBox()
        Me.lblAg = New System.Windows.Forms.Label()
        Me.grbMedidas = New System.Windows.Forms.GroupBox()
        Me.lblh2 = New System.Windows.Forms.Label()
        Me.lblh = New System.Windows.Forms.Label()
        Me.lblh1 = New System.Windows.Forms.Label()
        Me.lbltp2 = New System.Windows.Forms.Label()
        Me.lblta2 = New System.Windows.Forms.Label()
        Me.lblb1 = New System.Windows.Forms.Label()
        Me.lblb = New System.Windows.Forms.Label()
        Me.lblb2 = New System.Windows.Forms.Label()
        Me.lblta = New System.Windows.Forms.Label()
        Me.lbld2 = New System.Windows.Forms.Label()
        Me.lblta1 = New System.Windows.Forms.Label()
        Me.lbltp1 = New System.Windows.Forms.Label()
        Me.lbld = New System.Windows.Forms.Label()
        Me.lbltp = New System.Windows.Forms.Label()
        Me.lbld1 = New System.Windows.Forms.Label()
        Me.pbxLamdaaLamenor = New System.Windows.Forms.PictureBox()
        Me.pbxpbxLamdaaLamayor = New System.Windows.Forms.PictureBox()
        CType(Me.pbxLrp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxbtp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxhta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxFey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxFez, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxAe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxlimite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxFcr87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxPn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxFcr658, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxFexy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLimiteQMayor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLimiteQmenor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLimiteMenor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLimiteMayor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLimiteQz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLimiteZz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxQs2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxQs1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLamdapLamdarp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxFelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxb2tmayor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxb2tmenor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxbe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxFex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxFcrQ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxFcrsinQ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxRc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLamdaaLamdara, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLamdaPmenor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLamdaPMayor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxFela, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxhe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxAeAlma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxAePatinAlma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxPnAg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxPnAe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxAePatin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbMedidas.SuspendLayout()
        CType(Me.pbxLamdaaLamenor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxpbxLamdaaLamayor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pbxLrp
        '
        Me.pbxLrp.BackColor = System.Drawing.Color.White
        Me.pbxLrp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLrp.Image = CType(resources.GetObject("pbxLrp.Image"), System.Drawing.Image)
        Me.pbxLrp.Location = New System.Drawing.Point(662, 47)
        Me.pbxLrp.Name = "pbxLrp"
        Me.pbxLrp.Size = New System.Drawing.Size(125, 34)
        Me.pbxLrp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLrp.TabIndex = 260
        Me.pbxLrp.TabStop = False
        Me.pbxLrp.Visible = False
        '
        'pbxLra
        '
        Me.pbxLra.BackColor = System.Drawing.Color.White
        Me.pbxLra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLra.Image = CType(resources.GetObject("pbxLra.Image"), System.Drawing.Image)
        Me.pbxLra.Location = New System.Drawing.Point(663, 83)
        Me.pbxLra.Name = "pbxLra"
        Me.pbxLra.Size = New System.Drawing.Size(122, 34)
        Me.pbxLra.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLra.TabIndex = 261
        Me.pbxLra.TabStop = False
        Me.pbxLra.Visible = False
        '
        'txtLpp
        '
        Me.txtLpp.BackColor = System.Drawing.Color.White
        Me.txtLpp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLpp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLpp.Location = New System.Drawing.Point(789, 55)
        Me.txtLpp.Name = "txtLpp"
        Me.txtLpp.ReadOnly = True
        Me.txtLpp.Size = New System.Drawing.Size(46, 21)
        Me.txtLpp.TabIndex = 262
        Me.txtLpp.Text = "13.49"
        Me.txtLpp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLpp.Visible = False
        '
        'txtLra
        '
        Me.txtLra.BackColor = System.Drawing.Color.White
        Me.txtLra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLra.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLra.Location = New System.Drawing.Point(788, 90)
        Me.txtLra.Name = "txtLra"
        Me.txtLra.ReadOnly = True
        Me.txtLra.Size = New System.Drawing.Size(46, 21)
        Me.txtLra.TabIndex = 263
        Me.txtLra.Text = "35.90"
        Me.txtLra.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLra.Visible = False
        '
        'lblRelacionesSeccion
        '
        Me.lblRelacionesSeccion.BackColor = System.Drawing.Color.DarkBlue
        Me.lblRelacionesSeccion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRelacionesSeccion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRelacionesSeccion.ForeColor = System.Drawing.Color.White
        Me.lblRelacionesSeccion.Location = New System.Drawing.Point(983, 61)
        Me.lblRelacionesSeccion.Name = "lblRelacionesSeccion"
        Me.lblRelacionesSeccion.Size = New System.Drawing.Size(80, 38)
        Me.lblRelacionesSeccion.TabIndex = 266
        Me.lblRelacionesSeccion.Text = "Relaciones Sección"
        Me.lblRelacionesSeccion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRelacionesSeccion.Visible = False
        '
        'txtbtp
        '
        Me.txtbtp.BackColor = System.Drawing.Color.White
        Me.txtbtp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbtp.Location = New System.Drawing.Point(932, 55)
        Me.txtbtp.Margin = New System.Windows.Forms.Padding(2)
        Me.txtbtp.Name = "txtbtp"
        Me.txtbtp.ReadOnly = True
        Me.txtbtp.Size = New System.Drawing.Size(46, 21)
        Me.txtbtp.TabIndex = 268
        Me.txtbtp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtbtp.Visible = False
        '
        'pbxbtp
        '
        Me.pbxbtp.BackColor = System.Drawing.Color.White
        Me.pbxbtp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxbtp.Image = CType(resources.GetObject("pbxbtp.Image"), System.Drawing.Image)
        Me.pbxbtp.Location = New System.Drawing.Point(841, 51)
        Me.pbxbtp.Name = "pbxbtp"
        Me.pbxbtp.Size = New System.Drawing.Size(89, 30)
        Me.pbxbtp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxbtp.TabIndex = 269
        Me.pbxbtp.TabStop = False
        Me.pbxbtp.Visible = False
        '
        'pbxhta
        '
        Me.pbxhta.BackColor = System.Drawing.Color.White
        Me.pbxhta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxhta.Image = CType(resources.GetObject("pbxhta.Image"), System.Drawing.Image)
        Me.pbxhta.Location = New System.Drawing.Point(841, 85)
        Me.pbxhta.Name = "pbxhta"
        Me.pbxhta.Size = New System.Drawing.Size(89, 29)
        Me.pbxhta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxhta.TabIndex = 270
        Me.pbxhta.TabStop = False
        Me.pbxhta.Visible = False
        '
        'txthta
        '
        Me.txthta.BackColor = System.Drawing.Color.White
        Me.txthta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txthta.Location = New System.Drawing.Point(932, 88)
        Me.txthta.Margin = New System.Windows.Forms.Padding(2)
        Me.txthta.Name = "txthta"
        Me.txthta.ReadOnly = True
        Me.txthta.Size = New System.Drawing.Size(46, 21)
        Me.txthta.TabIndex = 271
        Me.txthta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txthta.Visible = False
        '
        'lblPandeoLocalPatines
        '
        Me.lblPandeoLocalPatines.BackColor = System.Drawing.Color.DarkBlue
        Me.lblPandeoLocalPatines.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPandeoLocalPatines.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPandeoLocalPatines.ForeColor = System.Drawing.Color.White
        Me.lblPandeoLocalPatines.Location = New System.Drawing.Point(585, 129)
        Me.lblPandeoLocalPatines.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPandeoLocalPatines.Name = "lblPandeoLocalPatines"
        Me.lblPandeoLocalPatines.Size = New System.Drawing.Size(344, 40)
        Me.lblPandeoLocalPatines.TabIndex = 272
        Me.lblPandeoLocalPatines.Text = "La relación b / t del patín es mayor que el límite, puede existir pandeo local, s" & _
    "e revisará la relación de esfuerzos"
        Me.lblPandeoLocalPatines.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPandeoLocalPatines.Visible = False
        '
        'lblPandeoAlma
        '
        Me.lblPandeoAlma.BackColor = System.Drawing.Color.DarkBlue
        Me.lblPandeoAlma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPandeoAlma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPandeoAlma.ForeColor = System.Drawing.Color.White
        Me.lblPandeoAlma.Location = New System.Drawing.Point(583, 362)
        Me.lblPandeoAlma.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPandeoAlma.Name = "lblPandeoAlma"
        Me.lblPandeoAlma.Size = New System.Drawing.Size(344, 40)
        Me.lblPandeoAlma.TabIndex = 273
        Me.lblPandeoAlma.Text = "La relación h / t del alma es mayor que el límite, puede existir pandeo local, se" & _
    " revisará la relación de esfuerzos"
        Me.lblPandeoAlma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPandeoAlma.Visible = False
        '
        'lblcmh
        '
        Me.lblcmh.BackColor = System.Drawing.Color.White
        Me.lblcmh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmh.Location = New System.Drawing.Point(1010, 504)
        Me.lblcmh.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmh.Name = "lblcmh"
        Me.lblcmh.Size = New System.Drawing.Size(28, 21)
        Me.lblcmh.TabIndex = 276
        Me.lblcmh.Text = "cm"
        Me.lblcmh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmh.Visible = False
        '
        'txth
        '
        Me.txth.BackColor = System.Drawing.Color.White
        Me.txth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txth.Location = New System.Drawing.Point(969, 504)
        Me.txth.Margin = New System.Windows.Forms.Padding(2)
        Me.txth.Name = "txth"
        Me.txth.ReadOnly = True
        Me.txth.Size = New System.Drawing.Size(40, 21)
        Me.txth.TabIndex = 275
        Me.txth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txth.Visible = False
        '
        'lblhalma
        '
        Me.lblhalma.BackColor = System.Drawing.Color.White
        Me.lblhalma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblhalma.Location = New System.Drawing.Point(927, 504)
        Me.lblhalma.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblhalma.Name = "lblhalma"
        Me.lblhalma.Size = New System.Drawing.Size(40, 21)
        Me.lblhalma.TabIndex = 274
        Me.lblhalma.Text = "h ="
        Me.lblhalma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblhalma.Visible = False
        '
        'lblKly
        '
        Me.lblKly.BackColor = System.Drawing.Color.White
        Me.lblKly.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKly.Location = New System.Drawing.Point(303, 131)
        Me.lblKly.Name = "lblKly"
        Me.lblKly.Size = New System.Drawing.Size(60, 21)
        Me.lblKly.TabIndex = 290
        Me.lblKly.Text = "Lcy / ry ="
        Me.lblKly.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKLx
        '
        Me.lblKLx.BackColor = System.Drawing.Color.White
        Me.lblKLx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKLx.Location = New System.Drawing.Point(303, 108)
        Me.lblKLx.Name = "lblKLx"
        Me.lblKLx.Size = New System.Drawing.Size(60, 21)
        Me.lblKLx.TabIndex = 289
        Me.lblKLx.Text = "Lcx / rx ="
        Me.lblKLx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKly
        '
        Me.txtKly.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKly.Location = New System.Drawing.Point(365, 131)
        Me.txtKly.Margin = New System.Windows.Forms.Padding(2)
        Me.txtKly.Name = "txtKly"
        Me.txtKly.Size = New System.Drawing.Size(44, 21)
        Me.txtKly.TabIndex = 288
        Me.txtKly.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtKlx
        '
        Me.txtKlx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKlx.Location = New System.Drawing.Point(365, 108)
        Me.txtKlx.Margin = New System.Windows.Forms.Padding(2)
        Me.txtKlx.Name = "txtKlx"
        Me.txtKlx.Size = New System.Drawing.Size(44, 21)
        Me.txtKlx.TabIndex = 287
        Me.txtKlx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLy
        '
        Me.txtLy.BackColor = System.Drawing.Color.White
        Me.txtLy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLy.Location = New System.Drawing.Point(222, 131)
        Me.txtLy.Margin = New System.Windows.Forms.Padding(2)
        Me.txtLy.Name = "txtLy"
        Me.txtLy.Size = New System.Drawing.Size(44, 21)
        Me.txtLy.TabIndex = 282
        Me.txtLy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcmLy
        '
        Me.lblcmLy.BackColor = System.Drawing.Color.White
        Me.lblcmLy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmLy.Location = New System.Drawing.Point(268, 131)
        Me.lblcmLy.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmLy.Name = "lblcmLy"
        Me.lblcmLy.Size = New System.Drawing.Size(30, 21)
        Me.lblcmLy.TabIndex = 281
        Me.lblcmLy.Text = "cm"
        Me.lblcmLy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLy
        '
        Me.lblLy.BackColor = System.Drawing.Color.White
        Me.lblLy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLy.Location = New System.Drawing.Point(182, 131)
        Me.lblLy.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLy.Name = "lblLy"
        Me.lblLy.Size = New System.Drawing.Size(38, 21)
        Me.lblLy.TabIndex = 280
        Me.lblLy.Text = "Lcy ="
        Me.lblLy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtLx
        '
        Me.txtLx.BackColor = System.Drawing.Color.White
        Me.txtLx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLx.Location = New System.Drawing.Point(222, 108)
        Me.txtLx.Margin = New System.Windows.Forms.Padding(2)
        Me.txtLx.Name = "txtLx"
        Me.txtLx.Size = New System.Drawing.Size(44, 21)
        Me.txtLx.TabIndex = 279
        Me.txtLx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcmLx
        '
        Me.lblcmLx.BackColor = System.Drawing.Color.White
        Me.lblcmLx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmLx.Location = New System.Drawing.Point(268, 108)
        Me.lblcmLx.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmLx.Name = "lblcmLx"
        Me.lblcmLx.Size = New System.Drawing.Size(30, 21)
        Me.lblcmLx.TabIndex = 278
        Me.lblcmLx.Text = "cm"
        Me.lblcmLx.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblLx
        '
        Me.lblLx.BackColor = System.Drawing.Color.White
        Me.lblLx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLx.Location = New System.Drawing.Point(182, 108)
        Me.lblLx.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLx.Name = "lblLx"
        Me.lblLx.Size = New System.Drawing.Size(38, 21)
        Me.lblLx.TabIndex = 277
        Me.lblLx.Text = "Lcx ="
        Me.lblLx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblcmFexyInt
        '
        Me.lblcmFexyInt.BackColor = System.Drawing.Color.White
        Me.lblcmFexyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFexyInt.Location = New System.Drawing.Point(384, 223)
        Me.lblcmFexyInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFexyInt.Name = "lblcmFexyInt"
        Me.lblcmFexyInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFexyInt.TabIndex = 296
        Me.lblcmFexyInt.Text = "MPa"
        Me.lblcmFexyInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmFexyInt.Visible = False
        '
        'txtFexyInt
        '
        Me.txtFexyInt.BackColor = System.Drawing.Color.White
        Me.txtFexyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFexyInt.Location = New System.Drawing.Point(330, 223)
        Me.txtFexyInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFexyInt.Name = "txtFexyInt"
        Me.txtFexyInt.ReadOnly = True
        Me.txtFexyInt.Size = New System.Drawing.Size(52, 21)
        Me.txtFexyInt.TabIndex = 295
        Me.txtFexyInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFexyInt.Visible = False
        '
        'lblcmFexy
        '
        Me.lblcmFexy.BackColor = System.Drawing.Color.White
        Me.lblcmFexy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFexy.Location = New System.Drawing.Point(384, 200)
        Me.lblcmFexy.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFexy.Name = "lblcmFexy"
        Me.lblcmFexy.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFexy.TabIndex = 294
        Me.lblcmFexy.Text = "kg/cm2"
        Me.lblcmFexy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmFexy.Visible = False
        '
        'txtFexy
        '
        Me.txtFexy.BackColor = System.Drawing.Color.White
        Me.txtFexy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFexy.Location = New System.Drawing.Point(330, 200)
        Me.txtFexy.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFexy.Name = "txtFexy"
        Me.txtFexy.ReadOnly = True
        Me.txtFexy.Size = New System.Drawing.Size(52, 21)
        Me.txtFexy.TabIndex = 293
        Me.txtFexy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFexy.Visible = False
        '
        'pbxFey
        '
        Me.pbxFey.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxFey.Image = CType(resources.GetObject("pbxFey.Image"), System.Drawing.Image)
        Me.pbxFey.Location = New System.Drawing.Point(61, 647)
        Me.pbxFey.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxFey.Name = "pbxFey"
        Me.pbxFey.Size = New System.Drawing.Size(10, 10)
        Me.pbxFey.TabIndex = 292
        Me.pbxFey.TabStop = False
        Me.pbxFey.Visible = False
        '
        'lblEsfuerzoTorsion
        '
        Me.lblEsfuerzoTorsion.BackColor = System.Drawing.Color.DarkBlue
        Me.lblEsfuerzoTorsion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEsfuerzoTorsion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEsfuerzoTorsion.ForeColor = System.Drawing.Color.White
        Me.lblEsfuerzoTorsion.Location = New System.Drawing.Point(4, 285)
        Me.lblEsfuerzoTorsion.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblEsfuerzoTorsion.Name = "lblEsfuerzoTorsion"
        Me.lblEsfuerzoTorsion.Size = New System.Drawing.Size(141, 40)
        Me.lblEsfuerzoTorsion.TabIndex = 310
        Me.lblEsfuerzoTorsion.Text = "Cálculo del esfuerzo al pandeo por torsión"
        Me.lblEsfuerzoTorsion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEsfuerzoTorsion.Visible = False
        '
        'lblLetreroInicial
        '
        Me.lblLetreroInicial.BackColor = System.Drawing.Color.Green
        Me.lblLetreroInicial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroInicial.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroInicial.ForeColor = System.Drawing.Color.White
        Me.lblLetreroInicial.Location = New System.Drawing.Point(12, 26)
        Me.lblLetreroInicial.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroInicial.Name = "lblLetreroInicial"
        Me.lblLetreroInicial.Size = New System.Drawing.Size(399, 55)
        Me.lblLetreroInicial.TabIndex = 311
        Me.lblLetreroInicial.Text = "Las secciones doblemente simétricas IR pueden fallar al pandeo por Flexión alrede" & _
    "dor de cualquiera de sus ejes de simetría, o por Torsión respecto a su eje longit" & _
    "udinal"
        Me.lblLetreroInicial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLetreroPandeoFlexion
        '
        Me.lblLetreroPandeoFlexion.BackColor = System.Drawing.Color.DarkBlue
        Me.lblLetreroPandeoFlexion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroPandeoFlexion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroPandeoFlexion.ForeColor = System.Drawing.Color.White
        Me.lblLetreroPandeoFlexion.Location = New System.Drawing.Point(7, 91)
        Me.lblLetreroPandeoFlexion.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroPandeoFlexion.Name = "lblLetreroPandeoFlexion"
        Me.lblLetreroPandeoFlexion.Size = New System.Drawing.Size(166, 80)
        Me.lblLetreroPandeoFlexion.TabIndex = 312
        Me.lblLetreroPandeoFlexion.Text = "El pandeo por Flexión se presentará respecto al eje que tiene la relación de esbe" & _
    "ltez Lc / r mayor"
        Me.lblLetreroPandeoFlexion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEsfuerzoFlexion
        '
        Me.lblEsfuerzoFlexion.BackColor = System.Drawing.Color.DarkBlue
        Me.lblEsfuerzoFlexion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEsfuerzoFlexion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEsfuerzoFlexion.ForeColor = System.Drawing.Color.White
        Me.lblEsfuerzoFlexion.Location = New System.Drawing.Point(16, 198)
        Me.lblEsfuerzoFlexion.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblEsfuerzoFlexion.Name = "lblEsfuerzoFlexion"
        Me.lblEsfuerzoFlexion.Size = New System.Drawing.Size(199, 40)
        Me.lblEsfuerzoFlexion.TabIndex = 313
        Me.lblEsfuerzoFlexion.Text = "Cálculo del esfuerzo al pandeo por Flexión para el mayor Lc / r"
        Me.lblEsfuerzoFlexion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEsfuerzoFlexion.Visible = False
        '
        'lblcmFezInt
        '
        Me.lblcmFezInt.BackColor = System.Drawing.Color.White
        Me.lblcmFezInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFezInt.Location = New System.Drawing.Point(400, 306)
        Me.lblcmFezInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFezInt.Name = "lblcmFezInt"
        Me.lblcmFezInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFezInt.TabIndex = 318
        Me.lblcmFezInt.Text = "MPa"
        Me.lblcmFezInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmFezInt.Visible = False
        '
        'txtFezInt
        '
        Me.txtFezInt.BackColor = System.Drawing.Color.White
        Me.txtFezInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFezInt.Location = New System.Drawing.Point(346, 306)
        Me.txtFezInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFezInt.Name = "txtFezInt"
        Me.txtFezInt.ReadOnly = True
        Me.txtFezInt.Size = New System.Drawing.Size(52, 21)
        Me.txtFezInt.TabIndex = 317
        Me.txtFezInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFezInt.Visible = False
        '
        'lblcmFez
        '
        Me.lblcmFez.BackColor = System.Drawing.Color.White
        Me.lblcmFez.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFez.Location = New System.Drawing.Point(400, 284)
        Me.lblcmFez.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFez.Name = "lblcmFez"
        Me.lblcmFez.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFez.TabIndex = 316
        Me.lblcmFez.Text = "kg/cm2"
        Me.lblcmFez.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmFez.Visible = False
        '
        'txtFez
        '
        Me.txtFez.BackColor = System.Drawing.Color.White
        Me.txtFez.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFez.Location = New System.Drawing.Point(346, 284)
        Me.txtFez.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFez.Name = "txtFez"
        Me.txtFez.ReadOnly = True
        Me.txtFez.Size = New System.Drawing.Size(52, 21)
        Me.txtFez.TabIndex = 315
        Me.txtFez.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFez.Visible = False
        '
        'pbxFez
        '
        Me.pbxFez.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxFez.Image = CType(resources.GetObject("pbxFez.Image"), System.Drawing.Image)
        Me.pbxFez.Location = New System.Drawing.Point(150, 276)
        Me.pbxFez.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxFez.Name = "pbxFez"
        Me.pbxFez.Size = New System.Drawing.Size(192, 58)
        Me.pbxFez.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxFez.TabIndex = 314
        Me.pbxFez.TabStop = False
        Me.pbxFez.Visible = False
        '
        'lblPandeo
        '
        Me.lblPandeo.BackColor = System.Drawing.Color.DarkBlue
        Me.lblPandeo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPandeo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPandeo.ForeColor = System.Drawing.Color.White
        Me.lblPandeo.Location = New System.Drawing.Point(12, 356)
        Me.lblPandeo.Name = "lblPandeo"
        Me.lblPandeo.Size = New System.Drawing.Size(265, 61)
        Me.lblPandeo.TabIndex = 319
        Me.lblPandeo.Text = "El menor esfuerzo, por ser el que se presentaría primero,  es el que se escoge com" & _
    "o esfuerzo de pandeo Elástico"
        Me.lblPandeo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPandeo.Visible = False
        '
        'lblcmFeInt
        '
        Me.lblcmFeInt.BackColor = System.Drawing.Color.White
        Me.lblcmFeInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFeInt.Location = New System.Drawing.Point(384, 398)
        Me.lblcmFeInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFeInt.Name = "lblcmFeInt"
        Me.lblcmFeInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFeInt.TabIndex = 323
        Me.lblcmFeInt.Text = "MPa"
        Me.lblcmFeInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmFeInt.Visible = False
        '
        'txtFeInt
        '
        Me.txtFeInt.BackColor = System.Drawing.Color.White
        Me.txtFeInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFeInt.Location = New System.Drawing.Point(330, 398)
        Me.txtFeInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFeInt.Name = "txtFeInt"
        Me.txtFeInt.ReadOnly = True
        Me.txtFeInt.Size = New System.Drawing.Size(52, 21)
        Me.txtFeInt.TabIndex = 322
        Me.txtFeInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFeInt.Visible = False
        '
        'lblcmFe
        '
        Me.lblcmFe.BackColor = System.Drawing.Color.White
        Me.lblcmFe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFe.Location = New System.Drawing.Point(384, 375)
        Me.lblcmFe.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFe.Name = "lblcmFe"
        Me.lblcmFe.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFe.TabIndex = 321
        Me.lblcmFe.Text = "kg/cm2"
        Me.lblcmFe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmFe.Visible = False
        '
        'txtFe
        '
        Me.txtFe.BackColor = System.Drawing.Color.White
        Me.txtFe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFe.Location = New System.Drawing.Point(330, 375)
        Me.txtFe.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFe.Name = "txtFe"
        Me.txtFe.ReadOnly = True
        Me.txtFe.Size = New System.Drawing.Size(52, 21)
        Me.txtFe.TabIndex = 320
        Me.txtFe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFe.Visible = False
        '
        'lblFe
        '
        Me.lblFe.BackColor = System.Drawing.Color.White
        Me.lblFe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFe.Location = New System.Drawing.Point(288, 387)
        Me.lblFe.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblFe.Name = "lblFe"
        Me.lblFe.Size = New System.Drawing.Size(40, 21)
        Me.lblFe.TabIndex = 324
        Me.lblFe.Text = "Fe ="
        Me.lblFe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFe.Visible = False
        '
        'lblPandeoLocal
        '
        Me.lblPandeoLocal.BackColor = System.Drawing.Color.DarkGreen
        Me.lblPandeoLocal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPandeoLocal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPandeoLocal.ForeColor = System.Drawing.Color.White
        Me.lblPandeoLocal.Location = New System.Drawing.Point(576, 5)
        Me.lblPandeoLocal.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPandeoLocal.Name = "lblPandeoLocal"
        Me.lblPandeoLocal.Size = New System.Drawing.Size(487, 38)
        Me.lblPandeoLocal.TabIndex = 325
        Me.lblPandeoLocal.Text = "Para ver si existe Pandeo Local se revisan las relaciones ancho espesor de los el" & _
    "ementos de la sección transversal y se ve si alguno excede los límites"
        Me.lblPandeoLocal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPandeoLocal.Visible = False
        '
        'lblcmhe
        '
        Me.lblcmhe.BackColor = System.Drawing.Color.White
        Me.lblcmhe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmhe.Location = New System.Drawing.Point(895, 505)
        Me.lblcmhe.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmhe.Name = "lblcmhe"
        Me.lblcmhe.Size = New System.Drawing.Size(28, 21)
        Me.lblcmhe.TabIndex = 334
        Me.lblcmhe.Text = "cm"
        Me.lblcmhe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmhe.Visible = False
        '
        'txthe
        '
        Me.txthe.BackColor = System.Drawing.Color.White
        Me.txthe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txthe.Location = New System.Drawing.Point(854, 505)
        Me.txthe.Margin = New System.Windows.Forms.Padding(2)
        Me.txthe.Name = "txthe"
        Me.txthe.ReadOnly = True
        Me.txthe.Size = New System.Drawing.Size(40, 21)
        Me.txthe.TabIndex = 333
        Me.txthe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txthe.Visible = False
        '
        'lblcmAe
        '
        Me.lblcmAe.BackColor = System.Drawing.Color.White
        Me.lblcmAe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmAe.Location = New System.Drawing.Point(904, 568)
        Me.lblcmAe.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmAe.Name = "lblcmAe"
        Me.lblcmAe.Size = New System.Drawing.Size(33, 21)
        Me.lblcmAe.TabIndex = 339
        Me.lblcmAe.Text = "cm2"
        Me.lblcmAe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmAe.Visible = False
        '
        'txtAe
        '
        Me.txtAe.BackColor = System.Drawing.Color.White
        Me.txtAe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAe.Location = New System.Drawing.Point(853, 568)
        Me.txtAe.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAe.Name = "txtAe"
        Me.txtAe.ReadOnly = True
        Me.txtAe.Size = New System.Drawing.Size(50, 21)
        Me.txtAe.TabIndex = 336
        Me.txtAe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAe.Visible = False
        '
        'pbxAe
        '
        Me.pbxAe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxAe.Image = CType(resources.GetObject("pbxAe.Image"), System.Drawing.Image)
        Me.pbxAe.Location = New System.Drawing.Point(727, 564)
        Me.pbxAe.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxAe.Name = "pbxAe"
        Me.pbxAe.Size = New System.Drawing.Size(122, 30)
        Me.pbxAe.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxAe.TabIndex = 335
        Me.pbxAe.TabStop = False
        Me.pbxAe.Visible = False
        '
        'btnAdelante
        '
        Me.btnAdelante.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAdelante.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdelante.ForeColor = System.Drawing.Color.White
        Me.btnAdelante.Location = New System.Drawing.Point(1004, 613)
        Me.btnAdelante.Margin = New System.Windows.Forms.Padding(2)
        Me.btnAdelante.Name = "btnAdelante"
        Me.btnAdelante.Size = New System.Drawing.Size(75, 43)
        Me.btnAdelante.TabIndex = 346
        Me.btnAdelante.Text = "Adelante"
        Me.btnAdelante.UseVisualStyleBackColor = False
        '
        'lblcmPnInt
        '
        Me.lblcmPnInt.BackColor = System.Drawing.Color.White
        Me.lblcmPnInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmPnInt.Location = New System.Drawing.Point(584, 633)
        Me.lblcmPnInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmPnInt.Name = "lblcmPnInt"
        Me.lblcmPnInt.Size = New System.Drawing.Size(30, 21)
        Me.lblcmPnInt.TabIndex = 389
        Me.lblcmPnInt.Text = "kN"
        Me.lblcmPnInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmPnInt.Visible = False
        '
        'txtPnInt
        '
        Me.txtPnInt.BackColor = System.Drawing.Color.White
        Me.txtPnInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPnInt.Location = New System.Drawing.Point(512, 633)
        Me.txtPnInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtPnInt.Name = "txtPnInt"
        Me.txtPnInt.ReadOnly = True
        Me.txtPnInt.Size = New System.Drawing.Size(71, 21)
        Me.txtPnInt.TabIndex = 388
        Me.txtPnInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPnInt.Visible = False
        '
        'lblcmPn
        '
        Me.lblcmPn.BackColor = System.Drawing.Color.White
        Me.lblcmPn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmPn.Location = New System.Drawing.Point(584, 610)
        Me.lblcmPn.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmPn.Name = "lblcmPn"
        Me.lblcmPn.Size = New System.Drawing.Size(30, 21)
        Me.lblcmPn.TabIndex = 387
        Me.lblcmPn.Text = "Ton"
        Me.lblcmPn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmPn.Visible = False
        '
        'txtPn
        '
        Me.txtPn.BackColor = System.Drawing.Color.White
        Me.txtPn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPn.Location = New System.Drawing.Point(512, 610)
        Me.txtPn.Margin = New System.Windows.Forms.Padding(2)
        Me.txtPn.Name = "txtPn"
        Me.txtPn.ReadOnly = True
        Me.txtPn.Size = New System.Drawing.Size(71, 21)
        Me.txtPn.TabIndex = 386
        Me.txtPn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPn.Visible = False
        '
        'lblcmFcr658Int
        '
        Me.lblcmFcr658Int.BackColor = System.Drawing.Color.White
        Me.lblcmFcr658Int.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFcr658Int.Location = New System.Drawing.Point(438, 509)
        Me.lblcmFcr658Int.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFcr658Int.Name = "lblcmFcr658Int"
        Me.lblcmFcr658Int.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFcr658Int.TabIndex = 385
        Me.lblcmFcr658Int.Text = "MPa"
        Me.lblcmFcr658Int.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmFcr658Int.Visible = False
        '
        'txtFcr658Int
        '
        Me.txtFcr658Int.BackColor = System.Drawing.Color.White
        Me.txtFcr658Int.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFcr658Int.Location = New System.Drawing.Point(384, 509)
        Me.txtFcr658Int.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFcr658Int.Name = "txtFcr658Int"
        Me.txtFcr658Int.ReadOnly = True
        Me.txtFcr658Int.Size = New System.Drawing.Size(52, 21)
        Me.txtFcr658Int.TabIndex = 384
        Me.txtFcr658Int.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFcr658Int.Visible = False
        '
        'lblcmFcr658
        '
        Me.lblcmFcr658.BackColor = System.Drawing.Color.White
        Me.lblcmFcr658.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFcr658.Location = New System.Drawing.Point(438, 486)
        Me.lblcmFcr658.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFcr658.Name = "lblcmFcr658"
        Me.lblcmFcr658.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFcr658.TabIndex = 383
        Me.lblcmFcr658.Text = "kg/cm2"
        Me.lblcmFcr658.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmFcr658.Visible = False
        '
        'txtFcr658
        '
        Me.txtFcr658.BackColor = System.Drawing.Color.White
        Me.txtFcr658.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFcr658.Location = New System.Drawing.Point(384, 486)
        Me.txtFcr658.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFcr658.Name = "txtFcr658"
        Me.txtFcr658.ReadOnly = True
        Me.txtFcr658.Size = New System.Drawing.Size(52, 21)
        Me.txtFcr658.TabIndex = 382
        Me.txtFcr658.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFcr658.Visible = False
        '
        'lblcmFcr87Int
        '
        Me.lblcmFcr87Int.BackColor = System.Drawing.Color.White
        Me.lblcmFcr87Int.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFcr87Int.Location = New System.Drawing.Point(345, 574)
        Me.lblcmFcr87Int.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFcr87Int.Name = "lblcmFcr87Int"
        Me.lblcmFcr87Int.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFcr87Int.TabIndex = 381
        Me.lblcmFcr87Int.Text = "MPa"
        Me.lblcmFcr87Int.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmFcr87Int.Visible = False
        '
        'txtFcr87Int
        '
        Me.txtFcr87Int.BackColor = System.Drawing.Color.White
        Me.txtFcr87Int.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFcr87Int.Location = New System.Drawing.Point(292, 574)
        Me.txtFcr87Int.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFcr87Int.Name = "txtFcr87Int"
        Me.txtFcr87Int.ReadOnly = True
        Me.txtFcr87Int.Size = New System.Drawing.Size(52, 21)
        Me.txtFcr87Int.TabIndex = 380
        Me.txtFcr87Int.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFcr87Int.Visible = False
        '
        'lblcmFcr87
        '
        Me.lblcmFcr87.BackColor = System.Drawing.Color.White
        Me.lblcmFcr87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFcr87.Location = New System.Drawing.Point(345, 551)
        Me.lblcmFcr87.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFcr87.Name = "lblcmFcr87"
        Me.lblcmFcr87.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFcr87.TabIndex = 379
        Me.lblcmFcr87.Text = "kg/cm2"
        Me.lblcmFcr87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmFcr87.Visible = False
        '
        'txtFcr87
        '
        Me.txtFcr87.BackColor = System.Drawing.Color.White
        Me.txtFcr87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFcr87.Location = New System.Drawing.Point(292, 552)
        Me.txtFcr87.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFcr87.Name = "txtFcr87"
        Me.txtFcr87.ReadOnly = True
        Me.txtFcr87.Size = New System.Drawing.Size(52, 21)
        Me.txtFcr87.TabIndex = 378
        Me.txtFcr87.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFcr87.Visible = False
        '
        'txtLimite
        '
        Me.txtLimite.BackColor = System.Drawing.Color.White
        Me.txtLimite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLimite.Location = New System.Drawing.Point(78, 498)
        Me.txtLimite.Margin = New System.Windows.Forms.Padding(2)
        Me.txtLimite.Name = "txtLimite"
        Me.txtLimite.ReadOnly = True
        Me.txtLimite.Size = New System.Drawing.Size(44, 21)
        Me.txtLimite.TabIndex = 363
        Me.txtLimite.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLimite.Visible = False
        '
        'pbxlimite
        '
        Me.pbxlimite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxlimite.Image = CType(resources.GetObject("pbxlimite.Image"), System.Drawing.Image)
        Me.pbxlimite.Location = New System.Drawing.Point(6, 482)
        Me.pbxlimite.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxlimite.Name = "pbxlimite"
        Me.pbxlimite.Size = New System.Drawing.Size(70, 53)
        Me.pbxlimite.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxlimite.TabIndex = 362
        Me.pbxlimite.TabStop = False
        Me.pbxlimite.Visible = False
        '
        'pbxFcr87
        '
        Me.pbxFcr87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxFcr87.Image = CType(resources.GetObject("pbxFcr87.Image"), System.Drawing.Image)
        Me.pbxFcr87.Location = New System.Drawing.Point(194, 558)
        Me.pbxFcr87.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxFcr87.Name = "pbxFcr87"
        Me.pbxFcr87.Size = New System.Drawing.Size(95, 30)
        Me.pbxFcr87.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxFcr87.TabIndex = 357
        Me.pbxFcr87.TabStop = False
        Me.pbxFcr87.Visible = False
        '
        'pbxPn
        '
        Me.pbxPn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxPn.Image = CType(resources.GetObject("pbxPn.Image"), System.Drawing.Image)
        Me.pbxPn.Location = New System.Drawing.Point(433, 618)
        Me.pbxPn.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxPn.Name = "pbxPn"
        Me.pbxPn.Size = New System.Drawing.Size(74, 30)
        Me.pbxPn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxPn.TabIndex = 355
        Me.pbxPn.TabStop = False
        Me.pbxPn.Visible = False
        '
        'pbxFcr658
        '
        Me.pbxFcr658.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxFcr658.Image = CType(resources.GetObject("pbxFcr658.Image"), System.Drawing.Image)
        Me.pbxFcr658.Location = New System.Drawing.Point(257, 476)
        Me.pbxFcr658.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxFcr658.Name = "pbxFcr658"
        Me.pbxFcr658.Size = New System.Drawing.Size(124, 64)
        Me.pbxFcr658.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxFcr658.TabIndex = 353
        Me.pbxFcr658.TabStop = False
        Me.pbxFcr658.Visible = False
        '
        'lblLetreroFcrMenor
        '
        Me.lblLetreroFcrMenor.BackColor = System.Drawing.Color.DarkBlue
        Me.lblLetreroFcrMenor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroFcrMenor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroFcrMenor.ForeColor = System.Drawing.Color.White
        Me.lblLetreroFcrMenor.Location = New System.Drawing.Point(132, 476)
        Me.lblLetreroFcrMenor.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroFcrMenor.Name = "lblLetreroFcrMenor"
        Me.lblLetreroFcrMenor.Size = New System.Drawing.Size(121, 63)
        Me.lblLetreroFcrMenor.TabIndex = 390
        Me.lblLetreroFcrMenor.Text = "La relación es menor que 2.25 se usa esta fórmula"
        Me.lblLetreroFcrMenor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroFcrMenor.Visible = False
        '
        'lblLetreroFcrMayor
        '
        Me.lblLetreroFcrMayor.BackColor = System.Drawing.Color.DarkBlue
        Me.lblLetreroFcrMayor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroFcrMayor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroFcrMayor.ForeColor = System.Drawing.Color.White
        Me.lblLetreroFcrMayor.Location = New System.Drawing.Point(12, 555)
        Me.lblLetreroFcrMayor.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroFcrMayor.Name = "lblLetreroFcrMayor"
        Me.lblLetreroFcrMayor.Size = New System.Drawing.Size(174, 35)
        Me.lblLetreroFcrMayor.TabIndex = 391
        Me.lblLetreroFcrMayor.Text = "La relación es mayor que 2.25 se usa esta fórmula"
        Me.lblLetreroFcrMayor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroFcrMayor.Visible = False
        '
        'lblRnCompresion
        '
        Me.lblRnCompresion.BackColor = System.Drawing.Color.DarkBlue
        Me.lblRnCompresion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRnCompresion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRnCompresion.ForeColor = System.Drawing.Color.White
        Me.lblRnCompresion.Location = New System.Drawing.Point(222, 615)
        Me.lblRnCompresion.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblRnCompresion.Name = "lblRnCompresion"
        Me.lblRnCompresion.Size = New System.Drawing.Size(205, 34)
        Me.lblRnCompresion.TabIndex = 392
        Me.lblRnCompresion.Text = "Resistencia nominal al Pandeo por Flexión y Pandeo Local"
        Me.lblRnCompresion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRnCompresion.Visible = False
        '
        'lblcmRcInt
        '
        Me.lblcmRcInt.BackColor = System.Drawing.Color.White
        Me.lblcmRcInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRcInt.Location = New System.Drawing.Point(963, 638)
        Me.lblcmRcInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRcInt.Name = "lblcmRcInt"
        Me.lblcmRcInt.Size = New System.Drawing.Size(30, 21)
        Me.lblcmRcInt.TabIndex = 422
        Me.lblcmRcInt.Text = "kN"
        Me.lblcmRcInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRcInt.Visible = False
        '
        'txtRcInt
        '
        Me.txtRcInt.BackColor = System.Drawing.Color.White
        Me.txtRcInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRcInt.Location = New System.Drawing.Point(891, 638)
        Me.txtRcInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRcInt.Name = "txtRcInt"
        Me.txtRcInt.ReadOnly = True
        Me.txtRcInt.Size = New System.Drawing.Size(71, 21)
        Me.txtRcInt.TabIndex = 421
        Me.txtRcInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRcInt.Visible = False
        '
        'lblcmRc
        '
        Me.lblcmRc.BackColor = System.Drawing.Color.White
        Me.lblcmRc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRc.Location = New System.Drawing.Point(963, 616)
        Me.lblcmRc.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRc.Name = "lblcmRc"
        Me.lblcmRc.Size = New System.Drawing.Size(30, 21)
        Me.lblcmRc.TabIndex = 420
        Me.lblcmRc.Text = "Ton"
        Me.lblcmRc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRc.Visible = False
        '
        'txtRc
        '
        Me.txtRc.BackColor = System.Drawing.Color.White
        Me.txtRc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRc.Location = New System.Drawing.Point(891, 616)
        Me.txtRc.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRc.Name = "txtRc"
        Me.txtRc.ReadOnly = True
        Me.txtRc.Size = New System.Drawing.Size(71, 21)
        Me.txtRc.TabIndex = 419
        Me.txtRc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRc.Visible = False
        '
        'lblResistenciaMaxima
        '
        Me.lblResistenciaMaxima.BackColor = System.Drawing.Color.Red
        Me.lblResistenciaMaxima.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResistenciaMaxima.ForeColor = System.Drawing.Color.White
        Me.lblResistenciaMaxima.Location = New System.Drawing.Point(673, 613)
        Me.lblResistenciaMaxima.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblResistenciaMaxima.Name = "lblResistenciaMaxima"
        Me.lblResistenciaMaxima.Size = New System.Drawing.Size(135, 43)
        Me.lblResistenciaMaxima.TabIndex = 424
        Me.lblResistenciaMaxima.Text = "Resistencia máxima a Compresión"
        Me.lblResistenciaMaxima.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblResistenciaMaxima.Visible = False
        '
        'pbxFexy
        '
        Me.pbxFexy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxFexy.Image = CType(resources.GetObject("pbxFexy.Image"), System.Drawing.Image)
        Me.pbxFexy.Location = New System.Drawing.Point(221, 179)
        Me.pbxFexy.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxFexy.Name = "pbxFexy"
        Me.pbxFexy.Size = New System.Drawing.Size(107, 88)
        Me.pbxFexy.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxFexy.TabIndex = 427
        Me.pbxFexy.TabStop = False
        Me.pbxFexy.Visible = False
        '
        'pbxLimiteQMayor
        '
        Me.pbxLimiteQMayor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLimiteQMayor.Image = CType(resources.GetObject("pbxLimiteQMayor.Image"), System.Drawing.Image)
        Me.pbxLimiteQMayor.Location = New System.Drawing.Point(159, 639)
        Me.pbxLimiteQMayor.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxLimiteQMayor.Name = "pbxLimiteQMayor"
        Me.pbxLimiteQMayor.Size = New System.Drawing.Size(10, 10)
        Me.pbxLimiteQMayor.TabIndex = 428
        Me.pbxLimiteQMayor.TabStop = False
        Me.pbxLimiteQMayor.Visible = False
        '
        'pbxLimiteQmenor
        '
        Me.pbxLimiteQmenor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLimiteQmenor.Image = CType(resources.GetObject("pbxLimiteQmenor.Image"), System.Drawing.Image)
        Me.pbxLimiteQmenor.Location = New System.Drawing.Point(75, 644)
        Me.pbxLimiteQmenor.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxLimiteQmenor.Name = "pbxLimiteQmenor"
        Me.pbxLimiteQmenor.Size = New System.Drawing.Size(10, 10)
        Me.pbxLimiteQmenor.TabIndex = 429
        Me.pbxLimiteQmenor.TabStop = False
        Me.pbxLimiteQmenor.Visible = False
        '
        'pbxLimiteMenor
        '
        Me.pbxLimiteMenor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLimiteMenor.Image = CType(resources.GetObject("pbxLimiteMenor.Image"), System.Drawing.Image)
        Me.pbxLimiteMenor.Location = New System.Drawing.Point(14, 644)
        Me.pbxLimiteMenor.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxLimiteMenor.Name = "pbxLimiteMenor"
        Me.pbxLimiteMenor.Size = New System.Drawing.Size(10, 10)
        Me.pbxLimiteMenor.TabIndex = 430
        Me.pbxLimiteMenor.TabStop = False
        Me.pbxLimiteMenor.Visible = False
        '
        'pbxLimiteMayor
        '
        Me.pbxLimiteMayor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLimiteMayor.Image = CType(resources.GetObject("pbxLimiteMayor.Image"), System.Drawing.Image)
        Me.pbxLimiteMayor.Location = New System.Drawing.Point(149, 631)
        Me.pbxLimiteMayor.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxLimiteMayor.Name = "pbxLimiteMayor"
        Me.pbxLimiteMayor.Size = New System.Drawing.Size(10, 10)
        Me.pbxLimiteMayor.TabIndex = 431
        Me.pbxLimiteMayor.TabStop = False
        Me.pbxLimiteMayor.Visible = False
        '
        'pbxLimiteQz
        '
        Me.pbxLimiteQz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLimiteQz.Image = CType(resources.GetObject("pbxLimiteQz.Image"), System.Drawing.Image)
        Me.pbxLimiteQz.Location = New System.Drawing.Point(28, 646)
        Me.pbxLimiteQz.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxLimiteQz.Name = "pbxLimiteQz"
        Me.pbxLimiteQz.Size = New System.Drawing.Size(10, 10)
        Me.pbxLimiteQz.TabIndex = 432
        Me.pbxLimiteQz.TabStop = False
        Me.pbxLimiteQz.Visible = False
        '
        'pbxLimiteZz
        '
        Me.pbxLimiteZz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLimiteZz.Image = CType(resources.GetObject("pbxLimiteZz.Image"), System.Drawing.Image)
        Me.pbxLimiteZz.Location = New System.Drawing.Point(179, 633)
        Me.pbxLimiteZz.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxLimiteZz.Name = "pbxLimiteZz"
        Me.pbxLimiteZz.Size = New System.Drawing.Size(10, 10)
        Me.pbxLimiteZz.TabIndex = 433
        Me.pbxLimiteZz.TabStop = False
        Me.pbxLimiteZz.Visible = False
        '
        'pbxQs2
        '
        Me.pbxQs2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxQs2.Image = CType(resources.GetObject("pbxQs2.Image"), System.Drawing.Image)
        Me.pbxQs2.Location = New System.Drawing.Point(163, 621)
        Me.pbxQs2.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxQs2.Name = "pbxQs2"
        Me.pbxQs2.Size = New System.Drawing.Size(10, 10)
        Me.pbxQs2.TabIndex = 438
        Me.pbxQs2.TabStop = False
        Me.pbxQs2.Visible = False
        '
        'txtbe
        '
        Me.txtbe.BackColor = System.Drawing.Color.White
        Me.txtbe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbe.Location = New System.Drawing.Point(889, 308)
        Me.txtbe.Margin = New System.Windows.Forms.Padding(2)
        Me.txtbe.Name = "txtbe"
        Me.txtbe.ReadOnly = True
        Me.txtbe.Size = New System.Drawing.Size(40, 21)
        Me.txtbe.TabIndex = 437
        Me.txtbe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtbe.Visible = False
        '
        'pbxQs1
        '
        Me.pbxQs1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxQs1.Image = CType(resources.GetObject("pbxQs1.Image"), System.Drawing.Image)
        Me.pbxQs1.Location = New System.Drawing.Point(78, 626)
        Me.pbxQs1.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxQs1.Name = "pbxQs1"
        Me.pbxQs1.Size = New System.Drawing.Size(10, 10)
        Me.pbxQs1.TabIndex = 436
        Me.pbxQs1.TabStop = False
        Me.pbxQs1.Visible = False
        '
        'txtFelp
        '
        Me.txtFelp.BackColor = System.Drawing.Color.White
        Me.txtFelp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFelp.Location = New System.Drawing.Point(956, 225)
        Me.txtFelp.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFelp.Name = "txtFelp"
        Me.txtFelp.ReadOnly = True
        Me.txtFelp.Size = New System.Drawing.Size(40, 21)
        Me.txtFelp.TabIndex = 435
        Me.txtFelp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFelp.Visible = False
        '
        'pbxLamdapLamdarp
        '
        Me.pbxLamdapLamdarp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLamdapLamdarp.Image = CType(resources.GetObject("pbxLamdapLamdarp.Image"), System.Drawing.Image)
        Me.pbxLamdapLamdarp.Location = New System.Drawing.Point(933, 120)
        Me.pbxLamdapLamdarp.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxLamdapLamdarp.Name = "pbxLamdapLamdarp"
        Me.pbxLamdapLamdarp.Size = New System.Drawing.Size(100, 57)
        Me.pbxLamdapLamdarp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLamdapLamdarp.TabIndex = 434
        Me.pbxLamdapLamdarp.TabStop = False
        Me.pbxLamdapLamdarp.Visible = False
        '
        'pbxFelp
        '
        Me.pbxFelp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxFelp.Image = CType(resources.GetObject("pbxFelp.Image"), System.Drawing.Image)
        Me.pbxFelp.Location = New System.Drawing.Point(832, 217)
        Me.pbxFelp.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxFelp.Name = "pbxFelp"
        Me.pbxFelp.Size = New System.Drawing.Size(122, 62)
        Me.pbxFelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxFelp.TabIndex = 444
        Me.pbxFelp.TabStop = False
        Me.pbxFelp.Visible = False
        '
        'pbxb2tmayor
        '
        Me.pbxb2tmayor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxb2tmayor.Image = CType(resources.GetObject("pbxb2tmayor.Image"), System.Drawing.Image)
        Me.pbxb2tmayor.Location = New System.Drawing.Point(62, 628)
        Me.pbxb2tmayor.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxb2tmayor.Name = "pbxb2tmayor"
        Me.pbxb2tmayor.Size = New System.Drawing.Size(10, 10)
        Me.pbxb2tmayor.TabIndex = 445
        Me.pbxb2tmayor.TabStop = False
        Me.pbxb2tmayor.Visible = False
        '
        'pbxb2tmenor
        '
        Me.pbxb2tmenor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxb2tmenor.Image = CType(resources.GetObject("pbxb2tmenor.Image"), System.Drawing.Image)
        Me.pbxb2tmenor.Location = New System.Drawing.Point(89, 644)
        Me.pbxb2tmenor.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxb2tmenor.Name = "pbxb2tmenor"
        Me.pbxb2tmenor.Size = New System.Drawing.Size(10, 10)
        Me.pbxb2tmenor.TabIndex = 447
        Me.pbxb2tmenor.TabStop = False
        Me.pbxb2tmenor.Visible = False
        '
        'pbxbe
        '
        Me.pbxbe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxbe.Image = CType(resources.GetObject("pbxbe.Image"), System.Drawing.Image)
        Me.pbxbe.Location = New System.Drawing.Point(719, 290)
        Me.pbxbe.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxbe.Name = "pbxbe"
        Me.pbxbe.Size = New System.Drawing.Size(168, 61)
        Me.pbxbe.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxbe.TabIndex = 448
        Me.pbxbe.TabStop = False
        Me.pbxbe.Visible = False
        '
        'lblEsfuerzoPandeo
        '
        Me.lblEsfuerzoPandeo.BackColor = System.Drawing.Color.Red
        Me.lblEsfuerzoPandeo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEsfuerzoPandeo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEsfuerzoPandeo.ForeColor = System.Drawing.Color.White
        Me.lblEsfuerzoPandeo.Location = New System.Drawing.Point(288, 345)
        Me.lblEsfuerzoPandeo.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblEsfuerzoPandeo.Name = "lblEsfuerzoPandeo"
        Me.lblEsfuerzoPandeo.Size = New System.Drawing.Size(146, 25)
        Me.lblEsfuerzoPandeo.TabIndex = 449
        Me.lblEsfuerzoPandeo.Text = "Esfuerzo  de pandeo"
        Me.lblEsfuerzoPandeo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEsfuerzoPandeo.Visible = False
        '
        'pbxFex
        '
        Me.pbxFex.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxFex.Image = CType(resources.GetObject("pbxFex.Image"), System.Drawing.Image)
        Me.pbxFex.Location = New System.Drawing.Point(44, 631)
        Me.pbxFex.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxFex.Name = "pbxFex"
        Me.pbxFex.Size = New System.Drawing.Size(10, 10)
        Me.pbxFex.TabIndex = 450
        Me.pbxFex.TabStop = False
        Me.pbxFex.Visible = False
        '
        'pbxFcrQ
        '
        Me.pbxFcrQ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxFcrQ.Image = CType(resources.GetObject("pbxFcrQ.Image"), System.Drawing.Image)
        Me.pbxFcrQ.Location = New System.Drawing.Point(89, 624)
        Me.pbxFcrQ.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxFcrQ.Name = "pbxFcrQ"
        Me.pbxFcrQ.Size = New System.Drawing.Size(10, 10)
        Me.pbxFcrQ.TabIndex = 451
        Me.pbxFcrQ.TabStop = False
        Me.pbxFcrQ.Visible = False
        '
        'pbxFcrsinQ
        '
        Me.pbxFcrsinQ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxFcrsinQ.Image = CType(resources.GetObject("pbxFcrsinQ.Image"), System.Drawing.Image)
        Me.pbxFcrsinQ.Location = New System.Drawing.Point(179, 651)
        Me.pbxFcrsinQ.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxFcrsinQ.Name = "pbxFcrsinQ"
        Me.pbxFcrsinQ.Size = New System.Drawing.Size(10, 10)
        Me.pbxFcrsinQ.TabIndex = 452
        Me.pbxFcrsinQ.TabStop = False
        Me.pbxFcrsinQ.Visible = False
        '
        'pbxRc
        '
        Me.pbxRc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxRc.Image = CType(resources.GetObject("pbxRc.Image"), System.Drawing.Image)
        Me.pbxRc.Location = New System.Drawing.Point(815, 621)
        Me.pbxRc.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxRc.Name = "pbxRc"
        Me.pbxRc.Size = New System.Drawing.Size(73, 29)
        Me.pbxRc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxRc.TabIndex = 453
        Me.pbxRc.TabStop = False
        Me.pbxRc.Visible = False
        '
        'txtLamdaaLamdara
        '
        Me.txtLamdaaLamdara.BackColor = System.Drawing.Color.White
        Me.txtLamdaaLamdara.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLamdaaLamdara.Location = New System.Drawing.Point(1034, 371)
        Me.txtLamdaaLamdara.Margin = New System.Windows.Forms.Padding(2)
        Me.txtLamdaaLamdara.Name = "txtLamdaaLamdara"
        Me.txtLamdaaLamdara.ReadOnly = True
        Me.txtLamdaaLamdara.Size = New System.Drawing.Size(44, 21)
        Me.txtLamdaaLamdara.TabIndex = 464
        Me.txtLamdaaLamdara.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLamdaaLamdara.Visible = False
        '
        'pbxLamdaaLamdara
        '
        Me.pbxLamdaaLamdara.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLamdaaLamdara.Image = CType(resources.GetObject("pbxLamdaaLamdara.Image"), System.Drawing.Image)
        Me.pbxLamdaaLamdara.Location = New System.Drawing.Point(931, 354)
        Me.pbxLamdaaLamdara.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxLamdaaLamdara.Name = "pbxLamdaaLamdara"
        Me.pbxLamdaaLamdara.Size = New System.Drawing.Size(101, 57)
        Me.pbxLamdaaLamdara.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLamdaaLamdara.TabIndex = 463
        Me.pbxLamdaaLamdara.TabStop = False
        Me.pbxLamdaaLamdara.Visible = False
        '
        'lblLetreroFcr
        '
        Me.lblLetreroFcr.BackColor = System.Drawing.Color.DarkBlue
        Me.lblLetreroFcr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroFcr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroFcr.ForeColor = System.Drawing.Color.White
        Me.lblLetreroFcr.Location = New System.Drawing.Point(7, 435)
        Me.lblLetreroFcr.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroFcr.Name = "lblLetreroFcr"
        Me.lblLetreroFcr.Size = New System.Drawing.Size(386, 25)
        Me.lblLetreroFcr.TabIndex = 465
        Me.lblLetreroFcr.Text = "Se cálcula el esfuerzo crítico en función de la relación  Fy / Fe"
        Me.lblLetreroFcr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroFcr.Visible = False
        '
        'lblLimitePatin
        '
        Me.lblLimitePatin.BackColor = System.Drawing.Color.DarkBlue
        Me.lblLimitePatin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLimitePatin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLimitePatin.ForeColor = System.Drawing.Color.White
        Me.lblLimitePatin.Location = New System.Drawing.Point(577, 54)
        Me.lblLimitePatin.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLimitePatin.Name = "lblLimitePatin"
        Me.lblLimitePatin.Size = New System.Drawing.Size(80, 22)
        Me.lblLimitePatin.TabIndex = 466
        Me.lblLimitePatin.Text = "Límite Patín"
        Me.lblLimitePatin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLimitePatin.Visible = False
        '
        'lblLimiteAlma
        '
        Me.lblLimiteAlma.BackColor = System.Drawing.Color.DarkBlue
        Me.lblLimiteAlma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLimiteAlma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLimiteAlma.ForeColor = System.Drawing.Color.White
        Me.lblLimiteAlma.Location = New System.Drawing.Point(577, 88)
        Me.lblLimiteAlma.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLimiteAlma.Name = "lblLimiteAlma"
        Me.lblLimiteAlma.Size = New System.Drawing.Size(80, 22)
        Me.lblLimiteAlma.TabIndex = 467
        Me.lblLimiteAlma.Text = "Límite Alma"
        Me.lblLimiteAlma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLimiteAlma.Visible = False
        '
        'txtLamdapLamdarp
        '
        Me.txtLamdapLamdarp.BackColor = System.Drawing.Color.White
        Me.txtLamdapLamdarp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLamdapLamdarp.Location = New System.Drawing.Point(1035, 137)
        Me.txtLamdapLamdarp.Margin = New System.Windows.Forms.Padding(2)
        Me.txtLamdapLamdarp.Name = "txtLamdapLamdarp"
        Me.txtLamdapLamdarp.ReadOnly = True
        Me.txtLamdapLamdarp.Size = New System.Drawing.Size(44, 21)
        Me.txtLamdapLamdarp.TabIndex = 468
        Me.txtLamdapLamdarp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLamdapLamdarp.Visible = False
        '
        'pbxLamdaPmenor
        '
        Me.pbxLamdaPmenor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLamdaPmenor.Image = CType(resources.GetObject("pbxLamdaPmenor.Image"), System.Drawing.Image)
        Me.pbxLamdaPmenor.Location = New System.Drawing.Point(146, 645)
        Me.pbxLamdaPmenor.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxLamdaPmenor.Name = "pbxLamdaPmenor"
        Me.pbxLamdaPmenor.Size = New System.Drawing.Size(10, 10)
        Me.pbxLamdaPmenor.TabIndex = 469
        Me.pbxLamdaPmenor.TabStop = False
        Me.pbxLamdaPmenor.Visible = False
        '
        'pbxLamdaPMayor
        '
        Me.pbxLamdaPMayor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLamdaPMayor.Image = CType(resources.GetObject("pbxLamdaPMayor.Image"), System.Drawing.Image)
        Me.pbxLamdaPMayor.Location = New System.Drawing.Point(11, 627)
        Me.pbxLamdaPMayor.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxLamdaPMayor.Name = "pbxLamdaPMayor"
        Me.pbxLamdaPMayor.Size = New System.Drawing.Size(10, 10)
        Me.pbxLamdaPMayor.TabIndex = 470
        Me.pbxLamdaPMayor.TabStop = False
        Me.pbxLamdaPMayor.Visible = False
        '
        'lblc1patin
        '
        Me.lblc1patin.BackColor = System.Drawing.Color.White
        Me.lblc1patin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblc1patin.Location = New System.Drawing.Point(744, 227)
        Me.lblc1patin.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblc1patin.Name = "lblc1patin"
        Me.lblc1patin.Size = New System.Drawing.Size(64, 21)
        Me.lblc1patin.TabIndex = 471
        Me.lblc1patin.Text = "c1 = 0.22"
        Me.lblc1patin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblc1patin.Visible = False
        '
        'lblc2Patin
        '
        Me.lblc2Patin.BackColor = System.Drawing.Color.White
        Me.lblc2Patin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblc2Patin.Location = New System.Drawing.Point(744, 249)
        Me.lblc2Patin.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblc2Patin.Name = "lblc2Patin"
        Me.lblc2Patin.Size = New System.Drawing.Size(64, 21)
        Me.lblc2Patin.TabIndex = 472
        Me.lblc2Patin.Text = "c2 = 1.49"
        Me.lblc2Patin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblc2Patin.Visible = False
        '
        'lblConstantesCpatines
        '
        Me.lblConstantesCpatines.BackColor = System.Drawing.Color.DarkBlue
        Me.lblConstantesCpatines.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConstantesCpatines.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstantesCpatines.ForeColor = System.Drawing.Color.White
        Me.lblConstantesCpatines.Location = New System.Drawing.Point(612, 227)
        Me.lblConstantesCpatines.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblConstantesCpatines.Name = "lblConstantesCpatines"
        Me.lblConstantesCpatines.Size = New System.Drawing.Size(127, 44)
        Me.lblConstantesCpatines.TabIndex = 473
        Me.lblConstantesCpatines.Text = "Constantes c para patínes de IR"
        Me.lblConstantesCpatines.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblConstantesCpatines.Visible = False
        '
        'lblConstantesCAlma
        '
        Me.lblConstantesCAlma.BackColor = System.Drawing.Color.DarkBlue
        Me.lblConstantesCAlma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConstantesCAlma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstantesCAlma.ForeColor = System.Drawing.Color.White
        Me.lblConstantesCAlma.Location = New System.Drawing.Point(710, 430)
        Me.lblConstantesCAlma.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblConstantesCAlma.Name = "lblConstantesCAlma"
        Me.lblConstantesCAlma.Size = New System.Drawing.Size(77, 43)
        Me.lblConstantesCAlma.TabIndex = 478
        Me.lblConstantesCAlma.Text = "Constantes c alma"
        Me.lblConstantesCAlma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblConstantesCAlma.Visible = False
        '
        'lblc2Alma
        '
        Me.lblc2Alma.BackColor = System.Drawing.Color.White
        Me.lblc2Alma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblc2Alma.Location = New System.Drawing.Point(790, 452)
        Me.lblc2Alma.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblc2Alma.Name = "lblc2Alma"
        Me.lblc2Alma.Size = New System.Drawing.Size(64, 21)
        Me.lblc2Alma.TabIndex = 477
        Me.lblc2Alma.Text = "c2 = 1.31"
        Me.lblc2Alma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblc2Alma.Visible = False
        '
        'lblc1Alma
        '
        Me.lblc1Alma.BackColor = System.Drawing.Color.White
        Me.lblc1Alma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblc1Alma.Location = New System.Drawing.Point(790, 430)
        Me.lblc1Alma.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblc1Alma.Name = "lblc1Alma"
        Me.lblc1Alma.Size = New System.Drawing.Size(64, 21)
        Me.lblc1Alma.TabIndex = 476
        Me.lblc1Alma.Text = "c1 = 0.18"
        Me.lblc1Alma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblc1Alma.Visible = False
        '
        'pbxFela
        '
        Me.pbxFela.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxFela.Image = CType(resources.GetObject("pbxFela.Image"), System.Drawing.Image)
        Me.pbxFela.Location = New System.Drawing.Point(860, 423)
        Me.pbxFela.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxFela.Name = "pbxFela"
        Me.pbxFela.Size = New System.Drawing.Size(122, 58)
        Me.pbxFela.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxFela.TabIndex = 475
        Me.pbxFela.TabStop = False
        Me.pbxFela.Visible = False
        '
        'txtFela
        '
        Me.txtFela.BackColor = System.Drawing.Color.White
        Me.txtFela.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFela.Location = New System.Drawing.Point(984, 429)
        Me.txtFela.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFela.Name = "txtFela"
        Me.txtFela.ReadOnly = True
        Me.txtFela.Size = New System.Drawing.Size(40, 21)
        Me.txtFela.TabIndex = 474
        Me.txtFela.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFela.Visible = False
        '
        'txtFelpInt
        '
        Me.txtFelpInt.BackColor = System.Drawing.Color.White
        Me.txtFelpInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFelpInt.Location = New System.Drawing.Point(956, 250)
        Me.txtFelpInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFelpInt.Name = "txtFelpInt"
        Me.txtFelpInt.ReadOnly = True
        Me.txtFelpInt.Size = New System.Drawing.Size(40, 21)
        Me.txtFelpInt.TabIndex = 480
        Me.txtFelpInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFelpInt.Visible = False
        '
        'lblcmFelpInt
        '
        Me.lblcmFelpInt.BackColor = System.Drawing.Color.White
        Me.lblcmFelpInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFelpInt.Location = New System.Drawing.Point(998, 250)
        Me.lblcmFelpInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFelpInt.Name = "lblcmFelpInt"
        Me.lblcmFelpInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFelpInt.TabIndex = 482
        Me.lblcmFelpInt.Text = "MPa"
        Me.lblcmFelpInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmFelpInt.Visible = False
        '
        'lblcmFelp
        '
        Me.lblcmFelp.BackColor = System.Drawing.Color.White
        Me.lblcmFelp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFelp.Location = New System.Drawing.Point(998, 225)
        Me.lblcmFelp.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFelp.Name = "lblcmFelp"
        Me.lblcmFelp.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFelp.TabIndex = 481
        Me.lblcmFelp.Text = "kg/cm2"
        Me.lblcmFelp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmFelp.Visible = False
        '
        'lblcmFelaInt
        '
        Me.lblcmFelaInt.BackColor = System.Drawing.Color.White
        Me.lblcmFelaInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFelaInt.Location = New System.Drawing.Point(1026, 453)
        Me.lblcmFelaInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFelaInt.Name = "lblcmFelaInt"
        Me.lblcmFelaInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFelaInt.TabIndex = 485
        Me.lblcmFelaInt.Text = "MPa"
        Me.lblcmFelaInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmFelaInt.Visible = False
        '
        'lblcmFela
        '
        Me.lblcmFela.BackColor = System.Drawing.Color.White
        Me.lblcmFela.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFela.Location = New System.Drawing.Point(1025, 428)
        Me.lblcmFela.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFela.Name = "lblcmFela"
        Me.lblcmFela.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFela.TabIndex = 484
        Me.lblcmFela.Text = "kg/cm2"
        Me.lblcmFela.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmFela.Visible = False
        '
        'txtFelaInt
        '
        Me.txtFelaInt.BackColor = System.Drawing.Color.White
        Me.txtFelaInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFelaInt.Location = New System.Drawing.Point(984, 453)
        Me.txtFelaInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFelaInt.Name = "txtFelaInt"
        Me.txtFelaInt.ReadOnly = True
        Me.txtFelaInt.Size = New System.Drawing.Size(40, 21)
        Me.txtFelaInt.TabIndex = 483
        Me.txtFelaInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFelaInt.Visible = False
        '
        'lblcmbe
        '
        Me.lblcmbe.BackColor = System.Drawing.Color.White
        Me.lblcmbe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmbe.Location = New System.Drawing.Point(931, 308)
        Me.lblcmbe.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmbe.Name = "lblcmbe"
        Me.lblcmbe.Size = New System.Drawing.Size(30, 21)
        Me.lblcmbe.TabIndex = 486
        Me.lblcmbe.Text = "cm"
        Me.lblcmbe.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblcmbe.Visible = False
        '
        'pbxhe
        '
        Me.pbxhe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxhe.Image = CType(resources.GetObject("pbxhe.Image"), System.Drawing.Image)
        Me.pbxhe.Location = New System.Drawing.Point(678, 487)
        Me.pbxhe.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxhe.Name = "pbxhe"
        Me.pbxhe.Size = New System.Drawing.Size(169, 58)
        Me.pbxhe.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxhe.TabIndex = 488
        Me.pbxhe.TabStop = False
        Me.pbxhe.Visible = False
        '
        'lblcmb
        '
        Me.lblcmb.BackColor = System.Drawing.Color.White
        Me.lblcmb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmb.Location = New System.Drawing.Point(1048, 307)
        Me.lblcmb.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmb.Name = "lblcmb"
        Me.lblcmb.Size = New System.Drawing.Size(28, 21)
        Me.lblcmb.TabIndex = 491
        Me.lblcmb.Text = "cm"
        Me.lblcmb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmb.Visible = False
        '
        'txtb
        '
        Me.txtb.BackColor = System.Drawing.Color.White
        Me.txtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtb.Location = New System.Drawing.Point(1007, 307)
        Me.txtb.Margin = New System.Windows.Forms.Padding(2)
        Me.txtb.Name = "txtb"
        Me.txtb.ReadOnly = True
        Me.txtb.Size = New System.Drawing.Size(40, 21)
        Me.txtb.TabIndex = 490
        Me.txtb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtb.Visible = False
        '
        'lblbpatin
        '
        Me.lblbpatin.BackColor = System.Drawing.Color.White
        Me.lblbpatin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblbpatin.Location = New System.Drawing.Point(966, 307)
        Me.lblbpatin.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblbpatin.Name = "lblbpatin"
        Me.lblbpatin.Size = New System.Drawing.Size(40, 21)
        Me.lblbpatin.TabIndex = 489
        Me.lblbpatin.Text = "b ="
        Me.lblbpatin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblbpatin.Visible = False
        '
        'pbxAeAlma
        '
        Me.pbxAeAlma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxAeAlma.Image = CType(resources.GetObject("pbxAeAlma.Image"), System.Drawing.Image)
        Me.pbxAeAlma.Location = New System.Drawing.Point(149, 617)
        Me.pbxAeAlma.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxAeAlma.Name = "pbxAeAlma"
        Me.pbxAeAlma.Size = New System.Drawing.Size(10, 10)
        Me.pbxAeAlma.TabIndex = 492
        Me.pbxAeAlma.TabStop = False
        Me.pbxAeAlma.Visible = False
        '
        'pbxAePatinAlma
        '
        Me.pbxAePatinAlma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxAePatinAlma.Image = CType(resources.GetObject("pbxAePatinAlma.Image"), System.Drawing.Image)
        Me.pbxAePatinAlma.Location = New System.Drawing.Point(116, 647)
        Me.pbxAePatinAlma.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxAePatinAlma.Name = "pbxAePatinAlma"
        Me.pbxAePatinAlma.Size = New System.Drawing.Size(10, 10)
        Me.pbxAePatinAlma.TabIndex = 493
        Me.pbxAePatinAlma.TabStop = False
        Me.pbxAePatinAlma.Visible = False
        '
        'pbxPnAg
        '
        Me.pbxPnAg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxPnAg.Image = CType(resources.GetObject("pbxPnAg.Image"), System.Drawing.Image)
        Me.pbxPnAg.Location = New System.Drawing.Point(160, 646)
        Me.pbxPnAg.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxPnAg.Name = "pbxPnAg"
        Me.pbxPnAg.Size = New System.Drawing.Size(10, 10)
        Me.pbxPnAg.TabIndex = 494
        Me.pbxPnAg.TabStop = False
        Me.pbxPnAg.Visible = False
        '
        'pbxPnAe
        '
        Me.pbxPnAe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxPnAe.Image = CType(resources.GetObject("pbxPnAe.Image"), System.Drawing.Image)
        Me.pbxPnAe.Location = New System.Drawing.Point(25, 626)
        Me.pbxPnAe.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxPnAe.Name = "pbxPnAe"
        Me.pbxPnAe.Size = New System.Drawing.Size(10, 10)
        Me.pbxPnAe.TabIndex = 495
        Me.pbxPnAe.TabStop = False
        Me.pbxPnAe.Visible = False
        '
        'lblLetreroCalculoLocalPatin
        '
        Me.lblLetreroCalculoLocalPatin.BackColor = System.Drawing.Color.DarkBlue
        Me.lblLetreroCalculoLocalPatin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroCalculoLocalPatin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroCalculoLocalPatin.ForeColor = System.Drawing.Color.White
        Me.lblLetreroCalculoLocalPatin.Location = New System.Drawing.Point(590, 190)
        Me.lblLetreroCalculoLocalPatin.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroCalculoLocalPatin.Name = "lblLetreroCalculoLocalPatin"
        Me.lblLetreroCalculoLocalPatin.Size = New System.Drawing.Size(483, 25)
        Me.lblLetreroCalculoLocalPatin.TabIndex = 496
        Me.lblLetreroCalculoLocalPatin.Text = "La relación es mayor, se cálculará el Esfuerzo elástico a pandeo local del Patín"
        Me.lblLetreroCalculoLocalPatin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroCalculoLocalPatin.Visible = False
        '
        'lblCalculobe
        '
        Me.lblCalculobe.BackColor = System.Drawing.Color.DarkBlue
        Me.lblCalculobe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalculobe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalculobe.ForeColor = System.Drawing.Color.White
        Me.lblCalculobe.Location = New System.Drawing.Point(595, 291)
        Me.lblCalculobe.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCalculobe.Name = "lblCalculobe"
        Me.lblCalculobe.Size = New System.Drawing.Size(118, 57)
        Me.lblCalculobe.TabIndex = 497
        Me.lblCalculobe.Text = "Cálculo del ancho efectivo del patín"
        Me.lblCalculobe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCalculobe.Visible = False
        '
        'lblCalculohe
        '
        Me.lblCalculohe.BackColor = System.Drawing.Color.DarkBlue
        Me.lblCalculohe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalculohe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalculohe.ForeColor = System.Drawing.Color.White
        Me.lblCalculohe.Location = New System.Drawing.Point(543, 493)
        Me.lblCalculohe.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCalculohe.Name = "lblCalculohe"
        Me.lblCalculohe.Size = New System.Drawing.Size(128, 46)
        Me.lblCalculohe.TabIndex = 498
        Me.lblCalculohe.Text = "Cálculo del ancho efectivo del alma"
        Me.lblCalculohe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCalculohe.Visible = False
        '
        'lblLetreroCalculoLocalAlma
        '
        Me.lblLetreroCalculoLocalAlma.BackColor = System.Drawing.Color.DarkBlue
        Me.lblLetreroCalculoLocalAlma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroCalculoLocalAlma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroCalculoLocalAlma.ForeColor = System.Drawing.Color.White
        Me.lblLetreroCalculoLocalAlma.Location = New System.Drawing.Point(512, 431)
        Me.lblLetreroCalculoLocalAlma.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroCalculoLocalAlma.Name = "lblLetreroCalculoLocalAlma"
        Me.lblLetreroCalculoLocalAlma.Size = New System.Drawing.Size(190, 40)
        Me.lblLetreroCalculoLocalAlma.TabIndex = 499
        Me.lblLetreroCalculoLocalAlma.Text = "Cálculo del Esfuerzo elástico al pandeo local del Alma"
        Me.lblLetreroCalculoLocalAlma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroCalculoLocalAlma.Visible = False
        '
        'lblCalculoAeAlma
        '
        Me.lblCalculoAeAlma.BackColor = System.Drawing.Color.DarkBlue
        Me.lblCalculoAeAlma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalculoAeAlma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalculoAeAlma.ForeColor = System.Drawing.Color.White
        Me.lblCalculoAeAlma.Location = New System.Drawing.Point(583, 564)
        Me.lblCalculoAeAlma.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCalculoAeAlma.Name = "lblCalculoAeAlma"
        Me.lblCalculoAeAlma.Size = New System.Drawing.Size(139, 30)
        Me.lblCalculoAeAlma.TabIndex = 500
        Me.lblCalculoAeAlma.Text = "Cálculo Área efectiva"
        Me.lblCalculoAeAlma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCalculoAeAlma.Visible = False
        '
        'lblRevisionPatin
        '
        Me.lblRevisionPatin.BackColor = System.Drawing.Color.Red
        Me.lblRevisionPatin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRevisionPatin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRevisionPatin.ForeColor = System.Drawing.Color.White
        Me.lblRevisionPatin.Location = New System.Drawing.Point(463, 183)
        Me.lblRevisionPatin.Name = "lblRevisionPatin"
        Me.lblRevisionPatin.Size = New System.Drawing.Size(114, 38)
        Me.lblRevisionPatin.TabIndex = 501
        Me.lblRevisionPatin.Text = "Revisión pandeo local del patín"
        Me.lblRevisionPatin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRevisionPatin.Visible = False
        '
        'lblRevisionAlma
        '
        Me.lblRevisionAlma.BackColor = System.Drawing.Color.Red
        Me.lblRevisionAlma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRevisionAlma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRevisionAlma.ForeColor = System.Drawing.Color.White
        Me.lblRevisionAlma.Location = New System.Drawing.Point(463, 362)
        Me.lblRevisionAlma.Name = "lblRevisionAlma"
        Me.lblRevisionAlma.Size = New System.Drawing.Size(114, 38)
        Me.lblRevisionAlma.TabIndex = 502
        Me.lblRevisionAlma.Text = "Revisión pandeo local del Alma"
        Me.lblRevisionAlma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRevisionAlma.Visible = False
        '
        'pbxAePatin
        '
        Me.pbxAePatin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxAePatin.Image = CType(resources.GetObject("pbxAePatin.Image"), System.Drawing.Image)
        Me.pbxAePatin.Location = New System.Drawing.Point(116, 628)
        Me.pbxAePatin.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxAePatin.Name = "pbxAePatin"
        Me.pbxAePatin.Size = New System.Drawing.Size(10, 10)
        Me.pbxAePatin.TabIndex = 503
        Me.pbxAePatin.TabStop = False
        Me.pbxAePatin.Visible = False
        '
        'lblcmAg
        '
        Me.lblcmAg.BackColor = System.Drawing.Color.White
        Me.lblcmAg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmAg.Location = New System.Drawing.Point(1035, 568)
        Me.lblcmAg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmAg.Name = "lblcmAg"
        Me.lblcmAg.Size = New System.Drawing.Size(28, 21)
        Me.lblcmAg.TabIndex = 506
        Me.lblcmAg.Text = "cm"
        Me.lblcmAg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmAg.Visible = False
        '
        'txtAg
        '
        Me.txtAg.BackColor = System.Drawing.Color.White
        Me.txtAg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAg.Location = New System.Drawing.Point(994, 568)
        Me.txtAg.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAg.Name = "txtAg"
        Me.txtAg.ReadOnly = True
        Me.txtAg.Size = New System.Drawing.Size(40, 21)
        Me.txtAg.TabIndex = 505
        Me.txtAg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAg.Visible = False
        '
        'lblAg
        '
        Me.lblAg.BackColor = System.Drawing.Color.White
        Me.lblAg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAg.Location = New System.Drawing.Point(952, 568)
        Me.lblAg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblAg.Name = "lblAg"
        Me.lblAg.Size = New System.Drawing.Size(40, 21)
        Me.lblAg.TabIndex = 504
        Me.lblAg.Text = "Ag ="
        Me.lblAg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAg.Visible = False
        '
        'grbMedidas
        '
        Me.grbMedidas.BackColor = System.Drawing.Color.Black
        Me.grbMedidas.Controls.Add(Me.lblh2)
        Me.grbMedidas.Controls.Add(Me.lblh)
        Me.grbMedidas.Controls.Add(Me.lblh1)
        Me.grbMedidas.Controls.Add(Me.lbltp2)
        Me.grbMedidas.Controls.Add(Me.lblta2)
        Me.grbMedidas.Controls.Add(Me.lblb1)
        Me.grbMedidas.Controls.Add(Me.lblb)
        Me.grbMedidas.Controls.Add(Me.lblb2)
        Me.grbMedidas.Controls.Add(Me.lblta)
        Me.grbMedidas.Controls.Add(Me.lbld2)
        Me.grbMedidas.Controls.Add(Me.lblta1)
        Me.grbMedidas.Controls.Add(Me.lbltp1)
        Me.grbMedidas.Controls.Add(Me.lbld)
        Me.grbMedidas.Controls.Add(Me.lbltp)
        Me.grbMedidas.Controls.Add(Me.lbld1)
        Me.grbMedidas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbMedidas.ForeColor = System.Drawing.Color.White
        Me.grbMedidas.Location = New System.Drawing.Point(435, 18)
        Me.grbMedidas.Margin = New System.Windows.Forms.Padding(2)
        Me.grbMedidas.Name = "grbMedidas"
        Me.grbMedidas.Padding = New System.Windows.Forms.Padding(2)
        Me.grbMedidas.Size = New System.Drawing.Size(122, 121)
        Me.grbMedidas.TabIndex = 507
        Me.grbMedidas.TabStop = False
        Me.grbMedidas.Text = "Dimensiones"
        '
        'lblh2
        '
        Me.lblh2.BackColor = System.Drawing.Color.White
        Me.lblh2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblh2.ForeColor = System.Drawing.Color.Black
        Me.lblh2.Location = New System.Drawing.Point(86, 74)
        Me.lblh2.Name = "lblh2"
        Me.lblh2.Size = New System.Drawing.Size(31, 20)
        Me.lblh2.TabIndex = 67
        Me.lblh2.Text = "cm"
        Me.lblh2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblh
        '
        Me.lblh.BackColor = System.Drawing.Color.White
        Me.lblh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblh.ForeColor = System.Drawing.Color.Black
        Me.lblh.Location = New System.Drawing.Point(37, 74)
        Me.lblh.Name = "lblh"
        Me.lblh.Size = New System.Drawing.Size(50, 20)
        Me.lblh.TabIndex = 66
        Me.lblh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblh1
        '
        Me.lblh1.BackColor = System.Drawing.Color.White
        Me.lblh1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblh1.ForeColor = System.Drawing.Color.Black
        Me.lblh1.Location = New System.Drawing.Point(5, 74)
        Me.lblh1.Name = "lblh1"
        Me.lblh1.Size = New System.Drawing.Size(33, 20)
        Me.lblh1.TabIndex = 65
        Me.lblh1.Text = "h"
        Me.lblh1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbltp2
        '
        Me.lbltp2.BackColor = System.Drawing.Color.White
        Me.lbltp2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltp2.ForeColor = System.Drawing.Color.Black
        Me.lbltp2.Location = New System.Drawing.Point(86, 36)
        Me.lbltp2.Name = "lbltp2"
        Me.lbltp2.Size = New System.Drawing.Size(31, 20)
        Me.lbltp2.TabIndex = 58
        Me.lbltp2.Text = "cm"
        Me.lbltp2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblta2
        '
        Me.lblta2.BackColor = System.Drawing.Color.White
        Me.lblta2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblta2.ForeColor = System.Drawing.Color.Black
        Me.lblta2.Location = New System.Drawing.Point(86, 93)
        Me.lblta2.Name = "lblta2"
        Me.lblta2.Size = New System.Drawing.Size(31, 20)
        Me.lblta2.TabIndex = 64
        Me.lblta2.Text = "cm"
        Me.lblta2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblb1
        '
        Me.lblb1.BackColor = System.Drawing.Color.White
        Me.lblb1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblb1.ForeColor = System.Drawing.Color.Black
        Me.lblb1.Location = New System.Drawing.Point(5, 17)
        Me.lblb1.Name = "lblb1"
        Me.lblb1.Size = New System.Drawing.Size(33, 20)
        Me.lblb1.TabIndex = 53
        Me.lblb1.Text = "bp"
        Me.lblb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblb
        '
        Me.lblb.BackColor = System.Drawing.Color.White
        Me.lblb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblb.ForeColor = System.Drawing.Color.Black
        Me.lblb.Location = New System.Drawing.Point(37, 17)
        Me.lblb.Name = "lblb"
        Me.lblb.Size = New System.Drawing.Size(50, 20)
        Me.lblb.TabIndex = 54
        Me.lblb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblb2
        '
        Me.lblb2.BackColor = System.Drawing.Color.White
        Me.lblb2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblb2.ForeColor = System.Drawing.Color.Black
        Me.lblb2.Location = New System.Drawing.Point(86, 17)
        Me.lblb2.Name = "lblb2"
        Me.lblb2.Size = New System.Drawing.Size(31, 20)
        Me.lblb2.TabIndex = 55
        Me.lblb2.Text = "cm"
        Me.lblb2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblta
        '
        Me.lblta.BackColor = System.Drawing.Color.White
        Me.lblta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblta.ForeColor = System.Drawing.Color.Black
        Me.lblta.Location = New System.Drawing.Point(37, 93)
        Me.lblta.Name = "lblta"
        Me.lblta.Size = New System.Drawing.Size(50, 20)
        Me.lblta.TabIndex = 63
        Me.lblta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbld2
        '
        Me.lbld2.BackColor = System.Drawing.Color.White
        Me.lbld2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbld2.ForeColor = System.Drawing.Color.Black
        Me.lbld2.Location = New System.Drawing.Point(86, 55)
        Me.lbld2.Name = "lbld2"
        Me.lbld2.Size = New System.Drawing.Size(31, 20)
        Me.lbld2.TabIndex = 61
        Me.lbld2.Text = "cm"
        Me.lbld2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblta1
        '
        Me.lblta1.BackColor = System.Drawing.Color.White
        Me.lblta1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblta1.ForeColor = System.Drawing.Color.Black
        Me.lblta1.Location = New System.Drawing.Point(5, 93)
        Me.lblta1.Name = "lblta1"
        Me.lblta1.Size = New System.Drawing.Size(33, 20)
        Me.lblta1.TabIndex = 62
        Me.lblta1.Text = "ta"
        Me.lblta1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbltp1
        '
        Me.lbltp1.BackColor = System.Drawing.Color.White
        Me.lbltp1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltp1.ForeColor = System.Drawing.Color.Black
        Me.lbltp1.Location = New System.Drawing.Point(5, 36)
        Me.lbltp1.Name = "lbltp1"
        Me.lbltp1.Size = New System.Drawing.Size(33, 20)
        Me.lbltp1.TabIndex = 56
        Me.lbltp1.Text = "tp"
        Me.lbltp1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbld
        '
        Me.lbld.BackColor = System.Drawing.Color.White
        Me.lbld.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbld.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbld.ForeColor = System.Drawing.Color.Black
        Me.lbld.Location = New System.Drawing.Point(37, 55)
        Me.lbld.Name = "lbld"
        Me.lbld.Size = New System.Drawing.Size(50, 20)
        Me.lbld.TabIndex = 60
        Me.lbld.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbltp
        '
        Me.lbltp.BackColor = System.Drawing.Color.White
        Me.lbltp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltp.ForeColor = System.Drawing.Color.Black
        Me.lbltp.Location = New System.Drawing.Point(37, 36)
        Me.lbltp.Name = "lbltp"
        Me.lbltp.Size = New System.Drawing.Size(50, 20)
        Me.lbltp.TabIndex = 57
        Me.lbltp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbld1
        '
        Me.lbld1.BackColor = System.Drawing.Color.White
        Me.lbld1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbld1.ForeColor = System.Drawing.Color.Black
        Me.lbld1.Location = New System.Drawing.Point(5, 55)
        Me.lbld1.Name = "lbld1"
        Me.lbld1.Size = New System.Drawing.Size(33, 20)
        Me.lbld1.TabIndex = 59
        Me.lbld1.Text = "d"
        Me.lbld1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbxLamdaaLamenor
        '
        Me.pbxLamdaaLamenor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLamdaaLamenor.Image = CType(resources.GetObject("pbxLamdaaLamenor.Image"), System.Drawing.Image)
        Me.pbxLamdaaLamenor.Location = New System.Drawing.Point(28, 612)
        Me.pbxLamdaaLamenor.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxLamdaaLamenor.Name = "pbxLamdaaLamenor"
        Me.pbxLamdaaLamenor.Size = New System.Drawing.Size(10, 10)
        Me.pbxLamdaaLamenor.TabIndex = 508
        Me.pbxLamdaaLamenor.TabStop = False
        Me.pbxLamdaaLamenor.Visible = False
        '
        'pbxpbxLamdaaLamayor
        '
        Me.pbxpbxLamdaaLamayor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxpbxLamdaaLamayor.Image = CType(resources.GetObject("pbxpbxLamdaaLamayor.Image"), System.Drawing.Image)
        Me.pbxpbxLamdaaLamayor.Location = New System.Drawing.Point(12, 610)
        Me.pbxpbxLamdaaLamayor.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxpbxLamdaaLamayor.Name = "pbxpbxLamdaaLamayor"
        Me.pbxpbxLamdaaLamayor.Size = New System.Drawing.Size(10, 10)
        Me.pbxpbxLamdaaLamayor.TabIndex = 509
        Me.pbxpbxLamdaaLamayor.TabStop = False
        Me.pbxpbxLamdaaLamayor.Visible = False
        '
        'frmCompresionAISC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1084, 662)
        Me.Controls.Add(Me.pbxpbxLamdaaLamayor)
        Me.Controls.Add(Me.pbxLamdaaLamenor)
        Me.Controls.Add(Me.grbMedidas)
        Me.Controls.Add(Me.lblcmAg)
        Me.Controls.Add(Me.txtAg)
        Me.Controls.Add(Me.lblAg)
        Me.Controls.Add(Me.pbxAePatin)
        Me.Controls.Add(Me.lblRevisionAlma)
        Me.Controls.Add(Me.lblRevisionPatin)
        Me.Controls.Add(Me.lblCalculoAeAlma)
        Me.Controls.Add(Me.lblLetreroCalculoLocalAlma)
        Me.Controls.Add(Me.lblCalculohe)
        Me.Controls.Add(Me.lblCalculobe)
        Me.Controls.Add(Me.lblLetreroCalculoLocalPatin)
        Me.Controls.Add(Me.pbxPnAe)
        Me.Controls.Add(Me.pbxPnAg)
        Me.Controls.Add(Me.pbxAePatinAlma)
        Me.Controls.Add(Me.pbxAeAlma)
        Me.Controls.Add(Me.lblcmb)
        Me.Controls.Add(Me.txtb)
        Me.Controls.Add(Me.lblbpatin)
        Me.Controls.Add(Me.pbxhe)
        Me.Controls.Add(Me.lblcmbe)
        Me.Controls.Add(Me.lblcmFelaInt)
        Me.Controls.Add(Me.lblcmFela)
        Me.Controls.Add(Me.txtFelaInt)
        Me.Controls.Add(Me.lblcmFelpInt)
        Me.Controls.Add(Me.lblcmFelp)
        Me.Controls.Add(Me.txtFelpInt)
        Me.Controls.Add(Me.lblConstantesCAlma)
        Me.Controls.Add(Me.lblc2Alma)
        Me.Controls.Add(Me.lblc1Alma)
        Me.Controls.Add(Me.pbxFela)
        Me.Controls.Add(Me.txtFela)
        Me.Controls.Add(Me.lblConstantesCpatines)
        Me.Controls.Add(Me.lblc2Patin)
        Me.Controls.Add(Me.lblc1patin)
        Me.Controls.Add(Me.pbxLamdaPMayor)
        Me.Controls.Add(Me.pbxLamdaPmenor)
        Me.Controls.Add(Me.txtLamdapLamdarp)
        Me.Controls.Add(Me.lblLimiteAlma)
        Me.Controls.Add(Me.lblLimitePatin)
        Me.Controls.Add(Me.lblLetreroFcr)
        Me.Controls.Add(Me.txtLamdaaLamdara)
        Me.Controls.Add(Me.pbxLamdaaLamdara)
        Me.Controls.Add(Me.pbxRc)
        Me.Controls.Add(Me.pbxFcrsinQ)
        Me.Controls.Add(Me.pbxFcrQ)
        Me.Controls.Add(Me.pbxFex)
        Me.Controls.Add(Me.lblEsfuerzoPandeo)
        Me.Controls.Add(Me.pbxbe)
        Me.Controls.Add(Me.pbxb2tmenor)
        Me.Controls.Add(Me.pbxb2tmayor)
        Me.Controls.Add(Me.pbxFelp)
        Me.Controls.Add(Me.pbxQs2)
        Me.Controls.Add(Me.txtbe)
        Me.Controls.Add(Me.pbxQs1)
        Me.Controls.Add(Me.txtFelp)
        Me.Controls.Add(Me.pbxLamdapLamdarp)
        Me.Controls.Add(Me.pbxLimiteZz)
        Me.Controls.Add(Me.pbxLimiteQz)
        Me.Controls.Add(Me.pbxLimiteMayor)
        Me.Controls.Add(Me.pbxLimiteMenor)
        Me.Controls.Add(Me.pbxLimiteQmenor)
        Me.Controls.Add(Me.pbxLimiteQMayor)
        Me.Controls.Add(Me.pbxFexy)
        Me.Controls.Add(Me.lblResistenciaMaxima)
        Me.Controls.Add(Me.lblcmRcInt)
        Me.Controls.Add(Me.txtRcInt)
        Me.Controls.Add(Me.lblcmRc)
        Me.Controls.Add(Me.txtRc)
        Me.Controls.Add(Me.lblRnCompresion)
        Me.Controls.Add(Me.lblLetreroFcrMayor)
        Me.Controls.Add(Me.lblLetreroFcrMenor)
        Me.Controls.Add(Me.lblcmPnInt)
        Me.Controls.Add(Me.txtPnInt)
        Me.Controls.Add(Me.lblcmPn)
        Me.Controls.Add(Me.txtPn)
        Me.Controls.Add(Me.lblcmFcr658Int)
        Me.Controls.Add(Me.txtFcr658Int)
        Me.Controls.Add(Me.lblcmFcr658)
        Me.Controls.Add(Me.txtFcr658)
        Me.Controls.Add(Me.lblcmFcr87Int)
        Me.Controls.Add(Me.txtFcr87Int)
        Me.Controls.Add(Me.lblcmFcr87)
        Me.Controls.Add(Me.txtFcr87)
        Me.Controls.Add(Me.txtLimite)
        Me.Controls.Add(Me.pbxlimite)
        Me.Controls.Add(Me.pbxFcr87)
        Me.Controls.Add(Me.pbxPn)
        Me.Controls.Add(Me.pbxFcr658)
        Me.Controls.Add(Me.btnAdelante)
        Me.Controls.Add(Me.lblcmAe)
        Me.Controls.Add(Me.txtAe)
        Me.Controls.Add(Me.pbxAe)
        Me.Controls.Add(Me.lblcmhe)
        Me.Controls.Add(Me.txthe)
        Me.Controls.Add(Me.lblPandeoLocal)
        Me.Controls.Add(Me.lblFe)
        Me.Controls.Add(Me.lblcmFeInt)
        Me.Controls.Add(Me.txtFeInt)
        Me.Controls.Add(Me.lblcmFe)
        Me.Controls.Add(Me.txtFe)
        Me.Controls.Add(Me.lblPandeo)
        Me.Controls.Add(Me.lblcmFezInt)
        Me.Controls.Add(Me.txtFezInt)
        Me.Controls.Add(Me.lblcmFez)
        Me.Controls.Add(Me.txtFez)
        Me.Controls.Add(Me.pbxFez)
        Me.Controls.Add(Me.lblEsfuerzoFlexion)
        Me.Controls.Add(Me.lblLetreroPandeoFlexion)
        Me.Controls.Add(Me.lblLetreroInicial)
        Me.Controls.Add(Me.lblEsfuerzoTorsion)
        Me.Controls.Add(Me.lblcmFexyInt)
        Me.Controls.Add(Me.txtFexyInt)
        Me.Controls.Add(Me.lblcmFexy)
        Me.Controls.Add(Me.txtFexy)
        Me.Controls.Add(Me.pbxFey)
        Me.Controls.Add(Me.lblKly)
        Me.Controls.Add(Me.lblKLx)
        Me.Controls.Add(Me.txtKly)
        Me.Controls.Add(Me.txtKlx)
        Me.Controls.Add(Me.txtLy)
        Me.Controls.Add(Me.lblcmLy)
        Me.Controls.Add(Me.lblLy)
        Me.Controls.Add(Me.txtLx)
        Me.Controls.Add(Me.lblcmLx)
        Me.Controls.Add(Me.lblLx)
        Me.Controls.Add(Me.lblcmh)
        Me.Controls.Add(Me.txth)
        Me.Controls.Add(Me.lblhalma)
        Me.Controls.Add(Me.lblPandeoAlma)
        Me.Controls.Add(Me.lblPandeoLocalPatines)
        Me.Controls.Add(Me.txthta)
        Me.Controls.Add(Me.pbxhta)
        Me.Controls.Add(Me.pbxbtp)
        Me.Controls.Add(Me.txtbtp)
        Me.Controls.Add(Me.lblRelacionesSeccion)
        Me.Controls.Add(Me.txtLra)
        Me.Controls.Add(Me.txtLpp)
        Me.Controls.Add(Me.pbxLra)
        Me.Controls.Add(Me.pbxLrp)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmCompresionAISC"
        Me.Text = "frmCompresionAISC"
        CType(Me.pbxLrp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxbtp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxhta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxFey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxFez, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxAe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxlimite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxFcr87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxPn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxFcr658, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxFexy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLimiteQMayor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLimiteQmenor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLimiteMenor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLimiteMayor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLimiteQz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLimiteZz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxQs2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxQs1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLamdapLamdarp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxFelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxb2tmayor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxb2tmenor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxbe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxFex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxFcrQ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxFcrsinQ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxRc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLamdaaLamdara, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLamdaPmenor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLamdaPMayor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxFela, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxhe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxAeAlma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxAePatinAlma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxPnAg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxPnAe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxAePatin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbMedidas.ResumeLayout(False)
        CType(Me.pbxLamdaaLamenor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxpbxLamdaaLamayor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

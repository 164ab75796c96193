<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCompresionLIAISC
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCompresionLIAISC))
        Me.lblcmFexInt = New System.Windows.Forms.Label()
        Me.txtFexInt = New System.Windows.Forms.TextBox()
        Me.lblcmFex = New System.Windows.Forms.Label()
        Me.txtFex = New System.Windows.Forms.TextBox()
        Me.pbxKLr45 = New System.Windows.Forms.PictureBox()
        Me.pbxFex = New System.Windows.Forms.PictureBox()
        Me.pbxKLr60 = New System.Windows.Forms.PictureBox()
        Me.pbxLr75 = New System.Windows.Forms.PictureBox()
        Me.pbxLr80 = New System.Windows.Forms.PictureBox()
        Me.pbxKLr32 = New System.Windows.Forms.PictureBox()
        Me.pbxKLr72 = New System.Windows.Forms.PictureBox()
        Me.lblLetreroPlana = New System.Windows.Forms.Label()
        Me.lblLetreroCajon = New System.Windows.Forms.Label()
        Me.txtKLr45 = New System.Windows.Forms.TextBox()
        Me.txtKLr60 = New System.Windows.Forms.TextBox()
        Me.txtLr75 = New System.Windows.Forms.TextBox()
        Me.txtKLr32 = New System.Windows.Forms.TextBox()
        Me.txtKLr72 = New System.Windows.Forms.TextBox()
        Me.txtLr80 = New System.Windows.Forms.TextBox()
        Me.lblLimite = New System.Windows.Forms.Label()
        Me.lblLetreroInicial = New System.Windows.Forms.Label()
        Me.btnAdelante = New System.Windows.Forms.Button()
        Me.txtLimite = New System.Windows.Forms.TextBox()
        Me.pbxLimite = New System.Windows.Forms.PictureBox()
        Me.lblrelacionbt = New System.Windows.Forms.Label()
        Me.lblLetreroPatines = New System.Windows.Forms.Label()
        Me.txtLamdaaLamdara = New System.Windows.Forms.TextBox()
        Me.pbxLamdaaLamdara = New System.Windows.Forms.PictureBox()
        Me.pbxFelp = New System.Windows.Forms.PictureBox()
        Me.txtLra = New System.Windows.Forms.TextBox()
        Me.pbxLra = New System.Windows.Forms.PictureBox()
        Me.lblcmF87xInt = New System.Windows.Forms.Label()
        Me.lblcmF87x = New System.Windows.Forms.Label()
        Me.txtF87xInt = New System.Windows.Forms.TextBox()
        Me.txtF87x = New System.Windows.Forms.TextBox()
        Me.txtFcrxInt = New System.Windows.Forms.TextBox()
        Me.lblcmFcrxInt = New System.Windows.Forms.Label()
        Me.lblcmFcrx = New System.Windows.Forms.Label()
        Me.txtFcrx = New System.Windows.Forms.TextBox()
        Me.pbxF87x = New System.Windows.Forms.PictureBox()
        Me.pbxFcrx = New System.Windows.Forms.PictureBox()
        Me.lblPlana = New System.Windows.Forms.Label()
        Me.lblEspacio = New System.Windows.Forms.Label()
        Me.pbxLr80Menor = New System.Windows.Forms.PictureBox()
        Me.pbxLr80Mayor = New System.Windows.Forms.PictureBox()
        Me.pbxLr75Menor = New System.Windows.Forms.PictureBox()
        Me.pbxLr75Mayor = New System.Windows.Forms.PictureBox()
        Me.pbxLimiteMenor = New System.Windows.Forms.PictureBox()
        Me.pbxLimiteMayor = New System.Windows.Forms.PictureBox()
        Me.lblPandeoLocal = New System.Windows.Forms.Label()
        Me.lblLetreroLimite = New System.Windows.Forms.Label()
        Me.pbxPc = New System.Windows.Forms.PictureBox()
        Me.lblcmPcInt = New System.Windows.Forms.Label()
        Me.txtPcInt = New System.Windows.Forms.TextBox()
        Me.lblcmPc = New System.Windows.Forms.Label()
        Me.txtPc = New System.Windows.Forms.TextBox()
        Me.pbxPn = New System.Windows.Forms.PictureBox()
        Me.txtPn = New System.Windows.Forms.TextBox()
        Me.lblcmPn = New System.Windows.Forms.Label()
        Me.txtPnInt = New System.Windows.Forms.TextBox()
        Me.lblcmPnInt = New System.Windows.Forms.Label()
        Me.lblRnCompresion = New System.Windows.Forms.Label()
        Me.lblResistenciaMaxima = New System.Windows.Forms.Label()
        Me.lblEsfuerzoPandeo = New System.Windows.Forms.Label()
        Me.grbPropiedades = New System.Windows.Forms.GroupBox()
        Me.lblLx2 = New System.Windows.Forms.Label()
        Me.lblLx1 = New System.Windows.Forms.Label()
        Me.lblLx = New System.Windows.Forms.Label()
        Me.lblrx2 = New System.Windows.Forms.Label()
        Me.lblrx = New System.Windows.Forms.Label()
        Me.lblNombre = New System.Windows.Forms.Label()
        Me.lblrx1 = New System.Windows.Forms.Label()
        Me.lblArea2 = New System.Windows.Forms.Label()
        Me.lbltp2 = New System.Windows.Forms.Label()
        Me.lblArea = New System.Windows.Forms.Label()
        Me.lblArea1 = New System.Windows.Forms.Label()
        Me.lblb1 = New System.Windows.Forms.Label()
        Me.lblb = New System.Windows.Forms.Label()
        Me.lblb2 = New System.Windows.Forms.Label()
        Me.lbltp1 = New System.Windows.Forms.Label()
        Me.lbltp = New System.Windows.Forms.Label()
        Me.lblConstantesCpatines = New System.Windows.Forms.Label()
        Me.lblc2Patin = New System.Windows.Forms.Label()
        Me.lblc1patin = New System.Windows.Forms.Label()
        Me.txthta = New System.Windows.Forms.TextBox()
        Me.pbxhta = New System.Windows.Forms.PictureBox()
        Me.lblCalculobe = New System.Windows.Forms.Label()
        Me.lblcmb = New System.Windows.Forms.Label()
        Me.txtb = New System.Windows.Forms.TextBox()
        Me.lblbangulo = New System.Windows.Forms.Label()
        Me.lblcmbe = New System.Windows.Forms.Label()
        Me.pbxbe = New System.Windows.Forms.PictureBox()
        Me.txtbe = New System.Windows.Forms.TextBox()
        Me.lblcmFelaInt = New System.Windows.Forms.Label()
        Me.lblcmFela = New System.Windows.Forms.Label()
        Me.txtFelaInt = New System.Windows.Forms.TextBox()
        Me.txtFela = New System.Windows.Forms.TextBox()
        Me.lblcmAg = New System.Windows.Forms.Label()
        Me.txtAg = New System.Windows.Forms.TextBox()
        Me.lblAg = New System.Windows.Forms.Label()
        Me.lblCalculoAeAlma = New System.Windows.Forms.Label()
        Me.lblcmAe = New System.Windows.Forms.Label()
        Me.txtAe = New System.Windows.Forms.TextBox()
        Me.pbxAe = New System.Windows.Forms.PictureBox()
        Me.pbxPnAg = New System.Windows.Forms.PictureBox()
        Me.pbxPnAe = New System.Windows.Forms.PictureBox()
        Me.lblletrerobe = New System.Windows.Forms.Label()
        Me.pbxLamdaLamraMenor = New System.Windows.Forms.PictureBox()
        Me.pbxLamdaLamraMayor = New System.Windows.Forms.PictureBox()
        CType(Me.pbxKLr45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxFex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxKLr60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLr75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLr80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxKLr32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxKLr72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLimite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLamdaaLamdara, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxFelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxF87x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxFcrx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLr80Menor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLr80Mayor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLr75Menor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLr75Mayor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLimiteMenor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLimiteMayor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxPc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxPn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbPropiedades.SuspendLayout()
        CType(Me.pbxhta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxbe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxAe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxPnAg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxPnAe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLamdaLamraMenor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLamdaLamraMayor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblcmFexInt
        '
        Me.lblcmFexInt.BackColor = System.Drawing.Color.White
        Me.lblcmFexInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFexInt.Location = New System.Drawing.Point(324, 463)
        Me.lblcmFexInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFexInt.Name = "lblcmFexInt"
        Me.lblcmFexInt.Size = New System.Drawing.Size(58, 21)
        Me.lblcmFexInt.TabIndex = 304
        Me.lblcmFexInt.Text = "MPa"
        Me.lblcmFexInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmFexInt.Visible = False
        '
        'txtFexInt
        '
        Me.txtFexInt.BackColor = System.Drawing.Color.White
        Me.txtFexInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFexInt.Location = New System.Drawing.Point(263, 463)
        Me.txtFexInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFexInt.Name = "txtFexInt"
        Me.txtFexInt.ReadOnly = True
        Me.txtFexInt.Size = New System.Drawing.Size(60, 21)
        Me.txtFexInt.TabIndex = 303
        Me.txtFexInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFexInt.Visible = False
        '
        'lblcmFex
        '
        Me.lblcmFex.BackColor = System.Drawing.Color.White
        Me.lblcmFex.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFex.Location = New System.Drawing.Point(324, 440)
        Me.lblcmFex.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFex.Name = "lblcmFex"
        Me.lblcmFex.Size = New System.Drawing.Size(58, 21)
        Me.lblcmFex.TabIndex = 302
        Me.lblcmFex.Text = "kg/cm2"
        Me.lblcmFex.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmFex.Visible = False
        '
        'txtFex
        '
        Me.txtFex.BackColor = System.Drawing.Color.White
        Me.txtFex.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFex.Location = New System.Drawing.Point(263, 440)
        Me.txtFex.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFex.Name = "txtFex"
        Me.txtFex.ReadOnly = True
        Me.txtFex.Size = New System.Drawing.Size(60, 21)
        Me.txtFex.TabIndex = 301
        Me.txtFex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFex.Visible = False
        '
        'pbxKLr45
        '
        Me.pbxKLr45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxKLr45.Image = CType(resources.GetObject("pbxKLr45.Image"), System.Drawing.Image)
        Me.pbxKLr45.Location = New System.Drawing.Point(285, 360)
        Me.pbxKLr45.Name = "pbxKLr45"
        Me.pbxKLr45.Size = New System.Drawing.Size(97, 50)
        Me.pbxKLr45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxKLr45.TabIndex = 300
        Me.pbxKLr45.TabStop = False
        Me.pbxKLr45.Visible = False
        '
        'pbxFex
        '
        Me.pbxFex.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxFex.Image = CType(resources.GetObject("pbxFex.Image"), System.Drawing.Image)
        Me.pbxFex.Location = New System.Drawing.Point(169, 426)
        Me.pbxFex.Name = "pbxFex"
        Me.pbxFex.Size = New System.Drawing.Size(92, 77)
        Me.pbxFex.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxFex.TabIndex = 297
        Me.pbxFex.TabStop = False
        Me.pbxFex.Visible = False
        '
        'pbxKLr60
        '
        Me.pbxKLr60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxKLr60.Image = CType(resources.GetObject("pbxKLr60.Image"), System.Drawing.Image)
        Me.pbxKLr60.Location = New System.Drawing.Point(25, 360)
        Me.pbxKLr60.Name = "pbxKLr60"
        Me.pbxKLr60.Size = New System.Drawing.Size(114, 50)
        Me.pbxKLr60.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxKLr60.TabIndex = 296
        Me.pbxKLr60.TabStop = False
        Me.pbxKLr60.Visible = False
        '
        'pbxLr75
        '
        Me.pbxLr75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLr75.Image = CType(resources.GetObject("pbxLr75.Image"), System.Drawing.Image)
        Me.pbxLr75.Location = New System.Drawing.Point(285, 297)
        Me.pbxLr75.Name = "pbxLr75"
        Me.pbxLr75.Size = New System.Drawing.Size(56, 50)
        Me.pbxLr75.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLr75.TabIndex = 295
        Me.pbxLr75.TabStop = False
        Me.pbxLr75.Visible = False
        '
        'pbxLr80
        '
        Me.pbxLr80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLr80.Image = CType(resources.GetObject("pbxLr80.Image"), System.Drawing.Image)
        Me.pbxLr80.Location = New System.Drawing.Point(285, 117)
        Me.pbxLr80.Name = "pbxLr80"
        Me.pbxLr80.Size = New System.Drawing.Size(57, 50)
        Me.pbxLr80.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLr80.TabIndex = 294
        Me.pbxLr80.TabStop = False
        Me.pbxLr80.Visible = False
        '
        'pbxKLr32
        '
        Me.pbxKLr32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxKLr32.Image = CType(resources.GetObject("pbxKLr32.Image"), System.Drawing.Image)
        Me.pbxKLr32.Location = New System.Drawing.Point(283, 178)
        Me.pbxKLr32.Name = "pbxKLr32"
        Me.pbxKLr32.Size = New System.Drawing.Size(125, 50)
        Me.pbxKLr32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxKLr32.TabIndex = 293
        Me.pbxKLr32.TabStop = False
        Me.pbxKLr32.Visible = False
        '
        'pbxKLr72
        '
        Me.pbxKLr72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxKLr72.Image = CType(resources.GetObject("pbxKLr72.Image"), System.Drawing.Image)
        Me.pbxKLr72.Location = New System.Drawing.Point(25, 178)
        Me.pbxKLr72.Name = "pbxKLr72"
        Me.pbxKLr72.Size = New System.Drawing.Size(126, 50)
        Me.pbxKLr72.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxKLr72.TabIndex = 292
        Me.pbxKLr72.TabStop = False
        Me.pbxKLr72.Visible = False
        '
        'lblLetreroPlana
        '
        Me.lblLetreroPlana.BackColor = System.Drawing.Color.DarkBlue
        Me.lblLetreroPlana.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroPlana.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroPlana.ForeColor = System.Drawing.Color.White
        Me.lblLetreroPlana.Location = New System.Drawing.Point(6, 60)
        Me.lblLetreroPlana.Name = "lblLetreroPlana"
        Me.lblLetreroPlana.Size = New System.Drawing.Size(483, 47)
        Me.lblLetreroPlana.TabIndex = 286
        Me.lblLetreroPlana.Text = "Si la relación de esbeltez L / r es menor que 80 se calcula con la primera fórmul" & _
            "a, si es mayor con la segunda"
        Me.lblLetreroPlana.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroPlana.Visible = False
        '
        'lblLetreroCajon
        '
        Me.lblLetreroCajon.BackColor = System.Drawing.Color.DarkBlue
        Me.lblLetreroCajon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroCajon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroCajon.ForeColor = System.Drawing.Color.White
        Me.lblLetreroCajon.Location = New System.Drawing.Point(6, 239)
        Me.lblLetreroCajon.Name = "lblLetreroCajon"
        Me.lblLetreroCajon.Size = New System.Drawing.Size(483, 46)
        Me.lblLetreroCajon.TabIndex = 285
        Me.lblLetreroCajon.Text = "Si la relación de esbeltez L / r es menor que 75 se calcula con la primera fórmul" & _
            "a, si es mayor con la segunda"
        Me.lblLetreroCajon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroCajon.Visible = False
        '
        'txtKLr45
        '
        Me.txtKLr45.BackColor = System.Drawing.Color.White
        Me.txtKLr45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKLr45.Location = New System.Drawing.Point(422, 372)
        Me.txtKLr45.Name = "txtKLr45"
        Me.txtKLr45.ReadOnly = True
        Me.txtKLr45.Size = New System.Drawing.Size(58, 21)
        Me.txtKLr45.TabIndex = 282
        Me.txtKLr45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtKLr45.Visible = False
        '
        'txtKLr60
        '
        Me.txtKLr60.BackColor = System.Drawing.Color.White
        Me.txtKLr60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKLr60.Location = New System.Drawing.Point(143, 373)
        Me.txtKLr60.Name = "txtKLr60"
        Me.txtKLr60.ReadOnly = True
        Me.txtKLr60.Size = New System.Drawing.Size(58, 21)
        Me.txtKLr60.TabIndex = 280
        Me.txtKLr60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtKLr60.Visible = False
        '
        'txtLr75
        '
        Me.txtLr75.BackColor = System.Drawing.Color.White
        Me.txtLr75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLr75.Location = New System.Drawing.Point(344, 313)
        Me.txtLr75.Name = "txtLr75"
        Me.txtLr75.ReadOnly = True
        Me.txtLr75.Size = New System.Drawing.Size(58, 21)
        Me.txtLr75.TabIndex = 278
        Me.txtLr75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLr75.Visible = False
        '
        'txtKLr32
        '
        Me.txtKLr32.BackColor = System.Drawing.Color.White
        Me.txtKLr32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKLr32.Location = New System.Drawing.Point(411, 192)
        Me.txtKLr32.Name = "txtKLr32"
        Me.txtKLr32.ReadOnly = True
        Me.txtKLr32.Size = New System.Drawing.Size(58, 21)
        Me.txtKLr32.TabIndex = 276
        Me.txtKLr32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtKLr32.Visible = False
        '
        'txtKLr72
        '
        Me.txtKLr72.BackColor = System.Drawing.Color.White
        Me.txtKLr72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKLr72.Location = New System.Drawing.Point(154, 193)
        Me.txtKLr72.Name = "txtKLr72"
        Me.txtKLr72.ReadOnly = True
        Me.txtKLr72.Size = New System.Drawing.Size(58, 21)
        Me.txtKLr72.TabIndex = 274
        Me.txtKLr72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtKLr72.Visible = False
        '
        'txtLr80
        '
        Me.txtLr80.BackColor = System.Drawing.Color.White
        Me.txtLr80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLr80.Location = New System.Drawing.Point(346, 131)
        Me.txtLr80.Name = "txtLr80"
        Me.txtLr80.ReadOnly = True
        Me.txtLr80.Size = New System.Drawing.Size(58, 21)
        Me.txtLr80.TabIndex = 272
        Me.txtLr80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLr80.Visible = False
        '
        'lblLimite
        '
        Me.lblLimite.BackColor = System.Drawing.Color.DarkBlue
        Me.lblLimite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLimite.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLimite.ForeColor = System.Drawing.Color.White
        Me.lblLimite.Location = New System.Drawing.Point(6, 523)
        Me.lblLimite.Name = "lblLimite"
        Me.lblLimite.Size = New System.Drawing.Size(553, 58)
        Me.lblLimite.TabIndex = 260
        Me.lblLimite.Text = resources.GetString("lblLimite.Text")
        Me.lblLimite.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLimite.Visible = False
        '
        'lblLetreroInicial
        '
        Me.lblLetreroInicial.BackColor = System.Drawing.Color.DarkBlue
        Me.lblLetreroInicial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroInicial.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroInicial.ForeColor = System.Drawing.Color.White
        Me.lblLetreroInicial.Location = New System.Drawing.Point(4, 6)
        Me.lblLetreroInicial.Name = "lblLetreroInicial"
        Me.lblLetreroInicial.Size = New System.Drawing.Size(485, 46)
        Me.lblLetreroInicial.TabIndex = 256
        Me.lblLetreroInicial.Text = "La resistencia de ángulos solos se calcula generando una relación de esbeltez KL " & _
            "/ r equivalente en función del elemento estructural del que forman parte"
        Me.lblLetreroInicial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnAdelante
        '
        Me.btnAdelante.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAdelante.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdelante.ForeColor = System.Drawing.Color.White
        Me.btnAdelante.Location = New System.Drawing.Point(983, 611)
        Me.btnAdelante.Name = "btnAdelante"
        Me.btnAdelante.Size = New System.Drawing.Size(87, 43)
        Me.btnAdelante.TabIndex = 253
        Me.btnAdelante.Text = "Adelante"
        Me.btnAdelante.UseVisualStyleBackColor = False
        '
        'txtLimite
        '
        Me.txtLimite.BackColor = System.Drawing.Color.White
        Me.txtLimite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLimite.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLimite.Location = New System.Drawing.Point(487, 462)
        Me.txtLimite.Name = "txtLimite"
        Me.txtLimite.ReadOnly = True
        Me.txtLimite.Size = New System.Drawing.Size(50, 21)
        Me.txtLimite.TabIndex = 318
        Me.txtLimite.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLimite.Visible = False
        '
        'pbxLimite
        '
        Me.pbxLimite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLimite.Image = CType(resources.GetObject("pbxLimite.Image"), System.Drawing.Image)
        Me.pbxLimite.Location = New System.Drawing.Point(414, 446)
        Me.pbxLimite.Name = "pbxLimite"
        Me.pbxLimite.Size = New System.Drawing.Size(70, 53)
        Me.pbxLimite.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLimite.TabIndex = 317
        Me.pbxLimite.TabStop = False
        Me.pbxLimite.Visible = False
        '
        'lblrelacionbt
        '
        Me.lblrelacionbt.BackColor = System.Drawing.Color.DarkBlue
        Me.lblrelacionbt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblrelacionbt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrelacionbt.ForeColor = System.Drawing.Color.White
        Me.lblrelacionbt.Location = New System.Drawing.Point(533, 214)
        Me.lblrelacionbt.Name = "lblrelacionbt"
        Me.lblrelacionbt.Size = New System.Drawing.Size(546, 31)
        Me.lblrelacionbt.TabIndex = 335
        Me.lblrelacionbt.Text = "La relación  b / t  es menor ;  el ancho efectivo es igual al ancho total, no hay " & _
            "pandeo local"
        Me.lblrelacionbt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblrelacionbt.Visible = False
        '
        'lblLetreroPatines
        '
        Me.lblLetreroPatines.BackColor = System.Drawing.Color.DarkBlue
        Me.lblLetreroPatines.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroPatines.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroPatines.ForeColor = System.Drawing.Color.White
        Me.lblLetreroPatines.Location = New System.Drawing.Point(687, 140)
        Me.lblLetreroPatines.Name = "lblLetreroPatines"
        Me.lblLetreroPatines.Size = New System.Drawing.Size(225, 46)
        Me.lblLetreroPatines.TabIndex = 329
        Me.lblLetreroPatines.Text = "Como  b / t   es mayor que el límite, se revisará la relación de esfuerzos"
        Me.lblLetreroPatines.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroPatines.Visible = False
        '
        'txtLamdaaLamdara
        '
        Me.txtLamdaaLamdara.BackColor = System.Drawing.Color.White
        Me.txtLamdaaLamdara.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLamdaaLamdara.Location = New System.Drawing.Point(1027, 151)
        Me.txtLamdaaLamdara.Name = "txtLamdaaLamdara"
        Me.txtLamdaaLamdara.ReadOnly = True
        Me.txtLamdaaLamdara.Size = New System.Drawing.Size(45, 21)
        Me.txtLamdaaLamdara.TabIndex = 328
        Me.txtLamdaaLamdara.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLamdaaLamdara.Visible = False
        '
        'pbxLamdaaLamdara
        '
        Me.pbxLamdaaLamdara.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLamdaaLamdara.Image = CType(resources.GetObject("pbxLamdaaLamdara.Image"), System.Drawing.Image)
        Me.pbxLamdaaLamdara.Location = New System.Drawing.Point(923, 136)
        Me.pbxLamdaaLamdara.Name = "pbxLamdaaLamdara"
        Me.pbxLamdaaLamdara.Size = New System.Drawing.Size(101, 57)
        Me.pbxLamdaaLamdara.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLamdaaLamdara.TabIndex = 327
        Me.pbxLamdaaLamdara.TabStop = False
        Me.pbxLamdaaLamdara.Visible = False
        '
        'pbxFelp
        '
        Me.pbxFelp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxFelp.Image = CType(resources.GetObject("pbxFelp.Image"), System.Drawing.Image)
        Me.pbxFelp.Location = New System.Drawing.Point(823, 265)
        Me.pbxFelp.Name = "pbxFelp"
        Me.pbxFelp.Size = New System.Drawing.Size(122, 58)
        Me.pbxFelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxFelp.TabIndex = 325
        Me.pbxFelp.TabStop = False
        Me.pbxFelp.Visible = False
        '
        'txtLra
        '
        Me.txtLra.BackColor = System.Drawing.Color.White
        Me.txtLra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLra.Location = New System.Drawing.Point(875, 84)
        Me.txtLra.Name = "txtLra"
        Me.txtLra.ReadOnly = True
        Me.txtLra.Size = New System.Drawing.Size(45, 21)
        Me.txtLra.TabIndex = 322
        Me.txtLra.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLra.Visible = False
        '
        'pbxLra
        '
        Me.pbxLra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLra.Image = CType(resources.GetObject("pbxLra.Image"), System.Drawing.Image)
        Me.pbxLra.Location = New System.Drawing.Point(767, 67)
        Me.pbxLra.Name = "pbxLra"
        Me.pbxLra.Size = New System.Drawing.Size(106, 56)
        Me.pbxLra.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLra.TabIndex = 321
        Me.pbxLra.TabStop = False
        Me.pbxLra.Visible = False
        '
        'lblcmF87xInt
        '
        Me.lblcmF87xInt.BackColor = System.Drawing.Color.White
        Me.lblcmF87xInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmF87xInt.Location = New System.Drawing.Point(484, 625)
        Me.lblcmF87xInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmF87xInt.Name = "lblcmF87xInt"
        Me.lblcmF87xInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmF87xInt.TabIndex = 348
        Me.lblcmF87xInt.Text = "MPa"
        Me.lblcmF87xInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmF87xInt.Visible = False
        '
        'lblcmF87x
        '
        Me.lblcmF87x.BackColor = System.Drawing.Color.White
        Me.lblcmF87x.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmF87x.Location = New System.Drawing.Point(484, 602)
        Me.lblcmF87x.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmF87x.Name = "lblcmF87x"
        Me.lblcmF87x.Size = New System.Drawing.Size(50, 21)
        Me.lblcmF87x.TabIndex = 347
        Me.lblcmF87x.Text = "kg/cm2"
        Me.lblcmF87x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmF87x.Visible = False
        '
        'txtF87xInt
        '
        Me.txtF87xInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtF87xInt.Location = New System.Drawing.Point(431, 625)
        Me.txtF87xInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtF87xInt.Name = "txtF87xInt"
        Me.txtF87xInt.Size = New System.Drawing.Size(52, 21)
        Me.txtF87xInt.TabIndex = 346
        Me.txtF87xInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtF87xInt.Visible = False
        '
        'txtF87x
        '
        Me.txtF87x.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtF87x.Location = New System.Drawing.Point(431, 602)
        Me.txtF87x.Margin = New System.Windows.Forms.Padding(2)
        Me.txtF87x.Name = "txtF87x"
        Me.txtF87x.Size = New System.Drawing.Size(52, 21)
        Me.txtF87x.TabIndex = 345
        Me.txtF87x.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtF87x.Visible = False
        '
        'txtFcrxInt
        '
        Me.txtFcrxInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFcrxInt.Location = New System.Drawing.Point(177, 625)
        Me.txtFcrxInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFcrxInt.Name = "txtFcrxInt"
        Me.txtFcrxInt.Size = New System.Drawing.Size(52, 21)
        Me.txtFcrxInt.TabIndex = 344
        Me.txtFcrxInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFcrxInt.Visible = False
        '
        'lblcmFcrxInt
        '
        Me.lblcmFcrxInt.BackColor = System.Drawing.Color.White
        Me.lblcmFcrxInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFcrxInt.Location = New System.Drawing.Point(231, 625)
        Me.lblcmFcrxInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFcrxInt.Name = "lblcmFcrxInt"
        Me.lblcmFcrxInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFcrxInt.TabIndex = 343
        Me.lblcmFcrxInt.Text = "MPa"
        Me.lblcmFcrxInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmFcrxInt.Visible = False
        '
        'lblcmFcrx
        '
        Me.lblcmFcrx.BackColor = System.Drawing.Color.White
        Me.lblcmFcrx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFcrx.Location = New System.Drawing.Point(231, 601)
        Me.lblcmFcrx.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFcrx.Name = "lblcmFcrx"
        Me.lblcmFcrx.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFcrx.TabIndex = 342
        Me.lblcmFcrx.Text = "kg/cm2"
        Me.lblcmFcrx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmFcrx.Visible = False
        '
        'txtFcrx
        '
        Me.txtFcrx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFcrx.Location = New System.Drawing.Point(177, 601)
        Me.txtFcrx.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFcrx.Name = "txtFcrx"
        Me.txtFcrx.Size = New System.Drawing.Size(52, 21)
        Me.txtFcrx.TabIndex = 341
        Me.txtFcrx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFcrx.Visible = False
        '
        'pbxF87x
        '
        Me.pbxF87x.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxF87x.Image = CType(resources.GetObject("pbxF87x.Image"), System.Drawing.Image)
        Me.pbxF87x.Location = New System.Drawing.Point(333, 609)
        Me.pbxF87x.Name = "pbxF87x"
        Me.pbxF87x.Size = New System.Drawing.Size(95, 30)
        Me.pbxF87x.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxF87x.TabIndex = 340
        Me.pbxF87x.TabStop = False
        Me.pbxF87x.Visible = False
        '
        'pbxFcrx
        '
        Me.pbxFcrx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxFcrx.Image = CType(resources.GetObject("pbxFcrx.Image"), System.Drawing.Image)
        Me.pbxFcrx.Location = New System.Drawing.Point(50, 590)
        Me.pbxFcrx.Name = "pbxFcrx"
        Me.pbxFcrx.Size = New System.Drawing.Size(124, 64)
        Me.pbxFcrx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxFcrx.TabIndex = 339
        Me.pbxFcrx.TabStop = False
        Me.pbxFcrx.Visible = False
        '
        'lblPlana
        '
        Me.lblPlana.BackColor = System.Drawing.Color.DarkBlue
        Me.lblPlana.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPlana.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlana.ForeColor = System.Drawing.Color.White
        Me.lblPlana.Location = New System.Drawing.Point(96, 117)
        Me.lblPlana.Name = "lblPlana"
        Me.lblPlana.Size = New System.Drawing.Size(171, 46)
        Me.lblPlana.TabIndex = 354
        Me.lblPlana.Text = "Armadura Plana"
        Me.lblPlana.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPlana.Visible = False
        '
        'lblEspacio
        '
        Me.lblEspacio.BackColor = System.Drawing.Color.DarkBlue
        Me.lblEspacio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEspacio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEspacio.ForeColor = System.Drawing.Color.White
        Me.lblEspacio.Location = New System.Drawing.Point(96, 297)
        Me.lblEspacio.Name = "lblEspacio"
        Me.lblEspacio.Size = New System.Drawing.Size(171, 46)
        Me.lblEspacio.TabIndex = 355
        Me.lblEspacio.Text = "Armadura en el Espacio"
        Me.lblEspacio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEspacio.Visible = False
        '
        'pbxLr80Menor
        '
        Me.pbxLr80Menor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLr80Menor.Image = CType(resources.GetObject("pbxLr80Menor.Image"), System.Drawing.Image)
        Me.pbxLr80Menor.Location = New System.Drawing.Point(1070, 497)
        Me.pbxLr80Menor.Name = "pbxLr80Menor"
        Me.pbxLr80Menor.Size = New System.Drawing.Size(10, 10)
        Me.pbxLr80Menor.TabIndex = 356
        Me.pbxLr80Menor.TabStop = False
        Me.pbxLr80Menor.Visible = False
        '
        'pbxLr80Mayor
        '
        Me.pbxLr80Mayor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLr80Mayor.Image = CType(resources.GetObject("pbxLr80Mayor.Image"), System.Drawing.Image)
        Me.pbxLr80Mayor.Location = New System.Drawing.Point(1070, 531)
        Me.pbxLr80Mayor.Name = "pbxLr80Mayor"
        Me.pbxLr80Mayor.Size = New System.Drawing.Size(10, 10)
        Me.pbxLr80Mayor.TabIndex = 357
        Me.pbxLr80Mayor.TabStop = False
        Me.pbxLr80Mayor.Visible = False
        '
        'pbxLr75Menor
        '
        Me.pbxLr75Menor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLr75Menor.Image = CType(resources.GetObject("pbxLr75Menor.Image"), System.Drawing.Image)
        Me.pbxLr75Menor.Location = New System.Drawing.Point(1070, 592)
        Me.pbxLr75Menor.Name = "pbxLr75Menor"
        Me.pbxLr75Menor.Size = New System.Drawing.Size(10, 10)
        Me.pbxLr75Menor.TabIndex = 358
        Me.pbxLr75Menor.TabStop = False
        Me.pbxLr75Menor.Visible = False
        '
        'pbxLr75Mayor
        '
        Me.pbxLr75Mayor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLr75Mayor.Image = CType(resources.GetObject("pbxLr75Mayor.Image"), System.Drawing.Image)
        Me.pbxLr75Mayor.Location = New System.Drawing.Point(1070, 559)
        Me.pbxLr75Mayor.Name = "pbxLr75Mayor"
        Me.pbxLr75Mayor.Size = New System.Drawing.Size(10, 10)
        Me.pbxLr75Mayor.TabIndex = 359
        Me.pbxLr75Mayor.TabStop = False
        Me.pbxLr75Mayor.Visible = False
        '
        'pbxLimiteMenor
        '
        Me.pbxLimiteMenor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLimiteMenor.Image = CType(resources.GetObject("pbxLimiteMenor.Image"), System.Drawing.Image)
        Me.pbxLimiteMenor.Location = New System.Drawing.Point(1070, 515)
        Me.pbxLimiteMenor.Name = "pbxLimiteMenor"
        Me.pbxLimiteMenor.Size = New System.Drawing.Size(10, 10)
        Me.pbxLimiteMenor.TabIndex = 360
        Me.pbxLimiteMenor.TabStop = False
        Me.pbxLimiteMenor.Visible = False
        '
        'pbxLimiteMayor
        '
        Me.pbxLimiteMayor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLimiteMayor.Image = CType(resources.GetObject("pbxLimiteMayor.Image"), System.Drawing.Image)
        Me.pbxLimiteMayor.Location = New System.Drawing.Point(1072, 543)
        Me.pbxLimiteMayor.Name = "pbxLimiteMayor"
        Me.pbxLimiteMayor.Size = New System.Drawing.Size(10, 10)
        Me.pbxLimiteMayor.TabIndex = 361
        Me.pbxLimiteMayor.TabStop = False
        Me.pbxLimiteMayor.Visible = False
        '
        'lblPandeoLocal
        '
        Me.lblPandeoLocal.BackColor = System.Drawing.Color.Red
        Me.lblPandeoLocal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPandeoLocal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPandeoLocal.ForeColor = System.Drawing.Color.White
        Me.lblPandeoLocal.Location = New System.Drawing.Point(691, 9)
        Me.lblPandeoLocal.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPandeoLocal.Name = "lblPandeoLocal"
        Me.lblPandeoLocal.Size = New System.Drawing.Size(386, 46)
        Me.lblPandeoLocal.TabIndex = 365
        Me.lblPandeoLocal.Text = "Para ver si existe Pandeo Local se revisa la relación ancho espesor de las Alas y" & _
            " se comprueba si  es mayor que el límite"
        Me.lblPandeoLocal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPandeoLocal.Visible = False
        '
        'lblLetreroLimite
        '
        Me.lblLetreroLimite.BackColor = System.Drawing.Color.DarkBlue
        Me.lblLetreroLimite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroLimite.ForeColor = System.Drawing.Color.White
        Me.lblLetreroLimite.Location = New System.Drawing.Point(693, 81)
        Me.lblLetreroLimite.Name = "lblLetreroLimite"
        Me.lblLetreroLimite.Size = New System.Drawing.Size(70, 25)
        Me.lblLetreroLimite.TabIndex = 366
        Me.lblLetreroLimite.Text = "Límite Ala"
        Me.lblLetreroLimite.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroLimite.Visible = False
        '
        'pbxPc
        '
        Me.pbxPc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxPc.Image = CType(resources.GetObject("pbxPc.Image"), System.Drawing.Image)
        Me.pbxPc.Location = New System.Drawing.Point(772, 607)
        Me.pbxPc.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxPc.Name = "pbxPc"
        Me.pbxPc.Size = New System.Drawing.Size(73, 29)
        Me.pbxPc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxPc.TabIndex = 458
        Me.pbxPc.TabStop = False
        Me.pbxPc.Visible = False
        '
        'lblcmPcInt
        '
        Me.lblcmPcInt.BackColor = System.Drawing.Color.White
        Me.lblcmPcInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmPcInt.Location = New System.Drawing.Point(920, 624)
        Me.lblcmPcInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmPcInt.Name = "lblcmPcInt"
        Me.lblcmPcInt.Size = New System.Drawing.Size(30, 21)
        Me.lblcmPcInt.TabIndex = 457
        Me.lblcmPcInt.Text = "kN"
        Me.lblcmPcInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmPcInt.Visible = False
        '
        'txtPcInt
        '
        Me.txtPcInt.BackColor = System.Drawing.Color.White
        Me.txtPcInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPcInt.Location = New System.Drawing.Point(848, 624)
        Me.txtPcInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtPcInt.Name = "txtPcInt"
        Me.txtPcInt.ReadOnly = True
        Me.txtPcInt.Size = New System.Drawing.Size(71, 21)
        Me.txtPcInt.TabIndex = 456
        Me.txtPcInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPcInt.Visible = False
        '
        'lblcmPc
        '
        Me.lblcmPc.BackColor = System.Drawing.Color.White
        Me.lblcmPc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmPc.Location = New System.Drawing.Point(920, 602)
        Me.lblcmPc.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmPc.Name = "lblcmPc"
        Me.lblcmPc.Size = New System.Drawing.Size(30, 21)
        Me.lblcmPc.TabIndex = 455
        Me.lblcmPc.Text = "Ton"
        Me.lblcmPc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmPc.Visible = False
        '
        'txtPc
        '
        Me.txtPc.BackColor = System.Drawing.Color.White
        Me.txtPc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPc.Location = New System.Drawing.Point(848, 602)
        Me.txtPc.Margin = New System.Windows.Forms.Padding(2)
        Me.txtPc.Name = "txtPc"
        Me.txtPc.ReadOnly = True
        Me.txtPc.Size = New System.Drawing.Size(71, 21)
        Me.txtPc.TabIndex = 454
        Me.txtPc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPc.Visible = False
        '
        'pbxPn
        '
        Me.pbxPn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxPn.Image = CType(resources.GetObject("pbxPn.Image"), System.Drawing.Image)
        Me.pbxPn.Location = New System.Drawing.Point(818, 536)
        Me.pbxPn.Name = "pbxPn"
        Me.pbxPn.Size = New System.Drawing.Size(74, 30)
        Me.pbxPn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxPn.TabIndex = 298
        Me.pbxPn.TabStop = False
        Me.pbxPn.Visible = False
        '
        'txtPn
        '
        Me.txtPn.BackColor = System.Drawing.Color.White
        Me.txtPn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPn.Location = New System.Drawing.Point(897, 527)
        Me.txtPn.Margin = New System.Windows.Forms.Padding(2)
        Me.txtPn.Name = "txtPn"
        Me.txtPn.ReadOnly = True
        Me.txtPn.Size = New System.Drawing.Size(60, 21)
        Me.txtPn.TabIndex = 313
        Me.txtPn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPn.Visible = False
        '
        'lblcmPn
        '
        Me.lblcmPn.BackColor = System.Drawing.Color.White
        Me.lblcmPn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmPn.Location = New System.Drawing.Point(959, 527)
        Me.lblcmPn.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmPn.Name = "lblcmPn"
        Me.lblcmPn.Size = New System.Drawing.Size(35, 21)
        Me.lblcmPn.TabIndex = 314
        Me.lblcmPn.Text = "Ton"
        Me.lblcmPn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmPn.Visible = False
        '
        'txtPnInt
        '
        Me.txtPnInt.BackColor = System.Drawing.Color.White
        Me.txtPnInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPnInt.Location = New System.Drawing.Point(897, 550)
        Me.txtPnInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtPnInt.Name = "txtPnInt"
        Me.txtPnInt.ReadOnly = True
        Me.txtPnInt.Size = New System.Drawing.Size(60, 21)
        Me.txtPnInt.TabIndex = 315
        Me.txtPnInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPnInt.Visible = False
        '
        'lblcmPnInt
        '
        Me.lblcmPnInt.BackColor = System.Drawing.Color.White
        Me.lblcmPnInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmPnInt.Location = New System.Drawing.Point(959, 550)
        Me.lblcmPnInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmPnInt.Name = "lblcmPnInt"
        Me.lblcmPnInt.Size = New System.Drawing.Size(35, 21)
        Me.lblcmPnInt.TabIndex = 316
        Me.lblcmPnInt.Text = "kN"
        Me.lblcmPnInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmPnInt.Visible = False
        '
        'lblRnCompresion
        '
        Me.lblRnCompresion.BackColor = System.Drawing.Color.DarkBlue
        Me.lblRnCompresion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRnCompresion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRnCompresion.ForeColor = System.Drawing.Color.White
        Me.lblRnCompresion.Location = New System.Drawing.Point(606, 532)
        Me.lblRnCompresion.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblRnCompresion.Name = "lblRnCompresion"
        Me.lblRnCompresion.Size = New System.Drawing.Size(205, 34)
        Me.lblRnCompresion.TabIndex = 459
        Me.lblRnCompresion.Text = "Resistencia nominal al Pandeo por Flexión y Pandeo Local"
        Me.lblRnCompresion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRnCompresion.Visible = False
        '
        'lblResistenciaMaxima
        '
        Me.lblResistenciaMaxima.BackColor = System.Drawing.Color.Red
        Me.lblResistenciaMaxima.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResistenciaMaxima.ForeColor = System.Drawing.Color.White
        Me.lblResistenciaMaxima.Location = New System.Drawing.Point(633, 600)
        Me.lblResistenciaMaxima.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblResistenciaMaxima.Name = "lblResistenciaMaxima"
        Me.lblResistenciaMaxima.Size = New System.Drawing.Size(135, 43)
        Me.lblResistenciaMaxima.TabIndex = 460
        Me.lblResistenciaMaxima.Text = "Resistencia máxima a Compresión"
        Me.lblResistenciaMaxima.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblResistenciaMaxima.Visible = False
        '
        'lblEsfuerzoPandeo
        '
        Me.lblEsfuerzoPandeo.BackColor = System.Drawing.Color.DarkBlue
        Me.lblEsfuerzoPandeo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEsfuerzoPandeo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEsfuerzoPandeo.ForeColor = System.Drawing.Color.White
        Me.lblEsfuerzoPandeo.Location = New System.Drawing.Point(12, 446)
        Me.lblEsfuerzoPandeo.Name = "lblEsfuerzoPandeo"
        Me.lblEsfuerzoPandeo.Size = New System.Drawing.Size(140, 46)
        Me.lblEsfuerzoPandeo.TabIndex = 461
        Me.lblEsfuerzoPandeo.Text = "Esfuerzo de Pandeo por Flexión"
        Me.lblEsfuerzoPandeo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEsfuerzoPandeo.Visible = False
        '
        'grbPropiedades
        '
        Me.grbPropiedades.BackColor = System.Drawing.Color.Black
        Me.grbPropiedades.Controls.Add(Me.lblLx2)
        Me.grbPropiedades.Controls.Add(Me.lblLx1)
        Me.grbPropiedades.Controls.Add(Me.lblLx)
        Me.grbPropiedades.Controls.Add(Me.lblrx2)
        Me.grbPropiedades.Controls.Add(Me.lblrx)
        Me.grbPropiedades.Controls.Add(Me.lblNombre)
        Me.grbPropiedades.Controls.Add(Me.lblrx1)
        Me.grbPropiedades.Controls.Add(Me.lblArea2)
        Me.grbPropiedades.Controls.Add(Me.lbltp2)
        Me.grbPropiedades.Controls.Add(Me.lblArea)
        Me.grbPropiedades.Controls.Add(Me.lblArea1)
        Me.grbPropiedades.Controls.Add(Me.lblb1)
        Me.grbPropiedades.Controls.Add(Me.lblb)
        Me.grbPropiedades.Controls.Add(Me.lblb2)
        Me.grbPropiedades.Controls.Add(Me.lbltp1)
        Me.grbPropiedades.Controls.Add(Me.lbltp)
        Me.grbPropiedades.ForeColor = System.Drawing.Color.White
        Me.grbPropiedades.Location = New System.Drawing.Point(510, 12)
        Me.grbPropiedades.Name = "grbPropiedades"
        Me.grbPropiedades.Size = New System.Drawing.Size(160, 163)
        Me.grbPropiedades.TabIndex = 463
        Me.grbPropiedades.TabStop = False
        Me.grbPropiedades.Text = "Propiedades Angulo"
        '
        'lblLx2
        '
        Me.lblLx2.BackColor = System.Drawing.Color.White
        Me.lblLx2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLx2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLx2.ForeColor = System.Drawing.Color.Black
        Me.lblLx2.Location = New System.Drawing.Point(113, 133)
        Me.lblLx2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLx2.Name = "lblLx2"
        Me.lblLx2.Size = New System.Drawing.Size(41, 24)
        Me.lblLx2.TabIndex = 470
        Me.lblLx2.Text = "cm"
        Me.lblLx2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLx1
        '
        Me.lblLx1.BackColor = System.Drawing.Color.White
        Me.lblLx1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLx1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLx1.ForeColor = System.Drawing.Color.Black
        Me.lblLx1.Location = New System.Drawing.Point(6, 133)
        Me.lblLx1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLx1.Name = "lblLx1"
        Me.lblLx1.Size = New System.Drawing.Size(49, 24)
        Me.lblLx1.TabIndex = 468
        Me.lblLx1.Text = "L ="
        Me.lblLx1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLx
        '
        Me.lblLx.BackColor = System.Drawing.Color.White
        Me.lblLx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLx.ForeColor = System.Drawing.Color.Black
        Me.lblLx.Location = New System.Drawing.Point(54, 133)
        Me.lblLx.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLx.Name = "lblLx"
        Me.lblLx.Size = New System.Drawing.Size(60, 24)
        Me.lblLx.TabIndex = 469
        Me.lblLx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblrx2
        '
        Me.lblrx2.BackColor = System.Drawing.Color.White
        Me.lblrx2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblrx2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrx2.ForeColor = System.Drawing.Color.Black
        Me.lblrx2.Location = New System.Drawing.Point(113, 64)
        Me.lblrx2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblrx2.Name = "lblrx2"
        Me.lblrx2.Size = New System.Drawing.Size(41, 24)
        Me.lblrx2.TabIndex = 466
        Me.lblrx2.Text = "cm"
        Me.lblrx2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblrx
        '
        Me.lblrx.BackColor = System.Drawing.Color.White
        Me.lblrx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblrx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrx.ForeColor = System.Drawing.Color.Black
        Me.lblrx.Location = New System.Drawing.Point(54, 64)
        Me.lblrx.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblrx.Name = "lblrx"
        Me.lblrx.Size = New System.Drawing.Size(60, 24)
        Me.lblrx.TabIndex = 465
        Me.lblrx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNombre
        '
        Me.lblNombre.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblNombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNombre.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNombre.ForeColor = System.Drawing.Color.Black
        Me.lblNombre.Location = New System.Drawing.Point(6, 18)
        Me.lblNombre.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Size = New System.Drawing.Size(148, 24)
        Me.lblNombre.TabIndex = 467
        Me.lblNombre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblrx1
        '
        Me.lblrx1.BackColor = System.Drawing.Color.White
        Me.lblrx1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblrx1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrx1.ForeColor = System.Drawing.Color.Black
        Me.lblrx1.Location = New System.Drawing.Point(6, 64)
        Me.lblrx1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblrx1.Name = "lblrx1"
        Me.lblrx1.Size = New System.Drawing.Size(49, 24)
        Me.lblrx1.TabIndex = 464
        Me.lblrx1.Text = "rx ="
        Me.lblrx1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblArea2
        '
        Me.lblArea2.BackColor = System.Drawing.Color.White
        Me.lblArea2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblArea2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArea2.ForeColor = System.Drawing.Color.Black
        Me.lblArea2.Location = New System.Drawing.Point(113, 41)
        Me.lblArea2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblArea2.Name = "lblArea2"
        Me.lblArea2.Size = New System.Drawing.Size(41, 24)
        Me.lblArea2.TabIndex = 466
        Me.lblArea2.Text = "cm2"
        Me.lblArea2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbltp2
        '
        Me.lbltp2.BackColor = System.Drawing.Color.White
        Me.lbltp2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltp2.ForeColor = System.Drawing.Color.Black
        Me.lbltp2.Location = New System.Drawing.Point(113, 110)
        Me.lbltp2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltp2.Name = "lbltp2"
        Me.lbltp2.Size = New System.Drawing.Size(41, 24)
        Me.lbltp2.TabIndex = 58
        Me.lbltp2.Text = "cm"
        Me.lbltp2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblArea
        '
        Me.lblArea.BackColor = System.Drawing.Color.White
        Me.lblArea.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblArea.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArea.ForeColor = System.Drawing.Color.Black
        Me.lblArea.Location = New System.Drawing.Point(54, 41)
        Me.lblArea.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblArea.Name = "lblArea"
        Me.lblArea.Size = New System.Drawing.Size(60, 24)
        Me.lblArea.TabIndex = 465
        Me.lblArea.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblArea1
        '
        Me.lblArea1.BackColor = System.Drawing.Color.White
        Me.lblArea1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblArea1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArea1.ForeColor = System.Drawing.Color.Black
        Me.lblArea1.Location = New System.Drawing.Point(6, 41)
        Me.lblArea1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblArea1.Name = "lblArea1"
        Me.lblArea1.Size = New System.Drawing.Size(49, 24)
        Me.lblArea1.TabIndex = 464
        Me.lblArea1.Text = "Area ="
        Me.lblArea1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblb1
        '
        Me.lblb1.BackColor = System.Drawing.Color.White
        Me.lblb1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblb1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblb1.ForeColor = System.Drawing.Color.Black
        Me.lblb1.Location = New System.Drawing.Point(6, 87)
        Me.lblb1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblb1.Name = "lblb1"
        Me.lblb1.Size = New System.Drawing.Size(49, 24)
        Me.lblb1.TabIndex = 53
        Me.lblb1.Text = "b ="
        Me.lblb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblb
        '
        Me.lblb.BackColor = System.Drawing.Color.White
        Me.lblb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblb.ForeColor = System.Drawing.Color.Black
        Me.lblb.Location = New System.Drawing.Point(54, 87)
        Me.lblb.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblb.Name = "lblb"
        Me.lblb.Size = New System.Drawing.Size(60, 24)
        Me.lblb.TabIndex = 54
        Me.lblb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblb2
        '
        Me.lblb2.BackColor = System.Drawing.Color.White
        Me.lblb2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblb2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblb2.ForeColor = System.Drawing.Color.Black
        Me.lblb2.Location = New System.Drawing.Point(113, 87)
        Me.lblb2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblb2.Name = "lblb2"
        Me.lblb2.Size = New System.Drawing.Size(41, 24)
        Me.lblb2.TabIndex = 55
        Me.lblb2.Text = "cm"
        Me.lblb2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbltp1
        '
        Me.lbltp1.BackColor = System.Drawing.Color.White
        Me.lbltp1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltp1.ForeColor = System.Drawing.Color.Black
        Me.lbltp1.Location = New System.Drawing.Point(6, 110)
        Me.lbltp1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltp1.Name = "lbltp1"
        Me.lbltp1.Size = New System.Drawing.Size(49, 24)
        Me.lbltp1.TabIndex = 56
        Me.lbltp1.Text = "t ="
        Me.lbltp1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbltp
        '
        Me.lbltp.BackColor = System.Drawing.Color.White
        Me.lbltp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltp.ForeColor = System.Drawing.Color.Black
        Me.lbltp.Location = New System.Drawing.Point(54, 110)
        Me.lbltp.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltp.Name = "lbltp"
        Me.lbltp.Size = New System.Drawing.Size(60, 24)
        Me.lbltp.TabIndex = 57
        Me.lbltp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblConstantesCpatines
        '
        Me.lblConstantesCpatines.BackColor = System.Drawing.Color.DarkBlue
        Me.lblConstantesCpatines.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConstantesCpatines.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstantesCpatines.ForeColor = System.Drawing.Color.White
        Me.lblConstantesCpatines.Location = New System.Drawing.Point(596, 273)
        Me.lblConstantesCpatines.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblConstantesCpatines.Name = "lblConstantesCpatines"
        Me.lblConstantesCpatines.Size = New System.Drawing.Size(128, 44)
        Me.lblConstantesCpatines.TabIndex = 476
        Me.lblConstantesCpatines.Text = "Constantes c para patínes alas de LI"
        Me.lblConstantesCpatines.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblConstantesCpatines.Visible = False
        '
        'lblc2Patin
        '
        Me.lblc2Patin.BackColor = System.Drawing.Color.White
        Me.lblc2Patin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblc2Patin.Location = New System.Drawing.Point(729, 295)
        Me.lblc2Patin.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblc2Patin.Name = "lblc2Patin"
        Me.lblc2Patin.Size = New System.Drawing.Size(64, 21)
        Me.lblc2Patin.TabIndex = 475
        Me.lblc2Patin.Text = "c2 = 1.49"
        Me.lblc2Patin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblc2Patin.Visible = False
        '
        'lblc1patin
        '
        Me.lblc1patin.BackColor = System.Drawing.Color.White
        Me.lblc1patin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblc1patin.Location = New System.Drawing.Point(729, 273)
        Me.lblc1patin.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblc1patin.Name = "lblc1patin"
        Me.lblc1patin.Size = New System.Drawing.Size(64, 21)
        Me.lblc1patin.TabIndex = 474
        Me.lblc1patin.Text = "c1 = 0.22"
        Me.lblc1patin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblc1patin.Visible = False
        '
        'txthta
        '
        Me.txthta.BackColor = System.Drawing.Color.White
        Me.txthta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txthta.Location = New System.Drawing.Point(1004, 84)
        Me.txthta.Margin = New System.Windows.Forms.Padding(2)
        Me.txthta.Name = "txthta"
        Me.txthta.ReadOnly = True
        Me.txthta.Size = New System.Drawing.Size(46, 21)
        Me.txthta.TabIndex = 478
        Me.txthta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txthta.Visible = False
        '
        'pbxhta
        '
        Me.pbxhta.BackColor = System.Drawing.Color.White
        Me.pbxhta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxhta.Image = CType(resources.GetObject("pbxhta.Image"), System.Drawing.Image)
        Me.pbxhta.Location = New System.Drawing.Point(949, 71)
        Me.pbxhta.Name = "pbxhta"
        Me.pbxhta.Size = New System.Drawing.Size(53, 46)
        Me.pbxhta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxhta.TabIndex = 477
        Me.pbxhta.TabStop = False
        Me.pbxhta.Visible = False
        '
        'lblCalculobe
        '
        Me.lblCalculobe.BackColor = System.Drawing.Color.DarkBlue
        Me.lblCalculobe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalculobe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalculobe.ForeColor = System.Drawing.Color.White
        Me.lblCalculobe.Location = New System.Drawing.Point(571, 348)
        Me.lblCalculobe.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCalculobe.Name = "lblCalculobe"
        Me.lblCalculobe.Size = New System.Drawing.Size(140, 57)
        Me.lblCalculobe.TabIndex = 504
        Me.lblCalculobe.Text = "Cálculo del ancho efectivo de las alas"
        Me.lblCalculobe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCalculobe.Visible = False
        '
        'lblcmb
        '
        Me.lblcmb.BackColor = System.Drawing.Color.White
        Me.lblcmb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmb.Location = New System.Drawing.Point(1046, 364)
        Me.lblcmb.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmb.Name = "lblcmb"
        Me.lblcmb.Size = New System.Drawing.Size(28, 21)
        Me.lblcmb.TabIndex = 503
        Me.lblcmb.Text = "cm"
        Me.lblcmb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmb.Visible = False
        '
        'txtb
        '
        Me.txtb.BackColor = System.Drawing.Color.White
        Me.txtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtb.Location = New System.Drawing.Point(1005, 364)
        Me.txtb.Margin = New System.Windows.Forms.Padding(2)
        Me.txtb.Name = "txtb"
        Me.txtb.ReadOnly = True
        Me.txtb.Size = New System.Drawing.Size(40, 21)
        Me.txtb.TabIndex = 502
        Me.txtb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtb.Visible = False
        '
        'lblbangulo
        '
        Me.lblbangulo.BackColor = System.Drawing.Color.White
        Me.lblbangulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblbangulo.Location = New System.Drawing.Point(964, 364)
        Me.lblbangulo.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblbangulo.Name = "lblbangulo"
        Me.lblbangulo.Size = New System.Drawing.Size(40, 21)
        Me.lblbangulo.TabIndex = 501
        Me.lblbangulo.Text = "b ="
        Me.lblbangulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblbangulo.Visible = False
        '
        'lblcmbe
        '
        Me.lblcmbe.BackColor = System.Drawing.Color.White
        Me.lblcmbe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmbe.Location = New System.Drawing.Point(929, 365)
        Me.lblcmbe.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmbe.Name = "lblcmbe"
        Me.lblcmbe.Size = New System.Drawing.Size(30, 21)
        Me.lblcmbe.TabIndex = 500
        Me.lblcmbe.Text = "cm"
        Me.lblcmbe.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblcmbe.Visible = False
        '
        'pbxbe
        '
        Me.pbxbe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxbe.Image = CType(resources.GetObject("pbxbe.Image"), System.Drawing.Image)
        Me.pbxbe.Location = New System.Drawing.Point(717, 347)
        Me.pbxbe.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxbe.Name = "pbxbe"
        Me.pbxbe.Size = New System.Drawing.Size(168, 58)
        Me.pbxbe.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxbe.TabIndex = 499
        Me.pbxbe.TabStop = False
        Me.pbxbe.Visible = False
        '
        'txtbe
        '
        Me.txtbe.BackColor = System.Drawing.Color.White
        Me.txtbe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbe.Location = New System.Drawing.Point(887, 365)
        Me.txtbe.Margin = New System.Windows.Forms.Padding(2)
        Me.txtbe.Name = "txtbe"
        Me.txtbe.ReadOnly = True
        Me.txtbe.Size = New System.Drawing.Size(40, 21)
        Me.txtbe.TabIndex = 498
        Me.txtbe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtbe.Visible = False
        '
        'lblcmFelaInt
        '
        Me.lblcmFelaInt.BackColor = System.Drawing.Color.White
        Me.lblcmFelaInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFelaInt.Location = New System.Drawing.Point(1011, 297)
        Me.lblcmFelaInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFelaInt.Name = "lblcmFelaInt"
        Me.lblcmFelaInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFelaInt.TabIndex = 508
        Me.lblcmFelaInt.Text = "MPa"
        Me.lblcmFelaInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmFelaInt.Visible = False
        '
        'lblcmFela
        '
        Me.lblcmFela.BackColor = System.Drawing.Color.White
        Me.lblcmFela.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFela.Location = New System.Drawing.Point(1010, 272)
        Me.lblcmFela.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFela.Name = "lblcmFela"
        Me.lblcmFela.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFela.TabIndex = 507
        Me.lblcmFela.Text = "kg/cm2"
        Me.lblcmFela.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmFela.Visible = False
        '
        'txtFelaInt
        '
        Me.txtFelaInt.BackColor = System.Drawing.Color.White
        Me.txtFelaInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFelaInt.Location = New System.Drawing.Point(948, 297)
        Me.txtFelaInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFelaInt.Name = "txtFelaInt"
        Me.txtFelaInt.ReadOnly = True
        Me.txtFelaInt.Size = New System.Drawing.Size(60, 21)
        Me.txtFelaInt.TabIndex = 506
        Me.txtFelaInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFelaInt.Visible = False
        '
        'txtFela
        '
        Me.txtFela.BackColor = System.Drawing.Color.White
        Me.txtFela.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFela.Location = New System.Drawing.Point(948, 273)
        Me.txtFela.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFela.Name = "txtFela"
        Me.txtFela.ReadOnly = True
        Me.txtFela.Size = New System.Drawing.Size(60, 21)
        Me.txtFela.TabIndex = 505
        Me.txtFela.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFela.Visible = False
        '
        'lblcmAg
        '
        Me.lblcmAg.BackColor = System.Drawing.Color.White
        Me.lblcmAg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmAg.Location = New System.Drawing.Point(1036, 478)
        Me.lblcmAg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmAg.Name = "lblcmAg"
        Me.lblcmAg.Size = New System.Drawing.Size(28, 21)
        Me.lblcmAg.TabIndex = 515
        Me.lblcmAg.Text = "cm"
        Me.lblcmAg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmAg.Visible = False
        '
        'txtAg
        '
        Me.txtAg.BackColor = System.Drawing.Color.White
        Me.txtAg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAg.Location = New System.Drawing.Point(995, 478)
        Me.txtAg.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAg.Name = "txtAg"
        Me.txtAg.ReadOnly = True
        Me.txtAg.Size = New System.Drawing.Size(40, 21)
        Me.txtAg.TabIndex = 514
        Me.txtAg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAg.Visible = False
        '
        'lblAg
        '
        Me.lblAg.BackColor = System.Drawing.Color.White
        Me.lblAg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAg.Location = New System.Drawing.Point(953, 478)
        Me.lblAg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblAg.Name = "lblAg"
        Me.lblAg.Size = New System.Drawing.Size(40, 21)
        Me.lblAg.TabIndex = 513
        Me.lblAg.Text = "Ag ="
        Me.lblAg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAg.Visible = False
        '
        'lblCalculoAeAlma
        '
        Me.lblCalculoAeAlma.BackColor = System.Drawing.Color.DarkBlue
        Me.lblCalculoAeAlma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalculoAeAlma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalculoAeAlma.ForeColor = System.Drawing.Color.White
        Me.lblCalculoAeAlma.Location = New System.Drawing.Point(575, 474)
        Me.lblCalculoAeAlma.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCalculoAeAlma.Name = "lblCalculoAeAlma"
        Me.lblCalculoAeAlma.Size = New System.Drawing.Size(139, 30)
        Me.lblCalculoAeAlma.TabIndex = 512
        Me.lblCalculoAeAlma.Text = "Cálculo Área efectiva"
        Me.lblCalculoAeAlma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCalculoAeAlma.Visible = False
        '
        'lblcmAe
        '
        Me.lblcmAe.BackColor = System.Drawing.Color.White
        Me.lblcmAe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmAe.Location = New System.Drawing.Point(910, 479)
        Me.lblcmAe.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmAe.Name = "lblcmAe"
        Me.lblcmAe.Size = New System.Drawing.Size(33, 21)
        Me.lblcmAe.TabIndex = 511
        Me.lblcmAe.Text = "cm2"
        Me.lblcmAe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmAe.Visible = False
        '
        'txtAe
        '
        Me.txtAe.BackColor = System.Drawing.Color.White
        Me.txtAe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAe.Location = New System.Drawing.Point(859, 479)
        Me.txtAe.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAe.Name = "txtAe"
        Me.txtAe.ReadOnly = True
        Me.txtAe.Size = New System.Drawing.Size(50, 21)
        Me.txtAe.TabIndex = 510
        Me.txtAe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAe.Visible = False
        '
        'pbxAe
        '
        Me.pbxAe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxAe.Image = CType(resources.GetObject("pbxAe.Image"), System.Drawing.Image)
        Me.pbxAe.Location = New System.Drawing.Point(719, 474)
        Me.pbxAe.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxAe.Name = "pbxAe"
        Me.pbxAe.Size = New System.Drawing.Size(138, 30)
        Me.pbxAe.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxAe.TabIndex = 509
        Me.pbxAe.TabStop = False
        Me.pbxAe.Visible = False
        '
        'pbxPnAg
        '
        Me.pbxPnAg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxPnAg.Image = CType(resources.GetObject("pbxPnAg.Image"), System.Drawing.Image)
        Me.pbxPnAg.Location = New System.Drawing.Point(1072, 575)
        Me.pbxPnAg.Name = "pbxPnAg"
        Me.pbxPnAg.Size = New System.Drawing.Size(10, 10)
        Me.pbxPnAg.TabIndex = 516
        Me.pbxPnAg.TabStop = False
        Me.pbxPnAg.Visible = False
        '
        'pbxPnAe
        '
        Me.pbxPnAe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxPnAe.Image = CType(resources.GetObject("pbxPnAe.Image"), System.Drawing.Image)
        Me.pbxPnAe.Location = New System.Drawing.Point(1070, 481)
        Me.pbxPnAe.Name = "pbxPnAe"
        Me.pbxPnAe.Size = New System.Drawing.Size(10, 10)
        Me.pbxPnAe.TabIndex = 517
        Me.pbxPnAe.TabStop = False
        Me.pbxPnAe.Visible = False
        '
        'lblletrerobe
        '
        Me.lblletrerobe.BackColor = System.Drawing.Color.DarkBlue
        Me.lblletrerobe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblletrerobe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblletrerobe.ForeColor = System.Drawing.Color.White
        Me.lblletrerobe.Location = New System.Drawing.Point(652, 426)
        Me.lblletrerobe.Name = "lblletrerobe"
        Me.lblletrerobe.Size = New System.Drawing.Size(260, 31)
        Me.lblletrerobe.TabIndex = 518
        Me.lblletrerobe.Text = "be es mayor que b, no hay pandeo local"
        Me.lblletrerobe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblletrerobe.Visible = False
        '
        'pbxLamdaLamraMenor
        '
        Me.pbxLamdaLamraMenor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLamdaLamraMenor.Image = CType(resources.GetObject("pbxLamdaLamraMenor.Image"), System.Drawing.Image)
        Me.pbxLamdaLamraMenor.Location = New System.Drawing.Point(1070, 440)
        Me.pbxLamdaLamraMenor.Name = "pbxLamdaLamraMenor"
        Me.pbxLamdaLamraMenor.Size = New System.Drawing.Size(10, 10)
        Me.pbxLamdaLamraMenor.TabIndex = 519
        Me.pbxLamdaLamraMenor.TabStop = False
        Me.pbxLamdaLamraMenor.Visible = False
        '
        'pbxLamdaLamraMayor
        '
        Me.pbxLamdaLamraMayor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLamdaLamraMayor.Image = CType(resources.GetObject("pbxLamdaLamraMayor.Image"), System.Drawing.Image)
        Me.pbxLamdaLamraMayor.Location = New System.Drawing.Point(1070, 465)
        Me.pbxLamdaLamraMayor.Name = "pbxLamdaLamraMayor"
        Me.pbxLamdaLamraMayor.Size = New System.Drawing.Size(10, 10)
        Me.pbxLamdaLamraMayor.TabIndex = 520
        Me.pbxLamdaLamraMayor.TabStop = False
        Me.pbxLamdaLamraMayor.Visible = False
        '
        'frmCompresionLIAISC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1084, 662)
        Me.Controls.Add(Me.pbxLamdaLamraMayor)
        Me.Controls.Add(Me.pbxLamdaLamraMenor)
        Me.Controls.Add(Me.lblletrerobe)
        Me.Controls.Add(Me.pbxPnAe)
        Me.Controls.Add(Me.pbxPnAg)
        Me.Controls.Add(Me.lblcmAg)
        Me.Controls.Add(Me.txtAg)
        Me.Controls.Add(Me.lblAg)
        Me.Controls.Add(Me.lblCalculoAeAlma)
        Me.Controls.Add(Me.lblcmAe)
        Me.Controls.Add(Me.txtAe)
        Me.Controls.Add(Me.pbxAe)
        Me.Controls.Add(Me.lblcmFelaInt)
        Me.Controls.Add(Me.lblcmFela)
        Me.Controls.Add(Me.txtFelaInt)
        Me.Controls.Add(Me.txtFela)
        Me.Controls.Add(Me.lblCalculobe)
        Me.Controls.Add(Me.lblcmb)
        Me.Controls.Add(Me.txtb)
        Me.Controls.Add(Me.lblbangulo)
        Me.Controls.Add(Me.lblcmbe)
        Me.Controls.Add(Me.pbxbe)
        Me.Controls.Add(Me.txtbe)
        Me.Controls.Add(Me.txthta)
        Me.Controls.Add(Me.pbxhta)
        Me.Controls.Add(Me.lblConstantesCpatines)
        Me.Controls.Add(Me.lblc2Patin)
        Me.Controls.Add(Me.lblc1patin)
        Me.Controls.Add(Me.grbPropiedades)
        Me.Controls.Add(Me.lblEsfuerzoPandeo)
        Me.Controls.Add(Me.lblResistenciaMaxima)
        Me.Controls.Add(Me.lblRnCompresion)
        Me.Controls.Add(Me.pbxPc)
        Me.Controls.Add(Me.lblcmPcInt)
        Me.Controls.Add(Me.txtPcInt)
        Me.Controls.Add(Me.lblcmPc)
        Me.Controls.Add(Me.txtPc)
        Me.Controls.Add(Me.lblLetreroLimite)
        Me.Controls.Add(Me.lblPandeoLocal)
        Me.Controls.Add(Me.pbxLimiteMayor)
        Me.Controls.Add(Me.pbxLimiteMenor)
        Me.Controls.Add(Me.pbxLr75Mayor)
        Me.Controls.Add(Me.pbxLr75Menor)
        Me.Controls.Add(Me.pbxLr80Mayor)
        Me.Controls.Add(Me.pbxLr80Menor)
        Me.Controls.Add(Me.lblEspacio)
        Me.Controls.Add(Me.lblPlana)
        Me.Controls.Add(Me.lblcmF87xInt)
        Me.Controls.Add(Me.lblcmF87x)
        Me.Controls.Add(Me.txtF87xInt)
        Me.Controls.Add(Me.txtF87x)
        Me.Controls.Add(Me.txtFcrxInt)
        Me.Controls.Add(Me.lblcmFcrxInt)
        Me.Controls.Add(Me.lblcmFcrx)
        Me.Controls.Add(Me.txtFcrx)
        Me.Controls.Add(Me.pbxF87x)
        Me.Controls.Add(Me.pbxFcrx)
        Me.Controls.Add(Me.lblrelacionbt)
        Me.Controls.Add(Me.lblLetreroPatines)
        Me.Controls.Add(Me.txtLamdaaLamdara)
        Me.Controls.Add(Me.pbxLamdaaLamdara)
        Me.Controls.Add(Me.pbxFelp)
        Me.Controls.Add(Me.txtLra)
        Me.Controls.Add(Me.pbxLra)
        Me.Controls.Add(Me.txtLimite)
        Me.Controls.Add(Me.pbxLimite)
        Me.Controls.Add(Me.lblcmPnInt)
        Me.Controls.Add(Me.txtPnInt)
        Me.Controls.Add(Me.lblcmPn)
        Me.Controls.Add(Me.txtPn)
        Me.Controls.Add(Me.lblcmFexInt)
        Me.Controls.Add(Me.txtFexInt)
        Me.Controls.Add(Me.lblcmFex)
        Me.Controls.Add(Me.txtFex)
        Me.Controls.Add(Me.pbxKLr45)
        Me.Controls.Add(Me.pbxPn)
        Me.Controls.Add(Me.pbxFex)
        Me.Controls.Add(Me.pbxKLr60)
        Me.Controls.Add(Me.pbxLr75)
        Me.Controls.Add(Me.pbxLr80)
        Me.Controls.Add(Me.pbxKLr32)
        Me.Controls.Add(Me.pbxKLr72)
        Me.Controls.Add(Me.lblLetreroPlana)
        Me.Controls.Add(Me.lblLetreroCajon)
        Me.Controls.Add(Me.txtKLr45)
        Me.Controls.Add(Me.txtKLr60)
        Me.Controls.Add(Me.txtLr75)
        Me.Controls.Add(Me.txtKLr32)
        Me.Controls.Add(Me.txtKLr72)
        Me.Controls.Add(Me.txtLr80)
        Me.Controls.Add(Me.lblLimite)
        Me.Controls.Add(Me.lblLetreroInicial)
        Me.Controls.Add(Me.btnAdelante)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmCompresionLIAISC"
        Me.Text = "frmCompresionLIAISC"
        CType(Me.pbxKLr45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxFex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxKLr60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLr75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLr80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxKLr32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxKLr72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLimite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLamdaaLamdara, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxFelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxF87x, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxFcrx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLr80Menor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLr80Mayor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLr75Menor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLr75Mayor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLimiteMenor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLimiteMayor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxPc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxPn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbPropiedades.ResumeLayout(False)
        CType(Me.pbxhta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxbe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxAe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxPnAg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxPnAe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLamdaLamraMenor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLamdaLamraMayor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblcmFexInt As System.Windows.Forms.Label
    Friend WithEvents txtFexInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmFex As System.Windows.Forms.Label
    Friend WithEvents txtFex As System.Windows.Forms.TextBox
    Friend WithEvents pbxKLr45 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxFex As System.Windows.Forms.PictureBox
    Friend WithEvents pbxKLr60 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLr75 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLr80 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxKLr32 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxKLr72 As System.Windows.Forms.PictureBox
    Friend WithEvents lblLetreroPlana As System.Windows.Forms.Label
    Friend WithEvents lblLetreroCajon As System.Windows.Forms.Label
    Friend WithEvents txtKLr45 As System.Windows.Forms.TextBox
    Friend WithEvents txtKLr60 As System.Windows.Forms.TextBox
    Friend WithEvents txtLr75 As System.Windows.Forms.TextBox
    Friend WithEvents txtKLr32 As System.Windows.Forms.TextBox
    Friend WithEvents txtKLr72 As System.Windows.Forms.TextBox
    Friend WithEvents txtLr80 As System.Windows.Forms.TextBox
    Friend WithEvents lblLimite As System.Windows.Forms.Label
    Friend WithEvents lblLetreroInicial As System.Windows.Forms.Label
    Friend WithEvents btnAdelante As System.Windows.Forms.Button
    Friend WithEvents txtLimite As System.Windows.Forms.TextBox
    Friend WithEvents pbxLimite As System.Windows.Forms.PictureBox
    Friend WithEvents lblrelacionbt As System.Windows.Forms.Label
    Friend WithEvents lblLetreroPatines As System.Windows.Forms.Label
    Friend WithEvents txtLamdaaLamdara As System.Windows.Forms.TextBox
    Friend WithEvents pbxLamdaaLamdara As System.Windows.Forms.PictureBox
    Friend WithEvents pbxFelp As System.Windows.Forms.PictureBox
    Friend WithEvents txtLra As System.Windows.Forms.TextBox
    Friend WithEvents pbxLra As System.Windows.Forms.PictureBox
    Friend WithEvents lblcmF87xInt As System.Windows.Forms.Label
    Friend WithEvents lblcmF87x As System.Windows.Forms.Label
    Friend WithEvents txtF87xInt As System.Windows.Forms.TextBox
    Friend WithEvents txtF87x As System.Windows.Forms.TextBox
    Friend WithEvents txtFcrxInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmFcrxInt As System.Windows.Forms.Label
    Friend WithEvents lblcmFcrx As System.Windows.Forms.Label
    Friend WithEvents txtFcrx As System.Windows.Forms.TextBox
    Friend WithEvents pbxF87x As System.Windows.Forms.PictureBox
    Friend WithEvents pbxFcrx As System.Windows.Forms.PictureBox
    Friend WithEvents lblPlana As System.Windows.Forms.Label
    Friend WithEvents lblEspacio As System.Windows.Forms.Label
    Friend WithEvents pbxLr80Menor As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLr80Mayor As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLr75Menor As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLr75Mayor As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLimiteMenor As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLimiteMayor As System.Windows.Forms.PictureBox
    Friend WithEvents lblPandeoLocal As System.Windows.Forms.Label
    Friend WithEvents lblLetreroLimite As System.Windows.Forms.Label
    Friend WithEvents pbxPc As System.Windows.Forms.PictureBox
    Friend WithEvents lblcmPcInt As System.Windows.Forms.Label
    Friend WithEvents txtPcInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmPc As System.Windows.Forms.Label
    Friend WithEvents txtPc As System.Windows.Forms.TextBox
    Friend WithEvents pbxPn As System.Windows.Forms.PictureBox
    Friend WithEvents txtPn As System.Windows.Forms.TextBox
    Friend WithEvents lblcmPn As System.Windows.Forms.Label
    Friend WithEvents txtPnInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmPnInt As System.Windows.Forms.Label
    Friend WithEvents lblRnCompresion As System.Windows.Forms.Label
    Friend WithEvents lblResistenciaMaxima As System.Windows.Forms.Label
    Friend WithEvents lblEsfuerzoPandeo As System.Windows.Forms.Label
    Friend WithEvents grbPropiedades As System.Windows.Forms.GroupBox
    Friend WithEvents lbltp2 As System.Windows.Forms.Label
    Friend WithEvents lblb1 As System.Windows.Forms.Label
    Friend WithEvents lblb As System.Windows.Forms.Label
    Friend WithEvents lblb2 As System.Windows.Forms.Label
    Friend WithEvents lbltp1 As System.Windows.Forms.Label
    Friend WithEvents lbltp As System.Windows.Forms.Label
    Friend WithEvents lblArea2 As System.Windows.Forms.Label
    Friend WithEvents lblArea As System.Windows.Forms.Label
    Friend WithEvents lblArea1 As System.Windows.Forms.Label
    Friend WithEvents lblNombre As System.Windows.Forms.Label
    Friend WithEvents lblrx2 As System.Windows.Forms.Label
    Friend WithEvents lblrx As System.Windows.Forms.Label
    Friend WithEvents lblrx1 As System.Windows.Forms.Label
    Friend WithEvents lblLx2 As System.Windows.Forms.Label
    Friend WithEvents lblLx1 As System.Windows.Forms.Label
    Friend WithEvents lblLx As System.Windows.Forms.Label
    Friend WithEvents lblConstantesCpatines As System.Windows.Forms.Label
    Friend WithEvents lblc2Patin As System.Windows.Forms.Label
    Friend WithEvents lblc1patin As System.Windows.Forms.Label
    Friend WithEvents txthta As System.Windows.Forms.TextBox
    Friend WithEvents pbxhta As System.Windows.Forms.PictureBox
    Friend WithEvents lblCalculobe As System.Windows.Forms.Label
    Friend WithEvents lblcmb As System.Windows.Forms.Label
    Friend WithEvents txtb As System.Windows.Forms.TextBox
    Friend WithEvents lblbangulo As System.Windows.Forms.Label
    Friend WithEvents lblcmbe As System.Windows.Forms.Label
    Friend WithEvents pbxbe As System.Windows.Forms.PictureBox
    Friend WithEvents txtbe As System.Windows.Forms.TextBox
    Friend WithEvents lblcmFelaInt As System.Windows.Forms.Label
    Friend WithEvents lblcmFela As System.Windows.Forms.Label
    Friend WithEvents txtFelaInt As System.Windows.Forms.TextBox
    Friend WithEvents txtFela As System.Windows.Forms.TextBox
    Friend WithEvents lblcmAg As System.Windows.Forms.Label
    Friend WithEvents txtAg As System.Windows.Forms.TextBox
    Friend WithEvents lblAg As System.Windows.Forms.Label
    Friend WithEvents lblCalculoAeAlma As System.Windows.Forms.Label
    Friend WithEvents lblcmAe As System.Windows.Forms.Label
    Friend WithEvents txtAe As System.Windows.Forms.TextBox
    Friend WithEvents pbxAe As System.Windows.Forms.PictureBox
    Friend WithEvents pbxPnAg As System.Windows.Forms.PictureBox
    Friend WithEvents pbxPnAe As System.Windows.Forms.PictureBox
    Friend WithEvents lblletrerobe As System.Windows.Forms.Label
    Friend WithEvents pbxLamdaLamraMenor As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLamdaLamraMayor As System.Windows.Forms.PictureBox
End Class

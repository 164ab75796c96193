Partial Class frmFlexionAISC
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFlexionAISC))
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
        Me.txtLra = New System.Windows.Forms.TextBox()
        Me.txtLpa = New System.Windows.Forms.TextBox()
        Me.txtLrp = New System.Windows.Forms.TextBox()
        Me.txtLpp = New System.Windows.Forms.TextBox()
        Me.pbxLpa = New System.Windows.Forms.PictureBox()
        Me.pbxLra = New System.Windows.Forms.PictureBox()
        Me.pbxLrp = New System.Windows.Forms.PictureBox()
        Me.pbxLpp = New System.Windows.Forms.PictureBox()
        Me.lblLetreroAnchoEspesor = New System.Windows.Forms.Label()
        Me.lblPatinesCompctos = New System.Windows.Forms.Label()
        Me.lblPatinesNoCompactos = New System.Windows.Forms.Label()
        Me.lblAlmasNoCompactas = New System.Windows.Forms.Label()
        Me.lblAlmasCompactas = New System.Windows.Forms.Label()
        Me.lblLetreroMrFluencia = New System.Windows.Forms.Label()
        Me.lblcmFluenciaInt = New System.Windows.Forms.Label()
        Me.txtFluenciaInt = New System.Windows.Forms.TextBox()
        Me.lblcmFluencia = New System.Windows.Forms.Label()
        Me.txtFluencia = New System.Windows.Forms.TextBox()
        Me.pbxFluencia = New System.Windows.Forms.PictureBox()
        Me.lblcmMpInt = New System.Windows.Forms.Label()
        Me.txtMpInt = New System.Windows.Forms.TextBox()
        Me.lblcmMp = New System.Windows.Forms.Label()
        Me.txtMp = New System.Windows.Forms.TextBox()
        Me.pbxMp = New System.Windows.Forms.PictureBox()
        Me.lblFluencia = New System.Windows.Forms.Label()
        Me.lblLetreroMp = New System.Windows.Forms.Label()
        Me.lblLetreroLp = New System.Windows.Forms.Label()
        Me.lblcmLb = New System.Windows.Forms.Label()
        Me.txtLb = New System.Windows.Forms.TextBox()
        Me.lblLb = New System.Windows.Forms.Label()
        Me.txtLp = New System.Windows.Forms.TextBox()
        Me.lblcmLp = New System.Windows.Forms.Label()
        Me.pbxLp = New System.Windows.Forms.PictureBox()
        Me.lblcmLr = New System.Windows.Forms.Label()
        Me.txtLr = New System.Windows.Forms.TextBox()
        Me.pbxLr = New System.Windows.Forms.PictureBox()
        Me.lblFormulas = New System.Windows.Forms.Label()
        Me.lblcmrt = New System.Windows.Forms.Label()
        Me.txtrt = New System.Windows.Forms.TextBox()
        Me.lblcmho = New System.Windows.Forms.Label()
        Me.txtho = New System.Windows.Forms.TextBox()
        Me.pbxrt = New System.Windows.Forms.PictureBox()
        Me.pbxho = New System.Windows.Forms.PictureBox()
        Me.lblLateralMn = New System.Windows.Forms.Label()
        Me.lblcmMnLatInt = New System.Windows.Forms.Label()
        Me.txtMnLatInt = New System.Windows.Forms.TextBox()
        Me.lblcmMnLat = New System.Windows.Forms.Label()
        Me.txtMnLat = New System.Windows.Forms.TextBox()
        Me.pbxMLat = New System.Windows.Forms.PictureBox()
        Me.lblLetreroPandeoLateral = New System.Windows.Forms.Label()
        Me.txtCb = New System.Windows.Forms.TextBox()
        Me.lblCb = New System.Windows.Forms.Label()
        Me.lblLetreroLb = New System.Windows.Forms.Label()
        Me.lblLetreroFcr = New System.Windows.Forms.Label()
        Me.lblcmMFcrInt = New System.Windows.Forms.Label()
        Me.txtMFcrInt = New System.Windows.Forms.TextBox()
        Me.lblcmMFcr = New System.Windows.Forms.Label()
        Me.txtMFcr = New System.Windows.Forms.TextBox()
        Me.lblcmFcrInt = New System.Windows.Forms.Label()
        Me.txtFcrInt = New System.Windows.Forms.TextBox()
        Me.lblcmFcr = New System.Windows.Forms.Label()
        Me.txtFcr = New System.Windows.Forms.TextBox()
        Me.pbxFcr = New System.Windows.Forms.PictureBox()
        Me.pbxMFcr = New System.Windows.Forms.PictureBox()
        Me.LblMrLateral = New System.Windows.Forms.Label()
        Me.pbxMrLateral = New System.Windows.Forms.PictureBox()
        Me.lblcmMrLateralInt = New System.Windows.Forms.Label()
        Me.txtMrLateralInt = New System.Windows.Forms.TextBox()
        Me.lblcmMrLateral = New System.Windows.Forms.Label()
        Me.txtMrLateral = New System.Windows.Forms.TextBox()
        Me.btnAdelante = New System.Windows.Forms.Button()
        Me.lblLocal = New System.Windows.Forms.Label()
        Me.lblcmMLocFcrInt = New System.Windows.Forms.Label()
        Me.txtMLocFcrInt = New System.Windows.Forms.TextBox()
        Me.lblcmMLocInt = New System.Windows.Forms.Label()
        Me.txtMLocInt = New System.Windows.Forms.TextBox()
        Me.lblcmMLocFcr = New System.Windows.Forms.Label()
        Me.txtMLocFcr = New System.Windows.Forms.TextBox()
        Me.txtkc = New System.Windows.Forms.TextBox()
        Me.lblcmMLoc = New System.Windows.Forms.Label()
        Me.txtMLoc = New System.Windows.Forms.TextBox()
        Me.pbxMLocFcr = New System.Windows.Forms.PictureBox()
        Me.pbxkc = New System.Windows.Forms.PictureBox()
        Me.pbxLamdafLamdar = New System.Windows.Forms.PictureBox()
        Me.pbxMLoc = New System.Windows.Forms.PictureBox()
        Me.pbxLamdapLamdaf = New System.Windows.Forms.PictureBox()
        Me.lblLetreroEntreLimites = New System.Windows.Forms.Label()
        Me.lblLetreroMayorLimite = New System.Windows.Forms.Label()
        Me.lblMrLocal = New System.Windows.Forms.Label()
        Me.lblcmMrLocalInt = New System.Windows.Forms.Label()
        Me.txtMrLocalInt = New System.Windows.Forms.TextBox()
        Me.lblcmMrLocal = New System.Windows.Forms.Label()
        Me.txtMrLocal = New System.Windows.Forms.TextBox()
        Me.pbxMrLocal = New System.Windows.Forms.PictureBox()
        Me.lblcmMrInt = New System.Windows.Forms.Label()
        Me.txtMrInt = New System.Windows.Forms.TextBox()
        Me.lblcmMr = New System.Windows.Forms.Label()
        Me.txtMr = New System.Windows.Forms.TextBox()
        Me.lblResistencia = New System.Windows.Forms.Label()
        Me.pbxResistenciaFlexion = New System.Windows.Forms.PictureBox()
        Me.pbxSeccion = New System.Windows.Forms.PictureBox()
        Me.lblLetreroLateral = New System.Windows.Forms.Label()
        Me.lblcmMcyInt = New System.Windows.Forms.Label()
        Me.txtMcyInt = New System.Windows.Forms.TextBox()
        Me.lblcmMcy = New System.Windows.Forms.Label()
        Me.txtMcy = New System.Windows.Forms.TextBox()
        Me.pbxMcy = New System.Windows.Forms.PictureBox()
        Me.lblLetreroMcy = New System.Windows.Forms.Label()
        Me.pbxResistenciaFlexocom = New System.Windows.Forms.PictureBox()
        Me.pbxResistencia = New System.Windows.Forms.PictureBox()
        Me.grbSeccion.SuspendLayout()
        CType(Me.pbxLpa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLrp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLpp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxFluencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxrt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxho, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMLat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxFcr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMFcr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMrLateral, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMLocFcr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxkc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLamdafLamdar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMLoc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLamdapLamdaf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMrLocal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxResistenciaFlexion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxSeccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMcy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxResistenciaFlexocom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxResistencia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.grbSeccion.Location = New System.Drawing.Point(4, 186)
        Me.grbSeccion.Margin = New System.Windows.Forms.Padding(4)
        Me.grbSeccion.Name = "grbSeccion"
        Me.grbSeccion.Padding = New System.Windows.Forms.Padding(4)
        Me.grbSeccion.Size = New System.Drawing.Size(180, 310)
        Me.grbSeccion.TabIndex = 96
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
        'txtLra
        '
        Me.txtLra.BackColor = System.Drawing.Color.White
        Me.txtLra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLra.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLra.Location = New System.Drawing.Point(292, 150)
        Me.txtLra.Name = "txtLra"
        Me.txtLra.ReadOnly = True
        Me.txtLra.Size = New System.Drawing.Size(40, 21)
        Me.txtLra.TabIndex = 104
        Me.txtLra.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLpa
        '
        Me.txtLpa.BackColor = System.Drawing.Color.White
        Me.txtLpa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLpa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLpa.Location = New System.Drawing.Point(292, 116)
        Me.txtLpa.Name = "txtLpa"
        Me.txtLpa.ReadOnly = True
        Me.txtLpa.Size = New System.Drawing.Size(40, 21)
        Me.txtLpa.TabIndex = 103
        Me.txtLpa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLrp
        '
        Me.txtLrp.BackColor = System.Drawing.Color.White
        Me.txtLrp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLrp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLrp.Location = New System.Drawing.Point(292, 76)
        Me.txtLrp.Name = "txtLrp"
        Me.txtLrp.ReadOnly = True
        Me.txtLrp.Size = New System.Drawing.Size(40, 21)
        Me.txtLrp.TabIndex = 102
        Me.txtLrp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLpp
        '
        Me.txtLpp.BackColor = System.Drawing.Color.White
        Me.txtLpp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLpp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLpp.Location = New System.Drawing.Point(292, 41)
        Me.txtLpp.Name = "txtLpp"
        Me.txtLpp.ReadOnly = True
        Me.txtLpp.Size = New System.Drawing.Size(40, 21)
        Me.txtLpp.TabIndex = 101
        Me.txtLpp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pbxLpa
        '
        Me.pbxLpa.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pbxLpa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLpa.Image = CType(resources.GetObject("pbxLpa.Image"), System.Drawing.Image)
        Me.pbxLpa.Location = New System.Drawing.Point(155, 109)
        Me.pbxLpa.Name = "pbxLpa"
        Me.pbxLpa.Size = New System.Drawing.Size(134, 32)
        Me.pbxLpa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLpa.TabIndex = 100
        Me.pbxLpa.TabStop = False
        '
        'pbxLra
        '
        Me.pbxLra.BackColor = System.Drawing.Color.White
        Me.pbxLra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLra.Image = CType(resources.GetObject("pbxLra.Image"), System.Drawing.Image)
        Me.pbxLra.Location = New System.Drawing.Point(155, 145)
        Me.pbxLra.Name = "pbxLra"
        Me.pbxLra.Size = New System.Drawing.Size(134, 32)
        Me.pbxLra.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLra.TabIndex = 99
        Me.pbxLra.TabStop = False
        '
        'pbxLrp
        '
        Me.pbxLrp.BackColor = System.Drawing.Color.White
        Me.pbxLrp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pbxLrp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLrp.Image = CType(resources.GetObject("pbxLrp.Image"), System.Drawing.Image)
        Me.pbxLrp.Location = New System.Drawing.Point(155, 71)
        Me.pbxLrp.Name = "pbxLrp"
        Me.pbxLrp.Size = New System.Drawing.Size(134, 33)
        Me.pbxLrp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLrp.TabIndex = 98
        Me.pbxLrp.TabStop = False
        '
        'pbxLpp
        '
        Me.pbxLpp.BackColor = System.Drawing.Color.White
        Me.pbxLpp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLpp.Image = CType(resources.GetObject("pbxLpp.Image"), System.Drawing.Image)
        Me.pbxLpp.Location = New System.Drawing.Point(155, 36)
        Me.pbxLpp.Name = "pbxLpp"
        Me.pbxLpp.Size = New System.Drawing.Size(134, 32)
        Me.pbxLpp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLpp.TabIndex = 97
        Me.pbxLpp.TabStop = False
        '
        'lblLetreroAnchoEspesor
        '
        Me.lblLetreroAnchoEspesor.BackColor = System.Drawing.Color.DarkBlue
        Me.lblLetreroAnchoEspesor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroAnchoEspesor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroAnchoEspesor.ForeColor = System.Drawing.Color.White
        Me.lblLetreroAnchoEspesor.Location = New System.Drawing.Point(4, 8)
        Me.lblLetreroAnchoEspesor.Name = "lblLetreroAnchoEspesor"
        Me.lblLetreroAnchoEspesor.Size = New System.Drawing.Size(328, 25)
        Me.lblLetreroAnchoEspesor.TabIndex = 105
        Me.lblLetreroAnchoEspesor.Text = "Relaciones máximas ancho / espesor"
        Me.lblLetreroAnchoEspesor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPatinesCompctos
        '
        Me.lblPatinesCompctos.BackColor = System.Drawing.Color.DarkBlue
        Me.lblPatinesCompctos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPatinesCompctos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPatinesCompctos.ForeColor = System.Drawing.Color.White
        Me.lblPatinesCompctos.Location = New System.Drawing.Point(4, 36)
        Me.lblPatinesCompctos.Name = "lblPatinesCompctos"
        Me.lblPatinesCompctos.Size = New System.Drawing.Size(146, 32)
        Me.lblPatinesCompctos.TabIndex = 256
        Me.lblPatinesCompctos.Text = "Patínes compactos"
        Me.lblPatinesCompctos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPatinesNoCompactos
        '
        Me.lblPatinesNoCompactos.BackColor = System.Drawing.Color.DarkBlue
        Me.lblPatinesNoCompactos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPatinesNoCompactos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPatinesNoCompactos.ForeColor = System.Drawing.Color.White
        Me.lblPatinesNoCompactos.Location = New System.Drawing.Point(4, 72)
        Me.lblPatinesNoCompactos.Name = "lblPatinesNoCompactos"
        Me.lblPatinesNoCompactos.Size = New System.Drawing.Size(146, 32)
        Me.lblPatinesNoCompactos.TabIndex = 257
        Me.lblPatinesNoCompactos.Text = "Patínes no compactos"
        Me.lblPatinesNoCompactos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlmasNoCompactas
        '
        Me.lblAlmasNoCompactas.BackColor = System.Drawing.Color.DarkBlue
        Me.lblAlmasNoCompactas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAlmasNoCompactas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlmasNoCompactas.ForeColor = System.Drawing.Color.White
        Me.lblAlmasNoCompactas.Location = New System.Drawing.Point(4, 145)
        Me.lblAlmasNoCompactas.Name = "lblAlmasNoCompactas"
        Me.lblAlmasNoCompactas.Size = New System.Drawing.Size(146, 32)
        Me.lblAlmasNoCompactas.TabIndex = 259
        Me.lblAlmasNoCompactas.Text = "Almas no compactas"
        Me.lblAlmasNoCompactas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlmasCompactas
        '
        Me.lblAlmasCompactas.BackColor = System.Drawing.Color.DarkBlue
        Me.lblAlmasCompactas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAlmasCompactas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlmasCompactas.ForeColor = System.Drawing.Color.White
        Me.lblAlmasCompactas.Location = New System.Drawing.Point(4, 109)
        Me.lblAlmasCompactas.Name = "lblAlmasCompactas"
        Me.lblAlmasCompactas.Size = New System.Drawing.Size(146, 32)
        Me.lblAlmasCompactas.TabIndex = 258
        Me.lblAlmasCompactas.Text = "Almas compactas"
        Me.lblAlmasCompactas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLetreroMrFluencia
        '
        Me.lblLetreroMrFluencia.BackColor = System.Drawing.Color.DarkBlue
        Me.lblLetreroMrFluencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroMrFluencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroMrFluencia.ForeColor = System.Drawing.Color.White
        Me.lblLetreroMrFluencia.Location = New System.Drawing.Point(338, 114)
        Me.lblLetreroMrFluencia.Name = "lblLetreroMrFluencia"
        Me.lblLetreroMrFluencia.Size = New System.Drawing.Size(127, 28)
        Me.lblLetreroMrFluencia.TabIndex = 272
        Me.lblLetreroMrFluencia.Text = "Mr Fluencia"
        Me.lblLetreroMrFluencia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroMrFluencia.Visible = False
        '
        'lblcmFluenciaInt
        '
        Me.lblcmFluenciaInt.BackColor = System.Drawing.Color.White
        Me.lblcmFluenciaInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFluenciaInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmFluenciaInt.Location = New System.Drawing.Point(640, 131)
        Me.lblcmFluenciaInt.Name = "lblcmFluenciaInt"
        Me.lblcmFluenciaInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFluenciaInt.TabIndex = 271
        Me.lblcmFluenciaInt.Text = "kN-m"
        Me.lblcmFluenciaInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmFluenciaInt.Visible = False
        '
        'txtFluenciaInt
        '
        Me.txtFluenciaInt.BackColor = System.Drawing.Color.White
        Me.txtFluenciaInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFluenciaInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFluenciaInt.Location = New System.Drawing.Point(574, 131)
        Me.txtFluenciaInt.Name = "txtFluenciaInt"
        Me.txtFluenciaInt.ReadOnly = True
        Me.txtFluenciaInt.Size = New System.Drawing.Size(64, 21)
        Me.txtFluenciaInt.TabIndex = 270
        Me.txtFluenciaInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFluenciaInt.Visible = False
        '
        'lblcmFluencia
        '
        Me.lblcmFluencia.BackColor = System.Drawing.Color.White
        Me.lblcmFluencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFluencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmFluencia.Location = New System.Drawing.Point(640, 108)
        Me.lblcmFluencia.Name = "lblcmFluencia"
        Me.lblcmFluencia.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFluencia.TabIndex = 269
        Me.lblcmFluencia.Text = "Ton-m"
        Me.lblcmFluencia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmFluencia.Visible = False
        '
        'txtFluencia
        '
        Me.txtFluencia.BackColor = System.Drawing.Color.White
        Me.txtFluencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFluencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFluencia.Location = New System.Drawing.Point(574, 108)
        Me.txtFluencia.Name = "txtFluencia"
        Me.txtFluencia.ReadOnly = True
        Me.txtFluencia.Size = New System.Drawing.Size(64, 21)
        Me.txtFluencia.TabIndex = 268
        Me.txtFluencia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFluencia.Visible = False
        '
        'pbxFluencia
        '
        Me.pbxFluencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxFluencia.Image = CType(resources.GetObject("pbxFluencia.Image"), System.Drawing.Image)
        Me.pbxFluencia.Location = New System.Drawing.Point(468, 114)
        Me.pbxFluencia.Name = "pbxFluencia"
        Me.pbxFluencia.Size = New System.Drawing.Size(103, 28)
        Me.pbxFluencia.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxFluencia.TabIndex = 266
        Me.pbxFluencia.TabStop = False
        Me.pbxFluencia.Visible = False
        '
        'lblcmMpInt
        '
        Me.lblcmMpInt.BackColor = System.Drawing.Color.White
        Me.lblcmMpInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMpInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMpInt.Location = New System.Drawing.Point(640, 86)
        Me.lblcmMpInt.Name = "lblcmMpInt"
        Me.lblcmMpInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmMpInt.TabIndex = 265
        Me.lblcmMpInt.Text = "kN-m"
        Me.lblcmMpInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMpInt.Visible = False
        '
        'txtMpInt
        '
        Me.txtMpInt.BackColor = System.Drawing.Color.White
        Me.txtMpInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMpInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMpInt.Location = New System.Drawing.Point(574, 86)
        Me.txtMpInt.Name = "txtMpInt"
        Me.txtMpInt.ReadOnly = True
        Me.txtMpInt.Size = New System.Drawing.Size(64, 21)
        Me.txtMpInt.TabIndex = 264
        Me.txtMpInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMpInt.Visible = False
        '
        'lblcmMp
        '
        Me.lblcmMp.BackColor = System.Drawing.Color.White
        Me.lblcmMp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMp.Location = New System.Drawing.Point(639, 63)
        Me.lblcmMp.Name = "lblcmMp"
        Me.lblcmMp.Size = New System.Drawing.Size(50, 21)
        Me.lblcmMp.TabIndex = 263
        Me.lblcmMp.Text = "Ton-m"
        Me.lblcmMp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMp.Visible = False
        '
        'txtMp
        '
        Me.txtMp.BackColor = System.Drawing.Color.White
        Me.txtMp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMp.Location = New System.Drawing.Point(573, 63)
        Me.txtMp.Name = "txtMp"
        Me.txtMp.ReadOnly = True
        Me.txtMp.Size = New System.Drawing.Size(64, 21)
        Me.txtMp.TabIndex = 262
        Me.txtMp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMp.Visible = False
        '
        'pbxMp
        '
        Me.pbxMp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxMp.Image = CType(resources.GetObject("pbxMp.Image"), System.Drawing.Image)
        Me.pbxMp.Location = New System.Drawing.Point(460, 71)
        Me.pbxMp.Name = "pbxMp"
        Me.pbxMp.Size = New System.Drawing.Size(111, 30)
        Me.pbxMp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxMp.TabIndex = 260
        Me.pbxMp.TabStop = False
        Me.pbxMp.Visible = False
        '
        'lblFluencia
        '
        Me.lblFluencia.BackColor = System.Drawing.Color.DarkBlue
        Me.lblFluencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFluencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFluencia.ForeColor = System.Drawing.Color.White
        Me.lblFluencia.Location = New System.Drawing.Point(338, 8)
        Me.lblFluencia.Name = "lblFluencia"
        Me.lblFluencia.Size = New System.Drawing.Size(347, 44)
        Me.lblFluencia.TabIndex = 273
        Me.lblFluencia.Text = "El patín es No Compacto, no hay falla por fluencia, se obtiene Mp para fines de c" & _
            "álculo"
        Me.lblFluencia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFluencia.Visible = False
        '
        'lblLetreroMp
        '
        Me.lblLetreroMp.BackColor = System.Drawing.Color.DarkBlue
        Me.lblLetreroMp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroMp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroMp.ForeColor = System.Drawing.Color.White
        Me.lblLetreroMp.Location = New System.Drawing.Point(338, 72)
        Me.lblLetreroMp.Name = "lblLetreroMp"
        Me.lblLetreroMp.Size = New System.Drawing.Size(120, 28)
        Me.lblLetreroMp.TabIndex = 274
        Me.lblLetreroMp.Text = "Momento nominal"
        Me.lblLetreroMp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroMp.Visible = False
        '
        'lblLetreroLp
        '
        Me.lblLetreroLp.BackColor = System.Drawing.Color.DarkBlue
        Me.lblLetreroLp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroLp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroLp.ForeColor = System.Drawing.Color.White
        Me.lblLetreroLp.Location = New System.Drawing.Point(704, 9)
        Me.lblLetreroLp.Name = "lblLetreroLp"
        Me.lblLetreroLp.Size = New System.Drawing.Size(375, 25)
        Me.lblLetreroLp.TabIndex = 275
        Me.lblLetreroLp.Text = "Cálculo de Lp para ver si existe pandeo lateral"
        Me.lblLetreroLp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroLp.Visible = False
        '
        'lblcmLb
        '
        Me.lblcmLb.BackColor = System.Drawing.Color.White
        Me.lblcmLb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmLb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmLb.Location = New System.Drawing.Point(826, 78)
        Me.lblcmLb.Name = "lblcmLb"
        Me.lblcmLb.Size = New System.Drawing.Size(30, 21)
        Me.lblcmLb.TabIndex = 278
        Me.lblcmLb.Text = "cm"
        Me.lblcmLb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmLb.Visible = False
        '
        'txtLb
        '
        Me.txtLb.BackColor = System.Drawing.Color.White
        Me.txtLb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLb.Location = New System.Drawing.Point(754, 79)
        Me.txtLb.Name = "txtLb"
        Me.txtLb.ReadOnly = True
        Me.txtLb.Size = New System.Drawing.Size(71, 21)
        Me.txtLb.TabIndex = 277
        Me.txtLb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLb.Visible = False
        '
        'lblLb
        '
        Me.lblLb.BackColor = System.Drawing.Color.White
        Me.lblLb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLb.Location = New System.Drawing.Point(717, 78)
        Me.lblLb.Name = "lblLb"
        Me.lblLb.Size = New System.Drawing.Size(35, 21)
        Me.lblLb.TabIndex = 276
        Me.lblLb.Text = "Lb ="
        Me.lblLb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLb.Visible = False
        '
        'txtLp
        '
        Me.txtLp.BackColor = System.Drawing.Color.White
        Me.txtLp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLp.Location = New System.Drawing.Point(997, 56)
        Me.txtLp.Name = "txtLp"
        Me.txtLp.ReadOnly = True
        Me.txtLp.Size = New System.Drawing.Size(50, 21)
        Me.txtLp.TabIndex = 281
        Me.txtLp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLp.Visible = False
        '
        'lblcmLp
        '
        Me.lblcmLp.BackColor = System.Drawing.Color.White
        Me.lblcmLp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmLp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmLp.Location = New System.Drawing.Point(1049, 56)
        Me.lblcmLp.Name = "lblcmLp"
        Me.lblcmLp.Size = New System.Drawing.Size(30, 21)
        Me.lblcmLp.TabIndex = 280
        Me.lblcmLp.Text = "cm"
        Me.lblcmLp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmLp.Visible = False
        '
        'pbxLp
        '
        Me.pbxLp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLp.Image = CType(resources.GetObject("pbxLp.Image"), System.Drawing.Image)
        Me.pbxLp.Location = New System.Drawing.Point(879, 41)
        Me.pbxLp.Name = "pbxLp"
        Me.pbxLp.Size = New System.Drawing.Size(115, 53)
        Me.pbxLp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLp.TabIndex = 279
        Me.pbxLp.TabStop = False
        Me.pbxLp.Visible = False
        '
        'lblcmLr
        '
        Me.lblcmLr.BackColor = System.Drawing.Color.White
        Me.lblcmLr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmLr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmLr.Location = New System.Drawing.Point(1049, 228)
        Me.lblcmLr.Name = "lblcmLr"
        Me.lblcmLr.Size = New System.Drawing.Size(30, 21)
        Me.lblcmLr.TabIndex = 284
        Me.lblcmLr.Text = "cm"
        Me.lblcmLr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmLr.Visible = False
        '
        'txtLr
        '
        Me.txtLr.BackColor = System.Drawing.Color.White
        Me.txtLr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLr.Location = New System.Drawing.Point(978, 228)
        Me.txtLr.Name = "txtLr"
        Me.txtLr.ReadOnly = True
        Me.txtLr.Size = New System.Drawing.Size(70, 21)
        Me.txtLr.TabIndex = 283
        Me.txtLr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLr.Visible = False
        '
        'pbxLr
        '
        Me.pbxLr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLr.Image = CType(resources.GetObject("pbxLr.Image"), System.Drawing.Image)
        Me.pbxLr.Location = New System.Drawing.Point(642, 210)
        Me.pbxLr.Name = "pbxLr"
        Me.pbxLr.Size = New System.Drawing.Size(334, 62)
        Me.pbxLr.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLr.TabIndex = 282
        Me.pbxLr.TabStop = False
        Me.pbxLr.Visible = False
        '
        'lblFormulas
        '
        Me.lblFormulas.BackColor = System.Drawing.Color.DarkBlue
        Me.lblFormulas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFormulas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormulas.ForeColor = System.Drawing.Color.White
        Me.lblFormulas.Location = New System.Drawing.Point(696, 142)
        Me.lblFormulas.Name = "lblFormulas"
        Me.lblFormulas.Size = New System.Drawing.Size(208, 28)
        Me.lblFormulas.TabIndex = 285
        Me.lblFormulas.Text = "Componentes de la fórmula de Lr"
        Me.lblFormulas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFormulas.Visible = False
        '
        'lblcmrt
        '
        Me.lblcmrt.BackColor = System.Drawing.Color.White
        Me.lblcmrt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmrt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmrt.Location = New System.Drawing.Point(1047, 160)
        Me.lblcmrt.Name = "lblcmrt"
        Me.lblcmrt.Size = New System.Drawing.Size(30, 21)
        Me.lblcmrt.TabIndex = 291
        Me.lblcmrt.Text = "cm"
        Me.lblcmrt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmrt.Visible = False
        '
        'txtrt
        '
        Me.txtrt.BackColor = System.Drawing.Color.White
        Me.txtrt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtrt.Location = New System.Drawing.Point(1006, 160)
        Me.txtrt.Name = "txtrt"
        Me.txtrt.ReadOnly = True
        Me.txtrt.Size = New System.Drawing.Size(40, 21)
        Me.txtrt.TabIndex = 290
        Me.txtrt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtrt.Visible = False
        '
        'lblcmho
        '
        Me.lblcmho.BackColor = System.Drawing.Color.White
        Me.lblcmho.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmho.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmho.Location = New System.Drawing.Point(867, 179)
        Me.lblcmho.Name = "lblcmho"
        Me.lblcmho.Size = New System.Drawing.Size(30, 21)
        Me.lblcmho.TabIndex = 289
        Me.lblcmho.Text = "cm"
        Me.lblcmho.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmho.Visible = False
        '
        'txtho
        '
        Me.txtho.BackColor = System.Drawing.Color.White
        Me.txtho.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtho.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtho.Location = New System.Drawing.Point(825, 180)
        Me.txtho.Name = "txtho"
        Me.txtho.ReadOnly = True
        Me.txtho.Size = New System.Drawing.Size(40, 21)
        Me.txtho.TabIndex = 288
        Me.txtho.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtho.Visible = False
        '
        'pbxrt
        '
        Me.pbxrt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxrt.Image = CType(resources.GetObject("pbxrt.Image"), System.Drawing.Image)
        Me.pbxrt.Location = New System.Drawing.Point(910, 141)
        Me.pbxrt.Name = "pbxrt"
        Me.pbxrt.Size = New System.Drawing.Size(92, 61)
        Me.pbxrt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxrt.TabIndex = 287
        Me.pbxrt.TabStop = False
        Me.pbxrt.Visible = False
        '
        'pbxho
        '
        Me.pbxho.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxho.Image = CType(resources.GetObject("pbxho.Image"), System.Drawing.Image)
        Me.pbxho.Location = New System.Drawing.Point(750, 176)
        Me.pbxho.Name = "pbxho"
        Me.pbxho.Size = New System.Drawing.Size(73, 29)
        Me.pbxho.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxho.TabIndex = 286
        Me.pbxho.TabStop = False
        Me.pbxho.Visible = False
        '
        'lblLateralMn
        '
        Me.lblLateralMn.BackColor = System.Drawing.Color.DarkBlue
        Me.lblLateralMn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLateralMn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLateralMn.ForeColor = System.Drawing.Color.White
        Me.lblLateralMn.Location = New System.Drawing.Point(622, 330)
        Me.lblLateralMn.Name = "lblLateralMn"
        Me.lblLateralMn.Size = New System.Drawing.Size(355, 21)
        Me.lblLateralMn.TabIndex = 292
        Me.lblLateralMn.Text = "Momento nominal cuando Lb < Lr"
        Me.lblLateralMn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLateralMn.Visible = False
        '
        'lblcmMnLatInt
        '
        Me.lblcmMnLatInt.BackColor = System.Drawing.Color.White
        Me.lblcmMnLatInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMnLatInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMnLatInt.Location = New System.Drawing.Point(979, 388)
        Me.lblcmMnLatInt.Name = "lblcmMnLatInt"
        Me.lblcmMnLatInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmMnLatInt.TabIndex = 297
        Me.lblcmMnLatInt.Text = "kN-m"
        Me.lblcmMnLatInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMnLatInt.Visible = False
        '
        'txtMnLatInt
        '
        Me.txtMnLatInt.BackColor = System.Drawing.Color.White
        Me.txtMnLatInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMnLatInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMnLatInt.Location = New System.Drawing.Point(913, 388)
        Me.txtMnLatInt.Name = "txtMnLatInt"
        Me.txtMnLatInt.ReadOnly = True
        Me.txtMnLatInt.Size = New System.Drawing.Size(64, 21)
        Me.txtMnLatInt.TabIndex = 296
        Me.txtMnLatInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMnLatInt.Visible = False
        '
        'lblcmMnLat
        '
        Me.lblcmMnLat.BackColor = System.Drawing.Color.White
        Me.lblcmMnLat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMnLat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMnLat.Location = New System.Drawing.Point(979, 367)
        Me.lblcmMnLat.Name = "lblcmMnLat"
        Me.lblcmMnLat.Size = New System.Drawing.Size(50, 21)
        Me.lblcmMnLat.TabIndex = 295
        Me.lblcmMnLat.Text = "Ton-m"
        Me.lblcmMnLat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMnLat.Visible = False
        '
        'txtMnLat
        '
        Me.txtMnLat.BackColor = System.Drawing.Color.White
        Me.txtMnLat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMnLat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMnLat.Location = New System.Drawing.Point(913, 367)
        Me.txtMnLat.Name = "txtMnLat"
        Me.txtMnLat.ReadOnly = True
        Me.txtMnLat.Size = New System.Drawing.Size(64, 21)
        Me.txtMnLat.TabIndex = 294
        Me.txtMnLat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMnLat.Visible = False
        '
        'pbxMLat
        '
        Me.pbxMLat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxMLat.Image = CType(resources.GetObject("pbxMLat.Image"), System.Drawing.Image)
        Me.pbxMLat.Location = New System.Drawing.Point(623, 359)
        Me.pbxMLat.Name = "pbxMLat"
        Me.pbxMLat.Size = New System.Drawing.Size(289, 61)
        Me.pbxMLat.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxMLat.TabIndex = 293
        Me.pbxMLat.TabStop = False
        Me.pbxMLat.Visible = False
        '
        'lblLetreroPandeoLateral
        '
        Me.lblLetreroPandeoLateral.BackColor = System.Drawing.Color.Green
        Me.lblLetreroPandeoLateral.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroPandeoLateral.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroPandeoLateral.ForeColor = System.Drawing.Color.White
        Me.lblLetreroPandeoLateral.Location = New System.Drawing.Point(618, 283)
        Me.lblLetreroPandeoLateral.Name = "lblLetreroPandeoLateral"
        Me.lblLetreroPandeoLateral.Size = New System.Drawing.Size(454, 36)
        Me.lblLetreroPandeoLateral.TabIndex = 298
        Me.lblLetreroPandeoLateral.Text = "La resistencia a pandeo Lateral depende de Lb, si Lb <  Lr se calcula Mn, si Lb  " & _
            "> Lr se calcula Fcr y con este esfuerzo el momento nominal"
        Me.lblLetreroPandeoLateral.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroPandeoLateral.Visible = False
        '
        'txtCb
        '
        Me.txtCb.BackColor = System.Drawing.Color.White
        Me.txtCb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCb.Location = New System.Drawing.Point(1037, 331)
        Me.txtCb.Name = "txtCb"
        Me.txtCb.ReadOnly = True
        Me.txtCb.Size = New System.Drawing.Size(36, 21)
        Me.txtCb.TabIndex = 300
        Me.txtCb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCb.Visible = False
        '
        'lblCb
        '
        Me.lblCb.BackColor = System.Drawing.Color.White
        Me.lblCb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCb.Location = New System.Drawing.Point(1000, 330)
        Me.lblCb.Name = "lblCb"
        Me.lblCb.Size = New System.Drawing.Size(35, 21)
        Me.lblCb.TabIndex = 299
        Me.lblCb.Text = "Cb ="
        Me.lblCb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCb.Visible = False
        '
        'lblLetreroLb
        '
        Me.lblLetreroLb.BackColor = System.Drawing.Color.DarkBlue
        Me.lblLetreroLb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroLb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroLb.ForeColor = System.Drawing.Color.White
        Me.lblLetreroLb.Location = New System.Drawing.Point(704, 43)
        Me.lblLetreroLb.Name = "lblLetreroLb"
        Me.lblLetreroLb.Size = New System.Drawing.Size(166, 28)
        Me.lblLetreroLb.TabIndex = 301
        Me.lblLetreroLb.Text = "Longitud libre sin arriostrar"
        Me.lblLetreroLb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroLb.Visible = False
        '
        'lblLetreroFcr
        '
        Me.lblLetreroFcr.BackColor = System.Drawing.Color.DarkBlue
        Me.lblLetreroFcr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroFcr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroFcr.ForeColor = System.Drawing.Color.White
        Me.lblLetreroFcr.Location = New System.Drawing.Point(612, 429)
        Me.lblLetreroFcr.Name = "lblLetreroFcr"
        Me.lblLetreroFcr.Size = New System.Drawing.Size(408, 21)
        Me.lblLetreroFcr.TabIndex = 302
        Me.lblLetreroFcr.Text = " Cálculo de Fcrítico y el Momento nominal"
        Me.lblLetreroFcr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroFcr.Visible = False
        '
        'lblcmMFcrInt
        '
        Me.lblcmMFcrInt.BackColor = System.Drawing.Color.White
        Me.lblcmMFcrInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMFcrInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMFcrInt.Location = New System.Drawing.Point(779, 577)
        Me.lblcmMFcrInt.Name = "lblcmMFcrInt"
        Me.lblcmMFcrInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmMFcrInt.TabIndex = 312
        Me.lblcmMFcrInt.Text = "KN-m"
        Me.lblcmMFcrInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMFcrInt.Visible = False
        '
        'txtMFcrInt
        '
        Me.txtMFcrInt.BackColor = System.Drawing.Color.White
        Me.txtMFcrInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMFcrInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMFcrInt.Location = New System.Drawing.Point(713, 577)
        Me.txtMFcrInt.Name = "txtMFcrInt"
        Me.txtMFcrInt.ReadOnly = True
        Me.txtMFcrInt.Size = New System.Drawing.Size(64, 21)
        Me.txtMFcrInt.TabIndex = 311
        Me.txtMFcrInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMFcrInt.Visible = False
        '
        'lblcmMFcr
        '
        Me.lblcmMFcr.BackColor = System.Drawing.Color.White
        Me.lblcmMFcr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMFcr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMFcr.Location = New System.Drawing.Point(779, 555)
        Me.lblcmMFcr.Name = "lblcmMFcr"
        Me.lblcmMFcr.Size = New System.Drawing.Size(50, 21)
        Me.lblcmMFcr.TabIndex = 310
        Me.lblcmMFcr.Text = "Ton-m"
        Me.lblcmMFcr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMFcr.Visible = False
        '
        'txtMFcr
        '
        Me.txtMFcr.BackColor = System.Drawing.Color.White
        Me.txtMFcr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMFcr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMFcr.Location = New System.Drawing.Point(713, 555)
        Me.txtMFcr.Name = "txtMFcr"
        Me.txtMFcr.ReadOnly = True
        Me.txtMFcr.Size = New System.Drawing.Size(64, 21)
        Me.txtMFcr.TabIndex = 309
        Me.txtMFcr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMFcr.Visible = False
        '
        'lblcmFcrInt
        '
        Me.lblcmFcrInt.BackColor = System.Drawing.Color.White
        Me.lblcmFcrInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFcrInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmFcrInt.Location = New System.Drawing.Point(911, 502)
        Me.lblcmFcrInt.Name = "lblcmFcrInt"
        Me.lblcmFcrInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFcrInt.TabIndex = 308
        Me.lblcmFcrInt.Text = "MPa"
        Me.lblcmFcrInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmFcrInt.Visible = False
        '
        'txtFcrInt
        '
        Me.txtFcrInt.BackColor = System.Drawing.Color.White
        Me.txtFcrInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFcrInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFcrInt.Location = New System.Drawing.Point(857, 502)
        Me.txtFcrInt.Name = "txtFcrInt"
        Me.txtFcrInt.ReadOnly = True
        Me.txtFcrInt.Size = New System.Drawing.Size(52, 21)
        Me.txtFcrInt.TabIndex = 307
        Me.txtFcrInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFcrInt.Visible = False
        '
        'lblcmFcr
        '
        Me.lblcmFcr.BackColor = System.Drawing.Color.White
        Me.lblcmFcr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFcr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmFcr.Location = New System.Drawing.Point(911, 480)
        Me.lblcmFcr.Name = "lblcmFcr"
        Me.lblcmFcr.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFcr.TabIndex = 306
        Me.lblcmFcr.Text = "kg/cm2"
        Me.lblcmFcr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmFcr.Visible = False
        '
        'txtFcr
        '
        Me.txtFcr.BackColor = System.Drawing.Color.White
        Me.txtFcr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFcr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFcr.Location = New System.Drawing.Point(857, 480)
        Me.txtFcr.Name = "txtFcr"
        Me.txtFcr.ReadOnly = True
        Me.txtFcr.Size = New System.Drawing.Size(52, 21)
        Me.txtFcr.TabIndex = 305
        Me.txtFcr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFcr.Visible = False
        '
        'pbxFcr
        '
        Me.pbxFcr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxFcr.Image = CType(resources.GetObject("pbxFcr.Image"), System.Drawing.Image)
        Me.pbxFcr.Location = New System.Drawing.Point(610, 456)
        Me.pbxFcr.Name = "pbxFcr"
        Me.pbxFcr.Size = New System.Drawing.Size(244, 87)
        Me.pbxFcr.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxFcr.TabIndex = 304
        Me.pbxFcr.TabStop = False
        Me.pbxFcr.Visible = False
        '
        'pbxMFcr
        '
        Me.pbxMFcr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxMFcr.Image = CType(resources.GetObject("pbxMFcr.Image"), System.Drawing.Image)
        Me.pbxMFcr.Location = New System.Drawing.Point(591, 563)
        Me.pbxMFcr.Name = "pbxMFcr"
        Me.pbxMFcr.Size = New System.Drawing.Size(119, 29)
        Me.pbxMFcr.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxMFcr.TabIndex = 303
        Me.pbxMFcr.TabStop = False
        Me.pbxMFcr.Visible = False
        '
        'LblMrLateral
        '
        Me.LblMrLateral.BackColor = System.Drawing.Color.DarkBlue
        Me.LblMrLateral.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMrLateral.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMrLateral.ForeColor = System.Drawing.Color.White
        Me.LblMrLateral.Location = New System.Drawing.Point(879, 530)
        Me.LblMrLateral.Name = "LblMrLateral"
        Me.LblMrLateral.Size = New System.Drawing.Size(193, 24)
        Me.LblMrLateral.TabIndex = 318
        Me.LblMrLateral.Text = "Mr Pandeo Lateral"
        Me.LblMrLateral.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblMrLateral.Visible = False
        '
        'pbxMrLateral
        '
        Me.pbxMrLateral.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxMrLateral.Image = CType(resources.GetObject("pbxMrLateral.Image"), System.Drawing.Image)
        Me.pbxMrLateral.Location = New System.Drawing.Point(850, 569)
        Me.pbxMrLateral.Name = "pbxMrLateral"
        Me.pbxMrLateral.Size = New System.Drawing.Size(103, 28)
        Me.pbxMrLateral.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxMrLateral.TabIndex = 317
        Me.pbxMrLateral.TabStop = False
        Me.pbxMrLateral.Visible = False
        '
        'lblcmMrLateralInt
        '
        Me.lblcmMrLateralInt.BackColor = System.Drawing.Color.White
        Me.lblcmMrLateralInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMrLateralInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMrLateralInt.Location = New System.Drawing.Point(1022, 584)
        Me.lblcmMrLateralInt.Name = "lblcmMrLateralInt"
        Me.lblcmMrLateralInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmMrLateralInt.TabIndex = 316
        Me.lblcmMrLateralInt.Text = "kN-m"
        Me.lblcmMrLateralInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMrLateralInt.Visible = False
        '
        'txtMrLateralInt
        '
        Me.txtMrLateralInt.BackColor = System.Drawing.Color.White
        Me.txtMrLateralInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMrLateralInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMrLateralInt.Location = New System.Drawing.Point(956, 584)
        Me.txtMrLateralInt.Name = "txtMrLateralInt"
        Me.txtMrLateralInt.ReadOnly = True
        Me.txtMrLateralInt.Size = New System.Drawing.Size(64, 21)
        Me.txtMrLateralInt.TabIndex = 315
        Me.txtMrLateralInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMrLateralInt.Visible = False
        '
        'lblcmMrLateral
        '
        Me.lblcmMrLateral.BackColor = System.Drawing.Color.White
        Me.lblcmMrLateral.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMrLateral.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMrLateral.Location = New System.Drawing.Point(1022, 562)
        Me.lblcmMrLateral.Name = "lblcmMrLateral"
        Me.lblcmMrLateral.Size = New System.Drawing.Size(50, 21)
        Me.lblcmMrLateral.TabIndex = 314
        Me.lblcmMrLateral.Text = "Ton-m"
        Me.lblcmMrLateral.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMrLateral.Visible = False
        '
        'txtMrLateral
        '
        Me.txtMrLateral.BackColor = System.Drawing.Color.White
        Me.txtMrLateral.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMrLateral.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMrLateral.Location = New System.Drawing.Point(956, 562)
        Me.txtMrLateral.Name = "txtMrLateral"
        Me.txtMrLateral.ReadOnly = True
        Me.txtMrLateral.Size = New System.Drawing.Size(64, 21)
        Me.txtMrLateral.TabIndex = 313
        Me.txtMrLateral.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMrLateral.Visible = False
        '
        'btnAdelante
        '
        Me.btnAdelante.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAdelante.ForeColor = System.Drawing.Color.White
        Me.btnAdelante.Location = New System.Drawing.Point(997, 614)
        Me.btnAdelante.Name = "btnAdelante"
        Me.btnAdelante.Size = New System.Drawing.Size(75, 43)
        Me.btnAdelante.TabIndex = 320
        Me.btnAdelante.Text = "Adelante"
        Me.btnAdelante.UseVisualStyleBackColor = False
        Me.btnAdelante.Visible = False
        '
        'lblLocal
        '
        Me.lblLocal.BackColor = System.Drawing.Color.DarkBlue
        Me.lblLocal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLocal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocal.ForeColor = System.Drawing.Color.White
        Me.lblLocal.Location = New System.Drawing.Point(191, 202)
        Me.lblLocal.Name = "lblLocal"
        Me.lblLocal.Size = New System.Drawing.Size(443, 25)
        Me.lblLocal.TabIndex = 324
        Me.lblLocal.Text = "Momento nominal al Pandeo Local cuando la sección es No Compacta"
        Me.lblLocal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLocal.Visible = False
        '
        'lblcmMLocFcrInt
        '
        Me.lblcmMLocFcrInt.BackColor = System.Drawing.Color.White
        Me.lblcmMLocFcrInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMLocFcrInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMLocFcrInt.Location = New System.Drawing.Point(515, 412)
        Me.lblcmMLocFcrInt.Name = "lblcmMLocFcrInt"
        Me.lblcmMLocFcrInt.Size = New System.Drawing.Size(48, 21)
        Me.lblcmMLocFcrInt.TabIndex = 341
        Me.lblcmMLocFcrInt.Text = "kN -m"
        Me.lblcmMLocFcrInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMLocFcrInt.Visible = False
        '
        'txtMLocFcrInt
        '
        Me.txtMLocFcrInt.BackColor = System.Drawing.Color.White
        Me.txtMLocFcrInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMLocFcrInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMLocFcrInt.Location = New System.Drawing.Point(449, 412)
        Me.txtMLocFcrInt.Name = "txtMLocFcrInt"
        Me.txtMLocFcrInt.ReadOnly = True
        Me.txtMLocFcrInt.Size = New System.Drawing.Size(64, 21)
        Me.txtMLocFcrInt.TabIndex = 340
        Me.txtMLocFcrInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMLocFcrInt.Visible = False
        '
        'lblcmMLocInt
        '
        Me.lblcmMLocInt.BackColor = System.Drawing.Color.White
        Me.lblcmMLocInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMLocInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMLocInt.Location = New System.Drawing.Point(542, 307)
        Me.lblcmMLocInt.Name = "lblcmMLocInt"
        Me.lblcmMLocInt.Size = New System.Drawing.Size(48, 21)
        Me.lblcmMLocInt.TabIndex = 339
        Me.lblcmMLocInt.Text = "kN -m"
        Me.lblcmMLocInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMLocInt.Visible = False
        '
        'txtMLocInt
        '
        Me.txtMLocInt.BackColor = System.Drawing.Color.White
        Me.txtMLocInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMLocInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMLocInt.Location = New System.Drawing.Point(477, 307)
        Me.txtMLocInt.Name = "txtMLocInt"
        Me.txtMLocInt.ReadOnly = True
        Me.txtMLocInt.Size = New System.Drawing.Size(64, 21)
        Me.txtMLocInt.TabIndex = 338
        Me.txtMLocInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMLocInt.Visible = False
        '
        'lblcmMLocFcr
        '
        Me.lblcmMLocFcr.BackColor = System.Drawing.Color.White
        Me.lblcmMLocFcr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMLocFcr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMLocFcr.Location = New System.Drawing.Point(515, 390)
        Me.lblcmMLocFcr.Name = "lblcmMLocFcr"
        Me.lblcmMLocFcr.Size = New System.Drawing.Size(48, 21)
        Me.lblcmMLocFcr.TabIndex = 337
        Me.lblcmMLocFcr.Text = "Ton-m"
        Me.lblcmMLocFcr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMLocFcr.Visible = False
        '
        'txtMLocFcr
        '
        Me.txtMLocFcr.BackColor = System.Drawing.Color.White
        Me.txtMLocFcr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMLocFcr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMLocFcr.Location = New System.Drawing.Point(449, 390)
        Me.txtMLocFcr.Name = "txtMLocFcr"
        Me.txtMLocFcr.ReadOnly = True
        Me.txtMLocFcr.Size = New System.Drawing.Size(64, 21)
        Me.txtMLocFcr.TabIndex = 336
        Me.txtMLocFcr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMLocFcr.Visible = False
        '
        'txtkc
        '
        Me.txtkc.BackColor = System.Drawing.Color.White
        Me.txtkc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtkc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtkc.Location = New System.Drawing.Point(289, 400)
        Me.txtkc.Name = "txtkc"
        Me.txtkc.ReadOnly = True
        Me.txtkc.Size = New System.Drawing.Size(47, 21)
        Me.txtkc.TabIndex = 334
        Me.txtkc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtkc.Visible = False
        '
        'lblcmMLoc
        '
        Me.lblcmMLoc.BackColor = System.Drawing.Color.White
        Me.lblcmMLoc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMLoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMLoc.Location = New System.Drawing.Point(542, 285)
        Me.lblcmMLoc.Name = "lblcmMLoc"
        Me.lblcmMLoc.Size = New System.Drawing.Size(48, 21)
        Me.lblcmMLoc.TabIndex = 332
        Me.lblcmMLoc.Text = "Ton-m"
        Me.lblcmMLoc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMLoc.Visible = False
        '
        'txtMLoc
        '
        Me.txtMLoc.BackColor = System.Drawing.Color.White
        Me.txtMLoc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMLoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMLoc.Location = New System.Drawing.Point(477, 285)
        Me.txtMLoc.Name = "txtMLoc"
        Me.txtMLoc.ReadOnly = True
        Me.txtMLoc.Size = New System.Drawing.Size(64, 21)
        Me.txtMLoc.TabIndex = 331
        Me.txtMLoc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMLoc.Visible = False
        '
        'pbxMLocFcr
        '
        Me.pbxMLocFcr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxMLocFcr.Image = CType(resources.GetObject("pbxMLocFcr.Image"), System.Drawing.Image)
        Me.pbxMLocFcr.Location = New System.Drawing.Point(346, 385)
        Me.pbxMLocFcr.Name = "pbxMLocFcr"
        Me.pbxMLocFcr.Size = New System.Drawing.Size(101, 52)
        Me.pbxMLocFcr.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxMLocFcr.TabIndex = 329
        Me.pbxMLocFcr.TabStop = False
        Me.pbxMLocFcr.Visible = False
        '
        'pbxkc
        '
        Me.pbxkc.Image = CType(resources.GetObject("pbxkc.Image"), System.Drawing.Image)
        Me.pbxkc.Location = New System.Drawing.Point(211, 386)
        Me.pbxkc.Name = "pbxkc"
        Me.pbxkc.Size = New System.Drawing.Size(76, 49)
        Me.pbxkc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxkc.TabIndex = 328
        Me.pbxkc.TabStop = False
        Me.pbxkc.Visible = False
        '
        'pbxLamdafLamdar
        '
        Me.pbxLamdafLamdar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLamdafLamdar.Image = CType(resources.GetObject("pbxLamdafLamdar.Image"), System.Drawing.Image)
        Me.pbxLamdafLamdar.Location = New System.Drawing.Point(531, 345)
        Me.pbxLamdafLamdar.Name = "pbxLamdafLamdar"
        Me.pbxLamdafLamdar.Size = New System.Drawing.Size(59, 29)
        Me.pbxLamdafLamdar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLamdafLamdar.TabIndex = 327
        Me.pbxLamdafLamdar.TabStop = False
        Me.pbxLamdafLamdar.Visible = False
        '
        'pbxMLoc
        '
        Me.pbxMLoc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxMLoc.Image = CType(resources.GetObject("pbxMLoc.Image"), System.Drawing.Image)
        Me.pbxMLoc.Location = New System.Drawing.Point(205, 274)
        Me.pbxMLoc.Name = "pbxMLoc"
        Me.pbxMLoc.Size = New System.Drawing.Size(269, 61)
        Me.pbxMLoc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxMLoc.TabIndex = 326
        Me.pbxMLoc.TabStop = False
        Me.pbxMLoc.Visible = False
        '
        'pbxLamdapLamdaf
        '
        Me.pbxLamdapLamdaf.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLamdapLamdaf.Image = CType(resources.GetObject("pbxLamdapLamdaf.Image"), System.Drawing.Image)
        Me.pbxLamdapLamdaf.Location = New System.Drawing.Point(534, 239)
        Me.pbxLamdapLamdaf.Name = "pbxLamdapLamdaf"
        Me.pbxLamdapLamdaf.Size = New System.Drawing.Size(96, 29)
        Me.pbxLamdapLamdaf.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLamdapLamdaf.TabIndex = 325
        Me.pbxLamdapLamdaf.TabStop = False
        Me.pbxLamdapLamdaf.Visible = False
        '
        'lblLetreroEntreLimites
        '
        Me.lblLetreroEntreLimites.BackColor = System.Drawing.Color.DarkBlue
        Me.lblLetreroEntreLimites.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroEntreLimites.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroEntreLimites.ForeColor = System.Drawing.Color.White
        Me.lblLetreroEntreLimites.Location = New System.Drawing.Point(188, 239)
        Me.lblLetreroEntreLimites.Name = "lblLetreroEntreLimites"
        Me.lblLetreroEntreLimites.Size = New System.Drawing.Size(341, 28)
        Me.lblLetreroEntreLimites.TabIndex = 342
        Me.lblLetreroEntreLimites.Text = "La relación está entre los dos valores límite"
        Me.lblLetreroEntreLimites.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroEntreLimites.Visible = False
        '
        'lblLetreroMayorLimite
        '
        Me.lblLetreroMayorLimite.BackColor = System.Drawing.Color.DarkBlue
        Me.lblLetreroMayorLimite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroMayorLimite.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroMayorLimite.ForeColor = System.Drawing.Color.White
        Me.lblLetreroMayorLimite.Location = New System.Drawing.Point(202, 345)
        Me.lblLetreroMayorLimite.Name = "lblLetreroMayorLimite"
        Me.lblLetreroMayorLimite.Size = New System.Drawing.Size(322, 28)
        Me.lblLetreroMayorLimite.TabIndex = 343
        Me.lblLetreroMayorLimite.Text = "La relación es mayor que el límite superiror"
        Me.lblLetreroMayorLimite.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroMayorLimite.Visible = False
        '
        'lblMrLocal
        '
        Me.lblMrLocal.BackColor = System.Drawing.Color.DarkBlue
        Me.lblMrLocal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMrLocal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMrLocal.ForeColor = System.Drawing.Color.White
        Me.lblMrLocal.Location = New System.Drawing.Point(299, 452)
        Me.lblMrLocal.Name = "lblMrLocal"
        Me.lblMrLocal.Size = New System.Drawing.Size(247, 24)
        Me.lblMrLocal.TabIndex = 349
        Me.lblMrLocal.Text = "Mr Pandeo Local"
        Me.lblMrLocal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMrLocal.Visible = False
        '
        'lblcmMrLocalInt
        '
        Me.lblcmMrLocalInt.BackColor = System.Drawing.Color.White
        Me.lblcmMrLocalInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMrLocalInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMrLocalInt.Location = New System.Drawing.Point(494, 508)
        Me.lblcmMrLocalInt.Name = "lblcmMrLocalInt"
        Me.lblcmMrLocalInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmMrLocalInt.TabIndex = 348
        Me.lblcmMrLocalInt.Text = "kN-m"
        Me.lblcmMrLocalInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMrLocalInt.Visible = False
        '
        'txtMrLocalInt
        '
        Me.txtMrLocalInt.BackColor = System.Drawing.Color.White
        Me.txtMrLocalInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMrLocalInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMrLocalInt.Location = New System.Drawing.Point(428, 508)
        Me.txtMrLocalInt.Name = "txtMrLocalInt"
        Me.txtMrLocalInt.ReadOnly = True
        Me.txtMrLocalInt.Size = New System.Drawing.Size(64, 21)
        Me.txtMrLocalInt.TabIndex = 347
        Me.txtMrLocalInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMrLocalInt.Visible = False
        '
        'lblcmMrLocal
        '
        Me.lblcmMrLocal.BackColor = System.Drawing.Color.White
        Me.lblcmMrLocal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMrLocal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMrLocal.Location = New System.Drawing.Point(494, 486)
        Me.lblcmMrLocal.Name = "lblcmMrLocal"
        Me.lblcmMrLocal.Size = New System.Drawing.Size(50, 21)
        Me.lblcmMrLocal.TabIndex = 346
        Me.lblcmMrLocal.Text = "Ton-m"
        Me.lblcmMrLocal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMrLocal.Visible = False
        '
        'txtMrLocal
        '
        Me.txtMrLocal.BackColor = System.Drawing.Color.White
        Me.txtMrLocal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMrLocal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMrLocal.Location = New System.Drawing.Point(428, 486)
        Me.txtMrLocal.Name = "txtMrLocal"
        Me.txtMrLocal.ReadOnly = True
        Me.txtMrLocal.Size = New System.Drawing.Size(64, 21)
        Me.txtMrLocal.TabIndex = 345
        Me.txtMrLocal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMrLocal.Visible = False
        '
        'pbxMrLocal
        '
        Me.pbxMrLocal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxMrLocal.Image = CType(resources.GetObject("pbxMrLocal.Image"), System.Drawing.Image)
        Me.pbxMrLocal.Location = New System.Drawing.Point(322, 494)
        Me.pbxMrLocal.Name = "pbxMrLocal"
        Me.pbxMrLocal.Size = New System.Drawing.Size(103, 28)
        Me.pbxMrLocal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxMrLocal.TabIndex = 344
        Me.pbxMrLocal.TabStop = False
        Me.pbxMrLocal.Visible = False
        '
        'lblcmMrInt
        '
        Me.lblcmMrInt.BackColor = System.Drawing.Color.White
        Me.lblcmMrInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMrInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMrInt.Location = New System.Drawing.Point(482, 620)
        Me.lblcmMrInt.Name = "lblcmMrInt"
        Me.lblcmMrInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmMrInt.TabIndex = 355
        Me.lblcmMrInt.Text = "kN-m"
        Me.lblcmMrInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMrInt.Visible = False
        '
        'txtMrInt
        '
        Me.txtMrInt.BackColor = System.Drawing.Color.White
        Me.txtMrInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMrInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMrInt.Location = New System.Drawing.Point(416, 620)
        Me.txtMrInt.Name = "txtMrInt"
        Me.txtMrInt.ReadOnly = True
        Me.txtMrInt.Size = New System.Drawing.Size(64, 21)
        Me.txtMrInt.TabIndex = 354
        Me.txtMrInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMrInt.Visible = False
        '
        'lblcmMr
        '
        Me.lblcmMr.BackColor = System.Drawing.Color.White
        Me.lblcmMr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMr.Location = New System.Drawing.Point(482, 598)
        Me.lblcmMr.Name = "lblcmMr"
        Me.lblcmMr.Size = New System.Drawing.Size(50, 21)
        Me.lblcmMr.TabIndex = 353
        Me.lblcmMr.Text = "Ton-m"
        Me.lblcmMr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMr.Visible = False
        '
        'txtMr
        '
        Me.txtMr.BackColor = System.Drawing.Color.White
        Me.txtMr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMr.Location = New System.Drawing.Point(416, 598)
        Me.txtMr.Name = "txtMr"
        Me.txtMr.ReadOnly = True
        Me.txtMr.Size = New System.Drawing.Size(64, 21)
        Me.txtMr.TabIndex = 352
        Me.txtMr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMr.Visible = False
        '
        'lblResistencia
        '
        Me.lblResistencia.BackColor = System.Drawing.Color.Red
        Me.lblResistencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblResistencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResistencia.ForeColor = System.Drawing.Color.White
        Me.lblResistencia.Location = New System.Drawing.Point(284, 549)
        Me.lblResistencia.Name = "lblResistencia"
        Me.lblResistencia.Size = New System.Drawing.Size(260, 40)
        Me.lblResistencia.TabIndex = 351
        Me.lblResistencia.Text = "La resistencia máxima es la menor de Fluencia, Pandeo Lateral y Pandeo Local"
        Me.lblResistencia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblResistencia.Visible = False
        '
        'pbxResistenciaFlexion
        '
        Me.pbxResistenciaFlexion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxResistenciaFlexion.Image = CType(resources.GetObject("pbxResistenciaFlexion.Image"), System.Drawing.Image)
        Me.pbxResistenciaFlexion.Location = New System.Drawing.Point(175, 545)
        Me.pbxResistenciaFlexion.Name = "pbxResistenciaFlexion"
        Me.pbxResistenciaFlexion.Size = New System.Drawing.Size(103, 28)
        Me.pbxResistenciaFlexion.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxResistenciaFlexion.TabIndex = 350
        Me.pbxResistenciaFlexion.TabStop = False
        Me.pbxResistenciaFlexion.Visible = False
        '
        'pbxSeccion
        '
        Me.pbxSeccion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxSeccion.Image = CType(resources.GetObject("pbxSeccion.Image"), System.Drawing.Image)
        Me.pbxSeccion.Location = New System.Drawing.Point(17, 499)
        Me.pbxSeccion.Name = "pbxSeccion"
        Me.pbxSeccion.Size = New System.Drawing.Size(158, 158)
        Me.pbxSeccion.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxSeccion.TabIndex = 356
        Me.pbxSeccion.TabStop = False
        '
        'lblLetreroLateral
        '
        Me.lblLetreroLateral.BackColor = System.Drawing.Color.DarkBlue
        Me.lblLetreroLateral.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroLateral.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroLateral.ForeColor = System.Drawing.Color.White
        Me.lblLetreroLateral.Location = New System.Drawing.Point(702, 109)
        Me.lblLetreroLateral.Name = "lblLetreroLateral"
        Me.lblLetreroLateral.Size = New System.Drawing.Size(375, 25)
        Me.lblLetreroLateral.TabIndex = 357
        Me.lblLetreroLateral.Text = "Lb es mayor que Lp, existe Pandeo Lateral, se calcula Lr"
        Me.lblLetreroLateral.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroLateral.Visible = False
        '
        'lblcmMcyInt
        '
        Me.lblcmMcyInt.BackColor = System.Drawing.Color.White
        Me.lblcmMcyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMcyInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMcyInt.Location = New System.Drawing.Point(876, 634)
        Me.lblcmMcyInt.Name = "lblcmMcyInt"
        Me.lblcmMcyInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmMcyInt.TabIndex = 362
        Me.lblcmMcyInt.Text = "KN-m"
        Me.lblcmMcyInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMcyInt.Visible = False
        '
        'txtMcyInt
        '
        Me.txtMcyInt.BackColor = System.Drawing.Color.White
        Me.txtMcyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMcyInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMcyInt.Location = New System.Drawing.Point(810, 634)
        Me.txtMcyInt.Name = "txtMcyInt"
        Me.txtMcyInt.ReadOnly = True
        Me.txtMcyInt.Size = New System.Drawing.Size(64, 21)
        Me.txtMcyInt.TabIndex = 361
        Me.txtMcyInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMcyInt.Visible = False
        '
        'lblcmMcy
        '
        Me.lblcmMcy.BackColor = System.Drawing.Color.White
        Me.lblcmMcy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMcy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMcy.Location = New System.Drawing.Point(876, 612)
        Me.lblcmMcy.Name = "lblcmMcy"
        Me.lblcmMcy.Size = New System.Drawing.Size(50, 21)
        Me.lblcmMcy.TabIndex = 360
        Me.lblcmMcy.Text = "Ton-m"
        Me.lblcmMcy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMcy.Visible = False
        '
        'txtMcy
        '
        Me.txtMcy.BackColor = System.Drawing.Color.White
        Me.txtMcy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMcy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMcy.Location = New System.Drawing.Point(810, 612)
        Me.txtMcy.Name = "txtMcy"
        Me.txtMcy.ReadOnly = True
        Me.txtMcy.Size = New System.Drawing.Size(64, 21)
        Me.txtMcy.TabIndex = 359
        Me.txtMcy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMcy.Visible = False
        '
        'pbxMcy
        '
        Me.pbxMcy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxMcy.Image = CType(resources.GetObject("pbxMcy.Image"), System.Drawing.Image)
        Me.pbxMcy.Location = New System.Drawing.Point(701, 620)
        Me.pbxMcy.Name = "pbxMcy"
        Me.pbxMcy.Size = New System.Drawing.Size(106, 30)
        Me.pbxMcy.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxMcy.TabIndex = 358
        Me.pbxMcy.TabStop = False
        Me.pbxMcy.Visible = False
        '
        'lblLetreroMcy
        '
        Me.lblLetreroMcy.BackColor = System.Drawing.Color.Red
        Me.lblLetreroMcy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroMcy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroMcy.ForeColor = System.Drawing.Color.White
        Me.lblLetreroMcy.Location = New System.Drawing.Point(587, 613)
        Me.lblLetreroMcy.Name = "lblLetreroMcy"
        Me.lblLetreroMcy.Size = New System.Drawing.Size(110, 41)
        Me.lblLetreroMcy.TabIndex = 363
        Me.lblLetreroMcy.Text = "Momento resistente en Y"
        Me.lblLetreroMcy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroMcy.Visible = False
        '
        'pbxResistenciaFlexocom
        '
        Me.pbxResistenciaFlexocom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxResistenciaFlexocom.Image = CType(resources.GetObject("pbxResistenciaFlexocom.Image"), System.Drawing.Image)
        Me.pbxResistenciaFlexocom.Location = New System.Drawing.Point(186, 607)
        Me.pbxResistenciaFlexocom.Name = "pbxResistenciaFlexocom"
        Me.pbxResistenciaFlexocom.Size = New System.Drawing.Size(110, 29)
        Me.pbxResistenciaFlexocom.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxResistenciaFlexocom.TabIndex = 364
        Me.pbxResistenciaFlexocom.TabStop = False
        Me.pbxResistenciaFlexocom.Visible = False
        '
        'pbxResistencia
        '
        Me.pbxResistencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxResistencia.Image = CType(resources.GetObject("pbxResistencia.Image"), System.Drawing.Image)
        Me.pbxResistencia.Location = New System.Drawing.Point(303, 604)
        Me.pbxResistencia.Name = "pbxResistencia"
        Me.pbxResistencia.Size = New System.Drawing.Size(110, 29)
        Me.pbxResistencia.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxResistencia.TabIndex = 365
        Me.pbxResistencia.TabStop = False
        Me.pbxResistencia.Visible = False
        '
        'frmFlexionAISC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1084, 662)
        Me.Controls.Add(Me.pbxResistencia)
        Me.Controls.Add(Me.pbxResistenciaFlexocom)
        Me.Controls.Add(Me.lblLetreroMcy)
        Me.Controls.Add(Me.lblcmMcyInt)
        Me.Controls.Add(Me.txtMcyInt)
        Me.Controls.Add(Me.lblcmMcy)
        Me.Controls.Add(Me.txtMcy)
        Me.Controls.Add(Me.pbxMcy)
        Me.Controls.Add(Me.lblLetreroLateral)
        Me.Controls.Add(Me.pbxSeccion)
        Me.Controls.Add(Me.lblcmMrInt)
        Me.Controls.Add(Me.txtMrInt)
        Me.Controls.Add(Me.lblcmMr)
        Me.Controls.Add(Me.txtMr)
        Me.Controls.Add(Me.lblResistencia)
        Me.Controls.Add(Me.pbxResistenciaFlexion)
        Me.Controls.Add(Me.lblMrLocal)
        Me.Controls.Add(Me.lblcmMrLocalInt)
        Me.Controls.Add(Me.txtMrLocalInt)
        Me.Controls.Add(Me.lblcmMrLocal)
        Me.Controls.Add(Me.txtMrLocal)
        Me.Controls.Add(Me.pbxMrLocal)
        Me.Controls.Add(Me.lblLetreroMayorLimite)
        Me.Controls.Add(Me.lblLetreroEntreLimites)
        Me.Controls.Add(Me.lblcmMLocFcrInt)
        Me.Controls.Add(Me.txtMLocFcrInt)
        Me.Controls.Add(Me.lblcmMLocInt)
        Me.Controls.Add(Me.txtMLocInt)
        Me.Controls.Add(Me.lblcmMLocFcr)
        Me.Controls.Add(Me.txtMLocFcr)
        Me.Controls.Add(Me.txtkc)
        Me.Controls.Add(Me.lblcmMLoc)
        Me.Controls.Add(Me.txtMLoc)
        Me.Controls.Add(Me.pbxMLocFcr)
        Me.Controls.Add(Me.pbxkc)
        Me.Controls.Add(Me.pbxLamdafLamdar)
        Me.Controls.Add(Me.pbxMLoc)
        Me.Controls.Add(Me.pbxLamdapLamdaf)
        Me.Controls.Add(Me.lblLocal)
        Me.Controls.Add(Me.btnAdelante)
        Me.Controls.Add(Me.LblMrLateral)
        Me.Controls.Add(Me.pbxMrLateral)
        Me.Controls.Add(Me.lblcmMrLateralInt)
        Me.Controls.Add(Me.txtMrLateralInt)
        Me.Controls.Add(Me.lblcmMrLateral)
        Me.Controls.Add(Me.txtMrLateral)
        Me.Controls.Add(Me.lblcmMFcrInt)
        Me.Controls.Add(Me.txtMFcrInt)
        Me.Controls.Add(Me.lblcmMFcr)
        Me.Controls.Add(Me.txtMFcr)
        Me.Controls.Add(Me.lblcmFcrInt)
        Me.Controls.Add(Me.txtFcrInt)
        Me.Controls.Add(Me.lblcmFcr)
        Me.Controls.Add(Me.txtFcr)
        Me.Controls.Add(Me.pbxFcr)
        Me.Controls.Add(Me.pbxMFcr)
        Me.Controls.Add(Me.lblLetreroFcr)
        Me.Controls.Add(Me.lblLetreroLb)
        Me.Controls.Add(Me.txtCb)
        Me.Controls.Add(Me.lblCb)
        Me.Controls.Add(Me.lblLetreroPandeoLateral)
        Me.Controls.Add(Me.lblcmMnLatInt)
        Me.Controls.Add(Me.txtMnLatInt)
        Me.Controls.Add(Me.lblcmMnLat)
        Me.Controls.Add(Me.txtMnLat)
        Me.Controls.Add(Me.pbxMLat)
        Me.Controls.Add(Me.lblLateralMn)
        Me.Controls.Add(Me.lblcmrt)
        Me.Controls.Add(Me.txtrt)
        Me.Controls.Add(Me.lblcmho)
        Me.Controls.Add(Me.txtho)
        Me.Controls.Add(Me.pbxrt)
        Me.Controls.Add(Me.pbxho)
        Me.Controls.Add(Me.lblFormulas)
        Me.Controls.Add(Me.lblcmLr)
        Me.Controls.Add(Me.txtLr)
        Me.Controls.Add(Me.pbxLr)
        Me.Controls.Add(Me.txtLp)
        Me.Controls.Add(Me.lblcmLp)
        Me.Controls.Add(Me.pbxLp)
        Me.Controls.Add(Me.lblcmLb)
        Me.Controls.Add(Me.txtLb)
        Me.Controls.Add(Me.lblLb)
        Me.Controls.Add(Me.lblLetreroLp)
        Me.Controls.Add(Me.lblLetreroMp)
        Me.Controls.Add(Me.lblFluencia)
        Me.Controls.Add(Me.lblLetreroMrFluencia)
        Me.Controls.Add(Me.lblcmFluenciaInt)
        Me.Controls.Add(Me.txtFluenciaInt)
        Me.Controls.Add(Me.lblcmFluencia)
        Me.Controls.Add(Me.txtFluencia)
        Me.Controls.Add(Me.pbxFluencia)
        Me.Controls.Add(Me.lblcmMpInt)
        Me.Controls.Add(Me.txtMpInt)
        Me.Controls.Add(Me.lblcmMp)
        Me.Controls.Add(Me.txtMp)
        Me.Controls.Add(Me.pbxMp)
        Me.Controls.Add(Me.lblAlmasNoCompactas)
        Me.Controls.Add(Me.lblAlmasCompactas)
        Me.Controls.Add(Me.lblPatinesNoCompactos)
        Me.Controls.Add(Me.lblPatinesCompctos)
        Me.Controls.Add(Me.lblLetreroAnchoEspesor)
        Me.Controls.Add(Me.txtLra)
        Me.Controls.Add(Me.txtLpa)
        Me.Controls.Add(Me.txtLrp)
        Me.Controls.Add(Me.txtLpp)
        Me.Controls.Add(Me.pbxLpa)
        Me.Controls.Add(Me.pbxLra)
        Me.Controls.Add(Me.pbxLrp)
        Me.Controls.Add(Me.pbxLpp)
        Me.Controls.Add(Me.grbSeccion)
        Me.Name = "frmFlexionAISC"
        Me.Text = "fmrFlexionAISC"
        Me.grbSeccion.ResumeLayout(False)
        CType(Me.pbxLpa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLrp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLpp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxFluencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxrt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMLat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxFcr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMFcr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMrLateral, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMLocFcr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxkc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLamdafLamdar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMLoc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLamdapLamdaf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMrLocal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxResistenciaFlexion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxSeccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMcy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxResistenciaFlexocom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxResistencia, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

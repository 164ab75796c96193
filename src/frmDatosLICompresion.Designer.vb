<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDatosLICompresion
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDatosLICompresion))
        Me.gridTabla = New System.Windows.Forms.DataGridView()
        Me.grbSeccion = New System.Windows.Forms.GroupBox()
        Me.lblNombre = New System.Windows.Forms.Label()
        Me.lblArea1 = New System.Windows.Forms.Label()
        Me.lblArea = New System.Windows.Forms.Label()
        Me.lblPeso1 = New System.Windows.Forms.Label()
        Me.lblPeso = New System.Windows.Forms.Label()
        Me.lblb1 = New System.Windows.Forms.Label()
        Me.lblb = New System.Windows.Forms.Label()
        Me.lbltp1 = New System.Windows.Forms.Label()
        Me.lbltp = New System.Windows.Forms.Label()
        Me.lblLamdaP1 = New System.Windows.Forms.Label()
        Me.lblLamdaP = New System.Windows.Forms.Label()
        Me.lblrx1 = New System.Windows.Forms.Label()
        Me.lblrx = New System.Windows.Forms.Label()
        Me.lblrz1 = New System.Windows.Forms.Label()
        Me.lblrz = New System.Windows.Forms.Label()
        Me.lblAcero = New System.Windows.Forms.Label()
        Me.lblFy = New System.Windows.Forms.Label()
        Me.lblFu = New System.Windows.Forms.Label()
        Me.pbxEjemplo = New System.Windows.Forms.PictureBox()
        Me.pbxEjemploLI76 = New System.Windows.Forms.PictureBox()
        Me.pbxEjemploLI127 = New System.Windows.Forms.PictureBox()
        Me.lblEscogePerfil = New System.Windows.Forms.Label()
        Me.btnRCDF = New System.Windows.Forms.Button()
        Me.btnAISC = New System.Windows.Forms.Button()
        Me.lblLetrero = New System.Windows.Forms.Label()
        Me.gbxAlma = New System.Windows.Forms.GroupBox()
        Me.rbtPlana = New System.Windows.Forms.RadioButton()
        Me.rbtEspacio = New System.Windows.Forms.RadioButton()
        Me.gbxK = New System.Windows.Forms.GroupBox()
        Me.lblKx = New System.Windows.Forms.Label()
        Me.txtKx = New System.Windows.Forms.TextBox()
        Me.lblKz = New System.Windows.Forms.Label()
        Me.txtKz = New System.Windows.Forms.TextBox()
        Me.gbxFx = New System.Windows.Forms.GroupBox()
        Me.lblLx = New System.Windows.Forms.Label()
        Me.txtLx = New System.Windows.Forms.TextBox()
        Me.lblKLx = New System.Windows.Forms.Label()
        Me.txtKLx = New System.Windows.Forms.TextBox()
        Me.lblLz = New System.Windows.Forms.Label()
        Me.txtLz = New System.Windows.Forms.TextBox()
        Me.lblKLz = New System.Windows.Forms.Label()
        Me.txtKLz = New System.Windows.Forms.TextBox()
        Me.btnGuardaDatos = New System.Windows.Forms.Button()
        Me.lblEscoge = New System.Windows.Forms.Label()
        Me.btnCalculaResistencia = New System.Windows.Forms.Button()
        Me.lblKLrEquivalente = New System.Windows.Forms.Label()
        Me.lblLetreroRc = New System.Windows.Forms.Label()
        Me.lblRc = New System.Windows.Forms.Label()
        Me.txtRc = New System.Windows.Forms.TextBox()
        Me.lblcmRc = New System.Windows.Forms.Label()
        Me.txtRcInt = New System.Windows.Forms.TextBox()
        Me.lblcmRcInt = New System.Windows.Forms.Label()
        CType(Me.gridTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbSeccion.SuspendLayout()
        CType(Me.pbxEjemplo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxEjemploLI76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxEjemploLI127, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxAlma.SuspendLayout()
        Me.gbxK.SuspendLayout()
        Me.gbxFx.SuspendLayout()
        Me.SuspendLayout()
        '
        'gridTabla
        '
        Me.gridTabla.AllowUserToAddRows = False
        Me.gridTabla.AllowUserToDeleteRows = False
        Me.gridTabla.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridTabla.Enabled = False
        Me.gridTabla.Location = New System.Drawing.Point(183, 2)
        Me.gridTabla.Name = "gridTabla"
        Me.gridTabla.ReadOnly = True
        Me.gridTabla.RowTemplate.Height = 24
        Me.gridTabla.Size = New System.Drawing.Size(898, 230)
        Me.gridTabla.TabIndex = 0
        '
        'grbSeccion
        '
        Me.grbSeccion.BackColor = System.Drawing.Color.Black
        Me.grbSeccion.Controls.Add(Me.lblNombre)
        Me.grbSeccion.Controls.Add(Me.lblArea1)
        Me.grbSeccion.Controls.Add(Me.lblArea)
        Me.grbSeccion.Controls.Add(Me.lblPeso1)
        Me.grbSeccion.Controls.Add(Me.lblPeso)
        Me.grbSeccion.Controls.Add(Me.lblb1)
        Me.grbSeccion.Controls.Add(Me.lblb)
        Me.grbSeccion.Controls.Add(Me.lbltp1)
        Me.grbSeccion.Controls.Add(Me.lbltp)
        Me.grbSeccion.Controls.Add(Me.lblLamdaP1)
        Me.grbSeccion.Controls.Add(Me.lblLamdaP)
        Me.grbSeccion.Controls.Add(Me.lblrx1)
        Me.grbSeccion.Controls.Add(Me.lblrx)
        Me.grbSeccion.Controls.Add(Me.lblrz1)
        Me.grbSeccion.Controls.Add(Me.lblrz)
        Me.grbSeccion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbSeccion.ForeColor = System.Drawing.Color.White
        Me.grbSeccion.Location = New System.Drawing.Point(13, 6)
        Me.grbSeccion.Name = "grbSeccion"
        Me.grbSeccion.Size = New System.Drawing.Size(156, 220)
        Me.grbSeccion.TabIndex = 1
        Me.grbSeccion.TabStop = False
        Me.grbSeccion.Text = "Propiedades sección"
        Me.grbSeccion.Visible = False
        '
        'lblNombre
        '
        Me.lblNombre.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblNombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNombre.ForeColor = System.Drawing.Color.Black
        Me.lblNombre.Location = New System.Drawing.Point(6, 16)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Size = New System.Drawing.Size(144, 20)
        Me.lblNombre.TabIndex = 2
        Me.lblNombre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblArea1
        '
        Me.lblArea1.BackColor = System.Drawing.Color.White
        Me.lblArea1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblArea1.ForeColor = System.Drawing.Color.Black
        Me.lblArea1.Location = New System.Drawing.Point(6, 42)
        Me.lblArea1.Name = "lblArea1"
        Me.lblArea1.Size = New System.Drawing.Size(70, 20)
        Me.lblArea1.TabIndex = 3
        Me.lblArea1.Text = "A  cm2"
        Me.lblArea1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblArea
        '
        Me.lblArea.BackColor = System.Drawing.Color.White
        Me.lblArea.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblArea.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArea.ForeColor = System.Drawing.Color.Black
        Me.lblArea.Location = New System.Drawing.Point(75, 42)
        Me.lblArea.Name = "lblArea"
        Me.lblArea.Size = New System.Drawing.Size(75, 20)
        Me.lblArea.TabIndex = 4
        Me.lblArea.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPeso1
        '
        Me.lblPeso1.BackColor = System.Drawing.Color.White
        Me.lblPeso1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPeso1.ForeColor = System.Drawing.Color.Black
        Me.lblPeso1.Location = New System.Drawing.Point(6, 66)
        Me.lblPeso1.Name = "lblPeso1"
        Me.lblPeso1.Size = New System.Drawing.Size(70, 20)
        Me.lblPeso1.TabIndex = 5
        Me.lblPeso1.Text = "Peso kg/m"
        Me.lblPeso1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPeso
        '
        Me.lblPeso.BackColor = System.Drawing.Color.White
        Me.lblPeso.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPeso.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeso.ForeColor = System.Drawing.Color.Black
        Me.lblPeso.Location = New System.Drawing.Point(75, 66)
        Me.lblPeso.Name = "lblPeso"
        Me.lblPeso.Size = New System.Drawing.Size(75, 20)
        Me.lblPeso.TabIndex = 6
        Me.lblPeso.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblb1
        '
        Me.lblb1.BackColor = System.Drawing.Color.White
        Me.lblb1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblb1.ForeColor = System.Drawing.Color.Black
        Me.lblb1.Location = New System.Drawing.Point(6, 90)
        Me.lblb1.Name = "lblb1"
        Me.lblb1.Size = New System.Drawing.Size(70, 20)
        Me.lblb1.TabIndex = 7
        Me.lblb1.Text = "b  cm"
        Me.lblb1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblb
        '
        Me.lblb.BackColor = System.Drawing.Color.White
        Me.lblb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblb.ForeColor = System.Drawing.Color.Black
        Me.lblb.Location = New System.Drawing.Point(75, 90)
        Me.lblb.Name = "lblb"
        Me.lblb.Size = New System.Drawing.Size(75, 20)
        Me.lblb.TabIndex = 8
        Me.lblb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltp1
        '
        Me.lbltp1.BackColor = System.Drawing.Color.White
        Me.lbltp1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltp1.ForeColor = System.Drawing.Color.Black
        Me.lbltp1.Location = New System.Drawing.Point(6, 114)
        Me.lbltp1.Name = "lbltp1"
        Me.lbltp1.Size = New System.Drawing.Size(70, 20)
        Me.lbltp1.TabIndex = 9
        Me.lbltp1.Text = "t  cm"
        Me.lbltp1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltp
        '
        Me.lbltp.BackColor = System.Drawing.Color.White
        Me.lbltp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltp.ForeColor = System.Drawing.Color.Black
        Me.lbltp.Location = New System.Drawing.Point(75, 114)
        Me.lbltp.Name = "lbltp"
        Me.lbltp.Size = New System.Drawing.Size(75, 20)
        Me.lbltp.TabIndex = 10
        Me.lbltp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLamdaP1
        '
        Me.lblLamdaP1.BackColor = System.Drawing.Color.White
        Me.lblLamdaP1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLamdaP1.ForeColor = System.Drawing.Color.Black
        Me.lblLamdaP1.Location = New System.Drawing.Point(6, 138)
        Me.lblLamdaP1.Name = "lblLamdaP1"
        Me.lblLamdaP1.Size = New System.Drawing.Size(70, 20)
        Me.lblLamdaP1.TabIndex = 11
        Me.lblLamdaP1.Text = "b / t"
        Me.lblLamdaP1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLamdaP
        '
        Me.lblLamdaP.BackColor = System.Drawing.Color.White
        Me.lblLamdaP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLamdaP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLamdaP.ForeColor = System.Drawing.Color.Black
        Me.lblLamdaP.Location = New System.Drawing.Point(75, 138)
        Me.lblLamdaP.Name = "lblLamdaP"
        Me.lblLamdaP.Size = New System.Drawing.Size(75, 20)
        Me.lblLamdaP.TabIndex = 12
        Me.lblLamdaP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblrx1
        '
        Me.lblrx1.BackColor = System.Drawing.Color.White
        Me.lblrx1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblrx1.ForeColor = System.Drawing.Color.Black
        Me.lblrx1.Location = New System.Drawing.Point(6, 162)
        Me.lblrx1.Name = "lblrx1"
        Me.lblrx1.Size = New System.Drawing.Size(70, 20)
        Me.lblrx1.TabIndex = 13
        Me.lblrx1.Text = "rx  cm"
        Me.lblrx1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblrx
        '
        Me.lblrx.BackColor = System.Drawing.Color.White
        Me.lblrx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblrx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrx.ForeColor = System.Drawing.Color.Black
        Me.lblrx.Location = New System.Drawing.Point(75, 162)
        Me.lblrx.Name = "lblrx"
        Me.lblrx.Size = New System.Drawing.Size(75, 20)
        Me.lblrx.TabIndex = 14
        Me.lblrx.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblrz1
        '
        Me.lblrz1.BackColor = System.Drawing.Color.White
        Me.lblrz1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblrz1.ForeColor = System.Drawing.Color.Black
        Me.lblrz1.Location = New System.Drawing.Point(6, 186)
        Me.lblrz1.Name = "lblrz1"
        Me.lblrz1.Size = New System.Drawing.Size(70, 20)
        Me.lblrz1.TabIndex = 15
        Me.lblrz1.Text = "rz  cm"
        Me.lblrz1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblrz
        '
        Me.lblrz.BackColor = System.Drawing.Color.White
        Me.lblrz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblrz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrz.ForeColor = System.Drawing.Color.Black
        Me.lblrz.Location = New System.Drawing.Point(75, 186)
        Me.lblrz.Name = "lblrz"
        Me.lblrz.Size = New System.Drawing.Size(75, 20)
        Me.lblrz.TabIndex = 16
        Me.lblrz.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAcero
        '
        Me.lblAcero.BackColor = System.Drawing.Color.Maroon
        Me.lblAcero.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAcero.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAcero.ForeColor = System.Drawing.Color.White
        Me.lblAcero.Location = New System.Drawing.Point(175, 240)
        Me.lblAcero.Name = "lblAcero"
        Me.lblAcero.Size = New System.Drawing.Size(107, 45)
        Me.lblAcero.TabIndex = 17
        Me.lblAcero.Text = "Acero A-36"
        Me.lblAcero.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFy
        '
        Me.lblFy.BackColor = System.Drawing.Color.White
        Me.lblFy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFy.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFy.Location = New System.Drawing.Point(286, 240)
        Me.lblFy.Name = "lblFy"
        Me.lblFy.Size = New System.Drawing.Size(179, 21)
        Me.lblFy.TabIndex = 18
        Me.lblFy.Text = "Fy = 2,530 kg/cm2   (248 MPa)"
        Me.lblFy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFu
        '
        Me.lblFu.BackColor = System.Drawing.Color.White
        Me.lblFu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFu.Location = New System.Drawing.Point(286, 264)
        Me.lblFu.Name = "lblFu"
        Me.lblFu.Size = New System.Drawing.Size(179, 21)
        Me.lblFu.TabIndex = 19
        Me.lblFu.Text = "Fu = 4,080 kg/cm2   (400 MPa)"
        Me.lblFu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbxEjemplo
        '
        Me.pbxEjemplo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxEjemplo.Image = CType(resources.GetObject("pbxEjemplo.Image"), System.Drawing.Image)
        Me.pbxEjemplo.Location = New System.Drawing.Point(580, 240)
        Me.pbxEjemplo.Name = "pbxEjemplo"
        Me.pbxEjemplo.Size = New System.Drawing.Size(493, 338)
        Me.pbxEjemplo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxEjemplo.TabIndex = 20
        Me.pbxEjemplo.TabStop = False
        '
        'pbxEjemploLI76
        '
        Me.pbxEjemploLI76.Image = CType(resources.GetObject("pbxEjemploLI76.Image"), System.Drawing.Image)
        Me.pbxEjemploLI76.Location = New System.Drawing.Point(11, 648)
        Me.pbxEjemploLI76.Name = "pbxEjemploLI76"
        Me.pbxEjemploLI76.Size = New System.Drawing.Size(10, 10)
        Me.pbxEjemploLI76.TabIndex = 21
        Me.pbxEjemploLI76.TabStop = False
        Me.pbxEjemploLI76.Visible = False
        '
        'pbxEjemploLI127
        '
        Me.pbxEjemploLI127.Image = CType(resources.GetObject("pbxEjemploLI127.Image"), System.Drawing.Image)
        Me.pbxEjemploLI127.Location = New System.Drawing.Point(28, 648)
        Me.pbxEjemploLI127.Name = "pbxEjemploLI127"
        Me.pbxEjemploLI127.Size = New System.Drawing.Size(10, 10)
        Me.pbxEjemploLI127.TabIndex = 22
        Me.pbxEjemploLI127.TabStop = False
        Me.pbxEjemploLI127.Visible = False
        '
        'lblEscogePerfil
        '
        Me.lblEscogePerfil.BackColor = System.Drawing.Color.Green
        Me.lblEscogePerfil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEscogePerfil.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEscogePerfil.ForeColor = System.Drawing.Color.White
        Me.lblEscogePerfil.Location = New System.Drawing.Point(175, 295)
        Me.lblEscogePerfil.Name = "lblEscogePerfil"
        Me.lblEscogePerfil.Size = New System.Drawing.Size(180, 41)
        Me.lblEscogePerfil.TabIndex = 23
        Me.lblEscogePerfil.Text = "Escoge la Especificación con la que quieres trabajar"
        Me.lblEscogePerfil.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnRCDF
        '
        Me.btnRCDF.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnRCDF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRCDF.ForeColor = System.Drawing.Color.White
        Me.btnRCDF.Location = New System.Drawing.Point(377, 295)
        Me.btnRCDF.Name = "btnRCDF"
        Me.btnRCDF.Size = New System.Drawing.Size(69, 41)
        Me.btnRCDF.TabIndex = 24
        Me.btnRCDF.Text = "NTC 2017"
        Me.btnRCDF.UseVisualStyleBackColor = False
        '
        'btnAISC
        '
        Me.btnAISC.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAISC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAISC.ForeColor = System.Drawing.Color.White
        Me.btnAISC.Location = New System.Drawing.Point(377, 340)
        Me.btnAISC.Name = "btnAISC"
        Me.btnAISC.Size = New System.Drawing.Size(69, 41)
        Me.btnAISC.TabIndex = 25
        Me.btnAISC.Text = "AISC 2016"
        Me.btnAISC.UseVisualStyleBackColor = False
        '
        'lblLetrero
        '
        Me.lblLetrero.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLetrero.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetrero.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetrero.ForeColor = System.Drawing.Color.White
        Me.lblLetrero.Location = New System.Drawing.Point(473, 295)
        Me.lblLetrero.Name = "lblLetrero"
        Me.lblLetrero.Size = New System.Drawing.Size(95, 45)
        Me.lblLetrero.TabIndex = 26
        Me.lblLetrero.Text = "Anota los datos del elemento"
        Me.lblLetrero.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetrero.Visible = False
        '
        'gbxAlma
        '
        Me.gbxAlma.BackColor = System.Drawing.Color.Olive
        Me.gbxAlma.Controls.Add(Me.rbtPlana)
        Me.gbxAlma.Controls.Add(Me.rbtEspacio)
        Me.gbxAlma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxAlma.ForeColor = System.Drawing.Color.White
        Me.gbxAlma.Location = New System.Drawing.Point(13, 390)
        Me.gbxAlma.Name = "gbxAlma"
        Me.gbxAlma.Size = New System.Drawing.Size(118, 95)
        Me.gbxAlma.TabIndex = 27
        Me.gbxAlma.TabStop = False
        Me.gbxAlma.Text = "Armadura"
        Me.gbxAlma.Visible = False
        '
        'rbtPlana
        '
        Me.rbtPlana.Location = New System.Drawing.Point(8, 24)
        Me.rbtPlana.Name = "rbtPlana"
        Me.rbtPlana.Size = New System.Drawing.Size(100, 21)
        Me.rbtPlana.TabIndex = 28
        Me.rbtPlana.Checked = True
        Me.rbtPlana.TabStop = True
        Me.rbtPlana.Text = "Plana"
        Me.rbtPlana.UseVisualStyleBackColor = True
        '
        'rbtEspacio
        '
        Me.rbtEspacio.Location = New System.Drawing.Point(8, 54)
        Me.rbtEspacio.Name = "rbtEspacio"
        Me.rbtEspacio.Size = New System.Drawing.Size(100, 21)
        Me.rbtEspacio.TabIndex = 29
        Me.rbtEspacio.Text = "En el espacio"
        Me.rbtEspacio.UseVisualStyleBackColor = True
        '
        'gbxK
        '
        Me.gbxK.BackColor = System.Drawing.Color.Olive
        Me.gbxK.Controls.Add(Me.lblKx)
        Me.gbxK.Controls.Add(Me.txtKx)
        Me.gbxK.Controls.Add(Me.lblKz)
        Me.gbxK.Controls.Add(Me.txtKz)
        Me.gbxK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxK.ForeColor = System.Drawing.Color.White
        Me.gbxK.Location = New System.Drawing.Point(136, 390)
        Me.gbxK.Name = "gbxK"
        Me.gbxK.Size = New System.Drawing.Size(85, 95)
        Me.gbxK.TabIndex = 30
        Me.gbxK.TabStop = False
        Me.gbxK.Text = "Valor de K"
        Me.gbxK.Visible = False
        '
        'lblKx
        '
        Me.lblKx.BackColor = System.Drawing.Color.White
        Me.lblKx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKx.ForeColor = System.Drawing.Color.Black
        Me.lblKx.Location = New System.Drawing.Point(5, 19)
        Me.lblKx.Name = "lblKx"
        Me.lblKx.Size = New System.Drawing.Size(38, 21)
        Me.lblKx.TabIndex = 31
        Me.lblKx.Text = "Kx ="
        Me.lblKx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKx
        '
        Me.txtKx.BackColor = System.Drawing.Color.White
        Me.txtKx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKx.ForeColor = System.Drawing.Color.Black
        Me.txtKx.Location = New System.Drawing.Point(44, 19)
        Me.txtKx.Name = "txtKx"
        Me.txtKx.Size = New System.Drawing.Size(35, 21)
        Me.txtKx.TabIndex = 32
        Me.txtKx.Text = "1"
        Me.txtKx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblKz
        '
        Me.lblKz.BackColor = System.Drawing.Color.White
        Me.lblKz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKz.ForeColor = System.Drawing.Color.Black
        Me.lblKz.Location = New System.Drawing.Point(5, 66)
        Me.lblKz.Name = "lblKz"
        Me.lblKz.Size = New System.Drawing.Size(38, 21)
        Me.lblKz.TabIndex = 33
        Me.lblKz.Text = "Kz ="
        Me.lblKz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKz
        '
        Me.txtKz.BackColor = System.Drawing.Color.White
        Me.txtKz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKz.ForeColor = System.Drawing.Color.Black
        Me.txtKz.Location = New System.Drawing.Point(44, 66)
        Me.txtKz.Name = "txtKz"
        Me.txtKz.Size = New System.Drawing.Size(35, 21)
        Me.txtKz.TabIndex = 34
        Me.txtKz.Text = "1"
        Me.txtKz.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gbxFx
        '
        Me.gbxFx.BackColor = System.Drawing.Color.Olive
        Me.gbxFx.Controls.Add(Me.lblLx)
        Me.gbxFx.Controls.Add(Me.txtLx)
        Me.gbxFx.Controls.Add(Me.lblKLx)
        Me.gbxFx.Controls.Add(Me.txtKLx)
        Me.gbxFx.Controls.Add(Me.lblLz)
        Me.gbxFx.Controls.Add(Me.txtLz)
        Me.gbxFx.Controls.Add(Me.lblKLz)
        Me.gbxFx.Controls.Add(Me.txtKLz)
        Me.gbxFx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxFx.ForeColor = System.Drawing.Color.White
        Me.gbxFx.Location = New System.Drawing.Point(225, 390)
        Me.gbxFx.Name = "gbxFx"
        Me.gbxFx.Size = New System.Drawing.Size(232, 95)
        Me.gbxFx.TabIndex = 35
        Me.gbxFx.TabStop = False
        Me.gbxFx.Text = "Longitudes libres sin arriostrar (cm)"
        Me.gbxFx.Visible = False
        '
        'lblLx
        '
        Me.lblLx.BackColor = System.Drawing.Color.White
        Me.lblLx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLx.ForeColor = System.Drawing.Color.Black
        Me.lblLx.Location = New System.Drawing.Point(5, 19)
        Me.lblLx.Name = "lblLx"
        Me.lblLx.Size = New System.Drawing.Size(55, 21)
        Me.lblLx.TabIndex = 36
        Me.lblLx.Text = "Lx ="
        Me.lblLx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtLx
        '
        Me.txtLx.BackColor = System.Drawing.Color.White
        Me.txtLx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLx.ForeColor = System.Drawing.Color.Black
        Me.txtLx.Location = New System.Drawing.Point(61, 19)
        Me.txtLx.Name = "txtLx"
        Me.txtLx.Size = New System.Drawing.Size(50, 21)
        Me.txtLx.TabIndex = 37
        Me.txtLx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblKLx
        '
        Me.lblKLx.BackColor = System.Drawing.Color.White
        Me.lblKLx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKLx.ForeColor = System.Drawing.Color.Black
        Me.lblKLx.Location = New System.Drawing.Point(115, 19)
        Me.lblKLx.Name = "lblKLx"
        Me.lblKLx.Size = New System.Drawing.Size(70, 21)
        Me.lblKLx.TabIndex = 38
        Me.lblKLx.Text = "KLx / rx ="
        Me.lblKLx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKLx.Visible = False
        '
        'txtKLx
        '
        Me.txtKLx.BackColor = System.Drawing.Color.White
        Me.txtKLx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKLx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKLx.ForeColor = System.Drawing.Color.Black
        Me.txtKLx.Location = New System.Drawing.Point(186, 19)
        Me.txtKLx.Name = "txtKLx"
        Me.txtKLx.ReadOnly = True
        Me.txtKLx.Size = New System.Drawing.Size(44, 21)
        Me.txtKLx.TabIndex = 39
        Me.txtKLx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtKLx.Visible = False
        '
        'lblLz
        '
        Me.lblLz.BackColor = System.Drawing.Color.White
        Me.lblLz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLz.ForeColor = System.Drawing.Color.Black
        Me.lblLz.Location = New System.Drawing.Point(5, 66)
        Me.lblLz.Name = "lblLz"
        Me.lblLz.Size = New System.Drawing.Size(55, 21)
        Me.lblLz.TabIndex = 40
        Me.lblLz.Text = "Lz ="
        Me.lblLz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtLz
        '
        Me.txtLz.BackColor = System.Drawing.Color.White
        Me.txtLz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLz.ForeColor = System.Drawing.Color.Black
        Me.txtLz.Location = New System.Drawing.Point(61, 66)
        Me.txtLz.Name = "txtLz"
        Me.txtLz.Size = New System.Drawing.Size(50, 21)
        Me.txtLz.TabIndex = 41
        Me.txtLz.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblKLz
        '
        Me.lblKLz.BackColor = System.Drawing.Color.White
        Me.lblKLz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKLz.ForeColor = System.Drawing.Color.Black
        Me.lblKLz.Location = New System.Drawing.Point(115, 66)
        Me.lblKLz.Name = "lblKLz"
        Me.lblKLz.Size = New System.Drawing.Size(70, 21)
        Me.lblKLz.TabIndex = 42
        Me.lblKLz.Text = "KLz / rz ="
        Me.lblKLz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKLz.Visible = False
        '
        'txtKLz
        '
        Me.txtKLz.BackColor = System.Drawing.Color.White
        Me.txtKLz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKLz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKLz.ForeColor = System.Drawing.Color.Black
        Me.txtKLz.Location = New System.Drawing.Point(186, 66)
        Me.txtKLz.Name = "txtKLz"
        Me.txtKLz.ReadOnly = True
        Me.txtKLz.Size = New System.Drawing.Size(44, 21)
        Me.txtKLz.TabIndex = 43
        Me.txtKLz.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtKLz.Visible = False
        '
        'btnGuardaDatos
        '
        Me.btnGuardaDatos.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnGuardaDatos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGuardaDatos.ForeColor = System.Drawing.Color.White
        Me.btnGuardaDatos.Location = New System.Drawing.Point(470, 390)
        Me.btnGuardaDatos.Name = "btnGuardaDatos"
        Me.btnGuardaDatos.Size = New System.Drawing.Size(110, 40)
        Me.btnGuardaDatos.TabIndex = 44
        Me.btnGuardaDatos.Text = "Guarda Datos"
        Me.btnGuardaDatos.UseVisualStyleBackColor = False
        Me.btnGuardaDatos.Visible = False
        '
        'lblEscoge
        '
        Me.lblEscoge.BackColor = System.Drawing.Color.Green
        Me.lblEscoge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEscoge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEscoge.ForeColor = System.Drawing.Color.White
        Me.lblEscoge.Location = New System.Drawing.Point(470, 438)
        Me.lblEscoge.Name = "lblEscoge"
        Me.lblEscoge.Size = New System.Drawing.Size(110, 35)
        Me.lblEscoge.TabIndex = 45
        Me.lblEscoge.Text = "Escoge un perfil de la tabla"
        Me.lblEscoge.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEscoge.Visible = False
        '
        'btnCalculaResistencia
        '
        Me.btnCalculaResistencia.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCalculaResistencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculaResistencia.ForeColor = System.Drawing.Color.White
        Me.btnCalculaResistencia.Location = New System.Drawing.Point(470, 485)
        Me.btnCalculaResistencia.Name = "btnCalculaResistencia"
        Me.btnCalculaResistencia.Size = New System.Drawing.Size(89, 50)
        Me.btnCalculaResistencia.TabIndex = 46
        Me.btnCalculaResistencia.Text = "Calcula Resistencia"
        Me.btnCalculaResistencia.UseVisualStyleBackColor = False
        Me.btnCalculaResistencia.Visible = False
        '
        'lblKLrEquivalente
        '
        Me.lblKLrEquivalente.BackColor = System.Drawing.Color.White
        Me.lblKLrEquivalente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKLrEquivalente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKLrEquivalente.ForeColor = System.Drawing.Color.Black
        Me.lblKLrEquivalente.Location = New System.Drawing.Point(225, 490)
        Me.lblKLrEquivalente.Name = "lblKLrEquivalente"
        Me.lblKLrEquivalente.Size = New System.Drawing.Size(232, 21)
        Me.lblKLrEquivalente.TabIndex = 47
        Me.lblKLrEquivalente.Text = "KL/r equivalente"
        Me.lblKLrEquivalente.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKLrEquivalente.Visible = False
        '
        'lblLetreroRc
        '
        Me.lblLetreroRc.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLetreroRc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroRc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroRc.ForeColor = System.Drawing.Color.White
        Me.lblLetreroRc.Location = New System.Drawing.Point(56, 613)
        Me.lblLetreroRc.Name = "lblLetreroRc"
        Me.lblLetreroRc.Size = New System.Drawing.Size(165, 39)
        Me.lblLetreroRc.TabIndex = 48
        Me.lblLetreroRc.Text = "Resistencia al Pandeo por Flexión"
        Me.lblLetreroRc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroRc.Visible = False
        '
        'lblRc
        '
        Me.lblRc.BackColor = System.Drawing.Color.White
        Me.lblRc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRc.ForeColor = System.Drawing.Color.Black
        Me.lblRc.Location = New System.Drawing.Point(226, 621)
        Me.lblRc.Name = "lblRc"
        Me.lblRc.Size = New System.Drawing.Size(40, 21)
        Me.lblRc.TabIndex = 49
        Me.lblRc.Text = "Rc ="
        Me.lblRc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRc.Visible = False
        '
        'txtRc
        '
        Me.txtRc.BackColor = System.Drawing.Color.White
        Me.txtRc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRc.ForeColor = System.Drawing.Color.Black
        Me.txtRc.Location = New System.Drawing.Point(269, 612)
        Me.txtRc.Name = "txtRc"
        Me.txtRc.ReadOnly = True
        Me.txtRc.Size = New System.Drawing.Size(71, 21)
        Me.txtRc.TabIndex = 50
        Me.txtRc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRc.Visible = False
        '
        'lblcmRc
        '
        Me.lblcmRc.BackColor = System.Drawing.Color.White
        Me.lblcmRc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRc.ForeColor = System.Drawing.Color.Black
        Me.lblcmRc.Location = New System.Drawing.Point(342, 612)
        Me.lblcmRc.Name = "lblcmRc"
        Me.lblcmRc.Size = New System.Drawing.Size(37, 21)
        Me.lblcmRc.TabIndex = 51
        Me.lblcmRc.Text = "Ton"
        Me.lblcmRc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRc.Visible = False
        '
        'txtRcInt
        '
        Me.txtRcInt.BackColor = System.Drawing.Color.White
        Me.txtRcInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRcInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRcInt.ForeColor = System.Drawing.Color.Black
        Me.txtRcInt.Location = New System.Drawing.Point(269, 634)
        Me.txtRcInt.Name = "txtRcInt"
        Me.txtRcInt.ReadOnly = True
        Me.txtRcInt.Size = New System.Drawing.Size(71, 21)
        Me.txtRcInt.TabIndex = 52
        Me.txtRcInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRcInt.Visible = False
        '
        'lblcmRcInt
        '
        Me.lblcmRcInt.BackColor = System.Drawing.Color.White
        Me.lblcmRcInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRcInt.ForeColor = System.Drawing.Color.Black
        Me.lblcmRcInt.Location = New System.Drawing.Point(342, 634)
        Me.lblcmRcInt.Name = "lblcmRcInt"
        Me.lblcmRcInt.Size = New System.Drawing.Size(37, 21)
        Me.lblcmRcInt.TabIndex = 53
        Me.lblcmRcInt.Text = "kN"
        Me.lblcmRcInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRcInt.Visible = False
        '
        'frmDatosLICompresion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1084, 662)
        Me.Controls.Add(Me.grbSeccion)
        Me.Controls.Add(Me.lblAcero)
        Me.Controls.Add(Me.lblFy)
        Me.Controls.Add(Me.lblFu)
        Me.Controls.Add(Me.pbxEjemplo)
        Me.Controls.Add(Me.pbxEjemploLI76)
        Me.Controls.Add(Me.pbxEjemploLI127)
        Me.Controls.Add(Me.lblEscogePerfil)
        Me.Controls.Add(Me.btnRCDF)
        Me.Controls.Add(Me.btnAISC)
        Me.Controls.Add(Me.lblLetrero)
        Me.Controls.Add(Me.gbxAlma)
        Me.Controls.Add(Me.gbxK)
        Me.Controls.Add(Me.gbxFx)
        Me.Controls.Add(Me.btnGuardaDatos)
        Me.Controls.Add(Me.lblEscoge)
        Me.Controls.Add(Me.btnCalculaResistencia)
        Me.Controls.Add(Me.lblKLrEquivalente)
        Me.Controls.Add(Me.lblLetreroRc)
        Me.Controls.Add(Me.lblRc)
        Me.Controls.Add(Me.txtRc)
        Me.Controls.Add(Me.lblcmRc)
        Me.Controls.Add(Me.txtRcInt)
        Me.Controls.Add(Me.lblcmRcInt)
        Me.Controls.Add(Me.gridTabla)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmDatosLICompresion"
        Me.Text = "Datos del ángulo LI a compresión"
        CType(Me.gridTabla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbSeccion.ResumeLayout(False)
        CType(Me.pbxEjemplo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxEjemploLI76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxEjemploLI127, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxAlma.ResumeLayout(False)
        Me.gbxAlma.PerformLayout()
        Me.gbxK.ResumeLayout(False)
        Me.gbxK.PerformLayout()
        Me.gbxFx.ResumeLayout(False)
        Me.gbxFx.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents gridTabla As System.Windows.Forms.DataGridView
    Friend WithEvents grbSeccion As System.Windows.Forms.GroupBox
    Friend WithEvents lblNombre As System.Windows.Forms.Label
    Friend WithEvents lblArea1 As System.Windows.Forms.Label
    Friend WithEvents lblArea As System.Windows.Forms.Label
    Friend WithEvents lblPeso1 As System.Windows.Forms.Label
    Friend WithEvents lblPeso As System.Windows.Forms.Label
    Friend WithEvents lblb1 As System.Windows.Forms.Label
    Friend WithEvents lblb As System.Windows.Forms.Label
    Friend WithEvents lbltp1 As System.Windows.Forms.Label
    Friend WithEvents lbltp As System.Windows.Forms.Label
    Friend WithEvents lblLamdaP1 As System.Windows.Forms.Label
    Friend WithEvents lblLamdaP As System.Windows.Forms.Label
    Friend WithEvents lblrx1 As System.Windows.Forms.Label
    Friend WithEvents lblrx As System.Windows.Forms.Label
    Friend WithEvents lblrz1 As System.Windows.Forms.Label
    Friend WithEvents lblrz As System.Windows.Forms.Label
    Friend WithEvents lblAcero As System.Windows.Forms.Label
    Friend WithEvents lblFy As System.Windows.Forms.Label
    Friend WithEvents lblFu As System.Windows.Forms.Label
    Friend WithEvents pbxEjemplo As System.Windows.Forms.PictureBox
    Friend WithEvents pbxEjemploLI76 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxEjemploLI127 As System.Windows.Forms.PictureBox
    Friend WithEvents lblEscogePerfil As System.Windows.Forms.Label
    Friend WithEvents btnRCDF As System.Windows.Forms.Button
    Friend WithEvents btnAISC As System.Windows.Forms.Button
    Friend WithEvents lblLetrero As System.Windows.Forms.Label
    Friend WithEvents gbxAlma As System.Windows.Forms.GroupBox
    Friend WithEvents rbtPlana As System.Windows.Forms.RadioButton
    Friend WithEvents rbtEspacio As System.Windows.Forms.RadioButton
    Friend WithEvents gbxK As System.Windows.Forms.GroupBox
    Friend WithEvents lblKx As System.Windows.Forms.Label
    Friend WithEvents txtKx As System.Windows.Forms.TextBox
    Friend WithEvents lblKz As System.Windows.Forms.Label
    Friend WithEvents txtKz As System.Windows.Forms.TextBox
    Friend WithEvents gbxFx As System.Windows.Forms.GroupBox
    Friend WithEvents lblLx As System.Windows.Forms.Label
    Friend WithEvents txtLx As System.Windows.Forms.TextBox
    Friend WithEvents lblKLx As System.Windows.Forms.Label
    Friend WithEvents txtKLx As System.Windows.Forms.TextBox
    Friend WithEvents lblLz As System.Windows.Forms.Label
    Friend WithEvents txtLz As System.Windows.Forms.TextBox
    Friend WithEvents lblKLz As System.Windows.Forms.Label
    Friend WithEvents txtKLz As System.Windows.Forms.TextBox
    Friend WithEvents btnGuardaDatos As System.Windows.Forms.Button
    Friend WithEvents lblEscoge As System.Windows.Forms.Label
    Friend WithEvents btnCalculaResistencia As System.Windows.Forms.Button
    Friend WithEvents lblKLrEquivalente As System.Windows.Forms.Label
    Friend WithEvents lblLetreroRc As System.Windows.Forms.Label
    Friend WithEvents lblRc As System.Windows.Forms.Label
    Friend WithEvents txtRc As System.Windows.Forms.TextBox
    Friend WithEvents lblcmRc As System.Windows.Forms.Label
    Friend WithEvents txtRcInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmRcInt As System.Windows.Forms.Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDatos3PLCortante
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDatos3PLCortante))
        Me.btnCalculaResistencia = New System.Windows.Forms.Button()
        Me.pbxSeccion = New System.Windows.Forms.PictureBox()
        Me.pbxEjemplo = New System.Windows.Forms.PictureBox()
        Me.lblVrSin = New System.Windows.Forms.Label()
        Me.lbltxtVrSin = New System.Windows.Forms.Label()
        Me.lblcmVrSin = New System.Windows.Forms.Label()
        Me.lblVrCon = New System.Windows.Forms.Label()
        Me.lbltxtVrCon = New System.Windows.Forms.Label()
        Me.lblcmVrCon = New System.Windows.Forms.Label()
        Me.lblResistenciaSin = New System.Windows.Forms.Label()
        Me.lblResistenciaCon = New System.Windows.Forms.Label()
        Me.lbla = New System.Windows.Forms.Label()
        Me.lblcma = New System.Windows.Forms.Label()
        Me.lblAnotaa = New System.Windows.Forms.Label()
        Me.txta = New System.Windows.Forms.TextBox()
        Me.lblTipoAlma = New System.Windows.Forms.Label()
        Me.txtTipoAlma = New System.Windows.Forms.TextBox()
        Me.btnGuardaa = New System.Windows.Forms.Button()
        Me.lblResistenciaTension = New System.Windows.Forms.Label()
        Me.lblVrT = New System.Windows.Forms.Label()
        Me.lbltxtVrT = New System.Windows.Forms.Label()
        Me.lblcmVrT = New System.Windows.Forms.Label()
        Me.lblTipoPatin = New System.Windows.Forms.Label()
        Me.txtTipoPatin = New System.Windows.Forms.TextBox()
        Me.btnCalculaPropiedades = New System.Windows.Forms.Button()
        Me.lblDimensiones = New System.Windows.Forms.Label()
        Me.rbtnCon = New System.Windows.Forms.RadioButton()
        Me.rbtnSin = New System.Windows.Forms.RadioButton()
        Me.lblTiene = New System.Windows.Forms.Label()
        Me.grbSeccion = New System.Windows.Forms.GroupBox()
        Me.lblAreaAlma2 = New System.Windows.Forms.Label()
        Me.lblAreaAlma = New System.Windows.Forms.Label()
        Me.lblAreaAlma1 = New System.Windows.Forms.Label()
        Me.lblht = New System.Windows.Forms.Label()
        Me.lblht1 = New System.Windows.Forms.Label()
        Me.lblAtotal2 = New System.Windows.Forms.Label()
        Me.lblAtotal = New System.Windows.Forms.Label()
        Me.lblAtotal1 = New System.Windows.Forms.Label()
        Me.lblNombre = New System.Windows.Forms.Label()
        Me.grbMedidas = New System.Windows.Forms.GroupBox()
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
        Me.pbx3PL = New System.Windows.Forms.PictureBox()
        Me.lbltxtVrTInt = New System.Windows.Forms.Label()
        Me.lblcmVrTInt = New System.Windows.Forms.Label()
        Me.lbltxtVrConInt = New System.Windows.Forms.Label()
        Me.lblcmVrConInt = New System.Windows.Forms.Label()
        Me.lbltxtVrSinInt = New System.Windows.Forms.Label()
        Me.lblcmVrSinInt = New System.Windows.Forms.Label()
        Me.lblFy = New System.Windows.Forms.Label()
        Me.lblFu = New System.Windows.Forms.Label()
        Me.gbxAcero = New System.Windows.Forms.GroupBox()
        Me.rbtnA572 = New System.Windows.Forms.RadioButton()
        Me.rbtnA36 = New System.Windows.Forms.RadioButton()
        Me.btnAISC = New System.Windows.Forms.Button()
        Me.btnRCDF = New System.Windows.Forms.Button()
        Me.lblEscogeEspecificacion = New System.Windows.Forms.Label()
        Me.lblLetreroAcero = New System.Windows.Forms.Label()
        CType(Me.pbxSeccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxEjemplo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbSeccion.SuspendLayout()
        Me.grbMedidas.SuspendLayout()
        CType(Me.pbx3PL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxAcero.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCalculaResistencia
        '
        Me.btnCalculaResistencia.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCalculaResistencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculaResistencia.ForeColor = System.Drawing.Color.White
        Me.btnCalculaResistencia.Location = New System.Drawing.Point(650, 511)
        Me.btnCalculaResistencia.Name = "btnCalculaResistencia"
        Me.btnCalculaResistencia.Size = New System.Drawing.Size(141, 57)
        Me.btnCalculaResistencia.TabIndex = 3
        Me.btnCalculaResistencia.Text = "Calcula Resistencia a Cortante"
        Me.btnCalculaResistencia.UseVisualStyleBackColor = False
        Me.btnCalculaResistencia.Visible = False
        '
        'pbxSeccion
        '
        Me.pbxSeccion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxSeccion.Image = CType(resources.GetObject("pbxSeccion.Image"), System.Drawing.Image)
        Me.pbxSeccion.Location = New System.Drawing.Point(3, 408)
        Me.pbxSeccion.Name = "pbxSeccion"
        Me.pbxSeccion.Size = New System.Drawing.Size(10, 10)
        Me.pbxSeccion.TabIndex = 23
        Me.pbxSeccion.TabStop = False
        Me.pbxSeccion.Visible = False
        '
        'pbxEjemplo
        '
        Me.pbxEjemplo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxEjemplo.Image = CType(resources.GetObject("pbxEjemplo.Image"), System.Drawing.Image)
        Me.pbxEjemplo.Location = New System.Drawing.Point(472, 245)
        Me.pbxEjemplo.Name = "pbxEjemplo"
        Me.pbxEjemplo.Size = New System.Drawing.Size(544, 231)
        Me.pbxEjemplo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxEjemplo.TabIndex = 69
        Me.pbxEjemplo.TabStop = False
        Me.pbxEjemplo.WaitOnLoad = True
        '
        'lblVrSin
        '
        Me.lblVrSin.BackColor = System.Drawing.Color.White
        Me.lblVrSin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVrSin.Location = New System.Drawing.Point(241, 350)
        Me.lblVrSin.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblVrSin.Name = "lblVrSin"
        Me.lblVrSin.Size = New System.Drawing.Size(40, 21)
        Me.lblVrSin.TabIndex = 73
        Me.lblVrSin.Text = "Vr ="
        Me.lblVrSin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVrSin.Visible = False
        '
        'lbltxtVrSin
        '
        Me.lbltxtVrSin.BackColor = System.Drawing.Color.White
        Me.lbltxtVrSin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltxtVrSin.Location = New System.Drawing.Point(282, 340)
        Me.lbltxtVrSin.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltxtVrSin.Name = "lbltxtVrSin"
        Me.lbltxtVrSin.Size = New System.Drawing.Size(66, 21)
        Me.lbltxtVrSin.TabIndex = 74
        Me.lbltxtVrSin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbltxtVrSin.Visible = False
        '
        'lblcmVrSin
        '
        Me.lblcmVrSin.BackColor = System.Drawing.Color.White
        Me.lblcmVrSin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmVrSin.Location = New System.Drawing.Point(350, 340)
        Me.lblcmVrSin.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmVrSin.Name = "lblcmVrSin"
        Me.lblcmVrSin.Size = New System.Drawing.Size(45, 21)
        Me.lblcmVrSin.TabIndex = 75
        Me.lblcmVrSin.Text = "Ton"
        Me.lblcmVrSin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmVrSin.Visible = False
        '
        'lblVrCon
        '
        Me.lblVrCon.BackColor = System.Drawing.Color.White
        Me.lblVrCon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVrCon.Location = New System.Drawing.Point(241, 437)
        Me.lblVrCon.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblVrCon.Name = "lblVrCon"
        Me.lblVrCon.Size = New System.Drawing.Size(40, 21)
        Me.lblVrCon.TabIndex = 76
        Me.lblVrCon.Text = "Vr ="
        Me.lblVrCon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVrCon.Visible = False
        '
        'lbltxtVrCon
        '
        Me.lbltxtVrCon.BackColor = System.Drawing.Color.White
        Me.lbltxtVrCon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltxtVrCon.Location = New System.Drawing.Point(282, 427)
        Me.lbltxtVrCon.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltxtVrCon.Name = "lbltxtVrCon"
        Me.lbltxtVrCon.Size = New System.Drawing.Size(66, 21)
        Me.lbltxtVrCon.TabIndex = 77
        Me.lbltxtVrCon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbltxtVrCon.Visible = False
        '
        'lblcmVrCon
        '
        Me.lblcmVrCon.BackColor = System.Drawing.Color.White
        Me.lblcmVrCon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmVrCon.Location = New System.Drawing.Point(349, 427)
        Me.lblcmVrCon.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmVrCon.Name = "lblcmVrCon"
        Me.lblcmVrCon.Size = New System.Drawing.Size(45, 21)
        Me.lblcmVrCon.TabIndex = 78
        Me.lblcmVrCon.Text = "Ton"
        Me.lblcmVrCon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmVrCon.Visible = False
        '
        'lblResistenciaSin
        '
        Me.lblResistenciaSin.BackColor = System.Drawing.Color.Olive
        Me.lblResistenciaSin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblResistenciaSin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResistenciaSin.ForeColor = System.Drawing.Color.White
        Me.lblResistenciaSin.Location = New System.Drawing.Point(199, 308)
        Me.lblResistenciaSin.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblResistenciaSin.Name = "lblResistenciaSin"
        Me.lblResistenciaSin.Size = New System.Drawing.Size(250, 24)
        Me.lblResistenciaSin.TabIndex = 80
        Me.lblResistenciaSin.Text = "Resistencia a Cortante sin atiesadores"
        Me.lblResistenciaSin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblResistenciaSin.Visible = False
        '
        'lblResistenciaCon
        '
        Me.lblResistenciaCon.BackColor = System.Drawing.Color.Olive
        Me.lblResistenciaCon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblResistenciaCon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResistenciaCon.ForeColor = System.Drawing.Color.White
        Me.lblResistenciaCon.Location = New System.Drawing.Point(200, 392)
        Me.lblResistenciaCon.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblResistenciaCon.Name = "lblResistenciaCon"
        Me.lblResistenciaCon.Size = New System.Drawing.Size(249, 24)
        Me.lblResistenciaCon.TabIndex = 81
        Me.lblResistenciaCon.Text = "Resistencia a Cortante con atiesadores"
        Me.lblResistenciaCon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblResistenciaCon.Visible = False
        '
        'lbla
        '
        Me.lbla.BackColor = System.Drawing.Color.White
        Me.lbla.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbla.Location = New System.Drawing.Point(792, 179)
        Me.lbla.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbla.Name = "lbla"
        Me.lbla.Size = New System.Drawing.Size(34, 21)
        Me.lbla.TabIndex = 86
        Me.lbla.Text = "a ="
        Me.lbla.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbla.Visible = False
        '
        'lblcma
        '
        Me.lblcma.BackColor = System.Drawing.Color.White
        Me.lblcma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcma.Location = New System.Drawing.Point(880, 179)
        Me.lblcma.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcma.Name = "lblcma"
        Me.lblcma.Size = New System.Drawing.Size(30, 21)
        Me.lblcma.TabIndex = 89
        Me.lblcma.Text = "cm"
        Me.lblcma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcma.Visible = False
        '
        'lblAnotaa
        '
        Me.lblAnotaa.BackColor = System.Drawing.Color.Green
        Me.lblAnotaa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAnotaa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnotaa.ForeColor = System.Drawing.Color.White
        Me.lblAnotaa.Location = New System.Drawing.Point(792, 111)
        Me.lblAnotaa.Name = "lblAnotaa"
        Me.lblAnotaa.Size = New System.Drawing.Size(212, 42)
        Me.lblAnotaa.TabIndex = 102
        Me.lblAnotaa.Text = "Anota la separación entre atiesadores   ""a"""
        Me.lblAnotaa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnotaa.Visible = False
        '
        'txta
        '
        Me.txta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txta.Location = New System.Drawing.Point(828, 179)
        Me.txta.Name = "txta"
        Me.txta.Size = New System.Drawing.Size(50, 21)
        Me.txta.TabIndex = 5
        Me.txta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txta.Visible = False
        '
        'lblTipoAlma
        '
        Me.lblTipoAlma.BackColor = System.Drawing.Color.White
        Me.lblTipoAlma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTipoAlma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoAlma.Location = New System.Drawing.Point(223, 237)
        Me.lblTipoAlma.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTipoAlma.Name = "lblTipoAlma"
        Me.lblTipoAlma.Size = New System.Drawing.Size(110, 24)
        Me.lblTipoAlma.TabIndex = 114
        Me.lblTipoAlma.Text = "Tipo de Alma"
        Me.lblTipoAlma.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblTipoAlma.Visible = False
        '
        'txtTipoAlma
        '
        Me.txtTipoAlma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTipoAlma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoAlma.Location = New System.Drawing.Point(223, 264)
        Me.txtTipoAlma.Name = "txtTipoAlma"
        Me.txtTipoAlma.Size = New System.Drawing.Size(110, 22)
        Me.txtTipoAlma.TabIndex = 115
        Me.txtTipoAlma.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtTipoAlma.Visible = False
        '
        'btnGuardaa
        '
        Me.btnGuardaa.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnGuardaa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGuardaa.ForeColor = System.Drawing.Color.White
        Me.btnGuardaa.Location = New System.Drawing.Point(920, 170)
        Me.btnGuardaa.Name = "btnGuardaa"
        Me.btnGuardaa.Size = New System.Drawing.Size(84, 41)
        Me.btnGuardaa.TabIndex = 116
        Me.btnGuardaa.Text = "Guarda ""a"""
        Me.btnGuardaa.UseVisualStyleBackColor = False
        Me.btnGuardaa.Visible = False
        '
        'lblResistenciaTension
        '
        Me.lblResistenciaTension.BackColor = System.Drawing.Color.Red
        Me.lblResistenciaTension.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblResistenciaTension.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResistenciaTension.ForeColor = System.Drawing.Color.White
        Me.lblResistenciaTension.Location = New System.Drawing.Point(219, 483)
        Me.lblResistenciaTension.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblResistenciaTension.Name = "lblResistenciaTension"
        Me.lblResistenciaTension.Size = New System.Drawing.Size(240, 44)
        Me.lblResistenciaTension.TabIndex = 124
        Me.lblResistenciaTension.Text = "Resistencia a Cortante considerando la acción del campo de Tensión"
        Me.lblResistenciaTension.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblResistenciaTension.Visible = False
        '
        'lblVrT
        '
        Me.lblVrT.BackColor = System.Drawing.Color.White
        Me.lblVrT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVrT.Location = New System.Drawing.Point(256, 548)
        Me.lblVrT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblVrT.Name = "lblVrT"
        Me.lblVrT.Size = New System.Drawing.Size(40, 21)
        Me.lblVrT.TabIndex = 121
        Me.lblVrT.Text = "Vr ="
        Me.lblVrT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVrT.Visible = False
        '
        'lbltxtVrT
        '
        Me.lbltxtVrT.BackColor = System.Drawing.Color.White
        Me.lbltxtVrT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltxtVrT.Location = New System.Drawing.Point(297, 539)
        Me.lbltxtVrT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltxtVrT.Name = "lbltxtVrT"
        Me.lbltxtVrT.Size = New System.Drawing.Size(66, 21)
        Me.lbltxtVrT.TabIndex = 122
        Me.lbltxtVrT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbltxtVrT.Visible = False
        '
        'lblcmVrT
        '
        Me.lblcmVrT.BackColor = System.Drawing.Color.White
        Me.lblcmVrT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmVrT.Location = New System.Drawing.Point(364, 539)
        Me.lblcmVrT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmVrT.Name = "lblcmVrT"
        Me.lblcmVrT.Size = New System.Drawing.Size(45, 21)
        Me.lblcmVrT.TabIndex = 123
        Me.lblcmVrT.Text = "Ton"
        Me.lblcmVrT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmVrT.Visible = False
        '
        'lblTipoPatin
        '
        Me.lblTipoPatin.BackColor = System.Drawing.Color.White
        Me.lblTipoPatin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTipoPatin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoPatin.Location = New System.Drawing.Point(341, 237)
        Me.lblTipoPatin.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTipoPatin.Name = "lblTipoPatin"
        Me.lblTipoPatin.Size = New System.Drawing.Size(110, 24)
        Me.lblTipoPatin.TabIndex = 125
        Me.lblTipoPatin.Text = "Tipo de Patín"
        Me.lblTipoPatin.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblTipoPatin.Visible = False
        '
        'txtTipoPatin
        '
        Me.txtTipoPatin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTipoPatin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoPatin.Location = New System.Drawing.Point(341, 264)
        Me.txtTipoPatin.Name = "txtTipoPatin"
        Me.txtTipoPatin.Size = New System.Drawing.Size(110, 22)
        Me.txtTipoPatin.TabIndex = 126
        Me.txtTipoPatin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtTipoPatin.Visible = False
        '
        'btnCalculaPropiedades
        '
        Me.btnCalculaPropiedades.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCalculaPropiedades.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculaPropiedades.ForeColor = System.Drawing.Color.White
        Me.btnCalculaPropiedades.Location = New System.Drawing.Point(28, 387)
        Me.btnCalculaPropiedades.Name = "btnCalculaPropiedades"
        Me.btnCalculaPropiedades.Size = New System.Drawing.Size(124, 60)
        Me.btnCalculaPropiedades.TabIndex = 127
        Me.btnCalculaPropiedades.Text = "Calcula Propiedades de la sección"
        Me.btnCalculaPropiedades.UseVisualStyleBackColor = False
        Me.btnCalculaPropiedades.Visible = False
        '
        'lblDimensiones
        '
        Me.lblDimensiones.BackColor = System.Drawing.Color.Green
        Me.lblDimensiones.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDimensiones.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDimensiones.ForeColor = System.Drawing.Color.White
        Me.lblDimensiones.Location = New System.Drawing.Point(13, 323)
        Me.lblDimensiones.Name = "lblDimensiones"
        Me.lblDimensiones.Size = New System.Drawing.Size(160, 49)
        Me.lblDimensiones.TabIndex = 128
        Me.lblDimensiones.Text = "Anota las dimensiones de la sección"
        Me.lblDimensiones.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDimensiones.Visible = False
        '
        'rbtnCon
        '
        Me.rbtnCon.BackColor = System.Drawing.Color.Olive
        Me.rbtnCon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtnCon.ForeColor = System.Drawing.Color.White
        Me.rbtnCon.Location = New System.Drawing.Point(601, 162)
        Me.rbtnCon.Name = "rbtnCon"
        Me.rbtnCon.Size = New System.Drawing.Size(137, 40)
        Me.rbtnCon.TabIndex = 136
        Me.rbtnCon.Text = "Con atiesadores"
        Me.rbtnCon.UseVisualStyleBackColor = False
        Me.rbtnCon.Visible = False
        '
        'rbtnSin
        '
        Me.rbtnSin.BackColor = System.Drawing.Color.Olive
        Me.rbtnSin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtnSin.ForeColor = System.Drawing.Color.White
        Me.rbtnSin.Location = New System.Drawing.Point(461, 164)
        Me.rbtnSin.Name = "rbtnSin"
        Me.rbtnSin.Size = New System.Drawing.Size(129, 40)
        Me.rbtnSin.TabIndex = 0
        Me.rbtnSin.Text = "Sin atiesadores"
        Me.rbtnSin.UseVisualStyleBackColor = False
        Me.rbtnSin.Visible = False
        '
        'lblTiene
        '
        Me.lblTiene.BackColor = System.Drawing.Color.Green
        Me.lblTiene.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTiene.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTiene.ForeColor = System.Drawing.Color.White
        Me.lblTiene.Location = New System.Drawing.Point(535, 103)
        Me.lblTiene.Name = "lblTiene"
        Me.lblTiene.Size = New System.Drawing.Size(161, 42)
        Me.lblTiene.TabIndex = 136
        Me.lblTiene.Text = "Seleciona si tiene o no atiesadores la viga"
        Me.lblTiene.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTiene.Visible = False
        '
        'grbSeccion
        '
        Me.grbSeccion.BackColor = System.Drawing.Color.Black
        Me.grbSeccion.Controls.Add(Me.lblAreaAlma2)
        Me.grbSeccion.Controls.Add(Me.lblAreaAlma)
        Me.grbSeccion.Controls.Add(Me.lblAreaAlma1)
        Me.grbSeccion.Controls.Add(Me.lblht)
        Me.grbSeccion.Controls.Add(Me.lblht1)
        Me.grbSeccion.Controls.Add(Me.lblAtotal2)
        Me.grbSeccion.Controls.Add(Me.lblAtotal)
        Me.grbSeccion.Controls.Add(Me.lblAtotal1)
        Me.grbSeccion.Controls.Add(Me.lblNombre)
        Me.grbSeccion.ForeColor = System.Drawing.Color.White
        Me.grbSeccion.Location = New System.Drawing.Point(3, 465)
        Me.grbSeccion.Margin = New System.Windows.Forms.Padding(4)
        Me.grbSeccion.Name = "grbSeccion"
        Me.grbSeccion.Padding = New System.Windows.Forms.Padding(4)
        Me.grbSeccion.Size = New System.Drawing.Size(201, 129)
        Me.grbSeccion.TabIndex = 137
        Me.grbSeccion.TabStop = False
        Me.grbSeccion.Text = "Propiedades sección"
        Me.grbSeccion.Visible = False
        '
        'lblAreaAlma2
        '
        Me.lblAreaAlma2.BackColor = System.Drawing.Color.White
        Me.lblAreaAlma2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAreaAlma2.ForeColor = System.Drawing.Color.Black
        Me.lblAreaAlma2.Location = New System.Drawing.Point(148, 69)
        Me.lblAreaAlma2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAreaAlma2.Name = "lblAreaAlma2"
        Me.lblAreaAlma2.Size = New System.Drawing.Size(41, 24)
        Me.lblAreaAlma2.TabIndex = 46
        Me.lblAreaAlma2.Text = "cm2"
        Me.lblAreaAlma2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAreaAlma
        '
        Me.lblAreaAlma.BackColor = System.Drawing.Color.White
        Me.lblAreaAlma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAreaAlma.ForeColor = System.Drawing.Color.Black
        Me.lblAreaAlma.Location = New System.Drawing.Point(84, 69)
        Me.lblAreaAlma.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAreaAlma.Name = "lblAreaAlma"
        Me.lblAreaAlma.Size = New System.Drawing.Size(65, 24)
        Me.lblAreaAlma.TabIndex = 45
        Me.lblAreaAlma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAreaAlma1
        '
        Me.lblAreaAlma1.BackColor = System.Drawing.Color.White
        Me.lblAreaAlma1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAreaAlma1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAreaAlma1.ForeColor = System.Drawing.Color.Black
        Me.lblAreaAlma1.Location = New System.Drawing.Point(8, 69)
        Me.lblAreaAlma1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAreaAlma1.Name = "lblAreaAlma1"
        Me.lblAreaAlma1.Size = New System.Drawing.Size(78, 24)
        Me.lblAreaAlma1.TabIndex = 44
        Me.lblAreaAlma1.Text = "Area alma"
        Me.lblAreaAlma1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblht
        '
        Me.lblht.BackColor = System.Drawing.Color.White
        Me.lblht.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblht.ForeColor = System.Drawing.Color.Black
        Me.lblht.Location = New System.Drawing.Point(84, 92)
        Me.lblht.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblht.Name = "lblht"
        Me.lblht.Size = New System.Drawing.Size(105, 24)
        Me.lblht.TabIndex = 30
        Me.lblht.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblht1
        '
        Me.lblht1.BackColor = System.Drawing.Color.White
        Me.lblht1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblht1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblht1.ForeColor = System.Drawing.Color.Black
        Me.lblht1.Location = New System.Drawing.Point(8, 92)
        Me.lblht1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblht1.Name = "lblht1"
        Me.lblht1.Size = New System.Drawing.Size(78, 24)
        Me.lblht1.TabIndex = 29
        Me.lblht1.Text = "h / ta"
        Me.lblht1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAtotal2
        '
        Me.lblAtotal2.BackColor = System.Drawing.Color.White
        Me.lblAtotal2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAtotal2.ForeColor = System.Drawing.Color.Black
        Me.lblAtotal2.Location = New System.Drawing.Point(148, 46)
        Me.lblAtotal2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAtotal2.Name = "lblAtotal2"
        Me.lblAtotal2.Size = New System.Drawing.Size(41, 24)
        Me.lblAtotal2.TabIndex = 25
        Me.lblAtotal2.Text = "cm2"
        Me.lblAtotal2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAtotal
        '
        Me.lblAtotal.BackColor = System.Drawing.Color.White
        Me.lblAtotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAtotal.ForeColor = System.Drawing.Color.Black
        Me.lblAtotal.Location = New System.Drawing.Point(84, 46)
        Me.lblAtotal.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAtotal.Name = "lblAtotal"
        Me.lblAtotal.Size = New System.Drawing.Size(65, 24)
        Me.lblAtotal.TabIndex = 24
        Me.lblAtotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAtotal1
        '
        Me.lblAtotal1.BackColor = System.Drawing.Color.White
        Me.lblAtotal1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAtotal1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAtotal1.ForeColor = System.Drawing.Color.Black
        Me.lblAtotal1.Location = New System.Drawing.Point(8, 46)
        Me.lblAtotal1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAtotal1.Name = "lblAtotal1"
        Me.lblAtotal1.Size = New System.Drawing.Size(78, 24)
        Me.lblAtotal1.TabIndex = 23
        Me.lblAtotal1.Text = "Area total"
        Me.lblAtotal1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNombre
        '
        Me.lblNombre.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblNombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNombre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.139131!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNombre.ForeColor = System.Drawing.Color.Black
        Me.lblNombre.Location = New System.Drawing.Point(8, 23)
        Me.lblNombre.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Size = New System.Drawing.Size(181, 24)
        Me.lblNombre.TabIndex = 13
        Me.lblNombre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbMedidas
        '
        Me.grbMedidas.BackColor = System.Drawing.Color.Black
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
        Me.grbMedidas.Location = New System.Drawing.Point(13, 185)
        Me.grbMedidas.Name = "grbMedidas"
        Me.grbMedidas.Size = New System.Drawing.Size(162, 119)
        Me.grbMedidas.TabIndex = 138
        Me.grbMedidas.TabStop = False
        Me.grbMedidas.Text = "Dimensiones"
        Me.grbMedidas.Visible = False
        '
        'txtta
        '
        Me.txtta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtta.ForeColor = System.Drawing.Color.Black
        Me.txtta.Location = New System.Drawing.Point(50, 88)
        Me.txtta.Name = "txtta"
        Me.txtta.Size = New System.Drawing.Size(68, 21)
        Me.txtta.TabIndex = 4
        Me.txtta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtd
        '
        Me.txtd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtd.ForeColor = System.Drawing.Color.Black
        Me.txtd.Location = New System.Drawing.Point(50, 66)
        Me.txtd.Name = "txtd"
        Me.txtd.Size = New System.Drawing.Size(68, 21)
        Me.txtd.TabIndex = 3
        Me.txtd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txttp
        '
        Me.txttp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttp.ForeColor = System.Drawing.Color.Black
        Me.txttp.Location = New System.Drawing.Point(50, 44)
        Me.txttp.Name = "txttp"
        Me.txttp.Size = New System.Drawing.Size(68, 21)
        Me.txttp.TabIndex = 2
        Me.txttp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtb
        '
        Me.txtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtb.ForeColor = System.Drawing.Color.Black
        Me.txtb.Location = New System.Drawing.Point(50, 22)
        Me.txtb.Name = "txtb"
        Me.txtb.Size = New System.Drawing.Size(68, 21)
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
        Me.lbltp2.Size = New System.Drawing.Size(35, 21)
        Me.lbltp2.TabIndex = 58
        Me.lbltp2.Text = "cm"
        Me.lbltp2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblta2
        '
        Me.lblta2.BackColor = System.Drawing.Color.White
        Me.lblta2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblta2.ForeColor = System.Drawing.Color.Black
        Me.lblta2.Location = New System.Drawing.Point(117, 88)
        Me.lblta2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblta2.Name = "lblta2"
        Me.lblta2.Size = New System.Drawing.Size(35, 21)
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
        Me.lblb1.Size = New System.Drawing.Size(43, 21)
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
        Me.lblb2.Size = New System.Drawing.Size(35, 21)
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
        Me.lbld2.Size = New System.Drawing.Size(35, 21)
        Me.lbld2.TabIndex = 61
        Me.lbld2.Text = "cm"
        Me.lbld2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblta1
        '
        Me.lblta1.BackColor = System.Drawing.Color.White
        Me.lblta1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblta1.ForeColor = System.Drawing.Color.Black
        Me.lblta1.Location = New System.Drawing.Point(8, 88)
        Me.lblta1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblta1.Name = "lblta1"
        Me.lblta1.Size = New System.Drawing.Size(43, 21)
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
        Me.lbltp1.Size = New System.Drawing.Size(43, 21)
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
        Me.lbld1.Size = New System.Drawing.Size(43, 21)
        Me.lbld1.TabIndex = 59
        Me.lbld1.Text = "d"
        Me.lbld1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbx3PL
        '
        Me.pbx3PL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbx3PL.Image = CType(resources.GetObject("pbx3PL.Image"), System.Drawing.Image)
        Me.pbx3PL.Location = New System.Drawing.Point(14, 11)
        Me.pbx3PL.Name = "pbx3PL"
        Me.pbx3PL.Size = New System.Drawing.Size(159, 159)
        Me.pbx3PL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbx3PL.TabIndex = 139
        Me.pbx3PL.TabStop = False
        '
        'lbltxtVrTInt
        '
        Me.lbltxtVrTInt.BackColor = System.Drawing.Color.White
        Me.lbltxtVrTInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltxtVrTInt.Location = New System.Drawing.Point(297, 561)
        Me.lbltxtVrTInt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltxtVrTInt.Name = "lbltxtVrTInt"
        Me.lbltxtVrTInt.Size = New System.Drawing.Size(66, 21)
        Me.lbltxtVrTInt.TabIndex = 140
        Me.lbltxtVrTInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbltxtVrTInt.Visible = False
        '
        'lblcmVrTInt
        '
        Me.lblcmVrTInt.BackColor = System.Drawing.Color.White
        Me.lblcmVrTInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmVrTInt.Location = New System.Drawing.Point(364, 561)
        Me.lblcmVrTInt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmVrTInt.Name = "lblcmVrTInt"
        Me.lblcmVrTInt.Size = New System.Drawing.Size(45, 21)
        Me.lblcmVrTInt.TabIndex = 141
        Me.lblcmVrTInt.Text = "kN"
        Me.lblcmVrTInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmVrTInt.Visible = False
        '
        'lbltxtVrConInt
        '
        Me.lbltxtVrConInt.BackColor = System.Drawing.Color.White
        Me.lbltxtVrConInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltxtVrConInt.Location = New System.Drawing.Point(282, 449)
        Me.lbltxtVrConInt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltxtVrConInt.Name = "lbltxtVrConInt"
        Me.lbltxtVrConInt.Size = New System.Drawing.Size(66, 21)
        Me.lbltxtVrConInt.TabIndex = 142
        Me.lbltxtVrConInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbltxtVrConInt.Visible = False
        '
        'lblcmVrConInt
        '
        Me.lblcmVrConInt.BackColor = System.Drawing.Color.White
        Me.lblcmVrConInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmVrConInt.Location = New System.Drawing.Point(349, 449)
        Me.lblcmVrConInt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmVrConInt.Name = "lblcmVrConInt"
        Me.lblcmVrConInt.Size = New System.Drawing.Size(45, 21)
        Me.lblcmVrConInt.TabIndex = 143
        Me.lblcmVrConInt.Text = "kN"
        Me.lblcmVrConInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmVrConInt.Visible = False
        '
        'lbltxtVrSinInt
        '
        Me.lbltxtVrSinInt.BackColor = System.Drawing.Color.White
        Me.lbltxtVrSinInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltxtVrSinInt.Location = New System.Drawing.Point(282, 362)
        Me.lbltxtVrSinInt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltxtVrSinInt.Name = "lbltxtVrSinInt"
        Me.lbltxtVrSinInt.Size = New System.Drawing.Size(66, 21)
        Me.lbltxtVrSinInt.TabIndex = 199
        Me.lbltxtVrSinInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbltxtVrSinInt.Visible = False
        '
        'lblcmVrSinInt
        '
        Me.lblcmVrSinInt.BackColor = System.Drawing.Color.White
        Me.lblcmVrSinInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmVrSinInt.Location = New System.Drawing.Point(350, 362)
        Me.lblcmVrSinInt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmVrSinInt.Name = "lblcmVrSinInt"
        Me.lblcmVrSinInt.Size = New System.Drawing.Size(45, 21)
        Me.lblcmVrSinInt.TabIndex = 200
        Me.lblcmVrSinInt.Text = "kN"
        Me.lblcmVrSinInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmVrSinInt.Visible = False
        '
        'lblFy
        '
        Me.lblFy.BackColor = System.Drawing.Color.White
        Me.lblFy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFy.Location = New System.Drawing.Point(692, 27)
        Me.lblFy.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblFy.Name = "lblFy"
        Me.lblFy.Size = New System.Drawing.Size(175, 24)
        Me.lblFy.TabIndex = 202
        Me.lblFy.Text = "Fy = 3,515 kg/cm2  (345 MPa)"
        Me.lblFy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFu
        '
        Me.lblFu.BackColor = System.Drawing.Color.White
        Me.lblFu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFu.Location = New System.Drawing.Point(692, 54)
        Me.lblFu.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblFu.Name = "lblFu"
        Me.lblFu.Size = New System.Drawing.Size(175, 24)
        Me.lblFu.TabIndex = 277
        Me.lblFu.Text = "Fu = 4,570 kg/cm2 (450 MPa)"
        Me.lblFu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gbxAcero
        '
        Me.gbxAcero.BackColor = System.Drawing.Color.Olive
        Me.gbxAcero.Controls.Add(Me.rbtnA572)
        Me.gbxAcero.Controls.Add(Me.rbtnA36)
        Me.gbxAcero.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxAcero.ForeColor = System.Drawing.Color.White
        Me.gbxAcero.Location = New System.Drawing.Point(512, 30)
        Me.gbxAcero.Name = "gbxAcero"
        Me.gbxAcero.Size = New System.Drawing.Size(166, 47)
        Me.gbxAcero.TabIndex = 278
        Me.gbxAcero.TabStop = False
        Me.gbxAcero.Text = "Acero"
        '
        'rbtnA572
        '
        Me.rbtnA572.AutoSize = True
        Me.rbtnA572.BackColor = System.Drawing.Color.White
        Me.rbtnA572.ForeColor = System.Drawing.Color.Black
        Me.rbtnA572.Location = New System.Drawing.Point(67, 20)
        Me.rbtnA572.Name = "rbtnA572"
        Me.rbtnA572.Size = New System.Drawing.Size(90, 19)
        Me.rbtnA572.TabIndex = 1
        Me.rbtnA572.Text = "A-529 Gr 50"
        Me.rbtnA572.UseVisualStyleBackColor = False
        '
        'rbtnA36
        '
        Me.rbtnA36.AutoSize = True
        Me.rbtnA36.BackColor = System.Drawing.Color.White
        Me.rbtnA36.ForeColor = System.Drawing.Color.Black
        Me.rbtnA36.Location = New System.Drawing.Point(9, 20)
        Me.rbtnA36.Name = "rbtnA36"
        Me.rbtnA36.Size = New System.Drawing.Size(50, 19)
        Me.rbtnA36.TabIndex = 0
        Me.rbtnA36.Text = "A-36"
        Me.rbtnA36.UseVisualStyleBackColor = False
        '
        'btnAISC
        '
        Me.btnAISC.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAISC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAISC.ForeColor = System.Drawing.Color.White
        Me.btnAISC.Location = New System.Drawing.Point(337, 160)
        Me.btnAISC.Name = "btnAISC"
        Me.btnAISC.Size = New System.Drawing.Size(72, 45)
        Me.btnAISC.TabIndex = 282
        Me.btnAISC.Text = "AISC 2016"
        Me.btnAISC.UseVisualStyleBackColor = False
        Me.btnAISC.Visible = False
        '
        'btnRCDF
        '
        Me.btnRCDF.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnRCDF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRCDF.ForeColor = System.Drawing.Color.White
        Me.btnRCDF.Location = New System.Drawing.Point(241, 162)
        Me.btnRCDF.Name = "btnRCDF"
        Me.btnRCDF.Size = New System.Drawing.Size(72, 45)
        Me.btnRCDF.TabIndex = 281
        Me.btnRCDF.Text = "NTC 2017"
        Me.btnRCDF.UseVisualStyleBackColor = False
        Me.btnRCDF.Visible = False
        '
        'lblEscogeEspecificacion
        '
        Me.lblEscogeEspecificacion.BackColor = System.Drawing.Color.Green
        Me.lblEscogeEspecificacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEscogeEspecificacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEscogeEspecificacion.ForeColor = System.Drawing.Color.White
        Me.lblEscogeEspecificacion.Location = New System.Drawing.Point(246, 94)
        Me.lblEscogeEspecificacion.Name = "lblEscogeEspecificacion"
        Me.lblEscogeEspecificacion.Size = New System.Drawing.Size(180, 41)
        Me.lblEscogeEspecificacion.TabIndex = 280
        Me.lblEscogeEspecificacion.Text = "Escoge la Especificación con la que quieres trabajar"
        Me.lblEscogeEspecificacion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEscogeEspecificacion.Visible = False
        '
        'lblLetreroAcero
        '
        Me.lblLetreroAcero.BackColor = System.Drawing.Color.Green
        Me.lblLetreroAcero.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroAcero.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroAcero.ForeColor = System.Drawing.Color.White
        Me.lblLetreroAcero.Location = New System.Drawing.Point(309, 39)
        Me.lblLetreroAcero.Name = "lblLetreroAcero"
        Me.lblLetreroAcero.Size = New System.Drawing.Size(166, 27)
        Me.lblLetreroAcero.TabIndex = 279
        Me.lblLetreroAcero.Text = "Escoge el Acero"
        Me.lblLetreroAcero.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmDatos3PLCortante
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1028, 603)
        Me.Controls.Add(Me.btnAISC)
        Me.Controls.Add(Me.btnRCDF)
        Me.Controls.Add(Me.lblEscogeEspecificacion)
        Me.Controls.Add(Me.lblLetreroAcero)
        Me.Controls.Add(Me.gbxAcero)
        Me.Controls.Add(Me.lblFu)
        Me.Controls.Add(Me.lblFy)
        Me.Controls.Add(Me.lbltxtVrSinInt)
        Me.Controls.Add(Me.lblcmVrSinInt)
        Me.Controls.Add(Me.lbltxtVrConInt)
        Me.Controls.Add(Me.lblcmVrConInt)
        Me.Controls.Add(Me.lbltxtVrTInt)
        Me.Controls.Add(Me.lblcmVrTInt)
        Me.Controls.Add(Me.pbx3PL)
        Me.Controls.Add(Me.rbtnSin)
        Me.Controls.Add(Me.rbtnCon)
        Me.Controls.Add(Me.grbMedidas)
        Me.Controls.Add(Me.grbSeccion)
        Me.Controls.Add(Me.lblTiene)
        Me.Controls.Add(Me.lblDimensiones)
        Me.Controls.Add(Me.btnCalculaPropiedades)
        Me.Controls.Add(Me.txtTipoPatin)
        Me.Controls.Add(Me.lblTipoPatin)
        Me.Controls.Add(Me.lblResistenciaTension)
        Me.Controls.Add(Me.lblVrT)
        Me.Controls.Add(Me.lbltxtVrT)
        Me.Controls.Add(Me.lblcmVrT)
        Me.Controls.Add(Me.btnGuardaa)
        Me.Controls.Add(Me.txtTipoAlma)
        Me.Controls.Add(Me.lblTipoAlma)
        Me.Controls.Add(Me.txta)
        Me.Controls.Add(Me.lblAnotaa)
        Me.Controls.Add(Me.lblcma)
        Me.Controls.Add(Me.lbla)
        Me.Controls.Add(Me.lblResistenciaCon)
        Me.Controls.Add(Me.lblResistenciaSin)
        Me.Controls.Add(Me.lblVrCon)
        Me.Controls.Add(Me.lbltxtVrCon)
        Me.Controls.Add(Me.lblcmVrCon)
        Me.Controls.Add(Me.lblVrSin)
        Me.Controls.Add(Me.lbltxtVrSin)
        Me.Controls.Add(Me.lblcmVrSin)
        Me.Controls.Add(Me.pbxEjemplo)
        Me.Controls.Add(Me.pbxSeccion)
        Me.Controls.Add(Me.btnCalculaResistencia)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmDatos3PLCortante"
        Me.Text = "Resistencia a Cortante de secciones I de 3PL"
        CType(Me.pbxSeccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxEjemplo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbSeccion.ResumeLayout(False)
        Me.grbMedidas.ResumeLayout(False)
        Me.grbMedidas.PerformLayout()
        CType(Me.pbx3PL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxAcero.ResumeLayout(False)
        Me.gbxAcero.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCalculaResistencia As System.Windows.Forms.Button
    Friend WithEvents pbxSeccion As System.Windows.Forms.PictureBox
    Friend WithEvents pbxEjemplo As System.Windows.Forms.PictureBox
    Friend WithEvents lblVrSin As System.Windows.Forms.Label
    Friend WithEvents lbltxtVrSin As System.Windows.Forms.Label
    Friend WithEvents lblcmVrSin As System.Windows.Forms.Label
    Friend WithEvents lblVrCon As System.Windows.Forms.Label
    Friend WithEvents lbltxtVrCon As System.Windows.Forms.Label
    Friend WithEvents lblcmVrCon As System.Windows.Forms.Label
    Friend WithEvents lblResistenciaSin As System.Windows.Forms.Label
    Friend WithEvents lblResistenciaCon As System.Windows.Forms.Label
    Friend WithEvents lbla As System.Windows.Forms.Label
    Friend WithEvents lblcma As System.Windows.Forms.Label
    Friend WithEvents lblAnotaa As System.Windows.Forms.Label
    Friend WithEvents txta As System.Windows.Forms.TextBox
    Friend WithEvents lblTipoAlma As System.Windows.Forms.Label
    Friend WithEvents txtTipoAlma As System.Windows.Forms.TextBox
    Friend WithEvents btnGuardaa As System.Windows.Forms.Button
    Friend WithEvents lblResistenciaTension As System.Windows.Forms.Label
    Friend WithEvents lblVrT As System.Windows.Forms.Label
    Friend WithEvents lbltxtVrT As System.Windows.Forms.Label
    Friend WithEvents lblcmVrT As System.Windows.Forms.Label
    Friend WithEvents lblTipoPatin As System.Windows.Forms.Label
    Friend WithEvents txtTipoPatin As System.Windows.Forms.TextBox
    Friend WithEvents btnCalculaPropiedades As System.Windows.Forms.Button
    Friend WithEvents lblDimensiones As System.Windows.Forms.Label
    Friend WithEvents rbtnCon As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnSin As System.Windows.Forms.RadioButton
    Friend WithEvents lblTiene As System.Windows.Forms.Label
    Friend WithEvents grbSeccion As System.Windows.Forms.GroupBox
    Friend WithEvents lblAreaAlma2 As System.Windows.Forms.Label
    Friend WithEvents lblAreaAlma As System.Windows.Forms.Label
    Friend WithEvents lblAreaAlma1 As System.Windows.Forms.Label
    Friend WithEvents lblht As System.Windows.Forms.Label
    Friend WithEvents lblht1 As System.Windows.Forms.Label
    Friend WithEvents lblAtotal2 As System.Windows.Forms.Label
    Friend WithEvents lblAtotal As System.Windows.Forms.Label
    Friend WithEvents lblAtotal1 As System.Windows.Forms.Label
    Friend WithEvents lblNombre As System.Windows.Forms.Label
    Friend WithEvents grbMedidas As System.Windows.Forms.GroupBox
    Friend WithEvents txtta As System.Windows.Forms.TextBox
    Friend WithEvents txtd As System.Windows.Forms.TextBox
    Friend WithEvents txttp As System.Windows.Forms.TextBox
    Friend WithEvents txtb As System.Windows.Forms.TextBox
    Friend WithEvents lbltp2 As System.Windows.Forms.Label
    Friend WithEvents lblta2 As System.Windows.Forms.Label
    Friend WithEvents lblb1 As System.Windows.Forms.Label
    Friend WithEvents lblb2 As System.Windows.Forms.Label
    Friend WithEvents lbld2 As System.Windows.Forms.Label
    Friend WithEvents lblta1 As System.Windows.Forms.Label
    Friend WithEvents lbltp1 As System.Windows.Forms.Label
    Friend WithEvents lbld1 As System.Windows.Forms.Label
    Friend WithEvents pbx3PL As System.Windows.Forms.PictureBox
    Friend WithEvents lbltxtVrTInt As System.Windows.Forms.Label
    Friend WithEvents lblcmVrTInt As System.Windows.Forms.Label
    Friend WithEvents lbltxtVrConInt As System.Windows.Forms.Label
    Friend WithEvents lblcmVrConInt As System.Windows.Forms.Label
    Friend WithEvents lbltxtVrSinInt As System.Windows.Forms.Label
    Friend WithEvents lblcmVrSinInt As System.Windows.Forms.Label
    Friend WithEvents lblFy As System.Windows.Forms.Label
    Friend WithEvents lblFu As System.Windows.Forms.Label
    Friend WithEvents gbxAcero As System.Windows.Forms.GroupBox
    Friend WithEvents rbtnA572 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnA36 As System.Windows.Forms.RadioButton
    Friend WithEvents btnAISC As System.Windows.Forms.Button
    Friend WithEvents btnRCDF As System.Windows.Forms.Button
    Friend WithEvents lblEscogeEspecificacion As System.Windows.Forms.Label
    Friend WithEvents lblLetreroAcero As System.Windows.Forms.Label
End Class

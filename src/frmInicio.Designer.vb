<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInicio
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInicio))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.mnuTiposDePerfilesYAceros = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCargaAxial = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTension = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTeoriaTension = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTensionIRAlmaAtornillada = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuIRAlmaAtornillada = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuIRPatínAtornillado = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuIRTodoAtornillado = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuIRAlmaSoldada = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCompresion = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuIntroduccionCompresion = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuIRCompresion = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuIRCompacta = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuIREsbelta = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuIRPropio = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLICompresion = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLI76 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLI127 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLIPropio = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFlexion = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuIntroduccionFlexion = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTeoriaFlexion = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuIRFlexion = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTipo1Compacta = New System.Windows.Forms.ToolStripMenuItem
        Me.Tipo3Esbelta = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEjercicioPropioFlexion = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCortante = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTeoríaCortanteAISC2016 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTeoriaCortanteNTC = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuIRCortante = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuIRCortanteEjercicio = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuIREjercicioPropio = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu3PLCortanteEjercicio = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPLEjercicioPropio = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFlexoCompresion = New System.Windows.Forms.ToolStripMenuItem
        Me.IntroducciónFlexocompresiónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuIntroduccionFlexocompresion = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuIRFlexoCompresion = New System.Windows.Forms.ToolStripMenuItem
        Me.IRFlexocompresiónConAnálisisDeSegundoOrdenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IRFlexocompresiónConAnálisisDePrimerOrdenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuInformacionGeneral = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuResponsabilidad = New System.Windows.Forms.ToolStripMenuItem
        Me.EspecificacionesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSoporte = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuActualizaciones = New System.Windows.Forms.ToolStripMenuItem
        Me.pbxLogoMelnedor = New System.Windows.Forms.PictureBox
        Me.LinkObdaLia = New System.Windows.Forms.LinkLabel
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.LinkOblaZa = New System.Windows.Forms.LinkLabel
        Me.Label9 = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.pbxLogoMelnedor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(12, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(518, 109)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Guía de Aprendizaje para Diseño de Elementos de Acero"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Comic Sans MS", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(700, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(259, 46)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Versión Estudiantil"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(211, 604)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(131, 25)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Patrocinado por:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(358, 610)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(233, 43)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(625, 609)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(121, 25)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Desarrollado por:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Transparent
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTiposDePerfilesYAceros, Me.mnuCargaAxial, Me.mnuTension, Me.mnuCompresion, Me.mnuFlexion, Me.mnuCortante, Me.mnuFlexoCompresion, Me.mnuInformacionGeneral})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(984, 24)
        Me.MenuStrip1.TabIndex = 8
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mnuTiposDePerfilesYAceros
        '
        Me.mnuTiposDePerfilesYAceros.BackColor = System.Drawing.Color.Gray
        Me.mnuTiposDePerfilesYAceros.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuTiposDePerfilesYAceros.ForeColor = System.Drawing.Color.White
        Me.mnuTiposDePerfilesYAceros.Name = "mnuTiposDePerfilesYAceros"
        Me.mnuTiposDePerfilesYAceros.Size = New System.Drawing.Size(178, 20)
        Me.mnuTiposDePerfilesYAceros.Text = "Tipos de Perfiles y Aceros"
        '
        'mnuCargaAxial
        '
        Me.mnuCargaAxial.BackColor = System.Drawing.Color.Blue
        Me.mnuCargaAxial.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuCargaAxial.ForeColor = System.Drawing.Color.White
        Me.mnuCargaAxial.Name = "mnuCargaAxial"
        Me.mnuCargaAxial.Size = New System.Drawing.Size(164, 20)
        Me.mnuCargaAxial.Text = "Introducción Carga Axial"
        '
        'mnuTension
        '
        Me.mnuTension.BackColor = System.Drawing.Color.OliveDrab
        Me.mnuTension.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTeoriaTension, Me.mnuTensionIRAlmaAtornillada})
        Me.mnuTension.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuTension.ForeColor = System.Drawing.Color.White
        Me.mnuTension.Name = "mnuTension"
        Me.mnuTension.Size = New System.Drawing.Size(69, 20)
        Me.mnuTension.Text = "Tensión"
        '
        'mnuTeoriaTension
        '
        Me.mnuTeoriaTension.BackColor = System.Drawing.Color.YellowGreen
        Me.mnuTeoriaTension.Name = "mnuTeoriaTension"
        Me.mnuTeoriaTension.Size = New System.Drawing.Size(220, 22)
        Me.mnuTeoriaTension.Text = "Apuntes Teoría Tensión"
        '
        'mnuTensionIRAlmaAtornillada
        '
        Me.mnuTensionIRAlmaAtornillada.BackColor = System.Drawing.Color.Olive
        Me.mnuTensionIRAlmaAtornillada.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuIRAlmaAtornillada, Me.mnuIRPatínAtornillado, Me.mnuIRTodoAtornillado, Me.mnuIRAlmaSoldada})
        Me.mnuTensionIRAlmaAtornillada.ForeColor = System.Drawing.Color.White
        Me.mnuTensionIRAlmaAtornillada.Name = "mnuTensionIRAlmaAtornillada"
        Me.mnuTensionIRAlmaAtornillada.Size = New System.Drawing.Size(220, 22)
        Me.mnuTensionIRAlmaAtornillada.Text = "IR Tensión Ejercicios"
        '
        'mnuIRAlmaAtornillada
        '
        Me.mnuIRAlmaAtornillada.BackColor = System.Drawing.Color.Olive
        Me.mnuIRAlmaAtornillada.ForeColor = System.Drawing.Color.White
        Me.mnuIRAlmaAtornillada.Name = "mnuIRAlmaAtornillada"
        Me.mnuIRAlmaAtornillada.Size = New System.Drawing.Size(191, 22)
        Me.mnuIRAlmaAtornillada.Text = "IR alma atornillada"
        '
        'mnuIRPatínAtornillado
        '
        Me.mnuIRPatínAtornillado.BackColor = System.Drawing.Color.Olive
        Me.mnuIRPatínAtornillado.ForeColor = System.Drawing.Color.White
        Me.mnuIRPatínAtornillado.Name = "mnuIRPatínAtornillado"
        Me.mnuIRPatínAtornillado.Size = New System.Drawing.Size(191, 22)
        Me.mnuIRPatínAtornillado.Text = "IR patín atornillado"
        '
        'mnuIRTodoAtornillado
        '
        Me.mnuIRTodoAtornillado.BackColor = System.Drawing.Color.Olive
        Me.mnuIRTodoAtornillado.ForeColor = System.Drawing.Color.White
        Me.mnuIRTodoAtornillado.Name = "mnuIRTodoAtornillado"
        Me.mnuIRTodoAtornillado.Size = New System.Drawing.Size(191, 22)
        Me.mnuIRTodoAtornillado.Text = "IR Todo atornillado"
        '
        'mnuIRAlmaSoldada
        '
        Me.mnuIRAlmaSoldada.BackColor = System.Drawing.Color.Olive
        Me.mnuIRAlmaSoldada.ForeColor = System.Drawing.Color.White
        Me.mnuIRAlmaSoldada.Name = "mnuIRAlmaSoldada"
        Me.mnuIRAlmaSoldada.Size = New System.Drawing.Size(191, 22)
        Me.mnuIRAlmaSoldada.Text = "IR Alma soldada"
        '
        'mnuCompresion
        '
        Me.mnuCompresion.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mnuCompresion.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuIntroduccionCompresion, Me.mnuIRCompresion, Me.mnuLICompresion})
        Me.mnuCompresion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuCompresion.ForeColor = System.Drawing.Color.White
        Me.mnuCompresion.Name = "mnuCompresion"
        Me.mnuCompresion.Size = New System.Drawing.Size(93, 20)
        Me.mnuCompresion.Text = "Compresión"
        '
        'mnuIntroduccionCompresion
        '
        Me.mnuIntroduccionCompresion.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mnuIntroduccionCompresion.ForeColor = System.Drawing.Color.White
        Me.mnuIntroduccionCompresion.Name = "mnuIntroduccionCompresion"
        Me.mnuIntroduccionCompresion.Size = New System.Drawing.Size(244, 22)
        Me.mnuIntroduccionCompresion.Text = "Apuntes Teoría Compresión"
        '
        'mnuIRCompresion
        '
        Me.mnuIRCompresion.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mnuIRCompresion.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuIRCompacta, Me.mnuIREsbelta, Me.mnuIRPropio})
        Me.mnuIRCompresion.ForeColor = System.Drawing.Color.White
        Me.mnuIRCompresion.Name = "mnuIRCompresion"
        Me.mnuIRCompresion.Size = New System.Drawing.Size(244, 22)
        Me.mnuIRCompresion.Text = "IR Compresión Ejercicios"
        '
        'mnuIRCompacta
        '
        Me.mnuIRCompacta.BackColor = System.Drawing.Color.Maroon
        Me.mnuIRCompacta.ForeColor = System.Drawing.Color.White
        Me.mnuIRCompacta.Name = "mnuIRCompacta"
        Me.mnuIRCompacta.Size = New System.Drawing.Size(187, 22)
        Me.mnuIRCompacta.Text = "IR Compacta"
        '
        'mnuIREsbelta
        '
        Me.mnuIREsbelta.BackColor = System.Drawing.Color.Maroon
        Me.mnuIREsbelta.ForeColor = System.Drawing.Color.White
        Me.mnuIREsbelta.Name = "mnuIREsbelta"
        Me.mnuIREsbelta.Size = New System.Drawing.Size(187, 22)
        Me.mnuIREsbelta.Text = "IR Esbelta"
        '
        'mnuIRPropio
        '
        Me.mnuIRPropio.BackColor = System.Drawing.Color.Maroon
        Me.mnuIRPropio.ForeColor = System.Drawing.Color.White
        Me.mnuIRPropio.Name = "mnuIRPropio"
        Me.mnuIRPropio.Size = New System.Drawing.Size(187, 22)
        Me.mnuIRPropio.Text = "IR Ejercicio Propio"
        '
        'mnuLICompresion
        '
        Me.mnuLICompresion.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mnuLICompresion.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuLI76, Me.mnuLI127, Me.mnuLIPropio})
        Me.mnuLICompresion.ForeColor = System.Drawing.Color.White
        Me.mnuLICompresion.Name = "mnuLICompresion"
        Me.mnuLICompresion.Size = New System.Drawing.Size(244, 22)
        Me.mnuLICompresion.Text = "LI Compresión"
        '
        'mnuLI76
        '
        Me.mnuLI76.BackColor = System.Drawing.Color.Maroon
        Me.mnuLI76.ForeColor = System.Drawing.Color.White
        Me.mnuLI76.Name = "mnuLI76"
        Me.mnuLI76.Size = New System.Drawing.Size(183, 22)
        Me.mnuLI76.Text = "LI 76 x 76 x 0.6"
        '
        'mnuLI127
        '
        Me.mnuLI127.BackColor = System.Drawing.Color.Maroon
        Me.mnuLI127.ForeColor = System.Drawing.Color.White
        Me.mnuLI127.Name = "mnuLI127"
        Me.mnuLI127.Size = New System.Drawing.Size(183, 22)
        Me.mnuLI127.Text = "LI 127 x 127 x 1.1"
        '
        'mnuLIPropio
        '
        Me.mnuLIPropio.BackColor = System.Drawing.Color.Maroon
        Me.mnuLIPropio.ForeColor = System.Drawing.Color.White
        Me.mnuLIPropio.Name = "mnuLIPropio"
        Me.mnuLIPropio.Size = New System.Drawing.Size(183, 22)
        Me.mnuLIPropio.Text = "LI Ejercicio propio"
        '
        'mnuFlexion
        '
        Me.mnuFlexion.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mnuFlexion.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuIntroduccionFlexion, Me.mnuTeoriaFlexion, Me.mnuIRFlexion})
        Me.mnuFlexion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuFlexion.ForeColor = System.Drawing.Color.White
        Me.mnuFlexion.Name = "mnuFlexion"
        Me.mnuFlexion.Size = New System.Drawing.Size(63, 20)
        Me.mnuFlexion.Text = "Flexión"
        '
        'mnuIntroduccionFlexion
        '
        Me.mnuIntroduccionFlexion.BackColor = System.Drawing.Color.Black
        Me.mnuIntroduccionFlexion.ForeColor = System.Drawing.Color.White
        Me.mnuIntroduccionFlexion.Name = "mnuIntroduccionFlexion"
        Me.mnuIntroduccionFlexion.Size = New System.Drawing.Size(214, 22)
        Me.mnuIntroduccionFlexion.Text = "Introducción Flexión"
        '
        'mnuTeoriaFlexion
        '
        Me.mnuTeoriaFlexion.BackColor = System.Drawing.Color.Black
        Me.mnuTeoriaFlexion.ForeColor = System.Drawing.Color.White
        Me.mnuTeoriaFlexion.Name = "mnuTeoriaFlexion"
        Me.mnuTeoriaFlexion.Size = New System.Drawing.Size(214, 22)
        Me.mnuTeoriaFlexion.Text = "Apuntes Teoría Flexión"
        '
        'mnuIRFlexion
        '
        Me.mnuIRFlexion.BackColor = System.Drawing.Color.Black
        Me.mnuIRFlexion.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTipo1Compacta, Me.Tipo3Esbelta, Me.mnuEjercicioPropioFlexion})
        Me.mnuIRFlexion.ForeColor = System.Drawing.Color.White
        Me.mnuIRFlexion.Name = "mnuIRFlexion"
        Me.mnuIRFlexion.Size = New System.Drawing.Size(214, 22)
        Me.mnuIRFlexion.Text = "IR Flexión Ejercicios"
        '
        'mnuTipo1Compacta
        '
        Me.mnuTipo1Compacta.BackColor = System.Drawing.Color.Black
        Me.mnuTipo1Compacta.ForeColor = System.Drawing.Color.White
        Me.mnuTipo1Compacta.Name = "mnuTipo1Compacta"
        Me.mnuTipo1Compacta.Size = New System.Drawing.Size(219, 22)
        Me.mnuTipo1Compacta.Text = "IR Tipo 1 y 2  Compacta"
        '
        'Tipo3Esbelta
        '
        Me.Tipo3Esbelta.BackColor = System.Drawing.Color.Black
        Me.Tipo3Esbelta.ForeColor = System.Drawing.Color.White
        Me.Tipo3Esbelta.Name = "Tipo3Esbelta"
        Me.Tipo3Esbelta.Size = New System.Drawing.Size(219, 22)
        Me.Tipo3Esbelta.Text = "IR Tipo 3  No Compacta"
        '
        'mnuEjercicioPropioFlexion
        '
        Me.mnuEjercicioPropioFlexion.BackColor = System.Drawing.Color.Black
        Me.mnuEjercicioPropioFlexion.ForeColor = System.Drawing.Color.White
        Me.mnuEjercicioPropioFlexion.Name = "mnuEjercicioPropioFlexion"
        Me.mnuEjercicioPropioFlexion.Size = New System.Drawing.Size(219, 22)
        Me.mnuEjercicioPropioFlexion.Text = "Ejercicio Propio"
        '
        'mnuCortante
        '
        Me.mnuCortante.BackColor = System.Drawing.Color.Yellow
        Me.mnuCortante.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTeoríaCortanteAISC2016, Me.mnuTeoriaCortanteNTC, Me.mnuIRCortante})
        Me.mnuCortante.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuCortante.Name = "mnuCortante"
        Me.mnuCortante.Size = New System.Drawing.Size(70, 20)
        Me.mnuCortante.Text = "Cortante"
        '
        'mnuTeoríaCortanteAISC2016
        '
        Me.mnuTeoríaCortanteAISC2016.BackColor = System.Drawing.Color.Yellow
        Me.mnuTeoríaCortanteAISC2016.Name = "mnuTeoríaCortanteAISC2016"
        Me.mnuTeoríaCortanteAISC2016.Size = New System.Drawing.Size(285, 22)
        Me.mnuTeoríaCortanteAISC2016.Text = "Apuntes Teoría Cortante AISC 2016"
        '
        'mnuTeoriaCortanteNTC
        '
        Me.mnuTeoriaCortanteNTC.BackColor = System.Drawing.Color.Yellow
        Me.mnuTeoriaCortanteNTC.Name = "mnuTeoriaCortanteNTC"
        Me.mnuTeoriaCortanteNTC.Size = New System.Drawing.Size(285, 22)
        Me.mnuTeoriaCortanteNTC.Text = "Apuntes Teoría Cortante NTC 2004"
        '
        'mnuIRCortante
        '
        Me.mnuIRCortante.BackColor = System.Drawing.Color.Yellow
        Me.mnuIRCortante.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuIRCortanteEjercicio, Me.mnuIREjercicioPropio, Me.mnu3PLCortanteEjercicio, Me.mnuPLEjercicioPropio})
        Me.mnuIRCortante.Name = "mnuIRCortante"
        Me.mnuIRCortante.Size = New System.Drawing.Size(285, 22)
        Me.mnuIRCortante.Text = "IR Cortante"
        '
        'mnuIRCortanteEjercicio
        '
        Me.mnuIRCortanteEjercicio.BackColor = System.Drawing.Color.Yellow
        Me.mnuIRCortanteEjercicio.Name = "mnuIRCortanteEjercicio"
        Me.mnuIRCortanteEjercicio.Size = New System.Drawing.Size(207, 22)
        Me.mnuIRCortanteEjercicio.Text = "IR Cortante Ejercicio"
        '
        'mnuIREjercicioPropio
        '
        Me.mnuIREjercicioPropio.BackColor = System.Drawing.Color.Yellow
        Me.mnuIREjercicioPropio.Name = "mnuIREjercicioPropio"
        Me.mnuIREjercicioPropio.Size = New System.Drawing.Size(207, 22)
        Me.mnuIREjercicioPropio.Text = "IR Ejercicio Propio"
        '
        'mnu3PLCortanteEjercicio
        '
        Me.mnu3PLCortanteEjercicio.BackColor = System.Drawing.Color.Yellow
        Me.mnu3PLCortanteEjercicio.Name = "mnu3PLCortanteEjercicio"
        Me.mnu3PLCortanteEjercicio.Size = New System.Drawing.Size(207, 22)
        Me.mnu3PLCortanteEjercicio.Text = "3PL Cortante Ejercicio"
        '
        'mnuPLEjercicioPropio
        '
        Me.mnuPLEjercicioPropio.BackColor = System.Drawing.Color.Yellow
        Me.mnuPLEjercicioPropio.Name = "mnuPLEjercicioPropio"
        Me.mnuPLEjercicioPropio.Size = New System.Drawing.Size(207, 22)
        Me.mnuPLEjercicioPropio.Text = "3PL Ejercicio Propio"
        '
        'mnuFlexoCompresion
        '
        Me.mnuFlexoCompresion.BackColor = System.Drawing.Color.Green
        Me.mnuFlexoCompresion.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IntroducciónFlexocompresiónToolStripMenuItem, Me.mnuIntroduccionFlexocompresion, Me.mnuIRFlexoCompresion})
        Me.mnuFlexoCompresion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuFlexoCompresion.ForeColor = System.Drawing.Color.White
        Me.mnuFlexoCompresion.Name = "mnuFlexoCompresion"
        Me.mnuFlexoCompresion.Size = New System.Drawing.Size(126, 20)
        Me.mnuFlexoCompresion.Text = "FlexoCompresión"
        '
        'IntroducciónFlexocompresiónToolStripMenuItem
        '
        Me.IntroducciónFlexocompresiónToolStripMenuItem.BackColor = System.Drawing.Color.Green
        Me.IntroducciónFlexocompresiónToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.IntroducciónFlexocompresiónToolStripMenuItem.Name = "IntroducciónFlexocompresiónToolStripMenuItem"
        Me.IntroducciónFlexocompresiónToolStripMenuItem.Size = New System.Drawing.Size(275, 22)
        Me.IntroducciónFlexocompresiónToolStripMenuItem.Text = "Introducción Flexocompresión"
        '
        'mnuIntroduccionFlexocompresion
        '
        Me.mnuIntroduccionFlexocompresion.BackColor = System.Drawing.Color.Green
        Me.mnuIntroduccionFlexocompresion.ForeColor = System.Drawing.Color.White
        Me.mnuIntroduccionFlexocompresion.Name = "mnuIntroduccionFlexocompresion"
        Me.mnuIntroduccionFlexocompresion.Size = New System.Drawing.Size(275, 22)
        Me.mnuIntroduccionFlexocompresion.Text = "Apuntes Teoría Flexocompresión"
        '
        'mnuIRFlexoCompresion
        '
        Me.mnuIRFlexoCompresion.BackColor = System.Drawing.Color.Green
        Me.mnuIRFlexoCompresion.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IRFlexocompresiónConAnálisisDeSegundoOrdenToolStripMenuItem, Me.IRFlexocompresiónConAnálisisDePrimerOrdenToolStripMenuItem})
        Me.mnuIRFlexoCompresion.ForeColor = System.Drawing.Color.White
        Me.mnuIRFlexoCompresion.Name = "mnuIRFlexoCompresion"
        Me.mnuIRFlexoCompresion.Size = New System.Drawing.Size(275, 22)
        Me.mnuIRFlexoCompresion.Text = "IR FlexoCompresión"
        '
        'IRFlexocompresiónConAnálisisDeSegundoOrdenToolStripMenuItem
        '
        Me.IRFlexocompresiónConAnálisisDeSegundoOrdenToolStripMenuItem.BackColor = System.Drawing.Color.Green
        Me.IRFlexocompresiónConAnálisisDeSegundoOrdenToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.IRFlexocompresiónConAnálisisDeSegundoOrdenToolStripMenuItem.Name = "IRFlexocompresiónConAnálisisDeSegundoOrdenToolStripMenuItem"
        Me.IRFlexocompresiónConAnálisisDeSegundoOrdenToolStripMenuItem.Size = New System.Drawing.Size(388, 22)
        Me.IRFlexocompresiónConAnálisisDeSegundoOrdenToolStripMenuItem.Text = "IR Flexocompresión con Análisis de Segundo Orden"
        '
        'IRFlexocompresiónConAnálisisDePrimerOrdenToolStripMenuItem
        '
        Me.IRFlexocompresiónConAnálisisDePrimerOrdenToolStripMenuItem.BackColor = System.Drawing.Color.Green
        Me.IRFlexocompresiónConAnálisisDePrimerOrdenToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.IRFlexocompresiónConAnálisisDePrimerOrdenToolStripMenuItem.Name = "IRFlexocompresiónConAnálisisDePrimerOrdenToolStripMenuItem"
        Me.IRFlexocompresiónConAnálisisDePrimerOrdenToolStripMenuItem.Size = New System.Drawing.Size(388, 22)
        Me.IRFlexocompresiónConAnálisisDePrimerOrdenToolStripMenuItem.Text = "IR Flexocompresión con Análisis de Primer Orden"
        '
        'mnuInformacionGeneral
        '
        Me.mnuInformacionGeneral.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.mnuInformacionGeneral.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuResponsabilidad, Me.EspecificacionesToolStripMenuItem, Me.mnuSoporte, Me.mnuActualizaciones})
        Me.mnuInformacionGeneral.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuInformacionGeneral.ForeColor = System.Drawing.Color.White
        Me.mnuInformacionGeneral.Name = "mnuInformacionGeneral"
        Me.mnuInformacionGeneral.Size = New System.Drawing.Size(140, 20)
        Me.mnuInformacionGeneral.Text = "Información General"
        '
        'mnuResponsabilidad
        '
        Me.mnuResponsabilidad.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.mnuResponsabilidad.ForeColor = System.Drawing.Color.White
        Me.mnuResponsabilidad.Name = "mnuResponsabilidad"
        Me.mnuResponsabilidad.Size = New System.Drawing.Size(180, 22)
        Me.mnuResponsabilidad.Text = "Responsabilidad"
        '
        'EspecificacionesToolStripMenuItem
        '
        Me.EspecificacionesToolStripMenuItem.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.EspecificacionesToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.EspecificacionesToolStripMenuItem.Name = "EspecificacionesToolStripMenuItem"
        Me.EspecificacionesToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.EspecificacionesToolStripMenuItem.Text = "Especificaciones"
        '
        'mnuSoporte
        '
        Me.mnuSoporte.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.mnuSoporte.ForeColor = System.Drawing.Color.White
        Me.mnuSoporte.Name = "mnuSoporte"
        Me.mnuSoporte.Size = New System.Drawing.Size(180, 22)
        Me.mnuSoporte.Text = "Soporte"
        '
        'mnuActualizaciones
        '
        Me.mnuActualizaciones.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.mnuActualizaciones.ForeColor = System.Drawing.Color.White
        Me.mnuActualizaciones.Name = "mnuActualizaciones"
        Me.mnuActualizaciones.Size = New System.Drawing.Size(180, 22)
        Me.mnuActualizaciones.Text = "Actualizaciones"
        '
        'pbxLogoMelnedor
        '
        Me.pbxLogoMelnedor.BackColor = System.Drawing.Color.Black
        Me.pbxLogoMelnedor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pbxLogoMelnedor.Image = CType(resources.GetObject("pbxLogoMelnedor.Image"), System.Drawing.Image)
        Me.pbxLogoMelnedor.Location = New System.Drawing.Point(749, 599)
        Me.pbxLogoMelnedor.Name = "pbxLogoMelnedor"
        Me.pbxLogoMelnedor.Size = New System.Drawing.Size(122, 61)
        Me.pbxLogoMelnedor.TabIndex = 10
        Me.pbxLogoMelnedor.TabStop = False
        '
        'LinkObdaLia
        '
        Me.LinkObdaLia.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkObdaLia.AutoSize = True
        Me.LinkObdaLia.BackColor = System.Drawing.Color.Transparent
        Me.LinkObdaLia.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkObdaLia.LinkColor = System.Drawing.Color.White
        Me.LinkObdaLia.Location = New System.Drawing.Point(105, 629)
        Me.LinkObdaLia.Name = "LinkObdaLia"
        Me.LinkObdaLia.Size = New System.Drawing.Size(236, 24)
        Me.LinkObdaLia.TabIndex = 53
        Me.LinkObdaLia.TabStop = True
        Me.LinkObdaLia.Text = "www.patrocinador.example"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Comic Sans MS", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(18, 146)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(927, 39)
        Me.Label6.TabIndex = 55
        Me.Label6.Text = "conforme al AISC 2016 y propuesta NTC del RCDF 2017"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(4, 475)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(130, 25)
        Me.Label7.TabIndex = 58
        Me.Label7.Text = "Foto: Juan Pérez"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkOblaZa
        '
        Me.LinkOblaZa.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkOblaZa.AutoSize = True
        Me.LinkOblaZa.BackColor = System.Drawing.Color.Transparent
        Me.LinkOblaZa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkOblaZa.LinkColor = System.Drawing.Color.White
        Me.LinkOblaZa.Location = New System.Drawing.Point(600, 638)
        Me.LinkOblaZa.Name = "LinkOblaZa"
        Me.LinkOblaZa.Size = New System.Drawing.Size(146, 16)
        Me.LinkOblaZa.TabIndex = 59
        Me.LinkOblaZa.TabStop = True
        Me.LinkOblaZa.Text = "www.desarrollador.example"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(12, 215)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(316, 25)
        Me.Label9.TabIndex = 61
        Me.Label9.Text = "Unidades: Ton, cm, kg/cm2 y kN, cm, MPa"
        '
        'frmInicio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(984, 662)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.LinkOblaZa)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.LinkObdaLia)
        Me.Controls.Add(Me.pbxLogoMelnedor)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.ForeColor = System.Drawing.Color.White
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmInicio"
        Me.Text = "Ayudas de Diseño de Elementos de Acero, Versión Estudiantil"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.pbxLogoMelnedor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuTiposDePerfilesYAceros As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTension As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCompresion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFlexion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCortante As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFlexoCompresion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuIRCompresion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLICompresion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuIRFlexion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuIRCortante As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuIRFlexoCompresion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuIntroduccionCompresion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuIntroduccionFlexion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTeoriaFlexion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuIntroduccionFlexocompresion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformacionGeneral As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuResponsabilidad As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pbxLogoMelnedor As System.Windows.Forms.PictureBox
    Friend WithEvents LinkObdaLia As System.Windows.Forms.LinkLabel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents mnuSoporte As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActualizaciones As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EspecificacionesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LinkOblaZa As System.Windows.Forms.LinkLabel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents mnuTensionIRAlmaAtornillada As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuIRAlmaAtornillada As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTipo1Compacta As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tipo3Esbelta As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuIRCompacta As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuIREsbelta As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLI76 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLI127 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuIRPropio As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLIPropio As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuIRCortanteEjercicio As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu3PLCortanteEjercicio As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTeoriaTension As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuIRPatínAtornillado As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuIRTodoAtornillado As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuIRAlmaSoldada As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IRFlexocompresiónConAnálisisDeSegundoOrdenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IRFlexocompresiónConAnálisisDePrimerOrdenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTeoriaCortanteNTC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IntroducciónFlexocompresiónToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCargaAxial As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEjercicioPropioFlexion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuIREjercicioPropio As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPLEjercicioPropio As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTeoríaCortanteAISC2016 As System.Windows.Forms.ToolStripMenuItem

End Class

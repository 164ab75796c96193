<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInicioFlexion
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInicioFlexion))
        Me.pbxCuadro1 = New System.Windows.Forms.PictureBox()
        Me.pbxCuadro2 = New System.Windows.Forms.PictureBox()
        Me.btnSteImagen = New System.Windows.Forms.Button()
        Me.btnImagenAnt = New System.Windows.Forms.Button()
        Me.btnSalir = New System.Windows.Forms.Button()
        Me.pbxTexto2 = New System.Windows.Forms.PictureBox()
        Me.pbxTexto3 = New System.Windows.Forms.PictureBox()
        Me.pbxTexto5 = New System.Windows.Forms.PictureBox()
        Me.pbxTexto4 = New System.Windows.Forms.PictureBox()
        Me.pbxTexto11 = New System.Windows.Forms.PictureBox()
        Me.pbxTexto10 = New System.Windows.Forms.PictureBox()
        Me.pbxTexto9 = New System.Windows.Forms.PictureBox()
        Me.pbxTexto8 = New System.Windows.Forms.PictureBox()
        Me.pbxTexto7 = New System.Windows.Forms.PictureBox()
        Me.pbxTexto6 = New System.Windows.Forms.PictureBox()
        Me.pbxNaveIndustrial = New System.Windows.Forms.PictureBox()
        Me.pbxLosacero = New System.Windows.Forms.PictureBox()
        Me.pbxGrua2 = New System.Windows.Forms.PictureBox()
        Me.pbxEstacionamiento = New System.Windows.Forms.PictureBox()
        Me.pbxGrua1 = New System.Windows.Forms.PictureBox()
        Me.pbxTexto12 = New System.Windows.Forms.PictureBox()
        Me.pbxBodega = New System.Windows.Forms.PictureBox()
        Me.pbxImagen91 = New System.Windows.Forms.PictureBox()
        Me.pbxImagen82 = New System.Windows.Forms.PictureBox()
        Me.pbxImagen81 = New System.Windows.Forms.PictureBox()
        Me.pbxImagen72 = New System.Windows.Forms.PictureBox()
        Me.pbxPuentePoetas = New System.Windows.Forms.PictureBox()
        Me.pbxImagen111 = New System.Windows.Forms.PictureBox()
        Me.pbxImagen102 = New System.Windows.Forms.PictureBox()
        Me.pbxImagen101 = New System.Windows.Forms.PictureBox()
        Me.pbxImagen93 = New System.Windows.Forms.PictureBox()
        Me.pbxSala = New System.Windows.Forms.PictureBox()
        Me.pbxImagen112 = New System.Windows.Forms.PictureBox()
        Me.pbxImagen122 = New System.Windows.Forms.PictureBox()
        Me.pbxImagen121 = New System.Windows.Forms.PictureBox()
        Me.pbxPuenteRicardo = New System.Windows.Forms.PictureBox()
        Me.pbxTexto7Paradero = New System.Windows.Forms.PictureBox()
        Me.lblFotos1 = New System.Windows.Forms.Label()
        Me.lblCortesia2 = New System.Windows.Forms.Label()
        Me.pbxLogo2 = New System.Windows.Forms.PictureBox()
        Me.LabelCortesia1 = New System.Windows.Forms.Label()
        Me.pbxLogo1 = New System.Windows.Forms.PictureBox()
        Me.pbxLogoAlonso = New System.Windows.Forms.PictureBox()
        Me.pbxLogoGJarque = New System.Windows.Forms.PictureBox()
        Me.pbxLogoGerdau = New System.Windows.Forms.PictureBox()
        Me.pbxLogoGrupoArquitectura = New System.Windows.Forms.PictureBox()
        Me.pbxSolana = New System.Windows.Forms.PictureBox()
        Me.pbxLogoFESA = New System.Windows.Forms.PictureBox()
        Me.pbxlogoMucar = New System.Windows.Forms.PictureBox()
        CType(Me.pbxCuadro1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxCuadro2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxNaveIndustrial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLosacero, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxGrua2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxEstacionamiento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxGrua1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxBodega, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxImagen91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxImagen82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxImagen81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxImagen72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxPuentePoetas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxImagen111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxImagen102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxImagen101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxImagen93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxSala, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxImagen112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxImagen122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxImagen121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxPuenteRicardo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto7Paradero, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLogo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLogo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLogoAlonso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLogoGJarque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLogoGerdau, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLogoGrupoArquitectura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxSolana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLogoFESA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxlogoMucar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pbxCuadro1
        '
        Me.pbxCuadro1.Image = CType(resources.GetObject("pbxCuadro1.Image"), System.Drawing.Image)
        Me.pbxCuadro1.InitialImage = Nothing
        Me.pbxCuadro1.Location = New System.Drawing.Point(10, 10)
        Me.pbxCuadro1.Name = "pbxCuadro1"
        Me.pbxCuadro1.Size = New System.Drawing.Size(517, 446)
        Me.pbxCuadro1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxCuadro1.TabIndex = 0
        Me.pbxCuadro1.TabStop = False
        '
        'pbxCuadro2
        '
        Me.pbxCuadro2.Image = CType(resources.GetObject("pbxCuadro2.Image"), System.Drawing.Image)
        Me.pbxCuadro2.Location = New System.Drawing.Point(549, 10)
        Me.pbxCuadro2.Name = "pbxCuadro2"
        Me.pbxCuadro2.Size = New System.Drawing.Size(515, 446)
        Me.pbxCuadro2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxCuadro2.TabIndex = 1
        Me.pbxCuadro2.TabStop = False
        Me.pbxCuadro2.Visible = False
        '
        'btnSteImagen
        '
        Me.btnSteImagen.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSteImagen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSteImagen.ForeColor = System.Drawing.Color.White
        Me.btnSteImagen.Location = New System.Drawing.Point(750, 607)
        Me.btnSteImagen.Name = "btnSteImagen"
        Me.btnSteImagen.Size = New System.Drawing.Size(100, 40)
        Me.btnSteImagen.TabIndex = 4
        Me.btnSteImagen.Text = "Siguiente"
        Me.btnSteImagen.UseVisualStyleBackColor = False
        '
        'btnImagenAnt
        '
        Me.btnImagenAnt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnImagenAnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImagenAnt.ForeColor = System.Drawing.Color.White
        Me.btnImagenAnt.Location = New System.Drawing.Point(870, 607)
        Me.btnImagenAnt.Name = "btnImagenAnt"
        Me.btnImagenAnt.Size = New System.Drawing.Size(94, 40)
        Me.btnImagenAnt.TabIndex = 5
        Me.btnImagenAnt.Text = "Anterior"
        Me.btnImagenAnt.UseVisualStyleBackColor = False
        Me.btnImagenAnt.Visible = False
        '
        'btnSalir
        '
        Me.btnSalir.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalir.ForeColor = System.Drawing.Color.White
        Me.btnSalir.Location = New System.Drawing.Point(983, 607)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(83, 40)
        Me.btnSalir.TabIndex = 6
        Me.btnSalir.Text = "Salir"
        Me.btnSalir.UseVisualStyleBackColor = False
        '
        'pbxTexto2
        '
        Me.pbxTexto2.Image = CType(resources.GetObject("pbxTexto2.Image"), System.Drawing.Image)
        Me.pbxTexto2.Location = New System.Drawing.Point(788, 576)
        Me.pbxTexto2.Name = "pbxTexto2"
        Me.pbxTexto2.Size = New System.Drawing.Size(10, 10)
        Me.pbxTexto2.TabIndex = 7
        Me.pbxTexto2.TabStop = False
        Me.pbxTexto2.Visible = False
        '
        'pbxTexto3
        '
        Me.pbxTexto3.Image = CType(resources.GetObject("pbxTexto3.Image"), System.Drawing.Image)
        Me.pbxTexto3.Location = New System.Drawing.Point(808, 576)
        Me.pbxTexto3.Name = "pbxTexto3"
        Me.pbxTexto3.Size = New System.Drawing.Size(10, 10)
        Me.pbxTexto3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbxTexto3.TabIndex = 8
        Me.pbxTexto3.TabStop = False
        Me.pbxTexto3.Visible = False
        '
        'pbxTexto5
        '
        Me.pbxTexto5.Image = CType(resources.GetObject("pbxTexto5.Image"), System.Drawing.Image)
        Me.pbxTexto5.Location = New System.Drawing.Point(853, 576)
        Me.pbxTexto5.Name = "pbxTexto5"
        Me.pbxTexto5.Size = New System.Drawing.Size(10, 10)
        Me.pbxTexto5.TabIndex = 10
        Me.pbxTexto5.TabStop = False
        Me.pbxTexto5.Visible = False
        '
        'pbxTexto4
        '
        Me.pbxTexto4.Image = CType(resources.GetObject("pbxTexto4.Image"), System.Drawing.Image)
        Me.pbxTexto4.Location = New System.Drawing.Point(830, 576)
        Me.pbxTexto4.Name = "pbxTexto4"
        Me.pbxTexto4.Size = New System.Drawing.Size(10, 10)
        Me.pbxTexto4.TabIndex = 9
        Me.pbxTexto4.TabStop = False
        Me.pbxTexto4.Visible = False
        '
        'pbxTexto11
        '
        Me.pbxTexto11.Image = CType(resources.GetObject("pbxTexto11.Image"), System.Drawing.Image)
        Me.pbxTexto11.Location = New System.Drawing.Point(838, 590)
        Me.pbxTexto11.Name = "pbxTexto11"
        Me.pbxTexto11.Size = New System.Drawing.Size(10, 10)
        Me.pbxTexto11.TabIndex = 14
        Me.pbxTexto11.TabStop = False
        Me.pbxTexto11.Visible = False
        '
        'pbxTexto10
        '
        Me.pbxTexto10.Image = CType(resources.GetObject("pbxTexto10.Image"), System.Drawing.Image)
        Me.pbxTexto10.InitialImage = CType(resources.GetObject("pbxTexto10.InitialImage"), System.Drawing.Image)
        Me.pbxTexto10.Location = New System.Drawing.Point(818, 590)
        Me.pbxTexto10.Name = "pbxTexto10"
        Me.pbxTexto10.Size = New System.Drawing.Size(10, 10)
        Me.pbxTexto10.TabIndex = 13
        Me.pbxTexto10.TabStop = False
        Me.pbxTexto10.Visible = False
        '
        'pbxTexto9
        '
        Me.pbxTexto9.Image = CType(resources.GetObject("pbxTexto9.Image"), System.Drawing.Image)
        Me.pbxTexto9.Location = New System.Drawing.Point(799, 590)
        Me.pbxTexto9.Name = "pbxTexto9"
        Me.pbxTexto9.Size = New System.Drawing.Size(10, 10)
        Me.pbxTexto9.TabIndex = 12
        Me.pbxTexto9.TabStop = False
        Me.pbxTexto9.Visible = False
        '
        'pbxTexto8
        '
        Me.pbxTexto8.Image = CType(resources.GetObject("pbxTexto8.Image"), System.Drawing.Image)
        Me.pbxTexto8.Location = New System.Drawing.Point(779, 590)
        Me.pbxTexto8.Name = "pbxTexto8"
        Me.pbxTexto8.Size = New System.Drawing.Size(10, 10)
        Me.pbxTexto8.TabIndex = 11
        Me.pbxTexto8.TabStop = False
        Me.pbxTexto8.Visible = False
        '
        'pbxTexto7
        '
        Me.pbxTexto7.Image = CType(resources.GetObject("pbxTexto7.Image"), System.Drawing.Image)
        Me.pbxTexto7.Location = New System.Drawing.Point(899, 576)
        Me.pbxTexto7.Name = "pbxTexto7"
        Me.pbxTexto7.Size = New System.Drawing.Size(10, 10)
        Me.pbxTexto7.TabIndex = 16
        Me.pbxTexto7.TabStop = False
        Me.pbxTexto7.Visible = False
        '
        'pbxTexto6
        '
        Me.pbxTexto6.Image = CType(resources.GetObject("pbxTexto6.Image"), System.Drawing.Image)
        Me.pbxTexto6.Location = New System.Drawing.Point(876, 576)
        Me.pbxTexto6.Name = "pbxTexto6"
        Me.pbxTexto6.Size = New System.Drawing.Size(10, 10)
        Me.pbxTexto6.TabIndex = 15
        Me.pbxTexto6.TabStop = False
        Me.pbxTexto6.Visible = False
        '
        'pbxNaveIndustrial
        '
        Me.pbxNaveIndustrial.Image = CType(resources.GetObject("pbxNaveIndustrial.Image"), System.Drawing.Image)
        Me.pbxNaveIndustrial.Location = New System.Drawing.Point(964, 590)
        Me.pbxNaveIndustrial.Name = "pbxNaveIndustrial"
        Me.pbxNaveIndustrial.Size = New System.Drawing.Size(10, 10)
        Me.pbxNaveIndustrial.TabIndex = 22
        Me.pbxNaveIndustrial.TabStop = False
        Me.pbxNaveIndustrial.Visible = False
        '
        'pbxLosacero
        '
        Me.pbxLosacero.Image = CType(resources.GetObject("pbxLosacero.Image"), System.Drawing.Image)
        Me.pbxLosacero.Location = New System.Drawing.Point(945, 590)
        Me.pbxLosacero.Name = "pbxLosacero"
        Me.pbxLosacero.Size = New System.Drawing.Size(10, 10)
        Me.pbxLosacero.TabIndex = 21
        Me.pbxLosacero.TabStop = False
        Me.pbxLosacero.Visible = False
        '
        'pbxGrua2
        '
        Me.pbxGrua2.Image = CType(resources.GetObject("pbxGrua2.Image"), System.Drawing.Image)
        Me.pbxGrua2.Location = New System.Drawing.Point(923, 591)
        Me.pbxGrua2.Name = "pbxGrua2"
        Me.pbxGrua2.Size = New System.Drawing.Size(10, 10)
        Me.pbxGrua2.TabIndex = 20
        Me.pbxGrua2.TabStop = False
        Me.pbxGrua2.Visible = False
        '
        'pbxEstacionamiento
        '
        Me.pbxEstacionamiento.Image = CType(resources.GetObject("pbxEstacionamiento.Image"), System.Drawing.Image)
        Me.pbxEstacionamiento.Location = New System.Drawing.Point(878, 593)
        Me.pbxEstacionamiento.Name = "pbxEstacionamiento"
        Me.pbxEstacionamiento.Size = New System.Drawing.Size(10, 10)
        Me.pbxEstacionamiento.TabIndex = 19
        Me.pbxEstacionamiento.TabStop = False
        Me.pbxEstacionamiento.Visible = False
        '
        'pbxGrua1
        '
        Me.pbxGrua1.Image = CType(resources.GetObject("pbxGrua1.Image"), System.Drawing.Image)
        Me.pbxGrua1.Location = New System.Drawing.Point(899, 593)
        Me.pbxGrua1.Name = "pbxGrua1"
        Me.pbxGrua1.Size = New System.Drawing.Size(10, 10)
        Me.pbxGrua1.TabIndex = 18
        Me.pbxGrua1.TabStop = False
        Me.pbxGrua1.Visible = False
        '
        'pbxTexto12
        '
        Me.pbxTexto12.Image = CType(resources.GetObject("pbxTexto12.Image"), System.Drawing.Image)
        Me.pbxTexto12.Location = New System.Drawing.Point(858, 590)
        Me.pbxTexto12.Name = "pbxTexto12"
        Me.pbxTexto12.Size = New System.Drawing.Size(10, 10)
        Me.pbxTexto12.TabIndex = 17
        Me.pbxTexto12.TabStop = False
        Me.pbxTexto12.Visible = False
        '
        'pbxBodega
        '
        Me.pbxBodega.Image = CType(resources.GetObject("pbxBodega.Image"), System.Drawing.Image)
        Me.pbxBodega.Location = New System.Drawing.Point(984, 590)
        Me.pbxBodega.Name = "pbxBodega"
        Me.pbxBodega.Size = New System.Drawing.Size(10, 10)
        Me.pbxBodega.TabIndex = 23
        Me.pbxBodega.TabStop = False
        Me.pbxBodega.Visible = False
        '
        'pbxImagen91
        '
        Me.pbxImagen91.Image = CType(resources.GetObject("pbxImagen91.Image"), System.Drawing.Image)
        Me.pbxImagen91.Location = New System.Drawing.Point(830, 560)
        Me.pbxImagen91.Name = "pbxImagen91"
        Me.pbxImagen91.Size = New System.Drawing.Size(10, 10)
        Me.pbxImagen91.TabIndex = 28
        Me.pbxImagen91.TabStop = False
        Me.pbxImagen91.Visible = False
        '
        'pbxImagen82
        '
        Me.pbxImagen82.Image = CType(resources.GetObject("pbxImagen82.Image"), System.Drawing.Image)
        Me.pbxImagen82.Location = New System.Drawing.Point(808, 560)
        Me.pbxImagen82.Name = "pbxImagen82"
        Me.pbxImagen82.Size = New System.Drawing.Size(10, 10)
        Me.pbxImagen82.TabIndex = 27
        Me.pbxImagen82.TabStop = False
        Me.pbxImagen82.Visible = False
        '
        'pbxImagen81
        '
        Me.pbxImagen81.Image = CType(resources.GetObject("pbxImagen81.Image"), System.Drawing.Image)
        Me.pbxImagen81.Location = New System.Drawing.Point(787, 560)
        Me.pbxImagen81.Name = "pbxImagen81"
        Me.pbxImagen81.Size = New System.Drawing.Size(10, 10)
        Me.pbxImagen81.TabIndex = 26
        Me.pbxImagen81.TabStop = False
        Me.pbxImagen81.Visible = False
        '
        'pbxImagen72
        '
        Me.pbxImagen72.Image = CType(resources.GetObject("pbxImagen72.Image"), System.Drawing.Image)
        Me.pbxImagen72.Location = New System.Drawing.Point(1047, 590)
        Me.pbxImagen72.Name = "pbxImagen72"
        Me.pbxImagen72.Size = New System.Drawing.Size(10, 10)
        Me.pbxImagen72.TabIndex = 25
        Me.pbxImagen72.TabStop = False
        Me.pbxImagen72.Visible = False
        '
        'pbxPuentePoetas
        '
        Me.pbxPuentePoetas.Image = CType(resources.GetObject("pbxPuentePoetas.Image"), System.Drawing.Image)
        Me.pbxPuentePoetas.Location = New System.Drawing.Point(1024, 590)
        Me.pbxPuentePoetas.Name = "pbxPuentePoetas"
        Me.pbxPuentePoetas.Size = New System.Drawing.Size(10, 10)
        Me.pbxPuentePoetas.TabIndex = 24
        Me.pbxPuentePoetas.TabStop = False
        Me.pbxPuentePoetas.Visible = False
        '
        'pbxImagen111
        '
        Me.pbxImagen111.Image = CType(resources.GetObject("pbxImagen111.Image"), System.Drawing.Image)
        Me.pbxImagen111.Location = New System.Drawing.Point(964, 560)
        Me.pbxImagen111.Name = "pbxImagen111"
        Me.pbxImagen111.Size = New System.Drawing.Size(10, 10)
        Me.pbxImagen111.TabIndex = 34
        Me.pbxImagen111.TabStop = False
        Me.pbxImagen111.Visible = False
        '
        'pbxImagen102
        '
        Me.pbxImagen102.Image = CType(resources.GetObject("pbxImagen102.Image"), System.Drawing.Image)
        Me.pbxImagen102.Location = New System.Drawing.Point(944, 560)
        Me.pbxImagen102.Name = "pbxImagen102"
        Me.pbxImagen102.Size = New System.Drawing.Size(10, 10)
        Me.pbxImagen102.TabIndex = 33
        Me.pbxImagen102.TabStop = False
        Me.pbxImagen102.Visible = False
        '
        'pbxImagen101
        '
        Me.pbxImagen101.Image = CType(resources.GetObject("pbxImagen101.Image"), System.Drawing.Image)
        Me.pbxImagen101.Location = New System.Drawing.Point(924, 560)
        Me.pbxImagen101.Name = "pbxImagen101"
        Me.pbxImagen101.Size = New System.Drawing.Size(10, 10)
        Me.pbxImagen101.TabIndex = 32
        Me.pbxImagen101.TabStop = False
        Me.pbxImagen101.Visible = False
        '
        'pbxImagen93
        '
        Me.pbxImagen93.Image = CType(resources.GetObject("pbxImagen93.Image"), System.Drawing.Image)
        Me.pbxImagen93.Location = New System.Drawing.Point(879, 560)
        Me.pbxImagen93.Name = "pbxImagen93"
        Me.pbxImagen93.Size = New System.Drawing.Size(10, 10)
        Me.pbxImagen93.TabIndex = 30
        Me.pbxImagen93.TabStop = False
        Me.pbxImagen93.Visible = False
        '
        'pbxSala
        '
        Me.pbxSala.Image = CType(resources.GetObject("pbxSala.Image"), System.Drawing.Image)
        Me.pbxSala.InitialImage = Nothing
        Me.pbxSala.Location = New System.Drawing.Point(857, 560)
        Me.pbxSala.Name = "pbxSala"
        Me.pbxSala.Size = New System.Drawing.Size(10, 10)
        Me.pbxSala.TabIndex = 29
        Me.pbxSala.TabStop = False
        Me.pbxSala.Visible = False
        '
        'pbxImagen112
        '
        Me.pbxImagen112.Image = CType(resources.GetObject("pbxImagen112.Image"), System.Drawing.Image)
        Me.pbxImagen112.Location = New System.Drawing.Point(988, 560)
        Me.pbxImagen112.Name = "pbxImagen112"
        Me.pbxImagen112.Size = New System.Drawing.Size(10, 10)
        Me.pbxImagen112.TabIndex = 35
        Me.pbxImagen112.TabStop = False
        Me.pbxImagen112.Visible = False
        '
        'pbxImagen122
        '
        Me.pbxImagen122.Image = CType(resources.GetObject("pbxImagen122.Image"), System.Drawing.Image)
        Me.pbxImagen122.Location = New System.Drawing.Point(1039, 560)
        Me.pbxImagen122.Name = "pbxImagen122"
        Me.pbxImagen122.Size = New System.Drawing.Size(10, 10)
        Me.pbxImagen122.TabIndex = 37
        Me.pbxImagen122.TabStop = False
        Me.pbxImagen122.Visible = False
        '
        'pbxImagen121
        '
        Me.pbxImagen121.Image = CType(resources.GetObject("pbxImagen121.Image"), System.Drawing.Image)
        Me.pbxImagen121.Location = New System.Drawing.Point(1013, 560)
        Me.pbxImagen121.Name = "pbxImagen121"
        Me.pbxImagen121.Size = New System.Drawing.Size(10, 10)
        Me.pbxImagen121.TabIndex = 36
        Me.pbxImagen121.TabStop = False
        Me.pbxImagen121.Visible = False
        '
        'pbxPuenteRicardo
        '
        Me.pbxPuenteRicardo.Image = CType(resources.GetObject("pbxPuenteRicardo.Image"), System.Drawing.Image)
        Me.pbxPuenteRicardo.Location = New System.Drawing.Point(1004, 590)
        Me.pbxPuenteRicardo.Name = "pbxPuenteRicardo"
        Me.pbxPuenteRicardo.Size = New System.Drawing.Size(10, 10)
        Me.pbxPuenteRicardo.TabIndex = 38
        Me.pbxPuenteRicardo.TabStop = False
        Me.pbxPuenteRicardo.Visible = False
        '
        'pbxTexto7Paradero
        '
        Me.pbxTexto7Paradero.Image = CType(resources.GetObject("pbxTexto7Paradero.Image"), System.Drawing.Image)
        Me.pbxTexto7Paradero.Location = New System.Drawing.Point(924, 576)
        Me.pbxTexto7Paradero.Name = "pbxTexto7Paradero"
        Me.pbxTexto7Paradero.Size = New System.Drawing.Size(10, 10)
        Me.pbxTexto7Paradero.TabIndex = 39
        Me.pbxTexto7Paradero.TabStop = False
        Me.pbxTexto7Paradero.Visible = False
        '
        'lblFotos1
        '
        Me.lblFotos1.BackColor = System.Drawing.Color.White
        Me.lblFotos1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFotos1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFotos1.Location = New System.Drawing.Point(66, 559)
        Me.lblFotos1.Name = "lblFotos1"
        Me.lblFotos1.Size = New System.Drawing.Size(603, 88)
        Me.lblFotos1.TabIndex = 40
        Me.lblFotos1.Text = resources.GetString("lblFotos1.Text")
        Me.lblFotos1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFotos1.Visible = False
        '
        'lblCortesia2
        '
        Me.lblCortesia2.AutoSize = True
        Me.lblCortesia2.BackColor = System.Drawing.Color.Silver
        Me.lblCortesia2.Location = New System.Drawing.Point(729, 477)
        Me.lblCortesia2.Name = "lblCortesia2"
        Me.lblCortesia2.Size = New System.Drawing.Size(205, 19)
        Me.lblCortesia2.TabIndex = 41
        Me.lblCortesia2.Text = "Imagen proporcionada por:"
        Me.lblCortesia2.Visible = False
        '
        'pbxLogo2
        '
        Me.pbxLogo2.Image = CType(resources.GetObject("pbxLogo2.Image"), System.Drawing.Image)
        Me.pbxLogo2.Location = New System.Drawing.Point(758, 506)
        Me.pbxLogo2.Name = "pbxLogo2"
        Me.pbxLogo2.Size = New System.Drawing.Size(149, 44)
        Me.pbxLogo2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLogo2.TabIndex = 42
        Me.pbxLogo2.TabStop = False
        Me.pbxLogo2.Visible = False
        '
        'LabelCortesia1
        '
        Me.LabelCortesia1.AutoSize = True
        Me.LabelCortesia1.BackColor = System.Drawing.Color.Silver
        Me.LabelCortesia1.Location = New System.Drawing.Point(173, 477)
        Me.LabelCortesia1.Name = "LabelCortesia1"
        Me.LabelCortesia1.Size = New System.Drawing.Size(205, 19)
        Me.LabelCortesia1.TabIndex = 43
        Me.LabelCortesia1.Text = "Imagen proporcionada por:"
        '
        'pbxLogo1
        '
        Me.pbxLogo1.Image = CType(resources.GetObject("pbxLogo1.Image"), System.Drawing.Image)
        Me.pbxLogo1.Location = New System.Drawing.Point(197, 506)
        Me.pbxLogo1.Name = "pbxLogo1"
        Me.pbxLogo1.Size = New System.Drawing.Size(162, 25)
        Me.pbxLogo1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLogo1.TabIndex = 44
        Me.pbxLogo1.TabStop = False
        '
        'pbxLogoAlonso
        '
        Me.pbxLogoAlonso.Image = CType(resources.GetObject("pbxLogoAlonso.Image"), System.Drawing.Image)
        Me.pbxLogoAlonso.Location = New System.Drawing.Point(686, 558)
        Me.pbxLogoAlonso.Name = "pbxLogoAlonso"
        Me.pbxLogoAlonso.Size = New System.Drawing.Size(10, 10)
        Me.pbxLogoAlonso.TabIndex = 45
        Me.pbxLogoAlonso.TabStop = False
        Me.pbxLogoAlonso.Visible = False
        '
        'pbxLogoGJarque
        '
        Me.pbxLogoGJarque.Image = CType(resources.GetObject("pbxLogoGJarque.Image"), System.Drawing.Image)
        Me.pbxLogoGJarque.Location = New System.Drawing.Point(725, 558)
        Me.pbxLogoGJarque.Name = "pbxLogoGJarque"
        Me.pbxLogoGJarque.Size = New System.Drawing.Size(10, 10)
        Me.pbxLogoGJarque.TabIndex = 46
        Me.pbxLogoGJarque.TabStop = False
        Me.pbxLogoGJarque.Visible = False
        '
        'pbxLogoGerdau
        '
        Me.pbxLogoGerdau.Image = CType(resources.GetObject("pbxLogoGerdau.Image"), System.Drawing.Image)
        Me.pbxLogoGerdau.Location = New System.Drawing.Point(702, 558)
        Me.pbxLogoGerdau.Name = "pbxLogoGerdau"
        Me.pbxLogoGerdau.Size = New System.Drawing.Size(10, 10)
        Me.pbxLogoGerdau.TabIndex = 47
        Me.pbxLogoGerdau.TabStop = False
        Me.pbxLogoGerdau.Visible = False
        '
        'pbxLogoGrupoArquitectura
        '
        Me.pbxLogoGrupoArquitectura.Image = CType(resources.GetObject("pbxLogoGrupoArquitectura.Image"), System.Drawing.Image)
        Me.pbxLogoGrupoArquitectura.Location = New System.Drawing.Point(686, 574)
        Me.pbxLogoGrupoArquitectura.Name = "pbxLogoGrupoArquitectura"
        Me.pbxLogoGrupoArquitectura.Size = New System.Drawing.Size(10, 10)
        Me.pbxLogoGrupoArquitectura.TabIndex = 48
        Me.pbxLogoGrupoArquitectura.TabStop = False
        Me.pbxLogoGrupoArquitectura.Visible = False
        '
        'pbxSolana
        '
        Me.pbxSolana.Image = CType(resources.GetObject("pbxSolana.Image"), System.Drawing.Image)
        Me.pbxSolana.Location = New System.Drawing.Point(702, 589)
        Me.pbxSolana.Name = "pbxSolana"
        Me.pbxSolana.Size = New System.Drawing.Size(10, 10)
        Me.pbxSolana.TabIndex = 49
        Me.pbxSolana.TabStop = False
        Me.pbxSolana.Visible = False
        '
        'pbxLogoFESA
        '
        Me.pbxLogoFESA.Image = CType(resources.GetObject("pbxLogoFESA.Image"), System.Drawing.Image)
        Me.pbxLogoFESA.Location = New System.Drawing.Point(702, 574)
        Me.pbxLogoFESA.Name = "pbxLogoFESA"
        Me.pbxLogoFESA.Size = New System.Drawing.Size(10, 10)
        Me.pbxLogoFESA.TabIndex = 50
        Me.pbxLogoFESA.TabStop = False
        Me.pbxLogoFESA.Visible = False
        '
        'pbxlogoMucar
        '
        Me.pbxlogoMucar.Image = CType(resources.GetObject("pbxlogoMucar.Image"), System.Drawing.Image)
        Me.pbxlogoMucar.Location = New System.Drawing.Point(725, 576)
        Me.pbxlogoMucar.Name = "pbxlogoMucar"
        Me.pbxlogoMucar.Size = New System.Drawing.Size(10, 10)
        Me.pbxlogoMucar.TabIndex = 51
        Me.pbxlogoMucar.TabStop = False
        Me.pbxlogoMucar.Visible = False
        '
        'frmInicioFlexion
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1082, 662)
        Me.Controls.Add(Me.pbxlogoMucar)
        Me.Controls.Add(Me.pbxLogoFESA)
        Me.Controls.Add(Me.pbxSolana)
        Me.Controls.Add(Me.pbxLogoGrupoArquitectura)
        Me.Controls.Add(Me.pbxLogoGerdau)
        Me.Controls.Add(Me.pbxLogoGJarque)
        Me.Controls.Add(Me.pbxLogoAlonso)
        Me.Controls.Add(Me.pbxLogo1)
        Me.Controls.Add(Me.LabelCortesia1)
        Me.Controls.Add(Me.pbxLogo2)
        Me.Controls.Add(Me.lblCortesia2)
        Me.Controls.Add(Me.lblFotos1)
        Me.Controls.Add(Me.pbxTexto7Paradero)
        Me.Controls.Add(Me.pbxPuenteRicardo)
        Me.Controls.Add(Me.pbxImagen122)
        Me.Controls.Add(Me.pbxImagen121)
        Me.Controls.Add(Me.pbxImagen112)
        Me.Controls.Add(Me.pbxImagen111)
        Me.Controls.Add(Me.pbxImagen102)
        Me.Controls.Add(Me.pbxImagen101)
        Me.Controls.Add(Me.pbxImagen93)
        Me.Controls.Add(Me.pbxSala)
        Me.Controls.Add(Me.pbxImagen91)
        Me.Controls.Add(Me.pbxImagen82)
        Me.Controls.Add(Me.pbxImagen81)
        Me.Controls.Add(Me.pbxImagen72)
        Me.Controls.Add(Me.pbxPuentePoetas)
        Me.Controls.Add(Me.pbxBodega)
        Me.Controls.Add(Me.pbxNaveIndustrial)
        Me.Controls.Add(Me.pbxLosacero)
        Me.Controls.Add(Me.pbxGrua2)
        Me.Controls.Add(Me.pbxEstacionamiento)
        Me.Controls.Add(Me.pbxGrua1)
        Me.Controls.Add(Me.pbxTexto12)
        Me.Controls.Add(Me.pbxTexto7)
        Me.Controls.Add(Me.pbxTexto6)
        Me.Controls.Add(Me.pbxTexto11)
        Me.Controls.Add(Me.pbxTexto10)
        Me.Controls.Add(Me.pbxTexto9)
        Me.Controls.Add(Me.pbxTexto8)
        Me.Controls.Add(Me.pbxTexto5)
        Me.Controls.Add(Me.pbxTexto4)
        Me.Controls.Add(Me.pbxTexto3)
        Me.Controls.Add(Me.pbxTexto2)
        Me.Controls.Add(Me.btnSalir)
        Me.Controls.Add(Me.btnImagenAnt)
        Me.Controls.Add(Me.btnSteImagen)
        Me.Controls.Add(Me.pbxCuadro2)
        Me.Controls.Add(Me.pbxCuadro1)
        Me.Font = New System.Drawing.Font("Tahoma", 11.89565!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmInicioFlexion"
        Me.Text = "Introducción a Flexión"
        CType(Me.pbxCuadro1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxCuadro2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxNaveIndustrial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLosacero, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxGrua2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxEstacionamiento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxGrua1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxBodega, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxImagen91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxImagen82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxImagen81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxImagen72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxPuentePoetas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxImagen111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxImagen102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxImagen101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxImagen93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxSala, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxImagen112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxImagen122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxImagen121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxPuenteRicardo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto7Paradero, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLogo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLogo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLogoAlonso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLogoGJarque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLogoGerdau, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLogoGrupoArquitectura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxSolana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLogoFESA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxlogoMucar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pbxCuadro1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxCuadro2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnSteImagen As System.Windows.Forms.Button
    Friend WithEvents btnImagenAnt As System.Windows.Forms.Button
    Friend WithEvents btnSalir As System.Windows.Forms.Button
    Friend WithEvents pbxTexto2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto3 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto5 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto4 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto11 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto10 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto9 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto8 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto7 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto6 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxNaveIndustrial As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLosacero As System.Windows.Forms.PictureBox
    Friend WithEvents pbxGrua2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxEstacionamiento As System.Windows.Forms.PictureBox
    Friend WithEvents pbxGrua1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto12 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxBodega As System.Windows.Forms.PictureBox
    Friend WithEvents pbxImagen91 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxImagen82 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxImagen81 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxImagen72 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxPuentePoetas As System.Windows.Forms.PictureBox
    Friend WithEvents pbxImagen111 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxImagen102 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxImagen101 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxImagen93 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxSala As System.Windows.Forms.PictureBox
    Friend WithEvents pbxImagen112 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxImagen122 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxImagen121 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxPuenteRicardo As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto7Paradero As System.Windows.Forms.PictureBox
    Friend WithEvents lblFotos1 As System.Windows.Forms.Label
    Friend WithEvents lblCortesia2 As System.Windows.Forms.Label
    Friend WithEvents pbxLogo2 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelCortesia1 As System.Windows.Forms.Label
    Friend WithEvents pbxLogo1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLogoAlonso As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLogoGJarque As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLogoGerdau As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLogoGrupoArquitectura As System.Windows.Forms.PictureBox
    Friend WithEvents pbxSolana As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLogoFESA As System.Windows.Forms.PictureBox
    Friend WithEvents pbxlogoMucar As System.Windows.Forms.PictureBox
End Class

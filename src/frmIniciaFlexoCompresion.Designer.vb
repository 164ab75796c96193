<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIniciaFlexoCompresion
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIniciaFlexoCompresion))
        Me.btnSalir = New System.Windows.Forms.Button()
        Me.pbxLogoFabre = New System.Windows.Forms.PictureBox()
        Me.pbxNaveFabre = New System.Windows.Forms.PictureBox()
        Me.pbxNaveSolana = New System.Windows.Forms.PictureBox()
        Me.pbxCasaTepoztlan = New System.Windows.Forms.PictureBox()
        Me.pbxTorre = New System.Windows.Forms.PictureBox()
        Me.pbxEdificioSolana = New System.Windows.Forms.PictureBox()
        Me.pbxEdificioGJarque = New System.Windows.Forms.PictureBox()
        Me.pbxSegundoOrden = New System.Windows.Forms.PictureBox()
        Me.pbxLogoGrupoArquitectura = New System.Windows.Forms.PictureBox()
        Me.pbxLogoGerdau = New System.Windows.Forms.PictureBox()
        Me.pbxLogoGJarque = New System.Windows.Forms.PictureBox()
        Me.pbxSolana = New System.Windows.Forms.PictureBox()
        Me.lblFotos1 = New System.Windows.Forms.Label()
        Me.btnImagenes = New System.Windows.Forms.Button()
        Me.pbxTextoAnalisis = New System.Windows.Forms.PictureBox()
        Me.pbxFoto = New System.Windows.Forms.PictureBox()
        Me.pbxTexto4PDeltaGrande = New System.Windows.Forms.PictureBox()
        Me.pbxTextoCm = New System.Windows.Forms.PictureBox()
        Me.pbxTexto2PDeltaChica = New System.Windows.Forms.PictureBox()
        Me.pbxPrimerOrden = New System.Windows.Forms.PictureBox()
        Me.pbxSumaInteraccion = New System.Windows.Forms.PictureBox()
        Me.pbxSuposicionesMetodos = New System.Windows.Forms.PictureBox()
        Me.pbxPalabraDiseño = New System.Windows.Forms.PictureBox()
        Me.pbxTexto = New System.Windows.Forms.PictureBox()
        Me.pbxOficinaKorea = New System.Windows.Forms.PictureBox()
        Me.pbxRestGotemberg = New System.Windows.Forms.PictureBox()
        Me.pbxCharlangeBlegica = New System.Windows.Forms.PictureBox()
        Me.pbxArlanda = New System.Windows.Forms.PictureBox()
        Me.pbxNaveSolana2 = New System.Windows.Forms.PictureBox()
        Me.pbxTena = New System.Windows.Forms.PictureBox()
        Me.pbxCasa2 = New System.Windows.Forms.PictureBox()
        Me.pbxCasaHP = New System.Windows.Forms.PictureBox()
        Me.pbxCasaHidalga = New System.Windows.Forms.PictureBox()
        Me.pbxCasaEncinos = New System.Windows.Forms.PictureBox()
        Me.pbxNY = New System.Windows.Forms.PictureBox()
        Me.pbxCasaMiller = New System.Windows.Forms.PictureBox()
        Me.lblImagenFoto = New System.Windows.Forms.Label()
        Me.lblImagenFoto2 = New System.Windows.Forms.Label()
        Me.pbxAlberca = New System.Windows.Forms.PictureBox()
        Me.btnSiguiente = New System.Windows.Forms.Button()
        CType(Me.pbxLogoFabre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxNaveFabre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxNaveSolana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxCasaTepoztlan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTorre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxEdificioSolana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxEdificioGJarque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxSegundoOrden, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLogoGrupoArquitectura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLogoGerdau, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLogoGJarque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxSolana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoAnalisis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxFoto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto4PDeltaGrande, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoCm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto2PDeltaChica, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxPrimerOrden, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxSumaInteraccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxSuposicionesMetodos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxPalabraDiseño, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxOficinaKorea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxRestGotemberg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxCharlangeBlegica, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxArlanda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxNaveSolana2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxCasa2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxCasaHP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxCasaHidalga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxCasaEncinos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxNY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxCasaMiller, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxAlberca, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSalir
        '
        Me.btnSalir.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalir.ForeColor = System.Drawing.Color.White
        Me.btnSalir.Location = New System.Drawing.Point(986, 609)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(61, 45)
        Me.btnSalir.TabIndex = 345
        Me.btnSalir.Text = "Salir"
        Me.btnSalir.UseVisualStyleBackColor = False
        '
        'pbxLogoFabre
        '
        Me.pbxLogoFabre.Image = CType(resources.GetObject("pbxLogoFabre.Image"), System.Drawing.Image)
        Me.pbxLogoFabre.Location = New System.Drawing.Point(698, 571)
        Me.pbxLogoFabre.Name = "pbxLogoFabre"
        Me.pbxLogoFabre.Size = New System.Drawing.Size(10, 10)
        Me.pbxLogoFabre.TabIndex = 344
        Me.pbxLogoFabre.TabStop = False
        Me.pbxLogoFabre.Visible = False
        '
        'pbxNaveFabre
        '
        Me.pbxNaveFabre.Image = CType(resources.GetObject("pbxNaveFabre.Image"), System.Drawing.Image)
        Me.pbxNaveFabre.Location = New System.Drawing.Point(977, 572)
        Me.pbxNaveFabre.Name = "pbxNaveFabre"
        Me.pbxNaveFabre.Size = New System.Drawing.Size(10, 10)
        Me.pbxNaveFabre.TabIndex = 343
        Me.pbxNaveFabre.TabStop = False
        Me.pbxNaveFabre.Visible = False
        '
        'pbxNaveSolana
        '
        Me.pbxNaveSolana.Image = CType(resources.GetObject("pbxNaveSolana.Image"), System.Drawing.Image)
        Me.pbxNaveSolana.Location = New System.Drawing.Point(946, 572)
        Me.pbxNaveSolana.Name = "pbxNaveSolana"
        Me.pbxNaveSolana.Size = New System.Drawing.Size(10, 10)
        Me.pbxNaveSolana.TabIndex = 342
        Me.pbxNaveSolana.TabStop = False
        Me.pbxNaveSolana.Visible = False
        '
        'pbxCasaTepoztlan
        '
        Me.pbxCasaTepoztlan.Image = CType(resources.GetObject("pbxCasaTepoztlan.Image"), System.Drawing.Image)
        Me.pbxCasaTepoztlan.Location = New System.Drawing.Point(913, 572)
        Me.pbxCasaTepoztlan.Name = "pbxCasaTepoztlan"
        Me.pbxCasaTepoztlan.Size = New System.Drawing.Size(10, 10)
        Me.pbxCasaTepoztlan.TabIndex = 341
        Me.pbxCasaTepoztlan.TabStop = False
        Me.pbxCasaTepoztlan.Visible = False
        '
        'pbxTorre
        '
        Me.pbxTorre.Image = CType(resources.GetObject("pbxTorre.Image"), System.Drawing.Image)
        Me.pbxTorre.Location = New System.Drawing.Point(882, 571)
        Me.pbxTorre.Name = "pbxTorre"
        Me.pbxTorre.Size = New System.Drawing.Size(10, 10)
        Me.pbxTorre.TabIndex = 340
        Me.pbxTorre.TabStop = False
        Me.pbxTorre.Visible = False
        '
        'pbxEdificioSolana
        '
        Me.pbxEdificioSolana.Image = CType(resources.GetObject("pbxEdificioSolana.Image"), System.Drawing.Image)
        Me.pbxEdificioSolana.Location = New System.Drawing.Point(859, 571)
        Me.pbxEdificioSolana.Name = "pbxEdificioSolana"
        Me.pbxEdificioSolana.Size = New System.Drawing.Size(10, 10)
        Me.pbxEdificioSolana.TabIndex = 339
        Me.pbxEdificioSolana.TabStop = False
        Me.pbxEdificioSolana.Visible = False
        '
        'pbxEdificioGJarque
        '
        Me.pbxEdificioGJarque.Image = CType(resources.GetObject("pbxEdificioGJarque.Image"), System.Drawing.Image)
        Me.pbxEdificioGJarque.Location = New System.Drawing.Point(826, 572)
        Me.pbxEdificioGJarque.Name = "pbxEdificioGJarque"
        Me.pbxEdificioGJarque.Size = New System.Drawing.Size(10, 10)
        Me.pbxEdificioGJarque.TabIndex = 338
        Me.pbxEdificioGJarque.TabStop = False
        Me.pbxEdificioGJarque.Visible = False
        '
        'pbxSegundoOrden
        '
        Me.pbxSegundoOrden.Image = CType(resources.GetObject("pbxSegundoOrden.Image"), System.Drawing.Image)
        Me.pbxSegundoOrden.Location = New System.Drawing.Point(953, 588)
        Me.pbxSegundoOrden.Name = "pbxSegundoOrden"
        Me.pbxSegundoOrden.Size = New System.Drawing.Size(10, 10)
        Me.pbxSegundoOrden.TabIndex = 337
        Me.pbxSegundoOrden.TabStop = False
        Me.pbxSegundoOrden.Visible = False
        '
        'pbxLogoGrupoArquitectura
        '
        Me.pbxLogoGrupoArquitectura.Image = CType(resources.GetObject("pbxLogoGrupoArquitectura.Image"), System.Drawing.Image)
        Me.pbxLogoGrupoArquitectura.Location = New System.Drawing.Point(798, 571)
        Me.pbxLogoGrupoArquitectura.Name = "pbxLogoGrupoArquitectura"
        Me.pbxLogoGrupoArquitectura.Size = New System.Drawing.Size(10, 10)
        Me.pbxLogoGrupoArquitectura.TabIndex = 336
        Me.pbxLogoGrupoArquitectura.TabStop = False
        Me.pbxLogoGrupoArquitectura.Visible = False
        '
        'pbxLogoGerdau
        '
        Me.pbxLogoGerdau.Image = CType(resources.GetObject("pbxLogoGerdau.Image"), System.Drawing.Image)
        Me.pbxLogoGerdau.Location = New System.Drawing.Point(747, 571)
        Me.pbxLogoGerdau.Name = "pbxLogoGerdau"
        Me.pbxLogoGerdau.Size = New System.Drawing.Size(10, 10)
        Me.pbxLogoGerdau.TabIndex = 335
        Me.pbxLogoGerdau.TabStop = False
        Me.pbxLogoGerdau.Visible = False
        '
        'pbxLogoGJarque
        '
        Me.pbxLogoGJarque.Image = CType(resources.GetObject("pbxLogoGJarque.Image"), System.Drawing.Image)
        Me.pbxLogoGJarque.Location = New System.Drawing.Point(770, 571)
        Me.pbxLogoGJarque.Name = "pbxLogoGJarque"
        Me.pbxLogoGJarque.Size = New System.Drawing.Size(10, 10)
        Me.pbxLogoGJarque.TabIndex = 334
        Me.pbxLogoGJarque.TabStop = False
        Me.pbxLogoGJarque.Visible = False
        '
        'pbxSolana
        '
        Me.pbxSolana.Image = CType(resources.GetObject("pbxSolana.Image"), System.Drawing.Image)
        Me.pbxSolana.Location = New System.Drawing.Point(717, 571)
        Me.pbxSolana.Name = "pbxSolana"
        Me.pbxSolana.Size = New System.Drawing.Size(10, 10)
        Me.pbxSolana.TabIndex = 333
        Me.pbxSolana.TabStop = False
        Me.pbxSolana.Visible = False
        '
        'lblFotos1
        '
        Me.lblFotos1.BackColor = System.Drawing.Color.White
        Me.lblFotos1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFotos1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFotos1.Location = New System.Drawing.Point(13, 587)
        Me.lblFotos1.Name = "lblFotos1"
        Me.lblFotos1.Size = New System.Drawing.Size(553, 58)
        Me.lblFotos1.TabIndex = 328
        Me.lblFotos1.Text = "El diseño de elementos a Flexocompresión está asociado principalmente con los edif" & _
    "icios urbanos"
        Me.lblFotos1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnImagenes
        '
        Me.btnImagenes.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnImagenes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImagenes.ForeColor = System.Drawing.Color.White
        Me.btnImagenes.Location = New System.Drawing.Point(755, 609)
        Me.btnImagenes.Name = "btnImagenes"
        Me.btnImagenes.Size = New System.Drawing.Size(81, 45)
        Me.btnImagenes.TabIndex = 327
        Me.btnImagenes.Text = "Imágenes"
        Me.btnImagenes.UseVisualStyleBackColor = False
        '
        'pbxTextoAnalisis
        '
        Me.pbxTextoAnalisis.Image = CType(resources.GetObject("pbxTextoAnalisis.Image"), System.Drawing.Image)
        Me.pbxTextoAnalisis.Location = New System.Drawing.Point(913, 588)
        Me.pbxTextoAnalisis.Name = "pbxTextoAnalisis"
        Me.pbxTextoAnalisis.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoAnalisis.TabIndex = 326
        Me.pbxTextoAnalisis.TabStop = False
        Me.pbxTextoAnalisis.Visible = False
        '
        'pbxFoto
        '
        Me.pbxFoto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxFoto.Image = CType(resources.GetObject("pbxFoto.Image"), System.Drawing.Image)
        Me.pbxFoto.Location = New System.Drawing.Point(560, 13)
        Me.pbxFoto.Margin = New System.Windows.Forms.Padding(4)
        Me.pbxFoto.Name = "pbxFoto"
        Me.pbxFoto.Size = New System.Drawing.Size(456, 412)
        Me.pbxFoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxFoto.TabIndex = 324
        Me.pbxFoto.TabStop = False
        Me.pbxFoto.Visible = False
        '
        'pbxTexto4PDeltaGrande
        '
        Me.pbxTexto4PDeltaGrande.Image = CType(resources.GetObject("pbxTexto4PDeltaGrande.Image"), System.Drawing.Image)
        Me.pbxTexto4PDeltaGrande.Location = New System.Drawing.Point(882, 588)
        Me.pbxTexto4PDeltaGrande.Name = "pbxTexto4PDeltaGrande"
        Me.pbxTexto4PDeltaGrande.Size = New System.Drawing.Size(10, 10)
        Me.pbxTexto4PDeltaGrande.TabIndex = 323
        Me.pbxTexto4PDeltaGrande.TabStop = False
        Me.pbxTexto4PDeltaGrande.Visible = False
        '
        'pbxTextoCm
        '
        Me.pbxTextoCm.Image = CType(resources.GetObject("pbxTextoCm.Image"), System.Drawing.Image)
        Me.pbxTextoCm.Location = New System.Drawing.Point(859, 588)
        Me.pbxTextoCm.Name = "pbxTextoCm"
        Me.pbxTextoCm.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoCm.TabIndex = 322
        Me.pbxTextoCm.TabStop = False
        Me.pbxTextoCm.Visible = False
        '
        'pbxTexto2PDeltaChica
        '
        Me.pbxTexto2PDeltaChica.Image = CType(resources.GetObject("pbxTexto2PDeltaChica.Image"), System.Drawing.Image)
        Me.pbxTexto2PDeltaChica.Location = New System.Drawing.Point(836, 588)
        Me.pbxTexto2PDeltaChica.Name = "pbxTexto2PDeltaChica"
        Me.pbxTexto2PDeltaChica.Size = New System.Drawing.Size(10, 10)
        Me.pbxTexto2PDeltaChica.TabIndex = 321
        Me.pbxTexto2PDeltaChica.TabStop = False
        Me.pbxTexto2PDeltaChica.Visible = False
        '
        'pbxPrimerOrden
        '
        Me.pbxPrimerOrden.Image = CType(resources.GetObject("pbxPrimerOrden.Image"), System.Drawing.Image)
        Me.pbxPrimerOrden.Location = New System.Drawing.Point(807, 588)
        Me.pbxPrimerOrden.Name = "pbxPrimerOrden"
        Me.pbxPrimerOrden.Size = New System.Drawing.Size(10, 10)
        Me.pbxPrimerOrden.TabIndex = 320
        Me.pbxPrimerOrden.TabStop = False
        Me.pbxPrimerOrden.Visible = False
        '
        'pbxSumaInteraccion
        '
        Me.pbxSumaInteraccion.Image = CType(resources.GetObject("pbxSumaInteraccion.Image"), System.Drawing.Image)
        Me.pbxSumaInteraccion.Location = New System.Drawing.Point(778, 588)
        Me.pbxSumaInteraccion.Name = "pbxSumaInteraccion"
        Me.pbxSumaInteraccion.Size = New System.Drawing.Size(10, 10)
        Me.pbxSumaInteraccion.TabIndex = 319
        Me.pbxSumaInteraccion.TabStop = False
        Me.pbxSumaInteraccion.Visible = False
        '
        'pbxSuposicionesMetodos
        '
        Me.pbxSuposicionesMetodos.Image = CType(resources.GetObject("pbxSuposicionesMetodos.Image"), System.Drawing.Image)
        Me.pbxSuposicionesMetodos.Location = New System.Drawing.Point(747, 588)
        Me.pbxSuposicionesMetodos.Name = "pbxSuposicionesMetodos"
        Me.pbxSuposicionesMetodos.Size = New System.Drawing.Size(10, 10)
        Me.pbxSuposicionesMetodos.TabIndex = 318
        Me.pbxSuposicionesMetodos.TabStop = False
        Me.pbxSuposicionesMetodos.Visible = False
        '
        'pbxPalabraDiseño
        '
        Me.pbxPalabraDiseño.Image = CType(resources.GetObject("pbxPalabraDiseño.Image"), System.Drawing.Image)
        Me.pbxPalabraDiseño.Location = New System.Drawing.Point(717, 588)
        Me.pbxPalabraDiseño.Name = "pbxPalabraDiseño"
        Me.pbxPalabraDiseño.Size = New System.Drawing.Size(10, 10)
        Me.pbxPalabraDiseño.TabIndex = 317
        Me.pbxPalabraDiseño.TabStop = False
        Me.pbxPalabraDiseño.Visible = False
        '
        'pbxTexto
        '
        Me.pbxTexto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxTexto.Image = CType(resources.GetObject("pbxTexto.Image"), System.Drawing.Image)
        Me.pbxTexto.Location = New System.Drawing.Point(6, 13)
        Me.pbxTexto.Margin = New System.Windows.Forms.Padding(4)
        Me.pbxTexto.Name = "pbxTexto"
        Me.pbxTexto.Size = New System.Drawing.Size(495, 495)
        Me.pbxTexto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxTexto.TabIndex = 315
        Me.pbxTexto.TabStop = False
        '
        'pbxOficinaKorea
        '
        Me.pbxOficinaKorea.Image = CType(resources.GetObject("pbxOficinaKorea.Image"), System.Drawing.Image)
        Me.pbxOficinaKorea.Location = New System.Drawing.Point(893, 520)
        Me.pbxOficinaKorea.Name = "pbxOficinaKorea"
        Me.pbxOficinaKorea.Size = New System.Drawing.Size(10, 10)
        Me.pbxOficinaKorea.TabIndex = 346
        Me.pbxOficinaKorea.TabStop = False
        Me.pbxOficinaKorea.Visible = False
        '
        'pbxRestGotemberg
        '
        Me.pbxRestGotemberg.Image = CType(resources.GetObject("pbxRestGotemberg.Image"), System.Drawing.Image)
        Me.pbxRestGotemberg.Location = New System.Drawing.Point(922, 505)
        Me.pbxRestGotemberg.Name = "pbxRestGotemberg"
        Me.pbxRestGotemberg.Size = New System.Drawing.Size(10, 10)
        Me.pbxRestGotemberg.TabIndex = 347
        Me.pbxRestGotemberg.TabStop = False
        Me.pbxRestGotemberg.Visible = False
        '
        'pbxCharlangeBlegica
        '
        Me.pbxCharlangeBlegica.Image = CType(resources.GetObject("pbxCharlangeBlegica.Image"), System.Drawing.Image)
        Me.pbxCharlangeBlegica.Location = New System.Drawing.Point(953, 505)
        Me.pbxCharlangeBlegica.Name = "pbxCharlangeBlegica"
        Me.pbxCharlangeBlegica.Size = New System.Drawing.Size(10, 10)
        Me.pbxCharlangeBlegica.TabIndex = 348
        Me.pbxCharlangeBlegica.TabStop = False
        Me.pbxCharlangeBlegica.Visible = False
        '
        'pbxArlanda
        '
        Me.pbxArlanda.Image = CType(resources.GetObject("pbxArlanda.Image"), System.Drawing.Image)
        Me.pbxArlanda.Location = New System.Drawing.Point(986, 505)
        Me.pbxArlanda.Name = "pbxArlanda"
        Me.pbxArlanda.Size = New System.Drawing.Size(10, 10)
        Me.pbxArlanda.TabIndex = 349
        Me.pbxArlanda.TabStop = False
        Me.pbxArlanda.Visible = False
        '
        'pbxNaveSolana2
        '
        Me.pbxNaveSolana2.Image = CType(resources.GetObject("pbxNaveSolana2.Image"), System.Drawing.Image)
        Me.pbxNaveSolana2.Location = New System.Drawing.Point(1037, 505)
        Me.pbxNaveSolana2.Name = "pbxNaveSolana2"
        Me.pbxNaveSolana2.Size = New System.Drawing.Size(10, 10)
        Me.pbxNaveSolana2.TabIndex = 350
        Me.pbxNaveSolana2.TabStop = False
        Me.pbxNaveSolana2.Visible = False
        '
        'pbxTena
        '
        Me.pbxTena.Image = CType(resources.GetObject("pbxTena.Image"), System.Drawing.Image)
        Me.pbxTena.Location = New System.Drawing.Point(986, 539)
        Me.pbxTena.Name = "pbxTena"
        Me.pbxTena.Size = New System.Drawing.Size(10, 10)
        Me.pbxTena.TabIndex = 351
        Me.pbxTena.TabStop = False
        Me.pbxTena.Visible = False
        '
        'pbxCasa2
        '
        Me.pbxCasa2.Image = CType(resources.GetObject("pbxCasa2.Image"), System.Drawing.Image)
        Me.pbxCasa2.Location = New System.Drawing.Point(922, 521)
        Me.pbxCasa2.Name = "pbxCasa2"
        Me.pbxCasa2.Size = New System.Drawing.Size(10, 10)
        Me.pbxCasa2.TabIndex = 352
        Me.pbxCasa2.TabStop = False
        Me.pbxCasa2.Visible = False
        '
        'pbxCasaHP
        '
        Me.pbxCasaHP.Image = CType(resources.GetObject("pbxCasaHP.Image"), System.Drawing.Image)
        Me.pbxCasaHP.Location = New System.Drawing.Point(1018, 464)
        Me.pbxCasaHP.Name = "pbxCasaHP"
        Me.pbxCasaHP.Size = New System.Drawing.Size(10, 10)
        Me.pbxCasaHP.TabIndex = 353
        Me.pbxCasaHP.TabStop = False
        Me.pbxCasaHP.Visible = False
        '
        'pbxCasaHidalga
        '
        Me.pbxCasaHidalga.Image = CType(resources.GetObject("pbxCasaHidalga.Image"), System.Drawing.Image)
        Me.pbxCasaHidalga.Location = New System.Drawing.Point(1052, 464)
        Me.pbxCasaHidalga.Name = "pbxCasaHidalga"
        Me.pbxCasaHidalga.Size = New System.Drawing.Size(10, 10)
        Me.pbxCasaHidalga.TabIndex = 354
        Me.pbxCasaHidalga.TabStop = False
        Me.pbxCasaHidalga.Visible = False
        '
        'pbxCasaEncinos
        '
        Me.pbxCasaEncinos.Image = CType(resources.GetObject("pbxCasaEncinos.Image"), System.Drawing.Image)
        Me.pbxCasaEncinos.Location = New System.Drawing.Point(931, 464)
        Me.pbxCasaEncinos.Name = "pbxCasaEncinos"
        Me.pbxCasaEncinos.Size = New System.Drawing.Size(10, 10)
        Me.pbxCasaEncinos.TabIndex = 355
        Me.pbxCasaEncinos.TabStop = False
        Me.pbxCasaEncinos.Visible = False
        '
        'pbxNY
        '
        Me.pbxNY.Image = CType(resources.GetObject("pbxNY.Image"), System.Drawing.Image)
        Me.pbxNY.Location = New System.Drawing.Point(977, 464)
        Me.pbxNY.Name = "pbxNY"
        Me.pbxNY.Size = New System.Drawing.Size(10, 10)
        Me.pbxNY.TabIndex = 356
        Me.pbxNY.TabStop = False
        Me.pbxNY.Visible = False
        '
        'pbxCasaMiller
        '
        Me.pbxCasaMiller.Image = CType(resources.GetObject("pbxCasaMiller.Image"), System.Drawing.Image)
        Me.pbxCasaMiller.Location = New System.Drawing.Point(893, 464)
        Me.pbxCasaMiller.Name = "pbxCasaMiller"
        Me.pbxCasaMiller.Size = New System.Drawing.Size(10, 10)
        Me.pbxCasaMiller.TabIndex = 357
        Me.pbxCasaMiller.TabStop = False
        Me.pbxCasaMiller.Visible = False
        '
        'lblImagenFoto
        '
        Me.lblImagenFoto.AutoSize = True
        Me.lblImagenFoto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImagenFoto.Location = New System.Drawing.Point(12, 551)
        Me.lblImagenFoto.Name = "lblImagenFoto"
        Me.lblImagenFoto.Size = New System.Drawing.Size(126, 15)
        Me.lblImagenFoto.TabIndex = 358
        Me.lblImagenFoto.Text = "Imagen revista IISI"
        '
        'lblImagenFoto2
        '
        Me.lblImagenFoto2.AutoSize = True
        Me.lblImagenFoto2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImagenFoto2.Location = New System.Drawing.Point(559, 551)
        Me.lblImagenFoto2.Name = "lblImagenFoto2"
        Me.lblImagenFoto2.Size = New System.Drawing.Size(126, 15)
        Me.lblImagenFoto2.TabIndex = 359
        Me.lblImagenFoto2.Text = "Imagen revista IISI"
        Me.lblImagenFoto2.Visible = False
        '
        'pbxAlberca
        '
        Me.pbxAlberca.Image = CType(resources.GetObject("pbxAlberca.Image"), System.Drawing.Image)
        Me.pbxAlberca.Location = New System.Drawing.Point(875, 464)
        Me.pbxAlberca.Name = "pbxAlberca"
        Me.pbxAlberca.Size = New System.Drawing.Size(10, 10)
        Me.pbxAlberca.TabIndex = 360
        Me.pbxAlberca.TabStop = False
        Me.pbxAlberca.Visible = False
        '
        'btnSiguiente
        '
        Me.btnSiguiente.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSiguiente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSiguiente.ForeColor = System.Drawing.Color.White
        Me.btnSiguiente.Location = New System.Drawing.Point(875, 609)
        Me.btnSiguiente.Name = "btnSiguiente"
        Me.btnSiguiente.Size = New System.Drawing.Size(81, 45)
        Me.btnSiguiente.TabIndex = 325
        Me.btnSiguiente.Text = "Siguiente"
        Me.btnSiguiente.UseVisualStyleBackColor = False
        Me.btnSiguiente.Visible = False
        '
        'frmIniciaFlexoCompresion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1084, 662)
        Me.Controls.Add(Me.pbxAlberca)
        Me.Controls.Add(Me.lblImagenFoto2)
        Me.Controls.Add(Me.lblImagenFoto)
        Me.Controls.Add(Me.pbxCasaMiller)
        Me.Controls.Add(Me.pbxNY)
        Me.Controls.Add(Me.pbxCasaEncinos)
        Me.Controls.Add(Me.pbxCasaHidalga)
        Me.Controls.Add(Me.pbxCasaHP)
        Me.Controls.Add(Me.pbxCasa2)
        Me.Controls.Add(Me.pbxTena)
        Me.Controls.Add(Me.pbxNaveSolana2)
        Me.Controls.Add(Me.pbxArlanda)
        Me.Controls.Add(Me.pbxCharlangeBlegica)
        Me.Controls.Add(Me.pbxRestGotemberg)
        Me.Controls.Add(Me.pbxOficinaKorea)
        Me.Controls.Add(Me.btnSalir)
        Me.Controls.Add(Me.pbxLogoFabre)
        Me.Controls.Add(Me.pbxNaveFabre)
        Me.Controls.Add(Me.pbxNaveSolana)
        Me.Controls.Add(Me.pbxCasaTepoztlan)
        Me.Controls.Add(Me.pbxTorre)
        Me.Controls.Add(Me.pbxEdificioSolana)
        Me.Controls.Add(Me.pbxEdificioGJarque)
        Me.Controls.Add(Me.pbxSegundoOrden)
        Me.Controls.Add(Me.pbxLogoGrupoArquitectura)
        Me.Controls.Add(Me.pbxLogoGerdau)
        Me.Controls.Add(Me.pbxLogoGJarque)
        Me.Controls.Add(Me.pbxSolana)
        Me.Controls.Add(Me.lblFotos1)
        Me.Controls.Add(Me.btnImagenes)
        Me.Controls.Add(Me.pbxTextoAnalisis)
        Me.Controls.Add(Me.btnSiguiente)
        Me.Controls.Add(Me.pbxFoto)
        Me.Controls.Add(Me.pbxTexto4PDeltaGrande)
        Me.Controls.Add(Me.pbxTextoCm)
        Me.Controls.Add(Me.pbxTexto2PDeltaChica)
        Me.Controls.Add(Me.pbxPrimerOrden)
        Me.Controls.Add(Me.pbxSumaInteraccion)
        Me.Controls.Add(Me.pbxSuposicionesMetodos)
        Me.Controls.Add(Me.pbxPalabraDiseño)
        Me.Controls.Add(Me.pbxTexto)
        Me.Name = "frmIniciaFlexoCompresion"
        Me.Text = "frmIniciaFlexoCompresion"
        CType(Me.pbxLogoFabre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxNaveFabre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxNaveSolana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxCasaTepoztlan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTorre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxEdificioSolana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxEdificioGJarque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxSegundoOrden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLogoGrupoArquitectura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLogoGerdau, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLogoGJarque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxSolana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoAnalisis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxFoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto4PDeltaGrande, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoCm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto2PDeltaChica, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxPrimerOrden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxSumaInteraccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxSuposicionesMetodos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxPalabraDiseño, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxOficinaKorea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxRestGotemberg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxCharlangeBlegica, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxArlanda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxNaveSolana2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxCasa2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxCasaHP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxCasaHidalga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxCasaEncinos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxNY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxCasaMiller, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxAlberca, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSalir As System.Windows.Forms.Button
    Friend WithEvents pbxLogoFabre As System.Windows.Forms.PictureBox
    Friend WithEvents pbxNaveFabre As System.Windows.Forms.PictureBox
    Friend WithEvents pbxNaveSolana As System.Windows.Forms.PictureBox
    Friend WithEvents pbxCasaTepoztlan As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTorre As System.Windows.Forms.PictureBox
    Friend WithEvents pbxEdificioSolana As System.Windows.Forms.PictureBox
    Friend WithEvents pbxEdificioGJarque As System.Windows.Forms.PictureBox
    Friend WithEvents pbxSegundoOrden As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLogoGrupoArquitectura As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLogoGerdau As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLogoGJarque As System.Windows.Forms.PictureBox
    Friend WithEvents pbxSolana As System.Windows.Forms.PictureBox
    Friend WithEvents lblFotos1 As System.Windows.Forms.Label
    Friend WithEvents btnImagenes As System.Windows.Forms.Button
    Friend WithEvents pbxTextoAnalisis As System.Windows.Forms.PictureBox
    Friend WithEvents pbxFoto As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto4PDeltaGrande As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoCm As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto2PDeltaChica As System.Windows.Forms.PictureBox
    Friend WithEvents pbxPrimerOrden As System.Windows.Forms.PictureBox
    Friend WithEvents pbxSumaInteraccion As System.Windows.Forms.PictureBox
    Friend WithEvents pbxSuposicionesMetodos As System.Windows.Forms.PictureBox
    Friend WithEvents pbxPalabraDiseño As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto As System.Windows.Forms.PictureBox
    Friend WithEvents pbxOficinaKorea As System.Windows.Forms.PictureBox
    Friend WithEvents pbxRestGotemberg As System.Windows.Forms.PictureBox
    Friend WithEvents pbxCharlangeBlegica As System.Windows.Forms.PictureBox
    Friend WithEvents pbxArlanda As System.Windows.Forms.PictureBox
    Friend WithEvents pbxNaveSolana2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTena As System.Windows.Forms.PictureBox
    Friend WithEvents pbxCasa2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxCasaHP As System.Windows.Forms.PictureBox
    Friend WithEvents pbxCasaHidalga As System.Windows.Forms.PictureBox
    Friend WithEvents pbxCasaEncinos As System.Windows.Forms.PictureBox
    Friend WithEvents pbxNY As System.Windows.Forms.PictureBox
    Friend WithEvents pbxCasaMiller As System.Windows.Forms.PictureBox
    Friend WithEvents lblImagenFoto As System.Windows.Forms.Label
    Friend WithEvents lblImagenFoto2 As System.Windows.Forms.Label
    Friend WithEvents pbxAlberca As System.Windows.Forms.PictureBox
    Friend WithEvents btnSiguiente As System.Windows.Forms.Button
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIntroduccionFlexocompresion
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIntroduccionFlexocompresion))
        Me.pbxTexto = New System.Windows.Forms.PictureBox()
        Me.pbxPalabraDiseño = New System.Windows.Forms.PictureBox()
        Me.pbxTextMetodosAnalisis = New System.Windows.Forms.PictureBox()
        Me.pbxSumaInteraccionAISC = New System.Windows.Forms.PictureBox()
        Me.pbxTexto4PDeltaGrandeAISC = New System.Windows.Forms.PictureBox()
        Me.pbxTextoCm = New System.Windows.Forms.PictureBox()
        Me.pbxTexto2PDeltaChicaAISC = New System.Windows.Forms.PictureBox()
        Me.pbxPrimerOrdenAISC = New System.Windows.Forms.PictureBox()
        Me.pbxFoto = New System.Windows.Forms.PictureBox()
        Me.btnSiguiente = New System.Windows.Forms.Button()
        Me.pbxTextoResistenciasRequeridas = New System.Windows.Forms.PictureBox()
        Me.lblFotos1 = New System.Windows.Forms.Label()
        Me.pbxSegundoOrdenAISC = New System.Windows.Forms.PictureBox()
        Me.btnSalir = New System.Windows.Forms.Button()
        Me.pbxSumaInteraccionNTC = New System.Windows.Forms.PictureBox()
        Me.pbxTexoMomentosFinalesNTC = New System.Windows.Forms.PictureBox()
        Me.pbxTextoB1NTC = New System.Windows.Forms.PictureBox()
        Me.pbxTextoIesB2NTC = New System.Windows.Forms.PictureBox()
        Me.pbxTextoSegundoOrdenNTC = New System.Windows.Forms.PictureBox()
        Me.pbxPrimerOrdenNTC = New System.Windows.Forms.PictureBox()
        Me.pbxMomentosAmplificadosAISC = New System.Windows.Forms.PictureBox()
        Me.pbxMomentosAmplificadosNTC = New System.Windows.Forms.PictureBox()
        CType(Me.pbxTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxPalabraDiseño, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextMetodosAnalisis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxSumaInteraccionAISC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto4PDeltaGrandeAISC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoCm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto2PDeltaChicaAISC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxPrimerOrdenAISC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxFoto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoResistenciasRequeridas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxSegundoOrdenAISC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxSumaInteraccionNTC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexoMomentosFinalesNTC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoB1NTC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoIesB2NTC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoSegundoOrdenNTC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxPrimerOrdenNTC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMomentosAmplificadosAISC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMomentosAmplificadosNTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pbxTexto
        '
        Me.pbxTexto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxTexto.Image = CType(resources.GetObject("pbxTexto.Image"), System.Drawing.Image)
        Me.pbxTexto.Location = New System.Drawing.Point(0, 10)
        Me.pbxTexto.Margin = New System.Windows.Forms.Padding(4)
        Me.pbxTexto.Name = "pbxTexto"
        Me.pbxTexto.Size = New System.Drawing.Size(495, 495)
        Me.pbxTexto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxTexto.TabIndex = 81
        Me.pbxTexto.TabStop = False
        '
        'pbxPalabraDiseño
        '
        Me.pbxPalabraDiseño.Image = CType(resources.GetObject("pbxPalabraDiseño.Image"), System.Drawing.Image)
        Me.pbxPalabraDiseño.Location = New System.Drawing.Point(643, 581)
        Me.pbxPalabraDiseño.Name = "pbxPalabraDiseño"
        Me.pbxPalabraDiseño.Size = New System.Drawing.Size(10, 10)
        Me.pbxPalabraDiseño.TabIndex = 102
        Me.pbxPalabraDiseño.TabStop = False
        Me.pbxPalabraDiseño.Visible = False
        '
        'pbxTextMetodosAnalisis
        '
        Me.pbxTextMetodosAnalisis.Image = CType(resources.GetObject("pbxTextMetodosAnalisis.Image"), System.Drawing.Image)
        Me.pbxTextMetodosAnalisis.Location = New System.Drawing.Point(673, 581)
        Me.pbxTextMetodosAnalisis.Name = "pbxTextMetodosAnalisis"
        Me.pbxTextMetodosAnalisis.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextMetodosAnalisis.TabIndex = 103
        Me.pbxTextMetodosAnalisis.TabStop = False
        Me.pbxTextMetodosAnalisis.Visible = False
        '
        'pbxSumaInteraccionAISC
        '
        Me.pbxSumaInteraccionAISC.Image = CType(resources.GetObject("pbxSumaInteraccionAISC.Image"), System.Drawing.Image)
        Me.pbxSumaInteraccionAISC.Location = New System.Drawing.Point(704, 581)
        Me.pbxSumaInteraccionAISC.Name = "pbxSumaInteraccionAISC"
        Me.pbxSumaInteraccionAISC.Size = New System.Drawing.Size(10, 10)
        Me.pbxSumaInteraccionAISC.TabIndex = 104
        Me.pbxSumaInteraccionAISC.TabStop = False
        Me.pbxSumaInteraccionAISC.Visible = False
        '
        'pbxTexto4PDeltaGrandeAISC
        '
        Me.pbxTexto4PDeltaGrandeAISC.Image = CType(resources.GetObject("pbxTexto4PDeltaGrandeAISC.Image"), System.Drawing.Image)
        Me.pbxTexto4PDeltaGrandeAISC.Location = New System.Drawing.Point(844, 581)
        Me.pbxTexto4PDeltaGrandeAISC.Name = "pbxTexto4PDeltaGrandeAISC"
        Me.pbxTexto4PDeltaGrandeAISC.Size = New System.Drawing.Size(10, 10)
        Me.pbxTexto4PDeltaGrandeAISC.TabIndex = 108
        Me.pbxTexto4PDeltaGrandeAISC.TabStop = False
        Me.pbxTexto4PDeltaGrandeAISC.Visible = False
        '
        'pbxTextoCm
        '
        Me.pbxTextoCm.Image = CType(resources.GetObject("pbxTextoCm.Image"), System.Drawing.Image)
        Me.pbxTextoCm.Location = New System.Drawing.Point(821, 581)
        Me.pbxTextoCm.Name = "pbxTextoCm"
        Me.pbxTextoCm.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoCm.TabIndex = 107
        Me.pbxTextoCm.TabStop = False
        Me.pbxTextoCm.Visible = False
        '
        'pbxTexto2PDeltaChicaAISC
        '
        Me.pbxTexto2PDeltaChicaAISC.Image = CType(resources.GetObject("pbxTexto2PDeltaChicaAISC.Image"), System.Drawing.Image)
        Me.pbxTexto2PDeltaChicaAISC.Location = New System.Drawing.Point(798, 581)
        Me.pbxTexto2PDeltaChicaAISC.Name = "pbxTexto2PDeltaChicaAISC"
        Me.pbxTexto2PDeltaChicaAISC.Size = New System.Drawing.Size(10, 10)
        Me.pbxTexto2PDeltaChicaAISC.TabIndex = 106
        Me.pbxTexto2PDeltaChicaAISC.TabStop = False
        Me.pbxTexto2PDeltaChicaAISC.Visible = False
        '
        'pbxPrimerOrdenAISC
        '
        Me.pbxPrimerOrdenAISC.Image = CType(resources.GetObject("pbxPrimerOrdenAISC.Image"), System.Drawing.Image)
        Me.pbxPrimerOrdenAISC.Location = New System.Drawing.Point(769, 581)
        Me.pbxPrimerOrdenAISC.Name = "pbxPrimerOrdenAISC"
        Me.pbxPrimerOrdenAISC.Size = New System.Drawing.Size(10, 10)
        Me.pbxPrimerOrdenAISC.TabIndex = 105
        Me.pbxPrimerOrdenAISC.TabStop = False
        Me.pbxPrimerOrdenAISC.Visible = False
        '
        'pbxFoto
        '
        Me.pbxFoto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxFoto.Image = CType(resources.GetObject("pbxFoto.Image"), System.Drawing.Image)
        Me.pbxFoto.Location = New System.Drawing.Point(545, 10)
        Me.pbxFoto.Margin = New System.Windows.Forms.Padding(4)
        Me.pbxFoto.Name = "pbxFoto"
        Me.pbxFoto.Size = New System.Drawing.Size(456, 412)
        Me.pbxFoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxFoto.TabIndex = 109
        Me.pbxFoto.TabStop = False
        Me.pbxFoto.Visible = False
        '
        'btnSiguiente
        '
        Me.btnSiguiente.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSiguiente.ForeColor = System.Drawing.Color.White
        Me.btnSiguiente.Location = New System.Drawing.Point(837, 602)
        Me.btnSiguiente.Name = "btnSiguiente"
        Me.btnSiguiente.Size = New System.Drawing.Size(81, 45)
        Me.btnSiguiente.TabIndex = 292
        Me.btnSiguiente.Text = "Siguiente"
        Me.btnSiguiente.UseVisualStyleBackColor = False
        '
        'pbxTextoResistenciasRequeridas
        '
        Me.pbxTextoResistenciasRequeridas.Image = CType(resources.GetObject("pbxTextoResistenciasRequeridas.Image"), System.Drawing.Image)
        Me.pbxTextoResistenciasRequeridas.Location = New System.Drawing.Point(875, 581)
        Me.pbxTextoResistenciasRequeridas.Name = "pbxTextoResistenciasRequeridas"
        Me.pbxTextoResistenciasRequeridas.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoResistenciasRequeridas.TabIndex = 293
        Me.pbxTextoResistenciasRequeridas.TabStop = False
        Me.pbxTextoResistenciasRequeridas.Visible = False
        '
        'lblFotos1
        '
        Me.lblFotos1.BackColor = System.Drawing.Color.White
        Me.lblFotos1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFotos1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFotos1.Location = New System.Drawing.Point(12, 573)
        Me.lblFotos1.Name = "lblFotos1"
        Me.lblFotos1.Size = New System.Drawing.Size(553, 58)
        Me.lblFotos1.TabIndex = 297
        Me.lblFotos1.Text = "También se considera en el diseño de estructuras para casas habitación donde se h" & _
    "acen conexiones viga columna totalmente empotradas"
        Me.lblFotos1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFotos1.Visible = False
        '
        'pbxSegundoOrdenAISC
        '
        Me.pbxSegundoOrdenAISC.Image = CType(resources.GetObject("pbxSegundoOrdenAISC.Image"), System.Drawing.Image)
        Me.pbxSegundoOrdenAISC.Location = New System.Drawing.Point(915, 581)
        Me.pbxSegundoOrdenAISC.Name = "pbxSegundoOrdenAISC"
        Me.pbxSegundoOrdenAISC.Size = New System.Drawing.Size(10, 10)
        Me.pbxSegundoOrdenAISC.TabIndex = 306
        Me.pbxSegundoOrdenAISC.TabStop = False
        Me.pbxSegundoOrdenAISC.Visible = False
        '
        'btnSalir
        '
        Me.btnSalir.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSalir.ForeColor = System.Drawing.Color.White
        Me.btnSalir.Location = New System.Drawing.Point(948, 602)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(61, 45)
        Me.btnSalir.TabIndex = 314
        Me.btnSalir.Text = "Salir"
        Me.btnSalir.UseVisualStyleBackColor = False
        '
        'pbxSumaInteraccionNTC
        '
        Me.pbxSumaInteraccionNTC.Image = CType(resources.GetObject("pbxSumaInteraccionNTC.Image"), System.Drawing.Image)
        Me.pbxSumaInteraccionNTC.Location = New System.Drawing.Point(1029, 573)
        Me.pbxSumaInteraccionNTC.Name = "pbxSumaInteraccionNTC"
        Me.pbxSumaInteraccionNTC.Size = New System.Drawing.Size(10, 10)
        Me.pbxSumaInteraccionNTC.TabIndex = 315
        Me.pbxSumaInteraccionNTC.TabStop = False
        Me.pbxSumaInteraccionNTC.Visible = False
        '
        'pbxTexoMomentosFinalesNTC
        '
        Me.pbxTexoMomentosFinalesNTC.Image = CType(resources.GetObject("pbxTexoMomentosFinalesNTC.Image"), System.Drawing.Image)
        Me.pbxTexoMomentosFinalesNTC.Location = New System.Drawing.Point(1029, 604)
        Me.pbxTexoMomentosFinalesNTC.Name = "pbxTexoMomentosFinalesNTC"
        Me.pbxTexoMomentosFinalesNTC.Size = New System.Drawing.Size(10, 10)
        Me.pbxTexoMomentosFinalesNTC.TabIndex = 492
        Me.pbxTexoMomentosFinalesNTC.TabStop = False
        Me.pbxTexoMomentosFinalesNTC.Visible = False
        '
        'pbxTextoB1NTC
        '
        Me.pbxTextoB1NTC.Image = CType(resources.GetObject("pbxTextoB1NTC.Image"), System.Drawing.Image)
        Me.pbxTextoB1NTC.Location = New System.Drawing.Point(1046, 619)
        Me.pbxTextoB1NTC.Name = "pbxTextoB1NTC"
        Me.pbxTextoB1NTC.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoB1NTC.TabIndex = 491
        Me.pbxTextoB1NTC.TabStop = False
        Me.pbxTextoB1NTC.Visible = False
        '
        'pbxTextoIesB2NTC
        '
        Me.pbxTextoIesB2NTC.Image = CType(resources.GetObject("pbxTextoIesB2NTC.Image"), System.Drawing.Image)
        Me.pbxTextoIesB2NTC.Location = New System.Drawing.Point(1046, 603)
        Me.pbxTextoIesB2NTC.Name = "pbxTextoIesB2NTC"
        Me.pbxTextoIesB2NTC.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoIesB2NTC.TabIndex = 490
        Me.pbxTextoIesB2NTC.TabStop = False
        Me.pbxTextoIesB2NTC.Visible = False
        '
        'pbxTextoSegundoOrdenNTC
        '
        Me.pbxTextoSegundoOrdenNTC.Image = CType(resources.GetObject("pbxTextoSegundoOrdenNTC.Image"), System.Drawing.Image)
        Me.pbxTextoSegundoOrdenNTC.Location = New System.Drawing.Point(958, 573)
        Me.pbxTextoSegundoOrdenNTC.Name = "pbxTextoSegundoOrdenNTC"
        Me.pbxTextoSegundoOrdenNTC.Size = New System.Drawing.Size(11, 10)
        Me.pbxTextoSegundoOrdenNTC.TabIndex = 495
        Me.pbxTextoSegundoOrdenNTC.TabStop = False
        Me.pbxTextoSegundoOrdenNTC.Visible = False
        '
        'pbxPrimerOrdenNTC
        '
        Me.pbxPrimerOrdenNTC.Image = CType(resources.GetObject("pbxPrimerOrdenNTC.Image"), System.Drawing.Image)
        Me.pbxPrimerOrdenNTC.Location = New System.Drawing.Point(1062, 573)
        Me.pbxPrimerOrdenNTC.Name = "pbxPrimerOrdenNTC"
        Me.pbxPrimerOrdenNTC.Size = New System.Drawing.Size(10, 10)
        Me.pbxPrimerOrdenNTC.TabIndex = 496
        Me.pbxPrimerOrdenNTC.TabStop = False
        Me.pbxPrimerOrdenNTC.Visible = False
        '
        'pbxMomentosAmplificadosAISC
        '
        Me.pbxMomentosAmplificadosAISC.Image = CType(resources.GetObject("pbxMomentosAmplificadosAISC.Image"), System.Drawing.Image)
        Me.pbxMomentosAmplificadosAISC.Location = New System.Drawing.Point(740, 581)
        Me.pbxMomentosAmplificadosAISC.Name = "pbxMomentosAmplificadosAISC"
        Me.pbxMomentosAmplificadosAISC.Size = New System.Drawing.Size(10, 10)
        Me.pbxMomentosAmplificadosAISC.TabIndex = 497
        Me.pbxMomentosAmplificadosAISC.TabStop = False
        Me.pbxMomentosAmplificadosAISC.Visible = False
        '
        'pbxMomentosAmplificadosNTC
        '
        Me.pbxMomentosAmplificadosNTC.Image = CType(resources.GetObject("pbxMomentosAmplificadosNTC.Image"), System.Drawing.Image)
        Me.pbxMomentosAmplificadosNTC.Location = New System.Drawing.Point(1046, 547)
        Me.pbxMomentosAmplificadosNTC.Name = "pbxMomentosAmplificadosNTC"
        Me.pbxMomentosAmplificadosNTC.Size = New System.Drawing.Size(10, 10)
        Me.pbxMomentosAmplificadosNTC.TabIndex = 498
        Me.pbxMomentosAmplificadosNTC.TabStop = False
        Me.pbxMomentosAmplificadosNTC.Visible = False
        '
        'frmIntroduccionFlexocompresion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1084, 662)
        Me.Controls.Add(Me.pbxMomentosAmplificadosNTC)
        Me.Controls.Add(Me.pbxMomentosAmplificadosAISC)
        Me.Controls.Add(Me.pbxPrimerOrdenNTC)
        Me.Controls.Add(Me.pbxTextoSegundoOrdenNTC)
        Me.Controls.Add(Me.pbxTexoMomentosFinalesNTC)
        Me.Controls.Add(Me.pbxTextoB1NTC)
        Me.Controls.Add(Me.pbxTextoIesB2NTC)
        Me.Controls.Add(Me.pbxSumaInteraccionNTC)
        Me.Controls.Add(Me.btnSalir)
        Me.Controls.Add(Me.pbxSegundoOrdenAISC)
        Me.Controls.Add(Me.lblFotos1)
        Me.Controls.Add(Me.pbxTextoResistenciasRequeridas)
        Me.Controls.Add(Me.btnSiguiente)
        Me.Controls.Add(Me.pbxFoto)
        Me.Controls.Add(Me.pbxTexto4PDeltaGrandeAISC)
        Me.Controls.Add(Me.pbxTextoCm)
        Me.Controls.Add(Me.pbxTexto2PDeltaChicaAISC)
        Me.Controls.Add(Me.pbxPrimerOrdenAISC)
        Me.Controls.Add(Me.pbxSumaInteraccionAISC)
        Me.Controls.Add(Me.pbxTextMetodosAnalisis)
        Me.Controls.Add(Me.pbxPalabraDiseño)
        Me.Controls.Add(Me.pbxTexto)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmIntroduccionFlexocompresion"
        Me.Text = "Introduccion Flexocompresion"
        CType(Me.pbxTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxPalabraDiseño, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextMetodosAnalisis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxSumaInteraccionAISC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto4PDeltaGrandeAISC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoCm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto2PDeltaChicaAISC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxPrimerOrdenAISC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxFoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoResistenciasRequeridas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxSegundoOrdenAISC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxSumaInteraccionNTC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexoMomentosFinalesNTC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoB1NTC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoIesB2NTC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoSegundoOrdenNTC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxPrimerOrdenNTC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMomentosAmplificadosAISC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMomentosAmplificadosNTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pbxTexto As System.Windows.Forms.PictureBox
    Friend WithEvents pbxPalabraDiseño As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextMetodosAnalisis As System.Windows.Forms.PictureBox
    Friend WithEvents pbxSumaInteraccionAISC As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto4PDeltaGrandeAISC As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoCm As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto2PDeltaChicaAISC As System.Windows.Forms.PictureBox
    Friend WithEvents pbxPrimerOrdenAISC As System.Windows.Forms.PictureBox
    Friend WithEvents pbxFoto As System.Windows.Forms.PictureBox
    Friend WithEvents btnSiguiente As System.Windows.Forms.Button
    Friend WithEvents pbxTextoResistenciasRequeridas As System.Windows.Forms.PictureBox
    Friend WithEvents lblFotos1 As System.Windows.Forms.Label
    Friend WithEvents pbxSegundoOrdenAISC As System.Windows.Forms.PictureBox
    Friend WithEvents btnSalir As System.Windows.Forms.Button
    Friend WithEvents pbxSumaInteraccionNTC As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexoMomentosFinalesNTC As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoB1NTC As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoIesB2NTC As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoSegundoOrdenNTC As System.Windows.Forms.PictureBox
    Friend WithEvents pbxPrimerOrdenNTC As System.Windows.Forms.PictureBox
    Friend WithEvents pbxMomentosAmplificadosAISC As System.Windows.Forms.PictureBox
    Friend WithEvents pbxMomentosAmplificadosNTC As System.Windows.Forms.PictureBox
End Class

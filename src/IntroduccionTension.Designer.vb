<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IntroduccionTension
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IntroduccionTension))
        Me.btnAdelante = New System.Windows.Forms.Button
        Me.pbxFoto = New System.Windows.Forms.PictureBox
        Me.lblTextoImagen = New System.Windows.Forms.Label
        Me.pbxPuenteCarlos = New System.Windows.Forms.PictureBox
        Me.lblImagenFoto = New System.Windows.Forms.Label
        Me.pbxPuente1779 = New System.Windows.Forms.PictureBox
        Me.pbxTexto2 = New System.Windows.Forms.PictureBox
        Me.pbxColgante = New System.Windows.Forms.PictureBox
        Me.pbxKansai = New System.Windows.Forms.PictureBox
        Me.pbxStansted = New System.Windows.Forms.PictureBox
        Me.pbxStutgart = New System.Windows.Forms.PictureBox
        Me.pbxAutobus = New System.Windows.Forms.PictureBox
        Me.pbxBaseball = New System.Windows.Forms.PictureBox
        Me.pbxEstadio = New System.Windows.Forms.PictureBox
        Me.pbxTeatro = New System.Windows.Forms.PictureBox
        Me.pbxUltimo = New System.Windows.Forms.PictureBox
        Me.pbxTransparente = New System.Windows.Forms.PictureBox
        Me.btnSalir = New System.Windows.Forms.Button
        CType(Me.pbxFoto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxPuenteCarlos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxPuente1779, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxColgante, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxKansai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxStansted, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxStutgart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxAutobus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxBaseball, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxEstadio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTeatro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxUltimo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTransparente, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAdelante
        '
        Me.btnAdelante.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAdelante.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdelante.ForeColor = System.Drawing.Color.White
        Me.btnAdelante.Location = New System.Drawing.Point(26, 589)
        Me.btnAdelante.Name = "btnAdelante"
        Me.btnAdelante.Size = New System.Drawing.Size(75, 43)
        Me.btnAdelante.TabIndex = 322
        Me.btnAdelante.Text = "Adelante"
        Me.btnAdelante.UseVisualStyleBackColor = False
        '
        'pbxFoto
        '
        Me.pbxFoto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxFoto.Image = CType(resources.GetObject("pbxFoto.Image"), System.Drawing.Image)
        Me.pbxFoto.Location = New System.Drawing.Point(35, 13)
        Me.pbxFoto.Margin = New System.Windows.Forms.Padding(4)
        Me.pbxFoto.Name = "pbxFoto"
        Me.pbxFoto.Size = New System.Drawing.Size(887, 537)
        Me.pbxFoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxFoto.TabIndex = 324
        Me.pbxFoto.TabStop = False
        Me.pbxFoto.Visible = False
        '
        'lblTextoImagen
        '
        Me.lblTextoImagen.BackColor = System.Drawing.Color.Transparent
        Me.lblTextoImagen.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTextoImagen.Location = New System.Drawing.Point(203, 589)
        Me.lblTextoImagen.Name = "lblTextoImagen"
        Me.lblTextoImagen.Size = New System.Drawing.Size(769, 37)
        Me.lblTextoImagen.TabIndex = 325
        Me.lblTextoImagen.Text = "Las Estructuras de acero se han utilizado desde hace siglos, como este puente de " & _
            "1779"
        Me.lblTextoImagen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTextoImagen.Visible = False
        '
        'pbxPuenteCarlos
        '
        Me.pbxPuenteCarlos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxPuenteCarlos.Image = CType(resources.GetObject("pbxPuenteCarlos.Image"), System.Drawing.Image)
        Me.pbxPuenteCarlos.Location = New System.Drawing.Point(13, 402)
        Me.pbxPuenteCarlos.Margin = New System.Windows.Forms.Padding(4)
        Me.pbxPuenteCarlos.Name = "pbxPuenteCarlos"
        Me.pbxPuenteCarlos.Size = New System.Drawing.Size(10, 10)
        Me.pbxPuenteCarlos.TabIndex = 327
        Me.pbxPuenteCarlos.TabStop = False
        Me.pbxPuenteCarlos.Visible = False
        '
        'lblImagenFoto
        '
        Me.lblImagenFoto.AutoSize = True
        Me.lblImagenFoto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImagenFoto.Location = New System.Drawing.Point(730, 638)
        Me.lblImagenFoto.Name = "lblImagenFoto"
        Me.lblImagenFoto.Size = New System.Drawing.Size(122, 15)
        Me.lblImagenFoto.TabIndex = 328
        Me.lblImagenFoto.Text = "Imagen revista IIS"
        Me.lblImagenFoto.Visible = False
        '
        'pbxPuente1779
        '
        Me.pbxPuente1779.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxPuente1779.Image = CType(resources.GetObject("pbxPuente1779.Image"), System.Drawing.Image)
        Me.pbxPuente1779.Location = New System.Drawing.Point(13, 46)
        Me.pbxPuente1779.Margin = New System.Windows.Forms.Padding(4)
        Me.pbxPuente1779.Name = "pbxPuente1779"
        Me.pbxPuente1779.Size = New System.Drawing.Size(10, 10)
        Me.pbxPuente1779.TabIndex = 329
        Me.pbxPuente1779.TabStop = False
        Me.pbxPuente1779.Visible = False
        '
        'pbxTexto2
        '
        Me.pbxTexto2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxTexto2.Image = CType(resources.GetObject("pbxTexto2.Image"), System.Drawing.Image)
        Me.pbxTexto2.Location = New System.Drawing.Point(13, 74)
        Me.pbxTexto2.Margin = New System.Windows.Forms.Padding(4)
        Me.pbxTexto2.Name = "pbxTexto2"
        Me.pbxTexto2.Size = New System.Drawing.Size(10, 10)
        Me.pbxTexto2.TabIndex = 330
        Me.pbxTexto2.TabStop = False
        Me.pbxTexto2.Visible = False
        '
        'pbxColgante
        '
        Me.pbxColgante.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxColgante.Image = CType(resources.GetObject("pbxColgante.Image"), System.Drawing.Image)
        Me.pbxColgante.Location = New System.Drawing.Point(13, 106)
        Me.pbxColgante.Margin = New System.Windows.Forms.Padding(4)
        Me.pbxColgante.Name = "pbxColgante"
        Me.pbxColgante.Size = New System.Drawing.Size(10, 10)
        Me.pbxColgante.TabIndex = 331
        Me.pbxColgante.TabStop = False
        Me.pbxColgante.Visible = False
        '
        'pbxKansai
        '
        Me.pbxKansai.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxKansai.Image = CType(resources.GetObject("pbxKansai.Image"), System.Drawing.Image)
        Me.pbxKansai.Location = New System.Drawing.Point(13, 135)
        Me.pbxKansai.Margin = New System.Windows.Forms.Padding(4)
        Me.pbxKansai.Name = "pbxKansai"
        Me.pbxKansai.Size = New System.Drawing.Size(10, 10)
        Me.pbxKansai.TabIndex = 332
        Me.pbxKansai.TabStop = False
        Me.pbxKansai.Visible = False
        '
        'pbxStansted
        '
        Me.pbxStansted.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxStansted.Image = CType(resources.GetObject("pbxStansted.Image"), System.Drawing.Image)
        Me.pbxStansted.Location = New System.Drawing.Point(13, 167)
        Me.pbxStansted.Margin = New System.Windows.Forms.Padding(4)
        Me.pbxStansted.Name = "pbxStansted"
        Me.pbxStansted.Size = New System.Drawing.Size(10, 10)
        Me.pbxStansted.TabIndex = 333
        Me.pbxStansted.TabStop = False
        Me.pbxStansted.Visible = False
        '
        'pbxStutgart
        '
        Me.pbxStutgart.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxStutgart.Image = CType(resources.GetObject("pbxStutgart.Image"), System.Drawing.Image)
        Me.pbxStutgart.Location = New System.Drawing.Point(13, 199)
        Me.pbxStutgart.Margin = New System.Windows.Forms.Padding(4)
        Me.pbxStutgart.Name = "pbxStutgart"
        Me.pbxStutgart.Size = New System.Drawing.Size(10, 10)
        Me.pbxStutgart.TabIndex = 334
        Me.pbxStutgart.TabStop = False
        Me.pbxStutgart.Visible = False
        '
        'pbxAutobus
        '
        Me.pbxAutobus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxAutobus.Image = CType(resources.GetObject("pbxAutobus.Image"), System.Drawing.Image)
        Me.pbxAutobus.Location = New System.Drawing.Point(13, 233)
        Me.pbxAutobus.Margin = New System.Windows.Forms.Padding(4)
        Me.pbxAutobus.Name = "pbxAutobus"
        Me.pbxAutobus.Size = New System.Drawing.Size(10, 10)
        Me.pbxAutobus.TabIndex = 335
        Me.pbxAutobus.TabStop = False
        Me.pbxAutobus.Visible = False
        '
        'pbxBaseball
        '
        Me.pbxBaseball.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxBaseball.Image = CType(resources.GetObject("pbxBaseball.Image"), System.Drawing.Image)
        Me.pbxBaseball.Location = New System.Drawing.Point(13, 260)
        Me.pbxBaseball.Margin = New System.Windows.Forms.Padding(4)
        Me.pbxBaseball.Name = "pbxBaseball"
        Me.pbxBaseball.Size = New System.Drawing.Size(10, 10)
        Me.pbxBaseball.TabIndex = 336
        Me.pbxBaseball.TabStop = False
        Me.pbxBaseball.Visible = False
        '
        'pbxEstadio
        '
        Me.pbxEstadio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxEstadio.Image = CType(resources.GetObject("pbxEstadio.Image"), System.Drawing.Image)
        Me.pbxEstadio.Location = New System.Drawing.Point(13, 290)
        Me.pbxEstadio.Margin = New System.Windows.Forms.Padding(4)
        Me.pbxEstadio.Name = "pbxEstadio"
        Me.pbxEstadio.Size = New System.Drawing.Size(10, 10)
        Me.pbxEstadio.TabIndex = 337
        Me.pbxEstadio.TabStop = False
        Me.pbxEstadio.Visible = False
        '
        'pbxTeatro
        '
        Me.pbxTeatro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxTeatro.Image = CType(resources.GetObject("pbxTeatro.Image"), System.Drawing.Image)
        Me.pbxTeatro.Location = New System.Drawing.Point(13, 322)
        Me.pbxTeatro.Margin = New System.Windows.Forms.Padding(4)
        Me.pbxTeatro.Name = "pbxTeatro"
        Me.pbxTeatro.Size = New System.Drawing.Size(10, 10)
        Me.pbxTeatro.TabIndex = 338
        Me.pbxTeatro.TabStop = False
        Me.pbxTeatro.Visible = False
        '
        'pbxUltimo
        '
        Me.pbxUltimo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxUltimo.Image = CType(resources.GetObject("pbxUltimo.Image"), System.Drawing.Image)
        Me.pbxUltimo.Location = New System.Drawing.Point(13, 366)
        Me.pbxUltimo.Margin = New System.Windows.Forms.Padding(4)
        Me.pbxUltimo.Name = "pbxUltimo"
        Me.pbxUltimo.Size = New System.Drawing.Size(10, 10)
        Me.pbxUltimo.TabIndex = 339
        Me.pbxUltimo.TabStop = False
        Me.pbxUltimo.Visible = False
        '
        'pbxTransparente
        '
        Me.pbxTransparente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxTransparente.Image = CType(resources.GetObject("pbxTransparente.Image"), System.Drawing.Image)
        Me.pbxTransparente.Location = New System.Drawing.Point(13, 437)
        Me.pbxTransparente.Margin = New System.Windows.Forms.Padding(4)
        Me.pbxTransparente.Name = "pbxTransparente"
        Me.pbxTransparente.Size = New System.Drawing.Size(10, 10)
        Me.pbxTransparente.TabIndex = 340
        Me.pbxTransparente.TabStop = False
        Me.pbxTransparente.Visible = False
        '
        'btnSalir
        '
        Me.btnSalir.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalir.ForeColor = System.Drawing.Color.White
        Me.btnSalir.Location = New System.Drawing.Point(115, 589)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(61, 45)
        Me.btnSalir.TabIndex = 346
        Me.btnSalir.Text = "Salir"
        Me.btnSalir.UseVisualStyleBackColor = False
        '
        'IntroduccionTension
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(984, 662)
        Me.Controls.Add(Me.btnSalir)
        Me.Controls.Add(Me.pbxTransparente)
        Me.Controls.Add(Me.pbxUltimo)
        Me.Controls.Add(Me.pbxTeatro)
        Me.Controls.Add(Me.pbxEstadio)
        Me.Controls.Add(Me.pbxBaseball)
        Me.Controls.Add(Me.pbxAutobus)
        Me.Controls.Add(Me.pbxStutgart)
        Me.Controls.Add(Me.pbxStansted)
        Me.Controls.Add(Me.pbxKansai)
        Me.Controls.Add(Me.pbxColgante)
        Me.Controls.Add(Me.pbxTexto2)
        Me.Controls.Add(Me.pbxPuente1779)
        Me.Controls.Add(Me.lblImagenFoto)
        Me.Controls.Add(Me.pbxPuenteCarlos)
        Me.Controls.Add(Me.lblTextoImagen)
        Me.Controls.Add(Me.pbxFoto)
        Me.Controls.Add(Me.btnAdelante)
        Me.Name = "IntroduccionTension"
        Me.Text = "Introduccion Carga Axial"
        CType(Me.pbxFoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxPuenteCarlos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxPuente1779, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxColgante, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxKansai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxStansted, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxStutgart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxAutobus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxBaseball, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxEstadio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTeatro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxUltimo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTransparente, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnAdelante As System.Windows.Forms.Button
    Friend WithEvents pbxFoto As System.Windows.Forms.PictureBox
    Friend WithEvents lblTextoImagen As System.Windows.Forms.Label
    Friend WithEvents pbxPuenteCarlos As System.Windows.Forms.PictureBox
    Friend WithEvents lblImagenFoto As System.Windows.Forms.Label
    Friend WithEvents pbxPuente1779 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxColgante As System.Windows.Forms.PictureBox
    Friend WithEvents pbxKansai As System.Windows.Forms.PictureBox
    Friend WithEvents pbxStansted As System.Windows.Forms.PictureBox
    Friend WithEvents pbxStutgart As System.Windows.Forms.PictureBox
    Friend WithEvents pbxAutobus As System.Windows.Forms.PictureBox
    Friend WithEvents pbxBaseball As System.Windows.Forms.PictureBox
    Friend WithEvents pbxEstadio As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTeatro As System.Windows.Forms.PictureBox
    Friend WithEvents pbxUltimo As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTransparente As System.Windows.Forms.PictureBox
    Friend WithEvents btnSalir As System.Windows.Forms.Button
End Class

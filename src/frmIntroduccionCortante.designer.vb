<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIntroduccionCortante
    Inherits System.Windows.Forms.Form

    'Form invalida el método Dispose para limpiar la lista de componentes.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIntroduccionCortante))
        Me.btnAnterior = New System.Windows.Forms.Button()
        Me.pbxTextoCampoTension = New System.Windows.Forms.PictureBox()
        Me.pbxTexto3Atiesadores = New System.Windows.Forms.PictureBox()
        Me.pbxTexto1Cortante = New System.Windows.Forms.PictureBox()
        Me.pbxTexto2CvIR = New System.Windows.Forms.PictureBox()
        Me.btnSalir = New System.Windows.Forms.Button()
        Me.btnSiguiente = New System.Windows.Forms.Button()
        Me.pbxImagen = New System.Windows.Forms.PictureBox()
        Me.pbxTexto = New System.Windows.Forms.PictureBox()
        CType(Me.pbxTextoCampoTension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto3Atiesadores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto1Cortante, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto2CvIR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxImagen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAnterior
        '
        Me.btnAnterior.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAnterior.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAnterior.ForeColor = System.Drawing.Color.White
        Me.btnAnterior.Location = New System.Drawing.Point(168, 574)
        Me.btnAnterior.Margin = New System.Windows.Forms.Padding(2)
        Me.btnAnterior.Name = "btnAnterior"
        Me.btnAnterior.Size = New System.Drawing.Size(73, 53)
        Me.btnAnterior.TabIndex = 204
        Me.btnAnterior.Text = "Texto anterior"
        Me.btnAnterior.UseVisualStyleBackColor = False
        Me.btnAnterior.Visible = False
        '
        'pbxTextoCampoTension
        '
        Me.pbxTextoCampoTension.Image = CType(resources.GetObject("pbxTextoCampoTension.Image"), System.Drawing.Image)
        Me.pbxTextoCampoTension.Location = New System.Drawing.Point(558, 577)
        Me.pbxTextoCampoTension.Name = "pbxTextoCampoTension"
        Me.pbxTextoCampoTension.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoCampoTension.TabIndex = 202
        Me.pbxTextoCampoTension.TabStop = False
        Me.pbxTextoCampoTension.Visible = False
        '
        'pbxTexto3Atiesadores
        '
        Me.pbxTexto3Atiesadores.Image = CType(resources.GetObject("pbxTexto3Atiesadores.Image"), System.Drawing.Image)
        Me.pbxTexto3Atiesadores.Location = New System.Drawing.Point(538, 577)
        Me.pbxTexto3Atiesadores.Name = "pbxTexto3Atiesadores"
        Me.pbxTexto3Atiesadores.Size = New System.Drawing.Size(10, 10)
        Me.pbxTexto3Atiesadores.TabIndex = 201
        Me.pbxTexto3Atiesadores.TabStop = False
        Me.pbxTexto3Atiesadores.Visible = False
        '
        'pbxTexto1Cortante
        '
        Me.pbxTexto1Cortante.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxTexto1Cortante.Image = CType(resources.GetObject("pbxTexto1Cortante.Image"), System.Drawing.Image)
        Me.pbxTexto1Cortante.Location = New System.Drawing.Point(496, 577)
        Me.pbxTexto1Cortante.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxTexto1Cortante.Name = "pbxTexto1Cortante"
        Me.pbxTexto1Cortante.Size = New System.Drawing.Size(10, 10)
        Me.pbxTexto1Cortante.TabIndex = 200
        Me.pbxTexto1Cortante.TabStop = False
        Me.pbxTexto1Cortante.Visible = False
        '
        'pbxTexto2CvIR
        '
        Me.pbxTexto2CvIR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxTexto2CvIR.Image = CType(resources.GetObject("pbxTexto2CvIR.Image"), System.Drawing.Image)
        Me.pbxTexto2CvIR.Location = New System.Drawing.Point(522, 577)
        Me.pbxTexto2CvIR.Name = "pbxTexto2CvIR"
        Me.pbxTexto2CvIR.Size = New System.Drawing.Size(10, 10)
        Me.pbxTexto2CvIR.TabIndex = 199
        Me.pbxTexto2CvIR.TabStop = False
        Me.pbxTexto2CvIR.Visible = False
        '
        'btnSalir
        '
        Me.btnSalir.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalir.ForeColor = System.Drawing.Color.White
        Me.btnSalir.Location = New System.Drawing.Point(391, 577)
        Me.btnSalir.Margin = New System.Windows.Forms.Padding(2)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(71, 50)
        Me.btnSalir.TabIndex = 198
        Me.btnSalir.Text = "Salir"
        Me.btnSalir.UseVisualStyleBackColor = False
        '
        'btnSiguiente
        '
        Me.btnSiguiente.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSiguiente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSiguiente.ForeColor = System.Drawing.Color.White
        Me.btnSiguiente.Location = New System.Drawing.Point(279, 577)
        Me.btnSiguiente.Margin = New System.Windows.Forms.Padding(2)
        Me.btnSiguiente.Name = "btnSiguiente"
        Me.btnSiguiente.Size = New System.Drawing.Size(90, 50)
        Me.btnSiguiente.TabIndex = 197
        Me.btnSiguiente.Text = "Siguiente"
        Me.btnSiguiente.UseVisualStyleBackColor = False
        '
        'pbxImagen
        '
        Me.pbxImagen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxImagen.Image = CType(resources.GetObject("pbxImagen.Image"), System.Drawing.Image)
        Me.pbxImagen.Location = New System.Drawing.Point(541, 11)
        Me.pbxImagen.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxImagen.Name = "pbxImagen"
        Me.pbxImagen.Size = New System.Drawing.Size(495, 495)
        Me.pbxImagen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxImagen.TabIndex = 196
        Me.pbxImagen.TabStop = False
        Me.pbxImagen.Visible = False
        '
        'pbxTexto
        '
        Me.pbxTexto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxTexto.Image = CType(resources.GetObject("pbxTexto.Image"), System.Drawing.Image)
        Me.pbxTexto.Location = New System.Drawing.Point(11, 11)
        Me.pbxTexto.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxTexto.Name = "pbxTexto"
        Me.pbxTexto.Size = New System.Drawing.Size(495, 495)
        Me.pbxTexto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxTexto.TabIndex = 195
        Me.pbxTexto.TabStop = False
        '
        'frmIntroduccionCortante
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1061, 662)
        Me.Controls.Add(Me.btnAnterior)
        Me.Controls.Add(Me.pbxTextoCampoTension)
        Me.Controls.Add(Me.pbxTexto3Atiesadores)
        Me.Controls.Add(Me.pbxTexto1Cortante)
        Me.Controls.Add(Me.pbxTexto2CvIR)
        Me.Controls.Add(Me.btnSalir)
        Me.Controls.Add(Me.btnSiguiente)
        Me.Controls.Add(Me.pbxImagen)
        Me.Controls.Add(Me.pbxTexto)
        Me.Name = "frmIntroduccionCortante"
        Me.Text = "frmIntroduccionCortante"
        CType(Me.pbxTextoCampoTension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto3Atiesadores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto1Cortante, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto2CvIR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxImagen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnAnterior As System.Windows.Forms.Button
    Friend WithEvents pbxTextoCampoTension As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto3Atiesadores As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto1Cortante As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto2CvIR As System.Windows.Forms.PictureBox
    Friend WithEvents btnSalir As System.Windows.Forms.Button
    Friend WithEvents btnSiguiente As System.Windows.Forms.Button
    Friend WithEvents pbxImagen As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto As System.Windows.Forms.PictureBox
End Class

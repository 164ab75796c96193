<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TeoriaCortanteAISC2016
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TeoriaCortanteAISC2016))
        Me.pbxImagen = New System.Windows.Forms.PictureBox()
        Me.pbxTexto = New System.Windows.Forms.PictureBox()
        Me.btnSalir = New System.Windows.Forms.Button()
        Me.btnSiguiente = New System.Windows.Forms.Button()
        Me.pbxTexto5CortanteAISC = New System.Windows.Forms.PictureBox()
        Me.pbxTexto3CortanteAISC = New System.Windows.Forms.PictureBox()
        Me.pbxTexto4CortanteAISC = New System.Windows.Forms.PictureBox()
        CType(Me.pbxImagen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto5CortanteAISC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto3CortanteAISC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto4CortanteAISC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pbxImagen
        '
        Me.pbxImagen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxImagen.Image = CType(resources.GetObject("pbxImagen.Image"), System.Drawing.Image)
        Me.pbxImagen.Location = New System.Drawing.Point(548, 24)
        Me.pbxImagen.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxImagen.Name = "pbxImagen"
        Me.pbxImagen.Size = New System.Drawing.Size(495, 495)
        Me.pbxImagen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxImagen.TabIndex = 198
        Me.pbxImagen.TabStop = False
        Me.pbxImagen.Visible = False
        '
        'pbxTexto
        '
        Me.pbxTexto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxTexto.Image = CType(resources.GetObject("pbxTexto.Image"), System.Drawing.Image)
        Me.pbxTexto.Location = New System.Drawing.Point(18, 24)
        Me.pbxTexto.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxTexto.Name = "pbxTexto"
        Me.pbxTexto.Size = New System.Drawing.Size(495, 495)
        Me.pbxTexto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxTexto.TabIndex = 197
        Me.pbxTexto.TabStop = False
        '
        'btnSalir
        '
        Me.btnSalir.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalir.ForeColor = System.Drawing.Color.White
        Me.btnSalir.Location = New System.Drawing.Point(748, 557)
        Me.btnSalir.Margin = New System.Windows.Forms.Padding(2)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(71, 50)
        Me.btnSalir.TabIndex = 200
        Me.btnSalir.Text = "Salir"
        Me.btnSalir.UseVisualStyleBackColor = False
        '
        'btnSiguiente
        '
        Me.btnSiguiente.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSiguiente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSiguiente.ForeColor = System.Drawing.Color.White
        Me.btnSiguiente.Location = New System.Drawing.Point(189, 557)
        Me.btnSiguiente.Margin = New System.Windows.Forms.Padding(2)
        Me.btnSiguiente.Name = "btnSiguiente"
        Me.btnSiguiente.Size = New System.Drawing.Size(90, 50)
        Me.btnSiguiente.TabIndex = 199
        Me.btnSiguiente.Text = "Siguiente"
        Me.btnSiguiente.UseVisualStyleBackColor = False
        '
        'pbxTexto5CortanteAISC
        '
        Me.pbxTexto5CortanteAISC.Image = CType(resources.GetObject("pbxTexto5CortanteAISC.Image"), System.Drawing.Image)
        Me.pbxTexto5CortanteAISC.Location = New System.Drawing.Point(519, 580)
        Me.pbxTexto5CortanteAISC.Name = "pbxTexto5CortanteAISC"
        Me.pbxTexto5CortanteAISC.Size = New System.Drawing.Size(10, 10)
        Me.pbxTexto5CortanteAISC.TabIndex = 205
        Me.pbxTexto5CortanteAISC.TabStop = False
        Me.pbxTexto5CortanteAISC.Visible = False
        '
        'pbxTexto3CortanteAISC
        '
        Me.pbxTexto3CortanteAISC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxTexto3CortanteAISC.Image = CType(resources.GetObject("pbxTexto3CortanteAISC.Image"), System.Drawing.Image)
        Me.pbxTexto3CortanteAISC.Location = New System.Drawing.Point(477, 580)
        Me.pbxTexto3CortanteAISC.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxTexto3CortanteAISC.Name = "pbxTexto3CortanteAISC"
        Me.pbxTexto3CortanteAISC.Size = New System.Drawing.Size(10, 10)
        Me.pbxTexto3CortanteAISC.TabIndex = 204
        Me.pbxTexto3CortanteAISC.TabStop = False
        Me.pbxTexto3CortanteAISC.Visible = False
        '
        'pbxTexto4CortanteAISC
        '
        Me.pbxTexto4CortanteAISC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxTexto4CortanteAISC.Image = CType(resources.GetObject("pbxTexto4CortanteAISC.Image"), System.Drawing.Image)
        Me.pbxTexto4CortanteAISC.Location = New System.Drawing.Point(503, 580)
        Me.pbxTexto4CortanteAISC.Name = "pbxTexto4CortanteAISC"
        Me.pbxTexto4CortanteAISC.Size = New System.Drawing.Size(10, 10)
        Me.pbxTexto4CortanteAISC.TabIndex = 203
        Me.pbxTexto4CortanteAISC.TabStop = False
        Me.pbxTexto4CortanteAISC.Visible = False
        '
        'TeoriaCortanteAISC2016
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1061, 662)
        Me.Controls.Add(Me.pbxTexto5CortanteAISC)
        Me.Controls.Add(Me.pbxTexto3CortanteAISC)
        Me.Controls.Add(Me.pbxTexto4CortanteAISC)
        Me.Controls.Add(Me.btnSalir)
        Me.Controls.Add(Me.btnSiguiente)
        Me.Controls.Add(Me.pbxImagen)
        Me.Controls.Add(Me.pbxTexto)
        Me.Name = "TeoriaCortanteAISC2016"
        Me.Text = "Teoria Cortante AISC 2016"
        CType(Me.pbxImagen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto5CortanteAISC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto3CortanteAISC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto4CortanteAISC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pbxImagen As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto As System.Windows.Forms.PictureBox
    Friend WithEvents btnSalir As System.Windows.Forms.Button
    Friend WithEvents btnSiguiente As System.Windows.Forms.Button
    Friend WithEvents pbxTexto5CortanteAISC As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto3CortanteAISC As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto4CortanteAISC As System.Windows.Forms.PictureBox
End Class

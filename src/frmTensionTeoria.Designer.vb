<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTensionTeoria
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTensionTeoria))
        Me.pbxTexto = New System.Windows.Forms.PictureBox()
        Me.pbxTexto2Tension = New System.Windows.Forms.PictureBox()
        Me.pbxTexto3Tension = New System.Windows.Forms.PictureBox()
        Me.btnSiguiente = New System.Windows.Forms.Button()
        Me.btnSalir = New System.Windows.Forms.Button()
        CType(Me.pbxTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto2Tension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto3Tension, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pbxTexto
        '
        Me.pbxTexto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxTexto.Image = CType(resources.GetObject("pbxTexto.Image"), System.Drawing.Image)
        Me.pbxTexto.Location = New System.Drawing.Point(18, 24)
        Me.pbxTexto.Name = "pbxTexto"
        Me.pbxTexto.Size = New System.Drawing.Size(495, 495)
        Me.pbxTexto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbxTexto.TabIndex = 0
        Me.pbxTexto.TabStop = False
        '
        'pbxTexto2Tension
        '
        Me.pbxTexto2Tension.Image = CType(resources.GetObject("pbxTexto2Tension.Image"), System.Drawing.Image)
        Me.pbxTexto2Tension.Location = New System.Drawing.Point(477, 580)
        Me.pbxTexto2Tension.Name = "pbxTexto2Tension"
        Me.pbxTexto2Tension.Size = New System.Drawing.Size(10, 10)
        Me.pbxTexto2Tension.TabIndex = 1
        Me.pbxTexto2Tension.TabStop = False
        Me.pbxTexto2Tension.Visible = False
        '
        'pbxTexto3Tension
        '
        Me.pbxTexto3Tension.Image = CType(resources.GetObject("pbxTexto3Tension.Image"), System.Drawing.Image)
        Me.pbxTexto3Tension.Location = New System.Drawing.Point(503, 580)
        Me.pbxTexto3Tension.Name = "pbxTexto3Tension"
        Me.pbxTexto3Tension.Size = New System.Drawing.Size(10, 10)
        Me.pbxTexto3Tension.TabIndex = 2
        Me.pbxTexto3Tension.TabStop = False
        Me.pbxTexto3Tension.Visible = False
        '
        'btnSiguiente
        '
        Me.btnSiguiente.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSiguiente.ForeColor = System.Drawing.Color.White
        Me.btnSiguiente.Location = New System.Drawing.Point(189, 557)
        Me.btnSiguiente.Name = "btnSiguiente"
        Me.btnSiguiente.Size = New System.Drawing.Size(90, 50)
        Me.btnSiguiente.TabIndex = 3
        Me.btnSiguiente.Text = "Siguiente"
        Me.btnSiguiente.UseVisualStyleBackColor = False
        '
        'btnSalir
        '
        Me.btnSalir.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSalir.ForeColor = System.Drawing.Color.White
        Me.btnSalir.Location = New System.Drawing.Point(300, 557)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(71, 50)
        Me.btnSalir.TabIndex = 4
        Me.btnSalir.Text = "Salir"
        Me.btnSalir.UseVisualStyleBackColor = False
        '
        'frmTensionTeoria
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(531, 620)
        Me.Controls.Add(Me.pbxTexto3Tension)
        Me.Controls.Add(Me.pbxTexto2Tension)
        Me.Controls.Add(Me.btnSalir)
        Me.Controls.Add(Me.btnSiguiente)
        Me.Controls.Add(Me.pbxTexto)
        Me.Name = "frmTensionTeoria"
        Me.Text = "Teoría Tensión"
        CType(Me.pbxTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto2Tension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto3Tension, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pbxTexto As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto2Tension As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto3Tension As System.Windows.Forms.PictureBox
    Friend WithEvents btnSiguiente As System.Windows.Forms.Button
    Friend WithEvents btnSalir As System.Windows.Forms.Button
End Class

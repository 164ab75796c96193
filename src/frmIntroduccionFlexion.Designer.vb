<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIntroduccionFlexion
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIntroduccionFlexion))
        Me.pbxTexto = New System.Windows.Forms.PictureBox()
        Me.pbxImagen = New System.Windows.Forms.PictureBox()
        Me.btnSiguiente = New System.Windows.Forms.Button()
        Me.pbxTexto3 = New System.Windows.Forms.PictureBox()
        Me.pbxTexto4 = New System.Windows.Forms.PictureBox()
        Me.pbxTexto5 = New System.Windows.Forms.PictureBox()
        Me.pbxTexto6 = New System.Windows.Forms.PictureBox()
        Me.pbxTexto7 = New System.Windows.Forms.PictureBox()
        Me.btnSalir = New System.Windows.Forms.Button()
        Me.pbxTexto8 = New System.Windows.Forms.PictureBox()
        Me.pbxTexto9 = New System.Windows.Forms.PictureBox()
        Me.pbxTexto10 = New System.Windows.Forms.PictureBox()
        Me.pbxTextoDuctilidad = New System.Windows.Forms.PictureBox()
        Me.pbxTextoFcrLateral = New System.Windows.Forms.PictureBox()
        Me.pbxTextoMnLateralLbLp = New System.Windows.Forms.PictureBox()
        Me.pbxTextoEsbeltos = New System.Windows.Forms.PictureBox()
        Me.pbxTextoLocalNoCompactos = New System.Windows.Forms.PictureBox()
        Me.pbxTexto1Fallas = New System.Windows.Forms.PictureBox()
        Me.pbxTextoTiposSeccionPatines = New System.Windows.Forms.PictureBox()
        Me.pbxTextoTiposAlmas = New System.Windows.Forms.PictureBox()
        Me.pbxFluencia = New System.Windows.Forms.PictureBox()
        Me.pbxTextoPandeoLateral = New System.Windows.Forms.PictureBox()
        Me.pbxTextoLpLrAISC = New System.Windows.Forms.PictureBox()
        Me.pbxLuLrNTC = New System.Windows.Forms.PictureBox()
        Me.pbxAlmaYPatinCompactoAISC = New System.Windows.Forms.PictureBox()
        Me.pbxTextoAlmaComPatinNoComp = New System.Windows.Forms.PictureBox()
        Me.pbxMn1y2NTC = New System.Windows.Forms.PictureBox()
        Me.pbxTextoXuLu = New System.Windows.Forms.PictureBox()
        Me.pbxMn3y4NTC = New System.Windows.Forms.PictureBox()
        Me.btnAnterior = New System.Windows.Forms.Button()
        Me.pbxTextoCb = New System.Windows.Forms.PictureBox()
        Me.pbxTextoDiagramaCb = New System.Windows.Forms.PictureBox()
        CType(Me.pbxTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxImagen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoDuctilidad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoFcrLateral, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoMnLateralLbLp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoEsbeltos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoLocalNoCompactos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto1Fallas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoTiposSeccionPatines, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoTiposAlmas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxFluencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoPandeoLateral, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoLpLrAISC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLuLrNTC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxAlmaYPatinCompactoAISC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoAlmaComPatinNoComp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMn1y2NTC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoXuLu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMn3y4NTC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoCb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoDiagramaCb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pbxTexto
        '
        Me.pbxTexto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxTexto.Image = CType(resources.GetObject("pbxTexto.Image"), System.Drawing.Image)
        Me.pbxTexto.Location = New System.Drawing.Point(16, 17)
        Me.pbxTexto.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxTexto.Name = "pbxTexto"
        Me.pbxTexto.Size = New System.Drawing.Size(495, 495)
        Me.pbxTexto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxTexto.TabIndex = 0
        Me.pbxTexto.TabStop = False
        '
        'pbxImagen
        '
        Me.pbxImagen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxImagen.Image = CType(resources.GetObject("pbxImagen.Image"), System.Drawing.Image)
        Me.pbxImagen.Location = New System.Drawing.Point(546, 17)
        Me.pbxImagen.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxImagen.Name = "pbxImagen"
        Me.pbxImagen.Size = New System.Drawing.Size(381, 343)
        Me.pbxImagen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxImagen.TabIndex = 1
        Me.pbxImagen.TabStop = False
        Me.pbxImagen.Visible = False
        '
        'btnSiguiente
        '
        Me.btnSiguiente.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSiguiente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSiguiente.ForeColor = System.Drawing.Color.White
        Me.btnSiguiente.Location = New System.Drawing.Point(284, 583)
        Me.btnSiguiente.Margin = New System.Windows.Forms.Padding(2)
        Me.btnSiguiente.Name = "btnSiguiente"
        Me.btnSiguiente.Size = New System.Drawing.Size(90, 50)
        Me.btnSiguiente.TabIndex = 2
        Me.btnSiguiente.Text = "Siguiente"
        Me.btnSiguiente.UseVisualStyleBackColor = False
        '
        'pbxTexto3
        '
        Me.pbxTexto3.Image = CType(resources.GetObject("pbxTexto3.Image"), System.Drawing.Image)
        Me.pbxTexto3.Location = New System.Drawing.Point(27, 597)
        Me.pbxTexto3.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxTexto3.Name = "pbxTexto3"
        Me.pbxTexto3.Size = New System.Drawing.Size(10, 17)
        Me.pbxTexto3.TabIndex = 3
        Me.pbxTexto3.TabStop = False
        Me.pbxTexto3.Visible = False
        '
        'pbxTexto4
        '
        Me.pbxTexto4.Image = CType(resources.GetObject("pbxTexto4.Image"), System.Drawing.Image)
        Me.pbxTexto4.Location = New System.Drawing.Point(41, 597)
        Me.pbxTexto4.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxTexto4.Name = "pbxTexto4"
        Me.pbxTexto4.Size = New System.Drawing.Size(10, 17)
        Me.pbxTexto4.TabIndex = 4
        Me.pbxTexto4.TabStop = False
        Me.pbxTexto4.Visible = False
        '
        'pbxTexto5
        '
        Me.pbxTexto5.Image = CType(resources.GetObject("pbxTexto5.Image"), System.Drawing.Image)
        Me.pbxTexto5.Location = New System.Drawing.Point(57, 598)
        Me.pbxTexto5.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxTexto5.Name = "pbxTexto5"
        Me.pbxTexto5.Size = New System.Drawing.Size(10, 17)
        Me.pbxTexto5.TabIndex = 5
        Me.pbxTexto5.TabStop = False
        Me.pbxTexto5.Visible = False
        '
        'pbxTexto6
        '
        Me.pbxTexto6.Image = CType(resources.GetObject("pbxTexto6.Image"), System.Drawing.Image)
        Me.pbxTexto6.Location = New System.Drawing.Point(71, 598)
        Me.pbxTexto6.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxTexto6.Name = "pbxTexto6"
        Me.pbxTexto6.Size = New System.Drawing.Size(10, 17)
        Me.pbxTexto6.TabIndex = 6
        Me.pbxTexto6.TabStop = False
        Me.pbxTexto6.Visible = False
        '
        'pbxTexto7
        '
        Me.pbxTexto7.Image = CType(resources.GetObject("pbxTexto7.Image"), System.Drawing.Image)
        Me.pbxTexto7.Location = New System.Drawing.Point(87, 598)
        Me.pbxTexto7.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxTexto7.Name = "pbxTexto7"
        Me.pbxTexto7.Size = New System.Drawing.Size(10, 17)
        Me.pbxTexto7.TabIndex = 7
        Me.pbxTexto7.TabStop = False
        Me.pbxTexto7.Visible = False
        '
        'btnSalir
        '
        Me.btnSalir.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalir.ForeColor = System.Drawing.Color.White
        Me.btnSalir.Location = New System.Drawing.Point(396, 583)
        Me.btnSalir.Margin = New System.Windows.Forms.Padding(2)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(73, 50)
        Me.btnSalir.TabIndex = 9
        Me.btnSalir.Text = "Salir"
        Me.btnSalir.UseVisualStyleBackColor = False
        '
        'pbxTexto8
        '
        Me.pbxTexto8.Image = CType(resources.GetObject("pbxTexto8.Image"), System.Drawing.Image)
        Me.pbxTexto8.Location = New System.Drawing.Point(101, 598)
        Me.pbxTexto8.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxTexto8.Name = "pbxTexto8"
        Me.pbxTexto8.Size = New System.Drawing.Size(10, 17)
        Me.pbxTexto8.TabIndex = 10
        Me.pbxTexto8.TabStop = False
        Me.pbxTexto8.Visible = False
        '
        'pbxTexto9
        '
        Me.pbxTexto9.Image = CType(resources.GetObject("pbxTexto9.Image"), System.Drawing.Image)
        Me.pbxTexto9.Location = New System.Drawing.Point(117, 598)
        Me.pbxTexto9.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxTexto9.Name = "pbxTexto9"
        Me.pbxTexto9.Size = New System.Drawing.Size(10, 17)
        Me.pbxTexto9.TabIndex = 11
        Me.pbxTexto9.TabStop = False
        Me.pbxTexto9.Visible = False
        '
        'pbxTexto10
        '
        Me.pbxTexto10.Image = CType(resources.GetObject("pbxTexto10.Image"), System.Drawing.Image)
        Me.pbxTexto10.Location = New System.Drawing.Point(131, 598)
        Me.pbxTexto10.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxTexto10.Name = "pbxTexto10"
        Me.pbxTexto10.Size = New System.Drawing.Size(10, 17)
        Me.pbxTexto10.TabIndex = 12
        Me.pbxTexto10.TabStop = False
        Me.pbxTexto10.Visible = False
        '
        'pbxTextoDuctilidad
        '
        Me.pbxTextoDuctilidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxTextoDuctilidad.Image = CType(resources.GetObject("pbxTextoDuctilidad.Image"), System.Drawing.Image)
        Me.pbxTextoDuctilidad.Location = New System.Drawing.Point(527, 583)
        Me.pbxTextoDuctilidad.Name = "pbxTextoDuctilidad"
        Me.pbxTextoDuctilidad.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoDuctilidad.TabIndex = 180
        Me.pbxTextoDuctilidad.TabStop = False
        Me.pbxTextoDuctilidad.Visible = False
        '
        'pbxTextoFcrLateral
        '
        Me.pbxTextoFcrLateral.Image = CType(resources.GetObject("pbxTextoFcrLateral.Image"), System.Drawing.Image)
        Me.pbxTextoFcrLateral.Location = New System.Drawing.Point(861, 614)
        Me.pbxTextoFcrLateral.Name = "pbxTextoFcrLateral"
        Me.pbxTextoFcrLateral.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoFcrLateral.TabIndex = 179
        Me.pbxTextoFcrLateral.TabStop = False
        Me.pbxTextoFcrLateral.Visible = False
        '
        'pbxTextoMnLateralLbLp
        '
        Me.pbxTextoMnLateralLbLp.Image = CType(resources.GetObject("pbxTextoMnLateralLbLp.Image"), System.Drawing.Image)
        Me.pbxTextoMnLateralLbLp.Location = New System.Drawing.Point(902, 614)
        Me.pbxTextoMnLateralLbLp.Name = "pbxTextoMnLateralLbLp"
        Me.pbxTextoMnLateralLbLp.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoMnLateralLbLp.TabIndex = 178
        Me.pbxTextoMnLateralLbLp.TabStop = False
        Me.pbxTextoMnLateralLbLp.Visible = False
        '
        'pbxTextoEsbeltos
        '
        Me.pbxTextoEsbeltos.Image = CType(resources.GetObject("pbxTextoEsbeltos.Image"), System.Drawing.Image)
        Me.pbxTextoEsbeltos.Location = New System.Drawing.Point(928, 636)
        Me.pbxTextoEsbeltos.Name = "pbxTextoEsbeltos"
        Me.pbxTextoEsbeltos.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoEsbeltos.TabIndex = 177
        Me.pbxTextoEsbeltos.TabStop = False
        Me.pbxTextoEsbeltos.Visible = False
        '
        'pbxTextoLocalNoCompactos
        '
        Me.pbxTextoLocalNoCompactos.Image = CType(resources.GetObject("pbxTextoLocalNoCompactos.Image"), System.Drawing.Image)
        Me.pbxTextoLocalNoCompactos.Location = New System.Drawing.Point(881, 614)
        Me.pbxTextoLocalNoCompactos.Name = "pbxTextoLocalNoCompactos"
        Me.pbxTextoLocalNoCompactos.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoLocalNoCompactos.TabIndex = 176
        Me.pbxTextoLocalNoCompactos.TabStop = False
        Me.pbxTextoLocalNoCompactos.Visible = False
        '
        'pbxTexto1Fallas
        '
        Me.pbxTexto1Fallas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxTexto1Fallas.Image = CType(resources.GetObject("pbxTexto1Fallas.Image"), System.Drawing.Image)
        Me.pbxTexto1Fallas.Location = New System.Drawing.Point(501, 583)
        Me.pbxTexto1Fallas.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxTexto1Fallas.Name = "pbxTexto1Fallas"
        Me.pbxTexto1Fallas.Size = New System.Drawing.Size(10, 10)
        Me.pbxTexto1Fallas.TabIndex = 181
        Me.pbxTexto1Fallas.TabStop = False
        Me.pbxTexto1Fallas.Visible = False
        '
        'pbxTextoTiposSeccionPatines
        '
        Me.pbxTextoTiposSeccionPatines.Image = CType(resources.GetObject("pbxTextoTiposSeccionPatines.Image"), System.Drawing.Image)
        Me.pbxTextoTiposSeccionPatines.Location = New System.Drawing.Point(543, 583)
        Me.pbxTextoTiposSeccionPatines.Name = "pbxTextoTiposSeccionPatines"
        Me.pbxTextoTiposSeccionPatines.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoTiposSeccionPatines.TabIndex = 182
        Me.pbxTextoTiposSeccionPatines.TabStop = False
        Me.pbxTextoTiposSeccionPatines.Visible = False
        '
        'pbxTextoTiposAlmas
        '
        Me.pbxTextoTiposAlmas.Image = CType(resources.GetObject("pbxTextoTiposAlmas.Image"), System.Drawing.Image)
        Me.pbxTextoTiposAlmas.Location = New System.Drawing.Point(563, 583)
        Me.pbxTextoTiposAlmas.Name = "pbxTextoTiposAlmas"
        Me.pbxTextoTiposAlmas.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoTiposAlmas.TabIndex = 183
        Me.pbxTextoTiposAlmas.TabStop = False
        Me.pbxTextoTiposAlmas.Visible = False
        '
        'pbxFluencia
        '
        Me.pbxFluencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxFluencia.Image = CType(resources.GetObject("pbxFluencia.Image"), System.Drawing.Image)
        Me.pbxFluencia.Location = New System.Drawing.Point(588, 583)
        Me.pbxFluencia.Name = "pbxFluencia"
        Me.pbxFluencia.Size = New System.Drawing.Size(10, 10)
        Me.pbxFluencia.TabIndex = 184
        Me.pbxFluencia.TabStop = False
        Me.pbxFluencia.Visible = False
        '
        'pbxTextoPandeoLateral
        '
        Me.pbxTextoPandeoLateral.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxTextoPandeoLateral.Image = CType(resources.GetObject("pbxTextoPandeoLateral.Image"), System.Drawing.Image)
        Me.pbxTextoPandeoLateral.Location = New System.Drawing.Point(604, 583)
        Me.pbxTextoPandeoLateral.Name = "pbxTextoPandeoLateral"
        Me.pbxTextoPandeoLateral.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoPandeoLateral.TabIndex = 185
        Me.pbxTextoPandeoLateral.TabStop = False
        Me.pbxTextoPandeoLateral.Visible = False
        '
        'pbxTextoLpLrAISC
        '
        Me.pbxTextoLpLrAISC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxTextoLpLrAISC.Image = CType(resources.GetObject("pbxTextoLpLrAISC.Image"), System.Drawing.Image)
        Me.pbxTextoLpLrAISC.Location = New System.Drawing.Point(655, 583)
        Me.pbxTextoLpLrAISC.Name = "pbxTextoLpLrAISC"
        Me.pbxTextoLpLrAISC.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoLpLrAISC.TabIndex = 186
        Me.pbxTextoLpLrAISC.TabStop = False
        Me.pbxTextoLpLrAISC.Visible = False
        '
        'pbxLuLrNTC
        '
        Me.pbxLuLrNTC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLuLrNTC.Image = CType(resources.GetObject("pbxLuLrNTC.Image"), System.Drawing.Image)
        Me.pbxLuLrNTC.Location = New System.Drawing.Point(712, 583)
        Me.pbxLuLrNTC.Name = "pbxLuLrNTC"
        Me.pbxLuLrNTC.Size = New System.Drawing.Size(10, 10)
        Me.pbxLuLrNTC.TabIndex = 188
        Me.pbxLuLrNTC.TabStop = False
        Me.pbxLuLrNTC.Visible = False
        '
        'pbxAlmaYPatinCompactoAISC
        '
        Me.pbxAlmaYPatinCompactoAISC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxAlmaYPatinCompactoAISC.Image = CType(resources.GetObject("pbxAlmaYPatinCompactoAISC.Image"), System.Drawing.Image)
        Me.pbxAlmaYPatinCompactoAISC.Location = New System.Drawing.Point(671, 583)
        Me.pbxAlmaYPatinCompactoAISC.Name = "pbxAlmaYPatinCompactoAISC"
        Me.pbxAlmaYPatinCompactoAISC.Size = New System.Drawing.Size(10, 10)
        Me.pbxAlmaYPatinCompactoAISC.TabIndex = 189
        Me.pbxAlmaYPatinCompactoAISC.TabStop = False
        Me.pbxAlmaYPatinCompactoAISC.Visible = False
        '
        'pbxTextoAlmaComPatinNoComp
        '
        Me.pbxTextoAlmaComPatinNoComp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxTextoAlmaComPatinNoComp.Image = CType(resources.GetObject("pbxTextoAlmaComPatinNoComp.Image"), System.Drawing.Image)
        Me.pbxTextoAlmaComPatinNoComp.Location = New System.Drawing.Point(687, 583)
        Me.pbxTextoAlmaComPatinNoComp.Name = "pbxTextoAlmaComPatinNoComp"
        Me.pbxTextoAlmaComPatinNoComp.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoAlmaComPatinNoComp.TabIndex = 190
        Me.pbxTextoAlmaComPatinNoComp.TabStop = False
        Me.pbxTextoAlmaComPatinNoComp.Visible = False
        '
        'pbxMn1y2NTC
        '
        Me.pbxMn1y2NTC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxMn1y2NTC.Image = CType(resources.GetObject("pbxMn1y2NTC.Image"), System.Drawing.Image)
        Me.pbxMn1y2NTC.Location = New System.Drawing.Point(747, 583)
        Me.pbxMn1y2NTC.Name = "pbxMn1y2NTC"
        Me.pbxMn1y2NTC.Size = New System.Drawing.Size(10, 10)
        Me.pbxMn1y2NTC.TabIndex = 191
        Me.pbxMn1y2NTC.TabStop = False
        Me.pbxMn1y2NTC.Visible = False
        '
        'pbxTextoXuLu
        '
        Me.pbxTextoXuLu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxTextoXuLu.Image = CType(resources.GetObject("pbxTextoXuLu.Image"), System.Drawing.Image)
        Me.pbxTextoXuLu.Location = New System.Drawing.Point(728, 583)
        Me.pbxTextoXuLu.Name = "pbxTextoXuLu"
        Me.pbxTextoXuLu.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoXuLu.TabIndex = 192
        Me.pbxTextoXuLu.TabStop = False
        Me.pbxTextoXuLu.Visible = False
        '
        'pbxMn3y4NTC
        '
        Me.pbxMn3y4NTC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxMn3y4NTC.Image = CType(resources.GetObject("pbxMn3y4NTC.Image"), System.Drawing.Image)
        Me.pbxMn3y4NTC.Location = New System.Drawing.Point(763, 583)
        Me.pbxMn3y4NTC.Name = "pbxMn3y4NTC"
        Me.pbxMn3y4NTC.Size = New System.Drawing.Size(10, 10)
        Me.pbxMn3y4NTC.TabIndex = 193
        Me.pbxMn3y4NTC.TabStop = False
        Me.pbxMn3y4NTC.Visible = False
        '
        'btnAnterior
        '
        Me.btnAnterior.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAnterior.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAnterior.ForeColor = System.Drawing.Color.White
        Me.btnAnterior.Location = New System.Drawing.Point(173, 580)
        Me.btnAnterior.Margin = New System.Windows.Forms.Padding(2)
        Me.btnAnterior.Name = "btnAnterior"
        Me.btnAnterior.Size = New System.Drawing.Size(73, 53)
        Me.btnAnterior.TabIndex = 194
        Me.btnAnterior.Text = "Texto anterior"
        Me.btnAnterior.UseVisualStyleBackColor = False
        Me.btnAnterior.Visible = False
        '
        'pbxTextoCb
        '
        Me.pbxTextoCb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxTextoCb.Image = CType(resources.GetObject("pbxTextoCb.Image"), System.Drawing.Image)
        Me.pbxTextoCb.Location = New System.Drawing.Point(619, 583)
        Me.pbxTextoCb.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxTextoCb.Name = "pbxTextoCb"
        Me.pbxTextoCb.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoCb.TabIndex = 195
        Me.pbxTextoCb.TabStop = False
        Me.pbxTextoCb.Visible = False
        '
        'pbxTextoDiagramaCb
        '
        Me.pbxTextoDiagramaCb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxTextoDiagramaCb.Image = CType(resources.GetObject("pbxTextoDiagramaCb.Image"), System.Drawing.Image)
        Me.pbxTextoDiagramaCb.Location = New System.Drawing.Point(640, 583)
        Me.pbxTextoDiagramaCb.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxTextoDiagramaCb.Name = "pbxTextoDiagramaCb"
        Me.pbxTextoDiagramaCb.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoDiagramaCb.TabIndex = 196
        Me.pbxTextoDiagramaCb.TabStop = False
        Me.pbxTextoDiagramaCb.Visible = False
        '
        'frmIntroduccionFlexion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1061, 662)
        Me.Controls.Add(Me.pbxTextoDiagramaCb)
        Me.Controls.Add(Me.pbxTextoCb)
        Me.Controls.Add(Me.btnAnterior)
        Me.Controls.Add(Me.pbxMn3y4NTC)
        Me.Controls.Add(Me.pbxTextoXuLu)
        Me.Controls.Add(Me.pbxMn1y2NTC)
        Me.Controls.Add(Me.pbxTextoAlmaComPatinNoComp)
        Me.Controls.Add(Me.pbxAlmaYPatinCompactoAISC)
        Me.Controls.Add(Me.pbxLuLrNTC)
        Me.Controls.Add(Me.pbxTextoLpLrAISC)
        Me.Controls.Add(Me.pbxTextoPandeoLateral)
        Me.Controls.Add(Me.pbxFluencia)
        Me.Controls.Add(Me.pbxTextoTiposAlmas)
        Me.Controls.Add(Me.pbxTextoTiposSeccionPatines)
        Me.Controls.Add(Me.pbxTexto1Fallas)
        Me.Controls.Add(Me.pbxTextoDuctilidad)
        Me.Controls.Add(Me.pbxTextoFcrLateral)
        Me.Controls.Add(Me.pbxTextoMnLateralLbLp)
        Me.Controls.Add(Me.pbxTextoEsbeltos)
        Me.Controls.Add(Me.pbxTextoLocalNoCompactos)
        Me.Controls.Add(Me.pbxTexto10)
        Me.Controls.Add(Me.pbxTexto9)
        Me.Controls.Add(Me.pbxTexto8)
        Me.Controls.Add(Me.btnSalir)
        Me.Controls.Add(Me.pbxTexto7)
        Me.Controls.Add(Me.pbxTexto6)
        Me.Controls.Add(Me.pbxTexto5)
        Me.Controls.Add(Me.pbxTexto4)
        Me.Controls.Add(Me.pbxTexto3)
        Me.Controls.Add(Me.btnSiguiente)
        Me.Controls.Add(Me.pbxImagen)
        Me.Controls.Add(Me.pbxTexto)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frmIntroduccionFlexion"
        Me.Text = "Elementos sometidos a Flexión"
        CType(Me.pbxTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxImagen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoDuctilidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoFcrLateral, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoMnLateralLbLp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoEsbeltos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoLocalNoCompactos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto1Fallas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoTiposSeccionPatines, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoTiposAlmas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxFluencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoPandeoLateral, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoLpLrAISC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLuLrNTC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxAlmaYPatinCompactoAISC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoAlmaComPatinNoComp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMn1y2NTC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoXuLu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMn3y4NTC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoCb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoDiagramaCb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pbxTexto As System.Windows.Forms.PictureBox
    Friend WithEvents pbxImagen As System.Windows.Forms.PictureBox
    Friend WithEvents btnSiguiente As System.Windows.Forms.Button
    Friend WithEvents pbxTexto3 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto4 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto5 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto6 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto7 As System.Windows.Forms.PictureBox
    Friend WithEvents btnSalir As System.Windows.Forms.Button
    Friend WithEvents pbxTexto8 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto9 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto10 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoDuctilidad As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoFcrLateral As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoMnLateralLbLp As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoEsbeltos As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoLocalNoCompactos As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto1Fallas As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoTiposSeccionPatines As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoTiposAlmas As System.Windows.Forms.PictureBox
    Friend WithEvents pbxFluencia As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoPandeoLateral As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoLpLrAISC As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLuLrNTC As System.Windows.Forms.PictureBox
    Friend WithEvents pbxAlmaYPatinCompactoAISC As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoAlmaComPatinNoComp As System.Windows.Forms.PictureBox
    Friend WithEvents pbxMn1y2NTC As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoXuLu As System.Windows.Forms.PictureBox
    Friend WithEvents pbxMn3y4NTC As System.Windows.Forms.PictureBox
    Friend WithEvents btnAnterior As System.Windows.Forms.Button
    Friend WithEvents pbxTextoCb As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoDiagramaCb As System.Windows.Forms.PictureBox

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIntroduccionCompresion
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIntroduccionCompresion))
        Me.pbxTexto = New System.Windows.Forms.PictureBox()
        Me.btnTexto = New System.Windows.Forms.Button()
        Me.btnSalir = New System.Windows.Forms.Button()
        Me.pbxTextoPandeo = New System.Windows.Forms.PictureBox()
        Me.pbxTextoCortasLargas = New System.Windows.Forms.PictureBox()
        Me.pbxImagen = New System.Windows.Forms.PictureBox()
        Me.pbxTextoColumnasInteLar = New System.Windows.Forms.PictureBox()
        Me.pbxTextoFeLcAISC = New System.Windows.Forms.PictureBox()
        Me.pbxImagenPandeo = New System.Windows.Forms.PictureBox()
        Me.pbxImagenGraficaLr = New System.Windows.Forms.PictureBox()
        Me.pbxImagenTabla = New System.Windows.Forms.PictureBox()
        Me.pbxTextoFeTorsionLc = New System.Windows.Forms.PictureBox()
        Me.pbxTextoXNTC = New System.Windows.Forms.PictureBox()
        Me.pbxImagenColumnasCorIntLar = New System.Windows.Forms.PictureBox()
        Me.pbxTextoLocal = New System.Windows.Forms.PictureBox()
        Me.pbxTextoLocalPatinesAISC = New System.Windows.Forms.PictureBox()
        Me.pbxTextoLocalAlmaAISC = New System.Windows.Forms.PictureBox()
        Me.pbxTextoLocalNTC = New System.Windows.Forms.PictureBox()
        Me.pbxImagenPandeoLocal = New System.Windows.Forms.PictureBox()
        Me.pbxTextoAefectivaNTC = New System.Windows.Forms.PictureBox()
        Me.pbxTextoK = New System.Windows.Forms.PictureBox()
        Me.pbxImagenCurvaK = New System.Windows.Forms.PictureBox()
        Me.pbxImagenValoresK = New System.Windows.Forms.PictureBox()
        Me.pbxCompresionAISC = New System.Windows.Forms.PictureBox()
        Me.pbxTextoAngulosPlanaAISC = New System.Windows.Forms.PictureBox()
        Me.pbxAngulosEspacioAISC = New System.Windows.Forms.PictureBox()
        Me.pbxAngulosNTC = New System.Windows.Forms.PictureBox()
        CType(Me.pbxTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoPandeo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoCortasLargas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxImagen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoColumnasInteLar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoFeLcAISC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxImagenPandeo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxImagenGraficaLr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxImagenTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoFeTorsionLc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoXNTC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxImagenColumnasCorIntLar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoLocal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoLocalPatinesAISC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoLocalAlmaAISC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoLocalNTC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxImagenPandeoLocal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoAefectivaNTC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxImagenCurvaK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxImagenValoresK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxCompresionAISC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoAngulosPlanaAISC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxAngulosEspacioAISC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxAngulosNTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pbxTexto
        '
        Me.pbxTexto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxTexto.Image = CType(resources.GetObject("pbxTexto.Image"), System.Drawing.Image)
        Me.pbxTexto.Location = New System.Drawing.Point(11, 12)
        Me.pbxTexto.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxTexto.Name = "pbxTexto"
        Me.pbxTexto.Size = New System.Drawing.Size(495, 495)
        Me.pbxTexto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxTexto.TabIndex = 0
        Me.pbxTexto.TabStop = False
        '
        'btnTexto
        '
        Me.btnTexto.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnTexto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTexto.ForeColor = System.Drawing.Color.White
        Me.btnTexto.Location = New System.Drawing.Point(159, 552)
        Me.btnTexto.Margin = New System.Windows.Forms.Padding(2)
        Me.btnTexto.Name = "btnTexto"
        Me.btnTexto.Size = New System.Drawing.Size(73, 53)
        Me.btnTexto.TabIndex = 2
        Me.btnTexto.Text = "Siguiente"
        Me.btnTexto.UseVisualStyleBackColor = False
        Me.btnTexto.Visible = False
        '
        'btnSalir
        '
        Me.btnSalir.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalir.ForeColor = System.Drawing.Color.White
        Me.btnSalir.Location = New System.Drawing.Point(313, 552)
        Me.btnSalir.Margin = New System.Windows.Forms.Padding(2)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(73, 53)
        Me.btnSalir.TabIndex = 4
        Me.btnSalir.Text = "Salir"
        Me.btnSalir.UseVisualStyleBackColor = False
        '
        'pbxTextoPandeo
        '
        Me.pbxTextoPandeo.Image = CType(resources.GetObject("pbxTextoPandeo.Image"), System.Drawing.Image)
        Me.pbxTextoPandeo.Location = New System.Drawing.Point(837, 524)
        Me.pbxTextoPandeo.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxTextoPandeo.Name = "pbxTextoPandeo"
        Me.pbxTextoPandeo.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoPandeo.TabIndex = 5
        Me.pbxTextoPandeo.TabStop = False
        Me.pbxTextoPandeo.Visible = False
        '
        'pbxTextoCortasLargas
        '
        Me.pbxTextoCortasLargas.Image = CType(resources.GetObject("pbxTextoCortasLargas.Image"), System.Drawing.Image)
        Me.pbxTextoCortasLargas.Location = New System.Drawing.Point(855, 524)
        Me.pbxTextoCortasLargas.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxTextoCortasLargas.Name = "pbxTextoCortasLargas"
        Me.pbxTextoCortasLargas.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoCortasLargas.TabIndex = 7
        Me.pbxTextoCortasLargas.TabStop = False
        Me.pbxTextoCortasLargas.Visible = False
        '
        'pbxImagen
        '
        Me.pbxImagen.BackColor = System.Drawing.Color.Silver
        Me.pbxImagen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxImagen.Image = CType(resources.GetObject("pbxImagen.Image"), System.Drawing.Image)
        Me.pbxImagen.Location = New System.Drawing.Point(530, 12)
        Me.pbxImagen.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxImagen.Name = "pbxImagen"
        Me.pbxImagen.Size = New System.Drawing.Size(502, 502)
        Me.pbxImagen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxImagen.TabIndex = 9
        Me.pbxImagen.TabStop = False
        '
        'pbxTextoColumnasInteLar
        '
        Me.pbxTextoColumnasInteLar.Image = CType(resources.GetObject("pbxTextoColumnasInteLar.Image"), System.Drawing.Image)
        Me.pbxTextoColumnasInteLar.Location = New System.Drawing.Point(873, 524)
        Me.pbxTextoColumnasInteLar.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxTextoColumnasInteLar.Name = "pbxTextoColumnasInteLar"
        Me.pbxTextoColumnasInteLar.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoColumnasInteLar.TabIndex = 12
        Me.pbxTextoColumnasInteLar.TabStop = False
        Me.pbxTextoColumnasInteLar.Visible = False
        '
        'pbxTextoFeLcAISC
        '
        Me.pbxTextoFeLcAISC.Image = CType(resources.GetObject("pbxTextoFeLcAISC.Image"), System.Drawing.Image)
        Me.pbxTextoFeLcAISC.Location = New System.Drawing.Point(925, 524)
        Me.pbxTextoFeLcAISC.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxTextoFeLcAISC.Name = "pbxTextoFeLcAISC"
        Me.pbxTextoFeLcAISC.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoFeLcAISC.TabIndex = 14
        Me.pbxTextoFeLcAISC.TabStop = False
        Me.pbxTextoFeLcAISC.Visible = False
        '
        'pbxImagenPandeo
        '
        Me.pbxImagenPandeo.Image = CType(resources.GetObject("pbxImagenPandeo.Image"), System.Drawing.Image)
        Me.pbxImagenPandeo.Location = New System.Drawing.Point(589, 567)
        Me.pbxImagenPandeo.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxImagenPandeo.Name = "pbxImagenPandeo"
        Me.pbxImagenPandeo.Size = New System.Drawing.Size(10, 10)
        Me.pbxImagenPandeo.TabIndex = 16
        Me.pbxImagenPandeo.TabStop = False
        Me.pbxImagenPandeo.Visible = False
        '
        'pbxImagenGraficaLr
        '
        Me.pbxImagenGraficaLr.Image = CType(resources.GetObject("pbxImagenGraficaLr.Image"), System.Drawing.Image)
        Me.pbxImagenGraficaLr.Location = New System.Drawing.Point(644, 567)
        Me.pbxImagenGraficaLr.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxImagenGraficaLr.Name = "pbxImagenGraficaLr"
        Me.pbxImagenGraficaLr.Size = New System.Drawing.Size(10, 10)
        Me.pbxImagenGraficaLr.TabIndex = 17
        Me.pbxImagenGraficaLr.TabStop = False
        Me.pbxImagenGraficaLr.Visible = False
        '
        'pbxImagenTabla
        '
        Me.pbxImagenTabla.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxImagenTabla.Image = CType(resources.GetObject("pbxImagenTabla.Image"), System.Drawing.Image)
        Me.pbxImagenTabla.Location = New System.Drawing.Point(670, 567)
        Me.pbxImagenTabla.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxImagenTabla.Name = "pbxImagenTabla"
        Me.pbxImagenTabla.Size = New System.Drawing.Size(10, 10)
        Me.pbxImagenTabla.TabIndex = 20
        Me.pbxImagenTabla.TabStop = False
        Me.pbxImagenTabla.Visible = False
        '
        'pbxTextoFeTorsionLc
        '
        Me.pbxTextoFeTorsionLc.Image = CType(resources.GetObject("pbxTextoFeTorsionLc.Image"), System.Drawing.Image)
        Me.pbxTextoFeTorsionLc.Location = New System.Drawing.Point(949, 524)
        Me.pbxTextoFeTorsionLc.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxTextoFeTorsionLc.Name = "pbxTextoFeTorsionLc"
        Me.pbxTextoFeTorsionLc.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoFeTorsionLc.TabIndex = 21
        Me.pbxTextoFeTorsionLc.TabStop = False
        Me.pbxTextoFeTorsionLc.Visible = False
        '
        'pbxTextoXNTC
        '
        Me.pbxTextoXNTC.Image = CType(resources.GetObject("pbxTextoXNTC.Image"), System.Drawing.Image)
        Me.pbxTextoXNTC.Location = New System.Drawing.Point(776, 536)
        Me.pbxTextoXNTC.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxTextoXNTC.Name = "pbxTextoXNTC"
        Me.pbxTextoXNTC.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoXNTC.TabIndex = 322
        Me.pbxTextoXNTC.TabStop = False
        Me.pbxTextoXNTC.Visible = False
        '
        'pbxImagenColumnasCorIntLar
        '
        Me.pbxImagenColumnasCorIntLar.Image = CType(resources.GetObject("pbxImagenColumnasCorIntLar.Image"), System.Drawing.Image)
        Me.pbxImagenColumnasCorIntLar.Location = New System.Drawing.Point(534, 536)
        Me.pbxImagenColumnasCorIntLar.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxImagenColumnasCorIntLar.Name = "pbxImagenColumnasCorIntLar"
        Me.pbxImagenColumnasCorIntLar.Size = New System.Drawing.Size(10, 10)
        Me.pbxImagenColumnasCorIntLar.TabIndex = 323
        Me.pbxImagenColumnasCorIntLar.TabStop = False
        Me.pbxImagenColumnasCorIntLar.Visible = False
        '
        'pbxTextoLocal
        '
        Me.pbxTextoLocal.Image = CType(resources.GetObject("pbxTextoLocal.Image"), System.Drawing.Image)
        Me.pbxTextoLocal.Location = New System.Drawing.Point(561, 536)
        Me.pbxTextoLocal.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxTextoLocal.Name = "pbxTextoLocal"
        Me.pbxTextoLocal.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoLocal.TabIndex = 324
        Me.pbxTextoLocal.TabStop = False
        Me.pbxTextoLocal.Visible = False
        '
        'pbxTextoLocalPatinesAISC
        '
        Me.pbxTextoLocalPatinesAISC.Image = CType(resources.GetObject("pbxTextoLocalPatinesAISC.Image"), System.Drawing.Image)
        Me.pbxTextoLocalPatinesAISC.Location = New System.Drawing.Point(589, 536)
        Me.pbxTextoLocalPatinesAISC.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxTextoLocalPatinesAISC.Name = "pbxTextoLocalPatinesAISC"
        Me.pbxTextoLocalPatinesAISC.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoLocalPatinesAISC.TabIndex = 325
        Me.pbxTextoLocalPatinesAISC.TabStop = False
        Me.pbxTextoLocalPatinesAISC.Visible = False
        '
        'pbxTextoLocalAlmaAISC
        '
        Me.pbxTextoLocalAlmaAISC.Image = CType(resources.GetObject("pbxTextoLocalAlmaAISC.Image"), System.Drawing.Image)
        Me.pbxTextoLocalAlmaAISC.Location = New System.Drawing.Point(615, 536)
        Me.pbxTextoLocalAlmaAISC.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxTextoLocalAlmaAISC.Name = "pbxTextoLocalAlmaAISC"
        Me.pbxTextoLocalAlmaAISC.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoLocalAlmaAISC.TabIndex = 326
        Me.pbxTextoLocalAlmaAISC.TabStop = False
        Me.pbxTextoLocalAlmaAISC.Visible = False
        '
        'pbxTextoLocalNTC
        '
        Me.pbxTextoLocalNTC.Image = CType(resources.GetObject("pbxTextoLocalNTC.Image"), System.Drawing.Image)
        Me.pbxTextoLocalNTC.Location = New System.Drawing.Point(721, 536)
        Me.pbxTextoLocalNTC.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxTextoLocalNTC.Name = "pbxTextoLocalNTC"
        Me.pbxTextoLocalNTC.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoLocalNTC.TabIndex = 328
        Me.pbxTextoLocalNTC.TabStop = False
        Me.pbxTextoLocalNTC.Visible = False
        '
        'pbxImagenPandeoLocal
        '
        Me.pbxImagenPandeoLocal.Image = CType(resources.GetObject("pbxImagenPandeoLocal.Image"), System.Drawing.Image)
        Me.pbxImagenPandeoLocal.Location = New System.Drawing.Point(616, 567)
        Me.pbxImagenPandeoLocal.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxImagenPandeoLocal.Name = "pbxImagenPandeoLocal"
        Me.pbxImagenPandeoLocal.Size = New System.Drawing.Size(10, 10)
        Me.pbxImagenPandeoLocal.TabIndex = 329
        Me.pbxImagenPandeoLocal.TabStop = False
        Me.pbxImagenPandeoLocal.Visible = False
        '
        'pbxTextoAefectivaNTC
        '
        Me.pbxTextoAefectivaNTC.Image = CType(resources.GetObject("pbxTextoAefectivaNTC.Image"), System.Drawing.Image)
        Me.pbxTextoAefectivaNTC.Location = New System.Drawing.Point(746, 536)
        Me.pbxTextoAefectivaNTC.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxTextoAefectivaNTC.Name = "pbxTextoAefectivaNTC"
        Me.pbxTextoAefectivaNTC.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoAefectivaNTC.TabIndex = 330
        Me.pbxTextoAefectivaNTC.TabStop = False
        Me.pbxTextoAefectivaNTC.Visible = False
        '
        'pbxTextoK
        '
        Me.pbxTextoK.Image = CType(resources.GetObject("pbxTextoK.Image"), System.Drawing.Image)
        Me.pbxTextoK.Location = New System.Drawing.Point(903, 524)
        Me.pbxTextoK.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxTextoK.Name = "pbxTextoK"
        Me.pbxTextoK.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoK.TabIndex = 13
        Me.pbxTextoK.TabStop = False
        Me.pbxTextoK.Visible = False
        '
        'pbxImagenCurvaK
        '
        Me.pbxImagenCurvaK.Image = CType(resources.GetObject("pbxImagenCurvaK.Image"), System.Drawing.Image)
        Me.pbxImagenCurvaK.Location = New System.Drawing.Point(698, 567)
        Me.pbxImagenCurvaK.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxImagenCurvaK.Name = "pbxImagenCurvaK"
        Me.pbxImagenCurvaK.Size = New System.Drawing.Size(10, 10)
        Me.pbxImagenCurvaK.TabIndex = 331
        Me.pbxImagenCurvaK.TabStop = False
        Me.pbxImagenCurvaK.Visible = False
        '
        'pbxImagenValoresK
        '
        Me.pbxImagenValoresK.Image = CType(resources.GetObject("pbxImagenValoresK.Image"), System.Drawing.Image)
        Me.pbxImagenValoresK.Location = New System.Drawing.Point(721, 567)
        Me.pbxImagenValoresK.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxImagenValoresK.Name = "pbxImagenValoresK"
        Me.pbxImagenValoresK.Size = New System.Drawing.Size(10, 10)
        Me.pbxImagenValoresK.TabIndex = 332
        Me.pbxImagenValoresK.TabStop = False
        Me.pbxImagenValoresK.Visible = False
        '
        'pbxCompresionAISC
        '
        Me.pbxCompresionAISC.Image = CType(resources.GetObject("pbxCompresionAISC.Image"), System.Drawing.Image)
        Me.pbxCompresionAISC.Location = New System.Drawing.Point(978, 524)
        Me.pbxCompresionAISC.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxCompresionAISC.Name = "pbxCompresionAISC"
        Me.pbxCompresionAISC.Size = New System.Drawing.Size(10, 10)
        Me.pbxCompresionAISC.TabIndex = 333
        Me.pbxCompresionAISC.TabStop = False
        Me.pbxCompresionAISC.Visible = False
        '
        'pbxTextoAngulosPlanaAISC
        '
        Me.pbxTextoAngulosPlanaAISC.Image = CType(resources.GetObject("pbxTextoAngulosPlanaAISC.Image"), System.Drawing.Image)
        Me.pbxTextoAngulosPlanaAISC.Location = New System.Drawing.Point(644, 536)
        Me.pbxTextoAngulosPlanaAISC.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxTextoAngulosPlanaAISC.Name = "pbxTextoAngulosPlanaAISC"
        Me.pbxTextoAngulosPlanaAISC.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoAngulosPlanaAISC.TabIndex = 334
        Me.pbxTextoAngulosPlanaAISC.TabStop = False
        Me.pbxTextoAngulosPlanaAISC.Visible = False
        '
        'pbxAngulosEspacioAISC
        '
        Me.pbxAngulosEspacioAISC.Image = CType(resources.GetObject("pbxAngulosEspacioAISC.Image"), System.Drawing.Image)
        Me.pbxAngulosEspacioAISC.Location = New System.Drawing.Point(746, 567)
        Me.pbxAngulosEspacioAISC.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxAngulosEspacioAISC.Name = "pbxAngulosEspacioAISC"
        Me.pbxAngulosEspacioAISC.Size = New System.Drawing.Size(10, 10)
        Me.pbxAngulosEspacioAISC.TabIndex = 335
        Me.pbxAngulosEspacioAISC.TabStop = False
        Me.pbxAngulosEspacioAISC.Visible = False
        '
        'pbxAngulosNTC
        '
        Me.pbxAngulosNTC.Image = CType(resources.GetObject("pbxAngulosNTC.Image"), System.Drawing.Image)
        Me.pbxAngulosNTC.Location = New System.Drawing.Point(776, 567)
        Me.pbxAngulosNTC.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxAngulosNTC.Name = "pbxAngulosNTC"
        Me.pbxAngulosNTC.Size = New System.Drawing.Size(10, 10)
        Me.pbxAngulosNTC.TabIndex = 336
        Me.pbxAngulosNTC.TabStop = False
        Me.pbxAngulosNTC.Visible = False
        '
        'frmIntroduccionCompresion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1045, 626)
        Me.Controls.Add(Me.pbxAngulosNTC)
        Me.Controls.Add(Me.pbxAngulosEspacioAISC)
        Me.Controls.Add(Me.pbxTextoAngulosPlanaAISC)
        Me.Controls.Add(Me.pbxCompresionAISC)
        Me.Controls.Add(Me.pbxImagenValoresK)
        Me.Controls.Add(Me.pbxImagenCurvaK)
        Me.Controls.Add(Me.pbxTextoAefectivaNTC)
        Me.Controls.Add(Me.pbxImagenPandeoLocal)
        Me.Controls.Add(Me.pbxTextoLocalNTC)
        Me.Controls.Add(Me.pbxTextoLocalAlmaAISC)
        Me.Controls.Add(Me.pbxTextoLocalPatinesAISC)
        Me.Controls.Add(Me.pbxTextoLocal)
        Me.Controls.Add(Me.pbxImagenColumnasCorIntLar)
        Me.Controls.Add(Me.pbxTextoXNTC)
        Me.Controls.Add(Me.pbxTextoFeTorsionLc)
        Me.Controls.Add(Me.pbxImagenTabla)
        Me.Controls.Add(Me.pbxImagenGraficaLr)
        Me.Controls.Add(Me.pbxImagenPandeo)
        Me.Controls.Add(Me.pbxTextoFeLcAISC)
        Me.Controls.Add(Me.pbxTextoK)
        Me.Controls.Add(Me.pbxTextoColumnasInteLar)
        Me.Controls.Add(Me.pbxImagen)
        Me.Controls.Add(Me.pbxTextoCortasLargas)
        Me.Controls.Add(Me.pbxTextoPandeo)
        Me.Controls.Add(Me.btnSalir)
        Me.Controls.Add(Me.btnTexto)
        Me.Controls.Add(Me.pbxTexto)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frmIntroduccionCompresion"
        Me.Text = "Introduccion"
        CType(Me.pbxTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoPandeo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoCortasLargas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxImagen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoColumnasInteLar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoFeLcAISC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxImagenPandeo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxImagenGraficaLr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxImagenTabla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoFeTorsionLc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoXNTC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxImagenColumnasCorIntLar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoLocal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoLocalPatinesAISC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoLocalAlmaAISC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoLocalNTC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxImagenPandeoLocal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoAefectivaNTC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxImagenCurvaK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxImagenValoresK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxCompresionAISC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoAngulosPlanaAISC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxAngulosEspacioAISC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxAngulosNTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pbxTexto As System.Windows.Forms.PictureBox
    Friend WithEvents btnTexto As System.Windows.Forms.Button
    Friend WithEvents btnSalir As System.Windows.Forms.Button
    Friend WithEvents pbxTextoPandeo As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoCortasLargas As System.Windows.Forms.PictureBox
    Friend WithEvents pbxImagen As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoColumnasInteLar As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoFeLcAISC As System.Windows.Forms.PictureBox
    Friend WithEvents pbxImagenPandeo As System.Windows.Forms.PictureBox
    Friend WithEvents pbxImagenGraficaLr As System.Windows.Forms.PictureBox
    Friend WithEvents pbxImagenTabla As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoFeTorsionLc As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoXNTC As System.Windows.Forms.PictureBox
    Friend WithEvents pbxImagenColumnasCorIntLar As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoLocal As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoLocalPatinesAISC As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoLocalAlmaAISC As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoLocalNTC As System.Windows.Forms.PictureBox
    Friend WithEvents pbxImagenPandeoLocal As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoAefectivaNTC As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoK As System.Windows.Forms.PictureBox
    Friend WithEvents pbxImagenCurvaK As System.Windows.Forms.PictureBox
    Friend WithEvents pbxImagenValoresK As System.Windows.Forms.PictureBox
    Friend WithEvents pbxCompresionAISC As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoAngulosPlanaAISC As System.Windows.Forms.PictureBox
    Friend WithEvents pbxAngulosEspacioAISC As System.Windows.Forms.PictureBox
    Friend WithEvents pbxAngulosNTC As System.Windows.Forms.PictureBox
End Class
